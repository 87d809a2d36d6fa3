' Decodes one read-confirmation frame, a comma-separated list of decimal values, and copies the
' configuration block it carries into the controls of frmMain. MMB02_ProcesarConfirmacionLectura
' uses field 4 to choose the block and field 5 as the count that block must report, and the
' block's data starts at field 6. Multi-byte numbers are rebuilt high byte first, bit vectors are
' read through IntegerToBinaryString and CharAt, and scaled numbers are turned into text by
' ConvertirEnteroDecimal. The form's controls are the only state written, and a block whose count
' differs from the expected one leaves every control as it was. The device-identifier block, when
' its firmware field is 79 or more, goes on to call MMB02_DescubrirParametrosMMB02 and show the
' progress bar.
Partial Module Mod_MMB02_LeerParametros

    ''' <summary>
    ''' Works block by block: the Select on field 4 picks one fixed layout, so inside a case every
    ''' field index is constant and field 6 is always the first data value. In each case the count
    ''' tested against field 5 equals the number of fields the case reads from 6 onward; block 0
    ''' expects 35 and reads fields 6 to 40. Most case labels are the previous label plus the
    ''' previous block's count, as in 0 + 35 = 35, 35 + 23 = 58 and 157 + 44 = 201. Nothing is
    ''' returned; the caller sees the result only in frmMain.
    ''' </summary>
    Public Sub MMB02_ProcesarConfirmacionLectura(ByVal tramaIn As String)

        Dim i As Integer
        ' p first holds the block number from field 4 and is later reused inside cases as a
        ' character code or loop index.
        Dim p As Integer
        ' aux is shared by the bit vectors, which hold binary text, and by the strings built
        ' character by character, so each string case clears it to "" before its loop.
        Dim aux As String = ""
        Dim chainAux As String
        Dim nCaracteres As Integer
        ' valorPuerto receives every combined number, not only ports. It is Long, like valorHigh
        ' and valorLow, so that a high word times 65536 plus a low word, at most 65535 * 65536 +
        ' 65535 = 4294967295, fits without overflow.
        Dim valorPuerto As Long
        Dim valorHigh As Long
        Dim valorLow As Long
        ' Split keeps empty entries, so two adjacent commas produce an empty field, and a later
        ' CInt on it fails; once error trapping is on, that statement is simply skipped.
        Dim Partes() As String = tramaIn.Split(",")

        ' Field 4 is read and converted before error trapping starts, so a frame with fewer than
        ' five fields or a non-numeric fifth field raises to the caller instead of being skipped.
        ' The Select evaluates p once, which is why the string cases can overwrite p inside their
        ' blocks without jumping to another case.
        p = Partes(4)

        ' From here on, any failing statement is skipped and execution continues with the next
        ' one. A short frame therefore fills only the controls whose fields exist. An index past a
        ' ComboBox's last item leaves that selection unchanged. A NumericUpDown value outside its
        ' Minimum and Maximum throws in WinForms, so the control keeps its previous value.
        On Error Resume Next

        Select Case p
            ' Block 0 has 35 values in fields 6 to 40. After the device vector and the identifier
            ' come the single fields 22 to 29, written straight to their controls or used as combo
            ' indices: network number, network id, power, association mode, association criterion,
            ' low-power mode, superframe length and reset time. Then come the two-byte and
            ' four-byte numbers and the GSM 1 band vector.
            Case 0
                '35 Vector de estado de dispositivos 1 Mapa de bits 00000000 - 11111111 00000000 1 Error / OK
                If CInt(Partes(5)) = 35 Then
                    ' Each device check box reads one character of the binary text of field 6,
                    ' from index 7 for the radio down to index 0 for LAN. Only a "0" clears a box,
                    ' so any other character at that index checks it.
                    aux = IntegerToBinaryString(Partes(6))
                    If CharAt(aux, 7) = "0" Then
                        frmMain.chkmmbDispositivosRadio.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbDispositivosRadio.CheckState = CheckState.Checked
                    End If
                    If CharAt(aux, 6) = "0" Then
                        frmMain.chkmmbDispositivosGSM1.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbDispositivosGSM1.CheckState = CheckState.Checked
                    End If
                    If CharAt(aux, 5) = "0" Then
                        frmMain.chkmmbDispositivosAIS.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbDispositivosAIS.CheckState = CheckState.Checked
                    End If
                    If CharAt(aux, 4) = "0" Then
                        frmMain.chkmmbDispositivosGPS.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbDispositivosGPS.CheckState = CheckState.Checked
                    End If
                    If CharAt(aux, 3) = "0" Then
                        frmMain.chkmmbDispositivosDGPS.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbDispositivosDGPS.CheckState = CheckState.Checked
                    End If
                    If CharAt(aux, 2) = "0" Then
                        frmMain.chkmmbDispositivosMETEO.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbDispositivosMETEO.CheckState = CheckState.Checked
                    End If
                    If CharAt(aux, 1) = "0" Then
                        frmMain.chkmmbDispositivosGSM2.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbDispositivosGSM2.CheckState = CheckState.Checked
                    End If
                    If CharAt(aux, 0) = "0" Then
                        frmMain.chkmmbDispositivosLAN.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbDispositivosLAN.CheckState = CheckState.Checked
                    End If
                    'Identificador de radiomodem para la red de radiomodems N bytes
                    aux = ""
                    ' The identifier has its length in field 7 and its character codes from field
                    ' 8, each passed to Chr. The fixed fields after it start at 22 whatever the
                    ' length, so the identifier area is fields 8 to 21. A length of 0 makes the
                    ' loop run from 8 to 7, which does nothing and leaves the text empty.
                    nCaracteres = Partes(7)
                    For i = 8 To 8 + nCaracteres - 1
                        aux = aux + Chr(Partes(i))
                    Next
                    frmMain.txtmmbIDFaro.Text = aux
                    'Numero de dispositivo en la red de radios 1 Numérico 2 a 255 1
                    frmMain.nudmmbNumDispositivoRed.Value = CInt(Partes(22))
                    'Identificador de la red de radios 2 Numérico 1 a 65.535 1
                    frmMain.nudmmbIdentificadorRed.Value = CInt(Partes(23))
                    'Potencia del radiomodem 1 Numérico 0 1 a 4 1 Baja, Media, Alta
                    frmMain.cmbmmbPotenciaRadio.SelectedIndex = Partes(24)
                    'Modo de asociación automática 1 Vector de estados 00000000 - 00000011 00000011 1 Activado central / Desactivado central / Activado periférico / Desactivado periférico
                    frmMain.cmbmmbModoAsociacion.SelectedIndex = Partes(25)
                    'Criterio de asociación automática 1 Vector de estados 00000000 - 00000010 00000000 1 RSSI / SNR /PER
                    frmMain.cmbmmbCriterioAsociacion.SelectedIndex = Partes(26)
                    'Modo de bajo consumo 1 Vector de estados 00000000 - 00000010 00000010 1
                    'Deshabilitado / Modo 1 / Modo 2
                    frmMain.cmbmmbModoBajoConsumo.SelectedIndex = Partes(27)
                    'Longitud de superframe 1 Numérico 1 a 255 segundos 1 segundo
                    frmMain.nudmmbLongitudSuperframe.Value = CInt(Partes(28))
                    'Tiempo de reseteo de red 1 Numérico 1 a 255 horas 6 horas
                    frmMain.nudmmbResetRadio.Value = CInt(Partes(29))
                    'Contraseña de red High N and N Low N Numérico 1 a 65.535 30000
                    valorHigh = CInt(Partes(30))
                    ' The network password arrives as two bytes, high in field 30 and low in field
                    ' 31. High times 256 plus low gives the value, so 117 and 48 give 29952 + 48 =
                    ' 30000.
                    valorLow = CInt(Partes(31))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.nudmmbPassRedRadio.Value = valorPuerto
                    'Mínima activadad sin noticias de coordinadores High N And N Low N Numérico 1 a 65.535 horas 1 hora
                    valorHigh = CInt(Partes(32))
                    ' The coordinator timeout uses the same two-byte rule with fields 32 and 33.
                    ' There is no range test here, so a result outside the control's limits is
                    ' dropped by the error handler and the old value stays.
                    valorLow = CInt(Partes(33))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.nudmmbMinSinNoticiasCoord.Value = valorPuerto
                    'Valor del PIN del SIM 1 Numérico 0 a 9.999 2828
                    valorHigh = CInt(Partes(34))
                    ' The SIM 1 PIN combines fields 34 and 35 the same way: 11 and 12 give 2816 +
                    ' 12 = 2828.
                    valorLow = CInt(Partes(35))
                    valorPuerto = (valorHigh * 256) + valorLow
                    ' The test allows up to 9999, so a PIN above 9999 leaves the field
                    ' as it was.
                    If valorPuerto <= 9999 Then
                        frmMain.nudmmbPIN1.Value = valorPuerto
                    End If
                    'PUK del SIM 2 Numérico 25857328 a 99.999.999 65537477 Error / OK
                    'High N and N Low N
                    valorHigh = ((CInt(Partes(36)) * 256) + CInt(Partes(37)))
                    valorLow = ((CInt(Partes(38)) * 256) + CInt(Partes(39)))
                    ' The PUK takes four bytes, built as two 16-bit words and then high word times
                    ' 65536 plus low word. For 65537477 the bytes are 3, 232, 5, 197: 3*256 + 232
                    ' = 1000, 5*256 + 197 = 1477, and 1000 * 65536 + 1477 = 65537477.
                    valorPuerto = (valorHigh * 65536) + valorLow
                    ' A combined PUK larger than 99999999 leaves the control as it was instead of
                    ' being shown.
                    If valorPuerto <= 99999999 Then
                        frmMain.nudmmbPUK1.Value = valorPuerto
                    End If
                    'Bandas de GSM 1 Vector de estados 00000000 - 00011111 00011111 1 Error / OK
                    aux = IntegerToBinaryString(Partes(40))
                    ' The GSM 1 band vector in field 40 uses index 7 for automatic band and
                    ' indices 4 down to 0 for the five bands. Indices 5 and 6 are not read, so
                    ' their characters have no effect. As with the device vector, only "0" clears
                    ' a box.
                    If CharAt(aux, 7) = "0" Then
                        frmMain.chkmmbAutobanda1.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbAutobanda1.CheckState = CheckState.Checked
                    End If
                    If CharAt(aux, 4) = "0" Then
                        frmMain.chkmmbPCS1900_1.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbPCS1900_1.CheckState = CheckState.Checked
                    End If
                    If CharAt(aux, 3) = "0" Then
                        frmMain.chkmmbPCS1800_1.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbPCS1800_1.CheckState = CheckState.Checked
                    End If
                    If CharAt(aux, 2) = "0" Then
                        frmMain.chkmmbDCS1800_1.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbDCS1800_1.CheckState = CheckState.Checked
                    End If
                    If CharAt(aux, 1) = "0" Then
                        frmMain.chkmmbGSM900_1.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbGSM900_1.CheckState = CheckState.Checked
                    End If
                    If CharAt(aux, 0) = "0" Then
                        frmMain.chkmmbGSM850_1.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbGSM850_1.CheckState = CheckState.Checked
                    End If
                End If
            ' Block 35 has 23 values in fields 6 to 28. The Ethernet password has its length in
            ' field 6 and up to 14 character codes in fields 7 to 20. Two DNS addresses of four
            ' octets each follow in fields 21 to 28.
            Case 35
                'Contraseña ethernet 15 Char 5 a 15 bytes Leer byte a byte
                If CInt(Partes(5)) = 23 Then
                    aux = ""
                    nCaracteres = Partes(6)
                    ' A length of 15 or more leaves the password box as it was, because the 14
                    ' positions 7 to 20 could not hold it. The DNS fields below are written either
                    ' way.
                    If nCaracteres < 15 Then
                        For i = 7 To 7 + nCaracteres - 1
                            aux = aux + Chr(Partes(i))
                        Next
                        frmMain.txtmmbPasswordEthernet.Text = aux
                    End If
                    ' Octets are copied as the raw field text with no conversion or range test, so
                    ' each box shows the field exactly as received.
                    frmMain.txtmmbDNS1_a_1.Text = Partes(21)
                    frmMain.txtmmbDNS1_b_1.Text = Partes(22)
                    frmMain.txtmmbDNS1_c_1.Text = Partes(23)
                    frmMain.txtmmbDNS1_d_1.Text = Partes(24)
                    frmMain.txtmmbDNS2_a_1.Text = Partes(25)
                    frmMain.txtmmbDNS2_b_1.Text = Partes(26)
                    frmMain.txtmmbDNS2_c_1.Text = Partes(27)
                    frmMain.txtmmbDNS2_d_1.Text = Partes(28)
                End If
            ' Blocks 58, 91 and 124 share one layout of 33 values: a length in field 6 and up to
            ' 32 character codes in fields 7 to 38. A length of 33 or more would run past that
            ' area, so the text box is left unchanged.
            Case 58
                If CInt(Partes(5)) = 33 Then
                    aux = ""
                    nCaracteres = Partes(6)
                    If nCaracteres < 33 Then
                        For i = 7 To 7 + nCaracteres - 1
                            ' p is reused for the character code; the Select has already chosen
                            ' this case, so changing p does not move execution to another branch.
                            ' Codes 32 to 126 are kept and any other code, such as 0 or 255, is
                            ' dropped. The text can therefore be shorter than the length field
                            ' says.
                            p = Partes(i)
                            If (p > 31) And (p < 127) Then aux = aux + Chr(p)
                        Next
                        frmMain.txtmmbAPN1.Text = aux
                    End If
                End If
            ' Same layout and printable-code filter as block 58, here for the GPRS 1 user name.
            Case 91
                If CInt(Partes(5)) = 33 Then
                    aux = ""
                    nCaracteres = Partes(6)
                    If nCaracteres < 33 Then
                        For i = 7 To 7 + nCaracteres - 1
                            p = Partes(i)
                            If (p > 31) And (p < 127) Then aux = aux + Chr(p)
                        Next
                        frmMain.txtmmbUsuarioGPRS1.Text = aux
                    End If
                End If
            ' Same layout and filter again, for the GPRS 1 password.
            Case 124
                If CInt(Partes(5)) = 33 Then
                    aux = ""
                    nCaracteres = Partes(6)
                    If nCaracteres < 33 Then
                        For i = 7 To 7 + nCaracteres - 1
                            p = Partes(i)
                            If (p > 31) And (p < 127) Then aux = aux + Chr(p)
                        Next
                        frmMain.txtmmbClaveGPRS1.Text = aux
                    End If
                End If
            ' Block 157 has 44 values in fields 6 to 49. The GPRS 1 address comes first, in the
            ' length-plus-32-codes form of block 58. Connection settings follow from field 39,
            ' then the option vector and two-byte time of extension 1 (fields 44 to 46) and of
            ' extension 2 (fields 47 to 49).
            Case 157
                If CInt(Partes(5)) = 44 Then
                    aux = ""
                    nCaracteres = Partes(6)
                    ' The address keeps only printable codes and at most 32 of them. A length of
                    ' 33 or more skips the address alone, and the connection and extension fields
                    ' after it are still read.
                    If nCaracteres < 33 Then
                        For i = 7 To 7 + nCaracteres - 1
                            p = Partes(i)
                            If (p > 31) And (p < 127) Then aux = aux + Chr(p)
                        Next
                        frmMain.txtmmbDireccionGPRS1.Text = aux
                    End If
                    'Tipo de conexión de GPRS 1 1 Numérico 0 a 255 1 0: Primario
                    'Excluyente
                    If CInt(Partes(39)) <> 255 Then frmMain.cmbmmbTipoConexionGRPS1.SelectedIndex = Partes(39)
                    'Puerto de GPRS 1 2 Numérico 1 a 65.535 20000
                    valorHigh = CInt(Partes(40))
                    valorLow = CInt(Partes(41))
                    ' A value of 255 in field 39 or field 42 keeps the current combo selection;
                    ' any other value is used as the index. The port is two bytes, fields 40 and
                    ' 41, so 78 and 32 give 19968 + 32 = 20000.
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.nudmmbPuertoGPRS1.Value = valorPuerto
                    'Modo de conexión de GPRS 1 1 Numérico 0 a 4 0
                    'Siempre conectado
                    'Por flujo saliente
                    'Por flujo entrante
                    'Por flujo entrante o flujo saliente
                    'Por nivel de alarma
                    If CInt(Partes(42)) <> 255 Then frmMain.cmbmmbModoConexionGPRS1.SelectedIndex = Partes(42)
                    'Número de minutos sin cliente de GPRS 1 1 Numérico 1 a 254 min 10 min
                    frmMain.nudmmbMinSinClienteGPRS1.Value = CInt(Partes(43))
                    'Opciones de extensión 1 1 Vector de estados Error / OK
                    'Opciones de entrada de extensión 1 2 Numérico 0 a 2 0
                    'Estado normal a OFF
                    'Estado normal a ON
                    'Extensión deshabilitada
                    'Tiempo de estabilización de entrada de extensión 1 2 Numérico 0 a 999 1 segundo 1 segundo
                    'Alarma / Estado 1 Numérico 0: Estado
                    'Activo uno
                    aux = IntegerToBinaryString(Partes(44))
                    'Opciones extensiones 1
                    'MSB----------------------------------------------------LSB
                    '7     6      5      4      3     2     1     0   
                    'x    [x]     0     [Status/Alarma]
                    If CharAt(aux, 0) = "0" Then
                        ' The options combo is chosen from indices 0 and 7 of field 44's binary
                        ' text. Index 0 "0" gives item 0; "1" with index 7 "0" gives item 1; "1"
                        ' with index 7 "1" gives item 2. A character other than "0" or "1" at
                        ' index 0 matches no branch and leaves the combo alone.
                        frmMain.cmbmmbOpcionesEx1.SelectedIndex = 0
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "0" Then
                        frmMain.cmbmmbOpcionesEx1.SelectedIndex = 1
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "1" Then
                        frmMain.cmbmmbOpcionesEx1.SelectedIndex = 2
                    End If
                    ' Index 6 selects the Alarm button for "0" or the Status button for "1". The
                    ' two tests exclude each other, and any other character sets neither.
                    If CharAt(aux, 6) = "0" Then frmMain.rbnmmbAlarmaEx1.Checked = True
                    If CharAt(aux, 6) = "1" Then frmMain.rbnmmbEstadoEx1.Checked = True
                    ' The input option is the pair of characters at indices 4 and 5, read as a
                    ' two-digit string. "00", "01" and "10" pick items 0, 1 and 2, while "11"
                    ' matches no test and keeps the current item.
                    chainAux = CharAt(aux, 4) & CharAt(aux, 5)
                    If chainAux = "00" Then frmMain.cmbmmbOpcionesEntrada1.SelectedIndex = 0
                    If chainAux = "01" Then frmMain.cmbmmbOpcionesEntrada1.SelectedIndex = 1
                    If chainAux = "10" Then frmMain.cmbmmbOpcionesEntrada1.SelectedIndex = 2
                    'Alarma / Estado 1
                    'Opcion de extension / configuracion
                    valorHigh = CInt(Partes(45))
                    ' The stabilization time is two bytes, fields 45 and 46, so 3 and 231 give 768
                    ' + 231 = 999. ConvertirEnteroDecimal formats it with the arguments 3 and 1,
                    ' the same arguments used for every extension and output time in this method.
                    valorLow = CInt(Partes(46))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpEx1.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                    ' Extension 2 repeats the decoding of extension 1, with its vector in field 47
                    ' and its time in fields 48 and 49.
                    aux = IntegerToBinaryString(Partes(47))
                    'Opciones extensiones 2
                    'MSB----------------------------------------------------LSB
                    '7     6      5      4      3     2     1     0   
                    'x    [x]     0     [Status/Alarma]
                    If CharAt(aux, 0) = "0" Then
                        frmMain.cmbmmbOpcionesEx2.SelectedIndex = 0
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "0" Then
                        frmMain.cmbmmbOpcionesEx2.SelectedIndex = 1
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "1" Then
                        frmMain.cmbmmbOpcionesEx2.SelectedIndex = 2
                    End If
                    If CharAt(aux, 6) = "0" Then frmMain.rbnmmbAlarmaEx2.Checked = True
                    If CharAt(aux, 6) = "1" Then frmMain.rbnmmbEstadoEx2.Checked = True
                    chainAux = CharAt(aux, 4) & CharAt(aux, 5)
                    If chainAux = "00" Then frmMain.cmbmmbOpcionesEntrada2.SelectedIndex = 0
                    If chainAux = "01" Then frmMain.cmbmmbOpcionesEntrada2.SelectedIndex = 1
                    If chainAux = "10" Then frmMain.cmbmmbOpcionesEntrada2.SelectedIndex = 2
                    valorHigh = CInt(Partes(48))
                    valorLow = CInt(Partes(49))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpEx2.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                End If
            ' Block 201 holds extensions 3 to 16 as 14 groups of three values, which makes the 42
            ' the count requires. Extension n has its vector at field 6 + 3*(n-3) and its time in
            ' the two fields after it, so extension 16 uses fields 45, 46 and 47. These groups set
            ' the options combo, the Alarm/Status buttons and the time, but no input-option combo
            ' as extensions 1 and 2 do.
            Case 201
                'Opciones de extensión 3 a 16: vector de estados y tiempo de estabilización
                'Opciones de entrada de extensión 2 Numérico 0 a 2 0
                'Estado normal a OFF
                'Estado normal a ON
                'Extensión deshabilitada
                'Tiempo de estabilización de entrada de extensión 2 Numérico 0 a 999 1 segundo 1 segundo
                'Alarma / Estado 1 Numérico 0: Estado
                'Activo uno
                If CInt(Partes(5)) = 42 Then
                    aux = IntegerToBinaryString(Partes(6))
                    'Opciones extensiones 3
                    'MSB----------------------------------------------------LSB
                    '7     6      5      4      3     2     1     0   
                    'x    [x]     0     [Status/Alarma]
                    If CharAt(aux, 0) = "0" Then
                        frmMain.cmbmmbOpcionesEx3.SelectedIndex = 0
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "0" Then
                        frmMain.cmbmmbOpcionesEx3.SelectedIndex = 1
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "1" Then
                        frmMain.cmbmmbOpcionesEx3.SelectedIndex = 2
                    End If
                    If CharAt(aux, 6) = "0" Then frmMain.rbnmmbAlarmaEx3.Checked = True
                    If CharAt(aux, 6) = "1" Then frmMain.rbnmmbEstadoEx3.Checked = True
                    ' The time of extension 3 follows its vector directly, high byte in field 7
                    ' and low byte in field 8, and is combined as high * 256 + low.
                    valorHigh = CInt(Partes(7))
                    valorLow = CInt(Partes(8))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpEx3.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                    ' Extension 4 starts at field 9, three fields after extension 3. Every later
                    ' group keeps the same step and the same index rules for the combo and
                    ' buttons.
                    aux = IntegerToBinaryString(Partes(9))
                    'Opciones extensiones 4
                    If CharAt(aux, 0) = "0" Then
                        frmMain.cmbmmbOpcionesEx4.SelectedIndex = 0
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "0" Then
                        frmMain.cmbmmbOpcionesEx4.SelectedIndex = 1
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "1" Then
                        frmMain.cmbmmbOpcionesEx4.SelectedIndex = 2
                    End If
                    If CharAt(aux, 6) = "0" Then frmMain.rbnmmbAlarmaEx4.Checked = True
                    If CharAt(aux, 6) = "1" Then frmMain.rbnmmbEstadoEx4.Checked = True
                    valorHigh = CInt(Partes(10))
                    valorLow = CInt(Partes(11))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpEx4.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                    aux = IntegerToBinaryString(Partes(12))
                    'Opciones extensiones 5
                    If CharAt(aux, 0) = "0" Then
                        frmMain.cmbmmbOpcionesEx5.SelectedIndex = 0
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "0" Then
                        frmMain.cmbmmbOpcionesEx5.SelectedIndex = 1
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "1" Then
                        frmMain.cmbmmbOpcionesEx5.SelectedIndex = 2
                    End If
                    If CharAt(aux, 6) = "0" Then frmMain.rbnmmbAlarmaEx5.Checked = True
                    If CharAt(aux, 6) = "1" Then frmMain.rbnmmbEstadoEx5.Checked = True
                    valorHigh = CInt(Partes(13))
                    valorLow = CInt(Partes(14))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpEx5.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                    aux = IntegerToBinaryString(Partes(15))
                    'Opciones extensiones 6
                    If CharAt(aux, 0) = "0" Then
                        frmMain.cmbmmbOpcionesEx6.SelectedIndex = 0
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "0" Then
                        frmMain.cmbmmbOpcionesEx6.SelectedIndex = 1
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "1" Then
                        frmMain.cmbmmbOpcionesEx6.SelectedIndex = 2
                    End If
                    If CharAt(aux, 6) = "0" Then frmMain.rbnmmbAlarmaEx6.Checked = True
                    If CharAt(aux, 6) = "1" Then frmMain.rbnmmbEstadoEx6.Checked = True
                    valorHigh = CInt(Partes(16))
                    valorLow = CInt(Partes(17))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpEx6.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                    aux = IntegerToBinaryString(Partes(18))
                    'Opciones extensiones 7
                    If CharAt(aux, 0) = "0" Then
                        frmMain.cmbmmbOpcionesEx7.SelectedIndex = 0
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "0" Then
                        frmMain.cmbmmbOpcionesEx7.SelectedIndex = 1
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "1" Then
                        frmMain.cmbmmbOpcionesEx7.SelectedIndex = 2
                    End If
                    If CharAt(aux, 6) = "0" Then frmMain.rbnmmbAlarmaEx7.Checked = True
                    If CharAt(aux, 6) = "1" Then frmMain.rbnmmbEstadoEx7.Checked = True
                    valorHigh = CInt(Partes(19))
                    valorLow = CInt(Partes(20))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpEx7.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                    aux = IntegerToBinaryString(Partes(21))
                    'Opciones extensiones 8
                    If CharAt(aux, 0) = "0" Then
                        frmMain.cmbmmbOpcionesEx8.SelectedIndex = 0
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "0" Then
                        frmMain.cmbmmbOpcionesEx8.SelectedIndex = 1
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "1" Then
                        frmMain.cmbmmbOpcionesEx8.SelectedIndex = 2
                    End If
                    If CharAt(aux, 6) = "0" Then frmMain.rbnmmbAlarmaEx8.Checked = True
                    If CharAt(aux, 6) = "1" Then frmMain.rbnmmbEstadoEx8.Checked = True
                    valorHigh = CInt(Partes(22))
                    valorLow = CInt(Partes(23))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpEx8.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                    aux = IntegerToBinaryString(Partes(24))
                    'Opciones extensiones 9
                    If CharAt(aux, 0) = "0" Then
                        frmMain.cmbmmbOpcionesEx9.SelectedIndex = 0
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "0" Then
                        frmMain.cmbmmbOpcionesEx9.SelectedIndex = 1
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "1" Then
                        frmMain.cmbmmbOpcionesEx9.SelectedIndex = 2
                    End If
                    If CharAt(aux, 6) = "0" Then frmMain.rbnmmbAlarmaEx9.Checked = True
                    If CharAt(aux, 6) = "1" Then frmMain.rbnmmbEstadoEx9.Checked = True
                    valorHigh = CInt(Partes(25))
                    valorLow = CInt(Partes(26))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpEx9.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                    aux = IntegerToBinaryString(Partes(27))
                    'Opciones extensiones 10
                    If CharAt(aux, 0) = "0" Then
                        frmMain.cmbmmbOpcionesEx10.SelectedIndex = 0
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "0" Then
                        frmMain.cmbmmbOpcionesEx10.SelectedIndex = 1
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "1" Then
                        frmMain.cmbmmbOpcionesEx10.SelectedIndex = 2
                    End If
                    If CharAt(aux, 6) = "0" Then frmMain.rbnmmbAlarmaEx10.Checked = True
                    If CharAt(aux, 6) = "1" Then frmMain.rbnmmbEstadoEx10.Checked = True
                    valorHigh = CInt(Partes(28))
                    valorLow = CInt(Partes(29))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpEx10.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                    aux = IntegerToBinaryString(Partes(30))
                    'Opciones extensiones 11
                    If CharAt(aux, 0) = "0" Then
                        frmMain.cmbmmbOpcionesEx11.SelectedIndex = 0
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "0" Then
                        frmMain.cmbmmbOpcionesEx11.SelectedIndex = 1
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "1" Then
                        frmMain.cmbmmbOpcionesEx11.SelectedIndex = 2
                    End If
                    If CharAt(aux, 6) = "0" Then frmMain.rbnmmbAlarmaEx11.Checked = True
                    If CharAt(aux, 6) = "1" Then frmMain.rbnmmbEstadoEx11.Checked = True
                    valorHigh = CInt(Partes(31))
                    valorLow = CInt(Partes(32))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpEx11.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                    aux = IntegerToBinaryString(Partes(33))
                    'Opciones extensiones 12
                    If CharAt(aux, 0) = "0" Then
                        frmMain.cmbmmbOpcionesEx12.SelectedIndex = 0
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "0" Then
                        frmMain.cmbmmbOpcionesEx12.SelectedIndex = 1
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "1" Then
                        frmMain.cmbmmbOpcionesEx12.SelectedIndex = 2
                    End If
                    If CharAt(aux, 6) = "0" Then frmMain.rbnmmbAlarmaEx12.Checked = True
                    If CharAt(aux, 6) = "1" Then frmMain.rbnmmbEstadoEx12.Checked = True
                    valorHigh = CInt(Partes(34))
                    valorLow = CInt(Partes(35))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpEx12.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                    aux = IntegerToBinaryString(Partes(36))
                    'Opciones extensiones 13
                    If CharAt(aux, 0) = "0" Then
                        frmMain.cmbmmbOpcionesEx13.SelectedIndex = 0
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "0" Then
                        frmMain.cmbmmbOpcionesEx13.SelectedIndex = 1
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "1" Then
                        frmMain.cmbmmbOpcionesEx13.SelectedIndex = 2
                    End If
                    If CharAt(aux, 6) = "0" Then frmMain.rbnmmbAlarmaEx13.Checked = True
                    If CharAt(aux, 6) = "1" Then frmMain.rbnmmbEstadoEx13.Checked = True
                    valorHigh = CInt(Partes(37))
                    valorLow = CInt(Partes(38))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpEx13.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                    aux = IntegerToBinaryString(Partes(39))
                    'Opciones extensiones 14
                    If CharAt(aux, 0) = "0" Then
                        frmMain.cmbmmbOpcionesEx14.SelectedIndex = 0
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "0" Then
                        frmMain.cmbmmbOpcionesEx14.SelectedIndex = 1
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "1" Then
                        frmMain.cmbmmbOpcionesEx14.SelectedIndex = 2
                    End If
                    If CharAt(aux, 6) = "0" Then frmMain.rbnmmbAlarmaEx14.Checked = True
                    If CharAt(aux, 6) = "1" Then frmMain.rbnmmbEstadoEx14.Checked = True
                    valorHigh = CInt(Partes(40))
                    valorLow = CInt(Partes(41))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpEx14.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                    aux = IntegerToBinaryString(Partes(42))
                    'Opciones extensiones 15
                    If CharAt(aux, 0) = "0" Then
                        frmMain.cmbmmbOpcionesEx15.SelectedIndex = 0
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "0" Then
                        frmMain.cmbmmbOpcionesEx15.SelectedIndex = 1
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "1" Then
                        frmMain.cmbmmbOpcionesEx15.SelectedIndex = 2
                    End If
                    If CharAt(aux, 6) = "0" Then frmMain.rbnmmbAlarmaEx15.Checked = True
                    If CharAt(aux, 6) = "1" Then frmMain.rbnmmbEstadoEx15.Checked = True
                    valorHigh = CInt(Partes(43))
                    valorLow = CInt(Partes(44))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpEx15.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                    ' Extension 16, the last group, ends at field 47, which is the last of the 42
                    ' values counted in field 5.
                    aux = IntegerToBinaryString(Partes(45))
                    'Opciones extensiones 16
                    If CharAt(aux, 0) = "0" Then
                        frmMain.cmbmmbOpcionesEx16.SelectedIndex = 0
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "0" Then
                        frmMain.cmbmmbOpcionesEx16.SelectedIndex = 1
                    ElseIf CharAt(aux, 0) = "1" And CharAt(aux, 7) = "1" Then
                        frmMain.cmbmmbOpcionesEx16.SelectedIndex = 2
                    End If
                    If CharAt(aux, 6) = "0" Then frmMain.rbnmmbAlarmaEx16.Checked = True
                    If CharAt(aux, 6) = "1" Then frmMain.rbnmmbEstadoEx16.Checked = True
                    valorHigh = CInt(Partes(46))
                    valorLow = CInt(Partes(47))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpEx16.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                End If
            ' Block 243 has 38 values in fields 6 to 43. They cover the low-battery voltage, the
            ' SMS limits per GSM, analog inputs 1 and 2, the control SMS flags, the AP minimum,
            ' temperature, outputs 1 to 4, GPS timing, neighbour count, HDOP and time-zone
            ' settings. The time-zone fields 39 to 43 are written only when below 3, 24, 60, 13
            ' and 13 in that order; other values keep the current setting.
            Case 243
                If CInt(Partes(5)) = 38 Then
                    'Tensión de batería baja
                    valorHigh = CInt(Partes(6))
                    valorLow = CInt(Partes(7))
                    valorPuerto = (valorHigh * 256) + valorLow
                    ' The two-byte value becomes text with two decimals by putting a dot before
                    ' the last two digits of a four-digit string. 1150 gives "11.50"; 75 is padded
                    ' to "00075", cut to its last four characters "0075" and shown as "00.75". A
                    ' value of 10000 or more keeps only its last four digits. The analog alarm
                    ' values and the AP minimum below use the same steps.
                    aux = CStr(valorPuerto)
                    If aux.Length <= 3 Then aux = "000" & aux
                    aux = aux.Substring(aux.Length - 4)
                    aux = aux.Substring(0, aux.Length - 2) & "." & aux.Substring(aux.Length - 2)
                    frmMain.txtmmbTensionBateriaBaja.Text = aux
                    'Número máximo de mensajes de texto permitido por hora por el GSM 1 1 Numérico 1 a 255 5
                    frmMain.nudmmbMaxSMSxdiaGSM1.Value = CInt(Partes(8))
                    'Número máximo de mensajes de texto permitido por hora por el GSM 2 1 Numérico 1 a 255 5
                    frmMain.nudmmbMaxSMSxdiaGSM2.Value = CInt(Partes(9))
                    'Tipo de entrada analógica 1 1 Vector de estados Error / OK
                    'Pulsante por flanco de subida de la entrada analógica 1 1 Vector de estados 00000000 - 00000001 00000000
                    aux = IntegerToBinaryString(Partes(10))
                    'MSB--------------------------------------------------------------------------LSB
                    '7    6     5        4       3        2       1       0
                    '[Tipo de entrada analógica 1] [x] [0] [Tipo de entrada analógica 2] [x]
                    If CharAt(aux, 6) = "0" And CharAt(aux, 7) = "0" Then
                        ' The input type comes from indices 6 and 7 of field 10's binary text:
                        ' "00" is disabled, "01" voltage and "10" current. "11" matches no branch
                        ' and keeps the current button. Index 5 sets the rising-edge check box,
                        ' and only "0" or "1" there changes it.
                        frmMain.rbnmmbEntradaAnal1_deshabilitada.Checked = True
                    ElseIf CharAt(aux, 6) = "0" And CharAt(aux, 7) = "1" Then
                        frmMain.rbnmmbEntradaAnal1_Tension.Checked = True
                    ElseIf CharAt(aux, 6) = "1" And CharAt(aux, 7) = "0" Then
                        frmMain.rbnmmbEntradaAnal1_Corriente.Checked = True
                    End If
                    If CharAt(aux, 5) = "0" Then frmMain.chkPulsanteEntradaAnal1.CheckState = CheckState.Unchecked
                    If CharAt(aux, 5) = "1" Then frmMain.chkPulsanteEntradaAnal1.CheckState = CheckState.Checked

                    'Valor de la entrada analógica 1 de alarma 2 Numérico 0 a 4095 No aplica
                    valorHigh = CInt(Partes(11))
                    valorLow = CInt(Partes(12))
                    valorPuerto = (valorHigh * 256) + valorLow
                    aux = CStr(valorPuerto)
                    If aux.Length <= 3 Then aux = "000" & aux
                    aux = aux.Substring(aux.Length - 4)
                    aux = aux.Substring(0, aux.Length - 2) & "." & aux.Substring(aux.Length - 2)
                    frmMain.txtmmbEnt1_Alarma.Text = aux

                    'Periodo de transmisión del SMS 1 / SMS 2 de control en caso de alarma
                    aux = IntegerToBinaryString(Partes(13))
                    'MSB-------------------------------------------------LSB
                    '7     6     5     4     3     2     1     0
                    'TX sms de control 1 -> 1    x   Numero de TX
                    If CharAt(aux, 7) = "0" Then
                        ' Field 13 carries the first set of control SMS flags, index 7 for SMS 1
                        ' and index 6 for SMS 2. Field 14 repeats the same two indices for the
                        ' second set of check boxes. Only "0" clears a box.
                        frmMain.chkmmbTXsmsCControl1_1.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbTXsmsCControl1_1.CheckState = CheckState.Checked
                    End If
                    If CharAt(aux, 6) = "0" Then
                        frmMain.chkmmbTXsmsCControl2_1.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbTXsmsCControl2_1.CheckState = CheckState.Checked
                    End If
                    aux = IntegerToBinaryString(Partes(14))
                    If CharAt(aux, 7) = "0" Then
                        frmMain.chkmmbTXsmsCControl1_2.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbTXsmsCControl1_2.CheckState = CheckState.Checked
                    End If
                    If CharAt(aux, 6) = "0" Then
                        frmMain.chkmmbTXsmsCControl2_2.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbTXsmsCControl2_2.CheckState = CheckState.Checked
                    End If

                    ' Field 15 uses field 10's layout for analog input 2, and its alarm value in
                    ' fields 16 and 17 is formatted like input 1's.
                    aux = IntegerToBinaryString(Partes(15))
                    'Tipo de entrada analógica 2 1 Vector de estados Error / OK
                    'Pulsante por flanco de subida para la entrada analógica 2 1 Vector de estados 00000000 - 00000001 00000000
                    If CharAt(aux, 6) = "0" And CharAt(aux, 7) = "0" Then
                        frmMain.rbnmmbEntradaAnal2_deshabilitada.Checked = True
                    ElseIf CharAt(aux, 6) = "0" And CharAt(aux, 7) = "1" Then
                        frmMain.rbnmmbEntradaAnal2_Tension.Checked = True
                    ElseIf CharAt(aux, 6) = "1" And CharAt(aux, 7) = "0" Then
                        frmMain.rbnmmbEntradaAnal2_Corriente.Checked = True
                    End If
                    If CharAt(aux, 5) = "0" Then frmMain.chkPulsanteEntradaAnal2.CheckState = CheckState.Unchecked
                    If CharAt(aux, 5) = "1" Then frmMain.chkPulsanteEntradaAnal2.CheckState = CheckState.Checked

                    'Valor de la entrada analógica 2 de alarma 2 Numérico 0 a 4095 No aplica
                    valorHigh = CInt(Partes(16))
                    valorLow = CInt(Partes(17))
                    valorPuerto = (valorHigh * 256) + valorLow
                    aux = CStr(valorPuerto)
                    If aux.Length <= 3 Then aux = "000" & aux
                    aux = aux.Substring(aux.Length - 4)
                    aux = aux.Substring(0, aux.Length - 2) & "." & aux.Substring(aux.Length - 2)
                    frmMain.txtmmbEnt2_Alarma.Text = aux

                    'Valor mínima de la entrada analógica AP 2 Numérico 0 a 4095 No aplica
                    valorHigh = CInt(Partes(18))
                    valorLow = CInt(Partes(19))
                    valorPuerto = (valorHigh * 256) + valorLow
                    aux = CStr(valorPuerto)
                    If aux.Length <= 3 Then aux = "000" & aux
                    aux = aux.Substring(aux.Length - 4)
                    aux = aux.Substring(0, aux.Length - 2) & "." & aux.Substring(aux.Length - 2)
                    frmMain.txtmmbAP_Minima.Text = aux
                    'Máxima temperatura permitida del cabezal remoto 1 Numérico 0 a 99 °C 75 °C
                    If CInt(Partes(20)) < 100 Then frmMain.nudmmbMaximaTemperatura.Value = CInt(Partes(20))
                    'Configuración de salida 1 1 Numérico 0 a 15 0
                    'Tiempo de activación de la salida 1                  2 Numérico 0 a 999 1 segundo 1 segundo
                    frmMain.cmbmmbConfSalida1.SelectedIndex = Partes(21)
                    ' Each output uses three fields: a configuration index, then a two-byte
                    ' activation time formatted with the arguments 3 and 1. Output 1 uses fields
                    ' 21, 22 and 23, and each later output is three fields further on, ending with
                    ' output 4 at 30, 31 and 32.
                    valorHigh = CInt(Partes(22))
                    valorLow = CInt(Partes(23))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpSal1.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                    'Configuración de salida 2 1 Numérico 0 a 15 0
                    'Tiempo de activación de la salida 2                  2 Numérico 0 a 999 1 segundo 1 segundo
                    frmMain.cmbmmbConfSalida2.SelectedIndex = Partes(24)
                    valorHigh = CInt(Partes(25))
                    valorLow = CInt(Partes(26))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpSal2.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                    'Configuración de salida 3 1 Numérico 0 a 15 0
                    'Tiempo de activación de la salida 3 2 Numérico 0 a 999 1 segundo 1 segundo
                    frmMain.cmbmmbConfSalida3.SelectedIndex = Partes(27)
                    valorHigh = CInt(Partes(28))
                    valorLow = CInt(Partes(29))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpSal3.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                    'Configuración de salida 4 1 Numérico 0 a 15 0
                    'Tiempo de activación de la salida 4 2 Numérico 0 a 999 1 segundo 1 segundo
                    frmMain.cmbmmbConfSalida4.SelectedIndex = Partes(30)
                    valorHigh = CInt(Partes(31))
                    valorLow = CInt(Partes(32))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpSal4.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                    'Tiempo de GPS ON 1 Numérico 5 a 10800 segundos 60 s
                    frmMain.nudmmbTiempoGPSOn.Value = CInt(Partes(33))
                    'Tiempo de GPS OFF 1 Numérico Mínimo de 5 segundos a máximo de 10800 1 s
                    frmMain.nudmmbTiempoGPSOff.Value = CInt(Partes(34))
                    'Número de radiomodems vecinos 1 Numérico mínimo 0, máximo 999
                    valorHigh = CInt(Partes(35))
                    valorLow = CInt(Partes(36))
                    valorPuerto = (valorHigh * 256) + valorLow
                    ' The neighbour count is two bytes in fields 35 and 36 and is written only
                    ' below 1000, so 3 and 231 give 999 and are shown. A result of 1000 or more
                    ' leaves the control as it was.
                    If valorPuerto < 1000 Then frmMain.nudmmbRadioBorneo.Value = valorPuerto
                    'Mínima calidad HDOP 1 Numérico 1 a 250 4 precisión,
                    'equivalente a un HDOP de 4.0
                    If Partes(37).Length = 1 Then Partes(37) = "0" & Partes(37)
                    ' The HDOP text puts a dot before the last digit. 40
                    ' shows as "4.0", 7 is padded to "07" and shows as "0.7", and 125 shows as
                    ' "12.5". Partes(37) itself is overwritten by this step.
                    Partes(37) = Partes(37).Insert(Partes(37).Length - 1, ".")
                    frmMain.txtmmbMinCalidadGPS.Text = Partes(37)
                    'Mínima cantidad de satélites permitidos para HDOP 1 Numérico 1 a 30 4 satélites 4 satélites
                    frmMain.nudmmbMinCantidadSatelites.Value = CInt(Partes(38))
                    'Modo de desvío horario 1 Numérico 0 a 2 0 0 = default UTC
                    If CInt(Partes(39)) < 3 Then frmMain.cmbmmbDesviohorario.SelectedIndex = Partes(39)
                    'Número de horas de desvío 1 Numérico 0 a 23 horas 0 horas
                    If CInt(Partes(40)) < 24 Then frmMain.nudmmbDesvioHoras.Value = CInt(Partes(40))
                    'Número de minutos de desvío 1 Numérico 0 a 59 min 0 min
                    If CInt(Partes(41)) < 60 Then frmMain.nudmmbDesvioMinutos.Value = CInt(Partes(41))
                    'Mes de adelanto de la hora de luz diurna 1 Numérico 0: Ninguno 0
                    If CInt(Partes(42)) < 13 Then frmMain.cmbmmbMesAdelantoHora.SelectedIndex = Partes(42)
                    'Mes de atraso de la hora de luz diurna 1 Numérico 0: Ninguno 0
                    If CInt(Partes(43)) < 13 Then frmMain.cmbmmbMesAtrasoHora.SelectedIndex = Partes(43)
                End If
            ' Block 281 has 18 values in fields 6 to 23: six groups of three, each a configuration
            ' index followed by a two-byte time. They cover outputs 5 to 9 and then the power
            ' output.
            Case 281
                'Configuración y tiempo de activación de las salidas 5 a 9 y de potencia
                If CInt(Partes(5)) = 18 Then
                    frmMain.cmbmmbConfSalida5.SelectedIndex = Partes(6)
                    valorHigh = CInt(Partes(7))
                    valorLow = CInt(Partes(8))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpSal5.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                    frmMain.cmbmmbConfSalida6.SelectedIndex = Partes(9)
                    valorHigh = CInt(Partes(10))
                    valorLow = CInt(Partes(11))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpSal6.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                    frmMain.cmbmmbConfSalida7.SelectedIndex = Partes(12)
                    valorHigh = CInt(Partes(13))
                    valorLow = CInt(Partes(14))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpSal7.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                    frmMain.cmbmmbConfSalida8.SelectedIndex = Partes(15)
                    valorHigh = CInt(Partes(16))
                    valorLow = CInt(Partes(17))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpSal8.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                    frmMain.cmbmmbConfSalida9.SelectedIndex = Partes(18)
                    valorHigh = CInt(Partes(19))
                    valorLow = CInt(Partes(20))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpSal9.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                    ' The power output is the sixth group, fields 21 to 23, which ends exactly at
                    ' the last of the 18 counted values.
                    frmMain.cmbmmbConfSalidaPot.SelectedIndex = Partes(21)
                    valorHigh = CInt(Partes(22))
                    valorLow = CInt(Partes(23))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbTmpSalPot.Text = ConvertirEnteroDecimal(valorPuerto, 3, 1)
                End If
            ' Block 299 has 43 values in fields 6 to 48. They cover analog inputs 3 to 6 with
            ' their alarm values, the Ethernet, LAN and Iridium enable flags, and the Iridium
            ' device and port. They also carry the MMSI, AIS channel and DAC, the beacon current
            ' limits and night values, the AIS settings and the maximum distance variation.
            Case 299
                If CInt(Partes(5)) = 43 Then
                    aux = IntegerToBinaryString(Partes(6))
                    'MSB-------------------------------------------------LSB
                    '7     6     5     4     3     2     1     0
                    '0    X    X                 Tipo de analógica 3
                    '0    0    X                 Deshabilitada
                    '0    1    X                 Entrada de tensión
                    '1    0    X                 entrada de corriente
                    If CharAt(aux, 6) = "0" And CharAt(aux, 7) = "0" Then
                        ' Analog input 3 follows the type rule of inputs 1 and 2: indices 6 and 7
                        ' of field 6 choose disabled, voltage or current, and index 5 sets the
                        ' rising-edge box. Its alarm value in fields 7 and 8 is formatted with two
                        ' decimals.
                        frmMain.rbnmmbEntradaAnal3_deshabilitada.Checked = True
                    ElseIf CharAt(aux, 6) = "0" And CharAt(aux, 7) = "1" Then
                        frmMain.rbnmmbEntradaAnal3_Tension.Checked = True
                    ElseIf CharAt(aux, 6) = "1" And CharAt(aux, 7) = "0" Then
                        frmMain.rbnmmbEntradaAnal3_Corriente.Checked = True
                    End If
                    If CharAt(aux, 5) = "0" Then frmMain.chkPulsanteEntradaAnal3.CheckState = CheckState.Unchecked
                    If CharAt(aux, 5) = "1" Then frmMain.chkPulsanteEntradaAnal3.CheckState = CheckState.Checked

                    valorHigh = CInt(Partes(7))
                    valorLow = CInt(Partes(8))
                    valorPuerto = (valorHigh * 256) + valorLow
                    aux = CStr(valorPuerto)
                    If aux.Length <= 3 Then aux = "000" & aux
                    aux = aux.Substring(aux.Length - 4)
                    aux = aux.Substring(0, aux.Length - 2) & "." & aux.Substring(aux.Length - 2)
                    frmMain.txtmmbEnt3_Alarma.Text = aux
                    'Conexiones ethernet habilitadas 1 Vector de estados Error / OK
                    'Conexiones Ethernet habilitadas 1 Vector de estados 00000000 - 00000011 00000000
                    aux = IntegerToBinaryString(Partes(9))
                    'MSB-------------------------------------------------LSB
                    '7     6     5     4     3     2     1     0
                    '0     0   Datos habilitados ethernet 2[1:habilitada]               Datos habilitados ethernet 1  [1:habilitada]
                    '     -> X                                                                  ->  X
                    '        0    Datos NMEA Ethernet2                                            0 Datos NMEA Ethernet1
                    '         ->  1 habilitado                                               ->   1 habilitado
                    If CharAt(aux, 7) = "1" Then
                        ' Enable flags read index 7 for data and index 6 for NMEA. Unlike the
                        ' check boxes of block 0, only "1" turns a box on here, so any other
                        ' character clears it.
                        frmMain.chkmmbEthernet1.Checked = True
                    Else
                        frmMain.chkmmbEthernet1.Checked = False
                    End If
                    If CharAt(aux, 6) = "1" Then
                        frmMain.chkmmbNMEA1.Checked = True
                    Else
                        frmMain.chkmmbNMEA1.Checked = False
                    End If
                    ' Field 10 applies the same index 7 and index 6 rule to the Ethernet 2 data
                    ' and NMEA boxes.
                    aux = IntegerToBinaryString(Partes(10))
                    If CharAt(aux, 7) = "1" Then
                        frmMain.chkmmbEthernet2.Checked = True
                    Else
                        frmMain.chkmmbEthernet2.Checked = False
                    End If
                    If CharAt(aux, 6) = "1" Then
                        frmMain.chkmmbNMEA2.Checked = True
                    Else
                        frmMain.chkmmbNMEA2.Checked = False
                    End If

                    ' Analog input 4 uses the same type and rising-edge rule with its vector in
                    ' field 11 and its alarm value in fields 12 and 13.
                    aux = IntegerToBinaryString(Partes(11))
                    'Tipo de entrada analógica 4 1 Vector de estados Error / OK
                    'Pulsante por flanco de subida para la entrada 1 Vector de estados 00000000 - 00000001 00000000
                    If CharAt(aux, 6) = "0" And CharAt(aux, 7) = "0" Then
                        frmMain.rbnmmbEntradaAnal4_Deshabilitada.Checked = True
                    ElseIf CharAt(aux, 6) = "0" And CharAt(aux, 7) = "1" Then
                        frmMain.rbnmmbEntradaAnal4_Tension.Checked = True
                    ElseIf CharAt(aux, 6) = "1" And CharAt(aux, 7) = "0" Then
                        frmMain.rbnmmbEntradaAnal4_Corriente.Checked = True
                    End If
                    If CharAt(aux, 5) = "0" Then frmMain.chkPulsanteEntradaAnal4.CheckState = CheckState.Unchecked
                    If CharAt(aux, 5) = "1" Then frmMain.chkPulsanteEntradaAnal4.CheckState = CheckState.Checked

                    'Valor de la entrada analógica 4 de alarma 2 Numérico 0 a 4095 No aplica
                    valorHigh = CInt(Partes(12))
                    valorLow = CInt(Partes(13))
                    valorPuerto = (valorHigh * 256) + valorLow
                    aux = CStr(valorPuerto)
                    If aux.Length <= 3 Then aux = "000" & aux
                    aux = aux.Substring(aux.Length - 4)
                    aux = aux.Substring(0, aux.Length - 2) & "." & aux.Substring(aux.Length - 2)
                    frmMain.txtmmbEnt4_Alarma.Text = aux

                    ' Field 14 drives the LAN pair and field 15 the Iridium pair, with the same
                    ' index 7 for data and index 6 for NMEA.
                    aux = IntegerToBinaryString(Partes(14))
                    'MSB-------------------------------------------------LSB
                    '7     6     5     4     3     2     1     0
                    '0     0   Datos habilitados ethernet LAN[1:habilitada]               Datos habilitados ethernet Iridium  [1:habilitada]
                    '     -> X                                                                  ->  X
                    '        0    Datos NMEA ethernet LAN                                            0 Datos NMEA Ethernet Iridium
                    '         ->  1 habilitado                                               ->   1 habilitado
                    If CharAt(aux, 7) = "1" Then
                        frmMain.chkmmbEthernet_LAN.Checked = True
                    Else
                        frmMain.chkmmbEthernet_LAN.Checked = False
                    End If
                    If CharAt(aux, 6) = "1" Then
                        frmMain.chkmmbNMEA_LAN.Checked = True
                    Else
                        frmMain.chkmmbNMEA_LAN.Checked = False
                    End If
                    aux = IntegerToBinaryString(Partes(15))

                    If CharAt(aux, 7) = "1" Then
                        frmMain.chkmmbEthernet_Iridium.Checked = True
                    Else
                        frmMain.chkmmbEthernet_Iridium.Checked = False
                    End If
                    If CharAt(aux, 6) = "1" Then
                        frmMain.chkmmbNMEA_Iridium.Checked = True
                    Else
                        frmMain.chkmmbNMEA_Iridium.Checked = False
                    End If

                    ' Analog input 5 has its vector in field 16 and its alarm value in fields 17
                    ' and 18. Fields 19 and 20 after it are single values for the Iridium reset
                    ' time and the daily message limit.
                    aux = IntegerToBinaryString(Partes(16))

                    If CharAt(aux, 6) = "0" And CharAt(aux, 7) = "0" Then
                        frmMain.rbnmmbEntradaAnal5_Deshabilitada.Checked = True
                    ElseIf CharAt(aux, 6) = "0" And CharAt(aux, 7) = "1" Then
                        frmMain.rbnmmbEntradaAnal5_Tension.Checked = True
                    ElseIf CharAt(aux, 6) = "1" And CharAt(aux, 7) = "0" Then
                        frmMain.rbnmmbEntradaAnal5_Corriente.Checked = True
                    End If
                    If CharAt(aux, 5) = "0" Then frmMain.chkPulsanteEntradaAnal5.CheckState = CheckState.Unchecked
                    If CharAt(aux, 5) = "1" Then frmMain.chkPulsanteEntradaAnal5.CheckState = CheckState.Checked

                    valorHigh = CInt(Partes(17))
                    valorLow = CInt(Partes(18))
                    valorPuerto = (valorHigh * 256) + valorLow
                    aux = CStr(valorPuerto)
                    If aux.Length <= 3 Then aux = "000" & aux
                    aux = aux.Substring(aux.Length - 4)
                    aux = aux.Substring(0, aux.Length - 2) & "." & aux.Substring(aux.Length - 2)
                    frmMain.txtmmbEnt5_Alarma.Text = aux
                    'Tiempo de reseteo del radio iridium por falta de registro
                    frmMain.nudmmbResetIridiumSinRegistrar.Value = CInt(Partes(19))
                    'Máximo número de mensajes iridium por día 1 Numérico 1 a 255 50 SMS
                    frmMain.nudmmbMaxMensajesIridimDia.Value = CInt(Partes(20))
                    ' Analog input 6 has its vector in field 21 and its alarm value in fields 22
                    ' and 23, decoded like the other inputs.
                    aux = IntegerToBinaryString(Partes(21))
                    'MSB-------------------------------------------------LSB
                    '7     6     5     4     3     2     1     0
                    '0    X    X                 Tipo de analógica 6
                    '0    0    X                 Deshabilitada
                    '0    1    X                 Entrada de tensión
                    '1    0    X                 entrada de corriente
                    If CharAt(aux, 6) = "0" And CharAt(aux, 7) = "0" Then
                        frmMain.rbnmmbEntradaAnal6_Deshabilitada.Checked = True
                    ElseIf CharAt(aux, 6) = "0" And CharAt(aux, 7) = "1" Then
                        frmMain.rbnmmbEntradaAnal6_Tension.Checked = True
                    ElseIf CharAt(aux, 6) = "1" And CharAt(aux, 7) = "0" Then
                        frmMain.rbnmmbEntradaAnal6_Corriente.Checked = True
                    End If
                    If CharAt(aux, 5) = "0" Then frmMain.chkPulsanteEntradaAnal6.CheckState = CheckState.Unchecked
                    If CharAt(aux, 5) = "1" Then frmMain.chkPulsanteEntradaAnal6.CheckState = CheckState.Checked

                    valorHigh = CInt(Partes(22))
                    valorLow = CInt(Partes(23))
                    valorPuerto = (valorHigh * 256) + valorLow
                    aux = CStr(valorPuerto)
                    If aux.Length <= 3 Then aux = "000" & aux
                    aux = aux.Substring(aux.Length - 4)
                    aux = aux.Substring(0, aux.Length - 2) & "." & aux.Substring(aux.Length - 2)
                    frmMain.txtmmbEnt6_Alarma.Text = aux
                    ' Only index 7 of field 24's binary text is read for the Iridium device box;
                    ' the other characters have no effect here.
                    aux = IntegerToBinaryString(Partes(24))
                    'MSB-------------------------------------------------LSB
                    '7     6     5     4     3     2     1     0
                    'Vector de estados del dispositivo iridium 1 Mapa de bits 00000000 -00000010 00000000 1 Error / OK
                    'X X X X X X                   0 [Off]
                    '                              1 [On]

                    If CharAt(aux, 7) = "0" Then
                        frmMain.chkmmbDispositivosIridium.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbDispositivosIridium.CheckState = CheckState.Checked
                    End If

                    'Puerto del radio iridium 1 Numérico 0 a 4
                    frmMain.cmbmmbPuertoIridium.SelectedIndex = Partes(25)
                    ' The MMSI is four bytes in fields 26 to 29, built as two 16-bit words. For
                    ' 999999999 the bytes are 59, 154, 201, 255: 59*256 + 154 = 15258, 201*256 +
                    ' 255 = 51711, and 15258 * 65536 + 51711 = 999999999.
                    valorHigh = (CInt(Partes(26)) * 256) + CInt(Partes(27))
                    valorLow = (CInt(Partes(28)) * 256) + CInt(Partes(29))
                    valorPuerto = (valorHigh * 65536) + valorLow
                    'Número MMSI 8 Numérico 999.999.999
                    frmMain.nudmmbNumeroMMSI.Value = valorPuerto
                    'Canal del aparato AIS 1 Numérico 0 a 4 0: AIS A
                    frmMain.cmbmmbCanalAis.SelectedIndex = Partes(30)
                    'DAC 2 Numérico 0 a 9999
                    valorPuerto = (CInt(Partes(31)) * 256) + CInt(Partes(32))
                    ' The DAC is two bytes from fields 31 and 32, computed straight into
                    ' valorPuerto, so 3 and 231 give 999.
                    frmMain.nudmmbDAC.Value = valorPuerto

                    'FI 1 Numérico 0 a 255 60 60
                    'Unidad alimentada por el panel solar 1 Numérico 0: OFF / 1: ON 1 Error / OK
                    'Salida utilizada 1 Numérico 0 a 7 2 2
                    'Máxima corriente de baliza 2 Numérico desde 0 a 350.0 190 mA 190
                    frmMain.nudnudmmbFI.Value = CInt(Partes(33))
                    ' Fields 34 and 35 are used as received as combo indices for the solar panel
                    ' and beacon output selections.
                    frmMain.cmbmmbCorrientePanelSolar.SelectedIndex = Partes(34)
                    frmMain.cmbmmbCorrienteBaliza.SelectedIndex = Partes(35)
                    ' The beacon current limit, the good night operation value and the night
                    ' minimum are two bytes each in fields 36 to 41. They are formatted with
                    ' ConvertirEnteroDecimal arguments 2 and 2, unlike the 3 and 1 used for times.
                    valorHigh = CInt(Partes(36))
                    valorLow = CInt(Partes(37))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbMaxCorrienteBaliza.Text = ConvertirEnteroDecimal(valorPuerto, 2, 2)
                    'Buen funcionamiento nocturno 2 Numérico desde 3 1.2
                    valorHigh = CInt(Partes(38))
                    valorLow = CInt(Partes(39))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbBuenFnoche.Text = ConvertirEnteroDecimal(valorPuerto, 2, 2)

                    'Valor mínimo nocturno
                    valorHigh = CInt(Partes(40))
                    valorLow = CInt(Partes(41))
                    valorPuerto = (valorHigh * 256) + valorLow
                    frmMain.txtmmbMinDetecNoche.Text = ConvertirEnteroDecimal(valorPuerto, 2, 2)
                    ' Fields 42 to 46 are single values written straight to their controls. Fields
                    ' 47 and 48 form the two-byte maximum distance variation, which ends at the
                    ' last of the 43 counted values.
                    frmMain.nudmmbTmpDetectDia.Value = CInt(Partes(42))
                    frmMain.cmbmmbRaconAis1.SelectedIndex = Partes(43)
                    frmMain.cmbmmbRaconAis2.SelectedIndex = Partes(44)
                    frmMain.nudmmbPeriodoTXAis.Value = CInt(Partes(45))
                    frmMain.nudMinInterrogacionMF12.Value = CInt(Partes(46))
                    'Valor mínimo de posición
                    valorPuerto = (CInt(Partes(47)) * 256) + CInt(Partes(48))
                    frmMain.nudmmbMaximaVariacionDist.Value = valorPuerto
                End If
            ' Block 342 has 10 values in fields 6 to 15. Latitude comes first as degrees, minutes,
            ' a two-byte thousandths of a minute and a hemisphere index; longitude follows with
            ' the same four parts.
            Case 342
                'Grados de latitud teórica 1 Numérico 0 a 89° 0
                'Minutos de latitud teórica 1 Numérico 0 a 59’ 0
                'Milésima de minuto de la latitud teórica 2 Numérico 0 a 999 0
                'Indicador del Norte y Sur de latitud teórica 1 Vector de estados 00000000 - 00000001 00000000
                '0 Norte
                '1 Sur
                'Grados de longitud Teórica 1 Numérico 0 a 179° 0
                'Minutos de longitud teórica 1 Numérico 0 a 59’ 0
                'Milésima de minuto de la longitud teórica 2 Numérico 0 a 999 0
                'Indicador del Este y Oeste de longitud teórica 1 Vector de estados 00000000 - 00000001 00000000
                '0 Este
                '1 Oeste
                If CInt(Partes(5)) = 10 Then
                    frmMain.nudmmbGradosLatitud.Value = CInt(Partes(6))
                    frmMain.nudmmbMinutosLatitud.Value = CInt(Partes(7))
                    ' Thousandths of a minute are two bytes, so 3 and 231 give 768 + 231 = 999,
                    ' the top of the stated range. The longitude value in fields 13 and 14 is
                    ' combined the same way.
                    frmMain.nudmmbMilesMinutosLatitud.Value = (CInt(Partes(8)) * 256) + CInt(Partes(9))
                    frmMain.cmbmmbN_S_Teorica.SelectedIndex = Partes(10)
                    frmMain.nudmmbGradosLongitud.Value = CInt(Partes(11))
                    frmMain.nudmmbMinutosLongitud.Value = CInt(Partes(12))
                    frmMain.nudmmbMilesMinutosLongitud.Value = (CInt(Partes(13)) * 256) + CInt(Partes(14))
                    frmMain.cmbmmbE_O_Teorica.SelectedIndex = Partes(15)
                End If
            ' Block 352 has 32 values: two control-centre strings of 16 fields each, a length
            ' followed by up to 15 character codes. The first length is at field 6 with codes from
            ' 7; the second length is at field 22 with codes from 23. Codes are not filtered here,
            ' unlike blocks 58 to 157.
            Case 352
                'Primer y segundo Centro de Control GSM 1 Char 5 a 15 characters Leer byte a byte
                If CInt(Partes(5)) = 32 Then
                    aux = ""
                    nCaracteres = Partes(6)
                    If i > 15 Then i = 15
                    For i = 7 To 7 + nCaracteres - 1
                        aux = aux + Chr(Partes(i))
                    Next
                    frmMain.txtmmbCentroControl1GSM1.Text = aux
                    aux = ""
                    ' The second string's length is read from field 22 whatever the first length
                    ' was, so the two strings never overlap.
                    nCaracteres = Partes(22)
                    If i > 15 Then i = 15
                    For i = 23 To 23 + nCaracteres - 1
                        aux = aux + Chr(Partes(i))
                    Next
                    frmMain.txtmmbCentroControl2GSM1.Text = aux
                End If
            Case 384
                'Valor del PIN del SIM 2 2 Numérico 0 a 9.999 2828
                'PUK del SIM 2 4 Numérico 25857328 a 99.999.999 65537477 Error / OK
                If CInt(Partes(5)) = 48 Then
                    ' The SIM 2 PIN and PUK use the same byte order and limits as SIM 1: at most
                    ' 9999 and at most 99999999.
                    valorHigh = CInt(Partes(6))
                    valorLow = CInt(Partes(7))
                    valorPuerto = (valorHigh * 256) + valorLow
                    If valorPuerto <= 9999 Then
                        frmMain.nudmmbPIN2.Value = valorPuerto
                    End If
                    valorHigh = (CInt(Partes(8)) * 256) + (CInt(Partes(9)))
                    valorLow = (CInt(Partes(10)) * 256) + CInt(Partes(11))
                    valorPuerto = (valorHigh * 65536) + valorLow
                    If valorPuerto <= 99999999 Then
                        frmMain.nudmmbPUK2.Value = valorPuerto
                    End If
                    'Bandas de GSM 2 Vector de estados 00000000 - 00011111 00011111 1 Error / OK
                    aux = IntegerToBinaryString(Partes(12))
                    ' GSM 2 bands in field 12 use the same indices as GSM 1 in block 0: index 7
                    ' for automatic band and 4 down to 0 for the bands. Only "0" clears a box.
                    If CharAt(aux, 7) = "0" Then
                        frmMain.chkmmbAutobanda2.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbAutobanda2.CheckState = CheckState.Checked
                    End If
                    If CharAt(aux, 4) = "0" Then
                        frmMain.chkmmbPCS1900_2.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbPCS1900_2.CheckState = CheckState.Checked
                    End If
                    If CharAt(aux, 3) = "0" Then
                        frmMain.chkmmbPCS1800_2.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbPCS1800_2.CheckState = CheckState.Checked
                    End If
                    If CharAt(aux, 2) = "0" Then
                        frmMain.chkmmbDCS1800_2.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbDCS1800_2.CheckState = CheckState.Checked
                    End If
                    If CharAt(aux, 1) = "0" Then
                        frmMain.chkmmbGSM900_2.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbGSM900_2.CheckState = CheckState.Checked
                    End If
                    If CharAt(aux, 0) = "0" Then
                        frmMain.chkmmbGSM850_2.CheckState = CheckState.Unchecked
                    Else
                        frmMain.chkmmbGSM850_2.CheckState = CheckState.Checked
                    End If
                    ' DNS octets for GSM 2 are fields 13 to 20, copied as raw text like those of
                    ' block 35.
                    frmMain.txtmmbDNS1_a_2.Text = Partes(13)
                    frmMain.txtmmbDNS1_b_2.Text = Partes(14)
                    frmMain.txtmmbDNS1_c_2.Text = Partes(15)
                    frmMain.txtmmbDNS1_d_2.Text = Partes(16)
                    frmMain.txtmmbDNS2_a_2.Text = Partes(17)
                    frmMain.txtmmbDNS2_b_2.Text = Partes(18)
                    frmMain.txtmmbDNS2_c_2.Text = Partes(19)
                    frmMain.txtmmbDNS2_d_2.Text = Partes(20)
                    aux = ""
                    nCaracteres = Partes(21)
                    ' The APN length in field 21 is capped at 32, so the loop stays within fields
                    ' 22 to 53, the last of the 48 counted values. Unlike APN 1 in block 58, a
                    ' longer length is cut down instead of skipped, and codes are not filtered.
                    If nCaracteres > 32 Then nCaracteres = 32
                    For i = 22 To 22 + nCaracteres - 1
                        aux = aux + Chr(Partes(i))
                    Next
                    frmMain.txtmmbAPN2.Text = aux
                End If
            ' Blocks 432, 465 and 498 share one layout: a length in field 6 and character codes
            ' from field 7, with the same 33-value count as block 58. No printable-code filter is
            ' applied.
            Case 432
                'Usuario GPRS 2 Char 2 a 32
                If CInt(Partes(5)) = 33 Then
                    aux = ""
                    nCaracteres = Partes(6)
                    If i > 32 Then i = 32
                    For i = 7 To 7 + nCaracteres - 1
                        aux = aux + Chr(Partes(i))
                    Next
                    frmMain.txtmmbUsuarioGPRS2.Text = aux
                End If
            ' Same layout as block 432, for the GPRS 2 password.
            Case 465
                'Clave GPRS 2 Char 5 a 32 bytes Leer byte a byte
                If CInt(Partes(5)) = 33 Then
                    aux = ""
                    nCaracteres = Partes(6)
                    If i > 32 Then i = 32
                    For i = 7 To 7 + nCaracteres - 1
                        aux = aux + Chr(Partes(i))
                    Next
                    frmMain.txtmmbClaveGPRS2.Text = aux
                End If
            ' Same layout as block 432, for the GPRS 2 address.
            Case 498
                'Dirección IP GPRS 2 Char 4 a 32 bytes Leer byte a byte
                If CInt(Partes(5)) = 33 Then
                    aux = ""
                    nCaracteres = Partes(6)
                    If i > 32 Then i = 32
                    For i = 7 To 7 + nCaracteres - 1
                        aux = aux + Chr(Partes(i))
                    Next
                    frmMain.txtmmbDireccionGPRS2.Text = aux
                End If
            ' Block 531 has 38 values in fields 6 to 43. The GPRS 2 connection settings come
            ' first, then the AP input vector in field 11, then the two GSM 2 control-centre
            ' strings.
            Case 531
                'Tipo de conexión de GPRS 2 1 Numérico 0 a 255
                '0: Primario
                '1: Excluyente
                'Puerto de GPRS 2 2 Numérico 1 a 65.535 20000
                'Número de minutos sin cliente de GPRS 2 1 Numérico 1 a 254 min 10 min
                'Modo de conexión de GPRS 2 1 Numérico 0 a 4 0
                '0: Siempre conectado
                '1: Por flujo saliente
                '2: Por flujo entrante
                '3: Por flujo entrante o flujo saliente
                '4: Por nivel de alarma
                '0 & 0: Entrada AP deshabilitada
                '0 & 1: Entrada AP con entrada tensión
                '1 & x: Entrada AP con entrada corriente
                If CInt(Partes(5)) = 38 Then
                    ' As in block 157, a value of 255 in field 6 or field 9 keeps the current
                    ' combo selection; any other value is used as the index.
                    If CInt(Partes(6)) <> 255 Then frmMain.cmbmmbTipoConexionGRPS2.SelectedIndex = Partes(6)
                    valorHigh = CInt(Partes(7))
                    valorLow = CInt(Partes(8))
                    valorPuerto = (valorHigh * 256) + valorLow
                    ' The GPRS 2 port is two bytes, fields 7 and 8, combined as high * 256 + low,
                    ' so 78 and 32 give 20000.
                    frmMain.nudmmbPuertoGPRS2.Value = valorPuerto
                    If CInt(Partes(9)) <> 255 Then frmMain.cmbmmbModoConexionGPRS2.SelectedIndex = Partes(9)
                    frmMain.nudmmbMinSinClienteGPRS2.Value = CInt(Partes(10))
                    aux = IntegerToBinaryString(Partes(11))
                    ' The AP input box is cleared for "00" and checked for "01" at indices 6 and
                    ' 7. A pair starting with "1" matches neither branch and the box keeps its
                    ' state. Index 5 sets the rising-edge box.
                    If CharAt(aux, 6) = "0" And CharAt(aux, 7) = "0" Then
                        frmMain.chkmmbEntradaAP_Habilitada.CheckState = CheckState.Unchecked
                    ElseIf CharAt(aux, 6) = "0" And CharAt(aux, 7) = "1" Then
                        frmMain.chkmmbEntradaAP_Habilitada.CheckState = CheckState.Checked
                    End If
                    If CharAt(aux, 5) = "0" Then frmMain.chkPulsanteEntradaAP.CheckState = CheckState.Unchecked
                    If CharAt(aux, 5) = "1" Then frmMain.chkPulsanteEntradaAP.CheckState = CheckState.Checked
                    'Primer y segundo Centro de Control GSM 2 Char 5 a 15 characters Leer byte a byte
                    aux = ""
                    ' The GSM 2 control centres use the layout of block 352, moved to a length in
                    ' field 12 with codes from 13, and a length in field 28 with codes from 29.
                    nCaracteres = Partes(12)
                    If i > 15 Then i = 15
                    For i = 13 To 13 + nCaracteres - 1
                        aux = aux + Chr(Partes(i))
                    Next
                    frmMain.txtmmbCentroControl1GSM2.Text = aux
                    aux = ""
                    nCaracteres = Partes(28)
                    If i > 15 Then i = 15
                    For i = 29 To 29 + nCaracteres - 1
                        aux = aux + Chr(Partes(i))
                    Next
                    frmMain.txtmmbCentroControl2GSM2.Text = aux
                End If
            ' Blocks 569 to 947 each hold three descriptions of 14 fixed positions, which makes
            ' the 42 the count requires: fields 6 to 19, 20 to 33 and 34 to 47. There is no length
            ' field and no code filter, so each description has 14 characters when all its fields
            ' are present.
            Case 569
                'Descripción entrada analógica 1, 2 y 3
                If CInt(Partes(5)) = 42 Then
                    aux = ""
                    ' p is reused as the loop variable; the Select has already been decided, so
                    ' this does not change which case runs.
                    For p = 6 To 19
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionAnal1.Text = aux
                    aux = ""
                    For p = 20 To 33
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionAnal2.Text = aux
                    aux = ""
                    For p = 34 To 47
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionAnal3.Text = aux
                End If
            ' Same three-description layout as block 569, for analog inputs 4 to 6.
            Case 611
                'Descripción entrada analógica 4, 5 y 6
                If CInt(Partes(5)) = 42 Then
                    aux = ""
                    For p = 6 To 19
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionAnal4.Text = aux
                    aux = ""
                    For p = 20 To 33
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionAnal5.Text = aux
                    aux = ""
                    For p = 34 To 47
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionAnal6.Text = aux
                End If
            ' Same layout, for extension inputs 1 to 3.
            Case 653
                'Descripción entrada de extensión 1, 2 y 3
                If CInt(Partes(5)) = 42 Then
                    aux = ""
                    For p = 6 To 19
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionEx1.Text = aux
                    aux = ""
                    For p = 20 To 33
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionEx2.Text = aux
                    aux = ""
                    For p = 34 To 47
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionEx3.Text = aux
                End If
            ' Same layout, for extension inputs 4 to 6.
            Case 695
                'Descripción entrada de extensión 4, 5 y 6
                If CInt(Partes(5)) = 42 Then
                    aux = ""
                    For p = 6 To 19
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionEx4.Text = aux
                    aux = ""
                    For p = 20 To 33
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionEx5.Text = aux
                    aux = ""
                    For p = 34 To 47
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionEx6.Text = aux
                End If
            Case 737
                'Descripción entrada de extensión 7, 8 y 9
                If CInt(Partes(5)) = 42 Then
                    aux = ""
                    For p = 6 To 19
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionEx7.Text = aux
                    aux = ""
                    For p = 20 To 33
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionEx8.Text = aux
                    aux = ""
                    For p = 34 To 47
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionEx9.Text = aux
                End If
            Case 779
                'Descripción entrada de extensión 10, 11 y 12
                If CInt(Partes(5)) = 42 Then
                    aux = ""
                    For p = 6 To 19
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionEx10.Text = aux
                    aux = ""
                    For p = 20 To 33
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionEx11.Text = aux
                    aux = ""
                    For p = 34 To 47
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionEx12.Text = aux
                End If
            Case 821
                'Descripción entrada de extensión 13, 14 y 15
                If CInt(Partes(5)) = 42 Then
                    aux = ""
                    For p = 6 To 19
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionEx13.Text = aux
                    aux = ""
                    For p = 20 To 33
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionEx14.Text = aux
                    aux = ""
                    For p = 34 To 47
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionEx15.Text = aux
                End If
            ' Same layout, for extension 16 and digital outputs 1 and 2.
            Case 863
                'Descripción entrada de extensión 16, salida digital 1 y salida digital 2
                If CInt(Partes(5)) = 42 Then
                    aux = ""
                    For p = 6 To 19
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionEx16.Text = aux
                    aux = ""
                    For p = 20 To 33
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionSal1.Text = aux
                    aux = ""
                    For p = 34 To 47
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionSal2.Text = aux
                End If
            Case 905
                'Descripción salida digital 3, 4 y 5
                If CInt(Partes(5)) = 42 Then
                    aux = ""
                    For p = 6 To 19
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionSal3.Text = aux
                    aux = ""
                    For p = 20 To 33
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionSal4.Text = aux
                    aux = ""
                    For p = 34 To 47
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionSal5.Text = aux
                End If
            Case 947
                'Descripción salida digital 6, 7 y 8
                If CInt(Partes(5)) = 42 Then
                    aux = ""
                    For p = 6 To 19
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionSal6.Text = aux
                    aux = ""
                    For p = 20 To 33
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionSal7.Text = aux
                    aux = ""
                    For p = 34 To 47
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionSal8.Text = aux
                End If
            ' Block 989 holds two descriptions, 28 values, in the same 14-position form: fields 6
            ' to 19 and 20 to 33.
            Case 989
                'Descripción salida digital 9 y salida de potencia
                If CInt(Partes(5)) = 28 Then
                    aux = ""
                    For p = 6 To 19
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionSal9.Text = aux
                    aux = ""
                    For p = 20 To 33
                        aux = aux + Chr(Partes(p))
                    Next
                    frmMain.txtmmbDescripcionSalPot.Text = aux
                End If
            ' Block 1017 has 45 values in fields 6 to 50. It carries the device name code,
            ' hardware and firmware, the serial number, the year and month, the automatic Iridium
            ' sending time, and two factors for each analog input 1 to 6. The Iridium hours in
            ' field 13 show 0 when 24 or more, and the minutes in field 14 show 0 when 60 or more.
            Case 1017
                'Respuesta identificador de dispositivo
                'Nombre del dispositivo (1 byte)
                'Identificativo del número de serie del fabricante (2 Bytes)
                'Fecha de fabricación (2 bytes)
                If CInt(Partes(5)) = 45 Then
                    ' Field 6 selects one of four fixed device names for values 0 to 3; any other
                    ' value leaves the text box as it was.
                    If CInt(Partes(6)) = 0 Then frmMain.txtmmbDispositivo.Text = "MTU300"
                    If CInt(Partes(6)) = 1 Then frmMain.txtmmbDispositivo.Text = "MFUHF"
                    If CInt(Partes(6)) = 2 Then frmMain.txtmmbDispositivo.Text = "MMB02R"
                    If CInt(Partes(6)) = 3 Then frmMain.txtmmbDispositivo.Text = "MTU300-MF12"
                    ' Hardware and firmware are shown as the raw field text. Field 8 is also the
                    ' value tested at the end of this block.
                    frmMain.txtmmbHardware.Text = Partes(7)
                    frmMain.txtmmbFirmware.Text = Partes(8)

                    valorHigh = CInt(Partes(9))
                    valorLow = CInt(Partes(10))
                    valorPuerto = (valorHigh * 256) + valorLow
                    ' The serial number is two bytes, fields 9 and 10, so 4 and 210 give 1024 +
                    ' 210 = 1234. The Long is assigned to Text, which converts it to its decimal
                    ' text.
                    frmMain.txtmmbNumSerie.Text = valorPuerto
                    'AÑO MES
                    frmMain.txtmmbFechaFabricacion.Text = Partes(11) & "-" & Partes(12)
                    'Horas de envio automático a Iridium 1 Numerico 1 a 168 Horas 24h
                    If Partes(13) < 24 Then frmMain.nudmmbHorasEnvioAutomIridium.Value = Partes(13) Else frmMain.nudmmbHorasEnvioAutomIridium.Value = 0
                    'Minutos de envio automático a Iridium 1 Numerico 1 a 59 Minutos 1
                    If Partes(14) < 60 Then frmMain.nudmmbMinutosEnvioAutomIridium.Value = Partes(14) Else frmMain.nudmmbMinutosEnvioAutomIridium.Value = 0

                    'Primer factor multiplicativo de la entrada analógica 1 3 Numérico 0.00 a 999.99 1
                    valorHigh = CInt(Partes(15))
                    ' Each first factor is three bytes: the first byte times 65536 plus the next
                    ' two as a 16-bit word. For example 0, 39, 16 give 0 + 39*256 + 16 = 10000,
                    ' which ConvertirEnteroDecimal formats with the arguments 3 and 2.
                    valorLow = (CInt(Partes(16)) * 256) + CInt(Partes(17))
                    valorPuerto = (valorHigh * 65536) + valorLow
                    frmMain.txtmmbAnal1FactorA.Text = ConvertirEnteroDecimal(valorPuerto, 3, 2)

                    'Segundo factor de la entrada analógica 1 con signo
                    '0: Positivo
                    '1: Negativo
                    valorHigh = CInt(Partes(18))
                    valorLow = (CInt(Partes(19)) * 256) + CInt(Partes(20))
                    valorPuerto = (valorHigh * 65536) + valorLow
                    ' Second factors use sign and magnitude. A sum of 8388608 (2^23) or more means
                    ' the top bit of the 24-bit value is set, so the sign combo shows "-" and
                    ' 8388608 is subtracted. Bytes 128, 1, 44 give 8388608 + 300 = 8388908, shown
                    ' as "-" with magnitude 300; bytes 0, 1, 44 give 300 with "+".
                    If valorPuerto >= 8388608 Then
                        frmMain.cmbmmbSignoAnal1FactorB.SelectedItem = "-"
                        valorPuerto = valorPuerto - 8388608
                    Else
                        frmMain.cmbmmbSignoAnal1FactorB.SelectedItem = "+"
                    End If
                    frmMain.txtmmbAnal1FactorB.Text = ConvertirEnteroDecimal(valorPuerto, 3, 2)
                    'Primer factor multiplicativo de la entrada analógica 2 3 Numérico 0.00 a 999.99 1
                    valorHigh = CInt(Partes(21))
                    valorLow = (CInt(Partes(22)) * 256) + CInt(Partes(23))
                    valorPuerto = (valorHigh * 65536) + valorLow
                    frmMain.txtmmbAnal2FactorA.Text = ConvertirEnteroDecimal(valorPuerto, 3, 2)
                    'Segundo factor de la entrada analógica 2 con signo
                    valorHigh = CInt(Partes(24))
                    valorLow = (CInt(Partes(25)) * 256) + CInt(Partes(26))
                    valorPuerto = (valorHigh * 65536) + valorLow
                    If valorPuerto >= 8388608 Then
                        frmMain.cmbmmbSignoAnal2FactorB.SelectedItem = "-"
                        valorPuerto = valorPuerto - 8388608
                    Else
                        frmMain.cmbmmbSignoAnal2FactorB.SelectedItem = "+"
                    End If
                    frmMain.txtmmbAnal2FactorB.Text = ConvertirEnteroDecimal(valorPuerto, 3, 2)
                    'Primer factor multiplicativo de la entrada analógica 3 3 Numérico 0.00 a 999.99 1
                    valorHigh = CInt(Partes(27))
                    valorLow = (CInt(Partes(28)) * 256) + CInt(Partes(29))
                    valorPuerto = (valorHigh * 65536) + valorLow
                    frmMain.txtmmbAnal3FactorA.Text = ConvertirEnteroDecimal(valorPuerto, 3, 2)
                    'Segundo factor de la entrada analógica 3 con signo
                    valorHigh = CInt(Partes(30))
                    valorLow = (CInt(Partes(31)) * 256) + CInt(Partes(32))
                    valorPuerto = (valorHigh * 65536) + valorLow
                    If valorPuerto >= 8388608 Then
                        frmMain.cmbmmbSignoAnal3FactorB.SelectedItem = "-"
                        valorPuerto = valorPuerto - 8388608
                    Else
                        frmMain.cmbmmbSignoAnal3FactorB.SelectedItem = "+"
                    End If
                    frmMain.txtmmbAnal3FactorB.Text = ConvertirEnteroDecimal(valorPuerto, 3, 2)
                    'Primer factor multiplicativo de la entrada analógica 4 3 Numérico 0.00 a 999.99 1
                    valorHigh = CInt(Partes(33))
                    valorLow = (CInt(Partes(34)) * 256) + CInt(Partes(35))
                    valorPuerto = (valorHigh * 65536) + valorLow
                    frmMain.txtmmbAnal4FactorA.Text = ConvertirEnteroDecimal(valorPuerto, 3, 2)
                    'Segundo factor de la entrada analógica 4 con signo
                    valorHigh = CInt(Partes(36))
                    valorLow = (CInt(Partes(37)) * 256) + CInt(Partes(38))
                    valorPuerto = (valorHigh * 65536) + valorLow
                    If valorPuerto >= 8388608 Then
                        frmMain.cmbmmbSignoAnal4FactorB.SelectedItem = "-"
                        valorPuerto = valorPuerto - 8388608
                    Else
                        frmMain.cmbmmbSignoAnal4FactorB.SelectedItem = "+"
                    End If
                    frmMain.txtmmbAnal4FactorB.Text = ConvertirEnteroDecimal(valorPuerto, 3, 2)
                    'Primer factor multiplicativo de la entrada analógica 5 3 Numérico 0.00 a 999.99 1
                    valorHigh = CInt(Partes(39))
                    valorLow = (CInt(Partes(40)) * 256) + CInt(Partes(41))
                    valorPuerto = (valorHigh * 65536) + valorLow
                    frmMain.txtmmbAnal5FactorA.Text = ConvertirEnteroDecimal(valorPuerto, 3, 2)
                    'Segundo factor de la entrada analógica 5 con signo
                    valorHigh = CInt(Partes(42))
                    valorLow = (CInt(Partes(43)) * 256) + CInt(Partes(44))
                    valorPuerto = (valorHigh * 65536) + valorLow
                    If valorPuerto >= 8388608 Then
                        frmMain.cmbmmbSignoAnal5FactorB.SelectedItem = "-"
                        valorPuerto = valorPuerto - 8388608
                    Else
                        frmMain.cmbmmbSignoAnal5FactorB.SelectedItem = "+"
                    End If
                    frmMain.txtmmbAnal5FactorB.Text = ConvertirEnteroDecimal(valorPuerto, 3, 2)
                    'Primer factor multiplicativo de la entrada analógica 6 3 Numérico 0.00 a 999.99 1
                    valorHigh = CInt(Partes(45))
                    valorLow = (CInt(Partes(46)) * 256) + CInt(Partes(47))
                    valorPuerto = (valorHigh * 65536) + valorLow
                    frmMain.txtmmbAnal6FactorA.Text = ConvertirEnteroDecimal(valorPuerto, 3, 2)
                    'Segundo factor de la entrada analógica 6 con signo
                    valorHigh = CInt(Partes(48))
                    valorLow = (CInt(Partes(49)) * 256) + CInt(Partes(50))
                    valorPuerto = (valorHigh * 65536) + valorLow
                    If valorPuerto >= 8388608 Then
                        frmMain.cmbmmbSignoAnal6FactorB.SelectedItem = "-"
                        valorPuerto = valorPuerto - 8388608
                    Else
                        frmMain.cmbmmbSignoAnal6FactorB.SelectedItem = "+"
                    End If
                    frmMain.txtmmbAnal6FactorB.Text = ConvertirEnteroDecimal(valorPuerto, 3, 2)
                    ' Field 8, the firmware value shown above, decides whether reading goes on. At
                    ' 79 or more, MMB02_DescubrirParametrosMMB02 is called and the progress bar is
                    ' shown, after all identifier and factor controls are filled. The string field
                    ' is compared with a number, which VB performs as a numeric comparison.
                    If Partes(8) >= 79 Then
                        'Llamamos a la funcion que descubra los parametros del dispositivo
                        MMB02_DescubrirParametrosMMB02()
                        'Mostramos la barra de progreso
                        MostrarBarraProgreso(True)
                    End If
                End If
            ' Block 1062 has 27 values in fields 6 to 32: the power input factors, units for
            ' analog inputs 1 to 6, the auxiliary port, the frame rate, power units, radio power,
            ' ten child beacons and the radiomodem delay. Field 20 is reduced by 2 and field 21 by
            ' 1 before being used as indices, so power unit code 2 and radio power code 1 both
            ' select item 0. The delay in field 32 is passed to ConvertirEnteroDecimal as the
            ' field text.
            Case 1062
                If CInt(Partes(5)) = 27 Then
                    'Primer factor multiplicativo de la entrada analógica POT 3 Numérico 0.00 a 999.99 1
                    valorHigh = CInt(Partes(6))
                    ' The power input factors follow the rules of block 1017: a three-byte first
                    ' factor, then a second factor whose top bit (8388608 or more) sets the "-"
                    ' sign and is removed from the magnitude.
                    valorLow = (CInt(Partes(7)) * 256) + CInt(Partes(8))
                    valorPuerto = (valorHigh * 65536) + valorLow
                    frmMain.txtmmbAPotFactorA.Text = ConvertirEnteroDecimal(valorPuerto, 3, 2)
                    'Segundo factor de la entrada analógica POT con signo
                    '0: Positivo
                    '1: Negativo
                    valorHigh = CInt(Partes(9))
                    valorLow = (CInt(Partes(10)) * 256) + CInt(Partes(11))
                    valorPuerto = (valorHigh * 65536) + valorLow
                    If valorPuerto >= 8388608 Then
                        frmMain.cmbmmbSignoAPotFactorB.SelectedItem = "-"
                        valorPuerto = valorPuerto - 8388608
                    Else
                        frmMain.cmbmmbSignoAPotFactorB.SelectedItem = "+"
                    End If
                    frmMain.txtmmbAPotFactorB.Text = ConvertirEnteroDecimal(valorPuerto, 3, 2)
                    'Unidades de las entradas analógicas 1 a 6 1 Vector de estados 00000000 - 00001011 00000000
                    '0: m3
                    '1: L
                    '2: g
                    '3: h
                    '4: kg
                    '6: time
                    '7: m
                    '8: rpm
                    '9: N m
                    '10: grad C
                    '11: grad F
                    frmMain.cmbmmbUnidadAnal1.SelectedIndex = Partes(12)
                    ' Unit fields 12 to 17 are used directly as combo indices, one per analog
                    ' input. A code beyond a list's last item leaves that combo unchanged.
                    frmMain.cmbmmbUnidadAnal2.SelectedIndex = Partes(13)
                    frmMain.cmbmmbUnidadAnal3.SelectedIndex = Partes(14)
                    frmMain.cmbmmbUnidadAnal4.SelectedIndex = Partes(15)
                    frmMain.cmbmmbUnidadAnal5.SelectedIndex = Partes(16)
                    frmMain.cmbmmbUnidadAnal6.SelectedIndex = Partes(17)
                    'Puerto auxiliar 1 Numérico 0 a 5
                    '0: Teléfono-Puerto Radio
                    '1: Entrada AP
                    '2: Ethernet 1
                    '3: Ethernet 2
                    '4: NMEA
                    '5: Iridium
                    frmMain.cmbmmbPuertoAimar.SelectedIndex = Partes(18)

                    'Frecuencia de trama MMB02 1 Numérico 1 a 50 0.5 Hz
                    frmMain.nudmmbFrecuenciaTramaMMB02.Value = CInt(Partes(19))
                    'Unidades de la potencia analógica 1 Numérico
                    '2: Watios
                    '3: Kilowatios
                    '4: Megawatios
                    frmMain.cmbmmbUnidadAnalogicaPotencia.SelectedIndex = CInt(Partes(20)) - 2
                    'Potencia del radio 1 Numérico
                    '1: 1 Watio
                    '2: 2 Watios
                    '3: 5 Watios
                    frmMain.cmbmmbPotenciaRadioCraft.SelectedIndex = CInt(Partes(21)) - 1
                    'Balizas hijas 1 a 10 1 Numérico
                    frmMain.nudmmbBalizaHija1.Value = CInt(Partes(22))
                    ' Child beacon numbers are the single fields 22 to 31, one per control. Each
                    ' is written only if it fits that control's range.
                    frmMain.nudmmbBalizaHija2.Value = CInt(Partes(23))
                    frmMain.nudmmbBalizaHija3.Value = CInt(Partes(24))
                    frmMain.nudmmbBalizaHija4.Value = CInt(Partes(25))
                    frmMain.nudmmbBalizaHija5.Value = CInt(Partes(26))
                    frmMain.nudmmbBalizaHija6.Value = CInt(Partes(27))
                    frmMain.nudmmbBalizaHija7.Value = CInt(Partes(28))
                    frmMain.nudmmbBalizaHija8.Value = CInt(Partes(29))
                    frmMain.nudmmbBalizaHija9.Value = CInt(Partes(30))
                    frmMain.nudmmbBalizaHija10.Value = CInt(Partes(31))
                    'Tiempo de retardo de respuesta del radiomódem 2 Numérico 0.0 a 6553.5 s 30.0 s
                    frmMain.txtmmbRetardoRespuestaRadiomodem.Text = ConvertirEnteroDecimal(Partes(32), 2, 1)
                End If
            ' Block 1100 fills the 31 AIS message 8 combos from fields 6 to 36, one index each,
            ' matching the count of 31.
            Case 1100
                'Mensajes AIS 8
                If CInt(Partes(5)) = 31 Then
                    frmMain.cmbAisMsg8_1.SelectedIndex = Partes(6)
                    frmMain.cmbAisMsg8_2.SelectedIndex = Partes(7)
                    frmMain.cmbAisMsg8_3.SelectedIndex = Partes(8)
                    frmMain.cmbAisMsg8_4.SelectedIndex = Partes(9)
                    frmMain.cmbAisMsg8_5.SelectedIndex = Partes(10)
                    frmMain.cmbAisMsg8_6.SelectedIndex = Partes(11)
                    frmMain.cmbAisMsg8_7.SelectedIndex = Partes(12)
                    frmMain.cmbAisMsg8_8.SelectedIndex = Partes(13)
                    frmMain.cmbAisMsg8_9.SelectedIndex = Partes(14)
                    frmMain.cmbAisMsg8_10.SelectedIndex = Partes(15)
                    frmMain.cmbAisMsg8_11.SelectedIndex = Partes(16)
                    frmMain.cmbAisMsg8_12.SelectedIndex = Partes(17)
                    frmMain.cmbAisMsg8_13.SelectedIndex = Partes(18)
                    frmMain.cmbAisMsg8_14.SelectedIndex = Partes(19)
                    frmMain.cmbAisMsg8_15.SelectedIndex = Partes(20)
                    frmMain.cmbAisMsg8_16.SelectedIndex = Partes(21)
                    frmMain.cmbAisMsg8_17.SelectedIndex = Partes(22)
                    frmMain.cmbAisMsg8_18.SelectedIndex = Partes(23)
                    frmMain.cmbAisMsg8_19.SelectedIndex = Partes(24)
                    frmMain.cmbAisMsg8_20.SelectedIndex = Partes(25)
                    frmMain.cmbAisMsg8_21.SelectedIndex = Partes(26)
                    frmMain.cmbAisMsg8_22.SelectedIndex = Partes(27)
                    frmMain.cmbAisMsg8_23.SelectedIndex = Partes(28)
                    frmMain.cmbAisMsg8_24.SelectedIndex = Partes(29)
                    frmMain.cmbAisMsg8_25.SelectedIndex = Partes(30)
                    frmMain.cmbAisMsg8_26.SelectedIndex = Partes(31)
                    frmMain.cmbAisMsg8_27.SelectedIndex = Partes(32)
                    frmMain.cmbAisMsg8_28.SelectedIndex = Partes(33)
                    frmMain.cmbAisMsg8_29.SelectedIndex = Partes(34)
                    frmMain.cmbAisMsg8_30.SelectedIndex = Partes(35)
                    frmMain.cmbAisMsg8_31.SelectedIndex = Partes(36)
                End If
            ' Block 1131 has 16 values. Seven two-byte minimums for analog inputs 1 to 6 and AP
            ' are in fields 6 to 19 and are formatted with the arguments 2 and 2; two single
            ' values follow in fields 20 and 21.
            Case 1131
                'Valores mínimos de las entradas analógicas 1 a 6 y AP
                If CInt(Partes(5)) = 16 Then
                    valorPuerto = (CInt(Partes(6)) * 256) + CInt(Partes(7))
                    frmMain.txtmmbMinimaAnal1.Text = ConvertirEnteroDecimal(valorPuerto, 2, 2)
                    valorPuerto = (CInt(Partes(8)) * 256) + CInt(Partes(9))
                    frmMain.txtmmbMinimaAnal2.Text = ConvertirEnteroDecimal(valorPuerto, 2, 2)
                    valorPuerto = (CInt(Partes(10)) * 256) + CInt(Partes(11))
                    frmMain.txtmmbMinimaAnal3.Text = ConvertirEnteroDecimal(valorPuerto, 2, 2)
                    valorPuerto = (CInt(Partes(12)) * 256) + CInt(Partes(13))
                    frmMain.txtmmbMinimaAnal4.Text = ConvertirEnteroDecimal(valorPuerto, 2, 2)
                    valorPuerto = (CInt(Partes(14)) * 256) + CInt(Partes(15))
                    frmMain.txtmmbMinimaAnal5.Text = ConvertirEnteroDecimal(valorPuerto, 2, 2)
                    valorPuerto = (CInt(Partes(16)) * 256) + CInt(Partes(17))
                    frmMain.txtmmbMinimaAnal6.Text = ConvertirEnteroDecimal(valorPuerto, 2, 2)
                    valorPuerto = (CInt(Partes(18)) * 256) + CInt(Partes(19))
                    frmMain.txtmmbMinimaAnalAP.Text = ConvertirEnteroDecimal(valorPuerto, 2, 2)
                    'Frecuencia de mensajes LAN y máximo sin noticias
                    frmMain.nudmmbLanFrecuenciaMensajes.Value = CInt(Partes(20))
                    ' The last value is field 21, the sixteenth counted from field 6.
                    frmMain.nudmmbMaxsinNoticias.Value = CInt(Partes(21))
                End If
        End Select


    End Sub

End Module
