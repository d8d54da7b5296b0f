''' <summary>
''' Loads a channel list into the form: the names into ListView1, the addresses into ListView2.
''' </summary>
Public Class tv
    Private sifre As New ulas

    Public Sub Getir(ByVal dosya As String)
        ' fav and tvicon are read once here and then cleared, so each flag affects only a single
        ' load. fav swaps any name for the user's encrypted favourites file.
        Dim favori As Boolean = Form1.fav
        If favori Then dosya = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\Tvm\fav.dat"
        Dim simge As Integer = If(Form1.tvicon, 0, 1)
        Form1.oyun = Not favori And dosya = "oyun.dat"
        Form1.tvicon = False
        Form1.fav = False
        Form1.FavoriSil.Visible = favori
        Form1.FavEkle.Visible = Not favori
        Form1.ListView1.Items.Clear()
        Form1.ListView2.Items.Clear()
        If Not File.Exists(dosya) Then Exit Sub
        Dim satirlar As String() = File.ReadAllLines(dosya, Encoding.GetEncoding(28599))
        ' Lines are taken in name/address pairs, and an odd last line is ignored: five lines give
        ' two items.
        For i As Integer = 0 To satirlar.Length - 2 Step 2
            If favori Then
                satirlar(i) = sifre.sifrecoz(satirlar(i), "FAVORI_ANAHTARI")
                satirlar(i + 1) = sifre.sifrecoz(satirlar(i + 1), "FAVORI_ANAHTARI")
            End If
            Form1.ListView1.Items.Add(satirlar(i), simge)
            Form1.ListView2.Items.Add(satirlar(i + 1))
        Next
    End Sub
End Class
