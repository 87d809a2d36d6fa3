' Turns one comma-separated beacon status frame into what frmMain's beacon status panel shows. It
' splits the frame and reads each field at a fixed position. MMB02_ProcesarEstadoBaliza is the
' single entry point: it registers the station in a combo list, writes text boxes with units
' appended, and switches picture boxes between icon images taken from other picture boxes on the
' same form. The only state it touches is frmMain's controls, which each call overwrites. The
' display therefore shows the last frame parsed, up to the point of any failure. Parsing errors
' are caught inside the method and reported in a message box instead of being passed to the
' caller.
Partial Module Mod_MMB02_Main

#Region "2 Estado Baliza"
    'TRM_ConfirmacionEstado.b00
    '$AA,LL,NombreEstacion,numero,fecha,hora,comunicaciones,latitud,indicador,longitud,indicador,numSatelites,precisionGPS,distancia,alarmas,estado,tensionBaliza,entradaAnalogica1,entradaAnalogica2,entradaAnalogica3,entradaAnalogica4,entradaAnalogica5,entradaAnalogica6,corrienteSensor,corrientebaliza,corrientePSolar,corrienteAcumulada,temperaturaBaliza,rpmGiro1,$cs
    '0    $AA
    '1    LL
    '2    NombreEstacion
    '3    numero
    '4    fecha 
    '5    hora
    '6    comunicaciones
    '7    latitud
    '8    indicador
    '9    longitud
    '10   indicador
    '11   numSatelites
    '12   precisionGPS
    '13   distancia
    '14   alarmas
    '15   estado
    '16   tensionBaliza
    '17   entradaAnalogica1
    '18   entradaAnalogica2
    '19   entradaAnalogica3
    '20   entradaAnalogica4
    '21   entradaAnalogica5
    '22   entradaAnalogica6
    '23   corrienteSensor
    '24   corrientebaliza
    '25   corrientePSolar
    '26   corrienteAcumulada
    '27   temperaturaBaliza
    '28   rpmGiro1
    '29   $cs
