Imports System.IO.File
Imports System.IO.Ports

Partial Module ModComun

    Private Sub CambiarIdiomaCabecerasColumnas()
        ' A bad index, or an array that was never loaded, jumps to the handler. Only the failing
        ' header keeps its old text and the rest are still set.
        On Error GoTo Err_Renamed
        ' Headers take consecutive entries 700 to 736 in the order listed, so a string inserted
        ' inside this block shifts every later header.
        frmMain.Column1.HeaderText = ModComun.mvarCadenasRecursos(700) 'ID
        frmMain.Column2.HeaderText = ModComun.mvarCadenasRecursos(701) 'Fix
        frmMain.Column3.HeaderText = ModComun.mvarCadenasRecursos(702) 'Latitud
        frmMain.Column4.HeaderText = ModComun.mvarCadenasRecursos(703) 'Longitud
        frmMain.Column5.HeaderText = ModComun.mvarCadenasRecursos(704) 'Vel
        frmMain.Column6.HeaderText = ModComun.mvarCadenasRecursos(705) 'Rumbo
        frmMain.Column7.HeaderText = ModComun.mvarCadenasRecursos(706) 'Alt
        frmMain.Column8.HeaderText = ModComun.mvarCadenasRecursos(707) 'Fecha y Hora GPS
        frmMain.Column9.HeaderText = ModComun.mvarCadenasRecursos(708) 'Tipo
        frmMain.Column10.HeaderText = ModComun.mvarCadenasRecursos(709) 'Estado
        frmMain.Column11.HeaderText = ModComun.mvarCadenasRecursos(710) 'Hora rele
        frmMain.Column12.HeaderText = ModComun.mvarCadenasRecursos(711) 'Vbat
        frmMain.Column13.HeaderText = ModComun.mvarCadenasRecursos(712) 'Num de sat
        frmMain.colCbat.HeaderText = ModComun.mvarCadenasRecursos(713) 'Corriente de batería
        frmMain.colCPanSol.HeaderText = ModComun.mvarCadenasRecursos(714) 'Corriente de panel solar
        frmMain.colPanSolAcum.HeaderText = ModComun.mvarCadenasRecursos(715) 'Corriente absorbida por panel solar
        frmMain.Colmsg6Campo.HeaderText = ModComun.mvarCadenasRecursos(716) 'Campo seleccionado en el mensaje 6
        frmMain.DataGridViewTextBoxColumn1.HeaderText = ModComun.mvarCadenasRecursos(717) 'Nombre del campo seleccionado en el mensaje 6
        frmMain.DataGridViewTextBoxColumn3.HeaderText = ModComun.mvarCadenasRecursos(718) 'Descripcion del campo seleccionado en el mensaje 6
        frmMain.colDist.HeaderText = ModComun.mvarCadenasRecursos(719) 'Distancia entre el último punto recibido y el penúltimo (el anterior)
        frmMain.Column14.HeaderText = ModComun.mvarCadenasRecursos(720) 'Número del operador
        frmMain.Column15.HeaderText = ModComun.mvarCadenasRecursos(721) 'Operador
        frmMain.Column16.HeaderText = ModComun.mvarCadenasRecursos(722) 'Porcentaje de duty cycle
        frmMain.colEstado.HeaderText = ModComun.mvarCadenasRecursos(723) 'Estado del puerto
        frmMain.colFechaHora.HeaderText = ModComun.mvarCadenasRecursos(724) 'Fecha y hora GPS para el ultimo mensaje AVL recibido
        frmMain.colLastLong.HeaderText = ModComun.mvarCadenasRecursos(725) 'Tamaño en bytes del mensaje recibido
        frmMain.colNumSat.HeaderText = ModComun.mvarCadenasRecursos(726) 'Número de satélites
        frmMain.colNum.HeaderText = ModComun.mvarCadenasRecursos(727) 'Número de teléfono
        frmMain.colNombre.HeaderText = ModComun.mvarCadenasRecursos(728) 'Nombre
        frmMain.colQGPS.HeaderText = ModComun.mvarCadenasRecursos(729) 'Calidad del GPS
        frmMain.colResultado.HeaderText = ModComun.mvarCadenasRecursos(730) 'Resultado del último mensaje enviado
        frmMain.colRev.HeaderText = ModComun.mvarCadenasRecursos(731) 'Versión del HW
        frmMain.colTbat.HeaderText = ModComun.mvarCadenasRecursos(732) 'Temperatura de la batería
        frmMain.colTemp.HeaderText = ModComun.mvarCadenasRecursos(733) 'Temperatura ambiente
        frmMain.Colmsg6Valor.HeaderText = ModComun.mvarCadenasRecursos(734) 'Valor del campo seleccionado en el mensaje 6
        frmMain.Colmsg8Valor.HeaderText = ModComun.mvarCadenasRecursos(735) 'Contenido del mensaje 8
        frmMain.Colmsg21Valor.HeaderText = ModComun.mvarCadenasRecursos(736) 'Contenido del mensaje de ID conocido (msg 21)
        ' The error header comes from entry 495, outside the 700 to 736 block.
        frmMain.colError.HeaderText = ModComun.mvarCadenasRecursos(495) 'Error
        Exit Sub
Err_Renamed:
        ' Continues at the statement after the one that failed. Errors are neither reported nor
        ' logged.
        Resume Next
    End Sub

End Module
