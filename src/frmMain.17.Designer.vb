Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Panel34.Controls.Add(Me.txtMMB01Estado12CorrienteAcumulada)
        Me.Panel34.Controls.Add(Me.lblMMB01EstadoTipoSBD)
        Me.Panel34.Controls.Add(Me.txtMMB01EstadoAnal2)
        Me.Panel34.Controls.Add(Me.txtMMB01Estado12Longitud)
        Me.Panel34.Controls.Add(Me.txtMMB01Estado12CorrienteInstantanea)
        Me.Panel34.Controls.Add(Me.lblMMB01EstadoVbat)
        Me.Panel34.Controls.Add(Me.txtMMB01EstadoPautaSincro)
        Me.Panel34.Controls.Add(Me.txtMMB01Estado12RitmoDestello)
        Me.Panel34.Controls.Add(Me.txtMMB01Estado12Satelites)
        Me.Panel34.Controls.Add(Me.txtMMB01EstadoDistancia)
        Me.Panel34.Controls.Add(Me.txtMMB01Estado12CorrienteLeds)
        Me.Panel34.Controls.Add(Me.txtMMB01EstadoNumPareja)
        Me.Panel34.Controls.Add(Me.txtMMB01Estado12NumPareja)
        Me.Panel34.Controls.Add(Me.txtMMB01EstadoMiembro)
        Me.Panel34.Controls.Add(Me.txtMMB01Estado12QGPS)
        Me.Panel34.Controls.Add(Me.txtMMB01Estado12Miembro)
        Me.Panel34.Controls.Add(Me.txtMMB01Estado12Vbat)
        Me.Panel34.Controls.Add(Me.txtMMB01EstadoIDmodbus)
        Me.Panel34.Controls.Add(Me.txtMMB01Estado12IDmodbus)
        Me.Panel34.Controls.Add(Me.txtMMB01Estado12Distancia)
        Me.Panel34.Controls.Add(Me.lblMMB01EstadoDistancia)
        Me.Panel34.Controls.Add(Me.lblMMB01EstadoNumPareja)
        Me.Panel34.Controls.Add(Me.Label100)
        Me.Panel34.Controls.Add(Me.chkMMB01EstadoActualizacionAutomatica)
        Me.Panel34.Controls.Add(Me.lblMMB01EstadoMiembro)
        Me.Panel34.Controls.Add(Me.GroupBox46)
        Me.Panel34.Controls.Add(Me.GroupBox45)
        Me.Panel34.Controls.Add(Me.lblMMB01EstadoIDmodbus)
        Me.Panel34.Controls.Add(Me.txtMMB01EstadoRSSIradio)
        Me.Panel34.Controls.Add(Me.txtMMB01EstadoPeticionNumero)
        Me.Panel34.Controls.Add(Me.txtMMB01Estado12RSSIradio)
        Me.Panel34.Controls.Add(Me.txtEstadoMMB01Numero)
        Me.Panel34.Controls.Add(Me.txtMMB01EstadoQGPS)
        Me.Panel34.Controls.Add(Me.txtMMB01EstadoPeticionNombre)
        Me.Panel34.Controls.Add(Me.txtMMB01EstadonumEstacion)
        Me.Panel34.Controls.Add(Me.txtEstadoMMB01Nombre)
        Me.Panel34.Controls.Add(Me.txtMMB01Estado12numEstacion)
        Me.Panel34.Controls.Add(Me.txtMMB01EstadoLongitud)
        Me.Panel34.Controls.Add(Me.txtMMB01EstadoTelemando)
        Me.Panel34.Controls.Add(Me.cmbEstadoRegistroMMB01)
        Me.Panel34.Controls.Add(Me.txtMMB01Estado12Telemando)
        Me.Panel34.Controls.Add(Me.lblMMB01EstadoFechaUTC)
        Me.Panel34.Controls.Add(Me.txtMMB01EstadoTipoSBD)
        Me.Panel34.Controls.Add(Me.txtMMB01EstadoFechaUTC)
        Me.Panel34.Controls.Add(Me.txtMMB01Estado12TipoSBD)
        Me.Panel34.Controls.Add(Me.txtMMB01EstadoFecha)
        Me.Panel34.Controls.Add(Me.lblMMB01EstadoQGPS)
        Me.Panel34.Controls.Add(Me.lblMMB01EstadonumEstacion)
        Me.Panel34.Controls.Add(Me.lblMMB01EstadoResultadoSBD)
        Me.Panel34.Controls.Add(Me.GroupBox44)
        Me.Panel34.Controls.Add(Me.txtMMB01EstadoHora)
        Me.Panel34.Controls.Add(Me.Label92)
        Me.Panel34.Controls.Add(Me.txtMMB01EstadoSatelites)
        Me.Panel34.Controls.Add(Me.lblMMB01EstadoLatLong)
        Me.Panel34.Controls.Add(Me.lblMMB01EstadoSatelites)
        Me.Panel34.Controls.Add(Me.txtMMB01EstadoLatitud)
        Me.Panel34.Controls.Add(Me.Label31)
        Me.Panel34.Controls.Add(Me.Label120)
        Me.Panel34.Controls.Add(Me.Label118)
        Me.Panel34.Controls.Add(Me.Label93)
        Me.Panel34.Controls.Add(Me.Label115)
        Me.Panel34.Controls.Add(Me.Label117)
        Me.Panel34.Controls.Add(Me.Label137)
        Me.Panel34.Controls.Add(Me.Label121)
        Me.Panel34.Controls.Add(Me.Label102)
        Me.Panel34.Controls.Add(Me.Label122)
        Me.Panel34.Controls.Add(Me.Label103)
        Me.Panel34.Controls.Add(Me.Label123)
        Me.Panel34.Controls.Add(Me.Label124)
        Me.Panel34.Controls.Add(Me.Label104)
        Me.Panel34.Controls.Add(Me.Label125)
        Me.Panel34.Controls.Add(Me.Label126)
        Me.Panel34.Controls.Add(Me.Label129)
        Me.Panel34.Controls.Add(Me.Label130)
        Me.Panel34.Controls.Add(Me.Label131)
        Me.Panel34.Controls.Add(Me.Label132)
        Me.Panel34.Controls.Add(Me.Label112)
        Me.Panel34.Controls.Add(Me.Label119)
        Me.Panel34.Controls.Add(Me.Label135)
        Me.Panel34.Controls.Add(Me.Label136)
        Me.Panel34.Controls.Add(Me.Label105)
        Me.Panel34.Controls.Add(Me.Label114)
        Me.Panel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel34.Location = New System.Drawing.Point(3, 3)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(1045, 711)
        Me.Panel34.TabIndex = 136
        '
        'txtMMB01EstadoCantidadEquipos
        '
        Me.txtMMB01EstadoCantidadEquipos.Location = New System.Drawing.Point(134, 307)
        Me.txtMMB01EstadoCantidadEquipos.Name = "txtMMB01EstadoCantidadEquipos"
        Me.txtMMB01EstadoCantidadEquipos.ReadOnly = True
        Me.txtMMB01EstadoCantidadEquipos.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01EstadoCantidadEquipos.TabIndex = 83
        '
        'btnMMB01EstadoVer
        '
        Me.btnMMB01EstadoVer.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnMMB01EstadoVer.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnMMB01EstadoVer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMMB01EstadoVer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMMB01EstadoVer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnMMB01EstadoVer.Location = New System.Drawing.Point(772, 637)
        Me.btnMMB01EstadoVer.Name = "btnMMB01EstadoVer"
        Me.btnMMB01EstadoVer.Size = New System.Drawing.Size(116, 28)
        Me.btnMMB01EstadoVer.TabIndex = 136
        Me.btnMMB01EstadoVer.Text = "Ver estado"
        Me.btnMMB01EstadoVer.UseVisualStyleBackColor = True
        '
        'btnMMB01EstadoVerCoordinador
        '
        Me.btnMMB01EstadoVerCoordinador.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnMMB01EstadoVerCoordinador.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnMMB01EstadoVerCoordinador.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMMB01EstadoVerCoordinador.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMMB01EstadoVerCoordinador.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnMMB01EstadoVerCoordinador.Location = New System.Drawing.Point(905, 637)
        Me.btnMMB01EstadoVerCoordinador.Name = "btnMMB01EstadoVerCoordinador"
        Me.btnMMB01EstadoVerCoordinador.Size = New System.Drawing.Size(116, 28)
        Me.btnMMB01EstadoVerCoordinador.TabIndex = 137
        Me.btnMMB01EstadoVerCoordinador.Text = "Ver en coordinador"
        Me.btnMMB01EstadoVerCoordinador.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(23, 69)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(38, 13)
        Me.Label29.TabIndex = 50
        Me.Label29.Text = "Baliza:"
        '
        'pboxMMB01EstadoResultadoSBD
        '
        Me.pboxMMB01EstadoResultadoSBD.Image = CType(resources.GetObject("pboxMMB01EstadoResultadoSBD.Image"), System.Drawing.Image)
        Me.pboxMMB01EstadoResultadoSBD.Location = New System.Drawing.Point(164, 527)
        Me.pboxMMB01EstadoResultadoSBD.Name = "pboxMMB01EstadoResultadoSBD"
        Me.pboxMMB01EstadoResultadoSBD.Size = New System.Drawing.Size(18, 18)
        Me.pboxMMB01EstadoResultadoSBD.TabIndex = 93
        Me.pboxMMB01EstadoResultadoSBD.TabStop = False
        '
        'txtMMB01Estado12Numero
        '
        Me.txtMMB01Estado12Numero.Location = New System.Drawing.Point(759, 67)
        Me.txtMMB01Estado12Numero.Name = "txtMMB01Estado12Numero"
        Me.txtMMB01Estado12Numero.Size = New System.Drawing.Size(49, 20)
        Me.txtMMB01Estado12Numero.TabIndex = 99
        '
        'pboxMMB01Estado12ResultadoSBD
        '
        Me.pboxMMB01Estado12ResultadoSBD.Image = CType(resources.GetObject("pboxMMB01Estado12ResultadoSBD.Image"), System.Drawing.Image)
        Me.pboxMMB01Estado12ResultadoSBD.Location = New System.Drawing.Point(741, 529)
        Me.pboxMMB01Estado12ResultadoSBD.Name = "pboxMMB01Estado12ResultadoSBD"
        Me.pboxMMB01Estado12ResultadoSBD.Size = New System.Drawing.Size(18, 18)
        Me.pboxMMB01Estado12ResultadoSBD.TabIndex = 93
        Me.pboxMMB01Estado12ResultadoSBD.TabStop = False
        '
        'GroupBox58
        '
        Me.GroupBox58.Controls.Add(Me.pboxMMB01Estado12Estado3)
        Me.GroupBox58.Controls.Add(Me.Label95)
        Me.GroupBox58.Controls.Add(Me.pboxMMB01Estado12Estado2)
        Me.GroupBox58.Controls.Add(Me.Label96)
        Me.GroupBox58.Controls.Add(Me.pboxMMB01Estado12Estado1)
        Me.GroupBox58.Controls.Add(Me.Label97)
        Me.GroupBox58.Location = New System.Drawing.Point(814, 62)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Size = New System.Drawing.Size(212, 120)
        Me.GroupBox58.TabIndex = 135
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Text = "Estado "
        '
        'pboxMMB01Estado12Estado3
        '
        Me.pboxMMB01Estado12Estado3.Image = CType(resources.GetObject("pboxMMB01Estado12Estado3.Image"), System.Drawing.Image)
        Me.pboxMMB01Estado12Estado3.Location = New System.Drawing.Point(13, 94)
        Me.pboxMMB01Estado12Estado3.Name = "pboxMMB01Estado12Estado3"
        Me.pboxMMB01Estado12Estado3.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01Estado12Estado3.TabIndex = 39
        Me.pboxMMB01Estado12Estado3.TabStop = False
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(35, 36)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(78, 13)
        Me.Label95.TabIndex = 21
        Me.Label95.Text = "Estado forzado"
        '
        'pboxMMB01Estado12Estado2
        '
        Me.pboxMMB01Estado12Estado2.Image = CType(resources.GetObject("pboxMMB01Estado12Estado2.Image"), System.Drawing.Image)
        Me.pboxMMB01Estado12Estado2.Location = New System.Drawing.Point(13, 65)
        Me.pboxMMB01Estado12Estado2.Name = "pboxMMB01Estado12Estado2"
        Me.pboxMMB01Estado12Estado2.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01Estado12Estado2.TabIndex = 38
        Me.pboxMMB01Estado12Estado2.TabStop = False
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(35, 65)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(126, 13)
        Me.Label96.TabIndex = 22
        Me.Label96.Text = "Estado entrada externa 1"
        '
        'pboxMMB01Estado12Estado1
        '
        Me.pboxMMB01Estado12Estado1.Image = CType(resources.GetObject("pboxMMB01Estado12Estado1.Image"), System.Drawing.Image)
        Me.pboxMMB01Estado12Estado1.Location = New System.Drawing.Point(13, 33)
        Me.pboxMMB01Estado12Estado1.Name = "pboxMMB01Estado12Estado1"
        Me.pboxMMB01Estado12Estado1.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01Estado12Estado1.TabIndex = 37
        Me.pboxMMB01Estado12Estado1.TabStop = False
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(35, 94)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(126, 13)
        Me.Label97.TabIndex = 23
        Me.Label97.Text = "Estado entrada externa 2"
        '
        'pboxMMB01EstadoComunicaciones
        '
        Me.pboxMMB01EstadoComunicaciones.Image = CType(resources.GetObject("pboxMMB01EstadoComunicaciones.Image"), System.Drawing.Image)
        Me.pboxMMB01EstadoComunicaciones.Location = New System.Drawing.Point(164, 548)
        Me.pboxMMB01EstadoComunicaciones.Name = "pboxMMB01EstadoComunicaciones"
        Me.pboxMMB01EstadoComunicaciones.Size = New System.Drawing.Size(18, 18)
        Me.pboxMMB01EstadoComunicaciones.TabIndex = 97
        Me.pboxMMB01EstadoComunicaciones.TabStop = False
        '
        'txtMMB01Estado12Latitud
        '
        Me.txtMMB01Estado12Latitud.BackColor = System.Drawing.SystemColors.Control
        Me.txtMMB01Estado12Latitud.Location = New System.Drawing.Point(742, 155)
        Me.txtMMB01Estado12Latitud.Name = "txtMMB01Estado12Latitud"
        Me.txtMMB01Estado12Latitud.Size = New System.Drawing.Size(66, 20)
        Me.txtMMB01Estado12Latitud.TabIndex = 134
        '
        'pboxMMB01Estado12Comunicaciones
        '
        Me.pboxMMB01Estado12Comunicaciones.Image = CType(resources.GetObject("pboxMMB01Estado12Comunicaciones.Image"), System.Drawing.Image)
        Me.pboxMMB01Estado12Comunicaciones.Location = New System.Drawing.Point(741, 550)
        Me.pboxMMB01Estado12Comunicaciones.Name = "pboxMMB01Estado12Comunicaciones"
        Me.pboxMMB01Estado12Comunicaciones.Size = New System.Drawing.Size(18, 18)
        Me.pboxMMB01Estado12Comunicaciones.TabIndex = 97
        Me.pboxMMB01Estado12Comunicaciones.TabStop = False
        '
        'txtMMB01Estado12Nombre
        '
        Me.txtMMB01Estado12Nombre.Location = New System.Drawing.Point(646, 67)
        Me.txtMMB01Estado12Nombre.Name = "txtMMB01Estado12Nombre"
        Me.txtMMB01Estado12Nombre.Size = New System.Drawing.Size(107, 20)
        Me.txtMMB01Estado12Nombre.TabIndex = 100
        '
        'GroupBox69
        '
        Me.GroupBox69.Controls.Add(Me.pboxMMB01Estado12Alarma7)
        Me.GroupBox69.Controls.Add(Me.pboxMMB01Estado12Alarma6)
        Me.GroupBox69.Controls.Add(Me.pboxMMB01Estado12Alarma5)
        Me.GroupBox69.Controls.Add(Me.pboxMMB01Estado12Alarma4)
        Me.GroupBox69.Controls.Add(Me.pboxMMB01Estado12Alarma3)
        Me.GroupBox69.Controls.Add(Me.pboxMMB01Estado12Alarma2)
        Me.GroupBox69.Controls.Add(Me.pboxMMB01Estado12Alarma1)
        Me.GroupBox69.Controls.Add(Me.pboxMMB01Estado12Alarma0)
        Me.GroupBox69.Controls.Add(Me.Label116)
        Me.GroupBox69.Controls.Add(Me.Label106)
        Me.GroupBox69.Controls.Add(Me.Label107)
        Me.GroupBox69.Controls.Add(Me.Label108)
        Me.GroupBox69.Controls.Add(Me.Label109)
        Me.GroupBox69.Controls.Add(Me.Label110)
        Me.GroupBox69.Controls.Add(Me.Label111)
        Me.GroupBox69.Controls.Add(Me.Label113)
        Me.GroupBox69.Location = New System.Drawing.Point(814, 199)
        Me.GroupBox69.Name = "GroupBox69"
        Me.GroupBox69.Size = New System.Drawing.Size(214, 264)
        Me.GroupBox69.TabIndex = 133
        Me.GroupBox69.TabStop = False
        Me.GroupBox69.Text = "Estado Alarmas"
        '
        'pboxMMB01Estado12Alarma7
        '
        Me.pboxMMB01Estado12Alarma7.BackgroundImage = CType(resources.GetObject("pboxMMB01Estado12Alarma7.BackgroundImage"), System.Drawing.Image)
        Me.pboxMMB01Estado12Alarma7.Image = CType(resources.GetObject("pboxMMB01Estado12Alarma7.Image"), System.Drawing.Image)
        Me.pboxMMB01Estado12Alarma7.Location = New System.Drawing.Point(13, 228)
        Me.pboxMMB01Estado12Alarma7.Name = "pboxMMB01Estado12Alarma7"
        Me.pboxMMB01Estado12Alarma7.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01Estado12Alarma7.TabIndex = 32
        Me.pboxMMB01Estado12Alarma7.TabStop = False
        '
        'pboxMMB01Estado12Alarma6
        '
        Me.pboxMMB01Estado12Alarma6.BackgroundImage = CType(resources.GetObject("pboxMMB01Estado12Alarma6.BackgroundImage"), System.Drawing.Image)
        Me.pboxMMB01Estado12Alarma6.Image = CType(resources.GetObject("pboxMMB01Estado12Alarma6.Image"), System.Drawing.Image)
        Me.pboxMMB01Estado12Alarma6.Location = New System.Drawing.Point(13, 202)
        Me.pboxMMB01Estado12Alarma6.Name = "pboxMMB01Estado12Alarma6"
        Me.pboxMMB01Estado12Alarma6.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01Estado12Alarma6.TabIndex = 32
        Me.pboxMMB01Estado12Alarma6.TabStop = False
        '
        'pboxMMB01Estado12Alarma5
        '
        Me.pboxMMB01Estado12Alarma5.BackgroundImage = CType(resources.GetObject("pboxMMB01Estado12Alarma5.BackgroundImage"), System.Drawing.Image)
        Me.pboxMMB01Estado12Alarma5.Image = CType(resources.GetObject("pboxMMB01Estado12Alarma5.Image"), System.Drawing.Image)
        Me.pboxMMB01Estado12Alarma5.Location = New System.Drawing.Point(13, 173)
        Me.pboxMMB01Estado12Alarma5.Name = "pboxMMB01Estado12Alarma5"
        Me.pboxMMB01Estado12Alarma5.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01Estado12Alarma5.TabIndex = 31
        Me.pboxMMB01Estado12Alarma5.TabStop = False
        '
        'pboxMMB01Estado12Alarma4
        '
        Me.pboxMMB01Estado12Alarma4.BackgroundImage = CType(resources.GetObject("pboxMMB01Estado12Alarma4.BackgroundImage"), System.Drawing.Image)
        Me.pboxMMB01Estado12Alarma4.Image = CType(resources.GetObject("pboxMMB01Estado12Alarma4.Image"), System.Drawing.Image)
        Me.pboxMMB01Estado12Alarma4.Location = New System.Drawing.Point(13, 144)
        Me.pboxMMB01Estado12Alarma4.Name = "pboxMMB01Estado12Alarma4"
        Me.pboxMMB01Estado12Alarma4.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01Estado12Alarma4.TabIndex = 30
        Me.pboxMMB01Estado12Alarma4.TabStop = False
        '
        'pboxMMB01Estado12Alarma3
        '
        Me.pboxMMB01Estado12Alarma3.BackgroundImage = CType(resources.GetObject("pboxMMB01Estado12Alarma3.BackgroundImage"), System.Drawing.Image)
        Me.pboxMMB01Estado12Alarma3.Image = CType(resources.GetObject("pboxMMB01Estado12Alarma3.Image"), System.Drawing.Image)
        Me.pboxMMB01Estado12Alarma3.Location = New System.Drawing.Point(13, 115)
        Me.pboxMMB01Estado12Alarma3.Name = "pboxMMB01Estado12Alarma3"
        Me.pboxMMB01Estado12Alarma3.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01Estado12Alarma3.TabIndex = 29
        Me.pboxMMB01Estado12Alarma3.TabStop = False
        '
        'pboxMMB01Estado12Alarma2
        '
        Me.pboxMMB01Estado12Alarma2.BackgroundImage = CType(resources.GetObject("pboxMMB01Estado12Alarma2.BackgroundImage"), System.Drawing.Image)
        Me.pboxMMB01Estado12Alarma2.Image = CType(resources.GetObject("pboxMMB01Estado12Alarma2.Image"), System.Drawing.Image)
        Me.pboxMMB01Estado12Alarma2.Location = New System.Drawing.Point(13, 86)
        Me.pboxMMB01Estado12Alarma2.Name = "pboxMMB01Estado12Alarma2"
        Me.pboxMMB01Estado12Alarma2.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01Estado12Alarma2.TabIndex = 28
        Me.pboxMMB01Estado12Alarma2.TabStop = False
        '
        'pboxMMB01Estado12Alarma1
        '
        Me.pboxMMB01Estado12Alarma1.BackgroundImage = CType(resources.GetObject("pboxMMB01Estado12Alarma1.BackgroundImage"), System.Drawing.Image)
        Me.pboxMMB01Estado12Alarma1.Image = CType(resources.GetObject("pboxMMB01Estado12Alarma1.Image"), System.Drawing.Image)
        Me.pboxMMB01Estado12Alarma1.Location = New System.Drawing.Point(13, 56)
        Me.pboxMMB01Estado12Alarma1.Name = "pboxMMB01Estado12Alarma1"
        Me.pboxMMB01Estado12Alarma1.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01Estado12Alarma1.TabIndex = 27
        Me.pboxMMB01Estado12Alarma1.TabStop = False
        '
        'pboxMMB01Estado12Alarma0
        '
        Me.pboxMMB01Estado12Alarma0.BackgroundImage = CType(resources.GetObject("pboxMMB01Estado12Alarma0.BackgroundImage"), System.Drawing.Image)
        Me.pboxMMB01Estado12Alarma0.Image = CType(resources.GetObject("pboxMMB01Estado12Alarma0.Image"), System.Drawing.Image)
        Me.pboxMMB01Estado12Alarma0.Location = New System.Drawing.Point(13, 26)
        Me.pboxMMB01Estado12Alarma0.Name = "pboxMMB01Estado12Alarma0"
        Me.pboxMMB01Estado12Alarma0.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01Estado12Alarma0.TabIndex = 25
        Me.pboxMMB01Estado12Alarma0.TabStop = False
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(35, 228)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(142, 13)
        Me.Label116.TabIndex = 16
        Me.Label116.Text = "Alarma comunicació modbus"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(35, 202)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(127, 13)
        Me.Label106.TabIndex = 16
        Me.Label106.Text = "Alarma Entrada Externa 2"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(35, 173)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(127, 13)
        Me.Label107.TabIndex = 15
        Me.Label107.Text = "Alarma Entrada Externa 1"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(35, 144)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(167, 13)
        Me.Label108.TabIndex = 14
        Me.Label108.Text = "Alarma Sobreconsumo panel solar"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(35, 115)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(177, 13)
        Me.Label109.TabIndex = 13
        Me.Label109.Text = "Alarma sobreconsumo corriente leds"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(35, 86)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(174, 13)
        Me.Label110.TabIndex = 12
        Me.Label110.Text = "Alarma bajo consumo corriente leds"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(35, 57)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(100, 13)
        Me.Label111.TabIndex = 11
        Me.Label111.Text = "Alarma Batería baja"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(35, 26)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(135, 13)
        Me.Label113.TabIndex = 9
        Me.Label113.Text = "Alarma exceso temperatura"
        '
        'lblMMB01EstadoAnal1
        '
        Me.lblMMB01EstadoAnal1.AutoSize = True
        Me.lblMMB01EstadoAnal1.Location = New System.Drawing.Point(23, 443)
        Me.lblMMB01EstadoAnal1.Name = "lblMMB01EstadoAnal1"
        Me.lblMMB01EstadoAnal1.Size = New System.Drawing.Size(102, 13)
        Me.lblMMB01EstadoAnal1.TabIndex = 76
        Me.lblMMB01EstadoAnal1.Text = "Entrada analógica 1"
        '
        'txtMMB01EstadoAnal1
        '
        Me.txtMMB01EstadoAnal1.Location = New System.Drawing.Point(134, 439)
        Me.txtMMB01EstadoAnal1.Name = "txtMMB01EstadoAnal1"
        Me.txtMMB01EstadoAnal1.ReadOnly = True
        Me.txtMMB01EstadoAnal1.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01EstadoAnal1.TabIndex = 77
        '
        'txtMMB01Estado12NocheDia
        '
        Me.txtMMB01Estado12NocheDia.BackColor = System.Drawing.SystemColors.Control
        Me.txtMMB01Estado12NocheDia.Location = New System.Drawing.Point(671, 331)
        Me.txtMMB01Estado12NocheDia.Name = "txtMMB01Estado12NocheDia"
        Me.txtMMB01Estado12NocheDia.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01Estado12NocheDia.TabIndex = 103
        '
        'lblMMB01EstadoPautaSincro
        '
        Me.lblMMB01EstadoPautaSincro.AutoSize = True
        Me.lblMMB01EstadoPautaSincro.Location = New System.Drawing.Point(23, 333)
        Me.lblMMB01EstadoPautaSincro.Name = "lblMMB01EstadoPautaSincro"
        Me.lblMMB01EstadoPautaSincro.Size = New System.Drawing.Size(93, 13)
        Me.lblMMB01EstadoPautaSincro.TabIndex = 74
        Me.lblMMB01EstadoPautaSincro.Text = "Pauta sincronismo"
        '
        'lblMMB01EstadoAnal2
        '
        Me.lblMMB01EstadoAnal2.AutoSize = True
        Me.lblMMB01EstadoAnal2.Location = New System.Drawing.Point(23, 465)
        Me.lblMMB01EstadoAnal2.Name = "lblMMB01EstadoAnal2"
        Me.lblMMB01EstadoAnal2.Size = New System.Drawing.Size(102, 13)
        Me.lblMMB01EstadoAnal2.TabIndex = 79
        Me.lblMMB01EstadoAnal2.Text = "Entrada analógica 2"
        '
        'txtMMB01Estado12Fecha
        '
        Me.txtMMB01Estado12Fecha.BackColor = System.Drawing.SystemColors.Control
        Me.txtMMB01Estado12Fecha.Location = New System.Drawing.Point(646, 89)
        Me.txtMMB01Estado12Fecha.Name = "txtMMB01Estado12Fecha"
        Me.txtMMB01Estado12Fecha.Size = New System.Drawing.Size(107, 20)
        Me.txtMMB01Estado12Fecha.TabIndex = 105
        '
        'txtMMB01Estado12Hora
        '
        Me.txtMMB01Estado12Hora.BackColor = System.Drawing.SystemColors.Control
        Me.txtMMB01Estado12Hora.Location = New System.Drawing.Point(759, 89)
        Me.txtMMB01Estado12Hora.Name = "txtMMB01Estado12Hora"
        Me.txtMMB01Estado12Hora.Size = New System.Drawing.Size(49, 20)
        Me.txtMMB01Estado12Hora.TabIndex = 107
        '
        'lblMMB01EstadoRSSIradio
        '
        Me.lblMMB01EstadoRSSIradio.AutoSize = True
        Me.lblMMB01EstadoRSSIradio.Location = New System.Drawing.Point(23, 355)
        Me.lblMMB01EstadoRSSIradio.Name = "lblMMB01EstadoRSSIradio"
        Me.lblMMB01EstadoRSSIradio.Size = New System.Drawing.Size(58, 13)
        Me.lblMMB01EstadoRSSIradio.TabIndex = 75
        Me.lblMMB01EstadoRSSIradio.Text = "RSSI radio"
        '
        'txtMMB01Estado12Temperatura
        '
        Me.txtMMB01Estado12Temperatura.BackColor = System.Drawing.SystemColors.Control
        Me.txtMMB01Estado12Temperatura.Location = New System.Drawing.Point(671, 419)
        Me.txtMMB01Estado12Temperatura.Name = "txtMMB01Estado12Temperatura"
        Me.txtMMB01Estado12Temperatura.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01Estado12Temperatura.TabIndex = 127
        '
        'lblMMB01EstadoCantidadEquipos
        '
        Me.lblMMB01EstadoCantidadEquipos.AutoSize = True
        Me.lblMMB01EstadoCantidadEquipos.Location = New System.Drawing.Point(23, 311)
        Me.lblMMB01EstadoCantidadEquipos.Name = "lblMMB01EstadoCantidadEquipos"
        Me.lblMMB01EstadoCantidadEquipos.Size = New System.Drawing.Size(112, 13)
        Me.lblMMB01EstadoCantidadEquipos.TabIndex = 78
        Me.lblMMB01EstadoCantidadEquipos.Text = "Equipos dependientes"
        '
        'lblMMB01EstadoTelemando
        '
        Me.lblMMB01EstadoTelemando.AutoSize = True
        Me.lblMMB01EstadoTelemando.Location = New System.Drawing.Point(23, 377)
        Me.lblMMB01EstadoTelemando.Name = "lblMMB01EstadoTelemando"
        Me.lblMMB01EstadoTelemando.Size = New System.Drawing.Size(70, 13)
        Me.lblMMB01EstadoTelemando.TabIndex = 80
        Me.lblMMB01EstadoTelemando.Text = "ID telemando"
        '
        'txtMMB01Estado12FechaUTC
        '
        Me.txtMMB01Estado12FechaUTC.BackColor = System.Drawing.SystemColors.Control
        Me.txtMMB01Estado12FechaUTC.Location = New System.Drawing.Point(646, 111)
        Me.txtMMB01Estado12FechaUTC.Name = "txtMMB01Estado12FechaUTC"
        Me.txtMMB01Estado12FechaUTC.Size = New System.Drawing.Size(162, 20)
        Me.txtMMB01Estado12FechaUTC.TabIndex = 109
        '
        'txtMMB01EstadoVbat
        '
        Me.txtMMB01EstadoVbat.Location = New System.Drawing.Point(134, 417)
        Me.txtMMB01EstadoVbat.Name = "txtMMB01EstadoVbat"
        Me.txtMMB01EstadoVbat.ReadOnly = True
        Me.txtMMB01EstadoVbat.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01EstadoVbat.TabIndex = 67
        '
        'txtMMB01Estado12CorrienteAcumulada
        '
        Me.txtMMB01Estado12CorrienteAcumulada.BackColor = System.Drawing.SystemColors.Control
        Me.txtMMB01Estado12CorrienteAcumulada.Location = New System.Drawing.Point(741, 507)
        Me.txtMMB01Estado12CorrienteAcumulada.Name = "txtMMB01Estado12CorrienteAcumulada"
        Me.txtMMB01Estado12CorrienteAcumulada.Size = New System.Drawing.Size(67, 20)
        Me.txtMMB01Estado12CorrienteAcumulada.TabIndex = 125
        '
        'lblMMB01EstadoTipoSBD
        '
        Me.lblMMB01EstadoTipoSBD.AutoSize = True
        Me.lblMMB01EstadoTipoSBD.Location = New System.Drawing.Point(23, 399)
        Me.lblMMB01EstadoTipoSBD.Name = "lblMMB01EstadoTipoSBD"
        Me.lblMMB01EstadoTipoSBD.Size = New System.Drawing.Size(53, 13)
        Me.lblMMB01EstadoTipoSBD.TabIndex = 80
        Me.lblMMB01EstadoTipoSBD.Text = "Tipo SBD"
        '
        'txtMMB01EstadoAnal2
        '
        Me.txtMMB01EstadoAnal2.Location = New System.Drawing.Point(134, 461)
        Me.txtMMB01EstadoAnal2.Name = "txtMMB01EstadoAnal2"
        Me.txtMMB01EstadoAnal2.ReadOnly = True
        Me.txtMMB01EstadoAnal2.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01EstadoAnal2.TabIndex = 85
        '
        'txtMMB01Estado12Longitud
        '
        Me.txtMMB01Estado12Longitud.BackColor = System.Drawing.SystemColors.Control
        Me.txtMMB01Estado12Longitud.Location = New System.Drawing.Point(671, 155)
        Me.txtMMB01Estado12Longitud.Name = "txtMMB01Estado12Longitud"
        Me.txtMMB01Estado12Longitud.Size = New System.Drawing.Size(66, 20)
        Me.txtMMB01Estado12Longitud.TabIndex = 111
        '
        'txtMMB01Estado12CorrienteInstantanea
        '
        Me.txtMMB01Estado12CorrienteInstantanea.BackColor = System.Drawing.SystemColors.Control
        Me.txtMMB01Estado12CorrienteInstantanea.Location = New System.Drawing.Point(741, 485)
        Me.txtMMB01Estado12CorrienteInstantanea.Name = "txtMMB01Estado12CorrienteInstantanea"
        Me.txtMMB01Estado12CorrienteInstantanea.Size = New System.Drawing.Size(67, 20)
        Me.txtMMB01Estado12CorrienteInstantanea.TabIndex = 123
        '
        'lblMMB01EstadoVbat
        '
        Me.lblMMB01EstadoVbat.AutoSize = True
        Me.lblMMB01EstadoVbat.Location = New System.Drawing.Point(23, 421)
        Me.lblMMB01EstadoVbat.Name = "lblMMB01EstadoVbat"
        Me.lblMMB01EstadoVbat.Size = New System.Drawing.Size(83, 13)
        Me.lblMMB01EstadoVbat.TabIndex = 66
        Me.lblMMB01EstadoVbat.Text = "Tensión Batería"
        '
        'txtMMB01EstadoPautaSincro
        '
        Me.txtMMB01EstadoPautaSincro.Location = New System.Drawing.Point(134, 329)
        Me.txtMMB01EstadoPautaSincro.Name = "txtMMB01EstadoPautaSincro"
        Me.txtMMB01EstadoPautaSincro.ReadOnly = True
        Me.txtMMB01EstadoPautaSincro.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01EstadoPautaSincro.TabIndex = 84
        '
        'txtMMB01Estado12RitmoDestello
        '
        Me.txtMMB01Estado12RitmoDestello.Location = New System.Drawing.Point(671, 309)
        Me.txtMMB01Estado12RitmoDestello.Name = "txtMMB01Estado12RitmoDestello"
        Me.txtMMB01Estado12RitmoDestello.ReadOnly = True
        Me.txtMMB01Estado12RitmoDestello.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01Estado12RitmoDestello.TabIndex = 84
        '
        'txtMMB01Estado12Satelites
        '
        Me.txtMMB01Estado12Satelites.BackColor = System.Drawing.SystemColors.Control
        Me.txtMMB01Estado12Satelites.Location = New System.Drawing.Point(671, 177)
        Me.txtMMB01Estado12Satelites.Name = "txtMMB01Estado12Satelites"
        Me.txtMMB01Estado12Satelites.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01Estado12Satelites.TabIndex = 113
        '
        'txtMMB01EstadoDistancia
        '
        Me.txtMMB01EstadoDistancia.Location = New System.Drawing.Point(134, 219)
        Me.txtMMB01EstadoDistancia.Name = "txtMMB01EstadoDistancia"
        Me.txtMMB01EstadoDistancia.ReadOnly = True
        Me.txtMMB01EstadoDistancia.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01EstadoDistancia.TabIndex = 65
        '
        'txtMMB01Estado12CorrienteLeds
        '
        Me.txtMMB01Estado12CorrienteLeds.BackColor = System.Drawing.SystemColors.Control
        Me.txtMMB01Estado12CorrienteLeds.Location = New System.Drawing.Point(671, 463)
        Me.txtMMB01Estado12CorrienteLeds.Name = "txtMMB01Estado12CorrienteLeds"
        Me.txtMMB01Estado12CorrienteLeds.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01Estado12CorrienteLeds.TabIndex = 121
        '
        'txtMMB01EstadoNumPareja
        '
        Me.txtMMB01EstadoNumPareja.Location = New System.Drawing.Point(134, 241)
        Me.txtMMB01EstadoNumPareja.Name = "txtMMB01EstadoNumPareja"
        Me.txtMMB01EstadoNumPareja.ReadOnly = True
        Me.txtMMB01EstadoNumPareja.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01EstadoNumPareja.TabIndex = 65
        '
        'txtMMB01Estado12NumPareja
        '
        Me.txtMMB01Estado12NumPareja.Location = New System.Drawing.Point(671, 243)
        Me.txtMMB01Estado12NumPareja.Name = "txtMMB01Estado12NumPareja"
        Me.txtMMB01Estado12NumPareja.ReadOnly = True
        Me.txtMMB01Estado12NumPareja.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01Estado12NumPareja.TabIndex = 65
        '
        'txtMMB01EstadoMiembro
        '
        Me.txtMMB01EstadoMiembro.Location = New System.Drawing.Point(134, 263)
        Me.txtMMB01EstadoMiembro.Name = "txtMMB01EstadoMiembro"
        Me.txtMMB01EstadoMiembro.ReadOnly = True
        Me.txtMMB01EstadoMiembro.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01EstadoMiembro.TabIndex = 65
        '
        'txtMMB01Estado12QGPS
        '
        Me.txtMMB01Estado12QGPS.BackColor = System.Drawing.SystemColors.Control
        Me.txtMMB01Estado12QGPS.Location = New System.Drawing.Point(671, 199)
        Me.txtMMB01Estado12QGPS.Name = "txtMMB01Estado12QGPS"
        Me.txtMMB01Estado12QGPS.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01Estado12QGPS.TabIndex = 115
        '
        'txtMMB01Estado12Miembro
        '
        Me.txtMMB01Estado12Miembro.Location = New System.Drawing.Point(671, 265)
        Me.txtMMB01Estado12Miembro.Name = "txtMMB01Estado12Miembro"
        Me.txtMMB01Estado12Miembro.ReadOnly = True
        Me.txtMMB01Estado12Miembro.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01Estado12Miembro.TabIndex = 65
        '
        'txtMMB01Estado12Vbat
        '
        Me.txtMMB01Estado12Vbat.BackColor = System.Drawing.SystemColors.Control
        Me.txtMMB01Estado12Vbat.Location = New System.Drawing.Point(671, 441)
        Me.txtMMB01Estado12Vbat.Name = "txtMMB01Estado12Vbat"
        Me.txtMMB01Estado12Vbat.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01Estado12Vbat.TabIndex = 119
        '
        'txtMMB01EstadoIDmodbus
        '
        Me.txtMMB01EstadoIDmodbus.Location = New System.Drawing.Point(134, 285)
        Me.txtMMB01EstadoIDmodbus.Name = "txtMMB01EstadoIDmodbus"
        Me.txtMMB01EstadoIDmodbus.ReadOnly = True
        Me.txtMMB01EstadoIDmodbus.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01EstadoIDmodbus.TabIndex = 65
        '
        'txtMMB01Estado12IDmodbus
        '
        Me.txtMMB01Estado12IDmodbus.Location = New System.Drawing.Point(671, 287)
        Me.txtMMB01Estado12IDmodbus.Name = "txtMMB01Estado12IDmodbus"
        Me.txtMMB01Estado12IDmodbus.ReadOnly = True
        Me.txtMMB01Estado12IDmodbus.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01Estado12IDmodbus.TabIndex = 65
        '
        'txtMMB01Estado12Distancia
        '
        Me.txtMMB01Estado12Distancia.BackColor = System.Drawing.SystemColors.Control
        Me.txtMMB01Estado12Distancia.Location = New System.Drawing.Point(671, 221)
        Me.txtMMB01Estado12Distancia.Name = "txtMMB01Estado12Distancia"
        Me.txtMMB01Estado12Distancia.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01Estado12Distancia.TabIndex = 117
        '
        'lblMMB01EstadoDistancia
        '
        Me.lblMMB01EstadoDistancia.AutoSize = True
        Me.lblMMB01EstadoDistancia.Location = New System.Drawing.Point(23, 223)
        Me.lblMMB01EstadoDistancia.Name = "lblMMB01EstadoDistancia"
        Me.lblMMB01EstadoDistancia.Size = New System.Drawing.Size(51, 13)
        Me.lblMMB01EstadoDistancia.TabIndex = 64
        Me.lblMMB01EstadoDistancia.Text = "Distancia"
        '
        'lblMMB01EstadoNumPareja
        '
        Me.lblMMB01EstadoNumPareja.AutoSize = True
        Me.lblMMB01EstadoNumPareja.Location = New System.Drawing.Point(23, 245)
        Me.lblMMB01EstadoNumPareja.Name = "lblMMB01EstadoNumPareja"
        Me.lblMMB01EstadoNumPareja.Size = New System.Drawing.Size(51, 13)
        Me.lblMMB01EstadoNumPareja.TabIndex = 64
        Me.lblMMB01EstadoNumPareja.Text = "Nº pareja"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(23, 551)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(109, 13)
        Me.Label100.TabIndex = 96
        Me.Label100.Text = "Estado comunicación"
        '
        'chkMMB01EstadoActualizacionAutomatica
        '
        Me.chkMMB01EstadoActualizacionAutomatica.AutoSize = True
        Me.chkMMB01EstadoActualizacionAutomatica.Checked = True
        Me.chkMMB01EstadoActualizacionAutomatica.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMMB01EstadoActualizacionAutomatica.Location = New System.Drawing.Point(867, 680)
        Me.chkMMB01EstadoActualizacionAutomatica.Name = "chkMMB01EstadoActualizacionAutomatica"
        Me.chkMMB01EstadoActualizacionAutomatica.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkMMB01EstadoActualizacionAutomatica.Size = New System.Drawing.Size(144, 17)
        Me.chkMMB01EstadoActualizacionAutomatica.TabIndex = 95
        Me.chkMMB01EstadoActualizacionAutomatica.Text = "Actualización automática"
        Me.chkMMB01EstadoActualizacionAutomatica.UseVisualStyleBackColor = True
        '
        'lblMMB01EstadoMiembro
        '
        Me.lblMMB01EstadoMiembro.AutoSize = True
        Me.lblMMB01EstadoMiembro.Location = New System.Drawing.Point(23, 267)
        Me.lblMMB01EstadoMiembro.Name = "lblMMB01EstadoMiembro"
        Me.lblMMB01EstadoMiembro.Size = New System.Drawing.Size(79, 13)
        Me.lblMMB01EstadoMiembro.TabIndex = 64
        Me.lblMMB01EstadoMiembro.Text = "Miembro pareja"
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.Label32)
        Me.GroupBox46.Controls.Add(Me.Label38)
        Me.GroupBox46.Controls.Add(Me.Label89)
        Me.GroupBox46.Controls.Add(Me.pboxMMB01EstadoEntrada1)
        Me.GroupBox46.Controls.Add(Me.pboxMMB01EstadoEntrada2)
        Me.GroupBox46.Controls.Add(Me.pboxMMB01EstadoEntrada3)
        Me.GroupBox46.Controls.Add(Me.Label99)
        Me.GroupBox46.Controls.Add(Me.pboxMMB01EstadoEntrada4)
        Me.GroupBox46.Location = New System.Drawing.Point(277, 180)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(203, 120)
        Me.GroupBox46.TabIndex = 94
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "   Estado Entradas   "
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(32, 28)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(53, 13)
        Me.Label32.TabIndex = 21
        Me.Label32.Text = "Entrada 1"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(32, 49)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(53, 13)
        Me.Label38.TabIndex = 22
        Me.Label38.Text = "Entrada 2"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(32, 70)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(53, 13)
        Me.Label89.TabIndex = 23
        Me.Label89.Text = "Entrada 3"
        '
        'pboxMMB01EstadoEntrada1
        '
        Me.pboxMMB01EstadoEntrada1.Image = CType(resources.GetObject("pboxMMB01EstadoEntrada1.Image"), System.Drawing.Image)
        Me.pboxMMB01EstadoEntrada1.Location = New System.Drawing.Point(6, 27)
        Me.pboxMMB01EstadoEntrada1.Name = "pboxMMB01EstadoEntrada1"
        Me.pboxMMB01EstadoEntrada1.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01EstadoEntrada1.TabIndex = 37
        Me.pboxMMB01EstadoEntrada1.TabStop = False
        '
        'pboxMMB01EstadoEntrada2
        '
        Me.pboxMMB01EstadoEntrada2.Image = CType(resources.GetObject("pboxMMB01EstadoEntrada2.Image"), System.Drawing.Image)
        Me.pboxMMB01EstadoEntrada2.Location = New System.Drawing.Point(6, 48)
        Me.pboxMMB01EstadoEntrada2.Name = "pboxMMB01EstadoEntrada2"
        Me.pboxMMB01EstadoEntrada2.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01EstadoEntrada2.TabIndex = 38
        Me.pboxMMB01EstadoEntrada2.TabStop = False
        '
        'pboxMMB01EstadoEntrada3
        '
        Me.pboxMMB01EstadoEntrada3.Image = CType(resources.GetObject("pboxMMB01EstadoEntrada3.Image"), System.Drawing.Image)
        Me.pboxMMB01EstadoEntrada3.Location = New System.Drawing.Point(6, 69)
        Me.pboxMMB01EstadoEntrada3.Name = "pboxMMB01EstadoEntrada3"
        Me.pboxMMB01EstadoEntrada3.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01EstadoEntrada3.TabIndex = 39
        Me.pboxMMB01EstadoEntrada3.TabStop = False
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(32, 91)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(53, 13)
        Me.Label99.TabIndex = 40
        Me.Label99.Text = "Entrada 4"
        '
        'pboxMMB01EstadoEntrada4
        '
        Me.pboxMMB01EstadoEntrada4.Image = CType(resources.GetObject("pboxMMB01EstadoEntrada4.Image"), System.Drawing.Image)
        Me.pboxMMB01EstadoEntrada4.Location = New System.Drawing.Point(6, 90)
        Me.pboxMMB01EstadoEntrada4.Name = "pboxMMB01EstadoEntrada4"
        Me.pboxMMB01EstadoEntrada4.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01EstadoEntrada4.TabIndex = 41
        Me.pboxMMB01EstadoEntrada4.TabStop = False
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.Label82)
        Me.GroupBox45.Controls.Add(Me.Label94)
        Me.GroupBox45.Controls.Add(Me.Label98)
        Me.GroupBox45.Controls.Add(Me.pboxMMB01EstadoSalida1)
        Me.GroupBox45.Controls.Add(Me.pboxMMB01EstadoSalida2)
        Me.GroupBox45.Controls.Add(Me.pboxMMB01EstadoSalida3)
        Me.GroupBox45.Controls.Add(Me.Label101)
        Me.GroupBox45.Controls.Add(Me.pboxMMB01EstadoSalida4)
        Me.GroupBox45.Location = New System.Drawing.Point(277, 59)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(203, 119)
        Me.GroupBox45.TabIndex = 94
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "   Estado Salida   "
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(32, 28)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(45, 13)
        Me.Label82.TabIndex = 21
        Me.Label82.Text = "Salida 1"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(32, 49)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(45, 13)
        Me.Label94.TabIndex = 22
        Me.Label94.Text = "Salida 2"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(32, 70)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(45, 13)
        Me.Label98.TabIndex = 23
        Me.Label98.Text = "Salida 3"
        '
        'pboxMMB01EstadoSalida1
        '
        Me.pboxMMB01EstadoSalida1.Image = CType(resources.GetObject("pboxMMB01EstadoSalida1.Image"), System.Drawing.Image)
        Me.pboxMMB01EstadoSalida1.Location = New System.Drawing.Point(6, 27)
        Me.pboxMMB01EstadoSalida1.Name = "pboxMMB01EstadoSalida1"
        Me.pboxMMB01EstadoSalida1.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01EstadoSalida1.TabIndex = 37
        Me.pboxMMB01EstadoSalida1.TabStop = False
        '
        'pboxMMB01EstadoSalida2
        '
        Me.pboxMMB01EstadoSalida2.Image = CType(resources.GetObject("pboxMMB01EstadoSalida2.Image"), System.Drawing.Image)
        Me.pboxMMB01EstadoSalida2.Location = New System.Drawing.Point(6, 48)
        Me.pboxMMB01EstadoSalida2.Name = "pboxMMB01EstadoSalida2"
        Me.pboxMMB01EstadoSalida2.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01EstadoSalida2.TabIndex = 38
        Me.pboxMMB01EstadoSalida2.TabStop = False
        '
        'pboxMMB01EstadoSalida3
        '
        Me.pboxMMB01EstadoSalida3.Image = CType(resources.GetObject("pboxMMB01EstadoSalida3.Image"), System.Drawing.Image)
        Me.pboxMMB01EstadoSalida3.Location = New System.Drawing.Point(6, 69)
        Me.pboxMMB01EstadoSalida3.Name = "pboxMMB01EstadoSalida3"
        Me.pboxMMB01EstadoSalida3.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01EstadoSalida3.TabIndex = 39
        Me.pboxMMB01EstadoSalida3.TabStop = False
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(32, 91)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(45, 13)
        Me.Label101.TabIndex = 40
        Me.Label101.Text = "Salida 4"
        '
        'pboxMMB01EstadoSalida4
        '
        Me.pboxMMB01EstadoSalida4.Image = CType(resources.GetObject("pboxMMB01EstadoSalida4.Image"), System.Drawing.Image)
        Me.pboxMMB01EstadoSalida4.Location = New System.Drawing.Point(6, 90)
        Me.pboxMMB01EstadoSalida4.Name = "pboxMMB01EstadoSalida4"
        Me.pboxMMB01EstadoSalida4.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01EstadoSalida4.TabIndex = 41
        Me.pboxMMB01EstadoSalida4.TabStop = False
        '
        'lblMMB01EstadoIDmodbus
        '
        Me.lblMMB01EstadoIDmodbus.AutoSize = True
        Me.lblMMB01EstadoIDmodbus.Location = New System.Drawing.Point(23, 289)
        Me.lblMMB01EstadoIDmodbus.Name = "lblMMB01EstadoIDmodbus"
        Me.lblMMB01EstadoIDmodbus.Size = New System.Drawing.Size(58, 13)
        Me.lblMMB01EstadoIDmodbus.TabIndex = 64
        Me.lblMMB01EstadoIDmodbus.Text = "ID modbus"
        '
        'txtMMB01EstadoRSSIradio
        '
        Me.txtMMB01EstadoRSSIradio.Location = New System.Drawing.Point(134, 351)
        Me.txtMMB01EstadoRSSIradio.Name = "txtMMB01EstadoRSSIradio"
        Me.txtMMB01EstadoRSSIradio.ReadOnly = True
        Me.txtMMB01EstadoRSSIradio.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01EstadoRSSIradio.TabIndex = 82
        '
        'txtMMB01EstadoPeticionNumero
        '
        Me.txtMMB01EstadoPeticionNumero.Location = New System.Drawing.Point(964, 604)
        Me.txtMMB01EstadoPeticionNumero.Name = "txtMMB01EstadoPeticionNumero"
        Me.txtMMB01EstadoPeticionNumero.Size = New System.Drawing.Size(57, 20)
        Me.txtMMB01EstadoPeticionNumero.TabIndex = 51
        '
        'txtMMB01Estado12RSSIradio
        '
        Me.txtMMB01Estado12RSSIradio.Location = New System.Drawing.Point(671, 353)
        Me.txtMMB01Estado12RSSIradio.Name = "txtMMB01Estado12RSSIradio"
        Me.txtMMB01Estado12RSSIradio.ReadOnly = True
        Me.txtMMB01Estado12RSSIradio.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01Estado12RSSIradio.TabIndex = 82
        '
        'txtEstadoMMB01Numero
        '
        Me.txtEstadoMMB01Numero.Location = New System.Drawing.Point(222, 65)
        Me.txtEstadoMMB01Numero.Name = "txtEstadoMMB01Numero"
        Me.txtEstadoMMB01Numero.Size = New System.Drawing.Size(49, 20)
        Me.txtEstadoMMB01Numero.TabIndex = 51
        '
        'txtMMB01EstadoQGPS
        '
        Me.txtMMB01EstadoQGPS.Location = New System.Drawing.Point(134, 197)
        Me.txtMMB01EstadoQGPS.Name = "txtMMB01EstadoQGPS"
        Me.txtMMB01EstadoQGPS.ReadOnly = True
        Me.txtMMB01EstadoQGPS.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01EstadoQGPS.TabIndex = 63
        '
        'txtMMB01EstadoPeticionNombre
        '
        Me.txtMMB01EstadoPeticionNombre.Location = New System.Drawing.Point(850, 604)
        Me.txtMMB01EstadoPeticionNombre.Name = "txtMMB01EstadoPeticionNombre"
        Me.txtMMB01EstadoPeticionNombre.Size = New System.Drawing.Size(112, 20)
        Me.txtMMB01EstadoPeticionNombre.TabIndex = 52
        '
        'txtMMB01EstadonumEstacion
        '
        Me.txtMMB01EstadonumEstacion.Location = New System.Drawing.Point(134, 131)
        Me.txtMMB01EstadonumEstacion.Name = "txtMMB01EstadonumEstacion"
        Me.txtMMB01EstadonumEstacion.ReadOnly = True
        Me.txtMMB01EstadonumEstacion.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01EstadonumEstacion.TabIndex = 63
        '
        'txtEstadoMMB01Nombre
        '
        Me.txtEstadoMMB01Nombre.Location = New System.Drawing.Point(109, 65)
        Me.txtEstadoMMB01Nombre.Name = "txtEstadoMMB01Nombre"
        Me.txtEstadoMMB01Nombre.Size = New System.Drawing.Size(107, 20)
        Me.txtEstadoMMB01Nombre.TabIndex = 52
        '
        'txtMMB01Estado12numEstacion
        '
        Me.txtMMB01Estado12numEstacion.Location = New System.Drawing.Point(671, 133)
        Me.txtMMB01Estado12numEstacion.Name = "txtMMB01Estado12numEstacion"
        Me.txtMMB01Estado12numEstacion.ReadOnly = True
        Me.txtMMB01Estado12numEstacion.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01Estado12numEstacion.TabIndex = 63
        '
        'txtMMB01EstadoLongitud
        '
        Me.txtMMB01EstadoLongitud.Location = New System.Drawing.Point(205, 153)
        Me.txtMMB01EstadoLongitud.Name = "txtMMB01EstadoLongitud"
        Me.txtMMB01EstadoLongitud.ReadOnly = True
        Me.txtMMB01EstadoLongitud.Size = New System.Drawing.Size(66, 20)
        Me.txtMMB01EstadoLongitud.TabIndex = 92
        '
        'txtMMB01EstadoTelemando
        '
        Me.txtMMB01EstadoTelemando.Location = New System.Drawing.Point(134, 373)
        Me.txtMMB01EstadoTelemando.Name = "txtMMB01EstadoTelemando"
        Me.txtMMB01EstadoTelemando.ReadOnly = True
        Me.txtMMB01EstadoTelemando.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01EstadoTelemando.TabIndex = 81
        '
        'cmbEstadoRegistroMMB01
        '
        Me.cmbEstadoRegistroMMB01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEstadoRegistroMMB01.FormattingEnabled = True
        Me.cmbEstadoRegistroMMB01.Location = New System.Drawing.Point(850, 575)
        Me.cmbEstadoRegistroMMB01.Name = "cmbEstadoRegistroMMB01"
        Me.cmbEstadoRegistroMMB01.Size = New System.Drawing.Size(171, 21)
        Me.cmbEstadoRegistroMMB01.TabIndex = 53
        '
        'txtMMB01Estado12Telemando
        '
        Me.txtMMB01Estado12Telemando.Location = New System.Drawing.Point(671, 375)
        Me.txtMMB01Estado12Telemando.Name = "txtMMB01Estado12Telemando"
        Me.txtMMB01Estado12Telemando.ReadOnly = True
        Me.txtMMB01Estado12Telemando.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01Estado12Telemando.TabIndex = 81
        '
        'lblMMB01EstadoFechaUTC
        '
        Me.lblMMB01EstadoFechaUTC.AutoSize = True
        Me.lblMMB01EstadoFechaUTC.Location = New System.Drawing.Point(23, 113)
        Me.lblMMB01EstadoFechaUTC.Name = "lblMMB01EstadoFechaUTC"
        Me.lblMMB01EstadoFechaUTC.Size = New System.Drawing.Size(37, 13)
        Me.lblMMB01EstadoFechaUTC.TabIndex = 54
        Me.lblMMB01EstadoFechaUTC.Text = "Fecha"
        '
        'txtMMB01EstadoTipoSBD
        '
        Me.txtMMB01EstadoTipoSBD.Location = New System.Drawing.Point(134, 395)
        Me.txtMMB01EstadoTipoSBD.Name = "txtMMB01EstadoTipoSBD"
        Me.txtMMB01EstadoTipoSBD.ReadOnly = True
        Me.txtMMB01EstadoTipoSBD.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01EstadoTipoSBD.TabIndex = 81
        '
        'txtMMB01EstadoFechaUTC
        '
        Me.txtMMB01EstadoFechaUTC.Location = New System.Drawing.Point(109, 109)
        Me.txtMMB01EstadoFechaUTC.Name = "txtMMB01EstadoFechaUTC"
        Me.txtMMB01EstadoFechaUTC.ReadOnly = True
        Me.txtMMB01EstadoFechaUTC.Size = New System.Drawing.Size(162, 20)
        Me.txtMMB01EstadoFechaUTC.TabIndex = 55
        '
        'txtMMB01Estado12TipoSBD
        '
        Me.txtMMB01Estado12TipoSBD.Location = New System.Drawing.Point(671, 397)
        Me.txtMMB01Estado12TipoSBD.Name = "txtMMB01Estado12TipoSBD"
        Me.txtMMB01Estado12TipoSBD.ReadOnly = True
        Me.txtMMB01Estado12TipoSBD.Size = New System.Drawing.Size(137, 20)
        Me.txtMMB01Estado12TipoSBD.TabIndex = 81
        '
        'txtMMB01EstadoFecha
        '
        Me.txtMMB01EstadoFecha.Location = New System.Drawing.Point(109, 87)
        Me.txtMMB01EstadoFecha.Name = "txtMMB01EstadoFecha"
        Me.txtMMB01EstadoFecha.ReadOnly = True
        Me.txtMMB01EstadoFecha.Size = New System.Drawing.Size(107, 20)
        Me.txtMMB01EstadoFecha.TabIndex = 55
        '
        'lblMMB01EstadoQGPS
        '
        Me.lblMMB01EstadoQGPS.AutoSize = True
        Me.lblMMB01EstadoQGPS.Location = New System.Drawing.Point(23, 201)
        Me.lblMMB01EstadoQGPS.Name = "lblMMB01EstadoQGPS"
        Me.lblMMB01EstadoQGPS.Size = New System.Drawing.Size(37, 13)
        Me.lblMMB01EstadoQGPS.TabIndex = 62
        Me.lblMMB01EstadoQGPS.Text = "QGPS"
        '
        'lblMMB01EstadonumEstacion
        '
        Me.lblMMB01EstadonumEstacion.AutoSize = True
        Me.lblMMB01EstadonumEstacion.Location = New System.Drawing.Point(23, 135)
        Me.lblMMB01EstadonumEstacion.Name = "lblMMB01EstadonumEstacion"
        Me.lblMMB01EstadonumEstacion.Size = New System.Drawing.Size(77, 13)
        Me.lblMMB01EstadonumEstacion.TabIndex = 62
        Me.lblMMB01EstadonumEstacion.Text = "Nº de estación"
        '
        'lblMMB01EstadoResultadoSBD
        '
        Me.lblMMB01EstadoResultadoSBD.AutoSize = True
        Me.lblMMB01EstadoResultadoSBD.Location = New System.Drawing.Point(23, 530)
        Me.lblMMB01EstadoResultadoSBD.Name = "lblMMB01EstadoResultadoSBD"
        Me.lblMMB01EstadoResultadoSBD.Size = New System.Drawing.Size(98, 13)
        Me.lblMMB01EstadoResultadoSBD.TabIndex = 56
        Me.lblMMB01EstadoResultadoSBD.Text = "Resultado escritura"
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.Label34)
        Me.GroupBox44.Controls.Add(Me.pboxMMB01EstadoAlarma9)
        Me.GroupBox44.Controls.Add(Me.Label81)
        Me.GroupBox44.Controls.Add(Me.Label83)
        Me.GroupBox44.Controls.Add(Me.pboxMMB01EstadoAlarma5)
        Me.GroupBox44.Controls.Add(Me.pboxMMB01EstadoAlarma6)
        Me.GroupBox44.Controls.Add(Me.pboxMMB01EstadoAlarma4)
        Me.GroupBox44.Controls.Add(Me.pboxMMB01EstadoAlarma3)
        Me.GroupBox44.Controls.Add(Me.pboxMMB01EstadoAlarma2)
        Me.GroupBox44.Controls.Add(Me.pboxMMB01EstadoAlarma1)
        Me.GroupBox44.Controls.Add(Me.pboxMMB01EstadoAlarma0)
        Me.GroupBox44.Controls.Add(Me.Label84)
        Me.GroupBox44.Controls.Add(Me.Label85)
        Me.GroupBox44.Controls.Add(Me.Label86)
        Me.GroupBox44.Controls.Add(Me.Label87)
        Me.GroupBox44.Controls.Add(Me.pboxMMB01EstadoAlarma8)
        Me.GroupBox44.Controls.Add(Me.Label88)
        Me.GroupBox44.Controls.Add(Me.pboxMMB01EstadoAlarma7)
        Me.GroupBox44.Controls.Add(Me.Label90)
        Me.GroupBox44.Controls.Add(Me.Label91)
        Me.GroupBox44.Location = New System.Drawing.Point(277, 300)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(203, 268)
        Me.GroupBox44.TabIndex = 91
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "   Estado Alarmas   "
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(27, 167)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(125, 13)
        Me.Label34.TabIndex = 14
        Me.Label34.Text = "Alarma entrada externa 4"
        '
        'pboxMMB01EstadoAlarma9
        '
        Me.pboxMMB01EstadoAlarma9.Image = CType(resources.GetObject("pboxMMB01EstadoAlarma9.Image"), System.Drawing.Image)
        Me.pboxMMB01EstadoAlarma9.Location = New System.Drawing.Point(6, 234)
        Me.pboxMMB01EstadoAlarma9.Name = "pboxMMB01EstadoAlarma9"
        Me.pboxMMB01EstadoAlarma9.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01EstadoAlarma9.TabIndex = 61
        Me.pboxMMB01EstadoAlarma9.TabStop = False
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(30, 235)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(149, 13)
        Me.Label81.TabIndex = 60
        Me.Label81.Text = "Alarma comunicación canal  3"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(29, 146)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(125, 13)
        Me.Label83.TabIndex = 57
        Me.Label83.Text = "Alarma entrada externa 3"
        '
        'pboxMMB01EstadoAlarma5
        '
        Me.pboxMMB01EstadoAlarma5.Image = CType(resources.GetObject("pboxMMB01EstadoAlarma5.Image"), System.Drawing.Image)
        Me.pboxMMB01EstadoAlarma5.Location = New System.Drawing.Point(5, 145)
        Me.pboxMMB01EstadoAlarma5.Name = "pboxMMB01EstadoAlarma5"
        Me.pboxMMB01EstadoAlarma5.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01EstadoAlarma5.TabIndex = 30
        Me.pboxMMB01EstadoAlarma5.TabStop = False
        '
        'pboxMMB01EstadoAlarma6
        '
        Me.pboxMMB01EstadoAlarma6.Image = CType(resources.GetObject("pboxMMB01EstadoAlarma6.Image"), System.Drawing.Image)
        Me.pboxMMB01EstadoAlarma6.Location = New System.Drawing.Point(5, 167)
        Me.pboxMMB01EstadoAlarma6.Name = "pboxMMB01EstadoAlarma6"
        Me.pboxMMB01EstadoAlarma6.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01EstadoAlarma6.TabIndex = 31
        Me.pboxMMB01EstadoAlarma6.TabStop = False
        '
        'pboxMMB01EstadoAlarma4
        '
        Me.pboxMMB01EstadoAlarma4.Image = CType(resources.GetObject("pboxMMB01EstadoAlarma4.Image"), System.Drawing.Image)
        Me.pboxMMB01EstadoAlarma4.Location = New System.Drawing.Point(5, 123)
        Me.pboxMMB01EstadoAlarma4.Name = "pboxMMB01EstadoAlarma4"
        Me.pboxMMB01EstadoAlarma4.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01EstadoAlarma4.TabIndex = 29
        Me.pboxMMB01EstadoAlarma4.TabStop = False
        '
        'pboxMMB01EstadoAlarma3
        '
        Me.pboxMMB01EstadoAlarma3.Image = CType(resources.GetObject("pboxMMB01EstadoAlarma3.Image"), System.Drawing.Image)
        Me.pboxMMB01EstadoAlarma3.Location = New System.Drawing.Point(5, 101)
        Me.pboxMMB01EstadoAlarma3.Name = "pboxMMB01EstadoAlarma3"
        Me.pboxMMB01EstadoAlarma3.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01EstadoAlarma3.TabIndex = 28
        Me.pboxMMB01EstadoAlarma3.TabStop = False
        '
        'pboxMMB01EstadoAlarma2
        '
        Me.pboxMMB01EstadoAlarma2.Image = CType(resources.GetObject("pboxMMB01EstadoAlarma2.Image"), System.Drawing.Image)
        Me.pboxMMB01EstadoAlarma2.Location = New System.Drawing.Point(6, 79)
        Me.pboxMMB01EstadoAlarma2.Name = "pboxMMB01EstadoAlarma2"
        Me.pboxMMB01EstadoAlarma2.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01EstadoAlarma2.TabIndex = 27
        Me.pboxMMB01EstadoAlarma2.TabStop = False
        '
        'pboxMMB01EstadoAlarma1
        '
        Me.pboxMMB01EstadoAlarma1.Image = CType(resources.GetObject("pboxMMB01EstadoAlarma1.Image"), System.Drawing.Image)
        Me.pboxMMB01EstadoAlarma1.Location = New System.Drawing.Point(6, 57)
        Me.pboxMMB01EstadoAlarma1.Name = "pboxMMB01EstadoAlarma1"
        Me.pboxMMB01EstadoAlarma1.Size = New System.Drawing.Size(16, 16)
        Me.pboxMMB01EstadoAlarma1.TabIndex = 26
        Me.pboxMMB01EstadoAlarma1.TabStop = False
    End Sub

End Class
