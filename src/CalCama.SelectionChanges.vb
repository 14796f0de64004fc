' Keeps the chamber form's per-surface insulation materials (MatNorte to MatChao) and thicknesses
' (EspNorte to EspChao) in line with the chosen insulation, construction type and measurement
' mode. Every text test compares against Portuguese or English literals picked by Main.language,
' so both spellings must match the combo items exactly. Volume and area are refilled through
' Arranque.oCalCam whenever all three tosco dimension boxes hold text. Most handlers finish with
' bCalcular.PerformClick, guarded by calculado or entrada, so edits only rerun the calculation
' once those flags are set. Several handlers set control values that raise other handlers here,
' such as cbTipoConstrucao.SelectedIndex or bMedicoesInt.Checked.
Partial Public Class CalCama
    Inherits System.Windows.Forms.Form

    ' Isolamento não uniforme

    Private Sub bIsol2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bIsol2.Click
        ' The five wall and ceiling materials start from the uniform material, and they keep it
        ' unless the dialog below is confirmed.
        MatNorte = cbIsolamento.Text
        MatSul = cbIsolamento.Text
        MatEste = cbIsolamento.Text
        MatOeste = cbIsolamento.Text
        MatTecto = cbIsolamento.Text

        ' The floor gets the material only for the insulated-floor construction text. Any other
        ' construction text leaves the floor as "Sem Isolamento" ("No Insulation").
        If cbTipoConstrucao.Text = "Painel com Chão Isolado" Or cbTipoConstrucao.Text = "Floor Panel insulated" Then
            MatChao = cbIsolamento.Text
        ElseIf Main.language = "PT" Then
            MatChao = "Sem Isolamento"
        Else
            MatChao = "No Insulation"
        End If
        ' temp holds the insulated-floor construction text in the active language. It is used
        ' further down to spot a floor left without material under that construction.
        Dim temp As String

        If Main.language = "PT" Then
            temp = "Painel com Chão Isolado"
        Else
            temp = "Floor Panel insulated"
        End If
        ' ShowDialog blocks until the non-uniform dialog is dismissed. Its per-surface combo texts
        ' are copied only when Isol is True afterwards.
        Isol_NaoUniforme.ShowDialog()
        If Isol = True Then
            MatNorte = Isol_NaoUniforme.cbIsolNorte.Text
            MatSul = Isol_NaoUniforme.cbIsolSul.Text
            MatEste = Isol_NaoUniforme.cbIsolEste.Text
            MatOeste = Isol_NaoUniforme.cbIsolOeste.Text
            MatTecto = Isol_NaoUniforme.cbIsolTecto.Text
            MatChao = Isol_NaoUniforme.cbIsolChao.Text
            ' With per-surface materials in force, the uniform combo and its label are disabled.
            ' bIsol2 is highlighted instead of bIsol to show the non-uniform mode.
            cbIsolamento.Enabled = False
            Label6.Enabled = False
            bIsol2.BackColor = Color.LightCyan
            bIsol.BackColor = Color.Transparent
        End If
        ' Any empty dimension box skips this. Otherwise volume and area are rounded to two
        ' decimals before display.
        If tbToscoComp.Text <> "" And tbToscoLarg.Text <> "" And tbToscoAlt.Text <> "" Then
            tbVolume.Text = Math.Round(CDec(Arranque.oCalCam.CalculaVolume(tbToscoComp.Text, tbToscoLarg.Text, tbToscoAlt.Text)), 2)
            tbArea.Text = Math.Round(CDec(Arranque.oCalCam.CalculaArea(tbToscoComp.Text, tbToscoLarg.Text)), 2)
        End If
        ' The dialog is closed only after its combo texts have been read above.
        Isol_NaoUniforme.Close()

        If Main.language = "PT" Then
            ' A floor without material cannot keep the insulated-floor construction, so index 0 is
            ' selected. If the index actually changes, this raises
            ' cbTipoConstrucao_SelectedIndexChanged.
            If MatChao = "Sem Isolamento" And cbTipoConstrucao.Text = temp Then
                MsgBox("Espessura de Isolamento do chão vai ser alterada para 0!")
                cbTipoConstrucao.SelectedIndex = 0
            End If
            ' One message covers all walls and the ceiling. Each surface whose material is "Sem
            ' Isolamento" then has its thickness zeroed.
            If MatTecto = "Sem Isolamento" Or MatNorte = "Sem Isolamento" Or MatSul = "Sem Isolamento" _
                                                Or MatOeste = "Sem Isolamento" Or MatEste = "Sem Isolamento" Then
                MsgBox("Espessura de Isolamento vai ser alterada para 0!")
                If MatTecto = "Sem Isolamento" Then EspTecto = 0
                If MatNorte = "Sem Isolamento" Then EspNorte = 0
                If MatSul = "Sem Isolamento" Then EspSul = 0
                If MatOeste = "Sem Isolamento" Then EspOeste = 0
                If MatEste = "Sem Isolamento" Then EspEste = 0
            End If
            ' This is the reverse case: a surface with a material but zero thickness takes the
            ' uniform thickness. For example, with EspChao = 0, a polyurethane floor and
            ' tbEspessura "80", EspChao becomes 80 and construction index 1 is selected.
            ' tbEspessura must hold numeric text for CDbl here.
            If EspChao = 0 And MatChao <> "Sem Isolamento" Then
                MsgBox("Espessura de Isolamento do chão será alterada!")
                EspChao = CDbl(tbEspessura.Text)
                cbTipoConstrucao.SelectedIndex = 1
            End If
            If EspTecto = 0 And MatTecto <> "Sem Isolamento" Then
                MsgBox("Espessura de Isolamento do tecto será alterada!")
                EspTecto = CDbl(tbEspessura.Text)
            End If
            If EspNorte = 0 And MatNorte <> "Sem Isolamento" Then
                MsgBox("Espessura de Isolamento norte será alterada!")
                EspNorte = CDbl(tbEspessura.Text)
            End If
            If EspSul = 0 And MatSul <> "Sem Isolamento" Then
                MsgBox("Espessura de Isolamento sul será alterada!")
                EspSul = CDbl(tbEspessura.Text)
            End If
            If EspOeste = 0 And MatOeste <> "Sem Isolamento" Then
                MsgBox("Espessura de Isolamento oeste será alterada!")
                EspOeste = CDbl(tbEspessura.Text)
            End If
            If EspEste = 0 And MatEste <> "Sem Isolamento" Then
                MsgBox("Espessura de Isolamento este será alterada!")
                EspEste = CDbl(tbEspessura.Text)
            End If
        Else
            ' The English branch repeats the Portuguese rules with "No Insulation" as the
            ' empty-material text.
            If MatChao = "No Insulation" And cbTipoConstrucao.Text = temp Then
                MsgBox("Insulation thickness of the floor will be changed to 0!")
                cbTipoConstrucao.SelectedIndex = 0
            End If
            If MatTecto = "No Insulation" Or MatNorte = "No Insulation" Or MatSul = "No Insulation" _
                                                Or MatOeste = "No Insulation" Or MatEste = "No Insulation" Then
                MsgBox("Insulation thickness will be changed to 0!")
                If MatTecto = "No Insulation" Then EspTecto = 0
                If MatNorte = "No Insulation" Then EspNorte = 0
                If MatSul = "No Insulation" Then EspSul = 0
                If MatOeste = "No Insulation" Then EspOeste = 0
                If MatEste = "No Insulation" Then EspEste = 0
            End If
            If EspChao = 0 And MatChao <> "No Insulation" Then
                MsgBox("Insulation thickness floor will be changed!")
                EspChao = CDbl(tbEspessura.Text)
                cbTipoConstrucao.SelectedIndex = 1
            End If
            If EspTecto = 0 And MatTecto <> "No Insulation" Then
                MsgBox("Insulation thickness ceiling will be changed!")
                EspTecto = CDbl(tbEspessura.Text)
            End If
            If EspNorte = 0 And MatNorte <> "No Insulation" Then
                MsgBox("Insulation thickness north will be changed!")
                EspNorte = CDbl(tbEspessura.Text)
            End If
            If EspSul = 0 And MatSul <> "No Insulation" Then
                MsgBox("Insulation thickness south will be changed!")
                EspSul = CDbl(tbEspessura.Text)
            End If
            If EspOeste = 0 And MatOeste <> "No Insulation" Then
                MsgBox("Insulation thickness west will be changed!")
                EspOeste = CDbl(tbEspessura.Text)
            End If
            If EspEste = 0 And MatEste <> "No Insulation" Then
                MsgBox("Insulation thickness east will be changed!")
                EspEste = CDbl(tbEspessura.Text)
            End If
        End If
        ' The recalculation runs after the thickness corrections above, so the results shown take
        ' them in.
        If calculado = True Then bCalcular.PerformClick()

    End Sub

    Private Sub cbTipoTunel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTipoTunel.SelectedIndexChanged
        Dim notcont As String

        If Main.language = "PT" Then
            notcont = "Não Contínuo"
        Else
            notcont = "Not Continuous"
        End If

        ' A non-continuous tunnel enables the factor box with a default of 1.1. Any other tunnel
        ' type locks the factor at 1.
        If cbTipoTunel.Text = notcont Then
            tbFACCAR.Enabled = True
            ' The decimal mark follows separator, so the default text is written as "1,1" or "1.1"
            ' to suit the separator in use.
            If separator = "," Then
                tbFACCAR.Text = "1,1"
            Else
                tbFACCAR.Text = "1.1"
            End If
        Else
            tbFACCAR.Enabled = False
            tbFACCAR.Text = "1"
        End If
        If calculado = True Then bCalcular.PerformClick()
    End Sub

    Private Sub bMedicoesExt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bMedicoesExt.CheckedChanged
        ' Changing the measurement mode clears denscarga_calculado.
        ' cbTipoConstrucao_SelectedIndexChanged sets that flag again after it refills the
        ' storage-capacity boxes.
        denscarga_calculado = False
        bMedicoesExt.BackColor = Color.LightSteelBlue
        bMedicoesInt.BackColor = Color.Transparent

        If tbToscoComp.Text <> "" And tbToscoLarg.Text <> "" And tbToscoAlt.Text <> "" Then
            tbVolume.Text = Math.Round(CDec(Arranque.oCalCam.CalculaVolume(tbToscoComp.Text, tbToscoLarg.Text, tbToscoAlt.Text)), 2)
            tbArea.Text = Math.Round(CDec(Arranque.oCalCam.CalculaArea(tbToscoComp.Text, tbToscoLarg.Text)), 2)
        End If
        If calculado = True Then bCalcular.PerformClick()
    End Sub

    ''' <summary>
    ''' This mirrors bMedicoesExt_CheckedChanged with the highlight on the interior button. Volume
    ''' and area are recomputed the same way.
    ''' </summary>
    Private Sub bMedicoesInt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bMedicoesInt.CheckedChanged
        denscarga_calculado = False
        bMedicoesInt.BackColor = Color.LightSteelBlue
        bMedicoesExt.BackColor = Color.Transparent
        If tbToscoComp.Text <> "" And tbToscoLarg.Text <> "" And tbToscoAlt.Text <> "" Then
            tbVolume.Text = Math.Round(CDec(Arranque.oCalCam.CalculaVolume(tbToscoComp.Text, tbToscoLarg.Text, tbToscoAlt.Text)), 2)
            tbArea.Text = Math.Round(CDec(Arranque.oCalCam.CalculaArea(tbToscoComp.Text, tbToscoLarg.Text)), 2)
        End If
        If calculado = True Then bCalcular.PerformClick()
    End Sub

    Private Sub cbSeleccao_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSeleccao.SelectedIndexChanged
        If Main.language = "PT" Then
            L1Label2.Text = "Temp. Interior (ºC)"
        Else
            L1Label2.Text = "Interior Temp. (ºC)"
        End If
        ' PassouNoGas is cleared before carrega_gas runs for the new selection.
        PassouNoGas = False
        carrega_gas()
    End Sub

    Private Sub tbMargemCalculo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbMargemCalculo.Leave
        If tbMargemCalculo.Text <> "" Then
            ' The accepted range is 0 to 100 inclusive, and OrElse keeps CDbl from running on
            ' non-numeric text. For example, "150" fails, while "12,5" passes when the comma is
            ' the separator. On failure the box turns silver and takes the focus back.
            If Not IsNumeric(tbMargemCalculo.Text) OrElse (CDbl(tbMargemCalculo.Text) < 0 Or CDbl(tbMargemCalculo.Text) > 100) Then
                tbMargemCalculo.BackColor = Color.Silver
                tbMargemCalculo.Focus()
                If Main.language = "PT" Then
                    MsgBox("O valor da margem de cálculo deve estar entre 0 ou 100!")
                Else
                    MsgBox("The calculation margin value must be between 0 and 100!")
                End If
            Else
                tbMargemCalculo.BackColor = Color.GhostWhite
                If calculado = True Then bCalcular.PerformClick()
            End If
        Else
            ' An empty margin is also refused, with the same silver background and focus return.
            If Main.language = "PT" Then
                MsgBox("É necessário introduzir a margem de cálculo!")
            Else
                MsgBox("You need to enter the calculation margin!")
            End If
            tbMargemCalculo.BackColor = Color.Silver
            tbMargemCalculo.Focus()
        End If
    End Sub

    Private Sub tbMargemCalculo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbMargemCalculo.KeyPress
        ' An empty box accepts only digits and backspace (Chr(8)), so the text can never start
        ' with the separator.
        If tbMargemCalculo.Text = "" Then
            If Char.IsNumber(e.KeyChar) = False And CStr(e.KeyChar) <> Chr(8) Then
                e.Handled = True
            End If
        Else
            ' Each pass tests the whole text, so the separator key is accepted only while no
            ' separator is present. For example, with separator ",", typing "," after "12" is
            ' allowed, but after "12,5" it is blocked.
            For a = 0 To tbMargemCalculo.Text.Length - 1 Step 1
                If tbMargemCalculo.Text.Contains(separator) Then
                    If Char.IsNumber(e.KeyChar) = False And CStr(e.KeyChar) <> Chr(8) Then
                        e.Handled = True
                    End If
                Else
                    If Char.IsNumber(e.KeyChar) = False And CStr(e.KeyChar) <> Chr(8) And CStr(e.KeyChar) <> separator Then
                        e.Handled = True
                    End If
                End If
            Next
        End If
    End Sub

    Private Sub tbMargemCalculo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbMargemCalculo.Click
        ' Selecting all on click lets the next keystrokes replace the whole margin.
        tbMargemCalculo.SelectAll()
    End Sub

    Private Sub cbProduto_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbProduto.SelectedIndexChanged
        ' This group of handlers recalculates on the entrada flag rather than on calculado.
        If entrada = True Then
            bCalcular.PerformClick()
        End If
    End Sub

    Private Sub tbEntDiariaStandard10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEntDiariaStandard10.TextChanged
        If entrada = True Then
            bCalcular.PerformClick()
        End If
    End Sub

    Private Sub cbTempArHumidade_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTempArHumidade.SelectedIndexChanged
        If entrada = True Then
            bCalcular.PerformClick()
        End If
    End Sub

    Private Sub cboxManual_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxManual.CheckedChanged
        ' manual simply mirrors the checkbox state before any recalculation.
        If cboxManual.Checked = True Then
            manual = True
        Else
            manual = False
        End If
        If entrada = True Then
            bCalcular.PerformClick()
        End If
    End Sub

    Private Sub cbIsolamento_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbIsolamento.SelectedIndexChanged
        Dim semisol As String

        If Main.language = "PT" Then
            semisol = "Sem Isolamento"
        Else
            semisol = "No Insulation"
        End If

        ' "No insulation" for the whole chamber zeroes the thickness text and forces interior
        ' measurements. Setting bMedicoesInt.Checked can raise its handler, which recomputes
        ' volume and area. Selecting construction index 0 can raise
        ' cbTipoConstrucao_SelectedIndexChanged, whose else branch then zeroes every surface
        ' thickness, because sem_isol_tudo and the combo text are already set.
        If cbIsolamento.Text = semisol Then
            sem_isol_tudo = True
            tbEspessura.Text = 0
            tbEspessura.Enabled = False
            bMedicoesInt.Checked = True
            bMedicoesExt.Enabled = False
            cbTipoConstrucao.SelectedIndex = 0
            cbTipoConstrucao.Enabled = False
            bIsol2.Enabled = False
            bEsp2.Enabled = False
            bEsp.Enabled = False
            bEsp.BackColor = Color.Transparent
            bEsp2.BackColor = Color.Transparent
        Else
            ' Any real material re-enables construction, thickness and non-uniform controls after
            ' atribui_espessura runs.
            sem_isol_tudo = False
            atribui_espessura()
            tbEspessura.Enabled = True
            bMedicoesExt.Enabled = True
            cbTipoConstrucao.Enabled = True
            bIsol2.Enabled = True
            bEsp2.Enabled = True
            bEsp.Enabled = True
            bEsp.BackColor = Color.LightCyan
            cbIsolamento.Enabled = True
        End If
        ' Isol is cleared on every material change. It is the same flag bIsol2_Click checks after
        ' its dialog.
        Isol = False

        If calculado = True Then bCalcular.PerformClick()
    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        ' This only triggers a recalculation once calculado is set.
        If calculado = True Then bCalcular.PerformClick()
    End Sub

    Private Sub cbTipoConstrucao_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTipoConstrucao.SelectedIndexChanged
        Dim semisol, semchao As String

        If Main.language = "PT" Then
            semisol = "Sem Isolamento"
            semchao = "Painel com Chão não Isolado"
        Else
            semisol = "No Insulation"
            semchao = "Floor Panel not insulated"
        End If


        If cbIsolamento.Text <> semisol Then ' os casos "Painel Normal" ou "Painel com chão isolado" e o isolamento neste Tipo cbCamara seja diferente de "Sem Isolamento"
            ' An uninsulated floor gets floor temperature 17, no material and zero thickness.
            ' Walls and ceiling take the uniform thickness unless Esp is True, and the uniform
            ' thickness controls are then disabled.
            If cbTipoConstrucao.Text = semchao Then
                TempChao = 17
                MatChao = semisol
                EspChao = 0
                ' When the whole chamber has no insulation, the non-uniform material highlight is
                ' not applied and cbIsolamento stays as it was.
                If sem_isol_tudo = False Then
                    bIsol2.BackColor = Color.LightCyan
                    bIsol.BackColor = Color.Transparent
                    cbIsolamento.Enabled = False
                End If
                bEsp2.BackColor = Color.LightCyan
                bEsp.BackColor = Color.Transparent
                If Esp = False Then
                    EspNorte = CDbl(tbEspessura.Text)
                    EspSul = CDbl(tbEspessura.Text)
                    EspEste = CDbl(tbEspessura.Text)
                    EspOeste = CDbl(tbEspessura.Text)
                    EspTecto = CDbl(tbEspessura.Text)
                    EspChao = 0
                End If
                tbEspessura.Enabled = False
                bEsp.Enabled = False
            Else
                ' Other constructions put the floor at exterior temperature minus 5; for example,
                ' tbExterior "30" gives TempChao 25. The floor gets 40 kg/m3 polyurethane at 40,
                ' and that thickness is overwritten by tbEspessura when Esp is False.
                TempChao = CDbl(tbExterior.Text) - 5
                If Main.language = "PT" Then
                    MatChao = "Poliuretano - 40 kg/m3"
                Else
                    MatChao = "Polyurethane - 40 kg/m3"
                End If
                EspChao = 40
                bIsol2.BackColor = Color.Transparent
                bEsp2.BackColor = Color.Transparent
                If Esp = False Then
                    EspNorte = CDbl(tbEspessura.Text)
                    EspSul = CDbl(tbEspessura.Text)
                    EspEste = CDbl(tbEspessura.Text)
                    EspOeste = CDbl(tbEspessura.Text)
                    EspTecto = CDbl(tbEspessura.Text)
                    EspChao = CDbl(tbEspessura.Text)
                End If
                bIsol.BackColor = Color.LightCyan
                bEsp.BackColor = Color.LightCyan
                cbIsolamento.Enabled = True
                tbEspessura.Enabled = True
                bIsol.Enabled = True
                ' Each button is enabled before its PerformClick, since a disabled button raises
                ' no Click.
                bIsol.PerformClick()
                bEsp.Enabled = True
                bEsp.PerformClick()
            End If

            If tbToscoComp.Text <> "" And tbToscoLarg.Text <> "" And tbToscoAlt.Text <> "" Then
                tbVolume.Text = Math.Round(CDec(Arranque.oCalCam.CalculaVolume(tbToscoComp.Text, tbToscoLarg.Text, tbToscoAlt.Text)), 2)
                tbArea.Text = Math.Round(CDec(Arranque.oCalCam.CalculaArea(tbToscoComp.Text, tbToscoLarg.Text)), 2)
                ' calcula_denscarga is skipped when Entere is True, and the density is then read
                ' as it stands in cbDensCarga.
                If Entere = False Then Call calcula_denscarga()
                DensCarga = cbDensCarga.Text
                Dim TmpCap As Double
                TmpCap = Arranque.oCalCam.CalculaCapacidadeArmazenagem(tbVolume.Text, DensCarga)
                ' The standard-10 box gets 10 percent of the storage capacity; for example, a
                ' capacity of 2000 gives 200. Setting this text raises
                ' tbEntDiariaStandard10_TextChanged, which recalculates when entrada is True.
                tbEntDiariaStandard10.Text = TmpCap * 0.1
                tbEntDiariaStandard.Text = TmpCap
                denscarga_calculado = True
            End If
            If calculado = True Then bCalcular.PerformClick()
        Else
            ' When cbIsolamento shows no insulation, every surface thickness is zeroed and the
            ' thickness controls are disabled. This branch does not trigger a recalculation.
            EspNorte = 0
            EspSul = 0
            EspEste = 0
            EspOeste = 0
            EspTecto = 0
            EspChao = 0
            tbEspessura.Enabled = False
            bEsp.Enabled = False

            bEsp2.Enabled = False
        End If
    End Sub

    Private Sub cbTipoServico_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTipoServico.SelectedIndexChanged
        ' A service-type change only reruns the calculation once calculado is set.
        If calculado = True Then bCalcular.PerformClick()
    End Sub

End Class
