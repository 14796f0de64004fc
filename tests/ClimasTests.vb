''' <summary>
''' Job 10: Climas1 (room data) > Continuar > Climas2 (loads, units, a chosen unit) > its two reports.
''' The room of these tests, unless a test says otherwise: inside 5 x 4 x 3 m (area 20, volume 60),
''' Climas1's defaults (inside 12 °C, outside 35 °C constant, polyurethane 80 mm so k = 16/80 = 0.2
''' and floor k = 1, corridor: 4 renewals and 0.01 kW/m² of light, air +20 °C, no humidity, 24 h,
''' DT1 10 so CK1(12 °C, K10) = 1), 2 people, machines 1 kW at 50 %; Climas2's margin 15 %.
''' Its loads per day (Climas2's labels; the air line is not multiplied by 24, as the code has it):
'''   insulation (0.2*(2*5*3 + 2*4*3)*23 + 0.2*20*(45-12) + 1*20*(17-12))/0.86*24 = 480.4/0.86*24 = 13407
'''   people 2*(232 - 5.2*12)/0.86*24 = 9466; machines 1000*0.5*24 = 12000; light 20*0.01*1000*24 = 4800
'''   air (10.058 - 0.37738*12 - 0.02132*144 + 0.00065*1728) = 3.58256 times
'''       (0.0058*60^3 - 0.08173*60^2 + 47.501*60 + 157.89 + 4*60 = 4206.522) / 0.86 = 17523
'''   total 13407 + 9466 + 12000 + 17523 + 4800 = 57196
''' </summary>
Public Class ClimasTests

    ''' <summary>
    ''' Each test calls this inside UI.Run. It picks the language through the main menu before
    ''' Climas1 opens, because the asserted messages and report values (for example "Qs Húmido" and
    ''' "Tipo de Sala: Corredor") are in the language chosen here. It types only the 5 x 4 x 3 m
    ''' room, 2 people and 1 kW of machines, and leaves every other Climas1 field at its default,
    ''' which the class summary's load figures assume.
    ''' </summary>
    Private Shared Function OpenRoom(ByVal english As Boolean) As Climas1
        Dim main = UI.Forms.Main
        If english Then main.InglêsToolStripMenuItem.PerformClick() Else main.PortuguêsToolStripMenuItem.PerformClick()
        UI.Forms.MenuInicial.bClimas.PerformClick()
        Dim c1 = UI.Forms.Climas1
        UI.Type(c1.txtComprimento, "5") : UI.Type(c1.txtLargura, "4") : UI.Type(c1.txtAltura, "3")
        UI.Type(c1.TxTpessoas, "2") : UI.Type(c1.TxTmaquinas, "1")
        Return c1
    End Function

    ''' <summary>
    ''' Turns each grid row into "model/third cell/corrected DT", joined by spaces, so a whole
    ''' selection is compared as one string. For example, 172-2 gives "AMBIENTE 172-2/1.27/11.4",
    ''' where 1.27 is one unit's kW and 11.4 comes from 2901.64 * 10 / (2 * 1270) = 11.42.
    ''' </summary>
    Private Shared Function Models(ByVal c2 As Climas2) As String
        Return String.Join(" ", c2.dgGrid1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("Model").Value & "/" & r.Cells(2).Value & "/" & r.Cells("DT Corrigido [ºC]").Value))
    End Function

    <Fact>
    Public Sub EnglishDryRoom_LoadsUnitsForTwoAndChosenUnitFigures()
        UI.Start("s")
        UI.Run(Sub()
                   Dim c1 = OpenRoom(True)
                   c1.RadioButton6.Checked = True ' "Qs Dry": capacity QS1/1.35
                   ' Continuar builds Climas2 from Climas1's data, so the load labels asserted
                   ' next are already filled when Climas2 appears.
                   c1.BtNform2cl1.PerformClick()
                   Dim c2 = UI.Forms.Climas2
                   Assert.True(c2.Visible)
                   Assert.Equal({"13407", "9466", "12000", "17523", "4800", "57196"}, {c2.LbLisolamento.Text, c2.LbLpessoas.Text, c2.LbLpotmaquinas.Text, c2.LbLrenovaçoes.Text, c2.LbLiluminaçao.Text, c2.LbLtotal.Text})

                   ' 2 units; balance (57196 + 2*fan W*24)*1.15/24: fan 70 W -> 2901.64, 105 W -> 2982.14.
                   ' Kept when 0.8 < 2*QS1/1.35 [kW] / balance [kW] < 1.2; AMBIENTE (Correction 9):
                   ' 153-2 and smaller: 2*1.13 = 2.26 <= 2.32; 172-2: 2*1.27 = 2.54; 192-2: 2*1.42 = 2.84; 215-2: 2*1.59 = 3.18;
                   ' 241-3: 2*1.79 = 3.58 >= 2.98214*1.2 = 3.58. DT = balance*10/(2*QS).
                   UI.Type(c2.TxTnevap, "2")
                   ' 153-2 drops out because 2.26 / 2.90164 = 0.78 is below 0.8, and 241-3 drops
                   ' out because 3.58 reaches the upper bound.
                   Assert.Equal("AMBIENTE 172-2/1.27/11.4 AMBIENTE 192-2/1.42/10.2 AMBIENTE 215-2/1.59/9.1", Models(c2))

                   ' Making a cell of row 1 current chooses 192-2, the second kept model, and the
                   ' chosen-unit box, picture and figures follow that row.
                   c2.dgGrid1.CurrentCell = c2.dgGrid1.Rows(1).Cells(1)
                   Assert.Equal("AMBIENTE 192-2", c2.gbEvaporadorcl2.Text)
                   Assert.NotNull(c2.pbEvaporador.Image)
                   ' fans 70*2*24 = 3360; total 57196 + 3360 = 60556; balance 60556*1.15/24 = 2902;
                   ' nominal 1.42 kW -> 1420 W, wanted 1 * 1420; r1 2902/20, r2 920 m3/h*2/60, r3 2902/60
                   Assert.Equal({"3360", "0", "60556", "10.2", "1420", "1420", "2902", "145.1", "30.7", "48.4"},
                                {c2.LbLventiladores.Text, c2.LbLhumidade.Text, c2.LbLtotal.Text, c2.LbLdt.Text, c2.LbLpotencia.Text, c2.tbWPretendido.Text, c2.tbBalancoTermico.Text, c2.LbLr1.Text, c2.LbLr2.Text, c2.LbLr3.Text})
                   ' 13407/60556 = 22.14 %, air 17523/60556 = 28.94 %, fans 3360/60556 = 5.55 %
                   Assert.Equal({"22.14", "28.94", "5.55", "100"}, {c2.LbLp1.Text, c2.LbLp2.Text, c2.LbLp6.Text, c2.LbLptotal.Text})

                   ' No unit at 0 units: every row is left out, and the list is emptied.
                   UI.Messages.Clear()
                   UI.Type(c2.TxTnevap, "0")
                   Assert.Equal(0, c2.dgGrid1.Rows.Count)
                   Assert.Equal({"Nenhum aparelho seleccionado! Reveja valores escolhidos."}, UI.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExteriorMeasuresWithThicknessPerFace_SubtractedInMillimetresAndKPerFace()
        UI.Start("s")
        UI.Run(Sub()
                   Dim c1 = OpenRoom(False)
                   c1.bMedicoesExt.Checked = True
                   c1.BtNespisonao.Checked = True
                   c1.txtComprimento.Text = ""
                   UI.Type(c1.TxTespisonorte, "80") : UI.Type(c1.TxTespisosul, "120") : UI.Type(c1.TxTespisooeste, "80")
                   UI.Type(c1.TxTespisoeste, "80") : UI.Type(c1.TxTespisotecto, "100") : UI.Type(c1.TxTespisochao, "100")
                   UI.Type(c1.txtComprimento, "6") : UI.Type(c1.txtLargura, "5") : UI.Type(c1.txtAltura, "3.2")
                   ' 5 mm is raised to 10: (6 - 0.13) x (5 - 0.16) = 28.41
                   UI.Type(c1.TxTespisonorte, "5")
                   Assert.Equal("28.41", c1.tbArea.Text)
                   ' Puts the north face back to 80 mm, so Climas2's area, volume and loads below
                   ' are worked from 80/120/80/80/100/100.
                   UI.Type(c1.TxTespisonorte, "80")
                   c1.BtNform2cl1.PerformClick()
                   Dim c2 = UI.Forms.Climas2
                   ' 6 - (80 + 120)/1000 = 5.8, 5 - 0.16 = 4.84, 3.2 - 0.2 = 3 ("80" & "120" would take 80.12 m)
                   Assert.Equal({"28.07", "84.22"}, {c2.tbArea.Text, c2.tbVolume.Text})
                   ' k = 16/mm: N 0.2, S 0.1333, W = E 0.2, ceiling and floor 0.16:
                   ' (0.2*5.8*3*23 + 16/120*5.8*3*23 + 2*0.2*4.84*3*23 + 0.16*28.072*33 + 0.16*28.072*5)/0.86*24
                   ' = (80.04 + 53.36 + 133.584 + 148.22 + 22.458)/0.86*24 = 12214
                   Assert.Equal("12214", c2.LbLisolamento.Text)
                   ' volume 84.22 > 75: 3.58256*(2e-7*84.22^3 - 1.7e-3*84.22^2 + 5.0563*84.22 + 1420.1 + 4*84.22)/0.86
                   ' = 3.58256*(1834.003 + 336.88)/0.86 = 9043
                   Assert.Equal("9043", c2.LbLrenovaçoes.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Reports_HandTheViewerTheirParameters()
        UI.Start("s")
        ' Try/Finally closes the two report viewers even when an assertion fails, so they never
        ' stay open after the test.
        Try
            UI.Run(Sub()
                       Dim c1 = OpenRoom(False) ' Portuguese, "Qs Húmido": capacity QS1
                       c1.BtNform2cl1.PerformClick()
                       Dim c2 = UI.Forms.Climas2
                       UI.Type(c2.TxTnevap, "1")
                       ' 1 unit: 241-3, 270-3, 303-3 (fan 105: balance 2861.39) and 339-4 (fan 140: 2901.64)
                       Assert.Equal(4, c2.dgGrid1.Rows.Count)
                       UI.Messages.Clear()
                       ' No row is current yet, so the data button refuses with a message and the
                       ' unit's viewer stays hidden.
                       c2.bDadosEvaporadorcl2.PerformClick() ' no unit chosen yet
                       Assert.Equal({"Deve escolher um aparelho!"}, UI.Messages)
                       Assert.False(UI.Forms.ClimasAparelho.Visible)

                       ' Row 3 is 339-4, the only kept unit with a 140 W fan, which is why the
                       ' total becomes 57196 + 140 * 24 = 60556.
                       c2.dgGrid1.CurrentCell = c2.dgGrid1.Rows(3).Cells(1)
                       c2.bDadosEvaporadorcl2.PerformClick()
                       ' Continuar opens the print-data report, which is read from
                       ' ClimasImprimirDados after UI.Run returns.
                       c2.bContinuarcl2.PerformClick()
                   End Sub)
            ' The viewer's Text carries the report file and its parameters as lines; DT_corrigido
            ' is 2901.64 * 10 / 3390 = 8.56, shown as 8.6.
            Dim ap = Params(UI.Run(Function() UI.Forms.ClimasAparelho.CrystalReportViewer1.Text))
            ' DT 2901.64*10/3390 = 8.6; total 57196 + 140*24 = 60556
            Assert.Equal("ap_DT1.rpt|Aparelho=AMBIENTE 339-4|DT_corrigido=8.6|DTmf=60556|Modelo=AMBIENTE 339-4", String.Join("|", ap))

            ' data(0) is the report file. The parameter names are then checked in their exact
            ' order, while the values below are checked with Contains, so their order does not
            ' matter.
            Dim data = Params(UI.Run(Function() UI.Forms.ClimasImprimirDados.CrystalReportViewer1.Text))
            Assert.Equal("ReportClimas.rpt", data(0))
            Assert.Equal("Aparelho|Comprimento|Largura|Altura|CompFinal|LargFinal|AltFinal|Area|Volume|TempInterior|ArRenovacao|Renovacoes|Maquinas|FuncMotoventilador|BalancoTermico|tb1|tb2|tb3|tb4|tb5|tb6|tb7|tbTotal|tb1p|tb2p|tb3p|tb4p|tb5p|tb6p|tb7p|tbTotalp|TempNorte|TempSul|TempTecto|TempChão|TempEste|TempOeste|MatNorte|MatSul|MatTecto|MatChão|MatEste|MatOeste|EspNorte|EspSul|EspTecto|EspChão|EspEste|EspOeste|DTPretendido|DTCorrigido|WNominal|WPretendido|Modelo|Quant|r1|r2|r3|QS|TipoSala|kW-cv|Pessoas|TempoFuncComp|TempoFuncMot|version",
                         String.Join("|", data.Skip(1).Select(Function(p) p.Split("="c)(0))))
            ' inside 5 m + 2*80 mm = 5.16 outside; people 9466, machines 12000, air 17523 in that order;
            ' balance 60556*1.15/24 = 2902; r2 1630 m3/h / 60 = 27.2
            For Each expected In {"Comprimento=5.16", "CompFinal=5", "Area=20", "Volume=60", "BalancoTermico=2902", "tb2=9466", "tb3=12000", "tb4=17523",
                                  "tb6=3360", "tbTotal=60556", "tb4p=28.94", "TempChão=17", "MatChão=Poliuretano", "EspOeste=80", "DTCorrigido=8.6",
                                  "WNominal=3390", "WPretendido=3390", "Quant=1", "r2=27.2", "QS=Selecção Climas: Qs Húmido", "TipoSala=Tipo de Sala: Corredor"}
                ' Each entry must match a whole "name=value" line exactly, so a value formatted
                ' with more decimals would fail.
                Assert.Contains(expected, data)
            Next
        Finally
            ' A viewer is closed only when its m_ field is set.
            UI.Run(Sub()
                       If UI.Forms.m_ClimasAparelho IsNot Nothing Then UI.Forms.ClimasAparelho.Close()
                       If UI.Forms.m_ClimasImprimirDados IsNot Nothing Then UI.Forms.ClimasImprimirDados.Close()
                   End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub MissingMeasureStaysOnClimas1_VoltarKeepsTheRoom_RecomecarStartsAfresh()
        UI.Start("s")
        UI.Run(Sub()
                   Dim c1 = OpenRoom(True)
                   ' Emptying the height must stop Continuar: the message appears and Climas1
                   ' stays shown.
                   c1.txtAltura.Text = ""
                   UI.Messages.Clear()
                   c1.BtNform2cl1.PerformClick()
                   Assert.Equal({"All the measures of the rough are necessary!"}, UI.Messages)
                   Assert.True(c1.Visible)
                   UI.Type(c1.txtAltura, "3")
                   UI.Messages.Clear()
                   UI.Type(c1.TxTtempint, "-")
                   UI.Type(c1.TxTtempint, "12")
                   c1.TxTespiso.Text = ""
                   c1.bMedicoesExt.Checked = True : c1.bMedicoesInt.Checked = True
                   UI.Type(c1.tbTempFuncComp, "") : UI.Type(c1.tbFuncMotores, "")
                   UI.Type(c1.tbTempFuncComp, "24") : UI.Type(c1.tbFuncMotores, "24")
                   c1.BtNform2cl1.PerformClick()
                   Assert.Equal({"Indoor temperature should be between 4ºC and 16ºC!", "Lack of thickness insulation!"}, UI.Messages)
                   c1.TxTespiso.Text = "80"
                   c1.BtNform2cl1.PerformClick()
                   ' Voltar returns to the same Climas1 with its fields kept, so pressing
                   ' Continuar again reproduces the class summary's total of 57196.
                   UI.Forms.Climas2.bVoltarcl2.PerformClick()
                   Assert.True(c1.Visible)
                   Assert.Equal("5", c1.txtComprimento.Text)
                   c1.BtNform2cl1.PerformClick()
                   Assert.Equal("57196", UI.Forms.Climas2.LbLtotal.Text)
                   ' UI.Answer supplies the reply to what the restart button asks. It is cleared
                   ' in Finally so no later prompt receives "OK".
                   UI.Answer = "OK"
                   Try
                       UI.Forms.Climas2.Button2cl2.PerformClick()
                   Finally
                       UI.Answer = Nothing
                   End Try
                   ' Restarting gives a new, empty Climas1 and leaves it as the main form's only
                   ' MDI child, so Climas2 is gone.
                   Assert.NotSame(c1, UI.Forms.Climas1)
                   Assert.True(UI.Forms.Climas1.Visible)
                   Assert.Equal("", UI.Forms.Climas1.txtComprimento.Text)
                   Assert.Equal({"Climas1"}, UI.Forms.Main.MdiChildren.Select(Function(f) f.Name))
               End Sub)
    End Sub

    ''' <summary>The viewer's lines as "name=value", the first one the report file's name.</summary>
    Private Shared Function Params(ByVal text As String) As List(Of String)
        ' Splits on CRLF or LF, drops empty lines, strips "Report: " and tightens " = " to "=".
        ' For example, "Report: ap_DT1.rpt" becomes "ap_DT1.rpt" and "Modelo = AMBIENTE 339-4"
        ' becomes "Modelo=AMBIENTE 339-4".
        Return text.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) l.Replace("Report: ", "").Replace(" = ", "=")).ToList()
    End Function

End Class
