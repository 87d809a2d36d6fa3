''' <summary>
''' Reads and writes the device configuration over a comma-separated text protocol and shows it on
''' the main form. MTU400_LeerMemoria and MTU400_EscribirMemoriaMTU400 each build an array of
''' "$MTUPC" frames, clear the shared reply variable for their frame type, and pass the array to
''' MTU400_Enviar_VectorTramasYProcesarRespuesta. That routine sends each frame and keeps polling
''' MTU400_ComprobarRespuestaTrama until a matching reply arrives, the timeout passes or the abort
''' flag is set. Read replies (type 02) go to MTU400_ProcesarConfirmacionLectura, which fills the
''' form controls. Writes (type 03) only check the acknowledgement field of the reply.
''' </summary>
Module Mod_MTU400

    ''' <summary>
    ''' These are the values of mvarTipo_Conexion. The read and write entry points return early with
    ''' a message when it equals CONEX_TCP.
    ''' </summary>
    Public Const CONEX_COM As Byte = 0
    Public Const CONEX_TCP As Byte = 1

    ''' <summary>
    ''' Requests three parameter blocks. Each frame has type 02 in field 1, empty fields 2 and 3,
    ''' and the block number (23, 64 or 249) in field 4. Its last field holds the value that
    ''' MTU400_ProcesarConfirmacionLectura later requires in field 5 of the reply.
    ''' </summary>
    Public Sub MTU400_LeerMemoria()

        Try

            If mvarTipo_Conexion = CONEX_TCP Then
                MsgBox(mvarCadenasRecursos(1074), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                Exit Sub
            End If

            ' Both stay empty, so each frame has two empty fields after the type, as in
            ' "$MTUPC,02,,,23,41". The field positions used when parsing replies count these empty
            ' fields.
            Dim Baliza As String = ""
            Dim Torre As String = ""

            Call Borrar_Formulario(frmMain.tabMTU400)

            Dim VectorTramas(2) As String

            VectorTramas(0) = "$MTUPC,02," & Baliza & "," & Torre & ",23,41"

            VectorTramas(1) = "$MTUPC,02," & Baliza & "," & Torre & ",64,29"

            VectorTramas(2) = "$MTUPC,02," & Baliza & "," & Torre & ",249,7"

            ' Cleared before sending so that a reply left over from an earlier read cannot be
            ' matched against the first frame.
            TramaMTU400_RespuestaLecturaParametro = ""
            Call MTU400_Enviar_VectorTramasYProcesarRespuesta(VectorTramas, "02")

        Catch ex As Exception
            ' Hides the progress bar so the form does not stay in its busy state after a failure.
            MsgBox("34 Error: " & Err().Description, MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly)
            Call MostrarBarraProgreso(False)
        End Try

    End Sub



    ''' <summary>
    ''' Sends each frame in turn and waits for its reply. Each frame gets up to nudMaxReintentos
    ''' attempts, and each attempt waits nudTimeOutCable milliseconds. TipoTrama (2 for reads, 3 for
    ''' writes) selects which shared reply variable MTU400_ComprobarRespuestaTrama inspects. At the
    ''' end it reports how many frames never got a valid reply.
    ''' </summary>
    Public Sub MTU400_Enviar_VectorTramasYProcesarRespuesta(ByVal VectorTramasMTU400() As String, ByVal TipoTrama As Integer)

        Try

            Dim TimeOutMensaje As Long = 0
            Dim TimeOutMensaje_s As String = ""
            Dim MaxReintentos As Integer = 0
            Dim CountReintentos As Integer = 0
            Dim FinalizadoOK As Boolean = False
            Dim i As Integer

            ' Counts frames whose final permitted attempt timed out. A frame answered on any
            ' earlier attempt is not counted.
            Dim NumerodeTramasSinRespuesta As Integer = 0

            ' Timeout and retry count are read once per call, so changing them on the form during
            ' a send has no effect until the next call.
            TimeOutMensaje = CLng(frmMain.nudTimeOutCable.Value)

            MaxReintentos = CInt(frmMain.nudMaxReintentos.Value)

            Call MostrarBarraProgreso(True)

            For i = 0 To VectorTramasMTU400.Length - 1

                CountReintentos = 0
                ' If MaxReintentos is 0 this loop never runs and no frame is sent.
                For CountReintentos = 0 To MaxReintentos - 1

                    ' An empty entry is skipped: it is not sent and not counted as unanswered.
                    If VectorTramasMTU400(i).Length = 0 Then
                        Exit For
                    End If

                    frmMain.EnviarTrama(VectorTramasMTU400(i))

                    'Comprobar respuesta
                    FinalizadoOK = False
                    ' Shows frame and attempt as current\total. For example, the second of three
                    ' frames on its third of five attempts gives 2\3 and 3\5 around the two
                    ' resource strings.
                    frmMain.lblTextoProgreso.Text = mvarCadenasRecursos(1032) & CStr(i + 1) & "\" & CStr(VectorTramasMTU400.Length) & mvarCadenasRecursos(1033) & CStr(CountReintentos + 1) & "\" & CStr(MaxReintentos)
                    Dim HoraMenosTiempoMaximo As Date = Now
                    HoraMenosTiempoMaximo = HoraMenosTiempoMaximo.AddMilliseconds(TimeOutMensaje)
                    ' The deadline is kept as a fixed-width string ordered from year down to
                    ' milliseconds, so comparing two such strings as text gives the same order as
                    ' comparing the times. With a 2000 ms timeout started at 10:00:00.500, the
                    ' deadline string ends in 10:00:02.500.
                    TimeOutMensaje_s = HoraMenosTiempoMaximo.ToString("yyyy/MM/dd HH:mm:ss.fff")

                    Do Until FinalizadoOK = True

                        ' Lets queued UI messages run while polling. This is what allows the
                        ' shared reply variables and mvarAbortarProcesoActualBP to change during
                        ' this loop.
                        My.Application.DoEvents()

                        If mvarAbortarProcesoActualBP = True Then
                            ' The label abortar sits just after the outer Next, so an abort leaves
                            ' both loops and no further frame is sent.
                            GoTo abortar
                        End If

                        ' A match ends all attempts for this frame: parar sits just before the
                        ' outer Next, so control moves on to the next frame.
                        If MTU400_ComprobarRespuestaTrama(VectorTramasMTU400(i), TipoTrama) = True Then
                            FinalizadoOK = True
                            GoTo parar
                        End If

                        ' A timed-out attempt only ends this Do loop, and the retry loop then
                        ' resends the same frame. Only a timeout on the final attempt counts the
                        ' frame as unanswered.
                        If Now.ToString("yyyy/MM/dd HH:mm:ss.fff") > TimeOutMensaje_s And FinalizadoOK = False Then
                            frmMain.Logear("", " - Timeout superado a la espera de respuesta -", Color.Red)
                            FinalizadoOK = True
                            If CountReintentos = MaxReintentos - 1 Then
                                NumerodeTramasSinRespuesta = NumerodeTramasSinRespuesta + 1
                            End If
                        End If

                    Loop

                Next

