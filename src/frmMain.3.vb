' Declares part of the frmMain form's control fields: picture boxes, buttons, tab pages, labels,
' group boxes, check boxes, combo boxes, numeric up-downs and text boxes. Each is a Friend
' WithEvents field, so code anywhere in the assembly can reach it, and any handler declared with a
' Handles clause on it is attached to whatever control the field currently holds. The fields start
' as Nothing and are only usable once the controls are created and assigned. Assigning a new
' control to a field moves its Handles-based handlers to the new instance.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents pboxEstadoSalida1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The numbered pboxEstado fields are declared out of numeric order, which has no effect on
    ''' on-screen layout or tab order.
    ''' </summary>
    Friend WithEvents pboxEstado11 As System.Windows.Forms.PictureBox
    Friend WithEvents pboxEstado13 As System.Windows.Forms.PictureBox
    Friend WithEvents pboxEstado12 As System.Windows.Forms.PictureBox
    Friend WithEvents pboxEstado10 As System.Windows.Forms.PictureBox
    Friend WithEvents pboxEstado9 As System.Windows.Forms.PictureBox
    Friend WithEvents pboxEstado8 As System.Windows.Forms.PictureBox
    Friend WithEvents pboxIconoGris As System.Windows.Forms.PictureBox
    Friend WithEvents btnEstadoBalizaAnt As System.Windows.Forms.Button
    ''' <summary>
    ''' A TabPage is only shown once it belongs to a TabControl's TabPages collection.
    ''' </summary>
    Friend WithEvents tabResumenER As System.Windows.Forms.TabPage
    Friend WithEvents btnCambiarRedBaliza As System.Windows.Forms.Button
    Friend WithEvents btnGridEliminarDelRegistro As System.Windows.Forms.Button
    Friend WithEvents tabMMB02 As System.Windows.Forms.TabPage
    Friend WithEvents lblmmbCriterioAsociacion As System.Windows.Forms.Label
    Friend WithEvents lblmmbModoAsociacion As System.Windows.Forms.Label
    Friend WithEvents lblmmbIdentificadorRed As System.Windows.Forms.Label
    Friend WithEvents lblmmbNumDispositivoRed As System.Windows.Forms.Label
    Friend WithEvents lblmmbIDFaro As System.Windows.Forms.Label
    Friend WithEvents lblmmbModoBajoConsumo As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These are check boxes rather than radio buttons, so any combination, including none, can be
    ''' checked at once.
    ''' </summary>
    Friend WithEvents chkmmbGSM850_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkmmbGSM900_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkmmbDCS1800_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkmmbPCS1800_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkmmbPCS1900_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkmmbAutobanda1 As System.Windows.Forms.CheckBox
    Friend WithEvents lblmmbPUK1 As System.Windows.Forms.Label
    Friend WithEvents lblmmbPIN1 As System.Windows.Forms.Label
    Friend WithEvents lblmmbMinSinNoticiasCoord As System.Windows.Forms.Label
    Friend WithEvents lblmmbPassRedRadio As System.Windows.Forms.Label
    Friend WithEvents lblmmbResetRadio As System.Windows.Forms.Label
    Friend WithEvents lblmmbLongitudSuperframe As System.Windows.Forms.Label
    Friend WithEvents gboxmmbDispositivos As System.Windows.Forms.GroupBox
    Friend WithEvents chkmmbDispositivosRadio As System.Windows.Forms.CheckBox
    Friend WithEvents chkmmbDispositivosMETEO As System.Windows.Forms.CheckBox
    Friend WithEvents chkmmbDispositivosDGPS As System.Windows.Forms.CheckBox
    Friend WithEvents chkmmbDispositivosGPS As System.Windows.Forms.CheckBox
    Friend WithEvents chkmmbDispositivosAIS As System.Windows.Forms.CheckBox
    Friend WithEvents chkmmbDispositivosGSM1 As System.Windows.Forms.CheckBox
    Friend WithEvents txtmmbIDFaro As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A ComboBox reports SelectedIndex as -1 while nothing is selected, so code reading these
    ''' combos must handle that case.
    ''' </summary>
    Friend WithEvents cmbmmbModoBajoConsumo As System.Windows.Forms.ComboBox
    Friend WithEvents cmbmmbCriterioAsociacion As System.Windows.Forms.ComboBox
    Friend WithEvents cmbmmbModoAsociacion As System.Windows.Forms.ComboBox
    Friend WithEvents cmbmmbPotenciaRadio As System.Windows.Forms.ComboBox
    Friend WithEvents lblmmbPotenciaRadio As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown exposes a Decimal Value kept between Minimum and Maximum, which default to 0
    ''' and 100. Larger values need Maximum raised, and integer use needs a conversion.
    ''' </summary>
    Friend WithEvents nudmmbPassRedRadio As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtmmbPasswordEthernet As System.Windows.Forms.TextBox
    Friend WithEvents lblmmbPasswordEthernet As System.Windows.Forms.Label
    Friend WithEvents nudmmbPUK1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudmmbPIN1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudmmbMinSinNoticiasCoord As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Each DNS entry is split over four text boxes with suffixes _a to _d, declared here from d
    ''' down to a. Code combining them must name each suffix explicitly.
    ''' </summary>
    Friend WithEvents txtmmbDNS2_d_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtmmbDNS2_c_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtmmbDNS2_b_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtmmbDNS2_a_1 As System.Windows.Forms.TextBox
    Friend WithEvents lblmmbDNS2 As System.Windows.Forms.Label
    Friend WithEvents txtmmbDNS1_d_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtmmbDNS1_c_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtmmbDNS1_b_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtmmbDNS1_a_1 As System.Windows.Forms.TextBox
    Friend WithEvents lblmmbDNS1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Unlike the DNS entries, this address is held in a single text box, so its text arrives
    ''' unsplit.
    ''' </summary>
    Friend WithEvents txtmmbDireccionGPRS1 As System.Windows.Forms.TextBox
End Class
