Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Me.cmbmmbOpcionesEx7.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbOpcionesEx7.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbOpcionesEx7.Name = "cmbmmbOpcionesEx7"
        Me.cmbmmbOpcionesEx7.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbOpcionesEx7.TabIndex = 117
        '
        'lblmmbOpcionesEx7
        '
        Me.lblmmbOpcionesEx7.AutoSize = True
        Me.lblmmbOpcionesEx7.Location = New System.Drawing.Point(6, 17)
        Me.lblmmbOpcionesEx7.Name = "lblmmbOpcionesEx7"
        Me.lblmmbOpcionesEx7.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbOpcionesEx7.TabIndex = 116
        Me.lblmmbOpcionesEx7.Text = "Opciones :"
        '
        'lblmmbDescripcionEx7
        '
        Me.lblmmbDescripcionEx7.AutoSize = True
        Me.lblmmbDescripcionEx7.Location = New System.Drawing.Point(6, 49)
        Me.lblmmbDescripcionEx7.Name = "lblmmbDescripcionEx7"
        Me.lblmmbDescripcionEx7.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionEx7.TabIndex = 115
        Me.lblmmbDescripcionEx7.Text = "Descripción :"
        '
        'txtmmbDescripcionEx7
        '
        Me.txtmmbDescripcionEx7.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionEx7.MaxLength = 14
        Me.txtmmbDescripcionEx7.Name = "txtmmbDescripcionEx7"
        Me.txtmmbDescripcionEx7.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionEx7.TabIndex = 114
        '
        'txtmmbTmpEx7
        '
        Me.txtmmbTmpEx7.Location = New System.Drawing.Point(302, 24)
        Me.txtmmbTmpEx7.Mask = "999,9"
        Me.txtmmbTmpEx7.Name = "txtmmbTmpEx7"
        Me.txtmmbTmpEx7.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpEx7.TabIndex = 101
        Me.txtmmbTmpEx7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbTmpEx7seg
        '
        Me.lblmmbTmpEx7seg.AutoSize = True
        Me.lblmmbTmpEx7seg.Location = New System.Drawing.Point(296, 49)
        Me.lblmmbTmpEx7seg.Name = "lblmmbTmpEx7seg"
        Me.lblmmbTmpEx7seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpEx7seg.TabIndex = 97
        Me.lblmmbTmpEx7seg.Text = "(XXX,X seg)"
        '
        'lblmmbTmpEx7
        '
        Me.lblmmbTmpEx7.AutoSize = True
        Me.lblmmbTmpEx7.Location = New System.Drawing.Point(284, 10)
        Me.lblmmbTmpEx7.Name = "lblmmbTmpEx7"
        Me.lblmmbTmpEx7.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpEx7.TabIndex = 97
        Me.lblmmbTmpEx7.Text = "Tmp Activación"
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.rbnmmbEstadoEx7)
        Me.Panel19.Controls.Add(Me.rbnmmbAlarmaEx7)
        Me.Panel19.Location = New System.Drawing.Point(203, 3)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(80, 63)
        Me.Panel19.TabIndex = 0
        '
        'rbnmmbEstadoEx7
        '
        Me.rbnmmbEstadoEx7.AutoSize = True
        Me.rbnmmbEstadoEx7.Location = New System.Drawing.Point(11, 35)
        Me.rbnmmbEstadoEx7.Name = "rbnmmbEstadoEx7"
        Me.rbnmmbEstadoEx7.Size = New System.Drawing.Size(58, 17)
        Me.rbnmmbEstadoEx7.TabIndex = 0
        Me.rbnmmbEstadoEx7.TabStop = True
        Me.rbnmmbEstadoEx7.Text = "Estado"
        Me.rbnmmbEstadoEx7.UseVisualStyleBackColor = True
        '
        'rbnmmbAlarmaEx7
        '
        Me.rbnmmbAlarmaEx7.AutoSize = True
        Me.rbnmmbAlarmaEx7.Location = New System.Drawing.Point(11, 12)
        Me.rbnmmbAlarmaEx7.Name = "rbnmmbAlarmaEx7"
        Me.rbnmmbAlarmaEx7.Size = New System.Drawing.Size(57, 17)
        Me.rbnmmbAlarmaEx7.TabIndex = 0
        Me.rbnmmbAlarmaEx7.TabStop = True
        Me.rbnmmbAlarmaEx7.Text = "Alarma"
        Me.rbnmmbAlarmaEx7.UseVisualStyleBackColor = True
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.cmbmmbOpcionesEx8)
        Me.TabPage15.Controls.Add(Me.lblmmbOpcionesEx8)
        Me.TabPage15.Controls.Add(Me.lblmmbDescripcionEx8)
        Me.TabPage15.Controls.Add(Me.txtmmbDescripcionEx8)
        Me.TabPage15.Controls.Add(Me.txtmmbTmpEx8)
        Me.TabPage15.Controls.Add(Me.lblmmbTmpEx8seg)
        Me.TabPage15.Controls.Add(Me.lblmmbTmpEx8)
        Me.TabPage15.Controls.Add(Me.Panel21)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(475, 100)
        Me.TabPage15.TabIndex = 7
        Me.TabPage15.Text = "E8"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'cmbmmbOpcionesEx8
        '
        Me.cmbmmbOpcionesEx8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbOpcionesEx8.FormattingEnabled = True
        Me.cmbmmbOpcionesEx8.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbOpcionesEx8.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbOpcionesEx8.Name = "cmbmmbOpcionesEx8"
        Me.cmbmmbOpcionesEx8.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbOpcionesEx8.TabIndex = 117
        '
        'lblmmbOpcionesEx8
        '
        Me.lblmmbOpcionesEx8.AutoSize = True
        Me.lblmmbOpcionesEx8.Location = New System.Drawing.Point(6, 17)
        Me.lblmmbOpcionesEx8.Name = "lblmmbOpcionesEx8"
        Me.lblmmbOpcionesEx8.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbOpcionesEx8.TabIndex = 116
        Me.lblmmbOpcionesEx8.Text = "Opciones :"
        '
        'lblmmbDescripcionEx8
        '
        Me.lblmmbDescripcionEx8.AutoSize = True
        Me.lblmmbDescripcionEx8.Location = New System.Drawing.Point(6, 49)
        Me.lblmmbDescripcionEx8.Name = "lblmmbDescripcionEx8"
        Me.lblmmbDescripcionEx8.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionEx8.TabIndex = 115
        Me.lblmmbDescripcionEx8.Text = "Descripción :"
        '
        'txtmmbDescripcionEx8
        '
        Me.txtmmbDescripcionEx8.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionEx8.MaxLength = 14
        Me.txtmmbDescripcionEx8.Name = "txtmmbDescripcionEx8"
        Me.txtmmbDescripcionEx8.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionEx8.TabIndex = 114
        '
        'txtmmbTmpEx8
        '
        Me.txtmmbTmpEx8.Location = New System.Drawing.Point(302, 24)
        Me.txtmmbTmpEx8.Mask = "999,9"
        Me.txtmmbTmpEx8.Name = "txtmmbTmpEx8"
        Me.txtmmbTmpEx8.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpEx8.TabIndex = 101
        Me.txtmmbTmpEx8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbTmpEx8seg
        '
        Me.lblmmbTmpEx8seg.AutoSize = True
        Me.lblmmbTmpEx8seg.Location = New System.Drawing.Point(296, 49)
        Me.lblmmbTmpEx8seg.Name = "lblmmbTmpEx8seg"
        Me.lblmmbTmpEx8seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpEx8seg.TabIndex = 97
        Me.lblmmbTmpEx8seg.Text = "(XXX,X seg)"
        '
        'lblmmbTmpEx8
        '
        Me.lblmmbTmpEx8.AutoSize = True
        Me.lblmmbTmpEx8.Location = New System.Drawing.Point(284, 10)
        Me.lblmmbTmpEx8.Name = "lblmmbTmpEx8"
        Me.lblmmbTmpEx8.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpEx8.TabIndex = 97
        Me.lblmmbTmpEx8.Text = "Tmp Activación"
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.rbnmmbEstadoEx8)
        Me.Panel21.Controls.Add(Me.rbnmmbAlarmaEx8)
        Me.Panel21.Location = New System.Drawing.Point(203, 3)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(80, 63)
        Me.Panel21.TabIndex = 0
        '
        'rbnmmbEstadoEx8
        '
        Me.rbnmmbEstadoEx8.AutoSize = True
        Me.rbnmmbEstadoEx8.Location = New System.Drawing.Point(11, 35)
        Me.rbnmmbEstadoEx8.Name = "rbnmmbEstadoEx8"
        Me.rbnmmbEstadoEx8.Size = New System.Drawing.Size(58, 17)
        Me.rbnmmbEstadoEx8.TabIndex = 0
        Me.rbnmmbEstadoEx8.TabStop = True
        Me.rbnmmbEstadoEx8.Text = "Estado"
        Me.rbnmmbEstadoEx8.UseVisualStyleBackColor = True
        '
        'rbnmmbAlarmaEx8
        '
        Me.rbnmmbAlarmaEx8.AutoSize = True
        Me.rbnmmbAlarmaEx8.Location = New System.Drawing.Point(11, 12)
        Me.rbnmmbAlarmaEx8.Name = "rbnmmbAlarmaEx8"
        Me.rbnmmbAlarmaEx8.Size = New System.Drawing.Size(57, 17)
        Me.rbnmmbAlarmaEx8.TabIndex = 0
        Me.rbnmmbAlarmaEx8.TabStop = True
        Me.rbnmmbAlarmaEx8.Text = "Alarma"
        Me.rbnmmbAlarmaEx8.UseVisualStyleBackColor = True
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.cmbmmbOpcionesEx9)
        Me.TabPage16.Controls.Add(Me.lblmmbOpcionesEx9)
        Me.TabPage16.Controls.Add(Me.lblmmbDescripcionEx9)
        Me.TabPage16.Controls.Add(Me.txtmmbDescripcionEx9)
        Me.TabPage16.Controls.Add(Me.txtmmbTmpEx9)
        Me.TabPage16.Controls.Add(Me.lblmmbTmpEx9seg)
        Me.TabPage16.Controls.Add(Me.lblmmbTmpEx9)
        Me.TabPage16.Controls.Add(Me.Panel23)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(475, 100)
        Me.TabPage16.TabIndex = 8
        Me.TabPage16.Text = "E9"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'cmbmmbOpcionesEx9
        '
        Me.cmbmmbOpcionesEx9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbOpcionesEx9.FormattingEnabled = True
        Me.cmbmmbOpcionesEx9.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbOpcionesEx9.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbOpcionesEx9.Name = "cmbmmbOpcionesEx9"
        Me.cmbmmbOpcionesEx9.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbOpcionesEx9.TabIndex = 117
        '
        'lblmmbOpcionesEx9
        '
        Me.lblmmbOpcionesEx9.AutoSize = True
        Me.lblmmbOpcionesEx9.Location = New System.Drawing.Point(6, 17)
        Me.lblmmbOpcionesEx9.Name = "lblmmbOpcionesEx9"
        Me.lblmmbOpcionesEx9.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbOpcionesEx9.TabIndex = 116
        Me.lblmmbOpcionesEx9.Text = "Opciones :"
        '
        'lblmmbDescripcionEx9
        '
        Me.lblmmbDescripcionEx9.AutoSize = True
        Me.lblmmbDescripcionEx9.Location = New System.Drawing.Point(6, 49)
        Me.lblmmbDescripcionEx9.Name = "lblmmbDescripcionEx9"
        Me.lblmmbDescripcionEx9.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionEx9.TabIndex = 115
        Me.lblmmbDescripcionEx9.Text = "Descripción :"
        '
        'txtmmbDescripcionEx9
        '
        Me.txtmmbDescripcionEx9.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionEx9.MaxLength = 14
        Me.txtmmbDescripcionEx9.Name = "txtmmbDescripcionEx9"
        Me.txtmmbDescripcionEx9.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionEx9.TabIndex = 114
        '
        'txtmmbTmpEx9
        '
        Me.txtmmbTmpEx9.Location = New System.Drawing.Point(302, 24)
        Me.txtmmbTmpEx9.Mask = "999,9"
        Me.txtmmbTmpEx9.Name = "txtmmbTmpEx9"
        Me.txtmmbTmpEx9.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpEx9.TabIndex = 101
        Me.txtmmbTmpEx9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbTmpEx9seg
        '
        Me.lblmmbTmpEx9seg.AutoSize = True
        Me.lblmmbTmpEx9seg.Location = New System.Drawing.Point(296, 49)
        Me.lblmmbTmpEx9seg.Name = "lblmmbTmpEx9seg"
        Me.lblmmbTmpEx9seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpEx9seg.TabIndex = 97
        Me.lblmmbTmpEx9seg.Text = "(XXX,X seg)"
        '
        'lblmmbTmpEx9
        '
        Me.lblmmbTmpEx9.AutoSize = True
        Me.lblmmbTmpEx9.Location = New System.Drawing.Point(284, 10)
        Me.lblmmbTmpEx9.Name = "lblmmbTmpEx9"
        Me.lblmmbTmpEx9.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpEx9.TabIndex = 97
        Me.lblmmbTmpEx9.Text = "Tmp Activación"
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.rbnmmbEstadoEx9)
        Me.Panel23.Controls.Add(Me.rbnmmbAlarmaEx9)
        Me.Panel23.Location = New System.Drawing.Point(203, 3)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(80, 63)
        Me.Panel23.TabIndex = 0
        '
        'rbnmmbEstadoEx9
        '
        Me.rbnmmbEstadoEx9.AutoSize = True
        Me.rbnmmbEstadoEx9.Location = New System.Drawing.Point(11, 35)
        Me.rbnmmbEstadoEx9.Name = "rbnmmbEstadoEx9"
        Me.rbnmmbEstadoEx9.Size = New System.Drawing.Size(58, 17)
        Me.rbnmmbEstadoEx9.TabIndex = 0
        Me.rbnmmbEstadoEx9.TabStop = True
        Me.rbnmmbEstadoEx9.Text = "Estado"
        Me.rbnmmbEstadoEx9.UseVisualStyleBackColor = True
        '
        'rbnmmbAlarmaEx9
        '
        Me.rbnmmbAlarmaEx9.AutoSize = True
        Me.rbnmmbAlarmaEx9.Location = New System.Drawing.Point(11, 12)
        Me.rbnmmbAlarmaEx9.Name = "rbnmmbAlarmaEx9"
        Me.rbnmmbAlarmaEx9.Size = New System.Drawing.Size(57, 17)
        Me.rbnmmbAlarmaEx9.TabIndex = 0
        Me.rbnmmbAlarmaEx9.TabStop = True
        Me.rbnmmbAlarmaEx9.Text = "Alarma"
        Me.rbnmmbAlarmaEx9.UseVisualStyleBackColor = True
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.cmbmmbOpcionesEx10)
        Me.TabPage17.Controls.Add(Me.lblmmbOpcionesEx10)
        Me.TabPage17.Controls.Add(Me.lblmmbDescripcionEx10)
        Me.TabPage17.Controls.Add(Me.txtmmbDescripcionEx10)
        Me.TabPage17.Controls.Add(Me.txtmmbTmpEx10)
        Me.TabPage17.Controls.Add(Me.lblmmbTmpEx10seg)
        Me.TabPage17.Controls.Add(Me.lblmmbTmpEx10)
        Me.TabPage17.Controls.Add(Me.Panel27)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(475, 100)
        Me.TabPage17.TabIndex = 9
        Me.TabPage17.Text = "E10"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'cmbmmbOpcionesEx10
        '
        Me.cmbmmbOpcionesEx10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbOpcionesEx10.FormattingEnabled = True
        Me.cmbmmbOpcionesEx10.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbOpcionesEx10.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbOpcionesEx10.Name = "cmbmmbOpcionesEx10"
        Me.cmbmmbOpcionesEx10.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbOpcionesEx10.TabIndex = 117
        '
        'lblmmbOpcionesEx10
        '
        Me.lblmmbOpcionesEx10.AutoSize = True
        Me.lblmmbOpcionesEx10.Location = New System.Drawing.Point(6, 17)
        Me.lblmmbOpcionesEx10.Name = "lblmmbOpcionesEx10"
        Me.lblmmbOpcionesEx10.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbOpcionesEx10.TabIndex = 116
        Me.lblmmbOpcionesEx10.Text = "Opciones :"
        '
        'lblmmbDescripcionEx10
        '
        Me.lblmmbDescripcionEx10.AutoSize = True
        Me.lblmmbDescripcionEx10.Location = New System.Drawing.Point(6, 49)
        Me.lblmmbDescripcionEx10.Name = "lblmmbDescripcionEx10"
        Me.lblmmbDescripcionEx10.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionEx10.TabIndex = 115
        Me.lblmmbDescripcionEx10.Text = "Descripción :"
        '
        'txtmmbDescripcionEx10
        '
        Me.txtmmbDescripcionEx10.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionEx10.MaxLength = 14
        Me.txtmmbDescripcionEx10.Name = "txtmmbDescripcionEx10"
        Me.txtmmbDescripcionEx10.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionEx10.TabIndex = 114
        '
        'txtmmbTmpEx10
        '
        Me.txtmmbTmpEx10.Location = New System.Drawing.Point(302, 24)
        Me.txtmmbTmpEx10.Mask = "999,9"
        Me.txtmmbTmpEx10.Name = "txtmmbTmpEx10"
        Me.txtmmbTmpEx10.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpEx10.TabIndex = 101
        Me.txtmmbTmpEx10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbTmpEx10seg
        '
        Me.lblmmbTmpEx10seg.AutoSize = True
        Me.lblmmbTmpEx10seg.Location = New System.Drawing.Point(296, 49)
        Me.lblmmbTmpEx10seg.Name = "lblmmbTmpEx10seg"
        Me.lblmmbTmpEx10seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpEx10seg.TabIndex = 97
        Me.lblmmbTmpEx10seg.Text = "(XXX,X seg)"
        '
        'lblmmbTmpEx10
        '
        Me.lblmmbTmpEx10.AutoSize = True
        Me.lblmmbTmpEx10.Location = New System.Drawing.Point(284, 10)
        Me.lblmmbTmpEx10.Name = "lblmmbTmpEx10"
        Me.lblmmbTmpEx10.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpEx10.TabIndex = 97
        Me.lblmmbTmpEx10.Text = "Tmp Activación"
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.rbnmmbEstadoEx10)
        Me.Panel27.Controls.Add(Me.rbnmmbAlarmaEx10)
        Me.Panel27.Location = New System.Drawing.Point(203, 3)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(80, 63)
        Me.Panel27.TabIndex = 0
        '
        'rbnmmbEstadoEx10
        '
        Me.rbnmmbEstadoEx10.AutoSize = True
        Me.rbnmmbEstadoEx10.Location = New System.Drawing.Point(11, 35)
        Me.rbnmmbEstadoEx10.Name = "rbnmmbEstadoEx10"
        Me.rbnmmbEstadoEx10.Size = New System.Drawing.Size(58, 17)
        Me.rbnmmbEstadoEx10.TabIndex = 0
        Me.rbnmmbEstadoEx10.TabStop = True
        Me.rbnmmbEstadoEx10.Text = "Estado"
        Me.rbnmmbEstadoEx10.UseVisualStyleBackColor = True
        '
        'rbnmmbAlarmaEx10
        '
        Me.rbnmmbAlarmaEx10.AutoSize = True
        Me.rbnmmbAlarmaEx10.Location = New System.Drawing.Point(11, 12)
        Me.rbnmmbAlarmaEx10.Name = "rbnmmbAlarmaEx10"
        Me.rbnmmbAlarmaEx10.Size = New System.Drawing.Size(57, 17)
        Me.rbnmmbAlarmaEx10.TabIndex = 0
        Me.rbnmmbAlarmaEx10.TabStop = True
        Me.rbnmmbAlarmaEx10.Text = "Alarma"
        Me.rbnmmbAlarmaEx10.UseVisualStyleBackColor = True
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.cmbmmbOpcionesEx11)
        Me.TabPage18.Controls.Add(Me.lblmmbOpcionesEx11)
        Me.TabPage18.Controls.Add(Me.lblmmbDescripcionEx11)
        Me.TabPage18.Controls.Add(Me.txtmmbDescripcionEx11)
        Me.TabPage18.Controls.Add(Me.txtmmbTmpEx11)
        Me.TabPage18.Controls.Add(Me.lblmmbTmpEx11seg)
        Me.TabPage18.Controls.Add(Me.lblmmbTmpEx11)
        Me.TabPage18.Controls.Add(Me.Panel29)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(475, 100)
        Me.TabPage18.TabIndex = 10
        Me.TabPage18.Text = "E11"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'cmbmmbOpcionesEx11
        '
        Me.cmbmmbOpcionesEx11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbOpcionesEx11.FormattingEnabled = True
        Me.cmbmmbOpcionesEx11.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbOpcionesEx11.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbOpcionesEx11.Name = "cmbmmbOpcionesEx11"
        Me.cmbmmbOpcionesEx11.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbOpcionesEx11.TabIndex = 117
        '
        'lblmmbOpcionesEx11
        '
        Me.lblmmbOpcionesEx11.AutoSize = True
        Me.lblmmbOpcionesEx11.Location = New System.Drawing.Point(6, 17)
        Me.lblmmbOpcionesEx11.Name = "lblmmbOpcionesEx11"
        Me.lblmmbOpcionesEx11.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbOpcionesEx11.TabIndex = 116
        Me.lblmmbOpcionesEx11.Text = "Opciones :"
        '
        'lblmmbDescripcionEx11
        '
        Me.lblmmbDescripcionEx11.AutoSize = True
        Me.lblmmbDescripcionEx11.Location = New System.Drawing.Point(6, 49)
        Me.lblmmbDescripcionEx11.Name = "lblmmbDescripcionEx11"
        Me.lblmmbDescripcionEx11.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionEx11.TabIndex = 115
        Me.lblmmbDescripcionEx11.Text = "Descripción :"
        '
        'txtmmbDescripcionEx11
        '
        Me.txtmmbDescripcionEx11.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionEx11.MaxLength = 14
        Me.txtmmbDescripcionEx11.Name = "txtmmbDescripcionEx11"
        Me.txtmmbDescripcionEx11.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionEx11.TabIndex = 114
        '
        'txtmmbTmpEx11
        '
        Me.txtmmbTmpEx11.Location = New System.Drawing.Point(302, 24)
        Me.txtmmbTmpEx11.Mask = "999,9"
        Me.txtmmbTmpEx11.Name = "txtmmbTmpEx11"
        Me.txtmmbTmpEx11.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpEx11.TabIndex = 101
        Me.txtmmbTmpEx11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbTmpEx11seg
        '
        Me.lblmmbTmpEx11seg.AutoSize = True
        Me.lblmmbTmpEx11seg.Location = New System.Drawing.Point(296, 49)
        Me.lblmmbTmpEx11seg.Name = "lblmmbTmpEx11seg"
        Me.lblmmbTmpEx11seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpEx11seg.TabIndex = 97
        Me.lblmmbTmpEx11seg.Text = "(XXX,X seg)"
        '
        'lblmmbTmpEx11
        '
        Me.lblmmbTmpEx11.AutoSize = True
        Me.lblmmbTmpEx11.Location = New System.Drawing.Point(284, 10)
        Me.lblmmbTmpEx11.Name = "lblmmbTmpEx11"
        Me.lblmmbTmpEx11.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpEx11.TabIndex = 97
        Me.lblmmbTmpEx11.Text = "Tmp Activación"
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.rbnmmbEstadoEx11)
        Me.Panel29.Controls.Add(Me.rbnmmbAlarmaEx11)
        Me.Panel29.Location = New System.Drawing.Point(203, 3)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(80, 63)
        Me.Panel29.TabIndex = 0
        '
        'rbnmmbEstadoEx11
        '
        Me.rbnmmbEstadoEx11.AutoSize = True
        Me.rbnmmbEstadoEx11.Location = New System.Drawing.Point(11, 35)
        Me.rbnmmbEstadoEx11.Name = "rbnmmbEstadoEx11"
        Me.rbnmmbEstadoEx11.Size = New System.Drawing.Size(58, 17)
        Me.rbnmmbEstadoEx11.TabIndex = 0
        Me.rbnmmbEstadoEx11.TabStop = True
        Me.rbnmmbEstadoEx11.Text = "Estado"
        Me.rbnmmbEstadoEx11.UseVisualStyleBackColor = True
        '
        'rbnmmbAlarmaEx11
        '
        Me.rbnmmbAlarmaEx11.AutoSize = True
        Me.rbnmmbAlarmaEx11.Location = New System.Drawing.Point(11, 12)
        Me.rbnmmbAlarmaEx11.Name = "rbnmmbAlarmaEx11"
        Me.rbnmmbAlarmaEx11.Size = New System.Drawing.Size(57, 17)
        Me.rbnmmbAlarmaEx11.TabIndex = 0
        Me.rbnmmbAlarmaEx11.TabStop = True
        Me.rbnmmbAlarmaEx11.Text = "Alarma"
        Me.rbnmmbAlarmaEx11.UseVisualStyleBackColor = True
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.cmbmmbOpcionesEx12)
        Me.TabPage19.Controls.Add(Me.lblmmbOpcionesEx12)
        Me.TabPage19.Controls.Add(Me.lblmmbDescripcionEx12)
        Me.TabPage19.Controls.Add(Me.txtmmbDescripcionEx12)
        Me.TabPage19.Controls.Add(Me.txtmmbTmpEx12)
        Me.TabPage19.Controls.Add(Me.lblmmbTmpEx12seg)
        Me.TabPage19.Controls.Add(Me.lblmmbTmpEx12)
        Me.TabPage19.Controls.Add(Me.Panel31)
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(475, 100)
        Me.TabPage19.TabIndex = 11
        Me.TabPage19.Text = "E12"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'cmbmmbOpcionesEx12
        '
        Me.cmbmmbOpcionesEx12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbOpcionesEx12.FormattingEnabled = True
        Me.cmbmmbOpcionesEx12.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbOpcionesEx12.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbOpcionesEx12.Name = "cmbmmbOpcionesEx12"
        Me.cmbmmbOpcionesEx12.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbOpcionesEx12.TabIndex = 117
        '
        'lblmmbOpcionesEx12
        '
        Me.lblmmbOpcionesEx12.AutoSize = True
        Me.lblmmbOpcionesEx12.Location = New System.Drawing.Point(6, 17)
        Me.lblmmbOpcionesEx12.Name = "lblmmbOpcionesEx12"
        Me.lblmmbOpcionesEx12.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbOpcionesEx12.TabIndex = 116
        Me.lblmmbOpcionesEx12.Text = "Opciones :"
        '
        'lblmmbDescripcionEx12
        '
        Me.lblmmbDescripcionEx12.AutoSize = True
        Me.lblmmbDescripcionEx12.Location = New System.Drawing.Point(6, 49)
        Me.lblmmbDescripcionEx12.Name = "lblmmbDescripcionEx12"
        Me.lblmmbDescripcionEx12.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionEx12.TabIndex = 115
        Me.lblmmbDescripcionEx12.Text = "Descripción :"
        '
        'txtmmbDescripcionEx12
        '
        Me.txtmmbDescripcionEx12.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionEx12.MaxLength = 14
        Me.txtmmbDescripcionEx12.Name = "txtmmbDescripcionEx12"
        Me.txtmmbDescripcionEx12.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionEx12.TabIndex = 114
        '
        'txtmmbTmpEx12
        '
        Me.txtmmbTmpEx12.Location = New System.Drawing.Point(302, 24)
        Me.txtmmbTmpEx12.Mask = "999,9"
        Me.txtmmbTmpEx12.Name = "txtmmbTmpEx12"
        Me.txtmmbTmpEx12.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpEx12.TabIndex = 101
        Me.txtmmbTmpEx12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbTmpEx12seg
        '
        Me.lblmmbTmpEx12seg.AutoSize = True
        Me.lblmmbTmpEx12seg.Location = New System.Drawing.Point(296, 49)
        Me.lblmmbTmpEx12seg.Name = "lblmmbTmpEx12seg"
        Me.lblmmbTmpEx12seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpEx12seg.TabIndex = 97
        Me.lblmmbTmpEx12seg.Text = "(XXX,X seg)"
        '
        'lblmmbTmpEx12
        '
        Me.lblmmbTmpEx12.AutoSize = True
        Me.lblmmbTmpEx12.Location = New System.Drawing.Point(284, 10)
        Me.lblmmbTmpEx12.Name = "lblmmbTmpEx12"
        Me.lblmmbTmpEx12.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpEx12.TabIndex = 97
        Me.lblmmbTmpEx12.Text = "Tmp Activación"
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.rbnmmbEstadoEx12)
        Me.Panel31.Controls.Add(Me.rbnmmbAlarmaEx12)
        Me.Panel31.Location = New System.Drawing.Point(203, 3)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(80, 63)
        Me.Panel31.TabIndex = 0
        '
        'rbnmmbEstadoEx12
        '
        Me.rbnmmbEstadoEx12.AutoSize = True
        Me.rbnmmbEstadoEx12.Location = New System.Drawing.Point(11, 35)
        Me.rbnmmbEstadoEx12.Name = "rbnmmbEstadoEx12"
        Me.rbnmmbEstadoEx12.Size = New System.Drawing.Size(58, 17)
        Me.rbnmmbEstadoEx12.TabIndex = 0
        Me.rbnmmbEstadoEx12.TabStop = True
        Me.rbnmmbEstadoEx12.Text = "Estado"
        Me.rbnmmbEstadoEx12.UseVisualStyleBackColor = True
        '
        'rbnmmbAlarmaEx12
        '
        Me.rbnmmbAlarmaEx12.AutoSize = True
        Me.rbnmmbAlarmaEx12.Location = New System.Drawing.Point(11, 12)
        Me.rbnmmbAlarmaEx12.Name = "rbnmmbAlarmaEx12"
        Me.rbnmmbAlarmaEx12.Size = New System.Drawing.Size(57, 17)
        Me.rbnmmbAlarmaEx12.TabIndex = 0
        Me.rbnmmbAlarmaEx12.TabStop = True
        Me.rbnmmbAlarmaEx12.Text = "Alarma"
        Me.rbnmmbAlarmaEx12.UseVisualStyleBackColor = True
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.cmbmmbOpcionesEx13)
        Me.TabPage20.Controls.Add(Me.lblmmbOpcionesEx13)
        Me.TabPage20.Controls.Add(Me.lblmmbDescripcionEx13)
        Me.TabPage20.Controls.Add(Me.txtmmbDescripcionEx13)
        Me.TabPage20.Controls.Add(Me.txtmmbTmpEx13)
        Me.TabPage20.Controls.Add(Me.lblmmbTmpEx13seg)
        Me.TabPage20.Controls.Add(Me.lblmmbTmpEx13)
        Me.TabPage20.Controls.Add(Me.Panel33)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(475, 100)
        Me.TabPage20.TabIndex = 12
        Me.TabPage20.Text = "E13"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'cmbmmbOpcionesEx13
        '
        Me.cmbmmbOpcionesEx13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbOpcionesEx13.FormattingEnabled = True
        Me.cmbmmbOpcionesEx13.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbOpcionesEx13.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbOpcionesEx13.Name = "cmbmmbOpcionesEx13"
        Me.cmbmmbOpcionesEx13.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbOpcionesEx13.TabIndex = 117
        '
        'lblmmbOpcionesEx13
        '
        Me.lblmmbOpcionesEx13.AutoSize = True
        Me.lblmmbOpcionesEx13.Location = New System.Drawing.Point(6, 17)
        Me.lblmmbOpcionesEx13.Name = "lblmmbOpcionesEx13"
        Me.lblmmbOpcionesEx13.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbOpcionesEx13.TabIndex = 116
        Me.lblmmbOpcionesEx13.Text = "Opciones :"
        '
        'lblmmbDescripcionEx13
        '
        Me.lblmmbDescripcionEx13.AutoSize = True
        Me.lblmmbDescripcionEx13.Location = New System.Drawing.Point(6, 49)
        Me.lblmmbDescripcionEx13.Name = "lblmmbDescripcionEx13"
        Me.lblmmbDescripcionEx13.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionEx13.TabIndex = 115
        Me.lblmmbDescripcionEx13.Text = "Descripción :"
        '
        'txtmmbDescripcionEx13
        '
        Me.txtmmbDescripcionEx13.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionEx13.MaxLength = 14
        Me.txtmmbDescripcionEx13.Name = "txtmmbDescripcionEx13"
        Me.txtmmbDescripcionEx13.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionEx13.TabIndex = 114
        '
        'txtmmbTmpEx13
        '
        Me.txtmmbTmpEx13.Location = New System.Drawing.Point(302, 24)
        Me.txtmmbTmpEx13.Mask = "999,9"
        Me.txtmmbTmpEx13.Name = "txtmmbTmpEx13"
        Me.txtmmbTmpEx13.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpEx13.TabIndex = 101
        Me.txtmmbTmpEx13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbTmpEx13seg
        '
        Me.lblmmbTmpEx13seg.AutoSize = True
        Me.lblmmbTmpEx13seg.Location = New System.Drawing.Point(296, 49)
        Me.lblmmbTmpEx13seg.Name = "lblmmbTmpEx13seg"
        Me.lblmmbTmpEx13seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpEx13seg.TabIndex = 97
        Me.lblmmbTmpEx13seg.Text = "(XXX,X seg)"
        '
        'lblmmbTmpEx13
        '
        Me.lblmmbTmpEx13.AutoSize = True
        Me.lblmmbTmpEx13.Location = New System.Drawing.Point(284, 10)
        Me.lblmmbTmpEx13.Name = "lblmmbTmpEx13"
        Me.lblmmbTmpEx13.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpEx13.TabIndex = 97
        Me.lblmmbTmpEx13.Text = "Tmp Activación"
        '
        'Panel33
        '
        Me.Panel33.Controls.Add(Me.rbnmmbEstadoEx13)
        Me.Panel33.Controls.Add(Me.rbnmmbAlarmaEx13)
        Me.Panel33.Location = New System.Drawing.Point(203, 3)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(80, 63)
        Me.Panel33.TabIndex = 0
        '
        'rbnmmbEstadoEx13
        '
        Me.rbnmmbEstadoEx13.AutoSize = True
        Me.rbnmmbEstadoEx13.Location = New System.Drawing.Point(11, 35)
        Me.rbnmmbEstadoEx13.Name = "rbnmmbEstadoEx13"
        Me.rbnmmbEstadoEx13.Size = New System.Drawing.Size(58, 17)
        Me.rbnmmbEstadoEx13.TabIndex = 0
        Me.rbnmmbEstadoEx13.TabStop = True
        Me.rbnmmbEstadoEx13.Text = "Estado"
        Me.rbnmmbEstadoEx13.UseVisualStyleBackColor = True
        '
        'rbnmmbAlarmaEx13
        '
        Me.rbnmmbAlarmaEx13.AutoSize = True
        Me.rbnmmbAlarmaEx13.Location = New System.Drawing.Point(11, 12)
        Me.rbnmmbAlarmaEx13.Name = "rbnmmbAlarmaEx13"
        Me.rbnmmbAlarmaEx13.Size = New System.Drawing.Size(57, 17)
        Me.rbnmmbAlarmaEx13.TabIndex = 0
        Me.rbnmmbAlarmaEx13.TabStop = True
        Me.rbnmmbAlarmaEx13.Text = "Alarma"
        Me.rbnmmbAlarmaEx13.UseVisualStyleBackColor = True
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.cmbmmbOpcionesEx14)
        Me.TabPage21.Controls.Add(Me.lblmmbOpcionesEx14)
        Me.TabPage21.Controls.Add(Me.lblmmbDescripcionEx14)
        Me.TabPage21.Controls.Add(Me.txtmmbDescripcionEx14)
        Me.TabPage21.Controls.Add(Me.txtmmbTmpEx14)
        Me.TabPage21.Controls.Add(Me.lblmmbTmpEx14seg)
        Me.TabPage21.Controls.Add(Me.lblmmbTmpEx14)
        Me.TabPage21.Controls.Add(Me.Panel35)
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(475, 100)
        Me.TabPage21.TabIndex = 13
        Me.TabPage21.Text = "E14"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'cmbmmbOpcionesEx14
        '
        Me.cmbmmbOpcionesEx14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbOpcionesEx14.FormattingEnabled = True
        Me.cmbmmbOpcionesEx14.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbOpcionesEx14.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbOpcionesEx14.Name = "cmbmmbOpcionesEx14"
        Me.cmbmmbOpcionesEx14.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbOpcionesEx14.TabIndex = 117
        '
        'lblmmbOpcionesEx14
        '
        Me.lblmmbOpcionesEx14.AutoSize = True
        Me.lblmmbOpcionesEx14.Location = New System.Drawing.Point(6, 17)
        Me.lblmmbOpcionesEx14.Name = "lblmmbOpcionesEx14"
        Me.lblmmbOpcionesEx14.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbOpcionesEx14.TabIndex = 116
        Me.lblmmbOpcionesEx14.Text = "Opciones :"
        '
        'lblmmbDescripcionEx14
        '
        Me.lblmmbDescripcionEx14.AutoSize = True
        Me.lblmmbDescripcionEx14.Location = New System.Drawing.Point(6, 49)
        Me.lblmmbDescripcionEx14.Name = "lblmmbDescripcionEx14"
        Me.lblmmbDescripcionEx14.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionEx14.TabIndex = 115
        Me.lblmmbDescripcionEx14.Text = "Descripción :"
        '
        'txtmmbDescripcionEx14
        '
        Me.txtmmbDescripcionEx14.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionEx14.MaxLength = 14
        Me.txtmmbDescripcionEx14.Name = "txtmmbDescripcionEx14"
        Me.txtmmbDescripcionEx14.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionEx14.TabIndex = 114
        '
        'txtmmbTmpEx14
        '
        Me.txtmmbTmpEx14.Location = New System.Drawing.Point(302, 24)
        Me.txtmmbTmpEx14.Mask = "999,9"
        Me.txtmmbTmpEx14.Name = "txtmmbTmpEx14"
        Me.txtmmbTmpEx14.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpEx14.TabIndex = 101
        Me.txtmmbTmpEx14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbTmpEx14seg
        '
        Me.lblmmbTmpEx14seg.AutoSize = True
        Me.lblmmbTmpEx14seg.Location = New System.Drawing.Point(296, 49)
        Me.lblmmbTmpEx14seg.Name = "lblmmbTmpEx14seg"
        Me.lblmmbTmpEx14seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpEx14seg.TabIndex = 97
        Me.lblmmbTmpEx14seg.Text = "(XXX,X seg)"
        '
        'lblmmbTmpEx14
        '
        Me.lblmmbTmpEx14.AutoSize = True
        Me.lblmmbTmpEx14.Location = New System.Drawing.Point(284, 10)
        Me.lblmmbTmpEx14.Name = "lblmmbTmpEx14"
        Me.lblmmbTmpEx14.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpEx14.TabIndex = 97
        Me.lblmmbTmpEx14.Text = "Tmp Activación"
        '
        'Panel35
        '
        Me.Panel35.Controls.Add(Me.rbnmmbEstadoEx14)
        Me.Panel35.Controls.Add(Me.rbnmmbAlarmaEx14)
        Me.Panel35.Location = New System.Drawing.Point(203, 3)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(80, 63)
        Me.Panel35.TabIndex = 0
        '
        'rbnmmbEstadoEx14
        '
        Me.rbnmmbEstadoEx14.AutoSize = True
        Me.rbnmmbEstadoEx14.Location = New System.Drawing.Point(11, 35)
        Me.rbnmmbEstadoEx14.Name = "rbnmmbEstadoEx14"
        Me.rbnmmbEstadoEx14.Size = New System.Drawing.Size(58, 17)
        Me.rbnmmbEstadoEx14.TabIndex = 0
        Me.rbnmmbEstadoEx14.TabStop = True
        Me.rbnmmbEstadoEx14.Text = "Estado"
        Me.rbnmmbEstadoEx14.UseVisualStyleBackColor = True
        '
        'rbnmmbAlarmaEx14
        '
        Me.rbnmmbAlarmaEx14.AutoSize = True
        Me.rbnmmbAlarmaEx14.Location = New System.Drawing.Point(11, 12)
        Me.rbnmmbAlarmaEx14.Name = "rbnmmbAlarmaEx14"
        Me.rbnmmbAlarmaEx14.Size = New System.Drawing.Size(57, 17)
        Me.rbnmmbAlarmaEx14.TabIndex = 0
        Me.rbnmmbAlarmaEx14.TabStop = True
        Me.rbnmmbAlarmaEx14.Text = "Alarma"
        Me.rbnmmbAlarmaEx14.UseVisualStyleBackColor = True
        '
        'TabPage22
        '
        Me.TabPage22.Controls.Add(Me.cmbmmbOpcionesEx15)
        Me.TabPage22.Controls.Add(Me.lblmmbOpcionesEx15)
        Me.TabPage22.Controls.Add(Me.lblmmbDescripcionEx15)
        Me.TabPage22.Controls.Add(Me.txtmmbDescripcionEx15)
        Me.TabPage22.Controls.Add(Me.txtmmbTmpEx15)
        Me.TabPage22.Controls.Add(Me.lblmmbTmpEx15seg)
        Me.TabPage22.Controls.Add(Me.lblmmbTmpEx15)
        Me.TabPage22.Controls.Add(Me.Panel37)
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(475, 100)
        Me.TabPage22.TabIndex = 14
        Me.TabPage22.Text = "E15"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'cmbmmbOpcionesEx15
        '
        Me.cmbmmbOpcionesEx15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbOpcionesEx15.FormattingEnabled = True
        Me.cmbmmbOpcionesEx15.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbOpcionesEx15.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbOpcionesEx15.Name = "cmbmmbOpcionesEx15"
        Me.cmbmmbOpcionesEx15.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbOpcionesEx15.TabIndex = 117
        '
        'lblmmbOpcionesEx15
        '
        Me.lblmmbOpcionesEx15.AutoSize = True
        Me.lblmmbOpcionesEx15.Location = New System.Drawing.Point(6, 17)
        Me.lblmmbOpcionesEx15.Name = "lblmmbOpcionesEx15"
        Me.lblmmbOpcionesEx15.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbOpcionesEx15.TabIndex = 116
        Me.lblmmbOpcionesEx15.Text = "Opciones :"
        '
        'lblmmbDescripcionEx15
        '
        Me.lblmmbDescripcionEx15.AutoSize = True
        Me.lblmmbDescripcionEx15.Location = New System.Drawing.Point(6, 49)
        Me.lblmmbDescripcionEx15.Name = "lblmmbDescripcionEx15"
        Me.lblmmbDescripcionEx15.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionEx15.TabIndex = 115
        Me.lblmmbDescripcionEx15.Text = "Descripción :"
        '
        'txtmmbDescripcionEx15
        '
        Me.txtmmbDescripcionEx15.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionEx15.MaxLength = 14
        Me.txtmmbDescripcionEx15.Name = "txtmmbDescripcionEx15"
        Me.txtmmbDescripcionEx15.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionEx15.TabIndex = 114
        '
        'txtmmbTmpEx15
        '
        Me.txtmmbTmpEx15.Location = New System.Drawing.Point(302, 24)
        Me.txtmmbTmpEx15.Mask = "999,9"
        Me.txtmmbTmpEx15.Name = "txtmmbTmpEx15"
        Me.txtmmbTmpEx15.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpEx15.TabIndex = 101
        Me.txtmmbTmpEx15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbTmpEx15seg
        '
        Me.lblmmbTmpEx15seg.AutoSize = True
        Me.lblmmbTmpEx15seg.Location = New System.Drawing.Point(296, 49)
        Me.lblmmbTmpEx15seg.Name = "lblmmbTmpEx15seg"
        Me.lblmmbTmpEx15seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpEx15seg.TabIndex = 97
        Me.lblmmbTmpEx15seg.Text = "(XXX,X seg)"
        '
        'lblmmbTmpEx15
        '
        Me.lblmmbTmpEx15.AutoSize = True
        Me.lblmmbTmpEx15.Location = New System.Drawing.Point(284, 10)
        Me.lblmmbTmpEx15.Name = "lblmmbTmpEx15"
        Me.lblmmbTmpEx15.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpEx15.TabIndex = 97
        Me.lblmmbTmpEx15.Text = "Tmp Activación"
        '
        'Panel37
        '
        Me.Panel37.Controls.Add(Me.rbnmmbEstadoEx15)
        Me.Panel37.Controls.Add(Me.rbnmmbAlarmaEx15)
        Me.Panel37.Location = New System.Drawing.Point(203, 3)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(80, 63)
        Me.Panel37.TabIndex = 0
        '
        'rbnmmbEstadoEx15
        '
        Me.rbnmmbEstadoEx15.AutoSize = True
        Me.rbnmmbEstadoEx15.Location = New System.Drawing.Point(11, 35)
        Me.rbnmmbEstadoEx15.Name = "rbnmmbEstadoEx15"
        Me.rbnmmbEstadoEx15.Size = New System.Drawing.Size(58, 17)
        Me.rbnmmbEstadoEx15.TabIndex = 0
        Me.rbnmmbEstadoEx15.TabStop = True
        Me.rbnmmbEstadoEx15.Text = "Estado"
        Me.rbnmmbEstadoEx15.UseVisualStyleBackColor = True
        '
        'rbnmmbAlarmaEx15
        '
        Me.rbnmmbAlarmaEx15.AutoSize = True
        Me.rbnmmbAlarmaEx15.Location = New System.Drawing.Point(11, 12)
        Me.rbnmmbAlarmaEx15.Name = "rbnmmbAlarmaEx15"
        Me.rbnmmbAlarmaEx15.Size = New System.Drawing.Size(57, 17)
        Me.rbnmmbAlarmaEx15.TabIndex = 0
        Me.rbnmmbAlarmaEx15.TabStop = True
        Me.rbnmmbAlarmaEx15.Text = "Alarma"
        Me.rbnmmbAlarmaEx15.UseVisualStyleBackColor = True
        '
        'TabPage23
        '
        Me.TabPage23.Controls.Add(Me.cmbmmbOpcionesEx16)
        Me.TabPage23.Controls.Add(Me.lblmmbOpcionesEx16)
        Me.TabPage23.Controls.Add(Me.lblmmbDescripcionEx16)
        Me.TabPage23.Controls.Add(Me.txtmmbDescripcionEx16)
        Me.TabPage23.Controls.Add(Me.txtmmbTmpEx16)
        Me.TabPage23.Controls.Add(Me.lblmmbTmpEx16seg)
        Me.TabPage23.Controls.Add(Me.lblmmbTmpEx16)
        Me.TabPage23.Controls.Add(Me.Panel39)
        Me.TabPage23.Location = New System.Drawing.Point(4, 22)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(475, 100)
        Me.TabPage23.TabIndex = 15
        Me.TabPage23.Text = "E16"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'cmbmmbOpcionesEx16
        '
        Me.cmbmmbOpcionesEx16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbOpcionesEx16.FormattingEnabled = True
        Me.cmbmmbOpcionesEx16.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbOpcionesEx16.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbOpcionesEx16.Name = "cmbmmbOpcionesEx16"
        Me.cmbmmbOpcionesEx16.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbOpcionesEx16.TabIndex = 117
        '
        'lblmmbOpcionesEx16
        '
        Me.lblmmbOpcionesEx16.AutoSize = True
        Me.lblmmbOpcionesEx16.Location = New System.Drawing.Point(6, 17)
        Me.lblmmbOpcionesEx16.Name = "lblmmbOpcionesEx16"
        Me.lblmmbOpcionesEx16.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbOpcionesEx16.TabIndex = 116
        Me.lblmmbOpcionesEx16.Text = "Opciones :"
        '
        'lblmmbDescripcionEx16
        '
        Me.lblmmbDescripcionEx16.AutoSize = True
        Me.lblmmbDescripcionEx16.Location = New System.Drawing.Point(6, 49)
        Me.lblmmbDescripcionEx16.Name = "lblmmbDescripcionEx16"
        Me.lblmmbDescripcionEx16.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionEx16.TabIndex = 115
        Me.lblmmbDescripcionEx16.Text = "Descripción :"
        '
        'txtmmbDescripcionEx16
        '
        Me.txtmmbDescripcionEx16.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionEx16.MaxLength = 14
        Me.txtmmbDescripcionEx16.Name = "txtmmbDescripcionEx16"
        Me.txtmmbDescripcionEx16.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionEx16.TabIndex = 114
        '
        'txtmmbTmpEx16
        '
        Me.txtmmbTmpEx16.Location = New System.Drawing.Point(302, 24)
        Me.txtmmbTmpEx16.Mask = "999,9"
        Me.txtmmbTmpEx16.Name = "txtmmbTmpEx16"
        Me.txtmmbTmpEx16.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpEx16.TabIndex = 101
        Me.txtmmbTmpEx16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbTmpEx16seg
        '
        Me.lblmmbTmpEx16seg.AutoSize = True
        Me.lblmmbTmpEx16seg.Location = New System.Drawing.Point(296, 49)
        Me.lblmmbTmpEx16seg.Name = "lblmmbTmpEx16seg"
        Me.lblmmbTmpEx16seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpEx16seg.TabIndex = 97
        Me.lblmmbTmpEx16seg.Text = "(XXX,X seg)"
        '
        'lblmmbTmpEx16
        '
        Me.lblmmbTmpEx16.AutoSize = True
        Me.lblmmbTmpEx16.Location = New System.Drawing.Point(284, 10)
        Me.lblmmbTmpEx16.Name = "lblmmbTmpEx16"
        Me.lblmmbTmpEx16.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpEx16.TabIndex = 97
        Me.lblmmbTmpEx16.Text = "Tmp Activación"
        '
        'Panel39
        '
        Me.Panel39.Controls.Add(Me.rbnmmbEstadoEx16)
        Me.Panel39.Controls.Add(Me.rbnmmbAlarmaEx16)
        Me.Panel39.Location = New System.Drawing.Point(203, 3)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(80, 63)
        Me.Panel39.TabIndex = 0
        '
        'rbnmmbEstadoEx16
        '
        Me.rbnmmbEstadoEx16.AutoSize = True
        Me.rbnmmbEstadoEx16.Location = New System.Drawing.Point(11, 35)
        Me.rbnmmbEstadoEx16.Name = "rbnmmbEstadoEx16"
        Me.rbnmmbEstadoEx16.Size = New System.Drawing.Size(58, 17)
        Me.rbnmmbEstadoEx16.TabIndex = 0
        Me.rbnmmbEstadoEx16.TabStop = True
        Me.rbnmmbEstadoEx16.Text = "Estado"
        Me.rbnmmbEstadoEx16.UseVisualStyleBackColor = True
        '
        'rbnmmbAlarmaEx16
        '
        Me.rbnmmbAlarmaEx16.AutoSize = True
        Me.rbnmmbAlarmaEx16.Location = New System.Drawing.Point(11, 12)
        Me.rbnmmbAlarmaEx16.Name = "rbnmmbAlarmaEx16"
        Me.rbnmmbAlarmaEx16.Size = New System.Drawing.Size(57, 17)
        Me.rbnmmbAlarmaEx16.TabIndex = 0
        Me.rbnmmbAlarmaEx16.TabStop = True
        Me.rbnmmbAlarmaEx16.Text = "Alarma"
        Me.rbnmmbAlarmaEx16.UseVisualStyleBackColor = True
        '
        'lblMinInterrogacionMF12
        '
        Me.lblMinInterrogacionMF12.AutoSize = True
        Me.lblMinInterrogacionMF12.Location = New System.Drawing.Point(10, 365)
        Me.lblMinInterrogacionMF12.Name = "lblMinInterrogacionMF12"
        Me.lblMinInterrogacionMF12.Size = New System.Drawing.Size(105, 13)
        Me.lblMinInterrogacionMF12.TabIndex = 4
        Me.lblMinInterrogacionMF12.Text = "Interrogación MF12 :"
        '
        'lblmmbCorrientePanelSolar
        '
        Me.lblmmbCorrientePanelSolar.AutoSize = True
        Me.lblmmbCorrientePanelSolar.Location = New System.Drawing.Point(10, 168)
        Me.lblmmbCorrientePanelSolar.Name = "lblmmbCorrientePanelSolar"
        Me.lblmmbCorrientePanelSolar.Size = New System.Drawing.Size(86, 13)
        Me.lblmmbCorrientePanelSolar.TabIndex = 112
        Me.lblmmbCorrientePanelSolar.Text = "Corr. panel solar:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblmmbIDFaro
        '
        Me.lblmmbIDFaro.AutoSize = True
        Me.lblmmbIDFaro.Location = New System.Drawing.Point(254, 32)
        Me.lblmmbIDFaro.Name = "lblmmbIDFaro"
        Me.lblmmbIDFaro.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbIDFaro.TabIndex = 1
        Me.lblmmbIDFaro.Text = "Identifcador :"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.lblmmbConfSalida9)
        Me.GroupBox19.Location = New System.Drawing.Point(4, 555)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(568, 134)
        Me.GroupBox19.TabIndex = 18
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "  Salidas  "
        '
        'lblmmbConfSalida9
        '
        Me.lblmmbConfSalida9.Controls.Add(Me.TabPage24)
        Me.lblmmbConfSalida9.Controls.Add(Me.TabPage25)
        Me.lblmmbConfSalida9.Controls.Add(Me.TabPage26)
        Me.lblmmbConfSalida9.Controls.Add(Me.TabPage27)
        Me.lblmmbConfSalida9.Controls.Add(Me.TabPage1)
        Me.lblmmbConfSalida9.Controls.Add(Me.TabPage2)
        Me.lblmmbConfSalida9.Controls.Add(Me.TabPage3)
        Me.lblmmbConfSalida9.Controls.Add(Me.TabPage4)
        Me.lblmmbConfSalida9.Controls.Add(Me.TabPage5)
        Me.lblmmbConfSalida9.Controls.Add(Me.TabPage6)
        Me.lblmmbConfSalida9.Location = New System.Drawing.Point(20, 20)
        Me.lblmmbConfSalida9.Name = "lblmmbConfSalida9"
        Me.lblmmbConfSalida9.SelectedIndex = 0
        Me.lblmmbConfSalida9.Size = New System.Drawing.Size(477, 99)
        Me.lblmmbConfSalida9.TabIndex = 0
        '
        'TabPage24
        '
        Me.TabPage24.Controls.Add(Me.lblmmbConfSalida1)
        Me.TabPage24.Controls.Add(Me.lblmmbDescripcionSal1)
        Me.TabPage24.Controls.Add(Me.txtmmbDescripcionSal1)
        Me.TabPage24.Controls.Add(Me.cmbmmbConfSalida1)
        Me.TabPage24.Controls.Add(Me.txtmmbTmpSal1)
        Me.TabPage24.Controls.Add(Me.lblmmbTmpSal1Seg)
        Me.TabPage24.Controls.Add(Me.lblmmbTmpSal1)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage24.Size = New System.Drawing.Size(469, 73)
        Me.TabPage24.TabIndex = 0
        Me.TabPage24.Text = "S1"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'lblmmbConfSalida1
        '
        Me.lblmmbConfSalida1.AutoSize = True
        Me.lblmmbConfSalida1.Location = New System.Drawing.Point(6, 15)
        Me.lblmmbConfSalida1.Name = "lblmmbConfSalida1"
        Me.lblmmbConfSalida1.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbConfSalida1.TabIndex = 119
        Me.lblmmbConfSalida1.Text = "Opciones :"
        '
        'lblmmbDescripcionSal1
        '
        Me.lblmmbDescripcionSal1.AutoSize = True
        Me.lblmmbDescripcionSal1.Location = New System.Drawing.Point(6, 48)
        Me.lblmmbDescripcionSal1.Name = "lblmmbDescripcionSal1"
        Me.lblmmbDescripcionSal1.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionSal1.TabIndex = 118
        Me.lblmmbDescripcionSal1.Text = "Descripción :"
        '
        'txtmmbDescripcionSal1
        '
        Me.txtmmbDescripcionSal1.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionSal1.MaxLength = 14
        Me.txtmmbDescripcionSal1.Name = "txtmmbDescripcionSal1"
        Me.txtmmbDescripcionSal1.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionSal1.TabIndex = 117
        '
        'cmbmmbConfSalida1
        '
        Me.cmbmmbConfSalida1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbConfSalida1.FormattingEnabled = True
        Me.cmbmmbConfSalida1.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbConfSalida1.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbConfSalida1.Name = "cmbmmbConfSalida1"
        Me.cmbmmbConfSalida1.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbConfSalida1.TabIndex = 104
        '
        'txtmmbTmpSal1
        '
        Me.txtmmbTmpSal1.Location = New System.Drawing.Point(302, 31)
        Me.txtmmbTmpSal1.Mask = "999,9"
        Me.txtmmbTmpSal1.Name = "txtmmbTmpSal1"
        Me.txtmmbTmpSal1.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpSal1.TabIndex = 103
        Me.txtmmbTmpSal1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbTmpSal1Seg
        '
        Me.lblmmbTmpSal1Seg.AutoSize = True
        Me.lblmmbTmpSal1Seg.Location = New System.Drawing.Point(296, 54)
        Me.lblmmbTmpSal1Seg.Name = "lblmmbTmpSal1Seg"
        Me.lblmmbTmpSal1Seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpSal1Seg.TabIndex = 102
        Me.lblmmbTmpSal1Seg.Text = "(XXX,X seg)"
        '
        'lblmmbTmpSal1
        '
        Me.lblmmbTmpSal1.AutoSize = True
        Me.lblmmbTmpSal1.Location = New System.Drawing.Point(284, 15)
        Me.lblmmbTmpSal1.Name = "lblmmbTmpSal1"
        Me.lblmmbTmpSal1.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpSal1.TabIndex = 101
        Me.lblmmbTmpSal1.Text = "Tmp Activación"
        '
        'TabPage25
        '
        Me.TabPage25.Controls.Add(Me.lblmmbConfSalida2)
        Me.TabPage25.Controls.Add(Me.lblmmbDescripcionSal2)
        Me.TabPage25.Controls.Add(Me.txtmmbDescripcionSal2)
        Me.TabPage25.Controls.Add(Me.cmbmmbConfSalida2)
        Me.TabPage25.Controls.Add(Me.txtmmbTmpSal2)
        Me.TabPage25.Controls.Add(Me.lblmmbTmpSal2Seg)
        Me.TabPage25.Controls.Add(Me.lblmmbTmpSal2)
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(469, 73)
        Me.TabPage25.TabIndex = 1
        Me.TabPage25.Text = "S2"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'lblmmbConfSalida2
        '
        Me.lblmmbConfSalida2.AutoSize = True
        Me.lblmmbConfSalida2.Location = New System.Drawing.Point(6, 15)
        Me.lblmmbConfSalida2.Name = "lblmmbConfSalida2"
        Me.lblmmbConfSalida2.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbConfSalida2.TabIndex = 122
        Me.lblmmbConfSalida2.Text = "Opciones :"
        '
        'lblmmbDescripcionSal2
        '
        Me.lblmmbDescripcionSal2.AutoSize = True
        Me.lblmmbDescripcionSal2.Location = New System.Drawing.Point(6, 48)
        Me.lblmmbDescripcionSal2.Name = "lblmmbDescripcionSal2"
        Me.lblmmbDescripcionSal2.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionSal2.TabIndex = 121
        Me.lblmmbDescripcionSal2.Text = "Descripción :"
        '
        'txtmmbDescripcionSal2
        '
        Me.txtmmbDescripcionSal2.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionSal2.MaxLength = 14
        Me.txtmmbDescripcionSal2.Name = "txtmmbDescripcionSal2"
        Me.txtmmbDescripcionSal2.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionSal2.TabIndex = 120
        '
        'cmbmmbConfSalida2
        '
        Me.cmbmmbConfSalida2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbConfSalida2.FormattingEnabled = True
        Me.cmbmmbConfSalida2.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbConfSalida2.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbConfSalida2.Name = "cmbmmbConfSalida2"
        Me.cmbmmbConfSalida2.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbConfSalida2.TabIndex = 105
        '
        'txtmmbTmpSal2
        '
        Me.txtmmbTmpSal2.Location = New System.Drawing.Point(302, 31)
        Me.txtmmbTmpSal2.Mask = "999,9"
        Me.txtmmbTmpSal2.Name = "txtmmbTmpSal2"
        Me.txtmmbTmpSal2.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpSal2.TabIndex = 104
        Me.txtmmbTmpSal2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbTmpSal2Seg
        '
        Me.lblmmbTmpSal2Seg.AutoSize = True
        Me.lblmmbTmpSal2Seg.Location = New System.Drawing.Point(296, 54)
        Me.lblmmbTmpSal2Seg.Name = "lblmmbTmpSal2Seg"
        Me.lblmmbTmpSal2Seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpSal2Seg.TabIndex = 102
        Me.lblmmbTmpSal2Seg.Text = "(XXX,X seg)"
        '
        'lblmmbTmpSal2
        '
        Me.lblmmbTmpSal2.AutoSize = True
        Me.lblmmbTmpSal2.Location = New System.Drawing.Point(284, 15)
        Me.lblmmbTmpSal2.Name = "lblmmbTmpSal2"
        Me.lblmmbTmpSal2.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpSal2.TabIndex = 101
        Me.lblmmbTmpSal2.Text = "Tmp Activación"
        '
        'TabPage26
        '
        Me.TabPage26.Controls.Add(Me.lblmmbConfSalida3)
        Me.TabPage26.Controls.Add(Me.lblmmbDescripcionSal3)
        Me.TabPage26.Controls.Add(Me.txtmmbDescripcionSal3)
        Me.TabPage26.Controls.Add(Me.cmbmmbConfSalida3)
        Me.TabPage26.Controls.Add(Me.txtmmbTmpSal3)
        Me.TabPage26.Controls.Add(Me.lblmmbTmpSal3Seg)
        Me.TabPage26.Controls.Add(Me.lblmmbTmpSal3)
        Me.TabPage26.Location = New System.Drawing.Point(4, 22)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage26.Size = New System.Drawing.Size(469, 73)
        Me.TabPage26.TabIndex = 2
        Me.TabPage26.Text = "S3"
        Me.TabPage26.UseVisualStyleBackColor = True
        '
        'lblmmbConfSalida3
        '
        Me.lblmmbConfSalida3.AutoSize = True
        Me.lblmmbConfSalida3.Location = New System.Drawing.Point(6, 15)
        Me.lblmmbConfSalida3.Name = "lblmmbConfSalida3"
        Me.lblmmbConfSalida3.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbConfSalida3.TabIndex = 125
        Me.lblmmbConfSalida3.Text = "Opciones :"
        '
        'lblmmbDescripcionSal3
        '
        Me.lblmmbDescripcionSal3.AutoSize = True
        Me.lblmmbDescripcionSal3.Location = New System.Drawing.Point(6, 48)
        Me.lblmmbDescripcionSal3.Name = "lblmmbDescripcionSal3"
        Me.lblmmbDescripcionSal3.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionSal3.TabIndex = 124
        Me.lblmmbDescripcionSal3.Text = "Descripción :"
        '
        'txtmmbDescripcionSal3
        '
        Me.txtmmbDescripcionSal3.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionSal3.MaxLength = 14
        Me.txtmmbDescripcionSal3.Name = "txtmmbDescripcionSal3"
        Me.txtmmbDescripcionSal3.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionSal3.TabIndex = 123
        '
        'cmbmmbConfSalida3
        '
        Me.cmbmmbConfSalida3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbConfSalida3.FormattingEnabled = True
        Me.cmbmmbConfSalida3.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbConfSalida3.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbConfSalida3.Name = "cmbmmbConfSalida3"
        Me.cmbmmbConfSalida3.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbConfSalida3.TabIndex = 105
        '
        'txtmmbTmpSal3
        '
        Me.txtmmbTmpSal3.Location = New System.Drawing.Point(302, 31)
        Me.txtmmbTmpSal3.Mask = "999,9"
        Me.txtmmbTmpSal3.Name = "txtmmbTmpSal3"
    End Sub
End Class
