Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Me.Label266.Location = New System.Drawing.Point(24, 187)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(104, 13)
        Me.Label266.TabIndex = 4
        Me.Label266.Text = "Reset módulo radio :"
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.Location = New System.Drawing.Point(216, 187)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(16, 13)
        Me.Label268.TabIndex = 4
        Me.Label268.Text = "h."
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.Location = New System.Drawing.Point(24, 215)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(103, 13)
        Me.Label273.TabIndex = 4
        Me.Label273.Text = "Password red radio :"
        '
        'TabPage46
        '
        Me.TabPage46.Controls.Add(Me.ComboBox19)
        Me.TabPage46.Controls.Add(Me.Label274)
        Me.TabPage46.Controls.Add(Me.Label276)
        Me.TabPage46.Controls.Add(Me.NumericUpDown9)
        Me.TabPage46.Controls.Add(Me.ComboBox20)
        Me.TabPage46.Controls.Add(Me.NumericUpDown10)
        Me.TabPage46.Controls.Add(Me.Label277)
        Me.TabPage46.Controls.Add(Me.Label278)
        Me.TabPage46.Controls.Add(Me.NumericUpDown11)
        Me.TabPage46.Controls.Add(Me.NumericUpDown12)
        Me.TabPage46.Controls.Add(Me.ComboBox21)
        Me.TabPage46.Controls.Add(Me.Label280)
        Me.TabPage46.Controls.Add(Me.Label281)
        Me.TabPage46.Controls.Add(Me.Label282)
        Me.TabPage46.Location = New System.Drawing.Point(4, 22)
        Me.TabPage46.Name = "TabPage46"
        Me.TabPage46.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage46.Size = New System.Drawing.Size(485, 337)
        Me.TabPage46.TabIndex = 1
        Me.TabPage46.Text = "AIS"
        Me.TabPage46.UseVisualStyleBackColor = True
        '
        'ComboBox19
        '
        Me.ComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {"Desactivada", "Salida digital 1", "Salida digital 2", "Salida digital 3", "Salida digital 4", "Salida digital 5", "Salida digital 6", "Salida digital 7", "Salida digital 8", "Salida digital 9"})
        Me.ComboBox19.Location = New System.Drawing.Point(152, 166)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(101, 21)
        Me.ComboBox19.TabIndex = 180
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.Location = New System.Drawing.Point(24, 19)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(93, 13)
        Me.Label274.TabIndex = 110
        Me.Label274.Text = "Nº MMSI destino :"
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.Location = New System.Drawing.Point(24, 169)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(105, 13)
        Me.Label276.TabIndex = 179
        Me.Label276.Text = "Alim. RACON AIS 2 :"
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Location = New System.Drawing.Point(152, 77)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(61, 20)
        Me.NumericUpDown9.TabIndex = 3
        '
        'ComboBox20
        '
        Me.ComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"Desactivada", "Salida digital 1", "Salida digital 2", "Salida digital 3", "Salida digital 4", "Salida digital 5", "Salida digital 6", "Salida digital 7", "Salida digital 8", "Salida digital 9"})
        Me.ComboBox20.Location = New System.Drawing.Point(152, 136)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(101, 21)
        Me.ComboBox20.TabIndex = 180
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Location = New System.Drawing.Point(152, 107)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(61, 20)
        Me.NumericUpDown10.TabIndex = 3
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Location = New System.Drawing.Point(24, 139)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(105, 13)
        Me.Label277.TabIndex = 179
        Me.Label277.Text = "Alim. RACON AIS 1 :"
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Location = New System.Drawing.Point(24, 199)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(116, 13)
        Me.Label278.TabIndex = 116
        Me.Label278.Text = "Periodo TX AIS msj. 6 :"
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Location = New System.Drawing.Point(152, 17)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(61, 20)
        Me.NumericUpDown11.TabIndex = 3
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Location = New System.Drawing.Point(152, 197)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(61, 20)
        Me.NumericUpDown12.TabIndex = 3
        '
        'ComboBox21
        '
        Me.ComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {"Ningún Canal", "Canal A", "Canal B", "Canal A y B"})
        Me.ComboBox21.Location = New System.Drawing.Point(152, 46)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(101, 21)
        Me.ComboBox21.TabIndex = 11
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Location = New System.Drawing.Point(24, 109)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(112, 13)
        Me.Label280.TabIndex = 116
        Me.Label280.Text = "Identificador Funcion :"
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Location = New System.Drawing.Point(24, 49)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(60, 13)
        Me.Label281.TabIndex = 112
        Me.Label281.Text = "Canal AIS :"
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Location = New System.Drawing.Point(24, 79)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(119, 13)
        Me.Label282.TabIndex = 114
        Me.Label282.Text = "Destination Area Code :"
        '
        'TabPage47
        '
        Me.TabPage47.Controls.Add(Me.ComboBox22)
        Me.TabPage47.Controls.Add(Me.Label284)
        Me.TabPage47.Controls.Add(Me.ComboBox23)
        Me.TabPage47.Controls.Add(Me.Label310)
        Me.TabPage47.Controls.Add(Me.NumericUpDown14)
        Me.TabPage47.Controls.Add(Me.Label311)
        Me.TabPage47.Controls.Add(Me.NumericUpDown15)
        Me.TabPage47.Controls.Add(Me.NumericUpDown17)
        Me.TabPage47.Controls.Add(Me.NumericUpDown18)
        Me.TabPage47.Controls.Add(Me.NumericUpDown20)
        Me.TabPage47.Controls.Add(Me.NumericUpDown21)
        Me.TabPage47.Controls.Add(Me.Label312)
        Me.TabPage47.Controls.Add(Me.NumericUpDown22)
        Me.TabPage47.Controls.Add(Me.Label417)
        Me.TabPage47.Controls.Add(Me.NumericUpDown23)
        Me.TabPage47.Controls.Add(Me.Label418)
        Me.TabPage47.Controls.Add(Me.Label419)
        Me.TabPage47.Controls.Add(Me.NumericUpDown25)
        Me.TabPage47.Controls.Add(Me.Label420)
        Me.TabPage47.Controls.Add(Me.Label423)
        Me.TabPage47.Controls.Add(Me.Label424)
        Me.TabPage47.Controls.Add(Me.Label425)
        Me.TabPage47.Controls.Add(Me.Label426)
        Me.TabPage47.Controls.Add(Me.Label427)
        Me.TabPage47.Controls.Add(Me.NumericUpDown26)
        Me.TabPage47.Controls.Add(Me.MaskedTextBox2)
        Me.TabPage47.Controls.Add(Me.Label428)
        Me.TabPage47.Controls.Add(Me.NumericUpDown27)
        Me.TabPage47.Controls.Add(Me.Label429)
        Me.TabPage47.Controls.Add(Me.Label431)
        Me.TabPage47.Controls.Add(Me.Label432)
        Me.TabPage47.Controls.Add(Me.NumericUpDown28)
        Me.TabPage47.Controls.Add(Me.ComboBox24)
        Me.TabPage47.Controls.Add(Me.NumericUpDown29)
        Me.TabPage47.Controls.Add(Me.ComboBox25)
        Me.TabPage47.Controls.Add(Me.ComboBox26)
        Me.TabPage47.Controls.Add(Me.Label433)
        Me.TabPage47.Location = New System.Drawing.Point(4, 22)
        Me.TabPage47.Name = "TabPage47"
        Me.TabPage47.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage47.Size = New System.Drawing.Size(485, 337)
        Me.TabPage47.TabIndex = 2
        Me.TabPage47.Text = "    GPS    "
        Me.TabPage47.UseVisualStyleBackColor = True
        '
        'ComboBox22
        '
        Me.ComboBox22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {"E", "O"})
        Me.ComboBox22.Location = New System.Drawing.Point(221, 306)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(35, 21)
        Me.ComboBox22.TabIndex = 149
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.Location = New System.Drawing.Point(24, 19)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(90, 13)
        Me.Label284.TabIndex = 134
        Me.Label284.Text = "Tiempo GPS On :"
        '
        'ComboBox23
        '
        Me.ComboBox23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {"N", "S"})
        Me.ComboBox23.Location = New System.Drawing.Point(221, 280)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(35, 21)
        Me.ComboBox23.TabIndex = 149
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Location = New System.Drawing.Point(215, 20)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(26, 13)
        Me.Label310.TabIndex = 4
        Me.Label310.Text = "min."
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.Location = New System.Drawing.Point(164, 307)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown14.TabIndex = 148
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Location = New System.Drawing.Point(215, 48)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(26, 13)
        Me.Label311.TabIndex = 4
        Me.Label311.Text = "min."
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.Location = New System.Drawing.Point(164, 281)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown15.TabIndex = 148
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.Location = New System.Drawing.Point(151, 17)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(61, 20)
        Me.NumericUpDown17.TabIndex = 39
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.Location = New System.Drawing.Point(120, 307)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(38, 20)
        Me.NumericUpDown18.TabIndex = 148
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.Location = New System.Drawing.Point(151, 46)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(61, 20)
        Me.NumericUpDown20.TabIndex = 40
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.Location = New System.Drawing.Point(120, 281)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(38, 20)
        Me.NumericUpDown21.TabIndex = 148
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Location = New System.Drawing.Point(24, 48)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(90, 13)
        Me.Label312.TabIndex = 136
        Me.Label312.Text = "Tiempo GPS Off :"
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.Location = New System.Drawing.Point(76, 307)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(38, 20)
        Me.NumericUpDown22.TabIndex = 148
        '
        'Label417
        '
        Me.Label417.AutoSize = True
        Me.Label417.Location = New System.Drawing.Point(24, 77)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(92, 13)
        Me.Label417.TabIndex = 136
        Me.Label417.Text = "Radio de borneo :"
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.Location = New System.Drawing.Point(76, 281)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(38, 20)
        Me.NumericUpDown23.TabIndex = 148
        '
        'Label418
        '
        Me.Label418.AutoSize = True
        Me.Label418.Location = New System.Drawing.Point(24, 106)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(95, 13)
        Me.Label418.TabIndex = 3
        Me.Label418.Text = "Min. calidad GPS :"
        '
        'Label419
        '
        Me.Label419.AutoSize = True
        Me.Label419.Location = New System.Drawing.Point(24, 309)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(51, 13)
        Me.Label419.TabIndex = 144
        Me.Label419.Text = "Longitud:"
        '
        'NumericUpDown25
        '
        Me.NumericUpDown25.Location = New System.Drawing.Point(151, 162)
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.Size = New System.Drawing.Size(61, 20)
        Me.NumericUpDown25.TabIndex = 147
        '
        'Label420
        '
        Me.Label420.AutoSize = True
        Me.Label420.Location = New System.Drawing.Point(24, 280)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(42, 13)
        Me.Label420.TabIndex = 144
        Me.Label420.Text = "Latitud:"
        '
        'Label423
        '
        Me.Label423.AutoSize = True
        Me.Label423.Location = New System.Drawing.Point(113, 306)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(110, 13)
        Me.Label423.TabIndex = 144
        Me.Label423.Text = "º             '                  ''"
        '
        'Label424
        '
        Me.Label424.AutoSize = True
        Me.Label424.Location = New System.Drawing.Point(215, 164)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(18, 13)
        Me.Label424.TabIndex = 146
        Me.Label424.Text = "m."
        '
        'Label425
        '
        Me.Label425.AutoSize = True
        Me.Label425.Location = New System.Drawing.Point(113, 280)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(110, 13)
        Me.Label425.TabIndex = 144
        Me.Label425.Text = "º             '                  ''"
        '
        'Label426
        '
        Me.Label426.AutoSize = True
        Me.Label426.Location = New System.Drawing.Point(215, 77)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(18, 13)
        Me.Label426.TabIndex = 4
        Me.Label426.Text = "m."
        '
        'Label427
        '
        Me.Label427.AutoSize = True
        Me.Label427.Location = New System.Drawing.Point(24, 164)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(127, 13)
        Me.Label427.TabIndex = 145
        Me.Label427.Text = "Máx. variación distancia :"
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.Location = New System.Drawing.Point(151, 75)
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Size = New System.Drawing.Size(61, 20)
        Me.NumericUpDown26.TabIndex = 38
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.Location = New System.Drawing.Point(151, 103)
        Me.MaskedTextBox2.Mask = "9,9"
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.Size = New System.Drawing.Size(61, 20)
        Me.MaskedTextBox2.TabIndex = 41
        '
        'Label428
        '
        Me.Label428.AutoSize = True
        Me.Label428.Location = New System.Drawing.Point(24, 135)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(118, 13)
        Me.Label428.TabIndex = 136
        Me.Label428.Text = "Min. cantidad satélites :"
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.Location = New System.Drawing.Point(151, 133)
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(61, 20)
        Me.NumericUpDown27.TabIndex = 42
        '
        'Label429
        '
        Me.Label429.AutoSize = True
        Me.Label429.Location = New System.Drawing.Point(24, 251)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(89, 13)
        Me.Label429.TabIndex = 144
        Me.Label429.Text = "Mes Atraso Hora:"
        '
        'Label431
        '
        Me.Label431.AutoSize = True
        Me.Label431.Location = New System.Drawing.Point(24, 193)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(82, 13)
        Me.Label431.TabIndex = 138
        Me.Label431.Text = "Desvío Horario:"
        '
        'Label432
        '
        Me.Label432.AutoSize = True
        Me.Label432.Location = New System.Drawing.Point(24, 222)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(101, 13)
        Me.Label432.TabIndex = 143
        Me.Label432.Text = "Mes Adelanto Hora:"
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.Location = New System.Drawing.Point(218, 190)
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(35, 20)
        Me.NumericUpDown28.TabIndex = 45
        '
        'ComboBox24
        '
        Me.ComboBox24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {"+", "-"})
        Me.ComboBox24.Location = New System.Drawing.Point(128, 190)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(33, 21)
        Me.ComboBox24.TabIndex = 43
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.Location = New System.Drawing.Point(166, 190)
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Size = New System.Drawing.Size(35, 20)
        Me.NumericUpDown29.TabIndex = 44
        '
        'ComboBox25
        '
        Me.ComboBox25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {"Ninguno", "Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"})
        Me.ComboBox25.Location = New System.Drawing.Point(128, 219)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(127, 21)
        Me.ComboBox25.TabIndex = 46
        '
        'ComboBox26
        '
        Me.ComboBox26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {"Ninguno", "Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"})
        Me.ComboBox26.Location = New System.Drawing.Point(128, 248)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(128, 21)
        Me.ComboBox26.TabIndex = 47
        '
        'Label433
        '
        Me.Label433.AutoSize = True
        Me.Label433.Location = New System.Drawing.Point(205, 194)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(10, 13)
        Me.Label433.TabIndex = 141
        Me.Label433.Text = ":"
        '
        'TabPage48
        '
        Me.TabPage48.Controls.Add(Me.GroupBox59)
        Me.TabPage48.Controls.Add(Me.GroupBox61)
        Me.TabPage48.Controls.Add(Me.Label447)
        Me.TabPage48.Controls.Add(Me.Label448)
        Me.TabPage48.Controls.Add(Me.NumericUpDown33)
        Me.TabPage48.Controls.Add(Me.NumericUpDown34)
        Me.TabPage48.Controls.Add(Me.GroupBox62)
        Me.TabPage48.Controls.Add(Me.ComboBox28)
        Me.TabPage48.Controls.Add(Me.Label449)
        Me.TabPage48.Location = New System.Drawing.Point(4, 22)
        Me.TabPage48.Name = "TabPage48"
        Me.TabPage48.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage48.Size = New System.Drawing.Size(485, 356)
        Me.TabPage48.TabIndex = 3
        Me.TabPage48.Text = "    GSM 1    "
        Me.TabPage48.UseVisualStyleBackColor = True
        '
        'GroupBox59
        '
        Me.GroupBox59.Controls.Add(Me.Label434)
        Me.GroupBox59.Controls.Add(Me.Label435)
        Me.GroupBox59.Controls.Add(Me.GroupBox60)
        Me.GroupBox59.Controls.Add(Me.NumericUpDown30)
        Me.GroupBox59.Controls.Add(Me.Label436)
        Me.GroupBox59.Controls.Add(Me.TextBox1)
        Me.GroupBox59.Controls.Add(Me.TextBox2)
        Me.GroupBox59.Location = New System.Drawing.Point(258, 115)
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.Size = New System.Drawing.Size(220, 230)
        Me.GroupBox59.TabIndex = 126
        Me.GroupBox59.TabStop = False
        Me.GroupBox59.Text = "  SMS  "
        '
        'Label434
        '
        Me.Label434.AutoSize = True
        Me.Label434.Location = New System.Drawing.Point(13, 26)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(100, 13)
        Me.Label434.TabIndex = 110
        Me.Label434.Text = "Centro de control 1:"
        '
        'Label435
        '
        Me.Label435.AutoSize = True
        Me.Label435.Location = New System.Drawing.Point(11, 86)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(86, 13)
        Me.Label435.TabIndex = 2
        Me.Label435.Text = "Máx SMS x día :"
        '
        'GroupBox60
        '
        Me.GroupBox60.Controls.Add(Me.CheckBox1)
        Me.GroupBox60.Controls.Add(Me.CheckBox2)
        Me.GroupBox60.Location = New System.Drawing.Point(14, 116)
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.Size = New System.Drawing.Size(184, 74)
        Me.GroupBox60.TabIndex = 124
        Me.GroupBox60.TabStop = False
        Me.GroupBox60.Text = "  Tx sms estado  "
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(25, 46)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(116, 17)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "Centro de control 2"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(25, 23)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(116, 17)
        Me.CheckBox2.TabIndex = 0
        Me.CheckBox2.Text = "Centro de control 1"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.Location = New System.Drawing.Point(115, 82)
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown30.TabIndex = 37
        '
        'Label436
        '
        Me.Label436.AutoSize = True
        Me.Label436.Location = New System.Drawing.Point(13, 56)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(100, 13)
        Me.Label436.TabIndex = 110
        Me.Label436.Text = "Centro de control 2:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(117, 22)
        Me.TextBox1.MaxLength = 15
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(84, 20)
        Me.TextBox1.TabIndex = 25
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(117, 52)
        Me.TextBox2.MaxLength = 15
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(84, 20)
        Me.TextBox2.TabIndex = 25
        '
        'GroupBox61
        '
        Me.GroupBox61.Controls.Add(Me.TextBox15)
        Me.GroupBox61.Controls.Add(Me.TextBox16)
        Me.GroupBox61.Controls.Add(Me.Label437)
        Me.GroupBox61.Controls.Add(Me.Label438)
        Me.GroupBox61.Controls.Add(Me.TextBox17)
        Me.GroupBox61.Controls.Add(Me.TextBox18)
        Me.GroupBox61.Controls.Add(Me.Label439)
        Me.GroupBox61.Controls.Add(Me.TextBox19)
        Me.GroupBox61.Controls.Add(Me.TextBox20)
        Me.GroupBox61.Controls.Add(Me.Label440)
        Me.GroupBox61.Controls.Add(Me.ComboBox27)
        Me.GroupBox61.Controls.Add(Me.NumericUpDown31)
        Me.GroupBox61.Controls.Add(Me.TextBox21)
        Me.GroupBox61.Controls.Add(Me.TextBox25)
        Me.GroupBox61.Controls.Add(Me.Label441)
        Me.GroupBox61.Controls.Add(Me.Label442)
        Me.GroupBox61.Controls.Add(Me.Label443)
        Me.GroupBox61.Controls.Add(Me.NumericUpDown32)
        Me.GroupBox61.Controls.Add(Me.TextBox43)
        Me.GroupBox61.Controls.Add(Me.Label444)
        Me.GroupBox61.Controls.Add(Me.Label445)
        Me.GroupBox61.Controls.Add(Me.Label446)
        Me.GroupBox61.Controls.Add(Me.TextBox47)
        Me.GroupBox61.Controls.Add(Me.TextBox48)
        Me.GroupBox61.Controls.Add(Me.TextBox49)
        Me.GroupBox61.Location = New System.Drawing.Point(18, 95)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Size = New System.Drawing.Size(218, 252)
        Me.GroupBox61.TabIndex = 125
        Me.GroupBox61.TabStop = False
        Me.GroupBox61.Text = "  GPRS  "
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(106, 218)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(103, 20)
        Me.TextBox15.TabIndex = 28
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(176, 90)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(32, 20)
        Me.TextBox16.TabIndex = 36
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label437
        '
        Me.Label437.AutoSize = True
        Me.Label437.Location = New System.Drawing.Point(14, 222)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(88, 13)
        Me.Label437.TabIndex = 116
        Me.Label437.Text = "Dirección GPRS:"
        '
        'Label438
        '
        Me.Label438.AutoSize = True
        Me.Label438.Location = New System.Drawing.Point(14, 197)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(74, 13)
        Me.Label438.TabIndex = 114
        Me.Label438.Text = "Puerto GPRS:"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(138, 93)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(32, 20)
        Me.TextBox17.TabIndex = 35
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(106, 168)
        Me.TextBox18.MaxLength = 32
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(102, 20)
        Me.TextBox18.TabIndex = 26
        '
        'Label439
        '
        Me.Label439.AutoSize = True
        Me.Label439.Location = New System.Drawing.Point(14, 172)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(70, 13)
        Me.Label439.TabIndex = 112
        Me.Label439.Text = "Clave GPRS:"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(100, 93)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(32, 20)
        Me.TextBox19.TabIndex = 34
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(106, 143)
        Me.TextBox20.MaxLength = 32
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(102, 20)
        Me.TextBox20.TabIndex = 25
        '
        'Label440
        '
        Me.Label440.AutoSize = True
        Me.Label440.Location = New System.Drawing.Point(14, 147)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(79, 13)
        Me.Label440.TabIndex = 110
        Me.Label440.Text = "Usuario GPRS:"
        '
        'ComboBox27
        '
        Me.ComboBox27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {"Cliente", "Servidor"})
        Me.ComboBox27.Location = New System.Drawing.Point(126, 43)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(83, 21)
        Me.ComboBox27.TabIndex = 22
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.Location = New System.Drawing.Point(106, 193)
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Size = New System.Drawing.Size(52, 20)
        Me.NumericUpDown31.TabIndex = 27
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(62, 93)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(32, 20)
        Me.TextBox21.TabIndex = 33
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(52, 19)
        Me.TextBox25.MaxLength = 32
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(157, 20)
        Me.TextBox25.TabIndex = 24
        '
        'Label441
        '
        Me.Label441.AutoSize = True
        Me.Label441.Location = New System.Drawing.Point(14, 22)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(32, 13)
        Me.Label441.TabIndex = 108
        Me.Label441.Text = "APN:"
        '
        'Label442
        '
        Me.Label442.AutoSize = True
        Me.Label442.Location = New System.Drawing.Point(14, 47)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(106, 13)
        Me.Label442.TabIndex = 104
        Me.Label442.Text = "Modo Conex. GPRS:"
        '
        'Label443
        '
        Me.Label443.AutoSize = True
        Me.Label443.Location = New System.Drawing.Point(14, 97)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(42, 13)
        Me.Label443.TabIndex = 123
        Me.Label443.Text = "DNS 2:"
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.Location = New System.Drawing.Point(138, 118)
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.Size = New System.Drawing.Size(41, 20)
        Me.NumericUpDown32.TabIndex = 37
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(176, 67)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(32, 20)
        Me.TextBox43.TabIndex = 32
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label444
        '
        Me.Label444.AutoSize = True
        Me.Label444.Location = New System.Drawing.Point(183, 122)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(26, 13)
        Me.Label444.TabIndex = 4
        Me.Label444.Text = "min."
        '
        'Label445
        '
        Me.Label445.AutoSize = True
        Me.Label445.Location = New System.Drawing.Point(14, 72)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(42, 13)
        Me.Label445.TabIndex = 118
        Me.Label445.Text = "DNS 1:"
        '
        'Label446
        '
        Me.Label446.AutoSize = True
        Me.Label446.Location = New System.Drawing.Point(14, 122)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(116, 13)
        Me.Label446.TabIndex = 2
        Me.Label446.Text = "Min. sin cliente GPRS :"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(138, 68)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(32, 20)
        Me.TextBox47.TabIndex = 31
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(62, 68)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(32, 20)
        Me.TextBox48.TabIndex = 29
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(100, 68)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(32, 20)
        Me.TextBox49.TabIndex = 30
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label447
        '
        Me.Label447.AutoSize = True
        Me.Label447.Location = New System.Drawing.Point(24, 19)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(31, 13)
        Me.Label447.TabIndex = 4
        Me.Label447.Text = "PIN :"
        '
        'Label448
        '
        Me.Label448.AutoSize = True
        Me.Label448.Location = New System.Drawing.Point(24, 43)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(35, 13)
        Me.Label448.TabIndex = 4
        Me.Label448.Text = "PUK :"
        '
        'NumericUpDown33
        '
        Me.NumericUpDown33.Location = New System.Drawing.Point(79, 17)
        Me.NumericUpDown33.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown33.Name = "NumericUpDown33"
        Me.NumericUpDown33.Size = New System.Drawing.Size(90, 20)
        Me.NumericUpDown33.TabIndex = 20
        '
        'NumericUpDown34
        '
        Me.NumericUpDown34.Location = New System.Drawing.Point(79, 41)
        Me.NumericUpDown34.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.NumericUpDown34.Name = "NumericUpDown34"
        Me.NumericUpDown34.Size = New System.Drawing.Size(90, 20)
        Me.NumericUpDown34.TabIndex = 21
        '
        'GroupBox62
        '
        Me.GroupBox62.Controls.Add(Me.CheckBox5)
        Me.GroupBox62.Controls.Add(Me.CheckBox6)
        Me.GroupBox62.Controls.Add(Me.CheckBox7)
        Me.GroupBox62.Controls.Add(Me.CheckBox8)
        Me.GroupBox62.Controls.Add(Me.CheckBox9)
        Me.GroupBox62.Controls.Add(Me.CheckBox10)
        Me.GroupBox62.Location = New System.Drawing.Point(258, 17)
        Me.GroupBox62.Name = "GroupBox62"
        Me.GroupBox62.Size = New System.Drawing.Size(220, 84)
        Me.GroupBox62.TabIndex = 9
        Me.GroupBox62.TabStop = False
        Me.GroupBox62.Text = "  Banda GSM  "
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(115, 61)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(96, 17)
        Me.CheckBox5.TabIndex = 5
        Me.CheckBox5.Text = "GSM 850 MHz"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(115, 39)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(96, 17)
        Me.CheckBox6.TabIndex = 4
        Me.CheckBox6.Text = "GSM 900 MHz"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(115, 17)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox7.TabIndex = 3
        Me.CheckBox7.Text = "DCS 1800 MHz"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(14, 61)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(99, 17)
        Me.CheckBox8.TabIndex = 2
        Me.CheckBox8.Text = "PCS 1800 MHz"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(14, 39)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(99, 17)
        Me.CheckBox9.TabIndex = 1
        Me.CheckBox9.Text = "PCS 1900 MHz"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(14, 17)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox10.TabIndex = 0
        Me.CheckBox10.Text = "Autobanda"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'ComboBox28
        '
        Me.ComboBox28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {"GPRS TCP", "GPRS UDP", "SMS"})
        Me.ComboBox28.Location = New System.Drawing.Point(112, 65)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(115, 21)
        Me.ComboBox28.TabIndex = 23
        '
        'Label449
        '
        Me.Label449.AutoSize = True
        Me.Label449.Location = New System.Drawing.Point(24, 68)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(81, 13)
        Me.Label449.TabIndex = 106
        Me.Label449.Text = "Tipo Conexión :"
        '
        'TabPage49
        '
        Me.TabPage49.Controls.Add(Me.GroupBox63)
        Me.TabPage49.Controls.Add(Me.TextBox50)
        Me.TabPage49.Controls.Add(Me.TextBox51)
        Me.TabPage49.Controls.Add(Me.Label450)
        Me.TabPage49.Controls.Add(Me.Label451)
        Me.TabPage49.Controls.Add(Me.Label452)
        Me.TabPage49.Controls.Add(Me.TextBox52)
        Me.TabPage49.Controls.Add(Me.TextBox53)
        Me.TabPage49.Controls.Add(Me.Label453)
        Me.TabPage49.Controls.Add(Me.Label454)
        Me.TabPage49.Controls.Add(Me.TextBox54)
        Me.TabPage49.Controls.Add(Me.TextBox55)
        Me.TabPage49.Controls.Add(Me.TextBox56)
        Me.TabPage49.Controls.Add(Me.TextBox57)
        Me.TabPage49.Controls.Add(Me.NumericUpDown35)
        Me.TabPage49.Controls.Add(Me.Label455)
        Me.TabPage49.Controls.Add(Me.Label456)
        Me.TabPage49.Controls.Add(Me.Label457)
        Me.TabPage49.Controls.Add(Me.NumericUpDown36)
        Me.TabPage49.Controls.Add(Me.TextBox58)
        Me.TabPage49.Controls.Add(Me.ComboBox29)
        Me.TabPage49.Controls.Add(Me.TextBox59)
        Me.TabPage49.Controls.Add(Me.Label458)
        Me.TabPage49.Controls.Add(Me.NumericUpDown37)
        Me.TabPage49.Controls.Add(Me.ComboBox30)
        Me.TabPage49.Controls.Add(Me.Label459)
        Me.TabPage49.Controls.Add(Me.Label460)
        Me.TabPage49.Controls.Add(Me.Label461)
        Me.TabPage49.Controls.Add(Me.GroupBox64)
        Me.TabPage49.Controls.Add(Me.NumericUpDown38)
        Me.TabPage49.Controls.Add(Me.NumericUpDown39)
        Me.TabPage49.Controls.Add(Me.TextBox60)
        Me.TabPage49.Controls.Add(Me.Label462)
        Me.TabPage49.Controls.Add(Me.Label463)
        Me.TabPage49.Controls.Add(Me.Label464)
        Me.TabPage49.Controls.Add(Me.Label465)
        Me.TabPage49.Controls.Add(Me.TextBox61)
        Me.TabPage49.Controls.Add(Me.TextBox62)
        Me.TabPage49.Controls.Add(Me.TextBox63)
        Me.TabPage49.Location = New System.Drawing.Point(4, 22)
        Me.TabPage49.Name = "TabPage49"
        Me.TabPage49.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage49.Size = New System.Drawing.Size(485, 356)
        Me.TabPage49.TabIndex = 4
        Me.TabPage49.Text = "    GSM 2    "
        Me.TabPage49.UseVisualStyleBackColor = True
        '
        'GroupBox63
        '
        Me.GroupBox63.Controls.Add(Me.CheckBox11)
        Me.GroupBox63.Controls.Add(Me.CheckBox12)
        Me.GroupBox63.Location = New System.Drawing.Point(273, 208)
        Me.GroupBox63.Name = "GroupBox63"
        Me.GroupBox63.Size = New System.Drawing.Size(184, 74)
        Me.GroupBox63.TabIndex = 162
        Me.GroupBox63.TabStop = False
        Me.GroupBox63.Text = "  Tx sms estado  "
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(25, 46)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(116, 17)
        Me.CheckBox11.TabIndex = 1
        Me.CheckBox11.Text = "Centro de control 2"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(25, 23)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(116, 17)
        Me.CheckBox12.TabIndex = 0
        Me.CheckBox12.Text = "Centro de control 1"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(374, 151)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(84, 20)
        Me.TextBox50.TabIndex = 140
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(217, 178)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(32, 20)
        Me.TextBox51.TabIndex = 148
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label450
        '
        Me.Label450.AutoSize = True
        Me.Label450.Location = New System.Drawing.Point(270, 154)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(88, 13)
        Me.Label450.TabIndex = 159
        Me.Label450.Text = "Dirección GPRS:"
        '
        'Label451
        '
        Me.Label451.AutoSize = True
        Me.Label451.Location = New System.Drawing.Point(24, 19)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(31, 13)
        Me.Label451.TabIndex = 127
        Me.Label451.Text = "PIN :"
        '
        'Label452
        '
        Me.Label452.AutoSize = True
        Me.Label452.Location = New System.Drawing.Point(270, 127)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(74, 13)
        Me.Label452.TabIndex = 158
        Me.Label452.Text = "Puerto GPRS:"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(182, 178)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(32, 20)
        Me.TextBox52.TabIndex = 147
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(374, 97)
        Me.TextBox53.MaxLength = 32
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(84, 20)
        Me.TextBox53.TabIndex = 138
        '
        'Label453
        '
        Me.Label453.AutoSize = True
        Me.Label453.Location = New System.Drawing.Point(24, 46)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(35, 13)
        Me.Label453.TabIndex = 128
        Me.Label453.Text = "PUK :"
        '
        'Label454
        '
        Me.Label454.AutoSize = True
        Me.Label454.Location = New System.Drawing.Point(270, 100)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(70, 13)
        Me.Label454.TabIndex = 157
        Me.Label454.Text = "Clave GPRS:"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(147, 178)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(32, 20)
        Me.TextBox54.TabIndex = 146
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(374, 43)
        Me.TextBox55.MaxLength = 15
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(84, 20)
        Me.TextBox55.TabIndex = 136
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(374, 12)
        Me.TextBox56.MaxLength = 15
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(84, 20)
        Me.TextBox56.TabIndex = 137
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(374, 70)
        Me.TextBox57.MaxLength = 32
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(84, 20)
        Me.TextBox57.TabIndex = 135
        '
        'NumericUpDown35
        '
        Me.NumericUpDown35.Location = New System.Drawing.Point(79, 17)
        Me.NumericUpDown35.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDown35.Name = "NumericUpDown35"
        Me.NumericUpDown35.Size = New System.Drawing.Size(90, 20)
        Me.NumericUpDown35.TabIndex = 130
        '
        'Label455
        '
        Me.Label455.AutoSize = True
        Me.Label455.Location = New System.Drawing.Point(270, 46)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(100, 13)
        Me.Label455.TabIndex = 155
        Me.Label455.Text = "Centro de control 2:"
        '
        'Label456
        '
        Me.Label456.AutoSize = True
        Me.Label456.Location = New System.Drawing.Point(270, 19)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(100, 13)
        Me.Label456.TabIndex = 156
        Me.Label456.Text = "Centro de control 1:"
        '
        'Label457
        '
        Me.Label457.AutoSize = True
        Me.Label457.Location = New System.Drawing.Point(270, 73)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(79, 13)
        Me.Label457.TabIndex = 154
        Me.Label457.Text = "Usuario GPRS:"
        '
        'NumericUpDown36
        '
        Me.NumericUpDown36.Location = New System.Drawing.Point(374, 124)
        Me.NumericUpDown36.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown36.Name = "NumericUpDown36"
        Me.NumericUpDown36.Size = New System.Drawing.Size(52, 20)
        Me.NumericUpDown36.TabIndex = 139
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(111, 178)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(32, 20)
        Me.TextBox58.TabIndex = 145
        Me.TextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox29
        '
        Me.ComboBox29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Items.AddRange(New Object() {"GPRS TCP", "GPRS UDP", "SMS"})
        Me.ComboBox29.Location = New System.Drawing.Point(142, 124)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(108, 21)
        Me.ComboBox29.TabIndex = 133
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(79, 70)
        Me.TextBox59.MaxLength = 32
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(90, 20)
        Me.TextBox59.TabIndex = 134
        '
        'Label458
        '
        Me.Label458.AutoSize = True
        Me.Label458.Location = New System.Drawing.Point(24, 127)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(117, 13)
        Me.Label458.TabIndex = 152
        Me.Label458.Text = "Tipo Conexión GSM 2 :"
        '
        'NumericUpDown37
        '
        Me.NumericUpDown37.Location = New System.Drawing.Point(79, 44)
        Me.NumericUpDown37.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.NumericUpDown37.Name = "NumericUpDown37"
        Me.NumericUpDown37.Size = New System.Drawing.Size(90, 20)
        Me.NumericUpDown37.TabIndex = 131
        '
        'ComboBox30
        '
        Me.ComboBox30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {"Cliente", "Servidor"})
        Me.ComboBox30.Location = New System.Drawing.Point(142, 93)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(108, 21)
        Me.ComboBox30.TabIndex = 132
        '
        'Label459
        '
        Me.Label459.AutoSize = True
        Me.Label459.Location = New System.Drawing.Point(24, 73)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(32, 13)
        Me.Label459.TabIndex = 153
        Me.Label459.Text = "APN:"
        '
        'Label460
        '
        Me.Label460.AutoSize = True
        Me.Label460.Location = New System.Drawing.Point(24, 100)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(117, 13)
        Me.Label460.TabIndex = 151
        Me.Label460.Text = "Modo Conexión GPRS:"
        '
        'Label461
        '
        Me.Label461.AutoSize = True
        Me.Label461.Location = New System.Drawing.Point(24, 181)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(42, 13)
        Me.Label461.TabIndex = 161
        Me.Label461.Text = "DNS 2:"
        '
        'GroupBox64
        '
        Me.GroupBox64.Controls.Add(Me.CheckBox13)
        Me.GroupBox64.Controls.Add(Me.CheckBox14)
        Me.GroupBox64.Controls.Add(Me.CheckBox15)
        Me.GroupBox64.Controls.Add(Me.CheckBox16)
        Me.GroupBox64.Controls.Add(Me.CheckBox17)
        Me.GroupBox64.Controls.Add(Me.CheckBox18)
        Me.GroupBox64.Location = New System.Drawing.Point(24, 237)
        Me.GroupBox64.Name = "GroupBox64"
        Me.GroupBox64.Size = New System.Drawing.Size(227, 84)
        Me.GroupBox64.TabIndex = 129
        Me.GroupBox64.TabStop = False
        Me.GroupBox64.Text = "  Banda GSM  "
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(115, 61)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(96, 17)
        Me.CheckBox13.TabIndex = 5
        Me.CheckBox13.Text = "GSM 850 MHz"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(115, 39)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(96, 17)
        Me.CheckBox14.TabIndex = 4
        Me.CheckBox14.Text = "GSM 900 MHz"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(115, 17)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox15.TabIndex = 3
        Me.CheckBox15.Text = "DCS 1800 MHz"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(14, 61)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(99, 17)
        Me.CheckBox16.TabIndex = 2
        Me.CheckBox16.Text = "PCS 1800 MHz"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(14, 39)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(99, 17)
        Me.CheckBox17.TabIndex = 1
        Me.CheckBox17.Text = "PCS 1900 MHz"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(14, 17)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox18.TabIndex = 0
        Me.CheckBox18.Text = "Autobanda"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'NumericUpDown38
        '
        Me.NumericUpDown38.Location = New System.Drawing.Point(374, 178)
        Me.NumericUpDown38.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown38.Name = "NumericUpDown38"
        Me.NumericUpDown38.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown38.TabIndex = 149
        '
        'NumericUpDown39
        '
        Me.NumericUpDown39.Location = New System.Drawing.Point(142, 206)
        Me.NumericUpDown39.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown39.Name = "NumericUpDown39"
        Me.NumericUpDown39.Size = New System.Drawing.Size(41, 20)
        Me.NumericUpDown39.TabIndex = 150
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(217, 151)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(32, 20)
        Me.TextBox60.TabIndex = 144
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label462
        '
        Me.Label462.AutoSize = True
        Me.Label462.Location = New System.Drawing.Point(189, 209)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(26, 13)
        Me.Label462.TabIndex = 126
        Me.Label462.Text = "min."
        '
        'Label463
        '
        Me.Label463.AutoSize = True
        Me.Label463.Location = New System.Drawing.Point(270, 181)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(86, 13)
        Me.Label463.TabIndex = 124
        Me.Label463.Text = "Máx SMS x día :"
        '
        'Label464
        '
        Me.Label464.AutoSize = True
        Me.Label464.Location = New System.Drawing.Point(24, 154)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(42, 13)
        Me.Label464.TabIndex = 160
        Me.Label464.Text = "DNS 1:"
        '
        'Label465
        '
        Me.Label465.AutoSize = True
        Me.Label465.Location = New System.Drawing.Point(24, 208)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(116, 13)
        Me.Label465.TabIndex = 125
        Me.Label465.Text = "Min. sin cliente GPRS :"
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(182, 151)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(32, 20)
        Me.TextBox61.TabIndex = 143
        Me.TextBox61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(111, 151)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(32, 20)
        Me.TextBox62.TabIndex = 141
        Me.TextBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(147, 151)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(32, 20)
        Me.TextBox63.TabIndex = 142
    End Sub

End Class
