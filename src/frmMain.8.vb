' Prepares the main window when it starts up. It fits the window to the primary screen and hides
' some tabs. It fills several grids with fixed row labels and placeholder values. Then it restores
' connection, timeout and tab-visibility choices saved in the registry under the "Config" section.
' InicializarFormulario is the entry point and calls the three grid builders in this file, plus
' two others, before reading any saved settings. Grid setup and settings restore use the grids'
' and controls' designer-created columns and items, and expect to run once, because rows are
' appended and never cleared.
Imports System.ComponentModel
Imports System.Threading

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These two radio buttons choose TCP or serial transport. InicializarFormulario checks one of
    ''' them from the saved "TipoConex" value.
    ''' </summary>
    Friend WithEvents rbnConexionTCP As System.Windows.Forms.RadioButton
    Friend WithEvents rbnConexionCOM As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Initialization runs inside one Try with an empty Catch. The first exception silently stops
    ''' every later step, so the order below decides what still happens on a failure.
    ''' </summary>
    Private Sub InicializarFormulario()
        Try
            ' The version string feeds the label, giving for example "Transceiver v1.0.0".
            mvarVersion = "1.0.0"
            lblVersion.Text = "Transceiver v" + mvarVersion

            'Verificar si la resolución es pequeña...
            Dim regleta As Size = SystemInformation.PrimaryMonitorSize
            Dim AltoDePantalla = regleta.Height
            Dim AnchoDePantalla = regleta.Width

            ' The 50-pixel margin is compared against 802. On a 768-pixel-high screen, 768 - 50 =
            ' 718 < 802, so Height becomes 718 and Width grows by 15.
            If AltoDePantalla - 50 < 802 Then
                Me.Height = AltoDePantalla - 50
                Me.Width = Me.Width + 15
            End If

            ' This check is independent of the height check. On a 1000-pixel-wide screen the
            ' window is set to exactly 1000, overriding the +15 added above.
            If AnchoDePantalla < 1010 Then
                Me.Width = AnchoDePantalla
            End If

            ' Clearing Parent detaches the firmware page from its tab control, so it does not
            ' appear at all.
            TabFirmware.Parent = Nothing
            ' The coordinator page is looked up by its key name in TabPages.
            TabControlPrincipal.TabPages("tabCoordinador").Hide()

            ' The grids are built before any settings are read. Inicializar_dgvEstadoMensajesAIS
            ' reads mvarCadenasRecursos, so that array must already be filled when this method
            ' runs.
            Inicializar_dgvEstado()
            Inicializar_dgvMMBEstado()
            ModComun.Borrar_Formulario(tabEstadoMMB02)
            ' Setting SelectedIndex to 0 requires the combo box to already hold at least one
            ' designer item; otherwise it throws and the Catch ends initialization here.
            cmbmmbTelemandoDestino.SelectedIndex = 0
            Inicializar_dgvEstadoMensajesAIS()
            Inicializar_dgvMapaMemoriaRadio()

            tabConfiguracion.Enabled = True
            Dim ListaIPsFavoritas As String
            'Obtener las direcciones IP favoritas.
            ListaIPsFavoritas = ""
            ' Favourite addresses are stored as one string joined with "##".
            ListaIPsFavoritas = GetSetting("VelvirexTransceiver", "Config", "ListaIP", "")
            Dim arrIP = Split(ListaIPsFavoritas, "##")

            For n = 0 To arrIP.Length - 1
                ' Pieces of two characters or fewer are skipped. This drops the empty piece left
                ' by an empty setting or a trailing separator: "A1##B2##" splits into "A1", "B2"
                ' and "", and only the first two are added.
                If arrIP(n).Length > 2 Then
                    cboxListaIPsFavoritas.Items.Add(arrIP(n))
                End If
            Next n

            ' The stored string is converted implicitly to an Integer index. The default "-1"
            ' leaves the port list with no selection.
            JCBoxComs.SelectedIndex = GetSetting("VelvirexTransceiver", "Config", "Com", "-1")
            Me.nudConexionPuerto.Value = CInt(GetSetting("VelvirexTransceiver", "Config", "PuertoTCP", "0"))
            cboxListaIPsFavoritas.Text = GetSetting("VelvirexTransceiver", "Config", "DirTCP", "")

            ' Only the exact values "TCPIP" and "COM" check a button. Any other value leaves both
            ' radio buttons in their designer state.
            If GetSetting("VelvirexTransceiver", "Config", "TipoConex", "") = "TCPIP" Then
                rbnConexionTCP.Checked = True
            End If
            If GetSetting("VelvirexTransceiver", "Config", "TipoConex", "") = "COM" Then
                rbnConexionCOM.Checked = True
            End If
            ' These stored strings convert implicitly to Decimal. A value outside a control's
            ' Minimum–Maximum range throws, and the Catch then skips the rest of the restore.
            Me.nudTimeOutCable.Value = GetSetting("VelvirexTransceiver", "Config", "Timeout", "15000")
            Me.nudtimeOutRadio.Value = GetSetting("VelvirexTransceiver", "Config", "TimeoutRadio", "30000")
            Me.nudMaxReintentos.Value = GetSetting("VelvirexTransceiver", "Config", "Reintentos", "2")

            ' The favourites variable is reused here to hold a Boolean text. Both "false" and
            ' "True" convert implicitly when assigned to Checked.
            ListaIPsFavoritas = GetSetting("VelvirexTransceiver", "Config", "ProcesarEthernet", "false")
            Me.chkProcesarTramasEstadoEthernet.Checked = ListaIPsFavoritas

            'Ver o no las tabs
            Dim ListaTabs As String = ""
            ' The tab list holds nine "##"-separated flags, in the menu order handled below. An
            ' empty setting splits into a single element, so reading arrTab(1) raises an exception
            ' that the outer Catch absorbs.
            ListaTabs = GetSetting("VelvirexTransceiver", "Config", "ListaTabs", "")
            Dim arrTab = Split(ListaTabs, "##")
            ' Only the literal "False" acts. It unchecks the menu item and invokes that item's
            ' Click handler directly, with Nothing as sender and arguments, so each handler must
            ' work without them. Any other text, such as "True", leaves the item and its tab as
            ' designed.
            If arrTab(0) = "False" Then
                mnuVerCoordinador.Checked = arrTab(0)
                mnuVerCoordinador_Click(Nothing, Nothing)
            End If
            If arrTab(1) = "False" Then
                mnuVerConfigurarMTU400.Checked = arrTab(1)
                mnuVerConfigurarMTU400_Click(Nothing, Nothing)
            End If
            If arrTab(2) = "False" Then
                mnuVerConfigurarER.Checked = arrTab(2)
                mnuVerConfigurarER_Click(Nothing, Nothing)
            End If
            If arrTab(3) = "False" Then
                mnuVerEstadoER.Checked = arrTab(3)
                mnuVerEstadoER_Click(Nothing, Nothing)
            End If
            If arrTab(4) = "False" Then
                mnuVerResumenER.Checked = arrTab(4)
                mnuVerResumenER_Click(Nothing, Nothing)
            End If
            If arrTab(5) = "False" Then
                mnuVerMMB02.Checked = arrTab(5)
                mnuVerMMB02_Click(Nothing, Nothing)
            End If
            If arrTab(6) = "False" Then
                mnuVerEstadoMMB02.Checked = arrTab(6)
                mnuVerEstadoMMB02_Click(Nothing, Nothing)
            End If
            If arrTab(7) = "False" Then
                mnuVerResumenMMB02.Checked = arrTab(7)
                mnuVerResumenMMB02_Click(Nothing, Nothing)
            End If
            If arrTab(8) = "False" Then
                mnuVerTelemando.Checked = arrTab(8)
                mnuVerTelemando_Click(Nothing, Nothing)
            End If

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Fills four 17-column grids. Each row is a four-hex-digit base label followed by sixteen
    ''' cells preset to "255", so one row covers sixteen consecutive positions. Labels step by 10
    ''' hex: the memory grids get 1F00–1F70 (8 rows) and the calibration grids get 1F80–1FE0 (7
    ''' rows). Each coordinator grid repeats the labels of its counterpart. Rows are appended, so a
    ''' second call would duplicate them.
    ''' </summary>
    Private Sub Inicializar_dgvMapaMemoriaRadio()

        Try

            ' Rows.Add with these values needs the grid to have at least 17 columns defined. Extra
            ' values throw, and the empty Catch then leaves the remaining grids unfilled.
            dgvMemoriaRadio.Rows.Add("1F00", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvMemoriaRadio.Rows.Add("1F10", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvMemoriaRadio.Rows.Add("1F20", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvMemoriaRadio.Rows.Add("1F30", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvMemoriaRadio.Rows.Add("1F40", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvMemoriaRadio.Rows.Add("1F50", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvMemoriaRadio.Rows.Add("1F60", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvMemoriaRadio.Rows.Add("1F70", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")

            dgvCalibracionRadio.Rows.Add("1F80", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvCalibracionRadio.Rows.Add("1F90", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvCalibracionRadio.Rows.Add("1FA0", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvCalibracionRadio.Rows.Add("1FB0", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvCalibracionRadio.Rows.Add("1FC0", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvCalibracionRadio.Rows.Add("1FD0", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvCalibracionRadio.Rows.Add("1FE0", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")

            dgvMemoriaRadioCoordinador.Rows.Add("1F00", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvMemoriaRadioCoordinador.Rows.Add("1F10", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvMemoriaRadioCoordinador.Rows.Add("1F20", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvMemoriaRadioCoordinador.Rows.Add("1F30", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvMemoriaRadioCoordinador.Rows.Add("1F40", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvMemoriaRadioCoordinador.Rows.Add("1F50", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvMemoriaRadioCoordinador.Rows.Add("1F60", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvMemoriaRadioCoordinador.Rows.Add("1F70", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")

            dgvCalibracionRadioCoordinador.Rows.Add("1F80", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvCalibracionRadioCoordinador.Rows.Add("1F90", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvCalibracionRadioCoordinador.Rows.Add("1FA0", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvCalibracionRadioCoordinador.Rows.Add("1FB0", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvCalibracionRadioCoordinador.Rows.Add("1FC0", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvCalibracionRadioCoordinador.Rows.Add("1FD0", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")
            dgvCalibracionRadioCoordinador.Rows.Add("1FE0", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255", "255")

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Pre-creates fixed label rows in three grids. Values are addressed as grid(column, row), so
    ''' column 0 receives each row's caption and the other columns stay free for values filled in
    ''' elsewhere. The grids get 18, 39 and 6 rows.
    ''' </summary>
    Private Sub Inicializar_dgvEstadoMensajesAIS()

        Try
            For n = 0 To 17
                ' Insert(n) with ascending n adds one empty row at each index. After the loop,
                ' rows 0–17 exist for the indexer calls that follow.
                dgvmmbEstadoMensaje6.Rows.Insert(n)
            Next

            dgvmmbEstadoMensaje6(0, 0).Value = "DAC"
            dgvmmbEstadoMensaje6(0, 1).Value = "FI"
            ' Captions come from consecutive resource indices 608–622, interleaved with the
            ' literal captions at rows 0, 1 and 5. Renumbering either list shifts which caption
            ' lands on which row.
            dgvmmbEstadoMensaje6(0, 2).Value = mvarCadenasRecursos(608)
            dgvmmbEstadoMensaje6(0, 3).Value = mvarCadenasRecursos(609)
            dgvmmbEstadoMensaje6(0, 4).Value = mvarCadenasRecursos(610)
            dgvmmbEstadoMensaje6(0, 5).Value = "Status 0 (Mensaje 21)"
            dgvmmbEstadoMensaje6(0, 6).Value = mvarCadenasRecursos(611)
            dgvmmbEstadoMensaje6(0, 7).Value = mvarCadenasRecursos(612)
            dgvmmbEstadoMensaje6(0, 8).Value = mvarCadenasRecursos(613)
            dgvmmbEstadoMensaje6(0, 9).Value = mvarCadenasRecursos(614)
            dgvmmbEstadoMensaje6(0, 10).Value = mvarCadenasRecursos(615)
            dgvmmbEstadoMensaje6(0, 11).Value = mvarCadenasRecursos(616)
            dgvmmbEstadoMensaje6(0, 12).Value = mvarCadenasRecursos(617)
            dgvmmbEstadoMensaje6(0, 13).Value = mvarCadenasRecursos(618)
            dgvmmbEstadoMensaje6(0, 14).Value = mvarCadenasRecursos(619)
            dgvmmbEstadoMensaje6(0, 15).Value = mvarCadenasRecursos(620)
            dgvmmbEstadoMensaje6(0, 16).Value = mvarCadenasRecursos(621)
            dgvmmbEstadoMensaje6(0, 17).Value = mvarCadenasRecursos(622)

            For n = 0 To 38
                ' This loop creates rows 0–38, one for each fixed English caption assigned below.
                ' Adding a caption means extending both the loop bound and the assignments.
                dgvmmbEstadoMensaje8.Rows.Insert(n)
            Next
            dgvmmbEstadoMensaje8(0, 0).Value = "DAC"
            dgvmmbEstadoMensaje8(0, 1).Value = "FI"
            dgvmmbEstadoMensaje8(0, 2).Value = "Longitude"
            dgvmmbEstadoMensaje8(0, 3).Value = "Latitude"
            dgvmmbEstadoMensaje8(0, 4).Value = "Position cccuracy"
            dgvmmbEstadoMensaje8(0, 5).Value = "UTC day"
            dgvmmbEstadoMensaje8(0, 6).Value = "UTC hour"
            dgvmmbEstadoMensaje8(0, 7).Value = "UTC minute"
            dgvmmbEstadoMensaje8(0, 8).Value = "Average wind speed"
            dgvmmbEstadoMensaje8(0, 9).Value = "Wind gust"
            dgvmmbEstadoMensaje8(0, 10).Value = "Wind direction"
            dgvmmbEstadoMensaje8(0, 11).Value = "Wind gust direction"
            dgvmmbEstadoMensaje8(0, 12).Value = "Air temperature"
            dgvmmbEstadoMensaje8(0, 13).Value = "Relative humidity"
            dgvmmbEstadoMensaje8(0, 14).Value = "Dew point"
            dgvmmbEstadoMensaje8(0, 15).Value = "Air pressure"
            dgvmmbEstadoMensaje8(0, 16).Value = "Air pressure tendency"
            dgvmmbEstadoMensaje8(0, 17).Value = "Horizontal visibility"
            dgvmmbEstadoMensaje8(0, 18).Value = "Water level"
            dgvmmbEstadoMensaje8(0, 19).Value = "Water level trend"
            dgvmmbEstadoMensaje8(0, 20).Value = "Surface current speed"
            dgvmmbEstadoMensaje8(0, 21).Value = "Surface current direction"
            dgvmmbEstadoMensaje8(0, 22).Value = "Current 2 speed"
            dgvmmbEstadoMensaje8(0, 23).Value = "Current 2 direction"
            dgvmmbEstadoMensaje8(0, 24).Value = "Current 2 measuring level"
            dgvmmbEstadoMensaje8(0, 25).Value = "Current 3 speed"
            dgvmmbEstadoMensaje8(0, 26).Value = "Current 3 direction"
            dgvmmbEstadoMensaje8(0, 27).Value = "Current 3 measuring level"
            dgvmmbEstadoMensaje8(0, 28).Value = "Significant wave heigh"
            dgvmmbEstadoMensaje8(0, 29).Value = "Wave period"
            dgvmmbEstadoMensaje8(0, 30).Value = "Wave direction"
            dgvmmbEstadoMensaje8(0, 31).Value = "Swell height"
            dgvmmbEstadoMensaje8(0, 32).Value = "Swell period"
            dgvmmbEstadoMensaje8(0, 33).Value = "Swell direction"
            dgvmmbEstadoMensaje8(0, 34).Value = "Sea state"
            dgvmmbEstadoMensaje8(0, 35).Value = "Water temperature"
            dgvmmbEstadoMensaje8(0, 36).Value = "Type precipitation"
            dgvmmbEstadoMensaje8(0, 37).Value = "Salinity"
            dgvmmbEstadoMensaje8(0, 38).Value = "Ice"

            For n = 0 To 5
                ' Six rows are created here, but no captions are written in this method.
                dgvmmbEstadoMensaje21.Rows.Insert(n)
            Next

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Sets fixed pixel widths for columns 0–29 of the status grid, then centres the header and
    ''' cell text of every column. The grid must define at least 30 columns; fewer raise an
    ''' out-of-range exception before any alignment is applied.
    ''' </summary>
    Private Sub Inicializar_dgvEstado()
        Try
            dgvEstado.Columns(0).Width = 20
            ' This second assignment replaces the 20 set just above, so column 0 ends 30 pixels
            ' wide.
            dgvEstado.Columns(0).Width = 30
            dgvEstado.Columns(1).Width = 120
            dgvEstado.Columns(2).Width = 50
            dgvEstado.Columns(3).Width = 120
            dgvEstado.Columns(4).Width = 100
            dgvEstado.Columns(5).Width = 180
            dgvEstado.Columns(6).Width = 60
            dgvEstado.Columns(7).Width = 50
            dgvEstado.Columns(8).Width = 60
            dgvEstado.Columns(9).Width = 70
            dgvEstado.Columns(10).Width = 70
            dgvEstado.Columns(11).Width = 110
            dgvEstado.Columns(12).Width = 115
            dgvEstado.Columns(13).Width = 50
            dgvEstado.Columns(14).Width = 80
            dgvEstado.Columns(15).Width = 55
            dgvEstado.Columns(16).Width = 110
            dgvEstado.Columns(17).Width = 110
            dgvEstado.Columns(18).Width = 110
            dgvEstado.Columns(19).Width = 150
            dgvEstado.Columns(20).Width = 120
            dgvEstado.Columns(21).Width = 110
            dgvEstado.Columns(22).Width = 110
            dgvEstado.Columns(23).Width = 120
            dgvEstado.Columns(24).Width = 120
            dgvEstado.Columns(25).Width = 120
            dgvEstado.Columns(26).Width = 125
            dgvEstado.Columns(27).Width = 110
            dgvEstado.Columns(28).Width = 110
            dgvEstado.Columns(29).Width = 110

            ' The loop runs over the actual column count rather than 30, so any columns beyond
            ' index 29 are centred too.
            For n = 0 To dgvEstado.Columns().Count - 1
                dgvEstado.Columns(n).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgvEstado.Columns(n).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            Next
        Catch ex As Exception
            ' Unlike the other initializers, this one reports failures. It shows resource string
            ' 1000 joined with the error text, then returns, leaving the widths set so far in
            ' place.
            MsgBox(mvarCadenasRecursos(1000) & ":" & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub


End Class
