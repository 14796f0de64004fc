' Validates six numeric inputs on the form as each text box loses focus. A bad or empty value
' turns the box silver, pulls focus back and shows a Portuguese or English message, chosen by the
' language field. A valid value restores the GhostWhite background. Once the calculado flag is
' set, a valid value also replays a click on bCalcular so the shown results follow the edited
' input. The motor-hours and daily-defrost boxes are coupled: leaving either with a valid value
' rewrites the other as 24 minus it, so the pair covers a 24-hour day. The handlers read only
' their controls and these two fields.
Imports System.Data.OleDb

Partial Public Class CalCama
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


    ''' <summary>
    ''' Accepts any numeric text of at least 1, including fractions such as 1.5, while 0.5, -3 or
    ''' "abc" are rejected.
    ''' </summary>
    Private Sub tbNumRenovAuto_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbNumRenovAuto.Leave
        If tbNumRenovAuto.Text <> "" Then

            ' OrElse stops CDbl from running on non-numeric text, where the conversion would throw
            ' instead of reaching the message.
            If Not IsNumeric(tbNumRenovAuto.Text) OrElse CDbl(tbNumRenovAuto.Text) < 1 Then
                tbNumRenovAuto.BackColor = Color.Silver
                ' Calling Focus inside Leave sends the cursor back to this box, so the user has to
                ' correct it before moving on; the message box appears after focus is reset.
                tbNumRenovAuto.Focus()

                ' Any language value other than "PT" falls through to the English text.
                If language = "PT" Then
                    MsgBox("O valor do Número de Renovações Automáticas deve ser maior que 0!")
                Else
                    MsgBox("The number of Automatic Renewals must be greater than 0!")
                End If

            Else
                tbNumRenovAuto.BackColor = Color.GhostWhite

                ' Recalculation only happens after a first calculation has set calculado, so
                ' editing before that just validates the box.
                If calculado = True Then
                    bCalcular.PerformClick()
                End If

            End If
        Else

            If language = "PT" Then
                MsgBox("É necessário introduzir o valor do Número de Renovações Automáticas!")
            Else
                MsgBox("You must enter the Number of Automatic Renewals!")
            End If
            ' The empty-box branch shows the message before painting and refocusing, the reverse
            ' order of the invalid-value branch, but either way the box ends silver and focused.
            tbNumRenovAuto.BackColor = Color.Silver
            tbNumRenovAuto.Focus()
        End If

    End Sub

    Private Sub tbTempFuncComp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTempFuncComp.Leave
        If tbTempFuncComp.Text <> "" Then

            ' Accepts hours from 0 to 24 inclusive, so both 0 and 24 pass, while -1 or 24.5 are
            ' rejected; the inner Or is safe because both operands are already known to be
            ' numeric.
            If Not IsNumeric(tbTempFuncComp.Text) OrElse (CDbl(tbTempFuncComp.Text) < 0 Or CDbl(tbTempFuncComp.Text) > 24) Then
                tbTempFuncComp.BackColor = Color.Silver
                tbTempFuncComp.Focus()

                If language = "PT" Then
                    MsgBox("O Tempo de Funcionamento do Compressor deve ser maior que 0 ou menor ou igual que 24!")
                Else
                    MsgBox("The Compressor Run Time must be greater than 0 or less than or equal to 24!")
                End If

            Else
                tbTempFuncComp.BackColor = Color.GhostWhite

                If calculado = True Then
                    bCalcular.PerformClick()
                End If

            End If
        Else

            If language = "PT" Then
                MsgBox("É necessário introduzir o Tempo de Funcionamento do Compressor!")
            Else
                MsgBox("It is necessary to enter the Compressor Run Time!")
            End If
            tbTempFuncComp.BackColor = Color.Silver
            tbTempFuncComp.Focus()
        End If

    End Sub


    ''' <summary>
    ''' Uses the same 0 to 24 range check as the compressor box and then adjusts the defrost box to
    ''' match.
    ''' </summary>
    Private Sub tbFuncMotores_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbFuncMotores.Leave
        If tbFuncMotores.Text <> "" Then

            If Not IsNumeric(tbFuncMotores.Text) OrElse (CDbl(tbFuncMotores.Text) < 0 Or CDbl(tbFuncMotores.Text) > 24) Then
                tbFuncMotores.BackColor = Color.Silver
                tbFuncMotores.Focus()

                If language = "PT" Then
                    MsgBox("O valor da duração do ciclo diário deve ser maior que 0 ou menor que 24!")
                Else
                    MsgBox("The daily cycle duration value must be greater than 0 or less than 24!")
                End If

            Else

                ' Every branch below ends with defrost set to 24 minus motor hours. For example,
                ' 18 motor hours give 6 hours of defrost. An empty or non-numeric defrost field is
                ' left untouched.
                If IsNumeric(tbDescongelacaoDiaria.Text) Then
                    If Convert.ToDecimal(tbDescongelacaoDiaria.Text) > Convert.ToDecimal(tbFuncMotores.Text) Then
                        If Convert.ToDecimal(tbDescongelacaoDiaria.Text) - Convert.ToDecimal(tbFuncMotores.Text) <> 0 Then
                            ' The Double result is turned into text implicitly, so 18.5 motor
                            ' hours make the defrost box show 5.5. Setting Text from code does not
                            ' raise Leave, so the defrost box is not revalidated here.
                            tbDescongelacaoDiaria.Text = 24 - CDbl(tbFuncMotores.Text)
                        End If
                    ElseIf Convert.ToDecimal(tbDescongelacaoDiaria.Text) < Convert.ToDecimal(tbFuncMotores.Text) Then
                        If Convert.ToDecimal(tbFuncMotores.Text) - Convert.ToDecimal(tbDescongelacaoDiaria.Text) <> 0 Then
                            tbDescongelacaoDiaria.Text = 24 - CDbl(tbFuncMotores.Text)
                        End If
                    Else
                        tbDescongelacaoDiaria.Text = 24 - CDbl(tbFuncMotores.Text)
                    End If
                End If

                ' The defrost box is rewritten before the recalculation below, so bCalcular sees
                ' the adjusted pair rather than the old defrost value.
                tbFuncMotores.BackColor = Color.GhostWhite
                If calculado = True Then
                    bCalcular.PerformClick()
                End If

            End If
        Else

            If language = "PT" Then
                MsgBox("É necessário introduzir o tempo de funcionamento dos motores!")
            Else
                MsgBox("It is necessary to enter the running time of the motors!")
            End If
            tbFuncMotores.BackColor = Color.Silver
            tbFuncMotores.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Mirror of the motor handler with the roles swapped. A defrost value from 0 to 24 is accepted
    ''' and then rewrites the motor box.
    ''' </summary>
    Private Sub tbDescongelacaoDiaria_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbDescongelacaoDiaria.Leave
        If tbDescongelacaoDiaria.Text <> "" Then
            If Not IsNumeric(tbDescongelacaoDiaria.Text) OrElse (CDbl(tbDescongelacaoDiaria.Text) < 0 Or CDbl(tbDescongelacaoDiaria.Text) > 24) Then
                tbDescongelacaoDiaria.BackColor = Color.Silver
                tbDescongelacaoDiaria.Focus()

                If language = "PT" Then
                    MsgBox("O valor da duração do ciclo diário deve ser maior que 0 ou menor que 24!")
                Else
                    MsgBox("The daily cycle duration value must be greater than 0 or less than 24!")
                End If

            Else
                ' Like the motor handler, this comparison runs only when tbFuncMotores holds a
                ' number.
                If IsNumeric(tbFuncMotores.Text) Then
                    If Convert.ToDecimal(tbDescongelacaoDiaria.Text) > Convert.ToDecimal(tbFuncMotores.Text) Then
                        If Convert.ToDecimal(tbDescongelacaoDiaria.Text) - Convert.ToDecimal(tbFuncMotores.Text) <> 0 Then
                            ' Every branch here sets motor hours to 24 minus defrost whatever the
                            ' old motor value was; for example, 4 defrost hours give 20 motor
                            ' hours, and 0 gives 24.
                            tbFuncMotores.Text = 24 - CDbl(tbDescongelacaoDiaria.Text)
                        End If
                    ElseIf Convert.ToDecimal(tbDescongelacaoDiaria.Text) < Convert.ToDecimal(tbFuncMotores.Text) Then
                        If Convert.ToDecimal(tbFuncMotores.Text) - Convert.ToDecimal(tbDescongelacaoDiaria.Text) <> 0 Then
                            tbFuncMotores.Text = 24 - CDbl(tbDescongelacaoDiaria.Text)
                        End If
                    Else
                        tbFuncMotores.Text = 24 - CDbl(tbDescongelacaoDiaria.Text)
                    End If
                End If

                ' Because the motor box was just overwritten, it keeps whatever background it had,
                ' even silver from an earlier failed check.
                tbDescongelacaoDiaria.BackColor = Color.GhostWhite
                If calculado = True Then
                    bCalcular.PerformClick()
                End If

            End If
        Else

            If language = "PT" Then
                MsgBox("É necessário introduzir o tempo de duração do ciclo!")
            Else
                MsgBox("You must enter the cycle duration time!")
            End If
            tbDescongelacaoDiaria.BackColor = Color.Silver
            tbDescongelacaoDiaria.Focus()
        End If

    End Sub

    Private Sub tbMargemSeguranca_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbMargemSeguranca.Leave
        If tbMargemSeguranca.Text <> "" Then

            ' The safety margin accepts 0 to 100 inclusive; 100.5 or -1 are rejected.
            If Not IsNumeric(tbMargemSeguranca.Text) OrElse (CDbl(tbMargemSeguranca.Text) < 0 Or CDbl(tbMargemSeguranca.Text) > 100) Then
                tbMargemSeguranca.BackColor = Color.Silver
                tbMargemSeguranca.Focus()

                If language = "PT" Then
                    MsgBox("O valor da margem de segurança deve estar entre 0 ou 100!")
                Else
                    MsgBox("The value of the safety margin must be between 0 and 100!")
                End If

            Else
                ' A valid margin only resets the colour and, if results exist, recalculates; no
                ' other box depends on it.
                tbMargemSeguranca.BackColor = Color.GhostWhite

                If calculado = True Then
                    bCalcular.PerformClick()
                End If

            End If
        Else

            If language = "PT" Then
                MsgBox("É necessário introduzir a margem de segurança!")
            Else
                MsgBox("You need to enter the safety margin!")
            End If
            tbMargemSeguranca.BackColor = Color.Silver
            tbMargemSeguranca.Focus()
        End If

    End Sub

    Private Sub tbQuantEvaporador_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbQuantEvaporador.Leave
        If tbQuantEvaporador.Text <> "" Then

            ' Only the lower bound of 1 is checked, so 2.5 units pass and there is no upper limit.
            If Not IsNumeric(tbQuantEvaporador.Text) OrElse CDbl(tbQuantEvaporador.Text) < 1 Then
                tbQuantEvaporador.BackColor = Color.Silver
                tbQuantEvaporador.Focus()

                If language = "PT" Then
                    MsgBox("O número de aparelhos nunca pode ser menor que 1!")
                Else
                    MsgBox("The number of coolers can never be less than 1!")
                End If

            Else
                tbQuantEvaporador.BackColor = Color.GhostWhite
                ' As in the other handlers, a valid count triggers a recalculation only after a
                ' first one has run.
                If calculado = True Then
                    bCalcular.PerformClick()
                End If
            End If
        Else

            If language = "PT" Then
                MsgBox("É necessário introduzir o número de aparelhos!")
            Else
                MsgBox("You must enter the number of devices!")
            End If
            tbQuantEvaporador.BackColor = Color.Silver
            tbQuantEvaporador.Focus()
        End If

    End Sub


#End Region

End Class
