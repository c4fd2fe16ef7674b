' Defines a Telerik report whose rows are Dados objects. The constructor builds the designer
' layout, applies the header image and school name, then binds the supplied list as the report's
' data source.
Imports System.Collections.Generic

Partial Public Class VencimentosProcessados

    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' One instance per report row, reached by the report through the bound list.
    ''' </summary>
    Public Class Dados
        Public Property AnoMes As String
        Public Property DataImpresso As String
        Public Property IDRelatorio As String
        Public Property MoradaEscola As String
        Public Property TelefoneEscola As String
        Public Property EmailEscola As String
        Public Property Processo As Integer
        Public Property Nome As String
        Public Property Tipo As String
        Public Property Observacoes As String
        Public Property MesAnterior As Double
        Public Property MesActual As Double
        Public Property TipoProcessamento As String
        Public Property TipoLinha As Integer

        Public Property ValorFinalMesAnterior As Double
        Public Property ValorFinalMesActual As Double
    End Class

    Public Sub New(ByVal Data As List(Of Dados), NomeEscola As String, ImgCabecalho As System.Drawing.Image)

        InitializeComponent()
        ' Runs after InitializeComponent, because the designer-created items must exist before
        ' they are configured.
        Utils.ConfigureHeaderImage(Me, ImgCabecalho)
        Me.txtNomeEscola.Value = NomeEscola
        ' The list is bound as given, so an empty list produces no rows.
        DataSource = Data
    End Sub


End Class
