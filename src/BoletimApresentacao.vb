' Builds a Telerik report from a single Dados object, which carries an employee record plus the
' school's header details. The constructor first builds the report layout with
' InitializeComponent, then passes the header image from Dados to Utils.ConfigureHeaderImage, and
' last binds the whole object as the report's data source. Only the other Dados properties are
' exposed to field binding; the image is handed over in code.
Partial Public Class BoletimApresentacao
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Friend WithEvents keeps these items reachable within the assembly and lets methods handle
    ''' their events with Handles clauses.
    ''' </summary>
    Friend WithEvents TextBox122 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresso As Telerik.Reporting.TextBox
    Friend WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Friend WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Friend WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox

    Sub New(ByVal Data As BoletimApresentacao.Dados)

        InitializeComponent()

        ' This runs after InitializeComponent, so the helper receives the report with its layout
        ' already created.
        Utils.ConfigureHeaderImage(Me, Data.ImgCabecalho)

        ' A single object as DataSource gives the report one record, and report fields resolve
        ' against the Dados property names.
        Me.DataSource = Data
    End Sub

    ''' <summary>
    ''' Dates are stored as preformatted strings, so the caller decides their display format.
    ''' </summary>
    Public Class Dados
        Property ImgCabecalho As System.Drawing.Image
        Property NomeEscola As String
        Property DataImpresso As String
        Property IDRelatorio As String
        Property MoradaEscola As String
        Property TelefoneEscola As String
        Property EmailEscola As String
        Property IdFuncionario As Integer
        Property NumProc As Integer
        Property Nome As String
        Property Sexo As String
        Property CategoriaProfissional As String
        Property GR As String
        Property CodGrupo As Integer
        Property Habilit As String
        Property DATA_NAS As String
        Property Morada As String
        Property CP3 As String
        Property Codigo As String
        Property Localidade As String
        Property Telef As String
        Property Telemovel As String
        Property Email As String
        Property TipoIdentificacao As Integer
        Property TipoBI As String
        Property DescrIdentificacao As String
        Property DATA_EMI As String
        Property DATA_VAL As String
        Property CF As Integer
        Property CONSBF As String
        Property REPFIN As String
        Property EstadoCivil As String
        Property NUMTIT As Integer
        Property NUMFIL As Integer
        Property ESCALAO As String
        Property Vencimento As Double
        Property BANCO As String
        Property BALCAO As String
        Property NIB As String
        Property NUMEROADSE As String
        Property NUMERO_CGA As String
        Property NomeSindicato As String
        Property NUM_SINDIC As String
        Property OBS As String
        Property IDEscalaoGrupo As Integer
        Property SegurancaSocial As String
        Property IBAN As String
        Property SWIFT_BIC As String
        Property TipoCCT As String
        Property Servico As String
        Property Quadro As String
    End Class

End Class
