Partial Class frmQuestion
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQuestion))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdPreviousUnanswered = New System.Windows.Forms.Button
        Me.cmdMovePrevious = New System.Windows.Forms.Button
        Me.cmdMoveNext = New System.Windows.Forms.Button
        Me.cmdMoveNextUnanswered = New System.Windows.Forms.Button
        Me.cmdMoveNextWrong = New System.Windows.Forms.Button
        Me.cmdMoveFirst = New System.Windows.Forms.Button
        Me.cmdMoveLast = New System.Windows.Forms.Button
        Me.cmdHint = New System.Windows.Forms.Button
        Me.cmdJumpTo = New System.Windows.Forms.Button
        Me.cmdSoundBite = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblQuestionNumber = New System.Windows.Forms.Label
        Me.lblTime = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cmdSolution = New System.Windows.Forms.Button
        Me.grpInfo = New System.Windows.Forms.GroupBox
        Me.lblBlocker = New System.Windows.Forms.Label
        Me.cmdContinue = New System.Windows.Forms.Button
        Me.pnlBlocker = New System.Windows.Forms.Panel
        Me.grpGoto = New System.Windows.Forms.GroupBox
        Me.cmdGotoClientSit = New System.Windows.Forms.Button
        Me.cmdGotoSolution = New System.Windows.Forms.Button
        Me.cmdGotoYourAnswer = New System.Windows.Forms.Button
        Me.cmdGotoMarkingKey = New System.Windows.Forms.Button
        Me.Panel1 = New JalleLix.Net.clsNonAutoScrollPanel
        Me.chkCriteria10 = New System.Windows.Forms.CheckBox
        Me.chkCriteria09 = New System.Windows.Forms.CheckBox
        Me.chkCriteria08 = New System.Windows.Forms.CheckBox
        Me.chkCriteria07 = New System.Windows.Forms.CheckBox
        Me.chkCriteria06 = New System.Windows.Forms.CheckBox
        Me.chkCriteria05 = New System.Windows.Forms.CheckBox
        Me.chkCriteria04 = New System.Windows.Forms.CheckBox
        Me.chkCriteria03 = New System.Windows.Forms.CheckBox
        Me.txCriteria10 = New TXTextControl.TextControl
        Me.txCriteria09 = New TXTextControl.TextControl
        Me.txCriteria08 = New TXTextControl.TextControl
        Me.txCriteria07 = New TXTextControl.TextControl
        Me.txCriteria06 = New TXTextControl.TextControl
        Me.txCriteria05 = New TXTextControl.TextControl
        Me.txCriteria04 = New TXTextControl.TextControl
        Me.txCriteria03 = New TXTextControl.TextControl
        Me.lblSolution = New System.Windows.Forms.Label
        Me.lblAnswerKey = New System.Windows.Forms.Label
        Me.lblUsersSolution = New System.Windows.Forms.Label
        Me.lblBuffer = New System.Windows.Forms.Label
        Me.txUserSolution = New TXTextControl.TextControl
        Me.txQuestion = New TXTextControl.TextControl
        Me.txSolution = New TXTextControl.TextControl
        Me.picWrong = New System.Windows.Forms.PictureBox
        Me.picCorrect = New System.Windows.Forms.PictureBox
        Me.optAnswer7 = New System.Windows.Forms.RadioButton
        Me.optAnswer6 = New System.Windows.Forms.RadioButton
        Me.optAnswer5 = New System.Windows.Forms.RadioButton
        Me.optAnswer4 = New System.Windows.Forms.RadioButton
        Me.optAnswer3 = New System.Windows.Forms.RadioButton
        Me.optAnswer2 = New System.Windows.Forms.RadioButton
        Me.optAnswer1 = New System.Windows.Forms.RadioButton
        Me.txAnswer7 = New TXTextControl.TextControl
        Me.txAnswer6 = New TXTextControl.TextControl
        Me.txAnswer5 = New TXTextControl.TextControl
        Me.txAnswer4 = New TXTextControl.TextControl
        Me.txAnswer3 = New TXTextControl.TextControl
        Me.txAnswer2 = New TXTextControl.TextControl
        Me.txAnswer1 = New TXTextControl.TextControl
        Me.txCriteria01 = New TXTextControl.TextControl
        Me.txCriteria02 = New TXTextControl.TextControl
        Me.lblScore = New System.Windows.Forms.Label
        Me.chkCriteria01 = New System.Windows.Forms.CheckBox
        Me.chkCriteria02 = New System.Windows.Forms.CheckBox
        Me.pnlCover = New System.Windows.Forms.Panel
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpInfo.SuspendLayout()
        Me.pnlBlocker.SuspendLayout()
        Me.grpGoto.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.picWrong, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCorrect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        '
        'cmdPreviousUnanswered
        '
        Me.cmdPreviousUnanswered.Image = CType(resources.GetObject("cmdPreviousUnanswered.Image"), System.Drawing.Image)
        Me.cmdPreviousUnanswered.Location = New System.Drawing.Point(152, 16)
        Me.cmdPreviousUnanswered.Name = "cmdPreviousUnanswered"
        Me.cmdPreviousUnanswered.Size = New System.Drawing.Size(32, 24)
        Me.cmdPreviousUnanswered.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.cmdPreviousUnanswered, "Move to the Previous Unanswered Question")
        '
        'cmdMovePrevious
        '
        Me.cmdMovePrevious.Image = CType(resources.GetObject("cmdMovePrevious.Image"), System.Drawing.Image)
        Me.cmdMovePrevious.Location = New System.Drawing.Point(184, 16)
        Me.cmdMovePrevious.Name = "cmdMovePrevious"
        Me.cmdMovePrevious.Size = New System.Drawing.Size(32, 24)
        Me.cmdMovePrevious.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.cmdMovePrevious, "Move to the Previous Question")
        '
        'cmdMoveNext
        '
        Me.cmdMoveNext.Image = CType(resources.GetObject("cmdMoveNext.Image"), System.Drawing.Image)
        Me.cmdMoveNext.Location = New System.Drawing.Point(312, 16)
        Me.cmdMoveNext.Name = "cmdMoveNext"
        Me.cmdMoveNext.Size = New System.Drawing.Size(32, 24)
        Me.cmdMoveNext.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.cmdMoveNext, "Move to the Next Question")
        '
        'cmdMoveNextUnanswered
        '
        Me.cmdMoveNextUnanswered.Image = CType(resources.GetObject("cmdMoveNextUnanswered.Image"), System.Drawing.Image)
        Me.cmdMoveNextUnanswered.Location = New System.Drawing.Point(344, 16)
        Me.cmdMoveNextUnanswered.Name = "cmdMoveNextUnanswered"
        Me.cmdMoveNextUnanswered.Size = New System.Drawing.Size(32, 24)
        Me.cmdMoveNextUnanswered.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.cmdMoveNextUnanswered, "Move to the Next Unanswered Question")
        '
        'cmdMoveNextWrong
        '
        Me.cmdMoveNextWrong.Image = CType(resources.GetObject("cmdMoveNextWrong.Image"), System.Drawing.Image)
        Me.cmdMoveNextWrong.Location = New System.Drawing.Point(384, 16)
        Me.cmdMoveNextWrong.Name = "cmdMoveNextWrong"
        Me.cmdMoveNextWrong.Size = New System.Drawing.Size(32, 24)
        Me.cmdMoveNextWrong.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.cmdMoveNextWrong, "Move to the Next Incorrectly Answered Question")
        '
        'cmdMoveFirst
        '
        Me.cmdMoveFirst.Image = CType(resources.GetObject("cmdMoveFirst.Image"), System.Drawing.Image)
        Me.cmdMoveFirst.Location = New System.Drawing.Point(152, 16)
        Me.cmdMoveFirst.Name = "cmdMoveFirst"
        Me.cmdMoveFirst.Size = New System.Drawing.Size(32, 24)
        Me.cmdMoveFirst.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.cmdMoveFirst, "Move To The First Question")
        Me.cmdMoveFirst.Visible = False
        '
        'cmdMoveLast
        '
        Me.cmdMoveLast.Image = CType(resources.GetObject("cmdMoveLast.Image"), System.Drawing.Image)
        Me.cmdMoveLast.Location = New System.Drawing.Point(344, 16)
        Me.cmdMoveLast.Name = "cmdMoveLast"
        Me.cmdMoveLast.Size = New System.Drawing.Size(32, 24)
        Me.cmdMoveLast.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.cmdMoveLast, "Move To The Last Question")
        Me.cmdMoveLast.Visible = False
        '
        'cmdHint
        '
        Me.cmdHint.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdHint.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdHint.Location = New System.Drawing.Point(8, 16)
        Me.cmdHint.Name = "cmdHint"
        Me.cmdHint.Size = New System.Drawing.Size(128, 48)
        Me.cmdHint.TabIndex = 11
        Me.cmdHint.Text = "      Ask Sam"
        Me.ToolTip1.SetToolTip(Me.cmdHint, "Ask Sam to Explain the Concepts for the Question")
        Me.cmdHint.UseCompatibleTextRendering = True
        Me.cmdHint.UseVisualStyleBackColor = True
        '
        'cmdJumpTo
        '
        Me.cmdJumpTo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdJumpTo.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdJumpTo.Location = New System.Drawing.Point(226, 16)
        Me.cmdJumpTo.Name = "cmdJumpTo"
        Me.cmdJumpTo.Size = New System.Drawing.Size(75, 24)
        Me.cmdJumpTo.TabIndex = 13
        Me.cmdJumpTo.Text = "Jump To"
        Me.ToolTip1.SetToolTip(Me.cmdJumpTo, "Jump to Another Question based on the Question's Number")
        Me.cmdJumpTo.UseVisualStyleBackColor = True
        '
        'cmdSoundBite
        '
        Me.cmdSoundBite.Image = CType(resources.GetObject("cmdSoundBite.Image"), System.Drawing.Image)
        Me.cmdSoundBite.Location = New System.Drawing.Point(2, 288)
        Me.cmdSoundBite.Name = "cmdSoundBite"
        Me.cmdSoundBite.Size = New System.Drawing.Size(36, 36)
        Me.cmdSoundBite.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.cmdSoundBite, "Play Sound Bite For This Question")
        Me.cmdSoundBite.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'lblQuestionNumber
        '
        Me.lblQuestionNumber.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestionNumber.Location = New System.Drawing.Point(152, 48)
        Me.lblQuestionNumber.Name = "lblQuestionNumber"
        Me.lblQuestionNumber.Size = New System.Drawing.Size(192, 16)
        Me.lblQuestionNumber.TabIndex = 0
        Me.lblQuestionNumber.Text = "Question:"
        '
        'lblTime
        '
        Me.lblTime.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.Location = New System.Drawing.Point(368, 48)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(224, 16)
        Me.lblTime.TabIndex = 1
        Me.lblTime.Text = "Time Elapsed:"
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(13, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(29, 40)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'cmdClose
        '
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdClose.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdClose.Location = New System.Drawing.Point(520, 16)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 23)
        Me.cmdClose.TabIndex = 14
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'cmdSolution
        '
        Me.cmdSolution.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdSolution.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdSolution.Location = New System.Drawing.Point(432, 16)
        Me.cmdSolution.Name = "cmdSolution"
        Me.cmdSolution.Size = New System.Drawing.Size(75, 24)
        Me.cmdSolution.TabIndex = 15
        Me.cmdSolution.Text = "Solution"
        Me.cmdSolution.UseVisualStyleBackColor = True
        '
        'grpInfo
        '
        Me.grpInfo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.grpInfo.Controls.Add(Me.cmdSolution)
        Me.grpInfo.Controls.Add(Me.cmdClose)
        Me.grpInfo.Controls.Add(Me.cmdJumpTo)
        Me.grpInfo.Controls.Add(Me.PictureBox1)
        Me.grpInfo.Controls.Add(Me.cmdHint)
        Me.grpInfo.Controls.Add(Me.cmdMoveLast)
        Me.grpInfo.Controls.Add(Me.cmdMoveFirst)
        Me.grpInfo.Controls.Add(Me.cmdMoveNextWrong)
        Me.grpInfo.Controls.Add(Me.cmdMoveNextUnanswered)
        Me.grpInfo.Controls.Add(Me.cmdMoveNext)
        Me.grpInfo.Controls.Add(Me.cmdMovePrevious)
        Me.grpInfo.Controls.Add(Me.cmdPreviousUnanswered)
        Me.grpInfo.Controls.Add(Me.lblTime)
        Me.grpInfo.Controls.Add(Me.lblQuestionNumber)
        Me.grpInfo.Location = New System.Drawing.Point(8, 5)
        Me.grpInfo.Name = "grpInfo"
        Me.grpInfo.Size = New System.Drawing.Size(608, 75)
        Me.grpInfo.TabIndex = 3
        Me.grpInfo.TabStop = False
        '
        'lblBlocker
        '
        Me.lblBlocker.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBlocker.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlocker.Location = New System.Drawing.Point(16, 16)
        Me.lblBlocker.Name = "lblBlocker"
        Me.lblBlocker.Size = New System.Drawing.Size(592, 209)
        Me.lblBlocker.TabIndex = 19
        Me.lblBlocker.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdContinue
        '
        Me.cmdContinue.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cmdContinue.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdContinue.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdContinue.Location = New System.Drawing.Point(219, 80)
        Me.cmdContinue.Name = "cmdContinue"
        Me.cmdContinue.Size = New System.Drawing.Size(187, 28)
        Me.cmdContinue.TabIndex = 21
        Me.cmdContinue.Text = "Continue Using The Software"
        Me.cmdContinue.UseVisualStyleBackColor = True
        '
        'pnlBlocker
        '
        Me.pnlBlocker.Controls.Add(Me.cmdContinue)
        Me.pnlBlocker.Controls.Add(Me.lblBlocker)
        Me.pnlBlocker.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBlocker.Location = New System.Drawing.Point(0, 0)
        Me.pnlBlocker.Name = "pnlBlocker"
        Me.pnlBlocker.Size = New System.Drawing.Size(624, 593)
        Me.pnlBlocker.TabIndex = 4
        '
        'grpGoto
        '
        Me.grpGoto.Controls.Add(Me.cmdGotoClientSit)
        Me.grpGoto.Controls.Add(Me.cmdGotoSolution)
        Me.grpGoto.Controls.Add(Me.cmdGotoYourAnswer)
        Me.grpGoto.Controls.Add(Me.cmdGotoMarkingKey)
        Me.grpGoto.Location = New System.Drawing.Point(2, 5)
        Me.grpGoto.Name = "grpGoto"
        Me.grpGoto.Size = New System.Drawing.Size(222, 75)
        Me.grpGoto.TabIndex = 27
        Me.grpGoto.TabStop = False
        Me.grpGoto.Visible = False
        '
        'cmdGotoClientSit
        '
        Me.cmdGotoClientSit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdGotoClientSit.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdGotoClientSit.Location = New System.Drawing.Point(2, 16)
        Me.cmdGotoClientSit.Name = "cmdGotoClientSit"
        Me.cmdGotoClientSit.Size = New System.Drawing.Size(98, 23)
        Me.cmdGotoClientSit.TabIndex = 22
        Me.cmdGotoClientSit.Text = "Client Situation"
        Me.cmdGotoClientSit.UseVisualStyleBackColor = True
        Me.cmdGotoClientSit.Visible = False
        '
        'cmdGotoSolution
        '
        Me.cmdGotoSolution.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdGotoSolution.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdGotoSolution.Location = New System.Drawing.Point(118, 45)
        Me.cmdGotoSolution.Name = "cmdGotoSolution"
        Me.cmdGotoSolution.Size = New System.Drawing.Size(98, 23)
        Me.cmdGotoSolution.TabIndex = 25
        Me.cmdGotoSolution.Text = "Solution"
        Me.cmdGotoSolution.UseVisualStyleBackColor = True
        Me.cmdGotoSolution.Visible = False
        '
        'cmdGotoYourAnswer
        '
        Me.cmdGotoYourAnswer.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdGotoYourAnswer.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdGotoYourAnswer.Location = New System.Drawing.Point(2, 45)
        Me.cmdGotoYourAnswer.Name = "cmdGotoYourAnswer"
        Me.cmdGotoYourAnswer.Size = New System.Drawing.Size(98, 23)
        Me.cmdGotoYourAnswer.TabIndex = 24
        Me.cmdGotoYourAnswer.Text = "Your Answer"
        Me.cmdGotoYourAnswer.UseVisualStyleBackColor = True
        Me.cmdGotoYourAnswer.Visible = False
        '
        'cmdGotoMarkingKey
        '
        Me.cmdGotoMarkingKey.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdGotoMarkingKey.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdGotoMarkingKey.Location = New System.Drawing.Point(118, 16)
        Me.cmdGotoMarkingKey.Name = "cmdGotoMarkingKey"
        Me.cmdGotoMarkingKey.Size = New System.Drawing.Size(98, 23)
        Me.cmdGotoMarkingKey.TabIndex = 23
        Me.cmdGotoMarkingKey.Text = "Marking Key"
        Me.cmdGotoMarkingKey.UseVisualStyleBackColor = True
        Me.cmdGotoMarkingKey.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.pnlCover)
        Me.Panel1.Controls.Add(Me.chkCriteria10)
        Me.Panel1.Controls.Add(Me.chkCriteria09)
        Me.Panel1.Controls.Add(Me.chkCriteria08)
        Me.Panel1.Controls.Add(Me.chkCriteria07)
        Me.Panel1.Controls.Add(Me.chkCriteria06)
        Me.Panel1.Controls.Add(Me.chkCriteria05)
        Me.Panel1.Controls.Add(Me.chkCriteria04)
        Me.Panel1.Controls.Add(Me.chkCriteria03)
        Me.Panel1.Controls.Add(Me.txCriteria10)
        Me.Panel1.Controls.Add(Me.txCriteria09)
        Me.Panel1.Controls.Add(Me.txCriteria08)
        Me.Panel1.Controls.Add(Me.txCriteria07)
        Me.Panel1.Controls.Add(Me.txCriteria06)
        Me.Panel1.Controls.Add(Me.txCriteria05)
        Me.Panel1.Controls.Add(Me.txCriteria04)
        Me.Panel1.Controls.Add(Me.txCriteria03)
        Me.Panel1.Controls.Add(Me.lblSolution)
        Me.Panel1.Controls.Add(Me.lblAnswerKey)
        Me.Panel1.Controls.Add(Me.lblUsersSolution)
        Me.Panel1.Controls.Add(Me.lblBuffer)
        Me.Panel1.Controls.Add(Me.txUserSolution)
        Me.Panel1.Controls.Add(Me.txQuestion)
        Me.Panel1.Controls.Add(Me.cmdSoundBite)
        Me.Panel1.Controls.Add(Me.txSolution)
        Me.Panel1.Controls.Add(Me.picWrong)
        Me.Panel1.Controls.Add(Me.picCorrect)
        Me.Panel1.Controls.Add(Me.optAnswer7)
        Me.Panel1.Controls.Add(Me.optAnswer6)
        Me.Panel1.Controls.Add(Me.optAnswer5)
        Me.Panel1.Controls.Add(Me.optAnswer4)
        Me.Panel1.Controls.Add(Me.optAnswer3)
        Me.Panel1.Controls.Add(Me.optAnswer2)
        Me.Panel1.Controls.Add(Me.optAnswer1)
        Me.Panel1.Controls.Add(Me.txAnswer7)
        Me.Panel1.Controls.Add(Me.txAnswer6)
        Me.Panel1.Controls.Add(Me.txAnswer5)
        Me.Panel1.Controls.Add(Me.txAnswer4)
        Me.Panel1.Controls.Add(Me.txAnswer3)
        Me.Panel1.Controls.Add(Me.txAnswer2)
        Me.Panel1.Controls.Add(Me.txAnswer1)
        Me.Panel1.Controls.Add(Me.txCriteria01)
        Me.Panel1.Controls.Add(Me.txCriteria02)
        Me.Panel1.Controls.Add(Me.lblScore)
        Me.Panel1.Controls.Add(Me.chkCriteria01)
        Me.Panel1.Controls.Add(Me.chkCriteria02)
        Me.Panel1.Location = New System.Drawing.Point(0, 88)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(624, 507)
        Me.Panel1.TabIndex = 0
        '
        'chkCriteria10
        '
        Me.chkCriteria10.AutoSize = True
        Me.chkCriteria10.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.chkCriteria10.Location = New System.Drawing.Point(8, 250)
        Me.chkCriteria10.Name = "chkCriteria10"
        Me.chkCriteria10.Size = New System.Drawing.Size(76, 20)
        Me.chkCriteria10.TabIndex = 45
        Me.chkCriteria10.Text = "1 Marks"
        Me.chkCriteria10.UseVisualStyleBackColor = True
        '
        'chkCriteria09
        '
        Me.chkCriteria09.AutoSize = True
        Me.chkCriteria09.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.chkCriteria09.Location = New System.Drawing.Point(8, 250)
        Me.chkCriteria09.Name = "chkCriteria09"
        Me.chkCriteria09.Size = New System.Drawing.Size(76, 20)
        Me.chkCriteria09.TabIndex = 44
        Me.chkCriteria09.Text = "1 Marks"
        Me.chkCriteria09.UseVisualStyleBackColor = True
        '
        'chkCriteria08
        '
        Me.chkCriteria08.AutoSize = True
        Me.chkCriteria08.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.chkCriteria08.Location = New System.Drawing.Point(8, 250)
        Me.chkCriteria08.Name = "chkCriteria08"
        Me.chkCriteria08.Size = New System.Drawing.Size(76, 20)
        Me.chkCriteria08.TabIndex = 43
        Me.chkCriteria08.Text = "1 Marks"
        Me.chkCriteria08.UseVisualStyleBackColor = True
        '
        'chkCriteria07
        '
        Me.chkCriteria07.AutoSize = True
        Me.chkCriteria07.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.chkCriteria07.Location = New System.Drawing.Point(8, 250)
        Me.chkCriteria07.Name = "chkCriteria07"
        Me.chkCriteria07.Size = New System.Drawing.Size(76, 20)
        Me.chkCriteria07.TabIndex = 42
        Me.chkCriteria07.Text = "1 Marks"
        Me.chkCriteria07.UseVisualStyleBackColor = True
        '
        'chkCriteria06
        '
        Me.chkCriteria06.AutoSize = True
        Me.chkCriteria06.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.chkCriteria06.Location = New System.Drawing.Point(8, 250)
        Me.chkCriteria06.Name = "chkCriteria06"
        Me.chkCriteria06.Size = New System.Drawing.Size(76, 20)
        Me.chkCriteria06.TabIndex = 41
        Me.chkCriteria06.Text = "1 Marks"
        Me.chkCriteria06.UseVisualStyleBackColor = True
        '
        'chkCriteria05
        '
        Me.chkCriteria05.AutoSize = True
        Me.chkCriteria05.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.chkCriteria05.Location = New System.Drawing.Point(8, 250)
        Me.chkCriteria05.Name = "chkCriteria05"
        Me.chkCriteria05.Size = New System.Drawing.Size(76, 20)
        Me.chkCriteria05.TabIndex = 40
        Me.chkCriteria05.Text = "1 Marks"
        Me.chkCriteria05.UseVisualStyleBackColor = True
        '
        'chkCriteria04
        '
        Me.chkCriteria04.AutoSize = True
        Me.chkCriteria04.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.chkCriteria04.Location = New System.Drawing.Point(8, 250)
        Me.chkCriteria04.Name = "chkCriteria04"
        Me.chkCriteria04.Size = New System.Drawing.Size(76, 20)
        Me.chkCriteria04.TabIndex = 39
        Me.chkCriteria04.Text = "1 Marks"
        Me.chkCriteria04.UseVisualStyleBackColor = True
        '
        'chkCriteria03
        '
        Me.chkCriteria03.AutoSize = True
        Me.chkCriteria03.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.chkCriteria03.Location = New System.Drawing.Point(8, 250)
        Me.chkCriteria03.Name = "chkCriteria03"
        Me.chkCriteria03.Size = New System.Drawing.Size(76, 20)
        Me.chkCriteria03.TabIndex = 38
        Me.chkCriteria03.Text = "1 Marks"
        Me.chkCriteria03.UseVisualStyleBackColor = True
        '
        'txCriteria10
        '
        Me.txCriteria10.AutoControlSize.AutoExpand = CType(2, TXTextControl.AutoSizeDirection)
        Me.txCriteria10.AutoControlSize.AutoShrink = CType(2, TXTextControl.AutoSizeDirection)
        Me.txCriteria10.EditMode = CType(3, TXTextControl.EditMode)
        Me.txCriteria10.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txCriteria10.Location = New System.Drawing.Point(90, 200)
        Me.txCriteria10.Name = "txCriteria10"
        Me.txCriteria10.PageMargins.Bottom = 79
        Me.txCriteria10.PageMargins.Left = 79
        Me.txCriteria10.PageMargins.Right = 79
        Me.txCriteria10.PageMargins.Top = 79
        Me.txCriteria10.Size = New System.Drawing.Size(560, 19)
        Me.txCriteria10.TabIndex = 37
        Me.txCriteria10.Text = "Criteria10"
        Me.txCriteria10.ViewMode = CType(2048, TXTextControl.ViewMode)
        '
        'txCriteria09
        '
        Me.txCriteria09.AutoControlSize.AutoExpand = CType(2, TXTextControl.AutoSizeDirection)
        Me.txCriteria09.AutoControlSize.AutoShrink = CType(2, TXTextControl.AutoSizeDirection)
        Me.txCriteria09.EditMode = CType(3, TXTextControl.EditMode)
        Me.txCriteria09.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txCriteria09.Location = New System.Drawing.Point(90, 200)
        Me.txCriteria09.Name = "txCriteria09"
        Me.txCriteria09.PageMargins.Bottom = 79
        Me.txCriteria09.PageMargins.Left = 79
        Me.txCriteria09.PageMargins.Right = 79
        Me.txCriteria09.PageMargins.Top = 79
        Me.txCriteria09.Size = New System.Drawing.Size(560, 19)
        Me.txCriteria09.TabIndex = 36
        Me.txCriteria09.Text = "Criteria09"
        Me.txCriteria09.ViewMode = CType(2048, TXTextControl.ViewMode)
        '
        'txCriteria08
        '
        Me.txCriteria08.AutoControlSize.AutoExpand = CType(2, TXTextControl.AutoSizeDirection)
        Me.txCriteria08.AutoControlSize.AutoShrink = CType(2, TXTextControl.AutoSizeDirection)
        Me.txCriteria08.EditMode = CType(3, TXTextControl.EditMode)
        Me.txCriteria08.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txCriteria08.Location = New System.Drawing.Point(90, 200)
        Me.txCriteria08.Name = "txCriteria08"
        Me.txCriteria08.PageMargins.Bottom = 79
        Me.txCriteria08.PageMargins.Left = 79
        Me.txCriteria08.PageMargins.Right = 79
        Me.txCriteria08.PageMargins.Top = 79
        Me.txCriteria08.Size = New System.Drawing.Size(560, 19)
        Me.txCriteria08.TabIndex = 35
        Me.txCriteria08.Text = "Criteria08"
        Me.txCriteria08.ViewMode = CType(2048, TXTextControl.ViewMode)
        '
        'txCriteria07
        '
        Me.txCriteria07.AutoControlSize.AutoExpand = CType(2, TXTextControl.AutoSizeDirection)
        Me.txCriteria07.AutoControlSize.AutoShrink = CType(2, TXTextControl.AutoSizeDirection)
        Me.txCriteria07.EditMode = CType(3, TXTextControl.EditMode)
        Me.txCriteria07.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txCriteria07.Location = New System.Drawing.Point(90, 200)
        Me.txCriteria07.Name = "txCriteria07"
        Me.txCriteria07.PageMargins.Bottom = 79
        Me.txCriteria07.PageMargins.Left = 79
        Me.txCriteria07.PageMargins.Right = 79
        Me.txCriteria07.PageMargins.Top = 79
        Me.txCriteria07.Size = New System.Drawing.Size(560, 19)
        Me.txCriteria07.TabIndex = 34
        Me.txCriteria07.Text = "Criteria07"
        Me.txCriteria07.ViewMode = CType(2048, TXTextControl.ViewMode)
        '
        'txCriteria06
        '
        Me.txCriteria06.AutoControlSize.AutoExpand = CType(2, TXTextControl.AutoSizeDirection)
        Me.txCriteria06.AutoControlSize.AutoShrink = CType(2, TXTextControl.AutoSizeDirection)
        Me.txCriteria06.EditMode = CType(3, TXTextControl.EditMode)
        Me.txCriteria06.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txCriteria06.Location = New System.Drawing.Point(90, 200)
        Me.txCriteria06.Name = "txCriteria06"
        Me.txCriteria06.PageMargins.Bottom = 79
        Me.txCriteria06.PageMargins.Left = 79
        Me.txCriteria06.PageMargins.Right = 79
        Me.txCriteria06.PageMargins.Top = 79
        Me.txCriteria06.Size = New System.Drawing.Size(560, 19)
        Me.txCriteria06.TabIndex = 33
        Me.txCriteria06.Text = "Criteria06"
        Me.txCriteria06.ViewMode = CType(2048, TXTextControl.ViewMode)
        '
        'txCriteria05
        '
        Me.txCriteria05.AutoControlSize.AutoExpand = CType(2, TXTextControl.AutoSizeDirection)
        Me.txCriteria05.AutoControlSize.AutoShrink = CType(2, TXTextControl.AutoSizeDirection)
        Me.txCriteria05.EditMode = CType(3, TXTextControl.EditMode)
        Me.txCriteria05.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txCriteria05.Location = New System.Drawing.Point(90, 200)
        Me.txCriteria05.Name = "txCriteria05"
        Me.txCriteria05.PageMargins.Bottom = 79
        Me.txCriteria05.PageMargins.Left = 79
        Me.txCriteria05.PageMargins.Right = 79
        Me.txCriteria05.PageMargins.Top = 79
        Me.txCriteria05.Size = New System.Drawing.Size(560, 19)
        Me.txCriteria05.TabIndex = 32
        Me.txCriteria05.Text = "Criteria05"
        Me.txCriteria05.ViewMode = CType(2048, TXTextControl.ViewMode)
        '
        'txCriteria04
        '
        Me.txCriteria04.AutoControlSize.AutoExpand = CType(2, TXTextControl.AutoSizeDirection)
        Me.txCriteria04.AutoControlSize.AutoShrink = CType(2, TXTextControl.AutoSizeDirection)
        Me.txCriteria04.EditMode = CType(3, TXTextControl.EditMode)
        Me.txCriteria04.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txCriteria04.Location = New System.Drawing.Point(90, 200)
        Me.txCriteria04.Name = "txCriteria04"
        Me.txCriteria04.PageMargins.Bottom = 79
        Me.txCriteria04.PageMargins.Left = 79
        Me.txCriteria04.PageMargins.Right = 79
        Me.txCriteria04.PageMargins.Top = 79
        Me.txCriteria04.Size = New System.Drawing.Size(560, 19)
        Me.txCriteria04.TabIndex = 31
        Me.txCriteria04.Text = "Criteria04"
        Me.txCriteria04.ViewMode = CType(2048, TXTextControl.ViewMode)
        '
        'txCriteria03
        '
        Me.txCriteria03.AutoControlSize.AutoExpand = CType(2, TXTextControl.AutoSizeDirection)
        Me.txCriteria03.AutoControlSize.AutoShrink = CType(2, TXTextControl.AutoSizeDirection)
        Me.txCriteria03.EditMode = CType(3, TXTextControl.EditMode)
        Me.txCriteria03.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txCriteria03.Location = New System.Drawing.Point(90, 200)
        Me.txCriteria03.Name = "txCriteria03"
        Me.txCriteria03.PageMargins.Bottom = 79
        Me.txCriteria03.PageMargins.Left = 79
        Me.txCriteria03.PageMargins.Right = 79
        Me.txCriteria03.PageMargins.Top = 79
        Me.txCriteria03.Size = New System.Drawing.Size(560, 19)
        Me.txCriteria03.TabIndex = 30
        Me.txCriteria03.Text = "Criteria03"
        Me.txCriteria03.ViewMode = CType(2048, TXTextControl.ViewMode)
        '
        'lblSolution
        '
        Me.lblSolution.AutoSize = True
        Me.lblSolution.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSolution.Location = New System.Drawing.Point(40, 267)
        Me.lblSolution.Name = "lblSolution"
        Me.lblSolution.Size = New System.Drawing.Size(58, 16)
        Me.lblSolution.TabIndex = 25
        Me.lblSolution.Text = "Solution:"
        Me.lblSolution.Visible = False
        '
        'lblAnswerKey
        '
        Me.lblAnswerKey.AutoSize = True
        Me.lblAnswerKey.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnswerKey.Location = New System.Drawing.Point(40, 358)
        Me.lblAnswerKey.Name = "lblAnswerKey"
        Me.lblAnswerKey.Size = New System.Drawing.Size(81, 16)
        Me.lblAnswerKey.TabIndex = 24
        Me.lblAnswerKey.Text = "Answer Key:"
        Me.lblAnswerKey.Visible = False
        '
        'lblUsersSolution
        '
        Me.lblUsersSolution.AutoSize = True
        Me.lblUsersSolution.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsersSolution.Location = New System.Drawing.Point(40, 308)
        Me.lblUsersSolution.Name = "lblUsersSolution"
        Me.lblUsersSolution.Size = New System.Drawing.Size(118, 16)
        Me.lblUsersSolution.TabIndex = 23
        Me.lblUsersSolution.Text = "Enter Your Answer:"
        Me.lblUsersSolution.Visible = False
        '
        'lblBuffer
        '
        Me.lblBuffer.AutoSize = True
        Me.lblBuffer.Location = New System.Drawing.Point(11, 478)
        Me.lblBuffer.Name = "lblBuffer"
        Me.lblBuffer.Size = New System.Drawing.Size(22, 13)
        Me.lblBuffer.TabIndex = 22
        Me.lblBuffer.Text = "     "
        Me.lblBuffer.Visible = False
        '
        'txUserSolution
        '
        Me.txUserSolution.AutoControlSize.AutoExpand = CType(2, TXTextControl.AutoSizeDirection)
        Me.txUserSolution.EditMode = CType(3, TXTextControl.EditMode)
        Me.txUserSolution.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txUserSolution.Location = New System.Drawing.Point(40, 327)
        Me.txUserSolution.Name = "txUserSolution"
        Me.txUserSolution.PageMargins.Bottom = 79
        Me.txUserSolution.PageMargins.Left = 79
        Me.txUserSolution.PageMargins.Right = 79
        Me.txUserSolution.PageMargins.Top = 79
        Me.txUserSolution.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txUserSolution.Size = New System.Drawing.Size(560, 32767)
        Me.txUserSolution.TabIndex = 20
        Me.txUserSolution.Text = "User's Solution"
        Me.txUserSolution.ViewMode = CType(2048, TXTextControl.ViewMode)
        '
        'txQuestion
        '
        Me.txQuestion.AutoControlSize.AutoExpand = CType(2, TXTextControl.AutoSizeDirection)
        Me.txQuestion.AutoControlSize.AutoShrink = CType(2, TXTextControl.AutoSizeDirection)
        Me.txQuestion.BorderStyle = CType(1, TXTextControl.BorderStyle)
        Me.txQuestion.EditMode = CType(3, TXTextControl.EditMode)
        Me.txQuestion.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txQuestion.Location = New System.Drawing.Point(40, 8)
        Me.txQuestion.Name = "txQuestion"
        Me.txQuestion.PageMargins.Bottom = 79
        Me.txQuestion.PageMargins.Left = 79
        Me.txQuestion.PageMargins.Right = 79
        Me.txQuestion.PageMargins.Top = 79
        Me.txQuestion.Size = New System.Drawing.Size(560, 32767)
        Me.txQuestion.TabIndex = 19
        Me.txQuestion.Text = "txQuestion"
        Me.txQuestion.ViewMode = CType(2048, TXTextControl.ViewMode)
        '
        'txSolution
        '
        Me.txSolution.AutoControlSize.AutoExpand = CType(2, TXTextControl.AutoSizeDirection)
        Me.txSolution.AutoControlSize.AutoShrink = CType(2, TXTextControl.AutoSizeDirection)
        Me.txSolution.BorderStyle = CType(1, TXTextControl.BorderStyle)
        Me.txSolution.EditMode = CType(3, TXTextControl.EditMode)
        Me.txSolution.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txSolution.Location = New System.Drawing.Point(40, 288)
        Me.txSolution.Name = "txSolution"
        Me.txSolution.PageMargins.Bottom = 79
        Me.txSolution.PageMargins.Left = 79
        Me.txSolution.PageMargins.Right = 79
        Me.txSolution.PageMargins.Top = 79
        Me.txSolution.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txSolution.Size = New System.Drawing.Size(560, 32767)
        Me.txSolution.TabIndex = 8
        Me.txSolution.Text = "Solution"
        Me.txSolution.ViewMode = CType(2048, TXTextControl.ViewMode)
        '
        'picWrong
        '
        Me.picWrong.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picWrong.Image = CType(resources.GetObject("picWrong.Image"), System.Drawing.Image)
        Me.picWrong.Location = New System.Drawing.Point(16, 112)
        Me.picWrong.Name = "picWrong"
        Me.picWrong.Size = New System.Drawing.Size(34, 30)
        Me.picWrong.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWrong.TabIndex = 17
        Me.picWrong.TabStop = False
        Me.picWrong.Visible = False
        '
        'picCorrect
        '
        Me.picCorrect.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picCorrect.Image = CType(resources.GetObject("picCorrect.Image"), System.Drawing.Image)
        Me.picCorrect.Location = New System.Drawing.Point(16, 64)
        Me.picCorrect.Name = "picCorrect"
        Me.picCorrect.Size = New System.Drawing.Size(34, 30)
        Me.picCorrect.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCorrect.TabIndex = 16
        Me.picCorrect.TabStop = False
        Me.picCorrect.Visible = False
        '
        'optAnswer7
        '
        Me.optAnswer7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.optAnswer7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAnswer7.Location = New System.Drawing.Point(56, 248)
        Me.optAnswer7.Name = "optAnswer7"
        Me.optAnswer7.Size = New System.Drawing.Size(80, 48)
        Me.optAnswer7.TabIndex = 15
        Me.optAnswer7.Text = " (G)"
        Me.optAnswer7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'optAnswer6
        '
        Me.optAnswer6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.optAnswer6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAnswer6.Location = New System.Drawing.Point(56, 216)
        Me.optAnswer6.Name = "optAnswer6"
        Me.optAnswer6.Size = New System.Drawing.Size(80, 48)
        Me.optAnswer6.TabIndex = 14
        Me.optAnswer6.Text = " (F)"
        Me.optAnswer6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'optAnswer5
        '
        Me.optAnswer5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.optAnswer5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAnswer5.Location = New System.Drawing.Point(56, 184)
        Me.optAnswer5.Name = "optAnswer5"
        Me.optAnswer5.Size = New System.Drawing.Size(80, 48)
        Me.optAnswer5.TabIndex = 13
        Me.optAnswer5.Text = " (E)"
        Me.optAnswer5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'optAnswer4
        '
        Me.optAnswer4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.optAnswer4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAnswer4.Location = New System.Drawing.Point(56, 152)
        Me.optAnswer4.Name = "optAnswer4"
        Me.optAnswer4.Size = New System.Drawing.Size(80, 48)
        Me.optAnswer4.TabIndex = 12
        Me.optAnswer4.Text = " (D)"
        Me.optAnswer4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'optAnswer3
        '
        Me.optAnswer3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.optAnswer3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAnswer3.Location = New System.Drawing.Point(56, 120)
        Me.optAnswer3.Name = "optAnswer3"
        Me.optAnswer3.Size = New System.Drawing.Size(80, 48)
        Me.optAnswer3.TabIndex = 11
        Me.optAnswer3.Text = " (C)"
        Me.optAnswer3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'optAnswer2
        '
        Me.optAnswer2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.optAnswer2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAnswer2.Location = New System.Drawing.Point(56, 88)
        Me.optAnswer2.Name = "optAnswer2"
        Me.optAnswer2.Size = New System.Drawing.Size(80, 48)
        Me.optAnswer2.TabIndex = 10
        Me.optAnswer2.Text = " (B)"
        Me.optAnswer2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'optAnswer1
        '
        Me.optAnswer1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.optAnswer1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAnswer1.Location = New System.Drawing.Point(56, 56)
        Me.optAnswer1.Name = "optAnswer1"
        Me.optAnswer1.Size = New System.Drawing.Size(80, 48)
        Me.optAnswer1.TabIndex = 9
        Me.optAnswer1.Text = " (A)"
        Me.optAnswer1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'txAnswer7
        '
        Me.txAnswer7.AutoControlSize.AutoExpand = CType(2, TXTextControl.AutoSizeDirection)
        Me.txAnswer7.AutoControlSize.AutoShrink = CType(2, TXTextControl.AutoSizeDirection)
        Me.txAnswer7.BorderStyle = CType(1, TXTextControl.BorderStyle)
        Me.txAnswer7.EditMode = CType(3, TXTextControl.EditMode)
        Me.txAnswer7.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txAnswer7.Location = New System.Drawing.Point(136, 248)
        Me.txAnswer7.Name = "txAnswer7"
        Me.txAnswer7.PageMargins.Bottom = 79
        Me.txAnswer7.PageMargins.Left = 79
        Me.txAnswer7.PageMargins.Right = 79
        Me.txAnswer7.PageMargins.Top = 79
        Me.txAnswer7.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txAnswer7.Size = New System.Drawing.Size(464, 32767)
        Me.txAnswer7.TabIndex = 7
        Me.txAnswer7.Text = "Answer7"
        Me.txAnswer7.ViewMode = CType(2048, TXTextControl.ViewMode)
        '
        'txAnswer6
        '
        Me.txAnswer6.AutoControlSize.AutoExpand = CType(2, TXTextControl.AutoSizeDirection)
        Me.txAnswer6.AutoControlSize.AutoShrink = CType(2, TXTextControl.AutoSizeDirection)
        Me.txAnswer6.BorderStyle = CType(1, TXTextControl.BorderStyle)
        Me.txAnswer6.EditMode = CType(3, TXTextControl.EditMode)
        Me.txAnswer6.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txAnswer6.Location = New System.Drawing.Point(136, 216)
        Me.txAnswer6.Name = "txAnswer6"
        Me.txAnswer6.PageMargins.Bottom = 79
        Me.txAnswer6.PageMargins.Left = 79
        Me.txAnswer6.PageMargins.Right = 79
        Me.txAnswer6.PageMargins.Top = 79
        Me.txAnswer6.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txAnswer6.Size = New System.Drawing.Size(464, 32767)
        Me.txAnswer6.TabIndex = 6
        Me.txAnswer6.Text = "Answer6"
        Me.txAnswer6.ViewMode = CType(2048, TXTextControl.ViewMode)
        '
        'txAnswer5
        '
        Me.txAnswer5.AutoControlSize.AutoExpand = CType(2, TXTextControl.AutoSizeDirection)
        Me.txAnswer5.AutoControlSize.AutoShrink = CType(2, TXTextControl.AutoSizeDirection)
        Me.txAnswer5.BorderStyle = CType(1, TXTextControl.BorderStyle)
        Me.txAnswer5.EditMode = CType(3, TXTextControl.EditMode)
        Me.txAnswer5.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txAnswer5.Location = New System.Drawing.Point(136, 184)
        Me.txAnswer5.Name = "txAnswer5"
        Me.txAnswer5.PageMargins.Bottom = 79
        Me.txAnswer5.PageMargins.Left = 79
        Me.txAnswer5.PageMargins.Right = 79
        Me.txAnswer5.PageMargins.Top = 79
        Me.txAnswer5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txAnswer5.Size = New System.Drawing.Size(464, 32767)
        Me.txAnswer5.TabIndex = 5
        Me.txAnswer5.Text = "Answer5"
        Me.txAnswer5.ViewMode = CType(2048, TXTextControl.ViewMode)
        '
        'txAnswer4
        '
        Me.txAnswer4.AutoControlSize.AutoExpand = CType(2, TXTextControl.AutoSizeDirection)
        Me.txAnswer4.AutoControlSize.AutoShrink = CType(2, TXTextControl.AutoSizeDirection)
        Me.txAnswer4.BorderStyle = CType(1, TXTextControl.BorderStyle)
        Me.txAnswer4.EditMode = CType(3, TXTextControl.EditMode)
        Me.txAnswer4.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txAnswer4.Location = New System.Drawing.Point(136, 152)
        Me.txAnswer4.Name = "txAnswer4"
        Me.txAnswer4.PageMargins.Bottom = 79
        Me.txAnswer4.PageMargins.Left = 79
        Me.txAnswer4.PageMargins.Right = 79
        Me.txAnswer4.PageMargins.Top = 79
        Me.txAnswer4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txAnswer4.Size = New System.Drawing.Size(464, 32767)
        Me.txAnswer4.TabIndex = 4
        Me.txAnswer4.Text = "Answer4"
        Me.txAnswer4.ViewMode = CType(2048, TXTextControl.ViewMode)
        '
        'txAnswer3
        '
        Me.txAnswer3.AutoControlSize.AutoExpand = CType(2, TXTextControl.AutoSizeDirection)
        Me.txAnswer3.AutoControlSize.AutoShrink = CType(2, TXTextControl.AutoSizeDirection)
        Me.txAnswer3.BorderStyle = CType(1, TXTextControl.BorderStyle)
        Me.txAnswer3.EditMode = CType(3, TXTextControl.EditMode)
        Me.txAnswer3.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txAnswer3.Location = New System.Drawing.Point(136, 120)
        Me.txAnswer3.Name = "txAnswer3"
        Me.txAnswer3.PageMargins.Bottom = 79
        Me.txAnswer3.PageMargins.Left = 79
        Me.txAnswer3.PageMargins.Right = 79
        Me.txAnswer3.PageMargins.Top = 79
        Me.txAnswer3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txAnswer3.Size = New System.Drawing.Size(464, 32767)
        Me.txAnswer3.TabIndex = 3
        Me.txAnswer3.Text = "Answer3"
        Me.txAnswer3.ViewMode = CType(2048, TXTextControl.ViewMode)
        '
        'txAnswer2
        '
        Me.txAnswer2.AutoControlSize.AutoExpand = CType(2, TXTextControl.AutoSizeDirection)
        Me.txAnswer2.AutoControlSize.AutoShrink = CType(2, TXTextControl.AutoSizeDirection)
        Me.txAnswer2.BorderStyle = CType(1, TXTextControl.BorderStyle)
        Me.txAnswer2.EditMode = CType(3, TXTextControl.EditMode)
        Me.txAnswer2.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txAnswer2.Location = New System.Drawing.Point(136, 88)
        Me.txAnswer2.Name = "txAnswer2"
        Me.txAnswer2.PageMargins.Bottom = 79
        Me.txAnswer2.PageMargins.Left = 79
        Me.txAnswer2.PageMargins.Right = 79
        Me.txAnswer2.PageMargins.Top = 79
        Me.txAnswer2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txAnswer2.Size = New System.Drawing.Size(464, 32767)
        Me.txAnswer2.TabIndex = 2
        Me.txAnswer2.Text = "Answer2"
        Me.txAnswer2.ViewMode = CType(2048, TXTextControl.ViewMode)
        '
        'txAnswer1
        '
        Me.txAnswer1.AutoControlSize.AutoExpand = CType(2, TXTextControl.AutoSizeDirection)
        Me.txAnswer1.AutoControlSize.AutoShrink = CType(2, TXTextControl.AutoSizeDirection)
        Me.txAnswer1.BorderStyle = CType(1, TXTextControl.BorderStyle)
        Me.txAnswer1.EditMode = CType(3, TXTextControl.EditMode)
        Me.txAnswer1.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txAnswer1.Location = New System.Drawing.Point(136, 56)
        Me.txAnswer1.Name = "txAnswer1"
        Me.txAnswer1.PageMargins.Bottom = 79
        Me.txAnswer1.PageMargins.Left = 79
        Me.txAnswer1.PageMargins.Right = 79
        Me.txAnswer1.PageMargins.Top = 79
        Me.txAnswer1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txAnswer1.Size = New System.Drawing.Size(464, 32767)
        Me.txAnswer1.TabIndex = 1
        Me.txAnswer1.Text = "Answer1"
        Me.txAnswer1.ViewMode = CType(2048, TXTextControl.ViewMode)
        '
        'txCriteria01
        '
        Me.txCriteria01.AutoControlSize.AutoExpand = CType(2, TXTextControl.AutoSizeDirection)
        Me.txCriteria01.AutoControlSize.AutoShrink = CType(2, TXTextControl.AutoSizeDirection)
        Me.txCriteria01.EditMode = CType(3, TXTextControl.EditMode)
        Me.txCriteria01.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txCriteria01.Location = New System.Drawing.Point(90, 245)
        Me.txCriteria01.Name = "txCriteria01"
        Me.txCriteria01.PageMargins.Bottom = 79
        Me.txCriteria01.PageMargins.Left = 79
        Me.txCriteria01.PageMargins.Right = 79
        Me.txCriteria01.PageMargins.Top = 79
        Me.txCriteria01.Size = New System.Drawing.Size(560, 19)
        Me.txCriteria01.TabIndex = 26
        Me.txCriteria01.Text = "Criteria01"
        Me.txCriteria01.ViewMode = CType(2048, TXTextControl.ViewMode)
        '
        'txCriteria02
        '
        Me.txCriteria02.AutoControlSize.AutoExpand = CType(2, TXTextControl.AutoSizeDirection)
        Me.txCriteria02.AutoControlSize.AutoShrink = CType(2, TXTextControl.AutoSizeDirection)
        Me.txCriteria02.EditMode = CType(3, TXTextControl.EditMode)
        Me.txCriteria02.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txCriteria02.Location = New System.Drawing.Point(90, 200)
        Me.txCriteria02.Name = "txCriteria02"
        Me.txCriteria02.PageMargins.Bottom = 79
        Me.txCriteria02.PageMargins.Left = 79
        Me.txCriteria02.PageMargins.Right = 79
        Me.txCriteria02.PageMargins.Top = 79
        Me.txCriteria02.Size = New System.Drawing.Size(560, 19)
        Me.txCriteria02.TabIndex = 28
        Me.txCriteria02.Text = "Criteria01"
        Me.txCriteria02.ViewMode = CType(2048, TXTextControl.ViewMode)
        '
        'lblScore
        '
        Me.lblScore.AutoSize = True
        Me.lblScore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScore.Location = New System.Drawing.Point(508, 358)
        Me.lblScore.Name = "lblScore"
        Me.lblScore.Size = New System.Drawing.Size(45, 16)
        Me.lblScore.TabIndex = 26
        Me.lblScore.Text = "Score:"
        '
        'chkCriteria01
        '
        Me.chkCriteria01.AutoSize = True
        Me.chkCriteria01.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.chkCriteria01.Location = New System.Drawing.Point(8, 250)
        Me.chkCriteria01.Name = "chkCriteria01"
        Me.chkCriteria01.Size = New System.Drawing.Size(76, 20)
        Me.chkCriteria01.TabIndex = 28
        Me.chkCriteria01.Text = "1 Marks"
        Me.chkCriteria01.UseVisualStyleBackColor = True
        '
        'chkCriteria02
        '
        Me.chkCriteria02.AutoSize = True
        Me.chkCriteria02.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.chkCriteria02.Location = New System.Drawing.Point(276, 32602)
        Me.chkCriteria02.Name = "chkCriteria02"
        Me.chkCriteria02.Size = New System.Drawing.Size(42, 20)
        Me.chkCriteria02.TabIndex = 29
        Me.chkCriteria02.Text = "02"
        Me.chkCriteria02.UseVisualStyleBackColor = True
        '
        'pnlCover
        '
        Me.pnlCover.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCover.Location = New System.Drawing.Point(0, 0)
        Me.pnlCover.Name = "pnlCover"
        Me.pnlCover.Size = New System.Drawing.Size(792, 65535)
        Me.pnlCover.TabIndex = 4
        '
        'frmQuestion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(624, 593)
        Me.Controls.Add(Me.pnlBlocker)
        Me.Controls.Add(Me.grpInfo)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.grpGoto)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(630, 444)
        Me.Name = "frmQuestion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Galbelio & Associates"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpInfo.ResumeLayout(False)
        Me.grpInfo.PerformLayout()
        Me.pnlBlocker.ResumeLayout(False)
        Me.grpGoto.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picWrong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCorrect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
