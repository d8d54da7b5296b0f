Partial Class Form1
    Inherits System.Windows.Forms.Form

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
