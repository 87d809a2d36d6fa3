Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        '
        'cboxFondoEscala
        '
        Me.cboxFondoEscala.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxFondoEscala.FormattingEnabled = True
        Me.cboxFondoEscala.Items.AddRange(New Object() {"15A", "100A"})
        Me.cboxFondoEscala.Location = New System.Drawing.Point(168, 19)
        Me.cboxFondoEscala.Name = "cboxFondoEscala"
        Me.cboxFondoEscala.Size = New System.Drawing.Size(89, 21)
        Me.cboxFondoEscala.TabIndex = 70
        '
        'lblFondoEscala
        '
        Me.lblFondoEscala.AutoSize = True
        Me.lblFondoEscala.Location = New System.Drawing.Point(8, 22)
        Me.lblFondoEscala.Name = "lblFondoEscala"
        Me.lblFondoEscala.Size = New System.Drawing.Size(155, 13)
        Me.lblFondoEscala.TabIndex = 69
        Me.lblFondoEscala.Text = "Fondo escala corriente p. solar:"
        '
        'txtCorrienteDetecNoche
        '
        Me.txtCorrienteDetecNoche.Location = New System.Drawing.Point(168, 100)
        Me.txtCorrienteDetecNoche.Name = "txtCorrienteDetecNoche"
        Me.txtCorrienteDetecNoche.Size = New System.Drawing.Size(89, 20)
        Me.txtCorrienteDetecNoche.TabIndex = 14
        '
        'lblCorrienteDetecNoche
        '
        Me.lblCorrienteDetecNoche.AutoSize = True
        Me.lblCorrienteDetecNoche.Location = New System.Drawing.Point(8, 103)
        Me.lblCorrienteDetecNoche.Name = "lblCorrienteDetecNoche"
        Me.lblCorrienteDetecNoche.Size = New System.Drawing.Size(159, 13)
        Me.lblCorrienteDetecNoche.TabIndex = 13
        Me.lblCorrienteDetecNoche.Text = "Mín. corriente detección noche:"
        '
        'txtCorrienteNoche
        '
        Me.txtCorrienteNoche.Location = New System.Drawing.Point(168, 73)
        Me.txtCorrienteNoche.Name = "txtCorrienteNoche"
        Me.txtCorrienteNoche.Size = New System.Drawing.Size(89, 20)
        Me.txtCorrienteNoche.TabIndex = 12
        '
        'lblCorrienteNoche
        '
        Me.lblCorrienteNoche.AutoSize = True
        Me.lblCorrienteNoche.Location = New System.Drawing.Point(8, 76)
        Me.lblCorrienteNoche.Name = "lblCorrienteNoche"
        Me.lblCorrienteNoche.Size = New System.Drawing.Size(155, 13)
        Me.lblCorrienteNoche.TabIndex = 11
        Me.lblCorrienteNoche.Text = "C. buen funcionamiento noche:"
        '
        'txtTensionBateriaBaja
        '
        Me.txtTensionBateriaBaja.Location = New System.Drawing.Point(168, 154)
        Me.txtTensionBateriaBaja.Name = "txtTensionBateriaBaja"
        Me.txtTensionBateriaBaja.Size = New System.Drawing.Size(89, 20)
        Me.txtTensionBateriaBaja.TabIndex = 10
        '
        'lblTensionBateriaBaja
        '
        Me.lblTensionBateriaBaja.AutoSize = True
        Me.lblTensionBateriaBaja.Location = New System.Drawing.Point(8, 157)
        Me.lblTensionBateriaBaja.Name = "lblTensionBateriaBaja"
        Me.lblTensionBateriaBaja.Size = New System.Drawing.Size(140, 13)
        Me.lblTensionBateriaBaja.TabIndex = 9
        Me.lblTensionBateriaBaja.Text = "Tensión alarma bateria baja:"
        '
        'gboxInfoMTU300
        '
        Me.gboxInfoMTU300.Controls.Add(Me.txtTipoDispositivo)
        Me.gboxInfoMTU300.Controls.Add(Me.txtInfoFechaFabricacion)
        Me.gboxInfoMTU300.Controls.Add(Me.lblInfoFechaFabricacion)
        Me.gboxInfoMTU300.Controls.Add(Me.txtInfoNumSerie)
        Me.gboxInfoMTU300.Controls.Add(Me.lblInfoNumSerie)
        Me.gboxInfoMTU300.Controls.Add(Me.txtInfoFirmware)
        Me.gboxInfoMTU300.Controls.Add(Me.lblInfoDispositivo)
        Me.gboxInfoMTU300.Controls.Add(Me.txtInfoDispositivo)
        Me.gboxInfoMTU300.Controls.Add(Me.lblTipoDispositivo)
        Me.gboxInfoMTU300.Location = New System.Drawing.Point(686, 523)
        Me.gboxInfoMTU300.Name = "gboxInfoMTU300"
        Me.gboxInfoMTU300.Size = New System.Drawing.Size(327, 109)
        Me.gboxInfoMTU300.TabIndex = 122
        Me.gboxInfoMTU300.TabStop = False
        Me.gboxInfoMTU300.Text = "Información:"
        '
        'txtTipoDispositivo
        '
        Me.txtTipoDispositivo.Location = New System.Drawing.Point(168, 16)
        Me.txtTipoDispositivo.Name = "txtTipoDispositivo"
        Me.txtTipoDispositivo.Size = New System.Drawing.Size(97, 20)
        Me.txtTipoDispositivo.TabIndex = 40
        '
        'txtInfoFechaFabricacion
        '
        Me.txtInfoFechaFabricacion.Enabled = False
        Me.txtInfoFechaFabricacion.Location = New System.Drawing.Point(168, 82)
        Me.txtInfoFechaFabricacion.Name = "txtInfoFechaFabricacion"
        Me.txtInfoFechaFabricacion.Size = New System.Drawing.Size(97, 20)
        Me.txtInfoFechaFabricacion.TabIndex = 39
        '
        'lblInfoFechaFabricacion
        '
        Me.lblInfoFechaFabricacion.AutoSize = True
        Me.lblInfoFechaFabricacion.Location = New System.Drawing.Point(48, 86)
        Me.lblInfoFechaFabricacion.Name = "lblInfoFechaFabricacion"
        Me.lblInfoFechaFabricacion.Size = New System.Drawing.Size(98, 13)
        Me.lblInfoFechaFabricacion.TabIndex = 38
        Me.lblInfoFechaFabricacion.Text = "Fecha fabricación :"
        '
        'txtInfoNumSerie
        '
        Me.txtInfoNumSerie.Enabled = False
        Me.txtInfoNumSerie.Location = New System.Drawing.Point(168, 60)
        Me.txtInfoNumSerie.Name = "txtInfoNumSerie"
        Me.txtInfoNumSerie.Size = New System.Drawing.Size(97, 20)
        Me.txtInfoNumSerie.TabIndex = 37
        '
        'lblInfoNumSerie
        '
        Me.lblInfoNumSerie.AutoSize = True
        Me.lblInfoNumSerie.Location = New System.Drawing.Point(48, 64)
        Me.lblInfoNumSerie.Name = "lblInfoNumSerie"
        Me.lblInfoNumSerie.Size = New System.Drawing.Size(52, 13)
        Me.lblInfoNumSerie.TabIndex = 36
        Me.lblInfoNumSerie.Text = "Nº Serie :"
        '
        'txtInfoFirmware
        '
        Me.txtInfoFirmware.Enabled = False
        Me.txtInfoFirmware.Location = New System.Drawing.Point(222, 38)
        Me.txtInfoFirmware.Name = "txtInfoFirmware"
        Me.txtInfoFirmware.Size = New System.Drawing.Size(43, 20)
        Me.txtInfoFirmware.TabIndex = 35
        '
        'lblInfoDispositivo
        '
        Me.lblInfoDispositivo.AutoSize = True
        Me.lblInfoDispositivo.Location = New System.Drawing.Point(48, 42)
        Me.lblInfoDispositivo.Name = "lblInfoDispositivo"
        Me.lblInfoDispositivo.Size = New System.Drawing.Size(110, 13)
        Me.lblInfoDispositivo.TabIndex = 34
        Me.lblInfoDispositivo.Text = "Hardware - Firmware :"
        '
        'txtInfoDispositivo
        '
        Me.txtInfoDispositivo.Enabled = False
        Me.txtInfoDispositivo.Location = New System.Drawing.Point(168, 38)
        Me.txtInfoDispositivo.Name = "txtInfoDispositivo"
        Me.txtInfoDispositivo.Size = New System.Drawing.Size(43, 20)
        Me.txtInfoDispositivo.TabIndex = 33
        '
        'lblTipoDispositivo
        '
        Me.lblTipoDispositivo.AutoSize = True
        Me.lblTipoDispositivo.Location = New System.Drawing.Point(48, 20)
        Me.lblTipoDispositivo.Name = "lblTipoDispositivo"
        Me.lblTipoDispositivo.Size = New System.Drawing.Size(34, 13)
        Me.lblTipoDispositivo.TabIndex = 32
        Me.lblTipoDispositivo.Text = "Tipo :"
        '
        'GroupBox51
        '
        Me.GroupBox51.Controls.Add(Me.lblminInterrogacionMFSINCLOC)
        Me.GroupBox51.Controls.Add(Me.lblSoffsetSincronismo)
        Me.GroupBox51.Controls.Add(Me.lblMinInterrogacionMin)
        Me.GroupBox51.Controls.Add(Me.lblminResetMFSINLOC)
        Me.GroupBox51.Controls.Add(Me.txtMinutosInterrogacionMFSINCLOC)
        Me.GroupBox51.Controls.Add(Me.txtMinutosResetMFSINCLOC)
        Me.GroupBox51.Controls.Add(Me.lblMinutosResetMFSINCLOC)
        Me.GroupBox51.Controls.Add(Me.lblMinutosInterrogacionMFSINCLOC)
        Me.GroupBox51.Controls.Add(Me.txtMinInterrogacion)
        Me.GroupBox51.Controls.Add(Me.lblMinInterrogacion)
        Me.GroupBox51.Controls.Add(Me.txtOffsetSincronismo)
        Me.GroupBox51.Controls.Add(Me.lblOffsetSincronismo)
        Me.GroupBox51.Controls.Add(Me.cboxBalizaEmergencia)
        Me.GroupBox51.Controls.Add(Me.lblBalizaEmergencia)
        Me.GroupBox51.Controls.Add(Me.cboxSincronismo)
        Me.GroupBox51.Controls.Add(Me.lblSincronismo)
        Me.GroupBox51.Controls.Add(Me.cboxFuncionalidad2puerto)
        Me.GroupBox51.Controls.Add(Me.lblFuncionalidad2puerto)
        Me.GroupBox51.Controls.Add(Me.cboxFuncionalidadExterna)
        Me.GroupBox51.Controls.Add(Me.lblFuncionalidadExterna)
        Me.GroupBox51.Location = New System.Drawing.Point(12, 488)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Size = New System.Drawing.Size(298, 205)
        Me.GroupBox51.TabIndex = 129
        Me.GroupBox51.TabStop = False
        '
        'lblminInterrogacionMFSINCLOC
        '
        Me.lblminInterrogacionMFSINCLOC.AutoSize = True
        Me.lblminInterrogacionMFSINCLOC.Location = New System.Drawing.Point(263, 131)
        Me.lblminInterrogacionMFSINCLOC.Name = "lblminInterrogacionMFSINCLOC"
        Me.lblminInterrogacionMFSINCLOC.Size = New System.Drawing.Size(26, 13)
        Me.lblminInterrogacionMFSINCLOC.TabIndex = 126
        Me.lblminInterrogacionMFSINCLOC.Text = "min."
        '
        'lblSoffsetSincronismo
        '
        Me.lblSoffsetSincronismo.AutoSize = True
        Me.lblSoffsetSincronismo.Location = New System.Drawing.Point(263, 85)
        Me.lblSoffsetSincronismo.Name = "lblSoffsetSincronismo"
        Me.lblSoffsetSincronismo.Size = New System.Drawing.Size(15, 13)
        Me.lblSoffsetSincronismo.TabIndex = 126
        Me.lblSoffsetSincronismo.Text = "s."
        '
        'lblMinInterrogacionMin
        '
        Me.lblMinInterrogacionMin.AutoSize = True
        Me.lblMinInterrogacionMin.Location = New System.Drawing.Point(263, 108)
        Me.lblMinInterrogacionMin.Name = "lblMinInterrogacionMin"
        Me.lblMinInterrogacionMin.Size = New System.Drawing.Size(26, 13)
        Me.lblMinInterrogacionMin.TabIndex = 126
        Me.lblMinInterrogacionMin.Text = "min."
        '
        'lblminResetMFSINLOC
        '
        Me.lblminResetMFSINLOC.AutoSize = True
        Me.lblminResetMFSINLOC.Location = New System.Drawing.Point(263, 155)
        Me.lblminResetMFSINLOC.Name = "lblminResetMFSINLOC"
        Me.lblminResetMFSINLOC.Size = New System.Drawing.Size(26, 13)
        Me.lblminResetMFSINLOC.TabIndex = 126
        Me.lblminResetMFSINLOC.Text = "min."
        '
        'txtMinutosInterrogacionMFSINCLOC
        '
        Me.txtMinutosInterrogacionMFSINCLOC.Location = New System.Drawing.Point(168, 128)
        Me.txtMinutosInterrogacionMFSINCLOC.Name = "txtMinutosInterrogacionMFSINCLOC"
        Me.txtMinutosInterrogacionMFSINCLOC.Size = New System.Drawing.Size(89, 20)
        Me.txtMinutosInterrogacionMFSINCLOC.TabIndex = 114
        '
        'txtMinutosResetMFSINCLOC
        '
        Me.txtMinutosResetMFSINCLOC.Location = New System.Drawing.Point(168, 152)
        Me.txtMinutosResetMFSINCLOC.Name = "txtMinutosResetMFSINCLOC"
        Me.txtMinutosResetMFSINCLOC.Size = New System.Drawing.Size(89, 20)
        Me.txtMinutosResetMFSINCLOC.TabIndex = 118
        '
        'lblMinutosResetMFSINCLOC
        '
        Me.lblMinutosResetMFSINCLOC.AutoSize = True
        Me.lblMinutosResetMFSINCLOC.Location = New System.Drawing.Point(8, 155)
        Me.lblMinutosResetMFSINCLOC.Name = "lblMinutosResetMFSINCLOC"
        Me.lblMinutosResetMFSINCLOC.Size = New System.Drawing.Size(137, 13)
        Me.lblMinutosResetMFSINCLOC.TabIndex = 117
        Me.lblMinutosResetMFSINCLOC.Text = "Minutos reset MFSINCLOC:"
        '
        'lblMinutosInterrogacionMFSINCLOC
        '
        Me.lblMinutosInterrogacionMFSINCLOC.AutoSize = True
        Me.lblMinutosInterrogacionMFSINCLOC.Location = New System.Drawing.Point(8, 131)
        Me.lblMinutosInterrogacionMFSINCLOC.Name = "lblMinutosInterrogacionMFSINCLOC"
        Me.lblMinutosInterrogacionMFSINCLOC.Size = New System.Drawing.Size(139, 13)
        Me.lblMinutosInterrogacionMFSINCLOC.TabIndex = 115
        Me.lblMinutosInterrogacionMFSINCLOC.Text = "Interrogación MFSINCLOC :"
        '
        'txtMinInterrogacion
        '
        Me.txtMinInterrogacion.Location = New System.Drawing.Point(168, 105)
        Me.txtMinInterrogacion.Name = "txtMinInterrogacion"
        Me.txtMinInterrogacion.Size = New System.Drawing.Size(89, 20)
        Me.txtMinInterrogacion.TabIndex = 112
        '
        'lblMinInterrogacion
        '
        Me.lblMinInterrogacion.AutoSize = True
        Me.lblMinInterrogacion.Location = New System.Drawing.Point(8, 108)
        Me.lblMinInterrogacion.Name = "lblMinInterrogacion"
        Me.lblMinInterrogacion.Size = New System.Drawing.Size(105, 13)
        Me.lblMinInterrogacion.TabIndex = 111
        Me.lblMinInterrogacion.Text = "Interrogación MF12 :"
        '
        'txtOffsetSincronismo
        '
        Me.txtOffsetSincronismo.Location = New System.Drawing.Point(168, 82)
        Me.txtOffsetSincronismo.Name = "txtOffsetSincronismo"
        Me.txtOffsetSincronismo.Size = New System.Drawing.Size(89, 20)
        Me.txtOffsetSincronismo.TabIndex = 110
        '
        'lblOffsetSincronismo
        '
        Me.lblOffsetSincronismo.AutoSize = True
        Me.lblOffsetSincronismo.Location = New System.Drawing.Point(8, 85)
        Me.lblOffsetSincronismo.Name = "lblOffsetSincronismo"
        Me.lblOffsetSincronismo.Size = New System.Drawing.Size(96, 13)
        Me.lblOffsetSincronismo.TabIndex = 109
        Me.lblOffsetSincronismo.Text = "Offset sincronismo:"
        '
        'cboxBalizaEmergencia
        '
        Me.cboxBalizaEmergencia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxBalizaEmergencia.FormattingEnabled = True
        Me.cboxBalizaEmergencia.Items.AddRange(New Object() {"NO", "SI"})
        Me.cboxBalizaEmergencia.Location = New System.Drawing.Point(168, 13)
        Me.cboxBalizaEmergencia.Name = "cboxBalizaEmergencia"
        Me.cboxBalizaEmergencia.Size = New System.Drawing.Size(89, 21)
        Me.cboxBalizaEmergencia.TabIndex = 108
        '
        'lblBalizaEmergencia
        '
        Me.lblBalizaEmergencia.AutoSize = True
        Me.lblBalizaEmergencia.Location = New System.Drawing.Point(8, 16)
        Me.lblBalizaEmergencia.Name = "lblBalizaEmergencia"
        Me.lblBalizaEmergencia.Size = New System.Drawing.Size(96, 13)
        Me.lblBalizaEmergencia.TabIndex = 107
        Me.lblBalizaEmergencia.Text = "Baliza emergencia:"
        '
        'cboxSincronismo
        '
        Me.cboxSincronismo.AutoCompleteCustomSource.AddRange(New String() {"NO", "SI"})
        Me.cboxSincronismo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxSincronismo.FormattingEnabled = True
        Me.cboxSincronismo.Items.AddRange(New Object() {"NO", "SI"})
        Me.cboxSincronismo.Location = New System.Drawing.Point(168, 59)
        Me.cboxSincronismo.Name = "cboxSincronismo"
        Me.cboxSincronismo.Size = New System.Drawing.Size(89, 21)
        Me.cboxSincronismo.TabIndex = 106
        '
        'lblSincronismo
        '
        Me.lblSincronismo.AutoSize = True
        Me.lblSincronismo.Location = New System.Drawing.Point(8, 62)
        Me.lblSincronismo.Name = "lblSincronismo"
        Me.lblSincronismo.Size = New System.Drawing.Size(67, 13)
        Me.lblSincronismo.TabIndex = 105
        Me.lblSincronismo.Text = "Sincronismo:"
        '
        'cboxFuncionalidad2puerto
        '
        Me.cboxFuncionalidad2puerto.AutoCompleteCustomSource.AddRange(New String() {"Ninguno", "MF12", "Tarjeta expansora"})
        Me.cboxFuncionalidad2puerto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxFuncionalidad2puerto.FormattingEnabled = True
        Me.cboxFuncionalidad2puerto.Items.AddRange(New Object() {"Ninguno", "MF12", "Tarjeta Expansora"})
        Me.cboxFuncionalidad2puerto.Location = New System.Drawing.Point(168, 36)
        Me.cboxFuncionalidad2puerto.Name = "cboxFuncionalidad2puerto"
        Me.cboxFuncionalidad2puerto.Size = New System.Drawing.Size(89, 21)
        Me.cboxFuncionalidad2puerto.TabIndex = 104
        '
        'lblFuncionalidad2puerto
        '
        Me.lblFuncionalidad2puerto.AutoSize = True
        Me.lblFuncionalidad2puerto.Location = New System.Drawing.Point(8, 39)
        Me.lblFuncionalidad2puerto.Name = "lblFuncionalidad2puerto"
        Me.lblFuncionalidad2puerto.Size = New System.Drawing.Size(160, 13)
        Me.lblFuncionalidad2puerto.TabIndex = 103
        Me.lblFuncionalidad2puerto.Text = "Fun. 2º puerto comunicaciones :"
        '
        'cboxFuncionalidadExterna
        '
        Me.cboxFuncionalidadExterna.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxFuncionalidadExterna.FormattingEnabled = True
        Me.cboxFuncionalidadExterna.Items.AddRange(New Object() {"Sensor de giro", "Entrada externa 4"})
        Me.cboxFuncionalidadExterna.Location = New System.Drawing.Point(168, 174)
        Me.cboxFuncionalidadExterna.Name = "cboxFuncionalidadExterna"
        Me.cboxFuncionalidadExterna.Size = New System.Drawing.Size(116, 21)
        Me.cboxFuncionalidadExterna.TabIndex = 72
        '
        'lblFuncionalidadExterna
        '
        Me.lblFuncionalidadExterna.AutoSize = True
        Me.lblFuncionalidadExterna.Location = New System.Drawing.Point(8, 177)
        Me.lblFuncionalidadExterna.Name = "lblFuncionalidadExterna"
        Me.lblFuncionalidadExterna.Size = New System.Drawing.Size(153, 13)
        Me.lblFuncionalidadExterna.TabIndex = 71
        Me.lblFuncionalidadExterna.Text = "Funcionalidad entrada externa:"
        '
        'GroupBox50
        '
        Me.GroupBox50.Controls.Add(Me.txtMaximaVariacionDistancia)
        Me.GroupBox50.Controls.Add(Me.cmbMesAdelantoHora)
        Me.GroupBox50.Controls.Add(Me.cmbMesAtrasoHora)
        Me.GroupBox50.Controls.Add(Me.lblmMaximaVariacionDistancia)
        Me.GroupBox50.Controls.Add(Me.lblminMaxoffGPS)
        Me.GroupBox50.Controls.Add(Me.lblminMaxonGPS)
        Me.GroupBox50.Controls.Add(Me.chkModGPS)
        Me.GroupBox50.Controls.Add(Me.txtMinSatelites)
        Me.GroupBox50.Controls.Add(Me.lblMinSatelites)
        Me.GroupBox50.Controls.Add(Me.txtMinimaCalidadGPS)
        Me.GroupBox50.Controls.Add(Me.lblMinimaCalidadGPS)
        Me.GroupBox50.Controls.Add(Me.txtTiempoGPSoff)
        Me.GroupBox50.Controls.Add(Me.lblTiempoGPSoff)
        Me.GroupBox50.Controls.Add(Me.txtTiempoOnGPS)
        Me.GroupBox50.Controls.Add(Me.lblTiempoOnGPS)
        Me.GroupBox50.Controls.Add(Me.txtRadioBorneo)
        Me.GroupBox50.Controls.Add(Me.lblMaximaVariacionDistancia)
        Me.GroupBox50.Controls.Add(Me.lblRadioBorneo)
        Me.GroupBox50.Controls.Add(Me.txtDesvioMin)
        Me.GroupBox50.Controls.Add(Me.txtDesvioHoras)
        Me.GroupBox50.Controls.Add(Me.lblDesvioHorariopuntos)
        Me.GroupBox50.Controls.Add(Me.cboxSignoDesvio)
        Me.GroupBox50.Controls.Add(Me.lblDesvioHorario)
        Me.GroupBox50.Controls.Add(Me.lblMesAdelantoHora)
        Me.GroupBox50.Controls.Add(Me.lblMesAtrasoHora)
        Me.GroupBox50.Location = New System.Drawing.Point(328, 290)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New System.Drawing.Size(335, 299)
        Me.GroupBox50.TabIndex = 128
        Me.GroupBox50.TabStop = False
        '
        'txtMaximaVariacionDistancia
        '
        Me.txtMaximaVariacionDistancia.Location = New System.Drawing.Point(157, 229)
        Me.txtMaximaVariacionDistancia.Name = "txtMaximaVariacionDistancia"
        Me.txtMaximaVariacionDistancia.Size = New System.Drawing.Size(60, 20)
        Me.txtMaximaVariacionDistancia.TabIndex = 129
        '
        'cmbMesAdelantoHora
        '
        Me.cmbMesAdelantoHora.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMesAdelantoHora.FormattingEnabled = True
        Me.cmbMesAdelantoHora.Items.AddRange(New Object() {"Ninguno", "Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"})
        Me.cmbMesAdelantoHora.Location = New System.Drawing.Point(157, 177)
        Me.cmbMesAdelantoHora.Name = "cmbMesAdelantoHora"
        Me.cmbMesAdelantoHora.Size = New System.Drawing.Size(113, 21)
        Me.cmbMesAdelantoHora.TabIndex = 128
        '
        'cmbMesAtrasoHora
        '
        Me.cmbMesAtrasoHora.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMesAtrasoHora.FormattingEnabled = True
        Me.cmbMesAtrasoHora.Items.AddRange(New Object() {"Ninguno", "Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"})
        Me.cmbMesAtrasoHora.Location = New System.Drawing.Point(157, 151)
        Me.cmbMesAtrasoHora.Name = "cmbMesAtrasoHora"
        Me.cmbMesAtrasoHora.Size = New System.Drawing.Size(113, 21)
        Me.cmbMesAtrasoHora.TabIndex = 127
        '
        'lblmMaximaVariacionDistancia
        '
        Me.lblmMaximaVariacionDistancia.AutoSize = True
        Me.lblmMaximaVariacionDistancia.Location = New System.Drawing.Point(224, 233)
        Me.lblmMaximaVariacionDistancia.Name = "lblmMaximaVariacionDistancia"
        Me.lblmMaximaVariacionDistancia.Size = New System.Drawing.Size(18, 13)
        Me.lblmMaximaVariacionDistancia.TabIndex = 126
        Me.lblmMaximaVariacionDistancia.Text = "m."
        '
        'lblminMaxoffGPS
        '
        Me.lblminMaxoffGPS.AutoSize = True
        Me.lblminMaxoffGPS.Location = New System.Drawing.Point(224, 46)
        Me.lblminMaxoffGPS.Name = "lblminMaxoffGPS"
        Me.lblminMaxoffGPS.Size = New System.Drawing.Size(26, 13)
        Me.lblminMaxoffGPS.TabIndex = 126
        Me.lblminMaxoffGPS.Text = "min."
        '
        'lblminMaxonGPS
        '
        Me.lblminMaxonGPS.AutoSize = True
        Me.lblminMaxonGPS.Location = New System.Drawing.Point(224, 19)
        Me.lblminMaxonGPS.Name = "lblminMaxonGPS"
        Me.lblminMaxonGPS.Size = New System.Drawing.Size(26, 13)
        Me.lblminMaxonGPS.TabIndex = 126
        Me.lblminMaxonGPS.Text = "min."
        '
        'chkModGPS
        '
        Me.chkModGPS.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkModGPS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chkModGPS.Location = New System.Drawing.Point(14, 259)
        Me.chkModGPS.Name = "chkModGPS"
        Me.chkModGPS.Size = New System.Drawing.Size(203, 15)
        Me.chkModGPS.TabIndex = 119
        Me.chkModGPS.Text = "Módulo GPS  "
        Me.chkModGPS.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.chkModGPS.UseVisualStyleBackColor = True
        '
        'txtMinSatelites
        '
        Me.txtMinSatelites.Location = New System.Drawing.Point(157, 70)
        Me.txtMinSatelites.Name = "txtMinSatelites"
        Me.txtMinSatelites.Size = New System.Drawing.Size(60, 20)
        Me.txtMinSatelites.TabIndex = 98
        '
        'lblMinSatelites
        '
        Me.lblMinSatelites.AutoSize = True
        Me.lblMinSatelites.Location = New System.Drawing.Point(11, 73)
        Me.lblMinSatelites.Name = "lblMinSatelites"
        Me.lblMinSatelites.Size = New System.Drawing.Size(145, 13)
        Me.lblMinSatelites.TabIndex = 97
        Me.lblMinSatelites.Text = "Mínima cantidad de satélites:"
        '
        'txtMinimaCalidadGPS
        '
        Me.txtMinimaCalidadGPS.Location = New System.Drawing.Point(157, 97)
        Me.txtMinimaCalidadGPS.Name = "txtMinimaCalidadGPS"
        Me.txtMinimaCalidadGPS.Size = New System.Drawing.Size(60, 20)
        Me.txtMinimaCalidadGPS.TabIndex = 96
        '
        'lblMinimaCalidadGPS
        '
        Me.lblMinimaCalidadGPS.AutoSize = True
        Me.lblMinimaCalidadGPS.Location = New System.Drawing.Point(11, 100)
        Me.lblMinimaCalidadGPS.Name = "lblMinimaCalidadGPS"
        Me.lblMinimaCalidadGPS.Size = New System.Drawing.Size(150, 13)
        Me.lblMinimaCalidadGPS.TabIndex = 95
        Me.lblMinimaCalidadGPS.Text = "Mínima calidad de señal GPS:"
        '
        'txtTiempoGPSoff
        '
        Me.txtTiempoGPSoff.Location = New System.Drawing.Point(157, 43)
        Me.txtTiempoGPSoff.Name = "txtTiempoGPSoff"
        Me.txtTiempoGPSoff.Size = New System.Drawing.Size(60, 20)
        Me.txtTiempoGPSoff.TabIndex = 94
        '
        'lblTiempoGPSoff
        '
        Me.lblTiempoGPSoff.AutoSize = True
        Me.lblTiempoGPSoff.Location = New System.Drawing.Point(11, 46)
        Me.lblTiempoGPSoff.Name = "lblTiempoGPSoff"
        Me.lblTiempoGPSoff.Size = New System.Drawing.Size(88, 13)
        Me.lblTiempoGPSoff.TabIndex = 93
        Me.lblTiempoGPSoff.Text = "Tiempo GPS off :"
        '
        'txtTiempoOnGPS
        '
        Me.txtTiempoOnGPS.Location = New System.Drawing.Point(157, 16)
        Me.txtTiempoOnGPS.Name = "txtTiempoOnGPS"
        Me.txtTiempoOnGPS.Size = New System.Drawing.Size(60, 20)
        Me.txtTiempoOnGPS.TabIndex = 92
        '
        'lblTiempoOnGPS
        '
        Me.lblTiempoOnGPS.AutoSize = True
        Me.lblTiempoOnGPS.Location = New System.Drawing.Point(11, 19)
        Me.lblTiempoOnGPS.Name = "lblTiempoOnGPS"
        Me.lblTiempoOnGPS.Size = New System.Drawing.Size(110, 13)
        Me.lblTiempoOnGPS.TabIndex = 91
        Me.lblTiempoOnGPS.Text = "Tiempo máx on GPS :"
        '
        'txtRadioBorneo
        '
        Me.txtRadioBorneo.Location = New System.Drawing.Point(157, 202)
        Me.txtRadioBorneo.Name = "txtRadioBorneo"
        Me.txtRadioBorneo.Size = New System.Drawing.Size(60, 20)
        Me.txtRadioBorneo.TabIndex = 80
        '
        'lblMaximaVariacionDistancia
        '
        Me.lblMaximaVariacionDistancia.AutoSize = True
        Me.lblMaximaVariacionDistancia.Location = New System.Drawing.Point(12, 233)
        Me.lblMaximaVariacionDistancia.Name = "lblMaximaVariacionDistancia"
        Me.lblMaximaVariacionDistancia.Size = New System.Drawing.Size(140, 13)
        Me.lblMaximaVariacionDistancia.TabIndex = 79
        Me.lblMaximaVariacionDistancia.Text = "Máxima variación distancia :"
        '
        'lblRadioBorneo
        '
        Me.lblRadioBorneo.AutoSize = True
        Me.lblRadioBorneo.Location = New System.Drawing.Point(11, 206)
        Me.lblRadioBorneo.Name = "lblRadioBorneo"
        Me.lblRadioBorneo.Size = New System.Drawing.Size(110, 13)
        Me.lblRadioBorneo.TabIndex = 79
        Me.lblRadioBorneo.Text = "Radio de Borneo (m.):"
        '
        'txtDesvioMin
        '
        Me.txtDesvioMin.Location = New System.Drawing.Point(240, 124)
        Me.txtDesvioMin.Name = "txtDesvioMin"
        Me.txtDesvioMin.Size = New System.Drawing.Size(28, 20)
        Me.txtDesvioMin.TabIndex = 67
        Me.txtDesvioMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDesvioHoras
        '
        Me.txtDesvioHoras.Location = New System.Drawing.Point(204, 124)
        Me.txtDesvioHoras.Name = "txtDesvioHoras"
        Me.txtDesvioHoras.Size = New System.Drawing.Size(28, 20)
        Me.txtDesvioHoras.TabIndex = 66
        Me.txtDesvioHoras.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDesvioHorariopuntos
        '
        Me.lblDesvioHorariopuntos.AutoSize = True
        Me.lblDesvioHorariopuntos.Location = New System.Drawing.Point(231, 127)
        Me.lblDesvioHorariopuntos.Name = "lblDesvioHorariopuntos"
        Me.lblDesvioHorariopuntos.Size = New System.Drawing.Size(10, 13)
        Me.lblDesvioHorariopuntos.TabIndex = 68
        Me.lblDesvioHorariopuntos.Text = ":"
        '
        'cboxSignoDesvio
        '
        Me.cboxSignoDesvio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxSignoDesvio.FormattingEnabled = True
        Me.cboxSignoDesvio.Items.AddRange(New Object() {"+", "-"})
        Me.cboxSignoDesvio.Location = New System.Drawing.Point(157, 124)
        Me.cboxSignoDesvio.Name = "cboxSignoDesvio"
        Me.cboxSignoDesvio.Size = New System.Drawing.Size(37, 21)
        Me.cboxSignoDesvio.TabIndex = 28
        '
        'lblDesvioHorario
        '
        Me.lblDesvioHorario.AutoSize = True
        Me.lblDesvioHorario.Location = New System.Drawing.Point(11, 127)
        Me.lblDesvioHorario.Name = "lblDesvioHorario"
        Me.lblDesvioHorario.Size = New System.Drawing.Size(82, 13)
        Me.lblDesvioHorario.TabIndex = 27
        Me.lblDesvioHorario.Text = "Desvío Horario:"
        '
        'lblMesAdelantoHora
        '
        Me.lblMesAdelantoHora.AutoSize = True
        Me.lblMesAdelantoHora.Location = New System.Drawing.Point(11, 180)
        Me.lblMesAdelantoHora.Name = "lblMesAdelantoHora"
        Me.lblMesAdelantoHora.Size = New System.Drawing.Size(98, 13)
        Me.lblMesAdelantoHora.TabIndex = 25
        Me.lblMesAdelantoHora.Text = "Mes adelanto hora:"
        '
        'lblMesAtrasoHora
        '
        Me.lblMesAtrasoHora.AutoSize = True
        Me.lblMesAtrasoHora.Location = New System.Drawing.Point(11, 154)
        Me.lblMesAtrasoHora.Name = "lblMesAtrasoHora"
        Me.lblMesAtrasoHora.Size = New System.Drawing.Size(86, 13)
        Me.lblMesAtrasoHora.TabIndex = 23
        Me.lblMesAtrasoHora.Text = "Mes atraso hora:"
        '
        'tabEstadoER
        '
        Me.tabEstadoER.BackColor = System.Drawing.Color.Transparent
        Me.tabEstadoER.Controls.Add(Me.Panel14)
        Me.tabEstadoER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.tabEstadoER.Location = New System.Drawing.Point(4, 22)
        Me.tabEstadoER.Name = "tabEstadoER"
        Me.tabEstadoER.Padding = New System.Windows.Forms.Padding(3)
        Me.tabEstadoER.Size = New System.Drawing.Size(1051, 717)
        Me.tabEstadoER.TabIndex = 2
        Me.tabEstadoER.Text = "Estado ER"
        '
        'Panel14
        '
        Me.Panel14.AutoScroll = True
        Me.Panel14.BackColor = System.Drawing.Color.White
        Me.Panel14.Controls.Add(Me.Label1)
        Me.Panel14.Controls.Add(Me.chkMtu300EstadoConexion232)
        Me.Panel14.Controls.Add(Me.txtEstadoNumero)
        Me.Panel14.Controls.Add(Me.GroupBox22)
        Me.Panel14.Controls.Add(Me.btnEstadoBalizaSig)
        Me.Panel14.Controls.Add(Me.txtEstadoLongitud)
        Me.Panel14.Controls.Add(Me.btnEstadoBalizaAnt)
        Me.Panel14.Controls.Add(Me.chkEstadoActualizacionAutomatica)
        Me.Panel14.Controls.Add(Me.txtEstadoNombre)
        Me.Panel14.Controls.Add(Me.btnMTU300EstadoTransceiver)
        Me.Panel14.Controls.Add(Me.btnEstadoActualizarBalizasRegist)
        Me.Panel14.Controls.Add(Me.btnVerEstadoBaliza_MTU300)
        Me.Panel14.Controls.Add(Me.cmbEstadoRegistroBalizas)
        Me.Panel14.Controls.Add(Me.GroupBox12)
        Me.Panel14.Controls.Add(Me.Label35)
        Me.Panel14.Controls.Add(Me.txtEstadoRSI)
        Me.Panel14.Controls.Add(Me.txtEstadoBaliza)
        Me.Panel14.Controls.Add(Me.Label298)
        Me.Panel14.Controls.Add(Me.Label36)
        Me.Panel14.Controls.Add(Me.Label78)
        Me.Panel14.Controls.Add(Me.txtEstadoFecha)
        Me.Panel14.Controls.Add(Me.txtEstadoRevoluciones)
        Me.Panel14.Controls.Add(Me.Label37)
        Me.Panel14.Controls.Add(Me.Label79)
        Me.Panel14.Controls.Add(Me.txtEstadoHora)
        Me.Panel14.Controls.Add(Me.txtEstadoTemp)
        Me.Panel14.Controls.Add(Me.Label39)
        Me.Panel14.Controls.Add(Me.Label80)
        Me.Panel14.Controls.Add(Me.txtEstadoResultado)
        Me.Panel14.Controls.Add(Me.txtEstadoPanelAcumulado)
        Me.Panel14.Controls.Add(Me.Label70)
        Me.Panel14.Controls.Add(Me.Label72)
        Me.Panel14.Controls.Add(Me.txtEstadoLatitud)
        Me.Panel14.Controls.Add(Me.txtEstadoPanelInstantaneo)
        Me.Panel14.Controls.Add(Me.Label71)
        Me.Panel14.Controls.Add(Me.lblMMBTensionCorrAnal1)
        Me.Panel14.Controls.Add(Me.txtEstadoNumSatelites)
        Me.Panel14.Controls.Add(Me.txtEstadoCorriente)
        Me.Panel14.Controls.Add(Me.Label77)
        Me.Panel14.Controls.Add(Me.Label74)
        Me.Panel14.Controls.Add(Me.txtEstadoQGPS)
        Me.Panel14.Controls.Add(Me.txtEstadoTension)
        Me.Panel14.Controls.Add(Me.Label76)
        Me.Panel14.Controls.Add(Me.Label75)
        Me.Panel14.Controls.Add(Me.txtEstadoDistancia)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(3, 3)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1045, 711)
        Me.Panel14.TabIndex = 44
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Baliza :"
        '
        'chkMtu300EstadoConexion232
        '
        Me.chkMtu300EstadoConexion232.AutoSize = True
        Me.chkMtu300EstadoConexion232.Location = New System.Drawing.Point(592, 43)
        Me.chkMtu300EstadoConexion232.Name = "chkMtu300EstadoConexion232"
        Me.chkMtu300EstadoConexion232.Size = New System.Drawing.Size(141, 17)
        Me.chkMtu300EstadoConexion232.TabIndex = 43
        Me.chkMtu300EstadoConexion232.Text = "Conexión directa RS232"
        Me.chkMtu300EstadoConexion232.UseVisualStyleBackColor = True
        '
        'txtEstadoNumero
        '
        Me.txtEstadoNumero.Location = New System.Drawing.Point(230, 11)
        Me.txtEstadoNumero.Name = "txtEstadoNumero"
        Me.txtEstadoNumero.Size = New System.Drawing.Size(36, 20)
        Me.txtEstadoNumero.TabIndex = 2
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.pboxEstadoSalida3)
        Me.GroupBox22.Controls.Add(Me.lblEstadoSalida1)
        Me.GroupBox22.Controls.Add(Me.pboxEstadoSalida2)
        Me.GroupBox22.Controls.Add(Me.lblEstadoSalida2)
        Me.GroupBox22.Controls.Add(Me.pboxEstadoSalida1)
        Me.GroupBox22.Controls.Add(Me.lblEstadoSalida3)
        Me.GroupBox22.Location = New System.Drawing.Point(313, 5)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(242, 120)
        Me.GroupBox22.TabIndex = 42
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Estado Salida"
        '
        'pboxEstadoSalida3
        '
        Me.pboxEstadoSalida3.Image = CType(resources.GetObject("pboxEstadoSalida3.Image"), System.Drawing.Image)
        Me.pboxEstadoSalida3.Location = New System.Drawing.Point(13, 94)
        Me.pboxEstadoSalida3.Name = "pboxEstadoSalida3"
        Me.pboxEstadoSalida3.Size = New System.Drawing.Size(16, 16)
        Me.pboxEstadoSalida3.TabIndex = 39
        Me.pboxEstadoSalida3.TabStop = False
        '
        'lblEstadoSalida1
        '
        Me.lblEstadoSalida1.AutoSize = True
        Me.lblEstadoSalida1.Location = New System.Drawing.Point(35, 36)
        Me.lblEstadoSalida1.Name = "lblEstadoSalida1"
        Me.lblEstadoSalida1.Size = New System.Drawing.Size(113, 13)
        Me.lblEstadoSalida1.TabIndex = 21
        Me.lblEstadoSalida1.Text = "Estado Salida Digital 1"
        '
        'pboxEstadoSalida2
        '
        Me.pboxEstadoSalida2.Image = CType(resources.GetObject("pboxEstadoSalida2.Image"), System.Drawing.Image)
        Me.pboxEstadoSalida2.Location = New System.Drawing.Point(13, 65)
        Me.pboxEstadoSalida2.Name = "pboxEstadoSalida2"
        Me.pboxEstadoSalida2.Size = New System.Drawing.Size(16, 16)
        Me.pboxEstadoSalida2.TabIndex = 38
        Me.pboxEstadoSalida2.TabStop = False
        '
        'lblEstadoSalida2
        '
        Me.lblEstadoSalida2.AutoSize = True
        Me.lblEstadoSalida2.Location = New System.Drawing.Point(35, 65)
        Me.lblEstadoSalida2.Name = "lblEstadoSalida2"
        Me.lblEstadoSalida2.Size = New System.Drawing.Size(113, 13)
        Me.lblEstadoSalida2.TabIndex = 22
        Me.lblEstadoSalida2.Text = "Estado Salida Digital 2"
        '
        'pboxEstadoSalida1
        '
        Me.pboxEstadoSalida1.Image = CType(resources.GetObject("pboxEstadoSalida1.Image"), System.Drawing.Image)
        Me.pboxEstadoSalida1.Location = New System.Drawing.Point(13, 33)
        Me.pboxEstadoSalida1.Name = "pboxEstadoSalida1"
        Me.pboxEstadoSalida1.Size = New System.Drawing.Size(16, 16)
        Me.pboxEstadoSalida1.TabIndex = 37
        Me.pboxEstadoSalida1.TabStop = False
        '
        'lblEstadoSalida3
        '
        Me.lblEstadoSalida3.AutoSize = True
        Me.lblEstadoSalida3.Location = New System.Drawing.Point(35, 94)
        Me.lblEstadoSalida3.Name = "lblEstadoSalida3"
        Me.lblEstadoSalida3.Size = New System.Drawing.Size(113, 13)
        Me.lblEstadoSalida3.TabIndex = 23
        Me.lblEstadoSalida3.Text = "Estado Salida Digital 3"
        '
        'btnEstadoBalizaSig
        '
        Me.btnEstadoBalizaSig.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEstadoBalizaSig.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnEstadoBalizaSig.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEstadoBalizaSig.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEstadoBalizaSig.Location = New System.Drawing.Point(860, 516)
        Me.btnEstadoBalizaSig.Name = "btnEstadoBalizaSig"
        Me.btnEstadoBalizaSig.Size = New System.Drawing.Size(45, 28)
        Me.btnEstadoBalizaSig.TabIndex = 3
        Me.btnEstadoBalizaSig.Text = ">>"
        Me.btnEstadoBalizaSig.UseVisualStyleBackColor = True
        Me.btnEstadoBalizaSig.Visible = False
        '
        'txtEstadoLongitud
        '
        Me.txtEstadoLongitud.BackColor = System.Drawing.SystemColors.Control
        Me.txtEstadoLongitud.Location = New System.Drawing.Point(191, 165)
        Me.txtEstadoLongitud.Name = "txtEstadoLongitud"
        Me.txtEstadoLongitud.Size = New System.Drawing.Size(75, 20)
        Me.txtEstadoLongitud.TabIndex = 41
        '
        'btnEstadoBalizaAnt
        '
        Me.btnEstadoBalizaAnt.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEstadoBalizaAnt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnEstadoBalizaAnt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEstadoBalizaAnt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEstadoBalizaAnt.Location = New System.Drawing.Point(810, 516)
        Me.btnEstadoBalizaAnt.Name = "btnEstadoBalizaAnt"
        Me.btnEstadoBalizaAnt.Size = New System.Drawing.Size(45, 28)
        Me.btnEstadoBalizaAnt.TabIndex = 3
        Me.btnEstadoBalizaAnt.Text = "<<"
        Me.btnEstadoBalizaAnt.UseVisualStyleBackColor = True
        Me.btnEstadoBalizaAnt.Visible = False
        '
        'chkEstadoActualizacionAutomatica
        '
        Me.chkEstadoActualizacionAutomatica.AutoSize = True
        Me.chkEstadoActualizacionAutomatica.Location = New System.Drawing.Point(592, 16)
        Me.chkEstadoActualizacionAutomatica.Name = "chkEstadoActualizacionAutomatica"
        Me.chkEstadoActualizacionAutomatica.Size = New System.Drawing.Size(144, 17)
        Me.chkEstadoActualizacionAutomatica.TabIndex = 40
        Me.chkEstadoActualizacionAutomatica.Text = "Actualización automática"
        Me.chkEstadoActualizacionAutomatica.UseVisualStyleBackColor = True
        '
        'txtEstadoNombre
        '
        Me.txtEstadoNombre.Location = New System.Drawing.Point(68, 11)
        Me.txtEstadoNombre.Name = "txtEstadoNombre"
        Me.txtEstadoNombre.Size = New System.Drawing.Size(155, 20)
        Me.txtEstadoNombre.TabIndex = 4
        '
        'btnMTU300EstadoTransceiver
        '
        Me.btnMTU300EstadoTransceiver.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnMTU300EstadoTransceiver.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnMTU300EstadoTransceiver.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMTU300EstadoTransceiver.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMTU300EstadoTransceiver.Location = New System.Drawing.Point(784, 47)
        Me.btnMTU300EstadoTransceiver.Name = "btnMTU300EstadoTransceiver"
        Me.btnMTU300EstadoTransceiver.Size = New System.Drawing.Size(155, 28)
        Me.btnMTU300EstadoTransceiver.TabIndex = 39
        Me.btnMTU300EstadoTransceiver.Text = "Ver Estado en Coordinador"
        Me.btnMTU300EstadoTransceiver.UseVisualStyleBackColor = True
        '
        'btnEstadoActualizarBalizasRegist
        '
        Me.btnEstadoActualizarBalizasRegist.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEstadoActualizarBalizasRegist.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnEstadoActualizarBalizasRegist.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEstadoActualizarBalizasRegist.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEstadoActualizarBalizasRegist.Location = New System.Drawing.Point(784, 81)
        Me.btnEstadoActualizarBalizasRegist.Name = "btnEstadoActualizarBalizasRegist"
        Me.btnEstadoActualizarBalizasRegist.Size = New System.Drawing.Size(155, 28)
        Me.btnEstadoActualizarBalizasRegist.TabIndex = 5
        Me.btnEstadoActualizarBalizasRegist.Text = "Interrogación masiva"
        Me.btnEstadoActualizarBalizasRegist.UseVisualStyleBackColor = True
        '
        'btnVerEstadoBaliza_MTU300
        '
        Me.btnVerEstadoBaliza_MTU300.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnVerEstadoBaliza_MTU300.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnVerEstadoBaliza_MTU300.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnVerEstadoBaliza_MTU300.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVerEstadoBaliza_MTU300.Location = New System.Drawing.Point(784, 11)
        Me.btnVerEstadoBaliza_MTU300.Name = "btnVerEstadoBaliza_MTU300"
        Me.btnVerEstadoBaliza_MTU300.Size = New System.Drawing.Size(155, 28)
        Me.btnVerEstadoBaliza_MTU300.TabIndex = 38
        Me.btnVerEstadoBaliza_MTU300.Text = "Ver Estado"
        Me.btnVerEstadoBaliza_MTU300.UseVisualStyleBackColor = True
        '
        'cmbEstadoRegistroBalizas
        '
        Me.cmbEstadoRegistroBalizas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEstadoRegistroBalizas.FormattingEnabled = True
        Me.cmbEstadoRegistroBalizas.Location = New System.Drawing.Point(111, 508)
        Me.cmbEstadoRegistroBalizas.Name = "cmbEstadoRegistroBalizas"
        Me.cmbEstadoRegistroBalizas.Size = New System.Drawing.Size(155, 21)
        Me.cmbEstadoRegistroBalizas.TabIndex = 6
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.pboxEstado11)
        Me.GroupBox12.Controls.Add(Me.pboxEstado13)
        Me.GroupBox12.Controls.Add(Me.pboxEstado12)
        Me.GroupBox12.Controls.Add(Me.pboxEstado10)
        Me.GroupBox12.Controls.Add(Me.pboxEstado9)
        Me.GroupBox12.Controls.Add(Me.pboxEstado8)
        Me.GroupBox12.Controls.Add(Me.pboxEstado7)
        Me.GroupBox12.Controls.Add(Me.pboxEstado6)
        Me.GroupBox12.Controls.Add(Me.pboxEstado5)
        Me.GroupBox12.Controls.Add(Me.pboxEstado4)
        Me.GroupBox12.Controls.Add(Me.pboxEstado3)
        Me.GroupBox12.Controls.Add(Me.pboxEstado2)
        Me.GroupBox12.Controls.Add(Me.pboxEstado1)
        Me.GroupBox12.Controls.Add(Me.lblEstado11)
        Me.GroupBox12.Controls.Add(Me.lblEstado13)
        Me.GroupBox12.Controls.Add(Me.lblEstado12)
        Me.GroupBox12.Controls.Add(Me.lblEstado10)
        Me.GroupBox12.Controls.Add(Me.lblEstado9)
        Me.GroupBox12.Controls.Add(Me.lblEstado8)
        Me.GroupBox12.Controls.Add(Me.lblEstado7)
        Me.GroupBox12.Controls.Add(Me.lblEstado6)
        Me.GroupBox12.Controls.Add(Me.lblEstado5)
        Me.GroupBox12.Controls.Add(Me.lblEstado4)
        Me.GroupBox12.Controls.Add(Me.lblEstado3)
        Me.GroupBox12.Controls.Add(Me.lblEstado2)
        Me.GroupBox12.Controls.Add(Me.lblEstado1)
        Me.GroupBox12.Location = New System.Drawing.Point(313, 142)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(244, 402)
        Me.GroupBox12.TabIndex = 37
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Estado Alarmas"
        '
        'pboxEstado11
        '
        Me.pboxEstado11.BackgroundImage = CType(resources.GetObject("pboxEstado11.BackgroundImage"), System.Drawing.Image)
        Me.pboxEstado11.Image = CType(resources.GetObject("pboxEstado11.Image"), System.Drawing.Image)
        Me.pboxEstado11.InitialImage = CType(resources.GetObject("pboxEstado11.InitialImage"), System.Drawing.Image)
        Me.pboxEstado11.Location = New System.Drawing.Point(17, 379)
        Me.pboxEstado11.Name = "pboxEstado11"
        Me.pboxEstado11.Size = New System.Drawing.Size(16, 16)
        Me.pboxEstado11.TabIndex = 36
        Me.pboxEstado11.TabStop = False
        '
        'pboxEstado13
        '
        Me.pboxEstado13.BackgroundImage = CType(resources.GetObject("pboxEstado13.BackgroundImage"), System.Drawing.Image)
        Me.pboxEstado13.Image = CType(resources.GetObject("pboxEstado13.Image"), System.Drawing.Image)
        Me.pboxEstado13.InitialImage = CType(resources.GetObject("pboxEstado13.InitialImage"), System.Drawing.Image)
        Me.pboxEstado13.Location = New System.Drawing.Point(17, 350)
        Me.pboxEstado13.Name = "pboxEstado13"
        Me.pboxEstado13.Size = New System.Drawing.Size(16, 16)
        Me.pboxEstado13.TabIndex = 35
        Me.pboxEstado13.TabStop = False
        '
        'pboxEstado12
        '
        Me.pboxEstado12.BackgroundImage = CType(resources.GetObject("pboxEstado12.BackgroundImage"), System.Drawing.Image)
        Me.pboxEstado12.Image = CType(resources.GetObject("pboxEstado12.Image"), System.Drawing.Image)
        Me.pboxEstado12.InitialImage = CType(resources.GetObject("pboxEstado12.InitialImage"), System.Drawing.Image)
        Me.pboxEstado12.Location = New System.Drawing.Point(17, 321)
        Me.pboxEstado12.Name = "pboxEstado12"
        Me.pboxEstado12.Size = New System.Drawing.Size(16, 16)
        Me.pboxEstado12.TabIndex = 34
        Me.pboxEstado12.TabStop = False
        '
        'pboxEstado10
        '
        Me.pboxEstado10.BackgroundImage = CType(resources.GetObject("pboxEstado10.BackgroundImage"), System.Drawing.Image)
        Me.pboxEstado10.Image = CType(resources.GetObject("pboxEstado10.Image"), System.Drawing.Image)
        Me.pboxEstado10.InitialImage = CType(resources.GetObject("pboxEstado10.InitialImage"), System.Drawing.Image)
        Me.pboxEstado10.Location = New System.Drawing.Point(17, 291)
        Me.pboxEstado10.Name = "pboxEstado10"
        Me.pboxEstado10.Size = New System.Drawing.Size(16, 16)
        Me.pboxEstado10.TabIndex = 33
        Me.pboxEstado10.TabStop = False
        '
        'pboxEstado9
        '
        Me.pboxEstado9.BackgroundImage = CType(resources.GetObject("pboxEstado9.BackgroundImage"), System.Drawing.Image)
        Me.pboxEstado9.Image = CType(resources.GetObject("pboxEstado9.Image"), System.Drawing.Image)
        Me.pboxEstado9.InitialImage = CType(resources.GetObject("pboxEstado9.InitialImage"), System.Drawing.Image)
        Me.pboxEstado9.Location = New System.Drawing.Point(17, 263)
        Me.pboxEstado9.Name = "pboxEstado9"
        Me.pboxEstado9.Size = New System.Drawing.Size(16, 16)
        Me.pboxEstado9.TabIndex = 32
        Me.pboxEstado9.TabStop = False
        '
        'pboxEstado8
        '
        Me.pboxEstado8.BackgroundImage = CType(resources.GetObject("pboxEstado8.BackgroundImage"), System.Drawing.Image)
        Me.pboxEstado8.Image = CType(resources.GetObject("pboxEstado8.Image"), System.Drawing.Image)
        Me.pboxEstado8.InitialImage = CType(resources.GetObject("pboxEstado8.InitialImage"), System.Drawing.Image)
        Me.pboxEstado8.Location = New System.Drawing.Point(17, 234)
        Me.pboxEstado8.Name = "pboxEstado8"
        Me.pboxEstado8.Size = New System.Drawing.Size(16, 16)
        Me.pboxEstado8.TabIndex = 31
        Me.pboxEstado8.TabStop = False
        '
        'pboxEstado7
        '
        Me.pboxEstado7.BackgroundImage = CType(resources.GetObject("pboxEstado7.BackgroundImage"), System.Drawing.Image)
        Me.pboxEstado7.Image = CType(resources.GetObject("pboxEstado7.Image"), System.Drawing.Image)
        Me.pboxEstado7.InitialImage = CType(resources.GetObject("pboxEstado7.InitialImage"), System.Drawing.Image)
        Me.pboxEstado7.Location = New System.Drawing.Point(17, 205)
        Me.pboxEstado7.Name = "pboxEstado7"
        Me.pboxEstado7.Size = New System.Drawing.Size(16, 16)
        Me.pboxEstado7.TabIndex = 30
        Me.pboxEstado7.TabStop = False
        '
        'pboxEstado6
        '
        Me.pboxEstado6.BackgroundImage = CType(resources.GetObject("pboxEstado6.BackgroundImage"), System.Drawing.Image)
        Me.pboxEstado6.Image = CType(resources.GetObject("pboxEstado6.Image"), System.Drawing.Image)
        Me.pboxEstado6.InitialImage = CType(resources.GetObject("pboxEstado6.InitialImage"), System.Drawing.Image)
        Me.pboxEstado6.Location = New System.Drawing.Point(17, 176)
        Me.pboxEstado6.Name = "pboxEstado6"
        Me.pboxEstado6.Size = New System.Drawing.Size(16, 16)
        Me.pboxEstado6.TabIndex = 29
        Me.pboxEstado6.TabStop = False
        '
        'pboxEstado5
        '
        Me.pboxEstado5.BackgroundImage = CType(resources.GetObject("pboxEstado5.BackgroundImage"), System.Drawing.Image)
        Me.pboxEstado5.Image = CType(resources.GetObject("pboxEstado5.Image"), System.Drawing.Image)
        Me.pboxEstado5.InitialImage = CType(resources.GetObject("pboxEstado5.InitialImage"), System.Drawing.Image)
        Me.pboxEstado5.Location = New System.Drawing.Point(17, 147)
        Me.pboxEstado5.Name = "pboxEstado5"
        Me.pboxEstado5.Size = New System.Drawing.Size(16, 16)
        Me.pboxEstado5.TabIndex = 28
        Me.pboxEstado5.TabStop = False
        '
        'pboxEstado4
        '
        Me.pboxEstado4.BackgroundImage = CType(resources.GetObject("pboxEstado4.BackgroundImage"), System.Drawing.Image)
        Me.pboxEstado4.Image = CType(resources.GetObject("pboxEstado4.Image"), System.Drawing.Image)
        Me.pboxEstado4.InitialImage = CType(resources.GetObject("pboxEstado4.InitialImage"), System.Drawing.Image)
        Me.pboxEstado4.Location = New System.Drawing.Point(17, 117)
        Me.pboxEstado4.Name = "pboxEstado4"
        Me.pboxEstado4.Size = New System.Drawing.Size(16, 16)
        Me.pboxEstado4.TabIndex = 27
        Me.pboxEstado4.TabStop = False
        '
        'pboxEstado3
        '
        Me.pboxEstado3.BackgroundImage = CType(resources.GetObject("pboxEstado3.BackgroundImage"), System.Drawing.Image)
        Me.pboxEstado3.Image = CType(resources.GetObject("pboxEstado3.Image"), System.Drawing.Image)
        Me.pboxEstado3.InitialImage = CType(resources.GetObject("pboxEstado3.InitialImage"), System.Drawing.Image)
        Me.pboxEstado3.Location = New System.Drawing.Point(17, 89)
        Me.pboxEstado3.Name = "pboxEstado3"
        Me.pboxEstado3.Size = New System.Drawing.Size(16, 16)
        Me.pboxEstado3.TabIndex = 26
        Me.pboxEstado3.TabStop = False
        '
        'pboxEstado2
        '
        Me.pboxEstado2.BackgroundImage = CType(resources.GetObject("pboxEstado2.BackgroundImage"), System.Drawing.Image)
        Me.pboxEstado2.Image = CType(resources.GetObject("pboxEstado2.Image"), System.Drawing.Image)
        Me.pboxEstado2.InitialImage = CType(resources.GetObject("pboxEstado2.InitialImage"), System.Drawing.Image)
        Me.pboxEstado2.Location = New System.Drawing.Point(17, 60)
        Me.pboxEstado2.Name = "pboxEstado2"
        Me.pboxEstado2.Size = New System.Drawing.Size(16, 16)
        Me.pboxEstado2.TabIndex = 25
        Me.pboxEstado2.TabStop = False
        '
        'pboxEstado1
        '
        Me.pboxEstado1.BackgroundImage = CType(resources.GetObject("pboxEstado1.BackgroundImage"), System.Drawing.Image)
        Me.pboxEstado1.Image = CType(resources.GetObject("pboxEstado1.Image"), System.Drawing.Image)
        Me.pboxEstado1.InitialImage = CType(resources.GetObject("pboxEstado1.InitialImage"), System.Drawing.Image)
        Me.pboxEstado1.Location = New System.Drawing.Point(17, 31)
        Me.pboxEstado1.Name = "pboxEstado1"
        Me.pboxEstado1.Size = New System.Drawing.Size(16, 16)
        Me.pboxEstado1.TabIndex = 24
        Me.pboxEstado1.TabStop = False
        '
        'lblEstado11
        '
        Me.lblEstado11.AutoSize = True
        Me.lblEstado11.Location = New System.Drawing.Point(39, 379)
        Me.lblEstado11.Name = "lblEstado11"
        Me.lblEstado11.Size = New System.Drawing.Size(139, 13)
        Me.lblEstado11.TabIndex = 20
        Me.lblEstado11.Text = "Alarma Comunicación MF12"
        '
        'lblEstado13
        '
        Me.lblEstado13.AutoSize = True
        Me.lblEstado13.Location = New System.Drawing.Point(39, 350)
        Me.lblEstado13.Name = "lblEstado13"
        Me.lblEstado13.Size = New System.Drawing.Size(120, 13)
        Me.lblEstado13.TabIndex = 19
        Me.lblEstado13.Text = "Alarma Destello Erróneo"
        '
        'lblEstado12
        '
        Me.lblEstado12.AutoSize = True
        Me.lblEstado12.Location = New System.Drawing.Point(39, 321)
        Me.lblEstado12.Name = "lblEstado12"
        Me.lblEstado12.Size = New System.Drawing.Size(127, 13)
        Me.lblEstado12.TabIndex = 18
        Me.lblEstado12.Text = "Alarma Entrada Externa 4"
        '
        'lblEstado10
        '
        Me.lblEstado10.AutoSize = True
        Me.lblEstado10.Location = New System.Drawing.Point(39, 292)
        Me.lblEstado10.Name = "lblEstado10"
        Me.lblEstado10.Size = New System.Drawing.Size(127, 13)
        Me.lblEstado10.TabIndex = 17
        Me.lblEstado10.Text = "Alarma Entrada Externa 3"
        '
        'lblEstado9
        '
        Me.lblEstado9.AutoSize = True
        Me.lblEstado9.Location = New System.Drawing.Point(39, 263)
        Me.lblEstado9.Name = "lblEstado9"
        Me.lblEstado9.Size = New System.Drawing.Size(127, 13)
        Me.lblEstado9.TabIndex = 16
        Me.lblEstado9.Text = "Alarma Entrada Externa 2"
        '
        'lblEstado8
        '
        Me.lblEstado8.AutoSize = True
        Me.lblEstado8.Location = New System.Drawing.Point(39, 234)
        Me.lblEstado8.Name = "lblEstado8"
        Me.lblEstado8.Size = New System.Drawing.Size(127, 13)
        Me.lblEstado8.TabIndex = 15
        Me.lblEstado8.Text = "Alarma Entrada Externa 1"
        '
        'lblEstado7
        '
        Me.lblEstado7.AutoSize = True
        Me.lblEstado7.Location = New System.Drawing.Point(39, 205)
        Me.lblEstado7.Name = "lblEstado7"
        Me.lblEstado7.Size = New System.Drawing.Size(148, 13)
        Me.lblEstado7.TabIndex = 14
        Me.lblEstado7.Text = "Alarma Temperatura Excesiva"
        '
        'lblEstado6
        '
        Me.lblEstado6.AutoSize = True
        Me.lblEstado6.Location = New System.Drawing.Point(39, 176)
        Me.lblEstado6.Name = "lblEstado6"
        Me.lblEstado6.Size = New System.Drawing.Size(110, 13)
        Me.lblEstado6.TabIndex = 13
        Me.lblEstado6.Text = "Alarma Fallo Rotación"
        '
        'lblEstado5
        '
        Me.lblEstado5.AutoSize = True
        Me.lblEstado5.Location = New System.Drawing.Point(39, 147)
        Me.lblEstado5.Name = "lblEstado5"
        Me.lblEstado5.Size = New System.Drawing.Size(144, 13)
        Me.lblEstado5.TabIndex = 12
        Me.lblEstado5.Text = "Alarma Sobreconsumo Baliza"
        '
        'lblEstado4
        '
        Me.lblEstado4.AutoSize = True
        Me.lblEstado4.Location = New System.Drawing.Point(39, 118)
        Me.lblEstado4.Name = "lblEstado4"
        Me.lblEstado4.Size = New System.Drawing.Size(176, 13)
        Me.lblEstado4.TabIndex = 11
        Me.lblEstado4.Text = "Alarma Bajo Consumo Baliza Noche"
        '
        'lblEstado3
        '
        Me.lblEstado3.AutoSize = True
        Me.lblEstado3.Location = New System.Drawing.Point(39, 89)
        Me.lblEstado3.Name = "lblEstado3"
        Me.lblEstado3.Size = New System.Drawing.Size(95, 13)
        Me.lblEstado3.TabIndex = 10
        Me.lblEstado3.Text = "Alarma Fallo Baliza"
        '
        'lblEstado2
        '
        Me.lblEstado2.AutoSize = True
        Me.lblEstado2.Location = New System.Drawing.Point(39, 60)
        Me.lblEstado2.Name = "lblEstado2"
        Me.lblEstado2.Size = New System.Drawing.Size(101, 13)
        Me.lblEstado2.TabIndex = 9
        Me.lblEstado2.Text = "Alarma Batería Baja"
        '
        'lblEstado1
        '
        Me.lblEstado1.AutoSize = True
        Me.lblEstado1.Location = New System.Drawing.Point(39, 31)
        Me.lblEstado1.Name = "lblEstado1"
        Me.lblEstado1.Size = New System.Drawing.Size(114, 13)
        Me.lblEstado1.TabIndex = 8
        Me.lblEstado1.Text = "Alarma Rotura Cadena"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(7, 46)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(89, 13)
        Me.Label35.TabIndex = 7
        Me.Label35.Text = "Estado de Baliza:"
        '
        'txtEstadoRSI
        '
        Me.txtEstadoRSI.BackColor = System.Drawing.SystemColors.Control
        Me.txtEstadoRSI.Location = New System.Drawing.Point(187, 473)
        Me.txtEstadoRSI.Name = "txtEstadoRSI"
        Me.txtEstadoRSI.Size = New System.Drawing.Size(79, 20)
        Me.txtEstadoRSI.TabIndex = 36
        '
        'txtEstadoBaliza
        '
        Me.txtEstadoBaliza.BackColor = System.Drawing.SystemColors.Control
        Me.txtEstadoBaliza.Location = New System.Drawing.Point(111, 41)
        Me.txtEstadoBaliza.Name = "txtEstadoBaliza"
        Me.txtEstadoBaliza.Size = New System.Drawing.Size(155, 20)
        Me.txtEstadoBaliza.TabIndex = 8
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.Location = New System.Drawing.Point(7, 511)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(79, 13)
        Me.Label298.TabIndex = 35
        Me.Label298.Text = "Ver estado de :"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(7, 77)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(40, 13)
        Me.Label36.TabIndex = 9
        Me.Label36.Text = "Fecha:"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(7, 478)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(31, 13)
        Me.Label78.TabIndex = 35
        Me.Label78.Text = "RSI :"
        '
        'txtEstadoFecha
        '
        Me.txtEstadoFecha.BackColor = System.Drawing.SystemColors.Control
        Me.txtEstadoFecha.Location = New System.Drawing.Point(111, 72)
        Me.txtEstadoFecha.Name = "txtEstadoFecha"
        Me.txtEstadoFecha.Size = New System.Drawing.Size(155, 20)
        Me.txtEstadoFecha.TabIndex = 10
        '
        'txtEstadoRevoluciones
        '
        Me.txtEstadoRevoluciones.BackColor = System.Drawing.SystemColors.Control
        Me.txtEstadoRevoluciones.Location = New System.Drawing.Point(187, 442)
        Me.txtEstadoRevoluciones.Name = "txtEstadoRevoluciones"
        Me.txtEstadoRevoluciones.Size = New System.Drawing.Size(79, 20)
        Me.txtEstadoRevoluciones.TabIndex = 34
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(7, 108)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(33, 13)
        Me.Label37.TabIndex = 11
        Me.Label37.Text = "Hora:"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(7, 447)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(75, 13)
        Me.Label79.TabIndex = 33
        Me.Label79.Text = "Revoluciones:"
        '
        'txtEstadoHora
        '
        Me.txtEstadoHora.BackColor = System.Drawing.SystemColors.Control
        Me.txtEstadoHora.Location = New System.Drawing.Point(111, 103)
    End Sub

End Class
