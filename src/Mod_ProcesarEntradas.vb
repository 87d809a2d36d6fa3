''' <summary>
''' Receives each incoming comma-separated frame, verifies its checksum, and routes it by its first
''' field (the device tag) and its second field (the numeric reply type) into public module-level
''' variables and flags. Other code reads these as the latest reply of each kind. Status replies are
''' also pushed into grids and, when the matching auto-update checkbox on frmMain is ticked, passed
''' to a per-device status processor. Nothing in this module clears the stored frames or flags, so
''' noticing a fresh reply depends on other code resetting them. A frame whose tag and type are not
''' handled is only logged.
''' </summary>
Module Mod_ProcesarEntradas

    ' Variable global que almacena la última trama recibida
    Public LastTrama As String = ""
    ''' <summary>
    ''' Each of these fields holds the last frame of one reply kind, overwritten by the next one.
    ''' The stored text has its last three characters removed and its empty fields padded with a
    ''' space. It is not the raw frame.
    ''' </summary>
    Public LastTramaConfLecturaMTU300 As String = ""
    Public LastTramaConfEscrituraMTU300 As String = ""
    Public LastTramaConfLecturaTRNS As String = ""
    Public LastTramaConfEscrituraTRNS As String = ""
    Public LastTramaConfBorrarBalizaTRNS As String = ""
    Public LastTramaConfActualizacionParametrosTRNS As String = ""
    Public LastTramaBalizasRegistradas As String = ""
    Public LastTramaACKtelemando As String = ""
    Public LastTramaConfAutoprogramacion As String = ""
    Public LastTramaParametrosVisiblesMTU300 As String = ""
    Public LastTramaParametrosVisiblesTRNS As String = ""
    Public LastTramaRespuestaCambioRedBaliza As String = ""
    Public TramaMTU300_RespuestaEstadoBaliza As String = ""
    Public TramaMTU300_RespuestaEstadoBalizaMemoria As String = ""
    Public TramaTRNS_RespuestaTelemando As String = ""
    ''' <summary>
    ''' These flags are only ever set to True in this module, once the matching reply type arrives,
    ''' and nothing here sets them back to False.
    ''' </summary>
    Public BalizaOcupada As Boolean = False
    Public LastTramaBalizaOcupada As String = ""
    Public BalizaInexistente As Boolean = False
    Public FalloxTimeOut As Boolean = False
    Public FalloXTimeOut_MMB02 As Boolean = False
    Public BalizaOcupada_MMB02 As Boolean = False
    Public TramaMMB02_BalizaOcupada As String = ""
    Public TramaMMB02_RespuestaLecturaParametro As String = ""
    Public TramaMMB02_RespuestaEscrituraParametro As String = ""
    Public TramaMMB02_RespuestaEstadoBaliza As String = ""
    Public TramaMMB02_RespuestaEstadoBalizaMemoria As String = ""
    Public tramaMMB02_RespuestaMensajeAISxEstado As String = ""
    Public TramaMMB02_RespuestaParametrosVisibles As String = ""
    Public TramaMMB02_RespuestaTelemando As String = ""
    Public TramaMMB02_RespuestaCambioNumeroRed As String = ""
    Public TramaMTU400_RespuestaLecturaParametro As String = ""
    Public TramaMTU400_RespuestaEscrituraParametro As String = ""
    Public TramaMMB01_RespuestaEstadoBaliza As String = ""

    ''' <summary>
    ''' Returns quietly on an empty frame, on a failed checksum and on any exception, which is
    ''' logged with the frame as it stood at that point. Each handled type ends with Exit Sub, so
    ''' only frames that reach the end get the unhandled-frame log.
    ''' </summary>
    Public Sub ProcesarTrama_Entrada(trama As String)
        Try
            Dim tramaOriginal As String
            tramaOriginal = trama
            ' Two passes are needed because Replace does not overlap matches. For ",,," the first
            ' pass gives ", ,," and the second gives ", , ,". After these passes an empty field
            ' splits to " " instead of "".
            trama = trama.Replace(",,", ", ,")
            trama = trama.Replace(",,", ", ,")
            frmMain.Logear("<< Proceso entrada <<:" & trama, "", Color.SeaGreen)
            ' Empty input is dropped without a log entry. Lengths 1 to 3 are logged in red and
            ' dropped.
            If trama.Length = 0 Then Exit Sub
            If trama.Length <= 3 Then
                frmMain.Logear("", " Descartado entrada por longitud inferior a 3  :" & trama, Color.Red)
                Exit Sub
            End If

            ' The last three characters are removed before splitting. The checksum below is still
            ' checked against tramaOriginal, which keeps them.
            trama = trama.Substring(0, trama.Length - 3)

            Dim Elementos As String() = trama.Split(CChar(","))
            Dim Tipo As Integer
            If Elementos.Length > 0 Then
                ' The checksum is checked before any field is parsed, so a corrupt frame never
                ' changes the stored replies or flags.
                If Not ComprobarChecksum(tramaOriginal) Then
                    frmMain.Logear("", "Error de checksum: " & tramaOriginal, Color.Red)
                    Exit Sub
                End If
                If Elementos(0) = "$MT300" Then
                    ' If there is no second field, or it is not numeric, the exception goes to the
                    ' Catch below and the frame is only logged.
                    Tipo = CInt(Elementos(1))
                    ' Detectamos el tipo de respuesta
                    Select Case Tipo
                        ' A Case with no statements does nothing, and VB does not fall through to
                        ' the next Case. Types 4, 9 and 13 therefore leave the Select and reach
                        ' the unhandled-frame log at the end.
                        Case 4
                        Case 9
                        Case 13
                        Case 1
                            TramaMTU300_RespuestaEstadoBaliza = trama
                            ' The grid is filled every time. The status processor runs only while
                            ' the auto-update checkbox is ticked.
                            Mod_MTU300_LeerParametros.RellenarGrid_EstadoBaliza(trama)
                            ' Gestion del Estado automatico 
                            If frmMain.chkEstadoActualizacionAutomatica.CheckState = CheckState.Checked Then
                                Call MTU300_ProcesarEstadoBaliza(trama)
                            End If
                            Exit Sub
                        Case 2
                            LastTramaConfLecturaMTU300 = trama
                            Exit Sub
                        Case 3
                            LastTramaConfEscrituraMTU300 = trama
                            Exit Sub
                        Case 5
                            LastTramaACKtelemando = trama
                            Exit Sub
                        Case 6
                            BalizaOcupada = True
                            LastTramaBalizaOcupada = trama
                            Exit Sub
                        Case 7
                            BalizaInexistente = True
                            Exit Sub
                        Case 8
                            FalloxTimeOut = True
                            Exit Sub
                        Case 10
                            LastTramaConfLecturaTRNS = trama
                            Exit Sub
                        Case 11
                            LastTramaConfEscrituraTRNS = trama
                            Exit Sub
                        Case 12


                            ' This stored-status reply fills the same grid as type 1 but never
                            ' starts the automatic status processing.
                            Call Mod_MTU300_LeerParametros.RellenarGrid_EstadoBaliza(trama)
                            TramaMTU300_RespuestaEstadoBalizaMemoria = trama
                            Exit Sub

                        Case 14
                            ' The message box is modal, so this call blocks until the user closes
                            ' it.
                            MsgBox(mvarCadenasRecursos(1071), MsgBoxStyle.Critical, "Error")
                            Exit Sub
                        Case 15
                            LastTramaConfActualizacionParametrosTRNS = trama
                            Exit Sub
                        Case 16
                            LastTramaConfBorrarBalizaTRNS = trama
                            Exit Sub
                        ' Type 18 has no statements of its own and does not share type 17's
                        ' branch. Types 19 and 22 below behave the same way.
                        Case 18
                        Case 17
                            LastTramaBalizasRegistradas = trama
                            Exit Sub
                        Case 19
                        Case 20
                            LastTramaParametrosVisiblesTRNS = trama
                            Exit Sub
                        Case 21
                            TramaTRNS_RespuestaTelemando = trama
                            Exit Sub
                        Case 22
                        Case 23
                            ' Type 23 overwrites the same variable as type 2, so a reader of
                            ' LastTramaConfLecturaMTU300 cannot tell the two apart.
                            LastTramaConfLecturaMTU300 = trama
                            Exit Sub
                        Case 80
                            LastTramaRespuestaCambioRedBaliza = trama
                            Exit Sub
                        Case 81
                            LastTramaConfAutoprogramacion = trama
                            Exit Sub
                        Case 82
                            LastTramaParametrosVisiblesMTU300 = trama
                            Exit Sub
                    End Select
                End If
                If Elementos(0) = "$MMB02" Then
                    ' The $MMB02 types follow the same pattern as $MT300, with separate variables
                    ' and flags. The empty types 4, 7, 9, 10 and 11 go to the unhandled log.
                    Tipo = CInt(Elementos(1))
                    ' Detectamos el tipo de respuesta
                    Select Case Tipo
                        Case 4
                        Case 7
                        Case 9
                        Case 10
                        Case 11
                        Case 1
                            TramaMMB02_RespuestaEstadoBaliza = trama
                            Call Mod_MMB02_LeerParametros.RellenarGrid_MMBEstadoBaliza(trama)
                            ' Gestion del Estado automatico 
                            If frmMain.chkmmbEstadoActualizacionAuto.CheckState = CheckState.Checked Then
                                Call MMB02_ProcesarEstadoBaliza(trama)
                            End If
                            Exit Sub
                        Case 2
                            TramaMMB02_RespuestaLecturaParametro = trama
                            Exit Sub
                        Case 3
                            TramaMMB02_RespuestaEscrituraParametro = trama
                            Exit Sub
                        Case 5
                            TramaMMB02_RespuestaTelemando = trama
                            Exit Sub
                        Case 6
                            BalizaOcupada_MMB02 = True
                            TramaMMB02_BalizaOcupada = trama
                            Exit Sub
                        Case 8
                            FalloXTimeOut_MMB02 = True
                            Exit Sub
                        Case 12
                            TramaMMB02_RespuestaEstadoBalizaMemoria = trama
                            ' As with $MT300 type 12, the stored status only fills the grid, with
                            ' no automatic processing.
                            Mod_MMB02_LeerParametros.RellenarGrid_MMBEstadoBaliza(trama)
                            Exit Sub
                        Case 13
                            tramaMMB02_RespuestaMensajeAISxEstado = trama
                            Exit Sub
                        Case 80
                            TramaMMB02_RespuestaCambioNumeroRed = trama
                            Exit Sub
                        Case 82
                            TramaMMB02_RespuestaParametrosVisibles = trama
                            Exit Sub
                    End Select
                End If
                If Elementos(0) = "$MT400" Then
                    ' Only the read and write confirmations (types 2 and 3) are stored for $MT400.
                    ' Any other type is logged as unhandled.
                    Tipo = CInt(Elementos(1))
                    ' Detectamos el tipo de respuesta
                    Select Case Tipo
                        Case 2
                            TramaMTU400_RespuestaLecturaParametro = trama
                            Exit Sub
                        Case 3
                            TramaMTU400_RespuestaEscrituraParametro = trama
                            Exit Sub
                    End Select
                End If
                'MMB01
                If Elementos(0) = "$MMB01" Then
                    Tipo = CInt(Elementos(1))
                    ' Detectamos el tipo de respuesta
                    Select Case Tipo
                        Case 1
                            ' Unlike the other devices, no grid is filled for $MMB01 here. The
                            ' frame is stored and, if the checkbox is ticked, processed.
                            TramaMMB01_RespuestaEstadoBaliza = trama
                            ' Gestion del Estado automatico 
                            If frmMain.chkMMB01EstadoActualizacionAutomatica.CheckState = CheckState.Checked Then
                                Call MMB01_ProcesarEstadoBaliza(trama)
                            End If
                            Exit Sub
                        Case 12
                            ' The status kept in the coordinator fills the same reply as code 1.
                            TramaMMB01_RespuestaEstadoBaliza = trama
                            Exit Sub
                        ' Type 2 has an empty branch, so it ends at the unhandled-frame log.
                        Case 2
                    End Select
                End If

                ' Reached by frames with a valid checksum whose tag is unknown or whose type has
                ' no branch or an empty one.
                frmMain.Logear(" Trama válida sin acción asociada:" & trama, "", Color.Red)

            End If
        Catch ex As Exception
            frmMain.Logear("!! Excepción al procesar la trama : " & trama, "", Color.Red)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Returns LastTrama, which nothing in this module assigns, so it stays at its initial empty
    ''' string unless other code sets it.
    ''' </summary>
    Public Function UltimaTramaRecibida() As String
        Try
            UltimaTramaRecibida = LastTrama
        Catch ex As Exception
            UltimaTramaRecibida = ""
            Exit Function
        End Try
    End Function

End Module
