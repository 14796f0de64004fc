Partial Public Class CalCam4
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()

        '
        'c4Label86
        '
        Me.c4Label86.ForeColor = System.Drawing.Color.Black
        Me.c4Label86.Location = New System.Drawing.Point(121, 444)
        Me.c4Label86.Margin = New System.Windows.Forms.Padding(0)
        Me.c4Label86.Name = "c4Label86"
        Me.c4Label86.Size = New System.Drawing.Size(130, 20)
        Me.c4Label86.TabIndex = 195
        Me.c4Label86.Text = "Tipo"
        Me.c4Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTempOeste
        '
        Me.tbTempOeste.BackColor = System.Drawing.Color.AliceBlue
        Me.tbTempOeste.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTempOeste.Location = New System.Drawing.Point(81, 504)
        Me.tbTempOeste.Margin = New System.Windows.Forms.Padding(0)
        Me.tbTempOeste.Name = "tbTempOeste"
        Me.tbTempOeste.ReadOnly = True
        Me.tbTempOeste.Size = New System.Drawing.Size(40, 20)
        Me.tbTempOeste.TabIndex = 181
        Me.tbTempOeste.TabStop = False
        Me.tbTempOeste.Text = "0.00"
        Me.tbTempOeste.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbTempSul
        '
        Me.tbTempSul.BackColor = System.Drawing.Color.AliceBlue
        Me.tbTempSul.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTempSul.Location = New System.Drawing.Point(81, 484)
        Me.tbTempSul.Margin = New System.Windows.Forms.Padding(0)
        Me.tbTempSul.Name = "tbTempSul"
        Me.tbTempSul.ReadOnly = True
        Me.tbTempSul.Size = New System.Drawing.Size(40, 20)
        Me.tbTempSul.TabIndex = 178
        Me.tbTempSul.TabStop = False
        Me.tbTempSul.Text = "0.00"
        Me.tbTempSul.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbIsolamentoOeste
        '
        Me.tbIsolamentoOeste.BackColor = System.Drawing.Color.AliceBlue
        Me.tbIsolamentoOeste.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbIsolamentoOeste.Location = New System.Drawing.Point(121, 504)
        Me.tbIsolamentoOeste.Margin = New System.Windows.Forms.Padding(0)
        Me.tbIsolamentoOeste.Name = "tbIsolamentoOeste"
        Me.tbIsolamentoOeste.ReadOnly = True
        Me.tbIsolamentoOeste.Size = New System.Drawing.Size(130, 20)
        Me.tbIsolamentoOeste.TabIndex = 182
        Me.tbIsolamentoOeste.TabStop = False
        Me.tbIsolamentoOeste.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c4Label85
        '
        Me.c4Label85.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label85.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label85.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label85.ForeColor = System.Drawing.Color.Black
        Me.c4Label85.Location = New System.Drawing.Point(15, 464)
        Me.c4Label85.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label85.Name = "c4Label85"
        Me.c4Label85.Size = New System.Drawing.Size(66, 20)
        Me.c4Label85.TabIndex = 177
        Me.c4Label85.Text = "Norte"
        Me.c4Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c4Label84
        '
        Me.c4Label84.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label84.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label84.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label84.ForeColor = System.Drawing.Color.Black
        Me.c4Label84.Location = New System.Drawing.Point(15, 504)
        Me.c4Label84.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label84.Name = "c4Label84"
        Me.c4Label84.Size = New System.Drawing.Size(66, 20)
        Me.c4Label84.TabIndex = 183
        Me.c4Label84.Text = "Oeste"
        Me.c4Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbIsolamentoNorte
        '
        Me.tbIsolamentoNorte.BackColor = System.Drawing.Color.AliceBlue
        Me.tbIsolamentoNorte.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbIsolamentoNorte.Location = New System.Drawing.Point(121, 464)
        Me.tbIsolamentoNorte.Margin = New System.Windows.Forms.Padding(0)
        Me.tbIsolamentoNorte.Name = "tbIsolamentoNorte"
        Me.tbIsolamentoNorte.ReadOnly = True
        Me.tbIsolamentoNorte.Size = New System.Drawing.Size(130, 20)
        Me.tbIsolamentoNorte.TabIndex = 176
        Me.tbIsolamentoNorte.TabStop = False
        Me.tbIsolamentoNorte.Text = "Poliuretano - 40 Kg/m3"
        Me.tbIsolamentoNorte.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbTempEste
        '
        Me.tbTempEste.BackColor = System.Drawing.Color.AliceBlue
        Me.tbTempEste.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTempEste.Location = New System.Drawing.Point(81, 524)
        Me.tbTempEste.Margin = New System.Windows.Forms.Padding(0)
        Me.tbTempEste.Name = "tbTempEste"
        Me.tbTempEste.ReadOnly = True
        Me.tbTempEste.Size = New System.Drawing.Size(40, 20)
        Me.tbTempEste.TabIndex = 184
        Me.tbTempEste.TabStop = False
        Me.tbTempEste.Text = "0.00"
        Me.tbTempEste.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbTempNorte
        '
        Me.tbTempNorte.BackColor = System.Drawing.Color.AliceBlue
        Me.tbTempNorte.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTempNorte.Location = New System.Drawing.Point(81, 464)
        Me.tbTempNorte.Margin = New System.Windows.Forms.Padding(0)
        Me.tbTempNorte.Name = "tbTempNorte"
        Me.tbTempNorte.ReadOnly = True
        Me.tbTempNorte.Size = New System.Drawing.Size(40, 20)
        Me.tbTempNorte.TabIndex = 175
        Me.tbTempNorte.TabStop = False
        Me.tbTempNorte.Text = "0.00"
        Me.tbTempNorte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbIsolamentoEste
        '
        Me.tbIsolamentoEste.BackColor = System.Drawing.Color.AliceBlue
        Me.tbIsolamentoEste.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbIsolamentoEste.Location = New System.Drawing.Point(121, 524)
        Me.tbIsolamentoEste.Margin = New System.Windows.Forms.Padding(0)
        Me.tbIsolamentoEste.Name = "tbIsolamentoEste"
        Me.tbIsolamentoEste.ReadOnly = True
        Me.tbIsolamentoEste.Size = New System.Drawing.Size(130, 20)
        Me.tbIsolamentoEste.TabIndex = 185
        Me.tbIsolamentoEste.TabStop = False
        Me.tbIsolamentoEste.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c4Label83
        '
        Me.c4Label83.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label83.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label83.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label83.ForeColor = System.Drawing.Color.Black
        Me.c4Label83.Location = New System.Drawing.Point(15, 524)
        Me.c4Label83.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label83.Name = "c4Label83"
        Me.c4Label83.Size = New System.Drawing.Size(66, 20)
        Me.c4Label83.TabIndex = 186
        Me.c4Label83.Text = "Este"
        Me.c4Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTempInterior
        '
        Me.tbTempInterior.BackColor = System.Drawing.Color.AliceBlue
        Me.tbTempInterior.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTempInterior.Location = New System.Drawing.Point(81, 444)
        Me.tbTempInterior.Margin = New System.Windows.Forms.Padding(0)
        Me.tbTempInterior.Name = "tbTempInterior"
        Me.tbTempInterior.ReadOnly = True
        Me.tbTempInterior.Size = New System.Drawing.Size(40, 20)
        Me.tbTempInterior.TabIndex = 172
        Me.tbTempInterior.TabStop = False
        Me.tbTempInterior.Text = "0.00"
        Me.tbTempInterior.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbTempTecto
        '
        Me.tbTempTecto.BackColor = System.Drawing.Color.AliceBlue
        Me.tbTempTecto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTempTecto.Location = New System.Drawing.Point(81, 544)
        Me.tbTempTecto.Margin = New System.Windows.Forms.Padding(0)
        Me.tbTempTecto.Name = "tbTempTecto"
        Me.tbTempTecto.ReadOnly = True
        Me.tbTempTecto.Size = New System.Drawing.Size(40, 20)
        Me.tbTempTecto.TabIndex = 187
        Me.tbTempTecto.TabStop = False
        Me.tbTempTecto.Text = "0.00"
        Me.tbTempTecto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label82
        '
        Me.c4Label82.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label82.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label82.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label82.ForeColor = System.Drawing.Color.Black
        Me.c4Label82.Location = New System.Drawing.Point(15, 444)
        Me.c4Label82.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label82.Name = "c4Label82"
        Me.c4Label82.Size = New System.Drawing.Size(66, 20)
        Me.c4Label82.TabIndex = 174
        Me.c4Label82.Text = "Interior"
        Me.c4Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbIsolamentoTecto
        '
        Me.tbIsolamentoTecto.BackColor = System.Drawing.Color.AliceBlue
        Me.tbIsolamentoTecto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbIsolamentoTecto.Location = New System.Drawing.Point(121, 544)
        Me.tbIsolamentoTecto.Margin = New System.Windows.Forms.Padding(0)
        Me.tbIsolamentoTecto.Name = "tbIsolamentoTecto"
        Me.tbIsolamentoTecto.ReadOnly = True
        Me.tbIsolamentoTecto.Size = New System.Drawing.Size(130, 20)
        Me.tbIsolamentoTecto.TabIndex = 188
        Me.tbIsolamentoTecto.TabStop = False
        Me.tbIsolamentoTecto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c4Label81
        '
        Me.c4Label81.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label81.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label81.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label81.ForeColor = System.Drawing.Color.Black
        Me.c4Label81.Location = New System.Drawing.Point(15, 544)
        Me.c4Label81.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label81.Name = "c4Label81"
        Me.c4Label81.Size = New System.Drawing.Size(66, 20)
        Me.c4Label81.TabIndex = 189
        Me.c4Label81.Text = "Tecto"
        Me.c4Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbTempChao
        '
        Me.tbTempChao.BackColor = System.Drawing.Color.AliceBlue
        Me.tbTempChao.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTempChao.Location = New System.Drawing.Point(81, 564)
        Me.tbTempChao.Margin = New System.Windows.Forms.Padding(0)
        Me.tbTempChao.Name = "tbTempChao"
        Me.tbTempChao.ReadOnly = True
        Me.tbTempChao.Size = New System.Drawing.Size(40, 20)
        Me.tbTempChao.TabIndex = 190
        Me.tbTempChao.TabStop = False
        Me.tbTempChao.Text = "0.00"
        Me.tbTempChao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbIsolamentoChao
        '
        Me.tbIsolamentoChao.BackColor = System.Drawing.Color.AliceBlue
        Me.tbIsolamentoChao.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbIsolamentoChao.Location = New System.Drawing.Point(121, 564)
        Me.tbIsolamentoChao.Margin = New System.Windows.Forms.Padding(0)
        Me.tbIsolamentoChao.Name = "tbIsolamentoChao"
        Me.tbIsolamentoChao.ReadOnly = True
        Me.tbIsolamentoChao.Size = New System.Drawing.Size(130, 20)
        Me.tbIsolamentoChao.TabIndex = 191
        Me.tbIsolamentoChao.TabStop = False
        Me.tbIsolamentoChao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c4Label80
        '
        Me.c4Label80.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label80.ForeColor = System.Drawing.Color.Black
        Me.c4Label80.Location = New System.Drawing.Point(15, 564)
        Me.c4Label80.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label80.Name = "c4Label80"
        Me.c4Label80.Size = New System.Drawing.Size(66, 20)
        Me.c4Label80.TabIndex = 192
        Me.c4Label80.Text = "Chão"
        Me.c4Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c4Label79
        '
        Me.c4Label79.BackColor = System.Drawing.Color.LightSteelBlue
        Me.c4Label79.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label79.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label79.ForeColor = System.Drawing.Color.Black
        Me.c4Label79.Location = New System.Drawing.Point(15, 421)
        Me.c4Label79.Margin = New System.Windows.Forms.Padding(3, 0, 0, 3)
        Me.c4Label79.Name = "c4Label79"
        Me.c4Label79.Size = New System.Drawing.Size(106, 20)
        Me.c4Label79.TabIndex = 193
        Me.c4Label79.Text = "Temperatura (ºC)"
        Me.c4Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbIsolamentommSul
        '
        Me.tbIsolamentommSul.BackColor = System.Drawing.Color.AliceBlue
        Me.tbIsolamentommSul.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbIsolamentommSul.Location = New System.Drawing.Point(251, 484)
        Me.tbIsolamentommSul.Margin = New System.Windows.Forms.Padding(0)
        Me.tbIsolamentommSul.Name = "tbIsolamentommSul"
        Me.tbIsolamentommSul.ReadOnly = True
        Me.tbIsolamentommSul.Size = New System.Drawing.Size(37, 20)
        Me.tbIsolamentommSul.TabIndex = 198
        Me.tbIsolamentommSul.TabStop = False
        Me.tbIsolamentommSul.Text = "0"
        Me.tbIsolamentommSul.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbIsolamentommOeste
        '
        Me.tbIsolamentommOeste.BackColor = System.Drawing.Color.AliceBlue
        Me.tbIsolamentommOeste.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbIsolamentommOeste.Location = New System.Drawing.Point(251, 504)
        Me.tbIsolamentommOeste.Margin = New System.Windows.Forms.Padding(0)
        Me.tbIsolamentommOeste.Name = "tbIsolamentommOeste"
        Me.tbIsolamentommOeste.ReadOnly = True
        Me.tbIsolamentommOeste.Size = New System.Drawing.Size(37, 20)
        Me.tbIsolamentommOeste.TabIndex = 199
        Me.tbIsolamentommOeste.TabStop = False
        Me.tbIsolamentommOeste.Text = "0"
        Me.tbIsolamentommOeste.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbIsolamentommNorte
        '
        Me.tbIsolamentommNorte.BackColor = System.Drawing.Color.AliceBlue
        Me.tbIsolamentommNorte.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbIsolamentommNorte.Location = New System.Drawing.Point(251, 464)
        Me.tbIsolamentommNorte.Margin = New System.Windows.Forms.Padding(0)
        Me.tbIsolamentommNorte.Name = "tbIsolamentommNorte"
        Me.tbIsolamentommNorte.ReadOnly = True
        Me.tbIsolamentommNorte.Size = New System.Drawing.Size(37, 20)
        Me.tbIsolamentommNorte.TabIndex = 197
        Me.tbIsolamentommNorte.TabStop = False
        Me.tbIsolamentommNorte.Text = "0"
        Me.tbIsolamentommNorte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbIsolamentommEste
        '
        Me.tbIsolamentommEste.BackColor = System.Drawing.Color.AliceBlue
        Me.tbIsolamentommEste.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbIsolamentommEste.Location = New System.Drawing.Point(251, 524)
        Me.tbIsolamentommEste.Margin = New System.Windows.Forms.Padding(0)
        Me.tbIsolamentommEste.Name = "tbIsolamentommEste"
        Me.tbIsolamentommEste.ReadOnly = True
        Me.tbIsolamentommEste.Size = New System.Drawing.Size(37, 20)
        Me.tbIsolamentommEste.TabIndex = 200
        Me.tbIsolamentommEste.TabStop = False
        Me.tbIsolamentommEste.Text = "0"
        Me.tbIsolamentommEste.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbIsolamentommTecto
        '
        Me.tbIsolamentommTecto.BackColor = System.Drawing.Color.AliceBlue
        Me.tbIsolamentommTecto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbIsolamentommTecto.Location = New System.Drawing.Point(251, 544)
        Me.tbIsolamentommTecto.Margin = New System.Windows.Forms.Padding(0)
        Me.tbIsolamentommTecto.Name = "tbIsolamentommTecto"
        Me.tbIsolamentommTecto.ReadOnly = True
        Me.tbIsolamentommTecto.Size = New System.Drawing.Size(37, 20)
        Me.tbIsolamentommTecto.TabIndex = 201
        Me.tbIsolamentommTecto.TabStop = False
        Me.tbIsolamentommTecto.Text = "0"
        Me.tbIsolamentommTecto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbIsolamentommChao
        '
        Me.tbIsolamentommChao.BackColor = System.Drawing.Color.AliceBlue
        Me.tbIsolamentommChao.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbIsolamentommChao.Location = New System.Drawing.Point(251, 564)
        Me.tbIsolamentommChao.Margin = New System.Windows.Forms.Padding(0)
        Me.tbIsolamentommChao.Name = "tbIsolamentommChao"
        Me.tbIsolamentommChao.ReadOnly = True
        Me.tbIsolamentommChao.Size = New System.Drawing.Size(37, 20)
        Me.tbIsolamentommChao.TabIndex = 202
        Me.tbIsolamentommChao.TabStop = False
        Me.tbIsolamentommChao.Text = "0"
        Me.tbIsolamentommChao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label89
        '
        Me.c4Label89.BackColor = System.Drawing.Color.LightSteelBlue
        Me.c4Label89.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label89.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label89.ForeColor = System.Drawing.Color.Black
        Me.c4Label89.Location = New System.Drawing.Point(251, 444)
        Me.c4Label89.Margin = New System.Windows.Forms.Padding(0)
        Me.c4Label89.Name = "c4Label89"
        Me.c4Label89.Size = New System.Drawing.Size(37, 20)
        Me.c4Label89.TabIndex = 203
        Me.c4Label89.Text = "mm"
        Me.c4Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbEvaporador
        '
        Me.gbEvaporador.Controls.Add(Me.cbEvaporador)
        Me.gbEvaporador.Controls.Add(Me.Label97)
        Me.gbEvaporador.Controls.Add(Me.Label96)
        Me.gbEvaporador.Controls.Add(Me.c4Label95)
        Me.gbEvaporador.Controls.Add(Me.c4Label94)
        Me.gbEvaporador.Controls.Add(Me.tbEvaporadorQuant)
        Me.gbEvaporador.Controls.Add(Me.c4Label90)
        Me.gbEvaporador.Controls.Add(Me.c4Label93)
        Me.gbEvaporador.Controls.Add(Me.tbWCorrigido)
        Me.gbEvaporador.Controls.Add(Me.tbDTNominal)
        Me.gbEvaporador.Controls.Add(Me.tbDTCorrigido)
        Me.gbEvaporador.Controls.Add(Me.tbWNominal)
        Me.gbEvaporador.Controls.Add(Me.c4Label91)
        Me.gbEvaporador.Controls.Add(Me.c4Label92)
        Me.gbEvaporador.Controls.Add(Me.tbWPretendido)
        Me.gbEvaporador.Controls.Add(Me.tbDTPretendido)
        Me.gbEvaporador.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbEvaporador.Location = New System.Drawing.Point(329, 250)
        Me.gbEvaporador.Name = "gbEvaporador"
        Me.gbEvaporador.Size = New System.Drawing.Size(335, 140)
        Me.gbEvaporador.TabIndex = 0
        Me.gbEvaporador.TabStop = False
        Me.gbEvaporador.Text = "Evaporador Seleccionado"
        '
        'cbEvaporador
        '
        Me.cbEvaporador.BackColor = System.Drawing.Color.GhostWhite
        Me.cbEvaporador.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEvaporador.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEvaporador.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbEvaporador.FormattingEnabled = True
        Me.cbEvaporador.Location = New System.Drawing.Point(75, 25)
        Me.cbEvaporador.Margin = New System.Windows.Forms.Padding(0)
        Me.cbEvaporador.Name = "cbEvaporador"
        Me.cbEvaporador.Size = New System.Drawing.Size(166, 24)
        Me.cbEvaporador.TabIndex = 231
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label97.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(266, 53)
        Me.Label97.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(61, 20)
        Me.Label97.TabIndex = 227
        Me.Label97.Text = "W"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label96.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label96.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Location = New System.Drawing.Point(222, 53)
        Me.Label96.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(41, 20)
        Me.Label96.TabIndex = 226
        Me.Label96.Text = "DT"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c4Label95
        '
        Me.c4Label95.BackColor = System.Drawing.Color.LightSteelBlue
        Me.c4Label95.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label95.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label95.ForeColor = System.Drawing.Color.Black
        Me.c4Label95.Location = New System.Drawing.Point(246, 25)
        Me.c4Label95.Margin = New System.Windows.Forms.Padding(1)
        Me.c4Label95.Name = "c4Label95"
        Me.c4Label95.Size = New System.Drawing.Size(52, 23)
        Me.c4Label95.TabIndex = 225
        Me.c4Label95.Text = "Quant."
        Me.c4Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c4Label94
        '
        Me.c4Label94.BackColor = System.Drawing.Color.MidnightBlue
        Me.c4Label94.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label94.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label94.ForeColor = System.Drawing.Color.White
        Me.c4Label94.Location = New System.Drawing.Point(9, 25)
        Me.c4Label94.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label94.Name = "c4Label94"
        Me.c4Label94.Size = New System.Drawing.Size(66, 23)
        Me.c4Label94.TabIndex = 207
        Me.c4Label94.Text = "Modelo"
        Me.c4Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbEvaporadorQuant
        '
        Me.tbEvaporadorQuant.BackColor = System.Drawing.Color.AliceBlue
        Me.tbEvaporadorQuant.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbEvaporadorQuant.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tbEvaporadorQuant.Location = New System.Drawing.Point(299, 25)
        Me.tbEvaporadorQuant.Margin = New System.Windows.Forms.Padding(0)
        Me.tbEvaporadorQuant.MaxLength = 2
        Me.tbEvaporadorQuant.Name = "tbEvaporadorQuant"
        Me.tbEvaporadorQuant.ReadOnly = True
        Me.tbEvaporadorQuant.Size = New System.Drawing.Size(28, 22)
        Me.tbEvaporadorQuant.TabIndex = 232
        Me.tbEvaporadorQuant.Text = "1"
        Me.tbEvaporadorQuant.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'c4Label90
        '
        Me.c4Label90.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label90.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label90.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label90.ForeColor = System.Drawing.Color.Black
        Me.c4Label90.Location = New System.Drawing.Point(9, 113)
        Me.c4Label90.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label90.Name = "c4Label90"
        Me.c4Label90.Size = New System.Drawing.Size(210, 20)
        Me.c4Label90.TabIndex = 219
        Me.c4Label90.Text = "DT corrigido no regime (aprox.)"
        Me.c4Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c4Label93
        '
        Me.c4Label93.BackColor = System.Drawing.Color.LightSteelBlue
        Me.c4Label93.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label93.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label93.ForeColor = System.Drawing.Color.Black
        Me.c4Label93.Location = New System.Drawing.Point(9, 53)
        Me.c4Label93.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label93.Name = "c4Label93"
        Me.c4Label93.Size = New System.Drawing.Size(210, 20)
        Me.c4Label93.TabIndex = 210
        Me.c4Label93.Text = "Capacidade por Unidade"
        Me.c4Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbWCorrigido
        '
        Me.tbWCorrigido.BackColor = System.Drawing.Color.AliceBlue
        Me.tbWCorrigido.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbWCorrigido.Location = New System.Drawing.Point(266, 113)
        Me.tbWCorrigido.Margin = New System.Windows.Forms.Padding(0)
        Me.tbWCorrigido.Name = "tbWCorrigido"
        Me.tbWCorrigido.ReadOnly = True
        Me.tbWCorrigido.Size = New System.Drawing.Size(61, 20)
        Me.tbWCorrigido.TabIndex = 218
        Me.tbWCorrigido.TabStop = False
        Me.tbWCorrigido.Text = "Sel. DTm"
        Me.tbWCorrigido.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbDTNominal
        '
        Me.tbDTNominal.BackColor = System.Drawing.Color.AliceBlue
        Me.tbDTNominal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDTNominal.Location = New System.Drawing.Point(222, 73)
        Me.tbDTNominal.Margin = New System.Windows.Forms.Padding(0)
        Me.tbDTNominal.Name = "tbDTNominal"
        Me.tbDTNominal.ReadOnly = True
        Me.tbDTNominal.Size = New System.Drawing.Size(41, 20)
        Me.tbDTNominal.TabIndex = 211
        Me.tbDTNominal.TabStop = False
        Me.tbDTNominal.Text = "0.00"
        Me.tbDTNominal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbDTCorrigido
        '
        Me.tbDTCorrigido.BackColor = System.Drawing.Color.AliceBlue
        Me.tbDTCorrigido.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDTCorrigido.Location = New System.Drawing.Point(222, 113)
        Me.tbDTCorrigido.Margin = New System.Windows.Forms.Padding(0)
        Me.tbDTCorrigido.Name = "tbDTCorrigido"
        Me.tbDTCorrigido.ReadOnly = True
        Me.tbDTCorrigido.Size = New System.Drawing.Size(41, 20)
        Me.tbDTCorrigido.TabIndex = 217
        Me.tbDTCorrigido.TabStop = False
        Me.tbDTCorrigido.Text = "0.00"
        Me.tbDTCorrigido.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbWNominal
        '
        Me.tbWNominal.BackColor = System.Drawing.Color.AliceBlue
        Me.tbWNominal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbWNominal.Location = New System.Drawing.Point(266, 73)
        Me.tbWNominal.Margin = New System.Windows.Forms.Padding(0)
        Me.tbWNominal.Name = "tbWNominal"
        Me.tbWNominal.ReadOnly = True
        Me.tbWNominal.Size = New System.Drawing.Size(61, 20)
        Me.tbWNominal.TabIndex = 212
        Me.tbWNominal.TabStop = False
        Me.tbWNominal.Text = "0.0"
        Me.tbWNominal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4Label91
        '
        Me.c4Label91.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label91.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label91.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label91.ForeColor = System.Drawing.Color.Black
        Me.c4Label91.Location = New System.Drawing.Point(9, 93)
        Me.c4Label91.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label91.Name = "c4Label91"
        Me.c4Label91.Size = New System.Drawing.Size(210, 20)
        Me.c4Label91.TabIndex = 216
        Me.c4Label91.Text = "Pretendido"
        Me.c4Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c4Label92
        '
        Me.c4Label92.BackColor = System.Drawing.Color.Gainsboro
        Me.c4Label92.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.c4Label92.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4Label92.ForeColor = System.Drawing.Color.Black
        Me.c4Label92.Location = New System.Drawing.Point(9, 73)
        Me.c4Label92.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.c4Label92.Name = "c4Label92"
        Me.c4Label92.Size = New System.Drawing.Size(210, 20)
        Me.c4Label92.TabIndex = 213
        Me.c4Label92.Text = "Nominal (Middle Point)"
        Me.c4Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbWPretendido
        '
        Me.tbWPretendido.BackColor = System.Drawing.Color.AliceBlue
        Me.tbWPretendido.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbWPretendido.Location = New System.Drawing.Point(266, 93)
        Me.tbWPretendido.Margin = New System.Windows.Forms.Padding(0)
        Me.tbWPretendido.Name = "tbWPretendido"
        Me.tbWPretendido.ReadOnly = True
        Me.tbWPretendido.Size = New System.Drawing.Size(61, 20)
        Me.tbWPretendido.TabIndex = 215
        Me.tbWPretendido.TabStop = False
        Me.tbWPretendido.Text = "0.0"
        Me.tbWPretendido.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbDTPretendido
        '
        Me.tbDTPretendido.BackColor = System.Drawing.Color.AliceBlue
        Me.tbDTPretendido.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDTPretendido.Location = New System.Drawing.Point(222, 93)
        Me.tbDTPretendido.Margin = New System.Windows.Forms.Padding(0)
        Me.tbDTPretendido.Name = "tbDTPretendido"
        Me.tbDTPretendido.ReadOnly = True
        Me.tbDTPretendido.Size = New System.Drawing.Size(41, 20)
        Me.tbDTPretendido.TabIndex = 214
        Me.tbDTPretendido.TabStop = False
        Me.tbDTPretendido.Text = "0.00"
        Me.tbDTPretendido.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'c4GroupBox2
        '
        Me.c4GroupBox2.Controls.Add(Me.Label124)
        Me.c4GroupBox2.Controls.Add(Me.Label109)
        Me.c4GroupBox2.Controls.Add(Me.Label123)
        Me.c4GroupBox2.Controls.Add(Me.Label107)
        Me.c4GroupBox2.Controls.Add(Me.Label119)
        Me.c4GroupBox2.Controls.Add(Me.Label122)
        Me.c4GroupBox2.Controls.Add(Me.Label120)
        Me.c4GroupBox2.Controls.Add(Me.Label121)
        Me.c4GroupBox2.Controls.Add(Me.Label118)
        Me.c4GroupBox2.Controls.Add(Me.Label116)
        Me.c4GroupBox2.Controls.Add(Me.Label117)
        Me.c4GroupBox2.Controls.Add(Me.Label108)
        Me.c4GroupBox2.Controls.Add(Me.Label110)
        Me.c4GroupBox2.Controls.Add(Me.Label111)
        Me.c4GroupBox2.Controls.Add(Me.tbR10)
        Me.c4GroupBox2.Controls.Add(Me.tbR6)
        Me.c4GroupBox2.Controls.Add(Me.Label112)
        Me.c4GroupBox2.Controls.Add(Me.Label113)
        Me.c4GroupBox2.Controls.Add(Me.tbR7)
        Me.c4GroupBox2.Controls.Add(Me.tbR9)
        Me.c4GroupBox2.Controls.Add(Me.Label114)
        Me.c4GroupBox2.Controls.Add(Me.Label115)
        Me.c4GroupBox2.Controls.Add(Me.tbR8)
        Me.c4GroupBox2.Controls.Add(Me.Label101)
        Me.c4GroupBox2.Controls.Add(Me.Label106)
        Me.c4GroupBox2.Controls.Add(Me.Label100)
        Me.c4GroupBox2.Controls.Add(Me.Label99)
        Me.c4GroupBox2.Controls.Add(Me.Label98)
        Me.c4GroupBox2.Controls.Add(Me.tbR5)
        Me.c4GroupBox2.Controls.Add(Me.tbR1)
        Me.c4GroupBox2.Controls.Add(Me.Label102)
        Me.c4GroupBox2.Controls.Add(Me.Label103)
        Me.c4GroupBox2.Controls.Add(Me.tbR2)
        Me.c4GroupBox2.Controls.Add(Me.tbR4)
        Me.c4GroupBox2.Controls.Add(Me.Label104)
        Me.c4GroupBox2.Controls.Add(Me.Label105)
        Me.c4GroupBox2.Controls.Add(Me.tbR3)
        Me.c4GroupBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c4GroupBox2.Location = New System.Drawing.Point(684, 268)
        Me.c4GroupBox2.Name = "c4GroupBox2"
        Me.c4GroupBox2.Size = New System.Drawing.Size(309, 149)
        Me.c4GroupBox2.TabIndex = 2
        Me.c4GroupBox2.TabStop = False
        Me.c4GroupBox2.Text = "Ratios"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(249, 125)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(35, 13)
        Me.Label124.TabIndex = 257
        Me.Label124.Text = "W/kg"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(258, 93)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(9, 9)
        Me.Label109.TabIndex = 256
        Me.Label109.Text = "2"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(249, 99)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(46, 13)
        Me.Label123.TabIndex = 255
        Me.Label123.Text = "m /TON"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(249, 73)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(19, 14)
        Me.Label107.TabIndex = 254
        Me.Label107.Text = "ºC"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(121, 121)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(9, 9)
        Me.Label119.TabIndex = 253
        Me.Label119.Text = "3"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(96, 126)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(45, 13)
        Me.Label122.TabIndex = 252
        Me.Label122.Text = "W/m /h"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(105, 95)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(9, 9)
        Me.Label120.TabIndex = 251
        Me.Label120.Text = "2"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(96, 100)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(46, 13)
        Me.Label121.TabIndex = 250
        Me.Label121.Text = "m /TON"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(131, 69)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(9, 9)
        Me.Label118.TabIndex = 249
        Me.Label118.Text = "3"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(105, 69)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(9, 9)
        Me.Label116.TabIndex = 248
        Me.Label116.Text = "3"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(96, 74)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(42, 13)
        Me.Label117.TabIndex = 247
        Me.Label117.Text = "m /h/m"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(249, 47)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(25, 13)
        Me.Label108.TabIndex = 245
        Me.Label108.Text = "m/s"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(249, 21)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(45, 13)
        Me.Label110.TabIndex = 244
        Me.Label110.Text = "% (Mot.)"
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Gainsboro
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label111.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.DarkRed
        Me.Label111.Location = New System.Drawing.Point(164, 123)
        Me.Label111.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(35, 20)
        Me.Label111.TabIndex = 242
        Me.Label111.Text = "R10"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbR10
        '
        Me.tbR10.BackColor = System.Drawing.Color.AliceBlue
        Me.tbR10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR10.Location = New System.Drawing.Point(199, 122)
        Me.tbR10.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.tbR10.Name = "tbR10"
        Me.tbR10.ReadOnly = True
        Me.tbR10.Size = New System.Drawing.Size(48, 20)
        Me.tbR10.TabIndex = 241
        Me.tbR10.TabStop = False
        Me.tbR10.Text = "0.00"
        Me.tbR10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbR6
        '
        Me.tbR6.BackColor = System.Drawing.Color.AliceBlue
        Me.tbR6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR6.Location = New System.Drawing.Point(199, 18)
        Me.tbR6.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.tbR6.Name = "tbR6"
        Me.tbR6.ReadOnly = True
        Me.tbR6.Size = New System.Drawing.Size(48, 20)
        Me.tbR6.TabIndex = 240
        Me.tbR6.TabStop = False
        Me.tbR6.Text = "0.00"
        Me.tbR6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.Gainsboro
        Me.Label112.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label112.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.DarkRed
        Me.Label112.Location = New System.Drawing.Point(164, 97)
        Me.Label112.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(35, 20)
        Me.Label112.TabIndex = 239
        Me.Label112.Text = "R9"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Gainsboro
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label113.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.DarkRed
        Me.Label113.Location = New System.Drawing.Point(164, 19)
        Me.Label113.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(35, 20)
        Me.Label113.TabIndex = 233
        Me.Label113.Text = "R6"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbR7
        '
        Me.tbR7.BackColor = System.Drawing.Color.AliceBlue
        Me.tbR7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR7.Location = New System.Drawing.Point(199, 44)
        Me.tbR7.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.tbR7.Name = "tbR7"
        Me.tbR7.ReadOnly = True
        Me.tbR7.Size = New System.Drawing.Size(48, 20)
        Me.tbR7.TabIndex = 234
        Me.tbR7.TabStop = False
        Me.tbR7.Text = "0.00"
        Me.tbR7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbR9
        '
        Me.tbR9.BackColor = System.Drawing.Color.AliceBlue
        Me.tbR9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR9.Location = New System.Drawing.Point(199, 96)
        Me.tbR9.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.tbR9.Name = "tbR9"
        Me.tbR9.ReadOnly = True
        Me.tbR9.Size = New System.Drawing.Size(48, 20)
        Me.tbR9.TabIndex = 238
        Me.tbR9.TabStop = False
        Me.tbR9.Text = "0.00"
        Me.tbR9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Gainsboro
        Me.Label114.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label114.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.DarkRed
        Me.Label114.Location = New System.Drawing.Point(164, 71)
        Me.Label114.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(35, 20)
        Me.Label114.TabIndex = 237
        Me.Label114.Text = "R8"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.Gainsboro
        Me.Label115.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label115.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.DarkRed
        Me.Label115.Location = New System.Drawing.Point(164, 45)
        Me.Label115.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(35, 20)
        Me.Label115.TabIndex = 235
        Me.Label115.Text = "R7"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbR8
        '
        Me.tbR8.BackColor = System.Drawing.Color.AliceBlue
        Me.tbR8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
