''' <summary>
''' Starts the whole program through Ejecutar, as its Main does, and inspects the main window once
''' it is shown, then closes it so that Run returns. Values are copied out inside the callback and
''' checked only after Ejecutar reports True, meaning the program ended within 10 s.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartOpensMainWindowWithFifteenTablesOfCheckedFacts()
        Dim titulo = "", estado = "", conIconos = False
        Dim tablas As New List(Of List(Of String))
        Dim marcados As New List(Of Integer)
        Assert.True(Ejecutar(Sub(f)
                                 titulo = f.Text
                                 estado = f.Ayuda.Text
                                 conIconos = f.Icon IsNot Nothing AndAlso f.Tray.Icon IsNot Nothing AndAlso f.Tray.Visible
                                 For n = 1 To 15
                                     ' Tables are found by control name, from tb1 to tb15.
                                     Dim tb = CType(f.GrTimesTables.Controls("tb" & n), CheckedListBox)
                                     tablas.Add(tb.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToList())
                                     marcados.Add(tb.CheckedItems.Count)
                                 Next
                                 ' Closing the main window ends app.Run, which lets Ejecutar
                                 ' return.
                                 f.Close()
                             End Sub))
        Assert.Equal("Auriga - Times Tables", titulo)
        Assert.Equal("Ready", estado)
        Assert.True(conIconos)
        For tabla = 1 To 15
            Dim n = tabla
            Assert.Equal(Enumerable.Range(1, 15).Select(Function(x) n & " X " & x & " = " & (n * x)), tablas(n - 1))
            Assert.Equal(15, marcados(n - 1))
        Next
        ' Spot check: index 2 is table 3 and index 3 is its fourth fact.
        Assert.Equal("3 X 4 = 12", tablas(2)(3))
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindowAndEndsTheProgram()
        Dim principal As AurigaDemo.Principal = Nothing
        Assert.True(Ejecutar(Sub(f)
                                 principal = f
                                 ' Exit alone must end the program, and the form is disposed once
                                 ' Run has returned.
                                 f.ExitToolStripMenuItem.PerformClick()
                             End Sub))
        Assert.True(principal.IsDisposed)
    End Sub

End Class
