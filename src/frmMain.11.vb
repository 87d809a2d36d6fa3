' Handles the main form's menu and button events for the coordinator (TRNS), MMB02, MTU300 and
' firmware tabs, passing each action on to device, file or registry routines defined elsewhere in
' the class. Most device actions follow one sequence: check PuertoConectado, show the progress
' bar, run the routine, then hide the bar, with messages taken by number from mvarCadenasRecursos.
' File saves run the tab's form check first and go ahead on an invalid form only if the user
' answers Yes. The beacon registry is shown twice, in the dgvEstado grid and in the
' cmbEstadoRegistroBalizas combo, whose items take the form "Name  -  Number", and handlers that
' remove a beacon keep both in step.
Partial Public Class frmMain             'SEGUNDA PARTE DEL FORMULARIO
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These four controls are enabled and disabled together with the beacon current controls by
    ''' HabilitarControlesSegunMTU_Conf2Puerto.
    ''' </summary>
    Friend WithEvents txtCorrienteDetecNoche As System.Windows.Forms.TextBox
    Friend WithEvents lblCorrienteDetecNoche As System.Windows.Forms.Label
    Friend WithEvents txtCorrienteNoche As System.Windows.Forms.TextBox
    Friend WithEvents lblCorrienteNoche As System.Windows.Forms.Label

