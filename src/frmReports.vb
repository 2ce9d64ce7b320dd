Imports CrystalDecisions.CrystalReports.Engine

Public Class frmReports

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim rpt As ReportDocument
        Dim ReportName As String
        ' Index 2 gives the unit-wise summary. Case Else takes index 3 and also -1, when nothing
        ' is chosen, so both show the year-wise summary.
        Select Case ComboBox1.SelectedIndex
            Case 0
                rpt = New rptSDMonthly
                ' For year 2025 and month 3 this gives "SDMonthly&Year=2025&Month=3", which
                ' FunctionDetailReport appends after "&ReportName=".
                ReportName = "SDMonthly&Year=" & Uri.EscapeDataString(TextBox1.Text) & "&Month=" & Uri.EscapeDataString(TextBox2.Text)
            Case 1
                rpt = New rptSDYearly
                ReportName = "SDYearly&Year=" & Uri.EscapeDataString(TextBox1.Text)
            Case 2
                rpt = New rptSummeryUnitWise
                ReportName = "SummeryUnitWise"
            Case Else
                rpt = New rptSummeryYearWise
                ReportName = "SummeryYearWise"
        End Select
        Dim dsDetails As New Details
        ' Every report's rows are loaded into the Monthly table of the Details data set, whichever
        ' report was chosen.
        dsDetails.Monthly.Load(FunctionDetailReport("Report", ReportName).CreateDataReader)
        rpt.SetDataSource(dsDetails)
        CrystalReportViewer1.ReportSource = rpt
    End Sub
End Class
