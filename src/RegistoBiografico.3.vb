' Holds, in the nested Dados class of a Telerik report, the values one staff member's biographical
' record shows. Scalar properties are grouped by region into identification, contacts, civil,
' bank, insurance and service sections, and list properties carry the rows of the tabular
' sections. The class has no logic of its own: a caller fills an instance and the report reads it,
' so any formatting or calculation must happen before the values are set. The System.Drawing
' import lets the header image be typed as Image.
Imports System.Drawing

Partial Public Class RegistoBiografico
    Inherits Telerik.Reporting.Report

    Partial Public Class Dados
        ''' <summary>
        ''' Kept as a ready Image object, unlike Foto further down, which holds raw bytes, so the
        ''' two pictures reach this class in different forms.
        ''' </summary>
        Public Property ImgCabecalho As Image
        Public Property NomeEscola As String
        Public Property IdFuncionario As Integer
        Public Property NumProc As Integer

#Region " Identificação Geral "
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
        ''' Dates here and across the class are plain strings, so nothing parses or validates them
        ''' in this class.
        ''' </summary>
        Public Property DATA_NAS As String
#End Region

#Region " Contactos "
        Public Property Morada As String
        Public Property CP3 As String
        Public Property Codigo As String
        Public Property Localidade As String

        Public Property Telef As String
        Public Property Telemovel As String
        Public Property Email As String
#End Region

#Region " Identificação Civil "
        ''' <summary>
        ''' Integer and Double properties default to zero when never set, which cannot be told apart
        ''' from a real zero; string properties default to Nothing.
        ''' </summary>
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
#End Region

#Region " Identificação Bancária "
        Public Property NUMASSP As Double
        Public Property ESCALAO As String
        Public Property Vencimento As Double
        Public Property BANCO As String
        Public Property BALCAO As String
        Public Property NIB As String
#End Region

#Region " Identificação Securitária "
        Public Property NUMEROADSE As String
        Public Property NUMERO_CGA As String
        Public Property NomeSindicato As String
        Public Property NUM_SINDIC As String
        Public Property NomeSeguro As String
#End Region

#Region " Serviços "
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
        Public Property Servico As String
        Public Property Quadro As String
        Public Property NumCam As String
        Public Property Estado As String
        ''' <summary>
        ''' These flags default to False unless the caller sets them.
        ''' </summary>
        Public Property Ativo As Boolean
        Public Property PertenceEscola As Boolean
        Public Property PertenceZona As Boolean
        Public Property Destacado As Boolean
        Public Property Requisitado As Boolean
        Public Property OndeEscola As String
        Public Property OndeSituacao As String

#Region "Estat Relat"
        ''' <summary>
        ''' Raw bytes, so any conversion to a displayable picture has to happen outside this class.
        ''' </summary>
        Public Property Foto As Byte()
        Public Property DataConcProf As String
        Public Property DR As String
        Public Property DataDR As String
        Public Property ClassifDR As String
        Public Property ProcessoTransferido As String
        Public Property ExoneracaoDR As String
        Public Property Exoneracao As String
        Public Property AposentacaoDR As String
        Public Property AposentacaoData As String
        Public Property LimiteIdade As String
        Public Property Falecimento As String

#End Region
#End Region

#Region " Tabela - Estágios "
        ''' <summary>
        ''' Each initializer creates a new empty list per Dados instance, so callers can add rows
        ''' without a null check; an empty list gives that table no rows.
        ''' </summary>
        Public Property LstEstagios() As New List(Of EstagiosPessoal)
#End Region
#Region " Tabela - Habilitações "
        Public Property LstHabilitacoes() As New List(Of FichaBioHabilitacoes)
#End Region

#Region " Tabela - Mudança de Escalão "
        Public Property Escaloes() As New List(Of EscaloesPessoal)
#End Region

#Region " Tabela - Dados do Registo "
        Public Property DadosReg() As New List(Of DadosRegisto)
#End Region

#Region " Tabela - Faltas "
        Public Property TabFalt() As New List(Of TabFaltas)
#End Region
#Region " Tabela - Licenças "
        Public Property TabLic() As New List(Of TabLicencas)
#End Region
#Region " Tabela - Tempos de Serviço "
        Public Property TabServico() As New List(Of TabTempoServ)
        ''' <summary>
        ''' Stored apart from TabServico; nothing in this class derives these totals from its rows,
        ''' so the caller must keep them consistent.
        ''' </summary>
        Public Property Tot1 As Integer
        Public Property Tot2 As Integer
        Public Property Tot3 As Integer
        Public Property Tot4 As Integer
        Public Property Tot5 As Integer
        Public Property Tot6 As Integer
        Public Property Tot7 As Integer
#End Region
#Region " Tabela - Observações "
        ''' <summary>
        ''' Free text split over two properties; no length rule or joining is applied here.
        ''' </summary>
        Public Property Observacoes1 As String
        Public Property Observacoes2 As String
#End Region
#Region " Tabela - Licenças "
        Public Property Licenca1 As String
        Public Property Licenca2 As String
#End Region
#Region " Legenda"
        Public Property Legenda As String
#End Region
    End Class

End Class
