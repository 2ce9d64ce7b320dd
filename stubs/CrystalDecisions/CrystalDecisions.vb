' Stand-in for the CrystalDecisions report engine, a renderer that no registry serves and that
' doesn't run here. It holds only what src/ calls; no .rpt layout is read, and the viewer shows
' the report's name and the rows of the data set handed to SetDataSource in a grid.
Imports System.ComponentModel
Imports System.Data
Imports System.Windows.Forms

Namespace CrystalDecisions.Shared
    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class
End Namespace

Namespace CrystalDecisions.CrystalReports.Engine
    Public Class Section
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New List(Of Section)
    End Class

    Public Class ReportDocument
        Inherits Component

        Public ReadOnly Property ReportDefinition As New ReportDefinition
        Friend Property DataSource As DataSet

        Public Overridable Property ResourceName As String

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            DataSource = dataSet
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property FullResourceName As String
        Public Overridable Property NewGenerator As Boolean
    End Class
End Namespace

Namespace CrystalDecisions.ReportSource
    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(6)
    End Class
End Namespace

Namespace CrystalDecisions.Windows.Forms
    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly ReportLabel As New Label With {.Dock = DockStyle.Top}
        Private ReadOnly RowsGrid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}
        Private Source As Object

        Public Sub New()
            Controls.Add(RowsGrid)
            Controls.Add(ReportLabel)
        End Sub

        Public Property ReportSource As Object
            Get
                Return Source
            End Get
            Set(ByVal value As Object)
                Source = value
                ' This setter accepts only a ReportDocument and shows its first table. The real
                ' viewer also accepts a report file's path as a string.
                Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument = value
                ReportLabel.Text = report.ResourceName
                RowsGrid.DataSource = report.DataSource.Tables(0)
            End Set
        End Property
    End Class
End Namespace
