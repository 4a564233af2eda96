<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblClientName As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblCopywrite As System.Windows.Forms.Label
    Friend WithEvents lstQuestionNumbers As System.Windows.Forms.ListBox
    Friend WithEvents lstRandom As System.Windows.Forms.ListBox
    Friend WithEvents lblExpiryDate As System.Windows.Forms.Label
    Friend WithEvents cmdGetKey As System.Windows.Forms.Button
    Friend WithEvents cmdQuickReference As System.Windows.Forms.Button
    Friend WithEvents cmdVisitWebsite As System.Windows.Forms.Button
    Friend WithEvents lblDoomsday As System.Windows.Forms.Label
    Friend WithEvents cmdCheckForUpdates As System.Windows.Forms.Button
    Friend WithEvents cmdUseStudyAid As System.Windows.Forms.Button
    Friend WithEvents cmdDisplayOptions As System.Windows.Forms.Button
    Friend WithEvents cmdHelp As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents picBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblSectionTitles As System.Windows.Forms.Label
    Friend WithEvents optCollection As System.Windows.Forms.RadioButton
    Friend WithEvents optStrategic As System.Windows.Forms.RadioButton
    Friend WithEvents optTechniques As System.Windows.Forms.RadioButton
    Friend WithEvents optFinCalcs As System.Windows.Forms.RadioButton
    Friend WithEvents optCaseStudies As System.Windows.Forms.RadioButton
    Friend WithEvents cmdCourses As System.Windows.Forms.Button
    Friend WithEvents cmdLicensingAgreement As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.optTechniques = New System.Windows.Forms.RadioButton
        Me.optFinCalcs = New System.Windows.Forms.RadioButton
        Me.optCaseStudies = New System.Windows.Forms.RadioButton
        Me.optStrategic = New System.Windows.Forms.RadioButton
        Me.optCollection = New System.Windows.Forms.RadioButton
        Me.picBox1 = New System.Windows.Forms.PictureBox
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdHelp = New System.Windows.Forms.Button
        Me.cmdDisplayOptions = New System.Windows.Forms.Button
        Me.cmdUseStudyAid = New System.Windows.Forms.Button
        Me.cmdCheckForUpdates = New System.Windows.Forms.Button
        Me.lblDoomsday = New System.Windows.Forms.Label
        Me.cmdVisitWebsite = New System.Windows.Forms.Button
        Me.cmdLicensingAgreement = New System.Windows.Forms.Button
        Me.cmdQuickReference = New System.Windows.Forms.Button
        Me.cmdGetKey = New System.Windows.Forms.Button
        Me.lblExpiryDate = New System.Windows.Forms.Label
        Me.lstRandom = New System.Windows.Forms.ListBox
        Me.lstQuestionNumbers = New System.Windows.Forms.ListBox
        Me.lblSectionTitles = New System.Windows.Forms.Label
        Me.lblCopywrite = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblClientName = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdCourses = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        CType(Me.picBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox1.Controls.Add(Me.cmdCourses)
        Me.GroupBox1.Controls.Add(Me.optTechniques)
        Me.GroupBox1.Controls.Add(Me.optFinCalcs)
        Me.GroupBox1.Controls.Add(Me.optCaseStudies)
        Me.GroupBox1.Controls.Add(Me.optStrategic)
        Me.GroupBox1.Controls.Add(Me.optCollection)
        Me.GroupBox1.Controls.Add(Me.picBox1)
        Me.GroupBox1.Controls.Add(Me.cmdExit)
        Me.GroupBox1.Controls.Add(Me.cmdHelp)
        Me.GroupBox1.Controls.Add(Me.cmdDisplayOptions)
        Me.GroupBox1.Controls.Add(Me.cmdUseStudyAid)
        Me.GroupBox1.Controls.Add(Me.cmdCheckForUpdates)
        Me.GroupBox1.Controls.Add(Me.lblDoomsday)
        Me.GroupBox1.Controls.Add(Me.cmdVisitWebsite)
        Me.GroupBox1.Controls.Add(Me.cmdLicensingAgreement)
        Me.GroupBox1.Controls.Add(Me.cmdQuickReference)
        Me.GroupBox1.Controls.Add(Me.cmdGetKey)
        Me.GroupBox1.Controls.Add(Me.lblExpiryDate)
        Me.GroupBox1.Controls.Add(Me.lstRandom)
        Me.GroupBox1.Controls.Add(Me.lstQuestionNumbers)
        Me.GroupBox1.Controls.Add(Me.lblSectionTitles)
        Me.GroupBox1.Controls.Add(Me.lblCopywrite)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.lblClientName)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(32, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(728, 612)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'optTechniques
        '
        Me.optTechniques.AutoSize = True
        Me.optTechniques.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.optTechniques.Location = New System.Drawing.Point(65, 333)
        Me.optTechniques.Name = "optTechniques"
        Me.optTechniques.Size = New System.Drawing.Size(237, 20)
        Me.optTechniques.TabIndex = 44
        Me.optTechniques.TabStop = True
        Me.optTechniques.Text = "Galbelio's Exam Writing Techniques™"
        Me.optTechniques.UseVisualStyleBackColor = True
        '
        'optFinCalcs
        '
        Me.optFinCalcs.AutoSize = True
        Me.optFinCalcs.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.optFinCalcs.Location = New System.Drawing.Point(65, 307)
        Me.optFinCalcs.Name = "optFinCalcs"
        Me.optFinCalcs.Size = New System.Drawing.Size(310, 20)
        Me.optFinCalcs.TabIndex = 43
        Me.optFinCalcs.TabStop = True
        Me.optFinCalcs.Text = "Financial Calculations for the Financial Planner™"
        Me.optFinCalcs.UseVisualStyleBackColor = True
        '
        'optCaseStudies
        '
        Me.optCaseStudies.AutoSize = True
        Me.optCaseStudies.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.optCaseStudies.Location = New System.Drawing.Point(65, 281)
        Me.optCaseStudies.Name = "optCaseStudies"
        Me.optCaseStudies.Size = New System.Drawing.Size(348, 20)
        Me.optCaseStudies.TabIndex = 42
        Me.optCaseStudies.TabStop = True
        Me.optCaseStudies.Text = "Galbelio's Financial Planning Case Studies™ for QAFP™"
        Me.optCaseStudies.UseVisualStyleBackColor = True
        '
        'optStrategic
        '
        Me.optStrategic.AutoSize = True
        Me.optStrategic.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.optStrategic.Location = New System.Drawing.Point(65, 255)
        Me.optStrategic.Name = "optStrategic"
        Me.optStrategic.Size = New System.Drawing.Size(376, 20)
        Me.optStrategic.TabIndex = 41
        Me.optStrategic.TabStop = True
        Me.optStrategic.Text = "Galbelio's Strategic Study Aid™ for CFP®, AFP® and R.F.P.®"
        Me.optStrategic.UseVisualStyleBackColor = True
        '
        'optCollection
        '
        Me.optCollection.AutoSize = True
        Me.optCollection.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.optCollection.Location = New System.Drawing.Point(65, 229)
        Me.optCollection.Name = "optCollection"
        Me.optCollection.Size = New System.Drawing.Size(259, 20)
        Me.optCollection.TabIndex = 40
        Me.optCollection.TabStop = True
        Me.optCollection.Text = "Galbelio's Collection of 1,000 Questions™"
        Me.optCollection.UseVisualStyleBackColor = True
        '
        'picBox1
        '
        Me.picBox1.Image = CType(resources.GetObject("picBox1.Image"), System.Drawing.Image)
        Me.picBox1.InitialImage = CType(resources.GetObject("picBox1.InitialImage"), System.Drawing.Image)
        Me.picBox1.Location = New System.Drawing.Point(24, 24)
        Me.picBox1.Name = "picBox1"
        Me.picBox1.Size = New System.Drawing.Size(101, 128)
        Me.picBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBox1.TabIndex = 39
        Me.picBox1.TabStop = False
        '
        'cmdExit
        '
        Me.cmdExit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdExit.Location = New System.Drawing.Point(537, 367)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(128, 23)
        Me.cmdExit.TabIndex = 38
        Me.cmdExit.Text = "Exit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'cmdHelp
        '
        Me.cmdHelp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdHelp.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdHelp.Location = New System.Drawing.Point(537, 319)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(128, 23)
        Me.cmdHelp.TabIndex = 37
        Me.cmdHelp.Text = "Help"
        Me.cmdHelp.UseVisualStyleBackColor = True
        '
        'cmdDisplayOptions
        '
        Me.cmdDisplayOptions.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdDisplayOptions.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdDisplayOptions.Location = New System.Drawing.Point(537, 271)
        Me.cmdDisplayOptions.Name = "cmdDisplayOptions"
        Me.cmdDisplayOptions.Size = New System.Drawing.Size(128, 23)
        Me.cmdDisplayOptions.TabIndex = 36
        Me.cmdDisplayOptions.Text = "Display Options"
        Me.cmdDisplayOptions.UseVisualStyleBackColor = True
        '
        'cmdUseStudyAid
        '
        Me.cmdUseStudyAid.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdUseStudyAid.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdUseStudyAid.Location = New System.Drawing.Point(537, 223)
        Me.cmdUseStudyAid.Name = "cmdUseStudyAid"
        Me.cmdUseStudyAid.Size = New System.Drawing.Size(128, 23)
        Me.cmdUseStudyAid.TabIndex = 35
        Me.cmdUseStudyAid.Text = "Use Study Aid"
        Me.cmdUseStudyAid.UseVisualStyleBackColor = True
        '
        'cmdCheckForUpdates
        '
        Me.cmdCheckForUpdates.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdCheckForUpdates.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdCheckForUpdates.Location = New System.Drawing.Point(287, 442)
        Me.cmdCheckForUpdates.Name = "cmdCheckForUpdates"
        Me.cmdCheckForUpdates.Size = New System.Drawing.Size(161, 23)
        Me.cmdCheckForUpdates.TabIndex = 34
        Me.cmdCheckForUpdates.Text = "Check For Updates"
        Me.cmdCheckForUpdates.UseVisualStyleBackColor = True
        '
        'lblDoomsday
        '
        Me.lblDoomsday.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDoomsday.Location = New System.Drawing.Point(8, 144)
        Me.lblDoomsday.Name = "lblDoomsday"
        Me.lblDoomsday.Size = New System.Drawing.Size(712, 24)
        Me.lblDoomsday.TabIndex = 33
        Me.lblDoomsday.Text = "lblDoomsday"
        Me.lblDoomsday.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdVisitWebsite
        '
        Me.cmdVisitWebsite.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdVisitWebsite.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdVisitWebsite.Location = New System.Drawing.Point(287, 533)
        Me.cmdVisitWebsite.Name = "cmdVisitWebsite"
        Me.cmdVisitWebsite.Size = New System.Drawing.Size(161, 23)
        Me.cmdVisitWebsite.TabIndex = 32
        Me.cmdVisitWebsite.Text = "Visit Our Website"
        Me.cmdVisitWebsite.UseVisualStyleBackColor = True
        '
        'cmdLicensingAgreement
        '
        Me.cmdLicensingAgreement.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdLicensingAgreement.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdLicensingAgreement.Location = New System.Drawing.Point(287, 504)
        Me.cmdLicensingAgreement.Name = "cmdLicensingAgreement"
        Me.cmdLicensingAgreement.Size = New System.Drawing.Size(161, 23)
        Me.cmdLicensingAgreement.TabIndex = 31
        Me.cmdLicensingAgreement.Text = "Licensing Agreement"
        Me.cmdLicensingAgreement.UseVisualStyleBackColor = True
        '
        'cmdQuickReference
        '
        Me.cmdQuickReference.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdQuickReference.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdQuickReference.Location = New System.Drawing.Point(287, 474)
        Me.cmdQuickReference.Name = "cmdQuickReference"
        Me.cmdQuickReference.Size = New System.Drawing.Size(161, 23)
        Me.cmdQuickReference.TabIndex = 30
        Me.cmdQuickReference.Text = "Quick Reference"
        Me.cmdQuickReference.UseVisualStyleBackColor = True
        '
        'cmdGetKey
        '
        Me.cmdGetKey.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdGetKey.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdGetKey.Location = New System.Drawing.Point(211, 83)
        Me.cmdGetKey.Name = "cmdGetKey"
        Me.cmdGetKey.Size = New System.Drawing.Size(303, 23)
        Me.cmdGetKey.TabIndex = 29
        Me.cmdGetKey.Text = "Get An Activation Key to Unlock Your Study Aids"
        Me.cmdGetKey.UseVisualStyleBackColor = True
        '
        'lblExpiryDate
        '
        Me.lblExpiryDate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExpiryDate.Location = New System.Drawing.Point(8, 116)
        Me.lblExpiryDate.Name = "lblExpiryDate"
        Me.lblExpiryDate.Size = New System.Drawing.Size(712, 24)
        Me.lblExpiryDate.TabIndex = 26
        Me.lblExpiryDate.Text = "lblExpiryDate"
        Me.lblExpiryDate.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lstRandom
        '
        Me.lstRandom.Location = New System.Drawing.Point(664, 104)
        Me.lstRandom.Name = "lstRandom"
        Me.lstRandom.Size = New System.Drawing.Size(48, 56)
        Me.lstRandom.TabIndex = 12
        Me.lstRandom.Visible = False
        '
        'lstQuestionNumbers
        '
        Me.lstQuestionNumbers.Location = New System.Drawing.Point(608, 104)
        Me.lstQuestionNumbers.Name = "lstQuestionNumbers"
        Me.lstQuestionNumbers.Size = New System.Drawing.Size(48, 56)
        Me.lstQuestionNumbers.TabIndex = 11
        Me.lstQuestionNumbers.Visible = False
        '
        'lblSectionTitles
        '
        Me.lblSectionTitles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSectionTitles.Location = New System.Drawing.Point(24, 372)
        Me.lblSectionTitles.Name = "lblSectionTitles"
        Me.lblSectionTitles.Size = New System.Drawing.Size(424, 16)
        Me.lblSectionTitles.TabIndex = 9
        Me.lblSectionTitles.Text = "This Study Aids Chapters:"
        Me.lblSectionTitles.Visible = False
        '
        'lblCopywrite
        '
        Me.lblCopywrite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopywrite.Location = New System.Drawing.Point(8, 582)
        Me.lblCopywrite.Name = "lblCopywrite"
        Me.lblCopywrite.Size = New System.Drawing.Size(712, 16)
        Me.lblCopywrite.TabIndex = 8
        Me.lblCopywrite.Text = "(Modified by code) Copyright © 1999 to 2009 D.R.Galbelio && Associates Ltd.  Versio" & _
            "n "
        Me.lblCopywrite.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(62, 204)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(350, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Select a Study Aid Below and Click Use Study Aid:"
        '
        'lblClientName
        '
        Me.lblClientName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClientName.Location = New System.Drawing.Point(8, 56)
        Me.lblClientName.Name = "lblClientName"
        Me.lblClientName.Size = New System.Drawing.Size(712, 24)
        Me.lblClientName.TabIndex = 2
        Me.lblClientName.Text = "lblClientName"
        Me.lblClientName.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(712, 32)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Study Aids for Personal Financial Planners"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdCourses
        '
        Me.cmdCourses.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdCourses.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdCourses.Location = New System.Drawing.Point(287, 413)
        Me.cmdCourses.Name = "cmdCourses"
        Me.cmdCourses.Size = New System.Drawing.Size(161, 23)
        Me.cmdCourses.TabIndex = 45
        Me.cmdCourses.Text = "Visit Course Page"
        Me.cmdCourses.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(792, 666)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(800, 699)
        Me.Name = "frmMain"
        Me.Text = "JalleLix"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.picBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
