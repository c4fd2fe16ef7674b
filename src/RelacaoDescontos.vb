' Totals the rows of a Dados object, applies its header image and binds it as the data source.
Imports System.Drawing

Partial Public Class RelacaoDescontos

    Public Class Dados

        Public Class Linha

            Public Property Nome As String
            Public Property Numero As String
            Public Property Tributavel As Double
            Public Property Desconto As Double

        End Class

        Public Property ImgCabecalho As Image
        Public Property NomeEscola As String
        Public Property DataImpresso As String
        Public Property IDRelatorio As String
        Public Property MoradaEscola As String
        Public Property TelefoneEscola As String
        Public Property EmailEscola As String

        ''' <summary>
        ''' Overwritten by the constructor with sums over LstDados, so values set beforehand are
        ''' lost.
        ''' </summary>
        Public Property TotalTributavel As Double
        Public Property TotalDesconto As Double

        Public Property AnoMes As String
        Public Property Titulo As String

        Public Property LstDados As Collections.Generic.List(Of Linha)

    End Class


    Public Sub New(Data As Dados)
        ' This call is required by the designer.
        InitializeComponent()
        ' Totals are filled before DataSource is set, so the bound object already carries them;
        ' rows with Tributavel 100 and 50 give 150, and an empty list gives 0.
        Data.TotalTributavel = Data.LstDados.Sum(Function(x) x.Tributavel)
        Data.TotalDesconto = Data.LstDados.Sum(Function(x) x.Desconto)
        Utils.ConfigureHeaderImage(Me, Data.ImgCabecalho)
        DataSource = Data

    End Sub

End Class
