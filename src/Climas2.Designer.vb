<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Climas2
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Climas2))
        Me.bVoltarcl2 = New System.Windows.Forms.Button
        Me.Button2cl2 = New System.Windows.Forms.Button
        Me.bDadosEvaporadorcl2 = New System.Windows.Forms.Button
        Me.bContinuarcl2 = New System.Windows.Forms.Button
        Me.Label2cl2 = New System.Windows.Forms.Label
        Me.Label6cl2 = New System.Windows.Forms.Label
        Me.LbLrenovaçoes = New System.Windows.Forms.TextBox
        Me.LbLp4 = New System.Windows.Forms.TextBox
        Me.LbLp2 = New System.Windows.Forms.TextBox
        Me.LbLpotmaquinas = New System.Windows.Forms.TextBox
        Me.Label7cl2 = New System.Windows.Forms.Label
        Me.Label5cl2 = New System.Windows.Forms.Label
        Me.LbLiluminaçao = New System.Windows.Forms.TextBox
        Me.LbLp3 = New System.Windows.Forms.TextBox
        Me.LbLp5 = New System.Windows.Forms.TextBox
        Me.LbLpessoas = New System.Windows.Forms.TextBox
        Me.Label8cl2 = New System.Windows.Forms.Label
        Me.Label4cl2 = New System.Windows.Forms.Label
        Me.LbLp1 = New System.Windows.Forms.TextBox
        Me.LbLisolamento = New System.Windows.Forms.TextBox
        Me.LbLtotal = New System.Windows.Forms.TextBox
        Me.Label3cl2 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.LbLpotencia = New System.Windows.Forms.TextBox
        Me.Label29cl2 = New System.Windows.Forms.Label
        Me.LbLdt = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.GroupBox2cl2 = New System.Windows.Forms.GroupBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.LbLr1 = New System.Windows.Forms.TextBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.LbLr3 = New System.Windows.Forms.TextBox
        Me.LbLr2 = New System.Windows.Forms.TextBox
        Me.GroupBox1cl2 = New System.Windows.Forms.GroupBox
        Me.LbLventiladores = New System.Windows.Forms.TextBox
        Me.LbLp6 = New System.Windows.Forms.TextBox
        Me.Label12cl2 = New System.Windows.Forms.Label
        Me.LbLhumidade = New System.Windows.Forms.TextBox
        Me.LbLp7 = New System.Windows.Forms.TextBox
        Me.Label13cl2 = New System.Windows.Forms.Label
        Me.LbLptotal = New System.Windows.Forms.TextBox
        Me.tbWPretendido = New System.Windows.Forms.TextBox
        Me.Label30cl2 = New System.Windows.Forms.Label
        Me.GroupBox3cl2 = New System.Windows.Forms.GroupBox
        Me.GroupBox4cl2 = New System.Windows.Forms.GroupBox
        Me.Label1cl2 = New System.Windows.Forms.Label
        Me.TxTnevap = New System.Windows.Forms.TextBox
        Me.lbGamas = New System.Windows.Forms.ListBox
        Me.GroupBox5cl2 = New System.Windows.Forms.GroupBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18cl2 = New System.Windows.Forms.Label
        Me.tbMargemSeguranca = New System.Windows.Forms.TextBox
        Me.GroupBox6cl2 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.tbBalancoTermico = New System.Windows.Forms.TextBox
        Me.Label23cl2 = New System.Windows.Forms.Label
        Me.tbDTCorrigido = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.pbEvaporador = New System.Windows.Forms.PictureBox
        Me.gbEvaporadorcl2 = New System.Windows.Forms.GroupBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.dgGrid1 = New System.Windows.Forms.DataGridView
        Me.GroupBox8cl2 = New System.Windows.Forms.GroupBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label14cl2 = New System.Windows.Forms.Label
        Me.tbArea = New System.Windows.Forms.TextBox
        Me.tbVolume = New System.Windows.Forms.TextBox
        Me.Label15cl2 = New System.Windows.Forms.Label
        Me.GroupBox2cl2.SuspendLayout()
        Me.GroupBox1cl2.SuspendLayout()
        Me.GroupBox3cl2.SuspendLayout()
        Me.GroupBox4cl2.SuspendLayout()
        Me.GroupBox5cl2.SuspendLayout()
        Me.GroupBox6cl2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.pbEvaporador, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbEvaporadorcl2.SuspendLayout()
        CType(Me.dgGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8cl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'bVoltarcl2
        '
        Me.bVoltarcl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bVoltarcl2.ForeColor = System.Drawing.Color.Firebrick
        Me.bVoltarcl2.Location = New System.Drawing.Point(756, 630)
        Me.bVoltarcl2.Name = "bVoltarcl2"
        Me.bVoltarcl2.Size = New System.Drawing.Size(86, 38)
        Me.bVoltarcl2.TabIndex = 11
        Me.bVoltarcl2.Text = "Voltar"
        Me.bVoltarcl2.UseVisualStyleBackColor = True
        '
        'Button2cl2
        '
        Me.Button2cl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2cl2.BackColor = System.Drawing.Color.DarkBlue
        Me.Button2cl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2cl2.ForeColor = System.Drawing.Color.Gold
        Me.Button2cl2.Location = New System.Drawing.Point(480, 630)
        Me.Button2cl2.Name = "Button2cl2"
        Me.Button2cl2.Size = New System.Drawing.Size(114, 38)
        Me.Button2cl2.TabIndex = 13
        Me.Button2cl2.Text = "Recomeçar"
        Me.Button2cl2.UseVisualStyleBackColor = False
        '
        'bDadosEvaporadorcl2
        '
        Me.bDadosEvaporadorcl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bDadosEvaporadorcl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bDadosEvaporadorcl2.ForeColor = System.Drawing.Color.DimGray
        Me.bDadosEvaporadorcl2.Location = New System.Drawing.Point(600, 630)
        Me.bDadosEvaporadorcl2.Name = "bDadosEvaporadorcl2"
        Me.bDadosEvaporadorcl2.Size = New System.Drawing.Size(150, 38)
        Me.bDadosEvaporadorcl2.TabIndex = 12
        Me.bDadosEvaporadorcl2.Text = "Evaporador"
        Me.bDadosEvaporadorcl2.UseVisualStyleBackColor = True
        '
        'bContinuarcl2
        '
        Me.bContinuarcl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bContinuarcl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bContinuarcl2.ForeColor = System.Drawing.Color.DarkGreen
        Me.bContinuarcl2.Location = New System.Drawing.Point(848, 630)
        Me.bContinuarcl2.Name = "bContinuarcl2"
        Me.bContinuarcl2.Size = New System.Drawing.Size(150, 38)
        Me.bContinuarcl2.TabIndex = 10
        Me.bContinuarcl2.Text = "Imprimir Dados"
        Me.bContinuarcl2.UseVisualStyleBackColor = True
        '
        'Label2cl2
        '
        Me.Label2cl2.BackColor = System.Drawing.Color.DarkBlue
        Me.Label2cl2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2cl2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2cl2.ForeColor = System.Drawing.Color.White
        Me.Label2cl2.Location = New System.Drawing.Point(8, 28)
        Me.Label2cl2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 3)
        Me.Label2cl2.Name = "Label2cl2"
        Me.Label2cl2.Size = New System.Drawing.Size(215, 20)
        Me.Label2cl2.TabIndex = 116
        Me.Label2cl2.Text = "Perdas e Cargas Térmicas"
        Me.Label2cl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6cl2
        '
        Me.Label6cl2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label6cl2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6cl2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6cl2.Location = New System.Drawing.Point(8, 94)
        Me.Label6cl2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label6cl2.Name = "Label6cl2"
        Me.Label6cl2.Size = New System.Drawing.Size(215, 21)
        Me.Label6cl2.TabIndex = 104
        Me.Label6cl2.Text = "Carga Térmica de Máquinas/Extra"
        Me.Label6cl2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LbLrenovaçoes
        '
        Me.LbLrenovaçoes.BackColor = System.Drawing.Color.AliceBlue
        Me.LbLrenovaçoes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbLrenovaçoes.Location = New System.Drawing.Point(223, 114)
        Me.LbLrenovaçoes.Margin = New System.Windows.Forms.Padding(0)
        Me.LbLrenovaçoes.Name = "LbLrenovaçoes"
        Me.LbLrenovaçoes.ReadOnly = True
        Me.LbLrenovaçoes.Size = New System.Drawing.Size(75, 21)
        Me.LbLrenovaçoes.TabIndex = 105
        Me.LbLrenovaçoes.TabStop = False
        Me.LbLrenovaçoes.Text = "0.00"
        Me.LbLrenovaçoes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LbLp4
        '
        Me.LbLp4.BackColor = System.Drawing.Color.AliceBlue
        Me.LbLp4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbLp4.Location = New System.Drawing.Point(298, 93)
        Me.LbLp4.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LbLp4.Name = "LbLp4"
        Me.LbLp4.ReadOnly = True
        Me.LbLp4.Size = New System.Drawing.Size(52, 21)
        Me.LbLp4.TabIndex = 103
        Me.LbLp4.TabStop = False
        Me.LbLp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LbLp2
        '
        Me.LbLp2.BackColor = System.Drawing.Color.AliceBlue
        Me.LbLp2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbLp2.Location = New System.Drawing.Point(298, 114)
        Me.LbLp2.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LbLp2.Name = "LbLp2"
        Me.LbLp2.ReadOnly = True
        Me.LbLp2.Size = New System.Drawing.Size(52, 21)
        Me.LbLp2.TabIndex = 106
        Me.LbLp2.TabStop = False
        Me.LbLp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LbLpotmaquinas
        '
        Me.LbLpotmaquinas.BackColor = System.Drawing.Color.AliceBlue
        Me.LbLpotmaquinas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbLpotmaquinas.Location = New System.Drawing.Point(223, 93)
        Me.LbLpotmaquinas.Margin = New System.Windows.Forms.Padding(0)
        Me.LbLpotmaquinas.Name = "LbLpotmaquinas"
        Me.LbLpotmaquinas.ReadOnly = True
        Me.LbLpotmaquinas.Size = New System.Drawing.Size(75, 21)
        Me.LbLpotmaquinas.TabIndex = 102
        Me.LbLpotmaquinas.TabStop = False
        Me.LbLpotmaquinas.Text = "0.00"
        Me.LbLpotmaquinas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7cl2
        '
        Me.Label7cl2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label7cl2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7cl2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7cl2.Location = New System.Drawing.Point(8, 115)
        Me.Label7cl2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label7cl2.Name = "Label7cl2"
        Me.Label7cl2.Size = New System.Drawing.Size(215, 21)
        Me.Label7cl2.TabIndex = 107
        Me.Label7cl2.Text = "Carga Térmica de Renovações"
        Me.Label7cl2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5cl2
        '
        Me.Label5cl2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label5cl2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5cl2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5cl2.Location = New System.Drawing.Point(8, 73)
        Me.Label5cl2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label5cl2.Name = "Label5cl2"
        Me.Label5cl2.Size = New System.Drawing.Size(215, 21)
        Me.Label5cl2.TabIndex = 101
        Me.Label5cl2.Text = "Carga Térmica de Pessoal de Estiva"
        Me.Label5cl2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LbLiluminaçao
        '
        Me.LbLiluminaçao.BackColor = System.Drawing.Color.AliceBlue
        Me.LbLiluminaçao.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbLiluminaçao.Location = New System.Drawing.Point(223, 135)
        Me.LbLiluminaçao.Margin = New System.Windows.Forms.Padding(0)
        Me.LbLiluminaçao.Name = "LbLiluminaçao"
        Me.LbLiluminaçao.ReadOnly = True
        Me.LbLiluminaçao.Size = New System.Drawing.Size(75, 21)
        Me.LbLiluminaçao.TabIndex = 108
        Me.LbLiluminaçao.TabStop = False
        Me.LbLiluminaçao.Text = "0.00"
        Me.LbLiluminaçao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LbLp3
        '
        Me.LbLp3.BackColor = System.Drawing.Color.AliceBlue
        Me.LbLp3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbLp3.Location = New System.Drawing.Point(298, 72)
        Me.LbLp3.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LbLp3.Name = "LbLp3"
        Me.LbLp3.ReadOnly = True
        Me.LbLp3.Size = New System.Drawing.Size(52, 21)
        Me.LbLp3.TabIndex = 100
        Me.LbLp3.TabStop = False
        Me.LbLp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LbLp5
        '
        Me.LbLp5.BackColor = System.Drawing.Color.AliceBlue
        Me.LbLp5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbLp5.Location = New System.Drawing.Point(298, 135)
        Me.LbLp5.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LbLp5.Name = "LbLp5"
        Me.LbLp5.ReadOnly = True
        Me.LbLp5.Size = New System.Drawing.Size(52, 21)
        Me.LbLp5.TabIndex = 109
        Me.LbLp5.TabStop = False
        Me.LbLp5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LbLpessoas
        '
        Me.LbLpessoas.BackColor = System.Drawing.Color.AliceBlue
        Me.LbLpessoas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbLpessoas.Location = New System.Drawing.Point(223, 72)
        Me.LbLpessoas.Margin = New System.Windows.Forms.Padding(0)
        Me.LbLpessoas.Name = "LbLpessoas"
        Me.LbLpessoas.ReadOnly = True
        Me.LbLpessoas.Size = New System.Drawing.Size(75, 21)
        Me.LbLpessoas.TabIndex = 99
        Me.LbLpessoas.TabStop = False
        Me.LbLpessoas.Text = "0.00"
        Me.LbLpessoas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8cl2
        '
        Me.Label8cl2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label8cl2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8cl2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8cl2.Location = New System.Drawing.Point(8, 136)
        Me.Label8cl2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label8cl2.Name = "Label8cl2"
        Me.Label8cl2.Size = New System.Drawing.Size(215, 21)
        Me.Label8cl2.TabIndex = 110
        Me.Label8cl2.Text = "Carga Térmica de Iluminação"
        Me.Label8cl2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4cl2
        '
        Me.Label4cl2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label4cl2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4cl2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4cl2.Location = New System.Drawing.Point(8, 52)
        Me.Label4cl2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label4cl2.Name = "Label4cl2"
        Me.Label4cl2.Size = New System.Drawing.Size(215, 21)
        Me.Label4cl2.TabIndex = 98
        Me.Label4cl2.Text = "Carga Térmica de Isolamento"
        Me.Label4cl2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LbLp1
        '
        Me.LbLp1.BackColor = System.Drawing.Color.AliceBlue
        Me.LbLp1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbLp1.Location = New System.Drawing.Point(298, 51)
        Me.LbLp1.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LbLp1.Name = "LbLp1"
        Me.LbLp1.ReadOnly = True
        Me.LbLp1.Size = New System.Drawing.Size(52, 21)
        Me.LbLp1.TabIndex = 97
        Me.LbLp1.TabStop = False
        Me.LbLp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LbLisolamento
        '
        Me.LbLisolamento.BackColor = System.Drawing.Color.AliceBlue
        Me.LbLisolamento.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbLisolamento.Location = New System.Drawing.Point(223, 51)
        Me.LbLisolamento.Margin = New System.Windows.Forms.Padding(0)
        Me.LbLisolamento.Name = "LbLisolamento"
        Me.LbLisolamento.ReadOnly = True
        Me.LbLisolamento.Size = New System.Drawing.Size(75, 21)
        Me.LbLisolamento.TabIndex = 96
        Me.LbLisolamento.TabStop = False
        Me.LbLisolamento.Text = "0.00"
        Me.LbLisolamento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LbLtotal
        '
        Me.LbLtotal.BackColor = System.Drawing.Color.AliceBlue
        Me.LbLtotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbLtotal.ForeColor = System.Drawing.Color.SteelBlue
        Me.LbLtotal.Location = New System.Drawing.Point(223, 200)
        Me.LbLtotal.Margin = New System.Windows.Forms.Padding(0)
        Me.LbLtotal.Name = "LbLtotal"
        Me.LbLtotal.ReadOnly = True
        Me.LbLtotal.Size = New System.Drawing.Size(75, 22)
        Me.LbLtotal.TabIndex = 114
        Me.LbLtotal.TabStop = False
        Me.LbLtotal.Text = "0.00"
        Me.LbLtotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3cl2
        '
        Me.Label3cl2.BackColor = System.Drawing.Color.SteelBlue
        Me.Label3cl2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3cl2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3cl2.ForeColor = System.Drawing.Color.White
        Me.Label3cl2.Location = New System.Drawing.Point(8, 201)
        Me.Label3cl2.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label3cl2.Name = "Label3cl2"
        Me.Label3cl2.Size = New System.Drawing.Size(215, 20)
        Me.Label3cl2.TabIndex = 115
        Me.Label3cl2.Text = "Total"
        Me.Label3cl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.DarkBlue
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(298, 28)
        Me.Label25.Margin = New System.Windows.Forms.Padding(3, 0, 0, 3)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(52, 20)
        Me.Label25.TabIndex = 118
        Me.Label25.Text = "%"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.DarkBlue
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(223, 28)
        Me.Label27.Margin = New System.Windows.Forms.Padding(3, 0, 0, 3)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(75, 20)
        Me.Label27.TabIndex = 117
        Me.Label27.Text = "W.h"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbLpotencia
        '
        Me.LbLpotencia.BackColor = System.Drawing.Color.AliceBlue
        Me.LbLpotencia.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbLpotencia.ForeColor = System.Drawing.Color.Black
        Me.LbLpotencia.Location = New System.Drawing.Point(150, 22)
        Me.LbLpotencia.Margin = New System.Windows.Forms.Padding(0)
        Me.LbLpotencia.Name = "LbLpotencia"
        Me.LbLpotencia.ReadOnly = True
        Me.LbLpotencia.Size = New System.Drawing.Size(57, 21)
        Me.LbLpotencia.TabIndex = 131
        Me.LbLpotencia.TabStop = False
        Me.LbLpotencia.Text = "0.00"
        Me.LbLpotencia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29cl2
        '
        Me.Label29cl2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label29cl2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29cl2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29cl2.ForeColor = System.Drawing.Color.Black
        Me.Label29cl2.Location = New System.Drawing.Point(6, 22)
        Me.Label29cl2.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label29cl2.Name = "Label29cl2"
        Me.Label29cl2.Size = New System.Drawing.Size(144, 20)
        Me.Label29cl2.TabIndex = 132
        Me.Label29cl2.Text = "Potência Nominal"
        Me.Label29cl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbLdt
        '
        Me.LbLdt.BackColor = System.Drawing.Color.AliceBlue
        Me.LbLdt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbLdt.ForeColor = System.Drawing.Color.DarkBlue
        Me.LbLdt.Location = New System.Drawing.Point(45, 27)
        Me.LbLdt.Margin = New System.Windows.Forms.Padding(0)
        Me.LbLdt.Name = "LbLdt"
        Me.LbLdt.ReadOnly = True
        Me.LbLdt.Size = New System.Drawing.Size(38, 22)
        Me.LbLdt.TabIndex = 0
        Me.LbLdt.TabStop = False
        Me.LbLdt.Text = "0"
        Me.LbLdt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.DarkBlue
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Image = My.Resources.Resources.Banner
        Me.Label28.Location = New System.Drawing.Point(7, 27)
        Me.Label28.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(38, 23)
        Me.Label28.TabIndex = 134
        Me.Label28.Text = "DT1"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2cl2
        '
        Me.GroupBox2cl2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2cl2.Controls.Add(Me.Label118)
        Me.GroupBox2cl2.Controls.Add(Me.Label101)
        Me.GroupBox2cl2.Controls.Add(Me.Label106)
        Me.GroupBox2cl2.Controls.Add(Me.Label116)
        Me.GroupBox2cl2.Controls.Add(Me.Label100)
        Me.GroupBox2cl2.Controls.Add(Me.LbLr1)
        Me.GroupBox2cl2.Controls.Add(Me.Label117)
        Me.GroupBox2cl2.Controls.Add(Me.Label103)
        Me.GroupBox2cl2.Controls.Add(Me.Label99)
        Me.GroupBox2cl2.Controls.Add(Me.Label104)
        Me.GroupBox2cl2.Controls.Add(Me.Label105)
        Me.GroupBox2cl2.Controls.Add(Me.LbLr3)
        Me.GroupBox2cl2.Controls.Add(Me.LbLr2)
        Me.GroupBox2cl2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2cl2.Location = New System.Drawing.Point(373, 223)
        Me.GroupBox2cl2.Name = "GroupBox2cl2"
        Me.GroupBox2cl2.Size = New System.Drawing.Size(115, 98)
        Me.GroupBox2cl2.TabIndex = 6
        Me.GroupBox2cl2.TabStop = False
        Me.GroupBox2cl2.Text = "Ratios"
        Me.GroupBox2cl2.Visible = False
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(101, 68)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(9, 10)
        Me.Label118.TabIndex = 249
        Me.Label118.Text = "3"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(92, 17)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(9, 10)
        Me.Label101.TabIndex = 232
        Me.Label101.Text = "2"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(69, 22)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(28, 14)
        Me.Label106.TabIndex = 231
        Me.Label106.Text = "W/m"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(77, 68)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(9, 10)
        Me.Label116.TabIndex = 248
        Me.Label116.Text = "3"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(92, 43)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(9, 10)
        Me.Label100.TabIndex = 230
        Me.Label100.Text = "3"
        '
        'LbLr1
        '
        Me.LbLr1.BackColor = System.Drawing.Color.AliceBlue
        Me.LbLr1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbLr1.Location = New System.Drawing.Point(29, 19)
        Me.LbLr1.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.LbLr1.Name = "LbLr1"
        Me.LbLr1.ReadOnly = True
        Me.LbLr1.Size = New System.Drawing.Size(38, 20)
        Me.LbLr1.TabIndex = 220
        Me.LbLr1.TabStop = False
        Me.LbLr1.Text = "0.00"
        Me.LbLr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(69, 74)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(38, 14)
        Me.Label117.TabIndex = 247
        Me.Label117.Text = "m /h/m"
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.Gainsboro
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label103.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label103.Location = New System.Drawing.Point(6, 19)
        Me.Label103.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(23, 20)
        Me.Label103.TabIndex = 210
        Me.Label103.Text = "R1"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(69, 48)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(28, 14)
        Me.Label99.TabIndex = 230
        Me.Label99.Text = "W/m"
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.Gainsboro
        Me.Label104.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label104.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label104.Location = New System.Drawing.Point(6, 71)
        Me.Label104.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(23, 20)
        Me.Label104.TabIndex = 216
        Me.Label104.Text = "R3"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.Gainsboro
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label105.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label105.Location = New System.Drawing.Point(6, 45)
        Me.Label105.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(23, 20)
        Me.Label105.TabIndex = 213
        Me.Label105.Text = "R2"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbLr3
        '
        Me.LbLr3.BackColor = System.Drawing.Color.AliceBlue
        Me.LbLr3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbLr3.Location = New System.Drawing.Point(29, 45)
        Me.LbLr3.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.LbLr3.Name = "LbLr3"
        Me.LbLr3.ReadOnly = True
        Me.LbLr3.Size = New System.Drawing.Size(38, 20)
        Me.LbLr3.TabIndex = 214
        Me.LbLr3.TabStop = False
        Me.LbLr3.Text = "0.00"
        Me.LbLr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LbLr2
        '
        Me.LbLr2.BackColor = System.Drawing.Color.AliceBlue
        Me.LbLr2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbLr2.Location = New System.Drawing.Point(29, 71)
        Me.LbLr2.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.LbLr2.Name = "LbLr2"
        Me.LbLr2.ReadOnly = True
        Me.LbLr2.Size = New System.Drawing.Size(38, 20)
        Me.LbLr2.TabIndex = 211
        Me.LbLr2.TabStop = False
        Me.LbLr2.Text = "0.00"
        Me.LbLr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1cl2
        '
        Me.GroupBox1cl2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1cl2.Controls.Add(Me.LbLventiladores)
        Me.GroupBox1cl2.Controls.Add(Me.LbLp6)
        Me.GroupBox1cl2.Controls.Add(Me.Label12cl2)
        Me.GroupBox1cl2.Controls.Add(Me.LbLhumidade)
        Me.GroupBox1cl2.Controls.Add(Me.LbLp7)
        Me.GroupBox1cl2.Controls.Add(Me.Label13cl2)
        Me.GroupBox1cl2.Controls.Add(Me.Label2cl2)
        Me.GroupBox1cl2.Controls.Add(Me.Label27)
        Me.GroupBox1cl2.Controls.Add(Me.Label25)
        Me.GroupBox1cl2.Controls.Add(Me.Label6cl2)
        Me.GroupBox1cl2.Controls.Add(Me.Label3cl2)
        Me.GroupBox1cl2.Controls.Add(Me.LbLptotal)
        Me.GroupBox1cl2.Controls.Add(Me.LbLrenovaçoes)
        Me.GroupBox1cl2.Controls.Add(Me.LbLp4)
        Me.GroupBox1cl2.Controls.Add(Me.LbLtotal)
        Me.GroupBox1cl2.Controls.Add(Me.LbLp2)
        Me.GroupBox1cl2.Controls.Add(Me.LbLpotmaquinas)
        Me.GroupBox1cl2.Controls.Add(Me.Label7cl2)
        Me.GroupBox1cl2.Controls.Add(Me.Label5cl2)
        Me.GroupBox1cl2.Controls.Add(Me.LbLisolamento)
        Me.GroupBox1cl2.Controls.Add(Me.LbLiluminaçao)
        Me.GroupBox1cl2.Controls.Add(Me.LbLp3)
        Me.GroupBox1cl2.Controls.Add(Me.LbLp5)
        Me.GroupBox1cl2.Controls.Add(Me.LbLp1)
        Me.GroupBox1cl2.Controls.Add(Me.LbLpessoas)
        Me.GroupBox1cl2.Controls.Add(Me.Label8cl2)
        Me.GroupBox1cl2.Controls.Add(Me.Label4cl2)
        Me.GroupBox1cl2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1cl2.Location = New System.Drawing.Point(12, 90)
        Me.GroupBox1cl2.Name = "GroupBox1cl2"
        Me.GroupBox1cl2.Size = New System.Drawing.Size(355, 231)
        Me.GroupBox1cl2.TabIndex = 4
        Me.GroupBox1cl2.TabStop = False
        Me.GroupBox1cl2.Text = "Ratios"
        '
        'LbLventiladores
        '
        Me.LbLventiladores.BackColor = System.Drawing.Color.AliceBlue
        Me.LbLventiladores.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbLventiladores.Location = New System.Drawing.Point(223, 156)
        Me.LbLventiladores.Margin = New System.Windows.Forms.Padding(0)
        Me.LbLventiladores.Name = "LbLventiladores"
        Me.LbLventiladores.ReadOnly = True
        Me.LbLventiladores.Size = New System.Drawing.Size(75, 21)
        Me.LbLventiladores.TabIndex = 135
        Me.LbLventiladores.TabStop = False
        Me.LbLventiladores.Text = "0.00"
        Me.LbLventiladores.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LbLp6
        '
        Me.LbLp6.BackColor = System.Drawing.Color.AliceBlue
        Me.LbLp6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbLp6.Location = New System.Drawing.Point(298, 156)
        Me.LbLp6.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LbLp6.Name = "LbLp6"
        Me.LbLp6.ReadOnly = True
        Me.LbLp6.Size = New System.Drawing.Size(52, 21)
        Me.LbLp6.TabIndex = 136
        Me.LbLp6.TabStop = False
        Me.LbLp6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12cl2
        '
        Me.Label12cl2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label12cl2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12cl2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12cl2.Location = New System.Drawing.Point(8, 157)
        Me.Label12cl2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label12cl2.Name = "Label12cl2"
        Me.Label12cl2.Size = New System.Drawing.Size(215, 21)
        Me.Label12cl2.TabIndex = 137
        Me.Label12cl2.Text = "Carga Térmica Ventiladores"
        Me.Label12cl2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LbLhumidade
        '
        Me.LbLhumidade.BackColor = System.Drawing.Color.AliceBlue
        Me.LbLhumidade.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbLhumidade.Location = New System.Drawing.Point(223, 177)
        Me.LbLhumidade.Margin = New System.Windows.Forms.Padding(0)
        Me.LbLhumidade.Name = "LbLhumidade"
        Me.LbLhumidade.ReadOnly = True
        Me.LbLhumidade.Size = New System.Drawing.Size(75, 21)
        Me.LbLhumidade.TabIndex = 138
        Me.LbLhumidade.TabStop = False
        Me.LbLhumidade.Text = "0.00"
        Me.LbLhumidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LbLp7
        '
        Me.LbLp7.BackColor = System.Drawing.Color.AliceBlue
        Me.LbLp7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbLp7.Location = New System.Drawing.Point(298, 177)
        Me.LbLp7.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LbLp7.Name = "LbLp7"
        Me.LbLp7.ReadOnly = True
        Me.LbLp7.Size = New System.Drawing.Size(52, 21)
        Me.LbLp7.TabIndex = 139
        Me.LbLp7.TabStop = False
        Me.LbLp7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13cl2
        '
        Me.Label13cl2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label13cl2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13cl2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13cl2.Location = New System.Drawing.Point(8, 178)
        Me.Label13cl2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label13cl2.Name = "Label13cl2"
        Me.Label13cl2.Size = New System.Drawing.Size(215, 21)
        Me.Label13cl2.TabIndex = 140
        Me.Label13cl2.Text = "Carga Térmica Correcção Humidade"
        Me.Label13cl2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LbLptotal
        '
        Me.LbLptotal.BackColor = System.Drawing.Color.AliceBlue
        Me.LbLptotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbLptotal.ForeColor = System.Drawing.Color.SteelBlue
        Me.LbLptotal.Location = New System.Drawing.Point(298, 200)
        Me.LbLptotal.Margin = New System.Windows.Forms.Padding(0)
        Me.LbLptotal.Name = "LbLptotal"
        Me.LbLptotal.ReadOnly = True
        Me.LbLptotal.Size = New System.Drawing.Size(52, 22)
        Me.LbLptotal.TabIndex = 119
        Me.LbLptotal.TabStop = False
        Me.LbLptotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbWPretendido
        '
        Me.tbWPretendido.BackColor = System.Drawing.Color.AliceBlue
        Me.tbWPretendido.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbWPretendido.ForeColor = System.Drawing.Color.Black
        Me.tbWPretendido.Location = New System.Drawing.Point(150, 46)
        Me.tbWPretendido.Margin = New System.Windows.Forms.Padding(0)
        Me.tbWPretendido.Name = "tbWPretendido"
        Me.tbWPretendido.ReadOnly = True
        Me.tbWPretendido.Size = New System.Drawing.Size(57, 21)
        Me.tbWPretendido.TabIndex = 133
        Me.tbWPretendido.TabStop = False
        Me.tbWPretendido.Text = "0.00"
        Me.tbWPretendido.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30cl2
        '
        Me.Label30cl2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label30cl2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label30cl2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30cl2.ForeColor = System.Drawing.Color.Black
        Me.Label30cl2.Location = New System.Drawing.Point(6, 46)
        Me.Label30cl2.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label30cl2.Name = "Label30cl2"
        Me.Label30cl2.Size = New System.Drawing.Size(144, 20)
        Me.Label30cl2.TabIndex = 134
        Me.Label30cl2.Text = "Potência Pretendida"
        Me.Label30cl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3cl2
        '
        Me.GroupBox3cl2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3cl2.Controls.Add(Me.Label28)
        Me.GroupBox3cl2.Controls.Add(Me.LbLdt)
        Me.GroupBox3cl2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3cl2.Location = New System.Drawing.Point(373, 164)
        Me.GroupBox3cl2.Name = "GroupBox3cl2"
        Me.GroupBox3cl2.Size = New System.Drawing.Size(89, 58)
        Me.GroupBox3cl2.TabIndex = 2
        Me.GroupBox3cl2.TabStop = False
        Me.GroupBox3cl2.Text = "DT"
        Me.GroupBox3cl2.Visible = False
        '
        'GroupBox4cl2
        '
        Me.GroupBox4cl2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4cl2.Controls.Add(Me.Label1cl2)
        Me.GroupBox4cl2.Controls.Add(Me.TxTnevap)
        Me.GroupBox4cl2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4cl2.Location = New System.Drawing.Point(12, 26)
        Me.GroupBox4cl2.Name = "GroupBox4cl2"
        Me.GroupBox4cl2.Size = New System.Drawing.Size(214, 63)
        Me.GroupBox4cl2.TabIndex = 0
        Me.GroupBox4cl2.TabStop = False
        Me.GroupBox4cl2.Text = "Número Evaporadores"
        '
        'Label1cl2
        '
        Me.Label1cl2.BackColor = System.Drawing.Color.DarkBlue
        Me.Label1cl2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1cl2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1cl2.ForeColor = System.Drawing.Color.White
        Me.Label1cl2.Image = My.Resources.Resources.Banner
        Me.Label1cl2.Location = New System.Drawing.Point(9, 27)
        Me.Label1cl2.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label1cl2.Name = "Label1cl2"
        Me.Label1cl2.Size = New System.Drawing.Size(173, 22)
        Me.Label1cl2.TabIndex = 134
        Me.Label1cl2.Text = "Número de Evaporadores"
        Me.Label1cl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxTnevap
        '
        Me.TxTnevap.BackColor = System.Drawing.Color.AliceBlue
        Me.TxTnevap.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxTnevap.ForeColor = System.Drawing.Color.DarkBlue
        Me.TxTnevap.Location = New System.Drawing.Point(182, 27)
        Me.TxTnevap.Margin = New System.Windows.Forms.Padding(0)
        Me.TxTnevap.Name = "TxTnevap"
        Me.TxTnevap.Size = New System.Drawing.Size(24, 22)
        Me.TxTnevap.TabIndex = 0
        Me.TxTnevap.TabStop = False
        Me.TxTnevap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbGamas
        '
        Me.lbGamas.FormattingEnabled = True
        Me.lbGamas.Location = New System.Drawing.Point(191, 167)
        Me.lbGamas.Name = "lbGamas"
        Me.lbGamas.Size = New System.Drawing.Size(75, 82)
        Me.lbGamas.TabIndex = 252
        '
        'GroupBox5cl2
        '
        Me.GroupBox5cl2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5cl2.Controls.Add(Me.Label19)
        Me.GroupBox5cl2.Controls.Add(Me.Label18cl2)
        Me.GroupBox5cl2.Controls.Add(Me.tbMargemSeguranca)
        Me.GroupBox5cl2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5cl2.Location = New System.Drawing.Point(379, 26)
        Me.GroupBox5cl2.Name = "GroupBox5cl2"
        Me.GroupBox5cl2.Size = New System.Drawing.Size(173, 63)
        Me.GroupBox5cl2.TabIndex = 1
        Me.GroupBox5cl2.TabStop = False
        Me.GroupBox5cl2.Text = "Margem de Segurança"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(141, 31)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(18, 15)
        Me.Label19.TabIndex = 143
        Me.Label19.Text = "%"
        '
        'Label18cl2
        '
        Me.Label18cl2.BackColor = System.Drawing.Color.DarkBlue
        Me.Label18cl2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18cl2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18cl2.ForeColor = System.Drawing.Color.White
        Me.Label18cl2.Image = My.Resources.Resources.Banner
        Me.Label18cl2.Location = New System.Drawing.Point(23, 27)
        Me.Label18cl2.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label18cl2.Name = "Label18cl2"
        Me.Label18cl2.Size = New System.Drawing.Size(92, 22)
        Me.Label18cl2.TabIndex = 134
        Me.Label18cl2.Text = "Margem"
        Me.Label18cl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbMargemSeguranca
        '
        Me.tbMargemSeguranca.BackColor = System.Drawing.Color.AliceBlue
        Me.tbMargemSeguranca.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMargemSeguranca.ForeColor = System.Drawing.Color.DarkBlue
        Me.tbMargemSeguranca.Location = New System.Drawing.Point(115, 27)
        Me.tbMargemSeguranca.Margin = New System.Windows.Forms.Padding(0)
        Me.tbMargemSeguranca.Name = "tbMargemSeguranca"
        Me.tbMargemSeguranca.Size = New System.Drawing.Size(24, 22)
        Me.tbMargemSeguranca.TabIndex = 0
        Me.tbMargemSeguranca.TabStop = False
        Me.tbMargemSeguranca.Text = "15"
        Me.tbMargemSeguranca.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox6cl2
        '
        Me.GroupBox6cl2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6cl2.Controls.Add(Me.Label21)
        Me.GroupBox6cl2.Controls.Add(Me.Label20)
        Me.GroupBox6cl2.Controls.Add(Me.Label29cl2)
        Me.GroupBox6cl2.Controls.Add(Me.LbLpotencia)
        Me.GroupBox6cl2.Controls.Add(Me.Label30cl2)
        Me.GroupBox6cl2.Controls.Add(Me.tbWPretendido)
        Me.GroupBox6cl2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6cl2.Location = New System.Drawing.Point(373, 90)
        Me.GroupBox6cl2.Name = "GroupBox6cl2"
        Me.GroupBox6cl2.Size = New System.Drawing.Size(234, 73)
        Me.GroupBox6cl2.TabIndex = 5
        Me.GroupBox6cl2.TabStop = False
        Me.GroupBox6cl2.Text = "Potência Evaporador"
        Me.GroupBox6cl2.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(210, 49)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(18, 15)
        Me.Label21.TabIndex = 145
        Me.Label21.Text = "W"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(210, 25)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(18, 15)
        Me.Label20.TabIndex = 144
        Me.Label20.Text = "W"
        '
        'tbBalancoTermico
        '
        Me.tbBalancoTermico.BackColor = System.Drawing.Color.AliceBlue
        Me.tbBalancoTermico.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbBalancoTermico.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.tbBalancoTermico.Location = New System.Drawing.Point(757, 52)
        Me.tbBalancoTermico.Margin = New System.Windows.Forms.Padding(0)
        Me.tbBalancoTermico.Name = "tbBalancoTermico"
        Me.tbBalancoTermico.ReadOnly = True
        Me.tbBalancoTermico.Size = New System.Drawing.Size(70, 22)
        Me.tbBalancoTermico.TabIndex = 253
        Me.tbBalancoTermico.TabStop = False
        Me.tbBalancoTermico.Text = "0.00"
        Me.tbBalancoTermico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23cl2
        '
        Me.Label23cl2.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.Label23cl2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23cl2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23cl2.ForeColor = System.Drawing.Color.White
        Me.Label23cl2.Location = New System.Drawing.Point(558, 53)
        Me.Label23cl2.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label23cl2.Name = "Label23cl2"
        Me.Label23cl2.Size = New System.Drawing.Size(199, 21)
        Me.Label23cl2.TabIndex = 254
        Me.Label23cl2.Text = "Balanço Térmico Total"
        Me.Label23cl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbDTCorrigido
        '
        Me.tbDTCorrigido.BackColor = System.Drawing.Color.AliceBlue
        Me.tbDTCorrigido.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDTCorrigido.ForeColor = System.Drawing.Color.DarkBlue
        Me.tbDTCorrigido.Location = New System.Drawing.Point(41, 22)
        Me.tbDTCorrigido.Margin = New System.Windows.Forms.Padding(0)
        Me.tbDTCorrigido.Name = "tbDTCorrigido"
        Me.tbDTCorrigido.ReadOnly = True
        Me.tbDTCorrigido.Size = New System.Drawing.Size(38, 22)
        Me.tbDTCorrigido.TabIndex = 133
        Me.tbDTCorrigido.TabStop = False
        Me.tbDTCorrigido.Text = "0"
        Me.tbDTCorrigido.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.DarkBlue
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Image = My.Resources.Resources.Banner
        Me.Label26.Location = New System.Drawing.Point(3, 22)
        Me.Label26.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(38, 23)
        Me.Label26.TabIndex = 134
        Me.Label26.Text = "DT1"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.Label26)
        Me.GroupBox7.Controls.Add(Me.tbDTCorrigido)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(732, 496)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(82, 54)
        Me.GroupBox7.TabIndex = 255
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "DT"
        Me.GroupBox7.Visible = False
        '
        'pbEvaporador
        '
        Me.pbEvaporador.ImageLocation = ""
        Me.pbEvaporador.Location = New System.Drawing.Point(7, 22)
        Me.pbEvaporador.Name = "pbEvaporador"
        Me.pbEvaporador.Size = New System.Drawing.Size(370, 192)
        Me.pbEvaporador.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbEvaporador.TabIndex = 256
        Me.pbEvaporador.TabStop = False
        '
        'gbEvaporadorcl2
        '
        Me.gbEvaporadorcl2.BackColor = System.Drawing.Color.Transparent
        Me.gbEvaporadorcl2.Controls.Add(Me.pbEvaporador)
        Me.gbEvaporadorcl2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbEvaporadorcl2.Location = New System.Drawing.Point(613, 90)
        Me.gbEvaporadorcl2.Name = "gbEvaporadorcl2"
        Me.gbEvaporadorcl2.Size = New System.Drawing.Size(385, 221)
        Me.gbEvaporadorcl2.TabIndex = 7
        Me.gbEvaporadorcl2.TabStop = False
        Me.gbEvaporadorcl2.Text = "1"
        Me.gbEvaporadorcl2.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label30.Location = New System.Drawing.Point(829, 55)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(21, 16)
        Me.Label30.TabIndex = 256
        Me.Label30.Text = "W"
        '
        'dgGrid1
        '
        Me.dgGrid1.AllowUserToAddRows = False
        Me.dgGrid1.AllowUserToDeleteRows = False
        Me.dgGrid1.AllowUserToResizeColumns = False
        Me.dgGrid1.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.LightCyan
        Me.dgGrid1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.dgGrid1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgGrid1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.dgGrid1.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.dgGrid1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgGrid1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Single
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgGrid1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgGrid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgGrid1.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgGrid1.DefaultCellStyle = DataGridViewCellStyle9
        Me.dgGrid1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgGrid1.GridColor = System.Drawing.Color.SlateGray
        Me.dgGrid1.Location = New System.Drawing.Point(12, 327)
        Me.dgGrid1.MultiSelect = False
        Me.dgGrid1.Name = "dgGrid1"
        Me.dgGrid1.ReadOnly = True
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgGrid1.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dgGrid1.RowHeadersVisible = False
        Me.dgGrid1.RowHeadersWidth = 20
        Me.dgGrid1.RowTemplate.Height = 18
        Me.dgGrid1.RowTemplate.ReadOnly = True
        Me.dgGrid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgGrid1.Size = New System.Drawing.Size(986, 290)
        Me.dgGrid1.StandardTab = True
        Me.dgGrid1.TabIndex = 257
        '
        'GroupBox8cl2
        '
        Me.GroupBox8cl2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8cl2.Controls.Add(Me.Label32)
        Me.GroupBox8cl2.Controls.Add(Me.Label31)
        Me.GroupBox8cl2.Controls.Add(Me.Label3)
        Me.GroupBox8cl2.Controls.Add(Me.Label9)
        Me.GroupBox8cl2.Controls.Add(Me.Label14cl2)
        Me.GroupBox8cl2.Controls.Add(Me.tbArea)
        Me.GroupBox8cl2.Controls.Add(Me.tbVolume)
        Me.GroupBox8cl2.Controls.Add(Me.Label15cl2)
        Me.GroupBox8cl2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8cl2.Location = New System.Drawing.Point(229, 26)
        Me.GroupBox8cl2.Name = "GroupBox8cl2"
        Me.GroupBox8cl2.Size = New System.Drawing.Size(147, 63)
        Me.GroupBox8cl2.TabIndex = 258
        Me.GroupBox8cl2.TabStop = False
        Me.GroupBox8cl2.Text = "Área e Volume"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(131, 13)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(13, 14)
        Me.Label32.TabIndex = 14
        Me.Label32.Text = "2"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(131, 37)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(13, 14)
        Me.Label31.TabIndex = 13
        Me.Label31.Text = "3"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(118, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 15)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "m"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(118, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(18, 15)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "m"
        '
        'Label14cl2
        '
        Me.Label14cl2.BackColor = System.Drawing.Color.Tan
        Me.Label14cl2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14cl2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14cl2.ForeColor = System.Drawing.Color.White
        Me.Label14cl2.Image = CType(resources.GetObject("Label14cl2.Image"), System.Drawing.Image)
        Me.Label14cl2.Location = New System.Drawing.Point(6, 40)
        Me.Label14cl2.Name = "Label14cl2"
        Me.Label14cl2.Size = New System.Drawing.Size(73, 20)
        Me.Label14cl2.TabIndex = 8
        Me.Label14cl2.Text = "Volume"
        Me.Label14cl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbArea
        '
        Me.tbArea.BackColor = System.Drawing.Color.GhostWhite
        Me.tbArea.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tbArea.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbArea.Location = New System.Drawing.Point(79, 16)
        Me.tbArea.MaxLength = 4
        Me.tbArea.Name = "tbArea"
        Me.tbArea.Size = New System.Drawing.Size(37, 20)
        Me.tbArea.TabIndex = 0
        Me.tbArea.Text = "0"
        Me.tbArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbVolume
        '
        Me.tbVolume.BackColor = System.Drawing.Color.GhostWhite
        Me.tbVolume.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tbVolume.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbVolume.Location = New System.Drawing.Point(79, 40)
        Me.tbVolume.MaxLength = 4
        Me.tbVolume.Name = "tbVolume"
        Me.tbVolume.Size = New System.Drawing.Size(37, 20)
        Me.tbVolume.TabIndex = 1
        Me.tbVolume.Text = "0"
        Me.tbVolume.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15cl2
        '
        Me.Label15cl2.BackColor = System.Drawing.Color.Tan
        Me.Label15cl2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15cl2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15cl2.ForeColor = System.Drawing.Color.White
        Me.Label15cl2.Image = CType(resources.GetObject("Label15cl2.Image"), System.Drawing.Image)
        Me.Label15cl2.Location = New System.Drawing.Point(6, 16)
        Me.Label15cl2.Name = "Label15cl2"
        Me.Label15cl2.Size = New System.Drawing.Size(73, 20)
        Me.Label15cl2.TabIndex = 2
        Me.Label15cl2.Text = "Área"
        Me.Label15cl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Climas2
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImage = My.Resources.Resources.CalcamBck
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1010, 680)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox6cl2)
        Me.Controls.Add(Me.GroupBox8cl2)
        Me.Controls.Add(Me.dgGrid1)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.gbEvaporadorcl2)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.Label23cl2)
        Me.Controls.Add(Me.tbBalancoTermico)
        Me.Controls.Add(Me.GroupBox5cl2)
        Me.Controls.Add(Me.GroupBox4cl2)
        Me.Controls.Add(Me.GroupBox3cl2)
        Me.Controls.Add(Me.GroupBox1cl2)
        Me.Controls.Add(Me.GroupBox2cl2)
        Me.Controls.Add(Me.Button2cl2)
        Me.Controls.Add(Me.bDadosEvaporadorcl2)
        Me.Controls.Add(Me.bContinuarcl2)
        Me.Controls.Add(Me.bVoltarcl2)
        Me.Controls.Add(Me.lbGamas)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Climas2"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Climas 1"
        Me.GroupBox2cl2.ResumeLayout(False)
        Me.GroupBox2cl2.PerformLayout()
        Me.GroupBox1cl2.ResumeLayout(False)
        Me.GroupBox1cl2.PerformLayout()
        Me.GroupBox3cl2.ResumeLayout(False)
        Me.GroupBox3cl2.PerformLayout()
        Me.GroupBox4cl2.ResumeLayout(False)
        Me.GroupBox4cl2.PerformLayout()
        Me.GroupBox5cl2.ResumeLayout(False)
        Me.GroupBox5cl2.PerformLayout()
        Me.GroupBox6cl2.ResumeLayout(False)
        Me.GroupBox6cl2.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.pbEvaporador, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbEvaporadorcl2.ResumeLayout(False)
        CType(Me.dgGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8cl2.ResumeLayout(False)
        Me.GroupBox8cl2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bVoltarcl2 As System.Windows.Forms.Button
    Friend WithEvents Button2cl2 As System.Windows.Forms.Button
    Friend WithEvents bDadosEvaporadorcl2 As System.Windows.Forms.Button
    Friend WithEvents bContinuarcl2 As System.Windows.Forms.Button
    Friend WithEvents Label2cl2 As System.Windows.Forms.Label
    Friend WithEvents Label6cl2 As System.Windows.Forms.Label
    Friend WithEvents LbLrenovaçoes As System.Windows.Forms.TextBox
    Friend WithEvents LbLp4 As System.Windows.Forms.TextBox
    Friend WithEvents LbLp2 As System.Windows.Forms.TextBox
    Friend WithEvents LbLpotmaquinas As System.Windows.Forms.TextBox
    Friend WithEvents Label7cl2 As System.Windows.Forms.Label
    Friend WithEvents Label5cl2 As System.Windows.Forms.Label
    Friend WithEvents LbLiluminaçao As System.Windows.Forms.TextBox
    Friend WithEvents LbLp3 As System.Windows.Forms.TextBox
    Friend WithEvents LbLp5 As System.Windows.Forms.TextBox
    Friend WithEvents LbLpessoas As System.Windows.Forms.TextBox
    Friend WithEvents Label8cl2 As System.Windows.Forms.Label
    Friend WithEvents Label4cl2 As System.Windows.Forms.Label
    Friend WithEvents LbLp1 As System.Windows.Forms.TextBox
    Friend WithEvents LbLisolamento As System.Windows.Forms.TextBox
    Friend WithEvents LbLtotal As System.Windows.Forms.TextBox
    Friend WithEvents Label3cl2 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents LbLpotencia As System.Windows.Forms.TextBox
    Friend WithEvents Label29cl2 As System.Windows.Forms.Label
    Friend WithEvents LbLdt As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2cl2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents LbLr1 As System.Windows.Forms.TextBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents LbLr2 As System.Windows.Forms.TextBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents LbLr3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1cl2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3cl2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4cl2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1cl2 As System.Windows.Forms.Label
    Friend WithEvents TxTnevap As System.Windows.Forms.TextBox
    Friend WithEvents LbLventiladores As System.Windows.Forms.TextBox
    Friend WithEvents LbLp6 As System.Windows.Forms.TextBox
    Friend WithEvents Label12cl2 As System.Windows.Forms.Label
    Friend WithEvents LbLhumidade As System.Windows.Forms.TextBox
    Friend WithEvents LbLp7 As System.Windows.Forms.TextBox
    Friend WithEvents Label13cl2 As System.Windows.Forms.Label
    Friend WithEvents tbWPretendido As System.Windows.Forms.TextBox
    Friend WithEvents Label30cl2 As System.Windows.Forms.Label
    Friend WithEvents lbGamas As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox5cl2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18cl2 As System.Windows.Forms.Label
    Friend WithEvents tbMargemSeguranca As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6cl2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents LbLptotal As System.Windows.Forms.TextBox
    Friend WithEvents tbBalancoTermico As System.Windows.Forms.TextBox
    Friend WithEvents Label23cl2 As System.Windows.Forms.Label
    Friend WithEvents tbDTCorrigido As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents pbEvaporador As System.Windows.Forms.PictureBox
    Friend WithEvents gbEvaporadorcl2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents dgGrid1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8cl2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label14cl2 As System.Windows.Forms.Label
    Friend WithEvents tbArea As System.Windows.Forms.TextBox
    Friend WithEvents tbVolume As System.Windows.Forms.TextBox
    Friend WithEvents Label15cl2 As System.Windows.Forms.Label
End Class
