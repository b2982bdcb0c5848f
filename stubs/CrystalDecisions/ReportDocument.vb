' Stand-in for the Crystal Reports runtime (CrystalDecisions), which can't be had here. It holds
' only what the report form calls: a ReportDocument that takes its data source, and a
' CrystalReportViewer control that shows the rows it is given as text.
Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument

        Public ReadOnly Property DataSource As System.Data.DataTable

        Public Sub SetDataSource(ByVal dataTable As System.Data.DataTable)
            _DataSource = dataTable
        End Sub

    End Class

End Namespace

Namespace CrystalDecisions.Windows.Forms

    ''' <summary>
    ''' Shows each row of the report's data source as "column: value" lines.
    ''' </summary>
    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.TextBox

        Private _reportSource As CrystalDecisions.CrystalReports.Engine.ReportDocument

        Public Sub New()
            Me.Multiline = True
            Me.ReadOnly = True
            Me.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        End Sub

        Public Property ReportSource As Object
            Get
                Return _reportSource
            End Get
            Set(ByVal value As Object)
                _reportSource = value
                Dim lines As New System.Text.StringBuilder
                For Each row As System.Data.DataRow In _reportSource.DataSource.Rows
                    For Each column As System.Data.DataColumn In row.Table.Columns
                        lines.AppendLine(column.ColumnName & ": " & row(column).ToString())
                    Next
                    lines.AppendLine()
                Next
                Text = lines.ToString()
            End Set
        End Property

    End Class

End Namespace
