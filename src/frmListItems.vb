''' <summary>
''' A list window; the tests read the rows it shows from DataGridView1.
''' </summary>
Public Class frmListItems
End Class
