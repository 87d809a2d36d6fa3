' Reads, checks and writes a beacon device's configuration through the main form, and exchanges
' comma-separated command frames with the device. ComprobarFormularioMTU300 vets the visible
' configuration boxes. EscribirFicheroIridium packs those boxes into a binary .sbd file, and
' LeerFicheroIridium unpacks such a file back into the form, showing only the fields whose
' presence flag is set. MTU300_Enviar_VectorTramasYProcesarRespuesta sends frames one at a time
' and polls MTU300_ComprobarRespuestaTrama, which compares shared reply strings with the sent
' frame and passes matching replies to processors such as MTU300_ProcesarEstadoBaliza.
' MTU300_PeticionEstadoBaliza and EliminarBalizaRed each build one frame, empty the reply string
' they depend on, and then call the sender.
Option Explicit On
''' <summary>
''' Every member is shared through the module and works on the default frmMain instance, not on a
''' form passed in, so the form must be loaded before any of these routines run.
''' </summary>
Module Mod_MTU300_Main
    ''' <summary>
    ''' Returns True only when every visible box passes its check. The first failing box gets a
    ''' critical message and the focus, and the function stops there, returning the False set on
    ''' entry; any exception is swallowed by the empty Catch and also yields False. Each test uses
    ''' the non-short-circuit And, so VerificarValor runs even for hidden boxes, but its result only
    ''' counts when the box is visible. Limits are exclusive: a limit of 256 admits values up to
    ''' 255, the range of the single bytes EscribirFicheroIridium stores with CByte.
    ''' </summary>
    Public Function ComprobarFormularioMTU300() As Boolean
        Dim mStrCadena As String
        ComprobarFormularioMTU300 = False
        Try
            Dim IznForm As Transceiver.frmMain
            ' A local alias for the default form instance; setting it to Nothing at the end only
            ' drops this reference and leaves the form open.
            IznForm = frmMain
            
            ' mStrCadena is passed ByRef, so VerificarValor overwrites it with its
            ' CorreccionDecimal result; the textbox itself keeps the text as typed.
            mStrCadena = IznForm.txtIDred.Text.Trim
            If Not VerificarValor(mStrCadena, 256) And IznForm.txtIDred.Visible Then
                MsgBox(mvarCadenasRecursos(1014), MsgBoxStyle.Critical)
                IznForm.txtIDred.Focus()
                Exit Function
            End If
            
            mStrCadena = IznForm.txtUltimaIDL.Text.Trim
            If Not VerificarValor(mStrCadena, 256) And IznForm.txtUltimaIDL.Visible Then
                MsgBox(mvarCadenasRecursos(1014), MsgBoxStyle.Critical)
                IznForm.txtUltimaIDL.Focus()
                Exit Function
            End If
            
            mStrCadena = IznForm.txtUltimaIDH.Text.Trim
            If Not VerificarValor(mStrCadena, 256) And IznForm.txtUltimaIDH.Visible Then
                MsgBox(mvarCadenasRecursos(1014), MsgBoxStyle.Critical)
                IznForm.txtUltimaIDH.Focus()
                Exit Function
            End If
            
            mStrCadena = IznForm.txtMinutMaxSinNot.Text.Trim
            ' This value is written to the file as two bytes, high byte first, so the limit 65536
            ' admits up to 65535; for example 1000 is stored as 1000 \ 256 = 3 and 1000 Mod 256 =
            ' 232.
            If Not VerificarValor(mStrCadena, 65536) And IznForm.txtMinutMaxSinNot.Visible Then
                MsgBox(mvarCadenasRecursos(1014), MsgBoxStyle.Critical)
                IznForm.txtMinutMaxSinNot.Focus()
                Exit Function
            End If
            
            mStrCadena = IznForm.txtLongSuperframe.Text.Trim
            If Not VerificarValor(mStrCadena, 256) And IznForm.txtLongSuperframe.Visible Then
                MsgBox(mvarCadenasRecursos(1014), MsgBoxStyle.Critical)
                IznForm.txtLongSuperframe.Focus()
                Exit Function
            End If

            ' The beacon name is checked by length only, on the untrimmed text, so anything from 1
            ' to 14 characters passes. EscribirFicheroIridium stores the length in data byte 6 and
            ' the characters from byte 7 on, and the 14-character limit keeps them within bytes 7
            ' to 20.
            If (IznForm.txtIDBaliza.Text.Length = 0 Or IznForm.txtIDBaliza.Text.Length > 14) And IznForm.txtIDBaliza.Visible Then
                MsgBox(mvarCadenasRecursos(1014), MsgBoxStyle.Critical)
                IznForm.txtIDBaliza.Focus()
                Exit Function
            End If
                
            mStrCadena = IznForm.txtNumBaliza.Text.Trim
            ' The beacon number travels as two bytes; the limit 1000 admits up to 999, the figure
            ' shown in the message.
            If Not VerificarValor(mStrCadena, 1000) And IznForm.txtNumBaliza.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (999)", MsgBoxStyle.Critical)
                IznForm.txtNumBaliza.Focus()
                Exit Function
            End If
            
            mStrCadena = IznForm.txtTensionBateriaBaja.Text.Trim
            ' The decimal boxes use VerificarValorDouble, so no rounding takes place: with a limit
            ' of 100.0, 99.99 passes and 100 fails. These four values are stored as two-byte
            ' integers after ConvertirDecimalEntero with two decimals, and LeerFicheroIridium
            ' shows them again by inserting a point before the last two digits.
            If Not VerificarValorDouble(mStrCadena, 100.0) And IznForm.txtTensionBateriaBaja.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (99.99).", MsgBoxStyle.Critical)
                IznForm.txtTensionBateriaBaja.Focus()
                Exit Function
            End If
            
            mStrCadena = IznForm.txtMaxCorrienteBaliza.Text.Trim
            If Not VerificarValorDouble(mStrCadena, 100.0) And IznForm.txtMaxCorrienteBaliza.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (99.99).", MsgBoxStyle.Critical)
                IznForm.txtMaxCorrienteBaliza.Focus()
                Exit Function
            End If
            
            mStrCadena = IznForm.txtCorrienteNoche.Text.Trim
            If Not VerificarValorDouble(mStrCadena, 100.0) And IznForm.txtCorrienteNoche.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (99.99).", MsgBoxStyle.Critical)
                IznForm.txtCorrienteNoche.Focus()
                Exit Function
            End If


            mStrCadena = IznForm.txtCorrienteDetecNoche.Text.Trim
            If Not VerificarValorDouble(mStrCadena, 100.0) And IznForm.txtCorrienteDetecNoche.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (99.99).", MsgBoxStyle.Critical)
                IznForm.txtCorrienteDetecNoche.Focus()
                Exit Function
            End If
            
            mStrCadena = IznForm.txtTmpDeteccionDia.Text.Trim
            If Not VerificarValor(mStrCadena, 256) And IznForm.txtTmpDeteccionDia.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (255)", MsgBoxStyle.Critical)
                IznForm.txtTmpDeteccionDia.Focus()
                Exit Function
            End If
                            
            mStrCadena = IznForm.txtMaximaTemperatura.Text.Trim
            If Not VerificarValor(mStrCadena, 100) And IznForm.txtMaximaTemperatura.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (99)", MsgBoxStyle.Critical)
                IznForm.txtMaximaTemperatura.Focus()
                Exit Function
            End If
                            
            mStrCadena = IznForm.txtTiempoOnGPS.Text.Trim
            If Not VerificarValor(mStrCadena, 256) And IznForm.txtTiempoOnGPS.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (255)", MsgBoxStyle.Critical)
                IznForm.txtTiempoOnGPS.Focus()
                Exit Function
            End If

            mStrCadena = IznForm.txtTiempoGPSoff.Text.Trim
            If Not VerificarValor(mStrCadena, 256) And IznForm.txtTiempoGPSoff.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (255)", MsgBoxStyle.Critical)
                IznForm.txtTiempoGPSoff.Focus()
                Exit Function
            End If

            mStrCadena = IznForm.txtRadioBorneo.Text.Trim
            ' The radius and the distance variation below are both stored as two bytes, so the
            ' four-digit limit of 10000 stays far inside the 65535 those bytes could hold.
            If Not VerificarValor(mStrCadena, 10000) And IznForm.txtRadioBorneo.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (9999).", MsgBoxStyle.Critical)
                IznForm.txtRadioBorneo.Focus()
                Exit Function
            End If
                            
            mStrCadena = IznForm.txtMaximaVariacionDistancia.Text.Trim
            If Not VerificarValor(mStrCadena, 10000) And IznForm.txtMaximaVariacionDistancia.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (9999).", MsgBoxStyle.Critical)
                IznForm.txtMaximaVariacionDistancia.Focus()
                Exit Function
            End If
                
            mStrCadena = IznForm.txtMinimaCalidadGPS.Text.Trim
            ' The limit 9.91 lies just above 9.9, so 9.9 passes and 10 fails. This value travels
            ' in a single byte with one decimal; LeerFicheroIridium shows a stored 45 as 4.5.
            If Not VerificarValorDouble(mStrCadena, 9.91) And IznForm.txtMinimaCalidadGPS.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (10)", MsgBoxStyle.Critical)
                IznForm.txtMinimaCalidadGPS.Focus()
                Exit Function
            End If
                            
            mStrCadena = IznForm.txtMinSatelites.Text.Trim
            If Not VerificarValor(mStrCadena, 100) And IznForm.txtMinSatelites.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (99)", MsgBoxStyle.Critical)
                IznForm.txtMinSatelites.Focus()
                Exit Function
            End If
                            
            mStrCadena = IznForm.txtRPM.Text.Trim
            ' The limit 20.01 lets 20.0 through and rejects 20.1. The value is also a one-decimal
            ' single byte, and LeerFicheroIridium shows a stored 200 as 20.0.
            If Not VerificarValorDouble(mStrCadena, 20.01) And IznForm.txtRPM.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (20.0).", MsgBoxStyle.Critical)
                IznForm.txtRPM.Focus()
                Exit Function
            End If

            mStrCadena = IznForm.txtPassword.Text.Trim
            ' The password is stored big-endian in data bytes 44 and 45, and the limit admits up
            ' to the 9999 shown in the message.
            If Not VerificarValor(mStrCadena, 10000) And IznForm.txtPassword.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (9999).", MsgBoxStyle.Critical)
                IznForm.txtPassword.Focus()
                Exit Function
            End If

            mStrCadena = IznForm.txtDesvioHoras.Text.Trim
            If Not VerificarValor(mStrCadena, 24) And IznForm.txtDesvioHoras.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (23)", MsgBoxStyle.Critical)
                IznForm.txtDesvioHoras.Focus()
                Exit Function
            End If
            
            mStrCadena = IznForm.txtDesvioMin.Text.Trim
            If Not VerificarValor(mStrCadena, 60) And IznForm.txtDesvioMin.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (60)", MsgBoxStyle.Critical)
                IznForm.txtDesvioMin.Focus()
                Exit Function
            End If
                                
            mStrCadena = IznForm.txtHorasResetRadio.Text.Trim
            If Not VerificarValor(mStrCadena, 100) And IznForm.txtHorasResetRadio.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (99)", MsgBoxStyle.Critical)
                IznForm.txtHorasResetRadio.Focus()
                Exit Function
            End If
                            
            mStrCadena = IznForm.txtAjusteCorrienteBaliza.Text.Trim
            ' The current adjustment is stored as two bytes (55 and 56), and the four-digit limit
            ' keeps it well inside that range.
            If Not VerificarValor(mStrCadena, 10000) And IznForm.txtAjusteCorrienteBaliza.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (9999)", MsgBoxStyle.Critical)
                IznForm.txtAjusteCorrienteBaliza.Focus()
                Exit Function
            End If
                            
            mStrCadena = IznForm.txtOffsetSincronismo.Text.Trim
            If Not VerificarValor(mStrCadena, 100) And IznForm.txtOffsetSincronismo.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (99)", MsgBoxStyle.Critical)
                IznForm.txtOffsetSincronismo.Focus()
                Exit Function
            End If
                                
            mStrCadena = IznForm.txtMinInterrogacion.Text.Trim
            If Not VerificarValor(mStrCadena, 100) And IznForm.txtMinInterrogacion.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (99)", MsgBoxStyle.Critical)
                IznForm.txtMinInterrogacion.Focus()
                Exit Function
            End If
                                
            mStrCadena = IznForm.txtMinutosInterrogacionMFSINCLOC.Text.Trim
            If Not VerificarValor(mStrCadena, 100) And IznForm.txtMinutosInterrogacionMFSINCLOC.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (99)", MsgBoxStyle.Critical)
                IznForm.txtMinutosInterrogacionMFSINCLOC.Focus()
                Exit Function
            End If
                                
            mStrCadena = IznForm.txtMinutosResetMFSINCLOC.Text.Trim
            If Not VerificarValor(mStrCadena, 100) And IznForm.txtMinutosResetMFSINCLOC.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (99)", MsgBoxStyle.Critical)
                IznForm.txtMinutosResetMFSINCLOC.Focus()
                Exit Function
            End If
            
            mStrCadena = IznForm.txtTmpActivacionExt1.Text.Trim
            ' VerificarValor converts with CInt, which rounds, so a decimal time is judged by its
            ' rounded whole value; a corrected value of 999.4 counts as 999 and passes the limit
            ' of 1000.
            If Not VerificarValor(mStrCadena, 1000) And IznForm.txtTmpActivacionExt1.Visible Then
                MsgBox(mvarCadenasRecursos(1014), MsgBoxStyle.Critical)
                IznForm.txtTmpActivacionExt1.Focus()
                Exit Function
            End If

            mStrCadena = IznForm.txtTmpActivacionExt2.Text.Trim
            If Not VerificarValor(mStrCadena, 1000) And IznForm.txtTmpActivacionExt2.Visible Then
                MsgBox(mvarCadenasRecursos(1014), MsgBoxStyle.Critical)
                IznForm.txtTmpActivacionExt2.Focus()
                Exit Function
            End If

            mStrCadena = IznForm.txtTmpActivacionExt3.Text.Trim
            If Not VerificarValor(mStrCadena, 1000) And IznForm.txtTmpActivacionExt3.Visible Then
                MsgBox(mvarCadenasRecursos(1014), MsgBoxStyle.Critical)
                IznForm.txtTmpActivacionExt3.Focus()
                Exit Function
            End If

            mStrCadena = IznForm.txtTmpActivacionExt4.Text.Trim
            If Not VerificarValor(mStrCadena, 1000) And IznForm.txtTmpActivacionExt4.Visible Then
                MsgBox(mvarCadenasRecursos(1014), MsgBoxStyle.Critical)
                IznForm.txtTmpActivacionExt4.Focus()
                Exit Function
            End If

            mStrCadena = IznForm.txtResetSinRegMTU200.Text.Trim
            If Not VerificarValor(mStrCadena, 256) And IznForm.txtResetSinRegMTU200.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (255)", MsgBoxStyle.Critical)
                IznForm.txtResetSinRegMTU200.Focus()
                Exit Function
            End If

            mStrCadena = IznForm.txtTimeoutMTU200.Text.Trim
            If Not VerificarValor(mStrCadena, 256) And IznForm.txtTimeoutMTU200.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (255)", MsgBoxStyle.Critical)
                IznForm.txtTimeoutMTU200.Focus()
                Exit Function
            End If

            mStrCadena = IznForm.txtMaxMensajesMTU200.Text.Trim
            If Not VerificarValor(mStrCadena, 100) And IznForm.txtMaxMensajesMTU200.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (99)", MsgBoxStyle.Critical)
                IznForm.txtMaxMensajesMTU200.Focus()
                Exit Function
            End If

            mStrCadena = IznForm.txtResetMTU200.Text.Trim
            ' Stored as two bytes (93 and 94), with the four-digit limit announced in the message.
            If Not VerificarValor(mStrCadena, 10000) And IznForm.txtResetMTU200.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (9999)", MsgBoxStyle.Critical)
                IznForm.txtResetMTU200.Focus()
                Exit Function
            End If
            
            mStrCadena = IznForm.txtMTU200TmpSalida1.Text.Trim
            If Not VerificarValor(mStrCadena, 1000) And IznForm.txtMTU200TmpSalida1.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (999.9)", MsgBoxStyle.Critical)
                IznForm.txtMTU200TmpSalida1.Focus()
                Exit Function
            End If
            
            mStrCadena = IznForm.txtMTU200TmpSalida2.Text.Trim
            If Not VerificarValor(mStrCadena, 1000) And IznForm.txtMTU200TmpSalida2.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (999.9)", MsgBoxStyle.Critical)
                IznForm.txtMTU200TmpSalida2.Focus()
                Exit Function
            End If
            
            mStrCadena = IznForm.txtMTU200TmpSalida3.Text.Trim
            If Not VerificarValor(mStrCadena, 1000) And IznForm.txtMTU200TmpSalida3.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (999.9)", MsgBoxStyle.Critical)
                IznForm.txtMTU200TmpSalida3.Focus()
                Exit Function
            End If

            mStrCadena = IznForm.txtTmpRadioModemActivoDesincronización.Text.Trim
            If Not VerificarValor(mStrCadena, 100) And IznForm.txtTmpRadioModemActivoDesincronización.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (99)", MsgBoxStyle.Critical)
                IznForm.txtTmpRadioModemActivoDesincronización.Focus()
                Exit Function
            End If

            mStrCadena = IznForm.txtPorcentajeRadioModenActivoDesincr.Text.Trim
            ' The limit 101 admits percentages up to 100.
            If Not VerificarValor(mStrCadena, 101) And IznForm.txtPorcentajeRadioModenActivoDesincr.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (100)", MsgBoxStyle.Critical)
                IznForm.txtPorcentajeRadioModenActivoDesincr.Focus()
                Exit Function
            End If

            mStrCadena = IznForm.txtSegundosRadiocraftON.Text.Trim
            If Not VerificarValor(mStrCadena, 256) And IznForm.txtSegundosRadiocraftON.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (255)", MsgBoxStyle.Critical)
                IznForm.txtSegundosRadiocraftON.Focus()
                Exit Function
            End If
            
            mStrCadena = IznForm.txtSegundosRadiocraftOFF.Text.Trim
            If Not VerificarValor(mStrCadena, 256) And IznForm.txtSegundosRadiocraftOFF.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (255)", MsgBoxStyle.Critical)
                IznForm.txtSegundosRadiocraftOFF.Focus()
                Exit Function
            End If

            mStrCadena = IznForm.txtTiempoIridiumOn.Text.Trim
            If Not VerificarValor(mStrCadena, 256) And IznForm.txtTiempoIridiumOn.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (255)", MsgBoxStyle.Critical)
                IznForm.txtTiempoIridiumOn.Focus()
                Exit Function
            End If

            mStrCadena = IznForm.txtTiempoIridiumOff.Text.Trim
            If Not VerificarValor(mStrCadena, 256) And IznForm.txtTiempoIridiumOff.Visible Then
                MsgBox(mvarCadenasRecursos(1014) & " (255)", MsgBoxStyle.Critical)
                IznForm.txtTiempoIridiumOff.Focus()
                Exit Function
            End If

            ' Reached only when no check has exited early; this is the one place where the
            ' function becomes True.
            IznForm = Nothing
            ComprobarFormularioMTU300 = True
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Tests a box's text against an exclusive upper limit after passing it through
    ''' CorreccionDecimal. Empty or non-numeric text fails, and so does any value CInt cannot
    ''' convert, because the Catch turns the exception into False. CInt rounds before the
    ''' comparison, so a corrected value of 255.6 becomes 256 and fails a limit of 256. The ByRef
    ''' parameter receives the corrected text.
    ''' </summary>
    Public Function VerificarValor(ByRef Valor As String, ByVal Maximo As Integer) As Boolean
        VerificarValor = False
        Try
            Valor = CorreccionDecimal(Valor)
            If IsNumeric(Valor) Then
                If CInt(Valor) < Maximo Then
                    VerificarValor = True
                Else
                    VerificarValor = False
                End If
            Else
                VerificarValor = False
            End If
        Catch ex As Exception
            VerificarValor = False
        End Try
    End Function
    ''' <summary>
    ''' Same test with CDbl, so the decimals are kept: 99.99 passes a limit of 100.0 and 100 fails.
    ''' It is used for the boxes that carry fractional values.
    ''' </summary>
    Private Function VerificarValorDouble(ByRef Valor As String, ByVal Maximo As Double) As Boolean
        VerificarValorDouble = False
        Try
            Valor = CorreccionDecimal(Valor)
            If IsNumeric(Valor) Then
                If CDbl(Valor) < Maximo Then
                    VerificarValorDouble = True
                Else
                    VerificarValorDouble = False
                End If
            Else
                VerificarValorDouble = False
            End If
        Catch ex As Exception
            VerificarValorDouble = False
        End Try

    End Function


    ''' <summary>
    ''' Sends each frame in the vector and waits for its reply, retrying up to nudMaxReintentos
    ''' times; empty entries are skipped without sending. The wait polls
    ''' MTU300_ComprobarRespuestaTrama with DoEvents between polls, which keeps the form responsive
    ''' and lets the reply strings it reads be filled in the meantime. A reply ends the frame at
    ''' once, while a timeout ends only the current attempt. After all frames, a warning gives the
    ''' number of frames that exhausted every attempt without a reply.
    ''' </summary>
    Public Sub MTU300_Enviar_VectorTramasYProcesarRespuesta(VectorTramasMTU300() As String, ByVal TipoTrama As Integer)
        Try

            Dim mLngTimeOut As Long = 0
            Dim mStrTimeOut As String = ""
            Dim mIntMaxReintentos As Integer = 0
            Dim mIntReintento As Integer = 0
            Dim mBolRespuestaOK As Boolean = False
            Dim mIntEnvio As Integer
            Dim mIntNumFallos As Integer = 0
            LastTramaBalizaOcupada = "" 'Borrar cada vez que se manda comando.

            ' Cleared before sending so that a timeout flag left by an earlier command does not
            ' stop this one in MTU300_ComprobarCondicionesParaContinuar.
            FalloxTimeOut = False

            'timeout
            If frmMain.chkRS232Directo.CheckState = CheckState.Checked Then
                ' The value is used as milliseconds through AddMilliseconds below; the direct
                ' cable and the radio link have separate settings.
                mLngTimeOut = CLng(frmMain.nudTimeOutCable.Value)
            Else
                mLngTimeOut = CLng(frmMain.nudtimeOutRadio.Value)
            End If

            ' With a setting of 0 the inner loop never runs, so no frame is sent and no failure is
            ' counted.
            mIntMaxReintentos = CInt(frmMain.nudMaxReintentos.Value)
            MostrarBarraProgreso(True)
            For mIntEnvio = 0 To VectorTramasMTU300.Length - 1
                For mIntReintento = 0 To mIntMaxReintentos - 1
                    ' An empty entry leaves the retry loop before anything is sent, and it counts
                    ' neither as a success nor as a failure.
                    If VectorTramasMTU300(mIntEnvio).Length = 0 Then Exit For
                    frmMain.EnviarTrama(VectorTramasMTU300(mIntEnvio))
                    ' Reset after each send. The flag ends the wait loop both on a real reply and
                    ' on a timeout, so on its own it does not mean success.
                    mBolRespuestaOK = False
                    ' The progress text shows frame and attempt as position and total; for
                    ' example, the first attempt of five on the second of three frames reads "...
                    ' 2\3. ... 1\5".
                    frmMain.lblTextoProgreso.Text = mvarCadenasRecursos(1032) & " " & CStr(mIntEnvio + 1) & "\" & VectorTramasMTU300.Length & ". " & mvarCadenasRecursos(1033) & " " & CStr(mIntReintento + 1) & "\" & CStr(mIntMaxReintentos)

                    Dim mDatTimeOut As DateTime = Now
                    mDatTimeOut = mDatTimeOut.AddMilliseconds(mLngTimeOut)
                    ' The deadline is kept as text in a fixed-width format with the largest unit
                    ' first, so the plain string comparison below orders times correctly. For
                    ' example, a 3000 ms timeout started at 10:15:02.500 gives a deadline of
                    ' 10:15:05.500.
                    mStrTimeOut = mDatTimeOut.ToString("yyyy/MM/dd HH:mm:ss.fff")

                    While Not mBolRespuestaOK
                        My.Application.DoEvents()
                        ' An abort request stops the whole vector, so no further frames are
                        ' sent.
                        If mvarAbortarProcesoActualBP = True Then
                            MostrarBarraProgreso(False)
                            Exit Sub
                        End If
                        ' On a matching reply, Exit For leaves the retry loop directly. This also
                        ' skips the one-second delay after the wait, so the next frame goes out at
                        ' once and no failure is counted.
                        If MTU300_ComprobarRespuestaTrama(VectorTramasMTU300(mIntEnvio), TipoTrama) Then
                            mBolRespuestaOK = True
                            Exit For
                        Else
                            ' When no match is found, the shared flags are checked. A missing
                            ' beacon, a reported timeout or a busy beacon shows its message and
                            ' then asks whether to keep waiting. Yes restarts the full timeout
                            ' from now; No hides the progress bar and abandons the remaining
                            ' frames without showing the failure summary.
                            If MTU300_ComprobarCondicionesParaContinuar(VectorTramasMTU300(mIntEnvio)) = False Then
                                If MsgBox(mvarCadenasRecursos(1048), MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                                    mDatTimeOut = Now
                                    mDatTimeOut = mDatTimeOut.AddMilliseconds(mLngTimeOut)
                                    mStrTimeOut = mDatTimeOut.ToString("yyyy/MM/dd HH:mm:ss.fff")
                                Else
                                    MostrarBarraProgreso(False)
                                    Exit Sub
                                End If
                            End If
                        End If
                        'si no ha habido respuesta: timeOut
                        If Now.ToString("yyyy/MM/dd HH:mm:ss.fff") > mStrTimeOut And Not mBolRespuestaOK Then
                            frmMain.Logear("", " - Timeout superado a la espera de respuesta -", Drawing.Color.Red)
                            mBolRespuestaOK = True
                            If mIntReintento = mIntMaxReintentos - 1 Then
                                mIntNumFallos += 1
                            End If
                        End If
                    End While
                    'Retardo para dejar respirar el DSP.
                    RetardoGPRS(1000)
                Next
            Next
            ' mIntNumFallos counts frames, not attempts, so it can never exceed the number of
            ' entries in the vector.
            If mIntNumFallos > 0 Then
                MsgBox(mvarCadenasRecursos(1034) & vbNewLine & mvarCadenasRecursos(1035) & " " & mIntNumFallos & vbNewLine & mvarCadenasRecursos(1036), MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            ' Any exception ends the whole send, hides the progress bar and shows the error text;
            ' frames not yet sent are abandoned.
            MostrarBarraProgreso(False)
            MsgBox("614 Error: " & vbNewLine & Err.Description, MsgBoxStyle.Critical, "Error")
        End Try
        
    End Sub
    
    ''' <summary>
    ''' Decides whether the reply to the sent frame Trama has arrived, by reading the module-level
    ''' reply string kept for TipoTrama. Most cases clear that string once it has been handled, so
    ''' the same reply is never taken twice; where it is left in place, each later poll sees it
    ''' again until the sender's timeout. An empty frame, a missing reply or any exception, such as
    ''' indexing a reply with too few fields, gives False.
    ''' </summary>
    Private Function MTU300_ComprobarRespuestaTrama(ByVal Trama As String, ByVal TipoTrama As Integer) As Boolean
        Try
            If Trama.Length = 0 Then
                MTU300_ComprobarRespuestaTrama = False
                Exit Function
            End If
            ' One Replace pass cannot fill runs of empty fields because its matches do not
            ' overlap: ",,," becomes ", ,," after the first pass and ", , ," after the second. The
            ' two passes turn each empty field into a single space, so a blank name or number
            ' compares as " ".
            Trama = Trama.Replace(",,", ", ,")
            Trama = Trama.Replace(",,", ", ,")
            ' vTrama holds the sent frame's fields: 0 is the header and 1 the command code, and
            ' the cases below compare fields 2 to 4 with the stored reply.
            Dim vTrama() As String = Trama.Split(",")
            Select Case TipoTrama
                Case "05"
                    ' Field 2 of the stored reply decides the outcome: "1" is reported as success,
                    ' while "9" and any other value are reported as two different failures. The
                    ' string is cleared in all three branches; with no stored reply the function
                    ' returns its default False and the sender keeps waiting.
                    If LastTramaACKtelemando.Length > 0 Then
                        Dim mS() As String = LastTramaACKtelemando.Split(",")
                        If mS(2) = "1" Then
                            LastTramaACKtelemando = ""
                            MsgBox(mvarCadenasRecursos(1049), MsgBoxStyle.Information)
                            MTU300_ComprobarRespuestaTrama = True
                        ElseIf mS(2) = "9" Then
                            LastTramaACKtelemando = ""
                            MsgBox(mvarCadenasRecursos(1050), MsgBoxStyle.Critical)
                            MTU300_ComprobarRespuestaTrama = False
                        Else
                            LastTramaACKtelemando = ""
                            MsgBox(mvarCadenasRecursos(1051), MsgBoxStyle.Critical)
                            MTU300_ComprobarRespuestaTrama = False
                        End If

                    End If
                Case "02"
                    If LastTramaConfLecturaMTU300.Length = 0 Then MTU300_ComprobarRespuestaTrama = False : Exit Function
                    ' Field 4 of the sent frame and of the stored reply are both converted to
                    ' Integer, so "07" and "7" match; a non-numeric field throws and ends in the
                    ' Catch as False. On a match the reply is processed and cleared, otherwise it
                    ' stays stored for the next poll.
                    Dim mInt1 As Integer = vTrama(4)
                    Dim mInt2 As Integer = LastTramaConfLecturaMTU300.Split(",")(4)
                    If mInt1 = mInt2 Then
                        frmMain.lblTextoProgreso.Text = mvarCadenasRecursos(1039)
                        MTU300_ProcesarConfirmacionLectura(LastTramaConfLecturaMTU300)
                        LastTramaConfLecturaMTU300 = ""
                        MTU300_ComprobarRespuestaTrama = True
                    Else
                        MTU300_ComprobarRespuestaTrama = False
                        Exit Function
                    End If

                Case "82"
                    ' No matching is done for this type: any stored reply is processed, cleared
                    ' and accepted.
                    If LastTramaParametrosVisiblesMTU300.Length = 0 Then MTU300_ComprobarRespuestaTrama = False : Exit Function
                    ProcesarTramaParametrosVisibles_MTU300(LastTramaParametrosVisiblesMTU300)
                    LastTramaParametrosVisiblesMTU300 = ""
                    MTU300_ComprobarRespuestaTrama = True

                Case "03"
                    If Trama.Length = 0 Then MTU300_ComprobarRespuestaTrama = False : Exit Function

                    ' An empty reply string splits into a single field, so mS(4) throws and the
                    ' Catch returns False. Success needs field 4 to match the sent frame and field
                    ' 6 to equal 1. A matching reply with another value in field 6 is kept, so
                    ' later polls keep returning False until the timeout.
                    Dim mInt1 As Integer = vTrama(4)
                    Dim mS() As String = LastTramaConfEscrituraMTU300.Split(",")


                    Dim mInt2 As Integer = mS(4)
                    If mInt1 = mInt2 Then
                        If CInt(mS(6)) = 1 Then
                            LastTramaConfEscrituraMTU300 = ""
                            MTU300_ComprobarRespuestaTrama = True
                        Else
                            MTU300_ComprobarRespuestaTrama = False
                        End If
                    Else
                        MTU300_ComprobarRespuestaTrama = False
                    End If

                Case "81"
                    If LastTramaConfAutoprogramacion.Length = 0 Then MTU300_ComprobarRespuestaTrama = False : Exit Function

                    Dim mS() As String = LastTramaConfAutoprogramacion.Split(",")
                    ' On a code other than 0 the error is shown once, the buffer is cleared and False is returned.
                    If CInt(mS(4)) = 0 Then
                        MsgBox("Cambio a modo autoprogramación (Actualización firmware): OK (0)", MsgBoxStyle.Information, "Operación realizada con éxito")
                        LastTramaConfAutoprogramacion = ""
                        MTU300_ComprobarRespuestaTrama = True
                    Else
                        MsgBox("Respuesta modo autoprogramación: Error de checksum(1)" & vbNewLine & "Reintentando...", MsgBoxStyle.Critical, "Error de actualización")
                        LastTramaConfAutoprogramacion = ""
                        MTU300_ComprobarRespuestaTrama = False
                    End If

                Case "12"
                    ' The status reply may arrive in the MTU300, MMB02 or MMB01 form. When
                    ' several are present, they are handled in that order.
                    If TramaMTU300_RespuestaEstadoBalizaMemoria.Length = 0 And TramaMMB02_RespuestaEstadoBalizaMemoria.Length = 0 And TramaMMB01_RespuestaEstadoBaliza.Length = 0 Then MTU300_ComprobarRespuestaTrama = False : Exit Function
                    
                    If TramaMTU300_RespuestaEstadoBalizaMemoria.Length > 0 Then
                        Dim MTU300Split() As String
                        MTU300Split = Split(TramaMTU300_RespuestaEstadoBalizaMemoria, ",")
                        ' Field 3, the number, is turned into an Integer and back to text on both
                        ' sides when it is numeric, so "005" and "5" compare equal; the name in
                        ' field 2 is compared as plain text. A match on either field is enough.
                        ' For example, "$MTUPC,01,,5" becomes "$MTUPC,01, ,5" after the Replace
                        ' passes, and a stored reply with "005" in field 3 is accepted through the
                        ' number even though the names differ.
                        If IsNumeric(MTU300Split(3)) Then
                            MTU300Split(3) = CInt(MTU300Split(3))
                        End If
                        If IsNumeric(vTrama(3)) Then
                            vTrama(3) = CInt(vTrama(3))
                        End If

                        Dim mBolIdBalizaCorrecto As Boolean = (MTU300Split(2) = vTrama(2))
                        Dim mBolNumBalizaCorrecto As Boolean = (MTU300Split(3).Trim = vTrama(3).Trim)

                        If mBolIdBalizaCorrecto = True Or mBolNumBalizaCorrecto = True Then
                            frmMain.lblTextoProgreso.Text = mvarCadenasRecursos(1039)
                            ' The status page is filled from the stored reply, and the string is
                            ' cleared only on a match; a reply from another beacon stays stored
                            ' and keeps failing the test.
                            MTU300_ProcesarEstadoBaliza(TramaMTU300_RespuestaEstadoBalizaMemoria)
                            TramaMTU300_RespuestaEstadoBalizaMemoria = ""
                            MTU300_ComprobarRespuestaTrama = True
                        Else
                            MTU300_ComprobarRespuestaTrama = False
                        End If
                    ElseIf TramaMMB02_RespuestaEstadoBalizaMemoria.Length > 0 Then
                        Dim MMB02Split() As String
                        MMB02Split = Split(TramaMMB02_RespuestaEstadoBalizaMemoria, ",")
                        ' Same name-or-number rule as the MTU300 form above, applied to the MMB02
                        ' reply string.
                        If IsNumeric(MMB02Split(3)) Then
                            MMB02Split(3) = CInt(MMB02Split(3))
                        End If

                        If IsNumeric(vTrama(3)) Then
                            vTrama(3) = CInt(vTrama(3))
                        End If

                        Dim mBolIdBalizaCorrecto As Boolean = (MMB02Split(2) = vTrama(2))
                        Dim mBolNumBalizaCorrecto As Boolean = (MMB02Split(3).Trim = vTrama(3).Trim)

                        If mBolIdBalizaCorrecto = True Or mBolNumBalizaCorrecto = True Then
                            frmMain.lblTextoProgreso.Text = mvarCadenasRecursos(1039)
                            MMB02_ProcesarEstadoBaliza(TramaMMB02_RespuestaEstadoBalizaMemoria)
                            TramaMMB02_RespuestaEstadoBalizaMemoria = ""
                            MTU300_ComprobarRespuestaTrama = True
                        Else
                            MTU300_ComprobarRespuestaTrama = False
                        End If
                    Else
                        ' The MMB01 module's own check applies the same name / number rule.
                        MTU300_ComprobarRespuestaTrama = MMB01_ComprobarRespuestaTrama(Trama, 12)
                    End If

                Case "01"
                    If TramaMTU300_RespuestaEstadoBaliza.Length = 0 Then MTU300_ComprobarRespuestaTrama = False : Exit Function

                    Dim MTU300Split() As String
                    ' A live status request uses its own reply string, checked with the same
                    ' name-or-number rule as case 12.
                    MTU300Split = Split(TramaMTU300_RespuestaEstadoBaliza, ",")
                    If IsNumeric(MTU300Split(3)) Then
                        MTU300Split(3) = CInt(MTU300Split(3))
                    End If
                    If IsNumeric(vTrama(3)) Then
                        vTrama(3) = CInt(vTrama(3))
                    End If

                    Dim mBolIdBalizaCorrecto As Boolean = (MTU300Split(2) = vTrama(2))
                    Dim mBolNumBalizaCorrecto As Boolean = (MTU300Split(3).Trim = vTrama(3).Trim)

                    If mBolIdBalizaCorrecto = True Or mBolNumBalizaCorrecto = True Then
                        frmMain.lblTextoProgreso.Text = mvarCadenasRecursos(1039)
                        MTU300_ProcesarEstadoBaliza(TramaMTU300_RespuestaEstadoBaliza)
                        ' Unlike case 12, the answer to a live status request is also passed to
                        ' RellenarGrid_EstadoBaliza.
                        RellenarGrid_EstadoBaliza(TramaMTU300_RespuestaEstadoBaliza)
                        TramaMTU300_RespuestaEstadoBaliza = ""
                        MTU300_ComprobarRespuestaTrama = True
                    Else
                        MTU300_ComprobarRespuestaTrama = False
                    End If

                Case "16"
                    ' Field 2 of the reply decides, and 1 means success. Both outcomes show a
                    ' message and clear the string, but only success stops the retries: a negative
                    ' answer returns False, so the sender keeps polling until its timeout and may
                    ' send the frame again.
                    If LastTramaConfBorrarBalizaTRNS.Length = 0 Then MTU300_ComprobarRespuestaTrama = False : Exit Function

                    Dim mS() As String = LastTramaConfBorrarBalizaTRNS.Split(",")
                    If CInt(mS(2)) = 1 Then
                        MsgBox(mvarCadenasRecursos(1052), MsgBoxStyle.Information)
                        LastTramaConfBorrarBalizaTRNS = ""
                        MTU300_ComprobarRespuestaTrama = True
                    Else
                        MsgBox(mvarCadenasRecursos(1053), MsgBoxStyle.Critical)
                        LastTramaConfBorrarBalizaTRNS = ""
                        MTU300_ComprobarRespuestaTrama = False
                    End If

                Case "80"
                    If LastTramaRespuestaCambioRedBaliza.Length = 0 Then MTU300_ComprobarRespuestaTrama = False : Exit Function
                    Dim mS() As String = LastTramaRespuestaCambioRedBaliza.Split(",")
                    ' Field 3 equal to 1 means success, and field 2 carries the beacon number used
                    ' both in the message and to find the grid rows to drop.
                    If CInt(mS(3)) = 1 Then
                        MsgBox(mvarCadenasRecursos(1043) & mS(2), MsgBoxStyle.Information)
                        Dim mStrNumBaliza As String = mS(2)
                        ' Rows are scanned from the last to the first so that RemoveAt does not
                        ' shift rows still to be visited; every row whose colNum cell equals the
                        ' number text is removed.
                        For mIntFila As Integer = frmMain.dgvEstado.Rows.Count - 1 To 0 Step -1
                            If frmMain.dgvEstado("colNum", mIntFila).Value = mStrNumBaliza Then
                                frmMain.dgvEstado.Rows.RemoveAt(mIntFila)
                            End If
                        Next
                        LastTramaRespuestaCambioRedBaliza = ""
                        MTU300_ComprobarRespuestaTrama = True
                    Else
                        MsgBox(mvarCadenasRecursos(1044) & mS(2), MsgBoxStyle.Critical)
                        LastTramaRespuestaCambioRedBaliza = ""
                        MTU300_ComprobarRespuestaTrama = False
                    End If

            End Select
        Catch ex As Exception
            MTU300_ComprobarRespuestaTrama = False
        End Try
    End Function

    ''' <summary>
    ''' Fills the status page from a reply split on commas, reading fixed positions 2 to 22. These
    ''' are 2 the name, 3 the number, 4 the date, 5 the time, 6 the result code, 7 to 10 the
    ''' position, 11 to 13 satellites, GPS quality and distance, 14 and 15 flag strings, 16 to 19
    ''' the electrical readings, 20 the temperature, 21 the revolutions and 22 the RSI box. A reply
    ''' with too few fields throws part of the way through; the Catch shows the error and the boxes
    ''' already filled keep their new values.
    ''' </summary>
    Public Sub MTU300_ProcesarEstadoBaliza(ByVal Trama As String)
        Try

            Dim mS() As String = Trama.Split(",")
            
            Dim mStrNombreBaliza As String = mS(2) & "  -  " & mS(3)
            ' The name-and-number entry, such as "BAL1  -  5" with two spaces on each side of the
            ' dash, is added to cmbEstadoRegistroBalizas only once.
            If Not frmMain.cmbEstadoRegistroBalizas.Items.Contains(mStrNombreBaliza) Then
                frmMain.cmbEstadoRegistroBalizas.Items.Add(mStrNombreBaliza)
            End If
            
            frmMain.txtEstadoNombre.Text = mS(2)
            frmMain.txtEstadoNumero.Text = mS(3)
            ' A result code of 0 shows the first text in green and any other code the second text
            ' in red; a non-numeric code throws and ends in the Catch.
            If CInt(mS(6)) = 0 Then
                frmMain.txtEstadoResultado.ForeColor = Drawing.Color.Green
                frmMain.txtEstadoResultado.Text = mvarCadenasRecursos(1054)
            Else
                frmMain.txtEstadoResultado.ForeColor = Drawing.Color.Red
                frmMain.txtEstadoResultado.Text = mvarCadenasRecursos(1055)
            End If
            ' A six-character date or time is split into three pairs, so "120524" shows as
            ' "12-05-24" and "143005" as "14:30:05"; text of any other length is shown as
            ' received.
            If mS(4).Length = 6 Then
                frmMain.txtEstadoFecha.Text = mS(4).Substring(0, 2) & "-" & mS(4).Substring(2, 2) & "-" & mS(4).Substring(4)
            Else
                frmMain.txtEstadoFecha.Text = mS(4)
            End If
            If mS(5).Length = 6 Then
                frmMain.txtEstadoHora.Text = mS(5).Substring(0, 2) & ":" & mS(5).Substring(2, 2) & ":" & mS(5).Substring(4)
            Else
                frmMain.txtEstadoHora.Text = mS(5)
            End If
            
            ' The first two characters of field 7 and the first three of field 9 go before the
            ' degree sign, followed by the rest and the text of fields 8 and 10; for example
            ' "4023.51" and "N" show as "40º23.51N". A field shorter than that prefix makes
            ' Substring throw.
            frmMain.txtEstadoLatitud.Text = mS(7).Substring(0, 2) & "º" & mS(7).Substring(2) & mS(8)
            frmMain.txtEstadoLongitud.Text = mS(9).Substring(0, 3) & "º" & mS(9).Substring(3) & mS(10)

            frmMain.txtEstadoNumSatelites.Text = mS(11)
            frmMain.txtEstadoQGPS.Text = mS(12)
            frmMain.txtEstadoDistancia.Text = mS(13) & " m."

            ' The first 13 characters of field 14 drive pboxEstado1 to pboxEstado13 in order: "1"
            ' shows the red icon and anything else the green one.
            If CharAt(mS(14), 0) = "1" Then
                frmMain.pboxEstado1.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.pboxEstado1.Image = frmMain.pboxIconoVerde.Image
            End If

            If CharAt(mS(14), 1) = "1" Then
                frmMain.pboxEstado2.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.pboxEstado2.Image = frmMain.pboxIconoVerde.Image
            End If

            If CharAt(mS(14), 2) = "1" Then
                frmMain.pboxEstado3.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.pboxEstado3.Image = frmMain.pboxIconoVerde.Image
            End If

            If CharAt(mS(14), 3) = "1" Then
                frmMain.pboxEstado4.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.pboxEstado4.Image = frmMain.pboxIconoVerde.Image
            End If

            If CharAt(mS(14), 4) = "1" Then
                frmMain.pboxEstado5.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.pboxEstado5.Image = frmMain.pboxIconoVerde.Image
            End If

            If CharAt(mS(14), 5) = "1" Then
                frmMain.pboxEstado6.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.pboxEstado6.Image = frmMain.pboxIconoVerde.Image
            End If

            If CharAt(mS(14), 6) = "1" Then
                frmMain.pboxEstado7.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.pboxEstado7.Image = frmMain.pboxIconoVerde.Image
            End If

            If CharAt(mS(14), 7) = "1" Then
                frmMain.pboxEstado8.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.pboxEstado8.Image = frmMain.pboxIconoVerde.Image
            End If

            If CharAt(mS(14), 8) = "1" Then
                frmMain.pboxEstado9.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.pboxEstado9.Image = frmMain.pboxIconoVerde.Image
            End If

            If CharAt(mS(14), 9) = "1" Then
                frmMain.pboxEstado10.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.pboxEstado10.Image = frmMain.pboxIconoVerde.Image
            End If

            If CharAt(mS(14), 10) = "1" Then
                frmMain.pboxEstado11.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.pboxEstado11.Image = frmMain.pboxIconoVerde.Image
            End If

            If CharAt(mS(14), 11) = "1" Then
                frmMain.pboxEstado12.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.pboxEstado12.Image = frmMain.pboxIconoVerde.Image
            End If

            If CharAt(mS(14), 12) = "1" Then
                frmMain.pboxEstado13.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.pboxEstado13.Image = frmMain.pboxIconoVerde.Image
            End If


            ' In field 15, character 0 picks between the two beacon texts ("1" gives the first),
            ' and characters 1 to 3 drive the three output icons, where "0" shows grey and
            ' anything else green.
            If CharAt(mS(15), 0) = "1" Then
                frmMain.txtEstadoBaliza.Text = mvarCadenasRecursos(1056)
            Else
                frmMain.txtEstadoBaliza.Text = mvarCadenasRecursos(1057)
            End If
            If CharAt(mS(15), 1) = "0" Then
                frmMain.pboxEstadoSalida1.Image = frmMain.pboxIconoGris.Image
            Else
                frmMain.pboxEstadoSalida1.Image = frmMain.pboxIconoVerde.Image
            End If
            If CharAt(mS(15), 2) = "0" Then
                frmMain.pboxEstadoSalida2.Image = frmMain.pboxIconoGris.Image
            Else
                frmMain.pboxEstadoSalida2.Image = frmMain.pboxIconoVerde.Image
            End If
            If CharAt(mS(15), 3) = "0" Then
                frmMain.pboxEstadoSalida3.Image = frmMain.pboxIconoGris.Image
            Else
                frmMain.pboxEstadoSalida3.Image = frmMain.pboxIconoVerde.Image
            End If

            ' The electrical readings are shown as received with a unit appended; no scaling is
            ' applied here.
            frmMain.txtEstadoTension.Text = mS(16) & " V"
            frmMain.txtEstadoCorriente.Text = mS(17) & " A"
            frmMain.txtEstadoPanelAcumulado.Text = mS(18) & " A"
            frmMain.txtEstadoPanelInstantaneo.Text = mS(19) & " A"

            ' Values of 128 and above are negative temperatures offset by 128. Example: 133 shows
            ' as - 5 ºC and 128 as - 0 ºC.
            If CInt(mS(20)) >= 128 Then
                Dim mIntTemp As Integer = 0
                mIntTemp = CInt(mS(20)) - 128
                frmMain.txtEstadoTemp.Text = " - " & CStr(mIntTemp) & " ºC"
            Else
                frmMain.txtEstadoTemp.Text = mS(20) & " ºC"
            End If

            frmMain.txtEstadoRevoluciones.Text = mS(21) & " RPM"
            frmMain.txtEstadoRSI.Text = mS(22)
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
        
    End Sub

    ''' <summary>
    ''' Asks for the state of the beacon named on the status page, or of the directly connected one.
    ''' It needs a connected port and either a name, a number or the RS232 check; otherwise an
    ''' information message is shown and nothing is sent.
    ''' </summary>
    Public Sub MTU300_PeticionEstadoBaliza()
        Try
            If PuertoConectado Then
                If frmMain.txtEstadoNombre.TextLength > 0 Or frmMain.txtEstadoNumero.TextLength > 0 Or frmMain.chkMtu300EstadoConexion232.CheckState = CheckState.Checked Then
                    Dim mStrNombreBaliza As String = frmMain.txtEstadoNombre.Text
                    Dim mStrNumBaliza As String = frmMain.txtEstadoNumero.Text
                    ' With the RS232 check ticked the frame is sent with a blank name and number,
                    ' as "$MTUPC,01,,", even when the boxes held values.
                    If frmMain.chkMtu300EstadoConexion232.CheckState = CheckState.Checked Then
                        mStrNombreBaliza = ""
                        mStrNumBaliza = ""
                    End If
                    ' Both check boxes are saved before Borrar_Formulario runs on the status tab
                    ' and restored after it, together with the name and number, so these four
                    ' values survive the call.
                    Dim mCKState As CheckState = frmMain.chkMtu300EstadoConexion232.CheckState
                    Dim mChkActualizacionAutomatica As CheckState = frmMain.chkEstadoActualizacionAutomatica.CheckState
                    Borrar_Formulario(frmMain.tabEstadoER)
                    frmMain.txtEstadoNombre.Text = mStrNombreBaliza
                    frmMain.txtEstadoNumero.Text = mStrNumBaliza
                    frmMain.chkMtu300EstadoConexion232.CheckState = mCKState
                    frmMain.chkEstadoActualizacionAutomatica.CheckState = mChkActualizacionAutomatica

                    ' The frame takes its name and number back from the boxes just restored; name
                    ' BAL1 and number 5 give "$MTUPC,01,BAL1,5".
                    Dim vTramas() As String = New String() {"$MTUPC,01," & frmMain.txtEstadoNombre.Text & "," & frmMain.txtEstadoNumero.Text}
                    ' The reply string for case 01 is emptied first so that a reply left over from
                    ' an earlier request cannot satisfy this one.
                    TramaMTU300_RespuestaEstadoBaliza = ""
                    frmMain.Logear("", " -- Petición de estado MTU300 en la baliza : " & mStrNombreBaliza & " - " & mStrNumBaliza, Drawing.Color.Blue)
                    MTU300_Enviar_VectorTramasYProcesarRespuesta(vTramas, "01")
                Else
                    MsgBox(mvarCadenasRecursos(1017), MsgBoxStyle.Information)
                End If
            Else
                MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            MsgBox("1204 Error: " & Err.Description, MsgBoxStyle.Information)
        End Try
        
    End Sub

    ''' <summary>
    ''' Reports why waiting cannot go on, using three shared flags tested in order: beacon not
    ''' found, timeout reported, beacon busy. The first flag found set is cleared, its message shown
    ''' and False returned, and the sender then asks the user whether to keep waiting. A flag later
    ''' in the order stays set until a later call. With no flag set the function returns True.
    ''' </summary>
    Private Function MTU300_ComprobarCondicionesParaContinuar(ByVal trama As String) As Boolean
        Try
            If BalizaInexistente Then
                MsgBox(mvarCadenasRecursos(1058), MsgBoxStyle.Information)
                BalizaInexistente = False
                MTU300_ComprobarCondicionesParaContinuar = False
                Exit Function
            End If
            If FalloxTimeOut = True Then
                FalloxTimeOut = False
                MsgBox(mvarCadenasRecursos(1059), MsgBoxStyle.Critical)
                MTU300_ComprobarCondicionesParaContinuar = False
                Exit Function
            End If
            ' The busy report comes from LastTramaBalizaOcupada, which is taken and emptied here.
            ' Field 2 is the beacon name, 3 its number, 4 the kind of activity and 5 the command
            ' named in the message. An empty string splits into one field, so reading field 2
            ' throws, and the Catch shows an error and returns False.
            If BalizaOcupada Then
                BalizaOcupada = False
                BalizaOcupada = False
                Dim mTramaSplit() As String
                Dim mStrTrama As String = LastTramaBalizaOcupada
                LastTramaBalizaOcupada = ""
                mTramaSplit = mStrTrama.Split(",")
                Dim mStrIDBaliza As String = mTramaSplit(2)
                Dim mStrNumBaliza As String = mTramaSplit(3)
                Dim mIntTipoFallo As Integer = mTramaSplit(4)
                Dim mStrComandoReconocido As String = mTramaSplit(5)
                ' Kinds 1, 2, 3 and 5 each show a message; any other kind shows nothing but still
                ' returns False.
                Select Case mIntTipoFallo
                    Case 1 'la baliza está ocupada grabando un idL.
                        MsgBox(mStrIDBaliza & "-" & mStrNumBaliza & " " & mvarCadenasRecursos(1061), MsgBoxStyle.Information, mvarCadenasRecursos(1060))
                    Case 2 'la baliza está ocupada con el comando XX de grabación en flash.
                        MsgBox(mStrIDBaliza & "-" & mStrNumBaliza & " " & mvarCadenasRecursos(1062) & " " & mStrComandoReconocido, MsgBoxStyle.Information, mvarCadenasRecursos(1060))
                    Case 3 'la baliza está ocupada con el comando XX de modificación de parámetros.
                        MsgBox(mStrIDBaliza & "-" & mStrNumBaliza & " " & mvarCadenasRecursos(1063) & " " & mStrComandoReconocido, MsgBoxStyle.Information, mvarCadenasRecursos(1060))
                    Case 5 'la baliza está ocupada con el comando XX de modificación de parámetros.
                        Dim mStrNombreComando As String = ""
                        Dim mStrModo As String = ""
                        ' Kind 5 reads two more fields: 7 selects what is affected (0 to 4) and 8
                        ' its mode. A mode outside the values listed for that command leaves the
                        ' mode text empty, and a command outside 0 to 4 leaves both texts empty,
                        ' so the message then shows '' in their place.
                        Dim mBytComando As Integer = CInt(mTramaSplit(7))
                        Dim mBytModo As Integer = CInt(mTramaSplit(8))
                        If mBytComando = 0 Then
                            mStrNombreComando = mvarCadenasRecursos(182)
                            If mBytModo = 0 Then
                                mStrModo = " " & mvarCadenasRecursos(474) & " "
                            End If
                            If mBytModo = 1 Then
                                mStrModo = " " & mvarCadenasRecursos(419) & " "
                            End If
                        End If
                        If mBytComando = 1 Then
                            mStrNombreComando = " " & mvarCadenasRecursos(820) & " "
                            If mBytModo = 0 Then
                                mStrModo = " OFF "
                            End If
                            If mBytModo = 1 Then
                                mStrModo = " ON "
                            End If
                        End If
                        If mBytComando = 2 Then
                            mStrNombreComando = " Salida Digital 2 "
                            If mBytModo = 0 Then
                                mStrModo = " OFF "
                            End If
                            If mBytModo = 1 Then
                                mStrModo = " ON "
                            End If
                        End If
                        If mBytComando = 3 Then
                            mStrNombreComando = " Salida Digital 3 "
                            If mBytModo = 0 Then
                                mStrModo = " OFF "
                            End If
                            If mBytModo = 1 Then
                                mStrModo = " ON "
                            End If
                        End If
                        If mBytComando = 4 Then
                            mStrNombreComando = " Destellador "
                            If mBytModo = 0 Then
                                mStrModo = " OFF "
                            End If
                            If mBytModo = 1 Then
                                mStrModo = " ON "
                            End If
                            ' Only command 4 has modes 2 and 3; for commands 1 to 3 those modes
                            ' give an empty mode text.
                            If mBytModo = 2 Then
                                mStrModo = " " & mvarCadenasRecursos(285) & " "
                            End If
                            If mBytModo = 3 Then
                                mStrModo = " " & mvarCadenasRecursos(464) & " "
                            End If
                        End If
                        MsgBox(mStrIDBaliza & "-" & mStrNumBaliza & " " & mvarCadenasRecursos(1064) & " '" & mStrNombreComando & "' " & mvarCadenasRecursos(1065) & " '" & mStrModo & "'", MsgBoxStyle.Information, mvarCadenasRecursos(1060))
                End Select
                MTU300_ComprobarCondicionesParaContinuar = False
                Exit Function
            End If

            MTU300_ComprobarCondicionesParaContinuar = True
        Catch ex As Exception
            MsgBox("1287 Error: " & Err.Description, MsgBoxStyle.Critical)
            MTU300_ComprobarCondicionesParaContinuar = False
        End Try
    End Function

    ''' <summary>
    ''' Sends "$MTUPC,16,n" for a beacon number from 1 to 99 and returns True once the send has
    ''' finished. The device's answer only decides which message case 16 shows, not this return
    ''' value. Empty, non-numeric or out-of-range input shows a message and returns False without
    ''' sending anything.
    ''' </summary>
    Public Function EliminarBalizaRed(ByVal NumBaliza As String) As Boolean
        Try

            If NumBaliza.Length > 0 Then
                If Not IsNumeric(NumBaliza) Then
                    MsgBox(mvarCadenasRecursos(1014) & " (1-99)", MsgBoxStyle.Critical, mvarCadenasRecursos(1013))
                    Return False
                End If
                ' Both ends of the range are inclusive: 1 and 99 pass, while 0 and 100 fail.
                If CInt(NumBaliza) < 1 Or CInt(NumBaliza) > 99 Then
                    MsgBox(mvarCadenasRecursos(1014) & " (1-99)", MsgBoxStyle.Critical, mvarCadenasRecursos(1013))
                    Return False
                End If

                If CInt(NumBaliza) = 0 Then
                    MsgBox(mvarCadenasRecursos(1066), MsgBoxStyle.Critical, mvarCadenasRecursos(1013))
                    Return False
                End If
                MostrarBarraProgreso(True)
                Dim Vtramas() As String = New String() {"$MTUPC,16," & NumBaliza}
                ' The case 16 reply string is cleared before sending so that an earlier answer is
                ' not taken as the reply to this frame.
                LastTramaConfBorrarBalizaTRNS = ""
                MTU300_Enviar_VectorTramasYProcesarRespuesta(Vtramas, "16")
                MostrarBarraProgreso(False)
                Return True
            Else
                MostrarBarraProgreso(False)
                MsgBox(mvarCadenasRecursos(1067), MsgBoxStyle.Exclamation, "Error")
                Return False
            End If
        Catch ex As Exception
            MostrarBarraProgreso(False)
            MsgBox("1326 Error: " & ex.Message, MsgBoxStyle.Critical)
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Loads a configuration file chosen by the user into the configuration controls. The file
    ''' holds 3 header bytes, a 32-byte presence bitmap, 7 device bytes, the data bytes and one
    ''' final checksum byte, the layout EscribirFicheroIridium produces. Each field is shown and
    ''' filled only when its presence flag is 1; otherwise the field and its labels are hidden. That
    ''' in turn makes ComprobarFormularioMTU300 ignore the field and EscribirFicheroIridium write it
    ''' as absent.
    ''' </summary>
    Public Sub LeerFicheroIridium()
        Try
            Dim mStrRutaFichero As String = ""
            frmMain.OpenFileDialog1.Filter = "Files (*.sbd)|*.sbd|All files (*.*)|*.*"
            frmMain.OpenFileDialog1.FileName = ""
            If frmMain.OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                mStrRutaFichero = frmMain.OpenFileDialog1.FileName
            Else
                MsgBox(mvarCadenasRecursos(1068), MsgBoxStyle.Information)
                Exit Sub
            End If

            ' The whole file is read into one array sized from FileLen, and the buffered stream is
            ' closed before any check, so a rejected file is not left open.
            Dim fs As IO.Stream = IO.File.OpenRead(mStrRutaFichero)
            Dim mLongFichero As Long = FileLen(mStrRutaFichero)
            Dim BS As New System.IO.BufferedStream(fs)
            ' VB array bounds are upper indexes, so this array has exactly mLongFichero elements.
            Dim mBytData(mLongFichero - 1) As Byte

            BS.Read(mBytData, 0, CInt(mLongFichero))
            BS.Close()

            ' 44 bytes is the smallest size that leaves at least one data byte, since the 3 + 32 +
            ' 7 leading bytes plus the final checksum make 43. Shorter files are refused before
            ' any offset is read.
            If mBytData.Length < 44 Then
                MsgBox(mvarCadenasRecursos(1069), MsgBoxStyle.Information)
                Exit Sub
            End If

            ' ID holds the presence bitmap. The flag for data byte n is character 7 − (n Mod 8) of
            ' the binary string of ID(n \ 8), as the blocks below pair them: data byte 0
            ' (txtIDred) is character 7 of ID(0), and data byte 40 (txtMinimaCalidadGPS) is
            ' character 7 of ID(5).
            Dim ID() As Byte = ExtraerSubVector(mBytData, 3, 32)

            ' The data bytes start at offset 42 and leave out the checksum: a 156-byte file, the
            ' size EscribirFicheroIridium writes, gives 156 − 43 = 113 data bytes, indices 0 to
            ' 112.
            Dim mVectorValores() As Byte = ExtraerSubVector(mBytData, 42, CInt(mLongFichero - 3 - 32 - 7 - 1))

            Dim StrID As String
            StrID = System.Text.Encoding.ASCII.GetString(ExtraerSubVector(mBytData, 0, 3))
            ' The header must be the three ASCII letters "PMT", the same bytes
            ' EscribirFicheroIridium writes as &H50, &H4D and &H54.
            If StrID <> "PMT" Then
                MsgBox(mvarCadenasRecursos(1070), MsgBoxStyle.Information)
                Exit Sub
            End If

            ' The last byte must equal 255 XORed with every other byte of the file. For a file
            ' starting with "PMT": 255 xor &H50 = &HAF, xor &H4D = &HE2, xor &H54 = &HB6, and so
            ' on through the byte just before the checksum.
            Dim mByteCheck As Integer = mBytData(mLongFichero - 1)
            Dim mBytCheckCalculado As Integer = 255
            ' The loop stops at mLongFichero − 2, which leaves the checksum byte itself out of its
            ' own sum.
            For i As Integer = 0 To mLongFichero - 2
                mBytCheckCalculado = mBytCheckCalculado Xor mBytData(i)
            Next
            If mBytCheckCalculado <> mByteCheck Then
                MsgBox(mvarCadenasRecursos(1071), MsgBoxStyle.Information)
                Exit Sub
            End If
            ' The form is cleared only after the header and checksum have passed, so a rejected
            ' file leaves the current values as they were.
            Borrar_Formulario(Nothing)
            ' Byte 35 maps to the device name through the same 0 to 8 table EscribirFicheroIridium
            ' applies in reverse; any other value leaves txtTipoDispositivo untouched by this
            ' block.
            If mBytData(35) = 0 Then
                frmMain.txtTipoDispositivo.Text = "MTU300"
            ElseIf mBytData(35) = 1 Then
                frmMain.txtTipoDispositivo.Text = "MFUHF"
            ElseIf mBytData(35) = 2 Then
                frmMain.txtTipoDispositivo.Text = "MMB02"
            ElseIf mBytData(35) = 3 Then
                frmMain.txtTipoDispositivo.Text = "MTU300-MF12"
            ElseIf mBytData(35) = 4 Then
                frmMain.txtTipoDispositivo.Text = "MFVHF"
            ElseIf mBytData(35) = 5 Then
                frmMain.txtTipoDispositivo.Text = "MTU200F"
            ElseIf mBytData(35) = 6 Then
                frmMain.txtTipoDispositivo.Text = "MTU100"
            ElseIf mBytData(35) = 7 Then
                frmMain.txtTipoDispositivo.Text = "MTU310"
            ElseIf mBytData(35) = 8 Then
                frmMain.txtTipoDispositivo.Text = "MFSAT"
            End If

            frmMain.txtInfoDispositivo.Text = mBytData(36)
            frmMain.txtInfoFirmware.Text = mBytData(37)
            Dim mByte1 As Integer = mBytData(38)
            Dim mByte2 As Integer = mBytData(39)
            ' The serial number is big-endian over bytes 38 and 39, so 1 and 44 give 1 × 256 + 44
            ' = 300.
            frmMain.txtInfoNumSerie.Text = mByte1 * 256 + mByte2
            ' Str puts a leading space before a non-negative number, so bytes 3 and 21 show as " 3
            ' -  21". EscribirFicheroIridium splits this text on " - " to get the two bytes back.
            frmMain.txtInfoFechaFabricacion.Text = Str(mBytData(40)) & " - " & Str(mBytData(41))


            Dim mStrTemp As String = ""
            Dim mStrBits As String = ""


            ' From here on, each block maps one presence flag to a group of controls and its data
            ' byte. For most multi-byte fields only the flag of the first byte is tested.
            mStrBits = IntegerToBinaryString(ID(0))
            If CharAt(mStrBits, 7) = "0" Then
                frmMain.txtIDred.Visible = False
                frmMain.lblIDred.Visible = False
            Else
                frmMain.txtIDred.Visible = True
                frmMain.lblIDred.Visible = True
                frmMain.txtIDred.Text = CStr(mVectorValores(0))
            End If

            If CharAt(mStrBits, 6) = "0" Then
                frmMain.txtUltimaIDL.Visible = False
                frmMain.lblUltimaIDConocida.Visible = False
            Else
                frmMain.txtUltimaIDL.Visible = True
                frmMain.lblUltimaIDConocida.Visible = True
                frmMain.txtUltimaIDL.Text = CStr(mVectorValores(1))
            End If


            ' txtUltimaIDL and txtUltimaIDH share lblUltimaIDConocida, so this later block decides
            ' its visibility: with IDL shown and IDH hidden, the label ends up hidden.
            If CharAt(mStrBits, 5) = "0" Then
                frmMain.txtUltimaIDH.Visible = False
                frmMain.lblUltimaIDConocida.Visible = False
            Else
                frmMain.txtUltimaIDH.Visible = True
                frmMain.lblUltimaIDConocida.Visible = True
                frmMain.txtUltimaIDH.Text = CStr(mVectorValores(2))
            End If

            ' Character 4 is the flag of data byte 3, the high byte of this two-byte value;
            ' character 3, the flag of byte 4, is not tested.
            If CharAt(mStrBits, 4) = "0" Then
                frmMain.txtMinutMaxSinNot.Visible = False
                frmMain.lblMinMaxSinNot.Visible = False
                frmMain.lblMinMaxSinNotMinu.Visible = False
            Else
                frmMain.txtMinutMaxSinNot.Visible = True
                frmMain.lblMinMaxSinNot.Visible = True
                frmMain.lblMinMaxSinNotMinu.Visible = True
                mByte1 = CInt(CStr(mVectorValores(3)))
                mByte2 = CInt(CStr(mVectorValores(4)))
                frmMain.txtMinutMaxSinNot.Text = mByte1 * 256 + mByte2
            End If


            ' Character 2 is the flag of data byte 5.
            If CharAt(mStrBits, 2) = "0" Then
                frmMain.txtLongSuperframe.Visible = False
                frmMain.lblLongSuperframe.Visible = False
            Else
                frmMain.txtLongSuperframe.Visible = True
                frmMain.lblLongSuperframe.Visible = True
                frmMain.txtLongSuperframe.Text = mVectorValores(5)
            End If

            ' The beacon name is a counted string: byte 6 holds its length and the characters
            ' follow from byte 7, so a length of 4 reads bytes 7 to 10. Only the flag of byte 6 is
            ' tested.
            If CharAt(mStrBits, 1) = "0" Then
                frmMain.txtIDBaliza.Visible = False
                frmMain.lblIdBaliza.Visible = False
            Else
                frmMain.txtIDBaliza.Visible = True
                frmMain.lblIdBaliza.Visible = True
                Dim mBytLongnombre As Integer = CInt(CStr(mVectorValores(6)))
                frmMain.txtIDBaliza.Text = System.Text.Encoding.ASCII.GetString(ExtraerSubVector(mVectorValores, 7, mBytLongnombre))
            End If


            mStrBits = IntegerToBinaryString(ID(2))
            ' Data bytes 21 and 22, flagged by characters 2 and 1 of ID(2), hold the beacon number
            ' big-endian; the box is hidden only when both flags are 0.
            If CharAt(mStrBits, 2) = "0" And CharAt(mStrBits, 1) = "0" Then
                frmMain.txtNumBaliza.Visible = False
                frmMain.lblNumBaliza.Visible = False
            Else
                frmMain.txtNumBaliza.Visible = True
                frmMain.lblNumBaliza.Visible = True
                frmMain.txtNumBaliza.Text = mVectorValores(21) * 256 + mVectorValores(22)
            End If
            ' Character 0 of ID(2) is the flag of data byte 23, the high byte of the battery
            ' threshold.
            If CharAt(mStrBits, 0) = "0" Then
                frmMain.txtTensionBateriaBaja.Visible = False
                frmMain.lblTensionBateriaBaja.Visible = False
                frmMain.lblVTensionBateriaBaja.Visible = False
            Else
                frmMain.txtTensionBateriaBaja.Visible = True
                frmMain.lblVTensionBateriaBaja.Visible = True
                frmMain.lblTensionBateriaBaja.Visible = True
                mByte1 = mVectorValores(23)
                mByte2 = mVectorValores(24)
                mStrTemp = CStr((mByte1) * 256 + mByte2)

                ' The two-byte value is shown with two decimals. It is left-padded to at least
                ' four digits, cut to its last four, and a point is inserted before the last two:
                ' 1250 gives "12.50", and 75 gives "00075", then "0075", then "00.75".
                If mStrTemp.Length <= 3 Then
                    mStrTemp = "000" & mStrTemp
                End If
                mStrTemp = mStrTemp.Substring(mStrTemp.Length - 4)
                mStrTemp = mStrTemp.Substring(0, mStrTemp.Length - 2) & "." & mStrTemp.Substring(mStrTemp.Length - 2)
                frmMain.txtTensionBateriaBaja.Text = mStrTemp
            End If

            mStrBits = IntegerToBinaryString(ID(3))
            ' ID(3) covers data bytes 24 to 31: character 6 is byte 25, 4 is byte 27, 2 is byte 29
            ' and 0 is byte 31.
            If CharAt(mStrBits, 6) = "0" Then
                frmMain.txtMaxCorrienteBaliza.Visible = False
                frmMain.lblMaxCorrienteBaliza.Visible = False
                frmMain.lblMtu300MaxACorrienteBaliza.Visible = False
            Else
                frmMain.txtMaxCorrienteBaliza.Visible = True
                frmMain.lblMaxCorrienteBaliza.Visible = True
                frmMain.lblMtu300MaxACorrienteBaliza.Visible = True
                mByte1 = mVectorValores(25)
                mByte2 = mVectorValores(26)
                mStrTemp = CStr((mByte1) * 256 + mByte2)

                ' Same two-decimal formatting as the battery threshold above.
                If mStrTemp.Length <= 3 Then
                    mStrTemp = "000" & mStrTemp
                End If
                mStrTemp = mStrTemp.Substring(mStrTemp.Length - 4)
                mStrTemp = mStrTemp.Substring(0, mStrTemp.Length - 2) & "." & mStrTemp.Substring(mStrTemp.Length - 2)
                frmMain.txtMaxCorrienteBaliza.Text = mStrTemp
            End If

            If CharAt(mStrBits, 4) = "0" Then
                frmMain.txtCorrienteNoche.Visible = False
                frmMain.lblCorrienteNoche.Visible = False
                frmMain.lblACorrienteNoche.Visible = False
            Else
                frmMain.txtCorrienteNoche.Visible = True
                frmMain.lblCorrienteNoche.Visible = True
                frmMain.lblACorrienteNoche.Visible = True
                mByte1 = mVectorValores(27)
                mByte2 = mVectorValores(28)
                mStrTemp = CStr((mByte1) * 256 + mByte2)

                If mStrTemp.Length <= 3 Then
                    mStrTemp = "000" & mStrTemp
                End If
                mStrTemp = mStrTemp.Substring(mStrTemp.Length - 4)
                mStrTemp = mStrTemp.Substring(0, mStrTemp.Length - 2) & "." & mStrTemp.Substring(mStrTemp.Length - 2)
                frmMain.txtCorrienteNoche.Text = mStrTemp
            End If

            If CharAt(mStrBits, 2) = "0" Then
                frmMain.txtCorrienteDetecNoche.Visible = False
                frmMain.lblCorrienteDetecNoche.Visible = False
                frmMain.lblAcorrienteDectNoche.Visible = False
            Else
                frmMain.txtCorrienteDetecNoche.Visible = True
                frmMain.lblCorrienteDetecNoche.Visible = True
                frmMain.lblAcorrienteDectNoche.Visible = True
                mByte1 = mVectorValores(29)
                mByte2 = mVectorValores(30)
                mStrTemp = CStr((mByte1) * 256 + mByte2)

                If mStrTemp.Length <= 3 Then
                    mStrTemp = "000" & mStrTemp
                End If
                mStrTemp = mStrTemp.Substring(mStrTemp.Length - 4)
                mStrTemp = mStrTemp.Substring(0, mStrTemp.Length - 2) & "." & mStrTemp.Substring(mStrTemp.Length - 2)
                frmMain.txtCorrienteDetecNoche.Text = mStrTemp
            End If

            If CharAt(mStrBits, 0) = "0" Then
                frmMain.txtTmpDeteccionDia.Visible = False
                frmMain.lblTmpDeteccionDia.Visible = False
                frmMain.lblsDeteccionDia.Visible = False
            Else
                frmMain.txtTmpDeteccionDia.Visible = True
                frmMain.lblTmpDeteccionDia.Visible = True
                frmMain.lblsDeteccionDia.Visible = True
                frmMain.txtTmpDeteccionDia.Text = mVectorValores(31)
            End If

            ' ID(4) covers data bytes 32 to 39, from character 7 for byte 32 down to character 1
            ' for byte 38, the high byte of the radius.
            mStrBits = IntegerToBinaryString(ID(4))
            If CharAt(mStrBits, 7) = "0" Then
                frmMain.txtMaximaTemperatura.Visible = False
                frmMain.lblMaximaTemperatura.Visible = False
                frmMain.lblCTemperatura.Visible = False
            Else
                frmMain.txtMaximaTemperatura.Visible = True
                frmMain.lblMaximaTemperatura.Visible = True
                frmMain.lblCTemperatura.Visible = True
                frmMain.txtMaximaTemperatura.Text = mVectorValores(32)
            End If


            If CharAt(mStrBits, 6) = "0" Then
                frmMain.txtHorasResetRadio.Visible = False
                frmMain.lblHorasResetRadio.Visible = False
                frmMain.lblHorasResetRadioh.Visible = False
            Else
                frmMain.txtHorasResetRadio.Visible = True
                frmMain.lblHorasResetRadio.Visible = True
                frmMain.lblHorasResetRadioh.Visible = True
                frmMain.txtHorasResetRadio.Text = mVectorValores(33)
            End If

            If CharAt(mStrBits, 5) = "0" Then
                frmMain.cboxFuncionalidad2puerto.Visible = False
                frmMain.lblFuncionalidad2puerto.Visible = False
            Else
                frmMain.cboxFuncionalidad2puerto.Visible = True
                frmMain.lblFuncionalidad2puerto.Visible = True
                ' The stored byte is used as the combo index directly and is also passed to
                ' HabilitarControlesSegunMTU_Conf2Puerto, so the dependent controls follow the
                ' loaded value. An index beyond a combo's items makes SelectedIndex throw, which
                ' stops the whole load in the Catch and leaves the later fields unfilled.
                frmMain.cboxFuncionalidad2puerto.SelectedIndex = mVectorValores(34)
                frmMain.HabilitarControlesSegunMTU_Conf2Puerto(mVectorValores(34))
            End If

            If CharAt(mStrBits, 4) = "0" Then
                frmMain.chkModGPS.Visible = False
            Else
                frmMain.chkModGPS.Visible = True
                ' Only the value 1 ticks chkModGPS; any other value clears it.
                If mVectorValores(35) = 1 Then
                    frmMain.chkModGPS.Checked = True
                Else
                    frmMain.chkModGPS.Checked = False
                End If
            End If


            If CharAt(mStrBits, 3) = "0" Then
                frmMain.txtTiempoOnGPS.Visible = False
                frmMain.lblTiempoOnGPS.Visible = False
                frmMain.lblminMaxonGPS.Visible = False
            Else
                frmMain.txtTiempoOnGPS.Visible = True
                frmMain.lblTiempoOnGPS.Visible = True
                frmMain.lblminMaxonGPS.Visible = True
                frmMain.txtTiempoOnGPS.Text = mVectorValores(36)
            End If


            If CharAt(mStrBits, 2) = "0" Then
                frmMain.txtTiempoGPSoff.Visible = False
                frmMain.lblTiempoGPSoff.Visible = False
                frmMain.lblminMaxoffGPS.Visible = False
            Else
                frmMain.txtTiempoGPSoff.Visible = True
                frmMain.lblTiempoGPSoff.Visible = True
                frmMain.lblminMaxoffGPS.Visible = True
                frmMain.txtTiempoGPSoff.Text = mVectorValores(37)
            End If


            If CharAt(mStrBits, 1) = "0" Then
                frmMain.txtRadioBorneo.Visible = False
                frmMain.lblRadioBorneo.Visible = False
            Else
                frmMain.txtRadioBorneo.Visible = True
                frmMain.lblRadioBorneo.Visible = True
                mByte1 = mVectorValores(38)
                mByte2 = mVectorValores(39)
                frmMain.txtRadioBorneo.Text = mByte1 * 256 + mByte2
            End If

            ' ID(5) covers data bytes 40 to 47: character 7 is byte 40, 6 is 41, 5 is 42, 4 is 43,
            ' 3 is byte 44 (the high byte of the password), 1 is 46 and 0 is 47.
            mStrBits = IntegerToBinaryString(ID(5))
            If CharAt(mStrBits, 7) = "0" Then
                frmMain.txtMinimaCalidadGPS.Visible = False
                frmMain.lblMinimaCalidadGPS.Visible = False
            Else
                frmMain.txtMinimaCalidadGPS.Visible = True
                frmMain.lblMinimaCalidadGPS.Visible = True
                mStrTemp = ""
                mStrTemp = CStr(mVectorValores(40))
                ' A single byte with one decimal: it is padded to at least two digits and a point
                ' is put before the last one, so 5 shows as "0.5" and 45 as "4.5".
                If mStrTemp.Length = 1 Then
                    mStrTemp = "0" & mStrTemp
                End If
                mStrTemp = mStrTemp.Substring(0, mStrTemp.Length - 1) & "." & mStrTemp.Substring(mStrTemp.Length - 1)
                frmMain.txtMinimaCalidadGPS.Text = mStrTemp
            End If

            If CharAt(mStrBits, 6) = "0" Then
                frmMain.txtMinSatelites.Visible = False
                frmMain.lblMinSatelites.Visible = False
            Else
                frmMain.txtMinSatelites.Visible = True
                frmMain.lblMinSatelites.Visible = True
                frmMain.txtMinSatelites.Text = mVectorValores(41)
            End If

            If CharAt(mStrBits, 5) = "0" Then
                frmMain.txtRPM.Visible = False
                frmMain.lblRPM.Visible = False
            Else
                frmMain.txtRPM.Visible = True
                frmMain.lblRPM.Visible = True
                mStrTemp = CStr(mVectorValores(42))
                ' RPM also has one decimal but pads with three zeros whenever the text has fewer
                ' than three digits: 150 shows as "15.0", and 25 gives "00025", shown as "0002.5".
                If mStrTemp.Length < 3 Then
                    mStrTemp = "000" & mStrTemp
                End If
                mStrTemp = mStrTemp.Substring(0, mStrTemp.Length - 1) & "." & mStrTemp.Substring(mStrTemp.Length - 1)
                frmMain.txtRPM.Text = mStrTemp
            End If

            If CharAt(mStrBits, 4) = "0" Then
                frmMain.rbAbierto1.Visible = False
                frmMain.rbCerrado1.Visible = False
                frmMain.rbAbierto2.Visible = False
                frmMain.rbCerrado2.Visible = False
                frmMain.rbAbierto3.Visible = False
                frmMain.rbCerrado3.Visible = False
                frmMain.rbAbierto4.Visible = False
                frmMain.rbCerrado4.Visible = False
            Else
                frmMain.rbAbierto1.Visible = True
                frmMain.rbCerrado1.Visible = True
                frmMain.rbAbierto2.Visible = True
                frmMain.rbCerrado2.Visible = True
                frmMain.rbAbierto3.Visible = True
                frmMain.rbCerrado3.Visible = True
                frmMain.rbAbierto4.Visible = True
                frmMain.rbCerrado4.Visible = True
                ' Byte 43 holds the four input states as bits. The string is padded to eight
                ' characters so that character 7 is always bit 0. Bit 0 belongs to pair 1 and bit
                ' 3 to pair 4, and a 1 selects rbCerrado; for example 4 (binary 00000100) closes
                ' only pair 3.
                Dim mStrBitsSalidas As String = IntegerToBinaryString(mVectorValores(43))
                mStrBitsSalidas = "00000000" & mStrBitsSalidas
                mStrBitsSalidas = mStrBitsSalidas.Substring(mStrBitsSalidas.Length - 8)
                If CharAt(mStrBitsSalidas, 7) = "0" Then
                    frmMain.rbAbierto1.Checked = True
                    frmMain.rbCerrado1.Checked = False
                Else
                    frmMain.rbAbierto1.Checked = False
                    frmMain.rbCerrado1.Checked = True
                End If
                If CharAt(mStrBitsSalidas, 6) = "0" Then
                    frmMain.rbAbierto2.Checked = True
                    frmMain.rbCerrado2.Checked = False
                Else
                    frmMain.rbAbierto2.Checked = False
                    frmMain.rbCerrado2.Checked = True
                End If
                If CharAt(mStrBitsSalidas, 5) = "0" Then
                    frmMain.rbAbierto3.Checked = True
                    frmMain.rbCerrado3.Checked = False
                Else
                    frmMain.rbAbierto3.Checked = False
                    frmMain.rbCerrado3.Checked = True
                End If
                If CharAt(mStrBitsSalidas, 4) = "0" Then
                    frmMain.rbAbierto4.Checked = True
                    frmMain.rbCerrado4.Checked = False
                Else
                    frmMain.rbAbierto4.Checked = False
                    frmMain.rbCerrado4.Checked = True
                End If
            End If

            If CharAt(mStrBits, 3) = "0" Then
                frmMain.txtPassword.Visible = False
                frmMain.lblPassword.Visible = False
            Else
                frmMain.txtPassword.Visible = True
                frmMain.lblPassword.Visible = True
                mByte1 = mVectorValores(44)
                mByte2 = mVectorValores(45)
                ' The password is two bytes big-endian, so 4 and 210 give 4 × 256 + 210 = 1234.
                frmMain.txtPassword.Text = CStr((mByte1) * 256 + mByte2)
            End If

            If CharAt(mStrBits, 1) = "0" Then
                frmMain.cboxNivelPotencia.Visible = False
                frmMain.lblNivelPotencia.Visible = False
            Else
                frmMain.cboxNivelPotencia.Visible = True
                frmMain.lblNivelPotencia.Visible = True
                frmMain.cboxNivelPotencia.SelectedIndex = mVectorValores(46)
            End If

            If CharAt(mStrBits, 0) = "0" Then
                frmMain.cboxModoAsociacion.Visible = False
                frmMain.lblModoAsociacion.Visible = False
            Else
                frmMain.cboxModoAsociacion.Visible = True
                frmMain.lblModoAsociacion.Visible = True
                frmMain.cboxModoAsociacion.SelectedIndex = mVectorValores(47)
            End If

            ' ID(6) covers data bytes 48 to 55; character 0 is byte 55, the high byte of the
            ' current adjustment.
            mStrBits = IntegerToBinaryString(ID(6))
            If CharAt(mStrBits, 7) = "0" Then
                frmMain.cboxCriterioAsociacion.Visible = False
                frmMain.lblCriterioAsociacion.Visible = False
            Else
                frmMain.cboxCriterioAsociacion.Visible = True
                frmMain.lblCriterioAsociacion.Visible = True
                frmMain.cboxCriterioAsociacion.SelectedIndex = mVectorValores(48)
            End If

            If CharAt(mStrBits, 6) = "0" Then
                frmMain.cboxModoBajoConsumo.Visible = False
                frmMain.lblModoBajoConsumo.Visible = False
            Else
                frmMain.cboxModoBajoConsumo.Visible = True
                frmMain.lblModoBajoConsumo.Visible = True
                frmMain.cboxModoBajoConsumo.SelectedIndex = mVectorValores(49)
            End If

            ' cboxSignoDesvio, txtDesvioHoras and txtDesvioMin share the two offset labels, so
            ' whichever of these three blocks runs last decides their visibility.
            If CharAt(mStrBits, 5) = "0" Then
                frmMain.cboxSignoDesvio.Visible = False
                frmMain.lblDesvioHorario.Visible = False
                frmMain.lblDesvioHorariopuntos.Visible = False
            Else
                frmMain.cboxSignoDesvio.Visible = True
                frmMain.lblDesvioHorario.Visible = True
                frmMain.lblDesvioHorariopuntos.Visible = True
                ' Reading sets the sign by index, while EscribirFicheroIridium writes 0 only when
                ' the selected text is "+"; the round trip holds as long as "+" is item 0.
                frmMain.cboxSignoDesvio.SelectedIndex = mVectorValores(50)
            End If

            If CharAt(mStrBits, 4) = "0" Then
                frmMain.txtDesvioHoras.Visible = False
                frmMain.lblDesvioHorario.Visible = False
                frmMain.lblDesvioHorariopuntos.Visible = False
            Else
                frmMain.txtDesvioHoras.Visible = True
                frmMain.lblDesvioHorario.Visible = True
                frmMain.lblDesvioHorariopuntos.Visible = True
                frmMain.txtDesvioHoras.Text = mVectorValores(51)
            End If

            If CharAt(mStrBits, 3) = "0" Then
                frmMain.txtDesvioMin.Visible = False
                frmMain.lblDesvioHorario.Visible = False
                frmMain.lblDesvioHorariopuntos.Visible = False
            Else
                frmMain.txtDesvioMin.Visible = True
                frmMain.lblDesvioHorario.Visible = True
                frmMain.lblDesvioHorariopuntos.Visible = True
                frmMain.txtDesvioMin.Text = mVectorValores(52)
            End If

            If CharAt(mStrBits, 2) = "0" Then
                frmMain.cmbMesAdelantoHora.Visible = False
                frmMain.lblMesAdelantoHora.Visible = False
            Else
                frmMain.cmbMesAdelantoHora.Visible = True
                frmMain.lblMesAdelantoHora.Visible = True
                frmMain.cmbMesAdelantoHora.SelectedIndex = mVectorValores(53)
            End If

            If CharAt(mStrBits, 1) = "0" Then
                frmMain.cmbMesAtrasoHora.Visible = False
                frmMain.lblMesAtrasoHora.Visible = False
            Else
                frmMain.cmbMesAtrasoHora.Visible = True
                frmMain.lblMesAtrasoHora.Visible = True
                frmMain.cmbMesAtrasoHora.SelectedIndex = mVectorValores(54)
            End If
            If CharAt(mStrBits, 0) = "0" Then
                frmMain.txtAjusteCorrienteBaliza.Visible = False
                frmMain.lblAjusteCorrienteBaliza.Visible = False
            Else
                frmMain.txtAjusteCorrienteBaliza.Visible = True
                frmMain.lblAjusteCorrienteBaliza.Visible = True
                mByte1 = mVectorValores(55)
                mByte2 = mVectorValores(56)
                frmMain.txtAjusteCorrienteBaliza.Text = mByte1 * 256 + mByte2
            End If

            ' ID(7) covers data bytes 56 to 63. Character 7 (byte 56, the low byte of the current
            ' adjustment) is not tested; characters 6 to 0 are bytes 57 to 63.
            mStrBits = IntegerToBinaryString(ID(7))
            If CharAt(mStrBits, 6) = "0" Then
                frmMain.cboxSincronismo.Visible = False
                frmMain.lblSincronismo.Visible = False
            Else
                frmMain.cboxSincronismo.Visible = True
                frmMain.lblSincronismo.Visible = True
                frmMain.cboxSincronismo.SelectedIndex = mVectorValores(57)
            End If

            If CharAt(mStrBits, 5) = "0" Then
                frmMain.txtOffsetSincronismo.Visible = False
                frmMain.lblOffsetSincronismo.Visible = False
                frmMain.lblSoffsetSincronismo.Visible = False
            Else
                frmMain.txtOffsetSincronismo.Visible = True
                frmMain.lblOffsetSincronismo.Visible = True
                frmMain.lblSoffsetSincronismo.Visible = True
                frmMain.txtOffsetSincronismo.Text = mVectorValores(58)
            End If
            If CharAt(mStrBits, 4) = "0" Then
                frmMain.txtMinInterrogacion.Visible = False
                frmMain.lblMinInterrogacion.Visible = False
                frmMain.lblMinInterrogacionMin.Visible = False
            Else
                frmMain.txtMinInterrogacion.Visible = True
                frmMain.lblMinInterrogacion.Visible = True
                frmMain.lblMinInterrogacionMin.Visible = True
                frmMain.txtMinInterrogacion.Text = CStr(mVectorValores(59))
            End If
            If CharAt(mStrBits, 3) = "0" Then
                frmMain.cboxBalizaEmergencia.Visible = False
                frmMain.lblBalizaEmergencia.Visible = False
            Else
                frmMain.cboxBalizaEmergencia.Visible = True
                frmMain.lblBalizaEmergencia.Visible = True
                frmMain.cboxBalizaEmergencia.SelectedIndex = mVectorValores(60)
            End If

            If CharAt(mStrBits, 2) = "0" Then
                frmMain.txtMinutosInterrogacionMFSINCLOC.Visible = False
                frmMain.lblMinutosInterrogacionMFSINCLOC.Visible = False
                frmMain.lblminInterrogacionMFSINCLOC.Visible = False
            Else
                frmMain.txtMinutosInterrogacionMFSINCLOC.Visible = True
                frmMain.lblMinutosInterrogacionMFSINCLOC.Visible = True
                frmMain.lblminInterrogacionMFSINCLOC.Visible = True
                frmMain.txtMinutosInterrogacionMFSINCLOC.Text = CStr(mVectorValores(61))
            End If
            If CharAt(mStrBits, 1) = "0" Then
                frmMain.txtMinutosResetMFSINCLOC.Visible = False
                frmMain.lblMinutosResetMFSINCLOC.Visible = False
                frmMain.lblminResetMFSINLOC.Visible = False
            Else
                frmMain.txtMinutosResetMFSINCLOC.Visible = True
                frmMain.lblMinutosResetMFSINCLOC.Visible = True
                frmMain.lblminResetMFSINLOC.Visible = True
                frmMain.txtMinutosResetMFSINCLOC.Text = CStr(mVectorValores(62))
            End If

            If CharAt(mStrBits, 0) = "0" Then
                frmMain.cboxFondoEscala.Visible = False
                frmMain.lblFondoEscala.Visible = False
            Else
                frmMain.cboxFondoEscala.Visible = True
                frmMain.lblFondoEscala.Visible = True
                frmMain.cboxFondoEscala.SelectedIndex = mVectorValores(63)
            End If

            ' ID(8) covers data bytes 64 to 71: character 7 is byte 64, and the activation times
            ' are flagged by characters 6, 4, 2 and 0, the high bytes at 65, 67, 69 and 71.
            mStrBits = IntegerToBinaryString(ID(8))
            If CharAt(mStrBits, 7) = "0" Then
                frmMain.cboxFuncionalidadExterna.Visible = False
                frmMain.lblFuncionalidadExterna.Visible = False
            Else
                frmMain.cboxFuncionalidadExterna.Visible = True
                frmMain.lblFuncionalidadExterna.Visible = True
                frmMain.cboxFuncionalidadExterna.SelectedIndex = mVectorValores(64)
            End If

            If CharAt(mStrBits, 6) = "0" Then
                frmMain.txtTmpActivacionExt1.Visible = False
                frmMain.lblsegActivacionExt1.Visible = False
                frmMain.lblTmpActivacionExt1.Visible = False
                ' When hidden, an activation time box is also emptied, unlike most fields in this
                ' routine.
                frmMain.txtTmpActivacionExt1.Text = ""
            Else
                frmMain.txtTmpActivacionExt1.Visible = True
                frmMain.lblsegActivacionExt1.Visible = True
                frmMain.lblTmpActivacionExt1.Visible = True
                mByte1 = mVectorValores(65)
                mByte2 = mVectorValores(66)
                ' Each activation time is a two-byte integer shown through ConvertirEnteroDecimal
                ' with arguments 3 and 1, the same pair EscribirFicheroIridium passes to
                ' ConvertirDecimalEntero.
                frmMain.txtTmpActivacionExt1.Text = ConvertirEnteroDecimal(mByte1 * 256 + mByte2, 3, 1)
            End If

            If CharAt(mStrBits, 4) = "0" Then
                frmMain.txtTmpActivacionExt2.Visible = False
                frmMain.lblsegActivacionExt2.Visible = False
                frmMain.lblTmpActivacionExt2.Visible = False
                frmMain.txtTmpActivacionExt2.Text = ""
            Else
                frmMain.txtTmpActivacionExt2.Visible = True
                frmMain.lblsegActivacionExt2.Visible = True
                frmMain.lblTmpActivacionExt2.Visible = True
                mByte1 = mVectorValores(67)
                mByte2 = mVectorValores(68)
                frmMain.txtTmpActivacionExt2.Text = ConvertirEnteroDecimal(mByte1 * 256 + mByte2, 3, 1)
            End If

            If CharAt(mStrBits, 2) = "0" Then
                frmMain.txtTmpActivacionExt3.Visible = False
                frmMain.lblsegActivacionExt3.Visible = False
                frmMain.lblTmpActivacionExt3.Visible = False
                frmMain.txtTmpActivacionExt3.Text = ""
            Else
                frmMain.txtTmpActivacionExt3.Visible = True
                frmMain.lblsegActivacionExt3.Visible = True
                frmMain.lblTmpActivacionExt3.Visible = True
                mByte1 = mVectorValores(69)
                mByte2 = mVectorValores(70)
                frmMain.txtTmpActivacionExt3.Text = ConvertirEnteroDecimal(mByte1 * 256 + mByte2, 3, 1)
            End If

            If CharAt(mStrBits, 0) = "0" Then
                frmMain.txtTmpActivacionExt4.Visible = False
                frmMain.lblsegActivacionExt4.Visible = False
                frmMain.lblTmpActivacionExt4.Visible = False
                frmMain.txtTmpActivacionExt4.Text = ""
            Else
                frmMain.txtTmpActivacionExt4.Visible = True
                frmMain.lblsegActivacionExt4.Visible = True
                frmMain.lblTmpActivacionExt4.Visible = True
                mByte1 = mVectorValores(71)
                mByte2 = mVectorValores(72)
                frmMain.txtTmpActivacionExt4.Text = ConvertirEnteroDecimal(mByte1 * 256 + mByte2, 3, 1)
            End If


            ' ID(9) covers data bytes 72 to 79: character 6 is byte 73 and character 4 is byte 75.
            mStrBits = IntegerToBinaryString(ID(9))
            If CharAt(mStrBits, 6) = "0" Then
                frmMain.txtMaximaVariacionDistancia.Visible = False
                frmMain.lblmMaximaVariacionDistancia.Visible = False
                frmMain.lblMaximaVariacionDistancia.Visible = False
            Else
                frmMain.txtMaximaVariacionDistancia.Visible = True
                frmMain.lblmMaximaVariacionDistancia.Visible = True
                frmMain.lblMaximaVariacionDistancia.Visible = True
                mByte1 = mVectorValores(73)
                mByte2 = mVectorValores(74)
                frmMain.txtMaximaVariacionDistancia.Text = CStr((mByte1) * 256 + mByte2)
            End If


            If CharAt(mStrBits, 4) = "0" Then
                frmMain.txtPasswordMTU200.Visible = False
                frmMain.lblPasswordMTU200.Visible = False
            Else
                frmMain.txtPasswordMTU200.Visible = True
                frmMain.lblPasswordMTU200.Visible = True
                ' The MTU200 password is another counted string: its length is in byte 75 and its
                ' characters start at byte 76, leaving bytes 76 to 89 for up to 14 characters.
                ' Only the flag of byte 75 is tested, and ID(10), which covers bytes 80 to 87, is
                ' not read.
                Dim mLongelm As Integer = mVectorValores(75)
                frmMain.txtPasswordMTU200.Text = System.Text.Encoding.ASCII.GetString(ExtraerSubVector(mVectorValores, 76, mLongelm))
            End If

            'Byte 11

            mStrBits = IntegerToBinaryString(ID(11))
            ' ID(11) covers data bytes 88 to 95: character 5 is byte 90, 4 is 91, 3 is 92, 2 is
            ' byte 93 (the high byte of txtResetMTU200) and 0 is byte 95.
            If CharAt(mStrBits, 5) = "0" Then
                frmMain.txtResetSinRegMTU200.Visible = False
                frmMain.lblResetSinRegMTU200.Visible = False
                frmMain.lblResetSinRegMTU200min.Visible = False
            Else
                frmMain.txtResetSinRegMTU200.Visible = True
                frmMain.lblResetSinRegMTU200.Visible = True
                frmMain.lblResetSinRegMTU200min.Visible = True
                frmMain.txtResetSinRegMTU200.Text = mVectorValores(90)
            End If

            If CharAt(mStrBits, 4) = "0" Then
                frmMain.txtTimeoutMTU200.Visible = False
                frmMain.lblTimeoutMTU200.Visible = False
                frmMain.lblTimeoutMTU200min.Visible = False
            Else
                frmMain.txtTimeoutMTU200.Visible = True
                frmMain.lblTimeoutMTU200.Visible = True
                frmMain.lblTimeoutMTU200min.Visible = True
                frmMain.txtTimeoutMTU200.Text = mVectorValores(91)
            End If

            If CharAt(mStrBits, 3) = "0" Then
                frmMain.txtMaxMensajesMTU200.Visible = False
                frmMain.lblMaxMensajesMTU200.Visible = False
            Else
                frmMain.txtMaxMensajesMTU200.Visible = True
                frmMain.lblMaxMensajesMTU200.Visible = True
                frmMain.txtMaxMensajesMTU200.Text = mVectorValores(92)
            End If

            If CharAt(mStrBits, 2) = "0" Then
                frmMain.txtResetMTU200.Visible = False
                frmMain.lblResetMTU200.Visible = False
                frmMain.lblResetMTU200ms.Visible = False
            Else
                frmMain.txtResetMTU200.Visible = True
                frmMain.lblResetMTU200.Visible = True
                frmMain.lblResetMTU200ms.Visible = True
                frmMain.txtResetMTU200.Text = CStr(mVectorValores(93) * 256 + mVectorValores(94))
            End If

            If CharAt(mStrBits, 0) = "0" Then
                frmMain.rbnAbiertoMTU200Salida1.Visible = False
                frmMain.rbnCerradoMTU200Salida1.Visible = False
                frmMain.rbnAbiertoMTU200Salida2.Visible = False
                frmMain.rbnCerradoMTU200Salida2.Visible = False
                frmMain.rbnAbiertoMTU200Salida3.Visible = False
                frmMain.rbnCerradoMTU200Salida3.Visible = False
            Else
                frmMain.rbnAbiertoMTU200Salida1.Visible = True
                frmMain.rbnCerradoMTU200Salida1.Visible = True
                frmMain.rbnAbiertoMTU200Salida2.Visible = True
                frmMain.rbnCerradoMTU200Salida2.Visible = True
                frmMain.rbnAbiertoMTU200Salida3.Visible = True
                frmMain.rbnCerradoMTU200Salida3.Visible = True
                ' Byte 95 holds the three MTU200 output states as bits 0 to 2, with output 1 in
                ' bit 0; a 1 selects the rbnCerrado button.
                Dim mStrBitsSalidas As String = IntegerToBinaryString(mVectorValores(95))
                If CharAt(mStrBitsSalidas, 7) = "0" Then
                    frmMain.rbnAbiertoMTU200Salida1.Checked = True
                    frmMain.rbnCerradoMTU200Salida1.Checked = False
                Else
                    frmMain.rbnAbiertoMTU200Salida1.Checked = False
                    frmMain.rbnCerradoMTU200Salida1.Checked = True
                End If

                If CharAt(mStrBitsSalidas, 6) = "0" Then
                    frmMain.rbnAbiertoMTU200Salida2.Checked = True
                    frmMain.rbnCerradoMTU200Salida2.Checked = False
                Else
                    frmMain.rbnAbiertoMTU200Salida2.Checked = False
                    frmMain.rbnCerradoMTU200Salida2.Checked = True
                End If

                If CharAt(mStrBitsSalidas, 5) = "0" Then
                    frmMain.rbnAbiertoMTU200Salida3.Checked = True
                    frmMain.rbnCerradoMTU200Salida3.Checked = False
                Else
                    frmMain.rbnAbiertoMTU200Salida3.Checked = False
                    frmMain.rbnCerradoMTU200Salida3.Checked = True
                End If
            End If


            ' ID(12) covers data bytes 96 to 103: characters 7, 5 and 3 are the high bytes of the
            ' three output times at 96, 98 and 100, character 1 is byte 102 and character 0 is
            ' byte 103.
            mStrBits = IntegerToBinaryString(ID(12))
            If CharAt(mStrBits, 7) = "0" Then
                frmMain.txtMTU200TmpSalida1.Text = ""
                frmMain.txtMTU200TmpSalida1.Visible = False
                frmMain.lblMTU200TmpSalida1.Visible = False
                frmMain.lblMTU200TmpSalida1seg.Visible = False
            Else
                frmMain.txtMTU200TmpSalida1.Text = ConvertirEnteroDecimal(mVectorValores(96) * 256 + mVectorValores(97), 3, 1)
                frmMain.txtMTU200TmpSalida1.Visible = True
                frmMain.lblMTU200TmpSalida1.Visible = True
                frmMain.lblMTU200TmpSalida1seg.Visible = True
            End If
            If CharAt(mStrBits, 5) = "0" Then
                frmMain.txtMTU200TmpSalida2.Text = ""
                frmMain.txtMTU200TmpSalida2.Visible = False
                frmMain.lblMTU200TmpSalida2.Visible = False
                frmMain.lblMTU200TmpSalida2seg.Visible = False
            Else
                frmMain.txtMTU200TmpSalida2.Visible = True
                frmMain.lblMTU200TmpSalida2.Visible = True
                frmMain.lblMTU200TmpSalida2seg.Visible = True
                frmMain.txtMTU200TmpSalida2.Text = ConvertirEnteroDecimal(mVectorValores(98) * 256 + mVectorValores(99), 3, 1)
            End If
            If CharAt(mStrBits, 3) = "0" Then
                frmMain.txtMTU200TmpSalida3.Visible = False
                frmMain.lblMTU200TmpSalida3.Visible = False
                frmMain.lblMTU200TmpSalida3seg.Visible = False
                frmMain.txtMTU200TmpSalida3.Text = ""
            Else
                frmMain.txtMTU200TmpSalida3.Visible = True
                frmMain.lblMTU200TmpSalida3.Visible = True
                frmMain.lblMTU200TmpSalida3seg.Visible = True
                frmMain.txtMTU200TmpSalida3.Text = ConvertirEnteroDecimal(mVectorValores(100) * 256 + mVectorValores(101), 3, 1)
            End If

            If CharAt(mStrBits, 1) = "0" Then
                frmMain.lblTmpRadioModemActivoDesincronización.Visible = False
                frmMain.lblTmpRadioModemActivoDesincronizaciónMin.Visible = False
                frmMain.txtTmpRadioModemActivoDesincronización.Visible = False
                frmMain.txtTmpRadioModemActivoDesincronización.Text = ""
            Else
                frmMain.lblTmpRadioModemActivoDesincronización.Visible = True
                frmMain.lblTmpRadioModemActivoDesincronizaciónMin.Visible = True
                frmMain.txtTmpRadioModemActivoDesincronización.Visible = True
                frmMain.txtTmpRadioModemActivoDesincronización.Text = CStr(mVectorValores(102))
            End If

            If CharAt(mStrBits, 0) = "0" Then
                frmMain.txtPorcentajeRadioModenActivoDesincr.Visible = False
                frmMain.lblPorcentajeRadioModenActivoDesincrMin.Visible = False
                frmMain.txtPorcentajeRadioModenActivoDesincr.Text = ""
            Else
                frmMain.txtPorcentajeRadioModenActivoDesincr.Visible = True
                frmMain.lblPorcentajeRadioModenActivoDesincrMin.Visible = True
                frmMain.txtPorcentajeRadioModenActivoDesincr.Text = CStr(mVectorValores(103))
            End If

            ' ID(13) covers data bytes 104 to 111, from character 7 for byte 104 down to character
            ' 0 for byte 111.
            mStrBits = IntegerToBinaryString(ID(13))
            If CharAt(mStrBits, 7) = "0" Then
                frmMain.cboxPotenciaRadiocraft.Visible = False
                frmMain.lblPotenciaRadiocraft.Visible = False
            Else
                frmMain.cboxPotenciaRadiocraft.Visible = True
                frmMain.lblPotenciaRadiocraft.Visible = True
                ' The radio power is stored as index + 1, with 0 meaning no selection: 3 selects
                ' item 2, and 0 leaves the combo text empty.
                If mVectorValores(104) > 0 Then
                    frmMain.cboxPotenciaRadiocraft.SelectedIndex = mVectorValores(104) - 1
                Else
                    frmMain.cboxPotenciaRadiocraft.Text = ""
                End If
            End If

            If CharAt(mStrBits, 6) = "0" Then
                frmMain.txtSegundosRadiocraftON.Visible = False
                frmMain.lblSegundosRadiocraftON.Visible = False
                frmMain.lblSegundosRadiocraftONseg.Visible = False
            Else
                frmMain.txtSegundosRadiocraftON.Visible = True
                frmMain.lblSegundosRadiocraftON.Visible = True
                frmMain.lblSegundosRadiocraftONseg.Visible = True
                frmMain.txtSegundosRadiocraftON.Text = CStr(mVectorValores(105))
            End If

            If CharAt(mStrBits, 5) = "0" Then
                frmMain.txtSegundosRadiocraftOFF.Visible = False
                frmMain.lblSegundosRadiocraftOFF.Visible = False
                frmMain.lblSegundosRadiocraftOFFseg.Visible = False
            Else
                frmMain.txtSegundosRadiocraftOFF.Visible = True
                frmMain.lblSegundosRadiocraftOFF.Visible = True
                frmMain.lblSegundosRadiocraftOFFseg.Visible = True
                frmMain.txtSegundosRadiocraftOFF.Text = CStr(mVectorValores(106))
            End If
            If CharAt(mStrBits, 4) = "0" Then
                frmMain.txtTiempoIridiumOn.Visible = False
                frmMain.lblTiempoIridiumOn.Visible = False
                frmMain.lblTiempoIridiumOnMin.Visible = False
            Else
                frmMain.txtTiempoIridiumOn.Visible = True
                frmMain.lblTiempoIridiumOn.Visible = True
                frmMain.lblTiempoIridiumOnMin.Visible = True
                frmMain.txtTiempoIridiumOn.Text = CStr(mVectorValores(107))
            End If

            If CharAt(mStrBits, 3) = "0" Then
                frmMain.txtTiempoIridiumOff.Visible = False
                frmMain.lblTiempoIridiumOff.Visible = False
                frmMain.lblTiempoIridiumOffMin.Visible = False
            Else
                frmMain.txtTiempoIridiumOff.Visible = True
                frmMain.lblTiempoIridiumOff.Visible = True
                frmMain.lblTiempoIridiumOffMin.Visible = True
                frmMain.txtTiempoIridiumOff.Text = CStr(mVectorValores(108))
            End If

            If CharAt(mStrBits, 2) = "0" Then
                frmMain.cmbTipoDispositivoRadiocraft.Visible = False
                frmMain.lblTipoDispositivoRadiocraft.Visible = False
            Else
                frmMain.cmbTipoDispositivoRadiocraft.Visible = True
                frmMain.lblTipoDispositivoRadiocraft.Visible = True
                frmMain.cmbTipoDispositivoRadiocraft.SelectedIndex = mVectorValores(109)
            End If

            If CharAt(mStrBits, 1) = "0" Then
                frmMain.cmbTipoExterna1.Visible = False
                frmMain.cmbTipoExterna2.Visible = False
                frmMain.cmbTipoExterna3.Visible = False
                frmMain.cmbTipoExterna4.Visible = False
            Else
                frmMain.cmbTipoExterna1.Visible = True
                frmMain.cmbTipoExterna2.Visible = True
                frmMain.cmbTipoExterna3.Visible = True
                frmMain.cmbTipoExterna4.Visible = True
                ' Byte 110 packs the four external types as one bit each, with external 1 in bit
                ' 0. Each "0" or "1" becomes the SelectedIndex directly, so each combo uses only
                ' items 0 and 1; for example 5 (binary 00000101) selects item 1 for externals 1
                ' and 3.
                Dim mStrBits4 As String = IntegerToBinaryString(mVectorValores(110))
                frmMain.cmbTipoExterna1.SelectedIndex = CharAt(mStrBits4, 7)
                frmMain.cmbTipoExterna2.SelectedIndex = CharAt(mStrBits4, 6)
                frmMain.cmbTipoExterna3.SelectedIndex = CharAt(mStrBits4, 5)
                frmMain.cmbTipoExterna4.SelectedIndex = CharAt(mStrBits4, 4)
            End If

            If CharAt(mStrBits, 0) = "0" Then
                frmMain.cmbFrecuenciaRadiocraft.Visible = False
                frmMain.lblFrecuenciaRadiocraft.Visible = False
            Else
                frmMain.cmbFrecuenciaRadiocraft.Visible = True
                frmMain.lblFrecuenciaRadiocraft.Visible = True
                frmMain.cmbFrecuenciaRadiocraft.SelectedIndex = mVectorValores(111)
            End If

            ' Character 7 of ID(14) is the flag of data byte 112, the last data byte the files
            ' carry.
            mStrBits = IntegerToBinaryString(ID(14))
            If CharAt(mStrBits, 7) = "0" Then
                frmMain.lblTipoSBD.Visible = False
                frmMain.cmbTipoSBD.Visible = False
            Else
                frmMain.cmbTipoSBD.Visible = True
                frmMain.lblTipoSBD.Visible = True
                frmMain.cmbTipoSBD.SelectedIndex = mVectorValores(112)
            End If
        Catch ex As Exception
            ' The error text is shown, and the fields filled before the failure keep their loaded
            ' values.
            MsgBox("2229 Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try


    End Sub

    ''' <summary>
    ''' Packs the visible configuration controls into an .sbd file chosen by the user. Each of the
    ''' 113 data bytes gets one presence flag character, "1" when its control is visible, in the
    ''' same order as the bytes; the flags are then packed into the 32-byte bitmap. Every text is
    ''' converted before the file is opened, so a conversion error shows the error message and
    ''' leaves the chosen file untouched.
    ''' </summary>
    Public Sub EscribirFicheroIridium()
        Try
            Dim mStrVectorID() As String
            Dim StrDatos() As Byte
            Dim StrID() As Byte
            Dim imin As Integer
            Dim StrRutaFichero As String = ""

            Dim StrNumBit As String = ""
            frmMain.SaveFileDialog1.FileName = ""
            frmMain.SaveFileDialog1.Filter = "txt files (*.sbd)|*.sbd|All files (*.*)|*.*"
            If frmMain.SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                StrRutaFichero = frmMain.SaveFileDialog1.FileName
            Else
                Exit Sub
            End If

            ' StrDatos gets indices 0 to 112 (113 bytes) and StrID 0 to 6 (7 bytes). ReDim fills
            ' both with zeros, so a device name missing from the table below leaves StrID(0) at 0.
            ReDim StrDatos(112)
            ReDim StrID(6)

            ' StrNumBit must stay aligned with StrDatos, one character per data byte in byte
            ' order, because LeerFicheroIridium finds the flag of byte n from its position. Adding
            ' or moving a field means appending its flags at the matching place.
            If frmMain.txtIDred.Visible = False Then
                StrNumBit = "0"
                StrDatos(0) = 0
            Else
                StrNumBit = "1"
                StrDatos(0) = CByte(frmMain.txtIDred.Text)
            End If

            If frmMain.txtUltimaIDL.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(1) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(1) = CByte(frmMain.txtUltimaIDL.Text)
            End If

            If frmMain.txtUltimaIDH.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(2) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(2) = CByte(frmMain.txtUltimaIDH.Text)
            End If

            If frmMain.txtMinutMaxSinNot.Visible = False Then
                StrNumBit = StrNumBit + "00"
                StrDatos(3) = 0
                StrDatos(4) = 0
            Else
                StrNumBit = StrNumBit + "11"
                imin = CInt(frmMain.txtMinutMaxSinNot.Text)
                ' Two-byte values are stored big-endian: 1440 gives 1440 \ 256 = 5 and 1440 Mod
                ' 256 = 160.
                StrDatos(3) = imin \ 256
                StrDatos(4) = imin Mod 256
            End If

            If frmMain.txtLongSuperframe.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(5) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(5) = CByte(frmMain.txtLongSuperframe.Text)
            End If
            Dim StrT As String = ""
            If frmMain.txtIDBaliza.Visible = False Then
                ' The beacon name always takes 15 data bytes (6 to 20) and 15 flags, whatever its
                ' length. The bytes are zeroed first; then byte 6 gets the length and bytes 7
                ' onward the character codes, so "BAL1" fills bytes 6 to 10 and leaves 11 to 20 at
                ' 0.
                StrNumBit = StrNumBit + "000000000000000"
                For i As Integer = 6 To 20
                    StrDatos(i) = 0
                Next
            Else
                StrNumBit = StrNumBit + "111111111111111"
                For i As Integer = 6 To 20
                    StrDatos(i) = 0
                Next
                StrDatos(6) = CByte(frmMain.txtIDBaliza.TextLength)
                For y As Integer = 1 To frmMain.txtIDBaliza.TextLength
                    StrDatos(6 + y) = CByte(Asc(Mid(frmMain.txtIDBaliza.Text, y, 1)))
                Next
            End If

            If frmMain.txtNumBaliza.Visible = False Then
                StrNumBit = StrNumBit + "00"
                StrDatos(21) = 0
                StrDatos(22) = 0
            Else
                StrNumBit = StrNumBit + "11"
                imin = CInt(frmMain.txtNumBaliza.Text)
                StrDatos(21) = imin \ 256
                StrDatos(22) = imin Mod 256
            End If

            If frmMain.txtTensionBateriaBaja.Visible = False Then
                StrNumBit = StrNumBit + "00"
                StrDatos(23) = 0
                StrDatos(24) = 0
            Else
                StrNumBit = StrNumBit + "11"
                ' Two-decimal values go through ConvertirDecimalEntero with arguments 2 and 2 and
                ' are then split into two bytes; LeerFicheroIridium shows them again with a point
                ' before the last two digits.
                StrT = ConvertirDecimalEntero(frmMain.txtTensionBateriaBaja.Text, 2, 2)
                imin = CInt(StrT)
                StrDatos(23) = imin \ 256
                StrDatos(24) = imin Mod 256
            End If

            If frmMain.txtMaxCorrienteBaliza.Visible = False Then
                StrNumBit = StrNumBit + "00"
                StrDatos(25) = 0
                StrDatos(26) = 0
            Else
                StrNumBit = StrNumBit + "11"
                imin = CInt(ConvertirDecimalEntero(frmMain.txtMaxCorrienteBaliza.Text, 2, 2))
                StrDatos(25) = imin \ 256
                StrDatos(26) = imin Mod 256
            End If

            If frmMain.txtCorrienteNoche.Visible = False Then
                StrNumBit = StrNumBit + "00"
                StrDatos(27) = 0
                StrDatos(28) = 0
            Else
                StrNumBit = StrNumBit + "11"
                StrT = ConvertirDecimalEntero(frmMain.txtCorrienteNoche.Text, 2, 2)
                imin = CInt(StrT)
                StrDatos(27) = imin \ 256
                StrDatos(28) = imin Mod 256
            End If

            If frmMain.txtCorrienteDetecNoche.Visible = False Then
                StrNumBit = StrNumBit + "00"
                StrDatos(29) = 0
                StrDatos(30) = 0
            Else
                StrNumBit = StrNumBit + "11"
                imin = CInt(ConvertirDecimalEntero(frmMain.txtCorrienteDetecNoche.Text, 2, 2))
                StrDatos(29) = CStr(imin \ 256)
                StrDatos(30) = CStr(imin Mod 256)
            End If

            If frmMain.txtTmpDeteccionDia.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(31) = 0
            Else
                StrNumBit = StrNumBit + "1"
                ' Single-byte boxes use CByte, which throws above 255. ComprobarFormularioMTU300's
                ' limit of 256 keeps the visible boxes within that range.
                StrDatos(31) = CByte(frmMain.txtTmpDeteccionDia.Text)
            End If

            If frmMain.txtMaximaTemperatura.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(32) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(32) = CByte(frmMain.txtMaximaTemperatura.Text)
            End If

            If frmMain.txtHorasResetRadio.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(33) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(33) = CByte(frmMain.txtHorasResetRadio.Text)
            End If

            If frmMain.cboxFuncionalidad2puerto.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(34) = 0
            Else
                StrNumBit = StrNumBit + "1"
                ' Combo indexes are stored as they are; an unselected combo has index −1, which
                ' makes CByte throw and ends the save in the Catch.
                StrDatos(34) = CByte(frmMain.cboxFuncionalidad2puerto.SelectedIndex)
            End If
            
            If frmMain.chkModGPS.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(35) = 0
            Else
                StrNumBit = StrNumBit + "1"
                ' The GPS check is stored as 1 when ticked and 0 otherwise, which matches the read
                ' side, where only 1 ticks it.
                If frmMain.chkModGPS.Checked Then
                    StrDatos(35) = 1
                Else
                    StrDatos(35) = 0
                End If
            End If

            If frmMain.txtTiempoOnGPS.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(36) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(36) = CByte(frmMain.txtTiempoOnGPS.Text)
            End If

            If frmMain.txtTiempoGPSoff.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(37) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(37) = CByte(frmMain.txtTiempoGPSoff.Text)
            End If

            If frmMain.txtRadioBorneo.Visible = False Then
                StrNumBit = StrNumBit + "00"
                StrDatos(38) = 0
                StrDatos(39) = 0
            Else
                StrNumBit = StrNumBit + "11"
                imin = CInt(frmMain.txtRadioBorneo.Text)
                StrDatos(38) = imin \ 256
                StrDatos(39) = imin Mod 256
            End If

            If frmMain.txtMinimaCalidadGPS.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(40) = 0
            Else
                StrNumBit = StrNumBit + "1"
                ' One-decimal values travel in a single byte, so CByte fails for converted results
                ' above 255; the read side puts a point before the last digit.
                StrT = ConvertirDecimalEntero(frmMain.txtMinimaCalidadGPS.Text, 1, 1)
                StrDatos(40) = CByte(StrT)
            End If
            
            If frmMain.txtMinSatelites.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(41) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(41) = CByte(frmMain.txtMinSatelites.Text)
            End If

            If frmMain.txtRPM.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(42) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrT = ConvertirDecimalEntero(frmMain.txtRPM.Text, 2, 1)
                StrDatos(42) = CByte(StrT)
            End If
            ' The input states byte is written when any of the four rbAbierto buttons is visible.
            ' Pair 1 ends up as the rightmost digit, so with only pair 3 closed the string is
            ' "0000" + "0100", which is 4, the value LeerFicheroIridium reads back.
            If frmMain.rbAbierto1.Visible = False And frmMain.rbAbierto2.Visible = False And frmMain.rbAbierto3.Visible = False And frmMain.rbAbierto4.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(43) = 0
            Else
                StrNumBit = StrNumBit + "1"
                If frmMain.rbAbierto1.Checked Then
                    StrT = "0"
                Else
                    StrT = "1"
                End If
                If frmMain.rbAbierto2.Checked Then
                    StrT = "0" + StrT
                Else
                    StrT = "1" + StrT
                End If
                If frmMain.rbAbierto3.Checked Then
                    StrT = "0" + StrT
                Else
                    StrT = "1" + StrT
                End If
                If frmMain.rbAbierto4.Checked Then
                    StrT = "0" + StrT
                Else
                    StrT = "1" + StrT
                End If
                StrT = "0000" + StrT
                imin = CInt(BinaryStringToInteger(StrT))
                StrDatos(43) = imin
            End If

            If frmMain.txtPassword.Visible = False Then
                StrNumBit = StrNumBit + "00"
                StrDatos(44) = 0
                StrDatos(45) = 0
            Else
                StrNumBit = StrNumBit + "11"
                imin = CInt(frmMain.txtPassword.Text)
                StrDatos(44) = imin \ 256
                StrDatos(45) = imin Mod 256
            End If

            If frmMain.cboxNivelPotencia.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(46) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(46) = CByte(frmMain.cboxNivelPotencia.SelectedIndex)
            End If

            If frmMain.cboxModoAsociacion.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(47) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(47) = CByte(frmMain.cboxModoAsociacion.SelectedIndex)
            End If

            If frmMain.cboxCriterioAsociacion.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(48) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(48) = CByte(frmMain.cboxCriterioAsociacion.SelectedIndex)
            End If

            If frmMain.cboxModoBajoConsumo.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(49) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(49) = CByte(frmMain.cboxModoBajoConsumo.SelectedIndex)
            End If

            If frmMain.cboxSignoDesvio.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(50) = 0
            Else
                StrNumBit = StrNumBit + "1"
                ' The sign byte is 0 only when the selected item's text is "+". With nothing
                ' selected, SelectedItem is Nothing and calling ToString on it throws, which ends
                ' the save in the Catch.
                If frmMain.cboxSignoDesvio.SelectedItem.ToString.Equals("+") Then
                    StrDatos(50) = 0
                Else
                    StrDatos(50) = 1
                End If
            End If

            If frmMain.txtDesvioHoras.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(51) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(51) = CByte(frmMain.txtDesvioHoras.Text)
            End If

            If frmMain.txtDesvioMin.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(52) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(52) = CByte(frmMain.txtDesvioMin.Text)
            End If

            If frmMain.cmbMesAdelantoHora.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(53) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(53) = CByte(frmMain.cmbMesAdelantoHora.SelectedIndex)
            End If

            If frmMain.cmbMesAtrasoHora.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(54) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(54) = CByte(frmMain.cmbMesAtrasoHora.SelectedIndex)
            End If

            If frmMain.txtAjusteCorrienteBaliza.Visible = False Then
                StrNumBit = StrNumBit + "00"
                StrDatos(55) = 0
                StrDatos(56) = 0
            Else
                StrNumBit = StrNumBit + "11"
                imin = CInt(frmMain.txtAjusteCorrienteBaliza.Text)
                StrDatos(55) = imin \ 256
                StrDatos(56) = imin Mod 256
            End If

            If frmMain.cboxSincronismo.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(57) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(57) = CByte(frmMain.cboxSincronismo.SelectedIndex)
            End If

            If frmMain.txtOffsetSincronismo.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(58) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(58) = CByte(frmMain.txtOffsetSincronismo.Text)
            End If

            If frmMain.txtMinInterrogacion.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(59) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(59) = CByte(frmMain.txtMinInterrogacion.Text)
            End If

            If frmMain.cboxBalizaEmergencia.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(60) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(60) = CByte(frmMain.cboxBalizaEmergencia.SelectedIndex)
            End If

            If frmMain.txtMinutosInterrogacionMFSINCLOC.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(61) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(61) = CByte(frmMain.txtMinutosInterrogacionMFSINCLOC.Text)
            End If

            If frmMain.txtMinutosResetMFSINCLOC.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(62) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(62) = CByte(frmMain.txtMinutosResetMFSINCLOC.Text)
            End If

            If frmMain.cboxFondoEscala.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(63) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(63) = CByte(frmMain.cboxFondoEscala.SelectedIndex)
            End If

            If frmMain.cboxFuncionalidadExterna.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(64) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(64) = CByte(frmMain.cboxFuncionalidadExterna.SelectedIndex)
            End If

            ' The four activation times share one visibility test. If any of the four boxes is
            ' visible, all four write "11" and convert their text, including boxes that are
            ' hidden; only when all four are hidden are bytes 65 to 72 left at zero.
            If frmMain.txtTmpActivacionExt1.Visible = False And frmMain.txtTmpActivacionExt2.Visible = False And frmMain.txtTmpActivacionExt3.Visible = False And frmMain.txtTmpActivacionExt4.Visible = False Then
                StrNumBit = StrNumBit + "00"
                StrDatos(65) = 0
                StrDatos(66) = 0
            Else
                StrNumBit = StrNumBit + "11"
                imin = CInt(ConvertirDecimalEntero(frmMain.txtTmpActivacionExt1.Text, 3, 1))
                StrDatos(65) = imin \ 256
                StrDatos(66) = imin Mod 256
            End If

            If frmMain.txtTmpActivacionExt1.Visible = False And frmMain.txtTmpActivacionExt2.Visible = False And frmMain.txtTmpActivacionExt3.Visible = False And frmMain.txtTmpActivacionExt4.Visible = False Then
                StrNumBit = StrNumBit + "00"
                StrDatos(67) = 0
                StrDatos(68) = 0
            Else
                StrNumBit = StrNumBit + "11"
                imin = CInt(ConvertirDecimalEntero(frmMain.txtTmpActivacionExt2.Text, 3, 1))
                StrDatos(67) = imin \ 256
                StrDatos(68) = imin Mod 256
            End If

            If frmMain.txtTmpActivacionExt1.Visible = False And frmMain.txtTmpActivacionExt2.Visible = False And frmMain.txtTmpActivacionExt3.Visible = False And frmMain.txtTmpActivacionExt4.Visible = False Then
                StrNumBit = StrNumBit + "00"
                StrDatos(69) = 0
                StrDatos(70) = 0
            Else
                StrNumBit = StrNumBit + "11"
                imin = CInt(ConvertirDecimalEntero(frmMain.txtTmpActivacionExt3.Text, 3, 1))
                StrDatos(69) = imin \ 256
                StrDatos(70) = imin Mod 256
            End If

            If frmMain.txtTmpActivacionExt1.Visible = False And frmMain.txtTmpActivacionExt2.Visible = False And frmMain.txtTmpActivacionExt3.Visible = False And frmMain.txtTmpActivacionExt4.Visible = False Then
                StrNumBit = StrNumBit + "00"
                StrDatos(71) = 0
                StrDatos(72) = 0
            Else
                StrNumBit = StrNumBit + "11"
                imin = CInt(ConvertirDecimalEntero(frmMain.txtTmpActivacionExt4.Text, 3, 1))
                StrDatos(71) = imin \ 256
                StrDatos(72) = imin Mod 256
            End If

            If frmMain.txtMaximaVariacionDistancia.Visible = False Then
                StrNumBit = StrNumBit + "00"
                StrDatos(73) = 0
                StrDatos(74) = 0
            Else
                StrNumBit = StrNumBit + "11"
                imin = CInt(frmMain.txtMaximaVariacionDistancia.Text)
                StrDatos(73) = imin \ 256
                StrDatos(74) = imin Mod 256
            End If
            
            ' Same counted-string layout as the beacon name: bytes 75 to 89 with 15 flags, the
            ' length in byte 75 and up to 14 characters from byte 76.
            If frmMain.txtPasswordMTU200.Visible = False Then
                StrNumBit = StrNumBit + "000000000000000"
                For i As Integer = 75 To 89
                    StrDatos(i) = 0
                Next
            Else
                StrNumBit = StrNumBit + "111111111111111"
                For i As Integer = 75 To 89
                    StrDatos(i) = 0
                Next
                StrDatos(75) = CByte(frmMain.txtPasswordMTU200.TextLength)
                For y As Integer = 1 To frmMain.txtPasswordMTU200.TextLength
                    StrDatos(75 + y) = CByte(Asc(Mid(frmMain.txtPasswordMTU200.Text, y, 1)))
                Next
            End If

            If frmMain.txtResetSinRegMTU200.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(90) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(90) = CByte(frmMain.txtResetSinRegMTU200.Text)
            End If

            If frmMain.txtTimeoutMTU200.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(91) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(91) = CByte(frmMain.txtTimeoutMTU200.Text)
            End If

            If frmMain.txtMaxMensajesMTU200.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(92) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(92) = CByte(frmMain.txtMaxMensajesMTU200.Text)
            End If

            If frmMain.txtResetMTU200.Visible = False Then
                StrNumBit = StrNumBit + "00"
                StrDatos(93) = 0
                StrDatos(94) = 0
            Else
                StrNumBit = StrNumBit + "11"
                imin = CInt(frmMain.txtResetMTU200.Text)
                StrDatos(93) = imin \ 256
                StrDatos(94) = imin Mod 256
            End If

            ' Output 1 ends up as bit 0, so outputs 1 and 3 closed give "00000" + "101", which is
            ' 5.
            If frmMain.rbnAbiertoMTU200Salida1.Visible = False And frmMain.rbnAbiertoMTU200Salida2.Visible = False And frmMain.rbnAbiertoMTU200Salida3.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(95) = 0
            Else
                StrNumBit = StrNumBit + "1"
                If frmMain.rbnAbiertoMTU200Salida1.Checked Then
                    StrT = "0"
                Else
                    StrT = "1"
                End If
                If frmMain.rbnAbiertoMTU200Salida2.Checked Then
                    StrT = "0" + StrT
                Else
                    StrT = "1" + StrT
                End If
                If frmMain.rbnAbiertoMTU200Salida3.Checked Then
                    StrT = "0" + StrT
                Else
                    StrT = "1" + StrT
                End If
                StrT = "00000" + StrT
                imin = CInt(BinaryStringToInteger(StrT))
                StrDatos(95) = imin
            End If

            ' As with the input times: the three boxes sit on separate pages, so one shown counts for all.
            If frmMain.txtMTU200TmpSalida1.Visible = False And frmMain.txtMTU200TmpSalida2.Visible = False And frmMain.txtMTU200TmpSalida3.Visible = False Then
                StrNumBit = StrNumBit + "00"
                StrDatos(96) = 0
                StrDatos(97) = 0
            Else
                StrNumBit = StrNumBit + "11"
                imin = CInt(ConvertirDecimalEntero(frmMain.txtMTU200TmpSalida1.Text, 3, 1))
                StrDatos(96) = imin \ 256
                StrDatos(97) = imin Mod 256
            End If
            If frmMain.txtMTU200TmpSalida1.Visible = False And frmMain.txtMTU200TmpSalida2.Visible = False And frmMain.txtMTU200TmpSalida3.Visible = False Then
                StrNumBit = StrNumBit + "00"
                StrDatos(98) = 0
                StrDatos(99) = 0
            Else
                StrNumBit = StrNumBit + "11"
                imin = CInt(ConvertirDecimalEntero(frmMain.txtMTU200TmpSalida2.Text, 3, 1))
                StrDatos(98) = imin \ 256
                StrDatos(99) = imin Mod 256
            End If
            If frmMain.txtMTU200TmpSalida1.Visible = False And frmMain.txtMTU200TmpSalida2.Visible = False And frmMain.txtMTU200TmpSalida3.Visible = False Then
                StrNumBit = StrNumBit + "00"
                StrDatos(100) = 0
                StrDatos(101) = 0
            Else
                StrNumBit = StrNumBit + "11"
                imin = CInt(ConvertirDecimalEntero(frmMain.txtMTU200TmpSalida3.Text, 3, 1))
                StrDatos(100) = imin \ 256
                StrDatos(101) = imin Mod 256
            End If

            If frmMain.txtTmpRadioModemActivoDesincronización.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(102) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(102) = CByte(frmMain.txtTmpRadioModemActivoDesincronización.Text)
            End If

            If frmMain.txtPorcentajeRadioModenActivoDesincr.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(103) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(103) = CByte(frmMain.txtPorcentajeRadioModenActivoDesincr.Text)
            End If

            If frmMain.cboxPotenciaRadiocraft.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(104) = 0
            Else
                StrNumBit = StrNumBit + "1"
                ' Stored as index + 1 so that 0 can mean no selection on the read side; an
                ' unselected combo (index −1) is stored as 0.
                StrDatos(104) = CByte(frmMain.cboxPotenciaRadiocraft.SelectedIndex + 1)
            End If

            If frmMain.txtSegundosRadiocraftON.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(105) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(105) = CByte(frmMain.txtSegundosRadiocraftON.Text)
            End If
            
            If frmMain.txtSegundosRadiocraftOFF.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(106) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(106) = CByte(frmMain.txtSegundosRadiocraftOFF.Text)
            End If

            If frmMain.txtTiempoIridiumOn.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(107) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(107) = CByte(frmMain.txtTiempoIridiumOn.Text)
            End If

            If frmMain.txtTiempoIridiumOff.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(108) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(108) = CByte(frmMain.txtTiempoIridiumOff.Text)
            End If

            If frmMain.cmbTipoDispositivoRadiocraft.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(109) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(109) = CByte(frmMain.cmbTipoDispositivoRadiocraft.SelectedIndex)
            End If
            
            ' Each combo index becomes one binary digit, with external 1 rightmost, which gives a
            ' valid bit pattern for indexes 0 and 1. For example, indexes 1, 0, 1, 0 for externals
            ' 1 to 4 give "0000" + "0101", which is 5.
            If frmMain.cmbTipoExterna1.Visible = False And frmMain.cmbTipoExterna2.Visible = False And frmMain.cmbTipoExterna3.Visible = False And frmMain.cmbTipoExterna4.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(110) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrT = CStr(frmMain.cmbTipoExterna1.SelectedIndex)
                StrT = CStr(frmMain.cmbTipoExterna2.SelectedIndex) + StrT
                StrT = CStr(frmMain.cmbTipoExterna3.SelectedIndex) + StrT
                StrT = CStr(frmMain.cmbTipoExterna4.SelectedIndex) + StrT
                StrT = "0000" + StrT
                imin = CInt(BinaryStringToInteger(StrT))
                StrDatos(110) = imin
            End If

            If frmMain.cmbFrecuenciaRadiocraft.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(111) = 0
            Else
                StrNumBit = StrNumBit + "1"
                ' A frequency combo with no selection (index −1) is stored as 0, so CByte is never
                ' given −1 here.
                If frmMain.cmbFrecuenciaRadiocraft.SelectedIndex >= 0 Then
                    StrDatos(111) = CByte(frmMain.cmbFrecuenciaRadiocraft.SelectedIndex)
                Else
                    StrDatos(111) = 0
                End If
            End If

            If frmMain.cmbTipoSBD.Visible = False Then
                StrNumBit = StrNumBit + "0"
                StrDatos(112) = 0
            Else
                StrNumBit = StrNumBit + "1"
                StrDatos(112) = CByte(frmMain.cmbTipoSBD.SelectedIndex)
            End If


            ' The device name maps back to its byte through the table LeerFicheroIridium uses; an
            ' unknown name keeps the 0 from ReDim.
            If frmMain.txtTipoDispositivo.Text = "MTU300" Then
                StrID(0) = 0
            ElseIf frmMain.txtTipoDispositivo.Text = "MFUHF" Then
                StrID(0) = 1
            ElseIf frmMain.txtTipoDispositivo.Text = "MMB02" Then
                StrID(0) = 2
            ElseIf frmMain.txtTipoDispositivo.Text = "MTU300-MF12" Then
                StrID(0) = 3
            ElseIf frmMain.txtTipoDispositivo.Text = "MFVHF" Then
                StrID(0) = 4
            ElseIf frmMain.txtTipoDispositivo.Text = "MTU200F" Then
                StrID(0) = 5
            ElseIf frmMain.txtTipoDispositivo.Text = "MTU100" Then
                StrID(0) = 6
            ElseIf frmMain.txtTipoDispositivo.Text = "MTU310" Then
                StrID(0) = 7
            ElseIf frmMain.txtTipoDispositivo.Text = "MFSAT" Then
                StrID(0) = 8
            End If
            ' StrID(1) to StrID(6) mirror file bytes 36 to 41: device info, firmware, the serial
            ' number's high and low byte, and the two date numbers; for example serial 300 becomes
            ' 1 and 44.
            StrID(1) = CByte(frmMain.txtInfoDispositivo.Text)
            StrID(2) = CByte(frmMain.txtInfoFirmware.Text)
            StrID(3) = CInt(frmMain.txtInfoNumSerie.Text) \ 256
            StrID(4) = CInt(frmMain.txtInfoNumSerie.Text) Mod 256
            ' The date text is split on " - ", the separator LeerFicheroIridium puts between the
            ' two numbers. Text without it yields a single element, so reading index 1 throws and
            ' the save stops in the Catch.
            mStrVectorID = Split(frmMain.txtInfoFechaFabricacion.Text, " - ")
            StrID(5) = CByte(mStrVectorID(0))
            StrID(6) = CByte(mStrVectorID(1))

            ' StrNumBit is padded with "0" to 256 characters, which makes 32 groups of 8. The loop
            ' takes each group with 1-based Mid at positions 1, 9, …, 249 and runs it through
            ' RotarBits before conversion, so each bitmap byte covers eight consecutive data
            ' bytes.
            StrNumBit = StrNumBit.PadRight(256, "0"c)
            Dim ID_invertido As Byte() = New Byte(31) {}
            Dim mIntIndex As Integer = 0
            Dim mIntI As Integer
            For mIntI = 1 To 256 Step 8
                ID_invertido(mIntIndex) = BinaryStringToInteger(RotarBits(Mid(StrNumBit, mIntI, 8)))
                mIntIndex += 1
            Next
            ' The last bitmap byte covers flag positions 248 to 255, beyond the 113 data flags, so
            ' fixing it to &HFE overwrites only padding.
            ID_invertido(31) = &HFE
            Dim StrIni As Byte() = {&H50, &H4D, &H54}
            ' New Byte(155) gives 156 bytes: "PMT" at 0 to 2, the bitmap at 3 to 34, StrID at 35
            ' to 41, the 113 data bytes from 42 and the checksum last.
            Dim StrFichero() As Byte = New Byte((45 - 3) + StrDatos.Length) {}
            Array.Copy(StrIni, 0, StrFichero, 0, 3)
            Array.Copy(ID_invertido, 0, StrFichero, 3, 32)
            Array.Copy(StrID, 0, StrFichero, 35, 7)
            Array.Copy(StrDatos, 0, StrFichero, 35 + 7, StrDatos.Length)

            ' The checksum is 255 XORed with every byte before it, the same value
            ' LeerFicheroIridium recomputes, so it can only be taken once all other bytes are in
            ' place.
            Dim mStrCheck As Integer = 255
            For i As Integer = 0 To StrFichero.Length - 2
                mStrCheck = mStrCheck Xor CInt(StrFichero(i))
            Next
            StrFichero(StrFichero.Length - 1) = CByte(mStrCheck)
            ' FileMode.Create replaces an existing file. The bytes are written one at a time
            ' through the BinaryWriter, which is closed before its underlying stream.
            Dim fs As New System.IO.FileStream(StrRutaFichero, System.IO.FileMode.Create, System.IO.FileAccess.Write)
            Dim binwriter As New System.IO.BinaryWriter(fs)

            For i As Integer = 0 To StrFichero.Length - 1
                binwriter.Write(StrFichero(i))
            Next

            binwriter.Close()
            fs.Close()
            MsgBox(mvarCadenasRecursos(1072), MsgBoxStyle.Information)
        Catch ex As Exception
            ' Any failure ends here. When it happens before the FileStream is opened, no file is
            ' written at all.
            MsgBox("3022 Error: " & Err.Description & vbNewLine & mvarCadenasRecursos(1073), MsgBoxStyle.Information)
        End Try


    End Sub

End Module
