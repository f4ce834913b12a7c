''' <summary>
''' Checks a fresh game: its window is shown with its title, all 36 board boxes are empty and green,
''' and the picture is hidden.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub TheGameOpensWithAnEmptyGreenBoard()
        Dim game = NewGame()

        Assert.True(game.Visible)
        Assert.Equal("Guess That Phrase!", game.Text)
        Assert.Equal(36, Board(game).Count)
        Assert.True(Board(game).All(AddressOf IsHidden))
        Assert.False(game.picHelloLady.Visible)
    End Sub
End Class
