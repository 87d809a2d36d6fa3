' Test helper: starts the program through its own entry point on one STA thread, runs each test
' step on that thread (where the form's default instance lives) and answers its dialogs.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public NotInheritable Class Programa

    Private Shared hilo As Thread
    Private Shared ventana As Transceiver.frmMain
    Private Shared ReadOnly listo As New ManualResetEvent(False)
    Private Shared ReadOnly respuestas As New Queue(Of Object)

    ''' <summary>Texts of the message boxes shown since the last Responder call.</summary>
    Public Shared ReadOnly Mensajes As New List(Of String)

    Public Shared ReadOnly Property Formulario As Transceiver.frmMain
        Get
            SyncLock respuestas
                If hilo Is Nothing Then
                    hilo = New Thread(AddressOf Ejecutar)
                    hilo.SetApartmentState(ApartmentState.STA)
                    hilo.IsBackground = True
                    hilo.Start()
                End If
            End SyncLock
            If Not listo.WaitOne(120000) Then Throw New TimeoutException("El programa no arrancó")
            Return ventana
        End Get
    End Property

    Private Shared Sub Ejecutar()
        Dim temporizador As New Windows.Forms.Timer With {.Interval = 40}
        AddHandler temporizador.Tick, AddressOf ContestarDialogos
        temporizador.Start()
        AddHandler Application.Idle, AddressOf AlEstarInactivo
        Dim inicio = GetType(Transceiver.frmMain).Assembly.EntryPoint
        inicio.Invoke(Nothing, If(inicio.GetParameters().Length = 0, Nothing, New Object() {New String() {}}))
    End Sub

    Private Shared Sub AlEstarInactivo(sender As Object, e As EventArgs)
        If ventana IsNot Nothing Then Return
        ventana = Application.OpenForms.OfType(Of Transceiver.frmMain)().FirstOrDefault()
        If ventana IsNot Nothing AndAlso ventana.Visible Then listo.Set() Else ventana = Nothing
    End Sub

    Private Shared dispositivo As DeviceStub.Dispositivo

    ''' <summary>The device stand-in of stubs/, started once on a free loopback port.</summary>
    Public Shared ReadOnly Property Equipo As DeviceStub.Dispositivo
        Get
            SyncLock respuestas
                If dispositivo Is Nothing Then
                    dispositivo = New DeviceStub.Dispositivo()
                    dispositivo.Start(0, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "dispositivos.txt"))
                End If
            End SyncLock
            Return dispositivo
        End Get
    End Property

    ''' <summary>
    ''' Connects the program to the stand-in as a user does on the Configuración tab (TCP,
    ''' 127.0.0.1, its port), with one try a frame and short timeouts.
    ''' </summary>
    Public Shared Sub Conectar()
        Dim puerto = Equipo.Puerto
        Ui(Sub()
               Dim f = Formulario
               f.nudMaxReintentos.Value = 1
               f.nudTimeOutCable.Value = 1500
               f.nudtimeOutRadio.Value = 1500
               If Global.Transceiver.Mod_TRNS_Main.PuertoConectado Then Return
               f.TabControlPrincipal.SelectedTab = f.tabConfiguracion
               f.rbnConexionTCP.Checked = True
               f.cboxListaIPsFavoritas.Text = "127.0.0.1"
               f.nudConexionPuerto.Value = puerto
               f.btnConectar.PerformClick()
           End Sub)
        Assert.True(Ui(Function() Global.Transceiver.Mod_TRNS_Main.PuertoConectado), "Sin conexión: " & String.Join(" | ", Mensajes))
    End Sub

    ''' <summary>Runs a step on the program's thread and returns when it (and any dialog) ended.</summary>
    Public Shared Sub Ui(paso As Action)
        Formulario.Invoke(paso)
    End Sub

    Public Shared Function Ui(Of T)(paso As Func(Of T)) As T
        Return CType(Formulario.Invoke(paso), T)
    End Function

    ''' <summary>
    ''' Queues the answers for the next dialogs, in order: a MsgBoxResult for a message box, a
    ''' String for an input box or a file dialog's file name. A dialog whose kind of answer is not
    ''' next in the queue gets OK (or Yes) for a message box, Cancel otherwise.
    ''' </summary>
    Public Shared Sub Responder(ParamArray valores() As Object)
        SyncLock respuestas
            respuestas.Clear()
            Mensajes.Clear()
            For Each v In valores
                respuestas.Enqueue(v)
            Next
        End SyncLock
    End Sub

    ' Takes the next queued answer when it is of the kind the dialog wants.
    Private Shared Function Siguiente(Of T)() As Object
        SyncLock respuestas
            If respuestas.Count > 0 AndAlso TypeOf respuestas.Peek() Is T Then Return respuestas.Dequeue()
        End SyncLock
        Return Nothing
    End Function

    ' Only the newest open dialog is answered: one opened by another (a file dialog's overwrite
    ' question) is the one waiting.
    Private Shared Sub ContestarDialogos(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToArray()
            If TypeOf f Is Transceiver.frmMain OrElse Not f.Visible OrElse Not f.Modal Then Continue For
            Dim dialogo = TryCast(f.GetType().GetField("owner", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)?.GetValue(f), FileDialog)
            If TypeOf f Is Transceiver.AcercaDe Then
                f.Close()
            ElseIf f.GetType().Name = "MessageBoxForm" Then
                Dim texto = String.Join(" ", f.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
                    .Where(Function(c) c.FieldType Is GetType(String)).Select(Function(c) CStr(c.GetValue(f))))
                SyncLock respuestas
                    Mensajes.Add(texto)
                End SyncLock
                Dim respuesta = Siguiente(Of MsgBoxResult)()
                Dim buscado As DialogResult = If(respuesta Is Nothing, DialogResult.OK, CType(CInt(respuesta), DialogResult))
                Dim botones = Todos(f).OfType(Of Button)().ToList()
                Dim boton = botones.FirstOrDefault(Function(b) b.DialogResult = buscado)
                If boton Is Nothing AndAlso respuesta Is Nothing Then boton = botones.FirstOrDefault(Function(b) b.DialogResult = DialogResult.Yes)
                If boton IsNot Nothing Then boton.PerformClick() Else f.DialogResult = buscado
            ElseIf dialogo IsNot Nothing Then
                ' Mono's own file dialog: the name goes in its file-name box, then Open / Save.
                Dim campo = Function(n As String) GetType(FileDialog).GetField(n, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(dialogo)
                Dim respuesta = Siguiente(Of String)()
                If respuesta Is Nothing Then
                    CType(campo("cancelButton"), Button).PerformClick()
                Else
                    CType(campo("fileNameComboBox"), ComboBox).Text = CStr(respuesta)
                    ' Clicked after this tick, so that an overwrite question it opens is answered too.
                    f.BeginInvoke(New Action(AddressOf CType(campo("openSaveButton"), Button).PerformClick))
                End If
            Else
                Dim respuesta = Siguiente(Of String)()
                Dim caja = Todos(f).OfType(Of TextBox)().FirstOrDefault()
                If respuesta IsNot Nothing AndAlso caja IsNot Nothing Then caja.Text = CStr(respuesta)
                Dim boton = Todos(f).OfType(Of Button)().FirstOrDefault(Function(b) b.DialogResult = If(respuesta Is Nothing, DialogResult.Cancel, DialogResult.OK))
                If boton IsNot Nothing Then boton.PerformClick() Else f.DialogResult = If(respuesta Is Nothing, DialogResult.Cancel, DialogResult.OK)
            End If
            Exit For
        Next
    End Sub

    ''' <summary>Ends the program's message loop once every test of the collection has run.</summary>
    Public Shared Sub Terminar()
        If hilo Is Nothing Then Return
        ' The program's socket reader is a foreground thread: the stand-in hangs up so it ends.
        dispositivo?.Stop()
        Formulario.Invoke(New Action(AddressOf Application.ExitThread))
        hilo.Join(10000)
    End Sub

    ''' <summary>A text of the loaded language file.</summary>
    Public Shared Function Texto(indice As Integer) As String
        Return Global.Transceiver.ModComun.mvarCadenasRecursos(indice)
    End Function

    ''' <summary>A beacon of the stand-in, by name.</summary>
    Public Shared Function Baliza(nombre As String) As DeviceStub.Baliza
        Return Equipo.Balizas.First(Function(b) b.Nombre = nombre)
    End Function

    ''' <summary>A control of the form, by name.</summary>
    Public Shared Function Control(nombre As String) As Control
        Return Formulario.Controls.Find(nombre, True)(0)
    End Function

    ''' <summary>Every control inside c, at any depth.</summary>
    Public Shared Iterator Function Todos(c As Control) As IEnumerable(Of Control)
        For Each h As Control In c.Controls
            Yield h
            For Each n In Todos(h)
                Yield n
            Next
        Next
    End Function

End Class

Public NotInheritable Class FinPrograma
    Implements IDisposable
    Public Sub Dispose() Implements IDisposable.Dispose
        Programa.Terminar()
    End Sub
End Class

' Every test class belongs to this collection: they share the one running program.
<CollectionDefinition("Programa")>
Public NotInheritable Class ColeccionPrograma
    Implements ICollectionFixture(Of FinPrograma)
End Class
