' Clears and saves the WinForms controls on the main form's selected tab page. Borrar_Formulario
' resets the page's direct children to empty values and hands GroupBox, TabControl and Panel
' children to Borrar_SubControl, which recurses through nested containers.
' EscribirParametrosEnArchivo asks for a file, then builds one line per input control in the form
' "#path#visible#value". Containers are walked by RecorrerSubControl, which appends to the same
' string through a ByRef parameter, and each path comes from Detectar_Ruta_Control. Both paths
' read frmMain's named controls directly, and user messages come from mvarCadenasRecursos by
' index.
Imports System.IO

Partial Module ModComun

#Region "Declaraciones"
    ''' <summary>
    ''' Message table read by index; this module uses entries 1072 and 1093, so it must hold at
    ''' least 1094 strings before a save runs.
    ''' </summary>
    Public mvarCadenasRecursos As String()
#End Region

#Region "Metodos Borrado Formulario"

    ''' <summary>
    ''' Works on the given page, or on TabControlPrincipal's selected page when none is passed.
    ''' Control is an Object, so property access such as Control.checked is late-bound and resolved
    ''' at run time.
    ''' </summary>
    Public Sub Borrar_Formulario(Optional ByVal TabEntrada As TabPage = Nothing)
        Try
            Dim Control As Object

            If IsNothing(TabEntrada) Then
                ' Si no se informó la pestaña borramos la pestaña seleccionada
                TabEntrada = frmMain.TabControlPrincipal.SelectedTab
            End If

            ' Each type test is independent, and only direct children are handled here; anything
            ' deeper is reached through Borrar_SubControl.
            For Each Control In TabEntrada.Controls
                If TypeOf Control Is GroupBox Then
                    Borrar_SubControl(Control)
                End If
                If TypeOf Control Is TabControl Then
                    Borrar_SubControl(Control)
                End If
                If TypeOf Control Is Panel Then
                    Borrar_SubControl(Control)
                End If
                If TypeOf Control Is CheckBox Then
                    Control.checked = False
                End If
                If TypeOf Control Is TextBox Then
                    Control.text = ""
                End If
                If TypeOf Control Is MaskedTextBox Then
                    Control.text = ""
                End If
                If TypeOf Control Is ComboBox Then
                    Control.selecteditem = Nothing
                End If
                If TypeOf Control Is RadioButton Then
                    Control.checked = False
                End If
                If TypeOf Control Is NumericUpDown Then
                    ' The value itself: under Mono the text alone may leave the value as it was.
                    Control.Value = 0
                End If
                If TypeOf Control Is DataGridView Then
                    Control.rows.clear()
                End If
                If TypeOf Control Is PictureBox Then
                    ' The grey icon image from frmMain serves as the empty picture.
                    Control.Image = frmMain.pboxIconoGris.Image
                End If
            Next
            ' Pestañas especiales
            If TabEntrada.Name = frmMain.TabMMB02.Name Then
                ' Clearing the MMB02 page also puts these two selectors back to index 0.
                frmMain.TabEntradasExternas.SelectedIndex = 0
                frmMain.lblmmbConfSalida9.SelectedIndex = 0
            ElseIf TabEntrada.Name = frmMain.tabEstadoMMB02.Name Then
                ' On the MMB02 status page the communications picture shows the disabled image
                ' instead of the grey icon.
                frmMain.pboxmmbEstadoComunicaciones.Image = frmMain.picDesactivado.Image
            End If
        Catch ex As Exception
            ' Once an exception is caught the loop stops, so controls after the failing one keep
            ' their values.
            MsgBox("39 Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Exceptions are swallowed silently, so a failure stops only this container's remaining
    ''' children. A TabControl's children are TabPages, which derive from Panel, so they are cleared
    ''' through the Panel test below.
    ''' </summary>
    Public Sub Borrar_SubControl(ByVal gboxContrl As Control)
        Try
            Dim Control As Object

            For Each Control In gboxContrl.Controls
                If TypeOf Control Is CheckBox Then
                    Control.checked = False
                End If
                If TypeOf Control Is TextBox Then
                    Control.text = ""
                End If
                If TypeOf Control Is MaskedTextBox Then
                    Control.text = ""
                End If
                If TypeOf Control Is ComboBox Then
                    Control.selecteditem = Nothing
                End If
                If TypeOf Control Is RadioButton Then
                    Control.checked = False
                End If
                If TypeOf Control Is PictureBox Then
                    Control.Image = frmMain.pboxIconoGris.Image
                End If
                If TypeOf Control Is NumericUpDown Then
                    Control.Value = 0
                End If
                If TypeOf Control Is DataGridView Then
                    Control.rows.clear()
                End If
                If TypeOf Control Is TabControl Then
                    Borrar_SubControl(Control)
                End If
                If TypeOf Control Is GroupBox Then
                    Borrar_SubControl(Control)
                End If
                ' The AIS message pages keep the rows their grids were built with at start.
                If TypeOf Control Is Panel AndAlso Not Control.Name.StartsWith("TabInfoMensaje") Then
                    Borrar_SubControl(Control)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Logs de cargas de código y refrescos"

    ''' <summary>
    ''' Returns False when the user cancels the dialog. Only the selected page is written, and
    ''' visiting nested tab pages changes which page they show.
    ''' </summary>
    Public Function EscribirParametrosEnArchivo() As Boolean
        Dim mensaje As String = ""
        Dim visibleCtrl As Boolean = True
        Try
            ' Obtenemos el nombre de la pestaña para adjuntarla al log de cambios.
            Dim pestanya As TabPage = frmMain.TabControlPrincipal.SelectedTab
            Dim Extension As String = ""

            ' Función que debe añadir la extensión al "Save dialog" también para que se guarde el tipo
            Select Case pestanya.Name
                ' Only these four pages map to an extension. On any other page Extension stays
                ' empty and the filter becomes "txt files (*.)|*.|All files (*.*)|*.*".
                Case frmMain.tabCoordinador.Name
                    Extension = "coo"
                Case frmMain.tabER.Name
                    Extension = "er3"
                Case frmMain.TabMMB02.Name
                    Extension = "mmb"
                Case frmMain.tabMTU400.Name
                    Extension = "mt4"
            End Select

            Dim nombreArchivo As String = ""
            frmMain.SaveFileDialog1.FileName = ""
            ' For tabER this gives "txt files (*.er3)|*.er3|All files (*.*)|*.*".
            frmMain.SaveFileDialog1.Filter = "txt files (*." & Extension & ")|*." & Extension & "|All files (*.*)|*.*"
            frmMain.SaveFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)

            If (frmMain.SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                nombreArchivo = frmMain.SaveFileDialog1.FileName
            Else
                Return False
            End If

            ' The first line of the file is the version; the control lines follow it.
            mensaje = "Version: " & mvarVersion & vbNewLine
            ' StreamWriter creates the chosen file or overwrites it if it already exists.
            Dim file As New StreamWriter(nombreArchivo)

            ' Detecto el tipo de control que invocó a la función pulsando el botón de guardar. 
            ' Dependiendo del tipo, guardaré un log u otro. 
            ' En el caso del coordinador o de MT4 se guardará tb las tablas!!!.
            Dim ctrl As Object
            Dim nombreControl As String = ""
            ' A checked CheckBox chkA directly on tabER, inside TabControlPrincipal on frmMain,
            ' produces "#chkA/tabER/TabControlPrincipal/frmMain#True#True".
            For Each ctrl In pestanya.Controls
                nombreControl = Detectar_Ruta_Control(ctrl)
                ' In WinForms, Visible reads False whenever a parent is hidden, so controls on
                ' unshown tab pages would report False; RecorrerSubControl selects each page
                ' before reading its children.
                visibleCtrl = ctrl.visible
                If TypeOf ctrl Is GroupBox Then
                    RecorrerSubControl(ctrl, mensaje)
                End If
                If TypeOf ctrl Is TabControl Then
                    RecorrerSubControl(ctrl, mensaje)
                End If
                If TypeOf ctrl Is Panel Then
                    RecorrerSubControl(ctrl, mensaje)
                End If
                If TypeOf ctrl Is CheckBox Then
                    mensaje = mensaje & "#" & nombreControl & "#" & visibleCtrl & "#" & ctrl.checked.ToString & vbNewLine
                End If
                If TypeOf ctrl Is TextBox Then
                    mensaje = mensaje & "#" & nombreControl & "#" & visibleCtrl & "#" & ctrl.Text.ToString & vbNewLine
                End If
                If TypeOf ctrl Is MaskedTextBox Then
                    mensaje = mensaje & "#" & nombreControl & "#" & visibleCtrl & "#" & ctrl.text.ToString & vbNewLine
                End If
                If TypeOf ctrl Is ComboBox Then
                    ' If nothing is selected, SelectedItem is Nothing, which the & operator turns
                    ' into an empty value field.
                    mensaje = mensaje & "#" & nombreControl & "#" & visibleCtrl & "#" & ctrl.selecteditem & vbNewLine
                End If
                If TypeOf ctrl Is RadioButton Then
                    mensaje = mensaje & "#" & nombreControl & "#" & visibleCtrl & "#" & ctrl.checked.ToString & vbNewLine
                End If
                If TypeOf ctrl Is NumericUpDown Then
                    mensaje = mensaje & "#" & nombreControl & "#" & visibleCtrl & "#" & ctrl.text.ToString & vbNewLine
                End If
                If TypeOf ctrl Is Label Then
                    mensaje = mensaje & "#" & nombreControl & "#" & visibleCtrl & "#" & ctrl.text.ToString & vbNewLine
                End If
            Next
            ' WriteLine adds one more newline after the last vbNewLine, so the file ends with an
            ' empty line.
            file.WriteLine(mensaje)
            file.Close()
            ' RecorrerSubControl leaves each nested TabControl on the last page it visited, so the
            ' MMB02 selectors are put back to index 0.
            If pestanya.Name = frmMain.TabMMB02.Name Then
                frmMain.TabEntradasExternas.SelectedIndex = 0
                frmMain.lblmmbConfSalida9.SelectedIndex = 0
            End If
            ' Entry 1072 is shown as the confirmation once the file is closed.
            MsgBox(mvarCadenasRecursos(1072), MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox("290 Error: " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' On Error Resume Next skips any failing statement and carries on with the next one. Texto is
    ''' ByRef, so every appended line reaches the caller's mensaje.
    ''' </summary>
    Private Sub RecorrerSubControl(ByVal ctrl As Control, ByRef Texto As String)
        On Error Resume Next
        Dim nombreControl As String = ""
        Dim Visible As Boolean = False
        ' tabctrl is used as an Object, so its members are late-bound like the caller's ctrl.
        For Each tabctrl In ctrl.Controls
            nombreControl = Detectar_Ruta_Control(tabctrl)
            Visible = tabctrl.visible

            ' TabPage is checked first because it also derives from Panel; the Else keeps it from
            ' being handled a second time as a Panel.
            If TypeOf tabctrl Is TabPage Then
                Dim tbControl As TabControl = tabctrl.parent
                ' Selecting and refreshing the page shows it, so its children report their own
                ' visibility while they are read.
                tbControl.SelectTab(tabctrl)
                tbControl.Refresh()
                RecorrerSubControl(tabctrl, Texto)
                tbControl.SelectTab(tabctrl)
                tbControl.Refresh()
            Else
                If TypeOf tabctrl Is CheckBox Then
                    Texto = Texto & "#" & nombreControl & "#" & Visible & "#" & tabctrl.checked.ToString & vbNewLine
                End If
                If TypeOf tabctrl Is TextBox Then
                    Texto = Texto & "#" & nombreControl & "#" & Visible & "#" & tabctrl.Text.ToString & vbNewLine
                End If
                If TypeOf tabctrl Is MaskedTextBox Then
                    Texto = Texto & "#" & nombreControl & "#" & Visible & "#" & tabctrl.text.ToString & vbNewLine
                End If
                If TypeOf tabctrl Is ComboBox Then
                    Texto = Texto & "#" & nombreControl & "#" & Visible & "#" & tabctrl.selecteditem & vbNewLine
                End If
                If TypeOf tabctrl Is RadioButton Then
                    Texto = Texto & "#" & nombreControl & "#" & Visible & "#" & tabctrl.checked.ToString & vbNewLine
                End If
                If TypeOf tabctrl Is NumericUpDown Then
                    Texto = Texto & "#" & nombreControl & "#" & Visible & "#" & tabctrl.text.ToString & vbNewLine
                End If
                If TypeOf tabctrl Is Label Then
                    Texto = Texto & "#" & nombreControl & "#" & Visible & "#" & tabctrl.text.ToString & vbNewLine
                End If
                If TypeOf tabctrl Is TabControl Then
                    RecorrerSubControl(tabctrl, Texto)
                End If
                If TypeOf tabctrl Is GroupBox Then
                    RecorrerSubControl(tabctrl, Texto)
                End If
                If TypeOf tabctrl Is Panel Then
                    RecorrerSubControl(tabctrl, Texto)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds "name/parent/grandparent/..." until the accumulated text contains "frmMain". For
    ''' example, txtA in gbA on tabER gives "txtA/gbA/tabER/TabControlPrincipal/frmMain".
    ''' </summary>
    Private Function Detectar_Ruta_Control(ByVal ctrl As Control) As String
        Try
            ' Detectamos la ruta completa del control
            Dim nombre As String = ""
            Dim NombrePadre As String = ""
            nombre = ctrl.Name
            Dim veces As Integer = 0
            ' The test runs on the whole accumulated string, so a control whose own name contains
            ' "frmMain" returns just its name. The 30-step cap bounds the walk.
            Do Until InStr(nombre, "frmMain") <> 0 Or veces >= 30
                veces = veces + 1

                ' A control with no parent chain up to frmMain eventually hits a Nothing Parent,
                ' which raises an exception and falls into the Catch below.
                NombrePadre = ctrl.Parent.Name
                nombre = nombre & "/" & NombrePadre
                ctrl = ctrl.Parent

            Loop
            ' After 30 steps the user sees message 1093 and the control's path is written as an
            ' empty field.
            If veces >= 30 Then
                MsgBox(mvarCadenasRecursos(1093), MsgBoxStyle.Critical)
                Return ""
            End If

            Return nombre

        Catch ex As Exception
            ' Any exception gives the same message and an empty path, so the save carries on.
            MsgBox(mvarCadenasRecursos(1093), MsgBoxStyle.Critical)
            Return ""
        End Try
    End Function

#End Region

End Module
