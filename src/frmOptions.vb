''' <summary>
''' Lets the player pick the game's word length and full-screen mode, and opens the two high-score
''' windows. On load it copies frmTextTwist's Difficulty and WindowState into the radio buttons and
''' the check box. The settings go back to frmTextTwist only when lblClose is clicked, which then
''' closes this form. The labels act as buttons through a shared hover-and-press colour pattern. The
''' borderless form is dragged by its client area: MouseDown sets isDragging and pointClicked,
''' MouseMove reads them, and MouseUp clears the flag.
''' </summary>
Public Class frmOptions
    Private Const CS_DROPSHADOW As Integer = &H20000

    ''' <summary>
    ''' True between a mouse press and release on the form's own surface; presses on child controls
    ''' do not set it.
    ''' </summary>
    Private isDragging As Boolean
    ''' <summary>
    ''' Where the press happened, in client coordinates, so the grabbed spot stays under the cursor
    ''' while dragging.
    ''' </summary>
    Private pointClicked As Point

    ''' <summary>
    ''' Passed to RoundMyCorners when the form loads.
    ''' </summary>
    Dim radius As Integer = 15

    Sub New()
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Applies the chosen options to frmTextTwist and then closes. Nothing else in this class
    ''' writes them back, so closing by other means leaves frmTextTwist unchanged.
    ''' </summary>
    Private Sub lblClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblClose.Click
        'Levels of Difficulty

        If rbFiveLetterWords.Checked Then
            frmTextTwist.Difficulty = 1
        ElseIf rbUseSixLetterWords.Checked Then
            frmTextTwist.Difficulty = 2

        Else
            frmTextTwist.Difficulty = 3

        End If

        If chkFullScreen.Checked = True Then
            frmTextTwist.WindowState = FormWindowState.Maximized
        Else
            frmTextTwist.WindowState = FormWindowState.Normal
        End If

        Me.Close()
    End Sub

    ''' <summary>
    ''' Pressed look is a black background behind the white text set by MouseEnter, and MouseUp
    ''' restores transparency. The other labels and the check box repeat this pattern.
    ''' </summary>
    Private Sub lblClose_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblClose.MouseDown
        lblClose.BackColor = Color.Black
    End Sub

    Private Sub lblClose_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblClose.MouseEnter
        lblClose.ForeColor = Color.White
    End Sub

    Private Sub lblClose_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblClose.MouseLeave
        lblClose.ForeColor = Color.Black
    End Sub

    Private Sub lblClose_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblClose.MouseUp
        lblClose.BackColor = Color.Transparent
    End Sub


    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The radio buttons show the game's current Difficulty, so closing without changing them
        ' keeps it.
        Select Case frmTextTwist.Difficulty
            Case 2
                rbUseSixLetterWords.Checked = True
            Case 3
                rbUseSevenLetterWords.Checked = True
            ' Any other Difficulty, such as 0, shows five letters, and clicking lblClose then
            ' stores 1.
            Case Else
                rbFiveLetterWords.Checked = True
        End Select

        If frmTextTwist.WindowState = FormWindowState.Maximized Then
            chkFullScreen.Checked = True
            ' Red marks full screen as on; the check box's hover handlers keep it red while it is
            ' checked.
            chkFullScreen.ForeColor = Color.Red
        Else
            chkFullScreen.Checked = False
            chkFullScreen.ForeColor = Color.Black
        End If

        RoundMyCorners(radius)

    End Sub

#Region "Show & Remove High Scores"


    Private Sub lblShowHighScores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblShowHighScores.Click

        ' A new window is created on every click and shown without blocking, so repeated clicks
        ' open several copies.
        Dim frmH As New frmHighScores
        frmH.Show()

    End Sub

    Private Sub lblShowHighScores_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblShowHighScores.MouseDown
        lblShowHighScores.BackColor = Color.Black
    End Sub

    Private Sub lblShowHighScores_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblShowHighScores.MouseEnter
        lblShowHighScores.ForeColor = Color.White
    End Sub

    Private Sub lblShowHighScores_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblShowHighScores.MouseLeave
        lblShowHighScores.ForeColor = Color.Black
    End Sub

    Private Sub lblShowHighScores_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblShowHighScores.MouseUp
        lblShowHighScores.BackColor = Color.Transparent
    End Sub

#End Region

#Region "5 6 & 7 letted words"

    ''' <summary>
    ''' CheckedChanged fires both on the button that gains the check and on the one that loses it,
    ''' so only the selected button stays white. The Checked assignment in Load also runs this
    ''' handler, which sets the starting colour.
    ''' </summary>
    Private Sub rbFiveLetterWords_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbFiveLetterWords.CheckedChanged
        If rbFiveLetterWords.Checked Then
            rbFiveLetterWords.ForeColor = Color.White
        Else
            rbFiveLetterWords.ForeColor = Color.Black
        End If
    End Sub

    Private Sub rbUseSixLetterWords_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbUseSixLetterWords.CheckedChanged
        If rbUseSixLetterWords.Checked Then
            rbUseSixLetterWords.ForeColor = Color.White
        Else
            rbUseSixLetterWords.ForeColor = Color.Black
        End If
    End Sub

    Private Sub rbUseSevenLetterWords_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbUseSevenLetterWords.CheckedChanged
        If rbUseSevenLetterWords.Checked Then
            rbUseSevenLetterWords.ForeColor = Color.White
        Else
            rbUseSevenLetterWords.ForeColor = Color.Black
        End If
    End Sub

