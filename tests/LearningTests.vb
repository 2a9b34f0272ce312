''' <summary>
''' Runs Principal's learning cycle by firing the Activo timer's Tick directly and reading what the
''' message window shows after each tick. Each test starts from its own shown Principal.
''' SoloMarcados picks the checked facts, IniciarBtn starts the cycle, and Siguiente moves one fact
''' forward. The tests check the display order over tables 1, 2, 5 and 10, the wrap-around, the
''' three position modes, stopping and restarting, and that the chosen font and colour are used.
''' </summary>
Public Class LearningTests
    Inherits ConPrincipal

    ''' <summary>
    ''' Checks exactly the named items and unchecks every other item in every CheckedListBox of the
    ''' group, matching on the item's displayed text; a call with no arguments unchecks everything.
    ''' </summary>
    Private Sub SoloMarcados(ByVal ParamArray marcados As String())
        For Each tb In Form.GrTimesTables.Controls.OfType(Of CheckedListBox)()
            For i = 0 To tb.Items.Count - 1
                tb.SetItemChecked(i, marcados.Contains(tb.Items(i).ToString()))
            Next
        Next
    End Sub

    ''' <summary>
    ''' Raises Tick through Activo's OnTick so Principal's handler runs at once, with no wait for
    ''' the timer; a hidden message window gives Nothing, which is how the tests see that there was
    ''' nothing to show.
    ''' </summary>
    Private Function Siguiente() As String
        Lanzar(Form.Activo, "Tick", EventArgs.Empty)
        Return If(Mensaje.Visible, Mensaje.MensajeTexto.Text, Nothing)
    End Function

    <Fact>
    Public Sub StartLearningShowsCheckedFactsOfTables1_2_5_10InOrderAndHidesEachAfterBlinkTime()
        SoloMarcados("10 X 4 = 40", "5 X 15 = 75", "2 X 1 = 2", "1 X 3 = 3")
        Form.Dura.Value = 50
        Form.Tem.Value = 7
        Form.IniciarBtn.PerformClick()

        Assert.False(Form.IniciarBtn.Enabled Or Form.GrTimesTables.Enabled Or Form.EditFuenteBtn.Enabled Or Form.EditColorBtn.Enabled)
        Assert.True(Form.DetenerBtn.Enabled And Form.Activo.Enabled)
        ' The fifth call gives the first fact again, so the cycle wraps after the last checked
        ' fact.
        Assert.Equal({"1 X 3 = 3", "2 X 1 = 2", "5 X 15 = 75", "10 X 4 = 40", "1 X 3 = 3"}, {Siguiente(), Siguiente(), Siguiente(), Siguiente(), Siguiente()})
        Assert.Equal(50, Form.Tiempo.Interval)
        Assert.Equal(7000, Form.Activo.Interval)
        ' Tiempo runs for real here, through Esperar's DoEvents, and at 50 ms it should hide the
        ' message well within the 1 s limit.
        Esperar(1000, Function() Not Mensaje.Visible)
        Assert.False(Mensaje.Visible)
    End Sub

    <Fact>
    Public Sub NothingCheckedInTables1_2_5_10ShowsNothing()
        ' These facts belong only to tables 3 and 7, which the cycle never shows.
        SoloMarcados("3 X 4 = 12", "7 X 7 = 49")
        Form.IniciarBtn.PerformClick()
        Assert.Null(Siguiente())
        Assert.Equal("", Mensaje.MensajeTexto.Text)
    End Sub

    <Fact>
    Public Sub DemoShowsOnlyTables1_2_5_10EvenWithAllChecked()
        Form.IniciarBtn.PerformClick()
        ' 60 = 4 tables × 15 facts, all checked at start, so one full pass.
        Dim vistos = Enumerable.Range(1, 60).Select(Function(i) Siguiente()).ToList()
        Dim esperados = {1, 2, 5, 10}.SelectMany(Function(n) Enumerable.Range(1, 15).Select(Function(x) n & " X " & x & " = " & (n * x)))
        Assert.Equal(esperados, vistos)
        ' The 61st tick wraps back to the first fact.
        Assert.Equal("1 X 1 = 1", Siguiente())
    End Sub

    <Fact>
    Public Sub PositionIsRandomWithinScreenCenteredOrBottomRight()
        Form.IniciarBtn.PerformClick()
        Dim pantalla = Screen.PrimaryScreen.Bounds.Size
        Form.ub2.Checked = True
        Siguiente()
        ' Measured after a message is shown so the label has its size, then reused for the
        ' bottom-right check. For example, a 1920×1080 screen and a 200×50 label give 1720×1030
        ' free space and a centre of (860, 515).
        Dim libre = pantalla - Mensaje.MensajeTexto.Size
        Assert.Equal(New Point(CInt(libre.Width / 2), CInt(libre.Height / 2)), Mensaje.Location)
        Form.ub3.Checked = True
        Siguiente()
        ' Bottom-right keeps the message 30 pixels above the screen's lower edge.
        Assert.Equal(New Point(libre.Width, libre.Height - 30), Mensaje.Location)
        Form.ub1.Checked = True
        ' The random mode is sampled 20 times, and each position must keep the whole message on
        ' screen.
        For i = 1 To 20
            Siguiente()
            Assert.InRange(Mensaje.Left, 0, libre.Width)
            Assert.InRange(Mensaje.Top, 0, libre.Height)
        Next
    End Sub

    <Fact>
    Public Sub StopLearningHidesMessageStopsTimersAndNextStartBeginsAgain()
        Form.IniciarBtn.PerformClick()
        Siguiente()
        Siguiente()
        Form.DetenerBtn.PerformClick()

        Assert.False(Mensaje.Visible Or Form.Activo.Enabled Or Form.Tiempo.Enabled Or Form.DetenerBtn.Enabled)
        Assert.True(Form.IniciarBtn.Enabled And Form.GrTimesTables.Enabled And Form.EditFuenteBtn.Enabled And Form.EditColorBtn.Enabled)
        Form.IniciarBtn.PerformClick()
        ' After a restart the cycle begins again at the first fact instead of going on from the
        ' third.
        Assert.Equal("1 X 1 = 1", Siguiente())
    End Sub

    <Fact>
    Public Sub ChosenFontIsUsedByTheNextMessage()
        Dim fuente As New Font(FontFamily.GenericSerif, 36, FontStyle.Bold)
        ' The font dialog is opened and closed without a choice, and ConfText.Font is then set
        ' directly, so only its use by the next message is tested.
        Assert.NotNull(Dialogo(AddressOf Form.EditFuenteBtn.PerformClick, Sub(d) d.Close()))
        Form.ConfText.Font = fuente
        Form.IniciarBtn.PerformClick()
        Siguiente()
        Assert.Equal(fuente, Mensaje.MensajeTexto.Font)
    End Sub

    <Fact>
    Public Sub ChosenColorIsUsedByTheNextMessage()
        ' As with the font, the dialog is only opened and closed, and ConfColor.Color is set
        ' directly.
        Assert.NotNull(Dialogo(AddressOf Form.EditColorBtn.PerformClick, Sub(d) d.Close()))
        Form.ConfColor.Color = Color.Blue
        Form.IniciarBtn.PerformClick()
        Siguiente()
        Assert.Equal(Color.Blue, Mensaje.MensajeTexto.ForeColor)
    End Sub

End Class
