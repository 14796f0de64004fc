Partial Class Climas1
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento que se segue é necessário para o Windows Form Designer
    'Pode ser modificado utilizando o Windows Form Designer.  
    'Não o modifique com o editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Climas1))
        Me.txtfactor = New System.Windows.Forms.TextBox
        Me.gbDados = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5cl1 = New System.Windows.Forms.Label
        Me.TxTtempint = New System.Windows.Forms.TextBox
        Me.TxTpessoas = New System.Windows.Forms.TextBox
        Me.Label4cl1 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.TxTtempext = New System.Windows.Forms.TextBox
        Me.Label6cl1 = New System.Windows.Forms.Label
        Me.Painelisoconst = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20cl1 = New System.Windows.Forms.Label
        Me.TxTespiso = New System.Windows.Forms.TextBox
        Me.OpBantecamara = New System.Windows.Forms.RadioButton
        Me.OpBsalacom = New System.Windows.Forms.RadioButton
        Me.OpBcais = New System.Windows.Forms.RadioButton
        Me.Opbcorredor = New System.Windows.Forms.RadioButton
        Me.OpBsalasem = New System.Windows.Forms.RadioButton
        Me.OpBoutros = New System.Windows.Forms.RadioButton
        Me.L1GroupBox1 = New System.Windows.Forms.GroupBox
        Me.OpBtempconst = New System.Windows.Forms.RadioButton
        Me.OpBtempvar = New System.Windows.Forms.RadioButton
        Me.L1GroupBox19 = New System.Windows.Forms.GroupBox
        Me.Label22cl1 = New System.Windows.Forms.Label
        Me.TxTespisotecto = New System.Windows.Forms.TextBox
        Me.TxTespisooeste = New System.Windows.Forms.TextBox
        Me.Label23cl1 = New System.Windows.Forms.Label
        Me.Label21cl1 = New System.Windows.Forms.Label
        Me.TxTespisonorte = New System.Windows.Forms.TextBox
        Me.Label25cl1 = New System.Windows.Forms.Label
        Me.TxTespisochao = New System.Windows.Forms.TextBox
        Me.TxTespisoeste = New System.Windows.Forms.TextBox
        Me.Label26cl1 = New System.Windows.Forms.Label
        Me.Label24cl1 = New System.Windows.Forms.Label
        Me.TxTespisosul = New System.Windows.Forms.TextBox
        Me.Painelisovar = New System.Windows.Forms.GroupBox
        Me.BtNform2cl1 = New System.Windows.Forms.Button
        Me.bVoltarcl1 = New System.Windows.Forms.Button
        Me.Label8cl1 = New System.Windows.Forms.Label
        Me.TxTtemptecto = New System.Windows.Forms.TextBox
        Me.TxTtempoeste = New System.Windows.Forms.TextBox
        Me.Label9cl1 = New System.Windows.Forms.Label
        Me.Label7cl1 = New System.Windows.Forms.Label
        Me.TxTtempnorte = New System.Windows.Forms.TextBox
        Me.Label11cl1 = New System.Windows.Forms.Label
        Me.TxTtempchao = New System.Windows.Forms.TextBox
        Me.TxTtempeste = New System.Windows.Forms.TextBox
        Me.Label12cl1 = New System.Windows.Forms.Label
        Me.Label10cl1 = New System.Windows.Forms.Label
        Me.TxTtempsul = New System.Windows.Forms.TextBox
        Me.Paineltempvar = New System.Windows.Forms.GroupBox
        Me.BtNespisosim = New System.Windows.Forms.RadioButton
        Me.BtNespisonao = New System.Windows.Forms.RadioButton
        Me.GroupBox3cl1 = New System.Windows.Forms.GroupBox
        Me.cbDT1 = New System.Windows.Forms.ComboBox
        Me.gbDTm = New System.Windows.Forms.GroupBox
        Me.TxTrenovaçoes = New System.Windows.Forms.TextBox
        Me.Label17cl1 = New System.Windows.Forms.Label
        Me.Panel3D7 = New System.Windows.Forms.GroupBox
        Me.OpB30 = New System.Windows.Forms.RadioButton
        Me.OpB35 = New System.Windows.Forms.RadioButton
        Me.OpB13 = New System.Windows.Forms.RadioButton
        Me.OpB20 = New System.Windows.Forms.RadioButton
        Me.GroupBox4cl1 = New System.Windows.Forms.GroupBox
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.GroupBox2cl1 = New System.Windows.Forms.GroupBox
        Me.bHumidadeSim = New System.Windows.Forms.RadioButton
        Me.bHumidadeNao = New System.Windows.Forms.RadioButton
        Me.GroupBox1cl1 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.tbHumidade = New System.Windows.Forms.TextBox
        Me.TxTfacts = New System.Windows.Forms.TextBox
        Me.TxTmaquinas = New System.Windows.Forms.TextBox
        Me.Label19cl1 = New System.Windows.Forms.Label
        Me.Label18cl1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.maqcv = New System.Windows.Forms.RadioButton
        Me.maqkw = New System.Windows.Forms.RadioButton
        Me.gbMaquinas = New System.Windows.Forms.GroupBox
        Me.L1GroupBox2 = New System.Windows.Forms.GroupBox
        Me.L1GroupBox15 = New System.Windows.Forms.GroupBox
        Me.OpBisosi = New System.Windows.Forms.RadioButton
        Me.OpBisoPU = New System.Windows.Forms.RadioButton
        Me.OpBisoco = New System.Windows.Forms.RadioButton
        Me.OpBisoPE = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.bMedicoesInt = New System.Windows.Forms.RadioButton
        Me.bMedicoesExt = New System.Windows.Forms.RadioButton
        Me.txtComprimento = New System.Windows.Forms.TextBox
        Me.Label2cl1 = New System.Windows.Forms.Label
        Me.txtAltura = New System.Windows.Forms.TextBox
        Me.Label3cl1 = New System.Windows.Forms.Label
        Me.txtLargura = New System.Windows.Forms.TextBox
        Me.Label1cl1 = New System.Windows.Forms.Label
        Me.Label27cl1 = New System.Windows.Forms.Label
        Me.cbTempArHumidade = New System.Windows.Forms.ComboBox
        Me.bTempExterior = New System.Windows.Forms.Button
        Me.Label28cl1 = New System.Windows.Forms.Label
        Me.tbExterior = New System.Windows.Forms.TextBox
        Me.Label13cl1 = New System.Windows.Forms.Label
        Me.tbTempFuncComp = New System.Windows.Forms.TextBox
        Me.Label14cl1 = New System.Windows.Forms.Label
        Me.tbFuncMotores = New System.Windows.Forms.TextBox
        Me.Paineltempconst = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label16cl1 = New System.Windows.Forms.Label
        Me.tbArea = New System.Windows.Forms.TextBox
        Me.tbVolume = New System.Windows.Forms.TextBox
        Me.Label15cl1 = New System.Windows.Forms.Label
        Me.gbDados.SuspendLayout()
        Me.Painelisoconst.SuspendLayout()
        Me.L1GroupBox1.SuspendLayout()
        Me.L1GroupBox19.SuspendLayout()
        Me.Painelisovar.SuspendLayout()
        Me.Paineltempvar.SuspendLayout()
        Me.GroupBox3cl1.SuspendLayout()
        Me.gbDTm.SuspendLayout()
        Me.Panel3D7.SuspendLayout()
        Me.GroupBox4cl1.SuspendLayout()
        Me.GroupBox2cl1.SuspendLayout()
        Me.GroupBox1cl1.SuspendLayout()
        Me.gbMaquinas.SuspendLayout()
        Me.L1GroupBox2.SuspendLayout()
        Me.L1GroupBox15.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Paineltempconst.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtfactor
        '
        Me.txtfactor.BackColor = System.Drawing.Color.GhostWhite
        Me.txtfactor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfactor.Location = New System.Drawing.Point(571, 42)
        Me.txtfactor.MaxLength = 5
        Me.txtfactor.Name = "txtfactor"
        Me.txtfactor.Size = New System.Drawing.Size(40, 21)
        Me.txtfactor.TabIndex = 58
        Me.txtfactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtfactor.Visible = False
        '
        'gbDados
        '
        Me.gbDados.BackColor = System.Drawing.Color.Transparent
        Me.gbDados.Controls.Add(Me.Label7)
        Me.gbDados.Controls.Add(Me.Label5cl1)
        Me.gbDados.Controls.Add(Me.TxTtempint)
        Me.gbDados.Controls.Add(Me.TxTpessoas)
        Me.gbDados.Controls.Add(Me.Label4cl1)
        Me.gbDados.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbDados.Location = New System.Drawing.Point(12, 149)
        Me.gbDados.Name = "gbDados"
        Me.gbDados.Size = New System.Drawing.Size(225, 73)
        Me.gbDados.TabIndex = 1
        Me.gbDados.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(204, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(19, 15)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "ºC"
        '
        'Label5cl1
        '
        Me.Label5cl1.BackColor = System.Drawing.Color.Tan
        Me.Label5cl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5cl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5cl1.ForeColor = System.Drawing.Color.White
        Me.Label5cl1.Image = CType(resources.GetObject("Label5cl1.Image"), System.Drawing.Image)
        Me.Label5cl1.Location = New System.Drawing.Point(6, 46)
        Me.Label5cl1.Name = "Label5cl1"
        Me.Label5cl1.Size = New System.Drawing.Size(150, 20)
        Me.Label5cl1.TabIndex = 8
        Me.Label5cl1.Text = "Pessoas"
        Me.Label5cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxTtempint
        '
        Me.TxTtempint.BackColor = System.Drawing.Color.GhostWhite
        Me.TxTtempint.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TxTtempint.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TxTtempint.Location = New System.Drawing.Point(162, 17)
        Me.TxTtempint.MaxLength = 4
        Me.TxTtempint.Name = "TxTtempint"
        Me.TxTtempint.Size = New System.Drawing.Size(40, 20)
        Me.TxTtempint.TabIndex = 0
        Me.TxTtempint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxTpessoas
        '
        Me.TxTpessoas.BackColor = System.Drawing.Color.GhostWhite
        Me.TxTpessoas.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TxTpessoas.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TxTpessoas.Location = New System.Drawing.Point(162, 45)
        Me.TxTpessoas.MaxLength = 2
        Me.TxTpessoas.Name = "TxTpessoas"
        Me.TxTpessoas.Size = New System.Drawing.Size(40, 20)
        Me.TxTpessoas.TabIndex = 1
        Me.TxTpessoas.Text = "0"
        Me.TxTpessoas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4cl1
        '
        Me.Label4cl1.BackColor = System.Drawing.Color.Tan
        Me.Label4cl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4cl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4cl1.ForeColor = System.Drawing.Color.White
        Me.Label4cl1.Image = CType(resources.GetObject("Label4cl1.Image"), System.Drawing.Image)
        Me.Label4cl1.Location = New System.Drawing.Point(6, 18)
        Me.Label4cl1.Name = "Label4cl1"
        Me.Label4cl1.Size = New System.Drawing.Size(150, 20)
        Me.Label4cl1.TabIndex = 2
        Me.Label4cl1.Text = "Temperatura Interior"
        Me.Label4cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(204, 28)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(19, 15)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "ºC"
        '
        'TxTtempext
        '
        Me.TxTtempext.AccessibleDescription = " "
        Me.TxTtempext.BackColor = System.Drawing.Color.GhostWhite
        Me.TxTtempext.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TxTtempext.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TxTtempext.Location = New System.Drawing.Point(162, 24)
        Me.TxTtempext.MaxLength = 4
        Me.TxTtempext.Name = "TxTtempext"
        Me.TxTtempext.Size = New System.Drawing.Size(40, 20)
        Me.TxTtempext.TabIndex = 0
        Me.TxTtempext.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6cl1
        '
        Me.Label6cl1.BackColor = System.Drawing.Color.Tan
        Me.Label6cl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6cl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6cl1.ForeColor = System.Drawing.Color.White
        Me.Label6cl1.Image = CType(resources.GetObject("Label6cl1.Image"), System.Drawing.Image)
        Me.Label6cl1.Location = New System.Drawing.Point(6, 25)
        Me.Label6cl1.Name = "Label6cl1"
        Me.Label6cl1.Size = New System.Drawing.Size(150, 20)
        Me.Label6cl1.TabIndex = 16
        Me.Label6cl1.Text = "Temperatura Exterior"
        Me.Label6cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Painelisoconst
        '
        Me.Painelisoconst.BackColor = System.Drawing.Color.Transparent
        Me.Painelisoconst.Controls.Add(Me.Label21)
        Me.Painelisoconst.Controls.Add(Me.Label20cl1)
        Me.Painelisoconst.Controls.Add(Me.TxTespiso)
        Me.Painelisoconst.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Painelisoconst.Location = New System.Drawing.Point(512, 181)
        Me.Painelisoconst.Name = "Painelisoconst"
        Me.Painelisoconst.Size = New System.Drawing.Size(237, 59)
        Me.Painelisoconst.TabIndex = 52
        Me.Painelisoconst.TabStop = False
        Me.Painelisoconst.Text = "Espessura Isolamento"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(206, 27)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(29, 15)
        Me.Label21.TabIndex = 18
        Me.Label21.Text = "mm"
        '
        'Label20cl1
        '
        Me.Label20cl1.BackColor = System.Drawing.Color.Tan
        Me.Label20cl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20cl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20cl1.ForeColor = System.Drawing.Color.White
        Me.Label20cl1.Image = CType(resources.GetObject("Label20cl1.Image"), System.Drawing.Image)
        Me.Label20cl1.Location = New System.Drawing.Point(8, 25)
        Me.Label20cl1.Name = "Label20cl1"
        Me.Label20cl1.Size = New System.Drawing.Size(150, 20)
        Me.Label20cl1.TabIndex = 17
        Me.Label20cl1.Text = "Espessura Isolamento"
        Me.Label20cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxTespiso
        '
        Me.TxTespiso.BackColor = System.Drawing.Color.GhostWhite
        Me.TxTespiso.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TxTespiso.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TxTespiso.Location = New System.Drawing.Point(164, 24)
        Me.TxTespiso.MaxLength = 5
        Me.TxTespiso.Name = "TxTespiso"
        Me.TxTespiso.Size = New System.Drawing.Size(40, 20)
        Me.TxTespiso.TabIndex = 0
        Me.TxTespiso.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OpBantecamara
        '
        Me.OpBantecamara.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpBantecamara.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpBantecamara.Location = New System.Drawing.Point(6, 55)
        Me.OpBantecamara.Name = "OpBantecamara"
        Me.OpBantecamara.Size = New System.Drawing.Size(151, 30)
        Me.OpBantecamara.TabIndex = 2
        Me.OpBantecamara.TabStop = True
        Me.OpBantecamara.Text = "Antecâmara"
        Me.OpBantecamara.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpBantecamara.UseVisualStyleBackColor = True
        '
        'OpBsalacom
        '
        Me.OpBsalacom.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpBsalacom.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpBsalacom.Location = New System.Drawing.Point(163, 55)
        Me.OpBsalacom.Name = "OpBsalacom"
        Me.OpBsalacom.Size = New System.Drawing.Size(151, 30)
        Me.OpBsalacom.TabIndex = 5
        Me.OpBsalacom.TabStop = True
        Me.OpBsalacom.Text = "Sala com Portas"
        Me.OpBsalacom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpBsalacom.UseVisualStyleBackColor = True
        '
        'OpBcais
        '
        Me.OpBcais.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpBcais.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpBcais.Location = New System.Drawing.Point(6, 89)
        Me.OpBcais.Name = "OpBcais"
        Me.OpBcais.Size = New System.Drawing.Size(151, 30)
        Me.OpBcais.TabIndex = 3
        Me.OpBcais.TabStop = True
        Me.OpBcais.Text = "Cais de Embarque"
        Me.OpBcais.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpBcais.UseVisualStyleBackColor = True
        '
        'Opbcorredor
        '
        Me.Opbcorredor.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opbcorredor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opbcorredor.Location = New System.Drawing.Point(6, 21)
        Me.Opbcorredor.Name = "Opbcorredor"
        Me.Opbcorredor.Size = New System.Drawing.Size(151, 30)
        Me.Opbcorredor.TabIndex = 1
        Me.Opbcorredor.TabStop = True
        Me.Opbcorredor.Text = "Corredor"
        Me.Opbcorredor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opbcorredor.UseVisualStyleBackColor = True
        '
        'OpBsalasem
        '
        Me.OpBsalasem.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpBsalasem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpBsalasem.Location = New System.Drawing.Point(163, 21)
        Me.OpBsalasem.Name = "OpBsalasem"
        Me.OpBsalasem.Size = New System.Drawing.Size(151, 30)
        Me.OpBsalasem.TabIndex = 4
        Me.OpBsalasem.TabStop = True
        Me.OpBsalasem.Text = "Sala de Portas Abertas"
        Me.OpBsalasem.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpBsalasem.UseVisualStyleBackColor = True
        '
        'OpBoutros
        '
        Me.OpBoutros.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpBoutros.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpBoutros.Location = New System.Drawing.Point(163, 89)
        Me.OpBoutros.Name = "OpBoutros"
        Me.OpBoutros.Size = New System.Drawing.Size(151, 30)
        Me.OpBoutros.TabIndex = 6
        Me.OpBoutros.TabStop = True
        Me.OpBoutros.Text = "Outros"
        Me.OpBoutros.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpBoutros.UseVisualStyleBackColor = True
        '
        'L1GroupBox1
        '
        Me.L1GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.L1GroupBox1.Controls.Add(Me.OpBoutros)
        Me.L1GroupBox1.Controls.Add(Me.OpBsalasem)
        Me.L1GroupBox1.Controls.Add(Me.Opbcorredor)
        Me.L1GroupBox1.Controls.Add(Me.OpBcais)
        Me.L1GroupBox1.Controls.Add(Me.OpBsalacom)
        Me.L1GroupBox1.Controls.Add(Me.OpBantecamara)
        Me.L1GroupBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1GroupBox1.Location = New System.Drawing.Point(187, 12)
        Me.L1GroupBox1.Name = "L1GroupBox1"
        Me.L1GroupBox1.Size = New System.Drawing.Size(320, 131)
        Me.L1GroupBox1.TabIndex = 5
        Me.L1GroupBox1.TabStop = False
        Me.L1GroupBox1.Text = "Tipo de Sala Climatizada"
        '
        'OpBtempconst
        '
        Me.OpBtempconst.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpBtempconst.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpBtempconst.Location = New System.Drawing.Point(16, 21)
        Me.OpBtempconst.Name = "OpBtempconst"
        Me.OpBtempconst.Size = New System.Drawing.Size(94, 30)
        Me.OpBtempconst.TabIndex = 0
        Me.OpBtempconst.TabStop = True
        Me.OpBtempconst.Text = "Sim"
        Me.OpBtempconst.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpBtempconst.UseVisualStyleBackColor = True
        '
        'OpBtempvar
        '
        Me.OpBtempvar.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpBtempvar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpBtempvar.Location = New System.Drawing.Point(127, 21)
        Me.OpBtempvar.Name = "OpBtempvar"
        Me.OpBtempvar.Size = New System.Drawing.Size(94, 30)
        Me.OpBtempvar.TabIndex = 1
        Me.OpBtempvar.TabStop = True
        Me.OpBtempvar.Text = "Não"
        Me.OpBtempvar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpBtempvar.UseVisualStyleBackColor = True
        '
        'L1GroupBox19
        '
        Me.L1GroupBox19.BackColor = System.Drawing.Color.Transparent
        Me.L1GroupBox19.Controls.Add(Me.OpBtempvar)
        Me.L1GroupBox19.Controls.Add(Me.OpBtempconst)
        Me.L1GroupBox19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1GroupBox19.Location = New System.Drawing.Point(12, 293)
        Me.L1GroupBox19.Name = "L1GroupBox19"
        Me.L1GroupBox19.Size = New System.Drawing.Size(237, 62)
        Me.L1GroupBox19.TabIndex = 3
        Me.L1GroupBox19.TabStop = False
        Me.L1GroupBox19.Text = "Temperatura Exterior Constante?"
        '
        'Label22cl1
        '
        Me.Label22cl1.BackColor = System.Drawing.Color.Tan
        Me.Label22cl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22cl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22cl1.ForeColor = System.Drawing.Color.White
        Me.Label22cl1.Image = CType(resources.GetObject("Label22cl1.Image"), System.Drawing.Image)
        Me.Label22cl1.Location = New System.Drawing.Point(6, 43)
        Me.Label22cl1.Name = "Label22cl1"
        Me.Label22cl1.Size = New System.Drawing.Size(75, 20)
        Me.Label22cl1.TabIndex = 4
        Me.Label22cl1.Text = "Oeste"
        Me.Label22cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxTespisotecto
        '
        Me.TxTespisotecto.BackColor = System.Drawing.Color.GhostWhite
        Me.TxTespisotecto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TxTespisotecto.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TxTespisotecto.Location = New System.Drawing.Point(87, 62)
        Me.TxTespisotecto.MaxLength = 3
        Me.TxTespisotecto.Name = "TxTespisotecto"
        Me.TxTespisotecto.Size = New System.Drawing.Size(40, 20)
        Me.TxTespisotecto.TabIndex = 2
        Me.TxTespisotecto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxTespisooeste
        '
        Me.TxTespisooeste.BackColor = System.Drawing.Color.GhostWhite
        Me.TxTespisooeste.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TxTespisooeste.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TxTespisooeste.Location = New System.Drawing.Point(87, 42)
        Me.TxTespisooeste.MaxLength = 3
        Me.TxTespisooeste.Name = "TxTespisooeste"
        Me.TxTespisooeste.Size = New System.Drawing.Size(40, 20)
        Me.TxTespisooeste.TabIndex = 1
        Me.TxTespisooeste.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23cl1
        '
        Me.Label23cl1.BackColor = System.Drawing.Color.Tan
        Me.Label23cl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23cl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23cl1.ForeColor = System.Drawing.Color.White
        Me.Label23cl1.Image = CType(resources.GetObject("Label23cl1.Image"), System.Drawing.Image)
        Me.Label23cl1.Location = New System.Drawing.Point(6, 63)
        Me.Label23cl1.Name = "Label23cl1"
        Me.Label23cl1.Size = New System.Drawing.Size(75, 20)
        Me.Label23cl1.TabIndex = 6
        Me.Label23cl1.Text = "Tecto"
        Me.Label23cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21cl1
        '
        Me.Label21cl1.BackColor = System.Drawing.Color.Tan
        Me.Label21cl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21cl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21cl1.ForeColor = System.Drawing.Color.White
        Me.Label21cl1.Image = CType(resources.GetObject("Label21cl1.Image"), System.Drawing.Image)
        Me.Label21cl1.Location = New System.Drawing.Point(6, 23)
        Me.Label21cl1.Name = "Label21cl1"
        Me.Label21cl1.Size = New System.Drawing.Size(75, 20)
        Me.Label21cl1.TabIndex = 2
        Me.Label21cl1.Text = "Norte"
        Me.Label21cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxTespisonorte
        '
        Me.TxTespisonorte.BackColor = System.Drawing.Color.GhostWhite
        Me.TxTespisonorte.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TxTespisonorte.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TxTespisonorte.Location = New System.Drawing.Point(87, 22)
        Me.TxTespisonorte.MaxLength = 3
        Me.TxTespisonorte.Name = "TxTespisonorte"
        Me.TxTespisonorte.Size = New System.Drawing.Size(40, 20)
        Me.TxTespisonorte.TabIndex = 0
        Me.TxTespisonorte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25cl1
        '
        Me.Label25cl1.BackColor = System.Drawing.Color.Tan
        Me.Label25cl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25cl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25cl1.ForeColor = System.Drawing.Color.White
        Me.Label25cl1.Image = CType(resources.GetObject("Label25cl1.Image"), System.Drawing.Image)
        Me.Label25cl1.Location = New System.Drawing.Point(134, 43)
        Me.Label25cl1.Name = "Label25cl1"
        Me.Label25cl1.Size = New System.Drawing.Size(75, 20)
        Me.Label25cl1.TabIndex = 18
        Me.Label25cl1.Text = "Este"
        Me.Label25cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxTespisochao
        '
        Me.TxTespisochao.BackColor = System.Drawing.Color.GhostWhite
        Me.TxTespisochao.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TxTespisochao.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TxTespisochao.Location = New System.Drawing.Point(215, 62)
        Me.TxTespisochao.MaxLength = 3
        Me.TxTespisochao.Name = "TxTespisochao"
        Me.TxTespisochao.Size = New System.Drawing.Size(40, 20)
        Me.TxTespisochao.TabIndex = 5
        Me.TxTespisochao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxTespisoeste
        '
        Me.TxTespisoeste.BackColor = System.Drawing.Color.GhostWhite
        Me.TxTespisoeste.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TxTespisoeste.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TxTespisoeste.Location = New System.Drawing.Point(215, 42)
        Me.TxTespisoeste.MaxLength = 3
        Me.TxTespisoeste.Name = "TxTespisoeste"
        Me.TxTespisoeste.Size = New System.Drawing.Size(40, 20)
        Me.TxTespisoeste.TabIndex = 4
        Me.TxTespisoeste.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26cl1
        '
        Me.Label26cl1.BackColor = System.Drawing.Color.Tan
        Me.Label26cl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label26cl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26cl1.ForeColor = System.Drawing.Color.White
        Me.Label26cl1.Image = CType(resources.GetObject("Label26cl1.Image"), System.Drawing.Image)
        Me.Label26cl1.Location = New System.Drawing.Point(134, 63)
        Me.Label26cl1.Name = "Label26cl1"
        Me.Label26cl1.Size = New System.Drawing.Size(75, 20)
        Me.Label26cl1.TabIndex = 19
        Me.Label26cl1.Text = "Chão"
        Me.Label26cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24cl1
        '
        Me.Label24cl1.BackColor = System.Drawing.Color.Tan
        Me.Label24cl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24cl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24cl1.ForeColor = System.Drawing.Color.White
        Me.Label24cl1.Image = CType(resources.GetObject("Label24cl1.Image"), System.Drawing.Image)
        Me.Label24cl1.Location = New System.Drawing.Point(134, 23)
        Me.Label24cl1.Name = "Label24cl1"
        Me.Label24cl1.Size = New System.Drawing.Size(75, 20)
        Me.Label24cl1.TabIndex = 17
        Me.Label24cl1.Text = "Sul"
        Me.Label24cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxTespisosul
        '
        Me.TxTespisosul.BackColor = System.Drawing.Color.GhostWhite
        Me.TxTespisosul.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TxTespisosul.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TxTespisosul.Location = New System.Drawing.Point(215, 22)
        Me.TxTespisosul.MaxLength = 3
        Me.TxTespisosul.Name = "TxTespisosul"
        Me.TxTespisosul.Size = New System.Drawing.Size(40, 20)
        Me.TxTespisosul.TabIndex = 3
        Me.TxTespisosul.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Painelisovar
        '
        Me.Painelisovar.BackColor = System.Drawing.Color.Transparent
        Me.Painelisovar.Controls.Add(Me.TxTespisosul)
        Me.Painelisovar.Controls.Add(Me.Label24cl1)
        Me.Painelisovar.Controls.Add(Me.Label26cl1)
        Me.Painelisovar.Controls.Add(Me.TxTespisoeste)
        Me.Painelisovar.Controls.Add(Me.TxTespisochao)
        Me.Painelisovar.Controls.Add(Me.Label25cl1)
        Me.Painelisovar.Controls.Add(Me.TxTespisonorte)
        Me.Painelisovar.Controls.Add(Me.Label21cl1)
        Me.Painelisovar.Controls.Add(Me.Label23cl1)
        Me.Painelisovar.Controls.Add(Me.TxTespisooeste)
        Me.Painelisovar.Controls.Add(Me.TxTespisotecto)
        Me.Painelisovar.Controls.Add(Me.Label22cl1)
        Me.Painelisovar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Painelisovar.Location = New System.Drawing.Point(510, 314)
        Me.Painelisovar.Name = "Painelisovar"
        Me.Painelisovar.Size = New System.Drawing.Size(262, 95)
        Me.Painelisovar.TabIndex = 56
        Me.Painelisovar.TabStop = False
        Me.Painelisovar.Text = "Espessura Isolamento (mm)"
        Me.Painelisovar.Visible = False
        '
        'BtNform2cl1
        '
        Me.BtNform2cl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtNform2cl1.ForeColor = System.Drawing.Color.DarkGreen
        Me.BtNform2cl1.Location = New System.Drawing.Point(912, 630)
        Me.BtNform2cl1.Name = "BtNform2cl1"
        Me.BtNform2cl1.Size = New System.Drawing.Size(86, 38)
        Me.BtNform2cl1.TabIndex = 70
        Me.BtNform2cl1.Text = "Continuar"
        Me.BtNform2cl1.UseVisualStyleBackColor = True
        '
        'bVoltarcl1
        '
        Me.bVoltarcl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bVoltarcl1.ForeColor = System.Drawing.Color.Firebrick
        Me.bVoltarcl1.Location = New System.Drawing.Point(12, 630)
        Me.bVoltarcl1.Name = "bVoltarcl1"
        Me.bVoltarcl1.Size = New System.Drawing.Size(100, 38)
        Me.bVoltarcl1.TabIndex = 75
        Me.bVoltarcl1.Text = "Menu Inicial"
        Me.bVoltarcl1.UseVisualStyleBackColor = True
        '
        'Label8cl1
        '
        Me.Label8cl1.BackColor = System.Drawing.Color.Tan
        Me.Label8cl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8cl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8cl1.ForeColor = System.Drawing.Color.White
        Me.Label8cl1.Image = CType(resources.GetObject("Label8cl1.Image"), System.Drawing.Image)
        Me.Label8cl1.Location = New System.Drawing.Point(7, 46)
        Me.Label8cl1.Name = "Label8cl1"
        Me.Label8cl1.Size = New System.Drawing.Size(75, 20)
        Me.Label8cl1.TabIndex = 4
        Me.Label8cl1.Text = "Oeste"
        Me.Label8cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxTtemptecto
        '
        Me.TxTtemptecto.BackColor = System.Drawing.Color.GhostWhite
        Me.TxTtemptecto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TxTtemptecto.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TxTtemptecto.Location = New System.Drawing.Point(88, 65)
        Me.TxTtemptecto.MaxLength = 4
        Me.TxTtemptecto.Name = "TxTtemptecto"
        Me.TxTtemptecto.Size = New System.Drawing.Size(40, 20)
        Me.TxTtemptecto.TabIndex = 2
        Me.TxTtemptecto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxTtempoeste
        '
        Me.TxTtempoeste.BackColor = System.Drawing.Color.GhostWhite
        Me.TxTtempoeste.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TxTtempoeste.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TxTtempoeste.Location = New System.Drawing.Point(88, 45)
        Me.TxTtempoeste.MaxLength = 4
        Me.TxTtempoeste.Name = "TxTtempoeste"
        Me.TxTtempoeste.Size = New System.Drawing.Size(40, 20)
        Me.TxTtempoeste.TabIndex = 1
        Me.TxTtempoeste.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9cl1
        '
        Me.Label9cl1.BackColor = System.Drawing.Color.Tan
        Me.Label9cl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9cl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9cl1.ForeColor = System.Drawing.Color.White
        Me.Label9cl1.Image = CType(resources.GetObject("Label9cl1.Image"), System.Drawing.Image)
        Me.Label9cl1.Location = New System.Drawing.Point(7, 66)
        Me.Label9cl1.Name = "Label9cl1"
        Me.Label9cl1.Size = New System.Drawing.Size(75, 20)
        Me.Label9cl1.TabIndex = 6
        Me.Label9cl1.Text = "Tecto"
        Me.Label9cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7cl1
        '
        Me.Label7cl1.BackColor = System.Drawing.Color.Tan
        Me.Label7cl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7cl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7cl1.ForeColor = System.Drawing.Color.White
        Me.Label7cl1.Image = CType(resources.GetObject("Label7cl1.Image"), System.Drawing.Image)
        Me.Label7cl1.Location = New System.Drawing.Point(7, 26)
        Me.Label7cl1.Name = "Label7cl1"
        Me.Label7cl1.Size = New System.Drawing.Size(75, 20)
        Me.Label7cl1.TabIndex = 2
        Me.Label7cl1.Text = "Norte"
        Me.Label7cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxTtempnorte
        '
        Me.TxTtempnorte.BackColor = System.Drawing.Color.GhostWhite
        Me.TxTtempnorte.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TxTtempnorte.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TxTtempnorte.Location = New System.Drawing.Point(88, 25)
        Me.TxTtempnorte.MaxLength = 4
        Me.TxTtempnorte.Name = "TxTtempnorte"
        Me.TxTtempnorte.Size = New System.Drawing.Size(40, 20)
        Me.TxTtempnorte.TabIndex = 0
        Me.TxTtempnorte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11cl1
        '
        Me.Label11cl1.BackColor = System.Drawing.Color.Tan
        Me.Label11cl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11cl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11cl1.ForeColor = System.Drawing.Color.White
        Me.Label11cl1.Image = CType(resources.GetObject("Label11cl1.Image"), System.Drawing.Image)
        Me.Label11cl1.Location = New System.Drawing.Point(134, 46)
        Me.Label11cl1.Name = "Label11cl1"
        Me.Label11cl1.Size = New System.Drawing.Size(75, 20)
        Me.Label11cl1.TabIndex = 18
        Me.Label11cl1.Text = "Este"
        Me.Label11cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxTtempchao
        '
        Me.TxTtempchao.BackColor = System.Drawing.Color.GhostWhite
        Me.TxTtempchao.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TxTtempchao.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TxTtempchao.Location = New System.Drawing.Point(215, 65)
        Me.TxTtempchao.MaxLength = 4
        Me.TxTtempchao.Name = "TxTtempchao"
        Me.TxTtempchao.Size = New System.Drawing.Size(40, 20)
        Me.TxTtempchao.TabIndex = 5
        Me.TxTtempchao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxTtempeste
        '
        Me.TxTtempeste.BackColor = System.Drawing.Color.GhostWhite
        Me.TxTtempeste.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TxTtempeste.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TxTtempeste.Location = New System.Drawing.Point(215, 45)
        Me.TxTtempeste.MaxLength = 4
        Me.TxTtempeste.Name = "TxTtempeste"
        Me.TxTtempeste.Size = New System.Drawing.Size(40, 20)
        Me.TxTtempeste.TabIndex = 4
        Me.TxTtempeste.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12cl1
        '
        Me.Label12cl1.BackColor = System.Drawing.Color.Tan
        Me.Label12cl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12cl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12cl1.ForeColor = System.Drawing.Color.White
        Me.Label12cl1.Image = CType(resources.GetObject("Label12cl1.Image"), System.Drawing.Image)
        Me.Label12cl1.Location = New System.Drawing.Point(134, 66)
        Me.Label12cl1.Name = "Label12cl1"
        Me.Label12cl1.Size = New System.Drawing.Size(75, 20)
        Me.Label12cl1.TabIndex = 19
        Me.Label12cl1.Text = "Chão"
        Me.Label12cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10cl1
        '
        Me.Label10cl1.BackColor = System.Drawing.Color.Tan
        Me.Label10cl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10cl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10cl1.ForeColor = System.Drawing.Color.White
        Me.Label10cl1.Image = CType(resources.GetObject("Label10cl1.Image"), System.Drawing.Image)
        Me.Label10cl1.Location = New System.Drawing.Point(134, 26)
        Me.Label10cl1.Name = "Label10cl1"
        Me.Label10cl1.Size = New System.Drawing.Size(75, 20)
        Me.Label10cl1.TabIndex = 17
        Me.Label10cl1.Text = "Sul"
        Me.Label10cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxTtempsul
        '
        Me.TxTtempsul.BackColor = System.Drawing.Color.GhostWhite
        Me.TxTtempsul.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TxTtempsul.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TxTtempsul.Location = New System.Drawing.Point(215, 25)
        Me.TxTtempsul.MaxLength = 4
        Me.TxTtempsul.Name = "TxTtempsul"
        Me.TxTtempsul.Size = New System.Drawing.Size(40, 20)
        Me.TxTtempsul.TabIndex = 3
        Me.TxTtempsul.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Paineltempvar
        '
        Me.Paineltempvar.BackColor = System.Drawing.Color.Transparent
        Me.Paineltempvar.Controls.Add(Me.TxTtempsul)
        Me.Paineltempvar.Controls.Add(Me.Label10cl1)
        Me.Paineltempvar.Controls.Add(Me.Label12cl1)
        Me.Paineltempvar.Controls.Add(Me.TxTtempeste)
        Me.Paineltempvar.Controls.Add(Me.TxTtempchao)
        Me.Paineltempvar.Controls.Add(Me.Label11cl1)
        Me.Paineltempvar.Controls.Add(Me.TxTtempnorte)
        Me.Paineltempvar.Controls.Add(Me.Label7cl1)
        Me.Paineltempvar.Controls.Add(Me.Label9cl1)
        Me.Paineltempvar.Controls.Add(Me.TxTtempoeste)
        Me.Paineltempvar.Controls.Add(Me.TxTtemptecto)
        Me.Paineltempvar.Controls.Add(Me.Label8cl1)
        Me.Paineltempvar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Paineltempvar.Location = New System.Drawing.Point(12, 361)
        Me.Paineltempvar.Name = "Paineltempvar"
        Me.Paineltempvar.Size = New System.Drawing.Size(268, 95)
        Me.Paineltempvar.TabIndex = 4
        Me.Paineltempvar.TabStop = False
        Me.Paineltempvar.Text = "Temperatura Exterior (ºC)"
        '
        'BtNespisosim
        '
        Me.BtNespisosim.Appearance = System.Windows.Forms.Appearance.Button
        Me.BtNespisosim.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtNespisosim.Location = New System.Drawing.Point(28, 21)
        Me.BtNespisosim.Name = "BtNespisosim"
        Me.BtNespisosim.Size = New System.Drawing.Size(94, 30)
        Me.BtNespisosim.TabIndex = 0
        Me.BtNespisosim.TabStop = True
        Me.BtNespisosim.Text = "Sim"
        Me.BtNespisosim.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtNespisosim.UseVisualStyleBackColor = True
        '
        'BtNespisonao
        '
        Me.BtNespisonao.Appearance = System.Windows.Forms.Appearance.Button
        Me.BtNespisonao.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtNespisonao.Location = New System.Drawing.Point(139, 21)
        Me.BtNespisonao.Name = "BtNespisonao"
        Me.BtNespisonao.Size = New System.Drawing.Size(94, 30)
        Me.BtNespisonao.TabIndex = 1
        Me.BtNespisonao.TabStop = True
        Me.BtNespisonao.Text = "Não"
        Me.BtNespisonao.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BtNespisonao.UseVisualStyleBackColor = True
        '
        'GroupBox3cl1
        '
        Me.GroupBox3cl1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3cl1.Controls.Add(Me.BtNespisonao)
        Me.GroupBox3cl1.Controls.Add(Me.BtNespisosim)
        Me.GroupBox3cl1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3cl1.Location = New System.Drawing.Point(510, 246)
        Me.GroupBox3cl1.Name = "GroupBox3cl1"
        Me.GroupBox3cl1.Size = New System.Drawing.Size(262, 62)
        Me.GroupBox3cl1.TabIndex = 54
        Me.GroupBox3cl1.TabStop = False
        Me.GroupBox3cl1.Text = "Espessura de Isolamento Constante?"
        '
        'cbDT1
        '
        Me.cbDT1.BackColor = System.Drawing.Color.GhostWhite
        Me.cbDT1.DropDownHeight = 300
        Me.cbDT1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbDT1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDT1.FormattingEnabled = True
        Me.cbDT1.IntegralHeight = False
        Me.cbDT1.Location = New System.Drawing.Point(15, 25)
        Me.cbDT1.Name = "cbDT1"
        Me.cbDT1.Size = New System.Drawing.Size(66, 23)
        Me.cbDT1.TabIndex = 0
        '
        'gbDTm
        '
        Me.gbDTm.BackColor = System.Drawing.Color.Transparent
        Me.gbDTm.Controls.Add(Me.cbDT1)
        Me.gbDTm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbDTm.Location = New System.Drawing.Point(412, 149)
        Me.gbDTm.Name = "gbDTm"
        Me.gbDTm.Size = New System.Drawing.Size(94, 62)
        Me.gbDTm.TabIndex = 22
        Me.gbDTm.TabStop = False
        Me.gbDTm.Text = "DT1"
        '
        'TxTrenovaçoes
        '
        Me.TxTrenovaçoes.BackColor = System.Drawing.Color.GhostWhite
        Me.TxTrenovaçoes.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TxTrenovaçoes.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TxTrenovaçoes.Location = New System.Drawing.Point(132, 29)
        Me.TxTrenovaçoes.MaxLength = 2
        Me.TxTrenovaçoes.Name = "TxTrenovaçoes"
        Me.TxTrenovaçoes.Size = New System.Drawing.Size(40, 20)
        Me.TxTrenovaçoes.TabIndex = 0
        Me.TxTrenovaçoes.Text = "0"
        Me.TxTrenovaçoes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17cl1
        '
        Me.Label17cl1.BackColor = System.Drawing.Color.Tan
        Me.Label17cl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17cl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17cl1.ForeColor = System.Drawing.Color.White
        Me.Label17cl1.Image = CType(resources.GetObject("Label17cl1.Image"), System.Drawing.Image)
        Me.Label17cl1.Location = New System.Drawing.Point(6, 29)
        Me.Label17cl1.Name = "Label17cl1"
        Me.Label17cl1.Size = New System.Drawing.Size(120, 20)
        Me.Label17cl1.TabIndex = 18
        Me.Label17cl1.Text = "Renovações"
        Me.Label17cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3D7
        '
        Me.Panel3D7.BackColor = System.Drawing.Color.Transparent
        Me.Panel3D7.Controls.Add(Me.Label17cl1)
        Me.Panel3D7.Controls.Add(Me.TxTrenovaçoes)
        Me.Panel3D7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3D7.Location = New System.Drawing.Point(243, 228)
        Me.Panel3D7.Name = "Panel3D7"
        Me.Panel3D7.Size = New System.Drawing.Size(178, 64)
        Me.Panel3D7.TabIndex = 6
        Me.Panel3D7.TabStop = False
        Me.Panel3D7.Text = "Renovações"
        '
        'OpB30
        '
        Me.OpB30.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpB30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpB30.Location = New System.Drawing.Point(29, 58)
        Me.OpB30.Name = "OpB30"
        Me.OpB30.Size = New System.Drawing.Size(75, 30)
        Me.OpB30.TabIndex = 6
        Me.OpB30.TabStop = True
        Me.OpB30.Text = "+30º/60%"
        Me.OpB30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpB30.UseVisualStyleBackColor = True
        '
        'OpB35
        '
        Me.OpB35.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpB35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpB35.Location = New System.Drawing.Point(131, 58)
        Me.OpB35.Name = "OpB35"
        Me.OpB35.Size = New System.Drawing.Size(75, 30)
        Me.OpB35.TabIndex = 9
        Me.OpB35.TabStop = True
        Me.OpB35.Text = "+35º/60%"
        Me.OpB35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpB35.UseVisualStyleBackColor = True
        '
        'OpB13
        '
        Me.OpB13.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpB13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpB13.Location = New System.Drawing.Point(29, 24)
        Me.OpB13.Name = "OpB13"
        Me.OpB13.Size = New System.Drawing.Size(75, 30)
        Me.OpB13.TabIndex = 5
        Me.OpB13.TabStop = True
        Me.OpB13.Text = "+13º/70%"
        Me.OpB13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpB13.UseVisualStyleBackColor = True
        '
        'OpB20
        '
        Me.OpB20.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpB20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpB20.Location = New System.Drawing.Point(131, 24)
        Me.OpB20.Name = "OpB20"
        Me.OpB20.Size = New System.Drawing.Size(75, 30)
        Me.OpB20.TabIndex = 8
        Me.OpB20.TabStop = True
        Me.OpB20.Text = "+20º/60%"
        Me.OpB20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpB20.UseVisualStyleBackColor = True
        '
        'GroupBox4cl1
        '
        Me.GroupBox4cl1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4cl1.Controls.Add(Me.OpB20)
        Me.GroupBox4cl1.Controls.Add(Me.OpB13)
        Me.GroupBox4cl1.Controls.Add(Me.OpB35)
        Me.GroupBox4cl1.Controls.Add(Me.OpB30)
        Me.GroupBox4cl1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4cl1.Location = New System.Drawing.Point(513, 12)
        Me.GroupBox4cl1.Name = "GroupBox4cl1"
        Me.GroupBox4cl1.Size = New System.Drawing.Size(236, 95)
        Me.GroupBox4cl1.TabIndex = 10
        Me.GroupBox4cl1.TabStop = False
        Me.GroupBox4cl1.Text = "Temperatura Ar Exterior"
        '
        'RadioButton6
        '
        Me.RadioButton6.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.Location = New System.Drawing.Point(16, 21)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(94, 30)
        Me.RadioButton6.TabIndex = 0
        Me.RadioButton6.Text = "Qs Seco"
        Me.RadioButton6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(129, 21)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(94, 30)
        Me.RadioButton5.TabIndex = 1
        Me.RadioButton5.Text = "Qs Húmido"
        Me.RadioButton5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'GroupBox2cl1
        '
        Me.GroupBox2cl1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2cl1.Controls.Add(Me.RadioButton5)
        Me.GroupBox2cl1.Controls.Add(Me.RadioButton6)
        Me.GroupBox2cl1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2cl1.Location = New System.Drawing.Point(513, 113)
        Me.GroupBox2cl1.Name = "GroupBox2cl1"
        Me.GroupBox2cl1.Size = New System.Drawing.Size(237, 62)
        Me.GroupBox2cl1.TabIndex = 12
        Me.GroupBox2cl1.TabStop = False
        Me.GroupBox2cl1.Text = "Selecção DT1"
        '
        'bHumidadeSim
        '
        Me.bHumidadeSim.Appearance = System.Windows.Forms.Appearance.Button
        Me.bHumidadeSim.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bHumidadeSim.Location = New System.Drawing.Point(16, 21)
        Me.bHumidadeSim.Name = "bHumidadeSim"
        Me.bHumidadeSim.Size = New System.Drawing.Size(76, 30)
        Me.bHumidadeSim.TabIndex = 1
        Me.bHumidadeSim.TabStop = True
        Me.bHumidadeSim.Text = "Sim"
        Me.bHumidadeSim.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.bHumidadeSim.UseVisualStyleBackColor = True
        '
        'bHumidadeNao
        '
        Me.bHumidadeNao.Appearance = System.Windows.Forms.Appearance.Button
        Me.bHumidadeNao.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bHumidadeNao.Location = New System.Drawing.Point(145, 21)
        Me.bHumidadeNao.Name = "bHumidadeNao"
        Me.bHumidadeNao.Size = New System.Drawing.Size(76, 30)
        Me.bHumidadeNao.TabIndex = 0
        Me.bHumidadeNao.TabStop = True
        Me.bHumidadeNao.Text = "Não"
        Me.bHumidadeNao.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.bHumidadeNao.UseVisualStyleBackColor = True
        '
        'GroupBox1cl1
        '
        Me.GroupBox1cl1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1cl1.Controls.Add(Me.Label8)
        Me.GroupBox1cl1.Controls.Add(Me.tbHumidade)
        Me.GroupBox1cl1.Controls.Add(Me.bHumidadeNao)
        Me.GroupBox1cl1.Controls.Add(Me.bHumidadeSim)
        Me.GroupBox1cl1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1cl1.Location = New System.Drawing.Point(755, 12)
        Me.GroupBox1cl1.Name = "GroupBox1cl1"
        Me.GroupBox1cl1.Size = New System.Drawing.Size(237, 62)
        Me.GroupBox1cl1.TabIndex = 20
        Me.GroupBox1cl1.TabStop = False
        Me.GroupBox1cl1.Text = "Correcção Humidade Relativa (%)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(126, 29)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 15)
        Me.Label8.TabIndex = 51
        Me.Label8.Text = "%"
        Me.Label8.Visible = False
        '
        'tbHumidade
        '
        Me.tbHumidade.BackColor = System.Drawing.Color.GhostWhite
        Me.tbHumidade.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tbHumidade.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbHumidade.Location = New System.Drawing.Point(95, 26)
        Me.tbHumidade.MaxLength = 4
        Me.tbHumidade.Name = "tbHumidade"
        Me.tbHumidade.Size = New System.Drawing.Size(30, 20)
        Me.tbHumidade.TabIndex = 2
        Me.tbHumidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbHumidade.Visible = False
        '
        'TxTfacts
        '
        Me.TxTfacts.BackColor = System.Drawing.Color.GhostWhite
        Me.TxTfacts.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TxTfacts.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TxTfacts.Location = New System.Drawing.Point(183, 69)
        Me.TxTfacts.MaxLength = 4
        Me.TxTfacts.Name = "TxTfacts"
        Me.TxTfacts.Size = New System.Drawing.Size(40, 20)
        Me.TxTfacts.TabIndex = 3
        Me.TxTfacts.Text = "50"
        Me.TxTfacts.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxTmaquinas
        '
        Me.TxTmaquinas.BackColor = System.Drawing.Color.GhostWhite
        Me.TxTmaquinas.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TxTmaquinas.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TxTmaquinas.Location = New System.Drawing.Point(183, 47)
        Me.TxTmaquinas.MaxLength = 4
        Me.TxTmaquinas.Name = "TxTmaquinas"
        Me.TxTmaquinas.Size = New System.Drawing.Size(40, 20)
        Me.TxTmaquinas.TabIndex = 2
        Me.TxTmaquinas.Text = "0"
        Me.TxTmaquinas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19cl1
        '
        Me.Label19cl1.BackColor = System.Drawing.Color.Tan
        Me.Label19cl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19cl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19cl1.ForeColor = System.Drawing.Color.White
        Me.Label19cl1.Image = CType(resources.GetObject("Label19cl1.Image"), System.Drawing.Image)
        Me.Label19cl1.Location = New System.Drawing.Point(6, 70)
        Me.Label19cl1.Name = "Label19cl1"
        Me.Label19cl1.Size = New System.Drawing.Size(171, 20)
        Me.Label19cl1.TabIndex = 45
        Me.Label19cl1.Text = "Factor de Simultaneidade"
        Me.Label19cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18cl1
        '
        Me.Label18cl1.BackColor = System.Drawing.Color.Tan
        Me.Label18cl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18cl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18cl1.ForeColor = System.Drawing.Color.White
        Me.Label18cl1.Image = CType(resources.GetObject("Label18cl1.Image"), System.Drawing.Image)
        Me.Label18cl1.Location = New System.Drawing.Point(6, 48)
        Me.Label18cl1.Name = "Label18cl1"
        Me.Label18cl1.Size = New System.Drawing.Size(171, 20)
        Me.Label18cl1.TabIndex = 43
        Me.Label18cl1.Text = "Potência"
        Me.Label18cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(224, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 15)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "%"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(224, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 15)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "kW/cv"
        '
        'maqcv
        '
        Me.maqcv.Appearance = System.Windows.Forms.Appearance.Button
        Me.maqcv.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maqcv.Location = New System.Drawing.Point(46, 21)
        Me.maqcv.Name = "maqcv"
        Me.maqcv.Size = New System.Drawing.Size(34, 25)
        Me.maqcv.TabIndex = 1
        Me.maqcv.TabStop = True
        Me.maqcv.Text = "cv"
        Me.maqcv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.maqcv.UseVisualStyleBackColor = True
        '
        'maqkw
        '
        Me.maqkw.Appearance = System.Windows.Forms.Appearance.Button
        Me.maqkw.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maqkw.Location = New System.Drawing.Point(6, 21)
        Me.maqkw.Name = "maqkw"
        Me.maqkw.Size = New System.Drawing.Size(34, 25)
        Me.maqkw.TabIndex = 0
        Me.maqkw.TabStop = True
        Me.maqkw.Text = "kW"
        Me.maqkw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.maqkw.UseVisualStyleBackColor = True
        '
        'gbMaquinas
        '
        Me.gbMaquinas.BackColor = System.Drawing.Color.Transparent
        Me.gbMaquinas.Controls.Add(Me.maqkw)
        Me.gbMaquinas.Controls.Add(Me.maqcv)
        Me.gbMaquinas.Controls.Add(Me.Label6)
        Me.gbMaquinas.Controls.Add(Me.Label3)
        Me.gbMaquinas.Controls.Add(Me.Label18cl1)
        Me.gbMaquinas.Controls.Add(Me.Label19cl1)
        Me.gbMaquinas.Controls.Add(Me.TxTmaquinas)
        Me.gbMaquinas.Controls.Add(Me.TxTfacts)
        Me.gbMaquinas.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbMaquinas.Location = New System.Drawing.Point(313, 470)
        Me.gbMaquinas.Name = "gbMaquinas"
        Me.gbMaquinas.Size = New System.Drawing.Size(278, 97)
        Me.gbMaquinas.TabIndex = 60
        Me.gbMaquinas.TabStop = False
        Me.gbMaquinas.Text = "Máquinas"
        '
        'L1GroupBox2
        '
        Me.L1GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.L1GroupBox2.Controls.Add(Me.L1GroupBox15)
        Me.L1GroupBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1GroupBox2.Location = New System.Drawing.Point(313, 293)
        Me.L1GroupBox2.Name = "L1GroupBox2"
        Me.L1GroupBox2.Size = New System.Drawing.Size(191, 177)
        Me.L1GroupBox2.TabIndex = 50
        Me.L1GroupBox2.TabStop = False
        Me.L1GroupBox2.Text = "Isolamento"
        '
        'L1GroupBox15
        '
        Me.L1GroupBox15.Controls.Add(Me.OpBisosi)
        Me.L1GroupBox15.Controls.Add(Me.OpBisoPU)
        Me.L1GroupBox15.Controls.Add(Me.OpBisoco)
        Me.L1GroupBox15.Controls.Add(Me.OpBisoPE)
        Me.L1GroupBox15.Location = New System.Drawing.Point(6, 21)
        Me.L1GroupBox15.Name = "L1GroupBox15"
        Me.L1GroupBox15.Size = New System.Drawing.Size(179, 147)
        Me.L1GroupBox15.TabIndex = 0
        Me.L1GroupBox15.TabStop = False
        Me.L1GroupBox15.Text = "Tipo"
        '
        'OpBisosi
        '
        Me.OpBisosi.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpBisosi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpBisosi.Location = New System.Drawing.Point(13, 114)
        Me.OpBisosi.Name = "OpBisosi"
        Me.OpBisosi.Size = New System.Drawing.Size(153, 25)
        Me.OpBisosi.TabIndex = 3
        Me.OpBisosi.TabStop = True
        Me.OpBisosi.Text = "Sem Isolamento"
        Me.OpBisosi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpBisosi.UseVisualStyleBackColor = True
        '
        'OpBisoPU
        '
        Me.OpBisoPU.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpBisoPU.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpBisoPU.Location = New System.Drawing.Point(13, 21)
        Me.OpBisoPU.Name = "OpBisoPU"
        Me.OpBisoPU.Size = New System.Drawing.Size(153, 25)
        Me.OpBisoPU.TabIndex = 0
        Me.OpBisoPU.TabStop = True
        Me.OpBisoPU.Text = "Poliuretano - 40 Kg/m3"
        Me.OpBisoPU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpBisoPU.UseVisualStyleBackColor = True
        '
        'OpBisoco
        '
        Me.OpBisoco.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpBisoco.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpBisoco.Location = New System.Drawing.Point(13, 83)
        Me.OpBisoco.Name = "OpBisoco"
        Me.OpBisoco.Size = New System.Drawing.Size(153, 25)
        Me.OpBisoco.TabIndex = 2
        Me.OpBisoco.TabStop = True
        Me.OpBisoco.Text = "Cortiça - 112 Kg/m3"
        Me.OpBisoco.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpBisoco.UseVisualStyleBackColor = True
        '
        'OpBisoPE
        '
        Me.OpBisoPE.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpBisoPE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpBisoPE.Location = New System.Drawing.Point(13, 52)
        Me.OpBisoPE.Name = "OpBisoPE"
        Me.OpBisoPE.Size = New System.Drawing.Size(153, 25)
        Me.OpBisoPE.TabIndex = 1
        Me.OpBisoPE.TabStop = True
        Me.OpBisoPE.Text = "Poliestireno - 24 Kg/m3"
        Me.OpBisoPE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpBisoPE.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.bMedicoesInt)
        Me.GroupBox5.Controls.Add(Me.bMedicoesExt)
        Me.GroupBox5.Controls.Add(Me.txtComprimento)
        Me.GroupBox5.Controls.Add(Me.Label2cl1)
        Me.GroupBox5.Controls.Add(Me.txtAltura)
        Me.GroupBox5.Controls.Add(Me.Label3cl1)
        Me.GroupBox5.Controls.Add(Me.txtLargura)
        Me.GroupBox5.Controls.Add(Me.Label1cl1)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(169, 131)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Medições"
        '
        'bMedicoesInt
        '
        Me.bMedicoesInt.Appearance = System.Windows.Forms.Appearance.Button
        Me.bMedicoesInt.Location = New System.Drawing.Point(7, 17)
        Me.bMedicoesInt.Name = "bMedicoesInt"
        Me.bMedicoesInt.Size = New System.Drawing.Size(76, 25)
        Me.bMedicoesInt.TabIndex = 1
        Me.bMedicoesInt.TabStop = True
        Me.bMedicoesInt.Text = "Interior"
        Me.bMedicoesInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.bMedicoesInt.UseVisualStyleBackColor = True
        '
        'bMedicoesExt
        '
        Me.bMedicoesExt.Appearance = System.Windows.Forms.Appearance.Button
        Me.bMedicoesExt.Location = New System.Drawing.Point(87, 17)
        Me.bMedicoesExt.Name = "bMedicoesExt"
        Me.bMedicoesExt.Size = New System.Drawing.Size(76, 25)
        Me.bMedicoesExt.TabIndex = 0
        Me.bMedicoesExt.TabStop = True
        Me.bMedicoesExt.Text = "Exterior"
        Me.bMedicoesExt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.bMedicoesExt.UseVisualStyleBackColor = True
        '
        'txtComprimento
        '
        Me.txtComprimento.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComprimento.ForeColor = System.Drawing.Color.DarkBlue
        Me.txtComprimento.Location = New System.Drawing.Point(123, 48)
        Me.txtComprimento.MaxLength = 5
        Me.txtComprimento.Name = "txtComprimento"
        Me.txtComprimento.Size = New System.Drawing.Size(40, 21)
        Me.txtComprimento.TabIndex = 2
        Me.txtComprimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2cl1
        '
        Me.Label2cl1.BackColor = System.Drawing.Color.LightCyan
        Me.Label2cl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2cl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2cl1.ForeColor = System.Drawing.Color.White
        Me.Label2cl1.Image = CType(resources.GetObject("Label2cl1.Image"), System.Drawing.Image)
        Me.Label2cl1.Location = New System.Drawing.Point(6, 75)
        Me.Label2cl1.Name = "Label2cl1"
        Me.Label2cl1.Size = New System.Drawing.Size(117, 22)
        Me.Label2cl1.TabIndex = 6
        Me.Label2cl1.Text = "Largura (m)"
        Me.Label2cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtAltura
        '
        Me.txtAltura.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAltura.ForeColor = System.Drawing.Color.DarkBlue
        Me.txtAltura.Location = New System.Drawing.Point(123, 102)
        Me.txtAltura.MaxLength = 5
        Me.txtAltura.Name = "txtAltura"
        Me.txtAltura.Size = New System.Drawing.Size(40, 21)
        Me.txtAltura.TabIndex = 4
        Me.txtAltura.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3cl1
        '
        Me.Label3cl1.BackColor = System.Drawing.Color.LightCyan
        Me.Label3cl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3cl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3cl1.ForeColor = System.Drawing.Color.White
        Me.Label3cl1.Image = CType(resources.GetObject("Label3cl1.Image"), System.Drawing.Image)
        Me.Label3cl1.Location = New System.Drawing.Point(6, 102)
        Me.Label3cl1.Name = "Label3cl1"
        Me.Label3cl1.Size = New System.Drawing.Size(117, 22)
        Me.Label3cl1.TabIndex = 4
        Me.Label3cl1.Text = "Altura (m)"
        Me.Label3cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLargura
        '
        Me.txtLargura.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLargura.ForeColor = System.Drawing.Color.DarkBlue
        Me.txtLargura.Location = New System.Drawing.Point(123, 75)
        Me.txtLargura.MaxLength = 5
        Me.txtLargura.Name = "txtLargura"
        Me.txtLargura.Size = New System.Drawing.Size(40, 21)
        Me.txtLargura.TabIndex = 3
        Me.txtLargura.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1cl1
        '
        Me.Label1cl1.BackColor = System.Drawing.Color.LightCyan
        Me.Label1cl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1cl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1cl1.ForeColor = System.Drawing.Color.White
        Me.Label1cl1.Image = CType(resources.GetObject("Label1cl1.Image"), System.Drawing.Image)
        Me.Label1cl1.Location = New System.Drawing.Point(6, 48)
        Me.Label1cl1.Name = "Label1cl1"
        Me.Label1cl1.Size = New System.Drawing.Size(117, 22)
        Me.Label1cl1.TabIndex = 2
        Me.Label1cl1.Text = "Comprimento (m)"
        Me.Label1cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27cl1
        '
        Me.Label27cl1.AutoSize = True
        Me.Label27cl1.BackColor = System.Drawing.Color.Transparent
        Me.Label27cl1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27cl1.Location = New System.Drawing.Point(722, 454)
        Me.Label27cl1.Name = "Label27cl1"
        Me.Label27cl1.Size = New System.Drawing.Size(111, 14)
        Me.Label27cl1.TabIndex = 154
        Me.Label27cl1.Text = "Temperatura do Ar"
        Me.Label27cl1.Visible = False
        '
        'cbTempArHumidade
        '
        Me.cbTempArHumidade.BackColor = System.Drawing.Color.White
        Me.cbTempArHumidade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTempArHumidade.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTempArHumidade.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbTempArHumidade.FormattingEnabled = True
        Me.cbTempArHumidade.Location = New System.Drawing.Point(836, 451)
        Me.cbTempArHumidade.Name = "cbTempArHumidade"
        Me.cbTempArHumidade.Size = New System.Drawing.Size(120, 22)
        Me.cbTempArHumidade.TabIndex = 153
        Me.cbTempArHumidade.Visible = False
        '
        'bTempExterior
        '
        Me.bTempExterior.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bTempExterior.Location = New System.Drawing.Point(863, 479)
        Me.bTempExterior.Name = "bTempExterior"
        Me.bTempExterior.Size = New System.Drawing.Size(93, 25)
        Me.bTempExterior.TabIndex = 157
        Me.bTempExterior.Text = "Não Uniforme"
        Me.bTempExterior.UseVisualStyleBackColor = True
        Me.bTempExterior.Visible = False
        '
        'Label28cl1
        '
        Me.Label28cl1.BackColor = System.Drawing.Color.Transparent
        Me.Label28cl1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28cl1.Location = New System.Drawing.Point(712, 482)
        Me.Label28cl1.Name = "Label28cl1"
        Me.Label28cl1.Size = New System.Drawing.Size(115, 20)
        Me.Label28cl1.TabIndex = 155
        Me.Label28cl1.Text = "Temp. Exterior (ºC)"
        Me.Label28cl1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label28cl1.Visible = False
        '
        'tbExterior
        '
        Me.tbExterior.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbExterior.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbExterior.Location = New System.Drawing.Point(829, 482)
        Me.tbExterior.MaxLength = 3
        Me.tbExterior.Name = "tbExterior"
        Me.tbExterior.Size = New System.Drawing.Size(28, 20)
        Me.tbExterior.TabIndex = 156
        Me.tbExterior.Text = "35"
        Me.tbExterior.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbExterior.Visible = False
        '
        'Label13cl1
        '
        Me.Label13cl1.BackColor = System.Drawing.Color.Transparent
        Me.Label13cl1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13cl1.ForeColor = System.Drawing.Color.Black
        Me.Label13cl1.Location = New System.Drawing.Point(15, 571)
        Me.Label13cl1.Name = "Label13cl1"
        Me.Label13cl1.Size = New System.Drawing.Size(277, 20)
        Me.Label13cl1.TabIndex = 159
        Me.Label13cl1.Text = "Tempo de Funcionamento do Compressor (h)"
        Me.Label13cl1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbTempFuncComp
        '
        Me.tbTempFuncComp.AcceptsReturn = True
        Me.tbTempFuncComp.BackColor = System.Drawing.Color.White
        Me.tbTempFuncComp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTempFuncComp.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbTempFuncComp.Location = New System.Drawing.Point(299, 571)
        Me.tbTempFuncComp.MaxLength = 4
        Me.tbTempFuncComp.Name = "tbTempFuncComp"
        Me.tbTempFuncComp.Size = New System.Drawing.Size(30, 20)
        Me.tbTempFuncComp.TabIndex = 42
        Me.tbTempFuncComp.Text = "24"
        Me.tbTempFuncComp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14cl1
        '
        Me.Label14cl1.BackColor = System.Drawing.Color.Transparent
        Me.Label14cl1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14cl1.Location = New System.Drawing.Point(12, 597)
        Me.Label14cl1.Name = "Label14cl1"
        Me.Label14cl1.Size = New System.Drawing.Size(280, 20)
        Me.Label14cl1.TabIndex = 161
        Me.Label14cl1.Text = "Funcionamento Diário dos Motores Eléctricos (h)"
        Me.Label14cl1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbFuncMotores
        '
        Me.tbFuncMotores.BackColor = System.Drawing.Color.White
        Me.tbFuncMotores.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFuncMotores.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbFuncMotores.Location = New System.Drawing.Point(299, 597)
        Me.tbFuncMotores.MaxLength = 4
        Me.tbFuncMotores.Name = "tbFuncMotores"
        Me.tbFuncMotores.Size = New System.Drawing.Size(30, 20)
        Me.tbFuncMotores.TabIndex = 44
        Me.tbFuncMotores.Text = "24"
        Me.tbFuncMotores.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Paineltempconst
        '
        Me.Paineltempconst.BackColor = System.Drawing.Color.Transparent
        Me.Paineltempconst.Controls.Add(Me.Label23)
        Me.Paineltempconst.Controls.Add(Me.TxTtempext)
        Me.Paineltempconst.Controls.Add(Me.Label6cl1)
        Me.Paineltempconst.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Paineltempconst.Location = New System.Drawing.Point(12, 228)
        Me.Paineltempconst.Name = "Paineltempconst"
        Me.Paineltempconst.Size = New System.Drawing.Size(225, 59)
        Me.Paineltempconst.TabIndex = 2
        Me.Paineltempconst.TabStop = False
        Me.Paineltempconst.Text = "Temperatura Exterior"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.Label32)
        Me.GroupBox6.Controls.Add(Me.Label31)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.Label16cl1)
        Me.GroupBox6.Controls.Add(Me.tbArea)
        Me.GroupBox6.Controls.Add(Me.tbVolume)
        Me.GroupBox6.Controls.Add(Me.Label15cl1)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(243, 149)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(154, 73)
        Me.GroupBox6.TabIndex = 12
        Me.GroupBox6.TabStop = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(138, 15)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(13, 14)
        Me.Label32.TabIndex = 14
        Me.Label32.Text = "2"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(138, 43)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(13, 14)
        Me.Label31.TabIndex = 13
        Me.Label31.Text = "3"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(125, 49)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(18, 15)
        Me.Label29.TabIndex = 12
        Me.Label29.Text = "m"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(125, 21)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(18, 15)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "m"
        '
        'Label16cl1
        '
        Me.Label16cl1.BackColor = System.Drawing.Color.Tan
        Me.Label16cl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16cl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16cl1.ForeColor = System.Drawing.Color.White
        Me.Label16cl1.Image = CType(resources.GetObject("Label16cl1.Image"), System.Drawing.Image)
        Me.Label16cl1.Location = New System.Drawing.Point(7, 46)
        Me.Label16cl1.Name = "Label16cl1"
        Me.Label16cl1.Size = New System.Drawing.Size(73, 20)
        Me.Label16cl1.TabIndex = 8
        Me.Label16cl1.Text = "Volume"
        Me.Label16cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbArea
        '
        Me.tbArea.BackColor = System.Drawing.Color.GhostWhite
        Me.tbArea.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tbArea.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbArea.Location = New System.Drawing.Point(80, 18)
        Me.tbArea.MaxLength = 4
        Me.tbArea.Name = "tbArea"
        Me.tbArea.ReadOnly = True
        Me.tbArea.Size = New System.Drawing.Size(43, 20)
        Me.tbArea.TabIndex = 0
        Me.tbArea.Text = "0"
        Me.tbArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbVolume
        '
        Me.tbVolume.BackColor = System.Drawing.Color.GhostWhite
        Me.tbVolume.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tbVolume.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbVolume.Location = New System.Drawing.Point(80, 46)
        Me.tbVolume.MaxLength = 2
        Me.tbVolume.Name = "tbVolume"
        Me.tbVolume.ReadOnly = True
        Me.tbVolume.Size = New System.Drawing.Size(43, 20)
        Me.tbVolume.TabIndex = 1
        Me.tbVolume.Text = "0"
        Me.tbVolume.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15cl1
        '
        Me.Label15cl1.BackColor = System.Drawing.Color.Tan
        Me.Label15cl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15cl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15cl1.ForeColor = System.Drawing.Color.White
        Me.Label15cl1.Image = CType(resources.GetObject("Label15cl1.Image"), System.Drawing.Image)
        Me.Label15cl1.Location = New System.Drawing.Point(7, 18)
        Me.Label15cl1.Name = "Label15cl1"
        Me.Label15cl1.Size = New System.Drawing.Size(73, 20)
        Me.Label15cl1.TabIndex = 2
        Me.Label15cl1.Text = "Área"
        Me.Label15cl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Climas1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImage = My.Resources.Resources.CalcamBck
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1010, 680)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Label14cl1)
        Me.Controls.Add(Me.tbFuncMotores)
        Me.Controls.Add(Me.Label13cl1)
        Me.Controls.Add(Me.tbTempFuncComp)
        Me.Controls.Add(Me.bTempExterior)
        Me.Controls.Add(Me.Label28cl1)
        Me.Controls.Add(Me.tbExterior)
        Me.Controls.Add(Me.Label27cl1)
        Me.Controls.Add(Me.cbTempArHumidade)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4cl1)
        Me.Controls.Add(Me.Painelisoconst)
        Me.Controls.Add(Me.Paineltempconst)
        Me.Controls.Add(Me.gbDTm)
        Me.Controls.Add(Me.Panel3D7)
        Me.Controls.Add(Me.GroupBox3cl1)
        Me.Controls.Add(Me.Paineltempvar)
        Me.Controls.Add(Me.bVoltarcl1)
        Me.Controls.Add(Me.BtNform2cl1)
        Me.Controls.Add(Me.Painelisovar)
        Me.Controls.Add(Me.L1GroupBox2)
        Me.Controls.Add(Me.GroupBox2cl1)
        Me.Controls.Add(Me.gbDados)
        Me.Controls.Add(Me.L1GroupBox19)
        Me.Controls.Add(Me.GroupBox1cl1)
        Me.Controls.Add(Me.L1GroupBox1)
        Me.Controls.Add(Me.gbMaquinas)
        Me.Controls.Add(Me.txtfactor)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Climas1"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Climas 1"
        Me.gbDados.ResumeLayout(False)
        Me.gbDados.PerformLayout()
        Me.Painelisoconst.ResumeLayout(False)
        Me.Painelisoconst.PerformLayout()
        Me.L1GroupBox1.ResumeLayout(False)
        Me.L1GroupBox19.ResumeLayout(False)
        Me.Painelisovar.ResumeLayout(False)
        Me.Painelisovar.PerformLayout()
        Me.Paineltempvar.ResumeLayout(False)
        Me.Paineltempvar.PerformLayout()
        Me.GroupBox3cl1.ResumeLayout(False)
        Me.gbDTm.ResumeLayout(False)
        Me.Panel3D7.ResumeLayout(False)
        Me.Panel3D7.PerformLayout()
        Me.GroupBox4cl1.ResumeLayout(False)
        Me.GroupBox2cl1.ResumeLayout(False)
        Me.GroupBox1cl1.ResumeLayout(False)
        Me.GroupBox1cl1.PerformLayout()
        Me.gbMaquinas.ResumeLayout(False)
        Me.gbMaquinas.PerformLayout()
        Me.L1GroupBox2.ResumeLayout(False)
        Me.L1GroupBox15.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Paineltempconst.ResumeLayout(False)
        Me.Paineltempconst.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
