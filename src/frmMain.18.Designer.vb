Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart20()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.pboxMMB01EstadoAlarma0.Image = CType(resources.GetObject("pboxMMB01EstadoAlarma0.Image"), System.Drawing.Image)
        Me.pboxMMB01EstadoAlarma0.Location = New System.Drawing.Point(6, 35)
        Me.pboxMMB01EstadoAlarma0.Name = "pboxMMB01EstadoAlarma0"
        Me.pboxMMB01EstadoAlarma0.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01EstadoAlarma0.TabIndex = 25
        Me.pboxMMB01EstadoAlarma0.TabStop = False
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(29, 124)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(125, 13)
        Me.Label84.TabIndex = 13
        Me.Label84.Text = "Alarma entrada externa 2"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(29, 102)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(125, 13)
        Me.Label85.TabIndex = 12
        Me.Label85.Text = "Alarma entrada externa 1"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(30, 80)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(97, 13)
        Me.Label86.TabIndex = 11
        Me.Label86.Text = "Alarma analógica 2"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(30, 58)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(97, 13)
        Me.Label87.TabIndex = 10
        Me.Label87.Text = "Alarma analógica 1"
        '
        'pboxMMB01EstadoAlarma8
        '
        Me.pboxMMB01EstadoAlarma8.Image = CType(resources.GetObject("pboxMMB01EstadoAlarma8.Image"), System.Drawing.Image)
        Me.pboxMMB01EstadoAlarma8.Location = New System.Drawing.Point(6, 212)
        Me.pboxMMB01EstadoAlarma8.Name = "pboxMMB01EstadoAlarma8"
        Me.pboxMMB01EstadoAlarma8.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01EstadoAlarma8.TabIndex = 27
        Me.pboxMMB01EstadoAlarma8.TabStop = False
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(30, 36)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(101, 13)
        Me.Label88.TabIndex = 9
        Me.Label88.Text = "Alarma Batería Baja"
        '
        'pboxMMB01EstadoAlarma7
        '
        Me.pboxMMB01EstadoAlarma7.Image = CType(resources.GetObject("pboxMMB01EstadoAlarma7.Image"), System.Drawing.Image)
        Me.pboxMMB01EstadoAlarma7.Location = New System.Drawing.Point(6, 189)
        Me.pboxMMB01EstadoAlarma7.Name = "pboxMMB01EstadoAlarma7"
        Me.pboxMMB01EstadoAlarma7.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01EstadoAlarma7.TabIndex = 26
        Me.pboxMMB01EstadoAlarma7.TabStop = False
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(30, 189)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(146, 13)
        Me.Label90.TabIndex = 10
        Me.Label90.Text = "Alarma comunicación canal 1"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(30, 213)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(146, 13)
        Me.Label91.TabIndex = 11
        Me.Label91.Text = "Alarma comunicación canal 2"
        '
        'txtMMB01EstadoHora
        '
        Me.txtMMB01EstadoHora.Location = New System.Drawing.Point(222, 87)
        Me.txtMMB01EstadoHora.Name = "txtMMB01EstadoHora"
        Me.txtMMB01EstadoHora.ReadOnly = True
        Me.txtMMB01EstadoHora.Size = New System.Drawing.Size(49, 20)
        Me.txtMMB01EstadoHora.TabIndex = 86
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(769, 578)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(73, 13)
        Me.Label92.TabIndex = 57
        Me.Label92.Text = "Ver estado de"
        '
        'txtMMB01EstadoSatelites
        '
        Me.txtMMB01EstadoSatelites.Location = New System.Drawing.Point(134, 175)
        Me.txtMMB01EstadoSatelites.Name = "txtMMB01EstadoSatelites"
        Me.txtMMB01EstadoSatelites.ReadOnly = True
        Me.txtMMB01EstadoSatelites.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01EstadoSatelites.TabIndex = 61
        '
        'lblMMB01EstadoLatLong
        '
        Me.lblMMB01EstadoLatLong.AutoSize = True
        Me.lblMMB01EstadoLatLong.Location = New System.Drawing.Point(23, 157)
        Me.lblMMB01EstadoLatLong.Name = "lblMMB01EstadoLatLong"
        Me.lblMMB01EstadoLatLong.Size = New System.Drawing.Size(89, 13)
        Me.lblMMB01EstadoLatLong.TabIndex = 58
        Me.lblMMB01EstadoLatLong.Text = "Latitud - Longitud"
        '
        'lblMMB01EstadoSatelites
        '
        Me.lblMMB01EstadoSatelites.AutoSize = True
        Me.lblMMB01EstadoSatelites.Location = New System.Drawing.Point(23, 179)
        Me.lblMMB01EstadoSatelites.Name = "lblMMB01EstadoSatelites"
        Me.lblMMB01EstadoSatelites.Size = New System.Drawing.Size(100, 13)
        Me.lblMMB01EstadoSatelites.TabIndex = 60
        Me.lblMMB01EstadoSatelites.Text = "Número de satélites"
        '
        'txtMMB01EstadoLatitud
        '
        Me.txtMMB01EstadoLatitud.Location = New System.Drawing.Point(134, 153)
        Me.txtMMB01EstadoLatitud.Name = "txtMMB01EstadoLatitud"
        Me.txtMMB01EstadoLatitud.ReadOnly = True
        Me.txtMMB01EstadoLatitud.Size = New System.Drawing.Size(66, 20)
        Me.txtMMB01EstadoLatitud.TabIndex = 59
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(23, 91)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(70, 13)
        Me.Label31.TabIndex = 54
        Me.Label31.Text = "Fecha coord."
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(201, 16)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(100, 29)
        Me.Label120.TabIndex = 98
        Me.Label120.Text = "MMB01"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(754, 16)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(78, 29)
        Me.Label118.TabIndex = 98
        Me.Label118.Text = "MF12"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(570, 71)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(35, 13)
        Me.Label93.TabIndex = 98
        Me.Label93.Text = "Baliza"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(570, 335)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(86, 13)
        Me.Label115.TabIndex = 102
        Me.Label115.Text = "Estado de Baliza"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(570, 93)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(70, 13)
        Me.Label117.TabIndex = 104
        Me.Label117.Text = "Fecha coord."
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(570, 313)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(88, 13)
        Me.Label137.TabIndex = 74
        Me.Label137.Text = "Ritmo de destello"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(570, 115)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(37, 13)
        Me.Label121.TabIndex = 108
        Me.Label121.Text = "Fecha"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(570, 357)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(58, 13)
        Me.Label102.TabIndex = 75
        Me.Label102.Text = "RSSI radio"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(570, 423)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(67, 13)
        Me.Label122.TabIndex = 126
        Me.Label122.Text = "Temperatura"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(570, 379)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(70, 13)
        Me.Label103.TabIndex = 80
        Me.Label103.Text = "ID telemando"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(570, 159)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(89, 13)
        Me.Label123.TabIndex = 110
        Me.Label123.Text = "Latitud - Longitud"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(570, 511)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(162, 13)
        Me.Label124.TabIndex = 124
        Me.Label124.Text = "Corriente Panel Solar Acumulado"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(570, 401)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(53, 13)
        Me.Label104.TabIndex = 80
        Me.Label104.Text = "Tipo SBD"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(570, 181)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(100, 13)
        Me.Label125.TabIndex = 112
        Me.Label125.Text = "Número de satélites"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(570, 489)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(165, 13)
        Me.Label126.TabIndex = 122
        Me.Label126.Text = "Corriente Panel Solar Instantaneo"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(570, 203)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(37, 13)
        Me.Label129.TabIndex = 114
        Me.Label129.Text = "QGPS"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(570, 467)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(101, 13)
        Me.Label130.TabIndex = 120
        Me.Label130.Text = "Corriente leds baliza"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(570, 225)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(51, 13)
        Me.Label131.TabIndex = 116
        Me.Label131.Text = "Distancia"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(570, 445)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(83, 13)
        Me.Label132.TabIndex = 118
        Me.Label132.Text = "Tensión Batería"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(570, 553)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(109, 13)
        Me.Label112.TabIndex = 96
        Me.Label112.Text = "Estado comunicación"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(570, 247)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(51, 13)
        Me.Label119.TabIndex = 64
        Me.Label119.Text = "Nº pareja"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(570, 269)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(79, 13)
        Me.Label135.TabIndex = 64
        Me.Label135.Text = "Miembro pareja"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(570, 291)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(58, 13)
        Me.Label136.TabIndex = 64
        Me.Label136.Text = "ID modbus"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(570, 532)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(98, 13)
        Me.Label105.TabIndex = 56
        Me.Label105.Text = "Resultado escritura"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(570, 137)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(77, 13)
        Me.Label114.TabIndex = 62
        Me.Label114.Text = "Nº de estación"
        '
        'tabConfiguracion
        '
        Me.tabConfiguracion.BackColor = System.Drawing.Color.LightSteelBlue
        Me.tabConfiguracion.Controls.Add(Me.Panel30)
        Me.tabConfiguracion.Location = New System.Drawing.Point(4, 22)
        Me.tabConfiguracion.Name = "tabConfiguracion"
        Me.tabConfiguracion.Padding = New System.Windows.Forms.Padding(3)
        Me.tabConfiguracion.Size = New System.Drawing.Size(1051, 717)
        Me.tabConfiguracion.TabIndex = 4
        Me.tabConfiguracion.Text = "Configuración"
        Me.tabConfiguracion.UseVisualStyleBackColor = True
        '
        'Panel30
        '
        Me.Panel30.AutoScroll = True
        Me.Panel30.BackColor = System.Drawing.Color.White
        Me.Panel30.Controls.Add(Me.GroupBox3)
        Me.Panel30.Controls.Add(Me.pnlDebug)
        Me.Panel30.Controls.Add(Me.GroupBox2)
        Me.Panel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel30.Location = New System.Drawing.Point(3, 3)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(1045, 711)
        Me.Panel30.TabIndex = 18
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cboxListaIPsFavoritas)
        Me.GroupBox3.Controls.Add(Me.btnEliminarIPFavorita)
        Me.GroupBox3.Controls.Add(Me.btnAnyadirIPFavorita)
        Me.GroupBox3.Controls.Add(Me.btnRefrescarPuertosCom)
        Me.GroupBox3.Controls.Add(Me.nudConexionPuerto)
        Me.GroupBox3.Controls.Add(Me.btnConectar)
        Me.GroupBox3.Controls.Add(Me.JCBoxComs)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.rbnConexionCOM)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.rbnConexionTCP)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(316, 237)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Tag = ""
        Me.GroupBox3.Text = "Tipo de conexión"
        '
        'cboxListaIPsFavoritas
        '
        Me.cboxListaIPsFavoritas.FormattingEnabled = True
        Me.cboxListaIPsFavoritas.Location = New System.Drawing.Point(91, 127)
        Me.cboxListaIPsFavoritas.Name = "cboxListaIPsFavoritas"
        Me.cboxListaIPsFavoritas.Size = New System.Drawing.Size(209, 21)
        Me.cboxListaIPsFavoritas.TabIndex = 8
        '
        'btnEliminarIPFavorita
        '
        Me.btnEliminarIPFavorita.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEliminarIPFavorita.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnEliminarIPFavorita.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEliminarIPFavorita.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEliminarIPFavorita.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEliminarIPFavorita.Location = New System.Drawing.Point(280, 153)
        Me.btnEliminarIPFavorita.Name = "btnEliminarIPFavorita"
        Me.btnEliminarIPFavorita.Size = New System.Drawing.Size(20, 21)
        Me.btnEliminarIPFavorita.TabIndex = 7
        Me.btnEliminarIPFavorita.Text = "-"
        Me.btnEliminarIPFavorita.UseVisualStyleBackColor = True
        '
        'btnAnyadirIPFavorita
        '
        Me.btnAnyadirIPFavorita.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnAnyadirIPFavorita.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnAnyadirIPFavorita.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAnyadirIPFavorita.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAnyadirIPFavorita.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnAnyadirIPFavorita.Location = New System.Drawing.Point(252, 153)
        Me.btnAnyadirIPFavorita.Name = "btnAnyadirIPFavorita"
        Me.btnAnyadirIPFavorita.Size = New System.Drawing.Size(20, 21)
        Me.btnAnyadirIPFavorita.TabIndex = 7
        Me.btnAnyadirIPFavorita.Text = "+"
        Me.btnAnyadirIPFavorita.UseVisualStyleBackColor = True
        '
        'btnRefrescarPuertosCom
        '
        Me.btnRefrescarPuertosCom.BackgroundImage = My.Resources.Resources.actualizar
        Me.btnRefrescarPuertosCom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRefrescarPuertosCom.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnRefrescarPuertosCom.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnRefrescarPuertosCom.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnRefrescarPuertosCom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefrescarPuertosCom.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnRefrescarPuertosCom.Location = New System.Drawing.Point(209, 51)
        Me.btnRefrescarPuertosCom.Name = "btnRefrescarPuertosCom"
        Me.btnRefrescarPuertosCom.Size = New System.Drawing.Size(24, 24)
        Me.btnRefrescarPuertosCom.TabIndex = 6
        Me.btnRefrescarPuertosCom.UseVisualStyleBackColor = True
        '
        'nudConexionPuerto
        '
        Me.nudConexionPuerto.Location = New System.Drawing.Point(91, 155)
        Me.nudConexionPuerto.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudConexionPuerto.Name = "nudConexionPuerto"
        Me.nudConexionPuerto.Size = New System.Drawing.Size(57, 20)
        Me.nudConexionPuerto.TabIndex = 4
        '
        'btnConectar
        '
        Me.btnConectar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnConectar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnConectar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnConectar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConectar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnConectar.Location = New System.Drawing.Point(104, 191)
        Me.btnConectar.Name = "btnConectar"
        Me.btnConectar.Size = New System.Drawing.Size(100, 28)
        Me.btnConectar.TabIndex = 5
        Me.btnConectar.Text = "Conectar"
        Me.btnConectar.UseVisualStyleBackColor = True
        '
        'JCBoxComs
        '
        Me.JCBoxComs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.JCBoxComs.FormattingEnabled = True
        Me.JCBoxComs.Location = New System.Drawing.Point(94, 53)
        Me.JCBoxComs.Name = "JCBoxComs"
        Me.JCBoxComs.Size = New System.Drawing.Size(110, 21)
        Me.JCBoxComs.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(48, 157)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 13)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Puerto:"
        '
        'rbnConexionCOM
        '
        Me.rbnConexionCOM.AutoSize = True
        Me.rbnConexionCOM.Location = New System.Drawing.Point(26, 29)
        Me.rbnConexionCOM.Name = "rbnConexionCOM"
        Me.rbnConexionCOM.Size = New System.Drawing.Size(96, 17)
        Me.rbnConexionCOM.TabIndex = 0
        Me.rbnConexionCOM.TabStop = True
        Me.rbnConexionCOM.Text = "Conexión COM"
        Me.rbnConexionCOM.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(48, 57)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "COM:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(48, 132)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "IP:"
        '
        'rbnConexionTCP
        '
        Me.rbnConexionTCP.AutoSize = True
        Me.rbnConexionTCP.Checked = True
        Me.rbnConexionTCP.Location = New System.Drawing.Point(26, 98)
        Me.rbnConexionTCP.Name = "rbnConexionTCP"
        Me.rbnConexionTCP.Size = New System.Drawing.Size(114, 17)
        Me.rbnConexionTCP.TabIndex = 2
        Me.rbnConexionTCP.TabStop = True
        Me.rbnConexionTCP.Text = "Conexión TCP / IP"
        Me.rbnConexionTCP.UseVisualStyleBackColor = True
        '
        'pnlDebug
        '
        Me.pnlDebug.Controls.Add(Me.chkAlmacenarEnFichero)
        Me.pnlDebug.Controls.Add(Me.rtxtLog)
        Me.pnlDebug.Controls.Add(Me.chkActivarLog)
        Me.pnlDebug.Controls.Add(Me.chkIncluirFechayHoraLog)
        Me.pnlDebug.Controls.Add(Me.btnLimpiarLog)
        Me.pnlDebug.Controls.Add(Me.chkModoHyperterminal)
        Me.pnlDebug.Controls.Add(Me.btnExportarLogADoc)
        Me.pnlDebug.Controls.Add(Me.chkModoVerbose)
        Me.pnlDebug.Controls.Add(Me.Label5)
        Me.pnlDebug.Controls.Add(Me.txtSimulacionEntrada)
        Me.pnlDebug.Controls.Add(Me.txtTramasdePruebas)
        Me.pnlDebug.Controls.Add(Me.btnSimularRecepcionTramas)
        Me.pnlDebug.Controls.Add(Me.btnEnviarTramasIndividuales)
        Me.pnlDebug.Controls.Add(Me.Label213)
        Me.pnlDebug.Location = New System.Drawing.Point(-1, 146)
        Me.pnlDebug.Name = "pnlDebug"
        Me.pnlDebug.Size = New System.Drawing.Size(994, 544)
        Me.pnlDebug.TabIndex = 17
        Me.pnlDebug.Visible = False
        '
        'chkAlmacenarEnFichero
        '
        Me.chkAlmacenarEnFichero.AutoSize = True
        Me.chkAlmacenarEnFichero.Location = New System.Drawing.Point(341, 91)
        Me.chkAlmacenarEnFichero.Name = "chkAlmacenarEnFichero"
        Me.chkAlmacenarEnFichero.Size = New System.Drawing.Size(126, 17)
        Me.chkAlmacenarEnFichero.TabIndex = 17
        Me.chkAlmacenarEnFichero.Text = "Almacenar en fichero"
        Me.chkAlmacenarEnFichero.UseVisualStyleBackColor = True
        '
        'rtxtLog
        '
        Me.rtxtLog.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtxtLog.BackColor = System.Drawing.Color.WhiteSmoke
        Me.rtxtLog.Location = New System.Drawing.Point(3, 108)
        Me.rtxtLog.Name = "rtxtLog"
        Me.rtxtLog.Size = New System.Drawing.Size(988, 425)
        Me.rtxtLog.TabIndex = 16
        Me.rtxtLog.Text = ""
        Me.rtxtLog.WordWrap = False
        '
        'chkActivarLog
        '
        Me.chkActivarLog.AutoSize = True
        Me.chkActivarLog.Location = New System.Drawing.Point(341, 11)
        Me.chkActivarLog.Name = "chkActivarLog"
        Me.chkActivarLog.Size = New System.Drawing.Size(80, 17)
        Me.chkActivarLog.TabIndex = 3
        Me.chkActivarLog.Text = "Activar Log"
        Me.chkActivarLog.UseVisualStyleBackColor = True
        '
        'chkIncluirFechayHoraLog
        '
        Me.chkIncluirFechayHoraLog.AutoSize = True
        Me.chkIncluirFechayHoraLog.Location = New System.Drawing.Point(341, 71)
        Me.chkIncluirFechayHoraLog.Name = "chkIncluirFechayHoraLog"
        Me.chkIncluirFechayHoraLog.Size = New System.Drawing.Size(116, 17)
        Me.chkIncluirFechayHoraLog.TabIndex = 15
        Me.chkIncluirFechayHoraLog.Text = "Incluir fecha y hora"
        Me.chkIncluirFechayHoraLog.UseVisualStyleBackColor = True
        '
        'btnLimpiarLog
        '
        Me.btnLimpiarLog.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnLimpiarLog.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnLimpiarLog.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnLimpiarLog.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLimpiarLog.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnLimpiarLog.Location = New System.Drawing.Point(479, 14)
        Me.btnLimpiarLog.Name = "btnLimpiarLog"
        Me.btnLimpiarLog.Size = New System.Drawing.Size(100, 28)
        Me.btnLimpiarLog.TabIndex = 4
        Me.btnLimpiarLog.Text = "Limpiar Log"
        Me.btnLimpiarLog.UseVisualStyleBackColor = True
        '
        'chkModoHyperterminal
        '
        Me.chkModoHyperterminal.AutoSize = True
        Me.chkModoHyperterminal.Location = New System.Drawing.Point(341, 51)
        Me.chkModoHyperterminal.Name = "chkModoHyperterminal"
        Me.chkModoHyperterminal.Size = New System.Drawing.Size(120, 17)
        Me.chkModoHyperterminal.TabIndex = 15
        Me.chkModoHyperterminal.Text = "Modo Hyperterminal"
        Me.chkModoHyperterminal.UseVisualStyleBackColor = True
        '
        'btnExportarLogADoc
        '
        Me.btnExportarLogADoc.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnExportarLogADoc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnExportarLogADoc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnExportarLogADoc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExportarLogADoc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnExportarLogADoc.Location = New System.Drawing.Point(479, 62)
        Me.btnExportarLogADoc.Name = "btnExportarLogADoc"
        Me.btnExportarLogADoc.Size = New System.Drawing.Size(100, 28)
        Me.btnExportarLogADoc.TabIndex = 4
        Me.btnExportarLogADoc.Text = "Exportar a .doc"
        Me.btnExportarLogADoc.UseVisualStyleBackColor = True
        '
        'chkModoVerbose
        '
        Me.chkModoVerbose.AutoSize = True
        Me.chkModoVerbose.Location = New System.Drawing.Point(341, 31)
        Me.chkModoVerbose.Name = "chkModoVerbose"
        Me.chkModoVerbose.Size = New System.Drawing.Size(95, 17)
        Me.chkModoVerbose.TabIndex = 15
        Me.chkModoVerbose.Text = "Modo Verbose"
        Me.chkModoVerbose.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(826, 324)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(126, 26)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Enviar tramas separadas " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "por 'Enter'"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtSimulacionEntrada
        '
        Me.txtSimulacionEntrada.Location = New System.Drawing.Point(3, 414)
        Me.txtSimulacionEntrada.Multiline = True
        Me.txtSimulacionEntrada.Name = "txtSimulacionEntrada"
        Me.txtSimulacionEntrada.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtSimulacionEntrada.Size = New System.Drawing.Size(787, 83)
        Me.txtSimulacionEntrada.TabIndex = 13
        Me.txtSimulacionEntrada.WordWrap = False
        '
        'txtTramasdePruebas
        '
        Me.txtTramasdePruebas.Location = New System.Drawing.Point(3, 303)
        Me.txtTramasdePruebas.Multiline = True
        Me.txtTramasdePruebas.Name = "txtTramasdePruebas"
        Me.txtTramasdePruebas.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtTramasdePruebas.Size = New System.Drawing.Size(787, 102)
        Me.txtTramasdePruebas.TabIndex = 6
        Me.txtTramasdePruebas.WordWrap = False
        '
        'btnSimularRecepcionTramas
        '
        Me.btnSimularRecepcionTramas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnSimularRecepcionTramas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnSimularRecepcionTramas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSimularRecepcionTramas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSimularRecepcionTramas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnSimularRecepcionTramas.Location = New System.Drawing.Point(829, 466)
        Me.btnSimularRecepcionTramas.Name = "btnSimularRecepcionTramas"
        Me.btnSimularRecepcionTramas.Size = New System.Drawing.Size(123, 26)
        Me.btnSimularRecepcionTramas.TabIndex = 14
        Me.btnSimularRecepcionTramas.Text = "Recibir"
        Me.btnSimularRecepcionTramas.UseVisualStyleBackColor = True
        '
        'btnEnviarTramasIndividuales
        '
        Me.btnEnviarTramasIndividuales.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEnviarTramasIndividuales.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnEnviarTramasIndividuales.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEnviarTramasIndividuales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEnviarTramasIndividuales.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEnviarTramasIndividuales.Location = New System.Drawing.Point(829, 353)
        Me.btnEnviarTramasIndividuales.Name = "btnEnviarTramasIndividuales"
        Me.btnEnviarTramasIndividuales.Size = New System.Drawing.Size(123, 26)
        Me.btnEnviarTramasIndividuales.TabIndex = 7
        Me.btnEnviarTramasIndividuales.Text = "Enviar"
        Me.btnEnviarTramasIndividuales.UseVisualStyleBackColor = True
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Location = New System.Drawing.Point(826, 417)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(122, 39)
        Me.Label213.TabIndex = 12
        Me.Label213.Text = "Simular la entrada " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de las siguientes tramas " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "separadas por 'Enter'"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkProcesarTramasEstadoEthernet)
        Me.GroupBox2.Controls.Add(Me.nudtimeOutRadio)
        Me.GroupBox2.Controls.Add(Me.nudTimeOutCable)
        Me.GroupBox2.Controls.Add(Me.nudMaxReintentos)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(340, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(245, 136)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "   Parámetros generales   "
        '
        'chkProcesarTramasEstadoEthernet
        '
        Me.chkProcesarTramasEstadoEthernet.AutoSize = True
        Me.chkProcesarTramasEstadoEthernet.Location = New System.Drawing.Point(18, 113)
        Me.chkProcesarTramasEstadoEthernet.Name = "chkProcesarTramasEstadoEthernet"
        Me.chkProcesarTramasEstadoEthernet.Size = New System.Drawing.Size(194, 17)
        Me.chkProcesarTramasEstadoEthernet.TabIndex = 9
        Me.chkProcesarTramasEstadoEthernet.Text = "Procesar tramas de estado ethernet"
        Me.chkProcesarTramasEstadoEthernet.UseVisualStyleBackColor = True
        '
        'nudtimeOutRadio
        '
        Me.nudtimeOutRadio.Location = New System.Drawing.Point(136, 84)
        Me.nudtimeOutRadio.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.nudtimeOutRadio.Minimum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudtimeOutRadio.Name = "nudtimeOutRadio"
        Me.nudtimeOutRadio.Size = New System.Drawing.Size(63, 20)
        Me.nudtimeOutRadio.TabIndex = 8
        Me.nudtimeOutRadio.Value = New Decimal(New Integer() {30000, 0, 0, 0})
        '
        'nudTimeOutCable
        '
        Me.nudTimeOutCable.Location = New System.Drawing.Point(136, 53)
        Me.nudTimeOutCable.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.nudTimeOutCable.Minimum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.nudTimeOutCable.Name = "nudTimeOutCable"
        Me.nudTimeOutCable.Size = New System.Drawing.Size(63, 20)
        Me.nudTimeOutCable.TabIndex = 8
        Me.nudTimeOutCable.Value = New Decimal(New Integer() {15000, 0, 0, 0})
        '
        'nudMaxReintentos
        '
        Me.nudMaxReintentos.Location = New System.Drawing.Point(136, 23)
        Me.nudMaxReintentos.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudMaxReintentos.Name = "nudMaxReintentos"
        Me.nudMaxReintentos.Size = New System.Drawing.Size(63, 20)
        Me.nudMaxReintentos.TabIndex = 8
        Me.nudMaxReintentos.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Reintentos por trama:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(216, 88)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(23, 13)
        Me.Label30.TabIndex = 7
        Me.Label30.Text = "ms."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(216, 57)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "ms."
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(15, 88)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(82, 13)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "Time Out radio :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 57)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Time Out cable:"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(257, 344)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(50, 20)
        Me.TextBox5.TabIndex = 26
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(162, 347)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(98, 13)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Mes adelanto hora:"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(106, 344)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(50, 20)
        Me.TextBox6.TabIndex = 24
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(21, 347)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(86, 13)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Mes atraso hora:"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Off", "Parcial", "Total"})
        Me.ComboBox1.Location = New System.Drawing.Point(204, 314)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(103, 21)
        Me.ComboBox1.TabIndex = 22
        Me.ComboBox1.Text = "Off"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(21, 317)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(93, 13)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "Nivel de potencia:"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Profundo", "Alto Nivel"})
        Me.ComboBox2.Location = New System.Drawing.Point(204, 283)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(103, 21)
        Me.ComboBox2.TabIndex = 20
        Me.ComboBox2.Text = "Profundo"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(21, 286)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(106, 13)
        Me.Label18.TabIndex = 19
        Me.Label18.Text = "Modo bajo consumo:"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Automático", "Manual"})
        Me.ComboBox3.Location = New System.Drawing.Point(204, 251)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(103, 21)
        Me.ComboBox3.TabIndex = 18
        Me.ComboBox3.Text = "Automático"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(21, 254)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(106, 13)
        Me.Label19.TabIndex = 17
        Me.Label19.Text = "Modo de asociación:"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"25   mW", "100 mW", "500 mW"})
        Me.ComboBox4.Location = New System.Drawing.Point(204, 220)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(103, 21)
        Me.ComboBox4.TabIndex = 16
        Me.ComboBox4.Text = "25   mW"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(21, 223)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(93, 13)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "Nivel de potencia:"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(257, 190)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(50, 20)
        Me.TextBox7.TabIndex = 14
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(21, 193)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(196, 13)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "Mínima corriente para detección noche:"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(257, 159)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(50, 20)
        Me.TextBox8.TabIndex = 12
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(21, 162)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(217, 13)
        Me.Label22.TabIndex = 11
        Me.Label22.Text = "Corriente baliza buen funcionamiento noche:"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(257, 129)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(50, 20)
        Me.TextBox9.TabIndex = 10
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(21, 132)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(140, 13)
        Me.Label23.TabIndex = 9
        Me.Label23.Text = "Tensión alarma bateria baja:"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(257, 100)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(50, 20)
        Me.TextBox10.TabIndex = 8
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(21, 103)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(181, 13)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "Min Max sin noticias del coordinador:"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(213, 72)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(45, 20)
        Me.TextBox11.TabIndex = 6
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(154, 72)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(45, 20)
        Me.TextBox12.TabIndex = 5
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(21, 75)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(127, 13)
        Me.Label25.TabIndex = 4
        Me.Label25.Text = "Última ID Conocida H - L:"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(138, 44)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(120, 20)
        Me.TextBox13.TabIndex = 3
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(21, 47)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(56, 13)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "Password:"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(138, 16)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(120, 20)
        Me.TextBox14.TabIndex = 1
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(21, 19)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(93, 13)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Número de Baliza:"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(497, 159)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(40, 20)
        Me.TextBox22.TabIndex = 86
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(497, 128)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(40, 20)
        Me.TextBox23.TabIndex = 84
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(340, 131)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(101, 13)
        Me.Label40.TabIndex = 83
        Me.Label40.Text = "Identificador de red:"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(497, 100)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(40, 20)
        Me.TextBox24.TabIndex = 82
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(340, 103)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(101, 13)
        Me.Label41.TabIndex = 81
        Me.Label41.Text = "Identificador de red:"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(340, 75)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(101, 13)
        Me.Label42.TabIndex = 79
        Me.Label42.Text = "Identificador de red:"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(497, 44)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(40, 20)
        Me.TextBox26.TabIndex = 78
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(497, 243)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(40, 20)
        Me.TextBox27.TabIndex = 92
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(340, 246)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(101, 13)
        Me.Label43.TabIndex = 91
        Me.Label43.Text = "Identificador de red:"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(497, 215)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(40, 20)
        Me.TextBox28.TabIndex = 90
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(340, 218)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(101, 13)
        Me.Label44.TabIndex = 89
        Me.Label44.Text = "Identificador de red:"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(497, 187)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(40, 20)
        Me.TextBox29.TabIndex = 88
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(340, 190)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(101, 13)
        Me.Label45.TabIndex = 87
        Me.Label45.Text = "Identificador de red:"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(340, 162)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(101, 13)
        Me.Label46.TabIndex = 85
        Me.Label46.Text = "Identificador de red:"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(340, 47)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(101, 13)
        Me.Label47.TabIndex = 77
        Me.Label47.Text = "Identificador de red:"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(447, 16)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(90, 20)
        Me.TextBox30.TabIndex = 76
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(340, 19)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(93, 13)
        Me.Label48.TabIndex = 75
        Me.Label48.Text = "Nombre de Baliza:"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Button7)
        Me.GroupBox10.Controls.Add(Me.Button8)
        Me.GroupBox10.Controls.Add(Me.Button9)
        Me.GroupBox10.Controls.Add(Me.Button10)
        Me.GroupBox10.Location = New System.Drawing.Point(24, 586)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(515, 60)
        Me.GroupBox10.TabIndex = 74
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Información"
        '
        'Button7
        '
        Me.Button7.Enabled = False
        Me.Button7.Location = New System.Drawing.Point(417, 22)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(82, 25)
        Me.Button7.TabIndex = 2
        Me.Button7.Text = "Escribir"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Enabled = False
        Me.Button8.Location = New System.Drawing.Point(332, 22)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(79, 25)
        Me.Button8.TabIndex = 1
        Me.Button8.Text = "Leer"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(146, 22)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(119, 25)
        Me.Button9.TabIndex = 0
        Me.Button9.Text = "Guardar MTU300"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(12, 22)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(119, 25)
        Me.Button10.TabIndex = 0
        Me.Button10.Text = "Cargar MT300"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TextBox31)
        Me.GroupBox11.Controls.Add(Me.RadioButton1)
        Me.GroupBox11.Controls.Add(Me.RadioButton2)
        Me.GroupBox11.Controls.Add(Me.TextBox32)
        Me.GroupBox11.Controls.Add(Me.RadioButton3)
        Me.GroupBox11.Controls.Add(Me.RadioButton4)
        Me.GroupBox11.Controls.Add(Me.TextBox33)
        Me.GroupBox11.Controls.Add(Me.RadioButton5)
        Me.GroupBox11.Controls.Add(Me.RadioButton6)
        Me.GroupBox11.Controls.Add(Me.TextBox34)
        Me.GroupBox11.Controls.Add(Me.RadioButton7)
        Me.GroupBox11.Controls.Add(Me.RadioButton8)
        Me.GroupBox11.Controls.Add(Me.Label49)
        Me.GroupBox11.Controls.Add(Me.Label50)
        Me.GroupBox11.Controls.Add(Me.Label51)
        Me.GroupBox11.Controls.Add(Me.Label52)
        Me.GroupBox11.Location = New System.Drawing.Point(24, 464)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(283, 116)
        Me.GroupBox11.TabIndex = 73
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Estado entradas externas"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(213, 87)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(58, 20)
        Me.TextBox31.TabIndex = 85
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(213, 64)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton1.TabIndex = 84
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Cerrado"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(213, 41)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(58, 17)
        Me.RadioButton2.TabIndex = 83
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Abierto"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(146, 87)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(58, 20)
        Me.TextBox32.TabIndex = 82
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(146, 64)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton3.TabIndex = 81
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Cerrado"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(146, 41)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(58, 17)
        Me.RadioButton4.TabIndex = 80
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Abierto"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(79, 87)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(58, 20)
        Me.TextBox33.TabIndex = 79
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(79, 64)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton5.TabIndex = 78
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Cerrado"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(79, 41)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(58, 17)
        Me.RadioButton6.TabIndex = 77
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Abierto"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(12, 87)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(58, 20)
        Me.TextBox34.TabIndex = 76
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(12, 64)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton7.TabIndex = 75
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Cerrado"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(12, 41)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(58, 17)
        Me.RadioButton8.TabIndex = 74
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "Abierto"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(210, 25)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(53, 13)
        Me.Label49.TabIndex = 73
        Me.Label49.Text = "Entrada 4"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(143, 25)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(53, 13)
        Me.Label50.TabIndex = 72
        Me.Label50.Text = "Entrada 3"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(76, 25)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(53, 13)
        Me.Label51.TabIndex = 71
        Me.Label51.Text = "Entrada 2"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(9, 25)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(53, 13)
        Me.Label52.TabIndex = 70
        Me.Label52.Text = "Entrada 1"
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Sensor de giro", "Entrada externa 4"})
        Me.ComboBox5.Location = New System.Drawing.Point(204, 433)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(103, 21)
        Me.ComboBox5.TabIndex = 72
        Me.ComboBox5.Text = "Sensor de giro"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(21, 436)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(153, 13)
        Me.Label53.TabIndex = 71
        Me.Label53.Text = "Funcionalidad entrada externa:"
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"15A", "100A"})
        Me.ComboBox6.Location = New System.Drawing.Point(204, 404)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(103, 21)
        Me.ComboBox6.TabIndex = 70
        Me.ComboBox6.Text = "15A"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(21, 407)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(172, 13)
        Me.Label54.TabIndex = 69
        Me.Label54.Text = "Fondo escala corriente panel solar:"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(257, 374)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(50, 20)
        Me.TextBox35.TabIndex = 67
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(195, 374)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(50, 20)
        Me.TextBox36.TabIndex = 66
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(247, 377)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(10, 13)
        Me.Label55.TabIndex = 68
        Me.Label55.Text = ":"
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"+", "-"})
        Me.ComboBox7.Location = New System.Drawing.Point(106, 374)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(66, 21)
        Me.ComboBox7.TabIndex = 28
        Me.ComboBox7.Text = "+"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(21, 377)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(82, 13)
        Me.Label56.TabIndex = 27
        Me.Label56.Text = "Desvío Horario:"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(257, 344)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(50, 20)
        Me.TextBox37.TabIndex = 26
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(162, 347)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(98, 13)
        Me.Label57.TabIndex = 25
        Me.Label57.Text = "Mes adelanto hora:"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(106, 344)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(50, 20)
        Me.TextBox38.TabIndex = 24
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(21, 347)
        Me.Label58.Name = "Label58"
    End Sub
End Class
