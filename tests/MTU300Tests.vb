' Jobs C of shared/JOBS.md: the MTU300 "ER" beacon on the tabs Config ER, Estado ER, Resumen ER and
' Telemandos, against BALIZA1 (number 1) of the stand-in, over the coordinator and on the direct cable.
<Collection("Programa")>
Public Class MTU300Tests

    ' An in-range value for each Config ER control that the parameters carry, none of them what
    ' Inicializar leaves: a text, a list index, or True for the check box or radio button to tick.
    Private Shared ReadOnly Valores As New Dictionary(Of String, Object) From {
        {"txtIDred", "12"}, {"txtUltimaIDL", "34"}, {"txtUltimaIDH", "56"}, {"txtMinutMaxSinNot", "1234"},
        {"txtLongSuperframe", "7"}, {"txtIDBaliza", "BALIZA1"}, {"txtNumBaliza", "1"},
        {"txtTensionBateriaBaja", "11.50"}, {"txtMaxCorrienteBaliza", "02.25"}, {"txtCorrienteNoche", "00.35"},
        {"txtCorrienteDetecNoche", "00.15"}, {"txtTmpDeteccionDia", "45"}, {"txtMaximaTemperatura", "60"},
        {"txtHorasResetRadio", "24"}, {"cboxFuncionalidad2puerto", 2}, {"chkModGPS", True},
        {"txtTiempoOnGPS", "15"}, {"txtTiempoGPSoff", "30"}, {"txtRadioBorneo", "250"},
        {"txtMinimaCalidadGPS", "2.5"}, {"txtMinSatelites", "5"}, {"txtRPM", "12.5"},
        {"rbCerrado1", True}, {"rbAbierto2", True}, {"rbCerrado3", True}, {"rbAbierto4", True},
        {"txtPassword", "4321"}, {"cboxNivelPotencia", 1}, {"cboxModoAsociacion", 1}, {"cboxCriterioAsociacion", 1},
        {"cboxModoBajoConsumo", 2}, {"cboxSignoDesvio", 1}, {"txtDesvioHoras", "2"}, {"txtDesvioMin", "30"},
        {"cmbMesAdelantoHora", 3}, {"cmbMesAtrasoHora", 10}, {"txtAjusteCorrienteBaliza", "150"},
        {"cboxSincronismo", 1}, {"txtOffsetSincronismo", "12"}, {"txtMinInterrogacion", "15"},
        {"cboxBalizaEmergencia", 1}, {"txtMinutosInterrogacionMFSINCLOC", "20"}, {"txtMinutosResetMFSINCLOC", "40"},
        {"cboxFondoEscala", 1}, {"cboxFuncionalidadExterna", 1},
        {"txtTmpActivacionExt1", "123.4"}, {"txtTmpActivacionExt2", "045.6"}, {"txtTmpActivacionExt3", "007.8"},
        {"txtTmpActivacionExt4", "250.0"}, {"txtMaximaVariacionDistancia", "500"}, {"txtPasswordMTU200", "CLAVE12"},
        {"txtResetSinRegMTU200", "90"}, {"txtTimeoutMTU200", "10"}, {"txtMaxMensajesMTU200", "50"},
        {"txtResetMTU200", "3000"}, {"rbnCerradoMTU200Salida1", True}, {"rbnAbiertoMTU200Salida2", True},
        {"rbnCerradoMTU200Salida3", True}, {"txtMTU200TmpSalida1", "010.5"}, {"txtMTU200TmpSalida2", "020.0"},
        {"txtMTU200TmpSalida3", "300.2"}, {"txtTmpRadioModemActivoDesincronización", "45"},
        {"txtPorcentajeRadioModenActivoDesincr", "80"}, {"cboxPotenciaRadiocraft", 2}, {"txtSegundosRadiocraftON", "30"},
        {"txtSegundosRadiocraftOFF", "60"}, {"txtTiempoIridiumOn", "5"}, {"txtTiempoIridiumOff", "55"},
        {"cmbTipoDispositivoRadiocraft", 1}, {"cmbTipoExterna1", 1}, {"cmbTipoExterna2", 0}, {"cmbTipoExterna3", 1},
        {"cmbTipoExterna4", 1}, {"cmbFrecuenciaRadiocraft", 3}, {"cmbTipoSBD", 1}}

    ' The device identity boxes: filled by a read, never written to the beacon.
    Private Shared ReadOnly Identidad As String() = {"txtTipoDispositivo", "txtInfoDispositivo", "txtInfoFirmware", "txtInfoNumSerie", "txtInfoFechaFabricacion"}

    Private Shared ReadOnly Property F As Transceiver.frmMain
        Get
            Return Programa.Formulario
        End Get
    End Property

    Private Shared Function Temporal(extension As String) As String
        Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "er_" & Guid.NewGuid().ToString("N") & extension)
    End Function

    ' Connects and opens Config ER with every parameter shown and cleared (Inicializar), then
    ' addresses BALIZA1 number 1, or ticks the direct cable.
    Private Shared Sub ConfigER(directo As Boolean)
        ' Connecting comes before the UI work, and the direct-cable box is set after the
        ' parameters are shown and cleared. A test that passes False therefore addresses BALIZA1
        ' through the coordinator, whatever an earlier test left ticked.
        Programa.Conectar()
        Programa.Ui(Sub()
                        F.TabControlPrincipal.SelectedTab = F.tabER
                        F.btnMostrarParametros.PerformClick()
                        F.chkRS232Directo.Checked = directo
                        F.txtIDBaliza.Text = "BALIZA1"
                        F.txtNumBaliza.Text = "1"
                    End Sub)
    End Sub

    ' Types and picks Valores into Config ER (on the program's thread).
    Private Shared Sub Rellenar()
        ' Each key is the control name as it stands on the form. A value of True ticks a check box
        ' or radio button, an Integer is a list index for a combo box, and anything else is typed
        ' as text.
        For Each v In Valores
            Dim c = Programa.Control(v.Key)
            If TypeOf c Is ComboBox Then
                ' CInt matters because the values are boxed as Object; a combo box entry must hold
                ' an Integer index, not text.
                CType(c, ComboBox).SelectedIndex = CInt(v.Value)
            ElseIf TypeOf c Is CheckBox Then
                ' The stored True is not read: any check box or radio button named in Valores is
                ' simply ticked, so listing one with False would still tick it.
                CType(c, CheckBox).Checked = True
            ElseIf TypeOf c Is RadioButton Then
                CType(c, RadioButton).Checked = True
            Else
                ' Any control that is neither a list nor a tick box gets its value as text. This
                ' also covers masked boxes such as the ones for "02.25" and "123.4".
                c.Text = CStr(v.Value)
            End If
        Next
    End Sub

    ' What each input of Config ER holds, by name: its text, "#" and its list index, or its tick.
    Private Shared Function Estado() As Dictionary(Of String, String)
        ' Keys are control names and the values are strings, so two snapshots compare with plain
        ' string equality in Iguales.
        Dim r As New Dictionary(Of String, String)
        For Each c In Programa.Todos(F.tabER)
            ' TextBoxBase takes in ordinary and masked text boxes. A ComboBox does not derive from
            ' it, so lists only get the "#" form on the next line.
            If TypeOf c Is TextBoxBase Then r(c.Name) = c.Text
            ' An unselected list reads as "#-1", which C3 treats as empty.
            If TypeOf c Is ComboBox Then r(c.Name) = "#" & CType(c, ComboBox).SelectedIndex
            If TypeOf c Is CheckBox Then r(c.Name) = CType(c, CheckBox).Checked.ToString()
            If TypeOf c Is RadioButton Then r(c.Name) = CType(c, RadioButton).Checked.ToString()
        Next
        Return r
    End Function

    Private Shared Sub Iguales(esperado As Dictionary(Of String, String), obtenido As Dictionary(Of String, String), ParamArray fuera As String())
        ' Only the keys of esperado are checked, so an extra control in obtenido is ignored. A key
        ' missing from obtenido throws instead of being reported. Names passed in fuera, such as
        ' the identity boxes, are skipped.
        Dim distintos = esperado.Keys.Where(Function(k) Not fuera.Contains(k) AndAlso esperado(k) <> obtenido(k)) _
            .Select(Function(k) k & ": " & esperado(k) & " -> " & obtenido(k)).ToList()
        ' The failure message lists every mismatch as "name: expected -> got", so a single run
        ' shows all the fields that differ.
        Assert.True(distintos.Count = 0, String.Join("; ", distintos))
    End Sub

    ' The parameter controls a user can't see, turning every inner page to look.
    Private Shared Function Ocultos() As List(Of String)
        ' This runs wholly on the program's thread because it switches tab pages and reads
        ' Visible.
        Return Programa.Ui(Function() Valores.Keys.Where(
            Function(n)
                Dim c = Programa.Control(n)
                ' A WinForms control reports Visible False while any parent is hidden. Walking up
                ' to tabER and selecting each TabPage on the way leaves only the control's own
                ' visibility to decide the result.
                Dim p = c.Parent
                While p IsNot F.tabER
                    ' The TabPage's parent is taken to be its TabControl. Selecting the page shows
                    ' the nested page that holds the control.
                    If TypeOf p Is TabPage Then CType(p.Parent, TabControl).SelectedTab = CType(p, TabPage)
                    p = p.Parent
                End While
                Return Not c.Visible
            End Function).ToList())
    End Function

    ''' <summary>
    ''' The .sbd path and its snapshot are shared by every test in the class. Whichever .sbd test
    ''' runs first creates the file, and the later ones reuse it.
    ''' </summary>
    Private Shared sbd As String
    Private Shared sbdEstado As Dictionary(Of String, String)

    ' An .sbd file written by the program after a read on the direct cable and Valores typed in
    ' (made once for the .sbd tests), and what Config ER held when it was written.
    Private Shared Function FicheroSbd() As String
        ' A later call returns the cached path without touching the form or the beacon, so the
        ' file is written once per run.
        If sbd IsNot Nothing Then Return sbd
        ' The direct cable is used for the read that comes before the file is written. C5 later
        ' opens the file with the box cleared, so it has to leave chkRS232Directo out of its
        ' comparison.
        ConfigER(True)
        Dim ruta = Temporal(".sbd")
        ' The path is handed to Programa.Responder before the write button is clicked, as in the
        ' other file tests.
        Programa.Responder(ruta)
        Programa.Ui(Sub()
                        F.btnLeerMemoria.PerformClick()
                        Rellenar()
                        ' The snapshot is taken after Valores is typed and before the file is
                        ' written, so it is exactly what the .sbd should bring back.
                        sbdEstado = Estado()
                        F.btnEscribirFicheroIridium.PerformClick()
                    End Sub)
        ' If no file appears, the messages the program showed are joined into the failure text.
        Assert.True(File.Exists(ruta), String.Join(" | ", Programa.Mensajes))
        ' Single also makes sure the write produced exactly one message and that it contains text
        ' 1072.
        Assert.Contains(Programa.Texto(1072), Programa.Mensajes.Single())
        sbd = ruta
        Return ruta
    End Function

    ' Opens Estado ER with BALIZA1 number 1 in its boxes.
    Private Shared Sub EstadoER(directo As Boolean, automatico As Boolean)
        Programa.Conectar()
        Programa.Ui(Sub()
                        F.TabControlPrincipal.SelectedTab = F.tabEstadoER
                        ' The Estado ER tab has its own direct-cable box, separate from Config
                        ' ER's chkRS232Directo.
                        F.chkMtu300EstadoConexion232.Checked = directo
                        F.chkEstadoActualizacionAutomatica.Checked = automatico
                        F.txtEstadoNombre.Text = "BALIZA1"
                        F.txtEstadoNumero.Text = "1"
                    End Sub)
    End Sub

    ' The Resumen ER row of a beacon number (on the program's thread).
    Private Shared Function Fila(numero As String) As DataGridViewRow
        ' FirstOrDefault gives Nothing when no row has that number. Callers either use ?. or
        ' expect the row to exist.
        Return F.dgvEstado.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) CStr(r.Cells("colNum").Value) = numero)
    End Function

    ' Waits for what an unsolicited frame does, which the program handles when idle.
    Private Shared Sub Esperar(condicion As Func(Of Boolean))
        ' Five seconds, polled every 50 ms, gives the program time to handle the frame once it is
        ' idle.
        Dim fin = Now.AddSeconds(5)
        ' The condition runs on the program's thread, so it can read grid cells and text boxes
        ' safely.
        While Not Programa.Ui(condicion)
            Assert.True(Now < fin, "La trama de estado no llegó al formulario")
            Thread.Sleep(50)
        End While
    End Sub

    <Fact>
    Public Sub C1_Lee_los_parametros_de_la_baliza()
        Dim b = Programa.Baliza("BALIZA1")
        ' Byte 59 is set to 17 so the read can be traced: after reading, txtMinInterrogacion must
        ' show "17".
        b.Mem(59) = 17
        ' The report hides the network ID (byte 0).
        b.Masc(0) = 254
        Try
            ' This read goes through the coordinator, not the cable.
            ConfigER(False)
            Programa.Responder()
            Programa.Ui(Sub() F.btnLeerMemoria.PerformClick())
            Assert.Empty(Programa.Mensajes)
            Programa.Ui(Sub()
                            Assert.False(F.txtIDred.Visible)
                            Assert.True(F.txtUltimaIDL.Visible)
                            Assert.Equal("BALIZA1", F.txtIDBaliza.Text)
                            Assert.Equal("17", F.txtMinInterrogacion.Text)
                            Assert.Equal("MTU300", F.txtTipoDispositivo.Text)
                            Assert.Equal("1001", F.txtInfoNumSerie.Text)
                        End Sub)
        Finally
            ' The mask is shared by every test in the collection, so it is put back even when an
            ' assertion fails.
            b.Masc(0) = 255
        End Try
    End Sub

    <Fact>
    Public Sub C2_Escribe_los_parametros_en_la_baliza()
        Dim b = Programa.Baliza("BALIZA1")
        ConfigER(False)
        ' Programa.Responder is called with no path before any click that may ask the user for
        ' confirmation.
        Programa.Responder()
        Programa.Ui(Sub()
                        Rellenar()
                        F.btnConfigurarMT300.PerformClick()
                    End Sub)
        ' Exactly one message is expected for the write.
        Assert.Single(Programa.Mensajes)
        ' Two-byte values high first, hundredths and tenths as whole numbers, name after its
        ' length, inputs and outputs one bit each with 1 on the right, radio power as index + 1.
        Dim m = Function(desde As Integer, n As Integer) b.Mem.Skip(desde).Take(n).Select(Function(x) CInt(x)).ToArray()
        ' The bytes follow Valores in order: 12, 34 and 56 for the three IDs, then 4 and 210 for
        ' "1234" (4 × 256 + 210 = 1234), then 7 for the superframe length, then 7 as the length of
        ' "BALIZA1" followed by its seven characters.
        Assert.Equal({12, 34, 56, 4, 210, 7, 7, 66, 65, 76, 73, 90, 65, 49}, m(0, 14))
        Assert.Equal({0, 1, 4, 126}, m(21, 4))
        Assert.Equal({5, 4, 210}, {b.Mem(43), b.Mem(65), b.Mem(66)}.Select(Function(x) CInt(x)))
        ' Tenths are stored as whole numbers: 0,105 is 105 for "010.5", 0,200 is 200 for "020.0",
        ' and 11,186 is 11 × 256 + 186 = 3002 for "300.2". The leading 5 is binary 101, from
        ' closed, open and closed outputs with output 1 on the right.
        Assert.Equal({5, 0, 105, 0, 200, 11, 186}, m(95, 7))
        Assert.Equal({3, 13}, {b.Mem(104), b.Mem(110)}.Select(Function(x) CInt(x)))
    End Sub

    <Fact>
    Public Sub Escribir_y_leer_devuelve_cada_control_de_Config_ER()
        ' Everything in this test goes over the direct cable.
        ConfigER(True)
        Dim escrito As Dictionary(Of String, String) = Nothing
        Programa.Responder()
        Programa.Ui(Sub()
                        Rellenar()
                        ' The snapshot of what was typed is taken before the write sends it.
                        escrito = Estado()
                        F.btnConfigurarMT300.PerformClick()
                        ' Showing the parameters clears them, so the read that follows has to fill
                        ' every field again. Comparing with a stale form could not pass by
                        ' mistake.
                        F.btnMostrarParametros.PerformClick()
                        ' The box is ticked again after the clear so the read also uses the cable.
                        F.chkRS232Directo.Checked = True
                        F.btnLeerMemoria.PerformClick()
                    End Sub)
        Assert.Single(Programa.Mensajes)
        Dim leido = Programa.Ui(Function() Estado())
        ' The identity boxes are left out because the read fills them, while the write never sets
        ' them.
        Iguales(escrito, leido, Identidad)
        Assert.Equal("MTU300", leido("txtTipoDispositivo"))
    End Sub

    <Fact>
    Public Sub C3_Inicializar_muestra_todos_los_parametros()
        Dim b = Programa.Baliza("BALIZA1")
        ' A copy of the mask array is kept so the finally block can restore it with CopyTo.
        Dim mascaras = b.Masc.ToArray()
        ' Mask bytes 0 to 14 are zeroed so the read reports no parameter at all.
        For k = 0 To 14
            b.Masc(k) = 0
        Next
        Try
            ConfigER(False)
            Programa.Ui(Sub() F.btnLeerMemoria.PerformClick())
            ' After that read, every control in Valores must be hidden, whatever its inner page.
            Assert.Equal(Valores.Count, Ocultos().Count)
            Programa.Ui(Sub() F.btnMostrarParametros.PerformClick())
            Assert.Empty(Ocultos())
            ' A value made only of spaces and dots, such as an empty masked box, counts as empty,
            ' and so do "#-1" (no list selection) and "False" (unticked). Anything else would be a
            ' value the clear failed to remove.
            Dim lleno = Programa.Ui(Function() Estado()).Where(Function(e) e.Value.Trim(" "c, "."c) <> "" AndAlso e.Value <> "#-1" AndAlso e.Value <> "False")
            Assert.Empty(lleno)
        Finally
            mascaras.CopyTo(b.Masc, 0)
        End Try
    End Sub

    <Fact>
    Public Sub C4_Guarda_y_abre_un_fichero_er3()
        ConfigER(False)
        ' A fresh path for each run means no file from an earlier run can be the one opened.
        Dim ruta = Temporal(".er3")
        Dim guardado As Dictionary(Of String, String) = Nothing
        Programa.Responder(ruta)
        Programa.Ui(Sub()
                        Rellenar()
                        guardado = Estado()
                        F.btnSaveFileMT300.PerformClick()
                    End Sub)
        Assert.Contains(Programa.Texto(1072), Programa.Mensajes.Single())
        ' The same path is given again, this time for the open.
        Programa.Responder(ruta)
        Programa.Ui(Sub()
                        ' The form is cleared before loading, so a field the file fails to restore
                        ' would show up as empty.
                        F.btnMostrarParametros.PerformClick()
                        F.btnLoadFileMT300.PerformClick()
                    End Sub)
        ' A clean open shows no message at all.
        Assert.Empty(Programa.Mensajes)
        Iguales(guardado, Programa.Ui(Function() Estado()))
    End Sub

    <Fact>
    Public Sub C5_Escribe_y_lee_un_fichero_sbd()
        Dim ruta = FicheroSbd()
        ' Loading uses the coordinator setting, so chkRS232Directo differs from the snapshot and
        ' is excluded below.
        ConfigER(False)
        Programa.Responder(ruta)
        Programa.Ui(Sub() F.btnLeerFicheroIridium.PerformClick())
        Assert.Empty(Programa.Mensajes)
        Iguales(sbdEstado, Programa.Ui(Function() Estado()), "chkRS232Directo")
    End Sub

    <Fact>
    Public Sub Un_sbd_leido_y_vuelto_a_escribir_da_los_mismos_bytes()
        Dim ruta = FicheroSbd()
        Dim copia = Temporal(".sbd")
        ConfigER(False)
        ' Two paths are handed over in order: the first for the read, the second for the write.
        Programa.Responder(ruta, copia)
        ' The user reads the file, looks at the second output and writes the file again.
        Programa.Ui(Sub()
                        F.btnLeerFicheroIridium.PerformClick()
                        ' Switching to the second output page must not change what is written.
                        F.TabSalidaIridium.SelectedIndex = 1
                        F.btnEscribirFicheroIridium.PerformClick()
                    End Sub)
        ' The whole file is compared byte for byte, including the header and checksum.
        Assert.Equal(File.ReadAllBytes(ruta), File.ReadAllBytes(copia))
    End Sub

    <Fact>
    Public Sub Un_sbd_con_cabecera_o_checksum_malos_muestra_su_mensaje()
        Dim datos = File.ReadAllBytes(FicheroSbd())
        ConfigER(False)
        ' A file that is rejected must leave the form exactly as it was before the open.
        Dim antes = Programa.Ui(Function() Estado())
        ' A changed header byte, then a changed data byte (the checksum no longer matches).
        For Each caso In {(0, 1070), (60, 1071)}
            Dim malo = CType(datos.Clone(), Byte())
            ' XOR with &H20 flips one bit, so the changed byte always differs from the original.
            malo(caso.Item1) = malo(caso.Item1) Xor CByte(&H20)
            Dim ruta = Temporal(".sbd")
            ' Each case writes its own temporary file, leaving the shared .sbd untouched for the
            ' other tests.
            File.WriteAllBytes(ruta, malo)
            Programa.Responder(ruta)
            Programa.Ui(Sub() F.btnLeerFicheroIridium.PerformClick())
            Assert.Contains(Programa.Texto(caso.Item2), Programa.Mensajes.Single())
            Iguales(antes, Programa.Ui(Function() Estado()))
        Next
    End Sub

    <Fact>
    Public Sub ComprobarFormularioMTU300_se_detiene_en_el_primer_campo_fuera_de_rango()
        Dim b = Programa.Baliza("BALIZA1")
        ConfigER(False)
        ' Bytes 0 to 112 are copied so it can be proved afterwards that nothing reached the
        ' beacon.
        Dim memoria = b.Mem.Take(113).ToArray()
        Programa.Responder()
        Programa.Ui(Sub()
                        Rellenar()
                        ' 70000 is more than two bytes can hold (65535).
                        F.txtMinutMaxSinNot.Text = "70000"
                        ' 300 is beyond 255.
                        F.txtTmpDeteccionDia.Text = "300"
                        F.btnConfigurarMT300.PerformClick()
                    End Sub)
        ' The confirmation, then the range message of the first field only (the second one's
        ' message would end in "(255)"); nothing is sent.
        Assert.Equal(2, Programa.Mensajes.Count)
        ' Messages(1) is the second message, the one that follows the confirmation.
        Assert.Contains(Programa.Texto(1014), Programa.Mensajes(1))
        Assert.DoesNotContain("(255)", Programa.Mensajes(1))
        Assert.Equal(memoria, b.Mem.Take(113))
    End Sub

    <Fact>
    Public Sub C6_Estado_de_la_baliza_y_su_actualizacion_automatica()
        Dim b = Programa.Baliza("BALIZA1")
        ' The voltage is saved because the other tests expect the beacon's default status.
        Dim tension = b.Tension
        EstadoER(True, False)
        Try
            Programa.Responder()
            Programa.Ui(Sub() F.btnVerEstadoBaliza_MTU300.PerformClick())
            Assert.Empty(Programa.Mensajes)
            Programa.Ui(Sub()
                            Assert.Equal(Programa.Texto(1054), F.txtEstadoResultado.Text)
                            Assert.Equal("43º28.200N", F.txtEstadoLatitud.Text)
                            Assert.Equal("003º48.600W", F.txtEstadoLongitud.Text)
                            Assert.Equal("8", F.txtEstadoNumSatelites.Text)
                            Assert.Equal("12.60 V", F.txtEstadoTension.Text)
                            Assert.Equal("21 ºC", F.txtEstadoTemp.Text)
                        End Sub)
            ' Unasked status frames: only the Resumen ER row while the automatic update is off,
            ' the Estado ER fields too once it is on.
            b.Tension = 11.9
            ' Avisar sends a status frame nobody asked for, which the program then handles when
            ' idle.
            Programa.Equipo.Avisar(b)
            ' ?. lets the wait keep polling, rather than throw, while no row for beacon 1 exists
            ' yet.
            Esperar(Function() CStr(Fila("1")?.Cells("colTbat").Value) = "11.90 V")
            ' With the automatic update off, only the grid changes and the Estado ER field keeps
            ' 12.60 V.
            Assert.Equal("12.60 V", Programa.Ui(Function() F.txtEstadoTension.Text))
            Programa.Ui(Sub() F.chkEstadoActualizacionAutomatica.Checked = True)
            b.Tension = 11.8
            Programa.Equipo.Avisar(b)
            ' Once the box is ticked, the next frame updates the Estado ER field as well.
            Esperar(Function() F.txtEstadoTension.Text = "11.80 V")
        Finally
            b.Tension = tension
        End Try
    End Sub

    <Fact>
    Public Sub Un_estado_con_alarmas_y_salidas_pone_sus_iconos_y_su_fila()
        Dim b = Programa.Baliza("BALIZA1")
        Dim alarmas = b.Alarmas
        Dim estado = b.Estado
        ' With this string, alarms 1, 2, 11 and 13 are on and the rest are off.
        b.Alarmas = "1100000000101"
        ' Only character 2 is '1', so output 2 must be green and outputs 1 and 3 gray. Character 0
        ' is not checked.
        b.Estado = "0010"
        ' The status request goes through the coordinator.
        EstadoER(False, False)
        Try
            Programa.Ui(Sub() F.btnVerEstadoBaliza_MTU300.PerformClick())
            Programa.Ui(Sub()
                            Dim r = Fila("1")
                            ' The grid pairs the characters as Estado ER does: 10 (MF12) in Column13, 11 and 12 in Column11 and 12.
                            Dim columna = {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 13, 11, 12}
                            ' Each alarm character sets the same image on its Estado ER picture
                            ' box and on its grid cell, checked by reference with Assert.Same.
                            For i = 0 To 12
                                Dim icono = If(b.Alarmas(i) = "1"c, F.pboxIconoRojo.Image, F.pboxIconoVerde.Image)
                                Assert.Same(icono, CType(Programa.Control("pboxEstado" & (i + 1)), PictureBox).Image)
                                Assert.Same(icono, r.Cells("Column" & columna(i)).Value)
                            Next
                            For i = 1 To 3
                                ' For outputs, '1' gives green and '0' gray, where alarms use red
                                ' and green.
                                Dim icono = If(b.Estado(i) = "1"c, F.pboxIconoVerde.Image, F.pboxIconoGris.Image)
                                Assert.Same(icono, CType(Programa.Control("pboxEstadoSalida" & i), PictureBox).Image)
                                Assert.Same(icono, r.Cells("Column" & (13 + i)).Value)
                            Next
                            Assert.Equal(Programa.Texto(1057), F.txtEstadoBaliza.Text)
                            Assert.Equal(Programa.Texto(1057), r.Cells("colEstado").Value)
                            Assert.Equal("BALIZA1", r.Cells("colNombre").Value)
                        End Sub)
        Finally
            b.Alarmas = alarmas
            b.Estado = estado
        End Try
    End Sub

    <Fact>
    Public Sub C7_Estado_guardado_en_el_coordinador()
        ' Byte values are not checked here. The RPM is changed to 33 so the coordinator's stored
        ' status can be recognised.
        Dim b = Programa.Baliza("BALIZA1")
        Dim rpm = b.Rpm
        b.Rpm = 33
        EstadoER(False, False)
        Try
            Programa.Responder()
            Programa.Ui(Sub() F.btnMTU300EstadoTransceiver.PerformClick())
            ' Reading the stored status shows exactly one message, and it contains text 1008.
            Assert.Contains(Programa.Texto(1008), Programa.Mensajes.Single())
            Programa.Ui(Sub()
                            Assert.Equal("BALIZA1", F.txtEstadoNombre.Text)
                            Assert.Equal("33 RPM", F.txtEstadoRevoluciones.Text)
                            Assert.Equal("33 RPM", Fila("1").Cells("colRev").Value)
                            ' The automatic-update box stays as it was.
                            F.chkEstadoActualizacionAutomatica.Checked = True
                            F.btnMTU300EstadoTransceiver.PerformClick()
                            Assert.True(F.chkEstadoActualizacionAutomatica.Checked)
                            ' The box is cleared again so later tests start with the automatic
                            ' update off.
                            F.chkEstadoActualizacionAutomatica.Checked = False
                        End Sub)
        Finally
            b.Rpm = rpm
        End Try
    End Sub

    <Fact>
    Public Sub C8_Telemando_MTU300_con_cada_opcion()
        Dim b = Programa.Baliza("BALIZA1")
        Dim opciones = {"jrbTelemandoReset", "jrbTelemandoAutodeteccion", "jrbTelemandoSinNotificacion",
                        "jrbTelemandoSD1ON", "jrbTelemandoSD2ON", "jrbTelemandoSD3ON", "jrbTelemandoSD2OFF",
                        "jrbTelemandoSD1OFF", "jrbTelemandoSD3OFF", "jrbTelemandoDestelladorON",
                        "jrbTelemandoDestelladorOFF", "jrbTelemandoDestelladorFotocelula", "jrbTelemandoResetDest"}
        ' One connection serves every option in the loop.
        Programa.Conectar()
        ' Every other option goes on the direct cable, which reaches the same beacon.
        For i = 0 To opciones.Length - 1
            Dim opcion = opciones(i)
            ' Odd positions go over the cable: i = 1 is jrbTelemandoAutodeteccion, so it goes
            ' direct.
            Dim directo = i Mod 2 = 1
            Programa.Responder()
            Programa.Ui(Sub()
                            F.TabControlPrincipal.SelectedTab = F.tabTelemando
                            F.txtTelemandoNombre.Text = "BALIZA1"
                            F.txtTelemandoNumero.Text = "1"
                            F.chkConexionDirectaTelemando.Checked = directo
                            ' Ticking one radio button of the group clears the option ticked in
                            ' the previous pass.
                            CType(Programa.Control(opcion), RadioButton).Checked = True
                            F.btnTelemandoEnviar_MTU300.PerformClick()
                        End Sub)
            Assert.Contains(Programa.Texto(1049), Programa.Mensajes.Single())
            If opcion.StartsWith("jrbTelemandoSD") Then
                ' "jrbTelemandoSD" is 14 characters, so Substring(14, 1) is the output digit. For
                ' example, jrbTelemandoSD2OFF must leave b.Estado(2) as '0'.
                Assert.Equal(If(opcion.EndsWith("ON"), "1"c, "0"c), b.Estado(CInt(opcion.Substring(14, 1))))
            End If
        Next
    End Sub

    <Fact>
    Public Sub C9_Memoria_y_calibracion_del_modulo_radio()
        Dim b = Programa.Baliza("BALIZA1")
        ' Bytes 7936 to 8163 cover both the 128-byte memory and the 100-byte calibration block.
        For k = 0 To 227
            ' 7 shares no factor with 256 and k stays below 256, so all 228 values differ. For
            ' example, k = 0 gives 3 and k = 40 gives 283 Mod 256 = 27. A byte shown in the wrong
            ' cell cannot match by chance.
            b.Mem(7936 + k) = CByte((k * 7 + 3) Mod 256)
        Next
        Programa.Conectar()
        Dim avanzado = False
        ' The advanced controls come up with name and number 666 on the MTU300 remote command.
        Dim alternar = Sub()
                           ' Sending the command from TabPage57 with name and number 666 switches
                           ' the advanced controls. Sending it again switches them back, which is
                           ' how the finally block restores them.
                           F.tabConfiguracionRadio.SelectedTab = F.TabPage57
                           F.txtTelemandoNombre.Text = "666"
                           F.txtTelemandoNumero.Text = "666"
                           F.btnTelemandoEnviar_MTU300.PerformClick()
                       End Sub
        Programa.Ui(Sub()
                        F.TabControlPrincipal.SelectedTab = F.tabTelemando
                        ' When the radio configuration tabs are hidden, they are shown once and
                        ' hidden again at the end.
                        avanzado = Not F.tabConfiguracionRadio.Visible
                        If avanzado Then alternar()
                        F.tabConfiguracionRadio.SelectedTab = F.TabPage57
                        F.txtTelemandoNombre.Text = "BALIZA1"
                        F.txtTelemandoNumero.Text = "1"
                        F.chkConexionDirectaMemoriaRadio.Checked = False
                    End Sub)
        Try
            ' Radio memory through the coordinator: read, change a byte, write, confirm.
            Programa.Responder()
            Programa.Ui(Sub()
                            F.btnLeerMemoriaRadio.PerformClick()
                            For k = 0 To 127
                                ' The grid holds 16 bytes per row, with the byte columns starting
                                ' at 1. For example, k = 20 is row 1, column 5.
                                Assert.Equal(CStr(b.Mem(7936 + k)), CStr(F.dgvMemoriaRadio.Item(1 + k Mod 16, k \ 16).Value))
                            Next
                            ' Row 7, column 5 is k = 7 × 16 + 4 = 116, which is why byte 7936 + 7
                            ' × 16 + 4 is checked below.
                            F.dgvMemoriaRadio.Item(5, 7).Value = "200"
                            F.btnEscribirMemoriaRadio.PerformClick()
                        End Sub)
            Assert.Equal(200, b.Mem(7936 + 7 * 16 + 4))
            ' Last is used because the write may show more than one message; only the final one is
            ' checked for text 1027.
            Assert.Contains(Programa.Texto(1027), Programa.Mensajes.Last())
            Programa.Responder()
            Programa.Ui(Sub() F.btnConfirmarConfiguracionRadio.PerformClick())
            Assert.Contains(Programa.Texto(1049), Programa.Mensajes.Single())
            ' Calibration on the direct cable: the same steps.
            Programa.Responder()
            Programa.Ui(Sub()
                            F.tabConfiguracionRadio.SelectedTab = F.TabPage58
                            ' The calibration page has its own direct-cable box, separate from the
                            ' memory page's.
                            F.chkConexionDirectaCalibracionRadio.Checked = True
                            F.btnLeerCalibracionRadio.PerformClick()
                            For k = 0 To 99
                                ' Calibration starts 128 bytes after the radio memory (8064 = 7936
                                ' + 128) and has 100 bytes, so its last grid row is partial.
                                Assert.Equal(CStr(b.Mem(8064 + k)), CStr(F.dgvCalibracionRadio.Item(1 + k Mod 16, k \ 16).Value))
                            Next
                            ' Row 6, column 2 is k = 6 × 16 + 1 = 97, hence byte 8064 + 97.
                            F.dgvCalibracionRadio.Item(2, 6).Value = "77"
                            F.btnEscribirCalibracionRadio.PerformClick()
                        End Sub)
            Assert.Equal(77, b.Mem(8064 + 97))
            Programa.Responder()
            Programa.Ui(Sub() F.btnConfirmarCalibracionRadio.PerformClick())
            Assert.Contains(Programa.Texto(1049), Programa.Mensajes.Single())
        Finally
            ' The advanced controls are switched back only if this test switched them on.
            If avanzado Then Programa.Ui(alternar)
        End Try
    End Sub

    <Fact>
    Public Sub C10_La_funcion_del_segundo_puerto_habilita_sus_campos()
        ConfigER(False)
        Programa.Ui(Sub()
                        Dim campos = {F.txtCorrienteNoche, F.txtCorrienteDetecNoche, F.txtMaxCorrienteBaliza, F.txtAjusteCorrienteBaliza}
                        ' Index 1 must disable the four current fields, and index 2 must enable
                        ' them again.
                        F.cboxFuncionalidad2puerto.SelectedIndex = 1
                        Assert.All(campos, Sub(c) Assert.False(c.Enabled))
                        F.cboxFuncionalidad2puerto.SelectedIndex = 2
                        Assert.All(campos, Sub(c) Assert.True(c.Enabled))
                    End Sub)
    End Sub

End Class
