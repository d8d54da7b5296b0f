Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New ComponentModel.Container()
        Me.WebBrowser1 = New WebBrowser()
        Me.p7 = New PictureBox()
        Me.WebBrowser2 = New WebBrowser()
        Me.PictureBox1 = New PictureBox()
        Me.Player = New AxWMPLib.AxWindowsMediaPlayer()
        Me.ComboBox1 = New ComboBox()
        Me.ComboBox2 = New ComboBox()
        Me.ListView1 = New ListView()
        Me.ListView2 = New ListView()
        Me.TextBox1 = New TextBox()
        Me.Button1 = New Button()
        Me.Label3 = New Label()
        Me.PictureBox2 = New PictureBox()
        Me.PictureBox3 = New PictureBox()
        Me.PictureBox4 = New PictureBox()
        Me.PictureBox5 = New PictureBox()
        Me.Label1 = New Label()
        Me.ProgressBar1 = New ProgressBar()
        Me.Label2 = New Label()
        Me.PictureBox6 = New PictureBox()
        Me.RichTextBox1 = New RichTextBox()
        Me.MenuStrip1 = New MenuStrip()
        Me.ColumnHeader1 = New ColumnHeader()
        Me.ColumnHeader2 = New ColumnHeader()
        Me.ımageList1 = New ImageList(Me.components)
        Me.ToolTip1 = New ToolTip(Me.components)
        Me.ContextMenuStrip1 = New ContextMenuStrip(Me.components)
        Me.Timer1 = New Timer(Me.components)
        Me.Timer2 = New Timer(Me.components)
        Me.FontDialog1 = New FontDialog()
        Me.ColorDialog1 = New ColorDialog()
        Me.fd = New FolderBrowserDialog()
        Me.ofd = New OpenFileDialog()
        Me.BackgroundWorker1 = New ComponentModel.BackgroundWorker()
        Me.BackgroundWorker2 = New ComponentModel.BackgroundWorker()
        Me.ProgramToolStripMenuItem = New ToolStripMenuItem()
        Me.UrlAçToolStripMenuItem = New ToolStripMenuItem()
        Me.MediaAçToolStripMenuItem = New ToolStripMenuItem()
        Me.ManuelGüncellemeToolStripMenuItem = New ToolStripMenuItem()
        Me.YayınKaydetmeDiziniToolStripMenuItem = New ToolStripMenuItem()
        Me.AçılışResmiToolStripMenuItem = New ToolStripMenuItem()
        Me.VarsayılanAçılışResmiToolStripMenuItem = New ToolStripMenuItem()
        Me.HakkındaToolStripMenuItem = New ToolStripMenuItem()
        Me.ÇıkışToolStripMenuItem = New ToolStripMenuItem()
        Me.CanlıTvToolStripMenuItem = New ToolStripMenuItem()
        Me.TarayıcıToolStripMenuItem = New ToolStripMenuItem()
        Me.TarayıcıAnaSayfaToolStripMenuItem = New ToolStripMenuItem()
        Me.TvRehberiToolStripMenuItem = New ToolStripMenuItem()
        Me.TeletextToolStripMenuItem = New ToolStripMenuItem()
        Me.DilÇevirisiToolStripMenuItem = New ToolStripMenuItem()
        Me.ProgramlarToolStripMenuItem = New ToolStripMenuItem()
        Me.YoutubeToolStripMenuItem = New ToolStripMenuItem()
        Me.YotubeMp3ÇeviriciToolStripMenuItem = New ToolStripMenuItem()
        Me.FacebookVideoDownloaderToolStripMenuItem = New ToolStripMenuItem()
        Me.YazılımİndirToolStripMenuItem = New ToolStripMenuItem()
        Me.KameralarToolStripMenuItem = New ToolStripMenuItem()
        Me.İstanbulToolStripMenuItem = New ToolStripMenuItem()
        Me.İzmirSaatKulesiToolStripMenuItem = New ToolStripMenuItem()
        Me.İzmirGümrükToolStripMenuItem = New ToolStripMenuItem()
        Me.İzmirİskeleToolStripMenuItem = New ToolStripMenuItem()
        Me.İzmirKarşıyakaToolStripMenuItem = New ToolStripMenuItem()
        Me.İzmirBostanlıToolStripMenuItem = New ToolStripMenuItem()
        Me.OyunlarToolStripMenuItem = New ToolStripMenuItem()
        Me.AngryBirdsRioToolStripMenuItem = New ToolStripMenuItem()
        Me.MarioToolStripMenuItem = New ToolStripMenuItem()
        Me.ÖlümMaçıToolStripMenuItem = New ToolStripMenuItem()
        Me.SnowboardToolStripMenuItem = New ToolStripMenuItem()
        Me.StreetFighterToolStripMenuItem = New ToolStripMenuItem()
        Me.RallyToolStripMenuItem = New ToolStripMenuItem()
        Me.OyunTamEkranToolStripMenuItem = New ToolStripMenuItem()
        Me.OyunİndirToolStripMenuItem = New ToolStripMenuItem()
        Me.GörünümToolStripMenuItem = New ToolStripMenuItem()
        Me.ListeToolStripMenuItem = New ToolStripMenuItem()
        Me.BüyükSimgelerToolStripMenuItem = New ToolStripMenuItem()
        Me.UluslarasıKanallarToolStripMenuItem = New ToolStripMenuItem()
        Me.YazıTipiToolStripMenuItem = New ToolStripMenuItem()
        Me.YazRengiToolStripMenuItem = New ToolStripMenuItem()
        Me.VarsayılanYazıTipiToolStripMenuItem = New ToolStripMenuItem()
        Me.VarsayılanYazıRengiToolStripMenuItem = New ToolStripMenuItem()
        Me.GenişEkranToolStripMenuItem = New ToolStripMenuItem()
        Me.OtomatikGözAtmaToolStripMenuItem = New ToolStripMenuItem()
        Me.OtomatikGözAtmaDurdurToolStripMenuItem = New ToolStripMenuItem()
        Me.BağlantılarToolStripMenuItem = New ToolStripMenuItem()
        Me.FacebookSayfamToolStripMenuItem = New ToolStripMenuItem()
        Me.BeğenToolStripMenuItem = New ToolStripMenuItem()
        Me.YayınıToolStripMenuItem = New ToolStripMenuItem()
        Me.FavEkle = New ToolStripMenuItem()
        Me.FavoriSil = New ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        Me.MenuStrip1.Items.AddRange(New ToolStripItem() {Me.ProgramToolStripMenuItem, Me.CanlıTvToolStripMenuItem, Me.TarayıcıToolStripMenuItem, Me.ProgramlarToolStripMenuItem, Me.KameralarToolStripMenuItem, Me.OyunlarToolStripMenuItem, Me.GörünümToolStripMenuItem, Me.BağlantılarToolStripMenuItem})
        Me.ProgramToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {Me.UrlAçToolStripMenuItem, Me.MediaAçToolStripMenuItem, Me.ManuelGüncellemeToolStripMenuItem, Me.YayınKaydetmeDiziniToolStripMenuItem, Me.AçılışResmiToolStripMenuItem, Me.VarsayılanAçılışResmiToolStripMenuItem, Me.HakkındaToolStripMenuItem, Me.ÇıkışToolStripMenuItem})
        Me.TarayıcıToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {Me.TarayıcıAnaSayfaToolStripMenuItem, Me.TvRehberiToolStripMenuItem, Me.TeletextToolStripMenuItem, Me.DilÇevirisiToolStripMenuItem})
        Me.ProgramlarToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {Me.YoutubeToolStripMenuItem, Me.YotubeMp3ÇeviriciToolStripMenuItem, Me.FacebookVideoDownloaderToolStripMenuItem, Me.YazılımİndirToolStripMenuItem})
        Me.KameralarToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {Me.İstanbulToolStripMenuItem, Me.İzmirSaatKulesiToolStripMenuItem, Me.İzmirGümrükToolStripMenuItem, Me.İzmirİskeleToolStripMenuItem, Me.İzmirKarşıyakaToolStripMenuItem, Me.İzmirBostanlıToolStripMenuItem})
        Me.OyunlarToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {Me.AngryBirdsRioToolStripMenuItem, Me.MarioToolStripMenuItem, Me.ÖlümMaçıToolStripMenuItem, Me.SnowboardToolStripMenuItem, Me.StreetFighterToolStripMenuItem, Me.RallyToolStripMenuItem, Me.OyunTamEkranToolStripMenuItem, Me.OyunİndirToolStripMenuItem})
        Me.GörünümToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {Me.ListeToolStripMenuItem, Me.BüyükSimgelerToolStripMenuItem, Me.UluslarasıKanallarToolStripMenuItem, Me.YazıTipiToolStripMenuItem, Me.YazRengiToolStripMenuItem, Me.VarsayılanYazıTipiToolStripMenuItem, Me.VarsayılanYazıRengiToolStripMenuItem, Me.GenişEkranToolStripMenuItem, Me.OtomatikGözAtmaToolStripMenuItem, Me.OtomatikGözAtmaDurdurToolStripMenuItem})
        Me.BağlantılarToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {Me.FacebookSayfamToolStripMenuItem, Me.BeğenToolStripMenuItem})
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
        Me.ContextMenuStrip1.Items.AddRange(New ToolStripItem() {Me.YayınıToolStripMenuItem, Me.FavEkle, Me.FavoriSil})
        Me.MenuStrip1.Location = New Point(0, 0)
        Me.MenuStrip1.Size = New Size(900, 24)
        Me.WebBrowser1.Location = New Point(12, 34)
        Me.WebBrowser1.Size = New Size(0, 0)
        Me.p7.Location = New Point(302, 250)
        Me.p7.Size = New Size(64, 64)
        Me.p7.BackColor = Color.DimGray
        Me.p7.Visible = False
        Me.WebBrowser2.Location = New Point(12, 34)
        Me.WebBrowser2.Size = New Size(644, 497)
        Me.WebBrowser2.Visible = False
        Me.PictureBox1.Location = New Point(12, 34)
        Me.PictureBox1.Size = New Size(644, 497)
        Me.PictureBox1.BackColor = Color.Black
        Me.PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
        Me.Player.Location = New Point(12, 34)
        Me.Player.Size = New Size(644, 497)
        Me.ComboBox1.Location = New Point(662, 34)
        Me.ComboBox1.Size = New Size(226, 21)
        Me.ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"TV", "RADYO", "FAVORİLER", "OYUNLAR"})
        Me.ComboBox2.Location = New Point(662, 34)
        Me.ComboBox2.Size = New Size(226, 21)
        Me.ComboBox2.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox2.Items.AddRange(New Object() {"GENERAL", "AFRICA", "ARGENTINA", "ASIA", "BRASIL", "CANADA", "EUROPE", "GERMANY", "INDIA", "JAPAN", "MEXICO", "NETHERLAND", "POLAND", "PORTUGAL", "RUSSIA", "SOUTH KOREA", "SOUTH AMERICA", "SPAIN", "UK", "USA"})
        Me.ComboBox2.Visible = False
        Me.ListView1.Location = New Point(662, 61)
        Me.ListView1.Size = New Size(226, 440)
        Me.ListView1.BackColor = Color.Black
        Me.ListView1.ForeColor = Color.White
        Me.ListView1.Font = New Font("Verdana", 9.0!)
        Me.ListView1.Columns.AddRange(New ColumnHeader() {Me.ColumnHeader1})
        Me.ColumnHeader1.Width = 200
        Me.ListView1.LargeImageList = Me.ımageList1
        Me.ListView1.SmallImageList = Me.ımageList1
        Me.ListView1.MultiSelect = False
        Me.ListView1.HideSelection = False
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListView2.Columns.AddRange(New ColumnHeader() {Me.ColumnHeader2})
        Me.ListView2.Visible = False
        Me.TextBox1.Location = New Point(662, 507)
        Me.TextBox1.Size = New Size(160, 20)
        Me.Button1.Location = New Point(828, 505)
        Me.Button1.Size = New Size(60, 23)
        Me.Button1.Text = "Ara"
        Me.Label3.Location = New Point(662, 535)
        Me.Label3.Size = New Size(226, 20)
        Me.Label3.Text = "Kanal listeleri güncelleniyor..."
        Me.PictureBox2.Location = New Point(12, 537)
        Me.PictureBox2.Size = New Size(24, 24)
        Me.PictureBox2.BackColor = Color.DimGray
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "Geniş Ekran")
        Me.PictureBox3.Location = New Point(42, 537)
        Me.PictureBox3.Size = New Size(24, 24)
        Me.PictureBox3.BackColor = Color.DimGray
        Me.ToolTip1.SetToolTip(Me.PictureBox3, "Yayını Kaydet")
        Me.PictureBox4.Location = New Point(72, 537)
        Me.PictureBox4.Size = New Size(24, 24)
        Me.PictureBox4.BackColor = Color.DimGray
        Me.ToolTip1.SetToolTip(Me.PictureBox4, "Favorilere Ekle")
        Me.PictureBox5.Location = New Point(102, 537)
        Me.PictureBox5.Size = New Size(24, 24)
        Me.PictureBox5.BackColor = Color.DimGray
        Me.ToolTip1.SetToolTip(Me.PictureBox5, "Tv Rehberi")
        Me.Label1.Location = New Point(140, 541)
        Me.Label1.Size = New Size(150, 20)
        Me.ProgressBar1.Location = New Point(296, 537)
        Me.ProgressBar1.Size = New Size(150, 20)
        Me.ProgressBar1.Style = ProgressBarStyle.Marquee
        Me.ProgressBar1.Visible = False
        Me.Label2.Location = New Point(452, 541)
        Me.Label2.Size = New Size(100, 20)
        Me.PictureBox6.Location = New Point(558, 537)
        Me.PictureBox6.Size = New Size(24, 24)
        Me.PictureBox6.BackColor = Color.DarkRed
        Me.PictureBox6.Visible = False
        Me.ToolTip1.SetToolTip(Me.PictureBox6, "Kaydı Durdur")
        Me.RichTextBox1.Visible = False
        Me.Timer1.Interval = 10000
        Me.Timer2.Interval = 1000
        Me.ClientSize = New Size(900, 580)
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
