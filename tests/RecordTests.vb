''' <summary>
''' Tests recording by selecting a row and clicking YayınıToolStripMenuItem, with Kaydet doing both
''' steps. Clips made by ffmpeg are recorded, and ffprobe measures the results. A list of
''' differently shaped addresses shows which entries are refused and when the folder dialog appears.
''' It also shows how a Flash player address becomes an RTMP stream. Each recording runs on
''' BackgroundWorker1, so the steps wait for it to go idle.
''' </summary>
Public Class RecordTests
    Private Function Calistir(ByVal arac As String, ByVal argumanlar As String) As String
        Dim islem As Process = Process.Start(New ProcessStartInfo(arac, argumanlar) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Return islem.StandardOutput.ReadToEnd()
    End Function

    Private Sub Kaydet(ByVal f As Form1, ByVal sira As Integer)
        f.ListView1.Items(sira).Selected = True
        f.YayınıToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub KayitOynatilabilirDosyaYazarVeDurdurulur()
        Dim klasor As String = YeniKlasor()
        ' The short clip has sound and faststart metadata, and the 15-second clip lasts long
        ' enough to be stopped mid-recording.
        Calistir("ffmpeg", "-loglevel error -f lavfi -i testsrc=duration=2:size=160x120 -f lavfi -i sine=duration=2 -movflags +faststart kisa.mp4")
        Calistir("ffmpeg", "-loglevel error -f lavfi -i testsrc=duration=15:size=160x120 uzun.mp4")
        ListeYaz("tv.dat", "Kisa Kanal", klasor & "/kisa.mp4", "Uzun Kanal", klasor & "/uzun.mp4")
        Global.WindowsApplication1.My.MySettings.Default.ykayit = klasor
        FormIle("file:///yok/", Sub(f)
                                  Kaydet(f, 0)
                                  Assert.True(f.PictureBox6.Visible And f.ProgressBar1.Visible And f.Label1.Text = "Kisa Kanal")
                                  Bekle(Function() Not f.BackgroundWorker1.IsBusy And f.Label2.Text.EndsWith(" KB"))
                                  ' The file name is the channel name with its space removed, and
                                  ' its length must be within half a second of the 2-second
                                  ' source.
                                  Assert.InRange(CDbl(Calistir("ffprobe", "-v error -show_entries format=duration -of csv=p=0 KisaKanal.flv")), 1.5, 2.5)
                                  Kaydet(f, 1)
                                  Bekle(Function() File.Exists("UzunKanal.flv"))
                                  Dim durdurma As Date = Now
                                  ' Stopping through PictureBox6 must hide the progress controls
                                  ' at once and end the worker within 5 seconds, long before the
                                  ' clip ends.
                                  Tikla(f.PictureBox6)
                                  Assert.False(f.PictureBox6.Visible Or f.ProgressBar1.Visible Or f.Label2.Visible)
                                  Bekle(Function() Not f.BackgroundWorker1.IsBusy)
                                  Assert.True((Now - durdurma).TotalSeconds < 5)
                              End Sub)
    End Sub

    <Fact>
    Public Sub KayitDallari()
        Dim klasor As String = YeniKlasor()
        ' Each entry takes a different branch: a page entry and an m3u8 address are refused, two
        ' Flash addresses give streamer and file in either order, and the .asx address yields no
        ' stream.
        ListeYaz("tv.dat", "Sayfa", "*http://sayfa.example/", "Hls", "http://hls.example/a.m3u8", "Flash Kanal", "http://p.example/p.swf?streamer=rtmp://localhost:1/live&file=kanal&", "Asx", "file:///yok/a.asx", "Son", "http://p.example/p.swf?file=kanal&streamer=rtmp://localhost:1/son")
        Global.WindowsApplication1.My.MySettings.Default.ykayit = ""
        FormIle("file:///yok/", Sub(f)
                                  Kaydet(f, 0)
                                  Kaydet(f, 1)
                                  Kaydet(f, 2)
                                  ' With nothing queued, the folder dialog closes unanswered, so
                                  ' no folder is chosen and no recording starts.
                                  Assert.Equal({"Kayıt desteklenmiyor", "Kayıt desteklenmiyor", "Browse For Folder", "Kayıt dizini seçilmedi"}, Diyaloglar)
                                  Assert.False(f.BackgroundWorker1.IsBusy)
                                  f.fd.SelectedPath = klasor
                                  Cevaplar.Enqueue("")
                                  Kaydet(f, 2)
                                  Assert.Equal("rtmp://localhost:1/live/kanal", f.yayin)
                                  Assert.Equal(klasor & "\FlashKanal.flv", f.output)
                                  Bekle(Function() Not f.BackgroundWorker1.IsBusy)
                                  Kaydet(f, 3)
                                  Assert.True(Diyaloglar.Last = "Yayın adresi alınamadı" And Not f.BackgroundWorker1.IsBusy)
                                  Kaydet(f, 4)
                                  ' Here file comes first and streamer ends the address, yet the
                                  ' result is built the same way.
                                  Assert.Equal("rtmp://localhost:1/son/kanal", f.yayin)
                                  Bekle(Function() Not f.BackgroundWorker1.IsBusy)
                              End Sub)
    End Sub
End Class
