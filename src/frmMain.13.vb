' Connects the main form's controls to their actions. Paired check boxes mirror each other.
' Analog-input radio buttons and check boxes relabel or enable their related fields, and the 31
' cmbAisMsg8_ combo boxes reject a selection already held by another box. Buttons that write a
' file, request a status or send a remote command run between MostrarBarraProgreso(True) and
' MostrarBarraProgreso(False). Log text goes through Logear, which moves the call to the UI thread
' before LogearRichTextBox appends and colours it in rtxtLog and, when chkAlmacenarEnFichero is
' checked, adds a line to the file at RutaFicheroLog. chkModoVerbose and chkModoHyperterminal
' exclude each other and both force chkActivarLog on, and chkActivarLog decides whether anything
' is logged at all.
Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub btnEscribirFicheroIridium_Click(sender As Object, e As EventArgs) Handles btnEscribirFicheroIridium.Click
        Dim msgres As MsgBoxResult

        ' EscribirFicheroIridium runs whether or not ComprobarFormularioMTU300 passes. A failed
        ' check only adds a Yes/No prompt with resource string 1005, and any answer other than No
        ' still writes the file.
        If ComprobarFormularioMTU300() Then
            MostrarBarraProgreso(True)
            EscribirFicheroIridium()
            MostrarBarraProgreso(False)
        Else

            msgres = MsgBox(mvarCadenasRecursos(1005), vbYesNo)
            If Not (msgres = vbNo) Then
                MostrarBarraProgreso(True)
                EscribirFicheroIridium()
                MostrarBarraProgreso(False)
            End If
        End If

    End Sub


    Private Sub chkRS232Directo_CheckedChanged(sender As Object, e As EventArgs) Handles chkRS232Directo.CheckedChanged
        ' The two boxes mirror each other without looping: the echo assigns the state the first
        ' box already has, and an unchanged CheckState raises no further CheckedChanged.
        chkMtu300EstadoConexion232.CheckState = chkRS232Directo.CheckState
    End Sub

    Private Sub chkMtu300EstadoConexion232_CheckedChanged(sender As Object, e As EventArgs) Handles chkMtu300EstadoConexion232.CheckedChanged
        chkRS232Directo.CheckState = chkMtu300EstadoConexion232.CheckState
    End Sub

    Private Sub chkmmbConexionRS232_CheckedChanged(sender As Object, e As EventArgs) Handles chkmmbConexionRS232.CheckedChanged
        ' Same mirroring as the chkRS232Directo pair, and the echo stops for the same reason.
        chkmmbEstadoConexionRS232.CheckState = chkmmbConexionRS232.CheckState
    End Sub

    Private Sub chkmmbEstadoConexionRS232_CheckedChanged(sender As Object, e As EventArgs) Handles chkmmbEstadoConexionRS232.CheckedChanged
        chkmmbConexionRS232.CheckState = chkmmbEstadoConexionRS232.CheckState
    End Sub
    Private Sub btnCerrarBarraProgreso_Click(sender As Object, e As EventArgs) Handles btnCerrarBarraProgreso.Click
        ' The bar is hidden first and mvarAbortarProcesoActualBP is then left True; nothing here
        ' resets it to False.
        MostrarBarraProgreso(False)
        mvarAbortarProcesoActualBP = True
    End Sub

    Private Sub chkmmbDispositivosLAN_CheckedChanged(sender As Object, e As EventArgs) Handles chkmmbDispositivosLAN.CheckedChanged
        ' The controls are typed as Object and Enabled is set late-bound, so a control that
        ' rejects the assignment is skipped silently instead of stopping the loop.
        On Error Resume Next
        If chkmmbDispositivosLAN.CheckState = CheckState.Checked Then
            ' Only the direct children of tabMMB02_Gsm1 are touched; controls nested inside them
            ' follow their container's Enabled state.
            For Each c As Object In tabMMB02_Gsm1.Controls
                c.enabled = False
            Next c


        Else

            For Each c As Object In tabMMB02_Gsm1.Controls
                c.enabled = True
            Next c

        End If
    End Sub

    ''' <summary>
    ''' Dispatches on the sender's Name. Tension selects resource string 73 and Corriente selects
    ''' 380.
    ''' </summary>
    Private Sub CambiarTextoSegunTensionOcorriente(sender As Object, e As EventArgs) Handles _
    rbnmmbEntradaAnal1_Tension.CheckedChanged, rbnmmbEntradaAnal1_Corriente.CheckedChanged, rbnmmbEntradaAnal2_Tension.CheckedChanged, rbnmmbEntradaAnal2_Corriente.CheckedChanged, _
    rbnmmbEntradaAnal3_Tension.CheckedChanged, rbnmmbEntradaAnal3_Corriente.CheckedChanged, rbnmmbEntradaAnal4_Tension.CheckedChanged, rbnmmbEntradaAnal4_Corriente.CheckedChanged, _
    rbnmmbEntradaAnal5_Tension.CheckedChanged, rbnmmbEntradaAnal5_Corriente.CheckedChanged, rbnmmbEntradaAnal6_Tension.CheckedChanged, rbnmmbEntradaAnal6_Corriente.CheckedChanged

        ' The handler runs both for the button that becomes checked and for the one being cleared.
        ' It never reads Checked, so each call overwrites the label with its own text.
        Select Case sender.name
            Case "rbnmmbEntradaAnal1_Tension"
                lbl_Alarma_A1.Text = mvarCadenasRecursos(73)
            Case "rbnmmbEntradaAnal1_Corriente"
                lbl_Alarma_A1.Text = mvarCadenasRecursos(380)
            Case "rbnmmbEntradaAnal2_Tension"
                lbl_Alarma_A2.Text = mvarCadenasRecursos(73)
            Case "rbnmmbEntradaAnal2_Corriente"
                lbl_Alarma_A2.Text = mvarCadenasRecursos(380)
            Case "rbnmmbEntradaAnal3_Tension"
                lbl_Alarma_A3.Text = mvarCadenasRecursos(73)
            Case "rbnmmbEntradaAnal3_Corriente"
                lbl_Alarma_A3.Text = mvarCadenasRecursos(380)
            Case "rbnmmbEntradaAnal4_Tension"
                lbl_Alarma_A4.Text = mvarCadenasRecursos(73)
            Case "rbnmmbEntradaAnal4_Corriente"
                lbl_Alarma_A4.Text = mvarCadenasRecursos(380)
            Case "rbnmmbEntradaAnal5_Tension"
                lbl_Alarma_A5.Text = mvarCadenasRecursos(73)
            Case "rbnmmbEntradaAnal5_Corriente"
                lbl_Alarma_A5.Text = mvarCadenasRecursos(380)
            Case "rbnmmbEntradaAnal6_Tension"
                lbl_Alarma_A6.Text = mvarCadenasRecursos(73)
            Case "rbnmmbEntradaAnal6_Corriente"
                lbl_Alarma_A6.Text = mvarCadenasRecursos(380)
        End Select

    End Sub

    Private Sub chkPulsanteEntradasAnalogicas_CheckedChanged(sender As Object, e As EventArgs) Handles _
    chkPulsanteEntradaAnal1.CheckedChanged, chkPulsanteEntradaAnal2.CheckedChanged, chkPulsanteEntradaAnal3.CheckedChanged, chkPulsanteEntradaAnal4.CheckedChanged, _
    chkPulsanteEntradaAnal5.CheckedChanged, chkPulsanteEntradaAnal6.CheckedChanged, chkPulsanteEntradaAP.CheckedChanged


        ' Each check box enables or disables only its own txtmmbMinima/lblmmbMinima pair; for
        ' example, checking chkPulsanteEntradaAnal3 enables txtmmbMinimaAnal3 and
        ' lblmmbMinimaAnal3. An Indeterminate state counts as unchecked.
        Select Case sender.name
            Case "chkPulsanteEntradaAnal1"
                If chkPulsanteEntradaAnal1.CheckState = CheckState.Checked Then
                    txtmmbMinimaAnal1.Enabled = True
                    lblmmbMinimaAnal1.Enabled = True
                Else
                    txtmmbMinimaAnal1.Enabled = False
                    lblmmbMinimaAnal1.Enabled = False
                End If
            Case "chkPulsanteEntradaAnal2"
                If chkPulsanteEntradaAnal2.CheckState = CheckState.Checked Then
                    txtmmbMinimaAnal2.Enabled = True
                    lblmmbMinimaAnal2.Enabled = True
                Else
                    txtmmbMinimaAnal2.Enabled = False
                    lblmmbMinimaAnal2.Enabled = False
                End If
            Case "chkPulsanteEntradaAnal3"
                If chkPulsanteEntradaAnal3.CheckState = CheckState.Checked Then
                    txtmmbMinimaAnal3.Enabled = True
                    lblmmbMinimaAnal3.Enabled = True
                Else
                    txtmmbMinimaAnal3.Enabled = False
                    lblmmbMinimaAnal3.Enabled = False
                End If
            Case "chkPulsanteEntradaAnal4"
                If chkPulsanteEntradaAnal4.CheckState = CheckState.Checked Then
                    txtmmbMinimaAnal4.Enabled = True
                    lblmmbMinimaAnal4.Enabled = True
                Else
                    txtmmbMinimaAnal4.Enabled = False
                    lblmmbMinimaAnal4.Enabled = False
                End If
            Case "chkPulsanteEntradaAnal5"
                If chkPulsanteEntradaAnal5.CheckState = CheckState.Checked Then
                    txtmmbMinimaAnal5.Enabled = True
                    lblmmbMinimaAnal5.Enabled = True
                Else
                    txtmmbMinimaAnal5.Enabled = False
                    lblmmbMinimaAnal5.Enabled = False
                End If
            Case "chkPulsanteEntradaAnal6"
                If chkPulsanteEntradaAnal6.CheckState = CheckState.Checked Then
                    txtmmbMinimaAnal6.Enabled = True
                    lblmmbMinimaAnal6.Enabled = True
                Else
                    txtmmbMinimaAnal6.Enabled = False
                    lblmmbMinimaAnal6.Enabled = False
                End If
            Case "chkPulsanteEntradaAP"
                If chkPulsanteEntradaAP.CheckState = CheckState.Checked Then
                    txtmmbMinimaAnalAP.Enabled = True
                    lblmmbMinimaAnalAP.Enabled = True
                Else
                    txtmmbMinimaAnalAP.Enabled = False
                    lblmmbMinimaAnalAP.Enabled = False
                End If
        End Select
    End Sub

    Private Sub cmbAisMsg8_SelectedIdexChange(sender As Object, e As EventArgs) Handles cmbAisMsg8_1.SelectedIndexChanged, cmbAisMsg8_2.SelectedIndexChanged, _
    cmbAisMsg8_3.SelectedIndexChanged, cmbAisMsg8_4.SelectedIndexChanged, cmbAisMsg8_5.SelectedIndexChanged, cmbAisMsg8_6.SelectedIndexChanged, cmbAisMsg8_7.SelectedIndexChanged, _
    cmbAisMsg8_8.SelectedIndexChanged, cmbAisMsg8_9.SelectedIndexChanged, cmbAisMsg8_10.SelectedIndexChanged, cmbAisMsg8_11.SelectedIndexChanged, cmbAisMsg8_12.SelectedIndexChanged, _
    cmbAisMsg8_13.SelectedIndexChanged, cmbAisMsg8_14.SelectedIndexChanged, cmbAisMsg8_15.SelectedIndexChanged, cmbAisMsg8_16.SelectedIndexChanged, cmbAisMsg8_17.SelectedIndexChanged, _
    cmbAisMsg8_18.SelectedIndexChanged, cmbAisMsg8_19.SelectedIndexChanged, cmbAisMsg8_20.SelectedIndexChanged, cmbAisMsg8_21.SelectedIndexChanged, cmbAisMsg8_22.SelectedIndexChanged, _
    cmbAisMsg8_23.SelectedIndexChanged, cmbAisMsg8_24.SelectedIndexChanged, cmbAisMsg8_25.SelectedIndexChanged, cmbAisMsg8_26.SelectedIndexChanged, cmbAisMsg8_27.SelectedIndexChanged, _
    cmbAisMsg8_28.SelectedIndexChanged, cmbAisMsg8_29.SelectedIndexChanged, cmbAisMsg8_30.SelectedIndexChanged, cmbAisMsg8_31.SelectedIndexChanged
        Dim mNumAisMsg8 As Byte
        Dim cmbAisMsg8_ContraPar As Object = Nothing
        Dim mValor As Integer
        ' The box number is the text after the last underscore: "cmbAisMsg8_17" has its underscore
        ' at index 10, so Substring(11) gives "17", which becomes 17. Numbers 1 to 31 fit in a
        ' Byte.
        mNumAisMsg8 = CByte(sender.name.ToString.Substring(sender.name.ToString.LastIndexOf("_") + 1))
        mValor = sender.selectedindex
        ' Indices 0 and 24 upward may be shared by any number of boxes, and only 1 to 23 must be
        ' unique. An index of -1 enters the loop but never matches, because a match also needs an
        ' index of 0 or more.
        If mValor = 0 Or mValor >= 24 Then Exit Sub
        For CmbAisMsg8_Cursor As Integer = 1 To 31
            If CmbAisMsg8_Cursor <> mNumAisMsg8 Then
                ' Find searches nested containers as well, and the first control with that name is
                ' used.
                cmbAisMsg8_ContraPar = Me.Controls.Find("cmbAisMsg8_" & CmbAisMsg8_Cursor, True)(0)
                If Not (cmbAisMsg8_ContraPar Is Nothing) AndAlso (cmbAisMsg8_ContraPar.selectedindex = mValor And cmbAisMsg8_ContraPar.selectedindex >= 0) Then
                    ' Resetting the sender to 0 raises SelectedIndexChanged again, but index 0
                    ' exits at the early test, so there is no recursion. For example, if
                    ' cmbAisMsg8_5 holds 3 and 3 is picked in cmbAisMsg8_12, box 12 returns to 0
                    ' and the message shows box 5's Tag.
                    sender.selectedindex = 0
                    MsgBox(mvarCadenasRecursos(1020) & " " & cmbAisMsg8_ContraPar.tag, MsgBoxStyle.Information)
                    Exit Sub
                End If
            End If
        Next
    End Sub

    Private Sub btnmmbEstadoMsgAisX_Click(sender As Object, e As EventArgs) Handles btnmmbEstadoMsgAis6.Click, btnmmbEstadoMsgAis8.Click, btnmmbEstadoMsgAis21.Click
        MostrarBarraProgreso(True)
        ' The three buttons share this handler and are told apart only by their Tag, which is
        ' passed on as a string.
        MMB02_PeticionEstado_MensajeAIS(CStr(sender.tag))
        MostrarBarraProgreso(False)

    End Sub

    Private Sub chkAlmacenarEnFichero_CheckedChanged(sender As Object, e As EventArgs) Handles chkAlmacenarEnFichero.CheckedChanged
        Try
            If chkAlmacenarEnFichero.CheckState = CheckState.Checked Then
                ' The file prompt appears only when the box becomes checked. Answering No leaves
                ' the box checked and RutaFicheroLog unchanged.
                If MsgBox("¿Desea almacenar el log en un archivo?", MsgBoxStyle.YesNo, "¿Guardar log?") = MsgBoxResult.Yes Then

                    SaveFileDialog1.Filter = "txt files (*.txt)|*.txt|All files (*.*)|*.*"
                    SaveFileDialog1.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)

                    If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        RutaFicheroLog = SaveFileDialog1.FileName
                    Else
                        ' Cancelling the dialog clears the box. This raises CheckedChanged again,
                        ' but an unchecked box does nothing, so no second prompt appears.
                        chkAlmacenarEnFichero.Checked = False
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error al Activar Log")
        End Try

    End Sub

    Private Sub chkModoVerbose_CheckedChanged(sender As Object, e As EventArgs) Handles chkModoVerbose.CheckedChanged
        Try
            ' Unchecking chkModoHyperterminal raises its handler, which acts only on a checked
            ' box, so the two modes never toggle each other back.
            If chkModoVerbose.CheckState = CheckState.Checked Then
                chkActivarLog.CheckState = CheckState.Checked
                chkModoHyperterminal.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' chkIncluirFechayHoraLog also triggers this handler, so toggling it reapplies the rule
    ''' whenever hyperterminal mode is checked.
    ''' </summary>
    Private Sub chkModoHyperterminal_CheckedChanged(sender As Object, e As EventArgs) Handles chkModoHyperterminal.CheckedChanged, chkIncluirFechayHoraLog.CheckedChanged
        If chkModoHyperterminal.CheckState = CheckState.Checked Then
            chkModoVerbose.CheckState = CheckState.Unchecked
            chkActivarLog.CheckState = CheckState.Checked
        End If

    End Sub

    Public Sub Logear(Cabecera As String, Texto As String, color As Color)
        Try
            ' BeginInvoke is asynchronous, so a call from another thread returns before the text
            ' appears. The array must follow the parameter order of LogearRichTextBox.
            If (Me.InvokeRequired) Then
                Dim d As New Delegate_LogearDatos(AddressOf LogearRichTextBox)
                Me.BeginInvoke(d, New Object() {Cabecera, Texto, color})
            Else
                LogearRichTextBox(Cabecera, Texto, color)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error al escribir en Fichero Log")

        End Try

    End Sub

    ''' <summary>
    ''' There are four output formats. In normal mode each entry starts on a new line with Cabecera,
    ''' plus "#&lt;Now&gt;#" before it when timestamps are on. Hyperterminal mode drops Cabecera
    ''' and, without timestamps, appends Texto with no line break, so successive chunks run
    ''' together.
    ''' </summary>
    Public Sub LogearRichTextBox(Cabecera As String, Texto As String, color As Color)

        Try
            If chkActivarLog.Checked Then


                ' The length before appending marks where the new text starts, so the selection
                ' and colour below apply only to this entry.
                Dim cnt As Integer = rtxtLog.TextLength
                If chkModoHyperterminal.CheckState = CheckState.Unchecked Then
                    If chkIncluirFechayHoraLog.CheckState = CheckState.Checked Then
                        rtxtLog.AppendText(vbCrLf & "#" & Now & "#" & Cabecera & Texto)
                    Else
                        rtxtLog.AppendText(vbCrLf & Cabecera & Texto)
                    End If
                Else
                    If chkIncluirFechayHoraLog.CheckState = CheckState.Checked Then
                        rtxtLog.AppendText(vbCrLf & "#" & Now & "#" & Texto)
                    Else
                        rtxtLog.AppendText(Texto)
                    End If


                End If
                rtxtLog.Select(cnt, rtxtLog.TextLength - cnt)
                rtxtLog.SelectionColor = color
                rtxtLog.ScrollToCaret()
                If chkAlmacenarEnFichero.CheckState = CheckState.Checked Then
                    If RutaFicheroLog IsNot Nothing Then
                        ' The file is opened in append mode and closed for each entry. It receives
                        ' Now and Texto only, whatever the mode or Cabecera.
                        Dim Fichero As New IO.StreamWriter(RutaFicheroLog, True)

                        Fichero.WriteLine(Now & " " & Texto)

                        Fichero.Close()
                    Else
                        ' With the box checked but no path, each logged entry calls the handler
                        ' again. The box is still checked, so the user is asked again until a path
                        ' is chosen or the box is cleared.
                        chkAlmacenarEnFichero_CheckedChanged(Nothing, Nothing)
                    End If
                End If

            End If

        Catch ex As Exception

        End Try
    End Sub


    Private Sub btnExportarLogADoc_Click(sender As Object, e As EventArgs) Handles btnExportarLogADoc.Click
        Try
            SaveFileDialog1.Filter = "doc files (*.doc)|*.doc|All files (*.*)|*.*"
            SaveFileDialog1.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)

            If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

                ' An existing file is replaced. The content is RTF markup even though the filter
                ' offers .doc.
                Dim Fichero As New IO.StreamWriter(SaveFileDialog1.FileName, False)
                Fichero.Write(rtxtLog.Rtf)

                Fichero.Close()

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnLimpiarLog_Click(sender As Object, e As EventArgs) Handles btnLimpiarLog.Click
        ' Clearing Text also drops the colours; the log file is not affected.
        rtxtLog.Text = ""
    End Sub


    Private Sub btnSimularRecepcionTramas_Click1(sender As Object, e As EventArgs) Handles btnSimularRecepcionTramas.Click
        Try
            ' A line typed with Enter ends in LF alone under Mono, in CR LF under Windows.
            Dim tramas() As String = Split(txtSimulacionEntrada.Text.Replace(vbCr, ""), vbLf)
            ' The first line is always removed from the box, so each click processes the next
            ' line. A blank first line is removed but not processed.
            If tramas.Length = 1 Then
                txtSimulacionEntrada.Text = ""
            Else
                ' Skips past the first line break, so the remaining lines move up.
                txtSimulacionEntrada.Text = Mid(txtSimulacionEntrada.Text, InStr(txtSimulacionEntrada.Text, vbLf) + 1)
            End If

            If tramas(0).Length > 0 Then

                Dim parte As String = Trim(Replace(tramas(0), vbCrLf, ""))
                ' Text is kept up to the '*' and the two characters after it: "ABC*12XYZ" has '*'
                ' at position 4, so Mid keeps 6 characters, "ABC*12". With no '*', InStr gives 0
                ' and only the first two characters remain.
                parte = Mid(parte, 1, InStr(parte, "*") + 2)

                ProcesarTrama_Entrada(parte)

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnTelemandoEnviar_TRNS_Click(sender As Object, e As EventArgs) Handles btnTelemandoEnviar_TRNS.Click
        Try
            ' Two preconditions are checked in order, an open port and then a destination, and
            ' each stops with its own resource message.
            If PuertoConectado = False Then

                MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information)
                Exit Sub
            End If
            If cmbtrnsTelemandoDestino.SelectedIndex = -1 Then

                MsgBox(mvarCadenasRecursos(1021), MsgBoxStyle.Information)
                Exit Sub
            End If

            ' A one-element vector is used because the sending routine takes an array of frames.
            Dim mvectorTramasParaEnviar(0) As String

            mvectorTramasParaEnviar(0) = "$MTUPC,21,"

            ' Destination 0 takes one of the system command codes, and any other destination takes
            ' its own index followed by 1 for ON or 0 for OFF. For example, destination 3 with ON
            ' gives "$MTUPC,21,3,1", and destination 0 with rbntrnsTelemandoResetGPS gives
            ' "$MTUPC,21,0,1".
            If cmbtrnsTelemandoDestino.SelectedIndex = 0 Then

                ' This test lists the same options as the ElseIf chain below, so exactly one code
                ' is appended and an unselected option stops with resource string 1022.
                If (rbntrnsTelemandoResetSistema.Checked Or rbntrnsTelemandoResetGPS.Checked Or rbntrnsTelemandoResetRadioICM.Checked Or rbntrnsTelemandoResetGSM.Checked Or rbntrnsTelemandoActivarModoConfiguracion.Checked Or rbntrnsTelemandoAnularModoConfiguracion.Checked Or rbntrnsTelemandoBroadcastPresentacion.Checked Or rbntrnsTelemandoModoVerboseON.Checked Or rbntrnsTelemandoModoVerboseOFF.Checked) Then


                    MostrarBarraProgreso(False)
                    mvectorTramasParaEnviar(0) = mvectorTramasParaEnviar(0) & "0,"
                    If rbntrnsTelemandoResetSistema.Checked Then
                        mvectorTramasParaEnviar(0) = mvectorTramasParaEnviar(0) & "0"
                    ElseIf rbntrnsTelemandoResetGPS.Checked Then
                        mvectorTramasParaEnviar(0) = mvectorTramasParaEnviar(0) & "1"
                    ElseIf rbntrnsTelemandoResetRadioICM.Checked Then
                        mvectorTramasParaEnviar(0) = mvectorTramasParaEnviar(0) & "2"
                    ElseIf rbntrnsTelemandoResetGSM.Checked Then
                        mvectorTramasParaEnviar(0) = mvectorTramasParaEnviar(0) & "3"
                    ElseIf rbntrnsTelemandoActivarModoConfiguracion.Checked Then
                        mvectorTramasParaEnviar(0) = mvectorTramasParaEnviar(0) & "251"
                    ElseIf rbntrnsTelemandoAnularModoConfiguracion.Checked Then
                        mvectorTramasParaEnviar(0) = mvectorTramasParaEnviar(0) & "252"
                    ElseIf rbntrnsTelemandoBroadcastPresentacion.Checked Then
                        mvectorTramasParaEnviar(0) = mvectorTramasParaEnviar(0) & "250"
                    ElseIf rbntrnsTelemandoModoVerboseON.Checked Then
                        mvectorTramasParaEnviar(0) = mvectorTramasParaEnviar(0) & "248"
                    ElseIf rbntrnsTelemandoModoVerboseOFF.Checked Then
                        mvectorTramasParaEnviar(0) = mvectorTramasParaEnviar(0) & "249"
                    End If

                Else
                    MsgBox(mvarCadenasRecursos(1022), MsgBoxStyle.Information)
                    Exit Sub
                End If
            Else
                If rbntrnsTelemandoON.Checked Or rbntrnsTelemandoOFF.Checked Then
                    mvectorTramasParaEnviar(0) = mvectorTramasParaEnviar(0) & cmbtrnsTelemandoDestino.SelectedIndex & ","
                    If rbntrnsTelemandoON.Checked Then
                        mvectorTramasParaEnviar(0) = mvectorTramasParaEnviar(0) & "1"
                    Else
                        mvectorTramasParaEnviar(0) = mvectorTramasParaEnviar(0) & "0"
                    End If
                Else
                    MsgBox(mvarCadenasRecursos(1022), MsgBoxStyle.Information)
                    Exit Sub
                End If

            End If


            MostrarBarraProgreso(True)
            ' The response field is emptied before each send, so it holds nothing from an earlier
            ' command when TRNS_Enviar_VectorTramasYProcesarRespuesta runs.
            TramaTRNS_RespuestaTelemando = ""
            ' The "21" passed here matches the command number at the start of the frame.
            TRNS_Enviar_VectorTramasYProcesarRespuesta(mvectorTramasParaEnviar, "21")

            ' Every option is cleared after a send, so the next send fails the option check until
            ' a new choice is made. After an exception the selections are kept.
            rbntrnsTelemandoON.Checked = False
            rbntrnsTelemandoOFF.Checked = False
            rbntrnsTelemandoResetSistema.Checked = False
            rbntrnsTelemandoResetGPS.Checked = False
            rbntrnsTelemandoResetRadioICM.Checked = False
            rbntrnsTelemandoResetGSM.Checked = False
            rbntrnsTelemandoBroadcastPresentacion.Checked = False
            rbntrnsTelemandoModoVerboseON.Checked = False
            rbntrnsTelemandoModoVerboseOFF.Checked = False
            rbntrnsTelemandoActivarModoConfiguracion.Checked = False
            rbntrnsTelemandoAnularModoConfiguracion.Checked = False

            MostrarBarraProgreso(False)
        Catch ex As Exception
            ' The bar is hidden on failure too, so it never stays visible after an error.
            MostrarBarraProgreso(False)

            MsgBox("2798 Error: " & ex.Message, MsgBoxStyle.Critical, "Error")

        End Try
    End Sub

End Class
