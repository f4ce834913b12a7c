Namespace My

    ' The start: My.Application opens frmGuessThatPhrase and ends when it closes.
    Partial Friend Class MyApplication

        ''' <summary>
        ''' More than one copy may run, My.Settings are saved at exit, and closing the main form
        ''' ends the program even while other forms stay open.
        ''' </summary>
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        ''' <summary>
        ''' Uses the form's default instance, the same one that My.Forms returns.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Guess_That_Phrase_.My.Forms.frmGuessThatPhrase
        End Sub
    End Class
End Namespace
