Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txtEstadoHora.Name = "txtEstadoHora"
        Me.txtEstadoHora.Size = New System.Drawing.Size(155, 20)
        Me.txtEstadoHora.TabIndex = 12
        '
        'txtEstadoTemp
        '
        Me.txtEstadoTemp.BackColor = System.Drawing.SystemColors.Control
        Me.txtEstadoTemp.Location = New System.Drawing.Point(187, 411)
        Me.txtEstadoTemp.Name = "txtEstadoTemp"
        Me.txtEstadoTemp.Size = New System.Drawing.Size(79, 20)
        Me.txtEstadoTemp.TabIndex = 32
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(7, 139)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(58, 13)
        Me.Label39.TabIndex = 13
        Me.Label39.Text = "Resultado:"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(7, 416)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(70, 13)
        Me.Label80.TabIndex = 31
        Me.Label80.Text = "Temperatura:"
        '
        'txtEstadoResultado
        '
        Me.txtEstadoResultado.BackColor = System.Drawing.SystemColors.Control
        Me.txtEstadoResultado.Location = New System.Drawing.Point(111, 134)
        Me.txtEstadoResultado.Name = "txtEstadoResultado"
        Me.txtEstadoResultado.Size = New System.Drawing.Size(155, 20)
        Me.txtEstadoResultado.TabIndex = 14
        '
        'txtEstadoPanelAcumulado
        '
        Me.txtEstadoPanelAcumulado.BackColor = System.Drawing.SystemColors.Control
        Me.txtEstadoPanelAcumulado.Location = New System.Drawing.Point(187, 380)
        Me.txtEstadoPanelAcumulado.Name = "txtEstadoPanelAcumulado"
        Me.txtEstadoPanelAcumulado.Size = New System.Drawing.Size(79, 20)
        Me.txtEstadoPanelAcumulado.TabIndex = 30
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(7, 170)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(92, 13)
        Me.Label70.TabIndex = 15
        Me.Label70.Text = "Latitud - Longitud:"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(7, 385)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(165, 13)
        Me.Label72.TabIndex = 29
        Me.Label72.Text = "Corriente Panel Solar Acumulado:"
        '
        'txtEstadoLatitud
        '
        Me.txtEstadoLatitud.BackColor = System.Drawing.SystemColors.Control
        Me.txtEstadoLatitud.Location = New System.Drawing.Point(111, 165)
        Me.txtEstadoLatitud.Name = "txtEstadoLatitud"
        Me.txtEstadoLatitud.Size = New System.Drawing.Size(75, 20)
        Me.txtEstadoLatitud.TabIndex = 16
        '
        'txtEstadoPanelInstantaneo
        '
        Me.txtEstadoPanelInstantaneo.BackColor = System.Drawing.SystemColors.Control
        Me.txtEstadoPanelInstantaneo.Location = New System.Drawing.Point(187, 349)
        Me.txtEstadoPanelInstantaneo.Name = "txtEstadoPanelInstantaneo"
        Me.txtEstadoPanelInstantaneo.Size = New System.Drawing.Size(79, 20)
        Me.txtEstadoPanelInstantaneo.TabIndex = 28
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(7, 201)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(103, 13)
        Me.Label71.TabIndex = 17
        Me.Label71.Text = "Número de satélites:"
        '
        'lblMMBTensionCorrAnal1
        '
        Me.lblMMBTensionCorrAnal1.AutoSize = True
        Me.lblMMBTensionCorrAnal1.Location = New System.Drawing.Point(7, 354)
        Me.lblMMBTensionCorrAnal1.Name = "lblMMBTensionCorrAnal1"
        Me.lblMMBTensionCorrAnal1.Size = New System.Drawing.Size(168, 13)
        Me.lblMMBTensionCorrAnal1.TabIndex = 27
        Me.lblMMBTensionCorrAnal1.Text = "Corriente Panel Solar Instantaneo:"
        '
        'txtEstadoNumSatelites
        '
        Me.txtEstadoNumSatelites.BackColor = System.Drawing.SystemColors.Control
        Me.txtEstadoNumSatelites.Location = New System.Drawing.Point(111, 196)
        Me.txtEstadoNumSatelites.Name = "txtEstadoNumSatelites"
        Me.txtEstadoNumSatelites.Size = New System.Drawing.Size(155, 20)
        Me.txtEstadoNumSatelites.TabIndex = 18
        '
        'txtEstadoCorriente
        '
        Me.txtEstadoCorriente.BackColor = System.Drawing.SystemColors.Control
        Me.txtEstadoCorriente.Location = New System.Drawing.Point(111, 320)
        Me.txtEstadoCorriente.Name = "txtEstadoCorriente"
        Me.txtEstadoCorriente.Size = New System.Drawing.Size(155, 20)
        Me.txtEstadoCorriente.TabIndex = 26
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(7, 232)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(40, 13)
        Me.Label77.TabIndex = 19
        Me.Label77.Text = "QGPS:"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(7, 325)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(88, 13)
        Me.Label74.TabIndex = 25
        Me.Label74.Text = "Corriente Sensor:"
        '
        'txtEstadoQGPS
        '
        Me.txtEstadoQGPS.BackColor = System.Drawing.SystemColors.Control
        Me.txtEstadoQGPS.Location = New System.Drawing.Point(111, 227)
        Me.txtEstadoQGPS.Name = "txtEstadoQGPS"
        Me.txtEstadoQGPS.Size = New System.Drawing.Size(155, 20)
        Me.txtEstadoQGPS.TabIndex = 20
        '
        'txtEstadoTension
        '
        Me.txtEstadoTension.BackColor = System.Drawing.SystemColors.Control
        Me.txtEstadoTension.Location = New System.Drawing.Point(111, 289)
        Me.txtEstadoTension.Name = "txtEstadoTension"
        Me.txtEstadoTension.Size = New System.Drawing.Size(155, 20)
        Me.txtEstadoTension.TabIndex = 24
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(7, 263)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(54, 13)
        Me.Label76.TabIndex = 21
        Me.Label76.Text = "Distancia:"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(7, 294)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(86, 13)
        Me.Label75.TabIndex = 23
        Me.Label75.Text = "Tensión Batería:"
        '
        'txtEstadoDistancia
        '
        Me.txtEstadoDistancia.BackColor = System.Drawing.SystemColors.Control
        Me.txtEstadoDistancia.Location = New System.Drawing.Point(111, 258)
        Me.txtEstadoDistancia.Name = "txtEstadoDistancia"
        Me.txtEstadoDistancia.Size = New System.Drawing.Size(155, 20)
        Me.txtEstadoDistancia.TabIndex = 22
        '
        'tabResumenER
        '
        Me.tabResumenER.BackColor = System.Drawing.Color.Transparent
        Me.tabResumenER.Controls.Add(Me.Panel18)
        Me.tabResumenER.Location = New System.Drawing.Point(4, 22)
        Me.tabResumenER.Name = "tabResumenER"
        Me.tabResumenER.Padding = New System.Windows.Forms.Padding(3)
        Me.tabResumenER.Size = New System.Drawing.Size(1051, 717)
        Me.tabResumenER.TabIndex = 6
        Me.tabResumenER.Text = "Resumen ER"
        '
        'Panel18
        '
        Me.Panel18.AutoScroll = True
        Me.Panel18.BackColor = System.Drawing.Color.White
        Me.Panel18.Controls.Add(Me.dgvEstado)
        Me.Panel18.Controls.Add(Me.Label299)
        Me.Panel18.Controls.Add(Me.btnGridEliminarDelRegistro)
        Me.Panel18.Controls.Add(Me.nudMTUAeliminar)
        Me.Panel18.Controls.Add(Me.btnCambiarRedBaliza)
        Me.Panel18.Controls.Add(Me.btnActualizarRegistroTransceiver)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel18.Location = New System.Drawing.Point(3, 3)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(1045, 711)
        Me.Panel18.TabIndex = 13
        '
        'dgvEstado
        '
        Me.dgvEstado.AllowUserToAddRows = False
        Me.dgvEstado.AllowUserToDeleteRows = False
        Me.dgvEstado.AllowUserToOrderColumns = True
        DataGridViewCellStyle38.BackColor = System.Drawing.Color.AliceBlue
        Me.dgvEstado.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle38
        Me.dgvEstado.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvEstado.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvEstado.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.dgvEstado.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvEstado.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colNum, Me.colNombre, Me.colEstado, Me.colFechaHora, Me.colResultado, Me.colLastLong, Me.colNumSat, Me.colQGPS, Me.colDist, Me.colTbat, Me.colCbat, Me.colCPanSol, Me.colPanSolAcum, Me.colTemp, Me.colRev, Me.colError, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14, Me.Column15, Me.Column16})
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle40.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvEstado.DefaultCellStyle = DataGridViewCellStyle40
        Me.dgvEstado.Location = New System.Drawing.Point(6, 7)
        Me.dgvEstado.MultiSelect = False
        Me.dgvEstado.Name = "dgvEstado"
        Me.dgvEstado.ReadOnly = True
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvEstado.RowHeadersDefaultCellStyle = DataGridViewCellStyle41
        Me.dgvEstado.RowHeadersVisible = False
        Me.dgvEstado.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvEstado.Size = New System.Drawing.Size(1025, 642)
        Me.dgvEstado.TabIndex = 9
        '
        'colNum
        '
        Me.colNum.HeaderText = "Nº"
        Me.colNum.Name = "colNum"
        Me.colNum.ReadOnly = True
        Me.colNum.Width = 50
        '
        'colNombre
        '
        Me.colNombre.HeaderText = "Nombre"
        Me.colNombre.Name = "colNombre"
        Me.colNombre.ReadOnly = True
        Me.colNombre.Width = 60
        '
        'colEstado
        '
        Me.colEstado.HeaderText = "Estado"
        Me.colEstado.Name = "colEstado"
        Me.colEstado.ReadOnly = True
        Me.colEstado.Width = 60
        '
        'colFechaHora
        '
        Me.colFechaHora.HeaderText = "Fecha - Hora"
        Me.colFechaHora.Name = "colFechaHora"
        Me.colFechaHora.ReadOnly = True
        '
        'colResultado
        '
        Me.colResultado.HeaderText = "Resultado"
        Me.colResultado.Name = "colResultado"
        Me.colResultado.ReadOnly = True
        Me.colResultado.Width = 60
        '
        'colLastLong
        '
        Me.colLastLong.HeaderText = "Lat-Long"
        Me.colLastLong.Name = "colLastLong"
        Me.colLastLong.ReadOnly = True
        Me.colLastLong.Width = 60
        '
        'colNumSat
        '
        Me.colNumSat.HeaderText = "Nº Sat."
        Me.colNumSat.Name = "colNumSat"
        Me.colNumSat.ReadOnly = True
        Me.colNumSat.Width = 80
        '
        'colQGPS
        '
        Me.colQGPS.HeaderText = "QGPS"
        Me.colQGPS.Name = "colQGPS"
        Me.colQGPS.ReadOnly = True
        '
        'colDist
        '
        Me.colDist.HeaderText = "Distancia"
        Me.colDist.Name = "colDist"
        Me.colDist.ReadOnly = True
        '
        'colTbat
        '
        Me.colTbat.HeaderText = "T. batería"
        Me.colTbat.Name = "colTbat"
        Me.colTbat.ReadOnly = True
        '
        'colCbat
        '
        Me.colCbat.HeaderText = "C. batería"
        Me.colCbat.Name = "colCbat"
        Me.colCbat.ReadOnly = True
        '
        'colCPanSol
        '
        Me.colCPanSol.HeaderText = "C. Panel solar Inst."
        Me.colCPanSol.Name = "colCPanSol"
        Me.colCPanSol.ReadOnly = True
        '
        'colPanSolAcum
        '
        Me.colPanSolAcum.HeaderText = "C. Panel solar Acum."
        Me.colPanSolAcum.Name = "colPanSolAcum"
        Me.colPanSolAcum.ReadOnly = True
        '
        'colTemp
        '
        Me.colTemp.HeaderText = "Temp."
        Me.colTemp.Name = "colTemp"
        Me.colTemp.ReadOnly = True
        '
        'colRev
        '
        Me.colRev.HeaderText = "Revoluciones"
        Me.colRev.Name = "colRev"
        Me.colRev.ReadOnly = True
        '
        'colError
        '
        Me.colError.HeaderText = "% Error"
        Me.colError.Name = "colError"
        Me.colError.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.HeaderText = "Al. Rotura Cadena"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column2
        '
        Me.Column2.HeaderText = "Al. Batería Baja"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column3
        '
        Me.Column3.HeaderText = "Al. Fallo Baliza"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column4
        '
        Me.Column4.HeaderText = "Al. Bajo Consumo Baliza Noche"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column5
        '
        Me.Column5.HeaderText = "Al. Sobreconsumo Bal."
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column6
        '
        Me.Column6.HeaderText = "Al. Fallo Rotación"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column7
        '
        Me.Column7.HeaderText = "Al. tº excesiva"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column8
        '
        Me.Column8.HeaderText = "Al. Entrada Externa 1"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column9
        '
        Me.Column9.HeaderText = "Al. Entrada Externa 2"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column10
        '
        Me.Column10.HeaderText = "Al. Entrada Externa 3"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column11
        '
        Me.Column11.HeaderText = "Al. Entrada Externa 4"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column12
        '
        Me.Column12.HeaderText = "Al. Destello Erróneo"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column13
        '
        Me.Column13.HeaderText = "Al. comunicación MF12"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        Me.Column13.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column14
        '
        Me.Column14.HeaderText = "Estado Salida Dig. 1"
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        Me.Column14.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column15
        '
        Me.Column15.HeaderText = "Estado Salida Dig. 2"
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        Me.Column15.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column16
        '
        Me.Column16.HeaderText = "Estado Salida Dig. 3"
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        Me.Column16.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Label299
        '
        Me.Label299.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label299.AutoSize = True
        Me.Label299.Location = New System.Drawing.Point(3, 663)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(156, 13)
        Me.Label299.TabIndex = 12
        Me.Label299.Text = "Eliminar del registro esta baliza :"
        '
        'btnGridEliminarDelRegistro
        '
        Me.btnGridEliminarDelRegistro.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnGridEliminarDelRegistro.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnGridEliminarDelRegistro.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnGridEliminarDelRegistro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnGridEliminarDelRegistro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGridEliminarDelRegistro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnGridEliminarDelRegistro.Location = New System.Drawing.Point(239, 655)
        Me.btnGridEliminarDelRegistro.Name = "btnGridEliminarDelRegistro"
        Me.btnGridEliminarDelRegistro.Size = New System.Drawing.Size(133, 28)
        Me.btnGridEliminarDelRegistro.TabIndex = 1
        Me.btnGridEliminarDelRegistro.Text = "Eliminar del registro"
        Me.btnGridEliminarDelRegistro.UseVisualStyleBackColor = True
        '
        'nudMTUAeliminar
        '
        Me.nudMTUAeliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.nudMTUAeliminar.Location = New System.Drawing.Point(163, 661)
        Me.nudMTUAeliminar.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.nudMTUAeliminar.Name = "nudMTUAeliminar"
        Me.nudMTUAeliminar.Size = New System.Drawing.Size(57, 20)
        Me.nudMTUAeliminar.TabIndex = 11
        '
        'btnCambiarRedBaliza
        '
        Me.btnCambiarRedBaliza.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCambiarRedBaliza.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnCambiarRedBaliza.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnCambiarRedBaliza.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCambiarRedBaliza.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCambiarRedBaliza.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnCambiarRedBaliza.Location = New System.Drawing.Point(870, 655)
        Me.btnCambiarRedBaliza.Name = "btnCambiarRedBaliza"
        Me.btnCambiarRedBaliza.Size = New System.Drawing.Size(161, 28)
        Me.btnCambiarRedBaliza.TabIndex = 2
        Me.btnCambiarRedBaliza.Text = "Cambiar configuración de red"
        Me.btnCambiarRedBaliza.UseVisualStyleBackColor = True
        '
        'btnActualizarRegistroTransceiver
        '
        Me.btnActualizarRegistroTransceiver.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnActualizarRegistroTransceiver.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnActualizarRegistroTransceiver.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnActualizarRegistroTransceiver.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnActualizarRegistroTransceiver.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnActualizarRegistroTransceiver.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnActualizarRegistroTransceiver.Location = New System.Drawing.Point(703, 655)
        Me.btnActualizarRegistroTransceiver.Name = "btnActualizarRegistroTransceiver"
        Me.btnActualizarRegistroTransceiver.Size = New System.Drawing.Size(161, 28)
        Me.btnActualizarRegistroTransceiver.TabIndex = 10
        Me.btnActualizarRegistroTransceiver.Text = "Interrogación masiva"
        Me.btnActualizarRegistroTransceiver.UseVisualStyleBackColor = True
        '
        'tabMMB02
        '
        Me.tabMMB02.BackColor = System.Drawing.Color.White
        Me.tabMMB02.Controls.Add(Me.Panel20)
        Me.tabMMB02.Location = New System.Drawing.Point(4, 22)
        Me.tabMMB02.Name = "tabMMB02"
        Me.tabMMB02.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMMB02.Size = New System.Drawing.Size(1051, 717)
        Me.tabMMB02.TabIndex = 7
        Me.tabMMB02.Text = "Config MMB02    "
        '
        'Panel20
        '
        Me.Panel20.AutoScroll = True
        Me.Panel20.BackColor = System.Drawing.Color.White
        Me.Panel20.Controls.Add(Me.gboxmmbDispositivos)
        Me.Panel20.Controls.Add(Me.nudMinInterrogacionMF12)
        Me.Panel20.Controls.Add(Me.lblmmbBuenFnoche)
        Me.Panel20.Controls.Add(Me.nudmmbNumDispositivoRed)
        Me.Panel20.Controls.Add(Me.lblmmbMaxCorrienteBaliza)
        Me.Panel20.Controls.Add(Me.lblmmbTmpDetectDia)
        Me.Panel20.Controls.Add(Me.lblmmbMinDetecNoche)
        Me.Panel20.Controls.Add(Me.TabControlDispositivosMMB02)
        Me.Panel20.Controls.Add(Me.lblmmbTensionBateriaBaja)
        Me.Panel20.Controls.Add(Me.nudmmbMaximaTemperatura)
        Me.Panel20.Controls.Add(Me.lblmmbCorrienteBaliza)
        Me.Panel20.Controls.Add(Me.lblmmbMinDetecNocheA)
        Me.Panel20.Controls.Add(Me.txtmmbPasswordEthernet)
        Me.Panel20.Controls.Add(Me.lblmmbNumDispositivoRed)
        Me.Panel20.Controls.Add(Me.lblmmbTmpDetectDiaS)
        Me.Panel20.Controls.Add(Me.lblmmbBuenFnocheA)
        Me.Panel20.Controls.Add(Me.lblmmbPasswordEthernet)
        Me.Panel20.Controls.Add(Me.txtmmbIDFaro)
        Me.Panel20.Controls.Add(Me.nudmmbTmpDetectDia)
        Me.Panel20.Controls.Add(Me.lblMinInterrogacionMF12Min)
        Me.Panel20.Controls.Add(Me.cmbmmbCorrientePanelSolar)
        Me.Panel20.Controls.Add(Me.btnGuardarFicheroMMB02)
        Me.Panel20.Controls.Add(Me.GroupBox15)
        Me.Panel20.Controls.Add(Me.lblmmbMaxCorrienteBalizaA)
        Me.Panel20.Controls.Add(Me.cmbmmbCorrienteBaliza)
        Me.Panel20.Controls.Add(Me.btnAbrirFicheroMMB02)
        Me.Panel20.Controls.Add(Me.GroupBox17)
        Me.Panel20.Controls.Add(Me.lblMinInterrogacionMF12)
        Me.Panel20.Controls.Add(Me.lblmmbCorrientePanelSolar)
        Me.Panel20.Controls.Add(Me.lblmmbIDFaro)
        Me.Panel20.Controls.Add(Me.GroupBox19)
        Me.Panel20.Controls.Add(Me.lblmmbTensionBateriaBajaV)
        Me.Panel20.Controls.Add(Me.txtmmbTensionBateriaBaja)
        Me.Panel20.Controls.Add(Me.btnmmbEscribirMemoria)
        Me.Panel20.Controls.Add(Me.btnMMBLeerParametros)
        Me.Panel20.Controls.Add(Me.lblmmbMaximaTemperaturaC)
        Me.Panel20.Controls.Add(Me.txtmmbMaxCorrienteBaliza)
        Me.Panel20.Controls.Add(Me.chkmmbIncluirDescripciones)
        Me.Panel20.Controls.Add(Me.GroupBox18)
        Me.Panel20.Controls.Add(Me.txtmmbMinDetecNoche)
        Me.Panel20.Controls.Add(Me.txtmmbBuenFnoche)
        Me.Panel20.Controls.Add(Me.chkmmbConexionRS232)
        Me.Panel20.Controls.Add(Me.lblmmbMaximaTemperatura)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel20.Location = New System.Drawing.Point(3, 3)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(1045, 711)
        Me.Panel20.TabIndex = 187
        '
        'gboxmmbDispositivos
        '
        Me.gboxmmbDispositivos.Controls.Add(Me.chkmmbDispositivosIridium)
        Me.gboxmmbDispositivos.Controls.Add(Me.chkmmbDispositivosMETEO)
        Me.gboxmmbDispositivos.Controls.Add(Me.chkmmbDispositivosDGPS)
        Me.gboxmmbDispositivos.Controls.Add(Me.chkmmbDispositivosGPS)
        Me.gboxmmbDispositivos.Controls.Add(Me.chkmmbDispositivosAIS)
        Me.gboxmmbDispositivos.Controls.Add(Me.chkmmbDispositivosLAN)
        Me.gboxmmbDispositivos.Controls.Add(Me.chkmmbDispositivosGSM2)
        Me.gboxmmbDispositivos.Controls.Add(Me.chkmmbDispositivosGSM1)
        Me.gboxmmbDispositivos.Controls.Add(Me.chkmmbDispositivosRadio)
        Me.gboxmmbDispositivos.Location = New System.Drawing.Point(4, 6)
        Me.gboxmmbDispositivos.Name = "gboxmmbDispositivos"
        Me.gboxmmbDispositivos.Size = New System.Drawing.Size(231, 125)
        Me.gboxmmbDispositivos.TabIndex = 1
        Me.gboxmmbDispositivos.TabStop = False
        Me.gboxmmbDispositivos.Text = "  Dispositivos MMB02  "
        '
        'chkmmbDispositivosIridium
        '
        Me.chkmmbDispositivosIridium.AutoSize = True
        Me.chkmmbDispositivosIridium.Location = New System.Drawing.Point(131, 102)
        Me.chkmmbDispositivosIridium.Name = "chkmmbDispositivosIridium"
        Me.chkmmbDispositivosIridium.Size = New System.Drawing.Size(56, 17)
        Me.chkmmbDispositivosIridium.TabIndex = 6
        Me.chkmmbDispositivosIridium.Text = "Iridium"
        Me.chkmmbDispositivosIridium.UseVisualStyleBackColor = True
        '
        'chkmmbDispositivosMETEO
        '
        Me.chkmmbDispositivosMETEO.AutoSize = True
        Me.chkmmbDispositivosMETEO.Location = New System.Drawing.Point(132, 61)
        Me.chkmmbDispositivosMETEO.Name = "chkmmbDispositivosMETEO"
        Me.chkmmbDispositivosMETEO.Size = New System.Drawing.Size(64, 17)
        Me.chkmmbDispositivosMETEO.TabIndex = 5
        Me.chkmmbDispositivosMETEO.Text = "METEO"
        Me.chkmmbDispositivosMETEO.UseVisualStyleBackColor = True
        '
        'chkmmbDispositivosDGPS
        '
        Me.chkmmbDispositivosDGPS.AutoSize = True
        Me.chkmmbDispositivosDGPS.Location = New System.Drawing.Point(132, 39)
        Me.chkmmbDispositivosDGPS.Name = "chkmmbDispositivosDGPS"
        Me.chkmmbDispositivosDGPS.Size = New System.Drawing.Size(91, 17)
        Me.chkmmbDispositivosDGPS.TabIndex = 4
        Me.chkmmbDispositivosDGPS.Text = "Radio modem"
        Me.chkmmbDispositivosDGPS.UseVisualStyleBackColor = True
        '
        'chkmmbDispositivosGPS
        '
        Me.chkmmbDispositivosGPS.AutoSize = True
        Me.chkmmbDispositivosGPS.Location = New System.Drawing.Point(132, 17)
        Me.chkmmbDispositivosGPS.Name = "chkmmbDispositivosGPS"
        Me.chkmmbDispositivosGPS.Size = New System.Drawing.Size(48, 17)
        Me.chkmmbDispositivosGPS.TabIndex = 3
        Me.chkmmbDispositivosGPS.Text = "GPS"
        Me.chkmmbDispositivosGPS.UseVisualStyleBackColor = True
        '
        'chkmmbDispositivosAIS
        '
        Me.chkmmbDispositivosAIS.AutoSize = True
        Me.chkmmbDispositivosAIS.Location = New System.Drawing.Point(48, 61)
        Me.chkmmbDispositivosAIS.Name = "chkmmbDispositivosAIS"
        Me.chkmmbDispositivosAIS.Size = New System.Drawing.Size(43, 17)
        Me.chkmmbDispositivosAIS.TabIndex = 2
        Me.chkmmbDispositivosAIS.Text = "AIS"
        Me.chkmmbDispositivosAIS.UseVisualStyleBackColor = True
        '
        'chkmmbDispositivosLAN
        '
        Me.chkmmbDispositivosLAN.AutoSize = True
        Me.chkmmbDispositivosLAN.Location = New System.Drawing.Point(132, 82)
        Me.chkmmbDispositivosLAN.Name = "chkmmbDispositivosLAN"
        Me.chkmmbDispositivosLAN.Size = New System.Drawing.Size(47, 17)
        Me.chkmmbDispositivosLAN.TabIndex = 1
        Me.chkmmbDispositivosLAN.Text = "LAN"
        Me.chkmmbDispositivosLAN.UseVisualStyleBackColor = True
        '
        'chkmmbDispositivosGSM2
        '
        Me.chkmmbDispositivosGSM2.AutoSize = True
        Me.chkmmbDispositivosGSM2.Location = New System.Drawing.Point(48, 82)
        Me.chkmmbDispositivosGSM2.Name = "chkmmbDispositivosGSM2"
        Me.chkmmbDispositivosGSM2.Size = New System.Drawing.Size(59, 17)
        Me.chkmmbDispositivosGSM2.TabIndex = 1
        Me.chkmmbDispositivosGSM2.Text = "GSM 2"
        Me.chkmmbDispositivosGSM2.UseVisualStyleBackColor = True
        '
        'chkmmbDispositivosGSM1
        '
        Me.chkmmbDispositivosGSM1.AutoSize = True
        Me.chkmmbDispositivosGSM1.Location = New System.Drawing.Point(48, 39)
        Me.chkmmbDispositivosGSM1.Name = "chkmmbDispositivosGSM1"
        Me.chkmmbDispositivosGSM1.Size = New System.Drawing.Size(59, 17)
        Me.chkmmbDispositivosGSM1.TabIndex = 1
        Me.chkmmbDispositivosGSM1.Text = "GSM 1"
        Me.chkmmbDispositivosGSM1.UseVisualStyleBackColor = True
        '
        'chkmmbDispositivosRadio
        '
        Me.chkmmbDispositivosRadio.AutoSize = True
        Me.chkmmbDispositivosRadio.Location = New System.Drawing.Point(48, 17)
        Me.chkmmbDispositivosRadio.Name = "chkmmbDispositivosRadio"
        Me.chkmmbDispositivosRadio.Size = New System.Drawing.Size(76, 17)
        Me.chkmmbDispositivosRadio.TabIndex = 0
        Me.chkmmbDispositivosRadio.Text = "Radio ICM"
        Me.chkmmbDispositivosRadio.UseVisualStyleBackColor = True
        '
        'nudMinInterrogacionMF12
        '
        Me.nudMinInterrogacionMF12.Location = New System.Drawing.Point(159, 363)
        Me.nudMinInterrogacionMF12.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.nudMinInterrogacionMF12.Name = "nudMinInterrogacionMF12"
        Me.nudMinInterrogacionMF12.Size = New System.Drawing.Size(47, 20)
        Me.nudMinInterrogacionMF12.TabIndex = 8
        '
        'lblmmbBuenFnoche
        '
        Me.lblmmbBuenFnoche.AutoSize = True
        Me.lblmmbBuenFnoche.Location = New System.Drawing.Point(10, 252)
        Me.lblmmbBuenFnoche.Name = "lblmmbBuenFnoche"
        Me.lblmmbBuenFnoche.Size = New System.Drawing.Size(124, 13)
        Me.lblmmbBuenFnoche.TabIndex = 3
        Me.lblmmbBuenFnoche.Text = "C. buen funcion. noche :"
        '
        'nudmmbNumDispositivoRed
        '
        Me.nudmmbNumDispositivoRed.Location = New System.Drawing.Point(392, 59)
        Me.nudmmbNumDispositivoRed.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudmmbNumDispositivoRed.Name = "nudmmbNumDispositivoRed"
        Me.nudmmbNumDispositivoRed.Size = New System.Drawing.Size(50, 20)
        Me.nudmmbNumDispositivoRed.TabIndex = 3
        '
        'lblmmbMaxCorrienteBaliza
        '
        Me.lblmmbMaxCorrienteBaliza.AutoSize = True
        Me.lblmmbMaxCorrienteBaliza.Location = New System.Drawing.Point(10, 224)
        Me.lblmmbMaxCorrienteBaliza.Name = "lblmmbMaxCorrienteBaliza"
        Me.lblmmbMaxCorrienteBaliza.Size = New System.Drawing.Size(110, 13)
        Me.lblmmbMaxCorrienteBaliza.TabIndex = 3
        Me.lblmmbMaxCorrienteBaliza.Text = "Max. corriente baliza :"
        '
        'lblmmbTmpDetectDia
        '
        Me.lblmmbTmpDetectDia.AutoSize = True
        Me.lblmmbTmpDetectDia.Location = New System.Drawing.Point(10, 308)
        Me.lblmmbTmpDetectDia.Name = "lblmmbTmpDetectDia"
        Me.lblmmbTmpDetectDia.Size = New System.Drawing.Size(130, 13)
        Me.lblmmbTmpDetectDia.TabIndex = 136
        Me.lblmmbTmpDetectDia.Text = "Tmp deteción dia/noche :"
        '
        'lblmmbMinDetecNoche
        '
        Me.lblmmbMinDetecNoche.AutoSize = True
        Me.lblmmbMinDetecNoche.Location = New System.Drawing.Point(10, 281)
        Me.lblmmbMinDetecNoche.Name = "lblmmbMinDetecNoche"
        Me.lblmmbMinDetecNoche.Size = New System.Drawing.Size(143, 13)
        Me.lblmmbMinDetecNoche.TabIndex = 3
        Me.lblmmbMinDetecNoche.Text = "Min. corriente detec. noche :"
        '
        'TabControlDispositivosMMB02
        '
        Me.TabControlDispositivosMMB02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControlDispositivosMMB02.Controls.Add(Me.tabMmb02_RadioICM)
        Me.TabControlDispositivosMMB02.Controls.Add(Me.tabMMB02_Ais)
        Me.TabControlDispositivosMMB02.Controls.Add(Me.tabMMB02_GPS)
        Me.TabControlDispositivosMMB02.Controls.Add(Me.tabMMB02_Gsm1)
        Me.TabControlDispositivosMMB02.Controls.Add(Me.tabMMB02_Gsm2)
        Me.TabControlDispositivosMMB02.Controls.Add(Me.tabMMB02_LAN)
        Me.TabControlDispositivosMMB02.Controls.Add(Me.tabMMBIridium)
        Me.TabControlDispositivosMMB02.Controls.Add(Me.TabPage56)
        Me.TabControlDispositivosMMB02.Location = New System.Drawing.Point(475, 4)
        Me.TabControlDispositivosMMB02.Name = "TabControlDispositivosMMB02"
        Me.TabControlDispositivosMMB02.SelectedIndex = 0
        Me.TabControlDispositivosMMB02.Size = New System.Drawing.Size(530, 382)
        Me.TabControlDispositivosMMB02.TabIndex = 186
        '
        'tabMmb02_RadioICM
        '
        Me.tabMmb02_RadioICM.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.tabMmb02_RadioICM.Controls.Add(Me.lblmmbPotenciaRadioCraft)
        Me.tabMmb02_RadioICM.Controls.Add(Me.cmbmmbPotenciaRadioCraft)
        Me.tabMmb02_RadioICM.Controls.Add(Me.cmbmmbPotenciaRadio)
        Me.tabMmb02_RadioICM.Controls.Add(Me.nudmmbMinSinNoticiasCoord)
        Me.tabMmb02_RadioICM.Controls.Add(Me.lblmmbPotenciaRadio)
        Me.tabMmb02_RadioICM.Controls.Add(Me.nudmmbPassRedRadio)
        Me.tabMmb02_RadioICM.Controls.Add(Me.nudmmbIdentificadorRed)
        Me.tabMmb02_RadioICM.Controls.Add(Me.lblmmbIdentificadorRed)
        Me.tabMmb02_RadioICM.Controls.Add(Me.nudmmbResetRadio)
        Me.tabMmb02_RadioICM.Controls.Add(Me.lblmmbModoAsociacion)
        Me.tabMmb02_RadioICM.Controls.Add(Me.nudmmbLongitudSuperframe)
        Me.tabMmb02_RadioICM.Controls.Add(Me.lblmmbCriterioAsociacion)
        Me.tabMmb02_RadioICM.Controls.Add(Me.lblmmbModoBajoConsumo)
        Me.tabMmb02_RadioICM.Controls.Add(Me.cmbmmbModoAsociacion)
        Me.tabMmb02_RadioICM.Controls.Add(Me.cmbmmbCriterioAsociacion)
        Me.tabMmb02_RadioICM.Controls.Add(Me.lblmmbMinSinNoticiasCoordMin)
        Me.tabMmb02_RadioICM.Controls.Add(Me.cmbmmbModoBajoConsumo)
        Me.tabMmb02_RadioICM.Controls.Add(Me.lblmmbLongitudSuperframe)
        Me.tabMmb02_RadioICM.Controls.Add(Me.lblmmbMinSinNoticiasCoord)
        Me.tabMmb02_RadioICM.Controls.Add(Me.lblmmbResetRadio)
        Me.tabMmb02_RadioICM.Controls.Add(Me.lblmmbResetRadioHoras)
        Me.tabMmb02_RadioICM.Controls.Add(Me.lblmmbPassRedRadio)
        Me.tabMmb02_RadioICM.Location = New System.Drawing.Point(4, 22)
        Me.tabMmb02_RadioICM.Name = "tabMmb02_RadioICM"
        Me.tabMmb02_RadioICM.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMmb02_RadioICM.Size = New System.Drawing.Size(522, 356)
        Me.tabMmb02_RadioICM.TabIndex = 0
        Me.tabMmb02_RadioICM.Text = "Radio ICM"
        '
        'lblmmbPotenciaRadioCraft
        '
        Me.lblmmbPotenciaRadioCraft.AutoSize = True
        Me.lblmmbPotenciaRadioCraft.Location = New System.Drawing.Point(24, 270)
        Me.lblmmbPotenciaRadioCraft.Name = "lblmmbPotenciaRadioCraft"
        Me.lblmmbPotenciaRadioCraft.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbPotenciaRadioCraft.TabIndex = 116
        Me.lblmmbPotenciaRadioCraft.Text = "Potencia radio :"
        '
        'cmbmmbPotenciaRadioCraft
        '
        Me.cmbmmbPotenciaRadioCraft.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbPotenciaRadioCraft.FormattingEnabled = True
        Me.cmbmmbPotenciaRadioCraft.Items.AddRange(New Object() {"1 mW.", "10 mW.", "25 mW.", "316 mW.", "500 mW."})
        Me.cmbmmbPotenciaRadioCraft.Location = New System.Drawing.Point(170, 267)
        Me.cmbmmbPotenciaRadioCraft.Name = "cmbmmbPotenciaRadioCraft"
        Me.cmbmmbPotenciaRadioCraft.Size = New System.Drawing.Size(101, 21)
        Me.cmbmmbPotenciaRadioCraft.TabIndex = 117
        '
        'cmbmmbPotenciaRadio
        '
        Me.cmbmmbPotenciaRadio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbPotenciaRadio.FormattingEnabled = True
        Me.cmbmmbPotenciaRadio.Items.AddRange(New Object() {"25  mW", "100 mW", "500 mW"})
        Me.cmbmmbPotenciaRadio.Location = New System.Drawing.Point(170, 44)
        Me.cmbmmbPotenciaRadio.Name = "cmbmmbPotenciaRadio"
        Me.cmbmmbPotenciaRadio.Size = New System.Drawing.Size(101, 21)
        Me.cmbmmbPotenciaRadio.TabIndex = 11
        '
        'nudmmbMinSinNoticiasCoord
        '
        Me.nudmmbMinSinNoticiasCoord.Location = New System.Drawing.Point(170, 241)
        Me.nudmmbMinSinNoticiasCoord.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.nudmmbMinSinNoticiasCoord.Name = "nudmmbMinSinNoticiasCoord"
        Me.nudmmbMinSinNoticiasCoord.Size = New System.Drawing.Size(61, 20)
        Me.nudmmbMinSinNoticiasCoord.TabIndex = 8
        '
        'lblmmbPotenciaRadio
        '
        Me.lblmmbPotenciaRadio.AutoSize = True
        Me.lblmmbPotenciaRadio.Location = New System.Drawing.Point(24, 47)
        Me.lblmmbPotenciaRadio.Name = "lblmmbPotenciaRadio"
        Me.lblmmbPotenciaRadio.Size = New System.Drawing.Size(83, 13)
        Me.lblmmbPotenciaRadio.TabIndex = 97
        Me.lblmmbPotenciaRadio.Text = "Potencia Radio:"
        '
        'nudmmbPassRedRadio
        '
        Me.nudmmbPassRedRadio.Location = New System.Drawing.Point(170, 213)
        Me.nudmmbPassRedRadio.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.nudmmbPassRedRadio.Name = "nudmmbPassRedRadio"
        Me.nudmmbPassRedRadio.Size = New System.Drawing.Size(61, 20)
        Me.nudmmbPassRedRadio.TabIndex = 7
        '
        'nudmmbIdentificadorRed
        '
        Me.nudmmbIdentificadorRed.Location = New System.Drawing.Point(170, 17)
        Me.nudmmbIdentificadorRed.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudmmbIdentificadorRed.Name = "nudmmbIdentificadorRed"
        Me.nudmmbIdentificadorRed.Size = New System.Drawing.Size(61, 20)
        Me.nudmmbIdentificadorRed.TabIndex = 4
        '
        'lblmmbIdentificadorRed
        '
        Me.lblmmbIdentificadorRed.AutoSize = True
        Me.lblmmbIdentificadorRed.Location = New System.Drawing.Point(24, 19)
        Me.lblmmbIdentificadorRed.Name = "lblmmbIdentificadorRed"
        Me.lblmmbIdentificadorRed.Size = New System.Drawing.Size(104, 13)
        Me.lblmmbIdentificadorRed.TabIndex = 3
        Me.lblmmbIdentificadorRed.Text = "Identificador de red :"
        '
        'nudmmbResetRadio
        '
        Me.nudmmbResetRadio.Location = New System.Drawing.Point(170, 185)
        Me.nudmmbResetRadio.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.nudmmbResetRadio.Name = "nudmmbResetRadio"
        Me.nudmmbResetRadio.Size = New System.Drawing.Size(61, 20)
        Me.nudmmbResetRadio.TabIndex = 6
        '
        'lblmmbModoAsociacion
        '
        Me.lblmmbModoAsociacion.AutoSize = True
        Me.lblmmbModoAsociacion.Location = New System.Drawing.Point(24, 75)
        Me.lblmmbModoAsociacion.Name = "lblmmbModoAsociacion"
        Me.lblmmbModoAsociacion.Size = New System.Drawing.Size(109, 13)
        Me.lblmmbModoAsociacion.TabIndex = 4
        Me.lblmmbModoAsociacion.Text = "Modo de asociación :"
        '
        'nudmmbLongitudSuperframe
        '
        Me.nudmmbLongitudSuperframe.Location = New System.Drawing.Point(170, 157)
        Me.nudmmbLongitudSuperframe.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudmmbLongitudSuperframe.Name = "nudmmbLongitudSuperframe"
        Me.nudmmbLongitudSuperframe.Size = New System.Drawing.Size(61, 20)
        Me.nudmmbLongitudSuperframe.TabIndex = 5
        '
        'lblmmbCriterioAsociacion
        '
        Me.lblmmbCriterioAsociacion.AutoSize = True
        Me.lblmmbCriterioAsociacion.Location = New System.Drawing.Point(24, 103)
        Me.lblmmbCriterioAsociacion.Name = "lblmmbCriterioAsociacion"
        Me.lblmmbCriterioAsociacion.Size = New System.Drawing.Size(114, 13)
        Me.lblmmbCriterioAsociacion.TabIndex = 4
        Me.lblmmbCriterioAsociacion.Text = "Criterio de asociación :"
        '
        'lblmmbModoBajoConsumo
        '
        Me.lblmmbModoBajoConsumo.AutoSize = True
        Me.lblmmbModoBajoConsumo.Location = New System.Drawing.Point(24, 131)
        Me.lblmmbModoBajoConsumo.Name = "lblmmbModoBajoConsumo"
        Me.lblmmbModoBajoConsumo.Size = New System.Drawing.Size(109, 13)
        Me.lblmmbModoBajoConsumo.TabIndex = 4
        Me.lblmmbModoBajoConsumo.Text = "Modo bajo consumo :"
        '
        'cmbmmbModoAsociacion
        '
        Me.cmbmmbModoAsociacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbModoAsociacion.FormattingEnabled = True
        Me.cmbmmbModoAsociacion.Items.AddRange(New Object() {"Auto", "Manual"})
        Me.cmbmmbModoAsociacion.Location = New System.Drawing.Point(170, 72)
        Me.cmbmmbModoAsociacion.Name = "cmbmmbModoAsociacion"
        Me.cmbmmbModoAsociacion.Size = New System.Drawing.Size(101, 21)
        Me.cmbmmbModoAsociacion.TabIndex = 12
        '
        'cmbmmbCriterioAsociacion
        '
        Me.cmbmmbCriterioAsociacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbCriterioAsociacion.FormattingEnabled = True
        Me.cmbmmbCriterioAsociacion.Items.AddRange(New Object() {"Profundo", "Alto Nivel"})
        Me.cmbmmbCriterioAsociacion.Location = New System.Drawing.Point(170, 100)
        Me.cmbmmbCriterioAsociacion.Name = "cmbmmbCriterioAsociacion"
        Me.cmbmmbCriterioAsociacion.Size = New System.Drawing.Size(101, 21)
        Me.cmbmmbCriterioAsociacion.TabIndex = 13
        '
        'lblmmbMinSinNoticiasCoordMin
        '
        Me.lblmmbMinSinNoticiasCoordMin.AutoSize = True
        Me.lblmmbMinSinNoticiasCoordMin.Location = New System.Drawing.Point(237, 243)
        Me.lblmmbMinSinNoticiasCoordMin.Name = "lblmmbMinSinNoticiasCoordMin"
        Me.lblmmbMinSinNoticiasCoordMin.Size = New System.Drawing.Size(26, 13)
        Me.lblmmbMinSinNoticiasCoordMin.TabIndex = 4
        Me.lblmmbMinSinNoticiasCoordMin.Text = "min."
        '
        'cmbmmbModoBajoConsumo
        '
        Me.cmbmmbModoBajoConsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbModoBajoConsumo.FormattingEnabled = True
        Me.cmbmmbModoBajoConsumo.Items.AddRange(New Object() {"OFF", "Parcial", "Total"})
        Me.cmbmmbModoBajoConsumo.Location = New System.Drawing.Point(170, 128)
        Me.cmbmmbModoBajoConsumo.Name = "cmbmmbModoBajoConsumo"
        Me.cmbmmbModoBajoConsumo.Size = New System.Drawing.Size(101, 21)
        Me.cmbmmbModoBajoConsumo.TabIndex = 14
        '
        'lblmmbLongitudSuperframe
        '
        Me.lblmmbLongitudSuperframe.AutoSize = True
        Me.lblmmbLongitudSuperframe.Location = New System.Drawing.Point(24, 159)
        Me.lblmmbLongitudSuperframe.Name = "lblmmbLongitudSuperframe"
        Me.lblmmbLongitudSuperframe.Size = New System.Drawing.Size(109, 13)
        Me.lblmmbLongitudSuperframe.TabIndex = 4
        Me.lblmmbLongitudSuperframe.Text = "Longitud superframe :"
        '
        'lblmmbMinSinNoticiasCoord
        '
        Me.lblmmbMinSinNoticiasCoord.AutoSize = True
        Me.lblmmbMinSinNoticiasCoord.Location = New System.Drawing.Point(24, 243)
        Me.lblmmbMinSinNoticiasCoord.Name = "lblmmbMinSinNoticiasCoord"
        Me.lblmmbMinSinNoticiasCoord.Size = New System.Drawing.Size(121, 13)
        Me.lblmmbMinSinNoticiasCoord.TabIndex = 4
        Me.lblmmbMinSinNoticiasCoord.Text = "Máx sin noticias coord. :"
        '
        'lblmmbResetRadio
        '
        Me.lblmmbResetRadio.AutoSize = True
        Me.lblmmbResetRadio.Location = New System.Drawing.Point(24, 187)
        Me.lblmmbResetRadio.Name = "lblmmbResetRadio"
        Me.lblmmbResetRadio.Size = New System.Drawing.Size(104, 13)
        Me.lblmmbResetRadio.TabIndex = 4
        Me.lblmmbResetRadio.Text = "Reset módulo radio :"
        '
        'lblmmbResetRadioHoras
        '
        Me.lblmmbResetRadioHoras.AutoSize = True
        Me.lblmmbResetRadioHoras.Location = New System.Drawing.Point(237, 187)
        Me.lblmmbResetRadioHoras.Name = "lblmmbResetRadioHoras"
        Me.lblmmbResetRadioHoras.Size = New System.Drawing.Size(16, 13)
        Me.lblmmbResetRadioHoras.TabIndex = 4
        Me.lblmmbResetRadioHoras.Text = "h."
        '
        'lblmmbPassRedRadio
        '
        Me.lblmmbPassRedRadio.AutoSize = True
        Me.lblmmbPassRedRadio.Location = New System.Drawing.Point(24, 215)
        Me.lblmmbPassRedRadio.Name = "lblmmbPassRedRadio"
        Me.lblmmbPassRedRadio.Size = New System.Drawing.Size(103, 13)
        Me.lblmmbPassRedRadio.TabIndex = 4
        Me.lblmmbPassRedRadio.Text = "Password red radio :"
        '
        'tabMMB02_Ais
        '
        Me.tabMMB02_Ais.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.tabMMB02_Ais.Controls.Add(Me.pnlTapa)
        Me.tabMMB02_Ais.Controls.Add(Me.tabMensajesAis)
        Me.tabMMB02_Ais.Location = New System.Drawing.Point(4, 22)
        Me.tabMMB02_Ais.Name = "tabMMB02_Ais"
        Me.tabMMB02_Ais.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMMB02_Ais.Size = New System.Drawing.Size(522, 356)
        Me.tabMMB02_Ais.TabIndex = 1
        Me.tabMMB02_Ais.Text = "AIS"
        '
        'pnlTapa
        '
        Me.pnlTapa.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.pnlTapa.Location = New System.Drawing.Point(3, 204)
        Me.pnlTapa.Name = "pnlTapa"
        Me.pnlTapa.Size = New System.Drawing.Size(27, 146)
        Me.pnlTapa.TabIndex = 187
        '
        'tabMensajesAis
        '
        Me.tabMensajesAis.Alignment = System.Windows.Forms.TabAlignment.Left
        Me.tabMensajesAis.Controls.Add(Me.TabMensaje6)
        Me.tabMensajesAis.Controls.Add(Me.tabMensaje8)
        Me.tabMensajesAis.Controls.Add(Me.tabMensaje21)
        Me.tabMensajesAis.ItemSize = New System.Drawing.Size(19, 23)
        Me.tabMensajesAis.Location = New System.Drawing.Point(6, 6)
        Me.tabMensajesAis.Multiline = True
        Me.tabMensajesAis.Name = "tabMensajesAis"
        Me.tabMensajesAis.SelectedIndex = 0
        Me.tabMensajesAis.Size = New System.Drawing.Size(510, 344)
        Me.tabMensajesAis.TabIndex = 183
        '
        'TabMensaje6
        '
        Me.TabMensaje6.BackColor = System.Drawing.Color.White
        Me.TabMensaje6.Controls.Add(Me.nudmmbFrecuenciaTramaMMB02)
        Me.TabMensaje6.Controls.Add(Me.cmbmmbPuertoAimar)
        Me.TabMensaje6.Controls.Add(Me.cmbmmbRaconAis2)
        Me.TabMensaje6.Controls.Add(Me.lblmmbNumeroMMSI)
        Me.TabMensaje6.Controls.Add(Me.lblmmbRaconAis2)
        Me.TabMensaje6.Controls.Add(Me.nudmmbDAC)
        Me.TabMensaje6.Controls.Add(Me.cmbmmbRaconAis1)
        Me.TabMensaje6.Controls.Add(Me.nudnudmmbFI)
        Me.TabMensaje6.Controls.Add(Me.lblmmbRaconAis1)
        Me.TabMensaje6.Controls.Add(Me.lblmmbFrecuenciaTramaMMB02)
        Me.TabMensaje6.Controls.Add(Me.lblmmbPuertoAimar)
        Me.TabMensaje6.Controls.Add(Me.lblmmbPeriodoTXAis)
        Me.TabMensaje6.Controls.Add(Me.nudmmbNumeroMMSI)
        Me.TabMensaje6.Controls.Add(Me.nudmmbPeriodoTXAis)
        Me.TabMensaje6.Controls.Add(Me.cmbmmbCanalAis)
        Me.TabMensaje6.Controls.Add(Me.lblmmbFI)
        Me.TabMensaje6.Controls.Add(Me.lblmmbCanalAis)
        Me.TabMensaje6.Controls.Add(Me.lblmmbDAC)
        Me.TabMensaje6.Location = New System.Drawing.Point(27, 4)
        Me.TabMensaje6.Name = "TabMensaje6"
        Me.TabMensaje6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabMensaje6.Size = New System.Drawing.Size(479, 336)
        Me.TabMensaje6.TabIndex = 0
        Me.TabMensaje6.Text = "Mensaje 6"
        '
        'nudmmbFrecuenciaTramaMMB02
        '
        Me.nudmmbFrecuenciaTramaMMB02.Location = New System.Drawing.Point(223, 260)
        Me.nudmmbFrecuenciaTramaMMB02.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.nudmmbFrecuenciaTramaMMB02.Name = "nudmmbFrecuenciaTramaMMB02"
        Me.nudmmbFrecuenciaTramaMMB02.Size = New System.Drawing.Size(42, 20)
        Me.nudmmbFrecuenciaTramaMMB02.TabIndex = 200
        '
        'cmbmmbPuertoAimar
        '
        Me.cmbmmbPuertoAimar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbPuertoAimar.FormattingEnabled = True
        Me.cmbmmbPuertoAimar.Items.AddRange(New Object() {"Deshabilitado", "DGPS", "METEO", "RS485"})
        Me.cmbmmbPuertoAimar.Location = New System.Drawing.Point(223, 232)
        Me.cmbmmbPuertoAimar.Name = "cmbmmbPuertoAimar"
        Me.cmbmmbPuertoAimar.Size = New System.Drawing.Size(107, 21)
        Me.cmbmmbPuertoAimar.TabIndex = 199
        '
        'cmbmmbRaconAis2
        '
        Me.cmbmmbRaconAis2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbRaconAis2.FormattingEnabled = True
        Me.cmbmmbRaconAis2.Items.AddRange(New Object() {"Desactivada", "Salida digital 1", "Salida digital 2", "Salida digital 3", "Salida digital 4", "Salida digital 5", "Salida digital 6", "Salida digital 7", "Salida digital 8", "Salida digital 9"})
        Me.cmbmmbRaconAis2.Location = New System.Drawing.Point(162, 170)
        Me.cmbmmbRaconAis2.Name = "cmbmmbRaconAis2"
        Me.cmbmmbRaconAis2.Size = New System.Drawing.Size(101, 21)
        Me.cmbmmbRaconAis2.TabIndex = 197
        '
        'lblmmbNumeroMMSI
        '
        Me.lblmmbNumeroMMSI.AutoSize = True
        Me.lblmmbNumeroMMSI.Location = New System.Drawing.Point(34, 23)
        Me.lblmmbNumeroMMSI.Name = "lblmmbNumeroMMSI"
        Me.lblmmbNumeroMMSI.Size = New System.Drawing.Size(93, 13)
        Me.lblmmbNumeroMMSI.TabIndex = 188
        Me.lblmmbNumeroMMSI.Text = "Nº MMSI destino :"
        '
        'lblmmbRaconAis2
        '
        Me.lblmmbRaconAis2.AutoSize = True
        Me.lblmmbRaconAis2.Location = New System.Drawing.Point(34, 173)
        Me.lblmmbRaconAis2.Name = "lblmmbRaconAis2"
        Me.lblmmbRaconAis2.Size = New System.Drawing.Size(105, 13)
        Me.lblmmbRaconAis2.TabIndex = 195
        Me.lblmmbRaconAis2.Text = "Alim. RACON AIS 2 :"
        '
        'nudmmbDAC
        '
        Me.nudmmbDAC.Location = New System.Drawing.Point(162, 81)
        Me.nudmmbDAC.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.nudmmbDAC.Name = "nudmmbDAC"
        Me.nudmmbDAC.Size = New System.Drawing.Size(61, 20)
        Me.nudmmbDAC.TabIndex = 186
        '
        'cmbmmbRaconAis1
        '
        Me.cmbmmbRaconAis1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbRaconAis1.FormattingEnabled = True
        Me.cmbmmbRaconAis1.Items.AddRange(New Object() {"Desactivada", "Salida digital 1", "Salida digital 2", "Salida digital 3", "Salida digital 4", "Salida digital 5", "Salida digital 6", "Salida digital 7", "Salida digital 8", "Salida digital 9"})
        Me.cmbmmbRaconAis1.Location = New System.Drawing.Point(162, 140)
        Me.cmbmmbRaconAis1.Name = "cmbmmbRaconAis1"
        Me.cmbmmbRaconAis1.Size = New System.Drawing.Size(101, 21)
        Me.cmbmmbRaconAis1.TabIndex = 198
        '
        'nudnudmmbFI
        '
        Me.nudnudmmbFI.Location = New System.Drawing.Point(162, 111)
        Me.nudnudmmbFI.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.nudnudmmbFI.Name = "nudnudmmbFI"
        Me.nudnudmmbFI.Size = New System.Drawing.Size(61, 20)
        Me.nudnudmmbFI.TabIndex = 184
        '
        'lblmmbRaconAis1
        '
        Me.lblmmbRaconAis1.AutoSize = True
        Me.lblmmbRaconAis1.Location = New System.Drawing.Point(34, 143)
        Me.lblmmbRaconAis1.Name = "lblmmbRaconAis1"
        Me.lblmmbRaconAis1.Size = New System.Drawing.Size(105, 13)
        Me.lblmmbRaconAis1.TabIndex = 196
        Me.lblmmbRaconAis1.Text = "Alim. RACON AIS 1 :"
        '
        'lblmmbFrecuenciaTramaMMB02
        '
        Me.lblmmbFrecuenciaTramaMMB02.AutoSize = True
        Me.lblmmbFrecuenciaTramaMMB02.Location = New System.Drawing.Point(34, 263)
        Me.lblmmbFrecuenciaTramaMMB02.Name = "lblmmbFrecuenciaTramaMMB02"
        Me.lblmmbFrecuenciaTramaMMB02.Size = New System.Drawing.Size(169, 13)
        Me.lblmmbFrecuenciaTramaMMB02.TabIndex = 194
        Me.lblmmbFrecuenciaTramaMMB02.Text = "Frecuencia trama $MMB02 (min.) :"
        '
        'lblmmbPuertoAimar
        '
        Me.lblmmbPuertoAimar.AutoSize = True
        Me.lblmmbPuertoAimar.Location = New System.Drawing.Point(34, 235)
        Me.lblmmbPuertoAimar.Name = "lblmmbPuertoAimar"
        Me.lblmmbPuertoAimar.Size = New System.Drawing.Size(185, 13)
        Me.lblmmbPuertoAimar.TabIndex = 191
        Me.lblmmbPuertoAimar.Text = "Puerto estación metereológica Aimar :"
        '
        'lblmmbPeriodoTXAis
        '
        Me.lblmmbPeriodoTXAis.AutoSize = True
        Me.lblmmbPeriodoTXAis.Location = New System.Drawing.Point(34, 203)
        Me.lblmmbPeriodoTXAis.Name = "lblmmbPeriodoTXAis"
        Me.lblmmbPeriodoTXAis.Size = New System.Drawing.Size(116, 13)
        Me.lblmmbPeriodoTXAis.TabIndex = 192
        Me.lblmmbPeriodoTXAis.Text = "Periodo TX AIS msj. 6 :"
        '
        'nudmmbNumeroMMSI
        '
        Me.nudmmbNumeroMMSI.Location = New System.Drawing.Point(162, 21)
        Me.nudmmbNumeroMMSI.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.nudmmbNumeroMMSI.Name = "nudmmbNumeroMMSI"
        Me.nudmmbNumeroMMSI.Size = New System.Drawing.Size(61, 20)
        Me.nudmmbNumeroMMSI.TabIndex = 185
        '
        'nudmmbPeriodoTXAis
        '
        Me.nudmmbPeriodoTXAis.Location = New System.Drawing.Point(162, 201)
        Me.nudmmbPeriodoTXAis.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudmmbPeriodoTXAis.Name = "nudmmbPeriodoTXAis"
        Me.nudmmbPeriodoTXAis.Size = New System.Drawing.Size(61, 20)
        Me.nudmmbPeriodoTXAis.TabIndex = 183
        '
        'cmbmmbCanalAis
        '
        Me.cmbmmbCanalAis.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbCanalAis.FormattingEnabled = True
        Me.cmbmmbCanalAis.Items.AddRange(New Object() {"Ningún Canal", "Canal A", "Canal B", "Canal A y B"})
        Me.cmbmmbCanalAis.Location = New System.Drawing.Point(162, 50)
        Me.cmbmmbCanalAis.Name = "cmbmmbCanalAis"
        Me.cmbmmbCanalAis.Size = New System.Drawing.Size(101, 21)
        Me.cmbmmbCanalAis.TabIndex = 187
        '
        'lblmmbFI
        '
        Me.lblmmbFI.AutoSize = True
        Me.lblmmbFI.Location = New System.Drawing.Point(34, 113)
        Me.lblmmbFI.Name = "lblmmbFI"
        Me.lblmmbFI.Size = New System.Drawing.Size(112, 13)
        Me.lblmmbFI.TabIndex = 193
        Me.lblmmbFI.Text = "Identificador Funcion :"
        '
        'lblmmbCanalAis
        '
        Me.lblmmbCanalAis.AutoSize = True
        Me.lblmmbCanalAis.Location = New System.Drawing.Point(34, 53)
        Me.lblmmbCanalAis.Name = "lblmmbCanalAis"
        Me.lblmmbCanalAis.Size = New System.Drawing.Size(60, 13)
        Me.lblmmbCanalAis.TabIndex = 189
        Me.lblmmbCanalAis.Text = "Canal AIS :"
        '
        'lblmmbDAC
        '
        Me.lblmmbDAC.AutoSize = True
        Me.lblmmbDAC.Location = New System.Drawing.Point(34, 83)
        Me.lblmmbDAC.Name = "lblmmbDAC"
        Me.lblmmbDAC.Size = New System.Drawing.Size(119, 13)
        Me.lblmmbDAC.TabIndex = 190
        Me.lblmmbDAC.Text = "Destination Area Code :"
        '
        'tabMensaje8
        '
        Me.tabMensaje8.Controls.Add(Me.Panel1)
        Me.tabMensaje8.Location = New System.Drawing.Point(27, 4)
        Me.tabMensaje8.Name = "tabMensaje8"
        Me.tabMensaje8.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMensaje8.Size = New System.Drawing.Size(479, 336)
        Me.tabMensaje8.TabIndex = 8
        Me.tabMensaje8.Text = "Mensaje 8"
        Me.tabMensaje8.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Label522)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_31)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_24)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_16)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_8)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_27)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_20)
    End Sub
End Class
