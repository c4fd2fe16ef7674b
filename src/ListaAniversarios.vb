' Defines a Telerik report whose constructor builds the layout, passes the header image to
' Utils.ConfigureHeaderImage and binds the supplied Dados object; Dados carries the header fields
' plus a list of Linha rows.
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class ListaAniversarios
    Inherits Telerik.Reporting.Report
    Public Sub New(Data As Dados)
        InitializeComponent()
        Utils.ConfigureHeaderImage(Me, Data.ImgCabecalho)
        ' The Dados object itself is bound, not LstDados.
        DataSource = Data
    End Sub
    Public Class Dados
        Public Property ImgCabecalho As Image
        Public Property NomeEscola As String
        Public Property DataImpresso As String
        Public Property IDRelatorio As String
        Public Property MoradaEscola As String
        Public Property TelefoneEscola As String
        Public Property EmailEscola As String
        Public Property Titulo As String
        ''' <summary>
        ''' Each Linha is one row of the listing.
        ''' </summary>
        Public Property LstDados As List(Of Linha)

        Public Class Linha
            Public Property Nome As String
            Public Property Processo As Integer
            Public Property DataNas As String
            Public Property Idade As Integer

        End Class
    End Class
End Class
