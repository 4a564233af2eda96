<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportCard2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReportCard2))
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.lblTable01 = New System.Windows.Forms.Label()
        Me.lblTbl01Score = New System.Windows.Forms.Label()
        Me.lblTbl02Score = New System.Windows.Forms.Label()
        Me.lblTable02 = New System.Windows.Forms.Label()
        Me.lblTbl03Score = New System.Windows.Forms.Label()
        Me.lblTable03 = New System.Windows.Forms.Label()
        Me.lblTbl03Grade = New System.Windows.Forms.Label()
        Me.lblTbl02Grade = New System.Windows.Forms.Label()
        Me.lblTbl01Grade = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblFinalScore = New System.Windows.Forms.Label()
        Me.lblFinalTotal = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblComment = New System.Windows.Forms.Label()
        Me.picTbl01 = New System.Windows.Forms.PictureBox()
        Me.picTbl02 = New System.Windows.Forms.PictureBox()
        Me.picTbl03 = New System.Windows.Forms.PictureBox()
        Me.picTbl04 = New System.Windows.Forms.PictureBox()
        Me.lblTbl04Grade = New System.Windows.Forms.Label()
        Me.lblTbl04Score = New System.Windows.Forms.Label()
        Me.lblTable04 = New System.Windows.Forms.Label()
        Me.picTbl05 = New System.Windows.Forms.PictureBox()
        Me.lblTbl05Grade = New System.Windows.Forms.Label()
        Me.lblTbl05Score = New System.Windows.Forms.Label()
        Me.lblTable05 = New System.Windows.Forms.Label()
        Me.picTbl06 = New System.Windows.Forms.PictureBox()
        Me.lblTbl06Grade = New System.Windows.Forms.Label()
        Me.lblTbl06Score = New System.Windows.Forms.Label()
        Me.lblTable06 = New System.Windows.Forms.Label()
        Me.picTbl07 = New System.Windows.Forms.PictureBox()
        Me.lblTbl07Grade = New System.Windows.Forms.Label()
        Me.lblTbl07Score = New System.Windows.Forms.Label()
        Me.lblTable07 = New System.Windows.Forms.Label()
        Me.picTbl08 = New System.Windows.Forms.PictureBox()
        Me.lblTbl08Grade = New System.Windows.Forms.Label()
        Me.lblTbl08Score = New System.Windows.Forms.Label()
        Me.lblTable08 = New System.Windows.Forms.Label()
        Me.picTbl09 = New System.Windows.Forms.PictureBox()
        Me.lblTbl09Grade = New System.Windows.Forms.Label()
        Me.lblTbl09Score = New System.Windows.Forms.Label()
        Me.lblTable09 = New System.Windows.Forms.Label()
        Me.picTbl10 = New System.Windows.Forms.PictureBox()
        Me.lblTbl10Grade = New System.Windows.Forms.Label()
        Me.lblTbl10Score = New System.Windows.Forms.Label()
        Me.lblTable10 = New System.Windows.Forms.Label()
        Me.picTbl11 = New System.Windows.Forms.PictureBox()
        Me.lblTbl11Grade = New System.Windows.Forms.Label()
        Me.lblTbl11Score = New System.Windows.Forms.Label()
        Me.lblTable11 = New System.Windows.Forms.Label()
        Me.picTbl12 = New System.Windows.Forms.PictureBox()
        Me.lblTbl12Grade = New System.Windows.Forms.Label()
        Me.lblTbl12Score = New System.Windows.Forms.Label()
        Me.lblTable12 = New System.Windows.Forms.Label()
        Me.picTbl13 = New System.Windows.Forms.PictureBox()
        Me.lblTbl13Grade = New System.Windows.Forms.Label()
        Me.lblTbl13Score = New System.Windows.Forms.Label()
        Me.lblTable13 = New System.Windows.Forms.Label()
        Me.picTbl17 = New System.Windows.Forms.PictureBox()
        Me.lblTbl17Grade = New System.Windows.Forms.Label()
        Me.lblTbl17Score = New System.Windows.Forms.Label()
        Me.lblTable17 = New System.Windows.Forms.Label()
        Me.picTbl16 = New System.Windows.Forms.PictureBox()
        Me.lblTbl16Grade = New System.Windows.Forms.Label()
        Me.lblTbl16Score = New System.Windows.Forms.Label()
        Me.lblTable16 = New System.Windows.Forms.Label()
        Me.picTbl15 = New System.Windows.Forms.PictureBox()
        Me.lblTbl15Grade = New System.Windows.Forms.Label()
        Me.lblTbl15Score = New System.Windows.Forms.Label()
        Me.lblTable15 = New System.Windows.Forms.Label()
        Me.picTbl14 = New System.Windows.Forms.PictureBox()
        Me.lblTbl14Grade = New System.Windows.Forms.Label()
        Me.lblTbl14Score = New System.Windows.Forms.Label()
        Me.lblTable14 = New System.Windows.Forms.Label()
        Me.picTbl21 = New System.Windows.Forms.PictureBox()
        Me.lblTbl21Grade = New System.Windows.Forms.Label()
        Me.lblTbl21Score = New System.Windows.Forms.Label()
        Me.lblTable21 = New System.Windows.Forms.Label()
        Me.picTbl20 = New System.Windows.Forms.PictureBox()
        Me.lblTbl20Grade = New System.Windows.Forms.Label()
        Me.lblTbl20Score = New System.Windows.Forms.Label()
        Me.lblTable20 = New System.Windows.Forms.Label()
        Me.picTbl19 = New System.Windows.Forms.PictureBox()
        Me.lblTbl19Grade = New System.Windows.Forms.Label()
        Me.lblTbl19Score = New System.Windows.Forms.Label()
        Me.lblTable19 = New System.Windows.Forms.Label()
        Me.picTbl18 = New System.Windows.Forms.PictureBox()
        Me.lblTbl18Grade = New System.Windows.Forms.Label()
        Me.lblTbl18Score = New System.Windows.Forms.Label()
        Me.lblTable18 = New System.Windows.Forms.Label()
        Me.picTbl22 = New System.Windows.Forms.PictureBox()
        Me.lblTbl22Grade = New System.Windows.Forms.Label()
        Me.lblTbl22Score = New System.Windows.Forms.Label()
        Me.lblTable22 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.lblMCGrade = New System.Windows.Forms.Label()
        Me.lblMCTotal = New System.Windows.Forms.Label()
        Me.lblTotalMC = New System.Windows.Forms.Label()
        Me.lblTotalCR = New System.Windows.Forms.Label()
        Me.lblCRGrade = New System.Windows.Forms.Label()
        Me.lblCRTotal = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        CType(Me.picTbl01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdClose
        '
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdClose.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Location = New System.Drawing.Point(342, 633)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(125, 25)
        Me.cmdClose.TabIndex = 3
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'lblTable01
        '
        Me.lblTable01.AutoSize = True
        Me.lblTable01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable01.Location = New System.Drawing.Point(40, 136)
        Me.lblTable01.Name = "lblTable01"
        Me.lblTable01.Size = New System.Drawing.Size(188, 16)
        Me.lblTable01.TabIndex = 37
        Me.lblTable01.Text = "Personal Financial Planning"
        '
        'lblTbl01Score
        '
        Me.lblTbl01Score.AutoSize = True
        Me.lblTbl01Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl01Score.Location = New System.Drawing.Point(256, 136)
        Me.lblTbl01Score.Name = "lblTbl01Score"
        Me.lblTbl01Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl01Score.TabIndex = 38
        Me.lblTbl01Score.Text = "1/1"
        '
        'lblTbl02Score
        '
        Me.lblTbl02Score.AutoSize = True
        Me.lblTbl02Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl02Score.Location = New System.Drawing.Point(256, 160)
        Me.lblTbl02Score.Name = "lblTbl02Score"
        Me.lblTbl02Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl02Score.TabIndex = 40
        Me.lblTbl02Score.Text = "1/1"
        '
        'lblTable02
        '
        Me.lblTable02.AutoSize = True
        Me.lblTable02.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable02.Location = New System.Drawing.Point(40, 160)
        Me.lblTable02.Name = "lblTable02"
        Me.lblTable02.Size = New System.Drawing.Size(154, 16)
        Me.lblTable02.TabIndex = 39
        Me.lblTable02.Text = "Financial Management"
        '
        'lblTbl03Score
        '
        Me.lblTbl03Score.AutoSize = True
        Me.lblTbl03Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl03Score.Location = New System.Drawing.Point(256, 184)
        Me.lblTbl03Score.Name = "lblTbl03Score"
        Me.lblTbl03Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl03Score.TabIndex = 42
        Me.lblTbl03Score.Text = "1/1"
        '
        'lblTable03
        '
        Me.lblTable03.AutoSize = True
        Me.lblTable03.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable03.Location = New System.Drawing.Point(40, 184)
        Me.lblTable03.Name = "lblTable03"
        Me.lblTable03.Size = New System.Drawing.Size(107, 16)
        Me.lblTable03.TabIndex = 41
        Me.lblTable03.Text = "Personal Assets"
        '
        'lblTbl03Grade
        '
        Me.lblTbl03Grade.AutoSize = True
        Me.lblTbl03Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl03Grade.Location = New System.Drawing.Point(336, 184)
        Me.lblTbl03Grade.Name = "lblTbl03Grade"
        Me.lblTbl03Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl03Grade.TabIndex = 56
        Me.lblTbl03Grade.Text = "0%"
        '
        'lblTbl02Grade
        '
        Me.lblTbl02Grade.AutoSize = True
        Me.lblTbl02Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl02Grade.Location = New System.Drawing.Point(336, 160)
        Me.lblTbl02Grade.Name = "lblTbl02Grade"
        Me.lblTbl02Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl02Grade.TabIndex = 55
        Me.lblTbl02Grade.Text = "0%"
        '
        'lblTbl01Grade
        '
        Me.lblTbl01Grade.AutoSize = True
        Me.lblTbl01Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl01Grade.Location = New System.Drawing.Point(336, 136)
        Me.lblTbl01Grade.Name = "lblTbl01Grade"
        Me.lblTbl01Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl01Grade.TabIndex = 54
        Me.lblTbl01Grade.Text = "0%"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(216, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(394, 29)
        Me.Label1.TabIndex = 148
        Me.Label1.Text = "Strategic Study Aid - Report Card"
        '
        'lblFinalScore
        '
        Me.lblFinalScore.AutoSize = True
        Me.lblFinalScore.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinalScore.Location = New System.Drawing.Point(320, 560)
        Me.lblFinalScore.Name = "lblFinalScore"
        Me.lblFinalScore.Size = New System.Drawing.Size(44, 29)
        Me.lblFinalScore.TabIndex = 164
        Me.lblFinalScore.Text = "0%"
        '
        'lblFinalTotal
        '
        Me.lblFinalTotal.AutoSize = True
        Me.lblFinalTotal.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinalTotal.Location = New System.Drawing.Point(216, 560)
        Me.lblFinalTotal.Name = "lblFinalTotal"
        Me.lblFinalTotal.Size = New System.Drawing.Size(46, 29)
        Me.lblFinalTotal.TabIndex = 163
        Me.lblFinalTotal.Text = "1/1"
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Location = New System.Drawing.Point(24, 560)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(166, 29)
        Me.lblTotal.TabIndex = 165
        Me.lblTotal.Text = "Overall Score"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(88, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 18)
        Me.Label2.TabIndex = 166
        Me.Label2.Text = "Topic"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(320, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 18)
        Me.Label3.TabIndex = 167
        Me.Label3.Text = "Score"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(240, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 36)
        Me.Label4.TabIndex = 168
        Me.Label4.Text = "Total " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Correct"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(744, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 18)
        Me.Label5.TabIndex = 169
        Me.Label5.Text = "Score"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(664, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 36)
        Me.Label6.TabIndex = 170
        Me.Label6.Text = "Total " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Marks"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(480, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 18)
        Me.Label7.TabIndex = 171
        Me.Label7.Text = "Topic"
        '
        'lblComment
        '
        Me.lblComment.AutoSize = True
        Me.lblComment.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComment.ForeColor = System.Drawing.Color.Blue
        Me.lblComment.Location = New System.Drawing.Point(248, 536)
        Me.lblComment.Name = "lblComment"
        Me.lblComment.Size = New System.Drawing.Size(83, 19)
        Me.lblComment.TabIndex = 172
        Me.lblComment.Text = "Good job!"
        '
        'picTbl01
        '
        Me.picTbl01.Image = CType(resources.GetObject("picTbl01.Image"), System.Drawing.Image)
        Me.picTbl01.InitialImage = CType(resources.GetObject("picTbl01.InitialImage"), System.Drawing.Image)
        Me.picTbl01.Location = New System.Drawing.Point(16, 136)
        Me.picTbl01.Name = "picTbl01"
        Me.picTbl01.Size = New System.Drawing.Size(16, 16)
        Me.picTbl01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl01.TabIndex = 173
        Me.picTbl01.TabStop = False
        Me.picTbl01.Visible = False
        '
        'picTbl02
        '
        Me.picTbl02.Image = CType(resources.GetObject("picTbl02.Image"), System.Drawing.Image)
        Me.picTbl02.InitialImage = CType(resources.GetObject("picTbl02.InitialImage"), System.Drawing.Image)
        Me.picTbl02.Location = New System.Drawing.Point(16, 160)
        Me.picTbl02.Name = "picTbl02"
        Me.picTbl02.Size = New System.Drawing.Size(16, 16)
        Me.picTbl02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl02.TabIndex = 174
        Me.picTbl02.TabStop = False
        Me.picTbl02.Visible = False
        '
        'picTbl03
        '
        Me.picTbl03.Image = CType(resources.GetObject("picTbl03.Image"), System.Drawing.Image)
        Me.picTbl03.InitialImage = CType(resources.GetObject("picTbl03.InitialImage"), System.Drawing.Image)
        Me.picTbl03.Location = New System.Drawing.Point(16, 184)
        Me.picTbl03.Name = "picTbl03"
        Me.picTbl03.Size = New System.Drawing.Size(16, 16)
        Me.picTbl03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl03.TabIndex = 175
        Me.picTbl03.TabStop = False
        Me.picTbl03.Visible = False
        '
        'picTbl04
        '
        Me.picTbl04.Image = CType(resources.GetObject("picTbl04.Image"), System.Drawing.Image)
        Me.picTbl04.InitialImage = CType(resources.GetObject("picTbl04.InitialImage"), System.Drawing.Image)
        Me.picTbl04.Location = New System.Drawing.Point(16, 208)
        Me.picTbl04.Name = "picTbl04"
        Me.picTbl04.Size = New System.Drawing.Size(16, 16)
        Me.picTbl04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl04.TabIndex = 217
        Me.picTbl04.TabStop = False
        Me.picTbl04.Visible = False
        '
        'lblTbl04Grade
        '
        Me.lblTbl04Grade.AutoSize = True
        Me.lblTbl04Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl04Grade.Location = New System.Drawing.Point(336, 208)
        Me.lblTbl04Grade.Name = "lblTbl04Grade"
        Me.lblTbl04Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl04Grade.TabIndex = 216
        Me.lblTbl04Grade.Text = "0%"
        '
        'lblTbl04Score
        '
        Me.lblTbl04Score.AutoSize = True
        Me.lblTbl04Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl04Score.Location = New System.Drawing.Point(256, 208)
        Me.lblTbl04Score.Name = "lblTbl04Score"
        Me.lblTbl04Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl04Score.TabIndex = 215
        Me.lblTbl04Score.Text = "1/1"
        '
        'lblTable04
        '
        Me.lblTable04.AutoSize = True
        Me.lblTable04.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable04.Location = New System.Drawing.Point(40, 208)
        Me.lblTable04.Name = "lblTable04"
        Me.lblTable04.Size = New System.Drawing.Size(132, 16)
        Me.lblTable04.TabIndex = 214
        Me.lblTable04.Text = "Education Planning"
        '
        'picTbl05
        '
        Me.picTbl05.Image = CType(resources.GetObject("picTbl05.Image"), System.Drawing.Image)
        Me.picTbl05.InitialImage = CType(resources.GetObject("picTbl05.InitialImage"), System.Drawing.Image)
        Me.picTbl05.Location = New System.Drawing.Point(16, 232)
        Me.picTbl05.Name = "picTbl05"
        Me.picTbl05.Size = New System.Drawing.Size(16, 16)
        Me.picTbl05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl05.TabIndex = 221
        Me.picTbl05.TabStop = False
        Me.picTbl05.Visible = False
        '
        'lblTbl05Grade
        '
        Me.lblTbl05Grade.AutoSize = True
        Me.lblTbl05Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl05Grade.Location = New System.Drawing.Point(336, 232)
        Me.lblTbl05Grade.Name = "lblTbl05Grade"
        Me.lblTbl05Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl05Grade.TabIndex = 220
        Me.lblTbl05Grade.Text = "0%"
        '
        'lblTbl05Score
        '
        Me.lblTbl05Score.AutoSize = True
        Me.lblTbl05Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl05Score.Location = New System.Drawing.Point(256, 232)
        Me.lblTbl05Score.Name = "lblTbl05Score"
        Me.lblTbl05Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl05Score.TabIndex = 219
        Me.lblTbl05Score.Text = "1/1"
        '
        'lblTable05
        '
        Me.lblTable05.AutoSize = True
        Me.lblTable05.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable05.Location = New System.Drawing.Point(40, 232)
        Me.lblTable05.Name = "lblTable05"
        Me.lblTable05.Size = New System.Drawing.Size(143, 16)
        Me.lblTable05.TabIndex = 218
        Me.lblTable05.Text = "Income Tax Planning"
        '
        'picTbl06
        '
        Me.picTbl06.Image = CType(resources.GetObject("picTbl06.Image"), System.Drawing.Image)
        Me.picTbl06.InitialImage = CType(resources.GetObject("picTbl06.InitialImage"), System.Drawing.Image)
        Me.picTbl06.Location = New System.Drawing.Point(16, 256)
        Me.picTbl06.Name = "picTbl06"
        Me.picTbl06.Size = New System.Drawing.Size(16, 16)
        Me.picTbl06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl06.TabIndex = 225
        Me.picTbl06.TabStop = False
        Me.picTbl06.Visible = False
        '
        'lblTbl06Grade
        '
        Me.lblTbl06Grade.AutoSize = True
        Me.lblTbl06Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl06Grade.Location = New System.Drawing.Point(336, 256)
        Me.lblTbl06Grade.Name = "lblTbl06Grade"
        Me.lblTbl06Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl06Grade.TabIndex = 224
        Me.lblTbl06Grade.Text = "0%"
        '
        'lblTbl06Score
        '
        Me.lblTbl06Score.AutoSize = True
        Me.lblTbl06Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl06Score.Location = New System.Drawing.Point(256, 256)
        Me.lblTbl06Score.Name = "lblTbl06Score"
        Me.lblTbl06Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl06Score.TabIndex = 223
        Me.lblTbl06Score.Text = "1/1"
        '
        'lblTable06
        '
        Me.lblTable06.AutoSize = True
        Me.lblTable06.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable06.Location = New System.Drawing.Point(40, 256)
        Me.lblTable06.Name = "lblTable06"
        Me.lblTable06.Size = New System.Drawing.Size(138, 16)
        Me.lblTable06.TabIndex = 222
        Me.lblTable06.Text = "Investment Planning"
        '
        'picTbl07
        '
        Me.picTbl07.Image = CType(resources.GetObject("picTbl07.Image"), System.Drawing.Image)
        Me.picTbl07.InitialImage = CType(resources.GetObject("picTbl07.InitialImage"), System.Drawing.Image)
        Me.picTbl07.Location = New System.Drawing.Point(16, 280)
        Me.picTbl07.Name = "picTbl07"
        Me.picTbl07.Size = New System.Drawing.Size(16, 16)
        Me.picTbl07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl07.TabIndex = 229
        Me.picTbl07.TabStop = False
        Me.picTbl07.Visible = False
        '
        'lblTbl07Grade
        '
        Me.lblTbl07Grade.AutoSize = True
        Me.lblTbl07Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl07Grade.Location = New System.Drawing.Point(336, 280)
        Me.lblTbl07Grade.Name = "lblTbl07Grade"
        Me.lblTbl07Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl07Grade.TabIndex = 228
        Me.lblTbl07Grade.Text = "0%"
        '
        'lblTbl07Score
        '
        Me.lblTbl07Score.AutoSize = True
        Me.lblTbl07Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl07Score.Location = New System.Drawing.Point(256, 280)
        Me.lblTbl07Score.Name = "lblTbl07Score"
        Me.lblTbl07Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl07Score.TabIndex = 227
        Me.lblTbl07Score.Text = "1/1"
        '
        'lblTable07
        '
        Me.lblTable07.AutoSize = True
        Me.lblTable07.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable07.Location = New System.Drawing.Point(40, 280)
        Me.lblTable07.Name = "lblTable07"
        Me.lblTable07.Size = New System.Drawing.Size(139, 16)
        Me.lblTable07.TabIndex = 226
        Me.lblTable07.Text = "Retirement Planning"
        '
        'picTbl08
        '
        Me.picTbl08.Image = CType(resources.GetObject("picTbl08.Image"), System.Drawing.Image)
        Me.picTbl08.InitialImage = CType(resources.GetObject("picTbl08.InitialImage"), System.Drawing.Image)
        Me.picTbl08.Location = New System.Drawing.Point(16, 304)
        Me.picTbl08.Name = "picTbl08"
        Me.picTbl08.Size = New System.Drawing.Size(16, 16)
        Me.picTbl08.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl08.TabIndex = 233
        Me.picTbl08.TabStop = False
        Me.picTbl08.Visible = False
        '
        'lblTbl08Grade
        '
        Me.lblTbl08Grade.AutoSize = True
        Me.lblTbl08Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl08Grade.Location = New System.Drawing.Point(336, 304)
        Me.lblTbl08Grade.Name = "lblTbl08Grade"
        Me.lblTbl08Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl08Grade.TabIndex = 232
        Me.lblTbl08Grade.Text = "0%"
        '
        'lblTbl08Score
        '
        Me.lblTbl08Score.AutoSize = True
        Me.lblTbl08Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl08Score.Location = New System.Drawing.Point(256, 304)
        Me.lblTbl08Score.Name = "lblTbl08Score"
        Me.lblTbl08Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl08Score.TabIndex = 231
        Me.lblTbl08Score.Text = "1/1"
        '
        'lblTable08
        '
        Me.lblTable08.AutoSize = True
        Me.lblTable08.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable08.Location = New System.Drawing.Point(40, 304)
        Me.lblTable08.Name = "lblTable08"
        Me.lblTable08.Size = New System.Drawing.Size(121, 16)
        Me.lblTable08.TabIndex = 230
        Me.lblTable08.Text = "Risk Management"
        '
        'picTbl09
        '
        Me.picTbl09.Image = CType(resources.GetObject("picTbl09.Image"), System.Drawing.Image)
        Me.picTbl09.InitialImage = CType(resources.GetObject("picTbl09.InitialImage"), System.Drawing.Image)
        Me.picTbl09.Location = New System.Drawing.Point(16, 328)
        Me.picTbl09.Name = "picTbl09"
        Me.picTbl09.Size = New System.Drawing.Size(16, 16)
        Me.picTbl09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl09.TabIndex = 237
        Me.picTbl09.TabStop = False
        Me.picTbl09.Visible = False
        '
        'lblTbl09Grade
        '
        Me.lblTbl09Grade.AutoSize = True
        Me.lblTbl09Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl09Grade.Location = New System.Drawing.Point(336, 328)
        Me.lblTbl09Grade.Name = "lblTbl09Grade"
        Me.lblTbl09Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl09Grade.TabIndex = 236
        Me.lblTbl09Grade.Text = "0%"
        '
        'lblTbl09Score
        '
        Me.lblTbl09Score.AutoSize = True
        Me.lblTbl09Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl09Score.Location = New System.Drawing.Point(256, 328)
        Me.lblTbl09Score.Name = "lblTbl09Score"
        Me.lblTbl09Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl09Score.TabIndex = 235
        Me.lblTbl09Score.Text = "1/1"
        '
        'lblTable09
        '
        Me.lblTable09.AutoSize = True
        Me.lblTable09.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable09.Location = New System.Drawing.Point(40, 328)
        Me.lblTable09.Name = "lblTable09"
        Me.lblTable09.Size = New System.Drawing.Size(107, 16)
        Me.lblTable09.TabIndex = 234
        Me.lblTable09.Text = "Estate Planning"
        '
        'picTbl10
        '
        Me.picTbl10.Image = CType(resources.GetObject("picTbl10.Image"), System.Drawing.Image)
        Me.picTbl10.InitialImage = CType(resources.GetObject("picTbl10.InitialImage"), System.Drawing.Image)
        Me.picTbl10.Location = New System.Drawing.Point(408, 312)
        Me.picTbl10.Name = "picTbl10"
        Me.picTbl10.Size = New System.Drawing.Size(16, 16)
        Me.picTbl10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl10.TabIndex = 245
        Me.picTbl10.TabStop = False
        Me.picTbl10.Visible = False
        '
        'lblTbl10Grade
        '
        Me.lblTbl10Grade.AutoSize = True
        Me.lblTbl10Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl10Grade.Location = New System.Drawing.Point(760, 312)
        Me.lblTbl10Grade.Name = "lblTbl10Grade"
        Me.lblTbl10Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl10Grade.TabIndex = 244
        Me.lblTbl10Grade.Text = "0%"
        '
        'lblTbl10Score
        '
        Me.lblTbl10Score.AutoSize = True
        Me.lblTbl10Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl10Score.Location = New System.Drawing.Point(680, 312)
        Me.lblTbl10Score.Name = "lblTbl10Score"
        Me.lblTbl10Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl10Score.TabIndex = 243
        Me.lblTbl10Score.Text = "1/1"
        '
        'lblTable10
        '
        Me.lblTable10.AutoSize = True
        Me.lblTable10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable10.Location = New System.Drawing.Point(432, 312)
        Me.lblTable10.Name = "lblTable10"
        Me.lblTable10.Size = New System.Drawing.Size(145, 32)
        Me.lblTable10.TabIndex = 242
        Me.lblTable10.Text = "Education Planning &&" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Home Ownership"
        '
        'picTbl11
        '
        Me.picTbl11.Image = CType(resources.GetObject("picTbl11.Image"), System.Drawing.Image)
        Me.picTbl11.InitialImage = CType(resources.GetObject("picTbl11.InitialImage"), System.Drawing.Image)
        Me.picTbl11.Location = New System.Drawing.Point(408, 352)
        Me.picTbl11.Name = "picTbl11"
        Me.picTbl11.Size = New System.Drawing.Size(16, 16)
        Me.picTbl11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl11.TabIndex = 249
        Me.picTbl11.TabStop = False
        Me.picTbl11.Visible = False
        '
        'lblTbl11Grade
        '
        Me.lblTbl11Grade.AutoSize = True
        Me.lblTbl11Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl11Grade.Location = New System.Drawing.Point(760, 352)
        Me.lblTbl11Grade.Name = "lblTbl11Grade"
        Me.lblTbl11Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl11Grade.TabIndex = 248
        Me.lblTbl11Grade.Text = "0%"
        '
        'lblTbl11Score
        '
        Me.lblTbl11Score.AutoSize = True
        Me.lblTbl11Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl11Score.Location = New System.Drawing.Point(680, 352)
        Me.lblTbl11Score.Name = "lblTbl11Score"
        Me.lblTbl11Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl11Score.TabIndex = 247
        Me.lblTbl11Score.Text = "1/1"
        '
        'lblTable11
        '
        Me.lblTable11.AutoSize = True
        Me.lblTable11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable11.Location = New System.Drawing.Point(432, 352)
        Me.lblTable11.Name = "lblTable11"
        Me.lblTable11.Size = New System.Drawing.Size(148, 16)
        Me.lblTable11.TabIndex = 246
        Me.lblTable11.Text = "Income Tax Questions"
        '
        'picTbl12
        '
        Me.picTbl12.Image = CType(resources.GetObject("picTbl12.Image"), System.Drawing.Image)
        Me.picTbl12.InitialImage = CType(resources.GetObject("picTbl12.InitialImage"), System.Drawing.Image)
        Me.picTbl12.Location = New System.Drawing.Point(408, 376)
        Me.picTbl12.Name = "picTbl12"
        Me.picTbl12.Size = New System.Drawing.Size(16, 16)
        Me.picTbl12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl12.TabIndex = 253
        Me.picTbl12.TabStop = False
        Me.picTbl12.Visible = False
        '
        'lblTbl12Grade
        '
        Me.lblTbl12Grade.AutoSize = True
        Me.lblTbl12Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl12Grade.Location = New System.Drawing.Point(760, 376)
        Me.lblTbl12Grade.Name = "lblTbl12Grade"
        Me.lblTbl12Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl12Grade.TabIndex = 252
        Me.lblTbl12Grade.Text = "0%"
        '
        'lblTbl12Score
        '
        Me.lblTbl12Score.AutoSize = True
        Me.lblTbl12Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl12Score.Location = New System.Drawing.Point(680, 376)
        Me.lblTbl12Score.Name = "lblTbl12Score"
        Me.lblTbl12Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl12Score.TabIndex = 251
        Me.lblTbl12Score.Text = "1/1"
        '
        'lblTable12
        '
        Me.lblTable12.AutoSize = True
        Me.lblTable12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable12.Location = New System.Drawing.Point(432, 376)
        Me.lblTable12.Name = "lblTable12"
        Me.lblTable12.Size = New System.Drawing.Size(193, 16)
        Me.lblTable12.TabIndex = 250
        Me.lblTable12.Text = "Investment && Estate Planning"
        '
        'picTbl13
        '
        Me.picTbl13.Image = CType(resources.GetObject("picTbl13.Image"), System.Drawing.Image)
        Me.picTbl13.InitialImage = CType(resources.GetObject("picTbl13.InitialImage"), System.Drawing.Image)
        Me.picTbl13.Location = New System.Drawing.Point(408, 400)
        Me.picTbl13.Name = "picTbl13"
        Me.picTbl13.Size = New System.Drawing.Size(16, 16)
        Me.picTbl13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl13.TabIndex = 257
        Me.picTbl13.TabStop = False
        Me.picTbl13.Visible = False
        '
        'lblTbl13Grade
        '
        Me.lblTbl13Grade.AutoSize = True
        Me.lblTbl13Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl13Grade.Location = New System.Drawing.Point(760, 400)
        Me.lblTbl13Grade.Name = "lblTbl13Grade"
        Me.lblTbl13Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl13Grade.TabIndex = 256
        Me.lblTbl13Grade.Text = "0%"
        '
        'lblTbl13Score
        '
        Me.lblTbl13Score.AutoSize = True
        Me.lblTbl13Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl13Score.Location = New System.Drawing.Point(680, 400)
        Me.lblTbl13Score.Name = "lblTbl13Score"
        Me.lblTbl13Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl13Score.TabIndex = 255
        Me.lblTbl13Score.Text = "1/1"
        '
        'lblTable13
        '
        Me.lblTable13.AutoSize = True
        Me.lblTable13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable13.Location = New System.Drawing.Point(432, 400)
        Me.lblTable13.Name = "lblTable13"
        Me.lblTable13.Size = New System.Drawing.Size(137, 32)
        Me.lblTable13.TabIndex = 254
        Me.lblTable13.Text = "Estate, Retirement &&" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Risk Management"
        '
        'picTbl17
        '
        Me.picTbl17.Image = CType(resources.GetObject("picTbl17.Image"), System.Drawing.Image)
        Me.picTbl17.InitialImage = CType(resources.GetObject("picTbl17.InitialImage"), System.Drawing.Image)
        Me.picTbl17.Location = New System.Drawing.Point(408, 136)
        Me.picTbl17.Name = "picTbl17"
        Me.picTbl17.Size = New System.Drawing.Size(16, 16)
        Me.picTbl17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl17.TabIndex = 273
        Me.picTbl17.TabStop = False
        Me.picTbl17.Visible = False
        '
        'lblTbl17Grade
        '
        Me.lblTbl17Grade.AutoSize = True
        Me.lblTbl17Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl17Grade.Location = New System.Drawing.Point(760, 136)
        Me.lblTbl17Grade.Name = "lblTbl17Grade"
        Me.lblTbl17Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl17Grade.TabIndex = 272
        Me.lblTbl17Grade.Text = "0%"
        '
        'lblTbl17Score
        '
        Me.lblTbl17Score.AutoSize = True
        Me.lblTbl17Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl17Score.Location = New System.Drawing.Point(680, 136)
        Me.lblTbl17Score.Name = "lblTbl17Score"
        Me.lblTbl17Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl17Score.TabIndex = 271
        Me.lblTbl17Score.Text = "1/1"
        '
        'lblTable17
        '
        Me.lblTable17.AutoSize = True
        Me.lblTable17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable17.Location = New System.Drawing.Point(432, 136)
        Me.lblTable17.Name = "lblTable17"
        Me.lblTable17.Size = New System.Drawing.Size(222, 16)
        Me.lblTable17.TabIndex = 270
        Me.lblTable17.Text = "Employment - Jacuzzi Case Study"
        '
        'picTbl16
        '
        Me.picTbl16.Image = CType(resources.GetObject("picTbl16.Image"), System.Drawing.Image)
        Me.picTbl16.InitialImage = CType(resources.GetObject("picTbl16.InitialImage"), System.Drawing.Image)
        Me.picTbl16.Location = New System.Drawing.Point(408, 520)
        Me.picTbl16.Name = "picTbl16"
        Me.picTbl16.Size = New System.Drawing.Size(16, 16)
        Me.picTbl16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl16.TabIndex = 269
        Me.picTbl16.TabStop = False
        Me.picTbl16.Visible = False
        '
        'lblTbl16Grade
        '
        Me.lblTbl16Grade.AutoSize = True
        Me.lblTbl16Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl16Grade.Location = New System.Drawing.Point(760, 520)
        Me.lblTbl16Grade.Name = "lblTbl16Grade"
        Me.lblTbl16Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl16Grade.TabIndex = 268
        Me.lblTbl16Grade.Text = "0%"
        '
        'lblTbl16Score
        '
        Me.lblTbl16Score.AutoSize = True
        Me.lblTbl16Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl16Score.Location = New System.Drawing.Point(680, 520)
        Me.lblTbl16Score.Name = "lblTbl16Score"
        Me.lblTbl16Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl16Score.TabIndex = 267
        Me.lblTbl16Score.Text = "1/1"
        '
        'lblTable16
        '
        Me.lblTable16.AutoSize = True
        Me.lblTable16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable16.Location = New System.Drawing.Point(432, 520)
        Me.lblTable16.Name = "lblTable16"
        Me.lblTable16.Size = New System.Drawing.Size(175, 32)
        Me.lblTable16.TabIndex = 266
        Me.lblTable16.Text = "Income Tax, Risk, Estate &&" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Standards"
        '
        'picTbl15
        '
        Me.picTbl15.Image = CType(resources.GetObject("picTbl15.Image"), System.Drawing.Image)
        Me.picTbl15.InitialImage = CType(resources.GetObject("picTbl15.InitialImage"), System.Drawing.Image)
        Me.picTbl15.Location = New System.Drawing.Point(408, 480)
        Me.picTbl15.Name = "picTbl15"
        Me.picTbl15.Size = New System.Drawing.Size(16, 16)
        Me.picTbl15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl15.TabIndex = 265
        Me.picTbl15.TabStop = False
        Me.picTbl15.Visible = False
        '
        'lblTbl15Grade
        '
        Me.lblTbl15Grade.AutoSize = True
        Me.lblTbl15Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl15Grade.Location = New System.Drawing.Point(760, 480)
        Me.lblTbl15Grade.Name = "lblTbl15Grade"
        Me.lblTbl15Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl15Grade.TabIndex = 264
        Me.lblTbl15Grade.Text = "0%"
        '
        'lblTbl15Score
        '
        Me.lblTbl15Score.AutoSize = True
        Me.lblTbl15Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl15Score.Location = New System.Drawing.Point(680, 480)
        Me.lblTbl15Score.Name = "lblTbl15Score"
        Me.lblTbl15Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl15Score.TabIndex = 263
        Me.lblTbl15Score.Text = "1/1"
        '
        'lblTable15
        '
        Me.lblTable15.AutoSize = True
        Me.lblTable15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable15.Location = New System.Drawing.Point(432, 480)
        Me.lblTable15.Name = "lblTable15"
        Me.lblTable15.Size = New System.Drawing.Size(194, 32)
        Me.lblTable15.TabIndex = 262
        Me.lblTable15.Text = "Family, Financial, Investment" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&& Retirement"
        '
        'picTbl14
        '
        Me.picTbl14.Image = CType(resources.GetObject("picTbl14.Image"), System.Drawing.Image)
        Me.picTbl14.InitialImage = CType(resources.GetObject("picTbl14.InitialImage"), System.Drawing.Image)
        Me.picTbl14.Location = New System.Drawing.Point(408, 440)
        Me.picTbl14.Name = "picTbl14"
        Me.picTbl14.Size = New System.Drawing.Size(16, 16)
        Me.picTbl14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl14.TabIndex = 261
        Me.picTbl14.TabStop = False
        Me.picTbl14.Visible = False
        '
        'lblTbl14Grade
        '
        Me.lblTbl14Grade.AutoSize = True
        Me.lblTbl14Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl14Grade.Location = New System.Drawing.Point(760, 440)
        Me.lblTbl14Grade.Name = "lblTbl14Grade"
        Me.lblTbl14Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl14Grade.TabIndex = 260
        Me.lblTbl14Grade.Text = "0%"
        '
        'lblTbl14Score
        '
        Me.lblTbl14Score.AutoSize = True
        Me.lblTbl14Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl14Score.Location = New System.Drawing.Point(680, 440)
        Me.lblTbl14Score.Name = "lblTbl14Score"
        Me.lblTbl14Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl14Score.TabIndex = 259
        Me.lblTbl14Score.Text = "1/1"
        '
        'lblTable14
        '
        Me.lblTable14.AutoSize = True
        Me.lblTable14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable14.Location = New System.Drawing.Point(432, 440)
        Me.lblTable14.Name = "lblTable14"
        Me.lblTable14.Size = New System.Drawing.Size(203, 32)
        Me.lblTable14.TabIndex = 258
        Me.lblTable14.Text = "Financial Management, Home " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ownership && Investment"
        '
        'picTbl21
        '
        Me.picTbl21.Image = CType(resources.GetObject("picTbl21.Image"), System.Drawing.Image)
        Me.picTbl21.InitialImage = CType(resources.GetObject("picTbl21.InitialImage"), System.Drawing.Image)
        Me.picTbl21.Location = New System.Drawing.Point(408, 264)
        Me.picTbl21.Name = "picTbl21"
        Me.picTbl21.Size = New System.Drawing.Size(16, 16)
        Me.picTbl21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl21.TabIndex = 289
        Me.picTbl21.TabStop = False
        Me.picTbl21.Visible = False
        '
        'lblTbl21Grade
        '
        Me.lblTbl21Grade.AutoSize = True
        Me.lblTbl21Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl21Grade.Location = New System.Drawing.Point(760, 264)
        Me.lblTbl21Grade.Name = "lblTbl21Grade"
        Me.lblTbl21Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl21Grade.TabIndex = 288
        Me.lblTbl21Grade.Text = "0%"
        '
        'lblTbl21Score
        '
        Me.lblTbl21Score.AutoSize = True
        Me.lblTbl21Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl21Score.Location = New System.Drawing.Point(680, 264)
        Me.lblTbl21Score.Name = "lblTbl21Score"
        Me.lblTbl21Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl21Score.TabIndex = 287
        Me.lblTbl21Score.Text = "1/1"
        '
        'lblTable21
        '
        Me.lblTable21.AutoSize = True
        Me.lblTable21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable21.Location = New System.Drawing.Point(432, 264)
        Me.lblTable21.Name = "lblTable21"
        Me.lblTable21.Size = New System.Drawing.Size(208, 16)
        Me.lblTable21.TabIndex = 286
        Me.lblTable21.Text = "Partnership - Martin Case Study"
        '
        'picTbl20
        '
        Me.picTbl20.Image = CType(resources.GetObject("picTbl20.Image"), System.Drawing.Image)
        Me.picTbl20.InitialImage = CType(resources.GetObject("picTbl20.InitialImage"), System.Drawing.Image)
        Me.picTbl20.Location = New System.Drawing.Point(408, 224)
        Me.picTbl20.Name = "picTbl20"
        Me.picTbl20.Size = New System.Drawing.Size(16, 16)
        Me.picTbl20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl20.TabIndex = 285
        Me.picTbl20.TabStop = False
        Me.picTbl20.Visible = False
        '
        'lblTbl20Grade
        '
        Me.lblTbl20Grade.AutoSize = True
        Me.lblTbl20Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl20Grade.Location = New System.Drawing.Point(760, 224)
        Me.lblTbl20Grade.Name = "lblTbl20Grade"
        Me.lblTbl20Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl20Grade.TabIndex = 284
        Me.lblTbl20Grade.Text = "0%"
        '
        'lblTbl20Score
        '
        Me.lblTbl20Score.AutoSize = True
        Me.lblTbl20Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl20Score.Location = New System.Drawing.Point(680, 224)
        Me.lblTbl20Score.Name = "lblTbl20Score"
        Me.lblTbl20Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl20Score.TabIndex = 283
        Me.lblTbl20Score.Text = "1/1"
        '
        'lblTable20
        '
        Me.lblTable20.AutoSize = True
        Me.lblTable20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable20.Location = New System.Drawing.Point(432, 224)
        Me.lblTable20.Name = "lblTable20"
        Me.lblTable20.Size = New System.Drawing.Size(139, 32)
        Me.lblTable20.TabIndex = 282
        Me.lblTable20.Text = "Holding Company -" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Porteous Case Study"
        '
        'picTbl19
        '
        Me.picTbl19.Image = CType(resources.GetObject("picTbl19.Image"), System.Drawing.Image)
        Me.picTbl19.InitialImage = CType(resources.GetObject("picTbl19.InitialImage"), System.Drawing.Image)
        Me.picTbl19.Location = New System.Drawing.Point(408, 184)
        Me.picTbl19.Name = "picTbl19"
        Me.picTbl19.Size = New System.Drawing.Size(16, 16)
        Me.picTbl19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl19.TabIndex = 281
        Me.picTbl19.TabStop = False
        Me.picTbl19.Visible = False
        '
        'lblTbl19Grade
        '
        Me.lblTbl19Grade.AutoSize = True
        Me.lblTbl19Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl19Grade.Location = New System.Drawing.Point(760, 184)
        Me.lblTbl19Grade.Name = "lblTbl19Grade"
        Me.lblTbl19Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl19Grade.TabIndex = 280
        Me.lblTbl19Grade.Text = "0%"
        '
        'lblTbl19Score
        '
        Me.lblTbl19Score.AutoSize = True
        Me.lblTbl19Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl19Score.Location = New System.Drawing.Point(680, 184)
        Me.lblTbl19Score.Name = "lblTbl19Score"
        Me.lblTbl19Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl19Score.TabIndex = 279
        Me.lblTbl19Score.Text = "1/1"
        '
        'lblTable19
        '
        Me.lblTable19.AutoSize = True
        Me.lblTable19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable19.Location = New System.Drawing.Point(432, 184)
        Me.lblTable19.Name = "lblTable19"
        Me.lblTable19.Size = New System.Drawing.Size(141, 32)
        Me.lblTable19.TabIndex = 278
        Me.lblTable19.Text = "Financial Planning -" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Uxbridge Case Study"
        '
        'picTbl18
        '
        Me.picTbl18.Image = CType(resources.GetObject("picTbl18.Image"), System.Drawing.Image)
        Me.picTbl18.InitialImage = CType(resources.GetObject("picTbl18.InitialImage"), System.Drawing.Image)
        Me.picTbl18.Location = New System.Drawing.Point(408, 160)
        Me.picTbl18.Name = "picTbl18"
        Me.picTbl18.Size = New System.Drawing.Size(16, 16)
        Me.picTbl18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl18.TabIndex = 277
        Me.picTbl18.TabStop = False
        Me.picTbl18.Visible = False
        '
        'lblTbl18Grade
        '
        Me.lblTbl18Grade.AutoSize = True
        Me.lblTbl18Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl18Grade.Location = New System.Drawing.Point(760, 160)
        Me.lblTbl18Grade.Name = "lblTbl18Grade"
        Me.lblTbl18Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl18Grade.TabIndex = 276
        Me.lblTbl18Grade.Text = "0%"
        '
        'lblTbl18Score
        '
        Me.lblTbl18Score.AutoSize = True
        Me.lblTbl18Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl18Score.Location = New System.Drawing.Point(680, 160)
        Me.lblTbl18Score.Name = "lblTbl18Score"
        Me.lblTbl18Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl18Score.TabIndex = 275
        Me.lblTbl18Score.Text = "1/1"
        '
        'lblTable18
        '
        Me.lblTable18.AutoSize = True
        Me.lblTable18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable18.Location = New System.Drawing.Point(432, 160)
        Me.lblTable18.Name = "lblTable18"
        Me.lblTable18.Size = New System.Drawing.Size(223, 16)
        Me.lblTable18.TabIndex = 274
        Me.lblTable18.Text = "Estate Planning - Bigg Case Study"
        '
        'picTbl22
        '
        Me.picTbl22.Image = CType(resources.GetObject("picTbl22.Image"), System.Drawing.Image)
        Me.picTbl22.InitialImage = CType(resources.GetObject("picTbl22.InitialImage"), System.Drawing.Image)
        Me.picTbl22.Location = New System.Drawing.Point(408, 288)
        Me.picTbl22.Name = "picTbl22"
        Me.picTbl22.Size = New System.Drawing.Size(16, 16)
        Me.picTbl22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl22.TabIndex = 293
        Me.picTbl22.TabStop = False
        Me.picTbl22.Visible = False
        '
        'lblTbl22Grade
        '
        Me.lblTbl22Grade.AutoSize = True
        Me.lblTbl22Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl22Grade.Location = New System.Drawing.Point(760, 288)
        Me.lblTbl22Grade.Name = "lblTbl22Grade"
        Me.lblTbl22Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl22Grade.TabIndex = 292
        Me.lblTbl22Grade.Text = "0%"
        '
        'lblTbl22Score
        '
        Me.lblTbl22Score.AutoSize = True
        Me.lblTbl22Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl22Score.Location = New System.Drawing.Point(680, 288)
        Me.lblTbl22Score.Name = "lblTbl22Score"
        Me.lblTbl22Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl22Score.TabIndex = 291
        Me.lblTbl22Score.Text = "1/1"
        '
        'lblTable22
        '
        Me.lblTable22.AutoSize = True
        Me.lblTable22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable22.Location = New System.Drawing.Point(432, 288)
        Me.lblTable22.Name = "lblTable22"
        Me.lblTable22.Size = New System.Drawing.Size(194, 16)
        Me.lblTable22.TabIndex = 290
        Me.lblTable22.Text = "Insurance - Abbot Case Study"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(488, 64)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(249, 18)
        Me.Label47.TabIndex = 294
        Me.Label47.Text = "Constructed Response Questions"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(104, 64)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(196, 18)
        Me.Label48.TabIndex = 295
        Me.Label48.Text = "Multiple Choice Questions"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMCGrade
        '
        Me.lblMCGrade.AutoSize = True
        Me.lblMCGrade.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMCGrade.Location = New System.Drawing.Point(336, 360)
        Me.lblMCGrade.Name = "lblMCGrade"
        Me.lblMCGrade.Size = New System.Drawing.Size(29, 18)
        Me.lblMCGrade.TabIndex = 298
        Me.lblMCGrade.Text = "0%"
        '
        'lblMCTotal
        '
        Me.lblMCTotal.AutoSize = True
        Me.lblMCTotal.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMCTotal.Location = New System.Drawing.Point(248, 360)
        Me.lblMCTotal.Name = "lblMCTotal"
        Me.lblMCTotal.Size = New System.Drawing.Size(28, 18)
        Me.lblMCTotal.TabIndex = 297
        Me.lblMCTotal.Text = "1/1"
        '
        'lblTotalMC
        '
        Me.lblTotalMC.AutoSize = True
        Me.lblTotalMC.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalMC.Location = New System.Drawing.Point(40, 360)
        Me.lblTotalMC.Name = "lblTotalMC"
        Me.lblTotalMC.Size = New System.Drawing.Size(167, 18)
        Me.lblTotalMC.TabIndex = 300
        Me.lblTotalMC.Text = "Total - Multiple Choice"
        Me.lblTotalMC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalCR
        '
        Me.lblTotalCR.AutoSize = True
        Me.lblTotalCR.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalCR.Location = New System.Drawing.Point(432, 568)
        Me.lblTotalCR.Name = "lblTotalCR"
        Me.lblTotalCR.Size = New System.Drawing.Size(220, 18)
        Me.lblTotalCR.TabIndex = 303
        Me.lblTotalCR.Text = "Total - Constructed Response"
        Me.lblTotalCR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCRGrade
        '
        Me.lblCRGrade.AutoSize = True
        Me.lblCRGrade.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCRGrade.Location = New System.Drawing.Point(760, 568)
        Me.lblCRGrade.Name = "lblCRGrade"
        Me.lblCRGrade.Size = New System.Drawing.Size(29, 18)
        Me.lblCRGrade.TabIndex = 302
        Me.lblCRGrade.Text = "0%"
        '
        'lblCRTotal
        '
        Me.lblCRTotal.AutoSize = True
        Me.lblCRTotal.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCRTotal.Location = New System.Drawing.Point(680, 568)
        Me.lblCRTotal.Name = "lblCRTotal"
        Me.lblCRTotal.Size = New System.Drawing.Size(28, 18)
        Me.lblCRTotal.TabIndex = 301
        Me.lblCRTotal.Text = "1/1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(72, 608)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(689, 16)
        Me.Label8.TabIndex = 304
        Me.Label8.Text = "A checkmark indicates that a section is complete.  Only completed sections are inc" & _
    "luded in the Final Score."
        '
        'frmReportCard2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(839, 670)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblTotalCR)
        Me.Controls.Add(Me.lblCRGrade)
        Me.Controls.Add(Me.lblCRTotal)
        Me.Controls.Add(Me.lblTotalMC)
        Me.Controls.Add(Me.lblMCGrade)
        Me.Controls.Add(Me.lblMCTotal)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.picTbl22)
        Me.Controls.Add(Me.lblTbl22Grade)
        Me.Controls.Add(Me.lblTbl22Score)
        Me.Controls.Add(Me.lblTable22)
        Me.Controls.Add(Me.picTbl21)
        Me.Controls.Add(Me.lblTbl21Grade)
        Me.Controls.Add(Me.lblTbl21Score)
        Me.Controls.Add(Me.lblTable21)
        Me.Controls.Add(Me.picTbl20)
        Me.Controls.Add(Me.lblTbl20Grade)
        Me.Controls.Add(Me.lblTbl20Score)
        Me.Controls.Add(Me.lblTable20)
        Me.Controls.Add(Me.picTbl19)
        Me.Controls.Add(Me.lblTbl19Grade)
        Me.Controls.Add(Me.lblTbl19Score)
        Me.Controls.Add(Me.lblTable19)
        Me.Controls.Add(Me.picTbl18)
        Me.Controls.Add(Me.lblTbl18Grade)
        Me.Controls.Add(Me.lblTbl18Score)
        Me.Controls.Add(Me.lblTable18)
        Me.Controls.Add(Me.picTbl17)
        Me.Controls.Add(Me.lblTbl17Grade)
        Me.Controls.Add(Me.lblTbl17Score)
        Me.Controls.Add(Me.lblTable17)
        Me.Controls.Add(Me.picTbl16)
        Me.Controls.Add(Me.lblTbl16Grade)
        Me.Controls.Add(Me.lblTbl16Score)
        Me.Controls.Add(Me.lblTable16)
        Me.Controls.Add(Me.picTbl15)
        Me.Controls.Add(Me.lblTbl15Grade)
        Me.Controls.Add(Me.lblTbl15Score)
        Me.Controls.Add(Me.lblTable15)
        Me.Controls.Add(Me.picTbl14)
        Me.Controls.Add(Me.lblTbl14Grade)
        Me.Controls.Add(Me.lblTbl14Score)
        Me.Controls.Add(Me.lblTable14)
        Me.Controls.Add(Me.picTbl13)
        Me.Controls.Add(Me.lblTbl13Grade)
        Me.Controls.Add(Me.lblTbl13Score)
        Me.Controls.Add(Me.lblTable13)
        Me.Controls.Add(Me.picTbl12)
        Me.Controls.Add(Me.lblTbl12Grade)
        Me.Controls.Add(Me.lblTbl12Score)
        Me.Controls.Add(Me.lblTable12)
        Me.Controls.Add(Me.picTbl11)
        Me.Controls.Add(Me.lblTbl11Grade)
        Me.Controls.Add(Me.lblTbl11Score)
        Me.Controls.Add(Me.lblTable11)
        Me.Controls.Add(Me.picTbl10)
        Me.Controls.Add(Me.lblTbl10Grade)
        Me.Controls.Add(Me.lblTbl10Score)
        Me.Controls.Add(Me.lblTable10)
        Me.Controls.Add(Me.picTbl09)
        Me.Controls.Add(Me.lblTbl09Grade)
        Me.Controls.Add(Me.lblTbl09Score)
        Me.Controls.Add(Me.lblTable09)
        Me.Controls.Add(Me.picTbl08)
        Me.Controls.Add(Me.lblTbl08Grade)
        Me.Controls.Add(Me.lblTbl08Score)
        Me.Controls.Add(Me.lblTable08)
        Me.Controls.Add(Me.picTbl07)
        Me.Controls.Add(Me.lblTbl07Grade)
        Me.Controls.Add(Me.lblTbl07Score)
        Me.Controls.Add(Me.lblTable07)
        Me.Controls.Add(Me.picTbl06)
        Me.Controls.Add(Me.lblTbl06Grade)
        Me.Controls.Add(Me.lblTbl06Score)
        Me.Controls.Add(Me.lblTable06)
        Me.Controls.Add(Me.picTbl05)
        Me.Controls.Add(Me.lblTbl05Grade)
        Me.Controls.Add(Me.lblTbl05Score)
        Me.Controls.Add(Me.lblTable05)
        Me.Controls.Add(Me.picTbl04)
        Me.Controls.Add(Me.lblTbl04Grade)
        Me.Controls.Add(Me.lblTbl04Score)
        Me.Controls.Add(Me.lblTable04)
        Me.Controls.Add(Me.picTbl03)
        Me.Controls.Add(Me.picTbl02)
        Me.Controls.Add(Me.picTbl01)
        Me.Controls.Add(Me.lblComment)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.lblFinalScore)
        Me.Controls.Add(Me.lblFinalTotal)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblTbl03Grade)
        Me.Controls.Add(Me.lblTbl02Grade)
        Me.Controls.Add(Me.lblTbl01Grade)
        Me.Controls.Add(Me.lblTbl03Score)
        Me.Controls.Add(Me.lblTable03)
        Me.Controls.Add(Me.lblTbl02Score)
        Me.Controls.Add(Me.lblTable02)
        Me.Controls.Add(Me.lblTbl01Score)
        Me.Controls.Add(Me.lblTable01)
        Me.Controls.Add(Me.cmdClose)
        Me.Name = "frmReportCard2"
        Me.Text = "Strategic Study Aid - Report Card "
        CType(Me.picTbl01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents lblTable01 As System.Windows.Forms.Label
    Friend WithEvents lblTbl01Score As System.Windows.Forms.Label
    Friend WithEvents lblTbl02Score As System.Windows.Forms.Label
    Friend WithEvents lblTable02 As System.Windows.Forms.Label
    Friend WithEvents lblTbl03Score As System.Windows.Forms.Label
    Friend WithEvents lblTable03 As System.Windows.Forms.Label
    Friend WithEvents lblTbl03Grade As System.Windows.Forms.Label
    Friend WithEvents lblTbl02Grade As System.Windows.Forms.Label
    Friend WithEvents lblTbl01Grade As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblFinalScore As System.Windows.Forms.Label
    Friend WithEvents lblFinalTotal As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblComment As System.Windows.Forms.Label
    Friend WithEvents picTbl01 As System.Windows.Forms.PictureBox
    Friend WithEvents picTbl02 As System.Windows.Forms.PictureBox
    Friend WithEvents picTbl03 As System.Windows.Forms.PictureBox
    Friend WithEvents picTbl04 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTbl04Grade As System.Windows.Forms.Label
    Friend WithEvents lblTbl04Score As System.Windows.Forms.Label
    Friend WithEvents lblTable04 As System.Windows.Forms.Label
    Friend WithEvents picTbl05 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTbl05Grade As System.Windows.Forms.Label
    Friend WithEvents lblTbl05Score As System.Windows.Forms.Label
    Friend WithEvents lblTable05 As System.Windows.Forms.Label
    Friend WithEvents picTbl06 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTbl06Grade As System.Windows.Forms.Label
    Friend WithEvents lblTbl06Score As System.Windows.Forms.Label
    Friend WithEvents lblTable06 As System.Windows.Forms.Label
    Friend WithEvents picTbl07 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTbl07Grade As System.Windows.Forms.Label
    Friend WithEvents lblTbl07Score As System.Windows.Forms.Label
    Friend WithEvents lblTable07 As System.Windows.Forms.Label
    Friend WithEvents picTbl08 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTbl08Grade As System.Windows.Forms.Label
    Friend WithEvents lblTbl08Score As System.Windows.Forms.Label
    Friend WithEvents lblTable08 As System.Windows.Forms.Label
    Friend WithEvents picTbl09 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTbl09Grade As System.Windows.Forms.Label
    Friend WithEvents lblTbl09Score As System.Windows.Forms.Label
    Friend WithEvents lblTable09 As System.Windows.Forms.Label
    Friend WithEvents picTbl10 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTbl10Grade As System.Windows.Forms.Label
    Friend WithEvents lblTbl10Score As System.Windows.Forms.Label
    Friend WithEvents lblTable10 As System.Windows.Forms.Label
    Friend WithEvents picTbl11 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTbl11Grade As System.Windows.Forms.Label
    Friend WithEvents lblTbl11Score As System.Windows.Forms.Label
    Friend WithEvents lblTable11 As System.Windows.Forms.Label
    Friend WithEvents picTbl12 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTbl12Grade As System.Windows.Forms.Label
    Friend WithEvents lblTbl12Score As System.Windows.Forms.Label
    Friend WithEvents lblTable12 As System.Windows.Forms.Label
    Friend WithEvents picTbl13 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTbl13Grade As System.Windows.Forms.Label
    Friend WithEvents lblTbl13Score As System.Windows.Forms.Label
    Friend WithEvents lblTable13 As System.Windows.Forms.Label
    Friend WithEvents picTbl17 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTbl17Grade As System.Windows.Forms.Label
    Friend WithEvents lblTbl17Score As System.Windows.Forms.Label
    Friend WithEvents lblTable17 As System.Windows.Forms.Label
    Friend WithEvents picTbl16 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTbl16Grade As System.Windows.Forms.Label
    Friend WithEvents lblTbl16Score As System.Windows.Forms.Label
    Friend WithEvents lblTable16 As System.Windows.Forms.Label
    Friend WithEvents picTbl15 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTbl15Grade As System.Windows.Forms.Label
    Friend WithEvents lblTbl15Score As System.Windows.Forms.Label
    Friend WithEvents lblTable15 As System.Windows.Forms.Label
    Friend WithEvents picTbl14 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTbl14Grade As System.Windows.Forms.Label
    Friend WithEvents lblTbl14Score As System.Windows.Forms.Label
    Friend WithEvents lblTable14 As System.Windows.Forms.Label
    Friend WithEvents picTbl21 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTbl21Grade As System.Windows.Forms.Label
    Friend WithEvents lblTbl21Score As System.Windows.Forms.Label
    Friend WithEvents lblTable21 As System.Windows.Forms.Label
    Friend WithEvents picTbl20 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTbl20Grade As System.Windows.Forms.Label
    Friend WithEvents lblTbl20Score As System.Windows.Forms.Label
    Friend WithEvents lblTable20 As System.Windows.Forms.Label
    Friend WithEvents picTbl19 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTbl19Grade As System.Windows.Forms.Label
    Friend WithEvents lblTbl19Score As System.Windows.Forms.Label
    Friend WithEvents lblTable19 As System.Windows.Forms.Label
    Friend WithEvents picTbl18 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTbl18Grade As System.Windows.Forms.Label
    Friend WithEvents lblTbl18Score As System.Windows.Forms.Label
    Friend WithEvents lblTable18 As System.Windows.Forms.Label
    Friend WithEvents picTbl22 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTbl22Grade As System.Windows.Forms.Label
    Friend WithEvents lblTbl22Score As System.Windows.Forms.Label
    Friend WithEvents lblTable22 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents lblMCGrade As System.Windows.Forms.Label
    Friend WithEvents lblMCTotal As System.Windows.Forms.Label
    Friend WithEvents lblTotalMC As System.Windows.Forms.Label
    Friend WithEvents lblTotalCR As System.Windows.Forms.Label
    Friend WithEvents lblCRGrade As System.Windows.Forms.Label
    Friend WithEvents lblCRTotal As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
