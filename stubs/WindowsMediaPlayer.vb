' Stand-in for Windows Media Player's COM interop (WMPLib), which this machine lacks.
' It plays nothing: setting URL keeps the file name and writes one line naming it, which stands
' for the sound.
Namespace WMPLib
    Public Class WindowsMediaPlayer
        Private mURL As String = ""

        Public Property URL() As String
            Get
                Return mURL
            End Get
            Set(ByVal value As String)
                mURL = value
                Console.WriteLine("Playing " & value)
            End Set
        End Property

        Public Sub close()
            mURL = ""
        End Sub
    End Class
End Namespace
