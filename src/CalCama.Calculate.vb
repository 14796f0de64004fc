' Computes a cold room's refrigeration load when Calcular is clicked. The handler checks the
' room's rough dimensions, works out its volume and area, and sets per-face temperatures on
' oCalCam. It reads the evaporating-gas factor from the Access database. It then checks the inputs
' required for the current project type and computes eight load components into the form fields
' tb1 to tb8. Their sum, CTInterm, feeds calc_balanco_prov, calc_percentagens and ImportExcel,
' whose device rows in dgGrid1 decide which controls are enabled afterwards.
Imports System.Data
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class CalCama
    Inherits System.Windows.Forms.Form

#Region "Events"

    ' ****************************************************************************
    '
    ' Calcular botão
    '
    ' ****************************************************************************
    Private Sub bCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCalcular.Click

        Dim vTime As System.DateTime = Date.Now()
        Dim vCalcTime As System.TimeSpan
        Dim vEndTime As System.DateTime

        Dim capacidade_aux As Double

        Dim da As New OleDb.OleDbDataAdapter
        Dim da3 As New OleDb.OleDbDataAdapter

        ' Storage capacity is worked out only once, and the denscarga_calculado flag stops later
        ' clicks from recomputing it. When Entere is False, calcula_denscarga runs first.
        If denscarga_calculado = False Then
            If Entere = False Then
                calcula_denscarga()
            End If

            MyConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & path_n & ";Jet OLEDB:Database Password=<DATABASE_PASSWORD>;")

            DensCarga = cbDensCarga.Text

            capacidade_aux = oCalCam.CalculaCapacidadeArmazenagem(tbVolume.Text, DensCarga)
            ' The standard daily entry is 10% of the storage capacity, so a capacity of 2000 gives
            ' 200. The full capacity is shown alongside it.
            tbEntDiariaStandard10.Text = capacidade_aux * 0.1
            tbEntDiariaStandard.Text = capacidade_aux
            denscarga_calculado = True
        End If

        ' abrir base de dados do Access
        MyConnection3 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & path_n & ";Jet OLEDB:Database Password=<DATABASE_PASSWORD>;")

        ' OleDb binds parameters by position, so the single "?" takes the selected gas name added
        ' on the next line.
        da3 = New OleDb.OleDbDataAdapter("select factor from factors where conditions = ? and Type = 'GazEvap'", MyConnection3)
        da3.SelectCommand.Parameters.AddWithValue("?", cbGas.Text)

        da3.TableMappings.Add("Table", "Excel")
        DS_gas = New DataSet
        da3.Fill(DS_gas)
        MyConnection3.Close()

        ' Only the first matching row is used. If no factors row matches the gas, Rows(0) throws
        ' before any load is computed.
        Factor_Gas = DS_gas.Tables(0).Rows(0).Item("Factor")

        DS_gas.Tables.RemoveAt(0)

        ' The calculation margin is a percentage entered as text and converted implicitly, so a
        ' margin of 10 gives inf = 0.9 and sup = 1.1.
        inf = 1 - (tbMargemCalculo.Text / 100)
        sup = 1 + (tbMargemCalculo.Text / 100)

        ' Projects AR, CR and V set tunel to 2, and every other project sets it to 1.
        If MenuInicial.projecto = "AR" Or MenuInicial.projecto = "CR" Or MenuInicial.projecto = "V" Then
            tunel = 2
        Else
            tunel = 1
        End If


        ' All three rough dimensions must be non-empty and numeric before anything else is
        ' computed. The Else branches below report which check failed.
        If tbToscoComp.Text <> "" And tbToscoAlt.Text <> "" And tbToscoLarg.Text <> "" Then
            If validar.valida_numeric(tbToscoAlt.Text) = True And validar.valida_numeric(tbToscoComp.Text) = True And validar.valida_numeric(tbToscoLarg.Text) = True Then
                ' With interior measurements, the insulation thickness (entered in mm) is added to
                ' get the rough dimensions in metres, once per insulated face, e.g. 5 m with 100 mm
                ' on both walls gives 5.2 m. With bEsp disabled the floor has no insulation, so the
                ' height gains the ceiling's thickness alone.
                If bMedicoesInt.Checked = True Then
                    ' When measurements are interior, insulation thickness in mm is converted to
                    ' metres and added per insulated face. With bEsp disabled, one thickness is
                    ' used for all faces. For example, 5 m wide with 100 mm gives 5 + 0.2 = 5.2 m.
                    If bEsp.Enabled = False Then
                        oCalCam.LargTosco = CDbl(tbToscoLarg.Text) + tbEspessura.Text * 2 / 1000
                        oCalCam.CompTosco = CDbl(tbToscoComp.Text) + tbEspessura.Text * 2 / 1000
                        oCalCam.AltTosco = CDbl(tbToscoAlt.Text) + tbEspessura.Text / 1000
                    Else
                        ' With bEsp enabled, each face has its own thickness, so width gains the
                        ' west and east values, length the north and south, and height the ceiling
                        ' and floor.
                        oCalCam.LargTosco = CDbl(tbToscoLarg.Text) + EspOeste / 1000 + EspEste / 1000
                        oCalCam.CompTosco = CDbl(tbToscoComp.Text) + EspNorte / 1000 + EspSul / 1000
                        oCalCam.AltTosco = CDbl(tbToscoAlt.Text) + EspTecto / 1000 + EspChao / 1000
                    End If
                Else
                    oCalCam.LargTosco = CDbl(tbToscoLarg.Text)
                    oCalCam.CompTosco = CDbl(tbToscoComp.Text)
                    oCalCam.AltTosco = CDbl(tbToscoAlt.Text)
                End If

                ' With bTempExterior disabled, one exterior temperature is applied to every wall
                ' and the ceiling. The floor is then exterior minus 5 for an insulated-floor panel
                ' (30 gives 25), and a fixed 17 otherwise.
                If bTempExterior.Enabled = False Then
                    If cbTipoConstrucao.Text = "Painel com Chão Isolado" Or cbTipoConstrucao.Text = "Floor Panel insulated" Then
                        oCalCam.TempChao = CDbl(tbExterior.Text) - 5
                    Else
                        oCalCam.TempChao = 17
                    End If

                    oCalCam.TempEste = tbExterior.Text
                    oCalCam.TempNorte = tbExterior.Text
                    oCalCam.TempOeste = tbExterior.Text
                    oCalCam.TempSul = tbExterior.Text
                    oCalCam.TempTecto = tbExterior.Text
                Else

                    ' With bTempExterior enabled, each face takes its own temperature from the
                    ' form-level fields.
                    oCalCam.TempChao = TempChao
                    oCalCam.TempEste = TempEste
                    oCalCam.TempOeste = TempOeste
                    oCalCam.TempTecto = TempTecto
                    oCalCam.TempNorte = TempNorte
                    oCalCam.TempSul = TempSul
                End If


                ' Volume and area are calculated from the dimensions as typed, not the
                ' insulation-adjusted ones set on oCalCam above, and are rounded to 2 decimals.
                tbVolume.Text = Decimal.Round(CDec(oCalCam.CalculaVolume(CDbl(tbToscoComp.Text), CDbl(tbToscoLarg.Text), CDbl(tbToscoAlt.Text))), 2)
                tbArea.Text = Decimal.Round(CDec(oCalCam.CalculaArea(CDbl(tbToscoComp.Text), CDbl(tbToscoLarg.Text))), 2)

                ' Required inputs differ by project. AR and CR need only a non-zero quantity per
                ' cycle. V also needs the daily entries computed and a cycle duration. Other
                ' projects need only the daily entries.
                If MenuInicial.projecto = "AR" Or MenuInicial.projecto = "CR" Then
                    ' AndAlso makes sure the non-zero comparison runs only when the text is
                    ' numeric.
                    If validar.valida_numeric(tbQCAC.Text) = True AndAlso tbQCAC.Text <> 0 Then

                        ' Each load component is divided by 0.86 and rounded to 2 places, so 860
                        ' becomes 1000.
                        tb1 = Math.Round(calc_PerdasIsolamento() / 0.86, 2)

                        ' Perdas por Aberturas e Renovações
                        tb2 = Math.Round(calc_PerdasAbertRenovacoes() / 0.86, 2)

                        ' Arrefecimento do Produto
                        tb3 = Math.Round(calc_ArrefecimentoProduto() / 0.86, 2)

                        ' Respiration load applies only to fruit and vegetables. The product names
                        ' are matched in the interface language, and every other product
                        ' contributes 0.
                        If language = "PT" Then
                            If cbTipoProduto.Text = "Fruta" Or cbTipoProduto.Text = "Legumes" Then
                                tb4 = Decimal.Round(calc_PerdasRespiracao() / 0.86, 2)
                            Else
                                tb4 = 0
                            End If
                        Else
                            If cbTipoProduto.Text = "Fruit" Or cbTipoProduto.Text = "Vegetables" Then
                                tb4 = Decimal.Round(calc_PerdasRespiracao() / 0.86, 2)
                            Else
                                tb4 = 0
                            End If
                        End If

                        ' Arrefecimento da Embalagem / Contentor
                        tb5 = Math.Round(calc_ArrefecimentoEmbalagem() / 0.86, 2)

                        ' Estiva Pessoal Embalagens Caixa
                        tb6 = Math.Round(calc_EstivaPessoal() / 0.86, 2)

                        ' Maquinas e Motores
                        tb7 = Math.Round(calc_Maquinas() / 0.86, 2)

                        ' *** Iluminação

                        tb8 = Math.Round(calc_iluminacao() / 0.86, 2)

                        ' CTInterm must hold the total of all eight components before
                        ' calc_balanco_prov reads it.
                        CTInterm = tb1 + tb2 + tb3 + tb4 + tb5 + tb6 + tb7 + tb8

                        calc_balanco_prov()
                        calc_percentagens()

                        ' correction_old is cleared before ImportExcel runs with the database
                        ' path. entrada then records that a full calculation has finished.
                        correction_old = ""
                        ImportExcel(path_n)
                        entrada = True

                    Else
                        If language = "PT" Then
                            MsgBox("Necessário escolher a quantidade a arrefecer/congelar por ciclo!")
                        Else
                            MsgBox("Need to choose the amount to cool / freeze per cycle!")
                        End If
                        ' The user is taken to the specific-data tab with the quantity field
                        ' highlighted. Exit Sub leaves calculado and the device check below
                        ' untouched.
                        TabControl1.SelectTab("DadosEspecificos")
                        tbQCAC.Focus()
                        tbQCAC.BackColor = System.Drawing.Color.Silver
                        Exit Sub
                    End If
                ElseIf MenuInicial.projecto = "V" Then
                    Dim verificacao1, verificacao2 As Boolean
                    verificacao1 = False
                    verificacao2 = False

                    If tbEntDiariaStandard10.Text <> "" Then
                        If validar.valida_numeric(tbQCAC.Text) = True AndAlso tbQCAC.Text <> 0 Then
                            verificacao2 = True
                        Else
                            If language = "PT" Then
                                MsgBox("Necessário escolher a quantidade a arrefecer/congelar por ciclo!")
                            Else
                                MsgBox("Need to choose the amount to cool / freeze per cycle!")
                            End If
                            tbQCAC.Focus()
                            tbQCAC.BackColor = System.Drawing.Color.Silver
                            Exit Sub
                        End If

                        ' The cycle duration is compared numerically through implicit conversion,
                        ' so 24 is accepted and 0 is rejected.
                        If tbDCICLO.Text > 0 And tbDCICLO.Text <= 24 Then
                            verificacao1 = True
                        Else
                            If language = "PT" Then
                                MsgBox("Duração do ciclo deve ser > 0 e <= 24!")
                            Else
                                MsgBox("Cycle Duration must be> 0 and <= 24!")
                            End If
                            tbDCICLO.Focus()
                            tbDCICLO.BackColor = System.Drawing.Color.Silver
                            Exit Sub
                        End If
                        If verificacao1 = True And verificacao2 = True Then


                            tb1 = Math.Round(calc_PerdasIsolamento() / 0.86, 2)

                            ' Perdas por Aberturas e Renovações
                            tb2 = Decimal.Round(calc_PerdasAbertRenovacoes() / 0.86, 2)


                            ' Arrefecimento do Produto
                            tb3 = Decimal.Round(calc_ArrefecimentoProduto() / 0.86, 2)


                            If language = "PT" Then
                                If cbTipoProduto.Text = "Fruta" Or cbTipoProduto.Text = "Legumes" Then
                                    tb4 = Decimal.Round(calc_PerdasRespiracao() / 0.86, 2)
                                Else
                                    tb4 = 0
                                End If
                            Else
                                If cbTipoProduto.Text = "Fruit" Or cbTipoProduto.Text = "Vegetables" Then
                                    tb4 = Decimal.Round(calc_PerdasRespiracao() / 0.86, 2)
                                Else
                                    tb4 = 0
                                End If
                            End If


                            ' Arrefecimento da Embalagem / Contentor
                            tb5 = Decimal.Round(calc_ArrefecimentoEmbalagem() / 0.86, 2)


                            ' Estiva Pessoal Embalagens Caixa
                            tb6 = Decimal.Round(calc_EstivaPessoal() / 0.86, 2)


                            ' Maquinas e Motores
                            tb7 = Decimal.Round(calc_Maquinas() / 0.86, 2)


                            ' *** Iluminação
                            tb8 = Decimal.Round(calc_iluminacao() / 0.86, 2)

                            CTInterm = tb1 + tb2 + tb3 + tb4 + tb5 + tb6 + tb7 + tb8

                            calc_balanco_prov()
                            calc_percentagens()

                            correction_old = ""
                            ImportExcel(path_n)
                            entrada = True
                        End If
                    Else
                        If language = "PT" Then
                            MsgBox("Necessário calcular as entradas diárias!")
                        Else
                            MsgBox("Daily entries need to be calculated!")
                        End If
                        ' Unlike the other failure paths, this one has no Exit Sub, so flow
                        ' carries on to the final section and still sets calculado.
                        cbDensCarga.Focus()
                    End If
                Else

                    ' For any project other than AR, CR or V, the only requirement is that daily
                    ' entries were computed.
                    If tbEntDiariaStandard10.Text <> "" Then

                        tb1 = Math.Round(calc_PerdasIsolamento() / 0.86, 2)


                        ' Perdas por Aberturas e Renovações
                        tb2 = Decimal.Round(calc_PerdasAbertRenovacoes() / 0.86, 2)

                        ' Arrefecimento do Produto
                        tb3 = Decimal.Round(calc_ArrefecimentoProduto() / 0.86, 2)


                        If language = "PT" Then
                            If cbTipoProduto.Text = "Fruta" Or cbTipoProduto.Text = "Legumes" Then
                                tb4 = Decimal.Round(calc_PerdasRespiracao() / 0.86, 2)
                            Else
                                tb4 = 0
                            End If
                        Else
                            If cbTipoProduto.Text = "Fruit" Or cbTipoProduto.Text = "Vegetables" Then
                                tb4 = Decimal.Round(calc_PerdasRespiracao() / 0.86, 2)
                            Else
                                tb4 = 0
                            End If
                        End If

                        ' Arrefecimento da Embalagem / Contentor
                        tb5 = Decimal.Round(calc_ArrefecimentoEmbalagem() / 0.86, 2)

                        ' Estiva Pessoal Embalagens Caixa
                        tb6 = Decimal.Round(calc_EstivaPessoal() / 0.86, 2)


                        ' Maquinas e Motores
                        tb7 = Decimal.Round(calc_Maquinas() / 0.86, 2)

                        ' *** Iluminação
                        tb8 = Decimal.Round(calc_iluminacao() / 0.86, 2)

                        CTInterm = tb1 + tb2 + tb3 + tb4 + tb5 + tb6 + tb7 + tb8

                        calc_balanco_prov()
                        calc_percentagens()

                        correction_old = ""
                        ImportExcel(path_n)
                        entrada = True

                    Else
                        If language = "PT" Then
                            MsgBox("Necessário calcular as entradas diárias!")
                        Else
                            MsgBox("Daily entries need to be calculated!")
                        End If
                        Exit Sub
                    End If
                End If
            Else
                If language = "PT" Then
                    MsgBox("Medidas do Tosco devem ser valores numéricos!")
                Else
                    MsgBox("Room External Dimensions should be numerical values!")
                End If
                ' Only the dimension fields that fail validation are cleared and highlighted, so
                ' valid entries are kept.
                If validar.valida_numeric(tbToscoAlt.Text) = False Then
                    tbToscoAlt.Text = ""
                    tbToscoAlt.BackColor = System.Drawing.Color.Silver
                End If
                If validar.valida_numeric(tbToscoLarg.Text) = False Then
                    tbToscoLarg.Text = ""
                    tbToscoLarg.BackColor = System.Drawing.Color.Silver
                End If
                If validar.valida_numeric(tbToscoComp.Text) = False Then
                    tbToscoComp.Text = ""
                    tbToscoComp.BackColor = System.Drawing.Color.Silver
                End If
            End If
        Else
            If language = "PT" Then
                MsgBox("Faltam as medidas do tosco!")
            Else
                MsgBox("The measurements of the room are missing!")
            End If
            ' After reporting missing dimensions, control still falls through to the final section
            ' below.
            TabControl1.SelectTab("DadosGerais")
        End If

        vEndTime = DateTime.Now()
        vCalcTime = vEndTime.Subtract(vTime)

        ' calculado becomes True on every path that reaches this point, including those that only
        ' showed a message.
        calculado = True

        ' Rows in dgGrid1 mean at least one device was selected. That enables Button1 and the
        ' range and fin-spacing choices, and shows the image for every gas except pumped NH3.
        If dgGrid1.Rows.Count > 0 Then

            Button1.Enabled = True


            nenhum = False

            If language = "PT" Then
                If cbGas.Text <> "NH3 (Bombado)" Then
                    mostra_imagem()
                End If
            Else
                If cbGas.Text <> "NH3 (Pump)" Then
                    mostra_imagem()
                End If
            End If

            cboxGama.Enabled = True
            cboxEspAlhetado.Enabled = True

        Else
            ' nenhum makes the "no device" message appear once. It is cleared again by the next
            ' run that yields rows.
            If nenhum = False Then
                If language = "PT" Then
                    MsgBox("Nenhum aparelho seleccionado! Reveja valores escolhidos.")
                Else
                    MsgBox("No device selected! Review chosen values.")
                End If
                nenhum = True
                cboxGama.Enabled = False
                cboxEspAlhetado.Enabled = False
            End If

        End If

    End Sub

#End Region

    ''' <summary>
    ''' Converts the intermediate load into the provisional balance by dividing by the compressor
    ''' running time minus 3 and rounding to 2 places. For example, 24000 with a time of 19 gives
    ''' 24000 / 16 = 1500, then 1500 × 0.0011638944444 ≈ 1.75 kW. A time of exactly 3 makes the
    ''' divisor zero, and CDec of the infinite result throws.
    ''' </summary>
    Private Sub calc_balanco_prov()

        CTIntermedio = Math.Round(CTInterm, 2)
        tbBalancoProv_kcal.Text = Decimal.Round(CDec(CTInterm / (Convert.ToDouble(tbTempFuncComp.Text) - 3)), 2)
        ' The kW value is derived from the already-rounded kcal text, so that rounding carries
        ' into the kW figure. The unrounded product is kept in tbBalancoProv_kW_conta.
        tbBalancoProv_kW_conta = Convert.ToDouble(tbBalancoProv_kcal.Text) * 0.0011638944444
        tbBalancoProv_kW.Text = Decimal.Round(CDec(tbBalancoProv_kW_conta), 2)

    End Sub

End Class
