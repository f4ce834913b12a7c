' Stand-in for Windows Media Player's COM interop (AxWMPLib), which this machine lacks.
' The control keeps no saved state; its URL goes to a WMPLib.WindowsMediaPlayer stand-in.
Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly player As New WMPLib.WindowsMediaPlayer()

        Public Property URL() As String
            Get
                Return player.URL
            End Get
            Set(ByVal value As String)
                player.URL = value
            End Set
        End Property

        Public Property OcxState() As System.Windows.Forms.AxHost.State

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
