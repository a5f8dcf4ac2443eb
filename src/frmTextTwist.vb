' Runs a timed word game in one form. On the first round it reads four word lists from text files.
' Each round then picks a random 5-, 6- or 7-letter word by difficulty, collects every dictionary
' word that its letters can spell, and deals those letters, shuffled, onto tile buttons. Clicking
' tiles moves them into answer slots and builds the answer text; Enter checks that text against
' the collected words, scores it by length and updates the per-length counters. A countdown ends
' the round and lists every word. Slot flags, tile positions and answer text must always change
' together.
Imports System.Runtime.InteropServices
Imports System.Threading
''' <summary>
''' All game state lives in the fields below, and the handlers read and write them directly. A
''' change to what one field means must be checked in every handler that touches it, above all the
''' tile handlers, which repeat the same logic seven times.
''' </summary>
Public Class frmTextTwist
    ''' <summary>
    ''' Window class style bit that asks Windows to draw a drop shadow under the form. CreateParams
    ''' adds it when the window is created.
    ''' </summary>
    Private Const CS_DROPSHADOW As Integer = &H20000
    ''' <summary>
    ''' True from a mouse press on the form's own surface until the release. MouseMove moves the
    ''' window only while this is set.
    ''' </summary>
    Private isDragging As Boolean
    ''' <summary>
    ''' Where in the form's client area the press happened. It is kept so the window holds that same
    ''' offset from the cursor for the whole drag.
    ''' </summary>
    Private pointClicked As Point
    ''' <summary>
    ''' Every dictionary word, one per line of DicAll.txt. NewGame tests each one against the chosen
    ''' word's letters to build the round's word list; it is never used to pick the chosen word
    ''' itself.
    ''' </summary>
    Dim DicAll As ArrayList
    ''' <summary>
    ''' Candidate chosen words for difficulty 1, 2 and 3 in turn, each read from its own file. Only
    ''' the list for the current difficulty is drawn from in a round.
    ''' </summary>
    Dim Dic5L As ArrayList
    Dim Dic6L As ArrayList
    Dim Dic7L As ArrayList
    ''' <summary>
    ''' Words of DicAll that can be spelled from the chosen word's letters, rebuilt by NewGame each
    ''' round. btnEnter accepts only these words, and the round ends early once as many distinct
    ''' words have been entered as this list holds.
    ''' </summary>
    Dim PossibleWords As ArrayList
    ''' <summary>
    ''' Per-length copies of PossibleWords, filled and sorted by RedoList for the end-of-round
    ''' listing. NewGame creates new lists each round, because RedoList only appends to them.
    ''' </summary>
    Dim threeLetterWords As ArrayList
    Dim fourLetterWords As ArrayList
    Dim fiveLetterWords As ArrayList
    Dim sixLetterWords As ArrayList
    Dim sevenLetterWords As ArrayList

    ''' <summary>
    ''' The round's word. Twist deals its letters onto the tiles, and entering it exactly at full
    ''' length scores the 1500 bonus and enables Proceed.
    ''' </summary>
    Dim ChoosenWord As String
    ''' <summary>
    ''' True from Load until the first NewGame has loaded the dictionaries. The tile, Shuffle, Clear
    ''' and Enter handlers do nothing while it is set, because the word lists do not exist yet.
    ''' </summary>
    Dim FirstRun As Boolean
    ''' <summary>
    ''' True while a round's clock runs. It is cleared when the time runs out or all words are
    ''' found, which makes tile clicks, Shuffle, Clear and Enter do nothing until the next round.
    ''' </summary>
    Dim NowPlaying As Boolean
    ''' <summary>
    ''' Running score over the rounds of one game: btnNewGame zeroes it and Proceed keeps it. It is
    ''' public, so it is reachable from outside the form.
    ''' </summary>
    Public scoreTotal As Integer
    ''' <summary>
    ''' Ticks left in the current round. timerGame counts it down and shows it as m:ss, and the
    ''' round ends when it reaches zero.
    ''' </summary>
    Dim GameTimerSec As Integer
    ''' <summary>
    ''' Starting tick count for a round. Both btnNewGame and btnProceed set it to 120 before calling
    ''' NewGame, which copies it into GameTimerSec.
    ''' </summary>
    Dim GameTimer As Integer

    ''' <summary>
    ''' Words still to find, shown in lblWordsToFind. It starts at the number of possible words and
    ''' drops by one for each accepted word, including the chosen word.
    ''' </summary>
    Dim totalWords As Integer
    ''' <summary>
    ''' Words of each length still to find, shown in the per-length labels. ResetCounters zeroes
    ''' them, GetWordLengths fills them and btnEnter takes one off for each accepted word of that
    ''' length.
    ''' </summary>
    Dim threeLetters As Integer
    Dim fourLetters As Integer
    Dim fiveLetters As Integer
    Dim sixLetters As Integer
    Dim sevenLetters As Integer

    ''' <summary>
    ''' Home point of each tile, copied from the designer layout in Load. A tile counts as unplaced
    ''' exactly when its location equals its home point; every tile handler makes that test.
    ''' </summary>
    Dim BL1 As Point
    Dim BL2 As Point
    Dim BL3 As Point
    Dim BL4 As Point
    Dim BL5 As Point
    Dim BL6 As Point
    Dim BL7 As Point

    ''' <summary>
    ''' Answer slot k sits in one row above the tiles, at tile k's X. A placed tile stands on one of
    ''' these points, and TakeBackLetter finds which slot a tile is in by comparing its location
    ''' with them.
    ''' </summary>
    Dim BL1a As Point
    Dim BL2b As Point
    Dim BL3c As Point
    Dim BL4d As Point
    Dim BL5e As Point
    Dim BL6f As Point
    Dim BL7g As Point

    ''' <summary>
    ''' AOk is True when answer slot k holds a tile. The handlers fill slots from 1 upward with no
    ''' gap, so the number of True flags equals the answer's length, and the first False flag marks
    ''' the next free slot.
    ''' </summary>
    Dim AO1 As Boolean
    Dim AO2 As Boolean
    Dim AO3 As Boolean
    Dim AO4 As Boolean
    Dim AO5 As Boolean
    Dim AO6 As Boolean
    Dim AO7 As Boolean

    ''' <summary>
    ''' Counts timerNotice ticks from 1 to 5 while the notice blinks, then goes back to 0.
    ''' </summary>
    Dim iTick As Integer

    ''' <summary>
    ''' Difficulty is 1, 2 or 3 in the handlers: the chosen word has 4 + Difficulty letters and that
    ''' many tiles are shown. Values outside 1 to 3 have no tile-handler case, so tile clicks would
    ''' do nothing.
    ''' </summary>
    Private _difficulty As Integer

    ''' <summary>
    ''' Windows reads these parameters when it creates the window, so adding the style here gives
    ''' the form its shadow from the start.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' The Or keeps every class style bit the base form already set and only adds the
            ' shadow bit.
            cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Load sets it to 1. btnNewGame reads it to decide how many tiles to show, while NewGame,
    ''' Twist and the tile handlers read it on every call. A change in mid-round therefore reaches
    ''' those handlers at once, but tile visibility changes only at the next new game.
    ''' </summary>
    Public Property Difficulty() As Integer
        Get
            Return _difficulty
        End Get
        Set(ByVal value As Integer)
            _difficulty = value
        End Set
    End Property

    ''' <summary>
    ''' Application.Exit raises FormClosing, so the confirmation below still runs, and answering No
    ''' keeps the game open.
    ''' </summary>
    Private Sub lblExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblExit.Click
        Application.Exit()
    End Sub
    ''' <summary>
    ''' Asks first when a round is running or a finished round is waiting for Proceed, so a game in
    ''' progress is not lost by accident. With no round in progress it closes without asking.
    ''' </summary>
    Private Sub frmTextTwist_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If NowPlaying = True Or btnProceed.Enabled = True Then
            Dim iReply As MsgBoxResult
            iReply = MsgBox("Are you sure you want to exit the game?", MsgBoxStyle.YesNo)
            If iReply = MsgBoxResult.No Then
                ' Cancel keeps this form open, and with it the exit that Application.Exit started.
                e.Cancel = True
            End If
        Else
            ' No round is in progress here, so both timers are released as the form closes.
            timerGame.Dispose()
            timerNotice.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' KeyPreview is set on the form, so Escape reaches this handler even when a button has focus.
    ''' Leaving full screen also unticks the full-screen box on any open options window so the
    ''' option matches the window.
    ''' </summary>
    Private Sub frmTextTwist_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.Escape Then
            Me.WindowState = FormWindowState.Normal
            For Each f As frmOptions In Application.OpenForms.OfType(Of frmOptions)()
                f.chkFullScreen.Checked = False
            Next
        End If
    End Sub
    ''' <summary>
    ''' Only fields and positions are set up here. The dictionaries are read by the first NewGame,
    ''' which is why FirstRun starts True and the play handlers stay locked until then.
    ''' </summary>
    Private Sub frmTextTwist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A new game starts at five-letter words unless Difficulty is changed before btnNewGame is
        ' clicked.
        Difficulty = 1
        FirstRun = True
        ' Proceed stays off until the chosen word of a round is found.
        btnProceed.Enabled = False
        lblNotify.Text = ""
        scoreTotal = 0

        ' Each tile's home is where the designer put it; answer slot k is above tile k, clear of
        ' the tiles.
        BL1 = Button1.Location
        BL2 = Button2.Location
        BL3 = Button3.Location
        BL4 = Button4.Location
        BL5 = Button5.Location
        BL6 = Button6.Location
        BL7 = Button7.Location
        ' Slot row: one tile height plus 15 pixels above tile 1's top. Example: tile 1 at Y 300
        ' and 50 high puts every slot at Y 235, so a placed tile never overlaps a tile still at
        ' home.
        Dim slotY As Integer = BL1.Y - Button1.Height - 15
        BL1a = New Point(BL1.X, slotY)
        BL2b = New Point(BL2.X, slotY)
        BL3c = New Point(BL3.X, slotY)
        BL4d = New Point(BL4.X, slotY)
        BL5e = New Point(BL5.X, slotY)
        BL6f = New Point(BL6.X, slotY)
        BL7g = New Point(BL7.X, slotY)
    End Sub
    ''' <summary>
    ''' Maximizing centers the notice label and starts its blink. Any other size puts it back at a
    ''' fixed spot, hides it and stops the blink, so the notice shows only in the maximized window.
    ''' </summary>
    Private Sub frmTextTwist_SizeChanged(sender As Object, e As System.EventArgs) Handles Me.SizeChanged
        If Me.WindowState = FormWindowState.Maximized Then
            ' The label's size is taken off before halving, so its middle lands on the form's
            ' middle. Example: a 1280 by 800 form and a 300 by 40 label give (490, 380).
            lblNotice.Location = New Point(CInt((Me.Width - lblNotice.Width) / 2), CInt((Me.Height - lblNotice.Height) / 2))
            lblNotice.Visible = True
            timerNotice.Start()
        Else
            ' A fixed point is used for every non-maximized size rather than centering.
            lblNotice.Location = New Point(241, 229)
            lblNotice.Visible = False
            timerNotice.Stop()
        End If
    End Sub

    ''' <summary>
    ''' Moves the window while dragging. The cursor's client position is turned into screen
    ''' coordinates and the grab offset is taken off, so the grabbed point stays under the cursor.
    ''' </summary>
    Private Sub frmTextTwist_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If isDragging Then
            ' Example: grabbed at (10, 20) and the cursor now at client (30, 25), which the form
            ' maps to screen (500, 300); after the offset the form moves to (490, 280).
            Dim targetPoint As Point = Me.PointToScreen(New Point(e.X, e.Y))
            targetPoint.Offset(-pointClicked.X, -pointClicked.Y)
            Me.Location = targetPoint
        End If
    End Sub
    ''' <summary>
    ''' Starts a drag on the window's own surface, keeping the grab point's offset in the form.
    ''' </summary>
    Private Sub frmTextTwist_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        isDragging = True
        pointClicked = New Point(e.X, e.Y)
    End Sub
    Private Sub frmTextTwist_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        isDragging = False
    End Sub
    ''' <summary>
    ''' The Exit, Options and About labels act as buttons with the same feedback. The text turns
    ''' white while hovered and the label fills black while pressed; leaving undoes the color and
    ''' releasing undoes the fill.
    ''' </summary>
    Private Sub lblExit_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblExit.MouseDown
        lblExit.BackColor = Color.Black
    End Sub
    Private Sub lblExit_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblExit.MouseEnter
        lblExit.ForeColor = Color.White
    End Sub
    Private Sub lblExit_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblExit.MouseLeave
        lblExit.ForeColor = Color.Black
    End Sub
    Private Sub lblExit_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblExit.MouseUp
        lblExit.BackColor = Color.Transparent
    End Sub
    Private Sub lblOptions_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblOptions.MouseDown
        lblOptions.BackColor = Color.Black
    End Sub
    Private Sub lblOptions_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOptions.MouseEnter
        lblOptions.ForeColor = Color.White
    End Sub
    Private Sub lblOptions_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOptions.MouseLeave
        lblOptions.ForeColor = Color.Black
    End Sub
    Private Sub lblOptions_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblOptions.MouseUp
        lblOptions.BackColor = Color.Transparent
    End Sub
    Private Sub lblAbout_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblAbout.MouseDown
        lblAbout.BackColor = Color.Black
    End Sub
    Private Sub lblAbout_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAbout.MouseEnter
        lblAbout.ForeColor = Color.White
    End Sub
    Private Sub lblAbout_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAbout.MouseLeave
        lblAbout.ForeColor = Color.Black
    End Sub
    Private Sub lblAbout_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblAbout.MouseUp
        lblAbout.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Starts a fresh game. It asks first if a round is live or waiting for Proceed, zeroes the
    ''' score, shows the tiles the difficulty needs and starts a round of 120 ticks through NewGame.
    ''' </summary>
    Private Sub btnNewGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewGame.Click
        ' Proceed being enabled means a finished round is waiting, so its points would be lost
        ' without this question.
        If NowPlaying = True Or btnProceed.Enabled = True Then
            Dim iReply As MsgBoxResult
            iReply = MsgBox("Are you sure you want to end the current game and start a new one?", MsgBoxStyle.YesNo)
            If iReply = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        ' Only a new game zeroes the score; Proceed keeps it across rounds.
        scoreTotal = 0
        ' Difficulty 1 uses five tiles, 2 uses six and 3 uses all seven. Hidden tiles cannot be
        ' clicked, which keeps Button6 and Button7 from running at a difficulty their handlers
        ' have no case for.
        If Difficulty = 1 Then
            Button6.Visible = False
            Button7.Visible = False
        ElseIf Difficulty = 2 Then
            Button6.Visible = True
            Button7.Visible = False
        ElseIf Difficulty = 3 Then
            Button6.Visible = True
            Button7.Visible = True
        End If

        ' NewGame copies this starting count into GameTimerSec, so it must be set before the call.
        GameTimer = 120
        NewGame()
    End Sub
    ''' <summary>
    ''' Starts the next round at the same difficulty without zeroing scoreTotal, so points carry
    ''' over. The button is enabled only after a round's chosen word was found, and NewGame turns it
    ''' off again.
    ''' </summary>
    Private Sub btnProceed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProceed.Click
        GameTimer = 120
        NewGame()
    End Sub
    ''' <summary>
    ''' Clear runs first so every tile is home and the answer is empty before Twist gives the tiles
    ''' new letters. Otherwise the answer would hold letters that no longer match the tiles in the
    ''' slots.
    ''' </summary>
    Private Sub btnShuffle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShuffle.Click
        If NowPlaying = True And FirstRun = False Then
            Clear()
            Twist()
        End If
    End Sub
    ''' <summary>
    ''' Sends every tile home and empties the answer, the same reset that follows each submission.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        If NowPlaying = True And FirstRun = False Then
            Clear()
        End If
    End Sub
    ''' <summary>
    ''' Checks the built answer. An answer that is too short, already entered or not in
    ''' PossibleWords only gets a message. An accepted word adds points by length, lowers the
    ''' counters and is listed. The paths end by clearing the answer, so the tiles are home for the
    ''' next word.
    ''' </summary>
    Private Sub btnEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnter.Click
        Dim iCnt As Integer
        Dim sTemp As String

        ' Ignored before the first round and after a round has ended, when PossibleWords no longer
        ' applies.
        If NowPlaying = False Or FirstRun = True Then
            Exit Sub
        End If

        ' The answer text is built from tile letters in slot order, and the tiles hold letters cut
        ' from ChoosenWord, so the answer has the same letter case as ChoosenWord.
        sTemp = lblAnswer.Text

        'If word enter less than 3 letters
        If sTemp.Length < 3 Then
            ' A one- or two-letter answer is turned away before any list is searched, so no such
            ' word can score.
            lblNotify.Text = "The word should be at least 3 letters long."
            Clear()
            Exit Sub
        Else
            ''If word entered already
            For iCnt = 0 To lstCorrectWords.Items.Count - 1
                ' StrComp with CompareMethod.Text ignores case, so a word that differs only in
                ' case counts as already entered.
                If StrComp(lstCorrectWords.Items.Item(iCnt).ToString, sTemp, CompareMethod.Text) = 0 Then
                    lblNotify.Text = "You already submitted this word (" & sTemp & ")"
                    Clear()
                    Exit Sub
                End If
            Next

            ''If word not found in PossibleWords Arraylist
            Dim bcorrectyn As Boolean
            bcorrectyn = False
            Dim icount As Integer
            ' Linear search of the round's words, again ignoring case. A word counts as correct as
            ' soon as the first match is found.
            For icount = 0 To PossibleWords.Count - 1
                If StrComp(sTemp, PossibleWords.Item(icount).ToString, CompareMethod.Text) = 0 Then
                    bcorrectyn = True
                    Exit For
                End If
            Next icount


            If bcorrectyn Then
                ' Bonus case: a full-length answer equal to ChoosenWord scores 1500 at any
                ' difficulty and enables Proceed. The = test follows the project's Option Compare
                ' setting, unlike the StrComp checks. A different full-length word, such as
                ' another arrangement of the same letters, takes the Else path and scores by
                ' length.
                If sTemp.Length = (4 + Difficulty) And sTemp = ChoosenWord Then
                    lblNotify.Text = "Excellent (" & sTemp & ")"
                    scoreTotal = scoreTotal + 1500
                    totalWords = totalWords - 1
                    lblWordsToFind.Text = "Number of words to find ====>> " & totalWords.ToString
                    ' Only the counter for the chosen word's length goes down: 7 letters at
                    ' difficulty 3, 6 at 2 and 5 at 1. The sTemp = ChoosenWord part is already
                    ' known to be True on this path.
                    If Difficulty = 3 And sTemp = ChoosenWord Then
                        sevenLetters = sevenLetters - 1
                        lblWordsWithSevenLetters.Text = "Words with 7 letters : " & sevenLetters.ToString
                    ElseIf Difficulty = 2 And sTemp = ChoosenWord Then
                        sixLetters = sixLetters - 1
                        lblWordsWithSixLetters.Text = "Words with 6 letters : " & sixLetters.ToString
                    ElseIf Difficulty = 1 And sTemp = ChoosenWord Then
                        fiveLetters = fiveLetters - 1
                        lblWordsWithFiveLetters.Text = "Words with 5 letters : " & fiveLetters.ToString
                    End If
                    ' From now on the round can be continued with Proceed, even if the clock runs
                    ' out later.
                    btnProceed.Enabled = True
                Else
                    lblNotify.Text = "Correct Word (" & sTemp & ")"

                    ' Points by length: 250 for 3 letters, 500 for 4, 750 for 5, 1000 for 6 and
                    ' 1500 for 7. Example: a 4-letter and then a 5-letter word add 1250. Words of
                    ' other lengths are listed but score nothing and change no counter.
                    If sTemp.Length = 3 Then
                        scoreTotal = scoreTotal + 250
                        totalWords = totalWords - 1
                        lblWordsToFind.Text = "Number of words to find ====>> " & totalWords.ToString
                        threeLetters = threeLetters - 1
                        lblWordsWithThreeLetters.Text = "Words with 3 letters : " & threeLetters.ToString
                    ElseIf sTemp.Length = 4 Then
                        scoreTotal = scoreTotal + 500
                        totalWords = totalWords - 1
                        lblWordsToFind.Text = "Number of words to find ====>> " & totalWords.ToString
                        fourLetters = fourLetters - 1
                        lblWordsWithFourLetters.Text = "Words with 4 letters : " & fourLetters.ToString
                    ElseIf sTemp.Length = 5 Then
                        scoreTotal = scoreTotal + 750
                        totalWords = totalWords - 1
                        lblWordsToFind.Text = "Number of words to find ====>> " & totalWords.ToString
                        fiveLetters = fiveLetters - 1
                        lblWordsWithFiveLetters.Text = "Words with 5 letters : " & fiveLetters.ToString
                    ElseIf sTemp.Length = 6 Then
                        scoreTotal = scoreTotal + 1000
                        totalWords = totalWords - 1
                        lblWordsToFind.Text = "Number of words to find ====>> " & totalWords.ToString
                        sixLetters = sixLetters - 1
                        lblWordsWithSixLetters.Text = "Words with 6 letters : " & sixLetters.ToString
                    ElseIf sTemp.Length = 7 Then
                        scoreTotal = scoreTotal + 1500
                        totalWords = totalWords - 1
                        lblWordsToFind.Text = "Number of words to find ====>> " & totalWords.ToString
                        sevenLetters = sevenLetters - 1
                        lblWordsWithSevenLetters.Text = "Words with 7 letters : " & sevenLetters.ToString
                    End If
                End If
                ' The list of entered words serves both as the duplicate check above and as the
                ' completion count below.
                lstCorrectWords.Items.Add(sTemp)

                'If all words are found then notify them
                If lstCorrectWords.Items.Count = PossibleWords.Count Then
                    ' The round ends early once as many words have been entered as PossibleWords
                    ' holds. totalWords is set to 0 for display, whatever it held.
                    lblNotify.Text = "Excellent, you submitted all the possible words"
                    totalWords = 0
                    lblWordsToFind.Text = "Number of words to find ====>> " & totalWords.ToString
                    ' The round ends here without waiting for the clock. GameTimerSec is zeroed
                    ' and timerGame is stopped, so timerGame_Tick never runs its own end-of-round
                    ' steps for this round.
                    NowPlaying = False
                    GameTimerSec = 0
                    lblTimeHolder.Text = "0:00"
                    timerGame.Enabled = False
                    ' RedoList empties the entered-word list and groups the round's words by
                    ' length; ShowWords then lists all of them in place of the player's words.
                    RedoList()
                    ShowWords()
                    lblScoreHolder.Text = scoreTotal.ToString
                    Clear()
                    Exit Sub
                End If
            Else
                ' Not in PossibleWords: no points and no counter change, but the answer is still
                ' cleared below.
                lblNotify.Text = "Sorry, this word is not supported in our dictionary (" & sTemp & ")"
            End If
            ' The score label is refreshed on every path that reaches this point, including
            ' rejected words, and then the tiles go home.
            lblScoreHolder.Text = scoreTotal.ToString
            Clear()

        End If
    End Sub
    ''' <summary>
    ''' Shown modally, so this form takes no input until the About window closes.
    ''' </summary>
    Private Sub lblAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAbout.Click
        Dim frmAbout As New frmAbout
        frmAbout.ShowDialog()
    End Sub
    ''' <summary>
    ''' Pausing stops the clock and disables Clear, Enter, Shuffle and Start, so nothing can be
    ''' scored while paused. The tile buttons are not disabled here. Resume restarts the clock if a
    ''' round is live and enables the four buttons again.
    ''' </summary>
    Private Sub btnPauseResume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPauseResume.Click
        ' The button's own caption holds the pause state: Pause means the game is running and
        ' Resume means it is paused.
        If btnPauseResume.Text = "Pause" Then
            btnPauseResume.Text = "Resume"
            timerGame.Stop()

            btnClear.Enabled = False
            btnEnter.Enabled = False
            btnShuffle.Enabled = False
            btnNewGame.Enabled = False

        Else
            btnPauseResume.Text = "Pause"
            ' Resuming after a round has ended leaves the clock stopped, because NowPlaying is
            ' False by then.
            If NowPlaying = True Then
                timerGame.Start()
            End If

            btnClear.Enabled = True
            btnEnter.Enabled = True
            btnShuffle.Enabled = True
            btnNewGame.Enabled = True

        End If
    End Sub
    ''' <summary>
    ''' Tile 1. A tile at its home point BL1 adds its letter to the answer and moves to the next
    ''' free slot. A tile anywhere else goes back home, its letter is taken out of the answer and
    ''' the tiles in later slots move up one slot.
    ''' Button2 to Button7 repeat this with their own home points.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The three difficulty cases do the same steps and differ only in how many flags they
        ' test, AO1 to AO(4 + Difficulty). At any other difficulty the click changes nothing.
        If NowPlaying = True And FirstRun = False Then
            Select Case Me.Difficulty
                Case 1
                    ' Step 1, for a tile that is away from home: clear the highest set flag so
                    ' that one slot frees up; TakeBackLetter in step 2 moves the later tiles up, so
                    ' that slot is the empty one. The blocks run from fewest to most filled slots.
                    ' Clearing flag k leaves a state that only an earlier, already passed block
                    ' matches, so at most one flag is cleared per click.
                    If AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False Then
                        ' The home test is repeated in each block so that a tile still at home,
                        ' which is about to be placed, leaves every flag untouched.
                        If Button1.Location <> BL1 Then
                            AO1 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False Then
                        If Button1.Location <> BL1 Then
                            AO2 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False Then
                        If Button1.Location <> BL1 Then
                            AO3 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False Then
                        If Button1.Location <> BL1 Then
                            AO4 = False
                        End If
                    End If
                    ' With all five slots full at difficulty 1, every visible tile is placed, so
                    ' any tile clicked is away from home and this block always frees the fifth
                    ' slot.
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True Then
                        If Button1.Location <> BL1 Then
                            AO5 = False
                        End If
                    End If

                    ' Step 2. The tile is moved home before TakeBackLetter runs, because that
                    ' function finds the emptied slot as the first slot no tile stands on.
                    If Button1.Location <> BL1 Then
                        Button1.Location = BL1
                        lblAnswer.Text = TakeBackLetter(lblAnswer.Text)
                    Else
                        ' A tile at home adds its letter and takes the first free slot, found from
                        ' the flags. Example: with AO1 and AO2 set, the tile goes to BL3c, AO3 is
                        ' set and the answer is three letters long.
                        lblAnswer.Text = lblAnswer.Text + Button1.Text
                        If AO1 = False And AO2 = False And AO3 = False And AO4 = False And AO5 = False Then
                            Button1.Location = BL1a
                            AO1 = True
                        ElseIf AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False Then
                            Button1.Location = BL2b
                            AO2 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False Then
                            Button1.Location = BL3c
                            AO3 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False Then
                            Button1.Location = BL4d
                            AO4 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False Then
                            Button1.Location = BL5e
                            AO5 = True
                        End If
                    End If
                ' Same steps as Case 1, with a sixth flag and slot for six-letter rounds.
                Case 2
                    If AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                        If Button1.Location <> BL1 Then
                            AO1 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                        If Button1.Location <> BL1 Then
                            AO2 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False Then
                        If Button1.Location <> BL1 Then
                            AO3 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False Then
                        If Button1.Location <> BL1 Then
                            AO4 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False Then
                        If Button1.Location <> BL1 Then
                            AO5 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True Then
                        If Button1.Location <> BL1 Then
                            AO6 = False
                        End If
                    End If
                    ' As in Case 1, the tile must stand on BL1 before TakeBackLetter searches the
                    ' slots.
                    If Button1.Location <> BL1 Then
                        Button1.Location = BL1
                        lblAnswer.Text = TakeBackLetter(lblAnswer.Text)
                    Else
                        lblAnswer.Text = lblAnswer.Text + Button1.Text
                        If AO1 = False And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                            Button1.Location = BL1a
                            AO1 = True
                        ElseIf AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                            Button1.Location = BL2b
                            AO2 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                            Button1.Location = BL3c
                            AO3 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False Then
                            Button1.Location = BL4d
                            AO4 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False Then
                            Button1.Location = BL5e
                            AO5 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False Then
                            Button1.Location = BL6f
                            AO6 = True
                        End If
                    End If
                ' Same steps again, with all seven flags and slots for seven-letter rounds.
                Case 3

                    If AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                        If Button1.Location <> BL1 Then
                            AO1 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                        If Button1.Location <> BL1 Then
                            AO2 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                        If Button1.Location <> BL1 Then
                            AO3 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False And AO7 = False Then
                        If Button1.Location <> BL1 Then
                            AO4 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False And AO7 = False Then
                        If Button1.Location <> BL1 Then
                            AO5 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True And AO7 = False Then
                        If Button1.Location <> BL1 Then
                            AO6 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True And AO7 = True Then
                        If Button1.Location <> BL1 Then
                            AO7 = False
                        End If
                    End If

                    ' The tile goes home first, then TakeBackLetter closes the gap in both the
                    ' slots and the answer.
                    If Button1.Location <> BL1 Then
                        Button1.Location = BL1
                        lblAnswer.Text = TakeBackLetter(lblAnswer.Text)
                    Else
                        lblAnswer.Text = lblAnswer.Text + Button1.Text

                        If AO1 = False And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button1.Location = BL1a
                            AO1 = True
                        ElseIf AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button1.Location = BL2b
                            AO2 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button1.Location = BL3c
                            AO3 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button1.Location = BL4d
                            AO4 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False And AO7 = False Then
                            Button1.Location = BL5e
                            AO5 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False And AO7 = False Then
                            Button1.Location = BL6f
                            AO6 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True And AO7 = False Then
                            Button1.Location = BL7g
                            AO7 = True
                        End If
                    End If
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Tile 2: the same steps as Button1, with BL2 as its home point. Example at difficulty 1: tile
    ''' 2 and then tile 1 give tile 2 in slot 1 and tile 1 in slot 2. Clicking tile 2 again clears
    ''' AO2, sends tile 2 home, moves tile 1 into slot 1, and the answer keeps only tile 1's letter.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If NowPlaying = True And FirstRun = False Then
            Select Case Me.Difficulty
                Case 1
                    If AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False Then
                        If Button2.Location <> BL2 Then
                            AO1 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False Then
                        If Button2.Location <> BL2 Then
                            AO2 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False Then
                        If Button2.Location <> BL2 Then
                            AO3 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False Then
                        If Button2.Location <> BL2 Then
                            AO4 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True Then
                        If Button2.Location <> BL2 Then
                            AO5 = False
                        End If
                    End If

                    ' Returning a placed tile; which flag was cleared above depends only on how
                    ' many slots were full, not on which slot this tile held.
                    If Button2.Location <> BL2 Then
                        Button2.Location = BL2
                        lblAnswer.Text = TakeBackLetter(lblAnswer.Text)
                    Else
                        ' The letter is appended before the slot is chosen, so the answer text and
                        ' the slot order stay in step.
                        lblAnswer.Text = lblAnswer.Text + Button2.Text

                        If AO1 = False And AO2 = False And AO3 = False And AO4 = False And AO5 = False Then
                            Button2.Location = BL1a
                            AO1 = True
                        ElseIf AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False Then
                            Button2.Location = BL2b
                            AO2 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False Then
                            Button2.Location = BL3c
                            AO3 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False Then
                            Button2.Location = BL4d
                            AO4 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False Then
                            Button2.Location = BL5e
                            AO5 = True
                        End If
                    End If
                Case 2
                    If AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                        If Button2.Location <> BL2 Then
                            AO1 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                        If Button2.Location <> BL2 Then
                            AO2 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False Then
                        If Button2.Location <> BL2 Then
                            AO3 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False Then
                        If Button2.Location <> BL2 Then
                            AO4 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False Then
                        If Button2.Location <> BL2 Then
                            AO5 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True Then
                        If Button2.Location <> BL2 Then
                            AO6 = False
                        End If
                    End If
                    If Button2.Location <> BL2 Then
                        Button2.Location = BL2
                        lblAnswer.Text = TakeBackLetter(lblAnswer.Text)
                    Else
                        lblAnswer.Text = lblAnswer.Text + Button2.Text
                        If AO1 = False And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                            Button2.Location = BL1a
                            AO1 = True
                        ElseIf AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                            Button2.Location = BL2b
                            AO2 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                            Button2.Location = BL3c
                            AO3 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False Then
                            Button2.Location = BL4d
                            AO4 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False Then
                            Button2.Location = BL5e
                            AO5 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False Then
                            Button2.Location = BL6f
                            AO6 = True
                        End If
                    End If
                Case 3
                    If AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                        If Button2.Location <> BL2 Then
                            AO1 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                        If Button2.Location <> BL2 Then
                            AO2 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                        If Button2.Location <> BL2 Then
                            AO3 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False And AO7 = False Then
                        If Button2.Location <> BL2 Then
                            AO4 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False And AO7 = False Then
                        If Button2.Location <> BL2 Then
                            AO5 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True And AO7 = False Then
                        If Button2.Location <> BL2 Then
                            AO6 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True And AO7 = True Then
                        If Button2.Location <> BL2 Then
                            AO7 = False
                        End If
                    End If
                    If Button2.Location <> BL2 Then
                        Button2.Location = BL2
                        lblAnswer.Text = TakeBackLetter(lblAnswer.Text)
                    Else
                        lblAnswer.Text = lblAnswer.Text + Button2.Text

                        If AO1 = False And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button2.Location = BL1a
                            AO1 = True
                        ElseIf AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button2.Location = BL2b
                            AO2 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button2.Location = BL3c
                            AO3 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button2.Location = BL4d
                            AO4 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False And AO7 = False Then
                            Button2.Location = BL5e
                            AO5 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False And AO7 = False Then
                            Button2.Location = BL6f
                            AO6 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True And AO7 = False Then
                            Button2.Location = BL7g
                            AO7 = True
                        End If
                    End If
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Tile 3: the same steps as Button1, with BL3 as its home point.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If NowPlaying = True And FirstRun = False Then
            Select Case Me.Difficulty
                Case 1
                    If AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False Then
                        If Button3.Location <> BL3 Then
                            AO1 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False Then
                        If Button3.Location <> BL3 Then
                            AO2 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False Then
                        If Button3.Location <> BL3 Then
                            AO3 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False Then
                        If Button3.Location <> BL3 Then
                            AO4 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True Then
                        If Button3.Location <> BL3 Then
                            AO5 = False
                        End If
                    End If

                    ' A tile away from home is sent back and its letter removed; the tiles in
                    ' later slots move up by one.
                    If Button3.Location <> BL3 Then
                        Button3.Location = BL3
                        lblAnswer.Text = TakeBackLetter(lblAnswer.Text)
                    Else
                        lblAnswer.Text = lblAnswer.Text + Button3.Text

                        If AO1 = False And AO2 = False And AO3 = False And AO4 = False And AO5 = False Then
                            Button3.Location = BL1a
                            AO1 = True
                        ElseIf AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False Then
                            Button3.Location = BL2b
                            AO2 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False Then
                            Button3.Location = BL3c
                            AO3 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False Then
                            Button3.Location = BL4d
                            AO4 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False Then
                            Button3.Location = BL5e
                            AO5 = True
                        End If
                    End If
                Case 2
                    If AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                        If Button3.Location <> BL3 Then
                            AO1 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                        If Button3.Location <> BL3 Then
                            AO2 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False Then
                        If Button3.Location <> BL3 Then
                            AO3 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False Then
                        If Button3.Location <> BL3 Then
                            AO4 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False Then
                        If Button3.Location <> BL3 Then
                            AO5 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True Then
                        If Button3.Location <> BL3 Then
                            AO6 = False
                        End If
                    End If

                    If Button3.Location <> BL3 Then
                        Button3.Location = BL3
                        lblAnswer.Text = TakeBackLetter(lblAnswer.Text)
                    Else
                        lblAnswer.Text = lblAnswer.Text + Button3.Text

                        If AO1 = False And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                            Button3.Location = BL1a
                            AO1 = True
                        ElseIf AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                            Button3.Location = BL2b
                            AO2 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                            Button3.Location = BL3c
                            AO3 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False Then
                            Button3.Location = BL4d
                            AO4 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False Then
                            Button3.Location = BL5e
                            AO5 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False Then
                            Button3.Location = BL6f
                            AO6 = True

                        End If
                    End If
                Case 3
                    If AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                        If Button3.Location <> BL3 Then
                            AO1 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                        If Button3.Location <> BL3 Then
                            AO2 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                        If Button3.Location <> BL3 Then
                            AO3 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False And AO7 = False Then
                        If Button3.Location <> BL3 Then
                            AO4 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False And AO7 = False Then
                        If Button3.Location <> BL3 Then
                            AO5 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True And AO7 = False Then
                        If Button3.Location <> BL3 Then
                            AO6 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True And AO7 = True Then
                        If Button3.Location <> BL3 Then
                            AO7 = False
                        End If
                    End If

                    If Button3.Location <> BL3 Then
                        Button3.Location = BL3
                        lblAnswer.Text = TakeBackLetter(lblAnswer.Text)
                    Else
                        lblAnswer.Text = lblAnswer.Text + Button3.Text

                        If AO1 = False And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button3.Location = BL1a
                            AO1 = True
                        ElseIf AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button3.Location = BL2b
                            AO2 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button3.Location = BL3c
                            AO3 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button3.Location = BL4d
                            AO4 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False And AO7 = False Then
                            Button3.Location = BL5e
                            AO5 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False And AO7 = False Then
                            Button3.Location = BL6f
                            AO6 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True And AO7 = False Then
                            Button3.Location = BL7g
                            AO7 = True
                        End If
                    End If
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Tile 4: the same steps as Button1, with BL4 as its home point.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If NowPlaying = True And FirstRun = False Then
            Select Case Me.Difficulty
                Case 1
                    If AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False Then
                        If Button4.Location <> BL4 Then
                            AO1 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False Then
                        If Button4.Location <> BL4 Then
                            AO2 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False Then
                        If Button4.Location <> BL4 Then
                            AO3 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False Then
                        If Button4.Location <> BL4 Then
                            AO4 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True Then
                        If Button4.Location <> BL4 Then
                            AO5 = False
                        End If
                    End If

                    If Button4.Location <> BL4 Then
                        Button4.Location = BL4
                        lblAnswer.Text = TakeBackLetter(lblAnswer.Text)
                    Else
                        lblAnswer.Text = lblAnswer.Text + Button4.Text

                        If AO1 = False And AO2 = False And AO3 = False And AO4 = False And AO5 = False Then
                            Button4.Location = BL1a
                            AO1 = True
                        ElseIf AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False Then
                            Button4.Location = BL2b
                            AO2 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False Then
                            Button4.Location = BL3c
                            AO3 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False Then
                            Button4.Location = BL4d
                            AO4 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False Then
                            Button4.Location = BL5e
                            AO5 = True
                        End If
                    End If
                Case 2
                    If AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                        If Button4.Location <> BL4 Then
                            AO1 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                        If Button4.Location <> BL4 Then
                            AO2 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False Then
                        If Button4.Location <> BL4 Then
                            AO3 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False Then
                        If Button4.Location <> BL4 Then
                            AO4 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False Then
                        If Button4.Location <> BL4 Then
                            AO5 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True Then
                        If Button4.Location <> BL4 Then
                            AO6 = False
                        End If
                    End If

                    If Button4.Location <> BL4 Then
                        Button4.Location = BL4
                        lblAnswer.Text = TakeBackLetter(lblAnswer.Text)
                    Else
                        lblAnswer.Text = lblAnswer.Text + Button4.Text

                        If AO1 = False And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                            Button4.Location = BL1a
                            AO1 = True
                        ElseIf AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                            Button4.Location = BL2b
                            AO2 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                            Button4.Location = BL3c
                            AO3 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False Then
                            Button4.Location = BL4d
                            AO4 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False Then
                            Button4.Location = BL5e
                            AO5 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False Then
                            Button4.Location = BL6f
                            AO6 = True

                        End If
                    End If
                Case 3
                    If AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                        If Button4.Location <> BL4 Then
                            AO1 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                        If Button4.Location <> BL4 Then
                            AO2 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                        If Button4.Location <> BL4 Then
                            AO3 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False And AO7 = False Then
                        If Button4.Location <> BL4 Then
                            AO4 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False And AO7 = False Then
                        If Button4.Location <> BL4 Then
                            AO5 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True And AO7 = False Then
                        If Button4.Location <> BL4 Then
                            AO6 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True And AO7 = True Then
                        If Button4.Location <> BL4 Then
                            AO7 = False
                        End If
                    End If

                    If Button4.Location <> BL4 Then
                        Button4.Location = BL4
                        lblAnswer.Text = TakeBackLetter(lblAnswer.Text)
                    Else
                        lblAnswer.Text = lblAnswer.Text + Button4.Text

                        If AO1 = False And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button4.Location = BL1a
                            AO1 = True
                        ElseIf AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button4.Location = BL2b
                            AO2 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button4.Location = BL3c
                            AO3 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button4.Location = BL4d
                            AO4 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False And AO7 = False Then
                            Button4.Location = BL5e
                            AO5 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False And AO7 = False Then
                            Button4.Location = BL6f
                            AO6 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True And AO7 = False Then
                            Button4.Location = BL7g
                            AO7 = True
                        End If
                    End If
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Tile 5: the same steps as Button1, with BL5 as its home point. Five tiles are shown at every
    ''' difficulty, so this handler has all three cases.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If NowPlaying = True And FirstRun = False Then
            Select Case Me.Difficulty
                Case 1
                    If AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False Then
                        If Button5.Location <> BL5 Then
                            AO1 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False Then
                        If Button5.Location <> BL5 Then
                            AO2 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False Then
                        If Button5.Location <> BL5 Then
                            AO3 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False Then
                        If Button5.Location <> BL5 Then
                            AO4 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True Then
                        If Button5.Location <> BL5 Then
                            AO5 = False
                        End If
                    End If

                    If Button5.Location <> BL5 Then
                        Button5.Location = BL5
                        lblAnswer.Text = TakeBackLetter(lblAnswer.Text)
                    Else
                        lblAnswer.Text = lblAnswer.Text + Button5.Text

                        If AO1 = False And AO2 = False And AO3 = False And AO4 = False And AO5 = False Then
                            Button5.Location = BL1a
                            AO1 = True
                        ElseIf AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False Then
                            Button5.Location = BL2b
                            AO2 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False Then
                            Button5.Location = BL3c
                            AO3 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False Then
                            Button5.Location = BL4d
                            AO4 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False Then
                            Button5.Location = BL5e
                            AO5 = True
                        End If
                    End If
                Case 2
                    If AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                        If Button5.Location <> BL5 Then
                            AO1 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                        If Button5.Location <> BL5 Then
                            AO2 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False Then
                        If Button5.Location <> BL5 Then
                            AO3 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False Then
                        If Button5.Location <> BL5 Then
                            AO4 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False Then
                        If Button5.Location <> BL5 Then
                            AO5 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True Then
                        If Button5.Location <> BL5 Then
                            AO6 = False
                        End If
                    End If

                    If Button5.Location <> BL5 Then
                        Button5.Location = BL5
                        lblAnswer.Text = TakeBackLetter(lblAnswer.Text)
                    Else
                        lblAnswer.Text = lblAnswer.Text + Button5.Text

                        If AO1 = False And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                            Button5.Location = BL1a
                            AO1 = True
                        ElseIf AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                            Button5.Location = BL2b
                            AO2 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                            Button5.Location = BL3c
                            AO3 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False Then
                            Button5.Location = BL4d
                            AO4 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False Then
                            Button5.Location = BL5e
                            AO5 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False Then
                            Button5.Location = BL6f
                            AO6 = True
                        End If
                    End If
                Case 3
                    If AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                        If Button5.Location <> BL5 Then
                            AO1 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                        If Button5.Location <> BL5 Then
                            AO2 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                        If Button5.Location <> BL5 Then
                            AO3 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False And AO7 = False Then
                        If Button5.Location <> BL5 Then
                            AO4 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False And AO7 = False Then
                        If Button5.Location <> BL5 Then
                            AO5 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True And AO7 = False Then
                        If Button5.Location <> BL5 Then
                            AO6 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True And AO7 = True Then
                        If Button5.Location <> BL5 Then
                            AO7 = False
                        End If
                    End If

                    If Button5.Location <> BL5 Then
                        Button5.Location = BL5
                        lblAnswer.Text = TakeBackLetter(lblAnswer.Text)
                    Else
                        lblAnswer.Text = lblAnswer.Text + Button5.Text

                        If AO1 = False And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button5.Location = BL1a
                            AO1 = True
                        ElseIf AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button5.Location = BL2b
                            AO2 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button5.Location = BL3c
                            AO3 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button5.Location = BL4d
                            AO4 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False And AO7 = False Then
                            Button5.Location = BL5e
                            AO5 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False And AO7 = False Then
                            Button5.Location = BL6f
                            AO6 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True And AO7 = False Then
                            Button5.Location = BL7g
                            AO7 = True
                        End If
                    End If
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Tile 6 has no Case 1, because btnNewGame hides it at difficulty 1. It uses the same steps as
    ''' Button1, with BL6 as its home point.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If NowPlaying = True And FirstRun = False Then
            Select Case Me.Difficulty
                Case 2
                    If AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                        If Button6.Location <> BL6 Then
                            AO1 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                        If Button6.Location <> BL6 Then
                            AO2 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False Then
                        If Button6.Location <> BL6 Then
                            AO3 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False Then
                        If Button6.Location <> BL6 Then
                            AO4 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False Then
                        If Button6.Location <> BL6 Then
                            AO5 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True Then
                        If Button6.Location <> BL6 Then
                            AO6 = False
                        End If
                    End If

                    ' The tile must stand on BL6 before TakeBackLetter searches the slots.
                    If Button6.Location <> BL6 Then
                        Button6.Location = BL6
                        lblAnswer.Text = TakeBackLetter(lblAnswer.Text)
                    Else
                        lblAnswer.Text = lblAnswer.Text + Button6.Text

                        If AO1 = False And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                            Button6.Location = BL1a
                            AO1 = True
                        ElseIf AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                            Button6.Location = BL2b
                            AO2 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False Then
                            Button6.Location = BL3c
                            AO3 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False Then
                            Button6.Location = BL4d
                            AO4 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False Then
                            Button6.Location = BL5e
                            AO5 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False Then
                            Button6.Location = BL6f
                            AO6 = True
                        End If
                    End If
                Case 3
                    If AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                        If Button6.Location <> BL6 Then
                            AO1 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                        If Button6.Location <> BL6 Then
                            AO2 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                        If Button6.Location <> BL6 Then
                            AO3 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False And AO7 = False Then
                        If Button6.Location <> BL6 Then
                            AO4 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False And AO7 = False Then
                        If Button6.Location <> BL6 Then
                            AO5 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True And AO7 = False Then
                        If Button6.Location <> BL6 Then
                            AO6 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True And AO7 = True Then
                        If Button6.Location <> BL6 Then
                            AO7 = False
                        End If
                    End If

                    If Button6.Location <> BL6 Then
                        Button6.Location = BL6
                        lblAnswer.Text = TakeBackLetter(lblAnswer.Text)
                    Else
                        lblAnswer.Text = lblAnswer.Text + Button6.Text

                        If AO1 = False And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button6.Location = BL1a
                            AO1 = True
                        ElseIf AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button6.Location = BL2b
                            AO2 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button6.Location = BL3c
                            AO3 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button6.Location = BL4d
                            AO4 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False And AO7 = False Then
                            Button6.Location = BL5e
                            AO5 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False And AO7 = False Then
                            Button6.Location = BL6f
                            AO6 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True And AO7 = False Then
                            Button6.Location = BL7g
                            AO7 = True
                        End If
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Tile 7 is shown only at difficulty 3, so that is the only case here, with BL7 as its home
    ''' point.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If NowPlaying = True And FirstRun = False Then
            Select Case Me.Difficulty
                Case 3
                    If AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                        If Button7.Location <> BL7 Then
                            AO1 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                        If Button7.Location <> BL7 Then
                            AO2 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                        If Button7.Location <> BL7 Then
                            AO3 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False And AO7 = False Then
                        If Button7.Location <> BL7 Then
                            AO4 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False And AO7 = False Then
                        If Button7.Location <> BL7 Then
                            AO5 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True And AO7 = False Then
                        If Button7.Location <> BL7 Then
                            AO6 = False
                        End If
                    End If
                    If AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True And AO7 = True Then
                        If Button7.Location <> BL7 Then
                            AO7 = False
                        End If
                    End If

                    ' The tile goes home first, then TakeBackLetter closes the gap in the slots
                    ' and the answer.
                    If Button7.Location <> BL7 Then
                        Button7.Location = BL7
                        lblAnswer.Text = TakeBackLetter(lblAnswer.Text)
                        ' Leaving here has the same effect as falling through, because nothing
                        ' runs after End Select.
                        Exit Sub
                    Else
                        lblAnswer.Text = lblAnswer.Text + Button7.Text
                        If AO1 = False And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button7.Location = BL1a
                            AO1 = True
                        ElseIf AO1 = True And AO2 = False And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button7.Location = BL2b
                            AO2 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = False And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button7.Location = BL3c
                            AO3 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = False And AO5 = False And AO6 = False And AO7 = False Then
                            Button7.Location = BL4d
                            AO4 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = False And AO6 = False And AO7 = False Then
                            Button7.Location = BL5e
                            AO5 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = False And AO7 = False Then
                            Button7.Location = BL6f
                            AO6 = True
                        ElseIf AO1 = True And AO2 = True And AO3 = True And AO4 = True And AO5 = True And AO6 = True And AO7 = False Then
                            Button7.Location = BL7g
                            AO7 = True
                        End If
                    End If
            End Select
        End If
    End Sub


    ''' <summary>
    ''' Shows or hides lb1, which holds the chosen word followed by every word of the round.
    ''' </summary>
    Private Sub lblNotify_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblNotify.DoubleClick
        If lb1.Visible = False Then
            lb1.Visible = True
        Else
            lb1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' A new, non-modal options window opens on each click, so several can be open at once; the
    ''' Escape handler updates every one of them.
    ''' </summary>
    Private Sub lblOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOptions.Click
        Dim frmOptions As New frmOptions
        frmOptions.Show()
    End Sub

    ''' <summary>
    ''' Each tick takes one off GameTimerSec and shows what is left as m:ss. When the count reaches
    ''' zero the round ends and every word is revealed.
    ''' </summary>
    Private Sub timerGame_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerGame.Tick
        Dim iHour As Integer
        Dim iMin As Integer
        Dim iSec As Integer

        ' The count goes down before it is displayed, so a round started at 120 first shows 1:59.
        GameTimerSec = GameTimerSec - 1
        iSec = GameTimerSec

        'get hh:mm:ss
        iHour = iSec \ 3600
        ' Integer division splits the count. Example: 75 gives 0 hours, 1 minute and 15 seconds,
        ' shown as 1:15, and D2 pads the seconds as in 1:05. The hour part is worked out but not
        ' shown.
        iMin = (iSec - (iHour * 3600)) \ 60
        iSec = iSec - ((iHour * 3600) + (iMin * 60))

        'display m:ss
        lblTimeHolder.Text = String.Format("{0:D1}:{1:D2}", iMin, iSec)

        'When timer count downs to 0
        If GameTimerSec = 0 Then
            ' At zero the round ends. Proceed being enabled means the chosen word was found, so
            ' only a round ending without it reaches the high-score check.
            NowPlaying = False
            If btnProceed.Enabled = True Then
                lblNotify.Text = "You can proceed with the next round." & vbNewLine & "Please click the Proceed button to continue!."
            Else
                lblNotify.Text = "Game Over, Time is up!." & vbNewLine & "Please click the Start button to play again!."
                CheckForHighScore()
            End If
            ' Both outcomes reveal every word of the round, grouped by length.
            RedoList()
            ShowWords()
            NowPlaying = False
            ' Stopping the timer makes this zero case run only once per round.
            timerGame.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Flashes the notice black, white, black, white and black over five ticks, then hides it and
    ''' stops.
    ''' </summary>
    Private Sub timerNotice_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerNotice.Tick
        iTick = iTick + 1
        Select Case iTick
            Case 1
                lblNotice.ForeColor = Color.Black
            Case 2
                lblNotice.ForeColor = Color.White
            Case 3
                lblNotice.ForeColor = Color.Black
            Case 4
                lblNotice.ForeColor = Color.White
            Case 5
                lblNotice.ForeColor = Color.Black
        End Select

        ' iTick goes back to 0 so the next maximize replays the flash from the start.
        If iTick = 5 Then
            iTick = 0
            lblNotice.Visible = False
            timerNotice.Stop()
        End If
    End Sub

    ''' <summary>
    ''' Appends the five per-length lists to lstCorrectWords, so the reveal lists all 3-letter words
    ''' first and the 7-letter words last, each group in sorted order. It expects RedoList to have
    ''' filled the lists, and words of other lengths are never shown.
    ''' </summary>
    Private Sub ShowWords()
        Dim icount As Integer
        For icount = 0 To threeLetterWords.Count - 1
            lstCorrectWords.Items.Add(threeLetterWords.Item(icount))
        Next
        For icount = 0 To fourLetterWords.Count - 1
            lstCorrectWords.Items.Add(fourLetterWords.Item(icount))
        Next
        For icount = 0 To fiveLetterWords.Count - 1
            lstCorrectWords.Items.Add(fiveLetterWords.Item(icount))
        Next
        For icount = 0 To sixLetterWords.Count - 1
            lstCorrectWords.Items.Add(sixLetterWords.Item(icount))
        Next
        For icount = 0 To sevenLetterWords.Count - 1
            lstCorrectWords.Items.Add(sevenLetterWords.Item(icount))
        Next
    End Sub

    ''' <summary>
    ''' Clears the entered words, then copies each word of PossibleWords into the list for its
    ''' length, with one pass per length, and sorts each list with ArrayList's default comparer. It
    ''' appends without clearing the five lists, so it runs once per round, on whichever end path
    ''' comes first.
    ''' </summary>
    Private Sub RedoList()
        'To fill in list of words 
        lstCorrectWords.Items.Clear()

        'For three letter words
        Dim icount As Integer
        ' Example: PossibleWords holding TONE, NOT, STONE and TEN gives threeLetterWords NOT and
        ' TEN, fourLetterWords TONE and fiveLetterWords STONE.
        For icount = 0 To PossibleWords.Count - 1
            If PossibleWords.Item(icount).ToString.Length = 3 Then
                threeLetterWords.Add(PossibleWords.Item(icount))
            End If
        Next
        ' Each list is sorted once, after its pass, so the reveal reads alphabetically within each
        ' length.
        threeLetterWords.Sort()

        'For four letter words
        For icount = 0 To PossibleWords.Count - 1
            If PossibleWords.Item(icount).ToString.Length = 4 Then
                fourLetterWords.Add(PossibleWords.Item(icount))
            End If
        Next
        fourLetterWords.Sort()
        'For five letter words
        For icount = 0 To PossibleWords.Count - 1
            If PossibleWords.Item(icount).ToString.Length = 5 Then
                fiveLetterWords.Add(PossibleWords.Item(icount))
            End If
        Next
        fiveLetterWords.Sort()
        'For six letter words
        For icount = 0 To PossibleWords.Count - 1
            If PossibleWords.Item(icount).ToString.Length = 6 Then
                sixLetterWords.Add(PossibleWords.Item(icount))
            End If
        Next
        sixLetterWords.Sort()
        'For seven letter words
        For icount = 0 To PossibleWords.Count - 1
            If PossibleWords.Item(icount).ToString.Length = 7 Then
                sevenLetterWords.Add(PossibleWords.Item(icount))
            End If
        Next
        sevenLetterWords.Sort()
    End Sub
    ''' <summary>
    ''' Counts lb1's words by length into the counters and their labels. lb1 holds ChoosenWord at
    ''' index 0 and, if the dictionary also has it, a second copy among the round's words. That
    ''' second copy is removed and its length count lowered by one, so the chosen word is counted
    ''' once.
    ''' </summary>
    Private Sub GetWordLengths()
        Dim icnt As Integer
        'Count number of 3, 4, 5, 6, 7 letter words and display
        For icnt = 0 To lb1.Items.Count - 1
            ' Lengths outside 3 to 7 match no case and are not counted.
            Select Case lb1.Items(icnt).ToString.Length
                Case 3
                    threeLetters = threeLetters + 1
                    lblWordsWithThreeLetters.Text = "Words with 3 letters : " & threeLetters.ToString
                Case 4
                    fourLetters = fourLetters + 1
                    lblWordsWithFourLetters.Text = "Words with 4 letters : " & fourLetters.ToString
                Case 5
                    fiveLetters = fiveLetters + 1
                    lblWordsWithFiveLetters.Text = "Words with 5 letters : " & fiveLetters.ToString
                Case 6
                    sixLetters = sixLetters + 1
                    lblWordsWithSixLetters.Text = "Words with 6 letters : " & sixLetters.ToString
                Case 7
                    sevenLetters = sevenLetters + 1
                    lblWordsWithSevenLetters.Text = "Words with 7 letters : " & sevenLetters.ToString
            End Select
        Next
        'Remove the word to be guessed from the list to be shown
        For icnt = 0 To lb1.Items.Count - 1
            ' Only 5-, 6- and 7-letter entries can equal ChoosenWord, so only those lengths are
            ' checked.
            Select Case lb1.Items(icnt).ToString.Length
                Case 5
                    ' Index 0 is skipped because it is the copy NewGame put first.
                    If icnt <> 0 Then
                        If lb1.Items(icnt).ToString = ChoosenWord Then
                            ' Leaving right after RemoveAt is needed, because the For bound was
                            ' fixed before the loop and would run past the shrunken list. Example:
                            ' STONE at 0 with NOT and STONE at 1 and 2 takes the 5-letter count
                            ' from 2 to 1 and leaves STONE and NOT.
                            lb1.Items.RemoveAt(icnt)
                            fiveLetters = fiveLetters - 1
                            lblWordsWithFiveLetters.Text = "Words with 5 letters : " & fiveLetters.ToString
                            Exit Sub
                        End If
                    End If
                Case 6
                    If icnt <> 0 Then
                        If lb1.Items(icnt).ToString = ChoosenWord Then
                            lb1.Items.RemoveAt(icnt)
                            sixLetters = sixLetters - 1
                            lblWordsWithSixLetters.Text = "Words with 6 letters : " & sixLetters.ToString
                            Exit Sub
                        End If
                    End If
                Case 7
                    If icnt <> 0 Then
                        If lb1.Items(icnt).ToString = ChoosenWord Then
                            lb1.Items.RemoveAt(icnt)
                            sevenLetters = sevenLetters - 1
                            lblWordsWithSevenLetters.Text = "Words with 7 letters : " & sevenLetters.ToString
                            Exit Sub
                        End If
                    End If
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Zeroes the five length counters and their labels. It must run before GetWordLengths, which
    ''' only adds to them.
    ''' </summary>
    Private Sub ResetCounters()
        threeLetters = 0
        lblWordsWithThreeLetters.Text = "Words with 3 letters : " & threeLetters.ToString
        fourLetters = 0
        lblWordsWithFourLetters.Text = "Words with 4 letters : " & fourLetters.ToString
        fiveLetters = 0
        lblWordsWithFiveLetters.Text = "Words with 5 letters : " & fiveLetters.ToString
        sixLetters = 0
        lblWordsWithSixLetters.Text = "Words with 6 letters : " & sixLetters.ToString
        sevenLetters = 0
        lblWordsWithSevenLetters.Text = "Words with 7 letters : " & sevenLetters.ToString
    End Sub

    ''' <summary>
    ''' Deals ChoosenWord's letters onto the tiles in a random order. It draws a random order of the
    ''' positions 1 to n, where n = 4 + Difficulty, and gives tile k the letter at the k-th drawn
    ''' position.
    ''' </summary>
    Public Sub Twist()
        ' VB array bounds are inclusive, so the array has n + 1 entries and only the first n are
        ' used. A zero means no position has been drawn yet, which works because positions start
        ' at 1.
        Dim UnusedNum(Difficulty + 4) As Integer
        Dim Unique As Boolean

        Dim icount As Integer
        Dim iIndex As Integer
        Dim iChoose As Integer

        'Reset UnusedNum Array
        For icount = 0 To Difficulty + 4 - 1
            UnusedNum(icount) = 0
        Next

        'Generate unique random numbers
        Randomize()
        ' Each entry is drawn until it differs from all earlier draws, so the n entries end as a
        ' random order of 1 to n.
        For icount = 0 To Difficulty + 4 - 1
            Do
                ' Int(n * Rnd()) runs from 0 to n - 1, so iChoose runs from 1 to n. Example: n 5
                ' and Rnd 0.63 give 4.
                iChoose = CInt(Int((Difficulty + 4) * Rnd()) + 1)
                'Assume unique
                Unique = True
                For iIndex = 0 To Difficulty + 4 - 1
                    If iChoose = UnusedNum(iIndex) Then
                        Unique = False
                        Exit For
                    End If
                Next iIndex
                ' A repeated value is thrown away and drawn again; later entries may take several
                ' draws, since more of the values are already used.
                If Unique = True Then
                    UnusedNum(icount) = iChoose
                    Exit Do
                End If
            Loop
        Next

        'Assign random characters to billiard balls
        Button1.Text = Mid(ChoosenWord, UnusedNum(0), 1)
        Button2.Text = Mid(ChoosenWord, UnusedNum(1), 1)
        Button3.Text = Mid(ChoosenWord, UnusedNum(2), 1)
        Button4.Text = Mid(ChoosenWord, UnusedNum(3), 1)
        Button5.Text = Mid(ChoosenWord, UnusedNum(4), 1)
        ' Tiles 6 and 7 get letters only at the difficulties that show them; otherwise they keep
        ' their old text while hidden.
        If Difficulty = 2 Then
            Button6.Text = Mid(ChoosenWord, UnusedNum(5), 1)
        ElseIf Difficulty = 3 Then
            Button6.Text = Mid(ChoosenWord, UnusedNum(5), 1)
            Button7.Text = Mid(ChoosenWord, UnusedNum(6), 1)
        End If
    End Sub

    ''' <summary>
    ''' Puts every tile home, enables all tiles, empties the answer and clears every slot flag, so
    ''' the answer, flags and tile positions agree again. Each submission, Shuffle and NewGame
    ''' depend on this reset.
    ''' </summary>
    Public Sub Clear()
        lblAnswer.Text = ""
        Button1.Enabled = True
        Button2.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = True
        Button6.Enabled = True
        Button7.Enabled = True

        ' Hidden tiles are moved home too, so TakeBackLetter never finds them standing on a slot.
        Button1.Location = BL1
        Button2.Location = BL2
        Button3.Location = BL3
        Button4.Location = BL4
        Button5.Location = BL5
        Button6.Location = BL6
        Button7.Location = BL7

        ' All slots empty now match the empty answer, so the next tile clicked goes to slot 1.
        AO1 = False
        AO2 = False
        AO3 = False
        AO4 = False
        AO5 = False
        AO6 = False
        AO7 = False
    End Sub

    ''' <summary>
    ''' Called by a tile handler once a placed tile is back home and the highest slot's flag is
    ''' cleared. Takes out of the answer only the letter of the slot the tile left, and moves each
    ''' tile in a later slot one slot left, so the answer still reads in slot order and the highest
    ''' slot is the free one. Example: "S", "T", "O" in slots 1 to 3; "S" goes home, so "T" and "O"
    ''' move to slots 1 and 2 and the answer becomes "TO".
    ''' </summary>
    Private Function TakeBackLetter(ByVal sAnswer As String) As String
        ' Slot k and tile k sit at index k - 1, so a slot's index is also the index of its letter
        ' in the answer.
        Dim Slots() As Point = {BL1a, BL2b, BL3c, BL4d, BL5e, BL6f, BL7g}
        Dim Tiles() As Button = {Button1, Button2, Button3, Button4, Button5, Button6, Button7}
        Dim iFree As Integer = 0
        Dim iSlot As Integer

        ' The first slot that no tile stands on is the one the returned tile left.
        While Array.Exists(Tiles, Function(b) b.Location = Slots(iFree))
            iFree = iFree + 1
        End While
        ' A tile at home is in no slot and gets -1 from IndexOf, so it never moves; only tiles
        ' after the free slot move one slot to the left.
        For Each tile As Button In Tiles
            iSlot = Array.IndexOf(Slots, tile.Location)
            ' Example: slots 1 to 3 hold tiles A, B and C, and A goes home. iFree is 0, B moves
            ' from index 1 to 0 and C from 2 to 1.
            If iSlot > iFree Then
                tile.Location = Slots(iSlot - 1)
            End If
        Next
        ' String.Remove counts from 0, like iFree. Example: the answer ABC with the middle slot
        ' freed gives iFree 1 and returns AC.
        Return sAnswer.Remove(iFree, 1)
    End Function

    ''' <summary>
    ''' Reads the four dictionaries line by line into DicAll, Dic5L, Dic6L and Dic7L, moving the
    ''' progress bar as it goes. Only the first NewGame calls it, and the readers are closed only
    ''' after all four files have been read.
    ''' </summary>
    Public Sub Startup()
        Dim fnTemp As System.IO.StreamReader
        Dim sTemp As String
        Dim iCount As Integer
        Dim fnTemp2 As System.IO.StreamReader
        Dim fnTemp3 As System.IO.StreamReader
        Dim fnTemp4 As System.IO.StreamReader
        Dim finfo6 As System.IO.FileInfo
        Dim finfo7 As System.IO.FileInfo
        Dim finfo8 As System.IO.FileInfo
        Dim finfo9 As System.IO.FileInfo


        NowPlaying = False

        ' The files are looked up in a Dic folder under the program's startup folder. A missing
        ' file makes the open call throw before any list is filled, and FirstRun then stays True.
        fnTemp = My.Computer.FileSystem.OpenTextFileReader(Application.StartupPath & "\Dic\DicAll.txt")
        fnTemp2 = My.Computer.FileSystem.OpenTextFileReader(Application.StartupPath & "\Dic\Dic5L.txt")
        fnTemp3 = My.Computer.FileSystem.OpenTextFileReader(Application.StartupPath & "\Dic\Dic6L.txt")
        fnTemp4 = My.Computer.FileSystem.OpenTextFileReader(Application.StartupPath & "\Dic\Dic7L.txt")

        ' FileInfo lengths are in bytes, the same unit that the line loops add up.
        finfo9 = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Dic\DicAll.txt")
        finfo6 = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Dic\Dic5L.txt")
        finfo7 = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Dic\Dic6L.txt")
        finfo8 = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Dic\Dic7L.txt")
        ' The bar's maximum is the combined size of the four files, so reading all of them brings
        ' it to the end.
        iCount = CInt(finfo9.Length + finfo6.Length + finfo7.Length + finfo8.Length)
        ' Blocks style shows real progress against the maximum, not a moving marquee.
        PB_Loading.Style = ProgressBarStyle.Blocks

        PB_Loading.Minimum = 0
        PB_Loading.Maximum = iCount
        PB_Loading.Value = 0


        DicAll = New ArrayList
        sTemp = fnTemp.ReadLine
        While (sTemp IsNot Nothing)
            ' Each line advances the bar by its length plus 2 for a CR LF line end, so the bar
            ' tracks bytes read. Example: a 5-letter line advances it by 7. Bare LF ends or a last
            ' line with no end count more than the file holds, so the value stops at Maximum.
            PB_Loading.Value = Math.Min(PB_Loading.Maximum, PB_Loading.Value + sTemp.Length + 2)
            DicAll.Add(sTemp)
            sTemp = fnTemp.ReadLine
        End While

        Dic5L = New ArrayList
        sTemp = fnTemp2.ReadLine
        While (sTemp IsNot Nothing)
            PB_Loading.Value = Math.Min(PB_Loading.Maximum, PB_Loading.Value + sTemp.Length + 2)
            Dic5L.Add(sTemp)
            sTemp = fnTemp2.ReadLine
        End While


        Dic6L = New ArrayList
        sTemp = fnTemp3.ReadLine
        While (sTemp IsNot Nothing)
            PB_Loading.Value = Math.Min(PB_Loading.Maximum, PB_Loading.Value + sTemp.Length + 2)
            Dic6L.Add(sTemp)
            sTemp = fnTemp3.ReadLine
        End While


        Dic7L = New ArrayList
        sTemp = fnTemp4.ReadLine
        While (sTemp IsNot Nothing)
            PB_Loading.Value = Math.Min(PB_Loading.Maximum, PB_Loading.Value + sTemp.Length + 2)
            Dic7L.Add(sTemp)
            sTemp = fnTemp4.ReadLine
        End While

        fnTemp.Close()
        fnTemp2.Close()
        fnTemp3.Close()
        fnTemp4.Close()
        ' The clock stays off until NewGame has built the round.
        timerGame.Enabled = False
    End Sub
    ''' <summary>
    ''' Starts a round. It loads the dictionaries on the first call, resets the tiles and picks
    ''' ChoosenWord from the list for the difficulty. It then builds PossibleWords and lb1 from
    ''' every DicAll word those letters can spell, deals the letters, fills the counters and starts
    ''' the clock. Callers set GameTimer first.
    ''' </summary>
    Public Sub NewGame()

        Dim iCount As Integer
        Dim icount2 As Integer
        Dim strLeft As String
        Dim strTest As String
        Dim iCharPos As Integer
        Dim bCount As Boolean
        Dim RandNum As Integer
        Dim sTemp As String
        Dim iNum As Integer

        ' FirstRun is cleared only after Startup returns, so the play handlers stay locked until
        ' the lists exist.
        If FirstRun = True Then
            Startup()
            FirstRun = False
            scoreTotal = 0
            lblScoreHolder.Text = scoreTotal.ToString
        End If

        ' Proceed stays off until this round's chosen word is found. Clear sends every tile home
        ' and empties the answer before new letters are dealt.
        btnProceed.Enabled = False
        Clear()

        ' New lists each round, because RedoList only appends to them.
        threeLetterWords = New ArrayList
        fourLetterWords = New ArrayList
        fiveLetterWords = New ArrayList
        sixLetterWords = New ArrayList
        sevenLetterWords = New ArrayList

        threeLetterWords.Clear()
        fourLetterWords.Clear()
        fiveLetterWords.Clear()
        sixLetterWords.Clear()
        sevenLetterWords.Clear()

        ' Int(iNum * Rnd()) runs from 0 to iNum - 1, a valid index into the chosen list. Any
        ' difficulty other than 1 or 2 draws from the 7-letter list.
        Randomize()
        If Difficulty = 1 Then
            iNum = Dic5L.Count
            RandNum = CInt(Int(iNum * Rnd()))
            ChoosenWord = Dic5L.Item(RandNum).ToString
        ElseIf Difficulty = 2 Then
            iNum = Dic6L.Count
            RandNum = CInt(Int(iNum * Rnd()))
            ChoosenWord = Dic6L.Item(RandNum).ToString
        Else
            iNum = Dic7L.Count
            RandNum = CInt(Int(iNum * Rnd()))
            ChoosenWord = Dic7L.Item(RandNum).ToString
        End If


        ' The bar now counts dictionary words, one step for each word of DicAll tested below.
        iNum = DicAll.Count - 1
        PB_Loading.Value = 0
        PB_Loading.Minimum = 0
        PB_Loading.Maximum = iNum
        PB_Loading.Step = 1


        ' A fresh list each round, so a word from the last round is not accepted in this one.
        PossibleWords = New ArrayList
        lstCorrectWords.Items.Clear()
        lb1.Items.Clear()
        ' ChoosenWord goes first in lb1. totalWords and GetWordLengths both rely on it being at
        ' index 0.
        lb1.Items.Add(ChoosenWord)

        ' Every dictionary word is tested, so the time taken grows with the size of DicAll.
        For iCount = 0 To DicAll.Count - 1
            PB_Loading.PerformStep()
            sTemp = DicAll.Item(iCount).ToString
            bCount = True
            ' strLeft holds the chosen word's unused letters. Each letter of the candidate is
            ' looked up in it, ignoring case, and removed, so a letter can be used only as many
            ' times as the chosen word has it.
            strLeft = ChoosenWord
            For icount2 = 1 To sTemp.Length
                strTest = Mid(sTemp, icount2, 1)
                ' Example with STONE: TOES takes T, O, E and S, leaving N, and is kept; TOOT takes
                ' T and O, finds no second O and is dropped. A candidate with no letters runs no
                ' test and is kept.
                iCharPos = InStr(1, strLeft, strTest, CompareMethod.Text)
                If iCharPos = 0 Then
                    bCount = False
                    Exit For
                ElseIf iCharPos = 1 Then
                    ' Removal keeps the remaining letters in order: at position 1 the first letter
                    ' is cut off, otherwise the parts before and after iCharPos are joined. Mid
                    ' with a length past the end returns only what is there.
                    strLeft = Mid(strLeft, 2, strLeft.Length)
                Else
                    strLeft = Mid(strLeft, 1, iCharPos - 1) + Mid(strLeft, iCharPos + 1, strLeft.Length)
                End If
            Next

            ' A word that passed every letter goes both to PossibleWords, which btnEnter checks,
            ' and to lb1, which the counters are built from.
            If bCount = True Then
                PossibleWords.Add(sTemp)
                lb1.Items.Add(sTemp)
            End If

        Next

        ' Minus one for the ChoosenWord entry at index 0, so this equals PossibleWords.Count. It
        ' is taken before GetWordLengths removes the duplicate copy.
        totalWords = lb1.Items.Count - 1
        lblWordsToFind.Text = "Number of words to find ====>> " & totalWords.ToString

        ' The bar is reset, since it only showed the word test's progress.
        PB_Loading.Value = 0
        NowPlaying = True

        lblNotify.Text = "You should find the words that contain all the letters listed below"

        ' Twist needs ChoosenWord set and the tiles home, both done above. ResetCounters must run
        ' before GetWordLengths, which only adds.
        Twist()
        ResetCounters()
        GetWordLengths()

        ' The clock starts only after the round is fully built, so the first tick sees a complete
        ' round.
        GameTimerSec = GameTimer
        timerGame.Enabled = True
        lblScoreHolder.Text = scoreTotal.ToString

    End Sub

    ''' <summary>
    ''' Called only when the time runs out without the chosen word found. A total of 15000 or more
    ''' opens the score entry form, which is shown non-modally so the game form stays usable.
    ''' </summary>
    Private Sub CheckForHighScore()
        'Check for high scores
        If scoreTotal < 15000 Then
            ' Below the threshold nothing is shown and the round simply ends.
            Exit Sub
        End If

        'Obtain name and set new high score
        Dim frmApplyScores As New frmApplyScores
        ' A new entry form opens each time the threshold is reached.
        frmApplyScores.Show()

        Exit Sub

    End Sub
End Class
