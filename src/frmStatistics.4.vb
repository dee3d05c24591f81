Partial Public Class frmStatistics
    Inherits System.Windows.Forms.Form

End Class
