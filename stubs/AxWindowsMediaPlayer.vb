' Stand-in for AxWMPLib.AxWindowsMediaPlayer, the media player's ActiveX control: there is no COM here.
' It plays nothing; it holds the URL it is given and shows it as its text, so a person sees what would play.
Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Label
        Implements System.ComponentModel.ISupportInitialize

        Private _url As String

        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public Property URL As String
            Get
                Return _url
            End Get
            Set(ByVal value As String)
                _url = value
                Text = value
                Refresh()
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
