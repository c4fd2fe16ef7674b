' Builds TabelaFaltas without rendering it and checks that the header image given in Dados reaches
' the picture box named pbLogoCentral.
Imports System.Drawing

Public Class ReportBuildTests

    <Fact>
    Public Sub TabelaFaltas_PutsTheHeaderImageInPbLogoCentral()
        Dim logo As New Bitmap(4, 3)
        Dim report As New TabelaFaltas(New TabelaFaltas.Dados With {
            .ImgCabecalho = logo,
            .NomeEscola = "Escola",
            .LstDados = New List(Of TabelaFaltas.Dados.Linha) From {New TabelaFaltas.Dados.Linha With {.Letra = "A", .Descricao = "Atestado"}}})

        Dim picture = CType(report.Items.Find("pbLogoCentral", True).Single(), Telerik.Reporting.PictureBox)
        ' Assert.Same requires the very bitmap instance.
        Assert.Same(logo, picture.Value)
    End Sub

End Class
