Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim DataGridViewCellStyle165 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle166 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle167 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle168 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle165.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle165.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle165.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        DataGridViewCellStyle165.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle165.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle165.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvmmbEstadoMensaje21.DefaultCellStyle = DataGridViewCellStyle165
        Me.dgvmmbEstadoMensaje21.GridColor = System.Drawing.Color.LightSlateGray
        Me.dgvmmbEstadoMensaje21.Location = New System.Drawing.Point(0, 0)
        Me.dgvmmbEstadoMensaje21.MultiSelect = False
        Me.dgvmmbEstadoMensaje21.Name = "dgvmmbEstadoMensaje21"
        Me.dgvmmbEstadoMensaje21.ReadOnly = True
        DataGridViewCellStyle166.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle166.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle166.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle166.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle166.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle166.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvmmbEstadoMensaje21.RowHeadersDefaultCellStyle = DataGridViewCellStyle166
        Me.dgvmmbEstadoMensaje21.RowHeadersVisible = False
        Me.dgvmmbEstadoMensaje21.RowHeadersWidth = 50
        Me.dgvmmbEstadoMensaje21.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgvmmbEstadoMensaje21.ShowCellErrors = False
        Me.dgvmmbEstadoMensaje21.ShowRowErrors = False
        Me.dgvmmbEstadoMensaje21.Size = New System.Drawing.Size(347, 431)
        Me.dgvmmbEstadoMensaje21.TabIndex = 2
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle167.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle167.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle167
        Me.DataGridViewTextBoxColumn3.HeaderText = "Campo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewCellStyle168.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Colmsg21Valor.DefaultCellStyle = DataGridViewCellStyle168
        Me.Colmsg21Valor.HeaderText = "Valor"
        Me.Colmsg21Valor.Name = "Colmsg21Valor"
        Me.Colmsg21Valor.ReadOnly = True
        Me.Colmsg21Valor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'btnmmbEstadoMsgAis21
        '
        Me.btnmmbEstadoMsgAis21.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnmmbEstadoMsgAis21.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnmmbEstadoMsgAis21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnmmbEstadoMsgAis21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnmmbEstadoMsgAis21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnmmbEstadoMsgAis21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnmmbEstadoMsgAis21.Location = New System.Drawing.Point(84, 450)
        Me.btnmmbEstadoMsgAis21.Name = "btnmmbEstadoMsgAis21"
        Me.btnmmbEstadoMsgAis21.Size = New System.Drawing.Size(179, 28)
        Me.btnmmbEstadoMsgAis21.TabIndex = 0
        Me.btnmmbEstadoMsgAis21.Tag = "21"
        Me.btnmmbEstadoMsgAis21.Text = "Solicitar estado"
        Me.btnmmbEstadoMsgAis21.UseVisualStyleBackColor = True
        '
        'txtMMBEstadoNumero
        '
        Me.txtMMBEstadoNumero.Location = New System.Drawing.Point(205, 13)
        Me.txtMMBEstadoNumero.Name = "txtMMBEstadoNumero"
        Me.txtMMBEstadoNumero.Size = New System.Drawing.Size(57, 20)
        Me.txtMMBEstadoNumero.TabIndex = 2
        '
        'pboxmmbEstadoComunicaciones
        '
        Me.pboxmmbEstadoComunicaciones.Image = CType(resources.GetObject("pboxmmbEstadoComunicaciones.Image"), System.Drawing.Image)
        Me.pboxmmbEstadoComunicaciones.Location = New System.Drawing.Point(125, 516)
        Me.pboxmmbEstadoComunicaciones.Name = "pboxmmbEstadoComunicaciones"
        Me.pboxmmbEstadoComunicaciones.Size = New System.Drawing.Size(18, 18)
        Me.pboxmmbEstadoComunicaciones.TabIndex = 49
        Me.pboxmmbEstadoComunicaciones.TabStop = False
        '
        'btnMMBEstadoBalizaSig
        '
        Me.btnMMBEstadoBalizaSig.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnMMBEstadoBalizaSig.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnMMBEstadoBalizaSig.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMMBEstadoBalizaSig.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMMBEstadoBalizaSig.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnMMBEstadoBalizaSig.Location = New System.Drawing.Point(617, 487)
        Me.btnMMBEstadoBalizaSig.Name = "btnMMBEstadoBalizaSig"
        Me.btnMMBEstadoBalizaSig.Size = New System.Drawing.Size(45, 28)
        Me.btnMMBEstadoBalizaSig.TabIndex = 3
        Me.btnMMBEstadoBalizaSig.Text = ">>"
        Me.btnMMBEstadoBalizaSig.UseVisualStyleBackColor = True
        Me.btnMMBEstadoBalizaSig.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.picMMBAlarma23)
        Me.GroupBox1.Controls.Add(Me.lblMMBAlarma9)
        Me.GroupBox1.Controls.Add(Me.picMMBAlarma22)
        Me.GroupBox1.Controls.Add(Me.lblMMBAlarma10)
        Me.GroupBox1.Controls.Add(Me.lblMMBAlarma23)
        Me.GroupBox1.Controls.Add(Me.lblMMBAlarma11)
        Me.GroupBox1.Controls.Add(Me.picMMBAlarma21)
        Me.GroupBox1.Controls.Add(Me.lblMMBAlarma12)
        Me.GroupBox1.Controls.Add(Me.picMMBAlarma20)
        Me.GroupBox1.Controls.Add(Me.lblMMBAlarma24)
        Me.GroupBox1.Controls.Add(Me.lblMMBAlarma13)
        Me.GroupBox1.Controls.Add(Me.picMMBAlarma24)
        Me.GroupBox1.Controls.Add(Me.picMMBAlarma19)
        Me.GroupBox1.Controls.Add(Me.lblMMBAlarma22)
        Me.GroupBox1.Controls.Add(Me.picMMBAlarma9)
        Me.GroupBox1.Controls.Add(Me.lblMMBAlarma21)
        Me.GroupBox1.Controls.Add(Me.picMMBAlarma10)
        Me.GroupBox1.Controls.Add(Me.lblMMBAlarma20)
        Me.GroupBox1.Controls.Add(Me.picMMBAlarma11)
        Me.GroupBox1.Controls.Add(Me.picMMBAlarma18)
        Me.GroupBox1.Controls.Add(Me.picMMBAlarma12)
        Me.GroupBox1.Controls.Add(Me.picMMBAlarma17)
        Me.GroupBox1.Controls.Add(Me.lblMMBAlarma14)
        Me.GroupBox1.Controls.Add(Me.picMMBAlarma16)
        Me.GroupBox1.Controls.Add(Me.lblMMBAlarma15)
        Me.GroupBox1.Controls.Add(Me.picMMBAlarma15)
        Me.GroupBox1.Controls.Add(Me.lblMMBAlarma16)
        Me.GroupBox1.Controls.Add(Me.picMMBAlarma14)
        Me.GroupBox1.Controls.Add(Me.lblMMBAlarma17)
        Me.GroupBox1.Controls.Add(Me.picMMBAlarma13)
        Me.GroupBox1.Controls.Add(Me.lblMMBAlarma18)
        Me.GroupBox1.Controls.Add(Me.lblMMBAlarma19)
        Me.GroupBox1.Location = New System.Drawing.Point(513, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(149, 466)
        Me.GroupBox1.TabIndex = 48
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "   Alarma Entradas  "
        '
        'picMMBAlarma23
        '
        Me.picMMBAlarma23.Image = CType(resources.GetObject("picMMBAlarma23.Image"), System.Drawing.Image)
        Me.picMMBAlarma23.Location = New System.Drawing.Point(18, 397)
        Me.picMMBAlarma23.Name = "picMMBAlarma23"
        Me.picMMBAlarma23.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma23.TabIndex = 56
        Me.picMMBAlarma23.TabStop = False
        '
        'lblMMBAlarma9
        '
        Me.lblMMBAlarma9.AutoSize = True
        Me.lblMMBAlarma9.Location = New System.Drawing.Point(40, 19)
        Me.lblMMBAlarma9.Name = "lblMMBAlarma9"
        Me.lblMMBAlarma9.Size = New System.Drawing.Size(20, 13)
        Me.lblMMBAlarma9.TabIndex = 15
        Me.lblMMBAlarma9.Text = "E1"
        '
        'picMMBAlarma22
        '
        Me.picMMBAlarma22.Image = CType(resources.GetObject("picMMBAlarma22.Image"), System.Drawing.Image)
        Me.picMMBAlarma22.Location = New System.Drawing.Point(18, 370)
        Me.picMMBAlarma22.Name = "picMMBAlarma22"
        Me.picMMBAlarma22.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma22.TabIndex = 55
        Me.picMMBAlarma22.TabStop = False
        '
        'lblMMBAlarma10
        '
        Me.lblMMBAlarma10.AutoSize = True
        Me.lblMMBAlarma10.Location = New System.Drawing.Point(40, 46)
        Me.lblMMBAlarma10.Name = "lblMMBAlarma10"
        Me.lblMMBAlarma10.Size = New System.Drawing.Size(20, 13)
        Me.lblMMBAlarma10.TabIndex = 16
        Me.lblMMBAlarma10.Text = "E2"
        '
        'lblMMBAlarma23
        '
        Me.lblMMBAlarma23.AutoSize = True
        Me.lblMMBAlarma23.Location = New System.Drawing.Point(40, 397)
        Me.lblMMBAlarma23.Name = "lblMMBAlarma23"
        Me.lblMMBAlarma23.Size = New System.Drawing.Size(26, 13)
        Me.lblMMBAlarma23.TabIndex = 54
        Me.lblMMBAlarma23.Text = "E15"
        '
        'lblMMBAlarma11
        '
        Me.lblMMBAlarma11.AutoSize = True
        Me.lblMMBAlarma11.Location = New System.Drawing.Point(40, 73)
        Me.lblMMBAlarma11.Name = "lblMMBAlarma11"
        Me.lblMMBAlarma11.Size = New System.Drawing.Size(20, 13)
        Me.lblMMBAlarma11.TabIndex = 17
        Me.lblMMBAlarma11.Text = "E3"
        '
        'picMMBAlarma21
        '
        Me.picMMBAlarma21.Image = CType(resources.GetObject("picMMBAlarma21.Image"), System.Drawing.Image)
        Me.picMMBAlarma21.Location = New System.Drawing.Point(18, 343)
        Me.picMMBAlarma21.Name = "picMMBAlarma21"
        Me.picMMBAlarma21.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma21.TabIndex = 53
        Me.picMMBAlarma21.TabStop = False
        '
        'lblMMBAlarma12
        '
        Me.lblMMBAlarma12.AutoSize = True
        Me.lblMMBAlarma12.Location = New System.Drawing.Point(40, 100)
        Me.lblMMBAlarma12.Name = "lblMMBAlarma12"
        Me.lblMMBAlarma12.Size = New System.Drawing.Size(20, 13)
        Me.lblMMBAlarma12.TabIndex = 18
        Me.lblMMBAlarma12.Text = "E4"
        '
        'picMMBAlarma20
        '
        Me.picMMBAlarma20.Image = CType(resources.GetObject("picMMBAlarma20.Image"), System.Drawing.Image)
        Me.picMMBAlarma20.Location = New System.Drawing.Point(18, 316)
        Me.picMMBAlarma20.Name = "picMMBAlarma20"
        Me.picMMBAlarma20.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma20.TabIndex = 52
        Me.picMMBAlarma20.TabStop = False
        '
        'lblMMBAlarma24
        '
        Me.lblMMBAlarma24.AutoSize = True
        Me.lblMMBAlarma24.Location = New System.Drawing.Point(40, 425)
        Me.lblMMBAlarma24.Name = "lblMMBAlarma24"
        Me.lblMMBAlarma24.Size = New System.Drawing.Size(26, 13)
        Me.lblMMBAlarma24.TabIndex = 59
        Me.lblMMBAlarma24.Text = "E16"
        '
        'lblMMBAlarma13
        '
        Me.lblMMBAlarma13.AutoSize = True
        Me.lblMMBAlarma13.Location = New System.Drawing.Point(40, 127)
        Me.lblMMBAlarma13.Name = "lblMMBAlarma13"
        Me.lblMMBAlarma13.Size = New System.Drawing.Size(20, 13)
        Me.lblMMBAlarma13.TabIndex = 19
        Me.lblMMBAlarma13.Text = "E5"
        '
        'picMMBAlarma24
        '
        Me.picMMBAlarma24.Image = CType(resources.GetObject("picMMBAlarma24.Image"), System.Drawing.Image)
        Me.picMMBAlarma24.Location = New System.Drawing.Point(18, 423)
        Me.picMMBAlarma24.Name = "picMMBAlarma24"
        Me.picMMBAlarma24.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma24.TabIndex = 58
        Me.picMMBAlarma24.TabStop = False
        '
        'picMMBAlarma19
        '
        Me.picMMBAlarma19.Image = CType(resources.GetObject("picMMBAlarma19.Image"), System.Drawing.Image)
        Me.picMMBAlarma19.Location = New System.Drawing.Point(18, 289)
        Me.picMMBAlarma19.Name = "picMMBAlarma19"
        Me.picMMBAlarma19.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma19.TabIndex = 51
        Me.picMMBAlarma19.TabStop = False
        '
        'lblMMBAlarma22
        '
        Me.lblMMBAlarma22.AutoSize = True
        Me.lblMMBAlarma22.Location = New System.Drawing.Point(40, 370)
        Me.lblMMBAlarma22.Name = "lblMMBAlarma22"
        Me.lblMMBAlarma22.Size = New System.Drawing.Size(26, 13)
        Me.lblMMBAlarma22.TabIndex = 50
        Me.lblMMBAlarma22.Text = "E14"
        '
        'picMMBAlarma9
        '
        Me.picMMBAlarma9.Image = CType(resources.GetObject("picMMBAlarma9.Image"), System.Drawing.Image)
        Me.picMMBAlarma9.Location = New System.Drawing.Point(18, 19)
        Me.picMMBAlarma9.Name = "picMMBAlarma9"
        Me.picMMBAlarma9.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma9.TabIndex = 32
        Me.picMMBAlarma9.TabStop = False
        '
        'lblMMBAlarma21
        '
        Me.lblMMBAlarma21.AutoSize = True
        Me.lblMMBAlarma21.Location = New System.Drawing.Point(40, 343)
        Me.lblMMBAlarma21.Name = "lblMMBAlarma21"
        Me.lblMMBAlarma21.Size = New System.Drawing.Size(26, 13)
        Me.lblMMBAlarma21.TabIndex = 49
        Me.lblMMBAlarma21.Text = "E13"
        '
        'picMMBAlarma10
        '
        Me.picMMBAlarma10.Image = CType(resources.GetObject("picMMBAlarma10.Image"), System.Drawing.Image)
        Me.picMMBAlarma10.Location = New System.Drawing.Point(18, 46)
        Me.picMMBAlarma10.Name = "picMMBAlarma10"
        Me.picMMBAlarma10.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma10.TabIndex = 33
        Me.picMMBAlarma10.TabStop = False
        '
        'lblMMBAlarma20
        '
        Me.lblMMBAlarma20.AutoSize = True
        Me.lblMMBAlarma20.Location = New System.Drawing.Point(40, 316)
        Me.lblMMBAlarma20.Name = "lblMMBAlarma20"
        Me.lblMMBAlarma20.Size = New System.Drawing.Size(26, 13)
        Me.lblMMBAlarma20.TabIndex = 48
        Me.lblMMBAlarma20.Text = "E12"
        '
        'picMMBAlarma11
        '
        Me.picMMBAlarma11.Image = CType(resources.GetObject("picMMBAlarma11.Image"), System.Drawing.Image)
        Me.picMMBAlarma11.Location = New System.Drawing.Point(18, 73)
        Me.picMMBAlarma11.Name = "picMMBAlarma11"
        Me.picMMBAlarma11.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma11.TabIndex = 34
        Me.picMMBAlarma11.TabStop = False
        '
        'picMMBAlarma18
        '
        Me.picMMBAlarma18.Image = CType(resources.GetObject("picMMBAlarma18.Image"), System.Drawing.Image)
        Me.picMMBAlarma18.Location = New System.Drawing.Point(18, 262)
        Me.picMMBAlarma18.Name = "picMMBAlarma18"
        Me.picMMBAlarma18.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma18.TabIndex = 47
        Me.picMMBAlarma18.TabStop = False
        '
        'picMMBAlarma12
        '
        Me.picMMBAlarma12.Image = CType(resources.GetObject("picMMBAlarma12.Image"), System.Drawing.Image)
        Me.picMMBAlarma12.Location = New System.Drawing.Point(18, 100)
        Me.picMMBAlarma12.Name = "picMMBAlarma12"
        Me.picMMBAlarma12.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma12.TabIndex = 35
        Me.picMMBAlarma12.TabStop = False
        '
        'picMMBAlarma17
        '
        Me.picMMBAlarma17.Image = CType(resources.GetObject("picMMBAlarma17.Image"), System.Drawing.Image)
        Me.picMMBAlarma17.Location = New System.Drawing.Point(18, 235)
        Me.picMMBAlarma17.Name = "picMMBAlarma17"
        Me.picMMBAlarma17.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma17.TabIndex = 46
        Me.picMMBAlarma17.TabStop = False
        '
        'lblMMBAlarma14
        '
        Me.lblMMBAlarma14.AutoSize = True
        Me.lblMMBAlarma14.Location = New System.Drawing.Point(40, 154)
        Me.lblMMBAlarma14.Name = "lblMMBAlarma14"
        Me.lblMMBAlarma14.Size = New System.Drawing.Size(20, 13)
        Me.lblMMBAlarma14.TabIndex = 36
        Me.lblMMBAlarma14.Text = "E6"
        '
        'picMMBAlarma16
        '
        Me.picMMBAlarma16.Image = CType(resources.GetObject("picMMBAlarma16.Image"), System.Drawing.Image)
        Me.picMMBAlarma16.Location = New System.Drawing.Point(18, 208)
        Me.picMMBAlarma16.Name = "picMMBAlarma16"
        Me.picMMBAlarma16.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma16.TabIndex = 45
        Me.picMMBAlarma16.TabStop = False
        '
        'lblMMBAlarma15
        '
        Me.lblMMBAlarma15.AutoSize = True
        Me.lblMMBAlarma15.Location = New System.Drawing.Point(40, 181)
        Me.lblMMBAlarma15.Name = "lblMMBAlarma15"
        Me.lblMMBAlarma15.Size = New System.Drawing.Size(20, 13)
        Me.lblMMBAlarma15.TabIndex = 37
        Me.lblMMBAlarma15.Text = "E7"
        '
        'picMMBAlarma15
        '
        Me.picMMBAlarma15.Image = CType(resources.GetObject("picMMBAlarma15.Image"), System.Drawing.Image)
        Me.picMMBAlarma15.Location = New System.Drawing.Point(18, 181)
        Me.picMMBAlarma15.Name = "picMMBAlarma15"
        Me.picMMBAlarma15.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma15.TabIndex = 44
        Me.picMMBAlarma15.TabStop = False
        '
        'lblMMBAlarma16
        '
        Me.lblMMBAlarma16.AutoSize = True
        Me.lblMMBAlarma16.Location = New System.Drawing.Point(40, 208)
        Me.lblMMBAlarma16.Name = "lblMMBAlarma16"
        Me.lblMMBAlarma16.Size = New System.Drawing.Size(20, 13)
        Me.lblMMBAlarma16.TabIndex = 38
        Me.lblMMBAlarma16.Text = "E8"
        '
        'picMMBAlarma14
        '
        Me.picMMBAlarma14.Image = CType(resources.GetObject("picMMBAlarma14.Image"), System.Drawing.Image)
        Me.picMMBAlarma14.Location = New System.Drawing.Point(18, 154)
        Me.picMMBAlarma14.Name = "picMMBAlarma14"
        Me.picMMBAlarma14.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma14.TabIndex = 43
        Me.picMMBAlarma14.TabStop = False
        '
        'lblMMBAlarma17
        '
        Me.lblMMBAlarma17.AutoSize = True
        Me.lblMMBAlarma17.Location = New System.Drawing.Point(40, 235)
        Me.lblMMBAlarma17.Name = "lblMMBAlarma17"
        Me.lblMMBAlarma17.Size = New System.Drawing.Size(20, 13)
        Me.lblMMBAlarma17.TabIndex = 39
        Me.lblMMBAlarma17.Text = "E9"
        '
        'picMMBAlarma13
        '
        Me.picMMBAlarma13.Image = CType(resources.GetObject("picMMBAlarma13.Image"), System.Drawing.Image)
        Me.picMMBAlarma13.Location = New System.Drawing.Point(18, 127)
        Me.picMMBAlarma13.Name = "picMMBAlarma13"
        Me.picMMBAlarma13.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma13.TabIndex = 42
        Me.picMMBAlarma13.TabStop = False
        '
        'lblMMBAlarma18
        '
        Me.lblMMBAlarma18.AutoSize = True
        Me.lblMMBAlarma18.Location = New System.Drawing.Point(40, 262)
        Me.lblMMBAlarma18.Name = "lblMMBAlarma18"
        Me.lblMMBAlarma18.Size = New System.Drawing.Size(26, 13)
        Me.lblMMBAlarma18.TabIndex = 40
        Me.lblMMBAlarma18.Text = "E10"
        '
        'lblMMBAlarma19
        '
        Me.lblMMBAlarma19.AutoSize = True
        Me.lblMMBAlarma19.Location = New System.Drawing.Point(40, 289)
        Me.lblMMBAlarma19.Name = "lblMMBAlarma19"
        Me.lblMMBAlarma19.Size = New System.Drawing.Size(26, 13)
        Me.lblMMBAlarma19.TabIndex = 41
        Me.lblMMBAlarma19.Text = "E11"
        '
        'btnMMBEstadoBalizaAnt
        '
        Me.btnMMBEstadoBalizaAnt.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnMMBEstadoBalizaAnt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnMMBEstadoBalizaAnt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMMBEstadoBalizaAnt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMMBEstadoBalizaAnt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnMMBEstadoBalizaAnt.Location = New System.Drawing.Point(513, 487)
        Me.btnMMBEstadoBalizaAnt.Name = "btnMMBEstadoBalizaAnt"
        Me.btnMMBEstadoBalizaAnt.Size = New System.Drawing.Size(45, 28)
        Me.btnMMBEstadoBalizaAnt.TabIndex = 3
        Me.btnMMBEstadoBalizaAnt.Text = "<<"
        Me.btnMMBEstadoBalizaAnt.UseVisualStyleBackColor = True
        Me.btnMMBEstadoBalizaAnt.Visible = False
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.lblmmbEstado6)
        Me.GroupBox21.Controls.Add(Me.lblmmbEstado7)
        Me.GroupBox21.Controls.Add(Me.lblmmbEstado1)
        Me.GroupBox21.Controls.Add(Me.lblmmbEstado8)
        Me.GroupBox21.Controls.Add(Me.lblmmbEstado2)
        Me.GroupBox21.Controls.Add(Me.picMMBEstado6)
        Me.GroupBox21.Controls.Add(Me.lblmmbEstado3)
        Me.GroupBox21.Controls.Add(Me.picMMBEstado7)
        Me.GroupBox21.Controls.Add(Me.picMMBEstado1)
        Me.GroupBox21.Controls.Add(Me.picMMBEstado8)
        Me.GroupBox21.Controls.Add(Me.picMMBEstado2)
        Me.GroupBox21.Controls.Add(Me.picMMBEstado3)
        Me.GroupBox21.Controls.Add(Me.lblmmbEstado10)
        Me.GroupBox21.Controls.Add(Me.lblmmbEstado9)
        Me.GroupBox21.Controls.Add(Me.picMMBEstado11)
        Me.GroupBox21.Controls.Add(Me.picMMBEstado5)
        Me.GroupBox21.Controls.Add(Me.picMMBEstado10)
        Me.GroupBox21.Controls.Add(Me.lblmmbEstado4)
        Me.GroupBox21.Controls.Add(Me.picMMBEstado9)
        Me.GroupBox21.Controls.Add(Me.lblmmbEstado11)
        Me.GroupBox21.Controls.Add(Me.lblmmbEstado5)
        Me.GroupBox21.Controls.Add(Me.picMMBEstado4)
        Me.GroupBox21.Location = New System.Drawing.Point(269, 7)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(232, 255)
        Me.GroupBox21.TabIndex = 47
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "   Estado Salida   "
        '
        'lblmmbEstado6
        '
        Me.lblmmbEstado6.AutoSize = True
        Me.lblmmbEstado6.Location = New System.Drawing.Point(34, 104)
        Me.lblmmbEstado6.Name = "lblmmbEstado6"
        Me.lblmmbEstado6.Size = New System.Drawing.Size(20, 13)
        Me.lblmmbEstado6.TabIndex = 21
        Me.lblmmbEstado6.Text = "S5"
        '
        'lblmmbEstado7
        '
        Me.lblmmbEstado7.AutoSize = True
        Me.lblmmbEstado7.Location = New System.Drawing.Point(34, 125)
        Me.lblmmbEstado7.Name = "lblmmbEstado7"
        Me.lblmmbEstado7.Size = New System.Drawing.Size(20, 13)
        Me.lblmmbEstado7.TabIndex = 22
        Me.lblmmbEstado7.Text = "S6"
        '
        'lblmmbEstado1
        '
        Me.lblmmbEstado1.AutoSize = True
        Me.lblmmbEstado1.Location = New System.Drawing.Point(34, 20)
        Me.lblmmbEstado1.Name = "lblmmbEstado1"
        Me.lblmmbEstado1.Size = New System.Drawing.Size(20, 13)
        Me.lblmmbEstado1.TabIndex = 21
        Me.lblmmbEstado1.Text = "S1"
        '
        'lblmmbEstado8
        '
        Me.lblmmbEstado8.AutoSize = True
        Me.lblmmbEstado8.Location = New System.Drawing.Point(34, 146)
        Me.lblmmbEstado8.Name = "lblmmbEstado8"
        Me.lblmmbEstado8.Size = New System.Drawing.Size(20, 13)
        Me.lblmmbEstado8.TabIndex = 23
        Me.lblmmbEstado8.Text = "S7"
        '
        'lblmmbEstado2
        '
        Me.lblmmbEstado2.AutoSize = True
        Me.lblmmbEstado2.Location = New System.Drawing.Point(34, 41)
        Me.lblmmbEstado2.Name = "lblmmbEstado2"
        Me.lblmmbEstado2.Size = New System.Drawing.Size(20, 13)
        Me.lblmmbEstado2.TabIndex = 22
        Me.lblmmbEstado2.Text = "S2"
        '
        'picMMBEstado6
        '
        Me.picMMBEstado6.Image = CType(resources.GetObject("picMMBEstado6.Image"), System.Drawing.Image)
        Me.picMMBEstado6.Location = New System.Drawing.Point(8, 103)
        Me.picMMBEstado6.Name = "picMMBEstado6"
        Me.picMMBEstado6.Size = New System.Drawing.Size(16, 16)
        Me.picMMBEstado6.TabIndex = 37
        Me.picMMBEstado6.TabStop = False
        '
        'lblmmbEstado3
        '
        Me.lblmmbEstado3.AutoSize = True
        Me.lblmmbEstado3.Location = New System.Drawing.Point(34, 62)
        Me.lblmmbEstado3.Name = "lblmmbEstado3"
        Me.lblmmbEstado3.Size = New System.Drawing.Size(20, 13)
        Me.lblmmbEstado3.TabIndex = 23
        Me.lblmmbEstado3.Text = "S3"
        '
        'picMMBEstado7
        '
        Me.picMMBEstado7.Image = CType(resources.GetObject("picMMBEstado7.Image"), System.Drawing.Image)
        Me.picMMBEstado7.Location = New System.Drawing.Point(8, 124)
        Me.picMMBEstado7.Name = "picMMBEstado7"
        Me.picMMBEstado7.Size = New System.Drawing.Size(16, 16)
        Me.picMMBEstado7.TabIndex = 38
        Me.picMMBEstado7.TabStop = False
        '
        'picMMBEstado1
        '
        Me.picMMBEstado1.Image = CType(resources.GetObject("picMMBEstado1.Image"), System.Drawing.Image)
        Me.picMMBEstado1.Location = New System.Drawing.Point(8, 19)
        Me.picMMBEstado1.Name = "picMMBEstado1"
        Me.picMMBEstado1.Size = New System.Drawing.Size(16, 16)
        Me.picMMBEstado1.TabIndex = 37
        Me.picMMBEstado1.TabStop = False
        '
        'picMMBEstado8
        '
        Me.picMMBEstado8.Image = CType(resources.GetObject("picMMBEstado8.Image"), System.Drawing.Image)
        Me.picMMBEstado8.Location = New System.Drawing.Point(8, 145)
        Me.picMMBEstado8.Name = "picMMBEstado8"
        Me.picMMBEstado8.Size = New System.Drawing.Size(16, 16)
        Me.picMMBEstado8.TabIndex = 39
        Me.picMMBEstado8.TabStop = False
        '
        'picMMBEstado2
        '
        Me.picMMBEstado2.Image = CType(resources.GetObject("picMMBEstado2.Image"), System.Drawing.Image)
        Me.picMMBEstado2.Location = New System.Drawing.Point(8, 40)
        Me.picMMBEstado2.Name = "picMMBEstado2"
        Me.picMMBEstado2.Size = New System.Drawing.Size(16, 16)
        Me.picMMBEstado2.TabIndex = 38
        Me.picMMBEstado2.TabStop = False
        '
        'picMMBEstado3
        '
        Me.picMMBEstado3.Image = CType(resources.GetObject("picMMBEstado3.Image"), System.Drawing.Image)
        Me.picMMBEstado3.Location = New System.Drawing.Point(8, 61)
        Me.picMMBEstado3.Name = "picMMBEstado3"
        Me.picMMBEstado3.Size = New System.Drawing.Size(16, 16)
        Me.picMMBEstado3.TabIndex = 39
        Me.picMMBEstado3.TabStop = False
        '
        'lblmmbEstado10
        '
        Me.lblmmbEstado10.AutoSize = True
        Me.lblmmbEstado10.Location = New System.Drawing.Point(34, 188)
        Me.lblmmbEstado10.Name = "lblmmbEstado10"
        Me.lblmmbEstado10.Size = New System.Drawing.Size(20, 13)
        Me.lblmmbEstado10.TabIndex = 40
        Me.lblmmbEstado10.Text = "S9"
        '
        'lblmmbEstado9
        '
        Me.lblmmbEstado9.AutoSize = True
        Me.lblmmbEstado9.Location = New System.Drawing.Point(34, 167)
        Me.lblmmbEstado9.Name = "lblmmbEstado9"
        Me.lblmmbEstado9.Size = New System.Drawing.Size(20, 13)
        Me.lblmmbEstado9.TabIndex = 40
        Me.lblmmbEstado9.Text = "S8"
        '
        'picMMBEstado11
        '
        Me.picMMBEstado11.Image = CType(resources.GetObject("picMMBEstado11.Image"), System.Drawing.Image)
        Me.picMMBEstado11.Location = New System.Drawing.Point(7, 228)
        Me.picMMBEstado11.Name = "picMMBEstado11"
        Me.picMMBEstado11.Size = New System.Drawing.Size(16, 16)
        Me.picMMBEstado11.TabIndex = 43
        Me.picMMBEstado11.TabStop = False
        '
        'picMMBEstado5
        '
        Me.picMMBEstado5.Image = CType(resources.GetObject("picMMBEstado5.Image"), System.Drawing.Image)
        Me.picMMBEstado5.Location = New System.Drawing.Point(7, 208)
        Me.picMMBEstado5.Name = "picMMBEstado5"
        Me.picMMBEstado5.Size = New System.Drawing.Size(16, 16)
        Me.picMMBEstado5.TabIndex = 43
        Me.picMMBEstado5.TabStop = False
        '
        'picMMBEstado10
        '
        Me.picMMBEstado10.Image = CType(resources.GetObject("picMMBEstado10.Image"), System.Drawing.Image)
        Me.picMMBEstado10.Location = New System.Drawing.Point(8, 187)
        Me.picMMBEstado10.Name = "picMMBEstado10"
        Me.picMMBEstado10.Size = New System.Drawing.Size(16, 16)
        Me.picMMBEstado10.TabIndex = 41
        Me.picMMBEstado10.TabStop = False
        '
        'lblmmbEstado4
        '
        Me.lblmmbEstado4.AutoSize = True
        Me.lblmmbEstado4.Location = New System.Drawing.Point(34, 83)
        Me.lblmmbEstado4.Name = "lblmmbEstado4"
        Me.lblmmbEstado4.Size = New System.Drawing.Size(20, 13)
        Me.lblmmbEstado4.TabIndex = 40
        Me.lblmmbEstado4.Text = "S4"
        '
        'picMMBEstado9
        '
        Me.picMMBEstado9.Image = CType(resources.GetObject("picMMBEstado9.Image"), System.Drawing.Image)
        Me.picMMBEstado9.Location = New System.Drawing.Point(8, 166)
        Me.picMMBEstado9.Name = "picMMBEstado9"
        Me.picMMBEstado9.Size = New System.Drawing.Size(16, 16)
        Me.picMMBEstado9.TabIndex = 41
        Me.picMMBEstado9.TabStop = False
        '
        'lblmmbEstado11
        '
        Me.lblmmbEstado11.AutoSize = True
        Me.lblmmbEstado11.Location = New System.Drawing.Point(33, 229)
        Me.lblmmbEstado11.Name = "lblmmbEstado11"
        Me.lblmmbEstado11.Size = New System.Drawing.Size(75, 13)
        Me.lblmmbEstado11.TabIndex = 42
        Me.lblmmbEstado11.Text = "Estado Noche"
        '
        'lblmmbEstado5
        '
        Me.lblmmbEstado5.AutoSize = True
        Me.lblmmbEstado5.Location = New System.Drawing.Point(33, 209)
        Me.lblmmbEstado5.Name = "lblmmbEstado5"
        Me.lblmmbEstado5.Size = New System.Drawing.Size(117, 13)
        Me.lblmmbEstado5.TabIndex = 42
        Me.lblmmbEstado5.Text = "Estado Salida Potencia"
        '
        'picMMBEstado4
        '
        Me.picMMBEstado4.Image = CType(resources.GetObject("picMMBEstado4.Image"), System.Drawing.Image)
        Me.picMMBEstado4.Location = New System.Drawing.Point(8, 82)
        Me.picMMBEstado4.Name = "picMMBEstado4"
        Me.picMMBEstado4.Size = New System.Drawing.Size(16, 16)
        Me.picMMBEstado4.TabIndex = 41
        Me.picMMBEstado4.TabStop = False
        '
        'txtMMBEstadoNombre
        '
        Me.txtMMBEstadoNombre.Location = New System.Drawing.Point(48, 13)
        Me.txtMMBEstadoNombre.Name = "txtMMBEstadoNombre"
        Me.txtMMBEstadoNombre.Size = New System.Drawing.Size(154, 20)
        Me.txtMMBEstadoNombre.TabIndex = 4
        '
        'txtMMBEstadoLongitud
        '
        Me.txtMMBEstadoLongitud.Location = New System.Drawing.Point(195, 72)
        Me.txtMMBEstadoLongitud.Name = "txtMMBEstadoLongitud"
        Me.txtMMBEstadoLongitud.ReadOnly = True
        Me.txtMMBEstadoLongitud.Size = New System.Drawing.Size(66, 20)
        Me.txtMMBEstadoLongitud.TabIndex = 41
        '
        'btnmmbEstadoInterrogacion
        '
        Me.btnmmbEstadoInterrogacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnmmbEstadoInterrogacion.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnmmbEstadoInterrogacion.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnmmbEstadoInterrogacion.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnmmbEstadoInterrogacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnmmbEstadoInterrogacion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnmmbEstadoInterrogacion.Location = New System.Drawing.Point(890, 652)
        Me.btnmmbEstadoInterrogacion.Name = "btnmmbEstadoInterrogacion"
        Me.btnmmbEstadoInterrogacion.Size = New System.Drawing.Size(144, 28)
        Me.btnmmbEstadoInterrogacion.TabIndex = 5
        Me.btnmmbEstadoInterrogacion.Text = "Interrogación masiva"
        Me.btnmmbEstadoInterrogacion.UseVisualStyleBackColor = True
        '
        'chkmmbEstadoConexionRS232
        '
        Me.chkmmbEstadoConexionRS232.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkmmbEstadoConexionRS232.Location = New System.Drawing.Point(821, 538)
        Me.chkmmbEstadoConexionRS232.Name = "chkmmbEstadoConexionRS232"
        Me.chkmmbEstadoConexionRS232.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkmmbEstadoConexionRS232.Size = New System.Drawing.Size(210, 17)
        Me.chkmmbEstadoConexionRS232.TabIndex = 40
        Me.chkmmbEstadoConexionRS232.Text = "Conexión directa RS232"
        Me.chkmmbEstadoConexionRS232.UseVisualStyleBackColor = True
        '
        'cmbMMBEstadoRegistroBalizas
        '
        Me.cmbMMBEstadoRegistroBalizas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMMBEstadoRegistroBalizas.FormattingEnabled = True
        Me.cmbMMBEstadoRegistroBalizas.Location = New System.Drawing.Point(108, 543)
        Me.cmbMMBEstadoRegistroBalizas.Name = "cmbMMBEstadoRegistroBalizas"
        Me.cmbMMBEstadoRegistroBalizas.Size = New System.Drawing.Size(153, 21)
        Me.cmbMMBEstadoRegistroBalizas.TabIndex = 6
        '
        'chkmmbEstadoActualizacionAuto
        '
        Me.chkmmbEstadoActualizacionAuto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkmmbEstadoActualizacionAuto.Location = New System.Drawing.Point(821, 561)
        Me.chkmmbEstadoActualizacionAuto.Name = "chkmmbEstadoActualizacionAuto"
        Me.chkmmbEstadoActualizacionAuto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkmmbEstadoActualizacionAuto.Size = New System.Drawing.Size(210, 17)
        Me.chkmmbEstadoActualizacionAuto.TabIndex = 40
        Me.chkmmbEstadoActualizacionAuto.Text = "Actualización automática"
        Me.chkmmbEstadoActualizacionAuto.UseVisualStyleBackColor = True
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Location = New System.Drawing.Point(7, 44)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(40, 13)
        Me.Label214.TabIndex = 9
        Me.Label214.Text = "Fecha:"
        '
        'btnVerEstadoMemoriaBal_MMB02
        '
        Me.btnVerEstadoMemoriaBal_MMB02.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVerEstadoMemoriaBal_MMB02.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnVerEstadoMemoriaBal_MMB02.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnVerEstadoMemoriaBal_MMB02.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnVerEstadoMemoriaBal_MMB02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVerEstadoMemoriaBal_MMB02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnVerEstadoMemoriaBal_MMB02.Location = New System.Drawing.Point(890, 621)
        Me.btnVerEstadoMemoriaBal_MMB02.Name = "btnVerEstadoMemoriaBal_MMB02"
        Me.btnVerEstadoMemoriaBal_MMB02.Size = New System.Drawing.Size(144, 28)
        Me.btnVerEstadoMemoriaBal_MMB02.TabIndex = 39
        Me.btnVerEstadoMemoriaBal_MMB02.Text = "Ver Estado en Coordinador"
        Me.btnVerEstadoMemoriaBal_MMB02.UseVisualStyleBackColor = True
        '
        'txtMMBEstadoFecha
        '
        Me.txtMMBEstadoFecha.Location = New System.Drawing.Point(48, 39)
        Me.txtMMBEstadoFecha.Name = "txtMMBEstadoFecha"
        Me.txtMMBEstadoFecha.ReadOnly = True
        Me.txtMMBEstadoFecha.Size = New System.Drawing.Size(154, 20)
        Me.txtMMBEstadoFecha.TabIndex = 10
        '
        'btnVerEstadoBaliza_MMB02
        '
        Me.btnVerEstadoBaliza_MMB02.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVerEstadoBaliza_MMB02.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnVerEstadoBaliza_MMB02.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnVerEstadoBaliza_MMB02.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnVerEstadoBaliza_MMB02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVerEstadoBaliza_MMB02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnVerEstadoBaliza_MMB02.Location = New System.Drawing.Point(890, 590)
        Me.btnVerEstadoBaliza_MMB02.Name = "btnVerEstadoBaliza_MMB02"
        Me.btnVerEstadoBaliza_MMB02.Size = New System.Drawing.Size(144, 28)
        Me.btnVerEstadoBaliza_MMB02.TabIndex = 38
        Me.btnVerEstadoBaliza_MMB02.Text = "Ver Estado"
        Me.btnVerEstadoBaliza_MMB02.UseVisualStyleBackColor = True
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Location = New System.Drawing.Point(7, 518)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(112, 13)
        Me.Label212.TabIndex = 13
        Me.Label212.Text = "Estado comunicación:"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.picMMBAlarma28)
        Me.GroupBox14.Controls.Add(Me.lblMMBAlarma8)
        Me.GroupBox14.Controls.Add(Me.lblMMBAlarma28)
        Me.GroupBox14.Controls.Add(Me.picMMBAlarma27)
        Me.GroupBox14.Controls.Add(Me.lblMMBAlarma27)
        Me.GroupBox14.Controls.Add(Me.lblMMBAlarma29)
        Me.GroupBox14.Controls.Add(Me.picMMBAlarma29)
        Me.GroupBox14.Controls.Add(Me.lblMMBAlarma7)
        Me.GroupBox14.Controls.Add(Me.picMMBAlarma7)
        Me.GroupBox14.Controls.Add(Me.picMMBAlarma8)
        Me.GroupBox14.Controls.Add(Me.picMMBAlarma6)
        Me.GroupBox14.Controls.Add(Me.picMMBAlarma5)
        Me.GroupBox14.Controls.Add(Me.picMMBAlarma4)
        Me.GroupBox14.Controls.Add(Me.picMMBAlarma3)
        Me.GroupBox14.Controls.Add(Me.picMMBAlarma2)
        Me.GroupBox14.Controls.Add(Me.picMMBAlarma1)
        Me.GroupBox14.Controls.Add(Me.lblMMBAlarma6)
        Me.GroupBox14.Controls.Add(Me.lblMMBAlarma5)
        Me.GroupBox14.Controls.Add(Me.lblMMBAlarma4)
        Me.GroupBox14.Controls.Add(Me.lblMMBAlarma3)
        Me.GroupBox14.Controls.Add(Me.picMMBAlarma26)
        Me.GroupBox14.Controls.Add(Me.lblMMBAlarma2)
        Me.GroupBox14.Controls.Add(Me.lblMMBAlarma1)
        Me.GroupBox14.Controls.Add(Me.picMMBAlarma25)
        Me.GroupBox14.Controls.Add(Me.lblMMBAlarma25)
        Me.GroupBox14.Controls.Add(Me.lblMMBAlarma26)
        Me.GroupBox14.Location = New System.Drawing.Point(269, 274)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(232, 316)
        Me.GroupBox14.TabIndex = 37
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "   Estado Alarmas   "
        '
        'picMMBAlarma28
        '
        Me.picMMBAlarma28.Image = CType(resources.GetObject("picMMBAlarma28.Image"), System.Drawing.Image)
        Me.picMMBAlarma28.Location = New System.Drawing.Point(8, 269)
        Me.picMMBAlarma28.Name = "picMMBAlarma28"
        Me.picMMBAlarma28.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma28.TabIndex = 63
        Me.picMMBAlarma28.TabStop = False
        '
        'lblMMBAlarma8
        '
        Me.lblMMBAlarma8.AutoSize = True
        Me.lblMMBAlarma8.Location = New System.Drawing.Point(29, 180)
        Me.lblMMBAlarma8.Name = "lblMMBAlarma8"
        Me.lblMMBAlarma8.Size = New System.Drawing.Size(20, 13)
        Me.lblMMBAlarma8.TabIndex = 14
        Me.lblMMBAlarma8.Text = "A6"
        '
        'lblMMBAlarma28
        '
        Me.lblMMBAlarma28.AutoSize = True
        Me.lblMMBAlarma28.Location = New System.Drawing.Point(32, 270)
        Me.lblMMBAlarma28.Name = "lblMMBAlarma28"
        Me.lblMMBAlarma28.Size = New System.Drawing.Size(171, 13)
        Me.lblMMBAlarma28.TabIndex = 62
        Me.lblMMBAlarma28.Text = "Alarma bajo consumo baliza noche"
        '
        'picMMBAlarma27
        '
        Me.picMMBAlarma27.Image = CType(resources.GetObject("picMMBAlarma27.Image"), System.Drawing.Image)
        Me.picMMBAlarma27.Location = New System.Drawing.Point(8, 247)
        Me.picMMBAlarma27.Name = "picMMBAlarma27"
        Me.picMMBAlarma27.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma27.TabIndex = 61
        Me.picMMBAlarma27.TabStop = False
        '
        'lblMMBAlarma27
        '
        Me.lblMMBAlarma27.AutoSize = True
        Me.lblMMBAlarma27.Location = New System.Drawing.Point(32, 248)
        Me.lblMMBAlarma27.Name = "lblMMBAlarma27"
        Me.lblMMBAlarma27.Size = New System.Drawing.Size(91, 13)
        Me.lblMMBAlarma27.TabIndex = 60
        Me.lblMMBAlarma27.Text = "Alarma fallo baliza"
        '
        'lblMMBAlarma29
        '
        Me.lblMMBAlarma29.AutoSize = True
        Me.lblMMBAlarma29.Location = New System.Drawing.Point(32, 292)
        Me.lblMMBAlarma29.Name = "lblMMBAlarma29"
        Me.lblMMBAlarma29.Size = New System.Drawing.Size(138, 13)
        Me.lblMMBAlarma29.TabIndex = 59
        Me.lblMMBAlarma29.Text = "Alarma comunicación MF12"
        '
        'picMMBAlarma29
        '
        Me.picMMBAlarma29.Image = CType(resources.GetObject("picMMBAlarma29.Image"), System.Drawing.Image)
        Me.picMMBAlarma29.Location = New System.Drawing.Point(8, 291)
        Me.picMMBAlarma29.Name = "picMMBAlarma29"
        Me.picMMBAlarma29.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma29.TabIndex = 58
        Me.picMMBAlarma29.TabStop = False
        '
        'lblMMBAlarma7
        '
        Me.lblMMBAlarma7.AutoSize = True
        Me.lblMMBAlarma7.Location = New System.Drawing.Point(31, 159)
        Me.lblMMBAlarma7.Name = "lblMMBAlarma7"
        Me.lblMMBAlarma7.Size = New System.Drawing.Size(20, 13)
        Me.lblMMBAlarma7.TabIndex = 57
        Me.lblMMBAlarma7.Text = "A5"
        '
        'picMMBAlarma7
        '
        Me.picMMBAlarma7.Image = CType(resources.GetObject("picMMBAlarma7.Image"), System.Drawing.Image)
        Me.picMMBAlarma7.Location = New System.Drawing.Point(7, 158)
        Me.picMMBAlarma7.Name = "picMMBAlarma7"
        Me.picMMBAlarma7.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma7.TabIndex = 30
        Me.picMMBAlarma7.TabStop = False
        '
        'picMMBAlarma8
        '
        Me.picMMBAlarma8.Image = CType(resources.GetObject("picMMBAlarma8.Image"), System.Drawing.Image)
        Me.picMMBAlarma8.Location = New System.Drawing.Point(7, 180)
        Me.picMMBAlarma8.Name = "picMMBAlarma8"
        Me.picMMBAlarma8.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma8.TabIndex = 31
        Me.picMMBAlarma8.TabStop = False
        '
        'picMMBAlarma6
        '
        Me.picMMBAlarma6.Image = CType(resources.GetObject("picMMBAlarma6.Image"), System.Drawing.Image)
        Me.picMMBAlarma6.Location = New System.Drawing.Point(7, 136)
        Me.picMMBAlarma6.Name = "picMMBAlarma6"
        Me.picMMBAlarma6.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma6.TabIndex = 29
        Me.picMMBAlarma6.TabStop = False
        '
        'picMMBAlarma5
        '
        Me.picMMBAlarma5.Image = CType(resources.GetObject("picMMBAlarma5.Image"), System.Drawing.Image)
        Me.picMMBAlarma5.Location = New System.Drawing.Point(7, 114)
        Me.picMMBAlarma5.Name = "picMMBAlarma5"
        Me.picMMBAlarma5.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma5.TabIndex = 28
        Me.picMMBAlarma5.TabStop = False
        '
        'picMMBAlarma4
        '
        Me.picMMBAlarma4.Image = CType(resources.GetObject("picMMBAlarma4.Image"), System.Drawing.Image)
        Me.picMMBAlarma4.Location = New System.Drawing.Point(8, 92)
        Me.picMMBAlarma4.Name = "picMMBAlarma4"
        Me.picMMBAlarma4.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma4.TabIndex = 27
        Me.picMMBAlarma4.TabStop = False
        '
        'picMMBAlarma3
        '
        Me.picMMBAlarma3.Image = CType(resources.GetObject("picMMBAlarma3.Image"), System.Drawing.Image)
        Me.picMMBAlarma3.Location = New System.Drawing.Point(8, 70)
        Me.picMMBAlarma3.Name = "picMMBAlarma3"
        Me.picMMBAlarma3.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma3.TabIndex = 26
        Me.picMMBAlarma3.TabStop = False
        '
        'picMMBAlarma2
        '
        Me.picMMBAlarma2.Image = CType(resources.GetObject("picMMBAlarma2.Image"), System.Drawing.Image)
        Me.picMMBAlarma2.Location = New System.Drawing.Point(8, 48)
        Me.picMMBAlarma2.Name = "picMMBAlarma2"
        Me.picMMBAlarma2.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma2.TabIndex = 25
        Me.picMMBAlarma2.TabStop = False
        '
        'picMMBAlarma1
        '
        Me.picMMBAlarma1.Image = CType(resources.GetObject("picMMBAlarma1.Image"), System.Drawing.Image)
        Me.picMMBAlarma1.Location = New System.Drawing.Point(8, 26)
        Me.picMMBAlarma1.Name = "picMMBAlarma1"
        Me.picMMBAlarma1.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma1.TabIndex = 24
        Me.picMMBAlarma1.TabStop = False
        '
        'lblMMBAlarma6
        '
        Me.lblMMBAlarma6.AutoSize = True
        Me.lblMMBAlarma6.Location = New System.Drawing.Point(31, 137)
        Me.lblMMBAlarma6.Name = "lblMMBAlarma6"
        Me.lblMMBAlarma6.Size = New System.Drawing.Size(20, 13)
        Me.lblMMBAlarma6.TabIndex = 13
        Me.lblMMBAlarma6.Text = "A4"
        '
        'lblMMBAlarma5
        '
        Me.lblMMBAlarma5.AutoSize = True
        Me.lblMMBAlarma5.Location = New System.Drawing.Point(31, 115)
        Me.lblMMBAlarma5.Name = "lblMMBAlarma5"
        Me.lblMMBAlarma5.Size = New System.Drawing.Size(20, 13)
        Me.lblMMBAlarma5.TabIndex = 12
        Me.lblMMBAlarma5.Text = "A3"
        '
        'lblMMBAlarma4
        '
        Me.lblMMBAlarma4.AutoSize = True
        Me.lblMMBAlarma4.Location = New System.Drawing.Point(32, 93)
        Me.lblMMBAlarma4.Name = "lblMMBAlarma4"
        Me.lblMMBAlarma4.Size = New System.Drawing.Size(20, 13)
        Me.lblMMBAlarma4.TabIndex = 11
        Me.lblMMBAlarma4.Text = "A2"
        '
        'lblMMBAlarma3
        '
        Me.lblMMBAlarma3.AutoSize = True
        Me.lblMMBAlarma3.Location = New System.Drawing.Point(32, 71)
        Me.lblMMBAlarma3.Name = "lblMMBAlarma3"
        Me.lblMMBAlarma3.Size = New System.Drawing.Size(20, 13)
        Me.lblMMBAlarma3.TabIndex = 10
        Me.lblMMBAlarma3.Text = "A1"
        '
        'picMMBAlarma26
        '
        Me.picMMBAlarma26.Image = CType(resources.GetObject("picMMBAlarma26.Image"), System.Drawing.Image)
        Me.picMMBAlarma26.Location = New System.Drawing.Point(8, 225)
        Me.picMMBAlarma26.Name = "picMMBAlarma26"
        Me.picMMBAlarma26.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma26.TabIndex = 27
        Me.picMMBAlarma26.TabStop = False
        '
        'lblMMBAlarma2
        '
        Me.lblMMBAlarma2.AutoSize = True
        Me.lblMMBAlarma2.Location = New System.Drawing.Point(32, 49)
        Me.lblMMBAlarma2.Name = "lblMMBAlarma2"
        Me.lblMMBAlarma2.Size = New System.Drawing.Size(101, 13)
        Me.lblMMBAlarma2.TabIndex = 9
        Me.lblMMBAlarma2.Text = "Alarma Batería Baja"
        '
        'lblMMBAlarma1
        '
        Me.lblMMBAlarma1.AutoSize = True
        Me.lblMMBAlarma1.Enabled = False
        Me.lblMMBAlarma1.Location = New System.Drawing.Point(32, 27)
        Me.lblMMBAlarma1.Name = "lblMMBAlarma1"
        Me.lblMMBAlarma1.Size = New System.Drawing.Size(114, 13)
        Me.lblMMBAlarma1.TabIndex = 8
        Me.lblMMBAlarma1.Text = "Alarma Rotura Cadena"
        '
        'picMMBAlarma25
        '
        Me.picMMBAlarma25.Image = CType(resources.GetObject("picMMBAlarma25.Image"), System.Drawing.Image)
        Me.picMMBAlarma25.Location = New System.Drawing.Point(8, 202)
        Me.picMMBAlarma25.Name = "picMMBAlarma25"
        Me.picMMBAlarma25.Size = New System.Drawing.Size(16, 16)
        Me.picMMBAlarma25.TabIndex = 26
        Me.picMMBAlarma25.TabStop = False
        '
        'lblMMBAlarma25
        '
        Me.lblMMBAlarma25.AutoSize = True
        Me.lblMMBAlarma25.Location = New System.Drawing.Point(32, 202)
        Me.lblMMBAlarma25.Name = "lblMMBAlarma25"
        Me.lblMMBAlarma25.Size = New System.Drawing.Size(143, 13)
        Me.lblMMBAlarma25.TabIndex = 10
        Me.lblMMBAlarma25.Text = "Alarma temperatura excesiva"
        '
        'lblMMBAlarma26
        '
        Me.lblMMBAlarma26.AutoSize = True
        Me.lblMMBAlarma26.Location = New System.Drawing.Point(32, 226)
        Me.lblMMBAlarma26.Name = "lblMMBAlarma26"
        Me.lblMMBAlarma26.Size = New System.Drawing.Size(141, 13)
        Me.lblMMBAlarma26.TabIndex = 11
        Me.lblMMBAlarma26.Text = "Alarma sobreconsumo baliza"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Location = New System.Drawing.Point(6, 546)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(79, 13)
        Me.Label216.TabIndex = 13
        Me.Label216.Text = "Ver estado de :"
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Location = New System.Drawing.Point(7, 406)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(125, 13)
        Me.Label296.TabIndex = 35
        Me.Label296.Text = "I panel solar acumulada :"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Location = New System.Drawing.Point(7, 72)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(92, 13)
        Me.Label211.TabIndex = 15
        Me.Label211.Text = "Latitud - Longitud:"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Location = New System.Drawing.Point(7, 377)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(128, 13)
        Me.Label201.TabIndex = 35
        Me.Label201.Text = "I panel solar instantánea :"
        '
        'txtMMBEstadoLatitud
        '
        Me.txtMMBEstadoLatitud.Location = New System.Drawing.Point(119, 72)
        Me.txtMMBEstadoLatitud.Name = "txtMMBEstadoLatitud"
        Me.txtMMBEstadoLatitud.ReadOnly = True
        Me.txtMMBEstadoLatitud.Size = New System.Drawing.Size(66, 20)
        Me.txtMMBEstadoLatitud.TabIndex = 16
        '
        'txtMMBEstadoRPMGiro1
        '
        Me.txtMMBEstadoRPMGiro1.Location = New System.Drawing.Point(108, 484)
        Me.txtMMBEstadoRPMGiro1.Name = "txtMMBEstadoRPMGiro1"
        Me.txtMMBEstadoRPMGiro1.ReadOnly = True
        Me.txtMMBEstadoRPMGiro1.Size = New System.Drawing.Size(75, 20)
        Me.txtMMBEstadoRPMGiro1.TabIndex = 34
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Location = New System.Drawing.Point(7, 100)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(103, 13)
        Me.Label210.TabIndex = 17
        Me.Label210.Text = "Número de satélites:"
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Location = New System.Drawing.Point(7, 487)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(57, 13)
        Me.Label202.TabIndex = 33
        Me.Label202.Text = "RPM giro :"
        '
        'txtMMBEstadoNumSatelites
        '
        Me.txtMMBEstadoNumSatelites.Location = New System.Drawing.Point(119, 97)
        Me.txtMMBEstadoNumSatelites.Name = "txtMMBEstadoNumSatelites"
        Me.txtMMBEstadoNumSatelites.ReadOnly = True
        Me.txtMMBEstadoNumSatelites.Size = New System.Drawing.Size(90, 20)
        Me.txtMMBEstadoNumSatelites.TabIndex = 18
        '
        'txtMMBEstadoTemp
        '
        Me.txtMMBEstadoTemp.Location = New System.Drawing.Point(205, 39)
        Me.txtMMBEstadoTemp.Name = "txtMMBEstadoTemp"
        Me.txtMMBEstadoTemp.ReadOnly = True
        Me.txtMMBEstadoTemp.Size = New System.Drawing.Size(57, 20)
        Me.txtMMBEstadoTemp.TabIndex = 32
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Location = New System.Drawing.Point(7, 128)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(40, 13)
        Me.Label209.TabIndex = 19
        Me.Label209.Text = "QGPS:"
        '
        'txtMMBEntradaAnalogica6
        '
        Me.txtMMBEntradaAnalogica6.Location = New System.Drawing.Point(149, 345)
        Me.txtMMBEntradaAnalogica6.Name = "txtMMBEntradaAnalogica6"
        Me.txtMMBEntradaAnalogica6.ReadOnly = True
        Me.txtMMBEntradaAnalogica6.Size = New System.Drawing.Size(60, 20)
        Me.txtMMBEntradaAnalogica6.TabIndex = 30
        '
        'txtMMBEstadoQGPS
        '
        Me.txtMMBEstadoQGPS.Location = New System.Drawing.Point(119, 125)
        Me.txtMMBEstadoQGPS.Name = "txtMMBEstadoQGPS"
        Me.txtMMBEstadoQGPS.ReadOnly = True
        Me.txtMMBEstadoQGPS.Size = New System.Drawing.Size(90, 20)
        Me.txtMMBEstadoQGPS.TabIndex = 20
        '
        'txtMMBEntradaAnalogica5
        '
        Me.txtMMBEntradaAnalogica5.Location = New System.Drawing.Point(149, 317)
        Me.txtMMBEntradaAnalogica5.Name = "txtMMBEntradaAnalogica5"
        Me.txtMMBEntradaAnalogica5.ReadOnly = True
        Me.txtMMBEntradaAnalogica5.Size = New System.Drawing.Size(60, 20)
        Me.txtMMBEntradaAnalogica5.TabIndex = 30
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Location = New System.Drawing.Point(7, 156)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(54, 13)
        Me.Label208.TabIndex = 21
        Me.Label208.Text = "Distancia:"
        '
        'txtMMBEntradaAnalogica4
        '
        Me.txtMMBEntradaAnalogica4.Location = New System.Drawing.Point(149, 290)
        Me.txtMMBEntradaAnalogica4.Name = "txtMMBEntradaAnalogica4"
        Me.txtMMBEntradaAnalogica4.ReadOnly = True
        Me.txtMMBEntradaAnalogica4.Size = New System.Drawing.Size(60, 20)
        Me.txtMMBEntradaAnalogica4.TabIndex = 30
        '
        'txtMMBEstadoDistancia
        '
        Me.txtMMBEstadoDistancia.Location = New System.Drawing.Point(119, 153)
        Me.txtMMBEstadoDistancia.Name = "txtMMBEstadoDistancia"
        Me.txtMMBEstadoDistancia.ReadOnly = True
        Me.txtMMBEstadoDistancia.Size = New System.Drawing.Size(90, 20)
        Me.txtMMBEstadoDistancia.TabIndex = 22
        '
        'txtMMBEntradaAnalogica3
        '
        Me.txtMMBEntradaAnalogica3.Location = New System.Drawing.Point(149, 264)
        Me.txtMMBEntradaAnalogica3.Name = "txtMMBEntradaAnalogica3"
        Me.txtMMBEntradaAnalogica3.ReadOnly = True
        Me.txtMMBEntradaAnalogica3.Size = New System.Drawing.Size(60, 20)
        Me.txtMMBEntradaAnalogica3.TabIndex = 30
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Location = New System.Drawing.Point(7, 184)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(86, 13)
        Me.Label207.TabIndex = 23
        Me.Label207.Text = "Tensión Batería:"
        '
        'txtMMBEntradaAnalogica2
        '
        Me.txtMMBEntradaAnalogica2.Location = New System.Drawing.Point(149, 236)
        Me.txtMMBEntradaAnalogica2.Name = "txtMMBEntradaAnalogica2"
        Me.txtMMBEntradaAnalogica2.ReadOnly = True
        Me.txtMMBEntradaAnalogica2.Size = New System.Drawing.Size(60, 20)
        Me.txtMMBEntradaAnalogica2.TabIndex = 30
        '
        'txtMMBEstadoTension
        '
        Me.txtMMBEstadoTension.Location = New System.Drawing.Point(119, 181)
        Me.txtMMBEstadoTension.Name = "txtMMBEstadoTension"
        Me.txtMMBEstadoTension.ReadOnly = True
        Me.txtMMBEstadoTension.Size = New System.Drawing.Size(90, 20)
        Me.txtMMBEstadoTension.TabIndex = 24
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Location = New System.Drawing.Point(7, 348)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(105, 13)
        Me.Label295.TabIndex = 29
        Me.Label295.Text = "Entrada analógica 6:"
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Location = New System.Drawing.Point(7, 433)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(90, 13)
        Me.Label206.TabIndex = 25
        Me.Label206.Text = "Sensor potencia :"
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Location = New System.Drawing.Point(7, 293)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(105, 13)
        Me.Label218.TabIndex = 29
        Me.Label218.Text = "Entrada analógica 4:"
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Location = New System.Drawing.Point(7, 460)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(85, 13)
        Me.Label314.TabIndex = 25
        Me.Label314.Text = "Corriente baliza :"
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Location = New System.Drawing.Point(7, 320)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(105, 13)
        Me.Label294.TabIndex = 27
        Me.Label294.Text = "Entrada analógica 5:"
        '
        'txtMMBEstadoCorrienteSensor
        '
        Me.txtMMBEstadoCorrienteSensor.Location = New System.Drawing.Point(108, 430)
        Me.txtMMBEstadoCorrienteSensor.Name = "txtMMBEstadoCorrienteSensor"
        Me.txtMMBEstadoCorrienteSensor.ReadOnly = True
        Me.txtMMBEstadoCorrienteSensor.Size = New System.Drawing.Size(153, 20)
        Me.txtMMBEstadoCorrienteSensor.TabIndex = 26
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Location = New System.Drawing.Point(7, 240)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(105, 13)
        Me.Label204.TabIndex = 29
        Me.Label204.Text = "Entrada analógica 2:"
        '
        'txtMMBEstadoCorrientebaliza
        '
        Me.txtMMBEstadoCorrientebaliza.Location = New System.Drawing.Point(108, 457)
        Me.txtMMBEstadoCorrientebaliza.Name = "txtMMBEstadoCorrientebaliza"
        Me.txtMMBEstadoCorrientebaliza.ReadOnly = True
        Me.txtMMBEstadoCorrientebaliza.Size = New System.Drawing.Size(153, 20)
        Me.txtMMBEstadoCorrientebaliza.TabIndex = 26
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(7, 268)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(105, 13)
        Me.Label73.TabIndex = 27
        Me.Label73.Text = "Entrada analógica 3:"
        '
        'txtmmbEstadoCPSolarAcumulada
        '
        Me.txtmmbEstadoCPSolarAcumulada.Location = New System.Drawing.Point(149, 403)
        Me.txtmmbEstadoCPSolarAcumulada.Name = "txtmmbEstadoCPSolarAcumulada"
        Me.txtmmbEstadoCPSolarAcumulada.ReadOnly = True
        Me.txtmmbEstadoCPSolarAcumulada.Size = New System.Drawing.Size(113, 20)
        Me.txtmmbEstadoCPSolarAcumulada.TabIndex = 26
        '
        'txtMMBEntradaAnalogica1
        '
        Me.txtMMBEntradaAnalogica1.Location = New System.Drawing.Point(149, 209)
        Me.txtMMBEntradaAnalogica1.Name = "txtMMBEntradaAnalogica1"
        Me.txtMMBEntradaAnalogica1.ReadOnly = True
        Me.txtMMBEntradaAnalogica1.Size = New System.Drawing.Size(60, 20)
        Me.txtMMBEntradaAnalogica1.TabIndex = 28
        '
        'txtmmbEstadoCPSolarInstantanea
        '
        Me.txtmmbEstadoCPSolarInstantanea.Location = New System.Drawing.Point(149, 374)
        Me.txtmmbEstadoCPSolarInstantanea.Name = "txtmmbEstadoCPSolarInstantanea"
        Me.txtmmbEstadoCPSolarInstantanea.ReadOnly = True
        Me.txtmmbEstadoCPSolarInstantanea.Size = New System.Drawing.Size(113, 20)
        Me.txtmmbEstadoCPSolarInstantanea.TabIndex = 26
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Location = New System.Drawing.Point(7, 212)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(105, 13)
        Me.Label205.TabIndex = 27
        Me.Label205.Text = "Entrada analógica 1:"
        '
        'tabResumenMMB02
        '
        Me.tabResumenMMB02.BackColor = System.Drawing.Color.LightSteelBlue
        Me.tabResumenMMB02.Controls.Add(Me.Panel24)
    End Sub

End Class
