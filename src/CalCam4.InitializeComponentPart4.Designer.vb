Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Windows.Forms


Partial Public Class CalCam4
    Inherits System.Windows.Forms.Form

    'Windows Form Designer generated code
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
     
        '
        'tbR8
        '
        Me.tbR8.Location = New System.Drawing.Point(199, 70)
        Me.tbR8.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.tbR8.Name = "tbR8"
        Me.tbR8.ReadOnly = True
        Me.tbR8.Size = New System.Drawing.Size(48, 20)
        Me.tbR8.TabIndex = 236
        Me.tbR8.TabStop = False
        Me.tbR8.Text = "0.00"
        Me.tbR8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(120, 44)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(9, 9)
        Me.Label101.TabIndex = 232
        Me.Label101.Text = "2"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(96, 48)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(31, 13)
        Me.Label106.TabIndex = 231
        Me.Label106.Text = "W/m"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(121, 18)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(9, 9)
        Me.Label100.TabIndex = 230
        Me.Label100.Text = "3"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(96, 22)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(31, 13)
        Me.Label99.TabIndex = 230
        Me.Label99.Text = "W/m"
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.Gainsboro
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label98.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label98.Location = New System.Drawing.Point(11, 123)
        Me.Label98.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(35, 20)
        Me.Label98.TabIndex = 222
        Me.Label98.Text = "R5"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbR5
        '
        Me.tbR5.BackColor = System.Drawing.Color.AliceBlue
        Me.tbR5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR5.Location = New System.Drawing.Point(46, 123)
        Me.tbR5.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.tbR5.Name = "tbR5"
        Me.tbR5.ReadOnly = True
        Me.tbR5.Size = New System.Drawing.Size(48, 20)
        Me.tbR5.TabIndex = 221
        Me.tbR5.TabStop = False
        Me.tbR5.Text = "0.00"
        Me.tbR5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbR1
        '
        Me.tbR1.BackColor = System.Drawing.Color.AliceBlue
        Me.tbR1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR1.Location = New System.Drawing.Point(46, 19)
        Me.tbR1.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.tbR1.Name = "tbR1"
        Me.tbR1.ReadOnly = True
        Me.tbR1.Size = New System.Drawing.Size(48, 20)
        Me.tbR1.TabIndex = 220
        Me.tbR1.TabStop = False
        Me.tbR1.Text = "0.00"
        Me.tbR1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.Color.Gainsboro
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label102.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label102.Location = New System.Drawing.Point(11, 97)
        Me.Label102.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(35, 20)
        Me.Label102.TabIndex = 219
        Me.Label102.Text = "R4"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.Gainsboro
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label103.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label103.Location = New System.Drawing.Point(11, 19)
        Me.Label103.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(35, 20)
        Me.Label103.TabIndex = 210
        Me.Label103.Text = "R1"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbR2
        '
        Me.tbR2.BackColor = System.Drawing.Color.AliceBlue
        Me.tbR2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR2.Location = New System.Drawing.Point(46, 45)
        Me.tbR2.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.tbR2.Name = "tbR2"
        Me.tbR2.ReadOnly = True
        Me.tbR2.Size = New System.Drawing.Size(48, 20)
        Me.tbR2.TabIndex = 211
        Me.tbR2.TabStop = False
        Me.tbR2.Text = "0.00"
        Me.tbR2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbR4
        '
        Me.tbR4.BackColor = System.Drawing.Color.AliceBlue
        Me.tbR4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR4.Location = New System.Drawing.Point(46, 97)
        Me.tbR4.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.tbR4.Name = "tbR4"
        Me.tbR4.ReadOnly = True
        Me.tbR4.Size = New System.Drawing.Size(48, 20)
        Me.tbR4.TabIndex = 217
        Me.tbR4.TabStop = False
        Me.tbR4.Text = "0.00"
        Me.tbR4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.Gainsboro
        Me.Label104.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label104.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label104.Location = New System.Drawing.Point(11, 71)
        Me.Label104.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(35, 20)
        Me.Label104.TabIndex = 216
        Me.Label104.Text = "R3"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.Gainsboro
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label105.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label105.Location = New System.Drawing.Point(11, 45)
        Me.Label105.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(35, 20)
        Me.Label105.TabIndex = 213
        Me.Label105.Text = "R2"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbR3
        '
        Me.tbR3.BackColor = System.Drawing.Color.AliceBlue
        Me.tbR3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR3.Location = New System.Drawing.Point(46, 71)
        Me.tbR3.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.tbR3.Name = "tbR3"
        Me.tbR3.ReadOnly = True
        Me.tbR3.Size = New System.Drawing.Size(48, 20)
        Me.tbR3.TabIndex = 214
        Me.tbR3.TabStop = False
        Me.tbR3.Text = "0.00"
        Me.tbR3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gbTipoCamara
        '
        Me.gbTipoCamara.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gbTipoCamara.BackColor = System.Drawing.Color.Transparent
        Me.gbTipoCamara.Controls.Add(Me.PictureBox1)
        Me.gbTipoCamara.Controls.Add(Me.tbR1_Select)
        Me.gbTipoCamara.Controls.Add(Me.lblR1_Select)
        Me.gbTipoCamara.Controls.Add(Me.tbR1_085)
        Me.gbTipoCamara.Controls.Add(Me.lblR1_085)
        Me.gbTipoCamara.Controls.Add(Me.tbR1_100)
        Me.gbTipoCamara.Controls.Add(Me.lblR1_100)
        Me.gbTipoCamara.Controls.Add(Me.tbR1_115)
        Me.gbTipoCamara.Controls.Add(Me.lblR1_115)
        Me.gbTipoCamara.Controls.Add(Me.pbEvaporador)
        Me.gbTipoCamara.Controls.Add(Me.c4GroupBox2)
        Me.gbTipoCamara.Controls.Add(Me.gbEvaporador)
        Me.gbTipoCamara.Controls.Add(Me.c4Label89)
        Me.gbTipoCamara.Controls.Add(Me.tbIsolamentommChao)
        Me.gbTipoCamara.Controls.Add(Me.tbIsolamentommTecto)
        Me.gbTipoCamara.Controls.Add(Me.tbIsolamentommEste)
        Me.gbTipoCamara.Controls.Add(Me.tbIsolamentommNorte)
        Me.gbTipoCamara.Controls.Add(Me.tbIsolamentommOeste)
        Me.gbTipoCamara.Controls.Add(Me.tbIsolamentommSul)
        Me.gbTipoCamara.Controls.Add(Me.c4Label79)
        Me.gbTipoCamara.Controls.Add(Me.c4Label80)
        Me.gbTipoCamara.Controls.Add(Me.tbIsolamentoChao)
        Me.gbTipoCamara.Controls.Add(Me.tbTempChao)
        Me.gbTipoCamara.Controls.Add(Me.c4Label81)
        Me.gbTipoCamara.Controls.Add(Me.tbIsolamentoTecto)
        Me.gbTipoCamara.Controls.Add(Me.c4Label82)
        Me.gbTipoCamara.Controls.Add(Me.tbTempTecto)
        Me.gbTipoCamara.Controls.Add(Me.tbTempInterior)
        Me.gbTipoCamara.Controls.Add(Me.c4Label83)
        Me.gbTipoCamara.Controls.Add(Me.tbIsolamentoEste)
        Me.gbTipoCamara.Controls.Add(Me.tbTempNorte)
        Me.gbTipoCamara.Controls.Add(Me.tbTempEste)
        Me.gbTipoCamara.Controls.Add(Me.tbIsolamentoNorte)
        Me.gbTipoCamara.Controls.Add(Me.c4Label84)
        Me.gbTipoCamara.Controls.Add(Me.c4Label85)
        Me.gbTipoCamara.Controls.Add(Me.tbIsolamentoOeste)
        Me.gbTipoCamara.Controls.Add(Me.tbTempSul)
        Me.gbTipoCamara.Controls.Add(Me.tbTempOeste)
        Me.gbTipoCamara.Controls.Add(Me.c4Label86)
        Me.gbTipoCamara.Controls.Add(Me.c4Label87)
        Me.gbTipoCamara.Controls.Add(Me.tbIsolamentoSul)
        Me.gbTipoCamara.Controls.Add(Me.c4Label88)
        Me.gbTipoCamara.Controls.Add(Me.Label60)
        Me.gbTipoCamara.Controls.Add(Me.Label72)
        Me.gbTipoCamara.Controls.Add(Me.Label73)
        Me.gbTipoCamara.Controls.Add(Me.Label74)
        Me.gbTipoCamara.Controls.Add(Me.c4Label75)
        Me.gbTipoCamara.Controls.Add(Me.tbPercentEmbPesoTotal)
        Me.gbTipoCamara.Controls.Add(Me.c4Label76)
        Me.gbTipoCamara.Controls.Add(Me.tbDuracaoCiclo)
        Me.gbTipoCamara.Controls.Add(Me.c4Label77)
        Me.gbTipoCamara.Controls.Add(Me.tbQuantCiclo)
        Me.gbTipoCamara.Controls.Add(Me.c4Label78)
        Me.gbTipoCamara.Controls.Add(Me.tbQuantCongelar)
        Me.gbTipoCamara.Controls.Add(Me.Label63)
        Me.gbTipoCamara.Controls.Add(Me.Label61)
        Me.gbTipoCamara.Controls.Add(Me.Label62)
        Me.gbTipoCamara.Controls.Add(Me.Label64)
        Me.gbTipoCamara.Controls.Add(Me.c4Label65)
        Me.gbTipoCamara.Controls.Add(Me.tbFactCarga)
        Me.gbTipoCamara.Controls.Add(Me.c4Label66)
        Me.gbTipoCamara.Controls.Add(Me.c4Label67)
        Me.gbTipoCamara.Controls.Add(Me.tbDensCarga)
        Me.gbTipoCamara.Controls.Add(Me.tbGas)
        Me.gbTipoCamara.Controls.Add(Me.c4Label68)
        Me.gbTipoCamara.Controls.Add(Me.tbServico)
        Me.gbTipoCamara.Controls.Add(Me.tbEntDia)
        Me.gbTipoCamara.Controls.Add(Me.c4Label69)
        Me.gbTipoCamara.Controls.Add(Me.c4Label70)
        Me.gbTipoCamara.Controls.Add(Me.tbProduto)
        Me.gbTipoCamara.Controls.Add(Me.tbCapacidadeArmazenagem)
        Me.gbTipoCamara.Controls.Add(Me.c4Label71)
        Me.gbTipoCamara.Controls.Add(Me.Label58)
        Me.gbTipoCamara.Controls.Add(Me.c4Label59)
        Me.gbTipoCamara.Controls.Add(Me.tbMargem)
        Me.gbTipoCamara.Controls.Add(Me.Label57)
        Me.gbTipoCamara.Controls.Add(Me.Label56)
        Me.gbTipoCamara.Controls.Add(Me.Label55)
        Me.gbTipoCamara.Controls.Add(Me.Label54)
        Me.gbTipoCamara.Controls.Add(Me.Label41)
        Me.gbTipoCamara.Controls.Add(Me.c4Label40)
        Me.gbTipoCamara.Controls.Add(Me.c4Label46)
        Me.gbTipoCamara.Controls.Add(Me.tbBalancoTermico)
        Me.gbTipoCamara.Controls.Add(Me.tbFuncCompressor)
        Me.gbTipoCamara.Controls.Add(Me.c4Label47)
        Me.gbTipoCamara.Controls.Add(Me.c4Label48)
        Me.gbTipoCamara.Controls.Add(Me.c4Label49)
        Me.gbTipoCamara.Controls.Add(Me.tbFuncMotovent)
        Me.gbTipoCamara.Controls.Add(Me.tbArRenovacao)
        Me.gbTipoCamara.Controls.Add(Me.c4Label50)
        Me.gbTipoCamara.Controls.Add(Me.tbRenovacoesAuto)
        Me.gbTipoCamara.Controls.Add(Me.tbPotenciaMaq)
        Me.gbTipoCamara.Controls.Add(Me.c4Label51)
        Me.gbTipoCamara.Controls.Add(Me.c4Label52)
        Me.gbTipoCamara.Controls.Add(Me.tbEmbalagem)
        Me.gbTipoCamara.Controls.Add(Me.tbIluminacao)
        Me.gbTipoCamara.Controls.Add(Me.c4Label53)
        Me.gbTipoCamara.Controls.Add(Me.Label42)
        Me.gbTipoCamara.Controls.Add(Me.Label43)
        Me.gbTipoCamara.Controls.Add(Me.c4Label44)
        Me.gbTipoCamara.Controls.Add(Me.tbTempEntrada)
        Me.gbTipoCamara.Controls.Add(Me.tbTempMediaFinal)
        Me.gbTipoCamara.Controls.Add(Me.c4Label45)
        Me.gbTipoCamara.Controls.Add(Me.Label38)
        Me.gbTipoCamara.Controls.Add(Me.Label39)
        Me.gbTipoCamara.Controls.Add(Me.Label36)
        Me.gbTipoCamara.Controls.Add(Me.Label37)
        Me.gbTipoCamara.Controls.Add(Me.c4Label34)
        Me.gbTipoCamara.Controls.Add(Me.tbAreaInterior)
        Me.gbTipoCamara.Controls.Add(Me.tbVolumeInterior)
        Me.gbTipoCamara.Controls.Add(Me.c4Label35)
        Me.gbTipoCamara.Controls.Add(Me.Label31)
        Me.gbTipoCamara.Controls.Add(Me.Label32)
        Me.gbTipoCamara.Controls.Add(Me.Label33)
        Me.gbTipoCamara.Controls.Add(Me.c4Label25)
        Me.gbTipoCamara.Controls.Add(Me.c4Label26)
        Me.gbTipoCamara.Controls.Add(Me.tbCompTosco)
        Me.gbTipoCamara.Controls.Add(Me.tbCompToscoFinal)
        Me.gbTipoCamara.Controls.Add(Me.tbLargTosco)
        Me.gbTipoCamara.Controls.Add(Me.tbLargToscoFinal)
        Me.gbTipoCamara.Controls.Add(Me.c4Label27)
        Me.gbTipoCamara.Controls.Add(Me.TbAltTosco)
        Me.gbTipoCamara.Controls.Add(Me.c4Label28)
        Me.gbTipoCamara.Controls.Add(Me.c4Label29)
        Me.gbTipoCamara.Controls.Add(Me.TbAltToscoFinal)
        Me.gbTipoCamara.Controls.Add(Me.c4Label30)
        Me.gbTipoCamara.Controls.Add(Me.c4Label11)
        Me.gbTipoCamara.Controls.Add(Me.c4Label6)
        Me.gbTipoCamara.Controls.Add(Me.tb8CTI)
        Me.gbTipoCamara.Controls.Add(Me.tb7CTMEp)
        Me.gbTipoCamara.Controls.Add(Me.tb8CTIp)
        Me.gbTipoCamara.Controls.Add(Me.tb7CTME)
        Me.gbTipoCamara.Controls.Add(Me.c4Label7)
        Me.gbTipoCamara.Controls.Add(Me.c4Label5)
        Me.gbTipoCamara.Controls.Add(Me.tb9CTM)
        Me.gbTipoCamara.Controls.Add(Me.tb6CTPEp)
        Me.gbTipoCamara.Controls.Add(Me.tb9CTMp)
        Me.gbTipoCamara.Controls.Add(Me.c4lDados1)
        Me.gbTipoCamara.Controls.Add(Me.tb6CTPE)
        Me.gbTipoCamara.Controls.Add(Me.c4Label8)
        Me.gbTipoCamara.Controls.Add(Me.tb1PI)
        Me.gbTipoCamara.Controls.Add(Me.c4Label4)
        Me.gbTipoCamara.Controls.Add(Me.tb10CTR)
        Me.gbTipoCamara.Controls.Add(Me.tb1PIp)
        Me.gbTipoCamara.Controls.Add(Me.tb5CTEp)
        Me.gbTipoCamara.Controls.Add(Me.tb10CTRp)
        Me.gbTipoCamara.Controls.Add(Me.tb2PAR)
        Me.gbTipoCamara.Controls.Add(Me.tb5CTE)
        Me.gbTipoCamara.Controls.Add(Me.c4Label9)
        Me.gbTipoCamara.Controls.Add(Me.tb2PARp)
        Me.gbTipoCamara.Controls.Add(Me.c4Label3)
        Me.gbTipoCamara.Controls.Add(Me.tbCTTotal)
        Me.gbTipoCamara.Controls.Add(Me.c4Label1)
        Me.gbTipoCamara.Controls.Add(Me.tb4CTRp)
        Me.gbTipoCamara.Controls.Add(Me.tbCTTotalp)
        Me.gbTipoCamara.Controls.Add(Me.c4Label10)
        Me.gbTipoCamara.Controls.Add(Me.tb3CTP)
        Me.gbTipoCamara.Controls.Add(Me.tb4CTR)
        Me.gbTipoCamara.Controls.Add(Me.Label13)
        Me.gbTipoCamara.Controls.Add(Me.c4Label2)
        Me.gbTipoCamara.Controls.Add(Me.tb3CTPp)
        Me.gbTipoCamara.Controls.Add(Me.Label12)
        Me.gbTipoCamara.Controls.Add(Me.cbDensCarga2)
        Me.gbTipoCamara.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTipoCamara.Location = New System.Drawing.Point(0, 7)
        Me.gbTipoCamara.Name = "gbTipoCamara"
        Me.gbTipoCamara.Size = New System.Drawing.Size(1010, 609)
        Me.gbTipoCamara.TabIndex = 0
        Me.gbTipoCamara.TabStop = False
        Me.gbTipoCamara.Text = "text"
        '
        'PictureBox1
        '
        Me.PictureBox1.ImageLocation = ""
        Me.PictureBox1.Location = New System.Drawing.Point(695, 423)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(298, 163)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 265
        Me.PictureBox1.TabStop = False
        '
        'tbR1_Select
        '
        Me.tbR1_Select.BackColor = System.Drawing.Color.AliceBlue
        Me.tbR1_Select.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR1_Select.Location = New System.Drawing.Point(605, 566)
        Me.tbR1_Select.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.tbR1_Select.Name = "tbR1_Select"
        Me.tbR1_Select.ReadOnly = True
        Me.tbR1_Select.Size = New System.Drawing.Size(80, 20)
        Me.tbR1_Select.TabIndex = 264
        Me.tbR1_Select.TabStop = False
        Me.tbR1_Select.Text = "0.00"
        Me.tbR1_Select.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblR1_Select
        '
        Me.lblR1_Select.BackColor = System.Drawing.Color.Red
        Me.lblR1_Select.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblR1_Select.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR1_Select.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblR1_Select.Location = New System.Drawing.Point(605, 546)
        Me.lblR1_Select.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.lblR1_Select.Name = "lblR1_Select"
        Me.lblR1_Select.Size = New System.Drawing.Size(80, 20)
        Me.lblR1_Select.TabIndex = 263
        Me.lblR1_Select.Text = "R1 Selecção"
        Me.lblR1_Select.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbR1_085
        '
        Me.tbR1_085.BackColor = System.Drawing.Color.AliceBlue
        Me.tbR1_085.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR1_085.Location = New System.Drawing.Point(605, 525)
        Me.tbR1_085.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.tbR1_085.Name = "tbR1_085"
        Me.tbR1_085.ReadOnly = True
        Me.tbR1_085.Size = New System.Drawing.Size(80, 20)
        Me.tbR1_085.TabIndex = 262
        Me.tbR1_085.TabStop = False
        Me.tbR1_085.Text = "0.00"
        Me.tbR1_085.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblR1_085
        '
        Me.lblR1_085.BackColor = System.Drawing.Color.Gainsboro
        Me.lblR1_085.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblR1_085.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR1_085.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblR1_085.Location = New System.Drawing.Point(605, 505)
        Me.lblR1_085.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.lblR1_085.Name = "lblR1_085"
        Me.lblR1_085.Size = New System.Drawing.Size(80, 20)
        Me.lblR1_085.TabIndex = 261
        Me.lblR1_085.Text = "R1 -15%"
        Me.lblR1_085.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbR1_100
        '
        Me.tbR1_100.BackColor = System.Drawing.Color.AliceBlue
        Me.tbR1_100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR1_100.Location = New System.Drawing.Point(605, 484)
        Me.tbR1_100.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.tbR1_100.Name = "tbR1_100"
        Me.tbR1_100.ReadOnly = True
        Me.tbR1_100.Size = New System.Drawing.Size(80, 20)
        Me.tbR1_100.TabIndex = 260
        Me.tbR1_100.TabStop = False
        Me.tbR1_100.Text = "0.00"
        Me.tbR1_100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblR1_100
        '
        Me.lblR1_100.BackColor = System.Drawing.Color.Gainsboro
        Me.lblR1_100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblR1_100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR1_100.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblR1_100.Location = New System.Drawing.Point(605, 464)
        Me.lblR1_100.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.lblR1_100.Name = "lblR1_100"
        Me.lblR1_100.Size = New System.Drawing.Size(80, 20)
        Me.lblR1_100.TabIndex = 259
        Me.lblR1_100.Text = "R1 (W/m3)"
        Me.lblR1_100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbR1_115
        '
        Me.tbR1_115.BackColor = System.Drawing.Color.AliceBlue
        Me.tbR1_115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR1_115.Location = New System.Drawing.Point(605, 443)
        Me.tbR1_115.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.tbR1_115.Name = "tbR1_115"
        Me.tbR1_115.ReadOnly = True
        Me.tbR1_115.Size = New System.Drawing.Size(80, 20)
        Me.tbR1_115.TabIndex = 258
        Me.tbR1_115.TabStop = False
        Me.tbR1_115.Text = "0.00"
        Me.tbR1_115.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblR1_115
        '
        Me.lblR1_115.BackColor = System.Drawing.Color.Gainsboro
        Me.lblR1_115.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblR1_115.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR1_115.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblR1_115.Location = New System.Drawing.Point(605, 423)
        Me.lblR1_115.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.lblR1_115.Name = "lblR1_115"
        Me.lblR1_115.Size = New System.Drawing.Size(80, 20)
        Me.lblR1_115.TabIndex = 258
        Me.lblR1_115.Text = "R1 +15%"
        Me.lblR1_115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbEvaporador
        '
        Me.pbEvaporador.ImageLocation = ""
        Me.pbEvaporador.Location = New System.Drawing.Point(296, 406)
        Me.pbEvaporador.Name = "pbEvaporador"
        Me.pbEvaporador.Size = New System.Drawing.Size(300, 177)
        Me.pbEvaporador.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbEvaporador.TabIndex = 228
        Me.pbEvaporador.TabStop = False
        '
        'cbDensCarga2
        '
        Me.cbDensCarga2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDensCarga2.ForeColor = System.Drawing.Color.Black
        Me.cbDensCarga2.FormattingEnabled = True
        Me.cbDensCarga2.Location = New System.Drawing.Point(422, 144)
        Me.cbDensCarga2.Name = "cbDensCarga2"
        Me.cbDensCarga2.Size = New System.Drawing.Size(58, 23)
        Me.cbDensCarga2.TabIndex = 230
        '
        'c4bDadosEvaporador
        '
        Me.c4bDadosEvaporador.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.c4bDadosEvaporador.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4bDadosEvaporador.ForeColor = System.Drawing.Color.Navy
        Me.c4bDadosEvaporador.Location = New System.Drawing.Point(605, 630)
        Me.c4bDadosEvaporador.Name = "c4bDadosEvaporador"
        Me.c4bDadosEvaporador.Size = New System.Drawing.Size(232, 38)
        Me.c4bDadosEvaporador.TabIndex = 46
        Me.c4bDadosEvaporador.Text = "Evaporador"
        Me.c4bDadosEvaporador.UseVisualStyleBackColor = True
        '
        'c4Button1
        '
        Me.c4Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.c4Button1.BackColor = System.Drawing.Color.DarkBlue
        Me.c4Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Button1.ForeColor = System.Drawing.Color.Gold
        Me.c4Button1.Location = New System.Drawing.Point(107, 630)
        Me.c4Button1.Name = "c4Button1"
        Me.c4Button1.Size = New System.Drawing.Size(114, 38)
        Me.c4Button1.TabIndex = 47
        Me.c4Button1.Text = "Recomeçar"
        Me.c4Button1.UseVisualStyleBackColor = False
        '
        'CalCam4
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImage = My.Resources.Resources.CalcamBck
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1010, 680)
        Me.ControlBox = False
        Me.Controls.Add(Me.c4Button1)
        Me.Controls.Add(Me.gbTipoCamara)
        Me.Controls.Add(Me.c4bDadosEvaporador)
        Me.Controls.Add(Me.cbGamasSelect)
        Me.Controls.Add(Me.dgGamaSelect)
        Me.Controls.Add(Me.c4bVoltar)
        Me.Controls.Add(Me.c4bContinuar)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CalCam4"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CalCam4"
        CType(Me.dgGamaSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbEvaporador.ResumeLayout(False)
        Me.gbEvaporador.PerformLayout()
        Me.c4GroupBox2.ResumeLayout(False)
        Me.c4GroupBox2.PerformLayout()
        Me.gbTipoCamara.ResumeLayout(False)
        Me.gbTipoCamara.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbEvaporador, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
