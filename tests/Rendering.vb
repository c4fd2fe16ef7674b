Imports Telerik.Reporting

''' <summary>Renders a report as this library's callers do, to the stand-in's plain text.</summary>
Public Module Rendering

    Public Function Render(report As Report) As String
        Dim result = New Processing.ReportProcessor().RenderReport("TXT", New InstanceReportSource With {.ReportDocument = report}, Nothing)
        Return System.Text.Encoding.UTF8.GetString(result.DocumentBytes)
    End Function

End Module
