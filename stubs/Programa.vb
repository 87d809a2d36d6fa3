' Stand-in for the radio coordinator and its beacons, written for testing the program, not the real
' device. Start: mono DeviceStub.exe <port> [devices-file]; it listens on 127.0.0.1 until killed.
Module Programa
    Sub Main(args As String())
        If args.Length < 1 Then
            Console.WriteLine("Uso: DeviceStub.exe <puerto> [fichero de dispositivos]")
            Environment.Exit(1)
        End If
        Dim d As New Dispositivo()
        d.Start(CInt(args(0)), If(args.Length > 1, args(1), ""))
        Console.WriteLine("Escuchando en 127.0.0.1:" & d.Puerto)
        ' A line with a beacon's name sends that beacon's status unasked, as when its state changes.
        Dim linea As String = Console.ReadLine()
        While linea IsNot Nothing
            Dim b As Baliza = d.Balizas.FirstOrDefault(Function(x) x.Nombre = linea.Trim)
            Try
                If b IsNot Nothing Then d.Avisar(b)
            Catch ex As Exception
                Console.WriteLine("!! " & ex.Message)
            End Try
            linea = Console.ReadLine()
        End While
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
