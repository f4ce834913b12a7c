''' <summary>
''' The game screen. Letter boxes start green, read-only and empty; a correct guess fills every box
''' for that letter and turns it white. Misses are shown in FrmX and counted in strikes, and letter and
''' phrase misses share that count.
''' </summary>
Public Class frmGuessThatPhrase
    ''' <summary>
    ''' Background-music player, separate from the AxWindowsMediaPlayer1 control that plays the
    ''' bell, buzzer and win effects, so music and effects run on two independent players. Each
    ''' click handler closes it on entry and assigns Thinking.mp3 again once the guess is settled,
    ''' except when the phrase is guessed or the game is lost.
    ''' </summary>
    Dim mediaplayer As WMPLib.WindowsMediaPlayer
    Sub New()
        ' It is built here, ahead of InitializeComponent, so it already exists before any handler,
        ' including the Load handler, assigns its URL.
        mediaplayer = New WMPLib.WindowsMediaPlayer()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Strike count, from 0 to 3. Misses one to three show picX, picX1 and picX2 in turn; a fourth
    ''' miss, found with strikes already 3, ends the game.
    ''' </summary>
    Private strikes As Integer
    ''' <summary>
    ''' The typed text is upper-cased, checked, and then matched against a chain of branches, one
    ''' for each distinct letter of the target phrase in btnPhrase_Click. A hit fills every box for
    ''' that letter. Anything else is a miss and goes through the strike ladder. Last, the board is
    ''' checked for a win. Guessing a letter that was already found costs no strike: its boxes are
    ''' written again and its message shows again.
    ''' </summary>
    Private Sub btnLetter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLetter.Click
        ' Stops the background track so the bell or buzzer is heard on its own. Every path that
        ' does not end the game assigns the track again.
        mediaplayer.close()

        Try
            Dim Letter As String
            ' UCase lets a lower-case entry such as "d" match the "D" branch. Char.IsLetter looks
            ' only at the first character, so an entry such as "ab" passes the check, matches no
            ' branch and is scored as a miss.
            Letter = UCase(txtLetter.Text)
            ' A digit, a symbol or an empty box is no guess: the Catch below asks for a letter.
            If Letter = "" OrElse Not Char.IsLetter(Letter, 0) Then Throw New FormatException(Letter)
            ' In each branch, the count in the message and the number of boxes it fills equal how
            ' often that letter occurs in the target phrase, so a maintainer who changes the
            ' phrase must change every branch along with it.
            If Letter = "A" Then
                MessageBox.Show("There are 3 'A's", "Guess That Phrase!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                ' Assigning URL starts playback of the effect straight away under the player's
                ' default settings, and the background track is assigned its URL again further
                ' down.
                AxWindowsMediaPlayer1.URL = "Bell.mp3"
                txtA.Text = "A"
                txtA.BackColor = Color.White
                txtA1.Text = "A"
                txtA1.BackColor = Color.White
                txtA2.Text = "A"
                txtA2.BackColor = Color.White
                mediaplayer.URL = "Thinking.mp3"
                ' Focus followed by SelectAll highlights the old guess, so the next key press
                ' replaces it and the player does not have to clear the box.
                txtLetter.Focus()
                txtLetter.SelectAll()
            ElseIf Letter = "D" Then
                MessageBox.Show("There are 3 'D's", "Guess That Phrase!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                AxWindowsMediaPlayer1.URL = "Bell.mp3"
                txtD.Text = "D"
                txtD.BackColor = Color.White
                txtD1.Text = "D"
                txtD1.BackColor = Color.White
                txtD2.Text = "D"
                txtD2.BackColor = Color.White
                mediaplayer.URL = "Thinking.mp3"
                txtLetter.Focus()
                txtLetter.SelectAll()
            ElseIf Letter = "E" Then
                MessageBox.Show("There are 3 'E's", "Guess That Phrase!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                AxWindowsMediaPlayer1.URL = "Bell.mp3"
                txtE.Text = "E"
                txtE.BackColor = Color.White
                txtE1.Text = "E"
                txtE1.BackColor = Color.White
                txtE2.Text = "E"
                txtE2.BackColor = Color.White
                mediaplayer.URL = "Thinking.mp3"
                txtLetter.Focus()
                txtLetter.SelectAll()
            ElseIf Letter = "G" Then
                MessageBox.Show("There is 1 'G'", "Guess That Phrase!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                AxWindowsMediaPlayer1.URL = "Bell.mp3"
                txtG.Text = "G"
                txtG.BackColor = Color.White
                mediaplayer.URL = "Thinking.mp3"
                txtLetter.Focus()
                txtLetter.SelectAll()
            ElseIf Letter = "H" Then
                MessageBox.Show("There are 3 'H's", "Guess That Phrase!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                AxWindowsMediaPlayer1.URL = "Bell.mp3"
                txtH.Text = "H"
                txtH.BackColor = Color.White
                txtH1.Text = "H"
                txtH1.BackColor = Color.White
                txtH2.Text = "H"
                txtH2.BackColor = Color.White
                mediaplayer.URL = "Thinking.mp3"
                txtLetter.Focus()
                txtLetter.SelectAll()
            ElseIf Letter = "I" Then
                MessageBox.Show("There are 2 'I's", "Guess That Phrase!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                AxWindowsMediaPlayer1.URL = "Bell.mp3"
                txtI.Text = "I"
                txtI.BackColor = Color.White
                txtI2.Text = "I"
                txtI2.BackColor = Color.White
                mediaplayer.URL = "Thinking.mp3"
                txtLetter.Focus()
                txtLetter.SelectAll()
            ElseIf Letter = "L" Then
                ' Worked example: L occurs four times in the target phrase, twice in its first
                ' word and once in each of the next two, so this branch fills the four boxes txtL
                ' through txtL3.
                MessageBox.Show("There are 4 'L's", "Guess That Phrase!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                AxWindowsMediaPlayer1.URL = "Bell.mp3"
                txtL.Text = "L"
                txtL.BackColor = Color.White
                txtL1.Text = "L"
                txtL1.BackColor = Color.White
                txtL2.Text = "L"
                txtL2.BackColor = Color.White
                txtL3.Text = "L"
                txtL3.BackColor = Color.White
                mediaplayer.URL = "Thinking.mp3"
                txtLetter.Focus()
                txtLetter.SelectAll()
            ElseIf Letter = "M" Then
                MessageBox.Show("There is 1 'M'", "Guess That Phrase!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                AxWindowsMediaPlayer1.URL = "Bell.mp3"
                txtM.Text = "M"
                txtM.BackColor = Color.White
                mediaplayer.URL = "Thinking.mp3"
                txtLetter.Focus()
                txtLetter.SelectAll()
            ElseIf Letter = "N" Then
                ' N also occurs four times, once in each of two words and twice in "MORNING",
                ' which gives the four boxes txtN through txtN3.
                MessageBox.Show("There are 4 'N's", "Guess That Phrase!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                AxWindowsMediaPlayer1.URL = "Bell.mp3"
                txtN.Text = "N"
                txtN.BackColor = Color.White
                txtN1.Text = "N"
                txtN1.BackColor = Color.White
                txtN2.Text = "N"
                txtN2.BackColor = Color.White
                txtN3.Text = "N"
                txtN3.BackColor = Color.White
                mediaplayer.URL = "Thinking.mp3"
                txtLetter.Focus()
                txtLetter.SelectAll()
            ElseIf Letter = "O" Then
                MessageBox.Show("There are 3 'O's", "Guess That Phrase!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                AxWindowsMediaPlayer1.URL = "Bell.mp3"
                txtO.Text = "O"
                txtO.BackColor = Color.White
                txtO2.Text = "O"
                txtO2.BackColor = Color.White
                txtO3.Text = "O"
                txtO3.BackColor = Color.White
                mediaplayer.URL = "Thinking.mp3"
                txtLetter.Focus()
                txtLetter.SelectAll()
            ElseIf Letter = "R" Then
                MessageBox.Show("There are 2 'R's", "Guess That Phrase!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                AxWindowsMediaPlayer1.URL = "Bell.mp3"
                txtR.Text = "R"
                txtR.BackColor = Color.White
                txtR1.Text = "R"
                txtR1.BackColor = Color.White
                mediaplayer.URL = "Thinking.mp3"
                txtLetter.Focus()
                txtLetter.SelectAll()
            ElseIf Letter = "S" Then
                MessageBox.Show("There is 2 'S'", "Guess That Phrase!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                AxWindowsMediaPlayer1.URL = "Bell.mp3"
                txtS.Text = "S"
                txtS.BackColor = Color.White
                txtS1.Text = "S"
                txtS1.BackColor = Color.White
                mediaplayer.URL = "Thinking.mp3"
                txtLetter.Focus()
                txtLetter.SelectAll()
            ElseIf Letter = "T" Then
                MessageBox.Show("There is 1 'T'", "Guess That Phrase!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                AxWindowsMediaPlayer1.URL = "Bell.mp3"
                txtT.Text = "T"
                txtT.BackColor = Color.White
                mediaplayer.URL = "Thinking.mp3"
                txtLetter.Focus()
                txtLetter.SelectAll()
            ElseIf Letter = "U" Then
                MessageBox.Show("There is 1 'U'", "Guess That Phrase!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                AxWindowsMediaPlayer1.URL = "Bell.mp3"
                txtU.Text = "U"
                txtU.BackColor = Color.White
                mediaplayer.URL = "Thinking.mp3"
                txtLetter.Focus()
                txtLetter.SelectAll()
            ElseIf Letter = "V" Then
                MessageBox.Show("There is 1 'V'", "Guess That Phrase!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                AxWindowsMediaPlayer1.URL = "Bell.mp3"
                txtV.Text = "V"
                txtV.BackColor = Color.White
                mediaplayer.URL = "Thinking.mp3"
                txtLetter.Focus()
                txtLetter.SelectAll()
            ElseIf Letter = "W" Then
                MessageBox.Show("There is 1 'W'", "Guess That Phrase!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                AxWindowsMediaPlayer1.URL = "Bell.mp3"
                txtW.Text = "W"
                txtW.BackColor = Color.White
                mediaplayer.URL = "Thinking.mp3"
                txtLetter.Focus()
                txtLetter.SelectAll()
            ElseIf Letter = "Y" Then
                MessageBox.Show("There is 1 'Y'", "Guess That Phrase!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                AxWindowsMediaPlayer1.URL = "Bell.mp3"
                txtY.Text = "Y"
                txtY.BackColor = Color.White
                mediaplayer.URL = "Thinking.mp3"
                txtLetter.Focus()
                txtLetter.SelectAll()
            Else
                ' Any letter that is not in the phrase, for example "B" or "Z", reaches this
                ' branch.
                MessageBox.Show("Your Letter is not in This Phrase", "Guess That Phrase!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                AxWindowsMediaPlayer1.URL = "Buzzer_X.wav"
                ' Checked before incrementing: with strikes = 3 the three marks are already shown, so
                ' this miss is the fourth and ends the game.
                If strikes = 3 Then
                    MessageBox.Show("You Lose", "Guess That Phrase!")
                    Close()
                ElseIf strikes = 2 Then
                    ' The count goes up before the mark is shown, so strikes always equals the
                    ' number of marks visible. For example, strikes goes from 2 to 3 and picX2
                    ' becomes the third mark.
                    strikes += 1
                    FrmX.picX2.Visible = True
                    ' Timer1 is enabled on the second and third misses only; the first-miss branch
                    ' below leaves it as it is.
                    FrmX.Timer1.Enabled = True
                    FrmX.Show()
                    txtLetter.Focus()
                    txtLetter.SelectAll()
                    mediaplayer.URL = "Thinking.mp3"
                ElseIf strikes = 1 Then
                    strikes += 1
                    FrmX.picX1.Visible = True
                    FrmX.Timer1.Enabled = True
                    FrmX.Show()
                    txtLetter.Focus()
                    txtLetter.SelectAll()
                    mediaplayer.URL = "Thinking.mp3"
                Else
                    strikes += 1
                    FrmX.picX.Visible = True
                    ' FrmX is used through its type name, so every miss, whether a letter or a
                    ' phrase, works on the same shared instance, and marks set earlier stay
                    ' visible.
                    FrmX.Show()
                    txtLetter.Focus()
                    txtLetter.SelectAll()
                    mediaplayer.URL = "Thinking.mp3"
                End If
            End If
            ' Only the first box of each of the 17 distinct letters is tested. That is enough
            ' because every letter branch fills all of that letter's boxes at once. The check runs
            ' after every guess, misses included.
            If txtA.Text = "A" AndAlso txtD.Text = "D" AndAlso txtE.Text = "E" AndAlso txtG.Text = "G" AndAlso txtH.Text = "H" AndAlso txtI.Text = "I" AndAlso txtL.Text = "L" AndAlso txtM.Text = "M" AndAlso txtN.Text = "N" AndAlso txtO.Text = "O" AndAlso txtR.Text = "R" AndAlso txtS.Text = "S" AndAlso txtT.Text = "T" AndAlso txtU.Text = "U" AndAlso txtV.Text = "V" AndAlso txtW.Text = "W" AndAlso txtY.Text = "Y" Then
                AxWindowsMediaPlayer1.URL = "winner.wav"
                MessageBox.Show("You Win", "Guess That Phrase!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' picHelloLady is the picture both win paths reveal.
                picHelloLady.Visible = True
            End If

        Catch err As Exception
            ' This catches every exception raised in the Try block, not only the FormatException
            ' thrown for bad input, so any other failure there also shows this message. No strike
            ' is counted on this path.
            MessageBox.Show("Please Enter A Letter Only", "Guess That Phrase", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            txtLetter.Focus()
            txtLetter.SelectAll()
            ' Restores the background track that was closed on entry.
            mediaplayer.URL = "Thinking.mp3"
        End Try
    End Sub

    ''' <summary>
    ''' A whole-phrase guess. A correct answer fills every box at once, whatever letters were found
    ''' before. A wrong one adds to the same strikes counter used by letter guesses, so the two
    ''' kinds of miss together allow at most three marks before the loss.
    ''' </summary>
    Private Sub btnPhrase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPhrase.Click
        ' Silences the background track for the outcome sound, as btnLetter_Click does.
        mediaplayer.close()
        Try
            Dim Phrase As String
            ' The match is exact after upper-casing, so spacing must match too.
            ' The target is 43 characters, which fits the txtPhrase MaxLength of 50; a MaxLength
            ' below 43 would make the phrase impossible to type.
            Phrase = UCase(txtPhrase.Text)
            ' Only letters and spaces make a guess; anything else goes to the Catch below.
            If Phrase.Trim() = "" OrElse Phrase.Any(Function(ch) Not Char.IsLetter(ch) AndAlso ch <> " "c) Then Throw New FormatException(Phrase)
            ' Worked example: typing the phrase in lower case with single spaces matches after
            ' UCase. Leading or trailing spaces, or a doubled space, pass the check above but fail
            ' this comparison, and that costs a strike.
            If Phrase = "HELLO LADY ELVIS DURAN AND THE MORNING SHOW" Then
                AxWindowsMediaPlayer1.URL = "winner.wav"
                MessageBox.Show("Congratulations,You Win", "Guess That Phrase!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' This block sets the same boxes, with the same text and colour, as all the letter
                ' branches together, so the board reads as solved. btnLetter_Click's win check
                ' does not run here, so the win sound and picture are set inside this branch.
                txtA.Text = "A"
                txtA.BackColor = Color.White
                txtA1.Text = "A"
                txtA1.BackColor = Color.White
                txtA2.Text = "A"
                txtA2.BackColor = Color.White
                txtD.Text = "D"
                txtD.BackColor = Color.White
                txtD1.Text = "D"
                txtD1.BackColor = Color.White
                txtD2.Text = "D"
                txtD2.BackColor = Color.White
                txtE.Text = "E"
                txtE.BackColor = Color.White
                txtE1.Text = "E"
                txtE1.BackColor = Color.White
                txtE2.Text = "E"
                txtE2.BackColor = Color.White
                txtG.Text = "G"
                txtG.BackColor = Color.White
                txtH.Text = "H"
                txtH.BackColor = Color.White
                txtH1.Text = "H"
                txtH1.BackColor = Color.White
                txtH2.Text = "H"
                txtH2.BackColor = Color.White
                txtI.Text = "I"
                txtI.BackColor = Color.White
                txtI2.Text = "I"
                txtI2.BackColor = Color.White
                txtL.Text = "L"
                txtL.BackColor = Color.White
                txtL1.Text = "L"
                txtL1.BackColor = Color.White
                txtL2.Text = "L"
                txtL2.BackColor = Color.White
                txtL3.Text = "L"
                txtL3.BackColor = Color.White
                txtM.Text = "M"
                txtM.BackColor = Color.White
                txtN.Text = "N"
                txtN.BackColor = Color.White
                txtN1.Text = "N"
                txtN1.BackColor = Color.White
                txtN2.Text = "N"
                txtN2.BackColor = Color.White
                txtN3.Text = "N"
                txtN3.BackColor = Color.White
                txtO.Text = "O"
                txtO.BackColor = Color.White
                txtO2.Text = "O"
                txtO2.BackColor = Color.White
                txtO3.Text = "O"
                txtO3.BackColor = Color.White
                txtR.Text = "R"
                txtR.BackColor = Color.White
                txtR1.Text = "R"
                txtR1.BackColor = Color.White
                txtS.Text = "S"
                txtS.BackColor = Color.White
                txtS1.Text = "S"
                txtS1.BackColor = Color.White
                txtT.Text = "T"
                txtT.BackColor = Color.White
                txtU.Text = "U"
                txtU.BackColor = Color.White
                txtV.Text = "V"
                txtV.BackColor = Color.White
                txtW.Text = "W"
                txtW.BackColor = Color.White
                txtY.Text = "Y"
                txtY.BackColor = Color.White
                picHelloLady.Visible = True
            Else
                ' The buzzer file here differs from the one used for a letter miss.
                AxWindowsMediaPlayer1.URL = "ubuzzer.mp3"
                MessageBox.Show("Wrong Answer", "Guess That Phrase!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Shared counter example: after two letter misses strikes is 2, so a wrong phrase
                ' takes it to 3 and shows picX2. One more miss of either kind then ends the game.
                If strikes = 3 Then
                    MessageBox.Show("Sorry You Lose", "Guess That Phrase!")
                    Me.Close()
                ElseIf strikes = 2 Then
                    strikes += 1
                    ' FrmX hid itself after the last strike, so it is shown again, as for a letter.
                    FrmX.picX2.Visible = True
                    FrmX.Timer1.Enabled = True
                    FrmX.Show()
                    ' Focus goes back to txtPhrase, not txtLetter, so the wrong phrase stays
                    ' selected for editing or retyping.
                    txtPhrase.Focus()
                    txtPhrase.SelectAll()
                    mediaplayer.URL = "Thinking.mp3"
                ElseIf strikes = 1 Then
                    strikes += 1
                    FrmX.picX1.Visible = True
                    FrmX.Timer1.Enabled = True
                    FrmX.Show()
                    txtPhrase.Focus()
                    txtPhrase.SelectAll()
                    mediaplayer.URL = "Thinking.mp3"
                Else
                    strikes += 1
                    ' Here Show comes before picX is made visible, the reverse of the order in the
                    ' letter path. Both orders end with FrmX shown and picX visible.
                    FrmX.Show()
                    FrmX.picX.Visible = True
                    txtPhrase.Focus()
                    txtPhrase.SelectAll()
                    mediaplayer.URL = "Thinking.mp3"
                End If
            End If
        Catch ex As Exception
            ' This mirrors the letter handler's Catch: any exception in the Try lands here, no
            ' strike is counted, and the background track is restored.
            MessageBox.Show("Please Enter A Phrase, No Numbers or Symbols", "Guess That Phrase!", MessageBoxButtons.OK)
            txtPhrase.Focus()
            txtPhrase.SelectAll()
            mediaplayer.URL = "Thinking.mp3"
        End Try
    End Sub

    ''' <summary>
    ''' The background track first starts when the form loads. After that, each click handler closes
    ''' the track and assigns it again.
    ''' </summary>
    Private Sub frmGuessThatPhrase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        mediaplayer.URL = "Thinking.mp3"
    End Sub
End Class
