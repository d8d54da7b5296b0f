''' <summary>
''' Checks that page and game menu items fill the form with a browser and that the live TV item
''' hides it again. TeletextToolStripMenuItem and AngryBirdsRioToolStripMenuItem dock WebBrowser1 to
''' fill, and CanlıTvToolStripMenuItem shrinks it to an empty size. OyunTamEkranToolStripMenuItem
''' shows the selected oyun.dat game in WebBrowser2 at full size, until live TV hides it.
''' </summary>
Public Class WebTests
    <Fact>
    Public Sub SayfalarVeOyunlarAcilirCanliTvGeriDoner()
        YeniKlasor()
        ListeYaz("oyun.dat", "Mario", "http://oyun.example/mario.swf")
        FormIle("file:///yok/", Sub(f)
                                  f.TeletextToolStripMenuItem.PerformClick()
                                  Assert.Equal(DockStyle.Fill, f.WebBrowser1.Dock)
                                  f.CanlıTvToolStripMenuItem.PerformClick()
                                  Assert.Equal(Drawing.Size.Empty, f.WebBrowser1.Size)
                                  f.AngryBirdsRioToolStripMenuItem.PerformClick()
                                  Assert.Equal(DockStyle.Fill, f.WebBrowser1.Dock)
                                  f.ComboBox1.SelectedItem = "OYUNLAR"
                                  f.ListView1.Items(0).Selected = True
                                  f.OyunTamEkranToolStripMenuItem.PerformClick()
                                  Assert.True(f.WebBrowser2.Visible And f.WebBrowser2.Dock = DockStyle.Fill)
                                  f.CanlıTvToolStripMenuItem.PerformClick()
                                  Assert.False(f.WebBrowser2.Visible)
                              End Sub)
    End Sub
End Class
