Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()

        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'tabResumenMMB02
        '
        Me.tabResumenMMB02.Location = New System.Drawing.Point(4, 22)
        Me.tabResumenMMB02.Name = "tabResumenMMB02"
        Me.tabResumenMMB02.Padding = New System.Windows.Forms.Padding(3)
        Me.tabResumenMMB02.Size = New System.Drawing.Size(1051, 717)
        Me.tabResumenMMB02.TabIndex = 3
        Me.tabResumenMMB02.Text = "Resumen MMB02"
        Me.tabResumenMMB02.UseVisualStyleBackColor = True
        '
        'Panel24
        '
        Me.Panel24.AutoScroll = True
        Me.Panel24.BackColor = System.Drawing.Color.White
        Me.Panel24.Controls.Add(Me.dgvMMBEstado)
        Me.Panel24.Controls.Add(Me.Label297)
        Me.Panel24.Controls.Add(Me.btn_CambioNumRed_MMb02)
        Me.Panel24.Controls.Add(Me.nudmmbAeliminar)
        Me.Panel24.Controls.Add(Me.btnGridEstadoMMB_EliminarRegistro)
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel24.Location = New System.Drawing.Point(3, 3)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(1045, 711)
        Me.Panel24.TabIndex = 5
        '
        'dgvMMBEstado
        '
        Me.dgvMMBEstado.AllowUserToAddRows = False
        Me.dgvMMBEstado.AllowUserToDeleteRows = False
        Me.dgvMMBEstado.AllowUserToOrderColumns = True
        Me.dgvMMBEstado.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvMMBEstado.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMMBEstado.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle29
        Me.dgvMMBEstado.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvMMBEstado.DefaultCellStyle = DataGridViewCellStyle30
        Me.dgvMMBEstado.Location = New System.Drawing.Point(9, 10)
        Me.dgvMMBEstado.Name = "dgvMMBEstado"
        Me.dgvMMBEstado.ReadOnly = True
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMMBEstado.RowHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.dgvMMBEstado.RowHeadersVisible = False
        Me.dgvMMBEstado.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMMBEstado.Size = New System.Drawing.Size(1016, 631)
        Me.dgvMMBEstado.TabIndex = 0
        '
        'Label297
        '
        Me.Label297.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label297.AutoSize = True
        Me.Label297.Location = New System.Drawing.Point(7, 664)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(156, 13)
        Me.Label297.TabIndex = 4
        Me.Label297.Text = "Eliminar del registro esta baliza :"
        '
        'btn_CambioNumRed_MMb02
        '
        Me.btn_CambioNumRed_MMb02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_CambioNumRed_MMb02.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btn_CambioNumRed_MMb02.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btn_CambioNumRed_MMb02.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn_CambioNumRed_MMb02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_CambioNumRed_MMb02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btn_CambioNumRed_MMb02.Location = New System.Drawing.Point(862, 656)
        Me.btn_CambioNumRed_MMb02.Name = "btn_CambioNumRed_MMb02"
        Me.btn_CambioNumRed_MMb02.Size = New System.Drawing.Size(163, 28)
        Me.btn_CambioNumRed_MMb02.TabIndex = 0
        Me.btn_CambioNumRed_MMb02.Text = "Cambiar configuración de red"
        Me.btn_CambioNumRed_MMb02.UseVisualStyleBackColor = True
        '
        'nudmmbAeliminar
        '
        Me.nudmmbAeliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.nudmmbAeliminar.Location = New System.Drawing.Point(194, 662)
        Me.nudmmbAeliminar.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.nudmmbAeliminar.Name = "nudmmbAeliminar"
        Me.nudmmbAeliminar.Size = New System.Drawing.Size(44, 20)
        Me.nudmmbAeliminar.TabIndex = 3
        '
        'btnGridEstadoMMB_EliminarRegistro
        '
        Me.btnGridEstadoMMB_EliminarRegistro.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnGridEstadoMMB_EliminarRegistro.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnGridEstadoMMB_EliminarRegistro.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnGridEstadoMMB_EliminarRegistro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnGridEstadoMMB_EliminarRegistro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGridEstadoMMB_EliminarRegistro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnGridEstadoMMB_EliminarRegistro.Location = New System.Drawing.Point(254, 656)
        Me.btnGridEstadoMMB_EliminarRegistro.Name = "btnGridEstadoMMB_EliminarRegistro"
        Me.btnGridEstadoMMB_EliminarRegistro.Size = New System.Drawing.Size(137, 28)
        Me.btnGridEstadoMMB_EliminarRegistro.TabIndex = 2
        Me.btnGridEstadoMMB_EliminarRegistro.Text = "Elimiar del registro"
        Me.btnGridEstadoMMB_EliminarRegistro.UseVisualStyleBackColor = True
        '
        'tabTelemando
        '
        Me.tabTelemando.BackColor = System.Drawing.Color.LightSteelBlue
        Me.tabTelemando.Controls.Add(Me.Panel28)
        Me.tabTelemando.Location = New System.Drawing.Point(4, 22)
        Me.tabTelemando.Name = "tabTelemando"
        Me.tabTelemando.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTelemando.Size = New System.Drawing.Size(1051, 717)
        Me.tabTelemando.TabIndex = 9
        Me.tabTelemando.Text = "Telemandos"
        Me.tabTelemando.UseVisualStyleBackColor = True
        '
        'Panel28
        '
        Me.Panel28.AutoScroll = True
        Me.Panel28.BackColor = System.Drawing.Color.White
        Me.Panel28.Controls.Add(Me.GroupBox4)
        Me.Panel28.Controls.Add(Me.tabConfiguracionRadio)
        Me.Panel28.Controls.Add(Me.GroupBox23)
        Me.Panel28.Controls.Add(Me.GroupBox57)
        Me.Panel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel28.Location = New System.Drawing.Point(3, 3)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(1045, 711)
        Me.Panel28.TabIndex = 124
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Panel43)
        Me.GroupBox4.Controls.Add(Me.btnTelemandoEnviar_MTU300)
        Me.GroupBox4.Controls.Add(Me.txtTelemandoNumero)
        Me.GroupBox4.Controls.Add(Me.chkConexionDirectaTelemando)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.txtTelemandoNombre)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Location = New System.Drawing.Point(9, 7)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(352, 418)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "  Configuración de Telemando ER   "
        '
        'Panel43
        '
        Me.Panel43.Controls.Add(Me.jrbTelemandoSinNotificacion)
        Me.Panel43.Controls.Add(Me.jrbTelemandoSD3OFF)
        Me.Panel43.Controls.Add(Me.jrbTelemandoAutodeteccion)
        Me.Panel43.Controls.Add(Me.jrbTelemandoSD2OFF)
        Me.Panel43.Controls.Add(Me.jrbTelemandoReset)
        Me.Panel43.Controls.Add(Me.jrbTelemandoSD3ON)
        Me.Panel43.Controls.Add(Me.GroupBox5)
        Me.Panel43.Controls.Add(Me.jrbTelemandoSD2ON)
        Me.Panel43.Controls.Add(Me.GroupBox6)
        Me.Panel43.Controls.Add(Me.GroupBox7)
        Me.Panel43.Controls.Add(Me.GroupBox8)
        Me.Panel43.Controls.Add(Me.GroupBox9)
        Me.Panel43.Location = New System.Drawing.Point(7, 17)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(339, 265)
        Me.Panel43.TabIndex = 10
        '
        'jrbTelemandoSinNotificacion
        '
        Me.jrbTelemandoSinNotificacion.AutoSize = True
        Me.jrbTelemandoSinNotificacion.Location = New System.Drawing.Point(184, 205)
        Me.jrbTelemandoSinNotificacion.Name = "jrbTelemandoSinNotificacion"
        Me.jrbTelemandoSinNotificacion.Size = New System.Drawing.Size(101, 17)
        Me.jrbTelemandoSinNotificacion.TabIndex = 13
        Me.jrbTelemandoSinNotificacion.TabStop = True
        Me.jrbTelemandoSinNotificacion.Text = "Modo silencioso"
        Me.jrbTelemandoSinNotificacion.UseVisualStyleBackColor = True
        '
        'jrbTelemandoSD3OFF
        '
        Me.jrbTelemandoSD3OFF.AutoSize = True
        Me.jrbTelemandoSD3OFF.Location = New System.Drawing.Point(80, 199)
        Me.jrbTelemandoSD3OFF.Name = "jrbTelemandoSD3OFF"
        Me.jrbTelemandoSD3OFF.Size = New System.Drawing.Size(45, 17)
        Me.jrbTelemandoSD3OFF.TabIndex = 6
        Me.jrbTelemandoSD3OFF.TabStop = True
        Me.jrbTelemandoSD3OFF.Text = "OFF"
        Me.jrbTelemandoSD3OFF.UseVisualStyleBackColor = True
        '
        'jrbTelemandoAutodeteccion
        '
        Me.jrbTelemandoAutodeteccion.AutoSize = True
        Me.jrbTelemandoAutodeteccion.Location = New System.Drawing.Point(184, 182)
        Me.jrbTelemandoAutodeteccion.Name = "jrbTelemandoAutodeteccion"
        Me.jrbTelemandoAutodeteccion.Size = New System.Drawing.Size(129, 17)
        Me.jrbTelemandoAutodeteccion.TabIndex = 12
        Me.jrbTelemandoAutodeteccion.TabStop = True
        Me.jrbTelemandoAutodeteccion.Text = "Nueva Autodetección"
        Me.jrbTelemandoAutodeteccion.UseVisualStyleBackColor = True
        '
        'jrbTelemandoSD2OFF
        '
        Me.jrbTelemandoSD2OFF.AutoSize = True
        Me.jrbTelemandoSD2OFF.Location = New System.Drawing.Point(80, 117)
        Me.jrbTelemandoSD2OFF.Name = "jrbTelemandoSD2OFF"
        Me.jrbTelemandoSD2OFF.Size = New System.Drawing.Size(45, 17)
        Me.jrbTelemandoSD2OFF.TabIndex = 4
        Me.jrbTelemandoSD2OFF.TabStop = True
        Me.jrbTelemandoSD2OFF.Text = "OFF"
        Me.jrbTelemandoSD2OFF.UseVisualStyleBackColor = True
        '
        'jrbTelemandoReset
        '
        Me.jrbTelemandoReset.AutoSize = True
        Me.jrbTelemandoReset.Location = New System.Drawing.Point(184, 159)
        Me.jrbTelemandoReset.Name = "jrbTelemandoReset"
        Me.jrbTelemandoReset.Size = New System.Drawing.Size(93, 17)
        Me.jrbTelemandoReset.TabIndex = 11
        Me.jrbTelemandoReset.TabStop = True
        Me.jrbTelemandoReset.Text = "Reset Sistema"
        Me.jrbTelemandoReset.UseVisualStyleBackColor = True
        '
        'jrbTelemandoSD3ON
        '
        Me.jrbTelemandoSD3ON.AutoSize = True
        Me.jrbTelemandoSD3ON.Location = New System.Drawing.Point(29, 199)
        Me.jrbTelemandoSD3ON.Name = "jrbTelemandoSD3ON"
        Me.jrbTelemandoSD3ON.Size = New System.Drawing.Size(41, 17)
        Me.jrbTelemandoSD3ON.TabIndex = 5
        Me.jrbTelemandoSD3ON.TabStop = True
        Me.jrbTelemandoSD3ON.Text = "ON"
        Me.jrbTelemandoSD3ON.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.jrbTelemandoSD1OFF)
        Me.GroupBox5.Controls.Add(Me.jrbTelemandoSD1ON)
        Me.GroupBox5.Location = New System.Drawing.Point(14, 8)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(120, 60)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Salida Digital 1"
        '
        'jrbTelemandoSD1OFF
        '
        Me.jrbTelemandoSD1OFF.AutoSize = True
        Me.jrbTelemandoSD1OFF.Location = New System.Drawing.Point(66, 26)
        Me.jrbTelemandoSD1OFF.Name = "jrbTelemandoSD1OFF"
        Me.jrbTelemandoSD1OFF.Size = New System.Drawing.Size(45, 17)
        Me.jrbTelemandoSD1OFF.TabIndex = 2
        Me.jrbTelemandoSD1OFF.TabStop = True
        Me.jrbTelemandoSD1OFF.Text = "OFF"
        Me.jrbTelemandoSD1OFF.UseVisualStyleBackColor = True
        '
        'jrbTelemandoSD1ON
        '
        Me.jrbTelemandoSD1ON.AutoSize = True
        Me.jrbTelemandoSD1ON.Location = New System.Drawing.Point(15, 26)
        Me.jrbTelemandoSD1ON.Name = "jrbTelemandoSD1ON"
        Me.jrbTelemandoSD1ON.Size = New System.Drawing.Size(41, 17)
        Me.jrbTelemandoSD1ON.TabIndex = 1
        Me.jrbTelemandoSD1ON.TabStop = True
        Me.jrbTelemandoSD1ON.Text = "ON"
        Me.jrbTelemandoSD1ON.UseVisualStyleBackColor = True
        '
        'jrbTelemandoSD2ON
        '
        Me.jrbTelemandoSD2ON.AutoSize = True
        Me.jrbTelemandoSD2ON.Location = New System.Drawing.Point(29, 117)
        Me.jrbTelemandoSD2ON.Name = "jrbTelemandoSD2ON"
        Me.jrbTelemandoSD2ON.Size = New System.Drawing.Size(41, 17)
        Me.jrbTelemandoSD2ON.TabIndex = 3
        Me.jrbTelemandoSD2ON.TabStop = True
        Me.jrbTelemandoSD2ON.Text = "ON"
        Me.jrbTelemandoSD2ON.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(14, 90)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(120, 60)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Salida Digital 2"
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(13, 172)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(120, 60)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Salida Digital 3"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.jrbTelemandoResetDest)
        Me.GroupBox8.Controls.Add(Me.jrbTelemandoDestelladorON)
        Me.GroupBox8.Controls.Add(Me.jrbTelemandoDestelladorOFF)
        Me.GroupBox8.Controls.Add(Me.jrbTelemandoDestelladorFotocelula)
        Me.GroupBox8.Location = New System.Drawing.Point(166, 8)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(158, 114)
        Me.GroupBox8.TabIndex = 3
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "MF12 "
        '
        'jrbTelemandoResetDest
        '
        Me.jrbTelemandoResetDest.AutoSize = True
        Me.jrbTelemandoResetDest.Location = New System.Drawing.Point(18, 86)
        Me.jrbTelemandoResetDest.Name = "jrbTelemandoResetDest"
        Me.jrbTelemandoResetDest.Size = New System.Drawing.Size(107, 17)
        Me.jrbTelemandoResetDest.TabIndex = 10
        Me.jrbTelemandoResetDest.TabStop = True
        Me.jrbTelemandoResetDest.Text = "Reset destellador"
        Me.jrbTelemandoResetDest.UseVisualStyleBackColor = True
        '
        'jrbTelemandoDestelladorON
        '
        Me.jrbTelemandoDestelladorON.AutoSize = True
        Me.jrbTelemandoDestelladorON.Location = New System.Drawing.Point(18, 17)
        Me.jrbTelemandoDestelladorON.Name = "jrbTelemandoDestelladorON"
        Me.jrbTelemandoDestelladorON.Size = New System.Drawing.Size(41, 17)
        Me.jrbTelemandoDestelladorON.TabIndex = 7
        Me.jrbTelemandoDestelladorON.TabStop = True
        Me.jrbTelemandoDestelladorON.Text = "ON"
        Me.jrbTelemandoDestelladorON.UseVisualStyleBackColor = True
        '
        'jrbTelemandoDestelladorOFF
        '
        Me.jrbTelemandoDestelladorOFF.AutoSize = True
        Me.jrbTelemandoDestelladorOFF.Location = New System.Drawing.Point(18, 40)
        Me.jrbTelemandoDestelladorOFF.Name = "jrbTelemandoDestelladorOFF"
        Me.jrbTelemandoDestelladorOFF.Size = New System.Drawing.Size(45, 17)
        Me.jrbTelemandoDestelladorOFF.TabIndex = 8
        Me.jrbTelemandoDestelladorOFF.TabStop = True
        Me.jrbTelemandoDestelladorOFF.Text = "OFF"
        Me.jrbTelemandoDestelladorOFF.UseVisualStyleBackColor = True
        '
        'jrbTelemandoDestelladorFotocelula
        '
        Me.jrbTelemandoDestelladorFotocelula.AutoSize = True
        Me.jrbTelemandoDestelladorFotocelula.Location = New System.Drawing.Point(18, 63)
        Me.jrbTelemandoDestelladorFotocelula.Name = "jrbTelemandoDestelladorFotocelula"
        Me.jrbTelemandoDestelladorFotocelula.Size = New System.Drawing.Size(115, 17)
        Me.jrbTelemandoDestelladorFotocelula.TabIndex = 9
        Me.jrbTelemandoDestelladorFotocelula.TabStop = True
        Me.jrbTelemandoDestelladorFotocelula.Text = "Función Fotocélula"
        Me.jrbTelemandoDestelladorFotocelula.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Location = New System.Drawing.Point(166, 141)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(158, 92)
        Me.GroupBox9.TabIndex = 4
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Dispositivo radio"
        '
        'btnTelemandoEnviar_MTU300
        '
        Me.btnTelemandoEnviar_MTU300.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnTelemandoEnviar_MTU300.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnTelemandoEnviar_MTU300.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnTelemandoEnviar_MTU300.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTelemandoEnviar_MTU300.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnTelemandoEnviar_MTU300.Location = New System.Drawing.Point(244, 330)
        Me.btnTelemandoEnviar_MTU300.Name = "btnTelemandoEnviar_MTU300"
        Me.btnTelemandoEnviar_MTU300.Size = New System.Drawing.Size(76, 55)
        Me.btnTelemandoEnviar_MTU300.TabIndex = 16
        Me.btnTelemandoEnviar_MTU300.Text = "Enviar"
        Me.btnTelemandoEnviar_MTU300.UseVisualStyleBackColor = True
        '
        'txtTelemandoNumero
        '
        Me.txtTelemandoNumero.Location = New System.Drawing.Point(132, 360)
        Me.txtTelemandoNumero.Name = "txtTelemandoNumero"
        Me.txtTelemandoNumero.Size = New System.Drawing.Size(103, 20)
        Me.txtTelemandoNumero.TabIndex = 15
        '
        'chkConexionDirectaTelemando
        '
        Me.chkConexionDirectaTelemando.Location = New System.Drawing.Point(26, 305)
        Me.chkConexionDirectaTelemando.Name = "chkConexionDirectaTelemando"
        Me.chkConexionDirectaTelemando.Size = New System.Drawing.Size(154, 20)
        Me.chkConexionDirectaTelemando.TabIndex = 121
        Me.chkConexionDirectaTelemando.Text = "Conexión directa RS-232"
        Me.chkConexionDirectaTelemando.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.chkConexionDirectaTelemando.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(23, 367)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 13)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Número baliza:"
        '
        'txtTelemandoNombre
        '
        Me.txtTelemandoNombre.Location = New System.Drawing.Point(132, 333)
        Me.txtTelemandoNombre.Name = "txtTelemandoNombre"
        Me.txtTelemandoNombre.Size = New System.Drawing.Size(103, 20)
        Me.txtTelemandoNombre.TabIndex = 14
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(23, 336)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 13)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Nombre baliza:"
        '
        'tabConfiguracionRadio
        '
        Me.tabConfiguracionRadio.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabConfiguracionRadio.Controls.Add(Me.TabPage57)
        Me.tabConfiguracionRadio.Controls.Add(Me.TabPage58)
        Me.tabConfiguracionRadio.Controls.Add(Me.TabPage59)
        Me.tabConfiguracionRadio.Controls.Add(Me.TabPage60)
        Me.tabConfiguracionRadio.Location = New System.Drawing.Point(406, 458)
        Me.tabConfiguracionRadio.Name = "tabConfiguracionRadio"
        Me.tabConfiguracionRadio.SelectedIndex = 0
        Me.tabConfiguracionRadio.Size = New System.Drawing.Size(618, 238)
        Me.tabConfiguracionRadio.TabIndex = 123
        Me.tabConfiguracionRadio.Visible = False
        '
        'TabPage57
        '
        Me.TabPage57.Controls.Add(Me.btnConfirmarConfiguracionRadio)
        Me.TabPage57.Controls.Add(Me.dgvMemoriaRadio)
        Me.TabPage57.Controls.Add(Me.btnEscribirMemoriaRadio)
        Me.TabPage57.Controls.Add(Me.chkConexionDirectaMemoriaRadio)
        Me.TabPage57.Controls.Add(Me.btnLeerMemoriaRadio)
        Me.TabPage57.Location = New System.Drawing.Point(4, 22)
        Me.TabPage57.Name = "TabPage57"
        Me.TabPage57.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage57.Size = New System.Drawing.Size(610, 212)
        Me.TabPage57.TabIndex = 0
        Me.TabPage57.Text = "Conf. Radio ER"
        Me.TabPage57.UseVisualStyleBackColor = True
        '
        'btnConfirmarConfiguracionRadio
        '
        Me.btnConfirmarConfiguracionRadio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnConfirmarConfiguracionRadio.Enabled = False
        Me.btnConfirmarConfiguracionRadio.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnConfirmarConfiguracionRadio.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnConfirmarConfiguracionRadio.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnConfirmarConfiguracionRadio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfirmarConfiguracionRadio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnConfirmarConfiguracionRadio.Location = New System.Drawing.Point(150, 177)
        Me.btnConfirmarConfiguracionRadio.Name = "btnConfirmarConfiguracionRadio"
        Me.btnConfirmarConfiguracionRadio.Size = New System.Drawing.Size(75, 28)
        Me.btnConfirmarConfiguracionRadio.TabIndex = 122
        Me.btnConfirmarConfiguracionRadio.Text = "Confirmar"
        Me.btnConfirmarConfiguracionRadio.UseVisualStyleBackColor = True
        '
        'dgvMemoriaRadio
        '
        Me.dgvMemoriaRadio.AllowUserToAddRows = False
        Me.dgvMemoriaRadio.AllowUserToDeleteRows = False
        Me.dgvMemoriaRadio.AllowUserToResizeColumns = False
        Me.dgvMemoriaRadio.AllowUserToResizeRows = False
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Black
        Me.dgvMemoriaRadio.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle32
        Me.dgvMemoriaRadio.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvMemoriaRadio.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvMemoriaRadio.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMemoriaRadio.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle33
        Me.dgvMemoriaRadio.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColBase, Me.col_00, Me.Col01, Me.Col02, Me.Col03, Me.Col04, Me.Col05, Me.Col06, Me.Col07, Me.Col08, Me.Col09, Me.ColA, Me.ColB, Me.ColC, Me.ColD, Me.ColE, Me.ColF})
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvMemoriaRadio.DefaultCellStyle = DataGridViewCellStyle34
        Me.dgvMemoriaRadio.Location = New System.Drawing.Point(6, 9)
        Me.dgvMemoriaRadio.MultiSelect = False
        Me.dgvMemoriaRadio.Name = "dgvMemoriaRadio"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle35.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMemoriaRadio.RowHeadersDefaultCellStyle = DataGridViewCellStyle35
        Me.dgvMemoriaRadio.RowHeadersVisible = False
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgvMemoriaRadio.RowsDefaultCellStyle = DataGridViewCellStyle36
        Me.dgvMemoriaRadio.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgvMemoriaRadio.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvMemoriaRadio.Size = New System.Drawing.Size(599, 162)
        Me.dgvMemoriaRadio.TabIndex = 4
        '
        'ColBase
        '
        Me.ColBase.HeaderText = "_"
        Me.ColBase.Name = "ColBase"
        Me.ColBase.Width = 38
        '
        'col_00
        '
        Me.col_00.HeaderText = "00"
        Me.col_00.Name = "col_00"
        Me.col_00.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.col_00.Width = 25
        '
        'Col01
        '
        Me.Col01.HeaderText = "01"
        Me.Col01.Name = "Col01"
        Me.Col01.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col01.Width = 25
        '
        'Col02
        '
        Me.Col02.HeaderText = "02"
        Me.Col02.Name = "Col02"
        Me.Col02.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col02.Width = 25
        '
        'Col03
        '
        Me.Col03.HeaderText = "03"
        Me.Col03.Name = "Col03"
        Me.Col03.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col03.Width = 25
        '
        'Col04
        '
        Me.Col04.HeaderText = "04"
        Me.Col04.Name = "Col04"
        Me.Col04.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col04.Width = 25
        '
        'Col05
        '
        Me.Col05.HeaderText = "05"
        Me.Col05.Name = "Col05"
        Me.Col05.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col05.Width = 25
        '
        'Col06
        '
        Me.Col06.HeaderText = "06"
        Me.Col06.Name = "Col06"
        Me.Col06.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col06.Width = 25
        '
        'Col07
        '
        Me.Col07.HeaderText = "07"
        Me.Col07.Name = "Col07"
        Me.Col07.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col07.Width = 25
        '
        'Col08
        '
        Me.Col08.HeaderText = "08"
        Me.Col08.Name = "Col08"
        Me.Col08.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col08.Width = 25
        '
        'Col09
        '
        Me.Col09.HeaderText = "09"
        Me.Col09.Name = "Col09"
        Me.Col09.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col09.Width = 25
        '
        'ColA
        '
        Me.ColA.HeaderText = "0A"
        Me.ColA.Name = "ColA"
        Me.ColA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColA.Width = 26
        '
        'ColB
        '
        Me.ColB.HeaderText = "0B"
        Me.ColB.Name = "ColB"
        Me.ColB.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColB.Width = 26
        '
        'ColC
        '
        Me.ColC.HeaderText = "0C"
        Me.ColC.Name = "ColC"
        Me.ColC.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColC.Width = 26
        '
        'ColD
        '
        Me.ColD.HeaderText = "0D"
        Me.ColD.Name = "ColD"
        Me.ColD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColD.Width = 27
        '
        'ColE
        '
        Me.ColE.HeaderText = "0E"
        Me.ColE.Name = "ColE"
        Me.ColE.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColE.Width = 26
        '
        'ColF
        '
        Me.ColF.HeaderText = "0F"
        Me.ColF.Name = "ColF"
        Me.ColF.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColF.Width = 25
        '
        'btnEscribirMemoriaRadio
        '
        Me.btnEscribirMemoriaRadio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnEscribirMemoriaRadio.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEscribirMemoriaRadio.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnEscribirMemoriaRadio.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEscribirMemoriaRadio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEscribirMemoriaRadio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEscribirMemoriaRadio.Location = New System.Drawing.Point(236, 177)
        Me.btnEscribirMemoriaRadio.Name = "btnEscribirMemoriaRadio"
        Me.btnEscribirMemoriaRadio.Size = New System.Drawing.Size(137, 28)
        Me.btnEscribirMemoriaRadio.TabIndex = 5
        Me.btnEscribirMemoriaRadio.Text = "Escribir Radio ER"
        Me.btnEscribirMemoriaRadio.UseVisualStyleBackColor = True
        '
        'chkConexionDirectaMemoriaRadio
        '
        Me.chkConexionDirectaMemoriaRadio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkConexionDirectaMemoriaRadio.Location = New System.Drawing.Point(6, 181)
        Me.chkConexionDirectaMemoriaRadio.Name = "chkConexionDirectaMemoriaRadio"
        Me.chkConexionDirectaMemoriaRadio.Size = New System.Drawing.Size(154, 20)
        Me.chkConexionDirectaMemoriaRadio.TabIndex = 121
        Me.chkConexionDirectaMemoriaRadio.Text = "Conexión directa RS-232"
        Me.chkConexionDirectaMemoriaRadio.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.chkConexionDirectaMemoriaRadio.UseVisualStyleBackColor = True
        '
        'btnLeerMemoriaRadio
        '
        Me.btnLeerMemoriaRadio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnLeerMemoriaRadio.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnLeerMemoriaRadio.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnLeerMemoriaRadio.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnLeerMemoriaRadio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLeerMemoriaRadio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnLeerMemoriaRadio.Location = New System.Drawing.Point(379, 177)
        Me.btnLeerMemoriaRadio.Name = "btnLeerMemoriaRadio"
        Me.btnLeerMemoriaRadio.Size = New System.Drawing.Size(144, 28)
        Me.btnLeerMemoriaRadio.TabIndex = 5
        Me.btnLeerMemoriaRadio.Text = "Leer Radio ER"
        Me.btnLeerMemoriaRadio.UseVisualStyleBackColor = True
        '
        'TabPage58
        '
        Me.TabPage58.Controls.Add(Me.btnConfirmarCalibracionRadio)
        Me.TabPage58.Controls.Add(Me.dgvCalibracionRadio)
        Me.TabPage58.Controls.Add(Me.btnEscribirCalibracionRadio)
        Me.TabPage58.Controls.Add(Me.chkConexionDirectaCalibracionRadio)
        Me.TabPage58.Controls.Add(Me.btnLeerCalibracionRadio)
        Me.TabPage58.Location = New System.Drawing.Point(4, 22)
        Me.TabPage58.Name = "TabPage58"
        Me.TabPage58.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage58.Size = New System.Drawing.Size(563, 212)
        Me.TabPage58.TabIndex = 1
        Me.TabPage58.Text = "Calibración radio ER"
        Me.TabPage58.UseVisualStyleBackColor = True
        '
        'btnConfirmarCalibracionRadio
        '
        Me.btnConfirmarCalibracionRadio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnConfirmarCalibracionRadio.Enabled = False
        Me.btnConfirmarCalibracionRadio.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnConfirmarCalibracionRadio.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnConfirmarCalibracionRadio.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnConfirmarCalibracionRadio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfirmarCalibracionRadio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnConfirmarCalibracionRadio.Location = New System.Drawing.Point(150, 177)
        Me.btnConfirmarCalibracionRadio.Name = "btnConfirmarCalibracionRadio"
        Me.btnConfirmarCalibracionRadio.Size = New System.Drawing.Size(75, 28)
        Me.btnConfirmarCalibracionRadio.TabIndex = 126
        Me.btnConfirmarCalibracionRadio.Text = "Confirmar"
        Me.btnConfirmarCalibracionRadio.UseVisualStyleBackColor = True
        '
        'dgvCalibracionRadio
        '
        Me.dgvCalibracionRadio.AllowUserToAddRows = False
        Me.dgvCalibracionRadio.AllowUserToDeleteRows = False
        Me.dgvCalibracionRadio.AllowUserToResizeColumns = False
        Me.dgvCalibracionRadio.AllowUserToResizeRows = False
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.Black
        Me.dgvCalibracionRadio.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle37
        Me.dgvCalibracionRadio.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvCalibracionRadio.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvCalibracionRadio.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvCalibracionRadio.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle38
        Me.dgvCalibracionRadio.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19})
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvCalibracionRadio.DefaultCellStyle = DataGridViewCellStyle39
        Me.dgvCalibracionRadio.Location = New System.Drawing.Point(6, 9)
        Me.dgvCalibracionRadio.MultiSelect = False
        Me.dgvCalibracionRadio.Name = "dgvCalibracionRadio"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvCalibracionRadio.RowHeadersDefaultCellStyle = DataGridViewCellStyle40
        Me.dgvCalibracionRadio.RowHeadersVisible = False
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgvCalibracionRadio.RowsDefaultCellStyle = DataGridViewCellStyle41
        Me.dgvCalibracionRadio.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgvCalibracionRadio.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvCalibracionRadio.Size = New System.Drawing.Size(552, 162)
        Me.dgvCalibracionRadio.TabIndex = 122
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "_"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 38
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "00"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 25
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "01"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 25
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "02"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn6.Width = 25
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "03"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.Width = 25
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "04"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.Width = 25
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "05"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Width = 25
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "06"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn10.Width = 25
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "07"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn11.Width = 25
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "08"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn12.Width = 25
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "09"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn13.Width = 25
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "0A"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn14.Width = 26
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "0B"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn15.Width = 26
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "0C"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn16.Width = 26
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "0D"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn17.Width = 27
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "0E"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn18.Width = 26
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "0F"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn19.Width = 25
        '
        'btnEscribirCalibracionRadio
        '
        Me.btnEscribirCalibracionRadio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnEscribirCalibracionRadio.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEscribirCalibracionRadio.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnEscribirCalibracionRadio.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEscribirCalibracionRadio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEscribirCalibracionRadio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEscribirCalibracionRadio.Location = New System.Drawing.Point(236, 177)
        Me.btnEscribirCalibracionRadio.Name = "btnEscribirCalibracionRadio"
        Me.btnEscribirCalibracionRadio.Size = New System.Drawing.Size(137, 28)
        Me.btnEscribirCalibracionRadio.TabIndex = 124
        Me.btnEscribirCalibracionRadio.Text = "Escribir Cal. Radio ER"
        Me.btnEscribirCalibracionRadio.UseVisualStyleBackColor = True
        '
        'chkConexionDirectaCalibracionRadio
        '
        Me.chkConexionDirectaCalibracionRadio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkConexionDirectaCalibracionRadio.Location = New System.Drawing.Point(6, 181)
        Me.chkConexionDirectaCalibracionRadio.Name = "chkConexionDirectaCalibracionRadio"
        Me.chkConexionDirectaCalibracionRadio.Size = New System.Drawing.Size(154, 20)
        Me.chkConexionDirectaCalibracionRadio.TabIndex = 125
        Me.chkConexionDirectaCalibracionRadio.Text = "Conexión directa RS-232"
        Me.chkConexionDirectaCalibracionRadio.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.chkConexionDirectaCalibracionRadio.UseVisualStyleBackColor = True
        '
        'btnLeerCalibracionRadio
        '
        Me.btnLeerCalibracionRadio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnLeerCalibracionRadio.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnLeerCalibracionRadio.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnLeerCalibracionRadio.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnLeerCalibracionRadio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLeerCalibracionRadio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnLeerCalibracionRadio.Location = New System.Drawing.Point(379, 177)
        Me.btnLeerCalibracionRadio.Name = "btnLeerCalibracionRadio"
        Me.btnLeerCalibracionRadio.Size = New System.Drawing.Size(144, 28)
        Me.btnLeerCalibracionRadio.TabIndex = 123
        Me.btnLeerCalibracionRadio.Text = "Leer Cal. Radio ER"
        Me.btnLeerCalibracionRadio.UseVisualStyleBackColor = True
        '
        'TabPage59
        '
        Me.TabPage59.Controls.Add(Me.btnConfirmarConfiguracionRadioCoordinador)
        Me.TabPage59.Controls.Add(Me.dgvMemoriaRadioCoordinador)
        Me.TabPage59.Controls.Add(Me.btnEscribirMemoriaRadioCoordinador)
        Me.TabPage59.Controls.Add(Me.btnLeerMemoriaRadioCoordinador)
        Me.TabPage59.Location = New System.Drawing.Point(4, 22)
        Me.TabPage59.Name = "TabPage59"
        Me.TabPage59.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage59.Size = New System.Drawing.Size(563, 212)
        Me.TabPage59.TabIndex = 2
        Me.TabPage59.Text = "Conf. Radio Coordinador"
        Me.TabPage59.UseVisualStyleBackColor = True
        '
        'btnConfirmarConfiguracionRadioCoordinador
        '
        Me.btnConfirmarConfiguracionRadioCoordinador.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConfirmarConfiguracionRadioCoordinador.Enabled = False
        Me.btnConfirmarConfiguracionRadioCoordinador.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnConfirmarConfiguracionRadioCoordinador.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnConfirmarConfiguracionRadioCoordinador.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnConfirmarConfiguracionRadioCoordinador.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfirmarConfiguracionRadioCoordinador.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnConfirmarConfiguracionRadioCoordinador.Location = New System.Drawing.Point(187, 177)
        Me.btnConfirmarConfiguracionRadioCoordinador.Name = "btnConfirmarConfiguracionRadioCoordinador"
        Me.btnConfirmarConfiguracionRadioCoordinador.Size = New System.Drawing.Size(75, 28)
        Me.btnConfirmarConfiguracionRadioCoordinador.TabIndex = 127
        Me.btnConfirmarConfiguracionRadioCoordinador.Text = "Confirmar"
        Me.btnConfirmarConfiguracionRadioCoordinador.UseVisualStyleBackColor = True
        '
        'dgvMemoriaRadioCoordinador
        '
        Me.dgvMemoriaRadioCoordinador.AllowUserToAddRows = False
        Me.dgvMemoriaRadioCoordinador.AllowUserToDeleteRows = False
        Me.dgvMemoriaRadioCoordinador.AllowUserToResizeColumns = False
        Me.dgvMemoriaRadioCoordinador.AllowUserToResizeRows = False
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle42.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle42.ForeColor = System.Drawing.Color.Black
        Me.dgvMemoriaRadioCoordinador.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle42
        Me.dgvMemoriaRadioCoordinador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvMemoriaRadioCoordinador.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvMemoriaRadioCoordinador.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMemoriaRadioCoordinador.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle43
        Me.dgvMemoriaRadioCoordinador.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36})
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle44.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvMemoriaRadioCoordinador.DefaultCellStyle = DataGridViewCellStyle44
        Me.dgvMemoriaRadioCoordinador.Location = New System.Drawing.Point(6, 9)
        Me.dgvMemoriaRadioCoordinador.MultiSelect = False
        Me.dgvMemoriaRadioCoordinador.Name = "dgvMemoriaRadioCoordinador"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle45.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMemoriaRadioCoordinador.RowHeadersDefaultCellStyle = DataGridViewCellStyle45
        Me.dgvMemoriaRadioCoordinador.RowHeadersVisible = False
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgvMemoriaRadioCoordinador.RowsDefaultCellStyle = DataGridViewCellStyle46
        Me.dgvMemoriaRadioCoordinador.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgvMemoriaRadioCoordinador.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvMemoriaRadioCoordinador.Size = New System.Drawing.Size(552, 162)
        Me.dgvMemoriaRadioCoordinador.TabIndex = 123
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "_"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Width = 38
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = "00"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn21.Width = 25
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.HeaderText = "01"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn22.Width = 25
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = "02"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn23.Width = 25
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "03"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn24.Width = 25
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "04"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn25.Width = 25
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "05"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn26.Width = 25
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "06"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn27.Width = 25
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.HeaderText = "07"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn28.Width = 25
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = "08"
    End Sub

End Class
