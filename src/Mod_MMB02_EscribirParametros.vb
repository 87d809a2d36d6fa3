''' <summary>
''' Reads the settings on the main form, packs them into a set of comma-separated write frames and
''' hands the whole set to MMB02_Enviar_VectorTramasYProcesarRespuesta with the code "03".
''' MMB02_EscribirMemoria is the entry point: it checks the port flag and MMB02_ComprobarFormulario,
''' then calls MMB02_EscribirMemoriaTransceiver, which does all the packing. Each frame starts with
''' "$MTUPC,03,", the lamp ID, the device number, a start number and a count, followed by that many
''' decimal byte values. The frames are built in a fixed order into one string array: 21 frames
''' normally, or 32 when description texts are included. Nothing is sent until every frame has been
''' built.
''' </summary>
Module Mod_MMB02_EscribirParametros
    ''' <summary>
    ''' Entry point for a memory write. The two guards run before anything is built, so a closed
    ''' port or a rejected form means no frame is sent. The exception handler below is empty, so an
    ''' exception raised by a guard or by the message box ends the call with no message.
    ''' MMB02_EscribirMemoriaTransceiver has its own handler, so errors raised while packing or
    ''' sending are reported from inside that method.
    ''' </summary>
    Public Sub MMB02_EscribirMemoria()

        Try

            'Comprobamos que el puerto esta abierto
            If Not PuertoConectado Then
                ' When PuertoConectado is False, the user sees resource string 1003 and the write
                ' stops before any frame is built.
                MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information, "Error")
                Exit Sub
            End If

            'Comprobamos que el form tiene valores correctos
            If Not MMB02_ComprobarFormulario() Then
                ' A rejected form ends the write with no message shown here. No frame is built or
                ' sent.
                Exit Sub
            End If

            ' Reached only when both checks have passed.
            MMB02_EscribirMemoriaTransceiver()

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Builds the frames in strVectorTxMMB02 from the form controls and then sends them all at
    ''' once. Every byte field is written as decimal text followed by a comma. Numbers longer than
    ''' one byte are split high byte first. Flag bytes are first built as eight-character 0/1
    ''' strings and then passed to BinaryStringToInteger. Texts are sent as one character code per
    ''' field and padded with empty fields to a fixed width. An exception anywhere in this method is
    ''' caught at the end and shown as a critical message. If it is raised before the send call,
    ''' nothing goes out.
    ''' </summary>
    Public Sub MMB02_EscribirMemoriaTransceiver()

        Try

            ' An upper bound of 20 gives 21 slots, which is exactly frames 0 to 20 of the normal
            ' set. The description branch widens the array to 32 slots with ReDim Preserve, which
            ' keeps frames 0 to 16 that were already built.
            Dim strVectorTxMMB02(20) As String
            Dim strIDFARO As String = ""
            Dim strIDEQUIPO As String = ""
            Dim strTemp1 As String = ""
            ' byteDato is reused for every integer before it is split or appended. Despite its
            ' name, it often holds full 16-bit values such as ports and times.
            Dim byteDato As Integer = 0
            ' strHighByte and strLowByte are strings. The Integer results of \ and Mod are turned
            ' into decimal text when they are assigned, and decimal text is the form the frames
            ' carry.
            Dim strHighByte As String = ""
            Dim strLowByte As String = ""
            ' frm refers to the same default form instance as frmMain. Reads through either name
            ' see the same controls, and the code below uses both names.
            Dim frm As frmMain = frmMain

            'Comando 23

            If frmMain.chkmmbConexionRS232.Checked() Then
                ' In RS232 mode both ID fields of every header stay empty, which gives headers
                ' such as "$MTUPC,03,,,0,35,". The ID text box is still written into the
                ' radio-modem part of frame 0 below, whatever the mode.
                strIDFARO = ""
                strIDEQUIPO = ""
            Else
                'Comprobamos el ID del faro
                If frmMain.txtmmbIDFaro.Text.Length() = 0 Or frmMain.nudmmbNumDispositivoRed.Value = 0 Then
                    ' Outside RS232 mode, both a non-empty lamp ID and a non-zero device number
                    ' are required. If either is missing, resource string 1017 is shown and the
                    ' method leaves before any frame is built.
                    MsgBox(mvarCadenasRecursos(1017), MsgBoxStyle.Exclamation, "Error")
                    Exit Sub
                Else
                    strIDFARO = frmMain.txtmmbIDFaro.Text()
                    ' The Decimal value becomes text through implicit conversion. For example,
                    ' device 5 gives "5", which then appears in every header.
                    strIDEQUIPO = frmMain.nudmmbNumDispositivoRed.Value
                End If
            End If

            ' Frame 0 header, with start 0 and count 35. For most consecutive frames, start plus
            ' count gives the next start: 0+35=35, 35+23=58, 58+33=91. In every frame the count
            ' equals the number of values that follow. Frame 0's 35 values are: 1 device byte, 1
            ' ID length, 14 ID slots, 8 single radio settings, three two-byte values, a four-byte
            ' PUK and 1 band byte.
            strVectorTxMMB02(0) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",0,35,"

            'Dispositivos instalados
            strTemp1 = ""
            ' The device byte starts with Radio as the only character. Each later checkbox is put
            ' in front of it, so the final eight characters read LAN, GSM2, Meteo, DGPS, GPS, AIS,
            ' GSM1, Radio from left to right. With only Radio and GPS checked, the string is
            ' 00001001.
            If frm.chkmmbDispositivosRadio.CheckState = CheckState.Checked Then
                strTemp1 = "1"
            Else
                strTemp1 = "0"
            End If
            'GSM1
            If frm.chkmmbDispositivosGSM1.CheckState = CheckState.Checked Then
                strTemp1 = "1" & strTemp1
            Else
                strTemp1 = "0" & strTemp1
            End If
            'AIS
            If frm.chkmmbDispositivosAIS.CheckState = CheckState.Checked Then
                strTemp1 = "1" & strTemp1
            Else
                strTemp1 = "0" & strTemp1
            End If
            'GPS
            If frm.chkmmbDispositivosGPS.CheckState = CheckState.Checked Then
                strTemp1 = "1" & strTemp1
            Else
                strTemp1 = "0" & strTemp1
            End If
            'DGPS
            If frm.chkmmbDispositivosDGPS.CheckState = CheckState.Checked Then
                strTemp1 = "1" & strTemp1
            Else
                strTemp1 = "0" & strTemp1
            End If
            'Meteo
            If frm.chkmmbDispositivosMETEO.CheckState = CheckState.Checked Then
                strTemp1 = "1" & strTemp1
            Else
                strTemp1 = "0" & strTemp1
            End If
            'GSM2
            If frm.chkmmbDispositivosGSM2.CheckState = CheckState.Checked Then
                strTemp1 = "1" & strTemp1
            Else
                strTemp1 = "0" & strTemp1
            End If
            'Ethernet
            If frm.chkmmbDispositivosLAN.CheckState = CheckState.Checked Then
                strTemp1 = "1" & strTemp1
            Else
                strTemp1 = "0" & strTemp1
            End If

            ' BinaryStringToInteger turns the eight-character 0/1 string into the single value
            ' sent for this byte. The order of the prefixes above decides which checkbox ends up
            ' in which position, so moving a block changes the meaning of the byte.
            byteDato = BinaryStringToInteger(strTemp1)
            ' The device byte is the first value after the header, so changing what goes before it
            ' shifts every later field.
            strVectorTxMMB02(0) = strVectorTxMMB02(0) & byteDato & ","

            'Módem Radio
            strVectorTxMMB02(0) = strVectorTxMMB02(0) & frm.txtmmbIDFaro.TextLength() & ","
            ' The ID length goes out first. Then comes one character code per character of the ID.
            ' Asc gives each character's code in the system ANSI code page, so "AB" yields
            ' "65,66,".
            For i As Integer = 0 To frm.txtmmbIDFaro.TextLength() - 1
                strVectorTxMMB02(0) = strVectorTxMMB02(0) & Asc(CharAt(frm.txtmmbIDFaro.Text, i)) & ","
            Next i
            ' Fills the 14-slot ID area with extra commas, each of which ends an empty field. A
            ' 3-character ID gets 11 commas, so the frame always carries 14 fields here. An ID
            ' longer than 14 characters gets no padding, because PadRight returns the string
            ' unchanged when the width asked for is not larger than its length.
            strVectorTxMMB02(0) = strVectorTxMMB02(0).PadRight(strVectorTxMMB02(0).Length + (14 - frm.txtmmbIDFaro.Text.Length), ",")

            ' Eight single-value radio settings follow in fixed order: two numeric values, four
            ' combo positions, then the superframe length and the radio reset value. Each is
            ' appended with its own comma, and each adds exactly one field to the count of 35.
            strVectorTxMMB02(0) = strVectorTxMMB02(0) & frm.nudmmbNumDispositivoRed.Value & ","
            strVectorTxMMB02(0) = strVectorTxMMB02(0) & frm.nudmmbIdentificadorRed.Value & ","
            ' Combo values are sent as SelectedIndex positions. The item order in each combo
            ' therefore decides the number the device receives. A combo with nothing selected
            ' contributes -1.
            strVectorTxMMB02(0) = strVectorTxMMB02(0) & frm.cmbmmbPotenciaRadio.SelectedIndex() & ","

            strVectorTxMMB02(0) = strVectorTxMMB02(0) & frm.cmbmmbModoAsociacion.SelectedIndex() & ","
            strVectorTxMMB02(0) = strVectorTxMMB02(0) & frm.cmbmmbCriterioAsociacion.SelectedIndex() & ","
            strVectorTxMMB02(0) = strVectorTxMMB02(0) & frm.cmbmmbModoBajoConsumo.SelectedIndex() & ","

            strVectorTxMMB02(0) = strVectorTxMMB02(0) & frm.nudmmbLongitudSuperframe.Value & ","
            strVectorTxMMB02(0) = strVectorTxMMB02(0) & frm.nudmmbResetRadio.Value & ","

            ' Two-byte values are split with integer division and remainder by 256, high byte
            ' first. For example, 1234 gives 4 and 210, since 4*256+210=1234. A value above 65535
            ' would give a high part above 255, which no longer fits one byte. The same three-line
            ' split repeats for every two-byte field below.
            byteDato = Convert.ToInt32(frm.nudmmbPassRedRadio.Value)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            ' Both halves go into the frame as two separate fields, which is why a two-byte value
            ' counts as 2 in the header count.
            strVectorTxMMB02(0) = strVectorTxMMB02(0) & strHighByte & "," & strLowByte & ","

            ' The coordinator timeout gets the same two-byte split. The next two-byte value after
            ' it is PIN1.
            byteDato = Convert.ToInt32(frm.nudmmbMinSinNoticiasCoord.Value)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(0) = strVectorTxMMB02(0) & strHighByte & "," & strLowByte & ","

            'SIM1
            byteDato = Convert.ToInt32(frm.nudmmbPIN1.Value)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            ' PIN1 goes out as two fields, high byte first. For example, 1234 goes out as 4,210.
            strVectorTxMMB02(0) = strVectorTxMMB02(0) & strHighByte & "," & strLowByte & ","

            ' PUK1 needs more than 16 bits, so it is read as a Long and split into four bytes,
            ' most significant first. For 12345678, the upper and lower 16-bit halves are 188 and
            ' 24910. These become 0,188 and 97,78.
            Dim longPUK As Long = Convert.ToInt64(frm.nudmmbPUK1.Value)

            ' For a value below 2^32, each 16-bit half lies in 0..65535, so CInt receives an
            ' in-range number. byteMSW and the next four variables are reused later for PUK2, the
            ' MMSI and the analog factors.
            Dim byteMSW As Integer = CInt(longPUK \ 65536)
            Dim byteLSW As Integer = CInt(longPUK Mod 65536)
            Dim byteMSB0 As Integer = byteMSW \ 256     'MSB
            Dim byteMSB1 As Integer = byteMSW Mod 256   'LSB
            Dim byteLSB0 As Integer = byteLSW \ 256     'MSB
            Dim byteLSB1 As Integer = byteLSW Mod 256   'LSB

            ' The four PUK fields go out big-endian: MSB0, MSB1, LSB0, LSB1.
            strVectorTxMMB02(0) = strVectorTxMMB02(0) & byteMSB0 & "," & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","

            'Bandas de contacto
            strTemp1 = ""
            ' SIM1 band byte. The auto-band flag starts as the lowest of three characters ("001"
            ' or "000"). Then PCS1900, PCS1800, DCS1800, GSM900 and GSM850 are each put in front.
            ' The result reads GSM850, GSM900, DCS1800, PCS1800, PCS1900, 0, 0, auto from left to
            ' right. GSM900 plus auto gives 01000001.
            If frm.chkmmbAutobanda1.CheckState = CheckState.Checked Then
                strTemp1 = "001"
            Else
                strTemp1 = "000"
            End If
            'PCS1900
            If frm.chkmmbPCS1900_1.CheckState = CheckState.Checked Then
                strTemp1 = "1" & strTemp1
            Else
                strTemp1 = "0" & strTemp1
            End If
            'PCS1800
            If frm.chkmmbPCS1800_1.CheckState = CheckState.Checked Then
                strTemp1 = "1" & strTemp1
            Else
                strTemp1 = "0" & strTemp1
            End If
            'DCS1800
            If frm.chkmmbDCS1800_1.CheckState = CheckState.Checked Then
                strTemp1 = "1" & strTemp1
            Else
                strTemp1 = "0" & strTemp1
            End If
            'GSM900
            If frm.chkmmbGSM900_1.CheckState = CheckState.Checked Then
                strTemp1 = "1" & strTemp1
            Else
                strTemp1 = "0" & strTemp1
            End If
            'GSM850
            If frm.chkmmbGSM850_1.CheckState = CheckState.Checked Then
                strTemp1 = "1" & strTemp1
            Else
                strTemp1 = "0" & strTemp1
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            ' The band byte is the 35th value of frame 0, so no comma follows it.
            strVectorTxMMB02(0) = strVectorTxMMB02(0) & byteDato
            '________________________________
            'Segundo Comando de Escritura CM24
            '________________________________
            strVectorTxMMB02(1) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",35,23,"

            'Contraseña
            strVectorTxMMB02(1) = strVectorTxMMB02(1) & frm.txtmmbPasswordEthernet.TextLength() & ","
            ' Frame 1 (start 35, 23 values) holds the Ethernet password as a length plus 14
            ' character slots, then two DNS addresses of four fields each: 1+14+4+4=23. The DNS
            ' text boxes are copied as typed, so each must already hold a decimal octet. An empty
            ' box gives an empty field.
            For i As Integer = 0 To frm.txtmmbPasswordEthernet.TextLength() - 1
                strVectorTxMMB02(1) = strVectorTxMMB02(1) & Asc(CharAt(frm.txtmmbPasswordEthernet.Text, i)) & ","
            Next i
            'Añiadimos padding
            strVectorTxMMB02(1) = strVectorTxMMB02(1).PadRight(strVectorTxMMB02(1).Length + (14 - frm.txtmmbPasswordEthernet.TextLength), ",")
            'DNS1
            strVectorTxMMB02(1) = strVectorTxMMB02(1) & frm.txtmmbDNS1_a_1.Text & "," & frm.txtmmbDNS1_b_1.Text & "," & frm.txtmmbDNS1_c_1.Text & "," & frm.txtmmbDNS1_d_1.Text & ","
            'DNS2
            strVectorTxMMB02(1) = strVectorTxMMB02(1) & frm.txtmmbDNS2_a_1.Text & "," & frm.txtmmbDNS2_b_1.Text & "," & frm.txtmmbDNS2_c_1.Text & "," & frm.txtmmbDNS2_d_1.Text
            '________________________________
            'Tercer Comando de Escritura CM58
            '________________________________
            strVectorTxMMB02(2) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",58,33,"
            'APN
            strVectorTxMMB02(2) = strVectorTxMMB02(2) & frm.txtmmbAPN1.TextLength() & ","
            ' Frame 2 (start 58, 33 values) holds the APN as a length plus 32 character slots.
            For i As Integer = 0 To frm.txtmmbAPN1.TextLength() - 1
                strVectorTxMMB02(2) = strVectorTxMMB02(2) & Asc(CharAt(frm.txtmmbAPN1.Text, i)) & ","
            Next i
            ' The padding leaves 32 commas after the length field, one for each character slot.
            ' For a 5-character APN, the frame gets five codes and 27 commas of padding.
            strVectorTxMMB02(2) = strVectorTxMMB02(2).PadRight(strVectorTxMMB02(2).Length + (32 - frm.txtmmbAPN1.TextLength), ",")
            ' The last padding comma would end the frame with a comma, so it is removed. With a
            ' 5-character APN, the frame then holds the length, five codes and 27 empty fields,
            ' which is 33 values.
            strVectorTxMMB02(2) = strVectorTxMMB02(2).Substring(0, strVectorTxMMB02(2).Length - 1)

            '________________________________
            'Cuarto Comando de Escritura CM91
            '________________________________
            strVectorTxMMB02(3) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",91,33,"
            'Usuario GPRS1 
            strVectorTxMMB02(3) = strVectorTxMMB02(3) & frm.txtmmbUsuarioGPRS1.TextLength() & ","
            ' Frame 3 (start 91, 33 values) holds the GPRS1 user in the same length-plus-32-slot
            ' layout as the APN, including removal of the final comma.
            For i As Integer = 0 To frm.txtmmbUsuarioGPRS1.TextLength() - 1
                strVectorTxMMB02(3) = strVectorTxMMB02(3) & Asc(CharAt(frm.txtmmbUsuarioGPRS1.Text, i)) & ","
            Next i
            strVectorTxMMB02(3) = strVectorTxMMB02(3).PadRight(strVectorTxMMB02(3).Length + (32 - frm.txtmmbUsuarioGPRS1.TextLength), ",")
            strVectorTxMMB02(3) = strVectorTxMMB02(3).Substring(0, strVectorTxMMB02(3).Length - 1)
            '________________________________
            'Quinto Comando de Escritura CM124
            '________________________________
            strVectorTxMMB02(4) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",124,33,"
            'Clave GPRS1
            strVectorTxMMB02(4) = strVectorTxMMB02(4) & frm.txtmmbClaveGPRS1.TextLength() & ","
            ' Frame 4 (start 124, 33 values) holds the GPRS1 password in the same layout.
            For i As Integer = 0 To frm.txtmmbClaveGPRS1.TextLength() - 1
                strVectorTxMMB02(4) = strVectorTxMMB02(4) & Asc(CharAt(frm.txtmmbClaveGPRS1.Text, i)) & ","
            Next i
            strVectorTxMMB02(4) = strVectorTxMMB02(4).PadRight(strVectorTxMMB02(4).Length + (32 - frm.txtmmbClaveGPRS1.TextLength), ",")
            strVectorTxMMB02(4) = strVectorTxMMB02(4).Substring(0, strVectorTxMMB02(4).Length - 1)

            '________________________________
            'Sexto Comando de Escritura CM157
            '________________________________
            strVectorTxMMB02(5) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",157,44,"
            'Direccion  GPRS1
            strVectorTxMMB02(5) = strVectorTxMMB02(5) & frm.txtmmbDireccionGPRS1.TextLength() & ","
            ' Frame 5 (start 157, 44 values) begins with the GPRS1 address in 32 slots. No comma
            ' is removed here, because the connection fields follow. Then come the connection
            ' type, a two-byte port, the mode, minutes without a client, and one block each for
            ' inputs 1 and 2: a flag byte plus a two-byte time. In total: 33+1+2+1+1+3+3=44.
            For i As Integer = 0 To frm.txtmmbDireccionGPRS1.TextLength() - 1
                strVectorTxMMB02(5) = strVectorTxMMB02(5) & Asc(CharAt(frm.txtmmbDireccionGPRS1.Text, i)) & ","
            Next i
            strVectorTxMMB02(5) = strVectorTxMMB02(5).PadRight(strVectorTxMMB02(5).Length + (32 - frm.txtmmbDireccionGPRS1.TextLength), ",")
            'Tipo conexión GPRS1
            strVectorTxMMB02(5) = strVectorTxMMB02(5) & frm.cmbmmbTipoConexionGRPS1.SelectedIndex() & ","
            'Puerto GPRS1
            byteDato = Convert.ToInt32(frm.nudmmbPuertoGPRS1.Value)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            ' The port number gets the usual two-byte split. For example, port 5000 goes out as
            ' 19,136.
            strVectorTxMMB02(5) = strVectorTxMMB02(5) & strHighByte & "," & strLowByte & ","
            'Modo de conexión GPRS1
            strVectorTxMMB02(5) = strVectorTxMMB02(5) & frm.cmbmmbModoConexionGPRS1.SelectedIndex() & ","
            'Minutos sin Cliente GPRS1
            strVectorTxMMB02(5) = strVectorTxMMB02(5) & frm.nudmmbMinSinClienteGPRS1.Value & ","

            'Opciones de Entradas 1 y Alarma Ext1
            'Tipo alarma 1
            If frm.rbnmmbAlarmaEx1.Checked Then
                ' Flag byte for external input 1. The alarm radio button gives the lowest
                ' character ("0" when checked). The input-options combo adds five characters in
                ' front. The Ex1 options combo then wraps the six characters with one character on
                ' each side: index 0 adds 0 and 0, index 1 adds 1 and 0, index 2 adds 1 and 1. An
                ' unchecked button with input option 1 and Ex option 1 gives "10000110".
                strTemp1 = "0"
            Else
                strTemp1 = "1"
            End If
            ' A combo index outside 0..2, such as -1 when nothing is selected, matches no branch.
            ' The string then stays shorter, and BinaryStringToInteger receives it without those
            ' characters.
            If frm.cmbmmbOpcionesEntrada1.SelectedIndex = 0 Then
                strTemp1 = "00000" & strTemp1
            ElseIf frm.cmbmmbOpcionesEntrada1.SelectedIndex = 1 Then
                strTemp1 = "00001" & strTemp1
            ElseIf frm.cmbmmbOpcionesEntrada1.SelectedIndex = 2 Then
                strTemp1 = "00010" & strTemp1
            End If
            If frm.cmbmmbOpcionesEx1.SelectedIndex = 0 Then
                strTemp1 = "0" & strTemp1 & "0"
            ElseIf frm.cmbmmbOpcionesEx1.SelectedIndex = 2 Then
                strTemp1 = "1" & strTemp1 & "1"
            ElseIf frm.cmbmmbOpcionesEx1.SelectedIndex = 1 Then
                strTemp1 = "1" & strTemp1 & "0"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            ' The flag byte is appended before its time, and the device reads them in that order.
            strVectorTxMMB02(5) = strVectorTxMMB02(5) & byteDato & ","
            'Tiempo EX1
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpEx1.Text, 3, 1)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(5) = strVectorTxMMB02(5) & strHighByte & "," & strLowByte & ","

            'Alarma de EX2 y Opciones de Entrada 2
            'Tipo alarma 2
            If frm.rbnmmbAlarmaEx2.Checked Then
                ' Input 2 repeats input 1's byte layout with its own controls, followed by its own
                ' two-byte time.
                strTemp1 = "0"
            Else
                strTemp1 = "1"
            End If
            If frm.cmbmmbOpcionesEntrada2.SelectedIndex = 0 Then
                strTemp1 = "00000" & strTemp1
            ElseIf frm.cmbmmbOpcionesEntrada2.SelectedIndex = 1 Then
                strTemp1 = "00001" & strTemp1
            ElseIf frm.cmbmmbOpcionesEntrada2.SelectedIndex = 2 Then
                strTemp1 = "00010" & strTemp1
            End If
            If frm.cmbmmbOpcionesEx2.SelectedIndex = 0 Then
                strTemp1 = "0" & strTemp1 & "0"
            ElseIf frm.cmbmmbOpcionesEx2.SelectedIndex = 2 Then
                strTemp1 = "1" & strTemp1 & "1"
            ElseIf frm.cmbmmbOpcionesEx2.SelectedIndex = 1 Then
                strTemp1 = "1" & strTemp1 & "0"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(5) = strVectorTxMMB02(5) & byteDato & ","
            'Tiempo EX2
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpEx2.Text, 3, 1)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            ' Input 2's time is the 44th value of frame 5, so no comma follows.
            strVectorTxMMB02(5) = strVectorTxMMB02(5) & strHighByte & "," & strLowByte

            '________________________________
            'Septimo Comando de Escritura CM201
            '________________________________
            strVectorTxMMB02(6) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",201,42,"
            'EX3
            If frm.rbnmmbAlarmaEx3.Checked Then
                ' Frame 6 (start 201, 42 values) holds inputs 3 to 16, three values each: 14 x 3 =
                ' 42. These inputs have no input-options combo, so the middle is fixed at "00000"
                ' with the alarm character last. The options combo wraps it as for inputs 1 and 2.
                ' A checked button with option index 2 gives "10000001".
                strTemp1 = "000000"
            Else
                strTemp1 = "000001"
            End If
            If frm.cmbmmbOpcionesEx3.SelectedIndex = 0 Then
                strTemp1 = "0" & strTemp1 & "0"
            ElseIf frm.cmbmmbOpcionesEx3.SelectedIndex = 2 Then
                strTemp1 = "1" & strTemp1 & "1"
            ElseIf frm.cmbmmbOpcionesEx3.SelectedIndex = 1 Then
                strTemp1 = "1" & strTemp1 & "0"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            ' The flag byte for input 3 is appended before its time. Inputs 4 to 16 below follow
            ' the same order.
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & byteDato & ","
            'TiempoEx3
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpEx3.Text, 3, 1)
            ' Integer division \ rounds down for non-negative values. For example, a converted
            ' time of 600 goes out as 2,88.
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & strHighByte & "," & strLowByte & ","
            'EX4
            If frm.rbnmmbAlarmaEx4.Checked Then
                strTemp1 = "000000"
            Else
                strTemp1 = "000001"
            End If
            ' As with input 3, an options index outside 0..2 leaves this input's byte as only the
            ' six middle characters.
            If frm.cmbmmbOpcionesEx4.SelectedIndex = 0 Then
                strTemp1 = "0" & strTemp1 & "0"
            ElseIf frm.cmbmmbOpcionesEx4.SelectedIndex = 2 Then
                strTemp1 = "1" & strTemp1 & "1"
            ElseIf frm.cmbmmbOpcionesEx4.SelectedIndex = 1 Then
                strTemp1 = "1" & strTemp1 & "0"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & byteDato & ","
            'TiempoEx4
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpEx4.Text, 3, 1)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & strHighByte & "," & strLowByte & ","
            'EX5
            If frm.rbnmmbAlarmaEx5.Checked Then
                strTemp1 = "000000"
            Else
                strTemp1 = "000001"
            End If
            If frm.cmbmmbOpcionesEx5.SelectedIndex = 0 Then
                strTemp1 = "0" & strTemp1 & "0"
            ElseIf frm.cmbmmbOpcionesEx5.SelectedIndex = 2 Then
                strTemp1 = "1" & strTemp1 & "1"
            ElseIf frm.cmbmmbOpcionesEx5.SelectedIndex = 1 Then
                strTemp1 = "1" & strTemp1 & "0"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & byteDato & ","
            'TiempoEx5
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpEx5.Text, 3, 1)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & strHighByte & "," & strLowByte & ","
            'EX6
            If frm.rbnmmbAlarmaEx6.Checked Then
                strTemp1 = "000000"
            Else
                strTemp1 = "000001"
            End If
            ' Each input block reads only controls with its own number. Copying a block without
            ' renaming all of them would send another input's settings.
            If frm.cmbmmbOpcionesEx6.SelectedIndex = 0 Then
                strTemp1 = "0" & strTemp1 & "0"
            ElseIf frm.cmbmmbOpcionesEx6.SelectedIndex = 2 Then
                strTemp1 = "1" & strTemp1 & "1"
            ElseIf frm.cmbmmbOpcionesEx6.SelectedIndex = 1 Then
                strTemp1 = "1" & strTemp1 & "0"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & byteDato & ","
            'TiempoEx6
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpEx6.Text, 3, 1)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & strHighByte & "," & strLowByte & ","
            'EX7
            If frm.rbnmmbAlarmaEx7.Checked Then
                strTemp1 = "000000"
            Else
                strTemp1 = "000001"
            End If
            If frm.cmbmmbOpcionesEx7.SelectedIndex = 0 Then
                strTemp1 = "0" & strTemp1 & "0"
            ElseIf frm.cmbmmbOpcionesEx7.SelectedIndex = 2 Then
                strTemp1 = "1" & strTemp1 & "1"
            ElseIf frm.cmbmmbOpcionesEx7.SelectedIndex = 1 Then
                strTemp1 = "1" & strTemp1 & "0"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & byteDato & ","
            'TiempoEx7
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpEx7.Text, 3, 1)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & strHighByte & "," & strLowByte & ","
            'EX8
            If frm.rbnmmbAlarmaEx8.Checked Then
                strTemp1 = "000000"
            Else
                strTemp1 = "000001"
            End If
            If frm.cmbmmbOpcionesEx8.SelectedIndex = 0 Then
                strTemp1 = "0" & strTemp1 & "0"
            ElseIf frm.cmbmmbOpcionesEx8.SelectedIndex = 2 Then
                strTemp1 = "1" & strTemp1 & "1"
            ElseIf frm.cmbmmbOpcionesEx8.SelectedIndex = 1 Then
                strTemp1 = "1" & strTemp1 & "0"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & byteDato & ","
            'TiempoEx8
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpEx8.Text, 3, 1)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & strHighByte & "," & strLowByte & ","
            'EX9
            If frm.rbnmmbAlarmaEx9.Checked Then
                strTemp1 = "000000"
            Else
                strTemp1 = "000001"
            End If
            If frm.cmbmmbOpcionesEx9.SelectedIndex = 0 Then
                strTemp1 = "0" & strTemp1 & "0"
            ElseIf frm.cmbmmbOpcionesEx9.SelectedIndex = 2 Then
                strTemp1 = "1" & strTemp1 & "1"
            ElseIf frm.cmbmmbOpcionesEx9.SelectedIndex = 1 Then
                strTemp1 = "1" & strTemp1 & "0"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & byteDato & ","
            'TiempoEx9
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpEx9.Text, 3, 1)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & strHighByte & "," & strLowByte & ","
            'EX10
            If frm.rbnmmbAlarmaEx10.Checked Then
                strTemp1 = "000000"
            Else
                strTemp1 = "000001"
            End If
            If frm.cmbmmbOpcionesEx10.SelectedIndex = 0 Then
                strTemp1 = "0" & strTemp1 & "0"
            ElseIf frm.cmbmmbOpcionesEx10.SelectedIndex = 2 Then
                strTemp1 = "1" & strTemp1 & "1"
            ElseIf frm.cmbmmbOpcionesEx10.SelectedIndex = 1 Then
                strTemp1 = "1" & strTemp1 & "0"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & byteDato & ","
            'TiempoEx10
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpEx10.Text, 3, 1)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & strHighByte & "," & strLowByte & ","
            'EX11
            If frm.rbnmmbAlarmaEx11.Checked Then
                strTemp1 = "000000"
            Else
                strTemp1 = "000001"
            End If
            If frm.cmbmmbOpcionesEx11.SelectedIndex = 0 Then
                strTemp1 = "0" & strTemp1 & "0"
            ElseIf frm.cmbmmbOpcionesEx11.SelectedIndex = 2 Then
                strTemp1 = "1" & strTemp1 & "1"
            ElseIf frm.cmbmmbOpcionesEx11.SelectedIndex = 1 Then
                strTemp1 = "1" & strTemp1 & "0"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & byteDato & ","
            'TiempoEx11
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpEx11.Text, 3, 1)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & strHighByte & "," & strLowByte & ","
            'EX12
            If frm.rbnmmbAlarmaEx12.Checked Then
                strTemp1 = "000000"
            Else
                strTemp1 = "000001"
            End If
            If frm.cmbmmbOpcionesEx12.SelectedIndex = 0 Then
                strTemp1 = "0" & strTemp1 & "0"
            ElseIf frm.cmbmmbOpcionesEx12.SelectedIndex = 2 Then
                strTemp1 = "1" & strTemp1 & "1"
            ElseIf frm.cmbmmbOpcionesEx12.SelectedIndex = 1 Then
                strTemp1 = "1" & strTemp1 & "0"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & byteDato & ","
            'TiempoEx12
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpEx12.Text, 3, 1)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & strHighByte & "," & strLowByte & ","
            'EX13
            If frm.rbnmmbAlarmaEx13.Checked Then
                strTemp1 = "000000"
            Else
                strTemp1 = "000001"
            End If
            If frm.cmbmmbOpcionesEx13.SelectedIndex = 0 Then
                strTemp1 = "0" & strTemp1 & "0"
            ElseIf frm.cmbmmbOpcionesEx13.SelectedIndex = 2 Then
                strTemp1 = "1" & strTemp1 & "1"
            ElseIf frm.cmbmmbOpcionesEx13.SelectedIndex = 1 Then
                strTemp1 = "1" & strTemp1 & "0"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & byteDato & ","
            'TiempoEx13
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpEx13.Text, 3, 1)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & strHighByte & "," & strLowByte & ","
            'EX14
            If frm.rbnmmbAlarmaEx14.Checked Then
                strTemp1 = "000000"
            Else
                strTemp1 = "000001"
            End If
            If frm.cmbmmbOpcionesEx14.SelectedIndex = 0 Then
                strTemp1 = "0" & strTemp1 & "0"
            ElseIf frm.cmbmmbOpcionesEx14.SelectedIndex = 2 Then
                strTemp1 = "1" & strTemp1 & "1"
            ElseIf frm.cmbmmbOpcionesEx14.SelectedIndex = 1 Then
                strTemp1 = "1" & strTemp1 & "0"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & byteDato & ","
            'TiempoEx14
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpEx14.Text, 3, 1)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & strHighByte & "," & strLowByte & ","
            'EX15
            If frm.rbnmmbAlarmaEx15.Checked Then
                strTemp1 = "000000"
            Else
                strTemp1 = "000001"
            End If
            If frm.cmbmmbOpcionesEx15.SelectedIndex = 0 Then
                strTemp1 = "0" & strTemp1 & "0"
            ElseIf frm.cmbmmbOpcionesEx15.SelectedIndex = 2 Then
                strTemp1 = "1" & strTemp1 & "1"
            ElseIf frm.cmbmmbOpcionesEx15.SelectedIndex = 1 Then
                strTemp1 = "1" & strTemp1 & "0"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & byteDato & ","
            'TiempoEx15
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpEx15.Text, 3, 1)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & strHighByte & "," & strLowByte & ","
            'EX16
            If frm.rbnmmbAlarmaEx16.Checked Then
                strTemp1 = "000000"
            Else
                strTemp1 = "000001"
            End If
            If frm.cmbmmbOpcionesEx16.SelectedIndex = 0 Then
                strTemp1 = "0" & strTemp1 & "0"
            ElseIf frm.cmbmmbOpcionesEx16.SelectedIndex = 2 Then
                strTemp1 = "1" & strTemp1 & "1"
            ElseIf frm.cmbmmbOpcionesEx16.SelectedIndex = 1 Then
                strTemp1 = "1" & strTemp1 & "0"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & byteDato & ","
            'TiempoEx16
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpEx16.Text, 3, 1)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            ' Input 16's time closes frame 6, so no comma follows. Adding an input would need a
            ' new block here and a larger count in the frame 6 header.
            strVectorTxMMB02(6) = strVectorTxMMB02(6) & strHighByte & "," & strLowByte

            '________________________________
            'Octavo Comando de Escritura CM243
            '________________________________
            strVectorTxMMB02(7) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",243,38,"
            'Tension Bateria baja
            byteDato = ConvertirDecimalEntero(frm.txtmmbTensionBateriaBaja.Text, 2, 2)
            ' The battery value goes out as two bytes. Frame 7 (start 243, 38 values) continues
            ' with the two SMS limits, analog inputs 1 and 2 with their alarm levels, two
            ' radio-channel bytes, the panel minimum, the maximum temperature, outputs 1 to 4, the
            ' GPS on and off times, a two-byte radius, the GPS quality and satellite counts, and
            ' five time-offset values.
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & strHighByte & "," & strLowByte & ","
            'Max SMSxdia SIM1
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & frm.nudmmbMaxSMSxdiaGSM1.Value & ","
            'Max SMSxdia SIM2
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & frm.nudmmbMaxSMSxdiaGSM2.Value & ","
            'Entrada Analogica 1 pulsante
            If frmMain.chkPulsanteEntradaAnal1.CheckState = CheckState.Checked Then
                ' Analog input 1 byte. The push-button flag is the sixth character, and the input
                ' type adds two more: "01" for voltage, "10" for current, "00" when neither radio
                ' button is checked. Push button on with current gives "00000110".
                strTemp1 = "000001"
            Else
                strTemp1 = "000000"
            End If
            'Entrada Analogica 1 tension 
            If frm.rbnmmbEntradaAnal1_Tension.Checked Then
                strTemp1 = strTemp1 & "01"
            ElseIf frm.rbnmmbEntradaAnal1_Corriente.Checked Then
                strTemp1 = strTemp1 & "10"
            Else
                strTemp1 = strTemp1 & "00"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & byteDato & ","

            ' Alarm level for analog input 1, converted with 2,2 and sent as two bytes, high byte
            ' first.
            byteDato = ConvertirDecimalEntero(frm.txtmmbEnt1_Alarma.Text, 2, 2)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & strHighByte & "," & strLowByte & ","
            'Canal Radio SIM1
            strTemp1 = ""
            ' Radio-channel byte for SIM1. Control 1 is the last character, and control 2 is the
            ' one before it, behind six fixed zeros. Both checked gives "00000011", and only
            ' control 2 checked gives "00000010".
            If frm.chkmmbTXsmsCControl1_1.CheckState = CheckState.Checked Then
                strTemp1 = "1"
            Else
                strTemp1 = "0"
            End If
            If frm.chkmmbTXsmsCControl2_1.CheckState = CheckState.Checked Then
                strTemp1 = "0000001" & strTemp1
            Else
                strTemp1 = "0000000" & strTemp1
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & byteDato & ","
            'Canal Radio SIM2
            strTemp1 = ""
            ' The SIM2 byte uses the same two-flag layout with its own checkboxes.
            If frm.chkmmbTXsmsCControl1_2.CheckState = CheckState.Checked Then
                strTemp1 = "1"
            Else
                strTemp1 = "0"
            End If
            If frm.chkmmbTXsmsCControl2_2.CheckState = CheckState.Checked Then
                strTemp1 = "0000001" & strTemp1
            Else
                strTemp1 = "0000000" & strTemp1
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & byteDato & ","
            'Entrada Analogica 2 pulsante
            If frmMain.chkPulsanteEntradaAnal2.CheckState = CheckState.Checked Then
                ' Analog input 2 uses the same push-button and type layout as input 1, followed by
                ' its own two-byte alarm level.
                strTemp1 = "000001"
            Else
                strTemp1 = "000000"
            End If
            'Entrada Analogica 2 Tipo 
            If frm.rbnmmbEntradaAnal2_Tension.Checked Then
                strTemp1 = strTemp1 & "01"
            ElseIf frm.rbnmmbEntradaAnal2_Corriente.Checked Then
                strTemp1 = strTemp1 & "10"
            Else
                strTemp1 = strTemp1 & "00"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & byteDato & ","

            byteDato = ConvertirDecimalEntero(frm.txtmmbEnt2_Alarma.Text, 2, 2)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & strHighByte & "," & strLowByte & ","
            'Tension Alimentación Panel Min
            byteDato = ConvertirDecimalEntero(frm.txtmmbAP_Minima.Text, 2, 2)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & strHighByte & "," & strLowByte & ","
            'Maxima Temperatura
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & frm.nudmmbMaximaTemperatura.Value & ","
            'Salida 1 Configuración
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & frm.cmbmmbConfSalida1.SelectedIndex & ","
            'Salida 1 Tmp
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpSal1.Text, 3, 1)
            ' Each output is sent as two entries: the configuration combo index, then its time as
            ' two bytes, which makes three values per output. Outputs 2 to 4 follow here the same
            ' way. Outputs 5 to 9 and the power output do the same in frame 8.
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & strHighByte & "," & strLowByte & ","
            'Salida 2 Configuración
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & frm.cmbmmbConfSalida2.SelectedIndex & ","
            'Salida 2 Tmp
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpSal2.Text, 3, 1)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & strHighByte & "," & strLowByte & ","
            'Salida 3 Configuración
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & frm.cmbmmbConfSalida3.SelectedIndex & ","
            'Salida 3 Tmp
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpSal3.Text, 3, 1)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & strHighByte & "," & strLowByte & ","
            'Salida 4 Configuración
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & frm.cmbmmbConfSalida4.SelectedIndex & ","
            'Salida 4 Tmp
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpSal4.Text, 3, 1)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & strHighByte & "," & strLowByte & ","
            'On Control GPS
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & frm.nudmmbTiempoGPSOn.Value & ","
            'Off Control GPS
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & frm.nudmmbTiempoGPSOff.Value & ","
            'RadioBorneo
            byteDato = Convert.ToInt32(frm.nudmmbRadioBorneo.Value)
            ' The radius is a two-byte value, so it counts as 2 in the frame's 38.
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & strHighByte & "," & strLowByte & ","
            'Min Calidad GPS
            byteDato = ConvertirDecimalEntero(frm.txtmmbMinCalidadGPS.Text, 1, 1)
            ' GPS quality is converted with the arguments 1,1 and appended as a single field with
            ' no split, so its result has to stay within one byte.
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & byteDato & ","
            'Min Cantidad de Satélites GPS
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & frm.nudmmbMinCantidadSatelites.Value & ","

            'Desvio Horario
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & frm.cmbmmbDesviohorario.SelectedIndex & ","
            'Desvio Horas
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & frm.nudmmbDesvioHoras.Value & ","
            'Desvio Minutos
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & frm.nudmmbDesvioMinutos.Value & ","
            'Mes Hora COn Adelanto
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & frm.cmbmmbMesAdelantoHora.SelectedIndex & ","
            'Mes Hora Con Atraso
            strVectorTxMMB02(7) = strVectorTxMMB02(7) & frm.cmbmmbMesAtrasoHora.SelectedIndex

            '________________________________
            'Noveno Comando de Escritura CM281
            '________________________________
            strVectorTxMMB02(8) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",281,18,"
            'Salida 5 Configuración
            strVectorTxMMB02(8) = strVectorTxMMB02(8) & frm.cmbmmbConfSalida5.SelectedIndex & ","
            'Salida 5 Tmp
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpSal5.Text, 3, 1)
            ' Frame 8 (start 281, 18 values) holds six outputs of three values each (index, high
            ' byte, low byte): 6 x 3 = 18.
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(8) = strVectorTxMMB02(8) & strHighByte & "," & strLowByte & ","
            'Salida 6 Configuración
            strVectorTxMMB02(8) = strVectorTxMMB02(8) & frm.cmbmmbConfSalida6.SelectedIndex & ","
            'Salida 6 Tmp
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpSal6.Text, 3, 1)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(8) = strVectorTxMMB02(8) & strHighByte & "," & strLowByte & ","
            'Salida 7 Configuración
            strVectorTxMMB02(8) = strVectorTxMMB02(8) & frm.cmbmmbConfSalida7.SelectedIndex & ","
            'Salida 7 Tmp
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpSal7.Text, 3, 1)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(8) = strVectorTxMMB02(8) & strHighByte & "," & strLowByte & ","
            'Salida 8 Configuración
            strVectorTxMMB02(8) = strVectorTxMMB02(8) & frm.cmbmmbConfSalida8.SelectedIndex & ","
            'Salida 8 Tmp
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpSal8.Text, 3, 1)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(8) = strVectorTxMMB02(8) & strHighByte & "," & strLowByte & ","
            'Salida 9 Configuración
            strVectorTxMMB02(8) = strVectorTxMMB02(8) & frm.cmbmmbConfSalida9.SelectedIndex & ","
            'Salida 9 Tmp
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpSal9.Text, 3, 1)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(8) = strVectorTxMMB02(8) & strHighByte & "," & strLowByte & ","
            'Salida Pot Configuración
            strVectorTxMMB02(8) = strVectorTxMMB02(8) & frm.cmbmmbConfSalidaPot.SelectedIndex & ","
            'Salida Pot Tmp
            byteDato = ConvertirDecimalEntero(frm.txtmmbTmpSalPot.Text, 3, 1)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            ' The power output's time closes frame 8, so no comma follows.
            strVectorTxMMB02(8) = strVectorTxMMB02(8) & strHighByte & "," & strLowByte

            '________________________________
            'Décimo Comando de Escritura CM299
            '________________________________
            strVectorTxMMB02(9) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",299,43,"
            'Entrada Analogica 3 pulsante
            If frmMain.chkPulsanteEntradaAnal3.CheckState = CheckState.Checked Then
                ' Frame 9 (start 299, 43 values) mixes analog inputs 3 to 6, four NMEA/Ethernet
                ' routing bytes, Iridium settings, the four-byte MMSI, AIS values, beacon current
                ' limits and a few timers. The count of 43 equals the sum of the one-, two- and
                ' four-byte entries appended below.
                strTemp1 = "000001"
            Else
                strTemp1 = "000000"
            End If
            'Entrada Analogica 3 Tipo
            If frm.rbnmmbEntradaAnal3_Tension.Checked Then
                strTemp1 = strTemp1 & "01"
            ElseIf frm.rbnmmbEntradaAnal3_Corriente.Checked Then
                strTemp1 = strTemp1 & "10"
            Else
                strTemp1 = strTemp1 & "00"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            ' The type byte comes before its two-byte alarm level, matching the order used for
            ' analog inputs 1 and 2.
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & byteDato & ","
            byteDato = ConvertirDecimalEntero(frm.txtmmbEnt3_Alarma.Text, 2, 2)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & strHighByte & "," & strLowByte & ","
            'NMEA1 Y ETH1
            strTemp1 = "000000"
            ' Routing byte for port 1: six zeros, then the NMEA flag, then the Ethernet flag as
            ' the last character. NMEA alone gives "00000010", and Ethernet alone gives
            ' "00000001".
            If frm.chkmmbNMEA1.CheckState = CheckState.Checked Then
                strTemp1 = strTemp1 & "1"
            Else
                strTemp1 = strTemp1 & "0"
            End If
            If frm.chkmmbEthernet1.CheckState = CheckState.Checked Then
                strTemp1 = strTemp1 & "1"
            Else
                strTemp1 = strTemp1 & "0"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & byteDato & ","
            'NMEA2 Y ETH2
            strTemp1 = "000000"
            ' Port 2 uses the same two-flag layout. The LAN and Iridium pairs further down repeat
            ' it again.
            If frm.chkmmbNMEA2.CheckState = CheckState.Checked Then
                strTemp1 = strTemp1 & "1"
            Else
                strTemp1 = strTemp1 & "0"
            End If
            If frm.chkmmbEthernet2.CheckState = CheckState.Checked Then
                strTemp1 = strTemp1 & "1"
            Else
                strTemp1 = strTemp1 & "0"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & byteDato & ","
            'Entrada Analogica 4 pulsante
            If frmMain.chkPulsanteEntradaAnal4.CheckState = CheckState.Checked Then
                strTemp1 = "000001"
            Else
                strTemp1 = "000000"
            End If
            'Entrada Analogica 4 Tipo
            If frm.rbnmmbEntradaAnal4_Tension.Checked Then
                strTemp1 = strTemp1 & "01"
            ElseIf frm.rbnmmbEntradaAnal4_Corriente.Checked Then
                strTemp1 = strTemp1 & "10"
            Else
                strTemp1 = strTemp1 & "00"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & byteDato & ","
            byteDato = ConvertirDecimalEntero(frm.txtmmbEnt4_Alarma.Text, 2, 2)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & strHighByte & "," & strLowByte & ","
            'NMEA LAN Y ETH LAN
            strTemp1 = "000000"
            If frm.chkmmbNMEA_LAN.CheckState = CheckState.Checked Then
                strTemp1 = strTemp1 & "1"
            Else
                strTemp1 = strTemp1 & "0"
            End If
            If frm.chkmmbEthernet_LAN.CheckState = CheckState.Checked Then
                strTemp1 = strTemp1 & "1"
            Else
                strTemp1 = strTemp1 & "0"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & byteDato & ","
            'NMEA Iridium Y ETH Iridium
            strTemp1 = "000000"
            If frm.chkmmbNMEA_Iridium.CheckState = CheckState.Checked Then
                strTemp1 = strTemp1 & "1"
            Else
                strTemp1 = strTemp1 & "0"
            End If
            If frm.chkmmbEthernet_Iridium.CheckState = CheckState.Checked Then
                strTemp1 = strTemp1 & "1"
            Else
                strTemp1 = strTemp1 & "0"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & byteDato & ","
            'Entrada Analogica 5 pulsante
            If frmMain.chkPulsanteEntradaAnal5.CheckState = CheckState.Checked Then
                strTemp1 = "000001"
            Else
                strTemp1 = "000000"
            End If
            'Entrada Analogica 5 Tipo
            If frm.rbnmmbEntradaAnal5_Tension.Checked Then
                strTemp1 = strTemp1 & "01"
            ElseIf frm.rbnmmbEntradaAnal5_Corriente.Checked Then
                strTemp1 = strTemp1 & "10"
            Else
                strTemp1 = strTemp1 & "00"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & byteDato & ","
            byteDato = ConvertirDecimalEntero(frm.txtmmbEnt5_Alarma.Text, 2, 2)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & strHighByte & "," & strLowByte & ","
            'Reset Iridium sin registrar
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & frm.nudmmbResetIridiumSinRegistrar.Value & ","
            'Max Mensajes Iridium Dia
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & frm.nudmmbMaxMensajesIridimDia.Value & ","
            'Entrada Analogica 6 pulsante
            If frmMain.chkPulsanteEntradaAnal6.CheckState = CheckState.Checked Then
                strTemp1 = "000001"
            Else
                strTemp1 = "000000"
            End If
            'Entrada Analogica 6 Tipo
            If frm.rbnmmbEntradaAnal6_Tension.Checked Then
                strTemp1 = strTemp1 & "01"
            ElseIf frm.rbnmmbEntradaAnal6_Corriente.Checked Then
                strTemp1 = strTemp1 & "10"
            Else
                strTemp1 = strTemp1 & "00"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & byteDato & ","
            byteDato = ConvertirDecimalEntero(frm.txtmmbEnt6_Alarma.Text, 2, 2)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & strHighByte & "," & strLowByte & ","
            'Radio Iridium
            strTemp1 = "0000000"
            ' The Iridium radio flag is the last of eight characters, so this byte is always
            ' "00000001" or "00000000".
            If frm.chkmmbDispositivosIridium.CheckState = CheckState.Checked Then
                strTemp1 = strTemp1 & "1"
            Else
                strTemp1 = strTemp1 & "0"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & byteDato & ","
            'Puerto Iridium
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & frmMain.cmbmmbPuertoIridium.SelectedIndex & ","
            'MMSI
            Dim longMMSI As Long = Convert.ToInt64(frm.nudmmbNumeroMMSI.Value)

            ' The MMSI goes out as four bytes with the same big-endian split used for PUK1,
            ' reusing the same variables. For example, 123456789 splits into halves 1883 and 52501
            ' and goes out as 7,91,205,21.
            byteMSW = CInt(longMMSI \ 65536)
            byteLSW = CInt(longMMSI Mod 65536)
            byteMSB0 = byteMSW \ 256     'MSB
            byteMSB1 = byteMSW Mod 256   'LSB
            byteLSB0 = byteLSW \ 256     'MSB
            byteLSB1 = byteLSW Mod 256   'LSB

            strVectorTxMMB02(9) = strVectorTxMMB02(9) & byteMSB0 & "," & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","

            'Canal AIS
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & frm.cmbmmbCanalAis.SelectedIndex & ","
            'DAC
            byteDato = Convert.ToInt32(frm.nudmmbDAC.Value)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            ' DAC gets the usual two-byte split. For example, 1000 goes out as 3,232.
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & strHighByte & "," & strLowByte & ","
            'FI
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & frm.nudnudmmbFI.Value & ","
            'Corriente Panel Solar
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & frm.cmbmmbCorrientePanelSolar.SelectedIndex & ","
            'Corriente Baliza
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & frm.cmbmmbCorrienteBaliza.SelectedIndex & ","
            'Max Corriente Baliza
            byteDato = ConvertirDecimalEntero(frm.txtmmbMaxCorrienteBaliza.Text, 2, 2)
            ' This limit and the next two thresholds are converted with 2,2 and sent as two bytes
            ' each, high byte first.
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & strHighByte & "," & strLowByte & ","
            'Tension Buena FNoche
            byteDato = ConvertirDecimalEntero(frm.txtmmbBuenFnoche.Text, 2, 2)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & strHighByte & "," & strLowByte & ","
            'Minima detección noche
            byteDato = ConvertirDecimalEntero(frm.txtmmbMinDetecNoche.Text, 2, 2)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & strHighByte & "," & strLowByte & ","
            'Tiempo Detección día
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & frm.nudmmbTmpDetectDia.Value & ","
            'Racon Ais 1
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & frm.cmbmmbRaconAis1.SelectedIndex & ","
            'RaconAis 2
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & frm.cmbmmbRaconAis2.SelectedIndex & ","
            'Periodo TX Ais
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & frm.nudmmbPeriodoTXAis.Value & ","
            'Tiempo Minimo interrogacion Ais
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & frm.nudMinInterrogacionMF12.Value & ","
            'Maxima variacion distancia
            byteDato = Convert.ToInt32(frm.nudmmbMaximaVariacionDist.Value)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            ' The last value of frame 9, so no comma follows.
            strVectorTxMMB02(9) = strVectorTxMMB02(9) & strHighByte & "," & strLowByte

            '________________________________
            'Onceavo Comando de Escritura CM342
            '________________________________
            strVectorTxMMB02(10) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",342,10,"
            'Grados Latitud
            strVectorTxMMB02(10) = strVectorTxMMB02(10) & frm.nudmmbGradosLatitud.Value & ","
            'Minutos Latitud
            strVectorTxMMB02(10) = strVectorTxMMB02(10) & frm.nudmmbMinutosLatitud.Value & ","
            'Miles Minuto Latitud
            byteDato = Convert.ToInt32(frm.nudmmbMilesMinutosLatitud.Value)
            ' Frame 10 (start 342, 10 values) holds latitude and longitude. Each is sent as
            ' degrees, minutes, a two-byte part from the Miles control, and a hemisphere combo
            ' index: 1+1+2+1 per coordinate, twice.
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(10) = strVectorTxMMB02(10) & strHighByte & "," & strLowByte & ","
            'N_SLatitudTeorica Cardinal Latitud 
            strVectorTxMMB02(10) = strVectorTxMMB02(10) & frm.cmbmmbN_S_Teorica.SelectedIndex & ","
            'Grados Longitud
            strVectorTxMMB02(10) = strVectorTxMMB02(10) & frm.nudmmbGradosLongitud.Value & ","
            'Minutos Longitud
            strVectorTxMMB02(10) = strVectorTxMMB02(10) & frm.nudmmbMinutosLongitud.Value & ","
            'Miles Minuto Longitud
            byteDato = Convert.ToInt32(frm.nudmmbMilesMinutosLongitud.Value)
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(10) = strVectorTxMMB02(10) & strHighByte & "," & strLowByte & ","
            'E_OLongitudTeorica Cardinal LngitudTeorica
            strVectorTxMMB02(10) = strVectorTxMMB02(10) & frm.cmbmmbE_O_Teorica.SelectedIndex

            '________________________________
            'Doceavo Comando de Escritura CM352
            '________________________________
            strVectorTxMMB02(11) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",352,32,"
            'Centro de control principal SIM1
            strVectorTxMMB02(11) = strVectorTxMMB02(11) & frm.txtmmbCentroControl1GSM1.TextLength() & ","
            ' Frame 11 (start 352, 32 values) holds two control-centre numbers. Each is a length
            ' plus 15 character slots (2 x 16 = 32), so these slots are one wider than the 14 used
            ' for the IDs.
            For i As Integer = 0 To frm.txtmmbCentroControl1GSM1.TextLength() - 1
                strVectorTxMMB02(11) = strVectorTxMMB02(11) & Asc(CharAt(frm.txtmmbCentroControl1GSM1.Text, i)) & ","
            Next i
            'Añadimos padding
            strVectorTxMMB02(11) = strVectorTxMMB02(11).PadRight(strVectorTxMMB02(11).Length + (15 - frm.txtmmbCentroControl1GSM1.Text.Length), ",")

            'Centro de control secundario SIM1
            strVectorTxMMB02(11) = strVectorTxMMB02(11) & frm.txtmmbCentroControl2GSM1.TextLength() & ","
            For i As Integer = 0 To frm.txtmmbCentroControl2GSM1.TextLength() - 1
                strVectorTxMMB02(11) = strVectorTxMMB02(11) & Asc(CharAt(frm.txtmmbCentroControl2GSM1.Text, i)) & ","
            Next i
            'Añadimos padding
            strVectorTxMMB02(11) = strVectorTxMMB02(11).PadRight(strVectorTxMMB02(11).Length + (15 - frm.txtmmbCentroControl2GSM1.Text.Length), ",")
            ' The second number's padding ends the frame, so its trailing comma is removed.
            strVectorTxMMB02(11) = strVectorTxMMB02(11).Substring(0, strVectorTxMMB02(11).Length - 1)

            '________________________________
            'Trece Comando de Escritura CM384
            '________________________________
            strVectorTxMMB02(12) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",384,48,"

            'PIN2
            byteDato = Convert.ToInt32(frm.nudmmbPIN2.Value)
            ' Frame 12 (start 384, 48 values) repeats the SIM1 settings for SIM2: PIN2 (2), PUK2
            ' (4), band byte (1), two DNS addresses (8), and the APN length plus 32 slots (33). In
            ' total: 2+4+1+8+33=48.
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(12) = strVectorTxMMB02(12) & strHighByte & "," & strLowByte & ","
            'PUK2
            longPUK = Convert.ToInt64(frm.nudmmbPUK2.Value)

            ' PUK2 gets the same four-byte split as PUK1. longPUK and the byte variables are
            ' overwritten here.
            byteMSW = CInt(longPUK \ 65536)
            byteLSW = CInt(longPUK Mod 65536)
            byteMSB0 = byteMSW \ 256     'MSB
            byteMSB1 = byteMSW Mod 256   'LSB
            byteLSB0 = byteLSW \ 256     'MSB
            byteLSB1 = byteLSW Mod 256   'LSB

            strVectorTxMMB02(12) = strVectorTxMMB02(12) & byteMSB0 & "," & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","

            'Bandas de contacto
            strTemp1 = ""
            ' The SIM2 band byte has the same character order as SIM1's: GSM850 leftmost and
            ' auto-band rightmost.
            If frm.chkmmbAutobanda2.CheckState = CheckState.Checked Then
                strTemp1 = "001"
            Else
                strTemp1 = "000"
            End If
            'PCS1900
            If frm.chkmmbPCS1900_2.CheckState = CheckState.Checked Then
                strTemp1 = "1" & strTemp1
            Else
                strTemp1 = "0" & strTemp1
            End If
            'PCS1800
            If frm.chkmmbPCS1800_2.CheckState = CheckState.Checked Then
                strTemp1 = "1" & strTemp1
            Else
                strTemp1 = "0" & strTemp1
            End If
            'DCS1800
            If frm.chkmmbDCS1800_2.CheckState = CheckState.Checked Then
                strTemp1 = "1" & strTemp1
            Else
                strTemp1 = "0" & strTemp1
            End If
            'GSM900
            If frm.chkmmbGSM900_2.CheckState = CheckState.Checked Then
                strTemp1 = "1" & strTemp1
            Else
                strTemp1 = "0" & strTemp1
            End If
            'GSM850
            If frm.chkmmbGSM850_2.CheckState = CheckState.Checked Then
                strTemp1 = "1" & strTemp1
            Else
                strTemp1 = "0" & strTemp1
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            ' The DNS addresses below are copied as typed, just as in frame 1.
            strVectorTxMMB02(12) = strVectorTxMMB02(12) & byteDato & ","
            'DNS1
            strVectorTxMMB02(12) = strVectorTxMMB02(12) & frm.txtmmbDNS1_a_2.Text & "," & frm.txtmmbDNS1_b_2.Text & "," & frm.txtmmbDNS1_c_2.Text & "," & frm.txtmmbDNS1_d_2.Text & ","
            'DNS2
            strVectorTxMMB02(12) = strVectorTxMMB02(12) & frm.txtmmbDNS2_a_2.Text & "," & frm.txtmmbDNS2_b_2.Text & "," & frm.txtmmbDNS2_c_2.Text & "," & frm.txtmmbDNS2_d_2.Text & ","
            'APN
            strVectorTxMMB02(12) = strVectorTxMMB02(12) & frm.txtmmbAPN2.TextLength() & ","
            ' The SIM2 APN uses 32 slots. After the padding, the Substring removes the comma that
            ' would otherwise end the frame.
            For i As Integer = 0 To frm.txtmmbAPN2.TextLength() - 1
                strVectorTxMMB02(12) = strVectorTxMMB02(12) & Asc(CharAt(frm.txtmmbAPN2.Text, i)) & ","
            Next i
            strVectorTxMMB02(12) = strVectorTxMMB02(12).PadRight(strVectorTxMMB02(12).Length + (32 - frm.txtmmbAPN2.TextLength), ",")
            strVectorTxMMB02(12) = strVectorTxMMB02(12).Substring(0, strVectorTxMMB02(12).Length - 1)

            '________________________________
            'Catorceavo Comando de Escritura CM432
            '________________________________
            strVectorTxMMB02(13) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",432,33,"

            'Usuario GPRS2
            strVectorTxMMB02(13) = strVectorTxMMB02(13) & frm.txtmmbUsuarioGPRS2.TextLength() & ","
            ' Frame 13 (start 432, 33 values) holds the GPRS2 user as a length plus 32 slots.
            For i As Integer = 0 To frm.txtmmbUsuarioGPRS2.TextLength() - 1
                strVectorTxMMB02(13) = strVectorTxMMB02(13) & Asc(CharAt(frm.txtmmbUsuarioGPRS2.Text, i)) & ","
            Next i
            strVectorTxMMB02(13) = strVectorTxMMB02(13).PadRight(strVectorTxMMB02(13).Length + (32 - frm.txtmmbUsuarioGPRS2.TextLength), ",")
            strVectorTxMMB02(13) = strVectorTxMMB02(13).Substring(0, strVectorTxMMB02(13).Length - 1)

            '________________________________
            'Quince Comando de Escritura CM465
            '________________________________
            strVectorTxMMB02(14) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",465,33,"
            'Clave GPRS2
            strVectorTxMMB02(14) = strVectorTxMMB02(14) & frm.txtmmbClaveGPRS2.TextLength() & ","
            ' Frame 14 (start 465, 33 values) holds the GPRS2 password in the same layout.
            For i As Integer = 0 To frm.txtmmbClaveGPRS2.TextLength() - 1
                strVectorTxMMB02(14) = strVectorTxMMB02(14) & Asc(CharAt(frm.txtmmbClaveGPRS2.Text, i)) & ","
            Next i
            strVectorTxMMB02(14) = strVectorTxMMB02(14).PadRight(strVectorTxMMB02(14).Length + (32 - frm.txtmmbClaveGPRS2.TextLength), ",")
            strVectorTxMMB02(14) = strVectorTxMMB02(14).Substring(0, strVectorTxMMB02(14).Length - 1)

            '________________________________
            'Dieciseisavo Comando de Escritura CM498
            '________________________________
            strVectorTxMMB02(15) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",498,33,"
            'Direccion GPRS2
            strVectorTxMMB02(15) = strVectorTxMMB02(15) & frm.txtmmbDireccionGPRS2.TextLength() & ","
            ' Frame 15 (start 498, 33 values) holds the GPRS2 address. Unlike the GPRS1 address,
            ' it fills its frame alone, so its final comma is removed.
            For i As Integer = 0 To frm.txtmmbDireccionGPRS2.TextLength() - 1
                strVectorTxMMB02(15) = strVectorTxMMB02(15) & Asc(CharAt(frm.txtmmbDireccionGPRS2.Text, i)) & ","
            Next i
            strVectorTxMMB02(15) = strVectorTxMMB02(15).PadRight(strVectorTxMMB02(15).Length + (32 - frm.txtmmbDireccionGPRS2.TextLength), ",")
            strVectorTxMMB02(15) = strVectorTxMMB02(15).Substring(0, strVectorTxMMB02(15).Length - 1)

            '________________________________
            'Diecisieteavo Comando de Escritura CM531
            '________________________________
            strVectorTxMMB02(16) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",531,38,"
            'Tipo conexión GPRS2
            strVectorTxMMB02(16) = strVectorTxMMB02(16) & frm.cmbmmbTipoConexionGRPS2.SelectedIndex & ","
            'Puerto GPRS2
            byteDato = Convert.ToInt32(frm.nudmmbPuertoGPRS2.Value)
            ' Frame 16 (start 531, 38 values) holds the GPRS2 type (1), port (2), mode (1),
            ' minutes without a client (1) and the AP input byte (1). Then come two more
            ' control-centre numbers of 16 fields each: 6+16+16=38.
            strHighByte = byteDato \ 256
            strLowByte = byteDato Mod 256
            strVectorTxMMB02(16) = strVectorTxMMB02(16) & strHighByte & "," & strLowByte & ","
            'Modo conexion GPRS2
            strVectorTxMMB02(16) = strVectorTxMMB02(16) & frm.cmbmmbModoConexionGPRS2.SelectedIndex & ","
            'Minutos Sin cliente GPRS2
            strVectorTxMMB02(16) = strVectorTxMMB02(16) & frm.nudmmbMinSinClienteGPRS2.Value & ","

            'Entrada Anal AP
            If frmMain.chkPulsanteEntradaAP.CheckState = CheckState.Checked Then
                ' AP input byte. The push-button flag is the sixth character and the enable flag
                ' the eighth; the seventh is always 0. Both on gives "00000101".
                strTemp1 = "000001"
            Else
                strTemp1 = "000000"
            End If
            'Entrada AP
            If frm.chkmmbEntradaAP_Habilitada.CheckState = CheckState.Checked Then
                strTemp1 = strTemp1 & "01"
            Else
                strTemp1 = strTemp1 & "00"
            End If
            byteDato = BinaryStringToInteger(strTemp1)
            strVectorTxMMB02(16) = strVectorTxMMB02(16) & byteDato & ","

            'Centro control SIM3
            strVectorTxMMB02(16) = strVectorTxMMB02(16) & frm.txtmmbCentroControl1GSM2.TextLength() & ","
            ' The numbers labelled SIM3 and SIM4 come from the GSM2 text boxes and use
            ' 15-character slots, as in frame 11.
            For i As Integer = 0 To frm.txtmmbCentroControl1GSM2.TextLength() - 1
                strVectorTxMMB02(16) = strVectorTxMMB02(16) & Asc(CharAt(frm.txtmmbCentroControl1GSM2.Text, i)) & ","
            Next i
            strVectorTxMMB02(16) = strVectorTxMMB02(16).PadRight(strVectorTxMMB02(16).Length + (15 - frm.txtmmbCentroControl1GSM2.Text.Length), ",")

            'Centro control SIM4
            strVectorTxMMB02(16) = strVectorTxMMB02(16) & frm.txtmmbCentroControl2GSM2.TextLength() & ","
            For i As Integer = 0 To frm.txtmmbCentroControl2GSM2.TextLength() - 1
                strVectorTxMMB02(16) = strVectorTxMMB02(16) & Asc(CharAt(frm.txtmmbCentroControl2GSM2.Text, i)) & ","
            Next i
            'Añiadimos padding
            strVectorTxMMB02(16) = strVectorTxMMB02(16).PadRight(strVectorTxMMB02(16).Length + (15 - frm.txtmmbCentroControl2GSM2.Text.Length), ",")
            ' Frame 16 is the last frame both branches share, and its trailing comma is removed
            ' here.
            strVectorTxMMB02(16) = strVectorTxMMB02(16).Substring(0, strVectorTxMMB02(16).Length - 1)

            'Solo cuando se incluyen descripciones
            If frmMain.chkmmbIncluirDescripciones.CheckState = CheckState.Checked Then

                ' With descriptions, the array grows to 32 slots, and Preserve keeps frames 0 to
                ' 16. Frames 17 to 27 carry the description texts. The frames starting at 1024,
                ' 1062, 1100 and 1131 therefore move to slots 28 to 31. Without descriptions,
                ' those frames sit in slots 17 to 20.
                ReDim Preserve strVectorTxMMB02(31)

                ' Description frames hold texts with no length field. Each text is its character
                ' codes plus empty fields up to 14, so three texts give 42 values.
                strVectorTxMMB02(17) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",569,42,"

                'DescripcionAnal1
                For i As Integer = 0 To frm.txtmmbDescripcionAnal1.TextLength() - 1
                    strVectorTxMMB02(17) = strVectorTxMMB02(17) & Asc(CharAt(frm.txtmmbDescripcionAnal1.Text, i)) & ","
                Next i
                strVectorTxMMB02(17) = strVectorTxMMB02(17).PadRight(strVectorTxMMB02(17).Length + (14 - frm.txtmmbDescripcionAnal1.TextLength), ",")

                'DescripcionAnal2
                For i As Integer = 0 To frm.txtmmbDescripcionAnal2.TextLength() - 1
                    strVectorTxMMB02(17) = strVectorTxMMB02(17) & Asc(CharAt(frm.txtmmbDescripcionAnal2.Text, i)) & ","
                Next i
                strVectorTxMMB02(17) = strVectorTxMMB02(17).PadRight(strVectorTxMMB02(17).Length + (14 - frm.txtmmbDescripcionAnal2.TextLength), ",")

                'DescripcionAnal3
                For i As Integer = 0 To frm.txtmmbDescripcionAnal3.TextLength() - 1
                    strVectorTxMMB02(17) = strVectorTxMMB02(17) & Asc(CharAt(frm.txtmmbDescripcionAnal3.Text, i)) & ","
                Next i
                strVectorTxMMB02(17) = strVectorTxMMB02(17).PadRight(strVectorTxMMB02(17).Length + (14 - frm.txtmmbDescripcionAnal3.TextLength), ",")

                ' The last text's padding leaves a trailing comma, which is removed here.
                strVectorTxMMB02(17) = strVectorTxMMB02(17).Substring(0, strVectorTxMMB02(17).Length - 1)

                '________________________________
                'Dieciochoavo Comando de Escritura CM611
                '________________________________
                strVectorTxMMB02(18) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",611,42,"
                'DescripcionAnal4
                For i As Integer = 0 To frm.txtmmbDescripcionAnal4.TextLength() - 1
                    ' Frame 18 (start 611, 42 values) holds analog descriptions 4 to 6 in the same
                    ' 14-slot layout.
                    strVectorTxMMB02(18) = strVectorTxMMB02(18) & Asc(CharAt(frm.txtmmbDescripcionAnal4.Text, i)) & ","
                Next i
                strVectorTxMMB02(18) = strVectorTxMMB02(18).PadRight(strVectorTxMMB02(18).Length + (14 - frm.txtmmbDescripcionAnal4.TextLength), ",")
                'DescripcionAnal5
                For i As Integer = 0 To frm.txtmmbDescripcionAnal5.TextLength() - 1
                    strVectorTxMMB02(18) = strVectorTxMMB02(18) & Asc(CharAt(frm.txtmmbDescripcionAnal5.Text, i)) & ","
                Next i
                strVectorTxMMB02(18) = strVectorTxMMB02(18).PadRight(strVectorTxMMB02(18).Length + (14 - frm.txtmmbDescripcionAnal5.TextLength), ",")
                'DescripcionAnal6
                For i As Integer = 0 To frm.txtmmbDescripcionAnal6.TextLength() - 1
                    strVectorTxMMB02(18) = strVectorTxMMB02(18) & Asc(CharAt(frm.txtmmbDescripcionAnal6.Text, i)) & ","
                Next i
                strVectorTxMMB02(18) = strVectorTxMMB02(18).PadRight(strVectorTxMMB02(18).Length + (14 - frm.txtmmbDescripcionAnal6.TextLength), ",")
                strVectorTxMMB02(18) = strVectorTxMMB02(18).Substring(0, strVectorTxMMB02(18).Length - 1)

                '________________________________
                'Diecinueveavo Comando de Escritura CM653
                '________________________________
                strVectorTxMMB02(19) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",653,42,"
                'DescripcionEx1
                For i As Integer = 0 To frm.txtmmbDescripcionEx1.TextLength() - 1
                    ' Frames 19 to 23 (starts 653 to 821, in steps of 42) hold input descriptions
                    ' 1 to 15, three per frame. Frame 24 then mixes input 16 with outputs 1 and 2.
                    strVectorTxMMB02(19) = strVectorTxMMB02(19) & Asc(CharAt(frm.txtmmbDescripcionEx1.Text, i)) & ","
                Next i
                strVectorTxMMB02(19) = strVectorTxMMB02(19).PadRight(strVectorTxMMB02(19).Length + (14 - frm.txtmmbDescripcionEx1.TextLength), ",")
                'DescripcionEx2
                For i As Integer = 0 To frm.txtmmbDescripcionEx2.TextLength() - 1
                    strVectorTxMMB02(19) = strVectorTxMMB02(19) & Asc(CharAt(frm.txtmmbDescripcionEx2.Text, i)) & ","
                Next i
                strVectorTxMMB02(19) = strVectorTxMMB02(19).PadRight(strVectorTxMMB02(19).Length + (14 - frm.txtmmbDescripcionEx2.TextLength), ",")
                'DescripcionEx3
                For i As Integer = 0 To frm.txtmmbDescripcionEx3.TextLength() - 1
                    strVectorTxMMB02(19) = strVectorTxMMB02(19) & Asc(CharAt(frm.txtmmbDescripcionEx3.Text, i)) & ","
                Next i
                strVectorTxMMB02(19) = strVectorTxMMB02(19).PadRight(strVectorTxMMB02(19).Length + (14 - frm.txtmmbDescripcionEx3.TextLength), ",")
                strVectorTxMMB02(19) = strVectorTxMMB02(19).Substring(0, strVectorTxMMB02(19).Length - 1)

                '________________________________
                'Veinteavo Comando de Escritura CM695
                '________________________________
                strVectorTxMMB02(20) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",695,42,"
                'DescripcionEx4
                For i As Integer = 0 To frm.txtmmbDescripcionEx4.TextLength() - 1
                    strVectorTxMMB02(20) = strVectorTxMMB02(20) & Asc(CharAt(frm.txtmmbDescripcionEx4.Text, i)) & ","
                Next i
                strVectorTxMMB02(20) = strVectorTxMMB02(20).PadRight(strVectorTxMMB02(20).Length + (14 - frm.txtmmbDescripcionEx4.TextLength), ",")
                'DescripcionEx5
                For i As Integer = 0 To frm.txtmmbDescripcionEx5.TextLength() - 1
                    strVectorTxMMB02(20) = strVectorTxMMB02(20) & Asc(CharAt(frm.txtmmbDescripcionEx5.Text, i)) & ","
                Next i
                strVectorTxMMB02(20) = strVectorTxMMB02(20).PadRight(strVectorTxMMB02(20).Length + (14 - frm.txtmmbDescripcionEx5.TextLength), ",")
                'DescripcionEx6
                For i As Integer = 0 To frm.txtmmbDescripcionEx6.TextLength() - 1
                    strVectorTxMMB02(20) = strVectorTxMMB02(20) & Asc(CharAt(frm.txtmmbDescripcionEx6.Text, i)) & ","
                Next i
                strVectorTxMMB02(20) = strVectorTxMMB02(20).PadRight(strVectorTxMMB02(20).Length + (14 - frm.txtmmbDescripcionEx6.TextLength), ",")
                strVectorTxMMB02(20) = strVectorTxMMB02(20).Substring(0, strVectorTxMMB02(20).Length - 1)

                '________________________________
                'Vientiunavo Comando de Escritura CM737
                '________________________________
                strVectorTxMMB02(21) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",737,42,"
                'DescripcionEx7
                For i As Integer = 0 To frm.txtmmbDescripcionEx7.TextLength() - 1
                    strVectorTxMMB02(21) = strVectorTxMMB02(21) & Asc(CharAt(frm.txtmmbDescripcionEx7.Text, i)) & ","
                Next i
                strVectorTxMMB02(21) = strVectorTxMMB02(21).PadRight(strVectorTxMMB02(21).Length + (14 - frm.txtmmbDescripcionEx7.TextLength), ",")
                'DescripcionEx8
                For i As Integer = 0 To frm.txtmmbDescripcionEx8.TextLength() - 1
                    strVectorTxMMB02(21) = strVectorTxMMB02(21) & Asc(CharAt(frm.txtmmbDescripcionEx8.Text, i)) & ","
                Next i
                strVectorTxMMB02(21) = strVectorTxMMB02(21).PadRight(strVectorTxMMB02(21).Length + (14 - frm.txtmmbDescripcionEx8.TextLength), ",")
                'DescripcionEx9
                For i As Integer = 0 To frm.txtmmbDescripcionEx9.TextLength() - 1
                    strVectorTxMMB02(21) = strVectorTxMMB02(21) & Asc(CharAt(frm.txtmmbDescripcionEx9.Text, i)) & ","
                Next i
                strVectorTxMMB02(21) = strVectorTxMMB02(21).PadRight(strVectorTxMMB02(21).Length + (14 - frm.txtmmbDescripcionEx9.TextLength), ",")
                strVectorTxMMB02(21) = strVectorTxMMB02(21).Substring(0, strVectorTxMMB02(21).Length - 1)

                '________________________________
                'Veintidosavo Comando de Escritura CM779
                '________________________________
                strVectorTxMMB02(22) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",779,42,"
                'DescripcionEx10
                For i As Integer = 0 To frm.txtmmbDescripcionEx10.TextLength() - 1
                    strVectorTxMMB02(22) = strVectorTxMMB02(22) & Asc(CharAt(frm.txtmmbDescripcionEx10.Text, i)) & ","
                Next i
                strVectorTxMMB02(22) = strVectorTxMMB02(22).PadRight(strVectorTxMMB02(22).Length + (14 - frm.txtmmbDescripcionEx10.TextLength), ",")
                'DescripcionEx11
                For i As Integer = 0 To frm.txtmmbDescripcionEx11.TextLength() - 1
                    strVectorTxMMB02(22) = strVectorTxMMB02(22) & Asc(CharAt(frm.txtmmbDescripcionEx11.Text, i)) & ","
                Next i
                strVectorTxMMB02(22) = strVectorTxMMB02(22).PadRight(strVectorTxMMB02(22).Length + (14 - frm.txtmmbDescripcionEx11.TextLength), ",")
                'DescripcionEx12
                For i As Integer = 0 To frm.txtmmbDescripcionEx12.TextLength() - 1
                    strVectorTxMMB02(22) = strVectorTxMMB02(22) & Asc(CharAt(frm.txtmmbDescripcionEx12.Text, i)) & ","
                Next i
                strVectorTxMMB02(22) = strVectorTxMMB02(22).PadRight(strVectorTxMMB02(22).Length + (14 - frm.txtmmbDescripcionEx12.TextLength), ",")
                strVectorTxMMB02(22) = strVectorTxMMB02(22).Substring(0, strVectorTxMMB02(22).Length - 1)

                '________________________________
                'Veintitreavo Comando de Escritura CM821
                '________________________________
                strVectorTxMMB02(23) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",821,42,"
                'DescripcionEx13
                For i As Integer = 0 To frm.txtmmbDescripcionEx13.TextLength() - 1
                    strVectorTxMMB02(23) = strVectorTxMMB02(23) & Asc(CharAt(frm.txtmmbDescripcionEx13.Text, i)) & ","
                Next i
                strVectorTxMMB02(23) = strVectorTxMMB02(23).PadRight(strVectorTxMMB02(23).Length + (14 - frm.txtmmbDescripcionEx13.TextLength), ",")
                'DescripcionEx14
                For i As Integer = 0 To frm.txtmmbDescripcionEx14.TextLength() - 1
                    strVectorTxMMB02(23) = strVectorTxMMB02(23) & Asc(CharAt(frm.txtmmbDescripcionEx14.Text, i)) & ","
                Next i
                strVectorTxMMB02(23) = strVectorTxMMB02(23).PadRight(strVectorTxMMB02(23).Length + (14 - frm.txtmmbDescripcionEx14.TextLength), ",")
                'DescripcionEx15
                For i As Integer = 0 To frm.txtmmbDescripcionEx15.TextLength() - 1
                    strVectorTxMMB02(23) = strVectorTxMMB02(23) & Asc(CharAt(frm.txtmmbDescripcionEx15.Text, i)) & ","
                Next i
                strVectorTxMMB02(23) = strVectorTxMMB02(23).PadRight(strVectorTxMMB02(23).Length + (14 - frm.txtmmbDescripcionEx15.TextLength), ",")
                strVectorTxMMB02(23) = strVectorTxMMB02(23).Substring(0, strVectorTxMMB02(23).Length - 1)

                '________________________________
                'Veinticuatroavo Comando de Escritura CM863
                '________________________________
                strVectorTxMMB02(24) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",863,42,"
                'DescripcionEx16
                For i As Integer = 0 To frm.txtmmbDescripcionEx16.TextLength() - 1
                    ' Frame 24 (start 863, 42 values) starts with input 16's description, followed
                    ' by outputs 1 and 2.
                    strVectorTxMMB02(24) = strVectorTxMMB02(24) & Asc(CharAt(frm.txtmmbDescripcionEx16.Text, i)) & ","
                Next i
                strVectorTxMMB02(24) = strVectorTxMMB02(24).PadRight(strVectorTxMMB02(24).Length + (14 - frm.txtmmbDescripcionEx16.TextLength), ",")
                'DescripcionSal1
                For i As Integer = 0 To frm.txtmmbDescripcionSal1.TextLength() - 1
                    strVectorTxMMB02(24) = strVectorTxMMB02(24) & Asc(CharAt(frm.txtmmbDescripcionSal1.Text, i)) & ","
                Next i
                strVectorTxMMB02(24) = strVectorTxMMB02(24).PadRight(strVectorTxMMB02(24).Length + (14 - frm.txtmmbDescripcionSal1.TextLength), ",")
                'DescripcionSal2
                For i As Integer = 0 To frm.txtmmbDescripcionSal2.TextLength() - 1
                    strVectorTxMMB02(24) = strVectorTxMMB02(24) & Asc(CharAt(frm.txtmmbDescripcionSal2.Text, i)) & ","
                Next i
                strVectorTxMMB02(24) = strVectorTxMMB02(24).PadRight(strVectorTxMMB02(24).Length + (14 - frm.txtmmbDescripcionSal2.TextLength), ",")
                strVectorTxMMB02(24) = strVectorTxMMB02(24).Substring(0, strVectorTxMMB02(24).Length - 1)

                '________________________________
                'Veinticincoavo Comando de Escritura CM905
                '________________________________
                strVectorTxMMB02(25) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",905,42,"
                'DescripcionSal3
                For i As Integer = 0 To frm.txtmmbDescripcionSal3.TextLength() - 1
                    ' Frames 25 and 26 (starts 905 and 947) hold output descriptions 3 to 8, three
                    ' per frame.
                    strVectorTxMMB02(25) = strVectorTxMMB02(25) & Asc(CharAt(frm.txtmmbDescripcionSal3.Text, i)) & ","
                Next i
                strVectorTxMMB02(25) = strVectorTxMMB02(25).PadRight(strVectorTxMMB02(25).Length + (14 - frm.txtmmbDescripcionSal3.TextLength), ",")
                'DescripcionSal4
                For i As Integer = 0 To frm.txtmmbDescripcionSal4.TextLength() - 1
                    strVectorTxMMB02(25) = strVectorTxMMB02(25) & Asc(CharAt(frm.txtmmbDescripcionSal4.Text, i)) & ","
                Next i
                strVectorTxMMB02(25) = strVectorTxMMB02(25).PadRight(strVectorTxMMB02(25).Length + (14 - frm.txtmmbDescripcionSal4.TextLength), ",")
                'DescripcionSal5
                For i As Integer = 0 To frm.txtmmbDescripcionSal5.TextLength() - 1
                    strVectorTxMMB02(25) = strVectorTxMMB02(25) & Asc(CharAt(frm.txtmmbDescripcionSal5.Text, i)) & ","
                Next i
                strVectorTxMMB02(25) = strVectorTxMMB02(25).PadRight(strVectorTxMMB02(25).Length + (14 - frm.txtmmbDescripcionSal5.TextLength), ",")
                strVectorTxMMB02(25) = strVectorTxMMB02(25).Substring(0, strVectorTxMMB02(25).Length - 1)

                '________________________________
                'Veintiseisavo Comando de Escritura CM947
                '________________________________
                strVectorTxMMB02(26) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",947,42,"
                'DescripcionSal6
                For i As Integer = 0 To frm.txtmmbDescripcionSal6.TextLength() - 1
                    strVectorTxMMB02(26) = strVectorTxMMB02(26) & Asc(CharAt(frm.txtmmbDescripcionSal6.Text, i)) & ","
                Next i
                strVectorTxMMB02(26) = strVectorTxMMB02(26).PadRight(strVectorTxMMB02(26).Length + (14 - frm.txtmmbDescripcionSal6.TextLength), ",")
                'DescripcionSal7
                For i As Integer = 0 To frm.txtmmbDescripcionSal7.TextLength() - 1
                    strVectorTxMMB02(26) = strVectorTxMMB02(26) & Asc(CharAt(frm.txtmmbDescripcionSal7.Text, i)) & ","
                Next i
                strVectorTxMMB02(26) = strVectorTxMMB02(26).PadRight(strVectorTxMMB02(26).Length + (14 - frm.txtmmbDescripcionSal7.TextLength), ",")
                'DescripcionSal8
                For i As Integer = 0 To frm.txtmmbDescripcionSal8.TextLength() - 1
                    strVectorTxMMB02(26) = strVectorTxMMB02(26) & Asc(CharAt(frm.txtmmbDescripcionSal8.Text, i)) & ","
                Next i
                strVectorTxMMB02(26) = strVectorTxMMB02(26).PadRight(strVectorTxMMB02(26).Length + (14 - frm.txtmmbDescripcionSal8.TextLength), ",")
                strVectorTxMMB02(26) = strVectorTxMMB02(26).Substring(0, strVectorTxMMB02(26).Length - 1)


                '________________________________
                'Vientisieteavo Comando de Escritura CM989
                '________________________________
                strVectorTxMMB02(27) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",989,28,"
                'DescripcionSal9
                For i As Integer = 0 To frm.txtmmbDescripcionSal9.TextLength() - 1
                    ' Frame 27 (start 989, 28 values) carries only two texts, output 9 and the
                    ' power output: 2 x 14 = 28. It therefore ends at 1017, short of the next
                    ' start, 1024.
                    strVectorTxMMB02(27) = strVectorTxMMB02(27) & Asc(CharAt(frm.txtmmbDescripcionSal9.Text, i)) & ","
                Next i
                strVectorTxMMB02(27) = strVectorTxMMB02(27).PadRight(strVectorTxMMB02(27).Length + (14 - frm.txtmmbDescripcionSal9.TextLength), ",")
                'DescripcionSal Pot
                For i As Integer = 0 To frm.txtmmbDescripcionSalPot.TextLength() - 1
                    strVectorTxMMB02(27) = strVectorTxMMB02(27) & Asc(CharAt(frm.txtmmbDescripcionSalPot.Text, i)) & ","
                Next i
                strVectorTxMMB02(27) = strVectorTxMMB02(27).PadRight(strVectorTxMMB02(27).Length + (14 - frm.txtmmbDescripcionSalPot.TextLength), ",")
                strVectorTxMMB02(27) = strVectorTxMMB02(27).Substring(0, strVectorTxMMB02(27).Length - 1)

                '________________________________
                'Vientiochoavo Comando de Escritura CM 1024
                '________________________________
                strVectorTxMMB02(28) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",1024,38,"
                'Envio Automatico Iridium
                strVectorTxMMB02(28) = strVectorTxMMB02(28) & frmMain.nudmmbHorasEnvioAutomIridium.Value & ","
                ' Frame 28 (start 1024, 38 values) holds two Iridium send-time values, then
                ' factors A and B for six analog inputs at three bytes each: 2 + 12 x 3 = 38.
                strVectorTxMMB02(28) = strVectorTxMMB02(28) & frmMain.nudmmbMinutosEnvioAutomIridium.Value & ","
                'Anal1 Factor A
                longPUK = ConvertirDecimalEntero(frm.txtmmbAnal1FactorA.Text, 3, 2)
                ' Factor A goes out as three bytes: the low byte of the upper 16-bit half, then
                ' both bytes of the lower half. Only the low 24 bits are sent, so values of
                ' 16777216 and above lose their top part. For example, 70000 goes out as 1,17,112.
                ' The Long used for the PUKs is reused to hold the factor.
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)

                ' byteMSB0 is not recomputed here and keeps its value from the last four-byte
                ' split. The three-byte encoding never appends it.
                byteMSB1 = byteMSW Mod 256      'LSB
                byteLSB0 = byteLSW \ 256        'MSB
                byteLSB1 = byteLSW Mod 256      'LSB

                strVectorTxMMB02(28) = strVectorTxMMB02(28) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","
                'Anal1 Factor B
                longPUK = ConvertirDecimalEntero(frm.txtmmbAnal1FactorB.Text, 3, 2)
                ' Factor B carries its sign separately. The magnitude gets 8388608 (2^23) added
                ' when the sign combo shows "-", which sets the top bit of the 24-bit field. A
                ' magnitude of 150 with "-" becomes 8388758 and is sent as 128,0,150. With any
                ' other selection it is sent as 0,0,150.
                If frm.cmbmmbSignoAnal1FactorB.SelectedItem = "-" Then
                    longPUK = longPUK + 8388608
                End If
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)
                byteMSB1 = byteMSW Mod 256   'LSB
                byteLSB0 = byteLSW \ 256     'MSB
                byteLSB1 = byteLSW Mod 256   'LSB
                strVectorTxMMB02(28) = strVectorTxMMB02(28) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","
                'Anal2 Factor A
                longPUK = ConvertirDecimalEntero(frm.txtmmbAnal2FactorA.Text, 3, 2)
                ' Inputs 2 to 6 repeat the same pair: factor A unsigned, factor B with the sign
                ' bit set from its own combo.
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)

                byteMSB1 = byteMSW Mod 256      'LSB
                byteLSB0 = byteLSW \ 256        'MSB
                byteLSB1 = byteLSW Mod 256      'LSB

                strVectorTxMMB02(28) = strVectorTxMMB02(28) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","
                'Anal2 Factor B
                longPUK = ConvertirDecimalEntero(frm.txtmmbAnal2FactorB.Text, 3, 2)
                If frm.cmbmmbSignoAnal2FactorB.SelectedItem = "-" Then
                    longPUK = longPUK + 8388608
                End If
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)
                byteMSB1 = byteMSW Mod 256   'LSB
                byteLSB0 = byteLSW \ 256     'MSB
                byteLSB1 = byteLSW Mod 256   'LSB
                strVectorTxMMB02(28) = strVectorTxMMB02(28) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","

                'Anal3 Factor A
                longPUK = ConvertirDecimalEntero(frm.txtmmbAnal3FactorA.Text, 3, 2)
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)

                byteMSB1 = byteMSW Mod 256      'LSB
                byteLSB0 = byteLSW \ 256        'MSB
                byteLSB1 = byteLSW Mod 256      'LSB

                strVectorTxMMB02(28) = strVectorTxMMB02(28) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","
                'Anal3 Factor B
                longPUK = ConvertirDecimalEntero(frm.txtmmbAnal3FactorB.Text, 3, 2)
                If frm.cmbmmbSignoAnal3FactorB.SelectedItem = "-" Then
                    longPUK = longPUK + 8388608
                End If
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)
                byteMSB1 = byteMSW Mod 256   'LSB
                byteLSB0 = byteLSW \ 256     'MSB
                byteLSB1 = byteLSW Mod 256   'LSB
                strVectorTxMMB02(28) = strVectorTxMMB02(28) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","

                'Anal4 Factor A
                longPUK = ConvertirDecimalEntero(frm.txtmmbAnal4FactorA.Text, 3, 2)
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)

                byteMSB1 = byteMSW Mod 256      'LSB
                byteLSB0 = byteLSW \ 256        'MSB
                byteLSB1 = byteLSW Mod 256      'LSB

                strVectorTxMMB02(28) = strVectorTxMMB02(28) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","
                'Anal4 Factor B
                longPUK = ConvertirDecimalEntero(frm.txtmmbAnal4FactorB.Text, 3, 2)
                If frm.cmbmmbSignoAnal4FactorB.SelectedItem = "-" Then
                    longPUK = longPUK + 8388608
                End If
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)
                byteMSB1 = byteMSW Mod 256   'LSB
                byteLSB0 = byteLSW \ 256     'MSB
                byteLSB1 = byteLSW Mod 256   'LSB
                strVectorTxMMB02(28) = strVectorTxMMB02(28) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","

                'Anal5 Factor A
                longPUK = ConvertirDecimalEntero(frm.txtmmbAnal5FactorA.Text, 3, 2)
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)

                byteMSB1 = byteMSW Mod 256      'LSB
                byteLSB0 = byteLSW \ 256        'MSB
                byteLSB1 = byteLSW Mod 256      'LSB

                strVectorTxMMB02(28) = strVectorTxMMB02(28) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","
                'Anal5 Factor B
                longPUK = ConvertirDecimalEntero(frm.txtmmbAnal5FactorB.Text, 3, 2)
                If frm.cmbmmbSignoAnal5FactorB.SelectedItem = "-" Then
                    longPUK = longPUK + 8388608
                End If
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)
                byteMSB1 = byteMSW Mod 256   'LSB
                byteLSB0 = byteLSW \ 256     'MSB
                byteLSB1 = byteLSW Mod 256   'LSB
                strVectorTxMMB02(28) = strVectorTxMMB02(28) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","

                'Anal6 Factor A
                longPUK = ConvertirDecimalEntero(frm.txtmmbAnal6FactorA.Text, 3, 2)
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)

                byteMSB1 = byteMSW Mod 256      'LSB
                byteLSB0 = byteLSW \ 256        'MSB
                byteLSB1 = byteLSW Mod 256      'LSB

                strVectorTxMMB02(28) = strVectorTxMMB02(28) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","
                'Anal6 Factor B
                longPUK = ConvertirDecimalEntero(frm.txtmmbAnal6FactorB.Text, 3, 2)
                If frm.cmbmmbSignoAnal6FactorB.SelectedItem = "-" Then
                    longPUK = longPUK + 8388608
                End If
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)
                byteMSB1 = byteMSW Mod 256   'LSB
                byteLSB0 = byteLSW \ 256     'MSB
                byteLSB1 = byteLSW Mod 256   'LSB
                ' The last factor closes frame 28, so no comma follows.
                strVectorTxMMB02(28) = strVectorTxMMB02(28) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1

                '________________________________
                'Vientinueveavo Comando de Escritura CM  1062
                '________________________________
                strVectorTxMMB02(29) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",1062,27,"

                'APot Factor A
                longPUK = ConvertirDecimalEntero(frm.txtmmbAPotFactorA.Text, 3, 2)
                ' Frame 29 (start 1062, 27 values) holds the power-input factors A and B (3 bytes
                ' each), six unit indexes, a port index, the frame frequency, two power-related
                ' indexes, ten beacon numbers and the radio-modem delay: 6+6+1+1+1+1+10+1=27. The
                ' power-unit index is sent plus 2 and the radiocraft index plus 1, so the first
                ' entries send 2 and 1.
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)

                byteMSB1 = byteMSW Mod 256      'LSB
                byteLSB0 = byteLSW \ 256        'MSB
                byteLSB1 = byteLSW Mod 256      'LSB

                strVectorTxMMB02(29) = strVectorTxMMB02(29) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","
                'APot Factor B
                longPUK = ConvertirDecimalEntero(frm.txtmmbAPotFactorB.Text, 3, 2)
                ' The power-input factor B uses the same sign handling as the analog factors: "-"
                ' adds 8388608 before the three-byte split.
                If frm.cmbmmbSignoAPotFactorB.SelectedItem = "-" Then
                    longPUK = longPUK + 8388608
                End If
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)
                byteMSB1 = byteMSW Mod 256   'LSB
                byteLSB0 = byteLSW \ 256     'MSB
                byteLSB1 = byteLSW Mod 256   'LSB
                strVectorTxMMB02(29) = strVectorTxMMB02(29) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","

                'Unidad anal 1
                strVectorTxMMB02(29) = strVectorTxMMB02(29) & frmMain.cmbmmbUnidadAnal1.SelectedIndex & ","
                'Unidad anal 2
                strVectorTxMMB02(29) = strVectorTxMMB02(29) & frmMain.cmbmmbUnidadAnal2.SelectedIndex & ","
                'Unidad anal 3
                strVectorTxMMB02(29) = strVectorTxMMB02(29) & frmMain.cmbmmbUnidadAnal3.SelectedIndex & ","
                'Unidad anal 4
                strVectorTxMMB02(29) = strVectorTxMMB02(29) & frmMain.cmbmmbUnidadAnal4.SelectedIndex & ","
                'Unidad anal 5
                strVectorTxMMB02(29) = strVectorTxMMB02(29) & frmMain.cmbmmbUnidadAnal5.SelectedIndex & ","
                'Unidad anal 6
                strVectorTxMMB02(29) = strVectorTxMMB02(29) & frmMain.cmbmmbUnidadAnal6.SelectedIndex & ","

                'Puerto Aimar
                strVectorTxMMB02(29) = strVectorTxMMB02(29) & frmMain.cmbmmbPuertoAimar.SelectedIndex & ","
                'Frecuencia Trama mmb02
                strVectorTxMMB02(29) = strVectorTxMMB02(29) & frmMain.nudmmbFrecuenciaTramaMMB02.Value & ","
                'Unidad Analogica Potencia
                strVectorTxMMB02(29) = strVectorTxMMB02(29) & (frmMain.cmbmmbUnidadAnalogicaPotencia.SelectedIndex + 2) & ","
                'Potencia radiocraft
                strVectorTxMMB02(29) = strVectorTxMMB02(29) & (frmMain.cmbmmbPotenciaRadioCraft.SelectedIndex + 1) & ","
                'Selección Baliza
                strVectorTxMMB02(29) = strVectorTxMMB02(29) & frmMain.nudmmbBalizaHija1.Value & ","
                ' Beacons 2 to 10 are appended one per line in index order. Each is a
                ' NumericUpDown value turned into text. The delay that follows is the 27th and
                ' last value, with no comma.
                strVectorTxMMB02(29) = strVectorTxMMB02(29) & frmMain.nudmmbBalizaHija2.Value & ","
                strVectorTxMMB02(29) = strVectorTxMMB02(29) & frmMain.nudmmbBalizaHija3.Value & ","
                strVectorTxMMB02(29) = strVectorTxMMB02(29) & frmMain.nudmmbBalizaHija4.Value & ","
                strVectorTxMMB02(29) = strVectorTxMMB02(29) & frmMain.nudmmbBalizaHija5.Value & ","
                strVectorTxMMB02(29) = strVectorTxMMB02(29) & frmMain.nudmmbBalizaHija6.Value & ","
                strVectorTxMMB02(29) = strVectorTxMMB02(29) & frmMain.nudmmbBalizaHija7.Value & ","
                strVectorTxMMB02(29) = strVectorTxMMB02(29) & frmMain.nudmmbBalizaHija8.Value & ","
                strVectorTxMMB02(29) = strVectorTxMMB02(29) & frmMain.nudmmbBalizaHija9.Value & ","
                strVectorTxMMB02(29) = strVectorTxMMB02(29) & frmMain.nudmmbBalizaHija10.Value & ","
                'Retardo RadioModem
                strVectorTxMMB02(29) = strVectorTxMMB02(29) & ConvertirDecimalEntero(frmMain.txtmmbRetardoRespuestaRadiomodem.Text, 2, 1)
                '________________________________
                'Veintisieteavo Comando de Escritura CM1100
                '________________________________
                strVectorTxMMB02(30) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",1100,31,"


                ' cmbA is declared without a type, so the selectedindex call below is late-bound.
                Dim cmbA
                ' Frame 30 (start 1100, 31 values) takes one value from each combo cmbAisMsg8_1 to
                ' cmbAisMsg8_31, in the order of their numeric suffix. The search includes child
                ' containers. If a name is not on the form, Find returns an empty array and
                ' indexing it throws. The error then reaches this method's Catch, and nothing is
                ' sent.
                For iPos As Integer = 1 To 31

                    cmbA = frm.Controls.Find("cmbAisMsg8_" & iPos, True)(0)

                    If Not cmbA Is Nothing Then
                        strVectorTxMMB02(30) = strVectorTxMMB02(30) & cmbA.selectedindex() & ","
                    End If

                Next

                ' Each combo appends a comma after its value, so the final one is removed.
                strVectorTxMMB02(30) = strVectorTxMMB02(30).Substring(0, strVectorTxMMB02(30).Length - 1)
                '________________________________
                'Vientiochoavo Comando de Escritura CM1131
                '________________________________
                strVectorTxMMB02(31) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",1131,16,"

                'Mínimas
                byteDato = ConvertirDecimalEntero(frm.txtmmbMinimaAnal1.Text, 2, 2)
                ' Frame 31 (start 1131, 16 values) holds seven minimum values (analog inputs 1 to
                ' 6 and AP) as two bytes each, then the LAN message frequency and the satellite
                ' no-news maximum as single values: 14+1+1=16.
                strHighByte = byteDato \ 256
                strLowByte = byteDato Mod 256
                strVectorTxMMB02(31) = strVectorTxMMB02(31) & strHighByte & "," & strLowByte & ","
                byteDato = ConvertirDecimalEntero(frm.txtmmbMinimaAnal2.Text, 2, 2)
                strHighByte = byteDato \ 256
                strLowByte = byteDato Mod 256
                strVectorTxMMB02(31) = strVectorTxMMB02(31) & strHighByte & "," & strLowByte & ","
                byteDato = ConvertirDecimalEntero(frm.txtmmbMinimaAnal3.Text, 2, 2)
                strHighByte = byteDato \ 256
                strLowByte = byteDato Mod 256
                strVectorTxMMB02(31) = strVectorTxMMB02(31) & strHighByte & "," & strLowByte & ","
                byteDato = ConvertirDecimalEntero(frm.txtmmbMinimaAnal4.Text, 2, 2)
                strHighByte = byteDato \ 256
                strLowByte = byteDato Mod 256
                strVectorTxMMB02(31) = strVectorTxMMB02(31) & strHighByte & "," & strLowByte & ","
                byteDato = ConvertirDecimalEntero(frm.txtmmbMinimaAnal5.Text, 2, 2)
                strHighByte = byteDato \ 256
                strLowByte = byteDato Mod 256
                strVectorTxMMB02(31) = strVectorTxMMB02(31) & strHighByte & "," & strLowByte & ","
                byteDato = ConvertirDecimalEntero(frm.txtmmbMinimaAnal6.Text, 2, 2)
                strHighByte = byteDato \ 256
                strLowByte = byteDato Mod 256
                strVectorTxMMB02(31) = strVectorTxMMB02(31) & strHighByte & "," & strLowByte & ","
                byteDato = ConvertirDecimalEntero(frm.txtmmbMinimaAnalAP.Text, 2, 2)
                strHighByte = byteDato \ 256
                strLowByte = byteDato Mod 256
                strVectorTxMMB02(31) = strVectorTxMMB02(31) & strHighByte & "," & strLowByte & ","
                'Frecuencia mensajes lan
                strVectorTxMMB02(31) = strVectorTxMMB02(31) & Convert.ToInt32(frm.nudmmbLanFrecuenciaMensajes.Value) & ","
                'Maximo sin Noticias de sat
                strVectorTxMMB02(31) = strVectorTxMMB02(31) & Convert.ToInt32(frm.nudmmbMaxsinNoticias.Value)

            Else    'No incluimos descripciones

                '________________________________
                'Dieciseisavo Comando de Escritura CM 1024
                '________________________________
                strVectorTxMMB02(17) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",1024,38,"
                'Envio Automatico Iridium
                strVectorTxMMB02(17) = strVectorTxMMB02(17) & frmMain.nudmmbHorasEnvioAutomIridium.Value & ","
                ' Without descriptions, the frames at 1024, 1062, 1100 and 1131 are built exactly
                ' as in the branch above, but into slots 17 to 20, which the initial 21-slot array
                ' already holds. Here start 531+38=569 is followed directly by 1024, skipping the
                ' description area. A change to one branch must be repeated in the other.
                strVectorTxMMB02(17) = strVectorTxMMB02(17) & frmMain.nudmmbMinutosEnvioAutomIridium.Value & ","
                'Anal1 Factor A
                longPUK = ConvertirDecimalEntero(frm.txtmmbAnal1FactorA.Text, 3, 2)
                ' The 24-bit factor encoding is the same as in the description branch: the upper
                ' half contributes only its low byte.
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)

                byteMSB1 = byteMSW Mod 256      'LSB
                byteLSB0 = byteLSW \ 256        'MSB
                byteLSB1 = byteLSW Mod 256      'LSB

                strVectorTxMMB02(17) = strVectorTxMMB02(17) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","
                'Anal1 Factor B
                longPUK = ConvertirDecimalEntero(frm.txtmmbAnal1FactorB.Text, 3, 2)
                ' The same sign handling applies: "-" adds 8388608, so a magnitude of 150 goes out
                ' as 128,0,150.
                If frm.cmbmmbSignoAnal1FactorB.SelectedItem = "-" Then
                    longPUK = longPUK + 8388608
                End If
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)
                byteMSB1 = byteMSW Mod 256   'LSB
                byteLSB0 = byteLSW \ 256     'MSB
                byteLSB1 = byteLSW Mod 256   'LSB
                strVectorTxMMB02(17) = strVectorTxMMB02(17) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","
                'Anal2 Factor A
                longPUK = ConvertirDecimalEntero(frm.txtmmbAnal2FactorA.Text, 3, 2)
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)

                byteMSB1 = byteMSW Mod 256      'LSB
                byteLSB0 = byteLSW \ 256        'MSB
                byteLSB1 = byteLSW Mod 256      'LSB

                strVectorTxMMB02(17) = strVectorTxMMB02(17) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","
                'Anal2 Factor B
                longPUK = ConvertirDecimalEntero(frm.txtmmbAnal2FactorB.Text, 3, 2)
                If frm.cmbmmbSignoAnal2FactorB.SelectedItem = "-" Then
                    longPUK = longPUK + 8388608
                End If
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)
                byteMSB1 = byteMSW Mod 256   'LSB
                byteLSB0 = byteLSW \ 256     'MSB
                byteLSB1 = byteLSW Mod 256   'LSB
                strVectorTxMMB02(17) = strVectorTxMMB02(17) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","

                'Anal3 Factor A
                longPUK = ConvertirDecimalEntero(frm.txtmmbAnal3FactorA.Text, 3, 2)
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)

                byteMSB1 = byteMSW Mod 256      'LSB
                byteLSB0 = byteLSW \ 256        'MSB
                byteLSB1 = byteLSW Mod 256      'LSB

                strVectorTxMMB02(17) = strVectorTxMMB02(17) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","
                'Anal3 Factor B
                longPUK = ConvertirDecimalEntero(frm.txtmmbAnal3FactorB.Text, 3, 2)
                If frm.cmbmmbSignoAnal3FactorB.SelectedItem = "-" Then
                    longPUK = longPUK + 8388608
                End If
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)
                byteMSB1 = byteMSW Mod 256   'LSB
                byteLSB0 = byteLSW \ 256     'MSB
                byteLSB1 = byteLSW Mod 256   'LSB
                strVectorTxMMB02(17) = strVectorTxMMB02(17) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","

                'Anal4 Factor A
                longPUK = ConvertirDecimalEntero(frm.txtmmbAnal4FactorA.Text, 3, 2)
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)

                byteMSB1 = byteMSW Mod 256      'LSB
                byteLSB0 = byteLSW \ 256        'MSB
                byteLSB1 = byteLSW Mod 256      'LSB

                strVectorTxMMB02(17) = strVectorTxMMB02(17) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","
                'Anal4 Factor B
                longPUK = ConvertirDecimalEntero(frm.txtmmbAnal4FactorB.Text, 3, 2)
                If frm.cmbmmbSignoAnal4FactorB.SelectedItem = "-" Then
                    longPUK = longPUK + 8388608
                End If
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)
                byteMSB1 = byteMSW Mod 256   'LSB
                byteLSB0 = byteLSW \ 256     'MSB
                byteLSB1 = byteLSW Mod 256   'LSB
                strVectorTxMMB02(17) = strVectorTxMMB02(17) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","

                'Anal5 Factor A
                longPUK = ConvertirDecimalEntero(frm.txtmmbAnal5FactorA.Text, 3, 2)
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)

                byteMSB1 = byteMSW Mod 256      'LSB
                byteLSB0 = byteLSW \ 256        'MSB
                byteLSB1 = byteLSW Mod 256      'LSB

                strVectorTxMMB02(17) = strVectorTxMMB02(17) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","
                'Anal5 Factor B
                longPUK = ConvertirDecimalEntero(frm.txtmmbAnal5FactorB.Text, 3, 2)
                If frm.cmbmmbSignoAnal5FactorB.SelectedItem = "-" Then
                    longPUK = longPUK + 8388608
                End If
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)
                byteMSB1 = byteMSW Mod 256   'LSB
                byteLSB0 = byteLSW \ 256     'MSB
                byteLSB1 = byteLSW Mod 256   'LSB
                strVectorTxMMB02(17) = strVectorTxMMB02(17) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","

                'Anal6 Factor A
                longPUK = ConvertirDecimalEntero(frm.txtmmbAnal6FactorA.Text, 3, 2)
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)

                byteMSB1 = byteMSW Mod 256      'LSB
                byteLSB0 = byteLSW \ 256        'MSB
                byteLSB1 = byteLSW Mod 256      'LSB

                strVectorTxMMB02(17) = strVectorTxMMB02(17) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","
                'Anal6 Factor B
                longPUK = ConvertirDecimalEntero(frm.txtmmbAnal6FactorB.Text, 3, 2)
                If frm.cmbmmbSignoAnal6FactorB.SelectedItem = "-" Then
                    longPUK = longPUK + 8388608
                End If
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)
                byteMSB1 = byteMSW Mod 256   'LSB
                byteLSB0 = byteLSW \ 256     'MSB
                byteLSB1 = byteLSW Mod 256   'LSB
                ' The last factor closes frame 17 here, so no comma follows.
                strVectorTxMMB02(17) = strVectorTxMMB02(17) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1

                '________________________________
                'Diecinueveavo Comando de Escritura CM  1062
                '________________________________
                strVectorTxMMB02(18) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",1062,27,"

                'APot Factor A
                longPUK = ConvertirDecimalEntero(frm.txtmmbAPotFactorA.Text, 3, 2)
                ' Frame 18 here matches frame 29 of the description branch, field for field,
                ' including the +2 and +1 index offsets.
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)

                byteMSB1 = byteMSW Mod 256      'LSB
                byteLSB0 = byteLSW \ 256        'MSB
                byteLSB1 = byteLSW Mod 256      'LSB

                strVectorTxMMB02(18) = strVectorTxMMB02(18) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","
                'APot Factor B
                longPUK = ConvertirDecimalEntero(frm.txtmmbAPotFactorB.Text, 3, 2)
                If frm.cmbmmbSignoAPotFactorB.SelectedItem = "-" Then
                    longPUK = longPUK + 8388608
                End If
                byteMSW = CInt(longPUK \ 65536)
                byteLSW = CInt(longPUK Mod 65536)
                byteMSB1 = byteMSW Mod 256   'LSB
                byteLSB0 = byteLSW \ 256     'MSB
                byteLSB1 = byteLSW Mod 256   'LSB
                strVectorTxMMB02(18) = strVectorTxMMB02(18) & byteMSB1 & "," & byteLSB0 & "," & byteLSB1 & ","

                'Unidad anal 1
                strVectorTxMMB02(18) = strVectorTxMMB02(18) & frmMain.cmbmmbUnidadAnal1.SelectedIndex & ","
                'Unidad anal 2
                strVectorTxMMB02(18) = strVectorTxMMB02(18) & frmMain.cmbmmbUnidadAnal2.SelectedIndex & ","
                'Unidad anal 3
                strVectorTxMMB02(18) = strVectorTxMMB02(18) & frmMain.cmbmmbUnidadAnal3.SelectedIndex & ","
                'Unidad anal 4
                strVectorTxMMB02(18) = strVectorTxMMB02(18) & frmMain.cmbmmbUnidadAnal4.SelectedIndex & ","
                'Unidad anal 5
                strVectorTxMMB02(18) = strVectorTxMMB02(18) & frmMain.cmbmmbUnidadAnal5.SelectedIndex & ","
                'Unidad anal 6
                strVectorTxMMB02(18) = strVectorTxMMB02(18) & frmMain.cmbmmbUnidadAnal6.SelectedIndex & ","

                'Puerto Aimar
                strVectorTxMMB02(18) = strVectorTxMMB02(18) & frmMain.cmbmmbPuertoAimar.SelectedIndex & ","
                'Frecuencia Trama mmb02
                strVectorTxMMB02(18) = strVectorTxMMB02(18) & frmMain.nudmmbFrecuenciaTramaMMB02.Value & ","
                'Unidad Analogica Potencia
                strVectorTxMMB02(18) = strVectorTxMMB02(18) & (frmMain.cmbmmbUnidadAnalogicaPotencia.SelectedIndex + 2) & ","
                'Potencia radiocraft
                strVectorTxMMB02(18) = strVectorTxMMB02(18) & (frmMain.cmbmmbPotenciaRadioCraft.SelectedIndex + 1) & ","
                'Selección Baliza
                strVectorTxMMB02(18) = strVectorTxMMB02(18) & frmMain.nudmmbBalizaHija1.Value & ","
                ' The beacon values are appended in index order, as in the description branch.
                strVectorTxMMB02(18) = strVectorTxMMB02(18) & frmMain.nudmmbBalizaHija2.Value & ","
                strVectorTxMMB02(18) = strVectorTxMMB02(18) & frmMain.nudmmbBalizaHija3.Value & ","
                strVectorTxMMB02(18) = strVectorTxMMB02(18) & frmMain.nudmmbBalizaHija4.Value & ","
                strVectorTxMMB02(18) = strVectorTxMMB02(18) & frmMain.nudmmbBalizaHija5.Value & ","
                strVectorTxMMB02(18) = strVectorTxMMB02(18) & frmMain.nudmmbBalizaHija6.Value & ","
                strVectorTxMMB02(18) = strVectorTxMMB02(18) & frmMain.nudmmbBalizaHija7.Value & ","
                strVectorTxMMB02(18) = strVectorTxMMB02(18) & frmMain.nudmmbBalizaHija8.Value & ","
                strVectorTxMMB02(18) = strVectorTxMMB02(18) & frmMain.nudmmbBalizaHija9.Value & ","
                strVectorTxMMB02(18) = strVectorTxMMB02(18) & frmMain.nudmmbBalizaHija10.Value & ","
                'Retardo RadioModem
                strVectorTxMMB02(18) = strVectorTxMMB02(18) & ConvertirDecimalEntero(frmMain.txtmmbRetardoRespuestaRadiomodem.Text, 2, 1)
                '________________________________
                'Veintecavo Comando de Escritura CM1100
                '________________________________
                strVectorTxMMB02(19) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",1100,31,"
                '1100

                Dim cmbA
                ' The same 31-combo loop as in the description branch fills slot 19, with the same
                ' behaviour when a combo name is not found.
                For iPos As Integer = 1 To 31

                    cmbA = frm.Controls.Find("cmbAisMsg8_" & iPos, True)(0)

                    If Not cmbA Is Nothing Then
                        strVectorTxMMB02(19) = strVectorTxMMB02(19) & cmbA.selectedindex() & ","
                    End If

                Next

                ' Each combo's comma is appended, so the last one is removed to end the frame.
                strVectorTxMMB02(19) = strVectorTxMMB02(19).Substring(0, strVectorTxMMB02(19).Length - 1)

                '________________________________
                'Veintiunavo Comando de Escritura CM1131
                '________________________________
                strVectorTxMMB02(20) = "$MTUPC,03," & strIDFARO & "," & strIDEQUIPO & ",1131,16,"

                'Mínimas
                byteDato = ConvertirDecimalEntero(frm.txtmmbMinimaAnal1.Text, 2, 2)
                ' Slot 20 repeats frame 31 of the description branch: seven two-byte minimums,
                ' then the two single values.
                strHighByte = byteDato \ 256
                strLowByte = byteDato Mod 256
                strVectorTxMMB02(20) = strVectorTxMMB02(20) & strHighByte & "," & strLowByte & ","
                byteDato = ConvertirDecimalEntero(frm.txtmmbMinimaAnal2.Text, 2, 2)
                strHighByte = byteDato \ 256
                strLowByte = byteDato Mod 256
                strVectorTxMMB02(20) = strVectorTxMMB02(20) & strHighByte & "," & strLowByte & ","
                byteDato = ConvertirDecimalEntero(frm.txtmmbMinimaAnal3.Text, 2, 2)
                strHighByte = byteDato \ 256
                strLowByte = byteDato Mod 256
                strVectorTxMMB02(20) = strVectorTxMMB02(20) & strHighByte & "," & strLowByte & ","
                byteDato = ConvertirDecimalEntero(frm.txtmmbMinimaAnal4.Text, 2, 2)
                strHighByte = byteDato \ 256
                strLowByte = byteDato Mod 256
                strVectorTxMMB02(20) = strVectorTxMMB02(20) & strHighByte & "," & strLowByte & ","
                byteDato = ConvertirDecimalEntero(frm.txtmmbMinimaAnal5.Text, 2, 2)
                strHighByte = byteDato \ 256
                strLowByte = byteDato Mod 256
                strVectorTxMMB02(20) = strVectorTxMMB02(20) & strHighByte & "," & strLowByte & ","
                byteDato = ConvertirDecimalEntero(frm.txtmmbMinimaAnal6.Text, 2, 2)
                strHighByte = byteDato \ 256
                strLowByte = byteDato Mod 256
                strVectorTxMMB02(20) = strVectorTxMMB02(20) & strHighByte & "," & strLowByte & ","
                byteDato = ConvertirDecimalEntero(frm.txtmmbMinimaAnalAP.Text, 2, 2)
                strHighByte = byteDato \ 256
                strLowByte = byteDato Mod 256
                strVectorTxMMB02(20) = strVectorTxMMB02(20) & strHighByte & "," & strLowByte & ","
                'Frecuencia mensajes lan
                strVectorTxMMB02(20) = strVectorTxMMB02(20) & Convert.ToInt32(frm.nudmmbLanFrecuenciaMensajes.Value) & ","
                'Maximo sin Noticias de sat
                strVectorTxMMB02(20) = strVectorTxMMB02(20) & Convert.ToInt32(frm.nudmmbMaxsinNoticias.Value)

            End If


            'Asignamos variable de respues
            TramaMMB02_RespuestaEscrituraParametro = ""

            ' Sends the whole array at once. The "03" argument matches the second field of every
            ' header. TramaMMB02_RespuestaEscrituraParametro has just been emptied, so no text
            ' from an earlier write remains in it. The array holds 32 filled frames in the
            ' description branch and 21 otherwise.
            MMB02_Enviar_VectorTramasYProcesarRespuesta(strVectorTxMMB02, "03")

            ' Only the local reference is cleared; the form itself is not touched.
            frm = Nothing
        Catch ex As Exception
            ' Any exception from building or sending lands here. Err().Description gives its
            ' message, which is shown in a critical box, and the method ends without retrying.
            MsgBox("2047 Error:" & Err().Description, MsgBoxStyle.Critical)
        End Try


    End Sub

End Module
