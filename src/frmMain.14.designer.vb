Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        Dim DataGridViewCellStyle139 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle140 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle141 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle142 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle147 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle148 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle149 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle150 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle151 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle152 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle153 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle154 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle155 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle156 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txtmmbTmpSal3.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpSal3.TabIndex = 104
        Me.txtmmbTmpSal3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblmmbTmpSal3Seg.AutoSize = True
        Me.lblmmbTmpSal3Seg.Location = New System.Drawing.Point(296, 54)
        Me.lblmmbTmpSal3Seg.Name = "lblmmbTmpSal3Seg"
        Me.lblmmbTmpSal3Seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpSal3Seg.TabIndex = 102
        Me.lblmmbTmpSal3Seg.Text = "(XXX,X seg)"
        Me.lblmmbTmpSal3.AutoSize = True
        Me.lblmmbTmpSal3.Location = New System.Drawing.Point(284, 15)
        Me.lblmmbTmpSal3.Name = "lblmmbTmpSal3"
        Me.lblmmbTmpSal3.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpSal3.TabIndex = 101
        Me.lblmmbTmpSal3.Text = "Tmp Activación"
        Me.TabPage27.Controls.Add(Me.lblmmbConfSalida4)
        Me.TabPage27.Controls.Add(Me.lblmmbDescripcionSal4)
        Me.TabPage27.Controls.Add(Me.txtmmbDescripcionSal4)
        Me.TabPage27.Controls.Add(Me.cmbmmbConfSalida4)
        Me.TabPage27.Controls.Add(Me.txtmmbTmpSal4)
        Me.TabPage27.Controls.Add(Me.lblmmbTmpSal4Seg)
        Me.TabPage27.Controls.Add(Me.lblmmbTmpSal4)
        Me.TabPage27.Location = New System.Drawing.Point(4, 22)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage27.Size = New System.Drawing.Size(469, 73)
        Me.TabPage27.TabIndex = 3
        Me.TabPage27.Text = "S4"
        Me.TabPage27.UseVisualStyleBackColor = True
        Me.lblmmbConfSalida4.AutoSize = True
        Me.lblmmbConfSalida4.Location = New System.Drawing.Point(6, 15)
        Me.lblmmbConfSalida4.Name = "lblmmbConfSalida4"
        Me.lblmmbConfSalida4.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbConfSalida4.TabIndex = 125
        Me.lblmmbConfSalida4.Text = "Opciones :"
        Me.lblmmbDescripcionSal4.AutoSize = True
        Me.lblmmbDescripcionSal4.Location = New System.Drawing.Point(6, 48)
        Me.lblmmbDescripcionSal4.Name = "lblmmbDescripcionSal4"
        Me.lblmmbDescripcionSal4.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionSal4.TabIndex = 124
        Me.lblmmbDescripcionSal4.Text = "Descripción :"
        Me.txtmmbDescripcionSal4.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionSal4.MaxLength = 14
        Me.txtmmbDescripcionSal4.Name = "txtmmbDescripcionSal4"
        Me.txtmmbDescripcionSal4.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionSal4.TabIndex = 123
        Me.cmbmmbConfSalida4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbConfSalida4.FormattingEnabled = True
        Me.cmbmmbConfSalida4.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbConfSalida4.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbConfSalida4.Name = "cmbmmbConfSalida4"
        Me.cmbmmbConfSalida4.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbConfSalida4.TabIndex = 105
        Me.txtmmbTmpSal4.Location = New System.Drawing.Point(302, 31)
        Me.txtmmbTmpSal4.Mask = "999,9"
        Me.txtmmbTmpSal4.Name = "txtmmbTmpSal4"
        Me.txtmmbTmpSal4.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpSal4.TabIndex = 104
        Me.txtmmbTmpSal4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblmmbTmpSal4Seg.AutoSize = True
        Me.lblmmbTmpSal4Seg.Location = New System.Drawing.Point(296, 54)
        Me.lblmmbTmpSal4Seg.Name = "lblmmbTmpSal4Seg"
        Me.lblmmbTmpSal4Seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpSal4Seg.TabIndex = 102
        Me.lblmmbTmpSal4Seg.Text = "(XXX,X seg)"
        Me.lblmmbTmpSal4.AutoSize = True
        Me.lblmmbTmpSal4.Location = New System.Drawing.Point(284, 15)
        Me.lblmmbTmpSal4.Name = "lblmmbTmpSal4"
        Me.lblmmbTmpSal4.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpSal4.TabIndex = 101
        Me.lblmmbTmpSal4.Text = "Tmp Activación"
        Me.TabPage1.Controls.Add(Me.lblmmbConfSalida5)
        Me.TabPage1.Controls.Add(Me.lblmmbDescripcionSal5)
        Me.TabPage1.Controls.Add(Me.txtmmbDescripcionSal5)
        Me.TabPage1.Controls.Add(Me.cmbmmbConfSalida5)
        Me.TabPage1.Controls.Add(Me.txtmmbTmpSal5)
        Me.TabPage1.Controls.Add(Me.lblmmbTmpSal5Seg)
        Me.TabPage1.Controls.Add(Me.lblmmbTmpSal5)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(469, 73)
        Me.TabPage1.TabIndex = 4
        Me.TabPage1.Text = "S5"
        Me.TabPage1.UseVisualStyleBackColor = True
        Me.lblmmbConfSalida5.AutoSize = True
        Me.lblmmbConfSalida5.Location = New System.Drawing.Point(6, 15)
        Me.lblmmbConfSalida5.Name = "lblmmbConfSalida5"
        Me.lblmmbConfSalida5.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbConfSalida5.TabIndex = 125
        Me.lblmmbConfSalida5.Text = "Opciones :"
        Me.lblmmbDescripcionSal5.AutoSize = True
        Me.lblmmbDescripcionSal5.Location = New System.Drawing.Point(6, 48)
        Me.lblmmbDescripcionSal5.Name = "lblmmbDescripcionSal5"
        Me.lblmmbDescripcionSal5.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionSal5.TabIndex = 124
        Me.lblmmbDescripcionSal5.Text = "Descripción :"
        Me.txtmmbDescripcionSal5.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionSal5.MaxLength = 14
        Me.txtmmbDescripcionSal5.Name = "txtmmbDescripcionSal5"
        Me.txtmmbDescripcionSal5.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionSal5.TabIndex = 123
        Me.cmbmmbConfSalida5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbConfSalida5.FormattingEnabled = True
        Me.cmbmmbConfSalida5.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbConfSalida5.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbConfSalida5.Name = "cmbmmbConfSalida5"
        Me.cmbmmbConfSalida5.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbConfSalida5.TabIndex = 105
        Me.txtmmbTmpSal5.Location = New System.Drawing.Point(302, 31)
        Me.txtmmbTmpSal5.Mask = "999,9"
        Me.txtmmbTmpSal5.Name = "txtmmbTmpSal5"
        Me.txtmmbTmpSal5.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpSal5.TabIndex = 104
        Me.txtmmbTmpSal5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblmmbTmpSal5Seg.AutoSize = True
        Me.lblmmbTmpSal5Seg.Location = New System.Drawing.Point(296, 54)
        Me.lblmmbTmpSal5Seg.Name = "lblmmbTmpSal5Seg"
        Me.lblmmbTmpSal5Seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpSal5Seg.TabIndex = 102
        Me.lblmmbTmpSal5Seg.Text = "(XXX,X seg)"
        Me.lblmmbTmpSal5.AutoSize = True
        Me.lblmmbTmpSal5.Location = New System.Drawing.Point(284, 15)
        Me.lblmmbTmpSal5.Name = "lblmmbTmpSal5"
        Me.lblmmbTmpSal5.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpSal5.TabIndex = 101
        Me.lblmmbTmpSal5.Text = "Tmp Activación"
        Me.TabPage2.Controls.Add(Me.lblmmbConfSalida6)
        Me.TabPage2.Controls.Add(Me.lblmmbDescripcionSal6)
        Me.TabPage2.Controls.Add(Me.txtmmbDescripcionSal6)
        Me.TabPage2.Controls.Add(Me.cmbmmbConfSalida6)
        Me.TabPage2.Controls.Add(Me.txtmmbTmpSal6)
        Me.TabPage2.Controls.Add(Me.lblmmbTmpSal6Seg)
        Me.TabPage2.Controls.Add(Me.lblmmbTmpSal6)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(469, 73)
        Me.TabPage2.TabIndex = 5
        Me.TabPage2.Text = "S6"
        Me.TabPage2.UseVisualStyleBackColor = True
        Me.lblmmbConfSalida6.AutoSize = True
        Me.lblmmbConfSalida6.Location = New System.Drawing.Point(6, 15)
        Me.lblmmbConfSalida6.Name = "lblmmbConfSalida6"
        Me.lblmmbConfSalida6.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbConfSalida6.TabIndex = 125
        Me.lblmmbConfSalida6.Text = "Opciones :"
        Me.lblmmbDescripcionSal6.AutoSize = True
        Me.lblmmbDescripcionSal6.Location = New System.Drawing.Point(6, 48)
        Me.lblmmbDescripcionSal6.Name = "lblmmbDescripcionSal6"
        Me.lblmmbDescripcionSal6.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionSal6.TabIndex = 124
        Me.lblmmbDescripcionSal6.Text = "Descripción :"
        Me.txtmmbDescripcionSal6.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionSal6.MaxLength = 14
        Me.txtmmbDescripcionSal6.Name = "txtmmbDescripcionSal6"
        Me.txtmmbDescripcionSal6.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionSal6.TabIndex = 123
        Me.cmbmmbConfSalida6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbConfSalida6.FormattingEnabled = True
        Me.cmbmmbConfSalida6.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbConfSalida6.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbConfSalida6.Name = "cmbmmbConfSalida6"
        Me.cmbmmbConfSalida6.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbConfSalida6.TabIndex = 105
        Me.txtmmbTmpSal6.Location = New System.Drawing.Point(302, 31)
        Me.txtmmbTmpSal6.Mask = "999,9"
        Me.txtmmbTmpSal6.Name = "txtmmbTmpSal6"
        Me.txtmmbTmpSal6.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpSal6.TabIndex = 104
        Me.txtmmbTmpSal6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblmmbTmpSal6Seg.AutoSize = True
        Me.lblmmbTmpSal6Seg.Location = New System.Drawing.Point(296, 54)
        Me.lblmmbTmpSal6Seg.Name = "lblmmbTmpSal6Seg"
        Me.lblmmbTmpSal6Seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpSal6Seg.TabIndex = 102
        Me.lblmmbTmpSal6Seg.Text = "(XXX,X seg)"
        Me.lblmmbTmpSal6.AutoSize = True
        Me.lblmmbTmpSal6.Location = New System.Drawing.Point(284, 15)
        Me.lblmmbTmpSal6.Name = "lblmmbTmpSal6"
        Me.lblmmbTmpSal6.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpSal6.TabIndex = 101
        Me.lblmmbTmpSal6.Text = "Tmp Activación"
        Me.TabPage3.Controls.Add(Me.lblmmbConfSalida7)
        Me.TabPage3.Controls.Add(Me.lblmmbDescripcionSal7)
        Me.TabPage3.Controls.Add(Me.txtmmbDescripcionSal7)
        Me.TabPage3.Controls.Add(Me.cmbmmbConfSalida7)
        Me.TabPage3.Controls.Add(Me.txtmmbTmpSal7)
        Me.TabPage3.Controls.Add(Me.lblmmbTmpSal7Seg)
        Me.TabPage3.Controls.Add(Me.lblmmbTmpSal7)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(469, 73)
        Me.TabPage3.TabIndex = 6
        Me.TabPage3.Text = "S7"
        Me.TabPage3.UseVisualStyleBackColor = True
        Me.lblmmbConfSalida7.AutoSize = True
        Me.lblmmbConfSalida7.Location = New System.Drawing.Point(6, 15)
        Me.lblmmbConfSalida7.Name = "lblmmbConfSalida7"
        Me.lblmmbConfSalida7.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbConfSalida7.TabIndex = 125
        Me.lblmmbConfSalida7.Text = "Opciones :"
        Me.lblmmbDescripcionSal7.AutoSize = True
        Me.lblmmbDescripcionSal7.Location = New System.Drawing.Point(6, 48)
        Me.lblmmbDescripcionSal7.Name = "lblmmbDescripcionSal7"
        Me.lblmmbDescripcionSal7.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionSal7.TabIndex = 124
        Me.lblmmbDescripcionSal7.Text = "Descripción :"
        Me.txtmmbDescripcionSal7.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionSal7.MaxLength = 14
        Me.txtmmbDescripcionSal7.Name = "txtmmbDescripcionSal7"
        Me.txtmmbDescripcionSal7.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionSal7.TabIndex = 123
        Me.cmbmmbConfSalida7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbConfSalida7.FormattingEnabled = True
        Me.cmbmmbConfSalida7.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbConfSalida7.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbConfSalida7.Name = "cmbmmbConfSalida7"
        Me.cmbmmbConfSalida7.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbConfSalida7.TabIndex = 105
        Me.txtmmbTmpSal7.Location = New System.Drawing.Point(302, 31)
        Me.txtmmbTmpSal7.Mask = "999,9"
        Me.txtmmbTmpSal7.Name = "txtmmbTmpSal7"
        Me.txtmmbTmpSal7.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpSal7.TabIndex = 104
        Me.txtmmbTmpSal7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblmmbTmpSal7Seg.AutoSize = True
        Me.lblmmbTmpSal7Seg.Location = New System.Drawing.Point(296, 54)
        Me.lblmmbTmpSal7Seg.Name = "lblmmbTmpSal7Seg"
        Me.lblmmbTmpSal7Seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpSal7Seg.TabIndex = 102
        Me.lblmmbTmpSal7Seg.Text = "(XXX,X seg)"
        Me.lblmmbTmpSal7.AutoSize = True
        Me.lblmmbTmpSal7.Location = New System.Drawing.Point(284, 15)
        Me.lblmmbTmpSal7.Name = "lblmmbTmpSal7"
        Me.lblmmbTmpSal7.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpSal7.TabIndex = 101
        Me.lblmmbTmpSal7.Text = "Tmp Activación"
        Me.TabPage4.Controls.Add(Me.lblmmbConfSalida8)
        Me.TabPage4.Controls.Add(Me.lblmmbDescripcionSal8)
        Me.TabPage4.Controls.Add(Me.txtmmbDescripcionSal8)
        Me.TabPage4.Controls.Add(Me.cmbmmbConfSalida8)
        Me.TabPage4.Controls.Add(Me.txtmmbTmpSal8)
        Me.TabPage4.Controls.Add(Me.lblmmbTmpSal8Seg)
        Me.TabPage4.Controls.Add(Me.lblmmbTmpSal8)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(469, 73)
        Me.TabPage4.TabIndex = 7
        Me.TabPage4.Text = "S8"
        Me.TabPage4.UseVisualStyleBackColor = True
        Me.lblmmbConfSalida8.AutoSize = True
        Me.lblmmbConfSalida8.Location = New System.Drawing.Point(6, 15)
        Me.lblmmbConfSalida8.Name = "lblmmbConfSalida8"
        Me.lblmmbConfSalida8.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbConfSalida8.TabIndex = 125
        Me.lblmmbConfSalida8.Text = "Opciones :"
        Me.lblmmbDescripcionSal8.AutoSize = True
        Me.lblmmbDescripcionSal8.Location = New System.Drawing.Point(6, 48)
        Me.lblmmbDescripcionSal8.Name = "lblmmbDescripcionSal8"
        Me.lblmmbDescripcionSal8.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionSal8.TabIndex = 124
        Me.lblmmbDescripcionSal8.Text = "Descripción :"
        Me.txtmmbDescripcionSal8.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionSal8.MaxLength = 14
        Me.txtmmbDescripcionSal8.Name = "txtmmbDescripcionSal8"
        Me.txtmmbDescripcionSal8.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionSal8.TabIndex = 123
        Me.cmbmmbConfSalida8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbConfSalida8.FormattingEnabled = True
        Me.cmbmmbConfSalida8.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbConfSalida8.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbConfSalida8.Name = "cmbmmbConfSalida8"
        Me.cmbmmbConfSalida8.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbConfSalida8.TabIndex = 105
        Me.txtmmbTmpSal8.Location = New System.Drawing.Point(302, 31)
        Me.txtmmbTmpSal8.Mask = "999,9"
        Me.txtmmbTmpSal8.Name = "txtmmbTmpSal8"
        Me.txtmmbTmpSal8.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpSal8.TabIndex = 104
        Me.txtmmbTmpSal8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblmmbTmpSal8Seg.AutoSize = True
        Me.lblmmbTmpSal8Seg.Location = New System.Drawing.Point(296, 54)
        Me.lblmmbTmpSal8Seg.Name = "lblmmbTmpSal8Seg"
        Me.lblmmbTmpSal8Seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpSal8Seg.TabIndex = 102
        Me.lblmmbTmpSal8Seg.Text = "(XXX,X seg)"
        Me.lblmmbTmpSal8.AutoSize = True
        Me.lblmmbTmpSal8.Location = New System.Drawing.Point(284, 15)
        Me.lblmmbTmpSal8.Name = "lblmmbTmpSal8"
        Me.lblmmbTmpSal8.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpSal8.TabIndex = 101
        Me.lblmmbTmpSal8.Text = "Tmp Activación"
        Me.TabPage5.Controls.Add(Me.Label365)
        Me.TabPage5.Controls.Add(Me.lblmmbDescripcionSal9)
        Me.TabPage5.Controls.Add(Me.txtmmbDescripcionSal9)
        Me.TabPage5.Controls.Add(Me.cmbmmbConfSalida9)
        Me.TabPage5.Controls.Add(Me.txtmmbTmpSal9)
        Me.TabPage5.Controls.Add(Me.lblmmbTmpSal9Seg)
        Me.TabPage5.Controls.Add(Me.lblmmbTmpSal9)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(469, 73)
        Me.TabPage5.TabIndex = 8
        Me.TabPage5.Text = "S9"
        Me.TabPage5.UseVisualStyleBackColor = True
        Me.Label365.AutoSize = True
        Me.Label365.Location = New System.Drawing.Point(6, 15)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(58, 13)
        Me.Label365.TabIndex = 125
        Me.Label365.Text = "Opciones :"
        Me.lblmmbDescripcionSal9.AutoSize = True
        Me.lblmmbDescripcionSal9.Location = New System.Drawing.Point(6, 48)
        Me.lblmmbDescripcionSal9.Name = "lblmmbDescripcionSal9"
        Me.lblmmbDescripcionSal9.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionSal9.TabIndex = 124
        Me.lblmmbDescripcionSal9.Text = "Descripción :"
        Me.txtmmbDescripcionSal9.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionSal9.MaxLength = 14
        Me.txtmmbDescripcionSal9.Name = "txtmmbDescripcionSal9"
        Me.txtmmbDescripcionSal9.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionSal9.TabIndex = 123
        Me.cmbmmbConfSalida9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbConfSalida9.FormattingEnabled = True
        Me.cmbmmbConfSalida9.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbConfSalida9.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbConfSalida9.Name = "cmbmmbConfSalida9"
        Me.cmbmmbConfSalida9.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbConfSalida9.TabIndex = 105
        Me.txtmmbTmpSal9.Location = New System.Drawing.Point(302, 31)
        Me.txtmmbTmpSal9.Mask = "999,9"
        Me.txtmmbTmpSal9.Name = "txtmmbTmpSal9"
        Me.txtmmbTmpSal9.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpSal9.TabIndex = 104
        Me.txtmmbTmpSal9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblmmbTmpSal9Seg.AutoSize = True
        Me.lblmmbTmpSal9Seg.Location = New System.Drawing.Point(296, 54)
        Me.lblmmbTmpSal9Seg.Name = "lblmmbTmpSal9Seg"
        Me.lblmmbTmpSal9Seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpSal9Seg.TabIndex = 102
        Me.lblmmbTmpSal9Seg.Text = "(XXX,X seg)"
        Me.lblmmbTmpSal9.AutoSize = True
        Me.lblmmbTmpSal9.Location = New System.Drawing.Point(284, 15)
        Me.lblmmbTmpSal9.Name = "lblmmbTmpSal9"
        Me.lblmmbTmpSal9.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpSal9.TabIndex = 101
        Me.lblmmbTmpSal9.Text = "Tmp Activación"
        Me.TabPage6.Controls.Add(Me.lblmmbConfSalidaPot)
        Me.TabPage6.Controls.Add(Me.lblmmbDescripcionSalPot)
        Me.TabPage6.Controls.Add(Me.txtmmbDescripcionSalPot)
        Me.TabPage6.Controls.Add(Me.txtmmbTmpSalPot)
        Me.TabPage6.Controls.Add(Me.lblmmbTmpSalPotSeg)
        Me.TabPage6.Controls.Add(Me.lblmmbTmpSalPot)
        Me.TabPage6.Controls.Add(Me.cmbmmbConfSalidaPot)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(469, 73)
        Me.TabPage6.TabIndex = 9
        Me.TabPage6.Text = "Salida Potencia"
        Me.TabPage6.UseVisualStyleBackColor = True
        Me.lblmmbConfSalidaPot.AutoSize = True
        Me.lblmmbConfSalidaPot.Location = New System.Drawing.Point(6, 15)
        Me.lblmmbConfSalidaPot.Name = "lblmmbConfSalidaPot"
        Me.lblmmbConfSalidaPot.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbConfSalidaPot.TabIndex = 125
        Me.lblmmbConfSalidaPot.Text = "Opciones :"
        Me.lblmmbDescripcionSalPot.AutoSize = True
        Me.lblmmbDescripcionSalPot.Location = New System.Drawing.Point(6, 48)
        Me.lblmmbDescripcionSalPot.Name = "lblmmbDescripcionSalPot"
        Me.lblmmbDescripcionSalPot.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionSalPot.TabIndex = 124
        Me.lblmmbDescripcionSalPot.Text = "Descripción :"
        Me.txtmmbDescripcionSalPot.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionSalPot.MaxLength = 14
        Me.txtmmbDescripcionSalPot.Name = "txtmmbDescripcionSalPot"
        Me.txtmmbDescripcionSalPot.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionSalPot.TabIndex = 123
        Me.txtmmbTmpSalPot.Location = New System.Drawing.Point(302, 31)
        Me.txtmmbTmpSalPot.Mask = "999,9"
        Me.txtmmbTmpSalPot.Name = "txtmmbTmpSalPot"
        Me.txtmmbTmpSalPot.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpSalPot.TabIndex = 104
        Me.txtmmbTmpSalPot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblmmbTmpSalPotSeg.AutoSize = True
        Me.lblmmbTmpSalPotSeg.Location = New System.Drawing.Point(296, 54)
        Me.lblmmbTmpSalPotSeg.Name = "lblmmbTmpSalPotSeg"
        Me.lblmmbTmpSalPotSeg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpSalPotSeg.TabIndex = 102
        Me.lblmmbTmpSalPotSeg.Text = "(XXX,X seg)"
        Me.lblmmbTmpSalPot.AutoSize = True
        Me.lblmmbTmpSalPot.Location = New System.Drawing.Point(284, 15)
        Me.lblmmbTmpSalPot.Name = "lblmmbTmpSalPot"
        Me.lblmmbTmpSalPot.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpSalPot.TabIndex = 101
        Me.lblmmbTmpSalPot.Text = "Tmp Activación"
        Me.cmbmmbConfSalidaPot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbConfSalidaPot.FormattingEnabled = True
        Me.cmbmmbConfSalidaPot.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbConfSalidaPot.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbConfSalidaPot.Name = "cmbmmbConfSalidaPot"
        Me.cmbmmbConfSalidaPot.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbConfSalidaPot.TabIndex = 47
        Me.lblmmbTensionBateriaBajaV.AutoSize = True
        Me.lblmmbTensionBateriaBajaV.Location = New System.Drawing.Point(208, 200)
        Me.lblmmbTensionBateriaBajaV.Name = "lblmmbTensionBateriaBajaV"
        Me.lblmmbTensionBateriaBajaV.Size = New System.Drawing.Size(14, 13)
        Me.lblmmbTensionBateriaBajaV.TabIndex = 133
        Me.lblmmbTensionBateriaBajaV.Text = "V"
        Me.txtmmbTensionBateriaBaja.Location = New System.Drawing.Point(159, 193)
        Me.txtmmbTensionBateriaBaja.Mask = "99,99"
        Me.txtmmbTensionBateriaBaja.Name = "txtmmbTensionBateriaBaja"
        Me.txtmmbTensionBateriaBaja.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTensionBateriaBaja.TabIndex = 15
        Me.btnmmbEscribirMemoria.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnmmbEscribirMemoria.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnmmbEscribirMemoria.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnmmbEscribirMemoria.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnmmbEscribirMemoria.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnmmbEscribirMemoria.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnmmbEscribirMemoria.Location = New System.Drawing.Point(905, 668)
        Me.btnmmbEscribirMemoria.Name = "btnmmbEscribirMemoria"
        Me.btnmmbEscribirMemoria.Size = New System.Drawing.Size(100, 28)
        Me.btnmmbEscribirMemoria.TabIndex = 53
        Me.btnmmbEscribirMemoria.Text = "Escribir"
        Me.btnmmbEscribirMemoria.UseVisualStyleBackColor = True
        Me.btnMMBLeerParametros.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMMBLeerParametros.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnMMBLeerParametros.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnMMBLeerParametros.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMMBLeerParametros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMMBLeerParametros.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnMMBLeerParametros.Location = New System.Drawing.Point(905, 634)
        Me.btnMMBLeerParametros.Name = "btnMMBLeerParametros"
        Me.btnMMBLeerParametros.Size = New System.Drawing.Size(100, 28)
        Me.btnMMBLeerParametros.TabIndex = 55
        Me.btnMMBLeerParametros.Text = "Leer"
        Me.btnMMBLeerParametros.UseVisualStyleBackColor = True
        Me.lblmmbMaximaTemperaturaC.AutoSize = True
        Me.lblmmbMaximaTemperaturaC.Location = New System.Drawing.Point(209, 339)
        Me.lblmmbMaximaTemperaturaC.Name = "lblmmbMaximaTemperaturaC"
        Me.lblmmbMaximaTemperaturaC.Size = New System.Drawing.Size(21, 13)
        Me.lblmmbMaximaTemperaturaC.TabIndex = 4
        Me.lblmmbMaximaTemperaturaC.Text = "º C"
        Me.txtmmbMaxCorrienteBaliza.Location = New System.Drawing.Point(159, 221)
        Me.txtmmbMaxCorrienteBaliza.Mask = "99,99"
        Me.txtmmbMaxCorrienteBaliza.Name = "txtmmbMaxCorrienteBaliza"
        Me.txtmmbMaxCorrienteBaliza.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbMaxCorrienteBaliza.TabIndex = 16
        Me.chkmmbIncluirDescripciones.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkmmbIncluirDescripciones.AutoSize = True
        Me.chkmmbIncluirDescripciones.Location = New System.Drawing.Point(646, 675)
        Me.chkmmbIncluirDescripciones.Name = "chkmmbIncluirDescripciones"
        Me.chkmmbIncluirDescripciones.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkmmbIncluirDescripciones.Size = New System.Drawing.Size(122, 17)
        Me.chkmmbIncluirDescripciones.TabIndex = 51
        Me.chkmmbIncluirDescripciones.Text = "Incluir descripciones"
        Me.chkmmbIncluirDescripciones.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkmmbIncluirDescripciones.UseVisualStyleBackColor = True
        Me.GroupBox18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox18.Controls.Add(Me.txtmmbFechaFabricacion)
        Me.GroupBox18.Controls.Add(Me.lblmmbFechaFabricacion)
        Me.GroupBox18.Controls.Add(Me.txtmmbNumSerie)
        Me.GroupBox18.Controls.Add(Me.lblmmbNumSerie)
        Me.GroupBox18.Controls.Add(Me.txtmmbHardware)
        Me.GroupBox18.Controls.Add(Me.lblmmbHardware)
        Me.GroupBox18.Controls.Add(Me.txtmmbFirmware)
        Me.GroupBox18.Controls.Add(Me.lblmmbFirmware)
        Me.GroupBox18.Controls.Add(Me.txtmmbDispositivo)
        Me.GroupBox18.Controls.Add(Me.lblmmbDispositivo)
        Me.GroupBox18.Location = New System.Drawing.Point(839, 394)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(166, 222)
        Me.GroupBox18.TabIndex = 50
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Información:"
        Me.txtmmbFechaFabricacion.Enabled = False
        Me.txtmmbFechaFabricacion.Location = New System.Drawing.Point(101, 161)
        Me.txtmmbFechaFabricacion.Name = "txtmmbFechaFabricacion"
        Me.txtmmbFechaFabricacion.Size = New System.Drawing.Size(59, 20)
        Me.txtmmbFechaFabricacion.TabIndex = 4
        Me.lblmmbFechaFabricacion.AutoSize = True
        Me.lblmmbFechaFabricacion.Location = New System.Drawing.Point(4, 164)
        Me.lblmmbFechaFabricacion.Name = "lblmmbFechaFabricacion"
        Me.lblmmbFechaFabricacion.Size = New System.Drawing.Size(95, 13)
        Me.lblmmbFechaFabricacion.TabIndex = 38
        Me.lblmmbFechaFabricacion.Text = "Fecha fabricación:"
        Me.txtmmbNumSerie.Enabled = False
        Me.txtmmbNumSerie.Location = New System.Drawing.Point(101, 135)
        Me.txtmmbNumSerie.Name = "txtmmbNumSerie"
        Me.txtmmbNumSerie.Size = New System.Drawing.Size(59, 20)
        Me.txtmmbNumSerie.TabIndex = 3
        Me.lblmmbNumSerie.AutoSize = True
        Me.lblmmbNumSerie.Location = New System.Drawing.Point(4, 138)
        Me.lblmmbNumSerie.Name = "lblmmbNumSerie"
        Me.lblmmbNumSerie.Size = New System.Drawing.Size(49, 13)
        Me.lblmmbNumSerie.TabIndex = 36
        Me.lblmmbNumSerie.Text = "Nº Serie:"
        Me.txtmmbHardware.Enabled = False
        Me.txtmmbHardware.Location = New System.Drawing.Point(101, 108)
        Me.txtmmbHardware.Name = "txtmmbHardware"
        Me.txtmmbHardware.Size = New System.Drawing.Size(59, 20)
        Me.txtmmbHardware.TabIndex = 2
        Me.lblmmbHardware.AutoSize = True
        Me.lblmmbHardware.Location = New System.Drawing.Point(4, 111)
        Me.lblmmbHardware.Name = "lblmmbHardware"
        Me.lblmmbHardware.Size = New System.Drawing.Size(59, 13)
        Me.lblmmbHardware.TabIndex = 34
        Me.lblmmbHardware.Text = "Hardware :"
        Me.txtmmbFirmware.Enabled = False
        Me.txtmmbFirmware.Location = New System.Drawing.Point(101, 81)
        Me.txtmmbFirmware.Name = "txtmmbFirmware"
        Me.txtmmbFirmware.Size = New System.Drawing.Size(59, 20)
        Me.txtmmbFirmware.TabIndex = 1
        Me.lblmmbFirmware.AutoSize = True
        Me.lblmmbFirmware.Location = New System.Drawing.Point(4, 84)
        Me.lblmmbFirmware.Name = "lblmmbFirmware"
        Me.lblmmbFirmware.Size = New System.Drawing.Size(52, 13)
        Me.lblmmbFirmware.TabIndex = 34
        Me.lblmmbFirmware.Text = "Firmware:"
        Me.txtmmbDispositivo.Enabled = False
        Me.txtmmbDispositivo.Location = New System.Drawing.Point(101, 54)
        Me.txtmmbDispositivo.Name = "txtmmbDispositivo"
        Me.txtmmbDispositivo.Size = New System.Drawing.Size(59, 20)
        Me.txtmmbDispositivo.TabIndex = 0
        Me.lblmmbDispositivo.AutoSize = True
        Me.lblmmbDispositivo.Location = New System.Drawing.Point(4, 57)
        Me.lblmmbDispositivo.Name = "lblmmbDispositivo"
        Me.lblmmbDispositivo.Size = New System.Drawing.Size(61, 13)
        Me.lblmmbDispositivo.TabIndex = 32
        Me.lblmmbDispositivo.Text = "Dispositivo:"
        Me.txtmmbMinDetecNoche.Location = New System.Drawing.Point(159, 278)
        Me.txtmmbMinDetecNoche.Mask = "99,99"
        Me.txtmmbMinDetecNoche.Name = "txtmmbMinDetecNoche"
        Me.txtmmbMinDetecNoche.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbMinDetecNoche.TabIndex = 16
        Me.txtmmbBuenFnoche.Location = New System.Drawing.Point(159, 249)
        Me.txtmmbBuenFnoche.Mask = "99,99"
        Me.txtmmbBuenFnoche.Name = "txtmmbBuenFnoche"
        Me.txtmmbBuenFnoche.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbBuenFnoche.TabIndex = 16
        Me.chkmmbConexionRS232.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkmmbConexionRS232.AutoSize = True
        Me.chkmmbConexionRS232.Location = New System.Drawing.Point(662, 641)
        Me.chkmmbConexionRS232.Name = "chkmmbConexionRS232"
        Me.chkmmbConexionRS232.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkmmbConexionRS232.Size = New System.Drawing.Size(106, 17)
        Me.chkmmbConexionRS232.TabIndex = 51
        Me.chkmmbConexionRS232.Text = "Conexión RS232"
        Me.chkmmbConexionRS232.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkmmbConexionRS232.UseVisualStyleBackColor = True
        Me.lblmmbMaximaTemperatura.AutoSize = True
        Me.lblmmbMaximaTemperatura.Location = New System.Drawing.Point(10, 337)
        Me.lblmmbMaximaTemperatura.Name = "lblmmbMaximaTemperatura"
        Me.lblmmbMaximaTemperatura.Size = New System.Drawing.Size(108, 13)
        Me.lblmmbMaximaTemperatura.TabIndex = 4
        Me.lblmmbMaximaTemperatura.Text = "Máxima temperatura :"
        Me.tabEstadoMMB02.BackColor = System.Drawing.Color.LightSteelBlue
        Me.tabEstadoMMB02.Controls.Add(Me.Panel22)
        Me.tabEstadoMMB02.Location = New System.Drawing.Point(4, 22)
        Me.tabEstadoMMB02.Name = "tabEstadoMMB02"
        Me.tabEstadoMMB02.Padding = New System.Windows.Forms.Padding(3)
        Me.tabEstadoMMB02.Size = New System.Drawing.Size(1051, 717)
        Me.tabEstadoMMB02.TabIndex = 8
        Me.tabEstadoMMB02.Text = "Estado MMB02"
        Me.tabEstadoMMB02.UseVisualStyleBackColor = True
        Me.Panel22.AutoScroll = True
        Me.Panel22.BackColor = System.Drawing.Color.White
        Me.Panel22.Controls.Add(Me.Label217)
        Me.Panel22.Controls.Add(Me.tabmmbMensajesAISestado)
        Me.Panel22.Controls.Add(Me.txtMMBEstadoNumero)
        Me.Panel22.Controls.Add(Me.pboxmmbEstadoComunicaciones)
        Me.Panel22.Controls.Add(Me.btnMMBEstadoBalizaSig)
        Me.Panel22.Controls.Add(Me.GroupBox1)
        Me.Panel22.Controls.Add(Me.btnMMBEstadoBalizaAnt)
        Me.Panel22.Controls.Add(Me.GroupBox21)
        Me.Panel22.Controls.Add(Me.txtMMBEstadoNombre)
        Me.Panel22.Controls.Add(Me.txtMMBEstadoLongitud)
        Me.Panel22.Controls.Add(Me.btnmmbEstadoInterrogacion)
        Me.Panel22.Controls.Add(Me.chkmmbEstadoConexionRS232)
        Me.Panel22.Controls.Add(Me.cmbMMBEstadoRegistroBalizas)
        Me.Panel22.Controls.Add(Me.chkmmbEstadoActualizacionAuto)
        Me.Panel22.Controls.Add(Me.Label214)
        Me.Panel22.Controls.Add(Me.btnVerEstadoMemoriaBal_MMB02)
        Me.Panel22.Controls.Add(Me.txtMMBEstadoFecha)
        Me.Panel22.Controls.Add(Me.btnVerEstadoBaliza_MMB02)
        Me.Panel22.Controls.Add(Me.Label212)
        Me.Panel22.Controls.Add(Me.GroupBox14)
        Me.Panel22.Controls.Add(Me.Label216)
        Me.Panel22.Controls.Add(Me.Label296)
        Me.Panel22.Controls.Add(Me.Label211)
        Me.Panel22.Controls.Add(Me.Label201)
        Me.Panel22.Controls.Add(Me.txtMMBEstadoLatitud)
        Me.Panel22.Controls.Add(Me.txtMMBEstadoRPMGiro1)
        Me.Panel22.Controls.Add(Me.Label210)
        Me.Panel22.Controls.Add(Me.Label202)
        Me.Panel22.Controls.Add(Me.txtMMBEstadoNumSatelites)
        Me.Panel22.Controls.Add(Me.txtMMBEstadoTemp)
        Me.Panel22.Controls.Add(Me.Label209)
        Me.Panel22.Controls.Add(Me.txtMMBEntradaAnalogica6)
        Me.Panel22.Controls.Add(Me.txtMMBEstadoQGPS)
        Me.Panel22.Controls.Add(Me.txtMMBEntradaAnalogica5)
        Me.Panel22.Controls.Add(Me.Label208)
        Me.Panel22.Controls.Add(Me.txtMMBEntradaAnalogica4)
        Me.Panel22.Controls.Add(Me.txtMMBEstadoDistancia)
        Me.Panel22.Controls.Add(Me.txtMMBEntradaAnalogica3)
        Me.Panel22.Controls.Add(Me.Label207)
        Me.Panel22.Controls.Add(Me.txtMMBEntradaAnalogica2)
        Me.Panel22.Controls.Add(Me.txtMMBEstadoTension)
        Me.Panel22.Controls.Add(Me.Label295)
        Me.Panel22.Controls.Add(Me.Label206)
        Me.Panel22.Controls.Add(Me.Label218)
        Me.Panel22.Controls.Add(Me.Label314)
        Me.Panel22.Controls.Add(Me.Label294)
        Me.Panel22.Controls.Add(Me.txtMMBEstadoCorrienteSensor)
        Me.Panel22.Controls.Add(Me.Label204)
        Me.Panel22.Controls.Add(Me.txtMMBEstadoCorrientebaliza)
        Me.Panel22.Controls.Add(Me.Label73)
        Me.Panel22.Controls.Add(Me.txtmmbEstadoCPSolarAcumulada)
        Me.Panel22.Controls.Add(Me.txtMMBEntradaAnalogica1)
        Me.Panel22.Controls.Add(Me.txtmmbEstadoCPSolarInstantanea)
        Me.Panel22.Controls.Add(Me.Label205)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel22.Location = New System.Drawing.Point(3, 3)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(1045, 711)
        Me.Panel22.TabIndex = 51
        Me.Label217.AutoSize = True
        Me.Label217.Location = New System.Drawing.Point(7, 16)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(38, 13)
        Me.Label217.TabIndex = 0
        Me.Label217.Text = "Baliza:"
        Me.tabmmbMensajesAISestado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabmmbMensajesAISestado.Controls.Add(Me.TabInfoMensaje6)
        Me.tabmmbMensajesAISestado.Controls.Add(Me.TabInfoMensaje8)
        Me.tabmmbMensajesAISestado.Controls.Add(Me.TabInfoMensaje21)
        Me.tabmmbMensajesAISestado.Location = New System.Drawing.Point(675, 12)
        Me.tabmmbMensajesAISestado.Name = "tabmmbMensajesAISestado"
        Me.tabmmbMensajesAISestado.SelectedIndex = 0
        Me.tabmmbMensajesAISestado.Size = New System.Drawing.Size(357, 515)
        Me.tabmmbMensajesAISestado.TabIndex = 50
        Me.TabInfoMensaje6.Controls.Add(Me.dgvmmbEstadoMensaje6)
        Me.TabInfoMensaje6.Controls.Add(Me.btnmmbEstadoMsgAis6)
        Me.TabInfoMensaje6.Location = New System.Drawing.Point(4, 22)
        Me.TabInfoMensaje6.Name = "TabInfoMensaje6"
        Me.TabInfoMensaje6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabInfoMensaje6.Size = New System.Drawing.Size(349, 489)
        Me.TabInfoMensaje6.TabIndex = 0
        Me.TabInfoMensaje6.Text = "Mensaje 6"
        Me.TabInfoMensaje6.UseVisualStyleBackColor = True
        Me.dgvmmbEstadoMensaje6.AllowUserToAddRows = False
        Me.dgvmmbEstadoMensaje6.AllowUserToDeleteRows = False
        Me.dgvmmbEstadoMensaje6.AllowUserToResizeRows = False
        DataGridViewCellStyle139.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle139.BackColor = System.Drawing.Color.Linen
        Me.dgvmmbEstadoMensaje6.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle139
        Me.dgvmmbEstadoMensaje6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvmmbEstadoMensaje6.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle140.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle140.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle140.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle140.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle140.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle140.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle140.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvmmbEstadoMensaje6.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle140
        Me.dgvmmbEstadoMensaje6.ColumnHeadersHeight = 25
        Me.dgvmmbEstadoMensaje6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Colmsg6Campo, Me.Colmsg6Valor})
        DataGridViewCellStyle141.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle141.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle141.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        DataGridViewCellStyle141.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle141.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle141.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvmmbEstadoMensaje6.DefaultCellStyle = DataGridViewCellStyle141
        Me.dgvmmbEstadoMensaje6.GridColor = System.Drawing.Color.LightSlateGray
        Me.dgvmmbEstadoMensaje6.Location = New System.Drawing.Point(0, 0)
        Me.dgvmmbEstadoMensaje6.MultiSelect = False
        Me.dgvmmbEstadoMensaje6.Name = "dgvmmbEstadoMensaje6"
        Me.dgvmmbEstadoMensaje6.ReadOnly = True
        DataGridViewCellStyle142.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle142.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle142.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle142.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle142.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle142.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvmmbEstadoMensaje6.RowHeadersDefaultCellStyle = DataGridViewCellStyle142
        Me.dgvmmbEstadoMensaje6.RowHeadersVisible = False
        Me.dgvmmbEstadoMensaje6.RowHeadersWidth = 50
        Me.dgvmmbEstadoMensaje6.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgvmmbEstadoMensaje6.ShowCellErrors = False
        Me.dgvmmbEstadoMensaje6.ShowRowErrors = False
        Me.dgvmmbEstadoMensaje6.Size = New System.Drawing.Size(349, 431)
        Me.dgvmmbEstadoMensaje6.TabIndex = 1
        Me.Colmsg6Campo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle147.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle147.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Colmsg6Campo.DefaultCellStyle = DataGridViewCellStyle147
        Me.Colmsg6Campo.HeaderText = "Campo"
        Me.Colmsg6Campo.Name = "Colmsg6Campo"
        Me.Colmsg6Campo.ReadOnly = True
        Me.Colmsg6Campo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewCellStyle148.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Colmsg6Valor.DefaultCellStyle = DataGridViewCellStyle148
        Me.Colmsg6Valor.HeaderText = "Valor"
        Me.Colmsg6Valor.Name = "Colmsg6Valor"
        Me.Colmsg6Valor.ReadOnly = True
        Me.Colmsg6Valor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.btnmmbEstadoMsgAis6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnmmbEstadoMsgAis6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnmmbEstadoMsgAis6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnmmbEstadoMsgAis6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnmmbEstadoMsgAis6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnmmbEstadoMsgAis6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnmmbEstadoMsgAis6.Location = New System.Drawing.Point(84, 450)
        Me.btnmmbEstadoMsgAis6.Name = "btnmmbEstadoMsgAis6"
        Me.btnmmbEstadoMsgAis6.Size = New System.Drawing.Size(181, 28)
        Me.btnmmbEstadoMsgAis6.TabIndex = 0
        Me.btnmmbEstadoMsgAis6.Tag = "6"
        Me.btnmmbEstadoMsgAis6.Text = "Solicitar estado"
        Me.btnmmbEstadoMsgAis6.UseVisualStyleBackColor = True
        Me.TabInfoMensaje8.Controls.Add(Me.dgvmmbEstadoMensaje8)
        Me.TabInfoMensaje8.Controls.Add(Me.btnmmbEstadoMsgAis8)
        Me.TabInfoMensaje8.Location = New System.Drawing.Point(4, 22)
        Me.TabInfoMensaje8.Name = "TabInfoMensaje8"
        Me.TabInfoMensaje8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabInfoMensaje8.Size = New System.Drawing.Size(347, 489)
        Me.TabInfoMensaje8.TabIndex = 1
        Me.TabInfoMensaje8.Text = "Mensaje 8"
        Me.TabInfoMensaje8.UseVisualStyleBackColor = True
        Me.dgvmmbEstadoMensaje8.AllowUserToAddRows = False
        Me.dgvmmbEstadoMensaje8.AllowUserToDeleteRows = False
        Me.dgvmmbEstadoMensaje8.AllowUserToResizeRows = False
        DataGridViewCellStyle149.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle149.BackColor = System.Drawing.Color.Linen
        Me.dgvmmbEstadoMensaje8.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle149
        Me.dgvmmbEstadoMensaje8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvmmbEstadoMensaje8.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle150.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle150.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle150.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle150.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle150.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle150.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle150.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvmmbEstadoMensaje8.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle150
        Me.dgvmmbEstadoMensaje8.ColumnHeadersHeight = 25
        Me.dgvmmbEstadoMensaje8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.Colmsg8Valor})
        DataGridViewCellStyle151.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle151.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle151.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        DataGridViewCellStyle151.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle151.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle151.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvmmbEstadoMensaje8.DefaultCellStyle = DataGridViewCellStyle151
        Me.dgvmmbEstadoMensaje8.GridColor = System.Drawing.Color.LightSlateGray
        Me.dgvmmbEstadoMensaje8.Location = New System.Drawing.Point(0, 0)
        Me.dgvmmbEstadoMensaje8.MultiSelect = False
        Me.dgvmmbEstadoMensaje8.Name = "dgvmmbEstadoMensaje8"
        Me.dgvmmbEstadoMensaje8.ReadOnly = True
        DataGridViewCellStyle152.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle152.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle152.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle152.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle152.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle152.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvmmbEstadoMensaje8.RowHeadersDefaultCellStyle = DataGridViewCellStyle152
        Me.dgvmmbEstadoMensaje8.RowHeadersVisible = False
        Me.dgvmmbEstadoMensaje8.RowHeadersWidth = 50
        Me.dgvmmbEstadoMensaje8.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgvmmbEstadoMensaje8.ShowCellErrors = False
        Me.dgvmmbEstadoMensaje8.ShowRowErrors = False
        Me.dgvmmbEstadoMensaje8.Size = New System.Drawing.Size(347, 431)
        Me.dgvmmbEstadoMensaje8.TabIndex = 2
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle153.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle153.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle153
        Me.DataGridViewTextBoxColumn1.HeaderText = "Campo"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        DataGridViewCellStyle154.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Colmsg8Valor.DefaultCellStyle = DataGridViewCellStyle154
        Me.Colmsg8Valor.HeaderText = "Valor"
        Me.Colmsg8Valor.Name = "Colmsg8Valor"
        Me.Colmsg8Valor.ReadOnly = True
        Me.Colmsg8Valor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.btnmmbEstadoMsgAis8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnmmbEstadoMsgAis8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnmmbEstadoMsgAis8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnmmbEstadoMsgAis8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnmmbEstadoMsgAis8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnmmbEstadoMsgAis8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnmmbEstadoMsgAis8.Location = New System.Drawing.Point(84, 450)
        Me.btnmmbEstadoMsgAis8.Name = "btnmmbEstadoMsgAis8"
        Me.btnmmbEstadoMsgAis8.Size = New System.Drawing.Size(179, 28)
        Me.btnmmbEstadoMsgAis8.TabIndex = 0
        Me.btnmmbEstadoMsgAis8.Tag = "8"
        Me.btnmmbEstadoMsgAis8.Text = "Solicitar estado"
        Me.btnmmbEstadoMsgAis8.UseVisualStyleBackColor = True
        Me.TabInfoMensaje21.Controls.Add(Me.dgvmmbEstadoMensaje21)
        Me.TabInfoMensaje21.Controls.Add(Me.btnmmbEstadoMsgAis21)
        Me.TabInfoMensaje21.Location = New System.Drawing.Point(4, 22)
        Me.TabInfoMensaje21.Name = "TabInfoMensaje21"
        Me.TabInfoMensaje21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabInfoMensaje21.Size = New System.Drawing.Size(347, 489)
        Me.TabInfoMensaje21.TabIndex = 2
        Me.TabInfoMensaje21.Text = "Mensaje 21"
        Me.TabInfoMensaje21.UseVisualStyleBackColor = True
        Me.dgvmmbEstadoMensaje21.AllowUserToAddRows = False
        Me.dgvmmbEstadoMensaje21.AllowUserToDeleteRows = False
        Me.dgvmmbEstadoMensaje21.AllowUserToResizeRows = False
        DataGridViewCellStyle155.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle155.BackColor = System.Drawing.Color.Linen
        Me.dgvmmbEstadoMensaje21.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle155
        Me.dgvmmbEstadoMensaje21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvmmbEstadoMensaje21.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle156.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle156.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle156.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle156.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle156.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle156.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle156.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvmmbEstadoMensaje21.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle156
        Me.dgvmmbEstadoMensaje21.ColumnHeadersHeight = 25
        Me.dgvmmbEstadoMensaje21.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.Colmsg21Valor})
    End Sub

End Class
