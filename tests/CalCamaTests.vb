''' <summary>
''' Job 6: the cold-room / tunnel calculation (CalCama) as the start menu opens it. Expected figures
''' are worked out from src/Calcam.sql and src/cpsdbci.sql with the formulas of CalCama's Calculate,
''' InsulationLoss and Loads pieces and CalCam.vb; tb1..tb8 are loads / 0.86, the balance is their
''' sum / (tbTempFuncComp - 3), and a model is kept when f * QSm * 0.97 (R449A) lies within ±10 % of
''' (sum + 22 or 24 h * Vent_pot + defrosts * Desc_pot * 1000 / 2) / tbTempFuncComp * (1 + safety margin),
''' f being the CCM factor of the model's correction letter, DTm 5, at the interior temperature.
''' </summary>
Public Class CalCamaTests

    ''' <summary>Starts the program in the language, presses the start-menu button and types the three dimensions.</summary>
    Private Shared Function Open(ByVal lang As String, ByVal button As String, ByVal comp As String, ByVal larg As String, ByVal alt As String) As CalCama
        UI.Start("any-serial")
        Return UI.Run(Function()
                          If lang = "PT" Then UI.Forms.Main.PortuguêsToolStripMenuItem.PerformClick() Else UI.Forms.Main.InglêsToolStripMenuItem.PerformClick()
                          CType(UI.Forms.MenuInicial.Controls(button), Button).PerformClick()
                          Dim c = UI.Forms.CalCama
                          UI.Messages.Clear()
                          UI.Type(c.tbToscoComp, comp) : UI.Type(c.tbToscoLarg, larg) : UI.Type(c.tbToscoAlt, alt)
                          Return c
                      End Function)
    End Function

    ''' <summary>Clicks SELECCIONAR APARELHOS and checks loads, balance, grid models and picture, with no message shown.</summary>
    Private Shared Sub Calculate(ByVal c As CalCama, ByVal tb As Double(), ByVal kcal As Double, ByVal kW As Double, ByVal models As String())
        UI.Run(Sub()
                   Assert.True(c.bCalcular.Visible)
                   c.bCalcular.PerformClick()
                   Assert.Empty(UI.Messages)
                   Dim got = {c.tb1, c.tb2, c.tb3, c.tb4, c.tb5, c.tb6, c.tb7, c.tb8}
                   For i = 0 To 7
                       Assert.Equal(tb(i), got(i), 2)
                   Next
                   Assert.Equal(kcal, CDbl(c.tbBalancoProv_kcal.Text), 2)
                   Assert.Equal(kW, CDbl(c.tbBalancoProv_kW.Text), 2)
                   Assert.Equal(models, c.dgGrid1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Model").Value)).ToArray())
                   Assert.NotNull(c.pbEvaporador.Image)
               End Sub)
    End Sub

    <Fact>
    Public Sub FreezingTunnel_CR_English_MeatPerCycle()
        ' 8 x 6 x 3.5 m inside = 168 m3, 48 m2; CR defaults: 150 mm polyurethane (k = 16/150), 35 °C
        ' outside, -35 inside, insulated floor at 35 - 5, product 10 -> -20 °C, 2 h cycle, load factor
        ' 1.1 (not continuous), very strong service, 24 h; no people, lighting or packaging.
        Dim c = Open("EN", "rbCongRapida", "8", "6", "3.5")
        UI.Run(Sub() UI.Type(c.tbQCAC, "1000"))
        ' tb1: faces (6+0.3)(8+0.3) = 52.29, N/S 6.3*3.8 = 23.94, E/W 8.3*3.8 = 31.54:
        '      24 * 16/150 * (52.29*70 + 52.29*65 + 2*23.94*70 + 2*31.54*70) = 37955.46 -> 44134.25
        ' tb2: QAR = 154.7 * 168^0.4701 = 1720.316; KRAAR(20°C/60%HR, -35) = -0.002*35² + 0.5422*35 + 10.444
        '      = 26.971 -> 1720.316 * 26.971 / 0.86 = 53951.91
        ' tb3: Cow (cp 0.74 / 0.4, latent 54.4, freezes at -1.7): 1000 * 24/2 * 1.1 *
        '      (0.74*11.7 + 54.4 + 0.4*18.3) = 928989.6 -> 1080220.47
        ' balance 1178306.63 / (24-3) = 56109.84 kcal * 0.0011638944 = 65.31 kW
        ' grid: corrections 2..5, CCM row -35, safety 0, no defrosts; Vent_pot 4680 W:
        '      (1178306.63 + 24*4680) / 24 = 53776.11 -> 48.40 < W < 59.15:
        '      GRANDE 8727-6 0.655*82.9*0.97 = 52.67, 9774-6 59.02, TUNEL 8609-6 0.704*80.9*0.97 = 55.24,
        '      RAPIDO 8137-6 0.705*75.7*0.97 = 51.77 (neighbours 47.02, 48.07 / 63.58, 45.00 / 59.49 out)
        Calculate(c, {44134.25, 53951.91, 1080220.47, 0, 0, 0, 0, 0}, 56109.84, 65.31,
                  {"GRANDE/E 8727-6", "GRANDE/E 9774-6", "TUNEL/E 8609-6", "RAPIDO/E 8137-6"})
    End Sub

    <Fact>
    Public Sub FreshStorageRoom_CF_Portuguese_FruitRespires()
        ' 8 x 6 x 3.5 m = 168 m3; CF defaults: 80 mm polyurethane (k = 0.2), 35 °C outside, 0 inside,
        ' insulated floor at 30, product 15 -> 0 °C, load density 250, normal service, 16 h, 1 person
        ' 1 h, 12 W/m2 lighting. Fruta picks Maça (cp 0.87, respiration 1032 / 206) and 2 renewals.
        Dim c = Open("PT", "rbConsFrescos", "8", "6", "3.5")
        UI.Run(Sub()
                   c.cbTipoProduto.SelectedIndex = 3
                   Assert.Equal("Maça", c.cbProduto.Text)
               End Sub)
        ' tb1: faces (6+0.16)(8+0.16) = 50.2656, N/S 6.16*3.66 = 22.5456, E/W 8.16*3.66 = 29.8656:
        '      24 * 0.2 * (50.2656*(35+30) + 2*22.5456*35 + 2*29.8656*35) = 33293.03 -> 38712.83
        ' tb2: (2*168 + 92.685*168^0.4811 = 1090.45) * KRAAR(20°C/60%HR, 0) 10.444 / 0.86 = 17323.07
        ' daily intake 10 % of 168*250 = 4200 kg
        ' tb3: 4200 * 0.87 * 15 = 54810 -> 63732.56
        ' tb4: 4200 * 1032/1000 + (42000-4200)/100000 * 100 * 206 = 4334.4 + 7786.8 -> 14094.42
        ' tb6: 1 * FactorCP(0) 232.25 * 1 -> 270.06; tb8: 12 * 0.86 * 1 * 48 -> 576
        ' balance 134708.94 / (16-3) = 10362.23 kcal = 12.06 kW
        ' grid: corrections other than 4, 5; CCM row 0; 22 h fans, 2 defrosts, safety 10 %, e.g.
        '      CUBICO 1309-4 (D5 0.804): (134708.94 + 22*640 + 2*7200/2)/16*1.1 = 10724.24 -> 9.65 > 0.804*12.3*0.97 = 9.59, out;
        '      in: CUBICO 1466-4 10.76, 1642-4 12.01 (< 12.34); GELO 1415-4 (G5 0.787) 10.08, 1627-4 11.53;
        '      out: PLANO 1129-4 8.43, CUBICO 1169-4 8.58, 1839-4 13.49 > 12.42, GELO 1231-3 8.70, 1872-3 13.28
        Calculate(c, {38712.83, 17323.07, 63732.56, 14094.42, 0, 270.06, 0, 576}, 10362.23, 12.06,
                  {"CUBICO/E 1466-4", "CUBICO/E 1642-4", "GELO/E 1415-4", "GELO/E 1627-4"})

        ' Pumped NH3 reads the DTm sheet under DT1 too, so both select the same models at the same DT.
        Dim pumped = Function(selection As String)
                         c.cbSeleccao.SelectedIndex = c.cbSeleccao.FindStringExact(selection)
                         c.cbGas.SelectedIndex = c.cbGas.FindStringExact("NH3 (Bombado)")
                         c.cbDTm.Text = "5"
                         c.bCalcular.PerformClick()
                         Return c.dgGrid1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Model").Value)).ToArray()
                     End Function
        Dim withDTm = UI.Run(Function() pumped("DTm"))
        Assert.NotEmpty(withDTm)
        Assert.Equal(withDTm, UI.Run(Function() pumped("DT1")))
    End Sub

    <Fact>
    Public Sub FrozenStorageWithProductToFreeze_CCEP_English()
        ' 10 x 5 x 4 m = 200 m3, 50 m2; CCEP defaults: 100 mm polyurethane (k = 0.16), 35 °C outside,
        ' -20 inside, floor at 30, product -10 -> -20 °C, density 450, strong service, 18 h.
        ' Fish picks Hake (cp 0.84 / 0.44, latent 64); 500 kg a day enter unfrozen.
        Dim c = Open("EN", "rbConsCongEntProduto", "10", "5", "4")
        UI.Run(Sub()
                   c.cbTipoProduto.SelectedIndex = 1
                   Assert.Equal("Hake", c.cbProduto.Text)
                   UI.Type(c.tbQPCONG, "500")
               End Sub)
        ' tb1: faces (5+0.2)(10+0.2) = 53.04, N/S 5.2*4.2 = 21.84, E/W 10.2*4.2 = 42.84:
        '      24 * 0.16 * (53.04*55 + 53.04*50 + 2*21.84*55 + 2*42.84*55) = 48706.56 -> 56635.53
        ' tb2: 119.96 * 200^0.4638 = 1400.39; KRAAR(20°C/60%HR, -20) = -0.8 + 10.844 + 10.444 = 20.488 -> 33362.25
        ' tb3: intake 10 % of 200*450 = 9000: 9000*0.44*10 + 500*(64 + 0.44*15) = 39600 + 35300 -> 87093.02
        ' tb6: FactorCP(-20) = -1.32 + 104.334 + 232.25 = 335.264 -> 389.84; tb8: 12 * 50 = 600
        ' balance 178080.64 / (18-3) = 11872.04 kcal = 13.82 kW
        ' grid: corrections 1, 2, 3, 6; CCM row -20; e.g. GRANDE 2000-2 (C5 0.729):
        '      (178080.64 + 22*900 + 2*12000/2)/18*1.1 = 12826.04 -> 11.54 < 0.729*19*0.97 = 13.44 < 14.11;
        '      CUBICO (D5 0.715) 1839-4 12.00, 2060-4 13.45; GELO (G5 0.709) 1872-3 11.97, 2152-4 13.75;
        '      out: GRANDE 2240-2 15.06 > 14.2, CUBICO 1642-4 10.68 < 11.35, 2307-4 15.05, GELO 1627-4 10.38, 2475-3 15.82
        Calculate(c, {56635.53, 33362.25, 87093.02, 0, 0, 389.84, 0, 600}, 11872.04, 13.82,
                  {"GRANDE/E 2000-2", "CUBICO/E 1839-4", "CUBICO/E 2060-4", "GELO/E 1872-3", "GELO/E 2152-4"})
    End Sub

    <Fact>
    Public Sub RefusedEntries_HideTheButtonOrAreFlagged_AndThrowNothing()
        Dim c = Open("EN", "rbConsFrescos", "8", "6", "3.5")
        UI.Run(Sub()
                   Assert.True(c.bCalcular.Visible)
                   UI.Type(c.tbToscoComp, "0")
                   Assert.False(c.bCalcular.Visible)
                   UI.Type(c.tbToscoComp, "8")
                   UI.Type(c.tbToscoLarg, "100")
                   Assert.False(c.bCalcular.Visible)
                   UI.Messages.Clear()
                   UI.Type(c.tbNumRenovAuto, "-")
                   Assert.Equal({"The number of Automatic Renewals must be greater than 0!"}, UI.Messages)
                   UI.Type(c.tbFuncMotores, "")
                   UI.Type(c.tbDescongelacaoDiaria, "4")
                   Assert.Equal("", c.tbFuncMotores.Text)
                   c.cbDescongelacao.Text = "Air Circulation" : c.cbDescongelacao.Text = "Electrical"
                   Assert.Equal("", c.tbDescongelacaoDiaria.Text)
                   UI.Type(c.tbDescongelacaoDiaria, ".") : UI.Type(c.tbFuncMotores, "20")
                   Assert.Equal(".", c.tbDescongelacaoDiaria.Text)
                   For Each box In {c.tbExterior, c.tbInterior, c.tbMaxEntProd, c.tbMedProdFimCiclo}
                       Dim kept = box.Text
                       UI.Type(box, "-")
                       Assert.Equal("", box.Text)
                       UI.Type(box, kept)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub HeightZero_IsRefusedAsLengthAndWidthAre()
        Dim c = Open("PT", "rbConsCongelados", "8", "6", "0")
        UI.Run(Sub()
                   Assert.Equal({"O valor da altura do tosco deve ser superior a 0!"}, UI.Messages)
                   Assert.Equal("", c.tbToscoAlt.Text)
                   Assert.False(c.bCalcular.Visible)
                   UI.Messages.Clear()
                   c.bCalcular.PerformClick()
                   Assert.Equal(0.0, c.tb1)
                   Assert.Equal(0, c.dgGrid1.Rows.Count)
               End Sub)
    End Sub

End Class
