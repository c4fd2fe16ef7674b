' Stand-in for Telerik.Reporting.Drawing: the measures, styles and rules that the reports set.
' Each class only holds what is set on it, so that a report's tree of items can be walked.
Namespace Telerik.Reporting.Drawing

    Public Enum UnitType
        Pixel
        Point
        Mm
        Cm
    End Enum

    Public Structure Unit
        Public ReadOnly Value As Double
        Public ReadOnly Type As UnitType

        Public Sub New(value As Double, type As UnitType)
            Me.Value = value
            Me.Type = type
        End Sub

        Public Shared Function Cm(value As Double) As Unit
            Return New Unit(value, UnitType.Cm)
        End Function

        Public Shared Function Mm(value As Double) As Unit
            Return New Unit(value, UnitType.Mm)
        End Function

        Public Shared Function Point(value As Double) As Unit
            Return New Unit(value, UnitType.Point)
        End Function

        Public Shared Function Pixel(value As Double) As Unit
            Return New Unit(value, UnitType.Pixel)
        End Function

        ''' <summary>The value in centimetres, for ordering items by location.</summary>
        Public Function ToCm() As Double
            Select Case Type
                Case UnitType.Mm : Return Value / 10
                Case UnitType.Point : Return Value * 2.54 / 72
                Case UnitType.Pixel : Return Value * 2.54 / 96
                Case Else : Return Value
            End Select
        End Function
    End Structure

    Public Structure SizeU
        Public Property Width As Unit
        Public Property Height As Unit

        Public Sub New(width As Unit, height As Unit)
            Me.Width = width
            Me.Height = height
        End Sub
    End Structure

    Public Structure PointU
        Public Property X As Unit
        Public Property Y As Unit

        Public Sub New(x As Unit, y As Unit)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

    Public Structure MarginsU
        Public Property Left As Unit
        Public Property Right As Unit
        Public Property Top As Unit
        Public Property Bottom As Unit

        Public Sub New(left As Unit, right As Unit, top As Unit, bottom As Unit)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
        End Sub
    End Structure

    Public Enum VerticalAlign
        Top
        Middle
    End Enum

    Public Enum HorizontalAlign
        Left
        Center
        Right
        Justify
    End Enum

    Public Enum BorderType
        None
        Solid
        Dashed
        [Double]
    End Enum

    Public Enum ImageSizeMode
        Stretch
    End Enum

    ''' <summary>A value for each side of a box, as borders and padding have.</summary>
    Public Class Sides(Of T)
        Public Property [Default] As T
        Public Property Left As T
        Public Property Right As T
        Public Property Top As T
        Public Property Bottom As T
    End Class

    Public Class Font
        Public Property Name As String
        Public Property Size As Unit
        Public Property Bold As Boolean
    End Class

    Public Class Style
        Public Property BackgroundColor As Color
        Public Property Color As Color
        Public Property Font As New Font
        Public Property BorderStyle As New Sides(Of BorderType)
        Public Property BorderColor As New Sides(Of Color)
        Public Property BorderWidth As New Sides(Of Unit)
        Public Property Padding As New Sides(Of Unit)
        Public Property LineWidth As Unit
        Public Property TextAlign As HorizontalAlign
        Public Property VerticalAlign As VerticalAlign
        Public Property Visible As Boolean = True
    End Class

    ''' <summary>Applies its Style to an item when all its Filters hold.</summary>
    Public Class FormattingRule
        Public Property Filters As New List(Of Filter)
        ''' <summary>
        ''' Of a rule's Style the text renderer honours only Visible, which hides the item, and
        ''' BackgroundColor, which it prints by name after the text; Telerik applies the whole style
        ''' to the item.
        ''' </summary>
        Public Property Style As New Style
    End Class

    Public Interface ISelector
    End Interface

    Public Class TypeSelector
        Implements ISelector

        Public ReadOnly Property Type As Type

        Public Sub New(type As Type)
            Me.Type = type
        End Sub
    End Class

    ''' <summary>
    ''' The text renderer never reads a report's StyleSheet, whereas Telerik applies each rule's
    ''' Style to the items its selectors match, such as every item of the Type a TypeSelector names.
    ''' </summary>
    Public Class StyleRule
        Public Property Selectors As New List(Of ISelector)
        Public Property Style As New Style
    End Class

End Namespace
