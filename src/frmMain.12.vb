' Event handlers of the main form for the MMB02, MTU400 and coordinator tabs, plus the general
' view combo. Most device handlers follow one path: check PuertoConectado, show the progress bar,
' call a module routine that reads or writes the device or a file, refresh the MMB02 state
' descriptions where relevant, then hide the bar. The telemando and network-number handlers build
' a "$MTUPC" frame in a one-element array, clear the shared reply field for that command, and pass
' the array with its command code to MMB02_Enviar_VectorTramasYProcesarRespuesta. The
' single-beacon status handler is also called directly by the beacon-register combo and the
' telemando refresh button, which first fill the status name and number boxes it reads.
#Region "Imports"
Imports System.IO.Ports
Imports Transceiver.ModComun
Imports Transceiver.Mod_Funciones
Imports Transceiver.Mod_LCD
Imports Transceiver.Mod_MTU300_Main
Imports Transceiver.Mod_TRNS_Main
Imports TRANSCEIVER.Mod_ProgramacionTiempoReal
Imports TRANSCEIVER.Mod_ProgramacionEventos
Imports TRANSCEIVER.Mod_MMB02_Main
Imports TRANSCEIVER.Mod_ER_Main
Imports TRANSCEIVER.Mod_MMB02_EscribirParametros
Imports TRANSCEIVER.Mod_MMB02_LeerParametros
Imports TRANSCEIVER.Mod_TRNS_EscribirParametros
Imports TRANSCEIVER.Mod_TRNS_LeerParametros
Imports TRANSCEIVER.Mod_ProcesarEntradas
Imports TRANSCEIVER.Mod_MTU400_Main
Imports TRANSCEIVER.Mod_IriSat_Main

