''' <summary>
''' Checks start-up in three ways: through the program's real entry point, with local lists alone,
''' and by switching lists through the selectors. In the first test, one fresh folder acts as the
''' server, holding copies of the server lists. Its radyo.dat is a named pipe, and a second folder
''' becomes the program's working folder. The test watches Label3 while the pipe is empty. It then
''' reads menus, choices and channels on the form's thread and exits through the menu. The other
''' tests write lists into a fresh folder and open the form with FormIle.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub BaslangicDegisenListeyiSunucudanGetirirVeFormuAcar()
        Dim sunucudaki As String() = File.ReadAllLines(New Uri(Sunucu & "guncel.dat").LocalPath)
        ' The server's radyo.dat is a pipe: its download lasts until the test writes into it.
        Dim sunucuKlasoru As String = YeniKlasor()
        For Each dosya As String In Directory.GetFiles(New Uri(Sunucu).LocalPath, "*.dat")
            File.Copy(dosya, Path.GetFileName(dosya))
        Next
        File.Delete("radyo.dat")
        ' mkfifo needs the name free, hence the delete, and WaitForExit ensures the pipe exists
        ' before the program starts.
        Process.Start("mkfifo", "radyo.dat").WaitForExit()
        ' This second fresh folder becomes the program's working folder, and its guncel.dat turns
        ' the tv.dat and radyo.dat entries from 1 into 0, so both differ from the server's.
        File.WriteAllLines(YeniKlasor() & "/guncel.dat", sunucudaki.Select(Function(s) s.Replace("tv.dat 1", "tv.dat 0").Replace("radyo.dat 1", "radyo.dat 0")))
        Global.WindowsApplication1.My.MySettings.Default("server") = New Uri(sunucuKlasoru & "/").AbsoluteUri
        Dim program As Task = Basla(Sub() GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}}))
        Dim f As Form1 = Nothing
        Dim son As Date = Now.AddSeconds(20)
        ' Polling runs on the test thread for up to 20 seconds; OpenForms can throw
        ' InvalidOperationException while the forms thread changes it, so that error is swallowed
        ' and the read retried.
        Do Until Now > son OrElse (f IsNot Nothing AndAlso File.Exists("radyo.dat"))
            Try
                f = Application.OpenForms.OfType(Of Form1).FirstOrDefault()
            Catch ex As InvalidOperationException
            End Try
        Loop
        ' Label3 is read on the form's thread, while the pipe has still delivered nothing.
        Dim radyoBekleniyor As Boolean = f.Invoke(Function() f.Label3.Visible)
        ' Mono refuses a second handle on the pipe in its own process, so another process writes it.
        Process.Start("cp", String.Format("""{0}"" ""{1}""", New Uri(Sunucu & "radyo.dat").LocalPath, sunucuKlasoru & "/radyo.dat")).WaitForExit()
        Do Until Now > son OrElse CBool(f.Invoke(Function() Not f.Label3.Visible))
        Loop
        Dim menuler, secenekler, kanallar As IEnumerable(Of String)
        f.Invoke(Sub()
                     menuler = f.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(m) m.Text).ToArray()
                     secenekler = f.ComboBox1.Items.Cast(Of String).ToArray()
                     kanallar = Adlar(f.ListView1)
                     f.ÇıkışToolStripMenuItem.PerformClick()
                 End Sub)
        ' The entry point must return within 20 seconds of the exit click.
        Assert.True(program.Wait(20000))
        Assert.Equal({"Program", "Canlı Tv", "Tarayıcı", "Programlar", "Kameralar", "Oyunlar", "Görünüm", "Bağlantılar"}, menuler)
        Assert.Equal({"TV", "RADYO", "FAVORİLER", "OYUNLAR"}, secenekler)
        Assert.Equal({"TRT 1", "Haber Sayfası", "Flash Kanal", "Show Tv"}, kanallar)
        Assert.Equal(sunucudaki, File.ReadAllLines("guncel.dat"))
        ' The working folder ends up holding exactly the two downloaded lists and guncel.dat.
        Assert.Equal({"./guncel.dat", "./radyo.dat", "./tv.dat"}, Directory.GetFiles(".").OrderBy(Function(d) d))
        Assert.True(radyoBekleniyor)
    End Sub

    <Fact>
    Public Sub SunucuYoksaYerelListelerGorunur()
        YeniKlasor()
        ListeYaz("tv.dat", "Yerel Kanal", "http://yerel.example/a")
        FormIle("file:///yok/", Sub(f) Assert.Equal({"Yerel Kanal"}, Adlar(f.ListView1)))
    End Sub

    <Fact>
    Public Sub ListeSecicilerListeleriYukler()
        YeniKlasor()
        ListeYaz("tv.dat", "Kanal", "http://tv.example/a")
        ListeYaz("oyun.dat", "Oyun", "http://oyun.example/a.swf")
        ListeYaz("europe.dat", "Euro", "http://euro.example/a")
        FormIle("file:///yok/", Sub(f)
                                  Assert.Equal("http://tv.example/a", f.ListView2.Items(0).Text)
                                  Assert.True(f.ListView1.Items(0).ImageIndex = 0 And f.FavEkle.Available And Not f.FavoriSil.Available And Not f.oyun)
                                  f.ComboBox1.SelectedItem = "OYUNLAR"
                                  Assert.True(Adlar(f.ListView1)(0) = "Oyun" And f.ListView1.Items(0).ImageIndex = 1 And f.oyun)
                                  f.ComboBox1.SelectedItem = "RADYO"
                                  ' Without a radyo.dat, choosing RADYO leaves both lists empty.
                                  Assert.True(f.ListView1.Items.Count + f.ListView2.Items.Count = 0 And Not f.oyun)
                                  f.UluslarasıKanallarToolStripMenuItem.PerformClick()
                                  f.ComboBox2.SelectedItem = "EUROPE"
                                  Assert.True(Adlar(f.ListView1)(0) = "Euro" And f.ListView1.Items(0).ImageIndex = 0)
                                  f.UluslarasıKanallarToolStripMenuItem.PerformClick()
                              End Sub)
    End Sub
End Class
