''' <summary>
''' Runs the program's own forms as the program joins them: My.Application for the start, the
''' default instance (My.Forms) of MensajeForm, and each event raised through the control's own
''' On... method, so that the Handles clauses of Principal answer it.
''' </summary>
Friend Module Programa

    Friend ReadOnly Property Mensaje As AurigaDemo.MensajeForm
        Get
            Return AurigaDemo.My.MyProject.Forms.MensajeForm
        End Get
    End Property

    ''' <summary>Raises the event Evento of the control or component, e.g. Tick or MouseEnter.</summary>
    Friend Sub Lanzar(ByVal objeto As Object, ByVal evento As String, ByVal e As EventArgs)
        objeto.GetType().GetMethod("On" & evento, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).Invoke(objeto, New Object() {e})
    End Sub

    ''' <summary>Processes the window messages and timers until hecho is true, for ms milliseconds at most.</summary>
    Friend Sub Esperar(ByVal ms As Integer, ByVal hecho As Func(Of Boolean))
        Dim fin = Date.Now.AddMilliseconds(ms)
        Do While Date.Now < fin AndAlso Not hecho()
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Runs the program as its Main does (My.Application.Run) and, once the main form is shown,
    ''' calls accion on it. Returns False when the program had to be ended after 10 s.
    ''' </summary>
    Friend Function Ejecutar(ByVal accion As Action(Of AurigaDemo.Principal)) As Boolean
        Dim app = AurigaDemo.My.MyProject.Application
        Dim hecho = False, aTiempo = True
        Dim limite As New Timer With {.Interval = 10000}
        Dim enReposo As EventHandler = Sub(s, e)
                                           Dim principal = app.OpenForms.OfType(Of AurigaDemo.Principal)().FirstOrDefault()
                                           If hecho OrElse principal Is Nothing OrElse Not principal.Visible Then Return
                                           hecho = True
                                           accion(principal)
                                       End Sub
        AddHandler limite.Tick, Sub(s, e)
                                    aTiempo = False
                                    limite.Stop()
                                    app.OpenForms(0).Close()
                                End Sub
        AddHandler Application.Idle, enReposo
        limite.Start()
        ' The pointer rests off the window, as it does before a user moves it there.
        Cursor.Position = Point.Empty
        Try
            app.Run(New String() {})
        Finally
            RemoveHandler Application.Idle, enReposo
            limite.Stop()
        End Try
        Return aTiempo
    End Function

    ''' <summary>
    ''' Calls clic, which opens a modal window, and calls alAbrir on that window once it is open.
    ''' alAbrir must close it. Returns the window that was open.
    ''' </summary>
    Friend Function Dialogo(ByVal clic As Action, ByVal alAbrir As Action(Of Form)) As Form
        Dim abierto As Form = Nothing
        Dim antes = Application.OpenForms.Cast(Of Form)().ToList()
        Dim enReposo As EventHandler = Sub(s, e)
                                           If abierto IsNot Nothing Then Return
                                           abierto = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso Not antes.Contains(f))
                                           If abierto IsNot Nothing Then alAbrir(abierto)
                                       End Sub
        AddHandler Application.Idle, enReposo
        Try
            clic()
        Finally
            RemoveHandler Application.Idle, enReposo
        End Try
        Return abierto
    End Function

End Module
