' Fills the insulation fields and works out the cold-room thermal balance, load percentages,
' evaporator data and ratios from values held on CalCama, its grid dgGrid1 and this form's own
' text boxes. Almost every value travels as control text, and later steps read what earlier steps
' wrote, so order matters. cbEvaporador_SelectedIndexChanged sets the order: fan load, total load,
' balance, percentages, evaporator data, corrected DT, then ratios. Each grid lookup compares
' column 1 of dgGrid1 with the chosen evaporator text. MenuInicial.projecto picks the balance
' formula, which ratios are shown and whether the chart is drawn.
Partial Public Class CalCam4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When CalCama.Esp is false, the single thickness in CalCama.tbEspessura goes to every wall
    ''' and the ceiling. The floor gets it only if the construction type equals the insulated-floor
    ''' label for the current language; otherwise the floor gets 0. When Esp is true, each surface
    ''' takes its own value from CalCama.
    ''' </summary>
    Private Sub carrega_esp_projecto()
        Dim TipoCons As String
        If Main.language = "PT" Then
            TipoCons = "Painel com Chão Isolado"
        Else
            TipoCons = "Floor Panel insulated"
        End If

        If Not CalCama.Esp Then
            tbIsolamentommNorte.Text = CalCama.tbEspessura.Text
            tbIsolamentommSul.Text = CalCama.tbEspessura.Text
            tbIsolamentommOeste.Text = CalCama.tbEspessura.Text
            tbIsolamentommEste.Text = CalCama.tbEspessura.Text
            tbIsolamentommTecto.Text = CalCama.tbEspessura.Text

            If CalCama.cbTipoConstrucao.Text = TipoCons Then
                tbIsolamentommChao.Text = CalCama.tbEspessura.Text
            Else
                tbIsolamentommChao.Text = 0
            End If
        Else
            tbIsolamentommNorte.Text = CalCama.EspNorte
            tbIsolamentommSul.Text = CalCama.EspSul
            tbIsolamentommOeste.Text = CalCama.EspOeste
            tbIsolamentommEste.Text = CalCama.EspEste
            tbIsolamentommTecto.Text = CalCama.EspTecto
            tbIsolamentommChao.Text = CalCama.EspChao
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as carrega_esp_projecto, but for materials. With one shared material, a floor
    ''' that is not of the insulated-floor type gets the language's "no insulation" label instead of
    ''' 0.
    ''' </summary>
    Private Sub carrega_isol_projecto()
        Dim TipoCons As String
        Dim semIsol As String
        If Main.language = "PT" Then
            TipoCons = "Painel com Chão Isolado"
            semIsol = "Sem Isolamento"
        Else
            TipoCons = "Floor Panel insulated"
            semIsol = "No Insulation"
        End If

        If Not CalCama.Isol Then
            tbIsolamentoNorte.Text = CalCama.cbIsolamento.Text
            tbIsolamentoSul.Text = CalCama.cbIsolamento.Text
            tbIsolamentoOeste.Text = CalCama.cbIsolamento.Text
            tbIsolamentoEste.Text = CalCama.cbIsolamento.Text
            tbIsolamentoTecto.Text = CalCama.cbIsolamento.Text

            If CalCama.cbTipoConstrucao.Text = TipoCons Then
                tbIsolamentoChao.Text = CalCama.cbIsolamento.Text
            Else
                tbIsolamentoChao.Text = semIsol
            End If
        Else
            tbIsolamentoNorte.Text = CalCama.MatNorte
            tbIsolamentoSul.Text = CalCama.MatSul
            tbIsolamentoOeste.Text = CalCama.MatOeste
            tbIsolamentoEste.Text = CalCama.MatEste
            tbIsolamentoTecto.Text = CalCama.MatTecto
            tbIsolamentoChao.Text = CalCama.MatChao
        End If
    End Sub
    ''' <summary>
    ''' Each load is divided by tbCTTotal, times 100, rounded to 2 places; for example 300 of a 1500
    ''' total gives 20. tbCTTotal must already hold the sum from perdas_cargas_termicas, and tb9CTM
    ''' must hold the fan load, so this runs after both.
    ''' </summary>
    Private Sub calc_percentagens()
        Dim Elect As String
        If Main.language = "PT" Then
            Elect = "Eléctrica"
        Else
            Elect = "Electrical"
        End If

        tb1PIp.Text = Math.Round(CDec(tb1PI.Text / tbCTTotal.Text * 100), 2)
        tb2PARp.Text = Math.Round(CDec(tb2PAR.Text / tbCTTotal.Text * 100), 2)
        tb3CTPp.Text = Math.Round(CDec(tb3CTP.Text / tbCTTotal.Text * 100), 2)
        tb4CTRp.Text = Math.Round(CDec(tb4CTR.Text / tbCTTotal.Text * 100), 2)
        tb5CTEp.Text = Math.Round(CDec(tb5CTE.Text / tbCTTotal.Text * 100), 2)
        tb6CTPEp.Text = Math.Round(CDec(tb6CTPE.Text / tbCTTotal.Text * 100), 2)
        tb7CTMEp.Text = Math.Round(CDec(tb7CTME.Text / tbCTTotal.Text * 100), 2)
        tb8CTIp.Text = Math.Round(CDec(tb8CTI.Text / tbCTTotal.Text * 100), 2)
        tb9CTMp.Text = Math.Round(CDec(tb9CTM.Text / tbCTTotal.Text * 100), 2)

        ' The tenth load is part of the total only for electrical defrost, so otherwise its share
        ' is forced to 0. This keeps the shares in step with the total.
        If CalCama.cbDescongelacao.Text = Elect Then
            tb10CTRp.Text = Math.Round(CDec(tb10CTR.Text / tbCTTotal.Text * 100), 2)
        Else
            tb10CTRp.Text = 0
        End If
        ' Dividing the total by itself always shows 100 for a non-zero total.
        tbCTTotalp.Text = Math.Round(CDec(tbCTTotal.Text / tbCTTotal.Text * 100), 2)
    End Sub

    ''' <summary>
    ''' The form closes first, then CalCama is shown again as an MDI child of Main.
    ''' </summary>
    Private Sub bVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c4bVoltar.Click
        Close()
        With CalCama
            .MdiParent = Main
            .Show()
            .Visible = True
        End With
    End Sub

    ''' <summary>
    ''' If CalCama.tbGrid1 reads false, the combo is bound straight to the chosen-devices list.
    ''' Otherwise the current grid row's model is added first and selected, then every other chosen
    ''' device is appended, skipping repeats of that first entry.
    ''' </summary>
    Private Sub modelos_evaporador()
        If Not CBool(CalCama.tbGrid1.Text) Then
            cbEvaporador.DataSource = CalCama.lbAparelhosEscolhidos.Items
        Else
            cbEvaporador.Items.Add(CalCama.dgGrid1.CurrentRow.Cells(1).Value.ToString)
            cbEvaporador.Text = cbEvaporador.Items(0).ToString

            If CalCama.lbAparelhosEscolhidos.Items.Count <> 0 Then
                For n = 0 To CalCama.lbAparelhosEscolhidos.Items.Count - 1
                    If CalCama.lbAparelhosEscolhidos.Items(n).ToString <> cbEvaporador.Text Then
                        cbEvaporador.Items.Add(CalCama.lbAparelhosEscolhidos.Items(n).ToString)
                    End If
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' Adds the nine load fields, plus the tenth only when defrost is electrical, then rounds the
    ''' stored total to 2 places. tb9CTM must be refreshed first by carga_termica_motoventilador.
    ''' </summary>
    Private Sub perdas_cargas_termicas()
        Dim Elect As String
        If Main.language = "PT" Then
            Elect = "Eléctrica"
        Else
            Elect = "Electrical"
        End If

        If CalCama.cbDescongelacao.Text = Elect Then
            tbCTTotal.Text = Convert.ToDouble(tb1PI.Text) + Convert.ToDouble(tb2PAR.Text) + Convert.ToDouble(tb3CTP.Text) + Convert.ToDouble(tb4CTR.Text) + Convert.ToDouble(tb5CTE.Text) + Convert.ToDouble(tb6CTPE.Text) + Convert.ToDouble(tb7CTME.Text) + Convert.ToDouble(tb8CTI.Text) + Convert.ToDouble(tb9CTM.Text) + Convert.ToDouble(tb10CTR.Text)
        Else
            tbCTTotal.Text = Convert.ToDouble(tb1PI.Text) + Convert.ToDouble(tb2PAR.Text) + Convert.ToDouble(tb3CTP.Text) + Convert.ToDouble(tb4CTR.Text) + Convert.ToDouble(tb5CTE.Text) + Convert.ToDouble(tb6CTPE.Text) + Convert.ToDouble(tb7CTME.Text) + Convert.ToDouble(tb8CTI.Text) + Convert.ToDouble(tb9CTM.Text)
        End If

        tbCTTotal.Text = Math.Round(Convert.ToDecimal(tbCTTotal.Text), 2)
    End Sub

    ''' <summary>
    ''' Balance = total load / compressor running time × (1 + safety margin / 100). For example,
    ''' 24000 / 16 × 1.10 = 1650. tbMargem is set to 0 in both branches, so in the second branch its
    ''' factor is always 1 and the result matches the first.
    ''' </summary>
    Private Sub balanco_termico()

        If MenuInicial.projecto = "CR" Or MenuInicial.projecto = "AR" Or MenuInicial.projecto = "V" Then
            tbMargem.Text = 0
            tbBalancoTermico.Text = Math.Round(CDec(Convert.ToDouble(tbCTTotal.Text) / Convert.ToDouble(tbFuncCompressor.Text) * ((Convert.ToInt32(CalCama.tbMargemSeguranca.Text)) / 100 + 1)), 2)
        Else
            tbMargem.Text = 0
            tbBalancoTermico.Text = Math.Round(CDec(Convert.ToDouble(tbCTTotal.Text) / Convert.ToDouble(tbFuncCompressor.Text) * (Convert.ToDouble(tbMargem.Text) / 100 + 1) * ((Convert.ToInt32(CalCama.tbMargemSeguranca.Text) / 100) + 1)), 2)
        End If
    End Sub

    ''' <summary>
    ''' Looks up the value row in tDensidadeCarga for the load density chosen on CalCama and binds
    ''' the result to cbDensCarga2. It then returns that combo's displayed text converted to
    ''' Integer. If no row matches, the text is empty and the conversion raises.
    ''' </summary>
    Function DENSCAR()
        Dim objCodigo As OleDb.OleDbDataAdapter
        objCodigo = New OleDb.OleDbDataAdapter("select valor from tDensidadeCarga dc where dc.deleted = False and dc.densidade_carga = ?", MyConnection)
        objCodigo.SelectCommand.Parameters.AddWithValue("@densidade_carga", CalCama.cbDensCarga.Text.ToString)
        objCodigo.TableMappings.Add("Table", "Excel")
        Dim dsComboBoxData As New DataSet()

        objCodigo.Fill(dsComboBoxData)
        MyConnection.Close()
        Me.cbDensCarga2.DataSource = dsComboBoxData.Tables(0)
        cbDensCarga2.DisplayMember = dsComboBoxData.Tables(0).Columns(0).ColumnName
        cbDensCarga2.ValueMember = dsComboBoxData.Tables(0).Columns(0).ColumnName
        Dim P As Integer
        P = cbDensCarga2.Text
        Return P
    End Function

    ''' <summary>
    ''' Each step reads fields written by the steps before it, so the call order must stay as it is.
    ''' The chart is only drawn for CF and CC projects.
    ''' </summary>
    Private Sub cbEvaporador_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEvaporador.SelectedIndexChanged
        carga_termica_motoventilador()
        carga_termica_resist()
        perdas_cargas_termicas()
        balanco_termico()
        Call calc_percentagens()
        dados_evaporador()
        dt_corrigido()
        mostra_imagem()
        c4bDadosEvaporador.Text = cbEvaporador.Text

        ratios()

        If MenuInicial.projecto = "CF" Or MenuInicial.projecto = "CC" Then
            Chart()
        End If

    End Sub

    ''' <summary>
    ''' r1 to r5 are filled for every project type. r6 to r10 are worked out only for AR, CR and V;
    ''' all other types show "-".
    ''' </summary>
    Private Sub ratios()
        tbR1.Text = r1()
        tbR2.Text = r2()
        tbR3.Text = r3()
        tbR4.Text = r4()
        tbR5.Text = r5()

        If MenuInicial.projecto = "AR" Or MenuInicial.projecto = "CR" Or MenuInicial.projecto = "V" Then
            tbR6.Text = r6()
            tbR7.Text = r7()
            tbR8.Text = r8()
            tbR9.Text = r9()
            tbR10.Text = r10()
        Else
            tbR6.Text = "-"
            tbR7.Text = "-"
            tbR8.Text = "-"
            tbR9.Text = "-"
            tbR10.Text = "-"
        End If
    End Sub

    ''' <summary>
    ''' Balance divided by interior volume, for example 1650 / 110 = 15.
    ''' </summary>
    Function r1() As Decimal
        Dim R As Decimal
        R = Math.Round(CDec(CDbl(tbBalancoTermico.Text) / CDbl(tbVolumeInterior.Text)), 2)
        Return R
    End Function
    Function r2() As Decimal
        Dim R As Decimal
        R = Math.Round(CDec(CDbl(tbBalancoTermico.Text) / CDbl(tbAreaInterior.Text)), 2)
        Return R
    End Function
    ''' <summary>
    ''' Air volume of the matching grid row × evaporator count / interior volume. The loop does not
    ''' stop at a match, so the last matching row wins. With no match it returns 0.
    ''' </summary>
    Function r3() As Decimal
        Dim R As Decimal
        For n = 0 To CalCama.dgGrid1.Rows.Count - 1
            If CalCama.dgGrid1.Rows(n).Cells(1).Value.ToString = cbEvaporador.Text Then
                R = Math.Round(Convert.ToDecimal((CalCama.dgGrid1.Rows(n).Cells("AirVolume").Value * tbEvaporadorQuant.Text) / tbVolumeInterior.Text), 2)
            End If
        Next
        Return R
    End Function
    ''' <summary>
    ''' Grid surface / (storage capacity / 1000). For example, 60 / (20000 / 1000) = 3. A zero
    ''' capacity returns 0 and skips the division.
    ''' </summary>
    Function r4() As Decimal
        Dim R As Decimal
        If CDbl(tbCapacidadeArmazenagem.Text) <> 0 Then
            For n = 0 To CalCama.dgGrid1.Rows.Count - 1
                If CalCama.dgGrid1.Rows(n).Cells(1).Value.ToString = cbEvaporador.Text Then
                    R = Math.Round(Convert.ToDecimal(CalCama.dgGrid1.Rows(n).Cells("Surface").Value / (CDbl(tbCapacidadeArmazenagem.Text) / 1000)), 2)
                End If
            Next
        Else
            R = 0
        End If
        Return R
    End Function

    ''' <summary>
    ''' Balance / (air volume × evaporator count). Like r3, the last matching row wins.
    ''' </summary>
    Function r5() As Decimal
        Dim R As Decimal
        For n = 0 To CalCama.dgGrid1.Rows.Count - 1
            If CalCama.dgGrid1.Rows(n).Cells(1).Value.ToString = cbEvaporador.Text Then
                R = Math.Round(Convert.ToDecimal(tbBalancoTermico.Text / (CalCama.dgGrid1.Rows(n).Cells("AirVolume").Value * tbEvaporadorQuant.Text)), 2)
            End If
        Next
        Return R
    End Function
    ''' <summary>
    ''' Reuses the fan-load percentage, so calc_percentagens must have run first.
    ''' </summary>
    Function r6() As Decimal
        Dim R As Decimal
        R = tb9CTMp.Text
        Return R
    End Function
    ''' <summary>
    ''' Air volume / 3600 × count, divided by a cross-section chosen by orientation. The orientation
    ''' matching the language's length label uses width × height; any other uses length × height.
    ''' For example, 7200 / 3600 × 2 / (4 × 2.5) = 0.4. It returns at the first matching row.
    ''' </summary>
    Function r7() As Decimal
        Dim Longo As String
        If Main.language = "PT" Then
            Longo = "Comprimento"
        Else
            Longo = "Lenght"
        End If
        Dim R As Decimal
        For n = 0 To CalCama.dgGrid1.Rows.Count - 1
            If CalCama.dgGrid1.Rows(n).Cells(1).Value.ToString = cbEvaporador.Text Then
                If CalCama.cbOrientacao.Text = Longo Then
                    R = Math.Round(Convert.ToDecimal(((CalCama.dgGrid1.Rows(n).Cells("AirVolume").Value / 3600) * tbEvaporadorQuant.Text) / (CDbl(tbLargToscoFinal.Text) * CDbl(TbAltToscoFinal.Text))), 2)
                Else
                    R = Math.Round(Convert.ToDecimal(((CalCama.dgGrid1.Rows(n).Cells("AirVolume").Value / 3600) * tbEvaporadorQuant.Text) / (CDbl(tbCompToscoFinal.Text) * CDbl(TbAltToscoFinal.Text))), 2)
                End If
                Return R
            End If
        Next
        Return R
    End Function
    ''' <summary>
    ''' DensidadeDeAr is a field shared outside this method. When called through ratios (AR, CR or V
    ''' only), AR gets 1.3 and CR and V get 1.45.
    ''' </summary>
    Function r8() As Decimal

        If MenuInicial.projecto = "AR" Or MenuInicial.projecto = "CF" Then
            DensidadeDeAr = 1.3
        Else
            DensidadeDeAr = 1.45
        End If

        Dim R As Decimal
        For n = 0 To CalCama.dgGrid1.Rows.Count - 1
            If CalCama.dgGrid1.Rows(n).Cells(1).Value.ToString = cbEvaporador.Text Then
                R = Math.Round(Convert.ToDecimal(CDbl(tb3CTP.Text) * 0.86 / (CalCama.dgGrid1.Rows(n).Cells("AirVolume").Value * tbEvaporadorQuant.Text * 24 * 0.24 * DensidadeDeAr)), 2)
                Return R
            End If
        Next
        Return R
    End Function
    ''' <summary>
    ''' Evaluated left to right, the divisor is quantity / 1000 / cycle duration × 24. With surface
    ''' 60, quantity 10000, duration 12 and 2 evaporators: 10000 / 1000 / 12 × 24 = 20, then 60 / 20
    ''' × 2 = 6.
    ''' </summary>
    Function r9() As Decimal
        Dim R As Decimal
        For n = 0 To CalCama.dgGrid1.Rows.Count - 1
            If CalCama.dgGrid1.Rows(n).Cells(1).Value.ToString = cbEvaporador.Text Then
                R = Math.Round(Convert.ToDecimal((CalCama.dgGrid1.Rows(n).Cells("Surface").Value / (tbQuantCiclo.Text / 1000 / tbDuracaoCiclo.Text * 24)) * tbEvaporadorQuant.Text), 2)
                Return R
            End If
        Next
        Return R
    End Function
    ''' <summary>
    ''' Balance × cycle duration / cycle quantity, rounded to 2 places.
    ''' </summary>
    Function r10() As Decimal
        Dim R As Decimal
        R = Math.Round(CDec(CDbl(tbBalancoTermico.Text) * tbDuracaoCiclo.Text / tbQuantCiclo.Text), 2)
        Return R
    End Function
    ''' <summary>
    ''' Uses the first row matching the evaporator. Nominal DT is 8 when the selection mode is "DTm"
    ''' and 10 otherwise. Nominal power is grid column 2 × 1000. Desired power is nominal power
    ''' scaled by the factor Evap_DT_pretendido returns. If no row matches, every field keeps its
    ''' previous value.
    ''' </summary>
    Private Sub dados_evaporador()
        Dim n As Integer
        Dim grid As Integer
        grid = CalCama.dgGrid1.Rows.Count
        For n = 0 To grid - 1
            If CalCama.dgGrid1.Rows(n).Cells(1).Value.ToString = cbEvaporador.Text Then

                If CalCama.cbSeleccao.Text = "DTm" Then
                    tbDTNominal.Text = 8
                Else
                    tbDTNominal.Text = 10
                End If
                tbWNominal.Text = Math.Round(CDec(Convert.ToDouble(CalCama.dgGrid1.Rows(n).Cells(2).Value.ToString) * 1000), 2)
                tbDTPretendido.Text = CalCama.cbDTm.Text.ToString
                tbWPretendido.Text = Math.Round(CDec(Evap_DT_pretendido() * Convert.ToDouble((tbWNominal.Text))), 2)
                Exit For

            End If
        Next
    End Sub

    ''' <summary>
    ''' Balance × desired DT / desired power / evaporator count, rounded to 1 place. For example,
    ''' 1650 × 8 / 2000 / 1 = 6.6. It depends on dados_evaporador having filled tbDTPretendido and
    ''' tbWPretendido.
    ''' </summary>
    Private Sub dt_corrigido()
        tbDTCorrigido.Text = Math.Round(CDec(CDbl(tbBalancoTermico.Text) * CDbl(tbDTPretendido.Text) / (CDbl(tbWPretendido.Text)) / (CDbl(tbEvaporadorQuant.Text))), 1)
    End Sub

    ''' <summary>
    ''' Fan running time × grid column 9 × evaporator count, from the first matching row. It must
    ''' run before perdas_cargas_termicas, which adds tb9CTM into the total.
    ''' </summary>
    Private Sub carga_termica_motoventilador()
        Dim n As Integer
        For n = 0 To CalCama.dgGrid1.Rows.Count - 1
            If CalCama.dgGrid1.Rows(n).Cells(1).Value.ToString = cbEvaporador.Text Then
                tb9CTM.Text = Math.Round(CDec(Convert.ToDouble(tbFuncMotovent.Text) * Convert.ToDouble(CalCama.dgGrid1.Rows(n).Cells(9).Value) * Convert.ToDouble(tbEvaporadorQuant.Text)), 2)
                Exit For
            End If
        Next
    End Sub
End Class
