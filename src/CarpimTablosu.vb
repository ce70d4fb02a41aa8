''' <summary>
''' Shows entries from a multiplication table one at a time in a pop-up form on a timer. On load the
''' form fills fifteen checked list boxes with the products of 1 to 15, all checked. Start enables
''' Timer2. On each tick it rebuilds the message list from the checked items, shows the entry at the
''' shared index Sayac on MesajForm, places the form on screen and starts Timer1 to hide it again.
''' Stop reverses the control states and halts both timers. Minimizing hides the window, and
''' clicking the tray icon brings it back.
''' </summary>
Public Class CarpimTablosu

#Region " Form Codes "

    Private Sub CarpimTablosu_Load(ByVal sender As System.Object, _
                ByVal e As System.EventArgs) Handles MyBase.Load

        ' j stays 1, so the k-th box holds the table of k. For example, when i is 3, Besinci gets
        ' "5 . 3 = 15"; each item is added already checked.
        Dim j As Integer = 1
        For i As Integer = 1 To 15 Step 1
            BirinciKutu.Items.Add(j & " . " & i & " = " & j * i, True)
            IkinciKutu.Items.Add((j + 1) & " . " & i & " = " & (j + 1) * i, True)
            UcuncuKutu.Items.Add((j + 2) & " . " & i & " = " & (j + 2) * i, True)
            DorduncuKutu.Items.Add((j + 3) & " . " & i & " = " & (j + 3) * i, True)
            Besinci.Items.Add((j + 4) & " . " & i & " = " & (j + 4) * i, True)
            Altinci.Items.Add((j + 5) & " . " & i & " = " & (j + 5) * i, True)
            Yedinci.Items.Add((j + 6) & " . " & i & " = " & (j + 6) * i, True)
            Sekizinci.Items.Add((j + 7) & " . " & i & " = " & (j + 7) * i, True)
            Dokuzuncu.Items.Add((j + 8) & " . " & i & " = " & (j + 8) * i, True)
            Onuncu.Items.Add((j + 9) & " . " & i & " = " & (j + 9) * i, True)
            Onbirinci.Items.Add((j + 10) & " . " & i & " = " & (j + 10) * i, True)
            OnIkinci.Items.Add((j + 11) & " . " & i & " = " & (j + 11) * i, True)
            Onucuncu.Items.Add((j + 12) & " . " & i & " = " & (j + 12) * i, True)
            OnDorduncu.Items.Add((j + 13) & " . " & i & " = " & (j + 13) * i, True)
            OnBesinci.Items.Add((j + 14) & " . " & i & " = " & (j + 14) * i, True)
        Next

    End Sub

#End Region

