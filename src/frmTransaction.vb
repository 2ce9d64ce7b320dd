Public Class frmTransaction
End Class
