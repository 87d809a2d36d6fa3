Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.btnEscribirMemoriaTransceiver.TabIndex = 6
        Me.btnEscribirMemoriaTransceiver.Text = "Escribir"
        Me.btnEscribirMemoriaTransceiver.UseVisualStyleBackColor = True
        Me.lbltrnsClaveEthernet.AutoSize = True
        Me.lbltrnsClaveEthernet.Location = New System.Drawing.Point(19, 47)
        Me.lbltrnsClaveEthernet.Name = "lbltrnsClaveEthernet"
        Me.lbltrnsClaveEthernet.Size = New System.Drawing.Size(80, 13)
        Me.lbltrnsClaveEthernet.TabIndex = 94
        Me.lbltrnsClaveEthernet.Text = "Clave Ethernet:"
        '
        'tabMTU400
        '
        Me.tabMTU400.BackColor = System.Drawing.Color.White
        Me.tabMTU400.Controls.Add(Me.Panel8)
        Me.tabMTU400.Location = New System.Drawing.Point(4, 22)
        Me.tabMTU400.Name = "tabMTU400"
        Me.tabMTU400.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMTU400.Size = New System.Drawing.Size(1051, 717)
        Me.tabMTU400.TabIndex = 10
        Me.tabMTU400.Text = "Config MTU400"
        '
        'Panel8
        '
        Me.Panel8.AutoScroll = True
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.Controls.Add(Me.GroupBox47)
        Me.Panel8.Controls.Add(Me.btnMtu400EscribirDispositivo)
        Me.Panel8.Controls.Add(Me.GroupBox48)
        Me.Panel8.Controls.Add(Me.btnMtu400GuardarFichero)
        Me.Panel8.Controls.Add(Me.GroupBox24)
        Me.Panel8.Controls.Add(Me.GroupBox25)
        Me.Panel8.Controls.Add(Me.GroupBox26)
        Me.Panel8.Controls.Add(Me.GroupBox27)
        Me.Panel8.Controls.Add(Me.btnMtu400LeerDispositivo)
        Me.Panel8.Controls.Add(Me.GroupBox28)
        Me.Panel8.Controls.Add(Me.btnMtu400AbrirFichero)
        Me.Panel8.Controls.Add(Me.GroupBox34)
        Me.Panel8.Controls.Add(Me.GroupBox37)
        Me.Panel8.Controls.Add(Me.GroupBox35)
        Me.Panel8.Controls.Add(Me.GroupBox36)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.Panel8.Location = New System.Drawing.Point(3, 3)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1045, 711)
        Me.Panel8.TabIndex = 191
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.Add(Me.cmbmtu400FondoEscalaCorrientepsolar)
        Me.GroupBox47.Controls.Add(Me.Label235)
        Me.GroupBox47.Controls.Add(Me.Label221)
        Me.GroupBox47.Controls.Add(Me.Label236)
        Me.GroupBox47.Controls.Add(Me.Label185)
        Me.GroupBox47.Controls.Add(Me.Label186)
        Me.GroupBox47.Controls.Add(Me.Label187)
        Me.GroupBox47.Controls.Add(Me.Label188)
        Me.GroupBox47.Controls.Add(Me.Label189)
        Me.GroupBox47.Controls.Add(Me.txtmtu400RPM)
        Me.GroupBox47.Controls.Add(Me.txtmtu400MinCorrienteDeteccion)
        Me.GroupBox47.Controls.Add(Me.txtmtu400CbuenFuncNoche)
        Me.GroupBox47.Controls.Add(Me.txtmtu400MaxCorrienteBaliza)
        Me.GroupBox47.Controls.Add(Me.nudmtu400ConvCorrienteBaliza)
        Me.GroupBox47.Controls.Add(Me.txtmtu400TensionAlarmaBateriaBaja)
        Me.GroupBox47.Controls.Add(Me.nudmtu400TmpDeteccionDia)
        Me.GroupBox47.Controls.Add(Me.nudmtu400MaxTemp)
        Me.GroupBox47.Controls.Add(Me.Label190)
        Me.GroupBox47.Controls.Add(Me.Label191)
        Me.GroupBox47.Controls.Add(Me.Label192)
        Me.GroupBox47.Controls.Add(Me.Label193)
        Me.GroupBox47.Controls.Add(Me.Label194)
        Me.GroupBox47.Controls.Add(Me.Label219)
        Me.GroupBox47.Controls.Add(Me.Label220)
        Me.GroupBox47.Location = New System.Drawing.Point(10, 9)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(274, 330)
        Me.GroupBox47.TabIndex = 190
        Me.GroupBox47.TabStop = False
        '
        'cmbmtu400FondoEscalaCorrientepsolar
        '
        Me.cmbmtu400FondoEscalaCorrientepsolar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmtu400FondoEscalaCorrientepsolar.FormattingEnabled = True
        Me.cmbmtu400FondoEscalaCorrientepsolar.Items.AddRange(New Object() {"15A", "100A"})
        Me.cmbmtu400FondoEscalaCorrientepsolar.Location = New System.Drawing.Point(162, 254)
        Me.cmbmtu400FondoEscalaCorrientepsolar.Name = "cmbmtu400FondoEscalaCorrientepsolar"
        Me.cmbmtu400FondoEscalaCorrientepsolar.Size = New System.Drawing.Size(97, 21)
        Me.cmbmtu400FondoEscalaCorrientepsolar.TabIndex = 159
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Location = New System.Drawing.Point(10, 257)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(155, 13)
        Me.Label235.TabIndex = 158
        Me.Label235.Text = "Fondo escala corriente p. solar:"
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Location = New System.Drawing.Point(10, 199)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(130, 13)
        Me.Label221.TabIndex = 155
        Me.Label221.Text = "Revoluciones por minuto :"
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Location = New System.Drawing.Point(10, 228)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(135, 13)
        Me.Label236.TabIndex = 154
        Me.Label236.Text = "Conversor corriente baliza :"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(10, 141)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(95, 13)
        Me.Label185.TabIndex = 154
        Me.Label185.Text = "Tmp deteción dia :"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(222, 116)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(14, 13)
        Me.Label186.TabIndex = 151
        Me.Label186.Text = "A"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Location = New System.Drawing.Point(222, 83)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(14, 13)
        Me.Label187.TabIndex = 150
        Me.Label187.Text = "A"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(222, 54)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(14, 13)
        Me.Label188.TabIndex = 153
        Me.Label188.Text = "A"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(222, 25)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(14, 13)
        Me.Label189.TabIndex = 152
        Me.Label189.Text = "V"
        '
        'txtmtu400RPM
        '
        Me.txtmtu400RPM.AccessibleRole = System.Windows.Forms.AccessibleRole.MenuBar
        Me.txtmtu400RPM.Location = New System.Drawing.Point(162, 196)
        Me.txtmtu400RPM.Mask = "99,9"
        Me.txtmtu400RPM.Name = "txtmtu400RPM"
        Me.txtmtu400RPM.Size = New System.Drawing.Size(52, 20)
        Me.txtmtu400RPM.TabIndex = 146
        Me.txtmtu400RPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtmtu400MinCorrienteDeteccion
        '
        Me.txtmtu400MinCorrienteDeteccion.Location = New System.Drawing.Point(162, 109)
        Me.txtmtu400MinCorrienteDeteccion.Mask = "99,99"
        Me.txtmtu400MinCorrienteDeteccion.Name = "txtmtu400MinCorrienteDeteccion"
        Me.txtmtu400MinCorrienteDeteccion.Size = New System.Drawing.Size(52, 20)
        Me.txtmtu400MinCorrienteDeteccion.TabIndex = 148
        Me.txtmtu400MinCorrienteDeteccion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtmtu400CbuenFuncNoche
        '
        Me.txtmtu400CbuenFuncNoche.Location = New System.Drawing.Point(162, 80)
        Me.txtmtu400CbuenFuncNoche.Mask = "99,99"
        Me.txtmtu400CbuenFuncNoche.Name = "txtmtu400CbuenFuncNoche"
        Me.txtmtu400CbuenFuncNoche.Size = New System.Drawing.Size(52, 20)
        Me.txtmtu400CbuenFuncNoche.TabIndex = 148
        Me.txtmtu400CbuenFuncNoche.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtmtu400MaxCorrienteBaliza
        '
        Me.txtmtu400MaxCorrienteBaliza.Location = New System.Drawing.Point(162, 51)
        Me.txtmtu400MaxCorrienteBaliza.Mask = "99,99"
        Me.txtmtu400MaxCorrienteBaliza.Name = "txtmtu400MaxCorrienteBaliza"
        Me.txtmtu400MaxCorrienteBaliza.Size = New System.Drawing.Size(52, 20)
        Me.txtmtu400MaxCorrienteBaliza.TabIndex = 147
        Me.txtmtu400MaxCorrienteBaliza.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudmtu400ConvCorrienteBaliza
        '
        Me.nudmtu400ConvCorrienteBaliza.Location = New System.Drawing.Point(162, 225)
        Me.nudmtu400ConvCorrienteBaliza.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudmtu400ConvCorrienteBaliza.Name = "nudmtu400ConvCorrienteBaliza"
        Me.nudmtu400ConvCorrienteBaliza.Size = New System.Drawing.Size(97, 20)
        Me.nudmtu400ConvCorrienteBaliza.TabIndex = 149
        '
        'txtmtu400TensionAlarmaBateriaBaja
        '
        Me.txtmtu400TensionAlarmaBateriaBaja.Location = New System.Drawing.Point(162, 22)
        Me.txtmtu400TensionAlarmaBateriaBaja.Mask = "99,99"
        Me.txtmtu400TensionAlarmaBateriaBaja.Name = "txtmtu400TensionAlarmaBateriaBaja"
        Me.txtmtu400TensionAlarmaBateriaBaja.Size = New System.Drawing.Size(52, 20)
        Me.txtmtu400TensionAlarmaBateriaBaja.TabIndex = 145
        Me.txtmtu400TensionAlarmaBateriaBaja.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudmtu400TmpDeteccionDia
        '
        Me.nudmtu400TmpDeteccionDia.Location = New System.Drawing.Point(162, 138)
        Me.nudmtu400TmpDeteccionDia.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudmtu400TmpDeteccionDia.Name = "nudmtu400TmpDeteccionDia"
        Me.nudmtu400TmpDeteccionDia.Size = New System.Drawing.Size(52, 20)
        Me.nudmtu400TmpDeteccionDia.TabIndex = 149
        '
        'nudmtu400MaxTemp
        '
        Me.nudmtu400MaxTemp.Location = New System.Drawing.Point(162, 167)
        Me.nudmtu400MaxTemp.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.nudmtu400MaxTemp.Name = "nudmtu400MaxTemp"
        Me.nudmtu400MaxTemp.Size = New System.Drawing.Size(52, 20)
        Me.nudmtu400MaxTemp.TabIndex = 144
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(222, 144)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(15, 13)
        Me.Label190.TabIndex = 141
        Me.Label190.Text = "s."
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Location = New System.Drawing.Point(222, 170)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(21, 13)
        Me.Label191.TabIndex = 142
        Me.Label191.Text = "º C"
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Location = New System.Drawing.Point(10, 170)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(108, 13)
        Me.Label192.TabIndex = 143
        Me.Label192.Text = "Máxima temperatura :"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Location = New System.Drawing.Point(10, 112)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(143, 13)
        Me.Label193.TabIndex = 138
        Me.Label193.Text = "Min. corriente detec. noche :"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Location = New System.Drawing.Point(10, 83)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(124, 13)
        Me.Label194.TabIndex = 137
        Me.Label194.Text = "C. buen funcion. noche :"
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(10, 54)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(110, 13)
        Me.Label219.TabIndex = 140
        Me.Label219.Text = "Max. corriente baliza :"
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Location = New System.Drawing.Point(10, 25)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(143, 13)
        Me.Label220.TabIndex = 139
        Me.Label220.Text = "Tensión alarma bateria baja :"
        '
        'btnMtu400EscribirDispositivo
        '
        Me.btnMtu400EscribirDispositivo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnMtu400EscribirDispositivo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMtu400EscribirDispositivo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMtu400EscribirDispositivo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnMtu400EscribirDispositivo.Location = New System.Drawing.Point(877, 675)
        Me.btnMtu400EscribirDispositivo.Name = "btnMtu400EscribirDispositivo"
        Me.btnMtu400EscribirDispositivo.Size = New System.Drawing.Size(116, 28)
        Me.btnMtu400EscribirDispositivo.TabIndex = 189
        Me.btnMtu400EscribirDispositivo.Text = "Escribir"
        Me.btnMtu400EscribirDispositivo.UseVisualStyleBackColor = True
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.nudmtu400MMSIDestiono)
        Me.GroupBox48.Controls.Add(Me.Label292)
        Me.GroupBox48.Controls.Add(Me.cmbmtu400RaconAIS)
        Me.GroupBox48.Controls.Add(Me.Label413)
        Me.GroupBox48.Controls.Add(Me.cmbmtu400TipoMensaje6)
        Me.GroupBox48.Controls.Add(Me.Label291)
        Me.GroupBox48.Controls.Add(Me.Label290)
        Me.GroupBox48.Controls.Add(Me.Label289)
        Me.GroupBox48.Controls.Add(Me.cmbmtu400CanalEnvioMensaje6)
        Me.GroupBox48.Controls.Add(Me.Label242)
        Me.GroupBox48.Controls.Add(Me.Label241)
        Me.GroupBox48.Controls.Add(Me.nudmtu400PeriodotxMensaje6)
        Me.GroupBox48.Controls.Add(Me.nudmtu400FImensaje6)
        Me.GroupBox48.Controls.Add(Me.nudmtu400DAC6)
        Me.GroupBox48.Location = New System.Drawing.Point(10, 357)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(274, 309)
        Me.GroupBox48.TabIndex = 190
        Me.GroupBox48.TabStop = False
        '
        'nudmtu400MMSIDestiono
        '
        Me.nudmtu400MMSIDestiono.Location = New System.Drawing.Point(160, 18)
        Me.nudmtu400MMSIDestiono.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.nudmtu400MMSIDestiono.Name = "nudmtu400MMSIDestiono"
        Me.nudmtu400MMSIDestiono.Size = New System.Drawing.Size(97, 20)
        Me.nudmtu400MMSIDestiono.TabIndex = 125
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Location = New System.Drawing.Point(8, 167)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(140, 13)
        Me.Label292.TabIndex = 179
        Me.Label292.Text = "Periodo tx trama mensaje 6 :"
        '
        'cmbmtu400RaconAIS
        '
        Me.cmbmtu400RaconAIS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmtu400RaconAIS.FormattingEnabled = True
        Me.cmbmtu400RaconAIS.Items.AddRange(New Object() {"Desactivada", "Salida digital 1", "Salida digital 2", "Salida digital 3"})
        Me.cmbmtu400RaconAIS.Location = New System.Drawing.Point(160, 196)
        Me.cmbmtu400RaconAIS.Name = "cmbmtu400RaconAIS"
        Me.cmbmtu400RaconAIS.Size = New System.Drawing.Size(97, 21)
        Me.cmbmtu400RaconAIS.TabIndex = 178
        '
        'Label413
        '
        Me.Label413.AutoSize = True
        Me.Label413.Location = New System.Drawing.Point(8, 197)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(134, 13)
        Me.Label413.TabIndex = 177
        Me.Label413.Text = "Alimentación RACON AIS :"
        '
        'cmbmtu400TipoMensaje6
        '
        Me.cmbmtu400TipoMensaje6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmtu400TipoMensaje6.FormattingEnabled = True
        Me.cmbmtu400TipoMensaje6.Items.AddRange(New Object() {"Standard GLA", "MSM"})
        Me.cmbmtu400TipoMensaje6.Location = New System.Drawing.Point(160, 135)
        Me.cmbmtu400TipoMensaje6.Name = "cmbmtu400TipoMensaje6"
        Me.cmbmtu400TipoMensaje6.Size = New System.Drawing.Size(97, 21)
        Me.cmbmtu400TipoMensaje6.TabIndex = 178
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Location = New System.Drawing.Point(8, 136)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(85, 13)
        Me.Label291.TabIndex = 177
        Me.Label291.Text = "Tipo mensaje 6 :"
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Location = New System.Drawing.Point(8, 107)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(73, 13)
        Me.Label290.TabIndex = 175
        Me.Label290.Text = "FI mensaje 6 :"
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Location = New System.Drawing.Point(8, 78)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(86, 13)
        Me.Label289.TabIndex = 173
        Me.Label289.Text = "DAC mensaje 6 :"
        '
        'cmbmtu400CanalEnvioMensaje6
        '
        Me.cmbmtu400CanalEnvioMensaje6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmtu400CanalEnvioMensaje6.FormattingEnabled = True
        Me.cmbmtu400CanalEnvioMensaje6.Items.AddRange(New Object() {"Canal A", "Canal B", "Canal A+B"})
        Me.cmbmtu400CanalEnvioMensaje6.Location = New System.Drawing.Point(160, 47)
        Me.cmbmtu400CanalEnvioMensaje6.Name = "cmbmtu400CanalEnvioMensaje6"
        Me.cmbmtu400CanalEnvioMensaje6.Size = New System.Drawing.Size(97, 21)
        Me.cmbmtu400CanalEnvioMensaje6.TabIndex = 172
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Location = New System.Drawing.Point(8, 49)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(120, 13)
        Me.Label242.TabIndex = 171
        Me.Label242.Text = "Canal envio mensaje 6 :"
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(8, 20)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(78, 13)
        Me.Label241.TabIndex = 169
        Me.Label241.Text = "MMSI destino :"
        '
        'nudmtu400PeriodotxMensaje6
        '
        Me.nudmtu400PeriodotxMensaje6.Location = New System.Drawing.Point(160, 165)
        Me.nudmtu400PeriodotxMensaje6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudmtu400PeriodotxMensaje6.Name = "nudmtu400PeriodotxMensaje6"
        Me.nudmtu400PeriodotxMensaje6.Size = New System.Drawing.Size(97, 20)
        Me.nudmtu400PeriodotxMensaje6.TabIndex = 144
        '
        'nudmtu400FImensaje6
        '
        Me.nudmtu400FImensaje6.Location = New System.Drawing.Point(160, 106)
        Me.nudmtu400FImensaje6.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.nudmtu400FImensaje6.Name = "nudmtu400FImensaje6"
        Me.nudmtu400FImensaje6.Size = New System.Drawing.Size(97, 20)
        Me.nudmtu400FImensaje6.TabIndex = 144
        '
        'nudmtu400DAC6
        '
        Me.nudmtu400DAC6.Location = New System.Drawing.Point(160, 77)
        Me.nudmtu400DAC6.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.nudmtu400DAC6.Name = "nudmtu400DAC6"
        Me.nudmtu400DAC6.Size = New System.Drawing.Size(97, 20)
        Me.nudmtu400DAC6.TabIndex = 144
        '
        'btnMtu400GuardarFichero
        '
        Me.btnMtu400GuardarFichero.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnMtu400GuardarFichero.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMtu400GuardarFichero.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMtu400GuardarFichero.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnMtu400GuardarFichero.Location = New System.Drawing.Point(733, 675)
        Me.btnMtu400GuardarFichero.Name = "btnMtu400GuardarFichero"
        Me.btnMtu400GuardarFichero.Size = New System.Drawing.Size(116, 28)
        Me.btnMtu400GuardarFichero.TabIndex = 188
        Me.btnMtu400GuardarFichero.Text = "Guardar fichero"
        Me.btnMtu400GuardarFichero.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.rbmtu400NormCdoEx1)
        Me.GroupBox24.Controls.Add(Me.rbmtu400NormAbtoEx1)
        Me.GroupBox24.Controls.Add(Me.txtmtu400TmpActEntradaExterna1)
        Me.GroupBox24.Controls.Add(Me.Label237)
        Me.GroupBox24.Location = New System.Drawing.Point(336, 9)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(333, 113)
        Me.GroupBox24.TabIndex = 157
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Entrada externa 1   "
        '
        'rbmtu400NormCdoEx1
        '
        Me.rbmtu400NormCdoEx1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rbmtu400NormCdoEx1.AutoSize = True
        Me.rbmtu400NormCdoEx1.Location = New System.Drawing.Point(12, 53)
        Me.rbmtu400NormCdoEx1.Name = "rbmtu400NormCdoEx1"
        Me.rbmtu400NormCdoEx1.Size = New System.Drawing.Size(126, 17)
        Me.rbmtu400NormCdoEx1.TabIndex = 0
        Me.rbmtu400NormCdoEx1.TabStop = True
        Me.rbmtu400NormCdoEx1.Text = "Normalmente cerrado"
        Me.rbmtu400NormCdoEx1.UseVisualStyleBackColor = True
        '
        'rbmtu400NormAbtoEx1
        '
        Me.rbmtu400NormAbtoEx1.AutoSize = True
        Me.rbmtu400NormAbtoEx1.Location = New System.Drawing.Point(12, 27)
        Me.rbmtu400NormAbtoEx1.Name = "rbmtu400NormAbtoEx1"
        Me.rbmtu400NormAbtoEx1.Size = New System.Drawing.Size(122, 17)
        Me.rbmtu400NormAbtoEx1.TabIndex = 0
        Me.rbmtu400NormAbtoEx1.TabStop = True
        Me.rbmtu400NormAbtoEx1.Text = "Normalmente abierto"
        Me.rbmtu400NormAbtoEx1.UseVisualStyleBackColor = True
        '
        'txtmtu400TmpActEntradaExterna1
        '
        Me.txtmtu400TmpActEntradaExterna1.Location = New System.Drawing.Point(112, 77)
        Me.txtmtu400TmpActEntradaExterna1.Mask = "999,9"
        Me.txtmtu400TmpActEntradaExterna1.Name = "txtmtu400TmpActEntradaExterna1"
        Me.txtmtu400TmpActEntradaExterna1.Size = New System.Drawing.Size(51, 20)
        Me.txtmtu400TmpActEntradaExterna1.TabIndex = 162
        Me.txtmtu400TmpActEntradaExterna1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Location = New System.Drawing.Point(11, 82)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(95, 13)
        Me.Label237.TabIndex = 161
        Me.Label237.Text = "Tmp activación 1 :"
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.rbmtu400NormCdoEx2)
        Me.GroupBox25.Controls.Add(Me.rbmtu400NormAbtoEx2)
        Me.GroupBox25.Controls.Add(Me.txtmtu400TmpActEntradaExterna2)
        Me.GroupBox25.Controls.Add(Me.Label238)
        Me.GroupBox25.Location = New System.Drawing.Point(336, 147)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(333, 113)
        Me.GroupBox25.TabIndex = 157
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Entrada externa 2   "
        '
        'rbmtu400NormCdoEx2
        '
        Me.rbmtu400NormCdoEx2.AutoSize = True
        Me.rbmtu400NormCdoEx2.Location = New System.Drawing.Point(12, 53)
        Me.rbmtu400NormCdoEx2.Name = "rbmtu400NormCdoEx2"
        Me.rbmtu400NormCdoEx2.Size = New System.Drawing.Size(126, 17)
        Me.rbmtu400NormCdoEx2.TabIndex = 0
        Me.rbmtu400NormCdoEx2.TabStop = True
        Me.rbmtu400NormCdoEx2.Text = "Normalmente cerrado"
        Me.rbmtu400NormCdoEx2.UseVisualStyleBackColor = True
        '
        'rbmtu400NormAbtoEx2
        '
        Me.rbmtu400NormAbtoEx2.AutoSize = True
        Me.rbmtu400NormAbtoEx2.Location = New System.Drawing.Point(12, 27)
        Me.rbmtu400NormAbtoEx2.Name = "rbmtu400NormAbtoEx2"
        Me.rbmtu400NormAbtoEx2.Size = New System.Drawing.Size(122, 17)
        Me.rbmtu400NormAbtoEx2.TabIndex = 0
        Me.rbmtu400NormAbtoEx2.TabStop = True
        Me.rbmtu400NormAbtoEx2.Text = "Normalmente abierto"
        Me.rbmtu400NormAbtoEx2.UseVisualStyleBackColor = True
        '
        'txtmtu400TmpActEntradaExterna2
        '
        Me.txtmtu400TmpActEntradaExterna2.Location = New System.Drawing.Point(112, 77)
        Me.txtmtu400TmpActEntradaExterna2.Mask = "999,9"
        Me.txtmtu400TmpActEntradaExterna2.Name = "txtmtu400TmpActEntradaExterna2"
        Me.txtmtu400TmpActEntradaExterna2.Size = New System.Drawing.Size(51, 20)
        Me.txtmtu400TmpActEntradaExterna2.TabIndex = 164
        Me.txtmtu400TmpActEntradaExterna2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Location = New System.Drawing.Point(11, 82)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(95, 13)
        Me.Label238.TabIndex = 163
        Me.Label238.Text = "Tmp activación 2 :"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.rbmtu400NormCdoEx3)
        Me.GroupBox26.Controls.Add(Me.rbmtu400NormAbtoEx3)
        Me.GroupBox26.Controls.Add(Me.txtmtu400TmpActEntradaExterna3)
        Me.GroupBox26.Controls.Add(Me.Label240)
        Me.GroupBox26.Location = New System.Drawing.Point(336, 285)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(333, 113)
        Me.GroupBox26.TabIndex = 157
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Entrada externa 3   "
        '
        'rbmtu400NormCdoEx3
        '
        Me.rbmtu400NormCdoEx3.AutoSize = True
        Me.rbmtu400NormCdoEx3.Location = New System.Drawing.Point(12, 53)
        Me.rbmtu400NormCdoEx3.Name = "rbmtu400NormCdoEx3"
        Me.rbmtu400NormCdoEx3.Size = New System.Drawing.Size(126, 17)
        Me.rbmtu400NormCdoEx3.TabIndex = 0
        Me.rbmtu400NormCdoEx3.TabStop = True
        Me.rbmtu400NormCdoEx3.Text = "Normalmente cerrado"
        Me.rbmtu400NormCdoEx3.UseVisualStyleBackColor = True
        '
        'rbmtu400NormAbtoEx3
        '
        Me.rbmtu400NormAbtoEx3.AutoSize = True
        Me.rbmtu400NormAbtoEx3.Location = New System.Drawing.Point(12, 27)
        Me.rbmtu400NormAbtoEx3.Name = "rbmtu400NormAbtoEx3"
        Me.rbmtu400NormAbtoEx3.Size = New System.Drawing.Size(122, 17)
        Me.rbmtu400NormAbtoEx3.TabIndex = 0
        Me.rbmtu400NormAbtoEx3.TabStop = True
        Me.rbmtu400NormAbtoEx3.Text = "Normalmente abierto"
        Me.rbmtu400NormAbtoEx3.UseVisualStyleBackColor = True
        '
        'txtmtu400TmpActEntradaExterna3
        '
        Me.txtmtu400TmpActEntradaExterna3.Location = New System.Drawing.Point(112, 77)
        Me.txtmtu400TmpActEntradaExterna3.Mask = "999,9"
        Me.txtmtu400TmpActEntradaExterna3.Name = "txtmtu400TmpActEntradaExterna3"
        Me.txtmtu400TmpActEntradaExterna3.Size = New System.Drawing.Size(51, 20)
        Me.txtmtu400TmpActEntradaExterna3.TabIndex = 166
        Me.txtmtu400TmpActEntradaExterna3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Location = New System.Drawing.Point(11, 82)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(95, 13)
        Me.Label240.TabIndex = 165
        Me.Label240.Text = "Tmp activación 3 :"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.rbmtu400NormCdoEx4)
        Me.GroupBox27.Controls.Add(Me.rbmtu400NormAbtoEx4)
        Me.GroupBox27.Controls.Add(Me.txtmtu400TmpActEntradaExterna4)
        Me.GroupBox27.Controls.Add(Me.Label239)
        Me.GroupBox27.Location = New System.Drawing.Point(336, 423)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(333, 113)
        Me.GroupBox27.TabIndex = 157
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Entrada externa 4   "
        '
        'rbmtu400NormCdoEx4
        '
        Me.rbmtu400NormCdoEx4.AutoSize = True
        Me.rbmtu400NormCdoEx4.Location = New System.Drawing.Point(12, 53)
        Me.rbmtu400NormCdoEx4.Name = "rbmtu400NormCdoEx4"
        Me.rbmtu400NormCdoEx4.Size = New System.Drawing.Size(126, 17)
        Me.rbmtu400NormCdoEx4.TabIndex = 0
        Me.rbmtu400NormCdoEx4.TabStop = True
        Me.rbmtu400NormCdoEx4.Text = "Normalmente cerrado"
        Me.rbmtu400NormCdoEx4.UseVisualStyleBackColor = True
        '
        'rbmtu400NormAbtoEx4
        '
        Me.rbmtu400NormAbtoEx4.AutoSize = True
        Me.rbmtu400NormAbtoEx4.Location = New System.Drawing.Point(12, 27)
        Me.rbmtu400NormAbtoEx4.Name = "rbmtu400NormAbtoEx4"
        Me.rbmtu400NormAbtoEx4.Size = New System.Drawing.Size(122, 17)
        Me.rbmtu400NormAbtoEx4.TabIndex = 0
        Me.rbmtu400NormAbtoEx4.TabStop = True
        Me.rbmtu400NormAbtoEx4.Text = "Normalmente abierto"
        Me.rbmtu400NormAbtoEx4.UseVisualStyleBackColor = True
        '
        'txtmtu400TmpActEntradaExterna4
        '
        Me.txtmtu400TmpActEntradaExterna4.Location = New System.Drawing.Point(112, 77)
        Me.txtmtu400TmpActEntradaExterna4.Mask = "999,9"
        Me.txtmtu400TmpActEntradaExterna4.Name = "txtmtu400TmpActEntradaExterna4"
        Me.txtmtu400TmpActEntradaExterna4.Size = New System.Drawing.Size(51, 20)
        Me.txtmtu400TmpActEntradaExterna4.TabIndex = 168
        Me.txtmtu400TmpActEntradaExterna4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Location = New System.Drawing.Point(11, 82)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(95, 13)
        Me.Label239.TabIndex = 167
        Me.Label239.Text = "Tmp activación 4 :"
        '
        'btnMtu400LeerDispositivo
        '
        Me.btnMtu400LeerDispositivo.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnMtu400LeerDispositivo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnMtu400LeerDispositivo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMtu400LeerDispositivo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMtu400LeerDispositivo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnMtu400LeerDispositivo.Location = New System.Drawing.Point(876, 641)
        Me.btnMtu400LeerDispositivo.Name = "btnMtu400LeerDispositivo"
        Me.btnMtu400LeerDispositivo.Size = New System.Drawing.Size(116, 28)
        Me.btnMtu400LeerDispositivo.TabIndex = 187
        Me.btnMtu400LeerDispositivo.Text = "Leer"
        Me.btnMtu400LeerDispositivo.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.rbmtu400EntradaEx4)
        Me.GroupBox28.Controls.Add(Me.rbmtu400SensorGiro)
        Me.GroupBox28.Location = New System.Drawing.Point(336, 548)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(333, 118)
        Me.GroupBox28.TabIndex = 160
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Funcionalidad entrada externa  "
        '
        'rbmtu400EntradaEx4
        '
        Me.rbmtu400EntradaEx4.AutoSize = True
        Me.rbmtu400EntradaEx4.Location = New System.Drawing.Point(12, 61)
        Me.rbmtu400EntradaEx4.Name = "rbmtu400EntradaEx4"
        Me.rbmtu400EntradaEx4.Size = New System.Drawing.Size(109, 17)
        Me.rbmtu400EntradaEx4.TabIndex = 0
        Me.rbmtu400EntradaEx4.TabStop = True
        Me.rbmtu400EntradaEx4.Text = "Entrada externa 4"
        Me.rbmtu400EntradaEx4.UseVisualStyleBackColor = True
        '
        'rbmtu400SensorGiro
        '
        Me.rbmtu400SensorGiro.AutoSize = True
        Me.rbmtu400SensorGiro.Location = New System.Drawing.Point(12, 36)
        Me.rbmtu400SensorGiro.Name = "rbmtu400SensorGiro"
        Me.rbmtu400SensorGiro.Size = New System.Drawing.Size(93, 17)
        Me.rbmtu400SensorGiro.TabIndex = 0
        Me.rbmtu400SensorGiro.TabStop = True
        Me.rbmtu400SensorGiro.Text = "Sensor de giro"
        Me.rbmtu400SensorGiro.UseVisualStyleBackColor = True
        '
        'btnMtu400AbrirFichero
        '
        Me.btnMtu400AbrirFichero.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnMtu400AbrirFichero.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnMtu400AbrirFichero.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMtu400AbrirFichero.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMtu400AbrirFichero.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnMtu400AbrirFichero.Location = New System.Drawing.Point(733, 641)
        Me.btnMtu400AbrirFichero.Name = "btnMtu400AbrirFichero"
        Me.btnMtu400AbrirFichero.Size = New System.Drawing.Size(116, 28)
        Me.btnMtu400AbrirFichero.TabIndex = 186
        Me.btnMtu400AbrirFichero.Text = "Abrir fichero"
        Me.btnMtu400AbrirFichero.UseVisualStyleBackColor = True
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.txtmtu400SemanaFab)
        Me.GroupBox34.Controls.Add(Me.Label398)
        Me.GroupBox34.Controls.Add(Me.txtmtu400AnyoFab)
        Me.GroupBox34.Controls.Add(Me.Label399)
        Me.GroupBox34.Controls.Add(Me.txtmtu400NumSerie)
        Me.GroupBox34.Controls.Add(Me.Label400)
        Me.GroupBox34.Controls.Add(Me.txtmtu400Firmware)
        Me.GroupBox34.Controls.Add(Me.Label401)
        Me.GroupBox34.Controls.Add(Me.txtmtu400Hardware)
        Me.GroupBox34.Controls.Add(Me.Label402)
        Me.GroupBox34.Controls.Add(Me.txtmtu400Dispositivo)
        Me.GroupBox34.Controls.Add(Me.Label403)
        Me.GroupBox34.Location = New System.Drawing.Point(718, 392)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(274, 243)
        Me.GroupBox34.TabIndex = 183
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Información:"
        '
        'txtmtu400SemanaFab
        '
        Me.txtmtu400SemanaFab.Enabled = False
        Me.txtmtu400SemanaFab.Location = New System.Drawing.Point(131, 153)
        Me.txtmtu400SemanaFab.Name = "txtmtu400SemanaFab"
        Me.txtmtu400SemanaFab.Size = New System.Drawing.Size(86, 20)
        Me.txtmtu400SemanaFab.TabIndex = 39
        '
        'Label398
        '
        Me.Label398.AutoSize = True
        Me.Label398.Location = New System.Drawing.Point(12, 156)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(104, 13)
        Me.Label398.TabIndex = 40
        Me.Label398.Text = "Semana fabricación:"
        '
        'txtmtu400AnyoFab
        '
        Me.txtmtu400AnyoFab.Enabled = False
        Me.txtmtu400AnyoFab.Location = New System.Drawing.Point(131, 127)
        Me.txtmtu400AnyoFab.Name = "txtmtu400AnyoFab"
        Me.txtmtu400AnyoFab.Size = New System.Drawing.Size(86, 20)
        Me.txtmtu400AnyoFab.TabIndex = 4
        '
        'Label399
        '
        Me.Label399.AutoSize = True
        Me.Label399.Location = New System.Drawing.Point(12, 130)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(84, 13)
        Me.Label399.TabIndex = 38
        Me.Label399.Text = "Año fabricación:"
        '
        'txtmtu400NumSerie
        '
        Me.txtmtu400NumSerie.Enabled = False
        Me.txtmtu400NumSerie.Location = New System.Drawing.Point(131, 101)
        Me.txtmtu400NumSerie.Name = "txtmtu400NumSerie"
        Me.txtmtu400NumSerie.Size = New System.Drawing.Size(86, 20)
        Me.txtmtu400NumSerie.TabIndex = 3
        '
        'Label400
        '
        Me.Label400.AutoSize = True
        Me.Label400.Location = New System.Drawing.Point(12, 104)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(49, 13)
        Me.Label400.TabIndex = 36
        Me.Label400.Text = "Nº Serie:"
        '
        'txtmtu400Firmware
        '
        Me.txtmtu400Firmware.Enabled = False
        Me.txtmtu400Firmware.Location = New System.Drawing.Point(131, 75)
        Me.txtmtu400Firmware.Name = "txtmtu400Firmware"
        Me.txtmtu400Firmware.Size = New System.Drawing.Size(86, 20)
        Me.txtmtu400Firmware.TabIndex = 2
        '
        'Label401
        '
        Me.Label401.AutoSize = True
        Me.Label401.Location = New System.Drawing.Point(12, 52)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(59, 13)
        Me.Label401.TabIndex = 34
        Me.Label401.Text = "Hardware :"
        '
        'txtmtu400Hardware
        '
        Me.txtmtu400Hardware.Enabled = False
        Me.txtmtu400Hardware.Location = New System.Drawing.Point(131, 49)
        Me.txtmtu400Hardware.Name = "txtmtu400Hardware"
        Me.txtmtu400Hardware.Size = New System.Drawing.Size(86, 20)
        Me.txtmtu400Hardware.TabIndex = 1
        '
        'Label402
        '
        Me.Label402.AutoSize = True
        Me.Label402.Location = New System.Drawing.Point(12, 78)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(52, 13)
        Me.Label402.TabIndex = 34
        Me.Label402.Text = "Firmware:"
        '
        'txtmtu400Dispositivo
        '
        Me.txtmtu400Dispositivo.Enabled = False
        Me.txtmtu400Dispositivo.Location = New System.Drawing.Point(131, 23)
        Me.txtmtu400Dispositivo.Name = "txtmtu400Dispositivo"
        Me.txtmtu400Dispositivo.Size = New System.Drawing.Size(86, 20)
        Me.txtmtu400Dispositivo.TabIndex = 0
        '
        'Label403
        '
        Me.Label403.AutoSize = True
        Me.Label403.Location = New System.Drawing.Point(12, 26)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(61, 13)
        Me.Label403.TabIndex = 32
        Me.Label403.Text = "Dispositivo:"
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.Label410)
        Me.GroupBox37.Controls.Add(Me.cmbmtu400ConfSalida3)
        Me.GroupBox37.Controls.Add(Me.txtmtu400TmpSalida3)
        Me.GroupBox37.Controls.Add(Me.Label411)
        Me.GroupBox37.Controls.Add(Me.Label412)
        Me.GroupBox37.Location = New System.Drawing.Point(718, 265)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(274, 96)
        Me.GroupBox37.TabIndex = 185
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Salida 3  "
        '
        'Label410
        '
        Me.Label410.AutoSize = True
        Me.Label410.Location = New System.Drawing.Point(12, 29)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(58, 13)
        Me.Label410.TabIndex = 124
        Me.Label410.Text = "Opciones :"
        '
        'cmbmtu400ConfSalida3
        '
        Me.cmbmtu400ConfSalida3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmtu400ConfSalida3.FormattingEnabled = True
        Me.cmbmtu400ConfSalida3.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmtu400ConfSalida3.Location = New System.Drawing.Point(74, 26)
        Me.cmbmtu400ConfSalida3.Name = "cmbmtu400ConfSalida3"
        Me.cmbmtu400ConfSalida3.Size = New System.Drawing.Size(97, 21)
        Me.cmbmtu400ConfSalida3.TabIndex = 123
        '
        'txtmtu400TmpSalida3
        '
        Me.txtmtu400TmpSalida3.Location = New System.Drawing.Point(95, 60)
        Me.txtmtu400TmpSalida3.Mask = "999,9"
        Me.txtmtu400TmpSalida3.Name = "txtmtu400TmpSalida3"
        Me.txtmtu400TmpSalida3.Size = New System.Drawing.Size(45, 20)
        Me.txtmtu400TmpSalida3.TabIndex = 122
        Me.txtmtu400TmpSalida3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label411
        '
        Me.Label411.AutoSize = True
        Me.Label411.Location = New System.Drawing.Point(144, 63)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(64, 13)
        Me.Label411.TabIndex = 121
        Me.Label411.Text = "(XXX,X seg)"
        '
        'Label412
        '
        Me.Label412.AutoSize = True
        Me.Label412.Location = New System.Drawing.Point(12, 63)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(81, 13)
        Me.Label412.TabIndex = 120
        Me.Label412.Text = "Tmp Activación"
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.Label404)
        Me.GroupBox35.Controls.Add(Me.cmbmtu400ConfSalida1)
        Me.GroupBox35.Controls.Add(Me.txtmtu400TmpSalida1)
        Me.GroupBox35.Controls.Add(Me.Label405)
        Me.GroupBox35.Controls.Add(Me.Label406)
        Me.GroupBox35.Location = New System.Drawing.Point(718, 10)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(274, 96)
        Me.GroupBox35.TabIndex = 184
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Salida 1  "
        '
        'Label404
        '
        Me.Label404.AutoSize = True
        Me.Label404.Location = New System.Drawing.Point(12, 29)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(58, 13)
        Me.Label404.TabIndex = 124
        Me.Label404.Text = "Opciones :"
        '
        'cmbmtu400ConfSalida1
        '
        Me.cmbmtu400ConfSalida1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmtu400ConfSalida1.FormattingEnabled = True
        Me.cmbmtu400ConfSalida1.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmtu400ConfSalida1.Location = New System.Drawing.Point(74, 26)
        Me.cmbmtu400ConfSalida1.Name = "cmbmtu400ConfSalida1"
        Me.cmbmtu400ConfSalida1.Size = New System.Drawing.Size(97, 21)
        Me.cmbmtu400ConfSalida1.TabIndex = 123
        '
        'txtmtu400TmpSalida1
        '
        Me.txtmtu400TmpSalida1.Location = New System.Drawing.Point(95, 60)
        Me.txtmtu400TmpSalida1.Mask = "999,9"
        Me.txtmtu400TmpSalida1.Name = "txtmtu400TmpSalida1"
        Me.txtmtu400TmpSalida1.Size = New System.Drawing.Size(45, 20)
        Me.txtmtu400TmpSalida1.TabIndex = 122
        Me.txtmtu400TmpSalida1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label405
        '
        Me.Label405.AutoSize = True
        Me.Label405.Location = New System.Drawing.Point(144, 63)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(64, 13)
        Me.Label405.TabIndex = 121
        Me.Label405.Text = "(XXX,X seg)"
        '
        'Label406
        '
        Me.Label406.AutoSize = True
        Me.Label406.Location = New System.Drawing.Point(12, 63)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(81, 13)
        Me.Label406.TabIndex = 120
        Me.Label406.Text = "Tmp Activación"
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.Label407)
        Me.GroupBox36.Controls.Add(Me.cmbmtu400ConfSalida2)
        Me.GroupBox36.Controls.Add(Me.txtmtu400TmpSalida2)
        Me.GroupBox36.Controls.Add(Me.Label408)
        Me.GroupBox36.Controls.Add(Me.Label409)
        Me.GroupBox36.Location = New System.Drawing.Point(718, 138)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(274, 96)
        Me.GroupBox36.TabIndex = 185
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Salida 2  "
        '
        'Label407
        '
        Me.Label407.AutoSize = True
        Me.Label407.Location = New System.Drawing.Point(12, 29)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(58, 13)
        Me.Label407.TabIndex = 124
        Me.Label407.Text = "Opciones :"
        '
        'cmbmtu400ConfSalida2
        '
        Me.cmbmtu400ConfSalida2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmtu400ConfSalida2.FormattingEnabled = True
        Me.cmbmtu400ConfSalida2.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmtu400ConfSalida2.Location = New System.Drawing.Point(74, 26)
        Me.cmbmtu400ConfSalida2.Name = "cmbmtu400ConfSalida2"
        Me.cmbmtu400ConfSalida2.Size = New System.Drawing.Size(97, 21)
        Me.cmbmtu400ConfSalida2.TabIndex = 123
        '
        'txtmtu400TmpSalida2
        '
        Me.txtmtu400TmpSalida2.Location = New System.Drawing.Point(95, 60)
        Me.txtmtu400TmpSalida2.Mask = "999,9"
        Me.txtmtu400TmpSalida2.Name = "txtmtu400TmpSalida2"
        Me.txtmtu400TmpSalida2.Size = New System.Drawing.Size(45, 20)
        Me.txtmtu400TmpSalida2.TabIndex = 122
        Me.txtmtu400TmpSalida2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label408
        '
        Me.Label408.AutoSize = True
        Me.Label408.Location = New System.Drawing.Point(144, 63)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(64, 13)
        Me.Label408.TabIndex = 121
        Me.Label408.Text = "(XXX,X seg)"
        '
        'Label409
        '
        Me.Label409.AutoSize = True
        Me.Label409.Location = New System.Drawing.Point(12, 63)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(81, 13)
        Me.Label409.TabIndex = 120
        Me.Label409.Text = "Tmp Activación"
        '
        'tabER
        '
        Me.tabER.BackColor = System.Drawing.Color.LightSteelBlue
        Me.tabER.Controls.Add(Me.Panel12)
        Me.tabER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.tabER.Location = New System.Drawing.Point(4, 22)
        Me.tabER.Name = "tabER"
        Me.tabER.Padding = New System.Windows.Forms.Padding(3)
        Me.tabER.Size = New System.Drawing.Size(1051, 717)
        Me.tabER.TabIndex = 1
        Me.tabER.Text = "Config ER"
        Me.tabER.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Me.Panel12.AutoScroll = True
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.Controls.Add(Me.GroupBox49)
        Me.Panel12.Controls.Add(Me.btnMostrarParametros)
        Me.Panel12.Controls.Add(Me.btnLoadFileMT300)
        Me.Panel12.Controls.Add(Me.btnEscribirFicheroIridium)
        Me.Panel12.Controls.Add(Me.chkRS232Directo)
        Me.Panel12.Controls.Add(Me.btnLeerFicheroIridium)
        Me.Panel12.Controls.Add(Me.btnSaveFileMT300)
        Me.Panel12.Controls.Add(Me.GroupBox54)
        Me.Panel12.Controls.Add(Me.btnLeerMemoria)
        Me.Panel12.Controls.Add(Me.GroupBox53)
        Me.Panel12.Controls.Add(Me.btnConfigurarMT300)
        Me.Panel12.Controls.Add(Me.GroupBox52)
        Me.Panel12.Controls.Add(Me.gboxInfoMTU300)
        Me.Panel12.Controls.Add(Me.GroupBox51)
        Me.Panel12.Controls.Add(Me.GroupBox50)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(3, 3)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1045, 711)
        Me.Panel12.TabIndex = 136
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.lblSegundosRadiocraftOFFseg)
        Me.GroupBox49.Controls.Add(Me.lblFrecuenciaRadiocraft)
        Me.GroupBox49.Controls.Add(Me.lblPotenciaRadiocraft)
        Me.GroupBox49.Controls.Add(Me.lblSegundosRadiocraftONseg)
        Me.GroupBox49.Controls.Add(Me.cmbFrecuenciaRadiocraft)
        Me.GroupBox49.Controls.Add(Me.cboxPotenciaRadiocraft)
        Me.GroupBox49.Controls.Add(Me.lblPorcentajeRadioModenActivoDesincrMin)
        Me.GroupBox49.Controls.Add(Me.txtPorcentajeRadioModenActivoDesincr)
        Me.GroupBox49.Controls.Add(Me.txtTmpRadioModemActivoDesincronización)
        Me.GroupBox49.Controls.Add(Me.lblMinMaxSinNotMinu)
        Me.GroupBox49.Controls.Add(Me.lblTmpRadioModemActivoDesincronizaciónMin)
        Me.GroupBox49.Controls.Add(Me.lblHorasResetRadioh)
        Me.GroupBox49.Controls.Add(Me.txtHorasResetRadio)
        Me.GroupBox49.Controls.Add(Me.lblHorasResetRadio)
        Me.GroupBox49.Controls.Add(Me.txtLongSuperframe)
        Me.GroupBox49.Controls.Add(Me.lblLongSuperframe)
        Me.GroupBox49.Controls.Add(Me.txtIDred)
        Me.GroupBox49.Controls.Add(Me.lblIDred)
        Me.GroupBox49.Controls.Add(Me.txtIDBaliza)
        Me.GroupBox49.Controls.Add(Me.lblIdBaliza)
        Me.GroupBox49.Controls.Add(Me.cboxModoBajoConsumo)
        Me.GroupBox49.Controls.Add(Me.lblModoBajoConsumo)
        Me.GroupBox49.Controls.Add(Me.txtSegundosRadiocraftOFF)
        Me.GroupBox49.Controls.Add(Me.cmbTipoDispositivoRadiocraft)
        Me.GroupBox49.Controls.Add(Me.cboxCriterioAsociacion)
        Me.GroupBox49.Controls.Add(Me.txtSegundosRadiocraftON)
        Me.GroupBox49.Controls.Add(Me.lblTipoDispositivoRadiocraft)
        Me.GroupBox49.Controls.Add(Me.lblCriterioAsociacion)
        Me.GroupBox49.Controls.Add(Me.cboxModoAsociacion)
        Me.GroupBox49.Controls.Add(Me.lblModoAsociacion)
        Me.GroupBox49.Controls.Add(Me.lblTmpRadioModemActivoDesincronización)
        Me.GroupBox49.Controls.Add(Me.cboxNivelPotencia)
        Me.GroupBox49.Controls.Add(Me.lblNivelPotencia)
        Me.GroupBox49.Controls.Add(Me.txtMinutMaxSinNot)
        Me.GroupBox49.Controls.Add(Me.lblMinMaxSinNot)
        Me.GroupBox49.Controls.Add(Me.txtUltimaIDL)
        Me.GroupBox49.Controls.Add(Me.txtUltimaIDH)
        Me.GroupBox49.Controls.Add(Me.lblUltimaIDConocida)
        Me.GroupBox49.Controls.Add(Me.txtPassword)
        Me.GroupBox49.Controls.Add(Me.lblPassword)
        Me.GroupBox49.Controls.Add(Me.txtNumBaliza)
        Me.GroupBox49.Controls.Add(Me.lblNumBaliza)
        Me.GroupBox49.Controls.Add(Me.lblSegundosRadiocraftON)
        Me.GroupBox49.Controls.Add(Me.lblSegundosRadiocraftOFF)
        Me.GroupBox49.Location = New System.Drawing.Point(12, 3)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(298, 485)
        Me.GroupBox49.TabIndex = 127
        Me.GroupBox49.TabStop = False
        '
        'lblSegundosRadiocraftOFFseg
        '
        Me.lblSegundosRadiocraftOFFseg.AutoSize = True
        Me.lblSegundosRadiocraftOFFseg.ForeColor = System.Drawing.Color.Black
        Me.lblSegundosRadiocraftOFFseg.Location = New System.Drawing.Point(201, 447)
        Me.lblSegundosRadiocraftOFFseg.Name = "lblSegundosRadiocraftOFFseg"
        Me.lblSegundosRadiocraftOFFseg.Size = New System.Drawing.Size(15, 13)
        Me.lblSegundosRadiocraftOFFseg.TabIndex = 130
        Me.lblSegundosRadiocraftOFFseg.Text = "s."
        '
        'lblFrecuenciaRadiocraft
        '
        Me.lblFrecuenciaRadiocraft.AutoSize = True
        Me.lblFrecuenciaRadiocraft.Location = New System.Drawing.Point(13, 268)
        Me.lblFrecuenciaRadiocraft.Name = "lblFrecuenciaRadiocraft"
        Me.lblFrecuenciaRadiocraft.Size = New System.Drawing.Size(92, 13)
        Me.lblFrecuenciaRadiocraft.TabIndex = 130
        Me.lblFrecuenciaRadiocraft.Text = "Frecuencia radio :"
        '
        'lblPotenciaRadiocraft
        '
        Me.lblPotenciaRadiocraft.AutoSize = True
        Me.lblPotenciaRadiocraft.Location = New System.Drawing.Point(13, 243)
        Me.lblPotenciaRadiocraft.Name = "lblPotenciaRadiocraft"
        Me.lblPotenciaRadiocraft.Size = New System.Drawing.Size(81, 13)
        Me.lblPotenciaRadiocraft.TabIndex = 130
        Me.lblPotenciaRadiocraft.Text = "Potencia radio :"
        '
        'lblSegundosRadiocraftONseg
        '
        Me.lblSegundosRadiocraftONseg.AutoSize = True
        Me.lblSegundosRadiocraftONseg.ForeColor = System.Drawing.Color.Black
        Me.lblSegundosRadiocraftONseg.Location = New System.Drawing.Point(201, 423)
        Me.lblSegundosRadiocraftONseg.Name = "lblSegundosRadiocraftONseg"
        Me.lblSegundosRadiocraftONseg.Size = New System.Drawing.Size(15, 13)
        Me.lblSegundosRadiocraftONseg.TabIndex = 130
        Me.lblSegundosRadiocraftONseg.Text = "s."
        '
        'cmbFrecuenciaRadiocraft
        '
        Me.cmbFrecuenciaRadiocraft.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFrecuenciaRadiocraft.FormattingEnabled = True
        Me.cmbFrecuenciaRadiocraft.Items.AddRange(New Object() {"1 mW.", "10 mW.", "25 mW.", "316 mW.", "500 mW."})
        Me.cmbFrecuenciaRadiocraft.Location = New System.Drawing.Point(129, 265)
        Me.cmbFrecuenciaRadiocraft.Name = "cmbFrecuenciaRadiocraft"
        Me.cmbFrecuenciaRadiocraft.Size = New System.Drawing.Size(130, 21)
        Me.cmbFrecuenciaRadiocraft.TabIndex = 131
        '
        'cboxPotenciaRadiocraft
        '
        Me.cboxPotenciaRadiocraft.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPotenciaRadiocraft.FormattingEnabled = True
        Me.cboxPotenciaRadiocraft.Items.AddRange(New Object() {"1 mW.", "10 mW.", "25 mW.", "316 mW.", "500 mW."})
        Me.cboxPotenciaRadiocraft.Location = New System.Drawing.Point(129, 240)
        Me.cboxPotenciaRadiocraft.Name = "cboxPotenciaRadiocraft"
        Me.cboxPotenciaRadiocraft.Size = New System.Drawing.Size(130, 21)
        Me.cboxPotenciaRadiocraft.TabIndex = 131
        '
        'lblPorcentajeRadioModenActivoDesincrMin
        '
        Me.lblPorcentajeRadioModenActivoDesincrMin.AutoSize = True
        Me.lblPorcentajeRadioModenActivoDesincrMin.Location = New System.Drawing.Point(261, 396)
        Me.lblPorcentajeRadioModenActivoDesincrMin.Name = "lblPorcentajeRadioModenActivoDesincrMin"
        Me.lblPorcentajeRadioModenActivoDesincrMin.Size = New System.Drawing.Size(15, 13)
        Me.lblPorcentajeRadioModenActivoDesincrMin.TabIndex = 126
        Me.lblPorcentajeRadioModenActivoDesincrMin.Text = "%"
        '
        'txtPorcentajeRadioModenActivoDesincr
        '
        Me.txtPorcentajeRadioModenActivoDesincr.Location = New System.Drawing.Point(224, 392)
        Me.txtPorcentajeRadioModenActivoDesincr.Name = "txtPorcentajeRadioModenActivoDesincr"
        Me.txtPorcentajeRadioModenActivoDesincr.Size = New System.Drawing.Size(35, 20)
        Me.txtPorcentajeRadioModenActivoDesincr.TabIndex = 128
        '
        'txtTmpRadioModemActivoDesincronización
        '
        Me.txtTmpRadioModemActivoDesincronización.Location = New System.Drawing.Point(150, 392)
        Me.txtTmpRadioModemActivoDesincronización.Name = "txtTmpRadioModemActivoDesincronización"
        Me.txtTmpRadioModemActivoDesincronización.Size = New System.Drawing.Size(35, 20)
        Me.txtTmpRadioModemActivoDesincronización.TabIndex = 129
        '
        'lblMinMaxSinNotMinu
        '
        Me.lblMinMaxSinNotMinu.AutoSize = True
        Me.lblMinMaxSinNotMinu.Location = New System.Drawing.Point(241, 143)
        Me.lblMinMaxSinNotMinu.Name = "lblMinMaxSinNotMinu"
        Me.lblMinMaxSinNotMinu.Size = New System.Drawing.Size(26, 13)
        Me.lblMinMaxSinNotMinu.TabIndex = 126
        Me.lblMinMaxSinNotMinu.Text = "min."
        '
        'lblTmpRadioModemActivoDesincronizaciónMin
        '
        Me.lblTmpRadioModemActivoDesincronizaciónMin.AutoSize = True
        Me.lblTmpRadioModemActivoDesincronizaciónMin.Location = New System.Drawing.Point(191, 396)
        Me.lblTmpRadioModemActivoDesincronizaciónMin.Name = "lblTmpRadioModemActivoDesincronizaciónMin"
        Me.lblTmpRadioModemActivoDesincronizaciónMin.Size = New System.Drawing.Size(35, 13)
        Me.lblTmpRadioModemActivoDesincronizaciónMin.TabIndex = 126
        Me.lblTmpRadioModemActivoDesincronizaciónMin.Text = "min. - "
        '
        'lblHorasResetRadioh
        '
        Me.lblHorasResetRadioh.AutoSize = True
        Me.lblHorasResetRadioh.Location = New System.Drawing.Point(246, 370)
        Me.lblHorasResetRadioh.Name = "lblHorasResetRadioh"
        Me.lblHorasResetRadioh.Size = New System.Drawing.Size(16, 13)
        Me.lblHorasResetRadioh.TabIndex = 126
        Me.lblHorasResetRadioh.Text = "h."
        '
        'txtHorasResetRadio
        '
        Me.txtHorasResetRadio.Location = New System.Drawing.Point(150, 367)
        Me.txtHorasResetRadio.Name = "txtHorasResetRadio"
        Me.txtHorasResetRadio.Size = New System.Drawing.Size(90, 20)
        Me.txtHorasResetRadio.TabIndex = 102
        '
        'lblHorasResetRadio
        '
        Me.lblHorasResetRadio.AutoSize = True
        Me.lblHorasResetRadio.Location = New System.Drawing.Point(13, 370)
        Me.lblHorasResetRadio.Name = "lblHorasResetRadio"
        Me.lblHorasResetRadio.Size = New System.Drawing.Size(116, 13)
        Me.lblHorasResetRadio.TabIndex = 101
        Me.lblHorasResetRadio.Text = "Reset módulo de radio:"
        '
        'txtLongSuperframe
        '
        Me.txtLongSuperframe.Location = New System.Drawing.Point(129, 165)
        Me.txtLongSuperframe.Name = "txtLongSuperframe"
        Me.txtLongSuperframe.Size = New System.Drawing.Size(130, 20)
        Me.txtLongSuperframe.TabIndex = 100
        '
        'lblLongSuperframe
        '
        Me.lblLongSuperframe.AutoSize = True
        Me.lblLongSuperframe.Location = New System.Drawing.Point(13, 168)
        Me.lblLongSuperframe.Name = "lblLongSuperframe"
        Me.lblLongSuperframe.Size = New System.Drawing.Size(108, 13)
        Me.lblLongSuperframe.TabIndex = 99
        Me.lblLongSuperframe.Text = "Duración superframe:"
        '
        'txtIDred
        '
        Me.txtIDred.Location = New System.Drawing.Point(121, 90)
        Me.txtIDred.Name = "txtIDred"
        Me.txtIDred.Size = New System.Drawing.Size(138, 20)
    End Sub


End Class
