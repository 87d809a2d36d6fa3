' Extends the main form with the controls of a status panel, a borderless custom title bar, and
' startup setup. Pressing the mouse on the title strip or logo hands the window to Windows' own
' move loop, and three buttons stand in for the system close, minimize and maximize buttons. On
' load the form lists the serial ports, builds a language menu from the lang folder, loads the
' saved language, and only then calls InicializarFormulario. Closing the form closes ComActivo and
' ends the process at once.
Option Strict On
Option Explicit On

Imports System.IO.Ports

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents JCBoxComs As System.Windows.Forms.ComboBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents txtMMB01Estado12QGPS As System.Windows.Forms.TextBox
    Friend WithEvents txtMMB01Estado12Vbat As System.Windows.Forms.TextBox
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents txtMMB01Estado12Distancia As System.Windows.Forms.TextBox
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents txtMMB01Estado12IDmodbus As System.Windows.Forms.TextBox
    Friend WithEvents txtMMB01Estado12Miembro As System.Windows.Forms.TextBox
    Friend WithEvents txtMMB01Estado12NumPareja As System.Windows.Forms.TextBox
    Friend WithEvents txtMMB01Estado12RitmoDestello As System.Windows.Forms.TextBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents pboxMMB01Estado12Comunicaciones As System.Windows.Forms.PictureBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents pboxMMB01Estado12ResultadoSBD As System.Windows.Forms.PictureBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents txtMMB01Estado12TipoSBD As System.Windows.Forms.TextBox
    Friend WithEvents txtMMB01Estado12Telemando As System.Windows.Forms.TextBox
    Friend WithEvents txtMMB01Estado12RSSIradio As System.Windows.Forms.TextBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents txtMMB01Estado12numEstacion As System.Windows.Forms.TextBox
    Friend WithEvents pboxMMB01Estado12Alarma7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents txtMMB01EstadoPeticionNumero As System.Windows.Forms.TextBox
    Friend WithEvents txtMMB01EstadoPeticionNombre As System.Windows.Forms.TextBox
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents lblMovimiento As System.Windows.Forms.Label
    Friend WithEvents picLogoTelsaRex As System.Windows.Forms.PictureBox
    Friend WithEvents btnCerrar2 As System.Windows.Forms.Button
    Friend WithEvents btnMinimizar2 As System.Windows.Forms.Button
    Friend WithEvents btnMaximizar2 As System.Windows.Forms.Button
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents btnMMB01EstadoVer As System.Windows.Forms.Button
    Friend WithEvents btnMMB01EstadoVerCoordinador As System.Windows.Forms.Button
    Friend WithEvents pnlTapa As System.Windows.Forms.Panel
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label

    ' Gestión del panel superior
    Private Declare Sub ReleaseCapture Lib "user32.DLL" ()
    ''' <summary>
    ''' Declared as a Sub, so the message result is discarded.
    ''' </summary>
    Private Declare Sub SendMessage Lib "user32.DLL" (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer)

    ''' <summary>
    ''' ReleaseCapture must come first because the pressed control holds the mouse capture; the
    ''' WM_SYSCOMMAND (&amp;H112) move command then lets Windows drag the whole form as if its
    ''' caption had been grabbed.
    ''' </summary>
    Private Sub lblTitulo_MouseDown(sender As Object, e As MouseEventArgs) Handles lblMovimiento.MouseDown, lblMovimiento.MouseDown, Panel32.MouseDown, picLogoTelsaRex.MouseDown
        ReleaseCapture()
        SendMessage(Me.Handle, &H112&, &HF012&, 0)
    End Sub

    Private Sub BtnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar2.Click
        ' Close raises FormClosing, whose End stops the process, so the Exit after it is normally
        ' not reached; if closing throws, for example from ComActivo.Close, the form is disposed
        ' and the application exits instead.
        Try
            Me.Close()
            Application.Exit()
        Catch ex As Exception
            Me.Dispose()
            Application.Exit()
        End Try
    End Sub

    Private Sub btnMinimizar_Click(sender As Object, e As EventArgs) Handles btnMinimizar2.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnMaximizar_Click(sender As Object, e As EventArgs) Handles btnMaximizar2.Click
        ' Any state other than Normal, including Maximized, restores the window to Normal, so
        ' repeated clicks alternate between the two sizes.
        If Me.WindowState = FormWindowState.Normal Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub

    Private Sub frmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The port is closed before End, because End stops the process immediately and no later
        ' cleanup runs.
        ComActivo.Close()
        End
    End Sub

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Listar puertos com del sistema
        For Each sp As String In My.Computer.Ports.SerialPortNames
            ' The list is a snapshot taken at load time; ports added or removed later do not
            ' appear.
            JCBoxComs.Items.Add(sp)
        Next

        'Lista los idiomas disponibles (carpeta de idiomas)
        Dim listaIdiomasDisponible As String()
        Dim idiomaCargado As String
        ' The language is read from the application's saved settings under section Config, key
        ' Leng, and falls back to Español when nothing has been saved yet.
        idiomaCargado = GetSetting("VelvirexTransceiver", "Config", "Leng", "Español")
        listaIdiomasDisponible = ExtraerNombresArchivos(My.Application.Info.DirectoryPath & "\lang\", "*.lng", False)
        If listaIdiomasDisponible IsNot Nothing Then
            'Listamos todos los idiomas existentes
            For nLeng As Integer = 0 To listaIdiomasDisponible.Length - 1
                ' Every language item shares mnuIdiomas_Click as its handler, which tells the
                ' items apart by their text.
                Dim idioma As New ToolStripMenuItem(listaIdiomasDisponible(nLeng), Nothing, AddressOf mnuIdiomas_Click)
                ' Only an item whose name exactly equals the saved setting is checked; if no file
                ' name matches, the menu shows no language as selected.
                If listaIdiomasDisponible(nLeng) = idiomaCargado Then
                    idioma.CheckState = CheckState.Checked
                End If
                mnuIdiomas.DropDownItems.Add(idioma)
            Next

            ' Carga de fichero de idioma
            If Not Carga_Fichero_De_Lenguaje(idiomaCargado) Then
                ' A missing or unreadable language file is fatal: after the message, End stops the
                ' application before the form is initialised.
                MsgBox("Error. Falta el fichero de idioma", MsgBoxStyle.Critical)
                End
            End If
        Else
            ' With no language folder, the menu stays empty and no language file is loaded, but
            ' the form still starts with its designer texts.
            MsgBox("No se encuentra la carpeta de idiomas, se aplicará la configuración por defecto", MsgBoxStyle.Critical, "Falta carpeta de recursos")
        End If

        'Inicializa los componentes de la pantalla principal
        InicializarFormulario()
    End Sub

End Class
