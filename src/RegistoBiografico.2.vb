' Builds a Telerik report from a Dados object. The constructor initialises the designer layout,
' then copies the two licence values onto every TabLic row, then sets the header image, and
' finally binds the data. The shared GetLength and GetValue helpers turn values into display text,
' blanking zero-like values so they print as empty.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class RegistoBiografico
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Declared WithEvents so handlers in the class can attach to these controls with Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents TextBox205 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox206 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox208 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox209 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox229 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox230 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox231 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox232 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox233 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox234 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox235 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox236 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox237 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox238 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox239 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox240 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox241 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox242 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox243 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox244 As Telerik.Reporting.TextBox
    Friend WithEvents Table6 As Telerik.Reporting.Table
    Friend WithEvents TextBox163 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox164 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox182 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox186 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox214 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox268 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox269 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox270 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox271 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox272 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox273 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox274 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox275 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox276 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox277 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox278 As Telerik.Reporting.TextBox
    Friend WithEvents Panel7 As Telerik.Reporting.Panel
    Friend WithEvents TextBox110 As Telerik.Reporting.TextBox
    Friend WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox113 As Telerik.Reporting.TextBox
    Friend WithEvents txtLegenda As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Order matters here: the layout is initialised before the header image is configured on Me,
    ''' and DataSource is assigned only after every TabLic row has received its licence values.
    ''' </summary>
    Public Sub New(ByVal data As Dados)
        ' Required for telerik Reporting designer support
        InitializeComponent()
        ' Each row gets the same Licenca1 and Licenca2 from the parent data, so anything bound at
        ' row level can read them; an empty TabLic simply leaves nothing to copy.
        For Each L In data.TabLic
            L.Licenca1 = data.Licenca1
            L.Licenca2 = data.Licenca2
        Next

        Utils.ConfigureHeaderImage(Me, data.ImgCabecalho)
        DataSource = data
    End Sub


    ''' <summary>
    ''' Requires a non-Nothing string, since Length is read directly.
    ''' </summary>
    Public Shared Function GetLength(ByVal source As String) As Integer
        Return source.Length()
    End Function

    ''' <summary>
    ''' Zero becomes an empty string, so 0 prints blank and 5 prints "5".
    ''' </summary>
    Public Shared Function GetValue(ByVal source As Integer) As String
        If source = 0 Then Return ""
        Return source.ToString()
    End Function

    ''' <summary>
    ''' Uses an exact comparison, so 0.0 is blank but 0.001 is not; other values are formatted with
    ''' the current culture.
    ''' </summary>
    Public Shared Function GetValue(ByVal source As Double) As String
        If source = 0 Then Return ""
        Return source.ToString()
    End Function

    ''' <summary>
    ''' Blanks the literal texts "0" and "0/0": "0/0" gives "", while "3/4" or "00" are returned
    ''' unchanged.
    ''' </summary>
    Public Shared Function GetValue(ByVal source As String) As String
        If source = "0" Or source = "0/0" Then Return ""
        Return source
    End Function

End Class
