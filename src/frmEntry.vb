''' <summary>
''' Checks one SD record typed into the form and posts it to the site's CoreQuery page as an
''' SDDetail insert, adding the signed-in user's name from modMain. A blank contract agreement, or
''' an SD amount or unit code that doesn't parse as an Integer, shows a message and sends nothing.
''' </summary>
Public Class frmEntry

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox2.Text.Trim = "" Then
            MessageBox.Show("Enter the Contract Agreement.")
            Exit Sub
        End If
        If Not Integer.TryParse(TextBox4.Text, Nothing) Or Not Integer.TryParse(TextBox6.Text, Nothing) Then
            MessageBox.Show("SD Amount and Unit Code must be whole numbers.")
            Exit Sub
        End If
        ' Label26.Text is passed ByRef, so Visual Basic writes the site's reply back into the
        ' label after the call. The date is always sent as yyyy-MM-dd, e.g. 9 March 2025 becomes
        ' 2025-03-09.
        SendDatatoSitebyPOSTMethod("CoreQuery", "&insData=SDDetail&YEAR=" & Uri.EscapeDataString(TextBox1.Text) & _
            "&CONTRACTAGREEMENT=" & Uri.EscapeDataString(TextBox2.Text) & "&DATE=" & DateTimePicker1.Value.ToString("yyyy-MM-dd") & _
            "&NAMEOFCONTRACTOR=" & Uri.EscapeDataString(TextBox3.Text) & "&SDAMOUNT=" & TextBox4.Text & _
            "&REMARKS=" & Uri.EscapeDataString(TextBox5.Text) & "&UNITCODE=" & TextBox6.Text & _
            "&UnitName=" & Uri.EscapeDataString(TextBox7.Text) & "&UserName=" & Uri.EscapeDataString(entryUserName), Label26.Text)
    End Sub
End Class
