' Jobs A of shared/JOBS.md: the program as a whole.
<Collection("Programa")>
Public Class ProgramaTests

    ' Set when a test starts this assembly again as a second program (see OtroArranque): the part
    ' that second program plays.
    Private Shared ReadOnly Rol As String = Environment.GetEnvironmentVariable("TRANSCEIVER_ROL")

    <Fact>
    Public Sub A1_Arranca_en_espanol_con_sus_rejillas()
        ' The first read of Formulario starts the program and waits until its main window is
        ' visible.
        Dim f = Programa.Formulario
        Programa.Ui(Sub()
                        ' Tests share one program in any order, so the caption is checked against
                        ' the current connection state.
                        Assert.Equal(If(Global.Transceiver.Mod_TRNS_Main.PuertoConectado, "Desconectar", "Conectar"), f.btnConectar.Text)
                        Assert.Contains("Español", f.mnuIdiomas.DropDownItems.Cast(Of ToolStripItem)().Select(Function(i) i.Text))
                        ' The MMB status grid must have exactly 61 columns; the other grid only
                        ' needs some.
                        Assert.Equal(61, f.dgvMMBEstado.Columns.Count)
                        Assert.True(f.dgvEstado.Columns.Count > 0)
                    End Sub)
    End Sub

    ' A language file that differs from Español.lng in the text of Archivo > Abrir.
    Private Const IdiomaPrueba As String = "Prueba"
    ''' <summary>
    ''' The "&amp;" marks the menu item's access key, as in the original "&amp;Abrir".
    ''' </summary>
    Private Const AbrirPrueba As String = "&Abrir prueba"

    ''' <summary>
    ''' A first start picks another language, sets retries and timeouts, adds a favourite and hides
    ''' a tab; a second start, on the same HOME, comes up with all of them.
    ''' </summary>
    <Fact>
    Public Sub A2_Idioma_y_ajustes_vuelven_en_el_siguiente_arranque()
        Dim f = Programa.Formulario
        ' Rol is unset in the normal run, which takes Case Nothing and starts two more programs.
        ' Each of them runs only this test, with Rol "guardar" or "leer".
        Select Case Rol
            Case "guardar"
                Programa.Responder("Casa")
                Programa.Ui(Sub()
                                ' Choosing Prueba must reload the texts at once, so Archivo >
                                ' Abrir shows AbrirPrueba right away.
                                f.mnuIdiomas.DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = IdiomaPrueba).PerformClick()
                                Assert.Equal(AbrirPrueba, f.mnuAbrir.Text)
                                f.TabControlPrincipal.SelectedTab = f.tabConfiguracion
                                f.nudMaxReintentos.Value = 3
                                f.nudTimeOutCable.Value = 2500
                                f.nudtimeOutRadio.Value = 3500
                                f.cboxListaIPsFavoritas.Text = "127.0.0.1"
                                f.nudConexionPuerto.Value = 4321
                                f.btnAnyadirIPFavorita.PerformClick()
                                ' This click hides the Resumen ER tab; the second start must find
                                ' it still hidden.
                                f.mnuVerResumenER.PerformClick()
                            End Sub)
            Case "leer"
                Programa.Ui(Sub()
                                ' Nothing is set in this run: every value asserted must come from
                                ' what the "guardar" run left under the shared HOME.
                                Assert.Equal(AbrirPrueba, f.mnuAbrir.Text)
                                Assert.Equal(CheckState.Checked, CType(f.mnuIdiomas.DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = IdiomaPrueba), ToolStripMenuItem).CheckState)
                                ' Decimal literals are used because NumericUpDown.Value is
                                ' Decimal, so both arrays compare element by element.
                                Assert.Equal({3D, 2500D, 3500D, 4321D}, {f.nudMaxReintentos.Value, f.nudTimeOutCable.Value, f.nudtimeOutRadio.Value, f.nudConexionPuerto.Value})
                                Assert.Equal({"127.0.0.1:4321 - Casa"}, f.cboxListaIPsFavoritas.Items.Cast(Of String)())
                                ' At start the favourite is not only listed but also shown as the
                                ' combo's text.
                                Assert.Equal("127.0.0.1:4321 - Casa", f.cboxListaIPsFavoritas.Text)
                                Assert.False(f.mnuVerResumenER.Checked)
                                Assert.Null(f.tabResumenER.Parent)
                            End Sub)
            Case Nothing
                Dim idiomas = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "lang")
                ' Code page 28591 is ISO-8859-1. Reading and writing with it keeps every byte of
                ' the file, accented characters included.
                Dim latin1 = Text.Encoding.GetEncoding(28591)
                Dim prueba = Path.Combine(idiomas, IdiomaPrueba & ".lng")
                ' Only the line "32<Tab>&Abrir<CR><LF>" is replaced. Without such a line,
                ' Prueba.lng would be an exact copy and the AbrirPrueba check would fail.
                File.WriteAllText(prueba, File.ReadAllText(Path.Combine(idiomas, "Español.lng"), latin1).Replace("32" & vbTab & "&Abrir" & vbCrLf, "32" & vbTab & AbrirPrueba & vbCrLf), latin1)
                Try
                    ' One fresh HOME is shared by both child runs, so the main run's settings
                    ' cannot leak in and the second start sees only what the first saved.
                    Dim casa = NuevaCasa()
                    ' The order matters: "guardar" must run before "leer" reads.
                    For Each r In {"guardar", "leer"}
                        Dim hijo = OtroArranque(NameOf(A2_Idioma_y_ajustes_vuelven_en_el_siguiente_arranque), r, casa)
                        ' A failing child exits with a non-zero code, and its output goes into the
                        ' assertion message.
                        Assert.True(hijo.Codigo = 0, r & ": " & hijo.Salida)
                    Next
                Finally
                    ' Removed so later starts do not offer the Prueba language.
                    File.Delete(prueba)
                End Try
        End Select
    End Sub

    <Fact>
    Public Sub A3_Conecta_y_desconecta_por_TCP()
        Dim f = Programa.Formulario
        ' Leaves the program connected to Programa.Equipo, whatever earlier tests did.
        Programa.Conectar()
        Programa.Responder()
        Programa.Ui(Sub()
                        f.TabControlPrincipal.SelectedTab = f.tabConfiguracion
                        ' Clicking while connected disconnects: the caption goes back to Conectar
                        ' and the ER tab is disabled.
                        f.btnConectar.PerformClick()
                        Assert.Equal("Conectar", f.btnConectar.Text)
                        Assert.False(f.tabER.Enabled)
                        f.chkActivarLog.Checked = True
                        ' The log is on and empty, so the text checks below see only this
                        ' connection and disconnection.
                        f.rtxtLog.Clear()
                        ' The Fabricante page, once shown, keeps its contents over a connection.
                        f.TabFirmware.Parent = f.TabControlPrincipal
                        f.txtRutaFicheroFirmware.Text = "firmware.mot"
                        f.cboxListaIPsFavoritas.Text = "127.0.0.1"
                        ' Host and port go into the form fields as a user sets them, using the
                        ' port Programa.Equipo listens on.
                        f.nudConexionPuerto.Value = Programa.Equipo.Puerto
                        f.btnConectar.PerformClick()
                        Assert.Equal("Desconectar", f.btnConectar.Text)
                        Assert.True(f.tabER.Enabled)
                        ' While connected, the COM option is disabled.
                        Assert.False(f.rbnConexionCOM.Enabled)
                        Assert.Equal("firmware.mot", f.txtRutaFicheroFirmware.Text)
                        Assert.Contains("Conexión abierta con el host 127.0.0.1", f.rtxtLog.Text)
                        ' Reloading the texts while connected keeps the caption that disconnects.
                        f.mnuIdiomas.DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = "Español").PerformClick()
                        Assert.Equal("Desconectar", f.btnConectar.Text)
                        Assert.Contains("Conexión abierta con el host 127.0.0.1", f.rtxtLog.Text)
                        ' Disconnects again, which must log "Conexión cerrada con el host".
                        f.btnConectar.PerformClick()
                        Assert.Equal("Conectar", f.btnConectar.Text)
                        Assert.False(f.tabER.Enabled)
                        Assert.True(f.rbnConexionCOM.Enabled)
                        Assert.Contains("Conexión cerrada con el host", f.rtxtLog.Text)
                        ' The firmware tab is hidden and the log turned off again, restoring the
                        ' form state the other tests start from.
                        f.TabFirmware.Parent = Nothing
                        f.chkActivarLog.Checked = False
                    End Sub)
        Assert.Empty(Programa.Mensajes)
        ' The test ends disconnected; later tests call Programa.Conectar, which connects again.
        Assert.False(Programa.Ui(Function() Global.Transceiver.Mod_TRNS_Main.PuertoConectado))
    End Sub

    <Fact>
    Public Sub A4_Anade_y_quita_una_direccion_favorita()
        Dim f = Programa.Formulario
        ' Favourites are stored as "host:port - alias".
        Dim entrada = "equipo:4700 - Oficina"
        ' "Oficina" is the alias typed into the input box that the add button opens.
        Programa.Responder("Oficina")
        Programa.Ui(Sub()
                        f.TabControlPrincipal.SelectedTab = f.tabER
                        ' The Opciones menu item must jump to the Configuración tab.
                        f.OpcionesToolStripMenuItem.PerformClick()
                        Assert.Same(f.tabConfiguracion, f.TabControlPrincipal.SelectedTab)
                        f.cboxListaIPsFavoritas.Text = "equipo"
                        f.nudConexionPuerto.Value = 4700
                        f.btnAnyadirIPFavorita.PerformClick()
                        Assert.Equal(entrada, f.cboxListaIPsFavoritas.SelectedItem)
                        ' The saved ListaIP setting holds the entries, each followed by "##".
                        Assert.Contains(entrada & "##", GetSetting("VelvirexTransceiver", "Config", "ListaIP"))
                        f.nudMaxReintentos.Value = 2
                        f.nudTimeOutCable.Value = 1600
                        ' Retries and timeout are saved as soon as their values change, without
                        ' any button.
                        Assert.Equal({"2", "1600"}, {GetSetting("VelvirexTransceiver", "Config", "Reintentos"), GetSetting("VelvirexTransceiver", "Config", "Timeout")})
                        ' Removing drops the entry from both the combo and the saved list.
                        f.btnEliminarIPFavorita.PerformClick()
                        Assert.DoesNotContain(entrada, f.cboxListaIPsFavoritas.Items.Cast(Of String)())
                        Assert.DoesNotContain(entrada, GetSetting("VelvirexTransceiver", "Config", "ListaIP"))
                    End Sub)
    End Sub

    ''' <summary>
    ''' A saved favourite ("host:port - alias") is not added again, picking it fills the port and
    ''' connecting with it uses only the host.
    ''' </summary>
    <Fact>
    Public Sub Reglas_de_las_direcciones_favoritas()
        Dim f = Programa.Formulario
        ' The entry is built from Programa.Equipo's port, so it can be used to connect.
        Dim entrada = "127.0.0.1:" & Programa.Equipo.Puerto & " - Equipo"
        Programa.Responder("Equipo")
        Programa.Ui(Sub()
                        ' Disconnects first, so the later Conectar click connects instead of
                        ' disconnecting.
                        If Global.Transceiver.Mod_TRNS_Main.PuertoConectado Then f.btnConectar.PerformClick()
                        f.TabControlPrincipal.SelectedTab = f.tabConfiguracion
                        f.cboxListaIPsFavoritas.Text = "127.0.0.1"
                        f.nudConexionPuerto.Value = Programa.Equipo.Puerto
                        f.btnAnyadirIPFavorita.PerformClick()
                        Assert.Equal(entrada, f.cboxListaIPsFavoritas.Text)
                        ' Adding the same host and port again must raise one box and leave a
                        ' single copy of the entry.
                        f.btnAnyadirIPFavorita.PerformClick()
                        Assert.Equal(1, f.cboxListaIPsFavoritas.Items.Cast(Of String)().Count(Function(i) i = entrada))
                    End Sub)
        Assert.Contains("ya está guardada en favoritos", Assert.Single(Programa.Mensajes))
        Programa.Responder()
        Programa.Ui(Sub()
                        ' Port 1 is set so the next assertion proves that choosing the entry
                        ' rewrote the port.
                        f.nudConexionPuerto.Value = 1
                        ' Index -1 comes first, so selecting the entry is a change even if it was
                        ' already selected.
                        f.cboxListaIPsFavoritas.SelectedIndex = -1
                        f.cboxListaIPsFavoritas.SelectedItem = entrada
                        Assert.Equal(Programa.Equipo.Puerto, CInt(f.nudConexionPuerto.Value))
                        ' The combo holds the whole entry text, yet the final assertion expects
                        ' this click to connect.
                        f.btnConectar.PerformClick()
                        ' Removing the favourite afterwards leaves the connection open.
                        f.btnEliminarIPFavorita.PerformClick()
                    End Sub)
        Assert.Empty(Programa.Mensajes)
        Assert.True(Programa.Ui(Function() Global.Transceiver.Mod_TRNS_Main.PuertoConectado))
    End Sub

    <Fact>
    Public Sub A5_Muestra_y_oculta_pestanas_desde_Ver_y_la_vista_general()
        Dim f = Programa.Formulario
        Programa.Responder()
        Programa.Ui(Sub()
                        ' View 0 shows every page, so tabResumenER is in the tab control when its
                        ' index is read.
                        f.cmbVistaGeneral.SelectedIndex = 0
                        Dim sitio = f.TabControlPrincipal.TabPages.IndexOf(f.tabResumenER)
                        f.mnuVerResumenER.PerformClick()
                        Assert.Null(f.tabResumenER.Parent)
                        ' ListaTabs is a "##"-separated list whose fifth item follows
                        ' tabResumenER; it reads "False" while the tab is hidden.
                        Assert.Equal("False", GetSetting("VelvirexTransceiver", "Config", "ListaTabs").Split({"##"}, StringSplitOptions.None)(4))
                        f.mnuVerResumenER.PerformClick()
                        ' Showing the tab again puts it back at its old index, not at the end.
                        Assert.Equal(sitio, f.TabControlPrincipal.TabPages.IndexOf(f.tabResumenER))
                        Assert.Equal("True", GetSetting("VelvirexTransceiver", "Config", "ListaTabs").Split({"##"}, StringSplitOptions.None)(4))
                        ' "AIS": the MMB02 pages alone (and MTU400); then back to every page.
                        f.cmbVistaGeneral.SelectedIndex = 2
                        Assert.Null(f.tabCoordinador.Parent)
                        Assert.Null(f.tabER.Parent)
                        Assert.Same(f.TabControlPrincipal, f.tabMMB02.Parent)
                        Assert.False(f.mnuVerCoordinador.Checked)
                        f.cmbVistaGeneral.SelectedIndex = 0
                        ' Back in view 0, the page order is restored with Coordinador first.
                        Assert.Same(f.tabCoordinador, f.TabControlPrincipal.TabPages(0))
                        Assert.Same(f.TabControlPrincipal, f.tabER.Parent)
                    End Sub)
        Assert.Empty(Programa.Mensajes)
    End Sub

    ''' <summary>
    ''' Archivo > Guardar writes the MMB02 tab, Nuevo clears it (not the Fabricante page), and
    ''' Archivo > Abrir from another tab brings the .mmb back on its tab, every kind of control.
    ''' </summary>
    <Fact>
    Public Sub A6_Guardar_Nuevo_y_Abrir_devuelven_cada_control()
        Dim f = Programa.Formulario
        ' The file goes in a fresh folder, so nothing from other runs is in the way.
        Dim fichero = Path.Combine(NuevaCasa(), "faro.mmb")
        Dim etiqueta As Label = Nothing
        Dim tension As String = Nothing
        Programa.Ui(Sub()
                        f.TabControlPrincipal.SelectedTab = f.tabMMB02
                        ' Every visible box that is empty gets "1". A box holding only spaces,
                        ' dots or commas counts as empty too, as a masked box's literals do.
                        For Each c In Programa.Todos(f.tabMMB02).Where(Function(x) (TypeOf x Is TextBox OrElse TypeOf x Is MaskedTextBox) AndAlso x.Visible AndAlso x.Text.Trim(" "c, "."c, ","c) = "")
                            c.Text = "1"
                        Next
                        f.txtmmbIDFaro.Text = "FARO9"
                        f.txtmmbTensionBateriaBaja.Text = "1234"
                        ' Stored as the box shows it after the assignment, since the box may
                        ' reformat "1234"; the check after opening compares with that.
                        tension = f.txtmmbTensionBateriaBaja.Text
                        f.chkmmbDispositivosIridium.Checked = True
                        f.rbnmmbEntradaAnal1_Corriente.Checked = True
                        f.cmbmmbPotenciaRadio.SelectedIndex = 2
                        f.nudmmbMaximaTemperatura.Value = 45
                        ' The first visible label with text, whose text is later changed by hand
                        ' to show that Abrir brings labels back too.
                        etiqueta = Programa.Todos(f.tabMMB02).OfType(Of Label)().First(Function(l) l.Visible AndAlso l.Text <> "")
                        ' The firmware page is shown holding a path, to check that Nuevo leaves it
                        ' alone.
                        f.TabFirmware.Parent = f.TabControlPrincipal
                        f.txtRutaFicheroFirmware.Text = "firmware.mot"
                    End Sub)
        ' Read through Ui because the label belongs to the program thread.
        Dim textoEtiqueta = Programa.Ui(Function() etiqueta.Text)
        Programa.Responder(fichero)
        ' The path answers Guardar's save dialog.
        Programa.Ui(Sub() f.mnuGuardar.PerformClick())
        Assert.Contains("Fichero guardado correctamente", Assert.Single(Programa.Mensajes))
        ' Yes answers Nuevo's question.
        Programa.Responder(MsgBoxResult.Yes)
        Programa.Ui(Sub()
                        f.mnuNuevo.PerformClick()
                        Assert.Equal("", f.txtmmbIDFaro.Text)
                        Assert.False(f.chkmmbDispositivosIridium.Checked)
                        Assert.Equal(-1, f.cmbmmbPotenciaRadio.SelectedIndex)
                        Assert.Equal("firmware.mot", f.txtRutaFicheroFirmware.Text)
                        f.TabFirmware.Parent = Nothing
                        etiqueta.Text = "?"
                        ' Abrir starts from Configuración, so it must switch to the MMB02 tab by
                        ' itself.
                        f.TabControlPrincipal.SelectedTab = f.tabConfiguracion
                    End Sub)
        Programa.Responder(fichero)
        Programa.Ui(Sub()
                        f.mnuAbrir.PerformClick()
                        Assert.Same(f.tabMMB02, f.TabControlPrincipal.SelectedTab)
                        Assert.Equal("FARO9", f.txtmmbIDFaro.Text)
                        Assert.Equal(tension, f.txtmmbTensionBateriaBaja.Text)
                        Assert.True(f.chkmmbDispositivosIridium.Checked)
                        Assert.True(f.rbnmmbEntradaAnal1_Corriente.Checked)
                        Assert.Equal(2, f.cmbmmbPotenciaRadio.SelectedIndex)
                        Assert.Equal("45", f.nudmmbMaximaTemperatura.Text)
                        Assert.Equal(textoEtiqueta, etiqueta.Text)
                        ' 7 is set after the first open, so the second open must overwrite a
                        ' changed value; the assertion expects 45 again.
                        f.nudmmbMaximaTemperatura.Value = 7
                    End Sub)
        Programa.Responder(fichero)
        Programa.Ui(Sub()
                        f.mnuAbrir.PerformClick()
                        Assert.Equal(45D, f.nudmmbMaximaTemperatura.Value)
                    End Sub)
        Assert.Empty(Programa.Mensajes)
        ' An upper-case extension picks the tab all the same.
        Dim mayusculas = Path.Combine(NuevaCasa(), "FARO.MMB")
        ' The same content under an upper-case name in another fresh folder.
        File.Copy(fichero, mayusculas)
        Programa.Responder(mayusculas)
        Programa.Ui(Sub()
                        f.TabControlPrincipal.SelectedTab = f.tabConfiguracion
                        f.mnuAbrir.PerformClick()
                        Assert.Same(f.tabMMB02, f.TabControlPrincipal.SelectedTab)
                    End Sub)
        Assert.Empty(Programa.Mensajes)
        ' Without a unit ID the check fails: Guardar asks (1005), saves on Yes and stops on No.
        Dim sinId = Path.Combine(Path.GetDirectoryName(fichero), "sin_id.mmb")
        ' No runs first, while sin_id.mmb does not exist yet: it must still be missing after No
        ' and exist after Yes.
        For Each respuesta In {MsgBoxResult.No, MsgBoxResult.Yes}
            ' Answers are matched by kind: two message boxes get Ok and then respuesta in turn,
            ' and sinId goes to the save dialog. After No the path stays unused, and the next
            ' Responder discards it.
            Programa.Responder(MsgBoxResult.Ok, respuesta, sinId)
            Programa.Ui(Sub()
                            f.txtmmbIDFaro.Text = ""
                            f.mnuGuardar.PerformClick()
                        End Sub)
            Assert.Contains(Programa.Mensajes, Function(m) m.Contains(Programa.Texto(1005)))
            Assert.Equal(respuesta = MsgBoxResult.Yes, File.Exists(sinId))
        Next
    End Sub

    <Fact>
    Public Sub A7_Panel_de_log()
        Dim f = Programa.Formulario
        Dim carpeta = NuevaCasa()
        ' Yes goes to the first message box these steps raise, and the path goes to the log file's
        ' save dialog.
        Programa.Responder(MsgBoxResult.Yes, Path.Combine(carpeta, "log.txt"))
        Programa.Ui(Sub()
                        f.TabControlPrincipal.SelectedTab = f.tabTelemando
                        f.txtTelemandoNombre.Text = "666"
                        f.txtTelemandoNumero.Text = "666"
                        f.btnTelemandoEnviar_MTU300.PerformClick()
                        f.TabControlPrincipal.SelectedTab = f.tabConfiguracion
                        ' After these steps, the debug panel is visible on Configuración.
                        Assert.True(f.pnlDebug.Visible)
                        ' Ticking verbose also turns the log on.
                        f.chkModoVerbose.Checked = True
                        Assert.True(f.chkActivarLog.Checked)
                        ' Hyperterminal and verbose exclude each other: ticking one unticks the
                        ' other.
                        f.chkModoHyperterminal.Checked = True
                        Assert.False(f.chkModoVerbose.Checked)
                        f.chkModoHyperterminal.Checked = False
                        f.chkIncluirFechayHoraLog.Checked = True
                        f.btnLimpiarLog.PerformClick()
                        ' Ticking this opens the save dialog, which is answered with log.txt.
                        f.chkAlmacenarEnFichero.Checked = True
                        ' A typed frame is processed as if received; a bad checksum is logged.
                        Global.Transceiver.Mod_ProcesarEntradas.TramaTRNS_RespuestaTelemando = ""
                        ' CheckSum's result without its first character follows the "*" written
                        ' here, so the first frame is valid. The test expects "*00" on the second
                        ' frame to be rejected.
                        f.txtSimulacionEntrada.Text = "$MT300,21,1*" & Global.Transceiver.Mod_Funciones.CheckSum("$MT300,21,1").Substring(1) & vbLf & "$MT300,21,2*00"
                        f.btnSimularRecepcionTramas.PerformClick()
                        f.btnSimularRecepcionTramas.PerformClick()
                        Assert.Equal("$MT300,21,1", Global.Transceiver.Mod_ProcesarEntradas.TramaTRNS_RespuestaTelemando)
                        ' With date and time on, each line starts "#date time#", and the pattern
                        ' expects the processed frame right after it.
                        Assert.Matches("#\d+/\d+/\d{4} [^#]+#<< Proceso entrada <<:\$MT300,21,1", f.rtxtLog.Text)
                        Assert.Contains("Error de Checksum en '$MT300,21,2*00'", f.rtxtLog.Text)
                        ' Storing is turned off before the file is read.
                        f.chkAlmacenarEnFichero.Checked = False
                    End Sub)
        Assert.Contains("Error de Checksum en '$MT300,21,2*00'", File.ReadAllText(Path.Combine(carpeta, "log.txt")))
        ' Exporting over an existing file replaces it.
        File.WriteAllText(Path.Combine(carpeta, "log.doc"), "viejo")
        ' The path answers the export dialog. The overwrite question that follows gets OK or Yes
        ' by default, since no MsgBoxResult is queued.
        Programa.Responder(Path.Combine(carpeta, "log.doc"))
        Programa.Ui(Sub()
                        f.btnExportarLogADoc.PerformClick()
                        f.btnLimpiarLog.PerformClick()
                        Assert.Equal("", f.rtxtLog.Text)
                        f.chkIncluirFechayHoraLog.Checked = False
                        f.chkActivarLog.Checked = False
                    End Sub)
        ' The export writes RTF, starting "{\rtf", even under a .doc name.
        Assert.StartsWith("{\rtf", File.ReadAllText(Path.Combine(carpeta, "log.doc")))
    End Sub

    ' Cancelling the file dialog unticks "store in a file" and leaves the log on, so later lines
    ' do not ask again.
    <Fact>
    Public Sub A7_Cancelar_el_fichero_del_log_solo_quita_guardar()
        Dim f = Programa.Formulario
        ' Only a MsgBoxResult is queued, so the file dialog opened by ticking storage gets Cancel.
        Programa.Responder(MsgBoxResult.Yes)
        Programa.Ui(Sub()
                        f.chkActivarLog.Checked = True
                        f.chkAlmacenarEnFichero.Checked = True
                        Assert.False(f.chkAlmacenarEnFichero.Checked)
                        Assert.True(f.chkActivarLog.Checked)
                        f.chkActivarLog.Checked = False
                    End Sub)
        ' Exactly one box is raised, and it is the one answered Yes.
        Assert.Single(Programa.Mensajes)
    End Sub

    ' One Ethernet status line of each layout, space-separated fields as the device sends them.
    Private Shared Function LineaEthernet(tipo As String, numero As String, n As Integer) As String
        ' n fields of "0": 29 for the MT300 line and 35 for the MMB02 line in A8.
        Dim campos = Enumerable.Repeat("0", n).ToArray()
        campos(0) = tipo : campos(1) = numero
        ' These six fields must come out as "15-06-24 - 12:30:00" in the status grid.
        campos(2) = "15" : campos(3) = "06" : campos(4) = "24" : campos(5) = "12" : campos(6) = "30" : campos(7) = "00"
        campos(8) = "40" : campos(9) = "23.450" : campos(10) = "1" : campos(11) = "003" : campos(12) = "42.100" : campos(13) = "2"
        ' Byte 19 bit 3 and byte 23 give the eight binary digits 10000101 (133, above 128: -5 ºC).
        campos(19) = "8" : campos(23) = "5"
        ' Fields are joined with single spaces, as the device sends them.
        Return String.Join(" ", campos)
    End Function

    <Fact>
    Public Sub A8_Bloques_Ethernet_como_tramas_de_estado()
        Dim f = Programa.Formulario
        Programa.Responder()
        Programa.Ui(Sub()
                        ' With processing off, the line must be ignored, leaving no row for 8101.
                        f.chkProcesarTramasEstadoEthernet.Checked = False
                        ' A "+CMGR=1" line precedes the status line, with CRLF line ends.
                        f.AnalizarDatosDeEntradaCOMoTCP("+CMGR=1" & vbCrLf & LineaEthernet("MT300", "8101", 29) & vbCrLf)
                        Assert.DoesNotContain(f.dgvEstado.Rows.Cast(Of DataGridViewRow)(), Function(r) CStr(r.Cells("colNum").Value) = "8101")
                        f.chkProcesarTramasEstadoEthernet.Checked = True
                        ' With processing on, the MT300 line adds a row to dgvEstado and the MMB02
                        ' line one to dgvMMBEstado.
                        f.AnalizarDatosDeEntradaCOMoTCP("+CMGR=1" & vbCrLf & LineaEthernet("MT300", "8101", 29) & vbCrLf)
                        f.AnalizarDatosDeEntradaCOMoTCP("+CMGR=2" & vbCrLf & LineaEthernet("MMB02", "8102", 35) & vbCrLf)
                        ' Turned off again so later input is not taken as status.
                        f.chkProcesarTramasEstadoEthernet.Checked = False
                        ' Single: there is exactly one row for 8101, from the second call only.
                        Dim fila = f.dgvEstado.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("colNum").Value) = "8101")
                        Assert.Equal("15-06-24 - 12:30:00", fila.Cells("colFechaHora").Value)
                        Assert.Equal(" - 5 ºC", fila.Cells("colTemp").Value)
                        Dim filaMMB = f.dgvMMBEstado.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("colNum").Value) = "8102")
                        ' Both rows are removed so the grids are as before this test.
                        f.dgvEstado.Rows.Remove(fila)
                        f.dgvMMBEstado.Rows.Remove(filaMMB)
                    End Sub)
        Assert.Empty(Programa.Mensajes)
    End Sub

    ''' <summary>
    ''' The reception splits what arrives into frames: two in one read, one over two reads; a
    ''' frame whose checksum is wrong is dropped and the next one still taken.
    ''' </summary>
    <Fact>
    Public Sub Separa_las_tramas_recibidas()
        Dim f = Programa.Formulario
        ' Builds "$", the body, CheckSum's result and CRLF: a frame with a valid checksum.
        Dim trama = Function(cuerpo As String) "$" & cuerpo & Global.Transceiver.Mod_Funciones.CheckSum("$" & cuerpo) & vbCrLf
        Programa.Responder()
        Programa.Ui(Sub()
                        ' Both fields are cleared so the assertions see only values set by this
                        ' test.
                        Global.Transceiver.Mod_ProcesarEntradas.LastTramaACKtelemando = ""
                        Global.Transceiver.Mod_ProcesarEntradas.TramaTRNS_RespuestaTelemando = ""
                        ' Two frames in one read: the 05 frame lands in LastTramaACKtelemando and
                        ' the 21 frame in TramaTRNS_RespuestaTelemando.
                        f.AnalizarDatosDeEntradaCOMoTCP(trama("MT300,05,1") & trama("MT300,21,1"))
                        Assert.Equal("$MT300,05,1", Global.Transceiver.Mod_ProcesarEntradas.LastTramaACKtelemando)
                        Assert.Equal("$MT300,21,1", Global.Transceiver.Mod_ProcesarEntradas.TramaTRNS_RespuestaTelemando)
                        Dim partida = trama("MT300,05,2")
                        ' The cut falls two characters past "*". For "$MT300,05,2*..." the "*" is
                        ' at index 11, so the first read ends with "*" and one checksum character.
                        Dim corte = partida.IndexOf("*"c) + 2
                        f.AnalizarDatosDeEntradaCOMoTCP(partida.Substring(0, corte))
                        ' The unfinished frame must not be processed yet, so the old value stays.
                        Assert.Equal("$MT300,05,1", Global.Transceiver.Mod_ProcesarEntradas.LastTramaACKtelemando)
                        f.AnalizarDatosDeEntradaCOMoTCP(partida.Substring(corte))
                        ' The second piece completes the frame, which is then taken.
                        Assert.Equal("$MT300,05,2", Global.Transceiver.Mod_ProcesarEntradas.LastTramaACKtelemando)
                        ' The frame with a bad checksum is dropped, and the valid frame behind it
                        ' in the same read is still processed.
                        f.AnalizarDatosDeEntradaCOMoTCP("$MT300,05,3*00" & vbCrLf & trama("MT300,21,3"))
                        Assert.Equal("$MT300,05,2", Global.Transceiver.Mod_ProcesarEntradas.LastTramaACKtelemando)
                        Assert.Equal("$MT300,21,3", Global.Transceiver.Mod_ProcesarEntradas.TramaTRNS_RespuestaTelemando)
                    End Sub)
        Assert.Empty(Programa.Mensajes)
    End Sub

    <Fact>
    Public Sub A9_Acerca_de_muestra_nombre_y_version()
        Dim f = Programa.Formulario
        ' The AcercaDe default instance is obtained on the program thread.
        Dim acerca = Programa.Ui(Function() Global.Transceiver.My.MyProject.Forms.AcercaDe)
        Dim vista As Boolean = False
        Programa.Ui(Sub()
                        ' The dialog helper closes AcercaDe as soon as it is shown modally, so it
                        ' is gone when PerformClick returns. The handler records that it was
                        ' visible at some point.
                        AddHandler acerca.VisibleChanged, Sub() vista = vista OrElse acerca.Visible
                        f.AcercadeToolStripMenuItem.PerformClick()
                        Assert.True(vista)
                        Assert.Contains("Versión", acerca.lblPrograma.Text)
                    End Sub)
    End Sub

    ' Archivo > Salir and the close button end the program: each in a program of its own.
    <Fact>
    Public Sub A9_Salir_y_el_boton_de_cierre_terminan_el_programa()
        Select Case Rol
            Case "salir"
                ' The click must end this child's process; reaching Assert.Fail means the program
                ' stayed open.
                Programa.Ui(Sub() Programa.Formulario.mnuSalir.PerformClick())
                Assert.Fail("Sigue abierto")
            Case "cerrar"
                Programa.Ui(Sub() Programa.Formulario.btnCerrar2.PerformClick())
                Assert.Fail("Sigue abierto")
            Case Nothing
                ' Each way of ending runs in a program of its own on a fresh HOME, since ending
                ' the shared program would stop every other test.
                For Each r In {"salir", "cerrar"}
                    Dim hijo = OtroArranque(NameOf(A9_Salir_y_el_boton_de_cierre_terminan_el_programa), r, NuevaCasa())
                    ' An exit code of 0 with no "Finished:" in the output means the child ended
                    ' before xunit could report a finished run.
                    Assert.True(hijo.Codigo = 0 AndAlso Not hijo.Salida.Contains("Finished:"), r & ": " & hijo.Salida)
                Next
        End Select
    End Sub

    ' The title bar's minimise button, then the maximise button, which brings a minimised window
    ' back to normal. (Maximising itself is left to the window manager, which under Mono refuses it
    ' for a form without a maximise box.)
    <Fact>
    Public Sub A9_Minimizar_y_restaurar()
        Dim f = Programa.Formulario
        ' Clicks a button, waits 1.5 s for the window manager to apply the change, then reads
        ' WindowState.
        Dim estado = Function(boton As Button) As FormWindowState
                         Programa.Ui(Sub() boton.PerformClick())
                         Thread.Sleep(1500)
                         Return Programa.Ui(Function() f.WindowState)
                     End Function
        ' Minimise runs first, because the maximise button is checked only as the way back from
        ' minimised.
        Assert.Equal(FormWindowState.Minimized, estado(f.btnMinimizar2))
        Assert.Equal(FormWindowState.Normal, estado(f.btnMaximizar2))
    End Sub

    ' Closing the progress panel while an ER remote command waits for an answer that never comes
    ' (the MMB01 beacon BOYA3 does not answer code 05) ends the wait at once, with no timeout
    ' message. On a Config MMB02 read, which BOYA3 does not answer either, it also stops the
    ' frames still to send.
    <Fact>
    Public Sub A10_Cerrar_el_panel_de_progreso_aborta_la_espera()
        Dim f = Programa.Formulario
        Programa.Conectar()
        ' Mensajes is emptied, so any timeout box the wait raises would be caught below.
        Programa.Responder()
        ' Closes the panel 300 ms after the wait has begun.
        Dim cerrarPanel = Sub()
                              ' A Windows Forms timer ticks only through the program thread's
                              ' message loop, so the panel closes only if the wait keeps pumping
                              ' messages.
                              Dim reloj As New Windows.Forms.Timer With {.Interval = 300}
                              AddHandler reloj.Tick, Sub()
                                                         ' Stopped on its first tick, so the close button is
                                                         ' clicked once.
                                                         reloj.Stop()
                                                         f.btnCerrarBarraProgreso.PerformClick()
                                                     End Sub
                              reloj.Start()
                          End Sub
        Dim tiempo = Diagnostics.Stopwatch.StartNew()
        Programa.Ui(Sub()
                        ' With an 8 s radio timeout, a wait ended by the timeout instead of the
                        ' close would exceed the 4000 ms limit.
                        f.nudtimeOutRadio.Value = 8000
                        f.TabControlPrincipal.SelectedTab = f.tabTelemando
                        f.chkConexionDirectaTelemando.Checked = False
                        f.txtTelemandoNombre.Text = "BOYA3"
                        f.txtTelemandoNumero.Text = "3"
                        f.jrbTelemandoSD1ON.Checked = True
                        ' The timer is started before the click so that it fires during the wait.
                        cerrarPanel()
                        f.btnTelemandoEnviar_MTU300.PerformClick()
                        ' Puts back the 1500 ms that Conectar sets.
                        f.nudtimeOutRadio.Value = 1500
                    End Sub)
        Assert.True(tiempo.ElapsedMilliseconds < 4000, tiempo.ElapsedMilliseconds & " ms")
        Assert.Empty(Programa.Mensajes)
        Assert.False(Programa.Ui(Function() f.pnlBarraProgreso.Visible))
        Dim enviadas = Programa.Ui(Function()
                                       f.nudtimeOutRadio.Value = 8000
                                       f.TabControlPrincipal.SelectedTab = f.tabMMB02
                                       ' RS232 is unticked, so the read does not go through the
                                       ' cable.
                                       f.chkmmbConexionRS232.Checked = False
                                       f.txtmmbIDFaro.Text = "BOYA3"
                                       f.nudmmbNumDispositivoRed.Value = 3
                                       f.chkActivarLog.Checked = True
                                       ' The log is on and empty, so the count below sees only
                                       ' this read.
                                       f.rtxtLog.Clear()
                                       cerrarPanel()
                                       f.btnMMBLeerParametros.PerformClick()
                                       f.nudtimeOutRadio.Value = 1500
                                       f.chkActivarLog.Checked = False
                                       ' Split gives one more piece than there are markers: one
                                       ' ">> OUT >>" yields two pieces, so the count is 1.
                                       Return Split(f.rtxtLog.Text, ">> OUT >>").Length - 1
                                   End Function)
        ' Only the first frame went out before the close stopped the rest.
        Assert.Equal(1, enviadas)
        Assert.Empty(Programa.Mensajes)
    End Sub

    ' A new empty folder under this run's HOME (tests/run removes it), as a HOME of its own or
    ' for files.
    Private Shared Function NuevaCasa() As String
        ' A GUID in "N" format gives a new folder name on each call.
        Dim d = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    ''' <summary>
    ''' Starts the program again in a new xunit process that runs just one test of this class, on
    ''' the HOME given and with TRANSCEIVER_ROL set to the part it plays there. Gives its exit
    ''' code and what it wrote.
    ''' </summary>
    Private Shared Function OtroArranque(prueba As String, rol As String, casa As String) As (Codigo As Integer, Salida As String)
        ' Runs "mono xunit.console.exe" on the test assembly with -noappdomain, selecting this
        ' class's test by its full name with -method.
        Dim inicio As New Diagnostics.ProcessStartInfo("mono", "xunit.console.exe Transceiver.Tests.dll -noappdomain -method " & GetType(ProgramaTests).FullName & "." & prueba) With {
            .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory, .UseShellExecute = False, .RedirectStandardOutput = True}
        ' Each child gets the HOME passed in, so its settings live there.
        inicio.EnvironmentVariables("HOME") = casa
        inicio.EnvironmentVariables("TRANSCEIVER_ROL") = rol
        Using p = Diagnostics.Process.Start(inicio)
            ' Output is read asynchronously from the start, so a child that fills the pipe cannot
            ' stall while the parent waits.
            Dim salida = p.StandardOutput.ReadToEndAsync()
            ' A child still running after 90 s is killed.
            If Not p.WaitForExit(90000) Then p.Kill()
            ' A second wait with no limit makes sure the process has exited before ExitCode is
            ' read.
            p.WaitForExit()
            Return (p.ExitCode, salida.Result)
        End Using
    End Function

End Class
