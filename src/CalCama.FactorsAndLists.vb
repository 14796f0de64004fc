' Works out a corrected DT for each evaporator model row in DtSet, and loads the option lists and
' grid headers the selection screen uses. Factor_e_Dtmf2 handles one row: it calls
' Evap_DT_pretendido, which picks a sheet from the gas and selection mode and a column from the
' row's correction code and cbDTm, then reads the value at the interior temperature through the
' OleDb connection. That value is combined with the row's capacity and compared with the thermal
' balance from CTInterm, ctm and ctr. The results go back into language-specific columns of the
' same row, and testa_dtmf is set. Ver_DT_Validos fills cbDTm with the DT columns present in the
' CCM sheet. The carrega_* functions bind the lookup combos from MyConnection2.
Partial Public Class CalCama
    Inherits System.Windows.Forms.Form



    '---------------------------------------------------------------------------------
    Private Sub change_column_names()
        ' Any language value other than "PT" gets the English headers. The grid must already have
        ' at least ten columns, or Columns.Item throws.
        If language = "PT" Then
            dgGrid1.Columns.Item(0).HeaderText = "Gama"
            dgGrid1.Columns.Item(1).HeaderText = "Modelo"
            dgGrid1.Columns.Item(2).HeaderText = "Capacidade Nominal [kW]"
            dgGrid1.Columns.Item(3).HeaderText = "Espaçamento Alhetas [mm]"
            dgGrid1.Columns.Item(4).HeaderText = "Superfície [m2]"
            dgGrid1.Columns.Item(5).HeaderText = "Volume Interior [m3]"
            dgGrid1.Columns.Item(6).HeaderText = "Caudal [m3/h]"
            dgGrid1.Columns.Item(7).HeaderText = "Nº Ventiladores"
            dgGrid1.Columns.Item(8).HeaderText = "Diametro Ventiladores [mm]"
            dgGrid1.Columns.Item(9).HeaderText = "Potência Ventiladores [W]"
        Else
            dgGrid1.Columns.Item(0).HeaderText = "Range"
            dgGrid1.Columns.Item(1).HeaderText = "Model"
            dgGrid1.Columns.Item(2).HeaderText = "Nominal Capacity [kW]"
            dgGrid1.Columns.Item(3).HeaderText = "Fins Spacing [mm]"
            dgGrid1.Columns.Item(4).HeaderText = "Surface [m2]"
            dgGrid1.Columns.Item(5).HeaderText = "Interior Volume [m3]"
            dgGrid1.Columns.Item(6).HeaderText = "Air Flow [m3/h]"
            dgGrid1.Columns.Item(7).HeaderText = "Nº Fans"
            dgGrid1.Columns.Item(8).HeaderText = "Fans Diameter [mm]"
            dgGrid1.Columns.Item(9).HeaderText = "Fans Power [W]"
        End If

        ' Column 10 is renamed only for electric defrost, matched against the spelling of the
        ' current language. Otherwise its header is left unchanged, and the column does not need
        ' to exist.
        If language = "PT" Then

            If cbDescongelacao.Text = "Eléctrica" Then
                dgGrid1.Columns.Item(10).HeaderText = "Potência Resistências [kW]"
            End If

        Else

            If cbDescongelacao.Text = "Electrical" Then
                dgGrid1.Columns.Item(10).HeaderText = "Heaters Power [kW]"
            End If

        End If
    End Sub
    '-------------------------------------------------------------------------------------------------------------------------
    Private Sub Factor_e_Dtmf2(ByVal a As Integer)

        ' Computes the intended capacity and corrected DT for grid row a, stores both in that row
        ' and sets testa_dtmf. It also leaves balanco_termico, lim_inf and lim_sup in class fields
        ' for whoever reads them next.
        Dim balanco_unitario As Decimal
        Dim cal_Unit_Dtmf As Decimal
        Dim t As New Stopwatch

        Try

            ' Evap_DT_pretendido returns 0 when its lookup fails, so 0 here means no DT value was
            ' found and the row is rejected.
            evap_DT = Evap_DT_pretendido(DtSet.Tables(0).Rows(a).Item(1), a)

            If (evap_DT <> 0) Then

                ' Column 2 of the row is scaled by 1000 and by Factor_Gas. For example, 5 with
                ' Factor_Gas 1 gives 5000.
                Dim total_aux As Double = (DtSet.Tables(0).Rows(a).Item(2)) * 1000 * Factor_Gas
                ' tbQuantEvaporador.Text is converted implicitly, so non-numeric text throws and
                ' ends in the Catch. Example: evap_DT 0.9, total_aux 5000 and quantity 2 give
                ' 9000.
                balanco_unitario = Decimal.Round(CDec(evap_DT * total_aux * tbQuantEvaporador.Text), 2)

                ' Both spellings of electric defrost are accepted, and only then is the ctr term
                ' added. Worked example: a sum of 160000 over 16 operating hours with a 10% margin
                ' gives 11000. The corrected DT with cbDTm 8 is then 11000*8/9000 ≈ 9.8. Zero
                ' hours, or hours text that is not a whole number, throws and is caught below.
                If cbDescongelacao.Text = "Eléctrica" Or cbDescongelacao.Text = "Electrical" Then
                    cal_Unit_Dtmf = Decimal.Round(CDec(CTInterm + (ctm(a) * tbQuantEvaporador.Text) + (ctr(a) * tbQuantEvaporador.Text)), 2)
                Else
                    cal_Unit_Dtmf = Decimal.Round(CDec(CTInterm + (ctm(a) * tbQuantEvaporador.Text)), 2)
                End If

                '1. CALCULO DO BALANÇO TÉRMICO
                balanco_termico = Decimal.Round(CDec((cal_Unit_Dtmf / Convert.ToInt32(tbTempFuncComp.Text)) * ((Convert.ToInt32(tbMargemSeguranca.Text) / 100) + 1)), 2)

                '2.CALCULO DO DTM CORRIGIDO
                DTCorrigido = Decimal.Round(CDec((balanco_termico * cbDTm.Text) / (balanco_unitario)), 1)

                '3. CALCULO DO LIMITE INFERIOR PARA O DESVIO PERMITIDO
                lim_inf = Decimal.Round(CDec((balanco_termico / 1000) * inf), 2)

                '4. CALCULO DO LIMITE SUPERIOR PARA O DESVIO PERMITIDO
                lim_sup = Decimal.Round(CDec((balanco_termico / 1000) * sup), 2)

                ' The output column names depend on the language, so DtSet must carry the columns
                ' for the current language, or the indexer throws and the row fails. W is stored
                ' divided by 1000, so 9000 becomes 9.
                If language = "PT" Then
                    DtSet.Tables(0).Rows(a).Item("DT Corrigido [ºC]") = DTCorrigido
                    DtSet.Tables(0).Rows(a).Item("W pretendido") = balanco_unitario / 1000
                Else
                    DtSet.Tables(0).Rows(a).Item("Corrected DT [ºC]") = DTCorrigido
                    DtSet.Tables(0).Rows(a).Item("Intended W") = balanco_unitario / 1000
                End If

                ' testa_dtmf is the only success signal this method gives. The calculated values
                ' are left in fields and in the row.
                testa_dtmf = True
            Else
                testa_dtmf = False
            End If
        Catch ex As Exception
            ' A row that throws after evap_DT was found is not offered.
            testa_dtmf = False
            ' One message box appears per failing row, so a bad input can raise it once for every
            ' row processed.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "erro dtmf2!")
        End Try


    End Sub
    '------------------------------------------------------------------------------------------------------------------
    Function Evap_DT_pretendido(ByVal cbevaporador As String, ByVal a As Integer) As Double

        ' Returns the intended DT for row a from the spreadsheet tables, as a Double. It returns 0
        ' whenever the query cannot be built or read, because the Catch never assigns a result.
        Dim dts_gama As New DataSet
        Dim gama As String = ve_gama(cbevaporador, a)
        '---------------------------------------------------------
        Dim orientacao As String = ""
        Dim coolingcoil As String = ""
        '-------------------------------------------------------------


        If cbGas.Text = "CO2" Then
            ' For CO2 the DTm sheet is used only when the mode is exactly "DTm". Any other mode
            ' text reads the DT1 sheet.
            If cbSeleccao.Text = "DTm" Then
                orientacao = "CCO2DM"
            Else
                orientacao = "CCO2D1"
            End If
        Else
            '-------------------------------------------------------------

            ' Pumped NH3 reads the DTm sheet even when DT1 is selected, as Ver_DT_Validos does.
            If cbSeleccao.Text = "DTm" Or (cbSeleccao.Text = "DT1" And (cbGas.Text = "NH3 (Bombado)" Or cbGas.Text = "NH3 (Pump)")) Then
                orientacao = "CCM"
            Else
                ' Reached for DT1 with every gas other than CO2 and pumped NH3.
                orientacao = "CC1"
            End If
        End If

        Try
            If cbGas.Text = "CO2" Then
                ' The row's correction code chooses the column letter, and cbDTm supplies the
                ' number. For example, code 1 with DTm 7 gives "select B7 from CCO2DM where
                ' temperatura = ?". CO2 handles only codes 0 and 1. Other codes leave the query
                ' empty, with no message.
                If DtSet.Tables(0).Rows(a).Item("correction").ToString = "0" Then

                    coolingcoil = "select A" & cbDTm.Text.ToString & " from " & orientacao & " where temperatura = ?"

                ElseIf DtSet.Tables(0).Rows(a).Item("correction").ToString = "1" Then

                    coolingcoil = "select B" & cbDTm.Text.ToString & " from " & orientacao & " where temperatura = ?"


                End If
            Else
                '--------------------------------------------------------------------------------------------------------------------------------

                If DtSet.Tables(0).Rows(a).Item("correction").ToString = "0" Then

                    ' Codes 0 to 6 map to letters A to G in the same way for the other gases.
                    coolingcoil = "select A" & cbDTm.Text.ToString & " from " & orientacao & " where temperatura = ?"


                ElseIf DtSet.Tables(0).Rows(a).Item("correction").ToString = "1" Then

                    coolingcoil = "select B" & cbDTm.Text.ToString & " from " & orientacao & " where temperatura = ?"

                ElseIf DtSet.Tables(0).Rows(a).Item("correction").ToString = "2" Then

                    coolingcoil = "select C" & cbDTm.Text.ToString & " from " & orientacao & " where temperatura = ?"


                ElseIf DtSet.Tables(0).Rows(a).Item("correction").ToString = "3" Then

                    coolingcoil = "select D" & cbDTm.Text.ToString & " from " & orientacao & " where temperatura = ?"


                ElseIf DtSet.Tables(0).Rows(a).Item("correction").ToString = "4" Then

                    coolingcoil = "select E" & cbDTm.Text.ToString & " from " & orientacao & " where temperatura = ?"

                ElseIf DtSet.Tables(0).Rows(a).Item("correction").ToString = "5" Then

                    coolingcoil = "select F" & cbDTm.Text.ToString & " from " & orientacao & " where temperatura = ?"

                ElseIf DtSet.Tables(0).Rows(a).Item("correction").ToString = "6" Then

                    coolingcoil = "select G" & cbDTm.Text.ToString & " from " & orientacao & " where temperatura = ?"

                Else

                    ' The message names the mode whose sheet was meant. The query stays empty, so
                    ' the Fill below fails and the Catch returns 0.
                    If cbSeleccao.Text = "DTm" Or (cbSeleccao.Text = "DT1" And (cbGas.Text = "NH3 (Bombado)" Or cbGas.Text = "NH3 (Pump)")) Then

                        MsgBox("Gama DTm não existe!")

                    Else
                        MsgBox("Gama DT1 não existe!")
                    End If

                End If

            End If

            Dim adp As System.Data.OleDb.OleDbDataAdapter

            adp = New System.Data.OleDb.OleDbDataAdapter(coolingcoil, MyConnection)
            ' OleDb parameters are positional, so this single value binds to the one "?" in the
            ' query.
            adp.SelectCommand.Parameters.AddWithValue("?", temperatura_interior())
            ' The mapping only renames the filled table. All reads use Tables(0).
            adp.TableMappings.Add("Table", "Excel")

            dts_gama = New DataSet

            ' The key includes tbInterior.Text because the temperature is a parameter and not part
            ' of the query text. A repeat of the last key returns the cached DT_Pretend without
            ' touching the file, so rows in sequence with the same code, sheet and DTm cost one
            ' read.
            Dim chave_consulta As String = coolingcoil & "|" & tbInterior.Text

            If chave_consulta <> str_old Then

                adp.Fill(dts_gama)
                ' Takes the first cell of the first matching row. No matching temperature makes
                ' Rows(0) throw. An empty cell gives text that fails the implicit Double
                ' conversion. Both end in the Catch with result 0.
                evap_DT_pretend = dts_gama.Tables(0).Rows(0).Item(0).ToString

                Evap_DT_pretendido = dts_gama.Tables(0).Rows(0).Item(0).ToString

                ' The cache key is stored only after a successful read, so a failed lookup is
                ' retried on the next call.
                str_old = chave_consulta
                DT_Pretend = Evap_DT_pretendido

            Else

                Evap_DT_pretendido = DT_Pretend

            End If
        Catch ex As Exception
            ' The Catch leaves the return value at its default of 0, which Factor_e_Dtmf2 treats
            ' as no DT.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "erro a escolher tabela!")
        End Try

    End Function
    '------------------------------------------------------------------------------------------------------------------
    Private Function temperatura_interior() As Double
        ' NumberStyles.Float with the invariant culture accepts a sign, a decimal point, an
        ' exponent and surrounding spaces. "-18.5" parses to -18.5, while "-18,5" throws
        ' FormatException, which the callers' Try blocks catch.
        Return Double.Parse(tbInterior.Text, System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture)
    End Function
    '------------------------------------------------------------------------------------------------------------------
    Function Ver_DT_Validos(ByVal cbevaporador As String, ByVal a As Integer) As Double

        ' For DTm, or DT1 with pumped NH3, appends to cbDTm each column number from 4 to 10 for
        ' which the CCM sheet returns a row at the interior temperature. Items already in cbDTm
        ' are not cleared here.
        Dim dts_gama As New DataSet
        Dim gama As String = ve_gama(cbevaporador, a)
        Dim adp As System.Data.OleDb.OleDbDataAdapter
        Dim col As Integer
        Dim coolingcoil As String = ""
        Try

            If cbSeleccao.Text = "DTm" Or (cbSeleccao.Text = "DT1" And (cbGas.Text = "NH3 (Bombado)" Or cbGas.Text = "NH3 (Pump)")) Then
                If DtSet.Tables(0).Rows(a).Item("correction").ToString = "0" Then
                    ' With correction 0 this tests columns A4 through A10 in order. An exception
                    ' on any column, such as one missing from the sheet, leaves the loop through
                    ' the Catch, and the higher numbers are not tested.
                    For col = 4 To 10
                        coolingcoil = "select A" & col & " from CCM" & " where temperatura = ?"

                        adp = New System.Data.OleDb.OleDbDataAdapter(coolingcoil, MyConnection)
                        adp.SelectCommand.Parameters.AddWithValue("?", temperatura_interior())
                        adp.TableMappings.Add("Table", "Excel")

                        dts_gama = New DataSet

                        adp.Fill(dts_gama)
                        ' Only the presence of a row at that temperature is checked, not whether
                        ' the cell holds a value.
                        If dts_gama.Tables(0).Rows.Count > 0 Then
                            cbDTm.Items.Add(col)
                        End If
                        ' Reset clears the filled table before the next column builds its own
                        ' adapter and DataSet.
                        dts_gama.Tables(0).Reset()

                    Next
                ElseIf DtSet.Tables(0).Rows(a).Item("correction").ToString = "1" Then
                    For col = 4 To 10
                        coolingcoil = "select B" & col & " from CCM" & " where temperatura = ?"

                        adp = New System.Data.OleDb.OleDbDataAdapter(coolingcoil, MyConnection)
                        adp.SelectCommand.Parameters.AddWithValue("?", temperatura_interior())
                        adp.TableMappings.Add("Table", "Excel")

                        dts_gama = New DataSet

                        adp.Fill(dts_gama)
                        If dts_gama.Tables(0).Rows.Count > 0 Then
                            cbDTm.Items.Add(col)
                        End If
                        dts_gama.Tables(0).Reset()

                    Next
                ElseIf DtSet.Tables(0).Rows(a).Item("correction").ToString = "2" Then
                    For col = 4 To 10
                        coolingcoil = "select C" & col & " from CCM" & " where temperatura = ?"

                        adp = New System.Data.OleDb.OleDbDataAdapter(coolingcoil, MyConnection)
                        adp.SelectCommand.Parameters.AddWithValue("?", temperatura_interior())
                        adp.TableMappings.Add("Table", "Excel")

                        dts_gama = New DataSet

                        adp.Fill(dts_gama)
                        If dts_gama.Tables(0).Rows.Count > 0 Then
                            cbDTm.Items.Add(col)
                        End If
                        dts_gama.Tables(0).Reset()

                    Next
                ElseIf DtSet.Tables(0).Rows(a).Item("correction").ToString = "3" Then
                    For col = 4 To 10
                        coolingcoil = "select D" & col & " from CCM" & " where temperatura = ?"

                        adp = New System.Data.OleDb.OleDbDataAdapter(coolingcoil, MyConnection)
                        adp.SelectCommand.Parameters.AddWithValue("?", temperatura_interior())
                        adp.TableMappings.Add("Table", "Excel")

                        dts_gama = New DataSet

                        adp.Fill(dts_gama)
                        If dts_gama.Tables(0).Rows.Count > 0 Then
                            cbDTm.Items.Add(col)
                        End If
                        dts_gama.Tables(0).Reset()

                    Next
                ElseIf DtSet.Tables(0).Rows(a).Item("correction").ToString = "4" Then
                    For col = 4 To 10
                        coolingcoil = "select E" & col & " from CCM" & " where temperatura = ?"

                        adp = New System.Data.OleDb.OleDbDataAdapter(coolingcoil, MyConnection)
                        adp.SelectCommand.Parameters.AddWithValue("?", temperatura_interior())
                        adp.TableMappings.Add("Table", "Excel")

                        dts_gama = New DataSet

                        adp.Fill(dts_gama)
                        If dts_gama.Tables(0).Rows.Count > 0 Then
                            cbDTm.Items.Add(col)
                        End If
                        dts_gama.Tables(0).Reset()

                    Next
                ElseIf DtSet.Tables(0).Rows(a).Item("correction").ToString = "5" Then
                    For col = 4 To 10
                        coolingcoil = "select F" & col & " from CCM" & " where temperatura = ?"

                        adp = New System.Data.OleDb.OleDbDataAdapter(coolingcoil, MyConnection)
                        adp.SelectCommand.Parameters.AddWithValue("?", temperatura_interior())
                        adp.TableMappings.Add("Table", "Excel")

                        dts_gama = New DataSet

                        adp.Fill(dts_gama)
                        If dts_gama.Tables(0).Rows.Count > 0 Then
                            cbDTm.Items.Add(col)
                        End If
                        dts_gama.Tables(0).Reset()

                    Next
                ElseIf DtSet.Tables(0).Rows(a).Item("correction").ToString = "6" Then
                    For col = 4 To 10
                        coolingcoil = "select G" & col & " from CCM" & " where temperatura = ?"

                        adp = New System.Data.OleDb.OleDbDataAdapter(coolingcoil, MyConnection)
                        adp.SelectCommand.Parameters.AddWithValue("?", temperatura_interior())
                        adp.TableMappings.Add("Table", "Excel")

                        dts_gama = New DataSet

                        adp.Fill(dts_gama)
                        If dts_gama.Tables(0).Rows.Count > 0 Then
                            cbDTm.Items.Add(col)
                        End If
                        dts_gama.Tables(0).Reset()

                    Next

                End If


            Else
                ' Codes 0 to 6 map to letters A to G against the CC1 sheet, using the current
                ' cbDTm number.
                If DtSet.Tables(0).Rows(a).Item("correction").ToString = "0" Then

                    coolingcoil = "select A" & cbDTm.Text & " from CC1 where temperatura = ?"


                ElseIf DtSet.Tables(0).Rows(a).Item("correction").ToString = "1" Then

                    coolingcoil = "select B" & cbDTm.Text & " from CC1 where temperatura = ?"

                ElseIf DtSet.Tables(0).Rows(a).Item("correction").ToString = "2" Then

                    coolingcoil = "select C" & cbDTm.Text & " from CC1 where temperatura = ?"


                ElseIf DtSet.Tables(0).Rows(a).Item("correction").ToString = "3" Then

                    coolingcoil = "select D" & cbDTm.Text & " from CC1 where temperatura = ?"


                ElseIf DtSet.Tables(0).Rows(a).Item("correction").ToString = "4" Then

                    coolingcoil = "select E" & cbDTm.Text & " from CC1 where temperatura = ?"

                ElseIf DtSet.Tables(0).Rows(a).Item("correction").ToString = "5" Then

                    coolingcoil = "select F" & cbDTm.Text & " from CC1 where temperatura = ?"

                ElseIf DtSet.Tables(0).Rows(a).Item("correction").ToString = "6" Then

                    coolingcoil = "select G" & cbDTm.Text & " from CC1 where temperatura = ?"

                Else

                    MsgBox("Gama DT1 não existe!")

                End If

            End If

        Catch ex As Exception
            MsgBox(ex, MsgBoxStyle.Exclamation, "erro a escolher tabela!")
        End Try

    End Function


    ''' <summary>
    ''' Loads the non-deleted product types from MyConnection2, using the Portuguese or English
    ''' column, and binds them to cbTipoProduto. Unlike the DT methods, it has no Try, so a database
    ''' error propagates to the caller. The Function returns True as an Object.
    ''' </summary>
    Public Function carrega_produto()
        Dim READ_Data As System.Data.OleDb.OleDbDataAdapter

        If language = "PT" Then
            READ_Data = New System.Data.OleDb.OleDbDataAdapter("select tipo_produto from tTipoProduto tp where tp.deleted = False", MyConnection2)
        Else
            READ_Data = New System.Data.OleDb.OleDbDataAdapter("select tipo_produto_EN from tTipoProduto tp where tp.deleted = False", MyConnection2)
        End If

        READ_Data.TableMappings.Add("Table", "Excel")
        ds_TipoProduto = New DataSet
        READ_Data.Fill(ds_TipoProduto)

        cbTipoProduto.DataSource = ds_TipoProduto.Tables(0)
        ' Display and value use the same single column, so SelectedValue equals the shown text.
        cbTipoProduto.DisplayMember = ds_TipoProduto.Tables(0).Columns(0).ColumnName
        cbTipoProduto.ValueMember = ds_TipoProduto.Tables(0).Columns(0).ColumnName

        ' When projecto is "V" the second entry is preselected, which needs at least two rows.
        ' Otherwise setting SelectedIndex throws ArgumentOutOfRangeException.
        If MenuInicial.projecto = "V" Then
            cbTipoProduto.SelectedIndex = 1
        Else
            cbTipoProduto.SelectedIndex = 0
        End If

        Return True
    End Function
    ''' <summary>
    ''' Follows the same pattern for the orientation list and selects the first entry. An empty
    ''' result makes SelectedIndex = 0 throw.
    ''' </summary>
    Public Function carrega_orientacao()
        Dim READ_Data As System.Data.OleDb.OleDbDataAdapter

        If language = "PT" Then
            READ_Data = New System.Data.OleDb.OleDbDataAdapter("select orientacao from tOrientacao d where d.deleted = False", MyConnection2)
        Else
            READ_Data = New System.Data.OleDb.OleDbDataAdapter("select orientacao_EN from tOrientacao d where d.deleted = False", MyConnection2)
        End If

        READ_Data.TableMappings.Add("Table", "Excel")
        DS_Orientacao = New DataSet
        READ_Data.Fill(DS_Orientacao)

        cbOrientacao.DataSource = DS_Orientacao.Tables(0)
        cbOrientacao.DisplayMember = DS_Orientacao.Tables(0).Columns(0).ColumnName
        cbOrientacao.ValueMember = DS_Orientacao.Tables(0).Columns(0).ColumnName
        cbOrientacao.SelectedIndex = 0

        Return True
    End Function
    ''' <summary>
    ''' Loads the insulation types the same way, choosing the column by language and selecting the
    ''' first entry.
    ''' </summary>
    Public Function carrega_isolamento()
        Dim READ_Data As System.Data.OleDb.OleDbDataAdapter

        If language = "PT" Then
            READ_Data = New System.Data.OleDb.OleDbDataAdapter("select tipo_isolamento from tIsolamentos d where d.deleted = False", MyConnection2)
        Else
            READ_Data = New System.Data.OleDb.OleDbDataAdapter("select tipo_isolamento_EN from tIsolamentos d where d.deleted = False", MyConnection2)
        End If


        READ_Data.TableMappings.Add("Table", "Excel")
        DS_Isolamento = New DataSet
        READ_Data.Fill(DS_Isolamento)

        cbIsolamento.DataSource = DS_Isolamento.Tables(0)
        cbIsolamento.DisplayMember = DS_Isolamento.Tables(0).Columns(0).ColumnName
        cbIsolamento.ValueMember = DS_Isolamento.Tables(0).Columns(0).ColumnName
        cbIsolamento.SelectedIndex = 0

        Return True
    End Function
    ''' <summary>
    ''' The selection modes come from one column whatever the language. cbSeleccao, bound here,
    ''' supplies the text the DT methods above compare with "DTm" and "DT1".
    ''' </summary>
    Public Function carrega_seleccao()
        Dim READ_Data As System.Data.OleDb.OleDbDataAdapter

        READ_Data = New System.Data.OleDb.OleDbDataAdapter("select seleccao from tSeleccao d where d.deleted = False", MyConnection2)

        READ_Data.TableMappings.Add("Table", "Excel")
        DS_seleccao = New DataSet
        READ_Data.Fill(DS_seleccao)

        cbSeleccao.DataSource = DS_seleccao.Tables(0)
        cbSeleccao.DisplayMember = DS_seleccao.Tables(0).Columns(0).ColumnName
        cbSeleccao.ValueMember = DS_seleccao.Tables(0).Columns(0).ColumnName
        cbSeleccao.SelectedIndex = 0

        Return True
    End Function
End Class
