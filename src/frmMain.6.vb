' Declares part of the frmMain form's WinForms controls, each as a Friend WithEvents field.
' Because of WithEvents, any part of the partial class can attach handlers with Handles clauses,
' and those handlers follow whichever instance is currently stored in the field. Every field is
' Nothing until assigned, so earlier access raises a NullReferenceException.
Imports System.Security.Permissions
Imports System.Security.Cryptography
Imports Microsoft.Win32
Imports System.Net.Sockets


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A DataGridViewTextBoxColumn shows and edits cell values as text, and it appears only after
    ''' being added to a grid's Columns collection.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnEscribirCalibracionRadioCalibracion As System.Windows.Forms.Button
    Friend WithEvents btnLeerCalibracionRadioCoordinador As System.Windows.Forms.Button
    ''' <summary>
    ''' Radio buttons exclude each other automatically only when they share the same parent
    ''' container; buttons in different panels can all be checked at once.
    ''' </summary>
    Friend WithEvents rbntrnsTelemandoBroadcastPresentacion As System.Windows.Forms.RadioButton
    Friend WithEvents rbntrnsTelemandoAnularModoConfiguracion As System.Windows.Forms.RadioButton
    Friend WithEvents rbntrnsTelemandoActivarModoConfiguracion As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' CheckedChanged fires on every change of Checked, including one made from code, so any
    ''' handler for these boxes also runs when the form sets them itself.
    ''' </summary>
    Friend WithEvents chkConexionDirectaTelemando As System.Windows.Forms.CheckBox
    Friend WithEvents rbntrnsTelemandoModoVerboseOFF As System.Windows.Forms.RadioButton
    Friend WithEvents rbntrnsTelemandoModoVerboseON As System.Windows.Forms.RadioButton
    Friend WithEvents btnExportarLogADoc As System.Windows.Forms.Button
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents chkModoHyperterminal As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncluirFechayHoraLog As System.Windows.Forms.CheckBox
    Friend WithEvents mnuIdiomas As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Setting Value outside the range from MinDate to MaxDate throws an
    ''' ArgumentOutOfRangeException, so values written here from elsewhere must fall within that
    ''' range.
    ''' </summary>
    Friend WithEvents dtpFechaHoraCoordinador As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnCambiarHoraCoordinador As System.Windows.Forms.Button
    Friend WithEvents pnlDebug As System.Windows.Forms.Panel
    Friend WithEvents chkAlmacenarEnFichero As System.Windows.Forms.CheckBox
    Friend WithEvents btnAnyadirIPFavorita As System.Windows.Forms.Button
    ''' <summary>
    ''' SelectedIndex is -1 and SelectedItem is Nothing while no entry is chosen, so readers must
    ''' handle an empty selection.
    ''' </summary>
    Friend WithEvents cboxListaIPsFavoritas As System.Windows.Forms.ComboBox
    Friend WithEvents btnEliminarIPFavorita As System.Windows.Forms.Button
    Friend WithEvents chkProcesarTramasEstadoEthernet As System.Windows.Forms.CheckBox
    Friend WithEvents lbltrnsIDRedRadicraft As System.Windows.Forms.Label
    Friend WithEvents txttrnsIDRedRadiocraft As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Disabling or hiding a panel also disables or hides every control placed inside it.
    ''' </summary>
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    ''' <summary>
    ''' These ComboBox fields are separate instances, so each has its own Items and selection, and
    ''' filling one leaves the others unchanged.
    ''' </summary>
    Friend WithEvents cmbTipoExterna3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTipoExterna4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTipoExterna1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTipoExterna2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblFrecuenciaRadiocraft As System.Windows.Forms.Label
    Friend WithEvents cmbFrecuenciaRadiocraft As System.Windows.Forms.ComboBox
    Friend WithEvents lbltrsFrecuenciaRadiocraft As System.Windows.Forms.Label
    Friend WithEvents cmbtrsFrecuenciaRadiocraft As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTipoSBD As System.Windows.Forms.ComboBox
    Friend WithEvents lblTipoSBD As System.Windows.Forms.Label
    ''' <summary>
    ''' Value is a Decimal limited to the range from Minimum to Maximum. Assigning a value outside
    ''' that range in code throws an ArgumentOutOfRangeException, while typed input is clamped to
    ''' the range.
    ''' </summary>
    Friend WithEvents nudmmbMaxsinNoticias As System.Windows.Forms.NumericUpDown
End Class
