' Builds and sends $MTUPC request frames that ask a beacon for its status, for its status held in
' memory, or for the contents of one AIS message, and finds the status-grid row for a beacon
' number. Each request sub first checks PuertoConectado and that a target has been given, and
' shows a resource string when either check fails. A target is a name or number in the text boxes
' or, for two of the subs, the ticked direct RS232 box. The sub then puts its frame in a
' one-element array and empties the matching reply holder. It hands the array to
' MMB02_Enviar_VectorTramasYProcesarRespuesta with a code (1, 13 or 12) that equals the frame's
' second field. The two subs that wipe the status tab save the target fields and check boxes first
' and restore them afterwards.
Partial Module Mod_MMB02_LeerParametros

    ''' <summary>
    ''' Buscar siguiente posición de la tabla con el número de la baliza indicado
    ''' </summary>
    Private Function PosicionEscribirGrid_MMB(ByVal numBaliza As String) As Integer
        ' ------------------------------------------------------------------------------------
        Try

            ' -- Si grid vacío añadir una fila más.
            If Not frmMain.dgvMMBEstado.Rows.Count > 0 Then
                ' An empty grid gets its first row, and index 0 is returned without any search.
                frmMain.dgvMMBEstado.Rows.Add(1)
                Return 0
            End If


            ' -- Si grid con filas buscar si existe baliza
            For i As Integer = 0 To frmMain.dgvMMBEstado.Rows.Count - 1 Step 1
                ' Compares each colNum cell with the given number; the first match wins, so with
                ' duplicates the lower index is returned.
                If (frmMain.dgvMMBEstado.Item("colNum", i).Value = numBaliza) Then
                    Return i
                End If
            Next

            ' -- La baliza no existe -> crear nueva línea
            frmMain.dgvMMBEstado.Rows.Add(1)
            ' When no row matches, a row is appended and its index is Count - 1; for example, 3
            ' existing rows give index 3.
            Return frmMain.dgvMMBEstado.Rows.Count - 1

        Catch ex As Exception
            ' Any exception while reading the grid gives -1, so callers must check the index
            ' before using it.
            Return -1
        End Try
        ' ------------------------------------------------------------------------------------
    End Function

    ''' <summary>
    ''' Enviar petición de estado a baliza indicada
    ''' </summary>
    Public Sub MMB02_PeticionEstado_Baliza()
        ' ------------------------------------------------------------------------------------
        Try
            ' Nothing is sent unless the port is connected; otherwise resource string 1003 is
            ' shown.
            If PuertoConectado Then

                ' A target is required: a name, a number, or the ticked direct RS232 box. If none
                ' of the three is given, resource string 1017 is shown.
                If frmMain.txtMMBEstadoNombre.TextLength > 0 Or frmMain.txtMMBEstadoNumero.TextLength > 0 Or frmMain.chkmmbEstadoConexionRS232.CheckState = CheckState.Checked Then

                    Dim TramaEnviar(0) As String

                    Dim strNombreDestino As String = ""
                    Dim strNumeroDestino As String = ""

                    If frmMain.chkmmbEstadoConexionRS232.CheckState = CheckState.Checked Then
                        ' Over TCP/IP, the direct serial request is refused and the box
                        ' is unchecked before leaving, so the next request goes by name or number.
                        If mvarTipo_Conexion = frmMain.TipoConexion.TCPIP Then
                            MsgBox(mvarCadenasRecursos(1031), vbInformation)
                            frmMain.chkmmbEstadoConexionRS232.CheckState = CheckState.Unchecked
                            Exit Sub
                        Else
                            ' For a direct serial connection the beacon is addressed with empty
                            ' name and number fields.
                            strNombreDestino = ""
                            strNumeroDestino = ""
                        End If
                    Else
                        ' With the box unticked, the target is taken from the name and number text
                        ' boxes as typed.
                        strNombreDestino = frmMain.txtMMBEstadoNombre.Text
                        strNumeroDestino = frmMain.txtMMBEstadoNumero.Text
                        If strNombreDestino.Length = 0 And strNumeroDestino.Length = 0 Then
                            MostrarBarraProgreso(False)
                            MsgBox(mvarCadenasRecursos(1017), vbInformation)
                        End If
                    End If
                    ' Frame example: name B1 and number 7 give $MTUPC,01,B1,7, while a direct
                    ' RS232 request gives $MTUPC,01,,.
                    TramaEnviar(0) = "$MTUPC,01," & strNombreDestino & "," & strNumeroDestino

                    ' Both check boxes and the target are kept in locals because Borrar_Formulario
                    ' below clears the status tab. They are written back straight after it, so the
                    ' request settings survive the wipe.
                    Dim Estado As CheckState = frmMain.chkmmbEstadoConexionRS232.CheckState
                    Dim Estado2 As CheckState = frmMain.chkmmbEstadoActualizacionAuto.CheckState


                    ' -- Limpiar campos
                    Borrar_Formulario(frmMain.tabEstadoMMB02)

                    frmMain.chkmmbEstadoConexionRS232.CheckState = Estado
                    frmMain.chkmmbEstadoActualizacionAuto.CheckState = Estado2
                    frmMain.txtMMBEstadoNombre.Text = strNombreDestino
                    frmMain.txtMMBEstadoNumero.Text = strNumeroDestino


                    ' -- Inicializar variable con la trama recibida
                    TramaMMB02_RespuestaEstadoBaliza = ""

                    ' The reply holder was emptied just above so that a reply left from an earlier
                    ' request is not read as this one. The request is then logged in blue and sent
                    ' as a one-frame array with code 1, matching the 01 in the frame.
                    frmMain.Logear("", " -- Petición de estado MMB02 en la baliza : " & strNombreDestino & " - " & strNumeroDestino, Color.Blue)

                    '-------envio de la trama
                    MMB02_Enviar_VectorTramasYProcesarRespuesta(TramaEnviar, 1)
                Else
                    MsgBox(mvarCadenasRecursos(1017), vbInformation)
                End If
            Else
                MsgBox(mvarCadenasRecursos(1003), vbInformation, "Error")
            End If  ' --  If PuertoConectado Then
        Catch ex As Exception
            ' Any exception is reported in a message box with Err.Description instead of being
            ' passed to the caller.
            MsgBox(Err.Description, vbInformation)
        End Try
        ' ------------------------------------------------------------------------------------
    End Sub


    ''' <summary>
    ''' Enviar petición de estado a baliza indicada para el mensaje AIS indicado
    ''' </summary>
    Public Sub MMB02_PeticionEstado_MensajeAIS(ByVal NumMensaje As String)
        ' ------------------------------------------------------------------------------------
        Try
            If PuertoConectado Then

                If frmMain.txtMMBEstadoNombre.TextLength > 0 Or frmMain.txtMMBEstadoNumero.TextLength > 0 Or frmMain.chkmmbEstadoConexionRS232.CheckState = CheckState.Checked Then
                    Dim TramaEnviar(0) As String

                    Dim strNombreDestino As String = ""
                    Dim strNumeroDestino As String = ""

                    ' RS232 and TCP/IP are handled as in the status request: over TCP/IP resource
                    ' string 1031 is shown, the box is unticked and nothing is sent.
                    If frmMain.chkmmbEstadoConexionRS232.CheckState = CheckState.Checked Then
                        If mvarTipo_Conexion = frmMain.TipoConexion.TCPIP Then
                            MsgBox(mvarCadenasRecursos(1031), vbInformation)
                            frmMain.chkmmbEstadoConexionRS232.CheckState = CheckState.Unchecked
                            Exit Sub
                        Else
                            strNombreDestino = ""
                            strNumeroDestino = ""
                        End If
                    Else
                        strNombreDestino = frmMain.txtMMBEstadoNombre.Text
                        strNumeroDestino = frmMain.txtMMBEstadoNumero.Text
                        If strNombreDestino.Length = 0 And strNumeroDestino.Length = 0 Then
                            MostrarBarraProgreso(False)
                            MsgBox(mvarCadenasRecursos(1017), vbInformation)
                        End If
                    End If
                    ' The message number is appended as a fourth field; for example, message 21 to
                    ' beacon B1 with number 7 gives $MTUPC,13,B1,7,21.
                    TramaEnviar(0) = "$MTUPC,13," & strNombreDestino & "," & strNumeroDestino & "," & NumMensaje

                    ' -- Poner los campos en nada
                    If NumMensaje = "6" Then
                        ' Only messages 6, 8 and 21 have a grid whose value column is blanked
                        ' before the request, and any other number leaves every grid as it is.
                        ' Unlike the status request, the rest of the tab is not cleared.
                        For K As Integer = 0 To frmMain.dgvmmbEstadoMensaje6.Rows.Count - 1
                            frmMain.dgvmmbEstadoMensaje6.Item("Colmsg6Valor", K).Value = ""
                        Next
                    ElseIf NumMensaje = "8" Then
                        For K As Integer = 0 To frmMain.dgvmmbEstadoMensaje8.Rows.Count - 1
                            frmMain.dgvmmbEstadoMensaje8.Item("Colmsg8Valor", K).Value = ""
                        Next
                    ElseIf NumMensaje = "21" Then
                        For K As Integer = 0 To frmMain.dgvmmbEstadoMensaje21.Rows.Count - 1
                            frmMain.dgvmmbEstadoMensaje21.Item("Colmsg21Valor", K).Value = ""
                        Next
                    End If

                    ' -- Inicializar variable con la trama recibida
                    tramaMMB02_RespuestaMensajeAISxEstado = ""
                    frmMain.Logear("", " -- Petición de información mensaje AIS nº " & NumMensaje & " : " & strNombreDestino & " - " & strNumeroDestino, Color.Blue)
                    ' The frame is sent with code 13 after tramaMMB02_RespuestaMensajeAISxEstado,
                    ' the holder for this reply, has been emptied.
                    MMB02_Enviar_VectorTramasYProcesarRespuesta(TramaEnviar, 13)
                Else
                    MsgBox(mvarCadenasRecursos(1017), vbInformation, "Error")
                End If
            Else
                MsgBox(mvarCadenasRecursos(1003), vbInformation, "Error")
            End If  ' --  If PuertoConectado Then
        Catch ex As Exception
            MsgBox(Err.Description, vbInformation)
        End Try
        ' ------------------------------------------------------------------------------------
    End Sub


    ''' <summary>
    ''' Enviar petición de estado en memoria a baliza indicada
    ''' </summary>
    Public Sub MMB02_PeticionEstado_EnMemoria_Baliza()
        ' ------------------------------------------------------------------------------------
        Try
            If PuertoConectado Then

                ' Unlike the other two requests, the RS232 box does not count as a target here and
                ' there is no TCP/IP check, so a name or a number is required.
                If frmMain.txtMMBEstadoNombre.TextLength > 0 Or frmMain.txtMMBEstadoNumero.TextLength > 0 Then

                    Dim TramaEnviar(0) As String
                    ' The frame is built straight from the text boxes, e.g. $MTUPC,12,B1,7, or
                    ' $MTUPC,12,,7 when only a number is given.
                    TramaEnviar(0) = "$MTUPC,12," & frmMain.txtMMBEstadoNombre.Text & "," & frmMain.txtMMBEstadoNumero.Text

                    Dim strNombreDestino As String = frmMain.txtMMBEstadoNombre.Text
                    Dim strNumeroDestino As String = frmMain.txtMMBEstadoNumero.Text
                    ' These values are saved before the wipe and restored after it, as in the
                    ' status request.
                    Dim Estado As CheckState = frmMain.chkmmbEstadoConexionRS232.CheckState
                    Dim Estado2 As CheckState = frmMain.chkmmbEstadoActualizacionAuto.CheckState

                    ' -- Limpiar campos
                    Borrar_Formulario(frmMain.tabEstadoMMB02) ' Limpiar el formulario de estado

                    frmMain.chkmmbEstadoConexionRS232.CheckState = Estado
                    frmMain.chkmmbEstadoActualizacionAuto.CheckState = Estado2
                    frmMain.txtMMBEstadoNombre.Text = strNombreDestino
                    frmMain.txtMMBEstadoNumero.Text = strNumeroDestino

                    ' -- Inicializar variable con la trama recibida
                    TramaMMB02_RespuestaEstadoBalizaMemoria = ""
                    ' TramaMMB02_RespuestaEstadoBalizaMemoria is emptied first, and the frame is
                    ' then sent with code 12.
                    MMB02_Enviar_VectorTramasYProcesarRespuesta(TramaEnviar, 12)
                Else
                    MsgBox(mvarCadenasRecursos(1017), vbInformation)
                End If
            Else
                MsgBox(mvarCadenasRecursos(1003), vbInformation, "Error")
            End If  ' --  If PuertoConectado Then
        Catch ex As Exception
            MsgBox(Err.Description, vbInformation)
        End Try
        ' ------------------------------------------------------------------------------------
    End Sub

End Module
