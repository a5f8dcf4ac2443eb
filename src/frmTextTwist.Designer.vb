<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTextTwist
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTextTwist))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.pb7 = New System.Windows.Forms.PictureBox()
        Me.pb6 = New System.Windows.Forms.PictureBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.pb5 = New System.Windows.Forms.PictureBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.pb4 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.pb3 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.pb2 = New System.Windows.Forms.PictureBox()
        Me.pb1 = New System.Windows.Forms.PictureBox()
        Me.lblAnswer = New System.Windows.Forms.Label()
        Me.pnlOptions = New System.Windows.Forms.Panel()
        Me.PB_Loading = New System.Windows.Forms.ProgressBar()
        Me.lblTimeHolder = New System.Windows.Forms.Label()
        Me.lblScoreHolder = New System.Windows.Forms.Label()
        Me.lblAbout = New System.Windows.Forms.Label()
        Me.lblScore = New System.Windows.Forms.Label()
        Me.lblExit = New System.Windows.Forms.Label()
        Me.lblOptions = New System.Windows.Forms.Label()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnEnter = New System.Windows.Forms.Button()
        Me.btnShuffle = New System.Windows.Forms.Button()
        Me.lblNotify = New System.Windows.Forms.Label()
        Me.btnProceed = New System.Windows.Forms.Button()
        Me.lstCorrectWords = New System.Windows.Forms.ListBox()
        Me.lb1 = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnNewGame = New System.Windows.Forms.Button()
        Me.timerGame = New System.Windows.Forms.Timer(Me.components)
        Me.lblWordsToFind = New System.Windows.Forms.Label()
        Me.lblWordsWithThreeLetters = New System.Windows.Forms.Label()
        Me.lblWordsWithFourLetters = New System.Windows.Forms.Label()
        Me.lblWordsWithFiveLetters = New System.Windows.Forms.Label()
        Me.lblWordsWithSixLetters = New System.Windows.Forms.Label()
        Me.lblWordsWithSevenLetters = New System.Windows.Forms.Label()
        Me.btnPauseResume = New System.Windows.Forms.Button()
        Me.lblNotice = New System.Windows.Forms.Label()
        Me.timerNotice = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2.SuspendLayout()
        CType(Me.pb7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.Button7)
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Controls.Add(Me.pb7)
        Me.Panel2.Controls.Add(Me.pb6)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.pb5)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.pb4)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.pb3)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.pb2)
        Me.Panel2.Controls.Add(Me.pb1)
        Me.Panel2.Controls.Add(Me.lblAnswer)
        Me.Panel2.Location = New System.Drawing.Point(246, 289)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(765, 243)
        Me.Panel2.TabIndex = 2
        '
        'Button7
        '
        Me.Button7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Button7.BackColor = System.Drawing.Color.Blue
        Me.Button7.FlatAppearance.BorderSize = 2
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Lucida Console", 40.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(652, 150)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(81, 75)
        Me.Button7.TabIndex = 6
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Button6.BackColor = System.Drawing.Color.Blue
        Me.Button6.FlatAppearance.BorderSize = 2
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Lucida Console", 40.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(549, 150)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(81, 75)
        Me.Button6.TabIndex = 5
        Me.Button6.UseVisualStyleBackColor = False
        '
        'pb7
        '
        Me.pb7.Image = My.Resources.Resources.TT_Dot
        Me.pb7.Location = New System.Drawing.Point(658, 153)
        Me.pb7.Name = "pb7"
        Me.pb7.Size = New System.Drawing.Size(70, 70)
        Me.pb7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pb7.TabIndex = 14
        Me.pb7.TabStop = False
        '
        'pb6
        '
        Me.pb6.Image = My.Resources.Resources.TT_Dot
        Me.pb6.Location = New System.Drawing.Point(553, 153)
        Me.pb6.Name = "pb6"
        Me.pb6.Size = New System.Drawing.Size(70, 70)
        Me.pb6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pb6.TabIndex = 13
        Me.pb6.TabStop = False
        '
        'Button5
        '
        Me.Button5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Button5.BackColor = System.Drawing.Color.Blue
        Me.Button5.FlatAppearance.BorderSize = 2
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Lucida Console", 40.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(446, 150)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(81, 75)
        Me.Button5.TabIndex = 4
        Me.Button5.UseVisualStyleBackColor = False
        '
        'pb5
        '
        Me.pb5.Image = My.Resources.Resources.TT_Dot
        Me.pb5.Location = New System.Drawing.Point(455, 153)
        Me.pb5.Name = "pb5"
        Me.pb5.Size = New System.Drawing.Size(70, 70)
        Me.pb5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pb5.TabIndex = 12
        Me.pb5.TabStop = False
        '
        'Button4
        '
        Me.Button4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Button4.BackColor = System.Drawing.Color.Blue
        Me.Button4.FlatAppearance.BorderSize = 2
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Lucida Console", 40.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(342, 150)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(81, 75)
        Me.Button4.TabIndex = 3
        Me.Button4.UseVisualStyleBackColor = False
        '
        'pb4
        '
        Me.pb4.Image = My.Resources.Resources.TT_Dot
        Me.pb4.Location = New System.Drawing.Point(351, 153)
        Me.pb4.Name = "pb4"
        Me.pb4.Size = New System.Drawing.Size(70, 70)
        Me.pb4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pb4.TabIndex = 11
        Me.pb4.TabStop = False
        '
        'Button3
        '
        Me.Button3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Button3.BackColor = System.Drawing.Color.Blue
        Me.Button3.FlatAppearance.BorderSize = 2
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Lucida Console", 40.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(240, 150)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(81, 75)
        Me.Button3.TabIndex = 2
        Me.Button3.UseVisualStyleBackColor = False
        '
        'pb3
        '
        Me.pb3.Image = My.Resources.Resources.TT_Dot
        Me.pb3.Location = New System.Drawing.Point(246, 153)
        Me.pb3.Name = "pb3"
        Me.pb3.Size = New System.Drawing.Size(70, 70)
        Me.pb3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pb3.TabIndex = 10
        Me.pb3.TabStop = False
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Button2.BackColor = System.Drawing.Color.Blue
        Me.Button2.FlatAppearance.BorderSize = 2
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Lucida Console", 40.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(137, 150)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(81, 75)
        Me.Button2.TabIndex = 1
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Button1.BackColor = System.Drawing.Color.Blue
        Me.Button1.FlatAppearance.BorderSize = 2
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Lucida Console", 40.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(34, 150)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(81, 75)
        Me.Button1.TabIndex = 0
        Me.Button1.UseVisualStyleBackColor = False
        '
        'pb2
        '
        Me.pb2.Image = My.Resources.Resources.TT_Dot
        Me.pb2.Location = New System.Drawing.Point(145, 153)
        Me.pb2.Name = "pb2"
        Me.pb2.Size = New System.Drawing.Size(70, 70)
        Me.pb2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pb2.TabIndex = 9
        Me.pb2.TabStop = False
        '
        'pb1
        '
        Me.pb1.Image = My.Resources.Resources.TT_Dot
        Me.pb1.Location = New System.Drawing.Point(41, 153)
        Me.pb1.Name = "pb1"
        Me.pb1.Size = New System.Drawing.Size(70, 70)
        Me.pb1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pb1.TabIndex = 8
        Me.pb1.TabStop = False
        '
        'lblAnswer
        '
        Me.lblAnswer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnswer.Location = New System.Drawing.Point(189, 7)
        Me.lblAnswer.Name = "lblAnswer"
        Me.lblAnswer.Size = New System.Drawing.Size(401, 17)
        Me.lblAnswer.TabIndex = 7
        Me.lblAnswer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnswer.Visible = False
        '
        'pnlOptions
        '
        Me.pnlOptions.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOptions.BackColor = System.Drawing.Color.Transparent
        Me.pnlOptions.Controls.Add(Me.PB_Loading)
        Me.pnlOptions.Controls.Add(Me.lblTimeHolder)
        Me.pnlOptions.Controls.Add(Me.lblScoreHolder)
        Me.pnlOptions.Controls.Add(Me.lblAbout)
        Me.pnlOptions.Controls.Add(Me.lblScore)
        Me.pnlOptions.Controls.Add(Me.lblExit)
        Me.pnlOptions.Controls.Add(Me.lblOptions)
        Me.pnlOptions.Controls.Add(Me.lblTime)
        Me.pnlOptions.Location = New System.Drawing.Point(11, 649)
        Me.pnlOptions.Name = "pnlOptions"
        Me.pnlOptions.Size = New System.Drawing.Size(1002, 98)
        Me.pnlOptions.TabIndex = 3
        '
        'PB_Loading
        '
        Me.PB_Loading.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PB_Loading.Location = New System.Drawing.Point(391, 3)
        Me.PB_Loading.Name = "PB_Loading"
        Me.PB_Loading.Size = New System.Drawing.Size(267, 23)
        Me.PB_Loading.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.PB_Loading.TabIndex = 7
        '
        'lblTimeHolder
        '
        Me.lblTimeHolder.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeHolder.ForeColor = System.Drawing.Color.White
        Me.lblTimeHolder.Location = New System.Drawing.Point(145, 13)
        Me.lblTimeHolder.Name = "lblTimeHolder"
        Me.lblTimeHolder.Size = New System.Drawing.Size(183, 37)
        Me.lblTimeHolder.TabIndex = 6
        Me.lblTimeHolder.Text = "2:00"
        Me.lblTimeHolder.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblScoreHolder
        '
        Me.lblScoreHolder.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScoreHolder.ForeColor = System.Drawing.Color.White
        Me.lblScoreHolder.Location = New System.Drawing.Point(145, 50)
        Me.lblScoreHolder.Name = "lblScoreHolder"
        Me.lblScoreHolder.Size = New System.Drawing.Size(183, 37)
        Me.lblScoreHolder.TabIndex = 5
        Me.lblScoreHolder.Text = "0,000"
        Me.lblScoreHolder.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAbout
        '
        Me.lblAbout.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblAbout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAbout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAbout.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAbout.Location = New System.Drawing.Point(395, 50)
        Me.lblAbout.Name = "lblAbout"
        Me.lblAbout.Size = New System.Drawing.Size(192, 37)
        Me.lblAbout.TabIndex = 4
        Me.lblAbout.Text = "ABOUT..."
        Me.lblAbout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblScore
        '
        Me.lblScore.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScore.Location = New System.Drawing.Point(3, 50)
        Me.lblScore.Name = "lblScore"
        Me.lblScore.Size = New System.Drawing.Size(136, 37)
        Me.lblScore.TabIndex = 3
        Me.lblScore.Text = "SCORE"
        Me.lblScore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblExit
        '
        Me.lblExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblExit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblExit.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExit.Location = New System.Drawing.Point(760, 50)
        Me.lblExit.Name = "lblExit"
        Me.lblExit.Size = New System.Drawing.Size(192, 37)
        Me.lblExit.TabIndex = 2
        Me.lblExit.Text = "GAME EXIT"
        Me.lblExit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOptions
        '
        Me.lblOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOptions.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOptions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOptions.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOptions.Location = New System.Drawing.Point(760, 3)
        Me.lblOptions.Name = "lblOptions"
        Me.lblOptions.Size = New System.Drawing.Size(192, 37)
        Me.lblOptions.TabIndex = 1
        Me.lblOptions.Text = "OPTIONS"
        Me.lblOptions.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTime
        '
        Me.lblTime.Font = New System.Drawing.Font("Comic Sans MS", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.Location = New System.Drawing.Point(3, 13)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(109, 37)
        Me.lblTime.TabIndex = 0
        Me.lblTime.Text = "TIME"
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnClear
        '
        Me.btnClear.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnClear.BackColor = System.Drawing.Color.DarkRed
        Me.btnClear.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.btnClear.FlatAppearance.BorderSize = 2
        Me.btnClear.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnClear.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClear.Font = New System.Drawing.Font("Comic Sans MS", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Location = New System.Drawing.Point(280, 538)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(166, 50)
        Me.btnClear.TabIndex = 4
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = False
        '
        'btnEnter
        '
        Me.btnEnter.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnEnter.BackColor = System.Drawing.Color.DarkRed
        Me.btnEnter.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.btnEnter.FlatAppearance.BorderSize = 2
        Me.btnEnter.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnEnter.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEnter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEnter.Font = New System.Drawing.Font("Comic Sans MS", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnter.Location = New System.Drawing.Point(544, 538)
        Me.btnEnter.Name = "btnEnter"
        Me.btnEnter.Size = New System.Drawing.Size(166, 50)
        Me.btnEnter.TabIndex = 5
        Me.btnEnter.Text = "Enter"
        Me.btnEnter.UseVisualStyleBackColor = False
        '
        'btnShuffle
        '
        Me.btnShuffle.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnShuffle.BackColor = System.Drawing.Color.DarkRed
        Me.btnShuffle.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.btnShuffle.FlatAppearance.BorderSize = 2
        Me.btnShuffle.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnShuffle.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnShuffle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShuffle.Font = New System.Drawing.Font("Comic Sans MS", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShuffle.Location = New System.Drawing.Point(813, 538)
        Me.btnShuffle.Name = "btnShuffle"
        Me.btnShuffle.Size = New System.Drawing.Size(166, 50)
        Me.btnShuffle.TabIndex = 6
        Me.btnShuffle.Text = "Shuffle"
        Me.btnShuffle.UseVisualStyleBackColor = False
        '
        'lblNotify
        '
        Me.lblNotify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNotify.BackColor = System.Drawing.Color.Transparent
        Me.lblNotify.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotify.ForeColor = System.Drawing.Color.White
        Me.lblNotify.Location = New System.Drawing.Point(492, 170)
        Me.lblNotify.Name = "lblNotify"
        Me.lblNotify.Size = New System.Drawing.Size(521, 113)
        Me.lblNotify.TabIndex = 7
        Me.lblNotify.Text = "lblNotify"
        '
        'btnProceed
        '
        Me.btnProceed.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnProceed.BackColor = System.Drawing.Color.DarkRed
        Me.btnProceed.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.btnProceed.FlatAppearance.BorderSize = 2
        Me.btnProceed.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnProceed.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnProceed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProceed.Font = New System.Drawing.Font("Comic Sans MS", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProceed.Location = New System.Drawing.Point(813, 593)
        Me.btnProceed.Name = "btnProceed"
        Me.btnProceed.Size = New System.Drawing.Size(166, 50)
        Me.btnProceed.TabIndex = 8
        Me.btnProceed.Text = "Proceed"
        Me.btnProceed.UseVisualStyleBackColor = False
        '
        'lstCorrectWords
        '
        Me.lstCorrectWords.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lstCorrectWords.BackColor = System.Drawing.SystemColors.Window
        Me.lstCorrectWords.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstCorrectWords.Font = New System.Drawing.Font("Jing Jing", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstCorrectWords.FormattingEnabled = True
        Me.lstCorrectWords.ItemHeight = 35
        Me.lstCorrectWords.Location = New System.Drawing.Point(12, 34)
        Me.lstCorrectWords.Name = "lstCorrectWords"
        Me.lstCorrectWords.ScrollAlwaysVisible = True
        Me.lstCorrectWords.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.lstCorrectWords.Size = New System.Drawing.Size(224, 595)
        Me.lstCorrectWords.TabIndex = 9
        '
        'lb1
        '
        Me.lb1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lb1.BackColor = System.Drawing.SystemColors.Window
        Me.lb1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lb1.Font = New System.Drawing.Font("Jing Jing", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1.FormattingEnabled = True
        Me.lb1.ItemHeight = 21
        Me.lb1.Location = New System.Drawing.Point(249, 31)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(235, 252)
        Me.lb1.TabIndex = 10
        Me.lb1.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(38, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 20)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Correct Words List"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnNewGame
        '
        Me.btnNewGame.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnNewGame.BackColor = System.Drawing.Color.DarkRed
        Me.btnNewGame.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.btnNewGame.FlatAppearance.BorderSize = 2
        Me.btnNewGame.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnNewGame.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnNewGame.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNewGame.Font = New System.Drawing.Font("Comic Sans MS", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewGame.ForeColor = System.Drawing.Color.Red
        Me.btnNewGame.Location = New System.Drawing.Point(280, 593)
        Me.btnNewGame.Name = "btnNewGame"
        Me.btnNewGame.Size = New System.Drawing.Size(166, 50)
        Me.btnNewGame.TabIndex = 12
        Me.btnNewGame.Text = "Start"
        Me.btnNewGame.UseVisualStyleBackColor = False
        '
        'timerGame
        '
        Me.timerGame.Interval = 1000
        '
        'lblWordsToFind
        '
        Me.lblWordsToFind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWordsToFind.BackColor = System.Drawing.Color.Transparent
        Me.lblWordsToFind.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWordsToFind.ForeColor = System.Drawing.Color.White
        Me.lblWordsToFind.Location = New System.Drawing.Point(493, 9)
        Me.lblWordsToFind.Name = "lblWordsToFind"
        Me.lblWordsToFind.Size = New System.Drawing.Size(364, 20)
        Me.lblWordsToFind.TabIndex = 13
        Me.lblWordsToFind.Text = "Number of words to find =====>> "
        Me.lblWordsToFind.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblWordsWithThreeLetters
        '
        Me.lblWordsWithThreeLetters.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWordsWithThreeLetters.BackColor = System.Drawing.Color.Transparent
        Me.lblWordsWithThreeLetters.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWordsWithThreeLetters.ForeColor = System.Drawing.Color.White
        Me.lblWordsWithThreeLetters.Location = New System.Drawing.Point(493, 44)
        Me.lblWordsWithThreeLetters.Name = "lblWordsWithThreeLetters"
        Me.lblWordsWithThreeLetters.Size = New System.Drawing.Size(292, 20)
        Me.lblWordsWithThreeLetters.TabIndex = 14
        Me.lblWordsWithThreeLetters.Text = "Words with 3 Letters : "
        Me.lblWordsWithThreeLetters.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblWordsWithFourLetters
        '
        Me.lblWordsWithFourLetters.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWordsWithFourLetters.BackColor = System.Drawing.Color.Transparent
        Me.lblWordsWithFourLetters.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWordsWithFourLetters.ForeColor = System.Drawing.Color.White
        Me.lblWordsWithFourLetters.Location = New System.Drawing.Point(493, 64)
        Me.lblWordsWithFourLetters.Name = "lblWordsWithFourLetters"
        Me.lblWordsWithFourLetters.Size = New System.Drawing.Size(292, 20)
        Me.lblWordsWithFourLetters.TabIndex = 15
        Me.lblWordsWithFourLetters.Text = "Words with 4 Letters : "
        Me.lblWordsWithFourLetters.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblWordsWithFiveLetters
        '
        Me.lblWordsWithFiveLetters.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWordsWithFiveLetters.BackColor = System.Drawing.Color.Transparent
        Me.lblWordsWithFiveLetters.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWordsWithFiveLetters.ForeColor = System.Drawing.Color.White
        Me.lblWordsWithFiveLetters.Location = New System.Drawing.Point(493, 84)
        Me.lblWordsWithFiveLetters.Name = "lblWordsWithFiveLetters"
        Me.lblWordsWithFiveLetters.Size = New System.Drawing.Size(292, 20)
        Me.lblWordsWithFiveLetters.TabIndex = 16
        Me.lblWordsWithFiveLetters.Text = "Words with 5 Letters : "
        Me.lblWordsWithFiveLetters.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblWordsWithSixLetters
        '
        Me.lblWordsWithSixLetters.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWordsWithSixLetters.BackColor = System.Drawing.Color.Transparent
        Me.lblWordsWithSixLetters.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWordsWithSixLetters.ForeColor = System.Drawing.Color.White
        Me.lblWordsWithSixLetters.Location = New System.Drawing.Point(493, 104)
        Me.lblWordsWithSixLetters.Name = "lblWordsWithSixLetters"
        Me.lblWordsWithSixLetters.Size = New System.Drawing.Size(292, 20)
        Me.lblWordsWithSixLetters.TabIndex = 17
        Me.lblWordsWithSixLetters.Text = "Words with 6 Letters : "
        Me.lblWordsWithSixLetters.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblWordsWithSevenLetters
        '
        Me.lblWordsWithSevenLetters.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWordsWithSevenLetters.BackColor = System.Drawing.Color.Transparent
        Me.lblWordsWithSevenLetters.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWordsWithSevenLetters.ForeColor = System.Drawing.Color.White
        Me.lblWordsWithSevenLetters.Location = New System.Drawing.Point(493, 124)
        Me.lblWordsWithSevenLetters.Name = "lblWordsWithSevenLetters"
        Me.lblWordsWithSevenLetters.Size = New System.Drawing.Size(292, 20)
        Me.lblWordsWithSevenLetters.TabIndex = 18
        Me.lblWordsWithSevenLetters.Text = "Words with 7 Letters : "
        Me.lblWordsWithSevenLetters.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPauseResume
        '
        Me.btnPauseResume.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnPauseResume.BackColor = System.Drawing.Color.DarkRed
        Me.btnPauseResume.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.btnPauseResume.FlatAppearance.BorderSize = 2
        Me.btnPauseResume.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnPauseResume.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnPauseResume.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPauseResume.Font = New System.Drawing.Font("Comic Sans MS", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPauseResume.ForeColor = System.Drawing.Color.Red
        Me.btnPauseResume.Location = New System.Drawing.Point(544, 593)
        Me.btnPauseResume.Name = "btnPauseResume"
        Me.btnPauseResume.Size = New System.Drawing.Size(166, 50)
        Me.btnPauseResume.TabIndex = 19
        Me.btnPauseResume.Text = "Pause"
        Me.btnPauseResume.UseVisualStyleBackColor = False
        '
        'lblNotice
        '
        Me.lblNotice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNotice.BackColor = System.Drawing.Color.Transparent
        Me.lblNotice.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotice.ForeColor = System.Drawing.Color.Black
        Me.lblNotice.Location = New System.Drawing.Point(241, 229)
        Me.lblNotice.Name = "lblNotice"
        Me.lblNotice.Size = New System.Drawing.Size(357, 57)
        Me.lblNotice.TabIndex = 20
        Me.lblNotice.Text = "To Exit Fullscreen, Please press the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escape Key...esc on your keyboard."
        Me.lblNotice.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblNotice.Visible = False
        '
        'timerNotice
        '
        Me.timerNotice.Interval = 1000
        '
        'frmTextTwist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.darkGreenFelt
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.lblNotice)
        Me.Controls.Add(Me.btnPauseResume)
        Me.Controls.Add(Me.lblWordsWithSevenLetters)
        Me.Controls.Add(Me.lblWordsWithSixLetters)
        Me.Controls.Add(Me.lblWordsWithFiveLetters)
        Me.Controls.Add(Me.lblWordsWithFourLetters)
        Me.Controls.Add(Me.lblWordsWithThreeLetters)
        Me.Controls.Add(Me.lblWordsToFind)
        Me.Controls.Add(Me.btnNewGame)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lb1)
        Me.Controls.Add(Me.lstCorrectWords)
        Me.Controls.Add(Me.btnProceed)
        Me.Controls.Add(Me.lblNotify)
        Me.Controls.Add(Me.btnShuffle)
        Me.Controls.Add(Me.btnEnter)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.pnlOptions)
        Me.Controls.Add(Me.Panel2)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmTextTwist"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Text Twist"
        Me.Panel2.ResumeLayout(False)
        CType(Me.pb7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOptions.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents pnlOptions As System.Windows.Forms.Panel
    Friend WithEvents lblAbout As System.Windows.Forms.Label
    Friend WithEvents lblScore As System.Windows.Forms.Label
    Friend WithEvents lblExit As System.Windows.Forms.Label
    Friend WithEvents lblOptions As System.Windows.Forms.Label
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnEnter As System.Windows.Forms.Button
    Friend WithEvents btnShuffle As System.Windows.Forms.Button
    Friend WithEvents lblNotify As System.Windows.Forms.Label
    Friend WithEvents btnProceed As System.Windows.Forms.Button
    Friend WithEvents lstCorrectWords As System.Windows.Forms.ListBox
    Friend WithEvents lb1 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblTimeHolder As System.Windows.Forms.Label
    Friend WithEvents lblScoreHolder As System.Windows.Forms.Label
    Friend WithEvents PB_Loading As System.Windows.Forms.ProgressBar
    Friend WithEvents btnNewGame As System.Windows.Forms.Button
    Friend WithEvents timerGame As System.Windows.Forms.Timer
    Friend WithEvents lblWordsToFind As System.Windows.Forms.Label
    Friend WithEvents lblWordsWithThreeLetters As System.Windows.Forms.Label
    Friend WithEvents lblWordsWithFourLetters As System.Windows.Forms.Label
    Friend WithEvents lblWordsWithFiveLetters As System.Windows.Forms.Label
    Friend WithEvents lblWordsWithSixLetters As System.Windows.Forms.Label
    Friend WithEvents lblWordsWithSevenLetters As System.Windows.Forms.Label
    Friend WithEvents btnPauseResume As System.Windows.Forms.Button
    Friend WithEvents lblAnswer As System.Windows.Forms.Label
    Friend WithEvents lblNotice As System.Windows.Forms.Label
    Friend WithEvents timerNotice As System.Windows.Forms.Timer
    Friend WithEvents pb1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb7 As System.Windows.Forms.PictureBox
    Friend WithEvents pb6 As System.Windows.Forms.PictureBox
    Friend WithEvents pb5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb2 As System.Windows.Forms.PictureBox


End Class
