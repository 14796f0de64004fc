''' <summary>
''' Collects a daily entry capacity in tbEntDiariaStandard10a and lets the confirm button close the
''' form only when that value does not exceed the maximum in CalCama.tbEntDiariaStandard. Keystroke
''' filtering keeps the box to a number with at most one CalCama.separator, Enter acts as Tab, and
''' captions come from the Main.DS_Main translation table.
''' </summary>
Public Class Nova_CapacArmazenagem
    Private charIndex As Integer

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4ca.Click
        Try
            ' CDbl throws on an empty or non-numeric entry in either box, and the Catch then
            ' clears the entry just as for an over-limit value; e.g. 120 against a maximum of 100
            ' is rejected, while 100 passes.
            If CDbl(Me.tbEntDiariaStandard10a.Text) > CDbl(CalCama.tbEntDiariaStandard.Text) Then
                MsgBox("Capacidade de entrada diária não pode exceder a capacidade máxima!", vbExclamation)
                Me.tbEntDiariaStandard10a.Text = ""
                Me.tbEntDiariaStandard10a.Focus()
            Else
                Me.Close()
            End If


        Catch ex As Exception
            Me.tbEntDiariaStandard10a.Text = ""
            Me.tbEntDiariaStandard10a.Focus()
        End Try
    End Sub

    Private Sub Nova_CapacArmazenagem_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Load sets KeyPreview, so this handler sees Enter before the focused control, and marking
        ' it handled stops the control from acting on it.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub tbEntDiariaStandard10a_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbEntDiariaStandard10a.KeyPress
        ' On an empty box the first key must be a nonzero digit or backspace, so no leading zero
        ' or separator can be typed.
        If tbEntDiariaStandard10a.Text = "" Then
            If e.KeyChar = "0" Then
                e.Handled = True
            End If
            If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = vbBack Then
                e.Handled = True
            End If
        Else
            For charIndex = 0 To Me.tbEntDiariaStandard10a.Text.Length - 1

                ' Once a separator is present only digits and backspace pass, keeping a single
                ' separator in the value.
                If Me.tbEntDiariaStandard10a.Text.Contains(CalCama.separator) Then
                    If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = vbBack Then
                        e.Handled = True
                    End If
                Else
                    If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = vbBack _
                                And Not e.KeyChar = CalCama.separator Then
                        e.Handled = True
                    End If
                End If

            Next
        End If
       
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1ca.Click
        Me.Close()
    End Sub

    Private Sub Nova_CapacArmazenagem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.KeyPreview = True

        ''******************************************************************language
        Dim row_aux As Integer
        ' A row whose Label equals a control name sets that caption from the Main.language column;
        ' a later match overrides an earlier one.
        For row_aux = 0 To Main.DS_Main.Tables(0).Rows.Count - 1
            If Main.DS_Main.Tables(0).Rows(row_aux).Item("Label").ToString = "Nova_CapacArmazenagem" Then Me.Text = Main.DS_Main.Tables(0).Rows(row_aux).Item(Main.language).ToString
            If Main.DS_Main.Tables(0).Rows(row_aux).Item("Label").ToString = "Label1ca" Then Me.Label1ca.Text = Main.DS_Main.Tables(0).Rows(row_aux).Item(Main.language).ToString
            If Main.DS_Main.Tables(0).Rows(row_aux).Item("Label").ToString = "Button1ca" Then Me.Button1ca.Text = Main.DS_Main.Tables(0).Rows(row_aux).Item(Main.language).ToString
            If Main.DS_Main.Tables(0).Rows(row_aux).Item("Label").ToString = "Button4ca" Then Me.Button4ca.Text = Main.DS_Main.Tables(0).Rows(row_aux).Item(Main.language).ToString
        Next

    End Sub
End Class
