' Builds the dgvMMBEstado status grid, saves connection and tab settings with SaveSetting, opens
' and closes either a serial or a TCP link, and sends and receives framed text over it.
' btnConectar_Click sets mvarTipo_Conexion and PuertoConectado, which EnviarTrama then reads to
' choose the transport and to refuse sends while disconnected. Incoming serial bytes pass from
' ComActivo_DataReceived into AnalizarDatosDeEntradaCOMoTCP. That method keeps a buffer across
' calls, cuts out complete '$...*hh' frames or '+CMGR=' status blocks, and raises DatosRecibidos
' once per frame. Settings are written after a successful connect and whenever one of the three
' timeout or retry controls changes.
Imports System.IO.Ports
Imports System.Threading

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Raised by AnalizarDatosDeEntradaCOMoTCP with one complete frame each time; being Private, it
    ''' can only be handled inside this class.
    ''' </summary>
    Private Event DatosRecibidos As DatosRecibidosEventHandler

    Private Sub Inicializar_dgvMMBEstado()
        Try

            Dim mvarColumnaTipoImagen As DataGridViewImageColumn
            Dim mvarColumnaTipoTexto As DataGridViewTextBoxColumn

            ' The grid gets 61 columns: indices 0 to 7 and 48 to 60 hold text, and 8 to 47 are
            ' image columns seeded with picDefecto's picture, so rows need image values in 8 to
            ' 47.
            For I As Integer = 0 To 7
                mvarColumnaTipoTexto = New DataGridViewTextBoxColumn
                dgvMMBEstado.Columns.Add(mvarColumnaTipoTexto)
            Next

            For I As Integer = 8 To 47
                mvarColumnaTipoImagen = New DataGridViewImageColumn
                mvarColumnaTipoImagen.Image = picDefecto.Image
                dgvMMBEstado.Columns.Add(mvarColumnaTipoImagen)
            Next

            For I As Integer = 48 To 60 '47 sin el verbo.
                mvarColumnaTipoTexto = New DataGridViewTextBoxColumn
                dgvMMBEstado.Columns.Add(mvarColumnaTipoTexto)
            Next

            ' Headers are assigned in strict column order by stepping J, and the 61 assignments
            ' below match the 61 columns created above. Adding or removing a column means
            ' inserting or deleting a header at the same position here, or every later header
            ' shifts by one.
            Dim J As Integer = 0
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(737) ' "Nº": "No": 
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(738) '"Baliza"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(739) '"f.Rep"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(740) '"Δt.Rep"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(741) '"Δt.Txt"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(742) '"PPS"		
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = "QGPS"					
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(743) '"DATOS"	
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(85) '"Salidas"	
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(76) '"Acciones"                
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(744) '"Veloc"                           
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(745) '"Alerta"                          
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(746) '"Prioridad"                       
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(747) '"Niv.Luz"                         
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(748) '"Hornacina"                      
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(749) '"NBO"                             
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(79) '"Grabación"                      
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(80) '"Alarmas"                         
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(81) '"Fuente"                          
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(82) '"Estado"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(750) '"On/Off"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(751) '"Pend"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(752) '"Corr"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(753) '"Auto"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(754) '"Cod"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(755) '"Seed"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(756) '"R.Sig"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(757) '"R.Alm"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(758) '"R.Esp"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(759) '"time".
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(760) '".freq".
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(762) '"Htra".
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(87) '"NBO Sig"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(86) '"NBO Alm"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(83) '"Ult.Alar"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(75) '"Contadores:"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(77) '"VIBR"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(762) '"HTRA"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(763) '"JEFE"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(764) '"TEMP"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(765) '"TMEM"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(766) '"TEMA"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(767) '"Temp"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(768) '"Humd"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(769) '"Press"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(770) '"TensMin"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(771) '"TensMax"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(258) 'Ajustar
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(555) '"Motivo"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(812)
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(813)
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(814)
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(815)
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(816)
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(817)
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(818) '"OSCILADOR-SENS"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(772) '"BATERIA-MIN"
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(773)
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(774)
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(775)
            J = J + 1
            dgvMMBEstado.Columns(J).HeaderText = mvarCadenasRecursos(776) '"BTN-PULSADO"
            J = J + 1

            ' Only the first two columns get names; all the others are reached by index.
            dgvMMBEstado.Columns(0).Name = "colNum"
            dgvMMBEstado.Columns(1).Name = "colNombre"

            ' Alignment is set on the grid-wide default styles, so every header and cell is
            ' centred whatever the loop index.
            For J = 0 To dgvMMBEstado.Columns.Count - 1
                dgvMMBEstado.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgvMMBEstado.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            Next

        Catch ex As Exception
            ' A failure here is shown with resource string 1000 as the box title, and any columns
            ' already added stay in the grid.
            MsgBox(ex.Message, MsgBoxStyle.Critical, mvarCadenasRecursos(1000))
        End Try
    End Sub

    ''' <summary>
    ''' Runs when any of the three numeric controls changes and when btnConectar_Click calls it
    ''' after a connect. Nothing at all is written while nudMaxReintentos is hidden. All values go
    ''' to the VelvirexTransceiver/Config section.
    ''' </summary>
    Private Sub GuardarConfiguracionRegistro() Handles nudMaxReintentos.ValueChanged, nudTimeOutCable.ValueChanged, nudtimeOutRadio.ValueChanged


        If nudMaxReintentos.Visible = True Then
            ' TipoConex is left as it was unless mvarTipo_Conexion is COM or TCPIP.
            If mvarTipo_Conexion = TipoConexion.COM Then
                SaveSetting("VelvirexTransceiver", "Config", "TipoConex", "COM")
            End If
            If mvarTipo_Conexion = TipoConexion.TCPIP Then
                SaveSetting("VelvirexTransceiver", "Config", "TipoConex", "TCPIP")
            End If

            ' Com stores the selected index of JCBoxComs (-1 with no selection), not the port
            ' name.
            SaveSetting("VelvirexTransceiver", "Config", "Com", CStr(JCBoxComs.SelectedIndex))
            SaveSetting("VelvirexTransceiver", "Config", "DirTCP", CStr(cboxListaIPsFavoritas.Text))
            SaveSetting("VelvirexTransceiver", "Config", "PuertoTCP", CStr(nudConexionPuerto.Value))
            SaveSetting("VelvirexTransceiver", "Config", "Timeout", CStr(nudTimeOutCable.Value))
            SaveSetting("VelvirexTransceiver", "Config", "TimeoutRadio", CStr(nudtimeOutRadio.Value))
            SaveSetting("VelvirexTransceiver", "Config", "Reintentos", CStr(nudMaxReintentos.Value))
            SaveSetting("VelvirexTransceiver", "Config", "ProcesarEthernet", CStr(chkProcesarTramasEstadoEthernet.Checked))

            ' Each favourite is followed by "##", so entries "a" and "b" give "a##b##", and an
            ' empty list gives an empty string.
            Dim mvarStrIps As String = ""
            For I As Integer = 0 To cboxListaIPsFavoritas.Items.Count - 1
                mvarStrIps = mvarStrIps & cboxListaIPsFavoritas.Items(I).ToString & "##"
            Next
            SaveSetting("VelvirexTransceiver", "Config", "ListaIP", mvarStrIps)

            GuardarConfiguracionPestanyas()

        End If

    End Sub

    ''' <summary>
    ''' Packs the Checked state of nine view menu items into one string of "True"/"False" values
    ''' joined by "##" with no trailing separator. The position of each value is its only key, so
    ''' the order here must match whatever splits it back.
    ''' </summary>
    Public Sub GuardarConfiguracionPestanyas()

        Dim mvarVerTabs As String = CStr(mnuVerCoordinador.Checked) & "##" & CStr(mnuVerConfigurarMTU400.Checked) & "##" & CStr(mnuVerConfigurarER.Checked) & "##" & CStr(mnuVerEstadoER.Checked) & "##" _
                 & CStr(mnuVerResumenER.Checked) & "##" & CStr(mnuVerMMB02.Checked) & "##" & CStr(mnuVerEstadoMMB02.Checked) & "##" & CStr(mnuVerResumenMMB02.Checked) & "##" & CStr(mnuVerTelemando.Checked)
        SaveSetting("VelvirexTransceiver", "Config", "ListaTabs", mvarVerTabs)

    End Sub

    ''' <summary>
    ''' Works through late binding on sender, so the clicked item ends up as the only checked entry.
    ''' Its ToString, which is the item's text, is both the language passed to
    ''' Carga_Fichero_De_Lenguaje and the value saved as Leng.
    ''' </summary>
    Private Sub mnuIdiomas_Click(sender As Object, e As EventArgs)
        For Each mvarItem As ToolStripMenuItem In mnuIdiomas.DropDownItems
            mvarItem.CheckState = CheckState.Unchecked
        Next
        sender.CheckState = CheckState.Checked

        Call Carga_Fichero_De_Lenguaje(sender.ToString)

        SaveSetting("VelvirexTransceiver", "Config", "Leng", sender.ToString)
    End Sub

    ''' <summary>
    ''' Rebuilds the list from the ports the system reports now. Clearing it also drops the
    ''' selection, so btnConectar_Click will ask for a port again.
    ''' </summary>
    Private Sub btnRefrescarPuertosCom_Click(sender As Object, e As EventArgs) Handles btnRefrescarPuertosCom.Click
        JCBoxComs.Items.Clear()
        For Each mvarPort As String In My.Computer.Ports.SerialPortNames
            JCBoxComs.Items.Add(mvarPort)
        Next
    End Sub

    ''' <summary>
    ''' Acts as a toggle: the button's own text decides the action. It connects when the text equals
    ''' resource 132 and disconnects otherwise, and each path swaps the text so the next click does
    ''' the opposite.
    ''' </summary>
    Private Sub btnConectar_Click(sender As Object, e As EventArgs) Handles btnConectar.Click
        Try
            If btnConectar.Text = mvarCadenasRecursos(132) Then 'Conectar
                ' The radio buttons are read only when connecting; the disconnect path relies on
                ' the type stored here to know which link to close.
                If rbnConexionCOM.Checked = True Then mvarTipo_Conexion = TipoConexion.COM Else mvarTipo_Conexion = TipoConexion.TCPIP
                If mvarTipo_Conexion = TipoConexion.COM Then
                    ' Len of Nothing is 0, so this check catches both no selection and an empty
                    ' item.
                    If Len(JCBoxComs.SelectedItem) = 0 Then
                        MsgBox(mvarCadenasRecursos(1001), MsgBoxStyle.Information)
                        Exit Sub
                    End If
                    ComActivo.PortName = CStr(JCBoxComs.SelectedItem)
                    ComActivo.BaudRate = 38400
                    ' Open runs before any control is disabled. If it throws, the Catch shows the
                    ' message and the form stays in its disconnected state.
                    ComActivo.Open()
                    JCBoxComs.Enabled = False
                    rbnConexionCOM.Enabled = False
                    rbnConexionTCP.Enabled = False

                    Call HabilitarTabsFrmmain(True)
                    btnConectar.Text = mvarCadenasRecursos(623) 'Desconectar
                    PuertoConectado = True

                    Logear("", " -- Conexión abierta en puerto  " & JCBoxComs.SelectedItem, Color.Blue)
                End If

                If mvarTipo_Conexion = TipoConexion.TCPIP Then
                    ' The combo text is used, so an address typed in but not in the list is
                    ' accepted; port 0 is refused.
                    If cboxListaIPsFavoritas.Text = "" Or nudConexionPuerto.Value = 0 Then
                        MsgBox(mvarCadenasRecursos(1002), MsgBoxStyle.Information, "Error")
                        Exit Sub
                    End If

                    Dim mvarDir As String
                    ' When the chosen favourite holds "host:port", only the part before the last
                    ' ':' ahead of the first space (or in the whole text, with no space) is used;
                    ' "equipo:5000 - Casa" and "equipo:5000" both give "equipo". The port always
                    ' comes from nudConexionPuerto.
                    If InStr(CStr(cboxListaIPsFavoritas.SelectedItem), ":") = 0 Then
                        mvarDir = cboxListaIPsFavoritas.Text
                    Else
                        mvarDir = Mid(cboxListaIPsFavoritas.Text, 1, InStrRev(cboxListaIPsFavoritas.Text, ":", If(InStr(cboxListaIPsFavoritas.Text, " ") > 0, InStr(cboxListaIPsFavoritas.Text, " "), -1)) - 1)
                    End If
                    Dim mvarPuerto As Integer = nudConexionPuerto.Value
                    ' On failure the method leaves before saving settings or clearing tabs, and
                    ' the button keeps its connect text.
                    If ConectarTcp(mvarDir, mvarPuerto) Then
                        Call HabilitarTabsFrmmain(True)
                        btnConectar.Text = mvarCadenasRecursos(623) 'Desconectar

                        PuertoConectado = True
                        rbnConexionCOM.Enabled = False
                        rbnConexionTCP.Enabled = False

                        Logear("", "-- Conexión abierta con el host " & mvarDir & vbNewLine, Color.Blue)
                    Else
                        PuertoConectado = False
                        Exit Sub
                    End If

                End If
                'Actualizamos los datos del registro.
                GuardarConfiguracionRegistro()

                ' After either kind of connect, the two beacon register lists are cleared, and so
                ' is every tab except the six named here, so data from an earlier session is not
                ' shown.
                cmbEstadoRegistroBalizas.Items.Clear()
                cmbMMBEstadoRegistroBalizas.Items.Clear()
                For Each mvarTab As TabPage In TabControlPrincipal.TabPages
                    If mvarTab.Name <> "tabTelemando" And mvarTab.Name <> "TabFirmware" And mvarTab.Name <> "tabConfiguracion" And mvarTab.Name <> "TabInfoMensaje6" And mvarTab.Name <> "TabInfoMensaje8" And mvarTab.Name <> "TabInfoMensaje21" Then
                        Borrar_Formulario(mvarTab)
                    End If
                Next


            Else

                ' HabilitarTabsFrmmain(False) runs before tabConfiguracion is re-enabled, so the
                ' configuration tab stays usable for connecting again.
                PuertoConectado = False
                btnConectar.Text = mvarCadenasRecursos(132) 'Conectar
                JCBoxComs.Enabled = True
                Call HabilitarTabsFrmmain(False)
                tabConfiguracion.Enabled = True
                rbnConexionCOM.Enabled = True
                rbnConexionTCP.Enabled = True

                If mvarTipo_Conexion = TipoConexion.COM Then
                    ComActivo.Close()
                    Logear("", "Conexión cerrada en puerto COM", Color.Blue)

                End If

                If mvarTipo_Conexion = TipoConexion.TCPIP Then
                    DesconectarTcp()
                    Logear("", "Conexión cerrada con el host" & vbNewLine, Color.Blue)
                End If

            End If

        Catch ex As Exception

            ' Errors from either path, such as a port that cannot be opened, are reported with the
            ' 608 prefix.
            MsgBox("608 Error :" & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when the frame was handed to the link or was empty. Returns False when there is
    ''' no connection or when writing threw.
    ''' </summary>
    Public Function EnviarTrama(Trama As String) As Boolean
        Try
            If PuertoConectado Then

                ' An empty frame counts as sent, without touching the link, the log or the flags.
                If Trama.Length = 0 Then
                    Return True
                End If

                ' These three flags are cleared before every non-empty send.
                BalizaInexistente = False
                BalizaOcupada = False
                BalizaOcupada_MMB02 = False

                ' The checksum is appended before the transport is chosen, so both links and the
                ' log carry the same text.
                Trama = Trama + CheckSum(Trama) '(03-06-2020)
                If mvarTipo_Conexion = TipoConexion.COM Then
                    ' Serial frames go out as ASCII with CR LF added here, while the TCP path
                    ' passes the frame to EnviarDatosTcp without it.
                    Dim mvarBarrId As Byte() = System.Text.Encoding.ASCII.GetBytes(Trama + vbCrLf)
                    ComActivo.Write(mvarBarrId, 0, mvarBarrId.Length)
                End If
                If mvarTipo_Conexion = TipoConexion.TCPIP Then
                    EnviarDatosTcp(Trama) '(03-06-2020)

                End If
                Logear("", vbNewLine & "   >> OUT >>  :" & Trama, Color.Orange)
                Return True
            Else
                MsgBox(mvarCadenasRecursos(1003), MsgBoxStyle.Information, "Error")
                Return False
            End If
        Catch ex As Exception
            MsgBox("667 Error: " & Err.Description, MsgBoxStyle.Critical, "Error")
            Return False
        End Try
    End Function

    Private Sub ComActivo_DataReceived(sender As Object, e As IO.Ports.SerialDataReceivedEventArgs) Handles ComActivo.DataReceived
        Dim mvarDatosProceso() As Byte
        Dim mvarBytesSize As Integer
        Dim mvarMsg As String

        ' Only the bytes already buffered are read; a frame split across several events is joined
        ' again by the static buffer in AnalizarDatosDeEntradaCOMoTCP.
        mvarBytesSize = ComActivo.BytesToRead
        If mvarBytesSize = 0 Then Exit Sub

        ' ReDim takes an upper bound, so this allocates mvarBytesSize + 1 bytes while only
        ' mvarBytesSize are read into it.
        ReDim mvarDatosProceso(mvarBytesSize)
        ComActivo.Read(mvarDatosProceso, 0, mvarBytesSize)
        ' Trims the spare last slot: with 5 bytes waiting, an array of 6 is made, 5 are read, and
        ' it is cut back to exactly 5, so no trailing zero byte gets decoded.
        ReDim Preserve mvarDatosProceso(mvarDatosProceso.Length - 2)

        mvarMsg = System.Text.Encoding.ASCII.GetString(mvarDatosProceso)
        AnalizarDatosDeEntradaCOMoTCP(mvarMsg)

    End Sub

    ''' <summary>
    ''' Every caller feeds the same Static buffer, which is kept between calls, so partial input
    ''' waits until its end arrives. Each call extracts at most one frame, raises DatosRecibidos,
    ''' then calls itself with "" to look for the next; n complete frames lead to n nested calls.
    ''' </summary>
    Public Sub AnalizarDatosDeEntradaCOMoTCP(datos As String)

        Static BufferDeEntrada As String = ""

        Try
            BufferDeEntrada = BufferDeEntrada & datos

            If chkModoVerbose.CheckState = CheckState.Checked Then Logear("Recibo <<<<:", datos, Color.RosyBrown)

            Dim mvarPosInit As Integer = 0
            Dim mvarPosFin As Integer = 0

            Dim mvarPosCMGR As Integer = 0
            Dim mvarPosSaltoLinea1 As Integer = 0
            Dim mvarPosSaltoLinea2 As Integer = 0

            ' InStr is 1-based and returns 0 when nothing is found. With no "+CMGR=", the
            ' line-feed searches start at 1 and scan the whole buffer, but the second branch still
            ' requires mvarPosCMGR > 0.
            mvarPosInit = InStr(BufferDeEntrada, "$") 'principioTrama 
            mvarPosCMGR = InStr(BufferDeEntrada, "+CMGR=") 'Principio Ethernet
            mvarPosFin = InStr(BufferDeEntrada, "*") 'Final trama "*" -> dos caracteres de hash.
            mvarPosSaltoLinea1 = InStr(mvarPosCMGR + 1, BufferDeEntrada, vbLf)  'Primer saltoL
            mvarPosSaltoLinea2 = InStr(mvarPosSaltoLinea1 + 1, BufferDeEntrada, vbLf)  'Segundo saltoL

            Dim mvarLengthBuff As Integer = BufferDeEntrada.Length

            ' A '$' frame wins over a status block when both are present. It is taken only once at
            ' least one character follows the two checksum characters after '*'. For example,
            ' "$AB*12" (length 6, '*' at 4) waits, since 6 is not above 6; with a CR added the
            ' length is 7, and the 6-character "$AB*12" is extracted, leaving the CR.
            If (mvarPosFin > 0) And (mvarPosInit > 0) And mvarLengthBuff > mvarPosFin + 2 Then '(03-06-2020)

                'Procesamiento directo de mensaje NMEA o trama  '---------------------------------------------------------------------------
                Dim ProcesoNEMA As String = Mid(BufferDeEntrada, mvarPosInit, mvarPosFin - mvarPosInit + 3)
                ' Everything before '$' is dropped along with the frame, because the rest starts
                ' right after the checksum.
                BufferDeEntrada = Mid(BufferDeEntrada, mvarPosFin + 3)

                If chkModoVerbose.CheckState = CheckState.Checked Then
                    Logear("", vbCrLf & " -->>>>>> Proceso NMEA >>>>>>>>>>:" & ProcesoNEMA, Color.RosyBrown)
                    Logear("", vbCrLf & " ---| Pendiente |---: " & BufferDeEntrada, Color.Gray)
                End If

                ' Handlers run synchronously here, before the recursive call looks for the next
                ' frame.
                RaiseEvent DatosRecibidos(ProcesoNEMA)
                AnalizarDatosDeEntradaCOMoTCP("")

            ElseIf (mvarPosCMGR > 0) And (mvarPosSaltoLinea1 > 0) And (mvarPosSaltoLinea2 > 0) And (mvarPosSaltoLinea1 < mvarPosSaltoLinea2) Then
                'Procesamiento mensaje de estado del equipo Ethernet.(03-06-2020)
                'NEW@2
                'RESP : 340@10 
                'COM : 45
                'DES : 1
                'OK#249 
                'OK*55

                Dim ProcesoNEMA As String = Mid(BufferDeEntrada, mvarPosSaltoLinea1, mvarPosSaltoLinea2 - mvarPosSaltoLinea1)
                ' The block starts at the first line feed itself and stops just before the second.
                ' The text up to the first feed, "+CMGR=" included, is dropped, and the second
                ' feed stays at the head of the buffer. For example, "+CMGR=1", LF, "NEW@2", LF
                ' yields LF plus "NEW@2" and leaves a lone LF.
                BufferDeEntrada = Mid(BufferDeEntrada, mvarPosSaltoLinea2)

                If chkModoVerbose.CheckState = CheckState.Checked Then
                    Logear("----->>>>>> Proceso Estado ETHERNET:" & ProcesoNEMA, "", Color.Violet)
                    Logear(" ---| Pendiente |---: " & BufferDeEntrada, "", Color.Gray)
                End If

                Dim mvarNemeaEthernet As String = ReconvertirTramaEthernetaNemea(ProcesoNEMA)

                ' The converted text is raised only when ReconvertirTramaEthernetaNemea returns
                ' something and status processing is ticked; otherwise the block is consumed
                ' silently.
                If mvarNemeaEthernet <> "" And chkProcesarTramasEstadoEthernet.CheckState = CheckState.Checked Then
                    RaiseEvent DatosRecibidos(mvarNemeaEthernet)
                End If

                AnalizarDatosDeEntradaCOMoTCP("")
            ElseIf mvarPosInit = 0 And mvarPosCMGR = 0 Then
                ' Input with neither a '$' nor "+CMGR=" can never complete a frame, so it is
                ' discarded. When a start marker is present but its end has not arrived, the
                ' buffer is kept for the next call.
                BufferDeEntrada = ""
            End If

        Catch ex As Exception
            ' Any exception during parsing or inside an event handler empties the buffer, and any
            ' partial frame is lost with it.
            BufferDeEntrada = ""

        End Try

    End Sub

End Class
