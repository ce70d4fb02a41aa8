''' <summary>
''' The main window's jobs, each through its own wiring: button clicks, the timers' Tick and the
''' mouse and tray events that its handlers are joined to.
''' </summary>
Public Class CarpimTablosuTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so each test gets its own window,
    ''' shown in the constructor and disposed in Dispose.
    ''' </summary>
    Private ReadOnly Pencere As New CarpimTablosu
    ''' <summary>
    ''' This is the My.Forms default instance, not a fresh form, and Dispose only hides it. The same
    ''' pop-up, with the text, font and colour it last got, therefore carries over from test to
    ''' test.
    ''' </summary>
    Private ReadOnly Mesaj As MesajForm = Hendese.My.MyProject.Forms.MesajForm

    Public Sub New()
        ' Showing the window creates it on screen before any test clicks its buttons or raises its
        ' events.
        Pencere.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Mesaj.Hide()
        Pencere.Dispose()
    End Sub

    ''' <summary>
    ''' Calls the protected or private method that raises an event, as Windows Forms does.
    ''' </summary>
    Private Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        ' GetMethod also searches base classes for protected instance members, so inherited
        ' methods such as OnTick or OnMouseEnter are found. A name that matches nothing gives
        ' Nothing, and the Invoke then throws.
        target.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

    ''' <summary>
    ''' Lets the window manager's answers come in, for five seconds at most.
    ''' </summary>
    Private Shared Sub PumpUntil(ByVal condition As Func(Of Boolean))
        ' The deadline is fixed once. If the condition never comes true, the loop gives up after
        ' five seconds and the caller's Assert reports the failure.
        Dim until As Date = Date.Now.AddSeconds(5)
        While Not condition() AndAlso Date.Now < until
            ' DoEvents handles queued window messages, such as those that minimizing or restoring
            ' sends. The short Sleep keeps the loop from spinning flat out.
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    Private Sub Tick()
        ' Raising OnTick directly shows the next product at once, instead of waiting for Timer2's
        ' interval.
        Raise(Pencere.Timer2, "OnTick", EventArgs.Empty)
    End Sub

    Private Sub UncheckAll()
        ' The typed loop variable casts each child of GroupBox3. A control there that is not a
        ' CheckedListBox would throw InvalidCastException.
        For Each box As CheckedListBox In Pencere.GroupBox3.Controls
            For i As Integer = 0 To box.Items.Count - 1
                box.SetItemChecked(i, False)
            Next
        Next
    End Sub

    <Fact>
    Public Sub ShowShowsTheCheckedProductsOfTheDemoTablesInTurnAndTimer1HidesThem()
        UncheckAll()
        ' Item i of table n reads "n . i = n*i", so index 2 here is "1 . 3 = 3" and Onuncu's index
        ' 14 is "10 . 15 = 150".
        Pencere.BirinciKutu.SetItemChecked(2, True)
        Pencere.UcuncuKutu.SetItemChecked(0, True)
        Pencere.Besinci.SetItemChecked(0, True)
        Pencere.Onuncu.SetItemChecked(14, True)
        ' The speed becomes Timer1's interval in milliseconds (500), and the wait in seconds
        ' becomes Timer2's (3 × 1000 = 3000), as the Asserts after the loop check.
        Pencere.HizNud.Value = 500
        Pencere.BeklemeNud.Value = 3
        Pencere.BaslaButonu.PerformClick()
        Assert.False(Pencere.GroupBox3.Enabled)
        Assert.False(Pencere.FontBtn.Enabled)
        Assert.False(Pencere.ColorBtn.Enabled)

        Dim shown As New List(Of String)
        For time As Integer = 1 To 4
            Tick()
            Assert.True(Mesaj.Visible)
            shown.Add(Mesaj.MesajTexto.Text)
        Next
        ' UcuncuKutu's checked "3 . 1 = 3" is absent. Only Birinci, Besinci and Onuncu appear, in
        ' that order, and the fourth tick wraps back to the first.
        Assert.Equal(New String() {"1 . 3 = 3", "5 . 1 = 5", "10 . 15 = 150", "1 . 3 = 3"}, shown)
        Assert.Equal(500, Pencere.Timer1.Interval)
        Assert.Equal(3000, Pencere.Timer2.Interval)

        ' Timer1's tick hides the pop-up and also turns Timer1 itself off.
        Raise(Pencere.Timer1, "OnTick", EventArgs.Empty)
        Assert.False(Mesaj.Visible)
        Assert.False(Pencere.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub ShowWithNothingCheckedLeavesThePopUpHidden()
        UncheckAll()
        Pencere.BaslaButonu.PerformClick()
        ' With nothing checked, a tick finds nothing to show, so the pop-up stays hidden with
        ' empty text.
        Tick()
        Assert.False(Mesaj.Visible)
        Assert.Equal("", Mesaj.MesajTexto.Text)
    End Sub

    <Fact>
    Public Sub ThePopUpComesOutWhereCikisYonuSays()
        Dim screenSize As Size = Screen.PrimaryScreen.Bounds.Size
        Pencere.BaslaButonu.PerformClick()

        Pencere.OrtadanRadio.Checked = True
        Tick()
        ' Positions are computed from the label's size, not the pop-up form's. Example: a
        ' 1920×1080 screen and a 200×50 label leave 1720×1030 free, so the centre is (860, 515).
        ' CInt rounds a .5 half to even.
        Dim free As Size = screenSize - Mesaj.MesajTexto.Size
        Assert.Equal(New Point(CInt(free.Width / 2), CInt(free.Height / 2)), Mesaj.Location)

        Pencere.AltaRadio.Checked = True
        Tick()
        free = screenSize - Mesaj.MesajTexto.Size
        ' Bottom placement sits at the free width and 30 pixels above the free height, so the same
        ' example gives (1720, 1000).
        Assert.Equal(New Point(free.Width, free.Height - 30), Mesaj.Location)

        Pencere.RandomRadio.Checked = True
        Tick()
        free = screenSize - Mesaj.MesajTexto.Size
        ' Random placement stays within 0 to free − 1 on both axes, which keeps the whole label on
        ' the screen.
        Assert.InRange(Mesaj.Left, 0, free.Width - 1)
        Assert.InRange(Mesaj.Top, 0, free.Height - 1)
    End Sub

    <Fact>
    Public Sub DurdurHidesThePopUpStopsTheTimersAndUnlocks()
        Pencere.BaslaButonu.PerformClick()
        Tick()
        Assert.True(Mesaj.Visible)
        ' Durdur undoes every lock that Basla set and disables itself.
        Pencere.DurdurButonu.PerformClick()
        Assert.False(Mesaj.Visible)
        Assert.False(Pencere.Timer1.Enabled)
        Assert.False(Pencere.Timer2.Enabled)
        Assert.True(Pencere.BaslaButonu.Enabled)
        Assert.True(Pencere.GroupBox3.Enabled)
        Assert.True(Pencere.FontBtn.Enabled)
        Assert.True(Pencere.ColorBtn.Enabled)
        Assert.False(Pencere.DurdurButonu.Enabled)
    End Sub

    <Fact>
    Public Sub FontAndRenkOpenTheirDialogsAndThePopUpTakesTheirChoice()
        ' The colour is set before the font dialog opens, so the later Assert shows that FontBtn
        ' copies ColorDialog1's colour into FontDialog1.
        Pencere.ColorDialog1.Color = Color.Blue
        Dim fontDialogColor As Color
        ProgramTests.OnFirstIdle(Sub() Pencere.FontBtn.PerformClick(),
                                 Sub()
                                     fontDialogColor = Pencere.FontDialog1.Color
                                     ' The click blocks in a modal loop until this closes the
                                     ' single modal form, and only then does PerformClick return.
                                     Application.OpenForms.OfType(Of Form)().Single(Function(f) f.Modal).Close()
                                 End Sub)
        Assert.Equal(Color.Blue, fontDialogColor)
        ProgramTests.OnFirstIdle(Sub() Pencere.ColorBtn.PerformClick(),
                                 Sub() Application.OpenForms.OfType(Of Form)().Single(Function(f) f.Modal).Close())

        ' Setting the dialogs' values directly stands in for a user's choice. Basla and a tick
        ' then copy them onto the label.
        Pencere.FontDialog1.Font = New Font(FontFamily.GenericSerif, 20)
        Pencere.ColorDialog1.Color = Color.Green
        Pencere.BaslaButonu.PerformClick()
        Tick()
        Assert.Equal(Pencere.FontDialog1.Font, Mesaj.MesajTexto.Font)
        Assert.Equal(Color.Green, Mesaj.MesajTexto.ForeColor)
    End Sub

    <Fact>
    Public Sub TheStatusBarHintsFollowTheMouse()
        Dim hints As New Dictionary(Of Control, String) From {
            {Pencere.BaslaButonu, "Seçili Tablo Başlasın!"}, {Pencere.DurdurButonu, "İşlem Durdurulsun!"},
            {Pencere.BirinciKutu, "Toplamalardan seçim yap!"}, {Pencere.FontBtn, "Yazı tipini değiştir!"},
            {Pencere.ColorBtn, "Yazı renklerini değiştir!"}}
        For Each hint As KeyValuePair(Of Control, String) In hints
            ' MouseEnter on each control writes its own hint into the status bar.
            Raise(hint.Key, "OnMouseEnter", EventArgs.Empty)
            Assert.Equal(hint.Value, Pencere.ToolStripStatusLabel1.Text)
        Next
        Raise(Pencere.BaslaButonu, "OnMouseLeave", EventArgs.Empty)
        ' Leaving clears the hint to an empty string.
        Assert.Equal("", Pencere.ToolStripStatusLabel1.Text)
    End Sub

    <Fact>
    Public Sub MinimizingHidesTheWindowAndTheTrayIconBringsItBack()
        Pencere.WindowState = FormWindowState.Minimized
        ' Hiding follows from the window messages that minimizing sends, so the loop pumps
        ' messages until the window is gone.
        PumpUntil(Function() Not Pencere.Visible)
        Assert.False(Pencere.Visible)
        ' This is a single left click at (0, 0) with no wheel movement.
        Raise(Pencere.NotifyIcon1, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        PumpUntil(Function() Pencere.WindowState = FormWindowState.Normal)
        Assert.Equal(FormWindowState.Normal, Pencere.WindowState)
    End Sub
End Class