#End Region

    ''' <summary>
    ''' Expects the whole frame, from header to checksum, in Trama. Positions 2 to 28 are read, and
    ''' positions 0, 1 and 29 are not used. Because it sets control properties directly, it must run
    ''' on the thread that owns frmMain's controls. A frame with too few fields, or with fields that
    ''' are too short or not numeric where they are sliced or parsed, raises an exception that stops
    ''' processing at that point. Controls already written keep their new values, and the rest keep
    ''' the values from the previous frame.
    ''' </summary>
    Public Sub MMB02_ProcesarEstadoBaliza(ByVal Trama As String)
        ' Zero-based, so camposTrama(n) matches the index numbers in the field listing above.
        Dim camposTrama() As String

        Try

            ' Splitting on a bare comma keeps empty fields, so ",," still produces a slot and
            ' later indices stay aligned. A comma inside a field would shift every later index by
            ' one.
            camposTrama = Trama.Split(","c)               'Paso la trama a un array

            ' Used only to build the station's entry in the registry combo box.
            Dim cadenaPosicion As String
            ' Holds the magnitude of a temperature only when field 27 is 128 or more.
            Dim pTemp As Integer

            ' Name and number are joined untrimmed with two spaces on each side, so "ABC" and "07"
            ' give "ABC  -  07".
            cadenaPosicion = camposTrama(2) & "  -  " & camposTrama(3)
            ' Items.Contains compares the whole string, so a station is listed once however many
            ' frames arrive. The same station sent with different padding appears as a separate
            ' entry.
            If frmMain.cmbMMBEstadoRegistroBalizas.Items.Contains(cadenaPosicion) = False Then
                frmMain.cmbMMBEstadoRegistroBalizas.Items.Add(cadenaPosicion)
            End If

            ' Unlike the combo entry, the text boxes show the name and number trimmed.
            frmMain.txtMMBEstadoNombre.Text = Trim(camposTrama(2))
            frmMain.txtMMBEstadoNumero.Text = Trim(camposTrama(3))


            If camposTrama(4).Length = 6 Then
                ' A six-character date is split into pairs, so "250314" becomes "25-03-14".
                frmMain.txtMMBEstadoFecha.Text = camposTrama(4).Substring(0, 2) & "-" & camposTrama(4).Substring(2, 2) & "-" & camposTrama(4).Substring(4)
            Else
                ' Any other length, including an empty field, is shown exactly as received.
                frmMain.txtMMBEstadoFecha.Text = camposTrama(4)
            End If

            If camposTrama(5).Length = 6 Then
                ' The time is appended to the date text box, not written to a box of its own, so
                ' the date block must run first. With "093015", the example above becomes
                ' "25-03-14  09:30:15".
                frmMain.txtMMBEstadoFecha.Text = frmMain.txtMMBEstadoFecha.Text & "  " & camposTrama(5).Substring(0, 2) & ":" & camposTrama(5).Substring(2, 2) & ":" & camposTrama(5).Substring(4)
            Else
                ' Times of other lengths are appended raw after the same two-space gap.
                frmMain.txtMMBEstadoFecha.Text = frmMain.txtMMBEstadoFecha.Text & "  " & camposTrama(5)
            End If


            '0=Muestra Ok
            If CInt(camposTrama(6)) = 0 Then
                ' Field 6 is parsed with CInt, so 0 shows the activated image and any other number
                ' shows the deactivated one. A non-numeric value throws and ends processing here.
                frmMain.pboxmmbEstadoComunicaciones.Image = frmMain.picActivado.Image
            Else
                frmMain.pboxmmbEstadoComunicaciones.Image = frmMain.picDesactivado.Image
            End If

            ' The first two characters of the latitude are the degrees and the rest are the
            ' minutes, so "4023.1234" with "N" shows "40º 23.1234 N". A value shorter than two
            ' characters makes Substring throw.
            frmMain.txtMMBEstadoLatitud.Text = camposTrama(7).Substring(0, 2) & "º " & camposTrama(7).Substring(2) & " " & camposTrama(8)
            ' Longitude uses three degree digits, so "00342.5678" with "W" shows "003º 42.5678 W".
            ' A value shorter than three characters makes Substring throw.
            frmMain.txtMMBEstadoLongitud.Text = camposTrama(9).Substring(0, 3) & "º " & camposTrama(9).Substring(3) & " " & camposTrama(10)
            ' Satellite count and GPS precision are shown as received, with no parsing and no
            ' unit.
            frmMain.txtMMBEstadoNumSatelites.Text = camposTrama(11)
            frmMain.txtMMBEstadoQGPS.Text = camposTrama(12)
            ' Distance is shown as received, followed by " m.".
            frmMain.txtMMBEstadoDistancia.Text = camposTrama(13) & " m."

            'Las variables relacionadas con los estdos ahora que pasen a equipos
            'Nota: 0 es conectado. 1 es desconectado

            'Alarma 1
            If CharAt(camposTrama(14), 0) = "1" Then
                ' Field 14 is read as a string of flags. Character position 0 drives alarm 1, and
                ' each following alarm reads the next position, up to position 28 for alarm 29. A
                ' "1" shows the red icon, and any other character shows green.
                frmMain.picMMBAlarma1.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma1.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 2
            If CharAt(camposTrama(14), 1) = "1" Then
                frmMain.picMMBAlarma2.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma2.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 3
            If CharAt(camposTrama(14), 2) = "1" Then
                frmMain.picMMBAlarma3.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma3.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 4
            If CharAt(camposTrama(14), 3) = "1" Then
                frmMain.picMMBAlarma4.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma4.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 5
            If CharAt(camposTrama(14), 4) = "1" Then
                frmMain.picMMBAlarma5.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma5.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 6
            If CharAt(camposTrama(14), 5) = "1" Then
                frmMain.picMMBAlarma6.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma6.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 7
            If CharAt(camposTrama(14), 6) = "1" Then
                frmMain.picMMBAlarma7.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma7.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 8
            If CharAt(camposTrama(14), 7) = "1" Then
                frmMain.picMMBAlarma8.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma8.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 9
            If CharAt(camposTrama(14), 8) = "1" Then
                frmMain.picMMBAlarma9.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma9.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 10
            If CharAt(camposTrama(14), 9) = "1" Then
                frmMain.picMMBAlarma10.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma10.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 11
            If CharAt(camposTrama(14), 10) = "1" Then
                frmMain.picMMBAlarma11.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma11.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 12
            If CharAt(camposTrama(14), 11) = "1" Then
                frmMain.picMMBAlarma12.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma12.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 13
            If CharAt(camposTrama(14), 12) = "1" Then
                frmMain.picMMBAlarma13.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma13.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 14
            If CharAt(camposTrama(14), 13) = "1" Then
                frmMain.picMMBAlarma14.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma14.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 15
            If CharAt(camposTrama(14), 14) = "1" Then
                frmMain.picMMBAlarma15.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma15.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 16
            If CharAt(camposTrama(14), 15) = "1" Then
                frmMain.picMMBAlarma16.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma16.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 17
            If CharAt(camposTrama(14), 16) = "1" Then
                frmMain.picMMBAlarma17.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma17.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 18
            If CharAt(camposTrama(14), 17) = "1" Then
                frmMain.picMMBAlarma18.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma18.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 19
            If CharAt(camposTrama(14), 18) = "1" Then
                frmMain.picMMBAlarma19.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma19.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 20
            If CharAt(camposTrama(14), 19) = "1" Then
                frmMain.picMMBAlarma20.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma20.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 21
            If CharAt(camposTrama(14), 20) = "1" Then
                frmMain.picMMBAlarma21.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma21.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 22
            If CharAt(camposTrama(14), 21) = "1" Then
                frmMain.picMMBAlarma22.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma22.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 23
            If CharAt(camposTrama(14), 22) = "1" Then
                frmMain.picMMBAlarma23.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma23.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 24
            If CharAt(camposTrama(14), 23) = "1" Then
                frmMain.picMMBAlarma24.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma24.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 25
            If CharAt(camposTrama(14), 24) = "1" Then
                frmMain.picMMBAlarma25.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma25.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 26
            If CharAt(camposTrama(14), 25) = "1" Then
                frmMain.picMMBAlarma26.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma26.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 27
            If CharAt(camposTrama(14), 26) = "1" Then
                frmMain.picMMBAlarma27.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma27.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 28
            If CharAt(camposTrama(14), 27) = "1" Then
                frmMain.picMMBAlarma28.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma28.Image = frmMain.pboxIconoVerde.Image
            End If

            'Alarma 29
            If CharAt(camposTrama(14), 28) = "1" Then
                ' The last alarm reads position 28, so the alarm field needs at least 29
                ' characters for every alarm to reflect the frame.
                frmMain.picMMBAlarma29.Image = frmMain.pboxIconoRojo.Image
            Else
                frmMain.picMMBAlarma29.Image = frmMain.pboxIconoVerde.Image
            End If

            'Estado 1
            If CharAt(camposTrama(15), 0) = "1" Then
                ' Field 15 is read the same way: positions 0 to 10 drive states 1 to 11. Each
                ' state sets two picture boxes, picMMBEstadoN and picMMBTelEstadoN, always to the
                ' same icon: yellow for "1" and grey otherwise.
                frmMain.picMMBEstado1.Image = frmMain.pboxIconoAmarillo.Image
                frmMain.picMMBTelEstado1.Image = frmMain.pboxIconoAmarillo.Image
            Else
                frmMain.picMMBEstado1.Image = frmMain.pboxIconoGris.Image
                frmMain.picMMBTelEstado1.Image = frmMain.pboxIconoGris.Image
            End If

            'Estado 2
            If CharAt(camposTrama(15), 1) = "1" Then
                frmMain.picMMBEstado2.Image = frmMain.pboxIconoAmarillo.Image
                frmMain.picMMBTelEstado2.Image = frmMain.pboxIconoAmarillo.Image
            Else
                frmMain.picMMBEstado2.Image = frmMain.pboxIconoGris.Image
                frmMain.picMMBTelEstado2.Image = frmMain.pboxIconoGris.Image
            End If

            'Estado 3
            If CharAt(camposTrama(15), 2) = "1" Then
                frmMain.picMMBEstado3.Image = frmMain.pboxIconoAmarillo.Image
                frmMain.picMMBTelEstado3.Image = frmMain.pboxIconoAmarillo.Image
            Else
                frmMain.picMMBEstado3.Image = frmMain.pboxIconoGris.Image
                frmMain.picMMBTelEstado3.Image = frmMain.pboxIconoGris.Image
            End If

            'Estado 4
            If CharAt(camposTrama(15), 3) = "1" Then
                frmMain.picMMBEstado4.Image = frmMain.pboxIconoAmarillo.Image
                frmMain.picMMBTelEstado4.Image = frmMain.pboxIconoAmarillo.Image
            Else
                frmMain.picMMBEstado4.Image = frmMain.pboxIconoGris.Image
                frmMain.picMMBTelEstado4.Image = frmMain.pboxIconoGris.Image
            End If

            'Estado 5
            If CharAt(camposTrama(15), 4) = "1" Then
                frmMain.picMMBEstado5.Image = frmMain.pboxIconoAmarillo.Image
                frmMain.picMMBTelEstado5.Image = frmMain.pboxIconoAmarillo.Image
            Else
                frmMain.picMMBEstado5.Image = frmMain.pboxIconoGris.Image
                frmMain.picMMBTelEstado5.Image = frmMain.pboxIconoGris.Image
            End If

            'Estado 6
            If CharAt(camposTrama(15), 5) = "1" Then
                frmMain.picMMBEstado6.Image = frmMain.pboxIconoAmarillo.Image
                frmMain.picMMBTelEstado6.Image = frmMain.pboxIconoAmarillo.Image
            Else
                frmMain.picMMBEstado6.Image = frmMain.pboxIconoGris.Image
                frmMain.picMMBTelEstado6.Image = frmMain.pboxIconoGris.Image
            End If

            'Estado 7
            If CharAt(camposTrama(15), 6) = "1" Then
                frmMain.picMMBEstado7.Image = frmMain.pboxIconoAmarillo.Image
                frmMain.picMMBTelEstado7.Image = frmMain.pboxIconoAmarillo.Image
            Else
                frmMain.picMMBEstado7.Image = frmMain.pboxIconoGris.Image
                frmMain.picMMBTelEstado7.Image = frmMain.pboxIconoGris.Image
            End If

            'Estado 8
            If CharAt(camposTrama(15), 7) = "1" Then
                frmMain.picMMBEstado8.Image = frmMain.pboxIconoAmarillo.Image
                frmMain.picMMBTelEstado8.Image = frmMain.pboxIconoAmarillo.Image
            Else
                frmMain.picMMBEstado8.Image = frmMain.pboxIconoGris.Image
                frmMain.picMMBTelEstado8.Image = frmMain.pboxIconoGris.Image
            End If

            'Estado 9
            If CharAt(camposTrama(15), 8) = "1" Then
                frmMain.picMMBEstado9.Image = frmMain.pboxIconoAmarillo.Image
                frmMain.picMMBTelEstado9.Image = frmMain.pboxIconoAmarillo.Image
            Else
                frmMain.picMMBEstado9.Image = frmMain.pboxIconoGris.Image
                frmMain.picMMBTelEstado9.Image = frmMain.pboxIconoGris.Image
            End If

            'Estado 10
            If CharAt(camposTrama(15), 9) = "1" Then
                frmMain.picMMBEstado10.Image = frmMain.pboxIconoAmarillo.Image
                frmMain.picMMBTelEstado10.Image = frmMain.pboxIconoAmarillo.Image
            Else
                frmMain.picMMBEstado10.Image = frmMain.pboxIconoGris.Image
                frmMain.picMMBTelEstado10.Image = frmMain.pboxIconoGris.Image
            End If

            'Estado 11
            If CharAt(camposTrama(15), 10) = "1" Then
                ' State 11 uses the opposite mapping: "1" shows grey and any other character shows
                ' yellow. A field of all zeros therefore leaves states 1 to 10 grey and state 11
                ' yellow.
                frmMain.picMMBEstado11.Image = frmMain.pboxIconoGris.Image
                frmMain.picMMBTelEstado11.Image = frmMain.pboxIconoGris.Image
            Else
                frmMain.picMMBEstado11.Image = frmMain.pboxIconoAmarillo.Image
                frmMain.picMMBTelEstado11.Image = frmMain.pboxIconoAmarillo.Image
            End If

            ' Voltage gets " V", while the six analog inputs below are shown raw with no unit.
            frmMain.txtMMBEstadoTension.Text = camposTrama(16) & " V"
            frmMain.txtMMBEntradaAnalogica1.Text = camposTrama(17)
            frmMain.txtMMBEntradaAnalogica2.Text = camposTrama(18)
            frmMain.txtMMBEntradaAnalogica3.Text = camposTrama(19)
            frmMain.txtMMBEntradaAnalogica4.Text = camposTrama(20)
            frmMain.txtMMBEntradaAnalogica5.Text = camposTrama(21)
            frmMain.txtMMBEntradaAnalogica6.Text = camposTrama(22)
            ' Sensor current is shown without a unit, unlike the beacon and solar currents, which
            ' get " A".
            frmMain.txtMMBEstadoCorrienteSensor.Text = camposTrama(23)
            frmMain.txtMMBEstadoCorrientebaliza.Text = camposTrama(24) & " A"
            frmMain.txtmmbEstadoCPSolarInstantanea.Text = camposTrama(25) & " A"
            ' Accumulated solar current gets " A/h".
            frmMain.txtmmbEstadoCPSolarAcumulada.Text = camposTrama(26) & " A/h"
            ' Values of 128 and above carry the sign bit, magnitude value minus 128, e.g. 133 gives
            ' " - 5 ºC" and 128 gives " - 0 ºC". Values below 128 are shown as positive.
            If CInt(camposTrama(27)) >= 128 Then
                pTemp = 0
                ' Subtracting 128 from a value of at least 128 gives a magnitude from 0 upward,
                ' and the minus sign is added as text.
                pTemp = CInt(camposTrama(27)) - 128
                frmMain.txtMMBEstadoTemp.Text = " - " & CStr(pTemp) & " ºC"
            Else
                ' Below 128 the received text is shown, not the parsed number, so "025" is
                ' displayed as "025 ºC" and keeps its leading zero.
                frmMain.txtMMBEstadoTemp.Text = camposTrama(27) & " ºC"
            End If
            ' Revolutions are shown as received. This is the last field the method reads.
            frmMain.txtMMBEstadoRPMGiro1.Text = camposTrama(28)


        Catch ex As Exception
            ' Catches everything raised above: missing fields, substrings out of range and failed
            ' CInt conversions. Err.Description is filled from the caught exception when the Catch
            ' block is entered. The message box is modal, so the caller waits until the user
            ' dismisses it.
            MsgBox("4064 Error: " & Err.Description)
        End Try


    End Sub



End Module
