Imports System.IO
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
        ' The protected OnCreateMainForm and MainForm are reached by reflection, so startup picks
        ' its main form without running a message loop.
        appType.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim main As Form = CType(appType.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app), Form)

        ' The main form must be the same default instance GameWindow returns, so the other tests
        ' drive the window the program starts with.
        Assert.Same(GameWindow(), main)
        main.Show()
        Application.DoEvents()
        Assert.True(main.Visible)
        Assert.Equal("2:00", GameWindow().lblTimeHolder.Text)
        Assert.True(GameWindow().btnNewGame.Enabled)
        Assert.False(GameWindow().btnProceed.Enabled)
    End Sub

    ''' <summary>Dictionaries saved with bare line feeds and no line end after the last word.</summary>
    <Fact>
    Public Sub TheFirstStartLoadsDictionariesWithUnixLineEnds()
        Dim files As String() = Directory.GetFiles(Path.Combine(Application.StartupPath, "Dic"))
        ' Original bytes are kept so each file can be restored exactly.
        Dim saved As List(Of Byte()) = files.Select(Function(f) File.ReadAllBytes(f)).ToList()
        Try
            For Each f As String In files
                ' Each dictionary is rewritten with bare line feeds and no line end after the last
                ' word.
                File.WriteAllText(f, String.Join(vbLf, File.ReadAllLines(f)))
            Next
            StartRound()
            Assert.Equal(5, PossibleWords()(0).Length)
            Assert.Equal(5, Tiles().Length)
        Finally
            ' Windows close first, then every file gets its saved bytes back even when an
            ' assertion fails.
            CloseAll()
            For i As Integer = 0 To files.Length - 1
                File.Delete(files(i))
                File.WriteAllBytes(files(i), saved(i))
            Next
        End Try
    End Sub

    <Fact>
    Public Sub AboutOpensAndOkClosesIt()
        GameWindow().Show()
        Dim about As Form = Nothing
        ' The click opens About modally and does not return until it closes, so the check runs
        ' from WhileModal's timer, and OK must close the window.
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
