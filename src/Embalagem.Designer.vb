<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Embalagem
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
        Me.Label13 = New System.Windows.Forms.Label
        Me.tbPESPTP = New System.Windows.Forms.TextBox
        Me.Label2dde = New System.Windows.Forms.Label
        Me.Label3dde = New System.Windows.Forms.Label
        Me.cbProdEmbalado = New System.Windows.Forms.ComboBox
        Me.tbCPEMB = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1dde = New System.Windows.Forms.Label
        Me.Button4dde = New System.Windows.Forms.Button
        Me.rbOutraEmbalagem = New System.Windows.Forms.Button
        Me.tbUsar = New System.Windows.Forms.TextBox
        Me.Button1dde = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Enabled = False
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(321, 74)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 15)
        Me.Label13.TabIndex = 163
        Me.Label13.Text = "Kcal/Kg ºC"
        '
        'tbPESPTP
        '
        Me.tbPESPTP.BackColor = System.Drawing.Color.White
        Me.tbPESPTP.Enabled = False
        Me.tbPESPTP.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPESPTP.Location = New System.Drawing.Point(279, 41)
        Me.tbPESPTP.MaxLength = 3
        Me.tbPESPTP.Name = "tbPESPTP"
        Me.tbPESPTP.Size = New System.Drawing.Size(40, 21)
        Me.tbPESPTP.TabIndex = 161
        Me.tbPESPTP.Text = "10"
        Me.tbPESPTP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2dde
        '
        Me.Label2dde.BackColor = System.Drawing.Color.Transparent
        Me.Label2dde.Enabled = False
        Me.Label2dde.Font = New System.Drawing.Font("Berlin Sans FB Demi", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2dde.ForeColor = System.Drawing.Color.Black
        Me.Label2dde.Location = New System.Drawing.Point(4, 42)
        Me.Label2dde.Name = "Label2dde"
        Me.Label2dde.Size = New System.Drawing.Size(269, 20)
        Me.Label2dde.TabIndex = 156
        Me.Label2dde.Text = "% da Embalagem sobre Peso Total do Produto"
        Me.Label2dde.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3dde
        '
        Me.Label3dde.BackColor = System.Drawing.Color.Transparent
        Me.Label3dde.Enabled = False
        Me.Label3dde.Font = New System.Drawing.Font("Berlin Sans FB Demi", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3dde.ForeColor = System.Drawing.Color.Black
        Me.Label3dde.Location = New System.Drawing.Point(4, 72)
        Me.Label3dde.Name = "Label3dde"
        Me.Label3dde.Size = New System.Drawing.Size(269, 20)
        Me.Label3dde.TabIndex = 159
        Me.Label3dde.Text = "Calor Específico"
        Me.Label3dde.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbProdEmbalado
        '
        Me.cbProdEmbalado.BackColor = System.Drawing.Color.White
        Me.cbProdEmbalado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbProdEmbalado.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbProdEmbalado.FormattingEnabled = True
        Me.cbProdEmbalado.Location = New System.Drawing.Point(189, 12)
        Me.cbProdEmbalado.Name = "cbProdEmbalado"
        Me.cbProdEmbalado.Size = New System.Drawing.Size(130, 23)
        Me.cbProdEmbalado.TabIndex = 157
        '
        'tbCPEMB
        '
        Me.tbCPEMB.BackColor = System.Drawing.Color.White
        Me.tbCPEMB.Enabled = False
        Me.tbCPEMB.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCPEMB.Location = New System.Drawing.Point(279, 71)
        Me.tbCPEMB.MaxLength = 5
        Me.tbCPEMB.Name = "tbCPEMB"
        Me.tbCPEMB.Size = New System.Drawing.Size(40, 21)
        Me.tbCPEMB.TabIndex = 162
        Me.tbCPEMB.Text = "0"
        Me.tbCPEMB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Enabled = False
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(321, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 15)
        Me.Label2.TabIndex = 165
        Me.Label2.Text = "%"
        '
        'Label1dde
        '
        Me.Label1dde.BackColor = System.Drawing.Color.Transparent
        Me.Label1dde.Font = New System.Drawing.Font("Berlin Sans FB Demi", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1dde.ForeColor = System.Drawing.Color.Black
        Me.Label1dde.Location = New System.Drawing.Point(63, 17)
        Me.Label1dde.Name = "Label1dde"
        Me.Label1dde.Size = New System.Drawing.Size(120, 13)
        Me.Label1dde.TabIndex = 166
        Me.Label1dde.Text = "Embalagem"
        Me.Label1dde.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button4dde
        '
        Me.Button4dde.AutoSize = True
        Me.Button4dde.Font = New System.Drawing.Font("Berlin Sans FB Demi", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4dde.Location = New System.Drawing.Point(201, 98)
        Me.Button4dde.Name = "Button4dde"
        Me.Button4dde.Size = New System.Drawing.Size(72, 25)
        Me.Button4dde.TabIndex = 168
        Me.Button4dde.Text = "Continuar"
        Me.Button4dde.UseVisualStyleBackColor = True
        '
        'rbOutraEmbalagem
        '
        Me.rbOutraEmbalagem.AutoSize = True
        Me.rbOutraEmbalagem.Font = New System.Drawing.Font("Berlin Sans FB Demi", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbOutraEmbalagem.Location = New System.Drawing.Point(324, 11)
        Me.rbOutraEmbalagem.Name = "rbOutraEmbalagem"
        Me.rbOutraEmbalagem.Size = New System.Drawing.Size(50, 25)
        Me.rbOutraEmbalagem.TabIndex = 169
        Me.rbOutraEmbalagem.Text = "Outra"
        Me.rbOutraEmbalagem.UseVisualStyleBackColor = True
        '
        'tbUsar
        '
        Me.tbUsar.BackColor = System.Drawing.Color.White
        Me.tbUsar.Enabled = False
        Me.tbUsar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbUsar.Location = New System.Drawing.Point(146, 101)
        Me.tbUsar.MaxLength = 3
        Me.tbUsar.Name = "tbUsar"
        Me.tbUsar.Size = New System.Drawing.Size(26, 21)
        Me.tbUsar.TabIndex = 170
        Me.tbUsar.Text = "10"
        Me.tbUsar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button1dde
        '
        Me.Button1dde.AutoSize = True
        Me.Button1dde.Font = New System.Drawing.Font("Berlin Sans FB Demi", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1dde.Location = New System.Drawing.Point(123, 98)
        Me.Button1dde.Name = "Button1dde"
        Me.Button1dde.Size = New System.Drawing.Size(72, 25)
        Me.Button1dde.TabIndex = 171
        Me.Button1dde.Text = "Não Usar"
        Me.Button1dde.UseVisualStyleBackColor = True
        '
        'Embalagem
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(386, 130)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1dde)
        Me.Controls.Add(Me.tbUsar)
        Me.Controls.Add(Me.rbOutraEmbalagem)
        Me.Controls.Add(Me.Button4dde)
        Me.Controls.Add(Me.Label1dde)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.tbPESPTP)
        Me.Controls.Add(Me.Label2dde)
        Me.Controls.Add(Me.Label3dde)
        Me.Controls.Add(Me.cbProdEmbalado)
        Me.Controls.Add(Me.tbCPEMB)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Embalagem"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Dados de Embalagem"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents tbPESPTP As System.Windows.Forms.TextBox
    Friend WithEvents Label2dde As System.Windows.Forms.Label
    Friend WithEvents Label3dde As System.Windows.Forms.Label
    Friend WithEvents cbProdEmbalado As System.Windows.Forms.ComboBox
    Friend WithEvents tbCPEMB As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1dde As System.Windows.Forms.Label
    Friend WithEvents Button4dde As System.Windows.Forms.Button
    Friend WithEvents rbOutraEmbalagem As System.Windows.Forms.Button
    Friend WithEvents tbUsar As System.Windows.Forms.TextBox
    Friend WithEvents Button1dde As System.Windows.Forms.Button
End Class
