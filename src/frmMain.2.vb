Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart18()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn29.Width = 25
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.HeaderText = "09"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn30.Width = 25
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.HeaderText = "0A"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn31.Width = 26
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.HeaderText = "0B"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn32.Width = 26
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.HeaderText = "0C"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn33.Width = 26
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.HeaderText = "0D"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn34.Width = 27
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.HeaderText = "0E"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn35.Width = 26
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.HeaderText = "0F"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn36.Width = 25

        '
        'btnEscribirMemoriaRadioCoordinador
        '
        Me.btnEscribirMemoriaRadioCoordinador.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEscribirMemoriaRadioCoordinador.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEscribirMemoriaRadioCoordinador.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnEscribirMemoriaRadioCoordinador.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEscribirMemoriaRadioCoordinador.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEscribirMemoriaRadioCoordinador.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEscribirMemoriaRadioCoordinador.Location = New System.Drawing.Point(273, 177)
        Me.btnEscribirMemoriaRadioCoordinador.Name = "btnEscribirMemoriaRadioCoordinador"
        Me.btnEscribirMemoriaRadioCoordinador.Size = New System.Drawing.Size(137, 28)
        Me.btnEscribirMemoriaRadioCoordinador.TabIndex = 125
        Me.btnEscribirMemoriaRadioCoordinador.Text = "Escribir Radio Coord."
        Me.btnEscribirMemoriaRadioCoordinador.UseVisualStyleBackColor = True
        '
        'btnLeerMemoriaRadioCoordinador
        '
        Me.btnLeerMemoriaRadioCoordinador.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLeerMemoriaRadioCoordinador.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnLeerMemoriaRadioCoordinador.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnLeerMemoriaRadioCoordinador.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnLeerMemoriaRadioCoordinador.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLeerMemoriaRadioCoordinador.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnLeerMemoriaRadioCoordinador.Location = New System.Drawing.Point(416, 177)
        Me.btnLeerMemoriaRadioCoordinador.Name = "btnLeerMemoriaRadioCoordinador"
        Me.btnLeerMemoriaRadioCoordinador.Size = New System.Drawing.Size(144, 28)
        Me.btnLeerMemoriaRadioCoordinador.TabIndex = 124
        Me.btnLeerMemoriaRadioCoordinador.Text = "Leer Radio Coord."
        Me.btnLeerMemoriaRadioCoordinador.UseVisualStyleBackColor = True
        '
        'TabPage60
        '
        Me.TabPage60.Controls.Add(Me.btnConfirmarCalibracionRadioCoordinador)
        Me.TabPage60.Controls.Add(Me.dgvCalibracionRadioCoordinador)
        Me.TabPage60.Controls.Add(Me.btnEscribirCalibracionRadioCalibracion)
        Me.TabPage60.Controls.Add(Me.btnLeerCalibracionRadioCoordinador)
        Me.TabPage60.Location = New System.Drawing.Point(4, 22)
        Me.TabPage60.Name = "TabPage60"
        Me.TabPage60.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage60.Size = New System.Drawing.Size(563, 212)
        Me.TabPage60.TabIndex = 3
        Me.TabPage60.Text = "Calibración radio Coordinador"
        Me.TabPage60.UseVisualStyleBackColor = True
        '
        'btnConfirmarCalibracionRadioCoordinador
        '
        Me.btnConfirmarCalibracionRadioCoordinador.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConfirmarCalibracionRadioCoordinador.Enabled = False
        Me.btnConfirmarCalibracionRadioCoordinador.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnConfirmarCalibracionRadioCoordinador.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnConfirmarCalibracionRadioCoordinador.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnConfirmarCalibracionRadioCoordinador.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfirmarCalibracionRadioCoordinador.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnConfirmarCalibracionRadioCoordinador.Location = New System.Drawing.Point(187, 177)
        Me.btnConfirmarCalibracionRadioCoordinador.Name = "btnConfirmarCalibracionRadioCoordinador"
        Me.btnConfirmarCalibracionRadioCoordinador.Size = New System.Drawing.Size(75, 28)
        Me.btnConfirmarCalibracionRadioCoordinador.TabIndex = 131
        Me.btnConfirmarCalibracionRadioCoordinador.Text = "Confirmar"
        Me.btnConfirmarCalibracionRadioCoordinador.UseVisualStyleBackColor = True
        '
        'dgvCalibracionRadioCoordinador
        '
        Me.dgvCalibracionRadioCoordinador.AllowUserToAddRows = False
        Me.dgvCalibracionRadioCoordinador.AllowUserToDeleteRows = False
        Me.dgvCalibracionRadioCoordinador.AllowUserToResizeColumns = False
        Me.dgvCalibracionRadioCoordinador.AllowUserToResizeRows = False
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle45.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle45.ForeColor = System.Drawing.Color.Black
        Me.dgvCalibracionRadioCoordinador.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle45
        Me.dgvCalibracionRadioCoordinador.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvCalibracionRadioCoordinador.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvCalibracionRadioCoordinador.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle46.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle46.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle46.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle46.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle46.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvCalibracionRadioCoordinador.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle46
        Me.dgvCalibracionRadioCoordinador.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53})
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        DataGridViewCellStyle47.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle47.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvCalibracionRadioCoordinador.DefaultCellStyle = DataGridViewCellStyle47
        Me.dgvCalibracionRadioCoordinador.Location = New System.Drawing.Point(6, 9)
        Me.dgvCalibracionRadioCoordinador.MultiSelect = False
        Me.dgvCalibracionRadioCoordinador.Name = "dgvCalibracionRadioCoordinador"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle48.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle48.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvCalibracionRadioCoordinador.RowHeadersDefaultCellStyle = DataGridViewCellStyle48
        Me.dgvCalibracionRadioCoordinador.RowHeadersVisible = False
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgvCalibracionRadioCoordinador.RowsDefaultCellStyle = DataGridViewCellStyle49
        Me.dgvCalibracionRadioCoordinador.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgvCalibracionRadioCoordinador.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvCalibracionRadioCoordinador.Size = New System.Drawing.Size(552, 162)
        Me.dgvCalibracionRadioCoordinador.TabIndex = 127
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.HeaderText = "_"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Width = 38
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.HeaderText = "00"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn38.Width = 25
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.HeaderText = "01"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn39.Width = 25
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.HeaderText = "02"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn40.Width = 25
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.HeaderText = "03"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn41.Width = 25
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.HeaderText = "04"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn42.Width = 25
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.HeaderText = "05"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn43.Width = 25
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.HeaderText = "06"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn44.Width = 25
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.HeaderText = "07"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn45.Width = 25
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.HeaderText = "08"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn46.Width = 25
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.HeaderText = "09"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn47.Width = 25
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.HeaderText = "0A"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn48.Width = 26
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.HeaderText = "0B"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn49.Width = 26
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.HeaderText = "0C"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn50.Width = 26
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.HeaderText = "0D"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn51.Width = 27
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.HeaderText = "0E"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn52.Width = 26
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.HeaderText = "0F"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn53.Width = 25
        '
        'btnEscribirCalibracionRadioCalibracion
        '
        Me.btnEscribirCalibracionRadioCalibracion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEscribirCalibracionRadioCalibracion.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEscribirCalibracionRadioCalibracion.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnEscribirCalibracionRadioCalibracion.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEscribirCalibracionRadioCalibracion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEscribirCalibracionRadioCalibracion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnEscribirCalibracionRadioCalibracion.Location = New System.Drawing.Point(273, 177)
        Me.btnEscribirCalibracionRadioCalibracion.Name = "btnEscribirCalibracionRadioCalibracion"
        Me.btnEscribirCalibracionRadioCalibracion.Size = New System.Drawing.Size(137, 28)
        Me.btnEscribirCalibracionRadioCalibracion.TabIndex = 129
        Me.btnEscribirCalibracionRadioCalibracion.Text = "Escribir Cal. Radio Coord."
        Me.btnEscribirCalibracionRadioCalibracion.UseVisualStyleBackColor = True
        '
        'btnLeerCalibracionRadioCoordinador
        '
        Me.btnLeerCalibracionRadioCoordinador.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLeerCalibracionRadioCoordinador.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnLeerCalibracionRadioCoordinador.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnLeerCalibracionRadioCoordinador.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnLeerCalibracionRadioCoordinador.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLeerCalibracionRadioCoordinador.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnLeerCalibracionRadioCoordinador.Location = New System.Drawing.Point(416, 177)
        Me.btnLeerCalibracionRadioCoordinador.Name = "btnLeerCalibracionRadioCoordinador"
        Me.btnLeerCalibracionRadioCoordinador.Size = New System.Drawing.Size(144, 28)
        Me.btnLeerCalibracionRadioCoordinador.TabIndex = 128
        Me.btnLeerCalibracionRadioCoordinador.Text = "Leer Cal. Radio Coord."
        Me.btnLeerCalibracionRadioCoordinador.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox23.Controls.Add(Me.GroupBox16)
        Me.GroupBox23.Controls.Add(Me.Label203)
        Me.GroupBox23.Controls.Add(Me.gboxmmbTelemandoOnOff)
        Me.GroupBox23.Controls.Add(Me.btnTelemandoEnviar_MMB02)
        Me.GroupBox23.Controls.Add(Me.cmbmmbTelemandoDestino)
        Me.GroupBox23.Controls.Add(Me.gboxmmbTelemandoRadio)
        Me.GroupBox23.Controls.Add(Me.txtTelmmbNumeroBaliza)
        Me.GroupBox23.Controls.Add(Me.txtTelmmbNombre)
        Me.GroupBox23.Controls.Add(Me.Label197)
        Me.GroupBox23.Controls.Add(Me.Label196)
        Me.GroupBox23.Location = New System.Drawing.Point(406, 7)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(618, 440)
        Me.GroupBox23.TabIndex = 2
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Configuración de Telemando MMB02  "
        '
        'GroupBox16
        '
        Me.GroupBox16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox16.Controls.Add(Me.btnRefrescarEstadoTelemando)
        Me.GroupBox16.Controls.Add(Me.lblmmbTelEstado6)
        Me.GroupBox16.Controls.Add(Me.lblmmbTelEstado7)
        Me.GroupBox16.Controls.Add(Me.lblmmbTelEstado1)
        Me.GroupBox16.Controls.Add(Me.lblmmbTelEstado8)
        Me.GroupBox16.Controls.Add(Me.lblmmbTelEstado2)
        Me.GroupBox16.Controls.Add(Me.picMMBTelEstado6)
        Me.GroupBox16.Controls.Add(Me.lblmmbTelEstado3)
        Me.GroupBox16.Controls.Add(Me.picMMBTelEstado7)
        Me.GroupBox16.Controls.Add(Me.picMMBTelEstado1)
        Me.GroupBox16.Controls.Add(Me.picMMBTelEstado8)
        Me.GroupBox16.Controls.Add(Me.picMMBTelEstado2)
        Me.GroupBox16.Controls.Add(Me.picMMBTelEstado3)
        Me.GroupBox16.Controls.Add(Me.lblmmbTelEstado10)
        Me.GroupBox16.Controls.Add(Me.lblmmbTelEstado9)
        Me.GroupBox16.Controls.Add(Me.picMMBTelEstado11)
        Me.GroupBox16.Controls.Add(Me.picMMBTelEstado5)
        Me.GroupBox16.Controls.Add(Me.picMMBTelEstado10)
        Me.GroupBox16.Controls.Add(Me.lblmmbTelEstado4)
        Me.GroupBox16.Controls.Add(Me.picMMBTelEstado9)
        Me.GroupBox16.Controls.Add(Me.lblmmbTelEstado11)
        Me.GroupBox16.Controls.Add(Me.lblmmbTelEstado5)
        Me.GroupBox16.Controls.Add(Me.picMMBTelEstado4)
        Me.GroupBox16.Location = New System.Drawing.Point(22, 163)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(582, 255)
        Me.GroupBox16.TabIndex = 48
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "   Estado Salida "
        '
        'btnRefrescarEstadoTelemando
        '
        Me.btnRefrescarEstadoTelemando.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnRefrescarEstadoTelemando.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnRefrescarEstadoTelemando.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnRefrescarEstadoTelemando.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefrescarEstadoTelemando.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnRefrescarEstadoTelemando.Location = New System.Drawing.Point(369, 217)
        Me.btnRefrescarEstadoTelemando.Name = "btnRefrescarEstadoTelemando"
        Me.btnRefrescarEstadoTelemando.Size = New System.Drawing.Size(100, 28)
        Me.btnRefrescarEstadoTelemando.TabIndex = 44
        Me.btnRefrescarEstadoTelemando.Text = "Refrescar"
        Me.btnRefrescarEstadoTelemando.UseVisualStyleBackColor = True
        '
        'lblmmbTelEstado6
        '
        Me.lblmmbTelEstado6.AutoSize = True
        Me.lblmmbTelEstado6.Location = New System.Drawing.Point(34, 104)
        Me.lblmmbTelEstado6.Name = "lblmmbTelEstado6"
        Me.lblmmbTelEstado6.Size = New System.Drawing.Size(20, 13)
        Me.lblmmbTelEstado6.TabIndex = 21
        Me.lblmmbTelEstado6.Text = "S5"
        '
        'lblmmbTelEstado7
        '
        Me.lblmmbTelEstado7.AutoSize = True
        Me.lblmmbTelEstado7.Location = New System.Drawing.Point(34, 125)
        Me.lblmmbTelEstado7.Name = "lblmmbTelEstado7"
        Me.lblmmbTelEstado7.Size = New System.Drawing.Size(20, 13)
        Me.lblmmbTelEstado7.TabIndex = 22
        Me.lblmmbTelEstado7.Text = "S6"
        '
        'lblmmbTelEstado1
        '
        Me.lblmmbTelEstado1.AutoSize = True
        Me.lblmmbTelEstado1.Location = New System.Drawing.Point(34, 20)
        Me.lblmmbTelEstado1.Name = "lblmmbTelEstado1"
        Me.lblmmbTelEstado1.Size = New System.Drawing.Size(20, 13)
        Me.lblmmbTelEstado1.TabIndex = 21
        Me.lblmmbTelEstado1.Text = "S1"
        '
        'lblmmbTelEstado8
        '
        Me.lblmmbTelEstado8.AutoSize = True
        Me.lblmmbTelEstado8.Location = New System.Drawing.Point(34, 146)
        Me.lblmmbTelEstado8.Name = "lblmmbTelEstado8"
        Me.lblmmbTelEstado8.Size = New System.Drawing.Size(20, 13)
        Me.lblmmbTelEstado8.TabIndex = 23
        Me.lblmmbTelEstado8.Text = "S7"
        '
        'lblmmbTelEstado2
        '
        Me.lblmmbTelEstado2.AutoSize = True
        Me.lblmmbTelEstado2.Location = New System.Drawing.Point(34, 41)
        Me.lblmmbTelEstado2.Name = "lblmmbTelEstado2"
        Me.lblmmbTelEstado2.Size = New System.Drawing.Size(20, 13)
        Me.lblmmbTelEstado2.TabIndex = 22
        Me.lblmmbTelEstado2.Text = "S2"
        '
        'picMMBTelEstado6
        '
        Me.picMMBTelEstado6.Image = CType(resources.GetObject("picMMBTelEstado6.Image"), System.Drawing.Image)
        Me.picMMBTelEstado6.Location = New System.Drawing.Point(8, 103)
        Me.picMMBTelEstado6.Name = "picMMBTelEstado6"
        Me.picMMBTelEstado6.Size = New System.Drawing.Size(16, 16)
        Me.picMMBTelEstado6.TabIndex = 37
        Me.picMMBTelEstado6.TabStop = False
        '
        'lblmmbTelEstado3
        '
        Me.lblmmbTelEstado3.AutoSize = True
        Me.lblmmbTelEstado3.Location = New System.Drawing.Point(34, 62)
        Me.lblmmbTelEstado3.Name = "lblmmbTelEstado3"
        Me.lblmmbTelEstado3.Size = New System.Drawing.Size(20, 13)
        Me.lblmmbTelEstado3.TabIndex = 23
        Me.lblmmbTelEstado3.Text = "S3"
        '
        'picMMBTelEstado7
        '
        Me.picMMBTelEstado7.Image = CType(resources.GetObject("picMMBTelEstado7.Image"), System.Drawing.Image)
        Me.picMMBTelEstado7.Location = New System.Drawing.Point(8, 124)
        Me.picMMBTelEstado7.Name = "picMMBTelEstado7"
        Me.picMMBTelEstado7.Size = New System.Drawing.Size(16, 16)
        Me.picMMBTelEstado7.TabIndex = 38
        Me.picMMBTelEstado7.TabStop = False
        '
        'picMMBTelEstado1
        '
        Me.picMMBTelEstado1.Image = CType(resources.GetObject("picMMBTelEstado1.Image"), System.Drawing.Image)
        Me.picMMBTelEstado1.Location = New System.Drawing.Point(8, 19)
        Me.picMMBTelEstado1.Name = "picMMBTelEstado1"
        Me.picMMBTelEstado1.Size = New System.Drawing.Size(16, 16)
        Me.picMMBTelEstado1.TabIndex = 37
        Me.picMMBTelEstado1.TabStop = False
        '
        'picMMBTelEstado8
        '
        Me.picMMBTelEstado8.Image = CType(resources.GetObject("picMMBTelEstado8.Image"), System.Drawing.Image)
        Me.picMMBTelEstado8.Location = New System.Drawing.Point(8, 145)
        Me.picMMBTelEstado8.Name = "picMMBTelEstado8"
        Me.picMMBTelEstado8.Size = New System.Drawing.Size(16, 16)
        Me.picMMBTelEstado8.TabIndex = 39
        Me.picMMBTelEstado8.TabStop = False
        '
        'picMMBTelEstado2
        '
        Me.picMMBTelEstado2.Image = CType(resources.GetObject("picMMBTelEstado2.Image"), System.Drawing.Image)
        Me.picMMBTelEstado2.Location = New System.Drawing.Point(8, 40)
        Me.picMMBTelEstado2.Name = "picMMBTelEstado2"
        Me.picMMBTelEstado2.Size = New System.Drawing.Size(16, 16)
        Me.picMMBTelEstado2.TabIndex = 38
        Me.picMMBTelEstado2.TabStop = False
        '
        'picMMBTelEstado3
        '
        Me.picMMBTelEstado3.Image = CType(resources.GetObject("picMMBTelEstado3.Image"), System.Drawing.Image)
        Me.picMMBTelEstado3.Location = New System.Drawing.Point(8, 61)
        Me.picMMBTelEstado3.Name = "picMMBTelEstado3"
        Me.picMMBTelEstado3.Size = New System.Drawing.Size(16, 16)
        Me.picMMBTelEstado3.TabIndex = 39
        Me.picMMBTelEstado3.TabStop = False
        '
        'lblmmbTelEstado10
        '
        Me.lblmmbTelEstado10.AutoSize = True
        Me.lblmmbTelEstado10.Location = New System.Drawing.Point(34, 188)
        Me.lblmmbTelEstado10.Name = "lblmmbTelEstado10"
        Me.lblmmbTelEstado10.Size = New System.Drawing.Size(20, 13)
        Me.lblmmbTelEstado10.TabIndex = 40
        Me.lblmmbTelEstado10.Text = "S9"
        '
        'lblmmbTelEstado9
        '
        Me.lblmmbTelEstado9.AutoSize = True
        Me.lblmmbTelEstado9.Location = New System.Drawing.Point(34, 167)
        Me.lblmmbTelEstado9.Name = "lblmmbTelEstado9"
        Me.lblmmbTelEstado9.Size = New System.Drawing.Size(20, 13)
        Me.lblmmbTelEstado9.TabIndex = 40
        Me.lblmmbTelEstado9.Text = "S8"
        '
        'picMMBTelEstado11
        '
        Me.picMMBTelEstado11.Image = CType(resources.GetObject("picMMBTelEstado11.Image"), System.Drawing.Image)
        Me.picMMBTelEstado11.Location = New System.Drawing.Point(7, 228)
        Me.picMMBTelEstado11.Name = "picMMBTelEstado11"
        Me.picMMBTelEstado11.Size = New System.Drawing.Size(16, 16)
        Me.picMMBTelEstado11.TabIndex = 43
        Me.picMMBTelEstado11.TabStop = False
        '
        'picMMBTelEstado5
        '
        Me.picMMBTelEstado5.Image = CType(resources.GetObject("picMMBTelEstado5.Image"), System.Drawing.Image)
        Me.picMMBTelEstado5.Location = New System.Drawing.Point(7, 208)
        Me.picMMBTelEstado5.Name = "picMMBTelEstado5"
        Me.picMMBTelEstado5.Size = New System.Drawing.Size(16, 16)
        Me.picMMBTelEstado5.TabIndex = 43
        Me.picMMBTelEstado5.TabStop = False
        '
        'picMMBTelEstado10
        '
        Me.picMMBTelEstado10.Image = CType(resources.GetObject("picMMBTelEstado10.Image"), System.Drawing.Image)
        Me.picMMBTelEstado10.Location = New System.Drawing.Point(8, 187)
        Me.picMMBTelEstado10.Name = "picMMBTelEstado10"
        Me.picMMBTelEstado10.Size = New System.Drawing.Size(16, 16)
        Me.picMMBTelEstado10.TabIndex = 41
        Me.picMMBTelEstado10.TabStop = False
        '
        'lblmmbTelEstado4
        '
        Me.lblmmbTelEstado4.AutoSize = True
        Me.lblmmbTelEstado4.Location = New System.Drawing.Point(34, 83)
        Me.lblmmbTelEstado4.Name = "lblmmbTelEstado4"
        Me.lblmmbTelEstado4.Size = New System.Drawing.Size(20, 13)
        Me.lblmmbTelEstado4.TabIndex = 40
        Me.lblmmbTelEstado4.Text = "S4"
        '
        'picMMBTelEstado9
        '
        Me.picMMBTelEstado9.Image = CType(resources.GetObject("picMMBTelEstado9.Image"), System.Drawing.Image)
        Me.picMMBTelEstado9.Location = New System.Drawing.Point(8, 166)
        Me.picMMBTelEstado9.Name = "picMMBTelEstado9"
        Me.picMMBTelEstado9.Size = New System.Drawing.Size(16, 16)
        Me.picMMBTelEstado9.TabIndex = 41
        Me.picMMBTelEstado9.TabStop = False
        '
        'lblmmbTelEstado11
        '
        Me.lblmmbTelEstado11.AutoSize = True
        Me.lblmmbTelEstado11.Location = New System.Drawing.Point(33, 229)
        Me.lblmmbTelEstado11.Name = "lblmmbTelEstado11"
        Me.lblmmbTelEstado11.Size = New System.Drawing.Size(96, 13)
        Me.lblmmbTelEstado11.TabIndex = 42
        Me.lblmmbTelEstado11.Text = "Estado Dia/Noche"
        '
        'lblmmbTelEstado5
        '
        Me.lblmmbTelEstado5.AutoSize = True
        Me.lblmmbTelEstado5.Location = New System.Drawing.Point(33, 209)
        Me.lblmmbTelEstado5.Name = "lblmmbTelEstado5"
        Me.lblmmbTelEstado5.Size = New System.Drawing.Size(117, 13)
        Me.lblmmbTelEstado5.TabIndex = 42
        Me.lblmmbTelEstado5.Text = "Estado Salida Potencia"
        '
        'picMMBTelEstado4
        '
        Me.picMMBTelEstado4.Image = CType(resources.GetObject("picMMBTelEstado4.Image"), System.Drawing.Image)
        Me.picMMBTelEstado4.Location = New System.Drawing.Point(8, 82)
        Me.picMMBTelEstado4.Name = "picMMBTelEstado4"
        Me.picMMBTelEstado4.Size = New System.Drawing.Size(16, 16)
        Me.picMMBTelEstado4.TabIndex = 41
        Me.picMMBTelEstado4.TabStop = False
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Location = New System.Drawing.Point(19, 51)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(49, 13)
        Me.Label203.TabIndex = 6
        Me.Label203.Text = "Destino :"
        '
        'gboxmmbTelemandoOnOff
        '
        Me.gboxmmbTelemandoOnOff.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gboxmmbTelemandoOnOff.Controls.Add(Me.rbnmmbTelemando_OFF)
        Me.gboxmmbTelemandoOnOff.Controls.Add(Me.rbnmmbTelemando_ON)
        Me.gboxmmbTelemandoOnOff.Location = New System.Drawing.Point(323, 36)
        Me.gboxmmbTelemandoOnOff.Name = "gboxmmbTelemandoOnOff"
        Me.gboxmmbTelemandoOnOff.Size = New System.Drawing.Size(281, 60)
        Me.gboxmmbTelemandoOnOff.TabIndex = 1
        Me.gboxmmbTelemandoOnOff.TabStop = False
        Me.gboxmmbTelemandoOnOff.Text = "  Opciones Salida  "
        Me.gboxmmbTelemandoOnOff.Visible = False
        '
        'rbnmmbTelemando_OFF
        '
        Me.rbnmmbTelemando_OFF.AutoSize = True
        Me.rbnmmbTelemando_OFF.Location = New System.Drawing.Point(93, 25)
        Me.rbnmmbTelemando_OFF.Name = "rbnmmbTelemando_OFF"
        Me.rbnmmbTelemando_OFF.Size = New System.Drawing.Size(45, 17)
        Me.rbnmmbTelemando_OFF.TabIndex = 7
        Me.rbnmmbTelemando_OFF.TabStop = True
        Me.rbnmmbTelemando_OFF.Text = "OFF"
        Me.rbnmmbTelemando_OFF.UseVisualStyleBackColor = True
        '
        'rbnmmbTelemando_ON
        '
        Me.rbnmmbTelemando_ON.AutoSize = True
        Me.rbnmmbTelemando_ON.Location = New System.Drawing.Point(22, 25)
        Me.rbnmmbTelemando_ON.Name = "rbnmmbTelemando_ON"
        Me.rbnmmbTelemando_ON.Size = New System.Drawing.Size(41, 17)
        Me.rbnmmbTelemando_ON.TabIndex = 6
        Me.rbnmmbTelemando_ON.TabStop = True
        Me.rbnmmbTelemando_ON.Text = "ON"
        Me.rbnmmbTelemando_ON.UseVisualStyleBackColor = True
        '
        'btnTelemandoEnviar_MMB02
        '
        Me.btnTelemandoEnviar_MMB02.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnTelemandoEnviar_MMB02.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnTelemandoEnviar_MMB02.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnTelemandoEnviar_MMB02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTelemandoEnviar_MMB02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnTelemandoEnviar_MMB02.Location = New System.Drawing.Point(240, 88)
        Me.btnTelemandoEnviar_MMB02.Name = "btnTelemandoEnviar_MMB02"
        Me.btnTelemandoEnviar_MMB02.Size = New System.Drawing.Size(68, 54)
        Me.btnTelemandoEnviar_MMB02.TabIndex = 16
        Me.btnTelemandoEnviar_MMB02.Text = "Enviar"
        Me.btnTelemandoEnviar_MMB02.UseVisualStyleBackColor = True
        '
        'cmbmmbTelemandoDestino
        '
        Me.cmbmmbTelemandoDestino.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbTelemandoDestino.FormattingEnabled = True
        Me.cmbmmbTelemandoDestino.Items.AddRange(New Object() {"Estación remota", "Salida digital 1", "Salida digital 2", "Salida digital 3", "Salida digital 4", "Salida digital 5", "Salida digital 6", "Salida digital 7", "Salida digital 8", "Salida digital 9", "Salida potencia"})
        Me.cmbmmbTelemandoDestino.Location = New System.Drawing.Point(102, 47)
        Me.cmbmmbTelemandoDestino.MaxDropDownItems = 10
        Me.cmbmmbTelemandoDestino.Name = "cmbmmbTelemandoDestino"
        Me.cmbmmbTelemandoDestino.Size = New System.Drawing.Size(206, 21)
        Me.cmbmmbTelemandoDestino.TabIndex = 5
        '
        'gboxmmbTelemandoRadio
        '
        Me.gboxmmbTelemandoRadio.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gboxmmbTelemandoRadio.Controls.Add(Me.rbnmmbTelemandoRadio_ModoSilent)
        Me.gboxmmbTelemandoRadio.Controls.Add(Me.rbnmmbTelemandoRadio_NewAutodetec)
        Me.gboxmmbTelemandoRadio.Controls.Add(Me.rbnmmbTelemandoRadio_ResetSis)
        Me.gboxmmbTelemandoRadio.Location = New System.Drawing.Point(323, 37)
        Me.gboxmmbTelemandoRadio.Name = "gboxmmbTelemandoRadio"
        Me.gboxmmbTelemandoRadio.Size = New System.Drawing.Size(281, 105)
        Me.gboxmmbTelemandoRadio.TabIndex = 4
        Me.gboxmmbTelemandoRadio.TabStop = False
        Me.gboxmmbTelemandoRadio.Text = "Estación remota"
        Me.gboxmmbTelemandoRadio.Visible = False
        '
        'rbnmmbTelemandoRadio_ModoSilent
        '
        Me.rbnmmbTelemandoRadio_ModoSilent.AutoSize = True
        Me.rbnmmbTelemandoRadio_ModoSilent.Location = New System.Drawing.Point(20, 65)
        Me.rbnmmbTelemandoRadio_ModoSilent.Name = "rbnmmbTelemandoRadio_ModoSilent"
        Me.rbnmmbTelemandoRadio_ModoSilent.Size = New System.Drawing.Size(101, 17)
        Me.rbnmmbTelemandoRadio_ModoSilent.TabIndex = 3
        Me.rbnmmbTelemandoRadio_ModoSilent.TabStop = True
        Me.rbnmmbTelemandoRadio_ModoSilent.Text = "Modo silencioso"
        Me.rbnmmbTelemandoRadio_ModoSilent.UseVisualStyleBackColor = True
        '
        'rbnmmbTelemandoRadio_NewAutodetec
        '
        Me.rbnmmbTelemandoRadio_NewAutodetec.AutoSize = True
        Me.rbnmmbTelemandoRadio_NewAutodetec.Location = New System.Drawing.Point(20, 42)
        Me.rbnmmbTelemandoRadio_NewAutodetec.Name = "rbnmmbTelemandoRadio_NewAutodetec"
        Me.rbnmmbTelemandoRadio_NewAutodetec.Size = New System.Drawing.Size(129, 17)
        Me.rbnmmbTelemandoRadio_NewAutodetec.TabIndex = 2
        Me.rbnmmbTelemandoRadio_NewAutodetec.TabStop = True
        Me.rbnmmbTelemandoRadio_NewAutodetec.Text = "Nueva Autodetección"
        Me.rbnmmbTelemandoRadio_NewAutodetec.UseVisualStyleBackColor = True
        '
        'rbnmmbTelemandoRadio_ResetSis
        '
        Me.rbnmmbTelemandoRadio_ResetSis.AutoSize = True
        Me.rbnmmbTelemandoRadio_ResetSis.Location = New System.Drawing.Point(20, 19)
        Me.rbnmmbTelemandoRadio_ResetSis.Name = "rbnmmbTelemandoRadio_ResetSis"
        Me.rbnmmbTelemandoRadio_ResetSis.Size = New System.Drawing.Size(93, 17)
        Me.rbnmmbTelemandoRadio_ResetSis.TabIndex = 1
        Me.rbnmmbTelemandoRadio_ResetSis.TabStop = True
        Me.rbnmmbTelemandoRadio_ResetSis.Text = "Reset Sistema"
        Me.rbnmmbTelemandoRadio_ResetSis.UseVisualStyleBackColor = True
        '
        'txtTelmmbNumeroBaliza
        '
        Me.txtTelmmbNumeroBaliza.Location = New System.Drawing.Point(118, 119)
        Me.txtTelmmbNumeroBaliza.Name = "txtTelmmbNumeroBaliza"
        Me.txtTelmmbNumeroBaliza.Size = New System.Drawing.Size(113, 20)
        Me.txtTelmmbNumeroBaliza.TabIndex = 15
        '
        'txtTelmmbNombre
        '
        Me.txtTelmmbNombre.Location = New System.Drawing.Point(118, 88)
        Me.txtTelmmbNombre.Name = "txtTelmmbNombre"
        Me.txtTelmmbNombre.Size = New System.Drawing.Size(113, 20)
        Me.txtTelmmbNombre.TabIndex = 14
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(19, 91)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(77, 13)
        Me.Label197.TabIndex = 5
        Me.Label197.Text = "Nombre baliza:"
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Location = New System.Drawing.Point(19, 122)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(77, 13)
        Me.Label196.TabIndex = 7
        Me.Label196.Text = "Número baliza:"
        '
        'GroupBox57
        '
        Me.GroupBox57.Controls.Add(Me.gboxTrns_TelemandoSistema)
        Me.GroupBox57.Controls.Add(Me.gboxTrns_TelemandoSalida)
        Me.GroupBox57.Controls.Add(Me.btnTelemandoEnviar_TRNS)
        Me.GroupBox57.Controls.Add(Me.cmbtrnsTelemandoDestino)
        Me.GroupBox57.Controls.Add(Me.Label222)
        Me.GroupBox57.Location = New System.Drawing.Point(9, 448)
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.Size = New System.Drawing.Size(351, 239)
        Me.GroupBox57.TabIndex = 3
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Text = "  Configuración de Telemando Coordinador  "
        '
        'gboxTrns_TelemandoSistema
        '
        Me.gboxTrns_TelemandoSistema.Controls.Add(Me.rbntrnsTelemandoResetGSM)
        Me.gboxTrns_TelemandoSistema.Controls.Add(Me.rbntrnsTelemandoResetRadioICM)
        Me.gboxTrns_TelemandoSistema.Controls.Add(Me.rbntrnsTelemandoResetGPS)
        Me.gboxTrns_TelemandoSistema.Controls.Add(Me.rbntrnsTelemandoModoVerboseOFF)
        Me.gboxTrns_TelemandoSistema.Controls.Add(Me.rbntrnsTelemandoModoVerboseON)
        Me.gboxTrns_TelemandoSistema.Controls.Add(Me.rbntrnsTelemandoBroadcastPresentacion)
        Me.gboxTrns_TelemandoSistema.Controls.Add(Me.rbntrnsTelemandoAnularModoConfiguracion)
        Me.gboxTrns_TelemandoSistema.Controls.Add(Me.rbntrnsTelemandoActivarModoConfiguracion)
        Me.gboxTrns_TelemandoSistema.Controls.Add(Me.rbntrnsTelemandoResetSistema)
        Me.gboxTrns_TelemandoSistema.Location = New System.Drawing.Point(16, 60)
        Me.gboxTrns_TelemandoSistema.Name = "gboxTrns_TelemandoSistema"
        Me.gboxTrns_TelemandoSistema.Size = New System.Drawing.Size(324, 139)
        Me.gboxTrns_TelemandoSistema.TabIndex = 10
        Me.gboxTrns_TelemandoSistema.TabStop = False
        Me.gboxTrns_TelemandoSistema.Text = "  Opciones de sistema"
        '
        'rbntrnsTelemandoResetGSM
        '
        Me.rbntrnsTelemandoResetGSM.AutoSize = True
        Me.rbntrnsTelemandoResetGSM.Location = New System.Drawing.Point(18, 91)
        Me.rbntrnsTelemandoResetGSM.Name = "rbntrnsTelemandoResetGSM"
        Me.rbntrnsTelemandoResetGSM.Size = New System.Drawing.Size(117, 17)
        Me.rbntrnsTelemandoResetGSM.TabIndex = 0
        Me.rbntrnsTelemandoResetGSM.TabStop = True
        Me.rbntrnsTelemandoResetGSM.Text = "Reset módulo GSM"
        Me.rbntrnsTelemandoResetGSM.UseVisualStyleBackColor = True
        '
        'rbntrnsTelemandoResetRadioICM
        '
        Me.rbntrnsTelemandoResetRadioICM.AutoSize = True
        Me.rbntrnsTelemandoResetRadioICM.Location = New System.Drawing.Point(19, 68)
        Me.rbntrnsTelemandoResetRadioICM.Name = "rbntrnsTelemandoResetRadioICM"
        Me.rbntrnsTelemandoResetRadioICM.Size = New System.Drawing.Size(138, 17)
        Me.rbntrnsTelemandoResetRadioICM.TabIndex = 0
        Me.rbntrnsTelemandoResetRadioICM.TabStop = True
        Me.rbntrnsTelemandoResetRadioICM.Text = "Reset módulo radio ICM"
        Me.rbntrnsTelemandoResetRadioICM.UseVisualStyleBackColor = True
        '
        'rbntrnsTelemandoResetGPS
        '
        Me.rbntrnsTelemandoResetGPS.AutoSize = True
        Me.rbntrnsTelemandoResetGPS.Location = New System.Drawing.Point(19, 45)
        Me.rbntrnsTelemandoResetGPS.Name = "rbntrnsTelemandoResetGPS"
        Me.rbntrnsTelemandoResetGPS.Size = New System.Drawing.Size(78, 17)
        Me.rbntrnsTelemandoResetGPS.TabIndex = 0
        Me.rbntrnsTelemandoResetGPS.TabStop = True
        Me.rbntrnsTelemandoResetGPS.Text = "Reset GPS"
        Me.rbntrnsTelemandoResetGPS.UseVisualStyleBackColor = True
        '
        'rbntrnsTelemandoModoVerboseOFF
        '
        Me.rbntrnsTelemandoModoVerboseOFF.AutoSize = True
        Me.rbntrnsTelemandoModoVerboseOFF.Location = New System.Drawing.Point(164, 114)
        Me.rbntrnsTelemandoModoVerboseOFF.Name = "rbntrnsTelemandoModoVerboseOFF"
        Me.rbntrnsTelemandoModoVerboseOFF.Size = New System.Drawing.Size(125, 17)
        Me.rbntrnsTelemandoModoVerboseOFF.TabIndex = 0
        Me.rbntrnsTelemandoModoVerboseOFF.TabStop = True
        Me.rbntrnsTelemandoModoVerboseOFF.Text = "Anular modo verbose"
        Me.rbntrnsTelemandoModoVerboseOFF.UseVisualStyleBackColor = True
        Me.rbntrnsTelemandoModoVerboseOFF.Visible = False
        '
        'rbntrnsTelemandoModoVerboseON
        '
        Me.rbntrnsTelemandoModoVerboseON.AutoSize = True
        Me.rbntrnsTelemandoModoVerboseON.Location = New System.Drawing.Point(164, 91)
        Me.rbntrnsTelemandoModoVerboseON.Name = "rbntrnsTelemandoModoVerboseON"
        Me.rbntrnsTelemandoModoVerboseON.Size = New System.Drawing.Size(128, 17)
        Me.rbntrnsTelemandoModoVerboseON.TabIndex = 0
        Me.rbntrnsTelemandoModoVerboseON.TabStop = True
        Me.rbntrnsTelemandoModoVerboseON.Text = "Activar modo verbose"
        Me.rbntrnsTelemandoModoVerboseON.UseVisualStyleBackColor = True
        Me.rbntrnsTelemandoModoVerboseON.Visible = False
        '
        'rbntrnsTelemandoBroadcastPresentacion
        '
        Me.rbntrnsTelemandoBroadcastPresentacion.AutoSize = True
        Me.rbntrnsTelemandoBroadcastPresentacion.Location = New System.Drawing.Point(164, 68)
        Me.rbntrnsTelemandoBroadcastPresentacion.Name = "rbntrnsTelemandoBroadcastPresentacion"
        Me.rbntrnsTelemandoBroadcastPresentacion.Size = New System.Drawing.Size(137, 17)
        Me.rbntrnsTelemandoBroadcastPresentacion.TabIndex = 0
        Me.rbntrnsTelemandoBroadcastPresentacion.TabStop = True
        Me.rbntrnsTelemandoBroadcastPresentacion.Text = "Broadcast presentación"
        Me.rbntrnsTelemandoBroadcastPresentacion.UseVisualStyleBackColor = True
        Me.rbntrnsTelemandoBroadcastPresentacion.Visible = False
        '
        'rbntrnsTelemandoAnularModoConfiguracion
        '
        Me.rbntrnsTelemandoAnularModoConfiguracion.AutoSize = True
        Me.rbntrnsTelemandoAnularModoConfiguracion.Location = New System.Drawing.Point(164, 45)
        Me.rbntrnsTelemandoAnularModoConfiguracion.Name = "rbntrnsTelemandoAnularModoConfiguracion"
        Me.rbntrnsTelemandoAnularModoConfiguracion.Size = New System.Drawing.Size(151, 17)
        Me.rbntrnsTelemandoAnularModoConfiguracion.TabIndex = 0
        Me.rbntrnsTelemandoAnularModoConfiguracion.TabStop = True
        Me.rbntrnsTelemandoAnularModoConfiguracion.Text = "Anular modo configuración"
        Me.rbntrnsTelemandoAnularModoConfiguracion.UseVisualStyleBackColor = True
        Me.rbntrnsTelemandoAnularModoConfiguracion.Visible = False
        '
        'rbntrnsTelemandoActivarModoConfiguracion
        '
        Me.rbntrnsTelemandoActivarModoConfiguracion.AutoSize = True
        Me.rbntrnsTelemandoActivarModoConfiguracion.Location = New System.Drawing.Point(164, 23)
        Me.rbntrnsTelemandoActivarModoConfiguracion.Name = "rbntrnsTelemandoActivarModoConfiguracion"
        Me.rbntrnsTelemandoActivarModoConfiguracion.Size = New System.Drawing.Size(154, 17)
        Me.rbntrnsTelemandoActivarModoConfiguracion.TabIndex = 0
        Me.rbntrnsTelemandoActivarModoConfiguracion.TabStop = True
        Me.rbntrnsTelemandoActivarModoConfiguracion.Text = "Activar modo configuración"
        Me.rbntrnsTelemandoActivarModoConfiguracion.UseVisualStyleBackColor = True
        Me.rbntrnsTelemandoActivarModoConfiguracion.Visible = False
        '
        'rbntrnsTelemandoResetSistema
        '
        Me.rbntrnsTelemandoResetSistema.AutoSize = True
        Me.rbntrnsTelemandoResetSistema.Location = New System.Drawing.Point(19, 23)
        Me.rbntrnsTelemandoResetSistema.Name = "rbntrnsTelemandoResetSistema"
        Me.rbntrnsTelemandoResetSistema.Size = New System.Drawing.Size(91, 17)
        Me.rbntrnsTelemandoResetSistema.TabIndex = 0
        Me.rbntrnsTelemandoResetSistema.TabStop = True
        Me.rbntrnsTelemandoResetSistema.Text = "Reset sistema"
        Me.rbntrnsTelemandoResetSistema.UseVisualStyleBackColor = True
        '
        'gboxTrns_TelemandoSalida
        '
        Me.gboxTrns_TelemandoSalida.Controls.Add(Me.rbntrnsTelemandoOFF)
        Me.gboxTrns_TelemandoSalida.Controls.Add(Me.rbntrnsTelemandoON)
        Me.gboxTrns_TelemandoSalida.Location = New System.Drawing.Point(91, 58)
        Me.gboxTrns_TelemandoSalida.Name = "gboxTrns_TelemandoSalida"
        Me.gboxTrns_TelemandoSalida.Size = New System.Drawing.Size(224, 97)
        Me.gboxTrns_TelemandoSalida.TabIndex = 9
        Me.gboxTrns_TelemandoSalida.TabStop = False
        Me.gboxTrns_TelemandoSalida.Text = "  Opciones salida  "
        '
        'rbntrnsTelemandoOFF
        '
        Me.rbntrnsTelemandoOFF.AutoSize = True
        Me.rbntrnsTelemandoOFF.Location = New System.Drawing.Point(132, 25)
        Me.rbntrnsTelemandoOFF.Name = "rbntrnsTelemandoOFF"
        Me.rbntrnsTelemandoOFF.Size = New System.Drawing.Size(45, 17)
        Me.rbntrnsTelemandoOFF.TabIndex = 0
        Me.rbntrnsTelemandoOFF.TabStop = True
        Me.rbntrnsTelemandoOFF.Text = "OFF"
        Me.rbntrnsTelemandoOFF.UseVisualStyleBackColor = True
        '
        'rbntrnsTelemandoON
        '
        Me.rbntrnsTelemandoON.AutoSize = True
        Me.rbntrnsTelemandoON.Location = New System.Drawing.Point(36, 25)
        Me.rbntrnsTelemandoON.Name = "rbntrnsTelemandoON"
        Me.rbntrnsTelemandoON.Size = New System.Drawing.Size(41, 17)
        Me.rbntrnsTelemandoON.TabIndex = 0
        Me.rbntrnsTelemandoON.TabStop = True
        Me.rbntrnsTelemandoON.Text = "ON"
        Me.rbntrnsTelemandoON.UseVisualStyleBackColor = True
        '
        'btnTelemandoEnviar_TRNS
        '
        Me.btnTelemandoEnviar_TRNS.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnTelemandoEnviar_TRNS.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnTelemandoEnviar_TRNS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnTelemandoEnviar_TRNS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTelemandoEnviar_TRNS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnTelemandoEnviar_TRNS.Location = New System.Drawing.Point(241, 205)
        Me.btnTelemandoEnviar_TRNS.Name = "btnTelemandoEnviar_TRNS"
        Me.btnTelemandoEnviar_TRNS.Size = New System.Drawing.Size(100, 28)
        Me.btnTelemandoEnviar_TRNS.TabIndex = 8
        Me.btnTelemandoEnviar_TRNS.Text = "Enviar"
        Me.btnTelemandoEnviar_TRNS.UseVisualStyleBackColor = True
        '
        'cmbtrnsTelemandoDestino
        '
        Me.cmbtrnsTelemandoDestino.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbtrnsTelemandoDestino.FormattingEnabled = True
        Me.cmbtrnsTelemandoDestino.Items.AddRange(New Object() {"Sistema", "Salida digital 1", "Salida digital 2", "Salida digital 3"})
        Me.cmbtrnsTelemandoDestino.Location = New System.Drawing.Point(87, 31)
        Me.cmbtrnsTelemandoDestino.Name = "cmbtrnsTelemandoDestino"
        Me.cmbtrnsTelemandoDestino.Size = New System.Drawing.Size(253, 21)
        Me.cmbtrnsTelemandoDestino.TabIndex = 7
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Location = New System.Drawing.Point(18, 34)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(49, 13)
        Me.Label222.TabIndex = 6
        Me.Label222.Text = "Destino :"
        '
        'TabFirmware
        '
        Me.TabFirmware.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabFirmware.Controls.Add(Me.gboxActualizarFirmware)
        Me.TabFirmware.Location = New System.Drawing.Point(4, 22)
        Me.TabFirmware.Name = "TabFirmware"
        Me.TabFirmware.Padding = New System.Windows.Forms.Padding(3)
        Me.TabFirmware.Size = New System.Drawing.Size(1051, 717)
        Me.TabFirmware.TabIndex = 5
        Me.TabFirmware.Text = "Fabricante"
        Me.TabFirmware.UseVisualStyleBackColor = True
        '
        'gboxActualizarFirmware
        '
        Me.gboxActualizarFirmware.BackColor = System.Drawing.Color.Transparent
        Me.gboxActualizarFirmware.Controls.Add(Me.txtRutaFicheroFirmware)
        Me.gboxActualizarFirmware.Controls.Add(Me.txtNumeroFirmware)
        Me.gboxActualizarFirmware.Controls.Add(Me.txtNombreFirmware)
        Me.gboxActualizarFirmware.Controls.Add(Me.btnGrabarFirmware)
        Me.gboxActualizarFirmware.Controls.Add(Me.btnTransmitirFirmware)
        Me.gboxActualizarFirmware.Controls.Add(Me.btnAbrirFileFirmware)
        Me.gboxActualizarFirmware.Controls.Add(Me.Label33)
        Me.gboxActualizarFirmware.Controls.Add(Me.Label13)
        Me.gboxActualizarFirmware.Controls.Add(Me.Label3)
        Me.gboxActualizarFirmware.Location = New System.Drawing.Point(18, 33)
        Me.gboxActualizarFirmware.Name = "gboxActualizarFirmware"
        Me.gboxActualizarFirmware.Size = New System.Drawing.Size(519, 150)
        Me.gboxActualizarFirmware.TabIndex = 0
        Me.gboxActualizarFirmware.TabStop = False
        Me.gboxActualizarFirmware.Text = "   Actualizar Firmware   "
        '
        'txtRutaFicheroFirmware
        '
        Me.txtRutaFicheroFirmware.Location = New System.Drawing.Point(80, 66)
        Me.txtRutaFicheroFirmware.Name = "txtRutaFicheroFirmware"
        Me.txtRutaFicheroFirmware.Size = New System.Drawing.Size(412, 20)
        Me.txtRutaFicheroFirmware.TabIndex = 3
        '
        'txtNumeroFirmware
        '
        Me.txtNumeroFirmware.Location = New System.Drawing.Point(424, 34)
        Me.txtNumeroFirmware.Name = "txtNumeroFirmware"
        Me.txtNumeroFirmware.Size = New System.Drawing.Size(69, 20)
        Me.txtNumeroFirmware.TabIndex = 2
        '
        'txtNombreFirmware
        '
        Me.txtNombreFirmware.Location = New System.Drawing.Point(130, 34)
        Me.txtNombreFirmware.Name = "txtNombreFirmware"
        Me.txtNombreFirmware.Size = New System.Drawing.Size(170, 20)
        Me.txtNombreFirmware.TabIndex = 1
        '
        'btnGrabarFirmware
        '
        Me.btnGrabarFirmware.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnGrabarFirmware.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnGrabarFirmware.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnGrabarFirmware.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGrabarFirmware.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnGrabarFirmware.Location = New System.Drawing.Point(392, 103)
        Me.btnGrabarFirmware.Name = "btnGrabarFirmware"
        Me.btnGrabarFirmware.Size = New System.Drawing.Size(100, 28)
        Me.btnGrabarFirmware.TabIndex = 6
        Me.btnGrabarFirmware.Text = "Grabar"
        Me.btnGrabarFirmware.UseVisualStyleBackColor = True
        '
        'btnTransmitirFirmware
        '
        Me.btnTransmitirFirmware.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnTransmitirFirmware.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnTransmitirFirmware.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnTransmitirFirmware.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransmitirFirmware.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnTransmitirFirmware.Location = New System.Drawing.Point(207, 103)
        Me.btnTransmitirFirmware.Name = "btnTransmitirFirmware"
        Me.btnTransmitirFirmware.Size = New System.Drawing.Size(100, 28)
        Me.btnTransmitirFirmware.TabIndex = 5
        Me.btnTransmitirFirmware.Text = "Transmitir"
        Me.btnTransmitirFirmware.UseVisualStyleBackColor = True
        '
        'btnAbrirFileFirmware
        '
        Me.btnAbrirFileFirmware.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnAbrirFileFirmware.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnAbrirFileFirmware.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAbrirFileFirmware.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAbrirFileFirmware.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnAbrirFileFirmware.Location = New System.Drawing.Point(23, 103)
        Me.btnAbrirFileFirmware.Name = "btnAbrirFileFirmware"
        Me.btnAbrirFileFirmware.Size = New System.Drawing.Size(100, 28)
        Me.btnAbrirFileFirmware.TabIndex = 4
        Me.btnAbrirFileFirmware.Text = "Abrir fichero"
        Me.btnAbrirFileFirmware.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(20, 69)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(48, 13)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "Fichero :"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(314, 37)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Número Dispositivo :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Nombre Dispositivo :"
        '
        'tabEstadoMMB01
        '
        Me.tabEstadoMMB01.BackColor = System.Drawing.Color.White
        Me.tabEstadoMMB01.Controls.Add(Me.Panel34)
        Me.tabEstadoMMB01.Location = New System.Drawing.Point(4, 22)
        Me.tabEstadoMMB01.Name = "tabEstadoMMB01"
        Me.tabEstadoMMB01.Padding = New System.Windows.Forms.Padding(3)
        Me.tabEstadoMMB01.Size = New System.Drawing.Size(1051, 717)
        Me.tabEstadoMMB01.TabIndex = 11
        Me.tabEstadoMMB01.Text = "Estado MMB01"
        '
        'Panel34
        '
        Me.Panel34.AutoScroll = True
        Me.Panel34.Controls.Add(Me.txtMMB01EstadoCantidadEquipos)
        Me.Panel34.Controls.Add(Me.btnMMB01EstadoVer)
        Me.Panel34.Controls.Add(Me.btnMMB01EstadoVerCoordinador)
        Me.Panel34.Controls.Add(Me.Label29)
        Me.Panel34.Controls.Add(Me.pboxMMB01EstadoResultadoSBD)
        Me.Panel34.Controls.Add(Me.txtMMB01Estado12Numero)
        Me.Panel34.Controls.Add(Me.pboxMMB01Estado12ResultadoSBD)
        Me.Panel34.Controls.Add(Me.GroupBox58)
        Me.Panel34.Controls.Add(Me.pboxMMB01EstadoComunicaciones)
        Me.Panel34.Controls.Add(Me.txtMMB01Estado12Latitud)
        Me.Panel34.Controls.Add(Me.pboxMMB01Estado12Comunicaciones)
        Me.Panel34.Controls.Add(Me.txtMMB01Estado12Nombre)
        Me.Panel34.Controls.Add(Me.GroupBox69)
        Me.Panel34.Controls.Add(Me.lblMMB01EstadoAnal1)
        Me.Panel34.Controls.Add(Me.txtMMB01EstadoAnal1)
        Me.Panel34.Controls.Add(Me.txtMMB01Estado12NocheDia)
        Me.Panel34.Controls.Add(Me.lblMMB01EstadoPautaSincro)
        Me.Panel34.Controls.Add(Me.lblMMB01EstadoAnal2)
        Me.Panel34.Controls.Add(Me.txtMMB01Estado12Fecha)
        Me.Panel34.Controls.Add(Me.txtMMB01Estado12Hora)
        Me.Panel34.Controls.Add(Me.lblMMB01EstadoRSSIradio)
        Me.Panel34.Controls.Add(Me.txtMMB01Estado12Temperatura)
        Me.Panel34.Controls.Add(Me.lblMMB01EstadoCantidadEquipos)
        Me.Panel34.Controls.Add(Me.lblMMB01EstadoTelemando)
        Me.Panel34.Controls.Add(Me.txtMMB01Estado12FechaUTC)
        Me.Panel34.Controls.Add(Me.txtMMB01EstadoVbat)
    End Sub

#End Region


End Class
