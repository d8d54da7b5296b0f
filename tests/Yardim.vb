Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs Form1 as the program does, in a working folder of its own, and answers its dialogs.
''' Mono's forms serve one thread in a process, and Form1's default instance belongs to the thread
''' that asks for it: every form of every test lives on one thread.
''' </summary>
Module Yardim
    Public ReadOnly Sunucu As String = New Uri(Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/kanal2/"))).AbsoluteUri
    ''' <summary>Each answer is typed into the next dialog and accepted; none left cancels it.</summary>
    Public Cevaplar As New Queue(Of String)
    Public Diyaloglar As New List(Of String)
    Private ReadOnly Isler As New BlockingCollection(Of Action)

    Sub New()
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.GetTempPath() & "tvm-test")
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Path.GetTempPath() & "tvm-test")
        Dim is1 As New Thread(Sub()
                                  SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                                  For Each yapilacak As Action In Isler.GetConsumingEnumerable()
                                      yapilacak()
                                  Next
                              End Sub) With {.IsBackground = True}
        is1.SetApartmentState(ApartmentState.STA)
        is1.Start()
    End Sub

    Public Function Basla(ByVal yapilacak As Action) As Task
        Dim sonuc As New TaskCompletionSource(Of Boolean)
        Isler.Add(Sub()
                      Try
                          yapilacak()
                          sonuc.SetResult(True)
                      Catch ex As Exception
                          sonuc.SetException(ex)
                      End Try
                  End Sub)
        Return sonuc.Task
    End Function

    Public Function YeniKlasor() As String
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.GetTempPath() & Path.GetRandomFileName()).FullName
        Return Environment.CurrentDirectory
    End Function

    ''' <summary>Shows a new Form1 with this server, waits for its lists and runs the body on it.</summary>
    Public Sub FormIle(ByVal sunucuAdresi As String, ByVal govde As Action(Of Form1))
        Basla(Sub()
                  Dim zaman As New System.Windows.Forms.Timer With {.Interval = 100}
                  AddHandler zaman.Tick, AddressOf Yanitla
                  Try
                      Global.WindowsApplication1.My.MySettings.Default("server") = sunucuAdresi
                      Diyaloglar.Clear()
                      zaman.Start()
                      Dim f As Form1 = Global.WindowsApplication1.My.MyProject.Forms.Form1
                      f.Show()
                      Bekle(Function() Not f.Label3.Visible)
                      govde(f)
                  Finally
                      zaman.Dispose()
                      Cevaplar.Clear()
                      Global.WindowsApplication1.My.MyProject.Forms.Form1 = Nothing
                  End Try
              End Sub).GetAwaiter().GetResult()
    End Sub

    Private Sub Yanitla(ByVal sender As Object, ByVal e As EventArgs)
        Dim d As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(o) o.Modal)
        If d Is Nothing Then Exit Sub
        Dim mesaj As FieldInfo = d.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Diyaloglar.Add(If(mesaj Is Nothing, d.Text, mesaj.GetValue(d)))
        If Cevaplar.Count = 0 Then
            d.Close()
            Exit Sub
        End If
        Dim cevap As String = Cevaplar.Dequeue()
        For Each kutu As TextBox In d.Controls.OfType(Of TextBox)
            kutu.Text = cevap
        Next
        CType(d.AcceptButton, Button).PerformClick()
    End Sub

    ''' <summary>Lets the form's events run until the condition holds, for 20 seconds at most.</summary>
    Public Sub Bekle(ByVal kosul As Func(Of Boolean))
        Dim son As Date = Now.AddSeconds(20)
        Do Until kosul() OrElse Now > son
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        Assert.True(kosul())
    End Sub

    ''' <summary>A mouse click on a control that has no PerformClick.</summary>
    Public Sub Tikla(ByVal kontrol As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kontrol, {EventArgs.Empty})
    End Sub

    Public Sub ListeYaz(ByVal dosya As String, ByVal ParamArray satirlar As String())
        File.WriteAllLines(dosya, satirlar, Text.Encoding.GetEncoding(28599))
    End Sub

    Public Function Adlar(ByVal liste As ListView) As String()
        Return liste.Items.Cast(Of ListViewItem).Select(Function(k) k.Text).ToArray()
    End Function
End Module
