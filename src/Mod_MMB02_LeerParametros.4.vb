' Turns one comma-separated status frame into a single row of the dgvMMBEstado grid on frmMain,
' writing text, icons and unit-suffixed values cell by cell. The row index comes from
' PosicionEscribirGrid_MMB applied to field 3 of the frame. That row is removed and a blank one is
' inserted at the same index before any cell is set. A running column counter starting at 2 then
' walks the grid left to right while frame fields are read in a fixed order, so frame layout and
' grid column order must stay in step. Any failure while parsing or writing is caught and reported
' in a message box.
Partial Module Mod_MMB02_LeerParametros

    '------------------------------------------------------------------------------------------------------------------------------------------------------------------
    ' Descripcion: Funcion que rellena el grid que muestra el estado de baliza
    'Parametros: @Trama: string con la trama a analizar
    'Devuelve; --
    '------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Public Sub RellenarGrid_MMBEstadoBaliza(ByVal trama As String)
        ' Every exception inside the routine ends in the Catch below and nothing propagates to the
        ' caller, whether it comes from a short frame, a non-numeric field or a bad row index.
        Try
            ' Fields are addressed by zero-based position, and indexes 2 to 28 are read, so a
            ' frame needs at least 29 comma-separated fields and fields 0 and 1 are never used
            ' here. Split does not trim, so spaces around commas stay in the values shown.
            Dim arrayDatos() As String = trama.Split(","c)
            ' The initial 0 is replaced at once by the computed position. Field 3 both selects the
            ' row and is shown in the colNum cell, so the same identifier locates and labels the
            ' row.
            Dim fila As Integer = 0 'Fila donde guardar

            'Se calcula que fila es
            fila = PosicionEscribirGrid_MMB(arrayDatos(3))

            'Se borra la fila que hubiera y se añade una en blanco
            frmMain.dgvMMBEstado.Rows.RemoveAt(fila)
            ' Removing and then inserting at fila clears every cell of that row, so values from an
            ' earlier frame never survive into the new one. RemoveAt needs fila to be an existing
            ' row index; otherwise it throws into the Catch with the grid unchanged.
            frmMain.dgvMMBEstado.Rows.Insert(fila)

            'Columna del grid
            frmMain.dgvMMBEstado.Item("colNum", fila).Value = arrayDatos(3)       'Numero de buque
            ' These two identity cells are set by column name, while every later cell is set by
            ' numeric index, so inserting or reordering columns changes which cell each later
            ' value lands in, but not these two.
            frmMain.dgvMMBEstado.Item("colNombre", fila).Value = arrayDatos(2)   'Nombre 

            'Es el estado de baliza
            If CType(arrayDatos(6), Integer) = 1 Then
                ' A value of 1 in field 6 puts entry 624 of mvarCadenasRecursos in column 3 here.
                ' The status block below reaches the same column with the same text, so the two
                ' writes agree.
                frmMain.dgvMMBEstado.Item(3, fila).Value = mvarCadenasRecursos(624) 'Movil
            End If

            'La columan que indica hora en la cual se recibe el estado de supervision
            Dim Fecha_Hora As String = ""
            'Controlamos que la fecha tenga 6 cifras                   Fecha                                    /  Hora
            If arrayDatos(4).Length = (6) Then : Fecha_Hora = (arrayDatos(4).Substring(0, 2) + "/" + arrayDatos(4).Substring(2, 2) + "/" + arrayDatos(4).Substring(4))
            Else : Fecha_Hora = arrayDatos(4) : End If
            ' Fields 4 and 5 are reformatted only when exactly six characters long: date "120324"
            ' becomes "12/03/24" and time "093015" becomes "09:30:15", giving "12/03/24 -
            ' 09:30:15". Any other length is copied as it stands, so "1203" and "0930" give "1203
            ' - 0930".
            If arrayDatos(5).Length = (6) Then : Fecha_Hora = Fecha_Hora + " - " + arrayDatos(5).Substring(0, 2) + ":" + arrayDatos(5).Substring(2, 2) + ":" + arrayDatos(5).Substring(4)
            Else : Fecha_Hora = (Fecha_Hora + " - " + arrayDatos(5)) : End If

            ' The counter holds the index of the next cell to write and is increased after each
            ' write, so each value lands one column after the previous one, beginning with the
            ' date and time in column 2.
            Dim contador_columnas As Integer = 2    'Para repasar las columnas del grid
            frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = Fecha_Hora
            contador_columnas = contador_columnas + 1
            'La que indica el estado
            If CType(arrayDatos(6), Integer) = 0 Then
                ' Only the values 0 and 1 of field 6 write a status cell and advance the counter.
                ' Any other number leaves column 3 empty and shifts every following value one
                ' column to the left of its usual place.
                frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = mvarCadenasRecursos(625) 'Remoto
                contador_columnas = contador_columnas + 1
            End If
            If CType(arrayDatos(6), Integer) = 1 Then
                frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = mvarCadenasRecursos(624) 'Movil
                contador_columnas = contador_columnas + 1
            End If
            'La que indica posicion
            Fecha_Hora = arrayDatos(7).Substring(0, 2) + "º" + arrayDatos(7).Substring(2) + arrayDatos(8) 'Latitud
            ' Position is built from fields 7 to 10: the first two characters of field 7 and the
            ' first three of field 9 are split off with a degree sign, then fields 8 and 10 are
            ' appended, so "4025.12","N","00342.50","W" gives "40º25.12N - 003º42.50W". A field 7
            ' shorter than two characters or a field 9 shorter than three throws. Fecha_Hora is
            ' reused here only as a scratch string.
            Fecha_Hora = Fecha_Hora + " - " + arrayDatos(9).Substring(0, 3) + "º" + arrayDatos(9).Substring(3) + arrayDatos(10)
            frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = Fecha_Hora
            contador_columnas = contador_columnas + 1
            'Rumbo
            frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = arrayDatos(11)
            ' Fields 11, 12 and 13 are copied as received, with no unit or formatting, into the
            ' three columns after the position; with field 6 at 0 or 1 these are columns 5, 6 and
            ' 7.
            contador_columnas = contador_columnas + 1
            'Velocidad
            frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = arrayDatos(12)
            contador_columnas = contador_columnas + 1
            'Y el dato de alarmas
            frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = arrayDatos(13)
            ' After this increment, field 14 is read as a flag string, one character per position
            ' from 0 to 28, each giving one icon column: "1" shows the red icon and any other
            ' character shows the grey one. The 29 positions fill consecutive columns, 8 to 36
            ' when field 6 is 0 or 1, and column order follows character position, not the
            ' trailing labels.
            contador_columnas = contador_columnas + 1

            'No hay chivato para ninguna linea
            'Invertimos el porque en el MMB es al reves
            'indicadQap01 indicadQap02 indicadQap03 indicadQap05 indicadQap06 
            'indicadQap07 indicadQap08 indicadQap09 indicadQap10 indicadQap11 indicadQap12 
            'indicadQap13 indicadQap14 indicadQap15 indicadQap16 indicadQap17 
            'indicadQap18 indicadQap19 indicadQap20 indicadQap21 indicadQap22 
            'indicadQap23 indicadQap24 indicadQap25 indicadQap26 indicadQap27 indicadQap28
            If CharAt(arrayDatos(14), 0) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap01
            If CharAt(arrayDatos(14), 1) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap02
            If CharAt(arrayDatos(14), 2) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap03
            If CharAt(arrayDatos(14), 3) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap05
            If CharAt(arrayDatos(14), 4) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap06
            If CharAt(arrayDatos(14), 5) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap07
            If CharAt(arrayDatos(14), 6) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap08
            If CharAt(arrayDatos(14), 7) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap09
            If CharAt(arrayDatos(14), 8) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap10
            If CharAt(arrayDatos(14), 9) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap11
            If CharAt(arrayDatos(14), 10) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap12
            If CharAt(arrayDatos(14), 11) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap13
            If CharAt(arrayDatos(14), 12) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap14
            If CharAt(arrayDatos(14), 13) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap15
            If CharAt(arrayDatos(14), 14) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap16
            If CharAt(arrayDatos(14), 15) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap17
            If CharAt(arrayDatos(14), 16) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap18
            If CharAt(arrayDatos(14), 17) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap19
            If CharAt(arrayDatos(14), 18) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap20
            If CharAt(arrayDatos(14), 19) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap21
            If CharAt(arrayDatos(14), 20) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap22
            If CharAt(arrayDatos(14), 21) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap23
            If CharAt(arrayDatos(14), 22) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap24
            If CharAt(arrayDatos(14), 23) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap25
            If CharAt(arrayDatos(14), 24) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap26
            If CharAt(arrayDatos(14), 25) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap27
            If CharAt(arrayDatos(14), 26) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap28
            If CharAt(arrayDatos(14), 27) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap29
            If CharAt(arrayDatos(14), 28) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoRojo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap29

            'indicadQap30 indicadQap31 indicadQap32 indicadQap33 indicadQap34
            If CharAt(arrayDatos(15), 0) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoAmarillo.Image
                ' Field 15 drives the next 11 icon columns, yellow for "1" and grey otherwise,
                ' normally columns 37 to 47. Its positions are read in the order 0, 1, 2, 3, 5, 6,
                ' 7, 8, 9, 4, 10, so the column after position 9 shows position 4 and string order
                ' differs from column order.
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap30
            If CharAt(arrayDatos(15), 1) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoAmarillo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap31
            If CharAt(arrayDatos(15), 2) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoAmarillo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap32
            If CharAt(arrayDatos(15), 3) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoAmarillo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap33
            If CharAt(arrayDatos(15), 5) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoAmarillo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap30
            If CharAt(arrayDatos(15), 6) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoAmarillo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap31
            If CharAt(arrayDatos(15), 7) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoAmarillo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap32
            If CharAt(arrayDatos(15), 8) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoAmarillo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap33
            If CharAt(arrayDatos(15), 9) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoAmarillo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap33
            If CharAt(arrayDatos(15), 4) = "1" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoAmarillo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If 'indicadQap33
            ' Position 10 is the reverse case: a "0" shows the yellow icon and any other character
            ' the grey one. It is the only flag in the routine tested against "0".
            If CharAt(arrayDatos(15), 10) = "0" Then : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoAmarillo.Image
                contador_columnas = contador_columnas + 1 : Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = frmMain.pboxIconoGris.Image : contador_columnas = contador_columnas + 1 : End If

            'La que indica el voltaje
            frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = arrayDatos(16) + " V"
            ' Fields 16 to 20 fill the five columns after the icons, 48 to 52 when field 6 is 0 or
            ' 1. Only field 16 gets a unit suffix; the other four are shown as received.
            contador_columnas = contador_columnas + 1
            'La que indica la corriente
            frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = arrayDatos(17)
            contador_columnas = contador_columnas + 1
            'La que indica la capacidad
            frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = arrayDatos(18)
            contador_columnas = contador_columnas + 1
            'La que indica la temperatura
            frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = arrayDatos(19)
            contador_columnas = contador_columnas + 1
            'La que indica la velocidad
            frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = arrayDatos(20)
            contador_columnas = contador_columnas + 1

            'VoltajeCargaAux01	CorrienteCargaAux01	CapacidadAux01	TemperaturaAux01	VelocidadMotorAux01	VoltajeCargaAux02	CorrienteCargaAux02	CapacidadAux02
            'TemperaturaAux02	VelocidadMotorAux02	VoltajeCargaAux03	CorrienteCargaAux03	CapacidadAux03	TemperaturaAux03	VelocidadMotorAux03	VoltajeCargaAux04	
            'CorrienteCargaAux04	CapacidadAux04	TemperaturaAux04	VelocidadMotorAux04

            'El dato de baterias
            frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = arrayDatos(21)
            contador_columnas = contador_columnas + 1
            ' Fields 21 to 23 are copied without a unit, while fields 24 and 25 get " A" and field
            ' 26 gets " A/h". The suffix is appended to the raw text, so an empty field shows just
            ' the suffix, for example " A".
            frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = arrayDatos(22)
            contador_columnas = contador_columnas + 1
            frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = arrayDatos(23)
            contador_columnas = contador_columnas + 1
            frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = arrayDatos(24) + " A"
            contador_columnas = contador_columnas + 1
            frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = arrayDatos(25) + " A"
            contador_columnas = contador_columnas + 1
            'La que indica la capacidad
            frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = arrayDatos(26) + " A/h"
            contador_columnas = contador_columnas + 1
            'La que indica la temperatura
            If CType(arrayDatos(27), Integer) >= 128 Then
                ' Values of 128 and above are shown as negative after subtracting 128, so 133
                ' gives " - 5 ºC" and 128 gives " - 0 ºC".
                Dim temperaturanegativa As Integer = 0
                ' Field 27 is parsed twice, here and in the test above. Text that is not an
                ' integer throws at the test, so the Catch is reached with the temperature and RPM
                ' cells left blank.
                temperaturanegativa = CType(arrayDatos(27), Integer) - 128
                frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = " - " + CType(temperaturanegativa, String) + " ºC"
                contador_columnas = contador_columnas + 1
            Else : frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = arrayDatos(27) + " ºC"
                ' Below 128 the field text is shown as received rather than the parsed number, so
                ' "025" stays "025 ºC" and a signed value such as "-5" shows as "-5 ºC".
                contador_columnas = contador_columnas + 1
            End If
            'La que indica la velocidad
            frmMain.dgvMMBEstado.Item(contador_columnas, fila).Value = arrayDatos(28) + " RPM"
            ' This is the last cell written; with field 6 at 0 or 1 it is column 60, so the grid
            ' needs at least 61 columns. A narrower grid throws at the first missing index and
            ' leaves the later cells of the row blank.
            contador_columnas = contador_columnas + 1
        Catch ex As Exception
            ' The message box is the only sign of failure: nothing is returned and nothing is
            ' rethrown. If the failure came after the row was reinserted, the row keeps only the
            ' cells written before it.
            MsgBox("2402 Error: " + ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

End Module
