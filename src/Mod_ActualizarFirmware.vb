Module Mod_ActualizarFirmware

    Dim mvarChecksumFileFirmware As Long = 0

    Public Sub AbrirRutraFicheroFirmware()
        Try
            ' Clearing the path first means any outcome other than choosing an existing file
            ' leaves the box empty, and both transfer routines reject an empty box.
            frmMain.txtRutaFicheroFirmware.Text = "" ' Antes
            ' Establecer filtros para la apertura del fichero
            frmMain.OpenFileDialog1.Filter = "Firmware files (*.mot)|*.mot|All files (*.*)|*.*"
            frmMain.OpenFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
            ' Si ha seleccionado un fichero y ha pulsado ACEPTAR obtener la ruta
            If frmMain.OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                frmMain.txtRutaFicheroFirmware.Text = frmMain.OpenFileDialog1.FileName
                If My.Computer.FileSystem.FileExists(frmMain.txtRutaFicheroFirmware.Text) = False Then
                    MsgBox("Error. El fichero no existe.", MsgBoxStyle.Critical, "Error al abrir el fichero de firmware")
                    frmMain.txtRutaFicheroFirmware.Text = ""
                End If
            Else
                ' Sino ha seleccionado fichero o ha pulsado cancelar, borramos la ruta existente antes
                frmMain.txtRutaFicheroFirmware.Text = ""
            End If
        Catch ex As Exception
            frmMain.txtRutaFicheroFirmware.Text = "" ' Antes
            MsgBox(Err.Description, MsgBoxStyle.Critical, "Error al abrir el fichero de firmware")
        End Try
    End Sub


    Public Sub Transmitir_Fichero_Firmware()
        Try
            Dim TipoRegistroSrecord As String = ""
            Dim NumeroBytesSrecord As Integer = 0
            Dim DireccionRelativaSrecord As Long = 0
            Dim DireccionRelativaSrecordOld As Long = 0
            Dim DatosSRecord As String = ""
            Dim DatosFileFirmware As String = ""
            Dim ChecksumSrecord As String = ""
            Dim ChecksumEnSRecord As String = ""
            Dim BufferFirmware As String = ""
            Dim NumeroBytesFirmware As Integer = 0
            Dim Byte_i As Integer = 0
            Dim ByteHex As Integer = 0 ' Extraemos el valor de cada byte 
            Dim LineaSrecord As String = ""


            ' Reset first so that a rejected or failed run does not leave an earlier file's
            ' checksum for Grabar_Firmware_EnDispositivo.
            mvarChecksumFileFirmware = 0

            If frmMain.txtRutaFicheroFirmware.Text = "" Then
                MsgBox("Primero ebe seleccionar un fichero de firmware")
                Exit Sub
            End If
            If frmMain.txtNombreFirmware.Text = "" And frmMain.txtNumeroFirmware.Text = "" Then
                MsgBox("Debe rellenar el campo nombre y número de dispositivo para empezar", MsgBoxStyle.Information, "Error")
                Exit Sub
            End If

            ' Abrir el fichero firmware
            Dim objReader As New System.IO.StreamReader(frmMain.txtRutaFicheroFirmware.Text, System.Text.Encoding.Default, True) 'True añadido por v07
            LineaSrecord = objReader.ReadLine
            ' Every line needs at least four characters for the type and count. A shorter or empty
            ' line throws and ends the transfer with the generic message.
            While LineaSrecord IsNot Nothing
                ' Extraer tipo de registro Srecord
                TipoRegistroSrecord = LineaSrecord.Substring(0, 2)
                ' Extraer numero de bytes
                NumeroBytesSrecord = Convert.ToInt32(LineaSrecord.Substring(2, 2), 16)

                ' Address fields are 4, 6 and 8 hex digits for S1, S2 and S3. The data runs from
                ' there up to the final two checksum digits.
                If TipoRegistroSrecord = "S1" Then
                    ' Extraer dirección
                    DireccionRelativaSrecord = Convert.ToInt32(LineaSrecord.Substring(4, 4), 16)
                    ' Extraer datos
                    DatosSRecord = LineaSrecord.Substring(8, LineaSrecord.Length - 2 - 8)
                    ' Extraer checksums
                    ChecksumEnSRecord = LineaSrecord.Substring(LineaSrecord.Length - 2)
                End If
                If TipoRegistroSrecord = "S2" Then
                    ' Extraer dirección
                    DireccionRelativaSrecord = Convert.ToInt32(LineaSrecord.Substring(4, 6), 16)
                    ' Extraer datos
                    DatosSRecord = LineaSrecord.Substring(10, LineaSrecord.Length - 2 - 10)
                    ' Extraer checksums
                    ChecksumEnSRecord = LineaSrecord.Substring(LineaSrecord.Length - 2)
                End If
                If TipoRegistroSrecord = "S3" Then
                    ' Extraer dirección
                    DireccionRelativaSrecord = Convert.ToInt32(LineaSrecord.Substring(4, 8), 16)
                    ' Extraer datos
                    DatosSRecord = LineaSrecord.Substring(12, LineaSrecord.Length - 2 - 12)
                    ' Extraer checksums
                    ChecksumEnSRecord = LineaSrecord.Substring(LineaSrecord.Length - 2)
                End If

                ' Only S1, S2 and S3 records are checked, sent and counted in the file checksum;
                ' every other record type is read and skipped.
                If TipoRegistroSrecord = "S1" Or TipoRegistroSrecord = "S2" Or TipoRegistroSrecord = "S3" Then

                    ' Comprobar cheksum
                    ChecksumSrecord = Comprobar_Checksum_Srecord(LineaSrecord.Substring(2, LineaSrecord.Length - 2 - 2))

                    ' LA LONGITUD DEL SREECORD SE CALCULA CON BASE 16, PARA QUE ME LA DE EN BASE 2 HERE DOS ASCII EN BASE 16
                    If NumeroBytesSrecord * 2 <> (LineaSrecord.Substring(4)).Length Then
                        MsgBox("Error en la longitud real y la de la línea:" & vbNewLine & LineaSrecord, MsgBoxStyle.Critical, "Error de trama")
                        Exit Sub
                    End If
                    If ChecksumSrecord <> ChecksumEnSRecord Then
                        MsgBox("Error de checksum en la línea:" & vbNewLine & LineaSrecord, MsgBoxStyle.Critical, "Error de checksum")
                        Exit Sub
                    End If

                    ' Data digits from the whole file are kept for the file checksum, which is
                    ' computed after the last line.
                    DatosFileFirmware = DatosFileFirmware & DatosSRecord

                    ' Each buffer is sent under the address of its first byte, so a change of
                    ' address flushes it under the previous one. On the first data line
                    ' the buffer is still empty and the send returns at once.
                    If DireccionRelativaSrecord <> DireccionRelativaSrecordOld Then
                        ' Transmitir el buffer acumulado
                        TrasmitirBufferFirmware(DireccionRelativaSrecordOld, BufferFirmware, NumeroBytesFirmware)
                        BufferFirmware = ""
                        NumeroBytesFirmware = 0
                    End If

                    For Byte_i = 0 To DatosSRecord.Length - 1 Step 2
                        ' Extraemos el valor de cada byte
                        ByteHex = Convert.ToInt32(DatosSRecord.Substring(Byte_i, (Byte_i + 2) - Byte_i), 16)
                        ' Pasar a un buffer que hay que enviar al transceiver por lotes
                        NumeroBytesFirmware = NumeroBytesFirmware + 1
                        ' Bytes are stored as comma-led decimal text, 0x1A as ",26", so the
                        ' buffer can be appended straight after the byte count in the frame.
                        BufferFirmware = BufferFirmware & "," & ByteHex
                        If NumeroBytesFirmware = 48 Then
                            ' Aquí ya hay suficientes bytes, enviar al transceiver el buffer con los bytes acumulados
                            TrasmitirBufferFirmware(DireccionRelativaSrecord, BufferFirmware, NumeroBytesFirmware)
                            ' The rest of the line goes on from the byte after this frame.
                            DireccionRelativaSrecord = DireccionRelativaSrecord + NumeroBytesFirmware
                            BufferFirmware = ""
                            NumeroBytesFirmware = 0
                        End If
                    Next

                    DireccionRelativaSrecordOld = DireccionRelativaSrecord
                End If
                LineaSrecord = objReader.ReadLine
            End While
            ' Si han quedado datos acumulados por enviar llamar al final de fichero
            If NumeroBytesFirmware > 0 Then
                TrasmitirBufferFirmware(DireccionRelativaSrecord, BufferFirmware, NumeroBytesFirmware)
                BufferFirmware = ""
                NumeroBytesFirmware = 0
            End If

            ' Obtener el checksum del fichero de firmware una vez leido y analizado
            mvarChecksumFileFirmware = Checksum_FileFirmware(DatosFileFirmware)

            objReader.Close()

        Catch ex As Exception
            MsgBox("No se ha podido transmitir el firmware", MsgBoxStyle.Exclamation, "Error de actualización")
        End Try

    End Sub
    Private Sub TrasmitirBufferFirmware(ByVal Direccion As Integer, ByVal Buffer As String, ByVal NumBytes As Integer)
        Try
            Dim VectorTramas(0) As String
            Dim NombreFirmware As String = ""
            Dim NumeroFirmware As String = ""
            Dim DireccionMemoria As Long

            ' An empty buffer sends nothing, which keeps the caller's flushes harmless when no
            ' bytes are pending.
            If Buffer.Length = 0 Then Exit Sub

            ' Ejemplo: $MTUPN,03,BDS30,1220,1024,20,06,08,
            NombreFirmware = frmMain.txtNombreFirmware.Text
            NumeroFirmware = frmMain.txtNumeroFirmware.Text
            ' Maps the S-record address into the device's address space by subtracting 983040 and
            ' adding 1024. For example, 983040 becomes 1024 and 983088 becomes 1072.
            DireccionMemoria = 1024 + Direccion - 983040

            VectorTramas(0) = "$MTUPC,03," & NombreFirmware & "," & NumeroFirmware & "," & DireccionMemoria & "," & NumBytes
            VectorTramas(0) = VectorTramas(0) & Buffer

            LastTramaConfEscrituraMTU300 = "" ' Así me aseguro de que solo analizo las nuevas respuestas del transceiver
            Call MTU300_Enviar_VectorTramasYProcesarRespuesta(VectorTramas, "03")
        Catch ex As Exception
            MsgBox("Error en", MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the checksum left by the last Transmitir_Fichero_Firmware run and does not read the
    ''' file again. Without a completed transfer it sends 0 and 0.
    ''' </summary>
    Public Sub Grabar_Firmware_EnDispositivo()
        Try
            Dim VectorTramas(0) As String
            Dim Checksum_1 As String = ""
            Dim Checksum_2 As String = ""

            If frmMain.txtRutaFicheroFirmware.Text = "" Then
                MsgBox("Primero ebe seleccionar un fichero de firmware")
                Exit Sub
            End If
            If frmMain.txtNombreFirmware.Text = "" And frmMain.txtNumeroFirmware.Text = "" Then
                MsgBox("Debe rellenar el campo nombre y número de dispositivo para empezar", MsgBoxStyle.Information, "Error")
                Exit Sub
            End If

            'Transmitir comando de borrar flash y grabar nuevo firmware
            ' Ejemplo: $MTUPN,81,BDS30,1220,03,13,
            'Transmitir el checksum de dos bytes separados por una coma y cerrar con 0x0d 0x0a Coma CR LF
            ' Ejemplo: $MTUPN,81,BDS30,1220,03,13,

            mvarChecksumFileFirmware = mvarChecksumFileFirmware Mod 65535

            Checksum_1 = mvarChecksumFileFirmware \ &H100
            Checksum_2 = mvarChecksumFileFirmware Mod &H100

            VectorTramas(0) = "$MTUPC,81," & frmMain.txtNombreFirmware.Text & "," & frmMain.txtNumeroFirmware.Text & ","
            VectorTramas(0) = VectorTramas(0) & Checksum_1 & "," & Checksum_2

            LastTramaConfAutoprogramacion = "" ' Así me aseguro de que solo analizo las nuevas respuestas del transceiver
            Call MTU300_Enviar_VectorTramasYProcesarRespuesta(VectorTramas, "81")
        Catch ex As Exception
            MsgBox("Error al intentar cambiar a modo autoprogramación.", MsgBoxStyle.Critical, "Error.")
        End Try
    End Sub
    ''' <summary>
    ''' Returns the checksum as two uppercase hex digits. The byte values are summed, padded to 16
    ''' binary digits, flipped digit by digit and cut to the last byte; bytes 03 00 00 sum to 3 and
    ''' give FC. Any failure returns an empty string, which never matches and is reported as a
    ''' checksum error.
    ''' </summary>
    Private Function Comprobar_Checksum_Srecord(ByVal cadena As String) As String
        Try
            Dim k As Integer = 0
            Dim suma As Integer = 0
            Dim BinaryStringSuma As String = ""
            Dim BinaryStringChecksum As String = ""

            ' Pasamos la cadena a suamr a una cadena en binario para hacer el check sum
            For k = 0 To cadena.Length - 1 Step 2
                suma = suma + Convert.ToInt32(cadena.Substring(k, (k + 2) - k), 16)
            Next

            ' Pasamos a binario la cadena para hacer el complemento a 1
            BinaryStringSuma = IntegerToBinaryString(suma)

            ' La pasamos a 2 bytes
            BinaryStringSuma = "0000000000000000" & BinaryStringSuma
            BinaryStringSuma = BinaryStringSuma.Substring(BinaryStringSuma.Length - 16)

            For k = 0 To BinaryStringSuma.Length - 1
                If CharAt(BinaryStringSuma, k) = "1" Then
                    BinaryStringChecksum = BinaryStringChecksum & "0"
                Else
                    BinaryStringChecksum = BinaryStringChecksum & "1"
                End If
            Next

            ' Reconvertimos a hexadecimal
            Dim aux As String = Hex(BinaryStringToInteger(BinaryStringChecksum))

            ' Solo nos quedamos con el último byte
            Comprobar_Checksum_Srecord = aux.Substring(aux.Length - 2).ToUpper
        Catch ex As Exception
            Comprobar_Checksum_Srecord = ""
        End Try
    End Function

    ''' <summary>
    ''' Sums every data byte as an Integer; the modulo 65535 reduction happens only when programming
    ''' the device.
    ''' </summary>
    Private Function Checksum_FileFirmware(ByVal DatosFichero As String) As Integer
        Try
            Dim k As Integer = 0
            Dim ByteHex As Integer = 0 ' Extraemos el valor de cada byte 
            Dim Checksum_Fichero As Integer = 0

            For k = 0 To DatosFichero.Length - 1 Step 2
                'Extraemos el valor de cada byte
                ByteHex = Convert.ToInt32(DatosFichero.Substring(k, (k + 2) - k), 16)
                Checksum_Fichero = Checksum_Fichero + ByteHex
            Next
            Checksum_FileFirmware = Checksum_Fichero
        Catch ex As Exception
            MsgBox("Error en la creación del checksum del fichero", MsgBoxStyle.Critical, "Error")
            Checksum_FileFirmware = 0
        End Try
    End Function

End Module
