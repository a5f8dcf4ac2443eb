Imports System.Reflection

Public Class StartTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    <Fact>
    Public Sub StartOpensTheDefaultGameWindow()
        Dim app As New Text_Twist.My.MyApplication()
        Dim appType As Type = GetType(Text_Twist.My.MyApplication)
        appType.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim main As Form = CType(appType.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app), Form)

        Assert.Same(GameWindow(), main)
        main.Show()
        Application.DoEvents()
        Assert.True(main.Visible)
        Assert.Equal("2:00", GameWindow().lblTimeHolder.Text)
        Assert.True(GameWindow().btnNewGame.Enabled)
        Assert.False(GameWindow().btnProceed.Enabled)
    End Sub

    <Fact>
    Public Sub AboutOpensAndOkClosesIt()
        GameWindow().Show()
        Dim about As Form = Nothing
        WhileModal(Sub() Raise(GameWindow().lblAbout, "OnClick"),
                   Sub(f)
                       about = f
                       Assert.IsType(Of Text_Twist.frmAbout)(f)
                       Assert.Contains("TextTwist", CType(f, Text_Twist.frmAbout).lblTitle.Text)
                       CType(f, Text_Twist.frmAbout).btnOK.PerformClick()
                   End Sub)
        Assert.False(about.Visible)
    End Sub

End Class
