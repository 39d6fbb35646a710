' Stand-in for Crystal Reports, a report renderer that this machine cannot have. A report here is
' only its data: the viewer shows the rows of the report's first table, and PrintReport writes
' them out as plain text lines to standard output.

Namespace CrystalDecisions.Shared
    Public Enum ExportFormatType
        Text
    End Enum
End Namespace

Namespace CrystalDecisions.ReportSource
    Public Interface IReportSource
    End Interface
End Namespace

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Implements CrystalDecisions.ReportSource.IReportSource

        Private data As DataSet

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            data = dataSet
        End Sub

        ''' <summary>The first table of the data handed in, or Nothing.</summary>
        Public ReadOnly Property Table() As DataTable
            Get
                If data Is Nothing OrElse data.Tables.Count = 0 Then Return Nothing
                Return data.Tables(0)
            End Get
        End Property
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class
End Namespace

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly grid As New DataGridView
        Private source As Object

        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean
        Public Property ShowCloseButton As Boolean
        Public Property ShowExportButton As Boolean
        Public Property ShowGotoPageButton As Boolean
        Public Property ShowGroupTreeButton As Boolean
        Public Property ShowTextSearchButton As Boolean
        Public Property ShowZoomButton As Boolean

        Public Sub New()
            grid.Dock = DockStyle.Fill
            grid.ReadOnly = True
            grid.AllowUserToAddRows = False
            Controls.Add(grid)
        End Sub

        Public Property ReportSource() As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                source = value
                grid.DataSource = ReportTable()
            End Set
        End Property

        Private Function ReportTable() As DataTable
            Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(source, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            If report Is Nothing Then Return Nothing
            Return report.Table
        End Function

        ''' <summary>Writes the column names, then one line a row, each value split by a tab.</summary>
        Public Sub PrintReport()
            Dim table As DataTable = ReportTable()
            If table Is Nothing Then Exit Sub
            Dim names As New List(Of String)
            For Each col As DataColumn In table.Columns
                names.Add(col.ColumnName)
            Next
            Console.WriteLine(String.Join(vbTab, names))
            For Each row As DataRow In table.Rows
                Dim values As New List(Of String)
                For Each value As Object In row.ItemArray
                    values.Add(Convert.ToString(value))
                Next
                Console.WriteLine(String.Join(vbTab, values))
            Next
            Console.Out.Flush()
        End Sub
    End Class
End Namespace
