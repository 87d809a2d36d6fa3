' Turns space-separated frames into comma-separated "$MMB02" or "$MT300" text ending in a
' checksum. It also keeps a TCP client whose background thread reads the socket, logs each chunk
' and passes it to AnalizarDatosDeEntradaCOMoTCP. Connecting creates the client, gets its stream
' and only then starts the reader thread, so the connect, disconnect, send and read code all share
' the client, stream and thread fields. A separate routine cuts one "$"-started, CR-ended frame at
' a time out of a growing text buffer. The rest drives the main window: menu checks show or hide
' tab pages at positions worked out from the order of the panels menu and then save the tab
' layout, and the New command blanks the visible pages and resets status captions and icons.
Imports System.IO.Ports
Imports Transceiver.ModComun

Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Builds the output frame by string concatenation from positional fields, so each index below
    ''' names a fixed slot of the split input. The first field selects the MMB02 layout or, for
    ''' anything else, the MT300 layout, and both end with CheckSum over the text built so far. Any
    ''' failure, such as a missing index or a field that is not a number, ends in the catch and
    ''' returns an empty string, the same result as a too-short frame.
    ''' </summary>
    Private Function ReconvertirTramaEthernetaNemea(tramaEthernet As String) As String
        ' La trema de entrada tiene la estructura:
        ' TIPO POLARIG DÍA MES AÑO HORAS.DECENAS DE HORAS MINUTOS.DECENAS MINUTOS SEGUNDOS.DECENAS SEGUNDOS LATITUD.NÚMERO 
        '1428471   0  11   6   4 14.05.17        20.58.30 790900  31411415 17 1 1605831281   0.300.060  75 1 1 1     0 0 0

        ' y debe tener la estructura
        '$MT300,01,,3081 302021,2804118,000,N,00417.4709,E,00331.5388,00080,000,27,7728,063.0,000,00000,160
        Try
            Dim TRAMAformateada As String


            ' Only CR and LF characters are trimmed from the ends. Splitting on a single space
            ' keeps an empty element for each extra space, so runs of spaces in the input shift
            ' the numbered positions; for "A  B" the parts are "A", "" and "B".
            Dim partesDeLaTrama() As String = Split(tramaEthernet.Trim(vbCrLf.ToCharArray()), " ")
            ' Only six parts are required here, but the layouts read up to index 34 (MMB02) or 25
            ' (MT300); a shorter array makes the later indexing throw, and the catch returns an
            ' empty string.
            If partesDeLaTrama.Length <= 5 Then Return ""

            ' Only the exact text "MMB02" chooses the first layout; every other type uses the
            ' second.
            Select Case partesDeLaTrama(0)
                Case "MMB02"

                    '$MMB02,01,,594261000000001,010217,144921,001,0,TRACKER-SAT,N,217,28758560,E,31542158,022,022,030,36,22,7,70648132,220,0000,000,11421,0,00155,SM
                    '$MMB02,01,,595394200000048,15518,133316,001,0,J200215/3,S,0010546,265,O,004055,304,001,024,42,000,0,39426256,100,0000,0,19,57,15,SM
                    '$MMB02,01,,594261000000001,010217,144921,001,0,TRACKER-SAT,N,217,28758560,E,31542158,022,022,030,36,22,7,70648132,220,0000,000,11421,0,00155,SM
                    TRAMAformateada = "$MMB02,01,," & partesDeLaTrama(1) & ","
                    ' Day, month and year are joined with no separator, so parts "01", "02" and
                    ' "17" give "010217,"; the time on the next line is built the same way from
                    ' parts 5 to 7.
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(2) & partesDeLaTrama(3) & partesDeLaTrama(4) & ","  ' dia (dos digitos) mes(dos digitoss) año(dos digitosos)
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(5) & partesDeLaTrama(6) & partesDeLaTrama(7) & ","  ' horas (dos digitos) minutos(dos digitoss) segundos(dos digitosos)
                    '1428471   0  11   6   4 14.05.17        20.58.30 790900  31411415 17 1 1605831281   0.300.060  75 1 1 1     0 0 0
                    If partesDeLaTrama(28) = 8 Or partesDeLaTrama(28) = 9 Then
                        ' The String field is compared with a number, so VB converts it to a
                        ' number first: "8" or "9" writes flag 1, any other number writes 0, and a
                        ' non-numeric field throws and ends in the catch.
                        TRAMAformateada = TRAMAformateada & "1,"
                    Else
                        TRAMAformateada = TRAMAformateada & "0,"
                    End If
                    Dim hemisferio As String
                    ' A value of 1 gives N; every other number, including 0, gives S. The latitude
                    ' on the next line is parts 8 and 9 glued together.
                    If partesDeLaTrama(10) = 1 Then hemisferio = "N" Else hemisferio = "S"
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(8) & partesDeLaTrama(9) & "," & hemisferio & ","
                    Dim hemisferioLongitud As String
                    ' Only a value of 2 gives E; any other value gives O. The longitude is parts
                    ' 11 and 12 glued together.
                    If partesDeLaTrama(13) = 2 Then hemisferioLongitud = "E" Else hemisferioLongitud = "O"
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(11) & partesDeLaTrama(12) & "," & hemisferioLongitud & ","
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(14) & ","                             ' general 1 codificación de alarmas
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(15) & ","
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(16) & ","   ' número de veces que procesó (global 2)
                    Dim global3, global4, global6, e1to8, e9to16, a1to6, s1to5, s6to9 As String
                    ' Each numeric field becomes its base-2 text padded on the left to eight
                    ' digits, most significant first, so "17" gives "00010001". A value above 255
                    ' gives more than eight digits, which moves every position that CharAt reads
                    ' below.
                    global3 = Convert.ToString(CInt(partesDeLaTrama(17)), 2).PadLeft(8, "0")
                    global4 = Convert.ToString(CInt(partesDeLaTrama(18)), 2).PadLeft(8, "0")
                    global6 = Convert.ToString(CInt(partesDeLaTrama(19)), 2).PadLeft(8, "0")
                    e9to16 = Convert.ToString(CInt(partesDeLaTrama(20)), 2).PadLeft(8, "0")

                    ' The string is built by prepending, so the final order is the reverse of
                    ' these lines: four zeros, then global6 picks 0, 4, 3, 5 and 1, then global4
                    ' picks 0 to 7, global3 picks 0 to 7, e9to16 picks 2 to 7, and last global6
                    ' picks 6 and 2. Moving or reordering a line here changes which output column
                    ' a bit lands in.
                    a1to6 = CharAt(global6, 2)
                    a1to6 = CharAt(global6, 6) & a1to6
                    a1to6 = CharAt(e9to16, 7) & a1to6
                    a1to6 = CharAt(e9to16, 6) & a1to6
                    a1to6 = CharAt(e9to16, 5) & a1to6
                    a1to6 = CharAt(e9to16, 4) & a1to6
                    a1to6 = CharAt(e9to16, 3) & a1to6
                    a1to6 = CharAt(e9to16, 2) & a1to6
                    a1to6 = CharAt(global3, 7) & a1to6
                    a1to6 = CharAt(global3, 6) & a1to6
                    a1to6 = CharAt(global3, 5) & a1to6
                    a1to6 = CharAt(global3, 4) & a1to6
                    a1to6 = CharAt(global3, 3) & a1to6
                    a1to6 = CharAt(global3, 2) & a1to6
                    a1to6 = CharAt(global3, 1) & a1to6
                    a1to6 = CharAt(global3, 0) & a1to6
                    a1to6 = CharAt(global4, 7) & a1to6
                    a1to6 = CharAt(global4, 6) & a1to6
                    a1to6 = CharAt(global4, 5) & a1to6
                    a1to6 = CharAt(global4, 4) & a1to6
                    a1to6 = CharAt(global4, 3) & a1to6
                    a1to6 = CharAt(global4, 2) & a1to6
                    a1to6 = CharAt(global4, 1) & a1to6
                    a1to6 = CharAt(global4, 0) & a1to6
                    a1to6 = CharAt(global6, 1) & a1to6
                    a1to6 = CharAt(global6, 5) & a1to6
                    a1to6 = CharAt(global6, 3) & a1to6
                    a1to6 = CharAt(global6, 4) & a1to6
                    a1to6 = CharAt(global6, 0) & a1to6
                    a1to6 = "0000" & a1to6
                    TRAMAformateada = TRAMAformateada & a1to6 & ","

                    s1to5 = Convert.ToString(CInt(partesDeLaTrama(21)), 2).PadLeft(8, "0")
                    s6to9 = Convert.ToString(CInt(partesDeLaTrama(22)), 2).PadLeft(8, "0")

                    Dim esteCaracter As String
                    ' Also built by prepending, so the result reads: five zeros, global6 pick 7,
                    ' s6to9 pick 7, s1to5 picks 0 to 3, s6to9 pick 6, then s1to5 picks 4 to 7. The
                    ' pick from s6to9 at 6 sits in the middle of the s1to5 run.
                    esteCaracter = CharAt(s1to5, 7)
                    esteCaracter = CharAt(s1to5, 6) & esteCaracter
                    esteCaracter = CharAt(s1to5, 5) & esteCaracter
                    esteCaracter = CharAt(s1to5, 4) & esteCaracter
                    esteCaracter = CharAt(s6to9, 6) & esteCaracter
                    esteCaracter = CharAt(s1to5, 3) & esteCaracter
                    esteCaracter = CharAt(s1to5, 2) & esteCaracter
                    esteCaracter = CharAt(s1to5, 1) & esteCaracter
                    esteCaracter = CharAt(s1to5, 0) & esteCaracter
                    esteCaracter = CharAt(s6to9, 7) & esteCaracter
                    esteCaracter = CharAt(global6, 7) & esteCaracter
                    esteCaracter = "00000" & esteCaracter
                    TRAMAformateada = TRAMAformateada & esteCaracter & ","

                    ' Part 23 is not copied in this layout; output continues with parts 24 to 31,
                    ' one per column.
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(24) & ","
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(25) & ","
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(26) & ","
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(27) & ","
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(28) & ","
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(29) & ","
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(30) & ","
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(31) & ","
                    TRAMAformateada = TRAMAformateada & "0,"   ' no se tiene información acerca de la alarma general—>consultar
                    TRAMAformateada = TRAMAformateada & "0,"  ' no se tiene información de la alarma relacionada por la 8 y la 9 que existe en mt300
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(32) & ","
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(33) & ","
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(34) & ","
                    ' CheckSum's result for everything built so far, starting with "$", is
                    ' appended right after the last comma. Any change to earlier columns therefore
                    ' changes the checksum as well.
                    TRAMAformateada = TRAMAformateada & CheckSum(TRAMAformateada)
                    Return TRAMAformateada

                Case Else ' MT300 o MMB01 o TCP 
                    ' $MT300,01,,3081 302021,2804118,000,N,00417.4709,E,00331.5388,00080,000,27,7728,063.0,000,00000,160
                    TRAMAformateada = "$MT300,01,," & partesDeLaTrama(1) & ","

                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(2) & partesDeLaTrama(3) & partesDeLaTrama(4) & "," & partesDeLaTrama(5) & partesDeLaTrama(6) & partesDeLaTrama(7) & ","
                    If partesDeLaTrama(28) = 8 Or partesDeLaTrama(28) = 9 Then TRAMAformateada = TRAMAformateada & "1," Else TRAMAformateada = TRAMAformateada & "0,"
                    Dim hemisferio As String
                    If partesDeLaTrama(10) = 1 Then hemisferio = "N" Else hemisferio = "S"
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(8) & partesDeLaTrama(9) & "," & hemisferio & ","
                    Dim hemisferioLongitud As String
                    If partesDeLaTrama(13) = 2 Then hemisferioLongitud = "E" Else hemisferioLongitud = "O"
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(11) & partesDeLaTrama(12) & "," & hemisferioLongitud & ","
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(14) & ","                             ' general 1 codificación de alarmas
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(15) & ","
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(16) & ","   ' número de veces que procesó (global 2)
                    Dim comienzoAlarmas, finAlarmas, alarmas, baliza8bit, barra As String
                    comienzoAlarmas = Convert.ToString(CInt(partesDeLaTrama(17)), 2).PadLeft(8, "0")
                    finAlarmas = Convert.ToString(CInt(partesDeLaTrama(18)), 2).PadLeft(8, "0")
                    ' Global 3 and 4 are all eight binary digits of part 17, then the picks at 7,
                    ' 6, 3, 5 and 6 from part 18, then three zeros. Position 6 of part 18 is read
                    ' twice, and positions 0, 1, 2 and 4 are not used.
                    alarmas = comienzoAlarmas & CharAt(finAlarmas, 7) & CharAt(finAlarmas, 6) & CharAt(finAlarmas, 3) & CharAt(finAlarmas, 5) & CharAt(finAlarmas, 6) & "000"
                    TRAMAformateada = TRAMAformateada & alarmas & ","  ' global 3 y 4
                    baliza8bit = Convert.ToString(CInt(partesDeLaTrama(19)), 2).PadLeft(8, "0")
                    ' Only the pick at 7 from part 19 is kept, and PadRight puts zeros after it,
                    ' so a pick of "1" gives "10000000".
                    barra = CharAt(baliza8bit, 7).PadRight(8, "0")
                    TRAMAformateada = TRAMAformateada & barra & "," ' global 5
                    ' Parts 20, 21 and 22 are copied as they arrive, not converted to binary.
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(20) & "," ' global 6
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(21) & "," ' global 7
                    TRAMAformateada = TRAMAformateada & "000,"  ' no hay Global 8 y 9 en el caso de esta trama
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(22) & ","  ' global 10
                    ' The eight binary digits are read in base 2, so "10000101" gives 133.
                    Dim global11 As String = Convert.ToString(CInt(partesDeLaTrama(23)), 2).PadLeft(7, "0")
                    ' The pick at 4 from part 19 becomes the leading bit in front of the
                    ' seven-digit binary form of part 23. Part 23 "3" ("0000011") with a pick of
                    ' "0" gives "00000011", written as 3. Above 127 the string grows past eight
                    ' digits, and more than 16 digits make Convert.ToInt16 throw into the catch.
                    global11 = CharAt(baliza8bit, 4) & global11
                    TRAMAformateada = TRAMAformateada & Convert.ToInt16(global11, 2) & ","
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(24) & ","
                    ' Part 25 is the last column and, unlike the MMB02 layout, gets no trailing
                    ' comma before CheckSum's result is appended.
                    TRAMAformateada = TRAMAformateada & partesDeLaTrama(25)
                    TRAMAformateada = TRAMAformateada & CheckSum(TRAMAformateada)
                    Return TRAMAformateada
            End Select
            Return ""

        Catch ex As Exception
            ' Every exception collapses to an empty string, so callers cannot tell a malformed
            ' frame from a short one.
            Return ""
        End Try

    End Function

    Public Enum TipoConexion
        COM = 0
        TCPIP = 1
    End Enum

    ''' <summary>
    ''' Client, stream and reader thread are shared. ConectarTcp sets all three, LeerSocket reads
    ''' from the stream on its own thread, EnviarDatosTcp writes to it, and both DesconectarTcp and
    ''' LeerSocket close them.
    ''' </summary>
    Private tcpClnt As System.Net.Sockets.TcpClient
    Private Stm As System.Net.Sockets.NetworkStream
    Private tcpThd As Threading.Thread

    ' tcp client
    Public Function ConectarTcp(ByVal IpHost As String, ByVal PuertoHost As Integer) As Boolean
        Try
            ' When a client exists and is still connected, Exit Function returns the default False
            ' without opening a new connection. A client that exists but is not connected is
            ' replaced by a new one.
            If Not tcpClnt Is Nothing Then
                If tcpClnt.Connected Then
                    Exit Function
                End If
            End If
            tcpClnt = New System.Net.Sockets.TcpClient()
            tcpClnt.Connect(IpHost, PuertoHost)
            Stm = tcpClnt.GetStream()
            ' The reader thread starts only after Stm is set, because LeerSocket reads from Stm
            ' straight away.
            tcpThd = New Threading.Thread(AddressOf LeerSocket)
            tcpThd.Start()
            Return True
        Catch ex As Exception
            ' A failed connect is shown in a message box, logged in red and reported as False.
            MsgBox("943 Error: " & ex.Message, MsgBoxStyle.Critical, "Error")
            Logear("", "No se ha podido establecer conexión con el puerto TCP/IP, causa: " & ex.Message & vbCrLf, Color.Red)
            Return False
        End Try
    End Function

    Public Sub DesconectarTcp()
        Try
            ' The reader thread is aborted before the client and stream are closed; any error
            ' during shutdown is ignored.
            If Not (tcpThd Is Nothing) Then tcpThd.Abort()

            If Not (tcpClnt Is Nothing) Then tcpClnt.Close()

            If Not (Stm Is Nothing) Then Stm.Close()

        Catch ex As Exception

        End Try
    End Sub

    Public Sub EnviarDatosTcp(ByVal Datos As String)
        Try
            ' CR LF is added to every message, and ASCII encoding turns any character above 127
            ' into "?".
            Datos = Datos & vbCrLf
            Dim TxData() As Byte
            TxData = System.Text.Encoding.ASCII.GetBytes(Datos)
            ' With no stream, because ConectarTcp has not succeeded, nothing is sent and no error
            ' is shown; write errors go to a message box.
            If Not (Stm Is Nothing) Then Stm.Write(TxData, 0, TxData.Length)
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical, "")
        End Try

    End Sub

    ''' <summary>
    ''' Runs on the thread started by ConectarTcp and loops on blocking reads. Logear and
    ''' AnalizarDatosDeEntradaCOMoTCP are therefore called from this thread, not the UI thread.
    ''' </summary>
    Private Sub LeerSocket()

        Dim RxMensaje() As Byte
        Dim received As Integer
        Try
            While (True)
                ' Blocks until a message returns on this socket from a remote host.
                ReDim RxMensaje(10240)
                ' The buffer made by ReDim above has upper bound 10240, so it holds 10241 bytes
                ' and one read takes at most that many. A frame can be split across two reads or
                ' share a read with others, and each chunk is passed on as it came.
                received = Stm.Read(RxMensaje, 0, RxMensaje.Length)
                ' Read returns 0 when the remote side has closed the connection, which ends the
                ' loop and falls through to the closing lines.
                If received = 0 Then Exit While
                ' Trimming the array to the bytes received keeps leftover zeros out of the decoded
                ' text; reading 12 bytes gives upper bound 11.
                ReDim Preserve RxMensaje(received - 1)

                Logear("TCPIP <<< :", System.Text.Encoding.ASCII.GetString(RxMensaje), Color.Violet)

                AnalizarDatosDeEntradaCOMoTCP(System.Text.Encoding.ASCII.GetString(RxMensaje))

            End While
        Catch ex As Threading.ThreadAbortException
            ' After this catch block the runtime raises ThreadAbortException again, so on an abort
            ' the closing lines below are not reached, and DesconectarTcp closes the client and
            ' stream itself.
            If Not tcpClnt Is Nothing Then tcpThd.Abort()
        Catch ex As Exception

        End Try

        ' Reached when the remote side closes or another error ends the loop. Both objects are
        ' closed, so a later ConectarTcp finds the client disconnected and builds a new one.
        If Not (Stm Is Nothing) Then Stm.Close()
        If Not (tcpClnt Is Nothing) Then tcpClnt.Close()
    End Sub

    ''' <summary>
    ''' Works from the first CR in DatosIn. It returns the text from the last "$" before that CR
    ''' up to the CR, and drops everything through the CR from DatosIn, so later frames stay for
    ''' the next call. Example: "$A1" &amp; vbCr &amp; "$B2" &amp; vbCr &amp; "$C" returns "$A1" and
    ''' leaves "$B2" &amp; vbCr &amp; "$C".
    ''' </summary>
    Private Function DeterminarTrama(ByRef DatosIn As String) As String
        Try
            ' Devuelve una trama reconocida de "DatosIn" y elimina de "DatosIn"
            ' todos los datos anteriores a la trama devuelta o bien devuelve 
            ' vacío si no ha encontrado una trama completa

            Dim PrimerReturn As Long = 0
            Dim PrimerDollar As Long = 0
            Dim Trama As String = ""

            PrimerReturn = InStr(DatosIn, vbCr)

            ' No CR yet means no complete frame. The buffer is cut to start at its last "$", so
            ' "xx$AB" becomes "$AB" and waits for more data; a buffer with no "$" is emptied.
            If PrimerReturn = 0 Then
                PrimerDollar = InStrRev(DatosIn, "$")
                If PrimerDollar = 0 Then
                    DatosIn = ""
                    Return ""
                Else
                    DatosIn = Mid(DatosIn, PrimerDollar)
                    Return ""
                End If
            Else
                ' InStr is 1-based, so this takes everything before the CR and leaves the CR out.
                Trama = Mid(DatosIn, 1, PrimerReturn - 1)
                PrimerDollar = InStrRev(Trama, "$")
                ' The text through the CR is dropped even when it holds no "$"; in that case the
                ' call returns empty while DatosIn may still hold later frames. Mid with a start
                ' past the end gives an empty string, so a trailing CR empties the buffer.
                DatosIn = Mid(DatosIn, PrimerReturn + 1)
                If PrimerDollar > 0 Then
                    ' With CR LF endings the LF stays at the front of DatosIn. It is discarded on
                    ' the next call, because only the text from the last "$" before the next CR is
                    ' returned.
                    Return Mid(Trama, PrimerDollar)
                End If

            End If

            Return ""
        Catch ex As Exception
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' DatosRecibidos can be raised off the UI thread. In that case BeginInvoke queues
    ''' ProcesarTrama_Entrada on the UI thread without waiting; otherwise it is called directly.
    ''' </summary>
    Private Sub WinSockCliente_DatosRecibidos(datos As String) Handles Me.DatosRecibidos
        If Me.InvokeRequired Then
            Dim delg As New Delegate_ProcesarTrama_Entrada(AddressOf Mod_ProcesarEntradas.ProcesarTrama_Entrada)
            Me.BeginInvoke(delg, datos)
        Else
            Mod_ProcesarEntradas.ProcesarTrama_Entrada(datos)
        End If
    End Sub

    Private Sub mnuSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSalir.Click
        Me.Close()
    End Sub

    Private Sub mnuVerFabricante_Click(sender As Object, e As EventArgs) Handles mnuVerFabricante.Click
        ' Assigning the tab control as Parent adds the page at the end of its pages, so
        ' PosicionRelativaTab does not place this page.
        TabFirmware.Parent = TabControlPrincipal
    End Sub
    Private Sub OpcionesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpcionesToolStripMenuItem.Click
        TabControlPrincipal.SelectedTab = tabConfiguracion
    End Sub
    Private Sub mnuVerCoordinador_Click(sender As System.Object, e As System.EventArgs) Handles mnuVerCoordinador.Click

        ' This pattern is used for every panel toggle. A checked item inserts the page only if it
        ' has no parent, so it is never added twice. An unchecked item detaches the page by
        ' clearing Parent, keeping it for later. The layout is saved after either change, and the
        ' coordinator page always goes to index 0.
        If mnuVerCoordinador.Checked Then
            If IsNothing(tabCoordinador.Parent) Then TabControlPrincipal.TabPages.Insert(0, tabCoordinador)
        Else
            tabCoordinador.Parent = Nothing
        End If
        GuardarConfiguracionPestanyas()
    End Sub

    Private Sub mnuVerConfigurarMTU400_Click(sender As System.Object, e As System.EventArgs) Handles mnuVerConfigurarMTU400.Click
        If mnuVerConfigurarMTU400.Checked Then
            ' The other pages go to the index PosicionRelativaTab computes from the panels menu
            ' order, so shown pages keep the same order as their menu items.
            If IsNothing(tabMTU400.Parent) Then TabControlPrincipal.TabPages.Insert(PosicionRelativaTab(mnuVerConfigurarMTU400.Name), tabMTU400)
        Else
            tabMTU400.Parent = Nothing
        End If
        GuardarConfiguracionPestanyas()
    End Sub

    Private Sub mnuVerConfigurarER_Click(sender As System.Object, e As System.EventArgs) Handles mnuVerConfigurarER.Click

        If mnuVerConfigurarER.Checked Then
            If IsNothing(tabER.Parent) Then TabControlPrincipal.TabPages.Insert(PosicionRelativaTab(mnuVerConfigurarER.Name), tabER)
        Else
            tabER.Parent = Nothing
        End If
        GuardarConfiguracionPestanyas()
    End Sub

    Private Sub mnuVerEstadoER_Click(sender As System.Object, e As System.EventArgs) Handles mnuVerEstadoER.Click

        If mnuVerEstadoER.Checked Then
            If IsNothing(tabEstadoER.Parent) Then TabControlPrincipal.TabPages.Insert(PosicionRelativaTab(mnuVerEstadoER.Name), tabEstadoER)
        Else
            tabEstadoER.Parent = Nothing
        End If
        GuardarConfiguracionPestanyas()
    End Sub

    Private Sub mnuVerResumenER_Click(sender As System.Object, e As System.EventArgs) Handles mnuVerResumenER.Click

        If mnuVerResumenER.Checked Then
            If IsNothing(tabResumenER.Parent) Then TabControlPrincipal.TabPages.Insert(PosicionRelativaTab(mnuVerResumenER.Name), tabResumenER)
        Else
            tabResumenER.Parent = Nothing
        End If
        GuardarConfiguracionPestanyas()
    End Sub

    Private Sub mnuVerMMB02_Click(sender As System.Object, e As System.EventArgs) Handles mnuVerMMB02.Click

        If mnuVerMMB02.Checked Then
            If IsNothing(tabMMB02.Parent) Then TabControlPrincipal.TabPages.Insert(PosicionRelativaTab(mnuVerMMB02.Name), tabMMB02)
        Else
            tabMMB02.Parent = Nothing
        End If
        GuardarConfiguracionPestanyas()
    End Sub

    Private Sub mnuVerEstadoMMB02_Click(sender As System.Object, e As System.EventArgs) Handles mnuVerEstadoMMB02.Click

        If mnuVerEstadoMMB02.Checked Then
            If IsNothing(tabEstadoMMB02.Parent) Then TabControlPrincipal.TabPages.Insert(PosicionRelativaTab(mnuVerEstadoMMB02.Name), tabEstadoMMB02)
        Else
            tabEstadoMMB02.Parent = Nothing
        End If
        GuardarConfiguracionPestanyas()
    End Sub

    Private Sub mnuVerResumenMMB02_Click(sender As System.Object, e As System.EventArgs) Handles mnuVerResumenMMB02.Click

        If mnuVerResumenMMB02.Checked Then
            If IsNothing(tabResumenMMB02.Parent) Then TabControlPrincipal.TabPages.Insert(PosicionRelativaTab(mnuVerResumenMMB02.Name), tabResumenMMB02)
        Else
            tabResumenMMB02.Parent = Nothing
        End If
        GuardarConfiguracionPestanyas()
    End Sub

    Private Sub mnuVerTelemando_Click(sender As System.Object, e As System.EventArgs) Handles mnuVerTelemando.Click

        If mnuVerTelemando.Checked Then
            If IsNothing(tabTelemando.Parent) Then TabControlPrincipal.TabPages.Insert(PosicionRelativaTab(mnuVerTelemando.Name), tabTelemando)
        Else
            tabTelemando.Parent = Nothing
        End If
        GuardarConfiguracionPestanyas()

    End Sub


    ''' <summary>
    ''' Counts the items in the mnuVerPaneles menu that come before the item named entrada and
    ''' subtracts those whose page is hidden, giving that page's index among the visible pages. For
    ''' example, if entrada is the fourth item and one of the three before it has a hidden page, the
    ''' result is 3 - 1 = 2.
    ''' </summary>
    Private Function PosicionRelativaTab(entrada As String) As Integer
        Try
            Dim Paneles As ToolStripMenuItem = CType(MenuStrip1.Items("mnuVerPaneles"), ToolStripMenuItem)
            Dim mnuI As ToolStripMenuItem
            Dim conta, contaOcultos As Integer
            Dim contenidoMenu As String
            Dim coincidencia As Boolean


            conta = 0
            contaOcultos = 0
            coincidencia = False
            ' For Each casts every drop-down item to ToolStripMenuItem. Any other kind of item
            ' throws, and the catch then returns 0, the front of the tab control.
            For Each mnuI In Paneles.DropDownItems
                ' Once the matching item is found, the rest of the menu is skipped; if no item
                ' matches, every item is counted. Items not named in the Select Case below count
                ' as visible.
                If Not coincidencia Then
                    If mnuI.Name = entrada Then
                        coincidencia = True
                    Else
                        conta = conta + 1
                        contenidoMenu = mnuI.Name
                        Select Case contenidoMenu

                            Case "mnuVerCoordinador"
                                If IsNothing(tabCoordinador.Parent) Then
                                    contaOcultos = contaOcultos + 1
                                End If
                            Case "mnuVerConfigurarMTU400"
                                If IsNothing(tabMTU400.Parent) Then
                                    contaOcultos = contaOcultos + 1
                                End If
                            Case "mnuVerConfigurarER"
                                If IsNothing(tabER.Parent) Then
                                    contaOcultos = contaOcultos + 1
                                End If
                            Case "mnuVerEstadoER"
                                If IsNothing(tabEstadoER.Parent) Then
                                    contaOcultos = contaOcultos + 1
                                End If
                            Case "mnuVerResumenER"
                                If IsNothing(tabResumenER.Parent) Then
                                    contaOcultos = contaOcultos + 1
                                End If
                            Case "mnuVerMMB02"
                                If IsNothing(tabMMB02.Parent) Then
                                    contaOcultos = contaOcultos + 1
                                End If
                            Case "mnuVerEstadoMMB02"
                                If IsNothing(tabEstadoMMB02.Parent) Then
                                    contaOcultos = contaOcultos + 1
                                End If
                            Case "mnuVerResumenMMB02"
                                If IsNothing(tabResumenMMB02.Parent) Then
                                    contaOcultos = contaOcultos + 1
                                End If
                            Case "mnuVerTelemando"
                                If IsNothing(tabTelemando.Parent) Then
                                    contaOcultos = contaOcultos + 1
                                End If
                        End Select
                    End If
                End If
            Next
            ' Tab pages that have no item in the panels menu are not counted in this index.
            Return conta - contaOcultos
        Catch ex As Exception
            Return 0
        End Try
    End Function
    Private Sub mnuNuevo_Click(sender As System.Object, e As System.EventArgs) Handles mnuNuevo.Click
        ' Any exception stops the reset partway through, with no message.
        Try
            ' The form is reset only if the user answers Yes to the message from resource string
            ' 1004.
            If MsgBox(mvarCadenasRecursos(1004), MsgBoxStyle.YesNo) = MsgBoxResult.No Then Return
            cmbEstadoRegistroBalizas.Items.Clear()
            cmbMMBEstadoRegistroBalizas.Items.Clear()
            Dim tab As TabPage
            ' Only pages currently in TabControlPrincipal are cleared. Pages hidden through the
            ' panels menu have no parent and keep their contents, and the telemando, firmware and
            ' configuration pages are skipped by name.
            For Each tab In TabControlPrincipal.TabPages
                If tab.Name <> "tabTelemando" And tab.Name <> "TabFirmware" And tab.Name <> "tabConfiguracion" Then Borrar_Formulario(tab)
            Next

            ' Restores the default captions of the state and alarm labels. The fifth state label
            ' takes resource string 262 instead, so captions S5 to S9 sit on labels 6 to 10.
            lblmmbEstado1.Text = "S1 "
            lblmmbEstado2.Text = "S2 "
            lblmmbEstado3.Text = "S3 "
            lblmmbEstado4.Text = "S4 "
            lblmmbEstado5.Text = mvarCadenasRecursos(262)
            lblmmbEstado6.Text = "S5 "
            lblmmbEstado7.Text = "S6 "
            lblmmbEstado8.Text = "S7 "
            lblmmbEstado9.Text = "S8 "
            lblmmbEstado10.Text = "S9 "

            lblMMBAlarma9.Text = "E1 "
            lblMMBAlarma10.Text = "E2 "
            lblMMBAlarma11.Text = "E3 "
            lblMMBAlarma12.Text = "E4 "
            lblMMBAlarma13.Text = "E5 "
            lblMMBAlarma14.Text = "E6 "
            lblMMBAlarma15.Text = "E7 "
            lblMMBAlarma16.Text = "E8 "
            lblMMBAlarma17.Text = "E9 "
            lblMMBAlarma18.Text = "E10 "
            lblMMBAlarma19.Text = "E11 "
            lblMMBAlarma20.Text = "E12 "
            lblMMBAlarma21.Text = "E13 "
            lblMMBAlarma22.Text = "E14 "
            lblMMBAlarma23.Text = "E15 "
            lblMMBAlarma24.Text = "E16 "

            lblMMBAlarma3.Text = "A1 "
            lblMMBAlarma4.Text = "A2 "
            lblMMBAlarma5.Text = "A3 "
            lblMMBAlarma6.Text = "A4 "
            lblMMBAlarma7.Text = "A5 "
            lblMMBAlarma8.Text = "A6 "

            lblmmbTelEstado1.Text = "S1 "
            lblmmbTelEstado2.Text = "S2 "
            lblmmbTelEstado3.Text = "S3 "
            lblmmbTelEstado4.Text = "S4 "
            lblmmbTelEstado5.Text = mvarCadenasRecursos(262)
            lblmmbTelEstado6.Text = "S5 "
            lblmmbTelEstado7.Text = "S6 "
            lblmmbTelEstado8.Text = "S7 "
            lblmmbTelEstado9.Text = "S8 "
            lblmmbTelEstado10.Text = "S9 "

            txtTelmmbNombre.Text = ""
            txtTelmmbNumeroBaliza.Text = ""
            ' Fin pestaña MMB
            ' Tab Telemando
            txtTelemandoNombre.Text = ""
            ' The loop above skips the telemando page, so its name and number boxes are cleared by
            ' hand. All eleven state pictures then show the gray icon image.
            txtTelemandoNumero.Text = ""
            ' Fin Tab telemando
            picMMBTelEstado1.Image = (pboxIconoGris.Image)
            picMMBTelEstado2.Image = (pboxIconoGris.Image)
            picMMBTelEstado3.Image = (pboxIconoGris.Image)
            picMMBTelEstado4.Image = (pboxIconoGris.Image)
            picMMBTelEstado5.Image = (pboxIconoGris.Image)
            picMMBTelEstado6.Image = (pboxIconoGris.Image)
            picMMBTelEstado7.Image = (pboxIconoGris.Image)
            picMMBTelEstado8.Image = (pboxIconoGris.Image)
            picMMBTelEstado9.Image = (pboxIconoGris.Image)
            picMMBTelEstado10.Image = (pboxIconoGris.Image)
            picMMBTelEstado11.Image = (pboxIconoGris.Image)

        Catch ex As Exception
        End Try

    End Sub

    Private Sub mnuAbrir_Click(sender As System.Object, e As System.EventArgs) Handles mnuAbrir.Click
        ' The progress bar is shown only while LeerParametrosDeArchivo runs and is hidden when it
        ' returns.
        MostrarBarraProgreso(True)
        LeerParametrosDeArchivo(True)
        MostrarBarraProgreso(False)
    End Sub


End Class
