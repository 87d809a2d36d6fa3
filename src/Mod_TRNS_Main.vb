''' <summary>
''' Drives the exchange of comma-separated text frames with a transceiver and the beacons behind it,
''' and validates the transceiver settings form. TRNS_Enviar_VectorTramasYProcesarRespuesta sends
''' each frame of an array in turn through frmMain. It then polls TRNS_ComprobarRespuestaTrama,
''' yielding to the UI between polls, until that function reports a matching reply, the per-attempt
''' timeout passes or the user aborts. TRNS_ComprobarRespuestaTrama picks its check from the frame
''' type and reads reply strings held in shared variables, clearing each one it consumes so a later
''' poll cannot match it again. ComprobarFormularioTRNS checks the visible settings fields.
''' </summary>
Module Mod_TRNS_Main

    'Variables Globales
    Public mvarVersion As String
    ''' <summary>
    ''' Checked before any send; while it is False the send routine shows an error and sends
    ''' nothing.
    ''' </summary>
    Public PuertoConectado As Boolean

    'Equipos
    Public Const TRANSCEIVER = 0
    ''' <summary>
    ''' Integer device selectors, kept apart from the string frame codes below.
    ''' </summary>
    Public Const MTU300 = 1

    'Tramas para comunicarse con balizas generico
    'MTU300
    Public Const MTU300_PETICION_ESTADO As String = "01"
    ''' <summary>
    ''' Each reply code is its request code with an "R" prefix, e.g. "01" is answered by "R01";
    ''' every request/reply pair below follows this pattern.
    ''' </summary>
    Public Const MTU300_RES_PETICION_ESTADO As String = "R01"

    Public Const MTU300_LECPARAMVISIBLES As String = "82"
    Public Const MTU300_RES_LECPARAMVISIBLES As String = "R82"

    Public Const MTU300_LECPARAMETRO As String = "02"
    Public Const MTU300_RES_LECPARAMETRO As String = "R02"

    Public Const MTU300_ESCPARAMETRO As String = "03"
    Public Const MTU300_RES_ESCPARAMETRO As String = "R03"
    ''' <summary>
    ''' A three-character code that starts with the parameter write code "03" but is a different
    ''' string.
    ''' </summary>
    Public Const MTU300_ESCPARAMETROFIRMWARE As String = "03F"

    Public Const MTU300_TELEMANDO As String = "05"
    Public Const MTU300_RES_TELEMANDO As String = "R05"

    ''' <summary>
    ''' Holds the same value as MTU300_RES_TELEMANDO, so a received "R05" matches both names.
    ''' </summary>
    Public Const MTU300_ACK_TELEMANDO As String = "R05"

    Public Const MTU300_PETICION_INFORMACIONRED As String = "09"
    Public Const MTU300_RES_PETICION_INFORMACIONRED As String = "R09"

    Public Const MTU300_CAMBIO_NUMERO_RED As String = "80"
    Public Const MTU300_RES_CAMBIO_NUMERO_RED As String = "R80"

    Public Const MTU300_CAMBIOMODO_AUTOPROGRAMACION As String = "81"
    Public Const MTU300_RES_CAMBIOMODO_AUTOPROGRAMACION As String = "R81"

    Public Const MTU300_BALIZA_OCUPADA As String = "06"
    Public Const MTU300_BALIZA_INEXISTENTE_REGISTRO As String = "07"
    Public Const MTU300_FALLO_X_TIMEOUT As String = "08"

    'TRANSCEIVER
    Public Const TRNS_LECPARAMVISIBLES As String = "20"
    Public Const TRNS_RES_LECPARAMVISIBLES As String = "R20"

    Public Const TRNS_LECPARAMETRO As String = "10"
    Public Const TRNS_RES_LECPARAMETRO As String = "R10"

    Public Const TRNS_ESCPARAMETRO As String = "11"
    Public Const TRNS_RES_ESCPARAMETRO As String = "R11"

    Public Const TRNS_ESTADOBALIZA_MEMORIA As String = "12"
    Public Const TRNS_RES_ESTADOBALIZA_MEMORIA As String = "R12"

    Public Const TRNS_ACTUALIZACION_PARAMETROS As String = "15"
    Public Const TRNS_RES_ACTUALIZACION_PARAMETROS As String = "R15"

    Public Const TRNS_BORRADO_BALIZA As String = "16"
    Public Const TRNS_RES_BORRADO_BALIA As String = "R16"

    Public Const TRNS_INTERROGACION_MASIVA As String = "17"
    Public Const TRNS_RES_INTERROGACION_MASIVA As String = "R17"

    Public Const TRNS_PETICION_INFO_RED As String = "18"
    Public Const TRNS_RES_PETICION_INFO_RED As String = "R18"

    ''' <summary>
    ''' Has no reply code; TRNS_ComprobarRespuestaTrama treats a reset as answered from the sent
    ''' frame itself.
    ''' </summary>
    Public Const TRNS_RESET_COORDINADOR As String = "19"

    Public Const TRNS_ERROR_CHECKSUM As String = "14"

    Public Const TRNS_TELEMANDO As String = "21"

    'Tramas Radio modem inteligente
    Public Const TRNS_CAMBIO_HORA_COORDINADOR As String = "23"

    'Tramas para comunicarse con balizas MMB02
    Public Const MMB02_PETICION_ESTADO As String = "01"
    ''' <summary>
    ''' Several MMB02, MTU400 and MMB01 codes reuse the MTU300 strings ("01", "02", "03", "05",
    ''' "80", "82"), so a code only has meaning together with the device it is sent to.
    ''' </summary>
    Public Const MMB02_LEER_PARAMETROS As String = "02"
    Public Const MMB02_ESCRIBIR_PARAMETROS As String = "03"

    Public Const MMB02_LECTURA_PARAMETROSVISIBLES As String = "82"
    Public Const MMB02_TELEMANDO As String = "05"
    Public Const MMB02_CAMBIO_NUMERORED As String = "80"
    Public Const MMB02_PETICION_ESTADO_MENSAJE_AIS As String = "13"
    ''' <summary>
    ''' Same value as MMB02_LECTURA_PARAMETROSVISIBLES; either name yields "82".
    ''' </summary>
    Public Const MMB02_LECPARAMVISIBLES As String = "82"

    'Tramas para comunicarse con balizas MTU400
    Public Const MTU400_LEER_PARAMETRO As String = "02"
    Public Const MTU400_ESCRIBIR_PARAMETRO As String = "03"

    'Tramas para comunicarse con balizes MMB01
    Public Const MMB01_PETICION_ESTADO As String = "01"
    Public Const MMB01_PETICION_ESTADO_COORDINADOR As String = "12"

    'TRAMAS INTERFAZ USUARIO
    Public Sub TRNS_Enviar_VectorTramasYProcesarRespuesta(ByVal VectorTramas() As String, ByVal TipoTrama As Integer)

        ' Sends every frame of VectorTramas in order, allowing each up to MaxRetries attempts, and
        ' counts the frames whose last attempt timed out. TipoTrama is passed unchanged to
        ' TRNS_ComprobarRespuestaTrama for every frame, so one call handles one kind of exchange.
        ' Errors are reported by message box, not returned.
        Try

            If PuertoConectado = False Then

                ' Nothing is sent and no progress bar is shown; the caller gets no return value
                ' that tells this apart from a completed run.
                MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Critical, "Error")

                Exit Sub


            End If

            'Declaramos e inicializamos las variables

            Dim IntentosActual As Integer = 0
            Dim TimeOut As Integer
            Dim timeoutCtrl As String = ""
            Dim cmdOK As Boolean = False
            ' Counts frames, not attempts: it grows only when the final attempt of a frame times
            ' out, so an answered or aborted frame is never counted.
            Dim NumBalExceededMaxRetries As Integer = 0
            Dim MaxRetries As Integer

            ' Both limits are read once per call, so changing them on the form during a run has no
            ' effect until the next call. TimeOut is used as milliseconds through AddMilliseconds.
            TimeOut = frmMain.nudTimeOutCable.Value
            ' With MaxRetries at 0 the retry loop never runs, so no frame is sent and none is
            ' counted as failed.
            MaxRetries = frmMain.nudMaxReintentos.Value

            'Bloqueamos la pantalla e inicializamos la barra de progreso
            MostrarBarraProgreso(True)

            'Ejecutamos el bucle para todas las tramas
            Dim i As Integer

            ' An empty array sends nothing but still shows and then hides the progress bar.
            For i = 0 To VectorTramas.Length - 1

                'Reinicializamos el contador de intentos
                IntentosActual = 0

                'Reintentamos mientras no llegemos al maximo de intentos configurado
                For IntentosActual = 0 To MaxRetries - 1

                    'Comprobamos si la trama esta '' , esto significa que no tiene direccion valida
                    If VectorTramas(i).Length = 0 Then
                        ' An empty frame is skipped without sending, waiting or the one-second
                        ' pause, and it is not counted as a failure.
                        Exit For
                    End If

                    'Envio la trama
                    frmMain.EnviarTrama(VectorTramas(i))
                    ' Reset before each attempt; the wait loop below runs until a reply or a
                    ' timeout sets it.
                    cmdOK = False

                    'Calculo el tiempo al que tendre que comprobar 
                    Dim fechaComprobacion As DateTime = Now
                    ' Deadline for this attempt, e.g. a frame sent at 10:00:00.500 with TimeOut
                    ' 3000 gets 10:00:03.500.
                    fechaComprobacion = fechaComprobacion.AddMilliseconds(TimeOut)
                    ' Stored as text in a fixed-width, zero-padded, year-first format, so
                    ' comparing two such strings character by character orders them the same way
                    ' as the times themselves.
                    timeoutCtrl = fechaComprobacion.ToString("yyyy/MM/dd HH:mm:ss.fff")

                    'Visualizo en la barra de progreso el proceso
                    frmMain.lblTextoProgreso.Text = mvarCadenasRecursos(1032) & i + 1 & "\" & VectorTramas.Length & mvarCadenasRecursos(1033) & " " & IntentosActual + 1 & "\" & MaxRetries

                    'Entramos en el bucle del proceso
                    While cmdOK = False

                        'Le damos la posibilidad al sistema de que siga funcionando y haga cosas
                        My.Application.DoEvents()

                        'Comprobar si se ha dado la orden de abortar el proceso actual
                        If mvarAbortarProcesoActualBP = True Then
                            ' This Exit For leaves only the retry loop of the current frame; the
                            ' abort flag is checked again right after it to leave the frame loop.
                            Exit For
                        End If

                        'Comprobar si hay respuesta
                        If TRNS_ComprobarRespuestaTrama(VectorTramas(i), TipoTrama) = True Then
                            cmdOK = True
                            ' A reply ends the whole retry loop for this frame, not just the wait,
                            ' so no further attempt is made and the one-second pause after the
                            ' wait is skipped.
                            Exit For
                        End If

                        'Compruebo si se ha superado el timeout, en cuyo caso entro en una nueva iteracion
                        fechaComprobacion = Now
                        ' Relies on the fixed format above, e.g. "...10:00:03.501" >
                        ' "...10:00:03.500" ends the wait; until then the loop keeps polling.
                        If fechaComprobacion.ToString("yyyy/MM/dd HH:mm:ss.fff") > timeoutCtrl And cmdOK = False Then

                            ' Logged once for each timed-out attempt, including attempts that are
                            ' later followed by a reply.
                            frmMain.Logear("", " - Timeout superado a la espera de respuesta -", Color.Red)

                            ' Setting cmdOK here only leaves the wait loop; the retry loop then
                            ' pauses and resends the same frame on its next attempt.
                            cmdOK = True

                            ' Only the last permitted attempt counts, e.g. with MaxRetries 3 a
                            ' frame is counted when attempt index 2 times out.
                            If IntentosActual = MaxRetries - 1 Then
                                NumBalExceededMaxRetries = NumBalExceededMaxRetries + 1
                            End If

                        End If

                    End While

                    'ESPERO 1 SEGUNDO PARA SEGUIR CON LA SIGUIENTE TRAMA(GPRS)
                    Call RetardoGPRS(1000)

                Next

                ' Frames not yet sent are dropped; the summary below still reports the failures
                ' counted before the abort.
                If mvarAbortarProcesoActualBP = True Then
                    Exit For
                End If

            Next

            'Desbloqueamos la pantalla y cerramos la barra de progreso
            MostrarBarraProgreso(False)

            'Muestro mensaje de resumen
            If NumBalExceededMaxRetries > 0 Then
                ' Shown only when at least one frame used up all its attempts; the number given is
                ' the count of such frames.
                MsgBox(mvarCadenasRecursos(1034) & vbNewLine & mvarCadenasRecursos(1035) & NumBalExceededMaxRetries & vbNewLine & mvarCadenasRecursos(1036) _
                       , MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception

            ' Any exception abandons the remaining frames without the summary message.
            MsgBox("207 Error: " & Err.Description, MsgBoxStyle.Critical)

            ' Hidden here as well so the screen does not stay locked after an error.
            MostrarBarraProgreso(False)

        End Try

    End Sub

    'PROCESOS INTERFAZ USUARIO ESPECIFICOS TRANSCEIVER
    Private Function TRNS_ComprobarRespuestaTrama(ByVal Trama As String, ByVal TipoTrama As Integer) As Boolean

        ' Returns True when the reply for Trama has arrived and been handled, which tells the send
        ' loop to stop waiting; False means keep polling until the timeout. TipoTrama is an
        ' Integer compared against the string code constants, so e.g. 10 selects TRNS_LECPARAMETRO
        ' ("10"). A type with no Case, or a case that ends without a Return, yields the default
        ' False.
        Try

            ' An empty frame never counts as answered.
            If Trama.Length = 0 Then Return False

            'Comprobamos variable por variable
            Dim contenidoTrama() As String

            'Reemplazamos los ,, por , , para que no funque raro en el spit
            Trama = Trama.Replace(",,", ", ,")
            ' Run twice because Replace does not revisit its own output: ",,," becomes ", ,,"
            ' after one pass and ", , ," after the second, so every empty field ends up as a
            ' single space. Only the local copy of Trama changes.
            Trama = Trama.Replace(",,", ", ,")

            ' contenidoTrama is read only by the parameter-read and reset cases; field 1 holds the
            ' frame code and field 2 the identifier that is compared.
            contenidoTrama = Trama.Split(",")

            Select Case TipoTrama

                ' A reply counts only when its field 2 equals the sent frame's field 2, both
                ' converted to Integer; a non-numeric field throws and the Catch returns False.
                Case TRNS_LECPARAMETRO

                    If LastTramaConfLecturaTRNS.Length = 0 Then Return False

                    frmMain.lblTextoProgreso.Text = mvarCadenasRecursos(1039)

                    Dim IDTramaSolicitada As Integer
                    Dim IDTramaLeida As Integer
                    Dim TramaLeida() As String
                    Dim TramaLectura As String

                    IDTramaSolicitada = contenidoTrama(2)
                    TramaLectura = LastTramaConfLecturaTRNS
                    TramaLeida = TramaLectura.Split(",")
                    IDTramaLeida = TramaLeida(2)

                    If IDTramaSolicitada = IDTramaLeida Then
                        ' The buffer is cleared before processing so the same reply cannot be
                        ' matched again, even if processing throws; the result of
                        ' TRNS_ProcesarConfirmacionLectura becomes this function's result.
                        LastTramaConfLecturaTRNS = ""
                        Return TRNS_ProcesarConfirmacionLectura(TramaLectura)
                    Else
                        ' A reply for another identifier stays in the buffer, so every later poll
                        ' compares it again until it is replaced.
                        Return False
                    End If

                ' Reads the MTU300 read-confirmation buffer, not a transceiver one. Field 2 equal
                ' to 1 shows the success message and any other number the failure one; either way
                ' the buffer is cleared and True is returned, so a negative answer is not retried.
                Case TRNS_CAMBIO_HORA_COORDINADOR

                    If LastTramaConfLecturaMTU300.Length = 0 Then Return False

                    frmMain.lblTextoProgreso.Text = mvarCadenasRecursos(1039)

                    Dim contenidoRes() As String

                    contenidoRes = LastTramaConfLecturaMTU300.Split(",")

                    If CInt(contenidoRes(2)) = CInt("1") Then
                        MsgBox(mvarCadenasRecursos(1083), MsgBoxStyle.Information)
                    Else
                        MsgBox(mvarCadenasRecursos(1084), MsgBoxStyle.Information)
                    End If

                    LastTramaConfLecturaMTU300 = ""

                    Return True


                ' Any non-empty visible-parameters reply is accepted without matching it to the
                ' request.
                Case TRNS_LECPARAMVISIBLES

                    If LastTramaParametrosVisiblesTRNS.Length = 0 Then Return False

                    frmMain.lblTextoProgreso.Text = mvarCadenasRecursos(1039)

                    ProcesarTramaParametrosVisibles_TRNS(LastTramaParametrosVisiblesTRNS)
                    LastTramaParametrosVisiblesTRNS = ""
                    Return True

                Case TRNS_ESCPARAMETRO

                    If LastTramaConfEscrituraTRNS.Length = 0 Then Return False

                    frmMain.lblTextoProgreso.Text = mvarCadenasRecursos(1039)

                    'Obtengo el ID de la trama a escribir
                    Dim TramaBaliza() As String
                    Dim IDTramaSolicitada As Integer
                    Dim IDTramaLeida As Integer
                    Dim TramaBalizaLeida() As String

                    'Obtengo el ID de la trama a escribir
                    TramaBaliza = Trama.Split(",")
                    ' The sent frame is split again here, after the comma padding above, and its
                    ' field 2 is compared with field 2 of the write confirmation.
                    IDTramaSolicitada = TramaBaliza(2)
                    TramaBalizaLeida = LastTramaConfEscrituraTRNS.Split(",")
                    IDTramaLeida = TramaBalizaLeida(2)

                    'Si los ID son iguales es que la respuesta es correcta
                    If IDTramaSolicitada = IDTramaLeida Then

                        'Compruebo si se ha escrito bien el dato en el dispositivo
                        If CInt(TramaBalizaLeida(4)) = 1 Then
                            ' Field 4 equal to 1 marks a successful write; only then is the buffer
                            ' cleared.
                            LastTramaConfEscrituraTRNS = ""
                            Return True
                        Else
                            ' A matching reply with any other status stays in the buffer, so each
                            ' later poll returns False again and the frame is resent once the
                            ' attempt times out.
                            Return False
                        End If
                    Else
                        Return False
                    End If

                ' Field 2 equal to 1 selects the success message and any other value the error
                ' one. Both paths clear the buffer and return True, so the update is not resent
                ' after a negative answer.
                Case TRNS_ACTUALIZACION_PARAMETROS

                    Dim TramaConfirmacionActParam As String

                    TramaConfirmacionActParam = LastTramaConfActualizacionParametrosTRNS

                    If TramaConfirmacionActParam.Length = 0 Then Return False

                    frmMain.lblTextoProgreso.Text = mvarCadenasRecursos(1039)

                    'Obtengo el contenido de la respuesta
                    If CInt(TramaConfirmacionActParam.Split(",")(2)) = 1 Then
                        MsgBox(mvarCadenasRecursos(1085), MsgBoxStyle.Information)
                    Else
                        MsgBox(mvarCadenasRecursos(1086), MsgBoxStyle.Critical)
                    End If

                    LastTramaConfActualizacionParametrosTRNS = ""

                    Return True

                Case TRNS_INTERROGACION_MASIVA

                    ' The buffer is emptied as soon as it is split, so a failure while building
                    ' the follow-up requests still keeps this reply from being processed twice.
                    If LastTramaBalizasRegistradas.Length = 0 Then Return False

                    frmMain.lblTextoProgreso.Text = mvarCadenasRecursos(1039)

                    Dim i As Integer
                    Dim count As Integer = 0
                    Dim contenidoMascara() As String = Nothing
                    Dim res() As String

                    'OBTENGO cuantas balizas contiene la trama balizas activas
                    'Descomponemos la trama
                    res = LastTramaBalizasRegistradas.Split(",")

                    'Vaciamos la variable de recepcion
                    LastTramaBalizasRegistradas = ""

                    'Procesamos la respuesta
                    For i = 0 To res(2).Length - 1
                        ' Field 2 is read as a mask: for each position i where CharAt gives "1", a
                        ' request "$MTUPC,12,," & i + 1 is added. For example, hits at positions 1
                        ' and 3 give "$MTUPC,12,,2" and "$MTUPC,12,,4". ReDim Preserve grows the
                        ' array by one element for each hit.
                        If CharAt(res(2), i) = "1" Then
                            'Aumentamos el contador
                            count = count + 1
                            'Aumentamos la matriz de tramas solicitadas
                            ReDim Preserve contenidoMascara(count - 1)
                            'Incluyo la informacion de la trama a solicitar
                            contenidoMascara(count - 1) = "$MTUPC,12,," & i + 1
                        End If
                    Next
                    'SI es necesario realizo peticiones al coordinador solicitando el saet concreto detectado
                    'activo en RF
                    If contenidoMascara IsNot Nothing Then
                        ' Runs a complete nested send-and-wait pass for the collected requests
                        ' inside this poll, so the outer wait returns True only after that pass
                        ' ends. With no "1" in the mask the array stays Nothing and no request is
                        ' sent.
                        Call MTU300_Enviar_VectorTramasYProcesarRespuesta(contenidoMascara, "12")
                    End If

                    ' True even when no follow-up request was made.
                    Return True


                Case TRNS_RESET_COORDINADOR

                    ' Decided from the sent frame alone: a frame whose field 1 is "19" counts as
                    ' answered on the first poll, so no reply is awaited.
                    If contenidoTrama(1) = TRNS_RESET_COORDINADOR Then
                        Return True
                    Else
                        Return False
                    End If

                Case TRNS_TELEMANDO

                    ' With no reply yet this case returns nothing explicitly, which yields False.
                    If TramaTRNS_RespuestaTelemando.Length > 0 Then

                        Dim contenidoRes() As String

                        contenidoRes = TramaTRNS_RespuestaTelemando.Split(",")

                        ' Status "1" is success; "9" and every other value show two different
                        ' error messages.
                        If contenidoRes(2) = "1" Then
                            TramaTRNS_RespuestaTelemando = ""
                            MsgBox(mvarCadenasRecursos(1049), MsgBoxStyle.Information)
                            Return True
                        ElseIf contenidoRes(2) = "9" Then
                            TramaTRNS_RespuestaTelemando = ""
                            MsgBox(mvarCadenasRecursos(1050), MsgBoxStyle.Critical)
                            Return False
                        Else
                            TramaTRNS_RespuestaTelemando = ""
                            MsgBox(mvarCadenasRecursos(1051), MsgBoxStyle.Critical)
                            ' For both failure statuses the buffer is cleared and False is
                            ' returned, so the wait runs on to the timeout and the command is sent
                            ' again on the next attempt.
                            Return False
                        End If

                    End If

            End Select

        Catch ex As Exception

            ' Any parse failure, such as a missing field or a non-numeric value, is treated as no
            ' reply yet; a buffer that was not cleared is parsed again on the next poll.
            Return False

        End Try

    End Function

    ''' <summary>
    ''' Checks the transceiver settings fields in a fixed order and stops at the first invalid one,
    ''' showing a message and focusing that field, so the user corrects one field per call. A field
    ''' can only fail the check while it is visible. True means every visible field passed.
    ''' </summary>
    Public Function ComprobarFormularioTRNS() As Boolean

        Try

            With frmMain

                'Validaciones genericas, compruebo que los contenidos esran en el rango y permiten escribir en balizas
                Dim valorTb1 As String

                valorTb1 = .txttrnsPIN.Text.Trim
                ' VerificarValor runs even for hidden fields, since And evaluates both sides, but
                ' only a visible field can fail. For most fields the limit passed is one above the
                ' maximum quoted in the message, e.g. 10000 with (9999).
                If VerificarValor(valorTb1, 10000) = False And .txttrnsPIN.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (9999)", MsgBoxStyle.Critical, "PIN")
                    .txttrnsPIN.Focus()
                    Return False
                End If

                valorTb1 = .txttrnsPUK.Text.Trim
                If VerificarValor(valorTb1, 100000000) = False And .txttrnsPUK.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (99999999)", MsgBoxStyle.Critical, "PUK")
                    .txttrnsPUK.Focus()
                    Return False
                End If

                valorTb1 = .txttrnsRadioModemInicial.Text.Trim
                If VerificarValor(valorTb1, 256) = False And .txttrnsRadioModemInicial.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (0-255)", MsgBoxStyle.Critical)
                    .txttrnsRadioModemInicial.Focus()
                    Return False
                End If

                valorTb1 = .txttrnsRadioModemFinal.Text.Trim
                If VerificarValor(valorTb1, 256) = False And .txttrnsRadioModemFinal.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (0-255)", MsgBoxStyle.Critical)
                    .txttrnsRadioModemFinal.Focus()
                    Return False
                End If

                valorTb1 = .txttrnsTimeoutRadioModem.Text.Trim
                If VerificarValor(valorTb1, 26) = False And .txttrnsTimeoutRadioModem.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (25.5)", MsgBoxStyle.Critical)
                    .txttrnsTimeoutRadioModem.Focus()
                    Return False
                End If

                valorTb1 = .txttrnsFrecInterrogacionMMB02.Text.Trim
                If VerificarValor(valorTb1, 256) = False And .txttrnsFrecInterrogacionMMB02.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (255)", MsgBoxStyle.Critical)
                    .txttrnsFrecInterrogacionMMB02.Focus()
                    Return False
                End If

                valorTb1 = .txttransDuracionSlotRadioModem.Text.Trim
                If VerificarValor(valorTb1, 26) = False And .txttransDuracionSlotRadioModem.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (25.5)", MsgBoxStyle.Critical)
                    .txttransDuracionSlotRadioModem.Focus()
                    Return False
                End If

                valorTb1 = .txttransReintentosMensajesRModem.Text.Trim
                If VerificarValor(valorTb1, 100) = False And .txttransReintentosMensajesRModem.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (99)", MsgBoxStyle.Critical)
                    .txttransReintentosMensajesRModem.Focus()
                    Return False
                End If

                valorTb1 = .txttrnsFrecuenciaSincronizacionRModem.Text.Trim
                If VerificarValor(valorTb1, 100) = False And .txttrnsFrecuenciaSincronizacionRModem.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (99)", MsgBoxStyle.Critical)
                    .txttrnsFrecuenciaSincronizacionRModem.Focus()
                    Return False
                End If

                valorTb1 = .txttrnsDesvioHoras.Text.Trim
                If VerificarValor(valorTb1, 24) = False And .txttrnsDesvioHoras.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (23)", MsgBoxStyle.Critical)
                    .txttrnsDesvioHoras.Focus()
                    Return False
                End If


                valorTb1 = .txttrnsDesvioMinutos.Text.Trim
                If VerificarValor(valorTb1, 60) = False And .txttrnsDesvioMinutos.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (59)", MsgBoxStyle.Critical)
                    .txttrnsDesvioMinutos.Focus()
                    Return False
                End If

                valorTb1 = .txttrnsPassBaliza.Text.Trim
                If VerificarValor(valorTb1, 10000) = False And .txttrnsPassBaliza.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (9999)", MsgBoxStyle.Critical)
                    .txttrnsPassBaliza.Focus()
                    Return False
                End If

                valorTb1 = .txttrnsMinutosOnGPS.Text.Trim
                If VerificarValor(valorTb1, 60) = False And .txttrnsMinutosOnGPS.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (59)", MsgBoxStyle.Critical)
                    .txttrnsMinutosOnGPS.Focus()
                    Return False
                End If

                valorTb1 = .txttrnsMinutosOffGPS.Text.Trim
                If VerificarValor(valorTb1, 60) = False And .txttrnsMinutosOffGPS.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (59)", MsgBoxStyle.Critical)
                    .txttrnsMinutosOffGPS.Focus()
                    Return False
                End If

                valorTb1 = .txttrnsCantidadSatelites.Text.Trim
                If VerificarValor(valorTb1, 100) = False And .txttrnsCantidadSatelites.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (99)", MsgBoxStyle.Critical)
                    .txttrnsCantidadSatelites.Focus()
                    Return False
                End If

                valorTb1 = .txttrnsCalidadMinimagps.Text.Trim
                If VerificarValor(valorTb1, 100) = False And .txttrnsCalidadMinimagps.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (99)", MsgBoxStyle.Critical)
                    .txttrnsCalidadMinimagps.Focus()
                    Return False
                End If

                valorTb1 = .txttrnsTiempoSleepRadio.Text.Trim
                If VerificarValor(valorTb1, 66) = False And .txttrnsTiempoSleepRadio.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (65)", MsgBoxStyle.Critical)
                    .txttrnsTiempoSleepRadio.Focus()
                    Return False
                End If

                valorTb1 = .txttrnsIDRed.Text.Trim
                If VerificarValor(valorTb1, 256) = False And .txttrnsIDRed.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (255)", MsgBoxStyle.Critical)
                    .txttrnsIDRed.Focus()
                    Return False
                End If

                valorTb1 = .txttrnsDuracionSuperframe.Text.Trim
                If VerificarValor(valorTb1, 256) = False And .txttrnsDuracionSuperframe.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (1-255)", MsgBoxStyle.Critical)
                    .txttrnsDuracionSuperframe.Focus()
                    Return False
                End If

                valorTb1 = .txttrnsReenvioMensajesRadio.Text.Trim
                If VerificarValor(valorTb1, 100) = False And .txttrnsReenvioMensajesRadio.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (99)", MsgBoxStyle.Critical)
                    .txttrnsReenvioMensajesRadio.Focus()
                    Return False
                End If

                valorTb1 = .txttrnsMinRefrEstadoBalizas.Text.Trim
                If VerificarValor(valorTb1, 10000) = False And .txttrnsMinRefrEstadoBalizas.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (9999)", MsgBoxStyle.Critical)
                    .txttrnsMinRefrEstadoBalizas.Focus()
                    Return False
                End If

                valorTb1 = .txttrnsMinBalizasInactiva.Text.Trim
                If VerificarValor(valorTb1, 10000) = False And .txttrnsMinBalizasInactiva.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (9999)", MsgBoxStyle.Critical)
                    .txttrnsMinBalizasInactiva.Focus()
                    Return False
                End If

                valorTb1 = .txttrnsHorasResetRadio.Text.Trim
                If VerificarValor(valorTb1, 100) = False And .txttrnsHorasResetRadio.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (99)", MsgBoxStyle.Critical)
                    .txttrnsHorasResetRadio.Focus()
                    Return False
                End If

                ' Text limits count the raw text, spaces included, whereas the numeric fields are
                ' trimmed first. This key may have at most 14 characters; the APN, GPRS user, key
                ' and address may have at most 32.
                If .txttrnsClaveEthernet.Text.Length > 14 And .txttrnsClaveEthernet.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1087), MsgBoxStyle.Critical)
                    .txttrnsClaveEthernet.Focus()
                    Return False
                End If

                If .txttrnsAPN.Text.Length > 32 And .txttrnsAPN.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1088), MsgBoxStyle.Critical)
                    .txttrnsAPN.Focus()
                    Return False
                End If

                If .txttrnsUsuarioGPRS.Text.Length > 32 And .txttrnsUsuarioGPRS.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1089), MsgBoxStyle.Critical)
                    .txttrnsUsuarioGPRS.Focus()
                    Return False
                End If

                If .txttrnsClaveGPRS.Text.Length > 32 And .txttrnsClaveGPRS.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1090), MsgBoxStyle.Critical)
                    .txttrnsClaveGPRS.Focus()
                    Return False
                End If

                If .txttrnsDireccionGPRS.Text.Length > 32 And .txttrnsDireccionGPRS.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1091), MsgBoxStyle.Critical)
                    .txttrnsDireccionGPRS.Focus()
                    Return False
                End If

                valorTb1 = .txttrnsPuertoGPRS.Text.Trim
                If VerificarValor(valorTb1, 65536) = False And .txttrnsPuertoGPRS.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (65535)", MsgBoxStyle.Critical)
                    .txttrnsPuertoGPRS.Focus()
                    Return False
                End If

                valorTb1 = .txttrnsMaxSMSdia.Text.Trim
                If VerificarValor(valorTb1, 256) = False And .txttrnsMaxSMSdia.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (255)", MsgBoxStyle.Critical)
                    .txttrnsMaxSMSdia.Focus()
                    Return False
                End If

                valorTb1 = .txttrnsMinResetIridium.Text.Trim
                If VerificarValor(valorTb1, 256) = False And .txttrnsMinResetIridium.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (255)", MsgBoxStyle.Critical)
                    .txttrnsMinResetIridium.Focus()
                    Return False
                End If

                valorTb1 = .txttrnsMaxIridiumdia.Text.Trim
                If VerificarValor(valorTb1, 100) = False And .txttrnsMaxIridiumdia.Visible = True Then
                    MsgBox(mvarCadenasRecursos(1014) & " (99)", MsgBoxStyle.Critical)
                    .txttrnsMaxIridiumdia.Focus()
                    Return False
                End If

                ' The two phone numbers are checked whether or not they are visible; an empty box
                ' passes and any other text must satisfy IsNumeric.
                If Not IsNumeric(frmMain.txttrnsTelfCContro1.Text) And .txttrnsTelfCContro1.TextLength > 0 Then
                    MsgBox(mvarCadenasRecursos(1092), MsgBoxStyle.Information)
                    .txttrnsTelfCContro1.Focus()
                    Return False
                End If

                If Not IsNumeric(frmMain.txttrnsTelfCContro2.Text) And .txttrnsTelfCContro2.TextLength > 0 Then
                    MsgBox(mvarCadenasRecursos(1092), MsgBoxStyle.Information)
                    .txttrnsTelfCContro2.Focus()
                    Return False
                End If


                ' Reached only when every check has passed. An exception in any check is
                ' swallowed, and the function then ends without a Return, which yields False.
                Return True

            End With

        Catch ex As Exception


        End Try

    End Function

End Module
