' Copies the descriptions typed for the MMB02 analog inputs, digital inputs and outputs from the
' text boxes on frmMain into that form's status labels. Each label gets a short code in front of
' the text, such as "A1 :", "E9 :" or "S3 :". Each output description is written twice: once to an
' lblmmbEstado label and once to the matching lblmmbTelEstado label. The labels only show new text
' when this sub is called again after the text boxes change.
Partial Module Mod_MMB02_LeerParametros

#Region "Funciones de actualización de descripciones IO de los módulos MMB02"

    ''' <summary>
    ''' Actualiza los labels de las descripciones de las entradas y salidas del equipo MMB02 de la tab Alarmas y la tab Comando del main del sistema
    ''' </summary>
    Public Sub ActualizarDescripcionesEstadoMMB02()
        ' Any exception is caught and discarded. Labels set before the failing line keep their new
        ' text, and labels after it keep their old text.
        Try
            'estado de alarmas
            frmMain.lblMMBAlarma3.Text = "A1 :" + frmMain.txtmmbDescripcionAnal1.Text
            ' Analog alarm labels are offset by two from the input number, so A1 goes to
            ' lblMMBAlarma3 and A6 to lblMMBAlarma8.
            frmMain.lblMMBAlarma4.Text = "A2 :" + frmMain.txtmmbDescripcionAnal2.Text
            frmMain.lblMMBAlarma5.Text = "A3 :" + frmMain.txtmmbDescripcionAnal3.Text
            frmMain.lblMMBAlarma6.Text = "A4 :" + frmMain.txtmmbDescripcionAnal4.Text
            frmMain.lblMMBAlarma7.Text = "A5 :" + frmMain.txtmmbDescripcionAnal5.Text
            frmMain.lblMMBAlarma8.Text = "A6 :" + frmMain.txtmmbDescripcionAnal6.Text
            ' Digital input labels are offset by eight, so E1 goes to lblMMBAlarma9 and E8 to
            ' lblMMBAlarma16.
            frmMain.lblMMBAlarma9.Text = "E1 :" + frmMain.txtmmbDescripcionEx1.Text
            frmMain.lblMMBAlarma10.Text = "E2 :" + frmMain.txtmmbDescripcionEx2.Text
            frmMain.lblMMBAlarma11.Text = "E3 :" + frmMain.txtmmbDescripcionEx3.Text
            frmMain.lblMMBAlarma12.Text = "E4 :" + frmMain.txtmmbDescripcionEx4.Text
            frmMain.lblMMBAlarma13.Text = "E5 :" + frmMain.txtmmbDescripcionEx5.Text
            frmMain.lblMMBAlarma14.Text = "E6 :" + frmMain.txtmmbDescripcionEx6.Text
            frmMain.lblMMBAlarma15.Text = "E7 :" + frmMain.txtmmbDescripcionEx7.Text
            frmMain.lblMMBAlarma16.Text = "E8 :" + frmMain.txtmmbDescripcionEx8.Text

            ' This group keeps the same offset of eight: E9 lands on lblMMBAlarma17 and E16 on
            ' lblMMBAlarma24.
            frmMain.lblMMBAlarma17.Text = "E9 :" + frmMain.txtmmbDescripcionEx9.Text
            frmMain.lblMMBAlarma18.Text = "E10 :" + frmMain.txtmmbDescripcionEx10.Text
            frmMain.lblMMBAlarma19.Text = "E11 :" + frmMain.txtmmbDescripcionEx11.Text
            frmMain.lblMMBAlarma20.Text = "E12 :" + frmMain.txtmmbDescripcionEx12.Text
            frmMain.lblMMBAlarma21.Text = "E13 :" + frmMain.txtmmbDescripcionEx13.Text
            frmMain.lblMMBAlarma22.Text = "E14 :" + frmMain.txtmmbDescripcionEx14.Text
            frmMain.lblMMBAlarma23.Text = "E15 :" + frmMain.txtmmbDescripcionEx15.Text
            frmMain.lblMMBAlarma24.Text = "E16 :" + frmMain.txtmmbDescripcionEx16.Text

            'estado de salidas
            frmMain.lblmmbEstado1.Text = "S1 :" + frmMain.txtmmbDescripcionSal1.Text
            ' The same text goes to both label sets, so each output appears identically on the two
            ' tabs.
            frmMain.lblmmbTelEstado1.Text = "S1 :" + frmMain.txtmmbDescripcionSal1.Text
            frmMain.lblmmbEstado2.Text = "S2 :" + frmMain.txtmmbDescripcionSal2.Text
            frmMain.lblmmbTelEstado2.Text = "S2 :" + frmMain.txtmmbDescripcionSal2.Text
            frmMain.lblmmbEstado3.Text = "S3 :" + frmMain.txtmmbDescripcionSal3.Text
            frmMain.lblmmbTelEstado3.Text = "S3 :" + frmMain.txtmmbDescripcionSal3.Text
            frmMain.lblmmbEstado4.Text = "S4 :" + frmMain.txtmmbDescripcionSal4.Text
            frmMain.lblmmbTelEstado4.Text = "S4 :" + frmMain.txtmmbDescripcionSal4.Text
            ' Label numbering skips 5 here. From S5 on, each output uses a label number one higher
            ' than its own, so S5 goes to label 6 and S9 to label 10.
            frmMain.lblmmbEstado6.Text = "S5 :" + frmMain.txtmmbDescripcionSal5.Text
            frmMain.lblmmbTelEstado6.Text = "S5 :" + frmMain.txtmmbDescripcionSal5.Text
            frmMain.lblmmbEstado7.Text = "S6 :" + frmMain.txtmmbDescripcionSal6.Text
            frmMain.lblmmbTelEstado7.Text = "S6 :" + frmMain.txtmmbDescripcionSal6.Text
            frmMain.lblmmbEstado8.Text = "S7 :" + frmMain.txtmmbDescripcionSal7.Text
            frmMain.lblmmbTelEstado8.Text = "S7 :" + frmMain.txtmmbDescripcionSal7.Text
            frmMain.lblmmbEstado9.Text = "S8 :" + frmMain.txtmmbDescripcionSal8.Text
            frmMain.lblmmbTelEstado9.Text = "S8 :" + frmMain.txtmmbDescripcionSal8.Text
            frmMain.lblmmbEstado10.Text = "S9 :" + frmMain.txtmmbDescripcionSal9.Text
            frmMain.lblmmbTelEstado10.Text = "S9 :" + frmMain.txtmmbDescripcionSal9.Text

            ' The SP description from txtmmbDescripcionSalPot fills the labels numbered 5, the one
            ' pair the S1 to S9 sequence leaves free.
            frmMain.lblmmbEstado5.Text = "SP :" + frmMain.txtmmbDescripcionSalPot.Text
            frmMain.lblmmbTelEstado5.Text = "SP :" + frmMain.txtmmbDescripcionSalPot.Text

        Catch ex As Exception

        End Try

    End Sub

#End Region

End Module
