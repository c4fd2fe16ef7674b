Partial Class MapaOrdenadosSalarios
    Inherits Telerik.Reporting.Report

    Public Class Dados
        Public Property ImgCabecalho As Drawing.Image
        Public Property NomeEscola As String
        Public Property DataImpresso As String
        Public Property IDRelatorio As String
        Public Property MoradaEscola As String
        Public Property TelefoneEscola As String
        Public Property EmailEscola As String
        Public Property Ano As String
        Public Property LstDados As New List(Of Linha)
        Public Property TotalVencBase As Double
        Public Property TotalDiutur As Double
        Public Property TotalSuplPremios As Double
        Public Property TotalSubAlimentacao As Double
        Public Property TotalAbonosOutros As Double
        Public Property TotalAbonosTotalIliquido As Double
        Public Property TotalIrs As Double
        Public Property TotalIrsExtra As Double
        Public Property TotalCga As Double
        Public Property TotalAdse As Double
        Public Property TotalSS As Double
        Public Property TotalDescontosOutros As Double
        Public Property TotalDescontosTotal As Double
        Public Property TotalTotalLiquido As Double
        Public Property CentroCustos As String

        Public Sub New()
            LstDados = New List(Of Linha)
        End Sub

        Public Class Linha
            Public Property Nome As String
            Public Property VencBase As Double
            Public Property Diutur As Double
            Public Property SuplPremios As Double
            Public Property SubAlimentacao As Double
            Public Property AbonosOutros As Double
            Public Property AbonosTotalIliquido As Double
            Public Property Irs As Double
            Public Property IrsExtra As Double
            Public Property Cga As Double
            Public Property Adse As Double
            Public Property SS As Double
            Public Property DescontosOutros As Double
            Public Property DescontosTotal As Double
            Public Property TotalLiquido As Double
        End Class

    End Class

End Class
