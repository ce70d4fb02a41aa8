<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program as a user starts it, through its Main, and the dialogs that open over it.
''' </summary>
Public Class ProgramTests

    ''' <summary>
    ''' Runs act once, at the first idle moment of the message loop that start runs.
    ''' </summary>
    Friend Shared Sub OnFirstIdle(ByVal start As Action, ByVal act As Action)
        Dim done As Boolean = False
        Dim handler As EventHandler = Sub(sender, e)
                                          ' Idle fires many times, so the flag lets act run only
                                          ' once. It also records for the Assert below that act
                                          ' ran at all.
                                          If done Then Return
                                          done = True
                                          act()
                                      End Sub
        ' The handler goes on before start, because start blocks inside its own message loop.
        AddHandler Application.Idle, handler
        Try
            start()
        Finally
            ' Removing the handler in Finally keeps it from running during later tests, even when
            ' start throws.
            RemoveHandler Application.Idle, handler
        End Try
        ' This fails if start returned without its loop ever going idle.
        Assert.True(done)
    End Sub

    Private Shared Sub RunProgram(ByVal act As Action(Of CarpimTablosu))
        ' Main runs the program's message loop and returns only when the main window closes, so
        ' each act below ends by closing it.
        OnFirstIdle(Sub() Hendese.My.MyApplication.Main(New String() {}),
                    Sub() act(Application.OpenForms.OfType(Of CarpimTablosu)().Single()))
    End Sub

    <Fact>
    Public Sub StartOpensTheMainWindowWithTableNInBoxN()
        RunProgram(Sub(main)
                       Assert.True(main.Visible)
                       Assert.Equal("Çarpma Tablosu", main.Text)
                       Dim boxes() As CheckedListBox = {main.BirinciKutu, main.IkinciKutu, main.UcuncuKutu, main.DorduncuKutu,
                           main.Besinci, main.Altinci, main.Yedinci, main.Sekizinci, main.Dokuzuncu, main.Onuncu,
                           main.Onbirinci, main.OnIkinci, main.Onucuncu, main.OnDorduncu, main.OnBesinci}
                       For n As Integer = 1 To 15
                           ' At start, all 15 items in every box are checked.
                           Assert.Equal(15, boxes(n - 1).CheckedItems.Count)
                           For i As Integer = 1 To 15
                               ' Example: box 7, item 8 must read "7 . 8 = 56".
                               Assert.Equal(n & " . " & i & " = " & n * i, boxes(n - 1).Items(i - 1))
                           Next
                       Next
                       main.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub CikisClosesTheProgram()
        Dim main As CarpimTablosu = Nothing
        RunProgram(Sub(form)
                       main = form
                       main.CikisToolStripMenuItem.PerformClick()
                   End Sub)
        ' Çıkış disposes the main window, which also ends Main's loop.
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub HakkindaOpensTheAboutDialogAndTamamClosesIt()
        RunProgram(Sub(main)
                       ' Opening it twice checks that the About dialog opens again after Tamam has
                       ' closed it.
                       For time As Integer = 1 To 2
                           OnFirstIdle(Sub() main.Menu_Hakkinda.PerformClick(),
                                       Sub()
                                           ' This is the My.Forms default instance, the one that
                                           ' Hakkında shows.
                                           Dim about As About = Hendese.My.MyProject.Forms.About
                                           Assert.True(about.Visible)
                                           Assert.Equal("Hakkında", about.Text)
                                           about.TamamButonu.PerformClick()
                                       End Sub)
                           Assert.False(Hendese.My.MyProject.Forms.About.Visible)
                       Next
                       main.Close()
                   End Sub)
    End Sub
End Class
