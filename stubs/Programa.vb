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
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
