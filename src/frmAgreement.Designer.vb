<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAgreement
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

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdAccept As System.Windows.Forms.Button
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents lblMessage2 As System.Windows.Forms.Label
    Friend WithEvents lnklblLink1 As System.Windows.Forms.LinkLabel
    Friend WithEvents cmdDontAccept As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAgreement))
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdAccept = New System.Windows.Forms.Button
        Me.cmdDontAccept = New System.Windows.Forms.Button
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblMessage = New System.Windows.Forms.Label
        Me.lblMessage2 = New System.Windows.Forms.Label
        Me.lnklblLink1 = New System.Windows.Forms.LinkLabel
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label2.Location = New System.Drawing.Point(9, 259)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(737, 26)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Enter your name if you accept this agreement:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdAccept
        '
        Me.cmdAccept.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdAccept.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdAccept.Location = New System.Drawing.Point(239, 332)
        Me.cmdAccept.Name = "cmdAccept"
        Me.cmdAccept.Size = New System.Drawing.Size(136, 24)
        Me.cmdAccept.TabIndex = 28
        Me.cmdAccept.Text = "I Accept"
        Me.cmdAccept.UseVisualStyleBackColor = True
        '
        'cmdDontAccept
        '
        Me.cmdDontAccept.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdDontAccept.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdDontAccept.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdDontAccept.Location = New System.Drawing.Point(381, 332)
        Me.cmdDontAccept.Name = "cmdDontAccept"
        Me.cmdDontAccept.Size = New System.Drawing.Size(136, 24)
        Me.cmdDontAccept.TabIndex = 29
        Me.cmdDontAccept.Text = "I Do Not Accept"
        Me.cmdDontAccept.UseVisualStyleBackColor = True
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.txtName.Location = New System.Drawing.Point(226, 288)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(304, 22)
        Me.txtName.TabIndex = 30
        '
        'lblMessage
        '
        Me.lblMessage.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.Location = New System.Drawing.Point(12, 16)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(734, 65)
        Me.lblMessage.TabIndex = 31
        Me.lblMessage.Text = resources.GetString("lblMessage.Text")
        '
        'lblMessage2
        '
        Me.lblMessage2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage2.Location = New System.Drawing.Point(12, 81)
        Me.lblMessage2.Name = "lblMessage2"
        Me.lblMessage2.Size = New System.Drawing.Size(492, 22)
        Me.lblMessage2.TabIndex = 33
        Me.lblMessage2.Text = "I have read the Licensing Agreement: "
        '
        'lnklblLink1
        '
        Me.lnklblLink1.AutoSize = True
        Me.lnklblLink1.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.lnklblLink1.Location = New System.Drawing.Point(295, 82)
        Me.lnklblLink1.Name = "lnklblLink1"
        Me.lnklblLink1.Size = New System.Drawing.Size(91, 18)
        Me.lnklblLink1.TabIndex = 34
        Me.lnklblLink1.TabStop = True
        Me.lnklblLink1.Text = "(Click Here)"
        '
        'frmAgreement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(758, 368)
        Me.Controls.Add(Me.lnklblLink1)
        Me.Controls.Add(Me.lblMessage2)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.cmdDontAccept)
        Me.Controls.Add(Me.cmdAccept)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmAgreement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "License Agreement"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
