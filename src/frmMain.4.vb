' Declares Labels, TextBoxes, PictureBoxes, Buttons, a ComboBox, GroupBoxes, a TabPage and
' RadioButtons as Friend WithEvents fields, so any code in the same assembly can reach them and
' methods can subscribe to their events through Handles clauses.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Código generado por el Diseñador de Windows Forms "

    ''' <summary>
    ''' Each field holds Nothing until a control is assigned; because of WithEvents, assigning a new
    ''' control unhooks Handles-bound methods from the old instance and hooks them to the new one.
    ''' </summary>
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents txtMMBEntradaAnalogica1 As System.Windows.Forms.TextBox
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents txtMMBEstadoCorrienteSensor As System.Windows.Forms.TextBox
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents txtMMBEstadoTension As System.Windows.Forms.TextBox
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents txtMMBEstadoDistancia As System.Windows.Forms.TextBox
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents txtMMBEstadoQGPS As System.Windows.Forms.TextBox
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents txtMMBEstadoNumSatelites As System.Windows.Forms.TextBox
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents txtMMBEstadoLatitud As System.Windows.Forms.TextBox
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents txtMMBEstadoFecha As System.Windows.Forms.TextBox
    Friend WithEvents Label214 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets a method bind to events such as SelectedIndexChanged with a Handles clause
    ''' instead of calling AddHandler by hand.
    ''' </summary>
    Friend WithEvents cmbMMBEstadoRegistroBalizas As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A Click handler can attach to each of these buttons through a Handles clause naming the
    ''' field.
    ''' </summary>
    Friend WithEvents btnmmbEstadoInterrogacion As System.Windows.Forms.Button
    Friend WithEvents txtMMBEstadoNombre As System.Windows.Forms.TextBox
    Friend WithEvents btnMMBEstadoBalizaAnt As System.Windows.Forms.Button
    Friend WithEvents btnMMBEstadoBalizaSig As System.Windows.Forms.Button
    Friend WithEvents txtMMBEstadoNumero As System.Windows.Forms.TextBox
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents picMMBEstado3 As System.Windows.Forms.PictureBox
    Friend WithEvents picMMBEstado2 As System.Windows.Forms.PictureBox
    Friend WithEvents picMMBEstado1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblmmbEstado3 As System.Windows.Forms.Label
    Friend WithEvents lblmmbEstado2 As System.Windows.Forms.Label
    Friend WithEvents lblmmbEstado1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The alarm pictures and labels are separate numbered fields, not an array, and are declared
    ''' out of numeric order, so each must be named individually; renaming one breaks compilation of
    ''' any Handles clause or reference that uses the old name.
    ''' </summary>
    Friend WithEvents picMMBAlarma22 As System.Windows.Forms.PictureBox
    Friend WithEvents lblMMBAlarma23 As System.Windows.Forms.Label
    Friend WithEvents picMMBAlarma21 As System.Windows.Forms.PictureBox
    Friend WithEvents picMMBAlarma20 As System.Windows.Forms.PictureBox
    Friend WithEvents picMMBAlarma19 As System.Windows.Forms.PictureBox
    Friend WithEvents lblMMBAlarma22 As System.Windows.Forms.Label
    Friend WithEvents lblMMBAlarma21 As System.Windows.Forms.Label
    Friend WithEvents lblMMBAlarma20 As System.Windows.Forms.Label
    Friend WithEvents picMMBAlarma18 As System.Windows.Forms.PictureBox
    Friend WithEvents picMMBAlarma17 As System.Windows.Forms.PictureBox
    Friend WithEvents picMMBAlarma16 As System.Windows.Forms.PictureBox
    Friend WithEvents picMMBAlarma15 As System.Windows.Forms.PictureBox
    Friend WithEvents picMMBAlarma14 As System.Windows.Forms.PictureBox
    Friend WithEvents picMMBAlarma13 As System.Windows.Forms.PictureBox
    Friend WithEvents lblMMBAlarma19 As System.Windows.Forms.Label
    Friend WithEvents lblMMBAlarma18 As System.Windows.Forms.Label
    Friend WithEvents lblMMBAlarma17 As System.Windows.Forms.Label
    Friend WithEvents lblMMBAlarma16 As System.Windows.Forms.Label
    Friend WithEvents lblMMBAlarma15 As System.Windows.Forms.Label
    Friend WithEvents lblMMBAlarma14 As System.Windows.Forms.Label
    ''' <summary>
    ''' Status entries 4 and 5 are declared apart from 1 to 3, but declaration order has no effect
    ''' on layout or behavior, which depends only on how each control is configured and added to a
    ''' container.
    ''' </summary>
    Friend WithEvents picMMBEstado5 As System.Windows.Forms.PictureBox
    Friend WithEvents lblmmbEstado5 As System.Windows.Forms.Label
    Friend WithEvents picMMBEstado4 As System.Windows.Forms.PictureBox
    Friend WithEvents lblmmbEstado4 As System.Windows.Forms.Label
    Friend WithEvents lblMMBAlarma7 As System.Windows.Forms.Label
    Friend WithEvents picMMBAlarma23 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A TabPage displays its child controls only while it is the selected page of its TabControl.
    ''' </summary>
    Friend WithEvents tabTelemando As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnTelemandoEnviar_MTU300 As System.Windows.Forms.Button
    Friend WithEvents txtTelemandoNumero As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtTelemandoNombre As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' RadioButtons with AutoCheck on uncheck each other only when they share the same parent
    ''' container, so these two act as one choice only if they sit together.
    ''' </summary>
    Friend WithEvents jrbTelemandoSinNotificacion As System.Windows.Forms.RadioButton
    Friend WithEvents jrbTelemandoAutodeteccion As System.Windows.Forms.RadioButton
#End Region

End Class
