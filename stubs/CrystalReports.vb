' Stand-in for the Crystal Reports engine and viewer, which cannot be had here. It renders no
' report: the viewer shows the loaded report's file name and each parameter's name and value.

Namespace CrystalDecisions.CrystalReports.Engine
    Public Class ReportDocument
        Public ReadOnly Property FileName As String = ""
        Public ReadOnly Property ParameterValues As New Dictionary(Of String, Object)

        Public Sub Load(filename As String)
            _FileName = filename
        End Sub

        Public Sub SetParameterValue(name As String, val As Object)
            ParameterValues(name) = val
        End Sub

        Public Sub Close()
            ParameterValues.Clear()
        End Sub
    End Class
End Namespace

Namespace CrystalDecisions.Windows.Forms
    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly Page As New Label With {.Dock = DockStyle.Fill}
        Public Property ActiveViewIndex As Integer
        Public Property ToolPanelWidth As Integer
        Public Property ReportSource As Object

        Public Sub New()
            Controls.Add(Page)
        End Sub

        Public Overrides Sub Refresh()
            Dim report = TryCast(ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            If report IsNot Nothing Then
                Page.Text = report.FileName & vbCrLf &
                    String.Join(vbCrLf, report.ParameterValues.Select(Function(p) p.Key & " = " & Convert.ToString(p.Value)))
            End If
            MyBase.Refresh()
        End Sub
    End Class
End Namespace
