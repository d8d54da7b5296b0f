Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.p7 = New System.Windows.Forms.PictureBox()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Player = New AxWMPLib.AxWindowsMediaPlayer()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ımageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.fd = New System.Windows.Forms.FolderBrowserDialog()
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.ProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UrlAçToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MediaAçToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManuelGüncellemeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YayınKaydetmeDiziniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AçılışResmiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VarsayılanAçılışResmiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HakkındaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÇıkışToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CanlıTvToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TarayıcıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TarayıcıAnaSayfaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TvRehberiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TeletextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DilÇevirisiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgramlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YoutubeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YotubeMp3ÇeviriciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacebookVideoDownloaderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YazılımİndirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KameralarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.İstanbulToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.İzmirSaatKulesiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.İzmirGümrükToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.İzmirİskeleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.İzmirKarşıyakaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.İzmirBostanlıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OyunlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AngryBirdsRioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖlümMaçıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SnowboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StreetFighterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RallyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OyunTamEkranToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OyunİndirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GörünümToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BüyükSimgelerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UluslarasıKanallarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YazıTipiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YazRengiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VarsayılanYazıTipiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VarsayılanYazıRengiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GenişEkranToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtomatikGözAtmaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtomatikGözAtmaDurdurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BağlantılarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacebookSayfamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeğenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YayınıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FavEkle = New System.Windows.Forms.ToolStripMenuItem()
        Me.FavoriSil = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgramToolStripMenuItem, Me.CanlıTvToolStripMenuItem, Me.TarayıcıToolStripMenuItem, Me.ProgramlarToolStripMenuItem, Me.KameralarToolStripMenuItem, Me.OyunlarToolStripMenuItem, Me.GörünümToolStripMenuItem, Me.BağlantılarToolStripMenuItem})
        Me.ProgramToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UrlAçToolStripMenuItem, Me.MediaAçToolStripMenuItem, Me.ManuelGüncellemeToolStripMenuItem, Me.YayınKaydetmeDiziniToolStripMenuItem, Me.AçılışResmiToolStripMenuItem, Me.VarsayılanAçılışResmiToolStripMenuItem, Me.HakkındaToolStripMenuItem, Me.ÇıkışToolStripMenuItem})
        Me.TarayıcıToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TarayıcıAnaSayfaToolStripMenuItem, Me.TvRehberiToolStripMenuItem, Me.TeletextToolStripMenuItem, Me.DilÇevirisiToolStripMenuItem})
        Me.ProgramlarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YoutubeToolStripMenuItem, Me.YotubeMp3ÇeviriciToolStripMenuItem, Me.FacebookVideoDownloaderToolStripMenuItem, Me.YazılımİndirToolStripMenuItem})
        Me.KameralarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.İstanbulToolStripMenuItem, Me.İzmirSaatKulesiToolStripMenuItem, Me.İzmirGümrükToolStripMenuItem, Me.İzmirİskeleToolStripMenuItem, Me.İzmirKarşıyakaToolStripMenuItem, Me.İzmirBostanlıToolStripMenuItem})
        Me.OyunlarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AngryBirdsRioToolStripMenuItem, Me.MarioToolStripMenuItem, Me.ÖlümMaçıToolStripMenuItem, Me.SnowboardToolStripMenuItem, Me.StreetFighterToolStripMenuItem, Me.RallyToolStripMenuItem, Me.OyunTamEkranToolStripMenuItem, Me.OyunİndirToolStripMenuItem})
        Me.GörünümToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListeToolStripMenuItem, Me.BüyükSimgelerToolStripMenuItem, Me.UluslarasıKanallarToolStripMenuItem, Me.YazıTipiToolStripMenuItem, Me.YazRengiToolStripMenuItem, Me.VarsayılanYazıTipiToolStripMenuItem, Me.VarsayılanYazıRengiToolStripMenuItem, Me.GenişEkranToolStripMenuItem, Me.OtomatikGözAtmaToolStripMenuItem, Me.OtomatikGözAtmaDurdurToolStripMenuItem})
        Me.BağlantılarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FacebookSayfamToolStripMenuItem, Me.BeğenToolStripMenuItem})
        Me.ProgramToolStripMenuItem.Text = "Program"
        Me.UrlAçToolStripMenuItem.Text = "Url Aç"
        Me.MediaAçToolStripMenuItem.Text = "Media Aç"
        Me.ManuelGüncellemeToolStripMenuItem.Text = "Manuel Güncelleme"
        Me.YayınKaydetmeDiziniToolStripMenuItem.Text = "Yayın Kaydetme Dizini"
        Me.AçılışResmiToolStripMenuItem.Text = "Açılış Resmi"
        Me.VarsayılanAçılışResmiToolStripMenuItem.Text = "Varsayılan Açılış Resmi"
        Me.HakkındaToolStripMenuItem.Text = "Hakkında"
        Me.ÇıkışToolStripMenuItem.Text = "Çıkış"
        Me.CanlıTvToolStripMenuItem.Text = "Canlı Tv"
        Me.TarayıcıToolStripMenuItem.Text = "Tarayıcı"
        Me.TarayıcıAnaSayfaToolStripMenuItem.Text = "Tarayıcı Ana Sayfa"
        Me.TvRehberiToolStripMenuItem.Text = "Tv Rehberi"
        Me.TeletextToolStripMenuItem.Text = "Teletext"
        Me.DilÇevirisiToolStripMenuItem.Text = "Dil Çevirisi"
        Me.ProgramlarToolStripMenuItem.Text = "Programlar"
        Me.YoutubeToolStripMenuItem.Text = "Youtube"
        Me.YotubeMp3ÇeviriciToolStripMenuItem.Text = "Yotube Mp3 Çevirici"
        Me.FacebookVideoDownloaderToolStripMenuItem.Text = "Facebook Video Downloader"
        Me.YazılımİndirToolStripMenuItem.Text = "Yazılım İndir"
        Me.KameralarToolStripMenuItem.Text = "Kameralar"
        Me.İstanbulToolStripMenuItem.Text = "İstanbul"
        Me.İzmirSaatKulesiToolStripMenuItem.Text = "İzmir Saat Kulesi"
        Me.İzmirGümrükToolStripMenuItem.Text = "İzmir Gümrük"
        Me.İzmirİskeleToolStripMenuItem.Text = "İzmir İskele"
        Me.İzmirKarşıyakaToolStripMenuItem.Text = "İzmir Karşıyaka"
        Me.İzmirBostanlıToolStripMenuItem.Text = "İzmir Bostanlı"
        Me.OyunlarToolStripMenuItem.Text = "Oyunlar"
        Me.AngryBirdsRioToolStripMenuItem.Text = "Angry Birds Rio"
        Me.MarioToolStripMenuItem.Text = "Mario"
        Me.ÖlümMaçıToolStripMenuItem.Text = "Ölüm Maçı"
        Me.SnowboardToolStripMenuItem.Text = "Snowboard"
        Me.StreetFighterToolStripMenuItem.Text = "Street Fighter"
        Me.RallyToolStripMenuItem.Text = "Rally"
        Me.OyunTamEkranToolStripMenuItem.Text = "Oyun Tam Ekran"
        Me.OyunİndirToolStripMenuItem.Text = "Oyun İndir"
        Me.GörünümToolStripMenuItem.Text = "Görünüm"
        Me.ListeToolStripMenuItem.Text = "Liste"
        Me.BüyükSimgelerToolStripMenuItem.Text = "Büyük Simgeler"
        Me.UluslarasıKanallarToolStripMenuItem.Text = "Uluslarası Kanallar"
        Me.YazıTipiToolStripMenuItem.Text = "Yazı Tipi"
        Me.YazRengiToolStripMenuItem.Text = "Yazı Rengi"
        Me.VarsayılanYazıTipiToolStripMenuItem.Text = "Varsayılan Yazı Tipi"
        Me.VarsayılanYazıRengiToolStripMenuItem.Text = "Varsayılan Yazı Rengi"
        Me.GenişEkranToolStripMenuItem.Text = "Geniş Ekran"
        Me.OtomatikGözAtmaToolStripMenuItem.Text = "Otomatik Göz Atma"
        Me.OtomatikGözAtmaDurdurToolStripMenuItem.Text = "Otomatik Göz Atma Durdur"
        Me.BağlantılarToolStripMenuItem.Text = "Bağlantılar"
        Me.FacebookSayfamToolStripMenuItem.Text = "Facebook Sayfam"
        Me.BeğenToolStripMenuItem.Text = "Beğen"
        Me.YayınıToolStripMenuItem.Text = "Yayını Kaydet"
        Me.FavEkle.Text = "Favorilere Ekle"
        Me.FavoriSil.Text = "Favoriden Sil"
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YayınıToolStripMenuItem, Me.FavEkle, Me.FavoriSil})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Size = New System.Drawing.Size(900, 24)
        Me.WebBrowser1.Location = New System.Drawing.Point(12, 34)
        Me.WebBrowser1.Size = New System.Drawing.Size(0, 0)
        Me.p7.Location = New System.Drawing.Point(302, 250)
        Me.p7.Size = New System.Drawing.Size(64, 64)
        Me.p7.BackColor = System.Drawing.Color.DimGray
        Me.p7.Visible = False
        Me.WebBrowser2.Location = New System.Drawing.Point(12, 34)
        Me.WebBrowser2.Size = New System.Drawing.Size(644, 497)
        Me.WebBrowser2.Visible = False
        Me.PictureBox1.Location = New System.Drawing.Point(12, 34)
        Me.PictureBox1.Size = New System.Drawing.Size(644, 497)
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Player.Location = New System.Drawing.Point(12, 34)
        Me.Player.Size = New System.Drawing.Size(644, 497)
        Me.ComboBox1.Location = New System.Drawing.Point(662, 34)
        Me.ComboBox1.Size = New System.Drawing.Size(226, 21)
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"TV", "RADYO", "FAVORİLER", "OYUNLAR"})
        Me.ComboBox2.Location = New System.Drawing.Point(662, 34)
        Me.ComboBox2.Size = New System.Drawing.Size(226, 21)
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Items.AddRange(New Object() {"GENERAL", "AFRICA", "ARGENTINA", "ASIA", "BRASIL", "CANADA", "EUROPE", "GERMANY", "INDIA", "JAPAN", "MEXICO", "NETHERLAND", "POLAND", "PORTUGAL", "RUSSIA", "SOUTH KOREA", "SOUTH AMERICA", "SPAIN", "UK", "USA"})
        Me.ComboBox2.Visible = False
        Me.ListView1.Location = New System.Drawing.Point(662, 61)
        Me.ListView1.Size = New System.Drawing.Size(226, 440)
        Me.ListView1.BackColor = System.Drawing.Color.Black
        Me.ListView1.ForeColor = System.Drawing.Color.White
        Me.ListView1.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.ColumnHeader1.Width = 200
        Me.ListView1.LargeImageList = Me.ımageList1
        Me.ListView1.SmallImageList = Me.ımageList1
        Me.ListView1.MultiSelect = False
        Me.ListView1.HideSelection = False
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2})
        Me.ListView2.Visible = False
        Me.TextBox1.Location = New System.Drawing.Point(662, 507)
        Me.TextBox1.Size = New System.Drawing.Size(160, 20)
        Me.Button1.Location = New System.Drawing.Point(828, 505)
        Me.Button1.Size = New System.Drawing.Size(60, 23)
        Me.Button1.Text = "Ara"
        Me.Label3.Location = New System.Drawing.Point(662, 535)
        Me.Label3.Size = New System.Drawing.Size(226, 20)
        Me.Label3.Text = "Kanal listeleri güncelleniyor..."
        Me.PictureBox2.Location = New System.Drawing.Point(12, 537)
        Me.PictureBox2.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox2.BackColor = System.Drawing.Color.DimGray
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "Geniş Ekran")
        Me.PictureBox3.Location = New System.Drawing.Point(42, 537)
        Me.PictureBox3.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox3.BackColor = System.Drawing.Color.DimGray
        Me.ToolTip1.SetToolTip(Me.PictureBox3, "Yayını Kaydet")
        Me.PictureBox4.Location = New System.Drawing.Point(72, 537)
        Me.PictureBox4.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox4.BackColor = System.Drawing.Color.DimGray
        Me.ToolTip1.SetToolTip(Me.PictureBox4, "Favorilere Ekle")
        Me.PictureBox5.Location = New System.Drawing.Point(102, 537)
        Me.PictureBox5.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox5.BackColor = System.Drawing.Color.DimGray
        Me.ToolTip1.SetToolTip(Me.PictureBox5, "Tv Rehberi")
        Me.Label1.Location = New System.Drawing.Point(140, 541)
        Me.Label1.Size = New System.Drawing.Size(150, 20)
        Me.ProgressBar1.Location = New System.Drawing.Point(296, 537)
        Me.ProgressBar1.Size = New System.Drawing.Size(150, 20)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar1.Visible = False
        Me.Label2.Location = New System.Drawing.Point(452, 541)
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.PictureBox6.Location = New System.Drawing.Point(558, 537)
        Me.PictureBox6.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox6.BackColor = System.Drawing.Color.DarkRed
        Me.PictureBox6.Visible = False
        Me.ToolTip1.SetToolTip(Me.PictureBox6, "Kaydı Durdur")
        Me.RichTextBox1.Visible = False
        Me.Timer1.Interval = 10000
        Me.Timer2.Interval = 1000
        Me.ClientSize = New System.Drawing.Size(900, 580)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.p7)
        Me.Controls.Add(Me.WebBrowser2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Player)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.ListView2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Text = "Tvm"
        Me.MenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub


    Friend WithEvents DilÇevirisiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FacebookSayfamToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeğenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OyunlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AngryBirdsRioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MarioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖlümMaçıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SnowboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OtomatikGözAtmaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OtomatikGözAtmaDurdurToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StreetFighterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RallyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TarayıcıAnaSayfaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GörünümToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BüyükSimgelerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents UluslarasıKanallarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YazıTipiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YazRengiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents VarsayılanYazıTipiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VarsayılanYazıRengiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GenişEkranToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TvRehberiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents YayınıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents YayınKaydetmeDiziniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents fd As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OyunİndirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OyunTamEkranToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FavEkle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FavoriSil As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents p7 As System.Windows.Forms.PictureBox
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
