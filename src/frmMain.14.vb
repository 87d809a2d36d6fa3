' Handles the MTU300 remote-control tab and the radio-module memory and calibration grids, both
' for the MTU300 unit and for the coordinator. Remote commands are built as one-element frame
' arrays starting with "$MTUPC," and passed to MTU300_Enviar_VectorTramasYProcesarRespuesta or
' TRNS_Enviar_VectorTramasYProcesarRespuesta, together with the function code written in the
' frame. Grid handlers either rebuild a grid with fixed address rows and call a read routine, or
' check that every byte cell is 0 to 255 before calling a write routine. A write that completes
' without an exception enables the matching confirm button, whose handler sends a short frame
' ending in 254 or 253. Apart from the 666 toggle, each button handler stops with a message when
' PuertoConectado is False.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    '----------------------------MTU300 TELEMANDO
    Private Sub btnTelemandoEnviar_MTU300_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTelemandoEnviar_MTU300.Click
        ' Builds one remote-control frame from the name, the number and the selected action, sends
        ' it and then clears the action choice. The checks are layered: the port must be
        ' connected, then a name or number must be given (or direct connection checked), then an
        ' action must be chosen. Each failure shows its own resource message.
        Try
            ' The current visibility of btnEscribirMemoriaRadio serves as the toggle state, so
            ' each entry of 666 in both boxes flips the advanced controls on or off. Both boxes
            ' are emptied, and the handler returns without sending anything, even when no port is
            ' connected.
            If txtTelemandoNombre.Text = "666" And txtTelemandoNumero.Text = "666" Then  'si escribimos el nombre y numero 666 pone visible los controles superuser que etan ocultos
                txtTelemandoNombre.Text = ""
                txtTelemandoNumero.Text = ""
                If btnEscribirMemoriaRadio.Visible = False Then
                    MostrarControlesAvanzadosSuperuser(True)
                Else
                    MostrarControlesAvanzadosSuperuser(False)
                End If
                Exit Sub
            End If
            'verificamos que el puerto esta conectado
            If PuertoConectado = True Then
                ' Either box being non-empty is enough. With direct connection checked, both may
                ' be empty, because their text is then left out of the frame.
                If txtTelemandoNombre.Text.Length > 0 Or txtTelemandoNumero.Text.Length > 0 Or chkConexionDirectaTelemando.CheckState = CheckState.Checked Then
                    ' At least one action option must be checked; otherwise message 1018 is shown
                    ' and nothing is sent.
                    If jrbTelemandoAutodeteccion.Checked Or jrbTelemandoReset.Checked Or
                        jrbTelemandoSD1OFF.Checked Or jrbTelemandoSD1ON.Checked Or
                        jrbTelemandoSD2OFF.Checked Or jrbTelemandoSD2ON.Checked Or
                        jrbTelemandoSD3ON.Checked Or jrbTelemandoSD3OFF.Checked Or
                        jrbTelemandoDestelladorON.Checked Or jrbTelemandoDestelladorOFF.Checked Or
                        jrbTelemandoDestelladorFotocelula.Checked Or jrbTelemandoResetDest.Checked Or
                        jrbTelemandoSinNotificacion.Checked Then
                        mostrarBarraProgreso(True)
                        ' A single-element array, because the send routine takes a list of frames
                        ' and this command always sends exactly one.
                        Dim VectorTramas(0) As String
                        Dim MensajeNombre As String = ""
                        Dim MensajeNumero As String = ""
                        ' With direct connection the name and number stay empty, which leaves
                        ' adjacent commas in the frame, for example "$MTUPC,05,,,1,1".
                        If chkConexionDirectaTelemando.CheckState = CheckState.Unchecked Then
                            MensajeNombre = txtTelemandoNombre.Text
                            MensajeNumero = txtTelemandoNumero.Text
                        End If
                        ' The frame so far is "$MTUPC,05,<name>,<number>,", and the branches below
                        ' append a two-field pair. Example: name "A1", number "600" and SD2ON give
                        ' "$MTUPC,05,A1,600,2,1".
                        VectorTramas(0) = "$MTUPC,05" & "," & MensajeNombre & "," & MensajeNumero & ","
                        ' The first checked option in this order wins. The pair is 0,x for Reset,
                        ' Autodeteccion and SinNotificacion; 1,x to 3,x for SD1 to SD3 with OFF as
                        ' 0 and ON as 1; and 4,x for the Destellador options.
                        If jrbTelemandoReset.Checked = True Then
                            VectorTramas(0) = VectorTramas(0) & "0,0"
                        ElseIf jrbTelemandoAutodeteccion.Checked = True Then
                            VectorTramas(0) = VectorTramas(0) & "0,1"
                        ElseIf jrbTelemandoSinNotificacion.Checked = True Then
                            VectorTramas(0) = VectorTramas(0) & "0,2"
                        ElseIf jrbTelemandoSD1OFF.Checked = True Then
                            VectorTramas(0) = VectorTramas(0) & "1,0"
                        ElseIf jrbTelemandoSD1ON.Checked = True Then
                            VectorTramas(0) = VectorTramas(0) & "1,1"
                        ElseIf jrbTelemandoSD2OFF.Checked = True Then
                            VectorTramas(0) = VectorTramas(0) & "2,0"
                        ElseIf jrbTelemandoSD2ON.Checked = True Then
                            VectorTramas(0) = VectorTramas(0) & "2,1"
                        ElseIf jrbTelemandoSD3OFF.Checked = True Then
                            VectorTramas(0) = VectorTramas(0) & "3,0"
                        ElseIf jrbTelemandoSD3ON.Checked = True Then
                            VectorTramas(0) = VectorTramas(0) & "3,1"
                        ElseIf jrbTelemandoDestelladorOFF.Checked = True Then
                            VectorTramas(0) = VectorTramas(0) & "4,0"
                        ElseIf jrbTelemandoDestelladorON.Checked = True Then
                            VectorTramas(0) = VectorTramas(0) & "4,1"
                        ElseIf jrbTelemandoDestelladorFotocelula.Checked = True Then
                            VectorTramas(0) = VectorTramas(0) & "4,2"
                        ElseIf jrbTelemandoResetDest.Checked = True Then
                            VectorTramas(0) = VectorTramas(0) & "4,3"
                        End If
                        ' This shared form field is emptied just before the send. The confirm
                        ' handlers further down empty it the same way before their own sends.
                        LastTramaACKtelemando = ""
                        ' The "05" passed here matches the function code written into the frame.
                        MTU300_Enviar_VectorTramasYProcesarRespuesta(VectorTramas, "05")
                        ' Unchecking every option after the send means the next click needs a
                        ' fresh choice; otherwise it stops at message 1018.
                        jrbTelemandoAutodeteccion.Checked = False
                        jrbTelemandoSD1OFF.Checked = False
                        jrbTelemandoSD1ON.Checked = False
                        jrbTelemandoSD2OFF.Checked = False
                        jrbTelemandoSD2ON.Checked = False
                        jrbTelemandoReset.Checked = False
                        jrbTelemandoDestelladorFotocelula.Checked = False
                        jrbTelemandoDestelladorOFF.Checked = False
                        jrbTelemandoDestelladorON.Checked = False
                        jrbTelemandoResetDest.Checked = False
                        jrbTelemandoSD3OFF.Checked = False
                        jrbTelemandoSD3ON.Checked = False
                        jrbTelemandoSinNotificacion.Checked = False
                    Else
                        mostrarBarraProgreso(False)
                        MsgBox(mvarCadenasRecursos(1018), MsgBoxStyle.Critical, "Error")
                    End If
                Else
                    mostrarBarraProgreso(False)
                    MsgBox(mvarCadenasRecursos(1017), MsgBoxStyle.Critical, "Error")
                End If
            Else
                mostrarBarraProgreso(False)
                MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Critical, "Error")
            End If
            ' Runs after every branch that did not exit, so the progress bar is hidden both after
            ' a send and after each error message.
            mostrarBarraProgreso(False)
        Catch ex As Exception
            ' Any exception, including one raised inside the send routine, ends here. The bar is
            ' hidden, and the exception text follows the fixed prefix in the message.
            mostrarBarraProgreso(False)
            MsgBox("2896 Error: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub


    Private Sub cmbtrnsTelemandoDestino_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtrnsTelemandoDestino.SelectedIndexChanged
        ' Index 0 shows the system group. Any other index, including -1 when nothing is selected,
        ' shows the output group, so exactly one of the two groups is visible.
        If cmbtrnsTelemandoDestino.SelectedIndex = 0 Then
            gboxTrns_TelemandoSistema.Visible = True
            gboxTrns_TelemandoSalida.Visible = False
        Else
            gboxTrns_TelemandoSistema.Visible = False
            gboxTrns_TelemandoSalida.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Writes the MTU300 radio-module memory grid to the device, after a Yes/No confirmation and a
    ''' range check of the whole grid.
    ''' </summary>
    Private Sub btnEscribirMemoriaRadio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEscribirMemoriaRadio.Click
        Try
            If PuertoConectado = False Then
                MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information, "Error")
            Else
                ' Answering No leaves both the grid and the device untouched.
                If MsgBox(mvarCadenasRecursos(1023), MsgBoxStyle.YesNo, mvarCadenasRecursos(1007)) = MsgBoxResult.No Then
                    Exit Sub
                End If
                ' Column 0 holds the row address and columns 1 to 16 hold the 16 bytes of that
                ' row. Every byte must be numeric and within 0 to 255 before anything is written. If
                ' the grid has no rows, the loop does not run and the write goes ahead.
                For i = 0 To dgvMemoriaRadio.Rows.Count - 1
                    For y = 1 To 16 'empezamos por la segunda columna porque la primera es la direccion
                        ' IsNumeric rejects empty cells, so blank cells created by the read
                        ' handler stop the write here if the read did not fill them. Messages
                        ' report the zero-based row index i and the column y from 1 to 16.
                        If IsNumeric(dgvMemoriaRadio.Item(y, i).Value) = False Then
                            MsgBox(mvarCadenasRecursos(1024) & " " & i & " " & mvarCadenasRecursos(1025) & " " & y, , )
                            Exit Sub
                        ElseIf CInt(dgvMemoriaRadio.Item(y, i).Value) > 255 Or CInt(dgvMemoriaRadio.Item(y, i).Value) < 0 Then
                            MsgBox(mvarCadenasRecursos(1024) & " " & i & " " & mvarCadenasRecursos(1025) & " " & y & mvarCadenasRecursos(1026), , )
                            Exit Sub
                        End If
                    Next
                Next
                mostrarBarraProgreso(True)
                ' Only reached when every cell in every row has passed both checks.
                MTU300_EscribirMemoriaRadio()
                mostrarBarraProgreso(False)
                MsgBox(mvarCadenasRecursos(1027), MsgBoxStyle.Information)
                ' The confirm button is enabled only after the write routine returns normally. An
                ' exception skips this line and leaves the button as it was.
                btnConfirmarConfiguracionRadio.Enabled = True
            End If
        Catch ex As Exception
            mostrarBarraProgreso(False)
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub btnLeerMemoriaRadio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeerMemoriaRadio.Click

        Try
            If PuertoConectado = False Then
                MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information, "Error")
            Else
                ' Rebuilds the grid as 8 rows, with addresses 1F00 to 1F70 in steps of 10 hex and
                ' 16 blank byte cells each, 128 cells in all. Earlier values and edits are
                ' discarded before MTU300_LeerMemoriaModuloRadio runs.
                dgvMemoriaRadio.Rows.Clear()
                dgvMemoriaRadio.Rows.Add("1F00", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "")
                dgvMemoriaRadio.Rows.Add("1F10", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "")
                dgvMemoriaRadio.Rows.Add("1F20", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "")
                dgvMemoriaRadio.Rows.Add("1F30", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "")
                dgvMemoriaRadio.Rows.Add("1F40", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "")
                dgvMemoriaRadio.Rows.Add("1F50", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "")
                dgvMemoriaRadio.Rows.Add("1F60", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "")
                dgvMemoriaRadio.Rows.Add("1F70", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "")
                MTU300_LeerMemoriaModuloRadio()
                mostrarBarraProgreso(False)
            End If
        Catch ex As Exception
            mostrarBarraProgreso(False)
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub btnLeerCalibracionRadio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeerCalibracionRadio.Click
        Try
            If PuertoConectado = False Then
                MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information, "Error")
            Else
                ' Same pattern for the calibration grid: 7 rows from 1F80 to 1FE0, 112 byte cells,
                ' each preset to "255" instead of blank.
                dgvCalibracionRadio.Rows.Clear()
                ' Unlike the blank memory cells, the preset 255 is a valid byte. Any cell that the
                ' read does not replace therefore still passes the write check, as 255.
                dgvCalibracionRadio.Rows.Add("1F80", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
                dgvCalibracionRadio.Rows.Add("1F90", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
                dgvCalibracionRadio.Rows.Add("1FA0", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
                dgvCalibracionRadio.Rows.Add("1FB0", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
                dgvCalibracionRadio.Rows.Add("1FC0", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
                dgvCalibracionRadio.Rows.Add("1FD0", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
                dgvCalibracionRadio.Rows.Add("1FE0", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
                MTU300_LeerCalibracionModuloRadio()
                mostrarBarraProgreso(False)
            End If
        Catch ex As Exception
            mostrarBarraProgreso(False)
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub btnEscribirCalibracionRadio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEscribirCalibracionRadio.Click
        Try
            If PuertoConectado = False Then
                MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information, "Error")
            Else
                ' Mirrors the memory write for the calibration grid: confirmation text 1028, the
                ' same 0 to 255 check, then MTU300_EscribirCalibracionRadio. Afterwards the
                ' calibration confirm button is enabled.
                If MsgBox(mvarCadenasRecursos(1028), MsgBoxStyle.YesNo, mvarCadenasRecursos(1007)) = MsgBoxResult.No Then
                    Exit Sub
                End If
                ' The first bad cell stops the handler before the write routine is called, so no
                ' partial write is started from this handler.
                For i = 0 To dgvCalibracionRadio.Rows.Count - 1
                    For y = 1 To 16
                        If IsNumeric(dgvCalibracionRadio.Item(y, i).Value) = False Then
                            MsgBox(mvarCadenasRecursos(1024) & " " & i & " " & mvarCadenasRecursos(1025) & " " & y, , )
                            Exit Sub
                        ElseIf CInt(dgvCalibracionRadio.Item(y, i).Value) > 255 Or CInt(dgvCalibracionRadio.Item(y, i).Value) < 0 Then
                            MsgBox(mvarCadenasRecursos(1024) & " " & i & " " & mvarCadenasRecursos(1025) & " " & y & mvarCadenasRecursos(1026), , )
                            Exit Sub
                        End If
                    Next
                Next
                mostrarBarraProgreso(True)
                MTU300_EscribirCalibracionRadio()
                mostrarBarraProgreso(False)
                MsgBox(mvarCadenasRecursos(1027), MsgBoxStyle.Information)
                btnConfirmarCalibracionRadio.Enabled = True
            End If
        Catch ex As Exception
            mostrarBarraProgreso(False)
            MsgBox("3080 Error" & Err.Description, MsgBoxStyle.Critical)
        End Try

    End Sub
    ''' <summary>
    ''' Sends the confirmation frame after a memory write; its button is enabled by the memory write
    ''' handler. Name and number come from the remote-control text boxes, but
    ''' chkConexionDirectaMemoriaRadio decides whether they are used, not the remote-control direct
    ''' checkbox.
    ''' </summary>
    Private Sub btnConfirmarConfiguracionRadio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirmarConfiguracionRadio.Click
        Try
            If PuertoConectado = False Then
                MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            Dim MensajeNombre As String = ""
            Dim MensajeNumero As String = ""
            If chkConexionDirectaMemoriaRadio.CheckState = CheckState.Unchecked Then
                MensajeNombre = txtTelemandoNombre.Text
                MensajeNumero = txtTelemandoNumero.Text
            End If
            mostrarBarraProgreso(True)
            Dim VectorTramas(0) As String
            ' Example with name "A1" and number "600": "$MTUPC,05,A1,600,0,254". With direct
            ' connection checked it is "$MTUPC,05,,,0,254". Only the last field differs from the
            ' calibration confirm below, which ends in 253.
            VectorTramas(0) = "$MTUPC,05" & "," & MensajeNombre & "," & MensajeNumero & ",0,254"
            LastTramaACKtelemando = ""
            MTU300_Enviar_VectorTramasYProcesarRespuesta(VectorTramas, "05")
            mostrarBarraProgreso(False)
        Catch ex As Exception
            mostrarBarraProgreso(False)
            MsgBox("3066 Error: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub btnConfirmarCalibracionRadio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirmarCalibracionRadio.Click
        Try
            If PuertoConectado = False Then
                MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            Dim MensajeNombre As String = ""
            Dim MensajeNumero As String = ""
            ' This handler reads its own checkbox, chkConexionDirectaCalibracionRadio. The three
            ' handlers that build a 05 frame can therefore differ in whether name and number are
            ' included, even with the same text box contents.
            If chkConexionDirectaCalibracionRadio.CheckState = CheckState.Unchecked Then
                MensajeNombre = txtTelemandoNombre.Text
                MensajeNumero = txtTelemandoNumero.Text
            End If
            mostrarBarraProgreso(True)
            Dim VectorTramas(0) As String
            VectorTramas(0) = "$MTUPC,05" & "," & MensajeNombre & "," & MensajeNumero & ",0,253"
            LastTramaACKtelemando = ""
            MTU300_Enviar_VectorTramasYProcesarRespuesta(VectorTramas, "05")
            mostrarBarraProgreso(False)
        Catch ex As Exception
            mostrarBarraProgreso(False)
            MsgBox("3093 Error : " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Coordinator version of the memory read. It builds the same 8 address rows with blank cells,
    ''' then calls TRNS_LeerMemoriaModuloRadioCooridnador instead of the MTU300 routine.
    ''' </summary>
    Private Sub btnLeerMemoriaRadioCoordinador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeerMemoriaRadioCoordinador.Click
        Try
            If PuertoConectado = False Then
                MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information, "Error")
            Else
                dgvMemoriaRadioCoordinador.Rows.Clear()
                dgvMemoriaRadioCoordinador.Rows.Add("1F00", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "")
                dgvMemoriaRadioCoordinador.Rows.Add("1F10", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "")
                dgvMemoriaRadioCoordinador.Rows.Add("1F20", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "")
                dgvMemoriaRadioCoordinador.Rows.Add("1F30", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "")
                dgvMemoriaRadioCoordinador.Rows.Add("1F40", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "")
                dgvMemoriaRadioCoordinador.Rows.Add("1F50", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "")
                dgvMemoriaRadioCoordinador.Rows.Add("1F60", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "")
                dgvMemoriaRadioCoordinador.Rows.Add("1F70", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "")
                TRNS_LeerMemoriaModuloRadioCooridnador()
                mostrarBarraProgreso(False)
            End If
        Catch ex As Exception
            mostrarBarraProgreso(False)
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Wired to btnEscribirMemoriaRadioCoordinador. It validates the coordinator memory grid,
    ''' writes it with TRNS_EscribirMemoriaRadio, then enables the coordinator configuration confirm
    ''' button. The confirmation text is resource 1029.
    ''' </summary>
    Private Sub btnEscribirCalibracionRadioCoordinador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEscribirMemoriaRadioCoordinador.Click
        Try
            If PuertoConectado = False Then
                MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information, "Error")

            Else
                If MsgBox(mvarCadenasRecursos(1029), MsgBoxStyle.YesNo, mvarCadenasRecursos(1007)) = MsgBoxResult.No Then
                    Exit Sub
                End If
                ' Stops at the first bad cell, before any write starts. With no rows, the loop is
                ' skipped and the write goes ahead.
                For i = 0 To dgvMemoriaRadioCoordinador.Rows.Count - 1
                    For y = 1 To 16
                        If IsNumeric(dgvMemoriaRadioCoordinador.Item(y, i).Value) = False Then
                            MsgBox(mvarCadenasRecursos(1024) & " " & i & " " & mvarCadenasRecursos(1025) & " " & y, , )
                            Exit Sub
                        ElseIf CInt(dgvMemoriaRadioCoordinador.Item(y, i).Value) > 255 Or CInt(dgvMemoriaRadioCoordinador.Item(y, i).Value) < 0 Then
                            MsgBox(mvarCadenasRecursos(1024) & " " & i & " " & mvarCadenasRecursos(1025) & " " & y & " " & mvarCadenasRecursos(1026), , )
                            Exit Sub
                        End If
                    Next
                Next
                mostrarBarraProgreso(True)
                TRNS_EscribirMemoriaRadio()
                mostrarBarraProgreso(False)
                MsgBox(mvarCadenasRecursos(1027), MsgBoxStyle.Information)
                btnConfirmarConfiguracionRadioCoordinador.Enabled = True
            End If
        Catch ex As Exception
            mostrarBarraProgreso(False)
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub btnConfirmarConfiguracionRadioCoordinador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirmarConfiguracionRadioCoordinador.Click
        Try
            If PuertoConectado = False Then
                MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information)
                Exit Sub
            End If
            Dim VectorTramas(0) As String
            ' Coordinator frames carry no name or number fields. Function code 21 is followed
            ' directly by the pair, and "21" is passed to the send routine as the code to match.
            VectorTramas(0) = "$MTUPC,21,0,254"
            mostrarBarraProgreso(True)
            ' Emptied before the send, just as LastTramaACKtelemando is before the MTU300 frames.
            TramaTRNS_RespuestaTelemando = ""
            TRNS_Enviar_VectorTramasYProcesarRespuesta(VectorTramas, "21")
            mostrarBarraProgreso(False)
        Catch ex As Exception
            mostrarBarraProgreso(False)
            MsgBox("3177 Error: " & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnConfirmarCalibracionRadioCoordinador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirmarCalibracionRadioCoordinador.Click
        Try
            If PuertoConectado = False Then
                MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information)
                Exit Sub
            End If
            Dim VectorTramas(0) As String
            ' Same as the coordinator configuration confirm, except that the frame ends in 253.
            VectorTramas(0) = "$MTUPC,21,0,253"
            mostrarBarraProgreso(True)
            TramaTRNS_RespuestaTelemando = ""
            TRNS_Enviar_VectorTramasYProcesarRespuesta(VectorTramas, "21")
            mostrarBarraProgreso(False)
        Catch ex As Exception
            MsgBox("3197 Error : " & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnLeerCalibracionRadioCoordinador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeerCalibracionRadioCoordinador.Click

        Try
            If PuertoConectado = False Then
                MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information, "Error")
            Else
                ' Coordinator version of the calibration read. It builds the same 7 rows preset to
                ' 255 as the MTU300 calibration grid, then calls
                ' TRNS_LeerCalibracionModuloRadioCoordinador.
                dgvCalibracionRadioCoordinador.Rows.Clear()
                dgvCalibracionRadioCoordinador.Rows.Add("1F80", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
                dgvCalibracionRadioCoordinador.Rows.Add("1F90", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
                dgvCalibracionRadioCoordinador.Rows.Add("1FA0", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
                dgvCalibracionRadioCoordinador.Rows.Add("1FB0", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
                dgvCalibracionRadioCoordinador.Rows.Add("1FC0", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
                dgvCalibracionRadioCoordinador.Rows.Add("1FD0", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
                dgvCalibracionRadioCoordinador.Rows.Add("1FE0", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
                TRNS_LeerCalibracionModuloRadioCoordinador()
                mostrarBarraProgreso(False)
            End If
        Catch ex As Exception
            mostrarBarraProgreso(False)
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub
End Class
