Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class CalCama
    Inherits System.Windows.Forms.Form

#Region "Variáveis para o Calc"

#End Region


#Region "tbTEPP"

    ''' <summary>
    ''' Accepts digits, backspace (Chr(8)) and a single separator, but never a separator as the
    ''' first character. The key is dropped by setting e.Handled to True.
    ''' </summary>
    Private Sub tbTEPP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbTEPP.KeyPress
        'para aceitar ponto no lugar da vírgula
        decimal_separator(e)

        'Primeiro garantir que é colocado um número ou uma virgula
        'Depois aplican-se as regras para valores decimais
        If tbTEPP.Text = "" Then
            ' An empty box accepts only a digit or backspace. Char.IsNumber also accepts other
            ' Unicode numeric characters, not only 0–9.
            If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(8) Then
                e.Handled = True
            End If
        Else
            ' Each pass applies the same test to the whole text, so the key is kept or dropped
            ' exactly as one pass would decide.
            For a = 0 To tbTEPP.Text.Length - 1
                ' Once the text holds a separator, only digits and backspace pass. For example,
                ' "3" followed by the separator is kept, but a second separator after "3" and the
                ' separator is dropped.
                If tbTEPP.Text.Contains(separator) Then
                    If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(8) Then
                        e.Handled = True
                    End If

                ElseIf (Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(8)) And Not e.KeyChar = separator Then
                    ' With no separator yet, a digit, backspace or the separator passes. A letter
                    ' or a minus sign is dropped.
                    e.Handled = True
                End If
            Next
        End If
    End Sub

#End Region

#Region "tbPOTIL"
    ''' <summary>
    ''' Selecting all on click lets the next typed value replace the whole entry.
    ''' </summary>
    Private Sub tbPOTIL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbPOTIL.Click
        tbPOTIL.SelectAll()
    End Sub
    ''' <summary>
    ''' Same digit and single-separator rule as tbTEPP_KeyPress, checked against tbPOTIL's current
    ''' text.
    ''' </summary>
    Private Sub tbPOTIL_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbPOTIL.KeyPress
        'para aceitar ponto no lugar da vírgula
        decimal_separator(e)

        'Primeiro garantir que é colocado um número ou uma virgula
        'Depois aplican-se as regras para valores decimais
        If tbPOTIL.Text = "" Then
            If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(8) Then
                e.Handled = True
            End If
        Else
            For a = 0 To tbPOTIL.Text.Length - 1
                If tbPOTIL.Text.Contains(separator) Then
                    If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(8) Then
                        e.Handled = True

                    End If

                ElseIf (Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(8)) And Not e.KeyChar = separator Then
                    e.Handled = True
                End If
            Next
        End If
    End Sub

#End Region

#Region "tbEntDiariaStandard10"

    ''' <summary>
    ''' Same rule as tbTEPP_KeyPress. This box is also written by the tosco Leave handlers with 10%
    ''' of the storage capacity.
    ''' </summary>
    Private Sub tbEntDiariaStandard10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbEntDiariaStandard10.KeyPress
        'para aceitar ponto no lugar da vírgula
        decimal_separator(e)

        'Primeiro garantir que é colocado um número ou uma virgula
        'Depois aplican-se as regras para valores decimais
        If tbEntDiariaStandard10.Text = "" Then
            If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(8) Then
                e.Handled = True
            End If
        Else
            For a = 0 To tbEntDiariaStandard10.Text.Length - 1
                If tbEntDiariaStandard10.Text.Contains(separator) Then
                    If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(8) Then
                        e.Handled = True
                    End If

                ElseIf (Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(8)) And Not e.KeyChar = separator Then
                    e.Handled = True
                End If
            Next
        End If
    End Sub

#End Region

#Region "tbQuantEvaporador"

    ''' <summary>
    ''' Selecting all on click lets typing replace the current count.
    ''' </summary>
    Private Sub tbQuantEvaporador_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbQuantEvaporador.Click
        tbQuantEvaporador.SelectAll()
    End Sub
    ''' <summary>
    ''' Whole numbers only: digits and backspace pass. decimal_separator is not called, and a
    ''' separator is always dropped.
    ''' </summary>
    Private Sub tbQuantEvaporador_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbQuantEvaporador.KeyPress
        If (Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(8)) Then
            e.Handled = True
        End If

    End Sub

#End Region