#End Region

#Region "Remove High Scores"

    ''' <summary>
    ''' Opens frmApplyScores, again as a new non-blocking window on each click.
    ''' </summary>
    Private Sub lblRemoveHighScores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRemoveHighScores.Click
        Dim frmA As New frmApplyScores
        frmA.Show()
    End Sub

    Private Sub lblRemoveHighScores_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblRemoveHighScores.MouseDown
        lblRemoveHighScores.BackColor = Color.Black
    End Sub

    Private Sub lblRemoveHighScores_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRemoveHighScores.MouseEnter
        lblRemoveHighScores.ForeColor = Color.White
    End Sub

    Private Sub lblRemoveHighScores_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRemoveHighScores.MouseLeave
        lblRemoveHighScores.ForeColor = Color.Black
    End Sub

    Private Sub lblRemoveHighScores_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblRemoveHighScores.MouseUp
        lblRemoveHighScores.BackColor = Color.Transparent
    End Sub

#End Region

#Region "FullScreen"

    Private Sub chkFullScreen_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles chkFullScreen.MouseDown
        chkFullScreen.BackColor = Color.Black
    End Sub

    Private Sub chkFullScreen_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFullScreen.MouseEnter
        ' While checked, the text stays red even on hover so the on state stays visible;
        ' unchecked, it follows the labels' white-on-hover pattern.
        If chkFullScreen.Checked Then
            chkFullScreen.ForeColor = Color.Red
        Else
            chkFullScreen.ForeColor = Color.White
        End If

    End Sub

    Private Sub chkFullScreen_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFullScreen.MouseLeave
        If chkFullScreen.Checked Then
            chkFullScreen.ForeColor = Color.Red
        Else
            chkFullScreen.ForeColor = Color.Black
        End If
    End Sub

    Private Sub chkFullScreen_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles chkFullScreen.MouseUp
        chkFullScreen.BackColor = Color.Transparent
    End Sub

#End Region


#Region "Moving Form Without a Title Bar"


    Private Sub frmOptions_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If isDragging Then
            ' Converts the cursor to screen coordinates and subtracts the offset saved at
            ' MouseDown. For example, a press at (10, 5) with the cursor now at screen (300, 200)
            ' moves the form's top-left corner to (290, 195).
            Dim point As Point = PointToScreen(New Point(e.X, e.Y))
            point.Offset(-pointClicked.X, -pointClicked.Y)
            Me.Location = point
        End If
    End Sub

    Private Sub frmOptions_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' Ends the drag; without this, later mouse moves with no button held would keep moving the
        ' form.
        isDragging = False
    End Sub

    Private Sub frmOptions_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        isDragging = True
        pointClicked = New Point(e.X, e.Y)
    End Sub

#End Region

End Class
