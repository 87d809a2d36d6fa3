Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.TabPage60.SuspendLayout
        CType(Me.dgvCalibracionRadioCoordinador,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox23.SuspendLayout
        Me.GroupBox16.SuspendLayout
        CType(Me.picMMBTelEstado6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.picMMBTelEstado7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.picMMBTelEstado1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.picMMBTelEstado8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.picMMBTelEstado2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.picMMBTelEstado3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.picMMBTelEstado11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.picMMBTelEstado5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.picMMBTelEstado10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.picMMBTelEstado9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.picMMBTelEstado4,System.ComponentModel.ISupportInitialize).BeginInit
        Me.gboxmmbTelemandoOnOff.SuspendLayout
        Me.gboxmmbTelemandoRadio.SuspendLayout
        Me.GroupBox57.SuspendLayout
        Me.gboxTrns_TelemandoSistema.SuspendLayout
        Me.gboxTrns_TelemandoSalida.SuspendLayout
        Me.TabFirmware.SuspendLayout
        Me.gboxActualizarFirmware.SuspendLayout
        Me.tabEstadoMMB01.SuspendLayout
        Me.Panel34.SuspendLayout
        CType(Me.pboxMMB01EstadoResultadoSBD,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01Estado12ResultadoSBD,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox58.SuspendLayout
        CType(Me.pboxMMB01Estado12Estado3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01Estado12Estado2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01Estado12Estado1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01EstadoComunicaciones,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01Estado12Comunicaciones,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox69.SuspendLayout
        CType(Me.pboxMMB01Estado12Alarma7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01Estado12Alarma6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01Estado12Alarma5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01Estado12Alarma4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01Estado12Alarma3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01Estado12Alarma2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01Estado12Alarma1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01Estado12Alarma0,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox46.SuspendLayout
        CType(Me.pboxMMB01EstadoEntrada1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01EstadoEntrada2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01EstadoEntrada3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01EstadoEntrada4,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox45.SuspendLayout
        CType(Me.pboxMMB01EstadoSalida1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01EstadoSalida2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01EstadoSalida3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01EstadoSalida4,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox44.SuspendLayout
        CType(Me.pboxMMB01EstadoAlarma9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01EstadoAlarma5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01EstadoAlarma6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01EstadoAlarma4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01EstadoAlarma3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01EstadoAlarma2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01EstadoAlarma1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01EstadoAlarma0,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01EstadoAlarma8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxMMB01EstadoAlarma7,System.ComponentModel.ISupportInitialize).BeginInit
        Me.tabConfiguracion.SuspendLayout
        Me.Panel30.SuspendLayout
        Me.GroupBox3.SuspendLayout
        CType(Me.nudConexionPuerto,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlDebug.SuspendLayout
        Me.GroupBox2.SuspendLayout
        CType(Me.nudtimeOutRadio,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.nudTimeOutCable,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.nudMaxReintentos,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox10.SuspendLayout
        Me.GroupBox11.SuspendLayout
        Me.Panel3.SuspendLayout
        Me.Panel4.SuspendLayout
        CType(Me.NumericUpDown13,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel9.SuspendLayout
        Me.Panel10.SuspendLayout
        CType(Me.NumericUpDown16,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel15.SuspendLayout
        Me.Panel16.SuspendLayout
        CType(Me.NumericUpDown19,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel25.SuspendLayout
        Me.Panel26.SuspendLayout
        CType(Me.NumericUpDown24,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlTotalScrollBar.SuspendLayout
        Me.pnlBarraProgreso.SuspendLayout
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel50.SuspendLayout
        Me.Panel51.SuspendLayout
        Me.GroupBox29.SuspendLayout
        Me.GroupBox30.SuspendLayout
        Me.GroupBox31.SuspendLayout
        Me.GroupBox32.SuspendLayout
        Me.GroupBox33.SuspendLayout
        CType(Me.NumericUpDown4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown6,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage45.SuspendLayout
        CType(Me.NumericUpDown1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown8,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage46.SuspendLayout
        CType(Me.NumericUpDown9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown12,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage47.SuspendLayout
        CType(Me.NumericUpDown14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown17,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown18,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown20,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown21,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown22,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown23,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown25,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown26,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown27,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown28,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown29,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage48.SuspendLayout
        Me.GroupBox59.SuspendLayout
        Me.GroupBox60.SuspendLayout
        CType(Me.NumericUpDown30,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox61.SuspendLayout
        CType(Me.NumericUpDown31,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown32,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown33,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown34,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox62.SuspendLayout
        Me.TabPage49.SuspendLayout
        Me.GroupBox63.SuspendLayout
        CType(Me.NumericUpDown35,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown36,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown37,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox64.SuspendLayout
        CType(Me.NumericUpDown38,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.NumericUpDown39,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel32.SuspendLayout
        CType(Me.picLogoTelsaRex,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.picDefecto,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.picActivado,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.picDesactivado,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxIconoAmarillo,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxIconoGris,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxIconoRojo,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pboxIconoVerde,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.White
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem(){Me.ArchivoToolStripMenuItem1, Me.HerramientasToolStripMenuItem, Me.mnuIdiomas, Me.mnuVerPaneles, Me.AyudaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 55)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(307, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ArchivoToolStripMenuItem1
        '
        Me.ArchivoToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem(){Me.mnuNuevo, Me.mnuAbrir, Me.toolStripSeparator, Me.mnuGuardar, Me.toolStripSeparator1, Me.mnuSalir})
        Me.ArchivoToolStripMenuItem1.Name = "ArchivoToolStripMenuItem1"
        Me.ArchivoToolStripMenuItem1.Size = New System.Drawing.Size(60, 20)
        Me.ArchivoToolStripMenuItem1.Text = "&Archivo"
        '
        'mnuNuevo
        '
        Me.mnuNuevo.Image = CType(resources.GetObject("mnuNuevo.Image"),System.Drawing.Image)
        Me.mnuNuevo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuNuevo.Name = "mnuNuevo"
        Me.mnuNuevo.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N),System.Windows.Forms.Keys)
        Me.mnuNuevo.Size = New System.Drawing.Size(156, 22)
        Me.mnuNuevo.Text = "&Nuevo"
        '
        'mnuAbrir
        '
        Me.mnuAbrir.Image = CType(resources.GetObject("mnuAbrir.Image"),System.Drawing.Image)
        Me.mnuAbrir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuAbrir.Name = "mnuAbrir"
        Me.mnuAbrir.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O),System.Windows.Forms.Keys)
        Me.mnuAbrir.Size = New System.Drawing.Size(156, 22)
        Me.mnuAbrir.Text = "&Abrir"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(153, 6)
        '
        'mnuGuardar
        '
        Me.mnuGuardar.Image = CType(resources.GetObject("mnuGuardar.Image"),System.Drawing.Image)
        Me.mnuGuardar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuGuardar.Name = "mnuGuardar"
        Me.mnuGuardar.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S),System.Windows.Forms.Keys)
        Me.mnuGuardar.Size = New System.Drawing.Size(156, 22)
        Me.mnuGuardar.Text = "&Guardar"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(153, 6)
        '
        'mnuSalir
        '
        Me.mnuSalir.Name = "mnuSalir"
        Me.mnuSalir.Size = New System.Drawing.Size(156, 22)
        Me.mnuSalir.Text = "&Salir"
        '
        'HerramientasToolStripMenuItem
        '
        Me.HerramientasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem(){Me.OpcionesToolStripMenuItem})
        Me.HerramientasToolStripMenuItem.Name = "HerramientasToolStripMenuItem"
        Me.HerramientasToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.HerramientasToolStripMenuItem.Text = "&Herramientas"
        '
        'OpcionesToolStripMenuItem
        '
        Me.OpcionesToolStripMenuItem.Name = "OpcionesToolStripMenuItem"
        Me.OpcionesToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.OpcionesToolStripMenuItem.Text = "&Opciones"
        '
        'mnuIdiomas
        '
        Me.mnuIdiomas.Name = "mnuIdiomas"
        Me.mnuIdiomas.Size = New System.Drawing.Size(61, 20)
        Me.mnuIdiomas.Text = "Idiomas"
        '
        'mnuVerPaneles
        '
        Me.mnuVerPaneles.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem(){Me.mnuVerCoordinador, Me.mnuVerConfigurarMTU400, Me.mnuVerConfigurarER, Me.mnuVerEstadoER, Me.mnuVerResumenER, Me.mnuVerMMB02, Me.mnuVerEstadoMMB02, Me.mnuVerResumenMMB02, Me.mnuVerTelemando, Me.mnuVerFabricante})
        Me.mnuVerPaneles.Name = "mnuVerPaneles"
        Me.mnuVerPaneles.Size = New System.Drawing.Size(35, 20)
        Me.mnuVerPaneles.Text = "Ver"
        '
        'mnuVerCoordinador
        '
        Me.mnuVerCoordinador.Checked = true
        Me.mnuVerCoordinador.CheckOnClick = true
        Me.mnuVerCoordinador.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuVerCoordinador.Name = "mnuVerCoordinador"
        Me.mnuVerCoordinador.Size = New System.Drawing.Size(217, 22)
        Me.mnuVerCoordinador.Text = "Coordinador"
        Me.mnuVerCoordinador.ToolTipText = "Muestra u oculta la pestaña de configuración del coordinador"
        '
        'mnuVerConfigurarMTU400
        '
        Me.mnuVerConfigurarMTU400.Checked = true
        Me.mnuVerConfigurarMTU400.CheckOnClick = true
        Me.mnuVerConfigurarMTU400.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuVerConfigurarMTU400.Name = "mnuVerConfigurarMTU400"
        Me.mnuVerConfigurarMTU400.Size = New System.Drawing.Size(217, 22)
        Me.mnuVerConfigurarMTU400.Text = "Configurar MTU400"
        '
        'mnuVerConfigurarER
        '
        Me.mnuVerConfigurarER.Checked = true
        Me.mnuVerConfigurarER.CheckOnClick = true
        Me.mnuVerConfigurarER.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuVerConfigurarER.Name = "mnuVerConfigurarER"
        Me.mnuVerConfigurarER.Size = New System.Drawing.Size(217, 22)
        Me.mnuVerConfigurarER.Text = "Configurar ER"
        Me.mnuVerConfigurarER.ToolTipText = "Muestra u oculta la pestaña de configuración de un MTU300"
        '
        'mnuVerEstadoER
        '
        Me.mnuVerEstadoER.Checked = true
        Me.mnuVerEstadoER.CheckOnClick = true
        Me.mnuVerEstadoER.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuVerEstadoER.Name = "mnuVerEstadoER"
        Me.mnuVerEstadoER.Size = New System.Drawing.Size(217, 22)
        Me.mnuVerEstadoER.Text = "Estado ER"
        Me.mnuVerEstadoER.ToolTipText = "Muestra o oculta la pestaña para ver el estado de un MTU300"
        '
        'mnuVerResumenER
        '
        Me.mnuVerResumenER.Checked = true
        Me.mnuVerResumenER.CheckOnClick = true
        Me.mnuVerResumenER.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuVerResumenER.Name = "mnuVerResumenER"
        Me.mnuVerResumenER.Size = New System.Drawing.Size(217, 22)
        Me.mnuVerResumenER.Text = "Resumen ER's Activos"
        Me.mnuVerResumenER.ToolTipText = "Muestra u oculta la pestaña con el resumen de MTU's activos en el sistema"
        '
        'mnuVerMMB02
        '
        Me.mnuVerMMB02.Checked = true
        Me.mnuVerMMB02.CheckOnClick = true
        Me.mnuVerMMB02.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuVerMMB02.Name = "mnuVerMMB02"
        Me.mnuVerMMB02.Size = New System.Drawing.Size(217, 22)
        Me.mnuVerMMB02.Text = "Configurar MMB02"
        Me.mnuVerMMB02.ToolTipText = "Muestra u oculta la pestaña de configuración de un MMB02"
        '
        'mnuVerEstadoMMB02
        '
        Me.mnuVerEstadoMMB02.Checked = true
        Me.mnuVerEstadoMMB02.CheckOnClick = true
        Me.mnuVerEstadoMMB02.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuVerEstadoMMB02.Name = "mnuVerEstadoMMB02"
        Me.mnuVerEstadoMMB02.Size = New System.Drawing.Size(217, 22)
        Me.mnuVerEstadoMMB02.Text = "Estado MMB02"
        Me.mnuVerEstadoMMB02.ToolTipText = "Muestra u oculta la pestaña de estado de un dispositivo MMB02"
        '
        'mnuVerResumenMMB02
        '
        Me.mnuVerResumenMMB02.Checked = true
        Me.mnuVerResumenMMB02.CheckOnClick = true
        Me.mnuVerResumenMMB02.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuVerResumenMMB02.Name = "mnuVerResumenMMB02"
        Me.mnuVerResumenMMB02.Size = New System.Drawing.Size(217, 22)
        Me.mnuVerResumenMMB02.Text = "Resumen MMB02's Activos"
        Me.mnuVerResumenMMB02.ToolTipText = "Muestra u oculta la pestaña con el resumen de dispositivos MMb02 activos en el sist"& _ 
    "ema"
        '
        'mnuVerTelemando
        '
        Me.mnuVerTelemando.Checked = true
        Me.mnuVerTelemando.CheckOnClick = true
        Me.mnuVerTelemando.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuVerTelemando.Name = "mnuVerTelemando"
        Me.mnuVerTelemando.Size = New System.Drawing.Size(217, 22)
        Me.mnuVerTelemando.Text = "Telemando ER y MMB02"
        Me.mnuVerTelemando.ToolTipText = "Muestra u oculta la pestaña con las opciones para enviar telemandos"
        '
        'mnuVerFabricante
        '
        Me.mnuVerFabricante.Name = "mnuVerFabricante"
        Me.mnuVerFabricante.Size = New System.Drawing.Size(217, 22)
        Me.mnuVerFabricante.Text = "Fabricante"
        '
        'AyudaToolStripMenuItem
        '
        Me.AyudaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem(){Me.toolStripSeparator5, Me.AcercadeToolStripMenuItem})
        Me.AyudaToolStripMenuItem.Name = "AyudaToolStripMenuItem"
        Me.AyudaToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.AyudaToolStripMenuItem.Text = "Ay&uda"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(132, 6)
        '
        'AcercadeToolStripMenuItem
        '
        Me.AcercadeToolStripMenuItem.Name = "AcercadeToolStripMenuItem"
        Me.AcercadeToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.AcercadeToolStripMenuItem.Text = "&Acerca de..."
        '
        'TabControlPrincipal
        '
        Me.TabControlPrincipal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.TabControlPrincipal.Controls.Add(Me.tabCoordinador)
        Me.TabControlPrincipal.Controls.Add(Me.tabMTU400)
        Me.TabControlPrincipal.Controls.Add(Me.tabER)
        Me.TabControlPrincipal.Controls.Add(Me.tabEstadoER)
        Me.TabControlPrincipal.Controls.Add(Me.tabResumenER)
        Me.TabControlPrincipal.Controls.Add(Me.tabMMB02)
        Me.TabControlPrincipal.Controls.Add(Me.tabEstadoMMB02)
        Me.TabControlPrincipal.Controls.Add(Me.tabResumenMMB02)
        Me.TabControlPrincipal.Controls.Add(Me.tabTelemando)
        Me.TabControlPrincipal.Controls.Add(Me.TabFirmware)
        Me.TabControlPrincipal.Controls.Add(Me.tabEstadoMMB01)
        Me.TabControlPrincipal.Controls.Add(Me.tabConfiguracion)
        Me.TabControlPrincipal.Location = New System.Drawing.Point(8, 3)
        Me.TabControlPrincipal.Name = "TabControlPrincipal"
        Me.TabControlPrincipal.SelectedIndex = 0
        Me.TabControlPrincipal.Size = New System.Drawing.Size(1059, 743)
        Me.TabControlPrincipal.TabIndex = 1
        '
        'tabCoordinador
        '
        Me.tabCoordinador.BackColor = System.Drawing.Color.LightSteelBlue
        Me.tabCoordinador.Controls.Add(Me.Panel6)
        Me.tabCoordinador.Location = New System.Drawing.Point(4, 22)
        Me.tabCoordinador.Name = "tabCoordinador"
        Me.tabCoordinador.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCoordinador.Size = New System.Drawing.Size(1051, 717)
        Me.tabCoordinador.TabIndex = 0
        Me.tabCoordinador.Text = "Coordinador"
        Me.tabCoordinador.UseVisualStyleBackColor = true
        '
        'Panel6
        '
        Me.Panel6.AutoScroll = true
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.lbltrnsPasswordBaliza)
        Me.Panel6.Controls.Add(Me.dtpFechaHoraCoordinador)
        Me.Panel6.Controls.Add(Me.gboxtrnsInfoFirmware)
        Me.Panel6.Controls.Add(Me.btnCambiarHoraCoordinador)
        Me.Panel6.Controls.Add(Me.gboxtrnsDispositivos)
        Me.Panel6.Controls.Add(Me.txttrnsClaveEthernet)
        Me.Panel6.Controls.Add(Me.btnCargarFicheroTRNS)
        Me.Panel6.Controls.Add(Me.TabControl2)
        Me.Panel6.Controls.Add(Me.btnSalvarFicheroTRNS)
        Me.Panel6.Controls.Add(Me.GroupBox56)
        Me.Panel6.Controls.Add(Me.gboxtrnsExtraccionEthernet)
        Me.Panel6.Controls.Add(Me.txttrnsPassBaliza)
        Me.Panel6.Controls.Add(Me.gboxtrnsExtraccionTramasNMEA)
        Me.Panel6.Controls.Add(Me.GroupBox55)
        Me.Panel6.Controls.Add(Me.btnLeerMemoriaTransceiver)
        Me.Panel6.Controls.Add(Me.btnResetCoordinador)
        Me.Panel6.Controls.Add(Me.btnEscribirMemoriaTransceiver)
        Me.Panel6.Controls.Add(Me.lbltrnsClaveEthernet)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(74,Byte),Integer), CType(CType(108,Byte),Integer))
        Me.Panel6.Location = New System.Drawing.Point(3, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1045, 711)
        Me.Panel6.TabIndex = 119
        '
        'lbltrnsPasswordBaliza
        '
        Me.lbltrnsPasswordBaliza.AutoSize = true
        Me.lbltrnsPasswordBaliza.Location = New System.Drawing.Point(19, 14)
        Me.lbltrnsPasswordBaliza.Name = "lbltrnsPasswordBaliza"
        Me.lbltrnsPasswordBaliza.Size = New System.Drawing.Size(87, 13)
        Me.lbltrnsPasswordBaliza.TabIndex = 4
        Me.lbltrnsPasswordBaliza.Text = "Password Baliza:"
        '
        'dtpFechaHoraCoordinador
        '
        Me.dtpFechaHoraCoordinador.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.dtpFechaHoraCoordinador.CustomFormat = "dd/MM/yy - HH:mm"
        Me.dtpFechaHoraCoordinador.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFechaHoraCoordinador.Location = New System.Drawing.Point(754, 609)
        Me.dtpFechaHoraCoordinador.Name = "dtpFechaHoraCoordinador"
        Me.dtpFechaHoraCoordinador.Size = New System.Drawing.Size(129, 20)
        Me.dtpFechaHoraCoordinador.TabIndex = 118
        '
        'gboxtrnsInfoFirmware
        '
        Me.gboxtrnsInfoFirmware.Controls.Add(Me.txttrnsInfoFecha)
        Me.gboxtrnsInfoFirmware.Controls.Add(Me.lbltrnsInfoFechaFabricacion)
        Me.gboxtrnsInfoFirmware.Controls.Add(Me.txttrnsNumSerie)
        Me.gboxtrnsInfoFirmware.Controls.Add(Me.lbltrnsNumSeries)
        Me.gboxtrnsInfoFirmware.Controls.Add(Me.txttrnsInfoSW)
        Me.gboxtrnsInfoFirmware.Controls.Add(Me.lbltrnsInfoFw)
        Me.gboxtrnsInfoFirmware.Controls.Add(Me.txttrnsInfoHW)
        Me.gboxtrnsInfoFirmware.Controls.Add(Me.lbltrnsInfoHW)
        Me.gboxtrnsInfoFirmware.Location = New System.Drawing.Point(401, 525)
        Me.gboxtrnsInfoFirmware.Name = "gboxtrnsInfoFirmware"
        Me.gboxtrnsInfoFirmware.Size = New System.Drawing.Size(257, 162)
        Me.gboxtrnsInfoFirmware.TabIndex = 34
        Me.gboxtrnsInfoFirmware.TabStop = false
        Me.gboxtrnsInfoFirmware.Text = "Información:"
        '
        'txttrnsInfoFecha
        '
        Me.txttrnsInfoFecha.Enabled = false
        Me.txttrnsInfoFecha.Location = New System.Drawing.Point(117, 114)
        Me.txttrnsInfoFecha.Name = "txttrnsInfoFecha"
        Me.txttrnsInfoFecha.Size = New System.Drawing.Size(59, 20)
        Me.txttrnsInfoFecha.TabIndex = 39
        '
        'lbltrnsInfoFechaFabricacion
        '
        Me.lbltrnsInfoFechaFabricacion.AutoSize = true
        Me.lbltrnsInfoFechaFabricacion.Location = New System.Drawing.Point(10, 117)
        Me.lbltrnsInfoFechaFabricacion.Name = "lbltrnsInfoFechaFabricacion"
        Me.lbltrnsInfoFechaFabricacion.Size = New System.Drawing.Size(95, 13)
        Me.lbltrnsInfoFechaFabricacion.TabIndex = 38
        Me.lbltrnsInfoFechaFabricacion.Text = "Fecha fabricación:"
        '
        'txttrnsNumSerie
        '
        Me.txttrnsNumSerie.Enabled = false
        Me.txttrnsNumSerie.Location = New System.Drawing.Point(117, 83)
        Me.txttrnsNumSerie.Name = "txttrnsNumSerie"
        Me.txttrnsNumSerie.Size = New System.Drawing.Size(59, 20)
        Me.txttrnsNumSerie.TabIndex = 37
        '
        'lbltrnsNumSeries
        '
        Me.lbltrnsNumSeries.AutoSize = true
        Me.lbltrnsNumSeries.Location = New System.Drawing.Point(10, 86)
        Me.lbltrnsNumSeries.Name = "lbltrnsNumSeries"
        Me.lbltrnsNumSeries.Size = New System.Drawing.Size(49, 13)
        Me.lbltrnsNumSeries.TabIndex = 36
        Me.lbltrnsNumSeries.Text = "Nº Serie:"
        '
        'txttrnsInfoSW
        '
        Me.txttrnsInfoSW.Enabled = false
        Me.txttrnsInfoSW.Location = New System.Drawing.Point(117, 52)
        Me.txttrnsInfoSW.Name = "txttrnsInfoSW"
        Me.txttrnsInfoSW.Size = New System.Drawing.Size(59, 20)
        Me.txttrnsInfoSW.TabIndex = 35
        '
        'lbltrnsInfoFw
        '
        Me.lbltrnsInfoFw.AutoSize = true
        Me.lbltrnsInfoFw.Location = New System.Drawing.Point(10, 55)
        Me.lbltrnsInfoFw.Name = "lbltrnsInfoFw"
        Me.lbltrnsInfoFw.Size = New System.Drawing.Size(52, 13)
        Me.lbltrnsInfoFw.TabIndex = 34
        Me.lbltrnsInfoFw.Text = "Firmware:"
        '
        'txttrnsInfoHW
        '
        Me.txttrnsInfoHW.Enabled = false
        Me.txttrnsInfoHW.Location = New System.Drawing.Point(117, 21)
        Me.txttrnsInfoHW.Name = "txttrnsInfoHW"
        Me.txttrnsInfoHW.Size = New System.Drawing.Size(59, 20)
        Me.txttrnsInfoHW.TabIndex = 33
        '
        'lbltrnsInfoHW
        '
        Me.lbltrnsInfoHW.AutoSize = true
        Me.lbltrnsInfoHW.Location = New System.Drawing.Point(10, 24)
        Me.lbltrnsInfoHW.Name = "lbltrnsInfoHW"
        Me.lbltrnsInfoHW.Size = New System.Drawing.Size(61, 13)
        Me.lbltrnsInfoHW.TabIndex = 32
        Me.lbltrnsInfoHW.Text = "Dispositivo:"
        '
        'btnCambiarHoraCoordinador
        '
        Me.btnCambiarHoraCoordinador.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnCambiarHoraCoordinador.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(74,Byte),Integer), CType(CType(108,Byte),Integer))
        Me.btnCambiarHoraCoordinador.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149,Byte),Integer), CType(CType(181,Byte),Integer), CType(CType(197,Byte),Integer))
        Me.btnCambiarHoraCoordinador.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236,Byte),Integer), CType(CType(172,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.btnCambiarHoraCoordinador.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCambiarHoraCoordinador.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(74,Byte),Integer), CType(CType(108,Byte),Integer))
        Me.btnCambiarHoraCoordinador.Location = New System.Drawing.Point(899, 605)
        Me.btnCambiarHoraCoordinador.Name = "btnCambiarHoraCoordinador"
        Me.btnCambiarHoraCoordinador.Size = New System.Drawing.Size(116, 28)
        Me.btnCambiarHoraCoordinador.TabIndex = 117
        Me.btnCambiarHoraCoordinador.Text = "Cambiar"
        Me.btnCambiarHoraCoordinador.UseVisualStyleBackColor = true
        '
        'gboxtrnsDispositivos
        '
        Me.gboxtrnsDispositivos.BackColor = System.Drawing.Color.Transparent
        Me.gboxtrnsDispositivos.Controls.Add(Me.chktrnsIridium)
        Me.gboxtrnsDispositivos.Controls.Add(Me.chktrnsRadioModem)
        Me.gboxtrnsDispositivos.Controls.Add(Me.chktrnsSMS)
        Me.gboxtrnsDispositivos.Controls.Add(Me.chktrnsGPS)
        Me.gboxtrnsDispositivos.Controls.Add(Me.chktrnsGPRS)
        Me.gboxtrnsDispositivos.Controls.Add(Me.chktrnsRadio)
        Me.gboxtrnsDispositivos.Location = New System.Drawing.Point(13, 69)
        Me.gboxtrnsDispositivos.Name = "gboxtrnsDispositivos"
        Me.gboxtrnsDispositivos.Size = New System.Drawing.Size(256, 169)
        Me.gboxtrnsDispositivos.TabIndex = 0
        Me.gboxtrnsDispositivos.TabStop = false
        Me.gboxtrnsDispositivos.Text = "   Dispositivos coordinador : "
        '
        'chktrnsIridium
        '
        Me.chktrnsIridium.AutoSize = true
        Me.chktrnsIridium.Location = New System.Drawing.Point(34, 137)
        Me.chktrnsIridium.Name = "chktrnsIridium"
        Me.chktrnsIridium.Size = New System.Drawing.Size(68, 17)
        Me.chktrnsIridium.TabIndex = 5
        Me.chktrnsIridium.Text = "IRIDIUM"
        Me.chktrnsIridium.UseVisualStyleBackColor = true
        '
        'chktrnsRadioModem
        '
        Me.chktrnsRadioModem.AutoSize = true
        Me.chktrnsRadioModem.Location = New System.Drawing.Point(34, 42)
        Me.chktrnsRadioModem.Name = "chktrnsRadioModem"
        Me.chktrnsRadioModem.Size = New System.Drawing.Size(92, 17)
        Me.chktrnsRadioModem.TabIndex = 4
        Me.chktrnsRadioModem.Text = "Radio Modem"
        Me.chktrnsRadioModem.UseVisualStyleBackColor = true
        '
        'chktrnsSMS
        '
        Me.chktrnsSMS.AutoSize = true
        Me.chktrnsSMS.Location = New System.Drawing.Point(34, 112)
        Me.chktrnsSMS.Name = "chktrnsSMS"
        Me.chktrnsSMS.Size = New System.Drawing.Size(49, 17)
        Me.chktrnsSMS.TabIndex = 3
        Me.chktrnsSMS.Text = "SMS"
        Me.chktrnsSMS.UseVisualStyleBackColor = true
        '
        'chktrnsGPS
        '
        Me.chktrnsGPS.AutoSize = true
        Me.chktrnsGPS.Location = New System.Drawing.Point(34, 89)
        Me.chktrnsGPS.Name = "chktrnsGPS"
        Me.chktrnsGPS.Size = New System.Drawing.Size(48, 17)
        Me.chktrnsGPS.TabIndex = 3
        Me.chktrnsGPS.Text = "GPS"
        Me.chktrnsGPS.UseVisualStyleBackColor = true
        '
        'chktrnsGPRS
        '
        Me.chktrnsGPRS.AutoSize = true
        Me.chktrnsGPRS.Location = New System.Drawing.Point(34, 66)
        Me.chktrnsGPRS.Name = "chktrnsGPRS"
        Me.chktrnsGPRS.Size = New System.Drawing.Size(56, 17)
        Me.chktrnsGPRS.TabIndex = 2
        Me.chktrnsGPRS.Text = "GPRS"
        Me.chktrnsGPRS.UseVisualStyleBackColor = true
        '
        'chktrnsRadio
        '
        Me.chktrnsRadio.AutoSize = true
        Me.chktrnsRadio.Location = New System.Drawing.Point(34, 19)
        Me.chktrnsRadio.Name = "chktrnsRadio"
        Me.chktrnsRadio.Size = New System.Drawing.Size(76, 17)
        Me.chktrnsRadio.TabIndex = 1
        Me.chktrnsRadio.Text = "Radio ICM"
        Me.chktrnsRadio.UseVisualStyleBackColor = true
        '
        'txttrnsClaveEthernet
        '
        Me.txttrnsClaveEthernet.Location = New System.Drawing.Point(122, 44)
        Me.txttrnsClaveEthernet.Name = "txttrnsClaveEthernet"
        Me.txttrnsClaveEthernet.Size = New System.Drawing.Size(98, 20)
        Me.txttrnsClaveEthernet.TabIndex = 95
        '
        'btnCargarFicheroTRNS
        '
        Me.btnCargarFicheroTRNS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnCargarFicheroTRNS.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(74,Byte),Integer), CType(CType(108,Byte),Integer))
        Me.btnCargarFicheroTRNS.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(149,Byte),Integer), CType(CType(181,Byte),Integer), CType(CType(197,Byte),Integer))
        Me.btnCargarFicheroTRNS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(236,Byte),Integer), CType(CType(172,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.btnCargarFicheroTRNS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCargarFicheroTRNS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(74,Byte),Integer), CType(CType(108,Byte),Integer))
        Me.btnCargarFicheroTRNS.Location = New System.Drawing.Point(754, 533)
        Me.btnCargarFicheroTRNS.Name = "btnCargarFicheroTRNS"
        Me.btnCargarFicheroTRNS.Size = New System.Drawing.Size(116, 28)
        Me.btnCargarFicheroTRNS.TabIndex = 1
        Me.btnCargarFicheroTRNS.Text = "Abrir fichero"
        Me.btnCargarFicheroTRNS.UseVisualStyleBackColor = true
        '
        'TabControl2
        '
        Me.TabControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.TabControl2.Controls.Add(Me.TabPage51)
        Me.TabControl2.Controls.Add(Me.TabPage52)
        Me.TabControl2.Controls.Add(Me.TabPage53)
        Me.TabControl2.Controls.Add(Me.TabPage54)
        Me.TabControl2.Controls.Add(Me.TabPage55)
        Me.TabControl2.Location = New System.Drawing.Point(324, 9)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(691, 495)
        Me.TabControl2.TabIndex = 116
        '
        'TabPage51
        '
        Me.TabPage51.BackColor = System.Drawing.Color.FromArgb(CType(CType(230,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(240,Byte),Integer))
        Me.TabPage51.Controls.Add(Me.GroupBox43)
        Me.TabPage51.Controls.Add(Me.GroupBox20)
        Me.TabPage51.Controls.Add(Me.Label430)
        Me.TabPage51.Controls.Add(Me.Label250)
        Me.TabPage51.Controls.Add(Me.Label248)
        Me.TabPage51.Controls.Add(Me.txttrnsReenvioMensajesRadio)
        Me.TabPage51.Controls.Add(Me.lbltrnsReenvioMensajesRadio)
        Me.TabPage51.Controls.Add(Me.txttrnsMinBalizasInactiva)
        Me.TabPage51.Controls.Add(Me.lbltrnsMinBalizaInactiva)
        Me.TabPage51.Controls.Add(Me.txttrnsMinRefrEstadoBalizas)
        Me.TabPage51.Controls.Add(Me.lbltrnsMinutosrefrescoestado)
        Me.TabPage51.Controls.Add(Me.txttrnsHorasResetRadio)
        Me.TabPage51.Controls.Add(Me.lbltrnsHorasResetRadio)
        Me.TabPage51.Location = New System.Drawing.Point(4, 22)
        Me.TabPage51.Name = "TabPage51"
        Me.TabPage51.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage51.Size = New System.Drawing.Size(683, 469)
        Me.TabPage51.TabIndex = 0
        Me.TabPage51.Text = "  Radio ICM  "
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.txttrnsTimeoutRespuestaBalizaICM)
        Me.GroupBox43.Controls.Add(Me.lbltrnsTimeoutRespuestaBalizaICM)
        Me.GroupBox43.Controls.Add(Me.lbltrsFrecuenciaRadiocraft)
        Me.GroupBox43.Controls.Add(Me.lbltrnsPotenciaRadiocraft)
        Me.GroupBox43.Controls.Add(Me.lbltrnsIDRedRadicraft)
        Me.GroupBox43.Controls.Add(Me.cmbtrsFrecuenciaRadiocraft)
        Me.GroupBox43.Controls.Add(Me.cmbtrnsPotenciaRadiocraft)
        Me.GroupBox43.Controls.Add(Me.txttrnsIDRedRadiocraft)
        Me.GroupBox43.Location = New System.Drawing.Point(323, 159)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(268, 225)
        Me.GroupBox43.TabIndex = 116
        Me.GroupBox43.TabStop = false
        Me.GroupBox43.Text = "  Radio B  "
        '
        'txttrnsTimeoutRespuestaBalizaICM
        '
        Me.txttrnsTimeoutRespuestaBalizaICM.Location = New System.Drawing.Point(143, 133)
        Me.txttrnsTimeoutRespuestaBalizaICM.Mask = "99,99"
        Me.txttrnsTimeoutRespuestaBalizaICM.Name = "txttrnsTimeoutRespuestaBalizaICM"
        Me.txttrnsTimeoutRespuestaBalizaICM.Size = New System.Drawing.Size(118, 20)
        Me.txttrnsTimeoutRespuestaBalizaICM.TabIndex = 109
        Me.txttrnsTimeoutRespuestaBalizaICM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbltrnsTimeoutRespuestaBalizaICM
        '
        Me.lbltrnsTimeoutRespuestaBalizaICM.AutoSize = true
        Me.lbltrnsTimeoutRespuestaBalizaICM.Location = New System.Drawing.Point(19, 116)
        Me.lbltrnsTimeoutRespuestaBalizaICM.Name = "lbltrnsTimeoutRespuestaBalizaICM"
        Me.lbltrnsTimeoutRespuestaBalizaICM.Size = New System.Drawing.Size(212, 13)
        Me.lbltrnsTimeoutRespuestaBalizaICM.TabIndex = 94
        Me.lbltrnsTimeoutRespuestaBalizaICM.Text = "Timeout respuesta baliza ICM (XX,XX seg) :"
        '
        'lbltrsFrecuenciaRadiocraft
        '
        Me.lbltrsFrecuenciaRadiocraft.AutoSize = true
        Me.lbltrsFrecuenciaRadiocraft.Location = New System.Drawing.Point(20, 88)
        Me.lbltrsFrecuenciaRadiocraft.Name = "lbltrsFrecuenciaRadiocraft"
        Me.lbltrsFrecuenciaRadiocraft.Size = New System.Drawing.Size(92, 13)
        Me.lbltrsFrecuenciaRadiocraft.TabIndex = 94
        Me.lbltrsFrecuenciaRadiocraft.Text = "Frecuencia radio :"
        '
        'lbltrnsPotenciaRadiocraft
        '
        Me.lbltrnsPotenciaRadiocraft.AutoSize = true
        Me.lbltrnsPotenciaRadiocraft.Location = New System.Drawing.Point(19, 61)
        Me.lbltrnsPotenciaRadiocraft.Name = "lbltrnsPotenciaRadiocraft"
        Me.lbltrnsPotenciaRadiocraft.Size = New System.Drawing.Size(81, 13)
        Me.lbltrnsPotenciaRadiocraft.TabIndex = 94
        Me.lbltrnsPotenciaRadiocraft.Text = "Potencia radio :"
        '
        'lbltrnsIDRedRadicraft
        '
        Me.lbltrnsIDRedRadicraft.AutoSize = true
        Me.lbltrnsIDRedRadicraft.Location = New System.Drawing.Point(21, 33)
        Me.lbltrnsIDRedRadicraft.Name = "lbltrnsIDRedRadicraft"
        Me.lbltrnsIDRedRadicraft.Size = New System.Drawing.Size(44, 13)
        Me.lbltrnsIDRedRadicraft.TabIndex = 6
        Me.lbltrnsIDRedRadicraft.Text = "ID Red:"
        '
        'cmbtrsFrecuenciaRadiocraft
        '
        Me.cmbtrsFrecuenciaRadiocraft.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbtrsFrecuenciaRadiocraft.FormattingEnabled = true
        Me.cmbtrsFrecuenciaRadiocraft.Items.AddRange(New Object(){"1 mW.", "10 mW.", "25 mW.", "316 mW.", "500 mW."})
        Me.cmbtrsFrecuenciaRadiocraft.Location = New System.Drawing.Point(143, 85)
        Me.cmbtrsFrecuenciaRadiocraft.Name = "cmbtrsFrecuenciaRadiocraft"
        Me.cmbtrsFrecuenciaRadiocraft.Size = New System.Drawing.Size(118, 21)
        Me.cmbtrsFrecuenciaRadiocraft.TabIndex = 115
        '
        'cmbtrnsPotenciaRadiocraft
        '
        Me.cmbtrnsPotenciaRadiocraft.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbtrnsPotenciaRadiocraft.FormattingEnabled = true
        Me.cmbtrnsPotenciaRadiocraft.Items.AddRange(New Object(){"1 mW.", "10 mW.", "25 mW.", "316 mW.", "500 mW."})
        Me.cmbtrnsPotenciaRadiocraft.Location = New System.Drawing.Point(143, 58)
        Me.cmbtrnsPotenciaRadiocraft.Name = "cmbtrnsPotenciaRadiocraft"
        Me.cmbtrnsPotenciaRadiocraft.Size = New System.Drawing.Size(118, 21)
        Me.cmbtrnsPotenciaRadiocraft.TabIndex = 115
        '
        'txttrnsIDRedRadiocraft
        '
        Me.txttrnsIDRedRadiocraft.Location = New System.Drawing.Point(143, 28)
        Me.txttrnsIDRedRadiocraft.Name = "txttrnsIDRedRadiocraft"
        Me.txttrnsIDRedRadiocraft.Size = New System.Drawing.Size(118, 20)
        Me.txttrnsIDRedRadiocraft.TabIndex = 7
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.txttrnsDuracionSuperframe)
        Me.GroupBox20.Controls.Add(Me.lbltrnsDuracionSuperframe)
        Me.GroupBox20.Controls.Add(Me.lbltrnsTiempoSleepRadio)
        Me.GroupBox20.Controls.Add(Me.lbltrnsIDRed)
        Me.GroupBox20.Controls.Add(Me.txttrnsTiempoSleepRadio)
        Me.GroupBox20.Controls.Add(Me.txttrnsIDRed)
        Me.GroupBox20.Controls.Add(Me.cmbtrnsModoBajoConsumo)
        Me.GroupBox20.Controls.Add(Me.lbltrnsPotenciaRadio)
        Me.GroupBox20.Controls.Add(Me.cmbtrnsPotenciaRadio)
        Me.GroupBox20.Controls.Add(Me.lbltrnsModoAsociacion)
        Me.GroupBox20.Controls.Add(Me.lbltrnsBaseDeTiempos)
        Me.GroupBox20.Controls.Add(Me.cmbtrnsBaseDeTiempos)
        Me.GroupBox20.Controls.Add(Me.cmbtrnsModoAsociacion)
        Me.GroupBox20.Controls.Add(Me.lbltrnsmodobajoconsumo)
        Me.GroupBox20.Location = New System.Drawing.Point(25, 159)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(268, 225)
        Me.GroupBox20.TabIndex = 116
        Me.GroupBox20.TabStop = false
        Me.GroupBox20.Text = "  Radio A  "
        '
        'txttrnsDuracionSuperframe
        '
        Me.txttrnsDuracionSuperframe.Location = New System.Drawing.Point(150, 48)
        Me.txttrnsDuracionSuperframe.Name = "txttrnsDuracionSuperframe"
        Me.txttrnsDuracionSuperframe.Size = New System.Drawing.Size(59, 20)
        Me.txttrnsDuracionSuperframe.TabIndex = 13
        '
        'lbltrnsDuracionSuperframe
        '
        Me.lbltrnsDuracionSuperframe.AutoSize = true
        Me.lbltrnsDuracionSuperframe.Location = New System.Drawing.Point(11, 51)
        Me.lbltrnsDuracionSuperframe.Name = "lbltrnsDuracionSuperframe"
        Me.lbltrnsDuracionSuperframe.Size = New System.Drawing.Size(110, 13)
        Me.lbltrnsDuracionSuperframe.TabIndex = 12
        Me.lbltrnsDuracionSuperframe.Text = "Duración Superframe:"
        '
        'lbltrnsTiempoSleepRadio
        '
        Me.lbltrnsTiempoSleepRadio.AutoSize = true
        Me.lbltrnsTiempoSleepRadio.Location = New System.Drawing.Point(11, 76)
        Me.lbltrnsTiempoSleepRadio.Name = "lbltrnsTiempoSleepRadio"
        Me.lbltrnsTiempoSleepRadio.Size = New System.Drawing.Size(71, 13)
        Me.lbltrnsTiempoSleepRadio.TabIndex = 14
        Me.lbltrnsTiempoSleepRadio.Text = "Sleep Radio: "
        '
        'lbltrnsIDRed
        '
        Me.lbltrnsIDRed.AutoSize = true
        Me.lbltrnsIDRed.Location = New System.Drawing.Point(11, 28)
        Me.lbltrnsIDRed.Name = "lbltrnsIDRed"
        Me.lbltrnsIDRed.Size = New System.Drawing.Size(44, 13)
        Me.lbltrnsIDRed.TabIndex = 6
        Me.lbltrnsIDRed.Text = "ID Red:"
        '
        'txttrnsTiempoSleepRadio
        '
        Me.txttrnsTiempoSleepRadio.Location = New System.Drawing.Point(150, 73)
        Me.txttrnsTiempoSleepRadio.Name = "txttrnsTiempoSleepRadio"
        Me.txttrnsTiempoSleepRadio.Size = New System.Drawing.Size(59, 20)
        Me.txttrnsTiempoSleepRadio.TabIndex = 15
        '
        'txttrnsIDRed
        '
        Me.txttrnsIDRed.Location = New System.Drawing.Point(149, 23)
        Me.txttrnsIDRed.Name = "txttrnsIDRed"
        Me.txttrnsIDRed.Size = New System.Drawing.Size(59, 20)
        Me.txttrnsIDRed.TabIndex = 7
        '
        'cmbtrnsModoBajoConsumo
        '
        Me.cmbtrnsModoBajoConsumo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbtrnsModoBajoConsumo.FormattingEnabled = true
        Me.cmbtrnsModoBajoConsumo.Items.AddRange(New Object(){"OFF", "Activado Hijos", "Activado Total"})
        Me.cmbtrnsModoBajoConsumo.Location = New System.Drawing.Point(150, 98)
        Me.cmbtrnsModoBajoConsumo.Name = "cmbtrnsModoBajoConsumo"
        Me.cmbtrnsModoBajoConsumo.Size = New System.Drawing.Size(105, 21)
        Me.cmbtrnsModoBajoConsumo.TabIndex = 17
        '
        'lbltrnsPotenciaRadio
        '
        Me.lbltrnsPotenciaRadio.AutoSize = true
        Me.lbltrnsPotenciaRadio.Location = New System.Drawing.Point(11, 127)
        Me.lbltrnsPotenciaRadio.Name = "lbltrnsPotenciaRadio"
        Me.lbltrnsPotenciaRadio.Size = New System.Drawing.Size(83, 13)
        Me.lbltrnsPotenciaRadio.TabIndex = 20
        Me.lbltrnsPotenciaRadio.Text = "Potencia Radio:"
        '
        'cmbtrnsPotenciaRadio
        '
        Me.cmbtrnsPotenciaRadio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbtrnsPotenciaRadio.FormattingEnabled = true
        Me.cmbtrnsPotenciaRadio.Items.AddRange(New Object(){"25  mW", "100 mW", "500 mW"})
        Me.cmbtrnsPotenciaRadio.Location = New System.Drawing.Point(150, 124)
        Me.cmbtrnsPotenciaRadio.Name = "cmbtrnsPotenciaRadio"
        Me.cmbtrnsPotenciaRadio.Size = New System.Drawing.Size(105, 21)
        Me.cmbtrnsPotenciaRadio.TabIndex = 21
        '
        'lbltrnsModoAsociacion
        '
        Me.lbltrnsModoAsociacion.AutoSize = true
        Me.lbltrnsModoAsociacion.Location = New System.Drawing.Point(11, 153)
        Me.lbltrnsModoAsociacion.Name = "lbltrnsModoAsociacion"
        Me.lbltrnsModoAsociacion.Size = New System.Drawing.Size(92, 13)
        Me.lbltrnsModoAsociacion.TabIndex = 18
        Me.lbltrnsModoAsociacion.Text = "Modo Asociación:"
        '
        'lbltrnsBaseDeTiempos
        '
        Me.lbltrnsBaseDeTiempos.AutoSize = true
        Me.lbltrnsBaseDeTiempos.Location = New System.Drawing.Point(11, 179)
        Me.lbltrnsBaseDeTiempos.Name = "lbltrnsBaseDeTiempos"
        Me.lbltrnsBaseDeTiempos.Size = New System.Drawing.Size(92, 13)
        Me.lbltrnsBaseDeTiempos.TabIndex = 22
        Me.lbltrnsBaseDeTiempos.Text = "Base de Tiempos:"
        '
        'cmbtrnsBaseDeTiempos
        '
        Me.cmbtrnsBaseDeTiempos.AutoCompleteCustomSource.AddRange(New String(){"63     ms", "125   ms", "250   ms", "500   ms", "1000 ms"})
        Me.cmbtrnsBaseDeTiempos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbtrnsBaseDeTiempos.FormattingEnabled = true
        Me.cmbtrnsBaseDeTiempos.Items.AddRange(New Object(){"63 ms", "125 ms", "250 ms", "500 ms", "1000 ms"})
        Me.cmbtrnsBaseDeTiempos.Location = New System.Drawing.Point(150, 176)
        Me.cmbtrnsBaseDeTiempos.Name = "cmbtrnsBaseDeTiempos"
        Me.cmbtrnsBaseDeTiempos.Size = New System.Drawing.Size(105, 21)
        Me.cmbtrnsBaseDeTiempos.TabIndex = 23
        '
        'cmbtrnsModoAsociacion
        '
        Me.cmbtrnsModoAsociacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbtrnsModoAsociacion.FormattingEnabled = true
        Me.cmbtrnsModoAsociacion.Items.AddRange(New Object(){"Auto", "Manual"})
        Me.cmbtrnsModoAsociacion.Location = New System.Drawing.Point(150, 150)
        Me.cmbtrnsModoAsociacion.Name = "cmbtrnsModoAsociacion"
        Me.cmbtrnsModoAsociacion.Size = New System.Drawing.Size(105, 21)
        Me.cmbtrnsModoAsociacion.TabIndex = 19
        '
        'lbltrnsmodobajoconsumo
        '
        Me.lbltrnsmodobajoconsumo.AutoSize = true
        Me.lbltrnsmodobajoconsumo.Location = New System.Drawing.Point(11, 101)
        Me.lbltrnsmodobajoconsumo.Name = "lbltrnsmodobajoconsumo"
        Me.lbltrnsmodobajoconsumo.Size = New System.Drawing.Size(108, 13)
        Me.lbltrnsmodobajoconsumo.TabIndex = 16
        Me.lbltrnsmodobajoconsumo.Text = "Modo Bajo Consumo:"
        '
        'Label430
        '
        Me.Label430.AutoSize = true
        Me.Label430.Location = New System.Drawing.Point(212, 25)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(16, 13)
        Me.Label430.TabIndex = 100
        Me.Label430.Text = "h."
        '
        'Label250
        '
        Me.Label250.AutoSize = true
        Me.Label250.Location = New System.Drawing.Point(212, 54)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(26, 13)
        Me.Label250.TabIndex = 100
        Me.Label250.Text = "min."
        '
        'Label248
        '
        Me.Label248.AutoSize = true
        Me.Label248.Location = New System.Drawing.Point(212, 81)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(26, 13)
        Me.Label248.TabIndex = 100
        Me.Label248.Text = "min."
        '
        'txttrnsReenvioMensajesRadio
        '
        Me.txttrnsReenvioMensajesRadio.Location = New System.Drawing.Point(147, 104)
        Me.txttrnsReenvioMensajesRadio.Name = "txttrnsReenvioMensajesRadio"
        Me.txttrnsReenvioMensajesRadio.Size = New System.Drawing.Size(59, 20)
        Me.txttrnsReenvioMensajesRadio.TabIndex = 31
        '
        'lbltrnsReenvioMensajesRadio
        '
        Me.lbltrnsReenvioMensajesRadio.AutoSize = true
        Me.lbltrnsReenvioMensajesRadio.Location = New System.Drawing.Point(21, 107)
        Me.lbltrnsReenvioMensajesRadio.Name = "lbltrnsReenvioMensajesRadio"
        Me.lbltrnsReenvioMensajesRadio.Size = New System.Drawing.Size(103, 13)
        Me.lbltrnsReenvioMensajesRadio.TabIndex = 30
        Me.lbltrnsReenvioMensajesRadio.Text = "Reintento mensajes:"
        '
        'txttrnsMinBalizasInactiva
        '
        Me.txttrnsMinBalizasInactiva.Location = New System.Drawing.Point(147, 78)
        Me.txttrnsMinBalizasInactiva.Name = "txttrnsMinBalizasInactiva"
        Me.txttrnsMinBalizasInactiva.Size = New System.Drawing.Size(59, 20)
        Me.txttrnsMinBalizasInactiva.TabIndex = 29
        '
        'lbltrnsMinBalizaInactiva
        '
        Me.lbltrnsMinBalizaInactiva.AutoSize = true
        Me.lbltrnsMinBalizaInactiva.Location = New System.Drawing.Point(21, 81)
        Me.lbltrnsMinBalizaInactiva.Name = "lbltrnsMinBalizaInactiva"
        Me.lbltrnsMinBalizaInactiva.Size = New System.Drawing.Size(81, 13)
        Me.lbltrnsMinBalizaInactiva.TabIndex = 28
        Me.lbltrnsMinBalizaInactiva.Text = "Baliza inactiva :"
        '
        'txttrnsMinRefrEstadoBalizas
        '
        Me.txttrnsMinRefrEstadoBalizas.Location = New System.Drawing.Point(146, 51)
        Me.txttrnsMinRefrEstadoBalizas.Name = "txttrnsMinRefrEstadoBalizas"
        Me.txttrnsMinRefrEstadoBalizas.Size = New System.Drawing.Size(59, 20)
        Me.txttrnsMinRefrEstadoBalizas.TabIndex = 27
        '
        'lbltrnsMinutosrefrescoestado
        '
        Me.lbltrnsMinutosrefrescoestado.AutoSize = true
        Me.lbltrnsMinutosrefrescoestado.Location = New System.Drawing.Point(21, 54)
        Me.lbltrnsMinutosrefrescoestado.Name = "lbltrnsMinutosrefrescoestado"
        Me.lbltrnsMinutosrefrescoestado.Size = New System.Drawing.Size(128, 13)
        Me.lbltrnsMinutosrefrescoestado.TabIndex = 26
        Me.lbltrnsMinutosrefrescoestado.Text = "Refresco Estado Balizas :"
        '
        'txttrnsHorasResetRadio
        '
        Me.txttrnsHorasResetRadio.Location = New System.Drawing.Point(146, 22)
        Me.txttrnsHorasResetRadio.Name = "txttrnsHorasResetRadio"
        Me.txttrnsHorasResetRadio.Size = New System.Drawing.Size(59, 20)
        Me.txttrnsHorasResetRadio.TabIndex = 25
        '
        'lbltrnsHorasResetRadio
        '
        Me.lbltrnsHorasResetRadio.AutoSize = true
        Me.lbltrnsHorasResetRadio.Location = New System.Drawing.Point(21, 25)
        Me.lbltrnsHorasResetRadio.Name = "lbltrnsHorasResetRadio"
        Me.lbltrnsHorasResetRadio.Size = New System.Drawing.Size(72, 13)
        Me.lbltrnsHorasResetRadio.TabIndex = 24
        Me.lbltrnsHorasResetRadio.Text = "Reset Radio: "
        '
        'TabPage52
        '
        Me.TabPage52.BackColor = System.Drawing.Color.FromArgb(CType(CType(230,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(240,Byte),Integer))
        Me.TabPage52.Controls.Add(Me.txttrnsFrecuenciaSincronizacionRModem)
        Me.TabPage52.Controls.Add(Me.cmbtrnsPuertoRadiomodem)
        Me.TabPage52.Controls.Add(Me.txttransReintentosMensajesRModem)
        Me.TabPage52.Controls.Add(Me.lbltrnsPuertoRadioModem)
        Me.TabPage52.Controls.Add(Me.txttransDuracionSlotRadioModem)
        Me.TabPage52.Controls.Add(Me.lbltrnsRadioModemInicial)
        Me.TabPage52.Controls.Add(Me.lbltrnsFrecuenciaSincronizacionRModem)
        Me.TabPage52.Controls.Add(Me.lbltrnsRadioModemFinal)
        Me.TabPage52.Controls.Add(Me.lbltransReintentosMensajesRModem)
        Me.TabPage52.Controls.Add(Me.lbltransDuracionSlotRadioModem)
        Me.TabPage52.Controls.Add(Me.lbltrnsFrecInterrogacionMMB02)
        Me.TabPage52.Controls.Add(Me.txttrnsFrecInterrogacionMMB02)
        Me.TabPage52.Controls.Add(Me.txttrnsRadioModemInicial)
        Me.TabPage52.Controls.Add(Me.txttrnsTimeoutRadioModem)
        Me.TabPage52.Controls.Add(Me.txttrnsRadioModemFinal)
        Me.TabPage52.Controls.Add(Me.lbltrnsTimeoutRadioModem)
        Me.TabPage52.Location = New System.Drawing.Point(4, 22)
        Me.TabPage52.Name = "TabPage52"
        Me.TabPage52.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage52.Size = New System.Drawing.Size(683, 469)
        Me.TabPage52.TabIndex = 1
        Me.TabPage52.Text = "  Radio Modem "
        '
        'txttrnsFrecuenciaSincronizacionRModem
        '
        Me.txttrnsFrecuenciaSincronizacionRModem.Location = New System.Drawing.Point(179, 207)
        Me.txttrnsFrecuenciaSincronizacionRModem.Name = "txttrnsFrecuenciaSincronizacionRModem"
        Me.txttrnsFrecuenciaSincronizacionRModem.Size = New System.Drawing.Size(59, 20)
        Me.txttrnsFrecuenciaSincronizacionRModem.TabIndex = 6
        '
        'cmbtrnsPuertoRadiomodem
        '
        Me.cmbtrnsPuertoRadiomodem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbtrnsPuertoRadiomodem.FormattingEnabled = true
        Me.cmbtrnsPuertoRadiomodem.Items.AddRange(New Object(){"RS485A", "RS485B", "RS232B"})
        Me.cmbtrnsPuertoRadiomodem.Location = New System.Drawing.Point(140, 19)
        Me.cmbtrnsPuertoRadiomodem.Name = "cmbtrnsPuertoRadiomodem"
        Me.cmbtrnsPuertoRadiomodem.Size = New System.Drawing.Size(98, 21)
        Me.cmbtrnsPuertoRadiomodem.TabIndex = 0
        '
        'txttransReintentosMensajesRModem
        '
        Me.txttransReintentosMensajesRModem.Location = New System.Drawing.Point(179, 181)
        Me.txttransReintentosMensajesRModem.Name = "txttransReintentosMensajesRModem"
        Me.txttransReintentosMensajesRModem.Size = New System.Drawing.Size(59, 20)
        Me.txttransReintentosMensajesRModem.TabIndex = 6
        '
        'lbltrnsPuertoRadioModem
        '
        Me.lbltrnsPuertoRadioModem.AutoSize = true
        Me.lbltrnsPuertoRadioModem.Location = New System.Drawing.Point(22, 22)
        Me.lbltrnsPuertoRadioModem.Name = "lbltrnsPuertoRadioModem"
        Me.lbltrnsPuertoRadioModem.Size = New System.Drawing.Size(107, 13)
        Me.lbltrnsPuertoRadioModem.TabIndex = 1
        Me.lbltrnsPuertoRadioModem.Text = "Puerto radio modem :"
        '
        'txttransDuracionSlotRadioModem
        '
        Me.txttransDuracionSlotRadioModem.Location = New System.Drawing.Point(179, 155)
        Me.txttransDuracionSlotRadioModem.Name = "txttransDuracionSlotRadioModem"
        Me.txttransDuracionSlotRadioModem.Size = New System.Drawing.Size(59, 20)
        Me.txttransDuracionSlotRadioModem.TabIndex = 6
        '
        'lbltrnsRadioModemInicial
        '
        Me.lbltrnsRadioModemInicial.AutoSize = true
        Me.lbltrnsRadioModemInicial.Location = New System.Drawing.Point(22, 48)
        Me.lbltrnsRadioModemInicial.Name = "lbltrnsRadioModemInicial"
        Me.lbltrnsRadioModemInicial.Size = New System.Drawing.Size(138, 13)
        Me.lbltrnsRadioModemInicial.TabIndex = 1
        Me.lbltrnsRadioModemInicial.Text = "Balizas radio modem inicial :"
        '
        'lbltrnsFrecuenciaSincronizacionRModem
        '
        Me.lbltrnsFrecuenciaSincronizacionRModem.AutoSize = true
        Me.lbltrnsFrecuenciaSincronizacionRModem.Location = New System.Drawing.Point(19, 210)
        Me.lbltrnsFrecuenciaSincronizacionRModem.Name = "lbltrnsFrecuenciaSincronizacionRModem"
        Me.lbltrnsFrecuenciaSincronizacionRModem.Size = New System.Drawing.Size(136, 13)
        Me.lbltrnsFrecuenciaSincronizacionRModem.TabIndex = 5
        Me.lbltrnsFrecuenciaSincronizacionRModem.Text = "Frec. trama sincronización :"
        '
        'lbltrnsRadioModemFinal
        '
        Me.lbltrnsRadioModemFinal.AutoSize = true
        Me.lbltrnsRadioModemFinal.Location = New System.Drawing.Point(22, 75)
        Me.lbltrnsRadioModemFinal.Name = "lbltrnsRadioModemFinal"
        Me.lbltrnsRadioModemFinal.Size = New System.Drawing.Size(131, 13)
        Me.lbltrnsRadioModemFinal.TabIndex = 1
        Me.lbltrnsRadioModemFinal.Text = "Balizas radio modem final :"
        '
        'lbltransReintentosMensajesRModem
        '
        Me.lbltransReintentosMensajesRModem.AutoSize = true
        Me.lbltransReintentosMensajesRModem.Location = New System.Drawing.Point(19, 184)
        Me.lbltransReintentosMensajesRModem.Name = "lbltransReintentosMensajesRModem"
        Me.lbltransReintentosMensajesRModem.Size = New System.Drawing.Size(111, 13)
        Me.lbltransReintentosMensajesRModem.TabIndex = 5
        Me.lbltransReintentosMensajesRModem.Text = "Reintentos mensajes :"
        '
        'lbltransDuracionSlotRadioModem
        '
        Me.lbltransDuracionSlotRadioModem.AutoSize = true
        Me.lbltransDuracionSlotRadioModem.Location = New System.Drawing.Point(22, 158)
        Me.lbltransDuracionSlotRadioModem.Name = "lbltransDuracionSlotRadioModem"
        Me.lbltransDuracionSlotRadioModem.Size = New System.Drawing.Size(93, 13)
        Me.lbltransDuracionSlotRadioModem.TabIndex = 4
        Me.lbltransDuracionSlotRadioModem.Text = "Duración slot ER :"
        '
        'lbltrnsFrecInterrogacionMMB02
        '
        Me.lbltrnsFrecInterrogacionMMB02.AutoSize = true
        Me.lbltrnsFrecInterrogacionMMB02.Location = New System.Drawing.Point(22, 129)
        Me.lbltrnsFrecInterrogacionMMB02.Name = "lbltrnsFrecInterrogacionMMB02"
        Me.lbltrnsFrecInterrogacionMMB02.Size = New System.Drawing.Size(141, 13)
        Me.lbltrnsFrecInterrogacionMMB02.TabIndex = 1
        Me.lbltrnsFrecInterrogacionMMB02.Text = "Frec. interrogación MMB02 :"
        '
        'txttrnsFrecInterrogacionMMB02
        '
        Me.txttrnsFrecInterrogacionMMB02.Location = New System.Drawing.Point(179, 126)
        Me.txttrnsFrecInterrogacionMMB02.Name = "txttrnsFrecInterrogacionMMB02"
        Me.txttrnsFrecInterrogacionMMB02.Size = New System.Drawing.Size(59, 20)
        Me.txttrnsFrecInterrogacionMMB02.TabIndex = 3
        '
        'txttrnsRadioModemInicial
        '
        Me.txttrnsRadioModemInicial.Location = New System.Drawing.Point(179, 45)
        Me.txttrnsRadioModemInicial.Name = "txttrnsRadioModemInicial"
        Me.txttrnsRadioModemInicial.Size = New System.Drawing.Size(59, 20)
        Me.txttrnsRadioModemInicial.TabIndex = 2
        '
        'txttrnsTimeoutRadioModem
        '
        Me.txttrnsTimeoutRadioModem.Location = New System.Drawing.Point(179, 99)
        Me.txttrnsTimeoutRadioModem.Name = "txttrnsTimeoutRadioModem"
        Me.txttrnsTimeoutRadioModem.Size = New System.Drawing.Size(59, 20)
        Me.txttrnsTimeoutRadioModem.TabIndex = 2
        '
        'txttrnsRadioModemFinal
        '
        Me.txttrnsRadioModemFinal.Location = New System.Drawing.Point(179, 72)
        Me.txttrnsRadioModemFinal.Name = "txttrnsRadioModemFinal"
        Me.txttrnsRadioModemFinal.Size = New System.Drawing.Size(59, 20)
        Me.txttrnsRadioModemFinal.TabIndex = 2
        '
        'lbltrnsTimeoutRadioModem
        '
        Me.lbltrnsTimeoutRadioModem.AutoSize = true
        Me.lbltrnsTimeoutRadioModem.Location = New System.Drawing.Point(22, 102)
        Me.lbltrnsTimeoutRadioModem.Name = "lbltrnsTimeoutRadioModem"
        Me.lbltrnsTimeoutRadioModem.Size = New System.Drawing.Size(161, 13)
        Me.lbltrnsTimeoutRadioModem.TabIndex = 1
        Me.lbltrnsTimeoutRadioModem.Text = "Segundos timeout radio modem :"
    End Sub

End Class
