''' <summary>
''' Tests whole-phrase guesses typed into txtPhrase and sent with btnPhrase. The right phrase, even
''' in lower case, wins at once and uncovers every box. A blank box or a digit costs nothing, each
''' wrong phrase shows one more mark, and the fourth disposes the game. Letter and phrase misses add
''' to one shared count.
''' </summary>
Public Class PhraseTests
    <Fact>
    Public Sub TheRightPhraseInAnyCaseWins()
        Dim game = NewGame()

        Dim messages = Guess("hello lady elvis duran and the morning show", game.txtPhrase, game.btnPhrase)

        Assert.Equal({"Congratulations,You Win"}, messages)
        ' Each box shows the letter at index 3 of its name, so txtN1 shows N.
        Assert.True(Board(game).All(Function(box) box.Text = box.Name.Substring(3, 1) AndAlso box.BackColor = Color.White))
        Assert.True(game.picHelloLady.Visible)
    End Sub

    <Fact>
    Public Sub WrongPhrasesShowEachMarkAndTheFourthLoses()
        Dim game = NewGame()

        ' A blank box or a digit is no guess and costs no strike.
        For Each notAPhrase In {" ", "hello 2"}
            Assert.Equal({"Please Enter A Phrase, No Numbers or Symbols"}, Guess(notAPhrase, game.txtPhrase, game.btnPhrase))
        Next
        StrikeThreeTimes({"hello", "lady", "elvis"}, game.txtPhrase, game.btnPhrase, "Wrong Answer")

        Assert.Equal({"Wrong Answer", "Sorry You Lose"}, Guess("hello lady", game.txtPhrase, game.btnPhrase))
        Assert.True(game.IsDisposed)
    End Sub

    <Fact>
    Public Sub WrongLettersAndPhrasesShareOneStrikeCount()
        Dim game = NewGame()
        Dim x = WrongWindow()

        Guess("z", game.txtLetter, game.btnLetter)
        Guess("hello", game.txtPhrase, game.btnPhrase)

        Assert.True(x.picX1.Visible)
        Assert.False(x.picX2.Visible)
    End Sub
End Class
