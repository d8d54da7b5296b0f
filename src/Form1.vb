' Declares the main window as a Windows Forms partial class: fields for its controls (an embedded
' Windows Media Player ActiveX control, two WebBrowser controls, list views, picture boxes, a
' timer and a menu strip with many items) and form-level state. The constructor builds the
' controls through InitializeComponent, and Dispose releases the component container before
' handing off to the base form. Because the control fields are declared WithEvents, handlers can
' bind to their events with Handles clauses, and Friend access lets other code in the same
' assembly reach the controls directly.
Imports AxWMPLib
Imports System.Net
Imports Microsoft.Win32

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields hold Nothing until InitializeComponent assigns them, so no code may touch them
    ''' before the constructor has run it.
    ''' </summary>
    Friend WithEvents Player As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ımageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÇıkışToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UrlAçToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BağlantılarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YazılımİndirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents MediaAçToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ofd As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TarayıcıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AçılışResmiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VarsayılanAçılışResmiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents HakkındaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CanlıTvToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TeletextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgramlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YoutubeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YotubeMp3ÇeviriciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FacebookVideoDownloaderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KameralarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İstanbulToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İzmirSaatKulesiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İzmirGümrükToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İzmirİskeleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İzmirKarşıyakaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İzmirBostanlıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManuelGüncellemeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' WithEvents lets the WebClient's completion and progress events be handled with Handles
    ''' clauses. One WebClient instance runs only one asynchronous operation at a time, so a new
    ''' download must wait until the current one finishes.
    ''' </summary>
    Private WithEvents WC As New WebClient
    Private save As New save
    Private sifre As New ulas
    ''' <summary>
    ''' Microsoft.VisualBasic.Collection is indexed from 1, not 0, so loops over dwn, upd, upd2,
    ''' klist and cname must start at 1.
    ''' </summary>
    Public dwn As New Collection
    Public dsay As Integer
    Private upd As New Collection
    Private upd2 As New Collection
    ''' <summary>
    ''' Starts as True on every new form instance; nothing in this declaration persists it between
    ''' runs.
    ''' </summary>
    Public firstrun As Boolean = True
    ''' <summary>
    ''' The value ends with a slash, so relative names can be appended directly; because the field
    ''' is Public and mutable, any code holding the form can redirect later requests that use it.
    ''' </summary>
    Public server As String = "http://channels.example/kanal2/"
    Private list As New tv
    Public tara As Integer
    Public sec As Boolean

    Public videortmp As Boolean

    ''' <summary>
    ''' Dim at class level declares Private fields, so klist and cname are visible only inside
    ''' Form1.
    ''' </summary>
    Dim klist As New Collection
    Dim cname As New Collection
    Public ka As String
    Public tvicon As Boolean
    Public fav As Boolean
    Public oyun As Boolean
    Public yayin As String
    Public output As String

    ''' <summary>
    ''' InitializeComponent must run first, because it creates every control that the fields above
    ''' refer to.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally ensures the base form is disposed even if disposing the component container
        ' throws.
        Try
            ' A disposing value of False means the call came from the finalizer, where managed
            ' objects must not be touched. The components container is Nothing when the designer
            ' created no component that needs one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
