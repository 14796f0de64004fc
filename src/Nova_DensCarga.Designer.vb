<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Nova_DensCarga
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
        Me.tbDensCarga = New System.Windows.Forms.TextBox()
        Me.Button4dc = New System.Windows.Forms.Button()
        Me.Label1dc = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button1dc = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'tbDensCarga
        '
        Me.tbDensCarga.BackColor = System.Drawing.Color.White
        Me.tbDensCarga.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDensCarga.ForeColor = System.Drawing.Color.DarkBlue
        Me.tbDensCarga.Location = New System.Drawing.Point(176, 15)
        Me.tbDensCarga.Margin = New System.Windows.Forms.Padding(6)
        Me.tbDensCarga.MaxLength = 6
        Me.tbDensCarga.Name = "tbDensCarga"
        Me.tbDensCarga.Size = New System.Drawing.Size(58, 20)
        Me.tbDensCarga.TabIndex = 125
        Me.tbDensCarga.Text = "0"
        Me.tbDensCarga.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button4dc
        '
        Me.Button4dc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4dc.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button4dc.Location = New System.Drawing.Point(262, 44)
        Me.Button4dc.Name = "Button4dc"
        Me.Button4dc.Size = New System.Drawing.Size(58, 28)
        Me.Button4dc.TabIndex = 154
        Me.Button4dc.Text = "Ok"
        Me.Button4dc.UseVisualStyleBackColor = True
        '
        'Label1dc
        '
        Me.Label1dc.Font = New System.Drawing.Font("Berlin Sans FB Demi", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1dc.Location = New System.Drawing.Point(49, 16)
        Me.Label1dc.Name = "Label1dc"
        Me.Label1dc.Size = New System.Drawing.Size(126, 16)
        Me.Label1dc.TabIndex = 157
        Me.Label1dc.Text = "Densidade de Carga"
        Me.Label1dc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(236, 17)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(36, 15)
        Me.Label15.TabIndex = 155
        Me.Label15.Text = "Kg/m"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(270, 15)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(9, 10)
        Me.Label16.TabIndex = 156
        Me.Label16.Text = "3"
        '
        'Button1dc
        '
        Me.Button1dc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1dc.ForeColor = System.Drawing.Color.Brown
        Me.Button1dc.Location = New System.Drawing.Point(198, 44)
        Me.Button1dc.Name = "Button1dc"
        Me.Button1dc.Size = New System.Drawing.Size(58, 28)
        Me.Button1dc.TabIndex = 158
        Me.Button1dc.Text = "Voltar"
        Me.Button1dc.UseVisualStyleBackColor = True
        '
        'Nova_DensCarga
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(323, 75)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1dc)
        Me.Controls.Add(Me.Label1dc)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Button4dc)
        Me.Controls.Add(Me.tbDensCarga)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Nova_DensCarga"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Densidade de Carga"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbDensCarga As System.Windows.Forms.TextBox
    Friend WithEvents Button4dc As System.Windows.Forms.Button
    Friend WithEvents Label1dc As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button1dc As System.Windows.Forms.Button
End Class
