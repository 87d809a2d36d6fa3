' Stand-in for the radio coordinator and its beacons, written for testing the program, not the real
' device. This file holds one beacon's state: its memory, masks and the values its status reports.
Public Class Baliza
    Public Tipo As String
    Public Nombre As String
    Public Numero As Integer
    Public EnRegistro As Boolean
    Public Ocupada As Boolean
    ' Parameters, radio memory (7936-8063), calibration (8064-8163) and firmware from 1024 up.
    Public Mem(66559) As Byte
    ' Visible-parameter masks: MTU300 uses the first 15, MMB02 parts 0-4 use 32 + 32 + 32 + 32 + 16.
    Public Masc As Integer() = Enumerable.Repeat(255, 144).ToArray()
    ' Sum of the firmware bytes received since the last accepted 81.
    Public SumaFirmware As Long
    Public Latitud, Longitud As Double
    Public Sats As Integer = 8
    Public QGPS As Double = 1.2
    Public Dist As Integer = 3
    Public Tension As Double = 12.6
    Public Corriente As Double = 0.45
    Public IPanel As Double = 0.3
    Public IAcum As Double = 1.2
    Public Temp As Integer = 21
    Public Rpm As Integer = 0
    Public Rsi As Integer = 75
    Public Alarmas As String
    Public Estado As String
    ' Layout of an MMB01's status report (field 7): "37" or "40".
    Public Formato As String = "37"

    Public Sub New(tipo As String, nombre As String, numero As Integer)
        Me.Tipo = tipo
        Me.Nombre = nombre
        Me.Numero = numero
        EnRegistro = tipo <> "MTU400"
        Latitud = 43.46 + numero / 100
        Longitud = -(3.8 + numero / 100)
        If tipo = "MMB02" Then
            Alarmas = New String("0"c, 29)
            Estado = "1" & New String("0"c, 10)
        Else
            Alarmas = New String("0"c, 13)
            Estado = "1000"
        End If
        ' Identity: device type, hardware, firmware, serial high and low, year, month (week for MTU400).
        Dim serie As Integer = 1000 + numero
        Dim id As Integer() = {0, 1, 2, serie \ 256, serie Mod 256, 24, 6}
        Dim nom As Byte() = Encoding.ASCII.GetBytes(Left(nombre, 14))
        Select Case tipo
            Case "MTU300"
                ' Name length at 6, name from 7, number (high, low) at 21-22.
                Mem(6) = nom.Length
                nom.CopyTo(Mem, 7)
                Mem(21) = numero \ 256
                Mem(22) = numero Mod 256
                id.Select(Function(v) CByte(v)).ToArray().CopyTo(Mem, 249)
            Case "MMB02"
                ' Name length at 1, name from 2, number at 16.
                Mem(1) = nom.Length
                nom.CopyTo(Mem, 2)
                Mem(16) = numero Mod 256
                id(0) = 2
                id.Select(Function(v) CByte(v)).ToArray().CopyTo(Mem, 1017)
            Case "MTU400"
                id(0) = 4
                id(6) = 10
                id.Select(Function(v) CByte(v)).ToArray().CopyTo(Mem, 249)
        End Select
    End Sub

    Public ReadOnly Property Prefijo As String
        Get
            If Tipo = "MTU300" Then Return "MT300"
            If Tipo = "MTU400" Then Return "MT400"
            Return Tipo
        End Get
    End Property

    ' First and last address of the identity block, which writes leave as it is.
    Public Function Identidad() As Integer()
        If Tipo = "MMB02" Then Return {1017, 1023}
        If Tipo = "MMB01" Then Return {-1, -1}
        Return {249, 255}
    End Function
End Class
