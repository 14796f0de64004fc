<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Nova_CapacArmazenagem
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tbEntDiariaStandard10a = New System.Windows.Forms.TextBox()
        Me.Label18a = New System.Windows.Forms.Label()
        Me.Label1ca = New System.Windows.Forms.Label()
        Me.Button4ca = New System.Windows.Forms.Button()
        Me.Button1ca = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'tbEntDiariaStandard10a
        '
        Me.tbEntDiariaStandard10a.BackColor = System.Drawing.Color.White
        Me.tbEntDiariaStandard10a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbEntDiariaStandard10a.ForeColor = System.Drawing.Color.DarkBlue
        Me.tbEntDiariaStandard10a.Location = New System.Drawing.Point(115, 13)
        Me.tbEntDiariaStandard10a.Margin = New System.Windows.Forms.Padding(6)
        Me.tbEntDiariaStandard10a.MaxLength = 6
        Me.tbEntDiariaStandard10a.Name = "tbEntDiariaStandard10a"
        Me.tbEntDiariaStandard10a.Size = New System.Drawing.Size(58, 20)
        Me.tbEntDiariaStandard10a.TabIndex = 125
        Me.tbEntDiariaStandard10a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18a
        '
        Me.Label18a.AutoSize = True
        Me.Label18a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18a.Location = New System.Drawing.Point(175, 16)
        Me.Label18a.Name = "Label18a"
        Me.Label18a.Size = New System.Drawing.Size(22, 15)
        Me.Label18a.TabIndex = 126
        Me.Label18a.Text = "Kg"
        '
        'Label1ca
        '
        Me.Label1ca.Font = New System.Drawing.Font("Berlin Sans FB Demi", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1ca.Location = New System.Drawing.Point(12, 14)
        Me.Label1ca.Name = "Label1ca"
        Me.Label1ca.Size = New System.Drawing.Size(102, 18)
        Me.Label1ca.TabIndex = 127
        Me.Label1ca.Text = "Entrada Diária"
        Me.Label1ca.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button4ca
        '
        Me.Button4ca.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Button4ca.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button4ca.Location = New System.Drawing.Point(139, 42)
        Me.Button4ca.Name = "Button4ca"
        Me.Button4ca.Size = New System.Drawing.Size(58, 28)
        Me.Button4ca.TabIndex = 154
        Me.Button4ca.Text = "Ok"
        Me.Button4ca.UseVisualStyleBackColor = True
        '
        'Button1ca
        '
        Me.Button1ca.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1ca.ForeColor = System.Drawing.Color.Brown
        Me.Button1ca.Location = New System.Drawing.Point(75, 42)
        Me.Button1ca.Name = "Button1ca"
        Me.Button1ca.Size = New System.Drawing.Size(58, 28)
        Me.Button1ca.TabIndex = 157
        Me.Button1ca.Text = "Voltar"
        Me.Button1ca.UseVisualStyleBackColor = True
        '
        'Nova_CapacArmazenagem
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(206, 74)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1ca)
        Me.Controls.Add(Me.Button4ca)
        Me.Controls.Add(Me.tbEntDiariaStandard10a)
        Me.Controls.Add(Me.Label18a)
        Me.Controls.Add(Me.Label1ca)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(216, 107)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(216, 107)
        Me.Name = "Nova_CapacArmazenagem"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Capacidade de Armazenagem"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbEntDiariaStandard10a As System.Windows.Forms.TextBox
    Friend WithEvents Label18a As System.Windows.Forms.Label
    Friend WithEvents Label1ca As System.Windows.Forms.Label
    Friend WithEvents Button4ca As System.Windows.Forms.Button
    Friend WithEvents Button1ca As System.Windows.Forms.Button
End Class
