''' <summary>
''' Each test gets its own Principal, shown and loaded as the program shows it, and closes it
''' afterwards with the message window hidden.
''' </summary>
Public MustInherit Class ConPrincipal
    Implements IDisposable

    Protected ReadOnly Form As New AurigaDemo.Principal

    Protected Sub New()
        Form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Mensaje.Hide()
        Form.Close()
    End Sub

End Class
