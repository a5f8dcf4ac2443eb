Imports Text_Twist

''' <summary>
''' Options, full screen, game exit and dragging the borderless windows.
''' </summary>
Public Class WindowTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    <Fact>
    Public Sub OptionsSetTheTileCountOfTheNextStart()
        Dim game As frmTextTwist = GameWindow()
        game.Show()

        ' Picking seven-letter words and closing Options sets the game's Difficulty to 3.
        Dim options As frmOptions = Open(Of frmOptions)(game.lblOptions)
        options.rbUseSevenLetterWords.PerformClick()
        Raise(options.lblClose, "OnClick")
        Assert.True(options.IsDisposed)
        Assert.Equal(3, game.Difficulty)

        ' Reopening Options shows the choice kept, and closing it again leaves Difficulty at 3.
        options = Open(Of frmOptions)(game.lblOptions)
        Assert.True(options.rbUseSevenLetterWords.Checked)
        Raise(options.lblClose, "OnClick")
        Assert.Equal(3, game.Difficulty)

        ' The next Start deals seven tiles and a seven-letter chosen word.
        game.btnNewGame.PerformClick()
        Assert.Equal(7, Tiles().Length)
        Assert.Equal(7, PossibleWords()(0).Length)
    End Sub

    ''' <summary>
    ''' Mono's X11 driver never reports a shown window as maximized, so the game window stays
    ''' unshown here and the resize that maximizing brings is raised by hand.
    ''' </summary>
    <Fact>
    Public Sub FullScreenMaximizesTheGameWindowAndEscapeLeavesIt()
        ' The game window stays unshown in this test.
        Dim game As frmTextTwist = GameWindow()

        Dim options As frmOptions = Open(Of frmOptions)(game.lblOptions)
        Assert.False(options.chkFullScreen.Checked)
        options.chkFullScreen.Checked = True
        Raise(options.lblClose, "OnClick")
        ' Closing Options with full screen checked maximizes the game window.
        Assert.Equal(FormWindowState.Maximized, game.WindowState)
        Raise(game, "OnSizeChanged")
        ' The raised resize starts the notice timer, and five ticks stop it.
        Assert.True(game.timerNotice.Enabled)
        For tick As Integer = 1 To 5
            Raise(game.timerNotice, "OnTick")
        Next
        Assert.False(game.timerNotice.Enabled)

        ' Escape returns the maximized window to normal.
        Raise(game, "OnKeyDown", New KeyEventArgs(Keys.Escape))
        Assert.Equal(FormWindowState.Normal, game.WindowState)

        Open(Of frmOptions)(game.lblOptions).chkFullScreen.Checked = True
        ' Full screen is turned on again through a fresh Options window, closed as the latest one
        ' open.
        Raise(Application.OpenForms.OfType(Of frmOptions).Last().lblClose, "OnClick")
        options = Open(Of frmOptions)(game.lblOptions)
        ' The checkbox is checked again on the next opening, and unchecking it and closing returns
        ' the window to normal.
        Assert.True(options.chkFullScreen.Checked)
        options.chkFullScreen.Checked = False
        Raise(options.lblClose, "OnClick")
        Assert.Equal(FormWindowState.Normal, game.WindowState)
    End Sub

    <Fact>
    Public Sub GameExitClosesTheGameWindow()
        Dim game As frmTextTwist = GameWindow()
        game.Show()

        ' Exit disposes the game window and leaves no form open, no prompt included.
        Raise(game.lblExit, "OnClick")
        Assert.True(game.IsDisposed)
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub TheGameAndOptionsWindowsFollowADrag()
        Dim game As frmTextTwist = GameWindow()
        game.Show()
        Dim options As frmOptions = Open(Of frmOptions)(game.lblOptions)

        For Each window As Form In New Form() {game, options}
            Dim start As Point = window.Location
            ' A left-button press at (100, 50) and a move to (130, 70) shift the window by the
            ' same (30, 20).
            Raise(window, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 100, 50, 0))
            Raise(window, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 130, 70, 0))
            Assert.Equal(start + New Size(30, 20), window.Location)

            Raise(window, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 130, 70, 0))
            ' After the button is released, a move with no button pressed leaves the window where
            ' it is.
            Raise(window, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 10, 10, 0))
            Assert.Equal(start + New Size(30, 20), window.Location)
        Next
    End Sub

End Class
