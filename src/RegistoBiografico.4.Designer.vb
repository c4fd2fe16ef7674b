Partial Class RegistoBiografico
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart5()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox76
        '
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.5R), Telerik.Reporting.Drawing.Unit.Cm(1.9900000095367432R))
        Me.TextBox76.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox76.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox76.Style.Color = System.Drawing.Color.Gray
        Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox76.Value = "=Fields.Observacoes2"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DadosReg"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2821272611618042R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.767611265182495R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5164476037025452R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.6360620260238647R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8358333706855774R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9681251645088196R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2591681480407715R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8242818117141724R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5580212473869324R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5712516903877258R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.126874566078186R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1300005912780762R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.2499999850988388R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox79)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox86)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox87)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox88)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox89)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox96)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox98)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox100)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox103)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox106)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox109)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox107)
        tableGroup2.Name = "group7"
        tableGroup1.ChildGroups.Add(tableGroup2)
        tableGroup1.Name = "tableGroup"
        tableGroup1.ReportItem = Me.TextBox90
        tableGroup4.Name = "group8"
        tableGroup3.ChildGroups.Add(tableGroup4)
        tableGroup3.Name = "tableGroup2"
        tableGroup3.ReportItem = Me.TextBox91
        tableGroup6.Name = "group9"
        tableGroup5.ChildGroups.Add(tableGroup6)
        tableGroup5.Name = "group1"
        tableGroup5.ReportItem = Me.TextBox92
        tableGroup9.Name = "group10"
        tableGroup8.ChildGroups.Add(tableGroup9)
        tableGroup8.Name = "group18"
        tableGroup8.ReportItem = Me.TextBox112
        tableGroup11.Name = "group25"
        tableGroup10.ChildGroups.Add(tableGroup11)
        tableGroup10.Name = "group24"
        tableGroup10.ReportItem = Me.TextBox108
        tableGroup13.Name = "group21"
        tableGroup12.ChildGroups.Add(tableGroup13)
        tableGroup12.Name = "group20"
        tableGroup12.ReportItem = Me.TextBox105
        tableGroup15.Name = "group17"
        tableGroup14.ChildGroups.Add(tableGroup15)
        tableGroup14.Name = "group16"
        tableGroup14.ReportItem = Me.TextBox102
        tableGroup7.ChildGroups.Add(tableGroup8)
        tableGroup7.ChildGroups.Add(tableGroup10)
        tableGroup7.ChildGroups.Add(tableGroup12)
        tableGroup7.ChildGroups.Add(tableGroup14)
        tableGroup7.Name = "group2"
        tableGroup7.ReportItem = Me.TextBox93
        tableGroup17.Name = "group11"
        tableGroup16.ChildGroups.Add(tableGroup17)
        tableGroup16.Name = "group3"
        tableGroup16.ReportItem = Me.TextBox94
        tableGroup19.Name = "group12"
        tableGroup18.ChildGroups.Add(tableGroup19)
        tableGroup18.Name = "group4"
        tableGroup18.ReportItem = Me.TextBox95
        tableGroup21.Name = "group13"
        tableGroup20.ChildGroups.Add(tableGroup21)
        tableGroup20.Name = "group5"
        tableGroup20.ReportItem = Me.TextBox97
        tableGroup24.Name = "group14"
        tableGroup23.ChildGroups.Add(tableGroup24)
        tableGroup23.Name = "group22"
        tableGroup23.ReportItem = Me.TextBox116
        tableGroup26.Name = "group23"
        tableGroup25.ChildGroups.Add(tableGroup26)
        tableGroup25.Name = "group19"
        tableGroup25.ReportItem = Me.TextBox104
        tableGroup22.ChildGroups.Add(tableGroup23)
        tableGroup22.ChildGroups.Add(tableGroup25)
        tableGroup22.Name = "group6"
        tableGroup22.ReportItem = Me.TextBox99
        Me.Table1.ColumnGroups.Add(tableGroup1)
        Me.Table1.ColumnGroups.Add(tableGroup3)
        Me.Table1.ColumnGroups.Add(tableGroup5)
        Me.Table1.ColumnGroups.Add(tableGroup7)
        Me.Table1.ColumnGroups.Add(tableGroup16)
        Me.Table1.ColumnGroups.Add(tableGroup18)
        Me.Table1.ColumnGroups.Add(tableGroup20)
        Me.Table1.ColumnGroups.Add(tableGroup22)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox79, Me.TextBox86, Me.TextBox87, Me.TextBox88, Me.TextBox89, Me.TextBox96, Me.TextBox98, Me.TextBox100, Me.TextBox103, Me.TextBox106, Me.TextBox109, Me.TextBox107, Me.TextBox90, Me.TextBox91, Me.TextBox92, Me.TextBox93, Me.TextBox112, Me.TextBox108, Me.TextBox105, Me.TextBox102, Me.TextBox94, Me.TextBox95, Me.TextBox97, Me.TextBox99, Me.TextBox116, Me.TextBox104})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(14.361268997192383R))
        Me.Table1.Name = "Table1"
        detailTableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup1.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(detailTableGroup1)
        Me.Table1.RowHeadersPrintOnEveryPage = True
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.475805282592773R), Telerik.Reporting.Drawing.Unit.Cm(3.857708215713501R))
        Me.Table1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.Table1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox79
        '
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2821274995803833R), Telerik.Reporting.Drawing.Unit.Cm(0.2499999850988388R))
        Me.TextBox79.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox79.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox79.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox79.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.TextWrap = False
        Me.TextBox79.Value = "=Fields.Ano"
        '
        'TextBox86
        '
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.767611265182495R), Telerik.Reporting.Drawing.Unit.Cm(0.2499999850988388R))
        Me.TextBox86.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox86.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox86.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox86.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.TextWrap = False
        Me.TextBox86.Value = "=Fields.Escola"
        '
        'TextBox87
        '
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5164476037025452R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.TextBox87.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox87.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox87.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox87.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox87.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox87.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox87.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox87.StyleName = ""
        Me.TextBox87.TextWrap = False
        Me.TextBox87.Value = "=Fields.Alinea"
        '
        'TextBox88
        '
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.636061668395996R), Telerik.Reporting.Drawing.Unit.Cm(0.2499999850988388R))
        Me.TextBox88.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox88.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox88.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox88.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox88.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox88.StyleName = ""
        Me.TextBox88.TextWrap = False
        Me.TextBox88.Value = "=Fields.Forma"
        '
        'TextBox89
        '
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8242818117141724R), Telerik.Reporting.Drawing.Unit.Cm(0.2499999850988388R))
        Me.TextBox89.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox89.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox89.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox89.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox89.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox89.StyleName = ""
        Me.TextBox89.TextWrap = False
        Me.TextBox89.Value = "=Fields.Sigla"
        '
        'TextBox96
        '
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5580213069915771R), Telerik.Reporting.Drawing.Unit.Cm(0.2499999850988388R))
        Me.TextBox96.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox96.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox96.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox96.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox96.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox96.StyleName = ""
        Me.TextBox96.Value = "=Fields.HorasSemanais"
        '
        'TextBox98
        '
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5712513327598572R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.TextBox98.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox98.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox98.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox98.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox98.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox98.StyleName = ""
        Me.TextBox98.Value = "=Fields.CodigoGrupo"
        '
        'TextBox100
        '
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1268744468688965R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.TextBox100.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox100.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox100.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox100.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox100.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox100.StyleName = ""
        Me.TextBox100.Value = "=Fields.Inicio"
        '
        'TextBox103
        '
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2591679096221924R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.TextBox103.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox103.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox103.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox103.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox103.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox103.StyleName = ""
        Me.TextBox103.Value = "=Fields.DataMudancaNivel"
        '
        'TextBox106
        '
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9681249260902405R), Telerik.Reporting.Drawing.Unit.Cm(0.2499999850988388R))
        Me.TextBox106.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox106.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox106.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox106.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox106.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox106.StyleName = ""
        Me.TextBox106.Value = "= GetValue(Fields.ValorVencimento)"
        '
        'TextBox109
        '
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8358333110809326R), Telerik.Reporting.Drawing.Unit.Cm(0.2499999850988388R))
        Me.TextBox109.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox109.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox109.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox109.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox109.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox109.StyleName = ""
        Me.TextBox109.Value = "=Fields.Nivel"
        '
        'TextBox107
        '
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1300004720687866R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.TextBox107.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox107.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox107.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox107.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox107.StyleName = ""
        Me.TextBox107.Value = "=Fields.Termo"
        '
        'Table4
        '
        Me.Table4.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.TabFalt"))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999998211860657R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R)))
        Me.Table4.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.2499999701976776R)))
        Me.Table4.Body.SetCellContent(0, 0, Me.TextBox101)
        Me.Table4.Body.SetCellContent(0, 10, Me.TextBox138)
        Me.Table4.Body.SetCellContent(0, 2, Me.TextBox140)
        Me.Table4.Body.SetCellContent(0, 8, Me.TextBox142)
        Me.Table4.Body.SetCellContent(0, 6, Me.TextBox144)
        Me.Table4.Body.SetCellContent(0, 4, Me.TextBox146)
        Me.Table4.Body.SetCellContent(0, 1, Me.TextBox167)
        Me.Table4.Body.SetCellContent(0, 3, Me.TextBox169)
        Me.Table4.Body.SetCellContent(0, 5, Me.TextBox171)
        Me.Table4.Body.SetCellContent(0, 7, Me.TextBox173)
        Me.Table4.Body.SetCellContent(0, 9, Me.TextBox175)
        Me.Table4.Body.SetCellContent(0, 11, Me.TextBox178)
        tableGroup30.Name = "group7"
        tableGroup29.ChildGroups.Add(tableGroup30)
        tableGroup29.Name = "group15"
        tableGroup29.ReportItem = Me.TextBox137
        tableGroup32.Name = "group55"
        tableGroup31.ChildGroups.Add(tableGroup32)
        tableGroup31.Name = "group54"
        tableGroup31.ReportItem = Me.TextBox166
        tableGroup28.ChildGroups.Add(tableGroup29)
        tableGroup28.ChildGroups.Add(tableGroup31)
        tableGroup28.Name = "group35"
        tableGroup28.ReportItem = Me.TextBox147
        tableGroup35.Name = "group28"
        tableGroup34.ChildGroups.Add(tableGroup35)
        tableGroup34.Name = "group27"
        tableGroup34.ReportItem = Me.TextBox139
        tableGroup37.Name = "group57"
        tableGroup36.ChildGroups.Add(tableGroup37)
        tableGroup36.Name = "group56"
        tableGroup36.ReportItem = Me.TextBox168
        tableGroup33.ChildGroups.Add(tableGroup34)
        tableGroup33.ChildGroups.Add(tableGroup36)
        tableGroup33.Name = "group36"
        tableGroup33.ReportItem = Me.TextBox148
        tableGroup40.Name = "group34"
        tableGroup39.ChildGroups.Add(tableGroup40)
        tableGroup39.Name = "group29"
        tableGroup39.ReportItem = Me.TextBox141
        tableGroup42.Name = "group59"
        tableGroup41.ChildGroups.Add(tableGroup42)
        tableGroup41.Name = "group58"
        tableGroup41.ReportItem = Me.TextBox170
        tableGroup38.ChildGroups.Add(tableGroup39)
        tableGroup38.ChildGroups.Add(tableGroup41)
        tableGroup38.Name = "group37"
        tableGroup38.ReportItem = Me.TextBox149
        tableGroup45.Name = "group32"
        tableGroup44.ChildGroups.Add(tableGroup45)
        tableGroup44.Name = "group31"
        tableGroup44.ReportItem = Me.TextBox143
        tableGroup47.Name = "group61"
        tableGroup46.ChildGroups.Add(tableGroup47)
        tableGroup46.Name = "group60"
        tableGroup46.ReportItem = Me.TextBox172
        tableGroup43.ChildGroups.Add(tableGroup44)
        tableGroup43.ChildGroups.Add(tableGroup46)
        tableGroup43.Name = "group38"
        tableGroup43.ReportItem = Me.TextBox150
        tableGroup50.Name = "group30"
        tableGroup49.ChildGroups.Add(tableGroup50)
        tableGroup49.Name = "group33"
        tableGroup49.ReportItem = Me.TextBox145
        tableGroup52.Name = "group63"
        tableGroup51.ChildGroups.Add(tableGroup52)
        tableGroup51.Name = "group62"
        tableGroup51.ReportItem = Me.TextBox174
        tableGroup48.ChildGroups.Add(tableGroup49)
        tableGroup48.ChildGroups.Add(tableGroup51)
        tableGroup48.Name = "group39"
        tableGroup48.ReportItem = Me.TextBox151
        tableGroup55.Name = "group26"
        tableGroup54.ChildGroups.Add(tableGroup55)
        tableGroup54.Name = "group41"
        tableGroup54.ReportItem = Me.TextBox153
        tableGroup57.Name = "group66"
        tableGroup56.ChildGroups.Add(tableGroup57)
        tableGroup56.Name = "group65"
        tableGroup56.ReportItem = Me.TextBox177
        tableGroup53.ChildGroups.Add(tableGroup54)
        tableGroup53.ChildGroups.Add(tableGroup56)
        tableGroup53.Name = "group40"
        tableGroup53.ReportItem = Me.TextBox152
        tableGroup27.ChildGroups.Add(tableGroup28)
        tableGroup27.ChildGroups.Add(tableGroup33)
        tableGroup27.ChildGroups.Add(tableGroup38)
        tableGroup27.ChildGroups.Add(tableGroup43)
        tableGroup27.ChildGroups.Add(tableGroup48)
        tableGroup27.ChildGroups.Add(tableGroup53)
        tableGroup27.Name = "tableGroup"
        tableGroup27.ReportItem = Me.TextBox123
        Me.Table4.ColumnGroups.Add(tableGroup27)
        Me.Table4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox101, Me.TextBox138, Me.TextBox140, Me.TextBox142, Me.TextBox144, Me.TextBox146, Me.TextBox167, Me.TextBox169, Me.TextBox171, Me.TextBox173, Me.TextBox175, Me.TextBox178, Me.TextBox123, Me.TextBox147, Me.TextBox137, Me.TextBox166, Me.TextBox148, Me.TextBox139, Me.TextBox168, Me.TextBox149, Me.TextBox141, Me.TextBox170, Me.TextBox150, Me.TextBox143, Me.TextBox172, Me.TextBox151, Me.TextBox145, Me.TextBox174, Me.TextBox152, Me.TextBox153, Me.TextBox177})
        Me.Table4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.546337127685547R), Telerik.Reporting.Drawing.Unit.Cm(14.361268997192383R))
        Me.Table4.Name = "Table4"
        detailTableGroup2.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup2.Name = "detailTableGroup"
        Me.Table4.RowGroups.Add(detailTableGroup2)
        Me.Table4.RowHeadersPrintOnEveryPage = True
        Me.Table4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.999996662139893R), Telerik.Reporting.Drawing.Unit.Cm(3.855781316757202R))
        Me.Table4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.Table4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox101
        '
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997913837433R), Telerik.Reporting.Drawing.Unit.Cm(0.2499999701976776R))
        Me.TextBox101.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox101.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox101.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox101.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox101.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox101.TextWrap = False
        Me.TextBox101.Value = "=Fields.Falt1F"
        '
        'TextBox138
        '
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997913837433R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.TextBox138.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox138.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox138.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox138.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox138.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox138.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox138.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox138.StyleName = ""
        Me.TextBox138.Value = "=Fields.Falt6F"
        '
        'TextBox140
        '
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997913837433R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.TextBox140.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox140.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox140.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox140.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox140.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox140.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox140.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox140.StyleName = ""
        Me.TextBox140.Value = "=Fields.Falt2F"
        '
        'TextBox142
        '
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997913837433R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.TextBox142.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox142.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox142.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox142.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox142.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox142.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox142.StyleName = ""
        Me.TextBox142.Value = "=Fields.Falt5F"
        '
        'TextBox144
        '
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997913837433R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.TextBox144.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox144.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox144.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox144.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox144.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox144.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox144.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox144.StyleName = ""
        Me.TextBox144.Value = "=Fields.Falt4F"
        '
        'TextBox146
        '
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997913837433R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.TextBox146.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox146.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox146.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox146.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox146.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox146.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox146.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox146.StyleName = ""
        Me.TextBox146.Value = "=Fields.Falt3F"
        '
        'TextBox167
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= GetLength(GetValue(Fields.Falt1))", Telerik.Reporting.FilterOperator.GreaterThan, "5"))
        formattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.TextBox167.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997913837433R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.TextBox167.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox167.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox167.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox167.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox167.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox167.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox167.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox167.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox167.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox167.StyleName = ""
        Me.TextBox167.Value = "= GetValue(Fields.Falt1)"
        '
        'TextBox169
        '
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= GetLength(GetValue(Fields.Falt2))", Telerik.Reporting.FilterOperator.GreaterThan, "5"))
        formattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        Me.TextBox169.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997913837433R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.TextBox169.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox169.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox169.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox169.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox169.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)

    End Sub

End Class
