<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Maquina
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
        Me.tbPOTEMP = New System.Windows.Forms.TextBox
        Me.Label1m = New System.Windows.Forms.Label
        Me.Label2m = New System.Windows.Forms.Label
        Me.tbNHUED = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button4m = New System.Windows.Forms.Button
        Me.Button1m = New System.Windows.Forms.Button
        Me.tbUsar = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(161, 45)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(14, 15)
        Me.Label13.TabIndex = 163
        Me.Label13.Text = "h"
        '
        'tbPOTEMP
        '
        Me.tbPOTEMP.BackColor = System.Drawing.Color.White
        Me.tbPOTEMP.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPOTEMP.Location = New System.Drawing.Point(119, 12)
        Me.tbPOTEMP.MaxLength = 3
        Me.tbPOTEMP.Name = "tbPOTEMP"
        Me.tbPOTEMP.Size = New System.Drawing.Size(40, 21)
        Me.tbPOTEMP.TabIndex = 161
        Me.tbPOTEMP.Text = "0"
        Me.tbPOTEMP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1m
        '
        Me.Label1m.BackColor = System.Drawing.Color.Transparent
        Me.Label1m.Font = New System.Drawing.Font("Berlin Sans FB Demi", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1m.ForeColor = System.Drawing.Color.Black
        Me.Label1m.Location = New System.Drawing.Point(13, 12)
        Me.Label1m.Name = "Label1m"
        Me.Label1m.Size = New System.Drawing.Size(100, 20)
        Me.Label1m.TabIndex = 156
        Me.Label1m.Text = "Potência"
        Me.Label1m.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2m
        '
        Me.Label2m.BackColor = System.Drawing.Color.Transparent
        Me.Label2m.Font = New System.Drawing.Font("Berlin Sans FB Demi", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2m.ForeColor = System.Drawing.Color.Black
        Me.Label2m.Location = New System.Drawing.Point(13, 42)
        Me.Label2m.Name = "Label2m"
        Me.Label2m.Size = New System.Drawing.Size(100, 20)
        Me.Label2m.TabIndex = 159
        Me.Label2m.Text = "Utilização Diária"
        Me.Label2m.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbNHUED
        '
        Me.tbNHUED.BackColor = System.Drawing.Color.White
        Me.tbNHUED.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbNHUED.Location = New System.Drawing.Point(119, 42)
        Me.tbNHUED.MaxLength = 5
        Me.tbNHUED.Name = "tbNHUED"
        Me.tbNHUED.Size = New System.Drawing.Size(40, 21)
        Me.tbNHUED.TabIndex = 162
        Me.tbNHUED.Text = "0"
        Me.tbNHUED.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(161, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 15)
        Me.Label2.TabIndex = 165
        Me.Label2.Text = "kW"
        '
        'Button4m
        '
        Me.Button4m.AutoSize = True
        Me.Button4m.Font = New System.Drawing.Font("Berlin Sans FB Demi", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4m.Location = New System.Drawing.Point(104, 76)
        Me.Button4m.Name = "Button4m"
        Me.Button4m.Size = New System.Drawing.Size(72, 25)
        Me.Button4m.TabIndex = 168
        Me.Button4m.Text = "Continuar"
        Me.Button4m.UseVisualStyleBackColor = True
        '
        'Button1m
        '
        Me.Button1m.AutoSize = True
        Me.Button1m.Font = New System.Drawing.Font("Berlin Sans FB Demi", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1m.Location = New System.Drawing.Point(26, 76)
        Me.Button1m.Name = "Button1m"
        Me.Button1m.Size = New System.Drawing.Size(72, 25)
        Me.Button1m.TabIndex = 169
        Me.Button1m.Text = "Não Usar"
        Me.Button1m.UseVisualStyleBackColor = True
        '
        'tbUsar
        '
        Me.tbUsar.BackColor = System.Drawing.Color.White
        Me.tbUsar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbUsar.Location = New System.Drawing.Point(43, 78)
        Me.tbUsar.MaxLength = 5
        Me.tbUsar.Name = "tbUsar"
        Me.tbUsar.Size = New System.Drawing.Size(40, 21)
        Me.tbUsar.TabIndex = 170
        Me.tbUsar.Text = "0"
        Me.tbUsar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Maquina
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(194, 106)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1m)
        Me.Controls.Add(Me.Button4m)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.tbPOTEMP)
        Me.Controls.Add(Me.Label1m)
        Me.Controls.Add(Me.Label2m)
        Me.Controls.Add(Me.tbNHUED)
        Me.Controls.Add(Me.tbUsar)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Maquina"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Dados de Máquinas"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents tbPOTEMP As System.Windows.Forms.TextBox
    Friend WithEvents Label1m As System.Windows.Forms.Label
    Friend WithEvents Label2m As System.Windows.Forms.Label
    Friend WithEvents tbNHUED As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button4m As System.Windows.Forms.Button
    Friend WithEvents Button1m As System.Windows.Forms.Button
    Friend WithEvents tbUsar As System.Windows.Forms.TextBox
End Class
