' Jobs E (MMB01), F (MTU400) and G (Fabricante) of shared/JOBS.md.
<Collection("Programa")>
Public Class OtrosEquiposTests

    ' Asks for the status of the MMB01 with this number with the given button, its battery set to the given voltage.
    Private Shared Sub PedirEstadoMMB01(nombre As String, numero As String, tension As Double, coordinador As Boolean)
        ' Connects first so the request goes out over the program's TCP link to Programa.Equipo.
        ' The beacon is matched on both type MMB01 and the number given, which is converted with
        ' CInt, so a non-numeric number throws here.
        Programa.Conectar()
        Dim boya = Programa.Equipo.Balizas.First(Function(b) b.Tipo = "MMB01" AndAlso b.Numero = CInt(numero))
        ' The old voltage is kept so the Finally block can put it back, because the beacon objects
        ' are shared by every test in the collection.
        Dim antes = boya.Tension
        boya.Tension = tension
        Try
            ' With no queued answers, any message box gets OK. Mensajes is emptied, so the final
            ' assertion counts only boxes raised by this request.
            Programa.Responder()
            Programa.Ui(Sub()
                            Dim f = Programa.Formulario
                            f.TabControlPrincipal.SelectedTab = f.tabEstadoMMB01
                            f.txtMMB01EstadoPeticionNombre.Text = nombre
                            f.txtMMB01EstadoPeticionNumero.Text = numero
                            ' PerformClick runs the click handler on the program thread inside Ui,
                            ' so the exchange has finished and the form holds the reply when Ui
                            ' returns.
                            If coordinador Then f.btnMMB01EstadoVerCoordinador.PerformClick() Else f.btnMMB01EstadoVer.PerformClick()
                        End Sub)
        Finally
            ' Restored only after Ui returns, so the reply was built with the test's voltage.
            boya.Tension = antes
        End Try
        ' No message box at all is allowed: any error dialog the request raised would have been
        ' recorded in Mensajes.
        Assert.Empty(Programa.Mensajes)
    End Sub

    ''' <summary>
    ''' The expected texts use a comma as decimal separator: the 11.87 set on the beacon must appear
    ''' as "11,87 V".
    ''' </summary>
    <Fact>
    Public Sub E1_Estado_de_la_baliza_MMB01()
        PedirEstadoMMB01("BOYA3", "3", 11.87, False)
        Programa.Ui(Sub()
                        Dim f = Programa.Formulario
                        Assert.Equal("BOYA3", f.txtEstadoMMB01Nombre.Text)
                        Assert.Equal("11,87 V", f.txtMMB01EstadoVbat.Text)
                        Assert.Equal("-3,83º W", f.txtMMB01EstadoLongitud.Text)
                    End Sub)
    End Sub

    ' BOYA5 reports in layout "40", which fills the MF12 half of the tab (the Estado12 controls).
    <Fact>
    Public Sub E1_Estado_en_formato_40()
        ' BOYA5's alarm string is replaced only for the request and is put back afterwards,
        ' whether or not the request throws.
        Dim boya = Programa.Baliza("BOYA5")
        Dim alarmas = boya.Alarmas
        ' "01" plus eleven zeros makes thirteen characters with only the second one set. From this
        ' the test expects alarm 0 green and alarm 1 red.
        boya.Alarmas = "01" & New String("0"c, 11)
        Try
            PedirEstadoMMB01("BOYA5", "5", 11.87, False)
        Finally
            boya.Alarmas = alarmas
        End Try
        ' The alarms are already restored here, which does not matter because the form was filled
        ' during the request.
        Programa.Ui(Sub()
                        Dim f = Programa.Formulario
                        Assert.Equal("BOYA5", f.txtMMB01Estado12Nombre.Text)
                        Assert.Equal("11,87 V", f.txtMMB01Estado12Vbat.Text)
                        Assert.Equal("0,45 A", f.txtMMB01Estado12CorrienteLeds.Text)
                        Assert.Equal("21 ºC", f.txtMMB01Estado12Temperatura.Text)
                        Assert.Equal("Día", f.txtMMB01Estado12NocheDia.Text)
                        Assert.Same(f.pboxIconoVerde.Image, f.pboxMMB01Estado12Alarma0.Image)
                        Assert.Same(f.pboxIconoRojo.Image, f.pboxMMB01Estado12Alarma1.Image)
                    End Sub)
    End Sub

    ''' <summary>
    ''' A voltage different from E1's (12.34 against 11.87) keeps a value left on the form by E1
    ''' from passing here. Only the coordinator button differs.
    ''' </summary>
    <Fact>
    Public Sub E2_Estado_de_la_MMB01_en_el_coordinador()
        PedirEstadoMMB01("BOYA3", "3", 12.34, True)
        Programa.Ui(Sub()
                        Assert.Equal("BOYA3", Programa.Formulario.txtEstadoMMB01Nombre.Text)
                        Assert.Equal("12,34 V", Programa.Formulario.txtMMB01EstadoVbat.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub E3_El_combo_del_registro_rellena_la_peticion()
        ' Asked by number alone, the beacon that answers joins the combo under its name.
        PedirEstadoMMB01("", "3", 12.6, False)
        ' The number box is cleared first, so the assertions can only pass if selecting the entry
        ' "BOYA3  -  3" (two spaces on each side of the dash) writes both boxes.
        Programa.Ui(Sub()
                        Dim f = Programa.Formulario
                        f.txtMMB01EstadoPeticionNumero.Text = ""
                        f.cmbEstadoRegistroMMB01.SelectedItem = "BOYA3  -  3"
                        Assert.Equal("BOYA3", f.txtMMB01EstadoPeticionNombre.Text)
                        Assert.Equal("3", f.txtMMB01EstadoPeticionNumero.Text)
                    End Sub)
    End Sub

    ' Selects the Config MTU400 tab and one entry of each of its lists.
    Private Shared Sub PrepararMTU400()
        ' Touches controls, so callers run it inside Programa.Ui on the program thread.
        Dim f = Programa.Formulario
        f.TabControlPrincipal.SelectedTab = f.tabMTU400
        For Each c In {f.cmbmtu400FondoEscalaCorrientepsolar, f.cmbmtu400ConfSalida1, f.cmbmtu400ConfSalida2, f.cmbmtu400ConfSalida3,
                       f.cmbmtu400CanalEnvioMensaje6, f.cmbmtu400TipoMensaje6, f.cmbmtu400RaconAIS}
            ' Index 1 gives each of the seven lists a selection, which ComprobarFormularioMTU400
            ' needs in F2.
            c.SelectedIndex = 1
        Next
    End Sub

    <Fact>
    Public Sub F1_Leer_MTU400_solo_por_cable_y_decodificar_sus_bloques()
        Programa.Conectar()
        Programa.Responder()
        Programa.Ui(Sub()
                        Dim f = Programa.Formulario
                        PrepararMTU400()
                        ' The read button is clicked with the link up, but the test expects only
                        ' one message box from it. The reply blocks are then fed to the decoder
                        ' directly.
                        f.btnMtu400LeerDispositivo.PerformClick()
                    End Sub)
        ' Assert.Single both requires exactly one box and returns its text for the check on
        ' language text 1074.
        Assert.Contains(Programa.Texto(1074), Assert.Single(Programa.Mensajes))
        ' The three reply blocks, as the program stores them, decoded into the form.
        Programa.Ui(Sub()
                        Dim f = Programa.Formulario
                        ' Feeds one frame straight into the read-confirmation handler and turns
                        ' its result into a Boolean. True means the block was accepted and written
                        ' to the form.
                        Dim leer = Function(t As String) CBool(Global.Transceiver.Mod_MTU400.MTU400_ProcesarConfirmacionLectura(t))
                        ' A frame is "$MT400,02, , ," followed by the block number, the count of
                        ' values and the values. Here that is block 23 with 41 values, all "0"
                        ' except those set next.
                        Dim b23 = Enumerable.Repeat("0", 41).ToArray()
                        b23(0) = "4" : b23(1) = "226" : b23(9) = "60" : b23(19) = "125" : b23(20) = "5" : b23(32) = "1" : b23(33) = "44" : b23(40) = "1"
                        Assert.True(leer("$MT400,02, , ,23,41," & String.Join(",", b23)))
                        Assert.Equal("12.50", f.txtmtu400TensionAlarmaBateriaBaja.Text)
                        Assert.Equal(60, f.nudmtu400MaxTemp.Value)
                        Assert.Equal("12.5", f.txtmtu400RPM.Text)
                        Assert.True(f.rbmtu400NormCdoEx1.Checked And f.rbmtu400NormAbtoEx2.Checked And f.rbmtu400NormCdoEx3.Checked)
                        Assert.Equal(300, f.nudmtu400ConvCorrienteBaliza.Value)
                        Assert.Equal(1, f.cmbmtu400FondoEscalaCorrientepsolar.SelectedIndex)
                        Dim b64 = Enumerable.Repeat("0", 29).ToArray()
                        b64(0) = "1" : b64(9) = "2" : b64(18) = "7" : b64(19) = "91" : b64(20) = "205" : b64(21) = "21" : b64(22) = "3"
                        ' Block 64 carries 29 values, again matching its count field.
                        Assert.True(leer("$MT400,02, , ,64,29," & String.Join(",", b64)))
                        Assert.True(f.rbmtu400EntradaEx4.Checked)
                        Assert.Equal(2, f.cmbmtu400ConfSalida1.SelectedIndex)
                        Assert.Equal(123456789, f.nudmtu400MMSIDestiono.Value)
                        Assert.Equal(2, f.cmbmtu400CanalEnvioMensaje6.SelectedIndex)
                        ' Block 249 with count 7 followed by exactly seven values is accepted.
                        Assert.True(leer("$MT400,02, , ,249,7,4,1,2,3,233,24,10"))
                        Assert.Equal("MTU400", f.txtmtu400Dispositivo.Text)
                        Assert.Equal("1001", f.txtmtu400NumSerie.Text)
                        ' A block shorter than asked for is not taken.
                        Assert.False(leer("$MT400,02, , ,249,6,4,1,2,3,233,24"))
                    End Sub)
    End Sub

    <Fact>
    Public Sub F2_Escribir_MTU400_solo_por_cable_y_revisar_el_formulario()
        Programa.Conectar()
        ' Yes answers the first message box; any later box gets OK or Yes by default.
        Programa.Responder(MsgBoxResult.Yes)
        Programa.Ui(Sub()
                        PrepararMTU400()
                        Programa.Formulario.btnMtu400EscribirDispositivo.PerformClick()
                    End Sub)
        ' Contains rather than Single: the write may raise more than one box, and only text 1074
        ' has to be among them.
        Assert.Contains(Programa.Mensajes, Function(m) m.Contains(Programa.Texto(1074)))
        ' An output left without a choice stops the write with message 1075.
        Programa.Responder()
        ' Responder() above emptied Mensajes, so the Single check below counts only the box from
        ' the failed check.
        Programa.Ui(Sub()
                        ' All seven lists still hold index 1 from PrepararMTU400, so the check
                        ' passes. Clearing ConfSalida2 alone then makes it fail.
                        Assert.True(Global.Transceiver.Mod_MTU400.ComprobarFormularioMTU400())
                        Programa.Formulario.cmbmtu400ConfSalida2.SelectedIndex = -1
                        Assert.False(Global.Transceiver.Mod_MTU400.ComprobarFormularioMTU400())
                    End Sub)
        Assert.Single(Programa.Mensajes, Function(m) m.Contains(Programa.Texto(1075)))
    End Sub

    <Fact>
    Public Sub F3_Guarda_y_abre_un_fichero_mt4()
        ' After a disconnection the tabs stay disabled until the next connection.
        Programa.Conectar()
        ' A GUID in "N" format (32 hex digits, no dashes) gives each run its own temporary name.
        Dim fichero = Path.Combine(Path.GetTempPath(), "prueba" & Guid.NewGuid().ToString("N") & ".mt4")
        Try
            ' The path is the only queued answer, so it goes to the save dialog's file-name box.
            Programa.Responder(fichero)
            Programa.Ui(Sub()
                            Dim f = Programa.Formulario
                            PrepararMTU400()
                            ' These values differ both from PrepararMTU400's and from those set
                            ' before opening, so each value read back can only come from the file.
                            f.cmbmtu400RaconAIS.SelectedIndex = 3
                            f.nudmtu400MaxTemp.Value = 47
                            f.rbmtu400NormCdoEx2.Checked = True
                            f.btnMtu400GuardarFichero.PerformClick()
                        End Sub)
            ' Saving must raise exactly one box, and that box must contain text 1072.
            Assert.Contains(Programa.Texto(1072), Assert.Single(Programa.Mensajes))
            Programa.Responder(fichero)
            Programa.Ui(Sub()
                            Dim f = Programa.Formulario
                            ' These are changed before opening, so the assertions prove the open
                            ' restored them.
                            f.cmbmtu400RaconAIS.SelectedIndex = 0
                            f.nudmtu400MaxTemp.Value = 5
                            f.rbmtu400NormAbtoEx2.Checked = True
                            f.btnMtu400AbrirFichero.PerformClick()
                            Assert.Equal(3, f.cmbmtu400RaconAIS.SelectedIndex)
                            ' Compared through Text, the value the NumericUpDown displays.
                            Assert.Equal("47", f.nudmtu400MaxTemp.Text)
                            Assert.True(f.rbmtu400NormCdoEx2.Checked)
                        End Sub)
            Assert.Empty(Programa.Mensajes)
        Finally
            ' File.Delete does nothing when the file is missing, so this also runs cleanly if the
            ' save never wrote it.
            File.Delete(fichero)
        End Try
    End Sub

    ' One S-record line of the given type, address digits and data, with its checksum.
    Private Shared Function Registro(tipo As String, direccion As String, datos As Byte()) As String
        ' The count byte covers address bytes, data bytes and the checksum byte. For "0F0032" with
        ' six data bytes it is 3 + 6 + 1 = 10 (0A). The address string is read as two-digit hex
        ' pairs.
        Dim cuerpo = New Byte() {CByte(direccion.Length \ 2 + datos.Length + 1)}.Concat(
            Enumerable.Range(0, direccion.Length \ 2).Select(Function(k) Convert.ToByte(direccion.Substring(k * 2, 2), 16))).Concat(datos).ToArray()
        ' Mod binds tighter than minus, so the checksum is 255 minus the low byte of the sum. For
        ' S0, "0000" and "HDR" the bytes are 06 00 00 48 44 52, summing to 228; 255 - 228 = 27,
        ' giving "S00600004844521B".
        Return tipo & String.Concat(cuerpo.Select(Function(b) b.ToString("X2"))) & (255 - cuerpo.Sum(Function(b) CInt(b)) Mod 256).ToString("X2")
    End Function

    <Fact>
    Public Sub G1_Fabricante_transmite_y_graba_el_firmware()
        Programa.Conectar()
        ' 56 bytes in two records; the first, longer than one 48-byte frame, is cut in two.
        Dim datos = Enumerable.Range(0, 56).Select(Function(k) CByte((k * 37 + 11) Mod 256)).ToArray()
        Dim fichero = Path.Combine(Path.GetTempPath(), "firmware" & Guid.NewGuid().ToString("N") & ".mot")
        ' There is an S0 header, two S2 data records and an S8 end record with no data. 0F0032 is
        ' 50 past 0F0000, right after the first record's 50 bytes. Because 37 is odd, (k*37+11)
        ' Mod 256 gives 56 different bytes (11, 48, 85, ...), so a byte in the wrong place shows
        ' up.
        File.WriteAllLines(fichero, {Registro("S0", "0000", Text.Encoding.ASCII.GetBytes("HDR")), Registro("S2", "0F0000", datos.Take(50).ToArray()),
                                     Registro("S2", "0F0032", datos.Skip(50).ToArray()), Registro("S8", "0F0000", {})})
        Dim baliza1 = Programa.Baliza("BALIZA1")
        ' Zero makes the first programming run end in "OK (0)".
        baliza1.SumaFirmware = 0
        ' Clears 64 bytes from offset 1024, covering the 56 data bytes and those after them. The
        ' later checks then see only what this transfer writes.
        Array.Clear(baliza1.Mem, 1024, 64)
        Try
            ' The path answers the open dialog raised by btnAbrirFileFirmware.
            Programa.Responder(fichero)
            Programa.Ui(Sub()
                            Dim f = Programa.Formulario
                            ' The Fabricante view is turned on before TabFirmware is selected.
                            f.mnuVerFabricante.PerformClick()
                            f.TabControlPrincipal.SelectedTab = f.TabFirmware
                            f.btnAbrirFileFirmware.PerformClick()
                            f.txtNombreFirmware.Text = "BALIZA1"
                            f.txtNumeroFirmware.Text = "1"
                            ' The transfer runs inside this click. When it returns, the progress
                            ' panel must be hidden and Configuración enabled again.
                            f.btnTransmitirFirmware.PerformClick()
                            Assert.False(f.pnlBarraProgreso.Visible)
                            Assert.True(f.tabConfiguracion.Enabled)
                        End Sub)
            Assert.Empty(Programa.Mensajes)
            ' Beacon memory from offset 1024 must hold the 56 bytes of both records, in order. The
            ' byte right after them must still be zero.
            Assert.Equal(datos, baliza1.Mem.Skip(1024).Take(56).ToArray())
            Assert.Equal(0, baliza1.Mem(1024 + 56))
            Programa.Ui(Sub() Programa.Formulario.btnGrabarFirmware.PerformClick())
            Assert.Contains("OK (0)", Assert.Single(Programa.Mensajes))
            ' Read through Ui because the panel belongs to the program thread.
            Assert.False(Programa.Ui(Function() Programa.Formulario.pnlBarraProgreso.Visible))
            ' A wrong checksum (answer 1) is shown once; the one try then runs out its timeout.
            baliza1.SumaFirmware = 1
            ' Empties Mensajes so only the failing attempt's box is counted.
            Programa.Responder()
            Programa.Ui(Sub() Programa.Formulario.btnGrabarFirmware.PerformClick())
            Assert.Single(Programa.Mensajes, Function(m) m.Contains("Error de checksum(1)"))
        Finally
            File.Delete(fichero)
        End Try
    End Sub

End Class
