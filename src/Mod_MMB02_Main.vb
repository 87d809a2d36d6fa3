' Sends a vector of comma-separated frames to a beacon through frmMain and polls for the reply
' each frame expects. MMB02_Enviar_VectorTramasYProcesarRespuesta loops over the frames and their
' retries. On each poll it calls MMB02_ComprobarRespuestaTrama, which reads the module-level reply
' buffer for the frame type, matches it against the sent frame, passes it to a processing routine
' or grid and clears it. It also calls MMB02_ComprobarCondicionesParaContinuar, which consumes the
' not-found, timeout and busy flags. In the code shown, replies reach this code only through those
' shared buffers and flags, and the poll loop yields with DoEvents while it waits for them.
Partial Module Mod_MMB02_Main

    ''' <summary>
    ''' Sends each non-empty frame up to MaxReintentos times and stops retrying at the first attempt
    ''' whose reply is accepted; at the end it reports how many frames never got one. TipoTrama
    ''' applies to every frame in the vector, so all of them must expect the same kind of reply.
    ''' With MaxReintentos at 0 the retry loop never runs, nothing is sent and no failure is
    ''' reported.
    ''' </summary>
    Public Sub MMB02_Enviar_VectorTramasYProcesarRespuesta(VectorTramasMMB02() As String, TipoTrama As Integer)
        Try
            Dim TiempoEsperaMs As Long = 0
            Dim Horaincio As String = ""
            Dim MaxReintentos As Integer = 0
            Dim Intentos As Integer = 0
            Dim RespuestaRecibida As Boolean = False
            Dim i As Integer
            Dim NumFallos As Integer = 0

            ' Clears the busy flag, the timeout flag and the stored busy frame left by an earlier
            ' run, so MMB02_ComprobarCondicionesParaContinuar does not act on stale values during
            ' this one.
            TramaMMB02_BalizaOcupada = ""
            FalloXTimeOut_MMB02 = False
            BalizaOcupada_MMB02 = False

            ' The wait per attempt is the cable timeout when the RS232 option is checked and the
            ' radio timeout otherwise. Both are used as milliseconds by AddMilliseconds below.
            If frmMain.chkmmbConexionRS232.CheckState = CheckState.Checked Then
                TiempoEsperaMs = frmMain.nudTimeOutCable.Value
            Else
                TiempoEsperaMs = frmMain.nudtimeOutRadio.Value
            End If

            MaxReintentos = frmMain.nudMaxReintentos.Value

            MostrarBarraProgreso(True)
            ' The outer loop walks the frames in order; the inner loop counts the attempts for the
            ' current frame.
            For i = 0 To VectorTramasMMB02.Length - 1
                For Intentos = 0 To MaxReintentos - 1
                    'Enviar la trama, pero sólo si tiene contenido.
                    If VectorTramasMMB02(i).Length = 0 Then
                        ' An empty frame leaves the retry loop at once, so it is skipped without
                        ' being sent or counted as a failure.
                        Exit For
                    End If

                    'Llamar para que envíe la trama actual y
                    'espere la respuesta
                    frmMain.EnviarTrama(VectorTramasMMB02(i))

                    ' Reset before each attempt because a timeout in the previous attempt left it
                    ' True, and the wait loop below would otherwise not run.
                    RespuestaRecibida = False

                    ' Frame and attempt are both shown one-based: with 5 frames, i = 0, Intentos =
                    ' 1 and MaxReintentos = 3, the text contains 1\5 and 2\3 between the resource
                    ' words.
                    frmMain.lblTextoProgreso.Text = mvarCadenasRecursos(1032) & " " & i + 1 & "\" _
                        & VectorTramasMMB02.Length & " " & mvarCadenasRecursos(1033) & " " & Intentos + 1 & "\" & MaxReintentos

                    ' The deadline is kept as text in a fixed-width, zero-padded, 24-hour format
                    ' ordered from year down to milliseconds. Because of that layout, the string
                    ' comparison further down gives the same order as comparing the times
                    ' themselves.
                    Horaincio = (Now.AddMilliseconds(TiempoEsperaMs).ToString("yyyy/MM/dd HH:mm:ss.fff"))

                    ' Busy wait that polls until a reply is accepted, the deadline passes or the
                    ' process is aborted.
                    Do While RespuestaRecibida = False
                        ' Lets pending UI events run during the busy wait; without it the form
                        ' would freeze and a UI action could not set the abort flag.
                        My.Application.DoEvents()
                        'CONDICIONES PARA SALIR
                        If mvarAbortarProcesoActualBP = True Then
                            ' Exit For here leaves the retry loop; the check after that loop then
                            ' leaves the frame loop as well.
                            Exit For
                        End If
                        'CONDICIONES PARA REINTENTAR_
                        If MMB02_ComprobarRespuestaTrama(VectorTramasMMB02(i), TipoTrama) = True Then
                            'BIEN!!!!
                            RespuestaRecibida = True
                            ' On an accepted reply, Exit For leaves both this wait loop and the
                            ' retry loop. The RetardoGPRS pause is then skipped and the next frame
                            ' is sent straight away.
                            Exit For
                        End If


                        ' A False result means the beacon reported itself busy, or the check
                        ' threw. The deadline is then pushed a full timeout past now, so a busy
                        ' report keeps the wait going instead of using up an attempt.
                        If MMB02_ComprobarCondicionesParaContinuar() = False Then
                            Horaincio = Now.AddMilliseconds(TiempoEsperaMs).ToString("yyyy/MM/dd HH:mm:ss.fff")
                        End If

                        ' Compares the formatted texts, as arranged above. Once past the deadline,
                        ' RespuestaRecibida is set True only to end the wait loop; the attempt
                        ' still counts as unanswered and the retry loop sends the frame again.
                        If Now.ToString("yyyy/MM/dd HH:mm:ss.fff") > Horaincio And RespuestaRecibida = False Then
                            frmMain.Logear("", " - Timeout superado a la espera de respuesta -", Color.Red)

                            ' Only a timeout on the last attempt is counted, so a frame adds one
                            ' failure only when every attempt timed out. With 3 retries, timeouts
                            ' on attempts 1 and 2 followed by an accepted reply on attempt 3 add
                            ' none.
                            If Intentos = MaxReintentos - 1 Then
                                NumFallos = NumFallos + 1
                            End If

                            RespuestaRecibida = True
                        End If
                    Loop

                    ' Reached only after a timeout, because both acceptance and abort leave the
                    ' retry loop before this line.
                    Call RetardoGPRS(1000)
                Next
                ' The abort flag is checked again after the retry loop so the remaining frames are
                ' not sent.
                If mvarAbortarProcesoActualBP = True Then
                    Exit For
                End If
            Next
            MostrarBarraProgreso(False)

            ' Shows one summary message for the whole vector, with the number of frames that never
            ' got an accepted reply.
            If NumFallos > 0 Then
                MsgBox(mvarCadenasRecursos(1034) & vbCrLf & mvarCadenasRecursos(1035) _
                & NumFallos & vbCrLf & mvarCadenasRecursos(1036), vbExclamation)
            End If

        Catch ex As Exception
            ' The progress bar is hidden here as well, because the normal hide is skipped when an
            ' exception escapes the loops.
            MostrarBarraProgreso(False)
            MsgBox("86 Error:" & vbCrLf & Err.Description, vbCritical, "Error")
        End Try

    End Sub

    ''' <summary>
    ''' Checks the not-found, timeout and busy flags in that fixed order and handles only the first
    ''' one that is raised, clearing it; any others wait for the next poll. It returns False only
    ''' for a busy beacon or a caught exception, which makes the caller extend its deadline. The
    ''' not-found and timeout cases show a message and return True, leaving the caller's deadline
    ''' unchanged.
    ''' </summary>
    Private Function MMB02_ComprobarCondicionesParaContinuar() As Boolean
        Try
            If BalizaInexistente = True Then
                MsgBox(mvarCadenasRecursos(1037), vbInformation)
                BalizaInexistente = False
                Return True
            End If

            If FalloXTimeOut_MMB02 = True Then
                FalloXTimeOut_MMB02 = False
                MsgBox(mvarCadenasRecursos(1038), MsgBoxStyle.Critical)

                Return True
            End If


            If BalizaOcupada_MMB02 = True Then
                Dim Baliza As String
                ' Clearing the flag and the stored busy frame means one busy report extends the
                ' wait only once; another report must arrive to extend it again.
                BalizaOcupada_MMB02 = False
                Baliza = TramaMMB02_BalizaOcupada
                TramaMMB02_BalizaOcupada = ""

                Return False
            End If

            Return True
        Catch ex As Exception
            ' An exception here returns False, which the caller treats the same as a busy beacon
            ' and extends its deadline.
            MsgBox(Err.Description, MsgBoxStyle.Critical)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Returns True only when the reply buffer for TipoTrama holds a reply that fits Trama and
    ''' reports success. The buffer is then cleared so the same reply is not accepted twice. A False
    ''' result makes the caller keep polling until its deadline.
    ''' </summary>
    Private Function MMB02_ComprobarRespuestaTrama(Trama As String, TipoTrama As Integer) As Boolean

        Try

            If Trama.Length = 0 Then
                Return False
            End If


            ' Puts a space between neighbouring commas so empty fields become a single space.
            ' "A,,,B" becomes "A, ,,B" after the first pass and "A, , ,B" after the second; one
            ' pass leaves pairs behind, but two are enough for any run length. Only the sent frame
            ' is padded, not the reply buffers.
            Trama = Trama.Replace(",,", ", ,")
            Trama = Trama.Replace(",,", ", ,")
            Dim TramaDividida() As String = Trama.Split(",")


            ' The Case labels are strings converted to numbers for comparison with the Integer
            ' TipoTrama, so 2 selects "02". A type with no case falls out of the Select and the
            ' function returns its default False, so every attempt waits out the full timeout.
            Select Case TipoTrama
                Case "02"
                    'LECTURA PARAMETROS------------------------------------------
                    If TramaMMB02_RespuestaLecturaParametro.Length = 0 Then
                        Return False
                    Else
                        ' Field 4 of the sent frame and of the reply must be the same number for
                        ' the reply to belong to this read. A non-numeric field throws and ends in
                        ' the Catch as False.
                        Dim IdCodigoTelemando As Integer = TramaDividida(4)
                        Dim TramaLecturaMMB02 As String = TramaMMB02_RespuestaLecturaParametro
                        Dim IdCodigoTelemando_LecturaParam As Integer = TramaLecturaMMB02.Split(",")(4)


                        If IdCodigoTelemando = IdCodigoTelemando_LecturaParam Then
                            frmMain.lblTextoProgreso.Text = mvarCadenasRecursos(1039)
                            ' The buffer is cleared before processing, so the reply is not
                            ' examined again on the next poll.
                            TramaMMB02_RespuestaLecturaParametro = ""

                            MMB02_ProcesarConfirmacionLectura(TramaLecturaMMB02)
                            Return True
                        End If
                    End If
                    Return False

                Case "05"
                    'TELEMANDO----------------------------------------------
                    Dim TramaTelemando As String = TramaMMB02_RespuestaTelemando

                    If TramaTelemando.Length <= 0 Then
                        Return False
                    End If

                    Dim TramaTelemando_Dividida() As String = TramaTelemando.Split(",")

                    ' Field 2 of the reply is the acknowledgement: "1" is accepted, while "9" and
                    ' any other value are shown as errors. Every branch clears the buffer so each
                    ' reply is shown once; after an error the caller waits out the timeout and
                    ' sends again.
                    If TramaTelemando_Dividida(2) = "1" Then
                        'ACK OK
                        MsgBox(mvarCadenasRecursos(1040), MsgBoxStyle.Information)
                        TramaMMB02_RespuestaTelemando = ""
                        Return True
                    ElseIf TramaTelemando_Dividida(2) = "9" Then
                        'ERROR
                        MsgBox(mvarCadenasRecursos(1041), MsgBoxStyle.Critical)
                        TramaMMB02_RespuestaTelemando = ""
                        Return False
                    Else
                        MsgBox(mvarCadenasRecursos(1042), MsgBoxStyle.Critical)
                        TramaMMB02_RespuestaTelemando = ""
                        Return False
                    End If

                Case "03"
                    'PROG. PARAMETROS------------------------------------------
                    Dim IdCodigoTelemando As Integer = TramaDividida(4)
                    Dim IdCodigoTelemando_EscrituraParam As Integer = 0
                    Dim TramaEscritura As String = ""

                    TramaEscritura = TramaMMB02_RespuestaEscrituraParametro
                    If TramaEscritura.Length = 0 Then
                        Return False
                    End If

                    Dim TramaEscrituraDividida() As String = TramaEscritura.Split(",")

                    IdCodigoTelemando_EscrituraParam = TramaEscrituraDividida(4)

                    If IdCodigoTelemando = IdCodigoTelemando_EscrituraParam Then
                        frmMain.lblTextoProgreso.Text = mvarCadenasRecursos(1039)
                        ' A matching reply succeeds only when field 6 is 1. In any other case, and
                        ' also when field 4 differs, the buffer is left as it is. Later polls then
                        ' read the same reply and keep returning False until the timeout, unless
                        ' the buffer is changed elsewhere.
                        If CInt(TramaEscrituraDividida(6)) = 1 Then
                            'Correcto
                            TramaMMB02_RespuestaEscrituraParametro = ""
                            Return True
                        Else
                            Return False
                        End If
                    End If
                    Return False

                Case "01"
                    'ESTADO BALIZA------------------------------------------
                    If TramaMMB02_RespuestaEstadoBaliza.Length = 0 Then
                        Return False
                    Else
                        Dim TramaEstBaliza() As String
                        TramaEstBaliza = Split(TramaMMB02_RespuestaEstadoBaliza, ",")

                        ' A numeric field 3 on either side is rewritten through CInt so numbers
                        ' with different padding compare equal; for example "007" and "7" both
                        ' become "7".
                        If IsNumeric(TramaEstBaliza(3)) = True Then
                            TramaEstBaliza(3) = CInt(TramaEstBaliza(3))
                        End If

                        If IsNumeric(TramaDividida(3)) = True Then
                            TramaDividida(3) = CInt(TramaDividida(3))
                        End If

                        'Revisar los datos del estado de la baliza enviada por 132
                        If TramaEstBaliza(2) = TramaDividida(2) Or TramaEstBaliza(3).Trim = TramaDividida(3).Trim Then
                            'LECTURA ESTADO 
                            frmMain.lblTextoProgreso.Text = mvarCadenasRecursos(1039)
                            MMB02_ProcesarEstadoBaliza(TramaMMB02_RespuestaEstadoBaliza)

                            'Actualizar número de programas grabados
                            RellenarGrid_MMBEstadoBaliza(TramaMMB02_RespuestaEstadoBaliza)

                            ' Cleared only after both the processing routine and the grid fill
                            ' have read the same text.
                            TramaMMB02_RespuestaEstadoBaliza = ""
                            Return True
                        Else
                            'esto no es lo que quiero
                            Return False
                        End If
                    End If

                Case "13"
                    ' Unlike the other cases, the sent frame is not compared here: any reply in
                    ' the buffer with a numeric field 4 is accepted. A non-numeric field 4 returns
                    ' False and keeps the buffer.
                    Dim TramaMensajesAIS_Div() As String

                    If tramaMMB02_RespuestaMensajeAISxEstado.Length = 0 Then
                        Return False
                    Else
                        TramaMensajesAIS_Div = Split(tramaMMB02_RespuestaMensajeAISxEstado, ",")
                    End If

                    If IsNumeric(TramaMensajesAIS_Div(4)) = False Then
                        Return False
                    End If

                    ' For message type 6, fields 5 to 22 fill rows 0 to 17, each row r taking
                    ' field r + 5; types 8 and 21 below do the same for rows 0 to 38 and 0 to 5. A
                    ' reply with too few fields throws part-way, the rows already written stay
                    ' written, and the Catch returns False with the buffer kept.
                    If Trim(TramaMensajesAIS_Div(4)) = "6" Then
                        frmMain.dgvmmbEstadoMensaje6.Item("Colmsg6Valor", 0).Value = TramaMensajesAIS_Div(5)
                        frmMain.dgvmmbEstadoMensaje6.Item("Colmsg6Valor", 1).Value = TramaMensajesAIS_Div(6)
                        frmMain.dgvmmbEstadoMensaje6.Item("Colmsg6Valor", 2).Value = TramaMensajesAIS_Div(7)
                        frmMain.dgvmmbEstadoMensaje6.Item("Colmsg6Valor", 3).Value = TramaMensajesAIS_Div(8)
                        frmMain.dgvmmbEstadoMensaje6.Item("Colmsg6Valor", 4).Value = TramaMensajesAIS_Div(9)
                        frmMain.dgvmmbEstadoMensaje6.Item("Colmsg6Valor", 5).Value = TramaMensajesAIS_Div(10)
                        frmMain.dgvmmbEstadoMensaje6.Item("Colmsg6Valor", 6).Value = TramaMensajesAIS_Div(11)
                        frmMain.dgvmmbEstadoMensaje6.Item("Colmsg6Valor", 7).Value = TramaMensajesAIS_Div(12)
                        frmMain.dgvmmbEstadoMensaje6.Item("Colmsg6Valor", 8).Value = TramaMensajesAIS_Div(13)
                        frmMain.dgvmmbEstadoMensaje6.Item("Colmsg6Valor", 9).Value = TramaMensajesAIS_Div(14)
                        frmMain.dgvmmbEstadoMensaje6.Item("Colmsg6Valor", 10).Value = TramaMensajesAIS_Div(15)
                        frmMain.dgvmmbEstadoMensaje6.Item("Colmsg6Valor", 11).Value = TramaMensajesAIS_Div(16)
                        frmMain.dgvmmbEstadoMensaje6.Item("Colmsg6Valor", 12).Value = TramaMensajesAIS_Div(17)
                        frmMain.dgvmmbEstadoMensaje6.Item("Colmsg6Valor", 13).Value = TramaMensajesAIS_Div(18)
                        frmMain.dgvmmbEstadoMensaje6.Item("Colmsg6Valor", 14).Value = TramaMensajesAIS_Div(19)
                        frmMain.dgvmmbEstadoMensaje6.Item("Colmsg6Valor", 15).Value = TramaMensajesAIS_Div(20)
                        frmMain.dgvmmbEstadoMensaje6.Item("Colmsg6Valor", 16).Value = TramaMensajesAIS_Div(21)
                        frmMain.dgvmmbEstadoMensaje6.Item("Colmsg6Valor", 17).Value = TramaMensajesAIS_Div(22)
                    End If

                    If Trim(TramaMensajesAIS_Div(4)) = "8" Then
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 0).Value = TramaMensajesAIS_Div(5)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 1).Value = TramaMensajesAIS_Div(6)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 2).Value = TramaMensajesAIS_Div(7)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 3).Value = TramaMensajesAIS_Div(8)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 4).Value = TramaMensajesAIS_Div(9)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 5).Value = TramaMensajesAIS_Div(10)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 6).Value = TramaMensajesAIS_Div(11)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 7).Value = TramaMensajesAIS_Div(12)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 8).Value = TramaMensajesAIS_Div(13)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 9).Value = TramaMensajesAIS_Div(14)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 10).Value = TramaMensajesAIS_Div(15)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 11).Value = TramaMensajesAIS_Div(16)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 12).Value = TramaMensajesAIS_Div(17)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 13).Value = TramaMensajesAIS_Div(18)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 14).Value = TramaMensajesAIS_Div(19)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 15).Value = TramaMensajesAIS_Div(20)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 16).Value = TramaMensajesAIS_Div(21)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 17).Value = TramaMensajesAIS_Div(22)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 18).Value = TramaMensajesAIS_Div(23)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 19).Value = TramaMensajesAIS_Div(24)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 20).Value = TramaMensajesAIS_Div(25)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 21).Value = TramaMensajesAIS_Div(26)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 22).Value = TramaMensajesAIS_Div(27)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 23).Value = TramaMensajesAIS_Div(28)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 24).Value = TramaMensajesAIS_Div(29)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 25).Value = TramaMensajesAIS_Div(30)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 26).Value = TramaMensajesAIS_Div(31)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 27).Value = TramaMensajesAIS_Div(32)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 28).Value = TramaMensajesAIS_Div(33)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 29).Value = TramaMensajesAIS_Div(34)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 30).Value = TramaMensajesAIS_Div(35)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 31).Value = TramaMensajesAIS_Div(36)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 32).Value = TramaMensajesAIS_Div(37)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 33).Value = TramaMensajesAIS_Div(38)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 34).Value = TramaMensajesAIS_Div(39)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 35).Value = TramaMensajesAIS_Div(40)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 36).Value = TramaMensajesAIS_Div(41)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 37).Value = TramaMensajesAIS_Div(42)
                        frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", 38).Value = TramaMensajesAIS_Div(43)
                    End If

                    If Trim(TramaMensajesAIS_Div(4)) = "21" Then
                        frmMain.dgvmmbEstadoMensaje21.Item("Colmsg21Valor", 0).Value = TramaMensajesAIS_Div(5)
                        frmMain.dgvmmbEstadoMensaje21.Item("Colmsg21Valor", 1).Value = TramaMensajesAIS_Div(6)
                        frmMain.dgvmmbEstadoMensaje21.Item("Colmsg21Valor", 2).Value = TramaMensajesAIS_Div(7)
                        frmMain.dgvmmbEstadoMensaje21.Item("Colmsg21Valor", 3).Value = TramaMensajesAIS_Div(8)
                        frmMain.dgvmmbEstadoMensaje21.Item("Colmsg21Valor", 4).Value = TramaMensajesAIS_Div(9)
                        frmMain.dgvmmbEstadoMensaje21.Item("Colmsg21Valor", 5).Value = TramaMensajesAIS_Div(10)
                    End If
                    ' Any numeric message type is treated as answered and cleared, including types
                    ' that have no grid of their own.
                    tramaMMB02_RespuestaMensajeAISxEstado = ""
                    Return True


                Case "12"
                    'ESTADO BALIZA EN MEMORIA AUXILIAR------------------------------------------
                    If TramaMMB02_RespuestaEstadoBalizaMemoria.Length = 0 Then
                        Return False
                    Else
                        Dim TramaEstBaliza() As String
                        TramaEstBaliza = Split(TramaMMB02_RespuestaEstadoBalizaMemoria, ",")

                        If IsNumeric(TramaEstBaliza(3)) = True Then
                            TramaEstBaliza(3) = CInt(TramaEstBaliza(3))
                        End If

                        If IsNumeric(TramaDividida(3)) = True Then
                            TramaDividida(3) = CInt(TramaDividida(3))
                        End If

                        'Revisar los datos del estado de la baliza enviada por 132
                        If TramaEstBaliza(2) = TramaDividida(2) Or TramaEstBaliza(3).Trim = TramaDividida(3).Trim Then
                            'LECTURA ESTADO 
                            frmMain.lblTextoProgreso.Text = mvarCadenasRecursos(1039)
                            MMB02_ProcesarEstadoBaliza(TramaMMB02_RespuestaEstadoBalizaMemoria)
                            TramaMMB02_RespuestaEstadoBalizaMemoria = ""
                            Return True
                        Else
                            'esto no es lo que quiero
                            Return False
                        End If
                    End If
                Case "80"
                    'PROG CAMBIAR # DE RED------------------------------------------
                    If TramaMMB02_RespuestaCambioNumeroRed.Length = 0 Then
                        Return False
                    Else
                        Dim TramaCambioNumeroRed() As String = TramaMMB02_RespuestaCambioNumeroRed.Split(",")

                        ' Field 3 equal to 1 means success. Field 2 holds the beacon number, which
                        ' is shown in the message and removed from the status grid.
                        If CInt(TramaCambioNumeroRed(3)) = 1 Then
                            MsgBox(mvarCadenasRecursos(1043) & TramaCambioNumeroRed(2), MsgBoxStyle.Information)

                            frmMain.lblTextoProgreso.Text = mvarCadenasRecursos(1039)

                            Dim IdBalizaParaEliminar As String = TramaCambioNumeroRed(2) 'El tercer campo es el número de baliza a eliminar
                            Dim i As Integer

                            'Buscar en la lista de balizas y borrar la que toca del grid
                            For i = frmMain.dgvMMBEstado.Rows.Count - 1 To 0 Step -1
                                If frmMain.dgvMMBEstado.Item("colNum", i).Value = IdBalizaParaEliminar Then
                                    frmMain.dgvMMBEstado.Rows.RemoveAt(i)
                                End If
                            Next


                            TramaMMB02_RespuestaCambioNumeroRed = ""
                            Return True
                        Else
                            ' The failure branch also clears the buffer, so the error message
                            ' appears once per reply.
                            MsgBox(mvarCadenasRecursos(1044) & TramaCambioNumeroRed(2), MsgBoxStyle.Critical, "Error")
                            TramaMMB02_RespuestaCambioNumeroRed = ""
                            Return False
                        End If

                    End If

                Case "82"
                    'PARAMETROS VISIBLES------------------------------------------
                    If TramaMMB02_RespuestaParametrosVisibles.Length = 0 Then
                        Return False
                    Else
                        frmMain.lblTextoProgreso.Text = mvarCadenasRecursos(1039)
                        ProcesarTramaParametrosVisibles_MMB02(TramaMMB02_RespuestaParametrosVisibles)
                        TramaMMB02_RespuestaParametrosVisibles = ""
                        Return True
                    End If

            End Select


        Catch ex As Exception
            ' Any exception, such as too few fields in a reply or a field CInt cannot convert, is
            ' reported as no reply yet, so the caller keeps polling instead of stopping.
            Return False
        End Try

    End Function


End Module
