' Stand-in for the radio coordinator and its beacons, written for testing the program, not the real
' device. It serves one TCP client at a time on 127.0.0.1 and answers each request from its state.
Public Class Dispositivo
    Private Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Public Puerto As Integer
    ' Coordinator memory: parameters 0-285 (250-255 its identity), radio 7936-8063, calibration 8064-8163.
    Public Coord(8191) As Byte
    Public Masc20 As Integer() = Enumerable.Repeat(255, 32).ToArray()
    Public Balizas As New List(Of Baliza)
    Public Directo As Baliza
    ' Coordinator clock, as an offset from UTC set by code 23.
    Public Desfase As TimeSpan = TimeSpan.Zero
    ' Coordinator digital outputs 1-3 ("1" on) and resets (code 19, or system command 0 of code 21),
    ' both set by the program's remote commands; while Rechaza21 is set it refuses them (answer 9).
    Public Salidas As String = "000"
    Public Reinicios As Integer
    Public Rechaza21 As Boolean
    Private escucha As TcpListener
    Private cliente As TcpClient
    Private parar As Boolean

    Public Sub Start(puerto As Integer, fichero As String)
        Cargar(fichero)
        escucha = New TcpListener(IPAddress.Loopback, puerto)
        escucha.Start()
        Me.Puerto = CType(escucha.LocalEndpoint, IPEndPoint).Port
        Dim hilo As New Thread(AddressOf Atender)
        hilo.IsBackground = True
        hilo.Start()
    End Sub

    Public Sub [Stop]()
        parar = True
        escucha.Stop()
        If cliente IsNot Nothing Then cliente.Close()
    End Sub

    Private Sub Cargar(fichero As String)
        ' PIN 1234 at 14-15, radiomodem port 1 at 20, time base 5 at 44 (the program shows value - 3).
        Coord(14) = 4 : Coord(15) = 210 : Coord(20) = 1 : Coord(44) = 5
        ' Identity: hardware, firmware, serial high and low, year, month.
        Dim id As Byte() = {1, 2, 3, 232, 24, 6}
        id.CopyTo(Coord, 250)
        If fichero = "" Then fichero = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "dispositivos.txt")
        If Not File.Exists(fichero) Then Exit Sub
        Dim directoNombre As String = ""
        For Each linea In File.ReadAllLines(fichero)
            Dim p As String() = linea.Trim.Split(";"c)
            If linea.Trim = "" OrElse linea.Trim.StartsWith("#") OrElse p.Length < 2 Then Continue For
            If p(0).ToUpper = "DIRECTO" Then
                directoNombre = p(1).Trim
            ElseIf p.Length >= 3 Then
                Dim b As New Baliza(p(0).Trim.ToUpper, p(1).Trim, CInt(Val(p(2))))
                For Each x In p.Skip(3).Select(Function(s) s.Trim.ToUpper)
                    If x = "OCUPADA" Then b.Ocupada = True
                    ' The firmware is the third byte of the identity block.
                    If x.StartsWith("FIRMWARE=") AndAlso b.Identidad()(0) >= 0 Then b.Mem(b.Identidad()(0) + 2) = CInt(Val(x.Substring(9))) And 255
                    If x.StartsWith("FORMATO=") Then b.Formato = x.Substring(8)
                Next
                Balizas.Add(b)
            End If
        Next
        Directo = Balizas.FirstOrDefault(Function(b) b.Nombre = directoNombre OrElse b.Tipo = directoNombre.ToUpper)
    End Sub

    Private Sub Atender()
        Do Until parar
            Try
                cliente = escucha.AcceptTcpClient()
                Using s As NetworkStream = cliente.GetStream(), r As New StreamReader(s, Encoding.ASCII)
                    Dim linea As String = r.ReadLine()
                    While linea IsNot Nothing
                        Dim resp As String = Procesar(linea)
                        If resp <> "" Then
                            Dim datos As Byte() = Encoding.ASCII.GetBytes(resp & vbCrLf)
                            s.Write(datos, 0, datos.Length)
                        End If
                        linea = r.ReadLine()
                    End While
                End Using
                cliente.Close()
            Catch ex As Exception
                If Not parar Then Console.WriteLine("!! " & ex.Message)
            End Try
        Loop
    End Sub

    ' XOR of every character of the frame body, as two uppercase hex digits.
    Public Shared Function Suma(cuerpo As String) As String
        Dim z As Integer = 0
        For Each c As Char In cuerpo
            z = z Xor AscW(c)
        Next
        Return z.ToString("X2")
    End Function

    ' Takes one received line and gives the reply frame, or "" when there is none.
    Public Function Procesar(linea As String) As String
        Dim i As Integer = linea.IndexOf("$"c)
        Dim j As Integer = linea.LastIndexOf("*"c)
        If i < 0 OrElse j < i Then Return ""
        Console.WriteLine("<< " & linea.Trim)
        Dim cuerpo As String = linea.Substring(i + 1, j - i - 1)
        Dim resp As String
        If linea.Length < j + 3 OrElse linea.Substring(j + 1, 2) <> Suma(cuerpo) Then
            resp = "MT300,14"
        Else
            resp = Responder(cuerpo.Split(","c))
        End If
        If resp = "" Then
            Console.WriteLine(">> (sin respuesta)")
            Return ""
        End If
        resp = "$" & resp & "*" & Suma(resp)
        Console.WriteLine(">> " & resp)
        Return resp
    End Function

    Private Shared Function Campo(f As String(), k As Integer) As String
        Return If(k < f.Length, f(k).Trim, "")
    End Function

    Private Shared Function Num(f As String(), k As Integer) As Integer
        Return CInt(Val(Campo(f, k)))
    End Function

    Private Function Reloj() As DateTime
        Return DateTime.UtcNow + Desfase
    End Function

    Private Shared Function Leer(mem As Byte(), s As Integer, n As Integer) As String
        Dim v As New List(Of String)
        For d As Integer = s To s + n - 1
            v.Add(If(d >= 0 AndAlso d < mem.Length, mem(d), 0).ToString())
        Next
        Return String.Join(",", v)
    End Function

    ' Stores the values from field "desde" on at s, s+1..., skipping the identity block; empty
    ' fields store 0. Gives the sum of the values stored at 1024 and up (firmware).
    Private Shared Function Guardar(mem As Byte(), s As Integer, n As Integer, f As String(), desde As Integer, id As Integer()) As Long
        Dim total As Long = 0
        For k As Integer = 0 To n - 1
            Dim d As Integer = s + k
            If desde + k >= f.Length Then Exit For
            If d < 0 OrElse d >= mem.Length OrElse (d >= id(0) AndAlso d <= id(1)) Then Continue For
            mem(d) = CInt(Val(f(desde + k))) And 255
            If d >= 1024 Then total += mem(d)
        Next
        Return total
    End Function

    ' A beacon in the registry, by name first, then by number.
    Private Function EnRegistro(nombre As String, numero As String) As Baliza
        Dim b As Baliza = Nothing
        If nombre <> "" Then b = Balizas.FirstOrDefault(Function(x) x.EnRegistro AndAlso x.Nombre = nombre)
        If b Is Nothing AndAlso IsNumeric(numero) Then b = Balizas.FirstOrDefault(Function(x) x.EnRegistro AndAlso x.Numero = CInt(numero))
        Return b
    End Function

    Private Function Responder(f As String()) As String
        Dim cod As Integer
        If f(0) <> "MTUPC" OrElse Not Integer.TryParse(Campo(f, 1), cod) Then Return ""
        Dim c As String = cod.ToString("00")
        Select Case cod
            Case 10
                Return "MT300,10," & Num(f, 2) & "," & Num(f, 3) & "," & Leer(Coord, Num(f, 2), Num(f, 3))
            Case 11
                Guardar(Coord, Num(f, 2), Num(f, 3), f, 4, {250, 255})
                Return "MT300,11," & Num(f, 2) & "," & Num(f, 3) & ",1"
            Case 15
                Return "MT300,15,1"
            Case 19
                Reinicios += 1
                Return ""
            Case 20
                Return "MT300,20," & String.Join(",", Masc20)
            Case 21
                If Rechaza21 Then Return "MT300,21,9"
                Dim d As Integer = Num(f, 2)
                If d = 0 AndAlso Campo(f, 3) = "0" Then Reinicios += 1
                If d >= 1 AndAlso d <= 3 Then Salidas = Salidas.Remove(d - 1, 1).Insert(d - 1, Campo(f, 3))
                Return "MT300,21,1"
            Case 23
                Try
                    Desfase = New DateTime(2000 + Num(f, 4), Num(f, 3), Num(f, 2), Num(f, 5), Num(f, 6), Num(f, 7)) - DateTime.UtcNow
                    Return "MT300,23,1"
                Catch ex As ArgumentException
                    Return "MT300,23,0"
                End Try
            Case 17
                Dim reg = Balizas.Where(Function(x) x.EnRegistro).ToList()
                Dim mayor As Integer = If(reg.Count = 0, 1, Math.Max(1, reg.Max(Function(x) x.Numero)))
                Dim bits As New StringBuilder()
                For n As Integer = 1 To mayor
                    Dim k As Integer = n
                    bits.Append(If(reg.Any(Function(x) x.Numero = k), "1", "0"))
                Next
                Return "MT300,17," & bits.ToString()
            Case 16
                Dim b16 As Baliza = Balizas.FirstOrDefault(Function(x) x.EnRegistro AndAlso x.Numero = Num(f, 2))
                If b16 Is Nothing Then Return "MT300,16,0"
                b16.EnRegistro = False
                Return "MT300,16,1"
            Case 12
                Dim b12 As Baliza = EnRegistro(Campo(f, 2), Campo(f, 3))
                If b12 Is Nothing Then Return "MT300,07," & Campo(f, 2) & "," & Campo(f, 3)
                Return EstadoBaliza(b12, c, b12.Nombre, b12.Numero.ToString())
        End Select

        ' The rest go to a beacon: the one on the direct cable when name and number are empty.
        Dim nom As String = Campo(f, 2)
        Dim numero As String = Campo(f, 3)
        Dim b As Baliza = If(nom = "" AndAlso numero = "", Directo, EnRegistro(nom, numero))
        If b Is Nothing Then Return "MT300,07," & nom & "," & numero
        Dim pre As String = b.Prefijo & ","
        ' Busy: only the MT300 and MMB02 forms are read by the program (its MMB01 code reads the MT300 one).
        If b.Ocupada Then Return If(b.Tipo = "MMB02", pre, "MT300,") & "06," & b.Nombre & "," & b.Numero & ",2," & c
        If b.Tipo = "MTU400" AndAlso cod <> 2 AndAlso cod <> 3 Then Return ""
        If b.Tipo = "MMB01" AndAlso cod <> 1 Then Return ""
        Select Case cod
            Case 1
                If nom = "" AndAlso numero = "" Then Return EstadoBaliza(b, c, "", "")
                Return EstadoBaliza(b, c, b.Nombre, b.Numero.ToString())
            Case 2
                Return pre & "02," & nom & "," & numero & "," & Num(f, 4) & "," & Num(f, 5) & "," & Leer(b.Mem, Num(f, 4), Num(f, 5))
            Case 3
                ' An MMB02 refuses a write that carries fewer values than its count.
                If b.Tipo = "MMB02" AndAlso f.Length - 6 < Num(f, 5) Then Return pre & "03," & nom & "," & numero & "," & Num(f, 4) & "," & Num(f, 5) & ",0"
                b.SumaFirmware += Guardar(b.Mem, Num(f, 4), Num(f, 5), f, 6, b.Identidad())
                Return pre & "03," & nom & "," & numero & "," & Num(f, 4) & "," & Num(f, 5) & ",1"
            Case 5
                ' Outputs (action 0 off / 1 on) show in the state characters: MTU300 group 1-3 in
                ' characters 1-3, MMB02 outputs 1-4 in characters 0-3, outputs 5-9 in characters 5-9 and
                ' the power output (destination 10) in character 4.
                Dim g As Integer = Num(f, 4)
                Dim a As String = Campo(f, 5)
                Dim k As Integer = If(b.Tipo = "MTU300" AndAlso g <= 3, g, If(b.Tipo = "MMB02" AndAlso g <= 10, If(g <= 4, g - 1, If(g = 10, 4, g)), -1))
                If g >= 1 AndAlso k >= 0 AndAlso (a = "0" OrElse a = "1") Then b.Estado = b.Estado.Remove(k, 1).Insert(k, a)
                Return pre & "05,1"
            Case 13
                If b.Tipo <> "MMB02" Then Return ""
                Return pre & "13," & nom & "," & numero & "," & Campo(f, 4) & MensajeAIS(b, Campo(f, 4))
            Case 80
                Dim antiguo As Integer = b.Numero
                b.Numero = Num(f, 5)
                If b.Tipo = "MMB02" AndAlso Campo(f, 4) <> "" Then b.Nombre = Campo(f, 4)
                Return pre & "80," & antiguo & ",1"
            Case 81
                Dim ok As Boolean = Num(f, 4) * 256 + Num(f, 5) = b.SumaFirmware Mod 65535
                If ok Then b.SumaFirmware = 0
                Return pre & "81," & nom & "," & numero & "," & If(ok, "0", "1")
            Case 82
                Dim parte As Integer = Num(f, 4)
                If b.Tipo = "MTU300" Then Return pre & "82," & nom & "," & numero & ",0," & String.Join(",", b.Masc.Take(15))
                If parte < 0 OrElse parte > 4 Then Return ""
                Return pre & "82," & nom & "," & numero & "," & parte & "," & String.Join(",", b.Masc.Skip(parte * 32).Take(If(parte = 4, 16, 32)))
        End Select
        Return ""
    End Function

    ' Sends a beacon's status unasked (code 01) to the connected client, as a beacon reporting a change.
    Public Sub Avisar(b As Baliza)
        Dim resp As String = EstadoBaliza(b, "01", b.Nombre, b.Numero.ToString())
        Dim datos As Byte() = Encoding.ASCII.GetBytes("$" & resp & "*" & Suma(resp) & vbCrLf)
        cliente.GetStream().Write(datos, 0, datos.Length)
    End Sub

    ' Status report (code 01 or 12) in the beacon's own prefix and field layout.
    Private Function EstadoBaliza(b As Baliza, cod As String, nom As String, num As String) As String
        Dim t As DateTime = Reloj()
        Dim v As New List(Of String) From {b.Prefijo, cod, nom, num, t.ToString("ddMMyy", Inv), t.ToString("HHmmss", Inv), "0"}
        If b.Tipo = "MMB01" Then
            ' Layouts "37" and "40": positions in 1/600000 degree, QGPS x10, voltages and currents x100, bit fields as numbers.
            Dim alarmas As String = Convert.ToInt32(StrReverse(b.Alarmas), 2).ToString()
            v.AddRange({b.Formato, b.Numero.ToString(), t.ToString("MMddyyHHmm", Inv), CLng(b.Longitud * 600000).ToString(), CLng(b.Latitud * 600000).ToString(),
                        b.Sats.ToString(), CInt(b.QGPS * 10).ToString(), b.Dist.ToString(), "0", "0", "1", CInt(b.Tension * 100).ToString()})
            If b.Formato = "40" Then
                ' LED current, temperature, panel currents, flash rhythm, alarms, states (bit 0 day, 1-3 states 1-3).
                v.AddRange({CInt(b.Corriente * 100).ToString(), b.Temp.ToString(), CInt(b.IPanel * 100).ToString(), CInt(b.IAcum * 100).ToString(), "100",
                            alarmas, Convert.ToInt32(StrReverse(b.Estado), 2).ToString()})
            Else
                v.AddRange({"0", "0", "0", Convert.ToInt32(StrReverse(b.Estado.Substring(1)), 2).ToString(), alarmas, "100", "1"})
            End If
            v.AddRange({"0", b.Rsi.ToString(), "0", "1"})
            Return String.Join(",", v)
        End If
        v.AddRange({GradMin(b.Latitud, 2), If(b.Latitud < 0, "S", "N"), GradMin(b.Longitud, 3), If(b.Longitud < 0, "W", "E"),
                    b.Sats.ToString(), b.QGPS.ToString("0.0", Inv), b.Dist.ToString(), b.Alarmas, b.Estado, b.Tension.ToString("0.00", Inv)})
        Dim temp As String = If(b.Temp < 0, 128 - b.Temp, b.Temp).ToString()
        If b.Tipo = "MMB02" Then
            v.AddRange({"0.00", "0.00", "0.00", "0.00", "0.00", "0.00", "0.00", b.Corriente.ToString("0.00", Inv),
                        b.IPanel.ToString("0.00", Inv), b.IAcum.ToString("0.00", Inv), temp, b.Rpm.ToString()})
        Else
            v.AddRange({b.Corriente.ToString("0.00", Inv), b.IAcum.ToString("0.00", Inv), b.IPanel.ToString("0.00", Inv), temp, b.Rpm.ToString(), b.Rsi.ToString()})
        End If
        Return String.Join(",", v)
    End Function

    ' Degrees and minutes as ddmm.mmm (or dddmm.mmm with three degree digits).
    Private Shared Function GradMin(g As Double, digitos As Integer) As String
        Dim a As Double = Math.Abs(g)
        Dim d As Integer = CInt(Math.Floor(a))
        Return d.ToString(New String("0"c, digitos)) & ((a - d) * 60).ToString("00.000", Inv)
    End Function

    ' Values of an MMB02 AIS message, each preceded by a comma: 18 for type 6, 39 for type 8, 6 for 21.
    ' DAC (2 bytes) and FI are the ones in its memory at 324-326.
    Private Function MensajeAIS(b As Baliza, tipo As String) As String
        Dim dac As String = (b.Mem(324) * 256 + b.Mem(325)).ToString()
        Dim t As DateTime = Reloj()
        Dim lon As String = b.Longitud.ToString("0.0000", Inv)
        Dim lat As String = b.Latitud.ToString("0.0000", Inv)
        Dim v As New List(Of String)
        Select Case tipo
            Case "6"
                v.AddRange({dac, b.Mem(326).ToString(), b.Tension.ToString("0.00", Inv), b.Corriente.ToString("0.00", Inv),
                            b.IPanel.ToString("0.00", Inv), b.IAcum.ToString("0.00", Inv), b.Temp.ToString(), b.Rpm.ToString(),
                            b.Sats.ToString(), b.QGPS.ToString("0.0", Inv), b.Dist.ToString(), b.Rsi.ToString(), b.Estado.Substring(0, 1)})
                v.AddRange(Enumerable.Repeat("0", 5))
            Case "8"
                v.AddRange({dac, b.Mem(326).ToString(), lon, lat, "1", t.Day.ToString(), t.Hour.ToString(), t.Minute.ToString(),
                            "0", "0", "0", "0", b.Temp.ToString()})
                v.AddRange(Enumerable.Repeat("0", 26))
            Case "21"
                v.AddRange({b.Nombre, b.Numero.ToString(), lon, lat, "1", b.Estado.Substring(0, 1)})
        End Select
        Return String.Concat(v.Select(Function(x) "," & x))
    End Function
End Class
