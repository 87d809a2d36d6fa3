' Declares the controls behind one portion of the main form's settings screen: position entry
' split over degree and minute fields, MTU200 parameters, tabbed output and input panels, Iridium
' file buttons and radio modem timing fields. Every member is a Friend WithEvents field, so other
' parts of frmMain can attach handlers through Handles clauses and read or write the values
' directly. Reassigning one of these fields moves its Handles bindings to the new control, so the
' controls are best created once and left in place. The file holds no logic; the values entered
' here are only validated or used wherever these fields are read.
Imports System.Management
Imports System.Drawing.Printing
Imports Transceiver.clsGPS
Imports Transceiver.clsMMB
Imports Transceiver.ClsMAS
Imports Transceiver.ClsMMBPI
Imports Transceiver.ClsMMBLMD
Imports Transceiver.ClsMTU200
Imports Transceiver.ClsMini


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    '******************************************************************************
    '*
    '*      Proyecto:	   SEGUIMIENTO DE FLOTAS - TRANSCEIVER
    '*      Compilador:	Microsoft Visual Basic 2012 (vs 11)
    '*      Lenguaje:	  VB.net
    '*      Fichero:	   Transceiver.vb
    '*      Versión:      0.9.9.0
    '*      Módulos:	  Módulo de login, 
    '*                    Módulo de configuración, 
    '*                    Módulo de configuración MTU200, 
    '*                    Módulo de entrada/salida multithread en puerto serie,
    '*                    Procesamiento de las tramas de recepción y envío
    '*                    Configuración dinámica de la aplicación 
    '*
    '*******************************************************************************

    Friend WithEvents lblmmbGradosLongitud As System.Windows.Forms.Label
    Friend WithEvents lblmmbGradosLatitud As System.Windows.Forms.Label
    ''' <summary>
    ''' The N_S and E_O combo boxes carry the hemisphere choice separately from the numeric fields,
    ''' which hold only the magnitude of degrees and minutes.
    ''' </summary>
    Friend WithEvents cmbmmbN_S_Teorica As System.Windows.Forms.ComboBox
    Friend WithEvents cmbmmbE_O_Teorica As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Longitude is split across three NumericUpDown controls, so any code that builds a coordinate
    ''' must read and combine all three values together with the hemisphere combo.
    ''' </summary>
    Friend WithEvents nudmmbMilesMinutosLongitud As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudmmbMinutosLongitud As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudmmbGradosLongitud As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblmmbGradosLongitudG As System.Windows.Forms.Label
    Friend WithEvents lblmmbGradosLatitudG As System.Windows.Forms.Label
    ''' <summary>
    ''' This is a plain TextBox, so the control does not restrict input to digits, and a frequency
    ''' value has to be parsed and range-checked wherever it is read.
    ''' </summary>
    Friend WithEvents txttrnsFrecInterrogacionMMB02 As System.Windows.Forms.TextBox
    Friend WithEvents lbltrnsFrecInterrogacionMMB02 As System.Windows.Forms.Label
    Friend WithEvents GroupBox53 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The MTU200 timeout, reset, password and message-limit fields are plain text boxes, and their
    ''' units are given only by the separate label controls declared below.
    ''' </summary>
    Friend WithEvents txtTimeoutMTU200 As System.Windows.Forms.TextBox
    Friend WithEvents txtResetSinRegMTU200 As System.Windows.Forms.TextBox
    Friend WithEvents txtPasswordMTU200 As System.Windows.Forms.TextBox
    Friend WithEvents lblPasswordMTU200 As System.Windows.Forms.Label
    Friend WithEvents txtMaxMensajesMTU200 As System.Windows.Forms.TextBox
    Friend WithEvents lblMaxMensajesMTU200 As System.Windows.Forms.Label
    Friend WithEvents lblTimeoutMTU200 As System.Windows.Forms.Label
    Friend WithEvents lblResetSinRegMTU200 As System.Windows.Forms.Label
    Friend WithEvents txtResetMTU200 As System.Windows.Forms.TextBox
    Friend WithEvents lblResetMTU200 As System.Windows.Forms.Label
    ''' <summary>
    ''' The three tab pages that follow separate the outputs from one another, so each output's
    ''' radio buttons and time field sit on their own page.
    ''' </summary>
    Friend WithEvents TabSalidaIridium As System.Windows.Forms.TabControl
    Friend WithEvents TabPage33 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage34 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage35 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' WinForms radio buttons are mutually exclusive only within the same parent container, so each
    ''' Abierto/Cerrado pair must share one container to keep a single state per output.
    ''' </summary>
    Friend WithEvents rbnAbiertoMTU200Salida3 As System.Windows.Forms.RadioButton
    Friend WithEvents lblMTU200TmpSalida3 As System.Windows.Forms.Label
    Friend WithEvents lblMTU200TmpSalida3seg As System.Windows.Forms.Label
    Friend WithEvents lblMTU200TmpSalida1seg As System.Windows.Forms.Label
    Friend WithEvents lblMTU200TmpSalida1 As System.Windows.Forms.Label
    Friend WithEvents rbnCerradoMTU200Salida1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnAbiertoMTU200Salida1 As System.Windows.Forms.RadioButton
    Friend WithEvents lblMTU200TmpSalida2seg As System.Windows.Forms.Label
    Friend WithEvents lblMTU200TmpSalida2 As System.Windows.Forms.Label
    Friend WithEvents rbnCerradoMTU200Salida2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnAbiertoMTU200Salida2 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' These ms and min labels only show units; nothing in the label converts or checks the value
    ''' in the matching text box.
    ''' </summary>
    Friend WithEvents lblResetMTU200ms As System.Windows.Forms.Label
    Friend WithEvents lblTimeoutMTU200min As System.Windows.Forms.Label
    Friend WithEvents lblResetSinRegMTU200min As System.Windows.Forms.Label
    ''' <summary>
    ''' The four pages of this tab control go with the four external input group boxes declared just
    ''' after it.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage36 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage37 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage38 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage39 As System.Windows.Forms.TabPage
    Friend WithEvents gboxEntradaExterna4 As System.Windows.Forms.GroupBox
    Friend WithEvents gboxEntradaExterna1 As System.Windows.Forms.GroupBox
    Friend WithEvents gboxEntradaExterna3 As System.Windows.Forms.GroupBox
    Friend WithEvents gboxEntradaExterna2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox54 As System.Windows.Forms.GroupBox
    Friend WithEvents gboxSalidaExterna1 As System.Windows.Forms.GroupBox
    Friend WithEvents gboxSalidaExterna2 As System.Windows.Forms.GroupBox
    Friend WithEvents gboxSalidaExterna3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A MaskedTextBox limits typed characters to its mask, unlike the plain TextBox fields above.
    ''' Its Text can still contain mask placeholders when the input is incomplete.
    ''' </summary>
    Friend WithEvents txtMTU200TmpSalida1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtMTU200TmpSalida2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtMTU200TmpSalida3 As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' Because these buttons are WithEvents fields, their Click handlers are bound through Handles
    ''' clauses elsewhere in frmMain.
    ''' </summary>
    Friend WithEvents btnEscribirFicheroIridium As System.Windows.Forms.Button
    Friend WithEvents btnLeerFicheroIridium As System.Windows.Forms.Button
    ''' <summary>
    ''' The radio modem desynchronisation time and percentage are free-text fields. The min labels
    ''' further down show their units and do not check them.
    ''' </summary>
    Friend WithEvents txtTmpRadioModemActivoDesincronización As System.Windows.Forms.TextBox
    Friend WithEvents txtPorcentajeRadioModenActivoDesincr As System.Windows.Forms.TextBox
    Friend WithEvents lblTmpRadioModemActivoDesincronización As System.Windows.Forms.Label
    Friend WithEvents lblTmpRadioModemActivoDesincronizaciónMin As System.Windows.Forms.Label
    Friend WithEvents lblPorcentajeRadioModenActivoDesincrMin As System.Windows.Forms.Label
    Friend WithEvents txtTipoDispositivo As System.Windows.Forms.TextBox
    Friend WithEvents lbltrnsFrecuenciaSincronizacionRModem As System.Windows.Forms.Label
    Friend WithEvents lbltransReintentosMensajesRModem As System.Windows.Forms.Label

End Class
