Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports ClassLibrary


Partial Public Class CalCama
    Inherits System.Windows.Forms.Form


#Region " Eventos "

    '-------------------------------------------------------------------------------------------------------
    Private Sub tbToscoAlt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbToscoAlt.Leave
        ' The empty case is handled in the Else at the end. A height with text goes through the
        ' format check first and then the range checks.
        If tbToscoAlt.Text <> "" Then
            ' Text refused by validar.valida_numeric is cleared without any message. The range
            ' checks below run only once this check passes.
            If validar.valida_numeric(tbToscoAlt.Text) = True Then
                ' The range check keeps values above 0 up to 99 inclusive. For example, 0 and 99.5
                ' are refused, while 0.1 and 99 pass.
                If CDbl(tbToscoAlt.Text) <= 0 Then
                    tbToscoAlt.BackColor = Color.Silver
                    tbToscoAlt.Focus()
                    ' Clearing the height also stops the volume block at the end of this handler
                    ' from running, because that block needs all three dimension boxes filled.
                    tbToscoAlt.Text = ""
                    If language = "PT" Then
                        MsgBox("O valor da altura do tosco deve ser superior a 0!")
                    Else
                        MsgBox("The height value of the coarse should be greater than 0!")
                    End If
                ElseIf CDbl(tbToscoAlt.Text) > 99 Then
                    tbToscoAlt.BackColor = Color.Silver
                    tbToscoAlt.Focus()
                    tbToscoAlt.Text = ""
                    If language = "PT" Then
                        MsgBox("O valor da altura do tosco não deve ser superior a 99!")
                    Else
                        MsgBox("The coarse height value must not exceed 99!")
                    End If
                Else
                    ' CalcAlt is one of four flags that must all be True before bCalcular is
                    ' shown. Every temperature handler below uses the same test.
                    CalcAlt = True
                    If CalcComp = True And CalcLarg = True And CalcAlt = True And todos_os_campos = True Then
                        bCalcular.Visible = True
                    End If
                    tbToscoAlt.BackColor = Color.GhostWhite
                    ' If a calculation has already been done, clicking the button again refreshes
                    ' the results with the new height, so they are not left stale.
                    If calculado = True Then
                        bCalcular.PerformClick()
                    End If
                End If

            Else
                tbToscoAlt.BackColor = Color.Silver
                tbToscoAlt.Focus()
                tbToscoAlt.Clear()
            End If
        Else
            ' CalcAlt is reset because the button test in the other handlers reads it. Hiding
            ' bCalcular stops a calculation from starting without a height.
            CalcAlt = False
            bCalcular.Visible = False
        End If
        ' This block runs after every leave, even right after the height was cleared, but it only
        ' proceeds when length, width and height all hold text. Their raw strings are passed to
        ' oCalCam.
        If tbToscoComp.Text <> "" And tbToscoLarg.Text <> "" And tbToscoAlt.Text <> "" Then
            ' Math.Round on a Decimal uses banker's rounding by default, so a midpoint such as
            ' 2.345 becomes 2.34 rather than 2.35.
            tbVolume.Text = Math.Round(Convert.ToDecimal(oCalCam.CalculaVolume(tbToscoComp.Text, tbToscoLarg.Text, tbToscoAlt.Text)), 2)
            tbArea.Text = Math.Round(Convert.ToDecimal(oCalCam.CalculaArea(tbToscoComp.Text, tbToscoLarg.Text)), 2)
            ' The Entere flag controls whether the load density is refreshed. While it is set,
            ' calcula_denscarga is skipped and cbDensCarga keeps its current text.
            If Not Entere Then
                calcula_denscarga()
            End If
            'Calcular a capacidade de armazenagem
            If MenuInicial.projecto = "CF" Or MenuInicial.projecto = "CC" Or MenuInicial.projecto = "CCEP" Then
                ' The density is read back from cbDensCarga after calcula_denscarga may have
                ' changed it, then passed on as an integer. CInt rounds half to even, so 2.5
                ' becomes 2 and 3.5 becomes 4.
                DensCarga = CDbl(cbDensCarga.Text)
                Dim ea As Double = oCalCam.CalculaCapacidadeArmazenagem(tbVolume.Text, CInt(DensCarga))
                ' The first box gets a tenth of the capacity. For example, a capacity of 1200
                ' gives 120 here and 1200 in tbEntDiariaStandard.
                tbEntDiariaStandard10.Text = ea * 0.1
                tbEntDiariaStandard.Text = ea
            End If
            ' This flag is set whenever all three dimensions hold text, even for projects outside
            ' the three codes above, where no capacity is computed.
            denscarga_calculado = True
        End If
    End Sub

    '-------------------------------------------------------------------------------------------------------
    Private Sub tbExterior_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbExterior.Leave
        If tbExterior.Text <> "" And tbInterior.Text <> "" And tbMaxEntProd.Text <> "" And tbMedProdFimCiclo.Text <> "" And tbEspessura.Text <> "" And tbFACCAR.Text <> "" Then
            todos_os_campos = True
        Else
            todos_os_campos = False
        End If

        If tbExterior.Text <> "" Then
            ' Values up to and including 50, and text that is no number, go on to the format
            ' checks. Anything above 50 is cleared.
            If Not IsNumeric(tbExterior.Text) OrElse CDbl(tbExterior.Text) <= 50 Then
                ' A valida_num_neg failure clears the box without a message. The pattern that
                ' follows allows an optional minus sign and one to three digits, so it accepts no
                ' decimal part and nothing lower than -999.
                If validar.valida_num_neg(tbExterior.Text) = False Then
                    tbExterior.BackColor = Color.Silver
                    tbExterior.Focus()
                    tbExterior.Clear()
                    Exit Sub
                ElseIf Not System.Text.RegularExpressions.Regex.IsMatch(tbExterior.Text, "(^-?\d{1,3}$)") Then
                    If language = "PT" Then
                        MsgBox("Valor Inválido!")
                    Else
                        MsgBox("Invalid value!")
                    End If
                    tbExterior.Clear()
                    tbExterior.Focus()
                    Exit Sub
                Else
                    ' A passing field can only show the button here, never hide it. Whether it
                    ' appears therefore also depends on the flags set by the other handlers.
                    If CalcComp = True And CalcLarg = True And CalcAlt = True And todos_os_campos = True Then
                        bCalcular.Visible = True
                    End If
                    tbExterior.BackColor = Color.GhostWhite
                    If calculado = True Then
                        bCalcular.PerformClick()
                    End If
                End If
            Else
                If language = "PT" Then
                    MsgBox("A temperatura deve ser inferior a 50ºC!")
                Else
                    MsgBox("The temperature should be below 50°C!")
                End If
                tbExterior.Clear()
                tbExterior.BackColor = Color.Silver
                tbExterior.Focus()
                Exit Sub
            End If
        Else
            ' An empty exterior temperature hides the button and marks the box. It shows no
            ' message and does not request focus.
            bCalcular.Visible = False
            tbExterior.BackColor = Color.Silver
        End If
    End Sub

    '----------------------------------------------------------------------------------------------------------------
    Private Sub tbInterior_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbInterior.Leave
        ' This is the same completeness test as in tbExterior_Leave, taken before this field's own
        ' checks.
        If tbExterior.Text <> "" And tbInterior.Text <> "" And tbMaxEntProd.Text <> "" And tbMedProdFimCiclo.Text <> "" And tbEspessura.Text <> "" And tbFACCAR.Text <> "" Then
            todos_os_campos = True
        Else
            todos_os_campos = False
        End If

        If tbInterior.Text <> "" Then
            ' The interior temperature must lie between -40 and 8 inclusive. Text that is no
            ' number goes on to the format checks, which refuse it.
            If Not IsNumeric(tbInterior.Text) OrElse (CDbl(tbInterior.Text) >= -40 And CDbl(tbInterior.Text) <= 8) Then
                ' The frozen-food advice is only a warning. In the CF project a value such as -5
                ' shows it and is then checked and accepted like any other, while -2 itself does
                ' not trigger it.
                If IsNumeric(tbInterior.Text) AndAlso CDbl(tbInterior.Text) < -2 And MenuInicial.projecto = "CF" Then
                    If language = "PT" Then
                        MsgBox("Para congelados recomendamos usar a câmara de conservação de congelados!")
                    Else
                        MsgBox("For frozen foods we recommend using a frozen storage chamber!")
                    End If
                End If
                ' The format checks run after the warning, so a value that was warned about can
                ' still be refused here.
                If validar.valida_num_neg(tbInterior.Text) = False Then
                    tbInterior.BackColor = Color.Silver
                    tbInterior.Focus()
                    tbInterior.Clear()
                    Exit Sub
                ElseIf Not System.Text.RegularExpressions.Regex.IsMatch(tbInterior.Text, "(^-?\d{1,3}$)") Then
                    If language = "PT" Then
                        MsgBox("Valor Inválido!")
                    Else
                        MsgBox("Invalid Value!")
                    End If
                    tbInterior.Clear()
                    tbInterior.Focus()
                    Exit Sub
                Else
                    If CalcComp = True And CalcLarg = True And CalcAlt = True And todos_os_campos = True Then
                        bCalcular.Visible = True
                    End If
                    tbInterior.BackColor = Color.GhostWhite
                    If calculado = True Then
                        bCalcular.PerformClick()
                    End If
                End If
            Else
                ' This branch is reached for numbers outside -40 to 8, for example -41 or 9. The
                ' box is cleared, marked and given focus.
                If language = "PT" Then
                    MsgBox("A temperatura deve estar compreendida entre -40ºC e +8ºC!")
                Else
                    MsgBox("The temperature should be between -40°C and + 8°C!")
                End If
                tbInterior.Clear()
                tbInterior.BackColor = Color.Silver
                tbInterior.Focus()
                Exit Sub
            End If
        Else
            bCalcular.Visible = False
            tbInterior.BackColor = Color.Silver
        End If
    End Sub

    '----------------------------------------------------------------------------------------------------------------
    Private Sub tbMaxEntProd_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbMaxEntProd.Leave
        If tbExterior.Text <> "" And tbInterior.Text <> "" And tbMaxEntProd.Text <> "" And tbMedProdFimCiclo.Text <> "" And tbEspessura.Text <> "" And tbFACCAR.Text <> "" Then
            todos_os_campos = True
        Else
            todos_os_campos = False
        End If

        ' The max entry temperature is only checked when the end-of-cycle temperature holds a
        ' number. Otherwise nothing in this handler runs.
        If IsNumeric(tbMedProdFimCiclo.Text) Then
            If tbMaxEntProd.Text <> "" Then
                ' End-of-cycle must be strictly below max entry, so equal values fail. For
                ' example, 5 and 5 is refused, while 4 and 5 is accepted. Text that is no number
                ' goes on to the format checks, which refuse it.
                If Not IsNumeric(tbMaxEntProd.Text) OrElse CDbl(tbMedProdFimCiclo.Text) < CDbl(tbMaxEntProd.Text) Then
                    If validar.valida_num_neg(tbMaxEntProd.Text) = False Then
                        tbMaxEntProd.BackColor = Color.Silver
                        tbMaxEntProd.Focus()
                        tbMaxEntProd.Clear()
                        Exit Sub
                    ElseIf Not System.Text.RegularExpressions.Regex.IsMatch(tbMaxEntProd.Text, "(^-?\d{1,3}$)") Then
                        If language = "PT" Then
                            MsgBox("Valor Inválido!")
                        Else
                            MsgBox("Invalid Value!")
                        End If
                        tbMaxEntProd.Focus()
                        Exit Sub
                    Else
                        If CalcComp = True And CalcLarg = True And CalcAlt = True And todos_os_campos = True Then
                            bCalcular.Visible = True
                        End If
                        tbMaxEntProd.BackColor = Color.GhostWhite
                        If calculado = True Then
                            bCalcular.PerformClick()
                        End If
                    End If
                Else
                    ' When the ordering fails, the entered text stays in the box and the
                    ' visibility of bCalcular is left as it was.
                    If language = "PT" Then
                        MsgBox("A temperatura máxima de entrada do produto deve ser maior que a temperatura média do produto em fim de ciclo!")
                    Else
                        MsgBox("The maximum inlet temperature of the product should be higher than the average temperature of the product at the end of the cycle!")
                    End If
                    tbMaxEntProd.BackColor = Color.Silver
                    tbMaxEntProd.Focus()
                End If
            Else
                ' If end-of-cycle is numeric but max entry is empty, the box is marked and the
                ' button hidden, with no message.
                bCalcular.Visible = False
                tbMaxEntProd.BackColor = Color.Silver
            End If
        End If
    End Sub

    '----------------------------------------------------------------------------------------------------------------
    Private Sub tbMedProdFimCiclo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbMedProdFimCiclo.Leave
        If tbExterior.Text <> "" And tbInterior.Text <> "" And tbMaxEntProd.Text <> "" And tbMedProdFimCiclo.Text <> "" And tbEspessura.Text <> "" And tbFACCAR.Text <> "" Then
            todos_os_campos = True
        Else
            todos_os_campos = False
        End If

        ' This mirrors the max entry check. It only applies when the max entry temperature holds
        ' a number.
        If IsNumeric(tbMaxEntProd.Text) Then
            If tbMedProdFimCiclo.Text <> "" Then
                ' This uses the same strict ordering as the max entry handler, so either field can
                ' end up holding the failing value. Text that is no number goes on to the format
                ' checks, which refuse it.
                If Not IsNumeric(tbMedProdFimCiclo.Text) OrElse CDbl(tbMedProdFimCiclo.Text) < CDbl(tbMaxEntProd.Text) Then
                    If validar.valida_num_neg(tbMedProdFimCiclo.Text) = False Then
                        tbMedProdFimCiclo.BackColor = Color.Silver
                        tbMedProdFimCiclo.Focus()
                        tbMedProdFimCiclo.Clear()
                        Exit Sub
                    ElseIf Not System.Text.RegularExpressions.Regex.IsMatch(tbMedProdFimCiclo.Text, "(^-?\d{1,3}$)") Then
                        If language = "PT" Then
                            MsgBox("Valor Inválido!")
                        Else
                            MsgBox("Invalid Value!")
                        End If
                        ' The box is cleared here on a format failure. The max entry handler keeps
                        ' the text in the same case.
                        tbMedProdFimCiclo.Clear()
                        tbMedProdFimCiclo.Focus()
                        Exit Sub
                    Else
                        If CalcComp = True And CalcLarg = True And CalcAlt = True And todos_os_campos = True Then
                            bCalcular.Visible = True
                        End If
                        tbMedProdFimCiclo.BackColor = Color.GhostWhite
                        If calculado = True Then
                            bCalcular.PerformClick()
                        End If
                    End If
                Else
                    ' As in the max entry handler, the value that fails the ordering is kept and
                    ' only marked, so leaving either temperature box repeats the same comparison.
                    If language = "PT" Then
                        MsgBox("A temperatura média do produto em fim de ciclo de ser menor que a temperatura máxima de entrada do produto!")
                    Else
                        MsgBox("The average temperature of the product at the end of the cycle is less than the maximum product inlet temperature!")
                    End If
                    tbMedProdFimCiclo.BackColor = Color.Silver
                    tbMedProdFimCiclo.Focus()
                End If
            Else
                ' An empty end-of-cycle value is marked and hides the button. While max entry is
                ' not numeric nothing here runs, so an empty box then stays unmarked.
                bCalcular.Visible = False
                tbMedProdFimCiclo.BackColor = Color.Silver
            End If
        End If
    End Sub

    '------------------------------------------------------------------------------------------------------------
    Private Sub tbNPPEP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbNPPEP.Leave
        If tbNPPEP.Text <> "" Then
            ' The comparison is on the text itself, so only exactly "0" is refused here. Entries
            ' such as "00" or "-1" reach the accepted branch below.
            If tbNPPEP.Text = "0" Then
                tbNPPEP.BackColor = Color.Silver
                tbNPPEP.Focus()
                If language = "PT" Then
                    MsgBox("O nº de pessoas deve ser superior a 0!")
                Else
                    MsgBox("The number of people must be greater than 0!")
                End If
            End If
            ' This second test is separate rather than an Else. The text is not changed above, so
            ' the two branches still exclude each other, and a refused "0" never triggers a
            ' recalculation.
            If tbNPPEP.Text <> "0" Then
                tbNPPEP.BackColor = Color.GhostWhite
                If calculado = True Then
                    bCalcular.PerformClick()
                End If
            End If
        Else
            ' An empty count is refused with a message, marked and given focus. The numeric
            ' handlers below use the same pattern for empty fields.
            If language = "PT" Then
                MsgBox("É necessário introduzir o número de pessoas!")
            Else
                MsgBox("You need to enter the number of people!")
            End If
            tbNPPEP.BackColor = Color.Silver
            tbNPPEP.Focus()
        End If
    End Sub

    '-----------------------------------------------------------------------------------------------------------
    Private Sub tbTEPP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTEPP.Leave
        If tbTEPP.Text <> "" Then
            ' OrElse stops before CDbl when the text is not numeric, so the conversion never sees
            ' it. The accepted range is above 0 up to 24 inclusive: 24 passes, while 0 and 24.5
            ' fail. A refused value stays in the box.
            If Not IsNumeric(tbTEPP.Text) OrElse (CDbl(tbTEPP.Text) <= 0 Or CDbl(tbTEPP.Text) > 24) Then
                tbTEPP.BackColor = Color.Silver
                tbTEPP.Focus()
                If language = "PT" Then
                    MsgBox("O tempo por pessoa deve ser superior a 0h e menor ou igual a 24h!")
                Else
                    MsgBox("The time per person must be over 0h and less than or equal to 24h!")
                End If
            Else
                tbTEPP.BackColor = Color.GhostWhite
                If calculado = True Then
                    bCalcular.PerformClick()
                End If
            End If
        Else
            If language = "PT" Then
                MsgBox("É necessário introduzir um valor para o tempo!")
            Else
                MsgBox("You must enter a value for time!")
            End If
            tbTEPP.BackColor = Color.Silver
            tbTEPP.Focus()
        End If
    End Sub

    '-----------------------------------------------------------------------------------------------------------
    Private Sub tbPOTIL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbPOTIL.Leave
        If tbPOTIL.Text <> "" Then
            ' The lighting value must lie between 10.8 and 16.2 inclusive. IsNumeric and CDbl
            ' follow the current culture, so the decimal separator expected depends on the user's
            ' regional settings.
            If Not IsNumeric(tbPOTIL.Text) OrElse (CDbl(tbPOTIL.Text) < 10.8 Or CDbl(tbPOTIL.Text) > 16.2) Then
                If language = "PT" Then
                    MsgBox("Valor deve estar compreendido entre 10.8 e 16.2 W/m2")
                Else
                    MsgBox("Value must be between 10.8 and 16.2 W/m2")
                End If
                ' Unlike the time check, a refused lighting value is cleared, and the handler
                ' exits before any recalculation.
                tbPOTIL.Text = ""
                tbPOTIL.BackColor = Color.Silver
                tbPOTIL.Focus()
                Exit Sub
            End If
            tbPOTIL.BackColor = Color.GhostWhite
            If calculado = True Then
                bCalcular.PerformClick()
            End If
        Else
            If language = "PT" Then
                MsgBox("É necessário introduzir um valor para a iluminação!")
            Else
                MsgBox("You must enter a value for the lighting!")
            End If
            tbPOTIL.BackColor = Color.Silver
            tbPOTIL.Focus()
        End If
    End Sub

    '-----------------------------------------------------------------------------------------------------------
    Private Sub tbQCAC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbQCAC.Leave
        If tbQCAC.Text <> "" Then
            ' The lower limit is 1, not 0, so 0.5 is refused and 1 is accepted. The cycle duration
            ' and quantity-to-freeze handlers below use the same limit.
            If Not IsNumeric(tbQCAC.Text) OrElse CDbl(tbQCAC.Text) < 1 Then
                tbQCAC.BackColor = Color.Silver
                tbQCAC.Focus()
                If language = "PT" Then
                    MsgBox("O valor deve ser superior da Quantidade a Congelar/Arrefecer por Ciclo deve ser maior que 0!")
                Else
                    MsgBox("The value must be higher than the Freeze / Cool Cycle Amount must be greater than 0!")
                End If
            Else
                tbQCAC.BackColor = Color.GhostWhite
                If calculado = True Then
                    bCalcular.PerformClick()
                End If
            End If
        Else
            If language = "PT" Then
                MsgBox("É necessário introduzir a Quantidade a Congelar/Arrefecer por Ciclo!")
            Else
                MsgBox("It is necessary to enter the Quantity to Freeze / Cool by Cycle!")
            End If
            tbQCAC.BackColor = Color.Silver
            tbQCAC.Focus()
        End If
    End Sub

    '-----------------------------------------------------------------------------------------------------------
    Private Sub tbDCICLO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbDCICLO.Leave
        If tbDCICLO.Text <> "" Then
            ' This uses the same rule as the quantity per cycle. Any value below 1, or any text
            ' that is not a number, is refused and kept in the box for correction.
            If Not IsNumeric(tbDCICLO.Text) OrElse CDbl(tbDCICLO.Text) < 1 Then
                tbDCICLO.BackColor = Color.Silver
                tbDCICLO.Focus()
                If language = "PT" Then
                    MsgBox("O valor da duração do ciclo deve ser maior que 0!")
                Else
                    MsgBox("Cycle duration value must be greater than 0!")
                End If
            Else
                tbDCICLO.BackColor = Color.GhostWhite
                If calculado = True Then
                    bCalcular.PerformClick()
                End If
            End If
        Else
            If language = "PT" Then
                MsgBox("É necessário introduzir o tempo de duração do ciclo!")
            Else
                MsgBox("You must enter the cycle time!")
            End If
            tbDCICLO.BackColor = Color.Silver
            tbDCICLO.Focus()
        End If
    End Sub

    '-----------------------------------------------------------------------------------------------------------
    Private Sub tbQPCONG_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbQPCONG.Leave
        If tbQPCONG.Text <> "" Then
            ' The same limit of 1 applies. A value such as 0.9 is refused but stays in the box,
            ' and recalculation runs only for accepted values.
            If Not IsNumeric(tbQPCONG.Text) OrElse CDbl(tbQPCONG.Text) < 1 Then
                tbQPCONG.BackColor = Color.Silver
                tbQPCONG.Focus()
                If language = "PT" Then
                    MsgBox("O valor da Quantidade a Congelar deve ser maior que 0!")
                Else
                    MsgBox("The quantity value to Freeze must be greater than 0!")
                End If
            Else
                tbQPCONG.BackColor = Color.GhostWhite
                If calculado = True Then
                    bCalcular.PerformClick()
                End If
            End If
        Else
            If language = "PT" Then
                MsgBox("É necessário introduzir a Quantidade a Congelar!")
            Else
                MsgBox("You must enter the Quantity to Freeze!")
            End If
            tbQPCONG.BackColor = Color.Silver
            tbQPCONG.Focus()
        End If
    End Sub

#End Region

End Class
