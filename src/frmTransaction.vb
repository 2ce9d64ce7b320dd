''' <summary>
''' Once the amount passes IsNumeric, posts a Transaction against the typed Sr No for the signed-in
''' user. The site's reply shows only in a message box; Reply is not used afterwards.
''' </summary>
Public Class frmTransaction

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not IsNumeric(TextBox2.Text) Then
            MessageBox.Show("Enter the amount as a number.")
            Exit Sub
        End If
        Dim Reply As String = ""
        SendDatatoSitebyPOSTMethod("CoreQuery", "&insData=Transaction&SRNO=" & Uri.EscapeDataString(TextBox1.Text) & _
            "&AMOUNT=" & Uri.EscapeDataString(TextBox2.Text) & "&UserName=" & Uri.EscapeDataString(entryUserName), Reply)
    End Sub
End Class
