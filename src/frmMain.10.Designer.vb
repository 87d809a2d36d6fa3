Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        'lblmmbMinCalidadGPS 
        lblmmbMinCalidadGPS.Text = "Min. calidad GPS :"
        'lblmmbGradosLongitud 
        lblmmbGradosLongitud.AutoSize = True
        lblmmbGradosLongitud.Location = New System.Drawing.Point(22, 309)
        lblmmbGradosLongitud.Name = "lblmmbGradosLongitud"
        lblmmbGradosLongitud.Size = New System.Drawing.Size(89, 13)
        lblmmbGradosLongitud.TabIndex = 144
        lblmmbGradosLongitud.Text = "Longitud teórica :"
        'nudmmbMaximaVariacionDist 
        nudmmbMaximaVariacionDist.Location = New System.Drawing.Point(169, 162)
        nudmmbMaximaVariacionDist.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        nudmmbMaximaVariacionDist.Name = "nudmmbMaximaVariacionDist"
        nudmmbMaximaVariacionDist.Size = New System.Drawing.Size(61, 20)
        nudmmbMaximaVariacionDist.TabIndex = 147
        'lblmmbGradosLatitud 
        lblmmbGradosLatitud.AutoSize = True
        lblmmbGradosLatitud.Location = New System.Drawing.Point(22, 280)
        lblmmbGradosLatitud.Name = "lblmmbGradosLatitud"
        lblmmbGradosLatitud.Size = New System.Drawing.Size(80, 13)
        lblmmbGradosLatitud.TabIndex = 144
        lblmmbGradosLatitud.Text = "Latitud teórica :"
        'lblmmbGradosLongitudG 
        lblmmbGradosLongitudG.AutoSize = True
        lblmmbGradosLongitudG.Location = New System.Drawing.Point(183, 303)
        lblmmbGradosLongitudG.Name = "lblmmbGradosLongitudG"
        lblmmbGradosLongitudG.Size = New System.Drawing.Size(110, 13)
        lblmmbGradosLongitudG.TabIndex = 144
        lblmmbGradosLongitudG.Text = "º             '                  ''"
        'lblmmbMaximaVariacionDistM 
        lblmmbMaximaVariacionDistM.AutoSize = True
        lblmmbMaximaVariacionDistM.Location = New System.Drawing.Point(233, 164)
        lblmmbMaximaVariacionDistM.Name = "lblmmbMaximaVariacionDistM"
        lblmmbMaximaVariacionDistM.Size = New System.Drawing.Size(18, 13)
        lblmmbMaximaVariacionDistM.TabIndex = 146
        lblmmbMaximaVariacionDistM.Text = "m."
        'lblmmbGradosLatitudG 
        lblmmbGradosLatitudG.AutoSize = True
        lblmmbGradosLatitudG.Location = New System.Drawing.Point(183, 277)
        lblmmbGradosLatitudG.Name = "lblmmbGradosLatitudG"
        lblmmbGradosLatitudG.Size = New System.Drawing.Size(110, 13)
        lblmmbGradosLatitudG.TabIndex = 144
        lblmmbGradosLatitudG.Text = "º             '                  ''"
        'lblmmbRadioBorneoM 
        lblmmbRadioBorneoM.AutoSize = True
        lblmmbRadioBorneoM.Location = New System.Drawing.Point(233, 134)
        lblmmbRadioBorneoM.Name = "lblmmbRadioBorneoM"
        lblmmbRadioBorneoM.Size = New System.Drawing.Size(18, 13)
        lblmmbRadioBorneoM.TabIndex = 4
        lblmmbRadioBorneoM.Text = "m."
        'lblmmbMaximaVariacionDist 
        lblmmbMaximaVariacionDist.AutoSize = True
        lblmmbMaximaVariacionDist.Location = New System.Drawing.Point(22, 164)
        lblmmbMaximaVariacionDist.Name = "lblmmbMaximaVariacionDist"
        lblmmbMaximaVariacionDist.Size = New System.Drawing.Size(127, 13)
        lblmmbMaximaVariacionDist.TabIndex = 145
        lblmmbMaximaVariacionDist.Text = "Máx. variación distancia :"
        'nudmmbRadioBorneo 
        nudmmbRadioBorneo.Location = New System.Drawing.Point(169, 132)
        nudmmbRadioBorneo.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        nudmmbRadioBorneo.Name = "nudmmbRadioBorneo"
        nudmmbRadioBorneo.Size = New System.Drawing.Size(61, 20)
        nudmmbRadioBorneo.TabIndex = 38
        'txtmmbMinCalidadGPS 
        txtmmbMinCalidadGPS.Location = New System.Drawing.Point(169, 74)
        txtmmbMinCalidadGPS.Mask = "9,9"
        txtmmbMinCalidadGPS.Name = "txtmmbMinCalidadGPS"
        txtmmbMinCalidadGPS.Size = New System.Drawing.Size(61, 20)
        txtmmbMinCalidadGPS.TabIndex = 41
        'lblmmbMinCantidadSatelites 
        lblmmbMinCantidadSatelites.AutoSize = True
        lblmmbMinCantidadSatelites.Location = New System.Drawing.Point(22, 106)
        lblmmbMinCantidadSatelites.Name = "lblmmbMinCantidadSatelites"
        lblmmbMinCantidadSatelites.Size = New System.Drawing.Size(118, 13)
        lblmmbMinCantidadSatelites.TabIndex = 136
        lblmmbMinCantidadSatelites.Text = "Min. cantidad satélites :"
        'nudmmbMinCantidadSatelites 
        nudmmbMinCantidadSatelites.Location = New System.Drawing.Point(169, 104)
        nudmmbMinCantidadSatelites.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        nudmmbMinCantidadSatelites.Name = "nudmmbMinCantidadSatelites"
        nudmmbMinCantidadSatelites.Size = New System.Drawing.Size(61, 20)
        nudmmbMinCantidadSatelites.TabIndex = 42
        'nudmmbDesvioMinutos 
        nudmmbDesvioMinutos.Location = New System.Drawing.Point(239, 190)
        nudmmbDesvioMinutos.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        nudmmbDesvioMinutos.Name = "nudmmbDesvioMinutos"
        nudmmbDesvioMinutos.Size = New System.Drawing.Size(44, 20)
        nudmmbDesvioMinutos.TabIndex = 45
        'cmbmmbDesviohorario 
        cmbmmbDesviohorario.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbmmbDesviohorario.FormattingEnabled = True
        cmbmmbDesviohorario.Items.AddRange(New Object() {"+", "-"})
        cmbmmbDesviohorario.Location = New System.Drawing.Point(146, 190)
        cmbmmbDesviohorario.Name = "cmbmmbDesviohorario"
        cmbmmbDesviohorario.Size = New System.Drawing.Size(33, 21)
        cmbmmbDesviohorario.TabIndex = 43
        'nudmmbDesvioHoras 
        nudmmbDesvioHoras.Location = New System.Drawing.Point(184, 190)
        nudmmbDesvioHoras.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        nudmmbDesvioHoras.Name = "nudmmbDesvioHoras"
        nudmmbDesvioHoras.Size = New System.Drawing.Size(44, 20)
        nudmmbDesvioHoras.TabIndex = 44
        'cmbmmbMesAdelantoHora 
        cmbmmbMesAdelantoHora.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbmmbMesAdelantoHora.FormattingEnabled = True
        cmbmmbMesAdelantoHora.Items.AddRange(New Object() {"Ninguno", "Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"})
        cmbmmbMesAdelantoHora.Location = New System.Drawing.Point(146, 219)
        cmbmmbMesAdelantoHora.Name = "cmbmmbMesAdelantoHora"
        cmbmmbMesAdelantoHora.Size = New System.Drawing.Size(137, 21)
        cmbmmbMesAdelantoHora.TabIndex = 46
        'cmbmmbMesAtrasoHora 
        cmbmmbMesAtrasoHora.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbmmbMesAtrasoHora.FormattingEnabled = True
        cmbmmbMesAtrasoHora.Items.AddRange(New Object() {"Ninguno", "Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"})
        cmbmmbMesAtrasoHora.Location = New System.Drawing.Point(146, 248)
        cmbmmbMesAtrasoHora.Name = "cmbmmbMesAtrasoHora"
        cmbmmbMesAtrasoHora.Size = New System.Drawing.Size(138, 21)
        cmbmmbMesAtrasoHora.TabIndex = 47
        'Label167 
        Label167.AutoSize = True
        Label167.Location = New System.Drawing.Point(229, 193)
        Label167.Name = "Label167"
        Label167.Size = New System.Drawing.Size(10, 13)
        Label167.TabIndex = 141
        Label167.Text = ":"
        'lblmmbMesAtrasoHora 
        lblmmbMesAtrasoHora.AutoSize = True
        lblmmbMesAtrasoHora.Location = New System.Drawing.Point(22, 251)
        lblmmbMesAtrasoHora.Name = "lblmmbMesAtrasoHora"
        lblmmbMesAtrasoHora.Size = New System.Drawing.Size(89, 13)
        lblmmbMesAtrasoHora.TabIndex = 144
        lblmmbMesAtrasoHora.Text = "Mes Atraso Hora:"
        'lblmmbDesvioHoras 
        lblmmbDesvioHoras.AutoSize = True
        lblmmbDesvioHoras.Location = New System.Drawing.Point(22, 193)
        lblmmbDesvioHoras.Name = "lblmmbDesvioHoras"
        lblmmbDesvioHoras.Size = New System.Drawing.Size(82, 13)
        lblmmbDesvioHoras.TabIndex = 138
        lblmmbDesvioHoras.Text = "Desvío Horario:"
        'lblmmbMesAdelantoHora 
        lblmmbMesAdelantoHora.AutoSize = True
        lblmmbMesAdelantoHora.Location = New System.Drawing.Point(22, 222)
        lblmmbMesAdelantoHora.Name = "lblmmbMesAdelantoHora"
        lblmmbMesAdelantoHora.Size = New System.Drawing.Size(101, 13)
        lblmmbMesAdelantoHora.TabIndex = 143
        lblmmbMesAdelantoHora.Text = "Mes Adelanto Hora:"
        'tabMMB02_Gsm1 
        tabMMB02_Gsm1.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(240, Byte), Integer))
        tabMMB02_Gsm1.Controls.Add(Me.GroupBox42)
        tabMMB02_Gsm1.Controls.Add(Me.GroupBox41)
        tabMMB02_Gsm1.Controls.Add(Me.lblmmbPIN1)
        tabMMB02_Gsm1.Controls.Add(Me.lblmmbPUK1)
        tabMMB02_Gsm1.Controls.Add(Me.nudmmbPIN1)
        tabMMB02_Gsm1.Controls.Add(Me.nudmmbPUK1)
        tabMMB02_Gsm1.Controls.Add(Me.GroupBox13)
        tabMMB02_Gsm1.Controls.Add(Me.cmbmmbTipoConexionGRPS1)
        tabMMB02_Gsm1.Controls.Add(Me.lblmmbTipoConexionGRPS1)
        tabMMB02_Gsm1.Location = New System.Drawing.Point(4, 22)
        tabMMB02_Gsm1.Name = "tabMMB02_Gsm1"
        tabMMB02_Gsm1.Padding = New System.Windows.Forms.Padding(3)
        tabMMB02_Gsm1.Size = New System.Drawing.Size(522, 356)
        tabMMB02_Gsm1.TabIndex = 3
        tabMMB02_Gsm1.Text = "    GSM 1    "
        'GroupBox42 
        GroupBox42.Controls.Add(Me.lblmmbCentroControl1GSM1)
        GroupBox42.Controls.Add(Me.lblmmbMaxSMSxdiaGSM1)
        GroupBox42.Controls.Add(Me.GroupBox39)
        GroupBox42.Controls.Add(Me.nudmmbMaxSMSxdiaGSM1)
        GroupBox42.Controls.Add(Me.lblmmbCentroControl2GSM1)
        GroupBox42.Controls.Add(Me.txtmmbCentroControl1GSM1)
        GroupBox42.Controls.Add(Me.txtmmbCentroControl2GSM1)
        GroupBox42.Location = New System.Drawing.Point(258, 152)
        GroupBox42.Name = "GroupBox42"
        GroupBox42.Size = New System.Drawing.Size(220, 195)
        GroupBox42.TabIndex = 126
        GroupBox42.TabStop = False
        GroupBox42.Text = "  SMS  "
        'lblmmbCentroControl1GSM1 
        lblmmbCentroControl1GSM1.AutoSize = True
        lblmmbCentroControl1GSM1.Location = New System.Drawing.Point(13, 26)
        lblmmbCentroControl1GSM1.Name = "lblmmbCentroControl1GSM1"
        lblmmbCentroControl1GSM1.Size = New System.Drawing.Size(100, 13)
        lblmmbCentroControl1GSM1.TabIndex = 110
        lblmmbCentroControl1GSM1.Text = "Centro de control 1:"
        'lblmmbMaxSMSxdiaGSM1 
        lblmmbMaxSMSxdiaGSM1.AutoSize = True
        lblmmbMaxSMSxdiaGSM1.Location = New System.Drawing.Point(13, 86)
        lblmmbMaxSMSxdiaGSM1.Name = "lblmmbMaxSMSxdiaGSM1"
        lblmmbMaxSMSxdiaGSM1.Size = New System.Drawing.Size(86, 13)
        lblmmbMaxSMSxdiaGSM1.TabIndex = 2
        lblmmbMaxSMSxdiaGSM1.Text = "Máx SMS x día :"
        'GroupBox39 
        GroupBox39.Controls.Add(Me.chkmmbTXsmsCControl2_1)
        GroupBox39.Controls.Add(Me.chkmmbTXsmsCControl1_1)
        GroupBox39.Location = New System.Drawing.Point(13, 116)
        GroupBox39.Name = "GroupBox39"
        GroupBox39.Size = New System.Drawing.Size(184, 74)
        GroupBox39.TabIndex = 124
        GroupBox39.TabStop = False
        GroupBox39.Text = "  Tx sms estado  "
        'chkmmbTXsmsCControl2_1 
        chkmmbTXsmsCControl2_1.AutoSize = True
        chkmmbTXsmsCControl2_1.Location = New System.Drawing.Point(25, 46)
        chkmmbTXsmsCControl2_1.Name = "chkmmbTXsmsCControl2_1"
        chkmmbTXsmsCControl2_1.Size = New System.Drawing.Size(116, 17)
        chkmmbTXsmsCControl2_1.TabIndex = 1
        chkmmbTXsmsCControl2_1.Text = "Centro de control 2"
        chkmmbTXsmsCControl2_1.UseVisualStyleBackColor = True
        'chkmmbTXsmsCControl1_1 
        chkmmbTXsmsCControl1_1.AutoSize = True
        chkmmbTXsmsCControl1_1.Location = New System.Drawing.Point(25, 23)
        chkmmbTXsmsCControl1_1.Name = "chkmmbTXsmsCControl1_1"
        chkmmbTXsmsCControl1_1.Size = New System.Drawing.Size(116, 17)
        chkmmbTXsmsCControl1_1.TabIndex = 0
        chkmmbTXsmsCControl1_1.Text = "Centro de control 1"
        chkmmbTXsmsCControl1_1.UseVisualStyleBackColor = True
        'nudmmbMaxSMSxdiaGSM1 
        nudmmbMaxSMSxdiaGSM1.Location = New System.Drawing.Point(117, 82)
        nudmmbMaxSMSxdiaGSM1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        nudmmbMaxSMSxdiaGSM1.Name = "nudmmbMaxSMSxdiaGSM1"
        nudmmbMaxSMSxdiaGSM1.Size = New System.Drawing.Size(50, 20)
        nudmmbMaxSMSxdiaGSM1.TabIndex = 37
        'lblmmbCentroControl2GSM1 
        lblmmbCentroControl2GSM1.AutoSize = True
        lblmmbCentroControl2GSM1.Location = New System.Drawing.Point(13, 56)
        lblmmbCentroControl2GSM1.Name = "lblmmbCentroControl2GSM1"
        lblmmbCentroControl2GSM1.Size = New System.Drawing.Size(100, 13)
        lblmmbCentroControl2GSM1.TabIndex = 110
        lblmmbCentroControl2GSM1.Text = "Centro de control 2:"
        'txtmmbCentroControl1GSM1 
        txtmmbCentroControl1GSM1.Location = New System.Drawing.Point(117, 22)
        txtmmbCentroControl1GSM1.MaxLength = 15
        txtmmbCentroControl1GSM1.Name = "txtmmbCentroControl1GSM1"
        txtmmbCentroControl1GSM1.Size = New System.Drawing.Size(84, 20)
        txtmmbCentroControl1GSM1.TabIndex = 25
        'txtmmbCentroControl2GSM1 
        txtmmbCentroControl2GSM1.Location = New System.Drawing.Point(117, 52)
        txtmmbCentroControl2GSM1.MaxLength = 15
        txtmmbCentroControl2GSM1.Name = "txtmmbCentroControl2GSM1"
        txtmmbCentroControl2GSM1.Size = New System.Drawing.Size(84, 20)
        txtmmbCentroControl2GSM1.TabIndex = 25
        'GroupBox41 
        GroupBox41.Controls.Add(Me.chkmmbNMEA1)
        GroupBox41.Controls.Add(Me.chkmmbEthernet1)
        GroupBox41.Controls.Add(Me.txtmmbDireccionGPRS1)
        GroupBox41.Controls.Add(Me.txtmmbDNS2_d_1)
        GroupBox41.Controls.Add(Me.lblmmbDireccionGPRS1)
        GroupBox41.Controls.Add(Me.lblmmbPuertoGPRS1)
        GroupBox41.Controls.Add(Me.txtmmbDNS2_c_1)
        GroupBox41.Controls.Add(Me.txtmmbClaveGPRS1)
        GroupBox41.Controls.Add(Me.lblmmbClaveGPRS1)
        GroupBox41.Controls.Add(Me.txtmmbDNS2_b_1)
        GroupBox41.Controls.Add(Me.txtmmbUsuarioGPRS1)
        GroupBox41.Controls.Add(Me.lblmmbUsuarioGPRS1)
        GroupBox41.Controls.Add(Me.cmbmmbModoConexionGPRS1)
        GroupBox41.Controls.Add(Me.nudmmbPuertoGPRS1)
        GroupBox41.Controls.Add(Me.txtmmbDNS2_a_1)
        GroupBox41.Controls.Add(Me.txtmmbAPN1)
        GroupBox41.Controls.Add(Me.lblmmbAPN1)
        GroupBox41.Controls.Add(Me.lblmmbModoConexionGPRS1)
        GroupBox41.Controls.Add(Me.lblmmbDNS2)
        GroupBox41.Controls.Add(Me.nudmmbMinSinClienteGPRS1)
        GroupBox41.Controls.Add(Me.txtmmbDNS1_d_1)
        GroupBox41.Controls.Add(Me.lblmmbMinSinClienteGPRS1min)
        GroupBox41.Controls.Add(Me.lblmmbDNS1)
        GroupBox41.Controls.Add(Me.lblmmbMinSinClienteGPRS1)
        GroupBox41.Controls.Add(Me.txtmmbDNS1_c_1)
        GroupBox41.Controls.Add(Me.txtmmbDNS1_a_1)
        GroupBox41.Controls.Add(Me.txtmmbDNS1_b_1)
        GroupBox41.Location = New System.Drawing.Point(18, 70)
        GroupBox41.Name = "GroupBox41"
        GroupBox41.Size = New System.Drawing.Size(218, 276)
        GroupBox41.TabIndex = 125
        GroupBox41.TabStop = False
        GroupBox41.Text = "  GPRS  "
        'chkmmbNMEA1 
        chkmmbNMEA1.AutoSize = True
        chkmmbNMEA1.Location = New System.Drawing.Point(106, 247)
        chkmmbNMEA1.Name = "chkmmbNMEA1"
        chkmmbNMEA1.Size = New System.Drawing.Size(57, 17)
        chkmmbNMEA1.TabIndex = 125
        chkmmbNMEA1.Text = "NMEA"
        chkmmbNMEA1.UseVisualStyleBackColor = True
        'chkmmbEthernet1 
        chkmmbEthernet1.AutoSize = True
        chkmmbEthernet1.Location = New System.Drawing.Point(17, 247)
        chkmmbEthernet1.Name = "chkmmbEthernet1"
        chkmmbEthernet1.Size = New System.Drawing.Size(66, 17)
        chkmmbEthernet1.TabIndex = 124
        chkmmbEthernet1.Text = "Ethernet"
        chkmmbEthernet1.UseVisualStyleBackColor = True
        'txtmmbDireccionGPRS1 
        txtmmbDireccionGPRS1.Location = New System.Drawing.Point(106, 218)
        txtmmbDireccionGPRS1.Name = "txtmmbDireccionGPRS1"
        txtmmbDireccionGPRS1.Size = New System.Drawing.Size(103, 20)
        txtmmbDireccionGPRS1.TabIndex = 28
        'txtmmbDNS2_d_1 
        txtmmbDNS2_d_1.Location = New System.Drawing.Point(176, 93)
        txtmmbDNS2_d_1.Name = "txtmmbDNS2_d_1"
        txtmmbDNS2_d_1.Size = New System.Drawing.Size(32, 20)
        txtmmbDNS2_d_1.TabIndex = 36
        txtmmbDNS2_d_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lblmmbDireccionGPRS1 
        lblmmbDireccionGPRS1.AutoSize = True
        lblmmbDireccionGPRS1.Location = New System.Drawing.Point(14, 222)
        lblmmbDireccionGPRS1.Name = "lblmmbDireccionGPRS1"
        lblmmbDireccionGPRS1.Size = New System.Drawing.Size(88, 13)
        lblmmbDireccionGPRS1.TabIndex = 116
        lblmmbDireccionGPRS1.Text = "Dirección GPRS:"
        'lblmmbPuertoGPRS1 
        lblmmbPuertoGPRS1.AutoSize = True
        lblmmbPuertoGPRS1.Location = New System.Drawing.Point(14, 197)
        lblmmbPuertoGPRS1.Name = "lblmmbPuertoGPRS1"
        lblmmbPuertoGPRS1.Size = New System.Drawing.Size(74, 13)
        lblmmbPuertoGPRS1.TabIndex = 114
        lblmmbPuertoGPRS1.Text = "Puerto GPRS:"
        'txtmmbDNS2_c_1 
        txtmmbDNS2_c_1.Location = New System.Drawing.Point(138, 93)
        txtmmbDNS2_c_1.Name = "txtmmbDNS2_c_1"
        txtmmbDNS2_c_1.Size = New System.Drawing.Size(32, 20)
        txtmmbDNS2_c_1.TabIndex = 35
        txtmmbDNS2_c_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtmmbClaveGPRS1 
        txtmmbClaveGPRS1.Location = New System.Drawing.Point(106, 168)
        txtmmbClaveGPRS1.MaxLength = 32
        txtmmbClaveGPRS1.Name = "txtmmbClaveGPRS1"
        txtmmbClaveGPRS1.Size = New System.Drawing.Size(103, 20)
        txtmmbClaveGPRS1.TabIndex = 26
        'lblmmbClaveGPRS1 
        lblmmbClaveGPRS1.AutoSize = True
        lblmmbClaveGPRS1.Location = New System.Drawing.Point(14, 172)
        lblmmbClaveGPRS1.Name = "lblmmbClaveGPRS1"
        lblmmbClaveGPRS1.Size = New System.Drawing.Size(70, 13)
        lblmmbClaveGPRS1.TabIndex = 112
        lblmmbClaveGPRS1.Text = "Clave GPRS:"
        'txtmmbDNS2_b_1 
        txtmmbDNS2_b_1.Location = New System.Drawing.Point(100, 93)
        txtmmbDNS2_b_1.Name = "txtmmbDNS2_b_1"
        txtmmbDNS2_b_1.Size = New System.Drawing.Size(32, 20)
        txtmmbDNS2_b_1.TabIndex = 34
        txtmmbDNS2_b_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtmmbUsuarioGPRS1 
        txtmmbUsuarioGPRS1.Location = New System.Drawing.Point(106, 143)
        txtmmbUsuarioGPRS1.MaxLength = 32
        txtmmbUsuarioGPRS1.Name = "txtmmbUsuarioGPRS1"
        txtmmbUsuarioGPRS1.Size = New System.Drawing.Size(103, 20)
        txtmmbUsuarioGPRS1.TabIndex = 25
        'lblmmbUsuarioGPRS1 
        lblmmbUsuarioGPRS1.AutoSize = True
        lblmmbUsuarioGPRS1.Location = New System.Drawing.Point(14, 147)
        lblmmbUsuarioGPRS1.Name = "lblmmbUsuarioGPRS1"
        lblmmbUsuarioGPRS1.Size = New System.Drawing.Size(79, 13)
        lblmmbUsuarioGPRS1.TabIndex = 110
        lblmmbUsuarioGPRS1.Text = "Usuario GPRS:"
        'cmbmmbModoConexionGPRS1 
        cmbmmbModoConexionGPRS1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbmmbModoConexionGPRS1.FormattingEnabled = True
        cmbmmbModoConexionGPRS1.Items.AddRange(New Object() {"Cliente", "Servidor"})
        cmbmmbModoConexionGPRS1.Location = New System.Drawing.Point(126, 43)
        cmbmmbModoConexionGPRS1.Name = "cmbmmbModoConexionGPRS1"
        cmbmmbModoConexionGPRS1.Size = New System.Drawing.Size(83, 21)
        cmbmmbModoConexionGPRS1.TabIndex = 22
        'nudmmbPuertoGPRS1 
        nudmmbPuertoGPRS1.Location = New System.Drawing.Point(106, 193)
        nudmmbPuertoGPRS1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        nudmmbPuertoGPRS1.Name = "nudmmbPuertoGPRS1"
        nudmmbPuertoGPRS1.Size = New System.Drawing.Size(52, 20)
        nudmmbPuertoGPRS1.TabIndex = 27
        'txtmmbDNS2_a_1 
        txtmmbDNS2_a_1.Location = New System.Drawing.Point(62, 93)
        txtmmbDNS2_a_1.Name = "txtmmbDNS2_a_1"
        txtmmbDNS2_a_1.Size = New System.Drawing.Size(32, 20)
        txtmmbDNS2_a_1.TabIndex = 33
        txtmmbDNS2_a_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtmmbAPN1 
        txtmmbAPN1.Location = New System.Drawing.Point(52, 19)
        txtmmbAPN1.MaxLength = 32
        txtmmbAPN1.Name = "txtmmbAPN1"
        txtmmbAPN1.Size = New System.Drawing.Size(157, 20)
        txtmmbAPN1.TabIndex = 24
        'lblmmbAPN1 
        lblmmbAPN1.AutoSize = True
        lblmmbAPN1.Location = New System.Drawing.Point(14, 22)
        lblmmbAPN1.Name = "lblmmbAPN1"
        lblmmbAPN1.Size = New System.Drawing.Size(32, 13)
        lblmmbAPN1.TabIndex = 108
        lblmmbAPN1.Text = "APN:"
        'lblmmbModoConexionGPRS1 
        lblmmbModoConexionGPRS1.AutoSize = True
        lblmmbModoConexionGPRS1.Location = New System.Drawing.Point(14, 47)
        lblmmbModoConexionGPRS1.Name = "lblmmbModoConexionGPRS1"
        lblmmbModoConexionGPRS1.Size = New System.Drawing.Size(106, 13)
        lblmmbModoConexionGPRS1.TabIndex = 104
        lblmmbModoConexionGPRS1.Text = "Modo Conex. GPRS:"
        'lblmmbDNS2 
        lblmmbDNS2.AutoSize = True
        lblmmbDNS2.Location = New System.Drawing.Point(14, 97)
        lblmmbDNS2.Name = "lblmmbDNS2"
        lblmmbDNS2.Size = New System.Drawing.Size(42, 13)
        lblmmbDNS2.TabIndex = 123
        lblmmbDNS2.Text = "DNS 2:"
        'nudmmbMinSinClienteGPRS1 
        nudmmbMinSinClienteGPRS1.Location = New System.Drawing.Point(140, 118)
        nudmmbMinSinClienteGPRS1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        nudmmbMinSinClienteGPRS1.Name = "nudmmbMinSinClienteGPRS1"
        nudmmbMinSinClienteGPRS1.Size = New System.Drawing.Size(41, 20)
        nudmmbMinSinClienteGPRS1.TabIndex = 37
        'txtmmbDNS1_d_1 
        txtmmbDNS1_d_1.Location = New System.Drawing.Point(176, 68)
        txtmmbDNS1_d_1.Name = "txtmmbDNS1_d_1"
        txtmmbDNS1_d_1.Size = New System.Drawing.Size(32, 20)
        txtmmbDNS1_d_1.TabIndex = 32
        txtmmbDNS1_d_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lblmmbMinSinClienteGPRS1min 
        lblmmbMinSinClienteGPRS1min.AutoSize = True
        lblmmbMinSinClienteGPRS1min.Location = New System.Drawing.Point(185, 122)
        lblmmbMinSinClienteGPRS1min.Name = "lblmmbMinSinClienteGPRS1min"
        lblmmbMinSinClienteGPRS1min.Size = New System.Drawing.Size(26, 13)
        lblmmbMinSinClienteGPRS1min.TabIndex = 4
        lblmmbMinSinClienteGPRS1min.Text = "min."
        'lblmmbDNS1 
        lblmmbDNS1.AutoSize = True
        lblmmbDNS1.Location = New System.Drawing.Point(14, 72)
        lblmmbDNS1.Name = "lblmmbDNS1"
        lblmmbDNS1.Size = New System.Drawing.Size(42, 13)
        lblmmbDNS1.TabIndex = 118
        lblmmbDNS1.Text = "DNS 1:"
        'lblmmbMinSinClienteGPRS1 
        lblmmbMinSinClienteGPRS1.AutoSize = True
        lblmmbMinSinClienteGPRS1.Location = New System.Drawing.Point(14, 122)
        lblmmbMinSinClienteGPRS1.Name = "lblmmbMinSinClienteGPRS1"
        lblmmbMinSinClienteGPRS1.Size = New System.Drawing.Size(116, 13)
        lblmmbMinSinClienteGPRS1.TabIndex = 2
        lblmmbMinSinClienteGPRS1.Text = "Min. sin cliente GPRS :"
        'txtmmbDNS1_c_1 
        txtmmbDNS1_c_1.Location = New System.Drawing.Point(138, 68)
        txtmmbDNS1_c_1.Name = "txtmmbDNS1_c_1"
        txtmmbDNS1_c_1.Size = New System.Drawing.Size(32, 20)
        txtmmbDNS1_c_1.TabIndex = 31
        txtmmbDNS1_c_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtmmbDNS1_a_1 
        txtmmbDNS1_a_1.Location = New System.Drawing.Point(62, 68)
        txtmmbDNS1_a_1.Name = "txtmmbDNS1_a_1"
        txtmmbDNS1_a_1.Size = New System.Drawing.Size(32, 20)
        txtmmbDNS1_a_1.TabIndex = 29
        txtmmbDNS1_a_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtmmbDNS1_b_1 
        txtmmbDNS1_b_1.Location = New System.Drawing.Point(100, 68)
        txtmmbDNS1_b_1.Name = "txtmmbDNS1_b_1"
        txtmmbDNS1_b_1.Size = New System.Drawing.Size(32, 20)
        txtmmbDNS1_b_1.TabIndex = 30
        txtmmbDNS1_b_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lblmmbPIN1 
        lblmmbPIN1.AutoSize = True
        lblmmbPIN1.Location = New System.Drawing.Point(24, 19)
        lblmmbPIN1.Name = "lblmmbPIN1"
        lblmmbPIN1.Size = New System.Drawing.Size(31, 13)
        lblmmbPIN1.TabIndex = 4
        lblmmbPIN1.Text = "PIN :"
        'lblmmbPUK1 
        lblmmbPUK1.AutoSize = True
        lblmmbPUK1.Location = New System.Drawing.Point(24, 43)
        lblmmbPUK1.Name = "lblmmbPUK1"
        lblmmbPUK1.Size = New System.Drawing.Size(35, 13)
        lblmmbPUK1.TabIndex = 4
        lblmmbPUK1.Text = "PUK :"
        'nudmmbPIN1 
        nudmmbPIN1.Location = New System.Drawing.Point(79, 17)
        nudmmbPIN1.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        nudmmbPIN1.Name = "nudmmbPIN1"
        nudmmbPIN1.Size = New System.Drawing.Size(90, 20)
        nudmmbPIN1.TabIndex = 20
        'nudmmbPUK1 
        nudmmbPUK1.Location = New System.Drawing.Point(79, 41)
        nudmmbPUK1.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        nudmmbPUK1.Name = "nudmmbPUK1"
        nudmmbPUK1.Size = New System.Drawing.Size(90, 20)
        nudmmbPUK1.TabIndex = 21
        'GroupBox13 
        GroupBox13.Controls.Add(Me.chkmmbGSM850_1)
        GroupBox13.Controls.Add(Me.chkmmbGSM900_1)
        GroupBox13.Controls.Add(Me.chkmmbDCS1800_1)
        GroupBox13.Controls.Add(Me.chkmmbPCS1800_1)
        GroupBox13.Controls.Add(Me.chkmmbPCS1900_1)
        GroupBox13.Controls.Add(Me.chkmmbAutobanda1)
        GroupBox13.Location = New System.Drawing.Point(258, 55)
        GroupBox13.Name = "GroupBox13"
        GroupBox13.Size = New System.Drawing.Size(220, 84)
        GroupBox13.TabIndex = 9
        GroupBox13.TabStop = False
        GroupBox13.Text = "  Banda GSM  "
        'chkmmbGSM850_1 
        chkmmbGSM850_1.AutoSize = True
        chkmmbGSM850_1.Location = New System.Drawing.Point(115, 61)
        chkmmbGSM850_1.Name = "chkmmbGSM850_1"
        chkmmbGSM850_1.Size = New System.Drawing.Size(96, 17)
        chkmmbGSM850_1.TabIndex = 5
        chkmmbGSM850_1.Text = "GSM 850 MHz"
        chkmmbGSM850_1.UseVisualStyleBackColor = True
        'chkmmbGSM900_1 
        chkmmbGSM900_1.AutoSize = True
        chkmmbGSM900_1.Location = New System.Drawing.Point(115, 39)
        chkmmbGSM900_1.Name = "chkmmbGSM900_1"
        chkmmbGSM900_1.Size = New System.Drawing.Size(96, 17)
        chkmmbGSM900_1.TabIndex = 4
        chkmmbGSM900_1.Text = "GSM 900 MHz"
        chkmmbGSM900_1.UseVisualStyleBackColor = True
        'chkmmbDCS1800_1 
        chkmmbDCS1800_1.AutoSize = True
        chkmmbDCS1800_1.Location = New System.Drawing.Point(115, 17)
        chkmmbDCS1800_1.Name = "chkmmbDCS1800_1"
        chkmmbDCS1800_1.Size = New System.Drawing.Size(100, 17)
        chkmmbDCS1800_1.TabIndex = 3
        chkmmbDCS1800_1.Text = "DCS 1800 MHz"
        chkmmbDCS1800_1.UseVisualStyleBackColor = True
        'chkmmbPCS1800_1 
        chkmmbPCS1800_1.AutoSize = True
        chkmmbPCS1800_1.Location = New System.Drawing.Point(14, 61)
        chkmmbPCS1800_1.Name = "chkmmbPCS1800_1"
        chkmmbPCS1800_1.Size = New System.Drawing.Size(99, 17)
        chkmmbPCS1800_1.TabIndex = 2
        chkmmbPCS1800_1.Text = "PCS 1800 MHz"
        chkmmbPCS1800_1.UseVisualStyleBackColor = True
        'chkmmbPCS1900_1 
        chkmmbPCS1900_1.AutoSize = True
        chkmmbPCS1900_1.Location = New System.Drawing.Point(14, 39)
        chkmmbPCS1900_1.Name = "chkmmbPCS1900_1"
        chkmmbPCS1900_1.Size = New System.Drawing.Size(99, 17)
        chkmmbPCS1900_1.TabIndex = 1
        chkmmbPCS1900_1.Text = "PCS 1900 MHz"
        chkmmbPCS1900_1.UseVisualStyleBackColor = True
        'chkmmbAutobanda1 
        chkmmbAutobanda1.AutoSize = True
        chkmmbAutobanda1.Location = New System.Drawing.Point(14, 17)
        chkmmbAutobanda1.Name = "chkmmbAutobanda1"
        chkmmbAutobanda1.Size = New System.Drawing.Size(78, 17)
        chkmmbAutobanda1.TabIndex = 0
        chkmmbAutobanda1.Text = "Autobanda"
        chkmmbAutobanda1.UseVisualStyleBackColor = True
        'cmbmmbTipoConexionGRPS1 
        cmbmmbTipoConexionGRPS1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbmmbTipoConexionGRPS1.FormattingEnabled = True
        cmbmmbTipoConexionGRPS1.Items.AddRange(New Object() {"GPRS TCP", "GPRS UDP", "SMS"})
        cmbmmbTipoConexionGRPS1.Location = New System.Drawing.Point(354, 19)
        cmbmmbTipoConexionGRPS1.Name = "cmbmmbTipoConexionGRPS1"
        cmbmmbTipoConexionGRPS1.Size = New System.Drawing.Size(115, 21)
        cmbmmbTipoConexionGRPS1.TabIndex = 23
        'lblmmbTipoConexionGRPS1 
        lblmmbTipoConexionGRPS1.AutoSize = True
        lblmmbTipoConexionGRPS1.Location = New System.Drawing.Point(266, 22)
        lblmmbTipoConexionGRPS1.Name = "lblmmbTipoConexionGRPS1"
        lblmmbTipoConexionGRPS1.Size = New System.Drawing.Size(81, 13)
        lblmmbTipoConexionGRPS1.TabIndex = 106
        lblmmbTipoConexionGRPS1.Text = "Tipo Conexión :"
        'tabMMB02_Gsm2 
        tabMMB02_Gsm2.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(240, Byte), Integer))
        tabMMB02_Gsm2.Controls.Add(Me.GroupBox66)
        tabMMB02_Gsm2.Controls.Add(Me.GroupBox65)
        tabMMB02_Gsm2.Controls.Add(Me.lblmmbPIN2)
        tabMMB02_Gsm2.Controls.Add(Me.lblmmbPUK2)
        tabMMB02_Gsm2.Controls.Add(Me.nudmmbPUK2)
        tabMMB02_Gsm2.Controls.Add(Me.nudmmbPIN2)
        tabMMB02_Gsm2.Controls.Add(Me.GroupBox38)
        tabMMB02_Gsm2.Controls.Add(Me.lblmmbTipoConexionGRPS2)
        tabMMB02_Gsm2.Controls.Add(Me.cmbmmbTipoConexionGRPS2)
        tabMMB02_Gsm2.Location = New System.Drawing.Point(4, 22)
        tabMMB02_Gsm2.Name = "tabMMB02_Gsm2"
        tabMMB02_Gsm2.Padding = New System.Windows.Forms.Padding(3)
        tabMMB02_Gsm2.Size = New System.Drawing.Size(522, 356)
        tabMMB02_Gsm2.TabIndex = 4
        tabMMB02_Gsm2.Text = "    GSM 2    "
        'GroupBox66 
        GroupBox66.Controls.Add(Me.GroupBox40)
        GroupBox66.Controls.Add(Me.nudmmbMaxSMSxdiaGSM2)
        GroupBox66.Controls.Add(Me.lblmmbMaxSMSxdiaGSM2)
        GroupBox66.Controls.Add(Me.lblmmbCentroControl1GSM2)
        GroupBox66.Controls.Add(Me.txtmmbCentroControl2GSM2)
        GroupBox66.Controls.Add(Me.lblmmbCentroControl2GSM2)
        GroupBox66.Controls.Add(Me.txtmmbCentroControl1GSM2)
        GroupBox66.Location = New System.Drawing.Point(258, 152)
        GroupBox66.Name = "GroupBox66"
        GroupBox66.Size = New System.Drawing.Size(222, 195)
        GroupBox66.TabIndex = 164
        GroupBox66.TabStop = False
        GroupBox66.Text = "  SMS  "
        'GroupBox40 
        GroupBox40.Controls.Add(Me.chkmmbTXsmsCControl2_2)
        GroupBox40.Controls.Add(Me.chkmmbTXsmsCControl1_2)
        GroupBox40.Location = New System.Drawing.Point(13, 116)
        GroupBox40.Name = "GroupBox40"
        GroupBox40.Size = New System.Drawing.Size(184, 74)
        GroupBox40.TabIndex = 162
        GroupBox40.TabStop = False
        GroupBox40.Text = "  Tx sms estado  "
        'chkmmbTXsmsCControl2_2 
        chkmmbTXsmsCControl2_2.AutoSize = True
        chkmmbTXsmsCControl2_2.Location = New System.Drawing.Point(25, 46)
        chkmmbTXsmsCControl2_2.Name = "chkmmbTXsmsCControl2_2"
        chkmmbTXsmsCControl2_2.Size = New System.Drawing.Size(116, 17)
        chkmmbTXsmsCControl2_2.TabIndex = 1
        chkmmbTXsmsCControl2_2.Text = "Centro de control 2"
        chkmmbTXsmsCControl2_2.UseVisualStyleBackColor = True
        'chkmmbTXsmsCControl1_2 
        chkmmbTXsmsCControl1_2.AutoSize = True
        chkmmbTXsmsCControl1_2.Location = New System.Drawing.Point(25, 23)
        chkmmbTXsmsCControl1_2.Name = "chkmmbTXsmsCControl1_2"
        chkmmbTXsmsCControl1_2.Size = New System.Drawing.Size(116, 17)
        chkmmbTXsmsCControl1_2.TabIndex = 0
        chkmmbTXsmsCControl1_2.Text = "Centro de control 1"
        chkmmbTXsmsCControl1_2.UseVisualStyleBackColor = True
        'nudmmbMaxSMSxdiaGSM2 
        nudmmbMaxSMSxdiaGSM2.Location = New System.Drawing.Point(117, 82)
        nudmmbMaxSMSxdiaGSM2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        nudmmbMaxSMSxdiaGSM2.Name = "nudmmbMaxSMSxdiaGSM2"
        nudmmbMaxSMSxdiaGSM2.Size = New System.Drawing.Size(50, 20)
        nudmmbMaxSMSxdiaGSM2.TabIndex = 149
        'lblmmbMaxSMSxdiaGSM2 
        lblmmbMaxSMSxdiaGSM2.AutoSize = True
        lblmmbMaxSMSxdiaGSM2.Location = New System.Drawing.Point(13, 86)
        lblmmbMaxSMSxdiaGSM2.Name = "lblmmbMaxSMSxdiaGSM2"
        lblmmbMaxSMSxdiaGSM2.Size = New System.Drawing.Size(86, 13)
        lblmmbMaxSMSxdiaGSM2.TabIndex = 124
        lblmmbMaxSMSxdiaGSM2.Text = "Máx SMS x día :"
        'lblmmbCentroControl1GSM2 
        lblmmbCentroControl1GSM2.AutoSize = True
        lblmmbCentroControl1GSM2.Location = New System.Drawing.Point(13, 26)
        lblmmbCentroControl1GSM2.Name = "lblmmbCentroControl1GSM2"
        lblmmbCentroControl1GSM2.Size = New System.Drawing.Size(100, 13)
        lblmmbCentroControl1GSM2.TabIndex = 156
        lblmmbCentroControl1GSM2.Text = "Centro de control 1:"
        'txtmmbCentroControl2GSM2 
        txtmmbCentroControl2GSM2.Location = New System.Drawing.Point(117, 52)
        txtmmbCentroControl2GSM2.MaxLength = 15
        txtmmbCentroControl2GSM2.Name = "txtmmbCentroControl2GSM2"
        txtmmbCentroControl2GSM2.Size = New System.Drawing.Size(84, 20)
        txtmmbCentroControl2GSM2.TabIndex = 136
        'lblmmbCentroControl2GSM2 
        lblmmbCentroControl2GSM2.AutoSize = True
        lblmmbCentroControl2GSM2.Location = New System.Drawing.Point(13, 56)
        lblmmbCentroControl2GSM2.Name = "lblmmbCentroControl2GSM2"
        lblmmbCentroControl2GSM2.Size = New System.Drawing.Size(100, 13)
        lblmmbCentroControl2GSM2.TabIndex = 155
        lblmmbCentroControl2GSM2.Text = "Centro de control 2:"
        'txtmmbCentroControl1GSM2 
        txtmmbCentroControl1GSM2.Location = New System.Drawing.Point(117, 22)
        txtmmbCentroControl1GSM2.MaxLength = 15
        txtmmbCentroControl1GSM2.Name = "txtmmbCentroControl1GSM2"
        txtmmbCentroControl1GSM2.Size = New System.Drawing.Size(84, 20)
        txtmmbCentroControl1GSM2.TabIndex = 137
        'GroupBox65 
        GroupBox65.Controls.Add(Me.chkmmbNMEA2)
        GroupBox65.Controls.Add(Me.chkmmbEthernet2)
        GroupBox65.Controls.Add(Me.txtmmbDNS2_d_2)
        GroupBox65.Controls.Add(Me.txtmmbDireccionGPRS2)
        GroupBox65.Controls.Add(Me.txtmmbDNS2_c_2)
        GroupBox65.Controls.Add(Me.lblmmbDireccionGPRS2)
        GroupBox65.Controls.Add(Me.txtmmbDNS2_b_2)
        GroupBox65.Controls.Add(Me.lblmmbPuertoGPRS2)
        GroupBox65.Controls.Add(Me.txtmmbDNS2_a_2)
        GroupBox65.Controls.Add(Me.txtmmbClaveGPRS2)
        GroupBox65.Controls.Add(Me.lblmmbClaveGPRS2)
        GroupBox65.Controls.Add(Me.txtmmbUsuarioGPRS2)
        GroupBox65.Controls.Add(Me.txtmmbAPN2)
        GroupBox65.Controls.Add(Me.lblmmbUsuarioGPRS2)
        GroupBox65.Controls.Add(Me.nudmmbPuertoGPRS2)
        GroupBox65.Controls.Add(Me.cmbmmbModoConexionGPRS2)
        GroupBox65.Controls.Add(Me.lblmmbAPN2)
        GroupBox65.Controls.Add(Me.lblmmbModoConexionGPRS2)
        GroupBox65.Controls.Add(Me.lblmmbDNS2_2)
        GroupBox65.Controls.Add(Me.nudmmbMinSinClienteGPRS2)
        GroupBox65.Controls.Add(Me.txtmmbDNS1_d_2)
        GroupBox65.Controls.Add(Me.lblmmbMinSinClienteGPRS2Min)
        GroupBox65.Controls.Add(Me.lblmmbDNS1_2)
        GroupBox65.Controls.Add(Me.lblmmbMinSinClienteGPRS2)
        GroupBox65.Controls.Add(Me.txtmmbDNS1_c_2)
        GroupBox65.Controls.Add(Me.txtmmbDNS1_a_2)
        GroupBox65.Controls.Add(Me.txtmmbDNS1_b_2)
        GroupBox65.Location = New System.Drawing.Point(18, 70)
        GroupBox65.Name = "GroupBox65"
        GroupBox65.Size = New System.Drawing.Size(218, 276)
        GroupBox65.TabIndex = 163
        GroupBox65.TabStop = False
        GroupBox65.Text = "  GPRS  "
        'chkmmbNMEA2 
        chkmmbNMEA2.AutoSize = True
        chkmmbNMEA2.Location = New System.Drawing.Point(106, 247)
        chkmmbNMEA2.Name = "chkmmbNMEA2"
        chkmmbNMEA2.Size = New System.Drawing.Size(57, 17)
        chkmmbNMEA2.TabIndex = 163
        chkmmbNMEA2.Text = "NMEA"
        chkmmbNMEA2.UseVisualStyleBackColor = True
        'chkmmbEthernet2 
        chkmmbEthernet2.AutoSize = True
        chkmmbEthernet2.Location = New System.Drawing.Point(17, 247)
        chkmmbEthernet2.Name = "chkmmbEthernet2"
        chkmmbEthernet2.Size = New System.Drawing.Size(66, 17)
        chkmmbEthernet2.TabIndex = 162
        chkmmbEthernet2.Text = "Ethernet"
        chkmmbEthernet2.UseVisualStyleBackColor = True
        'txtmmbDNS2_d_2 
        txtmmbDNS2_d_2.Location = New System.Drawing.Point(176, 93)
        txtmmbDNS2_d_2.Name = "txtmmbDNS2_d_2"
        txtmmbDNS2_d_2.Size = New System.Drawing.Size(32, 20)
        txtmmbDNS2_d_2.TabIndex = 148
        txtmmbDNS2_d_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtmmbDireccionGPRS2 
        txtmmbDireccionGPRS2.Location = New System.Drawing.Point(106, 218)
        txtmmbDireccionGPRS2.Name = "txtmmbDireccionGPRS2"
        txtmmbDireccionGPRS2.Size = New System.Drawing.Size(103, 20)
        txtmmbDireccionGPRS2.TabIndex = 140
        'txtmmbDNS2_c_2 
        txtmmbDNS2_c_2.Location = New System.Drawing.Point(138, 93)
        txtmmbDNS2_c_2.Name = "txtmmbDNS2_c_2"
        txtmmbDNS2_c_2.Size = New System.Drawing.Size(32, 20)
        txtmmbDNS2_c_2.TabIndex = 147
        txtmmbDNS2_c_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lblmmbDireccionGPRS2 
        lblmmbDireccionGPRS2.AutoSize = True
        lblmmbDireccionGPRS2.Location = New System.Drawing.Point(14, 222)
        lblmmbDireccionGPRS2.Name = "lblmmbDireccionGPRS2"
        lblmmbDireccionGPRS2.Size = New System.Drawing.Size(88, 13)
        lblmmbDireccionGPRS2.TabIndex = 159
        lblmmbDireccionGPRS2.Text = "Dirección GPRS:"
        'txtmmbDNS2_b_2 
        txtmmbDNS2_b_2.Location = New System.Drawing.Point(100, 93)
        txtmmbDNS2_b_2.Name = "txtmmbDNS2_b_2"
        txtmmbDNS2_b_2.Size = New System.Drawing.Size(32, 20)
        txtmmbDNS2_b_2.TabIndex = 146
        txtmmbDNS2_b_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lblmmbPuertoGPRS2 
        lblmmbPuertoGPRS2.AutoSize = True
        lblmmbPuertoGPRS2.Location = New System.Drawing.Point(14, 197)
        lblmmbPuertoGPRS2.Name = "lblmmbPuertoGPRS2"
        lblmmbPuertoGPRS2.Size = New System.Drawing.Size(74, 13)
        lblmmbPuertoGPRS2.TabIndex = 158
        lblmmbPuertoGPRS2.Text = "Puerto GPRS:"
        'txtmmbDNS2_a_2 
        txtmmbDNS2_a_2.Location = New System.Drawing.Point(62, 93)
        txtmmbDNS2_a_2.Name = "txtmmbDNS2_a_2"
        txtmmbDNS2_a_2.Size = New System.Drawing.Size(32, 20)
        txtmmbDNS2_a_2.TabIndex = 145
        txtmmbDNS2_a_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtmmbClaveGPRS2 
        txtmmbClaveGPRS2.Location = New System.Drawing.Point(106, 168)
        txtmmbClaveGPRS2.MaxLength = 32
        txtmmbClaveGPRS2.Name = "txtmmbClaveGPRS2"
        txtmmbClaveGPRS2.Size = New System.Drawing.Size(103, 20)
        txtmmbClaveGPRS2.TabIndex = 138
        'lblmmbClaveGPRS2 
        lblmmbClaveGPRS2.AutoSize = True
        lblmmbClaveGPRS2.Location = New System.Drawing.Point(14, 172)
        lblmmbClaveGPRS2.Name = "lblmmbClaveGPRS2"
        lblmmbClaveGPRS2.Size = New System.Drawing.Size(70, 13)
        lblmmbClaveGPRS2.TabIndex = 157
        lblmmbClaveGPRS2.Text = "Clave GPRS:"
        'txtmmbUsuarioGPRS2 
        txtmmbUsuarioGPRS2.Location = New System.Drawing.Point(106, 143)
        txtmmbUsuarioGPRS2.MaxLength = 32
        txtmmbUsuarioGPRS2.Name = "txtmmbUsuarioGPRS2"
        txtmmbUsuarioGPRS2.Size = New System.Drawing.Size(103, 20)
        txtmmbUsuarioGPRS2.TabIndex = 135
        'txtmmbAPN2 
        txtmmbAPN2.Location = New System.Drawing.Point(52, 19)
        txtmmbAPN2.MaxLength = 32
        txtmmbAPN2.Name = "txtmmbAPN2"
        txtmmbAPN2.Size = New System.Drawing.Size(157, 20)
        txtmmbAPN2.TabIndex = 134
        'lblmmbUsuarioGPRS2 
        lblmmbUsuarioGPRS2.AutoSize = True
        lblmmbUsuarioGPRS2.Location = New System.Drawing.Point(14, 147)
        lblmmbUsuarioGPRS2.Name = "lblmmbUsuarioGPRS2"
        lblmmbUsuarioGPRS2.Size = New System.Drawing.Size(79, 13)
        lblmmbUsuarioGPRS2.TabIndex = 154
        lblmmbUsuarioGPRS2.Text = "Usuario GPRS:"
        'nudmmbPuertoGPRS2 
        nudmmbPuertoGPRS2.Location = New System.Drawing.Point(106, 193)
        nudmmbPuertoGPRS2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        nudmmbPuertoGPRS2.Name = "nudmmbPuertoGPRS2"
        nudmmbPuertoGPRS2.Size = New System.Drawing.Size(52, 20)
        nudmmbPuertoGPRS2.TabIndex = 139
        'cmbmmbModoConexionGPRS2 
        cmbmmbModoConexionGPRS2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbmmbModoConexionGPRS2.FormattingEnabled = True
        cmbmmbModoConexionGPRS2.Items.AddRange(New Object() {"Cliente", "Servidor"})
        cmbmmbModoConexionGPRS2.Location = New System.Drawing.Point(126, 43)
        cmbmmbModoConexionGPRS2.Name = "cmbmmbModoConexionGPRS2"
        cmbmmbModoConexionGPRS2.Size = New System.Drawing.Size(83, 21)
        cmbmmbModoConexionGPRS2.TabIndex = 132
        'lblmmbAPN2 
        lblmmbAPN2.AutoSize = True
        lblmmbAPN2.Location = New System.Drawing.Point(14, 22)
        lblmmbAPN2.Name = "lblmmbAPN2"
        lblmmbAPN2.Size = New System.Drawing.Size(32, 13)
        lblmmbAPN2.TabIndex = 153
        lblmmbAPN2.Text = "APN:"
        'lblmmbModoConexionGPRS2 
        lblmmbModoConexionGPRS2.AutoSize = True
        lblmmbModoConexionGPRS2.Location = New System.Drawing.Point(14, 47)
        lblmmbModoConexionGPRS2.Name = "lblmmbModoConexionGPRS2"
        lblmmbModoConexionGPRS2.Size = New System.Drawing.Size(106, 13)
        lblmmbModoConexionGPRS2.TabIndex = 151
        lblmmbModoConexionGPRS2.Text = "Modo Conex. GPRS:"
        'lblmmbDNS2_2 
        lblmmbDNS2_2.AutoSize = True
        lblmmbDNS2_2.Location = New System.Drawing.Point(14, 97)
        lblmmbDNS2_2.Name = "lblmmbDNS2_2"
        lblmmbDNS2_2.Size = New System.Drawing.Size(42, 13)
        lblmmbDNS2_2.TabIndex = 161
        lblmmbDNS2_2.Text = "DNS 2:"
        'nudmmbMinSinClienteGPRS2 
        nudmmbMinSinClienteGPRS2.Location = New System.Drawing.Point(140, 118)
        nudmmbMinSinClienteGPRS2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        nudmmbMinSinClienteGPRS2.Name = "nudmmbMinSinClienteGPRS2"
        nudmmbMinSinClienteGPRS2.Size = New System.Drawing.Size(41, 20)
        nudmmbMinSinClienteGPRS2.TabIndex = 150
        'txtmmbDNS1_d_2 
        txtmmbDNS1_d_2.Location = New System.Drawing.Point(176, 68)
        txtmmbDNS1_d_2.Name = "txtmmbDNS1_d_2"
        txtmmbDNS1_d_2.Size = New System.Drawing.Size(32, 20)
        txtmmbDNS1_d_2.TabIndex = 144
        txtmmbDNS1_d_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lblmmbMinSinClienteGPRS2Min 
        lblmmbMinSinClienteGPRS2Min.AutoSize = True
        lblmmbMinSinClienteGPRS2Min.Location = New System.Drawing.Point(185, 122)
        lblmmbMinSinClienteGPRS2Min.Name = "lblmmbMinSinClienteGPRS2Min"
        lblmmbMinSinClienteGPRS2Min.Size = New System.Drawing.Size(26, 13)
        lblmmbMinSinClienteGPRS2Min.TabIndex = 126
        lblmmbMinSinClienteGPRS2Min.Text = "min."
        'lblmmbDNS1_2 
        lblmmbDNS1_2.AutoSize = True
        lblmmbDNS1_2.Location = New System.Drawing.Point(14, 72)
        lblmmbDNS1_2.Name = "lblmmbDNS1_2"
        lblmmbDNS1_2.Size = New System.Drawing.Size(42, 13)
        lblmmbDNS1_2.TabIndex = 160
        lblmmbDNS1_2.Text = "DNS 1:"
        'lblmmbMinSinClienteGPRS2 
        lblmmbMinSinClienteGPRS2.AutoSize = True
        lblmmbMinSinClienteGPRS2.Location = New System.Drawing.Point(14, 122)
        lblmmbMinSinClienteGPRS2.Name = "lblmmbMinSinClienteGPRS2"
        lblmmbMinSinClienteGPRS2.Size = New System.Drawing.Size(116, 13)
        lblmmbMinSinClienteGPRS2.TabIndex = 125
        lblmmbMinSinClienteGPRS2.Text = "Min. sin cliente GPRS :"
        'txtmmbDNS1_c_2 
        txtmmbDNS1_c_2.Location = New System.Drawing.Point(138, 68)
        txtmmbDNS1_c_2.Name = "txtmmbDNS1_c_2"
        txtmmbDNS1_c_2.Size = New System.Drawing.Size(32, 20)
        txtmmbDNS1_c_2.TabIndex = 143
        txtmmbDNS1_c_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtmmbDNS1_a_2 
        txtmmbDNS1_a_2.Location = New System.Drawing.Point(62, 68)
        txtmmbDNS1_a_2.Name = "txtmmbDNS1_a_2"
        txtmmbDNS1_a_2.Size = New System.Drawing.Size(32, 20)
        txtmmbDNS1_a_2.TabIndex = 141
        txtmmbDNS1_a_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtmmbDNS1_b_2 
        txtmmbDNS1_b_2.Location = New System.Drawing.Point(100, 68)
        txtmmbDNS1_b_2.Name = "txtmmbDNS1_b_2"
        txtmmbDNS1_b_2.Size = New System.Drawing.Size(32, 20)
        txtmmbDNS1_b_2.TabIndex = 142
        txtmmbDNS1_b_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lblmmbPIN2 
        lblmmbPIN2.AutoSize = True
        lblmmbPIN2.Location = New System.Drawing.Point(24, 19)
        lblmmbPIN2.Name = "lblmmbPIN2"
        lblmmbPIN2.Size = New System.Drawing.Size(31, 13)
        lblmmbPIN2.TabIndex = 127
        lblmmbPIN2.Text = "PIN :"
        'lblmmbPUK2 
        lblmmbPUK2.AutoSize = True
        lblmmbPUK2.Location = New System.Drawing.Point(24, 43)
        lblmmbPUK2.Name = "lblmmbPUK2"
        lblmmbPUK2.Size = New System.Drawing.Size(35, 13)
        lblmmbPUK2.TabIndex = 128
        lblmmbPUK2.Text = "PUK :"
        'nudmmbPUK2 
        nudmmbPUK2.Location = New System.Drawing.Point(79, 41)
        nudmmbPUK2.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        nudmmbPUK2.Name = "nudmmbPUK2"
        nudmmbPUK2.Size = New System.Drawing.Size(90, 20)
        nudmmbPUK2.TabIndex = 131
        'nudmmbPIN2 
        nudmmbPIN2.Location = New System.Drawing.Point(79, 17)
        nudmmbPIN2.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        nudmmbPIN2.Name = "nudmmbPIN2"
        nudmmbPIN2.Size = New System.Drawing.Size(90, 20)
        nudmmbPIN2.TabIndex = 130
        'GroupBox38 
        GroupBox38.Controls.Add(Me.chkmmbGSM850_2)
        GroupBox38.Controls.Add(Me.chkmmbGSM900_2)
        GroupBox38.Controls.Add(Me.chkmmbDCS1800_2)
        GroupBox38.Controls.Add(Me.chkmmbPCS1800_2)
        GroupBox38.Controls.Add(Me.chkmmbPCS1900_2)
        GroupBox38.Controls.Add(Me.chkmmbAutobanda2)
        GroupBox38.Location = New System.Drawing.Point(258, 55)
        GroupBox38.Name = "GroupBox38"
        GroupBox38.Size = New System.Drawing.Size(220, 84)
        GroupBox38.TabIndex = 129
        GroupBox38.TabStop = False
        GroupBox38.Text = "  Banda GSM  "
        'chkmmbGSM850_2 
        chkmmbGSM850_2.AutoSize = True
        chkmmbGSM850_2.Location = New System.Drawing.Point(115, 61)
        chkmmbGSM850_2.Name = "chkmmbGSM850_2"
        chkmmbGSM850_2.Size = New System.Drawing.Size(96, 17)
        chkmmbGSM850_2.TabIndex = 5
        chkmmbGSM850_2.Text = "GSM 850 MHz"
        chkmmbGSM850_2.UseVisualStyleBackColor = True
        'chkmmbGSM900_2 
        chkmmbGSM900_2.AutoSize = True
        chkmmbGSM900_2.Location = New System.Drawing.Point(115, 39)
        chkmmbGSM900_2.Name = "chkmmbGSM900_2"
        chkmmbGSM900_2.Size = New System.Drawing.Size(96, 17)
        chkmmbGSM900_2.TabIndex = 4
        chkmmbGSM900_2.Text = "GSM 900 MHz"
        chkmmbGSM900_2.UseVisualStyleBackColor = True
        'chkmmbDCS1800_2 
        chkmmbDCS1800_2.AutoSize = True
        chkmmbDCS1800_2.Location = New System.Drawing.Point(115, 17)
        chkmmbDCS1800_2.Name = "chkmmbDCS1800_2"
        chkmmbDCS1800_2.Size = New System.Drawing.Size(100, 17)
        chkmmbDCS1800_2.TabIndex = 3
        chkmmbDCS1800_2.Text = "DCS 1800 MHz"
        chkmmbDCS1800_2.UseVisualStyleBackColor = True
        'chkmmbPCS1800_2 
        chkmmbPCS1800_2.AutoSize = True
        chkmmbPCS1800_2.Location = New System.Drawing.Point(14, 61)
        chkmmbPCS1800_2.Name = "chkmmbPCS1800_2"
        chkmmbPCS1800_2.Size = New System.Drawing.Size(99, 17)
        chkmmbPCS1800_2.TabIndex = 2
        chkmmbPCS1800_2.Text = "PCS 1800 MHz"
        chkmmbPCS1800_2.UseVisualStyleBackColor = True
        'chkmmbPCS1900_2 
        chkmmbPCS1900_2.AutoSize = True
        chkmmbPCS1900_2.Location = New System.Drawing.Point(14, 39)
        chkmmbPCS1900_2.Name = "chkmmbPCS1900_2"
        chkmmbPCS1900_2.Size = New System.Drawing.Size(99, 17)
        chkmmbPCS1900_2.TabIndex = 1
        chkmmbPCS1900_2.Text = "PCS 1900 MHz"
        chkmmbPCS1900_2.UseVisualStyleBackColor = True
        'chkmmbAutobanda2 
        chkmmbAutobanda2.AutoSize = True
        chkmmbAutobanda2.Location = New System.Drawing.Point(14, 17)
        chkmmbAutobanda2.Name = "chkmmbAutobanda2"
        chkmmbAutobanda2.Size = New System.Drawing.Size(78, 17)
        chkmmbAutobanda2.TabIndex = 0
        chkmmbAutobanda2.Text = "Autobanda"
        chkmmbAutobanda2.UseVisualStyleBackColor = True
        'lblmmbTipoConexionGRPS2 
        lblmmbTipoConexionGRPS2.AutoSize = True
        lblmmbTipoConexionGRPS2.Location = New System.Drawing.Point(266, 22)
        lblmmbTipoConexionGRPS2.Name = "lblmmbTipoConexionGRPS2"
        lblmmbTipoConexionGRPS2.Size = New System.Drawing.Size(81, 13)
        lblmmbTipoConexionGRPS2.TabIndex = 152
        lblmmbTipoConexionGRPS2.Text = "Tipo Conexión :"
        'cmbmmbTipoConexionGRPS2 
        cmbmmbTipoConexionGRPS2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbmmbTipoConexionGRPS2.FormattingEnabled = True
        cmbmmbTipoConexionGRPS2.Items.AddRange(New Object() {"GPRS TCP", "GPRS UDP", "SMS"})
        cmbmmbTipoConexionGRPS2.Location = New System.Drawing.Point(354, 19)
        cmbmmbTipoConexionGRPS2.Name = "cmbmmbTipoConexionGRPS2"
        cmbmmbTipoConexionGRPS2.Size = New System.Drawing.Size(115, 21)
        cmbmmbTipoConexionGRPS2.TabIndex = 133
        'tabMMB02_LAN 
        tabMMB02_LAN.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(240, Byte), Integer))
        tabMMB02_LAN.Controls.Add(Me.nudmmbMaxsinNoticias)
        tabMMB02_LAN.Controls.Add(Me.lblmmbMaxsinNoticiasm)
        tabMMB02_LAN.Controls.Add(Me.nudmmbLanFrecuenciaMensajes)
        tabMMB02_LAN.Controls.Add(Me.lblmmbMaxsinNoticias)
        tabMMB02_LAN.Controls.Add(Me.lblmmbLanFrecuenciaMensajesm)
        tabMMB02_LAN.Controls.Add(Me.lblmmbLanFrecuenciaMensajes)
        tabMMB02_LAN.Controls.Add(Me.GroupBox67)
        tabMMB02_LAN.Location = New System.Drawing.Point(4, 22)
        tabMMB02_LAN.Name = "tabMMB02_LAN"
        tabMMB02_LAN.Padding = New System.Windows.Forms.Padding(3)
        tabMMB02_LAN.Size = New System.Drawing.Size(522, 356)
        tabMMB02_LAN.TabIndex = 5
        tabMMB02_LAN.Text = "LAN"
        'nudmmbMaxsinNoticias 
        nudmmbMaxsinNoticias.Location = New System.Drawing.Point(166, 72)
        nudmmbMaxsinNoticias.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        nudmmbMaxsinNoticias.Name = "nudmmbMaxsinNoticias"
        nudmmbMaxsinNoticias.Size = New System.Drawing.Size(61, 20)
        nudmmbMaxsinNoticias.TabIndex = 11
        'lblmmbMaxsinNoticiasm 
        lblmmbMaxsinNoticiasm.AutoSize = True
        lblmmbMaxsinNoticiasm.Location = New System.Drawing.Point(233, 76)
        lblmmbMaxsinNoticiasm.Name = "lblmmbMaxsinNoticiasm"
        lblmmbMaxsinNoticiasm.Size = New System.Drawing.Size(26, 13)
        lblmmbMaxsinNoticiasm.TabIndex = 10
        lblmmbMaxsinNoticiasm.Text = "min."
        'nudmmbLanFrecuenciaMensajes 
        nudmmbLanFrecuenciaMensajes.Location = New System.Drawing.Point(166, 98)
        nudmmbLanFrecuenciaMensajes.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        nudmmbLanFrecuenciaMensajes.Name = "nudmmbLanFrecuenciaMensajes"
        nudmmbLanFrecuenciaMensajes.Size = New System.Drawing.Size(61, 20)
        nudmmbLanFrecuenciaMensajes.TabIndex = 11
        'lblmmbMaxsinNoticias 
        lblmmbMaxsinNoticias.AutoSize = True
        lblmmbMaxsinNoticias.Location = New System.Drawing.Point(20, 76)
        lblmmbMaxsinNoticias.Name = "lblmmbMaxsinNoticias"
        lblmmbMaxsinNoticias.Size = New System.Drawing.Size(126, 13)
        lblmmbMaxsinNoticias.TabIndex = 9
        lblmmbMaxsinNoticias.Text = "Frecuencia envio status :"
        'lblmmbLanFrecuenciaMensajesm 
        lblmmbLanFrecuenciaMensajesm.AutoSize = True
        lblmmbLanFrecuenciaMensajesm.Location = New System.Drawing.Point(233, 102)
        lblmmbLanFrecuenciaMensajesm.Name = "lblmmbLanFrecuenciaMensajesm"
        lblmmbLanFrecuenciaMensajesm.Size = New System.Drawing.Size(26, 13)
        lblmmbLanFrecuenciaMensajesm.TabIndex = 10
        lblmmbLanFrecuenciaMensajesm.Text = "min."
        'lblmmbLanFrecuenciaMensajes 
        lblmmbLanFrecuenciaMensajes.AutoSize = True
        lblmmbLanFrecuenciaMensajes.Location = New System.Drawing.Point(20, 102)
        lblmmbLanFrecuenciaMensajes.Name = "lblmmbLanFrecuenciaMensajes"
        lblmmbLanFrecuenciaMensajes.Size = New System.Drawing.Size(128, 13)
        lblmmbLanFrecuenciaMensajes.TabIndex = 9
        lblmmbLanFrecuenciaMensajes.Text = "Máx sin noticias servidor :"
        'GroupBox67 
        GroupBox67.Controls.Add(Me.chkmmbNMEA_LAN)
        GroupBox67.Controls.Add(Me.chkmmbEthernet_LAN)
        GroupBox67.Location = New System.Drawing.Point(21, 15)
        GroupBox67.Name = "GroupBox67"
        GroupBox67.Size = New System.Drawing.Size(198, 47)
        GroupBox67.TabIndex = 0
        GroupBox67.TabStop = False
        GroupBox67.Text = "RPRS"
        'chkmmbNMEA_LAN 
        chkmmbNMEA_LAN.AutoSize = True
        chkmmbNMEA_LAN.Location = New System.Drawing.Point(109, 18)
        chkmmbNMEA_LAN.Name = "chkmmbNMEA_LAN"
        chkmmbNMEA_LAN.Size = New System.Drawing.Size(57, 17)
        chkmmbNMEA_LAN.TabIndex = 165
        chkmmbNMEA_LAN.Text = "NMEA"
        chkmmbNMEA_LAN.UseVisualStyleBackColor = True
        'chkmmbEthernet_LAN 
        chkmmbEthernet_LAN.AutoSize = True
        chkmmbEthernet_LAN.Location = New System.Drawing.Point(19, 18)
        chkmmbEthernet_LAN.Name = "chkmmbEthernet_LAN"
        chkmmbEthernet_LAN.Size = New System.Drawing.Size(66, 17)
        chkmmbEthernet_LAN.TabIndex = 164
        chkmmbEthernet_LAN.Text = "Ethernet"
        chkmmbEthernet_LAN.UseVisualStyleBackColor = True
        'tabMMBIridium 
        tabMMBIridium.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(240, Byte), Integer))
        tabMMBIridium.Controls.Add(Me.GroupBox68)
        tabMMBIridium.Location = New System.Drawing.Point(4, 22)
        tabMMBIridium.Name = "tabMMBIridium"
        tabMMBIridium.Padding = New System.Windows.Forms.Padding(3)
        tabMMBIridium.Size = New System.Drawing.Size(522, 356)
        tabMMBIridium.TabIndex = 6
        tabMMBIridium.Text = "Iridium"
        'GroupBox68 
        GroupBox68.Controls.Add(Me.nudmmbMinutosEnvioAutomIridium)
        GroupBox68.Controls.Add(Me.nudmmbHorasEnvioAutomIridium)
        GroupBox68.Controls.Add(Me.chkmmbNMEA_Iridium)
        GroupBox68.Controls.Add(Me.chkmmbEthernet_Iridium)
        GroupBox68.Controls.Add(Me.cmbmmbPuertoIridium)
        GroupBox68.Controls.Add(Me.lblmmbResetIridiumSinRegistrarMin)
    End Sub

End Class
