Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.AurigaDemo.Principal
        End Sub

    End Class

End Namespace
