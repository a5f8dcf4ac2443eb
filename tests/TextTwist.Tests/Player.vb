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

    ''' <summary>Raises a control's Click, as a mouse click on a Label does.</summary>
    Sub ClickOn(ByVal target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {EventArgs.Empty})
        Application.DoEvents()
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

    ''' <summary>Closes every default-instance window a test opened.</summary>
    Sub CloseAll()
        Text_Twist.My.MyProject.Forms.frmTextTwist = Nothing
        Text_Twist.My.MyProject.Forms.frmOptions = Nothing
    End Sub

End Module
