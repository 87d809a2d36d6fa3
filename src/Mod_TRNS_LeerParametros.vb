''' <summary>
''' Builds $MTUPC request frames for a transceiver and turns the comma-separated replies into values
''' and control visibility on frmMain. Each command 10 read names a start address and a byte count.
''' TRNS_ProcesarConfirmacionLectura takes the same two numbers from fields 2 and 3 of a reply and
''' uses them to choose the decoding branch for the general parameters, the coordinator memory grid
''' or the calibration grid, so a request string and its Case must always be changed together.
''' Commands 12, 17 and 20 are single-frame requests, and ProcesarTramaParametrosVisibles_TRNS turns
''' the bitmask fields of the command 20 reply into shown or hidden controls. Most request routines
''' first clear a shared LastTrama variable, and where needed a tab or combo, before they hand their
''' frames to a send routine.
''' </summary>
Module Mod_TRNS_LeerParametros


    ''' <summary>
    ''' Returns False only if showing the progress bar or clearing the tab throws. Exceptions raised
    ''' while sending the requests are swallowed inside
    ''' TRNS_LeerMemoriaTransceiver_ParametrosGenerales and never reach this Catch.
    ''' </summary>
    Public Function TRNS_LeerMemoriaTransceiver() As Boolean
        Try

            ' MostrarBarraProgreso(True) and the matching False call bracket the whole
            ' general-parameter read. The bar is therefore up from before the tab is cleared until
            ' TRNS_LeerMemoriaTransceiver_ParametrosGenerales returns.
            MostrarBarraProgreso(True)
            ' The tab is reset before any request goes out, so a block that gets no reply shows no
            ' values from an earlier read.
            Borrar_Formulario(frmMain.tabCoordinador)
            ' Only the general parameter blocks, addresses 0 to 285, are requested here. The
            ' coordinator memory and calibration grids are filled by their own public routines,
            ' which send different address ranges and clear nothing first.
            TRNS_LeerMemoriaTransceiver_ParametrosGenerales()
            MostrarBarraProgreso(False)
            ' True is returned as soon as the inner routine returns. That routine reports no
            ' outcome, so True does not mean that any block was answered or decoded.
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Requests the 128 bytes from 7936 to 8063 with command 10. The Cases 7936, 7968, 8000 and
    ''' 8032 of TRNS_ProcesarConfirmacionLectura write the answered bytes into rows 0 to 7 of
    ''' dgvMemoriaRadioCoordinador. Unlike TRNS_LeerMemoriaTransceiver, this routine neither clears
    ''' a tab nor shows the progress bar before sending, so grid cells whose block gets no answer
    ''' keep their earlier values.
    ''' </summary>
    Public Sub TRNS_LeerMemoriaModuloRadioCooridnador()
        Try
            ' An upper bound of 3 declares four elements, one per block.
            Dim tramasConsulta(3) As String
            ' Four consecutive 32-byte reads cover addresses 7936 to 8063. 7936 + 4 * 32 = 8064,
            ' which is where the calibration reads start.
            tramasConsulta(0) = "$MTUPC,10,7936,32"
            tramasConsulta(1) = "$MTUPC,10,7968,32"
            tramasConsulta(2) = "$MTUPC,10,8000,32"
            tramasConsulta(3) = "$MTUPC,10,8032,32"
            ' Cleared before the batch is sent, as every read routine in this module does before
            ' calling TRNS_Enviar_VectorTramasYProcesarRespuesta.
            LastTramaConfLecturaTRNS = ""

            ' The second argument is the command code, the same 10 that follows $MTUPC in every
            ' frame. The memory, calibration and parameter batches all use this code, so only the
            ' addresses inside the frames tell them apart.
            TRNS_Enviar_VectorTramasYProcesarRespuesta(tramasConsulta, "10")

        Catch ex As Exception
            ' In a VB.NET Catch block the Err object is filled from the caught exception, so
            ' Err.Description carries the same message as ex. The numeric prefix in the text is
            ' fixed and tells this routine's failure box apart from the others.
            MsgBox("41 Error:" & Err.Description, MsgBoxStyle.Critical, "Error")
            ' Hides the progress bar on failure. This routine never shows the bar itself, so the
            ' call closes a bar that a caller may have opened.
            MostrarBarraProgreso(False)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the 100 calibration bytes from 8064 to 8163, which are three blocks of 32 bytes and
    ''' one of 4. The replies fill rows 0 to 5 and the first four cells of row 6 of
    ''' dgvCalibracionRadioCoordinador. As with the memory read, nothing is cleared beforehand, so
    ''' cells of a block that gets no answer keep their previous values.
    ''' </summary>
    Public Sub TRNS_LeerCalibracionModuloRadioCoordinador()
        Try
            ' Four requests again, so the upper bound is 3, the same as in the memory read. A
            ' fifth calibration block would need the bound raised and a matching Case added to the
            ' decoder.
            Dim tramasConsulta(3) As String
            ' Calibration is three 32-byte blocks plus one of 4 bytes: 8064 + 96 = 8160, and 8160
            ' + 4 = 8164 is the end. The 4-byte count must match the length check in the Case for
            ' 8160.
            tramasConsulta(0) = "$MTUPC,10,8064,32"
            tramasConsulta(1) = "$MTUPC,10,8096,32"
            tramasConsulta(2) = "$MTUPC,10,8128,32"
            tramasConsulta(3) = "$MTUPC,10,8160,4"
            LastTramaConfLecturaTRNS = ""

            ' This batch is sent with command code 10 like the memory read. The decoder tells
            ' calibration replies from memory replies only by their start address, 8064 and above
            ' against 7936 to 8032.
            TRNS_Enviar_VectorTramasYProcesarRespuesta(tramasConsulta, "10")

        Catch ex As Exception
            ' The numeric prefix differs from the one in the memory read's message, so the text of
            ' the box shows which of the two grid reads failed.
            MsgBox("62 Error:" & Err.Description, MsgBoxStyle.Critical, "Error ")
            MostrarBarraProgreso(False)
        End Try
    End Sub

    ''' <summary>
    ''' Sends command 17 as a single frame. Without a connected port it shows resource message 1003
    ''' and sends nothing. With a connected port it first empties cmbEstadoRegistroBalizas and
    ''' LastTramaBalizasRegistradas, so only the answer to this request can fill them.
    ''' </summary>
    Public Sub TRNS_ActualizarRegistroTransceiver_NUEVO()
        Try
            ' PuertoConectado is a shared flag that is read once here. It is not checked again
            ' between the Clear and the send call.
            If PuertoConectado Then
                ' The combo is emptied before the request is sent, so it holds no entries from an
                ' earlier query when the answer arrives.
                frmMain.cmbEstadoRegistroBalizas.Items.Clear()
                ' An upper bound of 0 declares a single element, which is enough for the one frame
                ' that command 17 needs.
                Dim tramasIn(0) As String
                ' This command resets LastTramaBalizasRegistradas rather than
                ' LastTramaConfLecturaTRNS, which is the variable the command 10 reads reset.
                LastTramaBalizasRegistradas = ""
                ' Command 17 carries no parameters.
                tramasIn(0) = "$MTUPC,17"
                ' The code "17" passed as the second argument matches the command number inside
                ' the frame, as in every other request in this module.
                TRNS_Enviar_VectorTramasYProcesarRespuesta(tramasIn, "17")
            Else
                ' Resource string 1003 is also the not-connected message in
                ' TRNS_PeticionEstadoBalizaenTransceiver, so both routines give the same text when
                ' the port is closed.
                MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            ' The failure box here uses the Exclamation style, while the memory and calibration
            ' reads use Critical for theirs.
            MsgBox("86 Error :" & Err.Description, MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Requests one beacon's state with command 12, identified by the name and number typed on
    ''' tabEstadoER. Unlike every other request in this module, it hands its frame to
    ''' MTU300_Enviar_VectorTramasYProcesarRespuesta rather than
    ''' TRNS_Enviar_VectorTramasYProcesarRespuesta. It also resets no LastTrama variable before
    ''' sending.
    ''' </summary>
    Public Sub TRNS_PeticionEstadoBalizaenTransceiver()
        Try
            ' These hold copies of the two text boxes, taken before Borrar_Formulario empties the
            ' tab. The frame is built from these copies, not from the boxes.
            Dim nombreBaliza As String
            Dim numeroBaliza As String

            ' The connection is checked before the input boxes, so with the port closed message
            ' 1003 is shown even when both boxes are empty.
            If PuertoConectado Then
                ' Either a name or a number is enough. With both boxes empty, only resource
                ' message 1017 is shown and nothing is sent.
                If frmMain.txtEstadoNombre.TextLength > 0 Or frmMain.txtEstadoNumero.TextLength > 0 Then
                    ' Both texts and both check boxes are copied before the tab is cleared and
                    ' written back afterwards. Clearing tabEstadoER first would otherwise empty the
                    ' boxes the request is built from.
                    nombreBaliza = frmMain.txtEstadoNombre.Text
                    numeroBaliza = frmMain.txtEstadoNumero.Text
                    ' CheckState is saved rather than Checked, so a check box in the indeterminate
                    ' state is restored exactly as it was.
                    Dim mCKState As CheckState = frmMain.chkMtu300EstadoConexion232.CheckState
                    Dim mChkActualizacionAutomatica As CheckState = frmMain.chkEstadoActualizacionAutomatica.CheckState
                    Borrar_Formulario(frmMain.tabEstadoER)
                    ' The four values are written back in the same order in which they were saved.
                    ' The request below still uses the saved strings, so the values sent do not
                    ' depend on these assignments.
                    frmMain.txtEstadoNombre.Text = nombreBaliza
                    frmMain.txtEstadoNumero.Text = numeroBaliza
                    frmMain.chkMtu300EstadoConexion232.CheckState = mCKState
                    frmMain.chkEstadoActualizacionAutomatica.CheckState = mChkActualizacionAutomatica
                    ' One frame again. The array form is kept because the send routine takes an
                    ' array of frames.
                    Dim tramasIn(0) As String
                    ' Builds "$MTUPC,12,name,number". An empty box gives an empty field, as in
                    ' "$MTUPC,12,,5", and a comma typed into either box adds an extra field.
                    tramasIn(0) = "$MTUPC,12," & nombreBaliza & "," & numeroBaliza
                    ' The code "12" passed as the second argument matches the command number at
                    ' the start of the frame.
                    MTU300_Enviar_VectorTramasYProcesarRespuesta(tramasIn, "12")

                Else
                    MsgBox(mvarCadenasRecursos(1017), MsgBoxStyle.Information)
                End If
            Else
                MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            ' The failure box here uses the Information style and has no title, unlike the error
            ' boxes of the other request routines.
            MsgBox(Err.Description, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Drops every exception, so callers cannot tell a failed send from a successful one.
    ''' </summary>
    Private Sub TRNS_LeerMemoriaTransceiver_ParametrosGenerales()
        ' The nine frames cover the general parameter area from address 0 up to 285. Each start
        ' and count pair appears again as a Case and its length check in
        ' TRNS_ProcesarConfirmacionLectura.
        Try
            ' An upper bound of 8 declares nine elements. Adding a request means raising the bound
            ' as well.
            Dim tramasConsulta(8) As String
            ' Every request is "$MTUPC,10,start,count". Its start and count must match a Case and
            ' that Case's length check in TRNS_ProcesarConfirmacionLectura, or the reply is
            ' ignored there. The blocks chain on: 0 + 36 = 36, 36 + 44 = 80, 80 + 33 = 113, 113 +
            ' 33 = 146, 146 + 33 = 179, 179 + 38 = 217.
            tramasConsulta(0) = "$MTUPC,10,0,36"
            tramasConsulta(1) = "$MTUPC,10,36,44"
            tramasConsulta(2) = "$MTUPC,10,80,33"
            tramasConsulta(3) = "$MTUPC,10,113,33"
            tramasConsulta(4) = "$MTUPC,10,146,33"
            tramasConsulta(5) = "$MTUPC,10,179,38"
            tramasConsulta(6) = "$MTUPC,10,217,20"
            ' The block at 217 ends at 217 + 20 = 237, but this read starts at 250, so addresses
            ' 237 to 249 are not requested. 250 + 6 = 256 is where the last block starts.
            tramasConsulta(7) = "$MTUPC,10,250,6"
            ' This block holds the two phone numbers decoded under Case 256. 256 + 30 = 286, one
            ' past the highest address any request in this routine reaches.
            tramasConsulta(8) = "$MTUPC,10,256,30"

            LastTramaConfLecturaTRNS = ""

            ' All nine frames go out in one call. Each reply carries its own start address in
            ' field 2, which TRNS_ProcesarConfirmacionLectura uses to choose its Case, so the
            ' blocks need not be answered in order.
            TRNS_Enviar_VectorTramasYProcesarRespuesta(tramasConsulta, "10")

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Decodes one read reply into the frmMain controls that belong to its block. The reply is a
    ''' comma-separated string whose fields 2 and 3 repeat a request's start address and byte count,
    ''' and fields 0 and 1 are not read. Parameter blocks fill text boxes, combos, check boxes and
    ''' radio buttons. Memory and calibration blocks fill two grids cell by cell, one field per
    ''' cell.
    ''' </summary>
    Public Function TRNS_ProcesarConfirmacionLectura(tramaIn As String) As Boolean
        Try
            ' Fields 2 and 3 of the reply hold the start address and byte count, and the Select
            ' below matches them against the requests sent, e.g. "$MTUPC,10,36,44". Data bytes
            ' start at field 4, so the byte at address A of a block that starts at address S is in
            ' field 4 + A - S. For example, the PIN in fields 18 and 19 of block 0 is at addresses
            ' 14 and 15.
            Dim tramaConfLeer = tramaIn.Split(",")
            Dim numDec As Integer = CInt(tramaConfLeer(2))
            ' tamano and texto serve every length-prefixed text block. Each Case resets texto
            ' before its loop, so no text carries over from one block to the next.
            Dim tamano As Integer = 0
            Dim texto As String = ""
            ' parte1 and parte2 hold the high and low halves of multi-byte values. In most Cases
            ' they are single bytes, but in the PUK they hold 16-bit halves.
            Dim parte1 As Integer
            Dim parte2 As Integer
            Dim numdec_ As Integer
            ' Each Case decodes its block only when field 3 also equals the requested length. An
            ' unknown address or a different length changes nothing and falls through to the final
            ' Return True.
            Select Case CInt(tramaConfLeer(2))
                ' Block 0 covers addresses 0 to 35 in fields 4 to 39. The PIN at fields 18 and 19
                ' is the first value decoded, so fields 4 to 17, addresses 0 to 13, are not read.
                Case 0
                    If CInt(tramaConfLeer(3)) = 36 Then
                        'PIN 
                        parte1 = CInt(tramaConfLeer(18))
                        parte2 = CInt(tramaConfLeer(19))
                        ' High byte first: fields 18 and 19 holding 4 and 210 give 4 * 256 + 210 =
                        ' 1234.
                        numdec_ = (parte1 * 256) + parte2
                        ' The Integer is written straight into Text, which converts it to plain
                        ' decimal digits. 1234 appears as "1234", and a stored value of 12 appears
                        ' as "12", with no leading zeros added.
                        frmMain.txttrnsPIN.Text = numdec_
                        'PUK
                        parte1 = CInt(tramaConfLeer(20)) * 256 + CInt(tramaConfLeer(21))
                        parte2 = CInt(tramaConfLeer(22)) * 256 + CInt(tramaConfLeer(23))
                        ' parte1 is fields 20 to 21 and parte2 is fields 22 to 23, each high byte
                        ' first, so the four bytes form one 32-bit value. Bytes 0, 1, 226 and 64
                        ' give 1 * 65536 + 57920 = 123456. A first byte of 128 or more pushes
                        ' parte1 * 65536 past the Integer range; under VB's default overflow
                        ' checking that throws and ends in the Catch.
                        numdec_ = parte1 * 65536 + parte2
                        frmMain.txttrnsPUK.Text = numdec_
                        'Puerto RadioModem
                        If CInt(tramaConfLeer(24)) > 0 Then
                            ' The port is stored 1-based: 1 selects entry 0. A stored 0 also
                            ' selects entry 0, so 0 and 1 look the same here.
                            frmMain.cmbtrnsPuertoRadiomodem.SelectedIndex = CInt(tramaConfLeer(24)) - 1
                        Else
                            ' A stored 0 lands here. A stored value larger than the combo's item
                            ' count makes the branch above throw instead, which stops the rest of
                            ' block 0 and leads to the Catch.
                            frmMain.cmbtrnsPuertoRadiomodem.SelectedIndex = 0
                        End If

                        'Radiomodem inicial
                        frmMain.txttrnsRadioModemInicial.Text = tramaConfLeer(25)
                        'Radiomodem final
                        frmMain.txttrnsRadioModemFinal.Text = tramaConfLeer(26)
                        'Bloque 2 bits
                        Dim bits2 As String = IntegerToBinaryString(CInt(tramaConfLeer(27)))
                        ' Character 7 of the string drives the checkbox named bit0 and character 0
                        ' the one named bit7, so character p pairs with bit 7 - p. Bits 1 and 2
                        ' have no checkbox.
                        If CharAt(bits2, 7) = "0" Then
                            frmMain.chktrnsBandaGSMbit0.Checked = False
                        Else
                            frmMain.chktrnsBandaGSMbit0.Checked = True
                        End If

                        ' Under the 7 - p pairing, a field 27 value of 9 (00001001) checks bit0
                        ' and bit3 and clears bit4 to bit7. The check boxes hold only the six bits
                        ' that the code tests.
                        If CharAt(bits2, 4) = "0" Then
                            frmMain.chktrnsBandaGSMbit3.Checked = False
                        Else
                            frmMain.chktrnsBandaGSMbit3.Checked = True
                        End If

                        If CharAt(bits2, 3) = "0" Then
                            frmMain.chktrnsBandaGSMbit4.Checked = False
                        Else
                            frmMain.chktrnsBandaGSMbit4.Checked = True
                        End If

                        If CharAt(bits2, 2) = "0" Then
                            frmMain.chktrnsBandaGSMbit5.Checked = False
                        Else
                            frmMain.chktrnsBandaGSMbit5.Checked = True
                        End If

                        If CharAt(bits2, 1) = "0" Then
                            frmMain.chktrnsBandaGSMbit6.Checked = False
                        Else
                            frmMain.chktrnsBandaGSMbit6.Checked = True
                        End If

                        If CharAt(bits2, 0) = "0" Then
                            frmMain.chktrnsBandaGSMbit7.Checked = False
                        Else
                            frmMain.chktrnsBandaGSMbit7.Checked = True
                        End If

                        'TImeout Radiomodem
                        frmMain.txttrnsTimeoutRadioModem.Text = ConvertirEnteroDecimal(CInt(tramaConfLeer(28)), 2, 1)


                        'Frecuencia interrogacion mmb02
                        frmMain.txttrnsFrecInterrogacionMMB02.Text = tramaConfLeer(29)
                        ' Mask from field 30 (address 26). Characters 7 to 2 map to Radio, GPRS,
                        ' GPS, RadioModem, SMS and Iridium; characters 1 and 0 drive nothing.
                        Dim bits2_2 As String = IntegerToBinaryString(CInt(tramaConfLeer(30)))

                        ' Example: a field 30 value of 5 (00000101) has "1" at characters 7 and 5.
                        ' That checks Radio and GPS and clears GPRS, RadioModem, SMS and Iridium.
                        If CharAt(bits2_2, 7) = "0" Then
                            frmMain.chktrnsRadio.Checked = False
                        Else
                            frmMain.chktrnsRadio.Checked = True
                        End If

                        If CharAt(bits2_2, 6) = "0" Then
                            frmMain.chktrnsGPRS.Checked = False
                        Else
                            frmMain.chktrnsGPRS.Checked = True
                        End If

                        If CharAt(bits2_2, 5) = "0" Then
                            frmMain.chktrnsGPS.Checked = False
                        Else
                            frmMain.chktrnsGPS.Checked = True
                        End If

                        If CharAt(bits2_2, 4) = "0" Then
                            frmMain.chktrnsRadioModem.Checked = False
                        Else
                            frmMain.chktrnsRadioModem.Checked = True
                        End If

                        If CharAt(bits2_2, 3) = "0" Then
                            frmMain.chktrnsSMS.Checked = False
                        Else
                            frmMain.chktrnsSMS.Checked = True
                        End If

                        If CharAt(bits2_2, 2) = "0" Then
                            frmMain.chktrnsIridium.Checked = False
                        Else
                            frmMain.chktrnsIridium.Checked = True
                        End If

                        'Duracion slot radio modem
                        frmMain.txttransDuracionSlotRadioModem.Text = ConvertirEnteroDecimal(CInt(tramaConfLeer(31)), 2, 1)
                        'reintentos mensaje radiomodem
                        frmMain.txttransReintentosMensajesRModem.Text = tramaConfLeer(32)
                        'Desvio horario
                        frmMain.cmbtrnsSignoDesvio.SelectedIndex = CInt(tramaConfLeer(33))


                        ' The hours and minutes of the offset are the raw bytes from fields 34 and
                        ' 35. The sign comes only from the combo index set from field 33 just
                        ' above, so a stored 0 selects the first sign entry.
                        frmMain.txttrnsDesvioHoras.Text = tramaConfLeer(34)

                        frmMain.txttrnsDesvioMinutos.Text = tramaConfLeer(35)

                        ' The stored byte is used directly as the list index. A value past the end
                        ' of either month list throws, and the password below is then left unset.
                        frmMain.cmbtrnsMesAdelanto.SelectedIndex = CInt(tramaConfLeer(36))

                        ' Field 37, address 33, is the second month byte. Like field 36 it is used
                        ' directly as the index, so 0 selects the first month entry.
                        frmMain.cmbtrnsMesAtraso.SelectedIndex = CInt(tramaConfLeer(37))

                        'Password baliza
                        parte1 = tramaConfLeer(38)
                        ' parte1 and parte2 are Integers, so assigning the string fields to them
                        ' converts implicitly, as CInt does elsewhere. A non-numeric field throws
                        ' in the same way and ends in the Catch.
                        parte2 = tramaConfLeer(39)
                        ' Fields 38 and 39 are the last two bytes of the 36-byte block (fields 4
                        ' to 39), read high byte first.
                        numdec_ = (parte1 * 256) + parte2
                        frmMain.txttrnsPassBaliza.Text = numdec_

                        ' Returning here skips the final Return True but gives the same result.
                        ' Adding work after the End Select would therefore not run for this block.
                        Return True

                    End If

                Case 36
                    ' The 44 bytes occupy fields 4 to 47 (addresses 36 to 79). The DNS octets in
                    ' fields 40 to 47 close the block.
                    If CInt(tramaConfLeer(3)) = 44 Then
                        '(*)Maximo tiempo ON gps
                        frmMain.txttrnsMinutosOnGPS.Text = tramaConfLeer(4)
                        ' Fields 4 to 7 are addresses 36 to 39, the four GPS settings. They are
                        ' shown as raw byte values with no scaling.
                        frmMain.txttrnsMinutosOffGPS.Text = tramaConfLeer(5)
                        frmMain.txttrnsCantidadSatelites.Text = tramaConfLeer(6)
                        frmMain.txttrnsCalidadMinimagps.Text = tramaConfLeer(7)
                        'tiempo sleep radio
                        frmMain.txttrnsTiempoSleepRadio.Text = tramaConfLeer(8)

                        'ptotecncia de radio
                        frmMain.cmbtrnsPotenciaRadio.SelectedIndex = CInt(tramaConfLeer(9))
                        'modo asociacion
                        frmMain.cmbtrnsModoAsociacion.SelectedIndex = CInt(tramaConfLeer(10))
                        ' ID red
                        frmMain.txttrnsIDRed.Text = tramaConfLeer(11)
                        'base de tiempos
                        frmMain.cmbtrnsBaseDeTiempos.SelectedIndex = CInt(tramaConfLeer(12) - 3)
                        'Duracion superframe 
                        frmMain.txttrnsDuracionSuperframe.Text = tramaConfLeer(13)
                        'modo bajo consumo 
                        frmMain.cmbtrnsModoBajoConsumo.SelectedIndex = CInt(tramaConfLeer(14))
                        'reenvio mensajes radio
                        frmMain.txttrnsReenvioMensajesRadio.Text = tramaConfLeer(15)
                        'minutos refresco estado balizas
                        parte1 = tramaConfLeer(16)
                        parte2 = tramaConfLeer(17)
                        ' High byte first: 1 and 44 give 1 * 256 + 44 = 300 minutes.
                        numdec_ = (parte1 * 256) + parte2
                        frmMain.txttrnsMinRefrEstadoBalizas.Text = numdec_
                        '(*)minutos baliza inactiva
                        parte1 = tramaConfLeer(18)
                        parte2 = tramaConfLeer(19)
                        ' The inactive-beacon minutes use the same two-byte layout at fields 18
                        ' and 19, addresses 50 and 51. 0 and 30 give 30 minutes.
                        numdec_ = (parte1 * 256) + parte2
                        frmMain.txttrnsMinBalizasInactiva.Text = numdec_
                        ' Extraccion ethernet bits
                        Dim bits3 As String = IntegerToBinaryString(tramaConfLeer(20))

                        ' Mask from field 20 (address 52). Characters 7 to 1 map to RS485A,
                        ' RS485B, RS232A, RS232B, GPRS, SMS and Iridium; character 0 drives
                        ' nothing.
                        If CharAt(bits3, 7) = "0" Then
                            frmMain.chktrnsEthernetRS485A.Checked = False
                        Else
                            frmMain.chktrnsEthernetRS485A.Checked = True
                        End If

                        ' Example: a field 20 value of 6 (00000110) has "1" at characters 6 and 5.
                        ' That checks RS485B and RS232A and clears the other five Ethernet boxes.
                        If CharAt(bits3, 6) = "0" Then
                            frmMain.chktrnsEthernetRS485B.Checked = False
                        Else
                            frmMain.chktrnsEthernetRS485B.Checked = True
                        End If

                        If CharAt(bits3, 5) = "0" Then
                            frmMain.chktrnsEthernetRS232A.Checked = False
                        Else
                            frmMain.chktrnsEthernetRS232A.Checked = True
                        End If

                        If CharAt(bits3, 4) = "0" Then
                            frmMain.chktrnsEthernetRS232B.Checked = False
                        Else
                            frmMain.chktrnsEthernetRS232B.Checked = True
                        End If

                        If CharAt(bits3, 3) = "0" Then
                            frmMain.chktrnsEthernetGPRS.Checked = False
                        Else
                            frmMain.chktrnsEthernetGPRS.Checked = True
                        End If

                        If CharAt(bits3, 2) = "0" Then
                            frmMain.chktrnsEthernetSMS.Checked = False
                        Else
                            frmMain.chktrnsEthernetSMS.Checked = True
                        End If

                        If CharAt(bits3, 1) = "0" Then
                            frmMain.chktrnsEthernetIridium.Checked = False
                        Else
                            frmMain.chktrnsEthernetIridium.Checked = True
                        End If
                        ' Extraccion NMEA bits
                        Dim bits4 As String = IntegerToBinaryString(tramaConfLeer(21))

                        ' NMEA mask from field 21 (address 53), in the same character order as the
                        ' Ethernet mask above.
                        If CharAt(bits4, 7) = "0" Then
                            frmMain.chktrnsNmeaRS485A.Checked = False
                        Else
                            frmMain.chktrnsNmeaRS485A.Checked = True
                        End If

                        If CharAt(bits4, 6) = "0" Then
                            frmMain.chktrnsNmeaRS485B.Checked = False
                        Else
                            frmMain.chktrnsNmeaRS485B.Checked = True
                        End If

                        If CharAt(bits4, 5) = "0" Then
                            frmMain.chktrnsNmeaRS232A.Checked = False
                        Else
                            frmMain.chktrnsNmeaRS232A.Checked = True
                        End If

                        If CharAt(bits4, 4) = "0" Then
                            frmMain.chktrnsNmeaRS232B.Checked = False
                        Else
                            frmMain.chktrnsNmeaRS232B.Checked = True
                        End If

                        If CharAt(bits4, 3) = "0" Then
                            frmMain.chktrnsNmeaGPRS.Checked = False
                        Else
                            frmMain.chktrnsNmeaGPRS.Checked = True
                        End If

                        If CharAt(bits4, 2) = "0" Then
                            frmMain.chktrnsNmeaSMS.Checked = False
                        Else
                            frmMain.chktrnsNmeaSMS.Checked = True
                        End If

                        If CharAt(bits4, 1) = "0" Then
                            frmMain.chktrnsNmeaIridium.Checked = False
                        Else
                            frmMain.chktrnsNmeaIridium.Checked = True
                        End If
                        '(*)horas reset radio
                        frmMain.txttrnsHorasResetRadio.Text = tramaConfLeer(22)
                        '(*)Frecuencia de sincronizacion Radio modem
                        frmMain.txttrnsFrecuenciaSincronizacionRModem.Text = (tramaConfLeer(23))
                        ' Stored 1-based. A stored 0 gives index -1, which leaves no entry
                        ' selected.
                        frmMain.cmbtrnsPuertoIridium.SelectedIndex = tramaConfLeer(24) - 1
                        ' The Ethernet key's length byte is field 25 (address 57), and its
                        ' characters follow from field 26.
                        tamano = tramaConfLeer(25)
                        texto = ""
                        For i As Integer = 26 To 26 + tamano - 1 Step +1
                            ' The same printable filter as the text blocks applies: only bytes 32
                            ' to 126 are kept. A key padded with zeros therefore shows only its
                            ' printable part.
                            numdec_ = CInt(tramaConfLeer(i))
                            If numdec_ > 31 And numdec_ < 127 Then
                                texto = texto & Chr(numdec_)
                            End If
                        Next

                        frmMain.txttrnsClaveEthernet.Text = texto
                        ' Each DNS server is stored as four separate octets: fields 40 to 43 for
                        ' the first, 44 to 47 for the second.
                        frmMain.txttrnsDNS1_1.Text = tramaConfLeer(40)
                        frmMain.txttrnsDNS1_2.Text = tramaConfLeer(41)
                        frmMain.txttrnsDNS1_3.Text = tramaConfLeer(42)
                        frmMain.txttrnsDNS1_4.Text = tramaConfLeer(43)
                        frmMain.txttrnsDNS2_1.Text = tramaConfLeer(44)
                        frmMain.txttrnsDNS2_2.Text = tramaConfLeer(45)
                        frmMain.txttrnsDNS2_3.Text = tramaConfLeer(46)
                        frmMain.txttrnsDNS2_4.Text = tramaConfLeer(47)

                        Return True
                    End If

                Case 80
                    ' The 33 bytes leave room for the length byte in field 4 plus 32 characters in
                    ' fields 5 to 36. A length above 32 would read beyond this block's fields.
                    If CInt(tramaConfLeer(3)) = 33 Then
                        texto = ""
                        ' CInt of field 4 gives the character count. For example, a count of 3
                        ' reads fields 5, 6 and 7, which are addresses 81 to 83.
                        tamano = CInt(tramaConfLeer(4))
                        ' The loop reads exactly tamano fields. A length of 0 runs it zero times
                        ' and leaves the text empty.
                        For i As Integer = 5 To 5 + tamano - 1 Step +1
                            numdec_ = CInt(tramaConfLeer(i))
                            ' Only bytes 32 to 126 become characters; anything else, such as zero
                            ' padding, is dropped, so the text can be shorter than the length
                            ' byte. For example, bytes 65, 66 and 67 give "ABC".
                            If numdec_ > 31 And numdec_ < 127 Then
                                texto = texto & Chr(numdec_)
                            End If
                        Next
                        frmMain.txttrnsAPN.Text = texto
                        Return True
                    End If
                Case 113
                    ' Same length-prefixed 33-byte layout as the APN block.
                    If CInt(tramaConfLeer(3)) = 33 Then
                        ' The GPRS user occupies addresses 113 to 145, with its length at 113 and
                        ' its text starting at 114 in field 5.
                        tamano = CInt(tramaConfLeer(4))
                        texto = ""
                        For i As Integer = 5 To 5 + tamano - 1 Step +1
                            numdec_ = CInt(tramaConfLeer(i))
                            If numdec_ > 31 And numdec_ < 127 Then
                                texto = texto & Chr(numdec_)
                            End If
                        Next
                        frmMain.txttrnsUsuarioGPRS.Text = texto
                        Return True
                    End If
                ' The GPRS key block spans addresses 146 to 178 and is laid out like the two
                ' blocks before it: a length in field 4 and up to 32 characters after it.
                Case 146
                    If CInt(tramaConfLeer(3)) = 33 Then
                        tamano = CInt(tramaConfLeer(4))
                        texto = ""
                        For i As Integer = 5 To 5 + tamano - 1 Step +1
                            numdec_ = CInt(tramaConfLeer(i))
                            If numdec_ > 31 And numdec_ < 127 Then
                                texto = texto & Chr(numdec_)
                            End If
                        Next
                        frmMain.txttrnsClaveGPRS.Text = texto
                        Return True
                    End If
                Case 179
                    ' Layout: length in field 4, up to 32 characters in fields 5 to 36, type in
                    ' 37, port in 38 to 39, mode in 40, minutes without GPRS in 41, totalling 1 +
                    ' 32 + 1 + 2 + 1 + 1 = 38. The fields after the text are at fixed positions
                    ' whatever the text length.
                    If CInt(tramaConfLeer(3)) = 38 Then
                        tamano = CInt(tramaConfLeer(4))
                        texto = ""
                        For i As Integer = 5 To 5 + tamano - 1 Step +1
                            numdec_ = CInt(tramaConfLeer(i))
                            If numdec_ > 31 And numdec_ < 127 Then
                                texto = texto & Chr(numdec_)
                            End If
                        Next
                        frmMain.txttrnsDireccionGPRS.Text = texto
                        ' Field 37 is address 179 + 33 = 212, the connection type. It is used
                        ' directly as the combo index, so a value past the end of the list throws
                        ' and leaves the port, mode and minutes unset.
                        frmMain.cmbtrnsTipoGPRS.SelectedIndex = CInt(tramaConfLeer(37))
                        parte1 = tramaConfLeer(38)
                        parte2 = tramaConfLeer(39)
                        ' High byte first: 31 and 144 give 31 * 256 + 144 = 8080.
                        numdec_ = (parte1 * 256) + parte2
                        frmMain.txttrnsPuertoGPRS.Text = numdec_
                        ' Field 40, address 215, is the mode index. Field 41, address 216, is the
                        ' last byte of the 38-byte block and is shown as it stands.
                        frmMain.cmbtrnsModoGPRS.SelectedIndex = CInt(tramaConfLeer(40))
                        frmMain.txttrnsMinutosSinGPRS.Text = tramaConfLeer(41)
                        ' As in block 0, this early Return gives the same True as the end of the
                        ' function.
                        Return True
                    End If
                Case 217
                    ' The 20 bytes occupy fields 4 to 23 (addresses 217 to 236). Unlike most
                    ' blocks, this Case has no Return of its own and reaches the final Return
                    ' True.
                    If CInt(tramaConfLeer(3)) = 20 Then
                        Dim bits5 As String = IntegerToBinaryString(tramaConfLeer(4))
                        ' Input mask from field 4: character 7 is input 1 and character 6 is input
                        ' 2. A "0" selects the Abierto button and anything else the Cerrado
                        ' button. Both buttons of each pair are written every time.
                        If CharAt(bits5, 7) = "0" Then
                            frmMain.rbntrnsAbiertoEntrada1.Checked = True
                            frmMain.rbntrnsCerradoEntrada1.Checked = False
                        Else
                            frmMain.rbntrnsAbiertoEntrada1.Checked = False
                            frmMain.rbntrnsCerradoEntrada1.Checked = True
                        End If

                        If CharAt(bits5, 6) = "0" Then
                            frmMain.rbntrnsAbiertoEntrada2.Checked = True
                            frmMain.rbntrnsCerradoEntrada2.Checked = False
                        Else
                            frmMain.rbntrnsAbiertoEntrada2.Checked = False
                            frmMain.rbntrnsCerradoEntrada2.Checked = True
                        End If
                        ' Each input timer is two bytes, high byte first. 1 and 44 give 300 before
                        ' ConvertirEnteroDecimal formats it.
                        numdec_ = CInt(tramaConfLeer(5)) * 256 + CInt(tramaConfLeer(6))
                        ' ConvertirEnteroDecimal receives the raw 16-bit value with 3 and 1 as its
                        ' other two arguments. All five input and output timers use this same
                        ' pair, so changing the format of one timer means checking the other four.
                        frmMain.txttrnsTmpEntrada1.Text = ConvertirEnteroDecimal(numdec_, 3, 1)

                        ' Input 2's timer is in fields 7 and 8, addresses 220 and 221, read high
                        ' byte first like input 1's.
                        numdec_ = CInt(tramaConfLeer(7)) * 256 + CInt(tramaConfLeer(8))
                        frmMain.txttrnsTmpEntrada2.Text = ConvertirEnteroDecimal(numdec_, 3, 1)

                        ' Output mask from field 9: characters 7, 6 and 5 are outputs 1, 2 and 3,
                        ' with the same Abierto/Cerrado rule as the inputs.
                        Dim bits6 As String = IntegerToBinaryString(tramaConfLeer(9))
                        If CharAt(bits6, 7) = "0" Then
                            frmMain.rbntrnsAbiertoSalida1.Checked = True
                            frmMain.rbntrnsCerradoSalida1.Checked = False
                        Else
                            frmMain.rbntrnsAbiertoSalida1.Checked = False
                            frmMain.rbntrnsCerradoSalida1.Checked = True
                        End If

                        If CharAt(bits6, 6) = "0" Then
                            frmMain.rbntrnsAbiertoSalida2.Checked = True
                            frmMain.rbntrnsCerradoSalida2.Checked = False
                        Else
                            frmMain.rbntrnsAbiertoSalida2.Checked = False
                            frmMain.rbntrnsCerradoSalida2.Checked = True
                        End If

                        If CharAt(bits6, 5) = "0" Then
                            frmMain.rbntrnsAbiertoSalida3.Checked = True
                            frmMain.rbntrnsCerradoSalida3.Checked = False
                        Else
                            frmMain.rbntrnsAbiertoSalida3.Checked = False
                            frmMain.rbntrnsCerradoSalida3.Checked = True
                        End If

                        ' The output timers follow in three two-byte pairs: fields 10 and 11, 12
                        ' and 13, then 14 and 15, which are addresses 223 to 228.
                        numdec_ = CInt(tramaConfLeer(10)) * 256 + CInt(tramaConfLeer(11))
                        frmMain.txttrnsTmpSalida1.Text = ConvertirEnteroDecimal(numdec_, 3, 1)
                        numdec_ = CInt(tramaConfLeer(12)) * 256 + CInt(tramaConfLeer(13))
                        frmMain.txttrnsTmpSalida2.Text = ConvertirEnteroDecimal(numdec_, 3, 1)
                        numdec_ = CInt(tramaConfLeer(14)) * 256 + CInt(tramaConfLeer(15))
                        frmMain.txttrnsTmpSalida3.Text = ConvertirEnteroDecimal(numdec_, 3, 1)
                        ' Fields 16, 17 and 18, addresses 229 to 231, are single bytes that are
                        ' shown exactly as they arrive.
                        frmMain.txttrnsMaxSMSdia.Text = tramaConfLeer(16)
                        frmMain.txttrnsMinResetIridium.Text = tramaConfLeer(17)
                        frmMain.txttrnsMaxIridiumdia.Text = tramaConfLeer(18)
                        ' Values 0 to 5 are accepted and the index is the value minus one. 1 to 5
                        ' select entries 0 to 4, while 0 gives -1, which leaves no entry selected.
                        If (CInt(tramaConfLeer(19)) >= 0 And tramaConfLeer(19) < 6) Then
                            ' For example, a stored 3 selects entry 2, and a stored 5 selects
                            ' entry 4, the fifth entry.
                            frmMain.cmbtrnsPotenciaRadiocraft.SelectedIndex = (CInt(tramaConfLeer(19)) - 1)
                        Else
                            ' Values outside 0 to 5 reach this branch, which only sets the combo's
                            ' text to an empty string.
                            frmMain.cmbtrnsPotenciaRadiocraft.Text = ""
                        End If
                        ' The ICM timeout comes from fields 20 and 21, high byte first, and is
                        ' formatted with 2, 2 rather than the 3, 1 used for the timers above.
                        numdec_ = CInt(tramaConfLeer(20)) * 256 + CInt(tramaConfLeer(21))
                        frmMain.txttrnsTimeoutRespuestaBalizaICM.Text = ConvertirEnteroDecimal(numdec_, 2, 2)
                        ' Field 22, address 235, goes through CInt before it is shown. A
                        ' non-numeric byte throws here, just as it does in the other conversions.
                        frmMain.txttrnsIDRedRadiocraft.Text = CInt(tramaConfLeer(22))
                        ' Values 0 to 5 are used directly as the index, with no offset, unlike the
                        ' power combo above.
                        If (CInt(tramaConfLeer(23))) >= 0 And (CInt(tramaConfLeer(23))) <= 5 Then
                            ' With no offset, a stored 2 selects entry 2, the third item, and a
                            ' stored 0 selects the first item.
                            frmMain.cmbtrsFrecuenciaRadiocraft.SelectedIndex = CInt(tramaConfLeer(23))
                        Else
                            ' As with the power combo, an out-of-range value only empties the
                            ' combo's text.
                            frmMain.cmbtrsFrecuenciaRadiocraft.Text = ""
                        End If
                    End If

                Case 250
                    ' The 6 bytes occupy fields 4 to 9. The serial number comes from fields 6 and
                    ' 7, high byte first.
                    If CInt(tramaConfLeer(3)) = 6 Then
                        ' Fields 6 and 7 are addresses 252 and 253. Fields 4 and 5, addresses 250
                        ' and 251, are written below as single bytes.
                        parte1 = CInt(tramaConfLeer(6))
                        parte2 = CInt(tramaConfLeer(7))
                        ' For example, 2 and 16 give 2 * 256 + 16 = 528.
                        numdec_ = (parte1 * 256) + parte2
                        ' The hardware and software bytes are shown as raw numbers, and each takes
                        ' a whole box of its own.
                        frmMain.txttrnsInfoHW.Text = tramaConfLeer(4)
                        frmMain.txttrnsInfoSW.Text = tramaConfLeer(5)
                        frmMain.txttrnsNumSerie.Text = numdec_
                        ' Joins the two bytes with a hyphen: 3 and 7 give "3-7".
                        frmMain.txttrnsInfoFecha.Text = tramaConfLeer(8) & "-" & tramaConfLeer(9)
                        Return True
                    End If

                Case 256
                    ' Two length-prefixed phone numbers with room for 14 characters each: length
                    ' in 4, text in 5 to 18, length in 19, text in 20 to 33. That is 1 + 14 + 1 +
                    ' 14 = 30.
                    If CInt(tramaConfLeer(3)) = 30 Then
                        ' The first number's length is at field 4, address 256. Its text starts at
                        ' field 5.
                        tamano = CInt(tramaConfLeer(4))
                        texto = ""
                        For i As Integer = 5 To 5 + tamano - 1 Step +1
                            numdec_ = CInt(tramaConfLeer(i))
                            If numdec_ > 31 And numdec_ < 127 Then
                                texto = texto & Chr(numdec_)
                            End If
                        Next
                        ' The first text stops after tamano characters from field 5. A length of
                        ' 14 ends the loop at field 18, just before the second length byte in
                        ' field 19.
                        frmMain.txttrnsTelfCContro1.Text = texto
                        ' The second length is always at field 19, whatever the first length.
                        tamano = tramaConfLeer(19)
                        texto = ""
                        ' The second text starts at field 20. A length of 14 ends the loop at
                        ' field 33, the last field of the 30-byte block.
                        For i As Integer = 20 To 20 + tamano - 1 Step +1
                            numdec_ = CInt(tramaConfLeer(i))
                            If numdec_ > 31 And numdec_ < 127 Then
                                texto = texto & Chr(numdec_)
                            End If
                        Next
                        frmMain.txttrnsTelfCContro2.Text = texto
                    End If

                Case 7936
                    ' The 32 bytes fill two 16-column rows: fields 4 to 19 go to row 0 and fields
                    ' 20 to 35 to row 1, in columns 1 to 16. Column 0 is never written here. The
                    ' grid must already have rows 0 to 7 and at least 17 columns, or Item throws
                    ' and the Catch shows the error.
                    If CInt(tramaConfLeer(3)) = 32 Then
                        With frmMain
                            ' Field 4 + n goes to column 1 + n of row 0 for n from 0 to 15. For
                            ' example, field 10, address 7942, lands in column 7.
                            .dgvMemoriaRadioCoordinador.Item(1, 0).Value = tramaConfLeer(4)
                            .dgvMemoriaRadioCoordinador.Item(2, 0).Value = tramaConfLeer(5)
                            .dgvMemoriaRadioCoordinador.Item(3, 0).Value = tramaConfLeer(6)
                            .dgvMemoriaRadioCoordinador.Item(4, 0).Value = tramaConfLeer(7)
                            .dgvMemoriaRadioCoordinador.Item(5, 0).Value = tramaConfLeer(8)
                            .dgvMemoriaRadioCoordinador.Item(6, 0).Value = tramaConfLeer(9)
                            .dgvMemoriaRadioCoordinador.Item(7, 0).Value = tramaConfLeer(10)
                            .dgvMemoriaRadioCoordinador.Item(8, 0).Value = tramaConfLeer(11)
                            .dgvMemoriaRadioCoordinador.Item(9, 0).Value = tramaConfLeer(12)
                            .dgvMemoriaRadioCoordinador.Item(10, 0).Value = tramaConfLeer(13)
                            .dgvMemoriaRadioCoordinador.Item(11, 0).Value = tramaConfLeer(14)
                            .dgvMemoriaRadioCoordinador.Item(12, 0).Value = tramaConfLeer(15)
                            .dgvMemoriaRadioCoordinador.Item(13, 0).Value = tramaConfLeer(16)
                            .dgvMemoriaRadioCoordinador.Item(14, 0).Value = tramaConfLeer(17)
                            .dgvMemoriaRadioCoordinador.Item(15, 0).Value = tramaConfLeer(18)
                            .dgvMemoriaRadioCoordinador.Item(16, 0).Value = tramaConfLeer(19)
                            ' Field 20 + n goes to column 1 + n of row 1. Field 20 is address 7936
                            ' + 16 = 7952.
                            .dgvMemoriaRadioCoordinador.Item(1, 1).Value = tramaConfLeer(20)
                            .dgvMemoriaRadioCoordinador.Item(2, 1).Value = tramaConfLeer(21)
                            .dgvMemoriaRadioCoordinador.Item(3, 1).Value = tramaConfLeer(22)
                            .dgvMemoriaRadioCoordinador.Item(4, 1).Value = tramaConfLeer(23)
                            .dgvMemoriaRadioCoordinador.Item(5, 1).Value = tramaConfLeer(24)
                            .dgvMemoriaRadioCoordinador.Item(6, 1).Value = tramaConfLeer(25)
                            .dgvMemoriaRadioCoordinador.Item(7, 1).Value = tramaConfLeer(26)
                            .dgvMemoriaRadioCoordinador.Item(8, 1).Value = tramaConfLeer(27)
                            .dgvMemoriaRadioCoordinador.Item(9, 1).Value = tramaConfLeer(28)
                            .dgvMemoriaRadioCoordinador.Item(10, 1).Value = tramaConfLeer(29)
                            .dgvMemoriaRadioCoordinador.Item(11, 1).Value = tramaConfLeer(30)
                            .dgvMemoriaRadioCoordinador.Item(12, 1).Value = tramaConfLeer(31)
                            .dgvMemoriaRadioCoordinador.Item(13, 1).Value = tramaConfLeer(32)
                            .dgvMemoriaRadioCoordinador.Item(14, 1).Value = tramaConfLeer(33)
                            .dgvMemoriaRadioCoordinador.Item(15, 1).Value = tramaConfLeer(34)
                            .dgvMemoriaRadioCoordinador.Item(16, 1).Value = tramaConfLeer(35)
                        End With
                    End If

                Case 7968
                    ' In general the block at 7936 + 32k fills rows 2k and 2k + 1. Here 7968 gives
                    ' k = 1, so rows 2 and 3.
                    If CInt(tramaConfLeer(3)) = 32 Then
                        With frmMain
                            .dgvMemoriaRadioCoordinador.Item(1, 2).Value = tramaConfLeer(4)
                            .dgvMemoriaRadioCoordinador.Item(2, 2).Value = tramaConfLeer(5)
                            .dgvMemoriaRadioCoordinador.Item(3, 2).Value = tramaConfLeer(6)
                            .dgvMemoriaRadioCoordinador.Item(4, 2).Value = tramaConfLeer(7)
                            .dgvMemoriaRadioCoordinador.Item(5, 2).Value = tramaConfLeer(8)
                            .dgvMemoriaRadioCoordinador.Item(6, 2).Value = tramaConfLeer(9)
                            .dgvMemoriaRadioCoordinador.Item(7, 2).Value = tramaConfLeer(10)
                            .dgvMemoriaRadioCoordinador.Item(8, 2).Value = tramaConfLeer(11)
                            .dgvMemoriaRadioCoordinador.Item(9, 2).Value = tramaConfLeer(12)
                            .dgvMemoriaRadioCoordinador.Item(10, 2).Value = tramaConfLeer(13)
                            .dgvMemoriaRadioCoordinador.Item(11, 2).Value = tramaConfLeer(14)
                            .dgvMemoriaRadioCoordinador.Item(12, 2).Value = tramaConfLeer(15)
                            .dgvMemoriaRadioCoordinador.Item(13, 2).Value = tramaConfLeer(16)
                            .dgvMemoriaRadioCoordinador.Item(14, 2).Value = tramaConfLeer(17)
                            .dgvMemoriaRadioCoordinador.Item(15, 2).Value = tramaConfLeer(18)
                            .dgvMemoriaRadioCoordinador.Item(16, 2).Value = tramaConfLeer(19)
                            ' Row 3 starts with field 20, which is address 7968 + 16 = 7984.
                            .dgvMemoriaRadioCoordinador.Item(1, 3).Value = tramaConfLeer(20)
                            .dgvMemoriaRadioCoordinador.Item(2, 3).Value = tramaConfLeer(21)
                            .dgvMemoriaRadioCoordinador.Item(3, 3).Value = tramaConfLeer(22)
                            .dgvMemoriaRadioCoordinador.Item(4, 3).Value = tramaConfLeer(23)
                            .dgvMemoriaRadioCoordinador.Item(5, 3).Value = tramaConfLeer(24)
                            .dgvMemoriaRadioCoordinador.Item(6, 3).Value = tramaConfLeer(25)
                            .dgvMemoriaRadioCoordinador.Item(7, 3).Value = tramaConfLeer(26)
                            .dgvMemoriaRadioCoordinador.Item(8, 3).Value = tramaConfLeer(27)
                            .dgvMemoriaRadioCoordinador.Item(9, 3).Value = tramaConfLeer(28)
                            .dgvMemoriaRadioCoordinador.Item(10, 3).Value = tramaConfLeer(29)
                            .dgvMemoriaRadioCoordinador.Item(11, 3).Value = tramaConfLeer(30)
                            .dgvMemoriaRadioCoordinador.Item(12, 3).Value = tramaConfLeer(31)
                            .dgvMemoriaRadioCoordinador.Item(13, 3).Value = tramaConfLeer(32)
                            .dgvMemoriaRadioCoordinador.Item(14, 3).Value = tramaConfLeer(33)
                            .dgvMemoriaRadioCoordinador.Item(15, 3).Value = tramaConfLeer(34)
                            .dgvMemoriaRadioCoordinador.Item(16, 3).Value = tramaConfLeer(35)
                        End With
                    End If

                ' Third memory block, k = 2: rows 4 and 5 of dgvMemoriaRadioCoordinador hold
                ' addresses 8000 to 8031.
                Case 8000
                    If CInt(tramaConfLeer(3)) = 32 Then
                        With frmMain
                            .dgvMemoriaRadioCoordinador.Item(1, 4).Value = tramaConfLeer(4)
                            .dgvMemoriaRadioCoordinador.Item(2, 4).Value = tramaConfLeer(5)
                            .dgvMemoriaRadioCoordinador.Item(3, 4).Value = tramaConfLeer(6)
                            .dgvMemoriaRadioCoordinador.Item(4, 4).Value = tramaConfLeer(7)
                            .dgvMemoriaRadioCoordinador.Item(5, 4).Value = tramaConfLeer(8)
                            .dgvMemoriaRadioCoordinador.Item(6, 4).Value = tramaConfLeer(9)
                            .dgvMemoriaRadioCoordinador.Item(7, 4).Value = tramaConfLeer(10)
                            .dgvMemoriaRadioCoordinador.Item(8, 4).Value = tramaConfLeer(11)
                            .dgvMemoriaRadioCoordinador.Item(9, 4).Value = tramaConfLeer(12)
                            .dgvMemoriaRadioCoordinador.Item(10, 4).Value = tramaConfLeer(13)
                            .dgvMemoriaRadioCoordinador.Item(11, 4).Value = tramaConfLeer(14)
                            .dgvMemoriaRadioCoordinador.Item(12, 4).Value = tramaConfLeer(15)
                            .dgvMemoriaRadioCoordinador.Item(13, 4).Value = tramaConfLeer(16)
                            .dgvMemoriaRadioCoordinador.Item(14, 4).Value = tramaConfLeer(17)
                            .dgvMemoriaRadioCoordinador.Item(15, 4).Value = tramaConfLeer(18)
                            .dgvMemoriaRadioCoordinador.Item(16, 4).Value = tramaConfLeer(19)
                            ' Row 5 starts at address 8000 + 16 = 8016.
                            .dgvMemoriaRadioCoordinador.Item(1, 5).Value = tramaConfLeer(20)
                            .dgvMemoriaRadioCoordinador.Item(2, 5).Value = tramaConfLeer(21)
                            .dgvMemoriaRadioCoordinador.Item(3, 5).Value = tramaConfLeer(22)
                            .dgvMemoriaRadioCoordinador.Item(4, 5).Value = tramaConfLeer(23)
                            .dgvMemoriaRadioCoordinador.Item(5, 5).Value = tramaConfLeer(24)
                            .dgvMemoriaRadioCoordinador.Item(6, 5).Value = tramaConfLeer(25)
                            .dgvMemoriaRadioCoordinador.Item(7, 5).Value = tramaConfLeer(26)
                            .dgvMemoriaRadioCoordinador.Item(8, 5).Value = tramaConfLeer(27)
                            .dgvMemoriaRadioCoordinador.Item(9, 5).Value = tramaConfLeer(28)
                            .dgvMemoriaRadioCoordinador.Item(10, 5).Value = tramaConfLeer(29)
                            .dgvMemoriaRadioCoordinador.Item(11, 5).Value = tramaConfLeer(30)
                            .dgvMemoriaRadioCoordinador.Item(12, 5).Value = tramaConfLeer(31)
                            .dgvMemoriaRadioCoordinador.Item(13, 5).Value = tramaConfLeer(32)
                            .dgvMemoriaRadioCoordinador.Item(14, 5).Value = tramaConfLeer(33)
                            .dgvMemoriaRadioCoordinador.Item(15, 5).Value = tramaConfLeer(34)
                            .dgvMemoriaRadioCoordinador.Item(16, 5).Value = tramaConfLeer(35)
                        End With
                    End If
                ' Last memory block, k = 3: rows 6 and 7 hold addresses 8032 to 8063.
                Case 8032
                    If CInt(tramaConfLeer(3)) = 32 Then
                        With frmMain
                            .dgvMemoriaRadioCoordinador.Item(1, 6).Value = tramaConfLeer(4)
                            .dgvMemoriaRadioCoordinador.Item(2, 6).Value = tramaConfLeer(5)
                            .dgvMemoriaRadioCoordinador.Item(3, 6).Value = tramaConfLeer(6)
                            .dgvMemoriaRadioCoordinador.Item(4, 6).Value = tramaConfLeer(7)
                            .dgvMemoriaRadioCoordinador.Item(5, 6).Value = tramaConfLeer(8)
                            .dgvMemoriaRadioCoordinador.Item(6, 6).Value = tramaConfLeer(9)
                            .dgvMemoriaRadioCoordinador.Item(7, 6).Value = tramaConfLeer(10)
                            .dgvMemoriaRadioCoordinador.Item(8, 6).Value = tramaConfLeer(11)
                            .dgvMemoriaRadioCoordinador.Item(9, 6).Value = tramaConfLeer(12)
                            .dgvMemoriaRadioCoordinador.Item(10, 6).Value = tramaConfLeer(13)
                            .dgvMemoriaRadioCoordinador.Item(11, 6).Value = tramaConfLeer(14)
                            .dgvMemoriaRadioCoordinador.Item(12, 6).Value = tramaConfLeer(15)
                            .dgvMemoriaRadioCoordinador.Item(13, 6).Value = tramaConfLeer(16)
                            .dgvMemoriaRadioCoordinador.Item(14, 6).Value = tramaConfLeer(17)
                            .dgvMemoriaRadioCoordinador.Item(15, 6).Value = tramaConfLeer(18)
                            .dgvMemoriaRadioCoordinador.Item(16, 6).Value = tramaConfLeer(19)
                            ' Row 7 starts at 8048 and ends with address 8063 in column 16, the
                            ' last byte requested by TRNS_LeerMemoriaModuloRadioCooridnador.
                            .dgvMemoriaRadioCoordinador.Item(1, 7).Value = tramaConfLeer(20)
                            .dgvMemoriaRadioCoordinador.Item(2, 7).Value = tramaConfLeer(21)
                            .dgvMemoriaRadioCoordinador.Item(3, 7).Value = tramaConfLeer(22)
                            .dgvMemoriaRadioCoordinador.Item(4, 7).Value = tramaConfLeer(23)
                            .dgvMemoriaRadioCoordinador.Item(5, 7).Value = tramaConfLeer(24)
                            .dgvMemoriaRadioCoordinador.Item(6, 7).Value = tramaConfLeer(25)
                            .dgvMemoriaRadioCoordinador.Item(7, 7).Value = tramaConfLeer(26)
                            .dgvMemoriaRadioCoordinador.Item(8, 7).Value = tramaConfLeer(27)
                            .dgvMemoriaRadioCoordinador.Item(9, 7).Value = tramaConfLeer(28)
                            .dgvMemoriaRadioCoordinador.Item(10, 7).Value = tramaConfLeer(29)
                            .dgvMemoriaRadioCoordinador.Item(11, 7).Value = tramaConfLeer(30)
                            .dgvMemoriaRadioCoordinador.Item(12, 7).Value = tramaConfLeer(31)
                            .dgvMemoriaRadioCoordinador.Item(13, 7).Value = tramaConfLeer(32)
                            .dgvMemoriaRadioCoordinador.Item(14, 7).Value = tramaConfLeer(33)
                            .dgvMemoriaRadioCoordinador.Item(15, 7).Value = tramaConfLeer(34)
                            .dgvMemoriaRadioCoordinador.Item(16, 7).Value = tramaConfLeer(35)
                        End With
                    End If
                Case 8064
                    ' The calibration blocks use the same layout in
                    ' dgvCalibracionRadioCoordinador: the block at 8064 + 32k fills rows 2k and 2k
                    ' + 1.
                    If CInt(tramaConfLeer(3)) = 32 Then
                        With frmMain
                            ' Field 4, address 8064, goes to column 1 of row 0 of the calibration
                            ' grid, following the same column rule as the memory grid.
                            .dgvCalibracionRadioCoordinador.Item(1, 0).Value = tramaConfLeer(4)
                            .dgvCalibracionRadioCoordinador.Item(2, 0).Value = tramaConfLeer(5)
                            .dgvCalibracionRadioCoordinador.Item(3, 0).Value = tramaConfLeer(6)
                            .dgvCalibracionRadioCoordinador.Item(4, 0).Value = tramaConfLeer(7)
                            .dgvCalibracionRadioCoordinador.Item(5, 0).Value = tramaConfLeer(8)
                            .dgvCalibracionRadioCoordinador.Item(6, 0).Value = tramaConfLeer(9)
                            .dgvCalibracionRadioCoordinador.Item(7, 0).Value = tramaConfLeer(10)
                            .dgvCalibracionRadioCoordinador.Item(8, 0).Value = tramaConfLeer(11)
                            .dgvCalibracionRadioCoordinador.Item(9, 0).Value = tramaConfLeer(12)
                            .dgvCalibracionRadioCoordinador.Item(10, 0).Value = tramaConfLeer(13)
                            .dgvCalibracionRadioCoordinador.Item(11, 0).Value = tramaConfLeer(14)
                            .dgvCalibracionRadioCoordinador.Item(12, 0).Value = tramaConfLeer(15)
                            .dgvCalibracionRadioCoordinador.Item(13, 0).Value = tramaConfLeer(16)
                            .dgvCalibracionRadioCoordinador.Item(14, 0).Value = tramaConfLeer(17)
                            .dgvCalibracionRadioCoordinador.Item(15, 0).Value = tramaConfLeer(18)
                            .dgvCalibracionRadioCoordinador.Item(16, 0).Value = tramaConfLeer(19)
                            ' Row 1 of the calibration grid starts at address 8064 + 16 = 8080.
                            .dgvCalibracionRadioCoordinador.Item(1, 1).Value = tramaConfLeer(20)
                            .dgvCalibracionRadioCoordinador.Item(2, 1).Value = tramaConfLeer(21)
                            .dgvCalibracionRadioCoordinador.Item(3, 1).Value = tramaConfLeer(22)
                            .dgvCalibracionRadioCoordinador.Item(4, 1).Value = tramaConfLeer(23)
                            .dgvCalibracionRadioCoordinador.Item(5, 1).Value = tramaConfLeer(24)
                            .dgvCalibracionRadioCoordinador.Item(6, 1).Value = tramaConfLeer(25)
                            .dgvCalibracionRadioCoordinador.Item(7, 1).Value = tramaConfLeer(26)
                            .dgvCalibracionRadioCoordinador.Item(8, 1).Value = tramaConfLeer(27)
                            .dgvCalibracionRadioCoordinador.Item(9, 1).Value = tramaConfLeer(28)
                            .dgvCalibracionRadioCoordinador.Item(10, 1).Value = tramaConfLeer(29)
                            .dgvCalibracionRadioCoordinador.Item(11, 1).Value = tramaConfLeer(30)
                            .dgvCalibracionRadioCoordinador.Item(12, 1).Value = tramaConfLeer(31)
                            .dgvCalibracionRadioCoordinador.Item(13, 1).Value = tramaConfLeer(32)
                            .dgvCalibracionRadioCoordinador.Item(14, 1).Value = tramaConfLeer(33)
                            .dgvCalibracionRadioCoordinador.Item(15, 1).Value = tramaConfLeer(34)
                            .dgvCalibracionRadioCoordinador.Item(16, 1).Value = tramaConfLeer(35)
                        End With
                    End If

                ' k = 1: rows 2 and 3 of the calibration grid hold addresses 8096 to 8127.
                Case 8096
                    If CInt(tramaConfLeer(3)) = 32 Then
                        With frmMain
                            .dgvCalibracionRadioCoordinador.Item(1, 2).Value = tramaConfLeer(4)
                            .dgvCalibracionRadioCoordinador.Item(2, 2).Value = tramaConfLeer(5)
                            .dgvCalibracionRadioCoordinador.Item(3, 2).Value = tramaConfLeer(6)
                            .dgvCalibracionRadioCoordinador.Item(4, 2).Value = tramaConfLeer(7)
                            .dgvCalibracionRadioCoordinador.Item(5, 2).Value = tramaConfLeer(8)
                            .dgvCalibracionRadioCoordinador.Item(6, 2).Value = tramaConfLeer(9)
                            .dgvCalibracionRadioCoordinador.Item(7, 2).Value = tramaConfLeer(10)
                            .dgvCalibracionRadioCoordinador.Item(8, 2).Value = tramaConfLeer(11)
                            .dgvCalibracionRadioCoordinador.Item(9, 2).Value = tramaConfLeer(12)
                            .dgvCalibracionRadioCoordinador.Item(10, 2).Value = tramaConfLeer(13)
                            .dgvCalibracionRadioCoordinador.Item(11, 2).Value = tramaConfLeer(14)
                            .dgvCalibracionRadioCoordinador.Item(12, 2).Value = tramaConfLeer(15)
                            .dgvCalibracionRadioCoordinador.Item(13, 2).Value = tramaConfLeer(16)
                            .dgvCalibracionRadioCoordinador.Item(14, 2).Value = tramaConfLeer(17)
                            .dgvCalibracionRadioCoordinador.Item(15, 2).Value = tramaConfLeer(18)
                            .dgvCalibracionRadioCoordinador.Item(16, 2).Value = tramaConfLeer(19)
                            ' Row 3 starts at address 8096 + 16 = 8112.
                            .dgvCalibracionRadioCoordinador.Item(1, 3).Value = tramaConfLeer(20)
                            .dgvCalibracionRadioCoordinador.Item(2, 3).Value = tramaConfLeer(21)
                            .dgvCalibracionRadioCoordinador.Item(3, 3).Value = tramaConfLeer(22)
                            .dgvCalibracionRadioCoordinador.Item(4, 3).Value = tramaConfLeer(23)
                            .dgvCalibracionRadioCoordinador.Item(5, 3).Value = tramaConfLeer(24)
                            .dgvCalibracionRadioCoordinador.Item(6, 3).Value = tramaConfLeer(25)
                            .dgvCalibracionRadioCoordinador.Item(7, 3).Value = tramaConfLeer(26)
                            .dgvCalibracionRadioCoordinador.Item(8, 3).Value = tramaConfLeer(27)
                            .dgvCalibracionRadioCoordinador.Item(9, 3).Value = tramaConfLeer(28)
                            .dgvCalibracionRadioCoordinador.Item(10, 3).Value = tramaConfLeer(29)
                            .dgvCalibracionRadioCoordinador.Item(11, 3).Value = tramaConfLeer(30)
                            .dgvCalibracionRadioCoordinador.Item(12, 3).Value = tramaConfLeer(31)
                            .dgvCalibracionRadioCoordinador.Item(13, 3).Value = tramaConfLeer(32)
                            .dgvCalibracionRadioCoordinador.Item(14, 3).Value = tramaConfLeer(33)
                            .dgvCalibracionRadioCoordinador.Item(15, 3).Value = tramaConfLeer(34)
                            .dgvCalibracionRadioCoordinador.Item(16, 3).Value = tramaConfLeer(35)
                        End With
                    End If
                ' k = 2: rows 4 and 5 hold addresses 8128 to 8159.
                Case 8128
                    If CInt(tramaConfLeer(3)) = 32 Then
                        With frmMain
                            .dgvCalibracionRadioCoordinador.Item(1, 4).Value = tramaConfLeer(4)
                            .dgvCalibracionRadioCoordinador.Item(2, 4).Value = tramaConfLeer(5)
                            .dgvCalibracionRadioCoordinador.Item(3, 4).Value = tramaConfLeer(6)
                            .dgvCalibracionRadioCoordinador.Item(4, 4).Value = tramaConfLeer(7)
                            .dgvCalibracionRadioCoordinador.Item(5, 4).Value = tramaConfLeer(8)
                            .dgvCalibracionRadioCoordinador.Item(6, 4).Value = tramaConfLeer(9)
                            .dgvCalibracionRadioCoordinador.Item(7, 4).Value = tramaConfLeer(10)
                            .dgvCalibracionRadioCoordinador.Item(8, 4).Value = tramaConfLeer(11)
                            .dgvCalibracionRadioCoordinador.Item(9, 4).Value = tramaConfLeer(12)
                            .dgvCalibracionRadioCoordinador.Item(10, 4).Value = tramaConfLeer(13)
                            .dgvCalibracionRadioCoordinador.Item(11, 4).Value = tramaConfLeer(14)
                            .dgvCalibracionRadioCoordinador.Item(12, 4).Value = tramaConfLeer(15)
                            .dgvCalibracionRadioCoordinador.Item(13, 4).Value = tramaConfLeer(16)
                            .dgvCalibracionRadioCoordinador.Item(14, 4).Value = tramaConfLeer(17)
                            .dgvCalibracionRadioCoordinador.Item(15, 4).Value = tramaConfLeer(18)
                            .dgvCalibracionRadioCoordinador.Item(16, 4).Value = tramaConfLeer(19)
                            ' Row 5 starts at address 8128 + 16 = 8144 and ends at 8159 in column
                            ' 16.
                            .dgvCalibracionRadioCoordinador.Item(1, 5).Value = tramaConfLeer(20)
                            .dgvCalibracionRadioCoordinador.Item(2, 5).Value = tramaConfLeer(21)
                            .dgvCalibracionRadioCoordinador.Item(3, 5).Value = tramaConfLeer(22)
                            .dgvCalibracionRadioCoordinador.Item(4, 5).Value = tramaConfLeer(23)
                            .dgvCalibracionRadioCoordinador.Item(5, 5).Value = tramaConfLeer(24)
                            .dgvCalibracionRadioCoordinador.Item(6, 5).Value = tramaConfLeer(25)
                            .dgvCalibracionRadioCoordinador.Item(7, 5).Value = tramaConfLeer(26)
                            .dgvCalibracionRadioCoordinador.Item(8, 5).Value = tramaConfLeer(27)
                            .dgvCalibracionRadioCoordinador.Item(9, 5).Value = tramaConfLeer(28)
                            .dgvCalibracionRadioCoordinador.Item(10, 5).Value = tramaConfLeer(29)
                            .dgvCalibracionRadioCoordinador.Item(11, 5).Value = tramaConfLeer(30)
                            .dgvCalibracionRadioCoordinador.Item(12, 5).Value = tramaConfLeer(31)
                            .dgvCalibracionRadioCoordinador.Item(13, 5).Value = tramaConfLeer(32)
                            .dgvCalibracionRadioCoordinador.Item(14, 5).Value = tramaConfLeer(33)
                            .dgvCalibracionRadioCoordinador.Item(15, 5).Value = tramaConfLeer(34)
                            .dgvCalibracionRadioCoordinador.Item(16, 5).Value = tramaConfLeer(35)
                        End With
                    End If

                Case 8160
                    ' Only four bytes, at addresses 8160 to 8163, go into columns 1 to 4 of row 6.
                    ' The other columns of that row keep what they held.
                    If CInt(tramaConfLeer(3)) = 4 Then
                        With frmMain
                            ' The row follows the 2k rule: 8160 = 8064 + 32 * 3, so k = 3 and the
                            ' bytes go to row 6.
                            .dgvCalibracionRadioCoordinador.Item(1, 6).Value = tramaConfLeer(4)
                            .dgvCalibracionRadioCoordinador.Item(2, 6).Value = tramaConfLeer(5)
                            .dgvCalibracionRadioCoordinador.Item(3, 6).Value = tramaConfLeer(6)
                            .dgvCalibracionRadioCoordinador.Item(4, 6).Value = tramaConfLeer(7)
                        End With
                    End If
            End Select
            ' Unknown addresses, length mismatches and Cases with no Return of their own all end
            ' here. True therefore only means no exception was raised, not that any field was
            ' filled.
            Return True
        Catch ex As Exception
            ' A non-numeric field, a reply shorter than the block layout or a combo index past the
            ' end of its list ends here. Fields already written from this block keep their new
            ' values and the rest keep whatever they held before.
            MsgBox("954 Error:" & Err.Description, MsgBoxStyle.Exclamation)
            ' False tells the caller that the message box above was shown for this reply. The
            ' controls may already hold part of the block.
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Sends command 20 as a single frame. Unlike the beacon requests, it does not check
    ''' PuertoConectado. On failure it shows no message and only hides the progress bar.
    ''' </summary>
    Public Sub TRNS_DescubrirParametrosTRNS()
        Try
            Dim tramasConsulta(0) As String
            ' Command 20 carries no parameters. Its reply is the mask list read by
            ' ProcesarTramaParametrosVisibles_TRNS.
            tramasConsulta(0) = "$MTUPC,20"
            ' LastTramaParametrosVisiblesTRNS is the variable reset for this command, separate
            ' from the one used by the command 10 reads.
            LastTramaParametrosVisiblesTRNS = ""
            ' The code "20" passed as the second argument matches the command number in the frame.
            TRNS_Enviar_VectorTramasYProcesarRespuesta(tramasConsulta, "20")
        Catch ex As Exception
            MostrarBarraProgreso(False)
        End Try
    End Sub

    ''' <summary>
    ''' From field 2 on, each comma field is a bitmask byte: a "1" character shows a control and its
    ''' label, a "0" hides them. An empty field leaves the controls it governs as they are. Fields
    ''' 10, 13 to 15, 17 to 19, 21 to 23, 25 to 27 and 32 are not read. Every exception is
    ''' swallowed, including a non-numeric field or a reply with fewer than 34 fields, so masks
    ''' processed before the failure stay applied and the rest are skipped silently.
    ''' </summary>
    Public Sub ProcesarTramaParametrosVisibles_TRNS(tramaIn As String)
        Try

            ' An empty reply returns before Split and leaves every control's visibility unchanged.
            If tramaIn.Length = 0 Then
                Exit Sub
            End If

            ' The masks are found by fixed field number, not by scanning. Inserting a field in the
            ' reply would shift every later mask onto the wrong controls.
            Dim tramaConfLeer = tramaIn.Split(",")

            ' Field 2 is the first mask converted, so a non-numeric value here throws before any
            ' control changes. None of the masks from field 3 on are then applied.
            If tramaConfLeer(2).Length > 0 Then
                Dim byte0 As String = IntegerToBinaryString(CInt(tramaConfLeer(2)))
                If CharAt(byte0, 7) = "0" Then
                End If
            End If

            ' Only character 1 of field 3 is used; it governs the PIN.
            If tramaConfLeer(3).Length > 0 Then
                Dim byte0 As String = IntegerToBinaryString(CInt(tramaConfLeer(3)))
                If CharAt(byte0, 1) = "0" Then
                    frmMain.txttrnsPIN.Visible = False
                    frmMain.lbltrnsPIN.Visible = False
                Else
                    frmMain.txttrnsPIN.Visible = True
                    frmMain.lbltrnsPIN.Visible = True
                End If
            End If
            ' Field 4: character 7 is the PUK, 3 the radiomodem port, 2 the initial radiomodem, 1
            ' the final radiomodem, and 0 the whole GSM band group.
            If tramaConfLeer(4).Length > 0 Then
                Dim byte0 As String = IntegerToBinaryString(CInt(tramaConfLeer(4)))
                ' Example: a field 4 value of 129 (10000001) shows the PUK and the GSM band group,
                ' and hides the radiomodem port and both radiomodem range boxes.
                If CharAt(byte0, 7) = "0" Then
                    frmMain.txttrnsPUK.Visible = False
                    frmMain.lbltrnsPUK.Visible = False
                Else
                    frmMain.txttrnsPUK.Visible = True
                    frmMain.lbltrnsPUK.Visible = True
                End If
                If CharAt(byte0, 3) = "0" Then
                    frmMain.cmbtrnsPuertoRadiomodem.Visible = False
                    frmMain.lbltrnsPuertoRadioModem.Visible = False
                Else
                    frmMain.cmbtrnsPuertoRadiomodem.Visible = True
                    frmMain.lbltrnsPuertoRadioModem.Visible = True
                End If
                If CharAt(byte0, 2) = "0" Then
                    frmMain.txttrnsRadioModemInicial.Visible = False
                    frmMain.lbltrnsRadioModemInicial.Visible = False
                Else
                    frmMain.txttrnsRadioModemInicial.Visible = True
                    frmMain.lbltrnsRadioModemInicial.Visible = True
                End If
                If CharAt(byte0, 1) = "0" Then
                    frmMain.txttrnsRadioModemFinal.Visible = False
                    frmMain.lbltrnsRadioModemFinal.Visible = False
                Else
                    frmMain.txttrnsRadioModemFinal.Visible = True
                    frmMain.lbltrnsRadioModemFinal.Visible = True
                End If
                ' One character hides or shows the GSM band group box together with all six of its
                ' checkboxes.
                If CharAt(byte0, 0) = "0" Then

                    frmMain.chktrnsBandaGSMbit0.Visible = False
                    frmMain.chktrnsBandaGSMbit3.Visible = False
                    frmMain.chktrnsBandaGSMbit4.Visible = False
                    frmMain.chktrnsBandaGSMbit5.Visible = False
                    frmMain.chktrnsBandaGSMbit6.Visible = False
                    frmMain.chktrnsBandaGSMbit7.Visible = False
                    frmMain.gboxtrnsSeleccionBandagsm.Visible = False
                Else
                    frmMain.chktrnsBandaGSMbit0.Visible = True
                    frmMain.chktrnsBandaGSMbit3.Visible = True
                    frmMain.chktrnsBandaGSMbit4.Visible = True
                    frmMain.chktrnsBandaGSMbit5.Visible = True
                    frmMain.chktrnsBandaGSMbit6.Visible = True
                    frmMain.chktrnsBandaGSMbit7.Visible = True
                    frmMain.gboxtrnsSeleccionBandagsm.Visible = True
                End If
            End If

            ' Field 5: characters 7 to 3 cover the radiomodem timeout, interrogation frequency,
            ' device group, slot length and retries. Characters 2 to 0 cover the three parts of
            ' the time offset.
            If tramaConfLeer(5).Length > 0 Then
                Dim byte0 As String = IntegerToBinaryString(CInt(tramaConfLeer(5)))
                If CharAt(byte0, 7) = "0" Then
                    frmMain.txttrnsTimeoutRadioModem.Visible = False
                    frmMain.lbltrnsTimeoutRadioModem.Visible = False

                Else
                    frmMain.txttrnsTimeoutRadioModem.Visible = True
                    frmMain.lbltrnsTimeoutRadioModem.Visible = True
                End If
                If CharAt(byte0, 6) = "0" Then
                    frmMain.txttrnsFrecInterrogacionMMB02.Visible = False
                    frmMain.lbltrnsFrecInterrogacionMMB02.Visible = False
                Else
                    frmMain.txttrnsFrecInterrogacionMMB02.Visible = True
                    frmMain.lbltrnsFrecInterrogacionMMB02.Visible = True
                End If
                ' The device group box and its six check boxes share character 5. These are the
                ' same six boxes whose checked state comes from field 30 of block 0.
                If CharAt(byte0, 5) = "0" Then
                    frmMain.gboxtrnsDispositivos.Visible = False
                    frmMain.chktrnsRadio.Visible = False
                    frmMain.chktrnsGPS.Visible = False
                    frmMain.chktrnsGPRS.Visible = False
                    frmMain.chktrnsRadioModem.Visible = False
                    frmMain.chktrnsSMS.Visible = False
                    frmMain.chktrnsIridium.Visible = False

                Else
                    frmMain.gboxtrnsDispositivos.Visible = True
                    frmMain.chktrnsRadio.Visible = True
                    frmMain.chktrnsGPS.Visible = True
                    frmMain.chktrnsGPRS.Visible = True
                    frmMain.chktrnsRadioModem.Visible = True
                    frmMain.chktrnsSMS.Visible = True
                    frmMain.chktrnsIridium.Visible = True
                End If
                If CharAt(byte0, 4) = "0" Then
                    frmMain.txttransDuracionSlotRadioModem.Visible = False
                    frmMain.lbltransDuracionSlotRadioModem.Visible = False

                Else
                    frmMain.txttransDuracionSlotRadioModem.Visible = True
                    frmMain.lbltransDuracionSlotRadioModem.Visible = True
                End If
                If CharAt(byte0, 3) = "0" Then
                    frmMain.txttransReintentosMensajesRModem.Visible = False
                    frmMain.lbltransReintentosMensajesRModem.Visible = False

                Else
                    frmMain.txttransReintentosMensajesRModem.Visible = True
                    frmMain.lbltransReintentosMensajesRModem.Visible = True
                End If
                If CharAt(byte0, 2) = "0" Then
                    frmMain.cmbtrnsSignoDesvio.Visible = False
                    frmMain.lbltrnsDesvioHorario.Visible = False

                Else
                    frmMain.cmbtrnsSignoDesvio.Visible = True
                    frmMain.lbltrnsDesvioHorario.Visible = True
                End If
                If CharAt(byte0, 1) = "0" Then
                    frmMain.txttrnsDesvioHoras.Visible = False
                    frmMain.lbltrnsDesvioHorario.Visible = False

                Else
                    frmMain.txttrnsDesvioHoras.Visible = True
                    frmMain.lbltrnsDesvioHorario.Visible = True
                End If
                ' lbltrnsDesvioHorario was also set from characters 2 and 1 above. This assignment
                ' runs last, so the label's visibility follows character 0 alone.
                If CharAt(byte0, 0) = "0" Then
                    frmMain.txttrnsDesvioMinutos.Visible = False
                    frmMain.lbltrnsDesvioHorario.Visible = False

                Else
                    frmMain.txttrnsDesvioMinutos.Visible = True
                    frmMain.lbltrnsDesvioHorario.Visible = True
                End If
            End If

            ' Field 6: characters 7, 6 and 5 are the two month combos and the beacon password, and
            ' 3 to 0 are the four GPS settings. Character 4 is not read.
            If tramaConfLeer(6).Length > 0 Then
                Dim byte0 As String = IntegerToBinaryString(CInt(tramaConfLeer(6)))
                If CharAt(byte0, 7) = "0" Then
                    frmMain.cmbtrnsMesAdelanto.Visible = False
                    frmMain.lbltrnsMesAdelantoHora.Visible = False

                Else
                    frmMain.cmbtrnsMesAdelanto.Visible = True
                    frmMain.lbltrnsMesAdelantoHora.Visible = True
                End If
                If CharAt(byte0, 6) = "0" Then
                    frmMain.cmbtrnsMesAtraso.Visible = False
                    frmMain.lbltrnsMesAtrasoHora.Visible = False

                Else
                    frmMain.cmbtrnsMesAtraso.Visible = True
                    frmMain.lbltrnsMesAtrasoHora.Visible = True
                End If

                If CharAt(byte0, 5) = "0" Then
                    frmMain.txttrnsPassBaliza.Visible = False
                    frmMain.lbltrnsPasswordBaliza.Visible = False

                Else
                    frmMain.txttrnsPassBaliza.Visible = True
                    frmMain.lbltrnsPasswordBaliza.Visible = True
                End If
                ' Character 3 starts the GPS group, whose four values come from fields 4 to 7 of
                ' block 36.
                If CharAt(byte0, 3) = "0" Then
                    frmMain.txttrnsMinutosOnGPS.Visible = False
                    frmMain.lbltrnsmaxOnGPS.Visible = False

                Else
                    frmMain.txttrnsMinutosOnGPS.Visible = True
                    frmMain.lbltrnsmaxOnGPS.Visible = True
                End If
                If CharAt(byte0, 2) = "0" Then
                    frmMain.txttrnsMinutosOffGPS.Visible = False
                    frmMain.lbltrnsMinutosOFFgps.Visible = False

                Else
                    frmMain.txttrnsMinutosOffGPS.Visible = True
                    frmMain.lbltrnsMinutosOFFgps.Visible = True
                End If
                If CharAt(byte0, 1) = "0" Then
                    frmMain.txttrnsCantidadSatelites.Visible = False
                    frmMain.lbltrnsCantidadSatelites.Visible = False

                Else
                    frmMain.txttrnsCantidadSatelites.Visible = True
                    frmMain.lbltrnsCantidadSatelites.Visible = True
                End If
                If CharAt(byte0, 0) = "0" Then
                    frmMain.txttrnsCalidadMinimagps.Visible = False
                    frmMain.lbltrnsCalidadMinimagps.Visible = False

                Else
                    frmMain.txttrnsCalidadMinimagps.Visible = True
                    frmMain.lbltrnsCalidadMinimagps.Visible = True
                End If
            End If

            ' Field 7: all eight characters are used, one per radio setting, from sleep time down
            ' to message resend.
            If tramaConfLeer(7).Length > 0 Then
                Dim byte0 As String = IntegerToBinaryString(CInt(tramaConfLeer(7)))
                If CharAt(byte0, 7) = "0" Then
                    frmMain.txttrnsTiempoSleepRadio.Visible = False
                    frmMain.lbltrnsTiempoSleepRadio.Visible = False

                Else
                    frmMain.txttrnsTiempoSleepRadio.Visible = True
                    frmMain.lbltrnsTiempoSleepRadio.Visible = True
                End If
                If CharAt(byte0, 6) = "0" Then
                    frmMain.cmbtrnsPotenciaRadio.Visible = False
                    frmMain.lbltrnsPotenciaRadio.Visible = False

                Else
                    frmMain.cmbtrnsPotenciaRadio.Visible = True
                    frmMain.lbltrnsPotenciaRadio.Visible = True
                End If
                If CharAt(byte0, 5) = "0" Then
                    frmMain.cmbtrnsModoAsociacion.Visible = False
                    frmMain.lbltrnsModoAsociacion.Visible = False

                Else
                    frmMain.lbltrnsModoAsociacion.Visible = True
                    frmMain.cmbtrnsModoAsociacion.Visible = True
                End If
                If CharAt(byte0, 4) = "0" Then
                    frmMain.txttrnsIDRed.Visible = False
                    frmMain.lbltrnsIDRed.Visible = False

                Else
                    frmMain.txttrnsIDRed.Visible = True
                    frmMain.lbltrnsIDRed.Visible = True
                End If
                ' cmbtrnsBaseDeTiempos is the combo filled from field 12 of block 36 with an
                ' offset of 3. Hiding it here does not change its selection.
                If CharAt(byte0, 3) = "0" Then
                    frmMain.cmbtrnsBaseDeTiempos.Visible = False
                    frmMain.lbltrnsBaseDeTiempos.Visible = False

                Else
                    frmMain.cmbtrnsBaseDeTiempos.Visible = True
                    frmMain.lbltrnsBaseDeTiempos.Visible = True
                End If
                If CharAt(byte0, 2) = "0" Then
                    frmMain.txttrnsDuracionSuperframe.Visible = False
                    frmMain.lbltrnsDuracionSuperframe.Visible = False

                Else
                    frmMain.txttrnsDuracionSuperframe.Visible = True
                    frmMain.lbltrnsDuracionSuperframe.Visible = True
                End If
                If CharAt(byte0, 1) = "0" Then
                    frmMain.cmbtrnsModoBajoConsumo.Visible = False
                    frmMain.lbltrnsmodobajoconsumo.Visible = False

                Else
                    frmMain.cmbtrnsModoBajoConsumo.Visible = True
                    frmMain.lbltrnsmodobajoconsumo.Visible = True
                End If
                If CharAt(byte0, 0) = "0" Then
                    frmMain.txttrnsReenvioMensajesRadio.Visible = False
                    frmMain.lbltrnsReenvioMensajesRadio.Visible = False

                Else
                    frmMain.txttrnsReenvioMensajesRadio.Visible = True
                    frmMain.lbltrnsReenvioMensajesRadio.Visible = True
                End If
            End If

            ' Field 8: characters 7, 5, 3, 2, 1 and 0 are used; 6 and 4 are not read. Characters 3
            ' and 2 each hide a whole extraction group with its seven checkboxes.
            If tramaConfLeer(8).Length > 0 Then
                Dim byte0 As String = IntegerToBinaryString(CInt(tramaConfLeer(8)))
                If CharAt(byte0, 7) = "0" Then
                    frmMain.txttrnsMinRefrEstadoBalizas.Visible = False
                    frmMain.lbltrnsMinutosrefrescoestado.Visible = False

                Else
                    frmMain.txttrnsMinRefrEstadoBalizas.Visible = True
                    frmMain.lbltrnsMinutosrefrescoestado.Visible = True
                End If
                If CharAt(byte0, 5) = "0" Then
                    frmMain.txttrnsMinBalizasInactiva.Visible = False
                    frmMain.lbltrnsMinBalizaInactiva.Visible = False

                Else
                    frmMain.txttrnsMinBalizasInactiva.Visible = True
                    frmMain.lbltrnsMinBalizaInactiva.Visible = True
                End If
                ' Example: a field 8 value of 48 (00110000) shows both extraction groups and hides
                ' the refresh, inactive, reset-hours and synchronisation controls.
                If CharAt(byte0, 3) = "0" Then
                    frmMain.gboxtrnsExtraccionEthernet.Visible = False
                    frmMain.chktrnsEthernetGPRS.Visible = False
                    frmMain.chktrnsEthernetSMS.Visible = False
                    frmMain.chktrnsEthernetRS232A.Visible = False
                    frmMain.chktrnsEthernetRS232B.Visible = False
                    frmMain.chktrnsEthernetRS485A.Visible = False
                    frmMain.chktrnsEthernetRS485B.Visible = False
                    frmMain.chktrnsEthernetIridium.Visible = False

                Else
                    frmMain.gboxtrnsExtraccionEthernet.Visible = True
                    frmMain.chktrnsEthernetGPRS.Visible = True
                    frmMain.chktrnsEthernetSMS.Visible = True
                    frmMain.chktrnsEthernetRS232A.Visible = True
                    frmMain.chktrnsEthernetRS232B.Visible = True
                    frmMain.chktrnsEthernetRS485A.Visible = True
                    frmMain.chktrnsEthernetRS485B.Visible = True
                    frmMain.chktrnsEthernetIridium.Visible = True
                End If
                If CharAt(byte0, 2) = "0" Then
                    frmMain.gboxtrnsExtraccionTramasNMEA.Visible = False
                    frmMain.chktrnsNmeaGPRS.Visible = False
                    frmMain.chktrnsNmeaSMS.Visible = False
                    frmMain.chktrnsNmeaIridium.Visible = False
                    frmMain.chktrnsNmeaRS232A.Visible = False
                    frmMain.chktrnsNmeaRS232B.Visible = False
                    frmMain.chktrnsNmeaRS485A.Visible = False
                    frmMain.chktrnsNmeaRS485B.Visible = False

                Else
                    frmMain.gboxtrnsExtraccionTramasNMEA.Visible = True
                    frmMain.chktrnsNmeaGPRS.Visible = True
                    frmMain.chktrnsNmeaSMS.Visible = True
                    frmMain.chktrnsNmeaIridium.Visible = True
                    frmMain.chktrnsNmeaRS232A.Visible = True
                    frmMain.chktrnsNmeaRS232B.Visible = True
                    frmMain.chktrnsNmeaRS485A.Visible = True
                    frmMain.chktrnsNmeaRS485B.Visible = True
                End If
                If CharAt(byte0, 1) = "0" Then
                    frmMain.txttrnsHorasResetRadio.Visible = False
                    frmMain.lbltrnsHorasResetRadio.Visible = False

                Else
                    frmMain.txttrnsHorasResetRadio.Visible = True
                    frmMain.lbltrnsHorasResetRadio.Visible = True
                End If
                If CharAt(byte0, 0) = "0" Then
                    frmMain.txttrnsFrecuenciaSincronizacionRModem.Visible = False
                    frmMain.lbltrnsFrecuenciaSincronizacionRModem.Visible = False

                Else
                    frmMain.txttrnsFrecuenciaSincronizacionRModem.Visible = True
                    frmMain.lbltrnsFrecuenciaSincronizacionRModem.Visible = True
                End If
            End If

            ' Field 9: character 7 is the Iridium port and 6 the Ethernet key.
            If tramaConfLeer(9).Length > 0 Then
                Dim byte0 As String = IntegerToBinaryString(CInt(tramaConfLeer(9)))

                ' Character 7 governs the port combo filled from field 24 of block 36. Character 6
                ' governs the Ethernet key filled from field 25 onward.
                If CharAt(byte0, 7) = "0" Then
                    frmMain.cmbtrnsPuertoIridium.Visible = False
                    frmMain.lbltrnsPuertoIridium.Visible = False

                Else
                    frmMain.cmbtrnsPuertoIridium.Visible = True
                    frmMain.lbltrnsPuertoIridium.Visible = True
                End If
                If CharAt(byte0, 6) = "0" Then
                    frmMain.txttrnsClaveEthernet.Visible = False
                    frmMain.lbltrnsClaveEthernet.Visible = False

                Else
                    frmMain.txttrnsClaveEthernet.Visible = True
                    frmMain.lbltrnsClaveEthernet.Visible = True
                End If


            End If


            ' Field 11: character 7 covers the first DNS row (label and four octet boxes) and
            ' character 3 the second.
            If tramaConfLeer(11).Length > 0 Then
                Dim byte0 As String = IntegerToBinaryString(CInt(tramaConfLeer(11)))
                ' Each DNS row's label and four octet boxes share one character. The octets come
                ' from fields 40 to 43 and 44 to 47 of block 36.
                If CharAt(byte0, 7) = "0" Then
                    frmMain.lbltrnsDNS1.Visible = False
                    frmMain.txttrnsDNS1_1.Visible = False
                    frmMain.txttrnsDNS1_2.Visible = False
                    frmMain.txttrnsDNS1_3.Visible = False
                    frmMain.txttrnsDNS1_4.Visible = False

                Else
                    frmMain.lbltrnsDNS1.Visible = True
                    frmMain.txttrnsDNS1_1.Visible = True
                    frmMain.txttrnsDNS1_2.Visible = True
                    frmMain.txttrnsDNS1_3.Visible = True
                    frmMain.txttrnsDNS1_4.Visible = True
                End If
                If CharAt(byte0, 3) = "0" Then
                    frmMain.lbltrnsDNS2.Visible = False
                    frmMain.txttrnsDNS2_1.Visible = False
                    frmMain.txttrnsDNS2_2.Visible = False
                    frmMain.txttrnsDNS2_3.Visible = False
                    frmMain.txttrnsDNS2_4.Visible = False

                Else
                    frmMain.lbltrnsDNS2.Visible = True
                    frmMain.txttrnsDNS2_1.Visible = True
                    frmMain.txttrnsDNS2_2.Visible = True
                    frmMain.txttrnsDNS2_3.Visible = True
                    frmMain.txttrnsDNS2_4.Visible = True
                End If
            End If

            ' Field 12: only character 7 is used, and it covers the APN box and label filled by
            ' block 80.
            If tramaConfLeer(12).Length > 0 Then
                Dim byte0 As String = IntegerToBinaryString(CInt(tramaConfLeer(12)))
                If CharAt(byte0, 7) = "0" Then
                    frmMain.lbltrnsAPN.Visible = False
                    frmMain.txttrnsAPN.Visible = False

                Else
                    frmMain.txttrnsAPN.Visible = True
                    frmMain.lbltrnsAPN.Visible = True
                End If
            End If

            ' Field 16: only character 6 is used, for the GPRS user.
            If tramaConfLeer(16).Length > 0 Then
                Dim byte0 As String = IntegerToBinaryString(CInt(tramaConfLeer(16)))
                If CharAt(byte0, 6) = "0" Then
                    frmMain.lbltrnsUsuarioGPRS.Visible = False
                    frmMain.txttrnsUsuarioGPRS.Visible = False

                Else
                    frmMain.lbltrnsUsuarioGPRS.Visible = True
                    frmMain.txttrnsUsuarioGPRS.Visible = True
                End If
            End If

            ' Field 20: only character 5 is used, for the GPRS key.
            If tramaConfLeer(20).Length > 0 Then
                Dim byte0 As String = IntegerToBinaryString(CInt(tramaConfLeer(20)))
                If CharAt(byte0, 5) = "0" Then
                    frmMain.txttrnsClaveGPRS.Visible = False
                    frmMain.lbltrnsClaveGPRS.Visible = False

                Else
                    frmMain.txttrnsClaveGPRS.Visible = True
                    frmMain.lbltrnsClaveGPRS.Visible = True
                End If
            End If
            ' Field 24: only character 4 is used, for the GPRS address.
            If tramaConfLeer(24).Length > 0 Then
                Dim byte0 As String = IntegerToBinaryString(CInt(tramaConfLeer(24)))
                If CharAt(byte0, 4) = "0" Then
                    frmMain.txttrnsDireccionGPRS.Visible = False
                    frmMain.lbltrnsDireccionGPRS.Visible = False

                Else
                    frmMain.txttrnsDireccionGPRS.Visible = True
                    frmMain.lbltrnsDireccionGPRS.Visible = True
                End If
            End If

            If tramaConfLeer(28).Length > 0 Then
                Dim byte0 As String = IntegerToBinaryString(CInt(tramaConfLeer(28)))
                ' Field 28: characters 3, 2 and 0 are used, for the GPRS type combo, the port box
                ' and the mode combo of block 179.
                If CharAt(byte0, 3) = "0" Then
                    frmMain.cmbtrnsTipoGPRS.Visible = False
                    frmMain.lbltrnsModoConexionGPRS.Visible = False

                Else
                    frmMain.cmbtrnsTipoGPRS.Visible = True
                    frmMain.lbltrnsModoConexionGPRS.Visible = True
                End If
                If CharAt(byte0, 2) = "0" Then
                    frmMain.txttrnsPuertoGPRS.Visible = False
                    frmMain.lbltrnsPuertoGPRS.Visible = False

                Else
                    frmMain.txttrnsPuertoGPRS.Visible = True
                    frmMain.lbltrnsPuertoGPRS.Visible = True
                End If
                ' lbltrnsModoConexionGPRS was already set from character 3. This later assignment
                ' decides it, so the label follows cmbtrnsModoGPRS.
                If CharAt(byte0, 0) = "0" Then
                    frmMain.cmbtrnsModoGPRS.Visible = False
                    frmMain.lbltrnsModoConexionGPRS.Visible = False

                Else
                    frmMain.cmbtrnsModoGPRS.Visible = True
                    frmMain.lbltrnsModoConexionGPRS.Visible = True
                End If
            End If

            ' Field 29: character 6 hides or shows both input radio pairs at once, and character 1
            ' all three output pairs.
            If tramaConfLeer(29).Length > 0 Then
                Dim byte0 As String = IntegerToBinaryString(CInt(tramaConfLeer(29)))
                ' Character 7 governs the minutes-without-GPRS box, filled from field 41 of block
                ' 179.
                If CharAt(byte0, 7) = "0" Then
                    frmMain.txttrnsMinutosSinGPRS.Visible = False
                    frmMain.lbltrnsMinutossinGPRS.Visible = False

                Else
                    frmMain.txttrnsMinutosSinGPRS.Visible = True
                    frmMain.lbltrnsMinutossinGPRS.Visible = True
                End If
                If CharAt(byte0, 6) = "0" Then
                    frmMain.rbntrnsAbiertoEntrada1.Visible = False
                    frmMain.rbntrnsAbiertoEntrada2.Visible = False
                    frmMain.rbntrnsCerradoEntrada1.Visible = False
                    frmMain.rbntrnsCerradoEntrada2.Visible = False

                Else
                    frmMain.rbntrnsAbiertoEntrada1.Visible = True
                    frmMain.rbntrnsAbiertoEntrada2.Visible = True
                    frmMain.rbntrnsCerradoEntrada1.Visible = True
                    frmMain.rbntrnsCerradoEntrada2.Visible = True
                End If
                ' Characters 5 and 3 govern the timers of inputs 1 and 2. Each one hides the box
                ' together with both of its labels.
                If CharAt(byte0, 5) = "0" Then
                    frmMain.lbltrnsTmpEntrada1.Visible = False
                    frmMain.lbltrnsTmpEntrada1seg.Visible = False
                    frmMain.txttrnsTmpEntrada1.Visible = False

                Else
                    frmMain.lbltrnsTmpEntrada1.Visible = True
                    frmMain.lbltrnsTmpEntrada1seg.Visible = True
                    frmMain.txttrnsTmpEntrada1.Visible = True
                End If
                If CharAt(byte0, 3) = "0" Then
                    frmMain.lbltrnsTmpEntrada2.Visible = False
                    frmMain.lbltrnsTmpEntrada2seg.Visible = False
                    frmMain.txttrnsTmpEntrada2.Visible = False

                Else
                    frmMain.lbltrnsTmpEntrada2.Visible = True
                    frmMain.lbltrnsTmpEntrada2seg.Visible = True
                    frmMain.txttrnsTmpEntrada2.Visible = True
                End If
                If CharAt(byte0, 1) = "0" Then
                    frmMain.rbntrnsAbiertoSalida1.Visible = False
                    frmMain.rbntrnsAbiertoSalida2.Visible = False
                    frmMain.rbntrnsAbiertoSalida3.Visible = False
                    frmMain.rbntrnsCerradoSalida1.Visible = False
                    frmMain.rbntrnsCerradoSalida2.Visible = False
                    frmMain.rbntrnsCerradoSalida3.Visible = False

                Else
                    frmMain.rbntrnsAbiertoSalida1.Visible = True
                    frmMain.rbntrnsAbiertoSalida2.Visible = True
                    frmMain.rbntrnsAbiertoSalida3.Visible = True
                    frmMain.rbntrnsCerradoSalida1.Visible = True
                    frmMain.rbntrnsCerradoSalida2.Visible = True
                    frmMain.rbntrnsCerradoSalida3.Visible = True
                End If
                ' Character 0 governs output 1's timer. The timers of outputs 2 and 3 are governed
                ' by field 30.
                If CharAt(byte0, 0) = "0" Then
                    frmMain.txttrnsTmpSalida1.Visible = False
                    frmMain.lbltrnsTmpSalida1.Visible = False
                    frmMain.lbltrnsTmpSalida1seg.Visible = False

                Else
                    frmMain.txttrnsTmpSalida1.Visible = True
                    frmMain.lbltrnsTmpSalida1.Visible = True
                    frmMain.lbltrnsTmpSalida1seg.Visible = True
                End If
            End If

            ' Field 30: characters 6 and 4 are the timers of outputs 2 and 3, and 2, 1 and 0 the
            ' SMS and Iridium limits.
            If tramaConfLeer(30).Length > 0 Then
                Dim byte0 As String = IntegerToBinaryString(CInt(tramaConfLeer(30)))
                ' Together with character 0 of field 29, these characters cover all three output
                ' timers decoded from fields 10 to 15 of block 217.
                If CharAt(byte0, 6) = "0" Then
                    frmMain.txttrnsTmpSalida2.Visible = False
                    frmMain.lbltrnsTmpSalida2.Visible = False
                    frmMain.lbltrnsTmpSalida2seg.Visible = False

                Else
                    frmMain.txttrnsTmpSalida2.Visible = True
                    frmMain.lbltrnsTmpSalida2.Visible = True
                    frmMain.lbltrnsTmpSalida2seg.Visible = True
                End If
                If CharAt(byte0, 4) = "0" Then
                    frmMain.txttrnsTmpSalida3.Visible = False
                    frmMain.lbltrnsTmpSalida3.Visible = False
                    frmMain.lbltrnsTmpSalida3seg.Visible = False

                Else
                    frmMain.txttrnsTmpSalida3.Visible = True
                    frmMain.lbltrnsTmpSalida3.Visible = True
                    frmMain.lbltrnsTmpSalida3seg.Visible = True
                End If
                If CharAt(byte0, 2) = "0" Then
                    frmMain.txttrnsMaxSMSdia.Visible = False
                    frmMain.lbltrnsMaxSMSdia.Visible = False

                Else
                    frmMain.txttrnsMaxSMSdia.Visible = True
                    frmMain.lbltrnsMaxSMSdia.Visible = True
                End If
                If CharAt(byte0, 1) = "0" Then
                    frmMain.txttrnsMinResetIridium.Visible = False
                    frmMain.lbltrnsMinResetIridium.Visible = False
                    frmMain.lbltrnsMinResetIridiummin.Visible = False
                Else
                    frmMain.txttrnsMinResetIridium.Visible = True
                    frmMain.lbltrnsMinResetIridium.Visible = True
                    frmMain.lbltrnsMinResetIridiummin.Visible = True
                End If
                If CharAt(byte0, 0) = "0" Then
                    frmMain.txttrnsMaxIridiumdia.Visible = False
                    frmMain.lbltrnsMaxIridiumdia.Visible = False
                Else
                    frmMain.txttrnsMaxIridiumdia.Visible = True
                    frmMain.lbltrnsMaxIridiumdia.Visible = True
                End If
            End If

            ' Field 31: characters 7, 6, 4 and 3 are used; 5 is not read.
            If tramaConfLeer(31).Length > 0 Then
                Dim byte0 As String = IntegerToBinaryString(CInt(tramaConfLeer(31)))
                ' Character 7 governs the power combo set from field 19 of block 217. Character 6
                ' governs the ICM timeout from fields 20 and 21.
                If CharAt(byte0, 7) = "0" Then
                    frmMain.cmbtrnsPotenciaRadiocraft.Visible = False
                    frmMain.lbltrnsPotenciaRadiocraft.Visible = False

                Else
                    frmMain.cmbtrnsPotenciaRadiocraft.Visible = True
                    frmMain.lbltrnsPotenciaRadiocraft.Visible = True
                End If
                If CharAt(byte0, 6) = "0" Then
                    frmMain.txttrnsTimeoutRespuestaBalizaICM.Visible = False
                    frmMain.lbltrnsTimeoutRespuestaBalizaICM.Visible = False

                Else
                    frmMain.txttrnsTimeoutRespuestaBalizaICM.Visible = True
                    frmMain.lbltrnsTimeoutRespuestaBalizaICM.Visible = True

                End If
                ' Characters 4 and 3 govern the network ID box and the frequency combo, filled
                ' from fields 22 and 23 of block 217.
                If CharAt(byte0, 4) = "0" Then
                    frmMain.txttrnsIDRedRadiocraft.Visible = False
                    frmMain.lbltrnsIDRedRadicraft.Visible = False

                Else
                    frmMain.txttrnsIDRedRadiocraft.Visible = True
                    frmMain.lbltrnsIDRedRadicraft.Visible = True
                End If
                If CharAt(byte0, 3) = "0" Then
                    frmMain.cmbtrsFrecuenciaRadiocraft.Visible = False
                    frmMain.lbltrsFrecuenciaRadiocraft.Visible = False
                Else
                    frmMain.cmbtrsFrecuenciaRadiocraft.Visible = True
                    frmMain.lbltrsFrecuenciaRadiocraft.Visible = True

                End If
            End If

            ' Field 33: only character 5 is used, and it hides or shows the whole firmware
            ' information group.
            If tramaConfLeer(33).Length > 0 Then
                Dim byte0 As String = IntegerToBinaryString(CInt(tramaConfLeer(33)))
                ' The boxes of block 250, from txttrnsInfoHW to txttrnsInfoFecha, have no mask of
                ' their own. Only this group box is switched.
                If CharAt(byte0, 5) = "0" Then
                    frmMain.gboxtrnsInfoFirmware.Visible = False
                Else
                    frmMain.gboxtrnsInfoFirmware.Visible = True
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows or hides the coordinator parameter fields and their labels in one pass, without
    ''' looking at any capability mask.
    ''' </summary>
    Private Sub HacerVisiblesParametros_TRNS(visible As Boolean)
        Try

            ' Each control and its label get the same value. The set of controls is largely the
            ' one that ProcesarTramaParametrosVisibles_TRNS governs through its masks, listed in
            ' roughly the same order.
            frmMain.txttrnsPIN.Visible = visible
            frmMain.lbltrnsPIN.Visible = visible
            frmMain.txttrnsPUK.Visible = visible
            frmMain.lbltrnsPUK.Visible = visible
            frmMain.cmbtrnsPuertoRadiomodem.Visible = visible
            frmMain.lbltrnsPuertoRadioModem.Visible = visible
            frmMain.txttrnsRadioModemInicial.Visible = visible
            frmMain.lbltrnsRadioModemInicial.Visible = visible
            frmMain.txttrnsRadioModemFinal.Visible = visible
            frmMain.lbltrnsRadioModemFinal.Visible = visible

            ' The radiomodem timing, synchronisation and Iridium port controls are grouped
            ' together here, although the mask routine spreads them over fields 5, 8 and 9.
            frmMain.txttrnsTimeoutRadioModem.Visible = visible
            frmMain.lbltrnsTimeoutRadioModem.Visible = visible
            frmMain.txttransDuracionSlotRadioModem.Visible = visible
            frmMain.lbltransDuracionSlotRadioModem.Visible = visible
            frmMain.txttransReintentosMensajesRModem.Visible = visible
            frmMain.lbltransReintentosMensajesRModem.Visible = visible
            frmMain.txttrnsFrecuenciaSincronizacionRModem.Visible = visible
            frmMain.lbltrnsFrecuenciaSincronizacionRModem.Visible = visible
            frmMain.cmbtrnsPuertoIridium.Visible = visible
            frmMain.lbltrnsPuertoIridium.Visible = visible
            frmMain.txttrnsFrecInterrogacionMMB02.Visible = visible
            frmMain.lbltrnsFrecInterrogacionMMB02.Visible = visible
            frmMain.chktrnsBandaGSMbit0.Visible = True
            frmMain.chktrnsBandaGSMbit3.Visible = True
            frmMain.chktrnsBandaGSMbit4.Visible = True
            frmMain.chktrnsBandaGSMbit5.Visible = True
            frmMain.chktrnsBandaGSMbit6.Visible = True
            frmMain.chktrnsBandaGSMbit7.Visible = True
            frmMain.gboxtrnsSeleccionBandagsm.Visible = visible
            ' The device group box and its six check boxes all take the argument, as they do with
            ' character 5 of field 5 in the mask routine.
            frmMain.gboxtrnsDispositivos.Visible = visible
            frmMain.chktrnsRadio.Visible = visible
            frmMain.chktrnsRadioModem.Visible = visible
            frmMain.chktrnsSMS.Visible = visible
            frmMain.chktrnsIridium.Visible = visible
            frmMain.chktrnsGPS.Visible = visible
            frmMain.chktrnsGPRS.Visible = visible
            frmMain.cmbtrnsSignoDesvio.Visible = visible
            ' lbltrnsDesvioHorario is written with each of the three offset controls. All three
            ' writes carry the same value, so the label simply ends equal to the argument.
            frmMain.lbltrnsDesvioHorario.Visible = visible
            frmMain.txttrnsDesvioHoras.Visible = visible
            frmMain.lbltrnsDesvioHorario.Visible = visible
            frmMain.txttrnsDesvioMinutos.Visible = visible
            frmMain.lbltrnsDesvioHorario.Visible = visible
            frmMain.cmbtrnsMesAdelanto.Visible = visible
            frmMain.lbltrnsMesAdelantoHora.Visible = visible
            frmMain.cmbtrnsMesAtraso.Visible = visible
            frmMain.lbltrnsMesAtrasoHora.Visible = visible
            frmMain.txttrnsPassBaliza.Visible = visible
            frmMain.lbltrnsPasswordBaliza.Visible = visible
            ' lbltrnsTipoGPRS is set here, but no mask in ProcesarTramaParametrosVisibles_TRNS
            ' touches it. It keeps whatever this routine last gave it.
            frmMain.lbltrnsTipoGPRS.Visible = visible
            frmMain.txttrnsMinutosOnGPS.Visible = visible
            frmMain.lbltrnsmaxOnGPS.Visible = visible
            frmMain.txttrnsMinutosOffGPS.Visible = visible
            frmMain.lbltrnsMinutosOFFgps.Visible = visible
            frmMain.txttrnsCantidadSatelites.Visible = visible
            frmMain.lbltrnsCantidadSatelites.Visible = visible
            frmMain.txttrnsCalidadMinimagps.Visible = visible
            frmMain.lbltrnsCalidadMinimagps.Visible = visible
            frmMain.txttrnsTiempoSleepRadio.Visible = visible
            frmMain.lbltrnsTiempoSleepRadio.Visible = visible
            frmMain.cmbtrnsPotenciaRadio.Visible = visible
            frmMain.lbltrnsPotenciaRadio.Visible = visible
            frmMain.lbltrnsModoAsociacion.Visible = visible
            frmMain.cmbtrnsModoAsociacion.Visible = visible
            frmMain.txttrnsIDRed.Visible = visible
            frmMain.lbltrnsIDRed.Visible = visible
            frmMain.cmbtrnsBaseDeTiempos.Visible = visible
            frmMain.lbltrnsBaseDeTiempos.Visible = visible
            frmMain.txttrnsDuracionSuperframe.Visible = visible
            frmMain.lbltrnsDuracionSuperframe.Visible = visible
            frmMain.cmbtrnsModoBajoConsumo.Visible = visible
            frmMain.lbltrnsmodobajoconsumo.Visible = visible
            frmMain.txttrnsReenvioMensajesRadio.Visible = visible
            frmMain.lbltrnsReenvioMensajesRadio.Visible = visible
            frmMain.txttrnsMinRefrEstadoBalizas.Visible = visible
            frmMain.lbltrnsMinutosrefrescoestado.Visible = visible
            frmMain.txttrnsMinBalizasInactiva.Visible = visible
            frmMain.lbltrnsMinBalizaInactiva.Visible = visible
            ' Both extraction group boxes and their fourteen check boxes take the argument,
            ' matching characters 3 and 2 of field 8 in the mask routine.
            frmMain.gboxtrnsExtraccionEthernet.Visible = visible
            frmMain.chktrnsEthernetGPRS.Visible = visible
            frmMain.chktrnsEthernetSMS.Visible = visible
            frmMain.chktrnsEthernetIridium.Visible = visible
            frmMain.chktrnsEthernetRS232A.Visible = visible
            frmMain.chktrnsEthernetRS232B.Visible = visible
            frmMain.chktrnsEthernetRS485A.Visible = visible
            frmMain.chktrnsEthernetRS485B.Visible = visible
            frmMain.gboxtrnsExtraccionTramasNMEA.Visible = visible
            frmMain.chktrnsNmeaGPRS.Visible = visible
            frmMain.chktrnsNmeaSMS.Visible = visible
            frmMain.chktrnsNmeaIridium.Visible = visible
            frmMain.chktrnsNmeaRS232A.Visible = visible
            frmMain.chktrnsNmeaRS232B.Visible = visible
            frmMain.chktrnsNmeaRS485A.Visible = visible
            frmMain.chktrnsNmeaRS485B.Visible = visible
            frmMain.txttrnsHorasResetRadio.Visible = visible
            frmMain.lbltrnsHorasResetRadio.Visible = visible
            frmMain.txttrnsClaveEthernet.Visible = visible
            frmMain.lbltrnsClaveEthernet.Visible = visible
            frmMain.lbltrnsDNS1.Visible = visible
            frmMain.txttrnsDNS1_1.Visible = visible
            frmMain.txttrnsDNS1_2.Visible = visible
            frmMain.txttrnsDNS1_3.Visible = visible
            frmMain.txttrnsDNS1_4.Visible = visible
            frmMain.lbltrnsDNS2.Visible = visible
            frmMain.txttrnsDNS2_1.Visible = visible
            frmMain.txttrnsDNS2_2.Visible = visible
            frmMain.txttrnsDNS2_3.Visible = visible
            frmMain.txttrnsDNS2_4.Visible = visible
            frmMain.txttrnsAPN.Visible = visible
            frmMain.lbltrnsAPN.Visible = visible
            frmMain.lbltrnsUsuarioGPRS.Visible = visible
            frmMain.txttrnsUsuarioGPRS.Visible = visible
            frmMain.txttrnsClaveGPRS.Visible = visible
            frmMain.lbltrnsClaveGPRS.Visible = visible
            frmMain.txttrnsDireccionGPRS.Visible = visible
            frmMain.lbltrnsDireccionGPRS.Visible = visible
            ' lbltrnsModoConexionGPRS is written with both cmbtrnsTipoGPRS and cmbtrnsModoGPRS.
            ' Both writes carry the same value, unlike the mask routine, where characters 3 and 0
            ' of field 28 can differ.
            frmMain.cmbtrnsTipoGPRS.Visible = visible
            frmMain.lbltrnsModoConexionGPRS.Visible = visible
            frmMain.txttrnsPuertoGPRS.Visible = visible
            frmMain.lbltrnsPuertoGPRS.Visible = visible
            frmMain.cmbtrnsModoGPRS.Visible = visible
            frmMain.lbltrnsModoConexionGPRS.Visible = visible
            frmMain.txttrnsMinutosSinGPRS.Visible = visible
            frmMain.lbltrnsMinutossinGPRS.Visible = visible
            ' gboxtrnsInfoFirmware is the only firmware control set here, as with character 5 of
            ' field 33.
            frmMain.gboxtrnsInfoFirmware.Visible = visible
            frmMain.rbntrnsAbiertoEntrada1.Visible = visible
            frmMain.rbntrnsAbiertoEntrada2.Visible = visible
            frmMain.rbntrnsCerradoEntrada1.Visible = visible
            frmMain.rbntrnsCerradoEntrada2.Visible = visible

            ' Only the input and output timer boxes are set here. Their lbltrnsTmp labels and
            ' seconds labels keep their state, whereas the mask routine switches them together
            ' with the boxes.
            frmMain.txttrnsTmpEntrada1.Visible = visible
            frmMain.txttrnsTmpEntrada2.Visible = visible
            frmMain.rbntrnsAbiertoSalida1.Visible = visible
            frmMain.rbntrnsAbiertoSalida2.Visible = visible
            frmMain.rbntrnsAbiertoSalida3.Visible = visible
            frmMain.rbntrnsCerradoSalida1.Visible = visible
            frmMain.rbntrnsCerradoSalida2.Visible = visible
            frmMain.rbntrnsCerradoSalida3.Visible = visible
            frmMain.txttrnsTmpSalida1.Visible = visible
            frmMain.txttrnsTmpSalida2.Visible = visible
            frmMain.txttrnsTmpSalida3.Visible = visible
            frmMain.txttrnsMaxSMSdia.Visible = visible
            frmMain.lbltrnsMaxSMSdia.Visible = visible
            frmMain.txttrnsMinResetIridium.Visible = visible
            frmMain.lbltrnsMinResetIridium.Visible = visible
            frmMain.lbltrnsMinResetIridiummin.Visible = visible
            frmMain.txttrnsMaxIridiumdia.Visible = visible
            frmMain.lbltrnsMaxIridiumdia.Visible = visible
            ' The ICM timeout, power, network ID and frequency controls close the list, in the
            ' same pairs that field 31 governs in the mask routine.
            frmMain.txttrnsTimeoutRespuestaBalizaICM.Visible = visible
            frmMain.lbltrnsTimeoutRespuestaBalizaICM.Visible = visible
            frmMain.cmbtrnsPotenciaRadiocraft.Visible = visible
            frmMain.lbltrnsPotenciaRadiocraft.Visible = visible
            frmMain.lbltrnsIDRedRadicraft.Visible = visible
            frmMain.txttrnsIDRedRadiocraft.Visible = visible
            frmMain.cmbtrsFrecuenciaRadiocraft.Visible = visible
            frmMain.lbltrsFrecuenciaRadiocraft.Visible = visible


        Catch ex As Exception

        End Try
    End Sub
End Module
