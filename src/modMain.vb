Imports System.Configuration
Imports System.IO
Imports System.Net
Imports System.Text

Module modMain
    Public ComputerName As String = My.Computer.Name
    Public SoftwareVersion As String = My.Application.Info.Version.ToString
    Public entryUserName As String
    Public entryUserFullName As String
    Public SecondsCount As Integer
    ''' <summary>
    ''' Read from appSettings once, when the module is first used. The tests overwrite it.
    ''' </summary>
    Public TimeOutSeconds As Integer = ConfigurationManager.AppSettings("TimeOutSeconds")
    Public callforEntry As Boolean
    ''' <summary>
    ''' Page names are appended to this directly, so it must end with a slash: with a trailing "/",
    ''' adding "Report" yields ".../Report".
    ''' </summary>
    Public SiteURL As String = ConfigurationManager.AppSettings("SiteURL")

    Public Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        ' Only an OK from the login dialog opens the main window; any other result ends the
        ' program.
        If frmLogin.ShowDialog() <> DialogResult.OK Then Return
        ' The main form is registered as a message filter, so its PreFilterMessage sees input
        ' before the forms do. The idle tests rely on this.
        Application.AddMessageFilter(frmMain)
        Application.Run(frmMain)
    End Sub

    ' Posts the form fields in PostData to the site's page and returns its answer.
    Private Function PostToSite(ByVal PageName As String, ByVal PostData As String) As String
        Using client As New WebClient
            client.Encoding = Encoding.UTF8
            client.Headers(HttpRequestHeader.ContentType) = "application/x-www-form-urlencoded"
            ' UploadString returns the response body as text. An HTTP error raises a WebException,
            ' and nothing here catches it.
            Return client.UploadString(SiteURL & PageName, PostData)
        End Using
    End Function

    Public Sub SendDatatoSitebyPOSTMethod(ByVal PageName As String, ByVal PostData As String, ByRef Reply As String)
        Reply = PostToSite(PageName, PostData)
        MessageBox.Show(Reply)
    End Sub

    Public Function FunctionDetailReport(ByVal PageName As String, ByVal ReportName As String) As DataTable
        Dim dsReport As New DataSet
        ' A ReportName holding "&" adds further fields, e.g. "Login&UserName=a" posts
        ' "&ReportName=Login&UserName=a". The reply is parsed as XML. The first table is returned,
        ' or an empty table with no columns if there is none.
        dsReport.ReadXml(New StringReader(PostToSite(PageName, "&ReportName=" & ReportName)))
        If dsReport.Tables.Count = 0 Then Return New DataTable
        Return dsReport.Tables(0)
    End Function
End Module
