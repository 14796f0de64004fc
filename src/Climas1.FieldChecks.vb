' Validates the form's text boxes when focus leaves them and filters keystrokes while typing. A
' rejected box is marked with a Silver back colour and gets focus back, and its message is shown
' in Portuguese when the shared language field is "PT" and in English otherwise. The length, width
' and height boxes and the insulation thickness box call medidas once all three dimension boxes
' hold text, so whichever is filled last triggers it. The six surface temperature boxes only raise
' the shared temp_var flag once all six hold text. Every TextChanged handler restores GhostWhite,
' and the numeric checks are delegated to the validar object.
Partial Public Class Climas1
    Inherits System.Windows.Forms.Form

    'declarando varivels e constantes

    Private Sub TxTcomprimento_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtComprimento.Leave

        ' An empty box gets a message and focus back. Non-empty text is first passed to
        ' validar.valida_numeric before it is compared with numbers.
        If txtComprimento.Text <> "" Then
            If validar.valida_numeric(txtComprimento.Text) = True Then
                ' The Text string is converted implicitly to a number for each comparison. The
                ' accepted range is above 0 up to and including 99, so "0" and "100" are rejected
                ' while "1" and "99" pass.
                If txtComprimento.Text <= 0 Then
                    txtComprimento.BackColor = Color.Silver
                    ' Focus is given back before the text is cleared. Clearing raises
                    ' TxTcomprimento_TextChanged, which sets the back colour to GhostWhite.
                    txtComprimento.Focus()
                    txtComprimento.Text = ""

                    If language = "PT" Then
                        MsgBox("O valor do comprimento do tosco deve ser superior a 0!")
                    Else
                        MsgBox("The coarse length value should be greater than 0!")
                    End If

                ElseIf txtComprimento.Text > 99 Then
                    txtComprimento.BackColor = Color.Silver
                    txtComprimento.Focus()
                    txtComprimento.Text = ""

                    If language = "PT" Then
                        MsgBox("O valor do comprimento do tosco não deve ser superior a 99!")
                    Else
                        MsgBox("The coarse lenght value can not exceed 100%!")
                    End If
                Else
                    txtComprimento.BackColor = Color.GhostWhite
                End If
            Else
                ' Text that valida_numeric rejects is cleared without any message.
                txtComprimento.BackColor = Color.Silver
                txtComprimento.Focus()
                txtComprimento.Clear()
            End If

        Else

            If language = "PT" Then
                MsgBox("É necessário introduzir o valor do comprimento do tosco!")
            Else
                MsgBox("You must enter the length value of coarse!")
            End If

            ' Here the box is already empty, so no TextChanged event follows and the Silver colour
            ' stays until the user types.
            txtComprimento.BackColor = Color.Silver
            txtComprimento.Focus()
        End If

        ' This runs after every branch above, so medidas is reached only when this box still holds
        ' text after validation and the other two dimension boxes are filled as well.
        If txtComprimento.Text <> "" And txtLargura.Text <> "" And txtAltura.Text <> "" Then
            medidas()
        End If

    End Sub

    ''' <summary>
    ''' Applies the same checks and the same range to the width box as the length handler, with its
    ''' own messages.
    ''' </summary>
    Private Sub TxTlargura_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLargura.Leave

        If txtLargura.Text <> "" Then
            If validar.valida_numeric(txtLargura.Text) = True Then
                If txtLargura.Text <= 0 Then
                    txtLargura.BackColor = Color.Silver
                    txtLargura.Focus()
                    txtLargura.Text = ""

                    If language = "PT" Then
                        MsgBox("O valor da largura do tosco deve ser superior a 0!")
                    Else
                        MsgBox("The coarse width value should be greater than 0!")
                    End If

                ElseIf txtLargura.Text > 99 Then
                    txtLargura.BackColor = Color.Silver
                    txtLargura.Focus()
                    txtLargura.Text = ""

                    If language = "PT" Then
                        MsgBox("O valor da largura do tosco não deve ser superior a 99!")
                    Else
                        MsgBox("The coarse width value can not exceed 100%!")
                    End If

                Else
                    txtLargura.BackColor = Color.GhostWhite
                End If
            Else
                txtLargura.BackColor = Color.Silver
                txtLargura.Focus()
                txtLargura.Clear()
            End If

        Else

            If language = "PT" Then
                MsgBox("É necessário introduzir o valor da largura do tosco!")
            Else
                MsgBox("You must enter the width value of coarse!")
            End If

            txtLargura.BackColor = Color.Silver
            txtLargura.Focus()
        End If

        ' Uses the same three-box condition as the other dimension handlers, so medidas may run
        ' again each time any of them is left with all three filled.
        If txtComprimento.Text <> "" And txtLargura.Text <> "" And txtAltura.Text <> "" Then
            medidas()
        End If

    End Sub

    ''' <summary>
    ''' The height box handler has the same flow and range as the length and width handlers.
    ''' </summary>
    Private Sub TxTaltura_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAltura.Leave

        If txtAltura.Text <> "" Then
            If validar.valida_numeric(txtAltura.Text) = True Then
                If txtAltura.Text <= 0 Then
                    txtAltura.BackColor = Color.Silver
                    txtAltura.Focus()
                    txtAltura.Text = ""

                    If language = "PT" Then
                        MsgBox("O valor da altura do tosco deve ser superior a 0!")
                    Else
                        MsgBox("The coarse height value should be greater than 0!")
                    End If

                ElseIf txtAltura.Text > 99 Then
                    txtAltura.BackColor = Color.Silver
                    txtAltura.Focus()
                    txtAltura.Text = ""

                    If language = "PT" Then
                        MsgBox("O valor da altura do tosco não deve ser superior a 99!")
                    Else
                        MsgBox("The coarse height value can not exceed 100%!")
                    End If

                Else
                    txtAltura.BackColor = Color.GhostWhite
                End If
            Else
                txtAltura.BackColor = Color.Silver
                txtAltura.Focus()
                txtAltura.Clear()
            End If

        Else

            If language = "PT" Then
                MsgBox("É necessário introduzir o valor da altura do tosco!")
            Else
                MsgBox("You must enter the height value of coarse!")
            End If

            txtAltura.BackColor = Color.Silver
            txtAltura.Focus()
        End If

        If txtComprimento.Text <> "" And txtLargura.Text <> "" And txtAltura.Text <> "" Then
            medidas()
        End If

    End Sub

    ''' <summary>
    ''' Outdoor temperature check. An empty box is accepted with no message, and non-empty text goes
    ''' to validar.valida_num_neg. A False result clears the box silently.
    ''' </summary>
    Private Sub TxTtempext_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTtempext.Leave

        If TxTtempext.Text <> "" Then
            If validar.valida_num_neg(TxTtempext.Text) = False Then
                TxTtempext.BackColor = Color.Silver
                TxTtempext.Focus()
                TxTtempext.Clear()
            Else
                TxTtempext.BackColor = Color.GhostWhite
            End If
        End If
    End Sub

    ''' <summary>
    ''' The indoor temperature must be numeric and between 4 and 16 inclusive before valida_num_neg
    ''' is consulted. An empty box gets a message and focus back.
    ''' </summary>
    Private Sub TxTtempint_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTtempint.Leave
        If TxTtempint.Text <> "" Then
            ' AndAlso stops evaluation when IsNumeric is False, so text such as "abc" never
            ' reaches the implicit number conversion in the range test. "16" passes, while "17" or
            ' "3" shows the range message and clears the box.
            If IsNumeric(TxTtempint.Text) AndAlso (TxTtempint.Text >= 4 And TxTtempint.Text <= 16) Then
                ' A value inside the range can still be cleared here, silently, if valida_num_neg
                ' returns False.
                If validar.valida_num_neg(TxTtempint.Text) = False Then
                    TxTtempint.BackColor = Color.Silver
                    TxTtempint.Focus()
                    TxTtempint.Clear()
                Else
                    TxTtempint.BackColor = Color.GhostWhite
                End If
            Else
                If language = "PT" Then
                    MsgBox("Temperatura interior deve estar compreendida entre 4ºC e 16ºC!")
                Else
                    MsgBox("Indoor temperature should be between 4ºC and 16ºC!")
                End If
                TxTtempint.BackColor = Color.Silver
                TxTtempint.Focus()
                TxTtempint.Clear()
            End If
        Else
            If language = "PT" Then
                MsgBox("É necessário introduzir a temperatura interior!")
            Else
                MsgBox("It is necessary to enter the indoor temperature!")
            End If
            TxTtempint.BackColor = Color.Silver
            TxTtempint.Focus()
        End If
    End Sub

    ''' <summary>
    ''' For the number of people, empty text gets a message. Other text is judged only by
    ''' valida_num_neg, and this handler sets no upper or lower limit.
    ''' </summary>
    Private Sub TxTpessoas_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTpessoas.Leave
        If TxTpessoas.Text <> "" Then
            If validar.valida_num_neg(TxTpessoas.Text) = False Then
                TxTpessoas.BackColor = Color.Silver
                TxTpessoas.Focus()
                TxTpessoas.Clear()
            Else
                TxTpessoas.BackColor = Color.GhostWhite
            End If
        Else
            If language = "PT" Then
                MsgBox("É necessário introduzir o número de pessoas!")
            Else
                MsgBox("It is necessary to enter the number of people!")
            End If
            TxTpessoas.BackColor = Color.Silver
            TxTpessoas.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The insulation thickness minimum is enforced first by overwriting the text. The remaining
    ''' checks and medidas run only when all three dimension boxes are filled.
    ''' </summary>
    Private Sub TxTespiso_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTespiso.Leave

        ' Numeric text below 10 is replaced rather than rejected. Entering "5", or a negative such
        ' as "-3", shows the message and leaves "10" in the box. AndAlso keeps non-numeric text
        ' out of the comparison.
        If IsNumeric(TxTespiso.Text) AndAlso TxTespiso.Text < 10 Then
            If language = "PT" Then
                MsgBox("O valor da espessura uniforme deve ser no mínimo 10mm!")
            Else
                MsgBox("The value of the uniform thickness must be at least 10mm!")
            End If
            ' The Integer 10 is converted implicitly to the string "10" when it is assigned to
            ' Text.
            TxTespiso.Text = 10
        End If

        ' If any dimension box is empty, nothing further is checked here, not even an empty
        ' thickness box.
        If txtComprimento.Text <> "" And txtLargura.Text <> "" And txtAltura.Text <> "" Then
            If TxTespiso.Text <> "" Then
                If validar.valida_num_neg(TxTespiso.Text) = False Then
                    TxTespiso.BackColor = Color.Silver
                    TxTespiso.Focus()
                    TxTespiso.Clear()
                Else
                    TxTespiso.BackColor = Color.GhostWhite
                    ' medidas also runs from here, once the thickness has passed valida_num_neg
                    ' and the three dimension boxes are filled.
                    medidas()

                End If
            Else
                If language = "PT" Then
                    MsgBox("É necessário introduzir a espessura do isolamento!")
                Else
                    MsgBox("Insulation thickness must be entered!")
                End If
                TxTespiso.BackColor = Color.Silver
                TxTespiso.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Not binds more tightly than And, so a key is discarded when Char.IsNumber is False and it is
    ''' not Backspace. The separator and minus sign are discarded too, so only whole, unsigned
    ''' numbers can be typed into the humidity box.
    ''' </summary>
    Private Sub tbHumidade_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbHumidade.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Relative humidity must lie between 0 and 100 inclusive. "0" and "100" are kept, while "101"
    ''' is cleared with a message. Non-empty text must pass valida_numeric first.
    ''' </summary>
    Private Sub tbHumidade_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbHumidade.Leave

        If tbHumidade.Text <> "" Then
            If validar.valida_numeric(tbHumidade.Text) = True Then
                If (tbHumidade.Text) < 0 Then
                    tbHumidade.BackColor = Color.Silver
                    tbHumidade.Focus()
                    tbHumidade.Text = ""

                    If language = "PT" Then
                        MsgBox("O valor deve ser superior a 0%!")
                    Else
                        MsgBox("Value must be greater than 0%!")
                    End If

                ElseIf (tbHumidade.Text) > 100 Then
                    tbHumidade.BackColor = Color.Silver
                    tbHumidade.Focus()
                    tbHumidade.Text = ""

                    If language = "PT" Then
                        MsgBox("O valor não pode ultrapassar 100%!")
                    Else
                        MsgBox("The value can not exceed 100%!")
                    End If

                Else
                    ' Only a value inside the 0 to 100 range reaches this branch and gets the
                    ' normal colour.
                    tbHumidade.BackColor = Color.GhostWhite
                End If
            Else
                tbHumidade.BackColor = Color.Silver
                tbHumidade.Focus()
                tbHumidade.Clear()
            End If
        Else

            If language = "PT" Then
                MsgBox("É necessário introduzir o valor da Humidade Relativa!")
            Else
                MsgBox("You must enter the Relative Humidity value!")
            End If

            tbHumidade.BackColor = Color.Silver
            tbHumidade.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Editing the indoor temperature removes the Silver error colour set by its Leave handler.
    ''' </summary>
    Private Sub TxTtempint_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTtempint.TextChanged
        TxTtempint.BackColor = Color.GhostWhite
    End Sub

    ''' <summary>
    ''' The outdoor temperature box has no KeyPress filter in this file, so any key can be typed.
    ''' This handler only resets the colour.
    ''' </summary>
    Private Sub TxTtempext_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTtempext.TextChanged
        TxTtempext.BackColor = Color.GhostWhite
    End Sub

    ''' <summary>
    ''' The surface temperature boxes accept digits, Backspace, the character held in separator, and
    ''' a minus sign, so values with a separator and negative values can be typed. Any other key is
    ''' swallowed by setting Handled.
    ''' </summary>
    Private Sub TxTtempsul_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxTtempsul.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> separator And e.KeyChar <> "-" Then
            e.Handled = True
        End If
    End Sub

    Private Sub TxTtempsul_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTtempsul.TextChanged
        TxTtempsul.BackColor = Color.GhostWhite
    End Sub

    Private Sub TxTtempoeste_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxTtempoeste.KeyPress

        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> separator And e.KeyChar <> "-" Then
            e.Handled = True
        End If

    End Sub

    Private Sub TxTtempoeste_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTtempoeste.TextChanged

        TxTtempoeste.BackColor = Color.GhostWhite
    End Sub

    Private Sub TxTtempeste_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxTtempeste.KeyPress

        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> separator And e.KeyChar <> "-" Then
            e.Handled = True
        End If

    End Sub

    Private Sub TxTtempeste_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTtempeste.TextChanged
        TxTtempeste.BackColor = Color.GhostWhite
    End Sub


    Private Sub TxTtemptecto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxTtemptecto.KeyPress

        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> separator And e.KeyChar <> "-" Then
            e.Handled = True
        End If

    End Sub

    Private Sub TxTtemptecto_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTtemptecto.TextChanged
        TxTtemptecto.BackColor = Color.GhostWhite
    End Sub


    Private Sub TxTtempchao_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxTtempchao.KeyPress

        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> separator And e.KeyChar <> "-" Then
            e.Handled = True
        End If

    End Sub

    Private Sub TxTtempchao_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTtempchao.TextChanged
        TxTtempchao.BackColor = Color.GhostWhite
    End Sub

    Private Sub TxTtempnorte_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxTtempnorte.KeyPress

        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> separator And e.KeyChar <> "-" Then
            e.Handled = True
        End If

    End Sub


    ''' <summary>
    ''' Each of the six surface temperature Leave handlers repeats this test, so temp_var becomes
    ''' True when the last of the six boxes to be left completes the set. Nothing in this file sets
    ''' it back to False, so clearing a box afterwards leaves it True.
    ''' </summary>
    Private Sub TxTtempnorte_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTtempnorte.Leave
        If TxTtempnorte.Text <> "" And TxTtempsul.Text <> "" And TxTtempchao.Text <> "" And TxTtemptecto.Text <> "" And TxTtempeste.Text <> "" And TxTtempoeste.Text <> "" Then
            temp_var = True
        End If
    End Sub


    ''' <summary>
    ''' Same six-box test as the north handler. The order in which the boxes are filled does not
    ''' matter.
    ''' </summary>
    Private Sub TxTtempoeste_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTtempoeste.Leave

        If TxTtempnorte.Text <> "" And TxTtempsul.Text <> "" And TxTtempchao.Text <> "" And TxTtemptecto.Text <> "" And TxTtempeste.Text <> "" And TxTtempoeste.Text <> "" Then
            temp_var = True
        End If

    End Sub

    Private Sub TxTtemptecto_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTtemptecto.Leave
        If TxTtempnorte.Text <> "" And TxTtempsul.Text <> "" And TxTtempchao.Text <> "" And TxTtemptecto.Text <> "" And TxTtempeste.Text <> "" And TxTtempoeste.Text <> "" Then
            temp_var = True
        End If
    End Sub

    Private Sub TxTtempsul_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTtempsul.Leave
        If TxTtempnorte.Text <> "" And TxTtempsul.Text <> "" And TxTtempchao.Text <> "" And TxTtemptecto.Text <> "" And TxTtempeste.Text <> "" And TxTtempoeste.Text <> "" Then
            temp_var = True
        End If
    End Sub

    Private Sub TxTtempeste_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTtempeste.Leave
        If TxTtempnorte.Text <> "" And TxTtempsul.Text <> "" And TxTtempchao.Text <> "" And TxTtemptecto.Text <> "" And TxTtempeste.Text <> "" And TxTtempoeste.Text <> "" Then
            temp_var = True
        End If
    End Sub

    Private Sub TxTtempchao_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTtempchao.Leave
        If TxTtempnorte.Text <> "" And TxTtempsul.Text <> "" And TxTtempchao.Text <> "" And TxTtemptecto.Text <> "" And TxTtempeste.Text <> "" And TxTtempoeste.Text <> "" Then
            temp_var = True
        End If
    End Sub

    ''' <summary>
    ''' The surface temperature boxes have no Leave validation of their own, so this reset only
    ''' matters if other code has changed the colour.
    ''' </summary>
    Private Sub TxTtempnorte_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTtempnorte.TextChanged
        TxTtempnorte.BackColor = Color.GhostWhite
    End Sub


    ''' <summary>
    ''' The dimension boxes drop their Silver mark as soon as their text changes, including when a
    ''' Leave handler clears them.
    ''' </summary>
    Private Sub TxTcomprimento_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtComprimento.TextChanged
        txtComprimento.BackColor = Color.GhostWhite
    End Sub

    Private Sub TxTlargura_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLargura.TextChanged
        txtLargura.BackColor = Color.GhostWhite
    End Sub

    Private Sub TxTaltura_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAltura.TextChanged
        txtAltura.BackColor = Color.GhostWhite
    End Sub

    ''' <summary>
    ''' Works like the surface temperature filters but without the minus sign, so only unsigned
    ''' values with the separator character can be typed.
    ''' </summary>
    Private Sub tbTempFuncComp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbTempFuncComp.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> separator Then
            e.Handled = True
        End If
    End Sub

End Class
