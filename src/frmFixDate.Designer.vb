<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFixDate
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents txtYear As System.Windows.Forms.TextBox
    Friend WithEvents txtMonth As System.Windows.Forms.TextBox
    Friend WithEvents txtDay As System.Windows.Forms.TextBox
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdEnterResetCode As System.Windows.Forms.Button
    Friend WithEvents txtResetCode As System.Windows.Forms.TextBox
    Friend WithEvents lblLabel2 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblLabel1 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtYear = New System.Windows.Forms.TextBox
        Me.txtMonth = New System.Windows.Forms.TextBox
        Me.txtDay = New System.Windows.Forms.TextBox
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdEnterResetCode = New System.Windows.Forms.Button
        Me.txtResetCode = New System.Windows.Forms.TextBox
        Me.lblLabel1 = New System.Windows.Forms.Label
        Me.lblLabel2 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txtYear
        '
        Me.txtYear.Location = New System.Drawing.Point(528, 152)
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Size = New System.Drawing.Size(48, 20)
        Me.txtYear.TabIndex = 4
        Me.txtYear.Text = "txtYear"
        Me.txtYear.Visible = False
        '
        'txtMonth
        '
        Me.txtMonth.Location = New System.Drawing.Point(528, 184)
        Me.txtMonth.Name = "txtMonth"
        Me.txtMonth.Size = New System.Drawing.Size(48, 20)
        Me.txtMonth.TabIndex = 5
        Me.txtMonth.Text = "txtMonth"
        Me.txtMonth.Visible = False
        '
        'txtDay
        '
        Me.txtDay.Location = New System.Drawing.Point(528, 216)
        Me.txtDay.Name = "txtDay"
        Me.txtDay.Size = New System.Drawing.Size(48, 20)
        Me.txtDay.TabIndex = 6
        Me.txtDay.Text = "txtDay"
        Me.txtDay.Visible = False
        '
        'cmdExit
        '
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdExit.Location = New System.Drawing.Point(480, 368)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(136, 24)
        Me.cmdExit.TabIndex = 12
        Me.cmdExit.Text = "Exit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'cmdEnterResetCode
        '
        Me.cmdEnterResetCode.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdEnterResetCode.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdEnterResetCode.Location = New System.Drawing.Point(480, 64)
        Me.cmdEnterResetCode.Name = "cmdEnterResetCode"
        Me.cmdEnterResetCode.Size = New System.Drawing.Size(136, 24)
        Me.cmdEnterResetCode.TabIndex = 13
        Me.cmdEnterResetCode.Text = "Enter Reset Code"
        Me.cmdEnterResetCode.UseVisualStyleBackColor = True
        '
        'txtResetCode
        '
        Me.txtResetCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtResetCode.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtResetCode.Location = New System.Drawing.Point(480, 40)
        Me.txtResetCode.Name = "txtResetCode"
        Me.txtResetCode.Size = New System.Drawing.Size(136, 22)
        Me.txtResetCode.TabIndex = 14
        '
        'lblLabel1
        '
        Me.lblLabel1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabel1.Location = New System.Drawing.Point(16, 16)
        Me.lblLabel1.Name = "lblLabel1"
        Me.lblLabel1.Size = New System.Drawing.Size(440, 46)
        Me.lblLabel1.TabIndex = 15
        Me.lblLabel1.Text = "The Software requires your computer to have the current date."
        '
        'lblLabel2
        '
        Me.lblLabel2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabel2.Location = New System.Drawing.Point(16, 64)
        Me.lblLabel2.Name = "lblLabel2"
        Me.lblLabel2.Size = New System.Drawing.Size(440, 26)
        Me.lblLabel2.TabIndex = 16
        Me.lblLabel2.Text = "Your computer's date has been set back to"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(440, 45)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "If this is not today's date, please change your computer's date to Today and run " & _
            "the Software again."
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 135)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(440, 78)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "If you continue to see this Screen, please phone Galbelio and Associates at (555) 0" & _
            "10-0199 from Monday through Friday between 10:00am and 5:00pm EST to receive a D" & _
            "ate Reset code and enter it here."
        '
        'frmFixDate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(634, 447)
        Me.Controls.Add(Me.lblLabel2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblLabel1)
        Me.Controls.Add(Me.txtResetCode)
        Me.Controls.Add(Me.cmdEnterResetCode)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.txtDay)
        Me.Controls.Add(Me.txtMonth)
        Me.Controls.Add(Me.txtYear)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmFixDate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Galbelio & Associates - JalleLix Date Fix"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
