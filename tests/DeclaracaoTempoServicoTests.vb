''' <summary>
''' Renders the service-time declaration with two year rows and checks that the worker's name, the
''' legend and each row appear, with each row as one text line.
''' </summary>
Public Class DeclaracaoTempoServicoTests

    <Fact>
    Public Sub Declaracao_PrintsTheWorkerBothRowsAndTheLegend()
        Dim dados As New DeclaracaoTempoServico.Dados With {
            .NomeEscola = "Escola Básica", .Titulo = "DECLARAÇÃO", .NomeTrabalhador = "Ana Maria Sousa",
            .Legenda = "Legenda: dias de serviço",
            .Linhas = New List(Of DeclaracaoTempoServico.Dados.Linha) From {
                New DeclaracaoTempoServico.Dados.Linha With {.Ano = "2021/2022", .Antiguidade = 365, .Observacoes = "Contrato"},
                New DeclaracaoTempoServico.Dados.Linha With {.Ano = "2022/2023", .Antiguidade = 200, .Observacoes = "Quadro"}}}

        Dim text = Rendering.RenderWithoutErrors(New DeclaracaoTempoServico.Relatorio(dados))

        ' Trailing blanks are trimmed so that EndsWith can match the observation cell even if the
        ' line is padded or ends in CR.
        Dim lines = text.Split(ControlChars.Lf).Select(Function(l) l.TrimEnd())
        Assert.Contains("Ana Maria Sousa", text)
        ' Seventeen pieces mean sixteen separators, so the row has seventeen cells: the year,
        ' fifteen middle cells and the observation.
        Assert.Single(lines, Function(l) l.StartsWith("2021/2022 |") AndAlso l.EndsWith("| Contrato") AndAlso l.Split("|"c).Length = 17)
        Assert.Single(lines, Function(l) l.StartsWith("2022/2023 |") AndAlso l.EndsWith("| Quadro") AndAlso l.Split("|"c).Length = 17)
        Assert.Contains("Legenda: dias de serviço", text)
    End Sub

End Class
