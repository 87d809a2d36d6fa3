''' <summary>
''' Ventana "Acerca de": nombre y versión del programa, y un botón para cerrarla.
''' </summary>
Public Class AcercaDe
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblPrograma As New Label
    Friend WithEvents btnCerrar As New Button

    ''' <summary>
    ''' Lays out the whole dialog in code: a fixed 280 by 100 client area centred on its parent,
    ''' with no maximize or minimize box, the label across the top and the button at bottom right.
    ''' </summary>
    Public Sub New()
        Me.Text = "Acerca de"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterParent
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ClientSize = New Size(280, 100)
        lblPrograma.SetBounds(12, 12, 256, 40)
        lblPrograma.Text = My.Application.Info.ProductName & vbNewLine & "Versión " & My.Application.Info.Version.ToString
        btnCerrar.SetBounds(190, 64, 78, 24)
        btnCerrar.Text = "Cerrar"
        ' With AcceptButton set, Enter raises btnCerrar's Click, so both Enter and the button
        ' close the form through the handler below.
        Me.AcceptButton = btnCerrar
        Me.Controls.AddRange(New Control() {lblPrograma, btnCerrar})
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
