' For the evaporator chosen in cbEvaporador, this part of the CalCam4 form finds its row in
' CalCama.dgGrid1 and derives values from that row and from a Jet (Access) database: the
' electrical defrost heat load, the target temperature difference and the catalogue photo. Rows
' are matched by comparing the combo text with grid column 1 or the "Model" column, and each scan
' stops at the first match. Entering an evaporator quantity reruns a chain of load, balance and
' temperature-difference calculations in a fixed order. Chart interpolates a reference
' power-per-volume curve read from a second database and colours the selected value against a band
' of 85% to 115% of it. The other handlers validate input and open neighbouring forms.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports System.Math

Partial Public Class CalCam4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validator whose valida_numeric decides whether the quantity box holds a number before any
    ''' recalculation runs.
    ''' </summary>
    Dim validador As Validar

    ''' <summary>
    ''' Fills tb10CTR only when the defrost type equals the localized word for electrical.
    ''' Otherwise, or when no grid row matches the selected evaporator, the box keeps its previous
    ''' value.
    ''' </summary>
    Private Sub carga_termica_resist()
        Dim s As String
        If Main.language = "PT" Then
            s = "Eléctrica"
        Else
            s = "Electrical"
        End If

        If CalCama.cbDescongelacao.Text = s Then
            For i As Integer = 0 To CalCama.dgGrid1.Rows.Count - 1
                If CalCama.dgGrid1.Rows(i).Cells(1).Value.ToString = cbEvaporador.Text Then
                    ' Daily defrosts times grid column 10 times 1000, halved, times the evaporator
                    ' count. For example, 4 defrosts, 3 in column 10 and 2 units give 4*3*1000/2*2
                    ' = 12000. The text operands are converted implicitly, so non-numeric text
                    ' raises here.
                    tb10CTR.Text = Decimal.Round(System.Convert.ToDecimal(CalCama.tbDescongelacaoDiaria.Text * CalCama.dgGrid1.Rows(i).Cells(10).Value * 1000 / 2 * tbEvaporadorQuant.Text), 2)
                    Exit For
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Reads the target temperature difference from a rating table. The gas and the DTm/DT1 choice
    ''' pick the table, the row's correction value picks the column letter, cbDTm completes the
    ''' column name, and the interior temperature picks the row. Returns 0 when no grid row matches.
    ''' </summary>
    Function Evap_DT_pretendido() As Double
        Dim dt As Double
        Dim g As String = ve_gama()
        Dim tabela As String
        Dim myDataAdapter As OleDbDataAdapter
        Dim sqll As String = ""
        tabela = ""
        ' MyConnection is shared with mostra_imagem, which queries through whatever connection
        ' this field holds at the time.
        MyConnection = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & path_n & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
        Dim correcao As String = "correction"
        ' CO2 has its own pair of tables; every other gas uses CCM or CC1.
        If CalCama.cbGas.Text = "CO2" Then
            If CalCama.cbSeleccao.Text = "DTm" Then
                tabela = "CCO2DM"
            Else
                tabela = "CCO2D1"
            End If
        Else
            If CalCama.cbSeleccao.Text = "DTm" Then
                tabela = "CCM"
            Else
                tabela = "CC1"
            End If
        End If

        For i As Integer = 0 To CalCama.dgGrid1.Rows.Count - 1
            If CalCama.dgGrid1.Rows(i).Cells("Model").Value.ToString = cbEvaporador.Text Then
                Try
                    ' For CO2 only corrections 0 and 1 build a query. Other gases accept 0 to 6,
                    ' mapped to letters A to G. For example, correction 2 with cbDTm "6" on a
                    ' non-CO2 DT1 selection gives select C6 from CC1 where temperatura = ?.
                    If CalCama.cbGas.Text = "CO2" Then
                        If CDbl(CalCama.dgGrid1.Rows(i).Cells(correcao).Value.ToString) = 0 Then
                            sqll = "select A" & CalCama.cbDTm.Text.ToString & " from " & tabela & " where temperatura = ?"
                        ElseIf CDbl(CalCama.dgGrid1.Rows(i).Cells(correcao).Value.ToString) = 1 Then
                            sqll = "select B" & CalCama.cbDTm.Text.ToString & " from " & tabela & " where temperatura = ?"
                        End If
                    Else
                        If CDbl(CalCama.dgGrid1.Rows(i).Cells(correcao).Value.ToString) = 0 Then
                            sqll = "select A" & CalCama.cbDTm.Text.ToString & " from " & tabela & " where temperatura = ?"
                        ElseIf CDbl(CalCama.dgGrid1.Rows(i).Cells(correcao).Value.ToString) = 1 Then
                            sqll = "select B" & CalCama.cbDTm.Text.ToString & " from " & tabela & " where temperatura = ?"
                        ElseIf CDbl(CalCama.dgGrid1.Rows(i).Cells(correcao).Value.ToString) = 2 Then
                            sqll = "select C" & CalCama.cbDTm.Text.ToString & " from " & tabela & " where temperatura = ?"
                        ElseIf CDbl(CalCama.dgGrid1.Rows(i).Cells(correcao).Value.ToString) = 3 Then
                            sqll = "select D" & CalCama.cbDTm.Text.ToString & " from " & tabela & " where temperatura = ?"
                        ElseIf CDbl(CalCama.dgGrid1.Rows(i).Cells(correcao).Value.ToString) = 4 Then
                            sqll = "select E" & CalCama.cbDTm.Text.ToString & " from " & tabela & " where temperatura = ?"
                        ElseIf CDbl(CalCama.dgGrid1.Rows(i).Cells(correcao).Value.ToString) = 5 Then
                            sqll = "select F" & CalCama.cbDTm.Text.ToString & " from " & tabela & " where temperatura = ?"
                        ElseIf CDbl(CalCama.dgGrid1.Rows(i).Cells(correcao).Value.ToString) = 6 Then
                            sqll = "select G" & CalCama.cbDTm.Text.ToString & " from " & tabela & " where temperatura = ?"
                        ElseIf CalCama.cbSeleccao.Text = "DTm" Or CalCama.cbSeleccao.Text = "DT1" And (CalCama.cbGas.Text = "NH3 (Bombado)" Or CalCama.cbGas.Text = "NH3 (Pump)") Then
                            MsgBox("Gama DTm não existe!")
                        Else
                            MsgBox("Gama DT1 não existe!")
                        End If

                    End If

                    myDataAdapter = New OleDbDataAdapter(sqll, MyConnection)
                    myDataAdapter.SelectCommand.Parameters.AddWithValue("?", CalCama.tbInterior.Text)
                    myDataAdapter.TableMappings.Add("Table", "Excel")

                    Dim myDataSet = New DataSet()
                    myDataAdapter.Fill(myDataSet)

                    ' The interior temperature must equal a temperatura value exactly. If no row
                    ' matches, Rows(0) raises, the catch shows the message and dt stays 0.
                    dt = CDbl(myDataSet.Tables(0).Rows(0).Item(0).ToString)

                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "erro a escolher tabela!")
                End Try

                ' Only the first matching grid row is used, whether or not the query succeeded.
                Exit For
            End If
        Next

        Return dt

    End Function

    ''' <summary>
    ''' Shows the selected evaporator's photo. The ID comes from ve_ID, the file name from the
    ''' EvapFoto column of CalCama.tabela, and the file from the Img folder relative to the working
    ''' directory. Any failure, such as no matching ID, an empty result or a missing file, falls
    ''' back to NoImg.jpg.
    ''' </summary>
    Private Sub mostra_imagem()
        Dim s As String
        Dim myDataAdapter As OleDbDataAdapter

        Try
            s = ve_ID()

            ' Runs through the shared MyConnection, so it uses whichever connection was last
            ' assigned to that field.
            myDataAdapter = New OleDbDataAdapter("select EvapFoto from " & CalCama.tabela & " where ID = ?", MyConnection)
            myDataAdapter.SelectCommand.Parameters.AddWithValue("?", s)

            myDataAdapter.TableMappings.Add("Table", "Excel")
            Dim myDataSet = New DataSet()
            myDataAdapter.Fill(myDataSet)

            MyConnection.Close()
            Me.pbEvaporador.Image = Image.FromFile(IO.Path.Combine("Img", myDataSet.Tables(0).Rows(0).Item(0)))
        Catch ex As Exception
            Me.pbEvaporador.Image = Image.FromFile(IO.Path.Combine("Img", "NoImg.jpg"))
        End Try

    End Sub

    ''' <summary>
    ''' Returns the ID column of the first grid row whose column 1 equals the selected evaporator,
    ''' or an empty string when none matches.
    ''' </summary>
    Function ve_ID() As String

        For i As Integer = 0 To CalCama.dgGrid1.Rows.Count - 1
            If cbEvaporador.Text = CalCama.dgGrid1.Rows(i).Cells(1).Value.ToString Then
                ve_ID = CalCama.dgGrid1.Rows(i).Cells("ID").Value.ToString
                Exit Function
            End If
        Next

        ve_ID = ""

    End Function

    ''' <summary>
    ''' Same scan as ve_ID, but returns grid column 0.
    ''' </summary>
    Function ve_gama() As String

        For i As Integer = 0 To CalCama.dgGrid1.Rows.Count - 1
            If cbEvaporador.Text = CalCama.dgGrid1.Rows(i).Cells(1).Value.ToString Then
                ve_gama = CalCama.dgGrid1.Rows(i).Cells(0).Value.ToString
                Exit Function
            End If
        Next

        ve_gama = ""

    End Function

#Region "validar tb"
    ''' <summary>
    ''' Drops every key except numeric characters and backspace, so signs and decimal separators
    ''' cannot be typed into the margin box.
    ''' </summary>
    Private Sub tbMargem_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
    tbMargem.KeyPress
        If Not Char.IsNumber(e.KeyChar) _
        And e.KeyChar <> vbBack Then

            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Leaving the quantity box empty warns in the current language and pulls focus back, so the
    ''' user cannot move on without a count.
    ''' </summary>
    Private Sub tbEvaporadorQuant_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbEvaporadorQuant.Leave
        If tbEvaporadorQuant.Text = "" Then
            If Main.language = "PT" Then MsgBox("Falta Quantidade") Else MsgBox("Missing Quantity")
            Me.tbEvaporadorQuant.Focus()
        End If
    End Sub

    Private Sub tbEvaporadorQuant_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbEvaporadorQuant.TextChanged

        ' The entrada flag gates recalculation; while it is false, text changes do nothing.
        If Not entrada Then
            Exit Sub
        End If

        ' An empty box exits early. This also makes the blanking done below re-enter this handler
        ' harmlessly instead of starting another round of validation.
        If Me.tbEvaporadorQuant.Text = "" Then
            Exit Sub
        End If

        If validador.valida_numeric(Me.tbEvaporadorQuant.Text) = True Then
            If Convert.ToInt32(Me.tbEvaporadorQuant.Text) > 0 Then
                ' The seven steps run in this order each time a positive quantity is entered. They
                ' start with the fan and heater loads, and the heater load uses the quantity
                ' directly.
                carga_termica_motoventilador()
                carga_termica_resist()
                perdas_cargas_termicas()
                balanco_termico()
                calc_percentagens()
                dados_evaporador()
                dt_corrigido()
            Else
                If Main.language = "PT" Then MsgBox("Quantidade de evaporadores deve ser > 0!") Else MsgBox("Number of coolers should be> 0!")
                Me.tbEvaporadorQuant.Text = ""
                Me.tbEvaporadorQuant.Focus()
            End If
        Else
            Me.tbEvaporadorQuant.Text = ""
            Me.tbEvaporadorQuant.Focus()
        End If

    End Sub
#End Region

    ''' <summary>
    ''' After confirmation, closes every MDI child of Main and reopens MenuInicial inside it,
    ''' discarding all entered data. Cancelling leaves everything open.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c4Button1.Click
        Dim a As Form
        If Main.language = "PT" Then
            If MsgBox("Atenção! Perderá todos os dados já introduzidos!", MsgBoxStyle.OkCancel, "Novo Cálculo") = MsgBoxResult.Ok Then
                ' Counts down from the last index because each Close shrinks MdiChildren, and the
                ' array is fetched again on every pass; a forward loop would run past the end.
                For i As Integer = Main.MdiChildren.Length - 1 To 0 Step -1
                    Main.MdiChildren(i).Close()
                Next

                a = MenuInicial
                a.MdiParent = Main
                a.Show()
                a.Visible = True
            End If
        Else
            If MsgBox("Attention! You will lose all data already entered!", MsgBoxStyle.OkCancel, "New Calculation") = MsgBoxResult.Ok Then
                For i As Integer = Main.MdiChildren.Length - 1 To 0 Step -1
                    Main.MdiChildren(i).Close()
                Next

                a = MenuInicial
                a.MdiParent = Main
                a.Show()
                a.Visible = True
            End If
        End If
    End Sub

    Private Sub bDadosEvaporador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c4bDadosEvaporador.Click
        Calcam5.Show()
    End Sub

    Private Sub bContinuar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c4bContinuar.Click
        CalCam6.Show()
    End Sub

    ''' <summary>
    ''' Double-clicking the photo opens the same evaporator data form as the button.
    ''' </summary>
    Private Sub pbEvaporador_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbEvaporador.DoubleClick
        Calcam5.Show()
    End Sub

    ''' <summary>
    ''' Loads the reference curve into the shared DS_Sel_Graph from the graph database: select_graph
    ''' for project CF, select_graph20 otherwise. Errors are swallowed, so Chart then reads whatever
    ''' DS_Sel_Graph holds.
    ''' </summary>
    Private Sub sel_graph()
        MyConnection2 = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & path & ";Jet OLEDB:Database Password=YOUR_GRAPH_DB_PASSWORD;")

        Try
            Dim myDataAdapter As OleDbDataAdapter
            If MenuInicial.projecto = "CF" Then
                myDataAdapter = New OleDbDataAdapter("select * from select_graph", MyConnection2)
            Else
                myDataAdapter = New OleDbDataAdapter("select * from select_graph20", MyConnection2)
            End If

            myDataAdapter.TableMappings.Add("Table", "Excel")
            DS_Sel_Graph = New DataSet()
            myDataAdapter.Fill(DS_Sel_Graph)
            MyConnection.Close()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Interpolates the reference Wm3 value for the room volume from the curve in DS_Sel_Graph and
    ''' writes it with its 85% and 115% bounds. It then checks the selected value against that band.
    ''' </summary>
    Private Sub Chart()
        Dim jacontado As Boolean
        ' penultimo holds the curve value at the current grid point and ultimo the value at the
        ' previous point; both start at 0.
        Dim ultimo As Decimal
        Dim penultimo As Decimal
        ultimo = 0
        penultimo = 0
        jacontado = False
        Dim Valor As Decimal

        sel_graph()



        ' The curve is sampled at volumes 4 to 10 in steps of 1, 10 to 100 in steps of 5, and 100
        ' to 650 in steps of 50. A volume of exactly 10 falls only in this block, where the point
        ' at 10 itself is taken, and exactly 100 only in the last one. Below 4, no block runs and
        ' the R1 boxes keep their earlier values.
        If tbVolumeInterior.Text <= 10 And tbVolumeInterior.Text >= 4 Then
            For i As Integer = 4 To 10
                For b = 0 To DS_Sel_Graph.Tables(0).Rows.Count - 1
                    If DS_Sel_Graph.Tables(0).Rows(b).Item("volume") = i Then
                        ' If several rows share a volume, the last one wins. If none matches,
                        ' penultimo keeps the previous point's value.
                        penultimo = DS_Sel_Graph.Tables(0).Rows(b).Item("Wm3")
                    End If
                Next
                ' jacontado makes only the first grid point at or above the volume write the boxes.
                ' Later iterations only shift ultimo.
                If i >= CalCama.tbVolume.Text And Not jacontado Then
                    ' Linear interpolation between the previous point (i-1, ultimo) and this one
                    ' (i, penultimo). For example, with both volume boxes at 6.5, W(6) = 50 and
                    ' W(7) = 40, at i = 7 this gives 50 - 10 * 0.5 / 1 = 45, so the boxes read
                    ' 38.25, 45 and 51.75. At volume 4 the start value 0 makes Valor equal W(4).
                    Valor = ultimo - (ultimo - penultimo) * ((tbVolumeInterior.Text - (i - 1)) / (i - (i - 1)))
                    tbR1_085.Text = Decimal.Round(Valor * 0.85D, 2)
                    tbR1_100.Text = Decimal.Round(Valor, 2)
                    tbR1_115.Text = Decimal.Round(Valor * 1.15D, 2)
                    ' The selected value is copied from tbR1 before the band test at the end.
                    tbR1_Select.Text = tbR1.Text
                    jacontado = True
                End If
                ultimo = penultimo
            Next
        End If


        If tbVolumeInterior.Text < 100 And tbVolumeInterior.Text > 10 Then
            For a = 10 To 100 Step 5
                For b = 0 To DS_Sel_Graph.Tables(0).Rows.Count - 1
                    If DS_Sel_Graph.Tables(0).Rows(b).Item("volume") = a Then
                        penultimo = DS_Sel_Graph.Tables(0).Rows(b).Item("Wm3")
                    End If
                Next
                ' Strict > here, unlike the first block. A volume equal to a grid point is
                ' interpolated from the segment that ends at the next point, and the zero fraction
                ' gives the point's own value.
                If a > CalCama.tbVolume.Text And Not jacontado Then
                    ' Same interpolation over 5-unit steps. For example, volume 22 with W(20) = 30
                    ' and W(25) = 28 gives 30 - 2 * 2/5 = 29.2.
                    Valor = ultimo - (ultimo - penultimo) * ((tbVolumeInterior.Text - (a - 5)) / (a - (a - 5)))
                    tbR1_085.Text = Decimal.Round(Valor * 0.85D, 2)
                    tbR1_100.Text = Decimal.Round(Valor, 2)
                    tbR1_115.Text = Decimal.Round(Valor * 1.15D, 2)
                    tbR1_Select.Text = tbR1.Text
                    jacontado = True
                End If
                ultimo = penultimo
            Next

        End If

        If tbVolumeInterior.Text >= 100 Then
            ' When CalCama.tbVolume is 650 or more, no point passes the test below, so the R1
            ' boxes keep their earlier values.
            For a = 100 To 650 Step 50
                For b = 0 To DS_Sel_Graph.Tables(0).Rows.Count - 1
                    If DS_Sel_Graph.Tables(0).Rows(b).Item("volume") = a Then
                        penultimo = DS_Sel_Graph.Tables(0).Rows(b).Item("Wm3")
                    End If
                Next
                If a > CalCama.tbVolume.Text And Not jacontado Then
                    Valor = ultimo - (ultimo - penultimo) * ((tbVolumeInterior.Text - (a - 50)) / (a - (a - 50)))
                    tbR1_085.Text = Decimal.Round(Valor * 0.85D, 2)
                    tbR1_100.Text = Decimal.Round(Valor, 2)
                    tbR1_115.Text = Decimal.Round(Valor * 1.15D, 2)
                    tbR1_Select.Text = tbR1.Text
                    jacontado = True
                End If

                ultimo = penultimo
            Next
        End If

        ' A value outside the 85% to 115% band turns the label red. The warning and the wrong
        ' symbol appear only the first time, because foradosvalores is set here and this method
        ' never clears it.
        If CDbl(tbR1_Select.Text) < CDbl(tbR1_085.Text) Or CDbl(tbR1_Select.Text) > CDbl(tbR1_115.Text) Then
            lblR1_Select.BackColor = Color.Red
            If Not foradosvalores Then
                If Main.language = "PT" Then MsgBox("Selecção fora dos valores médios. Consulte a Norvento!", MsgBoxStyle.Exclamation, AcceptButton) Else MsgBox("Selection outside of the averages. Consult Norvento!", MsgBoxStyle.Exclamation, AcceptButton)
                foradosvalores = True
                If Main.language = "PT" Then Me.PictureBox1.Image = Image.FromFile(IO.Path.Combine("Img", "Symbol_Wrong.png")) Else Me.PictureBox1.Image = Image.FromFile(IO.Path.Combine("Img", "Symbol_Wrong_EN.png"))
            End If
        Else
            lblR1_Select.BackColor = Color.Green
            Me.PictureBox1.Image = Image.FromFile(IO.Path.Combine("Img", "Symbol_OK.png"))
        End If

    End Sub

End Class