#End Region


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Switches the set of visible panels by toggling menu items. Each item whose Checked state
    ''' differs from the wanted one gets the new state first, and then its Click handler is called
    ''' directly with the combo as sender. The selected text is read late-bound from the Object
    ''' sender and compared with resource strings 810, 809 and 808; an empty text takes the same
    ''' branch as 808. Items already in the wanted state are left alone, so picking the same view
    ''' again calls no handler unless the menu states changed in between.
    ''' </summary>
    Private Sub cmbVistaGeneral_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbVistaGeneral.SelectedIndexChanged
        Try

            'SHOW_MMB02
            If sender.text = mvarCadenasRecursos(810) Then  'mMB02 única
                ' For text 810 the MTU400 configuration is turned on, and the coordinator, ER,
                ' telemando and MMB02 summary views are turned off.
                If mnuVerConfigurarMTU400.Checked = False Then
                    mnuVerConfigurarMTU400.Checked = True
                    Call mnuVerConfigurarMTU400_Click(sender, e)
                End If
                If mnuVerCoordinador.Checked = True Then
                    mnuVerCoordinador.Checked = False
                    Call mnuVerCoordinador_Click(sender, e)
                End If

                If mnuVerConfigurarER.Checked = True Then
                    mnuVerConfigurarER.Checked = False
                    Call mnuVerConfigurarER_Click(sender, e)
                End If
                If mnuVerEstadoER.Checked = True Then
                    mnuVerEstadoER.Checked = False
                    Call mnuVerEstadoER_Click(sender, e)
                End If
                If mnuVerResumenER.Checked = True Then
                    mnuVerResumenER.Checked = False
                    Call mnuVerResumenER_Click(sender, e)
                End If

                If mnuVerTelemando.Checked = True Then
                    mnuVerTelemando.Checked = False
                    Call mnuVerTelemando_Click(sender, e)
                End If
                If mnuVerResumenMMB02.Checked = True Then
                    mnuVerResumenMMB02.Checked = False
                    Call mnuVerResumenMMB02_Click(sender, e)
                End If

            ElseIf sender.text = mvarCadenasRecursos(809) Then 'mtu300+mmb02


                ' For text 809 every listed view is turned on except the MTU400 configuration,
                ' which is turned off.
                If mnuVerCoordinador.Checked = False Then
                    mnuVerCoordinador.Checked = True
                    Call mnuVerCoordinador_Click(sender, e)
                End If

                If mnuVerConfigurarER.Checked = False Then
                    mnuVerConfigurarER.Checked = True
                    Call mnuVerConfigurarER_Click(sender, e)
                End If
                If mnuVerEstadoER.Checked = False Then
                    mnuVerEstadoER.Checked = True
                    Call mnuVerEstadoER_Click(sender, e)
                End If
                If mnuVerResumenER.Checked = False Then
                    mnuVerResumenER.Checked = True
                    Call mnuVerResumenER_Click(sender, e)
                End If

                If mnuVerTelemando.Checked = False Then
                    mnuVerTelemando.Checked = True
                    Call mnuVerTelemando_Click(sender, e)
                End If

                If mnuVerResumenMMB02.Checked = False Then
                    mnuVerResumenMMB02.Checked = True
                    Call mnuVerResumenMMB02_Click(sender, e)
                End If

                If mnuVerConfigurarMTU400.Checked = True Then
                    mnuVerConfigurarMTU400.Checked = False
                    Call mnuVerConfigurarMTU400_Click(sender, e)
                End If

            ElseIf sender.Text = mvarCadenasRecursos(808) Or sender.Text = "" Then  'Reset Sistema #YO cuando está oculto
                ' For text 808 or an empty text every listed view is turned on, MTU400
                ' configuration included.
                If mnuVerCoordinador.Checked = False Then
                    mnuVerCoordinador.Checked = True
                    Call mnuVerCoordinador_Click(sender, e)
                End If

                If mnuVerConfigurarER.Checked = False Then
                    mnuVerConfigurarER.Checked = True
                    Call mnuVerConfigurarER_Click(sender, e)
                End If
                If mnuVerEstadoER.Checked = False Then
                    mnuVerEstadoER.Checked = True
                    Call mnuVerEstadoER_Click(sender, e)
                End If
                If mnuVerResumenER.Checked = False Then
                    mnuVerResumenER.Checked = True
                    Call mnuVerResumenER_Click(sender, e)
                End If


                If mnuVerTelemando.Checked = False Then
                    mnuVerTelemando.Checked = True
                    Call mnuVerTelemando_Click(sender, e)
                End If

                If mnuVerConfigurarMTU400.Checked = False Then
                    mnuVerConfigurarMTU400.Checked = True
                    Call mnuVerConfigurarMTU400_Click(sender, e)
                End If
                If mnuVerResumenMMB02.Checked = False Then
                    mnuVerResumenMMB02.Checked = True
                    Call mnuVerResumenMMB02_Click(sender, e)
                End If

            End If

            ' Runs after whichever branch matched, and also when none did, so the MMB02 view and
            ' the MMB02 state view end up checked whenever no exception occurred first.
            If mnuVerMMB02.Checked = False Then
                mnuVerMMB02.Checked = True
                Call mnuVerMMB02_Click(sender, e)
            End If
            If mnuVerEstadoMMB02.Checked = False Then
                mnuVerEstadoMMB02.Checked = True
                Call mnuVerEstadoMMB02_Click(sender, e)
            End If

        Catch ex As Exception
            ' An exception from any menu handler stops the remaining toggles; items already
            ' switched keep their new state.
            MsgBox("1935 Error: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

#Region "MMB02 - Grid Estado"


    ''' <summary>
    ''' Attaching a handler, even an empty one, stops the DataGridView from showing its default
    ''' error dialog when a cell value can't be formatted or parsed; the error is dropped.
    ''' </summary>
    Private Sub dgvMMBEstado_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles dgvMMBEstado.DataError


    End Sub

    Private Sub dgvEstado_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvEstado.DoubleClick


    End Sub

#End Region

#Region "MMB02 - Programación"

    Private Sub btnMMBLeerParametros_Click(sender As Object, e As EventArgs) Handles btnMMBLeerParametros.Click
        'Se leen los parámetros de la memoria
        If PuertoConectado = False Then
            ' Without a connected port nothing is read and the progress bar is never shown.
            MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information, "Error")
            Exit Sub '//
        End If

        MostrarBarraProgreso(True)
        ' Read and description refresh run one after the other on the UI thread, and the bar stays
        ' visible until both have returned.
        Call MMB02_LeerMemoria()
        Call ActualizarDescripcionesEstadoMMB02()
        MostrarBarraProgreso(False)
    End Sub

    Private Sub btnmmbEscribirMemoria_Click(sender As Object, e As EventArgs) Handles btnmmbEscribirMemoria.Click
        If PuertoConectado = False Then
            MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information, "Error")
            Exit Sub '//
        End If


        ' A YesNo box can only return Yes or No, so any answer other than No goes on to write the
        ' device memory.
        If MsgBox(mvarCadenasRecursos(1006), MsgBoxStyle.YesNo, mvarCadenasRecursos(1007)) = MsgBoxResult.No Then
            Exit Sub '//
        End If

        MostrarBarraProgreso(True)
        Call MMB02_EscribirMemoria()
        Call ActualizarDescripcionesEstadoMMB02()
        MostrarBarraProgreso(False)
    End Sub