#Region "tbDescongelacaoDiaria"

    ''' <summary>
    ''' Selecting all on click lets typing replace the current value.
    ''' </summary>
    Private Sub tbDescongelacaoDiaria_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbDescongelacaoDiaria.Click
        tbDescongelacaoDiaria.SelectAll()

    End Sub


    ''' <summary>
    ''' Same digit and single-separator rule as tbTEPP_KeyPress.
    ''' </summary>
    Private Sub tbDescongelacaoDiaria_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbDescongelacaoDiaria.KeyPress
        'para aceitar ponto no lugar da vírgula
        decimal_separator(e)


        'Primeiro garantir que é colocado um número ou uma virgula
        'Depois aplican-se as regras para valores decimais
        If tbDescongelacaoDiaria.Text = "" Then
            If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(8) Then
                e.Handled = True
            End If
        Else
            For a = 0 To tbDescongelacaoDiaria.Text.Length - 1
                If tbDescongelacaoDiaria.Text.Contains(separator) Then
                    If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(8) Then
                        e.Handled = True
                    End If

                ElseIf (Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(8)) And Not e.KeyChar = separator Then
                    e.Handled = True
                End If
            Next
        End If

    End Sub

#End Region

#Region "tbFuncMotores"

    ''' <summary>
    ''' Selecting all on click lets typing replace the current value.
    ''' </summary>
    Private Sub tbFuncMotores_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbFuncMotores.Click
        tbFuncMotores.SelectAll()
    End Sub
    ''' <summary>
    ''' Same digit and single-separator rule as tbTEPP_KeyPress.
    ''' </summary>
    Private Sub tbFuncMotores_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbFuncMotores.KeyPress
        'para aceitar ponto no lugar da vírgula
        decimal_separator(e)

        'Primeiro garantir que é colocado um número ou uma virgula
        'Depois aplican-se as regras para valores decimais
        If tbFuncMotores.Text = "" Then
            If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(8) Then
                e.Handled = True
            End If
        Else
            For a = 0 To tbFuncMotores.Text.Length - 1
                If tbFuncMotores.Text.Contains(separator) Then
                    If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(8) Then
                        e.Handled = True
                    End If

                ElseIf (Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(8)) And Not e.KeyChar = separator Then
                    e.Handled = True
                End If
            Next
        End If
    End Sub

#End Region

#Region "tbMargemSeguranca"
    ''' <summary>
    ''' Selecting all on click lets typing replace the current value.
    ''' </summary>
    Private Sub tbMargemSeguranca_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbMargemSeguranca.Click
        tbMargemSeguranca.SelectAll()
    End Sub
    ''' <summary>
    ''' Same digit and single-separator rule as tbTEPP_KeyPress.
    ''' </summary>
    Private Sub tbMargemSeguranca_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbMargemSeguranca.KeyPress
        'para aceitar ponto no lugar da vírgula
        decimal_separator(e)

        'Primeiro garantir que é colocado um número ou uma virgula
        'Depois aplican-se as regras para valores decimais
        If tbMargemSeguranca.Text = "" Then
            If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(8) Then
                e.Handled = True
            End If
        Else
            For a = 0 To tbMargemSeguranca.Text.Length - 1
                If tbMargemSeguranca.Text.Contains(separator) Then
                    If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(8) Then
                        e.Handled = True
                    End If

                ElseIf (Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(8)) And Not e.KeyChar = separator Then
                    e.Handled = True
                End If
            Next
        End If
    End Sub

#End Region

#Region "tbTempFuncComp"

    ''' <summary>
    ''' Selecting all on click lets typing replace the current value.
    ''' </summary>
    Private Sub tbTempFuncComp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTempFuncComp.Click
        tbTempFuncComp.SelectAll()
    End Sub
    ''' <summary>
    ''' Same digit and single-separator rule as tbTEPP_KeyPress.
    ''' </summary>
    Private Sub tbTempFuncComp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbTempFuncComp.KeyPress
        'para aceitar ponto no lugar da vírgula
        decimal_separator(e)

        'Primeiro garantir que é colocado um número ou uma virgula
        'Depois aplican-se as regras para valores decimais
        If tbTempFuncComp.Text = "" Then
            If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(8) Then
                e.Handled = True
            End If
        Else
            For a = 0 To tbTempFuncComp.Text.Length - 1
                If tbTempFuncComp.Text.Contains(separator) Then
                    If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(8) Then
                        e.Handled = True
                    End If

                ElseIf (Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = Chr(8)) And Not e.KeyChar = separator Then
                    e.Handled = True
                End If
            Next
        End If
    End Sub

