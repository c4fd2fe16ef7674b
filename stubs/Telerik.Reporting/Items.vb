' Stand-in for the report items of Telerik.Reporting: each class holds what the designer code
' sets on it, and every container keeps its items, so that a report's tree can be walked.
Imports System.Collections.ObjectModel
Imports Telerik.Reporting.Drawing

Namespace Telerik.Reporting

    <Flags>
    Public Enum AnchoringStyles
        None = 0
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
    End Enum

    Public Enum DockingStyle
        None
        Left
        Right
        Fill
    End Enum

    Public Enum GroupKeepTogether
        None
        All
        FirstDetail
    End Enum

    Public Enum FilterOperator
        Equal
        NotEqual
        GreaterThan
    End Enum

    Public Class Filter
        Public Property Expression As String
        Public Property [Operator] As FilterOperator
        Public Property Value As String

        Public Sub New(expression As String, [operator] As FilterOperator, value As String)
            Me.Expression = expression
            Me.Operator = [operator]
            Me.Value = value
        End Sub
    End Class

    ''' <summary>Sets the item's property PropertyPath to the value of Expression.</summary>
    Public Class Binding
        Public Property PropertyPath As String
        Public Property Expression As String

        Public Sub New(propertyPath As String, expression As String)
            Me.PropertyPath = propertyPath
            Me.Expression = expression
        End Sub
    End Class

    Public Class Grouping
        Public Property Expression As String

        Public Sub New(expression As String)
            Me.Expression = expression
        End Sub
    End Class

    Public Class ReportItemCollection
        Inherits Collection(Of ReportItemBase)

        Public Sub AddRange(items As ReportItemBase())
            For Each child In items
                Add(child)
            Next
        End Sub

        ''' <summary>The items named name, among these items and, if recursive, their items.</summary>
        Public Function Find(name As String, recursive As Boolean) As ReportItemBase()
            Dim found As New List(Of ReportItemBase)
            For Each child In Me
                If String.Equals(child.Name, name, StringComparison.OrdinalIgnoreCase) Then found.Add(child)
                If recursive Then found.AddRange(child.Items.Find(name, True))
            Next
            Return found.ToArray()
        End Function
    End Class

    Public Class ReportItemBase
        Public Property Name As String
        Public Property Style As New Style
        ''' <summary>
        ''' The text renderer never reads StyleName, Size, Anchoring, Docking or KeepTogether;
        ''' Telerik uses them to match style rules and to lay out and paginate the item.
        ''' </summary>
        Public Property StyleName As String
        Public Property Location As PointU
        Public Property Size As SizeU
        Public Property Anchoring As AnchoringStyles
        Public Property Docking As DockingStyle
        Public Property KeepTogether As Boolean
        Public Property Bindings As New List(Of Binding)
        Public Property ConditionalFormatting As New List(Of FormattingRule)
        Public ReadOnly Property Items As New ReportItemCollection
    End Class

    Public Class TextItemBase
        Inherits ReportItemBase

        ''' <summary>An expression when it begins with "=", else a text with {expression} parts.</summary>
        Public Property Value As String
        Public Property Format As String
        Public Property TextWrap As Boolean
        Public Property Angle As Double
    End Class

    Public Class TextBox
        Inherits TextItemBase
    End Class

    Public Class HtmlTextBox
        Inherits TextItemBase
    End Class

    Public Class PictureBox
        Inherits ReportItemBase

        Public Property Value As Object
        Public Property Sizing As ImageSizeMode
    End Class

    Public Class Panel
        Inherits ReportItemBase
    End Class

    Public Class TableBodyColumn
        Public Property Width As Unit

        Public Sub New(width As Unit)
            Me.Width = width
        End Sub
    End Class

    Public Class TableBodyRow
        Public Property Height As Unit

        Public Sub New(height As Unit)
            Me.Height = height
        End Sub
    End Class

    Public Class TableBody
        Public Property Columns As New List(Of TableBodyColumn)
        Public Property Rows As New List(Of TableBodyRow)
        Private ReadOnly _cells As New Dictionary(Of Tuple(Of Integer, Integer), ReportItemBase)

        Public Sub SetCellContent(rowIndex As Integer, columnIndex As Integer, item As ReportItemBase)
            _cells(Tuple.Create(rowIndex, columnIndex)) = item
        End Sub

        Public Function GetCellContent(rowIndex As Integer, columnIndex As Integer) As ReportItemBase
            Dim item As ReportItemBase = Nothing
            _cells.TryGetValue(Tuple.Create(rowIndex, columnIndex), item)
            Return item
        End Function
    End Class

    Public Class TableGroup
        Public Property Name As String
        Public Property Groupings As New List(Of Grouping)
        ''' <summary>The group's header cell.</summary>
        Public Property ReportItem As ReportItemBase
        Public Property ChildGroups As New List(Of TableGroup)
    End Class

    Public Class Table
        Inherits ReportItemBase

        Public Property Body As New TableBody
        Public Property ColumnGroups As New List(Of TableGroup)
        Public Property RowGroups As New List(Of TableGroup)
        Public Property DataSource As Object
        Public Property RowHeadersPrintOnEveryPage As Boolean
    End Class

    Public Class ObjectDataSource
        Public Property Name As String
        ''' <summary>The object or list that gives the rows, or only its Type.</summary>
        Public Property DataSource As Object
    End Class

    Public Class SectionBase
        Inherits ReportItemBase

        Public Property Height As Unit
        Public Property PrintOnEveryPage As Boolean
    End Class

    Public Class PageHeaderSection
        Inherits SectionBase
    End Class

    Public Class PageFooterSection
        Inherits SectionBase
    End Class

    Public Class DetailSection
        Inherits SectionBase
    End Class

    Public Class GroupHeaderSection
        Inherits SectionBase
    End Class

    Public Class GroupFooterSection
        Inherits SectionBase
    End Class

    Public Class ReportFooterSection
        Inherits SectionBase
    End Class

    Public Class Group
        Public Property Name As String
        Public Property Groupings As New List(Of Grouping)
        Public Property GroupHeader As GroupHeaderSection
        Public Property GroupFooter As GroupFooterSection
        Public Property GroupKeepTogether As GroupKeepTogether
    End Class

    Public Class PageSettings
        Public Property PaperKind As System.Drawing.Printing.PaperKind
        Public Property Landscape As Boolean
        Public Property Margins As MarginsU
    End Class

    Public Class Report
        Inherits ReportItemBase
        Implements System.ComponentModel.ISupportInitialize

        ''' <summary>An object, a list of rows, or an ObjectDataSource.</summary>
        Public Property DataSource As Object
        Public Property Groups As New List(Of Group)
        Public Property PageSettings As New PageSettings
        Public Property StyleSheet As New List(Of StyleRule)
        Public Property Width As Unit

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
