''' <summary>
''' Checks Principal's window behaviour: the hover help in Ayuda, minimising to the tray and
''' restoring, the modal About box, and links opened in the browser. Events are raised through
''' Lanzar so Principal's Handles clauses answer with no real mouse. Navegador gets the opened
''' address from the file named by BROWSER_LOG, which the browser command writes to.
''' </summary>
Public Class WindowTests
    Inherits ConPrincipal

    <Fact>
    Public Sub HoverHelpTellsWhatTheControlDoesAndClearsOnLeave()
        Dim ayudas As New Dictionary(Of Control, String) From {
            {Form.IniciarBtn, "Click to start displaying the selected times tables"},
            {Form.DetenerBtn, "Click to stop displaying the selected times tables"},
            {Form.tb7, "Click in the item to select/unselect the ones you want to pop"},
            {Form.EditFuenteBtn, "Change the font type and size of the displayed messages"},
            {Form.EditColorBtn, "Change the color of the displayed messages"}}
        ' Each MouseLeave must clear the text, so that one control's help can't satisfy the next
        ' control's check.
        For Each ayuda In ayudas
            Lanzar(ayuda.Key, "MouseEnter", EventArgs.Empty)
            Assert.Equal(ayuda.Value, Form.Ayuda.Text)
            Lanzar(ayuda.Key, "MouseLeave", EventArgs.Empty)
            Assert.Equal("", Form.Ayuda.Text)
        Next
    End Sub

    ''' <summary>
    ''' Minimising and restoring are the window manager's work: tests/run runs this test under one.
    ''' Mono shows the window again through it, in state Normal.
    ''' </summary>
    <Fact, Trait("Needs", "WindowManager")>
    Public Sub MinimisingHidesTheWindowAndATrayClickBringsItBackNormal()
        Form.WindowState = FormWindowState.Minimized
        ' The window manager acts asynchronously, so the hide is awaited for up to 2 s.
        Esperar(2000, Function() Not Form.Visible)
        Assert.False(Form.Visible)
        ' A single left click on the tray icon, at (0, 0).
        Lanzar(Form.Tray, "MouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Esperar(2000, Function() Form.WindowState = FormWindowState.Normal)
        Assert.Equal(FormWindowState.Normal, Form.WindowState)
    End Sub

    <Fact>
    Public Sub AboutOpensModallyAndOKClosesIt()
        Dim modal = False
        Dim about = Dialogo(AddressOf Form.AboutToolStripMenuItem.PerformClick,
                            Sub(d)
                                ' Modal is read while the dialog is still open.
                                modal = d.Modal
                                ' OK must close the dialog here, because the click in Dialogo does
                                ' not return while the modal window is open.
                                CType(d, AurigaDemo.About).OKButton.PerformClick()
                            End Sub)
        Assert.IsType(Of AurigaDemo.About)(about)
        Assert.True(modal)
        Assert.False(about.Visible)
    End Sub

    ''' <summary>Calls clic and returns the address that reached the stand-in browser (stubs/browser.sh).</summary>
    Private Function Navegador(ByVal clic As Action) As String
        ' GetTempFileName creates an empty file, so the wait below goes on until something is
        ' written to it. The variable set in this process is inherited by the browser process that
        ' the click starts.
        Dim registro = IO.Path.GetTempFileName()
        Environment.SetEnvironmentVariable("BROWSER_LOG", registro)
        clic()
        ' The browser starts asynchronously, and Trim drops the trailing newline.
        Esperar(5000, Function() IO.File.ReadAllText(registro) <> "")
        Return IO.File.ReadAllText(registro).Trim()
    End Function

    <Fact>
    Public Sub WebsiteLinkOpensTheSiteInTheBrowser()
        ' LinkClicked is raised for the first link of the Web label.
        Assert.Equal("http://www.velraria.example", Navegador(Sub() Lanzar(Form.Web, "LinkClicked", New LinkLabelLinkClickedEventArgs(Form.Web.Links(0)))))
    End Sub

    <Fact>
    Public Sub BuyNowOpensTheProductPageInTheBrowser()
        Assert.Equal("http://www.velraria.example/en/solutions/product/auriga", Navegador(AddressOf Form.BuyNowToolStripMenuItem.PerformClick))
    End Sub

End Class
