<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Embalagem_outra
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Embalagem_outra))
        Me.tbOutraEmbalagem = New System.Windows.Forms.TextBox
        Me.Label1doe = New System.Windows.Forms.Label
        Me.Button4doe = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label2doe = New System.Windows.Forms.Label
        Me.tbCPEMB = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'tbOutraEmbalagem
        '
        Me.tbOutraEmbalagem.BackColor = System.Drawing.Color.White
        Me.tbOutraEmbalagem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbOutraEmbalagem.ForeColor = System.Drawing.Color.DarkBlue
        Me.tbOutraEmbalagem.Location = New System.Drawing.Point(110, 15)
        Me.tbOutraEmbalagem.Margin = New System.Windows.Forms.Padding(6)
        Me.tbOutraEmbalagem.MaxLength = 20
        Me.tbOutraEmbalagem.Name = "tbOutraEmbalagem"
        Me.tbOutraEmbalagem.Size = New System.Drawing.Size(107, 20)
        Me.tbOutraEmbalagem.TabIndex = 125
        Me.tbOutraEmbalagem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1doe
        '
        Me.Label1doe.AutoSize = True
        Me.Label1doe.Font = New System.Drawing.Font("Berlin Sans FB Demi", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1doe.Location = New System.Drawing.Point(23, 17)
        Me.Label1doe.Name = "Label1doe"
        Me.Label1doe.Size = New System.Drawing.Size(78, 16)
        Me.Label1doe.TabIndex = 127
        Me.Label1doe.Text = "Embalagem"
        '
        'Button4doe
        '
        Me.Button4doe.AutoSize = True
        Me.Button4doe.Font = New System.Drawing.Font("Berlin Sans FB Demi", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4doe.Location = New System.Drawing.Point(76, 75)
        Me.Button4doe.Name = "Button4doe"
        Me.Button4doe.Size = New System.Drawing.Size(72, 25)
        Me.Button4doe.TabIndex = 154
        Me.Button4doe.Text = "Continuar"
        Me.Button4doe.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(152, 47)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 15)
        Me.Label13.TabIndex = 166
        Me.Label13.Text = "Kcal/Kg ºC"
        '
        'Label2doe
        '
        Me.Label2doe.AutoSize = True
        Me.Label2doe.BackColor = System.Drawing.Color.Transparent
        Me.Label2doe.Font = New System.Drawing.Font("Berlin Sans FB Demi", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2doe.ForeColor = System.Drawing.Color.Black
        Me.Label2doe.Location = New System.Drawing.Point(10, 48)
        Me.Label2doe.Name = "Label2doe"
        Me.Label2doe.Size = New System.Drawing.Size(91, 13)
        Me.Label2doe.TabIndex = 164
        Me.Label2doe.Text = "Calor Específico"
        Me.Label2doe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbCPEMB
        '
        Me.tbCPEMB.BackColor = System.Drawing.Color.White
        Me.tbCPEMB.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCPEMB.Location = New System.Drawing.Point(110, 44)
        Me.tbCPEMB.MaxLength = 5
        Me.tbCPEMB.Name = "tbCPEMB"
        Me.tbCPEMB.Size = New System.Drawing.Size(40, 21)
        Me.tbCPEMB.TabIndex = 165
        Me.tbCPEMB.Text = "0"
        Me.tbCPEMB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Embalagem_outra
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(223, 105)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label2doe)
        Me.Controls.Add(Me.tbCPEMB)
        Me.Controls.Add(Me.Button4doe)
        Me.Controls.Add(Me.tbOutraEmbalagem)
        Me.Controls.Add(Me.Label1doe)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Embalagem_outra"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Dados de Outra Embalagem"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbOutraEmbalagem As System.Windows.Forms.TextBox
    Friend WithEvents Label1doe As System.Windows.Forms.Label
    Friend WithEvents Button4doe As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label2doe As System.Windows.Forms.Label
    Friend WithEvents tbCPEMB As System.Windows.Forms.TextBox
End Class
