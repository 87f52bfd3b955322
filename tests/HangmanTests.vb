''' <summary>
''' Plays the hangman window through the launcher's menu and checks its visible state after each
''' step. OpenHangman opens the window and waits out its letters-only warning. Guess types each
''' letter into TextBox1 and presses Button26. Slots, Missed and PartsShown read the word slots, the
''' missed letters and the drawn figure back from the form's controls. Each test starts a round by
''' typing a word into TextBox2 and pressing Button25, and a shared Boxes records each box the game
''' raises, so wins, losses and repeats can be asserted.
''' </summary>
Public Class HangmanTests

    ''' <summary>Opens the hangman from the launcher's menu 8 and lets its warning pass.</summary>
    Private Shared Function OpenHangman(launcher As Form15, boxes As Boxes) As Form2
        launcher.Show()
        launcher.MenuItem3.PerformClick()
        ' The form's timer shows its warning shortly after the window opens; waiting for it and
        ' then clearing Seen keeps it out of each test's box assertions.
        boxes.Wait(5000, untilSeen:=True)
        boxes.Seen.Clear()
        ' Each menu click adds a new child window, so the last child is the hangman that was just
        ' opened.
        Return CType(launcher.MdiChildren.Last(), Form2)
    End Function

    Private Shared Sub Guess(game As Form2, letters As String)
        ' An empty string would yield no characters at all, so it is mapped to one empty guess,
        ' which the game answers with its already-used box.
        For Each letter In If(letters = "", {""}, letters.Select(Function(c) c.ToString()))
            game.TextBox1.Text = letter
            game.Button26.PerformClick()
        Next
    End Sub

    ''' <summary>Label4 to Label13, an empty slot as "_".</summary>
    Private Shared Function Slots(game As Form2) As String
        ' The range yields Label4 through Label13 in order, so each character's index in the
        ' result matches its slot position.
        Return String.Concat(Enumerable.Range(4, 10).Select(Function(i) If(game.Controls("Label" & i).Text = "", "_", game.Controls("Label" & i).Text)))
    End Function

    Private Shared Function Missed(game As Form2) As String
        Return String.Concat(Enumerable.Range(19, 10).Select(Function(i) game.Controls("Label" & i).Text))
    End Function

    Private Shared Function PartsShown(game As Form2) As Integer
        ' There are nineteen figure parts in all: fourteen buttons and five labels. A count of 0
        ' means nothing is drawn, and 18 is one miss short of the loss.
        Dim parts = Enumerable.Range(1, 14).Select(Function(i) "Button" & i).Concat({"Label1", "Label2", "Label3", "Label16", "Label17"})
        Return parts.Count(Function(name) game.Controls(name).Visible)
    End Function

    <Fact>
    Public Sub NewWordStartsTheRoundWithItsLetters()
        Using boxes As New Boxes, launcher As New Form15
            Dim game = OpenHangman(launcher, boxes)
            game.TextBox2.Text = "Apple"
            game.Button25.PerformClick()
            ' Starting a round moves Enter from Button25 to the guess button and puts focus in the
            ' guess box.
            Assert.Same(game.Button26, game.AcceptButton)
            Assert.Same(game.TextBox1, game.ActiveControl)
            Guess(game, "p")
            ' Five letters in ten slots start at index (10 - 5) \ 2 = 2, so the two P's land at
            ' indices 3 and 4, shown in upper case.
            Assert.Equal("___PP_____", Slots(game))
            Assert.Empty(boxes.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub GuessesPlayARoundToAWinAndToALoss()
        Using boxes As New Boxes, launcher As New Form15
            Dim game = OpenHangman(launcher, boxes)
            game.TextBox2.Text = "Apple"
            game.Button25.PerformClick()

            Guess(game, "a")
            Assert.Equal("__A_______", Slots(game))
            Guess(game, "z")
            Assert.Equal("Z", Missed(game))
            ' The first miss already shows four parts of the figure.
            Assert.Equal(4, PartsShown(game))
            Guess(game, "Z")
            ' A repeat in the other case and an empty guess each raise the already-used box, and
            ' neither changes the missed letters or the figure.
            Guess(game, "")
            Assert.Equal({"ALREADY USED: You have already used this letter.", "ALREADY USED: You have already used this letter."}, boxes.Seen)
            Assert.Equal("Z", Missed(game))
            Assert.Equal(4, PartsShown(game))

            ' Guessing p, l and e completes the word. The win clears the slots, the misses and the
            ' word box, and gives Enter back to the start button.
            Guess(game, "ple")
            Assert.Equal("WINNER: YOU WIN!", boxes.Seen.Last())
            Assert.Equal("__________", Slots(game))
            Assert.Equal("", Missed(game))
            Assert.Equal("", game.TextBox2.Text)
            Assert.Same(game.Button25, game.AcceptButton)

            game.TextBox2.Text = "Cat"
            game.Button25.PerformClick()
            ' A new round starts with the whole figure hidden again.
            Assert.Equal(0, PartsShown(game))
            Dim drawn As New List(Of Integer)
            For Each letter In "BDFGHIJKL"
                Guess(game, letter)
                drawn.Add(PartsShown(game))
            Next
            ' Later misses add one or three parts each, reaching 18 of the 19 parts after nine
            ' misses.
            Assert.Equal({4, 7, 8, 9, 10, 13, 16, 17, 18}, drawn)
            Assert.Equal("BDFGHIJKL", Missed(game))
            Guess(game, "m")
            ' The tenth miss ends the round and reveals the word in upper case, then the board is
            ' cleared.
            Assert.Equal("GAME OVER: The word was: CAT", boxes.Seen.Last())
            Assert.Equal("", Missed(game))
            Assert.Equal("__________", Slots(game))

            game.TextBox2.Text = "Cat"
            game.Button25.PerformClick()
            ' After a loss, drawing in a fresh round restarts from the first step of four parts.
            Guess(game, "b")
            Assert.Equal(4, PartsShown(game))
        End Using
    End Sub

    <Fact>
    Public Sub RepeatedLetterFillsEveryPositionAndCountsEachTowardsTheWin()
        Using boxes As New Boxes, launcher As New Form15
            Dim game = OpenHangman(launcher, boxes)
            game.TextBox2.Text = "banana"
            game.Button25.PerformClick()
            Guess(game, "a")
            ' Every position holding the guessed letter fills at once; six letters start at slot
            ' (10 - 6) \ 2 = 2.
            Assert.Equal("___A_A_A__", Slots(game))
            Guess(game, "n")
            Assert.Equal("___ANANA__", Slots(game))
            Assert.Empty(boxes.Seen)
            Guess(game, "b")
            ' Only the final b completes the word, so the win box waits until every position,
            ' repeats included, is filled.
            Assert.Equal({"WINNER: YOU WIN!"}, boxes.Seen)
        End Using
    End Sub

    ''' <summary>
    ''' Checks centring for the shortest and the longest words: two letters start at slot 4, ten
    ''' letters fill from slot 0, and each word's last letter then completes it.
    ''' </summary>
    <Theory>
    <InlineData("ox", "o", "____O_____")>
    <InlineData("Abcdefghij", "abcdefghi", "ABCDEFGHI_")>
    Public Sub WordIsCentredAcrossTheTenSlots(word As String, guesses As String, shown As String)
        Using boxes As New Boxes, launcher As New Form15
            Dim game = OpenHangman(launcher, boxes)
            game.TextBox2.Text = word
            game.Button25.PerformClick()
            Guess(game, guesses)
            Assert.Equal(shown, Slots(game))
            Guess(game, word.Last())
            Assert.Equal({"WINNER: YOU WIN!"}, boxes.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub LettersOnlyWarningShowsOnceAfterTheGameOpens()
        Using boxes As New Boxes, launcher As New Form15
            launcher.Show()
            ' The hangman is opened directly here so that its warning stays in Seen. The extra
            ' second of waiting shows that the timer does not raise the warning again.
            launcher.MenuItem3.PerformClick()
            boxes.Wait(5000, untilSeen:=True)
            boxes.Wait(1000)
            Assert.Equal({"ONLY USE LETTERS: DO NOT USE NUMBERS OR SYMBOLS!"}, boxes.Seen)
        End Using
    End Sub

End Class
