' Stand-in for Telerik's report processor: renders a report's tree of items as plain UTF-8 text,
' a line a section, with no layout and no pages.
Imports System.Globalization
Imports System.Reflection
Imports Telerik.Reporting.Drawing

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

        ''' <summary>Renders the report of reportSource as plain text, whatever format is asked for.</summary>
        Public Function RenderReport(format As String, reportSource As InstanceReportSource, deviceInfo As System.Collections.Hashtable) As RenderingResult
            ' Here format and deviceInfo are ignored and the result is always plain text, whereas
            ' Telerik renders with the rendering extension that format names, such as "PDF", and
            ' takes its settings from deviceInfo.
            Dim text = New TextRenderer(reportSource.ReportDocument).Render()
            Return New RenderingResult With {.DocumentBytes = System.Text.Encoding.UTF8.GetBytes(text)}
        End Function

    End Class

    ''' <summary>Where an expression is evaluated: the current row, its number, and the rows that aggregates see.</summary>
    Friend Class Scope
        Public Property Row As Object
        Public Property RowNumber As Integer
        Public Property Rows As IList(Of Object)
        Public Property ReportType As Type

        ''' <summary>The scope of row index of the same rows.</summary>
        Public Function At(index As Integer) As Scope
            Return New Scope With {.Row = If(index < Rows.Count, Rows(index), Nothing), .RowNumber = index + 1, .Rows = Rows, .ReportType = ReportType}
        End Function
    End Class

    Friend Class ExpressionException
        Inherits Exception

        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

    ''' <summary>Parses an expression into a function of its Scope. Names are case-insensitive.</summary>
    Friend Class ExpressionParser
        Private ReadOnly _text As String
        Private _pos As Integer

        Private Sub New(text As String)
            _text = text
        End Sub

        Public Shared Function Parse(text As String) As Func(Of Scope, Object)
            Dim parser As New ExpressionParser(text)
            Dim result = parser.ParseAdditive()
            parser.SkipSpaces()
            If parser._pos < text.Length Then Throw New ExpressionException("Unexpected '" & text.Substring(parser._pos) & "' in expression '" & text & "'.")
            Return result
        End Function

        Private Sub SkipSpaces()
            While _pos < _text.Length AndAlso Char.IsWhiteSpace(_text(_pos))
                _pos += 1
            End While
        End Sub

        Private Function Peek() As Char
            SkipSpaces()
            Return If(_pos < _text.Length, _text(_pos), ChrW(0))
        End Function

        Private Sub Expect(c As Char)
            If Peek() <> c Then Throw New ExpressionException("'" & c & "' expected in expression '" & _text & "'.")
            _pos += 1
        End Sub

        ''' <summary>
        ''' Only + and % are parsed as operators, with % binding tighter, besides parentheses;
        ''' Telerik's expression language also has -, *, /, comparison and logical operators, which
        ''' this parser rejects as unexpected text.
        ''' </summary>
        Private Function ParseAdditive() As Func(Of Scope, Object)
            Dim left = ParseModulo()
            While Peek() = "+"c
                _pos += 1
                Dim l = left, r = ParseModulo()
                left = Function(s) Add(l(s), r(s))
            End While
            Return left
        End Function

        Private Function ParseModulo() As Func(Of Scope, Object)
            Dim left = ParsePrimary()
            While Peek() = "%"c
                _pos += 1
                Dim l = left, r = ParsePrimary()
                left = Function(s) ToNumber(l(s)) Mod ToNumber(r(s))
            End While
            Return left
        End Function

        Private Function ParsePrimary() As Func(Of Scope, Object)
            Dim c = Peek()
            If c = "("c Then
                _pos += 1
                Dim inner = ParseAdditive()
                Expect(")"c)
                Return inner
            End If
            If c = "'"c OrElse c = """"c Then Return ParseString(c)
            If Char.IsDigit(c) Then
                Dim start = _pos
                While _pos < _text.Length AndAlso (Char.IsDigit(_text(_pos)) OrElse _text(_pos) = "."c)
                    _pos += 1
                End While
                Dim number = Double.Parse(_text.Substring(start, _pos - start), CultureInfo.InvariantCulture)
                Return Function(s) number
            End If
            If Char.IsLetter(c) OrElse c = "_"c Then Return ParseName()
            Throw New ExpressionException("Unexpected '" & _text.Substring(Math.Min(_pos, _text.Length)) & "' in expression '" & _text & "'.")
        End Function

        Private Function ParseString(quote As Char) As Func(Of Scope, Object)
            Dim value As New System.Text.StringBuilder
            _pos += 1
            Do
                If _pos >= _text.Length Then Throw New ExpressionException("Unterminated text in expression '" & _text & "'.")
                If _text(_pos) = quote Then
                    If _pos + 1 < _text.Length AndAlso _text(_pos + 1) = quote Then
                        value.Append(quote)
                        _pos += 2
                        Continue Do
                    End If
                    _pos += 1
                    Exit Do
                End If
                value.Append(_text(_pos))
                _pos += 1
            Loop
            Dim literal = value.ToString()
            Return Function(s) literal
        End Function

        Private Function ReadIdentifier() As String
            Dim start = _pos
            While _pos < _text.Length AndAlso (Char.IsLetterOrDigit(_text(_pos)) OrElse _text(_pos) = "_"c)
                _pos += 1
            End While
            Return _text.Substring(start, _pos - start)
        End Function

        Private Function ParseName() As Func(Of Scope, Object)
            Dim name = ReadIdentifier()
            If String.Equals(name, "Fields", StringComparison.OrdinalIgnoreCase) AndAlso Peek() = "."c Then
                _pos += 1
                SkipSpaces()
                Dim field = ReadIdentifier()
                Return Function(s) ReadField(s.Row, field)
            End If
            If Peek() <> "("c Then
                ' PageNumber and PageCount always give 1 here, as nothing is paginated; in Telerik
                ' they give the current page and the total number of pages.
                If String.Equals(name, "PageNumber", StringComparison.OrdinalIgnoreCase) OrElse
                   String.Equals(name, "PageCount", StringComparison.OrdinalIgnoreCase) Then Return Function(s) 1
                Return Function(s)
                           Throw New ExpressionException("The name '" & name & "' is not defined.")
                       End Function
            End If
            _pos += 1
            Dim args As New List(Of Func(Of Scope, Object))
            If Peek() <> ")"c Then
                Do
                    args.Add(ParseAdditive())
                    If Peek() <> ","c Then Exit Do
                    _pos += 1
                Loop
            End If
            Expect(")"c)
            ' The only built-in functions here are RowNumber, Format, Sum and Count; any other
            ' name is looked up among the report class's Public Shared methods, so Telerik
            ' built-ins such as IIf or Avg fail as not defined unless that class has them.
            Select Case name.ToLowerInvariant()
                Case "rownumber"
                    Return Function(s) s.RowNumber
                Case "format"
                    Return Function(s) String.Format(CultureInfo.CurrentCulture, ToText(args(0)(s)), args.Skip(1).Select(Function(a) a(s)).ToArray())
                Case "sum"
                    Return Function(s) Enumerable.Range(0, s.Rows.Count).Sum(Function(i) ToNumber(args(0)(s.At(i))))
                Case "count"
                    Return Function(s) Enumerable.Range(0, s.Rows.Count).Count(Function(i) args(0)(s.At(i)) IsNot Nothing)
                Case Else
                    Return Function(s) CallFunction(s.ReportType, name, args.Select(Function(a) a(s)).ToArray())
            End Select
        End Function

        Private Shared Function ReadField(row As Object, field As String) As Object
            Dim prop = If(row Is Nothing, Nothing, row.GetType().GetProperty(field, BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase))
            If prop Is Nothing Then Throw New ExpressionException("The field '" & field & "' is not defined.")
            Return prop.GetValue(row, Nothing)
        End Function

        ''' <summary>Runs the Public Shared function name of the report's class, on the overload that takes args.</summary>
        Private Shared Function CallFunction(reportType As Type, name As String, args As Object()) As Object
            Dim candidates = reportType.GetMethods(BindingFlags.Public Or BindingFlags.Static Or BindingFlags.FlattenHierarchy).
                Where(Function(m) String.Equals(m.Name, name, StringComparison.OrdinalIgnoreCase) AndAlso m.GetParameters().Length = args.Length).
                OrderByDescending(Function(m) m.GetParameters().Where(Function(p, i) If(args(i) Is Nothing, Not p.ParameterType.IsValueType, p.ParameterType Is args(i).GetType())).Count()).
                ToList()
            If candidates.Count = 0 Then Throw New ExpressionException("The function '" & name & "' is not defined.")
            Dim method = candidates(0)
            Dim values = method.GetParameters().Select(Function(p, i) If(args(i) Is Nothing OrElse p.ParameterType.IsInstanceOfType(args(i)), args(i), Convert.ChangeType(args(i), p.ParameterType, CultureInfo.CurrentCulture))).ToArray()
            Try
                Return method.Invoke(Nothing, values)
            Catch ex As TargetInvocationException
                Throw New ExpressionException(name & ": " & ex.InnerException.Message)
            End Try
        End Function

        Friend Shared Function IsNumber(value As Object) As Boolean
            Return TypeOf value Is Byte OrElse TypeOf value Is Short OrElse TypeOf value Is Integer OrElse TypeOf value Is Long OrElse
                   TypeOf value Is Single OrElse TypeOf value Is Double OrElse TypeOf value Is Decimal
        End Function

        Private Shared Function ToNumber(value As Object) As Double
            If value Is Nothing Then Return 0
            Return Convert.ToDouble(value, CultureInfo.CurrentCulture)
        End Function

        ''' <summary>Numbers add; anything else joins as text.</summary>
        Private Shared Function Add(left As Object, right As Object) As Object
            If IsNumber(left) AndAlso IsNumber(right) Then Return ToNumber(left) + ToNumber(right)
            Return ToText(left) & ToText(right)
        End Function

        Friend Shared Function ToText(value As Object) As String
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function
    End Class

    Friend Class TextRenderer
        Private ReadOnly _report As Report
        Private ReadOnly _lines As New List(Of String)
        Private ReadOnly _parsed As New Dictionary(Of String, Func(Of Scope, Object))

        Public Sub New(report As Report)
            _report = report
        End Sub

        Public Function Render() As String
            Dim rows = DataRows(_report.DataSource)
            Dim first = ScopeOf(rows, 0)
            ' The page header prints once, before the data, and the page footer once, after the
            ' report footer; Telerik repeats them page by page.
            RenderSections(Of PageHeaderSection)(first)
            RenderGroups(0, rows)
            RenderSections(Of ReportFooterSection)(first)
            RenderSections(Of PageFooterSection)(first)
            Return String.Join(vbLf, _lines) & vbLf
        End Function

        ''' <summary>The rows of a data source: a list gives a row per item, an object one row, a bare Type none.</summary>
        Private Shared Function DataRows(source As Object) As IList(Of Object)
            If TypeOf source Is ObjectDataSource Then source = DirectCast(source, ObjectDataSource).DataSource
            ' A bare Type, alone or in an ObjectDataSource, gives no rows here, whereas Telerik's
            ' ObjectDataSource creates an instance of that type and takes its data from it.
            If source Is Nothing OrElse TypeOf source Is Type Then Return New List(Of Object)
            If TypeOf source Is System.Collections.IEnumerable AndAlso Not TypeOf source Is String Then
                Return DirectCast(source, System.Collections.IEnumerable).Cast(Of Object)().ToList()
            End If
            Return New List(Of Object) From {source}
        End Function

        Private Function ScopeOf(rows As IList(Of Object), index As Integer) As Scope
            Return New Scope With {.Rows = rows, .ReportType = _report.GetType()}.At(index)
        End Function

        Private Sub RenderSections(Of T As SectionBase)(scope As Scope)
            For Each section In _report.Items.OfType(Of T)()
                RenderSection(section, scope)
            Next
        End Sub

        ''' <summary>Each group's header, the rows' details (or the next group within), its footer.</summary>
        Private Sub RenderGroups(level As Integer, rows As IList(Of Object))
            If level = _report.Groups.Count Then
                For i = 0 To rows.Count - 1
                    RenderSections(Of DetailSection)(ScopeOf(rows, i))
                Next
                Return
            End If
            Dim group = _report.Groups(level)
            Dim parts As New List(Of List(Of Object))
            Dim keys As New List(Of String)
            For i = 0 To rows.Count - 1
                Dim rowScope = ScopeOf(rows, i)
                Dim key = String.Join(ChrW(0), group.Groupings.Where(Function(g) g.Expression IsNot Nothing).Select(Function(g) ExpressionParser.ToText(Evaluate(g.Expression, rowScope))))
                Dim index = keys.IndexOf(key)
                If index < 0 Then
                    keys.Add(key)
                    parts.Add(New List(Of Object))
                    index = parts.Count - 1
                End If
                parts(index).Add(rows(i))
            Next
            For Each part In parts
                If group.GroupHeader IsNot Nothing Then RenderSection(group.GroupHeader, ScopeOf(part, 0))
                RenderGroups(level + 1, part)
                If group.GroupFooter IsNot Nothing Then RenderSection(group.GroupFooter, ScopeOf(part, 0))
            Next
        End Sub

        ''' <summary>The value of an expression, written with or without its leading "=".</summary>
        Private Function Evaluate(expression As String, scope As Scope) As Object
            Dim parsed As Func(Of Scope, Object) = Nothing
            If Not _parsed.TryGetValue(expression, parsed) Then
                Dim text = expression.TrimStart()
                Try
                    parsed = ExpressionParser.Parse(If(text.StartsWith("="), text.Substring(1), text))
                Catch ex As ExpressionException
                    Dim message = ex.Message
                    parsed = Function(s)
                                 Throw New ExpressionException(message)
                             End Function
                End Try
                _parsed(expression) = parsed
            End If
            Return parsed(scope)
        End Function

        ''' <summary>A section's visible items make one line; each table in it makes lines of its own.</summary>
        Private Sub RenderSection(section As SectionBase, scope As Scope)
            If Not section.Style.Visible Then Return
            Dim texts As New List(Of String)
            For Each item In Ordered(section)
                If TypeOf item Is Table Then
                    If texts.Count > 0 Then _lines.Add(String.Join(" | ", texts))
                    texts.Clear()
                    RenderTable(DirectCast(item, Table), scope)
                Else
                    Dim text = ItemText(item, scope)
                    If text IsNot Nothing Then texts.Add(text)
                End If
            Next
            If texts.Count > 0 Then _lines.Add(String.Join(" | ", texts))
        End Sub

        ''' <summary>The items of a container and of its panels, by location: top to the millimetre, then left.</summary>
        Private Shared Function Ordered(container As ReportItemBase) As IEnumerable(Of ReportItemBase)
            Dim placed As New List(Of Tuple(Of Double, Double, ReportItemBase))
            Collect(container, 0, 0, placed)
            Return placed.OrderBy(Function(p) Math.Round(p.Item1, 1)).ThenBy(Function(p) p.Item2).Select(Function(p) p.Item3)
        End Function

        Private Shared Sub Collect(container As ReportItemBase, top As Double, left As Double, placed As List(Of Tuple(Of Double, Double, ReportItemBase)))
            For Each item In container.Items
                Dim y = top + item.Location.Y.ToCm(), x = left + item.Location.X.ToCm()
                If TypeOf item Is Panel Then
                    If item.Style.Visible Then Collect(item, y, x, placed)
                Else
                    placed.Add(Tuple.Create(y, x, item))
                End If
            Next
        End Sub

        ''' <summary>A line of column headers, then a line per item of the table's data, with the body cells.</summary>
        Private Sub RenderTable(table As Table, scope As Scope)
            If Not table.Style.Visible Then Return
            Dim rows As IList(Of Object)
            Try
                rows = DataRows(BoundValue(table, "DataSource", table.DataSource, scope))
            Catch ex As ExpressionException
                _lines.Add("#ERROR# " & ex.Message)
                Return
            End Try
            Dim headerScope = If(rows.Count > 0, ScopeOf(rows, 0), scope)
            Dim headers = HeaderItems(table.ColumnGroups).Select(Function(h) CellText(h, headerScope)).ToList()
            If headers.Count > 0 Then _lines.Add(String.Join(" | ", headers))
            ' Each data item gives one line of all body cells, row by row; the table's RowGroups
            ' and their Groupings are never used, whereas Telerik builds the table's rows from
            ' them, grouping the data by their expressions.
            For i = 0 To rows.Count - 1
                Dim rowScope = ScopeOf(rows, i)
                Dim cells As New List(Of String)
                For r = 0 To table.Body.Rows.Count - 1
                    For c = 0 To table.Body.Columns.Count - 1
                        Dim cell = table.Body.GetCellContent(r, c)
                        If cell IsNot Nothing Then cells.Add(CellText(cell, rowScope))
                    Next
                Next
                _lines.Add(String.Join(" | ", cells))
            Next
        End Sub

        Private Shared Function HeaderItems(groups As List(Of TableGroup)) As IEnumerable(Of ReportItemBase)
            Dim items As New List(Of ReportItemBase)
            For Each group In groups
                If group.ReportItem IsNot Nothing Then items.Add(group.ReportItem)
                items.AddRange(HeaderItems(group.ChildGroups))
            Next
            Return items
        End Function

        ''' <summary>A table cell's text: the item's own, or a panel's items joined.</summary>
        Private Function CellText(cell As ReportItemBase, scope As Scope) As String
            If Not TypeOf cell Is Panel Then Return If(ItemText(cell, scope), "")
            Return String.Join(" ", Ordered(cell).Select(Function(i) ItemText(i, scope)).Where(Function(t) t IsNot Nothing))
        End Function

        ''' <summary>What an item prints, or Nothing when it prints nothing.</summary>
        Private Function ItemText(item As ReportItemBase, scope As Scope) As String
            If Not item.Style.Visible Then Return Nothing
            Try
                Dim background = Color.Empty
                For Each rule In item.ConditionalFormatting
                    If rule.Filters.All(Function(f) Holds(f, scope)) Then
                        If Not rule.Style.Visible Then Return Nothing
                        If Not rule.Style.BackgroundColor.IsEmpty Then background = rule.Style.BackgroundColor
                    End If
                Next
                Dim text As String
                If TypeOf item Is TextItemBase Then
                    text = TextOf(DirectCast(item, TextItemBase), scope)
                ElseIf TypeOf item Is PictureBox Then
                    Dim image = TryCast(BoundValue(item, "Value", DirectCast(item, PictureBox).Value, scope), Image)
                    If image Is Nothing Then Return Nothing
                    text = "[image " & image.Width & "x" & image.Height & "]"
                Else
                    Return Nothing
                End If
                Return If(background.IsEmpty, text, text & " [" & background.Name & "]")
            Catch ex As ExpressionException
                Return "#ERROR# " & ex.Message
            End Try
        End Function

        Private Function TextOf(item As TextItemBase, scope As Scope) As String
            Dim value = If(item.Value, "")
            Dim result As Object
            If value.StartsWith("=") Then
                result = Evaluate(value, scope)
            Else
                result = System.Text.RegularExpressions.Regex.Replace(value, "\{([^{}]*)\}", Function(m) ExpressionParser.ToText(Evaluate(m.Groups(1).Value, scope)))
            End If
            If Not String.IsNullOrEmpty(item.Format) Then result = String.Format(CultureInfo.CurrentCulture, item.Format, result)
            ' A section is one line, so a text's own line breaks print as spaces.
            Return ExpressionParser.ToText(result).Replace(vbCrLf, " ").Replace(vbLf, " ")
        End Function

        ''' <summary>The value of the item's binding to propertyPath, else value.</summary>
        Private Function BoundValue(item As ReportItemBase, propertyPath As String, value As Object, scope As Scope) As Object
            For Each binding In item.Bindings
                If String.Equals(binding.PropertyPath, propertyPath, StringComparison.OrdinalIgnoreCase) Then
                    value = Evaluate(binding.Expression, scope)
                End If
            Next
            Return value
        End Function

        ''' <summary>Whether a filter holds: as numbers when both sides are numbers, else as texts.</summary>
        Private Function Holds(filter As Filter, scope As Scope) As Boolean
            Dim left = Evaluate(filter.Expression, scope)
            Dim right As Object = filter.Value
            If filter.Value IsNot Nothing AndAlso filter.Value.TrimStart().StartsWith("=") Then right = Evaluate(filter.Value, scope)
            Dim leftNumber, rightNumber As Double
            Dim comparison As Integer
            If Double.TryParse(ExpressionParser.ToText(left), NumberStyles.Float, CultureInfo.CurrentCulture, leftNumber) AndAlso
               Double.TryParse(ExpressionParser.ToText(right), NumberStyles.Float, CultureInfo.CurrentCulture, rightNumber) Then
                comparison = leftNumber.CompareTo(rightNumber)
            Else
                comparison = String.CompareOrdinal(ExpressionParser.ToText(left), ExpressionParser.ToText(right))
            End If
            Select Case filter.Operator
                Case FilterOperator.Equal : Return comparison = 0
                Case FilterOperator.NotEqual : Return comparison <> 0
                Case Else : Return comparison > 0
            End Select
        End Function
    End Class

End Namespace