#Region "Eventos"
    Private Sub mnuGuardar_Click(sender As Object, e As EventArgs) Handles mnuGuardar.Click


        ' Only these three tabs save. With any other tab selected the menu does nothing. An
        ' invalid form saves on Yes and stops on No, as the tab save buttons do.
        Select Case TabControlPrincipal.SelectedTab.Name
            Case tabCoordinador.Name
                ' AndAlso means the Yes/No question appears only when the check fails, so a valid
                ' form saves without a prompt.
                If Not ComprobarFormularioTRNS() AndAlso MsgBox(mvarCadenasRecursos(1005), MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    Exit Sub
                Else
                    MostrarBarraProgreso(True)
                    EscribirParametrosEnArchivo()
                    MostrarBarraProgreso(False)
                End If
            Case tabMMB02.Name
                If Not MMB02_ComprobarFormulario() AndAlso MsgBox(mvarCadenasRecursos(1005), MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    Exit Sub
                Else
                    MostrarBarraProgreso(True)
                    EscribirParametrosEnArchivo()
                    ' On the MMB02 tab only, the state descriptions are refreshed after the
                    ' parameters are written, while the progress bar is still showing.
                    ActualizarDescripcionesEstadoMMB02()
                    MostrarBarraProgreso(False)
                End If

            Case tabER.Name
                If Not ComprobarFormularioMTU300() AndAlso MsgBox(mvarCadenasRecursos(1005), MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    Exit Sub
                Else
                    MostrarBarraProgreso(True)
                    EscribirParametrosEnArchivo()
                    MostrarBarraProgreso(False)
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Opens the AcercaDe form modally, so the main form waits until it is closed.
    ''' </summary>
    Private Sub AcercadeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AcercadeToolStripMenuItem.Click
        AcercaDe.ShowDialog()
    End Sub
#End Region

    ''' <summary>
    ''' Sets the enabled state of the night current, night detection current and beacon current
    ''' controls from a second-port configuration index. Index 0 or 2 enables all eight controls.
    ''' Index 1 disables them only while cboxFuncionalidad2puerto is visible. Any other index, or 1
    ''' with that combo hidden, leaves the controls as they are, and any exception is swallowed.
    ''' </summary>
    Public Sub HabilitarControlesSegunMTU_Conf2Puerto(ByVal indice As Integer)
        Try
            If indice = 0 Or indice = 2 Then
                txtCorrienteNoche.Enabled = True
                lblCorrienteNoche.Enabled = True
                txtCorrienteDetecNoche.Enabled = True
                lblCorrienteDetecNoche.Enabled = True

                txtMaxCorrienteBaliza.Enabled = True
                lblMaxCorrienteBaliza.Enabled = True
                txtAjusteCorrienteBaliza.Enabled = True
                lblAjusteCorrienteBaliza.Enabled = True
            ElseIf indice = 1 And cboxFuncionalidad2puerto.Visible Then
                txtCorrienteNoche.Enabled = False
                lblCorrienteNoche.Enabled = False
                txtCorrienteDetecNoche.Enabled = False
                lblCorrienteDetecNoche.Enabled = False

                txtMaxCorrienteBaliza.Enabled = False
                lblMaxCorrienteBaliza.Enabled = False
                txtAjusteCorrienteBaliza.Enabled = False
                lblAjusteCorrienteBaliza.Enabled = False
            End If
        Catch ex As Exception


        End Try
    End Sub

    Private Sub btnLeerMemoriaTransceiver_Click(sender As Object, e As EventArgs) Handles btnLeerMemoriaTransceiver.Click
        ' Nothing is sent to the transceiver without an open port; the user sees message 1003
        ' instead.
        If Not PuertoConectado Then
            MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information, "Error")
            Exit Sub
        End If

        ' Parameter discovery runs first, and then the memory read.
        TRNS_DescubrirParametrosTRNS()
        TRNS_LeerMemoriaTransceiver()

    End Sub

    Private Sub btnEscribirMemoriaTransceiver_Click(sender As Object, e As EventArgs) Handles btnEscribirMemoriaTransceiver.Click
        Dim Mensaje As String
        Dim Titulo As String
        ' The overwrite confirmation comes before the port check, so the user is asked even when
        ' no port is connected.
        If (MsgBox(mvarCadenasRecursos(1006), MsgBoxStyle.YesNo, mvarCadenasRecursos(1007))) = vbNo Then
            Exit Sub
        End If
        If Not PuertoConectado Then
            Mensaje = mvarCadenasRecursos(1003)
            Titulo = "Error"
            MsgBox(Mensaje, MsgBoxStyle.Information, Titulo)
            Exit Sub
        End If

        TRNS_EscribirMemoriaTransceiver()
    End Sub

    ''' <summary>
    ''' Keeps Autobanda and the individual band boxes of set 1 mutually exclusive. Checking
    ''' Autobanda clears every band, and any change to a band box while Autobanda is checked clears
    ''' Autobanda. The sender is matched by its caption, so this depends on the Autobanda box's text
    ''' being exactly "Autobanda".
    ''' </summary>
    Private Sub ComprobarAutobanda_CheckedChanged(sender As Object, e As EventArgs) Handles chkmmbGSM850_1.CheckedChanged, chkmmbGSM900_1.CheckedChanged, chkmmbDCS1800_1.CheckedChanged, chkmmbPCS1800_1.CheckedChanged, chkmmbPCS1900_1.CheckedChanged, chkmmbAutobanda1.CheckedChanged

        Try
            ' Clearing a checked band fires this handler again with the band as sender, and
            ' because Autobanda is still checked, the ElseIf branch unchecks it.
            If sender.text = "Autobanda" And chkmmbAutobanda1.CheckState = CheckState.Checked Then
                chkmmbPCS1900_1.CheckState = CheckState.Unchecked
                chkmmbPCS1800_1.CheckState = CheckState.Unchecked

                chkmmbDCS1800_1.CheckState = CheckState.Unchecked
                chkmmbGSM900_1.CheckState = CheckState.Unchecked
                chkmmbGSM850_1.CheckState = CheckState.Unchecked
                ' This restores the Autobanda check after the re-entrant calls above cleared it.
                ' Setting it fires the handler once more, but by then no band is checked, so no
                ' further events follow.
                chkmmbAutobanda1.CheckState = CheckState.Checked
            ElseIf chkmmbAutobanda1.CheckState = CheckState.Checked Then
                chkmmbAutobanda1.CheckState = CheckState.Unchecked
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Applies the same Autobanda exclusion as ComprobarAutobanda_CheckedChanged to the second set
    ''' of band boxes (suffix _2), including the re-check of Autobanda after the cascaded uncheck.
    ''' </summary>
    Private Sub ComprobarAutobanda2_CheckedChanged(sender As Object, e As EventArgs) Handles chkmmbGSM850_2.CheckedChanged, chkmmbGSM900_2.CheckedChanged, chkmmbDCS1800_2.CheckedChanged, chkmmbPCS1800_2.CheckedChanged, chkmmbPCS1900_2.CheckedChanged, chkmmbAutobanda2.CheckedChanged

        Try
            If sender.text = "Autobanda" And chkmmbAutobanda2.CheckState = CheckState.Checked Then
                chkmmbPCS1900_2.CheckState = CheckState.Unchecked
                chkmmbPCS1800_2.CheckState = CheckState.Unchecked

                chkmmbDCS1800_2.CheckState = CheckState.Unchecked
                chkmmbGSM900_2.CheckState = CheckState.Unchecked
                chkmmbGSM850_2.CheckState = CheckState.Unchecked
                chkmmbAutobanda2.CheckState = CheckState.Checked
            ElseIf chkmmbAutobanda2.CheckState = CheckState.Checked Then
                chkmmbAutobanda2.CheckState = CheckState.Unchecked
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnLeerMemoria_Click(sender As Object, e As EventArgs) Handles btnLeerMemoria.Click
        If PuertoConectado Then
            MTU300_LeerMemoria()
            ' This handler only hides the progress bar after the read and never shows it.
            MostrarBarraProgreso(False)
        Else
            MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information, "Error")
        End If
    End Sub
#Region "Firmware"
    Private Sub btnAbrirFileFirmware_Click(sender As Object, e As EventArgs) Handles btnAbrirFileFirmware.Click
        AbrirRutraFicheroFirmware()
    End Sub
    Private Sub btnTransmitirFirmware_Click(sender As Object, e As EventArgs) Handles btnTransmitirFirmware.Click
        ' The firmware handlers do not check PuertoConectado here, and each hides the progress bar
        ' once its routine returns.
        Transmitir_Fichero_Firmware()
        MostrarBarraProgreso(False)
    End Sub
    Private Sub btnGrabarFirmware_Click(sender As Object, e As EventArgs) Handles btnGrabarFirmware.Click
        Grabar_Firmware_EnDispositivo()
        MostrarBarraProgreso(False)
    End Sub

    ''' <summary>
    ''' Saves the MTU300 parameters the same way as the Save menu does for the tabER tab. Any
    ''' exception is swallowed without a message.
    ''' </summary>
    Private Sub btnSaveFileMT300_Click(sender As Object, e As EventArgs) Handles btnSaveFileMT300.Click
        Try
            If Not ComprobarFormularioMTU300() Then
                If MsgBox(mvarCadenasRecursos(1005), MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If
            MostrarBarraProgreso(True)
            EscribirParametrosEnArchivo()

            MostrarBarraProgreso(False)
        Catch ex As Exception

        End Try


    End Sub
    Private Sub btnLoadFileMT300_Click(sender As Object, e As EventArgs) Handles btnLoadFileMT300.Click
        Try
            MostrarBarraProgreso(True)
            ' The TRNS load button makes the same LeerParametrosDeArchivo(False) call.
            LeerParametrosDeArchivo(False)
            MostrarBarraProgreso(False)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnConfigurarMT300_Click(sender As Object, e As EventArgs) Handles btnConfigurarMT300.Click
        If PuertoConectado Then
            ' Unlike the transceiver write, this checks the port before asking for confirmation,
            ' so no question is asked when the port is disconnected.
            If MsgBox(mvarCadenasRecursos(1006), MsgBoxStyle.YesNo, mvarCadenasRecursos(1007)) = MsgBoxResult.No Then Exit Sub
            MostrarBarraProgreso(True)
            MTU300_EscribirMemoriaMTU300()

            MostrarBarraProgreso(False)
        Else
            MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information, "Error")

        End If
    End Sub

    Private Sub btnVerEstadoBaliza_MTU300_Click(sender As Object, e As EventArgs) Handles btnVerEstadoBaliza_MTU300.Click
        ' The typed name and number are captured before the request, because the request can
        ' overwrite these boxes and the restore below needs the originals.
        Dim nombreBaliza As String = txtEstadoNombre.Text
        Dim numeroBaliza As String = txtEstadoNumero.Text

        MostrarBarraProgreso(True)
        MTU300_PeticionEstadoBaliza()
        MostrarBarraProgreso(False)

        ' On the RS-232 option or a TCP/IP connection, the boxes get back the values typed before
        ' the request, and whatever the request wrote into them is dropped.
        If chkMtu300EstadoConexion232.Checked Or mvarTipo_Conexion = TipoConexion.TCPIP Then
            txtEstadoNombre.Text = nombreBaliza
            txtEstadoNumero.Text = numeroBaliza
        End If
    End Sub

    ''' <summary>
    ''' Sends the status request through the transceiver instead of directly. It applies the same
    ''' restore rule for the name and number boxes as the MTU300 status button, then always shows
    ''' message 1008, whatever the request returned.
    ''' </summary>
    Private Sub btnMTU300EstadoTransceiver_Click(sender As Object, e As EventArgs) Handles btnMTU300EstadoTransceiver.Click
        Dim nombreBaliza As String = txtEstadoNombre.Text
        Dim numeroBaliza As String = txtEstadoNumero.Text

        MostrarBarraProgreso(True)

        TRNS_PeticionEstadoBalizaenTransceiver()
        MostrarBarraProgreso(False)

        If chkMtu300EstadoConexion232.Checked Or mvarTipo_Conexion = TipoConexion.TCPIP Then
            txtEstadoNombre.Text = nombreBaliza
            txtEstadoNumero.Text = numeroBaliza
        End If


        MsgBox(mvarCadenasRecursos(1008), MsgBoxStyle.Information)

    End Sub

#End Region

#Region "TRNS"

    Private Sub btnCargarFicheroTRNS_Click(sender As Object, e As EventArgs) Handles btnCargarFicheroTRNS.Click
        Try
            MostrarBarraProgreso(True)
            LeerParametrosDeArchivo(False)
            MostrarBarraProgreso(False)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnSalvarFicheroTRNS_Click(sender As Object, e As EventArgs) Handles btnSalvarFicheroTRNS.Click
        Try
            If Not ComprobarFormularioTRNS() Then
                If MsgBox(mvarCadenasRecursos(1005), MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    Exit Sub
                End If


            End If
            MostrarBarraProgreso(True)
            EscribirParametrosEnArchivo()

            MostrarBarraProgreso(False)
        Catch ex As Exception

        End Try

    End Sub


    Private Sub btnMostrarParametros_Click(sender As Object, e As EventArgs) Handles btnMostrarParametros.Click

        ' The tabER form is cleared before the MTU300 parameters and the Iridium file buttons are
        ' made visible, so no previous values remain shown.
        Borrar_Formulario(tabER)
        HacerVisiblesParametros_MTU300(True)

        btnLeerFicheroIridium.Visible = True
        btnEscribirFicheroIridium.Visible = True

    End Sub

    Private Sub btnEstadoActualizarBalizasRegist_Click(sender As Object, e As EventArgs) Handles btnEstadoActualizarBalizasRegist.Click

        ' Unlike btnActualizarRegistroTransceiver_Click, this does not clear dgvEstado first and
        ' does not show the progress bar.
        TRNS_ActualizarRegistroTransceiver_NUEVO()

    End Sub

    ''' <summary>
    ''' Despite its name, this runs on DropDownClosed, so it fires only when the user closes the
    ''' list and not when code changes SelectedIndex.
    ''' </summary>
    Private Sub cmbEstadoRegistroBalizas_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbEstadoRegistroBalizas.DropDownClosed
        Try
            Dim parteNombreNumero() As String


            MostrarBarraProgreso(True)

            ' Items have the form "Name  -  Number", with two spaces on each side of the dash. For
            ' example, "B1  -  12" gives "B1" and "12". An item without that separator yields a
            ' single part, so reading part 1 throws, and the Catch hides the progress bar.
            parteNombreNumero = Split(cmbEstadoRegistroBalizas.SelectedItem, "  -  ")
            txtEstadoNombre.Text = parteNombreNumero(0)
            txtEstadoNumero.Text = parteNombreNumero(1)

            MTU300_PeticionEstadoBaliza()

            MostrarBarraProgreso(False)
        Catch ex As Exception

            MostrarBarraProgreso(False)

        End Try

    End Sub

    ''' <summary>
    ''' Serves both arrow buttons and tells them apart by caption ("&gt;&gt;" or "&lt;&lt;"). Moving
    ''' stops at the first and last items. Because the combo's status request is tied to
    ''' DropDownClosed, stepping with these buttons changes only the selection and sends no request.
    ''' </summary>
    Private Sub btnEstadoBalizaSig_Click(sender As Object, e As EventArgs) Handles btnEstadoBalizaSig.Click, btnEstadoBalizaAnt.Click
        Try
            Dim num_items As Integer
            Dim cmb_usuarios_index As Integer

            num_items = cmbEstadoRegistroBalizas.Items.Count
            cmb_usuarios_index = cmbEstadoRegistroBalizas.SelectedIndex

            If num_items = 0 Then
                Exit Sub
            End If

            If sender.text = ">>" Then
                If cmb_usuarios_index = num_items - 1 Then
                    Exit Sub
                End If
                ' With nothing selected (index -1), ">>" selects the first item.
                cmbEstadoRegistroBalizas.SelectedIndex = cmbEstadoRegistroBalizas.SelectedIndex + 1
            ElseIf sender.text = "<<" Then
                If cmb_usuarios_index = 0 Then
                    Exit Sub
                End If
                cmbEstadoRegistroBalizas.SelectedIndex = cmbEstadoRegistroBalizas.SelectedIndex - 1
            End If

        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnGridEliminarDelRegistro_Click(sender As Object, e As EventArgs) Handles btnGridEliminarDelRegistro.Click

        Dim contador As Integer
        Dim RegistroEncontrado As Integer = -1
        Dim mMTUstring As String
        Dim NombreMmb As String

        Try

            ' The whole grid is scanned without stopping, so if several rows carry the number, the
            ' last one is used. The comparison is against the numeric box as text, for example 12
            ' becomes "12".
            For contador = 0 To dgvEstado.Rows.Count - 1
                If (dgvEstado("colNum", contador).Value = CStr(nudMTUAeliminar.Value)) Then
                    RegistroEncontrado = contador
                End If

            Next
            mMTUstring = nudMTUAeliminar.Value
            ' The network removal is attempted even when no grid row matched. The grid and combo
            ' change only when it returns True and a row was found.
            If EliminarBalizaRed(mMTUstring) Then
                If RegistroEncontrado >= 0 Then
                    ' The name is read before the row is removed, because it is needed to rebuild
                    ' the combo item text.
                    NombreMmb = dgvEstado("colNombre", RegistroEncontrado).Value
                    dgvEstado.Rows.RemoveAt(RegistroEncontrado)
                    Dim txtEliminarMMB As String
                    ' This must match the combo item format exactly, because both Contains and the
                    ' loop below compare whole strings.
                    txtEliminarMMB = NombreMmb & "  -  " & mMTUstring

                    If (cmbEstadoRegistroBalizas.Items.Contains(txtEliminarMMB)) Then
                        ' Only the first combo item with that exact text is removed.
                        For index As Integer = 0 To cmbEstadoRegistroBalizas.Items.Count - 1
                            If cmbEstadoRegistroBalizas.Items.Item(index) = txtEliminarMMB Then
                                cmbEstadoRegistroBalizas.Items.RemoveAt(index)
                                Exit For
                            End If
                        Next
                    End If

                End If
            End If

        Catch ex As Exception
            MsgBox("1718 Error: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try


    End Sub

    Private Sub btnActualizarRegistroTransceiver_Click(sender As Object, e As EventArgs) Handles btnActualizarRegistroTransceiver.Click
        Try
            MostrarBarraProgreso(True)

            ' The grid is emptied first, so the refresh rebuilds every row instead of adding to
            ' the existing ones.
            dgvEstado.Rows.Clear()
            TRNS_ActualizarRegistroTransceiver_NUEVO()

            MostrarBarraProgreso(False)

        Catch ex As Exception
            MsgBox("1730 Error: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub btnResetCoordinador_Click(sender As Object, e As EventArgs) Handles btnResetCoordinador.Click

        ' No PuertoConectado check is made here before the coordinator reset is requested.
        MostrarBarraProgreso(True)

        TRNS_ResetCoordinador()

        MostrarBarraProgreso(False)
    End Sub

    ''' <summary>
    ''' Moves the beacon in the current grid row to a new cluster, beacon and network by sending a
    ''' single command 80 frame. Each of the three prompts aborts with message 1011 on an empty
    ''' answer, which is also what InputBox returns when the user cancels. The beacon and network
    ''' answers must also pass VerificarValor with limits 100 and 256.
    ''' </summary>
    Private Sub btnCambiarRedBaliza_Click(sender As Object, e As EventArgs) Handles btnCambiarRedBaliza.Click
        Try

            If PuertoConectado Then
                MostrarBarraProgreso(True)

                Dim MMBNumero As String = ""
                Dim MMBNombre As String = ""
                Dim MMBNuevoCluster As String = ""
                Dim MMBNuevaBaliza As String = ""
                Dim MMBNuevaRed As String = ""

                Dim Trama() As String

                Dim indice As Integer = -1
                ' With no current row, CurrentRow is Nothing and this line throws, which is
                ' reported through the "1816 Error" message in the Catch.
                indice = dgvEstado.CurrentRow.Index

                If indice >= 0 Then
                    MMBNumero = dgvEstado("colNum", indice).Value()
                    MMBNombre = dgvEstado("colNombre", indice).Value()

                    ' The cluster answer is only checked for being empty. It gets no
                    ' VerificarValor check.
                    MMBNuevoCluster = InputBox(mvarCadenasRecursos(1009), mvarCadenasRecursos(1010))
                    If MMBNuevoCluster = "" Then
                        MostrarBarraProgreso(False)
                        MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If

                    MMBNuevaBaliza = InputBox(mvarCadenasRecursos(1012), mvarCadenasRecursos(1013))
                    If MMBNuevaBaliza = "" Then
                        MostrarBarraProgreso(False)
                        MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    If Not VerificarValor(MMBNuevaBaliza.Trim, 100) Then
                        MostrarBarraProgreso(False)
                        MsgBox(mvarCadenasRecursos(1014) & " (99).", MsgBoxStyle.Critical, mvarCadenasRecursos(1013))
                        Exit Sub
                    End If

                    MMBNuevaRed = InputBox(mvarCadenasRecursos(1015), mvarCadenasRecursos(1016))
                    If MMBNuevaRed = "" Then
                        MostrarBarraProgreso(False)
                        MsgBox(mvarCadenasRecursos(1011), MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                    If Not VerificarValor(MMBNuevaRed.Trim, 256) Then
                        MostrarBarraProgreso(False)
                        MsgBox(mvarCadenasRecursos(1014) & " (255).", MsgBoxStyle.Critical, mvarCadenasRecursos(1016))
                        Exit Sub
                    End If
                    ReDim Trama(0)

                    ' For example, name B1, number 12, cluster 3, beacon 5 and network 200 give
                    ' "$MTUPC,80,B1,12,3,5,200". The values go in as typed, untrimmed.
                    Trama(0) = "$MTUPC," & "80" & "," & MMBNombre & "," & MMBNumero & "," & MMBNuevoCluster & "," & MMBNuevaBaliza & "," & MMBNuevaRed
                    ' Cleared before sending, so that no reply from an earlier network change is
                    ' still held there when this request goes out.
                    LastTramaRespuestaCambioRedBaliza = ""

                    MTU300_Enviar_VectorTramasYProcesarRespuesta(Trama, "80")

                Else
                    MostrarBarraProgreso(False)
                    MsgBox(mvarCadenasRecursos(1017), MsgBoxStyle.Critical, "Error")
                End If
            Else
                MostrarBarraProgreso(False)
                MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Critical, "Error")
            End If

            ' Every path that reaches here, including the send, ends with the progress bar hidden.
            MostrarBarraProgreso(False)
        Catch ex As Exception
            MostrarBarraProgreso(False)
            MsgBox("1816 Error :" & Err.Description, MsgBoxStyle.Critical, "Error")

        End Try

    End Sub
#End Region


End Class
