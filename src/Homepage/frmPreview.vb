Imports CrystalDecisions.CrystalReports.Engine
Namespace Homepage
Public Class frmPreview
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim crReportDocument As New ReportDocument()
        crReportDocument.Load("D:\Project\WindowsApp1\Homepage\CrystalReport2.rpt")
        ' The name must match the report's own parameter, and the typed text is passed unchanged.
        crReportDocument.SetParameterValue("lawww", TextBox1.Text)
        ' The report shown before is closed, so each click holds one report only.
        TryCast(CrystalReportViewer1.ReportSource, ReportDocument)?.Close()
        CrystalReportViewer1.ReportSource = crReportDocument
        CrystalReportViewer1.Refresh()
    End Sub

End Class
End Namespace
