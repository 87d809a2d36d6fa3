Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage32.Size = New System.Drawing.Size(229, 167)
        Me.TabPage32.TabIndex = 5
        Me.TabPage32.Text = "A5"
        Me.TabPage32.UseVisualStyleBackColor = True
        '
        'txtmmbMinimaAnal5
        '
        Me.txtmmbMinimaAnal5.Enabled = False
        Me.txtmmbMinimaAnal5.Location = New System.Drawing.Point(52, 84)
        Me.txtmmbMinimaAnal5.Mask = "99,99"
        Me.txtmmbMinimaAnal5.Name = "txtmmbMinimaAnal5"
        Me.txtmmbMinimaAnal5.Size = New System.Drawing.Size(42, 20)
        Me.txtmmbMinimaAnal5.TabIndex = 160
        Me.txtmmbMinimaAnal5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbMinimaAnal5
        '
        Me.lblmmbMinimaAnal5.AutoSize = True
        Me.lblmmbMinimaAnal5.Enabled = False
        Me.lblmmbMinimaAnal5.Location = New System.Drawing.Point(6, 87)
        Me.lblmmbMinimaAnal5.Name = "lblmmbMinimaAnal5"
        Me.lblmmbMinimaAnal5.Size = New System.Drawing.Size(48, 13)
        Me.lblmmbMinimaAnal5.TabIndex = 159
        Me.lblmmbMinimaAnal5.Text = "Mínima :"
        '
        'cmbmmbSignoAnal5FactorB
        '
        Me.cmbmmbSignoAnal5FactorB.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbmmbSignoAnal5FactorB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbSignoAnal5FactorB.FormattingEnabled = True
        Me.cmbmmbSignoAnal5FactorB.Items.AddRange(New Object() {"+", "-"})
        Me.cmbmmbSignoAnal5FactorB.Location = New System.Drawing.Point(122, 110)
        Me.cmbmmbSignoAnal5FactorB.Name = "cmbmmbSignoAnal5FactorB"
        Me.cmbmmbSignoAnal5FactorB.Size = New System.Drawing.Size(35, 21)
        Me.cmbmmbSignoAnal5FactorB.TabIndex = 158
        '
        'lblmmbAnal5FactorX
        '
        Me.lblmmbAnal5FactorX.AutoSize = True
        Me.lblmmbAnal5FactorX.Location = New System.Drawing.Point(103, 114)
        Me.lblmmbAnal5FactorX.Name = "lblmmbAnal5FactorX"
        Me.lblmmbAnal5FactorX.Size = New System.Drawing.Size(14, 13)
        Me.lblmmbAnal5FactorX.TabIndex = 154
        Me.lblmmbAnal5FactorX.Text = "X"
        '
        'txtmmbAnal5FactorB
        '
        Me.txtmmbAnal5FactorB.Location = New System.Drawing.Point(165, 110)
        Me.txtmmbAnal5FactorB.Mask = "999,99"
        Me.txtmmbAnal5FactorB.Name = "txtmmbAnal5FactorB"
        Me.txtmmbAnal5FactorB.Size = New System.Drawing.Size(43, 20)
        Me.txtmmbAnal5FactorB.TabIndex = 156
        Me.txtmmbAnal5FactorB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtmmbAnal5FactorA
        '
        Me.txtmmbAnal5FactorA.Location = New System.Drawing.Point(51, 110)
        Me.txtmmbAnal5FactorA.Mask = "999,99"
        Me.txtmmbAnal5FactorA.Name = "txtmmbAnal5FactorA"
        Me.txtmmbAnal5FactorA.Size = New System.Drawing.Size(43, 20)
        Me.txtmmbAnal5FactorA.TabIndex = 157
        Me.txtmmbAnal5FactorA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkPulsanteEntradaAnal5
        '
        Me.chkPulsanteEntradaAnal5.AutoSize = True
        Me.chkPulsanteEntradaAnal5.Location = New System.Drawing.Point(104, 38)
        Me.chkPulsanteEntradaAnal5.Name = "chkPulsanteEntradaAnal5"
        Me.chkPulsanteEntradaAnal5.Size = New System.Drawing.Size(67, 17)
        Me.chkPulsanteEntradaAnal5.TabIndex = 148
        Me.chkPulsanteEntradaAnal5.Text = "Pulsante"
        Me.chkPulsanteEntradaAnal5.UseVisualStyleBackColor = True
        '
        'lblmmbAnal5Factor
        '
        Me.lblmmbAnal5Factor.AutoSize = True
        Me.lblmmbAnal5Factor.Location = New System.Drawing.Point(6, 114)
        Me.lblmmbAnal5Factor.Name = "lblmmbAnal5Factor"
        Me.lblmmbAnal5Factor.Size = New System.Drawing.Size(41, 13)
        Me.lblmmbAnal5Factor.TabIndex = 142
        Me.lblmmbAnal5Factor.Text = "Regla :"
        '
        'lblmmbDescripcionAnal5
        '
        Me.lblmmbDescripcionAnal5.AutoSize = True
        Me.lblmmbDescripcionAnal5.Location = New System.Drawing.Point(6, 141)
        Me.lblmmbDescripcionAnal5.Name = "lblmmbDescripcionAnal5"
        Me.lblmmbDescripcionAnal5.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionAnal5.TabIndex = 141
        Me.lblmmbDescripcionAnal5.Text = "Descripción :"
        '
        'txtmmbDescripcionAnal5
        '
        Me.txtmmbDescripcionAnal5.Location = New System.Drawing.Point(79, 137)
        Me.txtmmbDescripcionAnal5.MaxLength = 14
        Me.txtmmbDescripcionAnal5.Name = "txtmmbDescripcionAnal5"
        Me.txtmmbDescripcionAnal5.Size = New System.Drawing.Size(129, 20)
        Me.txtmmbDescripcionAnal5.TabIndex = 140
        '
        'rbnmmbEntradaAnal5_Tension
        '
        Me.rbnmmbEntradaAnal5_Tension.AutoSize = True
        Me.rbnmmbEntradaAnal5_Tension.Location = New System.Drawing.Point(9, 14)
        Me.rbnmmbEntradaAnal5_Tension.Name = "rbnmmbEntradaAnal5_Tension"
        Me.rbnmmbEntradaAnal5_Tension.Size = New System.Drawing.Size(63, 17)
        Me.rbnmmbEntradaAnal5_Tension.TabIndex = 0
        Me.rbnmmbEntradaAnal5_Tension.TabStop = True
        Me.rbnmmbEntradaAnal5_Tension.Text = "Tensión"
        Me.rbnmmbEntradaAnal5_Tension.UseVisualStyleBackColor = True
        '
        'lbl_Alarma_A5
        '
        Me.lbl_Alarma_A5.AutoSize = True
        Me.lbl_Alarma_A5.Location = New System.Drawing.Point(6, 61)
        Me.lbl_Alarma_A5.Name = "lbl_Alarma_A5"
        Me.lbl_Alarma_A5.Size = New System.Drawing.Size(45, 13)
        Me.lbl_Alarma_A5.TabIndex = 2
        Me.lbl_Alarma_A5.Text = "Alarma :"
        '
        'txtmmbEnt5_Alarma
        '
        Me.txtmmbEnt5_Alarma.Location = New System.Drawing.Point(52, 58)
        Me.txtmmbEnt5_Alarma.Mask = "99,99"
        Me.txtmmbEnt5_Alarma.Name = "txtmmbEnt5_Alarma"
        Me.txtmmbEnt5_Alarma.Size = New System.Drawing.Size(42, 20)
        Me.txtmmbEnt5_Alarma.TabIndex = 3
        Me.txtmmbEnt5_Alarma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rbnmmbEntradaAnal5_Deshabilitada
        '
        Me.rbnmmbEntradaAnal5_Deshabilitada.AutoSize = True
        Me.rbnmmbEntradaAnal5_Deshabilitada.Location = New System.Drawing.Point(9, 37)
        Me.rbnmmbEntradaAnal5_Deshabilitada.Name = "rbnmmbEntradaAnal5_Deshabilitada"
        Me.rbnmmbEntradaAnal5_Deshabilitada.Size = New System.Drawing.Size(89, 17)
        Me.rbnmmbEntradaAnal5_Deshabilitada.TabIndex = 2
        Me.rbnmmbEntradaAnal5_Deshabilitada.TabStop = True
        Me.rbnmmbEntradaAnal5_Deshabilitada.Text = "Deshabilitada"
        Me.rbnmmbEntradaAnal5_Deshabilitada.UseVisualStyleBackColor = True
        '
        'rbnmmbEntradaAnal5_Corriente
        '
        Me.rbnmmbEntradaAnal5_Corriente.AutoSize = True
        Me.rbnmmbEntradaAnal5_Corriente.Location = New System.Drawing.Point(104, 14)
        Me.rbnmmbEntradaAnal5_Corriente.Name = "rbnmmbEntradaAnal5_Corriente"
        Me.rbnmmbEntradaAnal5_Corriente.Size = New System.Drawing.Size(67, 17)
        Me.rbnmmbEntradaAnal5_Corriente.TabIndex = 1
        Me.rbnmmbEntradaAnal5_Corriente.TabStop = True
        Me.rbnmmbEntradaAnal5_Corriente.Text = "Corriente"
        Me.rbnmmbEntradaAnal5_Corriente.UseVisualStyleBackColor = True
        '
        'TabPage28
        '
        Me.TabPage28.Controls.Add(Me.txtmmbMinimaAnal6)
        Me.TabPage28.Controls.Add(Me.lblmmbMinimaAnal6)
        Me.TabPage28.Controls.Add(Me.cmbmmbSignoAnal6FactorB)
        Me.TabPage28.Controls.Add(Me.lblmmbAnal6FactorX)
        Me.TabPage28.Controls.Add(Me.txtmmbAnal6FactorB)
        Me.TabPage28.Controls.Add(Me.txtmmbAnal6FactorA)
        Me.TabPage28.Controls.Add(Me.chkPulsanteEntradaAnal6)
        Me.TabPage28.Controls.Add(Me.lblmmbAnal6Factor)
        Me.TabPage28.Controls.Add(Me.lblmmbDescripcionAnal6)
        Me.TabPage28.Controls.Add(Me.txtmmbDescripcionAnal6)
        Me.TabPage28.Controls.Add(Me.rbnmmbEntradaAnal6_Tension)
        Me.TabPage28.Controls.Add(Me.lbl_Alarma_A6)
        Me.TabPage28.Controls.Add(Me.txtmmbEnt6_Alarma)
        Me.TabPage28.Controls.Add(Me.rbnmmbEntradaAnal6_Deshabilitada)
        Me.TabPage28.Controls.Add(Me.rbnmmbEntradaAnal6_Corriente)
        Me.TabPage28.Location = New System.Drawing.Point(4, 22)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage28.Size = New System.Drawing.Size(229, 167)
        Me.TabPage28.TabIndex = 6
        Me.TabPage28.Text = "A6"
        Me.TabPage28.UseVisualStyleBackColor = True
        '
        'txtmmbMinimaAnal6
        '
        Me.txtmmbMinimaAnal6.Enabled = False
        Me.txtmmbMinimaAnal6.Location = New System.Drawing.Point(52, 84)
        Me.txtmmbMinimaAnal6.Mask = "99,99"
        Me.txtmmbMinimaAnal6.Name = "txtmmbMinimaAnal6"
        Me.txtmmbMinimaAnal6.Size = New System.Drawing.Size(42, 20)
        Me.txtmmbMinimaAnal6.TabIndex = 160
        Me.txtmmbMinimaAnal6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbMinimaAnal6
        '
        Me.lblmmbMinimaAnal6.AutoSize = True
        Me.lblmmbMinimaAnal6.Enabled = False
        Me.lblmmbMinimaAnal6.Location = New System.Drawing.Point(6, 87)
        Me.lblmmbMinimaAnal6.Name = "lblmmbMinimaAnal6"
        Me.lblmmbMinimaAnal6.Size = New System.Drawing.Size(48, 13)
        Me.lblmmbMinimaAnal6.TabIndex = 159
        Me.lblmmbMinimaAnal6.Text = "Mínima :"
        '
        'cmbmmbSignoAnal6FactorB
        '
        Me.cmbmmbSignoAnal6FactorB.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbmmbSignoAnal6FactorB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbSignoAnal6FactorB.FormattingEnabled = True
        Me.cmbmmbSignoAnal6FactorB.Items.AddRange(New Object() {"+", "-"})
        Me.cmbmmbSignoAnal6FactorB.Location = New System.Drawing.Point(122, 110)
        Me.cmbmmbSignoAnal6FactorB.Name = "cmbmmbSignoAnal6FactorB"
        Me.cmbmmbSignoAnal6FactorB.Size = New System.Drawing.Size(35, 21)
        Me.cmbmmbSignoAnal6FactorB.TabIndex = 158
        '
        'lblmmbAnal6FactorX
        '
        Me.lblmmbAnal6FactorX.AutoSize = True
        Me.lblmmbAnal6FactorX.Location = New System.Drawing.Point(103, 114)
        Me.lblmmbAnal6FactorX.Name = "lblmmbAnal6FactorX"
        Me.lblmmbAnal6FactorX.Size = New System.Drawing.Size(14, 13)
        Me.lblmmbAnal6FactorX.TabIndex = 154
        Me.lblmmbAnal6FactorX.Text = "X"
        '
        'txtmmbAnal6FactorB
        '
        Me.txtmmbAnal6FactorB.Location = New System.Drawing.Point(165, 110)
        Me.txtmmbAnal6FactorB.Mask = "999,99"
        Me.txtmmbAnal6FactorB.Name = "txtmmbAnal6FactorB"
        Me.txtmmbAnal6FactorB.Size = New System.Drawing.Size(43, 20)
        Me.txtmmbAnal6FactorB.TabIndex = 156
        Me.txtmmbAnal6FactorB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtmmbAnal6FactorA
        '
        Me.txtmmbAnal6FactorA.Location = New System.Drawing.Point(51, 110)
        Me.txtmmbAnal6FactorA.Mask = "999,99"
        Me.txtmmbAnal6FactorA.Name = "txtmmbAnal6FactorA"
        Me.txtmmbAnal6FactorA.Size = New System.Drawing.Size(43, 20)
        Me.txtmmbAnal6FactorA.TabIndex = 157
        Me.txtmmbAnal6FactorA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkPulsanteEntradaAnal6
        '
        Me.chkPulsanteEntradaAnal6.AutoSize = True
        Me.chkPulsanteEntradaAnal6.Location = New System.Drawing.Point(104, 38)
        Me.chkPulsanteEntradaAnal6.Name = "chkPulsanteEntradaAnal6"
        Me.chkPulsanteEntradaAnal6.Size = New System.Drawing.Size(67, 17)
        Me.chkPulsanteEntradaAnal6.TabIndex = 148
        Me.chkPulsanteEntradaAnal6.Text = "Pulsante"
        Me.chkPulsanteEntradaAnal6.UseVisualStyleBackColor = True
        '
        'lblmmbAnal6Factor
        '
        Me.lblmmbAnal6Factor.AutoSize = True
        Me.lblmmbAnal6Factor.Location = New System.Drawing.Point(6, 114)
        Me.lblmmbAnal6Factor.Name = "lblmmbAnal6Factor"
        Me.lblmmbAnal6Factor.Size = New System.Drawing.Size(41, 13)
        Me.lblmmbAnal6Factor.TabIndex = 142
        Me.lblmmbAnal6Factor.Text = "Regla :"
        '
        'lblmmbDescripcionAnal6
        '
        Me.lblmmbDescripcionAnal6.AutoSize = True
        Me.lblmmbDescripcionAnal6.Location = New System.Drawing.Point(6, 141)
        Me.lblmmbDescripcionAnal6.Name = "lblmmbDescripcionAnal6"
        Me.lblmmbDescripcionAnal6.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionAnal6.TabIndex = 141
        Me.lblmmbDescripcionAnal6.Text = "Descripción :"
        '
        'txtmmbDescripcionAnal6
        '
        Me.txtmmbDescripcionAnal6.Location = New System.Drawing.Point(79, 137)
        Me.txtmmbDescripcionAnal6.MaxLength = 14
        Me.txtmmbDescripcionAnal6.Name = "txtmmbDescripcionAnal6"
        Me.txtmmbDescripcionAnal6.Size = New System.Drawing.Size(129, 20)
        Me.txtmmbDescripcionAnal6.TabIndex = 140
        '
        'rbnmmbEntradaAnal6_Tension
        '
        Me.rbnmmbEntradaAnal6_Tension.AutoSize = True
        Me.rbnmmbEntradaAnal6_Tension.Location = New System.Drawing.Point(9, 14)
        Me.rbnmmbEntradaAnal6_Tension.Name = "rbnmmbEntradaAnal6_Tension"
        Me.rbnmmbEntradaAnal6_Tension.Size = New System.Drawing.Size(63, 17)
        Me.rbnmmbEntradaAnal6_Tension.TabIndex = 0
        Me.rbnmmbEntradaAnal6_Tension.TabStop = True
        Me.rbnmmbEntradaAnal6_Tension.Text = "Tensión"
        Me.rbnmmbEntradaAnal6_Tension.UseVisualStyleBackColor = True
        '
        'lbl_Alarma_A6
        '
        Me.lbl_Alarma_A6.AutoSize = True
        Me.lbl_Alarma_A6.Location = New System.Drawing.Point(6, 61)
        Me.lbl_Alarma_A6.Name = "lbl_Alarma_A6"
        Me.lbl_Alarma_A6.Size = New System.Drawing.Size(45, 13)
        Me.lbl_Alarma_A6.TabIndex = 2
        Me.lbl_Alarma_A6.Text = "Alarma :"
        '
        'txtmmbEnt6_Alarma
        '
        Me.txtmmbEnt6_Alarma.Location = New System.Drawing.Point(52, 58)
        Me.txtmmbEnt6_Alarma.Mask = "99,99"
        Me.txtmmbEnt6_Alarma.Name = "txtmmbEnt6_Alarma"
        Me.txtmmbEnt6_Alarma.Size = New System.Drawing.Size(42, 20)
        Me.txtmmbEnt6_Alarma.TabIndex = 3
        Me.txtmmbEnt6_Alarma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rbnmmbEntradaAnal6_Deshabilitada
        '
        Me.rbnmmbEntradaAnal6_Deshabilitada.AutoSize = True
        Me.rbnmmbEntradaAnal6_Deshabilitada.Location = New System.Drawing.Point(9, 37)
        Me.rbnmmbEntradaAnal6_Deshabilitada.Name = "rbnmmbEntradaAnal6_Deshabilitada"
        Me.rbnmmbEntradaAnal6_Deshabilitada.Size = New System.Drawing.Size(89, 17)
        Me.rbnmmbEntradaAnal6_Deshabilitada.TabIndex = 2
        Me.rbnmmbEntradaAnal6_Deshabilitada.TabStop = True
        Me.rbnmmbEntradaAnal6_Deshabilitada.Text = "Deshabilitada"
        Me.rbnmmbEntradaAnal6_Deshabilitada.UseVisualStyleBackColor = True
        '
        'rbnmmbEntradaAnal6_Corriente
        '
        Me.rbnmmbEntradaAnal6_Corriente.AutoSize = True
        Me.rbnmmbEntradaAnal6_Corriente.Location = New System.Drawing.Point(104, 14)
        Me.rbnmmbEntradaAnal6_Corriente.Name = "rbnmmbEntradaAnal6_Corriente"
        Me.rbnmmbEntradaAnal6_Corriente.Size = New System.Drawing.Size(67, 17)
        Me.rbnmmbEntradaAnal6_Corriente.TabIndex = 1
        Me.rbnmmbEntradaAnal6_Corriente.TabStop = True
        Me.rbnmmbEntradaAnal6_Corriente.Text = "Corriente"
        Me.rbnmmbEntradaAnal6_Corriente.UseVisualStyleBackColor = True
        '
        'TabPage50
        '
        Me.TabPage50.Controls.Add(Me.txtmmbMinimaAnalAP)
        Me.TabPage50.Controls.Add(Me.lblmmbMinimaAnalAP)
        Me.TabPage50.Controls.Add(Me.cmbmmbSignoAPotFactorB)
        Me.TabPage50.Controls.Add(Me.lblmmbAPotFactorx)
        Me.TabPage50.Controls.Add(Me.txtmmbAPotFactorB)
        Me.TabPage50.Controls.Add(Me.txtmmbAPotFactorA)
        Me.TabPage50.Controls.Add(Me.lblmmbAPotFactor)
        Me.TabPage50.Controls.Add(Me.chkmmbEntradaAP_Habilitada)
        Me.TabPage50.Controls.Add(Me.chkPulsanteEntradaAP)
        Me.TabPage50.Controls.Add(Me.lblmmbAP_Minima)
        Me.TabPage50.Controls.Add(Me.txtmmbAP_Minima)
        Me.TabPage50.Location = New System.Drawing.Point(4, 22)
        Me.TabPage50.Name = "TabPage50"
        Me.TabPage50.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage50.Size = New System.Drawing.Size(229, 167)
        Me.TabPage50.TabIndex = 7
        Me.TabPage50.Text = "AP"
        Me.TabPage50.UseVisualStyleBackColor = True
        '
        'txtmmbMinimaAnalAP
        '
        Me.txtmmbMinimaAnalAP.Enabled = False
        Me.txtmmbMinimaAnalAP.Location = New System.Drawing.Point(57, 65)
        Me.txtmmbMinimaAnalAP.Mask = "99,99"
        Me.txtmmbMinimaAnalAP.Name = "txtmmbMinimaAnalAP"
        Me.txtmmbMinimaAnalAP.Size = New System.Drawing.Size(42, 20)
        Me.txtmmbMinimaAnalAP.TabIndex = 165
        Me.txtmmbMinimaAnalAP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbMinimaAnalAP
        '
        Me.lblmmbMinimaAnalAP.AutoSize = True
        Me.lblmmbMinimaAnalAP.Enabled = False
        Me.lblmmbMinimaAnalAP.Location = New System.Drawing.Point(6, 68)
        Me.lblmmbMinimaAnalAP.Name = "lblmmbMinimaAnalAP"
        Me.lblmmbMinimaAnalAP.Size = New System.Drawing.Size(48, 13)
        Me.lblmmbMinimaAnalAP.TabIndex = 164
        Me.lblmmbMinimaAnalAP.Text = "Mínima :"
        '
        'cmbmmbSignoAPotFactorB
        '
        Me.cmbmmbSignoAPotFactorB.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbmmbSignoAPotFactorB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbSignoAPotFactorB.FormattingEnabled = True
        Me.cmbmmbSignoAPotFactorB.Items.AddRange(New Object() {"+", "-"})
        Me.cmbmmbSignoAPotFactorB.Location = New System.Drawing.Point(126, 94)
        Me.cmbmmbSignoAPotFactorB.Name = "cmbmmbSignoAPotFactorB"
        Me.cmbmmbSignoAPotFactorB.Size = New System.Drawing.Size(35, 21)
        Me.cmbmmbSignoAPotFactorB.TabIndex = 163
        '
        'lblmmbAPotFactorx
        '
        Me.lblmmbAPotFactorx.AutoSize = True
        Me.lblmmbAPotFactorx.Location = New System.Drawing.Point(106, 98)
        Me.lblmmbAPotFactorx.Name = "lblmmbAPotFactorx"
        Me.lblmmbAPotFactorx.Size = New System.Drawing.Size(14, 13)
        Me.lblmmbAPotFactorx.TabIndex = 160
        Me.lblmmbAPotFactorx.Text = "X"
        '
        'txtmmbAPotFactorB
        '
        Me.txtmmbAPotFactorB.Location = New System.Drawing.Point(167, 94)
        Me.txtmmbAPotFactorB.Mask = "999,99"
        Me.txtmmbAPotFactorB.Name = "txtmmbAPotFactorB"
        Me.txtmmbAPotFactorB.Size = New System.Drawing.Size(43, 20)
        Me.txtmmbAPotFactorB.TabIndex = 161
        Me.txtmmbAPotFactorB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtmmbAPotFactorA
        '
        Me.txtmmbAPotFactorA.Location = New System.Drawing.Point(57, 94)
        Me.txtmmbAPotFactorA.Mask = "999,99"
        Me.txtmmbAPotFactorA.Name = "txtmmbAPotFactorA"
        Me.txtmmbAPotFactorA.Size = New System.Drawing.Size(43, 20)
        Me.txtmmbAPotFactorA.TabIndex = 162
        Me.txtmmbAPotFactorA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbAPotFactor
        '
        Me.lblmmbAPotFactor.AutoSize = True
        Me.lblmmbAPotFactor.Location = New System.Drawing.Point(6, 98)
        Me.lblmmbAPotFactor.Name = "lblmmbAPotFactor"
        Me.lblmmbAPotFactor.Size = New System.Drawing.Size(41, 13)
        Me.lblmmbAPotFactor.TabIndex = 159
        Me.lblmmbAPotFactor.Text = "Regla :"
        '
        'chkmmbEntradaAP_Habilitada
        '
        Me.chkmmbEntradaAP_Habilitada.AutoSize = True
        Me.chkmmbEntradaAP_Habilitada.Location = New System.Drawing.Point(6, 12)
        Me.chkmmbEntradaAP_Habilitada.Name = "chkmmbEntradaAP_Habilitada"
        Me.chkmmbEntradaAP_Habilitada.Size = New System.Drawing.Size(73, 17)
        Me.chkmmbEntradaAP_Habilitada.TabIndex = 154
        Me.chkmmbEntradaAP_Habilitada.Text = "Habilitada"
        Me.chkmmbEntradaAP_Habilitada.UseVisualStyleBackColor = True
        '
        'chkPulsanteEntradaAP
        '
        Me.chkPulsanteEntradaAP.AutoSize = True
        Me.chkPulsanteEntradaAP.Location = New System.Drawing.Point(129, 12)
        Me.chkPulsanteEntradaAP.Name = "chkPulsanteEntradaAP"
        Me.chkPulsanteEntradaAP.Size = New System.Drawing.Size(67, 17)
        Me.chkPulsanteEntradaAP.TabIndex = 154
        Me.chkPulsanteEntradaAP.Text = "Pulsante"
        Me.chkPulsanteEntradaAP.UseVisualStyleBackColor = True
        '
        'lblmmbAP_Minima
        '
        Me.lblmmbAP_Minima.AutoSize = True
        Me.lblmmbAP_Minima.Location = New System.Drawing.Point(6, 39)
        Me.lblmmbAP_Minima.Name = "lblmmbAP_Minima"
        Me.lblmmbAP_Minima.Size = New System.Drawing.Size(45, 13)
        Me.lblmmbAP_Minima.TabIndex = 4
        Me.lblmmbAP_Minima.Text = "Alarma :"
        '
        'txtmmbAP_Minima
        '
        Me.txtmmbAP_Minima.Location = New System.Drawing.Point(57, 36)
        Me.txtmmbAP_Minima.Mask = "99,99"
        Me.txtmmbAP_Minima.Name = "txtmmbAP_Minima"
        Me.txtmmbAP_Minima.Size = New System.Drawing.Size(42, 20)
        Me.txtmmbAP_Minima.TabIndex = 5
        '
        'cmbmmbUnidadAnalogicaPotencia
        '
        Me.cmbmmbUnidadAnalogicaPotencia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbUnidadAnalogicaPotencia.FormattingEnabled = True
        Me.cmbmmbUnidadAnalogicaPotencia.Items.AddRange(New Object() {"mA", "A"})
        Me.cmbmmbUnidadAnalogicaPotencia.Location = New System.Drawing.Point(114, 169)
        Me.cmbmmbUnidadAnalogicaPotencia.Name = "cmbmmbUnidadAnalogicaPotencia"
        Me.cmbmmbUnidadAnalogicaPotencia.Size = New System.Drawing.Size(94, 21)
        Me.cmbmmbUnidadAnalogicaPotencia.TabIndex = 152
        Me.cmbmmbUnidadAnalogicaPotencia.Visible = False
        '
        'cmbmmbUnidadAnal6
        '
        Me.cmbmmbUnidadAnal6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbUnidadAnal6.FormattingEnabled = True
        Me.cmbmmbUnidadAnal6.Items.AddRange(New Object() {"mV", "V", "mA", "A"})
        Me.cmbmmbUnidadAnal6.Location = New System.Drawing.Point(91, 174)
        Me.cmbmmbUnidadAnal6.Name = "cmbmmbUnidadAnal6"
        Me.cmbmmbUnidadAnal6.Size = New System.Drawing.Size(94, 21)
        Me.cmbmmbUnidadAnal6.TabIndex = 147
        Me.cmbmmbUnidadAnal6.Visible = False
        '
        'cmbmmbUnidadAnal1
        '
        Me.cmbmmbUnidadAnal1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbUnidadAnal1.FormattingEnabled = True
        Me.cmbmmbUnidadAnal1.Items.AddRange(New Object() {"mV", "V", "mA", "A"})
        Me.cmbmmbUnidadAnal1.Location = New System.Drawing.Point(48, 168)
        Me.cmbmmbUnidadAnal1.Name = "cmbmmbUnidadAnal1"
        Me.cmbmmbUnidadAnal1.Size = New System.Drawing.Size(94, 21)
        Me.cmbmmbUnidadAnal1.TabIndex = 141
        Me.cmbmmbUnidadAnal1.Visible = False
        '
        'cmbmmbUnidadAnal5
        '
        Me.cmbmmbUnidadAnal5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbUnidadAnal5.FormattingEnabled = True
        Me.cmbmmbUnidadAnal5.Items.AddRange(New Object() {"mV", "V", "mA", "A"})
        Me.cmbmmbUnidadAnal5.Location = New System.Drawing.Point(55, 172)
        Me.cmbmmbUnidadAnal5.Name = "cmbmmbUnidadAnal5"
        Me.cmbmmbUnidadAnal5.Size = New System.Drawing.Size(94, 21)
        Me.cmbmmbUnidadAnal5.TabIndex = 147
        Me.cmbmmbUnidadAnal5.Visible = False
        '
        'cmbmmbUnidadAnal4
        '
        Me.cmbmmbUnidadAnal4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbUnidadAnal4.FormattingEnabled = True
        Me.cmbmmbUnidadAnal4.Items.AddRange(New Object() {"mV", "V", "mA", "A"})
        Me.cmbmmbUnidadAnal4.Location = New System.Drawing.Point(35, 168)
        Me.cmbmmbUnidadAnal4.Name = "cmbmmbUnidadAnal4"
        Me.cmbmmbUnidadAnal4.Size = New System.Drawing.Size(94, 21)
        Me.cmbmmbUnidadAnal4.TabIndex = 147
        Me.cmbmmbUnidadAnal4.Visible = False
        '
        'cmbmmbUnidadAnal3
        '
        Me.cmbmmbUnidadAnal3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbUnidadAnal3.FormattingEnabled = True
        Me.cmbmmbUnidadAnal3.Items.AddRange(New Object() {"mV", "V", "mA", "A"})
        Me.cmbmmbUnidadAnal3.Location = New System.Drawing.Point(55, 169)
        Me.cmbmmbUnidadAnal3.Name = "cmbmmbUnidadAnal3"
        Me.cmbmmbUnidadAnal3.Size = New System.Drawing.Size(94, 21)
        Me.cmbmmbUnidadAnal3.TabIndex = 147
        Me.cmbmmbUnidadAnal3.Visible = False
        '
        'cmbmmbUnidadAnal2
        '
        Me.cmbmmbUnidadAnal2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbUnidadAnal2.FormattingEnabled = True
        Me.cmbmmbUnidadAnal2.Items.AddRange(New Object() {"mV", "V", "mA", "A"})
        Me.cmbmmbUnidadAnal2.Location = New System.Drawing.Point(32, 168)
        Me.cmbmmbUnidadAnal2.Name = "cmbmmbUnidadAnal2"
        Me.cmbmmbUnidadAnal2.Size = New System.Drawing.Size(94, 21)
        Me.cmbmmbUnidadAnal2.TabIndex = 147
        Me.cmbmmbUnidadAnal2.Visible = False
        '
        'lblmmbMaxCorrienteBalizaA
        '
        Me.lblmmbMaxCorrienteBalizaA.AutoSize = True
        Me.lblmmbMaxCorrienteBalizaA.Location = New System.Drawing.Point(208, 224)
        Me.lblmmbMaxCorrienteBalizaA.Name = "lblmmbMaxCorrienteBalizaA"
        Me.lblmmbMaxCorrienteBalizaA.Size = New System.Drawing.Size(14, 13)
        Me.lblmmbMaxCorrienteBalizaA.TabIndex = 133
        Me.lblmmbMaxCorrienteBalizaA.Text = "A"
        '
        'cmbmmbCorrienteBaliza
        '
        Me.cmbmmbCorrienteBaliza.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbCorrienteBaliza.FormattingEnabled = True
        Me.cmbmmbCorrienteBaliza.Items.AddRange(New Object() {"Desactivada", "Entrada analógica 1", "Entrada analógica 2", "Entrada analógica 3", "Entrada analógica 4", "Entrada analógica 5", "Entrada analógica 6", "Sensor Potencia", "MF12"})
        Me.cmbmmbCorrienteBaliza.Location = New System.Drawing.Point(105, 137)
        Me.cmbmmbCorrienteBaliza.Name = "cmbmmbCorrienteBaliza"
        Me.cmbmmbCorrienteBaliza.Size = New System.Drawing.Size(123, 21)
        Me.cmbmmbCorrienteBaliza.TabIndex = 14
        '
        'btnAbrirFicheroMMB02
        '
        Me.btnAbrirFicheroMMB02.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAbrirFicheroMMB02.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.btnAbrirFicheroMMB02.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.btnAbrirFicheroMMB02.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAbrirFicheroMMB02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAbrirFicheroMMB02.Location = New System.Drawing.Point(789, 634)
        Me.btnAbrirFicheroMMB02.Name = "btnAbrirFicheroMMB02"
        Me.btnAbrirFicheroMMB02.Size = New System.Drawing.Size(100, 28)
        Me.btnAbrirFicheroMMB02.TabIndex = 52
        Me.btnAbrirFicheroMMB02.Text = "Abrir fichero"
        Me.btnAbrirFicheroMMB02.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.TabEntradasExternas)
        Me.GroupBox17.Location = New System.Drawing.Point(4, 392)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(568, 159)
        Me.GroupBox17.TabIndex = 17
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "  Opciones entradas externas  "
        '
        'TabEntradasExternas
        '
        Me.TabEntradasExternas.Controls.Add(Me.TabPage8)
        Me.TabEntradasExternas.Controls.Add(Me.TabPage9)
        Me.TabEntradasExternas.Controls.Add(Me.TabPage10)
        Me.TabEntradasExternas.Controls.Add(Me.TabPage11)
        Me.TabEntradasExternas.Controls.Add(Me.TabPage12)
        Me.TabEntradasExternas.Controls.Add(Me.TabPage13)
        Me.TabEntradasExternas.Controls.Add(Me.TabPage14)
        Me.TabEntradasExternas.Controls.Add(Me.TabPage15)
        Me.TabEntradasExternas.Controls.Add(Me.TabPage16)
        Me.TabEntradasExternas.Controls.Add(Me.TabPage17)
        Me.TabEntradasExternas.Controls.Add(Me.TabPage18)
        Me.TabEntradasExternas.Controls.Add(Me.TabPage19)
        Me.TabEntradasExternas.Controls.Add(Me.TabPage20)
        Me.TabEntradasExternas.Controls.Add(Me.TabPage21)
        Me.TabEntradasExternas.Controls.Add(Me.TabPage22)
        Me.TabEntradasExternas.Controls.Add(Me.TabPage23)
        Me.TabEntradasExternas.Location = New System.Drawing.Point(20, 19)
        Me.TabEntradasExternas.Name = "TabEntradasExternas"
        Me.TabEntradasExternas.SelectedIndex = 0
        Me.TabEntradasExternas.Size = New System.Drawing.Size(483, 126)
        Me.TabEntradasExternas.TabIndex = 0
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.cmbmmbOpcionesEntrada1)
        Me.TabPage8.Controls.Add(Me.cmbmmbOpcionesEx1)
        Me.TabPage8.Controls.Add(Me.lblmmbOpcionesEx1)
        Me.TabPage8.Controls.Add(Me.lblmmbDescripcionEx1)
        Me.TabPage8.Controls.Add(Me.txtmmbDescripcionEx1)
        Me.TabPage8.Controls.Add(Me.txtmmbTmpEx1)
        Me.TabPage8.Controls.Add(Me.lblmmbTmpEx1seg)
        Me.TabPage8.Controls.Add(Me.lblmmbTmpEx1)
        Me.TabPage8.Controls.Add(Me.Panel2)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(475, 100)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "E1"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'cmbmmbOpcionesEntrada1
        '
        Me.cmbmmbOpcionesEntrada1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbOpcionesEntrada1.FormattingEnabled = True
        Me.cmbmmbOpcionesEntrada1.Items.AddRange(New Object() {"Externa", "Sensor de giro 1", "Destelladora"})
        Me.cmbmmbOpcionesEntrada1.Location = New System.Drawing.Point(297, 9)
        Me.cmbmmbOpcionesEntrada1.Name = "cmbmmbOpcionesEntrada1"
        Me.cmbmmbOpcionesEntrada1.Size = New System.Drawing.Size(103, 21)
        Me.cmbmmbOpcionesEntrada1.TabIndex = 1
        '
        'cmbmmbOpcionesEx1
        '
        Me.cmbmmbOpcionesEx1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbOpcionesEx1.FormattingEnabled = True
        Me.cmbmmbOpcionesEx1.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbOpcionesEx1.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbOpcionesEx1.Name = "cmbmmbOpcionesEx1"
        Me.cmbmmbOpcionesEx1.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbOpcionesEx1.TabIndex = 117
        '
        'lblmmbOpcionesEx1
        '
        Me.lblmmbOpcionesEx1.AutoSize = True
        Me.lblmmbOpcionesEx1.Location = New System.Drawing.Point(6, 17)
        Me.lblmmbOpcionesEx1.Name = "lblmmbOpcionesEx1"
        Me.lblmmbOpcionesEx1.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbOpcionesEx1.TabIndex = 116
        Me.lblmmbOpcionesEx1.Text = "Opciones :"
        '
        'lblmmbDescripcionEx1
        '
        Me.lblmmbDescripcionEx1.AutoSize = True
        Me.lblmmbDescripcionEx1.Location = New System.Drawing.Point(6, 49)
        Me.lblmmbDescripcionEx1.Name = "lblmmbDescripcionEx1"
        Me.lblmmbDescripcionEx1.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionEx1.TabIndex = 115
        Me.lblmmbDescripcionEx1.Text = "Descripción :"
        '
        'txtmmbDescripcionEx1
        '
        Me.txtmmbDescripcionEx1.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionEx1.MaxLength = 14
        Me.txtmmbDescripcionEx1.Name = "txtmmbDescripcionEx1"
        Me.txtmmbDescripcionEx1.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionEx1.TabIndex = 114
        '
        'txtmmbTmpEx1
        '
        Me.txtmmbTmpEx1.Location = New System.Drawing.Point(282, 71)
        Me.txtmmbTmpEx1.Mask = "999,9"
        Me.txtmmbTmpEx1.Name = "txtmmbTmpEx1"
        Me.txtmmbTmpEx1.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpEx1.TabIndex = 100
        Me.txtmmbTmpEx1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbTmpEx1seg
        '
        Me.lblmmbTmpEx1seg.AutoSize = True
        Me.lblmmbTmpEx1seg.Location = New System.Drawing.Point(327, 75)
        Me.lblmmbTmpEx1seg.Name = "lblmmbTmpEx1seg"
        Me.lblmmbTmpEx1seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpEx1seg.TabIndex = 97
        Me.lblmmbTmpEx1seg.Text = "(XXX,X seg)"
        '
        'lblmmbTmpEx1
        '
        Me.lblmmbTmpEx1.AutoSize = True
        Me.lblmmbTmpEx1.Location = New System.Drawing.Point(200, 75)
        Me.lblmmbTmpEx1.Name = "lblmmbTmpEx1"
        Me.lblmmbTmpEx1.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpEx1.TabIndex = 97
        Me.lblmmbTmpEx1.Text = "Tmp Activación"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.rbnmmbEstadoEx1)
        Me.Panel2.Controls.Add(Me.rbnmmbAlarmaEx1)
        Me.Panel2.Location = New System.Drawing.Point(203, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(80, 63)
        Me.Panel2.TabIndex = 0
        '
        'rbnmmbEstadoEx1
        '
        Me.rbnmmbEstadoEx1.AutoSize = True
        Me.rbnmmbEstadoEx1.Location = New System.Drawing.Point(11, 35)
        Me.rbnmmbEstadoEx1.Name = "rbnmmbEstadoEx1"
        Me.rbnmmbEstadoEx1.Size = New System.Drawing.Size(58, 17)
        Me.rbnmmbEstadoEx1.TabIndex = 0
        Me.rbnmmbEstadoEx1.TabStop = True
        Me.rbnmmbEstadoEx1.Text = "Estado"
        Me.rbnmmbEstadoEx1.UseVisualStyleBackColor = True
        '
        'rbnmmbAlarmaEx1
        '
        Me.rbnmmbAlarmaEx1.AutoSize = True
        Me.rbnmmbAlarmaEx1.Location = New System.Drawing.Point(11, 12)
        Me.rbnmmbAlarmaEx1.Name = "rbnmmbAlarmaEx1"
        Me.rbnmmbAlarmaEx1.Size = New System.Drawing.Size(57, 17)
        Me.rbnmmbAlarmaEx1.TabIndex = 0
        Me.rbnmmbAlarmaEx1.TabStop = True
        Me.rbnmmbAlarmaEx1.Text = "Alarma"
        Me.rbnmmbAlarmaEx1.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.cmbmmbOpcionesEntrada2)
        Me.TabPage9.Controls.Add(Me.cmbmmbOpcionesEx2)
        Me.TabPage9.Controls.Add(Me.lblmmbOpcionesEx2)
        Me.TabPage9.Controls.Add(Me.lblmmbDescripcionEx2)
        Me.TabPage9.Controls.Add(Me.txtmmbDescripcionEx2)
        Me.TabPage9.Controls.Add(Me.txtmmbTmpEx2)
        Me.TabPage9.Controls.Add(Me.lblmmbTmpEx2seg)
        Me.TabPage9.Controls.Add(Me.lblmmbTmpEx2)
        Me.TabPage9.Controls.Add(Me.Panel5)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(475, 100)
        Me.TabPage9.TabIndex = 1
        Me.TabPage9.Text = "E2"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'cmbmmbOpcionesEntrada2
        '
        Me.cmbmmbOpcionesEntrada2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbOpcionesEntrada2.FormattingEnabled = True
        Me.cmbmmbOpcionesEntrada2.Items.AddRange(New Object() {"Externa", "Sensor de giro 1", "Destelladora"})
        Me.cmbmmbOpcionesEntrada2.Location = New System.Drawing.Point(297, 9)
        Me.cmbmmbOpcionesEntrada2.Name = "cmbmmbOpcionesEntrada2"
        Me.cmbmmbOpcionesEntrada2.Size = New System.Drawing.Size(103, 21)
        Me.cmbmmbOpcionesEntrada2.TabIndex = 118
        '
        'cmbmmbOpcionesEx2
        '
        Me.cmbmmbOpcionesEx2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbOpcionesEx2.FormattingEnabled = True
        Me.cmbmmbOpcionesEx2.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbOpcionesEx2.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbOpcionesEx2.Name = "cmbmmbOpcionesEx2"
        Me.cmbmmbOpcionesEx2.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbOpcionesEx2.TabIndex = 117
        '
        'lblmmbOpcionesEx2
        '
        Me.lblmmbOpcionesEx2.AutoSize = True
        Me.lblmmbOpcionesEx2.Location = New System.Drawing.Point(6, 17)
        Me.lblmmbOpcionesEx2.Name = "lblmmbOpcionesEx2"
        Me.lblmmbOpcionesEx2.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbOpcionesEx2.TabIndex = 116
        Me.lblmmbOpcionesEx2.Text = "Opciones :"
        '
        'lblmmbDescripcionEx2
        '
        Me.lblmmbDescripcionEx2.AutoSize = True
        Me.lblmmbDescripcionEx2.Location = New System.Drawing.Point(6, 49)
        Me.lblmmbDescripcionEx2.Name = "lblmmbDescripcionEx2"
        Me.lblmmbDescripcionEx2.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionEx2.TabIndex = 115
        Me.lblmmbDescripcionEx2.Text = "Descripción :"
        '
        'txtmmbDescripcionEx2
        '
        Me.txtmmbDescripcionEx2.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionEx2.MaxLength = 14
        Me.txtmmbDescripcionEx2.Name = "txtmmbDescripcionEx2"
        Me.txtmmbDescripcionEx2.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionEx2.TabIndex = 114
        '
        'txtmmbTmpEx2
        '
        Me.txtmmbTmpEx2.Location = New System.Drawing.Point(282, 71)
        Me.txtmmbTmpEx2.Mask = "999,9"
        Me.txtmmbTmpEx2.Name = "txtmmbTmpEx2"
        Me.txtmmbTmpEx2.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpEx2.TabIndex = 101
        Me.txtmmbTmpEx2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbTmpEx2seg
        '
        Me.lblmmbTmpEx2seg.AutoSize = True
        Me.lblmmbTmpEx2seg.Location = New System.Drawing.Point(327, 75)
        Me.lblmmbTmpEx2seg.Name = "lblmmbTmpEx2seg"
        Me.lblmmbTmpEx2seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpEx2seg.TabIndex = 97
        Me.lblmmbTmpEx2seg.Text = "(XXX,X seg)"
        '
        'lblmmbTmpEx2
        '
        Me.lblmmbTmpEx2.AutoSize = True
        Me.lblmmbTmpEx2.Location = New System.Drawing.Point(200, 75)
        Me.lblmmbTmpEx2.Name = "lblmmbTmpEx2"
        Me.lblmmbTmpEx2.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpEx2.TabIndex = 97
        Me.lblmmbTmpEx2.Text = "Tmp Activación"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.rbnmmbEstadoEx2)
        Me.Panel5.Controls.Add(Me.rbnmmbAlarmaEx2)
        Me.Panel5.Location = New System.Drawing.Point(203, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(80, 63)
        Me.Panel5.TabIndex = 0
        '
        'rbnmmbEstadoEx2
        '
        Me.rbnmmbEstadoEx2.AutoSize = True
        Me.rbnmmbEstadoEx2.Location = New System.Drawing.Point(11, 35)
        Me.rbnmmbEstadoEx2.Name = "rbnmmbEstadoEx2"
        Me.rbnmmbEstadoEx2.Size = New System.Drawing.Size(58, 17)
        Me.rbnmmbEstadoEx2.TabIndex = 0
        Me.rbnmmbEstadoEx2.TabStop = True
        Me.rbnmmbEstadoEx2.Text = "Estado"
        Me.rbnmmbEstadoEx2.UseVisualStyleBackColor = True
        '
        'rbnmmbAlarmaEx2
        '
        Me.rbnmmbAlarmaEx2.AutoSize = True
        Me.rbnmmbAlarmaEx2.Location = New System.Drawing.Point(11, 12)
        Me.rbnmmbAlarmaEx2.Name = "rbnmmbAlarmaEx2"
        Me.rbnmmbAlarmaEx2.Size = New System.Drawing.Size(57, 17)
        Me.rbnmmbAlarmaEx2.TabIndex = 0
        Me.rbnmmbAlarmaEx2.TabStop = True
        Me.rbnmmbAlarmaEx2.Text = "Alarma"
        Me.rbnmmbAlarmaEx2.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.cmbmmbOpcionesEx3)
        Me.TabPage10.Controls.Add(Me.lblmmbOpcionesEx3)
        Me.TabPage10.Controls.Add(Me.lblmmbDescripcionEx3)
        Me.TabPage10.Controls.Add(Me.txtmmbDescripcionEx3)
        Me.TabPage10.Controls.Add(Me.txtmmbTmpEx3)
        Me.TabPage10.Controls.Add(Me.lblmmbTmpEx3seg)
        Me.TabPage10.Controls.Add(Me.lblmmbTmpEx3)
        Me.TabPage10.Controls.Add(Me.Panel7)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(475, 100)
        Me.TabPage10.TabIndex = 2
        Me.TabPage10.Text = "E3"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'cmbmmbOpcionesEx3
        '
        Me.cmbmmbOpcionesEx3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbOpcionesEx3.FormattingEnabled = True
        Me.cmbmmbOpcionesEx3.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbOpcionesEx3.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbOpcionesEx3.Name = "cmbmmbOpcionesEx3"
        Me.cmbmmbOpcionesEx3.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbOpcionesEx3.TabIndex = 113
        '
        'lblmmbOpcionesEx3
        '
        Me.lblmmbOpcionesEx3.AutoSize = True
        Me.lblmmbOpcionesEx3.Location = New System.Drawing.Point(6, 17)
        Me.lblmmbOpcionesEx3.Name = "lblmmbOpcionesEx3"
        Me.lblmmbOpcionesEx3.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbOpcionesEx3.TabIndex = 112
        Me.lblmmbOpcionesEx3.Text = "Opciones :"
        '
        'lblmmbDescripcionEx3
        '
        Me.lblmmbDescripcionEx3.AutoSize = True
        Me.lblmmbDescripcionEx3.Location = New System.Drawing.Point(6, 49)
        Me.lblmmbDescripcionEx3.Name = "lblmmbDescripcionEx3"
        Me.lblmmbDescripcionEx3.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionEx3.TabIndex = 111
        Me.lblmmbDescripcionEx3.Text = "Descripción :"
        '
        'txtmmbDescripcionEx3
        '
        Me.txtmmbDescripcionEx3.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionEx3.MaxLength = 14
        Me.txtmmbDescripcionEx3.Name = "txtmmbDescripcionEx3"
        Me.txtmmbDescripcionEx3.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionEx3.TabIndex = 110
        '
        'txtmmbTmpEx3
        '
        Me.txtmmbTmpEx3.Location = New System.Drawing.Point(302, 24)
        Me.txtmmbTmpEx3.Mask = "999,9"
        Me.txtmmbTmpEx3.Name = "txtmmbTmpEx3"
        Me.txtmmbTmpEx3.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpEx3.TabIndex = 101
        Me.txtmmbTmpEx3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbTmpEx3seg
        '
        Me.lblmmbTmpEx3seg.AutoSize = True
        Me.lblmmbTmpEx3seg.Location = New System.Drawing.Point(296, 49)
        Me.lblmmbTmpEx3seg.Name = "lblmmbTmpEx3seg"
        Me.lblmmbTmpEx3seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpEx3seg.TabIndex = 97
        Me.lblmmbTmpEx3seg.Text = "(XXX,X seg)"
        '
        'lblmmbTmpEx3
        '
        Me.lblmmbTmpEx3.AutoSize = True
        Me.lblmmbTmpEx3.Location = New System.Drawing.Point(284, 10)
        Me.lblmmbTmpEx3.Name = "lblmmbTmpEx3"
        Me.lblmmbTmpEx3.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpEx3.TabIndex = 97
        Me.lblmmbTmpEx3.Text = "Tmp Activación"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.rbnmmbEstadoEx3)
        Me.Panel7.Controls.Add(Me.rbnmmbAlarmaEx3)
        Me.Panel7.Location = New System.Drawing.Point(203, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(80, 63)
        Me.Panel7.TabIndex = 0
        '
        'rbnmmbEstadoEx3
        '
        Me.rbnmmbEstadoEx3.AutoSize = True
        Me.rbnmmbEstadoEx3.Location = New System.Drawing.Point(11, 35)
        Me.rbnmmbEstadoEx3.Name = "rbnmmbEstadoEx3"
        Me.rbnmmbEstadoEx3.Size = New System.Drawing.Size(58, 17)
        Me.rbnmmbEstadoEx3.TabIndex = 0
        Me.rbnmmbEstadoEx3.TabStop = True
        Me.rbnmmbEstadoEx3.Text = "Estado"
        Me.rbnmmbEstadoEx3.UseVisualStyleBackColor = True
        '
        'rbnmmbAlarmaEx3
        '
        Me.rbnmmbAlarmaEx3.AutoSize = True
        Me.rbnmmbAlarmaEx3.Location = New System.Drawing.Point(11, 12)
        Me.rbnmmbAlarmaEx3.Name = "rbnmmbAlarmaEx3"
        Me.rbnmmbAlarmaEx3.Size = New System.Drawing.Size(57, 17)
        Me.rbnmmbAlarmaEx3.TabIndex = 0
        Me.rbnmmbAlarmaEx3.TabStop = True
        Me.rbnmmbAlarmaEx3.Text = "Alarma"
        Me.rbnmmbAlarmaEx3.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.cmbmmbOpcionesEx4)
        Me.TabPage11.Controls.Add(Me.lblmmbOpcionesEx4)
        Me.TabPage11.Controls.Add(Me.lblmmbDescripcionEx4)
        Me.TabPage11.Controls.Add(Me.txtmmbDescripcionEx4)
        Me.TabPage11.Controls.Add(Me.txtmmbTmpEx4)
        Me.TabPage11.Controls.Add(Me.lblmmbTmpEx4seg)
        Me.TabPage11.Controls.Add(Me.lblmmbTmpEx4)
        Me.TabPage11.Controls.Add(Me.Panel11)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(475, 100)
        Me.TabPage11.TabIndex = 3
        Me.TabPage11.Text = "E4"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'cmbmmbOpcionesEx4
        '
        Me.cmbmmbOpcionesEx4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbOpcionesEx4.FormattingEnabled = True
        Me.cmbmmbOpcionesEx4.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbOpcionesEx4.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbOpcionesEx4.Name = "cmbmmbOpcionesEx4"
        Me.cmbmmbOpcionesEx4.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbOpcionesEx4.TabIndex = 113
        '
        'lblmmbOpcionesEx4
        '
        Me.lblmmbOpcionesEx4.AutoSize = True
        Me.lblmmbOpcionesEx4.Location = New System.Drawing.Point(6, 17)
        Me.lblmmbOpcionesEx4.Name = "lblmmbOpcionesEx4"
        Me.lblmmbOpcionesEx4.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbOpcionesEx4.TabIndex = 112
        Me.lblmmbOpcionesEx4.Text = "Opciones :"
        '
        'lblmmbDescripcionEx4
        '
        Me.lblmmbDescripcionEx4.AutoSize = True
        Me.lblmmbDescripcionEx4.Location = New System.Drawing.Point(6, 49)
        Me.lblmmbDescripcionEx4.Name = "lblmmbDescripcionEx4"
        Me.lblmmbDescripcionEx4.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionEx4.TabIndex = 111
        Me.lblmmbDescripcionEx4.Text = "Descripción :"
        '
        'txtmmbDescripcionEx4
        '
        Me.txtmmbDescripcionEx4.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionEx4.MaxLength = 14
        Me.txtmmbDescripcionEx4.Name = "txtmmbDescripcionEx4"
        Me.txtmmbDescripcionEx4.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionEx4.TabIndex = 110
        '
        'txtmmbTmpEx4
        '
        Me.txtmmbTmpEx4.Location = New System.Drawing.Point(302, 24)
        Me.txtmmbTmpEx4.Mask = "999,9"
        Me.txtmmbTmpEx4.Name = "txtmmbTmpEx4"
        Me.txtmmbTmpEx4.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpEx4.TabIndex = 101
        Me.txtmmbTmpEx4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbTmpEx4seg
        '
        Me.lblmmbTmpEx4seg.AutoSize = True
        Me.lblmmbTmpEx4seg.Location = New System.Drawing.Point(296, 49)
        Me.lblmmbTmpEx4seg.Name = "lblmmbTmpEx4seg"
        Me.lblmmbTmpEx4seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpEx4seg.TabIndex = 97
        Me.lblmmbTmpEx4seg.Text = "(XXX,X seg)"
        '
        'lblmmbTmpEx4
        '
        Me.lblmmbTmpEx4.AutoSize = True
        Me.lblmmbTmpEx4.Location = New System.Drawing.Point(284, 10)
        Me.lblmmbTmpEx4.Name = "lblmmbTmpEx4"
        Me.lblmmbTmpEx4.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpEx4.TabIndex = 97
        Me.lblmmbTmpEx4.Text = "Tmp Activación"
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.rbnmmbEstadoEx4)
        Me.Panel11.Controls.Add(Me.rbnmmbAlarmaEx4)
        Me.Panel11.Location = New System.Drawing.Point(203, 3)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(80, 63)
        Me.Panel11.TabIndex = 0
        '
        'rbnmmbEstadoEx4
        '
        Me.rbnmmbEstadoEx4.AutoSize = True
        Me.rbnmmbEstadoEx4.Location = New System.Drawing.Point(11, 35)
        Me.rbnmmbEstadoEx4.Name = "rbnmmbEstadoEx4"
        Me.rbnmmbEstadoEx4.Size = New System.Drawing.Size(58, 17)
        Me.rbnmmbEstadoEx4.TabIndex = 0
        Me.rbnmmbEstadoEx4.TabStop = True
        Me.rbnmmbEstadoEx4.Text = "Estado"
        Me.rbnmmbEstadoEx4.UseVisualStyleBackColor = True
        '
        'rbnmmbAlarmaEx4
        '
        Me.rbnmmbAlarmaEx4.AutoSize = True
        Me.rbnmmbAlarmaEx4.Location = New System.Drawing.Point(11, 12)
        Me.rbnmmbAlarmaEx4.Name = "rbnmmbAlarmaEx4"
        Me.rbnmmbAlarmaEx4.Size = New System.Drawing.Size(57, 17)
        Me.rbnmmbAlarmaEx4.TabIndex = 0
        Me.rbnmmbAlarmaEx4.TabStop = True
        Me.rbnmmbAlarmaEx4.Text = "Alarma"
        Me.rbnmmbAlarmaEx4.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.cmbmmbOpcionesEx5)
        Me.TabPage12.Controls.Add(Me.lblmmbOpcionesEx5)
        Me.TabPage12.Controls.Add(Me.lblmmbDescripcionEx5)
        Me.TabPage12.Controls.Add(Me.txtmmbDescripcionEx5)
        Me.TabPage12.Controls.Add(Me.txtmmbTmpEx5)
        Me.TabPage12.Controls.Add(Me.lblmmbTmpEx5seg)
        Me.TabPage12.Controls.Add(Me.lblmmbTmpEx5)
        Me.TabPage12.Controls.Add(Me.Panel13)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(475, 100)
        Me.TabPage12.TabIndex = 4
        Me.TabPage12.Text = "E5"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'cmbmmbOpcionesEx5
        '
        Me.cmbmmbOpcionesEx5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbOpcionesEx5.FormattingEnabled = True
        Me.cmbmmbOpcionesEx5.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbOpcionesEx5.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbOpcionesEx5.Name = "cmbmmbOpcionesEx5"
        Me.cmbmmbOpcionesEx5.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbOpcionesEx5.TabIndex = 109
        '
        'lblmmbOpcionesEx5
        '
        Me.lblmmbOpcionesEx5.AutoSize = True
        Me.lblmmbOpcionesEx5.Location = New System.Drawing.Point(6, 17)
        Me.lblmmbOpcionesEx5.Name = "lblmmbOpcionesEx5"
        Me.lblmmbOpcionesEx5.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbOpcionesEx5.TabIndex = 108
        Me.lblmmbOpcionesEx5.Text = "Opciones :"
        '
        'lblmmbDescripcionEx5
        '
        Me.lblmmbDescripcionEx5.AutoSize = True
        Me.lblmmbDescripcionEx5.Location = New System.Drawing.Point(6, 49)
        Me.lblmmbDescripcionEx5.Name = "lblmmbDescripcionEx5"
        Me.lblmmbDescripcionEx5.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionEx5.TabIndex = 107
        Me.lblmmbDescripcionEx5.Text = "Descripción :"
        '
        'txtmmbDescripcionEx5
        '
        Me.txtmmbDescripcionEx5.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionEx5.MaxLength = 14
        Me.txtmmbDescripcionEx5.Name = "txtmmbDescripcionEx5"
        Me.txtmmbDescripcionEx5.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionEx5.TabIndex = 106
        '
        'txtmmbTmpEx5
        '
        Me.txtmmbTmpEx5.Location = New System.Drawing.Point(302, 24)
        Me.txtmmbTmpEx5.Mask = "999,9"
        Me.txtmmbTmpEx5.Name = "txtmmbTmpEx5"
        Me.txtmmbTmpEx5.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpEx5.TabIndex = 101
        Me.txtmmbTmpEx5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbTmpEx5seg
        '
        Me.lblmmbTmpEx5seg.AutoSize = True
        Me.lblmmbTmpEx5seg.Location = New System.Drawing.Point(296, 49)
        Me.lblmmbTmpEx5seg.Name = "lblmmbTmpEx5seg"
        Me.lblmmbTmpEx5seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpEx5seg.TabIndex = 97
        Me.lblmmbTmpEx5seg.Text = "(XXX,X seg)"
        '
        'lblmmbTmpEx5
        '
        Me.lblmmbTmpEx5.AutoSize = True
        Me.lblmmbTmpEx5.Location = New System.Drawing.Point(284, 10)
        Me.lblmmbTmpEx5.Name = "lblmmbTmpEx5"
        Me.lblmmbTmpEx5.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpEx5.TabIndex = 97
        Me.lblmmbTmpEx5.Text = "Tmp Activación"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.rbnmmbEstadoEx5)
        Me.Panel13.Controls.Add(Me.rbnmmbAlarmaEx5)
        Me.Panel13.Location = New System.Drawing.Point(203, 3)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(80, 63)
        Me.Panel13.TabIndex = 0
        '
        'rbnmmbEstadoEx5
        '
        Me.rbnmmbEstadoEx5.AutoSize = True
        Me.rbnmmbEstadoEx5.Location = New System.Drawing.Point(11, 35)
        Me.rbnmmbEstadoEx5.Name = "rbnmmbEstadoEx5"
        Me.rbnmmbEstadoEx5.Size = New System.Drawing.Size(58, 17)
        Me.rbnmmbEstadoEx5.TabIndex = 0
        Me.rbnmmbEstadoEx5.TabStop = True
        Me.rbnmmbEstadoEx5.Text = "Estado"
        Me.rbnmmbEstadoEx5.UseVisualStyleBackColor = True
        '
        'rbnmmbAlarmaEx5
        '
        Me.rbnmmbAlarmaEx5.AutoSize = True
        Me.rbnmmbAlarmaEx5.Location = New System.Drawing.Point(11, 12)
        Me.rbnmmbAlarmaEx5.Name = "rbnmmbAlarmaEx5"
        Me.rbnmmbAlarmaEx5.Size = New System.Drawing.Size(57, 17)
        Me.rbnmmbAlarmaEx5.TabIndex = 0
        Me.rbnmmbAlarmaEx5.TabStop = True
        Me.rbnmmbAlarmaEx5.Text = "Alarma"
        Me.rbnmmbAlarmaEx5.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.cmbmmbOpcionesEx6)
        Me.TabPage13.Controls.Add(Me.lblmmbOpcionesEx6)
        Me.TabPage13.Controls.Add(Me.lblmmbDescripcionEx6)
        Me.TabPage13.Controls.Add(Me.txtmmbDescripcionEx6)
        Me.TabPage13.Controls.Add(Me.txtmmbTmpEx6)
        Me.TabPage13.Controls.Add(Me.lblmmbTmpEx6seg)
        Me.TabPage13.Controls.Add(Me.lblmmbTmpEx6)
        Me.TabPage13.Controls.Add(Me.Panel17)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(475, 100)
        Me.TabPage13.TabIndex = 5
        Me.TabPage13.Text = "E6"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'cmbmmbOpcionesEx6
        '
        Me.cmbmmbOpcionesEx6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbOpcionesEx6.FormattingEnabled = True
        Me.cmbmmbOpcionesEx6.Items.AddRange(New Object() {"Deshabilitada", "NA (Abierto)", "NC (cerrado)"})
        Me.cmbmmbOpcionesEx6.Location = New System.Drawing.Point(75, 12)
        Me.cmbmmbOpcionesEx6.Name = "cmbmmbOpcionesEx6"
        Me.cmbmmbOpcionesEx6.Size = New System.Drawing.Size(119, 21)
        Me.cmbmmbOpcionesEx6.TabIndex = 113
        '
        'lblmmbOpcionesEx6
        '
        Me.lblmmbOpcionesEx6.AutoSize = True
        Me.lblmmbOpcionesEx6.Location = New System.Drawing.Point(6, 17)
        Me.lblmmbOpcionesEx6.Name = "lblmmbOpcionesEx6"
        Me.lblmmbOpcionesEx6.Size = New System.Drawing.Size(58, 13)
        Me.lblmmbOpcionesEx6.TabIndex = 112
        Me.lblmmbOpcionesEx6.Text = "Opciones :"
        '
        'lblmmbDescripcionEx6
        '
        Me.lblmmbDescripcionEx6.AutoSize = True
        Me.lblmmbDescripcionEx6.Location = New System.Drawing.Point(6, 49)
        Me.lblmmbDescripcionEx6.Name = "lblmmbDescripcionEx6"
        Me.lblmmbDescripcionEx6.Size = New System.Drawing.Size(69, 13)
        Me.lblmmbDescripcionEx6.TabIndex = 111
        Me.lblmmbDescripcionEx6.Text = "Descripción :"
        '
        'txtmmbDescripcionEx6
        '
        Me.txtmmbDescripcionEx6.Location = New System.Drawing.Point(75, 46)
        Me.txtmmbDescripcionEx6.MaxLength = 14
        Me.txtmmbDescripcionEx6.Name = "txtmmbDescripcionEx6"
        Me.txtmmbDescripcionEx6.Size = New System.Drawing.Size(119, 20)
        Me.txtmmbDescripcionEx6.TabIndex = 110
        '
        'txtmmbTmpEx6
        '
        Me.txtmmbTmpEx6.Location = New System.Drawing.Point(302, 24)
        Me.txtmmbTmpEx6.Mask = "999,9"
        Me.txtmmbTmpEx6.Name = "txtmmbTmpEx6"
        Me.txtmmbTmpEx6.Size = New System.Drawing.Size(45, 20)
        Me.txtmmbTmpEx6.TabIndex = 101
        Me.txtmmbTmpEx6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmmbTmpEx6seg
        '
        Me.lblmmbTmpEx6seg.AutoSize = True
        Me.lblmmbTmpEx6seg.Location = New System.Drawing.Point(296, 49)
        Me.lblmmbTmpEx6seg.Name = "lblmmbTmpEx6seg"
        Me.lblmmbTmpEx6seg.Size = New System.Drawing.Size(64, 13)
        Me.lblmmbTmpEx6seg.TabIndex = 97
        Me.lblmmbTmpEx6seg.Text = "(XXX,X seg)"
        '
        'lblmmbTmpEx6
        '
        Me.lblmmbTmpEx6.AutoSize = True
        Me.lblmmbTmpEx6.Location = New System.Drawing.Point(284, 10)
        Me.lblmmbTmpEx6.Name = "lblmmbTmpEx6"
        Me.lblmmbTmpEx6.Size = New System.Drawing.Size(81, 13)
        Me.lblmmbTmpEx6.TabIndex = 97
        Me.lblmmbTmpEx6.Text = "Tmp Activación"
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.rbnmmbEstadoEx6)
        Me.Panel17.Controls.Add(Me.rbnmmbAlarmaEx6)
        Me.Panel17.Location = New System.Drawing.Point(203, 3)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(80, 63)
        Me.Panel17.TabIndex = 0
        '
        'rbnmmbEstadoEx6
        '
        Me.rbnmmbEstadoEx6.AutoSize = True
        Me.rbnmmbEstadoEx6.Location = New System.Drawing.Point(11, 35)
        Me.rbnmmbEstadoEx6.Name = "rbnmmbEstadoEx6"
        Me.rbnmmbEstadoEx6.Size = New System.Drawing.Size(58, 17)
        Me.rbnmmbEstadoEx6.TabIndex = 0
        Me.rbnmmbEstadoEx6.TabStop = True
        Me.rbnmmbEstadoEx6.Text = "Estado"
        Me.rbnmmbEstadoEx6.UseVisualStyleBackColor = True
        '
        'rbnmmbAlarmaEx6
        '
        Me.rbnmmbAlarmaEx6.AutoSize = True
        Me.rbnmmbAlarmaEx6.Location = New System.Drawing.Point(11, 12)
        Me.rbnmmbAlarmaEx6.Name = "rbnmmbAlarmaEx6"
        Me.rbnmmbAlarmaEx6.Size = New System.Drawing.Size(57, 17)
        Me.rbnmmbAlarmaEx6.TabIndex = 0
        Me.rbnmmbAlarmaEx6.TabStop = True
        Me.rbnmmbAlarmaEx6.Text = "Alarma"
        Me.rbnmmbAlarmaEx6.UseVisualStyleBackColor = True
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.cmbmmbOpcionesEx7)
        Me.TabPage14.Controls.Add(Me.lblmmbOpcionesEx7)
        Me.TabPage14.Controls.Add(Me.lblmmbDescripcionEx7)
        Me.TabPage14.Controls.Add(Me.txtmmbDescripcionEx7)
        Me.TabPage14.Controls.Add(Me.txtmmbTmpEx7)
        Me.TabPage14.Controls.Add(Me.lblmmbTmpEx7seg)
        Me.TabPage14.Controls.Add(Me.lblmmbTmpEx7)
        Me.TabPage14.Controls.Add(Me.Panel19)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(475, 100)
        Me.TabPage14.TabIndex = 6
        Me.TabPage14.Text = "E7"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'cmbmmbOpcionesEx7
        '
        Me.cmbmmbOpcionesEx7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmmbOpcionesEx7.FormattingEnabled = True
    End Sub
End Class
