' Holds the data behind a service-time declaration: a header image, school, management body and
' worker identification fields, and a list of per-year service rows. Relatorio's constructor
' assigns an instance as its DataSource. Most values, dates included, are kept as ready-made
' strings, while Linha stores its day counts as integers.
Imports System.Drawing

Namespace DeclaracaoTempoServicoNovoModelo
Public Class Dados

    Public Property ImgCabecalho As Image

    Public Property NomeEscola As String
    Public Property Titulo As String

    Public Property NomeOrgaoGestao As String
    Public Property TipoOrgaoGestao As String
    Public Property NomeEstabelecimentoEnsino As String
    Public Property NomeTrabalhador As String
    Public Property CC As String
    Public Property NISS As String
    Public Property CGA As String
    Public Property DataValidadeCC As String
    Public Property NumAutorizFuncionamento As String
    Public Property TipoHabilitacao As String
    Public Property GrupoRecrutamento As String
    Public Property NumAutoConcedidaPor As String
    Public Property DataAutorizacao As String
    Public Property ComContratoTrabalho_a As String
    Public Property Legenda As String
    Public Property DataImpresso As String
    Public Property IDRelatorio As String
    Public Property MoradaEscola As String
    Public Property TelefoneEscola As String
    Public Property EmailEscola As String
    Public Property FaxEscola As String
    Public Property ServicoPrestadoRegimeAcumulacao As Boolean
    Public Property LocalidadeEscola As String
    ''' <summary>
    ''' Derived from ServicoPrestadoRegimeAcumulacao: True gives "foi" and False gives "não foi", so
    ''' the surrounding sentence reads as an affirmative or a negative.
    ''' </summary>
    Public ReadOnly Property TextoServicoPrestado As String
        Get
            If (Me.ServicoPrestadoRegimeAcumulacao = True) Then
                Return "foi"
            Else
                Return "não foi"
            End If

        End Get
    End Property

    ''' <summary>
    ''' One row of the service record, with the year, dates and hours kept as text and the day
    ''' counts as Integer, which default to 0 when unset.
    ''' </summary>
    Class Linha
        Public Property Ano As String
        Public Property GrupoRecrutamento As String
        Public Property HorasSemanais As String
        Public Property Inicio As String
        Public Property Fim As String
        Public Property Antiguidade As Integer
        Public Property Aposentacao As Integer
        Public Property Progressao As Integer
        Public Property Concurso As Integer
        Public Property NaoProf As String
        Public Property Concedidas As Integer
        Public Property Gozadas As Integer
        Public Property Doenca As Integer
        Public Property AssistFam As Integer
        Public Property Injust As Integer
        Public Property PerdaVenc As Integer
        Public Property Observacoes As String
    End Class

    ''' <summary>
    ''' Created with New, so a fresh instance never has Nothing here, and an empty list simply means
    ''' no rows.
    ''' </summary>
    Public Property Linhas As New List(Of Linha)

End Class
End Namespace
