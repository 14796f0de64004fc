''' <summary>
''' Takes a load density in tbDensCarga and closes from either button without checking it, leaving
''' the value for the caller to read. Enter is turned into Tab, and captions come from the
''' Main.DS_Main translation table for the column named by Main.language.
''' </summary>
Public Class Nova_DensCarga

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4dc.Click
        ' Closing a dialog shown with ShowDialog keeps this instance alive, so the caller can still
        ' read tbDensCarga after Ok. (Hide left CalCama disabled under Mono.)
        Me.Close()
    End Sub

    Private Sub Nova_DensCarga_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Load sets KeyPreview, so this handler sees Enter before the focused control, and marking
        ' it handled keeps the control from also acting on it.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub Nova_DensCarga_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.KeyPreview = True
        ''******************************************************************language
        Dim row_aux As Integer
        ' Every row is scanned; a row whose Label matches a control name replaces that control's
        ' text, and controls with no matching row keep their designer captions.
        For row_aux = 0 To Main.DS_Main.Tables(0).Rows.Count - 1
            If Main.DS_Main.Tables(0).Rows(row_aux).Item("Label").ToString = "Nova_DensCarga" Then Me.Text = Main.DS_Main.Tables(0).Rows(row_aux).Item(Main.language).ToString
            If Main.DS_Main.Tables(0).Rows(row_aux).Item("Label").ToString = "Label1dc" Then Me.Label1dc.Text = Main.DS_Main.Tables(0).Rows(row_aux).Item(Main.language).ToString
            If Main.DS_Main.Tables(0).Rows(row_aux).Item("Label").ToString = "Button1dc" Then Me.Button1dc.Text = Main.DS_Main.Tables(0).Rows(row_aux).Item(Main.language).ToString
            If Main.DS_Main.Tables(0).Rows(row_aux).Item("Label").ToString = "Button4dc" Then Me.Button4dc.Text = Main.DS_Main.Tables(0).Rows(row_aux).Item(Main.language).ToString
        Next

    End Sub

    Private Sub Button1dc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1dc.Click
        Me.Close()
    End Sub
End Class
