<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmErrorReport
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents txtError As System.Windows.Forms.TextBox
    Friend WithEvents cmdSendReport As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents lblErrorMessage As System.Windows.Forms.Label
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtError = New System.Windows.Forms.TextBox
        Me.cmdSendReport = New System.Windows.Forms.Button
        Me.cmdSendToTextEditor = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.lblErrorMessage = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txtError
        '
        Me.txtError.Location = New System.Drawing.Point(19, 53)
        Me.txtError.Multiline = True
        Me.txtError.Name = "txtError"
        Me.txtError.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtError.Size = New System.Drawing.Size(553, 312)
        Me.txtError.TabIndex = 1
        '
        'cmdSendReport
        '
        Me.cmdSendReport.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdSendReport.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdSendReport.Location = New System.Drawing.Point(19, 373)
        Me.cmdSendReport.Name = "cmdSendReport"
        Me.cmdSendReport.Size = New System.Drawing.Size(184, 24)
        Me.cmdSendReport.TabIndex = 8
        Me.cmdSendReport.Text = "Send Report To Galbelio"
        Me.cmdSendReport.UseVisualStyleBackColor = True
        '
        'cmdSendToTextEditor
        '
        Me.cmdSendToTextEditor.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdSendToTextEditor.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdSendToTextEditor.Location = New System.Drawing.Point(207, 373)
        Me.cmdSendToTextEditor.Name = "cmdSendToTextEditor"
        Me.cmdSendToTextEditor.Size = New System.Drawing.Size(184, 24)
        Me.cmdSendToTextEditor.TabIndex = 9
        Me.cmdSendToTextEditor.Text = "Send Report To Text Editor"
        Me.cmdSendToTextEditor.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdClose.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdClose.Location = New System.Drawing.Point(395, 373)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(184, 24)
        Me.cmdClose.TabIndex = 10
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'lblErrorMessage
        '
        Me.lblErrorMessage.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.lblErrorMessage.Location = New System.Drawing.Point(16, 8)
        Me.lblErrorMessage.Name = "lblErrorMessage"
        Me.lblErrorMessage.Size = New System.Drawing.Size(560, 42)
        Me.lblErrorMessage.TabIndex = 11
        Me.lblErrorMessage.Text = "There has been an error while running JalleLix.  Below are the details for th" & _
            "is error.  For help with this error, you can send these details to us by email. "
        '
        'frmErrorReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(586, 404)
        Me.Controls.Add(Me.lblErrorMessage)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdSendToTextEditor)
        Me.Controls.Add(Me.cmdSendReport)
        Me.Controls.Add(Me.txtError)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmErrorReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JalleLix - Error"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdSendToTextEditor As System.Windows.Forms.Button
End Class
