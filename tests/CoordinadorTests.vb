' Jobs B of shared/JOBS.md: the coordinator (tabs Coordinador, Telemandos, Estado ER, Resumen ER).
<Collection("Programa")>
Public Class CoordinadorTests

    ''' <summary>
    ''' Every helper and test reaches the form's controls through this one property, so a change in
    ''' where the form comes from is made here only.
    ''' </summary>
    Private Shared ReadOnly Property F As Global.Transceiver.frmMain
        Get
            Return Programa.Formulario
        End Get
    End Property

    ' Brings forward every tab page that holds the control, as a user does before using it.
    Private Shared Sub Mostrar(c As Control)
        ' Walks up from the control to the top of its parent chain, where Parent is Nothing, so
        ' nested tab controls are each switched to the page that holds it.
        Dim p = c
        Do While p IsNot Nothing
            ' The page is only selected when its parent really is a TabControl, which keeps the
            ' cast from failing on a page placed elsewhere.
            If TypeOf p Is TabPage AndAlso TypeOf p.Parent Is TabControl Then CType(p.Parent, TabControl).SelectedTab = CType(p, TabPage)
            p = p.Parent
        Loop
    End Sub

    ' True when one of the message boxes shown since the last Responder holds text n of the language file.
    Private Shared Function Dijo(n As Integer) As Boolean
        ' Contains matches the text anywhere in a message, so a box that adds detail around text n
        ' still counts; with no messages the result is False.
        Return Programa.Mensajes.Any(Function(m) m.Contains(Programa.Texto(n)))
    End Function

    ' Shows or hides the advanced pages by sending name 666, number 666 on the Telemandos tab.
    Private Shared Sub Avanzado(mostrar As Boolean)
        F.TabControlPrincipal.SelectedTab = F.tabTelemando
        ' The inner page is selected first because WinForms reports Visible as False for a control
        ' inside a hidden page, which would make the test on the next line always see the pages as
        ' hidden.
        F.tabConfiguracionRadio.SelectedTab = F.TabPage57
        ' The same 666 send serves to show and to hide, so it is only sent when the button's
        ' visibility differs from the state wanted.
        If F.btnEscribirMemoriaRadio.Visible = mostrar Then Return
        F.txtTelemandoNombre.Text = "666"
        F.txtTelemandoNumero.Text = "666"
        F.btnTelemandoEnviar_MTU300.PerformClick()
    End Sub

    ' Asks a beacon's status on the Estado ER tab, which gives it a row in the Resumen ER grid.
    Private Shared Sub VerEstado(b As DeviceStub.Baliza)
        F.TabControlPrincipal.SelectedTab = F.tabEstadoER
        ' The box is cleared so every status asked here starts from the same setting, whatever an
        ' earlier test left in it.
        F.chkMtu300EstadoConexion232.Checked = False
        F.txtEstadoNombre.Text = b.Nombre
        F.txtEstadoNumero.Text = b.Numero.ToString()
        F.btnVerEstadoBaliza_MTU300.PerformClick()
        ' The Resumen ER tab is left selected so the caller can read the new row at once through
        ' Filas.
        F.TabControlPrincipal.SelectedTab = F.tabResumenER
    End Sub

    Private Shared Function Filas() As List(Of String)
        ' Rows come in grid order, which tests rely on: B9 compares the exact sequence and B11
        ' uses the position as a row index.
        Return F.dgvEstado.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("colNum").Value)).ToList()
    End Function

    ' Every coordinator field a user can set, by name: text, chosen index or ticked state.
    Private Shared Function Campos() As Dictionary(Of String, String)
        Dim d As New Dictionary(Of String, String)
        For Each c In Programa.Todos(F.tabCoordinador)
            ' These fields are left out: B1 shows the serial number field being filled from the
            ' device's identity bytes rather than by a user.
            If c.Name.StartsWith("txttrnsInfo") OrElse c.Name = "txttrnsNumSerie" Then Continue For
            ' Keys are control names, so a later control with the same name would overwrite an
            ' earlier entry.
            If TypeOf c Is TextBoxBase Then d(c.Name) = c.Text
            If TypeOf c Is ComboBox Then d(c.Name) = CType(c, ComboBox).SelectedIndex.ToString()
            If TypeOf c Is CheckBox Then d(c.Name) = CType(c, CheckBox).Checked.ToString()
            If TypeOf c Is RadioButton Then d(c.Name) = CType(c, RadioButton).Checked.ToString()
        Next
        Return d
    End Function

    ' The fields of a whose value in b differs, as "name=value of a".
    Private Shared Function Distintos(a As Dictionary(Of String, String), b As Dictionary(Of String, String)) As List(Of String)
        ' Both dictionaries come from Campos over the same tab, so every key of a is found in b.
        ' Tests compare Distintos(a, b) with Distintos(b, a), which are equal only when both are
        ' empty; on failure the message then lists each differing field with its value on each
        ' side.
        Return a.Where(Function(p) b(p.Key) <> p.Value).Select(Function(p) p.Key & "=" & p.Value).ToList()
    End Function

    ' Gives a value in range to every coordinator field, none of them the stand-in's start values.
    Private Shared Sub Rellenar()
        Dim textos As New Dictionary(Of String, String) From {
            {"txttrnsPIN", "4321"}, {"txttrnsPUK", "12345678"}, {"txttrnsRadioModemInicial", "7"}, {"txttrnsRadioModemFinal", "9"},
            {"txttrnsTimeoutRadioModem", "12.5"}, {"txttrnsFrecInterrogacionMMB02", "30"}, {"txttransDuracionSlotRadioModem", "10.5"},
            {"txttransReintentosMensajesRModem", "3"}, {"txttrnsDesvioHoras", "2"}, {"txttrnsDesvioMinutos", "30"}, {"txttrnsPassBaliza", "5678"},
            {"txttrnsMinutosOnGPS", "5"}, {"txttrnsMinutosOffGPS", "10"}, {"txttrnsCantidadSatelites", "6"}, {"txttrnsCalidadMinimagps", "20"},
            {"txttrnsTiempoSleepRadio", "40"}, {"txttrnsIDRed", "77"}, {"txttrnsDuracionSuperframe", "50"}, {"txttrnsReenvioMensajesRadio", "4"},
            {"txttrnsMinRefrEstadoBalizas", "300"}, {"txttrnsMinBalizasInactiva", "1200"}, {"txttrnsHorasResetRadio", "24"},
            {"txttrnsFrecuenciaSincronizacionRModem", "15"}, {"txttrnsClaveEthernet", "ClaveEthernet1"},
            {"txttrnsDNS1_1", "80"}, {"txttrnsDNS1_2", "8"}, {"txttrnsDNS1_3", "8"}, {"txttrnsDNS1_4", "8"},
            {"txttrnsDNS2_1", "8"}, {"txttrnsDNS2_2", "8"}, {"txttrnsDNS2_3", "4"}, {"txttrnsDNS2_4", "4"},
            {"txttrnsAPN", "internet.apn"}, {"txttrnsUsuarioGPRS", "usuario"}, {"txttrnsClaveGPRS", "secreto"},
            {"txttrnsDireccionGPRS", "servidor.example"}, {"txttrnsPuertoGPRS", "5000"}, {"txttrnsMinutosSinGPRS", "45"},
            {"txttrnsTmpEntrada1", "012.5"}, {"txttrnsTmpEntrada2", "100.0"}, {"txttrnsTmpSalida1", "001.5"}, {"txttrnsTmpSalida2", "020.0"},
            {"txttrnsTmpSalida3", "300.5"}, {"txttrnsMaxSMSdia", "50"}, {"txttrnsMinResetIridium", "60"}, {"txttrnsMaxIridiumdia", "12"},
            {"txttrnsTimeoutRespuestaBalizaICM", "02.50"}, {"txttrnsIDRedRadiocraft", "33"},
            {"txttrnsTelfCContro1", "600111222"}, {"txttrnsTelfCContro2", "34911222333"}}
        Dim k As Integer = 0
        For Each c In Programa.Todos(F.tabCoordinador)
            If TypeOf c Is TextBoxBase AndAlso textos.ContainsKey(c.Name) Then c.Text = textos(c.Name)
            ' An even k gives index 1 and an odd k gives index 2, capped at the last item. A
            ' two-item combo therefore always gets 1, and a combo with no items gets -1, which
            ' means no selection.
            If TypeOf c Is ComboBox Then CType(c, ComboBox).SelectedIndex = Math.Min(1 + k Mod 2, CType(c, ComboBox).Items.Count - 1)
            ' Unticked only when k is a multiple of 3: k = 0 and k = 3 are unticked, while k = 1
            ' and k = 2 are ticked.
            If TypeOf c Is CheckBox Then CType(c, CheckBox).Checked = k Mod 3 <> 0
            k += 1
        Next
        ' The loop leaves radio buttons alone, so each group is set here. Ticking one button
        ' unticks the others of its group.
        F.rbntrnsCerradoEntrada1.Checked = True : F.rbntrnsAbiertoEntrada2.Checked = True
        F.rbntrnsAbiertoSalida1.Checked = True : F.rbntrnsCerradoSalida2.Checked = True : F.rbntrnsCerradoSalida3.Checked = True
        ' Set after the loop so it overrides whatever index the loop gave this combo. B2 later
        ' clears it to -1 to test the missing sign.
        F.cmbtrnsSignoDesvio.SelectedIndex = 1
    End Sub

    <Fact>
    Public Sub B1_Lee_la_memoria_del_coordinador()
        Programa.Conectar()
        Dim equipo = Programa.Equipo
        ' PIN 4660 is stored high byte first: 18, 52.
        equipo.Coord(14) = 18 : equipo.Coord(15) = 52
        Programa.Ui(Sub()
                        F.TabControlPrincipal.SelectedTab = F.tabCoordinador
                        ' The field is shown and then hidden so the Visible assertion below proves
                        ' that the read itself makes it visible again.
                        Mostrar(F.txttrnsPIN)
                        F.txttrnsPIN.Visible = False
                        ' Messages are collected from this call on, so Assert.Empty checks only
                        ' what the read showed.
                        Programa.Responder()
                        F.btnLeerMemoriaTransceiver.PerformClick()
                        Assert.Empty(Programa.Mensajes)
                        Assert.True(F.txttrnsPIN.Visible)
                        Assert.Equal("4660", F.txttrnsPIN.Text)
                        Assert.Equal(CStr(equipo.Coord(252) * 256 + equipo.Coord(253)), F.txttrnsNumSerie.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub B2_Escribe_la_memoria_y_la_relee_sin_cambios()
        Programa.Conectar()
        Programa.Ui(Sub()
                        F.TabControlPrincipal.SelectedTab = F.tabCoordinador
                        Rellenar()
                        Dim escrito = Campos()
                        ' The confirmation box the write asks is answered Yes.
                        Programa.Responder(MsgBoxResult.Yes)
                        F.btnEscribirMemoriaTransceiver.PerformClick()
                        Assert.True(Dijo(1085), String.Join(" | ", Programa.Mensajes))
                        ' 4321 is written high byte first as 16 and 225: 16 * 256 + 225 = 4321.
                        Assert.Equal(4321, Programa.Equipo.Coord(14) * 256 + Programa.Equipo.Coord(15))
                        ' Every text is cleared before the read, so any field the read fails to
                        ' fill stays empty and shows up in Distintos.
                        For Each c In Programa.Todos(F.tabCoordinador).OfType(Of TextBoxBase)()
                            c.Text = ""
                        Next
                        Programa.Responder()
                        F.btnLeerMemoriaTransceiver.PerformClick()
                        Assert.Empty(Programa.Mensajes)
                        Dim leido = Campos()
                        Assert.Equal(Distintos(escrito, leido), Distintos(leido, escrito))
                    End Sub)
    End Sub

    <Fact>
    Public Sub B2_Un_valor_fuera_de_rango_no_se_escribe()
        Programa.Conectar()
        Programa.Ui(Sub()
                        F.TabControlPrincipal.SelectedTab = F.tabCoordinador
                        Rellenar()
                        Mostrar(F.txttrnsRadioModemInicial)
                        ' 256 is one past the 0-255 range of a byte field.
                        F.txttrnsRadioModemInicial.Text = "256"
                        ' The PIN bytes are zeroed so that any write that did go out would leave
                        ' them nonzero; since bytes are never negative, a sum of 0 means both are
                        ' still 0.
                        Programa.Equipo.Coord(14) = 0
                        Programa.Equipo.Coord(15) = 0
                        Programa.Responder(MsgBoxResult.Yes)
                        F.btnEscribirMemoriaTransceiver.PerformClick()
                        ' Exactly two boxes are expected, and the second one carries the range.
                        Assert.Equal(2, Programa.Mensajes.Count)
                        Assert.Contains("(0-255)", Programa.Mensajes(1))
                        Assert.Equal(0, Programa.Equipo.Coord(14) + Programa.Equipo.Coord(15))
                        ' With no sign for the time offset the frames are not built, and the update
                        ' is not confirmed.
                        F.txttrnsRadioModemInicial.Text = "7"
                        F.cmbtrnsSignoDesvio.SelectedIndex = -1
                        Programa.Responder(MsgBoxResult.Yes)
                        F.btnEscribirMemoriaTransceiver.PerformClick()
                        Assert.False(Dijo(1085), String.Join(" | ", Programa.Mensajes))
                    End Sub)
    End Sub

    <Fact>
    Public Sub B3_Guarda_y_carga_un_fichero_coo()
        ' A fresh temp name keeps runs from clashing. The Finally deletes the file even when an
        ' assertion fails.
        Dim fichero = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".coo")
        Try
            Programa.Ui(Sub()
                            F.TabControlPrincipal.SelectedTab = F.tabCoordinador
                            Rellenar()
                            Dim guardado = Campos()
                            Programa.Responder(fichero)
                            F.btnSalvarFicheroTRNS.PerformClick()
                            Assert.True(Dijo(1072), String.Join(" | ", Programa.Mensajes))
                            For Each c In Programa.Todos(F.tabCoordinador).OfType(Of TextBoxBase)()
                                c.Text = ""
                            Next
                            Programa.Responder(fichero)
                            F.btnCargarFicheroTRNS.PerformClick()
                            Assert.Empty(Programa.Mensajes)
                            Dim cargado = Campos()
                            Assert.Equal(Distintos(guardado, cargado), Distintos(cargado, guardado))
                        End Sub)
        Finally
            File.Delete(fichero)
        End Try
    End Sub

    ' Reads a radio block of the coordinator into its grid (cell column 1 + offset Mod 16, row
    ' offset \ 16), writes one edited cell back and confirms it, on the 666 advanced pages.
    Private Shared Sub LeerEscribirYConfirmar(g As DataGridView, inicio As Integer, cantidad As Integer, paso As Integer,
                                              leer As Button, escribir As Button, confirmar As Button,
                                              fila As Integer, columna As Integer, valor As Byte)
        Dim coord = Programa.Equipo.Coord
        ' Fills the block with (k * paso + 3) Mod 256, so neighbouring cells differ and a shifted
        ' read shows. With paso 7, k = 37 gives 262 Mod 256 = 6.
        For k = 0 To cantidad - 1
            coord(inicio + k) = CByte((k * paso + 3) Mod 256)
        Next
        Programa.Ui(Sub()
                        Avanzado(True)
                        ' The Finally hides the advanced pages even when an assertion fails, so
                        ' later tests start with them hidden.
                        Try
                            Mostrar(g)
                            Programa.Responder()
                            leer.PerformClick()
                            Assert.Empty(Programa.Mensajes)
                            ' Offset k sits at column 1 + k Mod 16, row k \ 16; for example, k =
                            ' 37 is column 6, row 2.
                            Assert.Equal(Enumerable.Range(0, cantidad).Select(Function(k) CStr(coord(inicio + k))),
                                         Enumerable.Range(0, cantidad).Select(Function(k) CStr(g.Item(1 + k Mod 16, k \ 16).Value)))
                            g.Item(columna, fila).Value = CStr(valor)
                            escribir.PerformClick()
                            ' This is the inverse of that mapping. In B4, row 3 and column 5 give
                            ' 7936 + 48 + 4 = 7988; in B5, row 6 and column 2 give 8064 + 96 + 1 =
                            ' 8161.
                            Assert.Equal(valor, coord(inicio + fila * 16 + columna - 1))
                            Assert.True(Dijo(1027))
                            Programa.Responder()
                            confirmar.PerformClick()
                            Assert.True(Dijo(1049), String.Join(" | ", Programa.Mensajes))
                        Finally
                            Avanzado(False)
                        End Try
                    End Sub)
    End Sub

    <Fact>
    Public Sub B4_Lee_escribe_y_confirma_la_memoria_radio_del_coordinador()
        Programa.Conectar()
        ' The block is 128 bytes, eight full rows of 16, and the edited cell at offset 52 falls
        ' within it.
        LeerEscribirYConfirmar(F.dgvMemoriaRadioCoordinador, 7936, 128, 7, F.btnLeerMemoriaRadioCoordinador,
                               F.btnEscribirMemoriaRadioCoordinador, F.btnConfirmarConfiguracionRadioCoordinador, 3, 5, 200)
    End Sub

    <Fact>
    Public Sub B5_Lee_escribe_y_confirma_la_calibracion_radio_del_coordinador()
        Programa.Conectar()
        ' The block is 100 bytes, six full rows plus four cells in row 6. The edited cell at
        ' offset 97 is one of those four.
        LeerEscribirYConfirmar(F.dgvCalibracionRadioCoordinador, 8064, 100, 5, F.btnLeerCalibracionRadioCoordinador,
                               F.btnEscribirCalibracionRadioCalibracion, F.btnConfirmarCalibracionRadioCoordinador, 6, 2, 77)
    End Sub

    <Fact>
    Public Sub B6_Reinicia_el_coordinador()
        Programa.Conectar()
        Dim antes = Programa.Equipo.Reinicios
        Programa.Ui(Sub()
                        F.TabControlPrincipal.SelectedTab = F.tabCoordinador
                        Programa.Responder()
                        F.btnResetCoordinador.PerformClick()
                        Assert.Empty(Programa.Mensajes)
                    End Sub)
        ' The program waits for no answer to code 19: give the stand-in a moment to take it.
        SpinWait.SpinUntil(Function() Programa.Equipo.Reinicios > antes, 3000)
        ' Requiring exactly one more shows the click sent a single reset. If SpinUntil times out
        ' after 3000 ms, it returns False and the failure shows here.
        Assert.Equal(antes + 1, Programa.Equipo.Reinicios)
    End Sub

    <Fact>
    Public Sub B7_Pone_la_fecha_y_hora_del_coordinador()
        Programa.Conectar()
        Dim hora As New DateTime(2031, 3, 4, 5, 6, 7)
        Try
            Programa.Ui(Sub()
                            F.TabControlPrincipal.SelectedTab = F.tabCoordinador
                            F.dtpFechaHoraCoordinador.Value = hora
                            Programa.Responder()
                            F.btnCambiarHoraCoordinador.PerformClick()
                            Assert.True(Dijo(1083), String.Join(" | ", Programa.Mensajes))
                        End Sub)
            Assert.InRange((DateTime.UtcNow + Programa.Equipo.Desfase - hora).TotalSeconds, 0, 10)
        Finally
            ' The offset is restored so later status reports carry the real time.
            Programa.Equipo.Desfase = TimeSpan.Zero
        End Try
    End Sub

    <Fact>
    Public Sub B8_Telemando_al_coordinador_a_cada_destino()
        Programa.Conectar()
        Dim equipo = Programa.Equipo
        Dim antes = equipo.Reinicios
        equipo.Salidas = "000"
        Programa.Ui(Sub()
                        F.TabControlPrincipal.SelectedTab = F.tabTelemando
                        For d = 0 To F.cmbtrnsTelemandoDestino.Items.Count - 1
                            F.cmbtrnsTelemandoDestino.SelectedIndex = d
                            If d = 0 Then F.rbntrnsTelemandoResetSistema.Checked = True Else F.rbntrnsTelemandoON.Checked = True
                            Programa.Responder()
                            F.btnTelemandoEnviar_TRNS.PerformClick()
                            Assert.True(Dijo(1049), d & ": " & String.Join(" | ", Programa.Mensajes))
                        Next
                    End Sub)
        Assert.Equal(antes + 1, equipo.Reinicios)
        ' "111" holds only when destinations 1 to 3 each reached their own output character.
        Assert.Equal("111", equipo.Salidas)
        equipo.Salidas = "000"
    End Sub

    <Fact>
    Public Sub B8_Un_telemando_rechazado_muestra_el_rechazo()
        Programa.Conectar()
        Programa.Equipo.Rechaza21 = True
        Try
            Programa.Ui(Sub()
                            F.TabControlPrincipal.SelectedTab = F.tabTelemando
                            F.cmbtrnsTelemandoDestino.SelectedIndex = 2
                            F.rbntrnsTelemandoOFF.Checked = True
                            Programa.Responder()
                            F.btnTelemandoEnviar_TRNS.PerformClick()
                            Assert.True(Dijo(1050), String.Join(" | ", Programa.Mensajes))
                            Assert.False(Dijo(1049))
                        End Sub)
        Finally
            Programa.Equipo.Rechaza21 = False
        End Try
    End Sub

    <Fact>
    Public Sub B9_El_registro_0101_pide_las_balizas_2_y_4_y_se_elige_una()
        Programa.Conectar()
        Dim equipo = Programa.Equipo
        Dim fuera = equipo.Balizas.Where(Function(b) b.EnRegistro).ToList()
        Dim nuevas = {New DeviceStub.Baliza("MTU300", "DOS", 2), New DeviceStub.Baliza("MTU300", "CUATRO", 4), New DeviceStub.Baliza("MMB01", "BOYA5", 5)}
        ' The registered beacons are taken out so the registry answer holds only the new ones.
        ' Numbers 2, 4 and 5 give the bit string "01011".
        fuera.ForEach(Sub(b) b.EnRegistro = False)
        equipo.Balizas.AddRange(nuevas)
        Try
            Programa.Ui(Sub()
                            F.TabControlPrincipal.SelectedTab = F.tabResumenER
                            Programa.Responder()
                            F.btnActualizarRegistroTransceiver.PerformClick()
                            Assert.Empty(Programa.Mensajes)
                            Assert.Equal({"2", "4"}, Filas())
                            ' The MMB01 goes to its own field rather than the grid or the combo.
                            Assert.Equal("BOYA5", F.txtEstadoMMB01Nombre.Text)
                            F.TabControlPrincipal.SelectedTab = F.tabEstadoER
                            Dim combo = F.cmbEstadoRegistroBalizas
                            Assert.Equal({"DOS  -  2", "CUATRO  -  4"}, combo.Items.Cast(Of String)())
                            ' Changed after the refresh, so a value of 11 can only come from a
                            ' status asked when the entry is picked.
                            nuevas(0).Sats = 11
                            combo.DroppedDown = True
                            ' The entry is picked while the list is open, as a user does.
                            combo.SelectedIndex = 0
                            combo.DroppedDown = False
                            Assert.Equal("DOS", F.txtEstadoNombre.Text)
                            Assert.Equal("11", F.txtEstadoNumSatelites.Text)
                        End Sub)
        Finally
            ' Removes the added beacons and puts the earlier ones back in the registry, even after
            ' a failed assertion.
            equipo.Balizas.RemoveAll(Function(b) nuevas.Contains(b))
            fuera.ForEach(Sub(b) b.EnRegistro = True)
        End Try
    End Sub

    <Fact>
    Public Sub B10_Borra_una_baliza_del_registro()
        Programa.Conectar()
        Dim b As New DeviceStub.Baliza("MTU300", "BORRAR9", 9)
        Programa.Equipo.Balizas.Add(b)
        Try
            Programa.Ui(Sub()
                            VerEstado(b)
                            Assert.Contains("9", Filas())
                            F.nudMTUAeliminar.Value = 9
                            Programa.Responder()
                            F.btnGridEliminarDelRegistro.PerformClick()
                            Assert.True(Dijo(1052), String.Join(" | ", Programa.Mensajes))
                            Assert.DoesNotContain("9", Filas())
                            Assert.DoesNotContain("BORRAR9  -  9", F.cmbEstadoRegistroBalizas.Items.Cast(Of String)())
                        End Sub)
            Assert.False(b.EnRegistro)
        Finally
            Programa.Equipo.Balizas.Remove(b)
        End Try
    End Sub

    <Fact>
    Public Sub B11_Pasa_una_baliza_a_otra_red()
        Programa.Conectar()
        Dim b As New DeviceStub.Baliza("MTU300", "MOVER8", 8)
        Programa.Equipo.Balizas.Add(b)
        Try
            Programa.Ui(Sub()
                            VerEstado(b)
                            ' IndexOf gives -1 when no row holds 8, and the indexer then throws;
                            ' so the test also requires that VerEstado added the row.
                            F.dgvEstado.CurrentCell = F.dgvEstado("colNum", Filas().IndexOf("8"))
                            ' Three answers are queued for the prompts the move shows, in order.
                            Programa.Responder("1", "12", "200")
                            F.btnCambiarRedBaliza.PerformClick()
                            Assert.True(Dijo(1043), String.Join(" | ", Programa.Mensajes))
                            Assert.DoesNotContain("8", Filas())
                        End Sub)
            Assert.Equal(12, b.Numero)
        Finally
            Programa.Equipo.Balizas.Remove(b)
        End Try
    End Sub

End Class