#Region " Custom Code "

    'Liste öğelerinin sayısı için dim oluştur
    Dim MesajlarinSayisi, Sayac As Integer

    ''' <summary>
    ''' Timer1 runs once per product: it turns itself off and hides the pop-up after the HizNud
    ''' delay.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        MesajForm.Hide()

    End Sub

    ''' <summary>
    ''' Font, colour and GroupBox3 are locked while running, so the values read on each tick cannot
    ''' change mid-run. Resetting Sayac makes each run start from the first message.
    ''' </summary>
    Private Sub BaslaButonu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BaslaButonu.Click
        BaslaButonu.Enabled = False
        GroupBox3.Enabled = False
        DurdurButonu.Enabled = True
        FontBtn.Enabled = False
        ColorBtn.Enabled = False
        Sayac = 0
        Timer2.Enabled = True

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' The list is rebuilt on every tick, so checking or unchecking items takes effect on the
        ' next message. Only BirinciKutu, IkinciKutu, Besinci and Onuncu are read, in that order,
        ' each in its own item order; with all four fully checked that is 60 messages.
        Dim Mesajlar As New Generic.List(Of String)

        If BirinciKutu.CheckedItems.Count <> 0 Then
            For i As Integer = 0 To BirinciKutu.CheckedItems.Count - 1 Step 1
                Mesajlar.Add(BirinciKutu.CheckedItems.Item(i).ToString)
            Next
        End If

        If IkinciKutu.CheckedItems.Count <> 0 Then
            For i As Integer = 0 To IkinciKutu.CheckedItems.Count - 1 Step 1
                Mesajlar.Add(IkinciKutu.CheckedItems.Item(i).ToString)
            Next
        End If

        If Besinci.CheckedItems.Count <> 0 Then
            For i As Integer = 0 To Besinci.CheckedItems.Count - 1 Step 1
                Mesajlar.Add(Besinci.CheckedItems.Item(i).ToString)
            Next
        End If

        If Onuncu.CheckedItems.Count <> 0 Then
            For i As Integer = 0 To Onuncu.CheckedItems.Count - 1 Step 1
                Mesajlar.Add(Onuncu.CheckedItems.Item(i).ToString)
            Next
        End If

        MesajlarinSayisi = Mesajlar.Count

        ' This loop runs at most once, and it uses the field Sayac as its variable. Reaching Next
        ' through devam adds 1 to Sayac, which is how the index moves on between ticks. With 3
        ' messages, the ticks show 0, 1 and 2; the third resets Sayac to 0, so the cycle repeats.
        For Sayac = Sayac To Sayac
            MesajForm.MesajTexto.Text = ""
            If MesajlarinSayisi > 0 Then
                ' HizNud is in milliseconds (10 to 1900), BeklemeNud in seconds (2 to 1000,
                ' so 2000 to 1,000,000 ms). New intervals apply from the next tick, so the first
                ' tick still uses the interval already set (200 at first).
                Timer1.Interval = CInt(HizNud.Value)
                Timer2.Interval = CInt(BeklemeNud.Value * 1000)
                MesajForm.MesajTexto.Text = Mesajlar.Item(Sayac)
                MesajForm.MesajTexto.Font = FontDialog1.Font
                MesajForm.MesajTexto.ForeColor = ColorDialog1.Color

                Dim SolSinir, TepeSinir As Integer
                ' The bounds come from the label's size, measured after the new text and font are
                ' assigned, not from MesajForm's own size.
                SolSinir = (Screen.PrimaryScreen.Bounds.Width - MesajForm.MesajTexto.Size.Width)
                TepeSinir = (Screen.PrimaryScreen.Bounds.Height - MesajForm.MesajTexto.Size.Height)

                ' A negative bound would make Random.Next(0, max) throw. Clamped to 1, Next(0, 1)
                ' always returns 0.
                If SolSinir < 0 Then SolSinir = 1
                If TepeSinir < 0 Then TepeSinir = 1


                ' Because Next's upper bound is exclusive, x falls in 0 to SolSinir-1. If none of
                ' the three radios is checked, the form keeps its previous location.
                If RandomRadio.Checked = True Then
                    'Random sınıfından bir Dim oluştur ve ata (Rsayi)
                    Dim Rsayi As New Random

                    'Dim oluştur ve bir sayı ata
                    Dim SolSayi As Integer = Rsayi.Next(0, SolSinir)

                    'Tekrar oluştur ve bir sayı ata
                    Dim TepeSayi As Integer = Rsayi.Next(0, TepeSinir)

                    MesajForm.Location = New Point(SolSayi, TepeSayi)
                End If

                ' CInt rounds halves to even: 1025/2 gives 512, while 1027/2 gives 514. On a
                ' 1920-wide screen with a 300-wide label, x is 810.
                If OrtadanRadio.Checked = True Then
                    'Aynı işlemi burada yaparız :)
                    'Dim oluştur ve bir sayı ata
                    Dim SolSayi As Integer = CInt(SolSinir / 2)

                    'Tekrar oluştur ve bir sayı ata
                    Dim TepeSayi As Integer = CInt(TepeSinir / 2)

                    MesajForm.Location = New Point(SolSayi, TepeSayi)
                End If

                ' This puts the form at the right edge and 30 pixels above the lowest fit. For
                ' example, with a height of 1080 and a 40-high label, y is 1010.
                If AltaRadio.Checked = True Then
                    'Aynı işlemi burada yaparız :)
                    'Dim oluştur ve bir sayı ata
                    Dim SolSayi As Integer = SolSinir
                    Dim TepeSayi As Integer = TepeSinir - 30

                    MesajForm.Location = New Point(SolSayi, TepeSayi)
                End If

                ' HizNud tops out at 1900 ms, below BeklemeNud's 2000 ms minimum, so Timer1 hides
                ' each message before Timer2 shows the next.
                Timer1.Enabled = True
                MesajForm.Show()

                ' Exit Sub skips Next, so Sayac stays at the reset 0 and is not incremented to 1.
                If Sayac < MesajlarinSayisi - 1 Then
                    GoTo devam
                Else
                    Sayac = 0
                    Exit Sub
                End If
            Else
                ' With nothing checked, Sayac is left unchanged and nothing is shown. Timer2 keeps
                ' polling at its last interval until items are checked again or Stop is pressed.
                Exit For
            End If
devam:
        Next

    End Sub

    ''' <summary>
    ''' Sayac is not reset here; Start resets it on the next run.
    ''' </summary>
    Private Sub DurdurButonu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DurdurButonu.Click
        BaslaButonu.Enabled = True
        GroupBox3.Enabled = True
        DurdurButonu.Enabled = False
        FontBtn.Enabled = True
        ColorBtn.Enabled = True
        MesajForm.Hide()
        Timer1.Enabled = False
        Timer2.Enabled = False

    End Sub

    Private Sub FontBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontBtn.Click
        ' Only FontDialog1.Font is read back for the pop-up; its text colour always comes from
        ' ColorDialog1.
        FontDialog1.Color = ColorDialog1.Color
        FontDialog1.ShowDialog()

    End Sub

    Private Sub ColorBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorBtn.Click
        ColorDialog1.ShowDialog()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the site with the system's default handler for the URL.
        Process.Start("http://renlavan.net")

    End Sub

    Private Sub NotifyIcon1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseClick
        ' The form was hidden on minimize, so it must be shown before its window state is
        ' restored.
        MyBase.Show()
        Me.WindowState = FormWindowState.Normal

    End Sub
    Private Sub CarpimTablosu_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Hiding on minimize leaves the tray icon as the way to bring the window back.
        If Me.WindowState = FormWindowState.Minimized Then
            Me.Hide()
        End If

    End Sub

    Private Sub CikisToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CikisToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub BaslaButonu_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BaslaButonu.MouseEnter
        ' Only BaslaButonu clears the status text on mouse leave; the other hints stay until
        ' another hint replaces them.
        ToolStripStatusLabel1.Text = "Seçili Tablo Başlasın!"
    End Sub
    Private Sub DurdurButonu_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DurdurButonu.MouseEnter
        ToolStripStatusLabel1.Text = "İşlem Durdurulsun!"
    End Sub
    Private Sub BirinciKutu_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BirinciKutu.MouseEnter
        ToolStripStatusLabel1.Text = "Toplamalardan seçim yap!"
    End Sub
    Private Sub BaslaButonu_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BaslaButonu.MouseLeave
        ToolStripStatusLabel1.Text = ""
    End Sub
    Private Sub FontBtn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles FontBtn.MouseEnter
        ToolStripStatusLabel1.Text = "Yazı tipini değiştir!"
    End Sub
    Private Sub ColorBtn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorBtn.MouseEnter
        ToolStripStatusLabel1.Text = "Yazı renklerini değiştir!"
    End Sub

    Private Sub MenuHakkinda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_Hakkinda.Click
        ' The About form opens modally, so this form waits until it closes.
        About.ShowDialog()
    End Sub

    Private Sub MenuBilgisayar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_Bilgisayar.Click
        Process.Start("http://www.ahnbilgisayar.com")
    End Sub
#End Region

End Class
