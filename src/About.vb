''' <summary>
''' About dialog: the program's title and version. OK closes it.
''' </summary>
Public Class About

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Titulo.Text = My.Application.Info.Title & " " & My.Application.Info.Version.ToString
    End Sub

End Class
