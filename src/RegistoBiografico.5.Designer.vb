Partial Public Class RegistoBiografico
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart6()
        Dim formattingRule15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule16 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule17 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup160 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup161 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup162 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup163 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup164 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup165 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup166 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup167 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup168 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup169 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup170 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup171 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup172 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup173 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup174 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup175 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup176 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup177 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup178 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup179 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup180 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup181 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup182 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup183 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup184 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup185 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup186 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup187 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup188 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup189 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup190 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup191 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup192 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup193 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup194 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup195 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup196 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup197 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup198 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup199 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'TextBox169
        '
        Me.TextBox169.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox169.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox169.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox169.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox169.StyleName = ""
        Me.TextBox169.Value = "= GetValue(Fields.Falt2)"
        '
        'formattingRule15
        '
        formattingRule15.Filters.Add(New Telerik.Reporting.Filter("= GetLength(GetValue(Fields.Falt3))", Telerik.Reporting.FilterOperator.Equal, _
                    "5"))
        formattingRule15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4R)
        Me.TextBox171.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule15})
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997913837433R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.TextBox171.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox171.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox171.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox171.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox171.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox171.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox171.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox171.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox171.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox171.StyleName = ""
        Me.TextBox171.Value = "= GetValue(Fields.Falt3)"
        '
        'formattingRule16
        '
        formattingRule16.Filters.Add(New Telerik.Reporting.Filter("= GetLength(GetValue(Fields.Falt4))", Telerik.Reporting.FilterOperator.Equal, _
                    "5"))
        formattingRule16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4R)
        Me.TextBox173.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule16})
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997913837433R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.TextBox173.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox173.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox173.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox173.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox173.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox173.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox173.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox173.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox173.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox173.StyleName = ""
        Me.TextBox173.Value = "= GetValue(Fields.Falt4)"
        '
        'formattingRule17
        '
        formattingRule17.Filters.Add(New Telerik.Reporting.Filter("= GetLength(GetValue(Fields.Falt5))", Telerik.Reporting.FilterOperator.Equal, _
                    "5"))
        formattingRule17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4R)
        Me.TextBox175.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule17})
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997913837433R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.TextBox175.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox175.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox175.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox175.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox175.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox175.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox175.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox175.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox175.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox175.StyleName = ""
        Me.TextBox175.Value = "= GetValue(Fields.Falt5)"
        '
        'formattingRule18
        '
        formattingRule18.Filters.Add(New Telerik.Reporting.Filter("= GetLength(GetValue(Fields.Falt6))", Telerik.Reporting.FilterOperator.Equal, _
                    "5"))
        formattingRule18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(4R)
        Me.TextBox178.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule18})
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997913837433R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.TextBox178.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox178.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox178.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox178.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox178.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox178.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox178.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox178.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox178.StyleName = ""
        Me.TextBox178.Value = "= GetValue(Fields.Falt6)"
        '
        'TextBox111
        '
        Me.TextBox111.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.85670280456543R), Telerik.Reporting.Drawing.Unit.Cm(18.42897605895996R))
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7199995517730713R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox111.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox111.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox111.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox111.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox111.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox111.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox111.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox111.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox111.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox111.StyleName = ""
        Me.TextBox111.TextWrap = False
        Me.TextBox111.Value = "=Fields.Tot1"
        '
        'TextBox114
        '
        Me.TextBox114.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.576702117919922R), Telerik.Reporting.Drawing.Unit.Cm(18.428972244262695R))
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.719799280166626R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox114.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox114.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox114.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox114.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox114.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox114.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox114.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox114.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox114.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox114.StyleName = ""
        Me.TextBox114.TextWrap = False
        Me.TextBox114.Value = "=Fields.Tot2"
        '
        'TextBox125
        '
        Me.TextBox125.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.296701431274414R), Telerik.Reporting.Drawing.Unit.Cm(18.42897605895996R))
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7998008728027344R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox125.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox125.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox125.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox125.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox125.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox125.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox125.StyleName = ""
        Me.TextBox125.TextWrap = False
        Me.TextBox125.Value = "=Fields.Tot5"
        '
        'TextBox136
        '
        Me.TextBox136.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.09670066833496R), Telerik.Reporting.Drawing.Unit.Cm(18.42897605895996R))
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7998008728027344R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox136.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox136.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox136.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox136.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox136.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox136.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox136.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox136.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox136.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox136.StyleName = ""
        Me.TextBox136.TextWrap = False
        Me.TextBox136.Value = "=Fields.Tot6"
        '
        'TextBox155
        '
        Me.TextBox155.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.896699905395508R), Telerik.Reporting.Drawing.Unit.Cm(18.42897605895996R))
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7932960987091064R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox155.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox155.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox155.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox155.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox155.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox155.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox155.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox155.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox155.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox155.StyleName = ""
        Me.TextBox155.TextWrap = False
        Me.TextBox155.Value = "=Fields.Tot7"
        '
        'Table5
        '
        Me.Table5.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.TabLic"))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999997317790985R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999997317790985R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999997317790985R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999998450279236R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5999998450279236R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8000001907348633R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8000007271766663R)))
        Me.Table5.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.24999992549419403R)))
        Me.Table5.Body.SetCellContent(0, 0, Me.TextBox161)
        Me.Table5.Body.SetCellContent(0, 1, Me.TextBox203)
        Me.Table5.Body.SetCellContent(0, 2, Me.TextBox204)
        Me.Table5.Body.SetCellContent(0, 3, Me.TextBox205)
        Me.Table5.Body.SetCellContent(0, 4, Me.TextBox206)
        Me.Table5.Body.SetCellContent(0, 6, Me.TextBox208)
        Me.Table5.Body.SetCellContent(0, 5, Me.TextBox209)
        tableGroup163.Name = "group8"
        tableGroup162.ChildGroups.Add(tableGroup163)
        tableGroup162.Name = "group42"
        tableGroup162.ReportItem = Me.TextBox229
        tableGroup161.ChildGroups.Add(tableGroup162)
        tableGroup161.Name = "group53"
        tableGroup161.ReportItem = Me.TextBox230
        tableGroup166.Name = "group69"
        tableGroup165.ChildGroups.Add(tableGroup166)
        tableGroup165.Name = "group68"
        tableGroup165.ReportItem = Me.TextBox231
        tableGroup164.ChildGroups.Add(tableGroup165)
        tableGroup164.Name = "group67"
        tableGroup164.ReportItem = Me.TextBox232
        tableGroup169.Name = "group73"
        tableGroup168.ChildGroups.Add(tableGroup169)
        tableGroup168.Name = "group72"
        tableGroup168.ReportItem = Me.TextBox233
        tableGroup167.ChildGroups.Add(tableGroup168)
        tableGroup167.Name = "group71"
        tableGroup167.ReportItem = Me.TextBox234
        tableGroup172.Name = "group77"
        tableGroup171.ChildGroups.Add(tableGroup172)
        tableGroup171.Name = "group76"
        tableGroup171.ReportItem = Me.TextBox235
        tableGroup170.ChildGroups.Add(tableGroup171)
        tableGroup170.Name = "group75"
        tableGroup170.ReportItem = Me.TextBox236
        tableGroup175.Name = "group81"
        tableGroup174.ChildGroups.Add(tableGroup175)
        tableGroup174.Name = "group80"
        tableGroup174.ReportItem = Me.TextBox237
        tableGroup173.ChildGroups.Add(tableGroup174)
        tableGroup173.Name = "group79"
        tableGroup173.ReportItem = Me.TextBox238
        tableGroup160.ChildGroups.Add(tableGroup161)
        tableGroup160.ChildGroups.Add(tableGroup164)
        tableGroup160.ChildGroups.Add(tableGroup167)
        tableGroup160.ChildGroups.Add(tableGroup170)
        tableGroup160.ChildGroups.Add(tableGroup173)
        tableGroup160.Name = "tableGroup2"
        tableGroup160.ReportItem = Me.TextBox239
        tableGroup179.Name = "group85"
        tableGroup178.ChildGroups.Add(tableGroup179)
        tableGroup178.Name = "group84"
        tableGroup178.ReportItem = Me.TextBox240
        tableGroup177.ChildGroups.Add(tableGroup178)
        tableGroup177.Name = "group83"
        tableGroup177.ReportItem = Me.TextBox241
        tableGroup182.Name = "group51"
        tableGroup181.ChildGroups.Add(tableGroup182)
        tableGroup181.Name = "group50"
        tableGroup181.ReportItem = Me.TextBox242
        tableGroup180.ChildGroups.Add(tableGroup181)
        tableGroup180.Name = "group49"
        tableGroup180.ReportItem = Me.TextBox243
        tableGroup176.ChildGroups.Add(tableGroup177)
        tableGroup176.ChildGroups.Add(tableGroup180)
        tableGroup176.Name = "group52"
        tableGroup176.ReportItem = Me.TextBox244
        Me.Table5.ColumnGroups.Add(tableGroup160)
        Me.Table5.ColumnGroups.Add(tableGroup176)
        Me.Table5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox161, Me.TextBox203, Me.TextBox204, Me.TextBox205, Me.TextBox206, Me.TextBox208, Me.TextBox209, Me.TextBox239, Me.TextBox230, Me.TextBox229, Me.TextBox232, Me.TextBox231, Me.TextBox234, Me.TextBox233, Me.TextBox236, Me.TextBox235, Me.TextBox238, Me.TextBox237, Me.TextBox244, Me.TextBox241, Me.TextBox240, Me.TextBox243, Me.TextBox242})
        Me.Table5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.556501388549805R), Telerik.Reporting.Drawing.Unit.Cm(14.361268043518066R))
        Me.Table5.Name = "Table5"
        tableGroup183.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup183.Name = "detailTableGroup"
        Me.Table5.RowGroups.Add(tableGroup183)
        Me.Table5.RowHeadersPrintOnEveryPage = True
        Me.Table5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(3.855780601501465R))
        Me.Table5.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.Table5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table5.Style.BorderWidth.[Default] = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox161
        '
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.TextBox161.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox161.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox161.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox161.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox161.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox161.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox161.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox161.TextWrap = False
        Me.TextBox161.Value = "= GetValue(Fields.Lic1)"
        '
        'TextBox203
        '
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.TextBox203.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox203.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox203.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox203.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox203.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox203.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox203.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox203.StyleName = ""
        Me.TextBox203.Value = "= GetValue(Fields.Lic2)"
        '
        'TextBox204
        '
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.TextBox204.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox204.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox204.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox204.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox204.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox204.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox204.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox204.StyleName = ""
        Me.TextBox204.Value = "= GetValue(Fields.Lic3)"
        '
        'TextBox205
        '
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.TextBox205.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox205.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox205.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox205.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox205.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox205.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox205.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox205.StyleName = ""
        Me.TextBox205.Value = "= GetValue(Fields.Lic4)"
        '
        'TextBox206
        '
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.TextBox206.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox206.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox206.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox206.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox206.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox206.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox206.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox206.StyleName = ""
        Me.TextBox206.Value = "= GetValue(Fields.Lic5)"
        '
        'TextBox208
        '
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000007271766663R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.TextBox208.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox208.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox208.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox208.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox208.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox208.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox208.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox208.StyleName = ""
        Me.TextBox208.Value = "= GetValue(Fields.Lic7)"
        '
        'TextBox209
        '
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000002503395081R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.TextBox209.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox209.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox209.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox209.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox209.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox209.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox209.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox209.StyleName = ""
        Me.TextBox209.Value = "= GetValue(Fields.Lic6)"
        '
        'Table6
        '
        Me.Table6.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.TabServico"))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7206190824508667R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7206190824508667R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.800687849521637R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.800687849521637R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.800687849521637R)))
        Me.Table6.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.24999995529651642R)))
        Me.Table6.Body.SetCellContent(0, 0, Me.TextBox163)
        Me.Table6.Body.SetCellContent(0, 3, Me.TextBox164)
        Me.Table6.Body.SetCellContent(0, 2, Me.TextBox182)
        Me.Table6.Body.SetCellContent(0, 1, Me.TextBox186)
        Me.Table6.Body.SetCellContent(0, 4, Me.TextBox214)
        tableGroup187.Name = "group10"
        tableGroup186.ChildGroups.Add(tableGroup187)
        tableGroup186.Name = "group44"
        tableGroup186.ReportItem = Me.TextBox268
        tableGroup185.ChildGroups.Add(tableGroup186)
        tableGroup185.Name = "group18"
        tableGroup185.ReportItem = Me.TextBox269
        tableGroup190.Name = "group25"
        tableGroup189.ChildGroups.Add(tableGroup190)
        tableGroup189.Name = "group45"
        tableGroup189.ReportItem = Me.TextBox270
        tableGroup188.ChildGroups.Add(tableGroup189)
        tableGroup188.Name = "group24"
        tableGroup188.ReportItem = Me.TextBox271
        tableGroup193.Name = "group21"
        tableGroup192.ChildGroups.Add(tableGroup193)
        tableGroup192.Name = "group46"
        tableGroup192.ReportItem = Me.TextBox272
        tableGroup191.ChildGroups.Add(tableGroup192)
        tableGroup191.Name = "group20"
        tableGroup191.ReportItem = Me.TextBox273
        tableGroup196.Name = "group17"
        tableGroup195.ChildGroups.Add(tableGroup196)
        tableGroup195.Name = "group47"
        tableGroup195.ReportItem = Me.TextBox274
        tableGroup194.ChildGroups.Add(tableGroup195)
        tableGroup194.Name = "group16"
        tableGroup194.ReportItem = Me.TextBox275
        tableGroup199.Name = "group82"
        tableGroup198.ChildGroups.Add(tableGroup199)
        tableGroup198.Name = "group78"
        tableGroup198.ReportItem = Me.TextBox276
        tableGroup197.ChildGroups.Add(tableGroup198)
        tableGroup197.Name = "group64"
        tableGroup197.ReportItem = Me.TextBox277
        tableGroup184.ChildGroups.Add(tableGroup185)
        tableGroup184.ChildGroups.Add(tableGroup188)
        tableGroup184.ChildGroups.Add(tableGroup191)
        tableGroup184.ChildGroups.Add(tableGroup194)
        tableGroup184.ChildGroups.Add(tableGroup197)
        tableGroup184.Name = "group2"
        tableGroup184.ReportItem = Me.TextBox278
        Me.Table6.ColumnGroups.Add(tableGroup184)
        Me.Table6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox163, Me.TextBox164, Me.TextBox182, Me.TextBox186, Me.TextBox214, Me.TextBox278, Me.TextBox269, Me.TextBox268, Me.TextBox271, Me.TextBox270, Me.TextBox273, Me.TextBox272, Me.TextBox275, Me.TextBox274, Me.TextBox277, Me.TextBox276})
        Me.Table6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.856698989868164R), Telerik.Reporting.Drawing.Unit.Cm(14.361268997192383R))
        Me.Table6.Name = "Table6"
    End Sub
End Class
