''' <summary>
''' Writes MTU300 settings to the device as text frames built from the values on frmMain. Each
''' writer first checks PuertoConectado. It then builds an array of
''' "$MTUPC,03,&lt;ID&gt;,&lt;number&gt;,&lt;start&gt;,&lt;count&gt;,values" strings and passes the
''' whole array, with code "03", to MTU300_Enviar_VectorTramasYProcesarRespuesta. There are three
''' writers: general parameters (addresses 0 to 112), the radio memory grid (7936 to 8063) and the
''' radio calibration grid (8064 to 8163). In every frame the count field equals the number of
''' values that follow, and frames for the same area have contiguous start addresses. All three
''' writers set LastTramaConfEscrituraMTU300 to an empty string right before they send.
''' </summary>
Module Mod_MTU300_EscribirParametros

    ''' <summary>
    ''' Entry point for the general parameters. It stops with a message if no port is connected, or
    ''' silently if ComprobarFormularioMTU300 returns False. Any exception raised while building or
    ''' sending is caught and ignored, so the caller gets no error.
    ''' </summary>
    Sub MTU300_EscribirMemoriaMTU300()
        Try
            If PuertoConectado = False Then

                MsgBox(mvarCadenasRecursos(MENS_NO_PORT_CONF), MsgBoxStyle.Information, "Error")
                Exit Sub
            End If
            'comprobar que los datos en el formulario son correctos
            If ComprobarFormularioMTU300() = False Then Exit Sub

            ' The builder repeats its own check of the beacon ID and number, because
            ' ComprobarFormularioMTU300 is not shown to cover them.
            MTU300_EscribirMemoriaMTU300_ParametrosGenerales()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sends the 8 rows by 16 columns of dgvMemoriaRadio as four frames of 32 values each. Each
    ''' frame holds two grid rows. Columns 1 to 16 are read, so column 0 is never sent.
    ''' </summary>
    Sub MTU300_EscribirMemoriaRadio()

        If PuertoConectado = False Then

            MsgBox(mvarCadenasRecursos(MENS_NO_PORT_CONF), MsgBoxStyle.Information, "Error")
            Exit Sub
        End If

        ' From here on, any runtime error moves on to the next statement. A bad cell or control
        ' value therefore does not stop the frames from being built and sent.
        On Error Resume Next
        Dim mensaje(3), mystring, mydigitos, valorHex As String
        Dim j, k As Integer

        Dim IDTelemando, numTelemando As String

        ' With a direct connection the ID and number are empty, so the header becomes
        ' "$MTUPC,03,,,7936,32,". Otherwise the remote's name and number from the form are used.
        If frmMain.chkConexionDirectaMemoriaRadio.Checked = True Then

            IDTelemando = ""
            numTelemando = ""

        Else
            ' The write is refused only when both fields are empty. If just one is filled, the
            ' other goes out as an empty field.
            If frmMain.txtTelemandoNombre.Text.Length = 0 And frmMain.txtTelemandoNumero.Text.Length = 0 Then
                MsgBox(mvarCadenasRecursos(MENS_ENTER_ID_NUMBEACON), MsgBoxStyle.Exclamation) 'mensaje error no se puede leer la memoria
                Exit Sub
            End If

            IDTelemando = frmMain.txtTelemandoNombre.Text
            numTelemando = frmMain.txtTelemandoNumero.Text

        End If

        'primera trama
        mensaje(0) = mensaje(0) & "$MTUPC,03," & IDTelemando & "," & numTelemando & ",7936,32,"

        ' Row 0 followed by row 1 gives 16 + 16 = 32 values, which matches the count of 32 in the
        ' header.
        For j = 1 To 16

            mensaje(0) = mensaje(0) & frmMain.dgvMemoriaRadio.Item(j, 0).Value & ","
        Next

        For j = 1 To 16

            mensaje(0) = mensaje(0) & frmMain.dgvMemoriaRadio.Item(j, 1).Value & ","
        Next
        ' Each value was appended with a trailing comma, so the last character is cut to end the
        ' frame on a value.
        mensaje(0) = mensaje(0).Substring(0, mensaje(0).Length - 1)


        'segunda trama
        mensaje(1) = mensaje(1) & "$MTUPC,03," & IDTelemando & "," & numTelemando & ",7968,32,"

        ' The second frame starts at 7968 = 7936 + 32 and continues with rows 2 and 3.
        For j = 1 To 16

            mensaje(1) = mensaje(1) & frmMain.dgvMemoriaRadio.Item(j, 2).Value & ","
        Next

        For j = 1 To 16

            mensaje(1) = mensaje(1) & frmMain.dgvMemoriaRadio.Item(j, 3).Value & ","
        Next
        mensaje(1) = mensaje(1).Substring(0, mensaje(1).Length - 1)

        'tercera trama
        mensaje(2) = mensaje(2) & "$MTUPC,03," & IDTelemando & "," & numTelemando & ",8000,32,"

        ' Rows 4 and 5 go to 8000, and rows 6 and 7 go to 8032 in the next frame, so the writes
        ' end at address 8063.
        For j = 1 To 16

            mensaje(2) = mensaje(2) & frmMain.dgvMemoriaRadio.Item(j, 4).Value & ","
        Next

        For j = 1 To 16

            mensaje(2) = mensaje(2) & frmMain.dgvMemoriaRadio.Item(j, 5).Value & ","
        Next
        mensaje(2) = mensaje(2).Substring(0, mensaje(2).Length - 1)

        'cuarta trama
        mensaje(3) = mensaje(3) & "$MTUPC,03," & IDTelemando & "," & numTelemando & ",8032,32,"

        For j = 1 To 16

            mensaje(3) = mensaje(3) & frmMain.dgvMemoriaRadio.Item(j, 6).Value & ","
        Next

        For j = 1 To 16

            mensaje(3) = mensaje(3) & frmMain.dgvMemoriaRadio.Item(j, 7).Value & ","
        Next
        mensaje(3) = mensaje(3).Substring(0, mensaje(3).Length - 1)

        LastTramaConfEscrituraMTU300 = ""
        ' All four frames are handed over together as one array, with the same "03" code used in
        ' the headers.
        MTU300_Enviar_VectorTramasYProcesarRespuesta(mensaje, "03")

    End Sub

    ''' <summary>
    ''' Writes dgvCalibracionRadio in the same layout as the radio memory. The first three frames
    ''' carry 32 values each, at 8064, 8096 and 8128, and the last frame carries only 4. That makes
    ''' 100 values in all, at addresses 8064 to 8163.
    ''' </summary>
    Sub MTU300_EscribirCalibracionRadio()

        If PuertoConectado = False Then

            MsgBox(mvarCadenasRecursos(MENS_NO_PORT_CONF), MsgBoxStyle.Information, "Error")
            Exit Sub
        End If

        On Error Resume Next
        Dim mensaje(3), mystring, mydigitos, valorHex As String
        Dim j, k As Integer

        Dim IDTelemando, numTelemando As String

        ' The calibration tab has its own direct-connection checkbox, but it reads the same remote
        ' name and number boxes as the radio memory writer.
        If frmMain.chkConexionDirectaCalibracionRadio.Checked = True Then

            IDTelemando = ""
            numTelemando = ""

        Else
            If frmMain.txtTelemandoNombre.Text.Length = 0 And frmMain.txtTelemandoNumero.Text.Length = 0 Then
                MsgBox(mvarCadenasRecursos(MENS_ENTER_ID_NUMBEACON), MsgBoxStyle.Exclamation) 'mensaje error no se puede leer la memoria
                Exit Sub
            End If

            IDTelemando = frmMain.txtTelemandoNombre.Text
            numTelemando = frmMain.txtTelemandoNumero.Text

        End If

        'primera trama
        mensaje(0) = mensaje(0) & "$MTUPC,03," & IDTelemando & "," & numTelemando & ",8064,32,"

        For j = 1 To 16

            mensaje(0) = mensaje(0) & frmMain.dgvCalibracionRadio.Item(j, 0).Value & ","
        Next

        For j = 1 To 16

            mensaje(0) = mensaje(0) & frmMain.dgvCalibracionRadio.Item(j, 1).Value & ","
        Next
        mensaje(0) = mensaje(0).Substring(0, mensaje(0).Length - 1)


        'segunda trama
        mensaje(1) = mensaje(1) & "$MTUPC,03," & IDTelemando & "," & numTelemando & ",8096,32,"

        For j = 1 To 16

            mensaje(1) = mensaje(1) & frmMain.dgvCalibracionRadio.Item(j, 2).Value & ","
        Next

        For j = 1 To 16

            mensaje(1) = mensaje(1) & frmMain.dgvCalibracionRadio.Item(j, 3).Value & ","
        Next
        mensaje(1) = mensaje(1).Substring(0, mensaje(1).Length - 1)

        'tercera trama
        mensaje(2) = mensaje(2) & "$MTUPC,03," & IDTelemando & "," & numTelemando & ",8128,32,"

        For j = 1 To 16

            mensaje(2) = mensaje(2) & frmMain.dgvCalibracionRadio.Item(j, 4).Value & ","
        Next

        For j = 1 To 16

            mensaje(2) = mensaje(2) & frmMain.dgvCalibracionRadio.Item(j, 5).Value & ","
        Next
        mensaje(2) = mensaje(2).Substring(0, mensaje(2).Length - 1)

        'cuarta trama
        mensaje(3) = mensaje(3) & "$MTUPC,03," & IDTelemando & "," & numTelemando & ",8160,4,"

        ' Only columns 1 to 4 of row 6 are sent, matching the count of 4 at 8160. The rest of that
        ' row is not written.
        For j = 1 To 4

            mensaje(3) = mensaje(3) & frmMain.dgvCalibracionRadio.Item(j, 6).Value & ","
        Next
        mensaje(3) = mensaje(3).Substring(0, mensaje(3).Length - 1)

        LastTramaConfEscrituraMTU300 = ""
        MTU300_Enviar_VectorTramasYProcesarRespuesta(mensaje, "03")

    End Sub


    ''' <summary>
    ''' Builds three frames for address 0 (35 values), address 35 (40 values) and address 75 (38
    ''' values). The fields are appended in the device's fixed order, and moving or dropping one
    ''' shifts every field after it. Values are split into two fields, high byte first, where they
    ''' are 16-bit.
    ''' </summary>
    Private Sub MTU300_EscribirMemoriaMTU300_ParametrosGenerales()

        'crear vector de 3 mensajes, son 3 tramas
        On Error Resume Next

        Dim mensaje(2), mystring, mydigitos, valorHex As String
        Dim j, k As Integer

        Dim IDTelemando, numTelemando As String

        Dim ValorDecimal, binaryString As String 'tiene que ser cadena para usar la funcion de convertir de decimal a entero

        Dim byteAlto, byteBajo As String
        Dim valorEntero As Integer

        Dim valorString As String

        ' With direct RS232 the ID and number are sent empty. Otherwise the beacon's own ID and
        ' number are used, and the write stops only if both are empty.
        If frmMain.chkRS232Directo.Checked = True Then

            IDTelemando = ""
            numTelemando = ""

        Else
            If frmMain.txtIDBaliza.Text.Length = 0 And frmMain.txtNumBaliza.Text.Length = 0 Then
                MsgBox(mvarCadenasRecursos(MENS_ENTER_ID_NUMBEACON), MsgBoxStyle.Exclamation, "Error")
                Exit Sub
            End If

            IDTelemando = frmMain.txtIDBaliza.Text
            numTelemando = frmMain.txtNumBaliza.Text

        End If

        ' The first frame must total 35 values: 3 single fields, 2 for the minutes, 1 for the
        ' superframe, 1 for the ID length, 14 ID slots, 5 two-byte values, then 4 single fields.
        mensaje(0) = mensaje(0) & "$MTUPC,03," & IDTelemando & "," & numTelemando & ",0,35,"

        '--------------------------------------TRAMA 1
        'recorremos el inventario de MTU300
        'ID de red
        mensaje(0) = mensaje(0) & frmMain.txtIDred.Text & ","
        'última ID usuario
        mensaje(0) = mensaje(0) & frmMain.txtUltimaIDL.Text & ","

        mensaje(0) = mensaje(0) & frmMain.txtUltimaIDH.Text & ","

        'máximo minutos sin notificación (lo que se escribe son 2 bytes) El valor a grabar se debe enviar en 2 bytes
        valorEntero = CInt(frmMain.txtMinutMaxSinNot.Text)
        ' A 16-bit value is sent as high byte then low byte. For example, 300 gives 300 \ 256 = 1
        ' and 300 Mod 256 = 44, which appends "1,44,".
        byteAlto = valorEntero \ 256
        byteBajo = valorEntero Mod 256
        mensaje(0) = mensaje(0) & byteAlto & "," & byteBajo & ","

        'longitud de la supertrama
        mensaje(0) = mensaje(0) & frmMain.txtLongSuperframe.Text & ","

        'longitud de ID de la baliza
        mensaje(0) = mensaje(0) & frmMain.txtIDBaliza.Text.Length.ToString & ","

        Dim i As Integer
        ' The ID is sent as the Asc code of each character, one field per character, after the
        ' length field written just above.
        For i = 0 To frmMain.txtIDBaliza.Text.Length - 1

            mensaje(0) = mensaje(0) & Asc(CharAt(frmMain.txtIDBaliza.Text, i)) & ","
        Next

        ' Adds one comma per unused slot out of 14, so the ID always occupies 14 fields. For
        ' example, "AB" gives "65,66," plus 12 commas, which are 12 empty fields. An ID of 14 or
        ' more characters gets no padding.
        mensaje(0) = mensaje(0).PadRight(mensaje(0).Length + (14 - frmMain.txtIDBaliza.Text.Length), ",")

        'Numero de baliza
        valorEntero = CInt(frmMain.txtNumBaliza.Text)
        byteAlto = valorEntero \ 256
        byteBajo = valorEntero Mod 256
        mensaje(0) = mensaje(0) & byteAlto & "," & byteBajo & ","


        ' Tensión Batería Baja mV
        ValorDecimal = ConvertirDecimalEntero(frmMain.txtTensionBateriaBaja.Text, 2, 2)
        valorEntero = CInt(ValorDecimal)
        byteAlto = valorEntero \ 256
        byteBajo = valorEntero Mod 256
        mensaje(0) = mensaje(0) & byteAlto & "," & byteBajo & ","

        'Máxima Corriente Baliza mA
        ValorDecimal = CInt(ConvertirDecimalEntero(frmMain.txtMaxCorrienteBaliza.Text, 2, 2))
        valorEntero = CInt(ValorDecimal)
        byteAlto = valorEntero \ 256
        byteBajo = valorEntero Mod 256
        mensaje(0) = mensaje(0) & byteAlto & "," & byteBajo & ","

        'Corriente sin detección Nocturna mA
        ValorDecimal = ConvertirDecimalEntero(frmMain.txtCorrienteNoche.Text, 2, 2)
        valorEntero = CInt(ValorDecimal)
        byteAlto = valorEntero \ 256
        byteBajo = valorEntero Mod 256
        mensaje(0) = mensaje(0) & byteAlto & "," & byteBajo & ","

        'Corriente con detección Nocturna mA
        ValorDecimal = ConvertirDecimalEntero(frmMain.txtCorrienteDetecNoche.Text, 2, 2)
        valorEntero = CInt(ValorDecimal)
        byteAlto = valorEntero \ 256
        byteBajo = valorEntero Mod 256
        mensaje(0) = mensaje(0) & byteAlto & "," & byteBajo & ","

        'Máxima Temporización Comunicación Diurna minutos
        valorEntero = CInt(frmMain.txtTmpDeteccionDia.Text)
        ' This value, and the temperature below, is sent as a single field with no high/low split.
        valorString = valorEntero
        mensaje(0) = mensaje(0) & valorString & ","

        'Máxima Temperatura de Trabajo grados centígrados
        valorEntero = CInt(frmMain.txtMaximaTemperatura.Text)
        valorString = valorEntero
        mensaje(0) = mensaje(0) & valorString & ","

        'Horas para Reset de Radio horas
        mensaje(0) = mensaje(0) & frmMain.txtHorasResetRadio.Text & ","

        'Funcionalidad 2 Puerto
        mensaje(0) = mensaje(0) & frmMain.cboxFuncionalidad2puerto.SelectedIndex


        '--------------------------------------TRAMA 2

        mensaje(1) = "$MTUPC,03," & IDTelemando & "," & numTelemando & ",35,40,"

        'Uso módulo GPS
        If frmMain.chkModGPS.Checked = True Then

            ' The GPS option is sent as 1 when checked and 0 when not. The 40 values of this frame
            ' start here.
            mensaje(1) = mensaje(1) & "1,"
        Else
            mensaje(1) = mensaje(1) & "0,"
        End If

        'Tiempo Actualización Posición GPS segundos
        mensaje(1) = mensaje(1) & frmMain.txtTiempoOnGPS.Text & ","
        'Tiempo Posiciones GPS hasta apagado segundos
        mensaje(1) = mensaje(1) & frmMain.txtTiempoGPSoff.Text & ","

        'bdRadioborneo
        valorEntero = CInt(frmMain.txtRadioBorneo.Text)
        byteAlto = valorEntero \ 256
        byteBajo = valorEntero Mod 256
        mensaje(1) = mensaje(1) & byteAlto & "," & byteBajo & ","

        'Mínima calidad GPS
        ValorDecimal = ConvertirDecimalEntero(frmMain.txtMinimaCalidadGPS.Text, 1, 1)
        mensaje(1) = mensaje(1) & ValorDecimal & ","

        'Mínimos Satélites GPS
        mensaje(1) = mensaje(1) & frmMain.txtMinSatelites.Text & ","

        'Velocidad Motor Mínima
        ValorDecimal = ConvertirDecimalEntero(frmMain.txtRPM.Text, 2, 1)
        mensaje(1) = mensaje(1) & ValorDecimal & ","

        '  Entradas Abierto Diurna   byte de 8 bits tal como está, aunque solo hay bits de 1 a 4


        If frmMain.rbAbierto1.Checked = True Then valorHex = "0" Else valorHex = "1"
        ' A bit string is built from right to left: input 1 is the rightmost character and input 4
        ' the leftmost, with 0 for open and 1 for closed. For example, inputs 1 and 3 open with 2
        ' and 4 closed give "1010".
        If frmMain.rbAbierto2.Checked = True Then valorHex = "0" & valorHex Else valorHex = "1" & valorHex
        If frmMain.rbAbierto3.Checked = True Then valorHex = "0" & valorHex Else valorHex = "1" & valorHex
        If frmMain.rbAbierto4.Checked = True Then valorHex = "0" & valorHex Else valorHex = "1" & valorHex

        ' Four leading zeros make an eight-character string, for example "00001010", before it is
        ' converted with BinaryStringToInteger.
        valorHex = "0000" & valorHex

        valorEntero = BinaryStringToInteger(valorHex)
        mensaje(1) = mensaje(1) & valorEntero & ","

        ' The password box must hold a number, because it is sent as two bytes and not as
        ' characters.
        valorEntero = CInt(frmMain.txtPassword.Text)
        byteAlto = valorEntero \ 256
        byteBajo = valorEntero Mod 256
        mensaje(1) = mensaje(1) & byteAlto & "," & byteBajo & ","


        '  Nivel de Potencia del Módem
        mensaje(1) = mensaje(1) & frmMain.cboxNivelPotencia.SelectedIndex & ","

        '  Modo de Asociación dirección
        mensaje(1) = mensaje(1) & frmMain.cboxModoAsociacion.SelectedIndex & ","

        '  Criterio Asociación
        mensaje(1) = mensaje(1) & frmMain.cboxCriterioAsociacion.SelectedIndex & ","

        '  Modo de Bajo Consumo dirección
        mensaje(1) = mensaje(1) & frmMain.cboxModoBajoConsumo.SelectedIndex & ","

        '  Signo Desvío + 0 / - 1
        If frmMain.cboxSignoDesvio.SelectedItem.ToString.Equals("+") Then
            ' A "+" sign is sent as 0 and any other selected item as 1.
            mensaje(1) = mensaje(1) & "0,"
        Else
            mensaje(1) = mensaje(1) & "1,"
        End If

        '  Desvio Horas Porcentaje
        mensaje(1) = mensaje(1) & frmMain.txtDesvioHoras.Text & ","

        '  Desvío Minutos Porcentaje
        mensaje(1) = mensaje(1) & frmMain.txtDesvioMin.Text & ","

        ' Mes Adelanto de Hora Estándar (enviar el indice del combo)
        mensaje(1) = mensaje(1) & frmMain.cmbMesAdelantoHora.SelectedIndex & ","

        ' Mes Atraso de Hora Estándar (enviar el indice del combo)
        mensaje(1) = mensaje(1) & frmMain.cmbMesAtrasoHora.SelectedIndex & ","

        ' Ajuste Corriente Baliza
        valorEntero = CInt(frmMain.txtAjusteCorrienteBaliza.Text)
        byteAlto = valorEntero \ 256
        byteBajo = valorEntero Mod 256
        mensaje(1) = mensaje(1) & byteAlto & "," & byteBajo & ","

        '  Sincronism
        mensaje(1) = mensaje(1) & frmMain.cboxSincronismo.SelectedIndex & ","

        ' Offset Sincronismo
        mensaje(1) = mensaje(1) & frmMain.txtOffsetSincronismo.Text & ","

        ' Tiempo Mínimo de Detección de Transceiver por el Algoritmo de Sincronización
        mensaje(1) = mensaje(1) & frmMain.txtMinInterrogacion.Text & ","


        'Baliza Emergencia
        mensaje(1) = mensaje(1) & frmMain.cboxBalizaEmergencia.SelectedIndex & ","

        'Interval.Interrog.SINC.LOCA(min)
        mensaje(1) = mensaje(1) & frmMain.txtMinutosInterrogacionMFSINCLOC.Text & ","

        'Minutos Reset SINC.LOCA
        mensaje(1) = mensaje(1) & frmMain.txtMinutosResetMFSINCLOC.Text & ","

        '  Fondo a escala
        mensaje(1) = mensaje(1) & frmMain.cboxFondoEscala.SelectedIndex & ","

        ' Funcionalidad Externa
        mensaje(1) = mensaje(1) & frmMain.cboxFuncionalidadExterna.SelectedIndex & ","

        ' Tiempo de Activación Externa (seg)
        valorEntero = CInt(ConvertirDecimalEntero(frmMain.txtTmpActivacionExt1.Text, 3, 1))
        ' Each of the four external activation times is converted with ConvertirDecimalEntero and
        ' then sent as two bytes.
        byteAlto = valorEntero \ 256
        byteBajo = valorEntero Mod 256
        mensaje(1) = mensaje(1) & byteAlto & "," & byteBajo & ","

        ' Tiempo de Activación Externa (seg) - 2
        valorEntero = CInt(ConvertirDecimalEntero(frmMain.txtTmpActivacionExt2.Text, 3, 1))
        byteAlto = valorEntero \ 256
        byteBajo = valorEntero Mod 256
        mensaje(1) = mensaje(1) & byteAlto & "," & byteBajo & ","

        ' Tiempo de Activación Externa (seg) - 3
        valorEntero = CInt(ConvertirDecimalEntero(frmMain.txtTmpActivacionExt3.Text, 3, 1))
        byteAlto = valorEntero \ 256
        byteBajo = valorEntero Mod 256
        mensaje(1) = mensaje(1) & byteAlto & "," & byteBajo & ","

        ' Tiempo de Activación Externa (seg) - 4
        valorEntero = CInt(ConvertirDecimalEntero(frmMain.txtTmpActivacionExt4.Text, 3, 1))
        byteAlto = valorEntero \ 256
        byteBajo = valorEntero Mod 256
        mensaje(1) = mensaje(1) & byteAlto & "," & byteBajo & ","

        ' Máxima variación distancia
        valorEntero = CInt(frmMain.txtMaximaVariacionDistancia.Text)
        byteAlto = valorEntero \ 256
        byteBajo = valorEntero Mod 256
        ' The final value of the second frame has no trailing comma, which brings the count to
        ' exactly 40.
        mensaje(1) = mensaje(1) & byteAlto & "," & byteBajo

        '--------------------------------------TRAMA 3

        'MTU200
        mensaje(2) = "$MTUPC,03," & IDTelemando & "," & numTelemando & ",75,38,"
        'PasswordMTU200

        mensaje(2) = mensaje(2) & frmMain.txtPasswordMTU200.TextLength() & ","

        ' The MTU200 password is written character by character as Asc codes, after the length
        ' taken from TextLength. This is the same layout as the beacon ID.
        For i = 0 To frmMain.txtPasswordMTU200.Text.Length - 1
            mensaje(2) = mensaje(2) & Asc(CharAt(frmMain.txtPasswordMTU200.Text, i)) & ","
        Next

        ' Pads the password to 14 fields, so the 38 values of this frame stay aligned whatever its
        ' length.
        mensaje(2) = mensaje(2).PadRight(mensaje(2).Length + (14 - frmMain.txtPasswordMTU200.Text.Length), ",")

        ' SinRegsResetGSE
        mensaje(2) = mensaje(2) & frmMain.txtResetSinRegMTU200.Text & ","

        ' timeout (seg)
        mensaje(2) = mensaje(2) & frmMain.txtTimeoutMTU200.Text & ","

        ' mensaje(numeros de tramas)
        mensaje(2) = mensaje(2) & frmMain.txtMaxMensajesMTU200.Text & ","

        ' Resest MTU200 (dias)
        valorEntero = CInt(frmMain.txtResetMTU200.Text)
        byteAlto = valorEntero \ 256
        byteBajo = valorEntero Mod 256
        mensaje(2) = mensaje(2) & byteAlto & "," & byteBajo & ","

        ' byte de 8 bits tal como está, aunque solo hay bits de 1 a 3
        ' 0 abierto 1 cerrado

        If frmMain.rbnAbiertoMTU200Salida1.Checked = True Then valorHex = "0" Else valorHex = "1"
        ' Works like the input byte above but with three outputs: output 1 is the rightmost
        ' character, and 0 means open.
        If frmMain.rbnAbiertoMTU200Salida2.Checked = True Then valorHex = "0" & valorHex Else valorHex = "1" & valorHex
        If frmMain.rbnAbiertoMTU200Salida3.Checked = True Then valorHex = "0" & valorHex Else valorHex = "1" & valorHex

        ' Five zeros plus three bits give eight characters. For example, only output 2 closed
        ' gives "00000010".
        valorHex = "00000" & valorHex

        valorEntero = BinaryStringToInteger(valorHex)
        mensaje(2) = mensaje(2) & valorEntero & ","


        ' Temporizador Estado Salida 1 (seg)
        valorEntero = CInt(ConvertirDecimalEntero(frmMain.txtMTU200TmpSalida1.Text, 3, 1))
        byteAlto = valorEntero \ 256
        byteBajo = valorEntero Mod 256
        mensaje(2) = mensaje(2) & byteAlto & "," & byteBajo & ","

        ' Temporizador Estado Salida 2 (seg)
        valorEntero = CInt(ConvertirDecimalEntero(frmMain.txtMTU200TmpSalida2.Text, 3, 1))
        byteAlto = valorEntero \ 256
        byteBajo = valorEntero Mod 256
        mensaje(2) = mensaje(2) & byteAlto & "," & byteBajo & ","

        ' Temporizador Estado Salida 3 (seg)
        valorEntero = CInt(ConvertirDecimalEntero(frmMain.txtMTU200TmpSalida3.Text, 3, 1))
        byteAlto = valorEntero \ 256
        byteBajo = valorEntero Mod 256
        mensaje(2) = mensaje(2) & byteAlto & "," & byteBajo & ","

        ' Tiempo Modem Activo Desincronizada (seg)
        mensaje(2) = mensaje(2) & frmMain.txtTmpRadioModemActivoDesincronización.Text & ","


        ' Porcentaje Radiomodem Activo Desincronizada %
        mensaje(2) = mensaje(2) & frmMain.txtPorcentajeRadioModenActivoDesincr.Text & ","

        ' PotenciaTransmisiónRadiocraft
        mensaje(2) = mensaje(2) & frmMain.cboxPotenciaRadiocraft.SelectedIndex + 1 & ","

        ' SegundosRadiocraftON
        mensaje(2) = mensaje(2) & frmMain.txtSegundosRadiocraftON.Text & ","

        ' SegundosRadiocraftOFF
        mensaje(2) = mensaje(2) & frmMain.txtSegundosRadiocraftOFF.Text & ","

        ' TiempoIridiumOn
        mensaje(2) = mensaje(2) & frmMain.txtTiempoIridiumOn.Text & ","

        ' TiempoIridiumOff
        mensaje(2) = mensaje(2) & frmMain.txtTiempoIridiumOff.Text & ","

        ' Tipo Dispositivo Radiocraft
        If frmMain.cmbTipoDispositivoRadiocraft.SelectedIndex = -1 Then
            ' An unselected combo is forced to its first entry, which also changes the selection
            ' shown on the form, so a valid index is always sent.
            frmMain.cmbTipoDispositivoRadiocraft.SelectedIndex = 0
        End If
        mensaje(2) = mensaje(2) & frmMain.cmbTipoDispositivoRadiocraft.SelectedIndex & ","

        'bye in HEXA    0000                0000     0001      0010      0011
        '              Reserved           comen 4   comen 3   comen 2   comen 1  total 16 commands 4 bits
        If frmMain.cmbTipoExterna1.SelectedIndex = -1 Then
            ' Each external-type combo defaults to index 0 in the same way, so every one of the
            ' four always supplies a digit to the string below.
            frmMain.cmbTipoExterna1.SelectedIndex = 0
        End If
        If frmMain.cmbTipoExterna2.SelectedIndex = -1 Then
            frmMain.cmbTipoExterna2.SelectedIndex = 0
        End If
        If frmMain.cmbTipoExterna3.SelectedIndex = -1 Then
            frmMain.cmbTipoExterna3.SelectedIndex = 0
        End If
        If frmMain.cmbTipoExterna4.SelectedIndex = -1 Then
            frmMain.cmbTipoExterna4.SelectedIndex = 0
        End If
        ' Each combo index adds one character, with type 4 leftmost. For example, indexes 1, 0, 0,
        ' 1 for types 4 to 1 give "00001001".
        valorHex = "0000" & frmMain.cmbTipoExterna4.SelectedIndex & frmMain.cmbTipoExterna3.SelectedIndex & frmMain.cmbTipoExterna2.SelectedIndex & frmMain.cmbTipoExterna1.SelectedIndex

        valorEntero = BinaryStringToInteger(valorHex)
        mensaje(2) = mensaje(2) & valorEntero & ","

        ' Frecuencia Radiocraft
        mensaje(2) = mensaje(2) & frmMain.cmbFrecuenciaRadiocraft.SelectedIndex & ","

        ' TipoSBD
        mensaje(2) = mensaje(2) & frmMain.cmbTipoSBD.SelectedIndex


        ' All three frames are sent in one call. The last value of the frame (TipoSBD) has no
        ' trailing comma, which makes 38 values in all.
        LastTramaConfEscrituraMTU300 = ""
        MTU300_Enviar_VectorTramasYProcesarRespuesta(mensaje, "03")

    End Sub

End Module
