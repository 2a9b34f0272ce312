''' <summary>
''' Pop-up that shows one fact at a time. Principal sets its text, font, colour and Location.
''' </summary>
Public Class MensajeForm

End Class