#End Region

#Region "MMB02 - Telemando"

    ''' <summary>
    ''' Shows or hides the superuser controls as one group: the radio configuration tab, the five
    ''' configuration, presentation and verbose telemando options, and the debug panel.
    ''' </summary>
    Private Sub MostrarControlesAvanzadosSuperuser(mostrar As Boolean)
        tabConfiguracionRadio.Visible = mostrar
        rbntrnsTelemandoActivarModoConfiguracion.Visible = mostrar
        rbntrnsTelemandoAnularModoConfiguracion.Visible = mostrar
        rbntrnsTelemandoBroadcastPresentacion.Visible = mostrar
        rbntrnsTelemandoModoVerboseON.Visible = mostrar
        rbntrnsTelemandoModoVerboseOFF.Visible = mostrar

        pnlDebug.Visible = mostrar
    End Sub

    Private Sub btnTelemandoEnviar_MMB02_Click(sender As Object, e As EventArgs) Handles btnTelemandoEnviar_MMB02.Click

        Try
            ' Entering 666 in both name and number toggles the superuser controls instead of
            ' sending. The visibility of btnEscribirMemoriaRadio decides the direction: hidden
            ' shows them, visible hides them. This check comes before the port check, so it works
            ' with no connection, and both boxes are cleared afterwards.
            If txtTelmmbNombre.Text = "666" And txtTelmmbNumeroBaliza.Text = "666" Then
                If btnEscribirMemoriaRadio.Visible = False Then
                    Call MostrarControlesAvanzadosSuperuser(True)
                Else
                    Call MostrarControlesAvanzadosSuperuser(False)
                End If
                txtTelmmbNombre.Text = ""
                txtTelmmbNumeroBaliza.Text = ""
                Exit Sub '\\
            End If
            ' 777 in both boxes sets the log height to 183 and returns without sending; unlike the
            ' 666 case, the boxes keep their text.
            If txtTelmmbNombre.Text = "777" And txtTelmmbNumeroBaliza.Text = "777" Then
                rtxtLog.Height = 183
                Exit Sub '\\
            End If

            If Not PuertoConectado Then
                MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' And means the error is raised only when both boxes are empty; one filled box is
            ' enough to go on.
            If txtTelmmbNombre.TextLength = 0 And txtTelmmbNumeroBaliza.Text.Length = 0 Then
                MsgBox(mvarCadenasRecursos(1017), MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' A frame is built only when the destination combo holds a non-empty item and at least
            ' one of the five command options is checked; otherwise message 1018 is shown and
            ' nothing is sent.
            If cmbmmbTelemandoDestino.SelectedItem <> "" And (rbnmmbTelemandoRadio_ResetSis.Checked Or rbnmmbTelemandoRadio_NewAutodetec.Checked Or rbnmmbTelemandoRadio_ModoSilent.Checked Or rbnmmbTelemando_ON.Checked Or rbnmmbTelemando_OFF.Checked) Then
                'MTU400 (Cambiar la interfaz al destino) or RADIO
                Call MostrarBarraProgreso(True)

                ' The send routine takes an array of frames; one element carries this single
                ' command.
                Dim TramaTelemando(0) As String 'Entradas
                'Construimos la trama
                TramaTelemando(0) = "$MTUPC,05," & txtTelmmbNombre.Text & "," & txtTelmmbNumeroBaliza.Text & ","
                ' The destination index is appended as a number. Example: name B1, number 12,
                ' destination index 2 with ON checked gives "$MTUPC,05,B1,12,2,1".
                TramaTelemando(0) = TramaTelemando(0) & CStr(cmbmmbTelemandoDestino.SelectedIndex) & ","

                ' Index 0 takes its digit from the radio group (ResetSis 0, NewAutodetec 1,
                ' ModoSilent 2), while other indexes use the on/off group (OFF 0, ON 1). This
                ' matches the group that cmbmmbTelemandoDestino_SelectedValueChanged shows for the
                ' same index.
                If cmbmmbTelemandoDestino.SelectedIndex = 0 Then 'MTU400
                    If rbnmmbTelemandoRadio_ResetSis.Checked Then
                        TramaTelemando(0) = TramaTelemando(0) & "0"
                    ElseIf rbnmmbTelemandoRadio_NewAutodetec.Checked Then
                        TramaTelemando(0) = TramaTelemando(0) & "1"
                    ElseIf rbnmmbTelemandoRadio_ModoSilent.Checked Then
                        TramaTelemando(0) = TramaTelemando(0) & "2"
                    End If
                Else
                    If rbnmmbTelemando_OFF.Checked Then
                        TramaTelemando(0) = TramaTelemando(0) & "0"
                    ElseIf rbnmmbTelemando_ON.Checked Then
                        TramaTelemando(0) = TramaTelemando(0) & "1"
                    End If
                End If

                'Enviamos la trama
                TramaMMB02_RespuestaTelemando = ""
                ' The shared reply field is emptied before the send so it doesn't still hold a
                ' reply from an earlier telemando; "05" is the command code passed along with the
                ' frame.
                Call MMB02_Enviar_VectorTramasYProcesarRespuesta(TramaTelemando, "05")


                ' All five options are unchecked after the send, so the next send fails the check
                ' above until a fresh option is chosen.
                rbnmmbTelemandoRadio_ResetSis.Checked = False
                rbnmmbTelemandoRadio_NewAutodetec.Checked = False
                rbnmmbTelemandoRadio_ModoSilent.Checked = False
                rbnmmbTelemando_ON.Checked = False
                rbnmmbTelemando_OFF.Checked = False
            Else

                ' The bar is hidden here too, though on this path it was never shown.
                Call MostrarBarraProgreso(False)
                MsgBox(mvarCadenasRecursos(1018), MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            Call MostrarBarraProgreso(False)

        Catch ex As Exception
            Call MostrarBarraProgreso(False)
            ' Inside Catch, Err.Description carries the caught exception's message.
            MsgBox("2074 Error: " & Err.Description, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Changes the name and number of the beacon selected in dgvMMBEstado, using three input boxes
    ''' for the new name, the new number and a coordinator value. Cancelling any box or leaving it
    ''' empty ends with message 1011, since a cancelled InputBox returns an empty string.
    ''' </summary>
    Private Sub btn_CambioNumRed_MMb02_Click(sender As Object, e As EventArgs) Handles btn_CambioNumRed_MMb02.Click
        Try
            If PuertoConectado Then
                Call MostrarBarraProgreso(True)

                Dim mvarNombre, mvarNumero, _
                mvarNombreNuevo, mvarNumeroNuevo As String
                mvarNombre = "" : mvarNumero = "" : mvarNombreNuevo = "" : mvarNumeroNuevo = ""

                Dim CurrentRowIndex As Integer = -1

                ' With no current row, CurrentRow is Nothing, the access throws, and the Catch
                ' shows message 1019.
                CurrentRowIndex = dgvMMBEstado.CurrentRow.Index

                If CurrentRowIndex >= 0 Then

                    ' The old number and name come from the colNum and colNombre cells of that row
                    ' and are sent as the beacon's current identity.
                    mvarNumero = dgvMMBEstado.Item("colNum", CurrentRowIndex).Value
                    mvarNombre = dgvMMBEstado.Item("colNombre", CurrentRowIndex).Value

                    Dim msg As String
                    msg = InputBox(mvarCadenasRecursos(1009), mvarCadenasRecursos(1010))
                    If msg = "" Then
                        Call MostrarBarraProgreso(False)
                        MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Critical, "Error")
                        Exit Sub '\\
                    Else
                        mvarNombreNuevo = msg
                    End If

                    'Comprobamos el número
                    msg = InputBox(mvarCadenasRecursos(1012), mvarCadenasRecursos(1013))
                    If msg = "" Then
                        Call MostrarBarraProgreso(False)
                        MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Critical, "Error")
                        Exit Sub '\\
                    ElseIf Not VerificarValor(msg.Trim, 100) Then
                        Call MostrarBarraProgreso(False)
                        MsgBox(mvarCadenasRecursos(1014) & " (99).", MsgBoxStyle.Critical, mvarCadenasRecursos(1013))
                        Exit Sub '\\
                    Else
                        mvarNumeroNuevo = msg
                    End If


                    Dim InfoCoordinador As String
                    InfoCoordinador = InputBox(mvarCadenasRecursos(1015), mvarCadenasRecursos(1016))
                    If InfoCoordinador = "" Then
                        Call MostrarBarraProgreso(False)
                        MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Critical, "Error")
                        Exit Sub '\\
                    ElseIf Not VerificarValor(InfoCoordinador.Trim, 256) Then
                        Call MostrarBarraProgreso(False)
                        MsgBox(mvarCadenasRecursos(1014) & " (255).", MsgBoxStyle.Critical, mvarCadenasRecursos(1016))
                        Exit Sub '\\
                    End If

                    ' Fields are joined in the order old name, old number, new name, new number,
                    ' coordinator. Example: row B1/12 with answers B2, 15 and 3 gives
                    ' "$MTUPC,80,B1,12,B2,15,3".
                    Dim TramaCambiaNumero(0) As String 'Entradas
                    TramaCambiaNumero(0) = "$MTUPC,80," & mvarNombre & "," & mvarNumero & "," & mvarNombreNuevo _
                    & "," & mvarNumeroNuevo & "," & InfoCoordinador

                    ' Emptied before the send so it doesn't hold an earlier reply; "80" is the
                    ' command code handed to the response handling.
                    TramaMMB02_RespuestaCambioNumeroRed = ""

                    Call MMB02_Enviar_VectorTramasYProcesarRespuesta(TramaCambiaNumero, "80")

                Else
                    MsgBox(mvarCadenasRecursos(1017), MsgBoxStyle.Critical, "Error")
                End If
                Call MostrarBarraProgreso(False)

            Else
                MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Critical, "Error")
            End If

        Catch ex As Exception
            ' Any exception shows the generic message 1019, and the exception's own text is not
            ' displayed.
            MsgBox(mvarCadenasRecursos(1019), MsgBoxStyle.Critical, "Error")
            Call MostrarBarraProgreso(False)
        End Try
    End Sub

#End Region

#Region "MMB02 - Leer memoria"
    Private Sub btnGuardarFicheroMMB02_Click(sender As Object, e As EventArgs) Handles btnGuardarFicheroMMB02.Click
        ' A failed form check only warns. Answering Yes to message 1005 saves the parameters
        ' anyway, while No cancels before the progress bar appears.
        If Not MMB02_ComprobarFormulario() Then
            If (MsgBox(mvarCadenasRecursos(1005), MsgBoxStyle.YesNo) = MsgBoxResult.No) Then
                'cancelamos el proceso y salimos
                Exit Sub '\\
            End If
        End If

        Call MostrarBarraProgreso(True)
        Call EscribirParametrosEnArchivo()
        Call ActualizarDescripcionesEstadoMMB02()
        Call MostrarBarraProgreso(False)
    End Sub

    Private Sub btnAbrirFicheroMMB02_Click(sender As Object, e As EventArgs) Handles btnAbrirFicheroMMB02.Click
        Call MostrarBarraProgreso(True)
        ' Called with False, as the MMB02 open handler shares with the MTU400 one; the MMB02
        ' descriptions are then refreshed after loading.
        Call LeerParametrosDeArchivo(False)
        Call ActualizarDescripcionesEstadoMMB02()
        Call MostrarBarraProgreso(False)
    End Sub

#End Region

#Region "MMB02 - Estado"

    ''' <summary>
    ''' Also called directly, with Nothing for sender and e, by the beacon-register combo and the
    ''' telemando refresh button. It reads neither argument, only the two status boxes those callers
    ''' fill first.
    ''' </summary>
    Private Sub btnVerEstadoBaliza_MMB02_Click(sender As Object, e As EventArgs) Handles btnVerEstadoBaliza_MMB02.Click

        ' Name and number are captured before the request and put back afterwards for an RS232
        ' link or a TCP/IP connection. The fields then keep what was typed, whatever the request
        ' leaves there.
        Dim nombreBaliza As String = txtMMBEstadoNombre.Text 'Probablemente llega desde el grid de estado (así que sólo ponemos ese numero de fila)

        Dim numeroBaliza As String = txtMMBEstadoNumero.Text

        Call MostrarBarraProgreso(True)
        MMB02_PeticionEstado_Baliza()
        Call MostrarBarraProgreso(False)

        If chkmmbEstadoConexionRS232.Checked Or mvarTipo_Conexion = TipoConexion.TCPIP Then
            Me.txtMMBEstadoNombre.Text = nombreBaliza
            Me.txtMMBEstadoNumero.Text = numeroBaliza
        End If

    End Sub

    ''' <summary>
    ''' Same capture-and-restore pattern as the single-beacon status handler, but the status is
    ''' requested through MMB02_PeticionEstado_EnMemoria_Baliza.
    ''' </summary>
    Private Sub btnVerEstadoMemoriaBal_MMB02_Click(sender As Object, e As EventArgs) Handles btnVerEstadoMemoriaBal_MMB02.Click

        Dim nombreBaliza As String = txtMMBEstadoNombre.Text 'Probablemente llega desde el grid de estado (así que sólo ponemos ese numero de fila)

        Dim numeroBaliza As String = txtMMBEstadoNumero.Text

        Call MostrarBarraProgreso(True)
        Call MMB02_PeticionEstado_EnMemoria_Baliza()
        Call MostrarBarraProgreso(False)
        If chkmmbEstadoConexionRS232.Checked Or mvarTipo_Conexion = TipoConexion.TCPIP Then
            Me.txtMMBEstadoNombre.Text = nombreBaliza
            Me.txtMMBEstadoNumero.Text = numeroBaliza
        End If
    End Sub

#End Region


#Region "MMB02 - Pruebas"

    ''' <summary>
    ''' Sends the test frames typed one per line in txtTramasdePruebas, each through EnviarTrama, in
    ''' the order written.
    ''' </summary>
    Private Sub btnEnviarTramasIndividuales_Click(sender As Object, e As EventArgs) Handles btnEnviarTramasIndividuales.Click
        Try
            If Not PuertoConectado Then
                MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            'envío de tramas de prueba

            If txtTramasdePruebas.TextLength = 0 Then
                ' An empty box returns before its text is modified.
                Exit Sub
            End If

            ' The appended break stays in the control, so each press leaves one more line break at
            ' the end of the box.
            txtTramasdePruebas.Text = txtTramasdePruebas.Text & vbNewLine ' Here I add a NewLine to have a complete last line
            ' A line typed with Enter ends in LF alone under Mono, in CR LF under Windows.
            Dim lineas() As String = Split(txtTramasdePruebas.Text.Replace(vbCr, ""), vbLf)

            ' Removing CR and then splitting on LF gives the same lines on both platforms.
            ' Example: "A" CR LF "B" becomes "A" LF "B" LF after the append and splits into "A",
            ' "B" and "". Only A and B are sent, because empty entries are skipped.
            For i As Integer = 0 To lineas.Length - 1
                If lineas(i).Length > 0 Then
                    EnviarTrama(lineas(i))
                End If
            Next

        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub
#End Region

#Region "MTU400"


    ''' <summary>
    ''' Removes the beacon whose number equals nudmmbAeliminar from the network through
    ''' EliminarBalizaRed. Only if that succeeds is it also removed from dgvMMBEstado and the
    ''' beacon-register combo.
    ''' </summary>
    Private Sub btnGridEstadoMMB_EliminarRegistro_Click(sender As Object, e As EventArgs) Handles btnGridEstadoMMB_EliminarRegistro.Click

        Try

            Dim IndiceEliminar As Integer = -1

            ' With an empty grid the handler returns without calling EliminarBalizaRed at all.
            If dgvMMBEstado.Rows.Count = 0 Then Exit Sub

            ' The loop doesn't stop at a match, so if several rows share the number, the last one
            ' is removed. Values are compared as strings, for example 12 from the NumericUpDown
            ' becomes "12".
            For i As Integer = 0 To dgvMMBEstado.Rows.Count - 1
                If dgvMMBEstado.Item("colNum", i).Value = CStr(nudmmbAeliminar.Value) Then
                    IndiceEliminar = i
                End If
            Next

            'Eliminar Baliza de la Red Iridium
            Dim NumEliminar As String = CStr(nudmmbAeliminar.Value)
            ' EliminarBalizaRed runs even when no grid row matched; the grid and combo are touched
            ' only when it returns True and a row was found.
            If EliminarBalizaRed(NumEliminar) Then
                If IndiceEliminar >= 0 Then

                    Dim NombreEliminar As String = dgvMMBEstado.Item("colNombre", IndiceEliminar).Value
                    dgvMMBEstado.Rows.RemoveAt(IndiceEliminar)

                    'Eliminar del Combo
                    Dim aEliminar As String = NombreEliminar & "  -  " & NumEliminar
                    ' Combo entries have the form name, two spaces, dash, two spaces, number, for
                    ' example "B1  -  12". The loop finds the index of the first equal item and
                    ' removes it.
                    If cmbMMBEstadoRegistroBalizas.Items.Contains(aEliminar) Then  ' Si existe
                        For a As Integer = 0 To cmbMMBEstadoRegistroBalizas.Items.Count - 1
                            If cmbMMBEstadoRegistroBalizas.Items.Item(a) = aEliminar Then  ' Buscar el índice del item para poder eliminarlo
                                cmbMMBEstadoRegistroBalizas.Items.RemoveAt(a)  ' Eliminar el Item
                                Exit For
                            End If
                        Next
                    End If
                End If
            End If
        Catch e1 As Exception
            MsgBox("2238 Error: " + e1.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
        End Try


    End Sub


#End Region


    Private Sub btnmmbEstadoInterrogacion_Click(sender As Object, e As EventArgs) Handles btnmmbEstadoInterrogacion.Click
        'Actualizar Radio
        Call MostrarBarraProgreso(True)
        Call TRNS_ActualizarRegistroTransceiver_NUEVO()
        Call MostrarBarraProgreso(False)

    End Sub

    ''' <summary>
    ''' Index 0 shows the radio command group, and any other index, including -1 with nothing
    ''' selected, shows the on/off group. btnTelemandoEnviar_MMB02_Click reads the same index to
    ''' decide which group's digit goes into the frame.
    ''' </summary>
    Private Sub cmbmmbTelemandoDestino_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbmmbTelemandoDestino.SelectedValueChanged
        If cmbmmbTelemandoDestino.SelectedIndex = 0 Then
            gboxmmbTelemandoOnOff.Visible = False
            gboxmmbTelemandoRadio.Visible = True
        Else
            gboxmmbTelemandoOnOff.Visible = True
            gboxmmbTelemandoRadio.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Picking a port also checks rbnConexionCOM.
    ''' </summary>
    Private Sub JCBoxComs_SelectedValueChanged(sender As Object, e As EventArgs) Handles JCBoxComs.SelectedValueChanged
        rbnConexionCOM.Checked = True
    End Sub


    ''' <summary>
    ''' Wired to DropDownClosed, not SelectedIndexChanged, so it runs each time the list closes,
    ''' even when the same item is chosen again.
    ''' </summary>
    Private Sub cmbMMBEstadoRegistroBalizas_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbMMBEstadoRegistroBalizas.DropDownClosed
        Try


            Dim cadArray() As String
            ' Splitting on " - " works with the two-space entries: "B1  -  12" gives "B1 " and "
            ' 12", which Trim reduces to B1 and 12.
            cadArray = Split(cmbMMBEstadoRegistroBalizas.SelectedItem, " - ")

            txtMMBEstadoNombre.Text = Trim(cadArray(0))
            ' An item without the separator makes cadArray(1) throw, and the empty Catch then ends
            ' the handler with no message and no request.
            txtMMBEstadoNumero.Text = Trim(cadArray(1))

            Call btnVerEstadoBaliza_MMB02_Click(Nothing, Nothing)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnRefrescarEstadoTelemando_Click(sender As Object, e As EventArgs) Handles btnRefrescarEstadoTelemando.Click
        Try

            ' Or means either box is enough. The trimmed values are copied into the status boxes
            ' that btnVerEstadoBaliza_MMB02_Click reads, and that handler then requests the
            ' status.
            If txtTelmmbNombre.TextLength > 0 Or txtTelmmbNumeroBaliza.TextLength > 0 Then
                Me.txtMMBEstadoNombre.Text = Trim(txtTelmmbNombre.Text)
                Me.txtMMBEstadoNumero.Text = Trim(txtTelmmbNumeroBaliza.Text)
                Me.btnVerEstadoBaliza_MMB02_Click(Nothing, Nothing)
            Else
                MsgBox(mvarCadenasRecursos(1017), MsgBoxStyle.Information)
            End If

        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

#Region "MTU400 - Procesar trama respuesta estado"

#End Region

#Region " MTU400 - MTU Manual "

    Private Sub btnMtu400AbrirFichero_Click(sender As Object, e As EventArgs) Handles btnMtu400AbrirFichero.Click
        ' Errors hide the progress bar and are reported to the user.
        Try
            Call MostrarBarraProgreso(True)
            Call LeerParametrosDeArchivo(False)
            Call MostrarBarraProgreso(False)
        Catch ex As Exception
            Call MostrarBarraProgreso(False)
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub btnMtu400GuardarFichero_Click(sender As Object, e As EventArgs) Handles btnMtu400GuardarFichero.Click
        Try
            ' Same warn-then-continue check as the MMB02 save, using ComprobarFormularioMTU400;
            ' unlike the MMB02 save, no description refresh follows the write.
            If Not ComprobarFormularioMTU400() Then
                If (MsgBox(mvarCadenasRecursos(1005), MsgBoxStyle.YesNo) = MsgBoxResult.No) Then
                    'cancelamos el proceso y salimos
                    Exit Sub
                End If
            End If

            Call MostrarBarraProgreso(True)
            Call EscribirParametrosEnArchivo()
            Call MostrarBarraProgreso(False)

        Catch ex As Exception
            Call MostrarBarraProgreso(False)
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub btnMtu400LeerDispositivo_Click(sender As Object, e As EventArgs) Handles btnMtu400LeerDispositivo.Click
        ' Same port guard as the MMB02 read; nothing is refreshed after MTU400_LeerMemoria
        ' returns.
        If PuertoConectado = False Then
            MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information, "Error")
            Exit Sub
        End If


        Call MostrarBarraProgreso(True)
        Call MTU400_LeerMemoria()
        Call MostrarBarraProgreso(False)
    End Sub

    Private Sub btnMtu400EscribirDispositivo_Click(sender As Object, e As EventArgs) Handles btnMtu400EscribirDispositivo.Click
        If PuertoConectado = False Then
            MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information, "Error")
            Exit Sub
        End If
        ' Same confirmation as the MMB02 write: only No cancels.
        If (MsgBox(mvarCadenasRecursos(1006), MsgBoxStyle.YesNo, mvarCadenasRecursos(1007)) = MsgBoxResult.No) Then
            Exit Sub
        End If

        Call MostrarBarraProgreso(True)
        Call MTU400_EscribirMemoriaMTU400()
        Call MostrarBarraProgreso(False)
    End Sub

#End Region

#Region "TAB Coordinador"

#Region "Coordinador - Combo 2 puertos"
    Private Sub cboxFuncionalidad2puerto_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboxFuncionalidad2puerto.SelectedIndexChanged
        ' The selected index is read late-bound from sender, which here is the combo itself.
        HabilitarControlesSegunMTU_Conf2Puerto(sender.selectedindex)
    End Sub
#End Region

#Region "Coordinador - Iridium"
    Private Sub btnLeerFicheroIridium_Click(sender As Object, e As EventArgs) Handles btnLeerFicheroIridium.Click
        MostrarBarraProgreso(True)
        ' There is no port check here; the bar is shown for as long as LeerFicheroIridium runs.
        LeerFicheroIridium()
        MostrarBarraProgreso(False)
    End Sub


#End Region

#End Region
    
End Class
