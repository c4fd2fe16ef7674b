' Builds a Telerik report from a list of rows and sets the school name, header image and data
' source in the constructor. While building, it counts the rows for each month string and keeps
' the counts in a shared dictionary. The shared GetTotalFuncionariosMes reads those counts, so it
' reflects the report whose constructor ran last. Each Dados row carries up to 31 numeric entries
' in DiasMeses, which the properties A1 to A31 expose as text.
Imports System.Drawing
Imports MilaLia.Core.Extensions.Collections

Partial Public Class MapaFerias
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Shared by all instances and replaced as a whole on every construction, so its contents
    ''' always come from the most recent Data list passed in.
    ''' </summary>
    Private Shared TotalFuncionariosMes As Dictionary(Of String, Integer) = New Dictionary(Of String, Integer)

    Public Sub New(Data As List(Of Dados), NomeEscola As String, ImgCabecalho As Image)
        'This call is required by the designer.
        InitializeComponent()

        ' Groups rows by Mes and counts each group. For example, rows with Mes "Janeiro",
        ' "Janeiro", "Fevereiro" give {"Janeiro": 2, "Fevereiro": 1}. ToDictionary rejects a
        ' Nothing key, so every row needs a non-null Mes or construction throws.
        TotalFuncionariosMes = Data.GroupBy(Function(x) x.Mes).ToDictionary(Function(k) k.Key, Function(v) v.Count)

        ' Runs after InitializeComponent, since it works on the report's own designer-created
        ' items.
        Utils.ConfigureHeaderImage(Me, ImgCabecalho)
        Me.txtNomeEscola.Value = NomeEscola

        ' Assigned after the counts are computed, so the totals already exist whenever the report
        ' later reads its rows.
        Me.DataSource = Data
        'Add any other initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' One report row. The school and report fields sit on every row rather than on the report.
    ''' </summary>
    Public Class Dados
        Public Property DataImpresso As String
        Public Property IDRelatorio As String
        Public Property MoradaEscola As String
        Public Property TelefoneEscola As String
        Public Property EmailEscola As String
        Public Property Ano As String

        Public Property Nome As String
        Public Property Mes As String

        ''' <summary>
        ''' Keyed by the strings "A1" through "A31". The A properties below read only those exact
        ''' keys, so any other key is never shown.
        ''' </summary>
        Public Property DiasMeses As Dictionary(Of String, Integer)

        Public Property Total As Integer

        ''' <summary>
        ''' Each A property looks up the key matching its own name, with 0 passed to Try as the
        ''' fallback, and returns the result as a string. For example, A5 reads DiasMeses("A5").
        ''' </summary>
        Public ReadOnly Property A1 As String
            Get
                Return DiasMeses.Try("A1", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A2 As String
            Get
                Return DiasMeses.Try("A2", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A3 As String
            Get
                Return DiasMeses.Try("A3", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A4 As String
            Get
                Return DiasMeses.Try("A4", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A5 As String
            Get
                Return DiasMeses.Try("A5", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A6 As String
            Get
                Return DiasMeses.Try("A6", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A7 As String
            Get
                Return DiasMeses.Try("A7", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A8 As String
            Get
                Return DiasMeses.Try("A8", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A9 As String
            Get
                Return DiasMeses.Try("A9", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A10 As String
            Get
                Return DiasMeses.Try("A10", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A11 As String
            Get
                Return DiasMeses.Try("A11", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A12 As String
            Get
                Return DiasMeses.Try("A12", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A13 As String
            Get
                Return DiasMeses.Try("A13", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A14 As String
            Get
                Return DiasMeses.Try("A14", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A15 As String
            Get
                Return DiasMeses.Try("A15", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A16 As String
            Get
                Return DiasMeses.Try("A16", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A17 As String
            Get
                Return DiasMeses.Try("A17", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A18 As String
            Get
                Return DiasMeses.Try("A18", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A19 As String
            Get
                Return DiasMeses.Try("A19", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A20 As String
            Get
                Return DiasMeses.Try("A20", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A21 As String
            Get
                Return DiasMeses.Try("A21", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A22 As String
            Get
                Return DiasMeses.Try("A22", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A23 As String
            Get
                Return DiasMeses.Try("A23", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A24 As String
            Get
                Return DiasMeses.Try("A24", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A25 As String
            Get
                Return DiasMeses.Try("A25", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A26 As String
            Get
                Return DiasMeses.Try("A26", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A27 As String
            Get
                Return DiasMeses.Try("A27", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A28 As String
            Get
                Return DiasMeses.Try("A28", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A29 As String
            Get
                Return DiasMeses.Try("A29", 0).ToString
            End Get
        End Property
        Public ReadOnly Property A30 As String
            Get
                Return DiasMeses.Try("A30", 0).ToString
            End Get
        End Property
        ''' <summary>
        ''' The last day-style key. There is no A32, so a DiasMeses entry beyond "A31" is not
        ''' exposed.
        ''' </summary>
        Public ReadOnly Property A31 As String
            Get
                Return DiasMeses.Try("A31", 0).ToString
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Returns how many rows of the most recently built report had this exact month string, or 0
    ''' for Nothing, blank or unknown values. With the counts above, "Janeiro" gives 2 and "Março"
    ''' gives 0. It is Shared, so it can be called without a report instance.
    ''' </summary>
    Public Shared Function GetTotalFuncionariosMes(mes As String) As Integer
        ' The blank check runs first so that ContainsKey never receives Nothing. Matching uses the
        ' default case-sensitive comparer, so "janeiro" gives 0 when only "Janeiro" was counted.
        Return If(Not String.IsNullOrWhiteSpace(mes) AndAlso TotalFuncionariosMes.ContainsKey(mes), TotalFuncionariosMes(mes), 0)
    End Function

End Class
