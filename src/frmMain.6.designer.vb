Partial Class frmMain
	Inherits System.Windows.Forms.Form

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart7()
        Me.txtIDred.TabIndex = 78
        '
        'lblIDred
        '
        Me.lblIDred.AutoSize = True
        Me.lblIDred.Location = New System.Drawing.Point(13, 93)
        Me.lblIDred.Name = "lblIDred"
        Me.lblIDred.Size = New System.Drawing.Size(101, 13)
        Me.lblIDred.TabIndex = 77
        Me.lblIDred.Text = "Identificador de red:"
        '
        'txtIDBaliza
        '
        Me.txtIDBaliza.Location = New System.Drawing.Point(121, 40)
        Me.txtIDBaliza.Name = "txtIDBaliza"
        Me.txtIDBaliza.Size = New System.Drawing.Size(138, 20)
        Me.txtIDBaliza.TabIndex = 76
        '
        'lblIdBaliza
        '
        Me.lblIdBaliza.AutoSize = True
        Me.lblIdBaliza.Location = New System.Drawing.Point(13, 43)
        Me.lblIdBaliza.Name = "lblIdBaliza"
        Me.lblIdBaliza.Size = New System.Drawing.Size(93, 13)
        Me.lblIdBaliza.TabIndex = 75
        Me.lblIdBaliza.Text = "Nombre de Baliza:"
        '
        'cboxModoBajoConsumo
        '
        Me.cboxModoBajoConsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxModoBajoConsumo.FormattingEnabled = True
        Me.cboxModoBajoConsumo.Items.AddRange(New Object() {"Off", "Parcial", "Total"})
        Me.cboxModoBajoConsumo.Location = New System.Drawing.Point(129, 190)
        Me.cboxModoBajoConsumo.Name = "cboxModoBajoConsumo"
        Me.cboxModoBajoConsumo.Size = New System.Drawing.Size(130, 21)
        Me.cboxModoBajoConsumo.TabIndex = 22
        '
        'lblModoBajoConsumo
        '
        Me.lblModoBajoConsumo.AutoSize = True
        Me.lblModoBajoConsumo.Location = New System.Drawing.Point(13, 193)
        Me.lblModoBajoConsumo.Name = "lblModoBajoConsumo"
        Me.lblModoBajoConsumo.Size = New System.Drawing.Size(109, 13)
        Me.lblModoBajoConsumo.TabIndex = 21
        Me.lblModoBajoConsumo.Text = "Modo bajo consumo :"
        '
        'txtSegundosRadiocraftOFF
        '
        Me.txtSegundosRadiocraftOFF.Location = New System.Drawing.Point(150, 443)
        Me.txtSegundosRadiocraftOFF.Name = "txtSegundosRadiocraftOFF"
        Me.txtSegundosRadiocraftOFF.Size = New System.Drawing.Size(45, 20)
        Me.txtSegundosRadiocraftOFF.TabIndex = 8
        '
        'cmbTipoDispositivoRadiocraft
        '
        Me.cmbTipoDispositivoRadiocraft.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoDispositivoRadiocraft.FormattingEnabled = True
        Me.cmbTipoDispositivoRadiocraft.Items.AddRange(New Object() {"Router", "Punto final"})
        Me.cmbTipoDispositivoRadiocraft.Location = New System.Drawing.Point(129, 342)
        Me.cmbTipoDispositivoRadiocraft.Name = "cmbTipoDispositivoRadiocraft"
        Me.cmbTipoDispositivoRadiocraft.Size = New System.Drawing.Size(130, 21)
        Me.cmbTipoDispositivoRadiocraft.TabIndex = 20
        '
        'cboxCriterioAsociacion
        '
        Me.cboxCriterioAsociacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxCriterioAsociacion.FormattingEnabled = True
        Me.cboxCriterioAsociacion.Items.AddRange(New Object() {"Profundo", "Alto Nivel"})
        Me.cboxCriterioAsociacion.Location = New System.Drawing.Point(129, 316)
        Me.cboxCriterioAsociacion.Name = "cboxCriterioAsociacion"
        Me.cboxCriterioAsociacion.Size = New System.Drawing.Size(130, 21)
        Me.cboxCriterioAsociacion.TabIndex = 20
        '
        'txtSegundosRadiocraftON
        '
        Me.txtSegundosRadiocraftON.Location = New System.Drawing.Point(150, 419)
        Me.txtSegundosRadiocraftON.Name = "txtSegundosRadiocraftON"
        Me.txtSegundosRadiocraftON.Size = New System.Drawing.Size(45, 20)
        Me.txtSegundosRadiocraftON.TabIndex = 8
        '
        'lblTipoDispositivoRadiocraft
        '
        Me.lblTipoDispositivoRadiocraft.AutoSize = True
        Me.lblTipoDispositivoRadiocraft.Location = New System.Drawing.Point(13, 345)
        Me.lblTipoDispositivoRadiocraft.Name = "lblTipoDispositivoRadiocraft"
        Me.lblTipoDispositivoRadiocraft.Size = New System.Drawing.Size(115, 13)
        Me.lblTipoDispositivoRadiocraft.TabIndex = 19
        Me.lblTipoDispositivoRadiocraft.Text = "Comportamiento radio :"
        '
        'lblCriterioAsociacion
        '
        Me.lblCriterioAsociacion.AutoSize = True
        Me.lblCriterioAsociacion.Location = New System.Drawing.Point(13, 319)
        Me.lblCriterioAsociacion.Name = "lblCriterioAsociacion"
        Me.lblCriterioAsociacion.Size = New System.Drawing.Size(114, 13)
        Me.lblCriterioAsociacion.TabIndex = 19
        Me.lblCriterioAsociacion.Text = "Criterio de asociación :"
        '
        'cboxModoAsociacion
        '
        Me.cboxModoAsociacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxModoAsociacion.FormattingEnabled = True
        Me.cboxModoAsociacion.Items.AddRange(New Object() {"Automático", "Manual"})
        Me.cboxModoAsociacion.Location = New System.Drawing.Point(129, 291)
        Me.cboxModoAsociacion.Name = "cboxModoAsociacion"
        Me.cboxModoAsociacion.Size = New System.Drawing.Size(130, 21)
        Me.cboxModoAsociacion.TabIndex = 18
        '
        'lblModoAsociacion
        '
        Me.lblModoAsociacion.AutoSize = True
        Me.lblModoAsociacion.Location = New System.Drawing.Point(13, 294)
        Me.lblModoAsociacion.Name = "lblModoAsociacion"
        Me.lblModoAsociacion.Size = New System.Drawing.Size(106, 13)
        Me.lblModoAsociacion.TabIndex = 17
        Me.lblModoAsociacion.Text = "Modo de asociación:"
        '
        'lblTmpRadioModemActivoDesincronización
        '
        Me.lblTmpRadioModemActivoDesincronización.AutoSize = True
        Me.lblTmpRadioModemActivoDesincronización.Location = New System.Drawing.Point(13, 396)
        Me.lblTmpRadioModemActivoDesincronización.Name = "lblTmpRadioModemActivoDesincronización"
        Me.lblTmpRadioModemActivoDesincronización.Size = New System.Drawing.Size(129, 13)
        Me.lblTmpRadioModemActivoDesincronización.TabIndex = 85
        Me.lblTmpRadioModemActivoDesincronización.Text = "Activ. Radio M. desincro :"
        '
        'cboxNivelPotencia
        '
        Me.cboxNivelPotencia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxNivelPotencia.FormattingEnabled = True
        Me.cboxNivelPotencia.Items.AddRange(New Object() {"25   mW", "100 mW", "500 mW"})
        Me.cboxNivelPotencia.Location = New System.Drawing.Point(129, 215)
        Me.cboxNivelPotencia.Name = "cboxNivelPotencia"
        Me.cboxNivelPotencia.Size = New System.Drawing.Size(130, 21)
        Me.cboxNivelPotencia.TabIndex = 16
        '
        'lblNivelPotencia
        '
        Me.lblNivelPotencia.AutoSize = True
        Me.lblNivelPotencia.Location = New System.Drawing.Point(13, 218)
        Me.lblNivelPotencia.Name = "lblNivelPotencia"
        Me.lblNivelPotencia.Size = New System.Drawing.Size(81, 13)
        Me.lblNivelPotencia.TabIndex = 15
        Me.lblNivelPotencia.Text = "Potencia radio :"
        '
        'txtMinutMaxSinNot
        '
        Me.txtMinutMaxSinNot.Location = New System.Drawing.Point(195, 140)
        Me.txtMinutMaxSinNot.Name = "txtMinutMaxSinNot"
        Me.txtMinutMaxSinNot.Size = New System.Drawing.Size(45, 20)
        Me.txtMinutMaxSinNot.TabIndex = 8
        '
        'lblMinMaxSinNot
        '
        Me.lblMinMaxSinNot.AutoSize = True
        Me.lblMinMaxSinNot.Location = New System.Drawing.Point(13, 143)
        Me.lblMinMaxSinNot.Name = "lblMinMaxSinNot"
        Me.lblMinMaxSinNot.Size = New System.Drawing.Size(164, 13)
        Me.lblMinMaxSinNot.TabIndex = 7
        Me.lblMinMaxSinNot.Text = "Max. sin noticias del coordinador:"
        '
        'txtUltimaIDL
        '
        Me.txtUltimaIDL.Location = New System.Drawing.Point(195, 116)
        Me.txtUltimaIDL.Name = "txtUltimaIDL"
        Me.txtUltimaIDL.Size = New System.Drawing.Size(45, 20)
        Me.txtUltimaIDL.TabIndex = 6
        Me.txtUltimaIDL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtUltimaIDH
        '
        Me.txtUltimaIDH.Location = New System.Drawing.Point(141, 115)
        Me.txtUltimaIDH.Name = "txtUltimaIDH"
        Me.txtUltimaIDH.Size = New System.Drawing.Size(45, 20)
        Me.txtUltimaIDH.TabIndex = 5
        Me.txtUltimaIDH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblUltimaIDConocida
        '
        Me.lblUltimaIDConocida.AutoSize = True
        Me.lblUltimaIDConocida.Location = New System.Drawing.Point(13, 118)
        Me.lblUltimaIDConocida.Name = "lblUltimaIDConocida"
        Me.lblUltimaIDConocida.Size = New System.Drawing.Size(127, 13)
        Me.lblUltimaIDConocida.TabIndex = 4
        Me.lblUltimaIDConocida.Text = "Última ID Conocida H - L:"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(121, 65)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(138, 20)
        Me.txtPassword.TabIndex = 3
        '
        'lblPassword
        '
        Me.lblPassword.AutoSize = True
        Me.lblPassword.Location = New System.Drawing.Point(13, 68)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(56, 13)
        Me.lblPassword.TabIndex = 2
        Me.lblPassword.Text = "Password:"
        '
        'txtNumBaliza
        '
        Me.txtNumBaliza.Location = New System.Drawing.Point(121, 15)
        Me.txtNumBaliza.Name = "txtNumBaliza"
        Me.txtNumBaliza.Size = New System.Drawing.Size(138, 20)
        Me.txtNumBaliza.TabIndex = 1
        '
        'lblNumBaliza
        '
        Me.lblNumBaliza.AutoSize = True
        Me.lblNumBaliza.Location = New System.Drawing.Point(13, 18)
        Me.lblNumBaliza.Name = "lblNumBaliza"
        Me.lblNumBaliza.Size = New System.Drawing.Size(93, 13)
        Me.lblNumBaliza.TabIndex = 0
        Me.lblNumBaliza.Text = "Número de Baliza:"
        '
        'lblSegundosRadiocraftON
        '
        Me.lblSegundosRadiocraftON.AutoSize = True
        Me.lblSegundosRadiocraftON.Location = New System.Drawing.Point(13, 423)
        Me.lblSegundosRadiocraftON.Name = "lblSegundosRadiocraftON"
        Me.lblSegundosRadiocraftON.Size = New System.Drawing.Size(134, 13)
        Me.lblSegundosRadiocraftON.TabIndex = 130
        Me.lblSegundosRadiocraftON.Text = "Tiempo radio ON (0 = inf.) :"
        '
        'lblSegundosRadiocraftOFF
        '
        Me.lblSegundosRadiocraftOFF.AutoSize = True
        Me.lblSegundosRadiocraftOFF.Location = New System.Drawing.Point(13, 447)
        Me.lblSegundosRadiocraftOFF.Name = "lblSegundosRadiocraftOFF"
        Me.lblSegundosRadiocraftOFF.Size = New System.Drawing.Size(138, 13)
        Me.lblSegundosRadiocraftOFF.TabIndex = 17
        Me.lblSegundosRadiocraftOFF.Text = "Tiempo radio OFF (0 = inf.) :"
        '
        'btnMostrarParametros
        '
        Me.btnMostrarParametros.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnMostrarParametros.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnMostrarParametros.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMostrarParametros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMostrarParametros.Location = New System.Drawing.Point(492, 631)
        Me.btnMostrarParametros.Name = "btnMostrarParametros"
        Me.btnMostrarParametros.Size = New System.Drawing.Size(116, 28)
        Me.btnMostrarParametros.TabIndex = 135
        Me.btnMostrarParametros.Text = "Inicializar"
        Me.btnMostrarParametros.UseVisualStyleBackColor = True
        '
        'btnLoadFileMT300
        '
        Me.btnLoadFileMT300.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLoadFileMT300.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnLoadFileMT300.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnLoadFileMT300.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnLoadFileMT300.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoadFileMT300.Location = New System.Drawing.Point(766, 643)
        Me.btnLoadFileMT300.Name = "btnLoadFileMT300"
        Me.btnLoadFileMT300.Size = New System.Drawing.Size(116, 28)
        Me.btnLoadFileMT300.TabIndex = 0
        Me.btnLoadFileMT300.Text = "Abrir fichero"
        Me.btnLoadFileMT300.UseVisualStyleBackColor = True
        '
        'btnEscribirFicheroIridium
        '
        Me.btnEscribirFicheroIridium.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEscribirFicheroIridium.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnEscribirFicheroIridium.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEscribirFicheroIridium.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEscribirFicheroIridium.Location = New System.Drawing.Point(349, 664)
        Me.btnEscribirFicheroIridium.Name = "btnEscribirFicheroIridium"
        Me.btnEscribirFicheroIridium.Size = New System.Drawing.Size(116, 28)
        Me.btnEscribirFicheroIridium.TabIndex = 134
        Me.btnEscribirFicheroIridium.Text = "Escribir Fichero .sbd"
        Me.btnEscribirFicheroIridium.UseVisualStyleBackColor = True
        '
        'chkRS232Directo
        '
        Me.chkRS232Directo.Location = New System.Drawing.Point(492, 672)
        Me.chkRS232Directo.Name = "chkRS232Directo"
        Me.chkRS232Directo.Size = New System.Drawing.Size(191, 16)
        Me.chkRS232Directo.TabIndex = 120
        Me.chkRS232Directo.Text = "Conexión directa RS-232"
        Me.chkRS232Directo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.chkRS232Directo.UseVisualStyleBackColor = True
        '
        'btnLeerFicheroIridium
        '
        Me.btnLeerFicheroIridium.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnLeerFicheroIridium.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnLeerFicheroIridium.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnLeerFicheroIridium.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLeerFicheroIridium.Location = New System.Drawing.Point(349, 631)
        Me.btnLeerFicheroIridium.Name = "btnLeerFicheroIridium"
        Me.btnLeerFicheroIridium.Size = New System.Drawing.Size(116, 28)
        Me.btnLeerFicheroIridium.TabIndex = 134
        Me.btnLeerFicheroIridium.Text = "Leer Fichero .sbd"
        Me.btnLeerFicheroIridium.UseVisualStyleBackColor = True
        '
        'btnSaveFileMT300
        '
        Me.btnSaveFileMT300.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveFileMT300.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnSaveFileMT300.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnSaveFileMT300.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSaveFileMT300.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveFileMT300.Location = New System.Drawing.Point(766, 676)
        Me.btnSaveFileMT300.Name = "btnSaveFileMT300"
        Me.btnSaveFileMT300.Size = New System.Drawing.Size(116, 28)
        Me.btnSaveFileMT300.TabIndex = 0
        Me.btnSaveFileMT300.Text = "Guardar fichero"
        Me.btnSaveFileMT300.UseVisualStyleBackColor = True
        '
        'GroupBox54
        '
        Me.GroupBox54.Controls.Add(Me.TabControl1)
        Me.GroupBox54.Controls.Add(Me.TabSalidaIridium)
        Me.GroupBox54.Location = New System.Drawing.Point(686, 3)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Size = New System.Drawing.Size(327, 275)
        Me.GroupBox54.TabIndex = 133
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "  Estado entradas externas"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage36)
        Me.TabControl1.Controls.Add(Me.TabPage37)
        Me.TabControl1.Controls.Add(Me.TabPage38)
        Me.TabControl1.Controls.Add(Me.TabPage39)
        Me.TabControl1.Location = New System.Drawing.Point(17, 19)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(295, 124)
        Me.TabControl1.TabIndex = 132
        '
        'TabPage36
        '
        Me.TabPage36.Controls.Add(Me.gboxEntradaExterna1)
        Me.TabPage36.Location = New System.Drawing.Point(4, 22)
        Me.TabPage36.Name = "TabPage36"
        Me.TabPage36.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage36.Size = New System.Drawing.Size(287, 98)
        Me.TabPage36.TabIndex = 0
        Me.TabPage36.Text = "Externa 1 "
        Me.TabPage36.UseVisualStyleBackColor = True
        '
        'gboxEntradaExterna1
        '
        Me.gboxEntradaExterna1.Controls.Add(Me.cmbTipoExterna1)
        Me.gboxEntradaExterna1.Controls.Add(Me.txtTmpActivacionExt1)
        Me.gboxEntradaExterna1.Controls.Add(Me.lblsegActivacionExt1)
        Me.gboxEntradaExterna1.Controls.Add(Me.lblTmpActivacionExt1)
        Me.gboxEntradaExterna1.Controls.Add(Me.rbAbierto1)
        Me.gboxEntradaExterna1.Controls.Add(Me.rbCerrado1)
        Me.gboxEntradaExterna1.Location = New System.Drawing.Point(9, 9)
        Me.gboxEntradaExterna1.Name = "gboxEntradaExterna1"
        Me.gboxEntradaExterna1.Size = New System.Drawing.Size(250, 75)
        Me.gboxEntradaExterna1.TabIndex = 124
        Me.gboxEntradaExterna1.TabStop = False
        '
        'cmbTipoExterna1
        '
        Me.cmbTipoExterna1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoExterna1.FormattingEnabled = True
        Me.cmbTipoExterna1.Items.AddRange(New Object() {"Biestable", "Monoestable"})
        Me.cmbTipoExterna1.Location = New System.Drawing.Point(155, 21)
        Me.cmbTipoExterna1.Name = "cmbTipoExterna1"
        Me.cmbTipoExterna1.Size = New System.Drawing.Size(89, 21)
        Me.cmbTipoExterna1.TabIndex = 106
        '
        'txtTmpActivacionExt1
        '
        Me.txtTmpActivacionExt1.Location = New System.Drawing.Point(95, 47)
        Me.txtTmpActivacionExt1.Mask = "999,9"
        Me.txtTmpActivacionExt1.Name = "txtTmpActivacionExt1"
        Me.txtTmpActivacionExt1.Size = New System.Drawing.Size(45, 20)
        Me.txtTmpActivacionExt1.TabIndex = 103
        Me.txtTmpActivacionExt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblsegActivacionExt1
        '
        Me.lblsegActivacionExt1.AutoSize = True
        Me.lblsegActivacionExt1.Location = New System.Drawing.Point(144, 50)
        Me.lblsegActivacionExt1.Name = "lblsegActivacionExt1"
        Me.lblsegActivacionExt1.Size = New System.Drawing.Size(64, 13)
        Me.lblsegActivacionExt1.TabIndex = 102
        Me.lblsegActivacionExt1.Text = "(XXX,X seg)"
        '
        'lblTmpActivacionExt1
        '
        Me.lblTmpActivacionExt1.AutoSize = True
        Me.lblTmpActivacionExt1.Location = New System.Drawing.Point(9, 50)
        Me.lblTmpActivacionExt1.Name = "lblTmpActivacionExt1"
        Me.lblTmpActivacionExt1.Size = New System.Drawing.Size(89, 13)
        Me.lblTmpActivacionExt1.TabIndex = 101
        Me.lblTmpActivacionExt1.Text = "Tmp. activación :"
        '
        'rbAbierto1
        '
        Me.rbAbierto1.AutoSize = True
        Me.rbAbierto1.Checked = True
        Me.rbAbierto1.Location = New System.Drawing.Point(12, 22)
        Me.rbAbierto1.Name = "rbAbierto1"
        Me.rbAbierto1.Size = New System.Drawing.Size(58, 17)
        Me.rbAbierto1.TabIndex = 74
        Me.rbAbierto1.TabStop = True
        Me.rbAbierto1.Text = "Abierto"
        Me.rbAbierto1.UseVisualStyleBackColor = True
        '
        'rbCerrado1
        '
        Me.rbCerrado1.AutoSize = True
        Me.rbCerrado1.Location = New System.Drawing.Point(76, 22)
        Me.rbCerrado1.Name = "rbCerrado1"
        Me.rbCerrado1.Size = New System.Drawing.Size(62, 17)
        Me.rbCerrado1.TabIndex = 75
        Me.rbCerrado1.Text = "Cerrado"
        Me.rbCerrado1.UseVisualStyleBackColor = True
        '
        'TabPage37
        '
        Me.TabPage37.Controls.Add(Me.gboxEntradaExterna2)
        Me.TabPage37.Location = New System.Drawing.Point(4, 22)
        Me.TabPage37.Name = "TabPage37"
        Me.TabPage37.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage37.Size = New System.Drawing.Size(287, 98)
        Me.TabPage37.TabIndex = 1
        Me.TabPage37.Text = "Externa 2"
        Me.TabPage37.UseVisualStyleBackColor = True
        '
        'gboxEntradaExterna2
        '
        Me.gboxEntradaExterna2.Controls.Add(Me.cmbTipoExterna2)
        Me.gboxEntradaExterna2.Controls.Add(Me.txtTmpActivacionExt2)
        Me.gboxEntradaExterna2.Controls.Add(Me.lblsegActivacionExt2)
        Me.gboxEntradaExterna2.Controls.Add(Me.lblTmpActivacionExt2)
        Me.gboxEntradaExterna2.Controls.Add(Me.rbCerrado2)
        Me.gboxEntradaExterna2.Controls.Add(Me.rbAbierto2)
        Me.gboxEntradaExterna2.Location = New System.Drawing.Point(9, 9)
        Me.gboxEntradaExterna2.Name = "gboxEntradaExterna2"
        Me.gboxEntradaExterna2.Size = New System.Drawing.Size(250, 75)
        Me.gboxEntradaExterna2.TabIndex = 123
        Me.gboxEntradaExterna2.TabStop = False
        '
        'cmbTipoExterna2
        '
        Me.cmbTipoExterna2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoExterna2.FormattingEnabled = True
        Me.cmbTipoExterna2.Items.AddRange(New Object() {"Biestable", "Monoestable"})
        Me.cmbTipoExterna2.Location = New System.Drawing.Point(155, 21)
        Me.cmbTipoExterna2.Name = "cmbTipoExterna2"
        Me.cmbTipoExterna2.Size = New System.Drawing.Size(89, 21)
        Me.cmbTipoExterna2.TabIndex = 106
        '
        'txtTmpActivacionExt2
        '
        Me.txtTmpActivacionExt2.Location = New System.Drawing.Point(95, 47)
        Me.txtTmpActivacionExt2.Mask = "999,9"
        Me.txtTmpActivacionExt2.Name = "txtTmpActivacionExt2"
        Me.txtTmpActivacionExt2.Size = New System.Drawing.Size(45, 20)
        Me.txtTmpActivacionExt2.TabIndex = 104
        Me.txtTmpActivacionExt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblsegActivacionExt2
        '
        Me.lblsegActivacionExt2.AutoSize = True
        Me.lblsegActivacionExt2.Location = New System.Drawing.Point(144, 50)
        Me.lblsegActivacionExt2.Name = "lblsegActivacionExt2"
        Me.lblsegActivacionExt2.Size = New System.Drawing.Size(64, 13)
        Me.lblsegActivacionExt2.TabIndex = 102
        Me.lblsegActivacionExt2.Text = "(XXX,X seg)"
        '
        'lblTmpActivacionExt2
        '
        Me.lblTmpActivacionExt2.AutoSize = True
        Me.lblTmpActivacionExt2.Location = New System.Drawing.Point(9, 50)
        Me.lblTmpActivacionExt2.Name = "lblTmpActivacionExt2"
        Me.lblTmpActivacionExt2.Size = New System.Drawing.Size(89, 13)
        Me.lblTmpActivacionExt2.TabIndex = 101
        Me.lblTmpActivacionExt2.Text = "Tmp. activación :"
        '
        'rbCerrado2
        '
        Me.rbCerrado2.AutoSize = True
        Me.rbCerrado2.Location = New System.Drawing.Point(76, 22)
        Me.rbCerrado2.Name = "rbCerrado2"
        Me.rbCerrado2.Size = New System.Drawing.Size(62, 17)
        Me.rbCerrado2.TabIndex = 78
        Me.rbCerrado2.TabStop = True
        Me.rbCerrado2.Text = "Cerrado"
        Me.rbCerrado2.UseVisualStyleBackColor = True
        '
        'rbAbierto2
        '
        Me.rbAbierto2.AutoSize = True
        Me.rbAbierto2.Location = New System.Drawing.Point(12, 22)
        Me.rbAbierto2.Name = "rbAbierto2"
        Me.rbAbierto2.Size = New System.Drawing.Size(58, 17)
        Me.rbAbierto2.TabIndex = 77
        Me.rbAbierto2.TabStop = True
        Me.rbAbierto2.Text = "Abierto"
        Me.rbAbierto2.UseVisualStyleBackColor = True
        '
        'TabPage38
        '
        Me.TabPage38.Controls.Add(Me.gboxEntradaExterna3)
        Me.TabPage38.Location = New System.Drawing.Point(4, 22)
        Me.TabPage38.Name = "TabPage38"
        Me.TabPage38.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage38.Size = New System.Drawing.Size(287, 98)
        Me.TabPage38.TabIndex = 2
        Me.TabPage38.Text = "Externa 3"
        Me.TabPage38.UseVisualStyleBackColor = True
        '
        'gboxEntradaExterna3
        '
        Me.gboxEntradaExterna3.Controls.Add(Me.cmbTipoExterna3)
        Me.gboxEntradaExterna3.Controls.Add(Me.txtTmpActivacionExt3)
        Me.gboxEntradaExterna3.Controls.Add(Me.lblsegActivacionExt3)
        Me.gboxEntradaExterna3.Controls.Add(Me.lblTmpActivacionExt3)
        Me.gboxEntradaExterna3.Controls.Add(Me.rbCerrado3)
        Me.gboxEntradaExterna3.Controls.Add(Me.rbAbierto3)
        Me.gboxEntradaExterna3.Location = New System.Drawing.Point(9, 9)
        Me.gboxEntradaExterna3.Name = "gboxEntradaExterna3"
        Me.gboxEntradaExterna3.Size = New System.Drawing.Size(250, 75)
        Me.gboxEntradaExterna3.TabIndex = 124
        Me.gboxEntradaExterna3.TabStop = False
        '
        'cmbTipoExterna3
        '
        Me.cmbTipoExterna3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoExterna3.FormattingEnabled = True
        Me.cmbTipoExterna3.Items.AddRange(New Object() {"Biestable", "Monoestable"})
        Me.cmbTipoExterna3.Location = New System.Drawing.Point(155, 21)
        Me.cmbTipoExterna3.Name = "cmbTipoExterna3"
        Me.cmbTipoExterna3.Size = New System.Drawing.Size(89, 21)
        Me.cmbTipoExterna3.TabIndex = 106
        '
        'txtTmpActivacionExt3
        '
        Me.txtTmpActivacionExt3.Location = New System.Drawing.Point(95, 47)
        Me.txtTmpActivacionExt3.Mask = "999,9"
        Me.txtTmpActivacionExt3.Name = "txtTmpActivacionExt3"
        Me.txtTmpActivacionExt3.Size = New System.Drawing.Size(45, 20)
        Me.txtTmpActivacionExt3.TabIndex = 104
        Me.txtTmpActivacionExt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblsegActivacionExt3
        '
        Me.lblsegActivacionExt3.AutoSize = True
        Me.lblsegActivacionExt3.Location = New System.Drawing.Point(144, 50)
        Me.lblsegActivacionExt3.Name = "lblsegActivacionExt3"
        Me.lblsegActivacionExt3.Size = New System.Drawing.Size(64, 13)
        Me.lblsegActivacionExt3.TabIndex = 102
        Me.lblsegActivacionExt3.Text = "(XXX,X seg)"
        '
        'lblTmpActivacionExt3
        '
        Me.lblTmpActivacionExt3.AutoSize = True
        Me.lblTmpActivacionExt3.Location = New System.Drawing.Point(9, 50)
        Me.lblTmpActivacionExt3.Name = "lblTmpActivacionExt3"
        Me.lblTmpActivacionExt3.Size = New System.Drawing.Size(89, 13)
        Me.lblTmpActivacionExt3.TabIndex = 101
        Me.lblTmpActivacionExt3.Text = "Tmp. activación :"
        '
        'rbCerrado3
        '
        Me.rbCerrado3.AutoSize = True
        Me.rbCerrado3.Location = New System.Drawing.Point(76, 22)
        Me.rbCerrado3.Name = "rbCerrado3"
        Me.rbCerrado3.Size = New System.Drawing.Size(62, 17)
        Me.rbCerrado3.TabIndex = 81
        Me.rbCerrado3.TabStop = True
        Me.rbCerrado3.Text = "Cerrado"
        Me.rbCerrado3.UseVisualStyleBackColor = True
        '
        'rbAbierto3
        '
        Me.rbAbierto3.AutoSize = True
        Me.rbAbierto3.Location = New System.Drawing.Point(12, 22)
        Me.rbAbierto3.Name = "rbAbierto3"
        Me.rbAbierto3.Size = New System.Drawing.Size(58, 17)
        Me.rbAbierto3.TabIndex = 80
        Me.rbAbierto3.TabStop = True
        Me.rbAbierto3.Text = "Abierto"
        Me.rbAbierto3.UseVisualStyleBackColor = True
        '
        'TabPage39
        '
        Me.TabPage39.Controls.Add(Me.gboxEntradaExterna4)
        Me.TabPage39.Location = New System.Drawing.Point(4, 22)
        Me.TabPage39.Name = "TabPage39"
        Me.TabPage39.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage39.Size = New System.Drawing.Size(287, 98)
        Me.TabPage39.TabIndex = 3
        Me.TabPage39.Text = "Externa 4"
        Me.TabPage39.UseVisualStyleBackColor = True
        '
        'gboxEntradaExterna4
        '
        Me.gboxEntradaExterna4.Controls.Add(Me.cmbTipoExterna4)
        Me.gboxEntradaExterna4.Controls.Add(Me.txtTmpActivacionExt4)
        Me.gboxEntradaExterna4.Controls.Add(Me.lblsegActivacionExt4)
        Me.gboxEntradaExterna4.Controls.Add(Me.lblTmpActivacionExt4)
        Me.gboxEntradaExterna4.Controls.Add(Me.rbAbierto4)
        Me.gboxEntradaExterna4.Controls.Add(Me.rbCerrado4)
        Me.gboxEntradaExterna4.Location = New System.Drawing.Point(9, 9)
        Me.gboxEntradaExterna4.Name = "gboxEntradaExterna4"
        Me.gboxEntradaExterna4.Size = New System.Drawing.Size(250, 75)
        Me.gboxEntradaExterna4.TabIndex = 125
        Me.gboxEntradaExterna4.TabStop = False
        '
        'cmbTipoExterna4
        '
        Me.cmbTipoExterna4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoExterna4.FormattingEnabled = True
        Me.cmbTipoExterna4.Items.AddRange(New Object() {"Biestable", "Monoestable"})
        Me.cmbTipoExterna4.Location = New System.Drawing.Point(155, 21)
        Me.cmbTipoExterna4.Name = "cmbTipoExterna4"
        Me.cmbTipoExterna4.Size = New System.Drawing.Size(89, 21)
        Me.cmbTipoExterna4.TabIndex = 105
        '
        'txtTmpActivacionExt4
        '
        Me.txtTmpActivacionExt4.Location = New System.Drawing.Point(95, 47)
        Me.txtTmpActivacionExt4.Mask = "999,9"
        Me.txtTmpActivacionExt4.Name = "txtTmpActivacionExt4"
        Me.txtTmpActivacionExt4.Size = New System.Drawing.Size(45, 20)
        Me.txtTmpActivacionExt4.TabIndex = 104
        Me.txtTmpActivacionExt4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblsegActivacionExt4
        '
        Me.lblsegActivacionExt4.AutoSize = True
        Me.lblsegActivacionExt4.Location = New System.Drawing.Point(144, 50)
        Me.lblsegActivacionExt4.Name = "lblsegActivacionExt4"
        Me.lblsegActivacionExt4.Size = New System.Drawing.Size(64, 13)
        Me.lblsegActivacionExt4.TabIndex = 102
        Me.lblsegActivacionExt4.Text = "(XXX,X seg)"
        '
        'lblTmpActivacionExt4
        '
        Me.lblTmpActivacionExt4.AutoSize = True
        Me.lblTmpActivacionExt4.Location = New System.Drawing.Point(9, 50)
        Me.lblTmpActivacionExt4.Name = "lblTmpActivacionExt4"
        Me.lblTmpActivacionExt4.Size = New System.Drawing.Size(89, 13)
        Me.lblTmpActivacionExt4.TabIndex = 101
        Me.lblTmpActivacionExt4.Text = "Tmp. activación :"
        '
        'rbAbierto4
        '
        Me.rbAbierto4.AutoSize = True
        Me.rbAbierto4.Location = New System.Drawing.Point(12, 22)
        Me.rbAbierto4.Name = "rbAbierto4"
        Me.rbAbierto4.Size = New System.Drawing.Size(58, 17)
        Me.rbAbierto4.TabIndex = 83
        Me.rbAbierto4.TabStop = True
        Me.rbAbierto4.Text = "Abierto"
        Me.rbAbierto4.UseVisualStyleBackColor = True
        '
        'rbCerrado4
        '
        Me.rbCerrado4.AutoSize = True
        Me.rbCerrado4.Location = New System.Drawing.Point(76, 22)
        Me.rbCerrado4.Name = "rbCerrado4"
        Me.rbCerrado4.Size = New System.Drawing.Size(62, 17)
        Me.rbCerrado4.TabIndex = 84
        Me.rbCerrado4.TabStop = True
        Me.rbCerrado4.Text = "Cerrado"
        Me.rbCerrado4.UseVisualStyleBackColor = True
        '
        'TabSalidaIridium
        '
        Me.TabSalidaIridium.Controls.Add(Me.TabPage33)
        Me.TabSalidaIridium.Controls.Add(Me.TabPage34)
        Me.TabSalidaIridium.Controls.Add(Me.TabPage35)
        Me.TabSalidaIridium.Location = New System.Drawing.Point(17, 150)
        Me.TabSalidaIridium.Name = "TabSalidaIridium"
        Me.TabSalidaIridium.SelectedIndex = 0
        Me.TabSalidaIridium.Size = New System.Drawing.Size(295, 119)
        Me.TabSalidaIridium.TabIndex = 5
        '
        'TabPage33
        '
        Me.TabPage33.Controls.Add(Me.gboxSalidaExterna1)
        Me.TabPage33.Location = New System.Drawing.Point(4, 22)
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage33.Size = New System.Drawing.Size(287, 93)
        Me.TabPage33.TabIndex = 0
        Me.TabPage33.Text = "Salida 1"
        Me.TabPage33.UseVisualStyleBackColor = True
        '
        'gboxSalidaExterna1
        '
        Me.gboxSalidaExterna1.Controls.Add(Me.txtMTU200TmpSalida1)
        Me.gboxSalidaExterna1.Controls.Add(Me.lblMTU200TmpSalida1seg)
        Me.gboxSalidaExterna1.Controls.Add(Me.rbnAbiertoMTU200Salida1)
        Me.gboxSalidaExterna1.Controls.Add(Me.lblMTU200TmpSalida1)
        Me.gboxSalidaExterna1.Controls.Add(Me.rbnCerradoMTU200Salida1)
        Me.gboxSalidaExterna1.Location = New System.Drawing.Point(9, 9)
        Me.gboxSalidaExterna1.Name = "gboxSalidaExterna1"
        Me.gboxSalidaExterna1.Size = New System.Drawing.Size(267, 75)
        Me.gboxSalidaExterna1.TabIndex = 9
        Me.gboxSalidaExterna1.TabStop = False
        '
        'txtMTU200TmpSalida1
        '
        Me.txtMTU200TmpSalida1.Location = New System.Drawing.Point(95, 47)
        Me.txtMTU200TmpSalida1.Mask = "999,9"
        Me.txtMTU200TmpSalida1.Name = "txtMTU200TmpSalida1"
        Me.txtMTU200TmpSalida1.Size = New System.Drawing.Size(45, 20)
        Me.txtMTU200TmpSalida1.TabIndex = 104
        Me.txtMTU200TmpSalida1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMTU200TmpSalida1seg
        '
        Me.lblMTU200TmpSalida1seg.AutoSize = True
        Me.lblMTU200TmpSalida1seg.Location = New System.Drawing.Point(144, 50)
        Me.lblMTU200TmpSalida1seg.Name = "lblMTU200TmpSalida1seg"
        Me.lblMTU200TmpSalida1seg.Size = New System.Drawing.Size(64, 13)
        Me.lblMTU200TmpSalida1seg.TabIndex = 7
        Me.lblMTU200TmpSalida1seg.Text = "(XXX,X seg)"
        '
        'rbnAbiertoMTU200Salida1
        '
        Me.rbnAbiertoMTU200Salida1.AutoSize = True
        Me.rbnAbiertoMTU200Salida1.Location = New System.Drawing.Point(12, 22)
        Me.rbnAbiertoMTU200Salida1.Name = "rbnAbiertoMTU200Salida1"
        Me.rbnAbiertoMTU200Salida1.Size = New System.Drawing.Size(58, 17)
        Me.rbnAbiertoMTU200Salida1.TabIndex = 4
        Me.rbnAbiertoMTU200Salida1.TabStop = True
        Me.rbnAbiertoMTU200Salida1.Text = "Abierto"
        Me.rbnAbiertoMTU200Salida1.UseVisualStyleBackColor = True
        '
        'lblMTU200TmpSalida1
        '
        Me.lblMTU200TmpSalida1.AutoSize = True
        Me.lblMTU200TmpSalida1.Location = New System.Drawing.Point(9, 50)
        Me.lblMTU200TmpSalida1.Name = "lblMTU200TmpSalida1"
        Me.lblMTU200TmpSalida1.Size = New System.Drawing.Size(89, 13)
        Me.lblMTU200TmpSalida1.TabIndex = 8
        Me.lblMTU200TmpSalida1.Text = "Tmp. activación :"
        '
        'rbnCerradoMTU200Salida1
        '
        Me.rbnCerradoMTU200Salida1.AutoSize = True
        Me.rbnCerradoMTU200Salida1.Location = New System.Drawing.Point(76, 22)
        Me.rbnCerradoMTU200Salida1.Name = "rbnCerradoMTU200Salida1"
        Me.rbnCerradoMTU200Salida1.Size = New System.Drawing.Size(62, 17)
        Me.rbnCerradoMTU200Salida1.TabIndex = 5
        Me.rbnCerradoMTU200Salida1.TabStop = True
        Me.rbnCerradoMTU200Salida1.Text = "Cerrado"
        Me.rbnCerradoMTU200Salida1.UseVisualStyleBackColor = True
        '
        'TabPage34
        '
        Me.TabPage34.Controls.Add(Me.gboxSalidaExterna2)
        Me.TabPage34.Location = New System.Drawing.Point(4, 22)
        Me.TabPage34.Name = "TabPage34"
        Me.TabPage34.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage34.Size = New System.Drawing.Size(287, 93)
        Me.TabPage34.TabIndex = 1
        Me.TabPage34.Text = "Salida 2"
        Me.TabPage34.UseVisualStyleBackColor = True
        '
        'gboxSalidaExterna2
        '
        Me.gboxSalidaExterna2.Controls.Add(Me.txtMTU200TmpSalida2)
        Me.gboxSalidaExterna2.Controls.Add(Me.rbnAbiertoMTU200Salida2)
        Me.gboxSalidaExterna2.Controls.Add(Me.lblMTU200TmpSalida2seg)
        Me.gboxSalidaExterna2.Controls.Add(Me.rbnCerradoMTU200Salida2)
        Me.gboxSalidaExterna2.Controls.Add(Me.lblMTU200TmpSalida2)
        Me.gboxSalidaExterna2.Location = New System.Drawing.Point(9, 9)
        Me.gboxSalidaExterna2.Name = "gboxSalidaExterna2"
        Me.gboxSalidaExterna2.Size = New System.Drawing.Size(267, 75)
        Me.gboxSalidaExterna2.TabIndex = 9
        Me.gboxSalidaExterna2.TabStop = False
        '
        'txtMTU200TmpSalida2
        '
        Me.txtMTU200TmpSalida2.Location = New System.Drawing.Point(95, 47)
        Me.txtMTU200TmpSalida2.Mask = "999,9"
        Me.txtMTU200TmpSalida2.Name = "txtMTU200TmpSalida2"
        Me.txtMTU200TmpSalida2.Size = New System.Drawing.Size(45, 20)
        Me.txtMTU200TmpSalida2.TabIndex = 103
        Me.txtMTU200TmpSalida2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rbnAbiertoMTU200Salida2
        '
        Me.rbnAbiertoMTU200Salida2.AutoSize = True
        Me.rbnAbiertoMTU200Salida2.Location = New System.Drawing.Point(12, 22)
        Me.rbnAbiertoMTU200Salida2.Name = "rbnAbiertoMTU200Salida2"
        Me.rbnAbiertoMTU200Salida2.Size = New System.Drawing.Size(58, 17)
        Me.rbnAbiertoMTU200Salida2.TabIndex = 4
        Me.rbnAbiertoMTU200Salida2.TabStop = True
        Me.rbnAbiertoMTU200Salida2.Text = "Abierto"
        Me.rbnAbiertoMTU200Salida2.UseVisualStyleBackColor = True
        '
        'lblMTU200TmpSalida2seg
        '
        Me.lblMTU200TmpSalida2seg.AutoSize = True
        Me.lblMTU200TmpSalida2seg.Location = New System.Drawing.Point(144, 50)
        Me.lblMTU200TmpSalida2seg.Name = "lblMTU200TmpSalida2seg"
        Me.lblMTU200TmpSalida2seg.Size = New System.Drawing.Size(64, 13)
        Me.lblMTU200TmpSalida2seg.TabIndex = 7
        Me.lblMTU200TmpSalida2seg.Text = "(XXX,X seg)"
        '
        'rbnCerradoMTU200Salida2
        '
        Me.rbnCerradoMTU200Salida2.AutoSize = True
        Me.rbnCerradoMTU200Salida2.Location = New System.Drawing.Point(76, 22)
        Me.rbnCerradoMTU200Salida2.Name = "rbnCerradoMTU200Salida2"
        Me.rbnCerradoMTU200Salida2.Size = New System.Drawing.Size(62, 17)
        Me.rbnCerradoMTU200Salida2.TabIndex = 5
        Me.rbnCerradoMTU200Salida2.TabStop = True
        Me.rbnCerradoMTU200Salida2.Text = "Cerrado"
        Me.rbnCerradoMTU200Salida2.UseVisualStyleBackColor = True
        '
        'lblMTU200TmpSalida2
        '
        Me.lblMTU200TmpSalida2.AutoSize = True
        Me.lblMTU200TmpSalida2.Location = New System.Drawing.Point(9, 50)
        Me.lblMTU200TmpSalida2.Name = "lblMTU200TmpSalida2"
        Me.lblMTU200TmpSalida2.Size = New System.Drawing.Size(89, 13)
        Me.lblMTU200TmpSalida2.TabIndex = 8
        Me.lblMTU200TmpSalida2.Text = "Tmp. activación :"
        '
        'TabPage35
        '
        Me.TabPage35.Controls.Add(Me.gboxSalidaExterna3)
        Me.TabPage35.Location = New System.Drawing.Point(4, 22)
        Me.TabPage35.Name = "TabPage35"
        Me.TabPage35.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage35.Size = New System.Drawing.Size(287, 93)
        Me.TabPage35.TabIndex = 2
        Me.TabPage35.Text = "Salida 3"
        Me.TabPage35.UseVisualStyleBackColor = True
        '
        'gboxSalidaExterna3
        '
        Me.gboxSalidaExterna3.Controls.Add(Me.txtMTU200TmpSalida3)
        Me.gboxSalidaExterna3.Controls.Add(Me.rbnCerradoMTU200Salida3)
        Me.gboxSalidaExterna3.Controls.Add(Me.rbnAbiertoMTU200Salida3)
        Me.gboxSalidaExterna3.Controls.Add(Me.lblMTU200TmpSalida3seg)
        Me.gboxSalidaExterna3.Controls.Add(Me.lblMTU200TmpSalida3)
        Me.gboxSalidaExterna3.Location = New System.Drawing.Point(9, 9)
        Me.gboxSalidaExterna3.Name = "gboxSalidaExterna3"
        Me.gboxSalidaExterna3.Size = New System.Drawing.Size(267, 75)
        Me.gboxSalidaExterna3.TabIndex = 4
        Me.gboxSalidaExterna3.TabStop = False
        '
        'txtMTU200TmpSalida3
        '
        Me.txtMTU200TmpSalida3.Location = New System.Drawing.Point(95, 47)
        Me.txtMTU200TmpSalida3.Mask = "999,9"
        Me.txtMTU200TmpSalida3.Name = "txtMTU200TmpSalida3"
        Me.txtMTU200TmpSalida3.Size = New System.Drawing.Size(45, 20)
        Me.txtMTU200TmpSalida3.TabIndex = 103
        Me.txtMTU200TmpSalida3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rbnCerradoMTU200Salida3
        '
        Me.rbnCerradoMTU200Salida3.AutoSize = True
        Me.rbnCerradoMTU200Salida3.Location = New System.Drawing.Point(76, 22)
        Me.rbnCerradoMTU200Salida3.Name = "rbnCerradoMTU200Salida3"
        Me.rbnCerradoMTU200Salida3.Size = New System.Drawing.Size(62, 17)
        Me.rbnCerradoMTU200Salida3.TabIndex = 0
        Me.rbnCerradoMTU200Salida3.TabStop = True
        Me.rbnCerradoMTU200Salida3.Text = "Cerrado"
        Me.rbnCerradoMTU200Salida3.UseVisualStyleBackColor = True
        '
        'rbnAbiertoMTU200Salida3
        '
        Me.rbnAbiertoMTU200Salida3.AutoSize = True
        Me.rbnAbiertoMTU200Salida3.Location = New System.Drawing.Point(12, 22)
        Me.rbnAbiertoMTU200Salida3.Name = "rbnAbiertoMTU200Salida3"
        Me.rbnAbiertoMTU200Salida3.Size = New System.Drawing.Size(58, 17)
        Me.rbnAbiertoMTU200Salida3.TabIndex = 0
        Me.rbnAbiertoMTU200Salida3.TabStop = True
        Me.rbnAbiertoMTU200Salida3.Text = "Abierto"
        Me.rbnAbiertoMTU200Salida3.UseVisualStyleBackColor = True
        '
        'lblMTU200TmpSalida3seg
        '
        Me.lblMTU200TmpSalida3seg.AutoSize = True
        Me.lblMTU200TmpSalida3seg.Location = New System.Drawing.Point(144, 50)
        Me.lblMTU200TmpSalida3seg.Name = "lblMTU200TmpSalida3seg"
        Me.lblMTU200TmpSalida3seg.Size = New System.Drawing.Size(64, 13)
        Me.lblMTU200TmpSalida3seg.TabIndex = 3
        Me.lblMTU200TmpSalida3seg.Text = "(XXX,X seg)"
        '
        'lblMTU200TmpSalida3
        '
        Me.lblMTU200TmpSalida3.AutoSize = True
        Me.lblMTU200TmpSalida3.Location = New System.Drawing.Point(9, 50)
        Me.lblMTU200TmpSalida3.Name = "lblMTU200TmpSalida3"
        Me.lblMTU200TmpSalida3.Size = New System.Drawing.Size(89, 13)
        Me.lblMTU200TmpSalida3.TabIndex = 3
        Me.lblMTU200TmpSalida3.Text = "Tmp. activación :"
        '
        'btnLeerMemoria
        '
        Me.btnLeerMemoria.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLeerMemoria.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnLeerMemoria.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnLeerMemoria.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnLeerMemoria.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLeerMemoria.Location = New System.Drawing.Point(897, 643)
        Me.btnLeerMemoria.Name = "btnLeerMemoria"
        Me.btnLeerMemoria.Size = New System.Drawing.Size(116, 28)
        Me.btnLeerMemoria.TabIndex = 1
        Me.btnLeerMemoria.Text = "Leer"
        Me.btnLeerMemoria.UseVisualStyleBackColor = True
        '
        'GroupBox53
        '
        Me.GroupBox53.Controls.Add(Me.cmbTipoSBD)
        Me.GroupBox53.Controls.Add(Me.lblResetMTU200ms)
        Me.GroupBox53.Controls.Add(Me.txtMaxMensajesMTU200)
        Me.GroupBox53.Controls.Add(Me.txtTiempoIridiumOff)
        Me.GroupBox53.Controls.Add(Me.txtTimeoutMTU200)
        Me.GroupBox53.Controls.Add(Me.lblTiempoIridiumOffMin)
        Me.GroupBox53.Controls.Add(Me.lblTimeoutMTU200min)
        Me.GroupBox53.Controls.Add(Me.lblTiempoIridiumOnMin)
        Me.GroupBox53.Controls.Add(Me.lblResetSinRegMTU200min)
        Me.GroupBox53.Controls.Add(Me.txtResetMTU200)
        Me.GroupBox53.Controls.Add(Me.txtTiempoIridiumOn)
        Me.GroupBox53.Controls.Add(Me.txtResetSinRegMTU200)
        Me.GroupBox53.Controls.Add(Me.txtPasswordMTU200)
        Me.GroupBox53.Controls.Add(Me.lblMaxMensajesMTU200)
        Me.GroupBox53.Controls.Add(Me.lblTipoSBD)
        Me.GroupBox53.Controls.Add(Me.lblTiempoIridiumOff)
        Me.GroupBox53.Controls.Add(Me.lblResetMTU200)
        Me.GroupBox53.Controls.Add(Me.lblTiempoIridiumOn)
        Me.GroupBox53.Controls.Add(Me.lblPasswordMTU200)
        Me.GroupBox53.Controls.Add(Me.lblTimeoutMTU200)
        Me.GroupBox53.Controls.Add(Me.lblResetSinRegMTU200)
        Me.GroupBox53.Location = New System.Drawing.Point(686, 291)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Size = New System.Drawing.Size(327, 218)
        Me.GroupBox53.TabIndex = 131
        Me.GroupBox53.TabStop = False
        '
        'cmbTipoSBD
        '
        Me.cmbTipoSBD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoSBD.FormattingEnabled = True
        Me.cmbTipoSBD.Items.AddRange(New Object() {"NO", "SI"})
        Me.cmbTipoSBD.Location = New System.Drawing.Point(198, 185)
        Me.cmbTipoSBD.Name = "cmbTipoSBD"
        Me.cmbTipoSBD.Size = New System.Drawing.Size(104, 21)
        Me.cmbTipoSBD.TabIndex = 127
        '
        'lblResetMTU200ms
        '
        Me.lblResetMTU200ms.AutoSize = True
        Me.lblResetMTU200ms.Location = New System.Drawing.Point(261, 117)
        Me.lblResetMTU200ms.Name = "lblResetMTU200ms"
        Me.lblResetMTU200ms.Size = New System.Drawing.Size(52, 13)
        Me.lblResetMTU200ms.TabIndex = 7
        Me.lblResetMTU200ms.Text = "x 100 ms."
        '
        'txtMaxMensajesMTU200
        '
        Me.txtMaxMensajesMTU200.Location = New System.Drawing.Point(198, 89)
        Me.txtMaxMensajesMTU200.Name = "txtMaxMensajesMTU200"
        Me.txtMaxMensajesMTU200.Size = New System.Drawing.Size(47, 20)
        Me.txtMaxMensajesMTU200.TabIndex = 4
        '
        'txtTiempoIridiumOff
        '
        Me.txtTiempoIridiumOff.Location = New System.Drawing.Point(198, 161)
        Me.txtTiempoIridiumOff.Name = "txtTiempoIridiumOff"
        Me.txtTiempoIridiumOff.Size = New System.Drawing.Size(47, 20)
        Me.txtTiempoIridiumOff.TabIndex = 4
        '
        'txtTimeoutMTU200
        '
        Me.txtTimeoutMTU200.Location = New System.Drawing.Point(198, 65)
        Me.txtTimeoutMTU200.Name = "txtTimeoutMTU200"
        Me.txtTimeoutMTU200.Size = New System.Drawing.Size(47, 20)
        Me.txtTimeoutMTU200.TabIndex = 4
        '
        'lblTiempoIridiumOffMin
        '
        Me.lblTiempoIridiumOffMin.AutoSize = True
        Me.lblTiempoIridiumOffMin.Location = New System.Drawing.Point(261, 165)
        Me.lblTiempoIridiumOffMin.Name = "lblTiempoIridiumOffMin"
        Me.lblTiempoIridiumOffMin.Size = New System.Drawing.Size(26, 13)
        Me.lblTiempoIridiumOffMin.TabIndex = 126
        Me.lblTiempoIridiumOffMin.Text = "min."
        '
        'lblTimeoutMTU200min
        '
        Me.lblTimeoutMTU200min.AutoSize = True
        Me.lblTimeoutMTU200min.Location = New System.Drawing.Point(261, 69)
        Me.lblTimeoutMTU200min.Name = "lblTimeoutMTU200min"
        Me.lblTimeoutMTU200min.Size = New System.Drawing.Size(26, 13)
        Me.lblTimeoutMTU200min.TabIndex = 126
        Me.lblTimeoutMTU200min.Text = "min."
        '
        'lblTiempoIridiumOnMin
        '
        Me.lblTiempoIridiumOnMin.AutoSize = True
        Me.lblTiempoIridiumOnMin.Location = New System.Drawing.Point(261, 141)
        Me.lblTiempoIridiumOnMin.Name = "lblTiempoIridiumOnMin"
        Me.lblTiempoIridiumOnMin.Size = New System.Drawing.Size(26, 13)
        Me.lblTiempoIridiumOnMin.TabIndex = 126
        Me.lblTiempoIridiumOnMin.Text = "min."
        '
        'lblResetSinRegMTU200min
        '
        Me.lblResetSinRegMTU200min.AutoSize = True
        Me.lblResetSinRegMTU200min.Location = New System.Drawing.Point(261, 45)
        Me.lblResetSinRegMTU200min.Name = "lblResetSinRegMTU200min"
        Me.lblResetSinRegMTU200min.Size = New System.Drawing.Size(26, 13)
        Me.lblResetSinRegMTU200min.TabIndex = 126
        Me.lblResetSinRegMTU200min.Text = "min."
        '
        'txtResetMTU200
        '
        Me.txtResetMTU200.Location = New System.Drawing.Point(198, 113)
        Me.txtResetMTU200.Name = "txtResetMTU200"
        Me.txtResetMTU200.Size = New System.Drawing.Size(47, 20)
        Me.txtResetMTU200.TabIndex = 2
        '
        'txtTiempoIridiumOn
        '
        Me.txtTiempoIridiumOn.Location = New System.Drawing.Point(198, 137)
        Me.txtTiempoIridiumOn.Name = "txtTiempoIridiumOn"
        Me.txtTiempoIridiumOn.Size = New System.Drawing.Size(47, 20)
        Me.txtTiempoIridiumOn.TabIndex = 2
        '
        'txtResetSinRegMTU200
        '
        Me.txtResetSinRegMTU200.Location = New System.Drawing.Point(198, 41)
        Me.txtResetSinRegMTU200.Name = "txtResetSinRegMTU200"
        Me.txtResetSinRegMTU200.Size = New System.Drawing.Size(47, 20)
        Me.txtResetSinRegMTU200.TabIndex = 2
        '
        'txtPasswordMTU200
        '
        Me.txtPasswordMTU200.Location = New System.Drawing.Point(198, 17)
        Me.txtPasswordMTU200.MaxLength = 14
        Me.txtPasswordMTU200.Name = "txtPasswordMTU200"
        Me.txtPasswordMTU200.Size = New System.Drawing.Size(104, 20)
        Me.txtPasswordMTU200.TabIndex = 1
        '
        'lblMaxMensajesMTU200
        '
        Me.lblMaxMensajesMTU200.AutoSize = True
        Me.lblMaxMensajesMTU200.Location = New System.Drawing.Point(8, 93)
        Me.lblMaxMensajesMTU200.Name = "lblMaxMensajesMTU200"
        Me.lblMaxMensajesMTU200.Size = New System.Drawing.Size(137, 13)
        Me.lblMaxMensajesMTU200.TabIndex = 0
        Me.lblMaxMensajesMTU200.Text = "Máx mensajes Iridium /día :"
        '
        'lblTipoSBD
        '
        Me.lblTipoSBD.AutoSize = True
        Me.lblTipoSBD.Location = New System.Drawing.Point(8, 189)
        Me.lblTipoSBD.Name = "lblTipoSBD"
        Me.lblTipoSBD.Size = New System.Drawing.Size(143, 13)
        Me.lblTipoSBD.TabIndex = 0
        Me.lblTipoSBD.Text = "Codificación mensajes SBD :"
        '
        'lblTiempoIridiumOff
        '
        Me.lblTiempoIridiumOff.AutoSize = True
        Me.lblTiempoIridiumOff.Location = New System.Drawing.Point(8, 165)
        Me.lblTiempoIridiumOff.Name = "lblTiempoIridiumOff"
        Me.lblTiempoIridiumOff.Size = New System.Drawing.Size(104, 13)
        Me.lblTiempoIridiumOff.TabIndex = 0
        Me.lblTiempoIridiumOff.Text = "Tiempo Iridium OFF :"
        '
        'lblResetMTU200
        '
        Me.lblResetMTU200.AutoSize = True
        Me.lblResetMTU200.Location = New System.Drawing.Point(8, 117)
        Me.lblResetMTU200.Name = "lblResetMTU200"
        Me.lblResetMTU200.Size = New System.Drawing.Size(107, 13)
        Me.lblResetMTU200.TabIndex = 0
        Me.lblResetMTU200.Text = "Tiempo reset Iridium :"
        '
        'lblTiempoIridiumOn
        '
        Me.lblTiempoIridiumOn.AutoSize = True
        Me.lblTiempoIridiumOn.Location = New System.Drawing.Point(8, 141)
        Me.lblTiempoIridiumOn.Name = "lblTiempoIridiumOn"
        Me.lblTiempoIridiumOn.Size = New System.Drawing.Size(100, 13)
        Me.lblTiempoIridiumOn.TabIndex = 0
        Me.lblTiempoIridiumOn.Text = "Tiempo Iridium ON :"
        '
        'lblPasswordMTU200
        '
        Me.lblPasswordMTU200.AutoSize = True
        Me.lblPasswordMTU200.Location = New System.Drawing.Point(8, 21)
        Me.lblPasswordMTU200.Name = "lblPasswordMTU200"
        Me.lblPasswordMTU200.Size = New System.Drawing.Size(111, 13)
        Me.lblPasswordMTU200.TabIndex = 0
        Me.lblPasswordMTU200.Text = "Clave acceso Iridium :"
        '
        'lblTimeoutMTU200
        '
        Me.lblTimeoutMTU200.AutoSize = True
        Me.lblTimeoutMTU200.Location = New System.Drawing.Point(8, 69)
        Me.lblTimeoutMTU200.Name = "lblTimeoutMTU200"
        Me.lblTimeoutMTU200.Size = New System.Drawing.Size(160, 13)
        Me.lblTimeoutMTU200.TabIndex = 0
        Me.lblTimeoutMTU200.Text = "Timeout envio mensajes Iridium :"
        '
        'lblResetSinRegMTU200
        '
        Me.lblResetSinRegMTU200.AutoSize = True
        Me.lblResetSinRegMTU200.Location = New System.Drawing.Point(8, 45)
        Me.lblResetSinRegMTU200.Name = "lblResetSinRegMTU200"
        Me.lblResetSinRegMTU200.Size = New System.Drawing.Size(148, 13)
        Me.lblResetSinRegMTU200.TabIndex = 0
        Me.lblResetSinRegMTU200.Text = "Reset Iridium sin registrar red :"
        '
        'btnConfigurarMT300
        '
        Me.btnConfigurarMT300.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConfigurarMT300.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnConfigurarMT300.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnConfigurarMT300.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnConfigurarMT300.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfigurarMT300.Location = New System.Drawing.Point(897, 677)
        Me.btnConfigurarMT300.Name = "btnConfigurarMT300"
        Me.btnConfigurarMT300.Size = New System.Drawing.Size(116, 28)
        Me.btnConfigurarMT300.TabIndex = 2
        Me.btnConfigurarMT300.Text = "Escribir"
        Me.btnConfigurarMT300.UseVisualStyleBackColor = True
        '
        'GroupBox52
        '
        Me.GroupBox52.Controls.Add(Me.lblCTemperatura)
        Me.GroupBox52.Controls.Add(Me.lblsDeteccionDia)
        Me.GroupBox52.Controls.Add(Me.lblVTensionBateriaBaja)
        Me.GroupBox52.Controls.Add(Me.lblAcorrienteDectNoche)
        Me.GroupBox52.Controls.Add(Me.lblACorrienteNoche)
        Me.GroupBox52.Controls.Add(Me.lblMtu300MaxACorrienteBaliza)
        Me.GroupBox52.Controls.Add(Me.txtTmpDeteccionDia)
        Me.GroupBox52.Controls.Add(Me.lblTmpDeteccionDia)
        Me.GroupBox52.Controls.Add(Me.txtRPM)
        Me.GroupBox52.Controls.Add(Me.lblRPM)
        Me.GroupBox52.Controls.Add(Me.txtMaximaTemperatura)
        Me.GroupBox52.Controls.Add(Me.lblMaximaTemperatura)
        Me.GroupBox52.Controls.Add(Me.txtAjusteCorrienteBaliza)
        Me.GroupBox52.Controls.Add(Me.lblAjusteCorrienteBaliza)
        Me.GroupBox52.Controls.Add(Me.txtMaxCorrienteBaliza)
        Me.GroupBox52.Controls.Add(Me.lblMaxCorrienteBaliza)
        Me.GroupBox52.Controls.Add(Me.cboxFondoEscala)
        Me.GroupBox52.Controls.Add(Me.lblFondoEscala)
        Me.GroupBox52.Controls.Add(Me.txtCorrienteDetecNoche)
        Me.GroupBox52.Controls.Add(Me.lblCorrienteDetecNoche)
        Me.GroupBox52.Controls.Add(Me.txtCorrienteNoche)
        Me.GroupBox52.Controls.Add(Me.lblCorrienteNoche)
        Me.GroupBox52.Controls.Add(Me.txtTensionBateriaBaja)
        Me.GroupBox52.Controls.Add(Me.lblTensionBateriaBaja)
        Me.GroupBox52.Location = New System.Drawing.Point(328, 3)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Size = New System.Drawing.Size(335, 275)
        Me.GroupBox52.TabIndex = 130
        Me.GroupBox52.TabStop = False
        '
        'lblCTemperatura
        '
        Me.lblCTemperatura.AutoSize = True
        Me.lblCTemperatura.Location = New System.Drawing.Point(263, 238)
        Me.lblCTemperatura.Name = "lblCTemperatura"
        Me.lblCTemperatura.Size = New System.Drawing.Size(21, 13)
        Me.lblCTemperatura.TabIndex = 126
        Me.lblCTemperatura.Text = "º C"
        '
        'lblsDeteccionDia
        '
        Me.lblsDeteccionDia.AutoSize = True
        Me.lblsDeteccionDia.Location = New System.Drawing.Point(263, 211)
        Me.lblsDeteccionDia.Name = "lblsDeteccionDia"
        Me.lblsDeteccionDia.Size = New System.Drawing.Size(15, 13)
        Me.lblsDeteccionDia.TabIndex = 126
        Me.lblsDeteccionDia.Text = "s."
        '
        'lblVTensionBateriaBaja
        '
        Me.lblVTensionBateriaBaja.AutoSize = True
        Me.lblVTensionBateriaBaja.Location = New System.Drawing.Point(263, 157)
        Me.lblVTensionBateriaBaja.Name = "lblVTensionBateriaBaja"
        Me.lblVTensionBateriaBaja.Size = New System.Drawing.Size(14, 13)
        Me.lblVTensionBateriaBaja.TabIndex = 126
        Me.lblVTensionBateriaBaja.Text = "V"
        '
        'lblAcorrienteDectNoche
        '
        Me.lblAcorrienteDectNoche.AutoSize = True
        Me.lblAcorrienteDectNoche.Location = New System.Drawing.Point(263, 104)
        Me.lblAcorrienteDectNoche.Name = "lblAcorrienteDectNoche"
        Me.lblAcorrienteDectNoche.Size = New System.Drawing.Size(14, 13)
        Me.lblAcorrienteDectNoche.TabIndex = 126
        Me.lblAcorrienteDectNoche.Text = "A"
        '
        'lblACorrienteNoche
        '
        Me.lblACorrienteNoche.AutoSize = True
        Me.lblACorrienteNoche.Location = New System.Drawing.Point(263, 76)
        Me.lblACorrienteNoche.Name = "lblACorrienteNoche"
        Me.lblACorrienteNoche.Size = New System.Drawing.Size(14, 13)
        Me.lblACorrienteNoche.TabIndex = 126
        Me.lblACorrienteNoche.Text = "A"
        '
        'lblMtu300MaxACorrienteBaliza
        '
        Me.lblMtu300MaxACorrienteBaliza.AutoSize = True
        Me.lblMtu300MaxACorrienteBaliza.Location = New System.Drawing.Point(263, 49)
        Me.lblMtu300MaxACorrienteBaliza.Name = "lblMtu300MaxACorrienteBaliza"
        Me.lblMtu300MaxACorrienteBaliza.Size = New System.Drawing.Size(14, 13)
        Me.lblMtu300MaxACorrienteBaliza.TabIndex = 126
        Me.lblMtu300MaxACorrienteBaliza.Text = "A"
        '
        'txtTmpDeteccionDia
        '
        Me.txtTmpDeteccionDia.Location = New System.Drawing.Point(168, 208)
        Me.txtTmpDeteccionDia.Name = "txtTmpDeteccionDia"
        Me.txtTmpDeteccionDia.Size = New System.Drawing.Size(89, 20)
        Me.txtTmpDeteccionDia.TabIndex = 90
        '
        'lblTmpDeteccionDia
        '
        Me.lblTmpDeteccionDia.AutoSize = True
        Me.lblTmpDeteccionDia.Location = New System.Drawing.Point(8, 211)
        Me.lblTmpDeteccionDia.Name = "lblTmpDeteccionDia"
        Me.lblTmpDeteccionDia.Size = New System.Drawing.Size(142, 13)
        Me.lblTmpDeteccionDia.TabIndex = 89
        Me.lblTmpDeteccionDia.Text = "Tiempo máx. detección día :"
        '
        'txtRPM
        '
        Me.txtRPM.Location = New System.Drawing.Point(168, 181)
        Me.txtRPM.Name = "txtRPM"
        Me.txtRPM.Size = New System.Drawing.Size(89, 20)
        Me.txtRPM.TabIndex = 88
        '
        'lblRPM
        '
        Me.lblRPM.AutoSize = True
        Me.lblRPM.Location = New System.Drawing.Point(8, 184)
        Me.lblRPM.Name = "lblRPM"
        Me.lblRPM.Size = New System.Drawing.Size(34, 13)
        Me.lblRPM.TabIndex = 87
        Me.lblRPM.Text = "RPM:"
        '
        'txtMaximaTemperatura
        '
        Me.txtMaximaTemperatura.Location = New System.Drawing.Point(168, 235)
        Me.txtMaximaTemperatura.Name = "txtMaximaTemperatura"
        Me.txtMaximaTemperatura.Size = New System.Drawing.Size(89, 20)
        Me.txtMaximaTemperatura.TabIndex = 86
        '
        'lblMaximaTemperatura
        '
        Me.lblMaximaTemperatura.AutoSize = True
        Me.lblMaximaTemperatura.Location = New System.Drawing.Point(8, 238)
        Me.lblMaximaTemperatura.Name = "lblMaximaTemperatura"
        Me.lblMaximaTemperatura.Size = New System.Drawing.Size(105, 13)
        Me.lblMaximaTemperatura.TabIndex = 85
        Me.lblMaximaTemperatura.Text = "Máxima temperatura:"
        '
        'txtAjusteCorrienteBaliza
        '
        Me.txtAjusteCorrienteBaliza.Location = New System.Drawing.Point(168, 126)
        Me.txtAjusteCorrienteBaliza.Name = "txtAjusteCorrienteBaliza"
        Me.txtAjusteCorrienteBaliza.Size = New System.Drawing.Size(89, 20)
        Me.txtAjusteCorrienteBaliza.TabIndex = 84
        '
        'lblAjusteCorrienteBaliza
        '
        Me.lblAjusteCorrienteBaliza.AutoSize = True
        Me.lblAjusteCorrienteBaliza.Location = New System.Drawing.Point(8, 130)
        Me.lblAjusteCorrienteBaliza.Name = "lblAjusteCorrienteBaliza"
        Me.lblAjusteCorrienteBaliza.Size = New System.Drawing.Size(135, 13)
        Me.lblAjusteCorrienteBaliza.TabIndex = 83
        Me.lblAjusteCorrienteBaliza.Text = "Corrección corriente baliza:"
        '
        'txtMaxCorrienteBaliza
        '
        Me.txtMaxCorrienteBaliza.Location = New System.Drawing.Point(168, 46)
        Me.txtMaxCorrienteBaliza.Name = "txtMaxCorrienteBaliza"
        Me.txtMaxCorrienteBaliza.Size = New System.Drawing.Size(89, 20)
        Me.txtMaxCorrienteBaliza.TabIndex = 82
        '
        'lblMaxCorrienteBaliza
        '
        Me.lblMaxCorrienteBaliza.AutoSize = True
        Me.lblMaxCorrienteBaliza.Location = New System.Drawing.Point(8, 49)
        Me.lblMaxCorrienteBaliza.Name = "lblMaxCorrienteBaliza"
        Me.lblMaxCorrienteBaliza.Size = New System.Drawing.Size(120, 13)
        Me.lblMaxCorrienteBaliza.TabIndex = 81
        Me.lblMaxCorrienteBaliza.Text = "Máxima corriente baliza:"
    End Sub

End Class
