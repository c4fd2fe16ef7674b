' Checks the teachers' holiday map: each teacher is listed under their group heading, marked days
' are painted and each row shows its total and entitlement. A helper builds one Dados per teacher
' with fixed school fields. The report takes the list, the school name and a header bitmap, and
' the rendered text is split into lines so positions can be compared.
Imports System.Drawing

Public Class MapaFeriasDocentesTests

    ''' <summary>
    ''' Total and Direito are passed in separately and are not derived from the dictionary of
    ''' day-cell keys.
    ''' </summary>
    Private Shared Function Docente(nome As String, codGrup As String, grupo As String, dias As Dictionary(Of String, Integer), total As Integer, direito As Integer) As MapaFeriasDocentes.Dados
        Return New MapaFeriasDocentes.Dados With {
            .DataImpresso = "Impresso em 01-09-2024", .IDRelatorio = "MFD-1", .MoradaEscola = "Rua da Escola",
            .TelefoneEscola = "210000000", .EmailEscola = "escola@example.pt", .Ano = "2024",
            .Nome = nome, .CodGrup = codGrup, .Grupo = grupo, .DiasMeses = dias, .Total = total, .Direito = direito}
    End Function

    <Fact>
    Public Sub PaintsTheMarkedDaysOfEachTeacherUnderTheirGroup()
        Dim dados As New List(Of MapaFeriasDocentes.Dados) From {
            Docente("Ana Sousa", "300", "300 - Português", New Dictionary(Of String, Integer) From {{"J20", 1}, {"A3", 1}}, 2, 25),
            Docente("Rui Costa", "500", "500 - Matemática", New Dictionary(Of String, Integer), 0, 22)}

        Dim lines = Rendering.RenderWithoutErrors(New MapaFeriasDocentes(dados, "Escola Secundária", New Bitmap(4, 3))).
            Split({vbCrLf, vbLf}, StringSplitOptions.None).ToList()

        Dim grupoA = lines.FindIndex(Function(l) l.Contains("300 - Português"))
        Dim ana = lines.FindIndex(Function(l) l.Contains("Ana Sousa"))
        Dim grupoB = lines.FindIndex(Function(l) l.Contains("500 - Matemática"))
        Dim rui = lines.FindIndex(Function(l) l.Contains("Rui Costa"))
        ' The first indexes must ascend, so group 300's heading precedes its teacher, who precedes
        ' group 500's heading and that teacher.
        Assert.True(grupoA >= 0 AndAlso grupoA < ana AndAlso ana < grupoB AndAlso grupoB < rui)

        ' J20 and A3 are Ana's only marked days: the whole report paints exactly those two cells.
        Assert.Equal(2, String.Join(vbLf, lines).Split({"[Navy]"}, StringSplitOptions.None).Length - 1)
        ' Splitting on the marker gives one more piece than there are occurrences, hence the minus
        ' one; both paints must sit on the first teacher's own line.
        Assert.Equal(2, lines(ana).Split({"[Navy]"}, StringSplitOptions.None).Length - 1)

        ' Trimmed cells let the first teacher's total 2 and entitlement 25 match as whole cells,
        ' as the second teacher's 0 and 22 do below.
        Dim celulasAna = lines(ana).Split({" | "}, StringSplitOptions.None).Select(Function(c) c.Trim()).ToList()
        Assert.Contains("2", celulasAna)
        Assert.Contains("25", celulasAna)
        Dim celulasRui = lines(rui).Split({" | "}, StringSplitOptions.None).Select(Function(c) c.Trim()).ToList()
        Assert.Contains("0", celulasRui)
        Assert.Contains("22", celulasRui)
    End Sub

End Class
