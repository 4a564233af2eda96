Partial Class frmQuestion
    Inherits System.Windows.Forms.Form

    Private bFormClosing As Boolean
    Private bResetTime As Boolean
    Private intScore As Integer
    Private intTotalScore As Integer
    Private intLastButtonClicked As Integer
    Friend WithEvents txQuestion As TXTextControl.TextControl
    Friend WithEvents txUserSolution As TXTextControl.TextControl
    Friend WithEvents lblBuffer As System.Windows.Forms.Label
    Private bReLoadControls As Boolean
    Friend WithEvents lblUsersSolution As System.Windows.Forms.Label
    Friend WithEvents lblAnswerKey As System.Windows.Forms.Label
    Friend WithEvents lblSolution As System.Windows.Forms.Label
    Friend WithEvents txCriteria01 As TXTextControl.TextControl
    Friend WithEvents chkCriteria02 As System.Windows.Forms.CheckBox
    Friend WithEvents txCriteria02 As TXTextControl.TextControl
    Friend WithEvents lblScore As System.Windows.Forms.Label
    Friend WithEvents chkCriteria01 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCriteria10 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCriteria09 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCriteria08 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCriteria07 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCriteria06 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCriteria05 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCriteria04 As System.Windows.Forms.CheckBox
    Friend WithEvents chkCriteria03 As System.Windows.Forms.CheckBox
    Friend WithEvents txCriteria10 As TXTextControl.TextControl
    Friend WithEvents txCriteria09 As TXTextControl.TextControl
    Friend WithEvents txCriteria08 As TXTextControl.TextControl
    Friend WithEvents txCriteria07 As TXTextControl.TextControl
    Friend WithEvents txCriteria06 As TXTextControl.TextControl
    Friend WithEvents txCriteria05 As TXTextControl.TextControl
    Friend WithEvents txCriteria04 As TXTextControl.TextControl
    Friend WithEvents txCriteria03 As TXTextControl.TextControl
    Friend WithEvents lblQuestionNumber As System.Windows.Forms.Label
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents cmdPreviousUnanswered As System.Windows.Forms.Button
    Friend WithEvents cmdMovePrevious As System.Windows.Forms.Button
    Friend WithEvents cmdMoveNext As System.Windows.Forms.Button
    Friend WithEvents cmdMoveNextUnanswered As System.Windows.Forms.Button
    Friend WithEvents cmdMoveNextWrong As System.Windows.Forms.Button
    Friend WithEvents cmdMoveFirst As System.Windows.Forms.Button
    Friend WithEvents cmdMoveLast As System.Windows.Forms.Button
    Friend WithEvents cmdHint As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdJumpTo As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents cmdSolution As System.Windows.Forms.Button
    Friend WithEvents grpInfo As System.Windows.Forms.GroupBox
    Friend WithEvents lblBlocker As System.Windows.Forms.Label
    Friend WithEvents cmdContinue As System.Windows.Forms.Button
    Friend WithEvents pnlBlocker As System.Windows.Forms.Panel
    Friend WithEvents grpGoto As System.Windows.Forms.GroupBox
    Friend WithEvents cmdGotoClientSit As System.Windows.Forms.Button
    Friend WithEvents cmdGotoSolution As System.Windows.Forms.Button
    Friend WithEvents cmdGotoYourAnswer As System.Windows.Forms.Button
    Friend WithEvents cmdGotoMarkingKey As System.Windows.Forms.Button
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As JalleLix.Net.clsNonAutoScrollPanel
    Friend WithEvents txAnswer1 As TXTextControl.TextControl
    Friend WithEvents txAnswer2 As TXTextControl.TextControl
    Friend WithEvents txAnswer3 As TXTextControl.TextControl
    Friend WithEvents txAnswer4 As TXTextControl.TextControl
    Friend WithEvents txAnswer5 As TXTextControl.TextControl
    Friend WithEvents txAnswer6 As TXTextControl.TextControl
    Friend WithEvents txAnswer7 As TXTextControl.TextControl
    Friend WithEvents txSolution As TXTextControl.TextControl
    Friend WithEvents optAnswer1 As System.Windows.Forms.RadioButton
    Friend WithEvents optAnswer2 As System.Windows.Forms.RadioButton
    Friend WithEvents optAnswer3 As System.Windows.Forms.RadioButton
    Friend WithEvents optAnswer4 As System.Windows.Forms.RadioButton
    Friend WithEvents optAnswer5 As System.Windows.Forms.RadioButton
    Friend WithEvents optAnswer6 As System.Windows.Forms.RadioButton
    Friend WithEvents optAnswer7 As System.Windows.Forms.RadioButton
    Friend WithEvents picCorrect As System.Windows.Forms.PictureBox
    Friend WithEvents picWrong As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents pnlCover As System.Windows.Forms.Panel
    Friend WithEvents cmdSoundBite As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
End Class
