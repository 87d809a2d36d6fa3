' Reads a device's parameter memory by building a list of "$MTUPC,02" read frames and handing them
' to MMB02_Enviar_VectorTramasYProcesarRespuesta with code "02". Before building the frames, it
' clears the MMB02 tab on frmMain but keeps the values the frames need. Over RS232 the ID and
' network-number fields are left empty. Otherwise at least one of them must be given. The
' description checkbox decides whether eleven extra description reads are added.
Partial Module Mod_MMB02_LeerParametros


    ''' <summary>
    ''' Takes all of its input from frmMain and returns nothing; any exception shows a message box
    ''' and hides the progress bar.
    ''' </summary>
    Sub MMB02_LeerMemoria()

        Try

            Dim IDFaro As String = ""
            Dim NumDispositivoRed As String = ""

            ' Saved here because Borrar_Formulario clears the whole tab, including this checkbox;
            ' it is restored after the clear.
            Dim incluirDescripciones = frmMain.chkmmbIncluirDescripciones.CheckState

            ' The RS232 checkbox is also cleared by Borrar_Formulario, so it is set back to
            ' Checked straight afterwards.
            If frmMain.chkmmbConexionRS232.CheckState = CheckState.Checked Then
                IDFaro = ""
                NumDispositivoRed = ""
                Borrar_Formulario(frmMain.tabMMB02)
                frmMain.chkmmbConexionRS232.CheckState = CheckState.Checked
            Else
                ' The send is refused only when both fields are empty or zero; if either one is
                ' given, the read goes ahead.
                If frmMain.txtmmbIDFaro.TextLength = 0 And frmMain.nudmmbNumDispositivoRed.Value = 0 Then
                    MsgBox(mvarCadenasRecursos(1017), MsgBoxStyle.Information, "Error")
                    Exit Sub
                End If
                IDFaro = frmMain.txtmmbIDFaro.Text
                ' The Decimal is stored as text (for example 3 becomes "3") and is turned back
                ' into a number when restored below.
                NumDispositivoRed = frmMain.nudmmbNumDispositivoRed.Value
                Borrar_Formulario(frmMain.tabMMB02)
                frmMain.txtmmbIDFaro.Text = IDFaro
                frmMain.nudmmbNumDispositivoRed.Value = NumDispositivoRed
            End If

            frmMain.chkmmbIncluirDescripciones.CheckState = incluirDescripciones

            ' In most entries the last two numbers add up to the next entry's third field, for
            ' example 0+35=35 and 35+23=58.
            Dim ComandoREAD = {"$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",1017,45",
              "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",0,35",   'DetectorType
              "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",35,23",  'DetectorName
              "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",58,33",  'Language
              "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",91,33",  'HomeDir
              "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",124,33", 'Operator
              "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",157,44", 'TravelSpeed
              "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",201,42", 'StartDelay
              "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",243,38", 'Link1Port
              "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",281,18", 'MPCMode
              "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",299,43", 'Link1Address
              "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",342,10", 'Link1Index
              "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",352,32", 'Link1Delay
              "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",384,48", 'Link1TimeOut
             "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",432,33", 'Link2Port
              "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",465,33", 'Link2Address
              "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",498,33", 'Link2Delay
              "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",531,38", 'Link2Timeout
              "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",1062,27",
              "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",1100,31",
              "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",1131,16"}


            If frmMain.chkmmbIncluirDescripciones.CheckState = CheckState.Checked Then
                ' Keeps indices 0–20 and grows the array to 32 entries; the description blocks run
                ' from 569 in steps of 42, so 569+42×10=989, and 989+28=1017.
                ReDim Preserve ComandoREAD(31)

                'Description
                ComandoREAD(21) = "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",569,42"
                ComandoREAD(22) = "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",611,42"
                ComandoREAD(23) = "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",653,42"
                ComandoREAD(24) = "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",695,42"
                ComandoREAD(25) = "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",737,42"
                ComandoREAD(26) = "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",779,42"
                ComandoREAD(27) = "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",821,42"
                ComandoREAD(28) = "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",863,42"
                ComandoREAD(29) = "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",905,42"
                ComandoREAD(30) = "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",947,42"
                ComandoREAD(31) = "$MTUPC,02," & IDFaro & "," & NumDispositivoRed & ",989,28"

            End If

            'Borrado previo
            TramaMMB02_RespuestaLecturaParametro = ""

            ' The response variable is emptied just before this call, so text from an earlier read
            ' is not present when the frames are sent.
            MMB02_Enviar_VectorTramasYProcesarRespuesta(ComandoREAD, "02")

        Catch ex As Exception
            ' Err.Description holds the same error as ex here.
            MsgBox("83 Error:" & Err.Description, MsgBoxStyle.Critical, "Error")
            MostrarBarraProgreso(False)
        End Try

    End Sub

End Module