#End Region

#Region "skip"
    ''' <summary>
    ''' Validates the uniform thickness on leaving the box. It then re-decides whether bCalcular is
    ''' shown, refreshes volume and area, and re-runs a finished calculation.
    ''' </summary>
    Private Sub tbEspessura_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbEspessura.Leave
        If tbExterior.Text <> "" And tbInterior.Text <> "" And tbMaxEntProd.Text <> "" And tbMedProdFimCiclo.Text <> "" And tbEspessura.Text <> "" And tbFACCAR.Text <> "" Then
            todos_os_campos = True
        Else
            todos_os_campos = False
        End If
        If tbEspessura.Text <> "" Then


            ' valida_numeric is checked first, so CDbl only ever sees text that the validator
            ' accepted.
            If validar.valida_numeric(tbEspessura.Text) = True Then
                ' Values under 10 are replaced, not cleared. For example, 8 becomes 10, with a
                ' message in the language chosen by language.
                If CDbl(tbEspessura.Text) < 10 Then
                    tbEspessura.BackColor = Color.Silver
                    tbEspessura.Focus()
                    If language = "PT" Then
                        MsgBox("O valor da espessura uniforme deve ser no mínimo 10mm!")
                    Else
                        MsgBox("The value of the uniform thickness must be at least 10mm!")
                    End If
                    ' The integer 10 is converted implicitly to the text "10". bCalcular's
                    ' visibility is left as it was on this path.
                    tbEspessura.Text = 10
                Else
                    ' The button appears only when length, width and height are all valid and the
                    ' six required boxes are filled.
                    If CalcComp = True And CalcLarg = True And CalcAlt = True And todos_os_campos = True Then
                        bCalcular.Visible = True
                    End If
                    tbEspessura.BackColor = Color.GhostWhite
                    ' Volume and area are refreshed only when all three raw dimensions are filled,
                    ' and are rounded to 2 decimals.
                    If Not tbToscoComp.Text = "" And Not tbToscoLarg.Text = "" And Not tbToscoAlt.Text = "" Then
                        tbVolume.Text = Math.Round(Convert.ToDecimal(oCalCam.CalculaVolume(tbToscoComp.Text, tbToscoLarg.Text, tbToscoAlt.Text)), 2)
                        tbArea.Text = Math.Round(Convert.ToDecimal(oCalCam.CalculaArea(tbToscoComp.Text, tbToscoLarg.Text)), 2)

                    End If
                    ' After a result has been produced, re-clicking bCalcular makes the shown
                    ' results follow the edited thickness.
                    If calculado = True Then
                        bCalcular.PerformClick()
                    End If

                End If
            Else
                ' Non-numeric text is cleared and focus is sent back to the box. No message is
                ' shown and bCalcular is not hidden.
                tbEspessura.BackColor = Color.Silver
                tbEspessura.Focus()
                tbEspessura.Clear()
            End If
        Else
            ' An empty thickness hides bCalcular until the box is filled again.
            bCalcular.Visible = False
            tbEspessura.BackColor = Color.Silver
        End If
    End Sub

#End Region


#Region "tbFACCAR "
    ''' <summary>
    ''' Validates the load factor on leaving the box, following the same pattern as
    ''' tbEspessura_Leave, except that a rejected value is cleared instead of corrected.
    ''' </summary>
    Private Sub tbFACCAR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbFACCAR.Leave
        If tbExterior.Text <> "" And tbInterior.Text <> "" And tbMaxEntProd.Text <> "" And tbMedProdFimCiclo.Text <> "" And tbEspessura.Text <> "" And tbFACCAR.Text <> "" Then
            todos_os_campos = True
        Else
            todos_os_campos = False
        End If
        If tbFACCAR.Text <> "" Then


            If validar.valida_numeric(tbFACCAR.Text) = True Then

                ' Only values under 1 are rejected, so 0.5 is cleared while 1 and 1.2 pass.
                If CDbl(tbFACCAR.Text) < 1 Then
                    ' Clearing the flag and hiding the button stops a calculation from running
                    ' with the rejected factor.
                    todos_os_campos = False
                    bCalcular.Visible = False
                    tbFACCAR.BackColor = Color.Silver
                    tbFACCAR.Focus()
                    tbFACCAR.Clear()
                    If language = "PT" Then
                        MsgBox("O valor do Factor de Carga deve ser superior a 1!")
                    Else
                        MsgBox("The Load Factor value must be greater than 1!")
                    End If
                Else
                    ' Same four-flag check as the other Leave handlers decides whether bCalcular
                    ' appears.
                    If CalcComp = True And CalcLarg = True And CalcAlt = True And todos_os_campos = True Then
                        bCalcular.Visible = True
                    End If
                    tbFACCAR.BackColor = Color.GhostWhite
                    If calculado = True Then
                        bCalcular.PerformClick()
                    End If

                End If
            Else
                ' Non-numeric text is cleared and focus returns, with no message.
                tbFACCAR.BackColor = Color.Silver
                tbFACCAR.Focus()
                tbFACCAR.Clear()
            End If

        Else
            ' An empty factor hides bCalcular.
            tbFACCAR.BackColor = Color.Silver
            bCalcular.Visible = False
        End If


    End Sub
