' Builds a Telerik report from a Dados object holding school header details and a list of lettered
' descriptions, then binds that object as the report's data source.
Partial Public Class TabelaFaltas
    Inherits Telerik.Reporting.Report
    Public Class Dados
        Public Property ImgCabecalho As System.Drawing.Image
        Public Property NomeEscola As String
        Public Property DataImpresso As String
        Public Property IDRelatorio As String
        Public Property MoradaEscola As String
        Public Property TelefoneEscola As String
        Public Property EmailEscola As String

        Public Class Linha
            Public Property Letra As String
            Public Property Descricao As String
        End Class

        Public Property LstDados As List(Of Linha)
    End Class
    Public Sub New(ByVal Data As Dados)
        InitializeComponent()
        Utils.ConfigureHeaderImage(Me, Data.ImgCabecalho)
        Me.DataSource = Data
    End Sub

End Class
