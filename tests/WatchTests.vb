''' <summary>
''' Checks watching. A plain address goes to the player, while a page entry with a leading asterisk
''' or a Flash player address opens WebBrowser2. Search picks the first matching channel whatever
''' its case, and the auto-browse timer steps through the list and wraps. The URL and media dialogs
''' set the player, and view choices carry over to a new form through the saved settings. Sec clears
''' the selection first, so only one row is selected at a time.
''' </summary>
Public Class WatchTests
    Private Sub Sec(ByVal f As Form1, ByVal sira As Integer)
        f.ListView1.SelectedItems.Clear()
        f.ListView1.Items(sira).Selected = True
    End Sub

    <Fact>
    Public Sub KanalSecmekOynatirYaDaSayfayiAcar()
        YeniKlasor()
        ListeYaz("tv.dat", "Canli", "http://tv.example/canli.mp4", "Sayfa", "*http://sayfa.example/", "Flash", "http://p.example/p.swf?streamer=rtmp://r.example/live&file=k&")
        FormIle("file:///yok/", Sub(f)
                                  Sec(f, 0)
                                  Assert.Equal("http://tv.example/canli.mp4", f.Player.URL)
                                  Assert.False(f.PictureBox1.Visible Or f.WebBrowser2.Visible)
                                  Sec(f, 1)
                                  ' A page entry opens in WebBrowser2 with p7 shown, and the
                                  ' player's text is left empty.
                                  Assert.True(f.WebBrowser2.Visible And f.p7.Visible And f.Player.Text = "")
                                  Sec(f, 0)
                                  ' Playing a plain channel first means WebBrowser2 must be shown
                                  ' again for the Flash row.
                                  Sec(f, 2)
                                  Assert.True(f.WebBrowser2.Visible)
                              End Sub)
    End Sub

    <Fact>
    Public Sub AramaIlkUyaniSecerYoksaSoyler()
        YeniKlasor()
        ListeYaz("tv.dat", "TRT 1", "http://a.example/1", "Show Tv", "http://a.example/2", "Show Max", "http://a.example/3")
        FormIle("file:///yok/", Sub(f)
                                  f.Button1.PerformClick()
                                  ' An empty search box selects nothing and raises no dialog,
                                  ' since the only dialog recorded later is the not-found message.
                                  Assert.Equal(0, f.ListView1.SelectedItems.Count)
                                  f.TextBox1.Text = "SHOW"
                                  ' SHOW matches both Show Tv and Show Max whatever the case, and
                                  ' the first match, row 1, is chosen and played.
                                  f.Button1.PerformClick()
                                  Assert.Equal("http://a.example/2", f.Player.URL)
                                  f.TextBox1.Text = "kanal d"
                                  f.Button1.PerformClick()
                                  ' No name contains kanal d, so the not-found message is the
                                  ' test's only dialog.
                                  Assert.Equal({"Kanal bulunamadı"}, Diyaloglar)
                              End Sub)
    End Sub

    <Fact>
    Public Sub OtomatikGozAtmaSiradakineGecerSondaBasaDoner()
        YeniKlasor()
        ListeYaz("tv.dat", "A", "http://a.example/a", "B", "http://a.example/b")
        FormIle("file:///yok/", Sub(f)
                                  Dim oynayanlar As New List(Of String)
                                  AddHandler f.ListView1.SelectedIndexChanged, Sub() oynayanlar.Add(f.Player.URL)
                                  ' At 50 ms a tick comes fast enough for the whole cycle to fit
                                  ' easily within Bekle's 20 seconds.
                                  f.Timer1.Interval = 50
                                  f.OtomatikGözAtmaToolStripMenuItem.PerformClick()
                                  ' Seeing both addresses and then A again shows that the timer
                                  ' passed the last row and returned to the first.
                                  Bekle(Function() oynayanlar.Distinct.Count = 2 And oynayanlar.LastOrDefault = "http://a.example/a")
                                  f.OtomatikGözAtmaDurdurToolStripMenuItem.PerformClick()
                                  Assert.False(f.Timer1.Enabled)
                              End Sub)
    End Sub

    <Fact>
    Public Sub UrlVeMedyaAcOynatirVazgecmekDegistirmez()
        Dim film As String = YeniKlasor() & "/film.mp4"
        FormIle("file:///yok/", Sub(f)
                                  ' One answer serves three clicks: the first URL prompt takes it,
                                  ' while the second prompt and the media dialog close unanswered
                                  ' and leave the player unchanged.
                                  Cevaplar.Enqueue("http://url.example/yayin.mp4")
                                  f.UrlAçToolStripMenuItem.PerformClick()
                                  f.UrlAçToolStripMenuItem.PerformClick()
                                  f.MediaAçToolStripMenuItem.PerformClick()
                                  Assert.Equal("http://url.example/yayin.mp4", f.Player.URL)
                                  File.WriteAllText(film, "")
                                  f.ofd.FileName = film
                                  Cevaplar.Enqueue("")
                                  f.MediaAçToolStripMenuItem.PerformClick()
                                  Assert.Equal(film, f.Player.URL)
                              End Sub)
    End Sub

    <Fact>
    Public Sub GorunumVeAcilisResmiYenidenAcilistaGeriGelir()
        Dim resim As String = YeniKlasor() & "/resim.png"
        Using b As New Drawing.Bitmap(4, 4)
            b.Save(resim)
        End Using
        FormIle("file:///yok/", Sub(f)
                                  f.ListeToolStripMenuItem.PerformClick()
                                  f.ofd.FileName = resim
                                  Cevaplar.Enqueue("")
                                  f.AçılışResmiToolStripMenuItem.PerformClick()
                                  Tikla(f.PictureBox2)
                                  Assert.Equal(DockStyle.Fill, f.Player.Dock)
                                  Tikla(f.PictureBox2)
                                  ' The first click on PictureBox2 fills the form with the player,
                                  ' and the second returns it to 644 by 497 at 12, 34.
                                  Assert.Equal(New Drawing.Rectangle(12, 34, 644, 497), f.Player.Bounds)
                              End Sub)
        Dim kayitli As New Global.WindowsApplication1.My.MySettings()
        ' A new MySettings instance reads the saved values, so these checks show that liste, resim
        ' and renk were saved.
        Assert.True(kayitli.liste And kayitli.resim = resim And kayitli.renk = Drawing.Color.White)
        FormIle("file:///yok/", Sub(f)
                                  Assert.True(f.ListView1.View = View.Details And f.PictureBox1.ImageLocation = resim And f.ListView1.ForeColor = Drawing.Color.White)
                                  ' Restoring the default start-up picture clears resim, and large
                                  ' icons clear liste, which Reload then confirms.
                                  f.VarsayılanAçılışResmiToolStripMenuItem.PerformClick()
                                  f.BüyükSimgelerToolStripMenuItem.PerformClick()
                              End Sub)
        kayitli.Reload()
        Assert.True(kayitli.resim = "" And Not kayitli.liste)
    End Sub
End Class
