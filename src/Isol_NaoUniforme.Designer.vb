<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Isol_NaoUniforme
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
        Me.Label1inu = New System.Windows.Forms.Label
        Me.Button4inu = New System.Windows.Forms.Button
        Me.Label2inu = New System.Windows.Forms.Label
        Me.Label3inu = New System.Windows.Forms.Label
        Me.Label4inu = New System.Windows.Forms.Label
        Me.Label5inu = New System.Windows.Forms.Label
        Me.Label6inu = New System.Windows.Forms.Label
        Me.Button1inu = New System.Windows.Forms.Button
        Me.cbIsolNorte = New System.Windows.Forms.ComboBox
        Me.cbIsolOeste = New System.Windows.Forms.ComboBox
        Me.cbIsolTecto = New System.Windows.Forms.ComboBox
        Me.cbIsolSul = New System.Windows.Forms.ComboBox
        Me.cbIsolEste = New System.Windows.Forms.ComboBox
        Me.cbIsolChao = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'Label1inu
        '
        Me.Label1inu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1inu.Location = New System.Drawing.Point(4, 18)
        Me.Label1inu.Name = "Label1inu"
        Me.Label1inu.Size = New System.Drawing.Size(45, 14)
        Me.Label1inu.TabIndex = 127
        Me.Label1inu.Text = "Norte"
        Me.Label1inu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button4inu
        '
        Me.Button4inu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4inu.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button4inu.Location = New System.Drawing.Point(350, 88)
        Me.Button4inu.Name = "Button4inu"
        Me.Button4inu.Size = New System.Drawing.Size(58, 28)
        Me.Button4inu.TabIndex = 12
        Me.Button4inu.Text = "Ok"
        Me.Button4inu.UseVisualStyleBackColor = True
        '
        'Label2inu
        '
        Me.Label2inu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2inu.Location = New System.Drawing.Point(4, 41)
        Me.Label2inu.Name = "Label2inu"
        Me.Label2inu.Size = New System.Drawing.Size(45, 14)
        Me.Label2inu.TabIndex = 157
        Me.Label2inu.Text = "Oeste"
        Me.Label2inu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3inu
        '
        Me.Label3inu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3inu.Location = New System.Drawing.Point(4, 64)
        Me.Label3inu.Name = "Label3inu"
        Me.Label3inu.Size = New System.Drawing.Size(45, 14)
        Me.Label3inu.TabIndex = 160
        Me.Label3inu.Text = "Tecto"
        Me.Label3inu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4inu
        '
        Me.Label4inu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4inu.Location = New System.Drawing.Point(213, 18)
        Me.Label4inu.Name = "Label4inu"
        Me.Label4inu.Size = New System.Drawing.Size(45, 14)
        Me.Label4inu.TabIndex = 163
        Me.Label4inu.Text = "Sul"
        Me.Label4inu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5inu
        '
        Me.Label5inu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5inu.Location = New System.Drawing.Point(213, 41)
        Me.Label5inu.Name = "Label5inu"
        Me.Label5inu.Size = New System.Drawing.Size(45, 14)
        Me.Label5inu.TabIndex = 166
        Me.Label5inu.Text = "Este"
        Me.Label5inu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6inu
        '
        Me.Label6inu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6inu.Location = New System.Drawing.Point(213, 64)
        Me.Label6inu.Name = "Label6inu"
        Me.Label6inu.Size = New System.Drawing.Size(45, 14)
        Me.Label6inu.TabIndex = 169
        Me.Label6inu.Text = "Chão"
        Me.Label6inu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button1inu
        '
        Me.Button1inu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1inu.ForeColor = System.Drawing.Color.Brown
        Me.Button1inu.Location = New System.Drawing.Point(286, 88)
        Me.Button1inu.Name = "Button1inu"
        Me.Button1inu.Size = New System.Drawing.Size(58, 28)
        Me.Button1inu.TabIndex = 14
        Me.Button1inu.Text = "Voltar"
        Me.Button1inu.UseVisualStyleBackColor = True
        '
        'cbIsolNorte
        '
        Me.cbIsolNorte.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbIsolNorte.FormattingEnabled = True
        Me.cbIsolNorte.Location = New System.Drawing.Point(50, 15)
        Me.cbIsolNorte.Name = "cbIsolNorte"
        Me.cbIsolNorte.Size = New System.Drawing.Size(158, 21)
        Me.cbIsolNorte.TabIndex = 170
        '
        'cbIsolOeste
        '
        Me.cbIsolOeste.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbIsolOeste.FormattingEnabled = True
        Me.cbIsolOeste.Location = New System.Drawing.Point(50, 38)
        Me.cbIsolOeste.Name = "cbIsolOeste"
        Me.cbIsolOeste.Size = New System.Drawing.Size(158, 21)
        Me.cbIsolOeste.TabIndex = 171
        '
        'cbIsolTecto
        '
        Me.cbIsolTecto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbIsolTecto.FormattingEnabled = True
        Me.cbIsolTecto.Location = New System.Drawing.Point(50, 61)
        Me.cbIsolTecto.Name = "cbIsolTecto"
        Me.cbIsolTecto.Size = New System.Drawing.Size(158, 21)
        Me.cbIsolTecto.TabIndex = 172
        '
        'cbIsolSul
        '
        Me.cbIsolSul.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbIsolSul.FormattingEnabled = True
        Me.cbIsolSul.Location = New System.Drawing.Point(259, 15)
        Me.cbIsolSul.Name = "cbIsolSul"
        Me.cbIsolSul.Size = New System.Drawing.Size(158, 21)
        Me.cbIsolSul.TabIndex = 173
        '
        'cbIsolEste
        '
        Me.cbIsolEste.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbIsolEste.FormattingEnabled = True
        Me.cbIsolEste.Location = New System.Drawing.Point(259, 38)
        Me.cbIsolEste.Name = "cbIsolEste"
        Me.cbIsolEste.Size = New System.Drawing.Size(158, 21)
        Me.cbIsolEste.TabIndex = 174
        '
        'cbIsolChao
        '
        Me.cbIsolChao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbIsolChao.FormattingEnabled = True
        Me.cbIsolChao.Location = New System.Drawing.Point(259, 61)
        Me.cbIsolChao.Name = "cbIsolChao"
        Me.cbIsolChao.Size = New System.Drawing.Size(158, 21)
        Me.cbIsolChao.TabIndex = 175
        '
        'Isol_NaoUniforme
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(422, 121)
        Me.ControlBox = False
        Me.Controls.Add(Me.cbIsolChao)
        Me.Controls.Add(Me.cbIsolEste)
        Me.Controls.Add(Me.cbIsolSul)
        Me.Controls.Add(Me.cbIsolTecto)
        Me.Controls.Add(Me.cbIsolOeste)
        Me.Controls.Add(Me.cbIsolNorte)
        Me.Controls.Add(Me.Button1inu)
        Me.Controls.Add(Me.Label6inu)
        Me.Controls.Add(Me.Label5inu)
        Me.Controls.Add(Me.Label4inu)
        Me.Controls.Add(Me.Label3inu)
        Me.Controls.Add(Me.Label2inu)
        Me.Controls.Add(Me.Button4inu)
        Me.Controls.Add(Me.Label1inu)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Isol_NaoUniforme"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Isolamentos Não Uniformes"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1inu As System.Windows.Forms.Label
    Friend WithEvents Button4inu As System.Windows.Forms.Button
    Friend WithEvents Label2inu As System.Windows.Forms.Label
    Friend WithEvents Label3inu As System.Windows.Forms.Label
    Friend WithEvents Label4inu As System.Windows.Forms.Label
    Friend WithEvents Label5inu As System.Windows.Forms.Label
    Friend WithEvents Label6inu As System.Windows.Forms.Label
    Friend WithEvents Button1inu As System.Windows.Forms.Button
    Friend WithEvents cbIsolNorte As System.Windows.Forms.ComboBox
    Friend WithEvents cbIsolOeste As System.Windows.Forms.ComboBox
    Friend WithEvents cbIsolTecto As System.Windows.Forms.ComboBox
    Friend WithEvents cbIsolSul As System.Windows.Forms.ComboBox
    Friend WithEvents cbIsolEste As System.Windows.Forms.ComboBox
    Friend WithEvents cbIsolChao As System.Windows.Forms.ComboBox
End Class
