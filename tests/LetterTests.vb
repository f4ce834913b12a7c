''' <summary>
''' Tests letter guesses typed into txtLetter and sent with btnLetter, each on a fresh game from
''' NewGame. A hit uncovers every box of its letter in white and sets the player to Bell.mp3 without
''' showing the Wrong window. An empty box or a digit costs nothing, each miss adds a mark, and the
''' fourth miss disposes the game. Uncovering all seventeen distinct letters of the phrase wins.
''' </summary>
Public Class LetterTests
    <Fact>
    Public Sub AHitFillsEveryBoxOfThatLetter()
        Dim game = NewGame()

        Dim messages = Guess("n", game.txtLetter, game.btnLetter)

        Assert.Equal({"There are 4 'N's"}, messages)
        For Each box In {game.txtN, game.txtN1, game.txtN2, game.txtN3}
            Assert.Equal("N", box.Text)
            Assert.Equal(Color.White, box.BackColor)
        Next
        ' The 36 boxes less the four N's leaves 32 hidden.
        Assert.Equal(32, Board(game).Count(AddressOf IsHidden))
        Assert.Equal("Bell.mp3", game.AxWindowsMediaPlayer1.URL)
        Assert.False(WrongWindow().Visible)
    End Sub

    <Fact>
    Public Sub MissesAddTheMarksInTurnAndTheFourthLoses()
        Dim game = NewGame()

        ' An empty box or a digit is no guess and costs no strike.
        For Each notALetter In {"", "7"}
            Assert.Equal({"Please Enter A Letter Only"}, Guess(notALetter, game.txtLetter, game.btnLetter))
        Next
        StrikeThreeTimes({"z", "x", "j"}, game.txtLetter, game.btnLetter, "Your Letter is not in This Phrase")

        Assert.Equal({"Your Letter is not in This Phrase", "You Lose"}, Guess("q", game.txtLetter, game.btnLetter))
        Assert.True(game.IsDisposed)
    End Sub

    <Fact>
    Public Sub FindingEveryLetterWins()
        Dim game = NewGame()
        Dim messages As New List(Of String)

        For Each letter In "ADEGHILMNORSTUVWY"
            messages.AddRange(Guess(letter, game.txtLetter, game.btnLetter))
        Next

        ' Seventeen hits plus the closing "You Win" make 18 messages.
        Assert.Equal(18, messages.Count)
        Assert.Equal("You Win", messages.Last())
        Assert.Equal(0, Board(game).Count(AddressOf IsHidden))
        Assert.True(game.picHelloLady.Visible)
    End Sub
End Class
