Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Shows the case paper whose id Form1's Print has put into the report table.
''' </summary>
Public Class report

    Private Sub report_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim rpt As New ReportDocument
        rpt.SetDataSource(RecordSearch("select data.* from data, report where data.id=report.id", "data"))
        CrystalReportViewer1.ReportSource = rpt
    End Sub

End Class
