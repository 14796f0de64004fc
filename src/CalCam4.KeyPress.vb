Partial Public Class CalCam4
    Inherits System.Windows.Forms.Form

    '#######################################################################################################
    '
    '   Esta funcao esta ligada ao evento de premir uma tecla no formulario:
    '               ---> Se for "ENTER" move para o proximo campo ("TAB")
    '
    Private Sub CalCam4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' KeyPress reports the Enter key as a carriage return. The form only sees it before the
        ' focused control does when KeyPreview is True. Shift+Enter also arrives as a carriage
        ' return, so it moves forward too.
        If e.KeyChar = ControlChars.Cr Then
            ' Marking the key handled keeps the carriage return from reaching the focused control,
            ' so a multiline text box gets no line break.
            e.Handled = True
            ' The queued Tab moves focus by TabIndex order and skips controls whose TabStop is
            ' False. The field order therefore depends on the tab order set in the designer, not
            ' on the order of these declarations.
            SendKeys.Send("{TAB}")
        End If
    End Sub

End Class
