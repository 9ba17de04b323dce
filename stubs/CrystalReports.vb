' Stand-in for Crystal Reports (the CrystalDecisions.* report engine and its viewer control),
' which has no build for Mono. Only the types and members the program names. A report keeps the
' DataSet bound to it; the viewer shows that DataSet's tables in grids on RefreshReport, and
' PrintReport, in place of the printer, writes it as XML to Print/<report class>.xml under the
' program's folder. The .rpt layouts are not drawn.
Imports System.ComponentModel
Imports System.IO

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component
        Public ReadOnly Property Database As Database
        Public ReadOnly Property ReportDefinition As New ReportDefinition
        Friend DataSource As DataSet

        Public Sub New()
            Database = New Database(Me)
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
        Public Overridable Property ResourceName As String
    End Class

    Public Class Database
        Public ReadOnly Property Tables As New List(Of Table)

        Friend Sub New(report As ReportDocument)
            Tables.Add(New Table(report))
        End Sub
    End Class

    Public Class Table
        Private ReadOnly Report As ReportDocument

        Friend Sub New(report As ReportDocument)
            Me.Report = report
        End Sub

        Public Sub SetDataSource(dataSet As DataSet)
            Report.DataSource = dataSet
        End Sub
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New List(Of Section)
    End Class

    Public Class Section
    End Class
End Namespace

Namespace CrystalDecisions.[Shared]
    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class
End Namespace

Namespace CrystalDecisions.ReportSource
    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function CreateReport() As CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(request As [Shared].RequestContext) As String
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(1)
    End Class
End Namespace

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl
        Public Property ReportSource As Object

        Public Sub New()
            AutoScroll = True
        End Sub

        ' One grid a bound table, captioned with the table's name, in the DataSet's order.
        Public Sub RefreshReport()
            Controls.Clear()
            For Each t As DataTable In CType(ReportSource, CrystalReports.Engine.ReportDocument).DataSource.Tables
                Dim Grid As New DataGrid With {.Dock = DockStyle.Top, .Height = 250, .CaptionText = t.TableName, .DataSource = t, .ReadOnly = True}
                Controls.Add(Grid)
                Grid.BringToFront()
            Next
        End Sub

        Public Sub PrintReport()
            Dim Folder As String = Path.Combine(Application.StartupPath, "Print")
            Directory.CreateDirectory(Folder)
            CType(ReportSource, CrystalReports.Engine.ReportDocument).DataSource.WriteXml(Path.Combine(Folder, ReportSource.GetType().Name & ".xml"), XmlWriteMode.WriteSchema)
        End Sub
    End Class
End Namespace
