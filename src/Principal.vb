''' <summary>
''' Main form that shows checked times-table entries one at a time in a separate message form,
''' driven by two timers. Loading fills fifteen checked lists with the tables of 1 to 15, every item
''' checked. Start enables Activo, and each Activo tick collects the checked items of tb1, tb2, tb5
''' and tb10, shows the entry at index msac, and arms Tiempo, whose tick hides the message again.
''' The fields msac and msmx carry the cycle position between ticks, and Start resets msac. Stop
''' restores the controls and disables both timers, while minimizing hides the form until the tray
''' icon is clicked.
''' </summary>
Public Class Principal

    ''' <summary>
    ''' Index of the entry to show on the next Activo tick; it wraps back to 0 after the last entry.
    ''' </summary>
    Dim msac As Integer = 0
    ''' <summary>
    ''' Number of entries collected on the latest Activo tick.
    ''' </summary>
    Dim msmx As Integer = 0

    Private Sub Tiempo_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tiempo.Tick
        ' Tiempo disables itself, so each message is hidden once after one Tiempo interval;
        ' Activo_Tick enables it again for the next message.
        Tiempo.Enabled = False
        MensajeForm.Hide()
    End Sub
    Private Sub IniciarBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IniciarBtn.Click
        ' The lists and style buttons stay disabled while the cycle runs, so the selection and
        ' style cannot change until Stop enables them again.
        IniciarBtn.Enabled = False
        GrTimesTables.Enabled = False
        DetenerBtn.Enabled = True

        EditFuenteBtn.Enabled = False
        EditColorBtn.Enabled = False

        msac = 0

        ' The first message appears only after one full Activo interval, which is the designer
        ' value or the interval set by the previous run.
        Activo.Enabled = True
    End Sub
    Private Sub Activo_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Activo.Tick
        ' The list is rebuilt on every tick in list order (tb1, tb2, tb5, tb10), and within each
        ' list in checked order.
        Dim mensajes As New List(Of String)

        If tb1.CheckedItems.Count <> 0 Then
            For i = 0 To tb1.CheckedItems.Count - 1
                mensajes.Add(tb1.CheckedItems(i).ToString)
            Next
        End If

        If tb2.CheckedItems.Count <> 0 Then
            For i = 0 To tb2.CheckedItems.Count - 1
                mensajes.Add(tb2.CheckedItems(i).ToString)
            Next
        End If

        If tb5.CheckedItems.Count <> 0 Then
            For i = 0 To tb5.CheckedItems.Count - 1
                mensajes.Add(tb5.CheckedItems(i).ToString)
            Next
        End If

        If tb10.CheckedItems.Count <> 0 Then
            For i = 0 To tb10.CheckedItems.Count - 1
                mensajes.Add(tb10.CheckedItems(i).ToString)
            Next
        End If

        msmx = mensajes.Count

        ' The text is cleared first so the label stays empty when nothing is checked.
        MensajeForm.MensajeTexto.Text = ""

        ' With no checked entries nothing is shown, msac is left as it is, and Activo keeps
        ' ticking at its previous interval.
        If msmx > 0 Then
            ' Dura is used directly as milliseconds and Tem is scaled from seconds; for example,
            ' Tem = 3 gives 3000 ms. Both are re-read on every tick, so edits apply from the next
            ' message.
            Tiempo.Interval = Convert.ToInt32(Dura.Value)
            Activo.Interval = Convert.ToInt32(Tem.Value * 1000)

            MensajeForm.MensajeTexto.Text = mensajes(msac)

            MensajeForm.MensajeTexto.Font = ConfText.Font
            MensajeForm.MensajeTexto.ForeColor = ConfColor.Color


            ' This is the free room that keeps the label on the primary screen; for example, a
            ' 1920 px screen and a 300 px label give 1620.
            Dim width As Integer = Screen.PrimaryScreen.Bounds.Width - MensajeForm.MensajeTexto.Size.Width
            Dim height As Integer = Screen.PrimaryScreen.Bounds.Height - MensajeForm.MensajeTexto.Size.Height

            ' A negative room is clamped to 1, so Random.Next(0, 1) returns 0 and the form sits at
            ' the edge.
            If width < 0 Then width = 1
            If height < 0 Then height = 1

            If ub1.Checked = True Then
                Dim Aleatorio As Random
                Aleatorio = New Random
                ' Next's upper bound is exclusive, so x falls in 0 to width - 1.
                MensajeForm.Location = New Point(Aleatorio.Next(0, width), Aleatorio.Next(0, height))
            End If

            If ub2.Checked = True Then
                ' This is half the free room; for example, 1620 / 2 gives 810. CInt rounds halves
                ' to the nearest even integer.
                MensajeForm.Location = New Point(CInt(width / 2), CInt(height / 2))
            End If

            If ub3.Checked = True Then
                ' This places the form at the far corner of the free room, raised 30 px.
                MensajeForm.Location = New Point(width, height - 30)
            End If

            ' Tiempo is enabled just before Show, so the hide countdown starts as the message
            ' appears.
            Tiempo.Enabled = True
            MensajeForm.Show()

            ' The index advances cyclically; with 3 entries it runs 0, 1, 2, 0.
            If msac >= (msmx - 1) Then
                msac = 0
            Else
                msac += 1
            End If
        End If
    End Sub
    Private Sub DetenerBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetenerBtn.Click
        IniciarBtn.Enabled = True
        GrTimesTables.Enabled = True
        DetenerBtn.Enabled = False

        EditFuenteBtn.Enabled = True
        EditColorBtn.Enabled = True

        ' The message is hidden at once instead of waiting for Tiempo.
        MensajeForm.Hide()
        Tiempo.Enabled = False
        Activo.Enabled = False
    End Sub
    Private Sub EditarBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditFuenteBtn.Click
        ' The font dialog starts with the color currently chosen in the color dialog.
        ConfText.Color = ConfColor.Color
        ConfText.ShowDialog()
    End Sub
    Private Sub EditColorBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditColorBtn.Click
        ConfColor.ShowDialog()
    End Sub
    Private Sub Web_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Web.LinkClicked
        System.Diagnostics.Process.Start("http://www.velraria.example")
    End Sub
    Private Sub Tray_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Tray.MouseClick
        Me.Show()
        Me.WindowState = FormWindowState.Normal
    End Sub
    Private Sub Principal_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Minimizing hides the window; Tray_MouseClick shows it again.
        If Me.WindowState = FormWindowState.Minimized Then Me.Hide()
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
    Private Sub Principal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' List tbN receives table N; for example, x = 3 adds "2 X 3 = 6" to tb2. All items are
        ' added checked.
        Dim tabla As Integer = 1
        For x = 1 To 15
            tb1.Items.Add(tabla & " X " & x & " = " & (tabla * x), True)
            tb2.Items.Add((tabla + 1) & " X " & x & " = " & ((tabla + 1) * x), True)
            tb3.Items.Add((tabla + 2) & " X " & x & " = " & ((tabla + 2) * x), True)
            tb4.Items.Add((tabla + 3) & " X " & x & " = " & ((tabla + 3) * x), True)
            tb5.Items.Add((tabla + 4) & " X " & x & " = " & ((tabla + 4) * x), True)
            tb6.Items.Add((tabla + 5) & " X " & x & " = " & ((tabla + 5) * x), True)
            tb7.Items.Add((tabla + 6) & " X " & x & " = " & ((tabla + 6) * x), True)
            tb8.Items.Add((tabla + 7) & " X " & x & " = " & ((tabla + 7) * x), True)
            tb9.Items.Add((tabla + 8) & " X " & x & " = " & ((tabla + 8) * x), True)
            tb10.Items.Add((tabla + 9) & " X " & x & " = " & ((tabla + 9) * x), True)
            tb11.Items.Add((tabla + 10) & " X " & x & " = " & ((tabla + 10) * x), True)
            tb12.Items.Add((tabla + 11) & " X " & x & " = " & ((tabla + 11) * x), True)
            tb13.Items.Add((tabla + 12) & " X " & x & " = " & ((tabla + 12) * x), True)
            tb14.Items.Add((tabla + 13) & " X " & x & " = " & ((tabla + 13) * x), True)
            tb15.Items.Add((tabla + 14) & " X " & x & " = " & ((tabla + 14) * x), True)
        Next
    End Sub
    Private Sub IniciarBtn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles IniciarBtn.MouseEnter
        ' Ayuda shows hover help, and the shared MouseLeave handler clears it.
        Ayuda.Text = "Click to start displaying the selected times tables"
    End Sub
    Private Sub DetenerBtn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetenerBtn.MouseEnter
        Ayuda.Text = "Click to stop displaying the selected times tables"
    End Sub
    Private Sub tb1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb1.MouseEnter, tb2.MouseEnter, tb3.MouseEnter, tb4.MouseEnter, tb5.MouseEnter, tb6.MouseEnter, tb7.MouseEnter, tb8.MouseEnter, tb9.MouseEnter, tb10.MouseEnter, tb11.MouseEnter, tb12.MouseEnter, tb13.MouseEnter, tb14.MouseEnter, tb15.MouseEnter
        Ayuda.Text = "Click in the item to select/unselect the ones you want to pop"
    End Sub
    Private Sub IniciarBtn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles IniciarBtn.MouseLeave, DetenerBtn.MouseLeave, EditFuenteBtn.MouseLeave, EditColorBtn.MouseLeave, tb1.MouseLeave, tb2.MouseLeave, tb3.MouseLeave, tb4.MouseLeave, tb5.MouseLeave, tb6.MouseLeave, tb7.MouseLeave, tb8.MouseLeave, tb9.MouseLeave, tb10.MouseLeave, tb11.MouseLeave, tb12.MouseLeave, tb13.MouseLeave, tb14.MouseLeave, tb15.MouseLeave
        Ayuda.Text = ""
    End Sub
    Private Sub EditFuenteBtn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditFuenteBtn.MouseEnter
        Ayuda.Text = "Change the font type and size of the displayed messages"
    End Sub
    Private Sub EditColorBtn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditColorBtn.MouseEnter
        Ayuda.Text = "Change the color of the displayed messages"
    End Sub
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.ShowDialog()
    End Sub
    Private Sub BuyNowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuyNowToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.velraria.example/en/solutions/product/auriga")
    End Sub

End Class
