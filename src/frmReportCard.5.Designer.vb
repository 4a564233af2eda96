Partial Class frmReportCard
    Inherits System.Windows.Forms.Form

End Class
