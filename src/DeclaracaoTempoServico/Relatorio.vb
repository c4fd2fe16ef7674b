' Declares the fields of a partial Telerik report class: a detail section, three group header and
' footer pairs, plain and HTML text boxes, a table, three panels, a picture box and an object data
' source. Every field is declared WithEvents, so a method anywhere in this partial class can
' attach to a control's events with a Handles clause. Assigning a new instance to such a field
' moves those handlers to the new object. The class inherits Telerik.Reporting.Report, so these
' fields are the pieces a Report instance lays out and renders.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace DeclaracaoTempoServico
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' In a Telerik report the detail section repeats once for each data record, unlike the group
    ''' sections, which print around each group of records.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' Each group header section prints before its group's records and its matching footer prints
    ''' after them, so header and footer fields are declared in pairs.
    ''' </summary>
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Unlike the other fields, this one is Private rather than Friend, so only code in this class
    ''' can reach it; the other fields can also be reached from elsewhere in the assembly.
    ''' </summary>
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A Telerik ObjectDataSource gets its data by calling a member of a .NET object, so field
    ''' expressions in the report and table read values from the records it returns.
    ''' </summary>
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This is the second header and footer pair; its position among the group levels sets how its
    ''' records nest with the other groups.
    ''' </summary>
    Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A PictureBox shows an image, which can come from a fixed value or from a data expression.
    ''' </summary>
    Friend WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Friend WithEvents groupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' An HtmlTextBox renders a limited set of HTML formatting, so text assigned to it is read as
    ''' markup rather than shown literally.
    ''' </summary>
    Friend WithEvents txtDeclaracao As Telerik.Reporting.HtmlTextBox
    Friend WithEvents groupFooterSection2 As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' A Telerik Table is a data item with its own rows and columns, and it can be bound to a data
    ''' source separate from the report's.
    ''' </summary>
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents HtmlTextBox3 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents HtmlTextBox4 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents HtmlTextBox5 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents HtmlTextBox6 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents HtmlTextBox7 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents HtmlTextBox8 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents HtmlTextBox9 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents HtmlTextBox10 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents HtmlTextBox11 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents HtmlTextBox12 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents HtmlTextBox13 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents HtmlTextBox14 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents HtmlTextBox15 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents HtmlTextBox2 As Telerik.Reporting.HtmlTextBox
    ''' <summary>
    ''' Items placed inside a panel move together as one block when the layout grows or shrinks.
    ''' </summary>
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
End Class
End Namespace
