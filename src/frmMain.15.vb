' Event handlers on the main form that validate the coordinator radio-calibration grid before
' writing it, send a clock-setting frame built from a date picker, and keep a list of favourite
' hosts in a combo box. Favourite entries are stored as "host:port - alias": adding one builds
' that text, selecting one parses the port back into nudConexionPuerto, and both adding and
' removing persist the list through GuardarConfiguracionRegistro. User messages come from
' mvarCadenasRecursos by index, and the write and clock operations show or hide the progress bar
' around the transmission.
Imports System.Resources
Imports System.ComponentModel
Imports System.Security.Permissions


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''Declaraciones para Eventos

    'Delegates (Delegados)

    Public Delegate Sub Delegate_ProcesarTrama_EntradaCOM(ByVal Cadena As String)   'Delegado usado para ProcesarTrama
    Public Delegate Sub Delegate_ProcesarTrama_Entrada(ByVal Cadena As String)

    'Delegate para el tema de la comunicación con el formulario principal
    '===============================================================================================================
    Public Delegate Sub Delegate_LogearDatos(Cabecera As String, Cadena As String, color As System.Drawing.Color)
    '===============================================================================================================



    Public Delegate Sub DatosRecibidosEventHandler(ByVal datos As String)

    Private Sub btnEscribirCalibracionRadioCalibracion_Click(sender As System.Object, e As System.EventArgs) Handles btnEscribirCalibracionRadioCalibracion.Click
        Try


            ' Nothing is validated or sent unless the port is connected; otherwise only the
            ' not-connected message is shown.
            If PuertoConectado Then

                If MsgBox(mvarCadenasRecursos(1030), MsgBoxStyle.YesNo, mvarCadenasRecursos(1007)) = MsgBoxResult.No Then Exit Sub

                'Compruebo si son números y si no superan 255
                For Fila As Integer = 0 To dgvCalibracionRadioCoordinador.Rows.Count - 1

                    ' Each row is checked in columns 1 through 16; column 0 is not validated.
                    For Columna As Integer = 1 To 16


                        ' A non-numeric cell aborts the whole write before anything is sent, and
                        ' the message gives the zero-based row and the column index.
                        If Not IsNumeric(dgvCalibracionRadioCoordinador.Item(Columna, Fila).Value) Then
                            MsgBox(mvarCadenasRecursos(1024) & " " & Fila & " " & mvarCadenasRecursos(1025) & " " & Columna)
                            Exit Sub
                        End If


                        ' Every value must fit in a byte, so anything below 0 or above 255 stops the write.
                        If CInt(dgvCalibracionRadioCoordinador.Item(Columna, Fila).Value) > 255 Or CInt(dgvCalibracionRadioCoordinador.Item(Columna, Fila).Value) < 0 Then
                            MsgBox(mvarCadenasRecursos(1024) & " " & Fila & " " & mvarCadenasRecursos(1025) & " " & Columna & " " & mvarCadenasRecursos(1026))
                            Exit Sub
                        End If

                    Next
                Next


                ' The write runs only after every cell has passed both checks, so a single bad
                ' cell prevents any data from being sent.
                MostrarBarraProgreso(True)

                TRNS_EscribirCalibracionRadio()

                MostrarBarraProgreso(False)
                ' The confirm button is enabled only after the write call returns without raising.
                btnConfirmarCalibracionRadioCoordinador.Enabled = True
                MsgBox(mvarCadenasRecursos(1027), MsgBoxStyle.Information)
            Else

                MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information, "Error")

            End If

        Catch ex As Exception
            ' Hiding the progress bar here keeps it from staying visible when validation or the
            ' write raises.
            MostrarBarraProgreso(False)
            MsgBox("3254 Error : " & Err.Description, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub chkConexionDirectaTelemando_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkConexionDirectaTelemando.CheckedChanged
        If chkConexionDirectaTelemando.CheckState = CheckState.Checked Then
            txtTelemandoNombre.Text = ""
            txtTelemandoNumero.Text = ""
        End If

    End Sub

    Private Sub btnCambiarHoraCoordinador_Click(sender As System.Object, e As System.EventArgs) Handles btnCambiarHoraCoordinador.Click
        Try

            Dim fechaYhora = dtpFechaHoraCoordinador.Value

            ' The frame carries day, month, two-digit year, hour, minute and second as
            ' comma-separated fields after "$MTUPC,23,", and "23" is passed as the reply code to
            ' process.
            TRNS_Enviar_VectorTramasYProcesarRespuesta({"$MTUPC,23," & Format(fechaYhora, "dd,MM,yy,HH,mm,ss")}, "23")

        Catch ex As Exception

            MostrarBarraProgreso(False)

        End Try
    End Sub

    Private Sub TabControlPrincipal_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabControlPrincipal.SelectedIndexChanged
        ' Returning to the first tab resets the picker to the current time, so a later clock write
        ' uses a fresh value unless the user edits it.
        If TabControlPrincipal.SelectedIndex = 0 Then dtpFechaHoraCoordinador.Value = Now
    End Sub


    Private Sub btnAnyadirIPFavorita_Click(sender As System.Object, e As System.EventArgs) Handles btnAnyadirIPFavorita.Click
        Try
            ' InStr returns a position, so any non-zero result counts as True; text already
            ' containing " - " is an existing favourite and is not added again.
            If InStr(cboxListaIPsFavoritas.Text, " - ") Then
                MsgBox(mvarCadenasRecursos(628), MsgBoxStyle.Information)
                Exit Sub
            End If

            Dim alias_ = InputBox("Alias", mvarCadenasRecursos(629), "Alias")
            ' An empty alias, which is what InputBox returns on Cancel, or an empty host leaves
            ' the list unchanged.
            If alias_.Length = 0 Or cboxListaIPsFavoritas.Text = "" Then Exit Sub

            ' The new entry takes the current port from nudConexionPuerto and is selected right
            ' away, which fires the selection handler that parses that port back.
            cboxListaIPsFavoritas.Items.Add(cboxListaIPsFavoritas.Text & ":" & nudConexionPuerto.Value & " - " & alias_)
            cboxListaIPsFavoritas.SelectedIndex = cboxListaIPsFavoritas.Items.Count - 1
            Call GuardarConfiguracionRegistro()
        Catch ex As Exception


        End Try
    End Sub

    Private Sub btnEliminarIPFavorita_Click(sender As System.Object, e As System.EventArgs) Handles btnEliminarIPFavorita.Click
        Try

            ' Items.Remove matches the displayed text, so only an entry identical to the combo
            ' text is removed.
            cboxListaIPsFavoritas.Items.Remove(cboxListaIPsFavoritas.Text)

            If cboxListaIPsFavoritas.Items.Count = 0 Then
                cboxListaIPsFavoritas.Text = ""
            End If

            Call GuardarConfiguracionRegistro()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboxListaIPsFavoritas_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboxListaIPsFavoritas.SelectedIndexChanged

        Dim espacio = InStr(cboxListaIPsFavoritas.SelectedItem, " ")
        ' When the entry has a space, the search for ":" runs backwards from that space, so a ":"
        ' inside the alias is ignored; without a space the last ":" in the text is used.
        Dim puntos = If(espacio > 0, InStrRev(cboxListaIPsFavoritas.SelectedItem, ":", espacio), InStrRev(cboxListaIPsFavoritas.SelectedItem, ":"))

        If Not puntos > 0 Then
            Return
        End If

        ' The entry has the form "host:port - alias". The port is the text between the last ":"
        ' before the first space and that space. For "host:5000 - Casa" that is Mid from position
        ' 6 with length 10 - 5 - 1 = 4, which gives "5000".
        Dim puerto As Integer = Mid(cboxListaIPsFavoritas.SelectedItem, puntos + 1, InStr(cboxListaIPsFavoritas.SelectedItem, " ") - puntos - 1)

        nudConexionPuerto.Value = puerto

    End Sub

    Private Sub cmbEstadoRegistroMMB01_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbEstadoRegistroMMB01.SelectedIndexChanged
        Try
            'Separamos el nombre y el número
            Dim estados = Split(cmbEstadoRegistroMMB01.SelectedItem, " - ")

            txtMMB01EstadoPeticionNombre.Text = Trim(estados(0))
            txtMMB01EstadoPeticionNumero.Text = Trim(estados(1))
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnMMB01EstadoVer_Click(sender As System.Object, e As System.EventArgs) Handles btnMMB01EstadoVer.Click
        Call MMB01_Peticion_Estado_Baliza(False)
    End Sub

    Private Sub btnMMB01EstadoVerCoordinador_Click(sender As System.Object, e As System.EventArgs) Handles btnMMB01EstadoVerCoordinador.Click
        Call MMB01_Peticion_Estado_Baliza(True)
    End Sub
End Class
