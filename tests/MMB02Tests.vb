' Jobs D of shared/JOBS.md: the MMB02 beacon FARO2 (number 2) of the stand-in, reached through the
' coordinator by name and number (tabs Config MMB02, Estado MMB02, Resumen MMB02, Telemandos).
<Collection("Programa")>
Public Class MMB02Tests
    Implements IDisposable

    ' Each test ends with the program disconnected, as it starts.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Runs through Programa.Ui, like every form access in this class. btnConectar is clicked
        ' only while the port is connected, so the click disconnects. The configuration tab is put
        ' in front first.
        Dim f = Programa.Formulario
        Programa.Ui(Sub()
                        If Not Global.Transceiver.Mod_TRNS_Main.PuertoConectado Then Return
                        f.TabControlPrincipal.SelectedTab = f.tabConfiguracion
                        f.btnConectar.PerformClick()
                    End Sub)
    End Sub

    ' A control's own Visible, whichever page of its tab controls is in front.
    Private Shared Function Propio(c As Control) As Boolean
        ' Control.Visible also reads false when a parent is hidden, such as a tab page that is not
        ' in front. The private is_visible field is read by reflection to get the control's own
        ' flag, apart from its parents.
        Return CBool(GetType(Control).GetField("is_visible", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(c))
    End Function

    ' Config MMB02 with the beacon's name and number, over the coordinator.
    Private Shared Sub AbrirConfig(f As Transceiver.frmMain, descripciones As Boolean)
        f.TabControlPrincipal.SelectedTab = f.tabMMB02
        ' With the RS232 link unchecked, the frames go over the coordinator by name and number.
        f.chkmmbConexionRS232.Checked = False
        f.chkmmbIncluirDescripciones.Checked = descripciones
        f.txtmmbIDFaro.Text = "FARO2"
        f.nudmmbNumDispositivoRed.Value = 2
    End Sub

    Private Shared Sub Leer(descripciones As Boolean)
        ' Reads Config MMB02 from FARO2. Responder gets no answers, and a read is expected to
        ' raise no message at all, so any box the program shows fails the test.
        Dim f = Programa.Formulario
        Programa.Responder()
        Programa.Ui(Sub()
                        AbrirConfig(f, descripciones)
                        f.btnMMBLeerParametros.PerformClick()
                    End Sub)
        Assert.Empty(Programa.Mensajes)
    End Sub

    Private Shared Sub Escribir(descripciones As Boolean)
        ' Writes Config MMB02 to FARO2. The single Yes answer is for the write confirmation. Text
        ' 1006 must appear in that one message.
        Dim f = Programa.Formulario
        Programa.Responder(MsgBoxResult.Yes)
        Programa.Ui(Sub()
                        AbrirConfig(f, descripciones)
                        f.btnmmbEscribirMemoria.PerformClick()
                    End Sub)
        ' Only the confirmation: no refused or unanswered frame.
        Assert.Equal(1, Programa.Mensajes.Count)
        Assert.Contains(Programa.Texto(1006), Programa.Mensajes(0))
    End Sub

    ' The settings of Config MMB02 that go to the beacon: every input but the link options, the
    ' address (name and number) and the identity block the beacon only reports.
    Private Shared Function Entradas(f As Transceiver.frmMain) As List(Of Control)
        ' Left out by name: the two link options and the address. The program sets these itself,
        ' so they are not settings the beacon stores.
        Dim fuera = {"chkmmbConexionRS232", "chkmmbIncluirDescripciones", "txtmmbIDFaro", "nudmmbNumDispositivoRed"}
        Return Programa.Todos(f.tabMMB02).Where(Function(c) (TypeOf c Is CheckBox OrElse TypeOf c Is RadioButton OrElse TypeOf c Is NumericUpDown OrElse
                   TypeOf c Is ComboBox OrElse TypeOf c Is TextBoxBase) AndAlso Not fuera.Contains(c.Name) AndAlso
                   c.Parent IsNot f.GroupBox18 AndAlso Not TypeOf c.Parent Is NumericUpDown).ToList()
    End Function

    Private Shared Function Valores(f As Transceiver.frmMain) As Dictionary(Of String, String)
        ' Keyed by control name, so two inputs with the same name would make ToDictionary throw.
        Return Entradas(f).ToDictionary(Function(c) c.Name, Function(c)
                                                                If TypeOf c Is CheckBox Then Return CType(c, CheckBox).Checked.ToString()
                                                                If TypeOf c Is RadioButton Then Return CType(c, RadioButton).Checked.ToString()
                                                                ' Both Value and shown Text are kept, so a box whose
                                                                ' number and display disagree shows up as a
                                                                ' difference.
                                                                If TypeOf c Is NumericUpDown Then Return CType(c, NumericUpDown).Value & " " & c.Text
                                                                If TypeOf c Is ComboBox Then Return CType(c, ComboBox).SelectedIndex.ToString()
                                                                Return c.Text
                                                            End Function)
    End Function

    ' Gives every setting a value of its own within what the beacon stores: booleans alternate, one
    ' radio button a group, numbers and digits from the control's place in the list.
    Private Shared Sub Rellenar(f As Transceiver.frmMain)
        ' k counts every input in Entradas order, whatever its kind. Each value therefore depends
        ' on the control's place in the list.
        Dim k = 0
        Dim grupos As New Dictionary(Of Control, Integer)
        For Each c In Entradas(f)
            k += 1
            If TypeOf c Is CheckBox Then
                ' Even places are checked and odd ones unchecked.
                CType(c, CheckBox).Checked = (k Mod 2 = 0)
            ElseIf TypeOf c Is RadioButton Then
                Dim hermanos = c.Parent.Controls.OfType(Of RadioButton)().ToList()
                ' The first radio button met in a group fixes the chosen index for the whole
                ' group. For example, three siblings first met at k = 10 give 10 Mod 3 = 1, so
                ' only the second one is checked.
                If Not grupos.ContainsKey(c.Parent) Then grupos(c.Parent) = k Mod hermanos.Count
                CType(c, RadioButton).Checked = (hermanos.IndexOf(CType(c, RadioButton)) = grupos(c.Parent))
            ElseIf TypeOf c Is NumericUpDown Then
                Dim n = CType(c, NumericUpDown)
                ' Mod binds before +, so this is Minimum + 1 + ((k*7) Mod span), and the result
                ' stays between Minimum + 1 and Maximum. For example, Minimum 0, Maximum 100 and k
                ' = 20 give 140 Mod 100 = 40, so the Value is 41.
                n.Value = n.Minimum + 1 + (k * 7) Mod CInt(Math.Min(n.Maximum - n.Minimum, 200))
            ElseIf c.Name.StartsWith("cmbAisMsg8_") Then
                ' Sources 1 to 23 may be taken once: slot n takes source n, slots 30 and 31 none.
                CType(c, ComboBox).SelectedIndex = CInt(c.Name.Substring(11)) Mod 30
            ElseIf TypeOf c Is ComboBox Then
                ' Picks an index from 1 to Count - 1, never 0. For example, four items and k = 8
                ' give 1 + 8 Mod 3 = 3.
                CType(c, ComboBox).SelectedIndex = 1 + k Mod (CType(c, ComboBox).Items.Count - 1)
            ElseIf TypeOf c Is MaskedTextBox Then
                ' The number of '9' places in the mask decides how many characters of the
                ' five-character string are kept.
                Dim digitos = CType(c, MaskedTextBox).Mask.Count(Function(ch) ch = "9"c)
                ' For example, k = 3 builds "1" & "111" & "5" = "11115", and a mask with four '9's
                ' keeps "1111".
                c.Text = ("1" & ((k * 37) Mod 1000).ToString("000") & "5").Substring(0, digitos)
            ElseIf c.Name.Contains("DNS") Then
                ' A number from 0 to 255, as fits one part of an address.
                c.Text = CStr((k * 13) Mod 256)
            ElseIf c.Name.Contains("CentroControl") Then
                ' A "6" followed by eight digits. For example, k = 2 gives 74, so the text is
                ' "600000074".
                c.Text = "6" & ((k * 37) Mod 100000).ToString("00000000")
            Else
                c.Text = "T" & k
            End If
        Next
    End Sub

    <Fact>
    Public Sub D1_Lee_los_parametros_con_y_sin_descripciones()
        Programa.Conectar()
        Dim f = Programa.Formulario
        ' Mem, Masc and the other members of Programa.Baliza("FARO2") are what the program reads
        ' and writes through the coordinator. The tests set them before a request and check them
        ' after one.
        Programa.Baliza("FARO2").Mem(17) = 33                       ' radio network identifier
        ' Description of analog input 1: fourteen characters from 569.
        Text.Encoding.ASCII.GetBytes("FARO".PadRight(14, ChrW(0))).CopyTo(Programa.Baliza("FARO2").Mem, 569)
        Programa.Baliza("FARO2").Mem(1019) = 80                     ' firmware 80: the program also asks for the visible parameters
        ' A report of 144 bytes with every bit set, so nothing is hidden except where a byte is
        ' changed below.
        Programa.Baliza("FARO2").Masc = Enumerable.Repeat(255, 144).ToArray()
        ' 255 - 64 clears only the bit of value 64 in byte 2.
        Programa.Baliza("FARO2").Masc(2) = 255 - 64                 ' part 0, network mask: its second bit hides the superframe length
        Programa.Responder()
        Programa.Ui(Sub()
                        AbrirConfig(f, False)
                        ' The number typed in its box, over another one shown before.
                        f.nudmmbNumDispositivoRed.Value = 7
                        f.nudmmbNumDispositivoRed.Controls.OfType(Of TextBox)().First().Text = "2"
                        f.btnMMBLeerParametros.PerformClick()
                    End Sub)
        ' Any message here means FARO2 was not reached at number 2.
        Assert.Empty(Programa.Mensajes)
        Programa.Ui(Sub()
                        Assert.Equal("FARO2", f.txtmmbIDFaro.Text)
                        Assert.Equal("2", f.nudmmbNumDispositivoRed.Text)
                        Assert.Equal(33D, f.nudmmbIdentificadorRed.Value)
                        Assert.Equal("MMB02R", f.txtmmbDispositivo.Text)
                        Assert.Equal("80", f.txtmmbFirmware.Text)
                        Assert.Equal("1002", f.txtmmbNumSerie.Text)
                        Assert.Equal("24-6", f.txtmmbFechaFabricacion.Text)
                        ' The cleared bit hides the superframe length, while a setting whose bit
                        ' is still set, such as the radio reset, stays shown.
                        Assert.False(Propio(f.nudmmbLongitudSuperframe))
                        Assert.True(Propio(f.nudmmbResetRadio))
                        ' The description was read without descriptions, so its box stays empty
                        ' even though memory holds "FARO" from 569.
                        Assert.Equal("", f.txtmmbDescripcionAnal1.Text)
                    End Sub)
        ' All bits are set again before the second read. That read also asks for descriptions, so
        ' the superframe length must reappear and the description must arrive.
        Programa.Baliza("FARO2").Masc(2) = 255
        Leer(True)
        Programa.Ui(Sub()
                        Assert.Equal("FARO", f.txtmmbDescripcionAnal1.Text)
                        Assert.True(Propio(f.nudmmbLongitudSuperframe))
                    End Sub)
    End Sub

    <Fact>
    Public Sub D2_Escribe_los_parametros()
        Programa.Conectar()
        Dim f = Programa.Formulario
        Programa.Ui(Sub()
                        AbrirConfig(f, False)
                        ' Rellenar sets every input first. The three lines after it override it,
                        ' so the two checks below have known values.
                        Rellenar(f)
                        f.nudmmbIdentificadorRed.Value = 44
                        f.cmbmmbSignoAnal2FactorB.SelectedItem = "+"
                        f.txtmmbAnal2FactorB.Text = "20222"
                    End Sub)
        Escribir(False)
        ' The network identifier typed as 44 lands in byte 17, where D1 read 33 from.
        Assert.Equal(44, Programa.Baliza("FARO2").Mem(17))
        ' Factor B of analog input 2 in hundredths, three bytes from 1035: 202.22 is 20222.
        Assert.Equal(20222, Programa.Baliza("FARO2").Mem(1035) * 65536 + Programa.Baliza("FARO2").Mem(1036) * 256 + Programa.Baliza("FARO2").Mem(1037))
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub Escribir_y_leer_restaura_cada_control(descripciones As Boolean)
        Programa.Conectar()
        Dim f = Programa.Formulario
        ' Firmware 80 is set before the round trip, so the read also asks for the visible
        ' parameters, as in D1.
        Programa.Baliza("FARO2").Mem(1019) = 80
        Dim antes = Programa.Ui(Function()
                                    AbrirConfig(f, descripciones)
                                    Rellenar(f)
                                    Return Valores(f)
                                End Function)
        ' Write then read on the same beacon. Every setting Rellenar gave a distinct value must
        ' come back unchanged, under both values of descripciones.
        Escribir(descripciones)
        Leer(descripciones)
        Dim despues = Programa.Ui(Function() Valores(f))
        ' Without descriptions the read leaves the description boxes empty.
        Dim distintos = antes.Keys.Where(Function(k) antes(k) <> despues(k) AndAlso (descripciones OrElse Not k.StartsWith("txtmmbDescripcion"))) _
                             .Select(Function(k) k & ": " & antes(k) & " -> " & despues(k)).ToList()
        ' Each difference is listed as name, value before and value after, so a failure names
        ' every control that did not survive.
        Assert.Empty(distintos)
    End Sub

    <Fact>
    Public Sub D3_Guarda_y_abre_un_fichero_mmb()
        Programa.Conectar()
        Dim f = Programa.Formulario
        ' The file in the temp folder is deleted first, so a file left from an earlier run cannot
        ' pass for a new save.
        Dim fichero = Path.Combine(Path.GetTempPath(), "prueba_d3.mmb")
        File.Delete(fichero)
        Dim antes = Programa.Ui(Function()
                                    AbrirConfig(f, True)
                                    Rellenar(f)
                                    Return Valores(f)
                                End Function)
        ' The path is the answer to the save dialog. Text 1072 must appear among the messages that
        ' follow the save.
        Programa.Responder(fichero)
        Programa.Ui(Sub() f.btnGuardarFicheroMMB02.PerformClick())
        Assert.Contains(Programa.Mensajes, Function(m) m.Contains(Programa.Texto(1072)))
        ' Yes answers the question that mnuNuevo raises before it resets the form.
        Programa.Responder(MsgBoxResult.Yes)
        Programa.Ui(Sub()
                        f.mnuNuevo.PerformClick()
                        ' Boxes as the program starts them: Mono's numeric box then skips its next text
                        ' change (re-applying its format puts it back in that state).
                        For Each n In Entradas(f).OfType(Of NumericUpDown)()
                            ' Assigning DecimalPlaces its own value re-applies the format. It
                            ' leaves each numeric box as it is when the program starts, before the
                            ' file is opened.
                            n.DecimalPlaces = n.DecimalPlaces
                        Next
                    End Sub)
        ' The same path answers the open dialog. This time the comparison covers all keys,
        ' descriptions included, because the file was saved with them.
        Programa.Responder(fichero)
        Programa.Ui(Sub() f.btnAbrirFicheroMMB02.PerformClick())
        ' What the file gave is what the settings hold (numbers included), not only what they show.
        Dim despues = Programa.Ui(Function() Valores(f))
        Assert.Empty(antes.Keys.Where(Function(k) antes(k) <> despues(k)).Select(Function(k) k & ": " & antes(k) & " -> " & despues(k)))
        ' Deleted again after the test, so no file is left in the temp folder.
        File.Delete(fichero)
    End Sub

    ' Reads the parameters with this visible-parameters report in the beacon and gives, for each
    ' named control of Config MMB02, whether it shows (its tab pages aside).
    Private Shared Function Informe(mascaras As Integer()) As Dictionary(Of String, Boolean)
        Dim f = Programa.Formulario
        ' Sets firmware 80 before the read, so the program asks for the visible-parameters report
        ' that mascaras fills.
        Programa.Baliza("FARO2").Mem(1019) = 80
        Programa.Baliza("FARO2").Masc = mascaras
        Leer(False)
        ' Unnamed controls and tab pages are skipped. Keys must be unique names for ToDictionary.
        Return Programa.Ui(Function() Programa.Todos(f.tabMMB02).Where(Function(c) c.Name <> "" AndAlso Not TypeOf c Is TabPage) _
                                          .ToDictionary(Function(c) c.Name, Function(c)
                                                                                ' Walks from the control up to tabMMB02. It fails as
                                                                                ' soon as any control on the way has its own flag
                                                                                ' off. Tab pages are passed over, since only one
                                                                                ' page of a tab control is in front at a time.
                                                                                Do Until c Is f.tabMMB02
                                                                                    If Not TypeOf c Is TabPage AndAlso Not Propio(c) Then Return False
                                                                                    c = c.Parent
                                                                                Loop
                                                                                Return True
                                                                            End Function))
    End Function

    <Fact>
    Public Sub Informe_de_parametros_visibles_oculta_solo_los_bits_a_cero()
        Programa.Conectar()
        Dim f = Programa.Formulario
        ' A fixed seed gives the same 144 random bytes on each run, so a failure can be repeated.
        Dim azar As New Random(7)
        Dim m = Enumerable.Range(0, 144).Select(Function(i) azar.Next(256)).ToArray()
        Dim a = Informe(m)
        ' b is the bit-for-bit complement of a. Each bit that is 0 in one report is 1 in the
        ' other.
        Dim b = Informe(m.Select(Function(x) 255 - x).ToArray())
        Dim unos = Informe(Enumerable.Repeat(255, 144).ToArray())
        ' The unit combos are hidden by the form itself and no report shows them.
        Dim nunca = Enumerable.Range(1, 6).Select(Function(i) "cmbmmbUnidadAnal" & i).ToList()
        Dim fallos As New List(Of String)
        ' With every bit set, nothing may be hidden except the six unit combos.
        fallos.AddRange(unos.Keys.Where(Function(k) Not unos(k) AndAlso Not nunca.Contains(k)).Select(Function(k) "oculto con todos los bits a 1: " & k))
        ' A control a report hides shows under the complementary report, and only there.
        fallos.AddRange(a.Keys.Where(Function(k) Not (a(k) AndAlso b(k)) AndAlso a(k) = b(k) AndAlso Not nunca.Contains(k)).Select(Function(k) "oculto con ambos: " & k))
        ' Labels named after a setting (lblmmbX, lblmmbXSeg...) come and go with it.
        Dim nombres = Programa.Ui(Function() Programa.Todos(f.tabMMB02).Where(Function(c) TypeOf c Is Label).Select(Function(c) c.Name).ToList())
        ' The pattern takes three-letter prefixes such as txt, cmb and nud followed by mmb, plus
        ' chkmmb. The prefix is then swapped for lbl to find the matching labels.
        For Each k In a.Keys.Where(Function(n) n Like "[tcn][xmu][tbd]mmb*" OrElse n Like "chkmmb*")
            ' The character after the setting's name must not be a digit. For example,
            ' lblmmbAnal10 is not taken as a label of txtmmbAnal1, while lblmmbAnal1Seg is.
            For Each l In nombres.Where(Function(n) n.StartsWith("lbl" & k.Substring(3)) AndAlso (n.Length = k.Length OrElse Not Char.IsDigit(n(k.Length))))
                If a(k) <> a(l) OrElse b(k) <> b(l) Then fallos.Add("etiqueta " & l & " no sigue a " & k)
            Next
        Next
        Assert.Empty(fallos)
    End Sub

    Private Shared Sub PedirEstado(boton As Func(Of Transceiver.frmMain, Button))
        Dim f = Programa.Formulario
        Programa.Responder()
        Programa.Ui(Sub()
                        ' The Estado MMB02 tab is brought to the front and the RS232 link is
                        ' turned off. The request then goes over the coordinator to the name and
                        ' number typed.
                        f.TabControlPrincipal.SelectedTab = f.tabEstadoMMB02
                        f.chkmmbEstadoConexionRS232.Checked = False
                        f.txtMMBEstadoNombre.Text = "FARO2"
                        f.txtMMBEstadoNumero.Text = "2"
                        boton(f).PerformClick()
                    End Sub)
        Assert.Empty(Programa.Mensajes)
    End Sub

    Private Shared Function Fila(f As Transceiver.frmMain, numero As String) As DataGridViewRow
        ' Matches on the colNum cell as text and returns Nothing when no row has that number. D7
        ' and D8 rely on that Nothing to check that a row was removed.
        Return f.dgvMMBEstado.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) CStr(r.Cells("colNum").Value) = numero)
    End Function

    <Fact>
    Public Sub D4_Estado_de_la_baliza_y_en_memoria()
        Programa.Conectar()
        Dim f = Programa.Formulario
        Try
            ' The voltage is set before the request. The Finally block puts back 12.6, which other
            ' tests of the same collection expect.
            Programa.Baliza("FARO2").Tension = 12.6
            PedirEstado(Function(x) x.btnVerEstadoBaliza_MMB02)
            Programa.Ui(Sub()
                            Assert.Equal("12.60 V", f.txtMMBEstadoTension.Text)
                            Assert.Equal("8", f.txtMMBEstadoNumSatelites.Text)
                            Assert.StartsWith("43º ", f.txtMMBEstadoLatitud.Text)
                            Assert.Contains("FARO2  -  2", f.cmbMMBEstadoRegistroBalizas.Items.Cast(Of String)())
                            Dim r = Fila(f, "2")
                            Assert.Equal("FARO2", r.Cells("colNombre").Value)
                            ' In the row, columns 8 to 36 hold the alarms and 37 to 47 the states,
                            ' so 48 is the voltage.
                            Assert.Equal("12.60 V", r.Cells(48).Value)
                            ' The six columns after the voltage show the analog inputs, under their names.
                            Assert.Equal(f.cmbmmbCorrienteBaliza.Items(1), f.dgvMMBEstado.Columns(49).HeaderText)
                        End Sub)
            Programa.Baliza("FARO2").Tension = 11.5
            ' Automatic update is turned on, and it must still be on after a request for the
            ' status in memory. It is then turned off, so it does not go on refreshing in later
            ' steps.
            Programa.Ui(Sub() f.chkmmbEstadoActualizacionAuto.Checked = True)
            PedirEstado(Function(x) x.btnVerEstadoMemoriaBal_MMB02)
            Programa.Ui(Sub()
                            Assert.Equal("11.50 V", f.txtMMBEstadoTension.Text)
                            Assert.True(f.chkmmbEstadoActualizacionAuto.Checked)
                            f.chkmmbEstadoActualizacionAuto.Checked = False
                        End Sub)
            ' Picking the beacon in the registry combo asks for its status.
            Programa.Baliza("FARO2").Tension = 13.1
            Programa.Ui(Sub()
                            f.cmbMMBEstadoRegistroBalizas.SelectedItem = "FARO2  -  2"
                            ' Setting SelectedItem does not close a drop-down. OnDropDownClosed is
                            ' raised by reflection, since the form asks for the status when the
                            ' drop-down closes.
                            GetType(ComboBox).GetMethod("OnDropDownClosed", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
                                .Invoke(f.cmbMMBEstadoRegistroBalizas, {EventArgs.Empty})
                        End Sub)
            Programa.Ui(Sub() Assert.Equal("13.10 V", f.txtMMBEstadoTension.Text))
            ' Refresh from the Telemandos tab.
            Programa.Baliza("FARO2").Tension = 12.2
            Programa.Ui(Sub()
                            f.TabControlPrincipal.SelectedTab = f.tabTelemando
                            f.txtTelmmbNombre.Text = "FARO2"
                            f.txtTelmmbNumeroBaliza.Text = "2"
                            f.btnRefrescarEstadoTelemando.PerformClick()
                            ' The refresh from Telemandos writes its result to the box on the
                            ' Estado MMB02 tab, which is checked here.
                            Assert.Equal("12.20 V", f.txtMMBEstadoTension.Text)
                        End Sub)
        Finally
            Programa.Baliza("FARO2").Tension = 12.6
        End Try
    End Sub

    <Fact>
    Public Sub Trama_de_estado_pone_iconos_y_fila()
        Programa.Conectar()
        Dim f = Programa.Formulario
        ' Twenty-nine alarm flags and eleven state flags, one character each. Each test asserts
        ' what a '1' or a '0' in each place turns into.
        Dim alarmas = "11001010011100010110010011010"
        Dim estado = "10100100010"
        Try
            Programa.Baliza("FARO2").Alarmas = alarmas
            Programa.Baliza("FARO2").Estado = estado
            PedirEstado(Function(x) x.btnVerEstadoBaliza_MMB02)
            Programa.Ui(Sub()
                            Dim imagen = Function(n As String) CType(Programa.Control(n), PictureBox).Image
                            Dim r = Fila(f, "2")
                            For i = 0 To 28
                                Dim rojo = alarmas(i) = "1"c
                                ' On the Estado tab an alarm is red or green, but in the grid it
                                ' is red or grey. So a '0' gives a different image in each of the
                                ' two places.
                                Assert.Same(If(rojo, f.pboxIconoRojo, f.pboxIconoVerde).Image, imagen("picMMBAlarma" & (i + 1)))
                                Assert.Same(If(rojo, f.pboxIconoRojo, f.pboxIconoGris).Image, r.Cells(8 + i).Value)
                            Next
                            ' State 11 (night) is lit by a 0.
                            For i = 0 To 10
                                ' The Xor inverts only the last flag. With estado(10) = '0',
                                ' picture 11 is yellow, while a '0' anywhere else gives grey.
                                Dim amarillo = (estado(i) = "1"c) Xor (i = 10)
                                Dim esperado = If(amarillo, f.pboxIconoAmarillo, f.pboxIconoGris).Image
                                Assert.Same(esperado, imagen("picMMBEstado" & (i + 1)))
                                Assert.Same(esperado, imagen("picMMBTelEstado" & (i + 1)))
                            Next
                            ' The grid's state columns: outputs S1-S4, S5-S9, the power output, night.
                            Dim orden = {0, 1, 2, 3, 5, 6, 7, 8, 9, 4, 10}
                            For j = 0 To 10
                                Dim amarillo = (estado(orden(j)) = "1"c) Xor (j = 10)
                                Assert.Same(If(amarillo, f.pboxIconoAmarillo, f.pboxIconoGris).Image, r.Cells(37 + j).Value)
                            Next
                            ' A status answer that was received sets the communications icon to
                            ' the activated image.
                            Assert.Same(f.picActivado.Image, f.pboxmmbEstadoComunicaciones.Image)
                        End Sub)
        Finally
            ' Resets to no alarms and a state string starting with '1', which the other tests
            ' read.
            Programa.Baliza("FARO2").Alarmas = New String("0"c, 29)
            Programa.Baliza("FARO2").Estado = "1" & New String("0"c, 10)
        End Try
    End Sub

    <Fact>
    Public Sub D5_Mensajes_AIS_6_8_y_21()
        Dim f = Programa.Formulario
        ' Connecting and asking for the status clear the Estado MMB02 tab first.
        Programa.Conectar()
        PedirEstado(Function(x) x.btnVerEstadoBaliza_MMB02)
        ' Three bytes from 324 for the AIS message tables. The expected rows below follow from
        ' them: 491 = 1*256 + 235, and 7 is byte 326.
        Programa.Baliza("FARO2").Mem(324) = 1 : Programa.Baliza("FARO2").Mem(325) = 235 : Programa.Baliza("FARO2").Mem(326) = 7
        For Each pagina In {"6", "8", "21"}
            Programa.Responder()
            Programa.Ui(Sub()
                            ' Each AIS page is put in front before its own button is clicked. Each
                            ' request must raise no message.
                            f.tabmmbMensajesAISestado.SelectedTab = CType(Programa.Control("TabInfoMensaje" & pagina), TabPage)
                            CType(Programa.Control("btnmmbEstadoMsgAis" & pagina), Button).PerformClick()
                        End Sub)
            Assert.Empty(Programa.Mensajes)
        Next
        Programa.Ui(Sub()
                        Assert.Equal(18, f.dgvmmbEstadoMensaje6.Rows.Count)
                        Assert.Equal("491", f.dgvmmbEstadoMensaje6.Item("Colmsg6Valor", 0).Value)
                        Assert.Equal("7", f.dgvmmbEstadoMensaje6.Item("Colmsg6Valor", 1).Value)
                        ' 12.60 is the beacon's voltage, left at 12.6 by the other tests.
                        Assert.Equal("12.60", f.dgvmmbEstadoMensaje6.Item("Colmsg6Valor", 2).Value)
                        Assert.Equal(39, f.dgvmmbEstadoMensaje8.Rows.Count)
                        Assert.Equal("-3.8200", f.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 2).Value)
                        Assert.Equal("43.4800", f.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 3).Value)
                        Assert.Equal("FARO2", f.dgvmmbEstadoMensaje21.Item("Colmsg21Valor", 0).Value)
                        Assert.Equal("43.4800", f.dgvmmbEstadoMensaje21.Item("Colmsg21Valor", 3).Value)
                    End Sub)
    End Sub

    <Fact>
    Public Sub D6_Telemando_MMB02()
        Programa.Conectar()
        Dim f = Programa.Formulario
        Programa.Responder()
        Programa.Ui(Sub()
                        f.TabControlPrincipal.SelectedTab = f.tabTelemando
                        f.txtTelmmbNombre.Text = "FARO2"
                        f.txtTelmmbNumeroBaliza.Text = "2"
                        ' Index 1 of the destination combo shows the on/off group. The test
                        ' asserts that before using it.
                        f.cmbmmbTelemandoDestino.SelectedIndex = 1
                        Assert.True(f.gboxmmbTelemandoOnOff.Visible)
                        f.rbnmmbTelemando_ON.Checked = True
                        f.btnTelemandoEnviar_MMB02.PerformClick()
                        ' After sending, the ON choice is cleared. The message with text 1040 is
                        ' checked outside the Ui call, once the click has returned.
                        Assert.False(f.rbnmmbTelemando_ON.Checked)
                    End Sub)
        Assert.Contains(Programa.Mensajes, Function(m) m.Contains(Programa.Texto(1040)))
    End Sub

    ' A beacon of this test's own, in the coordinator's registry.
    Private Shared Function BalizaPropia(nombre As String, numero As Integer) As DeviceStub.Baliza
        Dim b As New DeviceStub.Baliza("MMB02", nombre, numero)
        ' The new beacon is added to the coordinator's list. Callers remove it in a Finally block,
        ' so other tests never meet it.
        Programa.Equipo.Balizas.Add(b)
        Return b
    End Function

    <Fact>
    Public Sub D7_Cambia_el_numero_de_red()
        Programa.Conectar()
        Dim f = Programa.Formulario
        Dim b = BalizaPropia("FAROSIETE", 41)
        Try
            ' Asking for this beacon's status first gives it a row 41 in the summary grid, which
            ' the change below selects.
            Programa.Responder()
            Programa.Ui(Sub()
                            f.TabControlPrincipal.SelectedTab = f.tabEstadoMMB02
                            f.txtMMBEstadoNombre.Text = "FAROSIETE"
                            f.txtMMBEstadoNumero.Text = "41"
                            f.btnVerEstadoBaliza_MMB02.PerformClick()
                        End Sub)
            ' Cluster, new number, coordinator.
            Programa.Responder("1", "42", "3")
            Programa.Ui(Sub()
                            f.TabControlPrincipal.SelectedTab = f.tabResumenMMB02
                            f.dgvMMBEstado.CurrentCell = Fila(f, "41").Cells(0)
                            f.btn_CambioNumRed_MMb02.PerformClick()
                            ' The row under the old number is gone right after the click. The
                            ' message with text 1043 names 41, and the beacon now answers to 42.
                            Assert.Null(Fila(f, "41"))
                        End Sub)
            Assert.Contains(Programa.Mensajes, Function(m) m.Contains(Programa.Texto(1043) & "41"))
            Assert.Equal(42, b.Numero)
        Finally
            Programa.Equipo.Balizas.Remove(b)
        End Try
    End Sub

    <Fact>
    Public Sub D8_Interroga_y_borra_del_registro()
        Programa.Conectar()
        Dim f = Programa.Formulario
        Dim b = BalizaPropia("FAROOCHO", 43)
        Try
            Programa.Responder()
            Programa.Ui(Sub()
                            f.TabControlPrincipal.SelectedTab = f.tabEstadoMMB02
                            f.btnmmbEstadoInterrogacion.PerformClick()
                            ' The interrogation brings in both the test's own beacon and FARO2.
                            Assert.NotNull(Fila(f, "43"))
                            Assert.NotNull(Fila(f, "2"))
                            f.TabControlPrincipal.SelectedTab = f.tabResumenMMB02
                            ' The number to remove is taken from nudmmbAeliminar, not from the
                            ' selected row.
                            f.nudmmbAeliminar.Value = 43
                            f.btnGridEstadoMMB_EliminarRegistro.PerformClick()
                            Assert.Null(Fila(f, "43"))
                            Assert.DoesNotContain("FAROOCHO  -  43", f.cmbMMBEstadoRegistroBalizas.Items.Cast(Of String)())
                        End Sub)
            ' Removal reaches the coordinator too, not only the grid and the combo.
            Assert.False(b.EnRegistro)
        Finally
            Programa.Equipo.Balizas.Remove(b)
        End Try
    End Sub

    <Fact>
    Public Sub D9_Envia_tramas_de_prueba()
        Programa.Conectar()
        Dim f = Programa.Formulario
        ' Bytes 300 and 301 are kept so the Finally block can put them back.
        Dim antes = {Programa.Baliza("FARO2").Mem(300), Programa.Baliza("FARO2").Mem(301)}
        Try
            ' Name and number 666 on Telemandos show the test panel of Configuración.
            Programa.Ui(Sub()
                            f.TabControlPrincipal.SelectedTab = f.tabTelemando
                            ' "666" as both name and number on Telemandos toggles the test panel.
                            ' It is sent again in Finally, where the panel must be hidden once
                            ' more.
                            f.txtTelmmbNombre.Text = "666"
                            f.txtTelmmbNumeroBaliza.Text = "666"
                            f.btnTelemandoEnviar_MMB02.PerformClick()
                            f.TabControlPrincipal.SelectedTab = f.tabConfiguracion
                            Assert.True(f.pnlDebug.Visible)
                            ' Two lines as typed with Enter in the box (LF alone under Mono).
                            f.txtTramasdePruebas.Text = "$MTUPC,03,FARO2,2,300,1,77" & vbLf & "$MTUPC,03,FARO2,2,301,1,78"
                            f.btnEnviarTramasIndividuales.PerformClick()
                        End Sub)
            ' The frames are polled every 50 ms for up to five seconds. If the time runs out, the
            ' asserts below fail with the values actually held.
            Dim limite = Now.AddSeconds(5)
            Do Until (Programa.Baliza("FARO2").Mem(300) = 77 AndAlso Programa.Baliza("FARO2").Mem(301) = 78) OrElse Now > limite
                Thread.Sleep(50)
            Loop
            Assert.Equal(77, Programa.Baliza("FARO2").Mem(300))
            Assert.Equal(78, Programa.Baliza("FARO2").Mem(301))
        Finally
            Programa.Baliza("FARO2").Mem(300) = antes(0) : Programa.Baliza("FARO2").Mem(301) = antes(1)
            Programa.Ui(Sub()
                            f.TabControlPrincipal.SelectedTab = f.tabTelemando
                            f.txtTelmmbNombre.Text = "666"
                            f.txtTelmmbNumeroBaliza.Text = "666"
                            f.btnTelemandoEnviar_MMB02.PerformClick()
                            f.TabControlPrincipal.SelectedTab = f.tabConfiguracion
                            Assert.False(f.pnlDebug.Visible)
                        End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub D10_Reglas_del_formulario()
        Programa.Conectar()
        Dim f = Programa.Formulario
        Programa.Ui(Sub()
                        f.TabControlPrincipal.SelectedTab = f.tabMMB02
                        ' Autoband and the single bands exclude each other.
                        f.chkmmbAutobanda1.Checked = False
                        f.chkmmbGSM900_1.Checked = True
                        ' Checking Autobanda clears a single band that was checked. Checking a
                        ' single band afterwards clears Autobanda, in both directions.
                        f.chkmmbAutobanda1.Checked = True
                        Assert.False(f.chkmmbGSM900_1.Checked)
                        f.chkmmbGSM850_1.Checked = True
                        Assert.False(f.chkmmbAutobanda1.Checked)
                        ' A LAN device takes the GSM 1 settings out of use.
                        f.chkmmbDispositivosLAN.Checked = True
                        ' Every direct child of the GSM 1 page is disabled with a LAN device and
                        ' enabled again without one.
                        Assert.True(f.tabMMB02_Gsm1.Controls.Cast(Of Control)().All(Function(c) Not c.Enabled))
                        f.chkmmbDispositivosLAN.Checked = False
                        Assert.True(f.tabMMB02_Gsm1.Controls.Cast(Of Control)().All(Function(c) c.Enabled))
                        ' A "pulsante" input has a minimum.
                        f.chkPulsanteEntradaAnal3.Checked = True
                        ' The minimum box is enabled only while the pulsante option of the same
                        ' input is checked.
                        Assert.True(f.txtmmbMinimaAnal3.Enabled)
                        f.chkPulsanteEntradaAnal3.Checked = False
                        Assert.False(f.txtmmbMinimaAnal3.Enabled)
                        ' The alarm label of an analog input names a voltage or a current.
                        f.rbnmmbEntradaAnal2_Corriente.Checked = True
                        Assert.Equal(Programa.Texto(380), f.lbl_Alarma_A2.Text)
                        f.rbnmmbEntradaAnal2_Tension.Checked = True
                        Assert.Equal(Programa.Texto(73), f.lbl_Alarma_A2.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Fuente_AIS8_repetida_rechazada()
        Programa.Conectar()
        Dim f = Programa.Formulario
        Programa.Responder()
        Programa.Ui(Sub()
                        f.TabControlPrincipal.SelectedTab = f.tabMMB02
                        ' All slots start at index 0, so no source is taken when the test begins.
                        For Each c In Programa.Todos(f.tabMMB02).OfType(Of ComboBox)().Where(Function(x) x.Name.StartsWith("cmbAisMsg8_"))
                            c.SelectedIndex = 0
                        Next
                        f.cmbAisMsg8_1.SelectedIndex = 5
                        f.cmbAisMsg8_2.SelectedIndex = 5
                        ' Slot 2 is put back to 0, since slot 1 already takes source 5, and slot 1
                        ' keeps it.
                        Assert.Equal(0, f.cmbAisMsg8_2.SelectedIndex)
                        Assert.Equal(5, f.cmbAisMsg8_1.SelectedIndex)
                        ' Sources from 24 up may feed several slots.
                        f.cmbAisMsg8_3.SelectedIndex = 24
                        f.cmbAisMsg8_4.SelectedIndex = 24
                        ' Index 24 is accepted in a second slot, so it raises no message.
                        Assert.Equal(24, f.cmbAisMsg8_4.SelectedIndex)
                    End Sub)
        ' Only the refused repeat gives a message. It holds text 1020 followed by the Tag of slot
        ' 1, the slot that already has the source.
        Assert.Equal(1, Programa.Mensajes.Count)
        Assert.Contains(Programa.Texto(1020) & " " & CStr(f.cmbAisMsg8_1.Tag), Programa.Mensajes(0))
    End Sub

End Class
