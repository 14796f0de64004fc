Partial Class CalCama
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CalCama))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.L1Label10 = New System.Windows.Forms.Label()
        Me.tbFACCAR = New System.Windows.Forms.TextBox()
        Me.L1Label4 = New System.Windows.Forms.Label()
        Me.tbExterior = New System.Windows.Forms.TextBox()
        Me.tbMedProdFimCiclo = New System.Windows.Forms.TextBox()
        Me.L1Label1 = New System.Windows.Forms.Label()
        Me.L1Label3 = New System.Windows.Forms.Label()
        Me.tbInterior = New System.Windows.Forms.TextBox()
        Me.tbMaxEntProd = New System.Windows.Forms.TextBox()
        Me.L1Label2 = New System.Windows.Forms.Label()
        Me.tbEspessura = New System.Windows.Forms.TextBox()
        Me.tbToscoComp = New System.Windows.Forms.TextBox()
        Me.L1Label12 = New System.Windows.Forms.Label()
        Me.L1Label13 = New System.Windows.Forms.Label()
        Me.tbToscoAlt = New System.Windows.Forms.TextBox()
        Me.tbToscoLarg = New System.Windows.Forms.TextBox()
        Me.L1Label14 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.bVoltar = New System.Windows.Forms.Button()
        Me.cbSeleccao = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cbTipoConstrucao = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbTipoTunel = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbTipoServico = New System.Windows.Forms.ComboBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.DadosGerais = New System.Windows.Forms.TabPage()
        Me.gbOrientacao = New System.Windows.Forms.GroupBox()
        Me.cbOrientacao = New System.Windows.Forms.ComboBox()
        Me.bTempExterior2 = New System.Windows.Forms.Button()
        Me.bEsp2 = New System.Windows.Forms.Button()
        Me.bIsol2 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.bMedicoesInt = New System.Windows.Forms.RadioButton()
        Me.bMedicoesExt = New System.Windows.Forms.RadioButton()
        Me.bIsol = New System.Windows.Forms.Button()
        Me.bEsp = New System.Windows.Forms.Button()
        Me.bTempExterior = New System.Windows.Forms.Button()
        Me.cbIsolamento = New System.Windows.Forms.ComboBox()
        Me.DadosEspecificos = New System.Windows.Forms.TabPage()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.tbEntDiariaStandard = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.cbMaquinas = New System.Windows.Forms.Button()
        Me.cboxProdEmbalado = New System.Windows.Forms.Button()
        Me.rbDensCarga = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cbTempArHumidade = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lIluminacao = New System.Windows.Forms.Label()
        Me.cbDensCarga = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lPessoas = New System.Windows.Forms.Label()
        Me.tbTEPP = New System.Windows.Forms.TextBox()
        Me.tbPOTIL = New System.Windows.Forms.TextBox()
        Me.tbEntDiariaStandard10 = New System.Windows.Forms.TextBox()
        Me.lPessoasTempo = New System.Windows.Forms.Label()
        Me.cbTipoProduto = New System.Windows.Forms.ComboBox()
        Me.tbNPPEP = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cbProduto = New System.Windows.Forms.ComboBox()
        Me.lDados2 = New System.Windows.Forms.Label()
        Me.tbQPCONG = New System.Windows.Forms.TextBox()
        Me.lDados5 = New System.Windows.Forms.Label()
        Me.tbDCICLO = New System.Windows.Forms.TextBox()
        Me.tbTempFuncComp = New System.Windows.Forms.TextBox()
        Me.lDados3 = New System.Windows.Forms.Label()
        Me.lDados4 = New System.Windows.Forms.Label()
        Me.lDados1 = New System.Windows.Forms.Label()
        Me.tbQCAC = New System.Windows.Forms.TextBox()
        Me.tbNumRenovAuto = New System.Windows.Forms.TextBox()
        Me.DadosSeleccao = New System.Windows.Forms.TabPage()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cboxManual = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.tbMargemCalculo = New System.Windows.Forms.TextBox()
        Me.cboxGama = New System.Windows.Forms.CheckBox()
        Me.cboxEspAlhetado = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.cbGama = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.tbQuantEvaporador = New System.Windows.Forms.TextBox()
        Me.tbMargemSeguranca = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.tbDescongelacaoDiaria = New System.Windows.Forms.TextBox()
        Me.tbFuncMotores = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cbGas = New System.Windows.Forms.ComboBox()
        Me.cbDTm = New System.Windows.Forms.ComboBox()
        Me.cbDescongelacao = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.cbAlhetes = New System.Windows.Forms.ComboBox()
        Me.cbC3 = New System.Windows.Forms.ComboBox()
        Me.cbC2 = New System.Windows.Forms.ComboBox()
        Me.cbC1 = New System.Windows.Forms.ComboBox()
        Me.cbC0 = New System.Windows.Forms.ComboBox()
        Me.cbcres15 = New System.Windows.Forms.ComboBox()
        Me.cbcres0 = New System.Windows.Forms.ComboBox()
        Me.bCalcular = New System.Windows.Forms.Button()
        Me.gbGamas = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.lbGamas2 = New System.Windows.Forms.ListBox()
        Me.lbGamas = New System.Windows.Forms.ListBox()
        Me.gbAparelhosGama = New System.Windows.Forms.GroupBox()
        Me.pbEvaporador = New System.Windows.Forms.PictureBox()
        Me.cbAparelhosGama = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.lbAparelhosEscolhidos = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.dgGrid1 = New System.Windows.Forms.DataGridView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.tbBalancoProv_kcal = New System.Windows.Forms.TextBox()
        Me.tbBalancoProv_kW = New System.Windows.Forms.TextBox()
        Me.tbselectedGrid1 = New System.Windows.Forms.TextBox()
        Me.tbGrid1 = New System.Windows.Forms.TextBox()
        Me.gbTipoCamara = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tbVolume = New System.Windows.Forms.TextBox()
        Me.tbArea = New System.Windows.Forms.TextBox()
        Me.dgGrid2 = New System.Windows.Forms.DataGridView()
        Me.TabControl1.SuspendLayout()
        Me.DadosGerais.SuspendLayout()
        Me.gbOrientacao.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.DadosEspecificos.SuspendLayout()
        Me.DadosSeleccao.SuspendLayout()
        Me.gbGamas.SuspendLayout()
        Me.gbAparelhosGama.SuspendLayout()
        CType(Me.pbEvaporador, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.gbTipoCamara.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.dgGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'L1Label10
        '
        Me.L1Label10.BackColor = System.Drawing.Color.Transparent
        Me.L1Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1Label10.Location = New System.Drawing.Point(360, 96)
        Me.L1Label10.Name = "L1Label10"
        Me.L1Label10.Size = New System.Drawing.Size(84, 21)
        Me.L1Label10.TabIndex = 3
        Me.L1Label10.Text = "Factor Carga"
        Me.L1Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbFACCAR
        '
        Me.tbFACCAR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFACCAR.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbFACCAR.Location = New System.Drawing.Point(444, 99)
        Me.tbFACCAR.MaxLength = 4
        Me.tbFACCAR.Name = "tbFACCAR"
        Me.tbFACCAR.Size = New System.Drawing.Size(33, 20)
        Me.tbFACCAR.TabIndex = 16
        Me.tbFACCAR.Text = "1.1"
        Me.tbFACCAR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L1Label4
        '
        Me.L1Label4.BackColor = System.Drawing.Color.Transparent
        Me.L1Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1Label4.Location = New System.Drawing.Point(8, 229)
        Me.L1Label4.Name = "L1Label4"
        Me.L1Label4.Size = New System.Drawing.Size(255, 20)
        Me.L1Label4.TabIndex = 8
        Me.L1Label4.Text = "Temp. Média Produto Fim de Ciclo (ºC)"
        Me.L1Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbExterior
        '
        Me.tbExterior.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbExterior.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbExterior.Location = New System.Drawing.Point(265, 150)
        Me.tbExterior.MaxLength = 3
        Me.tbExterior.Name = "tbExterior"
        Me.tbExterior.Size = New System.Drawing.Size(28, 20)
        Me.tbExterior.TabIndex = 25
        Me.tbExterior.Text = "35"
        Me.tbExterior.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbMedProdFimCiclo
        '
        Me.tbMedProdFimCiclo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMedProdFimCiclo.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbMedProdFimCiclo.Location = New System.Drawing.Point(265, 229)
        Me.tbMedProdFimCiclo.MaxLength = 3
        Me.tbMedProdFimCiclo.Name = "tbMedProdFimCiclo"
        Me.tbMedProdFimCiclo.Size = New System.Drawing.Size(28, 20)
        Me.tbMedProdFimCiclo.TabIndex = 40
        Me.tbMedProdFimCiclo.Text = "0"
        Me.tbMedProdFimCiclo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L1Label1
        '
        Me.L1Label1.BackColor = System.Drawing.Color.Transparent
        Me.L1Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1Label1.Location = New System.Drawing.Point(64, 150)
        Me.L1Label1.Name = "L1Label1"
        Me.L1Label1.Size = New System.Drawing.Size(199, 20)
        Me.L1Label1.TabIndex = 2
        Me.L1Label1.Text = "Temp. Exterior (ºC)"
        Me.L1Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L1Label3
        '
        Me.L1Label3.BackColor = System.Drawing.Color.Transparent
        Me.L1Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1Label3.Location = New System.Drawing.Point(14, 202)
        Me.L1Label3.Name = "L1Label3"
        Me.L1Label3.Size = New System.Drawing.Size(249, 20)
        Me.L1Label3.TabIndex = 6
        Me.L1Label3.Text = "Temp. Máx. Entrada do Produto (ºC)"
        Me.L1Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbInterior
        '
        Me.tbInterior.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbInterior.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbInterior.Location = New System.Drawing.Point(265, 176)
        Me.tbInterior.MaxLength = 3
        Me.tbInterior.Name = "tbInterior"
        Me.tbInterior.Size = New System.Drawing.Size(28, 20)
        Me.tbInterior.TabIndex = 30
        Me.tbInterior.Text = "0"
        Me.tbInterior.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbMaxEntProd
        '
        Me.tbMaxEntProd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMaxEntProd.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbMaxEntProd.Location = New System.Drawing.Point(265, 202)
        Me.tbMaxEntProd.MaxLength = 3
        Me.tbMaxEntProd.Name = "tbMaxEntProd"
        Me.tbMaxEntProd.Size = New System.Drawing.Size(28, 20)
        Me.tbMaxEntProd.TabIndex = 35
        Me.tbMaxEntProd.Text = "35"
        Me.tbMaxEntProd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L1Label2
        '
        Me.L1Label2.BackColor = System.Drawing.Color.Transparent
        Me.L1Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1Label2.Location = New System.Drawing.Point(64, 176)
        Me.L1Label2.Name = "L1Label2"
        Me.L1Label2.Size = New System.Drawing.Size(199, 20)
        Me.L1Label2.TabIndex = 4
        Me.L1Label2.Text = "Temp. Interior (ºC)"
        Me.L1Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbEspessura
        '
        Me.tbEspessura.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbEspessura.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbEspessura.Location = New System.Drawing.Point(265, 314)
        Me.tbEspessura.MaxLength = 3
        Me.tbEspessura.Name = "tbEspessura"
        Me.tbEspessura.Size = New System.Drawing.Size(28, 20)
        Me.tbEspessura.TabIndex = 55
        Me.tbEspessura.Text = "80"
        Me.tbEspessura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbToscoComp
        '
        Me.tbToscoComp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbToscoComp.ForeColor = System.Drawing.Color.DarkBlue
        Me.tbToscoComp.Location = New System.Drawing.Point(123, 42)
        Me.tbToscoComp.MaxLength = 5
        Me.tbToscoComp.Name = "tbToscoComp"
        Me.tbToscoComp.Size = New System.Drawing.Size(40, 21)
        Me.tbToscoComp.TabIndex = 0
        Me.tbToscoComp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L1Label12
        '
        Me.L1Label12.BackColor = System.Drawing.Color.LightCyan
        Me.L1Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L1Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1Label12.ForeColor = System.Drawing.Color.White
        Me.L1Label12.Image = CType(resources.GetObject("L1Label12.Image"), System.Drawing.Image)
        Me.L1Label12.Location = New System.Drawing.Point(6, 42)
        Me.L1Label12.Name = "L1Label12"
        Me.L1Label12.Size = New System.Drawing.Size(117, 22)
        Me.L1Label12.TabIndex = 2
        Me.L1Label12.Text = "Comprimento (m)"
        Me.L1Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L1Label13
        '
        Me.L1Label13.BackColor = System.Drawing.Color.LightCyan
        Me.L1Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L1Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1Label13.ForeColor = System.Drawing.Color.White
        Me.L1Label13.Image = CType(resources.GetObject("L1Label13.Image"), System.Drawing.Image)
        Me.L1Label13.Location = New System.Drawing.Point(6, 64)
        Me.L1Label13.Name = "L1Label13"
        Me.L1Label13.Size = New System.Drawing.Size(117, 22)
        Me.L1Label13.TabIndex = 6
        Me.L1Label13.Text = "Largura (m)"
        Me.L1Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbToscoAlt
        '
        Me.tbToscoAlt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbToscoAlt.ForeColor = System.Drawing.Color.DarkBlue
        Me.tbToscoAlt.Location = New System.Drawing.Point(123, 86)
        Me.tbToscoAlt.MaxLength = 5
        Me.tbToscoAlt.Name = "tbToscoAlt"
        Me.tbToscoAlt.Size = New System.Drawing.Size(40, 21)
        Me.tbToscoAlt.TabIndex = 2
        Me.tbToscoAlt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbToscoLarg
        '
        Me.tbToscoLarg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbToscoLarg.ForeColor = System.Drawing.Color.DarkBlue
        Me.tbToscoLarg.Location = New System.Drawing.Point(123, 64)
        Me.tbToscoLarg.MaxLength = 5
        Me.tbToscoLarg.Name = "tbToscoLarg"
        Me.tbToscoLarg.Size = New System.Drawing.Size(40, 21)
        Me.tbToscoLarg.TabIndex = 1
        Me.tbToscoLarg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'L1Label14
        '
        Me.L1Label14.BackColor = System.Drawing.Color.LightCyan
        Me.L1Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L1Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1Label14.ForeColor = System.Drawing.Color.White
        Me.L1Label14.Image = CType(resources.GetObject("L1Label14.Image"), System.Drawing.Image)
        Me.L1Label14.Location = New System.Drawing.Point(6, 86)
        Me.L1Label14.Name = "L1Label14"
        Me.L1Label14.Size = New System.Drawing.Size(117, 22)
        Me.L1Label14.TabIndex = 4
        Me.L1Label14.Text = "Altura (m)"
        Me.L1Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button1.Location = New System.Drawing.Point(912, 630)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(86, 38)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "Continuar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'bVoltar
        '
        Me.bVoltar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bVoltar.ForeColor = System.Drawing.Color.Firebrick
        Me.bVoltar.Location = New System.Drawing.Point(12, 630)
        Me.bVoltar.Name = "bVoltar"
        Me.bVoltar.Size = New System.Drawing.Size(100, 38)
        Me.bVoltar.TabIndex = 25
        Me.bVoltar.Text = "Menu Inicial"
        Me.bVoltar.UseVisualStyleBackColor = True
        '
        'cbSeleccao
        '
        Me.cbSeleccao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSeleccao.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSeleccao.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbSeleccao.FormattingEnabled = True
        Me.cbSeleccao.Location = New System.Drawing.Point(265, 38)
        Me.cbSeleccao.Margin = New System.Windows.Forms.Padding(1)
        Me.cbSeleccao.Name = "cbSeleccao"
        Me.cbSeleccao.Size = New System.Drawing.Size(58, 22)
        Me.cbSeleccao.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(207, 42)
        Me.Label1.Margin = New System.Windows.Forms.Padding(1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 14)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Selecção"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(64, 314)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(199, 20)
        Me.Label7.TabIndex = 69
        Me.Label7.Text = "Espessura (mm)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(39, 285)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 20)
        Me.Label6.TabIndex = 66
        Me.Label6.Text = "Isolamento"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadioButton2
        '
        Me.RadioButton2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.RadioButton2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton2.Enabled = False
        Me.RadioButton2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RadioButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(299, 253)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(16, 25)
        Me.RadioButton2.TabIndex = 46
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Enabled = False
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(106, 259)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(93, 14)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "Exposição Solar"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Enabled = False
        Me.ComboBox5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(201, 255)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(92, 22)
        Me.ComboBox5.TabIndex = 45
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(146, 126)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(115, 14)
        Me.Label4.TabIndex = 61
        Me.Label4.Text = "Tipo de Construção"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbTipoConstrucao
        '
        Me.cbTipoConstrucao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoConstrucao.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoConstrucao.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbTipoConstrucao.FormattingEnabled = True
        Me.cbTipoConstrucao.Location = New System.Drawing.Point(265, 122)
        Me.cbTipoConstrucao.Margin = New System.Windows.Forms.Padding(1)
        Me.cbTipoConstrucao.Name = "cbTipoConstrucao"
        Me.cbTipoConstrucao.Size = New System.Drawing.Size(212, 22)
        Me.cbTipoConstrucao.TabIndex = 20
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(181, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 14)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "Tipo de Tunel"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbTipoTunel
        '
        Me.cbTipoTunel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoTunel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoTunel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbTipoTunel.FormattingEnabled = True
        Me.cbTipoTunel.Location = New System.Drawing.Point(265, 94)
        Me.cbTipoTunel.Margin = New System.Windows.Forms.Padding(1)
        Me.cbTipoTunel.Name = "cbTipoTunel"
        Me.cbTipoTunel.Size = New System.Drawing.Size(98, 22)
        Me.cbTipoTunel.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(171, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 14)
        Me.Label2.TabIndex = 57
        Me.Label2.Text = "Tipo de Serviço"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbTipoServico
        '
        Me.cbTipoServico.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoServico.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoServico.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbTipoServico.FormattingEnabled = True
        Me.cbTipoServico.Location = New System.Drawing.Point(265, 66)
        Me.cbTipoServico.Margin = New System.Windows.Forms.Padding(1)
        Me.cbTipoServico.Name = "cbTipoServico"
        Me.cbTipoServico.Size = New System.Drawing.Size(98, 22)
        Me.cbTipoServico.TabIndex = 10
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.DadosGerais)
        Me.TabControl1.Controls.Add(Me.DadosEspecificos)
        Me.TabControl1.Controls.Add(Me.DadosSeleccao)
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(11, 28)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = True
        Me.TabControl1.Size = New System.Drawing.Size(490, 390)
        Me.TabControl1.TabIndex = 0
        '
        'DadosGerais
        '
        Me.DadosGerais.Controls.Add(Me.gbOrientacao)
        Me.DadosGerais.Controls.Add(Me.bTempExterior2)
        Me.DadosGerais.Controls.Add(Me.bEsp2)
        Me.DadosGerais.Controls.Add(Me.bIsol2)
        Me.DadosGerais.Controls.Add(Me.GroupBox3)
        Me.DadosGerais.Controls.Add(Me.bIsol)
        Me.DadosGerais.Controls.Add(Me.bEsp)
        Me.DadosGerais.Controls.Add(Me.bTempExterior)
        Me.DadosGerais.Controls.Add(Me.cbIsolamento)
        Me.DadosGerais.Controls.Add(Me.cbSeleccao)
        Me.DadosGerais.Controls.Add(Me.Label1)
        Me.DadosGerais.Controls.Add(Me.cbTipoServico)
        Me.DadosGerais.Controls.Add(Me.Label2)
        Me.DadosGerais.Controls.Add(Me.L1Label2)
        Me.DadosGerais.Controls.Add(Me.cbTipoTunel)
        Me.DadosGerais.Controls.Add(Me.tbMaxEntProd)
        Me.DadosGerais.Controls.Add(Me.Label3)
        Me.DadosGerais.Controls.Add(Me.tbInterior)
        Me.DadosGerais.Controls.Add(Me.tbFACCAR)
        Me.DadosGerais.Controls.Add(Me.L1Label3)
        Me.DadosGerais.Controls.Add(Me.L1Label1)
        Me.DadosGerais.Controls.Add(Me.L1Label10)
        Me.DadosGerais.Controls.Add(Me.tbMedProdFimCiclo)
        Me.DadosGerais.Controls.Add(Me.cbTipoConstrucao)
        Me.DadosGerais.Controls.Add(Me.tbExterior)
        Me.DadosGerais.Controls.Add(Me.Label4)
        Me.DadosGerais.Controls.Add(Me.L1Label4)
        Me.DadosGerais.Controls.Add(Me.ComboBox5)
        Me.DadosGerais.Controls.Add(Me.Label5)
        Me.DadosGerais.Controls.Add(Me.RadioButton2)
        Me.DadosGerais.Controls.Add(Me.Label6)
        Me.DadosGerais.Controls.Add(Me.tbEspessura)
        Me.DadosGerais.Controls.Add(Me.Label7)
        Me.DadosGerais.Location = New System.Drawing.Point(4, 23)
        Me.DadosGerais.Name = "DadosGerais"
        Me.DadosGerais.Padding = New System.Windows.Forms.Padding(3)
        Me.DadosGerais.Size = New System.Drawing.Size(482, 363)
        Me.DadosGerais.TabIndex = 0
        Me.DadosGerais.Text = "Dados Gerais"
        Me.DadosGerais.ToolTipText = "Dados Relativos ao Tosco em Geral"
        Me.DadosGerais.UseVisualStyleBackColor = True
        '
        'gbOrientacao
        '
        Me.gbOrientacao.Controls.Add(Me.cbOrientacao)
        Me.gbOrientacao.Location = New System.Drawing.Point(3, 122)
        Me.gbOrientacao.Name = "gbOrientacao"
        Me.gbOrientacao.Size = New System.Drawing.Size(137, 77)
        Me.gbOrientacao.TabIndex = 1
        Me.gbOrientacao.TabStop = False
        Me.gbOrientacao.Text = "Orientação dos Evaporadores"
        Me.gbOrientacao.Visible = False
        '
        'cbOrientacao
        '
        Me.cbOrientacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbOrientacao.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbOrientacao.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbOrientacao.FormattingEnabled = True
        Me.cbOrientacao.Location = New System.Drawing.Point(11, 37)
        Me.cbOrientacao.Margin = New System.Windows.Forms.Padding(1)
        Me.cbOrientacao.Name = "cbOrientacao"
        Me.cbOrientacao.Size = New System.Drawing.Size(115, 22)
        Me.cbOrientacao.TabIndex = 0
        '
        'bTempExterior2
        '
        Me.bTempExterior2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bTempExterior2.Location = New System.Drawing.Point(388, 148)
        Me.bTempExterior2.Name = "bTempExterior2"
        Me.bTempExterior2.Size = New System.Drawing.Size(89, 25)
        Me.bTempExterior2.TabIndex = 84
        Me.bTempExterior2.Text = "Não Uniforme"
        Me.bTempExterior2.UseVisualStyleBackColor = True
        '
        'bEsp2
        '
        Me.bEsp2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bEsp2.Location = New System.Drawing.Point(388, 311)
        Me.bEsp2.Name = "bEsp2"
        Me.bEsp2.Size = New System.Drawing.Size(89, 25)
        Me.bEsp2.TabIndex = 83
        Me.bEsp2.Text = "Não Uniforme"
        Me.bEsp2.UseVisualStyleBackColor = True
        '
        'bIsol2
        '
        Me.bIsol2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bIsol2.Location = New System.Drawing.Point(388, 283)
        Me.bIsol2.Name = "bIsol2"
        Me.bIsol2.Size = New System.Drawing.Size(89, 25)
        Me.bIsol2.TabIndex = 82
        Me.bIsol2.Text = "Não Uniforme"
        Me.bIsol2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.bMedicoesInt)
        Me.GroupBox3.Controls.Add(Me.bMedicoesExt)
        Me.GroupBox3.Controls.Add(Me.tbToscoComp)
        Me.GroupBox3.Controls.Add(Me.L1Label13)
        Me.GroupBox3.Controls.Add(Me.tbToscoAlt)
        Me.GroupBox3.Controls.Add(Me.L1Label14)
        Me.GroupBox3.Controls.Add(Me.tbToscoLarg)
        Me.GroupBox3.Controls.Add(Me.L1Label12)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(169, 111)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Medições"
        '
        'bMedicoesInt
        '
        Me.bMedicoesInt.Appearance = System.Windows.Forms.Appearance.Button
        Me.bMedicoesInt.Location = New System.Drawing.Point(7, 15)
        Me.bMedicoesInt.Name = "bMedicoesInt"
        Me.bMedicoesInt.Size = New System.Drawing.Size(76, 25)
        Me.bMedicoesInt.TabIndex = 87
        Me.bMedicoesInt.TabStop = True
        Me.bMedicoesInt.Text = "Interior"
        Me.bMedicoesInt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.bMedicoesInt.UseVisualStyleBackColor = True
        '
        'bMedicoesExt
        '
        Me.bMedicoesExt.Appearance = System.Windows.Forms.Appearance.Button
        Me.bMedicoesExt.Location = New System.Drawing.Point(86, 15)
        Me.bMedicoesExt.Name = "bMedicoesExt"
        Me.bMedicoesExt.Size = New System.Drawing.Size(76, 25)
        Me.bMedicoesExt.TabIndex = 82
        Me.bMedicoesExt.TabStop = True
        Me.bMedicoesExt.Text = "Exterior"
        Me.bMedicoesExt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.bMedicoesExt.UseVisualStyleBackColor = True
        '
        'bIsol
        '
        Me.bIsol.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bIsol.Location = New System.Drawing.Point(297, 283)
        Me.bIsol.Name = "bIsol"
        Me.bIsol.Size = New System.Drawing.Size(89, 25)
        Me.bIsol.TabIndex = 51
        Me.bIsol.Text = "Uniforme"
        Me.bIsol.UseVisualStyleBackColor = True
        '
        'bEsp
        '
        Me.bEsp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bEsp.Location = New System.Drawing.Point(297, 311)
        Me.bEsp.Name = "bEsp"
        Me.bEsp.Size = New System.Drawing.Size(89, 25)
        Me.bEsp.TabIndex = 81
        Me.bEsp.Text = "Uniforme"
        Me.bEsp.UseVisualStyleBackColor = True
        '
        'bTempExterior
        '
        Me.bTempExterior.BackColor = System.Drawing.Color.LightCyan
        Me.bTempExterior.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bTempExterior.Location = New System.Drawing.Point(297, 148)
        Me.bTempExterior.Name = "bTempExterior"
        Me.bTempExterior.Size = New System.Drawing.Size(89, 25)
        Me.bTempExterior.TabIndex = 26
        Me.bTempExterior.Text = "Uniforme"
        Me.bTempExterior.UseVisualStyleBackColor = False
        '
        'cbIsolamento
        '
        Me.cbIsolamento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbIsolamento.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbIsolamento.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbIsolamento.FormattingEnabled = True
        Me.cbIsolamento.Location = New System.Drawing.Point(135, 285)
        Me.cbIsolamento.Name = "cbIsolamento"
        Me.cbIsolamento.Size = New System.Drawing.Size(158, 22)
        Me.cbIsolamento.TabIndex = 50
        '
        'DadosEspecificos
        '
        Me.DadosEspecificos.Controls.Add(Me.Label26)
        Me.DadosEspecificos.Controls.Add(Me.Label16)
        Me.DadosEspecificos.Controls.Add(Me.tbEntDiariaStandard)
        Me.DadosEspecificos.Controls.Add(Me.Label33)
        Me.DadosEspecificos.Controls.Add(Me.cbMaquinas)
        Me.DadosEspecificos.Controls.Add(Me.cboxProdEmbalado)
        Me.DadosEspecificos.Controls.Add(Me.rbDensCarga)
        Me.DadosEspecificos.Controls.Add(Me.Button4)
        Me.DadosEspecificos.Controls.Add(Me.Label20)
        Me.DadosEspecificos.Controls.Add(Me.cbTempArHumidade)
        Me.DadosEspecificos.Controls.Add(Me.Label8)
        Me.DadosEspecificos.Controls.Add(Me.lIluminacao)
        Me.DadosEspecificos.Controls.Add(Me.cbDensCarga)
        Me.DadosEspecificos.Controls.Add(Me.Label15)
        Me.DadosEspecificos.Controls.Add(Me.lPessoas)
        Me.DadosEspecificos.Controls.Add(Me.tbTEPP)
        Me.DadosEspecificos.Controls.Add(Me.tbPOTIL)
        Me.DadosEspecificos.Controls.Add(Me.tbEntDiariaStandard10)
        Me.DadosEspecificos.Controls.Add(Me.lPessoasTempo)
        Me.DadosEspecificos.Controls.Add(Me.cbTipoProduto)
        Me.DadosEspecificos.Controls.Add(Me.tbNPPEP)
        Me.DadosEspecificos.Controls.Add(Me.Label9)
        Me.DadosEspecificos.Controls.Add(Me.Label10)
        Me.DadosEspecificos.Controls.Add(Me.cbProduto)
        Me.DadosEspecificos.Controls.Add(Me.lDados2)
        Me.DadosEspecificos.Controls.Add(Me.tbQPCONG)
        Me.DadosEspecificos.Controls.Add(Me.lDados5)
        Me.DadosEspecificos.Controls.Add(Me.tbDCICLO)
        Me.DadosEspecificos.Controls.Add(Me.tbTempFuncComp)
        Me.DadosEspecificos.Controls.Add(Me.lDados3)
        Me.DadosEspecificos.Controls.Add(Me.lDados4)
        Me.DadosEspecificos.Controls.Add(Me.lDados1)
        Me.DadosEspecificos.Controls.Add(Me.tbQCAC)
        Me.DadosEspecificos.Controls.Add(Me.tbNumRenovAuto)
        Me.DadosEspecificos.Location = New System.Drawing.Point(4, 23)
        Me.DadosEspecificos.Name = "DadosEspecificos"
        Me.DadosEspecificos.Padding = New System.Windows.Forms.Padding(3)
        Me.DadosEspecificos.Size = New System.Drawing.Size(482, 363)
        Me.DadosEspecificos.TabIndex = 1
        Me.DadosEspecificos.Text = "Dados Específicos"
        Me.DadosEspecificos.ToolTipText = "Outros Dados relativos ao projecto"
        Me.DadosEspecificos.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.Enabled = False
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(136, 94)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(88, 14)
        Me.Label26.TabIndex = 155
        Me.Label26.Text = "Entrada Diária -"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(223, 36)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(9, 10)
        Me.Label16.TabIndex = 119
        Me.Label16.Text = "3"
        '
        'tbEntDiariaStandard
        '
        Me.tbEntDiariaStandard.BackColor = System.Drawing.Color.White
        Me.tbEntDiariaStandard.Enabled = False
        Me.tbEntDiariaStandard.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbEntDiariaStandard.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbEntDiariaStandard.Location = New System.Drawing.Point(278, 65)
        Me.tbEntDiariaStandard.Margin = New System.Windows.Forms.Padding(6)
        Me.tbEntDiariaStandard.MaxLength = 6
        Me.tbEntDiariaStandard.Name = "tbEntDiariaStandard"
        Me.tbEntDiariaStandard.ReadOnly = True
        Me.tbEntDiariaStandard.Size = New System.Drawing.Size(67, 20)
        Me.tbEntDiariaStandard.TabIndex = 154
        Me.tbEntDiariaStandard.Text = "0"
        Me.tbEntDiariaStandard.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.Enabled = False
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(83, 67)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(194, 14)
        Me.Label33.TabIndex = 153
        Me.Label33.Text = "Capacidade de armazenagem (kg)"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbMaquinas
        '
        Me.cbMaquinas.AutoSize = True
        Me.cbMaquinas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMaquinas.Location = New System.Drawing.Point(329, 275)
        Me.cbMaquinas.Name = "cbMaquinas"
        Me.cbMaquinas.Size = New System.Drawing.Size(84, 25)
        Me.cbMaquinas.TabIndex = 55
        Me.cbMaquinas.Text = "Máquinas"
        Me.cbMaquinas.UseVisualStyleBackColor = True
        '
        'cboxProdEmbalado
        '
        Me.cboxProdEmbalado.AutoSize = True
        Me.cboxProdEmbalado.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboxProdEmbalado.Location = New System.Drawing.Point(239, 275)
        Me.cboxProdEmbalado.Name = "cboxProdEmbalado"
        Me.cboxProdEmbalado.Size = New System.Drawing.Size(85, 25)
        Me.cboxProdEmbalado.TabIndex = 50
        Me.cboxProdEmbalado.Text = "Embalagem"
        Me.cboxProdEmbalado.UseVisualStyleBackColor = True
        '
        'rbDensCarga
        '
        Me.rbDensCarga.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbDensCarga.Location = New System.Drawing.Point(302, 36)
        Me.rbDensCarga.Name = "rbDensCarga"
        Me.rbDensCarga.Size = New System.Drawing.Size(60, 25)
        Me.rbDensCarga.TabIndex = 6
        Me.rbDensCarga.Text = "Alterar"
        Me.rbDensCarga.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(349, 88)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(60, 25)
        Me.Button4.TabIndex = 11
        Me.Button4.Text = "Alterar"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label20.Location = New System.Drawing.Point(125, 14)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(111, 14)
        Me.Label20.TabIndex = 152
        Me.Label20.Text = "Temperatura do Ar"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbTempArHumidade
        '
        Me.cbTempArHumidade.BackColor = System.Drawing.Color.White
        Me.cbTempArHumidade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTempArHumidade.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTempArHumidade.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbTempArHumidade.FormattingEnabled = True
        Me.cbTempArHumidade.Location = New System.Drawing.Point(239, 11)
        Me.cbTempArHumidade.Name = "cbTempArHumidade"
        Me.cbTempArHumidade.Size = New System.Drawing.Size(120, 22)
        Me.cbTempArHumidade.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.Enabled = False
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(77, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(117, 14)
        Me.Label8.TabIndex = 120
        Me.Label8.Text = "Densidade de Carga"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lIluminacao
        '
        Me.lIluminacao.BackColor = System.Drawing.Color.Transparent
        Me.lIluminacao.Enabled = False
        Me.lIluminacao.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lIluminacao.ForeColor = System.Drawing.Color.Black
        Me.lIluminacao.Location = New System.Drawing.Point(125, 336)
        Me.lIluminacao.Name = "lIluminacao"
        Me.lIluminacao.Size = New System.Drawing.Size(176, 20)
        Me.lIluminacao.TabIndex = 116
        Me.lIluminacao.Text = "Iluminação (10.8 < kW < 16.2)"
        Me.lIluminacao.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbDensCarga
        '
        Me.cbDensCarga.BackColor = System.Drawing.Color.White
        Me.cbDensCarga.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbDensCarga.Enabled = False
        Me.cbDensCarga.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDensCarga.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbDensCarga.FormattingEnabled = True
        Me.cbDensCarga.Location = New System.Drawing.Point(239, 38)
        Me.cbDensCarga.Name = "cbDensCarga"
        Me.cbDensCarga.Size = New System.Drawing.Size(59, 22)
        Me.cbDensCarga.TabIndex = 5
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Enabled = False
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(191, 41)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(49, 14)
        Me.Label15.TabIndex = 118
        Me.Label15.Text = "(kg/m  )"
        '
        'lPessoas
        '
        Me.lPessoas.BackColor = System.Drawing.Color.Transparent
        Me.lPessoas.Enabled = False
        Me.lPessoas.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPessoas.ForeColor = System.Drawing.Color.Black
        Me.lPessoas.Location = New System.Drawing.Point(85, 307)
        Me.lPessoas.Name = "lPessoas"
        Me.lPessoas.Size = New System.Drawing.Size(101, 20)
        Me.lPessoas.TabIndex = 147
        Me.lPessoas.Text = "Nº de Pessoas"
        Me.lPessoas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbTEPP
        '
        Me.tbTEPP.BackColor = System.Drawing.Color.White
        Me.tbTEPP.Enabled = False
        Me.tbTEPP.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTEPP.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbTEPP.Location = New System.Drawing.Point(373, 307)
        Me.tbTEPP.MaxLength = 4
        Me.tbTEPP.Name = "tbTEPP"
        Me.tbTEPP.Size = New System.Drawing.Size(40, 20)
        Me.tbTEPP.TabIndex = 61
        Me.tbTEPP.Text = "0"
        Me.tbTEPP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbPOTIL
        '
        Me.tbPOTIL.BackColor = System.Drawing.Color.White
        Me.tbPOTIL.Enabled = False
        Me.tbPOTIL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPOTIL.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbPOTIL.Location = New System.Drawing.Point(305, 336)
        Me.tbPOTIL.MaxLength = 4
        Me.tbPOTIL.Name = "tbPOTIL"
        Me.tbPOTIL.Size = New System.Drawing.Size(40, 20)
        Me.tbPOTIL.TabIndex = 65
        Me.tbPOTIL.Text = "10.8"
        Me.tbPOTIL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbEntDiariaStandard10
        '
        Me.tbEntDiariaStandard10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.tbEntDiariaStandard10.BackColor = System.Drawing.Color.White
        Me.tbEntDiariaStandard10.Enabled = False
        Me.tbEntDiariaStandard10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbEntDiariaStandard10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbEntDiariaStandard10.Location = New System.Drawing.Point(287, 91)
        Me.tbEntDiariaStandard10.Margin = New System.Windows.Forms.Padding(1, 6, 6, 6)
        Me.tbEntDiariaStandard10.MaxLength = 6
        Me.tbEntDiariaStandard10.Name = "tbEntDiariaStandard10"
        Me.tbEntDiariaStandard10.ReadOnly = True
        Me.tbEntDiariaStandard10.Size = New System.Drawing.Size(58, 20)
        Me.tbEntDiariaStandard10.TabIndex = 10
        Me.tbEntDiariaStandard10.Text = "0"
        Me.tbEntDiariaStandard10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lPessoasTempo
        '
        Me.lPessoasTempo.BackColor = System.Drawing.Color.Transparent
        Me.lPessoasTempo.Enabled = False
        Me.lPessoasTempo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPessoasTempo.ForeColor = System.Drawing.Color.Black
        Me.lPessoasTempo.Location = New System.Drawing.Point(239, 307)
        Me.lPessoasTempo.Name = "lPessoasTempo"
        Me.lPessoasTempo.Size = New System.Drawing.Size(130, 20)
        Me.lPessoasTempo.TabIndex = 148
        Me.lPessoasTempo.Text = "Tempo por Pessoa (h)"
        Me.lPessoasTempo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbTipoProduto
        '
        Me.cbTipoProduto.BackColor = System.Drawing.Color.White
        Me.cbTipoProduto.DropDownHeight = 150
        Me.cbTipoProduto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoProduto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipoProduto.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbTipoProduto.FormattingEnabled = True
        Me.cbTipoProduto.IntegralHeight = False
        Me.cbTipoProduto.Location = New System.Drawing.Point(141, 117)
        Me.cbTipoProduto.Name = "cbTipoProduto"
        Me.cbTipoProduto.Size = New System.Drawing.Size(99, 22)
        Me.cbTipoProduto.TabIndex = 15
        '
        'tbNPPEP
        '
        Me.tbNPPEP.BackColor = System.Drawing.Color.White
        Me.tbNPPEP.Enabled = False
        Me.tbNPPEP.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbNPPEP.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbNPPEP.Location = New System.Drawing.Point(192, 307)
        Me.tbNPPEP.MaxLength = 2
        Me.tbNPPEP.Name = "tbNPPEP"
        Me.tbNPPEP.Size = New System.Drawing.Size(40, 20)
        Me.tbNPPEP.TabIndex = 60
        Me.tbNPPEP.Text = "1"
        Me.tbNPPEP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label9.AutoSize = True
        Me.Label9.Enabled = False
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(229, 94)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3, 0, 1, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(56, 14)
        Me.Label9.TabIndex = 124
        Me.Label9.Text = "10 % (kg)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(86, 120)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(51, 14)
        Me.Label10.TabIndex = 127
        Me.Label10.Text = "Produto"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbProduto
        '
        Me.cbProduto.BackColor = System.Drawing.Color.White
        Me.cbProduto.DropDownHeight = 300
        Me.cbProduto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbProduto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbProduto.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbProduto.FormattingEnabled = True
        Me.cbProduto.IntegralHeight = False
        Me.cbProduto.Location = New System.Drawing.Point(246, 117)
        Me.cbProduto.Name = "cbProduto"
        Me.cbProduto.Size = New System.Drawing.Size(123, 22)
        Me.cbProduto.TabIndex = 16
        '
        'lDados2
        '
        Me.lDados2.BackColor = System.Drawing.Color.Transparent
        Me.lDados2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDados2.ForeColor = System.Drawing.Color.Black
        Me.lDados2.Location = New System.Drawing.Point(17, 170)
        Me.lDados2.Name = "lDados2"
        Me.lDados2.Size = New System.Drawing.Size(282, 20)
        Me.lDados2.TabIndex = 130
        Me.lDados2.Text = "Duração do Ciclo (h)"
        Me.lDados2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbQPCONG
        '
        Me.tbQPCONG.BackColor = System.Drawing.Color.White
        Me.tbQPCONG.Enabled = False
        Me.tbQPCONG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbQPCONG.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbQPCONG.Location = New System.Drawing.Point(294, 196)
        Me.tbQPCONG.MaxLength = 5
        Me.tbQPCONG.Name = "tbQPCONG"
        Me.tbQPCONG.Size = New System.Drawing.Size(51, 20)
        Me.tbQPCONG.TabIndex = 30
        Me.tbQPCONG.Text = "0"
        Me.tbQPCONG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lDados5
        '
        Me.lDados5.BackColor = System.Drawing.Color.Transparent
        Me.lDados5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDados5.ForeColor = System.Drawing.Color.Black
        Me.lDados5.Location = New System.Drawing.Point(17, 248)
        Me.lDados5.Name = "lDados5"
        Me.lDados5.Size = New System.Drawing.Size(282, 20)
        Me.lDados5.TabIndex = 133
        Me.lDados5.Text = "Tempo de Funcionamento do Compressor (h)"
        Me.lDados5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbDCICLO
        '
        Me.tbDCICLO.BackColor = System.Drawing.Color.White
        Me.tbDCICLO.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDCICLO.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbDCICLO.Location = New System.Drawing.Point(305, 170)
        Me.tbDCICLO.MaxLength = 4
        Me.tbDCICLO.Name = "tbDCICLO"
        Me.tbDCICLO.Size = New System.Drawing.Size(40, 20)
        Me.tbDCICLO.TabIndex = 25
        Me.tbDCICLO.Text = "0"
        Me.tbDCICLO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbTempFuncComp
        '
        Me.tbTempFuncComp.AcceptsReturn = True
        Me.tbTempFuncComp.BackColor = System.Drawing.Color.White
        Me.tbTempFuncComp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTempFuncComp.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbTempFuncComp.Location = New System.Drawing.Point(305, 248)
        Me.tbTempFuncComp.MaxLength = 4
        Me.tbTempFuncComp.Name = "tbTempFuncComp"
        Me.tbTempFuncComp.Size = New System.Drawing.Size(40, 20)
        Me.tbTempFuncComp.TabIndex = 40
        Me.tbTempFuncComp.Text = "0"
        Me.tbTempFuncComp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lDados3
        '
        Me.lDados3.BackColor = System.Drawing.Color.Transparent
        Me.lDados3.Enabled = False
        Me.lDados3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDados3.ForeColor = System.Drawing.Color.Black
        Me.lDados3.Location = New System.Drawing.Point(10, 196)
        Me.lDados3.Name = "lDados3"
        Me.lDados3.Size = New System.Drawing.Size(282, 20)
        Me.lDados3.TabIndex = 131
        Me.lDados3.Text = "Quantidade a Congelar (kg)"
        Me.lDados3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lDados4
        '
        Me.lDados4.BackColor = System.Drawing.Color.Transparent
        Me.lDados4.Enabled = False
        Me.lDados4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDados4.ForeColor = System.Drawing.Color.Black
        Me.lDados4.Location = New System.Drawing.Point(17, 222)
        Me.lDados4.Name = "lDados4"
        Me.lDados4.Size = New System.Drawing.Size(282, 20)
        Me.lDados4.TabIndex = 132
        Me.lDados4.Text = "Nº de Renovações Automáticas"
        Me.lDados4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lDados1
        '
        Me.lDados1.BackColor = System.Drawing.Color.Transparent
        Me.lDados1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDados1.ForeColor = System.Drawing.Color.Black
        Me.lDados1.Location = New System.Drawing.Point(10, 144)
        Me.lDados1.Name = "lDados1"
        Me.lDados1.Size = New System.Drawing.Size(282, 20)
        Me.lDados1.TabIndex = 129
        Me.lDados1.Text = "Quantidade a Congelar/Arrefecer por Ciclo (kg)"
        Me.lDados1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbQCAC
        '
        Me.tbQCAC.BackColor = System.Drawing.Color.White
        Me.tbQCAC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbQCAC.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbQCAC.Location = New System.Drawing.Point(294, 144)
        Me.tbQCAC.MaxLength = 6
        Me.tbQCAC.Name = "tbQCAC"
        Me.tbQCAC.Size = New System.Drawing.Size(51, 20)
        Me.tbQCAC.TabIndex = 20
        Me.tbQCAC.Text = "0"
        Me.tbQCAC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbNumRenovAuto
        '
        Me.tbNumRenovAuto.BackColor = System.Drawing.Color.White
        Me.tbNumRenovAuto.Enabled = False
        Me.tbNumRenovAuto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbNumRenovAuto.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbNumRenovAuto.Location = New System.Drawing.Point(305, 222)
        Me.tbNumRenovAuto.MaxLength = 2
        Me.tbNumRenovAuto.Name = "tbNumRenovAuto"
        Me.tbNumRenovAuto.Size = New System.Drawing.Size(40, 20)
        Me.tbNumRenovAuto.TabIndex = 35
        Me.tbNumRenovAuto.Text = "0"
        Me.tbNumRenovAuto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DadosSeleccao
        '
        Me.DadosSeleccao.Controls.Add(Me.Label25)
        Me.DadosSeleccao.Controls.Add(Me.cboxManual)
        Me.DadosSeleccao.Controls.Add(Me.Label13)
        Me.DadosSeleccao.Controls.Add(Me.tbMargemCalculo)
        Me.DadosSeleccao.Controls.Add(Me.cboxGama)
        Me.DadosSeleccao.Controls.Add(Me.cboxEspAlhetado)
        Me.DadosSeleccao.Controls.Add(Me.Label32)
        Me.DadosSeleccao.Controls.Add(Me.cbGama)
        Me.DadosSeleccao.Controls.Add(Me.Label28)
        Me.DadosSeleccao.Controls.Add(Me.tbQuantEvaporador)
        Me.DadosSeleccao.Controls.Add(Me.tbMargemSeguranca)
        Me.DadosSeleccao.Controls.Add(Me.Label29)
        Me.DadosSeleccao.Controls.Add(Me.Label30)
        Me.DadosSeleccao.Controls.Add(Me.tbDescongelacaoDiaria)
        Me.DadosSeleccao.Controls.Add(Me.tbFuncMotores)
        Me.DadosSeleccao.Controls.Add(Me.Label31)
        Me.DadosSeleccao.Controls.Add(Me.Label24)
        Me.DadosSeleccao.Controls.Add(Me.Label23)
        Me.DadosSeleccao.Controls.Add(Me.Label22)
        Me.DadosSeleccao.Controls.Add(Me.cbGas)
        Me.DadosSeleccao.Controls.Add(Me.cbDTm)
        Me.DadosSeleccao.Controls.Add(Me.cbDescongelacao)
        Me.DadosSeleccao.Controls.Add(Me.Label21)
        Me.DadosSeleccao.Controls.Add(Me.cbAlhetes)
        Me.DadosSeleccao.Location = New System.Drawing.Point(4, 23)
        Me.DadosSeleccao.Name = "DadosSeleccao"
        Me.DadosSeleccao.Padding = New System.Windows.Forms.Padding(3)
        Me.DadosSeleccao.Size = New System.Drawing.Size(482, 363)
        Me.DadosSeleccao.TabIndex = 2
        Me.DadosSeleccao.Text = "Dados Selecção"
        Me.DadosSeleccao.ToolTipText = "Dados para a selecção dos evaporadores"
        Me.DadosSeleccao.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(150, 20)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(190, 14)
        Me.Label25.TabIndex = 133
        Me.Label25.Text = "Todas as Gamas"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label25.Visible = False
        '
        'cboxManual
        '
        Me.cboxManual.AutoSize = True
        Me.cboxManual.Location = New System.Drawing.Point(351, 20)
        Me.cboxManual.Name = "cboxManual"
        Me.cboxManual.Size = New System.Drawing.Size(15, 14)
        Me.cboxManual.TabIndex = 132
        Me.cboxManual.UseVisualStyleBackColor = True
        Me.cboxManual.Visible = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(20, 264)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(281, 20)
        Me.Label13.TabIndex = 131
        Me.Label13.Text = "Margem de Cálculo (%)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbMargemCalculo
        '
        Me.tbMargemCalculo.BackColor = System.Drawing.Color.White
        Me.tbMargemCalculo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMargemCalculo.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbMargemCalculo.Location = New System.Drawing.Point(305, 264)
        Me.tbMargemCalculo.MaxLength = 3
        Me.tbMargemCalculo.Name = "tbMargemCalculo"
        Me.tbMargemCalculo.Size = New System.Drawing.Size(40, 20)
        Me.tbMargemCalculo.TabIndex = 40
        Me.tbMargemCalculo.Text = "10"
        Me.tbMargemCalculo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboxGama
        '
        Me.cboxGama.AutoSize = True
        Me.cboxGama.Location = New System.Drawing.Point(351, 47)
        Me.cboxGama.Name = "cboxGama"
        Me.cboxGama.Size = New System.Drawing.Size(15, 14)
        Me.cboxGama.TabIndex = 1
        Me.cboxGama.UseVisualStyleBackColor = True
        '
        'cboxEspAlhetado
        '
        Me.cboxEspAlhetado.AutoSize = True
        Me.cboxEspAlhetado.Location = New System.Drawing.Point(351, 74)
        Me.cboxEspAlhetado.Name = "cboxEspAlhetado"
        Me.cboxEspAlhetado.Size = New System.Drawing.Size(15, 14)
        Me.cboxEspAlhetado.TabIndex = 6
        Me.cboxEspAlhetado.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(185, 45)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(73, 16)
        Me.Label32.TabIndex = 129
        Me.Label32.Text = "Gama"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbGama
        '
        Me.cbGama.BackColor = System.Drawing.Color.White
        Me.cbGama.DropDownHeight = 300
        Me.cbGama.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbGama.Enabled = False
        Me.cbGama.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbGama.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbGama.FormattingEnabled = True
        Me.cbGama.IntegralHeight = False
        Me.cbGama.Location = New System.Drawing.Point(267, 43)
        Me.cbGama.Name = "cbGama"
        Me.cbGama.Size = New System.Drawing.Size(78, 22)
        Me.cbGama.TabIndex = 0
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(20, 290)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(281, 20)
        Me.Label28.TabIndex = 124
        Me.Label28.Text = "Margem de Segurança (%)"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label28.Visible = False
        '
        'tbQuantEvaporador
        '
        Me.tbQuantEvaporador.BackColor = System.Drawing.Color.White
        Me.tbQuantEvaporador.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbQuantEvaporador.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbQuantEvaporador.Location = New System.Drawing.Point(305, 184)
        Me.tbQuantEvaporador.MaxLength = 2
        Me.tbQuantEvaporador.Name = "tbQuantEvaporador"
        Me.tbQuantEvaporador.Size = New System.Drawing.Size(40, 20)
        Me.tbQuantEvaporador.TabIndex = 25
        Me.tbQuantEvaporador.Text = "1"
        Me.tbQuantEvaporador.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbMargemSeguranca
        '
        Me.tbMargemSeguranca.BackColor = System.Drawing.Color.White
        Me.tbMargemSeguranca.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMargemSeguranca.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbMargemSeguranca.Location = New System.Drawing.Point(305, 290)
        Me.tbMargemSeguranca.MaxLength = 3
        Me.tbMargemSeguranca.Name = "tbMargemSeguranca"
        Me.tbMargemSeguranca.Size = New System.Drawing.Size(40, 20)
        Me.tbMargemSeguranca.TabIndex = 45
        Me.tbMargemSeguranca.Text = "10"
        Me.tbMargemSeguranca.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbMargemSeguranca.Visible = False
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(20, 185)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(281, 20)
        Me.Label29.TabIndex = 119
        Me.Label29.Text = "Quantidade de Evaporadores"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(20, 239)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(281, 20)
        Me.Label30.TabIndex = 123
        Me.Label30.Text = "Funcionamento Diário dos Motores Eléctricos (h)"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbDescongelacaoDiaria
        '
        Me.tbDescongelacaoDiaria.BackColor = System.Drawing.Color.White
        Me.tbDescongelacaoDiaria.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDescongelacaoDiaria.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbDescongelacaoDiaria.Location = New System.Drawing.Point(305, 211)
        Me.tbDescongelacaoDiaria.MaxLength = 4
        Me.tbDescongelacaoDiaria.Name = "tbDescongelacaoDiaria"
        Me.tbDescongelacaoDiaria.Size = New System.Drawing.Size(40, 20)
        Me.tbDescongelacaoDiaria.TabIndex = 30
        Me.tbDescongelacaoDiaria.Text = "0"
        Me.tbDescongelacaoDiaria.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbFuncMotores
        '
        Me.tbFuncMotores.BackColor = System.Drawing.Color.White
        Me.tbFuncMotores.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFuncMotores.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbFuncMotores.Location = New System.Drawing.Point(305, 238)
        Me.tbFuncMotores.MaxLength = 4
        Me.tbFuncMotores.Name = "tbFuncMotores"
        Me.tbFuncMotores.Size = New System.Drawing.Size(40, 20)
        Me.tbFuncMotores.TabIndex = 35
        Me.tbFuncMotores.Text = "24"
        Me.tbFuncMotores.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(20, 212)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(281, 20)
        Me.Label31.TabIndex = 122
        Me.Label31.Text = "Descongelação Diária (h)"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(195, 157)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(28, 14)
        Me.Label24.TabIndex = 116
        Me.Label24.Text = "Gás"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(264, 128)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(21, 14)
        Me.Label23.TabIndex = 115
        Me.Label23.Text = "DT"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(147, 101)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(90, 14)
        Me.Label22.TabIndex = 114
        Me.Label22.Text = "Descongelação"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbGas
        '
        Me.cbGas.BackColor = System.Drawing.Color.White
        Me.cbGas.DropDownHeight = 300
        Me.cbGas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbGas.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbGas.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbGas.FormattingEnabled = True
        Me.cbGas.IntegralHeight = False
        Me.cbGas.Location = New System.Drawing.Point(229, 155)
        Me.cbGas.Name = "cbGas"
        Me.cbGas.Size = New System.Drawing.Size(116, 22)
        Me.cbGas.TabIndex = 20
        '
        'cbDTm
        '
        Me.cbDTm.BackColor = System.Drawing.Color.White
        Me.cbDTm.DropDownHeight = 300
        Me.cbDTm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbDTm.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDTm.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbDTm.FormattingEnabled = True
        Me.cbDTm.IntegralHeight = False
        Me.cbDTm.Location = New System.Drawing.Point(291, 126)
        Me.cbDTm.Name = "cbDTm"
        Me.cbDTm.Size = New System.Drawing.Size(54, 22)
        Me.cbDTm.TabIndex = 15
        '
        'cbDescongelacao
        '
        Me.cbDescongelacao.BackColor = System.Drawing.Color.White
        Me.cbDescongelacao.DropDownHeight = 300
        Me.cbDescongelacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbDescongelacao.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDescongelacao.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbDescongelacao.FormattingEnabled = True
        Me.cbDescongelacao.IntegralHeight = False
        Me.cbDescongelacao.Location = New System.Drawing.Point(245, 97)
        Me.cbDescongelacao.Name = "cbDescongelacao"
        Me.cbDescongelacao.Size = New System.Drawing.Size(100, 22)
        Me.cbDescongelacao.TabIndex = 10
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(125, 74)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(133, 14)
        Me.Label21.TabIndex = 109
        Me.Label21.Text = "Espaçamento Alhetado"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbAlhetes
        '
        Me.cbAlhetes.BackColor = System.Drawing.Color.White
        Me.cbAlhetes.DropDownHeight = 300
        Me.cbAlhetes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAlhetes.Enabled = False
        Me.cbAlhetes.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAlhetes.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbAlhetes.FormattingEnabled = True
        Me.cbAlhetes.IntegralHeight = False
        Me.cbAlhetes.Location = New System.Drawing.Point(267, 70)
        Me.cbAlhetes.Name = "cbAlhetes"
        Me.cbAlhetes.Size = New System.Drawing.Size(78, 22)
        Me.cbAlhetes.TabIndex = 5
        '
        'cbC3
        '
        Me.cbC3.BackColor = System.Drawing.Color.GhostWhite
        Me.cbC3.DropDownHeight = 300
        Me.cbC3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbC3.FormattingEnabled = True
        Me.cbC3.IntegralHeight = False
        Me.cbC3.Location = New System.Drawing.Point(420, 200)
        Me.cbC3.Name = "cbC3"
        Me.cbC3.Size = New System.Drawing.Size(50, 21)
        Me.cbC3.TabIndex = 114
        Me.cbC3.Tag = ""
        '
        'cbC2
        '
        Me.cbC2.BackColor = System.Drawing.Color.GhostWhite
        Me.cbC2.DropDownHeight = 300
        Me.cbC2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbC2.FormattingEnabled = True
        Me.cbC2.IntegralHeight = False
        Me.cbC2.Location = New System.Drawing.Point(420, 175)
        Me.cbC2.Name = "cbC2"
        Me.cbC2.Size = New System.Drawing.Size(50, 21)
        Me.cbC2.TabIndex = 113
        '
        'cbC1
        '
        Me.cbC1.BackColor = System.Drawing.Color.GhostWhite
        Me.cbC1.DropDownHeight = 300
        Me.cbC1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbC1.FormattingEnabled = True
        Me.cbC1.IntegralHeight = False
        Me.cbC1.Location = New System.Drawing.Point(420, 148)
        Me.cbC1.Name = "cbC1"
        Me.cbC1.Size = New System.Drawing.Size(50, 21)
        Me.cbC1.TabIndex = 112
        '
        'cbC0
        '
        Me.cbC0.BackColor = System.Drawing.Color.GhostWhite
        Me.cbC0.DropDownHeight = 300
        Me.cbC0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbC0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbC0.FormattingEnabled = True
        Me.cbC0.IntegralHeight = False
        Me.cbC0.Location = New System.Drawing.Point(420, 123)
        Me.cbC0.Name = "cbC0"
        Me.cbC0.Size = New System.Drawing.Size(50, 21)
        Me.cbC0.TabIndex = 111
        '
        'cbcres15
        '
        Me.cbcres15.BackColor = System.Drawing.Color.GhostWhite
        Me.cbcres15.DropDownHeight = 300
        Me.cbcres15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbcres15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbcres15.FormattingEnabled = True
        Me.cbcres15.IntegralHeight = False
        Me.cbcres15.Location = New System.Drawing.Point(420, 96)
        Me.cbcres15.Name = "cbcres15"
        Me.cbcres15.Size = New System.Drawing.Size(50, 21)
        Me.cbcres15.TabIndex = 110
        '
        'cbcres0
        '
        Me.cbcres0.BackColor = System.Drawing.Color.GhostWhite
        Me.cbcres0.DropDownHeight = 300
        Me.cbcres0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbcres0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbcres0.FormattingEnabled = True
        Me.cbcres0.IntegralHeight = False
        Me.cbcres0.Location = New System.Drawing.Point(420, 71)
        Me.cbcres0.Name = "cbcres0"
        Me.cbcres0.Size = New System.Drawing.Size(50, 21)
        Me.cbcres0.TabIndex = 109
        '
        'bCalcular
        '
        Me.bCalcular.BackColor = System.Drawing.Color.MidnightBlue
        Me.bCalcular.BackgroundImage = CType(resources.GetObject("bCalcular.BackgroundImage"), System.Drawing.Image)
        Me.bCalcular.Font = New System.Drawing.Font("Arial Black", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bCalcular.ForeColor = System.Drawing.Color.White
        Me.bCalcular.Location = New System.Drawing.Point(10, 418)
        Me.bCalcular.Name = "bCalcular"
        Me.bCalcular.Size = New System.Drawing.Size(490, 38)
        Me.bCalcular.TabIndex = 59
        Me.bCalcular.Text = "SELECCIONAR APARELHOS"
        Me.bCalcular.UseVisualStyleBackColor = False
        Me.bCalcular.Visible = False
        '
        'gbGamas
        '
        Me.gbGamas.BackColor = System.Drawing.Color.Transparent
        Me.gbGamas.Controls.Add(Me.Button3)
        Me.gbGamas.Controls.Add(Me.lbGamas2)
        Me.gbGamas.Controls.Add(Me.lbGamas)
        Me.gbGamas.Enabled = False
        Me.gbGamas.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbGamas.Location = New System.Drawing.Point(859, 28)
        Me.gbGamas.Name = "gbGamas"
        Me.gbGamas.Size = New System.Drawing.Size(114, 174)
        Me.gbGamas.TabIndex = 5
        Me.gbGamas.TabStop = False
        Me.gbGamas.Text = "Gamas"
        Me.gbGamas.Visible = False
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Berlin Sans FB Demi", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(2, 146)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(110, 25)
        Me.Button3.TabIndex = 78
        Me.Button3.Text = "Adicionar Todas"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'lbGamas2
        '
        Me.lbGamas2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lbGamas2.BackColor = System.Drawing.Color.White
        Me.lbGamas2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbGamas2.FormattingEnabled = True
        Me.lbGamas2.ItemHeight = 15
        Me.lbGamas2.Location = New System.Drawing.Point(3, 21)
        Me.lbGamas2.Margin = New System.Windows.Forms.Padding(10)
        Me.lbGamas2.Name = "lbGamas2"
        Me.lbGamas2.Size = New System.Drawing.Size(109, 124)
        Me.lbGamas2.TabIndex = 56
        Me.lbGamas2.Visible = False
        '
        'lbGamas
        '
        Me.lbGamas.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lbGamas.FormattingEnabled = True
        Me.lbGamas.ItemHeight = 14
        Me.lbGamas.Location = New System.Drawing.Point(27, 60)
        Me.lbGamas.Name = "lbGamas"
        Me.lbGamas.Size = New System.Drawing.Size(51, 4)
        Me.lbGamas.TabIndex = 41
        '
        'gbAparelhosGama
        '
        Me.gbAparelhosGama.BackColor = System.Drawing.Color.Transparent
        Me.gbAparelhosGama.Controls.Add(Me.pbEvaporador)
        Me.gbAparelhosGama.Controls.Add(Me.cbAparelhosGama)
        Me.gbAparelhosGama.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAparelhosGama.Location = New System.Drawing.Point(505, 138)
        Me.gbAparelhosGama.Name = "gbAparelhosGama"
        Me.gbAparelhosGama.Size = New System.Drawing.Size(331, 292)
        Me.gbAparelhosGama.TabIndex = 61
        Me.gbAparelhosGama.TabStop = False
        '
        'pbEvaporador
        '
        Me.pbEvaporador.ImageLocation = ""
        Me.pbEvaporador.Location = New System.Drawing.Point(3, 19)
        Me.pbEvaporador.Name = "pbEvaporador"
        Me.pbEvaporador.Size = New System.Drawing.Size(325, 267)
        Me.pbEvaporador.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbEvaporador.TabIndex = 229
        Me.pbEvaporador.TabStop = False
        '
        'cbAparelhosGama
        '
        Me.cbAparelhosGama.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cbAparelhosGama.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbAparelhosGama.BackColor = System.Drawing.Color.White
        Me.cbAparelhosGama.DisplayMember = "Todos"
        Me.cbAparelhosGama.DropDownHeight = 300
        Me.cbAparelhosGama.Enabled = False
        Me.cbAparelhosGama.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAparelhosGama.IntegralHeight = False
        Me.cbAparelhosGama.Location = New System.Drawing.Point(98, 40)
        Me.cbAparelhosGama.Margin = New System.Windows.Forms.Padding(10)
        Me.cbAparelhosGama.MaxDropDownItems = 50
        Me.cbAparelhosGama.Name = "cbAparelhosGama"
        Me.cbAparelhosGama.Size = New System.Drawing.Size(154, 23)
        Me.cbAparelhosGama.TabIndex = 36
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.lbAparelhosEscolhidos)
        Me.GroupBox2.Controls.Add(Me.ListBox2)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(842, 208)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(156, 222)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Evaporadores Escolhidos"
        Me.GroupBox2.Visible = False
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Berlin Sans FB Demi", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(6, 194)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(143, 25)
        Me.Button2.TabIndex = 77
        Me.Button2.Text = "Remover Todos"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'lbAparelhosEscolhidos
        '
        Me.lbAparelhosEscolhidos.AllowDrop = True
        Me.lbAparelhosEscolhidos.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lbAparelhosEscolhidos.BackColor = System.Drawing.Color.White
        Me.lbAparelhosEscolhidos.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbAparelhosEscolhidos.FormattingEnabled = True
        Me.lbAparelhosEscolhidos.ItemHeight = 14
        Me.lbAparelhosEscolhidos.Location = New System.Drawing.Point(7, 21)
        Me.lbAparelhosEscolhidos.Margin = New System.Windows.Forms.Padding(10)
        Me.lbAparelhosEscolhidos.Name = "lbAparelhosEscolhidos"
        Me.lbAparelhosEscolhidos.Size = New System.Drawing.Size(142, 172)
        Me.lbAparelhosEscolhidos.TabIndex = 56
        '
        'ListBox2
        '
        Me.ListBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(29, 47)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(113, 108)
        Me.ListBox2.TabIndex = 41
        '
        'dgGrid1
        '
        Me.dgGrid1.AllowUserToAddRows = False
        Me.dgGrid1.AllowUserToDeleteRows = False
        Me.dgGrid1.AllowUserToResizeColumns = False
        Me.dgGrid1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightCyan
        Me.dgGrid1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgGrid1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgGrid1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.dgGrid1.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.dgGrid1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgGrid1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Single
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.MidnightBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgGrid1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgGrid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgGrid1.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgGrid1.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgGrid1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgGrid1.GridColor = System.Drawing.Color.SlateGray
        Me.dgGrid1.Location = New System.Drawing.Point(12, 469)
        Me.dgGrid1.MultiSelect = False
        Me.dgGrid1.Name = "dgGrid1"
        Me.dgGrid1.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgGrid1.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgGrid1.RowHeadersVisible = False
        Me.dgGrid1.RowHeadersWidth = 20
        Me.dgGrid1.RowTemplate.Height = 18
        Me.dgGrid1.RowTemplate.ReadOnly = True
        Me.dgGrid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgGrid1.ShowCellToolTips = False
        Me.dgGrid1.Size = New System.Drawing.Size(985, 159)
        Me.dgGrid1.StandardTab = True
        Me.dgGrid1.TabIndex = 15
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.tbBalancoProv_kcal)
        Me.GroupBox1.Controls.Add(Me.tbBalancoProv_kW)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(505, 49)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(127, 85)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Balanço Provisório"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(79, 60)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(41, 15)
        Me.Label43.TabIndex = 3
        Me.Label43.Text = "kcal/h"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(79, 32)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(26, 15)
        Me.Label44.TabIndex = 2
        Me.Label44.Text = "kW"
        '
        'tbBalancoProv_kcal
        '
        Me.tbBalancoProv_kcal.BackColor = System.Drawing.Color.White
        Me.tbBalancoProv_kcal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbBalancoProv_kcal.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbBalancoProv_kcal.Location = New System.Drawing.Point(6, 56)
        Me.tbBalancoProv_kcal.Name = "tbBalancoProv_kcal"
        Me.tbBalancoProv_kcal.ReadOnly = True
        Me.tbBalancoProv_kcal.Size = New System.Drawing.Size(70, 22)
        Me.tbBalancoProv_kcal.TabIndex = 1
        Me.tbBalancoProv_kcal.TabStop = False
        Me.tbBalancoProv_kcal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbBalancoProv_kW
        '
        Me.tbBalancoProv_kW.BackColor = System.Drawing.Color.White
        Me.tbBalancoProv_kW.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbBalancoProv_kW.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbBalancoProv_kW.Location = New System.Drawing.Point(6, 28)
        Me.tbBalancoProv_kW.Name = "tbBalancoProv_kW"
        Me.tbBalancoProv_kW.ReadOnly = True
        Me.tbBalancoProv_kW.Size = New System.Drawing.Size(70, 22)
        Me.tbBalancoProv_kW.TabIndex = 0
        Me.tbBalancoProv_kW.TabStop = False
        Me.tbBalancoProv_kW.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbselectedGrid1
        '
        Me.tbselectedGrid1.BackColor = System.Drawing.Color.AliceBlue
        Me.tbselectedGrid1.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbselectedGrid1.ForeColor = System.Drawing.Color.DarkBlue
        Me.tbselectedGrid1.Location = New System.Drawing.Point(443, 546)
        Me.tbselectedGrid1.Name = "tbselectedGrid1"
        Me.tbselectedGrid1.ReadOnly = True
        Me.tbselectedGrid1.Size = New System.Drawing.Size(53, 34)
        Me.tbselectedGrid1.TabIndex = 80
        Me.tbselectedGrid1.TabStop = False
        Me.tbselectedGrid1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbGrid1
        '
        Me.tbGrid1.BackColor = System.Drawing.Color.AliceBlue
        Me.tbGrid1.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGrid1.ForeColor = System.Drawing.Color.DarkBlue
        Me.tbGrid1.Location = New System.Drawing.Point(443, 506)
        Me.tbGrid1.Name = "tbGrid1"
        Me.tbGrid1.ReadOnly = True
        Me.tbGrid1.Size = New System.Drawing.Size(53, 34)
        Me.tbGrid1.TabIndex = 79
        Me.tbGrid1.TabStop = False
        Me.tbGrid1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gbTipoCamara
        '
        Me.gbTipoCamara.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbTipoCamara.BackColor = System.Drawing.Color.Transparent
        Me.gbTipoCamara.Controls.Add(Me.GroupBox4)
        Me.gbTipoCamara.Controls.Add(Me.TabControl1)
        Me.gbTipoCamara.Controls.Add(Me.GroupBox1)
        Me.gbTipoCamara.Controls.Add(Me.cbC3)
        Me.gbTipoCamara.Controls.Add(Me.cbC2)
        Me.gbTipoCamara.Controls.Add(Me.GroupBox2)
        Me.gbTipoCamara.Controls.Add(Me.cbC1)
        Me.gbTipoCamara.Controls.Add(Me.gbAparelhosGama)
        Me.gbTipoCamara.Controls.Add(Me.cbC0)
        Me.gbTipoCamara.Controls.Add(Me.gbGamas)
        Me.gbTipoCamara.Controls.Add(Me.cbcres15)
        Me.gbTipoCamara.Controls.Add(Me.bCalcular)
        Me.gbTipoCamara.Controls.Add(Me.cbcres0)
        Me.gbTipoCamara.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTipoCamara.Location = New System.Drawing.Point(0, 7)
        Me.gbTipoCamara.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.gbTipoCamara.Name = "gbTipoCamara"
        Me.gbTipoCamara.Size = New System.Drawing.Size(1010, 459)
        Me.gbTipoCamara.TabIndex = 115
        Me.gbTipoCamara.TabStop = False
        Me.gbTipoCamara.Text = "text"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.tbVolume)
        Me.GroupBox4.Controls.Add(Me.tbArea)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(638, 51)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(151, 83)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Área e Volume"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(136, 52)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(10, 11)
        Me.Label19.TabIndex = 118
        Me.Label19.Text = "3"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(136, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(10, 11)
        Me.Label18.TabIndex = 117
        Me.Label18.Text = "2"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(122, 58)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(18, 15)
        Me.Label14.TabIndex = 116
        Me.Label14.Text = "m"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 57)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 16)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Volume"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(122, 30)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(18, 15)
        Me.Label17.TabIndex = 115
        Me.Label17.Text = "m"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(24, 29)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 16)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Área"
        '
        'tbVolume
        '
        Me.tbVolume.BackColor = System.Drawing.Color.White
        Me.tbVolume.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbVolume.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbVolume.Location = New System.Drawing.Point(68, 54)
        Me.tbVolume.Name = "tbVolume"
        Me.tbVolume.ReadOnly = True
        Me.tbVolume.Size = New System.Drawing.Size(51, 22)
        Me.tbVolume.TabIndex = 1
        Me.tbVolume.TabStop = False
        Me.tbVolume.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbArea
        '
        Me.tbArea.BackColor = System.Drawing.Color.White
        Me.tbArea.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbArea.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbArea.Location = New System.Drawing.Point(68, 26)
        Me.tbArea.Name = "tbArea"
        Me.tbArea.ReadOnly = True
        Me.tbArea.Size = New System.Drawing.Size(51, 22)
        Me.tbArea.TabIndex = 0
        Me.tbArea.TabStop = False
        Me.tbArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dgGrid2
        '
        Me.dgGrid2.AllowUserToAddRows = False
        Me.dgGrid2.AllowUserToDeleteRows = False
        Me.dgGrid2.AllowUserToResizeColumns = False
        Me.dgGrid2.AllowUserToResizeRows = False
        Me.dgGrid2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgGrid2.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.dgGrid2.BackgroundColor = System.Drawing.Color.GhostWhite
        Me.dgGrid2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgGrid2.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Single
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Tan
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgGrid2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgGrid2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgGrid2.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgGrid2.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgGrid2.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgGrid2.GridColor = System.Drawing.Color.SlateGray
        Me.dgGrid2.Location = New System.Drawing.Point(23, 506)
        Me.dgGrid2.MultiSelect = False
        Me.dgGrid2.Name = "dgGrid2"
        Me.dgGrid2.ReadOnly = True
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgGrid2.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgGrid2.RowHeadersVisible = False
        Me.dgGrid2.RowHeadersWidth = 20
        Me.dgGrid2.RowTemplate.Height = 18
        Me.dgGrid2.RowTemplate.ReadOnly = True
        Me.dgGrid2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgGrid2.Size = New System.Drawing.Size(940, 81)
        Me.dgGrid2.StandardTab = True
        Me.dgGrid2.TabIndex = 116
        '
        'CalCama
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1010, 680)
        Me.ControlBox = False
        Me.Controls.Add(Me.dgGrid1)
        Me.Controls.Add(Me.gbTipoCamara)
        Me.Controls.Add(Me.bVoltar)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.tbselectedGrid1)
        Me.Controls.Add(Me.tbGrid1)
        Me.Controls.Add(Me.dgGrid2)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CalCama"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CalCam - Definição da Câmara"
        Me.TabControl1.ResumeLayout(False)
        Me.DadosGerais.ResumeLayout(False)
        Me.DadosGerais.PerformLayout()
        Me.gbOrientacao.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.DadosEspecificos.ResumeLayout(False)
        Me.DadosEspecificos.PerformLayout()
        Me.DadosSeleccao.ResumeLayout(False)
        Me.DadosSeleccao.PerformLayout()
        Me.gbGamas.ResumeLayout(False)
        Me.gbAparelhosGama.ResumeLayout(False)
        CType(Me.pbEvaporador, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.dgGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gbTipoCamara.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.dgGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
