Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        TabPage53.BackColor = Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(240, Byte), Integer))
        TabPage53.Controls.Add(Me.txttrnsTelfCContro1)
        TabPage53.Controls.Add(Me.txttrnsPIN)
        TabPage53.Controls.Add(Me.txttrnsMaxSMSdia)
        TabPage53.Controls.Add(Me.Label249)
        TabPage53.Controls.Add(Me.lbltrnsMaxSMSdia)
        TabPage53.Controls.Add(Me.txttrnsTelfCContro2)
        TabPage53.Controls.Add(Me.lbltrnsPIN)
        TabPage53.Controls.Add(Me.lbltrnsTelfCContro1)
        TabPage53.Controls.Add(Me.txttrnsDNS2_4)
        TabPage53.Controls.Add(Me.lbltrnsTelfCContro2)
        TabPage53.Controls.Add(Me.gboxtrnsSeleccionBandagsm)
        TabPage53.Controls.Add(Me.lbltrnsPUK)
        TabPage53.Controls.Add(Me.txttrnsDNS2_3)
        TabPage53.Controls.Add(Me.txttrnsMinutosSinGPRS)
        TabPage53.Controls.Add(Me.txttrnsPUK)
        TabPage53.Controls.Add(Me.lbltrnsPuertoGPRS)
        TabPage53.Controls.Add(Me.txttrnsDNS2_2)
        TabPage53.Controls.Add(Me.txttrnsPuertoGPRS)
        TabPage53.Controls.Add(Me.lbltrnsModoConexionGPRS)
        TabPage53.Controls.Add(Me.txttrnsClaveGPRS)
        TabPage53.Controls.Add(Me.txttrnsDNS2_1)
        TabPage53.Controls.Add(Me.lbltrnsDireccionGPRS)
        TabPage53.Controls.Add(Me.cmbtrnsModoGPRS)
        TabPage53.Controls.Add(Me.lbltrnsClaveGPRS)
        TabPage53.Controls.Add(Me.lbltrnsDNS2)
        TabPage53.Controls.Add(Me.txttrnsDireccionGPRS)
        TabPage53.Controls.Add(Me.lbltrnsTipoGPRS)
        TabPage53.Controls.Add(Me.txttrnsUsuarioGPRS)
        TabPage53.Controls.Add(Me.txttrnsDNS1_4)
        TabPage53.Controls.Add(Me.lbltrnsDNS1)
        TabPage53.Controls.Add(Me.cmbtrnsTipoGPRS)
        TabPage53.Controls.Add(Me.lbltrnsUsuarioGPRS)
        TabPage53.Controls.Add(Me.txttrnsDNS1_3)
        TabPage53.Controls.Add(Me.txttrnsDNS1_1)
        TabPage53.Controls.Add(Me.lbltrnsAPN)
        TabPage53.Controls.Add(Me.txttrnsAPN)
        TabPage53.Controls.Add(Me.txttrnsDNS1_2)
        TabPage53.Controls.Add(Me.lbltrnsMinutossinGPRS)
        TabPage53.Location = New Point(4, 22)
        TabPage53.Name = "TabPage53"
        TabPage53.Padding = New Padding(3)
        TabPage53.Size = New Size(683, 469)
        TabPage53.TabIndex = 2
        TabPage53.Text = "     GSM     "
        '
        'txttrnsTelfCContro1
        '
        Me.txttrnsTelfCContro1.Location = New Point(108, 361)
        Me.txttrnsTelfCContro1.Name = "txttrnsTelfCContro1"
        Me.txttrnsTelfCContro1.Size = New Size(78, 20)
        Me.txttrnsTelfCContro1.TabIndex = 112
        '
        'txttrnsPIN
        '
        Me.txttrnsPIN.Location = New Point(53, 19)
        Me.txttrnsPIN.Name = "txttrnsPIN"
        Me.txttrnsPIN.Size = New Size(71, 20)
        Me.txttrnsPIN.TabIndex = 9
        '
        'txttrnsMaxSMSdia
        '
        Me.txttrnsMaxSMSdia.Location = New Point(108, 333)
        Me.txttrnsMaxSMSdia.Name = "txttrnsMaxSMSdia"
        Me.txttrnsMaxSMSdia.Size = New Size(52, 20)
        Me.txttrnsMaxSMSdia.TabIndex = 112
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Location = New Point(216, 308)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New Size(26, 13)
        Me.Label249.TabIndex = 100
        Me.Label249.Text = "min."
        '
        'lbltrnsMaxSMSdia
        '
        Me.lbltrnsMaxSMSdia.AutoSize = True
        Me.lbltrnsMaxSMSdia.Location = New Point(22, 336)
        Me.lbltrnsMaxSMSdia.Name = "lbltrnsMaxSMSdia"
        Me.lbltrnsMaxSMSdia.Size = New Size(89, 13)
        Me.lbltrnsMaxSMSdia.TabIndex = 111
        Me.lbltrnsMaxSMSdia.Text = "Máx. SMS x día :"
        '
        'txttrnsTelfCContro2
        '
        Me.txttrnsTelfCContro2.Location = New Point(108, 392)
        Me.txttrnsTelfCContro2.Name = "txttrnsTelfCContro2"
        Me.txttrnsTelfCContro2.Size = New Size(78, 20)
        Me.txttrnsTelfCContro2.TabIndex = 112
        '
        'lbltrnsPIN
        '
        Me.lbltrnsPIN.AutoSize = True
        Me.lbltrnsPIN.Location = New Point(22, 22)
        Me.lbltrnsPIN.Name = "lbltrnsPIN"
        Me.lbltrnsPIN.Size = New Size(28, 13)
        Me.lbltrnsPIN.TabIndex = 8
        Me.lbltrnsPIN.Text = "PIN:"
        '
        'lbltrnsTelfCContro1
        '
        Me.lbltrnsTelfCContro1.AutoSize = True
        Me.lbltrnsTelfCContro1.Location = New Point(22, 364)
        Me.lbltrnsTelfCContro1.Name = "lbltrnsTelfCContro1"
        Me.lbltrnsTelfCContro1.Size = New Size(88, 13)
        Me.lbltrnsTelfCContro1.TabIndex = 111
        Me.lbltrnsTelfCContro1.Text = "Telf. centro c. 1 :"
        '
        'txttrnsDNS2_4
        '
        Me.txttrnsDNS2_4.Location = New Point(210, 275)
        Me.txttrnsDNS2_4.Name = "txttrnsDNS2_4"
        Me.txttrnsDNS2_4.Size = New Size(32, 20)
        Me.txttrnsDNS2_4.TabIndex = 90
        Me.txttrnsDNS2_4.TextAlign = HorizontalAlignment.Center
        '
        'lbltrnsTelfCContro2
        '
        Me.lbltrnsTelfCContro2.AutoSize = True
        Me.lbltrnsTelfCContro2.Location = New Point(22, 395)
        Me.lbltrnsTelfCContro2.Name = "lbltrnsTelfCContro2"
        Me.lbltrnsTelfCContro2.Size = New Size(88, 13)
        Me.lbltrnsTelfCContro2.TabIndex = 111
        Me.lbltrnsTelfCContro2.Text = "Telf. centro c. 2 :"
        '
        'gboxtrnsSeleccionBandagsm
        '
        Me.gboxtrnsSeleccionBandagsm.Controls.Add(Me.chktrnsBandaGSMbit7)
        Me.gboxtrnsSeleccionBandagsm.Controls.Add(Me.chktrnsBandaGSMbit6)
        Me.gboxtrnsSeleccionBandagsm.Controls.Add(Me.chktrnsBandaGSMbit5)
        Me.gboxtrnsSeleccionBandagsm.Controls.Add(Me.chktrnsBandaGSMbit4)
        Me.gboxtrnsSeleccionBandagsm.Controls.Add(Me.chktrnsBandaGSMbit3)
        Me.gboxtrnsSeleccionBandagsm.Controls.Add(Me.chktrnsBandaGSMbit0)
        Me.gboxtrnsSeleccionBandagsm.Location = New Point(344, 11)
        Me.gboxtrnsSeleccionBandagsm.Name = "gboxtrnsSeleccionBandagsm"
        Me.gboxtrnsSeleccionBandagsm.Size = New Size(247, 102)
        Me.gboxtrnsSeleccionBandagsm.TabIndex = 91
        Me.gboxtrnsSeleccionBandagsm.TabStop = False
        Me.gboxtrnsSeleccionBandagsm.Text = "Banda GSM:"
        '
        'chktrnsBandaGSMbit7
        '
        Me.chktrnsBandaGSMbit7.AutoSize = True
        Me.chktrnsBandaGSMbit7.Location = New Point(137, 70)
        Me.chktrnsBandaGSMbit7.Name = "chktrnsBandaGSMbit7"
        Me.chktrnsBandaGSMbit7.Size = New Size(96, 17)
        Me.chktrnsBandaGSMbit7.TabIndex = 5
        Me.chktrnsBandaGSMbit7.Text = "GSM 850 MHz"
        Me.chktrnsBandaGSMbit7.UseVisualStyleBackColor = True
        '
        'chktrnsBandaGSMbit6
        '
        Me.chktrnsBandaGSMbit6.AutoSize = True
        Me.chktrnsBandaGSMbit6.Location = New Point(137, 48)
        Me.chktrnsBandaGSMbit6.Name = "chktrnsBandaGSMbit6"
        Me.chktrnsBandaGSMbit6.Size = New Size(96, 17)
        Me.chktrnsBandaGSMbit6.TabIndex = 4
        Me.chktrnsBandaGSMbit6.Text = "GSM 900 MHz"
        Me.chktrnsBandaGSMbit6.UseVisualStyleBackColor = True
        '
        'chktrnsBandaGSMbit5
        '
        Me.chktrnsBandaGSMbit5.AutoSize = True
        Me.chktrnsBandaGSMbit5.Location = New Point(137, 26)
        Me.chktrnsBandaGSMbit5.Name = "chktrnsBandaGSMbit5"
        Me.chktrnsBandaGSMbit5.Size = New Size(100, 17)
        Me.chktrnsBandaGSMbit5.TabIndex = 3
        Me.chktrnsBandaGSMbit5.Text = "DCS 1800 MHz"
        Me.chktrnsBandaGSMbit5.UseVisualStyleBackColor = True
        '
        'chktrnsBandaGSMbit4
        '
        Me.chktrnsBandaGSMbit4.AutoSize = True
        Me.chktrnsBandaGSMbit4.Location = New Point(21, 70)
        Me.chktrnsBandaGSMbit4.Name = "chktrnsBandaGSMbit4"
        Me.chktrnsBandaGSMbit4.Size = New Size(99, 17)
        Me.chktrnsBandaGSMbit4.TabIndex = 2
        Me.chktrnsBandaGSMbit4.Text = "PCS 1800 MHz"
        Me.chktrnsBandaGSMbit4.UseVisualStyleBackColor = True
        '
        'chktrnsBandaGSMbit3
        '
        Me.chktrnsBandaGSMbit3.AutoSize = True
        Me.chktrnsBandaGSMbit3.Location = New Point(21, 48)
        Me.chktrnsBandaGSMbit3.Name = "chktrnsBandaGSMbit3"
        Me.chktrnsBandaGSMbit3.Size = New Size(99, 17)
        Me.chktrnsBandaGSMbit3.TabIndex = 1
        Me.chktrnsBandaGSMbit3.Text = "PCS 1900 MHz"
        Me.chktrnsBandaGSMbit3.UseVisualStyleBackColor = True
        '
        'chktrnsBandaGSMbit0
        '
        Me.chktrnsBandaGSMbit0.AutoSize = True
        Me.chktrnsBandaGSMbit0.Location = New Point(21, 26)
        Me.chktrnsBandaGSMbit0.Name = "chktrnsBandaGSMbit0"
        Me.chktrnsBandaGSMbit0.Size = New Size(78, 17)
        Me.chktrnsBandaGSMbit0.TabIndex = 0
        Me.chktrnsBandaGSMbit0.Text = "Autobanda"
        Me.chktrnsBandaGSMbit0.UseVisualStyleBackColor = True
        '
        'lbltrnsPUK
        '
        Me.lbltrnsPUK.AutoSize = True
        Me.lbltrnsPUK.Location = New Point(131, 22)
        Me.lbltrnsPUK.Name = "lbltrnsPUK"
        Me.lbltrnsPUK.Size = New Size(32, 13)
        Me.lbltrnsPUK.TabIndex = 10
        Me.lbltrnsPUK.Text = "PUK:"
        '
        'txttrnsDNS2_3
        '
        Me.txttrnsDNS2_3.Location = New Point(175, 275)
        Me.txttrnsDNS2_3.Name = "txttrnsDNS2_3"
        Me.txttrnsDNS2_3.Size = New Size(32, 20)
        Me.txttrnsDNS2_3.TabIndex = 89
        Me.txttrnsDNS2_3.TextAlign = HorizontalAlignment.Center
        '
        'txttrnsMinutosSinGPRS
        '
        Me.txttrnsMinutosSinGPRS.Location = New Point(144, 305)
        Me.txttrnsMinutosSinGPRS.Name = "txttrnsMinutosSinGPRS"
        Me.txttrnsMinutosSinGPRS.Size = New Size(69, 20)
        Me.txttrnsMinutosSinGPRS.TabIndex = 93
        '
        'txttrnsPUK
        '
        Me.txttrnsPUK.Location = New Point(169, 19)
        Me.txttrnsPUK.Name = "txttrnsPUK"
        Me.txttrnsPUK.Size = New Size(71, 20)
        Me.txttrnsPUK.TabIndex = 11
        '
        'lbltrnsPuertoGPRS
        '
        Me.lbltrnsPuertoGPRS.AutoSize = True
        Me.lbltrnsPuertoGPRS.Location = New Point(22, 197)
        Me.lbltrnsPuertoGPRS.Name = "lbltrnsPuertoGPRS"
        Me.lbltrnsPuertoGPRS.Size = New Size(74, 13)
        Me.lbltrnsPuertoGPRS.TabIndex = 77
        Me.lbltrnsPuertoGPRS.Text = "Puerto GPRS:"
        '
        'txttrnsDNS2_2
        '
        Me.txttrnsDNS2_2.Location = New Point(140, 275)
        Me.txttrnsDNS2_2.Name = "txttrnsDNS2_2"
        Me.txttrnsDNS2_2.Size = New Size(32, 20)
        Me.txttrnsDNS2_2.TabIndex = 88
        Me.txttrnsDNS2_2.TextAlign = HorizontalAlignment.Center
        '
        'txttrnsPuertoGPRS
        '
        Me.txttrnsPuertoGPRS.Location = New Point(104, 194)
        Me.txttrnsPuertoGPRS.Name = "txttrnsPuertoGPRS"
        Me.txttrnsPuertoGPRS.Size = New Size(138, 20)
        Me.txttrnsPuertoGPRS.TabIndex = 78
        '
        'lbltrnsModoConexionGPRS
        '
        Me.lbltrnsModoConexionGPRS.AutoSize = True
        Me.lbltrnsModoConexionGPRS.Location = New Point(23, 53)
        Me.lbltrnsModoConexionGPRS.Name = "lbltrnsModoConexionGPRS"
        Me.lbltrnsModoConexionGPRS.Size = New Size(117, 13)
        Me.lbltrnsModoConexionGPRS.TabIndex = 67
        Me.lbltrnsModoConexionGPRS.Text = "Modo Conexión GPRS:"
        '
        'txttrnsClaveGPRS
        '
        Me.txttrnsClaveGPRS.Location = New Point(104, 165)
        Me.txttrnsClaveGPRS.Name = "txttrnsClaveGPRS"
        Me.txttrnsClaveGPRS.Size = New Size(138, 20)
        Me.txttrnsClaveGPRS.TabIndex = 76
        '
        'txttrnsDNS2_1
        '
        Me.txttrnsDNS2_1.Location = New Point(104, 275)
        Me.txttrnsDNS2_1.Name = "txttrnsDNS2_1"
        Me.txttrnsDNS2_1.Size = New Size(32, 20)
        Me.txttrnsDNS2_1.TabIndex = 87
        Me.txttrnsDNS2_1.TextAlign = HorizontalAlignment.Center
        '
        'lbltrnsDireccionGPRS
        '
        Me.lbltrnsDireccionGPRS.AutoSize = True
        Me.lbltrnsDireccionGPRS.Location = New Point(22, 225)
        Me.lbltrnsDireccionGPRS.Name = "lbltrnsDireccionGPRS"
        Me.lbltrnsDireccionGPRS.Size = New Size(59, 13)
        Me.lbltrnsDireccionGPRS.TabIndex = 79
        Me.lbltrnsDireccionGPRS.Text = "Dir. GPRS:"
        '
        'cmbtrnsModoGPRS
        '
        Me.cmbtrnsModoGPRS.DropDownStyle = ComboBoxStyle.DropDownList
        Me.cmbtrnsModoGPRS.FormattingEnabled = True
        Me.cmbtrnsModoGPRS.Items.AddRange(New Object() {"Cliente", "Servidor"})
        Me.cmbtrnsModoGPRS.Location = New Point(144, 49)
        Me.cmbtrnsModoGPRS.Name = "cmbtrnsModoGPRS"
        Me.cmbtrnsModoGPRS.Size = New Size(98, 21)
        Me.cmbtrnsModoGPRS.TabIndex = 68
        '
        'lbltrnsClaveGPRS
        '
        Me.lbltrnsClaveGPRS.AutoSize = True
        Me.lbltrnsClaveGPRS.Location = New Point(22, 168)
        Me.lbltrnsClaveGPRS.Name = "lbltrnsClaveGPRS"
        Me.lbltrnsClaveGPRS.Size = New Size(70, 13)
        Me.lbltrnsClaveGPRS.TabIndex = 75
        Me.lbltrnsClaveGPRS.Text = "Clave GPRS:"
        '
        'lbltrnsDNS2
        '
        Me.lbltrnsDNS2.AutoSize = True
        Me.lbltrnsDNS2.Location = New Point(22, 278)
        Me.lbltrnsDNS2.Name = "lbltrnsDNS2"
        Me.lbltrnsDNS2.Size = New Size(42, 13)
        Me.lbltrnsDNS2.TabIndex = 86
        Me.lbltrnsDNS2.Text = "DNS 2:"
        '
        'txttrnsDireccionGPRS
        '
        Me.txttrnsDireccionGPRS.Location = New Point(104, 222)
        Me.txttrnsDireccionGPRS.Name = "txttrnsDireccionGPRS"
        Me.txttrnsDireccionGPRS.Size = New Size(138, 20)
        Me.txttrnsDireccionGPRS.TabIndex = 80
        '
        'lbltrnsTipoGPRS
        '
        Me.lbltrnsTipoGPRS.AutoSize = True
        Me.lbltrnsTipoGPRS.Location = New Point(22, 81)
        Me.lbltrnsTipoGPRS.Name = "lbltrnsTipoGPRS"
        Me.lbltrnsTipoGPRS.Size = New Size(111, 13)
        Me.lbltrnsTipoGPRS.TabIndex = 69
        Me.lbltrnsTipoGPRS.Text = "Tipo Conexión GPRS:"
        '
        'txttrnsUsuarioGPRS
        '
        Me.txttrnsUsuarioGPRS.Location = New Point(104, 136)
        Me.txttrnsUsuarioGPRS.Name = "txttrnsUsuarioGPRS"
        Me.txttrnsUsuarioGPRS.Size = New Size(138, 20)
        Me.txttrnsUsuarioGPRS.TabIndex = 74
        '
        'txttrnsDNS1_4
        '
        Me.txttrnsDNS1_4.Location = New Point(210, 248)
        Me.txttrnsDNS1_4.Name = "txttrnsDNS1_4"
        Me.txttrnsDNS1_4.Size = New Size(32, 20)
        Me.txttrnsDNS1_4.TabIndex = 85
        Me.txttrnsDNS1_4.TextAlign = HorizontalAlignment.Center
        '
        'lbltrnsDNS1
        '
        Me.lbltrnsDNS1.AutoSize = True
        Me.lbltrnsDNS1.Location = New Point(22, 251)
        Me.lbltrnsDNS1.Name = "lbltrnsDNS1"
        Me.lbltrnsDNS1.Size = New Size(42, 13)
        Me.lbltrnsDNS1.TabIndex = 81
        Me.lbltrnsDNS1.Text = "DNS 1:"
        '
        'cmbtrnsTipoGPRS
        '
        Me.cmbtrnsTipoGPRS.DropDownStyle = ComboBoxStyle.DropDownList
        Me.cmbtrnsTipoGPRS.FormattingEnabled = True
        Me.cmbtrnsTipoGPRS.Items.AddRange(New Object() {"TCP", "UDP"})
        Me.cmbtrnsTipoGPRS.Location = New Point(144, 77)
        Me.cmbtrnsTipoGPRS.Name = "cmbtrnsTipoGPRS"
        Me.cmbtrnsTipoGPRS.Size = New Size(98, 21)
        Me.cmbtrnsTipoGPRS.TabIndex = 70
        '
        'lbltrnsUsuarioGPRS
        '
        Me.lbltrnsUsuarioGPRS.AutoSize = True
        Me.lbltrnsUsuarioGPRS.Location = New Point(23, 139)
        Me.lbltrnsUsuarioGPRS.Name = "lbltrnsUsuarioGPRS"
        Me.lbltrnsUsuarioGPRS.Size = New Size(79, 13)
        Me.lbltrnsUsuarioGPRS.TabIndex = 73
        Me.lbltrnsUsuarioGPRS.Text = "Usuario GPRS:"
        '
        'txttrnsDNS1_3
        '
        Me.txttrnsDNS1_3.Location = New Point(175, 248)
        Me.txttrnsDNS1_3.Name = "txttrnsDNS1_3"
        Me.txttrnsDNS1_3.Size = New Size(32, 20)
        Me.txttrnsDNS1_3.TabIndex = 84
        Me.txttrnsDNS1_3.TextAlign = HorizontalAlignment.Center
        '
        'txttrnsDNS1_1
        '
        Me.txttrnsDNS1_1.Location = New Point(104, 248)
        Me.txttrnsDNS1_1.Name = "txttrnsDNS1_1"
        Me.txttrnsDNS1_1.Size = New Size(32, 20)
        Me.txttrnsDNS1_1.TabIndex = 82
        Me.txttrnsDNS1_1.TextAlign = HorizontalAlignment.Center
        '
        'lbltrnsAPN
        '
        Me.lbltrnsAPN.AutoSize = True
        Me.lbltrnsAPN.Location = New Point(22, 110)
        Me.lbltrnsAPN.Name = "lbltrnsAPN"
        Me.lbltrnsAPN.Size = New Size(32, 13)
        Me.lbltrnsAPN.TabIndex = 71
        Me.lbltrnsAPN.Text = "APN:"
        '
        'txttrnsAPN
        '
        Me.txttrnsAPN.Location = New Point(77, 107)
        Me.txttrnsAPN.Name = "txttrnsAPN"
        Me.txttrnsAPN.Size = New Size(165, 20)
        Me.txttrnsAPN.TabIndex = 72
        '
        'txttrnsDNS1_2
        '
        Me.txttrnsDNS1_2.Location = New Point(140, 248)
        Me.txttrnsDNS1_2.Name = "txttrnsDNS1_2"
        Me.txttrnsDNS1_2.Size = New Size(32, 20)
        Me.txttrnsDNS1_2.TabIndex = 83
        Me.txttrnsDNS1_2.TextAlign = HorizontalAlignment.Center
        '
        'lbltrnsMinutossinGPRS
        '
        Me.lbltrnsMinutossinGPRS.AutoSize = True
        Me.lbltrnsMinutossinGPRS.Location = New Point(22, 308)
        Me.lbltrnsMinutossinGPRS.Name = "lbltrnsMinutossinGPRS"
        Me.lbltrnsMinutossinGPRS.Size = New Size(125, 13)
        Me.lbltrnsMinutossinGPRS.TabIndex = 92
        Me.lbltrnsMinutossinGPRS.Text = "RESET GSM sin GPRS: "
        '
        'TabPage54
        '
        TabPage54.BackColor = Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(240, Byte), Integer))
        TabPage54.Controls.Add(Me.txttrnsMaxIridiumdia)
        TabPage54.Controls.Add(Me.lbltrnsPuertoIridium)
        TabPage54.Controls.Add(Me.txttrnsMinResetIridium)
        TabPage54.Controls.Add(Me.lbltrnsMaxIridiumdia)
        TabPage54.Controls.Add(Me.cmbtrnsPuertoIridium)
        TabPage54.Controls.Add(Me.lbltrnsMinResetIridium)
        TabPage54.Controls.Add(Me.lbltrnsMinResetIridiummin)
        TabPage54.Location = New Point(4, 22)
        TabPage54.Name = "TabPage54"
        TabPage54.Padding = New Padding(3)
        TabPage54.Size = New Size(683, 469)
        TabPage54.TabIndex = 3
        TabPage54.Text = "  Iridium  "
        '
        'txttrnsMaxIridiumdia
        '
        Me.txttrnsMaxIridiumdia.Location = New Point(128, 78)
        Me.txttrnsMaxIridiumdia.Name = "txttrnsMaxIridiumdia"
        Me.txttrnsMaxIridiumdia.Size = New Size(38, 20)
        Me.txttrnsMaxIridiumdia.TabIndex = 3
        '
        'lbltrnsPuertoIridium
        '
        Me.lbltrnsPuertoIridium.AutoSize = True
        Me.lbltrnsPuertoIridium.Location = New Point(22, 22)
        Me.lbltrnsPuertoIridium.Name = "lbltrnsPuertoIridium"
        Me.lbltrnsPuertoIridium.Size = New Size(44, 13)
        Me.lbltrnsPuertoIridium.TabIndex = 0
        Me.lbltrnsPuertoIridium.Text = "Puerto :"
        '
        'txttrnsMinResetIridium
        '
        Me.txttrnsMinResetIridium.Location = New Point(128, 48)
        Me.txttrnsMinResetIridium.Name = "txttrnsMinResetIridium"
        Me.txttrnsMinResetIridium.Size = New Size(38, 20)
        Me.txttrnsMinResetIridium.TabIndex = 2
        '
        'lbltrnsMaxIridiumdia
        '
        Me.lbltrnsMaxIridiumdia.AutoSize = True
        Me.lbltrnsMaxIridiumdia.Location = New Point(22, 83)
        Me.lbltrnsMaxIridiumdia.Name = "lbltrnsMaxIridiumdia"
        Me.lbltrnsMaxIridiumdia.Size = New Size(102, 13)
        Me.lbltrnsMaxIridiumdia.TabIndex = 0
        Me.lbltrnsMaxIridiumdia.Text = "Máx. mensajes/dia :"
        '
        'cmbtrnsPuertoIridium
        '
        Me.cmbtrnsPuertoIridium.DropDownStyle = ComboBoxStyle.DropDownList
        Me.cmbtrnsPuertoIridium.FormattingEnabled = True
        Me.cmbtrnsPuertoIridium.Items.AddRange(New Object() {"RS485A", "RS485B", "RS232B"})
        Me.cmbtrnsPuertoIridium.Location = New Point(84, 17)
        Me.cmbtrnsPuertoIridium.Name = "cmbtrnsPuertoIridium"
        Me.cmbtrnsPuertoIridium.Size = New Size(106, 21)
        Me.cmbtrnsPuertoIridium.TabIndex = 1
        '
        'lbltrnsMinResetIridium
        '
        Me.lbltrnsMinResetIridium.AutoSize = True
        Me.lbltrnsMinResetIridium.Location = New Point(21, 52)
        Me.lbltrnsMinResetIridium.Name = "lbltrnsMinResetIridium"
        Me.lbltrnsMinResetIridium.Size = New Size(109, 13)
        Me.lbltrnsMinResetIridium.TabIndex = 0
        Me.lbltrnsMinResetIridium.Text = "Reset sin registro red:"
        '
        'lbltrnsMinResetIridiummin
        '
        Me.lbltrnsMinResetIridiummin.AutoSize = True
        Me.lbltrnsMinResetIridiummin.Location = New Point(168, 52)
        Me.lbltrnsMinResetIridiummin.Name = "lbltrnsMinResetIridiummin"
        Me.lbltrnsMinResetIridiummin.Size = New Size(26, 13)
        Me.lbltrnsMinResetIridiummin.TabIndex = 0
        Me.lbltrnsMinResetIridiummin.Text = "min."
        '
        'TabPage55
        '
        TabPage55.BackColor = Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(240, Byte), Integer))
        TabPage55.Controls.Add(Me.cmbtrnsMesAtraso)
        TabPage55.Controls.Add(Me.lbltrnsmaxOnGPS)
        TabPage55.Controls.Add(Me.cmbtrnsMesAdelanto)
        TabPage55.Controls.Add(Me.txttrnsMinutosOnGPS)
        TabPage55.Controls.Add(Me.Label252)
        TabPage55.Controls.Add(Me.lbltrnsMinutosOFFgps)
        TabPage55.Controls.Add(Me.Label251)
        TabPage55.Controls.Add(Me.txttrnsMinutosOffGPS)
        TabPage55.Controls.Add(Me.txttrnsDesvioMinutos)
        TabPage55.Controls.Add(Me.lbltrnsCantidadSatelites)
        TabPage55.Controls.Add(Me.txttrnsDesvioHoras)
        TabPage55.Controls.Add(Me.txttrnsCantidadSatelites)
        TabPage55.Controls.Add(Me.cmbtrnsSignoDesvio)
        TabPage55.Controls.Add(Me.lbltrnsCalidadMinimagps)
        TabPage55.Controls.Add(Me.Label8)
        TabPage55.Controls.Add(Me.txttrnsCalidadMinimagps)
        TabPage55.Controls.Add(Me.lbltrnsDesvioHorario)
        TabPage55.Controls.Add(Me.lbltrnsMesAdelantoHora)
        TabPage55.Controls.Add(Me.lbltrnsMesAtrasoHora)
        TabPage55.Location = New Point(4, 22)
        TabPage55.Name = "TabPage55"
        TabPage55.Padding = New Padding(3)
        TabPage55.Size = New Size(683, 469)
        TabPage55.TabIndex = 4
        TabPage55.Text = "     GPS     "
        '
        'cmbtrnsMesAtraso
        '
        Me.cmbtrnsMesAtraso.DropDownStyle = ComboBoxStyle.DropDownList
        Me.cmbtrnsMesAtraso.FormattingEnabled = True
        Me.cmbtrnsMesAtraso.Items.AddRange(New Object() {"Ninguno", "Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"})
        Me.cmbtrnsMesAtraso.Location = New Point(141, 181)
        Me.cmbtrnsMesAtraso.Name = "cmbtrnsMesAtraso"
        Me.cmbtrnsMesAtraso.Size = New Size(113, 21)
        Me.cmbtrnsMesAtraso.TabIndex = 103
        '
        'lbltrnsmaxOnGPS
        '
        Me.lbltrnsmaxOnGPS.AutoSize = True
        Me.lbltrnsmaxOnGPS.Location = New Point(22, 22)
        Me.lbltrnsmaxOnGPS.Name = "lbltrnsmaxOnGPS"
        Me.lbltrnsmaxOnGPS.Size = New Size(54, 13)
        Me.lbltrnsmaxOnGPS.TabIndex = 35
        Me.lbltrnsmaxOnGPS.Text = "ON GPS :"
        '
        'cmbtrnsMesAdelanto
        '
        Me.cmbtrnsMesAdelanto.DropDownStyle = ComboBoxStyle.DropDownList
        Me.cmbtrnsMesAdelanto.FormattingEnabled = True
        Me.cmbtrnsMesAdelanto.Items.AddRange(New Object() {"Ninguno", "Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"})
        Me.cmbtrnsMesAdelanto.Location = New Point(141, 154)
        Me.cmbtrnsMesAdelanto.Name = "cmbtrnsMesAdelanto"
        Me.cmbtrnsMesAdelanto.Size = New Size(112, 21)
        Me.cmbtrnsMesAdelanto.TabIndex = 102
        '
        'txttrnsMinutosOnGPS
        '
        Me.txttrnsMinutosOnGPS.Location = New Point(83, 19)
        Me.txttrnsMinutosOnGPS.Name = "txttrnsMinutosOnGPS"
        Me.txttrnsMinutosOnGPS.Size = New Size(59, 20)
        Me.txttrnsMinutosOnGPS.TabIndex = 36
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Location = New Point(148, 46)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New Size(26, 13)
        Me.Label252.TabIndex = 100
        Me.Label252.Text = "min."
        '
        'lbltrnsMinutosOFFgps
        '
        Me.lbltrnsMinutosOFFgps.AutoSize = True
        Me.lbltrnsMinutosOFFgps.Location = New Point(22, 49)
        Me.lbltrnsMinutosOFFgps.Name = "lbltrnsMinutosOFFgps"
        Me.lbltrnsMinutosOFFgps.Size = New Size(58, 13)
        Me.lbltrnsMinutosOFFgps.TabIndex = 52
        Me.lbltrnsMinutosOFFgps.Text = "OFF GPS :"
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Location = New Point(148, 27)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New Size(26, 13)
        Me.Label251.TabIndex = 100
        Me.Label251.Text = "min."
        '
        'txttrnsMinutosOffGPS
        '
        Me.txttrnsMinutosOffGPS.Location = New Point(83, 43)
        Me.txttrnsMinutosOffGPS.Name = "txttrnsMinutosOffGPS"
        Me.txttrnsMinutosOffGPS.Size = New Size(59, 20)
        Me.txttrnsMinutosOffGPS.TabIndex = 53
        '
        'txttrnsDesvioMinutos
        '
        Me.txttrnsDesvioMinutos.Location = New Point(220, 128)
        Me.txttrnsDesvioMinutos.Name = "txttrnsDesvioMinutos"
        Me.txttrnsDesvioMinutos.Size = New Size(30, 20)
        Me.txttrnsDesvioMinutos.TabIndex = 64
        '
        'lbltrnsCantidadSatelites
        '
        Me.lbltrnsCantidadSatelites.AutoSize = True
        Me.lbltrnsCantidadSatelites.Location = New Point(21, 76)
        Me.lbltrnsCantidadSatelites.Name = "lbltrnsCantidadSatelites"
        Me.lbltrnsCantidadSatelites.Size = New Size(95, 13)
        Me.lbltrnsCantidadSatelites.TabIndex = 54
        Me.lbltrnsCantidadSatelites.Text = "Cantidad Satélites:"
        '
        'txttrnsDesvioHoras
        '
        Me.txttrnsDesvioHoras.Location = New Point(180, 128)
        Me.txttrnsDesvioHoras.Name = "txttrnsDesvioHoras"
        Me.txttrnsDesvioHoras.Size = New Size(30, 20)
        Me.txttrnsDesvioHoras.TabIndex = 63
        '
        'txttrnsCantidadSatelites
        '
        Me.txttrnsCantidadSatelites.Location = New Point(141, 73)
        Me.txttrnsCantidadSatelites.Name = "txttrnsCantidadSatelites"
        Me.txttrnsCantidadSatelites.Size = New Size(70, 20)
        Me.txttrnsCantidadSatelites.TabIndex = 55
        '
        'cmbtrnsSignoDesvio
        '
        Me.cmbtrnsSignoDesvio.DropDownStyle = ComboBoxStyle.DropDownList
        Me.cmbtrnsSignoDesvio.FormattingEnabled = True
        Me.cmbtrnsSignoDesvio.Items.AddRange(New Object() {"+", "-"})
        Me.cmbtrnsSignoDesvio.Location = New Point(141, 127)
        Me.cmbtrnsSignoDesvio.Name = "cmbtrnsSignoDesvio"
        Me.cmbtrnsSignoDesvio.Size = New Size(33, 21)
        Me.cmbtrnsSignoDesvio.TabIndex = 66
        '
        'lbltrnsCalidadMinimagps
        '
        Me.lbltrnsCalidadMinimagps.AutoSize = True
        Me.lbltrnsCalidadMinimagps.Location = New Point(21, 103)
        Me.lbltrnsCalidadMinimagps.Name = "lbltrnsCalidadMinimagps"
        Me.lbltrnsCalidadMinimagps.Size = New Size(108, 13)
        Me.lbltrnsCalidadMinimagps.TabIndex = 56
        Me.lbltrnsCalidadMinimagps.Text = "Calidad Mínima GPS:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New Point(211, 130)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New Size(10, 13)
        Me.Label8.TabIndex = 65
        Me.Label8.Text = ":"
        '
        'txttrnsCalidadMinimagps
        '
        Me.txttrnsCalidadMinimagps.Location = New Point(141, 100)
        Me.txttrnsCalidadMinimagps.Name = "txttrnsCalidadMinimagps"
        Me.txttrnsCalidadMinimagps.Size = New Size(70, 20)
        Me.txttrnsCalidadMinimagps.TabIndex = 57
        '
        'lbltrnsDesvioHorario
        '
        Me.lbltrnsDesvioHorario.AutoSize = True
        Me.lbltrnsDesvioHorario.Location = New Point(21, 130)
        Me.lbltrnsDesvioHorario.Name = "lbltrnsDesvioHorario"
        Me.lbltrnsDesvioHorario.Size = New Size(82, 13)
        Me.lbltrnsDesvioHorario.TabIndex = 62
        Me.lbltrnsDesvioHorario.Text = "Desvío Horario:"
        '
        'lbltrnsMesAdelantoHora
        '
        Me.lbltrnsMesAdelantoHora.AutoSize = True
        Me.lbltrnsMesAdelantoHora.Location = New Point(21, 157)
        Me.lbltrnsMesAdelantoHora.Name = "lbltrnsMesAdelantoHora"
        Me.lbltrnsMesAdelantoHora.Size = New Size(101, 13)
        Me.lbltrnsMesAdelantoHora.TabIndex = 58
        Me.lbltrnsMesAdelantoHora.Text = "Mes Adelanto Hora:"
        '
        'lbltrnsMesAtrasoHora
        '
        Me.lbltrnsMesAtrasoHora.AutoSize = True
        Me.lbltrnsMesAtrasoHora.Location = New Point(22, 184)
        Me.lbltrnsMesAtrasoHora.Name = "lbltrnsMesAtrasoHora"
        Me.lbltrnsMesAtrasoHora.Size = New Size(89, 13)
        Me.lbltrnsMesAtrasoHora.TabIndex = 60
        Me.lbltrnsMesAtrasoHora.Text = "Mes Atraso Hora:"
        '
        'btnSalvarFicheroTRNS
        '
        Me.btnSalvarFicheroTRNS.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.btnSalvarFicheroTRNS.FlatAppearance.BorderColor = Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnSalvarFicheroTRNS.FlatAppearance.MouseDownBackColor = Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnSalvarFicheroTRNS.FlatAppearance.MouseOverBackColor = Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSalvarFicheroTRNS.FlatStyle = FlatStyle.Flat
        Me.btnSalvarFicheroTRNS.ForeColor = Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnSalvarFicheroTRNS.Location = New Point(754, 569)
        Me.btnSalvarFicheroTRNS.Name = "btnSalvarFicheroTRNS"
        Me.btnSalvarFicheroTRNS.Size = New Size(116, 28)
        Me.btnSalvarFicheroTRNS.TabIndex = 2
        Me.btnSalvarFicheroTRNS.Text = "Guardar fichero"
        Me.btnSalvarFicheroTRNS.UseVisualStyleBackColor = True
        '
        'GroupBox56
        '
        Me.GroupBox56.Controls.Add(Me.gboxtrnsAbiertoSalida3)
        Me.GroupBox56.Location = New Point(13, 388)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Size = New Size(257, 127)
        Me.GroupBox56.TabIndex = 110
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = "  Estado salidas externas  :"
        '
        'gboxtrnsAbiertoSalida3
        '
        Me.gboxtrnsAbiertoSalida3.Controls.Add(Me.TabPage40)
        Me.gboxtrnsAbiertoSalida3.Controls.Add(Me.TabPage41)
        Me.gboxtrnsAbiertoSalida3.Controls.Add(Me.TabPage44)
        Me.gboxtrnsAbiertoSalida3.Location = New Point(10, 19)
        Me.gboxtrnsAbiertoSalida3.Name = "gboxtrnsAbiertoSalida3"
        Me.gboxtrnsAbiertoSalida3.SelectedIndex = 0
        Me.gboxtrnsAbiertoSalida3.Size = New Size(235, 93)
        Me.gboxtrnsAbiertoSalida3.TabIndex = 0
        '
        'TabPage40
        '
        Me.TabPage40.Controls.Add(Me.txttrnsTmpSalida1)
        Me.TabPage40.Controls.Add(Me.lbltrnsTmpSalida1seg)
        Me.TabPage40.Controls.Add(Me.rbntrnsAbiertoSalida1)
        Me.TabPage40.Controls.Add(Me.lbltrnsTmpSalida1)
        Me.TabPage40.Controls.Add(Me.rbntrnsCerradoSalida1)
        Me.TabPage40.Location = New Point(4, 22)
        Me.TabPage40.Name = "TabPage40"
        Me.TabPage40.Padding = New Padding(3)
        Me.TabPage40.Size = New Size(227, 67)
        Me.TabPage40.TabIndex = 0
        Me.TabPage40.Text = "Salida 1"
        Me.TabPage40.UseVisualStyleBackColor = True
        '
        'txttrnsTmpSalida1
        '
        Me.txttrnsTmpSalida1.Location = New Point(101, 37)
        Me.txttrnsTmpSalida1.Mask = "999,9"
        Me.txttrnsTmpSalida1.Name = "txttrnsTmpSalida1"
        Me.txttrnsTmpSalida1.Size = New Size(45, 20)
        Me.txttrnsTmpSalida1.TabIndex = 109
        Me.txttrnsTmpSalida1.TextAlign = HorizontalAlignment.Center
        '
        'lbltrnsTmpSalida1seg
        '
        Me.lbltrnsTmpSalida1seg.AutoSize = True
        Me.lbltrnsTmpSalida1seg.Location = New Point(149, 40)
        Me.lbltrnsTmpSalida1seg.Name = "lbltrnsTmpSalida1seg"
        Me.lbltrnsTmpSalida1seg.Size = New Size(64, 13)
        Me.lbltrnsTmpSalida1seg.TabIndex = 107
        Me.lbltrnsTmpSalida1seg.Text = "(XXX,X seg)"
        '
        'rbntrnsAbiertoSalida1
        '
        Me.rbntrnsAbiertoSalida1.AutoSize = True
        Me.rbntrnsAbiertoSalida1.Location = New Point(17, 12)
        Me.rbntrnsAbiertoSalida1.Name = "rbntrnsAbiertoSalida1"
        Me.rbntrnsAbiertoSalida1.Size = New Size(58, 17)
        Me.rbntrnsAbiertoSalida1.TabIndex = 105
        Me.rbntrnsAbiertoSalida1.TabStop = True
        Me.rbntrnsAbiertoSalida1.Text = "Abierto"
        Me.rbntrnsAbiertoSalida1.UseVisualStyleBackColor = True
        '
        'lbltrnsTmpSalida1
        '
        Me.lbltrnsTmpSalida1.AutoSize = True
        Me.lbltrnsTmpSalida1.Location = New Point(12, 40)
        Me.lbltrnsTmpSalida1.Name = "lbltrnsTmpSalida1"
        Me.lbltrnsTmpSalida1.Size = New Size(89, 13)
        Me.lbltrnsTmpSalida1.TabIndex = 108
        Me.lbltrnsTmpSalida1.Text = "Tmp. activación :"
        '
        'rbntrnsCerradoSalida1
        '
        Me.rbntrnsCerradoSalida1.AutoSize = True
        Me.rbntrnsCerradoSalida1.Location = New Point(81, 12)
        Me.rbntrnsCerradoSalida1.Name = "rbntrnsCerradoSalida1"
        Me.rbntrnsCerradoSalida1.Size = New Size(62, 17)
        Me.rbntrnsCerradoSalida1.TabIndex = 106
        Me.rbntrnsCerradoSalida1.TabStop = True
        Me.rbntrnsCerradoSalida1.Text = "Cerrado"
        Me.rbntrnsCerradoSalida1.UseVisualStyleBackColor = True
        '
        'TabPage41
        '
        Me.TabPage41.Controls.Add(Me.txttrnsTmpSalida2)
        Me.TabPage41.Controls.Add(Me.lbltrnsTmpSalida2seg)
        Me.TabPage41.Controls.Add(Me.rbntrnsAbiertoSalida2)
        Me.TabPage41.Controls.Add(Me.lbltrnsTmpSalida2)
        Me.TabPage41.Controls.Add(Me.rbntrnsCerradoSalida2)
        Me.TabPage41.Location = New Point(4, 22)
        Me.TabPage41.Name = "TabPage41"
        Me.TabPage41.Padding = New Padding(3)
        Me.TabPage41.Size = New Size(227, 67)
        Me.TabPage41.TabIndex = 1
        Me.TabPage41.Text = "Salida 2"
        Me.TabPage41.UseVisualStyleBackColor = True
        '
        'txttrnsTmpSalida2
        '
        Me.txttrnsTmpSalida2.Location = New Point(101, 37)
        Me.txttrnsTmpSalida2.Mask = "999,9"
        Me.txttrnsTmpSalida2.Name = "txttrnsTmpSalida2"
        Me.txttrnsTmpSalida2.Size = New Size(45, 20)
        Me.txttrnsTmpSalida2.TabIndex = 109
        Me.txttrnsTmpSalida2.TextAlign = HorizontalAlignment.Center
        '
        'lbltrnsTmpSalida2seg
        '
        Me.lbltrnsTmpSalida2seg.AutoSize = True
        Me.lbltrnsTmpSalida2seg.Location = New Point(149, 40)
        Me.lbltrnsTmpSalida2seg.Name = "lbltrnsTmpSalida2seg"
        Me.lbltrnsTmpSalida2seg.Size = New Size(64, 13)
        Me.lbltrnsTmpSalida2seg.TabIndex = 107
        Me.lbltrnsTmpSalida2seg.Text = "(XXX,X seg)"
        '
        'rbntrnsAbiertoSalida2
        '
        Me.rbntrnsAbiertoSalida2.AutoSize = True
        Me.rbntrnsAbiertoSalida2.Location = New Point(17, 12)
        Me.rbntrnsAbiertoSalida2.Name = "rbntrnsAbiertoSalida2"
        Me.rbntrnsAbiertoSalida2.Size = New Size(58, 17)
        Me.rbntrnsAbiertoSalida2.TabIndex = 105
        Me.rbntrnsAbiertoSalida2.TabStop = True
        Me.rbntrnsAbiertoSalida2.Text = "Abierto"
        Me.rbntrnsAbiertoSalida2.UseVisualStyleBackColor = True
        '
        'lbltrnsTmpSalida2
        '
        Me.lbltrnsTmpSalida2.AutoSize = True
        Me.lbltrnsTmpSalida2.Location = New Point(12, 40)
        Me.lbltrnsTmpSalida2.Name = "lbltrnsTmpSalida2"
        Me.lbltrnsTmpSalida2.Size = New Size(89, 13)
        Me.lbltrnsTmpSalida2.TabIndex = 108
        Me.lbltrnsTmpSalida2.Text = "Tmp. activación :"
        '
        'rbntrnsCerradoSalida2
        '
        Me.rbntrnsCerradoSalida2.AutoSize = True
        Me.rbntrnsCerradoSalida2.Location = New Point(81, 12)
        Me.rbntrnsCerradoSalida2.Name = "rbntrnsCerradoSalida2"
        Me.rbntrnsCerradoSalida2.Size = New Size(62, 17)
        Me.rbntrnsCerradoSalida2.TabIndex = 106
        Me.rbntrnsCerradoSalida2.TabStop = True
        Me.rbntrnsCerradoSalida2.Text = "Cerrado"
        Me.rbntrnsCerradoSalida2.UseVisualStyleBackColor = True
        '
        'TabPage44
        '
        Me.TabPage44.Controls.Add(Me.txttrnsTmpSalida3)
        Me.TabPage44.Controls.Add(Me.lbltrnsTmpSalida3seg)
        Me.TabPage44.Controls.Add(Me.rbntrnsAbiertoSalida3)
        Me.TabPage44.Controls.Add(Me.lbltrnsTmpSalida3)
        Me.TabPage44.Controls.Add(Me.rbntrnsCerradoSalida3)
        Me.TabPage44.Location = New Point(4, 22)
        Me.TabPage44.Name = "TabPage44"
        Me.TabPage44.Padding = New Padding(3)
        Me.TabPage44.Size = New Size(227, 67)
        Me.TabPage44.TabIndex = 2
        Me.TabPage44.Text = "Salida 3"
        Me.TabPage44.UseVisualStyleBackColor = True
        '
        'txttrnsTmpSalida3
        '
        Me.txttrnsTmpSalida3.Location = New Point(101, 37)
        Me.txttrnsTmpSalida3.Mask = "999,9"
        Me.txttrnsTmpSalida3.Name = "txttrnsTmpSalida3"
        Me.txttrnsTmpSalida3.Size = New Size(45, 20)
        Me.txttrnsTmpSalida3.TabIndex = 109
        Me.txttrnsTmpSalida3.TextAlign = HorizontalAlignment.Center
        '
        'lbltrnsTmpSalida3seg
        '
        Me.lbltrnsTmpSalida3seg.AutoSize = True
        Me.lbltrnsTmpSalida3seg.Location = New Point(149, 40)
        Me.lbltrnsTmpSalida3seg.Name = "lbltrnsTmpSalida3seg"
        Me.lbltrnsTmpSalida3seg.Size = New Size(64, 13)
        Me.lbltrnsTmpSalida3seg.TabIndex = 107
        Me.lbltrnsTmpSalida3seg.Text = "(XXX,X seg)"
        '
        'rbntrnsAbiertoSalida3
        '
        Me.rbntrnsAbiertoSalida3.AutoSize = True
        Me.rbntrnsAbiertoSalida3.Location = New Point(17, 12)
        Me.rbntrnsAbiertoSalida3.Name = "rbntrnsAbiertoSalida3"
        Me.rbntrnsAbiertoSalida3.Size = New Size(58, 17)
        Me.rbntrnsAbiertoSalida3.TabIndex = 105
        Me.rbntrnsAbiertoSalida3.TabStop = True
        Me.rbntrnsAbiertoSalida3.Text = "Abierto"
        Me.rbntrnsAbiertoSalida3.UseVisualStyleBackColor = True
        '
        'lbltrnsTmpSalida3
        '
        Me.lbltrnsTmpSalida3.AutoSize = True
        Me.lbltrnsTmpSalida3.Location = New Point(12, 40)
        Me.lbltrnsTmpSalida3.Name = "lbltrnsTmpSalida3"
        Me.lbltrnsTmpSalida3.Size = New Size(89, 13)
        Me.lbltrnsTmpSalida3.TabIndex = 108
        Me.lbltrnsTmpSalida3.Text = "Tmp. activación :"
        '
        'rbntrnsCerradoSalida3
        '
        Me.rbntrnsCerradoSalida3.AutoSize = True
        Me.rbntrnsCerradoSalida3.Location = New Point(81, 12)
        Me.rbntrnsCerradoSalida3.Name = "rbntrnsCerradoSalida3"
        Me.rbntrnsCerradoSalida3.Size = New Size(62, 17)
        Me.rbntrnsCerradoSalida3.TabIndex = 106
        Me.rbntrnsCerradoSalida3.TabStop = True
        Me.rbntrnsCerradoSalida3.Text = "Cerrado"
        Me.rbntrnsCerradoSalida3.UseVisualStyleBackColor = True
        '
        'gboxtrnsExtraccionEthernet
        '
        Me.gboxtrnsExtraccionEthernet.Controls.Add(Me.chktrnsEthernetIridium)
        Me.gboxtrnsExtraccionEthernet.Controls.Add(Me.chktrnsEthernetSMS)
        Me.gboxtrnsExtraccionEthernet.Controls.Add(Me.chktrnsEthernetRS232B)
        Me.gboxtrnsExtraccionEthernet.Controls.Add(Me.chktrnsEthernetRS485B)
        Me.gboxtrnsExtraccionEthernet.Controls.Add(Me.chktrnsEthernetGPRS)
        Me.gboxtrnsExtraccionEthernet.Controls.Add(Me.chktrnsEthernetRS232A)
        Me.gboxtrnsExtraccionEthernet.Controls.Add(Me.chktrnsEthernetRS485A)
        Me.gboxtrnsExtraccionEthernet.Location = New Point(13, 525)
        Me.gboxtrnsExtraccionEthernet.Name = "gboxtrnsExtraccionEthernet"
        Me.gboxtrnsExtraccionEthernet.Size = New Size(178, 162)
        Me.gboxtrnsExtraccionEthernet.TabIndex = 96
        Me.gboxtrnsExtraccionEthernet.TabStop = False
        Me.gboxtrnsExtraccionEthernet.Text = "Extracción tramas Ethernet:"
        '
        'chktrnsEthernetIridium
        '
        Me.chktrnsEthernetIridium.AutoSize = True
        Me.chktrnsEthernetIridium.Location = New Point(14, 137)
        Me.chktrnsEthernetIridium.Name = "chktrnsEthernetIridium"
        Me.chktrnsEthernetIridium.Size = New Size(68, 17)
        Me.chktrnsEthernetIridium.TabIndex = 5
        Me.chktrnsEthernetIridium.Text = "IRIDIUM"
        Me.chktrnsEthernetIridium.UseVisualStyleBackColor = True
        '
        'chktrnsEthernetSMS
        '
        Me.chktrnsEthernetSMS.AutoSize = True
        Me.chktrnsEthernetSMS.Location = New Point(14, 117)
        Me.chktrnsEthernetSMS.Name = "chktrnsEthernetSMS"
        Me.chktrnsEthernetSMS.Size = New Size(49, 17)
        Me.chktrnsEthernetSMS.TabIndex = 4
        Me.chktrnsEthernetSMS.Text = "SMS"
        Me.chktrnsEthernetSMS.UseVisualStyleBackColor = True
        '
        'chktrnsEthernetRS232B
        '
        Me.chktrnsEthernetRS232B.AutoSize = True
        Me.chktrnsEthernetRS232B.Location = New Point(14, 97)
        Me.chktrnsEthernetRS232B.Name = "chktrnsEthernetRS232B"
        Me.chktrnsEthernetRS232B.Size = New Size(66, 17)
        Me.chktrnsEthernetRS232B.TabIndex = 4
        Me.chktrnsEthernetRS232B.Text = "RS232B"
        Me.chktrnsEthernetRS232B.UseVisualStyleBackColor = True
        '
        'chktrnsEthernetRS485B
        '
        Me.chktrnsEthernetRS485B.AutoSize = True
        Me.chktrnsEthernetRS485B.Location = New Point(14, 77)
        Me.chktrnsEthernetRS485B.Name = "chktrnsEthernetRS485B"
        Me.chktrnsEthernetRS485B.Size = New Size(66, 17)
        Me.chktrnsEthernetRS485B.TabIndex = 3
        Me.chktrnsEthernetRS485B.Text = "RS485B"
        Me.chktrnsEthernetRS485B.UseVisualStyleBackColor = True
        '
        'chktrnsEthernetGPRS
        '
        Me.chktrnsEthernetGPRS.AutoSize = True
        Me.chktrnsEthernetGPRS.Location = New Point(14, 57)
        Me.chktrnsEthernetGPRS.Name = "chktrnsEthernetGPRS"
        Me.chktrnsEthernetGPRS.Size = New Size(56, 17)
        Me.chktrnsEthernetGPRS.TabIndex = 2
        Me.chktrnsEthernetGPRS.Text = "GPRS"
        Me.chktrnsEthernetGPRS.UseVisualStyleBackColor = True
        '
        'chktrnsEthernetRS232A
        '
        Me.chktrnsEthernetRS232A.AutoSize = True
        Me.chktrnsEthernetRS232A.Location = New Point(14, 37)
        Me.chktrnsEthernetRS232A.Name = "chktrnsEthernetRS232A"
        Me.chktrnsEthernetRS232A.Size = New Size(66, 17)
        Me.chktrnsEthernetRS232A.TabIndex = 1
        Me.chktrnsEthernetRS232A.Text = "RS232A"
        Me.chktrnsEthernetRS232A.UseVisualStyleBackColor = True
        '
        'chktrnsEthernetRS485A
        '
        Me.chktrnsEthernetRS485A.AutoSize = True
        Me.chktrnsEthernetRS485A.Location = New Point(14, 17)
        Me.chktrnsEthernetRS485A.Name = "chktrnsEthernetRS485A"
        Me.chktrnsEthernetRS485A.Size = New Size(66, 17)
        Me.chktrnsEthernetRS485A.TabIndex = 0
        Me.chktrnsEthernetRS485A.Text = "RS485A"
        Me.chktrnsEthernetRS485A.UseVisualStyleBackColor = True
        '
        'txttrnsPassBaliza
        '
        Me.txttrnsPassBaliza.Location = New Point(122, 11)
        Me.txttrnsPassBaliza.Name = "txttrnsPassBaliza"
        Me.txttrnsPassBaliza.Size = New Size(98, 20)
        Me.txttrnsPassBaliza.TabIndex = 5
        '
        'gboxtrnsExtraccionTramasNMEA
        '
        Me.gboxtrnsExtraccionTramasNMEA.Controls.Add(Me.chktrnsNmeaIridium)
        Me.gboxtrnsExtraccionTramasNMEA.Controls.Add(Me.chktrnsNmeaSMS)
        Me.gboxtrnsExtraccionTramasNMEA.Controls.Add(Me.chktrnsNmeaRS232B)
        Me.gboxtrnsExtraccionTramasNMEA.Controls.Add(Me.chktrnsNmeaRS485B)
        Me.gboxtrnsExtraccionTramasNMEA.Controls.Add(Me.chktrnsNmeaGPRS)
        Me.gboxtrnsExtraccionTramasNMEA.Controls.Add(Me.chktrnsNmeaRS232A)
        Me.gboxtrnsExtraccionTramasNMEA.Controls.Add(Me.chktrnsNmeaRS485A)
        Me.gboxtrnsExtraccionTramasNMEA.Location = New Point(203, 525)
        Me.gboxtrnsExtraccionTramasNMEA.Name = "gboxtrnsExtraccionTramasNMEA"
        Me.gboxtrnsExtraccionTramasNMEA.Size = New Size(178, 162)
        Me.gboxtrnsExtraccionTramasNMEA.TabIndex = 97
        Me.gboxtrnsExtraccionTramasNMEA.TabStop = False
        Me.gboxtrnsExtraccionTramasNMEA.Text = "Extracción tramas NMEA:"
        '
        'chktrnsNmeaIridium
        '
        Me.chktrnsNmeaIridium.AutoSize = True
        Me.chktrnsNmeaIridium.Location = New Point(14, 137)
        Me.chktrnsNmeaIridium.Name = "chktrnsNmeaIridium"
        Me.chktrnsNmeaIridium.Size = New Size(68, 17)
        Me.chktrnsNmeaIridium.TabIndex = 5
        Me.chktrnsNmeaIridium.Text = "IRIDIUM"
        Me.chktrnsNmeaIridium.UseVisualStyleBackColor = True
        '
        'chktrnsNmeaSMS
        '
        Me.chktrnsNmeaSMS.AutoSize = True
        Me.chktrnsNmeaSMS.Location = New Point(14, 117)
        Me.chktrnsNmeaSMS.Name = "chktrnsNmeaSMS"
        Me.chktrnsNmeaSMS.Size = New Size(49, 17)
        Me.chktrnsNmeaSMS.TabIndex = 4
        Me.chktrnsNmeaSMS.Text = "SMS"
        Me.chktrnsNmeaSMS.UseVisualStyleBackColor = True
        '
        'chktrnsNmeaRS232B
        '
        Me.chktrnsNmeaRS232B.AutoSize = True
        Me.chktrnsNmeaRS232B.Location = New Point(14, 97)
        Me.chktrnsNmeaRS232B.Name = "chktrnsNmeaRS232B"
        Me.chktrnsNmeaRS232B.Size = New Size(66, 17)
        Me.chktrnsNmeaRS232B.TabIndex = 4
        Me.chktrnsNmeaRS232B.Text = "RS232B"
        Me.chktrnsNmeaRS232B.UseVisualStyleBackColor = True
        '
        'chktrnsNmeaRS485B
        '
        Me.chktrnsNmeaRS485B.AutoSize = True
        Me.chktrnsNmeaRS485B.Location = New Point(14, 77)
        Me.chktrnsNmeaRS485B.Name = "chktrnsNmeaRS485B"
        Me.chktrnsNmeaRS485B.Size = New Size(66, 17)
        Me.chktrnsNmeaRS485B.TabIndex = 3
        Me.chktrnsNmeaRS485B.Text = "RS485B"
        Me.chktrnsNmeaRS485B.UseVisualStyleBackColor = True
        '
        'chktrnsNmeaGPRS
        '
        Me.chktrnsNmeaGPRS.AutoSize = True
        Me.chktrnsNmeaGPRS.Location = New Point(14, 57)
        Me.chktrnsNmeaGPRS.Name = "chktrnsNmeaGPRS"
        Me.chktrnsNmeaGPRS.Size = New Size(56, 17)
        Me.chktrnsNmeaGPRS.TabIndex = 2
        Me.chktrnsNmeaGPRS.Text = "GPRS"
        Me.chktrnsNmeaGPRS.UseVisualStyleBackColor = True
        '
        'chktrnsNmeaRS232A
        '
        Me.chktrnsNmeaRS232A.AutoSize = True
        Me.chktrnsNmeaRS232A.Location = New Point(14, 37)
        Me.chktrnsNmeaRS232A.Name = "chktrnsNmeaRS232A"
        Me.chktrnsNmeaRS232A.Size = New Size(66, 17)
        Me.chktrnsNmeaRS232A.TabIndex = 1
        Me.chktrnsNmeaRS232A.Text = "RS232A"
        Me.chktrnsNmeaRS232A.UseVisualStyleBackColor = True
        '
        'chktrnsNmeaRS485A
        '
        Me.chktrnsNmeaRS485A.AutoSize = True
        Me.chktrnsNmeaRS485A.Location = New Point(14, 17)
        Me.chktrnsNmeaRS485A.Name = "chktrnsNmeaRS485A"
        Me.chktrnsNmeaRS485A.Size = New Size(66, 17)
        Me.chktrnsNmeaRS485A.TabIndex = 0
        Me.chktrnsNmeaRS485A.Text = "RS485A"
        Me.chktrnsNmeaRS485A.UseVisualStyleBackColor = True
        '
        'GroupBox55
        '
        Me.GroupBox55.Controls.Add(Me.TabControl5)
        Me.GroupBox55.Location = New Point(13, 248)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Size = New Size(256, 130)
        Me.GroupBox55.TabIndex = 109
        Me.GroupBox55.TabStop = False
        Me.GroupBox55.Text = "  Estado entradas externas  :"
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.TabPage42)
        Me.TabControl5.Controls.Add(Me.TabPage43)
        Me.TabControl5.Location = New Point(11, 22)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New Size(235, 93)
        Me.TabControl5.TabIndex = 0
        '
        'TabPage42
        '
        Me.TabPage42.Controls.Add(Me.txttrnsTmpEntrada1)
        Me.TabPage42.Controls.Add(Me.lbltrnsTmpEntrada1seg)
        Me.TabPage42.Controls.Add(Me.rbntrnsAbiertoEntrada1)
        Me.TabPage42.Controls.Add(Me.lbltrnsTmpEntrada1)
        Me.TabPage42.Controls.Add(Me.rbntrnsCerradoEntrada1)
        Me.TabPage42.Location = New Point(4, 22)
        Me.TabPage42.Name = "TabPage42"
        Me.TabPage42.Padding = New Padding(3)
        Me.TabPage42.Size = New Size(227, 67)
        Me.TabPage42.TabIndex = 0
        Me.TabPage42.Text = "Externa 1"
        Me.TabPage42.UseVisualStyleBackColor = True
        '
        'txttrnsTmpEntrada1
        '
        Me.txttrnsTmpEntrada1.Location = New Point(102, 37)
        Me.txttrnsTmpEntrada1.Mask = "999,9"
        Me.txttrnsTmpEntrada1.Name = "txttrnsTmpEntrada1"
        Me.txttrnsTmpEntrada1.Size = New Size(45, 20)
        Me.txttrnsTmpEntrada1.TabIndex = 109
        Me.txttrnsTmpEntrada1.TextAlign = HorizontalAlignment.Center
        '
        'lbltrnsTmpEntrada1seg
        '
        Me.lbltrnsTmpEntrada1seg.AutoSize = True
        Me.lbltrnsTmpEntrada1seg.Location = New Point(149, 40)
        Me.lbltrnsTmpEntrada1seg.Name = "lbltrnsTmpEntrada1seg"
        Me.lbltrnsTmpEntrada1seg.Size = New Size(64, 13)
        Me.lbltrnsTmpEntrada1seg.TabIndex = 107
        Me.lbltrnsTmpEntrada1seg.Text = "(XXX,X seg)"
        '
        'rbntrnsAbiertoEntrada1
        '
        Me.rbntrnsAbiertoEntrada1.AutoSize = True
        Me.rbntrnsAbiertoEntrada1.Location = New Point(17, 12)
        Me.rbntrnsAbiertoEntrada1.Name = "rbntrnsAbiertoEntrada1"
        Me.rbntrnsAbiertoEntrada1.Size = New Size(58, 17)
        Me.rbntrnsAbiertoEntrada1.TabIndex = 105
        Me.rbntrnsAbiertoEntrada1.TabStop = True
        Me.rbntrnsAbiertoEntrada1.Text = "Abierto"
        Me.rbntrnsAbiertoEntrada1.UseVisualStyleBackColor = True
        '
        'lbltrnsTmpEntrada1
        '
        Me.lbltrnsTmpEntrada1.AutoSize = True
        Me.lbltrnsTmpEntrada1.Location = New Point(12, 40)
        Me.lbltrnsTmpEntrada1.Name = "lbltrnsTmpEntrada1"
        Me.lbltrnsTmpEntrada1.Size = New Size(89, 13)
        Me.lbltrnsTmpEntrada1.TabIndex = 108
        Me.lbltrnsTmpEntrada1.Text = "Tmp. activación :"
        '
        'rbntrnsCerradoEntrada1
        '
        Me.rbntrnsCerradoEntrada1.AutoSize = True
        Me.rbntrnsCerradoEntrada1.Location = New Point(81, 12)
        Me.rbntrnsCerradoEntrada1.Name = "rbntrnsCerradoEntrada1"
        Me.rbntrnsCerradoEntrada1.Size = New Size(62, 17)
        Me.rbntrnsCerradoEntrada1.TabIndex = 106
        Me.rbntrnsCerradoEntrada1.TabStop = True
        Me.rbntrnsCerradoEntrada1.Text = "Cerrado"
        Me.rbntrnsCerradoEntrada1.UseVisualStyleBackColor = True
        '
        'TabPage43
        '
        Me.TabPage43.Controls.Add(Me.txttrnsTmpEntrada2)
        Me.TabPage43.Controls.Add(Me.lbltrnsTmpEntrada2seg)
        Me.TabPage43.Controls.Add(Me.rbntrnsAbiertoEntrada2)
        Me.TabPage43.Controls.Add(Me.lbltrnsTmpEntrada2)
        Me.TabPage43.Controls.Add(Me.rbntrnsCerradoEntrada2)
        Me.TabPage43.Location = New Point(4, 22)
        Me.TabPage43.Name = "TabPage43"
        Me.TabPage43.Padding = New Padding(3)
        Me.TabPage43.Size = New Size(227, 67)
        Me.TabPage43.TabIndex = 1
        Me.TabPage43.Text = "Externa 2"
        Me.TabPage43.UseVisualStyleBackColor = True
        '
        'txttrnsTmpEntrada2
        '
        Me.txttrnsTmpEntrada2.Location = New Point(102, 37)
        Me.txttrnsTmpEntrada2.Mask = "999,9"
        Me.txttrnsTmpEntrada2.Name = "txttrnsTmpEntrada2"
        Me.txttrnsTmpEntrada2.Size = New Size(45, 20)
        Me.txttrnsTmpEntrada2.TabIndex = 109
        Me.txttrnsTmpEntrada2.TextAlign = HorizontalAlignment.Center
        '
        'lbltrnsTmpEntrada2seg
        '
        Me.lbltrnsTmpEntrada2seg.AutoSize = True
        Me.lbltrnsTmpEntrada2seg.Location = New Point(149, 40)
        Me.lbltrnsTmpEntrada2seg.Name = "lbltrnsTmpEntrada2seg"
        Me.lbltrnsTmpEntrada2seg.Size = New Size(64, 13)
        Me.lbltrnsTmpEntrada2seg.TabIndex = 107
        Me.lbltrnsTmpEntrada2seg.Text = "(XXX,X seg)"
        '
        'rbntrnsAbiertoEntrada2
        '
        Me.rbntrnsAbiertoEntrada2.AutoSize = True
        Me.rbntrnsAbiertoEntrada2.Location = New Point(17, 12)
        Me.rbntrnsAbiertoEntrada2.Name = "rbntrnsAbiertoEntrada2"
        Me.rbntrnsAbiertoEntrada2.Size = New Size(58, 17)
        Me.rbntrnsAbiertoEntrada2.TabIndex = 105
        Me.rbntrnsAbiertoEntrada2.Text = "Abierto"
        Me.rbntrnsAbiertoEntrada2.UseVisualStyleBackColor = True
        '
        'lbltrnsTmpEntrada2
        '
        Me.lbltrnsTmpEntrada2.AutoSize = True
        Me.lbltrnsTmpEntrada2.Location = New Point(12, 40)
        Me.lbltrnsTmpEntrada2.Name = "lbltrnsTmpEntrada2"
        Me.lbltrnsTmpEntrada2.Size = New Size(89, 13)
        Me.lbltrnsTmpEntrada2.TabIndex = 108
        Me.lbltrnsTmpEntrada2.Text = "Tmp. activación :"
        '
        'rbntrnsCerradoEntrada2
        '
        Me.rbntrnsCerradoEntrada2.AutoSize = True
        Me.rbntrnsCerradoEntrada2.Location = New Point(81, 12)
        Me.rbntrnsCerradoEntrada2.Name = "rbntrnsCerradoEntrada2"
        Me.rbntrnsCerradoEntrada2.Size = New Size(62, 17)
        Me.rbntrnsCerradoEntrada2.TabIndex = 106
        Me.rbntrnsCerradoEntrada2.Text = "Cerrado"
        Me.rbntrnsCerradoEntrada2.UseVisualStyleBackColor = True
        '
        'btnLeerMemoriaTransceiver
        '
        Me.btnLeerMemoriaTransceiver.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.btnLeerMemoriaTransceiver.FlatAppearance.BorderColor = Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnLeerMemoriaTransceiver.FlatAppearance.MouseDownBackColor = Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnLeerMemoriaTransceiver.FlatAppearance.MouseOverBackColor = Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnLeerMemoriaTransceiver.FlatStyle = FlatStyle.Flat
        Me.btnLeerMemoriaTransceiver.ForeColor = Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnLeerMemoriaTransceiver.Location = New Point(899, 533)
        Me.btnLeerMemoriaTransceiver.Name = "btnLeerMemoriaTransceiver"
        Me.btnLeerMemoriaTransceiver.Size = New Size(116, 28)
        Me.btnLeerMemoriaTransceiver.TabIndex = 5
        Me.btnLeerMemoriaTransceiver.Text = "Leer"
        Me.btnLeerMemoriaTransceiver.UseVisualStyleBackColor = True
        '
        'btnResetCoordinador
        '
        Me.btnResetCoordinador.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.btnResetCoordinador.FlatAppearance.BorderColor = Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnResetCoordinador.FlatAppearance.MouseDownBackColor = Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnResetCoordinador.FlatAppearance.MouseOverBackColor = Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnResetCoordinador.FlatStyle = FlatStyle.Flat
        Me.btnResetCoordinador.ForeColor = Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnResetCoordinador.Location = New Point(754, 641)
        Me.btnResetCoordinador.Name = "btnResetCoordinador"
        Me.btnResetCoordinador.Size = New Size(261, 28)
        Me.btnResetCoordinador.TabIndex = 101
        Me.btnResetCoordinador.Text = "Reset coordinador"
        Me.btnResetCoordinador.UseVisualStyleBackColor = True
        '
        'btnEscribirMemoriaTransceiver
        '
        Me.btnEscribirMemoriaTransceiver.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Me.btnEscribirMemoriaTransceiver.FlatAppearance.BorderColor = Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEscribirMemoriaTransceiver.FlatAppearance.MouseDownBackColor = Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnEscribirMemoriaTransceiver.FlatAppearance.MouseOverBackColor = Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEscribirMemoriaTransceiver.FlatStyle = FlatStyle.Flat
        Me.btnEscribirMemoriaTransceiver.ForeColor = Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEscribirMemoriaTransceiver.Location = New Point(899, 569)
        Me.btnEscribirMemoriaTransceiver.Name = "btnEscribirMemoriaTransceiver"
        Me.btnEscribirMemoriaTransceiver.Size = New Size(116, 28)

    End Sub

End Class
