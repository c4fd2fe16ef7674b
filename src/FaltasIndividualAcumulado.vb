' Builds a Telerik report of accumulated absences per employee. The constructor loads the designed
' layout, applies the header image and school name, then binds the Dados list as the data source.
' Each Dados row holds school details, employee identity and monthly totals, and its read-only
' properties derive period and caption text from Docente, so one layout serves both staff kinds.
Imports System.Drawing

Partial Public Class FaltasIndividualAcumulado
    Inherits Telerik.Reporting.Report

    Public Sub New(Data As List(Of Dados), NomeEscola As String, ImgCabecalho As Drawing.Image)
        InitializeComponent()

        Utils.ConfigureHeaderImage(Me, ImgCabecalho)

        Me.txtNomeEscola.Value = NomeEscola

        Me.DataSource = Data
    End Sub

    Public Class Dados
        Public Property Ano As Integer
        Public Property DataImpresso As String
        Public Property IDRelatorio As String
        Public Property MoradaEscola As String
        Public Property TelefoneEscola As String
        Public Property EmailEscola As String

        Public Property Titulo As String
        Public Property Processo As Integer
        Public Property Docente As Boolean
        Public Property IdFuncionario As Integer
        Public Property NomeFuncionario As String

        Public Property NumProc As Integer
        Public Property Descr As String
        Public Property Mes As String
        Public Property NumMes As Integer
        Public Property Dias As Integer
        Public Property SomaTempo As Double
        Public Property SomaTempoNoct As Double


        Public ReadOnly Property Periodo As String
            Get
                If Docente Then
                    ' Ano 2023 gives "Ano Lectivo 2023/2024"; Ano + 1 is computed before
                    ' concatenation because + binds tighter than &.
                    Return "Ano Lectivo " & Ano & "/" & Ano + 1
                Else
                    Return "Ano Civil " & Ano
                End If
            End Get
        End Property

        ''' <summary>
        ''' Titulo1 and Titulo2 pair up: teaching staff get day/night captions, all others get
        ''' half-days and hours.
        ''' </summary>
        Public ReadOnly Property Titulo1 As String
            Get
                If Docente Then
                    Return "T. Diurnos"
                Else
                    Return "1/2 Dias"
                End If
            End Get
        End Property

        Public ReadOnly Property Titulo2 As String
            Get
                If Docente Then
                    Return "T. Nocturnos"
                Else
                    Return "Horas"
                End If
            End Get
        End Property

        ''' <summary>
        ''' Staff-category tag, switched on Docente like the properties above.
        ''' </summary>
        Public ReadOnly Property Doc As String
            Get
                If Docente Then
                    Return "(Docente)"
                Else
                    Return "(Não Docente)"
                End If
            End Get
        End Property

    End Class

End Class
