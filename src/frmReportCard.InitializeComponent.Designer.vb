Partial Class frmReportCard
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReportCard))
        Me.cmdClose = New System.Windows.Forms.Button
        Me.lblTable01 = New System.Windows.Forms.Label
        Me.lblTbl01Score = New System.Windows.Forms.Label
        Me.lblTbl02Score = New System.Windows.Forms.Label
        Me.lblTable02 = New System.Windows.Forms.Label
        Me.lblTbl03Score = New System.Windows.Forms.Label
        Me.lblTable03 = New System.Windows.Forms.Label
        Me.lblTbl04Score = New System.Windows.Forms.Label
        Me.lblTable04 = New System.Windows.Forms.Label
        Me.lblTbl05Score = New System.Windows.Forms.Label
        Me.lblTable05 = New System.Windows.Forms.Label
        Me.lblTbl06Score = New System.Windows.Forms.Label
        Me.lblTable06 = New System.Windows.Forms.Label
        Me.lblTbl07Score = New System.Windows.Forms.Label
        Me.lblTable07 = New System.Windows.Forms.Label
        Me.lblTbl08Score = New System.Windows.Forms.Label
        Me.lblTable08 = New System.Windows.Forms.Label
        Me.lblIncomeTax = New System.Windows.Forms.Label
        Me.lblTbl08Grade = New System.Windows.Forms.Label
        Me.lblTbl07Grade = New System.Windows.Forms.Label
        Me.lblTbl06Grade = New System.Windows.Forms.Label
        Me.lblTbl05Grade = New System.Windows.Forms.Label
        Me.lblTbl04Grade = New System.Windows.Forms.Label
        Me.lblTbl03Grade = New System.Windows.Forms.Label
        Me.lblTbl02Grade = New System.Windows.Forms.Label
        Me.lblTbl01Grade = New System.Windows.Forms.Label
        Me.lblInvestmentPlanning = New System.Windows.Forms.Label
        Me.lblTbl09Grade = New System.Windows.Forms.Label
        Me.lblTbl09Score = New System.Windows.Forms.Label
        Me.lblTable09 = New System.Windows.Forms.Label
        Me.lblTbl10Grade = New System.Windows.Forms.Label
        Me.lblTbl10Score = New System.Windows.Forms.Label
        Me.lblTable10 = New System.Windows.Forms.Label
        Me.lblTbl11Grade = New System.Windows.Forms.Label
        Me.lblTbl11Score = New System.Windows.Forms.Label
        Me.lblTable11 = New System.Windows.Forms.Label
        Me.lblTbl12Grade = New System.Windows.Forms.Label
        Me.lblTbl12Score = New System.Windows.Forms.Label
        Me.lblTable12 = New System.Windows.Forms.Label
        Me.lblTbl13Grade = New System.Windows.Forms.Label
        Me.lblTbl13Score = New System.Windows.Forms.Label
        Me.lblTable13 = New System.Windows.Forms.Label
        Me.lblTbl14Grade = New System.Windows.Forms.Label
        Me.lblTbl14Score = New System.Windows.Forms.Label
        Me.lblTable14 = New System.Windows.Forms.Label
        Me.lblTbl15Grade = New System.Windows.Forms.Label
        Me.lblTbl15Score = New System.Windows.Forms.Label
        Me.lblTable15 = New System.Windows.Forms.Label
        Me.lblTbl19Grade = New System.Windows.Forms.Label
        Me.lblTbl18Grade = New System.Windows.Forms.Label
        Me.lblTbl17Grade = New System.Windows.Forms.Label
        Me.lblTbl16Grade = New System.Windows.Forms.Label
        Me.lblRetirementPlanning = New System.Windows.Forms.Label
        Me.lblTbl19Score = New System.Windows.Forms.Label
        Me.lblTable19 = New System.Windows.Forms.Label
        Me.lblTbl18Score = New System.Windows.Forms.Label
        Me.lblTable18 = New System.Windows.Forms.Label
        Me.lblTbl17Score = New System.Windows.Forms.Label
        Me.lblTable17 = New System.Windows.Forms.Label
        Me.lblTbl16Score = New System.Windows.Forms.Label
        Me.lblTable16 = New System.Windows.Forms.Label
        Me.lblTbl23Grade = New System.Windows.Forms.Label
        Me.lblTbl22Grade = New System.Windows.Forms.Label
        Me.lblTbl21Grade = New System.Windows.Forms.Label
        Me.lblTbl20Grade = New System.Windows.Forms.Label
        Me.lblRiskManagement = New System.Windows.Forms.Label
        Me.lblTbl23Score = New System.Windows.Forms.Label
        Me.lblTable23 = New System.Windows.Forms.Label
        Me.lblTbl22Score = New System.Windows.Forms.Label
        Me.lblTable22 = New System.Windows.Forms.Label
        Me.lblTbl21Score = New System.Windows.Forms.Label
        Me.lblTable21 = New System.Windows.Forms.Label
        Me.lblTbl20Score = New System.Windows.Forms.Label
        Me.lblTable20 = New System.Windows.Forms.Label
        Me.lblTbl27Grade = New System.Windows.Forms.Label
        Me.lblTbl26Grade = New System.Windows.Forms.Label
        Me.lblTbl25Grade = New System.Windows.Forms.Label
        Me.lblTbl24Grade = New System.Windows.Forms.Label
        Me.lblEstatePlanning = New System.Windows.Forms.Label
        Me.lblTbl27Score = New System.Windows.Forms.Label
        Me.lblTable27 = New System.Windows.Forms.Label
        Me.lblTbl26Score = New System.Windows.Forms.Label
        Me.lblTable26 = New System.Windows.Forms.Label
        Me.lblTbl25Score = New System.Windows.Forms.Label
        Me.lblTable25 = New System.Windows.Forms.Label
        Me.lblTbl24Score = New System.Windows.Forms.Label
        Me.lblTable24 = New System.Windows.Forms.Label
        Me.lblTbl28Grade = New System.Windows.Forms.Label
        Me.lblTbl28Score = New System.Windows.Forms.Label
        Me.lblTable28 = New System.Windows.Forms.Label
        Me.lblTbl32Grade = New System.Windows.Forms.Label
        Me.lblTbl31Grade = New System.Windows.Forms.Label
        Me.lblTbl30Grade = New System.Windows.Forms.Label
        Me.lblTbl29Grade = New System.Windows.Forms.Label
        Me.lblBusinessOwnership = New System.Windows.Forms.Label
        Me.lblTbl32Score = New System.Windows.Forms.Label
        Me.lblTable32 = New System.Windows.Forms.Label
        Me.lblTbl31Score = New System.Windows.Forms.Label
        Me.lblTable31 = New System.Windows.Forms.Label
        Me.lblTbl30Score = New System.Windows.Forms.Label
        Me.lblTable30 = New System.Windows.Forms.Label
        Me.lblTbl29Score = New System.Windows.Forms.Label
        Me.lblTable29 = New System.Windows.Forms.Label
        Me.lblTbl34Grade = New System.Windows.Forms.Label
        Me.lblTbl33Grade = New System.Windows.Forms.Label
        Me.lblFinancialPlanning = New System.Windows.Forms.Label
        Me.lblTbl34Score = New System.Windows.Forms.Label
        Me.lblTable34 = New System.Windows.Forms.Label
        Me.lblTbl33Score = New System.Windows.Forms.Label
        Me.lblTable33 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblInvestScore = New System.Windows.Forms.Label
        Me.lblInvestTotal = New System.Windows.Forms.Label
        Me.lblTaxScore = New System.Windows.Forms.Label
        Me.lblTaxTotal = New System.Windows.Forms.Label
        Me.lblRetireScore = New System.Windows.Forms.Label
        Me.lblRetireTotal = New System.Windows.Forms.Label
        Me.lblRiskScore = New System.Windows.Forms.Label
        Me.lblRiskTotal = New System.Windows.Forms.Label
        Me.lblEstateScore = New System.Windows.Forms.Label
        Me.lblEstateTotal = New System.Windows.Forms.Label
        Me.lblBusinessScore = New System.Windows.Forms.Label
        Me.lblBusinessTotal = New System.Windows.Forms.Label
        Me.lblFinancialScore = New System.Windows.Forms.Label
        Me.lblFinancialTotal = New System.Windows.Forms.Label
        Me.lblFinalScore = New System.Windows.Forms.Label
        Me.lblFinalTotal = New System.Windows.Forms.Label
        Me.lblTotal = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblComment = New System.Windows.Forms.Label
        Me.picTbl01 = New System.Windows.Forms.PictureBox
        Me.picTbl02 = New System.Windows.Forms.PictureBox
        Me.picTax = New System.Windows.Forms.PictureBox
        Me.picTbl03 = New System.Windows.Forms.PictureBox
        Me.picTbl07 = New System.Windows.Forms.PictureBox
        Me.picTbl06 = New System.Windows.Forms.PictureBox
        Me.picTbl05 = New System.Windows.Forms.PictureBox
        Me.picTbl04 = New System.Windows.Forms.PictureBox
        Me.picTbl14 = New System.Windows.Forms.PictureBox
        Me.picTbl13 = New System.Windows.Forms.PictureBox
        Me.picTbl12 = New System.Windows.Forms.PictureBox
        Me.picTbl11 = New System.Windows.Forms.PictureBox
        Me.picTbl10 = New System.Windows.Forms.PictureBox
        Me.picTbl09 = New System.Windows.Forms.PictureBox
        Me.picInvest = New System.Windows.Forms.PictureBox
        Me.picTbl08 = New System.Windows.Forms.PictureBox
        Me.picTbl19 = New System.Windows.Forms.PictureBox
        Me.picTbl18 = New System.Windows.Forms.PictureBox
        Me.picTbl17 = New System.Windows.Forms.PictureBox
        Me.picTbl16 = New System.Windows.Forms.PictureBox
        Me.picRetire = New System.Windows.Forms.PictureBox
        Me.picTbl15 = New System.Windows.Forms.PictureBox
        Me.picTbl34 = New System.Windows.Forms.PictureBox
        Me.picTbl33 = New System.Windows.Forms.PictureBox
        Me.picFinancial = New System.Windows.Forms.PictureBox
        Me.picTbl32 = New System.Windows.Forms.PictureBox
        Me.picTbl31 = New System.Windows.Forms.PictureBox
        Me.picTbl30 = New System.Windows.Forms.PictureBox
        Me.picTbl29 = New System.Windows.Forms.PictureBox
        Me.picBusiness = New System.Windows.Forms.PictureBox
        Me.picTbl28 = New System.Windows.Forms.PictureBox
        Me.picTbl27 = New System.Windows.Forms.PictureBox
        Me.picTbl26 = New System.Windows.Forms.PictureBox
        Me.picTbl25 = New System.Windows.Forms.PictureBox
        Me.picTbl24 = New System.Windows.Forms.PictureBox
        Me.picEstate = New System.Windows.Forms.PictureBox
        Me.picTbl23 = New System.Windows.Forms.PictureBox
        Me.picTbl22 = New System.Windows.Forms.PictureBox
        Me.picTbl21 = New System.Windows.Forms.PictureBox
        Me.picTbl20 = New System.Windows.Forms.PictureBox
        Me.picRisk = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        CType(Me.picTbl01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picInvest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRetire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFinancial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBusiness, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEstate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTbl20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRisk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdClose
        '
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdClose.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Location = New System.Drawing.Point(344, 688)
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
        Me.lblTable01.Location = New System.Drawing.Point(40, 104)
        Me.lblTable01.Name = "lblTable01"
        Me.lblTable01.Size = New System.Drawing.Size(154, 16)
        Me.lblTable01.TabIndex = 37
        Me.lblTable01.Text = "Financial Management"
        '
        'lblTbl01Score
        '
        Me.lblTbl01Score.AutoSize = True
        Me.lblTbl01Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl01Score.Location = New System.Drawing.Point(256, 104)
        Me.lblTbl01Score.Name = "lblTbl01Score"
        Me.lblTbl01Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl01Score.TabIndex = 38
        Me.lblTbl01Score.Text = "1/1"
        '
        'lblTbl02Score
        '
        Me.lblTbl02Score.AutoSize = True
        Me.lblTbl02Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl02Score.Location = New System.Drawing.Point(256, 128)
        Me.lblTbl02Score.Name = "lblTbl02Score"
        Me.lblTbl02Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl02Score.TabIndex = 40
        Me.lblTbl02Score.Text = "1/1"
        '
        'lblTable02
        '
        Me.lblTable02.AutoSize = True
        Me.lblTable02.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable02.Location = New System.Drawing.Point(40, 128)
        Me.lblTable02.Name = "lblTable02"
        Me.lblTable02.Size = New System.Drawing.Size(117, 16)
        Me.lblTable02.TabIndex = 39
        Me.lblTable02.Text = "Home Ownership"
        '
        'lblTbl03Score
        '
        Me.lblTbl03Score.AutoSize = True
        Me.lblTbl03Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl03Score.Location = New System.Drawing.Point(256, 152)
        Me.lblTbl03Score.Name = "lblTbl03Score"
        Me.lblTbl03Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl03Score.TabIndex = 42
        Me.lblTbl03Score.Text = "1/1"
        '
        'lblTable03
        '
        Me.lblTable03.AutoSize = True
        Me.lblTable03.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable03.Location = New System.Drawing.Point(40, 152)
        Me.lblTable03.Name = "lblTable03"
        Me.lblTable03.Size = New System.Drawing.Size(132, 16)
        Me.lblTable03.TabIndex = 41
        Me.lblTable03.Text = "Education Planning"
        '
        'lblTbl04Score
        '
        Me.lblTbl04Score.AutoSize = True
        Me.lblTbl04Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl04Score.Location = New System.Drawing.Point(280, 200)
        Me.lblTbl04Score.Name = "lblTbl04Score"
        Me.lblTbl04Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl04Score.TabIndex = 44
        Me.lblTbl04Score.Text = "1/1"
        '
        'lblTable04
        '
        Me.lblTable04.AutoSize = True
        Me.lblTable04.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable04.Location = New System.Drawing.Point(56, 200)
        Me.lblTable04.Name = "lblTable04"
        Me.lblTable04.Size = New System.Drawing.Size(111, 16)
        Me.lblTable04.TabIndex = 43
        Me.lblTable04.Text = "Personal Taxation"
        '
        'lblTbl05Score
        '
        Me.lblTbl05Score.AutoSize = True
        Me.lblTbl05Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl05Score.Location = New System.Drawing.Point(280, 224)
        Me.lblTbl05Score.Name = "lblTbl05Score"
        Me.lblTbl05Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl05Score.TabIndex = 46
        Me.lblTbl05Score.Text = "1/1"
        '
        'lblTable05
        '
        Me.lblTable05.AutoSize = True
        Me.lblTable05.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable05.Location = New System.Drawing.Point(56, 224)
        Me.lblTable05.Name = "lblTable05"
        Me.lblTable05.Size = New System.Drawing.Size(154, 16)
        Me.lblTable05.TabIndex = 45
        Me.lblTable05.Text = "Property Gains && Income"
        '
        'lblTbl06Score
        '
        Me.lblTbl06Score.AutoSize = True
        Me.lblTbl06Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl06Score.Location = New System.Drawing.Point(280, 248)
        Me.lblTbl06Score.Name = "lblTbl06Score"
        Me.lblTbl06Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl06Score.TabIndex = 48
        Me.lblTbl06Score.Text = "1/1"
        '
        'lblTable06
        '
        Me.lblTable06.AutoSize = True
        Me.lblTable06.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable06.Location = New System.Drawing.Point(56, 248)
        Me.lblTable06.Name = "lblTable06"
        Me.lblTable06.Size = New System.Drawing.Size(98, 16)
        Me.lblTable06.TabIndex = 47
        Me.lblTable06.Text = "Rental Property"
        '
        'lblTbl07Score
        '
        Me.lblTbl07Score.AutoSize = True
        Me.lblTbl07Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl07Score.Location = New System.Drawing.Point(280, 272)
        Me.lblTbl07Score.Name = "lblTbl07Score"
        Me.lblTbl07Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl07Score.TabIndex = 50
        Me.lblTbl07Score.Text = "1/1"
        '
        'lblTable07
        '
        Me.lblTable07.AutoSize = True
        Me.lblTable07.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable07.Location = New System.Drawing.Point(56, 272)
        Me.lblTable07.Name = "lblTable07"
        Me.lblTable07.Size = New System.Drawing.Size(112, 16)
        Me.lblTable07.TabIndex = 49
        Me.lblTable07.Text = "Income Attribution"
        '
        'lblTbl08Score
        '
        Me.lblTbl08Score.AutoSize = True
        Me.lblTbl08Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl08Score.Location = New System.Drawing.Point(280, 296)
        Me.lblTbl08Score.Name = "lblTbl08Score"
        Me.lblTbl08Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl08Score.TabIndex = 52
        Me.lblTbl08Score.Text = "1/1"
        '
        'lblTable08
        '
        Me.lblTable08.AutoSize = True
        Me.lblTable08.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable08.Location = New System.Drawing.Point(56, 296)
        Me.lblTable08.Name = "lblTable08"
        Me.lblTable08.Size = New System.Drawing.Size(82, 16)
        Me.lblTable08.TabIndex = 51
        Me.lblTable08.Text = "Tax Planning"
        '
        'lblIncomeTax
        '
        Me.lblIncomeTax.AutoSize = True
        Me.lblIncomeTax.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblIncomeTax.Location = New System.Drawing.Point(40, 176)
        Me.lblIncomeTax.Name = "lblIncomeTax"
        Me.lblIncomeTax.Size = New System.Drawing.Size(143, 16)
        Me.lblIncomeTax.TabIndex = 53
        Me.lblIncomeTax.Text = "Income Tax Planning"
        '
        'lblTbl08Grade
        '
        Me.lblTbl08Grade.AutoSize = True
        Me.lblTbl08Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl08Grade.Location = New System.Drawing.Point(360, 296)
        Me.lblTbl08Grade.Name = "lblTbl08Grade"
        Me.lblTbl08Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl08Grade.TabIndex = 61
        Me.lblTbl08Grade.Text = "0%"
        '
        'lblTbl07Grade
        '
        Me.lblTbl07Grade.AutoSize = True
        Me.lblTbl07Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl07Grade.Location = New System.Drawing.Point(360, 272)
        Me.lblTbl07Grade.Name = "lblTbl07Grade"
        Me.lblTbl07Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl07Grade.TabIndex = 60
        Me.lblTbl07Grade.Text = "0%"
        '
        'lblTbl06Grade
        '
        Me.lblTbl06Grade.AutoSize = True
        Me.lblTbl06Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl06Grade.Location = New System.Drawing.Point(360, 248)
        Me.lblTbl06Grade.Name = "lblTbl06Grade"
        Me.lblTbl06Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl06Grade.TabIndex = 59
        Me.lblTbl06Grade.Text = "0%"
        '
        'lblTbl05Grade
        '
        Me.lblTbl05Grade.AutoSize = True
        Me.lblTbl05Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl05Grade.Location = New System.Drawing.Point(360, 224)
        Me.lblTbl05Grade.Name = "lblTbl05Grade"
        Me.lblTbl05Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl05Grade.TabIndex = 58
        Me.lblTbl05Grade.Text = "0%"
        '
        'lblTbl04Grade
        '
        Me.lblTbl04Grade.AutoSize = True
        Me.lblTbl04Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl04Grade.Location = New System.Drawing.Point(360, 200)
        Me.lblTbl04Grade.Name = "lblTbl04Grade"
        Me.lblTbl04Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl04Grade.TabIndex = 57
        Me.lblTbl04Grade.Text = "0%"
        '
        'lblTbl03Grade
        '
        Me.lblTbl03Grade.AutoSize = True
        Me.lblTbl03Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl03Grade.Location = New System.Drawing.Point(336, 152)
        Me.lblTbl03Grade.Name = "lblTbl03Grade"
        Me.lblTbl03Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl03Grade.TabIndex = 56
        Me.lblTbl03Grade.Text = "0%"
        '
        'lblTbl02Grade
        '
        Me.lblTbl02Grade.AutoSize = True
        Me.lblTbl02Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl02Grade.Location = New System.Drawing.Point(336, 128)
        Me.lblTbl02Grade.Name = "lblTbl02Grade"
        Me.lblTbl02Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl02Grade.TabIndex = 55
        Me.lblTbl02Grade.Text = "0%"
        '
        'lblTbl01Grade
        '
        Me.lblTbl01Grade.AutoSize = True
        Me.lblTbl01Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl01Grade.Location = New System.Drawing.Point(336, 104)
        Me.lblTbl01Grade.Name = "lblTbl01Grade"
        Me.lblTbl01Grade.Size = New System.Drawing.Size(25, 16)
        Me.lblTbl01Grade.TabIndex = 54
        Me.lblTbl01Grade.Text = "0%"
        '
        'lblInvestmentPlanning
        '
        Me.lblInvestmentPlanning.AutoSize = True
        Me.lblInvestmentPlanning.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblInvestmentPlanning.Location = New System.Drawing.Point(40, 320)
        Me.lblInvestmentPlanning.Name = "lblInvestmentPlanning"
        Me.lblInvestmentPlanning.Size = New System.Drawing.Size(138, 16)
        Me.lblInvestmentPlanning.TabIndex = 62
        Me.lblInvestmentPlanning.Text = "Investment Planning"
        '
        'lblTbl09Grade
        '
        Me.lblTbl09Grade.AutoSize = True
        Me.lblTbl09Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl09Grade.Location = New System.Drawing.Point(360, 344)
        Me.lblTbl09Grade.Name = "lblTbl09Grade"
        Me.lblTbl09Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl09Grade.TabIndex = 65
        Me.lblTbl09Grade.Text = "0%"
        '
        'lblTbl09Score
        '
        Me.lblTbl09Score.AutoSize = True
        Me.lblTbl09Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl09Score.Location = New System.Drawing.Point(280, 344)
        Me.lblTbl09Score.Name = "lblTbl09Score"
        Me.lblTbl09Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl09Score.TabIndex = 64
        Me.lblTbl09Score.Text = "1/1"
        '
        'lblTable09
        '
        Me.lblTable09.AutoSize = True
        Me.lblTable09.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable09.Location = New System.Drawing.Point(56, 344)
        Me.lblTable09.Name = "lblTable09"
        Me.lblTable09.Size = New System.Drawing.Size(130, 16)
        Me.lblTable09.TabIndex = 63
        Me.lblTable09.Text = "TVM && Fixed Income"
        '
        'lblTbl10Grade
        '
        Me.lblTbl10Grade.AutoSize = True
        Me.lblTbl10Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl10Grade.Location = New System.Drawing.Point(360, 368)
        Me.lblTbl10Grade.Name = "lblTbl10Grade"
        Me.lblTbl10Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl10Grade.TabIndex = 68
        Me.lblTbl10Grade.Text = "0%"
        '
        'lblTbl10Score
        '
        Me.lblTbl10Score.AutoSize = True
        Me.lblTbl10Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl10Score.Location = New System.Drawing.Point(280, 368)
        Me.lblTbl10Score.Name = "lblTbl10Score"
        Me.lblTbl10Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl10Score.TabIndex = 67
        Me.lblTbl10Score.Text = "1/1"
        '
        'lblTable10
        '
        Me.lblTable10.AutoSize = True
        Me.lblTable10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable10.Location = New System.Drawing.Point(56, 368)
        Me.lblTable10.Name = "lblTable10"
        Me.lblTable10.Size = New System.Drawing.Size(45, 16)
        Me.lblTable10.TabIndex = 66
        Me.lblTable10.Text = "Bonds"
        '
        'lblTbl11Grade
        '
        Me.lblTbl11Grade.AutoSize = True
        Me.lblTbl11Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl11Grade.Location = New System.Drawing.Point(360, 392)
        Me.lblTbl11Grade.Name = "lblTbl11Grade"
        Me.lblTbl11Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl11Grade.TabIndex = 71
        Me.lblTbl11Grade.Text = "0%"
        '
        'lblTbl11Score
        '
        Me.lblTbl11Score.AutoSize = True
        Me.lblTbl11Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl11Score.Location = New System.Drawing.Point(280, 392)
        Me.lblTbl11Score.Name = "lblTbl11Score"
        Me.lblTbl11Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl11Score.TabIndex = 70
        Me.lblTbl11Score.Text = "1/1"
        '
        'lblTable11
        '
        Me.lblTable11.AutoSize = True
        Me.lblTable11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable11.Location = New System.Drawing.Point(56, 392)
        Me.lblTable11.Name = "lblTable11"
        Me.lblTable11.Size = New System.Drawing.Size(174, 16)
        Me.lblTable11.TabIndex = 69
        Me.lblTable11.Text = "Common && Preferred Shares"
        '
        'lblTbl12Grade
        '
        Me.lblTbl12Grade.AutoSize = True
        Me.lblTbl12Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl12Grade.Location = New System.Drawing.Point(360, 416)
        Me.lblTbl12Grade.Name = "lblTbl12Grade"
        Me.lblTbl12Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl12Grade.TabIndex = 74
        Me.lblTbl12Grade.Text = "0%"
        '
        'lblTbl12Score
        '
        Me.lblTbl12Score.AutoSize = True
        Me.lblTbl12Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl12Score.Location = New System.Drawing.Point(280, 416)
        Me.lblTbl12Score.Name = "lblTbl12Score"
        Me.lblTbl12Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl12Score.TabIndex = 73
        Me.lblTbl12Score.Text = "1/1"
        '
        'lblTable12
        '
        Me.lblTable12.AutoSize = True
        Me.lblTable12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable12.Location = New System.Drawing.Point(56, 416)
        Me.lblTable12.Name = "lblTable12"
        Me.lblTable12.Size = New System.Drawing.Size(136, 16)
        Me.lblTable12.TabIndex = 72
        Me.lblTable12.Text = "Analysis && Derivatives"
        '
        'lblTbl13Grade
        '
        Me.lblTbl13Grade.AutoSize = True
        Me.lblTbl13Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl13Grade.Location = New System.Drawing.Point(360, 440)
        Me.lblTbl13Grade.Name = "lblTbl13Grade"
        Me.lblTbl13Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl13Grade.TabIndex = 77
        Me.lblTbl13Grade.Text = "0%"
        '
        'lblTbl13Score
        '
        Me.lblTbl13Score.AutoSize = True
        Me.lblTbl13Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl13Score.Location = New System.Drawing.Point(280, 440)
        Me.lblTbl13Score.Name = "lblTbl13Score"
        Me.lblTbl13Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl13Score.TabIndex = 76
        Me.lblTbl13Score.Text = "1/1"
        '
        'lblTable13
        '
        Me.lblTable13.AutoSize = True
        Me.lblTable13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable13.Location = New System.Drawing.Point(56, 440)
        Me.lblTable13.Name = "lblTable13"
        Me.lblTable13.Size = New System.Drawing.Size(175, 16)
        Me.lblTable13.TabIndex = 75
        Me.lblTable13.Text = "Real Estate, LSIFs && TFSAs"
        '
        'lblTbl14Grade
        '
        Me.lblTbl14Grade.AutoSize = True
        Me.lblTbl14Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl14Grade.Location = New System.Drawing.Point(360, 464)
        Me.lblTbl14Grade.Name = "lblTbl14Grade"
        Me.lblTbl14Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl14Grade.TabIndex = 80
        Me.lblTbl14Grade.Text = "0%"
        '
        'lblTbl14Score
        '
        Me.lblTbl14Score.AutoSize = True
        Me.lblTbl14Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl14Score.Location = New System.Drawing.Point(280, 464)
        Me.lblTbl14Score.Name = "lblTbl14Score"
        Me.lblTbl14Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl14Score.TabIndex = 79
        Me.lblTbl14Score.Text = "1/1"
        '
        'lblTable14
        '
        Me.lblTable14.AutoSize = True
        Me.lblTable14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable14.Location = New System.Drawing.Point(56, 464)
        Me.lblTable14.Name = "lblTable14"
        Me.lblTable14.Size = New System.Drawing.Size(89, 16)
        Me.lblTable14.TabIndex = 78
        Me.lblTable14.Text = "Risk && Return"
        '
        'lblTbl15Grade
        '
        Me.lblTbl15Grade.AutoSize = True
        Me.lblTbl15Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl15Grade.Location = New System.Drawing.Point(360, 488)
        Me.lblTbl15Grade.Name = "lblTbl15Grade"
        Me.lblTbl15Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl15Grade.TabIndex = 83
        Me.lblTbl15Grade.Text = "0%"
        '
        'lblTbl15Score
        '
        Me.lblTbl15Score.AutoSize = True
        Me.lblTbl15Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl15Score.Location = New System.Drawing.Point(280, 488)
        Me.lblTbl15Score.Name = "lblTbl15Score"
        Me.lblTbl15Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl15Score.TabIndex = 82
        Me.lblTbl15Score.Text = "1/1"
        '
        'lblTable15
        '
        Me.lblTable15.AutoSize = True
        Me.lblTable15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable15.Location = New System.Drawing.Point(56, 488)
        Me.lblTable15.Name = "lblTable15"
        Me.lblTable15.Size = New System.Drawing.Size(179, 16)
        Me.lblTable15.TabIndex = 81
        Me.lblTable15.Text = "Difficult Investment Questions"
        '
        'lblTbl19Grade
        '
        Me.lblTbl19Grade.AutoSize = True
        Me.lblTbl19Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl19Grade.Location = New System.Drawing.Point(360, 608)
        Me.lblTbl19Grade.Name = "lblTbl19Grade"
        Me.lblTbl19Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl19Grade.TabIndex = 98
        Me.lblTbl19Grade.Text = "0%"
        '
        'lblTbl18Grade
        '
        Me.lblTbl18Grade.AutoSize = True
        Me.lblTbl18Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl18Grade.Location = New System.Drawing.Point(360, 584)
        Me.lblTbl18Grade.Name = "lblTbl18Grade"
        Me.lblTbl18Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl18Grade.TabIndex = 97
        Me.lblTbl18Grade.Text = "0%"
        '
        'lblTbl17Grade
        '
        Me.lblTbl17Grade.AutoSize = True
        Me.lblTbl17Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl17Grade.Location = New System.Drawing.Point(360, 560)
        Me.lblTbl17Grade.Name = "lblTbl17Grade"
        Me.lblTbl17Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl17Grade.TabIndex = 96
        Me.lblTbl17Grade.Text = "0%"
        '
        'lblTbl16Grade
        '
        Me.lblTbl16Grade.AutoSize = True
        Me.lblTbl16Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl16Grade.Location = New System.Drawing.Point(360, 536)
        Me.lblTbl16Grade.Name = "lblTbl16Grade"
        Me.lblTbl16Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl16Grade.TabIndex = 95
        Me.lblTbl16Grade.Text = "0%"
        '
        'lblRetirementPlanning
        '
        Me.lblRetirementPlanning.AutoSize = True
        Me.lblRetirementPlanning.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblRetirementPlanning.Location = New System.Drawing.Point(40, 512)
        Me.lblRetirementPlanning.Name = "lblRetirementPlanning"
        Me.lblRetirementPlanning.Size = New System.Drawing.Size(139, 16)
        Me.lblRetirementPlanning.TabIndex = 94
        Me.lblRetirementPlanning.Text = "Retirement Planning"
        '
        'lblTbl19Score
        '
        Me.lblTbl19Score.AutoSize = True
        Me.lblTbl19Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl19Score.Location = New System.Drawing.Point(280, 608)
        Me.lblTbl19Score.Name = "lblTbl19Score"
        Me.lblTbl19Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl19Score.TabIndex = 91
        Me.lblTbl19Score.Text = "1/1"
        '
        'lblTable19
        '
        Me.lblTable19.AutoSize = True
        Me.lblTable19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable19.Location = New System.Drawing.Point(56, 608)
        Me.lblTable19.Name = "lblTable19"
        Me.lblTable19.Size = New System.Drawing.Size(165, 16)
        Me.lblTable19.TabIndex = 90
        Me.lblTable19.Text = "Tax, Annuities && Strategies"
        '
        'lblTbl18Score
        '
        Me.lblTbl18Score.AutoSize = True
        Me.lblTbl18Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl18Score.Location = New System.Drawing.Point(280, 584)
        Me.lblTbl18Score.Name = "lblTbl18Score"
        Me.lblTbl18Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl18Score.TabIndex = 89
        Me.lblTbl18Score.Text = "1/1"
        '
        'lblTable18
        '
        Me.lblTable18.AutoSize = True
        Me.lblTable18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable18.Location = New System.Drawing.Point(56, 584)
        Me.lblTable18.Name = "lblTable18"
        Me.lblTable18.Size = New System.Drawing.Size(165, 16)
        Me.lblTable18.TabIndex = 88
        Me.lblTable18.Text = "Pensions, DPSPs && LIRAs"
        '
        'lblTbl17Score
        '
        Me.lblTbl17Score.AutoSize = True
        Me.lblTbl17Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl17Score.Location = New System.Drawing.Point(280, 560)
        Me.lblTbl17Score.Name = "lblTbl17Score"
        Me.lblTbl17Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl17Score.TabIndex = 87
        Me.lblTbl17Score.Text = "1/1"
        '
        'lblTable17
        '
        Me.lblTable17.AutoSize = True
        Me.lblTable17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable17.Location = New System.Drawing.Point(56, 560)
        Me.lblTable17.Name = "lblTable17"
        Me.lblTable17.Size = New System.Drawing.Size(104, 16)
        Me.lblTable17.TabIndex = 86
        Me.lblTable17.Text = "RRSPs && RRIFs"
        '
        'lblTbl16Score
        '
        Me.lblTbl16Score.AutoSize = True
        Me.lblTbl16Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl16Score.Location = New System.Drawing.Point(280, 536)
        Me.lblTbl16Score.Name = "lblTbl16Score"
        Me.lblTbl16Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl16Score.TabIndex = 85
        Me.lblTbl16Score.Text = "1/1"
        '
        'lblTable16
        '
        Me.lblTable16.AutoSize = True
        Me.lblTable16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable16.Location = New System.Drawing.Point(56, 536)
        Me.lblTable16.Name = "lblTable16"
        Me.lblTable16.Size = New System.Drawing.Size(80, 16)
        Me.lblTable16.TabIndex = 84
        Me.lblTable16.Text = "OAS && CPP"
        '
        'lblTbl23Grade
        '
        Me.lblTbl23Grade.AutoSize = True
        Me.lblTbl23Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl23Grade.Location = New System.Drawing.Point(792, 200)
        Me.lblTbl23Grade.Name = "lblTbl23Grade"
        Me.lblTbl23Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl23Grade.TabIndex = 111
        Me.lblTbl23Grade.Text = "0%"
        '
        'lblTbl22Grade
        '
        Me.lblTbl22Grade.AutoSize = True
        Me.lblTbl22Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl22Grade.Location = New System.Drawing.Point(792, 176)
        Me.lblTbl22Grade.Name = "lblTbl22Grade"
        Me.lblTbl22Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl22Grade.TabIndex = 110
        Me.lblTbl22Grade.Text = "0%"
        '
        'lblTbl21Grade
        '
        Me.lblTbl21Grade.AutoSize = True
        Me.lblTbl21Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl21Grade.Location = New System.Drawing.Point(792, 152)
        Me.lblTbl21Grade.Name = "lblTbl21Grade"
        Me.lblTbl21Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl21Grade.TabIndex = 109
        Me.lblTbl21Grade.Text = "0%"
        '
        'lblTbl20Grade
        '
        Me.lblTbl20Grade.AutoSize = True
        Me.lblTbl20Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl20Grade.Location = New System.Drawing.Point(792, 128)
        Me.lblTbl20Grade.Name = "lblTbl20Grade"
        Me.lblTbl20Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl20Grade.TabIndex = 108
        Me.lblTbl20Grade.Text = "0%"
        '
        'lblRiskManagement
        '
        Me.lblRiskManagement.AutoSize = True
        Me.lblRiskManagement.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblRiskManagement.Location = New System.Drawing.Point(456, 104)
        Me.lblRiskManagement.Name = "lblRiskManagement"
        Me.lblRiskManagement.Size = New System.Drawing.Size(121, 16)
        Me.lblRiskManagement.TabIndex = 107
        Me.lblRiskManagement.Text = "Risk Management"
        '
        'lblTbl23Score
        '
        Me.lblTbl23Score.AutoSize = True
        Me.lblTbl23Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl23Score.Location = New System.Drawing.Point(712, 200)
        Me.lblTbl23Score.Name = "lblTbl23Score"
        Me.lblTbl23Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl23Score.TabIndex = 106
        Me.lblTbl23Score.Text = "1/1"
        '
        'lblTable23
        '
        Me.lblTable23.AutoSize = True
        Me.lblTable23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable23.Location = New System.Drawing.Point(472, 200)
        Me.lblTable23.Name = "lblTable23"
        Me.lblTable23.Size = New System.Drawing.Size(148, 16)
        Me.lblTable23.TabIndex = 105
        Me.lblTable23.Text = "Advanced Life Insurance"
        '
        'lblTbl22Score
        '
        Me.lblTbl22Score.AutoSize = True
        Me.lblTbl22Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl22Score.Location = New System.Drawing.Point(712, 176)
        Me.lblTbl22Score.Name = "lblTbl22Score"
        Me.lblTbl22Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl22Score.TabIndex = 104
        Me.lblTbl22Score.Text = "1/1"
        '
        'lblTable22
        '
        Me.lblTable22.AutoSize = True
        Me.lblTable22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable22.Location = New System.Drawing.Point(472, 176)
        Me.lblTable22.Name = "lblTable22"
        Me.lblTable22.Size = New System.Drawing.Size(197, 16)
        Me.lblTable22.TabIndex = 103
        Me.lblTable22.Text = "Critical Illness && Long-Term Care"
        '
        'lblTbl21Score
        '
        Me.lblTbl21Score.AutoSize = True
        Me.lblTbl21Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl21Score.Location = New System.Drawing.Point(712, 152)
        Me.lblTbl21Score.Name = "lblTbl21Score"
        Me.lblTbl21Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl21Score.TabIndex = 102
        Me.lblTbl21Score.Text = "1/1"
        '
        'lblTable21
        '
        Me.lblTable21.AutoSize = True
        Me.lblTable21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable21.Location = New System.Drawing.Point(472, 152)
        Me.lblTable21.Name = "lblTable21"
        Me.lblTable21.Size = New System.Drawing.Size(88, 16)
        Me.lblTable21.TabIndex = 101
        Me.lblTable21.Text = "Life Insurance"
        '
        'lblTbl20Score
        '
        Me.lblTbl20Score.AutoSize = True
        Me.lblTbl20Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl20Score.Location = New System.Drawing.Point(712, 128)
        Me.lblTbl20Score.Name = "lblTbl20Score"
        Me.lblTbl20Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl20Score.TabIndex = 100
        Me.lblTbl20Score.Text = "1/1"
        '
        'lblTable20
        '
        Me.lblTable20.AutoSize = True
        Me.lblTable20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable20.Location = New System.Drawing.Point(472, 128)
        Me.lblTable20.Name = "lblTable20"
        Me.lblTable20.Size = New System.Drawing.Size(149, 16)
        Me.lblTable20.TabIndex = 99
        Me.lblTable20.Text = "Risk, Non-Life Insurance"
        '
        'lblTbl27Grade
        '
        Me.lblTbl27Grade.AutoSize = True
        Me.lblTbl27Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl27Grade.Location = New System.Drawing.Point(792, 320)
        Me.lblTbl27Grade.Name = "lblTbl27Grade"
        Me.lblTbl27Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl27Grade.TabIndex = 124
        Me.lblTbl27Grade.Text = "0%"
        '
        'lblTbl26Grade
        '
        Me.lblTbl26Grade.AutoSize = True
        Me.lblTbl26Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl26Grade.Location = New System.Drawing.Point(792, 296)
        Me.lblTbl26Grade.Name = "lblTbl26Grade"
        Me.lblTbl26Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl26Grade.TabIndex = 123
        Me.lblTbl26Grade.Text = "0%"
        '
        'lblTbl25Grade
        '
        Me.lblTbl25Grade.AutoSize = True
        Me.lblTbl25Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl25Grade.Location = New System.Drawing.Point(792, 272)
        Me.lblTbl25Grade.Name = "lblTbl25Grade"
        Me.lblTbl25Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl25Grade.TabIndex = 122
        Me.lblTbl25Grade.Text = "0%"
        '
        'lblTbl24Grade
        '
        Me.lblTbl24Grade.AutoSize = True
        Me.lblTbl24Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl24Grade.Location = New System.Drawing.Point(792, 248)
        Me.lblTbl24Grade.Name = "lblTbl24Grade"
        Me.lblTbl24Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl24Grade.TabIndex = 121
        Me.lblTbl24Grade.Text = "0%"
        '
        'lblEstatePlanning
        '
        Me.lblEstatePlanning.AutoSize = True
        Me.lblEstatePlanning.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblEstatePlanning.Location = New System.Drawing.Point(456, 224)
        Me.lblEstatePlanning.Name = "lblEstatePlanning"
        Me.lblEstatePlanning.Size = New System.Drawing.Size(198, 16)
        Me.lblEstatePlanning.TabIndex = 120
        Me.lblEstatePlanning.Text = "Estate Planning && Family Law"
        '
        'lblTbl27Score
        '
        Me.lblTbl27Score.AutoSize = True
        Me.lblTbl27Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl27Score.Location = New System.Drawing.Point(712, 320)
        Me.lblTbl27Score.Name = "lblTbl27Score"
        Me.lblTbl27Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl27Score.TabIndex = 119
        Me.lblTbl27Score.Text = "1/1"
        '
        'lblTable27
        '
        Me.lblTable27.AutoSize = True
        Me.lblTable27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable27.Location = New System.Drawing.Point(472, 320)
        Me.lblTable27.Name = "lblTable27"
        Me.lblTable27.Size = New System.Drawing.Size(176, 16)
        Me.lblTable27.TabIndex = 118
        Me.lblTable27.Text = "RDSPs, U.S. Tax && Planning"
        '
        'lblTbl26Score
        '
        Me.lblTbl26Score.AutoSize = True
        Me.lblTbl26Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl26Score.Location = New System.Drawing.Point(712, 296)
        Me.lblTbl26Score.Name = "lblTbl26Score"
        Me.lblTbl26Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl26Score.TabIndex = 117
        Me.lblTbl26Score.Text = "1/1"
        '
        'lblTable26
        '
        Me.lblTable26.AutoSize = True
        Me.lblTable26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable26.Location = New System.Drawing.Point(472, 296)
        Me.lblTable26.Name = "lblTable26"
        Me.lblTable26.Size = New System.Drawing.Size(44, 16)
        Me.lblTable26.TabIndex = 116
        Me.lblTable26.Text = "Trusts"
        '
        'lblTbl25Score
        '
        Me.lblTbl25Score.AutoSize = True
        Me.lblTbl25Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl25Score.Location = New System.Drawing.Point(712, 272)
        Me.lblTbl25Score.Name = "lblTbl25Score"
        Me.lblTbl25Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl25Score.TabIndex = 115
        Me.lblTbl25Score.Text = "1/1"
        '
        'lblTable25
        '
        Me.lblTable25.AutoSize = True
        Me.lblTable25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable25.Location = New System.Drawing.Point(472, 272)
        Me.lblTable25.Name = "lblTable25"
        Me.lblTable25.Size = New System.Drawing.Size(107, 16)
        Me.lblTable25.TabIndex = 114
        Me.lblTable25.Text = "Wills && Intestacy"
        '
        'lblTbl24Score
        '
        Me.lblTbl24Score.AutoSize = True
        Me.lblTbl24Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl24Score.Location = New System.Drawing.Point(712, 248)
        Me.lblTbl24Score.Name = "lblTbl24Score"
        Me.lblTbl24Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl24Score.TabIndex = 113
        Me.lblTbl24Score.Text = "1/1"
        '
        'lblTable24
        '
        Me.lblTable24.AutoSize = True
        Me.lblTable24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable24.Location = New System.Drawing.Point(472, 248)
        Me.lblTable24.Name = "lblTable24"
        Me.lblTable24.Size = New System.Drawing.Size(74, 16)
        Me.lblTable24.TabIndex = 112
        Me.lblTable24.Text = "Family Law"
        '
        'lblTbl28Grade
        '
        Me.lblTbl28Grade.AutoSize = True
        Me.lblTbl28Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl28Grade.Location = New System.Drawing.Point(792, 344)
        Me.lblTbl28Grade.Name = "lblTbl28Grade"
        Me.lblTbl28Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl28Grade.TabIndex = 127
        Me.lblTbl28Grade.Text = "0%"
        '
        'lblTbl28Score
        '
        Me.lblTbl28Score.AutoSize = True
        Me.lblTbl28Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl28Score.Location = New System.Drawing.Point(712, 344)
        Me.lblTbl28Score.Name = "lblTbl28Score"
        Me.lblTbl28Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl28Score.TabIndex = 126
        Me.lblTbl28Score.Text = "1/1"
        '
        'lblTable28
        '
        Me.lblTable28.AutoSize = True
        Me.lblTable28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable28.Location = New System.Drawing.Point(472, 344)
        Me.lblTable28.Name = "lblTable28"
        Me.lblTable28.Size = New System.Drawing.Size(160, 16)
        Me.lblTable28.TabIndex = 125
        Me.lblTable28.Text = "Charitable && Final Returns"
        '
        'lblTbl32Grade
        '
        Me.lblTbl32Grade.AutoSize = True
        Me.lblTbl32Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl32Grade.Location = New System.Drawing.Point(792, 464)
        Me.lblTbl32Grade.Name = "lblTbl32Grade"
        Me.lblTbl32Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl32Grade.TabIndex = 140
        Me.lblTbl32Grade.Text = "0%"
        '
        'lblTbl31Grade
        '
        Me.lblTbl31Grade.AutoSize = True
        Me.lblTbl31Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl31Grade.Location = New System.Drawing.Point(792, 440)
        Me.lblTbl31Grade.Name = "lblTbl31Grade"
        Me.lblTbl31Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl31Grade.TabIndex = 139
        Me.lblTbl31Grade.Text = "0%"
        '
        'lblTbl30Grade
        '
        Me.lblTbl30Grade.AutoSize = True
        Me.lblTbl30Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl30Grade.Location = New System.Drawing.Point(792, 416)
        Me.lblTbl30Grade.Name = "lblTbl30Grade"
        Me.lblTbl30Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl30Grade.TabIndex = 138
        Me.lblTbl30Grade.Text = "0%"
        '
        'lblTbl29Grade
        '
        Me.lblTbl29Grade.AutoSize = True
        Me.lblTbl29Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl29Grade.Location = New System.Drawing.Point(792, 392)
        Me.lblTbl29Grade.Name = "lblTbl29Grade"
        Me.lblTbl29Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl29Grade.TabIndex = 137
        Me.lblTbl29Grade.Text = "0%"
        '
        'lblBusinessOwnership
        '
        Me.lblBusinessOwnership.AutoSize = True
        Me.lblBusinessOwnership.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblBusinessOwnership.Location = New System.Drawing.Point(456, 368)
        Me.lblBusinessOwnership.Name = "lblBusinessOwnership"
        Me.lblBusinessOwnership.Size = New System.Drawing.Size(135, 16)
        Me.lblBusinessOwnership.TabIndex = 136
        Me.lblBusinessOwnership.Text = "Business Ownership"
        '
        'lblTbl32Score
        '
        Me.lblTbl32Score.AutoSize = True
        Me.lblTbl32Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl32Score.Location = New System.Drawing.Point(712, 464)
        Me.lblTbl32Score.Name = "lblTbl32Score"
        Me.lblTbl32Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl32Score.TabIndex = 135
        Me.lblTbl32Score.Text = "1/1"
        '
        'lblTable32
        '
        Me.lblTable32.AutoSize = True
        Me.lblTable32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable32.Location = New System.Drawing.Point(472, 464)
        Me.lblTable32.Name = "lblTable32"
        Me.lblTable32.Size = New System.Drawing.Size(163, 16)
        Me.lblTable32.TabIndex = 134
        Me.lblTable32.Text = "Estate Freezes && Buy-Sell"
        '
        'lblTbl31Score
        '
        Me.lblTbl31Score.AutoSize = True
        Me.lblTbl31Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl31Score.Location = New System.Drawing.Point(712, 440)
        Me.lblTbl31Score.Name = "lblTbl31Score"
        Me.lblTbl31Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl31Score.TabIndex = 133
        Me.lblTbl31Score.Text = "1/1"
        '
        'lblTable31
        '
        Me.lblTable31.AutoSize = True
        Me.lblTable31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable31.Location = New System.Drawing.Point(472, 440)
        Me.lblTable31.Name = "lblTable31"
        Me.lblTable31.Size = New System.Drawing.Size(150, 16)
        Me.lblTable31.TabIndex = 132
        Me.lblTable31.Text = "Taxation of Shareholders"
        '
        'lblTbl30Score
        '
        Me.lblTbl30Score.AutoSize = True
        Me.lblTbl30Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl30Score.Location = New System.Drawing.Point(712, 416)
        Me.lblTbl30Score.Name = "lblTbl30Score"
        Me.lblTbl30Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl30Score.TabIndex = 131
        Me.lblTbl30Score.Text = "1/1"
        '
        'lblTable30
        '
        Me.lblTable30.AutoSize = True
        Me.lblTable30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable30.Location = New System.Drawing.Point(472, 416)
        Me.lblTable30.Name = "lblTable30"
        Me.lblTable30.Size = New System.Drawing.Size(147, 16)
        Me.lblTable30.TabIndex = 130
        Me.lblTable30.Text = "Taxation of Corporations"
        '
        'lblTbl29Score
        '
        Me.lblTbl29Score.AutoSize = True
        Me.lblTbl29Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl29Score.Location = New System.Drawing.Point(712, 392)
        Me.lblTbl29Score.Name = "lblTbl29Score"
        Me.lblTbl29Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl29Score.TabIndex = 129
        Me.lblTbl29Score.Text = "1/1"
        '
        'lblTable29
        '
        Me.lblTable29.AutoSize = True
        Me.lblTable29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable29.Location = New System.Drawing.Point(472, 392)
        Me.lblTable29.Name = "lblTable29"
        Me.lblTable29.Size = New System.Drawing.Size(181, 16)
        Me.lblTable29.TabIndex = 128
        Me.lblTable29.Text = "Sole, Partners && Corporations"
        '
        'lblTbl34Grade
        '
        Me.lblTbl34Grade.AutoSize = True
        Me.lblTbl34Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl34Grade.Location = New System.Drawing.Point(792, 536)
        Me.lblTbl34Grade.Name = "lblTbl34Grade"
        Me.lblTbl34Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl34Grade.TabIndex = 147
        Me.lblTbl34Grade.Text = "0%"
        '
        'lblTbl33Grade
        '
        Me.lblTbl33Grade.AutoSize = True
        Me.lblTbl33Grade.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl33Grade.Location = New System.Drawing.Point(792, 512)
        Me.lblTbl33Grade.Name = "lblTbl33Grade"
        Me.lblTbl33Grade.Size = New System.Drawing.Size(27, 16)
        Me.lblTbl33Grade.TabIndex = 146
        Me.lblTbl33Grade.Text = "0%"
        '
        'lblFinancialPlanning
        '
        Me.lblFinancialPlanning.AutoSize = True
        Me.lblFinancialPlanning.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblFinancialPlanning.Location = New System.Drawing.Point(456, 488)
        Me.lblFinancialPlanning.Name = "lblFinancialPlanning"
        Me.lblFinancialPlanning.Size = New System.Drawing.Size(128, 16)
        Me.lblFinancialPlanning.TabIndex = 145
        Me.lblFinancialPlanning.Text = "Financial Planning"
        '
        'lblTbl34Score
        '
        Me.lblTbl34Score.AutoSize = True
        Me.lblTbl34Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl34Score.Location = New System.Drawing.Point(712, 536)
        Me.lblTbl34Score.Name = "lblTbl34Score"
        Me.lblTbl34Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl34Score.TabIndex = 144
        Me.lblTbl34Score.Text = "1/1"
        '
        'lblTable34
        '
        Me.lblTable34.AutoSize = True
        Me.lblTable34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable34.Location = New System.Drawing.Point(472, 536)
        Me.lblTable34.Name = "lblTable34"
        Me.lblTable34.Size = New System.Drawing.Size(173, 16)
        Me.lblTable34.TabIndex = 143
        Me.lblTable34.Text = "Financial Planning Practices"
        '
        'lblTbl33Score
        '
        Me.lblTbl33Score.AutoSize = True
        Me.lblTbl33Score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTbl33Score.Location = New System.Drawing.Point(712, 512)
        Me.lblTbl33Score.Name = "lblTbl33Score"
        Me.lblTbl33Score.Size = New System.Drawing.Size(26, 16)
        Me.lblTbl33Score.TabIndex = 142
        Me.lblTbl33Score.Text = "1/1"
        '
        'lblTable33
        '
        Me.lblTable33.AutoSize = True
        Me.lblTable33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTable33.Location = New System.Drawing.Point(472, 512)
        Me.lblTable33.Name = "lblTable33"
        Me.lblTable33.Size = New System.Drawing.Size(176, 16)
        Me.lblTable33.TabIndex = 141
        Me.lblTable33.Text = "Code of Ethics of FP Canada"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(272, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(290, 29)
        Me.Label1.TabIndex = 148
        Me.Label1.Text = "Collection - Report Card"
        '
        'lblInvestScore
        '
        Me.lblInvestScore.AutoSize = True
        Me.lblInvestScore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvestScore.Location = New System.Drawing.Point(336, 320)
        Me.lblInvestScore.Name = "lblInvestScore"
        Me.lblInvestScore.Size = New System.Drawing.Size(25, 16)
        Me.lblInvestScore.TabIndex = 150
        Me.lblInvestScore.Text = "0%"
        '
        'lblInvestTotal
        '
        Me.lblInvestTotal.AutoSize = True
        Me.lblInvestTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvestTotal.Location = New System.Drawing.Point(256, 320)
        Me.lblInvestTotal.Name = "lblInvestTotal"
        Me.lblInvestTotal.Size = New System.Drawing.Size(26, 16)
        Me.lblInvestTotal.TabIndex = 149
        Me.lblInvestTotal.Text = "1/1"
        '
        'lblTaxScore
        '
        Me.lblTaxScore.AutoSize = True
        Me.lblTaxScore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaxScore.Location = New System.Drawing.Point(336, 176)
        Me.lblTaxScore.Name = "lblTaxScore"
        Me.lblTaxScore.Size = New System.Drawing.Size(25, 16)
        Me.lblTaxScore.TabIndex = 152
        Me.lblTaxScore.Text = "0%"
        '
        'lblTaxTotal
        '
        Me.lblTaxTotal.AutoSize = True
        Me.lblTaxTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaxTotal.Location = New System.Drawing.Point(256, 176)
        Me.lblTaxTotal.Name = "lblTaxTotal"
        Me.lblTaxTotal.Size = New System.Drawing.Size(26, 16)
        Me.lblTaxTotal.TabIndex = 151
        Me.lblTaxTotal.Text = "1/1"
        '
        'lblRetireScore
        '
        Me.lblRetireScore.AutoSize = True
        Me.lblRetireScore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetireScore.Location = New System.Drawing.Point(336, 512)
        Me.lblRetireScore.Name = "lblRetireScore"
        Me.lblRetireScore.Size = New System.Drawing.Size(25, 16)
        Me.lblRetireScore.TabIndex = 154
        Me.lblRetireScore.Text = "0%"
        '
        'lblRetireTotal
        '
        Me.lblRetireTotal.AutoSize = True
        Me.lblRetireTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetireTotal.Location = New System.Drawing.Point(256, 512)
        Me.lblRetireTotal.Name = "lblRetireTotal"
        Me.lblRetireTotal.Size = New System.Drawing.Size(26, 16)
        Me.lblRetireTotal.TabIndex = 153
        Me.lblRetireTotal.Text = "1/1"
        '
        'lblRiskScore
        '
        Me.lblRiskScore.AutoSize = True
        Me.lblRiskScore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRiskScore.Location = New System.Drawing.Point(768, 104)
        Me.lblRiskScore.Name = "lblRiskScore"
        Me.lblRiskScore.Size = New System.Drawing.Size(25, 16)
        Me.lblRiskScore.TabIndex = 156
        Me.lblRiskScore.Text = "0%"
        '
        'lblRiskTotal
        '
        Me.lblRiskTotal.AutoSize = True
        Me.lblRiskTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRiskTotal.Location = New System.Drawing.Point(688, 104)
        Me.lblRiskTotal.Name = "lblRiskTotal"
        Me.lblRiskTotal.Size = New System.Drawing.Size(26, 16)
        Me.lblRiskTotal.TabIndex = 155
        Me.lblRiskTotal.Text = "1/1"
        '
        'lblEstateScore
        '
        Me.lblEstateScore.AutoSize = True
        Me.lblEstateScore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstateScore.Location = New System.Drawing.Point(768, 224)
        Me.lblEstateScore.Name = "lblEstateScore"
        Me.lblEstateScore.Size = New System.Drawing.Size(25, 16)
        Me.lblEstateScore.TabIndex = 158
        Me.lblEstateScore.Text = "0%"
        '
        'lblEstateTotal
        '
        Me.lblEstateTotal.AutoSize = True
        Me.lblEstateTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstateTotal.Location = New System.Drawing.Point(688, 224)
        Me.lblEstateTotal.Name = "lblEstateTotal"
        Me.lblEstateTotal.Size = New System.Drawing.Size(26, 16)
        Me.lblEstateTotal.TabIndex = 157
        Me.lblEstateTotal.Text = "1/1"
        '
        'lblBusinessScore
        '
        Me.lblBusinessScore.AutoSize = True
        Me.lblBusinessScore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBusinessScore.Location = New System.Drawing.Point(768, 368)
        Me.lblBusinessScore.Name = "lblBusinessScore"
        Me.lblBusinessScore.Size = New System.Drawing.Size(25, 16)
        Me.lblBusinessScore.TabIndex = 160
        Me.lblBusinessScore.Text = "0%"
        '
        'lblBusinessTotal
        '
        Me.lblBusinessTotal.AutoSize = True
        Me.lblBusinessTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBusinessTotal.Location = New System.Drawing.Point(688, 368)
        Me.lblBusinessTotal.Name = "lblBusinessTotal"
        Me.lblBusinessTotal.Size = New System.Drawing.Size(26, 16)
        Me.lblBusinessTotal.TabIndex = 159
        Me.lblBusinessTotal.Text = "1/1"
        '
        'lblFinancialScore
        '
        Me.lblFinancialScore.AutoSize = True
        Me.lblFinancialScore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinancialScore.Location = New System.Drawing.Point(768, 488)
        Me.lblFinancialScore.Name = "lblFinancialScore"
        Me.lblFinancialScore.Size = New System.Drawing.Size(25, 16)
        Me.lblFinancialScore.TabIndex = 162
        Me.lblFinancialScore.Text = "0%"
        '
        'lblFinancialTotal
        '
        Me.lblFinancialTotal.AutoSize = True
        Me.lblFinancialTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinancialTotal.Location = New System.Drawing.Point(688, 488)
        Me.lblFinancialTotal.Name = "lblFinancialTotal"
        Me.lblFinancialTotal.Size = New System.Drawing.Size(26, 16)
        Me.lblFinancialTotal.TabIndex = 161
        Me.lblFinancialTotal.Text = "1/1"
        '
        'lblFinalScore
        '
        Me.lblFinalScore.AutoSize = True
        Me.lblFinalScore.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinalScore.Location = New System.Drawing.Point(736, 608)
        Me.lblFinalScore.Name = "lblFinalScore"
        Me.lblFinalScore.Size = New System.Drawing.Size(44, 29)
        Me.lblFinalScore.TabIndex = 164
        Me.lblFinalScore.Text = "0%"
        '
        'lblFinalTotal
        '
        Me.lblFinalTotal.AutoSize = True
        Me.lblFinalTotal.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinalTotal.Location = New System.Drawing.Point(608, 608)
        Me.lblFinalTotal.Name = "lblFinalTotal"
        Me.lblFinalTotal.Size = New System.Drawing.Size(46, 29)
        Me.lblFinalTotal.TabIndex = 163
        Me.lblFinalTotal.Text = "1/1"
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Location = New System.Drawing.Point(448, 608)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(143, 29)
        Me.lblTotal.TabIndex = 165
        Me.lblTotal.Text = "Final Score"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(88, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 18)
        Me.Label2.TabIndex = 166
        Me.Label2.Text = "Topic"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(320, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 18)
        Me.Label3.TabIndex = 167
        Me.Label3.Text = "Score"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(240, 56)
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
        Me.Label5.Location = New System.Drawing.Point(752, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 18)
        Me.Label5.TabIndex = 169
        Me.Label5.Text = "Score"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(672, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 36)
        Me.Label6.TabIndex = 170
        Me.Label6.Text = "Total " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Correct"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(512, 64)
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
        Me.lblComment.Location = New System.Drawing.Point(648, 584)
        Me.lblComment.Name = "lblComment"
        Me.lblComment.Size = New System.Drawing.Size(83, 19)
        Me.lblComment.TabIndex = 172
        Me.lblComment.Text = "Good job!"
        '
        'picTbl01
        '
        Me.picTbl01.Image = CType(resources.GetObject("picTbl01.Image"), System.Drawing.Image)
        Me.picTbl01.InitialImage = CType(resources.GetObject("picTbl01.InitialImage"), System.Drawing.Image)
        Me.picTbl01.Location = New System.Drawing.Point(16, 104)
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
        Me.picTbl02.Location = New System.Drawing.Point(16, 128)
        Me.picTbl02.Name = "picTbl02"
        Me.picTbl02.Size = New System.Drawing.Size(16, 16)
        Me.picTbl02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl02.TabIndex = 174
        Me.picTbl02.TabStop = False
        Me.picTbl02.Visible = False
        '
        'picTax
        '
        Me.picTax.Image = CType(resources.GetObject("picTax.Image"), System.Drawing.Image)
        Me.picTax.InitialImage = CType(resources.GetObject("picTax.InitialImage"), System.Drawing.Image)
        Me.picTax.Location = New System.Drawing.Point(16, 176)
        Me.picTax.Name = "picTax"
        Me.picTax.Size = New System.Drawing.Size(16, 16)
        Me.picTax.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTax.TabIndex = 176
        Me.picTax.TabStop = False
        Me.picTax.Visible = False
        '
        'picTbl03
        '
        Me.picTbl03.Image = CType(resources.GetObject("picTbl03.Image"), System.Drawing.Image)
        Me.picTbl03.InitialImage = CType(resources.GetObject("picTbl03.InitialImage"), System.Drawing.Image)
        Me.picTbl03.Location = New System.Drawing.Point(16, 152)
        Me.picTbl03.Name = "picTbl03"
        Me.picTbl03.Size = New System.Drawing.Size(16, 16)
        Me.picTbl03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl03.TabIndex = 175
        Me.picTbl03.TabStop = False
        Me.picTbl03.Visible = False
        '
        'picTbl07
        '
        Me.picTbl07.Image = CType(resources.GetObject("picTbl07.Image"), System.Drawing.Image)
        Me.picTbl07.InitialImage = CType(resources.GetObject("picTbl07.InitialImage"), System.Drawing.Image)
        Me.picTbl07.Location = New System.Drawing.Point(32, 272)
        Me.picTbl07.Name = "picTbl07"
        Me.picTbl07.Size = New System.Drawing.Size(16, 16)
        Me.picTbl07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl07.TabIndex = 180
        Me.picTbl07.TabStop = False
        Me.picTbl07.Visible = False
        '
        'picTbl06
        '
        Me.picTbl06.Image = CType(resources.GetObject("picTbl06.Image"), System.Drawing.Image)
        Me.picTbl06.InitialImage = CType(resources.GetObject("picTbl06.InitialImage"), System.Drawing.Image)
        Me.picTbl06.Location = New System.Drawing.Point(32, 248)
        Me.picTbl06.Name = "picTbl06"
        Me.picTbl06.Size = New System.Drawing.Size(16, 16)
        Me.picTbl06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl06.TabIndex = 179
        Me.picTbl06.TabStop = False
        Me.picTbl06.Visible = False
        '
        'picTbl05
        '
        Me.picTbl05.Image = CType(resources.GetObject("picTbl05.Image"), System.Drawing.Image)
        Me.picTbl05.InitialImage = CType(resources.GetObject("picTbl05.InitialImage"), System.Drawing.Image)
        Me.picTbl05.Location = New System.Drawing.Point(32, 224)
        Me.picTbl05.Name = "picTbl05"
        Me.picTbl05.Size = New System.Drawing.Size(16, 16)
        Me.picTbl05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl05.TabIndex = 178
        Me.picTbl05.TabStop = False
        Me.picTbl05.Visible = False
        '
        'picTbl04
        '
        Me.picTbl04.Image = CType(resources.GetObject("picTbl04.Image"), System.Drawing.Image)
        Me.picTbl04.InitialImage = CType(resources.GetObject("picTbl04.InitialImage"), System.Drawing.Image)
        Me.picTbl04.Location = New System.Drawing.Point(32, 200)
        Me.picTbl04.Name = "picTbl04"
        Me.picTbl04.Size = New System.Drawing.Size(16, 16)
        Me.picTbl04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl04.TabIndex = 177
        Me.picTbl04.TabStop = False
        Me.picTbl04.Visible = False
        '
        'picTbl14
        '
        Me.picTbl14.Image = CType(resources.GetObject("picTbl14.Image"), System.Drawing.Image)
        Me.picTbl14.InitialImage = CType(resources.GetObject("picTbl14.InitialImage"), System.Drawing.Image)
        Me.picTbl14.Location = New System.Drawing.Point(32, 464)
        Me.picTbl14.Name = "picTbl14"
        Me.picTbl14.Size = New System.Drawing.Size(16, 16)
        Me.picTbl14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl14.TabIndex = 188
        Me.picTbl14.TabStop = False
        Me.picTbl14.Visible = False
        '
        'picTbl13
        '
        Me.picTbl13.Image = CType(resources.GetObject("picTbl13.Image"), System.Drawing.Image)
        Me.picTbl13.InitialImage = CType(resources.GetObject("picTbl13.InitialImage"), System.Drawing.Image)
        Me.picTbl13.Location = New System.Drawing.Point(32, 440)
        Me.picTbl13.Name = "picTbl13"
        Me.picTbl13.Size = New System.Drawing.Size(16, 16)
        Me.picTbl13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl13.TabIndex = 187
        Me.picTbl13.TabStop = False
        Me.picTbl13.Visible = False
        '
        'picTbl12
        '
        Me.picTbl12.Image = CType(resources.GetObject("picTbl12.Image"), System.Drawing.Image)
        Me.picTbl12.InitialImage = CType(resources.GetObject("picTbl12.InitialImage"), System.Drawing.Image)
        Me.picTbl12.Location = New System.Drawing.Point(32, 416)
        Me.picTbl12.Name = "picTbl12"
        Me.picTbl12.Size = New System.Drawing.Size(16, 16)
        Me.picTbl12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl12.TabIndex = 186
        Me.picTbl12.TabStop = False
        Me.picTbl12.Visible = False
        '
        'picTbl11
        '
        Me.picTbl11.Image = CType(resources.GetObject("picTbl11.Image"), System.Drawing.Image)
        Me.picTbl11.InitialImage = CType(resources.GetObject("picTbl11.InitialImage"), System.Drawing.Image)
        Me.picTbl11.Location = New System.Drawing.Point(32, 392)
        Me.picTbl11.Name = "picTbl11"
        Me.picTbl11.Size = New System.Drawing.Size(16, 16)
        Me.picTbl11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl11.TabIndex = 185
        Me.picTbl11.TabStop = False
        Me.picTbl11.Visible = False
        '
        'picTbl10
        '
        Me.picTbl10.Image = CType(resources.GetObject("picTbl10.Image"), System.Drawing.Image)
        Me.picTbl10.InitialImage = CType(resources.GetObject("picTbl10.InitialImage"), System.Drawing.Image)
        Me.picTbl10.Location = New System.Drawing.Point(32, 368)
        Me.picTbl10.Name = "picTbl10"
        Me.picTbl10.Size = New System.Drawing.Size(16, 16)
        Me.picTbl10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl10.TabIndex = 184
        Me.picTbl10.TabStop = False
        Me.picTbl10.Visible = False
        '
        'picTbl09
        '
        Me.picTbl09.Image = CType(resources.GetObject("picTbl09.Image"), System.Drawing.Image)
        Me.picTbl09.InitialImage = CType(resources.GetObject("picTbl09.InitialImage"), System.Drawing.Image)
        Me.picTbl09.Location = New System.Drawing.Point(32, 344)
        Me.picTbl09.Name = "picTbl09"
        Me.picTbl09.Size = New System.Drawing.Size(16, 16)
        Me.picTbl09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl09.TabIndex = 183
        Me.picTbl09.TabStop = False
        Me.picTbl09.Visible = False
        '
        'picInvest
        '
        Me.picInvest.Image = CType(resources.GetObject("picInvest.Image"), System.Drawing.Image)
        Me.picInvest.InitialImage = CType(resources.GetObject("picInvest.InitialImage"), System.Drawing.Image)
        Me.picInvest.Location = New System.Drawing.Point(16, 320)
        Me.picInvest.Name = "picInvest"
        Me.picInvest.Size = New System.Drawing.Size(16, 16)
        Me.picInvest.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picInvest.TabIndex = 182
        Me.picInvest.TabStop = False
        Me.picInvest.Visible = False
        '
        'picTbl08
        '
        Me.picTbl08.Image = CType(resources.GetObject("picTbl08.Image"), System.Drawing.Image)
        Me.picTbl08.InitialImage = CType(resources.GetObject("picTbl08.InitialImage"), System.Drawing.Image)
        Me.picTbl08.Location = New System.Drawing.Point(32, 296)
        Me.picTbl08.Name = "picTbl08"
        Me.picTbl08.Size = New System.Drawing.Size(16, 16)
        Me.picTbl08.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl08.TabIndex = 181
        Me.picTbl08.TabStop = False
        Me.picTbl08.Visible = False
        '
        'picTbl19
        '
        Me.picTbl19.Image = CType(resources.GetObject("picTbl19.Image"), System.Drawing.Image)
        Me.picTbl19.InitialImage = CType(resources.GetObject("picTbl19.InitialImage"), System.Drawing.Image)
        Me.picTbl19.Location = New System.Drawing.Point(32, 608)
        Me.picTbl19.Name = "picTbl19"
        Me.picTbl19.Size = New System.Drawing.Size(16, 16)
        Me.picTbl19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl19.TabIndex = 194
        Me.picTbl19.TabStop = False
        Me.picTbl19.Visible = False
        '
        'picTbl18
        '
        Me.picTbl18.Image = CType(resources.GetObject("picTbl18.Image"), System.Drawing.Image)
        Me.picTbl18.InitialImage = CType(resources.GetObject("picTbl18.InitialImage"), System.Drawing.Image)
        Me.picTbl18.Location = New System.Drawing.Point(32, 584)
        Me.picTbl18.Name = "picTbl18"
        Me.picTbl18.Size = New System.Drawing.Size(16, 16)
        Me.picTbl18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl18.TabIndex = 193
        Me.picTbl18.TabStop = False
        Me.picTbl18.Visible = False
        '
        'picTbl17
        '
        Me.picTbl17.Image = CType(resources.GetObject("picTbl17.Image"), System.Drawing.Image)
        Me.picTbl17.InitialImage = CType(resources.GetObject("picTbl17.InitialImage"), System.Drawing.Image)
        Me.picTbl17.Location = New System.Drawing.Point(32, 560)
        Me.picTbl17.Name = "picTbl17"
        Me.picTbl17.Size = New System.Drawing.Size(16, 16)
        Me.picTbl17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl17.TabIndex = 192
        Me.picTbl17.TabStop = False
        Me.picTbl17.Visible = False
        '
        'picTbl16
        '
        Me.picTbl16.Image = CType(resources.GetObject("picTbl16.Image"), System.Drawing.Image)
        Me.picTbl16.InitialImage = CType(resources.GetObject("picTbl16.InitialImage"), System.Drawing.Image)
        Me.picTbl16.Location = New System.Drawing.Point(32, 536)
        Me.picTbl16.Name = "picTbl16"
        Me.picTbl16.Size = New System.Drawing.Size(16, 16)
        Me.picTbl16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl16.TabIndex = 191
        Me.picTbl16.TabStop = False
        Me.picTbl16.Visible = False
        '
        'picRetire
        '
        Me.picRetire.Image = CType(resources.GetObject("picRetire.Image"), System.Drawing.Image)
        Me.picRetire.InitialImage = CType(resources.GetObject("picRetire.InitialImage"), System.Drawing.Image)
        Me.picRetire.Location = New System.Drawing.Point(16, 512)
        Me.picRetire.Name = "picRetire"
        Me.picRetire.Size = New System.Drawing.Size(16, 16)
        Me.picRetire.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRetire.TabIndex = 190
        Me.picRetire.TabStop = False
        Me.picRetire.Visible = False
        '
        'picTbl15
        '
        Me.picTbl15.Image = CType(resources.GetObject("picTbl15.Image"), System.Drawing.Image)
        Me.picTbl15.InitialImage = CType(resources.GetObject("picTbl15.InitialImage"), System.Drawing.Image)
        Me.picTbl15.Location = New System.Drawing.Point(32, 488)
        Me.picTbl15.Name = "picTbl15"
        Me.picTbl15.Size = New System.Drawing.Size(16, 16)
        Me.picTbl15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl15.TabIndex = 189
        Me.picTbl15.TabStop = False
        Me.picTbl15.Visible = False
        '
        'picTbl34
        '
        Me.picTbl34.Image = CType(resources.GetObject("picTbl34.Image"), System.Drawing.Image)
        Me.picTbl34.InitialImage = CType(resources.GetObject("picTbl34.InitialImage"), System.Drawing.Image)
        Me.picTbl34.Location = New System.Drawing.Point(448, 536)
        Me.picTbl34.Name = "picTbl34"
        Me.picTbl34.Size = New System.Drawing.Size(16, 16)
        Me.picTbl34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl34.TabIndex = 213
        Me.picTbl34.TabStop = False
        Me.picTbl34.Visible = False
        '
        'picTbl33
        '
        Me.picTbl33.Image = CType(resources.GetObject("picTbl33.Image"), System.Drawing.Image)
        Me.picTbl33.InitialImage = CType(resources.GetObject("picTbl33.InitialImage"), System.Drawing.Image)
        Me.picTbl33.Location = New System.Drawing.Point(448, 512)
        Me.picTbl33.Name = "picTbl33"
        Me.picTbl33.Size = New System.Drawing.Size(16, 16)
        Me.picTbl33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl33.TabIndex = 212
        Me.picTbl33.TabStop = False
        Me.picTbl33.Visible = False
        '
        'picFinancial
        '
        Me.picFinancial.Image = CType(resources.GetObject("picFinancial.Image"), System.Drawing.Image)
        Me.picFinancial.InitialImage = CType(resources.GetObject("picFinancial.InitialImage"), System.Drawing.Image)
        Me.picFinancial.Location = New System.Drawing.Point(432, 488)
        Me.picFinancial.Name = "picFinancial"
        Me.picFinancial.Size = New System.Drawing.Size(16, 16)
        Me.picFinancial.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picFinancial.TabIndex = 211
        Me.picFinancial.TabStop = False
        Me.picFinancial.Visible = False
        '
        'picTbl32
        '
        Me.picTbl32.Image = CType(resources.GetObject("picTbl32.Image"), System.Drawing.Image)
        Me.picTbl32.InitialImage = CType(resources.GetObject("picTbl32.InitialImage"), System.Drawing.Image)
        Me.picTbl32.Location = New System.Drawing.Point(448, 464)
        Me.picTbl32.Name = "picTbl32"
        Me.picTbl32.Size = New System.Drawing.Size(16, 16)
        Me.picTbl32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl32.TabIndex = 210
        Me.picTbl32.TabStop = False
        Me.picTbl32.Visible = False
        '
        'picTbl31
        '
        Me.picTbl31.Image = CType(resources.GetObject("picTbl31.Image"), System.Drawing.Image)
        Me.picTbl31.InitialImage = CType(resources.GetObject("picTbl31.InitialImage"), System.Drawing.Image)
        Me.picTbl31.Location = New System.Drawing.Point(448, 440)
        Me.picTbl31.Name = "picTbl31"
        Me.picTbl31.Size = New System.Drawing.Size(16, 16)
        Me.picTbl31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl31.TabIndex = 209
        Me.picTbl31.TabStop = False
        Me.picTbl31.Visible = False
        '
        'picTbl30
        '
        Me.picTbl30.Image = CType(resources.GetObject("picTbl30.Image"), System.Drawing.Image)
        Me.picTbl30.InitialImage = CType(resources.GetObject("picTbl30.InitialImage"), System.Drawing.Image)
        Me.picTbl30.Location = New System.Drawing.Point(448, 416)
        Me.picTbl30.Name = "picTbl30"
        Me.picTbl30.Size = New System.Drawing.Size(16, 16)
        Me.picTbl30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl30.TabIndex = 208
        Me.picTbl30.TabStop = False
        Me.picTbl30.Visible = False
        '
        'picTbl29
        '
        Me.picTbl29.Image = CType(resources.GetObject("picTbl29.Image"), System.Drawing.Image)
        Me.picTbl29.InitialImage = CType(resources.GetObject("picTbl29.InitialImage"), System.Drawing.Image)
        Me.picTbl29.Location = New System.Drawing.Point(448, 392)
        Me.picTbl29.Name = "picTbl29"
        Me.picTbl29.Size = New System.Drawing.Size(16, 16)
        Me.picTbl29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl29.TabIndex = 207
        Me.picTbl29.TabStop = False
        Me.picTbl29.Visible = False
        '
        'picBusiness
        '
        Me.picBusiness.Image = CType(resources.GetObject("picBusiness.Image"), System.Drawing.Image)
        Me.picBusiness.InitialImage = CType(resources.GetObject("picBusiness.InitialImage"), System.Drawing.Image)
        Me.picBusiness.Location = New System.Drawing.Point(432, 368)
        Me.picBusiness.Name = "picBusiness"
        Me.picBusiness.Size = New System.Drawing.Size(16, 16)
        Me.picBusiness.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBusiness.TabIndex = 206
        Me.picBusiness.TabStop = False
        Me.picBusiness.Visible = False
        '
        'picTbl28
        '
        Me.picTbl28.Image = CType(resources.GetObject("picTbl28.Image"), System.Drawing.Image)
        Me.picTbl28.InitialImage = CType(resources.GetObject("picTbl28.InitialImage"), System.Drawing.Image)
        Me.picTbl28.Location = New System.Drawing.Point(448, 344)
        Me.picTbl28.Name = "picTbl28"
        Me.picTbl28.Size = New System.Drawing.Size(16, 16)
        Me.picTbl28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl28.TabIndex = 205
        Me.picTbl28.TabStop = False
        Me.picTbl28.Visible = False
        '
        'picTbl27
        '
        Me.picTbl27.Image = CType(resources.GetObject("picTbl27.Image"), System.Drawing.Image)
        Me.picTbl27.InitialImage = CType(resources.GetObject("picTbl27.InitialImage"), System.Drawing.Image)
        Me.picTbl27.Location = New System.Drawing.Point(448, 320)
        Me.picTbl27.Name = "picTbl27"
        Me.picTbl27.Size = New System.Drawing.Size(16, 16)
        Me.picTbl27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl27.TabIndex = 204
        Me.picTbl27.TabStop = False
        Me.picTbl27.Visible = False
        '
        'picTbl26
        '
        Me.picTbl26.Image = CType(resources.GetObject("picTbl26.Image"), System.Drawing.Image)
        Me.picTbl26.InitialImage = CType(resources.GetObject("picTbl26.InitialImage"), System.Drawing.Image)
        Me.picTbl26.Location = New System.Drawing.Point(448, 296)
        Me.picTbl26.Name = "picTbl26"
        Me.picTbl26.Size = New System.Drawing.Size(16, 16)
        Me.picTbl26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl26.TabIndex = 203
        Me.picTbl26.TabStop = False
        Me.picTbl26.Visible = False
        '
        'picTbl25
        '
        Me.picTbl25.Image = CType(resources.GetObject("picTbl25.Image"), System.Drawing.Image)
        Me.picTbl25.InitialImage = CType(resources.GetObject("picTbl25.InitialImage"), System.Drawing.Image)
        Me.picTbl25.Location = New System.Drawing.Point(448, 272)
        Me.picTbl25.Name = "picTbl25"
        Me.picTbl25.Size = New System.Drawing.Size(16, 16)
        Me.picTbl25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl25.TabIndex = 202
        Me.picTbl25.TabStop = False
        Me.picTbl25.Visible = False
        '
        'picTbl24
        '
        Me.picTbl24.Image = CType(resources.GetObject("picTbl24.Image"), System.Drawing.Image)
        Me.picTbl24.InitialImage = CType(resources.GetObject("picTbl24.InitialImage"), System.Drawing.Image)
        Me.picTbl24.Location = New System.Drawing.Point(448, 248)
        Me.picTbl24.Name = "picTbl24"
        Me.picTbl24.Size = New System.Drawing.Size(16, 16)
        Me.picTbl24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl24.TabIndex = 201
        Me.picTbl24.TabStop = False
        Me.picTbl24.Visible = False
        '
        'picEstate
        '
        Me.picEstate.Image = CType(resources.GetObject("picEstate.Image"), System.Drawing.Image)
        Me.picEstate.InitialImage = CType(resources.GetObject("picEstate.InitialImage"), System.Drawing.Image)
        Me.picEstate.Location = New System.Drawing.Point(432, 224)
        Me.picEstate.Name = "picEstate"
        Me.picEstate.Size = New System.Drawing.Size(16, 16)
        Me.picEstate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEstate.TabIndex = 200
        Me.picEstate.TabStop = False
        Me.picEstate.Visible = False
        '
        'picTbl23
        '
        Me.picTbl23.Image = CType(resources.GetObject("picTbl23.Image"), System.Drawing.Image)
        Me.picTbl23.InitialImage = CType(resources.GetObject("picTbl23.InitialImage"), System.Drawing.Image)
        Me.picTbl23.Location = New System.Drawing.Point(448, 200)
        Me.picTbl23.Name = "picTbl23"
        Me.picTbl23.Size = New System.Drawing.Size(16, 16)
        Me.picTbl23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl23.TabIndex = 199
        Me.picTbl23.TabStop = False
        Me.picTbl23.Visible = False
        '
        'picTbl22
        '
        Me.picTbl22.Image = CType(resources.GetObject("picTbl22.Image"), System.Drawing.Image)
        Me.picTbl22.InitialImage = CType(resources.GetObject("picTbl22.InitialImage"), System.Drawing.Image)
        Me.picTbl22.Location = New System.Drawing.Point(448, 176)
        Me.picTbl22.Name = "picTbl22"
        Me.picTbl22.Size = New System.Drawing.Size(16, 16)
        Me.picTbl22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl22.TabIndex = 198
        Me.picTbl22.TabStop = False
        Me.picTbl22.Visible = False
        '
        'picTbl21
        '
        Me.picTbl21.Image = CType(resources.GetObject("picTbl21.Image"), System.Drawing.Image)
        Me.picTbl21.InitialImage = CType(resources.GetObject("picTbl21.InitialImage"), System.Drawing.Image)
        Me.picTbl21.Location = New System.Drawing.Point(448, 152)
        Me.picTbl21.Name = "picTbl21"
        Me.picTbl21.Size = New System.Drawing.Size(16, 16)
        Me.picTbl21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl21.TabIndex = 197
        Me.picTbl21.TabStop = False
        Me.picTbl21.Visible = False
        '
        'picTbl20
        '
        Me.picTbl20.Image = CType(resources.GetObject("picTbl20.Image"), System.Drawing.Image)
        Me.picTbl20.InitialImage = CType(resources.GetObject("picTbl20.InitialImage"), System.Drawing.Image)
        Me.picTbl20.Location = New System.Drawing.Point(448, 128)
        Me.picTbl20.Name = "picTbl20"
        Me.picTbl20.Size = New System.Drawing.Size(16, 16)
        Me.picTbl20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTbl20.TabIndex = 196
        Me.picTbl20.TabStop = False
        Me.picTbl20.Visible = False
        '
        'picRisk
        '
        Me.picRisk.Image = CType(resources.GetObject("picRisk.Image"), System.Drawing.Image)
        Me.picRisk.InitialImage = CType(resources.GetObject("picRisk.InitialImage"), System.Drawing.Image)
        Me.picRisk.Location = New System.Drawing.Point(432, 104)
        Me.picRisk.Name = "picRisk"
        Me.picRisk.Size = New System.Drawing.Size(16, 16)
        Me.picRisk.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRisk.TabIndex = 195
        Me.picRisk.TabStop = False
        Me.picRisk.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(72, 656)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(689, 16)
        Me.Label8.TabIndex = 215
        Me.Label8.Text = "A checkmark indicates that a section is complete.  Only completed sections are inc" & _
            "luded in the Final Score."
        '
        'frmReportCard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(839, 724)
        Me.Controls.Add(Me.picTbl34)
        Me.Controls.Add(Me.picTbl33)
        Me.Controls.Add(Me.picFinancial)
        Me.Controls.Add(Me.picTbl32)
        Me.Controls.Add(Me.picTbl31)
        Me.Controls.Add(Me.picTbl30)
        Me.Controls.Add(Me.picTbl29)
        Me.Controls.Add(Me.picBusiness)
        Me.Controls.Add(Me.picTbl28)
        Me.Controls.Add(Me.picTbl27)
        Me.Controls.Add(Me.picTbl26)
        Me.Controls.Add(Me.picTbl25)
        Me.Controls.Add(Me.picTbl24)
        Me.Controls.Add(Me.picEstate)
        Me.Controls.Add(Me.picTbl23)
        Me.Controls.Add(Me.picTbl22)
        Me.Controls.Add(Me.picTbl21)
        Me.Controls.Add(Me.picTbl20)
        Me.Controls.Add(Me.picRisk)
        Me.Controls.Add(Me.picTbl19)
        Me.Controls.Add(Me.picTbl18)
        Me.Controls.Add(Me.picTbl17)
        Me.Controls.Add(Me.picTbl16)
        Me.Controls.Add(Me.picRetire)
        Me.Controls.Add(Me.picTbl15)
        Me.Controls.Add(Me.picTbl14)
        Me.Controls.Add(Me.picTbl13)
        Me.Controls.Add(Me.picTbl12)
        Me.Controls.Add(Me.picTbl11)
        Me.Controls.Add(Me.picTbl10)
        Me.Controls.Add(Me.picTbl09)
        Me.Controls.Add(Me.picInvest)
        Me.Controls.Add(Me.picTbl08)
        Me.Controls.Add(Me.picTbl07)
        Me.Controls.Add(Me.picTbl06)
        Me.Controls.Add(Me.picTbl05)
        Me.Controls.Add(Me.picTbl04)
        Me.Controls.Add(Me.picTax)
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
        Me.Controls.Add(Me.lblFinancialScore)
        Me.Controls.Add(Me.lblFinancialTotal)
        Me.Controls.Add(Me.lblBusinessScore)
        Me.Controls.Add(Me.lblBusinessTotal)
        Me.Controls.Add(Me.lblEstateScore)
        Me.Controls.Add(Me.lblEstateTotal)
        Me.Controls.Add(Me.lblRiskScore)
        Me.Controls.Add(Me.lblRiskTotal)
        Me.Controls.Add(Me.lblRetireScore)
        Me.Controls.Add(Me.lblRetireTotal)
        Me.Controls.Add(Me.lblTaxScore)
        Me.Controls.Add(Me.lblTaxTotal)
        Me.Controls.Add(Me.lblInvestScore)
        Me.Controls.Add(Me.lblInvestTotal)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblTbl34Grade)
        Me.Controls.Add(Me.lblTbl33Grade)
        Me.Controls.Add(Me.lblFinancialPlanning)
        Me.Controls.Add(Me.lblTbl34Score)
        Me.Controls.Add(Me.lblTable34)
        Me.Controls.Add(Me.lblTbl33Score)
        Me.Controls.Add(Me.lblTable33)
        Me.Controls.Add(Me.lblTbl32Grade)
        Me.Controls.Add(Me.lblTbl31Grade)
        Me.Controls.Add(Me.lblTbl30Grade)
        Me.Controls.Add(Me.lblTbl29Grade)
        Me.Controls.Add(Me.lblBusinessOwnership)
        Me.Controls.Add(Me.lblTbl32Score)
        Me.Controls.Add(Me.lblTable32)
        Me.Controls.Add(Me.lblTbl31Score)
        Me.Controls.Add(Me.lblTable31)
        Me.Controls.Add(Me.lblTbl30Score)
        Me.Controls.Add(Me.lblTable30)
        Me.Controls.Add(Me.lblTbl29Score)
        Me.Controls.Add(Me.lblTable29)
        Me.Controls.Add(Me.lblTbl28Grade)
        Me.Controls.Add(Me.lblTbl28Score)
        Me.Controls.Add(Me.lblTable28)
        Me.Controls.Add(Me.lblTbl27Grade)
        Me.Controls.Add(Me.lblTbl26Grade)
        Me.Controls.Add(Me.lblTbl25Grade)
        Me.Controls.Add(Me.lblTbl24Grade)
        Me.Controls.Add(Me.lblEstatePlanning)
        Me.Controls.Add(Me.lblTbl27Score)
        Me.Controls.Add(Me.lblTable27)
        Me.Controls.Add(Me.lblTbl26Score)
        Me.Controls.Add(Me.lblTable26)
        Me.Controls.Add(Me.lblTbl25Score)
        Me.Controls.Add(Me.lblTable25)
        Me.Controls.Add(Me.lblTbl24Score)
        Me.Controls.Add(Me.lblTable24)
        Me.Controls.Add(Me.lblTbl23Grade)
        Me.Controls.Add(Me.lblTbl22Grade)
        Me.Controls.Add(Me.lblTbl21Grade)
        Me.Controls.Add(Me.lblTbl20Grade)
        Me.Controls.Add(Me.lblRiskManagement)
        Me.Controls.Add(Me.lblTbl23Score)
        Me.Controls.Add(Me.lblTable23)
        Me.Controls.Add(Me.lblTbl22Score)
        Me.Controls.Add(Me.lblTable22)
        Me.Controls.Add(Me.lblTbl21Score)
        Me.Controls.Add(Me.lblTable21)
        Me.Controls.Add(Me.lblTbl20Score)
        Me.Controls.Add(Me.lblTable20)
        Me.Controls.Add(Me.lblTbl19Grade)
        Me.Controls.Add(Me.lblTbl18Grade)
        Me.Controls.Add(Me.lblTbl17Grade)
        Me.Controls.Add(Me.lblTbl16Grade)
        Me.Controls.Add(Me.lblRetirementPlanning)
        Me.Controls.Add(Me.lblTbl19Score)
        Me.Controls.Add(Me.lblTable19)
        Me.Controls.Add(Me.lblTbl18Score)
        Me.Controls.Add(Me.lblTable18)
        Me.Controls.Add(Me.lblTbl17Score)
        Me.Controls.Add(Me.lblTable17)
        Me.Controls.Add(Me.lblTbl16Score)
        Me.Controls.Add(Me.lblTable16)
        Me.Controls.Add(Me.lblTbl15Grade)
        Me.Controls.Add(Me.lblTbl15Score)
        Me.Controls.Add(Me.lblTable15)
        Me.Controls.Add(Me.lblTbl14Grade)
        Me.Controls.Add(Me.lblTbl14Score)
        Me.Controls.Add(Me.lblTable14)
        Me.Controls.Add(Me.lblTbl13Grade)
        Me.Controls.Add(Me.lblTbl13Score)
        Me.Controls.Add(Me.lblTable13)
        Me.Controls.Add(Me.lblTbl12Grade)
        Me.Controls.Add(Me.lblTbl12Score)
        Me.Controls.Add(Me.lblTable12)
        Me.Controls.Add(Me.lblTbl11Grade)
        Me.Controls.Add(Me.lblTbl11Score)
        Me.Controls.Add(Me.lblTable11)
        Me.Controls.Add(Me.lblTbl10Grade)
        Me.Controls.Add(Me.lblTbl10Score)
        Me.Controls.Add(Me.lblTable10)
        Me.Controls.Add(Me.lblTbl09Grade)
        Me.Controls.Add(Me.lblTbl09Score)
        Me.Controls.Add(Me.lblTable09)
        Me.Controls.Add(Me.lblInvestmentPlanning)
        Me.Controls.Add(Me.lblTbl08Grade)
        Me.Controls.Add(Me.lblTbl07Grade)
        Me.Controls.Add(Me.lblTbl06Grade)
        Me.Controls.Add(Me.lblTbl05Grade)
        Me.Controls.Add(Me.lblTbl04Grade)
        Me.Controls.Add(Me.lblTbl03Grade)
        Me.Controls.Add(Me.lblTbl02Grade)
        Me.Controls.Add(Me.lblTbl01Grade)
        Me.Controls.Add(Me.lblIncomeTax)
        Me.Controls.Add(Me.lblTbl08Score)
        Me.Controls.Add(Me.lblTable08)
        Me.Controls.Add(Me.lblTbl07Score)
        Me.Controls.Add(Me.lblTable07)
        Me.Controls.Add(Me.lblTbl06Score)
        Me.Controls.Add(Me.lblTable06)
        Me.Controls.Add(Me.lblTbl05Score)
        Me.Controls.Add(Me.lblTable05)
        Me.Controls.Add(Me.lblTbl04Score)
        Me.Controls.Add(Me.lblTable04)
        Me.Controls.Add(Me.lblTbl03Score)
        Me.Controls.Add(Me.lblTable03)
        Me.Controls.Add(Me.lblTbl02Score)
        Me.Controls.Add(Me.lblTable02)
        Me.Controls.Add(Me.lblTbl01Score)
        Me.Controls.Add(Me.lblTable01)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.Label8)
        Me.Name = "frmReportCard"
        Me.Text = "The Collection - Report Card "
        CType(Me.picTbl01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picInvest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRetire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFinancial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBusiness, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEstate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTbl20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRisk, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
