''' <summary>
''' Lectura de la baliza MTU300: pide "$MTUPC,02,ID,Num,inicio,cantidad" con el mismo mapa que
''' escribe Mod_MTU300_EscribirParametros y devuelve cada byte al control del que salió.
''' </summary>
Module Mod_MTU300_LeerParametros

    ' Índices de mvarCadenasRecursos
    Public Const MENS_NO_PORT_CONF As Integer = 1003
    Public Const MENS_ENTER_ID_NUMBEACON As Integer = 1017

    ''' <summary>
    ''' Pide el informe de parámetros visibles y después los bloques (0,35) (35,40) (75,38) que
    ''' escribe MTU300_EscribirMemoriaMTU300, más la identificación del equipo en (249,7).
    ''' </summary>
    Sub MTU300_LeerMemoria()
        ' Any exception in the checks, the form reset or either send is caught below, which shows
        ' a message and hides the progress bar through MostrarBarraProgreso(False).
        Try
            ' Without an open port nothing is cleared or sent; the user only sees the resource
            ' message at MENS_NO_PORT_CONF.
            If PuertoConectado = False Then
                MsgBox(mvarCadenasRecursos(MENS_NO_PORT_CONF), MsgBoxStyle.Information, "Error")
                Exit Sub
            End If

            Dim IDTelemando, numTelemando As String

            ' Por cable directo la cabecera va sin ID ni número, como en la escritura
            If frmMain.chkRS232Directo.Checked = True Then
                IDTelemando = ""
                numTelemando = ""
            Else
                ' The test uses And, so it stops only when both boxes are empty; with just one
                ' filled, the other goes into every frame as an empty field.
                If frmMain.txtIDBaliza.Text.Length = 0 And frmMain.txtNumBaliza.Text.Length = 0 Then
                    MsgBox(mvarCadenasRecursos(MENS_ENTER_ID_NUMBEACON), MsgBoxStyle.Exclamation, "Error")
                    Exit Sub
                End If
                ' Copied now, before the form is cleared below, so the frames carry what the user
                ' typed.
                IDTelemando = frmMain.txtIDBaliza.Text
                numTelemando = frmMain.txtNumBaliza.Text
            End If

            ' Se borra la pestaña y se repone lo escrito por el usuario
            Dim nombreBaliza As String = frmMain.txtIDBaliza.Text
            Dim numeroBaliza As String = frmMain.txtNumBaliza.Text
            Dim conexionDirecta As CheckState = frmMain.chkRS232Directo.CheckState
            Borrar_Formulario(frmMain.tabER)
            frmMain.txtIDBaliza.Text = nombreBaliza
            frmMain.txtNumBaliza.Text = numeroBaliza
            frmMain.chkRS232Directo.CheckState = conexionDirecta

            'parámetros visibles
            Dim tramasVisibles() As String = {"$MTUPC,82," & IDTelemando & "," & numTelemando & ",0"}
            LastTramaParametrosVisiblesMTU300 = ""
            MTU300_Enviar_VectorTramasYProcesarRespuesta(tramasVisibles, "82")

            ' Each start and count must match a Case and its cantidad test in
            ' MTU300_ProcesarConfirmacionLectura: 0 with 35 covers bytes 0 to 34, 35 with 40 bytes
            ' 35 to 74, 75 with 38 bytes 75 to 112, and 249 with 7 bytes 249 to 255. A reply with
            ' any other count is decoded into nothing.
            Dim tramasConsulta() As String = {"$MTUPC,02," & IDTelemando & "," & numTelemando & ",0,35",
                                              "$MTUPC,02," & IDTelemando & "," & numTelemando & ",35,40",
                                              "$MTUPC,02," & IDTelemando & "," & numTelemando & ",75,38",
                                              "$MTUPC,02," & IDTelemando & "," & numTelemando & ",249,7"}
            LastTramaConfLecturaMTU300 = ""
            MTU300_Enviar_VectorTramasYProcesarRespuesta(tramasConsulta, "02")

        Catch ex As Exception
            MsgBox("58 Error: " & ex.Message, MsgBoxStyle.Critical, "Error")
            MostrarBarraProgreso(False)
        End Try
    End Sub

    ''' <summary>
    ''' Lee la memoria del módulo radio en los mismos cuatro bloques de 32 que escribe
    ''' MTU300_EscribirMemoriaRadio (7936 a 8063).
    ''' </summary>
    Sub MTU300_LeerMemoriaModuloRadio()
        ' Four blocks of 32 from 7936 end at 8063, 128 bytes that
        ' MTU300_ProcesarConfirmacionLectura lays out as eight rows of 16 in dgvMemoriaRadio.
        LeerBloquesModuloRadio(frmMain.chkConexionDirectaMemoriaRadio, {"7936,32", "7968,32", "8000,32", "8032,32"})
    End Sub

    ''' <summary>
    ''' Lee la calibración del módulo radio en los bloques que escribe
    ''' MTU300_EscribirCalibracionRadio: tres de 32 y uno de 4 (8064 a 8163).
    ''' </summary>
    Sub MTU300_LeerCalibracionModuloRadio()
        ' 32 + 32 + 32 + 4 is 100 bytes, 8064 to 8163; the last block starts at offset 96, so it
        ' fills only columns 1 to 4 of row 6 in dgvCalibracionRadio.
        LeerBloquesModuloRadio(frmMain.chkConexionDirectaCalibracionRadio, {"8064,32", "8096,32", "8128,32", "8160,4"})
    End Sub

    ' Pide cada bloque "inicio,cantidad" a la baliza de Telemandos, o por cable directo sin ID ni número.
    Private Sub LeerBloquesModuloRadio(directo As CheckBox, bloques() As String)

        ' Same port check as MTU300_LeerMemoria, but there is no Try here or in either public
        ' wrapper, so an exception from the send propagates to their caller.
        If PuertoConectado = False Then
            MsgBox(mvarCadenasRecursos(MENS_NO_PORT_CONF), MsgBoxStyle.Information, "Error")
            Exit Sub
        End If

        Dim IDTelemando, numTelemando As String

        ' The direct-cable box is passed in by the caller, one per tab, and the ID and number come
        ' from the Telemando boxes rather than from txtIDBaliza and txtNumBaliza.
        If directo.Checked = True Then
            IDTelemando = ""
            numTelemando = ""
        Else
            ' As in MTU300_LeerMemoria, only both boxes empty stops the read.
            If frmMain.txtTelemandoNombre.Text.Length = 0 And frmMain.txtTelemandoNumero.Text.Length = 0 Then
                MsgBox(mvarCadenasRecursos(MENS_ENTER_ID_NUMBEACON), MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            IDTelemando = frmMain.txtTelemandoNombre.Text
            numTelemando = frmMain.txtTelemandoNumero.Text
        End If

        ' Each "inicio,cantidad" block is appended whole after the header: name T1, number 3 and
        ' block 7936,32 give $MTUPC,02,T1,3,7936,32, and over direct cable $MTUPC,02,,,7936,32.
        Dim tramasConsulta() As String = bloques.Select(Function(b) "$MTUPC,02," & IDTelemando & "," & numTelemando & "," & b).ToArray()
        LastTramaConfLecturaMTU300 = ""
        MTU300_Enviar_VectorTramasYProcesarRespuesta(tramasConsulta, "02")

    End Sub

    ''' <summary>
    ''' Decodifica una respuesta 02: campo 4 la dirección de inicio, campo 5 la cantidad y los
    ''' datos desde el campo 6. Las direcciones 0 a 112 siguen el mapa y las conversiones de
    ''' LeerFicheroIridium; 249 a 255 son la identificación del equipo; 7936 a 8063 la memoria
    ''' radio y 8064 a 8163 la calibración.
    ''' </summary>
    Public Sub MTU300_ProcesarConfirmacionLectura(ByVal trama As String)

        ' Fields are split on commas, so field 6 + i holds the byte at address inicio + i as text.
        Dim trozos() As String = trama.Split(",")
        ' These conversions run before On Error Resume Next and the Sub has no Try, so a missing
        ' or non-numeric start or count raises to the caller.
        Dim inicio As Integer = CInt(trozos(4))
        Dim cantidad As Integer = CInt(trozos(5))
        Dim i As Integer
        Dim texto As String
        Dim bits As String

        ' dato(k) es el byte de la dirección k, como mVectorValores(k) en LeerFicheroIridium
        Dim dato(inicio + cantidad - 1) As Integer

        ' Un campo que falla solo deja sin rellenar su propio control (un relleno " " queda a 0)
        On Error Resume Next

        ' If the reply holds fewer than cantidad data fields, reading trozos(6 + i) raises, the
        ' assignment is skipped and that byte stays 0, so its control is still filled, with 0.
        For i = 0 To cantidad - 1
            dato(inicio + i) = CInt(trozos(6 + i))
        Next

        With frmMain
            ' The parameter blocks are decoded only when both start and count equal the request in
            ' MTU300_LeerMemoria; for the two radio grids only the start is checked, and any
            ' cantidad is laid out.
            Select Case inicio
                Case 0
                    If cantidad = 35 Then
                        .txtIDred.Text = dato(0)
                        .txtUltimaIDL.Text = dato(1)
                        .txtUltimaIDH.Text = dato(2)
                        ' Two-byte values are high byte first: bytes 1 and 44 give 1 * 256 + 44 =
                        ' 300.
                        .txtMinutMaxSinNot.Text = dato(3) * 256 + dato(4)
                        .txtLongSuperframe.Text = dato(5)
                        ' Longitud en el byte 6 y los caracteres desde el 7
                        texto = ""
                        ' A length of 0 leaves the text empty; up to 14 characters fit in bytes 7
                        ' to 20, before the number at 21. Each byte becomes one character through
                        ' Chr.
                        For i = 1 To dato(6)
                            texto = texto & Chr(dato(6 + i))
                        Next
                        .txtIDBaliza.Text = texto
                        .txtNumBaliza.Text = dato(21) * 256 + dato(22)
                        .txtTensionBateriaBaja.Text = ConvertirEnteroDecimal(dato(23) * 256 + dato(24), 2, 2)
                        .txtMaxCorrienteBaliza.Text = ConvertirEnteroDecimal(dato(25) * 256 + dato(26), 2, 2)
                        .txtCorrienteNoche.Text = ConvertirEnteroDecimal(dato(27) * 256 + dato(28), 2, 2)
                        .txtCorrienteDetecNoche.Text = ConvertirEnteroDecimal(dato(29) * 256 + dato(30), 2, 2)
                        .txtTmpDeteccionDia.Text = dato(31)
                        .txtMaximaTemperatura.Text = dato(32)
                        .txtHorasResetRadio.Text = dato(33)
                        ' If the byte is outside the list, setting SelectedIndex raises and is
                        ' skipped, but HabilitarControlesSegunMTU_Conf2Puerto still runs with the
                        ' raw byte.
                        .cboxFuncionalidad2puerto.SelectedIndex = dato(34)
                        .HabilitarControlesSegunMTU_Conf2Puerto(dato(34))
                    End If

                Case 35
                    If cantidad = 40 Then
                        ' Only the value 1 checks the box; 0 or any other value clears it.
                        .chkModGPS.Checked = (dato(35) = 1)
                        .txtTiempoOnGPS.Text = dato(36)
                        .txtTiempoGPSoff.Text = dato(37)
                        .txtRadioBorneo.Text = dato(38) * 256 + dato(39)
                        .txtMinimaCalidadGPS.Text = ConvertirEnteroDecimal(dato(40), 1, 1)
                        .txtMinSatelites.Text = dato(41)
                        .txtRPM.Text = ConvertirEnteroDecimal(dato(42), 2, 1)
                        ' Entradas: la 1 es el bit de la derecha, 1 = cerrado
                        bits = IntegerToBinaryString(dato(43))
                        ' For a byte of 5, 00000101, inputs 1 and 3 read closed and 2 and 4 open;
                        ' the four left characters are not read.
                        .rbAbierto1.Checked = (CharAt(bits, 7) = "0")
                        ' Each pair is set both ways explicitly, so exactly one of Abierto and
                        ' Cerrado ends checked for every input.
                        .rbCerrado1.Checked = Not .rbAbierto1.Checked
                        .rbAbierto2.Checked = (CharAt(bits, 6) = "0")
                        .rbCerrado2.Checked = Not .rbAbierto2.Checked
                        .rbAbierto3.Checked = (CharAt(bits, 5) = "0")
                        .rbCerrado3.Checked = Not .rbAbierto3.Checked
                        .rbAbierto4.Checked = (CharAt(bits, 4) = "0")
                        .rbCerrado4.Checked = Not .rbAbierto4.Checked
                        .txtPassword.Text = dato(44) * 256 + dato(45)
                        .cboxNivelPotencia.SelectedIndex = dato(46)
                        .cboxModoAsociacion.SelectedIndex = dato(47)
                        .cboxCriterioAsociacion.SelectedIndex = dato(48)
                        .cboxModoBajoConsumo.SelectedIndex = dato(49)
                        ' 0 = "+", 1 = "-"
                        .cboxSignoDesvio.SelectedIndex = dato(50)
                        .txtDesvioHoras.Text = dato(51)
                        .txtDesvioMin.Text = dato(52)
                        .cmbMesAdelantoHora.SelectedIndex = dato(53)
                        .cmbMesAtrasoHora.SelectedIndex = dato(54)
                        .txtAjusteCorrienteBaliza.Text = dato(55) * 256 + dato(56)
                        .cboxSincronismo.SelectedIndex = dato(57)
                        .txtOffsetSincronismo.Text = dato(58)
                        .txtMinInterrogacion.Text = dato(59)
                        .cboxBalizaEmergencia.SelectedIndex = dato(60)
                        .txtMinutosInterrogacionMFSINCLOC.Text = dato(61)
                        .txtMinutosResetMFSINCLOC.Text = dato(62)
                        .cboxFondoEscala.SelectedIndex = dato(63)
                        .cboxFuncionalidadExterna.SelectedIndex = dato(64)
                        ' Each activation time is a two-byte value, high byte first, converted
                        ' with the same arguments 3, 1 as the MTU200 output times in block 75.
                        .txtTmpActivacionExt1.Text = ConvertirEnteroDecimal(dato(65) * 256 + dato(66), 3, 1)
                        .txtTmpActivacionExt2.Text = ConvertirEnteroDecimal(dato(67) * 256 + dato(68), 3, 1)
                        .txtTmpActivacionExt3.Text = ConvertirEnteroDecimal(dato(69) * 256 + dato(70), 3, 1)
                        .txtTmpActivacionExt4.Text = ConvertirEnteroDecimal(dato(71) * 256 + dato(72), 3, 1)
                        .txtMaximaVariacionDistancia.Text = dato(73) * 256 + dato(74)
                    End If

                Case 75
                    If cantidad = 38 Then
                        'PasswordMTU200: longitud en el byte 75 y los caracteres desde el 76
                        texto = ""
                        ' A length of 0 leaves it empty; up to 14 characters fit in bytes 76 to
                        ' 89, before byte 90.
                        For i = 1 To dato(75)
                            texto = texto & Chr(dato(75 + i))
                        Next
                        .txtPasswordMTU200.Text = texto
                        .txtResetSinRegMTU200.Text = dato(90)
                        .txtTimeoutMTU200.Text = dato(91)
                        .txtMaxMensajesMTU200.Text = dato(92)
                        .txtResetMTU200.Text = dato(93) * 256 + dato(94)
                        ' Salidas MTU200: la 1 es el bit de la derecha, 1 = cerrado
                        bits = IntegerToBinaryString(dato(95))
                        .rbnAbiertoMTU200Salida1.Checked = (CharAt(bits, 7) = "0")
                        .rbnCerradoMTU200Salida1.Checked = Not .rbnAbiertoMTU200Salida1.Checked
                        .rbnAbiertoMTU200Salida2.Checked = (CharAt(bits, 6) = "0")
                        .rbnCerradoMTU200Salida2.Checked = Not .rbnAbiertoMTU200Salida2.Checked
                        .rbnAbiertoMTU200Salida3.Checked = (CharAt(bits, 5) = "0")
                        .rbnCerradoMTU200Salida3.Checked = Not .rbnAbiertoMTU200Salida3.Checked
                        .txtMTU200TmpSalida1.Text = ConvertirEnteroDecimal(dato(96) * 256 + dato(97), 3, 1)
                        .txtMTU200TmpSalida2.Text = ConvertirEnteroDecimal(dato(98) * 256 + dato(99), 3, 1)
                        .txtMTU200TmpSalida3.Text = ConvertirEnteroDecimal(dato(100) * 256 + dato(101), 3, 1)
                        .txtTmpRadioModemActivoDesincronización.Text = dato(102)
                        .txtPorcentajeRadioModenActivoDesincr.Text = dato(103)
                        ' Se guarda el índice más uno; 0 es sin selección
                        If dato(104) > 0 Then
                            .cboxPotenciaRadiocraft.SelectedIndex = dato(104) - 1
                        Else
                            .cboxPotenciaRadiocraft.Text = ""
                        End If
                        .txtSegundosRadiocraftON.Text = dato(105)
                        .txtSegundosRadiocraftOFF.Text = dato(106)
                        .txtTiempoIridiumOn.Text = dato(107)
                        .txtTiempoIridiumOff.Text = dato(108)
                        .cmbTipoDispositivoRadiocraft.SelectedIndex = dato(109)
                        ' Un bit por externa, la 1 a la derecha
                        bits = IntegerToBinaryString(dato(110))
                        ' The 0 or 1 character taken from the bit is converted to the index, so
                        ' each combo gets item 0 or item 1; the four left characters are not read.
                        .cmbTipoExterna1.SelectedIndex = CharAt(bits, 7)
                        .cmbTipoExterna2.SelectedIndex = CharAt(bits, 6)
                        .cmbTipoExterna3.SelectedIndex = CharAt(bits, 5)
                        .cmbTipoExterna4.SelectedIndex = CharAt(bits, 4)
                        .cmbFrecuenciaRadiocraft.SelectedIndex = dato(111)
                        .cmbTipoSBD.SelectedIndex = dato(112)
                    End If

                Case 249
                    ' Identificación: tipo, hardware, firmware, nº de serie (alto, bajo), año y mes,
                    ' los mismos siete bytes que guarda el fichero .sbd
                    If cantidad = 7 Then
                        ' Types 0 to 8 get a name; any other value leaves txtTipoDispositivo
                        ' unchanged.
                        Select Case dato(249)
                            Case 0 : .txtTipoDispositivo.Text = "MTU300"
                            Case 1 : .txtTipoDispositivo.Text = "MFUHF"
                            Case 2 : .txtTipoDispositivo.Text = "MMB02"
                            Case 3 : .txtTipoDispositivo.Text = "MTU300-MF12"
                            Case 4 : .txtTipoDispositivo.Text = "MFVHF"
                            Case 5 : .txtTipoDispositivo.Text = "MTU200F"
                            Case 6 : .txtTipoDispositivo.Text = "MTU100"
                            Case 7 : .txtTipoDispositivo.Text = "MTU310"
                            Case 8 : .txtTipoDispositivo.Text = "MFSAT"
                        End Select
                        .txtInfoDispositivo.Text = dato(250)
                        .txtInfoFirmware.Text = dato(251)
                        ' High byte first: 2 and 10 give 2 * 256 + 10 = 522.
                        .txtInfoNumSerie.Text = dato(252) * 256 + dato(253)
                        ' Str puts a leading space before non-negative numbers, so bytes 23 and 5
                        ' show as " 23 -  5".
                        .txtInfoFechaFabricacion.Text = Str(dato(254)) & " - " & Str(dato(255))
                    End If

                ' Cells get the raw text fields, not the values in dato. The offset from 7936
                ' gives column 1 + offset Mod 16 and row offset \ 16: address 8005 is offset 69,
                ' column 6, row 4.
                Case 7936, 7968, 8000, 8032
                    ' 16 bytes por fila desde la columna 1
                    For i = 0 To cantidad - 1
                        .dgvMemoriaRadio.Item(1 + (inicio - 7936 + i) Mod 16, (inicio - 7936 + i) \ 16).Value = trozos(6 + i)
                    Next

                ' Same layout from 8064: address 8100 is offset 36, column 5, row 2.
                Case 8064, 8096, 8128, 8160
                    For i = 0 To cantidad - 1
                        .dgvCalibracionRadio.Item(1 + (inicio - 8064 + i) Mod 16, (inicio - 8064 + i) \ 16).Value = trozos(6 + i)
                    Next
            End Select
        End With

    End Sub

    ''' <summary>
    ''' Informe "$MT300,82,ID,Num,parte,m5..m19": la máscara 5 + k \ 8 lleva el bit del byte k
    ''' en el carácter 7 - (k Mod 8), el mismo orden que el mapa de presencia del fichero .sbd.
    ''' Como LeerFicheroIridium, un campo de varios bytes mira el bit de su primer byte.
    ''' </summary>
    Public Sub ProcesarTramaParametrosVisibles_MTU300(ByVal tramaIn As String)
        ' Any exception, such as a missing mask field or one that is not a number, stops the
        ' remaining visibility updates; those already applied stay.
        Try
            If tramaIn.Length = 0 Then Exit Sub

            Dim trozos() As String = tramaIn.Split(","c)
            ' ver(k) reads mask field 5 + k \ 8 as a number, pads its binary form to eight
            ' characters and tests character 7 - k Mod 8. For byte 43 that is field 10, character
            ' 4: a mask of 8, 00001000, has a 1 there, so byte 43 is shown.
            Dim ver = Function(k As Integer) CharAt(Convert.ToString(CInt(trozos(5 + k \ 8)), 2).PadLeft(8, "0"c), 7 - k Mod 8) <> "0"
            Dim v As Boolean

            With frmMain
                v = ver(0)
                .txtIDred.Visible = v
                .lblIDred.Visible = v
                ' Bytes 1 and 2 both set lblUltimaIDConocida; byte 2 is applied later, so its bit
                ' decides the label.
                v = ver(1)
                .txtUltimaIDL.Visible = v
                .lblUltimaIDConocida.Visible = v
                v = ver(2)
                .txtUltimaIDH.Visible = v
                .lblUltimaIDConocida.Visible = v
                v = ver(3)
                .txtMinutMaxSinNot.Visible = v
                .lblMinMaxSinNot.Visible = v
                .lblMinMaxSinNotMinu.Visible = v
                v = ver(5)
                .txtLongSuperframe.Visible = v
                .lblLongSuperframe.Visible = v
                v = ver(6)
                .txtIDBaliza.Visible = v
                .lblIdBaliza.Visible = v
                ' The beacon number is the one field that tests both its bytes: it is shown if
                ' either bit 21 or bit 22 is set.
                v = ver(21) Or ver(22)
                .txtNumBaliza.Visible = v
                .lblNumBaliza.Visible = v
                v = ver(23)
                .txtTensionBateriaBaja.Visible = v
                .lblTensionBateriaBaja.Visible = v
                .lblVTensionBateriaBaja.Visible = v
                v = ver(25)
                .txtMaxCorrienteBaliza.Visible = v
                .lblMaxCorrienteBaliza.Visible = v
                .lblMtu300MaxACorrienteBaliza.Visible = v
                v = ver(27)
                .txtCorrienteNoche.Visible = v
                .lblCorrienteNoche.Visible = v
                .lblACorrienteNoche.Visible = v
                v = ver(29)
                .txtCorrienteDetecNoche.Visible = v
                .lblCorrienteDetecNoche.Visible = v
                .lblAcorrienteDectNoche.Visible = v
                v = ver(31)
                .txtTmpDeteccionDia.Visible = v
                .lblTmpDeteccionDia.Visible = v
                .lblsDeteccionDia.Visible = v
                v = ver(32)
                .txtMaximaTemperatura.Visible = v
                .lblMaximaTemperatura.Visible = v
                .lblCTemperatura.Visible = v
                v = ver(33)
                .txtHorasResetRadio.Visible = v
                .lblHorasResetRadio.Visible = v
                .lblHorasResetRadioh.Visible = v
                v = ver(34)
                .cboxFuncionalidad2puerto.Visible = v
                .lblFuncionalidad2puerto.Visible = v
                ' The GPS checkbox has no separate label to follow its bit.
                .chkModGPS.Visible = ver(35)
                v = ver(36)
                .txtTiempoOnGPS.Visible = v
                .lblTiempoOnGPS.Visible = v
                .lblminMaxonGPS.Visible = v
                v = ver(37)
                .txtTiempoGPSoff.Visible = v
                .lblTiempoGPSoff.Visible = v
                .lblminMaxoffGPS.Visible = v
                v = ver(38)
                .txtRadioBorneo.Visible = v
                .lblRadioBorneo.Visible = v
                v = ver(40)
                .txtMinimaCalidadGPS.Visible = v
                .lblMinimaCalidadGPS.Visible = v
                v = ver(41)
                .txtMinSatelites.Visible = v
                .lblMinSatelites.Visible = v
                v = ver(42)
                .txtRPM.Visible = v
                .lblRPM.Visible = v
                ' One bit, byte 43, shows or hides all eight input buttons together.
                v = ver(43)
                .rbAbierto1.Visible = v
                .rbCerrado1.Visible = v
                .rbAbierto2.Visible = v
                .rbCerrado2.Visible = v
                .rbAbierto3.Visible = v
                .rbCerrado3.Visible = v
                .rbAbierto4.Visible = v
                .rbCerrado4.Visible = v
                v = ver(44)
                .txtPassword.Visible = v
                .lblPassword.Visible = v
                v = ver(46)
                .cboxNivelPotencia.Visible = v
                .lblNivelPotencia.Visible = v
                v = ver(47)
                .cboxModoAsociacion.Visible = v
                .lblModoAsociacion.Visible = v
                v = ver(48)
                .cboxCriterioAsociacion.Visible = v
                .lblCriterioAsociacion.Visible = v
                v = ver(49)
                .cboxModoBajoConsumo.Visible = v
                .lblModoBajoConsumo.Visible = v
                ' lblDesvioHorario and lblDesvioHorariopuntos are set again for bytes 51 and 52,
                ' so the bit of byte 52 is the one that decides them.
                v = ver(50)
                .cboxSignoDesvio.Visible = v
                .lblDesvioHorario.Visible = v
                .lblDesvioHorariopuntos.Visible = v
                v = ver(51)
                .txtDesvioHoras.Visible = v
                .lblDesvioHorario.Visible = v
                .lblDesvioHorariopuntos.Visible = v
                v = ver(52)
                .txtDesvioMin.Visible = v
                .lblDesvioHorario.Visible = v
                .lblDesvioHorariopuntos.Visible = v
                v = ver(53)
                .cmbMesAdelantoHora.Visible = v
                .lblMesAdelantoHora.Visible = v
                v = ver(54)
                .cmbMesAtrasoHora.Visible = v
                .lblMesAtrasoHora.Visible = v
                v = ver(55)
                .txtAjusteCorrienteBaliza.Visible = v
                .lblAjusteCorrienteBaliza.Visible = v
                v = ver(57)
                .cboxSincronismo.Visible = v
                .lblSincronismo.Visible = v
                v = ver(58)
                .txtOffsetSincronismo.Visible = v
                .lblOffsetSincronismo.Visible = v
                .lblSoffsetSincronismo.Visible = v
                v = ver(59)
                .txtMinInterrogacion.Visible = v
                .lblMinInterrogacion.Visible = v
                .lblMinInterrogacionMin.Visible = v
                v = ver(60)
                .cboxBalizaEmergencia.Visible = v
                .lblBalizaEmergencia.Visible = v
                v = ver(61)
                .txtMinutosInterrogacionMFSINCLOC.Visible = v
                .lblMinutosInterrogacionMFSINCLOC.Visible = v
                .lblminInterrogacionMFSINCLOC.Visible = v
                v = ver(62)
                .txtMinutosResetMFSINCLOC.Visible = v
                .lblMinutosResetMFSINCLOC.Visible = v
                .lblminResetMFSINLOC.Visible = v
                v = ver(63)
                .cboxFondoEscala.Visible = v
                .lblFondoEscala.Visible = v
                v = ver(64)
                .cboxFuncionalidadExterna.Visible = v
                .lblFuncionalidadExterna.Visible = v
                v = ver(65)
                .txtTmpActivacionExt1.Visible = v
                .lblsegActivacionExt1.Visible = v
                .lblTmpActivacionExt1.Visible = v
                v = ver(67)
                .txtTmpActivacionExt2.Visible = v
                .lblsegActivacionExt2.Visible = v
                .lblTmpActivacionExt2.Visible = v
                v = ver(69)
                .txtTmpActivacionExt3.Visible = v
                .lblsegActivacionExt3.Visible = v
                .lblTmpActivacionExt3.Visible = v
                v = ver(71)
                .txtTmpActivacionExt4.Visible = v
                .lblsegActivacionExt4.Visible = v
                .lblTmpActivacionExt4.Visible = v
                v = ver(73)
                .txtMaximaVariacionDistancia.Visible = v
                .lblmMaximaVariacionDistancia.Visible = v
                .lblMaximaVariacionDistancia.Visible = v
                ' Byte 75 is the password length; the character bytes 76 to 89 are not tested.
                v = ver(75)
                .txtPasswordMTU200.Visible = v
                .lblPasswordMTU200.Visible = v
                v = ver(90)
                .txtResetSinRegMTU200.Visible = v
                .lblResetSinRegMTU200.Visible = v
                .lblResetSinRegMTU200min.Visible = v
                v = ver(91)
                .txtTimeoutMTU200.Visible = v
                .lblTimeoutMTU200.Visible = v
                .lblTimeoutMTU200min.Visible = v
                v = ver(92)
                .txtMaxMensajesMTU200.Visible = v
                .lblMaxMensajesMTU200.Visible = v
                v = ver(93)
                .txtResetMTU200.Visible = v
                .lblResetMTU200.Visible = v
                .lblResetMTU200ms.Visible = v
                ' One bit, byte 95, covers the buttons of all three MTU200 outputs.
                v = ver(95)
                .rbnAbiertoMTU200Salida1.Visible = v
                .rbnCerradoMTU200Salida1.Visible = v
                .rbnAbiertoMTU200Salida2.Visible = v
                .rbnCerradoMTU200Salida2.Visible = v
                .rbnAbiertoMTU200Salida3.Visible = v
                .rbnCerradoMTU200Salida3.Visible = v
                v = ver(96)
                .txtMTU200TmpSalida1.Visible = v
                .lblMTU200TmpSalida1.Visible = v
                .lblMTU200TmpSalida1seg.Visible = v
                v = ver(98)
                .txtMTU200TmpSalida2.Visible = v
                .lblMTU200TmpSalida2.Visible = v
                .lblMTU200TmpSalida2seg.Visible = v
                v = ver(100)
                .txtMTU200TmpSalida3.Visible = v
                .lblMTU200TmpSalida3.Visible = v
                .lblMTU200TmpSalida3seg.Visible = v
                v = ver(102)
                .txtTmpRadioModemActivoDesincronización.Visible = v
                .lblTmpRadioModemActivoDesincronización.Visible = v
                .lblTmpRadioModemActivoDesincronizaciónMin.Visible = v
                v = ver(103)
                .txtPorcentajeRadioModenActivoDesincr.Visible = v
                .lblPorcentajeRadioModenActivoDesincrMin.Visible = v
                v = ver(104)
                .cboxPotenciaRadiocraft.Visible = v
                .lblPotenciaRadiocraft.Visible = v
                v = ver(105)
                .txtSegundosRadiocraftON.Visible = v
                .lblSegundosRadiocraftON.Visible = v
                .lblSegundosRadiocraftONseg.Visible = v
                v = ver(106)
                .txtSegundosRadiocraftOFF.Visible = v
                .lblSegundosRadiocraftOFF.Visible = v
                .lblSegundosRadiocraftOFFseg.Visible = v
                v = ver(107)
                .txtTiempoIridiumOn.Visible = v
                .lblTiempoIridiumOn.Visible = v
                .lblTiempoIridiumOnMin.Visible = v
                v = ver(108)
                .txtTiempoIridiumOff.Visible = v
                .lblTiempoIridiumOff.Visible = v
                .lblTiempoIridiumOffMin.Visible = v
                v = ver(109)
                .cmbTipoDispositivoRadiocraft.Visible = v
                .lblTipoDispositivoRadiocraft.Visible = v
                ' Byte 110 holds all four external types, so one bit shows or hides the four
                ' combos; no label follows it.
                v = ver(110)
                .cmbTipoExterna1.Visible = v
                .cmbTipoExterna2.Visible = v
                .cmbTipoExterna3.Visible = v
                .cmbTipoExterna4.Visible = v
                v = ver(111)
                .cmbFrecuenciaRadiocraft.Visible = v
                .lblFrecuenciaRadiocraft.Visible = v
                ' Byte 112 is the last one tested: 112 \ 8 = 14 gives mask field 19, and 112 Mod 8
                ' = 0 gives character 7.
                v = ver(112)
                .cmbTipoSBD.Visible = v
                .lblTipoSBD.Visible = v
            End With

        Catch ex As Exception
            MsgBox("572 Error: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Muestra u oculta todos los parámetros: equivale a un informe de parámetros visibles con
    ''' las quince máscaras a 255 o a 0.
    ''' </summary>
    Public Sub HacerVisiblesParametros_MTU300(visible As Boolean)
        ' Fields 0 to 4 are placeholders and fields 5 to 19 the fifteen masks read by ver; 255 is
        ' 11111111, so every ver(k) is true, and 0 makes every one false.
        Dim mascara As String = If(visible, ",255", ",0")
        ProcesarTramaParametrosVisibles_MTU300("$MT300,82, , ,0" & String.Concat(Enumerable.Repeat(mascara, 15)))
    End Sub

    ''' <summary>
    ''' Rellena en el grid de Resumen ER la fila de la baliza (colNum = campo 3), o una nueva, con
    ''' los campos del estado tal como los muestra MTU300_ProcesarEstadoBaliza.
    ''' </summary>
    Public Sub RellenarGrid_EstadoBaliza(ByVal trama As String)
        ' A failure on any field shows the message and leaves the row with the cells already
        ' filled, including a row just added.
        Try
            Dim mS() As String = trama.Split(",")
            Dim fila As Integer = -1
            Dim i As Integer

            ' Linear search on field 3: the first row whose colNum equals it is reused, so
            ' repeated reports of the same beacon overwrite one row instead of adding rows.
            For i = 0 To frmMain.dgvEstado.Rows.Count - 1
                If frmMain.dgvEstado("colNum", i).Value = mS(3) Then
                    fila = i
                    Exit For
                End If
            Next
            ' Rows.Add returns the index of the new row, which the fill below then uses.
            If fila = -1 Then fila = frmMain.dgvEstado.Rows.Add()

            With frmMain.dgvEstado.Rows(fila)
                .Cells("colNum").Value = mS(3)
                .Cells("colNombre").Value = mS(2)
                ' Character 0 of field 15 picks the status text, resource 1056 for 1 and 1057
                ' otherwise; characters 1 to 3 drive the outputs further down.
                If CharAt(mS(15), 0) = "1" Then
                    .Cells("colEstado").Value = mvarCadenasRecursos(1056)
                Else
                    .Cells("colEstado").Value = mvarCadenasRecursos(1057)
                End If

                Dim fecha As String = mS(4)
                Dim hora As String = mS(5)
                ' Only values of exactly six characters are split into pairs, as 123456 to
                ' 12:34:56 for the time, or with dashes for the date; any other length is shown as
                ' received.
                If fecha.Length = 6 Then fecha = fecha.Substring(0, 2) & "-" & fecha.Substring(2, 2) & "-" & fecha.Substring(4)
                If hora.Length = 6 Then hora = hora.Substring(0, 2) & ":" & hora.Substring(2, 2) & ":" & hora.Substring(4)
                .Cells("colFechaHora").Value = fecha & " - " & hora

                ' Field 6 is numeric: 0 shows resource 1054 in green, anything else 1055 in red; a
                ' non-number raises and ends the fill.
                If CInt(mS(6)) = 0 Then
                    .Cells("colResultado").Style.ForeColor = Drawing.Color.Green
                    .Cells("colResultado").Value = mvarCadenasRecursos(1054)
                Else
                    .Cells("colResultado").Style.ForeColor = Drawing.Color.Red
                    .Cells("colResultado").Value = mvarCadenasRecursos(1055)
                End If

                ' Fields 7 and 9 are split after two and three characters with a degree sign, and
                ' fields 8 and 10 are appended: 4023.12, N, 00342.56, W give 40º23.12N -
                ' 003º42.56W. A field shorter than its split point raises.
                .Cells("colLastLong").Value = mS(7).Substring(0, 2) & "º" & mS(7).Substring(2) & mS(8) & " - " & mS(9).Substring(0, 3) & "º" & mS(9).Substring(3) & mS(10)
                .Cells("colNumSat").Value = mS(11)
                .Cells("colQGPS").Value = mS(12)
                .Cells("colDist").Value = mS(13) & " m."

                ' Alarmas (campo 14): rojo si "1". Como en Estado ER, el carácter 10 (MF12) va a
                ' Column13 y los caracteres 11 y 12 a Column11 y Column12.
                For i = 0 To 12
                    ' The first ten characters map to i + 1; i = 10 gives 13 and i = 11 gives 11.
                    ' Column14 to Column16 are left for the outputs below.
                    Dim col As Integer = If(i < 10, i + 1, If(i = 10, 13, i))
                    If CharAt(mS(14), i) = "1" Then
                        .Cells("Column" & col).Value = frmMain.pboxIconoRojo.Image
                    Else
                        .Cells("Column" & col).Value = frmMain.pboxIconoVerde.Image
                    End If
                Next
                ' Salidas 1 a 3 (campo 15, caracteres 1 a 3): gris si "0"
                For i = 1 To 3
                    ' Output i goes to Column(13 + i), so Column14 to Column16; any character
                    ' other than 0 shows green.
                    If CharAt(mS(15), i) = "0" Then
                        .Cells("Column" & (13 + i)).Value = frmMain.pboxIconoGris.Image
                    Else
                        .Cells("Column" & (13 + i)).Value = frmMain.pboxIconoVerde.Image
                    End If
                Next

                ' Fields 16 to 19 are shown as received, with only the unit appended.
                .Cells("colTbat").Value = mS(16) & " V"
                .Cells("colCbat").Value = mS(17) & " A"
                .Cells("colPanSolAcum").Value = mS(18) & " A"
                .Cells("colCPanSol").Value = mS(19) & " A"
                ' Desde 128 la temperatura es negativa
                If CInt(mS(20)) >= 128 Then
                    .Cells("colTemp").Value = " - " & CStr(CInt(mS(20)) - 128) & " ºC"
                Else
                    .Cells("colTemp").Value = mS(20) & " ºC"
                End If
                .Cells("colRev").Value = mS(21) & " RPM"
                .Cells("colError").Value = mS(22)
            End With
        Catch ex As Exception
            MsgBox("662 Error: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

End Module
