''' <summary>
''' Start menu that records which project type the user picked and opens the matching window. Each
''' project button stores a short code in projecto, hides this menu and shows CalCama as an MDI
''' child of Main, while bClimas opens Climas1 the same way without touching projecto. Every button
''' has a MouseEnter and MouseLeave pair that swaps its background between button4a and button4, so
''' the hovered button stands out. The code must be stored before CalCama is shown, so anything
''' reading projecto once that form opens sees the current choice.
''' </summary>
Public Class MenuInicial

    ''' <summary>
    ''' Stays Nothing until a project button is clicked. Each later click overwrites it, so it
    ''' always holds the most recent choice.
    ''' </summary>
    Public projecto As String
    Private CalCam As New CalCam

    Private Sub rbArrefRapido_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbArrefRapido.Click
        ' Each project button follows the same pattern with its own code: AR, CR, V, CF, CC or
        ' CCEP.
        projecto = "AR"
        ' Hide, not Close, leaves this form object and its projecto value in place for other code
        ' to read.
        Me.Hide()
        With CalCama
            .MdiParent = Main
            .Show()
            .Visible = True
        End With
    End Sub

    Private Sub rbCongRapida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCongRapida.Click
        projecto = "CR"
        Me.Hide()
        With CalCama
            .MdiParent = Main
            .Show()
            .Visible = True
        End With
    End Sub

    Private Sub rbVidragem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbVidragem.Click
        projecto = "V"
        Me.Hide()
        With CalCama
            .MdiParent = Main
            .Show()
            .Visible = True
        End With
    End Sub

    Private Sub rbConsFrescos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbConsFrescos.Click
        projecto = "CF"
        Me.Hide()
        With CalCama
            .MdiParent = Main
            .Show()
            .Visible = True
        End With
    End Sub

    Private Sub rbConsCongelados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbConsCongelados.Click
        projecto = "CC"
        Me.Hide()
        With CalCama
            .MdiParent = Main
            .Show()
            .Visible = True
        End With
    End Sub

    Private Sub rbConsCongEntProduto_Click(sender As Object, e As EventArgs) Handles rbConsCongEntProduto.Click
        projecto = "CCEP"
        Me.Hide()
        With CalCama
            .MdiParent = Main
            .Show()
            .Visible = True
        End With
    End Sub

    ''' <summary>
    ''' Leaves projecto unchanged, so it still holds the code of an earlier project click, or
    ''' Nothing if there was none.
    ''' </summary>
    Private Sub bClimas_Click(sender As Object, e As EventArgs) Handles bClimas.Click
        Me.Hide()
        With Climas1
            .MdiParent = Main
            .Show()
            .Visible = True
        End With
    End Sub

    Private Sub MenuInicial_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub rbArrefRapido_MouseEnter(sender As Object, e As EventArgs) Handles rbArrefRapido.MouseEnter
        ' Hover handlers work in pairs: MouseEnter sets the highlighted image button4a and
        ' MouseLeave restores button4.
        rbArrefRapido.BackgroundImage = My.Resources.button4a
        ' Moving focus on hover makes the highlighted button the focused control, so pressing
        ' Enter or Space acts on the button under the mouse.
        rbArrefRapido.Focus()
    End Sub

    Private Sub rbArrefRapido_MouseLeave(sender As Object, e As EventArgs) Handles rbArrefRapido.MouseLeave
        ' Only the image is restored here; focus stays on this button until the mouse enters
        ' another one.
        rbArrefRapido.BackgroundImage = My.Resources.button4
    End Sub

    Private Sub rbConsFrescos_MouseEnter(sender As Object, e As EventArgs) Handles rbConsFrescos.MouseEnter
        rbConsFrescos.BackgroundImage = My.Resources.button4a
        rbConsFrescos.Focus()
    End Sub

    Private Sub rbConsFrescos_MouseLeave(sender As Object, e As EventArgs) Handles rbConsFrescos.MouseLeave
        rbConsFrescos.BackgroundImage = My.Resources.button4
    End Sub

    Private Sub rbCongRapida_MouseEnter(sender As Object, e As EventArgs) Handles rbCongRapida.MouseEnter
        rbCongRapida.BackgroundImage = My.Resources.button4a
        rbCongRapida.Focus()
    End Sub

    Private Sub rbCongRapida_MouseLeave(sender As Object, e As EventArgs) Handles rbCongRapida.MouseLeave
        rbCongRapida.BackgroundImage = My.Resources.button4
    End Sub

    Private Sub rbConsCongelados_MouseEnter(sender As Object, e As EventArgs) Handles rbConsCongelados.MouseEnter
        rbConsCongelados.BackgroundImage = My.Resources.button4a
        rbConsCongelados.Focus()
    End Sub

    Private Sub rbConsCongelados_MouseLeave(sender As Object, e As EventArgs) Handles rbConsCongelados.MouseLeave
        rbConsCongelados.BackgroundImage = My.Resources.button4
    End Sub

    Private Sub rbVidragem_MouseEnter(sender As Object, e As EventArgs) Handles rbVidragem.MouseEnter
        rbVidragem.BackgroundImage = My.Resources.button4a
        rbVidragem.Focus()
    End Sub

    Private Sub rbVidragem_MouseLeave(sender As Object, e As EventArgs) Handles rbVidragem.MouseLeave
        rbVidragem.BackgroundImage = My.Resources.button4
    End Sub

    Private Sub rbConsCongEntProduto_MouseEnter(sender As Object, e As EventArgs) Handles rbConsCongEntProduto.MouseEnter
        rbConsCongEntProduto.BackgroundImage = My.Resources.button4a
        rbConsCongEntProduto.Focus()
    End Sub

    Private Sub rbConsCongEntProduto_MouseLeave(sender As Object, e As EventArgs) Handles rbConsCongEntProduto.MouseLeave
        rbConsCongEntProduto.BackgroundImage = My.Resources.button4
    End Sub

    Private Sub bClimas_MouseEnter(sender As Object, e As EventArgs) Handles bClimas.MouseEnter
        bClimas.BackgroundImage = My.Resources.button4a
        ' The climate button gets the same hover highlight and focus move as the project buttons.
        bClimas.Focus()
    End Sub

    Private Sub bClimas_MouseLeave(sender As Object, e As EventArgs) Handles bClimas.MouseLeave
        bClimas.BackgroundImage = My.Resources.button4
    End Sub
End Class
