' Shared helpers used around the main form. They frame and check text messages with an XOR
' checksum, which is two hex digits after an asterisk. They convert between integers, binary-digit
' strings and fixed-width decimal strings, show or hide a progress panel while locking tabs, delay
' only when TCP is selected, and fetch a remote version number. Several helpers read or write
' frmMain controls directly. Every procedure catches its own exceptions, and the functions return
' a fallback value instead, some after a message box.
Option Strict Off
Option Explicit On
Imports System.IO
Imports System.Net

Module Mod_Funciones
	Public mvarTipo_Conexion As Integer
	Public Const PUERTO_COM As Integer = 0
	Public Const PUERTO_TCPIP As Integer = 1
    Public RutaFicheroLog As String

    ''' <summary>
    ''' Holds a Boolean inside an Object. MostrarBarraProgreso resets it to False each time the
    ''' panel is shown, so any abort request must be set after the panel appears.
    ''' </summary>
    Public mvarAbortarProcesoActualBP As Object = CBool(False)


    ''' <summary>
    ''' Returns a new array with LongOrigen bytes starting at inicioOr, or Nothing when the range
    ''' falls outside bOrigen (e.g. 10 bytes, start 8, length 4). A length of 0 gives an empty
    ''' array.
    ''' </summary>
    Function ExtraerSubVector(bOrigen() As Byte, ByVal inicioOr As Integer, ByVal LongOrigen As Integer) As Byte()
        Try
            Dim bDestino(LongOrigen - 1) As Byte
            System.Array.Copy(bOrigen, inicioOr, bDestino, 0, LongOrigen)
            ExtraerSubVector = bDestino
            Exit Function
        Catch ex As Exception
            ExtraerSubVector = Nothing
        End Try
    End Function

    Public Function CheckSum(ByVal Trama As String) As String
        Try
            ' Carriage returns are removed so that a trailing vbCr does not change the checksum.
            Trama = Trama.Replace(vbCr, "")
            Dim z, i As Integer

            z = 0
            ' Starting at position 2 leaves the first character out of the XOR, e.g. "$AB" gives
            ' 65 Xor 66 = 3, returned as "*03".
            For i = 2 To Len(Trama)
                z = z Xor Asc(Mid(Trama, i, 1)) 'para cada caracter de la Trama, opera logico XOR
            Next i

            CheckSum = Hex(z) 'entrega el resultado en Hexadecimal

            If CheckSum.Length = 1 Then ' si solo es un digito se rellena con un 0 
                CheckSum = "0" & CheckSum
            End If

            CheckSum = "*" & CheckSum

        Catch ex As Exception
            CheckSum = ""
        End Try
    End Function
    Public Function ComprobarChecksum(ByVal trama As String) As Boolean
        Try
            Dim CheckSumOrig, CheckSumNuevo As String

            CheckSumOrig = ""
            CheckSumNuevo = ""

            ' The last two characters are the received checksum, and the three characters dropped
            ' on the next line are the asterisk plus those two digits. Frames shorter than three
            ' characters make Mid throw, so the result is False and nothing is logged.
            CheckSumOrig = Mid(trama, Len(trama) - 1, Len(trama)) 'se recoge el Checksum de la trama original

            CheckSumNuevo = CheckSum(Mid(trama, 1, trama.Length - 3)) 'se calcula el Checksum de la trama original

            CheckSumNuevo = Replace(CheckSumNuevo, "*", "")

            ' The string comparison is case-sensitive and Hex yields uppercase, so a lowercase
            ' checksum counts as a mismatch.
            If CheckSumNuevo = CheckSumOrig Then
                ComprobarChecksum = True
            Else
                    frmMain.Logear("", "Error de Checksum en '" & trama & "'=>" & CheckSumNuevo & " <> " & CheckSumOrig, Color.Red)
                    ComprobarChecksum = False
            End If
        Catch ex As Exception
            ComprobarChecksum = False
        End Try
    End Function


    Public Sub RetardoGPRS(ByVal retardoms As Integer)
        Try
            If frmMain.rbnConexionTCP.Checked Then
                ' Spins the calling thread until the deadline, which blocks the UI if called from
                ' it. When the TCP option is not checked, it returns at once.
                Dim t As Date : t = Now.AddMilliseconds(retardoms)
                Do : Loop While Now <= t
            End If
        Catch ex As Exception

        End Try
    End Sub

    Public Sub MostrarBarraProgreso(ByVal Mostrar As Boolean)
        Try
            ' Tabs are disabled while the panel is visible and re-enabled when it is hidden.
            HabilitarTabsFrmmain(Not Mostrar) 'especialmente necesario cuando Se muestra la ventana
            If Mostrar = True Then
                ' Centres the panel on the form, raised 100 pixels. Hiding also moves it past the
                ' right edge.
                frmMain.pnlBarraProgreso.Left = frmMain.Width / 2 - frmMain.pnlBarraProgreso.Width / 2
                frmMain.pnlBarraProgreso.Top = frmMain.Height / 2 - frmMain.pnlBarraProgreso.Height / 2 - 100
                frmMain.lblTextoProgreso.Text = "" : mvarAbortarProcesoActualBP = CBool(False)
            Else
                frmMain.pnlBarraProgreso.Left = frmMain.Width + 200
            End If
            frmMain.pnlBarraProgreso.BringToFront()
            frmMain.pnlBarraProgreso.Visible = Mostrar

        Catch ex As Exception

        End Try
    End Sub
    Public Sub HabilitarTabsFrmmain(ByVal Mostrar As Boolean)
        Try

            ' Stops at TabCount - 2, so the last tab page is never disabled.
            For s As Integer = 0 To frmMain.TabControlPrincipal.TabCount - 2
                frmMain.TabControlPrincipal.TabPages(s).Enabled = Mostrar
            Next
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Builds the digits by repeated halving, then left-pads to a whole number of bytes, e.g. 5
    ''' gives "101", then "00000101", and 0 gives "00000000".
    ''' </summary>
    Public Function IntegerToBinaryString(ByVal numero As Integer) As String

        Try
            Dim n As Integer : n = numero
            Dim BinaryString As String = ""

            Do
                BinaryString = CStr(n Mod 2) & BinaryString
                n = n \ 2
            Loop While n <> 0

            Dim bytes As Decimal = CDec(0)

            bytes = CDec((Len(BinaryString) / 8))
            bytes = Math.Ceiling(bytes)

            BinaryString = BinaryString.PadLeft(Convert.ToInt32(bytes * 8), "0"c)

            IntegerToBinaryString = BinaryString
        Catch ex As Exception
            MsgBox("134 Error: " & ex.Message, MsgBoxStyle.Critical, "Error")
            IntegerToBinaryString = ""
        End Try
    End Function

    ''' <summary>
    ''' Weights each character from the right by 2^(i-1) using Val, so "00000101" gives 5. A result
    ''' too large for Integer ends in the catch and returns -1.
    ''' </summary>
    Public Function BinaryStringToInteger(ByVal strBinario As String) As Integer
        Try
            Dim numero As Integer = 0, i As Integer

            For i = 1 To Len(strBinario)
                numero = numero + Val(Mid(strBinario, Len(strBinario) - i + 1, 1)) * (2 ^ (i - 1))
            Next i
            BinaryStringToInteger = numero
        Catch ex As Exception
            MsgBox("155 Error : " & ex.Message, MsgBoxStyle.Critical, "Error")
            BinaryStringToInteger = -1
        End Try
    End Function

    ''' <summary>
    ''' Returns the characters in reverse order, e.g. "00000101" becomes "10100000".
    ''' </summary>
    Public Function RotarBits(ByVal entrada As String) As String
        Try
            Dim resultado As String

            Dim longitud, i As Integer
            longitud = entrada.Length
            resultado = ""

            For i = longitud To 1 Step -1
                resultado = resultado & Mid(entrada, i, 1)
            Next

            Return resultado
        Catch ex As Exception
            Return "00000000"
        End Try
    End Function

    ''' <summary>
    ''' Zero-based. An out-of-range position returns "".
    ''' </summary>
    Public Function CharAt(Cadena As String, Cero_pos As Integer) As String
        Try
            CharAt = Cadena.Substring(Cero_pos, 1)
        Catch ex As Exception
            CharAt = ""
        End Try
    End Function

    ''' <summary>
    ''' Pads the integer part on the left and the fraction on the right, then joins them with no
    ''' separator. For example, "3.5" with 2 and 2 gives "0350". Parts longer than the widths are
    ''' kept whole. An empty Num throws and is returned unchanged.
    ''' </summary>
    Public Function ConvertirDecimalEntero(ByVal Num As String,
                                    ByVal Num_Enteros As Integer,
                                    ByVal Num_Decimales As Integer) As String
        Try
            Dim Entra As String
            Dim Decimales As String = ""

            ' A trailing separator becomes "x.0", so the split below always has a fractional part.
            If Num.ElementAt(Num.Length - 1) = "." Or Num.ElementAt(Num.Length - 1) = "," Then
                Num = Num & "0"
            End If

            Num = Trim(CorreccionDecimal(Num))

            If InStr(Num, ".") <> 0 Then
                Dim ENTERO() As String = Split(Num, ".")

                Entra = ENTERO(0).PadLeft(Num_Enteros, CChar("0"))
                Decimales = ENTERO(1).PadRight(Num_Decimales, CChar("0"))

                ConvertirDecimalEntero = Entra & Decimales

            ElseIf InStr(Num, ",") <> 0 Then
                Dim ENTERO() As String = Split(Num, ",")

                Entra = ENTERO(0).PadLeft(Num_Enteros, CChar("0"))
                Decimales = ENTERO(1).PadRight(Num_Decimales, CChar("0"))
                ConvertirDecimalEntero = Replace((Entra & Decimales), " ", "")

            Else
                ConvertirDecimalEntero = Num
            End If
        Catch ex As Exception
            MsgBox("207 Error: " & ex.Message, MsgBoxStyle.Critical, "Error")
            ConvertirDecimalEntero = Num
        End Try
    End Function

    ''' <summary>
    ''' Reverses ConvertirDecimalEntero: it keeps the rightmost NumEnteros+NumDecimales digits and
    ''' inserts ".". For example, 350 with 2 and 2 gives "03.50", and 12345 gives "23.45".
    ''' </summary>
    Public Function ConvertirEnteroDecimal(ByVal Num As Integer,
                                    ByVal NumEnteros As Integer,
                                    ByVal NumDecimales As Integer) As String
        Try
            Dim str As String : str = CStr(Num)
            Dim DecimNum = CInt((NumEnteros + NumDecimales))

            If Len(str) < DecimNum Then
                str = str.PadLeft(DecimNum, "0"c)
            End If

            str = str.Substring(str.Length - DecimNum)
            str = str.Substring(0, NumEnteros) & "." & str.Substring(str.Length - NumDecimales)

            ConvertirEnteroDecimal = str
        Catch
            MsgBox("226 Error:" & Err.Description, MsgBoxStyle.Critical)
            ConvertirEnteroDecimal = "00.00"
        End Try
    End Function

    ''' <summary>
    ''' Treats "." as the separator if present, otherwise ",". It then swaps that for the current
    ''' culture's separator, e.g. "3.5" becomes "3,5" under a comma culture.
    ''' </summary>
    Public Function CorreccionDecimal(ByVal Entrada As String) As String
        Dim DecimalActual As String
        Dim DecimalDeseado As String

        'DECIMAL DESEADO
        Try
            DecimalDeseado = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator

            If InStr(Entrada, ".") > 0 Then
                DecimalActual = "."
            Else
                DecimalActual = ","
            End If

            If DecimalActual <> DecimalDeseado Then
                CorreccionDecimal = Replace(Entrada, DecimalActual, DecimalDeseado)
            Else
                CorreccionDecimal = Entrada
            End If

        Catch
            CorreccionDecimal = Entrada
        End Try

    End Function

    ''' <summary>
    ''' Downloads a number as text and returns True only when it parses and is at most 100. An empty
    ''' reply, non-numeric text or a network failure returns False.
    ''' </summary>
    Public Function ProteccionXVersionHTTP() As Boolean

        Try
            Dim request As HttpWebRequest
            Dim reader As StreamReader
            Dim sVersion As String

            ' Create a new 'HttpWebRequest' Object to the mentioned URL.
            request = CType(HttpWebRequest.Create("http://updates.example/uploads/version.html"), HttpWebRequest)

            ' Read the body of the response from the server.
            reader = New StreamReader(request.GetResponse().GetResponseStream())
            sVersion = reader.ReadToEnd()

            If sVersion <> "" Then
                If CInt(sVersion) > 100 Then
                    Return False
                End If
                Return True
            Else
                Return False
            End If

        Catch
            Return False
        End Try

    End Function

End Module
