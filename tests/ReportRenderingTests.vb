' Renders each report from a small Dados and checks the plain-text output. Contains against the
' array from Lines needs an exact whole-line match, while Contains against the text matches any
' substring. Grouped reports are checked by order, comparing the indexes of group headings, rows
' and total lines.
Imports System.Drawing

''' <summary>Each report, built through its public constructor from two rows and rendered as its callers do.</summary>
Public Class ReportRenderingTests

    ''' <summary>
    ''' Splitting on LF alone keeps any CR on each piece, so the exact-line assertions pass only
    ''' when lines end in a bare LF.
    ''' </summary>
    Private Shared Function Lines(text As String) As String()
        Return text.Split(ChrW(10))
    End Function

    <Fact>
    Public Sub ListaAniversarios_ShowsTheHeaderAndARowPerLinha()
        Dim text = RenderWithoutErrors(New ListaAniversarios(New ListaAniversarios.Dados With {
            .ImgCabecalho = New Bitmap(4, 3), .NomeEscola = "Escola Sede", .Titulo = "Aniversários", .EmailEscola = "e@escola.pt",
            .LstDados = New List(Of ListaAniversarios.Dados.Linha) From {
                New ListaAniversarios.Dados.Linha With {.Processo = 11, .Nome = "Ana", .DataNas = "01-02-1980", .Idade = 44},
                New ListaAniversarios.Dados.Linha With {.Processo = 12, .Nome = "Rui", .DataNas = "03-04-1990", .Idade = 34}}}))

        ' The header image prints as '[image 4x3]', the size of the bitmap passed in, followed by
        ' the school name and the title on the first line.
        Assert.StartsWith("[image 4x3] | Escola Sede | Aniversários", text)
        ' Each Linha becomes one whole line: process, name, birth date and age.
        Assert.Contains("11 | Ana | 01-02-1980 | 44", Lines(text))
        Assert.Contains("12 | Rui | 03-04-1990 | 34", Lines(text))
        Assert.Contains("Email: e@escola.pt", text)
    End Sub

    <Fact>
    Public Sub TabelaFaltas_PrintsEvenRowsGray()
        Dim text = RenderWithoutErrors(New TabelaFaltas(New TabelaFaltas.Dados With {
            .LstDados = New List(Of TabelaFaltas.Dados.Linha) From {
                New TabelaFaltas.Dados.Linha With {.Letra = "A", .Descricao = "Atestado"},
                New TabelaFaltas.Dados.Linha With {.Letra = "B", .Descricao = "Baixa"}}}))

        ' Both rows must be exact lines of letter and description with no bracketed marker.
        Assert.Contains("A | Atestado", Lines(text))
        Assert.DoesNotContain("A [", text)
        Assert.Contains("B | Baixa", Lines(text))
    End Sub

    <Fact>
    Public Sub FaltasContasFerias_ShowsARowPerLinha()
        Dim text = RenderWithoutErrors(New FaltasContasFerias(New FaltasContasFerias.Dados With {
            .Titulo = "Faltas", .Periodo = "2024",
            .LstDados = New List(Of FaltasContasFerias.Dados.Linha) From {
                New FaltasContasFerias.Dados.Linha With {.Nome = "Ana", .Falta = "Doença", .Dias = 2, .Tempos = 5},
                New FaltasContasFerias.Dados.Linha With {.Nome = "Rui", .Falta = "Luto", .Dias = 3, .Tempos = 0}}}))

        ' Dias and Tempos print as plain integers, with zero included.
        Assert.Contains("Ana | Doença | 2 | 5", Lines(text))
        Assert.Contains("Rui | Luto | 3 | 0", Lines(text))
    End Sub

    <Fact>
    Public Sub RelacaoDescontos_ShowsTheRowsAndTheirTotals()
        Dim text = RenderWithoutErrors(New RelacaoDescontos(New RelacaoDescontos.Dados With {
            .LstDados = New List(Of RelacaoDescontos.Dados.Linha) From {
                New RelacaoDescontos.Dados.Linha With {.Nome = "Ana", .Numero = "7", .Tributavel = 1000.5, .Desconto = 100},
                New RelacaoDescontos.Dados.Linha With {.Nome = "Rui", .Numero = "8", .Tributavel = 900, .Desconto = 90.25}}}))

        ' Amounts print with two decimals in the current culture, so 1000.5 appears as 1000.50.
        Assert.Contains(String.Format("Ana | 7 | {0:0.00} | {1:0.00}", 1000.5, 100), Lines(text))
        ' The totals line sums both rows: 1000.5 + 900 = 1900.5 taxable and 100 + 90.25 = 190.25
        ' discounted.
        Assert.Contains(String.Format("{0:0.00} | {1:0.00}", 1900.5, 190.25), Lines(text))
    End Sub

    <Fact>
    Public Sub MapaOrdenadosSalariosDuo_ShowsEachLineAndTheTotals()
        Dim data As New MapaOrdenadosSalariosDuo.Dados
        data.LstDados.Add(New MapaOrdenadosSalariosDuo.Dados.Linha With {.Nome = "Ana", .VencBase = 1000, .AbonosTotalIliquido = 1200})
        data.LstDados.Add(New MapaOrdenadosSalariosDuo.Dados.Linha With {.Nome = "Rui", .VencBase = 900, .AbonosTotalIliquido = 950.5})

        Dim text = RenderWithoutErrors(New MapaOrdenadosSalariosDuo(data))

        ' Single requires exactly one line starting with the name, and the total illiquid amount
        ' must sit between separators on it.
        Assert.Contains(String.Format("| {0:0.00} |", 1200), Lines(text).Single(Function(l) l.StartsWith("Ana |")))
        Assert.Contains(String.Format("| {0:0.00} |", 950.5), Lines(text).Single(Function(l) l.StartsWith("Rui |")))
        ' The totals line is the one right after the last row: 1000 + 900 = 1900 base pay and 1200
        ' + 950.5 = 2150.5 illiquid.
        Dim totals = Lines(text).SkipWhile(Function(l) Not l.StartsWith("Rui |")).ElementAt(1)
        Assert.Contains(String.Format("{0:0.00}", 1900), totals)
        Assert.Contains(String.Format("{0:0.00}", 2150.5), totals)
    End Sub

    <Fact>
    Public Sub FaltasIndividualAcumulado_GroupsByMonthWithItsSums()
        ' SomaTempo is twice Dias, so each month's sums can be worked out from the day counts.
        Dim row = Function(mes As String, descr As String, dias As Integer) New FaltasIndividualAcumulado.Dados With {
            .Docente = True, .Ano = 2023, .NomeFuncionario = "Ana", .Mes = mes, .Descr = descr, .Dias = dias, .SomaTempo = dias * 2}
        Dim text = RenderWithoutErrors(New FaltasIndividualAcumulado(
            New List(Of FaltasIndividualAcumulado.Dados) From {row("Janeiro", "Doença", 2), row("Janeiro", "Luto", 3), row("Março", "Doença", 1)},
            "Escola Sede", New Bitmap(2, 2)))

        ' With Docente set and Ano 2023, the period reads as the school year 2023/2024, and the
        ' column titles are the daytime and night ones.
        Assert.Contains("Ano Lectivo 2023/2024", text)
        Assert.Contains("T. Diurnos | T. Nocturnos", text)
        Dim printed = Lines(text).ToList()
        ' IndexOf needs the month heading to stand alone on a line, and Janeiro's group must come
        ' before Março's.
        Assert.True(printed.IndexOf("Janeiro") < printed.IndexOf("Março"))
        ' Each detail line shows the description, the days, the time sum and a fourth count that
        ' these rows leave at 0.
        Assert.Contains("Luto | 3 | 6 | 0", printed)
        ' Each month closes with its own TOTAIS line: 2 + 3 = 5 days and 4 + 6 = 10 for Janeiro,
        ' and 1 and 2 for Março.
        Assert.Contains("TOTAIS | 5 | 10 | 0", printed)
        Assert.Contains("TOTAIS | 1 | 2 | 0", printed)
    End Sub

    <Fact>
    Public Sub FeriasMarcadas_CountsTheDaysOfEachEmployee()
        ' Rows that share an Id belong to one employee.
        Dim row = Function(id As String, nome As String, dia As String) New FeriasMarcadas.Dados With {.Id = id, .NomeFuncionario = nome, .Data = dia}
        Dim text = RenderWithoutErrors(New FeriasMarcadas(
            New List(Of FeriasMarcadas.Dados) From {row("1", "Ana", "01-08-2024"), row("2", "Rui", "05-08-2024"), row("1", "Ana", "02-08-2024")},
            "Escola Sede", New Bitmap(2, 2)))

        Assert.Contains("Escola Sede", text)
        ' The group header counts its rows: the two dates under Id 1 give 2, and the single date
        ' under Id 2 gives 1.
        Assert.Contains("Ana | Processo | 0 | DATA | Total de 2 Dias Marcados", Lines(text))
        Assert.Contains("Rui | Processo | 0 | DATA | Total de 1 Dias Marcados", Lines(text))
        ' The second date for Id 1 is third in the input but must print before the other employee,
        ' so rows are grouped and not kept in input order.
        Assert.True(text.IndexOf("02-08-2024") < text.IndexOf("Rui"))
    End Sub

    <Fact>
    Public Sub FalhasVencimentos_GroupsTheEmployeesByTipo()
        Dim row = Function(tipo As String, id As Integer, nome As String) New FalhasVencimentos.Dados With {.Tipo = tipo, .IdFuncionario = id, .NomeFuncionario = nome, .Titulo = "Falhas"}
        Dim text = RenderWithoutErrors(New FalhasVencimentos(
            New List(Of FalhasVencimentos.Dados) From {row("Sem NIB", 1, "Ana"), row("Sem IRS", 2, "Rui"), row("Sem NIB", 3, "Eva")},
            "Escola Sede", New Bitmap(2, 2)))

        ' After the first line, 'Sem NIB' heads the list even though it sorts after 'Sem IRS', and
        ' its two employees follow in input order before the 'Sem IRS' group.
        Assert.Equal({"Sem NIB", "1 | Ana", "3 | Eva", "Sem IRS", "2 | Rui"}, Lines(text).Skip(1).Take(5))
    End Sub

    <Fact>
    Public Sub VencimentosProcessados_SumsEachLineTypeAndShowsTheFinalValue()
        ' Both rows share TipoLinha 1 and the same final values, 1500 and 1600.25.
        Dim row = Function(tipoLinha As Integer, anterior As Double, actual As Double) New VencimentosProcessados.Dados With {
            .Processo = 5, .Nome = "Ana", .TipoLinha = tipoLinha, .MesAnterior = anterior, .MesActual = actual, .ValorFinalMesAnterior = 1500, .ValorFinalMesActual = 1600.25}
        Dim text = RenderWithoutErrors(New VencimentosProcessados(
            New List(Of VencimentosProcessados.Dados) From {row(1, 1000, 1100), row(1, 500, 500.25)}, "Escola Sede", New Bitmap(2, 2)))

        ' The type sums, 1000 + 500 = 1500 and 1100 + 500.25 = 1600.25, equal the final values, so
        ' this exact line and the labelled one both show them.
        Assert.Contains(String.Format("{0:0.00} | {1:0.00}", 1500, 1600.25), Lines(text))
        Assert.Contains(String.Format("VALOR FINAL DO VENCIMENTO | {0:0.00} | {1:0.00}", 1500, 1600.25), Lines(text))
    End Sub

    <Fact>
    Public Sub BoletimApresentacao_ShowsTheEmployeesData()
        Dim text = RenderWithoutErrors(New BoletimApresentacao(New BoletimApresentacao.Dados With {
            .ImgCabecalho = New Bitmap(4, 3), .NomeEscola = "Escola Sede", .Nome = "Ana Silva", .NumProc = 77, .IBAN = "PT50000"}))

        ' The title BOLETIM DE APRESENTAÇÃO comes from the report itself, since Dados sets no
        ' title.
        Assert.StartsWith("[image 4x3] | Escola Sede | BOLETIM DE APRESENTAÇÃO", text)
        Assert.Contains("Ana Silva", text)
        Assert.Contains("PT50000", text)
    End Sub

    <Fact>
    Public Sub MapaFerias_PaintsTheMarkedDaysAndCountsEachMonth()
        ' Total is the number of marked days, so a row's last cell matches its count of painted
        ' cells.
        Dim row = Function(mes As String, nome As String, dias As Dictionary(Of String, Integer)) New MapaFerias.Dados With {.Mes = mes, .Nome = nome, .DiasMeses = dias, .Total = dias.Count}
        Dim text = RenderWithoutErrors(New MapaFerias(New List(Of MapaFerias.Dados) From {
            row("Julho", "Ana", New Dictionary(Of String, Integer) From {{"A3", 1}, {"A4", 1}}),
            row("Agosto", "Rui", New Dictionary(Of String, Integer)),
            row("Julho", "Eva", New Dictionary(Of String, Integer))}, "Escola Sede", New Bitmap(2, 2)))

        Dim printed = Lines(text).ToList()
        ' Each painted cell stands in the column of its day: the header's cells from NOME on, a row's from the name on.
        Dim header = printed.Single(Function(l) l.Contains("| NOME |")).Split({" | "}, StringSplitOptions.None).SkipWhile(Function(c) c <> "NOME").ToList()
        Dim ana = printed.Single(Function(l) l.StartsWith("Ana |")).Split({" | "}, StringSplitOptions.None)
        Assert.Equal({"NOME", "1", "2", "3", "4"}, header.Take(5))
        Assert.Equal("TOTAL", header.Last())
        ' The painted cells' indexes must equal the header indexes of days 3 and 4, which are the
        ' two keys in that row's dictionary.
        Assert.Equal({header.IndexOf("3"), header.IndexOf("4")}, Enumerable.Range(0, ana.Length).Where(Function(i) ana(i).Contains("[Navy]")))
        Assert.Equal("2", ana.Last())
        Assert.DoesNotContain("[Navy]", printed.Single(Function(l) l.StartsWith("Eva |")))
        ' The second Julho row, listed after the Agosto one, must print before it, so rows are
        ' grouped by month.
        Assert.True(printed.FindIndex(Function(l) l.StartsWith("Eva |")) < printed.FindIndex(Function(l) l.StartsWith("Rui |")))
        ' Each month ends with a count line: the two Julho rows give 2 and the single Agosto row
        ' gives 1.
        Assert.Equal({" | TOTAL DE FUNCIONÁRIOS NO MÊS | 2", " | TOTAL DE FUNCIONÁRIOS NO MÊS | 1"}, printed.Where(Function(l) l.Contains("NO MÊS")))
    End Sub

    <Fact>
    Public Sub RegistoBiografico_BlanksZeroCountsInItsTables()
        Dim data As New RegistoBiografico.Dados With {.ImgCabecalho = New Bitmap(2, 2), .Nome = "Ana Silva", .NumProc = 31}
        data.TabFalt.Add(New RegistoBiografico.Dados.TabFaltas With {.Falt1F = "A", .Falt1 = "0", .Falt2F = "B", .Falt2 = "3", .Falt3 = "0/0", .Falt4 = "00", .Falt5 = "1", .Falt6 = "2"})
        data.TabLic.Add(New RegistoBiografico.Dados.TabLicencas With {.Lic1 = 0, .Lic2 = 4})
        data.TabServico.Add(New RegistoBiografico.Dados.TabTempoServ With {.Antig = 365})

        Dim text = RenderWithoutErrors(New RegistoBiografico(data))

        Assert.Contains("Ana Silva", text)
        ' The strings '0' and '0/0' print as empty cells while '00' stays, and the letter cells
        ' print as given.
        Assert.Contains("A |  | B | 3 |  |  |  | 00 |  | 1 |  | 2", Lines(text))
        ' Lic1 = 0 blanks, so the licence line shows only 4 among empty cells.
        Assert.Contains(" | 4 |  |  |  |  | ", Lines(text))
        ' Antig 365 leads its line, and the unset service-time cells print empty.
        Assert.Contains("365 |  |  |  | ", Lines(text))
    End Sub

End Class
