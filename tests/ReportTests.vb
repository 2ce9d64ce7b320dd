Imports CrystalDecisions.Windows.Forms

' A site holding three records in two units and two years.
Public Class ReportSiteFixture
    Inherits SiteFixture

    ''' <summary>
    ''' Each string completes the YEAR field and adds the remaining fields. The three records get Sr
    ''' No 1 to 3 in this order, in the fresh database this fixture starts.
    ''' </summary>
    Public Sub New()
        Using closer As New MessageBoxCloser
            For Each record As String In {"2025&DATE=2025-03-09&SDAMOUNT=1000&UNITCODE=1&UnitName=North",
                                          "2025&DATE=2025-04-01&SDAMOUNT=500&UNITCODE=2&UnitName=South",
                                          "2026&DATE=2026-03-20&SDAMOUNT=300&UNITCODE=1&UnitName=North"}
                SendDatatoSitebyPOSTMethod("CoreQuery", "&insData=SDDetail&CONTRACTAGREEMENT=CA&NAMEOFCONTRACTOR=N&REMARKS=&UserName=admin&YEAR=" & record, "")
            Next
        End Using
    End Sub
End Class

Public Class ReportTests
    Implements IClassFixture(Of ReportSiteFixture)

    ' Shows a report as a user does in Reports > Full Report and returns the viewer's rows.
    Private Shared Function ShowReport(ByVal Report As Integer, ByVal Year As String, ByVal Month As String) As Details.MonthlyDataTable
        Using main As New frmMain
            main.Show()
            main.FullReportToolStripMenuItem.PerformClick()
            Dim reports As frmReports = main.ActiveMdiChild
            reports.ComboBox1.SelectedIndex = Report
            reports.TextBox1.Text = Year
            reports.TextBox2.Text = Month
            reports.Button1.PerformClick()
            ' The report class must match the combo index, in the order of frmReports' Select
            ' Case.
            Assert.IsType({GetType(rptSDMonthly), GetType(rptSDYearly), GetType(rptSummeryUnitWise), GetType(rptSummeryYearWise)}(Report), reports.CrystalReportViewer1.ReportSource)
            ' The viewer's grid shows the first table of the data set the report was given.
            Return reports.CrystalReportViewer1.Controls.OfType(Of DataGridView).Single.DataSource
        End Using
    End Function

    <Fact>
    Public Sub MonthlyAndYearlyReportsHoldThatPeriodsRecords()
        Dim march = ShowReport(0, "2025", "3")
        Assert.Equal({1S}, march.Select(Function(r) r.SRNO))
        Assert.Equal("2025-03-09 1000 North", march(0)._DATE & " " & march(0).REVISEDAMT & " " & march(0).UnitName)
        ' The yearly report uses only the year, so the 2026 record is left out.
        Assert.Equal({1S, 2S}, ShowReport(1, "2025", "").Select(Function(r) r.SRNO))
        ' May 2025 has no record, so the report comes back empty rather than failing.
        Assert.Empty(ShowReport(0, "2025", "5"))
    End Sub

    <Fact>
    Public Sub SummariesSumPerUnitAndPerYear()
        Dim units = ShowReport(2, "", "")
        ' Unit 1 sums 1000 + 300 = 1300 across both years; unit 2 has only its 500.
        Assert.Equal({"1 North 1300", "2 South 500"}, units.Select(Function(r) r.UNITCODE & " " & r.UnitName & " " & r.SDAMOUNT))
        Dim years = ShowReport(3, "", "")
        ' 2025 sums 1000 + 500 = 1500. With no transactions, revised amounts equal the deposits.
        Assert.Equal({"2025 1500 1500", "2026 300 300"}, years.Select(Function(r) r.YEAR & " " & r.SDAMOUNT & " " & r.REVISEDAMT))
    End Sub
End Class
