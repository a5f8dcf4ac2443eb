<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rbFiveLetterWords = New System.Windows.Forms.RadioButton()
        Me.rbUseSixLetterWords = New System.Windows.Forms.RadioButton()
        Me.rbUseSevenLetterWords = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblShowHighScores = New System.Windows.Forms.Label()
        Me.lblClose = New System.Windows.Forms.Label()
        Me.lblRemoveHighScores = New System.Windows.Forms.Label()
        Me.chkFullScreen = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Jing Jing", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(98, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(202, 37)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "OPTIONS"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rbFiveLetterWords
        '
        Me.rbFiveLetterWords.AutoSize = True
        Me.rbFiveLetterWords.BackColor = System.Drawing.Color.Transparent
        Me.rbFiveLetterWords.Checked = True
        Me.rbFiveLetterWords.Font = New System.Drawing.Font("Jing Jing", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbFiveLetterWords.Location = New System.Drawing.Point(20, 149)
        Me.rbFiveLetterWords.Name = "rbFiveLetterWords"
        Me.rbFiveLetterWords.Size = New System.Drawing.Size(366, 39)
        Me.rbFiveLetterWords.TabIndex = 1
        Me.rbFiveLetterWords.TabStop = True
        Me.rbFiveLetterWords.Text = "USE 5 LETTER WORDS?"
        Me.rbFiveLetterWords.UseVisualStyleBackColor = False
        '
        'rbUseSixLetterWords
        '
        Me.rbUseSixLetterWords.AutoSize = True
        Me.rbUseSixLetterWords.BackColor = System.Drawing.Color.Transparent
        Me.rbUseSixLetterWords.Font = New System.Drawing.Font("Jing Jing", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbUseSixLetterWords.Location = New System.Drawing.Point(20, 194)
        Me.rbUseSixLetterWords.Name = "rbUseSixLetterWords"
        Me.rbUseSixLetterWords.Size = New System.Drawing.Size(366, 39)
        Me.rbUseSixLetterWords.TabIndex = 2
        Me.rbUseSixLetterWords.Text = "USE 6 LETTER WORDS?"
        Me.rbUseSixLetterWords.UseVisualStyleBackColor = False
        '
        'rbUseSevenLetterWords
        '
        Me.rbUseSevenLetterWords.AutoSize = True
        Me.rbUseSevenLetterWords.BackColor = System.Drawing.Color.Transparent
        Me.rbUseSevenLetterWords.Font = New System.Drawing.Font("Jing Jing", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbUseSevenLetterWords.Location = New System.Drawing.Point(20, 239)
        Me.rbUseSevenLetterWords.Name = "rbUseSevenLetterWords"
        Me.rbUseSevenLetterWords.Size = New System.Drawing.Size(366, 39)
        Me.rbUseSevenLetterWords.TabIndex = 3
        Me.rbUseSevenLetterWords.Text = "USE 7 LETTER WORDS?"
        Me.rbUseSevenLetterWords.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Jing Jing", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(98, 109)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(202, 37)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Difficulty"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShowHighScores
        '
        Me.lblShowHighScores.BackColor = System.Drawing.Color.Transparent
        Me.lblShowHighScores.Font = New System.Drawing.Font("Jing Jing", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShowHighScores.Location = New System.Drawing.Point(31, 317)
        Me.lblShowHighScores.Name = "lblShowHighScores"
        Me.lblShowHighScores.Size = New System.Drawing.Size(336, 37)
        Me.lblShowHighScores.TabIndex = 5
        Me.lblShowHighScores.Text = "SHOW HIGH SCORES"
        Me.lblShowHighScores.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblClose
        '
        Me.lblClose.BackColor = System.Drawing.Color.Transparent
        Me.lblClose.Font = New System.Drawing.Font("Jing Jing", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClose.Location = New System.Drawing.Point(98, 511)
        Me.lblClose.Name = "lblClose"
        Me.lblClose.Size = New System.Drawing.Size(202, 37)
        Me.lblClose.TabIndex = 6
        Me.lblClose.Text = "CLOSE"
        Me.lblClose.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRemoveHighScores
        '
        Me.lblRemoveHighScores.BackColor = System.Drawing.Color.Transparent
        Me.lblRemoveHighScores.Font = New System.Drawing.Font("Jing Jing", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemoveHighScores.Location = New System.Drawing.Point(31, 354)
        Me.lblRemoveHighScores.Name = "lblRemoveHighScores"
        Me.lblRemoveHighScores.Size = New System.Drawing.Size(336, 85)
        Me.lblRemoveHighScores.TabIndex = 7
        Me.lblRemoveHighScores.Text = "REMOVE HIGH SCORES"
        Me.lblRemoveHighScores.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkFullScreen
        '
        Me.chkFullScreen.AutoSize = True
        Me.chkFullScreen.BackColor = System.Drawing.Color.Transparent
        Me.chkFullScreen.Font = New System.Drawing.Font("Jing Jing", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFullScreen.Location = New System.Drawing.Point(20, 442)
        Me.chkFullScreen.Name = "chkFullScreen"
        Me.chkFullScreen.Size = New System.Drawing.Size(321, 39)
        Me.chkFullScreen.TabIndex = 8
        Me.chkFullScreen.Text = "USE FULL SCREEN ?"
        Me.chkFullScreen.UseVisualStyleBackColor = False
        '
        'frmOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.TTBackground
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(406, 581)
        Me.Controls.Add(Me.chkFullScreen)
        Me.Controls.Add(Me.lblRemoveHighScores)
        Me.Controls.Add(Me.lblClose)
        Me.Controls.Add(Me.lblShowHighScores)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.rbUseSevenLetterWords)
        Me.Controls.Add(Me.rbUseSixLetterWords)
        Me.Controls.Add(Me.rbFiveLetterWords)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmOptions"
        Me.Text = "frmOptions"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rbFiveLetterWords As System.Windows.Forms.RadioButton
    Friend WithEvents rbUseSixLetterWords As System.Windows.Forms.RadioButton
    Friend WithEvents rbUseSevenLetterWords As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblShowHighScores As System.Windows.Forms.Label
    Friend WithEvents lblClose As System.Windows.Forms.Label
    Friend WithEvents lblRemoveHighScores As System.Windows.Forms.Label
    Friend WithEvents chkFullScreen As System.Windows.Forms.CheckBox

End Class
