''' <summary>
''' Checks the list menus and the release shift as an administrator, then the change-password flow
''' for a plain user. Records are saved directly through SendDatatoSitebyPOSTMethod rather than the
''' entry form. Each list is read from the grid of the frmListItems window that the menu opens. Both
''' tests reset the default frmMain first, so sign-in sets its menus on a fresh instance.
''' </summary>
Public Class ListTests
    Implements IClassFixture(Of SiteFixture)

    ' Opens a list from the main window's menu as a user does and returns its rows.
    Private Shared Function ListRows(ByVal item As ToolStripMenuItem) As List(Of DataRow)
        item.PerformClick()
        Dim list As frmListItems = Global.CONSDONLINE.My.MyProject.Forms.frmMain.ActiveMdiChild
        Return CType(list.DataGridView1.DataSource, DataTable).Rows.Cast(Of DataRow).ToList
    End Function

    Private Shared Sub Save(ByVal UserName As String, ByVal PostData As String)
        ' A literal is passed for the ByRef Reply, so the reply is only shown in the message box.
        SendDatatoSitebyPOSTMethod("CoreQuery", PostData & "&UserName=" & UserName, "")
    End Sub

    <Fact>
    Public Sub ListsAndShiftReleaseItems()
        Global.CONSDONLINE.My.MyProject.Forms.frmMain = Nothing
        SignInTests.SignIn("admin", "admin123")
        Dim main = Global.CONSDONLINE.My.MyProject.Forms.frmMain
        main.Show()
        Using closer As New MessageBoxCloser
            ' UNITCODE comes last so each Save can append a unit code. The four records get Sr No
            ' 1 to 4 in save order.
            Dim record As String = "&insData=SDDetail&YEAR=2025&CONTRACTAGREEMENT=CA&DATE=2025-03-09&NAMEOFCONTRACTOR=N&REMARKS=&UnitName=U&SDAMOUNT=100&UNITCODE="
            Save("clerk", record & "2")
            Save("admin", record & "9")
            Save("admin", record & "2")
            Save("admin", record & "1")
            Save("admin", "&insData=Transaction&SRNO=1&AMOUNT=100")
            Save("admin", "&insData=Transaction&SRNO=3&AMOUNT=60")
            ' The full list is ordered by unit code, then Sr No: 4 has unit 1, 1 and 3 have unit
            ' 2, and 2 has unit 9.
            Assert.Equal({"4", "1", "3", "2"}, ListRows(main.AllToolStripMenuItem).Select(Function(r) r("SRNO")))
            ' The day-wise list puts the newest Sr No first and shows who saved each record.
            Assert.Equal({"4 admin", "3 admin", "2 admin", "1 clerk"}, ListRows(main.DyWiseToolStripMenuItem).Select(Function(r) r("SRNO") & " " & r("UserName")))
            main.ReleaseItemsToolStripMenuItem.PerformClick()
            ' Only Sr No 1 is shifted: its 100 was fully drawn by the 100 transaction, leaving 0.
            ' Sr No 3 keeps 40.
            Assert.Equal("Records shifted as released: 1", closer.Texts.Last)
        End Using
        Assert.Equal({"1"}, ListRows(main.ReleasedItemsToolStripMenuItem).Select(Function(r) r("SRNO")))
        Assert.Equal({"4", "3", "2"}, ListRows(main.AllToolStripMenuItem).Select(Function(r) r("SRNO")))
        Assert.Equal({"1 100 0", "3 60 40"}, ListRows(main.UpdatedItemsToolStripMenuItem).Select(Function(r) r("SRNO") & " " & r("AMOUNT") & " " & r("REVISEDAMT")))
    End Sub

    <Fact>
    Public Sub ChangedPasswordSignsInAndTheOldIsRefused()
        Global.CONSDONLINE.My.MyProject.Forms.frmMain = Nothing
        SignInTests.SignIn("clerk", "clerk123")
        Using closer As New MessageBoxCloser
            ' Answers are taken in old/new pairs, one pair per click. An empty new password gives
            ' no message, the wrong old password is refused, and only the third pair changes it,
            ' so new1 is never set.
            For Each answer As String In {"clerk123", "", "wrong", "new1", "clerk123", "new2"}
                closer.Answers.Enqueue(answer)
            Next
            For i As Integer = 1 To 3
                Global.CONSDONLINE.My.MyProject.Forms.frmMain.ChangePasswordToolStripMenuItem.PerformClick()
            Next
            Assert.Equal({"Refused: the old password is wrong", "Password changed"}, closer.Texts)
            ' After the change, neither the old password nor the refused new1 signs in.
            Assert.NotEqual(DialogResult.OK, SignInTests.SignIn("clerk", "clerk123").DialogResult)
            Assert.NotEqual(DialogResult.OK, SignInTests.SignIn("clerk", "new1").DialogResult)
        End Using
        Assert.Equal(DialogResult.OK, SignInTests.SignIn("clerk", "new2").DialogResult)
    End Sub
End Class
