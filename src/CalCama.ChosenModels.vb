' Manages the form's list of chosen models (lbAparelhosEscolhidos) and the room figures behind
' them. Models enter the list from cbAparelhosGama, from a double-clicked range in lbGamas2 or
' from every dgGrid1 row, and leave it through bCalcular, a double-click or range toggling, and
' those removal paths disable Button1 when they leave the list empty. Button1 and grid
' double-clicks hide the form and show CalCam4 under Main, leaving "True" or "False" in tbGrid1.
' Leaving DadosGerais checks the three dimensions and derives volume and area, and a load density
' from DS_DensCarga then turns volume into storage capacity and a 10 % daily entry. The shared
' denscargachange flag must be True whenever cbDensCarga is reloaded or rewritten, so its
' SelectedIndexChanged handler skips recalculating.
Imports System.Data.OleDb
Partial Public Class CalCama
    Inherits System.Windows.Forms.Form


    Private Sub cbAparelhosGama_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAparelhosGama.SelectedIndexChanged
        Dim IgualItemAparelho As Boolean = False
        Dim repetidos As Boolean = False
        Dim AparelhosSelecionados As Integer = 0
        ' Nothing is added while entrada is False, so selection changes made in that state leave
        ' the list alone.
        If entrada Then
            ' The calculation empties the chosen list, so it runs before the pick is added.
            bCalcular.PerformClick()
            If cbAparelhosGama.Text = "todos" Then
                For a = 1 To cbAparelhosGama.Items.Count - 1
                    Dim AparelhosExist As Integer = lbAparelhosEscolhidos.Items.Count
                    If AparelhosExist = 0 Then
                        lbAparelhosEscolhidos.Items.Add(cbAparelhosGama.Items(a))
                    Else
                        For b = 0 To AparelhosExist - 1
                            If lbAparelhosEscolhidos.Items(b) = cbAparelhosGama.Items(a) Then
                                repetidos = True
                            End If
                        Next
                        ' AparelhosSelecionados counts only items added to a non-empty list, and
                        ' the "all already selected" message depends on it staying zero.
                        If repetidos = False Then
                            lbAparelhosEscolhidos.Items.Add(cbAparelhosGama.Items(a))
                            AparelhosSelecionados += 1
                        End If
                        repetidos = False
                    End If
                Next
                If AparelhosSelecionados = 0 Then
                    MsgBox("Aparelhos da gama " & lbGamas2.Text & " já foram todos seleccionados!")
                End If
            Else
                ' A single pick is compared as text against every listed item, and a duplicate is
                ' reported instead of added.
                Dim AparelhosExist As Integer = lbAparelhosEscolhidos.Items.Count
                If AparelhosExist = 0 Then
                    lbAparelhosEscolhidos.Items.Add(cbAparelhosGama.Text)
                Else
                    For b = 0 To AparelhosExist - 1
                        If lbAparelhosEscolhidos.Items(b) = cbAparelhosGama.Text Then
                            IgualItemAparelho = True
                        End If
                    Next
                    If IgualItemAparelho = False Then
                        lbAparelhosEscolhidos.Items.Add(cbAparelhosGama.Text)
                    Else
                        MsgBox("Aparelho " & cbAparelhosGama.Text & " já foi seleccionado!")
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub lbAparelhosEscolhidos_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbAparelhosEscolhidos.DoubleClick
        ' SelectedIndex is -1 when nothing is selected, so a double-click on empty space removes
        ' nothing but still disables Button1 if the list is already empty.
        If lbAparelhosEscolhidos.SelectedIndex > -1 Then
            lbAparelhosEscolhidos.Items.RemoveAt(lbAparelhosEscolhidos.SelectedIndex)
        End If
        lbAparelhosEscolhidos.Refresh()
        If lbAparelhosEscolhidos.Items.Count = 0 Then
            Button1.Enabled = False
        End If
    End Sub
    Private Sub bCalcular_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCalcular.Click
        ' Clears the chosen models without touching Button1; cbAparelhosGama_SelectedIndexChanged
        ' relies on this before it adds a pick.
        lbAparelhosEscolhidos.Items.Clear()
        lbAparelhosEscolhidos.Refresh()
    End Sub
    ''' <summary>
    ''' Removes from the list, for each combo item after index 0, the last entry with the same text,
    ''' and returns True if any entry was removed. For example, with list [A, B] and combo [x, A,
    ''' B], A goes at j=0, then B is found at j=0 and removed too, the last index reaches -1 and
    ''' Button1 is disabled.
    ''' </summary>
    Public Function ve_gama_existe_lbAparelhosEscolhidos() As Boolean
        Dim gama_repetida As Boolean = False
        Dim aparelhosescolhidos As Integer = lbAparelhosEscolhidos.Items.Count - 1
        For a = 1 To cbAparelhosGama.Items.Count - 1
            Dim ind_gama As Integer = -1
            For j = 0 To aparelhosescolhidos
                If cbAparelhosGama.Items(a).ToString = lbAparelhosEscolhidos.Items(j).ToString Then
                    gama_repetida = True
                    ind_gama = j
                End If
            Next
            If ind_gama > -1 Then
                lbAparelhosEscolhidos.Items.RemoveAt(ind_gama)
                ' aparelhosescolhidos holds the last valid list index, so it drops with each
                ' removal to keep the inner loop in range.
                aparelhosescolhidos -= 1
                If aparelhosescolhidos = -1 Then
                    Button1.Enabled = False
                End If
            End If
        Next
        If gama_repetida = True Then
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Returns True at the first dgGrid1 row whose second cell (index 1) has the same text as any
    ''' chosen model. An exception during the scan, such as a cell with no value, ends it and the
    ''' result is False.
    ''' </summary>
    Public Function ve_gama_existe_cbaparelhosescolhidos(ByVal gama As String) As Boolean
        Dim gama_repetida As Boolean = False
        Try
            For a = 0 To dgGrid1.Rows.Count - 1
                For b = 0 To lbAparelhosEscolhidos.Items.Count - 1
                    If dgGrid1.Rows(a).Cells(1).Value.ToString = lbAparelhosEscolhidos.Items(b).ToString Then
                        Return True
                    Else
                        gama_repetida = False
                    End If
                Next
            Next
        Catch ex As Exception

        End Try
        Return gama_repetida
    End Function

    ''' <summary>
    ''' Double-clicking a range toggles it: if any chosen model maps to that range through ve_gama2
    ''' they are all removed, otherwise the range's models from dgGrid1 are added.
    ''' </summary>
    Private Sub lbGamas2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbGamas2.DoubleClick
        Dim repetidos As Boolean = False
        Dim GamasDiferentes As Boolean = False
        Dim AparelhosExist As Integer = 0
        If lbGamas2.SelectedItem Is Nothing Then
            Exit Sub
        End If
        If lbAparelhosEscolhidos.Items.Count > 0 Then
            AparelhosExist = lbAparelhosEscolhidos.Items.Count - 1
            ' The walk runs from the last index down, so RemoveAt never shifts an item that has
            ' not been checked yet.
            Do While AparelhosExist > -1
                lbAparelhosEscolhidos.SetSelected(AparelhosExist, True)
                ' Each item is selected so that SelectedItem reads it for the comparison.
                If lbGamas2.SelectedItem.ToString = ve_gama2(lbAparelhosEscolhidos.SelectedItem) Then
                    lbAparelhosEscolhidos.Items.RemoveAt(AparelhosExist)
                    GamasDiferentes = True
                End If
                AparelhosExist -= 1
            Loop
            If lbAparelhosEscolhidos.Items.Count = 0 Then
                Button1.Enabled = False
            End If
            ' Adding happens only when nothing was removed, which makes a second double-click on
            ' the same range undo the first.
            If GamasDiferentes = False Then
                For a = 0 To dgGrid1.Rows.Count - 1
                    If lbGamas2.SelectedItem.ToString = dgGrid1.Rows(a).Cells("Range").Value.ToString Then
                        For b = 0 To lbAparelhosEscolhidos.Items.Count - 1
                            lbAparelhosEscolhidos.SetSelected(b, True)
                            If lbAparelhosEscolhidos.SelectedItem.ToString = dgGrid1.Rows(a).Cells("Model").Value.ToString Then
                                repetidos = True
                            End If
                        Next
                        If repetidos = False Then
                            lbAparelhosEscolhidos.Items.Add(dgGrid1.Rows(a).Cells("Model").Value.ToString)
                        Else
                            repetidos = True
                        End If
                    End If
                Next
            Else
                GamasDiferentes = False
            End If
        Else
            ' With an empty list, every grid row whose Range matches is added without a duplicate
            ' check, and Button1 is enabled.
            For c = 0 To dgGrid1.Rows.Count - 1
                If dgGrid1.Rows(c).Cells("Range").Value.ToString = lbGamas2.SelectedItem.ToString Then
                    lbAparelhosEscolhidos.Items.Add(dgGrid1.Rows(c).Cells("Model").Value.ToString)
                    Button1.Enabled = True
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Goes straight to CalCam4 with tbGrid1 set to "True", the same flag Button1 leaves when no
    ''' models are chosen.
    ''' </summary>
    Private Sub dgGrid1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgGrid1.CellDoubleClick
        Me.Hide()
        tbGrid1.Text = True
        With CalCam4
            .MdiParent = Main
            .Show()
            .Visible = True
        End With
    End Sub

    ''' <summary>
    ''' Loads the evaporator picture named in the EvapFoto column of the row with the grid row's ID,
    ''' reading from the table named in tabela.
    ''' </summary>
    Private Sub mostra_imagem()
        Dim ds As DataSet
        Dim da As OleDbDataAdapter
        Dim rowIndex As Integer
        Try
            ' When no row is selected, the first grid row is used instead of the current one.
            If dgGrid1.SelectedRows.Count = 0 Then
                rowIndex = 0
            Else
                rowIndex = dgGrid1.CurrentRow.Index
            End If
            ' OleDb parameters are positional, so the single "?" is bound by order, not by the
            ' name given to AddWithValue.
            da = New OleDbDataAdapter("select EvapFoto" & " from " & tabela & " where ID = ?", MyConnection)
            da.SelectCommand.Parameters.AddWithValue("?", dgGrid1.Rows(rowIndex).Cells("ID").Value)
            da.TableMappings.Add("Table", "Excel")
            ds = New DataSet
            da.Fill(ds)
            ' The connection is closed after Fill, whatever state it was in before the call.
            MyConnection.Close()
            ' The file name is taken relative to the Img folder. An empty grid, a missing row, a
            ' null value or a missing file all end in the catch below.
            pbEvaporador.Image = Image.FromFile(IO.Path.Combine("Img", ds.Tables(0).Rows(0)(0)))
        Catch ex As Exception
            ' Any failure shows Img\NoImg.jpg instead.
            pbEvaporador.Image = Image.FromFile(IO.Path.Combine("Img", "NoImg.jpg"))
        End Try
    End Sub

    ''' <summary>
    ''' Adds every grid row's Model that is not already listed, enabling Button1 on each addition.
    ''' repetidos is reset per row, so one duplicate does not block later rows.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim repetidos As Boolean = False
        For a = 0 To dgGrid1.Rows.Count - 1
            If lbAparelhosEscolhidos.Items.Count > 0 Then
                For b = 0 To lbAparelhosEscolhidos.Items.Count - 1
                    lbAparelhosEscolhidos.SetSelected(b, True)
                    If lbAparelhosEscolhidos.SelectedItem.ToString = dgGrid1.Rows(a).Cells("Model").Value.ToString Then
                        repetidos = True
                    End If
                Next
            End If
            If repetidos = False Then
                lbAparelhosEscolhidos.Items.Add(dgGrid1.Rows(a).Cells("Model").Value.ToString)
                Button1.Enabled = True
            Else
                repetidos = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' tbGrid1 passes a flag to CalCam4 as text: "False" when models are chosen, "True" when the
    ''' list is empty.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If lbAparelhosEscolhidos.Items.Count > 0 Then
            tbGrid1.Text = False
        Else
            tbGrid1.Text = True
        End If
        Me.Hide()
        With CalCam4
            .MdiParent = Main
            .Show()
            .Visible = True
        End With
    End Sub

    ''' <summary>
    ''' The flag is raised while the source is reset and reloaded, so the SelectedIndexChanged
    ''' events this causes skip recalculation.
    ''' </summary>
    Private Sub cbDensCarga_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbDensCarga.GotFocus
        denscargachange = True
        cbDensCarga.DataSource = Nothing
        carrega_DensCarga()
        denscargachange = False
    End Sub

    Private Sub cbDensCarga_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDensCarga.SelectedIndexChanged
        Dim entradadia As Double
        ' Recalculates only outside a reload and when all three dimensions are filled. tbVolume
        ' must already hold a number, or CDbl throws.
        If Not (denscargachange) And Not (tbToscoComp.Text = "") And Not (tbToscoAlt.Text = "") And Not (tbToscoLarg.Text = "") Then
            ' The density comes from column 1 of the DS_DensCarga row at the combo's index, so the
            ' combo and the table must be in the same order.
            DensCarga = DS_DensCarga.Tables(0).Rows(cbDensCarga.SelectedIndex)(1)
            entradadia = oCalCam.CalculaCapacidadeArmazenagem(CDbl(tbVolume.Text), CInt(DensCarga))
            ' For example, a capacity of 5000 kg gives 500 here and 5000 below. CInt rounds the
            ' density to a whole number before the call.
            tbEntDiariaStandard10.Text = entradadia * 0.1
            tbEntDiariaStandard.Text = entradadia
            Label9.Text = "10 %(kg)"
        End If
    End Sub

    ''' <summary>
    ''' Lets the user replace the 10 % daily entry with a custom amount read from the default
    ''' Nova_CapacArmazenagem instance after its dialog closes.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim nova10 As Double
        Dim NovaCapArmazenagem As New Nova_CapacArmazenagem
        Nova_CapacArmazenagem.ShowDialog()
        tbEntDiariaStandard10.Text = Nova_CapacArmazenagem.tbEntDiariaStandard10a.Text
        If Not (tbEntDiariaStandard10.Text = "") Then
            If CDbl(tbEntDiariaStandard.Text) > 0 Then
                ' The percentage is the new amount over the standard capacity: 600 / 5000 * 100 =
                ' 12, shown as "12 %(kg)". Density is then derived back from volume and that
                ' amount.
                nova10 = tbEntDiariaStandard10.Text / tbEntDiariaStandard.Text * 100
                If nova10 > 0 Then
                    nova10 = Math.Round(nova10, 1)
                    Label9.Text = nova10 & " %(kg)"
                    DensCarga = oCalCam.CalculaDensCarga(CDbl(tbVolume.Text), CInt(tbEntDiariaStandard10.Text))
                End If
            Else
                If Main.language = "PT" Then
                    MsgBox("introduza valores de medida do tosco!")
                Else
                    MsgBox("introduce rough measurement values!")
                End If
                tbEntDiariaStandard10.Text = 0
            End If
        Else
            ' An empty entry restores the default 10 % of the standard capacity.
            tbEntDiariaStandard10.Text = CDbl(tbEntDiariaStandard.Text) * 0.1
        End If
        Nova_CapacArmazenagem.Close()
    End Sub

    ''' <summary>
    ''' Replaces the density choice with the value typed in the Nova_DensCarga dialog and
    ''' recalculates capacity from it directly.
    ''' </summary>
    Private Sub rbDensCarga_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDensCarga.Click
        Dim ent As Double
        Dim NovaDensCarga As New Nova_DensCarga
        Nova_DensCarga.ShowDialog()
        denscargachange = True
        For a = 0 To cbDensCarga.Items.Count - 1
            DS_DensCarga.Clear()
            DS_DensCarga.Tables(0).Dispose()
        Next
        ' A bound combo takes no added items: unbind it first, as cbDensCarga_GotFocus does.
        cbDensCarga.DataSource = Nothing
        cbDensCarga.Items.Add(Nova_DensCarga.tbDensCarga.Text)
        ' When anything precedes the new entry, the first item is dropped. With one earlier item,
        ' this leaves the new value alone at index 0.
        If cbDensCarga.Items.Count > 1 Then
            cbDensCarga.Items.RemoveAt(0)
        End If
        ' The SelectedIndexChanged event this raises is ignored because of the flag, so capacity
        ' is computed on the next lines from the typed value.
        cbDensCarga.SelectedIndex = 0
        ent = oCalCam.CalculaCapacidadeArmazenagem(CDbl(tbVolume.Text), CInt(Nova_DensCarga.tbDensCarga.Text))
        tbEntDiariaStandard.Text = ent
        tbEntDiariaStandard10.Text = ent * 0.1
        denscargachange = False
        Label9.Text = "10 % (kg)"
        Nova_DensCarga.Close()
    End Sub


    ''' <summary>
    ''' Leaving the general tab checks length, width and height in that order, reporting only the
    ''' first missing one in the interface language, and then updates volume and area.
    ''' </summary>
    Private Sub DadosGerais_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DadosGerais.Leave
        Dim text1 As String
        Dim altText As String
        If Main.language = "PT" Then
            ' Projects "AR", "CR" and "V" are worded as a tunnel, and all others as a chamber.
            If MenuInicial.projecto = "AR" Or MenuInicial.projecto = "CR" Or MenuInicial.projecto = "V" Then
                altText = "do túnel"
            Else
                altText = "da câmara"
            End If
            If bMedicoesExt.Checked Then
                text1 = "exterior"
            Else
                text1 = "interior"
            End If
        Else
            If MenuInicial.projecto = "AR" Or MenuInicial.projecto = "CR" Or MenuInicial.projecto = "V" Then
                altText = "tunnel"
            Else
                altText = "chamber"
            End If
            If bMedicoesExt.Checked Then
                text1 = "Exterior"
            Else
                text1 = "Interior"
            End If
        End If
        Dim finalVolume As Double
        If tbToscoComp.Text = "" Then
            If Main.language = "PT" Then
                MsgBox("Falta o comprimento " & text1 & " " & altText & "!")
            Else
                MsgBox(text1 & " lenght from " & altText & " missing!")

            End If
            Exit Sub
        End If
        If tbToscoLarg.Text = "" Then
            If Main.language = "PT" Then
                MsgBox("Falta a largura " & text1 & " " & altText & "!")
            Else
                MsgBox(text1 & " width from " & altText & " missing!")

            End If
            Exit Sub
        End If
        If tbToscoAlt.Text = "" Then
            If Main.language = "PT" Then
                MsgBox("Falta a altura " & text1 & " " & altText & "!")
            Else
                MsgBox(text1 & " height from " & altText & " missing!")

            End If
            Exit Sub
        End If
        ' Rounding goes through Decimal, whose Math.Round defaults to round-half-to-even, so
        ' 12.345 becomes 12.34.
        tbVolume.Text = Math.Round(Convert.ToDecimal(oCalCam.CalculaVolume(CDbl(tbToscoComp.Text), CDbl(tbToscoLarg.Text), CDbl(tbToscoAlt.Text))), 2)

        tbArea.Text = Math.Round(Convert.ToDecimal(oCalCam.CalculaArea(CDbl(tbToscoComp.Text), CDbl(tbToscoLarg.Text))), 2)

        ' Capacity is set up only on the first complete leave. Later leaves update volume and area
        ' only, and capacity then changes through cbDensCarga or the two dialogs. cbDensCarga must
        ' have a selection here, or Rows(-1) throws.
        If denscarga_calculado = False Then
            calcula_denscarga()
            DensCarga = DS_DensCarga.Tables(0).Rows(cbDensCarga.SelectedIndex)(1)
            finalVolume = oCalCam.CalculaCapacidadeArmazenagem(CDbl(tbVolume.Text), CInt(DensCarga))
            tbEntDiariaStandard10.Text = finalVolume * 0.1
            tbEntDiariaStandard.Text = finalVolume
            denscarga_calculado = True
        End If


    End Sub

    ''' <summary>
    ''' Entering the specific-data tab sends the user back to DadosGerais at the first empty
    ''' required field, checked in a fixed order, and only the temperature, thickness and
    ''' load-factor fields get a message.
    ''' </summary>
    Private Sub DadosEspecificos_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DadosEspecificos.Enter
        If tbToscoComp.Text = "" Then
            TabControl1.SelectTab("DadosGerais")
            TabControl1.SelectedTab.Show()
            tbToscoComp.Focus()
            Exit Sub
        End If
        If tbToscoLarg.Text = "" Then
            TabControl1.SelectTab("DadosGerais")
            TabControl1.SelectedTab.Show()
            tbToscoLarg.Focus()
            Exit Sub
        End If
        If tbToscoAlt.Text = "" Then
            TabControl1.SelectTab("DadosGerais")
            TabControl1.SelectedTab.Show()
            tbToscoAlt.Focus()
            Exit Sub
        End If
        If tbInterior.Text = "" Then
            TabControl1.SelectTab("DadosGerais")
            TabControl1.SelectedTab.Show()
            tbInterior.Focus()
            MsgBox("É necessário introduzir a temperatura interior do projecto!")
            Exit Sub
        End If
        If tbExterior.Text = "" Then
            TabControl1.SelectTab("DadosGerais")
            TabControl1.SelectedTab.Show()
            tbExterior.Focus()
            MsgBox("É necessário introduzir a temperatura exterior do projecto!")
            Exit Sub
        End If
        If tbMaxEntProd.Text = "" Then
            TabControl1.SelectTab("DadosGerais")
            TabControl1.SelectedTab.Show()
            tbMaxEntProd.Focus()
            MsgBox("É necessário introduzir a temperatura máxima de entrada do produto!")
            Exit Sub
        End If
        If tbMedProdFimCiclo.Text = "" Then
            TabControl1.SelectTab("DadosGerais")
            TabControl1.SelectedTab.Show()
            tbMedProdFimCiclo.Focus()
            MsgBox("É necessário introduzir a temperatura média do produto em fim de ciclo!")
            Exit Sub
        End If
        If tbEspessura.Text = "" Then
            TabControl1.SelectTab("DadosGerais")
            TabControl1.SelectedTab.Show()
            tbEspessura.Focus()
            MsgBox("É necessário introduzir o valor da espessura uniforme!")
            Exit Sub
        End If
        If tbFACCAR.Text = "" Then
            TabControl1.SelectTab("DadosGerais")
            TabControl1.SelectedTab.Show()
            tbFACCAR.Focus()
            MsgBox("É necessário introduzir o valor do Factor de Carga!")
            Exit Sub
        End If
        ' bCalcular is shown only when CalcComp, CalcLarg and CalcAlt are all True, and nothing
        ' here hides it again.
        If CalcComp = True And CalcLarg = True And CalcAlt = True Then
            bCalcular.Visible = True
        End If
    End Sub

End Class
