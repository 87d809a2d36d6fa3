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

    ''' <summary>Runs a step on the program's thread and returns when it (and any dialog) ended.</summary>
    Public Shared Sub Ui(paso As Action)
        Formulario.Invoke(paso)
    End Sub

    Public Shared Function Ui(Of T)(paso As Func(Of T)) As T
        Return CType(Formulario.Invoke(paso), T)
    End Function

    ''' <summary>
    ''' Queues the answers for the next dialogs, in order: a MsgBoxResult for a message box, a
    ''' String for an input box or a file dialog's file name. With no answer queued a message box
    ''' gets OK (or Yes) and an input box or file dialog is cancelled.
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

    Private Shared Sub ContestarDialogos(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If TypeOf f Is Transceiver.frmMain OrElse Not f.Visible OrElse Not f.Modal Then Continue For
            Dim respuesta As Object = Nothing
            SyncLock respuestas
                If respuestas.Count > 0 Then respuesta = respuestas.Dequeue()
            End SyncLock
            If TypeOf f Is Transceiver.AcercaDe Then
                f.Close()
            ElseIf f.GetType().Name = "MessageBoxForm" Then
                Dim texto = String.Join(" ", f.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
                    .Where(Function(c) c.FieldType Is GetType(String)).Select(Function(c) CStr(c.GetValue(f))))
                SyncLock respuestas
                    Mensajes.Add(texto)
                End SyncLock
                Dim buscado As DialogResult = If(respuesta Is Nothing, DialogResult.OK, CType(CInt(respuesta), DialogResult))
                Dim botones = Todos(f).OfType(Of Button)().ToList()
                Dim boton = botones.FirstOrDefault(Function(b) b.DialogResult = buscado)
                If boton Is Nothing AndAlso respuesta Is Nothing Then boton = botones.FirstOrDefault(Function(b) b.DialogResult = DialogResult.Yes)
                If boton IsNot Nothing Then boton.PerformClick() Else f.DialogResult = buscado
            Else
                Dim caja = Todos(f).OfType(Of TextBox)().FirstOrDefault()
                If respuesta IsNot Nothing AndAlso caja IsNot Nothing Then caja.Text = CStr(respuesta)
                Dim boton = Todos(f).OfType(Of Button)().FirstOrDefault(Function(b) b.DialogResult = If(respuesta Is Nothing, DialogResult.Cancel, DialogResult.OK))
                If boton IsNot Nothing Then boton.PerformClick() Else f.DialogResult = If(respuesta Is Nothing, DialogResult.Cancel, DialogResult.OK)
            End If
        Next
    End Sub

    ''' <summary>Ends the program's message loop once every test of the collection has run.</summary>
    Public Shared Sub Terminar()
        If hilo Is Nothing Then Return
        Formulario.Invoke(New Action(AddressOf Application.ExitThread))
        hilo.Join(10000)
    End Sub

    Private Shared Iterator Function Todos(c As Control) As IEnumerable(Of Control)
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
