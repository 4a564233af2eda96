<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHint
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

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txHint As TXTextControl.TextControl
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblAskJohn As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHint))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txHint = New TXTextControl.TextControl
        Me.cmdClose = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblAskJohn = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.txHint)
        Me.Panel1.Location = New System.Drawing.Point(8, 112)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(776, 56)
        Me.Panel1.TabIndex = 16
        '
        'txHint
        '
        Me.txHint.AutoControlSize.AutoExpand = TXTextControl.AutoSizeDirection.Vertical
        Me.txHint.AutoControlSize.AutoShrink = TXTextControl.AutoSizeDirection.Vertical
        Me.txHint.BorderStyle = TXTextControl.BorderStyle.FixedSingle
        Me.txHint.EditMode = TXTextControl.EditMode.ReadAndSelect
        Me.txHint.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txHint.Location = New System.Drawing.Point(8, 8)
        Me.txHint.Name = "txHint"
        Me.txHint.PageMargins.Bottom = 79
        Me.txHint.PageMargins.Left = 79
        Me.txHint.PageMargins.Right = 79
        Me.txHint.PageMargins.Top = 79
        Me.txHint.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txHint.Size = New System.Drawing.Size(744, 19)
        Me.txHint.TabIndex = 0
        Me.txHint.Text = "Hint"
        Me.txHint.ViewMode = TXTextControl.ViewMode.PageView
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdClose.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmdClose.Location = New System.Drawing.Point(359, 178)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 24)
        Me.cmdClose.TabIndex = 19
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(16, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(72, 104)
        Me.PictureBox1.TabIndex = 20
        Me.PictureBox1.TabStop = False
        '
        'lblAskJohn
        '
        Me.lblAskJohn.AutoSize = True
        Me.lblAskJohn.Font = New System.Drawing.Font("Arial Narrow", 48.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAskJohn.Location = New System.Drawing.Point(104, 8)
        Me.lblAskJohn.Name = "lblAskJohn"
        Me.lblAskJohn.Size = New System.Drawing.Size(268, 75)
        Me.lblAskJohn.TabIndex = 21
        Me.lblAskJohn.Text = "Ask Sam"
        '
        'frmHint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(794, 216)
        Me.Controls.Add(Me.lblAskJohn)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(100, 100)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 600)
        Me.MinimizeBox = False
        Me.Name = "frmHint"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
