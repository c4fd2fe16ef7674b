' Defines the Telerik report class for a service-time declaration and the plain data object it
' prints. The constructor builds the report layout, places the header image through
' Utils.ConfigureHeaderImage, binds one Dados instance as the report's data source and fixes the
' page footer height. Dados carries the header, identification and footer texts plus a list of
' Linha rows. Each Linha row holds one period's dates and working hours, together with integer
' counts and observations.
Imports Relatorios.Pessoalrh.Utils
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace DeclaracaoTempoServico
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Report items created by the layout setup. WithEvents lets Handles clauses attach to their
    ''' events. Of these, only pageFooterSection1 is touched by the code here.
    ''' </summary>
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents Panel4 As Telerik.Reporting.Panel
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents Panel5 As Telerik.Reporting.Panel
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents Panel6 As Telerik.Reporting.Panel
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents Panel7 As Telerik.Reporting.Panel
    Friend WithEvents txtFalta1 As Telerik.Reporting.TextBox
    Friend WithEvents txtFalta2 As Telerik.Reporting.TextBox
    Friend WithEvents txtFalta3 As Telerik.Reporting.TextBox
    Friend WithEvents txtFalta4 As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection3 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection3 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents Panel9 As Telerik.Reporting.Panel
    Friend WithEvents HtmlTextBox17 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents HtmlTextBox16 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents HtmlTextBox1 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents HtmlTextBox18 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents Panel8 As Telerik.Reporting.Panel
    Friend WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresso As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' InitializeComponent must run first because it creates the sections and items. Without it,
    ''' the header image setup and the footer height assignment below would act on fields that are
    ''' still Nothing. Passing Nothing as item fails at item.ImgCabecalho.
    ''' </summary>
    Public Sub New(item As Dados)
        InitializeComponent()

        Utils.ConfigureHeaderImage(Me, item.ImgCabecalho)

        ' Binding the single Dados object makes report expressions resolve field names against its
        ' properties, such as NomeTrabalhador or Linhas.
        Me.DataSource = item
        ' Set after InitializeComponent, so this 1.5 cm height replaces whatever height the layout
        ' gave the footer.
        pageFooterSection1.Height = New Unit(1.5, UnitType.Cm)
    End Sub
End Class

''' <summary>
''' Dates, codes and contact details are kept as preformatted strings, so the caller decides their
''' text before binding.
''' </summary>
Public Class Dados
    Public Property ImgCabecalho As System.Drawing.Image
    Public Property NomeEscola As String
    Public Property Titulo As String
    Public Property Texto1 As String
    Public Property Texto2 As String
    Public Property Texto3 As String
    Public Property Texto4 As String
    Public Property Texto5 As String
    Public Property NomeOrgaoGestao As String
    Public Property TipoOrgaoGestao As String
    Public Property NomeEstabelecimentoEnsino As String
    Public Property NomeTrabalhador As String
    Public Property CC As String
    Public Property ArquivoIdentificacao As String
    Public Property CodigoGrupo As String
    Public Property NISS As String
    Public Property CGA As String
    Public Property Legenda As String
    Public Property DataImpresso As String
    Public Property IDRelatorio As String
    Public Property MoradaEscola As String
    Public Property TelefoneEscola As String
    Public Property EmailEscola As String
    Public Property FaxEscola As String

    ''' <summary>
    ''' The auto-property initializer gives each new Dados an empty list. Callers can therefore Add
    ''' rows without creating the list first.
    ''' </summary>
    Public Property Linhas As New List(Of Linha)
    Public Class Linha
        Public Property Ano As String
        Public Property GrupoRecrutamento As String
        Public Property HorasSemanais As String
        Public Property Inicio As String
        Public Property Fim As String
        ''' <summary>
        ''' Integer counts default to 0 when left unset, while the String fields default to Nothing.
        ''' </summary>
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
End Class
End Namespace
