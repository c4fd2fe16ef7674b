Public Module Utils

    ''' <summary>
    ''' Puts image in the report's header picture box, pbLogoCentral, wherever it stands among the
    ''' report's items.
    ''' </summary>
    Public Sub ConfigureHeaderImage(report As Telerik.Reporting.Report, image As System.Drawing.Image)
        For Each item In report.Items.Find("pbLogoCentral", True)
            CType(item, Telerik.Reporting.PictureBox).Value = image
        Next
    End Sub

End Module
