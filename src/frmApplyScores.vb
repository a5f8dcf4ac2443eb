Imports System.IO
Public Class frmApplyScores

    ''' <summary>
    ''' Must match the path in frmHighScores, which reads this file.
    ''' </summary>
    Dim path As String = Application.StartupPath & "\Highscores.txt"
    Dim radius As Integer = 15

    Private Sub frmApplyScores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Insures forms smooth edges.
        RoundMyCorners(radius)
        OKButton.Enabled = False
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click


        Dim sw As StreamWriter

        ' Append mode creates a missing file and keeps earlier scores.
        sw = My.Computer.FileSystem.OpenTextFileWriter(path, True)
        ' Record format name,score,date is the field order frmHighScores reads; a comma in the
        ' name would add a field, so it is left out.
        sw.WriteLine(txtName.Text.Replace(",", "") & "," & txtScore.Text & "," & txtDate.Text)
        sw.Close()
        ' Resets textboxes to empty strings.
        txtName.Text = String.Empty
        txtScore.Text = String.Empty
        txtDate.Text = String.Empty

        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Resets textboxes to empty strings.
        txtName.Text = String.Empty
        txtScore.Text = String.Empty
        txtDate.Text = String.Empty

        Me.Close()

    End Sub

    Private Sub btnClearHighScores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearHighScores.Click

        ' Delete file and create a new blank one.
        System.IO.File.Delete(path)
        ' Close releases the handle Create opens, so later writes and reads can open the file.
        System.IO.File.Create(path).Close()

    End Sub

    ''' <summary>
    ''' Each name edit refills score and date, and unlocks OK while the name is not empty.
    ''' </summary>
    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged


        ' Enabling OK button after user has typed in a name.

        OKButton.Enabled = txtName.Text <> ""

        ' Puts score into score textbox.
        txtScore.Text = frmTextTwist.scoreTotal.ToString

        ' Inserts Date.
        txtDate.Text = Date.Today
    End Sub

End Class
