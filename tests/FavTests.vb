Imports System.Security.Cryptography

Public Class FavTests
    <Fact>
    Public Sub SifrecozSifreleyiGeriAlirYanlisAnahtarAlmaz()
        Dim sifre As New ulas
        ' The text mixes a leading page name, non-ASCII letters and query characters, so the round
        ' trip covers UTF-8 and Base64 together.
        Dim metin As String = "Haber Sayfası *http://şğü.example/?a=1&b=2"
        Dim sifreli As String = sifre.sifrele(metin, "FAVORI_ANAHTARI")
        ' Base64 output contains neither the plain word nor a line feed, so each encrypted entry
        ' stays on one line.
        Assert.False(sifreli.Contains("Haber") Or sifreli.Contains(vbLf))
        Assert.Equal(metin, sifre.sifrecoz(sifreli, "FAVORI_ANAHTARI"))
        ' With the other key, decryption either throws CryptographicException, which the empty
        ' Catch accepts, or must return different text.
        Try
            Assert.NotEqual(metin, sifre.sifrecoz(sifreli, "GUNCELLEME_ANAHTARI"))
        Catch ex As CryptographicException
        End Try
    End Sub

    <Fact>
    Public Sub FavorilereEklenenlerGorunurSilinenlerGider()
        YeniKlasor()
        Dim favoriler As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "/Tvm/fav.dat"
        File.Delete(favoriler)
        ListeYaz("tv.dat", "TRT 1", "http://a.example/trt1", "Show Tv", "http://a.example/show")
        FormIle("file:///yok/", Sub(f)
                                  For i As Integer = 0 To 1
                                      f.ListView1.Items(i).Selected = True
                                      f.FavEkle.PerformClick()
                                  Next
                                  ' Neither a channel name nor a host may appear in the file,
                                  ' which shows that the entries are stored encrypted.
                                  Assert.False(File.ReadAllText(favoriler).Contains("Show") Or File.ReadAllText(favoriler).Contains("a.example"))
                                  ' The choice is spelled with the dotted capital İ, exactly as
                                  ' the combo box holds it.
                                  f.ComboBox1.SelectedItem = "FAVORİLER"
                                  Assert.Equal({"TRT 1", "Show Tv"}, Adlar(f.ListView1))
                                  Assert.True(f.FavoriSil.Available And Not f.FavEkle.Available)
                                  f.ListView1.Items(1).Selected = True
                                  Assert.Equal("http://a.example/show", f.Player.URL)
                                  f.FavoriSil.PerformClick()
                                  ' ListView2 holds the addresses that pair with ListView1's
                                  ' names, so once Show Tv is removed only the TRT 1 address is
                                  ' left.
                                  Assert.Equal({"http://a.example/trt1"}, Adlar(f.ListView2))
                                  f.ListView1.Items(0).Selected = True
                                  f.FavoriSil.PerformClick()
                                  ' Removing the last favourite empties the list and deletes
                                  ' fav.dat itself.
                                  Assert.False(f.ListView1.Items.Count > 0 Or File.Exists(favoriler))
                              End Sub)
    End Sub

    <Fact>
    Public Sub ManuelGuncellemeListeleriDegistirir()
        Dim sifre As New ulas
        Dim upd As String = YeniKlasor() & "/yeni.upd"
        ' Each line is encrypted on its own with the update key: a list file name, then that
        ' list's name and address lines.
        File.WriteAllLines(upd, {"tv.dat", "Yeni Kanal", "http://yeni.example/a", "radyo.dat", "Yeni Radyo", "http://yeni.example/r"}.Select(Function(s) sifre.sifrele(s, "GUNCELLEME_ANAHTARI")))
        ' The update writes beside the program, which reads its lists from the folder it runs in.
        Environment.CurrentDirectory = Application.StartupPath
        ListeYaz("tv.dat", "Eski Kanal", "http://eski.example/a")
        ListeYaz("oyun.dat", "Eski Oyun", "http://eski.example/o")
        File.WriteAllText("guncel.dat", "tv.dat 1")
        Try
            FormIle("file:///yok/", Sub(f)
                                      ' No answer is queued, so the file dialog closes unanswered
                                      ' and oyun.dat must survive.
                                      f.ManuelGüncellemeToolStripMenuItem.PerformClick()
                                      Assert.True(File.Exists("oyun.dat"))
                                      f.ofd.FileName = upd
                                      ' Two empty answers accept the file dialog, whose FileName
                                      ' is already set, and then the closing message.
                                      Cevaplar.Enqueue("")
                                      Cevaplar.Enqueue("")
                                      f.ManuelGüncellemeToolStripMenuItem.PerformClick()
                                      Assert.Equal("Yeni kanal listesi yüklendi", Diyaloglar.Last)
                                      ' oyun.dat is not in the .upd and is removed, while
                                      ' guncel.dat remains.
                                      Assert.True(File.Exists("guncel.dat") And Not File.Exists("oyun.dat"))
                                      f.ComboBox1.SelectedItem = "RADYO"
                                      Assert.Equal({"http://yeni.example/r"}, Adlar(f.ListView2))
                                      f.ComboBox1.SelectedItem = "TV"
                                      Assert.Equal({"Yeni Kanal"}, Adlar(f.ListView1))
                                  End Sub)
        Finally
            ' These lists sit in the program's folder, which every test shares, so they are
            ' removed even after a failure.
            For Each dosya As String In {"tv.dat", "radyo.dat", "oyun.dat", "guncel.dat"}
                File.Delete(dosya)
            Next
        End Try
    End Sub
End Class
