''' <summary>
''' Renders the salary map for two lines and checks both names and the footer of column totals.
''' </summary>
Public Class MapaOrdenadosSalariosTests

    ' A line whose 14 amounts are first, first + 1, ..., first + 13, in the order of the columns.
    Private Shared Function Linha(nome As String, first As Double) As MapaOrdenadosSalarios.Dados.Linha
        Return New MapaOrdenadosSalarios.Dados.Linha With {
            .Nome = nome, .VencBase = first, .Diutur = first + 1, .SuplPremios = first + 2,
            .SubAlimentacao = first + 3, .AbonosOutros = first + 4, .AbonosTotalIliquido = first + 5,
            .Irs = first + 6, .IrsExtra = first + 7, .Cga = first + 8, .Adse = first + 9, .SS = first + 10,
            .DescontosOutros = first + 11, .DescontosTotal = first + 12, .TotalLiquido = first + 13}
    End Function

    <Fact>
    Public Sub RendersBothLinesAndTheColumnTotalsInTheFooter()
        Dim data As New MapaOrdenadosSalarios.Dados With {
            .NomeEscola = "Escola", .Ano = "2024", .CentroCustos = "Centro",
            .LstDados = New List(Of MapaOrdenadosSalarios.Dados.Linha) From {Linha("Ana Silva", 1000.25), Linha("Rui Costa", 900.5)}}

        Dim text = Rendering.RenderWithoutErrors(New MapaOrdenadosSalarios(data))

        Assert.Contains("Ana Silva", text)
        Assert.Contains("Rui Costa", text)
        Dim totals As New List(Of String) From {"TOTAL"}
        For k = 0 To 13
            ' Column k totals the two lines' k-th amounts: for k = 0, 1000.25 + 900.5 = 1900.75,
            ' formatted with two decimals in the current culture.
            totals.Add(String.Format("{0:0.00}", (1000.25 + k) + (900.5 + k)))
        Next
        ' The footer must hold 'TOTAL' and then all fourteen totals in column order, each joined
        ' by ' | ', as one stretch of text.
        Assert.Contains(String.Join(" | ", totals), text)
    End Sub

End Class
