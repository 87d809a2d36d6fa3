Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmbAisMsg8_24 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_16 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_8 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_20 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_12 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_23 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_15 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_7 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_19 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_11 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_22 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_14 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_6 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_18 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_10 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_21 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_13 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_17 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_9 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_31 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_27 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_30 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_26 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_29 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_25 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAisMsg8_28 As System.Windows.Forms.ComboBox
    Friend WithEvents Label522 As System.Windows.Forms.Label
    Friend WithEvents tabmmbMensajesAISestado As System.Windows.Forms.TabControl
    Friend WithEvents TabInfoMensaje6 As System.Windows.Forms.TabPage
    Friend WithEvents TabInfoMensaje8 As System.Windows.Forms.TabPage
    Friend WithEvents TabInfoMensaje21 As System.Windows.Forms.TabPage
    Friend WithEvents dgvmmbEstadoMensaje6 As System.Windows.Forms.DataGridView
    Friend WithEvents btnmmbEstadoMsgAis6 As System.Windows.Forms.Button
    Friend WithEvents dgvmmbEstadoMensaje8 As System.Windows.Forms.DataGridView
    Friend WithEvents dgvmmbEstadoMensaje21 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Colmsg21Valor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnmmbEstadoMsgAis8 As System.Windows.Forms.Button
    Friend WithEvents btnmmbEstadoMsgAis21 As System.Windows.Forms.Button
End Class
