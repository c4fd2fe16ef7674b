''' <summary>
''' Checks that the new-model service-time declaration prints each year line it is given and words
''' its accumulation sentence by the ServicoPrestadoRegimeAcumulacao flag. A shared helper fills the
''' header fields with short fixed values, adds two Linhas and renders through RenderWithoutErrors,
''' so each call also fails on any #ERROR text. The test renders once with the flag set and once
''' with it cleared.
''' </summary>
Public Class DeclaracaoTempoServicoNovoModeloTests

    Private Shared Function Declaracao(acumulacao As Boolean) As String
        ' Only the accumulation flag comes from the caller, so the two renders differ in that
        ' sentence alone.
        Dim item As New DeclaracaoTempoServicoNovoModelo.Dados With {
            .NomeEscola = "Escola", .Titulo = "DECLARAÇÃO", .NomeOrgaoGestao = "Ana", .TipoOrgaoGestao = "Diretora",
            .NomeEstabelecimentoEnsino = "Colégio", .NumAutorizFuncionamento = "12", .NumAutoConcedidaPor = "DGE",
            .DataAutorizacao = "01-09-1990", .NomeTrabalhador = "Rui", .CC = "123", .DataValidadeCC = "01-01-2030",
            .NISS = "456", .CGA = "789", .TipoHabilitacao = "Profissional", .GrupoRecrutamento = "500",
            .ComContratoTrabalho_a = "termo", .Legenda = "Legenda", .DataImpresso = "02-02-2024", .IDRelatorio = "R1",
            .MoradaEscola = "Rua", .TelefoneEscola = "21", .EmailEscola = "e@x", .FaxEscola = "22",
            .LocalidadeEscola = "Lisboa", .ServicoPrestadoRegimeAcumulacao = acumulacao}
        ' Linhas is added to rather than assigned, so a new Dados must already hold an empty list.
        item.Linhas.Add(New DeclaracaoTempoServicoNovoModelo.Dados.Linha With {.Ano = "2019/2020", .Antiguidade = 365, .Observacoes = "Primeira"})
        item.Linhas.Add(New DeclaracaoTempoServicoNovoModelo.Dados.Linha With {.Ano = "2020/2021", .Antiguidade = 200, .Observacoes = "Segunda"})
        Return Rendering.RenderWithoutErrors(New DeclaracaoTempoServicoNovoModelo.Relatorio(item))
    End Function

    <Fact>
    Public Sub Declaracao_ShowsBothLinhasAndWhetherServiceWasInAccumulation()
        Dim foi = Declaracao(True)
        Assert.Contains("2019/2020", foi)
        Assert.Contains("Primeira", foi)
        Assert.Contains("2020/2021", foi)
        Assert.Contains("Segunda", foi)
        Assert.Contains("que foi prestado em regime de acumulação", foi)
        ' 'que foi prestado' is not a substring of 'que não foi prestado', yet this check also
        ' makes sure the set flag prints no negated wording anywhere in the text.
        Assert.DoesNotContain("não foi", foi)
        Assert.Contains("que não foi prestado em regime de acumulação", Declaracao(False))
    End Sub

End Class
