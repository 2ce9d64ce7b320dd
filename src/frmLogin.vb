''' <summary>
''' Checks the typed user name and password against the site's Login report. On a returned row it
''' stores the user name and full name in modMain and shows Change Password on the default frmMain
''' that Main later runs. The release menus are shown only for UserType Admin, and DialogResult is
''' set to OK, which Main requires. Empty fields or no rows leave DialogResult unset.
''' </summary>
Public Class frmLogin

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            MessageBox.Show("Enter the user name and the password.")
            Exit Sub
        End If
        Dim dtUser As DataTable = FunctionDetailReport("Report", "Login&UserName=" & Uri.EscapeDataString(TextBox1.Text) & "&Password=" & Uri.EscapeDataString(TextBox2.Text))
        If dtUser.Rows.Count = 0 Then
            MessageBox.Show("Wrong user name or password.")
            Exit Sub
        End If
        entryUserName = dtUser.Rows(0)("UserName")
        entryUserFullName = dtUser.Rows(0)("FullName")
        frmMain.ChangePasswordToolStripMenuItem.Visible = True
        If dtUser.Rows(0)("UserType") = "Admin" Then
            frmMain.ShiftReleaseItemsToolStripMenuItem.Visible = True
            frmMain.ReleaseItemsToolStripMenuItem.Visible = True
        End If
        DialogResult = DialogResult.OK
    End Sub
End Class
