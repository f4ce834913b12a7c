Imports Guess_That_Phrase_
Imports System.Reflection

' The forms share one X connection under Mono: the tests drive them one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Plays the game as a person would: opens the main form as the program does, types, clicks and
''' answers each message box that a click opens.
''' </summary>
Module Player
    ReadOnly BoxGreen As Color = Color.FromArgb(0, 192, 0)

    Function NewGame() As frmGuessThatPhrase
        ' Setting a default instance to Nothing disposes it, so each game starts with no strikes.
        Guess_That_Phrase_.My.MyProject.Forms.FrmX = Nothing
        Guess_That_Phrase_.My.MyProject.Forms.frmGuessThatPhrase = Nothing
        Dim game = Guess_That_Phrase_.My.MyProject.Forms.frmGuessThatPhrase
        game.Show()
        Return game
    End Function

    Function WrongWindow() As FrmX
        Return Guess_That_Phrase_.My.MyProject.Forms.FrmX
    End Function

    ''' <summary>The 36 letter boxes of the board.</summary>
    Function Board(ByVal game As frmGuessThatPhrase) As IEnumerable(Of TextBox)
        Return game.Controls.OfType(Of TextBox)().Where(Function(box) box.ReadOnly)
    End Function

    Function IsHidden(ByVal box As TextBox) As Boolean
        Return box.Text = "" AndAlso box.BackColor = BoxGreen
    End Function

    Function Guess(ByVal text As String, ByVal box As TextBox, ByVal button As Button) As List(Of String)
        box.Text = text
        Return Click(button)
    End Function

    ''' <summary>Clicks the button and returns the text of each message box it opened.</summary>
    Function Click(ByVal button As Button) As List(Of String)
        Dim messages As New List(Of String)
        ' MessageBox.Show is modal; under Mono its box is an open form that this timer can close.
        Using answer As New Timer With {.Interval = 50}
            AddHandler answer.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms
                        If box.Modal Then
                            messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)))
                            box.Close()
                            Exit For
                        End If
                    Next
                End Sub
            answer.Start()
            button.PerformClick()
        End Using
        Return messages
    End Function

    ''' <summary>Lets the forms' timers run until the Wrong window hides, for at most 3 seconds.</summary>
    Function WaitForWrongWindowToHide() As Boolean
        Dim until = Date.Now.AddSeconds(3)
        While WrongWindow().Visible AndAlso Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return Not WrongWindow().Visible
    End Function

    ''' <summary>
    ''' Makes three misses and checks that each one shows the Wrong window with one more mark, and
    ''' that the window hides again after its timer.
    ''' </summary>
    Sub StrikeThreeTimes(ByVal misses As String(), ByVal box As TextBox, ByVal button As Button, ByVal message As String)
        Dim x = WrongWindow()
        Dim marks = {x.picX, x.picX1, x.picX2}
        For strike = 0 To 2
            Assert.Equal({message}, Guess(misses(strike), box, button))
            Assert.True(x.Visible)
            Assert.Equal({True, strike >= 1, strike >= 2}, marks.Select(Function(mark) mark.Visible))
            Assert.True(WaitForWrongWindowToHide())
        Next
    End Sub
End Module
