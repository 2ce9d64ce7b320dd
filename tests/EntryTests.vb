''' <summary>
''' Drives frmEntry and frmTransaction through frmMain's menus against the site that SiteFixture
''' starts, then reads what was stored back through FunctionDetailReport lists. MessageBoxCloser
''' closes every message box and records its text, so the tests run unattended and can check which
''' validation fired. All tests in the class share one site database, so records are looked up by
''' contract agreement or Sr No.
''' </summary>
Public Class EntryTests
    Implements IClassFixture(Of SiteFixture)

    Private Shared Function Rows(ByVal ReportName As String) As List(Of DataRow)
        Return FunctionDetailReport("Report", ReportName).Rows.Cast(Of DataRow).ToList
    End Function

    Private Shared Function SaveRecord(ByVal main As frmMain, ByVal ContractAgreement As String, ByVal Amount As String, ByVal UnitCode As String) As frmEntry
        main.DetailToolStripMenuItem.PerformClick()
        ' The menu click opens the form as an MDI child of main, so the active child is the form
        ' just opened.
        Dim entry As frmEntry = main.ActiveMdiChild
        entry.TextBox1.Text = "2025"
        entry.TextBox2.Text = ContractAgreement
        entry.DateTimePicker1.Value = New Date(2025, 3, 9)
        ' The ampersand checks that values are escaped; sent raw, it would split the form field in
        ' two.
        entry.TextBox3.Text = "Ram & Sons"
        entry.TextBox4.Text = Amount
        entry.TextBox6.Text = UnitCode
        entry.TextBox7.Text = "Unit " & UnitCode
        entry.Button1.PerformClick()
        Return entry
    End Function

    Private Shared Sub SaveTransaction(ByVal main As frmMain, ByVal SrNo As String, ByVal Amount As String)
        main.TransactionAmountToolStripMenuItem.PerformClick()
        Dim transaction As frmTransaction = main.ActiveMdiChild
        transaction.TextBox1.Text = SrNo
        transaction.TextBox2.Text = Amount
        transaction.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub SavedRecordReachesTheSiteWithItsUser()
        entryUserName = "clerk"
        Using main As New frmMain, closer As New MessageBoxCloser
            main.Show()
            Assert.StartsWith("Saved as Sr No", SaveRecord(main, "CA/1", "5000", "7").Label26.Text)
        End Using
        ' Single throws if the CA/1 record is missing or was stored twice.
        Dim saved = Rows("DyWiseDeductionList").Single(Function(r) r("CONTRACTAGREEMENT") = "CA/1")
        ' SDAMOUNT and REVISEDAMT both read 5000, so a new record's revised amount starts at its
        ' deposit. UserName comes from entryUserName, not from the form.
        Assert.Equal({"2025", "2025-03-09", "Ram & Sons", "5000", "5000", "7", "Unit 7", "clerk"},
                     {saved("YEAR"), saved("DATE"), saved("NAMEOFCONTRACTOR"), saved("SDAMOUNT"), saved("REVISEDAMT"), saved("UNITCODE"), saved("UnitName"), saved("UserName")})
    End Sub

    <Fact>
    Public Sub FormChecksSendNothing()
        Dim before As Integer = Rows("AllDeductionList").Count, updates As Integer = Rows("UpdateSDList").Count
        Using main As New frmMain, closer As New MessageBoxCloser
            main.Show()
            ' Each call trips a different check: " " is blank after Trim, and 1.5 and x don't
            ' parse as Integer. The transaction's "abc" then fails IsNumeric.
            SaveRecord(main, " ", "100", "1")
            SaveRecord(main, "CA/2", "1.5", "1")
            SaveRecord(main, "CA/3", "100", "x")
            SaveTransaction(main, "1", "abc")
            Assert.Equal({"Enter the Contract Agreement.", "SD Amount and Unit Code must be whole numbers.",
                          "SD Amount and Unit Code must be whole numbers.", "Enter the amount as a number."}, closer.Texts)
        End Using
        ' Unchanged counts show that none of the four clicks reached the site.
        Assert.Equal(before, Rows("AllDeductionList").Count)
        Assert.Equal(updates, Rows("UpdateSDList").Count)
    End Sub

    <Fact>
    Public Sub TransactionLowersTheRevisedAmountAndOverdrawingIsRefused()
        entryUserName = "admin"
        Using main As New frmMain, closer As New MessageBoxCloser
            main.Show()
            ' The reply ends with the new Sr No, taken as its last space-separated word.
            Dim SrNo As String = SaveRecord(main, "CA/T", "1000", "3").Label26.Text.Split(" "c).Last
            SaveTransaction(main, SrNo, "400")
            ' After 400 the revised amount is 1000 - 400 = 600, so 601 overdraws and is refused.
            ' The 0 and the unknown Sr No 999 are refused too, making three.
            SaveTransaction(main, SrNo, "601")
            SaveTransaction(main, SrNo, "0")
            SaveTransaction(main, "999", "1")
            Assert.Equal(3, closer.Texts.Where(Function(t) t.StartsWith("Refused")).Count)
            Dim record = Rows("AllDeductionList").Single(Function(r) r("SRNO") = SrNo)
            Assert.Equal("600", record("REVISEDAMT"))
            ' Only the accepted 400 leaves an update row, carrying the 600 left after it.
            Dim update = Rows("UpdateSDList").Single(Function(r) r("SRNO") = SrNo)
            Assert.Equal({"CA/T", "400", "600", "admin"}, {update("CONTRACTAGREEMENT"), update("AMOUNT"), update("REVISEDAMT"), update("UserName")})
        End Using
    End Sub
End Class
