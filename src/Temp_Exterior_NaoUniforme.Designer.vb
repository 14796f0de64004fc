<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Temp_Exterior_NaoUniforme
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
        Me.tbTempNorte = New System.Windows.Forms.TextBox
        Me.Label18a = New System.Windows.Forms.Label
        Me.Label1tenu = New System.Windows.Forms.Label
        Me.Button4tenu = New System.Windows.Forms.Button
        Me.tbTempOeste = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2tenu = New System.Windows.Forms.Label
        Me.tbTempTecto = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label3tenu = New System.Windows.Forms.Label
        Me.tbTempSul = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4tenu = New System.Windows.Forms.Label
        Me.tbTempEste = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5tenu = New System.Windows.Forms.Label
        Me.tbTempChao = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label6tenu = New System.Windows.Forms.Label
        Me.Button1tenu = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'tbTempNorte
        '
        Me.tbTempNorte.BackColor = System.Drawing.Color.White
        Me.tbTempNorte.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTempNorte.ForeColor = System.Drawing.Color.DarkBlue
        Me.tbTempNorte.Location = New System.Drawing.Point(62, 15)
        Me.tbTempNorte.Margin = New System.Windows.Forms.Padding(6)
        Me.tbTempNorte.MaxLength = 3
        Me.tbTempNorte.Name = "tbTempNorte"
        Me.tbTempNorte.Size = New System.Drawing.Size(40, 20)
        Me.tbTempNorte.TabIndex = 0
        Me.tbTempNorte.Text = "0"
        Me.tbTempNorte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18a
        '
        Me.Label18a.AutoSize = True
        Me.Label18a.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18a.Location = New System.Drawing.Point(104, 18)
        Me.Label18a.Name = "Label18a"
        Me.Label18a.Size = New System.Drawing.Size(19, 14)
        Me.Label18a.TabIndex = 126
        Me.Label18a.Text = "ºC"
        '
        'Label1tenu
        '
        Me.Label1tenu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1tenu.Location = New System.Drawing.Point(16, 18)
        Me.Label1tenu.Name = "Label1tenu"
        Me.Label1tenu.Size = New System.Drawing.Size(45, 14)
        Me.Label1tenu.TabIndex = 127
        Me.Label1tenu.Text = "Norte"
        Me.Label1tenu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button4tenu
        '
        Me.Button4tenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4tenu.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button4tenu.Location = New System.Drawing.Point(178, 90)
        Me.Button4tenu.Name = "Button4tenu"
        Me.Button4tenu.Size = New System.Drawing.Size(58, 28)
        Me.Button4tenu.TabIndex = 12
        Me.Button4tenu.Text = "Ok"
        Me.Button4tenu.UseVisualStyleBackColor = True
        '
        'tbTempOeste
        '
        Me.tbTempOeste.BackColor = System.Drawing.Color.White
        Me.tbTempOeste.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTempOeste.ForeColor = System.Drawing.Color.DarkBlue
        Me.tbTempOeste.Location = New System.Drawing.Point(62, 38)
        Me.tbTempOeste.Margin = New System.Windows.Forms.Padding(6)
        Me.tbTempOeste.MaxLength = 3
        Me.tbTempOeste.Name = "tbTempOeste"
        Me.tbTempOeste.Size = New System.Drawing.Size(40, 20)
        Me.tbTempOeste.TabIndex = 4
        Me.tbTempOeste.Text = "0"
        Me.tbTempOeste.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(104, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 14)
        Me.Label1.TabIndex = 156
        Me.Label1.Text = "ºC"
        '
        'Label2tenu
        '
        Me.Label2tenu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2tenu.Location = New System.Drawing.Point(16, 41)
        Me.Label2tenu.Name = "Label2tenu"
        Me.Label2tenu.Size = New System.Drawing.Size(45, 14)
        Me.Label2tenu.TabIndex = 157
        Me.Label2tenu.Text = "Oeste"
        Me.Label2tenu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbTempTecto
        '
        Me.tbTempTecto.BackColor = System.Drawing.Color.White
        Me.tbTempTecto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTempTecto.ForeColor = System.Drawing.Color.DarkBlue
        Me.tbTempTecto.Location = New System.Drawing.Point(62, 61)
        Me.tbTempTecto.Margin = New System.Windows.Forms.Padding(6)
        Me.tbTempTecto.MaxLength = 3
        Me.tbTempTecto.Name = "tbTempTecto"
        Me.tbTempTecto.Size = New System.Drawing.Size(40, 20)
        Me.tbTempTecto.TabIndex = 8
        Me.tbTempTecto.Text = "0"
        Me.tbTempTecto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(104, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 14)
        Me.Label3.TabIndex = 159
        Me.Label3.Text = "ºC"
        '
        'Label3tenu
        '
        Me.Label3tenu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3tenu.Location = New System.Drawing.Point(16, 64)
        Me.Label3tenu.Name = "Label3tenu"
        Me.Label3tenu.Size = New System.Drawing.Size(45, 14)
        Me.Label3tenu.TabIndex = 160
        Me.Label3tenu.Text = "Tecto"
        Me.Label3tenu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbTempSul
        '
        Me.tbTempSul.BackColor = System.Drawing.Color.White
        Me.tbTempSul.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTempSul.ForeColor = System.Drawing.Color.DarkBlue
        Me.tbTempSul.Location = New System.Drawing.Point(171, 15)
        Me.tbTempSul.Margin = New System.Windows.Forms.Padding(6)
        Me.tbTempSul.MaxLength = 3
        Me.tbTempSul.Name = "tbTempSul"
        Me.tbTempSul.Size = New System.Drawing.Size(40, 20)
        Me.tbTempSul.TabIndex = 2
        Me.tbTempSul.Text = "0"
        Me.tbTempSul.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(213, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(19, 14)
        Me.Label5.TabIndex = 162
        Me.Label5.Text = "ºC"
        '
        'Label4tenu
        '
        Me.Label4tenu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4tenu.Location = New System.Drawing.Point(125, 18)
        Me.Label4tenu.Name = "Label4tenu"
        Me.Label4tenu.Size = New System.Drawing.Size(45, 14)
        Me.Label4tenu.TabIndex = 163
        Me.Label4tenu.Text = "Sul"
        Me.Label4tenu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbTempEste
        '
        Me.tbTempEste.BackColor = System.Drawing.Color.White
        Me.tbTempEste.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTempEste.ForeColor = System.Drawing.Color.DarkBlue
        Me.tbTempEste.Location = New System.Drawing.Point(171, 38)
        Me.tbTempEste.Margin = New System.Windows.Forms.Padding(6)
        Me.tbTempEste.MaxLength = 3
        Me.tbTempEste.Name = "tbTempEste"
        Me.tbTempEste.Size = New System.Drawing.Size(40, 20)
        Me.tbTempEste.TabIndex = 6
        Me.tbTempEste.Text = "0"
        Me.tbTempEste.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(213, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(19, 14)
        Me.Label7.TabIndex = 165
        Me.Label7.Text = "ºC"
        '
        'Label5tenu
        '
        Me.Label5tenu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5tenu.Location = New System.Drawing.Point(125, 41)
        Me.Label5tenu.Name = "Label5tenu"
        Me.Label5tenu.Size = New System.Drawing.Size(45, 14)
        Me.Label5tenu.TabIndex = 166
        Me.Label5tenu.Text = "Este"
        Me.Label5tenu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbTempChao
        '
        Me.tbTempChao.BackColor = System.Drawing.Color.White
        Me.tbTempChao.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTempChao.ForeColor = System.Drawing.Color.DarkBlue
        Me.tbTempChao.Location = New System.Drawing.Point(171, 61)
        Me.tbTempChao.Margin = New System.Windows.Forms.Padding(6)
        Me.tbTempChao.MaxLength = 3
        Me.tbTempChao.Name = "tbTempChao"
        Me.tbTempChao.Size = New System.Drawing.Size(40, 20)
        Me.tbTempChao.TabIndex = 10
        Me.tbTempChao.Text = "0"
        Me.tbTempChao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(213, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(19, 14)
        Me.Label9.TabIndex = 168
        Me.Label9.Text = "ºC"
        '
        'Label6tenu
        '
        Me.Label6tenu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6tenu.Location = New System.Drawing.Point(125, 64)
        Me.Label6tenu.Name = "Label6tenu"
        Me.Label6tenu.Size = New System.Drawing.Size(45, 14)
        Me.Label6tenu.TabIndex = 169
        Me.Label6tenu.Text = "Chão"
        Me.Label6tenu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button1tenu
        '
        Me.Button1tenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1tenu.ForeColor = System.Drawing.Color.Brown
        Me.Button1tenu.Location = New System.Drawing.Point(115, 90)
        Me.Button1tenu.Name = "Button1tenu"
        Me.Button1tenu.Size = New System.Drawing.Size(58, 28)
        Me.Button1tenu.TabIndex = 14
        Me.Button1tenu.Text = "Voltar"
        Me.Button1tenu.UseVisualStyleBackColor = True
        '
        'Temp_Exterior_NaoUniforme
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(244, 121)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1tenu)
        Me.Controls.Add(Me.tbTempChao)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6tenu)
        Me.Controls.Add(Me.tbTempEste)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5tenu)
        Me.Controls.Add(Me.tbTempSul)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4tenu)
        Me.Controls.Add(Me.tbTempTecto)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label3tenu)
        Me.Controls.Add(Me.tbTempOeste)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2tenu)
        Me.Controls.Add(Me.Button4tenu)
        Me.Controls.Add(Me.tbTempNorte)
        Me.Controls.Add(Me.Label18a)
        Me.Controls.Add(Me.Label1tenu)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Temp_Exterior_NaoUniforme"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Temperaturas Exteriores Não Uniformes"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbTempNorte As System.Windows.Forms.TextBox
    Friend WithEvents Label18a As System.Windows.Forms.Label
    Friend WithEvents Label1tenu As System.Windows.Forms.Label
    Friend WithEvents Button4tenu As System.Windows.Forms.Button
    Friend WithEvents tbTempOeste As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2tenu As System.Windows.Forms.Label
    Friend WithEvents tbTempTecto As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label3tenu As System.Windows.Forms.Label
    Friend WithEvents tbTempSul As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4tenu As System.Windows.Forms.Label
    Friend WithEvents tbTempEste As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5tenu As System.Windows.Forms.Label
    Friend WithEvents tbTempChao As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6tenu As System.Windows.Forms.Label
    Friend WithEvents Button1tenu As System.Windows.Forms.Button
End Class
