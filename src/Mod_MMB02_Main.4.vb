' Checks the main form's device configuration fields before they are used, and asks a device to
' report its parameters. The check walks frmMain's inputs in a fixed order and stops at the first
' visible empty field, showing a localized message from mvarCadenasRecursos and moving focus
' there. Along the way it fills in default selections for combo boxes left blank. The discovery
' routine builds five numbered request strings for command 82, addressed by beacon ID and network
' device number or left unaddressed for a direct RS232 link. It then clears
' TramaMMB02_RespuestaParametrosVisibles and hands the batch to
' MMB02_Enviar_VectorTramasYProcesarRespuesta.
Partial Module Mod_MMB02_Main

    ''' <summary>
    ''' Returns True only when every visible required field has text, the radiomodem delay passes
    ''' its limit and no exception occurs. A False result means a message was already shown, so
    ''' callers need not report it again. Fields that are not Visible are skipped, and WinForms
    ''' reports Visible as False when a container of the control is hidden too.
    ''' </summary>
    Public Function MMB02_ComprobarFormulario() As Boolean
        Try
            With frmMain
                ' The beacon ID gets its own message (1046), while every other empty field below
                ' shares message 1011, all under caption 1045. Each line uses And, so both
                ' TextLength and Visible are read, and the first failing line ends the check.
                If .txtmmbIDFaro.TextLength = 0 And .txtmmbIDFaro.Visible = True Then MsgBox(mvarCadenasRecursos(1046), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbIDFaro.Focus() : Return False
                If .txtmmbPasswordEthernet.TextLength = 0 And .txtmmbPasswordEthernet.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbPasswordEthernet.Focus() : Return False
                If .txtmmbAPN1.TextLength = 0 And .txtmmbAPN1.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbAPN1.Focus() : Return False
                If .txtmmbUsuarioGPRS1.TextLength = 0 And .txtmmbUsuarioGPRS1.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbUsuarioGPRS1.Focus() : Return False
                If .txtmmbClaveGPRS1.TextLength = 0 And .txtmmbClaveGPRS1.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbClaveGPRS1.Focus() : Return False
                If .txtmmbDireccionGPRS1.TextLength = 0 And .txtmmbDireccionGPRS1.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbDireccionGPRS1.Focus() : Return False
                If .txtmmbTensionBateriaBaja.TextLength = 0 And .txtmmbTensionBateriaBaja.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbTensionBateriaBaja.Focus() : Return False
                If .txtmmbEnt1_Alarma.TextLength = 0 And .txtmmbEnt1_Alarma.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbEnt1_Alarma.Focus() : Return False
                If .txtmmbEnt2_Alarma.TextLength = 0 And .txtmmbEnt2_Alarma.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbEnt2_Alarma.Focus() : Return False
                If .txtmmbAP_Minima.TextLength = 0 And .txtmmbAP_Minima.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbAP_Minima.Focus() : Return False
                If .txtmmbEnt3_Alarma.TextLength = 0 And .txtmmbEnt3_Alarma.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbEnt3_Alarma.Focus() : Return False
                If .txtmmbEnt4_Alarma.TextLength = 0 And .txtmmbEnt4_Alarma.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbEnt4_Alarma.Focus() : Return False
                If .txtmmbEnt5_Alarma.TextLength = 0 And .txtmmbEnt5_Alarma.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbEnt5_Alarma.Focus() : Return False
                If .txtmmbEnt6_Alarma.TextLength = 0 And .txtmmbEnt6_Alarma.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbEnt6_Alarma.Focus() : Return False
                If .txtmmbMinCalidadGPS.TextLength = 0 And .txtmmbMinCalidadGPS.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbMinCalidadGPS.Focus() : Return False
                If .txtmmbMaxCorrienteBaliza.TextLength = 0 And .txtmmbMaxCorrienteBaliza.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbMaxCorrienteBaliza.Focus() : Return False
                If .txtmmbBuenFnoche.TextLength = 0 And .txtmmbBuenFnoche.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbBuenFnoche.Focus() : Return False
                If .txtmmbMinDetecNoche.TextLength = 0 And .txtmmbMinDetecNoche.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbMinDetecNoche.Focus() : Return False
                If .txtmmbRetardoRespuestaRadiomodem.TextLength = 0 And .txtmmbRetardoRespuestaRadiomodem.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbRetardoRespuestaRadiomodem.Focus() : Return False
                ' This runs after the empty check above, so the text is non-empty here. The value
                ' converted by ConvertirDecimalEntero with arguments 2 and 1 must not exceed 255,
                ' otherwise message 1047 is shown. A hidden control skips this limit.
                If ConvertirDecimalEntero(.txtmmbRetardoRespuestaRadiomodem.Text, 2, 1) > 255 And .txtmmbRetardoRespuestaRadiomodem.Visible = True Then MsgBox(mvarCadenasRecursos(1047), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbRetardoRespuestaRadiomodem.Focus() : Return False
                ' Holding the control as Object lets the loop read and set selectedindex by late
                ' binding, which the project must allow for these lines to compile.
                Dim objControles As Object = Nothing
                For i As Int32 = 1 To 31
                    ' Searches all nested containers for cmbAisMsg8_1 through cmbAisMsg8_31 and
                    ' takes the first match. If a name has no match, Find returns an empty array,
                    ' indexing it throws, and the Catch turns that into an error message and a
                    ' False result.
                    objControles = .Controls.Find("cmbAisMsg8_" & i, True)(0)
                    ' A combo with no selection gets its first item, so all 31 of these fields
                    ' carry a value once the loop completes. This default is written even if a
                    ' later check then returns False.
                    If Not objControles Is Nothing AndAlso objControles.selectedindex < 0 Then objControles.selectedindex = 0
                Next
                ' The same empty-field rule applies to the analog minimum fields, checked only
                ' after the AIS combos have been defaulted.
                If .txtmmbMinimaAnal1.TextLength = 0 And .txtmmbMinimaAnal1.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbMinimaAnal1.Focus() : Return False
                If .txtmmbMinimaAnal2.TextLength = 0 And .txtmmbMinimaAnal2.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbMinimaAnal2.Focus() : Return False
                If .txtmmbMinimaAnal3.TextLength = 0 And .txtmmbMinimaAnal3.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbMinimaAnal3.Focus() : Return False
                If .txtmmbMinimaAnal4.TextLength = 0 And .txtmmbMinimaAnal4.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbMinimaAnal4.Focus() : Return False
                If .txtmmbMinimaAnal5.TextLength = 0 And .txtmmbMinimaAnal5.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbMinimaAnal5.Focus() : Return False
                If .txtmmbMinimaAnal6.TextLength = 0 And .txtmmbMinimaAnal6.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbMinimaAnal6.Focus() : Return False
                If .txtmmbMinimaAnalAP.TextLength = 0 And .txtmmbMinimaAnalAP.Visible = True Then MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Information, mvarCadenasRecursos(1045)) : .txtmmbMinimaAnalAP.Focus() : Return False

                ' The factor B sign combos default to "+" when nothing is selected. These lines
                ' run only after every text check has passed, so a failed validation leaves them
                ' untouched.
                If .cmbmmbSignoAnal1FactorB.SelectedIndex = -1 Then .cmbmmbSignoAnal1FactorB.SelectedItem = "+"
                If .cmbmmbSignoAnal2FactorB.SelectedIndex = -1 Then .cmbmmbSignoAnal2FactorB.SelectedItem = "+"
                If .cmbmmbSignoAnal3FactorB.SelectedIndex = -1 Then .cmbmmbSignoAnal3FactorB.SelectedItem = "+"
                If .cmbmmbSignoAnal4FactorB.SelectedIndex = -1 Then .cmbmmbSignoAnal4FactorB.SelectedItem = "+"
                If .cmbmmbSignoAnal5FactorB.SelectedIndex = -1 Then .cmbmmbSignoAnal5FactorB.SelectedItem = "+"
                If .cmbmmbSignoAnal6FactorB.SelectedIndex = -1 Then .cmbmmbSignoAnal6FactorB.SelectedItem = "+"
                If .cmbmmbSignoAPotFactorB.SelectedIndex = -1 Then .cmbmmbSignoAPotFactorB.SelectedItem = "+"
            End With
            Return True
        Catch ex As Exception
            ' Err.Description holds the caught exception's message, so the user sees code 4305
            ' with it. Returning False keeps callers from going on after an unexpected failure.
            MsgBox("4305 Error: " & Err.Description, MsgBoxStyle.Critical)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Requests the device's parameters in five parts. Over RS232 the serial number and device
    ''' number are left empty. Otherwise at least one of the beacon ID or a nonzero device number is
    ''' needed, or message 1017 is shown and nothing is sent.
    ''' </summary>
    Public Sub MMB02_DescubrirParametrosMMB02()
        Try
            Dim strNumSerieFaro, strNumDispositivoRed As String
            strNumSerieFaro = ""
            strNumDispositivoRed = ""


            If frmMain.chkmmbConexionRS232.CheckState = CheckState.Checked Then
                strNumSerieFaro = ""
                strNumDispositivoRed = ""
                frmMain.chkmmbConexionRS232.CheckState = CheckState.Checked
            Else
                ' Because of And, both values are read, and the request goes ahead when either one
                ' is set: an empty ID with device number 3 still passes.
                If frmMain.txtmmbIDFaro.Text.Length = 0 And frmMain.nudmmbNumDispositivoRed.Value = 0 Then MsgBox(mvarCadenasRecursos(1017), MsgBoxStyle.Information) : Exit Sub
                strNumSerieFaro = frmMain.txtmmbIDFaro.Text
                ' The Decimal value is stored as text so it can go into the request string.
                strNumDispositivoRed = frmMain.nudmmbNumDispositivoRed.Value
            End If

            ' Five requests that differ only in their last field, 0 through 4.
            Dim arrProgramacion(4) As String

            ' With beacon ID 123 and device number 5 this gives $MTUPC,82,123,5,0. Over RS232 both
            ' middle fields are empty, giving $MTUPC,82,,,0.
            arrProgramacion(0) = "$MTUPC,82," & strNumSerieFaro & "," & strNumDispositivoRed & ",0"
            arrProgramacion(1) = "$MTUPC,82," & strNumSerieFaro & "," & strNumDispositivoRed & ",1"
            arrProgramacion(2) = "$MTUPC,82," & strNumSerieFaro & "," & strNumDispositivoRed & ",2"
            arrProgramacion(3) = "$MTUPC,82," & strNumSerieFaro & "," & strNumDispositivoRed & ",3"
            arrProgramacion(4) = "$MTUPC,82," & strNumSerieFaro & "," & strNumDispositivoRed & ",4"


            ' Cleared before sending, so whatever it held from an earlier call is gone before the
            ' new batch goes out.
            TramaMMB02_RespuestaParametrosVisibles = ""


            ' The 82 passed here matches the command number written into each request string.
            MMB02_Enviar_VectorTramasYProcesarRespuesta(arrProgramacion, 82)

        Catch
            ' Any failure, including one inside the send, hides the progress bar and ends without
            ' a message to the user.
            MostrarBarraProgreso(False)
        End Try
    End Sub

End Module
