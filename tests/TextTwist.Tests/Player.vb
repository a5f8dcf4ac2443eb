Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the game's windows as a player would, on the test's own thread.
''' </summary>
Module Player

    ''' <summary>The game window as the program's start makes it: the default instance.</summary>
    Function GameWindow() As Text_Twist.frmTextTwist
        Return Text_Twist.My.MyProject.Forms.frmTextTwist
    End Function

    ''' <summary>
    ''' Raises a protected event method such as OnClick, OnDoubleClick or a Timer's OnTick, as the
    ''' mouse or the clock would.
    ''' </summary>
    Sub Raise(ByVal target As Object, ByVal onEvent As String, Optional ByVal args As EventArgs = Nothing)
        target.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {If(args, EventArgs.Empty)})
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a label of the game window or Options and returns the window it opened.</summary>
    Function Open(Of T As Form)(ByVal label As Label) As T
        Raise(label, "OnClick")
        Return Application.OpenForms.OfType(Of T).Last()
    End Function

    ''' <summary>Shows the game window and clicks Start at the given difficulty.</summary>
    Function StartRound(Optional ByVal difficulty As Integer = 1) As Text_Twist.frmTextTwist
        Dim game As Text_Twist.frmTextTwist = GameWindow()
        game.Show()
        game.Difficulty = difficulty
        game.btnNewGame.PerformClick()
        Return game
    End Function

    ''' <summary>The tile buttons in play.</summary>
    Function Tiles() As Button()
        Dim game As Text_Twist.frmTextTwist = GameWindow()
        Return New Button() {game.Button1, game.Button2, game.Button3, game.Button4, game.Button5, game.Button6, game.Button7}.Where(Function(b) b.Visible).ToArray()
    End Function

    ''' <summary>Every possible word of the round: the chosen word first, then the rest.</summary>
    Function PossibleWords() As List(Of String)
        Return ItemsOf(GameWindow().lb1)
    End Function

    ''' <summary>The words a list box shows, in order.</summary>
    Function ItemsOf(ByVal list As ListBox) As List(Of String)
        Return list.Items.Cast(Of Object).Select(Function(o) o.ToString).ToList()
    End Function

    ''' <summary>Clicks, in order, a tile at home for each letter of the word.</summary>
    Sub Spell(ByVal word As String)
        Dim used As New List(Of Button)
        For Each letter As Char In word
            Dim tile As Button = Tiles().First(Function(b) b.Text = letter AndAlso Not used.Contains(b))
            used.Add(tile)
            tile.PerformClick()
        Next
    End Sub

    ''' <summary>Spells the word on the tiles and presses Enter.</summary>
    Sub Submit(ByVal word As String)
        Spell(word)
        GameWindow().btnEnter.PerformClick()
    End Sub

    ''' <summary>Fires the game clock until the round ends.</summary>
    Sub RunOutTheClock()
        Dim game As Text_Twist.frmTextTwist = GameWindow()
        While game.timerGame.Enabled
            Raise(game.timerGame, "OnTick")
        End While
    End Sub

    ''' <summary>Runs check once the next modal window opened by act is up, then returns.</summary>
    Sub WhileModal(ByVal act As Action, ByVal check As Action(Of Form))
        Dim timer As New Timer With {.Interval = 200}
        Dim shown As Form = Nothing
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.Modal Then shown = f
                                   Next
                                   If shown IsNot Nothing Then
                                       timer.Stop()
                                       check(shown)
                                   End If
                               End Sub
        timer.Start()
        act()
        timer.Dispose()
        Assert.NotNull(shown)
    End Sub

    ''' <summary>
    ''' Closes every window a test opened. Disposing skips the game window's exit prompt.
    ''' </summary>
    Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f IsNot GameWindow() Then f.Dispose()
        Next
        Text_Twist.My.MyProject.Forms.frmTextTwist = Nothing
        Text_Twist.My.MyProject.Forms.frmOptions = Nothing
    End Sub

End Module
