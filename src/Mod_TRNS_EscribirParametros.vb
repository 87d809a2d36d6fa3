''' <summary>
''' Turns the transceiver settings on frmMain's text boxes, checkboxes, combo boxes and two grids
''' into comma-separated "$MTUPC" text frames and hands each batch, with its command code, to
''' TRNS_Enviar_VectorTramasYProcesarRespuesta. Each "11" writer (general parameters in eight
''' frames, radio memory and radio calibration in four each) puts the code in the second field, a
''' start number in the third and a value count in the fourth; the third plus fourth field gives the
''' next frame's third field through most of a batch. TRNS_EscribirMemoriaTransceiver runs the form
''' check, sends the general parameters, then sends the "15" confirmation. Every "11" writer empties
''' LastTramaConfEscrituraTRNS just before handing off, and the confirmation empties
''' LastTramaConfActualizacionParametrosTRNS; the reset touches neither. Numbers wider than a field
''' are split into bytes, high byte first.
''' </summary>
Module Mod_TRNS_EscribirParametros
    Public Sub TRNS_EscribirMemoriaTransceiver()
        Try
            ' When ComprobarFormularioTRNS returns False, nothing is built or sent and no message
            ' is shown from here.
            If Not ComprobarFormularioTRNS() Then Exit Sub

            ' Errors here are reported inside the called routine and then passed on. So the
            ' confirmation below is not sent when building or sending these frames fails.
            TRNS_EscribirMemoriaTransceiver_ParametrosGenerales()
            ' The confirmation is a single "$MTUPC,15" frame with no values, sent only after the
            ' eight parameter frames have been handed off.
            TRNS_EnviarTramaConfirmacionActualizacionParametros()

        Catch ex As Exception
            ' An error from the parameter builder arrives here after that routine has already
            ' shown its own "649" message, so the user sees two messages for one failure.
            MsgBox("23 Error" & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Public Sub TRNS_EscribirMemoriaRadio()
        ' Without a connected port only a message is shown; no frame is built and
        ' LastTramaConfEscrituraTRNS keeps its old value.
        If PuertoConectado = False Then
            MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information)
            Exit Sub
        End If
        ' From here on a failing statement is skipped and execution goes on, so the frames are
        ' still sent even if reading a cell fails.
        On Error Resume Next
        Dim vTramas(3) As String
        ' The third field runs 7936, 7968, 8000, 8032, each step being the count 32, which is the
        ' 16 plus 16 cell values packed into each frame.
        vTramas(0) = vTramas(0) & "$MTUPC,11,7936,32,"
        'Valores predeterminados
        For i = 1 To 16
            ' Item takes column then row, so this reads columns 1 to 16 of row 0 and column 0 is
            ' never sent. A cell whose Value is Nothing adds an empty field, so the later values
            ' keep their positions.
            vTramas(0) = vTramas(0) & frmMain.dgvMemoriaRadioCoordinador.Item(i, 0).Value & ","
        Next
        'Intervalos de tierra seco
        For i = 1 To 16
            vTramas(0) = vTramas(0) & frmMain.dgvMemoriaRadioCoordinador.Item(i, 1).Value & ","
        Next
        ' Drops the comma left after the last value. The other three frames are trimmed the same
        ' way.
        vTramas(0) = vTramas(0).Substring(0, vTramas(0).Length - 1)

        'Estaciones de bajantes
        vTramas(1) = vTramas(1) & "$MTUPC,11,7968,32,"
        'Valores predeterminados
        For i = 1 To 16
            vTramas(1) = vTramas(1) & frmMain.dgvMemoriaRadioCoordinador.Item(i, 2).Value & ","
        Next
        'Tiempos de muestreo
        For i = 1 To 16
            vTramas(1) = vTramas(1) & frmMain.dgvMemoriaRadioCoordinador.Item(i, 3).Value & ","
        Next
        vTramas(1) = vTramas(1).Substring(0, vTramas(1).Length - 1)

        'Estaciones meteorológicas
        vTramas(2) = vTramas(2) & "$MTUPC,11,8000,32,"
        'Valores predeterminados
        For i = 1 To 16
            vTramas(2) = vTramas(2) & frmMain.dgvMemoriaRadioCoordinador.Item(i, 4).Value & ","
        Next
        'Tiempos de muestreo
        For i = 1 To 16
            vTramas(2) = vTramas(2) & frmMain.dgvMemoriaRadioCoordinador.Item(i, 5).Value & ","
        Next
        vTramas(2) = vTramas(2).Substring(0, vTramas(2).Length - 1)

        'Radares
        vTramas(3) = vTramas(3) & "$MTUPC,11,8032,32,"
        'Valores predeterminados
        For i = 1 To 16
            vTramas(3) = vTramas(3) & frmMain.dgvMemoriaRadioCoordinador.Item(i, 6).Value & ","
        Next
        'Tiempos de muestreo
        For i = 1 To 16
            vTramas(3) = vTramas(3) & frmMain.dgvMemoriaRadioCoordinador.Item(i, 7).Value & ","
        Next
        vTramas(3) = vTramas(3).Substring(0, vTramas(3).Length - 1)

        ' Every frame here uses the same code as the second argument, "11".
        LastTramaConfEscrituraTRNS = ""
        TRNS_Enviar_VectorTramasYProcesarRespuesta(vTramas, "11")

    End Sub

    Public Sub TRNS_EscribirCalibracionRadio()
        If PuertoConectado = False Then
            MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information)
            Exit Sub
        End If
        On Error Resume Next
        Dim vTramas(3) As String
        ' The start numbers continue the radio memory sequence: 8032 + 32 = 8064, then 8096, 8128
        ' and 8160.
        vTramas(0) = vTramas(0) & "$MTUPC,11,8064,32,"
        'Peraltes
        For i = 1 To 16
            vTramas(0) = vTramas(0) & frmMain.dgvCalibracionRadioCoordinador.Item(i, 0).Value & ","
        Next
        'Declinaciones
        For i = 1 To 16
            vTramas(0) = vTramas(0) & frmMain.dgvCalibracionRadioCoordinador.Item(i, 1).Value & ","
        Next
        vTramas(0) = vTramas(0).Substring(0, vTramas(0).Length - 1)

        'Longitudes de onda
        vTramas(1) = vTramas(1) & "$MTUPC,11,8096,32,"
        'para cada uno de los puntos
        For i = 1 To 16
            vTramas(1) = vTramas(1) & frmMain.dgvCalibracionRadioCoordinador.Item(i, 2).Value & ","
        Next
        For i = 1 To 16
            vTramas(1) = vTramas(1) & frmMain.dgvCalibracionRadioCoordinador.Item(i, 3).Value & ","
        Next
        vTramas(1) = vTramas(1).Substring(0, vTramas(1).Length - 1)

        'Longitudes de onda
        vTramas(2) = vTramas(2) & "$MTUPC,11,8128,32,"
        'para cada uno de los puntos
        For i = 1 To 16
            vTramas(2) = vTramas(2) & frmMain.dgvCalibracionRadioCoordinador.Item(i, 4).Value & ","
        Next
        'Para cada una de las estaciones
        For i = 1 To 16
            vTramas(2) = vTramas(2) & frmMain.dgvCalibracionRadioCoordinador.Item(i, 5).Value & ","
        Next
        vTramas(2) = vTramas(2).Substring(0, vTramas(2).Length - 1)

        'Dirección máxima de temperatura
        vTramas(3) = vTramas(3) & "$MTUPC,11,8160,4,"
        'Máximo bajantes, máximo radares, máximo meteorológicas
        For i = 1 To 4
            ' The last frame reads only columns 1 to 4 of row 6, which matches the count 4 in its
            ' header.
            vTramas(3) = vTramas(3) & frmMain.dgvCalibracionRadioCoordinador.Item(i, 6).Value & ","
        Next
        vTramas(3) = vTramas(3).Substring(0, vTramas(3).Length - 1)

        LastTramaConfEscrituraTRNS = ""
        TRNS_Enviar_VectorTramasYProcesarRespuesta(vTramas, "11")
    End Sub

    Private Sub TRNS_EscribirMemoriaTransceiver_ParametrosGenerales()
        Try

            ' Indexes 0 to 7 hold the eight frames. They are sent together, in index order, in one
            ' call at the end.
            Dim vTramas(7) As String
            Dim cadena As String = ""
            ' Both auxs and auxsEq are Strings, so "+" below joins text, and the integer byte
            ' values are converted to text on assignment.
            Dim auxs, auxsEq As String
            Dim auxi, auxiEq As Integer
            Dim Binario As String = ""
            Dim indice As Integer = 0

            ' The empty fields right after the header are sent blank, ahead of the PIN bytes. The
            ' values appended below fill the rest of the 36 announced.
            vTramas(0) = "$MTUPC,11,0,36,,,,,,,,,,,,,,,"
            'PIN-PUK
            If frmMain.txttrnsPIN.TextLength > 0 Then

                ' The text is converted to Integer implicitly. Non-numeric text throws, which goes
                ' to the Catch at the end and aborts the whole write.
                auxi = frmMain.txttrnsPIN.Text
                ' Integer division gives the high byte and Mod gives the low byte. For example,
                ' PIN 1234 becomes 1234 \ 256 = 4 and 1234 Mod 256 = 210, sent as "4,210".
                auxs = auxi \ 256
                auxsEq = auxi Mod 256
                vTramas(0) = vTramas(0) + auxs + "," + auxsEq + ","
            Else
                ' An empty PIN still emits two fields, so every later value stays at its position.
                vTramas(0) = vTramas(0) + " , ,"
            End If
            If frmMain.txttrnsPUK.TextLength > 0 Then

                Dim auxl As Long
                Dim auxPUK1, auxPUK2, auxs1, auxs1Eq, auxs2, auxs2Eq As Integer

                ' The PUK is split into two 16-bit halves and each half into two bytes. For
                ' example, 12345678 gives halves 188 and 24910, sent as "0,188,97,78".
                auxl = frmMain.txttrnsPUK.Text
                auxPUK1 = auxl \ 65536
                auxPUK2 = auxl Mod 65536
                auxs1 = auxPUK1 \ 256
                auxs1Eq = auxPUK1 Mod 256
                auxs2 = auxPUK2 \ 256
                auxs2Eq = auxPUK2 Mod 256
                vTramas(0) = vTramas(0) & auxs1 & "," & auxs1Eq & "," & auxs2 & "," & auxs2Eq & ","
            Else
                ' An empty PUK emits four fields in place of the four bytes.
                vTramas(0) = vTramas(0) + ", , , ,"
            End If
            'Puerto radiomodem
            vTramas(0) = vTramas(0) & (frmMain.cmbtrnsPuertoRadiomodem.SelectedIndex + 1) & ","
            'nº radiomodem inicial
            vTramas(0) = vTramas(0) + frmMain.txttrnsRadioModemInicial.Text & ","
            'nº radiomodem final
            vTramas(0) = vTramas(0) + frmMain.txttrnsRadioModemFinal.Text & ","
            'Bandas GSM
            If frmMain.chktrnsBandaGSMbit0.Checked = True Then
                ' bit0 starts as the rightmost of three characters with two zeros to its left, and
                ' bit3 to bit7 are each added on the left. Counting from the right from zero, each
                ' checkbox therefore lands at the position its name gives.
                Binario = "001"
            Else
                Binario = "000"
            End If
            If frmMain.chktrnsBandaGSMbit3.Checked = True Then
                Binario = "1" & Binario
            Else
                Binario = "0" & Binario
            End If
            If frmMain.chktrnsBandaGSMbit4.Checked = True Then
                Binario = "1" & Binario
            Else
                Binario = "0" & Binario
            End If
            If frmMain.chktrnsBandaGSMbit5.Checked = True Then
                Binario = "1" & Binario
            Else
                Binario = "0" & Binario
            End If
            If frmMain.chktrnsBandaGSMbit6.Checked = True Then
                Binario = "1" & Binario
            Else
                Binario = "0" & Binario
            End If
            If frmMain.chktrnsBandaGSMbit7.Checked = True Then
                Binario = "1" & Binario
            Else
                Binario = "0" & Binario
            End If

            ' With every box checked the string is "11111001". Read as binary, that gives 249.
            auxi = BinaryStringToInteger(Binario)

            vTramas(0) = vTramas(0) & auxi & ","
            'Timeout radiomodem
            Binario = ConvertirDecimalEntero(frmMain.txttrnsTimeoutRadioModem.Text, 2, 1)
            ' Binario is only reused to hold the converted timeout text here.
            vTramas(0) = vTramas(0) + Binario & ","
            'Frec interrogacion MMB02
            vTramas(0) = vTramas(0) + frmMain.txttrnsFrecInterrogacionMMB02.Text & ","
            'MODO Y GPS
            If frmMain.chktrnsRadio.Checked Then Binario = "1" Else Binario = "0"
            ' Radio ends up rightmost, followed leftward by GPRS, GPS, RadioModem and SMS. The
            ' Iridium step below adds three characters, making eight in total with Iridium fifth
            ' from the right, counting from zero.
            If frmMain.chktrnsGPRS.Checked Then Binario = "1" + Binario Else Binario = "0" + Binario
            If frmMain.chktrnsGPS.Checked Then Binario = "1" + Binario Else Binario = "0" + Binario
            If frmMain.chktrnsRadioModem.Checked Then Binario = "1" + Binario Else Binario = "0" + Binario
            If frmMain.chktrnsSMS.Checked Then Binario = "1" + Binario Else Binario = "0" + Binario
            If frmMain.chktrnsIridium.Checked Then Binario = "001" + Binario Else Binario = "000" + Binario

            auxi = BinaryStringToInteger(Binario)
            vTramas(0) = vTramas(0) & auxi & ","

            'Duracion del slot del modo radiomodem
            vTramas(0) = vTramas(0) + ConvertirDecimalEntero(frmMain.txttransDuracionSlotRadioModem.Text, 2, 1) & ","
            'Reintentos envio mensajes radiomodem
            vTramas(0) = vTramas(0) + frmMain.txttransReintentosMensajesRModem.Text & ","
            'Desvio horario
            If frmMain.cmbtrnsSignoDesvio.SelectedItem.Equals("-") Then
                ' If no item is selected, SelectedItem is Nothing and this call throws, so the
                ' write stops in the Catch. Any selection other than "-" sends 0.
                vTramas(0) = vTramas(0) + "1" & ","
            Else
                vTramas(0) = vTramas(0) + "0" & ","
            End If
            vTramas(0) = vTramas(0) + frmMain.txttrnsDesvioHoras.Text & ","
            vTramas(0) = vTramas(0) + frmMain.txttrnsDesvioMinutos.Text & ","
            'Adelanto y atraso horario
            vTramas(0) = vTramas(0) & frmMain.cmbtrnsMesAdelanto.SelectedIndex & ","
            ' Both month combos are sent as zero-based indexes. The port and Iridium combos, by
            ' contrast, add 1.
            vTramas(0) = vTramas(0) & frmMain.cmbtrnsMesAtraso.SelectedIndex & ","
            'Pass baliza
            auxi = frmMain.txttrnsPassBaliza.Text
            ' This box has no empty-text branch, unlike the PIN. An empty or non-numeric value
            ' therefore throws and ends the write.
            auxs = auxi \ 256
            auxsEq = auxi Mod 256
            ' This is the last field of the frame, so no trailing comma is added.
            vTramas(0) = vTramas(0) + auxs + "," + auxsEq

            'Segunda trama
            'Minutos On Off de GPS
            vTramas(1) = "$MTUPC,11,36,44," + frmMain.txttrnsMinutosOnGPS.Text & ","
            ' The frame carries 12 single fields, then 2 and 2 byte fields, then Ethernet and
            ' NMEA, three more singles, the key length plus 14 key slots, and 8 DNS fields. That
            ' adds up to the 44 in the header.
            vTramas(1) = vTramas(1) + frmMain.txttrnsMinutosOffGPS.Text & ","
            'Cantidad satelites GPS
            vTramas(1) = vTramas(1) + frmMain.txttrnsCantidadSatelites.Text & ","
            'Calidad minima GPS
            vTramas(1) = vTramas(1) + frmMain.txttrnsCalidadMinimagps.Text & ","
            'Tiempo sleep radio
            vTramas(1) = vTramas(1) + frmMain.txttrnsTiempoSleepRadio.Text & ","
            'Potencia radio
            vTramas(1) = vTramas(1) + frmMain.cmbtrnsPotenciaRadio.SelectedIndex.ToString & ","
            'Modo Asociación
            vTramas(1) = vTramas(1) + frmMain.cmbtrnsModoAsociacion.SelectedIndex.ToString & ","
            'ID Red Radio
            vTramas(1) = vTramas(1) + frmMain.txttrnsIDRed.Text & ","
            'Base de tiempos modo transmision asociado
            vTramas(1) = vTramas(1) + (frmMain.cmbtrnsBaseDeTiempos.SelectedIndex + 3).ToString & ","
            'Duración superframe y modo de bajo consumo
            vTramas(1) = vTramas(1) + frmMain.txttrnsDuracionSuperframe.Text & ","
            ' Both this combo and the potencia and asociación combos send the raw zero-based
            ' SelectedIndex.
            vTramas(1) = vTramas(1) + frmMain.cmbtrnsModoBajoConsumo.SelectedIndex.ToString & ","
            vTramas(1) = vTramas(1) + frmMain.txttrnsReenvioMensajesRadio.Text & ","
            'Refresco de estado de todas las balizas
            If frmMain.txttrnsMinRefrEstadoBalizas.TextLength > 0 Then

                ' This value is split into high and low bytes like the PIN. An empty box sends two
                ' empty fields instead.
                auxi = frmMain.txttrnsMinRefrEstadoBalizas.Text
                auxs = auxi \ 256
                auxsEq = auxi Mod 256
                vTramas(1) = vTramas(1) + auxs + "," + auxsEq + ","
            Else
                vTramas(1) = vTramas(1) + ",,"
            End If
            'Minutos para desaparecer balizas
            If frmMain.txttrnsMinBalizasInactiva.Text.Length > 0 Then

                auxi = frmMain.txttrnsMinBalizasInactiva.Text
                auxs = auxi \ 256
                auxsEq = auxi Mod 256
                vTramas(1) = vTramas(1) + auxs + "," + auxsEq + ","
            Else
                vTramas(1) = vTramas(1) + ",,"
            End If

            'Ethernet
            If frmMain.chktrnsEthernetRS485A.Checked Then Binario = "1" Else Binario = "0"
            ' The RS485A box is rightmost, and each following box is added to its left. The
            ' "01"/"00" prefix for Iridium gives eight characters, with Iridium sixth from the
            ' right, counting from zero.
            If frmMain.chktrnsEthernetRS485B.Checked Then Binario = "1" + Binario Else Binario = "0" + Binario
            If frmMain.chktrnsEthernetRS232A.Checked Then Binario = "1" + Binario Else Binario = "0" + Binario
            If frmMain.chktrnsEthernetRS232B.Checked Then Binario = "1" + Binario Else Binario = "0" + Binario
            If frmMain.chktrnsEthernetGPRS.Checked Then Binario = "1" + Binario Else Binario = "0" + Binario
            If frmMain.chktrnsEthernetSMS.Checked Then Binario = "1" + Binario Else Binario = "0" + Binario
            If frmMain.chktrnsEthernetIridium.Checked Then Binario = "01" + Binario Else Binario = "00" + Binario
            auxi = BinaryStringToInteger(Binario)
            vTramas(1) = vTramas(1) & auxi & ","
            'NMEA
            If frmMain.chktrnsNmeaRS485A.Checked Then Binario = "1" Else Binario = "0"
            If frmMain.chktrnsNmeaRS485B.Checked Then Binario = "1" + Binario Else Binario = "0" + Binario
            If frmMain.chktrnsNmeaRS232A.Checked Then Binario = "1" + Binario Else Binario = "0" + Binario
            If frmMain.chktrnsNmeaRS232B.Checked Then Binario = "1" + Binario Else Binario = "0" + Binario
            If frmMain.chktrnsNmeaGPRS.Checked Then Binario = "1" + Binario Else Binario = "0" + Binario
            If frmMain.chktrnsNmeaSMS.Checked Then Binario = "1" + Binario Else Binario = "0" + Binario
            If frmMain.chktrnsNmeaIridium.Checked Then Binario = "01" + Binario Else Binario = "00" + Binario
            ' NMEA uses the same layout and prefix as the Ethernet field above.
            auxi = BinaryStringToInteger(Binario)
            vTramas(1) = vTramas(1) & auxi & ","
            'Horas para resetear modulo
            vTramas(1) = vTramas(1) + frmMain.txttrnsHorasResetRadio.Text & ","
            'Frecuencia de sincronización del radiomodem
            vTramas(1) = vTramas(1) + frmMain.txttrnsFrecuenciaSincronizacionRModem.Text & ","
            'Puerto iridium
            vTramas(1) = vTramas(1) + (frmMain.cmbtrnsPuertoIridium.SelectedIndex + 1).ToString & ","
            'Longitud y cadena de la clave ethernet
            cadena = ""
            ' Each character is sent as its character code followed by a comma.
            For indice = 1 To frmMain.txttrnsClaveEthernet.TextLength
                cadena = cadena + Asc(Mid(frmMain.txttrnsClaveEthernet.Text, indice, 1)).ToString + ","
            Next
            vTramas(1) = vTramas(1) & frmMain.txttrnsClaveEthernet.TextLength & "," & cadena
            ' The key is padded to 14 slots with empty fields. For example, "abc" gives
            ' "3,97,98,99," plus 11 commas. A key longer than 14 gets no padding.
            vTramas(1) = vTramas(1).PadRight(vTramas(1).Length + (14 - frmMain.txttrnsClaveEthernet.TextLength), ",")
            'DNS 1
            vTramas(1) = vTramas(1) + frmMain.txttrnsDNS1_1.Text + ","
            vTramas(1) = vTramas(1) + frmMain.txttrnsDNS1_2.Text + ","
            vTramas(1) = vTramas(1) + frmMain.txttrnsDNS1_3.Text + ","
            vTramas(1) = vTramas(1) + frmMain.txttrnsDNS1_4.Text + ","
            'DNS 2
            vTramas(1) = vTramas(1) + frmMain.txttrnsDNS2_1.Text + ","
            vTramas(1) = vTramas(1) + frmMain.txttrnsDNS2_2.Text + ","
            vTramas(1) = vTramas(1) + frmMain.txttrnsDNS2_3.Text + ","
            ' This is the last field of the second frame, so no trailing comma is added.
            vTramas(1) = vTramas(1) + frmMain.txttrnsDNS2_4.Text
            'Tercera trama
            'APN
            vTramas(2) = "$MTUPC,11,80,33,"
            ' The frame holds 1 length field plus 32 character slots, which is 33 values.
            cadena = ""
            For indice = 1 To frmMain.txttrnsAPN.TextLength
                cadena = cadena + Asc(Mid(frmMain.txttrnsAPN.Text, indice, 1)).ToString + ","
            Next
            vTramas(2) = vTramas(2) & frmMain.txttrnsAPN.TextLength & "," & cadena
            vTramas(2) = vTramas(2).PadRight(vTramas(2).Length + (32 - frmMain.txttrnsAPN.TextLength), ",")
            ' Removing the final comma makes the count exact. For example, "ab" gives "2,97,98"
            ' followed by 30 commas, which is 3 + 30 = 33 fields.
            vTramas(2) = vTramas(2).Remove(vTramas(2).Length - 1, 1)
            'Usuario GPRS
            vTramas(3) = "$MTUPC,11,113,33,"
            cadena = ""
            For indice = 1 To frmMain.txttrnsUsuarioGPRS.TextLength
                cadena = cadena + Asc(Mid(frmMain.txttrnsUsuarioGPRS.Text, indice, 1)).ToString + ","
            Next
            vTramas(3) = vTramas(3) & frmMain.txttrnsUsuarioGPRS.TextLength & "," & cadena
            vTramas(3) = vTramas(3).PadRight(vTramas(3).Length + (32 - frmMain.txttrnsUsuarioGPRS.TextLength), ",")
            vTramas(3) = vTramas(3).Remove(vTramas(3).Length - 1, 1)
            'Clave GPRS
            vTramas(4) = "$MTUPC,11,146,33,"
            cadena = ""
            For indice = 1 To frmMain.txttrnsClaveGPRS.TextLength
                cadena = cadena + Asc(Mid(frmMain.txttrnsClaveGPRS.Text, indice, 1)).ToString + ","
            Next
            vTramas(4) = vTramas(4) & frmMain.txttrnsClaveGPRS.TextLength & "," & cadena
            vTramas(4) = vTramas(4).PadRight(vTramas(4).Length + (32 - frmMain.txttrnsClaveGPRS.TextLength), ",")
            vTramas(4) = vTramas(4).Remove(vTramas(4).Length - 1, 1)
            'Direccion y puerto GPRS
            vTramas(5) = "$MTUPC,11,179,38,"
            cadena = ""
            For indice = 1 To frmMain.txttrnsDireccionGPRS.TextLength
                cadena = cadena + Asc(Mid(frmMain.txttrnsDireccionGPRS.Text, indice, 1)).ToString + ","
            Next
            vTramas(5) = vTramas(5) & frmMain.txttrnsDireccionGPRS.TextLength & "," & cadena
            ' No comma is removed here, because the padding commas also separate the 33 address
            ' slots from the tipo field that follows.
            vTramas(5) = vTramas(5).PadRight(vTramas(5).Length + (32 - frmMain.txttrnsDireccionGPRS.TextLength), ",")
            'Tipo y puerto GPRS
            vTramas(5) = vTramas(5) & frmMain.cmbtrnsTipoGPRS.SelectedIndex & ","
            ' The port is sent as two bytes. With an empty box it becomes two empty fields, so the
            ' frame keeps 33 + 1 + 2 + 1 + 1 = 38 values.
            If frmMain.txttrnsPuertoGPRS.TextLength > 0 Then

                auxi = frmMain.txttrnsPuertoGPRS.Text
                auxs = auxi \ 256
                auxsEq = auxi Mod 256
                vTramas(5) = vTramas(5) + auxs + "," + auxsEq + ","
            Else
                vTramas(5) = vTramas(5) + ",,"
            End If
            vTramas(5) = vTramas(5) & frmMain.cmbtrnsModoGPRS.SelectedIndex & ","
            vTramas(5) = vTramas(5) + frmMain.txttrnsMinutosSinGPRS.Text

            'Cuarta trama
            vTramas(6) = "$MTUPC,11,217,20,"
            'Estados entradas
            If frmMain.rbntrnsAbiertoEntrada1.Checked Then Binario = "0" Else Binario = "1"
            ' An "Abierto" option gives 0 and anything else gives 1. Entrada1 is rightmost and
            ' Entrada2 sits to its left, and six zeros pad the string to eight characters.
            If frmMain.rbntrnsAbiertoEntrada2.Checked Then Binario = "0" + Binario Else Binario = "1" + Binario
            Binario = "000000" + Binario
            auxi = BinaryStringToInteger(Binario)
            vTramas(6) = vTramas(6) & auxi & ","
            'Timeout de las entradas 1 y 2
            auxi = ConvertirDecimalEntero(frmMain.txttrnsTmpEntrada1.Text, 3, 1)
            auxs = auxi \ 256
            auxsEq = auxi Mod 256
            vTramas(6) = vTramas(6) + auxs + "," + auxsEq + ","
            auxi = ConvertirDecimalEntero(frmMain.txttrnsTmpEntrada2.Text, 3, 1)
            auxs = auxi \ 256
            auxsEq = auxi Mod 256
            vTramas(6) = vTramas(6) + auxs + "," + auxsEq + ","
            'Estados y timeout de las salidas
            If frmMain.rbntrnsAbiertoSalida1.Checked Then Binario = "0" Else Binario = "1"
            If frmMain.rbntrnsAbiertoSalida2.Checked Then Binario = "0" + Binario Else Binario = "1" + Binario
            If frmMain.rbntrnsAbiertoSalida3.Checked Then Binario = "0" + Binario Else Binario = "1" + Binario
            ' The three output states use the same 0/1 rule as the inputs, with Salida1 rightmost
            ' and five zeros on the left.
            Binario = "00000" + Binario
            auxi = BinaryStringToInteger(Binario)
            vTramas(6) = vTramas(6) & auxi & ","

            auxi = ConvertirDecimalEntero(frmMain.txttrnsTmpSalida1.Text, 3, 1)
            auxs = auxi \ 256
            auxsEq = auxi Mod 256
            vTramas(6) = vTramas(6) + auxs + "," + auxsEq + ","
            auxi = ConvertirDecimalEntero(frmMain.txttrnsTmpSalida2.Text, 3, 1)
            auxs = auxi \ 256
            auxsEq = auxi Mod 256
            vTramas(6) = vTramas(6) + auxs + "," + auxsEq + ","
            auxi = ConvertirDecimalEntero(frmMain.txttrnsTmpSalida3.Text, 3, 1)
            auxs = auxi \ 256
            auxsEq = auxi Mod 256
            vTramas(6) = vTramas(6) + auxs + "," + auxsEq + ","
            'Máximo de SMS por dia
            vTramas(6) = vTramas(6) + frmMain.txttrnsMaxSMSdia.Text & ","
            'Tiempo minimo entre resets iridium
            vTramas(6) = vTramas(6) + frmMain.txttrnsMinResetIridium.Text & ","
            'Máximo intentos envío iridium
            vTramas(6) = vTramas(6) + frmMain.txttrnsMaxIridiumdia.Text & ","
            'Potencia Radiocraft
            vTramas(6) = vTramas(6) + (frmMain.cmbtrnsPotenciaRadiocraft.SelectedIndex + 1).ToString & ","
            'Timeout respuesta baliza Radiocraft
            auxi = ConvertirDecimalEntero(frmMain.txttrnsTimeoutRespuestaBalizaICM.Text, 2, 2)
            ' This timeout is converted with different arguments from the input and output
            ' timeouts, but it is split into bytes the same way.
            auxs = auxi \ 256
            auxsEq = auxi Mod 256
            vTramas(6) = vTramas(6) + auxs + "," + auxsEq + ","
            'ID Red Radio
            vTramas(6) = vTramas(6) + frmMain.txttrnsIDRedRadiocraft.Text & ","
            'Frecuencia radiocraft
            vTramas(6) = vTramas(6) + frmMain.cmbtrsFrecuenciaRadiocraft.SelectedIndex.ToString

            'Quinta Trama
            vTramas(7) = "$MTUPC,11,256,30,"
            ' The frame holds two numbers, each a length plus 14 character slots, so 2 × 15 = 30
            ' values.
            cadena = ""
            For indice = 1 To frmMain.txttrnsTelfCContro1.TextLength
                cadena = cadena + Asc(Mid(frmMain.txttrnsTelfCContro1.Text, indice, 1)).ToString + ","
            Next
            vTramas(7) = vTramas(7) & frmMain.txttrnsTelfCContro1.TextLength & "," & cadena
            vTramas(7) = vTramas(7).PadRight(vTramas(7).Length + (14 - frmMain.txttrnsTelfCContro1.TextLength), ",")
            cadena = ""
            For indice = 1 To frmMain.txttrnsTelfCContro2.TextLength
                cadena = cadena + Asc(Mid(frmMain.txttrnsTelfCContro2.Text, indice, 1)).ToString + ","
            Next
            vTramas(7) = vTramas(7) & frmMain.txttrnsTelfCContro2.TextLength & "," & cadena
            vTramas(7) = vTramas(7).PadRight(vTramas(7).Length + (14 - frmMain.txttrnsTelfCContro2.TextLength), ",")
            ' The final comma after the second number's padding is removed so that the field count
            ' stays at 30.
            vTramas(7) = vTramas(7).Remove(vTramas(7).Length - 1, 1)

            ' All eight frames are sent with command code "11".
            LastTramaConfEscrituraTRNS = ""
            TRNS_Enviar_VectorTramasYProcesarRespuesta(vTramas, "11")
        Catch ex As Exception
            MsgBox("649 Error:" + Err.Description, MsgBoxStyle.Critical)
            ' After showing its own message, the Catch rethrows the error. This sends it to the
            ' caller's Catch, so the confirmation frame is skipped.
            Throw
        End Try

    End Sub

    Private Sub TRNS_EnviarTramaConfirmacionActualizacionParametros()
        Dim vTramas(0) As String
        ' Unlike the "11" frames, this frame has only the prefix and code, with no start number,
        ' count or values.
        vTramas(0) = "$MTUPC,15"
        LastTramaConfActualizacionParametrosTRNS = ""
        TRNS_Enviar_VectorTramasYProcesarRespuesta(vTramas, "15")
    End Sub

    Public Sub TRNS_ResetCoordinador()
        Dim vTramas(0) As String
        vTramas(0) = "$MTUPC,19"
        ' This routine does not check PuertoConectado itself and clears neither confirmation
        ' variable before the send.
        TRNS_Enviar_VectorTramasYProcesarRespuesta(vTramas, "19")
    End Sub


End Module
