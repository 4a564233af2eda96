<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmActivationKeys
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmActivationKeys))
        Me.lblMsg2 = New System.Windows.Forms.Label()
        Me.lblLockNumber = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtActKey = New System.Windows.Forms.TextBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtLockNumber = New System.Windows.Forms.TextBox()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.lnklblEmail = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lnklblKeyRequest = New System.Windows.Forms.LinkLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblMsg2
        '
        Me.lblMsg2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg2.Location = New System.Drawing.Point(24, 416)
        Me.lblMsg2.Name = "lblMsg2"
        Me.lblMsg2.Size = New System.Drawing.Size(568, 40)
        Me.lblMsg2.TabIndex = 1
        Me.lblMsg2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblMsg2.Visible = False
        '
        'lblLockNumber
        '
        Me.lblLockNumber.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.lblLockNumber.Location = New System.Drawing.Point(4, 96)
        Me.lblLockNumber.Name = "lblLockNumber"
        Me.lblLockNumber.Size = New System.Drawing.Size(276, 24)
        Me.lblLockNumber.TabIndex = 4
        Me.lblLockNumber.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label1.Location = New System.Drawing.Point(24, 135)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(256, 24)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Enter Your Activation Key:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtActKey
        '
        Me.txtActKey.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtActKey.Location = New System.Drawing.Point(296, 132)
        Me.txtActKey.MaxLength = 16
        Me.txtActKey.Name = "txtActKey"
        Me.txtActKey.Size = New System.Drawing.Size(224, 25)
        Me.txtActKey.TabIndex = 0
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 16.0!)
        Me.lblTitle.Location = New System.Drawing.Point(4, 16)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(600, 32)
        Me.lblTitle.TabIndex = 8
        Me.lblTitle.Text = "Get An Activation Key To Unlock Your Study Aids"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label2.Location = New System.Drawing.Point(4, 207)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(456, 24)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "For assistance email"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtLockNumber
        '
        Me.txtLockNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtLockNumber.Location = New System.Drawing.Point(296, 92)
        Me.txtLockNumber.MaxLength = 15
        Me.txtLockNumber.Name = "txtLockNumber"
        Me.txtLockNumber.ReadOnly = True
        Me.txtLockNumber.Size = New System.Drawing.Size(97, 26)
        Me.txtLockNumber.TabIndex = 28
        '
        'cmdOK
        '
        Me.cmdOK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdOK.Location = New System.Drawing.Point(190, 171)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(104, 24)
        Me.cmdOK.TabIndex = 29
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdCancel.Location = New System.Drawing.Point(298, 171)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(104, 24)
        Me.cmdCancel.TabIndex = 30
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'lnklblEmail
        '
        Me.lnklblEmail.AutoSize = True
        Me.lnklblEmail.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.lnklblEmail.Location = New System.Drawing.Point(307, 208)
        Me.lnklblEmail.Name = "lnklblEmail"
        Me.lnklblEmail.Size = New System.Drawing.Size(120, 18)
        Me.lnklblEmail.TabIndex = 31
        Me.lnklblEmail.TabStop = True
        Me.lnklblEmail.Text = "keys@tutor.example"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(68, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(358, 18)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "Note your Lock Number and send an email request"
        '
        'lnklblKeyRequest
        '
        Me.lnklblKeyRequest.AutoSize = True
        Me.lnklblKeyRequest.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.lnklblKeyRequest.Location = New System.Drawing.Point(443, 58)
        Me.lnklblKeyRequest.Name = "lnklblKeyRequest"
        Me.lnklblKeyRequest.Size = New System.Drawing.Size(91, 18)
        Me.lnklblKeyRequest.TabIndex = 33
        Me.lnklblKeyRequest.TabStop = True
        Me.lnklblKeyRequest.Text = "(Click Here)"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label4.Location = New System.Drawing.Point(24, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(256, 24)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "Lock Number:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmActivationKeys
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(610, 262)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lnklblKeyRequest)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lnklblEmail)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.txtLockNumber)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.txtActKey)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblLockNumber)
        Me.Controls.Add(Me.lblMsg2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmActivationKeys"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JalleLix - Activation Keys"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblMsg2 As System.Windows.Forms.Label
    Friend WithEvents lblLockNumber As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtActKey As System.Windows.Forms.TextBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtLockNumber As System.Windows.Forms.TextBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents lnklblEmail As System.Windows.Forms.LinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lnklblKeyRequest As System.Windows.Forms.LinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
End Class
