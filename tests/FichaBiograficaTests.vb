''' <summary>
''' Builds a biographical record with two qualifications and one internship under one process
''' number, then checks the rendered header fields and one line per list entry. Each expected line
''' is the entry's fields joined by ' | ' in a fixed column order, so reordering, adding or dropping
''' a column in the report breaks these assertions.
''' </summary>
Public Class FichaBiograficaTests

    <Fact>
    Public Sub FichaBiografica_RendersTheEmployeeAndOneRowPerHabilitacaoAndEstagio()
        ' Every nested entry repeats the record's process number in Processo, and each expected
        ' row starts with that value.
        Dim report As New FichaBiografica(New FichaBiografica.Dados With {
            .NomeEscola = "Escola Secundária",
            .NumProc = 1234,
            .Nome = "Ana Maria Sousa",
            .ListaHabilitacoes = New List(Of FichaBiografica.Dados.FichaBioHabilitacoes) From {
                New FichaBiografica.Dados.FichaBioHabilitacoes With {
                    .Processo = 1234, .Habilitacao = "Licenciatura", .TipoEnsino = "Superior", .Instituicao = "12",
                    .NomeInstituicao = "Universidade do Porto", .InstituicaoOutra = "-", .Curso = "7",
                    .NomeCurso = "Matemática", .CursoOutro = "-", .Classificacao = "16",
                    .DataConclusao = "2005-07-15", .DataConclusaoFormatada = "15/07/2005"},
                New FichaBiografica.Dados.FichaBioHabilitacoes With {
                    .Processo = 1234, .Habilitacao = "Mestrado", .TipoEnsino = "Superior", .Instituicao = "13",
                    .NomeInstituicao = "Universidade de Aveiro", .InstituicaoOutra = "-", .Curso = "8",
                    .NomeCurso = "Ensino da Matemática", .CursoOutro = "-", .Classificacao = "17",
                    .DataConclusao = "2008-09-30", .DataConclusaoFormatada = "30/09/2008"}},
            .ListaEstagios = New List(Of FichaBiografica.Dados.FichaBioEstagios) From {
                New FichaBiografica.Dados.FichaBioEstagios With {
                    .Processo = 1234, .TipoEstagio = "Pedagógico", .Designacao = "Estágio integrado",
                    .Classificacao = "15", .DataConclusao = "2006-06-30", .DataConclusaoFormatada = "30/06/2006",
                    .Entidade = "Escola Básica", .DataDR = "2006-08-01", .DataDRFormatada = "01/08/2006"}}})

        Dim text = Rendering.RenderWithoutErrors(report)

        Assert.Contains("Nome: Ana Maria Sousa", text)
        Assert.Contains("Nº Processo: 1234", text)
        ' The classification is followed directly by DataConclusaoFormatada, so the raw
        ' DataConclusao has no place in the qualification row.
        Assert.Contains("1234 | Licenciatura | Superior | 12 | Universidade do Porto | - | 7 | Matemática | - | 16 | 15/07/2005", text)
        Assert.Contains("1234 | Mestrado | Superior | 13 | Universidade de Aveiro | - | 8 | Ensino da Matemática | - | 17 | 30/09/2008", text)
        ' The internship row likewise shows only the formatted dates and places Entidade between
        ' the conclusion date and the DR date.
        Assert.Contains("1234 | Pedagógico | Estágio integrado | 15 | 30/06/2006 | Escola Básica | 01/08/2006", text)
    End Sub

End Class
