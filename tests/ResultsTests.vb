''' <summary>Jobs 8 and 9: the results (CalCam4) and the reports (Calcam5, CalCam6) of a cold room or tunnel.</summary>
Public Class ResultsTests

    ''' <summary>From the start menu, fills CalCama with the room's inner sizes and defaults and selects evaporators.</summary>
    Private Shared Function Calculate(ByVal project As String, ByVal length As String, ByVal width As String, ByVal height As String) As CalCama
        ' Storing a serial lets Main go straight to the start menu, as StartTests checks.
        UI.Start("s")
        Return UI.Run(Function()
                          ' Looks the project control up by name among the start menu's direct
                          ' controls and clicks it, which leads to CalCama.
                          CType(UI.Forms.MenuInicial.Controls(project), Button).PerformClick()
                          Dim c = UI.Forms.CalCama
                          ' UI.Type also raises Leave, so any handler that reacts to leaving a box
                          ' runs before the calculation.
                          UI.Type(c.tbToscoComp, length) : UI.Type(c.tbToscoLarg, width) : UI.Type(c.tbToscoAlt, height)
                          ' Only the tunnel needs these two inputs; 1000 and 2 are the kg and
                          ' hours behind tbR10 in the tunnel test.
                          If project = "rbArrefRapido" Then UI.Type(c.tbQCAC, "1000") : UI.Type(c.tbDCICLO, "2")
                          ' bCalcular fills the evaporator grid and the tb1 to tb8 loads that the
                          ' tests read.
                          c.bCalcular.PerformClick()
                          Return c
                      End Function)
    End Function

    <Fact>
    Public Sub ColdRoom_Continuar_ShowsBalanceWithFansAndDefrost_AndDtCorrected()
        Dim c = Calculate("rbConsFrescos", "8", "6", "3.5")
        UI.Run(Sub()
                   ' CalCama's loads for this room and its defaults: 38712.83 + 13242.63 + 54209.3 + 270.06 + 576.
                   Dim loads As Double = c.tb1 + c.tb2 + c.tb3 + c.tb4 + c.tb5 + c.tb6 + c.tb7 + c.tb8
                   ' The precision of 2 compares both values rounded to two decimals, so tiny
                   ' floating-point differences in the sum still match.
                   Assert.Equal(107010.82, loads, 2)
                   ' Continuar goes to CalCam4 with the grid's first row, so the figures below are
                   ' those of that model.
                   c.Button1.PerformClick()
                   Dim f = UI.Forms.CalCam4
                   Assert.True(f.Visible)
                   ' First grid row: PLANO/E 1129-4, QSm 10.7 kW, Vent_pot 640 W, Desc_pot 5.65 kW, Correction 1 (column B).
                   Assert.Equal("PLANO/E 1129-4", f.cbEvaporador.Text)
                   Assert.Equal("14080", f.tb9CTM.Text)       ' fans 22 h x 640 W x 1 unit
                   Assert.Equal("5650", f.tb10CTR.Text)       ' electrical defrost: 2 a day x 5.65 kW x 1000 / 2 x 1
                   Assert.Equal("126740.82", f.tbCTTotal.Text) ' 107010.82 + 14080 + 5650
                   Assert.Equal("8713.43", f.tbBalancoTermico.Text) ' 126740.82 / 16 h x (10 % margin + 1) = 8713.431
                   Assert.Equal("10700", f.tbWNominal.Text)   ' 10.7 kW x 1000
                   Assert.Equal("8688.4", f.tbWPretendido.Text) ' CCM B5 at 0 C = 0.812; 0.812 x 10700
                   Assert.Equal("5.0", f.tbDTCorrigido.Text)   ' 8713.43 x 5 / 8688.4 / 1 = 5.01
                   ' The picture of the chosen model is loaded along with its figures.
                   Assert.NotNull(f.pbEvaporador.Image)
               End Sub)
    End Sub

    <Fact>
    Public Sub Tunnel_DoubleClickOnGridRow_ShowsThatModelsFiguresAndTunnelRatios()
        Dim c = Calculate("rbArrefRapido", "8", "6", "3.5")
        UI.Run(Sub()
                   ' Third grid row: CUBICO/E 2584-4, QSm 24.3 kW, Vent_pot 1320 W, Correction 3 (column D).
                   c.dgGrid1.CurrentCell = c.dgGrid1.Rows(2).Cells(1)
                   ' OnCellDoubleClick is protected, so it is invoked by reflection to raise
                   ' CellDoubleClick as a real double click would, with arguments for the same
                   ' column 1 and row 2.
                   GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c.dgGrid1, New Object() {New DataGridViewCellEventArgs(1, 2)})
                   Dim f = UI.Forms.CalCam4
                   Assert.True(f.Visible)
                   ' CalCama is hidden rather than closed, so it can be shown again on the way
                   ' back.
                   Assert.False(c.Visible)
                   Assert.Equal("CUBICO/E 2584-4", f.cbEvaporador.Text)
                   ' Loads 38712.83 + 26495.66 + 397534.88 + fans 24 h x 1320 W = 494423.37; no defrost (0 a day).
                   Assert.Equal("0", f.tb10CTR.Text)
                   Assert.Equal("494423.37", f.tbCTTotal.Text)
                   Assert.Equal("20600.97", f.tbBalancoTermico.Text) ' 494423.37 / 24 h x (0 % + 1)
                   Assert.Equal("19537.2", f.tbWPretendido.Text)     ' CCM D5 at 0 C = 0.804; 0.804 x 24300
                   Assert.Equal("5.3", f.tbDTCorrigido.Text)         ' 20600.97 x 5 / 19537.2 = 5.27
                   Assert.Equal("6.41", f.tbR6.Text)                  ' fans' share: 31680 / 494423.37
                   Assert.Equal("41.20", f.tbR10.Text)               ' 20600.97 x 2 h / 1000 kg
                   ' The tunnel hides the R1 selection box that the cold-room test below reads.
                   Assert.False(f.tbR1_Select.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub R1Band_ColdRoomInsideIsGreen_OutsideIsRedWithMessage()
        ' 3 x 2 x 2.5 = 15 m3: select_graph gives 98.6 W/m3 at 15, so the band is 83.81 .. 113.39;
        ' R1 (about 85) lies inside it, though as text "85..." sorts after "113.39".
        Dim c = Calculate("rbConsFrescos", "3", "2", "2.5")
        ' Messages are cleared before each Continuar, so each check judges only what that click
        ' produced.
        UI.Messages.Clear()
        UI.Run(Sub()
                   c.Button1.PerformClick()
                   Dim f = UI.Forms.CalCam4
                   ' The band is 85 %, 100 % and 115 % of the graph value: 98.6 x 0.85 = 83.81 and
                   ' 98.6 x 1.15 = 113.39.
                   Assert.Equal({"83.81", "98.6", "113.39"}, {f.tbR1_085.Text, f.tbR1_100.Text, f.tbR1_115.Text})
                   ' R1 is converted to Double so that the range check is numeric.
                   Assert.InRange(CDbl(f.tbR1_Select.Text), 83.81, 113.39)
                   Assert.Equal(Color.Green, f.lblR1_Select.BackColor)
                   Assert.NotNull(f.PictureBox1.Image)
               End Sub)
        ' A value inside the band raises no message at all.
        Assert.Empty(UI.Messages)
        ' 8 x 6 x 3.5 = 168 m3: 42.6 - (42.6 - 38.3) x 18 / 50 = 41.052 W/m3, band 34.89 .. 47.21; R1 = 8713.43 / 168 = 51.87.
        c = Calculate("rbConsFrescos", "8", "6", "3.5")
        UI.Messages.Clear()
        UI.Run(Sub()
                   c.Button1.PerformClick()
                   Dim f = UI.Forms.CalCam4
                   Assert.Equal({"34.89", "41.05", "47.21", "51.87"}, {f.tbR1_085.Text, f.tbR1_100.Text, f.tbR1_115.Text, f.tbR1_Select.Text})
                   Assert.Equal(Color.Red, f.lblR1_Select.BackColor)
                   Assert.NotNull(f.PictureBox1.Image)
               End Sub)
        ' The exact list proves that exactly one message is raised for a value outside the band.
        Assert.Equal({"Selection outside of the averages. Consult Norvento!"}, UI.Messages)
        ' 2.5 x 2 x 2 = 10 m3: the point at 10 itself, 114.4 W/m3.
        c = Calculate("rbConsFrescos", "2.5", "2", "2")
        UI.Run(Sub()
                   c.Button1.PerformClick()
                   Dim f = UI.Forms.CalCam4
                   ' No interpolation happens at a graph point: 114.4 x 0.85 = 97.24 and 114.4 x
                   ' 1.15 = 131.56.
                   Assert.Equal({"97.24", "114.4", "131.56"}, {f.tbR1_085.Text, f.tbR1_100.Text, f.tbR1_115.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub Voltar_ReturnsToCalCama_Recomecar_AsksAndReturnsToStartMenu()
        Dim c = Calculate("rbConsFrescos", "8", "6", "3.5")
        UI.Run(Sub()
                   c.Button1.PerformClick()
                   UI.Forms.CalCam4.c4bVoltar.PerformClick()
                   Assert.True(c.Visible)
                   ' CalCama keeps its values after the return; this 9.58 is the figure the sheet
                   ' later reports as DTmf.
                   Assert.Equal("9.58", c.tbBalancoProv_kW.Text)
                   c.Button1.PerformClick()
                   ' OK is set only around Recomeçar so the lose-data question is accepted, and it
                   ' is reset at once so later boxes are closed.
                   UI.Answer = "OK"
                   UI.Forms.CalCam4.c4Button1.PerformClick()
                   UI.Answer = Nothing
                   Assert.True(c.IsDisposed)
                   Assert.True(UI.Forms.MenuInicial.Visible)
               End Sub)
        ' Checked after Run ends, because the messages are recorded on the forms' thread by the
        ' dialog timer.
        Assert.Contains("Attention! You will lose all data already entered!", UI.Messages)
    End Sub

    <Fact>
    Public Sub Reports_HandTheViewerTheirFileAndTheScreensValues()
        Dim c = Calculate("rbConsFrescos", "8", "6", "3.5")
        Dim sheet As String = Nothing, report As String = Nothing
        UI.Run(Sub()
                   c.Button1.PerformClick()
                   Dim f = UI.Forms.CalCam4
                   ' Each viewer's Text holds the report file on its first line and then one Name
                   ' = value pair per line, and the assertions below read it that way.
                   f.c4bDadosEvaporador.PerformClick()
                   f.c4bContinuar.PerformClick()
                   sheet = UI.Forms.Calcam5.CrystalReportViewer1.Text
                   report = UI.Forms.CalCam6.CrystalReportViewer1.Text
                   ' Both report windows are closed so they do not remain open into other tests.
                   UI.Forms.Calcam5.Close() : UI.Forms.CalCam6.Close()
               End Sub)
        ' Electrical defrost: "PLANO/E 1129-4" splits at "/" into "PLANO" and "E 1129-4", which loses "E " -> "PLANO 1129-4".
        Assert.Equal(String.Join(Environment.NewLine,
            "Report: ap_DTm_EN.rpt", "Aparelho = PLANO 1129-4", "DT_corrigido = 5.0", "DTmf = 9.58", "Modelo = PLANO/E 1129-4", "Gama = PLANO/E"), sheet)
        Dim lines = report.Split({Environment.NewLine}, StringSplitOptions.None)
        Assert.Equal("Report: Report_EN.rpt", lines(0))
        ' Compares the parameter names in order, taking the text before " = " on every line after
        ' the first; a line without " = " would make Substring throw.
        Assert.Equal(("Aparelho|Comprimento|Largura|Altura|CompFinal|LargFinal|AltFinal|TunelCamara|Area|Volume|TempEntrada|TempFinal|ArRenovacao|Renovacoes|Embalagem|Iluminação|Maquinas|FuncMotoventilador|FuncCompressor|BalancoTermico|Gas|Servico|Produto|CapacidadeArmazenagem|EntradaDiaria|DensidadeCarga|Factor de Carga|QuantCongelar|QuantCiclo|DuracaoCiclo|PercentagemEmbalagem|tb1|tb2|tb3|tb4|tb5|tb6|tb7|tb8|tb9|tb10|tbTotal|tb1p|tb2p|tb3p|tb4p|tb5p|tb6p|tb7p|tb8p|tb9p|tb10p|tbTotalp|Margem|TempInterior|TempNorte|TempSul|TempTecto|TempChão|TempEste|TempOeste|MatNorte|MatSul|MatTecto|MatChão|MatEste|MatOeste|EspNorte|EspSul|EspTecto|EspChão|EspEste|EspOeste|DTNominal|DTPretendido|DTCorrigido|WNominal|WPretendido|WCorrigido|Modelo|Quant|r1|r2|r3|r4|r5|r6|r7|r8|r9|r10|version").Split("|"c),
                     lines.Skip(1).Select(Function(l) l.Substring(0, l.IndexOf(" = "))))
        ' These spot-check that the report receives the same figures CalCam4 shows; Contains needs
        ' a whole line to match.
        For Each expected In {"Aparelho = PLANO 1129-4", "CompFinal = 8", "Comprimento = 8.16", "TunelCamara = Cool Conservation Chamber", "Volume = 168",
                              "BalancoTermico = 8713.43", "tb9 = 14080", "tb10 = 5650", "tbTotal = 126740.82", "DTCorrigido = 5.0", "WPretendido = 8688.4",
                              "Modelo = PLANO/E 1129-4", "Quant = 1", "r1 = 51.87", "r6 = -"}
            Assert.Contains(expected, lines)
        Next
    End Sub

End Class
