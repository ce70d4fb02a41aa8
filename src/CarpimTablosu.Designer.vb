<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CarpimTablosu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer = Nothing

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.HizNud = New System.Windows.Forms.NumericUpDown
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.DurdurButonu = New System.Windows.Forms.Button
        Me.BaslaButonu = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.OnBesinci = New System.Windows.Forms.CheckedListBox
        Me.OnDorduncu = New System.Windows.Forms.CheckedListBox
        Me.Onucuncu = New System.Windows.Forms.CheckedListBox
        Me.OnIkinci = New System.Windows.Forms.CheckedListBox
        Me.Onbirinci = New System.Windows.Forms.CheckedListBox
        Me.Onuncu = New System.Windows.Forms.CheckedListBox
        Me.Dokuzuncu = New System.Windows.Forms.CheckedListBox
        Me.Sekizinci = New System.Windows.Forms.CheckedListBox
        Me.Yedinci = New System.Windows.Forms.CheckedListBox
        Me.Altinci = New System.Windows.Forms.CheckedListBox
        Me.Besinci = New System.Windows.Forms.CheckedListBox
        Me.DorduncuKutu = New System.Windows.Forms.CheckedListBox
        Me.UcuncuKutu = New System.Windows.Forms.CheckedListBox
        Me.IkinciKutu = New System.Windows.Forms.CheckedListBox
        Me.BirinciKutu = New System.Windows.Forms.CheckedListBox
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ColorBtn = New System.Windows.Forms.Button
        Me.FontBtn = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.AltaRadio = New System.Windows.Forms.RadioButton
        Me.OrtadanRadio = New System.Windows.Forms.RadioButton
        Me.RandomRadio = New System.Windows.Forms.RadioButton
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.BeklemeNud = New System.Windows.Forms.NumericUpDown
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.DosyaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CikisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Bilgisayar = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Hakkinda = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.HizNud, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.BeklemeNud, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.HizNud)
        Me.GroupBox1.Location = New System.Drawing.Point(343, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(152, 56)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Hız"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(75, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Saniyede"
        '
        'HizNud
        '
        Me.HizNud.BackColor = System.Drawing.Color.White
        Me.HizNud.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.HizNud.Location = New System.Drawing.Point(15, 21)
        Me.HizNud.Maximum = New Decimal(New Integer() {1900, 0, 0, 0})
        Me.HizNud.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.HizNud.Name = "HizNud"
        Me.HizNud.ReadOnly = True
        Me.HizNud.Size = New System.Drawing.Size(54, 20)
        Me.HizNud.TabIndex = 17
        Me.HizNud.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HizNud.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DurdurButonu)
        Me.GroupBox2.Controls.Add(Me.BaslaButonu)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 28)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(206, 56)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Eylemler"
        '
        'DurdurButonu
        '
        Me.DurdurButonu.Enabled = False
        Me.DurdurButonu.Location = New System.Drawing.Point(102, 19)
        Me.DurdurButonu.Name = "DurdurButonu"
        Me.DurdurButonu.Size = New System.Drawing.Size(94, 23)
        Me.DurdurButonu.TabIndex = 1
        Me.DurdurButonu.Text = "Durdur"
        Me.DurdurButonu.UseVisualStyleBackColor = True
        '
        'BaslaButonu
        '
        Me.BaslaButonu.Location = New System.Drawing.Point(6, 19)
        Me.BaslaButonu.Name = "BaslaButonu"
        Me.BaslaButonu.Size = New System.Drawing.Size(90, 23)
        Me.BaslaButonu.TabIndex = 0
        Me.BaslaButonu.Text = "Çarpmaları Göster"
        Me.BaslaButonu.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.OnBesinci)
        Me.GroupBox3.Controls.Add(Me.OnDorduncu)
        Me.GroupBox3.Controls.Add(Me.Onucuncu)
        Me.GroupBox3.Controls.Add(Me.OnIkinci)
        Me.GroupBox3.Controls.Add(Me.Onbirinci)
        Me.GroupBox3.Controls.Add(Me.Onuncu)
        Me.GroupBox3.Controls.Add(Me.Dokuzuncu)
        Me.GroupBox3.Controls.Add(Me.Sekizinci)
        Me.GroupBox3.Controls.Add(Me.Yedinci)
        Me.GroupBox3.Controls.Add(Me.Altinci)
        Me.GroupBox3.Controls.Add(Me.Besinci)
        Me.GroupBox3.Controls.Add(Me.DorduncuKutu)
        Me.GroupBox3.Controls.Add(Me.UcuncuKutu)
        Me.GroupBox3.Controls.Add(Me.IkinciKutu)
        Me.GroupBox3.Controls.Add(Me.BirinciKutu)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 88)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(645, 322)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Çarpımlar"
        '
        'OnBesinci
        '
        Me.OnBesinci.CheckOnClick = True
        Me.OnBesinci.FormattingEnabled = True
        Me.OnBesinci.Location = New System.Drawing.Point(514, 219)
        Me.OnBesinci.Name = "OnBesinci"
        Me.OnBesinci.Size = New System.Drawing.Size(120, 94)
        Me.OnBesinci.TabIndex = 16
        '
        'OnDorduncu
        '
        Me.OnDorduncu.CheckOnClick = True
        Me.OnDorduncu.FormattingEnabled = True
        Me.OnDorduncu.Location = New System.Drawing.Point(388, 219)
        Me.OnDorduncu.Name = "OnDorduncu"
        Me.OnDorduncu.Size = New System.Drawing.Size(120, 94)
        Me.OnDorduncu.TabIndex = 15
        '
        'Onucuncu
        '
        Me.Onucuncu.CheckOnClick = True
        Me.Onucuncu.FormattingEnabled = True
        Me.Onucuncu.Location = New System.Drawing.Point(262, 219)
        Me.Onucuncu.Name = "Onucuncu"
        Me.Onucuncu.Size = New System.Drawing.Size(120, 94)
        Me.Onucuncu.TabIndex = 14
        '
        'OnIkinci
        '
        Me.OnIkinci.CheckOnClick = True
        Me.OnIkinci.FormattingEnabled = True
        Me.OnIkinci.Location = New System.Drawing.Point(136, 219)
        Me.OnIkinci.Name = "OnIkinci"
        Me.OnIkinci.Size = New System.Drawing.Size(120, 94)
        Me.OnIkinci.TabIndex = 13
        '
        'Onbirinci
        '
        Me.Onbirinci.CheckOnClick = True
        Me.Onbirinci.FormattingEnabled = True
        Me.Onbirinci.Location = New System.Drawing.Point(10, 219)
        Me.Onbirinci.Name = "Onbirinci"
        Me.Onbirinci.Size = New System.Drawing.Size(120, 94)
        Me.Onbirinci.TabIndex = 12
        '
        'Onuncu
        '
        Me.Onuncu.CheckOnClick = True
        Me.Onuncu.FormattingEnabled = True
        Me.Onuncu.Location = New System.Drawing.Point(514, 119)
        Me.Onuncu.Name = "Onuncu"
        Me.Onuncu.Size = New System.Drawing.Size(120, 94)
        Me.Onuncu.TabIndex = 11
        '
        'Dokuzuncu
        '
        Me.Dokuzuncu.CheckOnClick = True
        Me.Dokuzuncu.FormattingEnabled = True
        Me.Dokuzuncu.Location = New System.Drawing.Point(388, 119)
        Me.Dokuzuncu.Name = "Dokuzuncu"
        Me.Dokuzuncu.Size = New System.Drawing.Size(120, 94)
        Me.Dokuzuncu.TabIndex = 10
        '
        'Sekizinci
        '
        Me.Sekizinci.CheckOnClick = True
        Me.Sekizinci.FormattingEnabled = True
        Me.Sekizinci.Location = New System.Drawing.Point(262, 119)
        Me.Sekizinci.Name = "Sekizinci"
        Me.Sekizinci.Size = New System.Drawing.Size(120, 94)
        Me.Sekizinci.TabIndex = 9
        '
        'Yedinci
        '
        Me.Yedinci.CheckOnClick = True
        Me.Yedinci.FormattingEnabled = True
        Me.Yedinci.Location = New System.Drawing.Point(136, 119)
        Me.Yedinci.Name = "Yedinci"
        Me.Yedinci.Size = New System.Drawing.Size(120, 94)
        Me.Yedinci.TabIndex = 8
        '
        'Altinci
        '
        Me.Altinci.CheckOnClick = True
        Me.Altinci.FormattingEnabled = True
        Me.Altinci.Location = New System.Drawing.Point(10, 119)
        Me.Altinci.Name = "Altinci"
        Me.Altinci.Size = New System.Drawing.Size(120, 94)
        Me.Altinci.TabIndex = 7
        '
        'Besinci
        '
        Me.Besinci.CheckOnClick = True
        Me.Besinci.FormattingEnabled = True
        Me.Besinci.Location = New System.Drawing.Point(514, 19)
        Me.Besinci.Name = "Besinci"
        Me.Besinci.Size = New System.Drawing.Size(120, 94)
        Me.Besinci.TabIndex = 6
        '
        'DorduncuKutu
        '
        Me.DorduncuKutu.CheckOnClick = True
        Me.DorduncuKutu.FormattingEnabled = True
        Me.DorduncuKutu.Location = New System.Drawing.Point(388, 19)
        Me.DorduncuKutu.Name = "DorduncuKutu"
        Me.DorduncuKutu.Size = New System.Drawing.Size(120, 94)
        Me.DorduncuKutu.TabIndex = 5
        '
        'UcuncuKutu
        '
        Me.UcuncuKutu.CheckOnClick = True
        Me.UcuncuKutu.FormattingEnabled = True
        Me.UcuncuKutu.Location = New System.Drawing.Point(262, 19)
        Me.UcuncuKutu.Name = "UcuncuKutu"
        Me.UcuncuKutu.Size = New System.Drawing.Size(120, 94)
        Me.UcuncuKutu.TabIndex = 4
        '
        'IkinciKutu
        '
        Me.IkinciKutu.CheckOnClick = True
        Me.IkinciKutu.FormattingEnabled = True
        Me.IkinciKutu.Location = New System.Drawing.Point(136, 19)
        Me.IkinciKutu.Name = "IkinciKutu"
        Me.IkinciKutu.Size = New System.Drawing.Size(120, 94)
        Me.IkinciKutu.TabIndex = 3
        '
        'BirinciKutu
        '
        Me.BirinciKutu.CheckOnClick = True
        Me.BirinciKutu.FormattingEnabled = True
        Me.BirinciKutu.Location = New System.Drawing.Point(10, 19)
        Me.BirinciKutu.Name = "BirinciKutu"
        Me.BirinciKutu.Size = New System.Drawing.Size(120, 94)
        Me.BirinciKutu.TabIndex = 2
        '
        'Timer2
        '
        Me.Timer2.Interval = 200
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ColorBtn)
        Me.GroupBox4.Controls.Add(Me.FontBtn)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 418)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(110, 94)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Yazı"
        '
        'ColorBtn
        '
        Me.ColorBtn.Location = New System.Drawing.Point(6, 52)
        Me.ColorBtn.Name = "ColorBtn"
        Me.ColorBtn.Size = New System.Drawing.Size(96, 23)
        Me.ColorBtn.TabIndex = 20
        Me.ColorBtn.Text = "Renk"
        Me.ColorBtn.UseVisualStyleBackColor = True
        '
        'FontBtn
        '
        Me.FontBtn.Location = New System.Drawing.Point(6, 20)
        Me.FontBtn.Name = "FontBtn"
        Me.FontBtn.Size = New System.Drawing.Size(96, 23)
        Me.FontBtn.TabIndex = 19
        Me.FontBtn.Text = "Font"
        Me.FontBtn.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.AltaRadio)
        Me.GroupBox5.Controls.Add(Me.OrtadanRadio)
        Me.GroupBox5.Controls.Add(Me.RandomRadio)
        Me.GroupBox5.Location = New System.Drawing.Point(128, 418)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(116, 94)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Çıkış Yönü"
        '
        'AltaRadio
        '
        Me.AltaRadio.AutoSize = True
        Me.AltaRadio.Location = New System.Drawing.Point(13, 62)
        Me.AltaRadio.Name = "AltaRadio"
        Me.AltaRadio.Size = New System.Drawing.Size(59, 17)
        Me.AltaRadio.TabIndex = 23
        Me.AltaRadio.Text = "Alt Sağ"
        Me.AltaRadio.UseVisualStyleBackColor = True
        '
        'OrtadanRadio
        '
        Me.OrtadanRadio.AutoSize = True
        Me.OrtadanRadio.Location = New System.Drawing.Point(13, 39)
        Me.OrtadanRadio.Name = "OrtadanRadio"
        Me.OrtadanRadio.Size = New System.Drawing.Size(60, 17)
        Me.OrtadanRadio.TabIndex = 22
        Me.OrtadanRadio.Text = "Ortadan"
        Me.OrtadanRadio.UseVisualStyleBackColor = True
        '
        'RandomRadio
        '
        Me.RandomRadio.AutoSize = True
        Me.RandomRadio.Checked = True
        Me.RandomRadio.Location = New System.Drawing.Point(13, 17)
        Me.RandomRadio.Name = "RandomRadio"
        Me.RandomRadio.Size = New System.Drawing.Size(67, 17)
        Me.RandomRadio.TabIndex = 21
        Me.RandomRadio.TabStop = True
        Me.RandomRadio.Text = "Random"
        Me.RandomRadio.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.BeklemeNud)
        Me.GroupBox6.Location = New System.Drawing.Point(501, 28)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(156, 56)
        Me.GroupBox6.TabIndex = 6
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Bekleme"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(77, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Saniye"
        '
        'BeklemeNud
        '
        Me.BeklemeNud.BackColor = System.Drawing.Color.White
        Me.BeklemeNud.Location = New System.Drawing.Point(17, 21)
        Me.BeklemeNud.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.BeklemeNud.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.BeklemeNud.Name = "BeklemeNud"
        Me.BeklemeNud.ReadOnly = True
        Me.BeklemeNud.Size = New System.Drawing.Size(54, 20)
        Me.BeklemeNud.TabIndex = 18
        Me.BeklemeNud.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.BeklemeNud.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'FontDialog1
        '
        Me.FontDialog1.Color = System.Drawing.Color.Red
        Me.FontDialog1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'ColorDialog1
        '
        Me.ColorDialog1.Color = System.Drawing.Color.Red
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.LinkLabel1)
        Me.GroupBox7.Location = New System.Drawing.Point(250, 418)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(144, 94)
        Me.GroupBox7.TabIndex = 8
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Hakkında"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.LinkLabel1.Location = New System.Drawing.Point(29, 43)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(85, 13)
        Me.LinkLabel1.TabIndex = 0
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "renlavan.net"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = Me.Icon
        Me.NotifyIcon1.Text = "Çarpma Tablosu"
        Me.NotifyIcon1.Visible = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DosyaToolStripMenuItem, Me.Menu_Bilgisayar, Me.Menu_Hakkinda})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(666, 24)
        Me.MenuStrip1.TabIndex = 9
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DosyaToolStripMenuItem
        '
        Me.DosyaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CikisToolStripMenuItem})
        Me.DosyaToolStripMenuItem.Name = "DosyaToolStripMenuItem"
        Me.DosyaToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.DosyaToolStripMenuItem.Text = "Dosya"
        '
        'CikisToolStripMenuItem
        '
        Me.CikisToolStripMenuItem.Name = "CikisToolStripMenuItem"
        Me.CikisToolStripMenuItem.Size = New System.Drawing.Size(99, 22)
        Me.CikisToolStripMenuItem.Text = "Çıkış"
        '
        'Menu_Bilgisayar
        '
        Me.Menu_Bilgisayar.Name = "Menu_Bilgisayar"
        Me.Menu_Bilgisayar.Size = New System.Drawing.Size(59, 20)
        Me.Menu_Bilgisayar.Text = "Yardım"
        '
        'Menu_Hakkinda
        '
        Me.Menu_Hakkinda.Name = "Menu_Hakkinda"
        Me.Menu_Hakkinda.Size = New System.Drawing.Size(69, 20)
        Me.Menu_Hakkinda.Text = "Hakkında"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 518)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(666, 22)
        Me.StatusStrip1.TabIndex = 10
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(34, 17)
        Me.ToolStripStatusLabel1.Text = "Hazır!"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label2)
        Me.GroupBox9.Location = New System.Drawing.Point(400, 418)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(200, 94)
        Me.GroupBox9.TabIndex = 11
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Programın Amacı"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(6, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(188, 59)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Bu program sayesinde en zorlayıcı çarpma tablosunu bile öğrenmeniz mümkün hale ge" & _
            "tirtildi."
        '
        'CarpimTablosu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(666, 540)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "CarpimTablosu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Çarpma Tablosu"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.HizNud, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.BeklemeNud, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DurdurButonu As System.Windows.Forms.Button
    Friend WithEvents BaslaButonu As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents HizNud As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents AltaRadio As System.Windows.Forms.RadioButton
    Friend WithEvents OrtadanRadio As System.Windows.Forms.RadioButton
    Friend WithEvents RandomRadio As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BeklemeNud As System.Windows.Forms.NumericUpDown
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents FontBtn As System.Windows.Forms.Button
    Friend WithEvents ColorBtn As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents OnBesinci As System.Windows.Forms.CheckedListBox
    Friend WithEvents OnDorduncu As System.Windows.Forms.CheckedListBox
    Friend WithEvents Onucuncu As System.Windows.Forms.CheckedListBox
    Friend WithEvents OnIkinci As System.Windows.Forms.CheckedListBox
    Friend WithEvents Onbirinci As System.Windows.Forms.CheckedListBox
    Friend WithEvents Onuncu As System.Windows.Forms.CheckedListBox
    Friend WithEvents Dokuzuncu As System.Windows.Forms.CheckedListBox
    Friend WithEvents Sekizinci As System.Windows.Forms.CheckedListBox
    Friend WithEvents Yedinci As System.Windows.Forms.CheckedListBox
    Friend WithEvents Altinci As System.Windows.Forms.CheckedListBox
    Friend WithEvents Besinci As System.Windows.Forms.CheckedListBox
    Friend WithEvents DorduncuKutu As System.Windows.Forms.CheckedListBox
    Friend WithEvents UcuncuKutu As System.Windows.Forms.CheckedListBox
    Friend WithEvents IkinciKutu As System.Windows.Forms.CheckedListBox
    Friend WithEvents BirinciKutu As System.Windows.Forms.CheckedListBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DosyaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CikisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Menu_Hakkinda As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Bilgisayar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
