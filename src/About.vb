''' <summary>
''' The window that the About menu opens inside Main: product name, version and copyright.
''' </summary>
Public Class About
    Inherits System.Windows.Forms.Form

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = My.Application.Info.ProductName
        Dim info As New Label
        info.Dock = DockStyle.Fill
        info.TextAlign = ContentAlignment.MiddleCenter
        info.Text = My.Application.Info.ProductName & vbCrLf & My.Application.Info.Version.ToString & vbCrLf & My.Application.Info.Copyright
        Controls.Add(info)
    End Sub

End Class
