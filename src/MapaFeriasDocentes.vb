' Builds a Telerik report whose rows are Dados objects, passed into the constructor with a school
' name and a header image. The constructor runs InitializeComponent, passes the report and the
' image to Utils.ConfigureHeaderImage, and writes the school name into a text box. It then sets
' the list as the report's DataSource. Each Dados holds text and number fields plus a DiasMeses
' dictionary keyed by strings. The read-only properties J15 to J31 and A1 to A31 each read one
' fixed key from that dictionary, so report expressions can bind to flat named columns instead of
' dictionary lookups.
Imports MilaLia.Core.Extensions.Collections
Partial Public Class MapaFeriasDocentes
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Text box controls of the report. They are declared WithEvents so that Handles clauses in the
    ''' class can attach to their events, and Friend so that code elsewhere in the assembly can
    ''' reach them.
    ''' </summary>
    Friend WithEvents TextBoxA16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBoxA31 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' These boxes are named for the school contact details and the report identifier, which Dados
    ''' also carries on every row.
    ''' </summary>
    Friend WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresso As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A picture box control, declared like the text boxes above.
    ''' </summary>
    Friend WithEvents pbLogoCentral As Telerik.Reporting.PictureBox

    ''' <summary>
    ''' Data becomes the report's row source as given; the constructor does not sort, filter or copy
    ''' it, so the caller sets the row order and row count.
    ''' </summary>
    Public Sub New(Data As List(Of MapaFeriasDocentes.Dados), NomeEscola As String, ImgCabecalho As System.Drawing.Image)
        InitializeComponent()
        ' InitializeComponent must run first so the controls exist before this call and the next
        ' assignment touch the report's items.
        Utils.ConfigureHeaderImage(Me, ImgCabecalho)
        ' The school name is set once on the control, not per row, so it is the same on every row
        ' of the report.
        txtNomeEscola.Value = NomeEscola

        ' Assigning the list here, after the controls are set up, lets Telerik read each Dados
        ' item's public properties by name when the report renders.
        DataSource = Data
    End Sub

    ''' <summary>
    ''' Row type for the report. Telerik binds to its public properties by name, so renaming one of
    ''' them breaks any report expression that refers to it.
    ''' </summary>
    Public Class Dados
        ''' <summary>
        ''' The printed date, report id and school contact values are plain strings. They are
        ''' repeated in every row rather than passed separately to the constructor.
        ''' </summary>
        Public Property DataImpresso As String
        Public Property IDRelatorio As String
        Public Property MoradaEscola As String
        Public Property TelefoneEscola As String
        Public Property EmailEscola As String
        Public Property Ano As String
        ''' <summary>
        ''' The two integer identifiers are stored as given; nothing in this class reads or checks
        ''' them.
        ''' </summary>
        Public Property IdFuncionario As Integer
        Public Property NumProc As Integer
        Public Property Nome As String
        Public Property Grupo As String
        Public Property CodGrup As String
        ''' <summary>
        ''' Keyed by the same strings that the J and A properties below look up. A key outside those
        ''' names is never read by this class. Replacing one property with another means changing
        ''' both the property name and its literal key.
        ''' </summary>
        Public Property DiasMeses As Dictionary(Of String, Integer)
        ''' <summary>
        ''' Total and Direito are stored as supplied; they are not derived from DiasMeses here.
        ''' </summary>
        Public Property Total As Integer
        Public Property Direito As Integer

        ''' <summary>
        ''' Each J and A property follows one pattern. It calls the imported Try extension on
        ''' DiasMeses with its own name as the key and 0 as the second argument, then turns the
        ''' Integer result into text, so a value of 2 renders as "2". What the value is when the key
        ''' is absent, or when DiasMeses is Nothing, is up to Try.
        ''' </summary>
        Public ReadOnly Property J15() As String
            Get
                Return (DiasMeses.Try("J15", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property J16() As String
            Get
                Return (DiasMeses.Try("J16", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property J17() As String
            Get
                Return (DiasMeses.Try("J17", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property J18() As String
            Get
                Return (DiasMeses.Try("J18", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property J19() As String
            Get
                Return (DiasMeses.Try("J19", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property J20() As String
            Get
                Return (DiasMeses.Try("J20", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property J21() As String
            Get
                Return (DiasMeses.Try("J21", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property J22() As String
            Get
                Return (DiasMeses.Try("J22", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property J23() As String
            Get
                Return (DiasMeses.Try("J23", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property J24() As String
            Get
                Return (DiasMeses.Try("J24", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property J25() As String
            Get
                Return (DiasMeses.Try("J25", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property J26() As String
            Get
                Return (DiasMeses.Try("J26", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property J27() As String
            Get
                Return (DiasMeses.Try("J27", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property J28() As String
            Get
                Return (DiasMeses.Try("J28", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property J29() As String
            Get
                Return (DiasMeses.Try("J29", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property J30() As String
            Get
                Return (DiasMeses.Try("J30", 0)).ToString()
            End Get
        End Property

        ''' <summary>
        ''' J31 is the last of the J keys; the J series runs from J15 to J31, 17 properties in all.
        ''' </summary>
        Public ReadOnly Property J31() As String
            Get
                Return (DiasMeses.Try("J31", 0)).ToString()
            End Get
        End Property

        ''' <summary>
        ''' The A series starts here and runs from A1 to A31, 31 properties. Each uses the same
        ''' lookup as the J series, with its own name as the key.
        ''' </summary>
        Public ReadOnly Property A1() As String
            Get
                Return (DiasMeses.Try("A1", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A2() As String
            Get
                Return (DiasMeses.Try("A2", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A3() As String
            Get
                Return (DiasMeses.Try("A3", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A4() As String
            Get
                Return (DiasMeses.Try("A4", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A5() As String
            Get
                Return (DiasMeses.Try("A5", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A6() As String
            Get
                Return (DiasMeses.Try("A6", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A7() As String
            Get
                Return (DiasMeses.Try("A7", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A8() As String
            Get
                Return (DiasMeses.Try("A8", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A9() As String
            Get
                Return (DiasMeses.Try("A9", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A10() As String
            Get
                Return (DiasMeses.Try("A10", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A11() As String
            Get
                Return (DiasMeses.Try("A11", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A12() As String
            Get
                Return (DiasMeses.Try("A12", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A13() As String
            Get
                Return (DiasMeses.Try("A13", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A14() As String
            Get
                Return (DiasMeses.Try("A14", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A15() As String
            Get
                Return (DiasMeses.Try("A15", 0)).ToString()
            End Get
        End Property

        ''' <summary>
        ''' The A series continues without gaps through A31; each getter differs only in the key
        ''' string it passes.
        ''' </summary>
        Public ReadOnly Property A16() As String
            Get
                Return (DiasMeses.Try("A16", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A17() As String
            Get
                Return (DiasMeses.Try("A17", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A18() As String
            Get
                Return (DiasMeses.Try("A18", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A19() As String
            Get
                Return (DiasMeses.Try("A19", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A20() As String
            Get
                Return (DiasMeses.Try("A20", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A21() As String
            Get
                Return (DiasMeses.Try("A21", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A22() As String
            Get
                Return (DiasMeses.Try("A22", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A23() As String
            Get
                Return (DiasMeses.Try("A23", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A24() As String
            Get
                Return (DiasMeses.Try("A24", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A25() As String
            Get
                Return (DiasMeses.Try("A25", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A26() As String
            Get
                Return (DiasMeses.Try("A26", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A27() As String
            Get
                Return (DiasMeses.Try("A27", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A28() As String
            Get
                Return (DiasMeses.Try("A28", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A29() As String
            Get
                Return (DiasMeses.Try("A29", 0)).ToString()
            End Get
        End Property

        Public ReadOnly Property A30() As String
            Get
                Return (DiasMeses.Try("A30", 0)).ToString()
            End Get
        End Property

        ''' <summary>
        ''' Last key property; a report column for another key needs a new property written in this
        ''' same form.
        ''' </summary>
        Public ReadOnly Property A31() As String
            Get
                Return (DiasMeses.Try("A31", 0)).ToString()
            End Get
        End Property

    End Class
End Class
