''' <summary>
''' Paints a GroupBox with a solid, single-color border whose color is set through BorderColor and
''' defaults to black. The border rectangle starts half a caption height down, so the line passes
''' through the middle of the caption. A rectangle filled with the back color, 6 pixels in from the
''' left, hides the border behind the caption, and the text is then drawn over it in the fore color.
''' </summary>
Public Class myGroupBox
    Inherits System.Windows.Forms.GroupBox
    Private _borderColor As Color = Color.Black

    Public Sub New()
        MyBase.New()
    End Sub

    Public Property BorderColor() As Color
        Get
            Return Me._borderColor
        End Get
        Set(ByVal Value As Color)
            Me._borderColor = Value
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim tSize As Size = TextRenderer.MeasureText(Me.Text, Me.Font)

        Dim borderRect As Rectangle = Me.ClientRectangle
        borderRect.Y = CType((borderRect.Y + (tSize.Height / 2)), Integer)
        borderRect.Height = CType((borderRect.Height - (tSize.Height / 2)), Integer)
        ControlPaint.DrawBorder(e.Graphics, borderRect, Me._borderColor, ButtonBorderStyle.Solid)

        Dim textRect As Rectangle = Me.ClientRectangle
        textRect.X = textRect.X + 6
        textRect.Width = tSize.Width
        textRect.Height = tSize.Height
        Using backBrush As New System.Drawing.SolidBrush(Me.BackColor)
            e.Graphics.FillRectangle(backBrush, textRect)
        End Using

        Using foreBrush As New System.Drawing.SolidBrush(Me.ForeColor)
            e.Graphics.DrawString(Me.Text, Me.Font, foreBrush, textRect)
        End Using

    End Sub
End Class
