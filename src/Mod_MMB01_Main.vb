''' <summary>
''' Requests the status of a beacon or of its coordinator over the connected port, waits for the
''' matching reply and shows its fields on the main form. A request builds one "$MTUPC" frame and
''' hands it to the send loop. The loop sends each frame, retries on timeout, and on every pass asks
''' the reply checker whether the shared stored reply answers it. On a match the checker passes that
''' reply to the parser, which fills either the record-37 or the record-40 panel, and then empties
''' the stored reply. The loop's wait also depends on shared flags for abort, busy, timeout and
''' nonexistent beacon, which the helper reads and resets.
''' </summary>
Module Mod_MMB01_Main

    ''' <summary>
    ''' Parses a comma-separated status reply and writes its fields straight into frmMain controls.
    ''' The field positions are fixed, and their meaning depends on the record code in field 7.
    ''' </summary>
    Public Sub MMB01_ProcesarEstadoBaliza(Trama As String)
        Try


            ' Every field from index 2 to 29 is read by position, so a reply with fewer fields
            ' raises an exception part way through; controls written before that point keep their
            ' new values.
            Dim Valores() As String = Trama.Split(",")

            ' The record code is compared as exact text, so "37" and "40" each select their own
            ' panel and any other code leaves the form untouched.
            If Valores(7) = "37" Then

                ' Both record types add the same "name  -  number" key to the shared combo, and
                ' the Contains check keeps a beacon listed only once however many replies arrive.
                Dim Idx As String = Valores(2) + "  -  " + Valores(3)
                If Not frmMain.cmbEstadoRegistroMMB01.Items.Contains(Idx) Then
                    frmMain.cmbEstadoRegistroMMB01.Items.Add(Idx)
                End If

                frmMain.txtEstadoMMB01Nombre.Text = Valores(2)
                frmMain.txtEstadoMMB01Numero.Text = Valores(3)

                ' A six-character date is split into pairs, for example "123456" becomes
                ' "12/34/56"; any other length is shown unchanged.
                If Valores(4).Length = 6 Then
                    frmMain.txtMMB01EstadoFecha.Text = Valores(4).Substring(0, 2) + "/" + Valores(4).Substring(2, 2) + "/" + Valores(4).Substring(4)
                Else
                    frmMain.txtMMB01EstadoFecha.Text = Valores(4)
                End If
                ' A six-character time is split the same way, for example "123456" becomes
                ' "12:34:56".
                If Valores(5).Length = 6 Then
                    frmMain.txtMMB01EstadoHora.Text = Valores(5).Substring(0, 2) + ":" + Valores(5).Substring(2, 2) + ":" + Valores(5).Substring(4)
                Else
                    frmMain.txtMMB01EstadoHora.Text = Valores(5)
                End If

                'id_no_recibo - bit 0 
                If CInt(Valores(6)) = 0 Then
                    ' Zero in field 6 shows the activated picture and any other number the
                    ' deactivated one; text that is not a number makes CInt throw and ends the
                    ' parse.
                    frmMain.pboxMMB01EstadoComunicaciones.Image = frmMain.picActivado.Image
                Else
                    frmMain.pboxMMB01EstadoComunicaciones.Image = frmMain.picDesactivado.Image
                End If

                'numEstación 4 bits-> 8 a 11
                frmMain.txtMMB01EstadonumEstacion.Text = Valores(8)

                ' Left zero padding restores a leading digit that a numeric value drops, so
                ' "123456789" becomes "0123456789".
                If Valores(9).Length < 10 Then Valores(9) = Valores(9).PadLeft(10, "0")
                ' The first two pairs are swapped, so "0123456789" is shown as "23/01/45 67:89";
                ' characters after the tenth are ignored.
                frmMain.txtMMB01EstadoFechaUTC.Text = Valores(9).Substring(2, 2) + "/" + Valores(9).Substring(0, 2) + "/" + Valores(9).Substring(4, 2) + " " + Valores(9).Substring(6, 2) + ":" + Valores(9).Substring(8, 2)

                Dim Latitud As Long = 0
                Dim Longitud As Long = 0
                ' 181 marks a missing longitude. Otherwise the value is divided by 600000 and
                ' rounded to 5 decimals, and its sign picks W or E, so -2220000 shows "-3.7º W"
                ' and keeps the minus sign.
                If CDbl(Valores(10)) = 181 Then
                    frmMain.txtMMB01EstadoLongitud.Text = "N.D."
                Else
                    Longitud = CLng(Valores(10))
                    frmMain.txtMMB01EstadoLongitud.Text = Math.Round(Longitud / 600000, 5) & IIf(Longitud < 0, "º W", "º E")
                End If
                ' 91 marks a missing latitude and is handled the same way, with the sign choosing
                ' S or N.
                If CDbl(Valores(11)) = 91 Then
                    frmMain.txtMMB01EstadoLatitud.Text = "N.D."
                Else
                    Latitud = CLng(Valores(11))
                    frmMain.txtMMB01EstadoLatitud.Text = Math.Round(Latitud / 600000, 5) & IIf(Latitud < 0, "º S", "º N")
                End If
                frmMain.txtMMB01EstadoSatelites.Text = Valores(12)

                'q_gps - 2 bytes X10 (isDM!)
                If IsNumeric(Valores(13)) Then
                    ' The quality value arrives in tenths, so "123" is shown as 12.3; text that is
                    ' not a number is shown as received.
                    frmMain.txtMMB01EstadoQGPS.Text = Math.Round(CDec(Valores(13)) / 10, 2)
                Else
                    frmMain.txtMMB01EstadoQGPS.Text = Valores(13)
                End If

                'distancia al otro equipo
                frmMain.txtMMB01EstadoDistancia.Text = Valores(14) & " m."

                'num_pareja_mb_t - 1 byte
                frmMain.txtMMB01EstadoNumPareja.Text = Valores(15)
                ' The text is compared with the number 0, so "0" gives Principal and any other
                ' number gives Secundaria.
                If Valores(16) = 0 Then
                    frmMain.txtMMB01EstadoMiembro.Text = "Principal"
                Else
                    frmMain.txtMMB01EstadoMiembro.Text = "Secundaria"
                End If
                frmMain.txtMMB01EstadoIDmodbus.Text = Valores(17)


                If IsNumeric(Valores(18)) Then
                    ' Voltages arrive in hundredths, so "1250" is shown as 12.5 V; the decimal
                    ' separator follows the current culture.
                    frmMain.txtMMB01EstadoVbat.Text = Math.Round(CDec(Valores(18)) / 100, 2) & " V"
                Else
                    frmMain.txtMMB01EstadoVbat.Text = Valores(18)
                End If

                'v_utemp_bat - 2 bytes X100
                If IsNumeric(Valores(19)) Then
                    ' Same hundredths scaling as the battery voltage.
                    frmMain.txtMMB01EstadoAnal1.Text = Math.Round(CDec(Valores(19)) / 100, 2) & " V"
                Else
                    frmMain.txtMMB01EstadoAnal1.Text = Valores(19)
                End If

                'v_utemp2_bat - 2 bytes X100
                If IsNumeric(Valores(20)) Then
                    ' Same hundredths scaling as the battery voltage.
                    frmMain.txtMMB01EstadoAnal2.Text = Math.Round(CDec(Valores(20)) / 100, 2) & " V"
                Else
                    frmMain.txtMMB01EstadoAnal2.Text = Valores(20)
                End If


                '1 byte de entradas 8 bits ->
                If IsNumeric(Valores(21)) Then
                    ' The byte is written as 8 binary digits and reversed, so index n holds bit n;
                    ' for example 5 gives "00000101", reversed "10100000", which lights inputs 1
                    ' and 3. A value over 255 makes CByte throw.
                    Dim Entradas As String = StrReverse(Convert.ToString(CByte(Valores(21)), 2).PadLeft(8, "0"))
                    ' All four icons are reset to grey before the bits are applied, so an input
                    ' cleared since the last reply does not stay green. When the field is not
                    ' numeric, the icons keep their previous images.
                    frmMain.pboxMMB01EstadoEntrada1.Image = frmMain.pboxIconoGris.Image
                    frmMain.pboxMMB01EstadoEntrada2.Image = frmMain.pboxIconoGris.Image
                    frmMain.pboxMMB01EstadoEntrada3.Image = frmMain.pboxIconoGris.Image
                    frmMain.pboxMMB01EstadoEntrada4.Image = frmMain.pboxIconoGris.Image

                    If Entradas(0) = "1" Then frmMain.pboxMMB01EstadoEntrada1.Image = frmMain.pboxIconoVerde.Image
                    If Entradas(1) = "1" Then frmMain.pboxMMB01EstadoEntrada2.Image = frmMain.pboxIconoVerde.Image
                    If Entradas(2) = "1" Then frmMain.pboxMMB01EstadoEntrada3.Image = frmMain.pboxIconoVerde.Image
                    If Entradas(3) = "1" Then frmMain.pboxMMB01EstadoEntrada4.Image = frmMain.pboxIconoVerde.Image
                End If

                'salidas_modBUS - 8 bits
                '1 byte de salidas 8 bits ->
                If IsNumeric(Valores(22)) Then
                    ' Output bits are decoded the same way as the inputs, with bit 0 driving
                    ' output 1.
                    Dim Salidas As String = StrReverse(Convert.ToString(CByte(Valores(22)), 2).PadLeft(8, "0"))
                    frmMain.pboxMMB01EstadoSalida1.Image = frmMain.pboxIconoGris.Image
                    frmMain.pboxMMB01EstadoSalida2.Image = frmMain.pboxIconoGris.Image
                    frmMain.pboxMMB01EstadoSalida3.Image = frmMain.pboxIconoGris.Image
                    frmMain.pboxMMB01EstadoSalida4.Image = frmMain.pboxIconoGris.Image

                    If Salidas(0) = "1" Then frmMain.pboxMMB01EstadoSalida1.Image = frmMain.pboxIconoVerde.Image
                    If Salidas(1) = "1" Then frmMain.pboxMMB01EstadoSalida2.Image = frmMain.pboxIconoVerde.Image
                    If Salidas(2) = "1" Then frmMain.pboxMMB01EstadoSalida3.Image = frmMain.pboxIconoVerde.Image
                    If Salidas(3) = "1" Then frmMain.pboxMMB01EstadoSalida4.Image = frmMain.pboxIconoVerde.Image
                End If

                '#########################################
                '#########################################
                If IsNumeric(Valores(23)) Then
                    'alarmas_estados_MMB 16 byte 
                    Dim Alarmas As String = StrReverse(Convert.ToString(CInt(Valores(23)), 2).PadLeft(16, "0"))
                    ' 0 - errores_eprom
                    If Alarmas(0) = "0" Then frmMain.pboxMMB01EstadoAlarma0.Image = frmMain.pboxIconoVerde.Image Else frmMain.pboxMMB01EstadoAlarma0.Image = frmMain.pboxIconoRojo.Image
                    '1 - errores_ram
                    If Alarmas(1) = "0" Then frmMain.pboxMMB01EstadoAlarma1.Image = frmMain.pboxIconoVerde.Image Else frmMain.pboxMMB01EstadoAlarma1.Image = frmMain.pboxIconoRojo.Image
                    '2 - v_20_RS_485 ¿?
                    If Alarmas(2) = "0" Then frmMain.pboxMMB01EstadoAlarma2.Image = frmMain.pboxIconoVerde.Image Else frmMain.pboxMMB01EstadoAlarma2.Image = frmMain.pboxIconoRojo.Image
                    '3 - srb_n_baliza_en_mb
                    If Alarmas(3) = "0" Then frmMain.pboxMMB01EstadoAlarma3.Image = frmMain.pboxIconoVerde.Image Else frmMain.pboxMMB01EstadoAlarma3.Image = frmMain.pboxIconoRojo.Image
                    '4 - srb_n_baliza_en_mb
                    If Alarmas(4) = "0" Then frmMain.pboxMMB01EstadoAlarma4.Image = frmMain.pboxIconoVerde.Image Else frmMain.pboxMMB01EstadoAlarma4.Image = frmMain.pboxIconoRojo.Image
                    '5 - v_bat_baliza_minima
                    If Alarmas(5) = "0" Then frmMain.pboxMMB01EstadoAlarma5.Image = frmMain.pboxIconoVerde.Image Else frmMain.pboxMMB01EstadoAlarma5.Image = frmMain.pboxIconoRojo.Image
                    '6 - v_bat_baliza_minima
                    If Alarmas(6) = "0" Then frmMain.pboxMMB01EstadoAlarma6.Image = frmMain.pboxIconoVerde.Image Else frmMain.pboxMMB01EstadoAlarma6.Image = frmMain.pboxIconoRojo.Image
                    '7 - v_bat_baliza_minima
                    If Alarmas(7) = "0" Then frmMain.pboxMMB01EstadoAlarma7.Image = frmMain.pboxIconoVerde.Image Else frmMain.pboxMMB01EstadoAlarma7.Image = frmMain.pboxIconoRojo.Image
                    '8 - v_bat_baliza_minima
                    If Alarmas(8) = "0" Then frmMain.pboxMMB01EstadoAlarma8.Image = frmMain.pboxIconoVerde.Image Else frmMain.pboxMMB01EstadoAlarma8.Image = frmMain.pboxIconoRojo.Image
                    '9 - luz_baliza_programada ¿?
                    If Alarmas(9) = "0" Then frmMain.pboxMMB01EstadoAlarma9.Image = frmMain.pboxIconoVerde.Image Else frmMain.pboxMMB01EstadoAlarma9.Image = frmMain.pboxIconoRojo.Image

                Else
                    ' This branch runs when the alarm word is not numeric and greys all ten
                    ' indicators. In the numeric branch the word is padded to 16 bits and
                    ' reversed, and bits 0 to 9 each show green when clear and red when set.
                    frmMain.pboxMMB01EstadoAlarma0.Image = frmMain.pboxIconoGris.Image
                    frmMain.pboxMMB01EstadoAlarma1.Image = frmMain.pboxIconoGris.Image
                    frmMain.pboxMMB01EstadoAlarma2.Image = frmMain.pboxIconoGris.Image
                    frmMain.pboxMMB01EstadoAlarma3.Image = frmMain.pboxIconoGris.Image
                    frmMain.pboxMMB01EstadoAlarma4.Image = frmMain.pboxIconoGris.Image
                    frmMain.pboxMMB01EstadoAlarma5.Image = frmMain.pboxIconoGris.Image
                    frmMain.pboxMMB01EstadoAlarma6.Image = frmMain.pboxIconoGris.Image
                    frmMain.pboxMMB01EstadoAlarma7.Image = frmMain.pboxIconoGris.Image
                    frmMain.pboxMMB01EstadoAlarma8.Image = frmMain.pboxIconoGris.Image
                    frmMain.pboxMMB01EstadoAlarma9.Image = frmMain.pboxIconoGris.Image
                End If
                '################################
                '################################

                'pauta_sincronismo - 2 bytes X100
                frmMain.txtMMB01EstadoPautaSincro.Text = Math.Round(CDec(Valores(24)) / 100, 2)


                'num_balizas_detectadas - 1 byte
                frmMain.txtMMB01EstadoCantidadEquipos.Text = Valores(25)


                'VARIOS______________________________________
                Dim RSSI_MB = Valores(26)
                ' Only the radio RSSI is displayed in this layout.
                frmMain.txtMMB01EstadoRSSIradio.Text = Valores(27)


                'telemando_recibido - 1 byte
                If Valores(28) = 0 Then
                    ' Field 28 is compared with 0 as a number; zero shows "Ninguno" and any other
                    ' value is shown as received.
                    frmMain.txtMMB01EstadoTelemando.Text = "Ninguno"
                Else
                    frmMain.txtMMB01EstadoTelemando.Text = Valores(28)
                End If


                'byte sobre el resultado del último SBD 
                If IsNumeric(Valores(29)) Then
                    ' The SBD result byte is reversed like the other bit fields, so index 0 is bit
                    ' 0.
                    Dim resSBD As String = StrReverse(Convert.ToString(CInt(Valores(29)), 2).PadLeft(8, "0"))

                    'bit 0 : SI_envio, si sea SBD o mensaje Iridium
                    If resSBD(0) = "1" Then
                        ' Bit 0 set shows the activated picture and clear shows the deactivated
                        ' one.
                        frmMain.pboxMMB01EstadoResultadoSBD.Image = frmMain.picActivado.Image
                    Else
                        frmMain.pboxMMB01EstadoResultadoSBD.Image = frmMain.picDesactivado.Image
                    End If
                    'bits del 1 al 2 tipo del contenido SBD esto es, si STATUS o CONTROL
                    Select Case Mid(resSBD, 2, 2)
                        ' Mid is 1-based, so it takes bit 1 followed by bit 2. Value 4 gives
                        ' "00100000" and reads "01", shown as Telemando; value 2 reads "10", shown
                        ' as Reservado.
                        Case "00"
                            frmMain.txtMMB01EstadoTipoSBD.Text = "Status"
                        Case "01"
                            frmMain.txtMMB01EstadoTipoSBD.Text = "Telemando"
                        Case "10"
                            'para el futuro
                            frmMain.txtMMB01EstadoTipoSBD.Text = "Reservado"
                        Case "11"
                            '		//reservado
                            frmMain.txtMMB01EstadoTipoSBD.Text = "Desconocido"
                        Case Else
                            frmMain.txtMMB01EstadoTipoSBD.Text = "Desconocido"
                    End Select

                Else
                    ' A reply without a numeric SBD byte shows an unknown type and the deactivated
                    ' picture.
                    frmMain.txtMMB01EstadoTipoSBD.Text = "Desconocido"
                    frmMain.pboxMMB01EstadoResultadoSBD.Image = frmMain.picDesactivado.Image
                End If

            ElseIf Valores(7) = "40" Then 'De la de cabecera y varios estados más.
                ' Record 40 uses the same combo key format as record 37, so both kinds of reply
                ' share one list.
                Dim Idx As String = Valores(2) + "  -  " + Valores(3)
                If Not frmMain.cmbEstadoRegistroMMB01.Items.Contains(Idx) Then
                    frmMain.cmbEstadoRegistroMMB01.Items.Add(Idx)
                End If

                ' This record fills the separate Estado12 controls, with the same field positions
                ' as record 37 up to field 18.
                frmMain.txtMMB01Estado12Nombre.Text = Valores(2)
                frmMain.txtMMB01Estado12Numero.Text = Valores(3)

                If Valores(4).Length = 6 Then
                    frmMain.txtMMB01Estado12Fecha.Text = Valores(4).Substring(0, 2) + "/" + Valores(4).Substring(2, 2) + "/" + Valores(4).Substring(4)
                Else
                    frmMain.txtMMB01Estado12Fecha.Text = Valores(4)
                End If
                If Valores(5).Length = 6 Then
                    frmMain.txtMMB01Estado12Hora.Text = Valores(5).Substring(0, 2) + ":" + Valores(5).Substring(2, 2) + ":" + Valores(5).Substring(4)
                Else
                    frmMain.txtMMB01Estado12Hora.Text = Valores(5)
                End If
                'id_no_recibo
                '//bit 0 
                If CInt(Valores(6)) = 0 Then
                    frmMain.pboxMMB01Estado12Comunicaciones.Image = frmMain.picActivado.Image
                Else
                    frmMain.pboxMMB01Estado12Comunicaciones.Image = frmMain.picDesactivado.Image
                End If
                frmMain.txtMMB01Estado12numEstacion.Text = Valores(8)
                ' Same ten-digit padding and pair swap as in record 37.
                If Valores(9).Length < 10 Then Valores(9) = Valores(9).PadLeft(10, "0")
                frmMain.txtMMB01Estado12FechaUTC.Text = Valores(9).Substring(2, 2) + "/" + Valores(9).Substring(0, 2) + "/" + Valores(9).Substring(4, 2) + " " + Valores(9).Substring(6, 2) + ":" + Valores(9).Substring(8, 2)
                Dim Latitud As Long = 0
                Dim Longitud As Long = 0
                ' Same 181 and 91 sentinels and the same 600000 scaling as in record 37.
                If CDbl(Valores(10)) = 181 Then
                    frmMain.txtMMB01Estado12Longitud.Text = "N.D."
                Else
                    Longitud = CLng(Valores(10))
                    frmMain.txtMMB01Estado12Longitud.Text = Math.Round(Longitud / 600000, 5) & IIf(Longitud < 0, "º W", "º E")
                End If
                If CDbl(Valores(11)) = 91 Then
                    frmMain.txtMMB01Estado12Latitud.Text = "N.D."
                Else
                    Latitud = CLng(Valores(11))
                    frmMain.txtMMB01Estado12Latitud.Text = Math.Round(Latitud / 600000, 5) & IIf(Latitud < 0, "º S", "º N")
                End If

                frmMain.txtMMB01Estado12Satelites.Text = Valores(12)
                'q_gps - 2 bytes X10 (isDM!)
                If IsNumeric(Valores(13)) Then
                    ' Same tenths scaling as record 37.
                    frmMain.txtMMB01Estado12QGPS.Text = Math.Round(CDec(Valores(13)) / 10, 2)
                Else
                    frmMain.txtMMB01Estado12QGPS.Text = Valores(13)
                End If
                frmMain.txtMMB01Estado12Distancia.Text = Valores(14) & " m."
                frmMain.txtMMB01Estado12NumPareja.Text = Valores(15)
                ' Same numeric comparison with zero as record 37.
                If Valores(16) = 0 Then
                    frmMain.txtMMB01Estado12Miembro.Text = "Principal"
                Else
                    frmMain.txtMMB01Estado12Miembro.Text = "Secundaria"
                End If
                frmMain.txtMMB01Estado12IDmodbus.Text = Valores(17)
                'v_utemp_bat - 2 bytes X100
                If IsNumeric(Valores(18)) Then
                    ' Hundredths scaling, so "1250" is shown as 12.5 V.
                    frmMain.txtMMB01Estado12Vbat.Text = Math.Round(CDec(Valores(18)) / 100, 2) & " V"
                Else
                    frmMain.txtMMB01Estado12Vbat.Text = Valores(18)
                End If

                If IsNumeric(Valores(19)) Then
                    ' In this record field 19 is shown as a current in amperes, again in
                    ' hundredths.
                    frmMain.txtMMB01Estado12CorrienteLeds.Text = Math.Round(CDec(Valores(19)) / 100, 2) & " A"
                Else
                    frmMain.txtMMB01Estado12CorrienteLeds.Text = Valores(19)
                End If

                '   'temperatura_baliza - 1 byte
                frmMain.txtMMB01Estado12Temperatura.Text = Valores(20) & " ºC"

                ' Instantaneous and accumulated currents both arrive in hundredths, and text that
                ' is not a number is shown as received.
                If IsNumeric(Valores(21)) Then frmMain.txtMMB01Estado12CorrienteInstantanea.Text = Math.Round(CDec(Valores(21)) / 100, 2) & " A" Else frmMain.txtMMB01Estado12CorrienteInstantanea.Text = Valores(21)
                If IsNumeric(Valores(22)) Then frmMain.txtMMB01Estado12CorrienteAcumulada.Text = Math.Round(CDec(Valores(22)) / 100, 2) & " A" Else frmMain.txtMMB01Estado12CorrienteAcumulada.Text = Valores(22)
                ' There is no numeric check here, so text that is not a number makes CDec throw
                ' and the alarm, state and SBD fields of this reply stay unchanged; "150" is shown
                ' as 1.5.
                frmMain.txtMMB01Estado12RitmoDestello.Text = Math.Round(CDec(Valores(23)) / 100, 2)
                '#########################################
                '#########################################
                If IsNumeric(Valores(24)) Then
                    'alarmas_estados_MMB 16 byte 
                    Dim Alarmas As String = StrReverse(Convert.ToString(CInt(Valores(24)), 2).PadLeft(8, "0"))

                    ' 0 - errores_eprom
                    If Alarmas(0) = "0" Then frmMain.pboxMMB01Estado12Alarma0.Image = frmMain.pboxIconoVerde.Image Else frmMain.pboxMMB01Estado12Alarma0.Image = frmMain.pboxIconoRojo.Image
                    '1 - errores_ram
                    If Alarmas(1) = "0" Then frmMain.pboxMMB01Estado12Alarma1.Image = frmMain.pboxIconoVerde.Image Else frmMain.pboxMMB01Estado12Alarma1.Image = frmMain.pboxIconoRojo.Image
                    '2 - v_20_RS_485 ¿?
                    If Alarmas(2) = "0" Then frmMain.pboxMMB01Estado12Alarma2.Image = frmMain.pboxIconoVerde.Image Else frmMain.pboxMMB01Estado12Alarma2.Image = frmMain.pboxIconoRojo.Image
                    '3 - srb_n_baliza_en_mb
                    If Alarmas(3) = "0" Then frmMain.pboxMMB01Estado12Alarma3.Image = frmMain.pboxIconoVerde.Image Else frmMain.pboxMMB01Estado12Alarma3.Image = frmMain.pboxIconoRojo.Image
                    '4 - srb_n_baliza_en_mb
                    If Alarmas(4) = "0" Then frmMain.pboxMMB01Estado12Alarma4.Image = frmMain.pboxIconoVerde.Image Else frmMain.pboxMMB01Estado12Alarma4.Image = frmMain.pboxIconoRojo.Image
                    '5 - v_bat_baliza_minima
                    If Alarmas(5) = "0" Then frmMain.pboxMMB01Estado12Alarma5.Image = frmMain.pboxIconoVerde.Image Else frmMain.pboxMMB01Estado12Alarma5.Image = frmMain.pboxIconoRojo.Image
                    '6 - v_bat_baliza_minima
                    If Alarmas(6) = "0" Then frmMain.pboxMMB01Estado12Alarma6.Image = frmMain.pboxIconoVerde.Image Else frmMain.pboxMMB01Estado12Alarma6.Image = frmMain.pboxIconoRojo.Image
                    '7 - v_bat_baliza_minima
                    If Alarmas(7) = "0" Then frmMain.pboxMMB01Estado12Alarma7.Image = frmMain.pboxIconoVerde.Image Else frmMain.pboxMMB01Estado12Alarma7.Image = frmMain.pboxIconoRojo.Image
                Else
                    ' This branch runs when the alarm byte is not numeric. In the numeric branch
                    ' it is padded to only 8 bits and bits 0 to 7 drive the eight indicators.
                    frmMain.pboxMMB01Estado12Alarma0.Image = frmMain.pboxIconoGris.Image
                    frmMain.pboxMMB01Estado12Alarma1.Image = frmMain.pboxIconoGris.Image
                    frmMain.pboxMMB01Estado12Alarma2.Image = frmMain.pboxIconoGris.Image
                    frmMain.pboxMMB01Estado12Alarma3.Image = frmMain.pboxIconoGris.Image
                    frmMain.pboxMMB01Estado12Alarma4.Image = frmMain.pboxIconoGris.Image
                    frmMain.pboxMMB01Estado12Alarma5.Image = frmMain.pboxIconoGris.Image
                    frmMain.pboxMMB01Estado12Alarma6.Image = frmMain.pboxIconoGris.Image
                    frmMain.pboxMMB01Estado12Alarma7.Image = frmMain.pboxIconoGris.Image
                End If

                'estados_MMB - cada bit indica un estado
                '0bit_0 - día o noche, si 0 es noche
                '1bit_1 estado_1
                '2bit_2 estado_2
                '3bit_3 estado_3 
                If IsNumeric(Valores(25)) Then
                    ' After the reversal, index 0 decides day or night; for example 3 gives
                    ' "11000000", which shows Día and lights Estado1.
                    Dim Estados As String = StrReverse(Convert.ToString(CByte(Valores(25)), 2).PadLeft(8, "0"))

                    'bit 0 -> dia o noche
                    If Estados(0) = "1" Then frmMain.txtMMB01Estado12NocheDia.Text = "Día" Else frmMain.txtMMB01Estado12NocheDia.Text = "Noche"

                    'bit 1, 2 y 3 - > estados 1, 2 y 3
                    If Estados(1) = "1" Then frmMain.pboxMMB01Estado12Estado1.Image = frmMain.pboxIconoVerde.Image Else frmMain.pboxMMB01Estado12Estado1.Image = frmMain.pboxIconoGris.Image
                    If Estados(2) = "1" Then frmMain.pboxMMB01Estado12Estado2.Image = frmMain.pboxIconoVerde.Image Else frmMain.pboxMMB01Estado12Estado2.Image = frmMain.pboxIconoGris.Image
                    If Estados(3) = "1" Then frmMain.pboxMMB01Estado12Estado3.Image = frmMain.pboxIconoVerde.Image Else frmMain.pboxMMB01Estado12Estado3.Image = frmMain.pboxIconoGris.Image

                Else
                    frmMain.pboxMMB01EstadoEntrada1.Image = frmMain.pboxIconoGris.Image
                    frmMain.pboxMMB01EstadoEntrada2.Image = frmMain.pboxIconoGris.Image
                    frmMain.pboxMMB01EstadoEntrada3.Image = frmMain.pboxIconoGris.Image
                End If

                Dim RSSI_MB = Valores(26)
                ' Only the radio RSSI is displayed.
                frmMain.txtMMB01Estado12RSSIradio.Text = Valores(27)

                'telemando_recibido - 1 byte
                If Valores(28) = 0 Then
                    ' Zero means no remote command and shows "Ninguno".
                    frmMain.txtMMB01Estado12Telemando.Text = "Ninguno"
                Else
                    frmMain.txtMMB01Estado12Telemando.Text = Valores(28)
                End If

                'byte sobre el resultado del último SBD 
                '	//por simplificar asumimos 1 byte. de momento no contemplamos el estudio de que sea normal de 100 octetos o extendido de 140 octetos
                If IsNumeric(Valores(29)) Then
                    ' The SBD byte is decoded exactly as in record 37.
                    Dim resSBD As String = StrReverse(Convert.ToString(CInt(Valores(29)), 2).PadLeft(8, "0"))

                    'bit 0 : SI_envio, si sea SBD o mensaje Iridium
                    If resSBD(0) = "1" Then
                        frmMain.pboxMMB01Estado12ResultadoSBD.Image = frmMain.picActivado.Image
                    Else
                        frmMain.pboxMMB01Estado12ResultadoSBD.Image = frmMain.picDesactivado.Image
                    End If
                    'bits del 1 al 2 tipo del contenido SBD esto es, si STATUS o CONTROL
                    Select Case Mid(resSBD, 2, 2)
                        ' Bit 1 then bit 2 are read as a pair, so "01" means bit 2 is set.
                        Case "00"
                            frmMain.txtMMB01Estado12TipoSBD.Text = "Status"
                        Case "01"
                            frmMain.txtMMB01Estado12TipoSBD.Text = "Telemando"
                        Case "10"
                            'para el futuro
                            frmMain.txtMMB01Estado12TipoSBD.Text = "Reservado"
                        Case "11"
                            '		//reservado
                            frmMain.txtMMB01Estado12TipoSBD.Text = "Desconocido"
                        Case Else
                            frmMain.txtMMB01Estado12TipoSBD.Text = "Desconocido"
                    End Select

                Else
                    ' Without a numeric SBD byte the type is shown as unknown.
                    frmMain.txtMMB01Estado12TipoSBD.Text = "Desconocido"
                    frmMain.pboxMMB01Estado12ResultadoSBD.Image = frmMain.picDesactivado.Image
                End If

            End If

        Catch ex As Exception
            ' Any parse exception is reported in a message box, and fields written before it keep
            ' their new values.
            MsgBox(Err.Description)

        End Try

    End Sub
    'peticiones
    Public Sub MMB01_Peticion_Estado_Baliza(En_coordinador As Boolean)
        ' Validates the request inputs, clears the status tab and sends one status request to the
        ' beacon or to the coordinator.
        Try
            ' The progress bar is shown first, so every early exit below has to hide it again.
            MostrarBarraProgreso(True)
            Dim PreguntarMMB01(0) As String

            Dim Nombre As String = ""
            Dim Numero As String = ""
            ' A request needs an open port and at least a name or a number; the If body is empty,
            ' so only the Else branches act.
            If PuertoConectado Then
                If frmMain.txtMMB01EstadoPeticionNombre.TextLength > 0 Or frmMain.txtMMB01EstadoPeticionNumero.TextLength > 0 Then

                Else
                    MsgBox(mvarCadenasRecursos(1017), 64)
                    MostrarBarraProgreso(False)
                    Exit Sub
                End If
            Else
                MsgBox(mvarCadenasRecursos(1003), 64, "Error")
                MostrarBarraProgreso(False)
                Exit Sub
            End If
            Nombre = frmMain.txtMMB01EstadoPeticionNombre.Text
            Numero = frmMain.txtMMB01EstadoPeticionNumero.Text

            ' The auto-update check state and the name and number are saved before
            ' Borrar_Formulario clears the tab, then written back, so the request inputs survive
            ' the clear.
            Dim ActualizacionAutomatica = frmMain.chkMMB01EstadoActualizacionAutomatica.CheckState
            Call Borrar_Formulario(frmMain.tabEstadoMMB01)

            frmMain.chkMMB01EstadoActualizacionAutomatica.CheckState = ActualizacionAutomatica
            frmMain.txtMMB01EstadoPeticionNombre.Text = Nombre
            frmMain.txtMMB01EstadoPeticionNumero.Text = Numero

            'Borrar la trama que nos llega si estaba activada la opción
            TramaMMB01_RespuestaEstadoBaliza = ""

            ' The stored reply has just been emptied, so a reply left from an earlier request
            ' cannot be matched to this one. Code 12 addresses the coordinator and code 01 the
            ' beacon.
            If En_coordinador Then
                ' For name "B1" and number "7" the frame is "$MTUPC,12,B1,7"; the checker later
                ' reads fields 2 and 3 of this frame to recognise the reply.
                PreguntarMMB01(0) = "$MTUPC,12," + Nombre + "," + Numero
                frmMain.Logear("", " -- Petición de estado MMB01 en coordinador : " + Nombre + " - " + Numero, Color.Blue)
                ' The type is passed as text and converted to the Integer parameter, so "12"
                ' becomes 12 and "01" becomes 1.
                Call MMB01_Enviar_VectorTramasYProcesarRespuesta(PreguntarMMB01, "12")
            Else
                PreguntarMMB01(0) = "$MTUPC,01," + Nombre + "," + Numero
                frmMain.Logear("", " -- Petición de estado MMB01 en la baliza : " + Nombre + " - " + Numero, Color.Blue)
                Call MMB01_Enviar_VectorTramasYProcesarRespuesta(PreguntarMMB01, "01")
            End If

        Catch ex As Exception
            ' An exception here only hides the progress bar and shows no message.
            MostrarBarraProgreso(False)
        End Try

    End Sub
    ''' <summary>
    ''' Sends each frame in order and, for each one, makes up to the configured number of attempts,
    ''' waiting up to the timeout for the stored reply to match.
    ''' </summary>
    Public Sub MMB01_Enviar_VectorTramasYProcesarRespuesta(VectorTramasMMB01() As String, TipoTrama As Integer)
        '    ' Parámetros.
        Try
            'frmTranceptor - Variables
            Dim TimeOut As Long = 0
            ' FlagRespuesta ends the wait loop either on a matched reply or on a timeout, so it
            ' does not by itself mean a reply arrived.
            Dim FlagRespuesta As Boolean = False
            Dim i As Integer
            'Variables para controlar fin de TimeOut y Reintentos
            Dim TimeOutMax As String = "" ' Fecha y Hora limite cálculado para el Timeout
            Dim Reintentos As Integer = 0
            Dim NumReintentos As Integer = 0
            ' Counts frames whose last attempt timed out; a frame that times out on every attempt
            ' adds one.
            Dim NumTramasFallos As Integer = 0
            ' Obtener parametros.
            FalloxTimeOut = False
            ' The busy flag and the timeout flag are cleared before sending, so values left from
            ' an earlier run do not affect this one.
            BalizaOcupada = False
            ' The cable or radio timeout is read in milliseconds, as used by AddMilliseconds
            ' below.
            If frmMain.chkmmbConexionRS232.CheckState = CheckState.Checked Then
                TimeOut = CLng(frmMain.nudTimeOutCable.Value)
            Else
                TimeOut = CLng(frmMain.nudtimeOutRadio.Value)
            End If
            ' With zero retries the inner loop never runs and no frame is sent.
            Reintentos = CInt(frmMain.nudMaxReintentos.Value)
                ' Configurar ventana de progreso.
                MostrarBarraProgreso(True)
                ' Repetir hasta el numero de reintentos activado (o hasta que se obtenga respuesta).
                For i = 0 To VectorTramasMMB01.Length - 1
                    NumReintentos = 0
                    For NumReintentos = 0 To Reintentos - 1
                        'Enviar el texto o el archivo (dependiendo de si llega text o file)
                    If VectorTramasMMB01(i).Length = 0 Then Exit For
                    frmMain.EnviarTrama(VectorTramasMMB01(i))

                    FlagRespuesta = False
                        ' The progress text shows the frame and the attempt, such as "1\1" and
                        ' "2\3", between resource strings.
                        frmMain.lblTextoProgreso.Text = mvarCadenasRecursos(1032) & " " & (i + 1) & "\" & VectorTramasMMB01.Length & " " & mvarCadenasRecursos(1033) & " " & (NumReintentos + 1) & "\" & Reintentos

                        ' The deadline is kept as text; the zero-padded year-first format makes
                        ' the string comparison in the wait loop follow time order.
                        TimeOutMax = Now.AddMilliseconds(TimeOut).ToString("yyyy/MM/dd HH:mm:ss.fff")

                        ' El fin del reintento se puede producir por respuesta a la trama o timeout.
                        While FlagRespuesta = False

                            ' Permitir al Operador abortar el proceso.
                            Application.DoEvents()
                        ' Exit For leaves the retry loop for the current frame, skipping the
                        ' one-second pause; the check after that loop then leaves the frame loop.
                        If mvarAbortarProcesoActualBP = True Then

                            Exit For
                        End If
                        ' On a match, Exit For leaves the retry loop for this frame and skips both
                        ' the remaining attempts and the one-second pause.
                        If MMB01_ComprobarRespuestaTrama(VectorTramasMMB01(i), TipoTrama) = True Then
                            FlagRespuesta = True
                            Exit For
                        End If

                            ' When the helper returns False (beacon busy), the deadline moves a
                            ' full timeout ahead, so a busy beacon lengthens the wait.
                            If Not MMB01_ComprobarCondicionesParaContinuar() Then
                                TimeOutMax = Now.AddMilliseconds(TimeOut).ToString("yyyy/MM/dd HH:mm:ss.fff")
                            End If
                            'T.O'
                            If Now.ToString("yyyy/MM/dd HH:mm:ss.fff") > TimeOutMax And FlagRespuesta = False Then
                                ' After a timeout the attempt ends and, after the pause, the next
                                ' attempt sends the same frame again.
                                frmMain.Logear("", " - Timeout superado a la espera de respuesta -", Color.Red)
                                ' A failure is counted only on the last attempt, so earlier
                                ' timeouts for the same frame are not counted.
                                If NumReintentos = Reintentos - 1 Then

                                    NumTramasFallos += 1
                                End If
                                FlagRespuesta = True
                            End If
                        End While
                        'Servira para el ciclo de mandar varias tramas, las manda con 1 segundo de separación, por lo menos van a ir con un segundo de separación.
                        RetardoGPRS(1000)

                        ' Fin de la espera a Respuesta a Trama.

                    Next
                    ' An abort also ends the frame loop, so the later frames are not sent.
                    If mvarAbortarProcesoActualBP = True Then
                        Exit For
                    End If
                Next
                ' Restaurar ventana de progreso.
                MostrarBarraProgreso(False)
            ' The summary shows the number of frames that got no reply, using resource strings.
            If NumTramasFallos > 0 Then
                MsgBox(mvarCadenasRecursos(1034) & vbNewLine & mvarCadenasRecursos(1035) & CStr(NumTramasFallos) & vbNewLine & mvarCadenasRecursos(1036), 48)
            End If
        Catch ex As Exception
            MostrarBarraProgreso(False)
            ' Unexpected errors are reported with a fixed "87 Error:" prefix.
            MsgBox("87 Error:" & vbNewLine & Err.Description, 16, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Returns False only when the busy flag is set or an exception occurs. The flags are checked
    ''' in order (nonexistent, then timeout, then busy), and each flag found is reset, so one call
    ''' handles one flag.
    ''' </summary>
    Private Function MMB01_ComprobarCondicionesParaContinuar() As Boolean
        Try
            If BalizaInexistente = True Then
                MsgBox(mvarCadenasRecursos(1037), 64)
                BalizaInexistente = False
                ' True leaves the deadline unchanged, so after the message the wait goes on until
                ' the normal timeout.
                Return True
            End If
            If FalloxTimeOut = True Then
                FalloxTimeOut = False
                MsgBox(mvarCadenasRecursos(1038), 16)
                ' A timeout flag is reported and cleared, and the current attempt still waits for
                ' its own deadline.
                Return True
            End If
            ' Baliza ocupada: no finaliza el intento actual. El timer de timeout se reinicia y continua en la linea 
            If BalizaOcupada = True Then
                BalizaOcupada = False
                ' Clearing the flag means one busy report extends the wait only once.
                Return False
            End If
            Return True
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Decides whether the stored reply answers the sent frame. If it does, it displays the reply
    ''' and consumes it. Types 1 and 12 are handled; every other type returns False.
    ''' </summary>
    Friend Function MMB01_ComprobarRespuestaTrama(Trama As String, TipoTrama As Integer) As Boolean
        ' The stored reply is shared state; clearing it after a match stops the next poll from
        ' displaying the same reply twice.
        Try
            '    Extraer valores de la respuesta a la trama.
            Dim Valores() As String
            ' An empty frame never matches.
            If Trama.Length = 0 Then Return False
            ' Adaptar el numero de valores al vector de valores para compatibilizar con tramas de novedades
            Trama = Trama.Replace(",,", ", ,")
            ' Two passes are needed because Replace does not overlap matches: ",,," becomes ", ,,"
            ' after the first pass and ", , ," after the second, so each empty field becomes " ".
            Trama = Trama.Replace(",,", ", ,")
            ' For a sent frame, index 2 holds the name and index 3 the number.
            Valores = Trama.Split(",")

            'Si la trama enviada es de tipo baliza, estado y configuración
            If TipoTrama = CInt("01") Or TipoTrama = 12 Then
                'Si no ha llegado el estado no tiene sentido
                If TramaMMB01_RespuestaEstadoBaliza.Length = 0 Then Return False
                Dim Valores2() As String
                ' The stored reply is split the same way; the reply's name and number are also at
                ' indices 2 and 3.
                Valores2 = Split(TramaMMB01_RespuestaEstadoBaliza, ",")
                ' CInt normalises numeric numbers, so "007" in the reply and "7" in the request
                ' both compare as "7".
                If IsNumeric(Valores2(3)) Then
                    Valores2(3) = CInt(Valores2(3))
                End If
                ' A blank number in the request stays as text and is compared after trimming.
                If IsNumeric(Valores(3)) Then
                    Valores(3) = CInt(Valores(3))
                End If
                'Comprobamos que los valores de la trama recibida del estado coinciden con los nuestros
                If Valores2(2) = Valores(2) Or (Valores2(3).Trim() = Valores(3).Trim()) Then
                    ' A match on either the name alone or the number alone is enough to accept the
                    ' reply.
                    frmMain.lblTextoProgreso.Text = mvarCadenasRecursos(1039)
                    ' The parser catches its own exceptions, so a partly parsed reply still counts
                    ' as answered and is still cleared.
                    Call MMB01_ProcesarEstadoBaliza(TramaMMB01_RespuestaEstadoBaliza)

                    'Borramos la trama que acabamos de procesar
                    TramaMMB01_RespuestaEstadoBaliza = ""


                    ' True makes the send loop stop retrying this frame and move on.
                    Return True
                Else
                    'en cualquier caso no se ha obtenido respuesta de la trama enviada
                    Return False
                End If
            End If
            ' Frame types other than 1 and 12 never match, so their sends always wait until the
            ' timeout.
            Return False
        Catch ex As Exception
            ' Any exception, such as a stored reply with fewer than four fields, counts as no
            ' match, and the wait goes on.
            Return False
        End Try
    End Function

End Module
