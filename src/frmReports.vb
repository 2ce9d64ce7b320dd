Public Class frmReports
End Class
