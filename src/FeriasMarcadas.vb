' Fills a Telerik report from Dados records, each holding school contact details, a period, a
' title, a date and an employee's name and process number; the constructor sets the header and
' school name, then binds the records.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.ToolsIntegrationSearch
Imports System.Xml.Serialization


Partial Public Class FeriasMarcadas
    Inherits Telerik.Reporting.Report
    Sub New(Data As List(Of Dados), NomeEscola As String, ImgCabecalho As System.Drawing.Image)
        InitializeComponent()
        ConfigureHeaderImage(Me, ImgCabecalho)
        Me.txtNomeEscola.Value = NomeEscola
        ' Each Dados item in the list is one data row for the report.
        Me.DataSource = Data
    End Sub
#Region "Parametros do Relatório"
    Public Class Dados
        Public Property Id As String
        Public Property DataImpresso As String
        Public Property IDRelatorio As String
        Public Property MoradaEscola As String
        Public Property TelefoneEscola As String
        Public Property EmailEscola As String
        Public Property Periodo As String
        Public Property Titulo As String
        Public Property Data As String
        Public Property NomeFuncionario As String
        Public Property Processo As Integer
    End Class
#End Region

End Class
