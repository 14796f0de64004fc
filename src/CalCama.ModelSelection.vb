' Builds the list of unit models that fit the current form choices by reading rows from an Access
' database file, filtering them and binding the survivors to dgGrid1. The refrigerant picks the
' table and the selection picks the capacity column. Each row then goes through a correction-code
' test, driven by manual, tunel and MenuInicial.projecto, then optional fin-spacing and range
' filters and a defrost test. Factor_e_Dtmf2 runs for each row before testa_dtmf and the
' intended-W column are read, and a row is kept only when that W lies strictly between lim_inf and
' lim_sup. Kept rows are copied to DtSet2 and passed to preenche_lbgamas2, and model names finally
' get a defrost tag.
Imports System.Data.OleDb

Partial Public Class CalCama
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' PrmPathExcelFile becomes the Jet data source, so it must name a database the Jet 4.0
    ''' provider can open. Main.language decides several things: which option texts are matched,
    ''' which gas name selects INOX, and which added column name is written, read and hidden.
    ''' Everything here therefore assumes the combo box texts are in that same language.
    ''' </summary>
    Private Sub ImportExcel(ByVal PrmPathExcelFile As String)
        ' Holds one grid row's model text at a time, only during the renaming pass at the end.
        Dim Model As String
        ' Changed only by taking the return value of preenche_lbgamas2, so the count carries
        ' across every kept row of one call and restarts at 0 on the next call.
        Dim modelo_com_asterisco As Integer = 0 ' para contabilizar os modelos com asterisco
        Dim Traduzido_Serie As String
        Dim myDataAdapter As OleDbDataAdapter
        Dim DtAux As String
        Dim DtAux2 As String
        Dim DT1_W As String
        ' These localized texts are what cbDescongelacao.Text is compared against. They must match
        ' the combo box items exactly, accents included, or every row falls into the final
        ' untagged defrost branch and the electrical query form is not used.
        If Main.language = "PT" Then
            Traduzido_Serie = "Eléctrica"
            DtAux = "Água"
            DtAux2 = "Gás Quente"
        Else
            Traduzido_Serie = "Electrical"
            DtAux = "Water"
            DtAux2 = "Hot Gas"
        End If


        'Connect to the Access database
        MyConnection = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & PrmPathExcelFile & ";Jet OLEDB:Database Password=YOUR_DATABASE_PASSWORD;")

        ' Picks the capacity column that is both selected and required to be non-null. It is QSm
        ' for DTm, or for DT1 with "NH3 (Bombado)" or "NH3 (Pump)", and QS1 otherwise. The name is spliced into
        ' the SQL, so it must be a real column of the chosen table.
        If cbSeleccao.Text = "DTm" Or (cbSeleccao.Text = "DT1" And (cbGas.Text = "NH3 (Bombado)" Or cbGas.Text = "NH3 (Pump)")) Then
            ' Example: selection DT1 with gas "NH3 (Pump)" gives QSm, while selection DT1 with gas
            ' "CO2" falls to QS1.
            DT1_W = "QSm"
        Else
            ' Any other selection, including an empty one, reads QS1, so that column's nulls
            ' decide which rows the query returns.
            DT1_W = "QS1"
        End If



        ' tabela is a form-level field, not a local, so the chosen table name stays set after this
        ' method returns. Each language branch recognises only its own pump wording: with language
        ' not "PT", gas "NH3 (Bombado)" ends in COBRE.
        If Main.language = "PT" Then
            If cbGas.Text = "NH3 (Bombado)" Then
                tabela = "INOX"
            ElseIf cbGas.Text = "CO2" Then ' se gás é CO2 a tabela é co2
                ' CO2 has its own table in both languages, and later the CO2 gas also changes
                ' which correction codes pass.
                tabela = "CO2"
            Else
                ' Any other gas, including an empty selection, falls through to COBRE.
                tabela = "COBRE"
            End If
        Else
            If cbGas.Text = "NH3 (Pump)" Then
                tabela = "INOX"
            ElseIf cbGas.Text = "CO2" Then ' se gás é CO2 a tabela é co2
                tabela = "CO2"
            Else
                tabela = "COBRE"
            End If
        End If


        ' Electrical defrost adds Desc_pot to the selected columns and requires it non-null, while
        ' the other defrost types omit it. Columns after Vent_pot therefore sit one place later in
        ' the electrical result. The positional reads below use only columns 0 (Range) and 3
        ' (Fins_Space), which are the same in both shapes, and everything else is read by name.
        If cbDescongelacao.Text = Traduzido_Serie Then
            ' Rows come back ordered by correction, then range, and the scan below keeps that
            ' order in DtSet2 and in the grid.
            myDataAdapter = New OleDbDataAdapter("select Range, Model, " & DT1_W & _
                ", Fins_Space, round(Surface,2), round(Vol_Int,2), AirVolume, Vent_nr, Vent_dia, Vent_pot, Desc_pot, Surface, AirVolume, correction, ID from " &
                tabela & " where Desc_pot is not null and " & DT1_W & " is not null order by correction, range", MyConnection)
        Else
            ' Without the Desc_pot column and filter, a row is dropped by the query only when the
            ' chosen capacity column is null.
            myDataAdapter = New OleDbDataAdapter("select Range, Model, " & DT1_W & _
                ", Fins_Space, round(Surface,2), round(Vol_Int,2), AirVolume, Vent_nr, Vent_dia, Vent_pot, Surface, AirVolume, correction, ID from " &
                tabela & " where " & DT1_W & " is not null order by correction, range", MyConnection)
        End If


        Dim ult_linha_corr As Integer
        ' Mapping the default source table name "Table" to "Excel" makes Fill name the result
        ' table Excel; the code still reaches it as Tables(0).
        myDataAdapter.TableMappings.Add("Table", "Excel")
        DtSet = New DataSet
        DtSet2 = New DataSet
        ' Fill runs before the Try below, so a bad path, a wrong password or a failed query throws
        ' out of this method instead of reaching the message box. Fill itself opens the closed
        ' connection and closes it again when done.
        myDataAdapter.Fill(DtSet)

        'cria coluna com o dt corrigido no calculo
        If Main.language = "PT" Then
            ' Both added columns are untyped string columns appended after the queried ones, and
            ' they start empty (DBNull) on every row. Example: with the 14 non-electrical columns,
            ' the corrected DT lands at index 14 and the W column at 15; with the 15 electrical
            ' columns they land at 15 and 16.
            DtSet.Tables(0).Columns.Add("DT Corrigido [ºC]")
            Dim col As Integer = DtSet.Tables(0).Columns.Count
            ' col equals the column count after the first addition, which is exactly the index a
            ' newly added column takes, so the W column ends up last.
            DtSet.Tables(0).Columns.Add("W pretendido").SetOrdinal(col)
        Else
            DtSet.Tables(0).Columns.Add("Corrected DT [ºC]")
            Dim col As Integer = DtSet.Tables(0).Columns.Count
            DtSet.Tables(0).Columns.Add("Intended W").SetOrdinal(col)
        End If


        ' Clone copies the schema, including the two added columns, but no rows, so each ItemArray
        ' copied below lines up column for column with DtSet.
        DtSet2 = DtSet.Clone
        Dim existe_corr As Boolean = False
        ' lbGamas2 is emptied before the scan, so nothing from an earlier call stays in it.
        lbGamas2.Items.Clear()
        ' An exception anywhere in the scan, the binding or the renaming stops the rest of that
        ' work and only shows its message. Rows already copied to DtSet2 stay there, but the grid
        ' is rebound only if the scan finished.
        Try

            ' With Count rows, the loop visits indexes 0 to Count - 1. For example, 10 rows gives
            ' rows 0 to 9. With no rows it does nothing.
            ult_linha_corr = DtSet.Tables(0).Rows.Count - 1
            For a = 0 To ult_linha_corr
                ' The skip test compares text, so a correction of 9 stored as a number still
                ' matches through ToString, and a null correction gives "" and is skipped too.
                ' Column 0 is Range, so DUMMY is matched on the range value, not on the model.
                If DtSet.Tables(0).Rows(a)("correction").ToString = "9" Or DtSet.Tables(0).Rows(a)("correction").ToString = "" Or DtSet.Tables(0).Rows(a)(0).ToString = "DUMMY" Then
                    ' despreza quando a correção é 9 ou vazia e os modelos com asterisco (DUMMY)
                Else

                    ' control decides whether the row goes on to the fit tests. It is a form field
                    ' but is reassigned for every row that reaches here, so no earlier row's value
                    ' carries over.
                    If manual = False Then
                        control = True
                        ' With tunel = 1 and gas CO2, only the project matters: CF keeps every
                        ' row, CC or CCEP keep only correction 0, and any other project keeps
                        ' none.
                        If tunel = 1 Then
                            If cbGas.Text = "CO2" Then
                                If MenuInicial.projecto = "CF" Then
                                    control = True
                                ElseIf MenuInicial.projecto = "CC" Or MenuInicial.projecto = "CCEP" Then
                                    ' Correction is compared as a number here, while the skip test
                                    ' above compared text. DataRow lookup by name ignores case, so
                                    ' "Correction" reaches the queried "correction" column.
                                    If DtSet.Tables(0).Rows(a)("Correction") = 0 Then
                                        control = True
                                    Else
                                        control = False
                                    End If
                                Else
                                    control = False
                                End If
                            ElseIf DtSet.Tables(0).Rows(a)("Correction") = 4 Or DtSet.Tables(0).Rows(a)("Correction") = 5 Then
                                control = False
                            ElseIf MenuInicial.projecto = "CF" Then
                                control = True
                            ElseIf MenuInicial.projecto = "CC" Or MenuInicial.projecto = "CCEP" Then
                                ' Under CC or CCEP only codes 1, 2, 3 and 6 pass, so 0 and 7 are
                                ' turned away here even though the skip test let them through.
                                If DtSet.Tables(0).Rows(a)("Correction") = 1 Or DtSet.Tables(0).Rows(a)("Correction") = 2 Or DtSet.Tables(0).Rows(a)("Correction") = 3 Or DtSet.Tables(0).Rows(a)("Correction") = 6 Then
                                    control = True
                                Else
                                    control = False
                                End If
                            Else
                                ' An unknown project keeps nothing in tunnel mode.
                                control = False
                            End If
                        Else 'quando não está a usar túnel
                            ' Outside tunnel mode and not manual, CO2 rows are never kept, and
                            ' other gases keep correction 2 to 5 whatever the project is.
                            If cbGas.Text = "CO2" Then
                                control = False
                            ElseIf DtSet.Tables(0).Rows(a)("Correction") = 2 Or DtSet.Tables(0).Rows(a)("Correction") = 3 Or DtSet.Tables(0).Rows(a)("Correction") = 4 Or DtSet.Tables(0).Rows(a)("Correction") = 5 Then
                                control = True
                            Else 'quando correction é diferente de 2, 3 ,4 ou 5
                                control = False
                            End If
                        End If
                    Else 'caso seja manual
                        ' Manual mode keeps every row that passed the skip test, whatever the gas,
                        ' tunnel or project.
                        control = True
                    End If

                    If control = True Then
                        ' The two check boxes select one of four filter branches. Each branch runs
                        ' the same defrost tests and differs only in the extra match on fin
                        ' spacing (column 3), on Range, or on both.
                        If cboxEspAlhetado.Checked = False And cboxGama.Checked = False Then
                            ' Electrical defrost requires non-zero Desc_pot and Vent_pot. Rows
                            ' failing either test are dropped without calling Factor_e_Dtmf2, and
                            ' null Desc_pot rows were already removed by the query.
                            If cbDescongelacao.Text = Traduzido_Serie Then
                                If DtSet.Tables(0).Rows(a)("Desc_pot") <> 0 Then
                                    If DtSet.Tables(0).Rows(a)("Vent_pot") <> 0 Then
                                        ' Factor_e_Dtmf2(a) must run before testa_dtmf and the W
                                        ' column are read, since both are read straight after it
                                        ' for this same row. testa_dtmf is a form field, so
                                        ' without the call it would still hold the previous row's
                                        ' result.
                                        Factor_e_Dtmf2(a)
                                        If testa_dtmf = True Then
                                            If Main.language = "PT" Then
                                                ' The W column was added empty after Fill, and CDbl
                                                ' of an empty (DBNull) cell throws, which would end
                                                ' the whole scan through the Catch. The value read
                                                ' here is whatever the column holds after
                                                ' Factor_e_Dtmf2(a).
                                                Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("W pretendido"))
                                                ' While evap_DT_pretend is 0, no row is kept in any
                                                ' branch, whatever PR1 is.
                                                If evap_DT_pretend = 0 Then

                                                ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                    ' Both limits are exclusive: with lim_inf 1000 and
                                                    ' lim_sup 2000, a PR1 of 1500 is kept, while 1000
                                                    ' and 2000 are not.
                                                    DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                    ' The suffix follows the defrost type: /E for
                                                    ' electrical, /W for water, /G for hot gas and an
                                                    ' empty string for anything else. The running count
                                                    ' goes in and the updated count comes back.
                                                    modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "/E", a)

                                                End If
                                            Else
                                                ' The English branch repeats the test above but
                                                ' reads the column by its English name, which must
                                                ' match the name added after Fill or the lookup
                                                ' throws.
                                                Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("Intended W"))
                                                If evap_DT_pretend = 0 Then

                                                ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                    DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                    modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "/E", a)

                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            ElseIf cbDescongelacao.Text = DtAux Then
                                ' Water defrost has no power test, so every row that passes the
                                ' control and filter tests is sized.
                                Factor_e_Dtmf2(a)
                                If testa_dtmf = True Then
                                    If Main.language = "PT" Then
                                        Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("W pretendido"))
                                        If evap_DT_pretend = 0 Then

                                        ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                            DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                            ' Tagged /W, matching the DtAux text chosen from the
                                            ' language at the top.
                                            modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "/W", a)

                                        End If
                                    Else
                                        Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("Intended W"))
                                        If evap_DT_pretend = 0 Then

                                        ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                            DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                            modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "/W", a)

                                        End If
                                    End If
                                End If
                            ElseIf cbDescongelacao.Text = DtAux2 Then
                                ' Hot gas defrost also skips the power test and tags kept rows
                                ' with /G.
                                Factor_e_Dtmf2(a)
                                If testa_dtmf = True Then
                                    If Main.language = "PT" Then
                                        Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("W pretendido"))
                                        If evap_DT_pretend = 0 Then

                                        ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                            DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                            modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "/G", a)

                                        End If
                                    Else
                                        Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("Intended W"))
                                        If evap_DT_pretend = 0 Then

                                        ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                            DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                            modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "/G", a)

                                        End If
                                    End If
                                End If

                            Else
                                ' Reached when cbDescongelacao.Text matches none of the three
                                ' localized names. Kept rows get no tag, and the grid renaming
                                ' below is skipped.
                                Factor_e_Dtmf2(a)
                                If testa_dtmf = True Then
                                    If Main.language = "PT" Then
                                        Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("W pretendido"))
                                        If evap_DT_pretend = 0 Then

                                        ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                            DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                            modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "", a)

                                        End If
                                    Else
                                        Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("Intended W"))
                                        If evap_DT_pretend = 0 Then

                                        ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                            DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                            modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "", a)

                                        End If
                                    End If
                                End If

                            End If
                        ElseIf cboxEspAlhetado.Checked = True And cboxGama.Checked = False Then
                            ' Column 3 is Fins_Space in both query shapes, so a row goes on only
                            ' when its fin spacing equals cbAlhetes.Text.
                            If DtSet.Tables(0).Rows(a).Item(3) = cbAlhetes.Text Then
                                If cbDescongelacao.Text = Traduzido_Serie Then
                                    If DtSet.Tables(0).Rows(a)("Desc_pot") <> 0 Then
                                        If DtSet.Tables(0).Rows(a)("Vent_pot") <> 0 Then
                                            ' Same sizing and range test as the unfiltered branch,
                                            ' applied only to rows with the chosen fin spacing.
                                            Factor_e_Dtmf2(a)
                                            If testa_dtmf = True Then
                                                If Main.language = "PT" Then
                                                    Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("W pretendido"))
                                                    If evap_DT_pretend = 0 Then

                                                    ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                        DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                        modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "/E", a)

                                                    End If
                                                Else
                                                    Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("Intended W"))
                                                    If evap_DT_pretend = 0 Then

                                                    ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                        DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                        modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "/E", a)

                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                ElseIf cbDescongelacao.Text = DtAux Then
                                    ' Water defrost with the fin filter: no power test, /W tag.
                                    Factor_e_Dtmf2(a)
                                    If testa_dtmf = True Then
                                        If Main.language = "PT" Then
                                            Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("W pretendido"))
                                            If evap_DT_pretend = 0 Then

                                            ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "/W", a)

                                            End If
                                        Else
                                            Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("Intended W"))
                                            If evap_DT_pretend = 0 Then

                                            ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "/W", a)

                                            End If
                                        End If
                                    End If
                                ElseIf cbDescongelacao.Text = DtAux2 Then
                                    Factor_e_Dtmf2(a)
                                    If testa_dtmf = True Then
                                        If Main.language = "PT" Then
                                            Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("W pretendido"))
                                            If evap_DT_pretend = 0 Then

                                            ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "/G", a)

                                            End If
                                        Else
                                            Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("Intended W"))
                                            If evap_DT_pretend = 0 Then

                                            ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "/G", a)

                                            End If
                                        End If
                                    End If

                                Else
                                    ' Unrecognised defrost text with the fin filter: sized and
                                    ' ranged as usual, kept without a tag.
                                    Factor_e_Dtmf2(a)
                                    If testa_dtmf = True Then
                                        If Main.language = "PT" Then
                                            Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("W pretendido"))
                                            If evap_DT_pretend = 0 Then

                                            ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "", a)

                                            End If
                                        Else
                                            Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("Intended W"))
                                            If evap_DT_pretend = 0 Then

                                            ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "", a)

                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        ElseIf cboxEspAlhetado.Checked = False And cboxGama.Checked = True Then
                            ' Only rows of the range chosen in cbGama pass. Range is read here by
                            ' name and as column 0 in the both-filters branch, which is the same
                            ' column.
                            If DtSet.Tables(0).Rows(a)("Range") = cbGama.Text Then
                                If cbDescongelacao.Text = Traduzido_Serie Then
                                    If DtSet.Tables(0).Rows(a)("Desc_pot") <> 0 Then
                                        If DtSet.Tables(0).Rows(a)("Vent_pot") <> 0 Then
                                            Factor_e_Dtmf2(a)
                                            If testa_dtmf = True Then
                                                If Main.language = "PT" Then
                                                    Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("W pretendido"))
                                                    If evap_DT_pretend = 0 Then

                                                    ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                        DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                        modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "/E", a)

                                                    End If
                                                Else
                                                    Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("Intended W"))
                                                    If evap_DT_pretend = 0 Then

                                                    ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                        DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                        modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "/E", a)

                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                ElseIf cbDescongelacao.Text = DtAux Then
                                    ' Water defrost with the range filter: no power test, /W tag.
                                    Factor_e_Dtmf2(a)
                                    If testa_dtmf = True Then
                                        If Main.language = "PT" Then
                                            Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("W pretendido"))
                                            If evap_DT_pretend = 0 Then

                                            ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "/W", a)

                                            End If
                                        Else
                                            Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("Intended W"))
                                            If evap_DT_pretend = 0 Then

                                            ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "/W", a)

                                            End If
                                        End If
                                    End If
                                ElseIf cbDescongelacao.Text = DtAux2 Then
                                    Factor_e_Dtmf2(a)
                                    If testa_dtmf = True Then
                                        If Main.language = "PT" Then
                                            Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("W pretendido"))
                                            If evap_DT_pretend = 0 Then

                                            ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "/G", a)

                                            End If
                                        Else
                                            Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("Intended W"))
                                            If evap_DT_pretend = 0 Then

                                            ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "/G", a)

                                            End If
                                        End If
                                    End If

                                Else
                                    ' Unrecognised defrost text with the range filter: kept rows
                                    ' get no tag.
                                    Factor_e_Dtmf2(a)
                                    If testa_dtmf = True Then
                                        If Main.language = "PT" Then
                                            Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("W pretendido"))
                                            If evap_DT_pretend = 0 Then

                                            ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "", a)

                                            End If
                                        Else
                                            Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("Intended W"))
                                            If evap_DT_pretend = 0 Then

                                            ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "", a)

                                            End If
                                        End If
                                    End If


                                End If
                            End If
                        ElseIf cboxEspAlhetado.Checked = True And cboxGama.Checked = True Then
                            ' Both fin spacing and range must match, and And evaluates both
                            ' comparisons even when the first one fails.
                            If DtSet.Tables(0).Rows(a).Item(3) = cbAlhetes.Text And DtSet.Tables(0).Rows(a).Item(0) = cbGama.Text Then
                                If cbDescongelacao.Text = Traduzido_Serie Then
                                    If DtSet.Tables(0).Rows(a)("Desc_pot") <> 0 Then
                                        If DtSet.Tables(0).Rows(a)("Vent_pot") <> 0 Then
                                            Factor_e_Dtmf2(a)
                                            If testa_dtmf = True Then
                                                If Main.language = "PT" Then
                                                    Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("W pretendido"))
                                                    If evap_DT_pretend = 0 Then

                                                    ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                        DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                        modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "/E", a)

                                                    End If
                                                Else
                                                    Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("Intended W"))
                                                    If evap_DT_pretend = 0 Then

                                                    ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                        DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                        modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "/E", a)

                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                ElseIf cbDescongelacao.Text = DtAux Then
                                    ' Water defrost with both filters: no power test, /W tag.
                                    Factor_e_Dtmf2(a)
                                    If testa_dtmf = True Then
                                        If Main.language = "PT" Then
                                            Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("W pretendido"))
                                            If evap_DT_pretend = 0 Then

                                            ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "/W", a)

                                            End If
                                        Else
                                            Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("Intended W"))
                                            If evap_DT_pretend = 0 Then

                                            ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "/W", a)

                                            End If
                                        End If
                                    End If
                                ElseIf cbDescongelacao.Text = DtAux2 Then
                                    Factor_e_Dtmf2(a)
                                    If testa_dtmf = True Then
                                        If Main.language = "PT" Then
                                            Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("W pretendido"))
                                            If evap_DT_pretend = 0 Then

                                            ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "/G", a)

                                            End If
                                        Else
                                            Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("Intended W"))
                                            If evap_DT_pretend = 0 Then

                                            ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "/G", a)

                                            End If
                                        End If
                                    End If

                                Else
                                    ' Unrecognised defrost text with both filters: kept rows get
                                    ' no tag.
                                    Factor_e_Dtmf2(a)
                                    If testa_dtmf = True Then
                                        If Main.language = "PT" Then
                                            Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("W pretendido"))
                                            If evap_DT_pretend = 0 Then
                                            ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "", a)
                                            End If
                                        Else
                                            Dim PR1 As Double = CDbl(DtSet.Tables(0).Rows(a)("Intended W"))
                                            If evap_DT_pretend = 0 Then
                                            ElseIf PR1 > lim_inf And PR1 < lim_sup Then
                                                DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                                                modelo_com_asterisco = preenche_lbgamas2(modelo_com_asterisco, "", a)
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Next

            ' Binding happens only after the whole scan succeeds, and the grid then shows DtSet2's
            ' table directly.
            dgGrid1.DataSource = DtSet2.Tables(0)
            ' Column 0 is Range; it is hidden, yet the renaming pass below still writes into it.
            dgGrid1.Columns(0).Visible = False
            ' Hidden columns are found by name, so the W column name here must follow the same
            ' language choice made when the column was added.
            If Main.language = "PT" Then
                dgGrid1.Columns("W pretendido").Visible = False
                dgGrid1.Columns("Surface").Visible = False
                dgGrid1.Columns("AirVolume").Visible = False
                dgGrid1.Columns("Correction").Visible = False
                dgGrid1.Columns("ID").Visible = False
            Else
                dgGrid1.Columns("Intended W").Visible = False
                dgGrid1.Columns("Surface").Visible = False
                dgGrid1.Columns("AirVolume").Visible = False
                dgGrid1.Columns("Correction").Visible = False
                dgGrid1.Columns("ID").Visible = False

            End If
            ' Renaming runs only for the three known defrost types. The model's first word gets
            ' the defrost tag and that tagged word is written to Range, then the remaining words
            ' are joined back with single spaces. Example: electrical with Model "XYZ 12 A" sets
            ' Range to "XYZ/E" and Model to "XYZ/E 12 A".
            If cbDescongelacao.Text = Traduzido_Serie Or cbDescongelacao.Text = DtAux Or cbDescongelacao.Text = DtAux2 Then
                ' With no kept rows this loop does nothing.
                For a = 0 To dgGrid1.Rows.Count - 1
                    Model = dgGrid1.Rows(a).Cells("Model").Value.ToString
                    Dim Listanomodelo2() As String
                    Dim Traduzido_Serie2 As String = ""
                    Dim Contador_modelo As Integer = 0
                    ' Consecutive spaces give empty pieces that are rejoined with spaces, so
                    ' spacing inside the name is kept: "A  B" becomes "A/E  B".
                    Listanomodelo2 = Model.Split(" ")
                    For Each Substring As String In Listanomodelo2
                        Contador_modelo = Contador_modelo + 1
                        ' Only the first piece gets the tag, and the Range cell is written once
                        ' per row, right after that first piece.
                        If Contador_modelo = 1 Then
                            Traduzido_Serie2 = Traduzido_Serie2 & Substring
                            If cbDescongelacao.Text = Traduzido_Serie Then
                                Traduzido_Serie2 = Traduzido_Serie2 & "/E"
                            ElseIf cbDescongelacao.Text = DtAux2 Then
                                Traduzido_Serie2 = Traduzido_Serie2 & "/G"
                            ElseIf cbDescongelacao.Text = DtAux Then
                                Traduzido_Serie2 = Traduzido_Serie2 & "/W"
                            End If
                            ' Range (column 0) takes the tagged range, e.g. "ABC/G", as lbGamas2 lists it.
                            dgGrid1.Rows(a).Cells(0).Value = Traduzido_Serie2
                        Else
                            If Contador_modelo >= 2 Then
                                Traduzido_Serie2 = Traduzido_Serie2 & " " & Substring
                            End If
                        End If

                    Next
                    ' Model is overwritten only after all pieces are joined. Because DtSet2 is
                    ' rebuilt from the database on every call, each call tags names that were
                    ' untagged.
                    dgGrid1.Rows(a).Cells("Model").Value = Traduzido_Serie2

                Next
            End If
            ' change_column_names runs after the tags are written and inside the Try, so an
            ' exception in it also ends in the message box.
            Call change_column_names()
        Catch ex As Exception
            ' Only the exception text is shown. The method then goes on to close the connection,
            ' leaving DtSet2 and the grid as they were at that moment.
            MsgBox(ex.Message)
        End Try

        ' Reached after the Try completes or its Catch shows the message. Fill has normally closed
        ' this connection already, and closing a closed OleDbConnection does nothing.
        MyConnection.Close()

    End Sub

End Class
