''' <summary>
''' Records Form1.yayin into Form1.output with ffmpeg or rtmpdump; the calls wait for the tool.
''' </summary>
Public Class save
    Private islem As Process

    Public Sub convert()
        calistir("ffmpeg", "-y -re -i ""{0}"" ""{1}""")
    End Sub

    Public Sub convertrtmp()
        calistir("rtmpdump", "-r ""{0}"" -o ""{1}""")
    End Sub

    Public Sub durdur()
        If islem IsNot Nothing AndAlso Not islem.HasExited Then islem.Kill()
    End Sub

    Private Sub calistir(ByVal arac As String, ByVal argumanlar As String)
        ' BackgroundWorker1 runs this, and Form1's default instance is a new form on every thread.
        Dim form As Form1 = Application.OpenForms.OfType(Of Form1)().First()
        Dim cikti As String = form.output.Replace("\", Path.DirectorySeparatorChar)
        islem = Process.Start(New ProcessStartInfo(arac, String.Format(argumanlar, form.yayin, cikti)) With {.UseShellExecute = False, .CreateNoWindow = True})
        islem.WaitForExit()
    End Sub
End Class
