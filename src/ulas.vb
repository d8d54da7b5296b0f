''' <summary>
''' The encoding of fav.dat and of .upd files: AES keyed by the key string, one line of Base64 text.
''' </summary>
Public Class ulas
    Private Function algoritma(ByVal anahtar As String) As Aes
        Dim a As Aes = Aes.Create()
        a.Key = SHA256.Create().ComputeHash(Encoding.UTF8.GetBytes(anahtar))
        a.IV = MD5.Create().ComputeHash(Encoding.UTF8.GetBytes(anahtar))
        Return a
    End Function

    Public Function sifrele(ByVal metin As String, ByVal anahtar As String) As String
        Dim veri As Byte() = Encoding.UTF8.GetBytes(metin)
        Return Convert.ToBase64String(algoritma(anahtar).CreateEncryptor().TransformFinalBlock(veri, 0, veri.Length))
    End Function

    Public Function sifrecoz(ByVal metin As String, ByVal anahtar As String) As String
        Dim veri As Byte() = Convert.FromBase64String(metin)
        Return Encoding.UTF8.GetString(algoritma(anahtar).CreateDecryptor().TransformFinalBlock(veri, 0, veri.Length))
    End Function
End Class
