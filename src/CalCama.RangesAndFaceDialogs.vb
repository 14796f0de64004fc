' Fills the cbGama range list and handles the buttons that switch the face temperatures and
' insulation thicknesses between a single uniform value and per-face values entered in modal
' dialogs. Before a calculation, ranges are read from an Access database through OLE DB, with the
' table and filter chosen by gas and project code. After a calculation, cbGama is rebuilt from the
' earlier results with duplicates removed. The per-face values are kept in shared fields
' (TempNorte, EspNorte, MatNorte and their siblings), and once calculado is True each handler
' clicks bCalcular so the shown results follow the change; preenque blocks those reruns while
' cbGama is being refilled.
Imports System.Data.OleDb
Imports System.Object
Imports System.Data.Common
Partial Public Class CalCama
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Has two modes chosen by calculado: False queries the database and binds the result table to
    ''' cbGama, while True drops the binding and adds items one by one from DtSet2. Always returns
    ''' True.
    ''' </summary>
    Function carrega_gama()

        Dim DtSet As DataSet

        If calculado = False Then

            ' The pumped-ammonia gas, in either language, reads from the INOX table; every other
            ' gas reads from COBRE.
            If cbGas.Text = "NH3 (Bombado)" Or cbGas.Text = "NH3 (Pump)" Then
                tabela = "INOX"
            Else
                tabela = "COBRE"
            End If

            ' gama stays True from here until the table has been bound to cbGama, and is reset
            ' right after the binding.
            gama = True

            Dim dbConnStr As String

            dbConnStr = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" + path_n + ";Jet OLEDB:Database Password=<database-password>;"
            MyConnection = New OleDbConnection(dbConnStr)

            Dim MySelectCmd As New OleDbDataAdapter

            ' The allowed correction codes depend on the project: CF allows 0, 1, 2, 3 and 6; CC
            ' and CCEP allow 1, 2, 3 and 6; any other project allows 2, 3, 4 and 5.
            If My.Forms.MenuInicial.projecto = "CF" Then
                MySelectCmd = New OleDbDataAdapter("select distinct range from " & tabela & " where correction = 0 or correction = 1 or correction = 2 or correction = 3 or correction = 6", MyConnection)
            ElseIf My.Forms.MenuInicial.projecto = "CC" Or My.Forms.MenuInicial.projecto = "CCEP" Then
                MySelectCmd = New OleDbDataAdapter("select distinct range from " & tabela & " where correction = 1 or correction = 2 or correction = 3 or correction = 6", MyConnection)
            Else
                MySelectCmd = New OleDbDataAdapter("select distinct range from " & tabela & " where correction = 2 or correction = 3 or correction = 4 or correction = 5", MyConnection)
            End If

            ' Fill names its first result table "Table" by default, so this mapping names it
            ' "Excel" instead; the code below still reaches it as Tables(0).
            MySelectCmd.TableMappings.Add("Table", "Excel") ' mapeamento da tabela

            DtSet = New DataSet()

            MySelectCmd.Fill(DtSet) 'preencher a dataset com o objecto previamente criado

            ' The row count is taken before any deletion. After Fill, Delete only marks a row as
            ' deleted and leaves it in Rows, so the indexes in the loops below stay valid.
            Dim len_array As Integer = DtSet.Tables(0).Rows.Count

            Dim cp As String
            Dim dd As String
            Dim bsup As String

            ' CF, CC and CCEP drop the "ERK" range; every other project drops "CB", "DD" and
            ' "BSUP". Deleted rows stay in the table, but the default view bound to cbGama does
            ' not show them.
            If My.Forms.MenuInicial.projecto = "CF" Then
                For a = 0 To len_array - 1
                    cp = DtSet.Tables(0).Rows(a).Item(0).ToString
                    If DtSet.Tables(0).Rows(a).Item(0).ToString = "ERK" Then
                        DtSet.Tables(0).Rows(a).Delete()
                    End If
                Next
            ElseIf My.Forms.MenuInicial.projecto = "CC" Or My.Forms.MenuInicial.projecto = "CCEP" Then
                For a = 0 To len_array - 1
                    dd = DtSet.Tables(0).Rows(a).Item(0).ToString
                    If DtSet.Tables(0).Rows(a).Item(0).ToString = "ERK" Then
                        DtSet.Tables(0).Rows(a).Delete()
                    End If
                Next
            Else
                For a = 0 To len_array - 1
                    bsup = DtSet.Tables(0).Rows(a).Item(0).ToString
                    If DtSet.Tables(0).Rows(a).Item(0).ToString = "CB" Or DtSet.Tables(0).Rows(a).Item(0).ToString = "DD" Or DtSet.Tables(0).Rows(a).Item(0).ToString = "BSUP" Then
                        DtSet.Tables(0).Rows(a).Delete()
                    End If
                Next
            End If
            ' Column 0 ("range") is used both as the shown text and as the value.
            cbGama.DataSource = DtSet.Tables(0)
            cbGama.DisplayMember = DtSet.Tables(0).Columns(0).ColumnName
            cbGama.ValueMember = DtSet.Tables(0).Columns(0).ColumnName
            gama = False

        Else
            ' preenque is True while cbGama is cleared and refilled, so the SelectedIndexChanged
            ' handler does not start a recalculation for each item set below.
            preenque = True
            Dim exists As Object = False
            ' The data source is cleared first because Items.Add cannot be used on a ComboBox that
            ' is bound to a data source.
            cbGama.DataSource = Nothing
            cbGama.Refresh()
            For a = 0 To DtSet2.Tables(0).Rows.Count - 1
                ' Checks whether the item is already listed by selecting each existing entry in
                ' turn and comparing it with the trimmed range for result row a.
                For b = 0 To cbGama.Items.Count - 1
                    cbGama.SelectedIndex = b
                    If remove_descongelacao(DtSet2.Tables(0).Rows(a).Item("range").ToString, a) = cbGama.SelectedItem Then
                        exists = True
                    End If
                Next
                If exists = False Then
                    cbGama.Items.Add(remove_descongelacao(DtSet2.Tables(0).Rows(a).Item("range").ToString, a))
                    cbGama.Refresh()
                End If
                exists = False
            Next
            preenque = False
            ' preenque is already False here, and calculado is True in this branch, so if this
            ' selection changes the index, the change handler runs bCalcular.
            cbGama.SelectedIndex = 0
        End If
        Return True

    End Function
    'So precisamos de tempo de carregamento ou de temp de congelacao
    Function remove_descongelacao(ByVal range As String, ByVal a As Integer)


        Dim read_str As String = dgGrid1.Rows(a).Cells("range").Value.ToString
        Dim counter As Integer
        Dim found_str As String = ""

        counter = 0
        For Each s As String In read_str.Split("/")
            counter += 1
            If counter = 1 Then
                range = s
            End If
        Next
        Return range

    End Function

    ''' <summary>
    ''' Reruns the calculation when the range changes, but only after a first calculation and never
    ''' during the refill in carrega_gama.
    ''' </summary>
    Private Sub cbGama_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbGama.SelectedIndexChanged

        If calculado = True And preenque = False Then
            Me.bCalcular.PerformClick()
        End If

    End Sub

    Private Sub cbAlhetes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAlhetes.SelectedIndexChanged

        If calculado = True And preenque = False Then
            Me.bCalcular.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' Switches to a uniform outside temperature: highlights this button, clears the non-uniform
    ''' one and enables the single input box. It does not change the per-face fields itself.
    ''' </summary>
    Private Sub bTempExterior_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bTempExterior.Click

        bTempExterior.BackColor = Color.LightCyan
        bTempExterior2.BackColor = Color.Transparent
        tbExterior.Enabled = True
        L1Label1.Enabled = True

    End Sub

    Private Sub bTempExterior2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bTempExterior2.Click


        ' If non-uniform mode is not active, every face is first seeded from the single outside
        ' value. On an insulated floor panel the floor gets that value minus 5 (for example, "30"
        ' gives 25); any other construction type gets a fixed 17. The subtraction relies on VB's
        ' implicit text-to-number conversion.
        If TempExterior = False Then

            TempNorte = tbExterior.Text
            TempSul = tbExterior.Text
            TempEste = tbExterior.Text
            TempOeste = tbExterior.Text
            TempTecto = tbExterior.Text

            If cbTipoConstrucao.Text = "Painel com Chão Isolado" Or cbTipoConstrucao.Text = "Floor Panel insulated" Then
                TempChao = tbExterior.Text - 5
            Else

                TempChao = 17

            End If

        End If

        ' The dialog is modal, so the code below runs only after it closes, and then reads
        ' TempExterior again to choose between per-face and uniform mode.
        Temp_Exterior_NaoUniforme.ShowDialog()

        If TempExterior = True Then

            ' The six face temperatures are copied as text from the dialog's boxes.
            TempNorte = Temp_Exterior_NaoUniforme.tbTempNorte.Text
            TempSul = Temp_Exterior_NaoUniforme.tbTempSul.Text
            TempEste = Temp_Exterior_NaoUniforme.tbTempEste.Text
            TempOeste = Temp_Exterior_NaoUniforme.tbTempOeste.Text
            TempTecto = Temp_Exterior_NaoUniforme.tbTempTecto.Text
            TempChao = Temp_Exterior_NaoUniforme.tbTempChao.Text

            tbExterior.Enabled = False
            L1Label1.Enabled = False
            bTempExterior2.BackColor = Color.LightCyan
            bTempExterior.BackColor = Color.Transparent

        Else

            tbExterior.Enabled = True
            L1Label1.Enabled = True

            tbExterior.Focus()
            bTempExterior.BackColor = Color.LightCyan
            bTempExterior2.BackColor = Color.Transparent


        End If

        If calculado = True Then

            bCalcular.PerformClick()

        End If

        ' The dialog is closed after its values are read, so it is shown again the next time the
        ' button is clicked.
        Temp_Exterior_NaoUniforme.Close()


    End Sub

    ''' <summary>
    ''' Sets all six faces, the floor included, to the single thickness, whatever the construction
    ''' type, and reruns the calculation if one has already been done.
    ''' </summary>
    Private Sub bEsp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bEsp.Click

        EspNorte = tbEspessura.Text
        EspSul = tbEspessura.Text
        EspEste = tbEspessura.Text
        EspOeste = tbEspessura.Text
        EspTecto = tbEspessura.Text
        EspChao = tbEspessura.Text

        bEsp.BackColor = Color.LightCyan
        bEsp2.BackColor = Color.Transparent
        tbEspessura.Enabled = True
        Label7.Enabled = True

        If calculado = True Then

            bCalcular.PerformClick()

        End If

    End Sub

    ''' <summary>
    ''' punten holds the insulated floor panel name in the current language, so that it can be
    ''' compared with cbTipoConstrucao.
    ''' </summary>
    Private Sub bEsp2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bEsp2.Click

        Dim punten As String

        If language = "PT" Then

            punten = "Painel com Chão Isolado"
        Else
            punten = "Floor Panel insulated"
        End If

        ' Seeds the faces from the single thickness before the dialog opens; the floor gets 0
        ' unless the construction type is the insulated floor panel.
        If Esp = False Then

            EspNorte = tbEspessura.Text
            EspSul = tbEspessura.Text
            EspEste = tbEspessura.Text
            EspOeste = tbEspessura.Text
            EspTecto = tbEspessura.Text
            If cbTipoConstrucao.Text = punten Then
                EspChao = tbEspessura.Text
            Else
                EspChao = 0
            End If

        End If

        Esp_NaoUniforme.ShowDialog()

        If Esp = True Then

            EspNorte = Esp_NaoUniforme.tbEspNorte.Text
            EspSul = Esp_NaoUniforme.tbEspSul.Text
            EspEste = Esp_NaoUniforme.tbEspEste.Text
            EspOeste = Esp_NaoUniforme.tbEspOeste.Text
            EspTecto = Esp_NaoUniforme.tbEspTecto.Text
            EspChao = Esp_NaoUniforme.tbEspChao.Text


            tbEspessura.Enabled = False
            Label7.Enabled = False
            bEsp2.BackColor = Color.LightCyan
            bEsp.BackColor = Color.Transparent

        End If

        ' Volume and area are recalculated, rounded to two decimals, only when length, width and
        ' height are all filled in.
        If tbToscoComp.Text <> "" And tbToscoLarg.Text <> "" And tbToscoAlt.Text <> "" Then
            tbVolume.Text = Math.Round(Convert.ToDecimal(Arranque.oCalCam.CalculaVolume(tbToscoComp.Text, tbToscoLarg.Text, tbToscoAlt.Text)), 2)
            tbArea.Text = Math.Round(Convert.ToDecimal(Arranque.oCalCam.CalculaArea(tbToscoComp.Text, tbToscoLarg.Text)), 2)
        End If

        Esp_NaoUniforme.Close()

        ' A zero floor thickness on an insulated floor panel switches the construction type to
        ' index 0.
        If ((EspChao) = 0) And (cbTipoConstrucao.Text = punten) Then

            If language = "PT" Then
                MsgBox("Tipo de Isolamento do chão vai ser alterado para Sem Isolamento!")
            Else
                MsgBox("Floor Insulation Type Will Be Changed To No Insulation!")
            End If

            cbTipoConstrucao.SelectedIndex = 0
        End If

        ' Each wall or ceiling whose thickness is 0 gets the "no insulation" material in the
        ' current language; the thickness text is compared with 0 through implicit conversion.
        If ((EspTecto) = 0) Or ((EspNorte) = 0) Or ((EspSul) = 0) Or ((EspOeste) = 0) Or ((EspEste) = 0) Then

            If language = "PT" Then
                MsgBox("Tipo de Isolamento vai ser alterado para Sem Isolamento!")
            Else
                MsgBox("Insulation Type Will Be Changed To No Insulation!")
            End If

            If (EspTecto) = 0 Then

                If language = "PT" Then
                    MatTecto = "Sem Isolamento"
                Else
                    MatTecto = "No Insulation"
                End If
            End If
            If (EspNorte) = 0 Then

                If language = "PT" Then
                    MatNorte = "Sem Isolamento"
                Else
                    MatNorte = "No Insulation"
                End If
            End If
            If (EspSul) = 0 Then

                If language = "PT" Then
                    MatSul = "Sem Isolamento"
                Else
                    MatSul = "No Insulation"
                End If
            End If
            If (EspOeste) = 0 Then

                If language = "PT" Then
                    MatOeste = "Sem Isolamento"
                Else
                    MatOeste = "No Insulation"
                End If
            End If
            If (EspEste) = 0 Then

                If language = "PT" Then
                    MatEste = "Sem Isolamento"
                Else
                    MatEste = "No Insulation"
                End If
            End If
        End If


        ' This is the reverse case: a face that has thickness but still carries the "no
        ' insulation" material takes the material chosen in cbIsolamento, and the floor also
        ' switches the construction type to index 1. For example, with EspSul 80 and MatSul "No
        ' Insulation", MatSul becomes cbIsolamento.Text. Only the label in the current language is
        ' matched.
        If language = "PT" Then
            If (EspChao <> 0) And (MatChao = "Sem Isolamento") Then
                MsgBox("Tipo de Isolamento Chão será alterado!")
                MatChao = cbIsolamento.Text
                cbTipoConstrucao.SelectedIndex = 1
            End If
            If (EspTecto <> 0) And (MatTecto = "Sem Isolamento") Then
                MsgBox("Tipo de Isolamento Tecto será alterado!")
                MatTecto = cbIsolamento.Text
            End If
            If (EspNorte <> 0) And (MatNorte = "Sem Isolamento") Then
                MsgBox("Tipo de Isolamento Norte será alterado!")
                MatNorte = cbIsolamento.Text
            End If
            If (EspSul <> 0) And (MatSul = "Sem Isolamento") Then
                MsgBox("Tipo de Isolamento Sul será alterado!")
                MatSul = cbIsolamento.Text
            End If
            If (EspOeste <> 0) And (MatOeste = "Sem Isolamento") Then
                MsgBox("Tipo de Isolamento Oeste será alterado!")
                MatOeste = cbIsolamento.Text
            End If
            If (EspEste <> 0) And (MatEste = "Sem Isolamento") Then
                MsgBox("Tipo de Isolamento Este será alterado!")
                MatEste = cbIsolamento.Text
            End If
        Else
            If (EspChao <> 0) And (MatChao = "No Insulation") Then
                MsgBox("Floor Insulation Type Will Be Changed!")
                MatChao = cbIsolamento.Text
                cbTipoConstrucao.SelectedIndex = 1
            End If
            If (EspTecto <> 0) And (MatTecto = "No Insulation") Then
                MsgBox("Ceiling Insulation Type Will Be Changed!")
                MatTecto = cbIsolamento.Text
            End If

            If (EspNorte <> 0) And (MatNorte = "No Insulation") Then
                MsgBox("North Insulation Type Will Be Changed!")
                MatNorte = cbIsolamento.Text

            End If
            If (EspSul <> 0) And (MatSul = "No Insulation") Then
                MsgBox("South Insulation Type Will Be Changed!")
                MatSul = cbIsolamento.Text
            End If

            If (EspOeste <> 0) And (MatOeste = "No Insulation") Then
                MsgBox("West Insulation Type Will Be Changed!")
                MatOeste = cbIsolamento.Text

            End If
            If (EspEste <> 0) And (MatEste = "No Insulation") Then
                MsgBox("East Insulation Type Will Be Changed!")
                MatEste = cbIsolamento.Text
            End If

        End If

        ' The calculation reruns after the material changes above, so the results shown take them
        ' in.
        If calculado = True Then

            bCalcular.PerformClick()

        End If

    End Sub

    ''' <summary>
    ''' Selects construction type index 1, enables the insulation choice and clicks bCalcular.
    ''' Unlike the other handlers here, it does this whether or not calculado is set.
    ''' </summary>
    Private Sub bIsol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bIsol.Click

        cbTipoConstrucao.SelectedIndex = 1
        bIsol.BackColor = Color.LightCyan
        bIsol2.BackColor = Color.Transparent
        cbIsolamento.Enabled = True
        Label6.Enabled = True
        bCalcular.PerformClick()

    End Sub

End Class