#End Region
#Region "tbToscoComp "

    ''' <summary>
    ''' Validates the raw length, sets CalcComp, then refreshes volume, area and the derived
    ''' daily-entry values. tbToscoLarg_Leave repeats this same sequence.
    ''' </summary>
    Private Sub tbToscoComp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbToscoComp.Leave
        If tbToscoComp.Text <> "" Then
            If validar.valida_numeric(tbToscoComp.Text) = True Then

                ' The accepted range is above 0 and up to 99. For example, 0 and 99.5 are
                ' rejected, while 0.1 and 99 pass.
                If CDbl(tbToscoComp.Text) <= 0 Then
                    CalcComp = False
                    bCalcular.Visible = False
                    tbToscoComp.BackColor = Color.Silver
                    tbToscoComp.Focus()
                    ' Emptying the box also skips the volume block below, because that block needs
                    ' all three dimensions filled.
                    tbToscoComp.Text = ""
                    If language = "PT" Then
                        MsgBox("O valor do comprimento do tosco deve ser superior a 0!")
                    Else
                        MsgBox("The coarse length value should be greater than 0!")
                    End If
                ElseIf CDbl(tbToscoComp.Text) > 99 Then
                    CalcComp = False
                    bCalcular.Visible = False
                    tbToscoComp.BackColor = Color.Silver
                    tbToscoComp.Focus()
                    tbToscoComp.Text = ""
                    If language = "PT" Then
                        MsgBox("O valor do comprimento do tosco não deve ser superior a 99!")
                    Else
                        MsgBox("The coarse length value should not exceed 99!")
                    End If
                Else
                    ' CalcComp records a valid length for the four-flag check in every Leave
                    ' handler.
                    CalcComp = True
                    If CalcComp = True And CalcLarg = True And CalcAlt = True And todos_os_campos = True Then
                        bCalcular.Visible = True
                    End If
                    tbToscoComp.BackColor = Color.GhostWhite
                    If calculado = True Then
                        bCalcular.PerformClick()
                    End If

                End If
            Else
                tbToscoComp.BackColor = Color.Silver
                tbToscoComp.Focus()
                tbToscoComp.Clear()
            End If
        Else
            ' An empty length marks the dimension invalid and hides bCalcular.
            CalcComp = False
            bCalcular.Visible = False
        End If

        ' This runs after any branch, but only acts when length, width and height all hold text,
        ' so rejected values never reach it.
        If Not tbToscoComp.Text = "" And Not tbToscoLarg.Text = "" And Not tbToscoAlt.Text = "" Then


            ' tbVolume must be written here first, because the storage-capacity call below reads
            ' tbVolume.Text.
            tbVolume.Text = Math.Round(Convert.ToDecimal(oCalCam.CalculaVolume(tbToscoComp.Text, tbToscoLarg.Text, tbToscoAlt.Text)), 2)
            tbArea.Text = Math.Round(Convert.ToDecimal(oCalCam.CalculaArea(tbToscoComp.Text, tbToscoLarg.Text)), 2)

            ' When Entere is False, calcula_denscarga runs before cbDensCarga is read.
            If Not Entere Then
                calcula_denscarga()
            End If
            ' Storage capacity and the standard daily entries are derived only for the project
            ' codes CF, CC and CCEP.
            If MenuInicial.projecto = "CF" Or MenuInicial.projecto = "CC" Or MenuInicial.projecto = "CCEP" Then
                DensCarga = cbDensCarga.Text
                Dim CapArm As Double
                ' Capacity comes from the rounded volume text and the load density taken from
                ' cbDensCarga.
                CapArm = oCalCam.CalculaCapacidadeArmazenagem(tbVolume.Text, DensCarga)
                ' The 10% entry is the capacity times 0.1. For example, a capacity of 1200 gives
                ' 120 here and 1200 in tbEntDiariaStandard.
                tbEntDiariaStandard10.Text = CapArm * 0.1
                tbEntDiariaStandard.Text = CapArm
            End If
            ' Set whenever the three dimensions are filled, whatever the project code.
            denscarga_calculado = True
        End If
    End Sub
