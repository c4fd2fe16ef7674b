Imports Telerik.Reporting

' MapaFerias keeps its month totals in a Shared field, so its tests must not run side by side.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Renders a report as this library's callers do, to the stand-in's plain text.</summary>
Public Module Rendering

    Public Function Render(report As Report) As String
        Dim result = New Processing.ReportProcessor().RenderReport("TXT", New InstanceReportSource With {.ReportDocument = report}, Nothing)
        Return System.Text.Encoding.UTF8.GetString(result.DocumentBytes)
    End Function

    ''' <summary>Renders the report and checks that no item printed an error text.</summary>
    Public Function RenderWithoutErrors(report As Report) As String
        Dim text = Render(report)
        Assert.DoesNotContain("#ERROR", text)
        Return text
    End Function

End Module
