Imports System.ComponentModel
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Class RegistoBiografico
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart7()
        Dim detailTableGroup As TableGroup = New TableGroup()
        Dim group As Group = New Group()
        Dim styleRule As StyleRule = New StyleRule()
        '
        'detailTableGroup
        '
        detailTableGroup.Groupings.Add(New Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        '
        'Table6
        '
        Me.Table6.RowGroups.Add(detailTableGroup)
        Me.Table6.RowHeadersPrintOnEveryPage = True
        Me.Table6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.843301296234131R), Telerik.Reporting.Drawing.Unit.Cm(3.86364483833313R))
        Me.Table6.Style.BorderStyle.Default = BorderType.Solid
        Me.Table6.Style.BorderStyle.Left = BorderType.None
        Me.Table6.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox163
        '
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7206189632415771R), Telerik.Reporting.Drawing.Unit.Cm(0.2499999850988388R))
        Me.TextBox163.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox163.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox163.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox163.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox163.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox163.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox163.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox163.StyleName = ""
        Me.TextBox163.TextWrap = False
        Me.TextBox163.Value = "= GetValue(Fields.Antig)"
        '
        'TextBox164
        '
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8006877899169922R), Telerik.Reporting.Drawing.Unit.Cm(0.2499999850988388R))
        Me.TextBox164.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox164.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox164.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox164.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox164.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox164.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox164.StyleName = ""
        Me.TextBox164.Value = "= GetValue(Fields.ConcAntes)"
        '
        'TextBox182
        '
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8006877899169922R), Telerik.Reporting.Drawing.Unit.Cm(0.2499999850988388R))
        Me.TextBox182.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox182.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox182.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox182.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox182.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox182.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox182.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox182.StyleName = ""
        Me.TextBox182.Value = "= GetValue(Fields.Prog)"
        '
        'TextBox186
        '
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7206189632415771R), Telerik.Reporting.Drawing.Unit.Cm(0.2499999850988388R))
        Me.TextBox186.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox186.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox186.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox186.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox186.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox186.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox186.StyleName = ""
        Me.TextBox186.Value = "= GetValue(Fields.Aposent)"
        '
        'TextBox214
        '
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8006877899169922R), Telerik.Reporting.Drawing.Unit.Cm(0.2499999850988388R))
        Me.TextBox214.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox214.Style.BorderStyle.Right = BorderType.None
        Me.TextBox214.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox214.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox214.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox214.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox214.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox214.StyleName = ""
        Me.TextBox214.Value = "= GetValue(Fields.ConcDepois)"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(3.0999996662139893R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.299999862909317R), Telerik.Reporting.Drawing.Unit.Cm(1.0000003576278687R))
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox14.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox14.Value = "TextBox14"
        '
        'Panel4
        '
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(2.8000001907348633R))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Pessoalrh.RegistoBiografico.Dados)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'TextBox113
        '
        Me.TextBox113.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(18.428972244262695R))
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2999998331069946R), Telerik.Reporting.Drawing.Unit.Cm(0.3000010550022125R))
        Me.TextBox113.Style.Font.Bold = True
        Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox113.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox113.Value = "Legenda:"
        '
        'txtLegenda
        '
        Me.txtLegenda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3001999855041504R), Telerik.Reporting.Drawing.Unit.Cm(18.42897605895996R))
        Me.txtLegenda.Name = "txtLegenda"
        Me.txtLegenda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(21.494333267211914R), Telerik.Reporting.Drawing.Unit.Cm(0.3000010550022125R))
        Me.txtLegenda.Style.Font.Bold = False
        Me.txtLegenda.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.txtLegenda.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtLegenda.Value = "= Fields.Legenda"
        '
        'Relatorio
        '
        Me.DataSource = Me.ObjectDataSource1
        group.GroupFooter = Me.groupFooterSection
        group.GroupHeader = Me.groupHeaderSection
        group.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail})
        Me.Name = "Relatorio"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        styleRule.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
