Partial Class CalCam4
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.cbGamasSelect = New System.Windows.Forms.ComboBox
        Me.c4bVoltar = New System.Windows.Forms.Button
        Me.c4bContinuar = New System.Windows.Forms.Button
        Me.dgGamaSelect = New System.Windows.Forms.DataGridView
        Me.Label12 = New System.Windows.Forms.Label
        Me.tb3CTPp = New System.Windows.Forms.TextBox
        Me.c4Label2 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.tb4CTR = New System.Windows.Forms.TextBox
        Me.tb3CTP = New System.Windows.Forms.TextBox
        Me.c4Label10 = New System.Windows.Forms.Label
        Me.tbCTTotalp = New System.Windows.Forms.TextBox
        Me.tb4CTRp = New System.Windows.Forms.TextBox
        Me.c4Label1 = New System.Windows.Forms.Label
        Me.tbCTTotal = New System.Windows.Forms.TextBox
        Me.c4Label3 = New System.Windows.Forms.Label
        Me.tb2PARp = New System.Windows.Forms.TextBox
        Me.c4Label9 = New System.Windows.Forms.Label
        Me.tb5CTE = New System.Windows.Forms.TextBox
        Me.tb2PAR = New System.Windows.Forms.TextBox
        Me.tb10CTRp = New System.Windows.Forms.TextBox
        Me.tb5CTEp = New System.Windows.Forms.TextBox
        Me.tb1PIp = New System.Windows.Forms.TextBox
        Me.tb10CTR = New System.Windows.Forms.TextBox
        Me.c4Label4 = New System.Windows.Forms.Label
        Me.tb1PI = New System.Windows.Forms.TextBox
        Me.c4Label8 = New System.Windows.Forms.Label
        Me.tb6CTPE = New System.Windows.Forms.TextBox
        Me.c4lDados1 = New System.Windows.Forms.Label
        Me.tb9CTMp = New System.Windows.Forms.TextBox
        Me.tb6CTPEp = New System.Windows.Forms.TextBox
        Me.tb9CTM = New System.Windows.Forms.TextBox
        Me.c4Label5 = New System.Windows.Forms.Label
        Me.c4Label7 = New System.Windows.Forms.Label
        Me.tb7CTME = New System.Windows.Forms.TextBox
        Me.tb8CTIp = New System.Windows.Forms.TextBox
        Me.tb7CTMEp = New System.Windows.Forms.TextBox
        Me.tb8CTI = New System.Windows.Forms.TextBox
        Me.c4Label6 = New System.Windows.Forms.Label
        Me.c4Label11 = New System.Windows.Forms.Label
        Me.c4Label30 = New System.Windows.Forms.Label
        Me.TbAltToscoFinal = New System.Windows.Forms.TextBox
        Me.c4Label29 = New System.Windows.Forms.Label
        Me.c4Label28 = New System.Windows.Forms.Label
        Me.TbAltTosco = New System.Windows.Forms.TextBox
        Me.c4Label27 = New System.Windows.Forms.Label
        Me.tbLargToscoFinal = New System.Windows.Forms.TextBox
        Me.tbLargTosco = New System.Windows.Forms.TextBox
        Me.tbCompToscoFinal = New System.Windows.Forms.TextBox
        Me.tbCompTosco = New System.Windows.Forms.TextBox
        Me.c4Label26 = New System.Windows.Forms.Label
        Me.c4Label25 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.c4Label35 = New System.Windows.Forms.Label
        Me.tbVolumeInterior = New System.Windows.Forms.TextBox
        Me.tbAreaInterior = New System.Windows.Forms.TextBox
        Me.c4Label34 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.c4Label45 = New System.Windows.Forms.Label
        Me.tbTempMediaFinal = New System.Windows.Forms.TextBox
        Me.tbTempEntrada = New System.Windows.Forms.TextBox
        Me.c4Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.c4Label53 = New System.Windows.Forms.Label
        Me.tbIluminacao = New System.Windows.Forms.TextBox
        Me.tbEmbalagem = New System.Windows.Forms.TextBox
        Me.c4Label52 = New System.Windows.Forms.Label
        Me.c4Label51 = New System.Windows.Forms.Label
        Me.tbPotenciaMaq = New System.Windows.Forms.TextBox
        Me.tbRenovacoesAuto = New System.Windows.Forms.TextBox
        Me.c4Label50 = New System.Windows.Forms.Label
        Me.tbArRenovacao = New System.Windows.Forms.TextBox
        Me.tbFuncMotovent = New System.Windows.Forms.TextBox
        Me.c4Label49 = New System.Windows.Forms.Label
        Me.c4Label48 = New System.Windows.Forms.Label
        Me.c4Label47 = New System.Windows.Forms.Label
        Me.tbFuncCompressor = New System.Windows.Forms.TextBox
        Me.tbBalancoTermico = New System.Windows.Forms.TextBox
        Me.c4Label46 = New System.Windows.Forms.Label
        Me.c4Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.tbMargem = New System.Windows.Forms.TextBox
        Me.c4Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.c4Label71 = New System.Windows.Forms.Label
        Me.tbCapacidadeArmazenagem = New System.Windows.Forms.TextBox
        Me.tbProduto = New System.Windows.Forms.TextBox
        Me.c4Label70 = New System.Windows.Forms.Label
        Me.c4Label69 = New System.Windows.Forms.Label
        Me.tbEntDia = New System.Windows.Forms.TextBox
        Me.tbServico = New System.Windows.Forms.TextBox
        Me.c4Label68 = New System.Windows.Forms.Label
        Me.tbGas = New System.Windows.Forms.TextBox
        Me.tbDensCarga = New System.Windows.Forms.TextBox
        Me.c4Label67 = New System.Windows.Forms.Label
        Me.c4Label66 = New System.Windows.Forms.Label
        Me.tbFactCarga = New System.Windows.Forms.TextBox
        Me.c4Label65 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.tbQuantCongelar = New System.Windows.Forms.TextBox
        Me.c4Label78 = New System.Windows.Forms.Label
        Me.tbQuantCiclo = New System.Windows.Forms.TextBox
        Me.c4Label77 = New System.Windows.Forms.Label
        Me.tbDuracaoCiclo = New System.Windows.Forms.TextBox
        Me.c4Label76 = New System.Windows.Forms.Label
        Me.tbPercentEmbPesoTotal = New System.Windows.Forms.TextBox
        Me.c4Label75 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.c4Label88 = New System.Windows.Forms.Label
        Me.tbIsolamentoSul = New System.Windows.Forms.TextBox
        Me.c4Label87 = New System.Windows.Forms.Label
        Me.c4Label86 = New System.Windows.Forms.Label
        Me.tbTempOeste = New System.Windows.Forms.TextBox
        Me.tbTempSul = New System.Windows.Forms.TextBox
        Me.tbIsolamentoOeste = New System.Windows.Forms.TextBox
        Me.c4Label85 = New System.Windows.Forms.Label
        Me.c4Label84 = New System.Windows.Forms.Label
        Me.tbIsolamentoNorte = New System.Windows.Forms.TextBox
        Me.tbTempEste = New System.Windows.Forms.TextBox
        Me.tbTempNorte = New System.Windows.Forms.TextBox
        Me.tbIsolamentoEste = New System.Windows.Forms.TextBox
        Me.c4Label83 = New System.Windows.Forms.Label
        Me.tbTempInterior = New System.Windows.Forms.TextBox
        Me.tbTempTecto = New System.Windows.Forms.TextBox
        Me.c4Label82 = New System.Windows.Forms.Label
        Me.tbIsolamentoTecto = New System.Windows.Forms.TextBox
        Me.c4Label81 = New System.Windows.Forms.Label
        Me.tbTempChao = New System.Windows.Forms.TextBox
        Me.tbIsolamentoChao = New System.Windows.Forms.TextBox
        Me.c4Label80 = New System.Windows.Forms.Label
        Me.c4Label79 = New System.Windows.Forms.Label
        Me.tbIsolamentommSul = New System.Windows.Forms.TextBox
        Me.tbIsolamentommOeste = New System.Windows.Forms.TextBox
        Me.tbIsolamentommNorte = New System.Windows.Forms.TextBox
        Me.tbIsolamentommEste = New System.Windows.Forms.TextBox
        Me.tbIsolamentommTecto = New System.Windows.Forms.TextBox
        Me.tbIsolamentommChao = New System.Windows.Forms.TextBox
        Me.c4Label89 = New System.Windows.Forms.Label
        Me.gbEvaporador = New System.Windows.Forms.GroupBox
        Me.cbEvaporador = New System.Windows.Forms.ComboBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.c4Label95 = New System.Windows.Forms.Label
        Me.c4Label94 = New System.Windows.Forms.Label
        Me.tbEvaporadorQuant = New System.Windows.Forms.TextBox
        Me.c4Label90 = New System.Windows.Forms.Label
        Me.c4Label93 = New System.Windows.Forms.Label
        Me.tbWCorrigido = New System.Windows.Forms.TextBox
        Me.tbDTNominal = New System.Windows.Forms.TextBox
        Me.tbDTCorrigido = New System.Windows.Forms.TextBox
        Me.tbWNominal = New System.Windows.Forms.TextBox
        Me.c4Label91 = New System.Windows.Forms.Label
        Me.c4Label92 = New System.Windows.Forms.Label
        Me.tbWPretendido = New System.Windows.Forms.TextBox
        Me.tbDTPretendido = New System.Windows.Forms.TextBox
        Me.c4GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.tbR10 = New System.Windows.Forms.TextBox
        Me.tbR6 = New System.Windows.Forms.TextBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.tbR7 = New System.Windows.Forms.TextBox
        Me.tbR9 = New System.Windows.Forms.TextBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.tbR8 = New System.Windows.Forms.TextBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.tbR5 = New System.Windows.Forms.TextBox
        Me.tbR1 = New System.Windows.Forms.TextBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.tbR2 = New System.Windows.Forms.TextBox
        Me.tbR4 = New System.Windows.Forms.TextBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.tbR3 = New System.Windows.Forms.TextBox
        Me.gbTipoCamara = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.tbR1_Select = New System.Windows.Forms.TextBox
        Me.lblR1_Select = New System.Windows.Forms.Label
        Me.tbR1_085 = New System.Windows.Forms.TextBox
        Me.lblR1_085 = New System.Windows.Forms.Label
        Me.tbR1_100 = New System.Windows.Forms.TextBox
        Me.lblR1_100 = New System.Windows.Forms.Label
        Me.tbR1_115 = New System.Windows.Forms.TextBox
        Me.lblR1_115 = New System.Windows.Forms.Label
        Me.pbEvaporador = New System.Windows.Forms.PictureBox
        Me.cbDensCarga2 = New System.Windows.Forms.ComboBox
        Me.c4bDadosEvaporador = New System.Windows.Forms.Button
        Me.c4Button1 = New System.Windows.Forms.Button
        CType(Me.dgGamaSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbEvaporador.SuspendLayout()
        Me.c4GroupBox2.SuspendLayout()
        Me.gbTipoCamara.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbEvaporador, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cbGamasSelect
        '
        Me.cbGamasSelect.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbGamasSelect.FormattingEnabled = True
        Me.cbGamasSelect.Location = New System.Drawing.Point(335, 594)
        Me.cbGamasSelect.Name = "cbGamasSelect"
        Me.cbGamasSelect.Size = New System.Drawing.Size(86, 18)
        Me.cbGamasSelect.TabIndex = 2
        '
        'c4bVoltar
        '
        Me.c4bVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.c4bVoltar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4bVoltar.ForeColor = System.Drawing.Color.Firebrick
        Me.c4bVoltar.Location = New System.Drawing.Point(15, 630)
        Me.c4bVoltar.Name = "c4bVoltar"
        Me.c4bVoltar.Size = New System.Drawing.Size(86, 38)
        Me.c4bVoltar.TabIndex = 45
        Me.c4bVoltar.Text = "Voltar"
        Me.c4bVoltar.UseVisualStyleBackColor = True
        '
        'c4bContinuar
        '
        Me.c4bContinuar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.c4bContinuar.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4bContinuar.ForeColor = System.Drawing.Color.DarkGreen
        Me.c4bContinuar.Location = New System.Drawing.Point(843, 630)
        Me.c4bContinuar.Name = "c4bContinuar"
        Me.c4bContinuar.Size = New System.Drawing.Size(150, 38)
        Me.c4bContinuar.TabIndex = 44
        Me.c4bContinuar.Text = "Imprimir Dados"
        Me.c4bContinuar.UseVisualStyleBackColor = True
        '
        'dgGamaSelect
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgGamaSelect.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.dgGamaSelect.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgGamaSelect.DefaultCellStyle = DataGridViewCellStyle12
        Me.dgGamaSelect.Location = New System.Drawing.Point(18, 487)
        Me.dgGamaSelect.Name = "dgGamaSelect"
        Me.dgGamaSelect.RowTemplate.Height = 16
        Me.dgGamaSelect.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgGamaSelect.Size = New System.Drawing.Size(816, 71)
        Me.dgGamaSelect.TabIndex = 1
        Me.dgGamaSelect.TabStop = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(870, 19)
        Me.Label12.Margin = New System.Windows.Forms.Padding(3, 0, 0, 3)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 20)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "W.h"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb3CTPp
        '
        Me.tb3CTPp.BackColor = System.Drawing.Color.AliceBlue
        Me.tb3CTPp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3CTPp.Location = New System.Drawing.Point(941, 82)
        Me.tb3CTPp.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.tb3CTPp.Name = "tb3CTPp"
        Me.tb3CTPp.ReadOnly = True
        Me.tb3CTPp.Size = New System.Drawing.Size(52, 20)
        Me.tb3CTPp.TabIndex = 8
        Me.tb3CTPp.TabStop = False
        Me.tb3CTPp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label2
        '
        Me.c4Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label2.Location = New System.Drawing.Point(684, 82)
        Me.c4Label2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label2.Name = "c4Label2"
        Me.c4Label2.Size = New System.Drawing.Size(186, 20)
        Me.c4Label2.TabIndex = 9
        Me.c4Label2.Text = "Carga Térmica do Produto"
        Me.c4Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(941, 19)
        Me.Label13.Margin = New System.Windows.Forms.Padding(3, 0, 0, 3)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 20)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "%"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb4CTR
        '
        Me.tb4CTR.BackColor = System.Drawing.Color.AliceBlue
        Me.tb4CTR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb4CTR.Location = New System.Drawing.Point(870, 102)
        Me.tb4CTR.Margin = New System.Windows.Forms.Padding(0)
        Me.tb4CTR.Name = "tb4CTR"
        Me.tb4CTR.ReadOnly = True
        Me.tb4CTR.Size = New System.Drawing.Size(70, 20)
        Me.tb4CTR.TabIndex = 10
        Me.tb4CTR.TabStop = False
        Me.tb4CTR.Text = "0.00"
        Me.tb4CTR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb3CTP
        '
        Me.tb3CTP.BackColor = System.Drawing.Color.AliceBlue
        Me.tb3CTP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3CTP.Location = New System.Drawing.Point(870, 82)
        Me.tb3CTP.Margin = New System.Windows.Forms.Padding(0)
        Me.tb3CTP.Name = "tb3CTP"
        Me.tb3CTP.ReadOnly = True
        Me.tb3CTP.Size = New System.Drawing.Size(70, 20)
        Me.tb3CTP.TabIndex = 7
        Me.tb3CTP.TabStop = False
        Me.tb3CTP.Text = "0.00"
        Me.tb3CTP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label10
        '
        Me.c4Label10.BackColor = System.Drawing.Color.SteelBlue
        Me.c4Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label10.ForeColor = System.Drawing.Color.White
        Me.c4Label10.Location = New System.Drawing.Point(684, 243)
        Me.c4Label10.Margin = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.c4Label10.Name = "c4Label10"
        Me.c4Label10.Size = New System.Drawing.Size(186, 20)
        Me.c4Label10.TabIndex = 33
        Me.c4Label10.Text = "Carga Térmica Total"
        Me.c4Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbCTTotalp
        '
        Me.tbCTTotalp.BackColor = System.Drawing.Color.SteelBlue
        Me.tbCTTotalp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCTTotalp.ForeColor = System.Drawing.Color.White
        Me.tbCTTotalp.Location = New System.Drawing.Point(941, 243)
        Me.tbCTTotalp.Margin = New System.Windows.Forms.Padding(0)
        Me.tbCTTotalp.Name = "tbCTTotalp"
        Me.tbCTTotalp.ReadOnly = True
        Me.tbCTTotalp.Size = New System.Drawing.Size(52, 20)
        Me.tbCTTotalp.TabIndex = 37
        Me.tbCTTotalp.TabStop = False
        Me.tbCTTotalp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb4CTRp
        '
        Me.tb4CTRp.BackColor = System.Drawing.Color.AliceBlue
        Me.tb4CTRp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb4CTRp.Location = New System.Drawing.Point(941, 102)
        Me.tb4CTRp.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.tb4CTRp.Name = "tb4CTRp"
        Me.tb4CTRp.ReadOnly = True
        Me.tb4CTRp.Size = New System.Drawing.Size(52, 20)
        Me.tb4CTRp.TabIndex = 11
        Me.tb4CTRp.TabStop = False
        Me.tb4CTRp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label1
        '
        Me.c4Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label1.Location = New System.Drawing.Point(684, 62)
        Me.c4Label1.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label1.Name = "c4Label1"
        Me.c4Label1.Size = New System.Drawing.Size(186, 20)
        Me.c4Label1.TabIndex = 6
        Me.c4Label1.Text = "Perdas por Abertura e Renovação"
        Me.c4Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbCTTotal
        '
        Me.tbCTTotal.BackColor = System.Drawing.Color.SteelBlue
        Me.tbCTTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCTTotal.ForeColor = System.Drawing.Color.White
        Me.tbCTTotal.Location = New System.Drawing.Point(870, 243)
        Me.tbCTTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.tbCTTotal.Name = "tbCTTotal"
        Me.tbCTTotal.ReadOnly = True
        Me.tbCTTotal.Size = New System.Drawing.Size(70, 20)
        Me.tbCTTotal.TabIndex = 31
        Me.tbCTTotal.TabStop = False
        Me.tbCTTotal.Text = "0.00"
        Me.tbCTTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label3
        '
        Me.c4Label3.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label3.Location = New System.Drawing.Point(684, 102)
        Me.c4Label3.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label3.Name = "c4Label3"
        Me.c4Label3.Size = New System.Drawing.Size(186, 20)
        Me.c4Label3.TabIndex = 12
        Me.c4Label3.Text = "Carga Térmica de Respiração"
        Me.c4Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb2PARp
        '
        Me.tb2PARp.BackColor = System.Drawing.Color.AliceBlue
        Me.tb2PARp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2PARp.Location = New System.Drawing.Point(941, 62)
        Me.tb2PARp.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.tb2PARp.Name = "tb2PARp"
        Me.tb2PARp.ReadOnly = True
        Me.tb2PARp.Size = New System.Drawing.Size(52, 20)
        Me.tb2PARp.TabIndex = 5
        Me.tb2PARp.TabStop = False
        Me.tb2PARp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label9
        '
        Me.c4Label9.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label9.Location = New System.Drawing.Point(684, 222)
        Me.c4Label9.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label9.Name = "c4Label9"
        Me.c4Label9.Size = New System.Drawing.Size(186, 20)
        Me.c4Label9.TabIndex = 30
        Me.c4Label9.Text = "Carga Térmica de Resistências"
        Me.c4Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb5CTE
        '
        Me.tb5CTE.BackColor = System.Drawing.Color.AliceBlue
        Me.tb5CTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb5CTE.Location = New System.Drawing.Point(870, 122)
        Me.tb5CTE.Margin = New System.Windows.Forms.Padding(0)
        Me.tb5CTE.Name = "tb5CTE"
        Me.tb5CTE.ReadOnly = True
        Me.tb5CTE.Size = New System.Drawing.Size(70, 20)
        Me.tb5CTE.TabIndex = 13
        Me.tb5CTE.TabStop = False
        Me.tb5CTE.Text = "0.00"
        Me.tb5CTE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb2PAR
        '
        Me.tb2PAR.BackColor = System.Drawing.Color.AliceBlue
        Me.tb2PAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2PAR.Location = New System.Drawing.Point(870, 62)
        Me.tb2PAR.Margin = New System.Windows.Forms.Padding(0)
        Me.tb2PAR.Name = "tb2PAR"
        Me.tb2PAR.ReadOnly = True
        Me.tb2PAR.Size = New System.Drawing.Size(70, 20)
        Me.tb2PAR.TabIndex = 4
        Me.tb2PAR.TabStop = False
        Me.tb2PAR.Text = "0.00"
        Me.tb2PAR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb10CTRp
        '
        Me.tb10CTRp.BackColor = System.Drawing.Color.AliceBlue
        Me.tb10CTRp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb10CTRp.Location = New System.Drawing.Point(941, 222)
        Me.tb10CTRp.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.tb10CTRp.Name = "tb10CTRp"
        Me.tb10CTRp.ReadOnly = True
        Me.tb10CTRp.Size = New System.Drawing.Size(52, 20)
        Me.tb10CTRp.TabIndex = 29
        Me.tb10CTRp.TabStop = False
        Me.tb10CTRp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb5CTEp
        '
        Me.tb5CTEp.BackColor = System.Drawing.Color.AliceBlue
        Me.tb5CTEp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb5CTEp.Location = New System.Drawing.Point(941, 122)
        Me.tb5CTEp.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.tb5CTEp.Name = "tb5CTEp"
        Me.tb5CTEp.ReadOnly = True
        Me.tb5CTEp.Size = New System.Drawing.Size(52, 20)
        Me.tb5CTEp.TabIndex = 14
        Me.tb5CTEp.TabStop = False
        Me.tb5CTEp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb1PIp
        '
        Me.tb1PIp.BackColor = System.Drawing.Color.AliceBlue
        Me.tb1PIp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1PIp.Location = New System.Drawing.Point(941, 42)
        Me.tb1PIp.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.tb1PIp.Name = "tb1PIp"
        Me.tb1PIp.ReadOnly = True
        Me.tb1PIp.Size = New System.Drawing.Size(52, 20)
        Me.tb1PIp.TabIndex = 2
        Me.tb1PIp.TabStop = False
        Me.tb1PIp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb10CTR
        '
        Me.tb10CTR.BackColor = System.Drawing.Color.AliceBlue
        Me.tb10CTR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb10CTR.Location = New System.Drawing.Point(870, 222)
        Me.tb10CTR.Margin = New System.Windows.Forms.Padding(0)
        Me.tb10CTR.Name = "tb10CTR"
        Me.tb10CTR.ReadOnly = True
        Me.tb10CTR.Size = New System.Drawing.Size(70, 20)
        Me.tb10CTR.TabIndex = 28
        Me.tb10CTR.TabStop = False
        Me.tb10CTR.Text = "0.00"
        Me.tb10CTR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label4
        '
        Me.c4Label4.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label4.Location = New System.Drawing.Point(684, 122)
        Me.c4Label4.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label4.Name = "c4Label4"
        Me.c4Label4.Size = New System.Drawing.Size(186, 20)
        Me.c4Label4.TabIndex = 15
        Me.c4Label4.Text = "Carga Térmica de Embalagem"
        Me.c4Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb1PI
        '
        Me.tb1PI.BackColor = System.Drawing.Color.AliceBlue
        Me.tb1PI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1PI.Location = New System.Drawing.Point(870, 42)
        Me.tb1PI.Margin = New System.Windows.Forms.Padding(0)
        Me.tb1PI.Name = "tb1PI"
        Me.tb1PI.ReadOnly = True
        Me.tb1PI.Size = New System.Drawing.Size(70, 20)
        Me.tb1PI.TabIndex = 1
        Me.tb1PI.TabStop = False
        Me.tb1PI.Text = "0.00"
        Me.tb1PI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label8
        '
        Me.c4Label8.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label8.Location = New System.Drawing.Point(684, 202)
        Me.c4Label8.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label8.Name = "c4Label8"
        Me.c4Label8.Size = New System.Drawing.Size(186, 20)
        Me.c4Label8.TabIndex = 27
        Me.c4Label8.Text = "Carga Térmica de Motoventiladores"
        Me.c4Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb6CTPE
        '
        Me.tb6CTPE.BackColor = System.Drawing.Color.AliceBlue
        Me.tb6CTPE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb6CTPE.Location = New System.Drawing.Point(870, 142)
        Me.tb6CTPE.Margin = New System.Windows.Forms.Padding(0)
        Me.tb6CTPE.Name = "tb6CTPE"
        Me.tb6CTPE.ReadOnly = True
        Me.tb6CTPE.Size = New System.Drawing.Size(70, 20)
        Me.tb6CTPE.TabIndex = 16
        Me.tb6CTPE.TabStop = False
        Me.tb6CTPE.Text = "0.00"
        Me.tb6CTPE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4lDados1
        '
        Me.c4lDados1.BackColor = System.Drawing.Color.Gainsboro
        Me.c4lDados1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4lDados1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4lDados1.Location = New System.Drawing.Point(684, 42)
        Me.c4lDados1.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4lDados1.Name = "c4lDados1"
        Me.c4lDados1.Size = New System.Drawing.Size(186, 20)
        Me.c4lDados1.TabIndex = 3
        Me.c4lDados1.Text = "Perdas por Isolamento"
        Me.c4lDados1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb9CTMp
        '
        Me.tb9CTMp.BackColor = System.Drawing.Color.AliceBlue
        Me.tb9CTMp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb9CTMp.Location = New System.Drawing.Point(941, 202)
        Me.tb9CTMp.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.tb9CTMp.Name = "tb9CTMp"
        Me.tb9CTMp.ReadOnly = True
        Me.tb9CTMp.Size = New System.Drawing.Size(52, 20)
        Me.tb9CTMp.TabIndex = 26
        Me.tb9CTMp.TabStop = False
        Me.tb9CTMp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb6CTPEp
        '
        Me.tb6CTPEp.BackColor = System.Drawing.Color.AliceBlue
        Me.tb6CTPEp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb6CTPEp.Location = New System.Drawing.Point(941, 142)
        Me.tb6CTPEp.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.tb6CTPEp.Name = "tb6CTPEp"
        Me.tb6CTPEp.ReadOnly = True
        Me.tb6CTPEp.Size = New System.Drawing.Size(52, 20)
        Me.tb6CTPEp.TabIndex = 17
        Me.tb6CTPEp.TabStop = False
        Me.tb6CTPEp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb9CTM
        '
        Me.tb9CTM.BackColor = System.Drawing.Color.AliceBlue
        Me.tb9CTM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb9CTM.Location = New System.Drawing.Point(870, 202)
        Me.tb9CTM.Margin = New System.Windows.Forms.Padding(0)
        Me.tb9CTM.Name = "tb9CTM"
        Me.tb9CTM.ReadOnly = True
        Me.tb9CTM.Size = New System.Drawing.Size(70, 20)
        Me.tb9CTM.TabIndex = 25
        Me.tb9CTM.TabStop = False
        Me.tb9CTM.Text = "0.00"
        Me.tb9CTM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label5
        '
        Me.c4Label5.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label5.Location = New System.Drawing.Point(684, 142)
        Me.c4Label5.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label5.Name = "c4Label5"
        Me.c4Label5.Size = New System.Drawing.Size(186, 20)
        Me.c4Label5.TabIndex = 18
        Me.c4Label5.Text = "Carga Térmica de Pessoal de Estiva"
        Me.c4Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'c4Label7
        '
        Me.c4Label7.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label7.Location = New System.Drawing.Point(684, 182)
        Me.c4Label7.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label7.Name = "c4Label7"
        Me.c4Label7.Size = New System.Drawing.Size(186, 20)
        Me.c4Label7.TabIndex = 24
        Me.c4Label7.Text = "Carga Térmica de Iluminação"
        Me.c4Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tb7CTME
        '
        Me.tb7CTME.BackColor = System.Drawing.Color.AliceBlue
        Me.tb7CTME.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb7CTME.Location = New System.Drawing.Point(870, 162)
        Me.tb7CTME.Margin = New System.Windows.Forms.Padding(0)
        Me.tb7CTME.Name = "tb7CTME"
        Me.tb7CTME.ReadOnly = True
        Me.tb7CTME.Size = New System.Drawing.Size(70, 20)
        Me.tb7CTME.TabIndex = 19
        Me.tb7CTME.TabStop = False
        Me.tb7CTME.Text = "0.00"
        Me.tb7CTME.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb8CTIp
        '
        Me.tb8CTIp.BackColor = System.Drawing.Color.AliceBlue
        Me.tb8CTIp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb8CTIp.Location = New System.Drawing.Point(941, 182)
        Me.tb8CTIp.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.tb8CTIp.Name = "tb8CTIp"
        Me.tb8CTIp.ReadOnly = True
        Me.tb8CTIp.Size = New System.Drawing.Size(52, 20)
        Me.tb8CTIp.TabIndex = 23
        Me.tb8CTIp.TabStop = False
        Me.tb8CTIp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb7CTMEp
        '
        Me.tb7CTMEp.BackColor = System.Drawing.Color.AliceBlue
        Me.tb7CTMEp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb7CTMEp.Location = New System.Drawing.Point(941, 162)
        Me.tb7CTMEp.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.tb7CTMEp.Name = "tb7CTMEp"
        Me.tb7CTMEp.ReadOnly = True
        Me.tb7CTMEp.Size = New System.Drawing.Size(52, 20)
        Me.tb7CTMEp.TabIndex = 20
        Me.tb7CTMEp.TabStop = False
        Me.tb7CTMEp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tb8CTI
        '
        Me.tb8CTI.BackColor = System.Drawing.Color.AliceBlue
        Me.tb8CTI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb8CTI.Location = New System.Drawing.Point(870, 182)
        Me.tb8CTI.Margin = New System.Windows.Forms.Padding(0)
        Me.tb8CTI.Name = "tb8CTI"
        Me.tb8CTI.ReadOnly = True
        Me.tb8CTI.Size = New System.Drawing.Size(70, 20)
        Me.tb8CTI.TabIndex = 22
        Me.tb8CTI.TabStop = False
        Me.tb8CTI.Text = "0.00"
        Me.tb8CTI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label6
        '
        Me.c4Label6.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label6.Location = New System.Drawing.Point(684, 162)
        Me.c4Label6.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label6.Name = "c4Label6"
        Me.c4Label6.Size = New System.Drawing.Size(186, 20)
        Me.c4Label6.TabIndex = 21
        Me.c4Label6.Text = "Carga Térmica de Máquinas/Extra"
        Me.c4Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'c4Label11
        '
        Me.c4Label11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.c4Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label11.ForeColor = System.Drawing.Color.Black
        Me.c4Label11.Location = New System.Drawing.Point(684, 19)
        Me.c4Label11.Margin = New System.Windows.Forms.Padding(3, 0, 0, 3)
        Me.c4Label11.Name = "c4Label11"
        Me.c4Label11.Size = New System.Drawing.Size(186, 20)
        Me.c4Label11.TabIndex = 34
        Me.c4Label11.Text = "Perdas e Cargas Térmicas"
        Me.c4Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c4Label30
        '
        Me.c4Label30.BackColor = System.Drawing.Color.LightSteelBlue
        Me.c4Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label30.ForeColor = System.Drawing.Color.Black
        Me.c4Label30.Location = New System.Drawing.Point(91, 35)
        Me.c4Label30.Margin = New System.Windows.Forms.Padding(0)
        Me.c4Label30.Name = "c4Label30"
        Me.c4Label30.Size = New System.Drawing.Size(44, 20)
        Me.c4Label30.TabIndex = 94
        Me.c4Label30.Text = "Tosco"
        Me.c4Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbAltToscoFinal
        '
        Me.TbAltToscoFinal.BackColor = System.Drawing.Color.AliceBlue
        Me.TbAltToscoFinal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbAltToscoFinal.Location = New System.Drawing.Point(135, 98)
        Me.TbAltToscoFinal.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.TbAltToscoFinal.Name = "TbAltToscoFinal"
        Me.TbAltToscoFinal.ReadOnly = True
        Me.TbAltToscoFinal.Size = New System.Drawing.Size(44, 20)
        Me.TbAltToscoFinal.TabIndex = 91
        Me.TbAltToscoFinal.TabStop = False
        Me.TbAltToscoFinal.Text = "0"
        Me.TbAltToscoFinal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label29
        '
        Me.c4Label29.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label29.ForeColor = System.Drawing.Color.Black
        Me.c4Label29.Location = New System.Drawing.Point(15, 98)
        Me.c4Label29.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label29.Name = "c4Label29"
        Me.c4Label29.Size = New System.Drawing.Size(76, 20)
        Me.c4Label29.TabIndex = 92
        Me.c4Label29.Text = "Altura"
        Me.c4Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c4Label28
        '
        Me.c4Label28.BackColor = System.Drawing.Color.LightSteelBlue
        Me.c4Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label28.ForeColor = System.Drawing.Color.Black
        Me.c4Label28.Location = New System.Drawing.Point(135, 35)
        Me.c4Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.c4Label28.Name = "c4Label28"
        Me.c4Label28.Size = New System.Drawing.Size(44, 20)
        Me.c4Label28.TabIndex = 95
        Me.c4Label28.Text = "Final"
        Me.c4Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TbAltTosco
        '
        Me.TbAltTosco.BackColor = System.Drawing.Color.AliceBlue
        Me.TbAltTosco.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbAltTosco.Location = New System.Drawing.Point(91, 98)
        Me.TbAltTosco.Margin = New System.Windows.Forms.Padding(0)
        Me.TbAltTosco.Name = "TbAltTosco"
        Me.TbAltTosco.ReadOnly = True
        Me.TbAltTosco.Size = New System.Drawing.Size(44, 20)
        Me.TbAltTosco.TabIndex = 90
        Me.TbAltTosco.TabStop = False
        Me.TbAltTosco.Text = "0"
        Me.TbAltTosco.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label27
        '
        Me.c4Label27.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label27.ForeColor = System.Drawing.Color.Black
        Me.c4Label27.Location = New System.Drawing.Point(15, 78)
        Me.c4Label27.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label27.Name = "c4Label27"
        Me.c4Label27.Size = New System.Drawing.Size(76, 20)
        Me.c4Label27.TabIndex = 89
        Me.c4Label27.Text = "Largura"
        Me.c4Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbLargToscoFinal
        '
        Me.tbLargToscoFinal.BackColor = System.Drawing.Color.AliceBlue
        Me.tbLargToscoFinal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbLargToscoFinal.Location = New System.Drawing.Point(135, 78)
        Me.tbLargToscoFinal.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.tbLargToscoFinal.Name = "tbLargToscoFinal"
        Me.tbLargToscoFinal.ReadOnly = True
        Me.tbLargToscoFinal.Size = New System.Drawing.Size(44, 20)
        Me.tbLargToscoFinal.TabIndex = 88
        Me.tbLargToscoFinal.TabStop = False
        Me.tbLargToscoFinal.Text = "0"
        Me.tbLargToscoFinal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbLargTosco
        '
        Me.tbLargTosco.BackColor = System.Drawing.Color.AliceBlue
        Me.tbLargTosco.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbLargTosco.Location = New System.Drawing.Point(91, 78)
        Me.tbLargTosco.Margin = New System.Windows.Forms.Padding(0)
        Me.tbLargTosco.Name = "tbLargTosco"
        Me.tbLargTosco.ReadOnly = True
        Me.tbLargTosco.Size = New System.Drawing.Size(44, 20)
        Me.tbLargTosco.TabIndex = 87
        Me.tbLargTosco.TabStop = False
        Me.tbLargTosco.Text = "0"
        Me.tbLargTosco.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbCompToscoFinal
        '
        Me.tbCompToscoFinal.BackColor = System.Drawing.Color.AliceBlue
        Me.tbCompToscoFinal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCompToscoFinal.Location = New System.Drawing.Point(135, 58)
        Me.tbCompToscoFinal.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.tbCompToscoFinal.Name = "tbCompToscoFinal"
        Me.tbCompToscoFinal.ReadOnly = True
        Me.tbCompToscoFinal.Size = New System.Drawing.Size(44, 20)
        Me.tbCompToscoFinal.TabIndex = 85
        Me.tbCompToscoFinal.TabStop = False
        Me.tbCompToscoFinal.Text = "0"
        Me.tbCompToscoFinal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbCompTosco
        '
        Me.tbCompTosco.BackColor = System.Drawing.Color.AliceBlue
        Me.tbCompTosco.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCompTosco.Location = New System.Drawing.Point(91, 58)
        Me.tbCompTosco.Margin = New System.Windows.Forms.Padding(0)
        Me.tbCompTosco.Name = "tbCompTosco"
        Me.tbCompTosco.ReadOnly = True
        Me.tbCompTosco.Size = New System.Drawing.Size(44, 20)
        Me.tbCompTosco.TabIndex = 84
        Me.tbCompTosco.TabStop = False
        Me.tbCompTosco.Text = "0"
        Me.tbCompTosco.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label26
        '
        Me.c4Label26.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label26.ForeColor = System.Drawing.Color.Black
        Me.c4Label26.Location = New System.Drawing.Point(15, 58)
        Me.c4Label26.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label26.Name = "c4Label26"
        Me.c4Label26.Size = New System.Drawing.Size(76, 20)
        Me.c4Label26.TabIndex = 86
        Me.c4Label26.Text = "Comprimento"
        Me.c4Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c4Label25
        '
        Me.c4Label25.BackColor = System.Drawing.Color.LightSteelBlue
        Me.c4Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label25.ForeColor = System.Drawing.Color.Black
        Me.c4Label25.Location = New System.Drawing.Point(15, 35)
        Me.c4Label25.Margin = New System.Windows.Forms.Padding(3, 0, 0, 3)
        Me.c4Label25.Name = "c4Label25"
        Me.c4Label25.Size = New System.Drawing.Size(76, 20)
        Me.c4Label25.TabIndex = 93
        Me.c4Label25.Text = "Dimensões"
        Me.c4Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(181, 61)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(15, 13)
        Me.Label33.TabIndex = 96
        Me.Label33.Text = "m"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
