' Fills this form's read-only summary when it loads, taking every value from the CalCama form. The
' Load handler runs a fixed sequence of small loaders, and each one copies one group of CalCama
' inputs into matching text boxes. Along the way it converts exterior and interior dimensions
' using the wall thicknesses, and gives defaults for fields that are disabled or do not apply to
' the AR, CR and V projects. It then copies and rounds the eight results of the
' effective-solutions table, and shows the R1 evaporator controls and the chart only for CF and CC
' projects. The shared inputs are CalCama's controls and fields, MenuInicial.projecto and
' language.
Partial Public Class CalCam4
    Inherits System.Windows.Forms.Form


#Region "Carrega Dados"


    Private Sub CalCam4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Carregamento Automático dos Dados do Separador 1 do CalCam( Parte Sup Esquerda)

        'Cabeçalho
        If CalCama.cbSeleccao.Text = "DTm" Then
            ' Only the exact text "DTm" gives the DTm header; any other selection, including an
            ' empty one, shows DT1.
            tbWCorrigido.Text = "Sel. DTm"
        Else
            tbWCorrigido.Text = "Sel. DT1"
        End If

        'Dados Construtivos

        tbEvaporadorQuant.Text = CalCama.tbQuantEvaporador.Text
        ' Each loader writes only its own text boxes and reads only from CalCama, so no loader
        ' depends on another's output.
        carrega_dados_evaporador()
        medidas()
        volume_area()
        temp_ent()
        temp_final()
        ar_renovacao()
        num_renovacoes()
        embalagem()
        iluminacao()
        potencia_maq()
        func_motovent()
        func_compressor()
        margem()
        gas()
        servico()
        Produto()
        Capacidade_armazenagem()
        entrada_diaria()
        densidade_carga()
        factor_carga()
        quant_congelar()
        quant_congelar_ciclo()
        durac_ciclo()
        perc_emb_peso_prod()
        carrega_temp_projecto()
        carrega_isol_projecto()
        carrega_esp_projecto()


        'Carrega Dados do Separador 2(Parte Sup. Central)
        'Tabela das Soluções Efectivas
        tb1PI.Text = Convert.ToDouble(CalCama.tb1)
        ' Each result is converted to Double and then assigned to Text, so it passes through its
        ' culture-formatted string form before the rounding below reads it back.
        tb2PAR.Text = Convert.ToDouble(CalCama.tb2)
        tb3CTP.Text = Convert.ToDouble(CalCama.tb3)
        tb4CTR.Text = Convert.ToDouble(CalCama.tb4)
        tb5CTE.Text = Convert.ToDouble(CalCama.tb5)
        tb6CTPE.Text = Convert.ToDouble(CalCama.tb6)
        tb7CTME.Text = Convert.ToDouble(CalCama.tb7)
        tb8CTI.Text = Convert.ToDouble(CalCama.tb8)

        'Arredondamentos
        tb1PI.Text = Decimal.Round(Convert.ToDecimal(tb1PI.Text), 2)
        tb2PAR.Text = Decimal.Round(Convert.ToDecimal(tb2PAR.Text), 2)
        tb3CTP.Text = Decimal.Round(Convert.ToDecimal(tb3CTP.Text), 2)
        tb4CTR.Text = Decimal.Round(Convert.ToDecimal(tb4CTR.Text), 2)
        tb5CTE.Text = Decimal.Round(Convert.ToDecimal(tb5CTE.Text), 2)
        tb6CTPE.Text = Decimal.Round(Convert.ToDecimal(tb6CTPE.Text), 2)
        tb7CTME.Text = Decimal.Round(Convert.ToDecimal(tb7CTME.Text), 2)
        tb8CTI.Text = Decimal.Round(Convert.ToDecimal(tb8CTI.Text), 2)

        ' The R1 controls are hidden first so that every project type other than CF or CC leaves
        ' them hidden. The chart is drawn only when they are shown.
        modelos_evaporador()
        tbR1_085.Visible = False : tbR1_100.Visible = False : tbR1_115.Visible = False : tbR1_Select.Visible = False
        lblR1_085.Visible = False : lblR1_100.Visible = False : lblR1_115.Visible = False : lblR1_Select.Visible = False
        If MenuInicial.projecto = "CF" Or MenuInicial.projecto = "CC" Then
            tbR1_085.Visible = True : tbR1_100.Visible = True : tbR1_115.Visible = True : tbR1_Select.Visible = True
            lblR1_085.Visible = True : lblR1_100.Visible = True : lblR1_115.Visible = True : lblR1_Select.Visible = True
            Chart()
        End If

        ' These two flags are raised only after every field above has been filled.
        entrada = True
        margem_change = True
    End Sub

    'Rotinas de carregamento automático dos dados
    Private Sub carrega_dados_evaporador()
        ' Any language value other than "PT" gets the English titles. An unknown project code
        ' shows an error box and leaves the group box title unchanged.
        If language = "PT" Then
            If MenuInicial.projecto = "CF" Then
                gbTipoCamara.Text = "Câmara de Conservação de Frescos"
            ElseIf MenuInicial.projecto = "CC" Then
                gbTipoCamara.Text = "Câmara de Conservação de Congelados"
            ElseIf MenuInicial.projecto = "CCEP" Then
                gbTipoCamara.Text = "Câmara de Conservação de Congelados com Entrada de Produto"
            ElseIf MenuInicial.projecto = "AR" Then
                gbTipoCamara.Text = "Túnel de Arrefecimento Rápido"
            ElseIf MenuInicial.projecto = "CR" Then
                gbTipoCamara.Text = "Túnel de Congelação Rápida"
            ElseIf MenuInicial.projecto = "V" Then
                gbTipoCamara.Text = "Túnel de Vidragem"
            Else
                MsgBox("Erro!")
            End If
        Else
            If MenuInicial.projecto = "CF" Then
                gbTipoCamara.Text = "Cool Conservation Chamber"
            ElseIf MenuInicial.projecto = "CC" Then
                gbTipoCamara.Text = "Frozen Food Storage Chamber"
            ElseIf MenuInicial.projecto = "CCEP" Then
                gbTipoCamara.Text = "Frozen Storage Chamber with Entrance from Product to be Frozen"
            ElseIf MenuInicial.projecto = "AR" Then
                gbTipoCamara.Text = "Quick Cooling Tunnel"
            ElseIf MenuInicial.projecto = "CR" Then
                gbTipoCamara.Text = "Quick Freezing Tunnel"
            ElseIf MenuInicial.projecto = "V" Then
                gbTipoCamara.Text = "Glazing Tunnel"
            Else
                MsgBox("Error!")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Produces both the raw (tosco) dimensions and the final dimensions in metres, with wall
    ''' thicknesses in millimetres divided by 1000. If exterior measurements are checked, the
    ''' entered values are raw and the thicknesses are subtracted to get the final ones. Otherwise
    ''' the entered values are final and the thicknesses are added. For example, a 5.00 m exterior
    ''' length with a uniform 100 mm wall gives 5.00 − 2×0.1 = 4.80 m.
    ''' </summary>
    Private Sub medidas()
        Dim String1 As String
        ' The comparison text must match the construction-type combo item exactly in the current
        ' language, or the height is treated as having no insulated floor.
        If language = "PT" Then
            String1 = "Painel com Chão Isolado"
        Else
            String1 = "Floor Panel insulated"
        End If

        If CalCama.bMedicoesExt.Checked = True Then
            tbCompTosco.Text = Decimal.Round(Convert.ToDecimal(CalCama.tbToscoComp.Text), 2)
            tbLargTosco.Text = Decimal.Round(Convert.ToDecimal(CalCama.tbToscoLarg.Text), 2)
            TbAltTosco.Text = Decimal.Round(Convert.ToDecimal(CalCama.tbToscoAlt.Text), 2)
            If CalCama.Esp = False Then
                ' With a single uniform thickness, length and width lose two walls. Height loses
                ' two thicknesses only for the insulated-floor construction; otherwise it loses
                ' only the ceiling.
                tbCompToscoFinal.Text = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(CalCama.tbToscoComp.Text) - (Convert.ToDouble(CalCama.tbEspessura.Text) * 2 / 1000)), 2)
                tbLargToscoFinal.Text = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(CalCama.tbToscoLarg.Text) - (Convert.ToDouble(CalCama.tbEspessura.Text) * 2 / 1000)), 2)
                If CalCama.cbTipoConstrucao.Text = String1 Then
                    TbAltToscoFinal.Text = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(CalCama.tbToscoAlt.Text) - (Convert.ToDouble(CalCama.tbEspessura.Text) * 2 / 1000)), 2)
                Else
                    TbAltToscoFinal.Text = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(CalCama.tbToscoAlt.Text) - (Convert.ToDouble(CalCama.tbEspessura.Text) / 1000)), 2)
                End If
            Else
                ' With per-surface thicknesses, length uses north plus south, width uses west plus
                ' east, and height uses ceiling plus floor. Without the insulated floor, height
                ' uses the ceiling alone.
                tbCompToscoFinal.Text = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(CalCama.tbToscoComp.Text) - ((Convert.ToDouble(CalCama.EspNorte) + Convert.ToDouble(CalCama.EspSul)) / 1000)), 2)
                tbLargToscoFinal.Text = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(CalCama.tbToscoLarg.Text) - ((Convert.ToDouble(CalCama.EspOeste) + Convert.ToDouble(CalCama.EspEste)) / 1000)), 2)
                If CalCama.cbTipoConstrucao.Text = String1 Then
                    TbAltToscoFinal.Text = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(CalCama.tbToscoAlt.Text) - ((Convert.ToDouble(CalCama.EspTecto) + Convert.ToDouble(CalCama.EspChao)) / 1000)), 2)
                Else
                    TbAltToscoFinal.Text = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(CalCama.tbToscoAlt.Text) - (Convert.ToDouble(CalCama.EspTecto) / 1000)), 2)
                End If
            End If
        Else
            tbCompToscoFinal.Text = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(CalCama.tbToscoComp.Text)), 2)
            tbLargToscoFinal.Text = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(CalCama.tbToscoLarg.Text)), 2)
            TbAltToscoFinal.Text = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(CalCama.tbToscoAlt.Text)), 2)
            If CalCama.Esp = False Then
                ' The arithmetic operators convert these Text values to Double implicitly, so the
                ' result is a numeric sum rather than joined strings. This gives the same result
                ' as the explicit conversions in the branch below.
                tbCompTosco.Text = Decimal.Round(Convert.ToDecimal(CalCama.tbToscoComp.Text + (CalCama.tbEspessura.Text * 2 / 1000)), 2)
                tbLargTosco.Text = Decimal.Round(Convert.ToDecimal(CalCama.tbToscoLarg.Text + (CalCama.tbEspessura.Text * 2 / 1000)), 2)
                If CalCama.cbTipoConstrucao.Text = String1 Then
                    TbAltTosco.Text = Decimal.Round(Convert.ToDecimal(CalCama.tbToscoAlt.Text + (CalCama.tbEspessura.Text * 2 / 1000)), 2)
                Else
                    TbAltTosco.Text = Decimal.Round(Convert.ToDecimal(CalCama.tbToscoAlt.Text + (CalCama.tbEspessura.Text / 1000)), 2)
                End If
            Else
                tbCompTosco.Text = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(CalCama.tbToscoComp.Text) + ((Convert.ToDouble(CalCama.EspNorte) + Convert.ToDouble(CalCama.EspSul)) / 1000)), 2)
                tbLargTosco.Text = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(CalCama.tbToscoLarg.Text) + ((Convert.ToDouble(CalCama.EspOeste) + Convert.ToDouble(CalCama.EspEste)) / 1000)), 2)
                If CalCama.cbTipoConstrucao.Text = String1 Then
                    TbAltTosco.Text = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(CalCama.tbToscoAlt.Text) + ((Convert.ToDouble(CalCama.EspTecto) + Convert.ToDouble(CalCama.EspChao)) / 1000)), 2)
                Else
                    TbAltTosco.Text = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(CalCama.tbToscoAlt.Text) + (Convert.ToDouble(CalCama.EspTecto) / 1000)), 2)
                End If
            End If
        End If

    End Sub

    Private Sub volume_area()
        tbVolumeInterior.Text = CalCama.tbVolume.Text
        tbAreaInterior.Text = CalCama.tbArea.Text
    End Sub

    Private Sub temp_ent()
        tbTempEntrada.Text = CalCama.tbMaxEntProd.Text
    End Sub

    Private Sub temp_final()
        tbTempMediaFinal.Text = CalCama.tbMedProdFimCiclo.Text
    End Sub

    Private Sub ar_renovacao()
        tbArRenovacao.Text = CalCama.cbTempArHumidade.Text
    End Sub

    Private Sub num_renovacoes()
        tbRenovacoesAuto.Text = CalCama.tbNumRenovAuto.Text
    End Sub

    Private Sub embalagem()
        tbEmbalagem.Text = CalCama.cbProdEmbalado
        tbPercentEmbPesoTotal.Text = CalCama.tbPESPTP
    End Sub

    Private Sub iluminacao()
        ' A disabled lighting box in CalCama counts as 0 lighting power, whatever text it still
        ' holds.
        If CalCama.tbPOTIL.Enabled = True Then
            tbIluminacao.Text = CalCama.tbPOTIL.Text
        Else
            tbIluminacao.Text = 0
        End If
    End Sub

    Private Sub potencia_maq()
        tbPotenciaMaq.Text = CalCama.tbPOTEMP
    End Sub

    Private Sub func_motovent()
        tbFuncMotovent.Text = CalCama.tbFuncMotores.Text
    End Sub
    Private Sub func_compressor()
        tbFuncCompressor.Text = CalCama.tbTempFuncComp.Text
    End Sub
    Private Sub margem()
        tbMargem.Text = CalCama.tbMargemSeguranca.Text
        ' The margin box stays read-only for the tunnel projects AR, CR and V and is editable for
        ' the others.
        If MenuInicial.projecto = "AR" Or MenuInicial.projecto = "CR" Or MenuInicial.projecto = "V" Then
            tbMargem.Enabled = False
        Else
            tbMargem.Enabled = True
        End If
    End Sub

    Private Sub gas()
        tbGas.Text = CalCama.cbGas.Text
    End Sub

    Private Sub servico()
        tbServico.Text = CalCama.cbTipoServico.Text
    End Sub
    Private Sub Produto()
        tbProduto.Text = CalCama.cbProduto.Text
    End Sub
    Private Sub Capacidade_armazenagem()
        ' AR, CR and V projects have no storage capacity, daily entry or load density, so these
        ' three loaders write 0 for them. For other projects, capacity is taken from
        ' tbEntDiariaStandard and daily entry from tbEntDiariaStandard10.
        If MenuInicial.projecto = "AR" Or MenuInicial.projecto = "CR" Or MenuInicial.projecto = "V" Then
            tbCapacidadeArmazenagem.Text = 0
        Else
            tbCapacidadeArmazenagem.Text = CalCama.tbEntDiariaStandard.Text
        End If
    End Sub

    Private Sub entrada_diaria()
        If MenuInicial.projecto = "AR" Or MenuInicial.projecto = "CR" Or MenuInicial.projecto = "V" Then
            tbEntDia.Text = 0
        Else
            tbEntDia.Text = CalCama.tbEntDiariaStandard10.Text
        End If
    End Sub
    Private Sub densidade_carga()
        If MenuInicial.projecto = "AR" Or MenuInicial.projecto = "CR" Or MenuInicial.projecto = "V" Then
            tbDensCarga.Text = 0
        Else
            tbDensCarga.Text = CalCama.cbDensCarga.Text
        End If
    End Sub

    Private Sub factor_carga()
        ' A disabled load-factor box gives a factor of 1, whatever text it holds.
        If CalCama.tbFACCAR.Enabled = True Then
            tbFactCarga.Text = CalCama.tbFACCAR.Text
        Else
            tbFactCarga.Text = 1
        End If
    End Sub

    Private Sub quant_congelar()
        tbQuantCongelar.Text = CalCama.tbQPCONG.Text
    End Sub

    Private Sub quant_congelar_ciclo()
        tbQuantCiclo.Text = CalCama.tbQCAC.Text
    End Sub

    Private Sub durac_ciclo()
        tbDuracaoCiclo.Text = CalCama.tbDCICLO.Text
    End Sub

    Private Sub perc_emb_peso_prod()
        ' Writes the same CalCama value into tbPercentEmbPesoTotal that embalagem already set.
        tbPercentEmbPesoTotal.Text = CalCama.tbPESPTP
    End Sub


    ''' <summary>
    ''' Fills the interior temperature and the six surface temperatures, rounded to two decimals.
    ''' </summary>
    Private Sub carrega_temp_projecto()
        Dim String1 As String
        If language = "PT" Then
            String1 = "Painel com Chão Isolado"
        Else
            String1 = "Floor Panel insulated"
        End If

        ' Without per-surface temperatures, one exterior value is used for all four walls and the
        ' ceiling. The floor uses the exterior value minus 5 for the insulated-floor construction
        ' and a fixed 17 otherwise. For example, an exterior of 32 gives a floor of 27.
        If CalCama.TempExterior = False Then
            tbTempInterior.Text = Decimal.Round(Convert.ToDecimal(CalCama.tbInterior.Text), 2)
            tbTempNorte.Text = Decimal.Round(Convert.ToDecimal(CalCama.tbExterior.Text), 2)
            tbTempSul.Text = Decimal.Round(Convert.ToDecimal(CalCama.tbExterior.Text), 2)
            tbTempOeste.Text = Decimal.Round(Convert.ToDecimal(CalCama.tbExterior.Text), 2)
            tbTempEste.Text = Decimal.Round(Convert.ToDecimal(CalCama.tbExterior.Text), 2)
            tbTempTecto.Text = Decimal.Round(Convert.ToDecimal(CalCama.tbExterior.Text), 2)
            If CalCama.cbTipoConstrucao.Text = String1 Then
                tbTempChao.Text = Decimal.Round(Convert.ToDecimal(CalCama.tbExterior.Text) - 5, 2)
            Else
                tbTempChao.Text = 17
            End If
        Else
            ' With per-surface temperatures, each surface, the floor included, takes its own
            ' CalCama value whatever the construction type.
            tbTempInterior.Text = Decimal.Round(Convert.ToDecimal(CalCama.tbInterior.Text), 2)
            tbTempNorte.Text = Decimal.Round(Convert.ToDecimal(CalCama.TempNorte), 2)
            tbTempSul.Text = Decimal.Round(Convert.ToDecimal(CalCama.TempSul), 2)
            tbTempOeste.Text = Decimal.Round(Convert.ToDecimal(CalCama.TempOeste), 2)
            tbTempEste.Text = Decimal.Round(Convert.ToDecimal(CalCama.TempEste), 2)
            tbTempTecto.Text = Decimal.Round(Convert.ToDecimal(CalCama.TempTecto), 2)
            tbTempChao.Text = Decimal.Round(Convert.ToDecimal(CalCama.TempChao), 2)

        End If
    End Sub

#End Region



End Class
