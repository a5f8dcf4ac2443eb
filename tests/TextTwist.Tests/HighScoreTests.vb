Imports System.IO
Imports Text_Twist

''' <summary>
''' The high-score entry and table windows, reached from Options as a player reaches them.
''' </summary>
Public Class HighScoreTests
    Implements IDisposable

    ''' <summary>
    ''' The scores file the entry window writes and the table window reads, in the test executable's
    ''' own directory.
    ''' </summary>
    Private ReadOnly scores As String = Path.Combine(Application.StartupPath, "Highscores.txt")

    Public Sub New()
        ' xunit builds a new instance for each test, so every test starts with no scores file and
        ' sees no earlier test's rows.
        File.Delete(scores)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Windows are closed before the file is deleted, so no test leaves rows behind for the
        ' next.
        CloseAll()
        File.Delete(scores)
    End Sub

    Private Shared Function OpenOptions() As frmOptions
        GameWindow().Show()
        ' Options is opened from the shown game window's label, as a player opens it.
        Return Open(Of frmOptions)(GameWindow().lblOptions)
    End Function

    Private Shared Function Rows(ByVal table As frmHighScores) As List(Of String)
        ' Each grid row is joined into its cell values separated by commas, the same shape as a
        ' line of the scores file, so rows compare directly with file lines.
        Return table.dgv.Rows.Cast(Of DataGridViewRow).
            Select(Function(r) String.Join(",", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))).ToList()
    End Function

    <Fact>
    Public Sub ANameEnteredIsWhatTheTableShows()
        Dim options As frmOptions = OpenOptions()
        ' The entry window shows the game's running total, so the total is set before the window
        ' opens; the label named lblRemoveHighScores is what opens the entry window.
        GameWindow().scoreTotal = 15250
        Dim entry As frmApplyScores = Open(Of frmApplyScores)(options.lblRemoveHighScores)
        ' OK stays disabled until a name is typed.
        Assert.False(entry.OKButton.Enabled)

        entry.txtName.Text = "Ann"
        Assert.True(entry.OKButton.Enabled)
        Assert.Equal("15250", entry.txtScore.Text)
        Assert.Equal(CStr(Date.Today), entry.txtDate.Text)
        entry.OKButton.PerformClick()
        Assert.True(entry.IsDisposed)
        ' One saved entry is one line: the name, the score and the date as CStr(Date.Today) prints
        ' it.
        Assert.Equal({"Ann,15250," & CStr(Date.Today)}, File.ReadAllLines(scores))

        Dim table As frmHighScores = Open(Of frmHighScores)(options.lblShowHighScores)
        Assert.Equal({"Ann,15250," & CStr(Date.Today)}, Rows(table))
        table.btnOK.PerformClick()
        Assert.True(table.IsDisposed)
    End Sub

    <Fact>
    Public Sub TheTableHasARowPerLineAndNoneWithoutAFile()
        Dim options As frmOptions = OpenOptions()
        ' With no scores file the table still opens, with no rows.
        Assert.Empty(Rows(Open(Of frmHighScores)(options.lblShowHighScores)))

        File.WriteAllLines(scores, {"Ann,15250,1/2/2026", "Bob,16000,3/4/2026"})
        Assert.Equal({"Ann,15250,1/2/2026", "Bob,16000,3/4/2026"}, Rows(Open(Of frmHighScores)(options.lblShowHighScores)))
    End Sub

    <Fact>
    Public Sub CancelWritesNothingAndClearLeavesAnEmptyFile()
        Dim options As frmOptions = OpenOptions()
        Dim entry As frmApplyScores = Open(Of frmApplyScores)(options.lblRemoveHighScores)
        entry.txtName.Text = "Ann"
        entry.btnCancel.PerformClick()
        Assert.True(entry.IsDisposed)
        ' Cancel closes the entry window without creating the file.
        Assert.False(File.Exists(scores))

        File.WriteAllLines(scores, {"Ann,15250,1/2/2026"})
        Open(Of frmApplyScores)(options.lblRemoveHighScores).btnClearHighScores.PerformClick()
        ' Clear empties the file but keeps it, so it is still there with length zero.
        Assert.Equal(0, New FileInfo(scores).Length)
    End Sub

End Class
