''' <summary>
''' Job 7: the dialogs CalCama opens hand their values back and change the result, and refuse the
''' mistaken input they check for. Room: fresh storage (CF), 8 x 6 x 3.5 m measured inside, with the
''' form's defaults: inside 0 °C, outside 35 °C, polyurethane 80 mm (k = 16 / 80 = 0.2), insulated
''' floor at 35 - 5 = 30 °C, load density 250 kg/m3 (daily intake 168 m3 x 250 x 10 % = 4200 kg),
''' cow (specific heat 0.74), product in at 15 °C. Each load is kcal/day / 0.86.
''' Insulation (calc_PerdasIsolamento, one thickness e = 0.08 m): ceiling and floor (6 + 2e)(8 + 2e) = 50.2656 m2,
''' north and south (6 + 2e)(3.5 + 2e) = 22.5456 m2, east and west (8 + 2e)(3.5 + 2e) = 29.8656 m2; so
''' tb1 = 24 x 0.2 x (50.2656 x (35 + 30) + 2 x 22.5456 x 35 + 2 x 29.8656 x 35) / 0.86 = 38712.83.
''' </summary>
Public Class CalCamaDialogTests

    Private Shared Function CalculatedRoom(Optional ByVal portuguese As Boolean = False) As CalCama
        Dim main = UI.Start("any-serial")
        Return UI.Run(Function()
                          If portuguese Then main.PortuguêsToolStripMenuItem.PerformClick()
                          UI.Forms.MenuInicial.rbConsFrescos.PerformClick()
                          Dim c = UI.Forms.CalCama
                          UI.Type(c.tbToscoComp, "8") : UI.Type(c.tbToscoLarg, "6") : UI.Type(c.tbToscoAlt, "3.5")
                          c.bCalcular.PerformClick()
                          UI.Messages.Clear()
                          Return c
                      End Function)
    End Function

    ''' <summary>Opens a dialog with the button, letting answer fill it, then returns what read tells.</summary>
    Private Shared Function WithDialog(Of T)(ByVal c As CalCama, ByVal button As Button, ByVal answer As Action(Of Form), ByVal read As Func(Of T)) As T
        UI.OnDialog = answer
        Try
            Return UI.Run(Function()
                              If TypeOf button.Parent Is TabPage Then c.TabControl1.SelectedTab = CType(button.Parent, TabPage)
                              UI.Messages.Clear()
                              button.PerformClick()
                              Return read()
                          End Function)
        Finally
            UI.OnDialog = Nothing
        End Try
    End Function

    ''' <summary>Selects the first tab again and presses SELECCIONAR APARELHOS, as a person does after a dialog that does not recalculate.</summary>
    Private Shared Sub Recalculate(ByVal c As CalCama)
        UI.Run(Sub()
                   c.TabControl1.SelectTab("DadosGerais")
                   c.bCalcular.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub OutsideTemperaturePerFace_RefusesFourDigitsAndChangesTheWallLoss()
        Dim c = CalculatedRoom()
        Dim refused As String = Nothing
        Dim tb1 = WithDialog(c, c.bTempExterior2,
                             Sub(f)
                                 Dim d = CType(f, Temp_Exterior_NaoUniforme)
                                 UI.Type(d.tbTempSul, "1234")
                                 refused = d.tbTempSul.Text
                                 UI.Type(d.tbTempSul, "35")
                                 UI.Type(d.tbTempNorte, "45")
                                 d.Button4tenu.PerformClick()
                             End Sub,
                             Function() c.tb1)
        Assert.Equal({"Valor Inválido!"}, UI.Messages)
        Assert.Equal("", refused)
        ' North 10 °C warmer: 38712.83 + 22.5456 x 0.2 x 10 x 24 / 0.86 = 39971.19
        Assert.Equal(39971.19, tb1)
    End Sub

    ''' <summary>
    ''' In English, with the floor not insulated (k 1.42 at a fixed 17 °C): north "No Insulation" (k 1.42),
    ''' south polystyrene (k 28 / 80 = 0.35). The floor stays not insulated, and the thickness dialog
    ''' then offers 0 mm for the uninsulated north face.
    ''' </summary>
    <Fact>
    Public Sub InsulationPerFace_ChangesTheLossAndKeepsUninsulatedFacesInEnglish()
        Dim c = CalculatedRoom()
        UI.Run(Sub() c.cbTipoConstrucao.SelectedIndex = 0)
        UI.Messages.Clear()
        Dim floor As String = Nothing
        Dim tb1 = WithDialog(c, c.bIsol2,
                             Sub(f)
                                 Dim d = CType(f, Isol_NaoUniforme)
                                 floor = d.cbIsolChao.Text
                                 d.cbIsolNorte.Text = "No Insulation"
                                 d.cbIsolSul.Text = "Polystyrene - 24 kg/m3"
                                 d.Button4inu.PerformClick()
                             End Sub,
                             Function() c.tb1)
        ' 24 x (50.2656 x (0.2 x 35 + 1.42 x 17) + 22.5456 x (1.42 + 0.35) x 35 + 2 x 29.8656 x 0.2 x 35) / 0.86 = 94328.07
        Assert.Equal("No Insulation", floor)
        Assert.Equal(94328.07, tb1)
        Assert.Equal(0, UI.Run(Function() c.cbTipoConstrucao.SelectedIndex))
        Assert.Equal({"Insulation thickness will be changed to 0!"}, UI.Messages)

        Dim offered As String = Nothing
        Dim north = WithDialog(c, c.bEsp2,
                               Sub(f)
                                   Dim d = CType(f, Esp_NaoUniforme)
                                   offered = d.tbEspNorte.Text
                                   UI.Type(d.tbEspOeste, "0")
                                   d.Button4enu.PerformClick()
                               End Sub,
                               Function() c.MatNorte)
        Assert.Equal("0", offered)
        Assert.Equal("No Insulation", north)
        ' West at 0 mm is uninsulated too, and the result shown already counts it so.
        tb1 = UI.Run(Function() c.tb1)
        Recalculate(c)
        Assert.Equal(UI.Run(Function() c.tb1), tb1)

        ' Insulating the north face again gives it the room's thickness, and the result shown already counts it.
        tb1 = WithDialog(c, c.bIsol2, Sub(f)
                                          Dim d = CType(f, Isol_NaoUniforme)
                                          d.cbIsolNorte.Text = "Polystyrene - 24 kg/m3"
                                          d.Button4inu.PerformClick()
                                      End Sub, Function() c.tb1)
        Recalculate(c)
        Assert.Equal(UI.Run(Function() c.tb1), tb1)
    End Sub

    <Fact>
    Public Sub ThicknessPerFace_RefusesUnder10mmAndChangesTheLoss()
        Dim c = CalculatedRoom()
        Dim refused As String = Nothing
        Dim tb1 = WithDialog(c, c.bEsp2,
                             Sub(f)
                                 Dim d = CType(f, Esp_NaoUniforme)
                                 UI.Type(d.tbEspSul, "5")
                                 refused = d.tbEspSul.Text
                                 UI.Type(d.tbEspSul, "80")
                                 UI.Type(d.tbEspNorte, "100")
                                 d.Button4enu.PerformClick()
                             End Sub,
                             Function() c.tb1)
        Assert.Equal("Espessura de isolamento deve ser superior a 10mm!", UI.Messages(0))
        Assert.Equal("10", refused)
        ' North 100 mm (k 0.16): ceiling and floor (6 + 0.16)(8 + 0.18) = 50.3888, east and west (8 + 0.18) x 3.66 = 29.9388;
        ' 24 x (50.3888 x 0.2 x 65 + 22.5456 x (0.16 + 0.2) x 35 + 2 x 29.9388 x 0.2 x 35) / 0.86 = 37905.27
        Assert.Equal(37905.27, tb1)
    End Sub

    <Fact>
    Public Sub Packaging_OtherPackagingIsHandedBackAndMistakesRefused()
        Dim c = CalculatedRoom()
        Dim stayedOpen As Boolean
        WithDialog(c, c.cboxProdEmbalado,
                   Sub(f)
                       If TypeOf f Is Embalagem_outra Then
                           Dim o = CType(f, Embalagem_outra)
                           UI.Type(o.tbCPEMB, "0.05")
                           UI.Type(o.tbOutraEmbalagem, "Crate") : UI.Type(o.tbCPEMB, "0.5")
                           o.Button4doe.PerformClick()
                           Return
                       End If
                       Dim d = CType(f, Embalagem)
                       d.tbPESPTP.Text = ""
                       d.Button4dde.PerformClick()
                       d.tbPESPTP.Text = "0"
                       d.Button4dde.PerformClick()
                       stayedOpen = d.Visible
                       d.rbOutraEmbalagem.PerformClick()
                       UI.Type(d.tbPESPTP, "10")
                       d.Button4dde.PerformClick()
                   End Sub,
                   Function() 0)
        Assert.Equal("Crate", UI.Run(Function() c.cbProdEmbalado))
        Assert.True(stayedOpen)
        Assert.Equal("A percentagem da embalagem no peso total do produto deve ser superior a 0!", UI.Messages(0))
        Assert.Contains("O valor do Calor Específico deve ser maior que 0!", UI.Messages)
        Recalculate(c)
        ' 10 % of the 4200 kg is packaging: product 3780 x 0.74 x 15 / 0.86 = 48788.37, packaging 420 x 0.5 x 15 / 0.86 = 3662.79
        Assert.Equal({48788.37, 3662.79}, UI.Run(Function() {c.tb3, c.tb5}))
    End Sub

    <Fact>
    Public Sub Packaging_InATunnelAddsThePackagingsHeat()
        UI.Start("any-serial")
        Dim c = UI.Run(Function()
                           UI.Forms.MenuInicial.rbArrefRapido.PerformClick()
                           Dim r = UI.Forms.CalCama
                           UI.Type(r.tbToscoComp, "8") : UI.Type(r.tbToscoLarg, "6") : UI.Type(r.tbToscoAlt, "3.5")
                           UI.Type(r.tbQCAC, "1000") : UI.Type(r.tbDCICLO, "2")
                           Return r
                       End Function)
        WithDialog(c, c.cboxProdEmbalado,
                   Sub(f)
                       Dim d = CType(f, Embalagem)
                       UI.Type(d.tbPESPTP, "10")
                       d.Button4dde.PerformClick()
                   End Sub,
                   Function() 0)
        Recalculate(c)
        ' 1000 kg a 2 h cycle, load factor 1.1, 35 -> 0 °C, 10 % cardboard (0.32): product 1000 x 24 / 2 x 90 % x 1.1 x 0.74 x 35 / 0.86 = 357781.40,
        ' packaging 1000 x 24 / 2 x 10 % x 1.1 x 0.32 x 35 / 0.86 = 17190.70
        Assert.Equal({357781.4, 17190.7}, UI.Run(Function() {c.tb3, c.tb5}))
    End Sub

    <Fact>
    Public Sub Machines_RefuseNoPowerOrHoursOutside1To24AndAddTheirLoad()
        Dim c = CalculatedRoom()
        Dim stayedOpen As Boolean
        Dim tb7 = WithDialog(c, c.cbMaquinas,
                             Sub(f)
                                 Dim d = CType(f, Maquina)
                                 UI.Type(d.tbNHUED, "10")
                                 d.Button4m.PerformClick()
                                 stayedOpen = d.Visible
                                 UI.Type(d.tbPOTEMP, "2") : UI.Type(d.tbNHUED, "30")
                                 d.Button4m.PerformClick()
                                 stayedOpen = stayedOpen And d.Visible
                                 UI.Type(d.tbNHUED, "10")
                                 d.Button4m.PerformClick()
                             End Sub,
                             Function() c.tb7)
        Assert.True(stayedOpen)
        Assert.Equal({"O valor de potência deve ser superior a 0!", "A utilização diária deve ser superior a 0h e menor que 24h!"}, UI.Messages)
        ' 2 kW x 1000 x 10 h x 0.86 / 0.86
        Assert.Equal(20000, tb7)
    End Sub

    <Fact>
    Public Sub DailyIntake_RefusesMoreThanTheCapacityAndChangesTheProductLoad()
        Dim c = CalculatedRoom()
        Dim refused As String = Nothing
        Dim shown = WithDialog(c, c.Button4,
                               Sub(f)
                                   Dim d = CType(f, Nova_CapacArmazenagem)
                                   UI.Type(d.tbEntDiariaStandard10a, "42001")
                                   d.Button4ca.PerformClick()
                                   refused = d.tbEntDiariaStandard10a.Text
                                   UI.Type(d.tbEntDiariaStandard10a, "2100")
                                   d.Button4ca.PerformClick()
                               End Sub,
                               Function() c.Label9.Text)
        Assert.Equal({"Capacidade de entrada diária não pode exceder a capacidade máxima!"}, UI.Messages)
        Assert.Equal("", refused)
        Assert.Equal("5 %(kg)", shown)
        ' 2100 kg x 0.74 x 15 / 0.86
        Assert.Equal(27104.65, UI.Run(Function() c.tb3))
    End Sub

    <Fact>
    Public Sub LoadDensity_ChangesTheDailyIntakeAndTheProductLoad()
        Dim c = CalculatedRoom()
        Dim intake = WithDialog(c, c.rbDensCarga,
                                Sub(f)
                                    Dim d = CType(f, Nova_DensCarga)
                                    UI.Type(d.tbDensCarga, "300")
                                    d.Button4dc.PerformClick()
                                End Sub,
                                Function() c.cbDensCarga.Text & " " & c.tbEntDiariaStandard10.Text)
        ' 168 m3 x 300 kg/m3 x 10 %
        Assert.Equal("300 5040", intake)
        ' 5040 kg x 0.74 x 15 / 0.86
        Assert.Equal(65051.16, UI.Run(Function() c.tb3))
    End Sub

End Class
