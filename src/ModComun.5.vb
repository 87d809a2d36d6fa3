' Collects the base names of files that match a search pattern in a directory, and reads a whole
' text file while the main form shows a wait cursor. Both functions absorb any exception: the name
' list comes back as Nothing and the file read as an empty string.
Imports System.IO

Partial Module ModComun


    Public Function ExtraerNombresArchivos(ByVal Directorio As String, ByVal Extension As String, Optional ByVal TodosSubdirectorios As Boolean = False) As String()

        Try
            ' This stays Nothing when no file matches, so an empty search also returns Nothing.
            Dim myFiles() As String = Nothing
            Dim counter As Integer = 0
            Dim arreglo_archivos() As String

            If TodosSubdirectorios = True Then
                For Each foundFile As String In
            My.Computer.FileSystem.GetFiles(Directorio, FileIO.SearchOption.SearchAllSubDirectories, Extension)

                    ' The array grows by one slot per file, and Preserve keeps the names already
                    ' stored.
                    ReDim Preserve myFiles(counter)
                    foundFile = Path.GetFileNameWithoutExtension(foundFile)
                    ' For "C:\a\b.txt" the previous line gives "b", LastIndexOf returns -1, and
                    ' Substring(0) keeps "b".
                    foundFile = foundFile.Substring(foundFile.LastIndexOf("\") + 1).ToString()
                    myFiles(counter) = foundFile
                    counter = counter + 1
                Next
            Else
                For Each foundFile As String In
            My.Computer.FileSystem.GetFiles(Directorio, FileIO.SearchOption.SearchTopLevelOnly, Extension)

                    ReDim Preserve myFiles(counter)
                    foundFile = Path.GetFileNameWithoutExtension(foundFile)
                    foundFile = foundFile.Substring(foundFile.LastIndexOf("\") + 1).ToString()
                    myFiles(counter) = foundFile
                    counter = counter + 1
                Next
            End If
            arreglo_archivos = myFiles
            Return arreglo_archivos

        Catch ex As Exception
            Return Nothing
        End Try

    End Function

    Public Function Abrir_Leer_Fichero(ByVal ruta_fichero As String) As String
        Try
            frmMain.Cursor = Cursors.WaitCursor
            frmMain.Refresh()
            ' The file is decoded as UTF-7.
            Dim txt As String = My.Computer.FileSystem.ReadAllText(ruta_fichero, System.Text.Encoding.UTF7)
            frmMain.Cursor = Cursors.Default
            Return txt
        Catch ex As Exception
            ' The cursor is reset here too, so a failed read does not leave the form showing the
            ' wait cursor.
            frmMain.Cursor = Cursors.Default
            Return ""
        End Try
    End Function


End Module
