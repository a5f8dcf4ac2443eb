''' <summary>
''' A round played on the game window: Start, tiles, Enter, Clear, Shuffle, Pause, the clock and
''' Proceed.
''' </summary>
Public Class RoundTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' CloseAll sets the default game window to Nothing, so the next test gets a fresh window
        ' from GameWindow.
        CloseAll()
    End Sub

    ''' <summary>What a word scores: the chosen word 1500, any other by its length.</summary>
    Private Shared Function Points(ByVal word As String, ByVal chosen As String) As Integer
        ' The chosen word, the first of PossibleWords, earns 1500 whatever its length.
        If word = chosen Then Return 1500
        ' Any other word indexes this table by its length: a four-letter word picks index 4, so
        ' 500; seven letters give 1500, and lengths below three give 0.
        Return New Integer() {0, 0, 0, 250, 500, 750, 1000, 1500}(word.Length)
    End Function

    ''' <summary>The words as the end of a round lists them: grouped by length, each group sorted.</summary>
    Private Shared Function Grouped(ByVal words As List(Of String)) As List(Of String)
        ' Shortest first, then alphabetical within each length using the current culture; e.g.
        ' tease, tea, ate, eat becomes ate, eat, tea, tease.
        Return words.OrderBy(Function(w) w.Length).ThenBy(Function(w) w, StringComparer.CurrentCulture).ToList()
    End Function

    <Fact>
    Public Sub StartDealsTheChosenWordAndCountsTheWords()
        ' Difficulty 1 deals a five-letter chosen word.
        Dim game As Text_Twist.frmTextTwist = StartRound()
        Dim words As List(Of String) = PossibleWords()

        Assert.Equal(5, words(0).Length)
        ' The letters are compared as sorted sequences, so the visible tiles must hold exactly the
        ' chosen word's letters, in any order.
        Assert.Equal(words(0).OrderBy(Function(c) c), Tiles().Select(Function(b) b.Text(0)).OrderBy(Function(c) c))
        ' At this difficulty the sixth and seventh tiles stay hidden.
        Assert.False(game.Button6.Visible Or game.Button7.Visible)
        Assert.Equal("Number of words to find ====>> " & words.Count, game.lblWordsToFind.Text)
        Assert.Equal("Words with 3 letters : " & words.Where(Function(w) w.Length = 3).Count, game.lblWordsWithThreeLetters.Text)
        Assert.Equal("Words with 5 letters : " & words.Where(Function(w) w.Length = 5).Count, game.lblWordsWithFiveLetters.Text)
        ' A fresh round shows two minutes, and one tick of the game timer takes off one second.
        Assert.Equal("2:00", game.lblTimeHolder.Text)
        Raise(game.timerGame, "OnTick")
        Assert.Equal("1:59", game.lblTimeHolder.Text)
    End Sub

    <Fact>
    Public Sub TilesGoToTheNextSlotAndBackHome()
        Dim game As Text_Twist.frmTextTwist = StartRound()
        ' Home positions are taken before any click, in tile order.
        Dim homes As Point() = Tiles().Select(Function(b) b.Location).ToArray()
        Dim first As Button = Tiles()(0)
        ' The second tile must have a different letter so that both the answer and what remains
        ' after the return tell the two tiles apart.
        Dim second As Button = Tiles().Skip(1).First(Function(b) b.Text <> first.Text)

        first.PerformClick()
        second.PerformClick()
        Assert.Equal(first.Text & second.Text, game.lblAnswer.Text)
        Assert.Equal(homes(0).X, first.Location.X)
        Assert.Equal(homes(1).X, second.Location.X)
        ' Placed tiles keep the X of the first and second home slots and sit on one row wholly
        ' above the home row.
        Assert.True(first.Bottom < homes(0).Y And second.Location.Y = first.Location.Y)

        ' Clicking a placed tile sends it back to its own home and drops only its letter from the
        ' answer.
        first.PerformClick()
        Assert.Equal(homes(0), first.Location)
        Assert.Equal(second.Text, game.lblAnswer.Text)
    End Sub

    ''' <summary>
    ''' Deals until two tiles share a letter, places that letter, another tile and the second copy,
    ''' returns the first copy, then places one more tile.
    ''' </summary>
    <Fact>
    Public Sub AReturnedTileTakesOnlyItsOwnLetterAndTheLaterTilesMoveUp()
        Dim game As Text_Twist.frmTextTwist = StartRound(3)
        ' Difficulty 3 deals seven tiles; NewGame is called again until some letter appears on two
        ' tiles.
        While Tiles().Select(Function(b) b.Text).Distinct().Count() = 7
            game.NewGame()
        End While
        Dim homeY As Integer = Tiles()(0).Location.Y
        Dim twins As Button() = Tiles().GroupBy(Function(b) b.Text).First(Function(g) g.Count() > 1).Take(2).ToArray()
        Dim other As Button = Tiles().First(Function(b) b.Text <> twins(0).Text)

        twins(0).PerformClick()
        other.PerformClick()
        twins(1).PerformClick()
        ' After placing the first twin, the other tile and the second twin, the first twin goes
        ' home; e.g. tiles E, T, E give ETE, and then TE.
        twins(0).PerformClick()
        Assert.Equal(other.Text & twins(1).Text, game.lblAnswer.Text)

        ' One more home tile is placed; it must take the next free slot after the two tiles that
        ' moved up, so the three placed tiles sit at distinct spots and read left to right as the
        ' answer.
        Tiles().First(Function(b) b.Location.Y = homeY AndAlso b IsNot twins(0)).PerformClick()
        Dim placed As Button() = Tiles().Where(Function(b) b.Location.Y <> homeY).OrderBy(Function(b) b.Location.X).ToArray()
        Assert.Equal(3, placed.Select(Function(b) b.Location).Distinct().Count())
        Assert.Equal(String.Concat(placed.Select(Function(b) b.Text)), game.lblAnswer.Text)
    End Sub

    <Fact>
    Public Sub EnterScoresAPossibleWordByLengthAndListsIt()
        Dim game As Text_Twist.frmTextTwist = StartRound()
        Dim homes As Point() = Tiles().Select(Function(b) b.Location).ToArray()
        Dim words As List(Of String) = PossibleWords()
        ' Skipping the chosen word makes this four-letter word score by its length alone, 500.
        Dim word As String = words.Skip(1).First(Function(w) w.Length = 4)

        Submit(word)
        Assert.Equal(500, game.scoreTotal)
        Assert.Equal("500", game.lblScoreHolder.Text)
        Assert.Equal({word}, ItemsOf(game.lstCorrectWords))
        Assert.Equal("Correct Word (" & word & ")", game.lblNotify.Text)
        Assert.Equal("Number of words to find ====>> " & (words.Count - 1), game.lblWordsToFind.Text)
        ' Both the total count and the four-letter count drop by one for the word found.
        Assert.Equal("Words with 4 letters : " & (words.Where(Function(w) w.Length = 4).Count - 1), game.lblWordsWithFourLetters.Text)
        Assert.Equal("", game.lblAnswer.Text)
        ' A correct word clears the answer and sends every tile home.
        Assert.Equal(homes, Tiles().Select(Function(b) b.Location))
    End Sub

    <Fact>
    Public Sub EnterRejectsShortRepeatedAndUnknownWords()
        Dim game As Text_Twist.frmTextTwist = StartRound()
        Dim words As List(Of String) = PossibleWords()
        Submit(words(1))
        ' words(1) is a possible word but not the chosen one; the score after it is the baseline
        ' every later rejected word must leave unchanged.
        Dim score As Integer = game.scoreTotal

        Submit(words(1))
        Assert.Equal("You already submitted this word (" & words(1) & ")", game.lblNotify.Text)

        ' Two tiles give a two-letter word, which is rejected for length.
        Submit(Tiles()(0).Text & Tiles()(1).Text)
        Assert.Equal("The word should be at least 3 letters long.", game.lblNotify.Text)

        Dim t As Button() = Tiles()
        ' Every ordered triple of three different tiles, compared by reference so equal letters on
        ' different tiles still count, gives a three-letter string; the first one not in the
        ' possible list is taken as the unknown word.
        Dim unknown As String = (From a In t, b In t, c In t
                                 Where a IsNot b And b IsNot c And a IsNot c
                                 Select a.Text & b.Text & c.Text).First(Function(w) Not words.Contains(w))
        Submit(unknown)
        Assert.Equal("Sorry, this word is not supported in our dictionary (" & unknown & ")", game.lblNotify.Text)

        Assert.Equal(score, game.scoreTotal)
        ' Rejected words are not listed; only the one word accepted earlier is.
        Assert.Equal({words(1)}, ItemsOf(game.lstCorrectWords))
        Assert.Equal("", game.lblAnswer.Text)
    End Sub

    <Fact>
    Public Sub ClearAndShuffleSendEveryTileHome()
        Dim game As Text_Twist.frmTextTwist = StartRound()
        Dim homes As Point() = Tiles().Select(Function(b) b.Location).ToArray()
        Dim letters As String = String.Concat(Tiles().Select(Function(b) b.Text).OrderBy(Function(s) s))

        Tiles()(0).PerformClick()
        Tiles()(1).PerformClick()
        ' Clear empties the answer and sends both placed tiles home.
        game.btnClear.PerformClick()
        Assert.Equal("", game.lblAnswer.Text)
        Assert.Equal(homes, Tiles().Select(Function(b) b.Location))

        Tiles()(2).PerformClick()
        ' Shuffle also sends a placed tile home first; the letters may change place among the
        ' tiles, but the sorted letters stay the same.
        game.btnShuffle.PerformClick()
        Assert.Equal("", game.lblAnswer.Text)
        Assert.Equal(homes, Tiles().Select(Function(b) b.Location))
        Assert.Equal(letters, String.Concat(Tiles().Select(Function(b) b.Text).OrderBy(Function(s) s)))
    End Sub

    <Fact>
    Public Sub PauseStopsTheClockAndTheButtonsUntilResume()
        Dim game As Text_Twist.frmTextTwist = StartRound()
        Dim buttons As Button() = {game.btnClear, game.btnEnter, game.btnShuffle, game.btnNewGame}

        ' Pause switches the button to Resume, stops the clock and disables Clear, Enter, Shuffle
        ' and Start.
        game.btnPauseResume.PerformClick()
        Assert.Equal("Resume", game.btnPauseResume.Text)
        Assert.False(game.timerGame.Enabled)
        Assert.DoesNotContain(buttons, Function(b) b.Enabled)

        ' Resume reverses every one of those.
        game.btnPauseResume.PerformClick()
        Assert.Equal("Pause", game.btnPauseResume.Text)
        Assert.True(game.timerGame.Enabled)
        Assert.All(buttons, Sub(b) Assert.True(b.Enabled))
    End Sub

    <Fact>
    Public Sub TimeUpAfterAWonRoundListsEveryWordAndOffersProceed()
        Dim game As Text_Twist.frmTextTwist = StartRound()
        Dim words As List(Of String) = PossibleWords()
        ' The chosen word is the only word found before the clock runs out.
        Submit(words(0))

        RunOutTheClock()
        Assert.Equal("0:00", game.lblTimeHolder.Text)
        Assert.StartsWith("You can proceed with the next round.", game.lblNotify.Text)
        ' At time-up the list shows every possible word, found or not, in the Grouped order.
        Assert.Equal(Grouped(words), ItemsOf(game.lstCorrectWords))
        Assert.True(game.btnProceed.Enabled)
    End Sub

    <Fact>
    Public Sub GameOverAtFifteenThousandOpensTheHighScoreEntry()
        Dim game As Text_Twist.frmTextTwist = StartRound(3)
        ' At difficulty 3 each round finds every word, which ends it early, and Proceed deals the
        ' next, until the total reaches 15000.
        Do
            For Each word As String In PossibleWords()
                Submit(word)
            Next
            game.btnProceed.PerformClick()
        Loop Until game.scoreTotal >= 15000

        ' Proceed has started a running round, so running out its clock ends the game at that
        ' total.
        RunOutTheClock()
        Assert.StartsWith("Game Over, Time is up!.", game.lblNotify.Text)
        ' Game over opens exactly one high-score entry window.
        Assert.Single(Application.OpenForms.OfType(Of Text_Twist.frmApplyScores))
    End Sub

    <Fact>
    Public Sub FindingEveryWordEndsTheRoundEarly()
        Dim game As Text_Twist.frmTextTwist = StartRound(3)
        Dim words As List(Of String) = PossibleWords()

        For Each word As String In words
            Submit(word)
        Next
        Assert.Equal("Excellent, you submitted all the possible words", game.lblNotify.Text)
        Assert.False(game.timerGame.Enabled)
        Assert.Equal("Number of words to find ====>> 0", game.lblWordsToFind.Text)
        ' Points gives the expected total; e.g. the chosen word plus two three-letter words and
        ' one four-letter word is 1500 + 250 + 250 + 500 = 2500.
        Assert.Equal(words.Sum(Function(w) Points(w, words(0))), game.scoreTotal)
        Assert.Equal(game.scoreTotal.ToString, game.lblScoreHolder.Text)
        ' Once every word is found, the list holds them all in the Grouped order and the clock
        ' stops without waiting for time-up.
        Assert.Equal(Grouped(words), ItemsOf(game.lstCorrectWords))
        Assert.Equal("", game.lblAnswer.Text)
    End Sub

    <Fact>
    Public Sub ProceedStartsANewRoundKeepingTheScore()
        Dim game As Text_Twist.frmTextTwist = StartRound()
        Dim chosen As String = PossibleWords()(0)
        Submit(chosen)
        ' The chosen word gets its own message and 1500 points.
        Assert.Equal("Excellent (" & chosen & ")", game.lblNotify.Text)
        Assert.Equal(1500, game.scoreTotal)

        ' Proceed clears the found list, disables itself, restarts the clock and keeps the total.
        game.btnProceed.PerformClick()
        Assert.Empty(game.lstCorrectWords.Items)
        Assert.False(game.btnProceed.Enabled)
        Assert.True(game.timerGame.Enabled)
        Assert.Equal("1500", game.lblScoreHolder.Text)
        ' The new round keeps difficulty 1 and so again has a five-letter chosen word.
        Assert.Equal(5, PossibleWords()(0).Length)
    End Sub

    <Fact>
    Public Sub DoubleClickOnTheMessageShowsAndHidesTheWordList()
        Dim game As Text_Twist.frmTextTwist = StartRound()
        ' Each double-click on the message toggles the hidden list of possible words.
        Raise(game.lblNotify, "OnDoubleClick")
        Assert.True(game.lb1.Visible)
        Raise(game.lblNotify, "OnDoubleClick")
        Assert.False(game.lb1.Visible)
    End Sub

End Class