parar:

            Next

abortar:

            ' Reached after the last frame or on abort. On abort, the unanswered count only
            ' includes frames that were already given up.
            Call MostrarBarraProgreso(False)

            If NumerodeTramasSinRespuesta > 0 Then
                MsgBox(mvarCadenasRecursos(1034) & vbCrLf & mvarCadenasRecursos(1035) & NumerodeTramasSinRespuesta & vbCrLf & mvarCadenasRecursos(1036), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            Call MostrarBarraProgreso(False)
            MsgBox("95 Error: " & Err().Description & Err().Description, MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly)
        End Try

    End Sub

    ''' <summary>
    ''' Decides whether the stored reply answers the frame Trama by comparing field 4 of the sent
    ''' frame with field 4 of the reply. For reads, a match clears the reply and returns the result
    ''' of parsing it. For writes, a match returns True only when field 6 of the reply is 1. A parse
    ''' error, or a TipoTrama other than 2 or 3, gives False.
    ''' </summary>
    Private Function MTU400_ComprobarRespuestaTrama(ByVal Trama As String, ByVal TipoTrama As Integer) As Boolean

        Try

            If Trama.Length = 0 Then Return False

            'Variables para procesar la trama de entrada
            Trama = Trama.Replace(",,", ", ,")
            ' Two passes are needed because Replace does not rescan its own output: ",,," becomes
            ' ", ,," after the first pass and ", , ," after the second. Field indices stay the
            ' same; only empty fields become a space.
            Trama = Trama.Replace(",,", ", ,")
            Dim Trama_Split() As String = Trama.Split(",")

            ' TipoTrama is an Integer, so the string cases "02" and "03" are converted and match 2
            ' and 3.
            Select Case TipoTrama

                Case "02"
                    ' An empty value means no reply has been stored since the variable was last
                    ' cleared, so the caller keeps polling.
                    If TramaMTU400_RespuestaLecturaParametro.Length = 0 Then
                        Return False
                    End If
                    'Comparar el tipo de parámetro
                    Dim tipoparamsol As Integer = CInt(Trama_Split(4))
                    Dim temp = TramaMTU400_RespuestaLecturaParametro
                    Dim Vector() As String = temp.Split(",")
                    Dim tipoparamrecibido As Integer = CInt(Vector(4))
                    ' When the block numbers differ, the reply is left in place and False is
                    ' returned, so it is checked again on the next poll.
                    If tipoparamsol = tipoparamrecibido Then
                        'Respuesta recibida
                        frmMain.lblTextoProgreso.Text = mvarCadenasRecursos(1039)
                        ' Cleared before parsing so the same reply cannot be consumed by the next
                        ' frame. If parsing then fails, the caller waits for a new reply.
                        TramaMTU400_RespuestaLecturaParametro = ""
                        Dim ProcesadoOK As Boolean = MTU400_ProcesarConfirmacionLectura(temp)
                        Return ProcesadoOK
                    End If
                    Return False

                Case "03"

                    Dim TipoParametroISolicitado As Integer = CInt(Trama_Split(4))

                    If TramaMTU400_RespuestaEscrituraParametro.Length = 0 Then
                        'No hay respuesta
                        Return False
                    End If

                    Dim Trama_Split2() As String = TramaMTU400_RespuestaEscrituraParametro.Split(",")

                    ' In the acknowledgement, field 4 names the block written and field 6 carries
                    ' the result; only 1 counts as accepted.
                    Dim TipoParametroRecibido As Integer = CInt(Trama_Split2(4))

                    If TipoParametroISolicitado = TipoParametroRecibido Then
                        frmMain.lblTextoProgreso.Text = mvarCadenasRecursos(1039)
                        If CInt(Trama_Split2(6)) = 1 Then
                            ' Only an accepted acknowledgement is cleared. A refused one stays
                            ' stored and is rechecked on each poll until the attempt times out.
                            TramaMTU400_RespuestaEscrituraParametro = ""
                            Return True
                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If

            End Select

        Catch ex As Exception
            Return False
        End Try

        ' Reached only for a TipoTrama other than 2 or 3; Nothing converts to False in a Boolean
        ' function.
        Return Nothing

    End Function

    ''' <summary>
    ''' Parses a read reply and fills the form. Fields are counted after splitting on commas: 4 is
    ''' the block number, 5 must equal the value sent in the request's last field, and data starts
    ''' at 6. Returns False when field 5 differs or any conversion throws. Returns True for the
    ''' three known blocks and for any other block number. It is declared without a return type, so
    ''' it returns an Object holding a Boolean.
    ''' </summary>
    Public Function MTU400_ProcesarConfirmacionLectura(tramaIn As String)

        Try

            Dim Vector() As String = tramaIn.Split(",")

            ' Long, so that the four-byte value in block 64 can be assembled without overflow.
            Dim ValorInteger As Long

            Dim TipoParametro As Integer = CInt(Vector(4))

            Select Case TipoParametro

                Case 23

                    If CInt(Vector(5)) <> 41 Then
                        Return False ' No llego la respuesta
                    End If

                    'Tensión alarma baterias bajas
                    ValorInteger = CInt(Vector(6)) * 256 + CInt(Vector(7))
                    ' Each two-byte value arrives high byte first: fields 3 and 232 give 3*256+232
                    ' = 1000 before ConvertirEnteroDecimal formats it. The other pairs in this
                    ' block and in block 64 use the same order.
                    frmMain.txtmtu400TensionAlarmaBateriaBaja.Text = ConvertirEnteroDecimal(CInt(ValorInteger), 2, 2)

                    'Máxima intensidad de baliza
                    ValorInteger = CInt(Vector(8)) * 256 + CInt(Vector(9))
                    frmMain.txtmtu400MaxCorrienteBaliza.Text = ConvertirEnteroDecimal(CInt(ValorInteger), 2, 2)

                    'Minima corriente en buen funcionamiento nocturna 
                    ValorInteger = CInt(Vector(10)) * 256 + CInt(Vector(11))
                    frmMain.txtmtu400CbuenFuncNoche.Text = ConvertirEnteroDecimal(CInt(ValorInteger), 2, 2)

                    'Min corriente de deteccion
                    ValorInteger = CInt(Vector(12)) * 256 + CInt(Vector(13))
                    frmMain.txtmtu400MinCorrienteDeteccion.Text = ConvertirEnteroDecimal(CInt(ValorInteger), 2, 2)

                    'Tiempo deteccion dia
                    frmMain.nudmtu400TmpDeteccionDia.Value = CInt(Vector(14))

                    'Máxima temperatura
                    frmMain.nudmtu400MaxTemp.Value = CInt(Vector(15))

                    'Umbral RPM
                    frmMain.txtmtu400RPM.Text = ConvertirEnteroDecimal(CInt(Vector(25)), 2, 1)

                    ' Fields 16 to 24 are empty in this block, so Umbral RPM is the single field
                    ' 25 (not a high/low pair) and the input byte is field 26.
                    Dim ByteBin As String = IntegerToBinaryString(CInt(Vector(26)))

                    ' Each external input uses one character of the binary string: positions 7, 6,
                    ' 5 and 4 for inputs 1 to 4. This is the same order in which
                    ' MTU400_EscribirMemoriaMTU400 builds the string from its right end. A 0
                    ' checks the NormAbto button and a 1 checks the NormCdo button.
                    If CharAt(ByteBin, 7) = "0" Then
                        frmMain.rbmtu400NormAbtoEx1.Checked = True
                    End If
                    If CharAt(ByteBin, 7) = "1" Then
                        frmMain.rbmtu400NormCdoEx1.Checked = True
                    End If
                    If CharAt(ByteBin, 6) = "0" Then
                        frmMain.rbmtu400NormAbtoEx2.Checked = True
                    End If
                    If CharAt(ByteBin, 6) = "1" Then
                        frmMain.rbmtu400NormCdoEx2.Checked = True
                    End If
                    If CharAt(ByteBin, 5) = "0" Then
                        frmMain.rbmtu400NormAbtoEx3.Checked = True
                    End If
                    If CharAt(ByteBin, 5) = "1" Then
                        frmMain.rbmtu400NormCdoEx3.Checked = True
                    End If
                    If CharAt(ByteBin, 4) = "0" Then
                        frmMain.rbmtu400NormAbtoEx4.Checked = True
                    End If
                    If CharAt(ByteBin, 4) = "1" Then
                        frmMain.rbmtu400NormCdoEx4.Checked = True
                    End If

                    'Factor de conversion de la corriente a Amperios.
                    ValorInteger = CInt(Vector(38)) * 256 + CInt(Vector(39))
                    ' Fields 27 to 37 are empty, so this pair is fields 38 and 39. The index that
                    ' follows is field 46, after six more empty fields.
                    frmMain.nudmtu400ConvCorrienteBaliza.Value = ValorInteger

                    'Fondo de escala de la medida de la corriente proveniente de un panel solar
                    frmMain.cmbmtu400FondoEscalaCorrientepsolar.SelectedIndex = CInt(Vector(46))

                    Return True

                Case 64

                    If CInt(Vector(5)) <> 29 Then
                        Return False ' No llego la respuesta
                    End If

                    'Tipo de sensor
                    If CInt(Vector(6)) = 0 Then
                        ' A sensor-type value other than 0 or 1 leaves both buttons as they were.
                        frmMain.rbmtu400SensorGiro.Checked = True
                    End If
                    If CInt(Vector(6)) = 1 Then
                        frmMain.rbmtu400EntradaEx4.Checked = True
                    End If

                    'Tiempo de activación de la entrada exterior 1
                    ValorInteger = CInt(Vector(7)) * 256 + CInt(Vector(8))
                    frmMain.txtmtu400TmpActEntradaExterna1.Text = ConvertirEnteroDecimal(CInt(ValorInteger), 3, 1)

                    'Tiempo de activación de la entrada exterior 2
                    ValorInteger = CInt(Vector(9)) * 256 + CInt(Vector(10))
                    frmMain.txtmtu400TmpActEntradaExterna2.Text = ConvertirEnteroDecimal(CInt(ValorInteger), 3, 1)

                    'Tiempo de activación de la entrada exterior 3
                    ValorInteger = CInt(Vector(11)) * 256 + CInt(Vector(12))
                    frmMain.txtmtu400TmpActEntradaExterna3.Text = ConvertirEnteroDecimal(CInt(ValorInteger), 3, 1)

                    'Tiempo de activación de la entrada exterior 4
                    ValorInteger = CInt(Vector(13)) * 256 + CInt(Vector(14))
                    frmMain.txtmtu400TmpActEntradaExterna4.Text = ConvertirEnteroDecimal(CInt(ValorInteger), 3, 1)

                    'configuracion de la salida1
                    frmMain.cmbmtu400ConfSalida1.SelectedIndex = CInt(Vector(15))

                    'Tiempo de activación de la salida 1 (centesimas de segundo)
                    ValorInteger = CInt(Vector(16)) * 256 + CInt(Vector(17))
                    frmMain.txtmtu400TmpSalida1.Text = ConvertirEnteroDecimal(CInt(ValorInteger), 3, 1)

                    'configuracion de la salida2
                    frmMain.cmbmtu400ConfSalida2.SelectedIndex = CInt(Vector(18))

                    'Tiempo de activación de la salida 2 (centesimas de segundo)
                    ValorInteger = CInt(Vector(19)) * 256 + CInt(Vector(20))
                    frmMain.txtmtu400TmpSalida2.Text = ConvertirEnteroDecimal(CInt(ValorInteger), 3, 1)

                    'configuracion de la salida3
                    frmMain.cmbmtu400ConfSalida3.SelectedIndex = CInt(Vector(21))

                    'Tiempo de activación de la salida 3 (centesimas de segundo)
                    ValorInteger = CInt(Vector(22)) * 256 + CInt(Vector(23))
                    frmMain.txtmtu400TmpSalida3.Text = ConvertirEnteroDecimal(CInt(ValorInteger), 3, 1)

                    'MMSID del barco
                    Dim ValorInteger2 As Long = CInt(Vector(24)) * 256 + CInt(Vector(25))
                    ' Fields 24 to 27 form one four-byte value, high byte first. For example, 7,
                    ' 91, 205, 21 give (7*256+91)*65536 + (205*256+21) = 1883*65536 + 52501 =
                    ' 123456789.
                    Dim ValorInteger3 As Long = CInt(Vector(26)) * 256 + CInt(Vector(27))
                    ValorInteger = ValorInteger2 * 65536 + ValorInteger3
                    frmMain.nudmtu400MMSIDestiono.Value = ValorInteger

                    'Canal de envio de mensaje del tipo 6
                    If CInt(Vector(28)) > 0 Then
                        ' The channel is sent one-based. A value of 0 leaves the combo unchanged,
                        ' and n selects index n-1, which reverses the +1 applied when writing.
                        frmMain.cmbmtu400CanalEnvioMensaje6.SelectedIndex = CInt(Vector(28)) - 1
                    End If

                    'DAC para las salidas 8 y 9 del mensaje 6
                    frmMain.nudmtu400DAC6.Value = (CInt(Vector(29)) * 256) + CInt(Vector(30))

                    'Mensaje funcional para la salida 8 del mensaje del tipo6
                    frmMain.nudmtu400FImensaje6.Value = CInt(Vector(31))

                    'Tipo de mensaje que se enviará para la salida 9 del tipo 6
                    frmMain.cmbmtu400TipoMensaje6.SelectedIndex = CInt(Vector(32))

                    'Periodo de transmision del mensaje tipo6
                    frmMain.nudmtu400PeriodotxMensaje6.Value = CInt(Vector(33))

                    'Periodo de transmision del encaminamiento del AIS
                    frmMain.cmbmtu400RaconAIS.SelectedIndex = CInt(Vector(34))

                    Return True

                Case 249

                    If CInt(Vector(5)) <> 7 Then
                        Return False ' No llego la respuesta
                    End If

                    'Tipo de dispositivo
                    If CInt(Vector(6)) = 0 Then
                        ' Only codes 0 to 4 set the text; any other code leaves the previous text
                        ' in place.
                        frmMain.txtmtu400Dispositivo.Text = "MTU300"
                    End If
                    If CInt(Vector(6)) = 1 Then
                        frmMain.txtmtu400Dispositivo.Text = "MFUHF"
                    End If
                    If CInt(Vector(6)) = 2 Then
                        frmMain.txtmtu400Dispositivo.Text = "MMB02"
                    End If
                    If CInt(Vector(6)) = 3 Then
                        frmMain.txtmtu400Dispositivo.Text = "MTU300_MF12"
                    End If
                    If CInt(Vector(6)) = 4 Then
                        frmMain.txtmtu400Dispositivo.Text = "MTU400"
                    End If

                    'Harware,Firmware,Num.serie,Año,Semana
                    frmMain.txtmtu400Hardware.Text = Vector(7)
                    frmMain.txtmtu400Firmware.Text = Vector(8)
                    ' The serial number is the only two-byte field here. Hardware, firmware, year
                    ' and week are shown as the raw field text.
                    frmMain.txtmtu400NumSerie.Text = CStr((CInt(Vector(9)) * 256) + CInt(Vector(10)))
                    frmMain.txtmtu400AnyoFab.Text = Vector(11)
                    frmMain.txtmtu400SemanaFab.Text = Vector(12)

                    Return True

                Case Else

                    ' Any other block number is accepted with no change to the form.
                    Return True

            End Select

        Catch ex As Exception

            ' Lands here on a missing field (index past the end of the split), non-numeric text,
            ' or a value outside a NumericUpDown's range. The caller then treats the reply as not
            ' processed.
            MsgBox(Err().Description, MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly)
            Return False

        End Try

    End Function

    ''' <summary>
    ''' Builds one write frame for block 23 and one for block 64 from the form, placing each field
    ''' at the position MTU400_ProcesarConfirmacionLectura reads it from, then sends both as type
    ''' 03. Validation runs first so that an unselected visible combo stops the write. There is no
    ''' Try block here, so exceptions from the conversions reach the caller.
    ''' </summary>
    Public Sub MTU400_EscribirMemoriaMTU400()

        If mvarTipo_Conexion = CONEX_TCP Then
            MsgBox(mvarCadenasRecursos(1074), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        Dim Baliza As String = ""
        Dim Torre As String = ""

        If ComprobarFormularioMTU400() = False Then
            Exit Sub
        End If

        Dim VectorTramas(1) As String
        Dim ValorInteger As Integer = 0
        Dim ByteStr1 As String
        Dim ByteStr2 As String

        'Escribe registro 23
        VectorTramas(0) = "$MTUPC,03," & Baliza & "," & Torre & ",23,41,"

        '-23 Tensión alarma baterias bajas         (2 bytes) (2 decimales)
        ValorInteger = ConvertirDecimalEntero(frmMain.txtmtu400TensionAlarmaBateriaBaja.Text, 2, 2)
        ' Two-byte values are split high byte first: 1000 gives 1000\256 = 3 and 1000 Mod 256 =
        ' 232, matching how the reader rebuilds them. The Integer results become strings on
        ' assignment.
        ByteStr1 = (ValorInteger \ 256)
        ByteStr2 = (ValorInteger Mod 256)
        VectorTramas(0) = VectorTramas(0) & ByteStr1 & "," & ByteStr2 & ","

        '-24 Máxima intensidad de baliza                (2 bytes) (2 decimales)
        ValorInteger = ConvertirDecimalEntero(frmMain.txtmtu400MaxCorrienteBaliza.Text, 2, 2)
        ByteStr1 = (ValorInteger \ 256)
        ByteStr2 = (ValorInteger Mod 256)
        VectorTramas(0) = VectorTramas(0) & ByteStr1 & "," & ByteStr2 & ","

        '-25 Minima corriente en buen funcionamiento nocturna  (2 bytes) (2 decimales)
        ValorInteger = ConvertirDecimalEntero(frmMain.txtmtu400CbuenFuncNoche.Text, 2, 2)
        ByteStr1 = (ValorInteger \ 256)
        ByteStr2 = (ValorInteger Mod 256)
        VectorTramas(0) = VectorTramas(0) & ByteStr1 & "," & ByteStr2 & ","

        '-26 Min corriente de deteccion            (2 bytes) (2 decimales)
        ValorInteger = ConvertirDecimalEntero(frmMain.txtmtu400MinCorrienteDeteccion.Text, 2, 2)
        ByteStr1 = (ValorInteger \ 256)
        ByteStr2 = (ValorInteger Mod 256)
        VectorTramas(0) = VectorTramas(0) & ByteStr1 & "," & ByteStr2 & ","

        '-27 Tiempo deteccion dia                  (1 byte)
        VectorTramas(0) = VectorTramas(0) & frmMain.nudmtu400TmpDeteccionDia.Value & ","

        '-28 Máxima temperatura                    (1 byte)
        VectorTramas(0) = VectorTramas(0) & frmMain.nudmtu400MaxTemp.Value & ","

        ' At this point the frame ends with a comma after field 15. Nine more commas create empty
        ' fields 16 to 24, so Umbral RPM lands in field 25, where the reader expects it.
        VectorTramas(0) = VectorTramas(0).PadRight(VectorTramas(0).Length + 9, ",")  'rellenar con ,

        '-39 Umbral RPM                            (2bytes) (1 decimal)
        VectorTramas(0) = VectorTramas(0) & ConvertirDecimalEntero(frmMain.txtmtu400RPM.Text, 2, 1) & ","

        '-41 byte                                  (1 byte)
        Dim ByteBinStr As String = ""

        ' RPM is written as one field, not split into bytes. The polarity string is built from the
        ' right: input 1 gives the last character, inputs 2 and 3 are prepended, and input 4 adds
        ' five leading zeros. Each pair contributes only when one of its buttons is checked. For
        ' example, input 1 NormCdo, 2 NormAbto, 3 NormCdo and 4 NormCdo give 00001101.
        If frmMain.rbmtu400NormAbtoEx1.Checked = True Then
            ByteBinStr = "0"
        End If
        If frmMain.rbmtu400NormCdoEx1.Checked = True Then
            ByteBinStr = "1"
        End If
        If frmMain.rbmtu400NormAbtoEx2.Checked = True Then
            ByteBinStr = "0" & ByteBinStr
        End If
        If frmMain.rbmtu400NormCdoEx2.Checked = True Then
            ByteBinStr = "1" & ByteBinStr
        End If
        If frmMain.rbmtu400NormAbtoEx3.Checked = True Then
            ByteBinStr = "0" & ByteBinStr
        End If
        If frmMain.rbmtu400NormCdoEx3.Checked = True Then
            ByteBinStr = "1" & ByteBinStr
        End If
        If frmMain.rbmtu400NormAbtoEx4.Checked = True Then
            ByteBinStr = "00000" & ByteBinStr
        End If
        If frmMain.rbmtu400NormCdoEx4.Checked = True Then
            ByteBinStr = "00001" & ByteBinStr
        End If
        ValorInteger = BinaryStringToInteger(ByteBinStr)
        VectorTramas(0) = VectorTramas(0) & ValorInteger & ","

        ' Eleven more empty fields (27 to 37) place the conversion factor pair in fields 38 and
        ' 39.
        VectorTramas(0) = VectorTramas(0).PadRight(VectorTramas(0).Length + 11, ",")  'rellenar con ,

        '-113 Factor de conversion de la corriente a Amperios.   (2 bytes)
        ValorInteger = CInt(frmMain.nudmtu400ConvCorrienteBaliza.Value)
        ByteStr1 = (ValorInteger \ 256)
        ByteStr2 = (ValorInteger Mod 256)
        VectorTramas(0) = VectorTramas(0) & ByteStr1 & "," & ByteStr2 & ","

        ' Six empty fields (40 to 45) put the last value in field 46. That value has no trailing
        ' comma, so the frame ends on it.
        VectorTramas(0) = VectorTramas(0).PadRight(VectorTramas(0).Length + 6, ",")  'rellenar con ,

        '-121 Fondo de escala de la medida de la corriente proveniente de un panel solar.  (1 bytes)
        VectorTramas(0) = VectorTramas(0) & frmMain.cmbmtu400FondoEscalaCorrientepsolar.SelectedIndex

        'Escribe registro 64
        VectorTramas(1) = "$MTUPC,03," & Baliza & "," & Torre & ",64,29,"

        '-8 Tipo de sensor               (1 byte)
        If frmMain.rbmtu400SensorGiro.Checked = True Then
            ' Block 64 has no padding: its fields run contiguously from 6 (sensor type) to 34,
            ' matching the reader's positions.
            VectorTramas(1) = VectorTramas(1) & "0,"
        Else
            VectorTramas(1) = VectorTramas(1) & "1,"
        End If

        '-9 Tiempo de activación de la entrada exterior 1.   (2 bytes) (1 decimales) (centesimas de segundo)  
        ValorInteger = ConvertirDecimalEntero(frmMain.txtmtu400TmpActEntradaExterna1.Text, 3, 1)
        ByteStr1 = (ValorInteger \ 256)
        ByteStr2 = (ValorInteger Mod 256)
        VectorTramas(1) = VectorTramas(1) & ByteStr1 & "," & ByteStr2 & ","

        '-11 Tiempo de activación de la entrada exterior 2.   (2 bytes) (1 decimales) (centesimas de segundo)  
        ValorInteger = ConvertirDecimalEntero(frmMain.txtmtu400TmpActEntradaExterna2.Text, 3, 1)
        ByteStr1 = (ValorInteger \ 256)
        ByteStr2 = (ValorInteger Mod 256)
        VectorTramas(1) = VectorTramas(1) & ByteStr1 & "," & ByteStr2 & ","

        '-13 Tiempo de activación de la entrada exterior 3.   (2 bytes) (1 decimales) (centesimas de segundo) 
        ValorInteger = ConvertirDecimalEntero(frmMain.txtmtu400TmpActEntradaExterna3.Text, 3, 1)
        ByteStr1 = (ValorInteger \ 256)
        ByteStr2 = (ValorInteger Mod 256)
        VectorTramas(1) = VectorTramas(1) & ByteStr1 & "," & ByteStr2 & ","

        '-15 Tiempo de activación de la entrada exterior 4.   (2 bytes) (1 decimales) (centesimas de segundo) 
        ValorInteger = ConvertirDecimalEntero(frmMain.txtmtu400TmpActEntradaExterna4.Text, 3, 1)
        ByteStr1 = (ValorInteger \ 256)
        ByteStr2 = (ValorInteger Mod 256)
        VectorTramas(1) = VectorTramas(1) & ByteStr1 & "," & ByteStr2 & ","

        '-17 configuracion de la salida1  (1 byte)
        VectorTramas(1) = VectorTramas(1) & frmMain.cmbmtu400ConfSalida1.SelectedIndex & ","
        '-18 Tiempo de activación de la salida 1.   (2 bytes) (1 decimales) (centesimas de segundo) 
        ValorInteger = ConvertirDecimalEntero(frmMain.txtmtu400TmpSalida1.Text, 3, 1)
        ByteStr1 = (ValorInteger \ 256)
        ByteStr2 = (ValorInteger Mod 256)
        VectorTramas(1) = VectorTramas(1) & ByteStr1 & "," & ByteStr2 & ","

        '-20 configuracion de la salida2  (1 byte)
        VectorTramas(1) = VectorTramas(1) & frmMain.cmbmtu400ConfSalida2.SelectedIndex & ","
        '-21 Tiempo de activación de la salida 2.   (2 bytes) (1 decimales) (centesimas de segundo) 
        ValorInteger = ConvertirDecimalEntero(frmMain.txtmtu400TmpSalida2.Text, 3, 1)
        ByteStr1 = (ValorInteger \ 256)
        ByteStr2 = (ValorInteger Mod 256)
        VectorTramas(1) = VectorTramas(1) & ByteStr1 & "," & ByteStr2 & ","

        '-23 configuracion de la salida3  (1 byte)
        VectorTramas(1) = VectorTramas(1) & frmMain.cmbmtu400ConfSalida3.SelectedIndex & ","
        '-24 Tiempo de activación de la salida 3.   (2 bytes) (1 decimales) (centesimas de segundo) 
        ValorInteger = ConvertirDecimalEntero(frmMain.txtmtu400TmpSalida3.Text, 3, 1)
        ByteStr1 = (ValorInteger \ 256)
        ByteStr2 = (ValorInteger Mod 256)
        VectorTramas(1) = VectorTramas(1) & ByteStr1 & "," & ByteStr2 & ","

        '-29 MMSID del barco       (4 bytes)
        Dim MMSID As Int64 = CLng(frmMain.nudmtu400MMSIDestiono.Value)
        Dim N1, N2, N3, N4 As Integer
        ' The four-byte value is split into two 16-bit halves, and each half into high and low
        ' bytes. For example, 123456789 gives N1 = 1883 and N2 = 52501, then 7, 91, 205 and 21 in
        ' that order.
        N1 = MMSID \ 65536
        N2 = MMSID Mod 65536
        N3 = N1 \ 256
        N4 = N1 Mod 256
        Dim N5 As Integer = N2 \ 256
        Dim N6 As Integer = N2 Mod 256
        VectorTramas(1) = VectorTramas(1) & N3 & ","
        VectorTramas(1) = VectorTramas(1) & N4 & ","
        VectorTramas(1) = VectorTramas(1) & N5 & ","
        VectorTramas(1) = VectorTramas(1) & N6 & ","

        '-33 Canal de envio de mensaje del tipo 6   (1 byte)
        VectorTramas(1) = VectorTramas(1) & frmMain.cmbmtu400CanalEnvioMensaje6.SelectedIndex + 1 & ","

        '-34 DAC para las salidas 8 y 9 del mensaje 6   (2 bytes)
        ValorInteger = CInt(frmMain.nudmtu400DAC6.Value)
        ' In the channel line above, + binds tighter than &, so the channel is written as index +
        ' 1. DAC is split into high and low bytes like the other pairs.
        ByteStr1 = (ValorInteger \ 256)
        ByteStr2 = (ValorInteger Mod 256)
        VectorTramas(1) = VectorTramas(1) & ByteStr1 & "," & ByteStr2 & ","

        '-36  Mensaje funcional para la salida 8 del mensaje del tipo6  (1 byte)
        VectorTramas(1) = VectorTramas(1) & frmMain.nudmtu400FImensaje6.Value & ","

        '-37  Tipo de mensaje que se enviará para la salida 9 del tipo 6   (1 byte)
        VectorTramas(1) = VectorTramas(1) & frmMain.cmbmtu400TipoMensaje6.SelectedIndex & ","

        '-38  Periodo de transmision del mensaje tipo6   (1 byte)
        VectorTramas(1) = VectorTramas(1) & frmMain.nudmtu400PeriodotxMensaje6.Value & ","

        '-39 Periodo de transmision del encaminamiento del AIS   (1 byte)
        VectorTramas(1) = VectorTramas(1) & frmMain.cmbmtu400RaconAIS.SelectedIndex

        'Enviar
        TramaMTU400_RespuestaEscrituraParametro = ""
        ' Cleared before sending so that an acknowledgement from an earlier write cannot confirm
        ' the first frame.
        Call MTU400_Enviar_VectorTramasYProcesarRespuesta(VectorTramas, "03")

    End Sub


    ''' <summary>
    ''' Checks, in order, the combos that feed single fields of the write frames, and stops at the
    ''' first visible one with no selection. It then shows a message titled with that combo's
    ''' resource string and gives the combo focus. Hidden combos are skipped. Any exception returns
    ''' False, which cancels the write.
    ''' </summary>
    Public Function ComprobarFormularioMTU400() As Boolean

        Try

            With frmMain

                If .cmbmtu400FondoEscalaCorrientepsolar.SelectedIndex < 0 And .cmbmtu400FondoEscalaCorrientepsolar.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1075), MsgBoxStyle.Critical, mvarCadenasRecursos(1076))
                    .cmbmtu400FondoEscalaCorrientepsolar.Focus()
                    Return False
                End If
                If .cmbmtu400ConfSalida1.SelectedIndex < 0 And .cmbmtu400ConfSalida1.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1075), MsgBoxStyle.Critical, mvarCadenasRecursos(1077))
                    .cmbmtu400ConfSalida1.Focus()
                    Return False
                End If
                If .cmbmtu400ConfSalida2.SelectedIndex < 0 And .cmbmtu400ConfSalida2.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1075), MsgBoxStyle.Critical, mvarCadenasRecursos(1078))
                    .cmbmtu400ConfSalida2.Focus()
                    Return False
                End If
                If .cmbmtu400ConfSalida3.SelectedIndex < 0 And .cmbmtu400ConfSalida3.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1075), MsgBoxStyle.Critical, mvarCadenasRecursos(1079))
                    .cmbmtu400ConfSalida3.Focus()
                    Return False
                End If
                If .cmbmtu400CanalEnvioMensaje6.SelectedIndex < 0 And .cmbmtu400CanalEnvioMensaje6.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1075), MsgBoxStyle.Critical, mvarCadenasRecursos(1080))
                    .cmbmtu400CanalEnvioMensaje6.Focus()
                    Return False
                End If
                If .cmbmtu400TipoMensaje6.SelectedIndex < 0 And .cmbmtu400TipoMensaje6.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1075), MsgBoxStyle.Critical, mvarCadenasRecursos(1081))
                    .cmbmtu400TipoMensaje6.Focus()
                    Return False
                End If
                If .cmbmtu400RaconAIS.SelectedIndex < 0 And .cmbmtu400RaconAIS.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1075), MsgBoxStyle.Critical, mvarCadenasRecursos(1082))
                    .cmbmtu400RaconAIS.Focus()
                    Return False
                End If

            End With

            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function

End Module
