' Loads and checks the files behind the main form: saved parameter files whose lines set the state
' of named controls, and language files that fill the shared resource-string table.
' LeerParametrosDeArchivo picks a file through the open dialog and passes it to
' VersionValidaDeFichero, which compares the first line with mvarVersion. It then matches each
' later line to a control by name, using LocalizarControl as a recursive fallback.
' Carga_Fichero_De_Lenguaje fills mvarCadenasRecursos, which the other methods read for their
' messages, and then refreshes the interface text.
Option Explicit On
Option Infer Off

Imports Transceiver.ClaseMmb02
Imports Transceiver.Claser
Imports Transceiver.Clases_Generales
Imports Transceiver.Claser3
Imports Transceiver.ClaseMTU

Partial Module ModComun

#Region "Ficheros y Lenguaje"
    ''' <summary>
    ''' With LlamadaMenu set, any of the four device extensions may be opened and the file's
    ''' extension picks the tab. Otherwise the selected tab fixes the only extension offered. The
    ''' function returns True only when the whole file was applied. A cancelled dialog, a rejected
    ''' version or a caught error leaves it False.
    ''' </summary>
    Public Function LeerParametrosDeArchivo(Optional ByVal LlamadaMenu As Boolean = False) As Boolean
        Dim mLinea As String
        Dim mTipo As String
        Dim mTabSelect As TabPage = Nothing
        Dim Inst() As String
        Dim Nodos() As String = {""}
        Dim mReturn As String
        Dim vResultPeticion As Boolean
        Dim mVisible As Boolean = True
        Dim mChecked As String = ""
        Dim TablaLista() As String = {""}
        Dim Linea As Integer = 0

        Try
            mLinea = ""
            mTipo = ""

            ' The menu path does not know the device yet, so all four extensions go into one
            ' filter entry.
            If LlamadaMenu Then  'Abrir fichero desde el Formulario
                frmMain.OpenFileDialog1.Filter = "Open (*.coo, *.er3, *.mmb, *.mt4)|*.coo;*.er3;*.mmb;*.mt4|All files (*.*)|*.*"
            Else
                mTabSelect = frmMain.TabControlPrincipal.SelectedTab

                mReturn = mTabSelect.Name

                Select Case mReturn

                    Case frmMain.tabCoordinador.Name ' "tabCoordinador"
                        mTipo = "coo"

                    Case frmMain.tabER.Name 'TabER
                        mTipo = "er3"

                    Case frmMain.tabMMB02.Name 'tabMMB02
                        mTipo = "mmb"

                    Case frmMain.tabMTU400.Name 'tabMTU400
                        mTipo = "mt4"

                End Select

                ' For example, with the ER tab selected the filter reads "Files (*.er3)|*.er3|All
                ' files (*.*)|*.*".
                frmMain.OpenFileDialog1.Filter = "Files (*." & mTipo & ")|*." & mTipo & "|All files (*.*)|*.*"
            End If

            frmMain.OpenFileDialog1.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
            frmMain.OpenFileDialog1.FileName = "" 'usa "" para que no ponga nada

            If frmMain.OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                mLinea = frmMain.OpenFileDialog1.FileName
            Else
                Return False
            End If

            vResultPeticion = VersionValidaDeFichero(mLinea)

            ' Exit Function here leaves the Boolean result at its default of False.
            If Not vResultPeticion Then Exit Function


            If LlamadaMenu Then  'Abrir fichero desde el Formulario
                ' The last three characters, lower-cased, give the type. For example, "12345.COO"
                ' yields "coo" and selects the coordinator tab.
                mTipo = LCase(Microsoft.VisualBasic.Right(mLinea, 3)) 'Leemos los 3 últimos caracteres  12345.coo

                Select Case mTipo
                    Case "coo" 'tabCoordinador

                        mTabSelect = frmMain.tabCoordinador
                        frmMain.TabControlPrincipal.SelectedTab = frmMain.tabCoordinador

                    Case "er3" 'TabER

                        mTabSelect = frmMain.tabER
                        frmMain.TabControlPrincipal.SelectedTab = frmMain.tabER

                    Case "mmb" 'tabMMB02

                        mTabSelect = frmMain.tabMMB02
                        frmMain.TabControlPrincipal.SelectedTab = frmMain.tabMMB02

                    Case "mt4" 'tabMTU400

                        mTabSelect = frmMain.tabMTU400
                        frmMain.TabControlPrincipal.SelectedTab = frmMain.tabMTU400

                End Select
            End If


            Dim sR As IO.StreamReader = New IO.StreamReader(mLinea)
            ' The whole file is split on CR LF. Element 0 is the version header, so the loop below
            ' starts at 1.
            Inst = Split(sR.ReadToEnd, vbNewLine)
            sR.Close()

            Call Borrar_Formulario(Nothing)

            If InStr(Inst(0), "Version:") > 0 Then
                Linea = Linea + 1
            End If

            ' Each line has the form "x#Name/Parent/...#True#value". Field 1 is a slash path whose
            ' first node is the control name, field 2 sets visibility and field 3 holds the value.
            For Linea = 1 To Inst.Length - 1
                If Inst(Linea) <> "" Then
                    TablaLista = Split(Inst(Linea), "#")

                    ' When a line has no more than two '#' fields, the node path, visibility and
                    ' value from the previous line are used again.
                    If TablaLista.Length > 2 Then
                        Nodos = Split(TablaLista(1), "/")

                        If TablaLista(2) = "True" Then mVisible = True Else mVisible = False

                        If TablaLista.Length > 3 Then mChecked = TablaLista(3) Else mChecked = ""
                    End If

                    Dim indexNodo As Integer = Nodos.Length - 1
                    Dim CtrlIn As Object = frmMain
                    Try
                        CtrlIn = Nothing

                        ' Controls.Find searches the form recursively by Name. When nothing
                        ' matches, taking element 0 throws, and the inner Catch sets the control
                        ' to Nothing so the line is skipped.
                        CtrlIn = frmMain.Controls.Find(Nodos(0), True)(0) 'Busca el Tag completo porque este metodo (Find) busca por sus ID (name)

                        If IsNothing(CtrlIn) Then
                            For indexNodo = Nodos.Length - 2 To 0 Step -1
                                CtrlIn = CtrlIn.controls.item(Nodos(indexNodo))    'si no encuentra el control en Controls lo busca en TabPage[0] para este caso porque en los menus tiene TabPage[1] y suele fallar
                            Next

                            If IsNothing(CtrlIn) Then
                                For Each ItemIn As Control In frmMain.Controls
                                    CtrlIn = LocalizarControl(ItemIn, Nodos(0))
                                    If Not IsNothing(CtrlIn) Then
                                        Exit For
                                    End If
                                Next
                            End If
                        End If


                    Catch ex As Exception
                        CtrlIn = Nothing
                    End Try


                    ' The value is applied as a string through late binding, so each control type
                    ' turns it into its own property type, for example "True" for a CheckBox or a
                    ' number for NumericUpDown.
                    If Not IsNothing(CtrlIn) Then
                        CtrlIn.visible = mVisible

                        If TypeOf CtrlIn Is CheckBox Then CtrlIn.checked = mChecked
                        If TypeOf CtrlIn Is TextBox Then CtrlIn.Text = mChecked
                        If TypeOf CtrlIn Is MaskedTextBox Then CtrlIn.Text = mChecked
                        If TypeOf CtrlIn Is ComboBox Then CtrlIn.selecteditem = mChecked
                        If TypeOf CtrlIn Is RadioButton Then CtrlIn.checked = mChecked
                        ' Under Mono, Text leaves Value as it was and an unchanged Value leaves the text, so
                        ' both are set.
                        If TypeOf CtrlIn Is NumericUpDown Then CtrlIn.Text = mChecked : CtrlIn.Value = mChecked
                        If TypeOf CtrlIn Is Label Then CtrlIn.Text = mChecked
                    End If
                End If
            Next Linea

            ' After an MMB file is loaded, the external-inputs tab and the output combo are set
            ' back to their first entries.
            If Not IsNothing(mTabSelect) AndAlso mTabSelect.Name = frmMain.tabMMB02.Name Then
                frmMain.TabEntradasExternas.SelectedIndex = 0
                frmMain.lblmmbConfSalida9.SelectedIndex = 0
            End If

            LeerParametrosDeArchivo = True


        Catch ex As Exception
            ' The message includes Linea, the index of the line being processed, so the failing
            ' line can be found in the file.
            MsgBox("730 " & mvarCadenasRecursos(1094) & Linea & "Error: " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Searches depth-first, checking the control itself and then each child in order. It returns
    ''' the first control whose Name equals NombreIn, or Nothing when no control in the subtree has
    ''' that name.
    ''' </summary>
    Private Function LocalizarControl(ByVal Ctrl As Control, ByVal NombreIn As String) As Control

        Try
            If Ctrl.Name = NombreIn Then
                Return Ctrl
            Else
                If Ctrl.HasChildren Then
                    For Each ItemCtlr As Control In Ctrl.Controls
                        Dim Temp As Control = LocalizarControl(ItemCtlr, NombreIn)
                        If Not IsNothing(Temp) Then Return Temp
                    Next
                End If
                Return Nothing
            End If
        Catch ex As Exception
            MsgBox("757 Error : " & ex.Message, MsgBoxStyle.Critical)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Only the first line is read. Its "Version: " prefix is removed and the rest is compared with
    ''' mvarVersion. On a mismatch the user decides whether to load anyway, and an I/O error returns
    ''' the default False.
    ''' </summary>
    Public Function VersionValidaDeFichero(ByVal File As String) As Boolean
        Dim sR As IO.StreamReader = Nothing
        Dim mVersion As String
        Dim Msg As String


        Try

            sR = New System.IO.StreamReader(File)
            mVersion = sR.ReadLine.Replace("Version: ", "")
            sR.Close()

            If mVersion <> mvarVersion Then
                ' The message text comes from language entries 1095 and 1096, so a language file
                ' must be loaded before this runs.
                Msg = "(" & mVersion & ") " & mvarCadenasRecursos(1095) & " (" & mvarVersion & ")." & vbNewLine & mvarCadenasRecursos(1096)

                If MsgBox(Msg, vbInformation Or vbYesNo) = vbYes Then
                    VersionValidaDeFichero = True
                Else
                    VersionValidaDeFichero = False
                End If
            Else
                VersionValidaDeFichero = True
            End If

        Catch ex As Exception
            If Not IsNothing(sR) Then sR.Close()
            MsgBox("793 Error: " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' The file is read from the lang folder under the application directory. Each line holds an
    ''' index and a string separated by a tab, and lines that do not split into exactly two fields
    ''' are ignored.
    ''' </summary>
    Public Function Carga_Fichero_De_Lenguaje(ByVal nomFile As String) As Boolean
        Dim Linea As String
        Dim Dato As Integer
        Dim Contador As Integer = 0
        Dim Idioma() As String
        Dim Value() As String


        Try
            Linea = ""

            Linea = Abrir_Leer_Fichero(My.Application.Info.DirectoryPath & "\lang\" & nomFile & ".lng")

            If Linea.Length = 0 Then
                Carga_Fichero_De_Lenguaje = False
                Exit Function
            End If

            Idioma = Split(Linea, vbNewLine)

            If Idioma.Length = 0 Then
                Carga_Fichero_De_Lenguaje = False
                Exit Function
            End If


            For Dato = 0 To Idioma.Length - 1
                Value = Split(Idioma(Dato), vbTab)
                If Value.Length = 2 Then
                    ' A higher index grows the table with ReDim Preserve. For example, lines
                    ' numbered 1, 2 and 3 in order end with a table of upper bound 3. A
                    ' non-numeric index makes CDbl throw, and the whole load returns False.
                    If CDbl(Value(0)) > Contador Then
                        Contador = Value(0)
                        ReDim Preserve mvarCadenasRecursos(Contador)
                        mvarCadenasRecursos(Contador) = Value(1)
                    Else
                        mvarCadenasRecursos(Contador) = Value(1)
                    End If
                End If
            Next
            ' The interface is refreshed only after every string has been stored.
            CambiarIdiomaInterface()
            Carga_Fichero_De_Lenguaje = True
        Catch ex As Exception
            Carga_Fichero_De_Lenguaje = False
        End Try
    End Function

#End Region

End Module
