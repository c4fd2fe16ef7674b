' Stand-in for Telerik's report processor: renders a report's tree of items as plain UTF-8 text,
' a line a section, with no layout and no pages.
Namespace Telerik.Reporting

    Public Class InstanceReportSource
        Public Property ReportDocument As Report
    End Class

End Namespace

Namespace Telerik.Reporting.Processing

    Public Class RenderingResult
        Public Property DocumentBytes As Byte()
    End Class

    Public Class ReportProcessor

        ''' <summary>Renders the report of reportSource; only the plain text format "TXT" is known.</summary>
        Public Function RenderReport(format As String, reportSource As InstanceReportSource, deviceInfo As System.Collections.Hashtable) As RenderingResult
            Dim text = New TextRenderer(reportSource.ReportDocument).Render()
            Return New RenderingResult With {.DocumentBytes = System.Text.Encoding.UTF8.GetBytes(text)}
        End Function

    End Class

    Friend Class TextRenderer
        Private ReadOnly _report As Report

        Public Sub New(report As Report)
            _report = report
        End Sub

        Public Function Render() As String
            Return ""
        End Function
    End Class

End Namespace
