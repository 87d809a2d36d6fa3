Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_12)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_4)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_30)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_23)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_15)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_7)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_26)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_19)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_11)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_3)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_29)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_22)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_14)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_6)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_25)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_18)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_10)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_28)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_2)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_21)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_13)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_5)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_17)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_9)
        Me.Panel1.Controls.Add(Me.cmbAisMsg8_1)
        Me.Panel1.Controls.Add(Me.Label521)
        Me.Panel1.Controls.Add(Me.Label520)
        Me.Panel1.Controls.Add(Me.Label519)
        Me.Panel1.Controls.Add(Me.Label518)
        Me.Panel1.Controls.Add(Me.Label517)
        Me.Panel1.Controls.Add(Me.Label516)
        Me.Panel1.Controls.Add(Me.Label515)
        Me.Panel1.Controls.Add(Me.Label514)
        Me.Panel1.Controls.Add(Me.Label513)
        Me.Panel1.Controls.Add(Me.Label512)
        Me.Panel1.Controls.Add(Me.Label511)
        Me.Panel1.Controls.Add(Me.Label510)
        Me.Panel1.Controls.Add(Me.Label509)
        Me.Panel1.Controls.Add(Me.Label508)
        Me.Panel1.Controls.Add(Me.Label505)
        Me.Panel1.Controls.Add(Me.Label507)
        Me.Panel1.Controls.Add(Me.Label504)
        Me.Panel1.Controls.Add(Me.Label503)
        Me.Panel1.Controls.Add(Me.Label502)
        Me.Panel1.Controls.Add(Me.Label501)
        Me.Panel1.Controls.Add(Me.Label500)
        Me.Panel1.Controls.Add(Me.Label499)
        Me.Panel1.Controls.Add(Me.Label498)
        Me.Panel1.Controls.Add(Me.Label497)
        Me.Panel1.Controls.Add(Me.Label496)
        Me.Panel1.Controls.Add(Me.Label495)
        Me.Panel1.Controls.Add(Me.Label494)
        Me.Panel1.Controls.Add(Me.Label493)
        Me.Panel1.Controls.Add(Me.Label492)
        Me.Panel1.Controls.Add(Me.Label491)
        Me.Panel1.Controls.Add(Me.Label506)
        Me.Panel1.Controls.Add(Me.Label490)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(473, 330)
        Me.Panel1.TabIndex = 1
        '
        'Label522
        '
        Me.Label522.AutoSize = True
        Me.Label522.Location = New System.Drawing.Point(333, 780)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(0, 13)
        Me.Label522.TabIndex = 6
        '
        'cmbAisMsg8_31
        '
        Me.cmbAisMsg8_31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_31.FormattingEnabled = True
        Me.cmbAisMsg8_31.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_31.Location = New System.Drawing.Point(202, 752)
        Me.cmbAisMsg8_31.Name = "cmbAisMsg8_31"
        Me.cmbAisMsg8_31.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_31.TabIndex = 5
        Me.cmbAisMsg8_31.Tag = "Ice :"
        '
        'cmbAisMsg8_24
        '
        Me.cmbAisMsg8_24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_24.FormattingEnabled = True
        Me.cmbAisMsg8_24.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_24.Location = New System.Drawing.Point(202, 584)
        Me.cmbAisMsg8_24.Name = "cmbAisMsg8_24"
        Me.cmbAisMsg8_24.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_24.TabIndex = 5
        Me.cmbAisMsg8_24.Tag = "Swell Height :"
        '
        'cmbAisMsg8_16
        '
        Me.cmbAisMsg8_16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_16.FormattingEnabled = True
        Me.cmbAisMsg8_16.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_16.Location = New System.Drawing.Point(202, 392)
        Me.cmbAisMsg8_16.Name = "cmbAisMsg8_16"
        Me.cmbAisMsg8_16.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_16.TabIndex = 5
        Me.cmbAisMsg8_16.Tag = "Current Direction (2º medida) :"
        '
        'cmbAisMsg8_8
        '
        Me.cmbAisMsg8_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_8.FormattingEnabled = True
        Me.cmbAisMsg8_8.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_8.Location = New System.Drawing.Point(202, 200)
        Me.cmbAisMsg8_8.Name = "cmbAisMsg8_8"
        Me.cmbAisMsg8_8.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_8.TabIndex = 5
        Me.cmbAisMsg8_8.Tag = "Air pressure :"
        '
        'cmbAisMsg8_27
        '
        Me.cmbAisMsg8_27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_27.FormattingEnabled = True
        Me.cmbAisMsg8_27.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_27.Location = New System.Drawing.Point(202, 656)
        Me.cmbAisMsg8_27.Name = "cmbAisMsg8_27"
        Me.cmbAisMsg8_27.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_27.TabIndex = 5
        Me.cmbAisMsg8_27.Tag = "Sea State :"
        '
        'cmbAisMsg8_20
        '
        Me.cmbAisMsg8_20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_20.FormattingEnabled = True
        Me.cmbAisMsg8_20.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_20.Location = New System.Drawing.Point(202, 488)
        Me.cmbAisMsg8_20.Name = "cmbAisMsg8_20"
        Me.cmbAisMsg8_20.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_20.TabIndex = 5
        Me.cmbAisMsg8_20.Tag = "Current Measuring level (3º medida) :"
        '
        'cmbAisMsg8_12
        '
        Me.cmbAisMsg8_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_12.FormattingEnabled = True
        Me.cmbAisMsg8_12.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_12.Location = New System.Drawing.Point(202, 296)
        Me.cmbAisMsg8_12.Name = "cmbAisMsg8_12"
        Me.cmbAisMsg8_12.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_12.TabIndex = 5
        Me.cmbAisMsg8_12.Tag = "Water level trend :"
        '
        'cmbAisMsg8_4
        '
        Me.cmbAisMsg8_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_4.FormattingEnabled = True
        Me.cmbAisMsg8_4.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_4.Location = New System.Drawing.Point(202, 104)
        Me.cmbAisMsg8_4.Name = "cmbAisMsg8_4"
        Me.cmbAisMsg8_4.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_4.TabIndex = 5
        Me.cmbAisMsg8_4.Tag = "Wind Gust Direction :"
        '
        'cmbAisMsg8_30
        '
        Me.cmbAisMsg8_30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_30.FormattingEnabled = True
        Me.cmbAisMsg8_30.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_30.Location = New System.Drawing.Point(202, 728)
        Me.cmbAisMsg8_30.Name = "cmbAisMsg8_30"
        Me.cmbAisMsg8_30.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_30.TabIndex = 5
        Me.cmbAisMsg8_30.Tag = "Salinity :"
        '
        'cmbAisMsg8_23
        '
        Me.cmbAisMsg8_23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_23.FormattingEnabled = True
        Me.cmbAisMsg8_23.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_23.Location = New System.Drawing.Point(202, 560)
        Me.cmbAisMsg8_23.Name = "cmbAisMsg8_23"
        Me.cmbAisMsg8_23.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_23.TabIndex = 5
        Me.cmbAisMsg8_23.Tag = "Wave Direction :"
        '
        'cmbAisMsg8_15
        '
        Me.cmbAisMsg8_15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_15.FormattingEnabled = True
        Me.cmbAisMsg8_15.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_15.Location = New System.Drawing.Point(202, 368)
        Me.cmbAisMsg8_15.Name = "cmbAisMsg8_15"
        Me.cmbAisMsg8_15.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_15.TabIndex = 5
        Me.cmbAisMsg8_15.Tag = "Current Speed (2º medida) :"
        '
        'cmbAisMsg8_7
        '
        Me.cmbAisMsg8_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_7.FormattingEnabled = True
        Me.cmbAisMsg8_7.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_7.Location = New System.Drawing.Point(202, 176)
        Me.cmbAisMsg8_7.Name = "cmbAisMsg8_7"
        Me.cmbAisMsg8_7.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_7.TabIndex = 5
        Me.cmbAisMsg8_7.Tag = "Dew point :"
        '
        'cmbAisMsg8_26
        '
        Me.cmbAisMsg8_26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_26.FormattingEnabled = True
        Me.cmbAisMsg8_26.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_26.Location = New System.Drawing.Point(202, 632)
        Me.cmbAisMsg8_26.Name = "cmbAisMsg8_26"
        Me.cmbAisMsg8_26.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_26.TabIndex = 5
        Me.cmbAisMsg8_26.Tag = "Swell Direction :"
        '
        'cmbAisMsg8_19
        '
        Me.cmbAisMsg8_19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_19.FormattingEnabled = True
        Me.cmbAisMsg8_19.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_19.Location = New System.Drawing.Point(202, 464)
        Me.cmbAisMsg8_19.Name = "cmbAisMsg8_19"
        Me.cmbAisMsg8_19.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_19.TabIndex = 5
        Me.cmbAisMsg8_19.Tag = "Current Direction (3º medida) :"
        '
        'cmbAisMsg8_11
        '
        Me.cmbAisMsg8_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_11.FormattingEnabled = True
        Me.cmbAisMsg8_11.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_11.Location = New System.Drawing.Point(202, 272)
        Me.cmbAisMsg8_11.Name = "cmbAisMsg8_11"
        Me.cmbAisMsg8_11.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_11.TabIndex = 5
        Me.cmbAisMsg8_11.Tag = "Water level :"
        '
        'cmbAisMsg8_3
        '
        Me.cmbAisMsg8_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_3.FormattingEnabled = True
        Me.cmbAisMsg8_3.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_3.Location = New System.Drawing.Point(202, 80)
        Me.cmbAisMsg8_3.Name = "cmbAisMsg8_3"
        Me.cmbAisMsg8_3.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_3.TabIndex = 5
        Me.cmbAisMsg8_3.Tag = "Wind direction :"
        '
        'cmbAisMsg8_29
        '
        Me.cmbAisMsg8_29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_29.FormattingEnabled = True
        Me.cmbAisMsg8_29.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_29.Location = New System.Drawing.Point(202, 704)
        Me.cmbAisMsg8_29.Name = "cmbAisMsg8_29"
        Me.cmbAisMsg8_29.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_29.TabIndex = 5
        Me.cmbAisMsg8_29.Tag = "Precipitation (type) :"
        '
        'cmbAisMsg8_22
        '
        Me.cmbAisMsg8_22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_22.FormattingEnabled = True
        Me.cmbAisMsg8_22.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_22.Location = New System.Drawing.Point(202, 536)
        Me.cmbAisMsg8_22.Name = "cmbAisMsg8_22"
        Me.cmbAisMsg8_22.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_22.TabIndex = 5
        Me.cmbAisMsg8_22.Tag = "Wave Period :"
        '
        'cmbAisMsg8_14
        '
        Me.cmbAisMsg8_14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_14.FormattingEnabled = True
        Me.cmbAisMsg8_14.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_14.Location = New System.Drawing.Point(202, 344)
        Me.cmbAisMsg8_14.Name = "cmbAisMsg8_14"
        Me.cmbAisMsg8_14.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_14.TabIndex = 5
        Me.cmbAisMsg8_14.Tag = "Surface Current Direction  :"
        '
        'cmbAisMsg8_6
        '
        Me.cmbAisMsg8_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_6.FormattingEnabled = True
        Me.cmbAisMsg8_6.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_6.Location = New System.Drawing.Point(202, 152)
        Me.cmbAisMsg8_6.Name = "cmbAisMsg8_6"
        Me.cmbAisMsg8_6.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_6.TabIndex = 5
        Me.cmbAisMsg8_6.Tag = "Relative humidity :"
        '
        'cmbAisMsg8_25
        '
        Me.cmbAisMsg8_25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_25.FormattingEnabled = True
        Me.cmbAisMsg8_25.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_25.Location = New System.Drawing.Point(202, 608)
        Me.cmbAisMsg8_25.Name = "cmbAisMsg8_25"
        Me.cmbAisMsg8_25.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_25.TabIndex = 5
        Me.cmbAisMsg8_25.Tag = "Swell Period :"
        '
        'cmbAisMsg8_18
        '
        Me.cmbAisMsg8_18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_18.FormattingEnabled = True
        Me.cmbAisMsg8_18.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_18.Location = New System.Drawing.Point(202, 440)
        Me.cmbAisMsg8_18.Name = "cmbAisMsg8_18"
        Me.cmbAisMsg8_18.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_18.TabIndex = 5
        Me.cmbAisMsg8_18.Tag = "Current Speed (3º medida) :"
        '
        'cmbAisMsg8_10
        '
        Me.cmbAisMsg8_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_10.FormattingEnabled = True
        Me.cmbAisMsg8_10.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_10.Location = New System.Drawing.Point(202, 248)
        Me.cmbAisMsg8_10.Name = "cmbAisMsg8_10"
        Me.cmbAisMsg8_10.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_10.TabIndex = 5
        Me.cmbAisMsg8_10.Tag = "Horizontal visibility :"
        '
        'cmbAisMsg8_28
        '
        Me.cmbAisMsg8_28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_28.FormattingEnabled = True
        Me.cmbAisMsg8_28.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_28.Location = New System.Drawing.Point(202, 680)
        Me.cmbAisMsg8_28.Name = "cmbAisMsg8_28"
        Me.cmbAisMsg8_28.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_28.TabIndex = 5
        Me.cmbAisMsg8_28.Tag = "Water Temperature :"
        '
        'cmbAisMsg8_2
        '
        Me.cmbAisMsg8_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_2.FormattingEnabled = True
        Me.cmbAisMsg8_2.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_2.Location = New System.Drawing.Point(202, 56)
        Me.cmbAisMsg8_2.Name = "cmbAisMsg8_2"
        Me.cmbAisMsg8_2.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_2.TabIndex = 5
        Me.cmbAisMsg8_2.Tag = "Wind Gust :"
        '
        'cmbAisMsg8_21
        '
        Me.cmbAisMsg8_21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_21.FormattingEnabled = True
        Me.cmbAisMsg8_21.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_21.Location = New System.Drawing.Point(202, 512)
        Me.cmbAisMsg8_21.Name = "cmbAisMsg8_21"
        Me.cmbAisMsg8_21.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_21.TabIndex = 5
        Me.cmbAisMsg8_21.Tag = "Significant Wave Height  :"
        '
        'cmbAisMsg8_13
        '
        Me.cmbAisMsg8_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_13.FormattingEnabled = True
        Me.cmbAisMsg8_13.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_13.Location = New System.Drawing.Point(202, 320)
        Me.cmbAisMsg8_13.Name = "cmbAisMsg8_13"
        Me.cmbAisMsg8_13.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_13.TabIndex = 5
        Me.cmbAisMsg8_13.Tag = "Surface current speed :"
        '
        'cmbAisMsg8_5
        '
        Me.cmbAisMsg8_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_5.FormattingEnabled = True
        Me.cmbAisMsg8_5.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_5.Location = New System.Drawing.Point(202, 128)
        Me.cmbAisMsg8_5.Name = "cmbAisMsg8_5"
        Me.cmbAisMsg8_5.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_5.TabIndex = 5
        Me.cmbAisMsg8_5.Tag = "Air temperature :"
        '
        'cmbAisMsg8_17
        '
        Me.cmbAisMsg8_17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_17.FormattingEnabled = True
        Me.cmbAisMsg8_17.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_17.Location = New System.Drawing.Point(202, 416)
        Me.cmbAisMsg8_17.Name = "cmbAisMsg8_17"
        Me.cmbAisMsg8_17.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_17.TabIndex = 5
        Me.cmbAisMsg8_17.Tag = "Current Measuring level (2º medida) :"
        '
        'cmbAisMsg8_9
        '
        Me.cmbAisMsg8_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_9.FormattingEnabled = True
        Me.cmbAisMsg8_9.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_9.Location = New System.Drawing.Point(202, 224)
        Me.cmbAisMsg8_9.Name = "cmbAisMsg8_9"
        Me.cmbAisMsg8_9.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_9.TabIndex = 5
        Me.cmbAisMsg8_9.Tag = "Air pressure tendency :"
        '
        'cmbAisMsg8_1
        '
        Me.cmbAisMsg8_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAisMsg8_1.FormattingEnabled = True
        Me.cmbAisMsg8_1.Items.AddRange(New Object() {"No conectado", "Entrada digital 1", "Entrada digital 2", "Entrada digital 3", "Entrada digital 4", "Entrada digital 5", "Entrada digital 6", "Entrada digital 7", "Entrada digital 8", "Entrada digital 9", "Entrada digital 10", "Entrada digital 11", "Entrada digital 12", "Entrada digital 13", "Entrada digital 14", "Entrada digital 15", "Entrada digital 16", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "I analógica potencia", "Entrada serie DGPS", "Entrada serie RS485", "Entrada serie METEO", "Entrada serie AIS1", "Entrada serie AIS2", "Entrada Aimar"})
        Me.cmbAisMsg8_1.Location = New System.Drawing.Point(202, 32)
        Me.cmbAisMsg8_1.Name = "cmbAisMsg8_1"
        Me.cmbAisMsg8_1.Size = New System.Drawing.Size(122, 21)
        Me.cmbAisMsg8_1.TabIndex = 5
        Me.cmbAisMsg8_1.Tag = "Average Wind Speed :"
        '
        'Label521
        '
        Me.Label521.AutoSize = True
        Me.Label521.Location = New System.Drawing.Point(21, 731)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(46, 13)
        Me.Label521.TabIndex = 4
        Me.Label521.Text = "Salinity :"
        '
        'Label520
        '
        Me.Label520.AutoSize = True
        Me.Label520.Location = New System.Drawing.Point(21, 707)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(100, 13)
        Me.Label520.TabIndex = 4
        Me.Label520.Text = "Precipitation (type) :"
        '
        'Label519
        '
        Me.Label519.AutoSize = True
        Me.Label519.Location = New System.Drawing.Point(21, 683)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(105, 13)
        Me.Label519.TabIndex = 4
        Me.Label519.Text = "Water Temperature :"
        '
        'Label518
        '
        Me.Label518.AutoSize = True
        Me.Label518.Location = New System.Drawing.Point(21, 659)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(60, 13)
        Me.Label518.TabIndex = 4
        Me.Label518.Text = "Sea State :"
        '
        'Label517
        '
        Me.Label517.AutoSize = True
        Me.Label517.Location = New System.Drawing.Point(21, 635)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(83, 13)
        Me.Label517.TabIndex = 4
        Me.Label517.Text = "Swell Direction :"
        '
        'Label516
        '
        Me.Label516.AutoSize = True
        Me.Label516.Location = New System.Drawing.Point(21, 611)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(71, 13)
        Me.Label516.TabIndex = 4
        Me.Label516.Text = "Swell Period :"
        '
        'Label515
        '
        Me.Label515.AutoSize = True
        Me.Label515.Location = New System.Drawing.Point(21, 587)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(72, 13)
        Me.Label515.TabIndex = 4
        Me.Label515.Text = "Swell Height :"
        '
        'Label514
        '
        Me.Label514.AutoSize = True
        Me.Label514.Location = New System.Drawing.Point(21, 563)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(87, 13)
        Me.Label514.TabIndex = 4
        Me.Label514.Text = "Wave Direction :"
        '
        'Label513
        '
        Me.Label513.AutoSize = True
        Me.Label513.Location = New System.Drawing.Point(21, 539)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(75, 13)
        Me.Label513.TabIndex = 4
        Me.Label513.Text = "Wave Period :"
        '
        'Label512
        '
        Me.Label512.AutoSize = True
        Me.Label512.Location = New System.Drawing.Point(21, 515)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(131, 13)
        Me.Label512.TabIndex = 4
        Me.Label512.Text = "Significant Wave Height  :"
        '
        'Label511
        '
        Me.Label511.AutoSize = True
        Me.Label511.Location = New System.Drawing.Point(21, 491)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(180, 13)
        Me.Label511.TabIndex = 4
        Me.Label511.Text = "Current Measuring level (3º medida) :"
        '
        'Label510
        '
        Me.Label510.AutoSize = True
        Me.Label510.Location = New System.Drawing.Point(21, 467)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(148, 13)
        Me.Label510.TabIndex = 3
        Me.Label510.Text = "Current Direction (3º medida) :"
        '
        'Label509
        '
        Me.Label509.AutoSize = True
        Me.Label509.Location = New System.Drawing.Point(21, 443)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(137, 13)
        Me.Label509.TabIndex = 2
        Me.Label509.Text = "Current Speed (3º medida) :"
        '
        'Label508
        '
        Me.Label508.AutoSize = True
        Me.Label508.Location = New System.Drawing.Point(21, 419)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(180, 13)
        Me.Label508.TabIndex = 1
        Me.Label508.Text = "Current Measuring level (2º medida) :"
        '
        'Label505
        '
        Me.Label505.AutoSize = True
        Me.Label505.Location = New System.Drawing.Point(21, 755)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(28, 13)
        Me.Label505.TabIndex = 0
        Me.Label505.Text = "Ice :"
        '
        'Label507
        '
        Me.Label507.AutoSize = True
        Me.Label507.Location = New System.Drawing.Point(21, 395)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(148, 13)
        Me.Label507.TabIndex = 0
        Me.Label507.Text = "Current Direction (2º medida) :"
        '
        'Label504
        '
        Me.Label504.AutoSize = True
        Me.Label504.Location = New System.Drawing.Point(21, 371)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(137, 13)
        Me.Label504.TabIndex = 0
        Me.Label504.Text = "Current Speed (2º medida) :"
        '
        'Label503
        '
        Me.Label503.AutoSize = True
        Me.Label503.Location = New System.Drawing.Point(21, 347)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(135, 13)
        Me.Label503.TabIndex = 0
        Me.Label503.Text = "Surface Current Direction  :"
        '
        'Label502
        '
        Me.Label502.AutoSize = True
        Me.Label502.Location = New System.Drawing.Point(21, 323)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(118, 13)
        Me.Label502.TabIndex = 0
        Me.Label502.Text = "Surface current speed :"
        '
        'Label501
        '
        Me.Label501.AutoSize = True
        Me.Label501.Location = New System.Drawing.Point(21, 299)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(94, 13)
        Me.Label501.TabIndex = 0
        Me.Label501.Text = "Water level trend :"
        '
        'Label500
        '
        Me.Label500.AutoSize = True
        Me.Label500.Location = New System.Drawing.Point(21, 275)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(67, 13)
        Me.Label500.TabIndex = 0
        Me.Label500.Text = "Water level :"
        '
        'Label499
        '
        Me.Label499.AutoSize = True
        Me.Label499.Location = New System.Drawing.Point(21, 251)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(98, 13)
        Me.Label499.TabIndex = 0
        Me.Label499.Text = "Horizontal visibility :"
        '
        'Label498
        '
        Me.Label498.AutoSize = True
        Me.Label498.Location = New System.Drawing.Point(21, 227)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(115, 13)
        Me.Label498.TabIndex = 0
        Me.Label498.Text = "Air pressure tendency :"
        '
        'Label497
        '
        Me.Label497.AutoSize = True
        Me.Label497.Location = New System.Drawing.Point(21, 203)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(68, 13)
        Me.Label497.TabIndex = 0
        Me.Label497.Text = "Air pressure :"
        '
        'Label496
        '
        Me.Label496.AutoSize = True
        Me.Label496.Location = New System.Drawing.Point(21, 179)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(61, 13)
        Me.Label496.TabIndex = 0
        Me.Label496.Text = "Dew point :"
        '
        'Label495
        '
        Me.Label495.AutoSize = True
        Me.Label495.Location = New System.Drawing.Point(21, 155)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(93, 13)
        Me.Label495.TabIndex = 0
        Me.Label495.Text = "Relative humidity :"
        '
        'Label494
        '
        Me.Label494.AutoSize = True
        Me.Label494.Location = New System.Drawing.Point(21, 131)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(84, 13)
        Me.Label494.TabIndex = 0
        Me.Label494.Text = "Air temperature :"
        '
        'Label493
        '
        Me.Label493.AutoSize = True
        Me.Label493.Location = New System.Drawing.Point(21, 107)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(108, 13)
        Me.Label493.TabIndex = 0
        Me.Label493.Text = "Wind Gust Direction :"
        '
        'Label492
        '
        Me.Label492.AutoSize = True
        Me.Label492.Location = New System.Drawing.Point(21, 83)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(81, 13)
        Me.Label492.TabIndex = 0
        Me.Label492.Text = "Wind direction :"
        '
        'Label491
        '
        Me.Label491.AutoSize = True
        Me.Label491.Location = New System.Drawing.Point(21, 59)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(63, 13)
        Me.Label491.TabIndex = 0
        Me.Label491.Text = "Wind Gust :"
        '
        'Label506
        '
        Me.Label506.AutoSize = True
        Me.Label506.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label506.Location = New System.Drawing.Point(144, 7)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(190, 16)
        Me.Label506.TabIndex = 0
        Me.Label506.Text = "Configuración de entradas"
        '
        'Label490
        '
        Me.Label490.AutoSize = True
        Me.Label490.Location = New System.Drawing.Point(21, 35)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(115, 13)
        Me.Label490.TabIndex = 0
        Me.Label490.Text = "Average Wind Speed :"
        '
        'tabMensaje21
        '
        Me.tabMensaje21.BackColor = System.Drawing.Color.White
        Me.tabMensaje21.Location = New System.Drawing.Point(27, 4)
        Me.tabMensaje21.Name = "tabMensaje21"
        Me.tabMensaje21.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMensaje21.Size = New System.Drawing.Size(479, 336)
        Me.tabMensaje21.TabIndex = 1
        Me.tabMensaje21.Text = "Mensaje 21"
        '
        'tabMMB02_GPS
        '
        Me.tabMMB02_GPS.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.tabMMB02_GPS.Controls.Add(Me.cmbmmbE_O_Teorica)
        Me.tabMMB02_GPS.Controls.Add(Me.lblmmbTiempoGPSOn)
        Me.tabMMB02_GPS.Controls.Add(Me.cmbmmbN_S_Teorica)
        Me.tabMMB02_GPS.Controls.Add(Me.lblmmbTiempoGPSOnMin)
        Me.tabMMB02_GPS.Controls.Add(Me.nudmmbMilesMinutosLongitud)
        Me.tabMMB02_GPS.Controls.Add(Me.lblmmbTiempoGPSOffMin)
        Me.tabMMB02_GPS.Controls.Add(Me.nudmmbMilesMinutosLatitud)
        Me.tabMMB02_GPS.Controls.Add(Me.nudmmbTiempoGPSOn)
        Me.tabMMB02_GPS.Controls.Add(Me.nudmmbMinutosLongitud)
        Me.tabMMB02_GPS.Controls.Add(Me.nudmmbTiempoGPSOff)
        Me.tabMMB02_GPS.Controls.Add(Me.nudmmbMinutosLatitud)
        Me.tabMMB02_GPS.Controls.Add(Me.lblmmbTiempoGPSOff)
        Me.tabMMB02_GPS.Controls.Add(Me.nudmmbGradosLongitud)
        Me.tabMMB02_GPS.Controls.Add(Me.lblmmbRadioBorneo)
        Me.tabMMB02_GPS.Controls.Add(Me.nudmmbGradosLatitud)
        Me.tabMMB02_GPS.Controls.Add(Me.lblmmbMinCalidadGPS)
        Me.tabMMB02_GPS.Controls.Add(Me.lblmmbGradosLongitud)
        Me.tabMMB02_GPS.Controls.Add(Me.nudmmbMaximaVariacionDist)
        Me.tabMMB02_GPS.Controls.Add(Me.lblmmbGradosLatitud)
        Me.tabMMB02_GPS.Controls.Add(Me.lblmmbGradosLongitudG)
        Me.tabMMB02_GPS.Controls.Add(Me.lblmmbMaximaVariacionDistM)
        Me.tabMMB02_GPS.Controls.Add(Me.lblmmbGradosLatitudG)
        Me.tabMMB02_GPS.Controls.Add(Me.lblmmbRadioBorneoM)
        Me.tabMMB02_GPS.Controls.Add(Me.lblmmbMaximaVariacionDist)
        Me.tabMMB02_GPS.Controls.Add(Me.nudmmbRadioBorneo)
        Me.tabMMB02_GPS.Controls.Add(Me.txtmmbMinCalidadGPS)
        Me.tabMMB02_GPS.Controls.Add(Me.lblmmbMinCantidadSatelites)
        Me.tabMMB02_GPS.Controls.Add(Me.nudmmbMinCantidadSatelites)
        Me.tabMMB02_GPS.Controls.Add(Me.nudmmbDesvioMinutos)
        Me.tabMMB02_GPS.Controls.Add(Me.cmbmmbDesviohorario)
        Me.tabMMB02_GPS.Controls.Add(Me.nudmmbDesvioHoras)
        Me.tabMMB02_GPS.Controls.Add(Me.cmbmmbMesAdelantoHora)
        Me.tabMMB02_GPS.Controls.Add(Me.cmbmmbMesAtrasoHora)
        Me.tabMMB02_GPS.Controls.Add(Me.Label167)
        Me.tabMMB02_GPS.Controls.Add(Me.lblmmbMesAtrasoHora)
        Me.tabMMB02_GPS.Controls.Add(Me.lblmmbDesvioHoras)
        Me.tabMMB02_GPS.Controls.Add(Me.lblmmbMesAdelantoHora)
        Me.tabMMB02_GPS.Location = New System.Drawing.Point(4, 22)
        Me.tabMMB02_GPS.Name = "tabMMB02_GPS"
        Me.tabMMB02_GPS.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMMB02_GPS.Size = New System.Drawing.Size(522, 356)
        Me.tabMMB02_GPS.TabIndex = 2
        Me.tabMMB02_GPS.Text = "    GPS    "
        '
        'cmbmmbE_O_Teorica
        '
        Me.cmbmmbE_O_Teorica.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbE_O_Teorica.FormattingEnabled = True
        Me.cmbmmbE_O_Teorica.Items.AddRange(New Object() {"E", "O"})
        Me.cmbmmbE_O_Teorica.Location = New System.Drawing.Point(291, 303)
        Me.cmbmmbE_O_Teorica.Name = "cmbmmbE_O_Teorica"
        Me.cmbmmbE_O_Teorica.Size = New System.Drawing.Size(35, 21)
        Me.cmbmmbE_O_Teorica.TabIndex = 149
        '
        'lblmmbTiempoGPSOn
        '
        Me.lblmmbTiempoGPSOn.AutoSize = True
        Me.lblmmbTiempoGPSOn.Location = New System.Drawing.Point(22, 19)
        Me.lblmmbTiempoGPSOn.Name = "lblmmbTiempoGPSOn"
        Me.lblmmbTiempoGPSOn.Size = New System.Drawing.Size(90, 13)
        Me.lblmmbTiempoGPSOn.TabIndex = 134
        Me.lblmmbTiempoGPSOn.Text = "Tiempo GPS On :"
        '
        'cmbmmbN_S_Teorica
        '
        Me.cmbmmbN_S_Teorica.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbN_S_Teorica.FormattingEnabled = True
        Me.cmbmmbN_S_Teorica.Items.AddRange(New Object() {"N", "S"})
        Me.cmbmmbN_S_Teorica.Location = New System.Drawing.Point(291, 277)
        Me.cmbmmbN_S_Teorica.Name = "cmbmmbN_S_Teorica"
        Me.cmbmmbN_S_Teorica.Size = New System.Drawing.Size(35, 21)
        Me.cmbmmbN_S_Teorica.TabIndex = 149
        '
        'lblmmbTiempoGPSOnMin
        '
        Me.lblmmbTiempoGPSOnMin.AutoSize = True
        Me.lblmmbTiempoGPSOnMin.Location = New System.Drawing.Point(233, 20)
        Me.lblmmbTiempoGPSOnMin.Name = "lblmmbTiempoGPSOnMin"
        Me.lblmmbTiempoGPSOnMin.Size = New System.Drawing.Size(26, 13)
        Me.lblmmbTiempoGPSOnMin.TabIndex = 4
        Me.lblmmbTiempoGPSOnMin.Text = "min."
        '
        'nudmmbMilesMinutosLongitud
        '
        Me.nudmmbMilesMinutosLongitud.Location = New System.Drawing.Point(234, 304)
        Me.nudmmbMilesMinutosLongitud.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudmmbMilesMinutosLongitud.Name = "nudmmbMilesMinutosLongitud"
        Me.nudmmbMilesMinutosLongitud.Size = New System.Drawing.Size(50, 20)
        Me.nudmmbMilesMinutosLongitud.TabIndex = 148
        '
        'lblmmbTiempoGPSOffMin
        '
        Me.lblmmbTiempoGPSOffMin.AutoSize = True
        Me.lblmmbTiempoGPSOffMin.Location = New System.Drawing.Point(233, 48)
        Me.lblmmbTiempoGPSOffMin.Name = "lblmmbTiempoGPSOffMin"
        Me.lblmmbTiempoGPSOffMin.Size = New System.Drawing.Size(26, 13)
        Me.lblmmbTiempoGPSOffMin.TabIndex = 4
        Me.lblmmbTiempoGPSOffMin.Text = "min."
        '
        'nudmmbMilesMinutosLatitud
        '
        Me.nudmmbMilesMinutosLatitud.Location = New System.Drawing.Point(234, 278)
        Me.nudmmbMilesMinutosLatitud.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudmmbMilesMinutosLatitud.Name = "nudmmbMilesMinutosLatitud"
        Me.nudmmbMilesMinutosLatitud.Size = New System.Drawing.Size(50, 20)
        Me.nudmmbMilesMinutosLatitud.TabIndex = 148
        '
        'nudmmbTiempoGPSOn
        '
        Me.nudmmbTiempoGPSOn.Location = New System.Drawing.Point(169, 17)
        Me.nudmmbTiempoGPSOn.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudmmbTiempoGPSOn.Name = "nudmmbTiempoGPSOn"
        Me.nudmmbTiempoGPSOn.Size = New System.Drawing.Size(61, 20)
        Me.nudmmbTiempoGPSOn.TabIndex = 39
        '
        'nudmmbMinutosLongitud
        '
        Me.nudmmbMinutosLongitud.Location = New System.Drawing.Point(190, 304)
        Me.nudmmbMinutosLongitud.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudmmbMinutosLongitud.Name = "nudmmbMinutosLongitud"
        Me.nudmmbMinutosLongitud.Size = New System.Drawing.Size(38, 20)
        Me.nudmmbMinutosLongitud.TabIndex = 148
        '
        'nudmmbTiempoGPSOff
        '
        Me.nudmmbTiempoGPSOff.Location = New System.Drawing.Point(169, 46)
        Me.nudmmbTiempoGPSOff.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudmmbTiempoGPSOff.Name = "nudmmbTiempoGPSOff"
        Me.nudmmbTiempoGPSOff.Size = New System.Drawing.Size(61, 20)
        Me.nudmmbTiempoGPSOff.TabIndex = 40
        '
        'nudmmbMinutosLatitud
        '
        Me.nudmmbMinutosLatitud.Location = New System.Drawing.Point(190, 278)
        Me.nudmmbMinutosLatitud.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudmmbMinutosLatitud.Name = "nudmmbMinutosLatitud"
        Me.nudmmbMinutosLatitud.Size = New System.Drawing.Size(38, 20)
        Me.nudmmbMinutosLatitud.TabIndex = 148
        '
        'lblmmbTiempoGPSOff
        '
        Me.lblmmbTiempoGPSOff.AutoSize = True
        Me.lblmmbTiempoGPSOff.Location = New System.Drawing.Point(22, 48)
        Me.lblmmbTiempoGPSOff.Name = "lblmmbTiempoGPSOff"
        Me.lblmmbTiempoGPSOff.Size = New System.Drawing.Size(90, 13)
        Me.lblmmbTiempoGPSOff.TabIndex = 136
        Me.lblmmbTiempoGPSOff.Text = "Tiempo GPS Off :"
        '
        'nudmmbGradosLongitud
        '
        Me.nudmmbGradosLongitud.Location = New System.Drawing.Point(146, 304)
        Me.nudmmbGradosLongitud.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudmmbGradosLongitud.Name = "nudmmbGradosLongitud"
        Me.nudmmbGradosLongitud.Size = New System.Drawing.Size(38, 20)
        Me.nudmmbGradosLongitud.TabIndex = 148
        '
        'lblmmbRadioBorneo
        '
        Me.lblmmbRadioBorneo.AutoSize = True
        Me.lblmmbRadioBorneo.Location = New System.Drawing.Point(22, 134)
        Me.lblmmbRadioBorneo.Name = "lblmmbRadioBorneo"
        Me.lblmmbRadioBorneo.Size = New System.Drawing.Size(92, 13)
        Me.lblmmbRadioBorneo.TabIndex = 136
        Me.lblmmbRadioBorneo.Text = "Radio de borneo :"
        '
        'nudmmbGradosLatitud
        '
        Me.nudmmbGradosLatitud.Location = New System.Drawing.Point(146, 278)
        Me.nudmmbGradosLatitud.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudmmbGradosLatitud.Name = "nudmmbGradosLatitud"
        Me.nudmmbGradosLatitud.Size = New System.Drawing.Size(38, 20)
        Me.nudmmbGradosLatitud.TabIndex = 148
        '
        'lblmmbMinCalidadGPS
        '
        Me.lblmmbMinCalidadGPS.AutoSize = True
        Me.lblmmbMinCalidadGPS.Location = New System.Drawing.Point(22, 77)
        Me.lblmmbMinCalidadGPS.Name = "lblmmbMinCalidadGPS"
        Me.lblmmbMinCalidadGPS.Size = New System.Drawing.Size(95, 13)
        Me.lblmmbMinCalidadGPS.TabIndex = 3
    End Sub

End Class
