Imports System.IO
Imports System.Text.RegularExpressions
Imports WMPLib
Imports System.Threading
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reports whether a request to url gets any response. It returns True when GetResponse
    ''' succeeds and False when GetResponse throws for any reason, such as an unreachable host or an
    ''' HTTP error status. Form1_Load uses it to choose between the server's guncel.dat and the
    ''' local copy. A malformed url throws from New Uri before the Try, so that case is not turned
    ''' into False.
    ''' </summary>
    Private Function bak(ByVal url As String)
        Dim sonuc As Object
        Dim istek As System.Net.WebRequest
        Dim yanit As System.Net.WebResponse
        Dim adres As New Uri(url)
        istek = System.Net.WebRequest.Create(adres)
        Try
            ' The response is closed at once without reading its body; only whether it arrived
            ' matters.
            yanit = istek.GetResponse()
            yanit.Close()
            istek = Nothing
            sonuc = True
        Catch ex As Exception
            istek = Nothing
            sonuc = False
        End Try
        Return sonuc
    End Function

    Private Sub StreetFighterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StreetFighterToolStripMenuItem.Click
        ' Filling the form with WebBrowser1 puts the game page over the other controls.
        ' CanlıTvToolStripMenuItem_Click sets Dock back to None to return to the TV view.
        WebBrowser1.Dock = DockStyle.Fill
        WebBrowser1.Navigate("http://www.urgames.com/content/swf/streetfighter2.swf")
    End Sub

    Private Sub RallyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RallyToolStripMenuItem.Click
        WebBrowser1.Dock = DockStyle.Fill
        WebBrowser1.Navigate("http://www.flashoyun.net./data/media/1/3drallyracing.swf")
    End Sub

    Private Sub Player_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Player.Enter

    End Sub

    Private Sub TarayıcıAnaSayfaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TarayıcıAnaSayfaToolStripMenuItem.Click
        ' pencere shows and fills the browser before opening the start page, and
        ' WebBrowser1_DocumentCompleted scrolls that page once it has loaded.
        pencere()
    End Sub

    Private Sub ListeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeToolStripMenuItem.Click
        ' The details view uses 16x16 images. The choice is saved in My.Settings.liste so that
        ' Form1_Load switches to Details again at the next start.
        ımageList1.ImageSize = New Size(16, 16)
        ListView1.View = View.Details
        My.Settings.liste = True
        My.Settings.Save()


    End Sub

    Private Sub GörünümToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GörünümToolStripMenuItem.Click

    End Sub

    Private Sub BüyükSimgelerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BüyükSimgelerToolStripMenuItem.Click
        ' Uses the same image size as the list view; only the View and the saved liste flag
        ' differ. With liste False, Form1_Load leaves the view the designer set.
        ımageList1.ImageSize = New Size(16, 16)
        ListView1.View = View.LargeIcon
        My.Settings.liste = False
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Maps each region name in ComboBox2 to its channel file and loads it through tv.Getir, so
    ''' "GENERAL" reads y.dat and "SOUTH KOREA" reads skorea.dat. tvicon is set just before each
    ''' call because Getir reads it to give the items image index 0 and then clears it. A name not
    ''' listed here loads nothing, and the list view keeps what it showed before.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

        If ComboBox2.SelectedItem = "GENERAL" Then
            tvicon = True
            list.Getir("y.dat")
        ElseIf ComboBox2.SelectedItem = "AFRICA" Then
            tvicon = True
            list.Getir("africa.dat")
        ElseIf ComboBox2.SelectedItem = "ARGENTINA" Then
            tvicon = True
            list.Getir("argentina.dat")
        ElseIf ComboBox2.SelectedItem = "ASIA" Then
            tvicon = True
            list.Getir("asia.dat")
        ElseIf ComboBox2.SelectedItem = "BRASIL" Then
            tvicon = True
            list.Getir("brasil.dat")
        ElseIf ComboBox2.SelectedItem = "CANADA" Then
            tvicon = True
            list.Getir("canada.dat")
        ElseIf ComboBox2.SelectedItem = "EUROPE" Then
            tvicon = True
            list.Getir("europe.dat")

        ElseIf ComboBox2.SelectedItem = "GERMANY" Then
            tvicon = True
            list.Getir("germany.dat")
        ElseIf ComboBox2.SelectedItem = "INDIA" Then
            tvicon = True
            list.Getir("india.dat")
        ElseIf ComboBox2.SelectedItem = "JAPAN" Then
            tvicon = True
            list.Getir("japan.dat")
        ElseIf ComboBox2.SelectedItem = "MEXICO" Then
            tvicon = True
            list.Getir("mexico.dat")
        ElseIf ComboBox2.SelectedItem = "NETHERLAND" Then
            tvicon = True
            list.Getir("netherland.dat")
        ElseIf ComboBox2.SelectedItem = "POLAND" Then
            tvicon = True
            list.Getir("poland.dat")
        ElseIf ComboBox2.SelectedItem = "PORTUGAL" Then
            tvicon = True
            list.Getir("portugal.dat")

        ElseIf ComboBox2.SelectedItem = "POLAND" Then
            tvicon = True
            list.Getir("poland.dat")
        ElseIf ComboBox2.SelectedItem = "RUSSIA" Then
            tvicon = True
            list.Getir("russia.dat")
        ElseIf ComboBox2.SelectedItem = "SOUTH KOREA" Then
            tvicon = True
            list.Getir("skorea.dat")
        ElseIf ComboBox2.SelectedItem = "SOUTH AMERICA" Then
            tvicon = True
            list.Getir("southamerica.dat")
        ElseIf ComboBox2.SelectedItem = "SPAIN" Then
            tvicon = True
            list.Getir("spain.dat")
        ElseIf ComboBox2.SelectedItem = "UK" Then
            tvicon = True
            list.Getir("uk.dat")
        ElseIf ComboBox2.SelectedItem = "USA" Then
            tvicon = True
            list.Getir("usa.dat")
        Else

        End If
    End Sub

    Private Sub UluslarasıKanallarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UluslarasıKanallarToolStripMenuItem.Click
        ' Exactly one of the two boxes is visible: the category box (ComboBox1) or the regional
        ' box (ComboBox2). Toggling switches them and saves which one is shown in yliste, which
        ' WC_DownloadFileCompleted reads at startup to pick the box and its first list. The toggle
        ' itself does not reload the channel list.
        If ComboBox1.Visible = True Then
            ComboBox1.Visible = False
            ComboBox2.Visible = True
            My.Settings.yliste = True
            My.Settings.Save()

        Else
            ComboBox1.Visible = True
            ComboBox2.Visible = False
            My.Settings.yliste = False
            My.Settings.Save()
        End If


    End Sub

    Private Sub YazıTipiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YazıTipiToolStripMenuItem.Click
        ' The dialog starts with the list's current font and its result is not checked, so Cancel
        ' writes that same font back and saves it unchanged.
        FontDialog1.Font = ListView1.Font
        FontDialog1.ShowDialog()
        ListView1.Font = FontDialog1.Font
        My.Settings.font = FontDialog1.Font
        My.Settings.Save()
    End Sub

    Private Sub YazRengiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YazRengiToolStripMenuItem.Click
        ' As with the font, the dialog starts from the current colour, so a cancelled dialog
        ' leaves the colour as it was while still saving it.
        ColorDialog1.Color = ListView1.ForeColor
        ColorDialog1.ShowDialog()
        ListView1.ForeColor = ColorDialog1.Color
        My.Settings.renk = ColorDialog1.Color
        My.Settings.Save()
    End Sub

    Private Sub VarsayılanYazıTipiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VarsayılanYazıTipiToolStripMenuItem.Click
        ' Verdana 9 is applied both on screen and in the saved setting that Form1_Load reads.
        ListView1.Font = New Font("Verdana", 9)
        My.Settings.font = New Font("Verdana", 9)
        My.Settings.Save()
    End Sub

    Private Sub VarsayılanYazıRengiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VarsayılanYazıRengiToolStripMenuItem.Click
        ' White is the default list text colour, both on screen and in the saved setting.
        ListView1.ForeColor = Color.White
        My.Settings.renk = Color.White
        My.Settings.Save()
    End Sub

    Private Sub GenişEkranToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenişEkranToolStripMenuItem.Click, PictureBox2.Click
        ' Toggles the player between filling the form on top of everything and its normal 644x497
        ' window at (12,34); PictureBox2 triggers the same toggle. Only Dock = None counts as the
        ' windowed state, so any other dock value is treated as full screen and restored.
        If Player.Dock = DockStyle.None Then
            Player.Dock = DockStyle.Fill
            Player.BringToFront()
        Else
            ' Setting Dock to None fires Dock_Changed first; the explicit location and size that
            ' follow put the player back in its normal place.
            Player.Dock = DockStyle.None
            Player.SendToBack()
            Player.Location = New Point(12, 34)
            Player.Size = New Size(644, 497)

        End If


    End Sub

    Private Sub TvRehberiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TvRehberiToolStripMenuItem.Click, PictureBox5.Click
        WebBrowser1.Dock = DockStyle.Fill
        WebBrowser1.Navigate("http://www.haberbaz.com/tv_main.asp")
    End Sub

    Private Sub YayınıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YayınıToolStripMenuItem.Click, PictureBox3.Click
        ' Stops any recording already running and resets the labels, timer and progress bar, so a
        ' second click restarts recording instead of starting a second one alongside.
        save.durdur()
        Label1.Visible = False
        Label2.Visible = False
        Timer2.Stop()
        PictureBox6.Visible = False
        ProgressBar1.MarqueeAnimationSpeed = 0
        ProgressBar1.Visible = False
        Label1.Text = ""
        Label2.Text = ""
        Label1.Visible = True
        Label2.Visible = True


        ' With no channel selected nothing is recorded, although the indicators above have already
        ' been reset.
        If ListView1.SelectedItems.Count > 0 Then
            Dim secilen As Integer = ListView1.SelectedIndices.Item(0)
            ' tv.Getir fills ListView1 and ListView2 in parallel, so the address sits at the same
            ' index in ListView2 as the selected name in ListView1.
            Dim yayinadres As String = ListView2.Items(secilen).Text.Trim
            If yayinadres.Contains("streamer") = False Then
                ' Addresses marked with * are the ones ListView1_SelectedIndexChanged opens as web
                ' pages, and m3u8 playlists are also refused for recording.
                If yayinadres.Contains("*") Then
                    MsgBox("Kayıt desteklenmiyor")
                    Exit Sub
                End If

                If yayinadres.Contains("m3u8") Then
                    MsgBox("Kayıt desteklenmiyor")
                    Exit Sub
                End If
                ' With no saved folder, the folder menu handler runs once. If ykayit is still
                ' empty afterwards, recording is abandoned.
                If My.Settings.ykayit = "" Then
                    YayınKaydetmeDiziniToolStripMenuItem.PerformClick()
                End If
                If My.Settings.ykayit = "" Then
                    MsgBox("Kayıt dizini seçilmedi")
                    Exit Sub
                End If
                yayin = yayinadres
                ' An .asx address is resolved through asx to the stream it points to. An empty
                ' result means either the download or the pattern match failed.
                If yayin.Contains(".asx") Then
                    yayin = asx(yayin).trim
                    If yayin = "" Then
                        MsgBox("Yayın adresi alınamadı")
                        Exit Sub
                    End If
                End If
            Else
                ' videortmp tells BackgroundWorker1_DoWork to run rtmpdump instead of ffmpeg, and
                ' DoWork clears it after that run.
                videortmp = True
                Dim streamer As MatchCollection
                Dim dosya As MatchCollection
                streamer = Regex.Matches(yayinadres, "streamer=(.+?)(&|$)", RegexOptions.Singleline)
                dosya = Regex.Matches(yayinadres, "file=(.+?)&", RegexOptions.Singleline)
                If dosya.Count = 0 Then
                    Dim parcalar As String() = yayinadres.Split("=")
                    yayin = streamer(0).Groups(1).ToString + "/" + parcalar(parcalar.Length - 1).Trim
                Else
                    yayin = streamer(0).Groups(1).ToString + "/" + dosya(0).Groups(1).ToString
                End If
                If My.Settings.ykayit = "" Then
                    YayınKaydetmeDiziniToolStripMenuItem.PerformClick()
                End If
                If My.Settings.ykayit = "" Then
                    MsgBox("Kayıt dizini seçilmedi")
                    Exit Sub
                End If
            End If
            ' The file name is the channel name with spaces removed plus .flv, placed in the
            ' chosen folder, so 'TRT 1' with folder C:\Kayit gives C:\Kayit\TRT1.flv. ffmpeg is
            ' started with -y, so it replaces an existing file of that name.
            output = My.Settings.ykayit + "\" + ListView1.Items(secilen).Text.Trim.Replace(" ", "") + ".flv"
            Label1.Text = ListView1.Items(secilen).Text
            ProgressBar1.Visible = True
            ProgressBar1.MarqueeAnimationSpeed = 100
            ' Timer2 polls the size of the output file while the worker runs the tool.
            Timer2.Start()
            PictureBox6.Visible = True
            ' yayin and output must be set before this call, because save reads both from the open
            ' Form1 on the worker thread.
            BackgroundWorker1.RunWorkerAsync()
        Else

        End If

    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Runs on the worker thread and blocks until the tool exits or save.durdur kills it.
        ' videortmp is cleared here, so the next plain recording goes to ffmpeg.
        If videortmp = True Then
            save.convertrtmp()
            videortmp = False
        Else
            save.convert()
        End If

    End Sub
    ''' <summary>
    ''' Downloads the .asx text and returns whatever lies between 'Ref1=' and the next 'Ref2'.
    ''' Singleline lets the match cross lines, so a trailing line break can be part of the result,
    ''' and the caller trims it. Because of On Error Resume Next, a failed download or a missing
    ''' match leaves the empty string set on the next line as the result.
    ''' </summary>
    Private Function asx(ByVal url As String)
        On Error Resume Next
        asx = ""
        Dim regx1 As MatchCollection
        Dim istemci As New System.Net.WebClient
        Dim icerik As String
        icerik = istemci.DownloadString(url)
        regx1 = Regex.Matches(icerik, "Ref1=(.+?)Ref2", RegexOptions.Singleline)
        asx = regx1.Item(0).Groups.Item(1).ToString()
        Exit Function
    End Function


    Private Sub YayınKaydetmeDiziniToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YayınKaydetmeDiziniToolStripMenuItem.Click
        ' The dialog result is not checked: whatever SelectedPath holds after the dialog closes
        ' becomes ykayit. The recording handler reaches this method through PerformClick when no
        ' folder has been saved yet.
        fd.ShowDialog()
        My.Settings.ykayit = fd.SelectedPath
        My.Settings.Save()

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Until the tool creates the file, the size label stays as it was last set.
        If File.Exists(output) Then
            Dim dosya As New FileInfo(output)
            ' Shows the size in KB with thousands separators, rounded by CLng. For example,
            ' 2,560,000 bytes gives 2500, shown as '2,500 KB'. The two-digit pattern shows 5 KB as
            ' '05'.
            Label2.Text = CLng(dosya.Length / 1024).ToString("0,0", System.Globalization.CultureInfo.InvariantCulture) & " KB"
        End If

    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        ' Killing the tool through save.durdur lets BackgroundWorker1_DoWork return. The labels
        ' are hidden but keep their text until the next recording clears them.
        save.durdur()
        Label1.Visible = False
        Label2.Visible = False
        Timer2.Stop()
        PictureBox6.Visible = False
        ProgressBar1.MarqueeAnimationSpeed = 0
        ProgressBar1.Visible = False

    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

        ' Only the start page opened by pencere is scrolled; every other page loads at its top.
        If WebBrowser1.Url.AbsoluteUri = "http://blog1.example/" Then
            WebBrowser1.Document.Window.ScrollTo(40, 120)
        End If
    End Sub

    Private Sub OyunİndirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OyunİndirToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://blog2.example/2013/03/flash-oyun-oyna.html")
    End Sub

    Private Sub OyunTamEkranToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OyunTamEkranToolStripMenuItem.Click
        ' Acts only when a game list is loaded (oyun, set by tv.Getir) and the game browser is
        ' showing. The window state is what gets tested, so if the user maximised the form by
        ' hand, the first click restores it and undocks WebBrowser2.
        If oyun = True And WebBrowser2.Visible = True Then
            If Me.WindowState = FormWindowState.Normal Then
                WebBrowser2.BringToFront()
                Me.WindowState = FormWindowState.Maximized
                WebBrowser2.Dock = DockStyle.Fill
            Else
                Me.WindowState = FormWindowState.Normal
                WebBrowser2.Dock = DockStyle.None
            End If
        End If
    End Sub


    Private Sub DenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub FavorilereEkleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FavEkle.Click, PictureBox4.Click
        ' Stores the selected channel as two encrypted lines, name then address: the pair layout
        ' tv.Getir decrypts when fav is set. The Tvm folder under application data is created on
        ' first use. Append mode creates fav.dat if it is missing, and adding the same channel
        ' twice writes a duplicate pair.
        If Not Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\Tvm") Then
            Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\Tvm")
        End If
        If Not File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\Tvm\fav.dat") Then

        End If
        If ListView1.SelectedItems.Count > 0 Then
            Dim secilen As Integer = ListView1.SelectedIndices.Item(0)
            Dim fs As New FileStream(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\Tvm\fav.dat", FileMode.Append)
            ' Uses code page 28599, the same encoding tv.Getir reads the file with.
            Dim sw As New StreamWriter(fs, System.Text.Encoding.GetEncoding(28599))
            sw.WriteLine(sifre.sifrele(ListView1.SelectedItems(0).Text, "FAVORI_ANAHTARI"))
            sw.WriteLine(sifre.sifrele(ListView2.Items(secilen).Text, "FAVORI_ANAHTARI"))
            sw.Close()
        End If
    End Sub

    Private Sub FavoridenSilToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FavoriSil.Click
        ' Rebuilds fav.dat from every entry now listed except the selected one. This relies on the
        ' list on screen being the favourites list, which is the only time tv.Getir shows this
        ' menu item.
        If ListView1.SelectedItems.Count > 0 Then
            Dim adlar As New Collection
            Dim adresler As New Collection
            ' Collection is 1-based, so entry i of adlar and adresler holds list index i-1.
            For i = 0 To ListView1.Items.Count - 1
                adlar.Add(ListView1.Items(i).Text)
            Next
            For i = 0 To ListView2.Items.Count - 1
                adresler.Add(ListView2.Items(i).Text)
            Next
            ' Removing the only entry deletes the file instead of rewriting it. Setting fav then
            ' makes tv.Getir read the now missing fav.dat, and it shows an empty list.
            If adlar.Count = 1 Then
                File.Delete(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\Tvm\fav.dat")
                fav = True
                list.Getir("oyun.dat")
                Exit Sub
            Else
                Dim fs As New FileStream(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\Tvm\fav.dat", FileMode.Create)
                Dim sw As New StreamWriter(fs, System.Text.Encoding.GetEncoding(28599))
                Dim sil As Integer = ListView1.SelectedIndices.Item(0)
                ' For example, with three favourites and the second one selected, sil is 1. The
                ' loop runs i from 1 to 3 and skips i=2, so pairs 1 and 3 are written back.
                For i = 1 To adlar.Count
                    If i - 1 = sil Then
                    Else
                        sw.WriteLine(sifre.sifrele(adlar(i).ToString, "FAVORI_ANAHTARI"))
                        sw.WriteLine(sifre.sifrele(adresler(i).ToString, "FAVORI_ANAHTARI"))
                    End If
                Next
                sw.Close()
            End If
        End If

        ' fav makes tv.Getir read fav.dat whatever name is passed, so the list reloads from the
        ' rewritten file.
        fav = True
        list.Getir("oyun.dat")
    End Sub

    ''' <summary>
    ''' Chains the startup downloads one at a time: each completion starts the next name in dwn,
    ''' which Form1_Load filled from new lines of the server's guncel.dat. Each file is saved under
    ''' its queued name, relative to the working directory. dsay counts from 1, so the last download
    ''' has finished once dsay equals dwn.Count. Form1_Load also calls this method directly, with a
    ''' null e, when nothing is queued.
    ''' </summary>
    Private Sub WC_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles WC.DownloadFileCompleted

        If dsay < dwn.Count Then
            dsay += 1
            WC.DownloadFileAsync(New Uri(server & dwn(dsay)), dwn(dsay))
            Exit Sub
        End If

        ' Writes the server's list upd as the new local guncel.dat. Lines are joined by CRLF with
        ' no trailing break: sayac starts at 1, so no break is written before the first line.
        Dim fs1 As New FileStream("guncel.dat", FileMode.Create)
        Dim w As New StreamWriter(fs1)
        Dim sayac As Integer = 1
        For Each it In upd
            If sayac = 0 Then
                w.Write(vbCrLf)
            End If
            w.Write(it.Trim)
            sayac = 0
        Next
        w.Close()
        ' Selecting a temporary empty item first makes the later SelectedItem assignment a real
        ' change. SelectedIndexChanged therefore fires and loads the list even if that entry was
        ' already selected; the empty item is removed again at the end.
        ComboBox1.Items.Add("")
        ComboBox1.SelectedItem = ""
        ' With yliste False, the category box stays and TV loads through
        ' ComboBox1_SelectedIndexChanged. With yliste True, the regional box stays and loads
        ' GENERAL.
        If My.Settings.yliste = False Then

            ComboBox2.Visible = False
            tvicon = True
            ComboBox1.SelectedItem = "TV"
        Else
            ComboBox1.Visible = False
            tvicon = True
            ComboBox2.SelectedItem = "GENERAL"
        End If

        Label3.Visible = False
        ComboBox1.Items.Remove("")

    End Sub

    Private Sub WC_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles WC.DownloadProgressChanged


    End Sub

    Private Sub BackgroundWorker2_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork


    End Sub

    Private Sub TurkçeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Installs a channel update file. First every .dat file under the program folder and its
    ''' subfolders is deleted, except names containing 'guncel'. Then the decrypted update is split
    ''' into files: a line containing '.dat' names the target, and each following line is appended
    ''' to that target. Lists that the update does not name are therefore gone afterwards.
    ''' </summary>
    Private Sub ManuelGüncellemeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManuelGüncellemeToolStripMenuItem.Click

        WebBrowser1.Visible = False

        ofd.Filter = "Guncelleme Dosyası |*.upd;|Tümü (*.*)|*.*"
        Dim dosyakonum As Boolean = False
        If ofd.ShowDialog() = DialogResult.OK Then
            If ofd.FileName = "" Then
                Exit Sub

            Else

                Dim lines As String
                Try
                    ' An access error ends the deletion loop at that file; the files already
                    ' removed stay removed and the update still proceeds.
                    For Each it As String In Directory.GetFiles(Application.StartupPath & "\", "*.dat", SearchOption.AllDirectories)
                        If it.Contains("guncel") Then
                        Else
                            File.Delete(it)
                        End If
                    Next
                Catch uae As UnauthorizedAccessException

                End Try

                Dim fs As New FileStream(ofd.FileName, FileMode.Open)
                Dim sr As New StreamReader(fs, System.Text.Encoding.GetEncoding(28599))
                Dim sayac As Integer
                Try
                    While sr.Peek() <> -1
                        ' Each line is decrypted on its own before it is tested for a file name.
                        lines = sr.ReadLine

                        lines = sifre.sifrecoz(lines, "GUNCELLEME_ANAHTARI")
                        If lines.Contains(".dat") Then
                            ka = lines
                            ' sayac = 1 makes the first data line after a file name start without
                            ' a line break; each later line gets a CRLF before it.
                            sayac = 1
                        Else
                            ' uygulamaYolu keeps targets inside the program folder. A name such as
                            ' '..\x.dat' resolves outside it, returns Nothing, and its lines are
                            ' skipped.
                            Dim hedef As String = uygulamaYolu(ka)
                            If hedef IsNot Nothing Then
                                ' The target is opened, appended to and closed for every line, so
                                ' a failure partway through leaves the lines already written in
                                ' place.
                                Dim fs1 As New FileStream(hedef, FileMode.Append)
                                Dim w As New StreamWriter(fs1, System.Text.Encoding.GetEncoding(28599))
                                If sayac = 0 Then
                                    w.Write(vbCrLf)
                                End If
                                w.Write(lines)
                                sayac = 0
                                w.Close()
                            End If
                        End If



                    End While
                Finally
                    sr.Close()
                End Try
                MsgBox("Yeni kanal listesi yüklendi")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Resolves ad against the program folder and returns the full path only if it still lies
    ''' inside that folder, compared without regard to case. The base gets exactly one trailing
    ''' separator, so a sibling folder such as App2 next to App fails the StartsWith test. For
    ''' example, 'tv.dat' gives &lt;folder&gt;\tv.dat, while '..\tv.dat' gives Nothing.
    ''' </summary>
    Private Function uygulamaYolu(ByVal ad As String) As String
        Dim taban As String = Path.GetFullPath(Application.StartupPath).TrimEnd(Path.DirectorySeparatorChar) & Path.DirectorySeparatorChar
        Dim tam As String = Path.GetFullPath(Path.Combine(taban, ad))
        If tam.StartsWith(taban, StringComparison.OrdinalIgnoreCase) Then
            Return tam
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Writes each item of klist to a file of the given name in a fixed folder, replacing any
    ''' existing file. Items are joined by CRLF with no trailing break, using the same code page as
    ''' the channel lists.
    ''' </summary>
    Private Sub kanalyaz(ByVal kadi As String)
        Dim fs12 As New FileStream("C:\Users\Kullanici\Desktop\" & kadi, FileMode.Create)
        Dim sayac As Integer = 1
        Dim w As New StreamWriter(fs12, System.Text.Encoding.GetEncoding(28599))
        For Each it In klist
            If sayac = 0 Then
                w.Write(vbCrLf)
            End If
            w.Write(it)
            sayac = 0
        Next
        w.Close()
    End Sub

    ''' <summary>
    ''' Applies the saved display settings, then works out which list files to fetch. If the server
    ''' answers, its guncel.dat is walked; otherwise the local lines are walked, none of them counts
    ''' as new, and nothing downloads. A non-blank line with no exact trimmed match in the local
    ''' copy queues its text before the first space. For example, local 'tv.dat 5' against server
    ''' 'tv.dat 6' queues tv.dat.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        server = My.Settings.server
        ListView1.Font = My.Settings.font
        ListView1.ForeColor = My.Settings.renk
        If My.Settings.liste Then ListView1.View = View.Details
        PictureBox1.ImageLocation = My.Settings.resim
        If File.Exists("guncel.dat") Then
            For Each satir As String In File.ReadAllLines("guncel.dat")
                upd2.Add(satir.Trim)
            Next
        End If
        Dim satirlar As IEnumerable = upd2
        ' The server text is split on LF only; the Trim below removes any CR left at the end of a
        ' line.
        If bak(server & "guncel.dat") Then satirlar = WC.DownloadString(server & "guncel.dat").Split(vbLf)
        For Each satir As String In satirlar
            If satir.Trim = "" Then Continue For
            upd.Add(satir.Trim)
            If Not upd2.Cast(Of String).Contains(satir.Trim) Then dwn.Add(satir.Split(" ")(0))
        Next
        If dwn.Count > 0 Then
            ' Downloads start with the first queued name and WC_DownloadFileCompleted starts the
            ' rest. When nothing is queued, that handler is called at once, so the lists are shown
            ' either way.
            dsay = 1
            WC.DownloadFileAsync(New Uri(server & dwn(1)), dwn(1))
        Else
            WC_DownloadFileCompleted(WC, Nothing)
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' RADYO and OYUNLAR load without tvicon, so their items use image index 1. FAVORİLER sets
        ' fav, which makes tv.Getir read the user's fav.dat whatever name is passed.
        If ComboBox1.SelectedItem = "TV" Then
            tvicon = True
            list.Getir("tv.dat")
        ElseIf ComboBox1.SelectedItem = "RADYO" Then
            list.Getir("radyo.dat")
        ElseIf ComboBox1.SelectedItem = "FAVORİLER" Then
            fav = True
            list.Getir("fav.dat")
        ElseIf ComboBox1.SelectedItem = "OYUNLAR" Then
            list.Getir("oyun.dat")
        End If
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        ' Game lists, '*' addresses and streamer= addresses stop the media player and open in
        ' WebBrowser2 with the '*' removed. Every other address goes to the Windows Media Player
        ' control. p7 stays visible until WebBrowser2_DocumentCompleted hides it.
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        PictureBox1.Visible = False
        Dim adres As String = ListView2.Items(ListView1.SelectedIndices.Item(0)).Text.Trim
        If oyun Or adres.Contains("*") Or adres.Contains("streamer=") Then
            Player.Ctlcontrols.stop()
            WebBrowser2.Visible = True
            p7.Visible = True
            WebBrowser2.Navigate(adres.Replace("*", ""))
        Else
            WebBrowser2.Visible = False
            Player.URL = adres
        End If
    End Sub

    Private Sub WebBrowser2_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser2.DocumentCompleted
        p7.Visible = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Finds the first channel whose name contains the search text, ignoring case. Selecting it
        ' raises SelectedIndexChanged, which also starts playback.
        If TextBox1.Text = "" Then Exit Sub
        For Each it As ListViewItem In ListView1.Items
            If it.Text.ToLower.Contains(TextBox1.Text.ToLower) Then
                it.Selected = True
                it.EnsureVisible()
                Exit Sub
            End If
        Next
        MsgBox("Kanal bulunamadı")
    End Sub

    Private Sub OtomatikGözAtmaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtomatikGözAtmaToolStripMenuItem.Click
        Timer1.Start()
    End Sub

    Private Sub OtomatikGözAtmaDurdurToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtomatikGözAtmaDurdurToolStripMenuItem.Click
        Timer1.Stop()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick selects the next channel in order and wraps to the first after the last, so
        ' playback steps through the list. tara persists between ticks and drops back to 0 when a
        ' shorter list has been loaded.
        If ListView1.Items.Count = 0 Then Exit Sub
        If tara >= ListView1.Items.Count Then tara = 0
        ListView1.Items(tara).Selected = True
        ListView1.Items(tara).EnsureVisible()
        tara += 1
    End Sub

    Private Sub UrlAçToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UrlAçToolStripMenuItem.Click
        ' InputBox returns an empty string on Cancel, so nothing is played.
        Dim adres As String = InputBox("Url", "Url Aç")
        If adres <> "" Then Player.URL = adres
    End Sub

    Private Sub MediaAçToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MediaAçToolStripMenuItem.Click
        ofd.Filter = "Medya Dosyaları|*.mp3;*.mp4;*.avi;*.wmv;*.wma;*.wav;*.flv;*.mkv|Tümü (*.*)|*.*"
        ' The chosen file plays in the player but is not saved anywhere.
        If ofd.ShowDialog() = DialogResult.OK Then Player.URL = ofd.FileName
    End Sub

    Private Sub AçılışResmiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AçılışResmiToolStripMenuItem.Click
        ofd.Filter = "Resimler|*.jpg;*.jpeg;*.png;*.bmp;*.gif|Tümü (*.*)|*.*"
        If ofd.ShowDialog() = DialogResult.OK Then
            PictureBox1.ImageLocation = ofd.FileName
            ' The path is saved in resim, and Form1_Load sets it as the picture's ImageLocation at
            ' the next start.
            My.Settings.resim = ofd.FileName
            My.Settings.Save()
        End If
    End Sub

    Private Sub VarsayılanAçılışResmiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VarsayılanAçılışResmiToolStripMenuItem.Click
        ' An empty ImageLocation clears the picture, and the saved empty path keeps it cleared at
        ' the next start.
        PictureBox1.ImageLocation = ""
        My.Settings.resim = ""
        My.Settings.Save()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click, Me.Click
        ' Clicking the picture or the form hides the picture; selecting a channel hides it too.
        PictureBox1.Visible = False
    End Sub

    Private Sub CanlıTvToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanlıTvToolStripMenuItem.Click
        ' Undocking WebBrowser1 makes Dock_Changed reapply its bounds. Hiding WebBrowser2 leaves
        ' the player in view.
        WebBrowser1.Dock = DockStyle.None
        WebBrowser2.Visible = False
    End Sub

    ' Mono gives an undocked control back its bounds but leaves its window where it was docked:
    ' moving it away and back moves the window too.
    Private Sub Dock_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Player.DockChanged, WebBrowser1.DockChanged, WebBrowser2.DockChanged
        ' sender is typed Object, so Dock and Bounds are resolved at run time; this serves any of
        ' the three controls wired to the handler.
        If sender.Dock <> DockStyle.None Then Exit Sub
        Dim yer As Rectangle = sender.Bounds
        sender.Bounds = Rectangle.Empty
        sender.Bounds = yer
    End Sub

    ''' <summary>
    ''' pencere also calls this directly with null arguments, which the handler does not use.
    ''' </summary>
    Private Sub TarayıcıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TarayıcıToolStripMenuItem.Click
        WebBrowser1.Visible = True
        WebBrowser1.Dock = DockStyle.Fill
    End Sub

    Private Sub pencere()
        TarayıcıToolStripMenuItem_Click(Nothing, Nothing)
        ' Navigating after the browser is shown and filled lets WebBrowser1_DocumentCompleted
        ' recognise this page and scroll it.
        WebBrowser1.Navigate("http://blog1.example/")
    End Sub

    Private Sub TeletextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TeletextToolStripMenuItem.Click
        WebBrowser1.Dock = DockStyle.Fill
        WebBrowser1.Navigate("http://www.trt.net.tr/teletext/")
    End Sub

    Private Sub YoutubeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YoutubeToolStripMenuItem.Click
        WebBrowser1.Dock = DockStyle.Fill
        WebBrowser1.Navigate("http://www.youtube.com/")
    End Sub

    Private Sub YotubeMp3ÇeviriciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YotubeMp3ÇeviriciToolStripMenuItem.Click
        WebBrowser1.Dock = DockStyle.Fill
        WebBrowser1.Navigate("http://www.youtube-mp3.org/")
    End Sub

    Private Sub FacebookVideoDownloaderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FacebookVideoDownloaderToolStripMenuItem.Click
        WebBrowser1.Dock = DockStyle.Fill
        WebBrowser1.Navigate("http://www.fbdown.net/")
    End Sub

    Private Sub DilÇevirisiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DilÇevirisiToolStripMenuItem.Click
        WebBrowser1.Dock = DockStyle.Fill
        WebBrowser1.Navigate("http://translate.google.com/")
    End Sub

    Private Sub AngryBirdsRioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngryBirdsRioToolStripMenuItem.Click
        WebBrowser1.Dock = DockStyle.Fill
        WebBrowser1.Navigate("http://oyun.example/angrybirdsrio.swf")
    End Sub

    Private Sub MarioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarioToolStripMenuItem.Click
        WebBrowser1.Dock = DockStyle.Fill
        WebBrowser1.Navigate("http://oyun.example/mario.swf")
    End Sub

    Private Sub ÖlümMaçıToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÖlümMaçıToolStripMenuItem.Click
        WebBrowser1.Dock = DockStyle.Fill
        WebBrowser1.Navigate("http://oyun.example/olummaci.swf")
    End Sub

    Private Sub SnowboardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SnowboardToolStripMenuItem.Click
        WebBrowser1.Dock = DockStyle.Fill
        WebBrowser1.Navigate("http://oyun.example/snowboard.swf")
    End Sub

    Private Sub FacebookSayfamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FacebookSayfamToolStripMenuItem.Click
        ' Process.Start hands the address to the system's default browser instead of WebBrowser1.
        System.Diagnostics.Process.Start("http://facebook.example/tvm")
    End Sub

    Private Sub BeğenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeğenToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://facebook.example/tvm/begen")
    End Sub

    Private Sub ÇıkışToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÇıkışToolStripMenuItem.Click
        ' Any recording tool still running is killed before the form closes.
        save.durdur()
        Me.Close()
    End Sub

End Class
