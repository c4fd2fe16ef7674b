' Builds a report that prints the record held in one Dados object. The constructor lays out the
' designer-defined report, hands the report and the header image from the data to a shared helper,
' then binds the whole object as the data source. Dados is a flat set of scalar properties plus
' two lists that feed the report's tables, so every value the report shows must be filled in by
' the caller before construction.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core

Partial Public Class FichaBiografica
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Data must not be Nothing, because its ImgCabecalho is read before anything else touches it.
    ''' InitializeComponent runs first so that the designer-built items exist when the header helper
    ''' and the data binding reach them.
    ''' </summary>
    Sub New(ByVal Data As FichaBiografica.Dados)

        InitializeComponent()

        Utils.ConfigureHeaderImage(Me, Data.ImgCabecalho)

        ' A single object is given as the data source, so the report renders this one record, and
        ' its fields resolve by these property names; the tables read ListaHabilitacoes and
        ' ListaEstagios from it.
        Me.DataSource = Data
    End Sub

    Partial Public Class Dados
        ''' <summary>
        ''' Used twice: passed directly to the header helper in the constructor, and also exposed as
        ''' a bound property because the whole object becomes the data source.
        ''' </summary>
        Public Property ImgCabecalho As System.Drawing.Image
        Public Property NomeEscola As String
        Public Property DataImpresso As String
        Public Property IDRelatorio As String
        Public Property MoradaEscola As String
        Public Property TelefoneEscola As String
        Public Property EmailEscola As String
        Public Property IdFuncionario As Integer
        Public Property NumProc As Integer
        Public Property Nome As String
        Public Property Docente As String
        Public Property Vinc As String
        Public Property TipoContrato As String
        Public Property Sexo As String
        Public Property CategoriaProfissional As String
        Public Property GR As String
        Public Property CodGrupo As Integer
        Public Property Tabela As Double
        Public Property Habilit As String
        Public Property HorasSemanais As Double
        Public Property HorarioCompleto As Double
        ''' <summary>
        ''' Like the other DATA_ fields, this is held as a String, so the report gets exactly the
        ''' text the caller supplies; this class does no parsing or date formatting.
        ''' </summary>
        Public Property DATA_NAS As String
        Public Property Morada As String
        Public Property CP3 As String
        Public Property Codigo As String
        Public Property Localidade As String
        Public Property Telef As String
        Public Property Telemovel As String
        Public Property Email As String
        Public Property TipoIdentificacao As Integer
        Public Property TipoBI As String
        Public Property DescrIdentificacao As String
        Public Property ArquivoDescr As String
        Public Property DATA_EMI As String
        Public Property DATA_VAL As String
        Public Property CF As Integer
        Public Property CONSBF As String
        Public Property REPFIN As String
        Public Property EstadoCivil As String
        Public Property NUMTIT As Integer
        Public Property NUMFIL As Integer
        Public Property DECDEF As String
        Public Property NFILDEF As Integer
        Public Property ABONOS As Double
        Public Property ESCALAO_SF As Double
        Public Property TAXAIRS As Double
        Public Property CAIXA_ME As Double
        Public Property CAIXA_MF As Double
        Public Property NUMASSP As Double
        Public Property ESCALAO As String
        Public Property Vencimento As Double
        Public Property BANCO As String
        Public Property BALCAO As String
        Public Property NIB As String
        Public Property NUMEROADSE As String
        Public Property NUMERO_CGA As String
        Public Property NomeSindicato As String
        Public Property NUM_SINDIC As String
        Public Property NomeSeguro As String
        Public Property DATAINIC As String
        Public Property DATATC As String
        Public Property SITUAC As String
        Public Property DATASAI As String
        Public Property OBS As String
        Public Property IDEscalaoGrupo As Integer
        Public Property Actividade As Integer
        Public Property SegurancaSocial As String
        Public Property IBAN As String
        Public Property SWIFT_BIC As String
        Public Property TipoCCT As String
        ''' <summary>
        ''' This class never checks either list for Nothing or creates it, so the caller decides
        ''' whether an empty table gets an empty list or none at all.
        ''' </summary>
        Public Property ListaHabilitacoes As List(Of FichaBioHabilitacoes)
        Public Property ListaEstagios As List(Of FichaBioEstagios)
    End Class
End Class
