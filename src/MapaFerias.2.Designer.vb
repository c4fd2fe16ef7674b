Partial Class MapaFerias

    Inherits Telerik.Reporting.Report
End Class
