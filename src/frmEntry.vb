Public Class frmEntry
End Class
