<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Esp_NaoUniforme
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
        Me.tbEspNorte = New System.Windows.Forms.TextBox
        Me.Label18a = New System.Windows.Forms.Label
        Me.Label1enu = New System.Windows.Forms.Label
        Me.tbEspOeste = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2enu = New System.Windows.Forms.Label
        Me.tbEspTecto = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label3enu = New System.Windows.Forms.Label
        Me.tbEspSul = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4enu = New System.Windows.Forms.Label
        Me.tbEspEste = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5enu = New System.Windows.Forms.Label
        Me.tbEspChao = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label6enu = New System.Windows.Forms.Label
        Me.Button1enu = New System.Windows.Forms.Button
        Me.Button4enu = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'tbEspNorte
        '
        Me.tbEspNorte.BackColor = System.Drawing.Color.White
        Me.tbEspNorte.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbEspNorte.ForeColor = System.Drawing.Color.DarkBlue
        Me.tbEspNorte.Location = New System.Drawing.Point(50, 15)
        Me.tbEspNorte.Margin = New System.Windows.Forms.Padding(6)
        Me.tbEspNorte.MaxLength = 3
        Me.tbEspNorte.Name = "tbEspNorte"
        Me.tbEspNorte.Size = New System.Drawing.Size(40, 20)
        Me.tbEspNorte.TabIndex = 0
        Me.tbEspNorte.Text = "40"
        Me.tbEspNorte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18a
        '
        Me.Label18a.AutoSize = True
        Me.Label18a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18a.Location = New System.Drawing.Point(92, 18)
        Me.Label18a.Name = "Label18a"
        Me.Label18a.Size = New System.Drawing.Size(29, 14)
        Me.Label18a.TabIndex = 126
        Me.Label18a.Text = "mm"
        '
        'Label1enu
        '
        Me.Label1enu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1enu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1enu.Location = New System.Drawing.Point(5, 18)
        Me.Label1enu.Name = "Label1enu"
        Me.Label1enu.Size = New System.Drawing.Size(45, 14)
        Me.Label1enu.TabIndex = 127
        Me.Label1enu.Text = "Norte"
        Me.Label1enu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbEspOeste
        '
        Me.tbEspOeste.BackColor = System.Drawing.Color.White
        Me.tbEspOeste.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbEspOeste.ForeColor = System.Drawing.Color.DarkBlue
        Me.tbEspOeste.Location = New System.Drawing.Point(50, 38)
        Me.tbEspOeste.Margin = New System.Windows.Forms.Padding(6)
        Me.tbEspOeste.MaxLength = 3
        Me.tbEspOeste.Name = "tbEspOeste"
        Me.tbEspOeste.Size = New System.Drawing.Size(40, 20)
        Me.tbEspOeste.TabIndex = 4
        Me.tbEspOeste.Text = "40"
        Me.tbEspOeste.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(92, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 14)
        Me.Label1.TabIndex = 156
        Me.Label1.Text = "mm"
        '
        'Label2enu
        '
        Me.Label2enu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2enu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2enu.Location = New System.Drawing.Point(5, 41)
        Me.Label2enu.Name = "Label2enu"
        Me.Label2enu.Size = New System.Drawing.Size(45, 14)
        Me.Label2enu.TabIndex = 157
        Me.Label2enu.Text = "Oeste"
        Me.Label2enu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbEspTecto
        '
        Me.tbEspTecto.BackColor = System.Drawing.Color.White
        Me.tbEspTecto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbEspTecto.ForeColor = System.Drawing.Color.DarkBlue
        Me.tbEspTecto.Location = New System.Drawing.Point(50, 61)
        Me.tbEspTecto.Margin = New System.Windows.Forms.Padding(6)
        Me.tbEspTecto.MaxLength = 3
        Me.tbEspTecto.Name = "tbEspTecto"
        Me.tbEspTecto.Size = New System.Drawing.Size(40, 20)
        Me.tbEspTecto.TabIndex = 8
        Me.tbEspTecto.Text = "40"
        Me.tbEspTecto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(92, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 14)
        Me.Label3.TabIndex = 159
        Me.Label3.Text = "mm"
        '
        'Label3enu
        '
        Me.Label3enu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3enu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3enu.Location = New System.Drawing.Point(5, 64)
        Me.Label3enu.Name = "Label3enu"
        Me.Label3enu.Size = New System.Drawing.Size(45, 14)
        Me.Label3enu.TabIndex = 160
        Me.Label3enu.Text = "Tecto"
        Me.Label3enu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbEspSul
        '
        Me.tbEspSul.BackColor = System.Drawing.Color.White
        Me.tbEspSul.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbEspSul.ForeColor = System.Drawing.Color.DarkBlue
        Me.tbEspSul.Location = New System.Drawing.Point(171, 15)
        Me.tbEspSul.Margin = New System.Windows.Forms.Padding(6)
        Me.tbEspSul.MaxLength = 3
        Me.tbEspSul.Name = "tbEspSul"
        Me.tbEspSul.Size = New System.Drawing.Size(40, 20)
        Me.tbEspSul.TabIndex = 2
        Me.tbEspSul.Text = "40"
        Me.tbEspSul.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(213, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 14)
        Me.Label5.TabIndex = 162
        Me.Label5.Text = "mm"
        '
        'Label4enu
        '
        Me.Label4enu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4enu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4enu.Location = New System.Drawing.Point(127, 18)
        Me.Label4enu.Name = "Label4enu"
        Me.Label4enu.Size = New System.Drawing.Size(45, 14)
        Me.Label4enu.TabIndex = 163
        Me.Label4enu.Text = "Sul"
        Me.Label4enu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbEspEste
        '
        Me.tbEspEste.BackColor = System.Drawing.Color.White
        Me.tbEspEste.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbEspEste.ForeColor = System.Drawing.Color.DarkBlue
        Me.tbEspEste.Location = New System.Drawing.Point(171, 38)
        Me.tbEspEste.Margin = New System.Windows.Forms.Padding(6)
        Me.tbEspEste.MaxLength = 3
        Me.tbEspEste.Name = "tbEspEste"
        Me.tbEspEste.Size = New System.Drawing.Size(40, 20)
        Me.tbEspEste.TabIndex = 6
        Me.tbEspEste.Text = "40"
        Me.tbEspEste.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(213, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 14)
        Me.Label7.TabIndex = 165
        Me.Label7.Text = "mm"
        '
        'Label5enu
        '
        Me.Label5enu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5enu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5enu.Location = New System.Drawing.Point(127, 41)
        Me.Label5enu.Name = "Label5enu"
        Me.Label5enu.Size = New System.Drawing.Size(45, 14)
        Me.Label5enu.TabIndex = 166
        Me.Label5enu.Text = "Este"
        Me.Label5enu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbEspChao
        '
        Me.tbEspChao.BackColor = System.Drawing.Color.White
        Me.tbEspChao.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbEspChao.ForeColor = System.Drawing.Color.DarkBlue
        Me.tbEspChao.Location = New System.Drawing.Point(171, 61)
        Me.tbEspChao.Margin = New System.Windows.Forms.Padding(6)
        Me.tbEspChao.MaxLength = 3
        Me.tbEspChao.Name = "tbEspChao"
        Me.tbEspChao.Size = New System.Drawing.Size(40, 20)
        Me.tbEspChao.TabIndex = 10
        Me.tbEspChao.Text = "0"
        Me.tbEspChao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(213, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 14)
        Me.Label9.TabIndex = 168
        Me.Label9.Text = "mm"
        '
        'Label6enu
        '
        Me.Label6enu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6enu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6enu.Location = New System.Drawing.Point(127, 64)
        Me.Label6enu.Name = "Label6enu"
        Me.Label6enu.Size = New System.Drawing.Size(45, 14)
        Me.Label6enu.TabIndex = 169
        Me.Label6enu.Text = "Chão"
        Me.Label6enu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button1enu
        '
        Me.Button1enu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1enu.ForeColor = System.Drawing.Color.Brown
        Me.Button1enu.Location = New System.Drawing.Point(121, 93)
        Me.Button1enu.Name = "Button1enu"
        Me.Button1enu.Size = New System.Drawing.Size(58, 28)
        Me.Button1enu.TabIndex = 14
        Me.Button1enu.Text = "Voltar"
        Me.Button1enu.UseVisualStyleBackColor = True
        '
        'Button4enu
        '
        Me.Button4enu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4enu.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button4enu.Location = New System.Drawing.Point(185, 93)
        Me.Button4enu.Name = "Button4enu"
        Me.Button4enu.Size = New System.Drawing.Size(58, 28)
        Me.Button4enu.TabIndex = 12
        Me.Button4enu.Text = "Ok"
        Me.Button4enu.UseVisualStyleBackColor = True
        '
        'Esp_NaoUniforme
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(248, 127)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1enu)
        Me.Controls.Add(Me.tbEspChao)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6enu)
        Me.Controls.Add(Me.tbEspEste)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5enu)
        Me.Controls.Add(Me.tbEspSul)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4enu)
        Me.Controls.Add(Me.tbEspTecto)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label3enu)
        Me.Controls.Add(Me.tbEspOeste)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2enu)
        Me.Controls.Add(Me.Button4enu)
        Me.Controls.Add(Me.tbEspNorte)
        Me.Controls.Add(Me.Label18a)
        Me.Controls.Add(Me.Label1enu)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Esp_NaoUniforme"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Espessuras Não Uniformes"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbEspNorte As System.Windows.Forms.TextBox
    Friend WithEvents Label18a As System.Windows.Forms.Label
    Friend WithEvents Label1enu As System.Windows.Forms.Label
    Friend WithEvents tbEspOeste As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2enu As System.Windows.Forms.Label
    Friend WithEvents tbEspTecto As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label3enu As System.Windows.Forms.Label
    Friend WithEvents tbEspSul As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4enu As System.Windows.Forms.Label
    Friend WithEvents tbEspEste As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5enu As System.Windows.Forms.Label
    Friend WithEvents tbEspChao As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6enu As System.Windows.Forms.Label
    Friend WithEvents Button1enu As System.Windows.Forms.Button
    Friend WithEvents Button4enu As System.Windows.Forms.Button
End Class
