Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.GroupBox68.Controls.Add(Me.nudmmbMaxMensajesIridimDia)
        Me.GroupBox68.Controls.Add(Me.nudmmbResetIridiumSinRegistrar)
        Me.GroupBox68.Controls.Add(Me.lblnudmmbHorasEnvioAutomIridiumPuntos)
        Me.GroupBox68.Controls.Add(Me.lblnudmmbHorasEnvioAutomIridiumResp)
        Me.GroupBox68.Controls.Add(Me.lblnudmmbHorasEnvioAutomIridium)
        Me.GroupBox68.Controls.Add(Me.lblmmbResetIridiumSinRegistrar)
        Me.GroupBox68.Controls.Add(Me.lblmmbMaxMensajesIridimDia)
        Me.GroupBox68.Controls.Add(Me.lblmmbPuertoIridium)
        Me.GroupBox68.Location = New System.Drawing.Point(13, 16)
        Me.GroupBox68.Name = "GroupBox68"
        Me.GroupBox68.Size = New System.Drawing.Size(465, 126)
        Me.GroupBox68.TabIndex = 115
        Me.GroupBox68.TabStop = False
        Me.GroupBox68.Text = "Iridium"
        '
        'nudmmbMinutosEnvioAutomIridium
        '
        Me.nudmmbMinutosEnvioAutomIridium.Location = New System.Drawing.Point(189, 91)
        Me.nudmmbMinutosEnvioAutomIridium.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudmmbMinutosEnvioAutomIridium.Name = "nudmmbMinutosEnvioAutomIridium"
        Me.nudmmbMinutosEnvioAutomIridium.Size = New System.Drawing.Size(41, 20)
        Me.nudmmbMinutosEnvioAutomIridium.TabIndex = 166
        '
        'nudmmbHorasEnvioAutomIridium
        '
        Me.nudmmbHorasEnvioAutomIridium.Location = New System.Drawing.Point(133, 91)
        Me.nudmmbHorasEnvioAutomIridium.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.nudmmbHorasEnvioAutomIridium.Name = "nudmmbHorasEnvioAutomIridium"
        Me.nudmmbHorasEnvioAutomIridium.Size = New System.Drawing.Size(41, 20)
        Me.nudmmbHorasEnvioAutomIridium.TabIndex = 166
        '
        'chkmmbNMEA_Iridium
        '
        Me.chkmmbNMEA_Iridium.AutoSize = True
        Me.chkmmbNMEA_Iridium.Location = New System.Drawing.Point(127, 54)
        Me.chkmmbNMEA_Iridium.Name = "chkmmbNMEA_Iridium"
        Me.chkmmbNMEA_Iridium.Size = New System.Drawing.Size(57, 17)
        Me.chkmmbNMEA_Iridium.TabIndex = 165
        Me.chkmmbNMEA_Iridium.Text = "NMEA"
        Me.chkmmbNMEA_Iridium.UseVisualStyleBackColor = True
        '
        'chkmmbEthernet_Iridium
        '
        Me.chkmmbEthernet_Iridium.AutoSize = True
        Me.chkmmbEthernet_Iridium.Location = New System.Drawing.Point(8, 54)
        Me.chkmmbEthernet_Iridium.Name = "chkmmbEthernet_Iridium"
        Me.chkmmbEthernet_Iridium.Size = New System.Drawing.Size(66, 17)
        Me.chkmmbEthernet_Iridium.TabIndex = 164
        Me.chkmmbEthernet_Iridium.Text = "Ethernet"
        Me.chkmmbEthernet_Iridium.UseVisualStyleBackColor = True
        '
        'cmbmmbPuertoIridium
        '
        Me.cmbmmbPuertoIridium.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbPuertoIridium.FormattingEnabled = True
        Me.cmbmmbPuertoIridium.Items.AddRange(New Object() {"DGPS", "METEO", "AIS1", "AIS2"})
        Me.cmbmmbPuertoIridium.Location = New System.Drawing.Point(67, 20)
        Me.cmbmmbPuertoIridium.Name = "cmbmmbPuertoIridium"
        Me.cmbmmbPuertoIridium.Size = New System.Drawing.Size(112, 21)
        Me.cmbmmbPuertoIridium.TabIndex = 1
        '
        'lblmmbResetIridiumSinRegistrarMin
        '
        Me.lblmmbResetIridiumSinRegistrarMin.AutoSize = True
        Me.lblmmbResetIridiumSinRegistrarMin.Location = New System.Drawing.Point(418, 27)
        Me.lblmmbResetIridiumSinRegistrarMin.Name = "lblmmbResetIridiumSinRegistrarMin"
        Me.lblmmbResetIridiumSinRegistrarMin.Size = New System.Drawing.Size(26, 13)
        Me.lblmmbResetIridiumSinRegistrarMin.TabIndex = 0
        Me.lblmmbResetIridiumSinRegistrarMin.Text = "min."
        '
        'nudmmbMaxMensajesIridimDia
        '
        Me.nudmmbMaxMensajesIridimDia.Location = New System.Drawing.Point(372, 53)
        Me.nudmmbMaxMensajesIridimDia.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.nudmmbMaxMensajesIridimDia.Name = "nudmmbMaxMensajesIridimDia"
        Me.nudmmbMaxMensajesIridimDia.Size = New System.Drawing.Size(40, 20)
        Me.nudmmbMaxMensajesIridimDia.TabIndex = 10
        '
        'nudmmbResetIridiumSinRegistrar
        '
        Me.nudmmbResetIridiumSinRegistrar.Location = New System.Drawing.Point(370, 22)
        Me.nudmmbResetIridiumSinRegistrar.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudmmbResetIridiumSinRegistrar.Name = "nudmmbResetIridiumSinRegistrar"
        Me.nudmmbResetIridiumSinRegistrar.Size = New System.Drawing.Size(42, 20)
        Me.nudmmbResetIridiumSinRegistrar.TabIndex = 10
        '
        'lblnudmmbHorasEnvioAutomIridiumPuntos
        '
        Me.lblnudmmbHorasEnvioAutomIridiumPuntos.AutoSize = True
        Me.lblnudmmbHorasEnvioAutomIridiumPuntos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnudmmbHorasEnvioAutomIridiumPuntos.Location = New System.Drawing.Point(177, 95)
        Me.lblnudmmbHorasEnvioAutomIridiumPuntos.Name = "lblnudmmbHorasEnvioAutomIridiumPuntos"
        Me.lblnudmmbHorasEnvioAutomIridiumPuntos.Size = New System.Drawing.Size(11, 13)
        Me.lblnudmmbHorasEnvioAutomIridiumPuntos.TabIndex = 0
        Me.lblnudmmbHorasEnvioAutomIridiumPuntos.Text = ":"
        '
        'lblnudmmbHorasEnvioAutomIridiumResp
        '
        Me.lblnudmmbHorasEnvioAutomIridiumResp.AutoSize = True
        Me.lblnudmmbHorasEnvioAutomIridiumResp.Location = New System.Drawing.Point(241, 95)
        Me.lblnudmmbHorasEnvioAutomIridiumResp.Name = "lblnudmmbHorasEnvioAutomIridiumResp"
        Me.lblnudmmbHorasEnvioAutomIridiumResp.Size = New System.Drawing.Size(112, 13)
        Me.lblnudmmbHorasEnvioAutomIridiumResp.TabIndex = 0
        Me.lblnudmmbHorasEnvioAutomIridiumResp.Text = "Respecto 00:00 horas"
        '
        'lblnudmmbHorasEnvioAutomIridium
        '
        Me.lblnudmmbHorasEnvioAutomIridium.AutoSize = True
        Me.lblnudmmbHorasEnvioAutomIridium.Location = New System.Drawing.Point(5, 95)
        Me.lblnudmmbHorasEnvioAutomIridium.Name = "lblnudmmbHorasEnvioAutomIridium"
        Me.lblnudmmbHorasEnvioAutomIridium.Size = New System.Drawing.Size(126, 13)
        Me.lblnudmmbHorasEnvioAutomIridium.TabIndex = 0
        Me.lblnudmmbHorasEnvioAutomIridium.Text = "Envío estado automático"
        '
        'lblmmbResetIridiumSinRegistrar
        '
        Me.lblmmbResetIridiumSinRegistrar.AutoSize = True
        Me.lblmmbResetIridiumSinRegistrar.Location = New System.Drawing.Point(233, 24)
        Me.lblmmbResetIridiumSinRegistrar.Name = "lblmmbResetIridiumSinRegistrar"
        Me.lblmmbResetIridiumSinRegistrar.Size = New System.Drawing.Size(109, 13)
        Me.lblmmbResetIridiumSinRegistrar.TabIndex = 0
        Me.lblmmbResetIridiumSinRegistrar.Text = "Reset sin registro red:"
        '
        'lblmmbMaxMensajesIridimDia
        '
        Me.lblmmbMaxMensajesIridimDia.AutoSize = True
        Me.lblmmbMaxMensajesIridimDia.Location = New System.Drawing.Point(234, 55)
        Me.lblmmbMaxMensajesIridimDia.Name = "lblmmbMaxMensajesIridimDia"
        Me.lblmmbMaxMensajesIridimDia.Size = New System.Drawing.Size(102, 13)
        Me.lblmmbMaxMensajesIridimDia.TabIndex = 0
        Me.lblmmbMaxMensajesIridimDia.Text = "Máx. mensajes/dia :"
        '
        'lblmmbPuertoIridium
        '
        Me.lblmmbPuertoIridium.AutoSize = True
        Me.lblmmbPuertoIridium.Location = New System.Drawing.Point(5, 25)
        Me.lblmmbPuertoIridium.Name = "lblmmbPuertoIridium"
        Me.lblmmbPuertoIridium.Size = New System.Drawing.Size(44, 13)
        Me.lblmmbPuertoIridium.TabIndex = 0
        Me.lblmmbPuertoIridium.Text = "Puerto :"
        '
        'TabPage56
        '
        Me.TabPage56.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TabPage56.Controls.Add(Me.txtmmbRetardoRespuestaRadiomodem)
        Me.TabPage56.Controls.Add(Me.nudmmbBalizaHija10)
        Me.TabPage56.Controls.Add(Me.nudmmbBalizaHija9)
        Me.TabPage56.Controls.Add(Me.nudmmbBalizaHija8)
        Me.TabPage56.Controls.Add(Me.nudmmbBalizaHija7)
        Me.TabPage56.Controls.Add(Me.nudmmbBalizaHija6)
        Me.TabPage56.Controls.Add(Me.nudmmbBalizaHija5)
        Me.TabPage56.Controls.Add(Me.nudmmbBalizaHija4)
        Me.TabPage56.Controls.Add(Me.nudmmbBalizaHija3)
        Me.TabPage56.Controls.Add(Me.nudmmbBalizaHija2)
        Me.TabPage56.Controls.Add(Me.nudmmbBalizaHija1)
        Me.TabPage56.Controls.Add(Me.lblmmbRetardoRespuestaRadiomodemS)
        Me.TabPage56.Controls.Add(Me.lblmmbRetardoRespuestaRadiomodem)
        Me.TabPage56.Controls.Add(Me.lblmmbBalizaHija10)
        Me.TabPage56.Controls.Add(Me.lblmmbBalizaHija9)
        Me.TabPage56.Controls.Add(Me.lblmmbBalizaHija8)
        Me.TabPage56.Controls.Add(Me.lblmmbBalizaHija7)
        Me.TabPage56.Controls.Add(Me.lblmmbBalizaHija6)
        Me.TabPage56.Controls.Add(Me.lblmmbBalizaHija5)
        Me.TabPage56.Controls.Add(Me.lblmmbBalizaHija4)
        Me.TabPage56.Controls.Add(Me.lblmmbBalizaHija3)
        Me.TabPage56.Controls.Add(Me.lblmmbBalizaHija2)
        Me.TabPage56.Controls.Add(Me.lblmmbBalizaHija1)
        Me.TabPage56.Location = New System.Drawing.Point(4, 22)
        Me.TabPage56.Name = "TabPage56"
        Me.TabPage56.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage56.Size = New System.Drawing.Size(522, 356)
        Me.TabPage56.TabIndex = 7
        Me.TabPage56.Text = "Radio Modem"
        '
        'txtmmbRetardoRespuestaRadiomodem
        '
        Me.txtmmbRetardoRespuestaRadiomodem.Location = New System.Drawing.Point(148, 15)
        Me.txtmmbRetardoRespuestaRadiomodem.Mask = "99,9"
        Me.txtmmbRetardoRespuestaRadiomodem.Name = "txtmmbRetardoRespuestaRadiomodem"
        Me.txtmmbRetardoRespuestaRadiomodem.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbRetardoRespuestaRadiomodem.TabIndex = 103
        Me.txtmmbRetardoRespuestaRadiomodem.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudmmbBalizaHija10
        '
        Me.nudmmbBalizaHija10.Location = New System.Drawing.Point(148, 288)
        Me.nudmmbBalizaHija10.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudmmbBalizaHija10.Name = "nudmmbBalizaHija10"
        Me.nudmmbBalizaHija10.Size = New System.Drawing.Size(45, 20)
        Me.nudmmbBalizaHija10.TabIndex = 8
        '
        'nudmmbBalizaHija9
        '
        Me.nudmmbBalizaHija9.Location = New System.Drawing.Point(148, 261)
        Me.nudmmbBalizaHija9.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudmmbBalizaHija9.Name = "nudmmbBalizaHija9"
        Me.nudmmbBalizaHija9.Size = New System.Drawing.Size(45, 20)
        Me.nudmmbBalizaHija9.TabIndex = 8
        '
        'nudmmbBalizaHija8
        '
        Me.nudmmbBalizaHija8.Location = New System.Drawing.Point(148, 234)
        Me.nudmmbBalizaHija8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudmmbBalizaHija8.Name = "nudmmbBalizaHija8"
        Me.nudmmbBalizaHija8.Size = New System.Drawing.Size(45, 20)
        Me.nudmmbBalizaHija8.TabIndex = 8
        '
        'nudmmbBalizaHija7
        '
        Me.nudmmbBalizaHija7.Location = New System.Drawing.Point(148, 207)
        Me.nudmmbBalizaHija7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudmmbBalizaHija7.Name = "nudmmbBalizaHija7"
        Me.nudmmbBalizaHija7.Size = New System.Drawing.Size(45, 20)
        Me.nudmmbBalizaHija7.TabIndex = 8
        '
        'nudmmbBalizaHija6
        '
        Me.nudmmbBalizaHija6.Location = New System.Drawing.Point(148, 180)
        Me.nudmmbBalizaHija6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudmmbBalizaHija6.Name = "nudmmbBalizaHija6"
        Me.nudmmbBalizaHija6.Size = New System.Drawing.Size(45, 20)
        Me.nudmmbBalizaHija6.TabIndex = 8
        '
        'nudmmbBalizaHija5
        '
        Me.nudmmbBalizaHija5.Location = New System.Drawing.Point(148, 153)
        Me.nudmmbBalizaHija5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudmmbBalizaHija5.Name = "nudmmbBalizaHija5"
        Me.nudmmbBalizaHija5.Size = New System.Drawing.Size(45, 20)
        Me.nudmmbBalizaHija5.TabIndex = 8
        '
        'nudmmbBalizaHija4
        '
        Me.nudmmbBalizaHija4.Location = New System.Drawing.Point(148, 126)
        Me.nudmmbBalizaHija4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudmmbBalizaHija4.Name = "nudmmbBalizaHija4"
        Me.nudmmbBalizaHija4.Size = New System.Drawing.Size(45, 20)
        Me.nudmmbBalizaHija4.TabIndex = 8
        '
        'nudmmbBalizaHija3
        '
        Me.nudmmbBalizaHija3.Location = New System.Drawing.Point(148, 99)
        Me.nudmmbBalizaHija3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudmmbBalizaHija3.Name = "nudmmbBalizaHija3"
        Me.nudmmbBalizaHija3.Size = New System.Drawing.Size(45, 20)
        Me.nudmmbBalizaHija3.TabIndex = 8
        '
        'nudmmbBalizaHija2
        '
        Me.nudmmbBalizaHija2.Location = New System.Drawing.Point(148, 72)
        Me.nudmmbBalizaHija2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudmmbBalizaHija2.Name = "nudmmbBalizaHija2"
        Me.nudmmbBalizaHija2.Size = New System.Drawing.Size(45, 20)
        Me.nudmmbBalizaHija2.TabIndex = 8
        '
        'nudmmbBalizaHija1
        '
        Me.nudmmbBalizaHija1.Location = New System.Drawing.Point(148, 45)
        Me.nudmmbBalizaHija1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudmmbBalizaHija1.Name = "nudmmbBalizaHija1"
        Me.nudmmbBalizaHija1.Size = New System.Drawing.Size(45, 20)
        Me.nudmmbBalizaHija1.TabIndex = 8
        '
        'lblmmbRetardoRespuestaRadiomodemS
        '
        Me.lblmmbRetardoRespuestaRadiomodemS.AutoSize = True
        Me.lblmmbRetardoRespuestaRadiomodemS.Location = New System.Drawing.Point(198, 19)
        Me.lblmmbRetardoRespuestaRadiomodemS.Name = "lblmmbRetardoRespuestaRadiomodemS"
        Me.lblmmbRetardoRespuestaRadiomodemS.Size = New System.Drawing.Size(15, 13)
        Me.lblmmbRetardoRespuestaRadiomodemS.TabIndex = 102
        Me.lblmmbRetardoRespuestaRadiomodemS.Text = "s."
        '
        'lblmmbRetardoRespuestaRadiomodem
        '
        Me.lblmmbRetardoRespuestaRadiomodem.AutoSize = True
        Me.lblmmbRetardoRespuestaRadiomodem.Location = New System.Drawing.Point(24, 19)
        Me.lblmmbRetardoRespuestaRadiomodem.Name = "lblmmbRetardoRespuestaRadiomodem"
        Me.lblmmbRetardoRespuestaRadiomodem.Size = New System.Drawing.Size(95, 13)
        Me.lblmmbRetardoRespuestaRadiomodem.TabIndex = 102
        Me.lblmmbRetardoRespuestaRadiomodem.Text = "Retardo repetidor :"
        '
        'lblmmbBalizaHija10
        '
        Me.lblmmbBalizaHija10.AutoSize = True
        Me.lblmmbBalizaHija10.Location = New System.Drawing.Point(24, 292)
        Me.lblmmbBalizaHija10.Name = "lblmmbBalizaHija10"
        Me.lblmmbBalizaHija10.Size = New System.Drawing.Size(89, 13)
        Me.lblmmbBalizaHija10.TabIndex = 102
        Me.lblmmbBalizaHija10.Text = "Nº baliza hija 10 :"
        '
        'lblmmbBalizaHija9
        '
        Me.lblmmbBalizaHija9.AutoSize = True
        Me.lblmmbBalizaHija9.Location = New System.Drawing.Point(24, 265)
        Me.lblmmbBalizaHija9.Name = "lblmmbBalizaHija9"
        Me.lblmmbBalizaHija9.Size = New System.Drawing.Size(83, 13)
        Me.lblmmbBalizaHija9.TabIndex = 102
        Me.lblmmbBalizaHija9.Text = "Nº baliza hija 9 :"
        '
        'lblmmbBalizaHija8
        '
        Me.lblmmbBalizaHija8.AutoSize = True
        Me.lblmmbBalizaHija8.Location = New System.Drawing.Point(24, 238)
        Me.lblmmbBalizaHija8.Name = "lblmmbBalizaHija8"
        Me.lblmmbBalizaHija8.Size = New System.Drawing.Size(83, 13)
        Me.lblmmbBalizaHija8.TabIndex = 102
        Me.lblmmbBalizaHija8.Text = "Nº baliza hija 8 :"
        '
        'lblmmbBalizaHija7
        '
        Me.lblmmbBalizaHija7.AutoSize = True
        Me.lblmmbBalizaHija7.Location = New System.Drawing.Point(24, 211)
        Me.lblmmbBalizaHija7.Name = "lblmmbBalizaHija7"
        Me.lblmmbBalizaHija7.Size = New System.Drawing.Size(83, 13)
        Me.lblmmbBalizaHija7.TabIndex = 102
        Me.lblmmbBalizaHija7.Text = "Nº baliza hija 7 :"
        '
        'lblmmbBalizaHija6
        '
        Me.lblmmbBalizaHija6.AutoSize = True
        Me.lblmmbBalizaHija6.Location = New System.Drawing.Point(24, 184)
        Me.lblmmbBalizaHija6.Name = "lblmmbBalizaHija6"
        Me.lblmmbBalizaHija6.Size = New System.Drawing.Size(83, 13)
        Me.lblmmbBalizaHija6.TabIndex = 102
        Me.lblmmbBalizaHija6.Text = "Nº baliza hija 6 :"
        '
        'lblmmbBalizaHija5
        '
        Me.lblmmbBalizaHija5.AutoSize = True
        Me.lblmmbBalizaHija5.Location = New System.Drawing.Point(24, 157)
        Me.lblmmbBalizaHija5.Name = "lblmmbBalizaHija5"
        Me.lblmmbBalizaHija5.Size = New System.Drawing.Size(83, 13)
        Me.lblmmbBalizaHija5.TabIndex = 102
        Me.lblmmbBalizaHija5.Text = "Nº baliza hija 5 :"
        '
        'lblmmbBalizaHija4
        '
        Me.lblmmbBalizaHija4.AutoSize = True
        Me.lblmmbBalizaHija4.Location = New System.Drawing.Point(24, 130)
        Me.lblmmbBalizaHija4.Name = "lblmmbBalizaHija4"
        Me.lblmmbBalizaHija4.Size = New System.Drawing.Size(83, 13)
        Me.lblmmbBalizaHija4.TabIndex = 102
        Me.lblmmbBalizaHija4.Text = "Nº baliza hija 4 :"
        '
        'lblmmbBalizaHija3
        '
        Me.lblmmbBalizaHija3.AutoSize = True
        Me.lblmmbBalizaHija3.Location = New System.Drawing.Point(24, 103)
        Me.lblmmbBalizaHija3.Name = "lblmmbBalizaHija3"
        Me.lblmmbBalizaHija3.Size = New System.Drawing.Size(83, 13)
        Me.lblmmbBalizaHija3.TabIndex = 102
        Me.lblmmbBalizaHija3.Text = "Nº baliza hija 3 :"
        '
        'lblmmbBalizaHija2
        '
        Me.lblmmbBalizaHija2.AutoSize = True
        Me.lblmmbBalizaHija2.Location = New System.Drawing.Point(24, 76)
        Me.lblmmbBalizaHija2.Name = "lblmmbBalizaHija2"
        Me.lblmmbBalizaHija2.Size = New System.Drawing.Size(83, 13)
        Me.lblmmbBalizaHija2.TabIndex = 102
        Me.lblmmbBalizaHija2.Text = "Nº baliza hija 2 :"
        '
        'lblmmbBalizaHija1
        '
        Me.lblmmbBalizaHija1.AutoSize = True
        Me.lblmmbBalizaHija1.Location = New System.Drawing.Point(24, 49)
        Me.lblmmbBalizaHija1.Name = "lblmmbBalizaHija1"
        Me.lblmmbBalizaHija1.Size = New System.Drawing.Size(83, 13)
        Me.lblmmbBalizaHija1.TabIndex = 102
        Me.lblmmbBalizaHija1.Text = "Nº baliza hija 1 :"
        '
        'lblmmbTensionBateriaBaja
        '
        Me.lblmmbTensionBateriaBaja.AutoSize = True
        Me.lblmmbTensionBateriaBaja.Location = New System.Drawing.Point(10, 196)
        Me.lblmmbTensionBateriaBaja.Name = "lblmmbTensionBateriaBaja"
        Me.lblmmbTensionBateriaBaja.Size = New System.Drawing.Size(143, 13)
        Me.lblmmbTensionBateriaBaja.TabIndex = 3
        Me.lblmmbTensionBateriaBaja.Text = "Tensión alarma bateria baja :"
        '
        'nudmmbMaximaTemperatura
        '
        Me.nudmmbMaximaTemperatura.Location = New System.Drawing.Point(159, 335)
        Me.nudmmbMaximaTemperatura.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.nudmmbMaximaTemperatura.Name = "nudmmbMaximaTemperatura"
        Me.nudmmbMaximaTemperatura.Size = New System.Drawing.Size(47, 20)
        Me.nudmmbMaximaTemperatura.TabIndex = 10
        '
        'lblmmbCorrienteBaliza
        '
        Me.lblmmbCorrienteBaliza.AutoSize = True
        Me.lblmmbCorrienteBaliza.Location = New System.Drawing.Point(10, 140)
        Me.lblmmbCorrienteBaliza.Name = "lblmmbCorrienteBaliza"
        Me.lblmmbCorrienteBaliza.Size = New System.Drawing.Size(85, 13)
        Me.lblmmbCorrienteBaliza.TabIndex = 4
        Me.lblmmbCorrienteBaliza.Text = "Corriente baliza :"
        '
        'lblmmbMinDetecNocheA
        '
        Me.lblmmbMinDetecNocheA.AutoSize = True
        Me.lblmmbMinDetecNocheA.Location = New System.Drawing.Point(208, 282)
        Me.lblmmbMinDetecNocheA.Name = "lblmmbMinDetecNocheA"
        Me.lblmmbMinDetecNocheA.Size = New System.Drawing.Size(14, 13)
        Me.lblmmbMinDetecNocheA.TabIndex = 133
        Me.lblmmbMinDetecNocheA.Text = "A"
        '
        'txtmmbPasswordEthernet
        '
        Me.txtmmbPasswordEthernet.Location = New System.Drawing.Point(345, 89)
        Me.txtmmbPasswordEthernet.MaxLength = 14
        Me.txtmmbPasswordEthernet.Name = "txtmmbPasswordEthernet"
        Me.txtmmbPasswordEthernet.Size = New System.Drawing.Size(98, 20)
        Me.txtmmbPasswordEthernet.TabIndex = 19
        '
        'lblmmbNumDispositivoRed
        '
        Me.lblmmbNumDispositivoRed.AutoSize = True
        Me.lblmmbNumDispositivoRed.Location = New System.Drawing.Point(254, 63)
        Me.lblmmbNumDispositivoRed.Name = "lblmmbNumDispositivoRed"
        Me.lblmmbNumDispositivoRed.Size = New System.Drawing.Size(121, 13)
        Me.lblmmbNumDispositivoRed.TabIndex = 2
        Me.lblmmbNumDispositivoRed.Text = "Nº dispositivo en la red :"
        '
        'lblmmbTmpDetectDiaS
        '
        Me.lblmmbTmpDetectDiaS.AutoSize = True
        Me.lblmmbTmpDetectDiaS.Location = New System.Drawing.Point(209, 308)
        Me.lblmmbTmpDetectDiaS.Name = "lblmmbTmpDetectDiaS"
        Me.lblmmbTmpDetectDiaS.Size = New System.Drawing.Size(15, 13)
        Me.lblmmbTmpDetectDiaS.TabIndex = 4
        Me.lblmmbTmpDetectDiaS.Text = "s."
        '
        'lblmmbBuenFnocheA
        '
        Me.lblmmbBuenFnocheA.AutoSize = True
        Me.lblmmbBuenFnocheA.Location = New System.Drawing.Point(208, 252)
        Me.lblmmbBuenFnocheA.Name = "lblmmbBuenFnocheA"
        Me.lblmmbBuenFnocheA.Size = New System.Drawing.Size(14, 13)
        Me.lblmmbBuenFnocheA.TabIndex = 133
        Me.lblmmbBuenFnocheA.Text = "A"
        '
        'lblmmbPasswordEthernet
        '
        Me.lblmmbPasswordEthernet.AutoSize = True
        Me.lblmmbPasswordEthernet.Location = New System.Drawing.Point(254, 92)
        Me.lblmmbPasswordEthernet.Name = "lblmmbPasswordEthernet"
        Me.lblmmbPasswordEthernet.Size = New System.Drawing.Size(79, 13)
        Me.lblmmbPasswordEthernet.TabIndex = 102
        Me.lblmmbPasswordEthernet.Text = "Pass. Ethernet:"
        '
        'txtmmbIDFaro
        '
        Me.txtmmbIDFaro.Location = New System.Drawing.Point(325, 30)
        Me.txtmmbIDFaro.MaxLength = 14
        Me.txtmmbIDFaro.Name = "txtmmbIDFaro"
        Me.txtmmbIDFaro.Size = New System.Drawing.Size(118, 20)
        Me.txtmmbIDFaro.TabIndex = 2
        '
        'nudmmbTmpDetectDia
        '
        Me.nudmmbTmpDetectDia.Location = New System.Drawing.Point(160, 306)
        Me.nudmmbTmpDetectDia.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudmmbTmpDetectDia.Name = "nudmmbTmpDetectDia"
        Me.nudmmbTmpDetectDia.Size = New System.Drawing.Size(45, 20)
        Me.nudmmbTmpDetectDia.TabIndex = 42
        '
        'lblMinInterrogacionMF12Min
        '
        Me.lblMinInterrogacionMF12Min.AutoSize = True
        Me.lblMinInterrogacionMF12Min.Location = New System.Drawing.Point(209, 365)
        Me.lblMinInterrogacionMF12Min.Name = "lblMinInterrogacionMF12Min"
        Me.lblMinInterrogacionMF12Min.Size = New System.Drawing.Size(26, 13)
        Me.lblMinInterrogacionMF12Min.TabIndex = 4
        Me.lblMinInterrogacionMF12Min.Text = "min."
        '
        'cmbmmbCorrientePanelSolar
        '
        Me.cmbmmbCorrientePanelSolar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbCorrientePanelSolar.FormattingEnabled = True
        Me.cmbmmbCorrientePanelSolar.Items.AddRange(New Object() {"No panel solar", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "Sensor Potencia", "MF12"})
        Me.cmbmmbCorrientePanelSolar.Location = New System.Drawing.Point(104, 165)
        Me.cmbmmbCorrientePanelSolar.Name = "cmbmmbCorrientePanelSolar"
        Me.cmbmmbCorrientePanelSolar.Size = New System.Drawing.Size(123, 21)
        Me.cmbmmbCorrientePanelSolar.TabIndex = 11
        '
        'btnGuardarFicheroMMB02
        '
        Me.btnGuardarFicheroMMB02.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGuardarFicheroMMB02.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnGuardarFicheroMMB02.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnGuardarFicheroMMB02.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnGuardarFicheroMMB02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGuardarFicheroMMB02.Location = New System.Drawing.Point(789, 668)
        Me.btnGuardarFicheroMMB02.Name = "btnGuardarFicheroMMB02"
        Me.btnGuardarFicheroMMB02.Size = New System.Drawing.Size(100, 28)
        Me.btnGuardarFicheroMMB02.TabIndex = 54
        Me.btnGuardarFicheroMMB02.Text = "Guardar fichero"
        Me.btnGuardarFicheroMMB02.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.tabcontrolentradasanal)
        Me.GroupBox15.Controls.Add(Me.cmbmmbUnidadAnalogicaPotencia)
        Me.GroupBox15.Controls.Add(Me.cmbmmbUnidadAnal6)
        Me.GroupBox15.Controls.Add(Me.cmbmmbUnidadAnal1)
        Me.GroupBox15.Controls.Add(Me.cmbmmbUnidadAnal5)
        Me.GroupBox15.Controls.Add(Me.cmbmmbUnidadAnal4)
        Me.GroupBox15.Controls.Add(Me.cmbmmbUnidadAnal3)
        Me.GroupBox15.Controls.Add(Me.cmbmmbUnidadAnal2)
        Me.GroupBox15.Location = New System.Drawing.Point(577, 394)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(251, 222)
        Me.GroupBox15.TabIndex = 48
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Entradas Analógicas  "
        '
        'tabcontrolentradasanal
        '
        Me.tabcontrolentradasanal.Controls.Add(Me.TabPage7)
        Me.tabcontrolentradasanal.Controls.Add(Me.TabPage29)
        Me.tabcontrolentradasanal.Controls.Add(Me.TabPage30)
        Me.tabcontrolentradasanal.Controls.Add(Me.TabPage31)
        Me.tabcontrolentradasanal.Controls.Add(Me.TabPage32)
        Me.tabcontrolentradasanal.Controls.Add(Me.TabPage28)
        Me.tabcontrolentradasanal.Controls.Add(Me.TabPage50)
        Me.tabcontrolentradasanal.Location = New System.Drawing.Point(8, 19)
        Me.tabcontrolentradasanal.Name = "tabcontrolentradasanal"
        Me.tabcontrolentradasanal.SelectedIndex = 0
        Me.tabcontrolentradasanal.Size = New System.Drawing.Size(237, 193)
        Me.tabcontrolentradasanal.TabIndex = 145
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.txtmmbMinimaAnal1)
        Me.TabPage7.Controls.Add(Me.cmbmmbSignoAnal1FactorB)
        Me.TabPage7.Controls.Add(Me.chkPulsanteEntradaAnal1)
        Me.TabPage7.Controls.Add(Me.lblmmbDescripcionAnal1)
        Me.TabPage7.Controls.Add(Me.txtmmbDescripcionAnal1)
        Me.TabPage7.Controls.Add(Me.rbnmmbEntradaAnal1_Tension)
        Me.TabPage7.Controls.Add(Me.lblmmbAnal1FactorX)
        Me.TabPage7.Controls.Add(Me.lblmmbAnal1Factor)
        Me.TabPage7.Controls.Add(Me.lblmmbMinimaAnal1)
        Me.TabPage7.Controls.Add(Me.lbl_Alarma_A1)
        Me.TabPage7.Controls.Add(Me.txtmmbAnal1FactorB)
        Me.TabPage7.Controls.Add(Me.txtmmbAnal1FactorA)
        Me.TabPage7.Controls.Add(Me.txtmmbEnt1_Alarma)
        Me.TabPage7.Controls.Add(Me.rbnmmbEntradaAnal1_deshabilitada)
        Me.TabPage7.Controls.Add(Me.rbnmmbEntradaAnal1_Corriente)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(229, 167)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "A1"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'txtmmbMinimaAnal1
        '
        Me.txtmmbMinimaAnal1.Enabled = False
        Me.txtmmbMinimaAnal1.Location = New System.Drawing.Point(52, 84)
        Me.txtmmbMinimaAnal1.Mask = "99,99"
        Me.txtmmbMinimaAnal1.Name = "txtmmbMinimaAnal1"
        Me.txtmmbMinimaAnal1.Size = New System.Drawing.Size(42, 20)
        Me.txtmmbMinimaAnal1.TabIndex = 3
        Me.txtmmbMinimaAnal1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbmmbSignoAnal1FactorB
        '
        Me.cmbmmbSignoAnal1FactorB.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbmmbSignoAnal1FactorB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbSignoAnal1FactorB.FormattingEnabled = True
        Me.cmbmmbSignoAnal1FactorB.Items.AddRange(New Object() {"+", "-"})
        Me.cmbmmbSignoAnal1FactorB.Location = New System.Drawing.Point(122, 110)
        Me.cmbmmbSignoAnal1FactorB.Name = "cmbmmbSignoAnal1FactorB"
        Me.cmbmmbSignoAnal1FactorB.Size = New System.Drawing.Size(35, 21)
        Me.cmbmmbSignoAnal1FactorB.TabIndex = 143
        '
        'chkPulsanteEntradaAnal1
        '
        Me.chkPulsanteEntradaAnal1.AutoSize = True
        Me.chkPulsanteEntradaAnal1.Location = New System.Drawing.Point(104, 38)
        Me.chkPulsanteEntradaAnal1.Name = "chkPulsanteEntradaAnal1"
        Me.chkPulsanteEntradaAnal1.Size = New System.Drawing.Size(67, 17)
        Me.chkPulsanteEntradaAnal1.TabIndex = 142
        Me.chkPulsanteEntradaAnal1.Text = "Pulsante"
        Me.chkPulsanteEntradaAnal1.UseVisualStyleBackColor = True
        '
        'lblmmbDescripcionAnal1
        '
        Me.lblmmbDescripcionAnal1.AutoSize = True
        Me.lblmmbDescripcionAnal1.Location = New System.Drawing.Point(6, 141)
        Me.lblmmbDescripcionAnal1.Name = "lblmmbDescripcionAnal1"
        Me.lblmmbDescripcionAnal1.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionAnal1.TabIndex = 139
        Me.lblmmbDescripcionAnal1.Text = "Descripción :"
        '
        'txtmmbDescripcionAnal1
        '
        Me.txtmmbDescripcionAnal1.Location = New System.Drawing.Point(79, 137)
        Me.txtmmbDescripcionAnal1.MaxLength = 14
        Me.txtmmbDescripcionAnal1.Name = "txtmmbDescripcionAnal1"
        Me.txtmmbDescripcionAnal1.Size = New System.Drawing.Size(129, 20)
        Me.txtmmbDescripcionAnal1.TabIndex = 138
        '
        'rbnmmbEntradaAnal1_Tension
        '
        Me.rbnmmbEntradaAnal1_Tension.AutoSize = True
        Me.rbnmmbEntradaAnal1_Tension.Location = New System.Drawing.Point(9, 14)
        Me.rbnmmbEntradaAnal1_Tension.Name = "rbnmmbEntradaAnal1_Tension"
        Me.rbnmmbEntradaAnal1_Tension.Size = New System.Drawing.Size(63, 17)
        Me.rbnmmbEntradaAnal1_Tension.TabIndex = 0
        Me.rbnmmbEntradaAnal1_Tension.Text = "Tensión"
        Me.rbnmmbEntradaAnal1_Tension.UseVisualStyleBackColor = True
        '
        'lblmmbAnal1FactorX
        '
        Me.lblmmbAnal1FactorX.AutoSize = True
        Me.lblmmbAnal1FactorX.Location = New System.Drawing.Point(103, 114)
        Me.lblmmbAnal1FactorX.Name = "lblmmbAnal1FactorX"
        Me.lblmmbAnal1FactorX.Size = New System.Drawing.Size(14, 13)
        Me.lblmmbAnal1FactorX.TabIndex = 2
        Me.lblmmbAnal1FactorX.Text = "X"
        '
        'lblmmbAnal1Factor
        '
        Me.lblmmbAnal1Factor.AutoSize = True
        Me.lblmmbAnal1Factor.Location = New System.Drawing.Point(6, 114)
        Me.lblmmbAnal1Factor.Name = "lblmmbAnal1Factor"
        Me.lblmmbAnal1Factor.Size = New System.Drawing.Size(41, 13)
        Me.lblmmbAnal1Factor.TabIndex = 2
        Me.lblmmbAnal1Factor.Text = "Regla :"
        '
        'lblmmbMinimaAnal1
        '
        Me.lblmmbMinimaAnal1.AutoSize = True
        Me.lblmmbMinimaAnal1.Enabled = False
        Me.lblmmbMinimaAnal1.Location = New System.Drawing.Point(6, 87)
        Me.lblmmbMinimaAnal1.Name = "lblmmbMinimaAnal1"
        Me.lblmmbMinimaAnal1.Size = New System.Drawing.Size(48, 13)
        Me.lblmmbMinimaAnal1.TabIndex = 2
        Me.lblmmbMinimaAnal1.Text = "Mínima :"
        '
        'lbl_Alarma_A1
        '
        Me.lbl_Alarma_A1.AutoSize = True
        Me.lbl_Alarma_A1.Location = New System.Drawing.Point(6, 61)
        Me.lbl_Alarma_A1.Name = "lbl_Alarma_A1"
        Me.lbl_Alarma_A1.Size = New System.Drawing.Size(45, 13)
        Me.lbl_Alarma_A1.TabIndex = 2
        Me.lbl_Alarma_A1.Text = "Alarma :"
        '
        'txtmmbAnal1FactorB
        '
        Me.txtmmbAnal1FactorB.Location = New System.Drawing.Point(165, 110)
        Me.txtmmbAnal1FactorB.Mask = "999,99"
        Me.txtmmbAnal1FactorB.Name = "txtmmbAnal1FactorB"
        Me.txtmmbAnal1FactorB.Size = New System.Drawing.Size(43, 20)
        Me.txtmmbAnal1FactorB.TabIndex = 3
        Me.txtmmbAnal1FactorB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtmmbAnal1FactorA
        '
        Me.txtmmbAnal1FactorA.Location = New System.Drawing.Point(51, 110)
        Me.txtmmbAnal1FactorA.Mask = "999,99"
        Me.txtmmbAnal1FactorA.Name = "txtmmbAnal1FactorA"
        Me.txtmmbAnal1FactorA.Size = New System.Drawing.Size(43, 20)
        Me.txtmmbAnal1FactorA.TabIndex = 3
        Me.txtmmbAnal1FactorA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtmmbEnt1_Alarma
        '
        Me.txtmmbEnt1_Alarma.Location = New System.Drawing.Point(52, 58)
        Me.txtmmbEnt1_Alarma.Mask = "99,99"
        Me.txtmmbEnt1_Alarma.Name = "txtmmbEnt1_Alarma"
        Me.txtmmbEnt1_Alarma.Size = New System.Drawing.Size(42, 20)
        Me.txtmmbEnt1_Alarma.TabIndex = 3
        Me.txtmmbEnt1_Alarma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rbnmmbEntradaAnal1_deshabilitada
        '
        Me.rbnmmbEntradaAnal1_deshabilitada.AutoSize = True
        Me.rbnmmbEntradaAnal1_deshabilitada.Location = New System.Drawing.Point(9, 37)
        Me.rbnmmbEntradaAnal1_deshabilitada.Name = "rbnmmbEntradaAnal1_deshabilitada"
        Me.rbnmmbEntradaAnal1_deshabilitada.Size = New System.Drawing.Size(89, 17)
        Me.rbnmmbEntradaAnal1_deshabilitada.TabIndex = 2
        Me.rbnmmbEntradaAnal1_deshabilitada.Text = "Deshabilitada"
        Me.rbnmmbEntradaAnal1_deshabilitada.UseVisualStyleBackColor = True
        '
        'rbnmmbEntradaAnal1_Corriente
        '
        Me.rbnmmbEntradaAnal1_Corriente.AutoSize = True
        Me.rbnmmbEntradaAnal1_Corriente.Location = New System.Drawing.Point(104, 14)
        Me.rbnmmbEntradaAnal1_Corriente.Name = "rbnmmbEntradaAnal1_Corriente"
        Me.rbnmmbEntradaAnal1_Corriente.Size = New System.Drawing.Size(67, 17)
        Me.rbnmmbEntradaAnal1_Corriente.TabIndex = 1
        Me.rbnmmbEntradaAnal1_Corriente.Text = "Corriente"
        Me.rbnmmbEntradaAnal1_Corriente.UseVisualStyleBackColor = True
        '
        'TabPage29
        '
        Me.TabPage29.Controls.Add(Me.txtmmbMinimaAnal2)
        Me.TabPage29.Controls.Add(Me.lblmmbMinimaAnal2)
        Me.TabPage29.Controls.Add(Me.cmbmmbSignoAnal2FactorB)
        Me.TabPage29.Controls.Add(Me.lblmmbAnal2FactorX)
        Me.TabPage29.Controls.Add(Me.lblmmbAnal2Factor)
        Me.TabPage29.Controls.Add(Me.txtmmbAnal2FactorB)
        Me.TabPage29.Controls.Add(Me.txtmmbAnal2FactorA)
        Me.TabPage29.Controls.Add(Me.chkPulsanteEntradaAnal2)
        Me.TabPage29.Controls.Add(Me.lblmmbDescripcionAnal2)
        Me.TabPage29.Controls.Add(Me.txtmmbDescripcionAnal2)
        Me.TabPage29.Controls.Add(Me.rbnmmbEntradaAnal2_Tension)
        Me.TabPage29.Controls.Add(Me.lbl_Alarma_A2)
        Me.TabPage29.Controls.Add(Me.txtmmbEnt2_Alarma)
        Me.TabPage29.Controls.Add(Me.rbnmmbEntradaAnal2_deshabilitada)
        Me.TabPage29.Controls.Add(Me.rbnmmbEntradaAnal2_Corriente)
        Me.TabPage29.Location = New System.Drawing.Point(4, 22)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage29.Size = New System.Drawing.Size(229, 167)
        Me.TabPage29.TabIndex = 2
        Me.TabPage29.Text = "A2"
        Me.TabPage29.UseVisualStyleBackColor = True
        '
        'txtmmbMinimaAnal2
        '
        Me.txtmmbMinimaAnal2.Enabled = False
        Me.txtmmbMinimaAnal2.Location = New System.Drawing.Point(52, 84)
        Me.txtmmbMinimaAnal2.Mask = "99,99"
        Me.txtmmbMinimaAnal2.Name = "txtmmbMinimaAnal2"
        Me.txtmmbMinimaAnal2.Size = New System.Drawing.Size(42, 20)
        Me.txtmmbMinimaAnal2.TabIndex = 155
        Me.txtmmbMinimaAnal2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbMinimaAnal2
        '
        Me.lblmmbMinimaAnal2.AutoSize = True
        Me.lblmmbMinimaAnal2.Enabled = False
        Me.lblmmbMinimaAnal2.Location = New System.Drawing.Point(6, 87)
        Me.lblmmbMinimaAnal2.Name = "lblmmbMinimaAnal2"
        Me.lblmmbMinimaAnal2.Size = New System.Drawing.Size(48, 13)
        Me.lblmmbMinimaAnal2.TabIndex = 154
        Me.lblmmbMinimaAnal2.Text = "Mínima :"
        '
        'cmbmmbSignoAnal2FactorB
        '
        Me.cmbmmbSignoAnal2FactorB.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbmmbSignoAnal2FactorB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbSignoAnal2FactorB.FormattingEnabled = True
        Me.cmbmmbSignoAnal2FactorB.Items.AddRange(New Object() {"+", "-"})
        Me.cmbmmbSignoAnal2FactorB.Location = New System.Drawing.Point(122, 110)
        Me.cmbmmbSignoAnal2FactorB.Name = "cmbmmbSignoAnal2FactorB"
        Me.cmbmmbSignoAnal2FactorB.Size = New System.Drawing.Size(35, 21)
        Me.cmbmmbSignoAnal2FactorB.TabIndex = 153
        '
        'lblmmbAnal2FactorX
        '
        Me.lblmmbAnal2FactorX.AutoSize = True
        Me.lblmmbAnal2FactorX.Location = New System.Drawing.Point(103, 114)
        Me.lblmmbAnal2FactorX.Name = "lblmmbAnal2FactorX"
        Me.lblmmbAnal2FactorX.Size = New System.Drawing.Size(14, 13)
        Me.lblmmbAnal2FactorX.TabIndex = 149
        Me.lblmmbAnal2FactorX.Text = "X"
        '
        'lblmmbAnal2Factor
        '
        Me.lblmmbAnal2Factor.AutoSize = True
        Me.lblmmbAnal2Factor.Location = New System.Drawing.Point(6, 114)
        Me.lblmmbAnal2Factor.Name = "lblmmbAnal2Factor"
        Me.lblmmbAnal2Factor.Size = New System.Drawing.Size(41, 13)
        Me.lblmmbAnal2Factor.TabIndex = 150
        Me.lblmmbAnal2Factor.Text = "Regla :"
        '
        'txtmmbAnal2FactorB
        '
        Me.txtmmbAnal2FactorB.Location = New System.Drawing.Point(165, 110)
        Me.txtmmbAnal2FactorB.Mask = "999,99"
        Me.txtmmbAnal2FactorB.Name = "txtmmbAnal2FactorB"
        Me.txtmmbAnal2FactorB.Size = New System.Drawing.Size(43, 20)
        Me.txtmmbAnal2FactorB.TabIndex = 151
        Me.txtmmbAnal2FactorB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtmmbAnal2FactorA
        '
        Me.txtmmbAnal2FactorA.Location = New System.Drawing.Point(51, 110)
        Me.txtmmbAnal2FactorA.Mask = "999,99"
        Me.txtmmbAnal2FactorA.Name = "txtmmbAnal2FactorA"
        Me.txtmmbAnal2FactorA.Size = New System.Drawing.Size(43, 20)
        Me.txtmmbAnal2FactorA.TabIndex = 152
        Me.txtmmbAnal2FactorA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkPulsanteEntradaAnal2
        '
        Me.chkPulsanteEntradaAnal2.AutoSize = True
        Me.chkPulsanteEntradaAnal2.Location = New System.Drawing.Point(104, 38)
        Me.chkPulsanteEntradaAnal2.Name = "chkPulsanteEntradaAnal2"
        Me.chkPulsanteEntradaAnal2.Size = New System.Drawing.Size(67, 17)
        Me.chkPulsanteEntradaAnal2.TabIndex = 148
        Me.chkPulsanteEntradaAnal2.Text = "Pulsante"
        Me.chkPulsanteEntradaAnal2.UseVisualStyleBackColor = True
        '
        'lblmmbDescripcionAnal2
        '
        Me.lblmmbDescripcionAnal2.AutoSize = True
        Me.lblmmbDescripcionAnal2.Location = New System.Drawing.Point(6, 141)
        Me.lblmmbDescripcionAnal2.Name = "lblmmbDescripcionAnal2"
        Me.lblmmbDescripcionAnal2.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionAnal2.TabIndex = 141
        Me.lblmmbDescripcionAnal2.Text = "Descripción :"
        '
        'txtmmbDescripcionAnal2
        '
        Me.txtmmbDescripcionAnal2.Location = New System.Drawing.Point(79, 137)
        Me.txtmmbDescripcionAnal2.MaxLength = 14
        Me.txtmmbDescripcionAnal2.Name = "txtmmbDescripcionAnal2"
        Me.txtmmbDescripcionAnal2.Size = New System.Drawing.Size(129, 20)
        Me.txtmmbDescripcionAnal2.TabIndex = 140
        '
        'rbnmmbEntradaAnal2_Tension
        '
        Me.rbnmmbEntradaAnal2_Tension.AutoSize = True
        Me.rbnmmbEntradaAnal2_Tension.Location = New System.Drawing.Point(9, 14)
        Me.rbnmmbEntradaAnal2_Tension.Name = "rbnmmbEntradaAnal2_Tension"
        Me.rbnmmbEntradaAnal2_Tension.Size = New System.Drawing.Size(63, 17)
        Me.rbnmmbEntradaAnal2_Tension.TabIndex = 0
        Me.rbnmmbEntradaAnal2_Tension.TabStop = True
        Me.rbnmmbEntradaAnal2_Tension.Text = "Tensión"
        Me.rbnmmbEntradaAnal2_Tension.UseVisualStyleBackColor = True
        '
        'lbl_Alarma_A2
        '
        Me.lbl_Alarma_A2.AutoSize = True
        Me.lbl_Alarma_A2.Location = New System.Drawing.Point(6, 61)
        Me.lbl_Alarma_A2.Name = "lbl_Alarma_A2"
        Me.lbl_Alarma_A2.Size = New System.Drawing.Size(45, 13)
        Me.lbl_Alarma_A2.TabIndex = 2
        Me.lbl_Alarma_A2.Text = "Alarma :"
        '
        'txtmmbEnt2_Alarma
        '
        Me.txtmmbEnt2_Alarma.Location = New System.Drawing.Point(52, 58)
        Me.txtmmbEnt2_Alarma.Mask = "99,99"
        Me.txtmmbEnt2_Alarma.Name = "txtmmbEnt2_Alarma"
        Me.txtmmbEnt2_Alarma.Size = New System.Drawing.Size(42, 20)
        Me.txtmmbEnt2_Alarma.TabIndex = 3
        Me.txtmmbEnt2_Alarma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rbnmmbEntradaAnal2_deshabilitada
        '
        Me.rbnmmbEntradaAnal2_deshabilitada.AutoSize = True
        Me.rbnmmbEntradaAnal2_deshabilitada.Location = New System.Drawing.Point(9, 37)
        Me.rbnmmbEntradaAnal2_deshabilitada.Name = "rbnmmbEntradaAnal2_deshabilitada"
        Me.rbnmmbEntradaAnal2_deshabilitada.Size = New System.Drawing.Size(89, 17)
        Me.rbnmmbEntradaAnal2_deshabilitada.TabIndex = 2
        Me.rbnmmbEntradaAnal2_deshabilitada.TabStop = True
        Me.rbnmmbEntradaAnal2_deshabilitada.Text = "Deshabilitada"
        Me.rbnmmbEntradaAnal2_deshabilitada.UseVisualStyleBackColor = True
        '
        'rbnmmbEntradaAnal2_Corriente
        '
        Me.rbnmmbEntradaAnal2_Corriente.AutoSize = True
        Me.rbnmmbEntradaAnal2_Corriente.Location = New System.Drawing.Point(104, 14)
        Me.rbnmmbEntradaAnal2_Corriente.Name = "rbnmmbEntradaAnal2_Corriente"
        Me.rbnmmbEntradaAnal2_Corriente.Size = New System.Drawing.Size(67, 17)
        Me.rbnmmbEntradaAnal2_Corriente.TabIndex = 1
        Me.rbnmmbEntradaAnal2_Corriente.TabStop = True
        Me.rbnmmbEntradaAnal2_Corriente.Text = "Corriente"
        Me.rbnmmbEntradaAnal2_Corriente.UseVisualStyleBackColor = True
        '
        'TabPage30
        '
        Me.TabPage30.Controls.Add(Me.txtmmbMinimaAnal3)
        Me.TabPage30.Controls.Add(Me.lblmmbMinimaAnal3)
        Me.TabPage30.Controls.Add(Me.cmbmmbSignoAnal3FactorB)
        Me.TabPage30.Controls.Add(Me.lblmmbAnal3FactorX)
        Me.TabPage30.Controls.Add(Me.txtmmbAnal3FactorB)
        Me.TabPage30.Controls.Add(Me.txtmmbAnal3FactorA)
        Me.TabPage30.Controls.Add(Me.chkPulsanteEntradaAnal3)
        Me.TabPage30.Controls.Add(Me.lblmmbAnal3FactorA)
        Me.TabPage30.Controls.Add(Me.lblmmbDescripcionAnal3)
        Me.TabPage30.Controls.Add(Me.txtmmbDescripcionAnal3)
        Me.TabPage30.Controls.Add(Me.rbnmmbEntradaAnal3_Tension)
        Me.TabPage30.Controls.Add(Me.lbl_Alarma_A3)
        Me.TabPage30.Controls.Add(Me.txtmmbEnt3_Alarma)
        Me.TabPage30.Controls.Add(Me.rbnmmbEntradaAnal3_deshabilitada)
        Me.TabPage30.Controls.Add(Me.rbnmmbEntradaAnal3_Corriente)
        Me.TabPage30.Location = New System.Drawing.Point(4, 22)
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage30.Size = New System.Drawing.Size(229, 167)
        Me.TabPage30.TabIndex = 3
        Me.TabPage30.Text = "A3"
        Me.TabPage30.UseVisualStyleBackColor = True
        '
        'txtmmbMinimaAnal3
        '
        Me.txtmmbMinimaAnal3.Enabled = False
        Me.txtmmbMinimaAnal3.Location = New System.Drawing.Point(52, 84)
        Me.txtmmbMinimaAnal3.Mask = "99,99"
        Me.txtmmbMinimaAnal3.Name = "txtmmbMinimaAnal3"
        Me.txtmmbMinimaAnal3.Size = New System.Drawing.Size(42, 20)
        Me.txtmmbMinimaAnal3.TabIndex = 160
        Me.txtmmbMinimaAnal3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbMinimaAnal3
        '
        Me.lblmmbMinimaAnal3.AutoSize = True
        Me.lblmmbMinimaAnal3.Enabled = False
        Me.lblmmbMinimaAnal3.Location = New System.Drawing.Point(6, 87)
        Me.lblmmbMinimaAnal3.Name = "lblmmbMinimaAnal3"
        Me.lblmmbMinimaAnal3.Size = New System.Drawing.Size(48, 13)
        Me.lblmmbMinimaAnal3.TabIndex = 159
        Me.lblmmbMinimaAnal3.Text = "Mínima :"
        '
        'cmbmmbSignoAnal3FactorB
        '
        Me.cmbmmbSignoAnal3FactorB.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbmmbSignoAnal3FactorB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbSignoAnal3FactorB.FormattingEnabled = True
        Me.cmbmmbSignoAnal3FactorB.Items.AddRange(New Object() {"+", "-"})
        Me.cmbmmbSignoAnal3FactorB.Location = New System.Drawing.Point(122, 110)
        Me.cmbmmbSignoAnal3FactorB.Name = "cmbmmbSignoAnal3FactorB"
        Me.cmbmmbSignoAnal3FactorB.Size = New System.Drawing.Size(35, 21)
        Me.cmbmmbSignoAnal3FactorB.TabIndex = 158
        '
        'lblmmbAnal3FactorX
        '
        Me.lblmmbAnal3FactorX.AutoSize = True
        Me.lblmmbAnal3FactorX.Location = New System.Drawing.Point(103, 114)
        Me.lblmmbAnal3FactorX.Name = "lblmmbAnal3FactorX"
        Me.lblmmbAnal3FactorX.Size = New System.Drawing.Size(14, 13)
        Me.lblmmbAnal3FactorX.TabIndex = 154
        Me.lblmmbAnal3FactorX.Text = "X"
        '
        'txtmmbAnal3FactorB
        '
        Me.txtmmbAnal3FactorB.Location = New System.Drawing.Point(165, 110)
        Me.txtmmbAnal3FactorB.Mask = "999,99"
        Me.txtmmbAnal3FactorB.Name = "txtmmbAnal3FactorB"
        Me.txtmmbAnal3FactorB.Size = New System.Drawing.Size(43, 20)
        Me.txtmmbAnal3FactorB.TabIndex = 156
        Me.txtmmbAnal3FactorB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtmmbAnal3FactorA
        '
        Me.txtmmbAnal3FactorA.Location = New System.Drawing.Point(51, 110)
        Me.txtmmbAnal3FactorA.Mask = "999,99"
        Me.txtmmbAnal3FactorA.Name = "txtmmbAnal3FactorA"
        Me.txtmmbAnal3FactorA.Size = New System.Drawing.Size(43, 20)
        Me.txtmmbAnal3FactorA.TabIndex = 157
        Me.txtmmbAnal3FactorA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkPulsanteEntradaAnal3
        '
        Me.chkPulsanteEntradaAnal3.AutoSize = True
        Me.chkPulsanteEntradaAnal3.Location = New System.Drawing.Point(104, 38)
        Me.chkPulsanteEntradaAnal3.Name = "chkPulsanteEntradaAnal3"
        Me.chkPulsanteEntradaAnal3.Size = New System.Drawing.Size(67, 17)
        Me.chkPulsanteEntradaAnal3.TabIndex = 148
        Me.chkPulsanteEntradaAnal3.Text = "Pulsante"
        Me.chkPulsanteEntradaAnal3.UseVisualStyleBackColor = True
        '
        'lblmmbAnal3FactorA
        '
        Me.lblmmbAnal3FactorA.AutoSize = True
        Me.lblmmbAnal3FactorA.Location = New System.Drawing.Point(6, 114)
        Me.lblmmbAnal3FactorA.Name = "lblmmbAnal3FactorA"
        Me.lblmmbAnal3FactorA.Size = New System.Drawing.Size(41, 13)
        Me.lblmmbAnal3FactorA.TabIndex = 142
        Me.lblmmbAnal3FactorA.Text = "Regla :"
        '
        'lblmmbDescripcionAnal3
        '
        Me.lblmmbDescripcionAnal3.AutoSize = True
        Me.lblmmbDescripcionAnal3.Location = New System.Drawing.Point(6, 141)
        Me.lblmmbDescripcionAnal3.Name = "lblmmbDescripcionAnal3"
        Me.lblmmbDescripcionAnal3.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionAnal3.TabIndex = 141
        Me.lblmmbDescripcionAnal3.Text = "Descripción :"
        '
        'txtmmbDescripcionAnal3
        '
        Me.txtmmbDescripcionAnal3.Location = New System.Drawing.Point(79, 137)
        Me.txtmmbDescripcionAnal3.MaxLength = 14
        Me.txtmmbDescripcionAnal3.Name = "txtmmbDescripcionAnal3"
        Me.txtmmbDescripcionAnal3.Size = New System.Drawing.Size(129, 20)
        Me.txtmmbDescripcionAnal3.TabIndex = 140
        '
        'rbnmmbEntradaAnal3_Tension
        '
        Me.rbnmmbEntradaAnal3_Tension.AutoSize = True
        Me.rbnmmbEntradaAnal3_Tension.Location = New System.Drawing.Point(9, 14)
        Me.rbnmmbEntradaAnal3_Tension.Name = "rbnmmbEntradaAnal3_Tension"
        Me.rbnmmbEntradaAnal3_Tension.Size = New System.Drawing.Size(63, 17)
        Me.rbnmmbEntradaAnal3_Tension.TabIndex = 0
        Me.rbnmmbEntradaAnal3_Tension.TabStop = True
        Me.rbnmmbEntradaAnal3_Tension.Text = "Tensión"
        Me.rbnmmbEntradaAnal3_Tension.UseVisualStyleBackColor = True
        '
        'lbl_Alarma_A3
        '
        Me.lbl_Alarma_A3.AutoSize = True
        Me.lbl_Alarma_A3.Location = New System.Drawing.Point(6, 61)
        Me.lbl_Alarma_A3.Name = "lbl_Alarma_A3"
        Me.lbl_Alarma_A3.Size = New System.Drawing.Size(45, 13)
        Me.lbl_Alarma_A3.TabIndex = 2
        Me.lbl_Alarma_A3.Text = "Alarma :"
        '
        'txtmmbEnt3_Alarma
        '
        Me.txtmmbEnt3_Alarma.Location = New System.Drawing.Point(52, 58)
        Me.txtmmbEnt3_Alarma.Mask = "99,99"
        Me.txtmmbEnt3_Alarma.Name = "txtmmbEnt3_Alarma"
        Me.txtmmbEnt3_Alarma.Size = New System.Drawing.Size(42, 20)
        Me.txtmmbEnt3_Alarma.TabIndex = 3
        Me.txtmmbEnt3_Alarma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rbnmmbEntradaAnal3_deshabilitada
        '
        Me.rbnmmbEntradaAnal3_deshabilitada.AutoSize = True
        Me.rbnmmbEntradaAnal3_deshabilitada.Location = New System.Drawing.Point(9, 37)
        Me.rbnmmbEntradaAnal3_deshabilitada.Name = "rbnmmbEntradaAnal3_deshabilitada"
        Me.rbnmmbEntradaAnal3_deshabilitada.Size = New System.Drawing.Size(89, 17)
        Me.rbnmmbEntradaAnal3_deshabilitada.TabIndex = 2
        Me.rbnmmbEntradaAnal3_deshabilitada.TabStop = True
        Me.rbnmmbEntradaAnal3_deshabilitada.Text = "Deshabilitada"
        Me.rbnmmbEntradaAnal3_deshabilitada.UseVisualStyleBackColor = True
        '
        'rbnmmbEntradaAnal3_Corriente
        '
        Me.rbnmmbEntradaAnal3_Corriente.AutoSize = True
        Me.rbnmmbEntradaAnal3_Corriente.Location = New System.Drawing.Point(104, 14)
        Me.rbnmmbEntradaAnal3_Corriente.Name = "rbnmmbEntradaAnal3_Corriente"
        Me.rbnmmbEntradaAnal3_Corriente.Size = New System.Drawing.Size(67, 17)
        Me.rbnmmbEntradaAnal3_Corriente.TabIndex = 1
        Me.rbnmmbEntradaAnal3_Corriente.TabStop = True
        Me.rbnmmbEntradaAnal3_Corriente.Text = "Corriente"
        Me.rbnmmbEntradaAnal3_Corriente.UseVisualStyleBackColor = True
        '
        'TabPage31
        '
        Me.TabPage31.Controls.Add(Me.txtmmbMinimaAnal4)
        Me.TabPage31.Controls.Add(Me.lblmmbMinimaAnal4)
        Me.TabPage31.Controls.Add(Me.cmbmmbSignoAnal4FactorB)
        Me.TabPage31.Controls.Add(Me.lblmmbAnal4FactorX)
        Me.TabPage31.Controls.Add(Me.txtmmbAnal4FactorB)
        Me.TabPage31.Controls.Add(Me.txtmmbAnal4FactorA)
        Me.TabPage31.Controls.Add(Me.chkPulsanteEntradaAnal4)
        Me.TabPage31.Controls.Add(Me.lblmmbAnal4FactorA)
        Me.TabPage31.Controls.Add(Me.lblmmbDescripcionAnal4)
        Me.TabPage31.Controls.Add(Me.txtmmbDescripcionAnal4)
        Me.TabPage31.Controls.Add(Me.rbnmmbEntradaAnal4_Tension)
        Me.TabPage31.Controls.Add(Me.lbl_Alarma_A4)
        Me.TabPage31.Controls.Add(Me.txtmmbEnt4_Alarma)
        Me.TabPage31.Controls.Add(Me.rbnmmbEntradaAnal4_Deshabilitada)
        Me.TabPage31.Controls.Add(Me.rbnmmbEntradaAnal4_Corriente)
        Me.TabPage31.Location = New System.Drawing.Point(4, 22)
        Me.TabPage31.Name = "TabPage31"
        Me.TabPage31.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage31.Size = New System.Drawing.Size(229, 167)
        Me.TabPage31.TabIndex = 4
        Me.TabPage31.Text = "A4"
        Me.TabPage31.UseVisualStyleBackColor = True
        '
        'txtmmbMinimaAnal4
        '
        Me.txtmmbMinimaAnal4.Enabled = False
        Me.txtmmbMinimaAnal4.Location = New System.Drawing.Point(52, 84)
        Me.txtmmbMinimaAnal4.Mask = "99,99"
        Me.txtmmbMinimaAnal4.Name = "txtmmbMinimaAnal4"
        Me.txtmmbMinimaAnal4.Size = New System.Drawing.Size(42, 20)
        Me.txtmmbMinimaAnal4.TabIndex = 160
        Me.txtmmbMinimaAnal4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbMinimaAnal4
        '
        Me.lblmmbMinimaAnal4.AutoSize = True
        Me.lblmmbMinimaAnal4.Enabled = False
        Me.lblmmbMinimaAnal4.Location = New System.Drawing.Point(6, 87)
        Me.lblmmbMinimaAnal4.Name = "lblmmbMinimaAnal4"
        Me.lblmmbMinimaAnal4.Size = New System.Drawing.Size(48, 13)
        Me.lblmmbMinimaAnal4.TabIndex = 159
        Me.lblmmbMinimaAnal4.Text = "Mínima :"
        '
        'cmbmmbSignoAnal4FactorB
        '
        Me.cmbmmbSignoAnal4FactorB.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbmmbSignoAnal4FactorB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbSignoAnal4FactorB.FormattingEnabled = True
        Me.cmbmmbSignoAnal4FactorB.Items.AddRange(New Object() {"+", "-"})
        Me.cmbmmbSignoAnal4FactorB.Location = New System.Drawing.Point(122, 110)
        Me.cmbmmbSignoAnal4FactorB.Name = "cmbmmbSignoAnal4FactorB"
        Me.cmbmmbSignoAnal4FactorB.Size = New System.Drawing.Size(35, 21)
        Me.cmbmmbSignoAnal4FactorB.TabIndex = 158
        '
        'lblmmbAnal4FactorX
        '
        Me.lblmmbAnal4FactorX.AutoSize = True
        Me.lblmmbAnal4FactorX.Location = New System.Drawing.Point(103, 114)
        Me.lblmmbAnal4FactorX.Name = "lblmmbAnal4FactorX"
        Me.lblmmbAnal4FactorX.Size = New System.Drawing.Size(14, 13)
        Me.lblmmbAnal4FactorX.TabIndex = 154
        Me.lblmmbAnal4FactorX.Text = "X"
        '
        'txtmmbAnal4FactorB
        '
        Me.txtmmbAnal4FactorB.Location = New System.Drawing.Point(165, 110)
        Me.txtmmbAnal4FactorB.Mask = "999,99"
        Me.txtmmbAnal4FactorB.Name = "txtmmbAnal4FactorB"
        Me.txtmmbAnal4FactorB.Size = New System.Drawing.Size(43, 20)
        Me.txtmmbAnal4FactorB.TabIndex = 156
        Me.txtmmbAnal4FactorB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtmmbAnal4FactorA
        '
        Me.txtmmbAnal4FactorA.Location = New System.Drawing.Point(51, 110)
        Me.txtmmbAnal4FactorA.Mask = "999,99"
        Me.txtmmbAnal4FactorA.Name = "txtmmbAnal4FactorA"
        Me.txtmmbAnal4FactorA.Size = New System.Drawing.Size(43, 20)
        Me.txtmmbAnal4FactorA.TabIndex = 157
        Me.txtmmbAnal4FactorA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkPulsanteEntradaAnal4
        '
        Me.chkPulsanteEntradaAnal4.AutoSize = True
        Me.chkPulsanteEntradaAnal4.Location = New System.Drawing.Point(104, 38)
        Me.chkPulsanteEntradaAnal4.Name = "chkPulsanteEntradaAnal4"
        Me.chkPulsanteEntradaAnal4.Size = New System.Drawing.Size(67, 17)
        Me.chkPulsanteEntradaAnal4.TabIndex = 148
        Me.chkPulsanteEntradaAnal4.Text = "Pulsante"
        Me.chkPulsanteEntradaAnal4.UseVisualStyleBackColor = True
        '
        'lblmmbAnal4FactorA
        '
        Me.lblmmbAnal4FactorA.AutoSize = True
        Me.lblmmbAnal4FactorA.Location = New System.Drawing.Point(6, 114)
        Me.lblmmbAnal4FactorA.Name = "lblmmbAnal4FactorA"
        Me.lblmmbAnal4FactorA.Size = New System.Drawing.Size(41, 13)
        Me.lblmmbAnal4FactorA.TabIndex = 142
        Me.lblmmbAnal4FactorA.Text = "Regla :"
        '
        'lblmmbDescripcionAnal4
        '
        Me.lblmmbDescripcionAnal4.AutoSize = True
        Me.lblmmbDescripcionAnal4.Location = New System.Drawing.Point(6, 141)
        Me.lblmmbDescripcionAnal4.Name = "lblmmbDescripcionAnal4"
        Me.lblmmbDescripcionAnal4.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionAnal4.TabIndex = 141
        Me.lblmmbDescripcionAnal4.Text = "Descripción :"
        '
        'txtmmbDescripcionAnal4
        '
        Me.txtmmbDescripcionAnal4.Location = New System.Drawing.Point(79, 137)
        Me.txtmmbDescripcionAnal4.MaxLength = 14
        Me.txtmmbDescripcionAnal4.Name = "txtmmbDescripcionAnal4"
        Me.txtmmbDescripcionAnal4.Size = New System.Drawing.Size(129, 20)
        Me.txtmmbDescripcionAnal4.TabIndex = 140
        '
        'rbnmmbEntradaAnal4_Tension
        '
        Me.rbnmmbEntradaAnal4_Tension.AutoSize = True
        Me.rbnmmbEntradaAnal4_Tension.Location = New System.Drawing.Point(9, 14)
        Me.rbnmmbEntradaAnal4_Tension.Name = "rbnmmbEntradaAnal4_Tension"
        Me.rbnmmbEntradaAnal4_Tension.Size = New System.Drawing.Size(63, 17)
        Me.rbnmmbEntradaAnal4_Tension.TabIndex = 0
        Me.rbnmmbEntradaAnal4_Tension.TabStop = True
        Me.rbnmmbEntradaAnal4_Tension.Text = "Tensión"
        Me.rbnmmbEntradaAnal4_Tension.UseVisualStyleBackColor = True
        '
        'lbl_Alarma_A4
        '
        Me.lbl_Alarma_A4.AutoSize = True
        Me.lbl_Alarma_A4.Location = New System.Drawing.Point(6, 61)
        Me.lbl_Alarma_A4.Name = "lbl_Alarma_A4"
        Me.lbl_Alarma_A4.Size = New System.Drawing.Size(45, 13)
        Me.lbl_Alarma_A4.TabIndex = 2
        Me.lbl_Alarma_A4.Text = "Alarma :"
        '
        'txtmmbEnt4_Alarma
        '
        Me.txtmmbEnt4_Alarma.Location = New System.Drawing.Point(52, 58)
        Me.txtmmbEnt4_Alarma.Mask = "99,99"
        Me.txtmmbEnt4_Alarma.Name = "txtmmbEnt4_Alarma"
        Me.txtmmbEnt4_Alarma.Size = New System.Drawing.Size(42, 20)
        Me.txtmmbEnt4_Alarma.TabIndex = 3
        Me.txtmmbEnt4_Alarma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rbnmmbEntradaAnal4_Deshabilitada
        '
        Me.rbnmmbEntradaAnal4_Deshabilitada.AutoSize = True
        Me.rbnmmbEntradaAnal4_Deshabilitada.Location = New System.Drawing.Point(9, 37)
        Me.rbnmmbEntradaAnal4_Deshabilitada.Name = "rbnmmbEntradaAnal4_Deshabilitada"
        Me.rbnmmbEntradaAnal4_Deshabilitada.Size = New System.Drawing.Size(89, 17)
        Me.rbnmmbEntradaAnal4_Deshabilitada.TabIndex = 2
        Me.rbnmmbEntradaAnal4_Deshabilitada.TabStop = True
        Me.rbnmmbEntradaAnal4_Deshabilitada.Text = "Deshabilitada"
        Me.rbnmmbEntradaAnal4_Deshabilitada.UseVisualStyleBackColor = True
        '
        'rbnmmbEntradaAnal4_Corriente
        '
        Me.rbnmmbEntradaAnal4_Corriente.AutoSize = True
        Me.rbnmmbEntradaAnal4_Corriente.Location = New System.Drawing.Point(104, 14)
        Me.rbnmmbEntradaAnal4_Corriente.Name = "rbnmmbEntradaAnal4_Corriente"
        Me.rbnmmbEntradaAnal4_Corriente.Size = New System.Drawing.Size(67, 17)
        Me.rbnmmbEntradaAnal4_Corriente.TabIndex = 1
        Me.rbnmmbEntradaAnal4_Corriente.TabStop = True
        Me.rbnmmbEntradaAnal4_Corriente.Text = "Corriente"
        Me.rbnmmbEntradaAnal4_Corriente.UseVisualStyleBackColor = True
        '
        'TabPage32
        '
        Me.TabPage32.Controls.Add(Me.txtmmbMinimaAnal5)
        Me.TabPage32.Controls.Add(Me.lblmmbMinimaAnal5)
        Me.TabPage32.Controls.Add(Me.cmbmmbSignoAnal5FactorB)
        Me.TabPage32.Controls.Add(Me.lblmmbAnal5FactorX)
        Me.TabPage32.Controls.Add(Me.txtmmbAnal5FactorB)
        Me.TabPage32.Controls.Add(Me.txtmmbAnal5FactorA)
        Me.TabPage32.Controls.Add(Me.chkPulsanteEntradaAnal5)
        Me.TabPage32.Controls.Add(Me.lblmmbAnal5Factor)
        Me.TabPage32.Controls.Add(Me.lblmmbDescripcionAnal5)
        Me.TabPage32.Controls.Add(Me.txtmmbDescripcionAnal5)
        Me.TabPage32.Controls.Add(Me.rbnmmbEntradaAnal5_Tension)
        Me.TabPage32.Controls.Add(Me.lbl_Alarma_A5)
        Me.TabPage32.Controls.Add(Me.txtmmbEnt5_Alarma)
        Me.TabPage32.Controls.Add(Me.rbnmmbEntradaAnal5_Deshabilitada)
        Me.TabPage32.Controls.Add(Me.rbnmmbEntradaAnal5_Corriente)
        Me.TabPage32.Location = New System.Drawing.Point(4, 22)
    End Sub

End Class
