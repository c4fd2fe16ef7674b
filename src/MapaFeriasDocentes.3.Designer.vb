Partial Public Class MapaFeriasDocentes
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart4()
        Dim FormattingRule98 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule99 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule100 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule101 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule102 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule103 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule104 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule105 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule106 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule107 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule108 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule109 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule110 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule111 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule112 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule113 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule114 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule115 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule116 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule117 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule118 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule119 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBoxJ17
        '
        Me.TextBoxJ17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxJ17.Value = ""
        '
        'TextBoxJ16
        '
        FormattingRule98.Filters.Add(New Telerik.Reporting.Filter("= Fields.J16", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule98.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBoxJ16.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule98})
        Me.TextBoxJ16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.350200176239014R), Telerik.Reporting.Drawing.Unit.Cm(0.000399684882722795R))
        Me.TextBoxJ16.Name = "TextBoxJ16"
        Me.TextBoxJ16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5997002124786377R))
        Me.TextBoxJ16.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBoxJ16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxJ16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxJ16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxJ16.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxJ16.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxJ16.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxJ16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBoxJ16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBoxJ16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxJ16.Value = ""
        '
        'TextBoxJ15
        '
        FormattingRule99.Filters.Add(New Telerik.Reporting.Filter("= Fields.J15", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule99.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBoxJ15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule99})
        Me.TextBoxJ15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9004085063934326R), Telerik.Reporting.Drawing.Unit.Cm(0.000399684882722795R))
        Me.TextBoxJ15.Name = "TextBoxJ15"
        Me.TextBoxJ15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5997002124786377R))
        Me.TextBoxJ15.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBoxJ15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxJ15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBoxJ15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxJ15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxJ15.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxJ15.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxJ15.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxJ15.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxJ15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBoxJ15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBoxJ15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxJ15.Value = ""
        '
        'TextBoxA17
        '
        FormattingRule100.Filters.Add(New Telerik.Reporting.Filter("= Fields.A17", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule100.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBoxA17.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule100})
        Me.TextBoxA17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.75006675720215R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBoxA17.Name = "TextBoxA17"
        Me.TextBoxA17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5997002124786377R))
        Me.TextBoxA17.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBoxA17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA17.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA17.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA17.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBoxA17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBoxA17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxA17.Value = ""
        '
        'TextBoxA16
        '
        FormattingRule101.Filters.Add(New Telerik.Reporting.Filter("= Fields.A16", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule101.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBoxA16.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule101})
        Me.TextBoxA16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.300273895263672R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBoxA16.Name = "TextBoxA16"
        Me.TextBoxA16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5997002124786377R))
        Me.TextBoxA16.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBoxA16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA16.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA16.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA16.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBoxA16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBoxA16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxA16.Value = ""
        '
        'TextBoxA15
        '
        FormattingRule102.Filters.Add(New Telerik.Reporting.Filter("= Fields.A15", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule102.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBoxA15.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule102})
        Me.TextBoxA15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.850482940673828R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBoxA15.Name = "TextBoxA15"
        Me.TextBoxA15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5997002124786377R))
        Me.TextBoxA15.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBoxA15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA15.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA15.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA15.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA15.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBoxA15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBoxA15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxA15.Value = ""
        '
        'TextBoxA14
        '
        FormattingRule103.Filters.Add(New Telerik.Reporting.Filter("= Fields.A14", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule103.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBoxA14.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule103})
        Me.TextBoxA14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.400691986083984R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBoxA14.Name = "TextBoxA14"
        Me.TextBoxA14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5997002124786377R))
        Me.TextBoxA14.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBoxA14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA14.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA14.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA14.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBoxA14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBoxA14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxA14.Value = ""
        '
        'TextBoxA13
        '
        FormattingRule104.Filters.Add(New Telerik.Reporting.Filter("= Fields.A13", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule104.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBoxA13.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule104})
        Me.TextBoxA13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.950899124145508R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBoxA13.Name = "TextBoxA13"
        Me.TextBoxA13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5997002124786377R))
        Me.TextBoxA13.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBoxA13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA13.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA13.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA13.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBoxA13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBoxA13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxA13.Value = ""
        '
        'TextBoxA12
        '
        FormattingRule105.Filters.Add(New Telerik.Reporting.Filter("= Fields.A12", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule105.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBoxA12.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule105})
        Me.TextBoxA12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.501108169555664R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBoxA12.Name = "TextBoxA12"
        Me.TextBoxA12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5997002124786377R))
        Me.TextBoxA12.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBoxA12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA12.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA12.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA12.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBoxA12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBoxA12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxA12.Value = ""
        '
        'TextBoxA11
        '
        FormattingRule106.Filters.Add(New Telerik.Reporting.Filter("= Fields.A11", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule106.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBoxA11.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule106})
        Me.TextBoxA11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.05131721496582R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBoxA11.Name = "TextBoxA11"
        Me.TextBoxA11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5997002124786377R))
        Me.TextBoxA11.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBoxA11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA11.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA11.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA11.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBoxA11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBoxA11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxA11.Value = ""
        '
        'TextBoxA10
        '
        FormattingRule107.Filters.Add(New Telerik.Reporting.Filter("= Fields.A10", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule107.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBoxA10.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule107})
        Me.TextBoxA10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.601524353027344R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBoxA10.Name = "TextBoxA10"
        Me.TextBoxA10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5997002124786377R))
        Me.TextBoxA10.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBoxA10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA10.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA10.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA10.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBoxA10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBoxA10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxA10.Value = ""
        '
        'TextBoxA9
        '
        FormattingRule108.Filters.Add(New Telerik.Reporting.Filter("= Fields.A9", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule108.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBoxA9.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule108})
        Me.TextBoxA9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.1517333984375R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBoxA9.Name = "TextBoxA9"
        Me.TextBoxA9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5997002124786377R))
        Me.TextBoxA9.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBoxA9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA9.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA9.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA9.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBoxA9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBoxA9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxA9.Value = ""
        '
        'TextBoxA8
        '
        FormattingRule109.Filters.Add(New Telerik.Reporting.Filter("= Fields.A8", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule109.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBoxA8.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule109})
        Me.TextBoxA8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.70194149017334R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBoxA8.Name = "TextBoxA8"
        Me.TextBoxA8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5997002124786377R))
        Me.TextBoxA8.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBoxA8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA8.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA8.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA8.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBoxA8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBoxA8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxA8.Value = ""
        '
        'TextBoxA7
        '
        FormattingRule110.Filters.Add(New Telerik.Reporting.Filter("= Fields.A7", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule110.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBoxA7.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule110})
        Me.TextBoxA7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.25214958190918R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBoxA7.Name = "TextBoxA7"
        Me.TextBoxA7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5997002124786377R))
        Me.TextBoxA7.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBoxA7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA7.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA7.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA7.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBoxA7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBoxA7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxA7.Value = ""
        '
        'TextBoxA5
        '
        FormattingRule111.Filters.Add(New Telerik.Reporting.Filter("= Fields.A5", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule111.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBoxA5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule111})
        Me.TextBoxA5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.35256576538086R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBoxA5.Name = "TextBoxA5"
        Me.TextBoxA5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5997002124786377R))
        Me.TextBoxA5.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBoxA5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA5.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA5.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA5.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBoxA5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBoxA5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxA5.Value = ""
        '
        'TextBoxA6
        '
        FormattingRule112.Filters.Add(New Telerik.Reporting.Filter("= Fields.A6", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule112.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBoxA6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule112})
        Me.TextBoxA6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.80235767364502R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBoxA6.Name = "TextBoxA6"
        Me.TextBoxA6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5997002124786377R))
        Me.TextBoxA6.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBoxA6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBoxA6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA6.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA6.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA6.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA6.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBoxA6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBoxA6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxA6.Value = ""
        '
        'TextBoxA4
        '
        FormattingRule113.Filters.Add(New Telerik.Reporting.Filter("= Fields.A4", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule113.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBoxA4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule113})
        Me.TextBoxA4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.9027738571167R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBoxA4.Name = "TextBoxA4"
        Me.TextBoxA4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5997002124786377R))
        Me.TextBoxA4.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBoxA4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA4.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA4.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA4.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBoxA4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBoxA4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxA4.Value = ""
        '
        'TextBoxA3
        '
        FormattingRule114.Filters.Add(New Telerik.Reporting.Filter("= Fields.A3", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule114.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBoxA3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule114})
        Me.TextBoxA3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.452981948852539R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBoxA3.Name = "TextBoxA3"
        Me.TextBoxA3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5997002124786377R))
        Me.TextBoxA3.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBoxA3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA3.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA3.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA3.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBoxA3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBoxA3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxA3.Value = ""
        '
        'TextBoxA2
        '
        FormattingRule115.Filters.Add(New Telerik.Reporting.Filter("= Fields.A2", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule115.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBoxA2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule115})
        Me.TextBoxA2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.003190040588379R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBoxA2.Name = "TextBoxA2"
        Me.TextBoxA2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5997002124786377R))
        Me.TextBoxA2.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBoxA2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA2.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA2.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBoxA2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBoxA2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxA2.Value = ""
        '
        'TextBoxA1
        '
        FormattingRule116.Filters.Add(New Telerik.Reporting.Filter("= Fields.A1", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule116.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBoxA1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule116})
        Me.TextBoxA1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.553398132324219R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBoxA1.Name = "TextBoxA1"
        Me.TextBoxA1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5997002124786377R))
        Me.TextBoxA1.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBoxA1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBoxA1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA1.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA1.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA1.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBoxA1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBoxA1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxA1.Value = ""
        '
        'TextBoxA18
        '
        FormattingRule117.Filters.Add(New Telerik.Reporting.Filter("= Fields.A18", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule117.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBoxA18.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule117})
        Me.TextBoxA18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.206802368164062R), Telerik.Reporting.Drawing.Unit.Cm(0.000399684882722795R))
        Me.TextBoxA18.Name = "TextBoxA18"
        Me.TextBoxA18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5997002124786377R))
        Me.TextBoxA18.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBoxA18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA18.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA18.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA18.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA18.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBoxA18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBoxA18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxA18.Value = ""
        '
        'TextBoxA19
        '
        FormattingRule118.Filters.Add(New Telerik.Reporting.Filter("= Fields.A19", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule118.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBoxA19.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule118})
        Me.TextBoxA19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.656593322753906R), Telerik.Reporting.Drawing.Unit.Cm(0.000399684882722795R))
        Me.TextBoxA19.Name = "TextBoxA19"
        Me.TextBoxA19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5997002124786377R))
        Me.TextBoxA19.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBoxA19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA19.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA19.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBoxA19.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA19.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA19.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBoxA19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBoxA19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBoxA19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBoxA19.Value = ""
        '
        'TextBoxA20
        '
        FormattingRule119.Filters.Add(New Telerik.Reporting.Filter("= Fields.A20", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule119.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBoxA20.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule119})
        Me.TextBoxA20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.10638427734375R), Telerik.Reporting.Drawing.Unit.Cm(0.000399684882722795R))
        Me.TextBoxA20.Name = "TextBoxA20"
    End Sub
End Class