#End Region
#Region "tbToscoLarg "

    ''' <summary>
    ''' Mirrors tbToscoLarg's counterpart tbToscoComp_Leave for the raw width, setting CalcLarg.
    ''' CalcAlt is read here but not changed.
    ''' </summary>
    Private Sub tbToscoLarg_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbToscoLarg.Leave


        If tbToscoLarg.Text <> "" Then
            If validar.valida_numeric(tbToscoLarg.Text) = True Then

                ' Same range as the length: above 0 and up to 99. For example, 0 and 100 are
                ' rejected, while 2.5 passes.
                If CDbl(tbToscoLarg.Text) <= 0 Then
                    CalcLarg = False
                    bCalcular.Visible = False
                    tbToscoLarg.BackColor = Color.Silver
                    tbToscoLarg.Focus()
                    ' Emptying the box keeps the volume block below from running with the rejected
                    ' width.
                    tbToscoLarg.Text = ""
                    If language = "PT" Then
                        MsgBox("O valor da largura do tosco deve ser superior a 0!")
                    Else
                        MsgBox("The crude width value should be greater than 0!")
                    End If
                ElseIf CDbl(tbToscoLarg.Text) > 99 Then
                    CalcLarg = False
                    bCalcular.Visible = False
                    tbToscoLarg.BackColor = Color.Silver
                    tbToscoLarg.Focus()
                    tbToscoLarg.Text = ""
                    If language = "PT" Then
                        MsgBox("O valor da largura do tosco não deve ser superior a 99!")
                    Else
                        MsgBox("The width value of the coarse should not exceed 99!")
                    End If


                Else
                    ' CalcLarg records a valid width for the four-flag check.
                    CalcLarg = True
                    If CalcComp = True And CalcLarg = True And CalcAlt = True And todos_os_campos = True Then
                        bCalcular.Visible = True
                    End If
                    tbToscoLarg.BackColor = Color.GhostWhite
                    If calculado = True Then
                        bCalcular.PerformClick()
                    End If

                End If
            Else
                tbToscoLarg.BackColor = Color.Silver
                tbToscoLarg.Focus()
                tbToscoLarg.Clear()
            End If
        Else
            ' An empty width marks the dimension invalid and hides bCalcular.
            CalcLarg = False
            bCalcular.Visible = False
        End If
        ' Acts only when all three raw dimensions hold text.
        If Not tbToscoComp.Text = "" And Not tbToscoLarg.Text = "" And Not tbToscoAlt.Text = "" Then


            ' tbVolume is written before the capacity calculation reads it.
            tbVolume.Text = Math.Round(Convert.ToDecimal(oCalCam.CalculaVolume(tbToscoComp.Text, tbToscoLarg.Text, tbToscoAlt.Text)), 2)
            tbArea.Text = Math.Round(Convert.ToDecimal(oCalCam.CalculaArea(tbToscoComp.Text, tbToscoLarg.Text)), 2)

            ' When Entere is False, calcula_denscarga runs before cbDensCarga is read.
            If Not Entere Then
                calcula_denscarga()
            End If
            ' Only the project codes CF, CC and CCEP get storage capacity and daily entries.
            If MenuInicial.projecto = "CF" Or MenuInicial.projecto = "CC" Or MenuInicial.projecto = "CCEP" Then
                DensCarga = cbDensCarga.Text
                Dim CapArm As Double
                CapArm = oCalCam.CalculaCapacidadeArmazenagem(tbVolume.Text, DensCarga)
                ' For example, a capacity of 800 gives 80 here, 10% of the capacity.
                tbEntDiariaStandard10.Text = CapArm * 0.1
                tbEntDiariaStandard.Text = CapArm
            End If
            ' Set whenever the three dimensions are filled, whatever the project code.
            denscarga_calculado = True
        End If
    End Sub

#End Region

End Class
