' Stand-in for the Windows Media Player control, which cannot be had here: a plain control that
' shows the address it was given to play, with the members that the program calls.
Namespace WMPLib
    Public Interface IWMPControls
        Sub [stop]()
    End Interface
End Namespace

Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Label
        Implements WMPLib.IWMPControls
        Private adres As String

        Public Sub New()
            BackColor = System.Drawing.Color.Black
            ForeColor = System.Drawing.Color.White
            TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        End Sub

        Public Property URL As String
            Get
                Return adres
            End Get
            Set(ByVal value As String)
                adres = value
                Text = value
            End Set
        End Property

        Public ReadOnly Property Ctlcontrols As WMPLib.IWMPControls
            Get
                Return Me
            End Get
        End Property

        Public Sub [stop]() Implements WMPLib.IWMPControls.stop
            Text = ""
        End Sub
    End Class
End Namespace
