Partial Class CalCam4
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(181, 81)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(15, 13)
        Me.Label32.TabIndex = 97
        Me.Label32.Text = "m"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(181, 101)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(15, 13)
        Me.Label31.TabIndex = 98
        Me.Label31.Text = "m"
        '
        'c4Label35
        '
        Me.c4Label35.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label35.ForeColor = System.Drawing.Color.Black
        Me.c4Label35.Location = New System.Drawing.Point(15, 142)
        Me.c4Label35.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label35.Name = "c4Label35"
        Me.c4Label35.Size = New System.Drawing.Size(87, 20)
        Me.c4Label35.TabIndex = 102
        Me.c4Label35.Text = "Volume Interior"
        Me.c4Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbVolumeInterior
        '
        Me.tbVolumeInterior.BackColor = System.Drawing.Color.AliceBlue
        Me.tbVolumeInterior.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbVolumeInterior.Location = New System.Drawing.Point(102, 142)
        Me.tbVolumeInterior.Margin = New System.Windows.Forms.Padding(0)
        Me.tbVolumeInterior.Name = "tbVolumeInterior"
        Me.tbVolumeInterior.ReadOnly = True
        Me.tbVolumeInterior.Size = New System.Drawing.Size(55, 20)
        Me.tbVolumeInterior.TabIndex = 101
        Me.tbVolumeInterior.TabStop = False
        Me.tbVolumeInterior.Text = "0.0"
        Me.tbVolumeInterior.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbAreaInterior
        '
        Me.tbAreaInterior.BackColor = System.Drawing.Color.AliceBlue
        Me.tbAreaInterior.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAreaInterior.Location = New System.Drawing.Point(102, 122)
        Me.tbAreaInterior.Margin = New System.Windows.Forms.Padding(0)
        Me.tbAreaInterior.Name = "tbAreaInterior"
        Me.tbAreaInterior.ReadOnly = True
        Me.tbAreaInterior.Size = New System.Drawing.Size(55, 20)
        Me.tbAreaInterior.TabIndex = 99
        Me.tbAreaInterior.TabStop = False
        Me.tbAreaInterior.Text = "0.0"
        Me.tbAreaInterior.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label34
        '
        Me.c4Label34.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label34.ForeColor = System.Drawing.Color.Black
        Me.c4Label34.Location = New System.Drawing.Point(15, 122)
        Me.c4Label34.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label34.Name = "c4Label34"
        Me.c4Label34.Size = New System.Drawing.Size(87, 20)
        Me.c4Label34.TabIndex = 100
        Me.c4Label34.Text = "Área Interior"
        Me.c4Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(160, 125)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(15, 13)
        Me.Label37.TabIndex = 103
        Me.Label37.Text = "m"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(160, 145)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(15, 13)
        Me.Label36.TabIndex = 104
        Me.Label36.Text = "m"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(172, 121)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(9, 9)
        Me.Label39.TabIndex = 105
        Me.Label39.Text = "2"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(172, 141)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(9, 9)
        Me.Label38.TabIndex = 106
        Me.Label38.Text = "3"
        '
        'c4Label45
        '
        Me.c4Label45.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label45.ForeColor = System.Drawing.Color.Black
        Me.c4Label45.Location = New System.Drawing.Point(15, 186)
        Me.c4Label45.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label45.Name = "c4Label45"
        Me.c4Label45.Size = New System.Drawing.Size(127, 20)
        Me.c4Label45.TabIndex = 110
        Me.c4Label45.Text = "Temperatura Final Média"
        Me.c4Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTempMediaFinal
        '
        Me.tbTempMediaFinal.BackColor = System.Drawing.Color.AliceBlue
        Me.tbTempMediaFinal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTempMediaFinal.Location = New System.Drawing.Point(142, 186)
        Me.tbTempMediaFinal.Margin = New System.Windows.Forms.Padding(0)
        Me.tbTempMediaFinal.Name = "tbTempMediaFinal"
        Me.tbTempMediaFinal.ReadOnly = True
        Me.tbTempMediaFinal.Size = New System.Drawing.Size(34, 20)
        Me.tbTempMediaFinal.TabIndex = 109
        Me.tbTempMediaFinal.TabStop = False
        Me.tbTempMediaFinal.Text = "0.0"
        Me.tbTempMediaFinal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbTempEntrada
        '
        Me.tbTempEntrada.BackColor = System.Drawing.Color.AliceBlue
        Me.tbTempEntrada.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTempEntrada.Location = New System.Drawing.Point(142, 166)
        Me.tbTempEntrada.Margin = New System.Windows.Forms.Padding(0)
        Me.tbTempEntrada.Name = "tbTempEntrada"
        Me.tbTempEntrada.ReadOnly = True
        Me.tbTempEntrada.Size = New System.Drawing.Size(34, 20)
        Me.tbTempEntrada.TabIndex = 107
        Me.tbTempEntrada.TabStop = False
        Me.tbTempEntrada.Text = "0.0"
        Me.tbTempEntrada.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label44
        '
        Me.c4Label44.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label44.ForeColor = System.Drawing.Color.Black
        Me.c4Label44.Location = New System.Drawing.Point(15, 166)
        Me.c4Label44.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label44.Name = "c4Label44"
        Me.c4Label44.Size = New System.Drawing.Size(127, 20)
        Me.c4Label44.TabIndex = 108
        Me.c4Label44.Text = "Temperatura Entrada"
        Me.c4Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(178, 169)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(19, 14)
        Me.Label43.TabIndex = 111
        Me.Label43.Text = "ºC"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(178, 189)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(19, 14)
        Me.Label42.TabIndex = 112
        Me.Label42.Text = "ºC"
        '
        'c4Label53
        '
        Me.c4Label53.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label53.ForeColor = System.Drawing.Color.Black
        Me.c4Label53.Location = New System.Drawing.Point(15, 250)
        Me.c4Label53.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label53.Name = "c4Label53"
        Me.c4Label53.Size = New System.Drawing.Size(167, 20)
        Me.c4Label53.TabIndex = 120
        Me.c4Label53.Text = "Embalagem"
        Me.c4Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbIluminacao
        '
        Me.tbIluminacao.BackColor = System.Drawing.Color.AliceBlue
        Me.tbIluminacao.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbIluminacao.Location = New System.Drawing.Point(182, 290)
        Me.tbIluminacao.Margin = New System.Windows.Forms.Padding(0)
        Me.tbIluminacao.Name = "tbIluminacao"
        Me.tbIluminacao.ReadOnly = True
        Me.tbIluminacao.Size = New System.Drawing.Size(62, 20)
        Me.tbIluminacao.TabIndex = 121
        Me.tbIluminacao.TabStop = False
        Me.tbIluminacao.Text = "0.0"
        Me.tbIluminacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbEmbalagem
        '
        Me.tbEmbalagem.BackColor = System.Drawing.Color.AliceBlue
        Me.tbEmbalagem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbEmbalagem.Location = New System.Drawing.Point(182, 250)
        Me.tbEmbalagem.Margin = New System.Windows.Forms.Padding(0)
        Me.tbEmbalagem.Name = "tbEmbalagem"
        Me.tbEmbalagem.ReadOnly = True
        Me.tbEmbalagem.Size = New System.Drawing.Size(62, 20)
        Me.tbEmbalagem.TabIndex = 119
        Me.tbEmbalagem.TabStop = False
        Me.tbEmbalagem.Text = " "
        Me.tbEmbalagem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label52
        '
        Me.c4Label52.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label52.ForeColor = System.Drawing.Color.Black
        Me.c4Label52.Location = New System.Drawing.Point(15, 230)
        Me.c4Label52.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label52.Name = "c4Label52"
        Me.c4Label52.Size = New System.Drawing.Size(167, 20)
        Me.c4Label52.TabIndex = 118
        Me.c4Label52.Text = "Renovações Automáticas"
        Me.c4Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'c4Label51
        '
        Me.c4Label51.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label51.ForeColor = System.Drawing.Color.Black
        Me.c4Label51.Location = New System.Drawing.Point(15, 290)
        Me.c4Label51.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label51.Name = "c4Label51"
        Me.c4Label51.Size = New System.Drawing.Size(167, 20)
        Me.c4Label51.TabIndex = 122
        Me.c4Label51.Text = "Iluminação"
        Me.c4Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbPotenciaMaq
        '
        Me.tbPotenciaMaq.BackColor = System.Drawing.Color.AliceBlue
        Me.tbPotenciaMaq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPotenciaMaq.Location = New System.Drawing.Point(182, 310)
        Me.tbPotenciaMaq.Margin = New System.Windows.Forms.Padding(0)
        Me.tbPotenciaMaq.Name = "tbPotenciaMaq"
        Me.tbPotenciaMaq.ReadOnly = True
        Me.tbPotenciaMaq.Size = New System.Drawing.Size(62, 20)
        Me.tbPotenciaMaq.TabIndex = 123
        Me.tbPotenciaMaq.TabStop = False
        Me.tbPotenciaMaq.Text = "0.0"
        Me.tbPotenciaMaq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbRenovacoesAuto
        '
        Me.tbRenovacoesAuto.BackColor = System.Drawing.Color.AliceBlue
        Me.tbRenovacoesAuto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbRenovacoesAuto.Location = New System.Drawing.Point(182, 230)
        Me.tbRenovacoesAuto.Margin = New System.Windows.Forms.Padding(0)
        Me.tbRenovacoesAuto.Name = "tbRenovacoesAuto"
        Me.tbRenovacoesAuto.ReadOnly = True
        Me.tbRenovacoesAuto.Size = New System.Drawing.Size(62, 20)
        Me.tbRenovacoesAuto.TabIndex = 117
        Me.tbRenovacoesAuto.TabStop = False
        Me.tbRenovacoesAuto.Text = "0"
        Me.tbRenovacoesAuto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label50
        '
        Me.c4Label50.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label50.ForeColor = System.Drawing.Color.Black
        Me.c4Label50.Location = New System.Drawing.Point(15, 310)
        Me.c4Label50.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label50.Name = "c4Label50"
        Me.c4Label50.Size = New System.Drawing.Size(167, 20)
        Me.c4Label50.TabIndex = 124
        Me.c4Label50.Text = "Potência Máquinas/Extra"
        Me.c4Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbArRenovacao
        '
        Me.tbArRenovacao.BackColor = System.Drawing.Color.AliceBlue
        Me.tbArRenovacao.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbArRenovacao.Location = New System.Drawing.Point(182, 210)
        Me.tbArRenovacao.Margin = New System.Windows.Forms.Padding(0)
        Me.tbArRenovacao.Name = "tbArRenovacao"
        Me.tbArRenovacao.ReadOnly = True
        Me.tbArRenovacao.Size = New System.Drawing.Size(77, 20)
        Me.tbArRenovacao.TabIndex = 115
        Me.tbArRenovacao.TabStop = False
        Me.tbArRenovacao.Text = " "
        Me.tbArRenovacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbFuncMotovent
        '
        Me.tbFuncMotovent.BackColor = System.Drawing.Color.AliceBlue
        Me.tbFuncMotovent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFuncMotovent.Location = New System.Drawing.Point(182, 330)
        Me.tbFuncMotovent.Margin = New System.Windows.Forms.Padding(0)
        Me.tbFuncMotovent.Name = "tbFuncMotovent"
        Me.tbFuncMotovent.ReadOnly = True
        Me.tbFuncMotovent.Size = New System.Drawing.Size(62, 20)
        Me.tbFuncMotovent.TabIndex = 125
        Me.tbFuncMotovent.TabStop = False
        Me.tbFuncMotovent.Text = "0"
        Me.tbFuncMotovent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label49
        '
        Me.c4Label49.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label49.ForeColor = System.Drawing.Color.Black
        Me.c4Label49.Location = New System.Drawing.Point(15, 210)
        Me.c4Label49.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label49.Name = "c4Label49"
        Me.c4Label49.Size = New System.Drawing.Size(167, 20)
        Me.c4Label49.TabIndex = 116
        Me.c4Label49.Text = "Ar de Renovação"
        Me.c4Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'c4Label48
        '
        Me.c4Label48.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label48.ForeColor = System.Drawing.Color.Black
        Me.c4Label48.Location = New System.Drawing.Point(15, 330)
        Me.c4Label48.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label48.Name = "c4Label48"
        Me.c4Label48.Size = New System.Drawing.Size(167, 20)
        Me.c4Label48.TabIndex = 126
        Me.c4Label48.Text = "Funcionamento Motoventiladores"
        Me.c4Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'c4Label47
        '
        Me.c4Label47.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.c4Label47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label47.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label47.ForeColor = System.Drawing.Color.White
        Me.c4Label47.Location = New System.Drawing.Point(15, 370)
        Me.c4Label47.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label47.Name = "c4Label47"
        Me.c4Label47.Size = New System.Drawing.Size(167, 20)
        Me.c4Label47.TabIndex = 130
        Me.c4Label47.Text = "Balanço Térmico"
        Me.c4Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbFuncCompressor
        '
        Me.tbFuncCompressor.BackColor = System.Drawing.Color.AliceBlue
        Me.tbFuncCompressor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFuncCompressor.Location = New System.Drawing.Point(182, 350)
        Me.tbFuncCompressor.Margin = New System.Windows.Forms.Padding(0)
        Me.tbFuncCompressor.Name = "tbFuncCompressor"
        Me.tbFuncCompressor.ReadOnly = True
        Me.tbFuncCompressor.Size = New System.Drawing.Size(62, 20)
        Me.tbFuncCompressor.TabIndex = 127
        Me.tbFuncCompressor.TabStop = False
        Me.tbFuncCompressor.Text = "0"
        Me.tbFuncCompressor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbBalancoTermico
        '
        Me.tbBalancoTermico.BackColor = System.Drawing.Color.AliceBlue
        Me.tbBalancoTermico.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbBalancoTermico.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.tbBalancoTermico.Location = New System.Drawing.Point(181, 369)
        Me.tbBalancoTermico.Margin = New System.Windows.Forms.Padding(0)
        Me.tbBalancoTermico.Name = "tbBalancoTermico"
        Me.tbBalancoTermico.ReadOnly = True
        Me.tbBalancoTermico.Size = New System.Drawing.Size(82, 21)
        Me.tbBalancoTermico.TabIndex = 129
        Me.tbBalancoTermico.TabStop = False
        Me.tbBalancoTermico.Text = "0.00"
        Me.tbBalancoTermico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label46
        '
        Me.c4Label46.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label46.ForeColor = System.Drawing.Color.Black
        Me.c4Label46.Location = New System.Drawing.Point(15, 350)
        Me.c4Label46.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label46.Name = "c4Label46"
        Me.c4Label46.Size = New System.Drawing.Size(167, 20)
        Me.c4Label46.TabIndex = 128
        Me.c4Label46.Text = "Funcionamento Compressor"
        Me.c4Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'c4Label40
        '
        Me.c4Label40.AutoSize = True
        Me.c4Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label40.Location = New System.Drawing.Point(246, 293)
        Me.c4Label40.Name = "c4Label40"
        Me.c4Label40.Size = New System.Drawing.Size(76, 13)
        Me.c4Label40.TabIndex = 131
        Me.c4Label40.Text = "W/m  de chão"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(270, 288)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(9, 9)
        Me.Label41.TabIndex = 132
        Me.Label41.Text = "2"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(246, 313)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(24, 13)
        Me.Label54.TabIndex = 133
        Me.Label54.Text = "kW"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label55.Location = New System.Drawing.Point(265, 374)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(19, 13)
        Me.Label55.TabIndex = 134
        Me.Label55.Text = "W"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(246, 333)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(13, 13)
        Me.Label56.TabIndex = 135
        Me.Label56.Text = "h"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(246, 352)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(13, 13)
        Me.Label57.TabIndex = 136
        Me.Label57.Text = "h"
        '
        'tbMargem
        '
        Me.tbMargem.BackColor = System.Drawing.Color.GhostWhite
        Me.tbMargem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMargem.Location = New System.Drawing.Point(182, 391)
        Me.tbMargem.Margin = New System.Windows.Forms.Padding(0)
        Me.tbMargem.MaxLength = 3
        Me.tbMargem.Name = "tbMargem"
        Me.tbMargem.Size = New System.Drawing.Size(26, 20)
        Me.tbMargem.TabIndex = 137
        Me.tbMargem.Text = "0"
        Me.tbMargem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label59
        '
        Me.c4Label59.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label59.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label59.ForeColor = System.Drawing.Color.Black
        Me.c4Label59.Location = New System.Drawing.Point(121, 391)
        Me.c4Label59.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label59.Name = "c4Label59"
        Me.c4Label59.Size = New System.Drawing.Size(61, 20)
        Me.c4Label59.TabIndex = 138
        Me.c4Label59.Text = "Margem"
        Me.c4Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(210, 394)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(15, 13)
        Me.Label58.TabIndex = 139
        Me.Label58.Text = "%"
        '
        'c4Label71
        '
        Me.c4Label71.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label71.ForeColor = System.Drawing.Color.Black
        Me.c4Label71.Location = New System.Drawing.Point(338, 83)
        Me.c4Label71.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label71.Name = "c4Label71"
        Me.c4Label71.Size = New System.Drawing.Size(145, 20)
        Me.c4Label71.TabIndex = 145
        Me.c4Label71.Text = "Produto"
        Me.c4Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbCapacidadeArmazenagem
        '
        Me.tbCapacidadeArmazenagem.BackColor = System.Drawing.Color.AliceBlue
        Me.tbCapacidadeArmazenagem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCapacidadeArmazenagem.Location = New System.Drawing.Point(483, 103)
        Me.tbCapacidadeArmazenagem.Margin = New System.Windows.Forms.Padding(0)
        Me.tbCapacidadeArmazenagem.Name = "tbCapacidadeArmazenagem"
        Me.tbCapacidadeArmazenagem.ReadOnly = True
        Me.tbCapacidadeArmazenagem.Size = New System.Drawing.Size(62, 20)
        Me.tbCapacidadeArmazenagem.TabIndex = 146
        Me.tbCapacidadeArmazenagem.TabStop = False
        Me.tbCapacidadeArmazenagem.Text = "0.0"
        Me.tbCapacidadeArmazenagem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbProduto
        '
        Me.tbProduto.BackColor = System.Drawing.Color.AliceBlue
        Me.tbProduto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbProduto.Location = New System.Drawing.Point(483, 83)
        Me.tbProduto.Margin = New System.Windows.Forms.Padding(0)
        Me.tbProduto.Name = "tbProduto"
        Me.tbProduto.ReadOnly = True
        Me.tbProduto.Size = New System.Drawing.Size(96, 20)
        Me.tbProduto.TabIndex = 144
        Me.tbProduto.TabStop = False
        Me.tbProduto.Text = " "
        Me.tbProduto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label70
        '
        Me.c4Label70.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label70.ForeColor = System.Drawing.Color.Black
        Me.c4Label70.Location = New System.Drawing.Point(338, 63)
        Me.c4Label70.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label70.Name = "c4Label70"
        Me.c4Label70.Size = New System.Drawing.Size(145, 20)
        Me.c4Label70.TabIndex = 143
        Me.c4Label70.Text = "Serviço"
        Me.c4Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'c4Label69
        '
        Me.c4Label69.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label69.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label69.ForeColor = System.Drawing.Color.Black
        Me.c4Label69.Location = New System.Drawing.Point(338, 103)
        Me.c4Label69.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label69.Name = "c4Label69"
        Me.c4Label69.Size = New System.Drawing.Size(145, 20)
        Me.c4Label69.TabIndex = 147
        Me.c4Label69.Text = "Capacidade Armazenagem"
        Me.c4Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbEntDia
        '
        Me.tbEntDia.BackColor = System.Drawing.Color.AliceBlue
        Me.tbEntDia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbEntDia.Location = New System.Drawing.Point(483, 123)
        Me.tbEntDia.Margin = New System.Windows.Forms.Padding(0)
        Me.tbEntDia.Name = "tbEntDia"
        Me.tbEntDia.ReadOnly = True
        Me.tbEntDia.Size = New System.Drawing.Size(62, 20)
        Me.tbEntDia.TabIndex = 148
        Me.tbEntDia.TabStop = False
        Me.tbEntDia.Text = "0.0"
        Me.tbEntDia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbServico
        '
        Me.tbServico.BackColor = System.Drawing.Color.AliceBlue
        Me.tbServico.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbServico.Location = New System.Drawing.Point(483, 63)
        Me.tbServico.Margin = New System.Windows.Forms.Padding(0)
        Me.tbServico.Name = "tbServico"
        Me.tbServico.ReadOnly = True
        Me.tbServico.Size = New System.Drawing.Size(82, 20)
        Me.tbServico.TabIndex = 142
        Me.tbServico.TabStop = False
        Me.tbServico.Text = " "
        Me.tbServico.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label68
        '
        Me.c4Label68.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label68.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label68.ForeColor = System.Drawing.Color.Black
        Me.c4Label68.Location = New System.Drawing.Point(338, 123)
        Me.c4Label68.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label68.Name = "c4Label68"
        Me.c4Label68.Size = New System.Drawing.Size(145, 20)
        Me.c4Label68.TabIndex = 149
        Me.c4Label68.Text = "Entrada Diária"
        Me.c4Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbGas
        '
        Me.tbGas.BackColor = System.Drawing.Color.AliceBlue
        Me.tbGas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGas.Location = New System.Drawing.Point(483, 43)
        Me.tbGas.Margin = New System.Windows.Forms.Padding(0)
        Me.tbGas.Name = "tbGas"
        Me.tbGas.ReadOnly = True
        Me.tbGas.Size = New System.Drawing.Size(82, 20)
        Me.tbGas.TabIndex = 140
        Me.tbGas.TabStop = False
        Me.tbGas.Text = " "
        Me.tbGas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbDensCarga
        '
        Me.tbDensCarga.BackColor = System.Drawing.Color.AliceBlue
        Me.tbDensCarga.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDensCarga.Location = New System.Drawing.Point(483, 143)
        Me.tbDensCarga.Margin = New System.Windows.Forms.Padding(0)
        Me.tbDensCarga.Name = "tbDensCarga"
        Me.tbDensCarga.ReadOnly = True
        Me.tbDensCarga.Size = New System.Drawing.Size(62, 20)
        Me.tbDensCarga.TabIndex = 150
        Me.tbDensCarga.TabStop = False
        Me.tbDensCarga.Text = "0.0"
        Me.tbDensCarga.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label67
        '
        Me.c4Label67.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label67.ForeColor = System.Drawing.Color.Black
        Me.c4Label67.Location = New System.Drawing.Point(338, 43)
        Me.c4Label67.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label67.Name = "c4Label67"
        Me.c4Label67.Size = New System.Drawing.Size(145, 20)
        Me.c4Label67.TabIndex = 141
        Me.c4Label67.Text = "Gás"
        Me.c4Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'c4Label66
        '
        Me.c4Label66.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label66.ForeColor = System.Drawing.Color.Black
        Me.c4Label66.Location = New System.Drawing.Point(338, 143)
        Me.c4Label66.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label66.Name = "c4Label66"
        Me.c4Label66.Size = New System.Drawing.Size(145, 20)
        Me.c4Label66.TabIndex = 151
        Me.c4Label66.Text = "Densidade de Carga"
        Me.c4Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbFactCarga
        '
        Me.tbFactCarga.BackColor = System.Drawing.Color.AliceBlue
        Me.tbFactCarga.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFactCarga.Location = New System.Drawing.Point(483, 163)
        Me.tbFactCarga.Margin = New System.Windows.Forms.Padding(0)
        Me.tbFactCarga.Name = "tbFactCarga"
        Me.tbFactCarga.ReadOnly = True
        Me.tbFactCarga.Size = New System.Drawing.Size(62, 20)
        Me.tbFactCarga.TabIndex = 152
        Me.tbFactCarga.TabStop = False
        Me.tbFactCarga.Text = "0.0"
        Me.tbFactCarga.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label65
        '
        Me.c4Label65.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label65.ForeColor = System.Drawing.Color.Black
        Me.c4Label65.Location = New System.Drawing.Point(338, 163)
        Me.c4Label65.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label65.Name = "c4Label65"
        Me.c4Label65.Size = New System.Drawing.Size(145, 20)
        Me.c4Label65.TabIndex = 153
        Me.c4Label65.Text = "Factor de Carga"
        Me.c4Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(546, 106)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(19, 13)
        Me.Label64.TabIndex = 154
        Me.Label64.Text = "kg"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(546, 126)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(19, 13)
        Me.Label62.TabIndex = 156
        Me.Label62.Text = "kg"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(546, 146)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(32, 13)
        Me.Label61.TabIndex = 157
        Me.Label61.Text = "kg/m"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(574, 141)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(9, 9)
        Me.Label63.TabIndex = 159
        Me.Label63.Text = "3"
        '
        'tbQuantCongelar
        '
        Me.tbQuantCongelar.BackColor = System.Drawing.Color.AliceBlue
        Me.tbQuantCongelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbQuantCongelar.Location = New System.Drawing.Point(483, 183)
        Me.tbQuantCongelar.Margin = New System.Windows.Forms.Padding(0)
        Me.tbQuantCongelar.Name = "tbQuantCongelar"
        Me.tbQuantCongelar.ReadOnly = True
        Me.tbQuantCongelar.Size = New System.Drawing.Size(62, 20)
        Me.tbQuantCongelar.TabIndex = 160
        Me.tbQuantCongelar.TabStop = False
        Me.tbQuantCongelar.Text = "0.0"
        Me.tbQuantCongelar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label78
        '
        Me.c4Label78.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label78.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label78.ForeColor = System.Drawing.Color.Black
        Me.c4Label78.Location = New System.Drawing.Point(338, 183)
        Me.c4Label78.Margin = New System.Windows.Forms.Padding(0)
        Me.c4Label78.Name = "c4Label78"
        Me.c4Label78.Size = New System.Drawing.Size(145, 20)
        Me.c4Label78.TabIndex = 161
        Me.c4Label78.Text = "Quantidade para Congelar"
        Me.c4Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbQuantCiclo
        '
        Me.tbQuantCiclo.BackColor = System.Drawing.Color.AliceBlue
        Me.tbQuantCiclo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbQuantCiclo.Location = New System.Drawing.Point(483, 203)
        Me.tbQuantCiclo.Margin = New System.Windows.Forms.Padding(0)
        Me.tbQuantCiclo.Name = "tbQuantCiclo"
        Me.tbQuantCiclo.ReadOnly = True
        Me.tbQuantCiclo.Size = New System.Drawing.Size(62, 20)
        Me.tbQuantCiclo.TabIndex = 162
        Me.tbQuantCiclo.TabStop = False
        Me.tbQuantCiclo.Text = "0.0"
        Me.tbQuantCiclo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label77
        '
        Me.c4Label77.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label77.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label77.ForeColor = System.Drawing.Color.Black
        Me.c4Label77.Location = New System.Drawing.Point(338, 203)
        Me.c4Label77.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label77.Name = "c4Label77"
        Me.c4Label77.Size = New System.Drawing.Size(145, 20)
        Me.c4Label77.TabIndex = 163
        Me.c4Label77.Text = "Quantidade por Ciclo"
        Me.c4Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbDuracaoCiclo
        '
        Me.tbDuracaoCiclo.BackColor = System.Drawing.Color.AliceBlue
        Me.tbDuracaoCiclo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDuracaoCiclo.Location = New System.Drawing.Point(483, 223)
        Me.tbDuracaoCiclo.Margin = New System.Windows.Forms.Padding(0)
        Me.tbDuracaoCiclo.Name = "tbDuracaoCiclo"
        Me.tbDuracaoCiclo.ReadOnly = True
        Me.tbDuracaoCiclo.Size = New System.Drawing.Size(62, 20)
        Me.tbDuracaoCiclo.TabIndex = 164
        Me.tbDuracaoCiclo.TabStop = False
        Me.tbDuracaoCiclo.Text = "0"
        Me.tbDuracaoCiclo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label76
        '
        Me.c4Label76.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label76.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label76.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label76.ForeColor = System.Drawing.Color.Black
        Me.c4Label76.Location = New System.Drawing.Point(338, 223)
        Me.c4Label76.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label76.Name = "c4Label76"
        Me.c4Label76.Size = New System.Drawing.Size(145, 20)
        Me.c4Label76.TabIndex = 165
        Me.c4Label76.Text = "Duração do Ciclo"
        Me.c4Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbPercentEmbPesoTotal
        '
        Me.tbPercentEmbPesoTotal.BackColor = System.Drawing.Color.AliceBlue
        Me.tbPercentEmbPesoTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPercentEmbPesoTotal.Location = New System.Drawing.Point(211, 270)
        Me.tbPercentEmbPesoTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.tbPercentEmbPesoTotal.Name = "tbPercentEmbPesoTotal"
        Me.tbPercentEmbPesoTotal.ReadOnly = True
        Me.tbPercentEmbPesoTotal.Size = New System.Drawing.Size(45, 20)
        Me.tbPercentEmbPesoTotal.TabIndex = 166
        Me.tbPercentEmbPesoTotal.TabStop = False
        Me.tbPercentEmbPesoTotal.Text = "0"
        Me.tbPercentEmbPesoTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label75
        '
        Me.c4Label75.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label75.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label75.ForeColor = System.Drawing.Color.Black
        Me.c4Label75.Location = New System.Drawing.Point(15, 270)
        Me.c4Label75.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label75.Name = "c4Label75"
        Me.c4Label75.Size = New System.Drawing.Size(196, 20)
        Me.c4Label75.TabIndex = 167
        Me.c4Label75.Text = "% Embalagem s/ Peso Total do Produto"
        Me.c4Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(546, 186)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(19, 13)
        Me.Label74.TabIndex = 168
        Me.Label74.Text = "kg"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(546, 206)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(19, 13)
        Me.Label73.TabIndex = 169
        Me.Label73.Text = "kg"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(546, 226)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(13, 13)
        Me.Label72.TabIndex = 170
        Me.Label72.Text = "h"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(258, 273)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(15, 13)
        Me.Label60.TabIndex = 171
        Me.Label60.Text = "%"
        '
        'c4Label88
        '
        Me.c4Label88.BackColor = System.Drawing.Color.LightSteelBlue
        Me.c4Label88.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label88.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label88.ForeColor = System.Drawing.Color.Black
        Me.c4Label88.Location = New System.Drawing.Point(122, 421)
        Me.c4Label88.Margin = New System.Windows.Forms.Padding(3, 0, 0, 3)
        Me.c4Label88.Name = "c4Label88"
        Me.c4Label88.Size = New System.Drawing.Size(166, 20)
        Me.c4Label88.TabIndex = 194
        Me.c4Label88.Text = "Isolamento"
        Me.c4Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbIsolamentoSul
        '
        Me.tbIsolamentoSul.BackColor = System.Drawing.Color.AliceBlue
        Me.tbIsolamentoSul.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbIsolamentoSul.Location = New System.Drawing.Point(121, 484)
        Me.tbIsolamentoSul.Margin = New System.Windows.Forms.Padding(0)
        Me.tbIsolamentoSul.Name = "tbIsolamentoSul"
        Me.tbIsolamentoSul.ReadOnly = True
        Me.tbIsolamentoSul.Size = New System.Drawing.Size(130, 20)
        Me.tbIsolamentoSul.TabIndex = 179
        Me.tbIsolamentoSul.TabStop = False
        Me.tbIsolamentoSul.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c4Label87
        '
        Me.c4Label87.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label87.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label87.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label87.ForeColor = System.Drawing.Color.Black
        Me.c4Label87.Location = New System.Drawing.Point(15, 484)
        Me.c4Label87.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label87.Name = "c4Label87"
        Me.c4Label87.Size = New System.Drawing.Size(66, 20)
        Me.c4Label87.TabIndex = 180
        Me.c4Label87.Text = "Sul"
        Me.c4Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c4Label86
        '
        Me.c4Label86.BackColor = System.Drawing.Color.LightSteelBlue
        Me.c4Label86.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label86.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
