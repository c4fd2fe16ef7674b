''' <summary>The rules that the reports rest on, without rendering.</summary>
Public Class RulesTests

    <Fact>
    Public Sub RelacaoDescontos_TotalsAnEmptyListAsZero()
        ' The stale totals of 5 must not survive: an empty list must total 0.
        Dim data As New RelacaoDescontos.Dados With {.TotalTributavel = 5, .TotalDesconto = 5, .LstDados = New List(Of RelacaoDescontos.Dados.Linha)}

        ' Constructing the report is enough, because it recomputes the totals on the very Dados
        ' instance the test still holds.
        Dim report As New RelacaoDescontos(data)

        Assert.Equal(0.0, data.TotalTributavel)
        Assert.Equal(0.0, data.TotalDesconto)
    End Sub

    <Fact>
    Public Sub MapaOrdenadosSalariosDuo_RecomputesEachTotalFromTheLines()
        ' The preset 99s must be replaced by sums over the lines: 1000.5 + 900 = 1900.5 and 10 + 5
        ' = 15, while TotalIrs sums to 0 because no line sets Irs.
        Dim data As New MapaOrdenadosSalariosDuo.Dados With {.TotalVencBase = 99, .TotalDuod = 99}
        data.LstDados.Add(New MapaOrdenadosSalariosDuo.Dados.Linha With {.VencBase = 1000.5, .Duod = 10, .TotalLiquido = 700})
        data.LstDados.Add(New MapaOrdenadosSalariosDuo.Dados.Linha With {.VencBase = 900, .Duod = 5, .TotalLiquido = 650})

        Dim report As New MapaOrdenadosSalariosDuo(data)

        Assert.Equal(1900.5, data.TotalVencBase)
        Assert.Equal(15.0, data.TotalDuod)
        Assert.Equal(1350.0, data.TotalTotalLiquido)
        Assert.Equal(0.0, data.TotalIrs)
    End Sub

    <Fact>
    Public Sub RegistoBiografico_GetValueBlanksOnlyZeros()
        ' Only a numeric zero or the exact strings '0' and '0/0' are blanked. -0.0 equals zero and
        ' blanks, NaN equals nothing and prints its own text, and '00' and '0/1' pass through
        ' unchanged.
        Assert.Equal("", RegistoBiografico.GetValue(0))
        Assert.Equal("7", RegistoBiografico.GetValue(7))
        Assert.Equal("", RegistoBiografico.GetValue(-0.0))
        Assert.Equal(Double.NaN.ToString(), RegistoBiografico.GetValue(Double.NaN))
        Assert.Equal("", RegistoBiografico.GetValue("0"))
        Assert.Equal("", RegistoBiografico.GetValue("0/0"))
        Assert.Equal("00", RegistoBiografico.GetValue("00"))
        Assert.Equal("0/1", RegistoBiografico.GetValue("0/1"))
    End Sub

    <Fact>
    Public Sub FaltasIndividualAcumulado_NamesTheYearAndColumnsByDocente()
        Dim docente As New FaltasIndividualAcumulado.Dados With {.Docente = True, .Ano = 2023}
        Dim naoDocente As New FaltasIndividualAcumulado.Dados With {.Docente = False, .Ano = 2023}

        ' Docente picks the period wording and column titles: a school year Ano/Ano+1, so 2023
        ' gives 2023/2024, or else the calendar year alone, with half-days and hours as the
        ' columns.
        Assert.Equal({"Ano Lectivo 2023/2024", "T. Diurnos", "T. Nocturnos", "(Docente)"}, {docente.Periodo, docente.Titulo1, docente.Titulo2, docente.Doc})
        Assert.Equal({"Ano Civil 2023", "1/2 Dias", "Horas", "(Não Docente)"}, {naoDocente.Periodo, naoDocente.Titulo1, naoDocente.Titulo2, naoDocente.Doc})
    End Sub

    <Fact>
    Public Sub MapaFerias_CountsTheRowsOfEachMonth()
        Dim row = Function(mes As String) New MapaFerias.Dados With {.Mes = mes, .DiasMeses = New Dictionary(Of String, Integer)}
        ' Construction fills the Shared per-month tally that GetTotalFuncionariosMes reads later
        ' without an instance, and that shared state is why Rendering turns off parallel tests.
        Dim report As New MapaFerias(New List(Of MapaFerias.Dados) From {row("Julho"), row("Agosto"), row("Julho")}, "Escola", New Drawing.Bitmap(1, 1))

        Assert.Equal(2, MapaFerias.GetTotalFuncionariosMes("Julho"))
        ' A blank month, Nothing, or a month absent from the list each count as 0 rather than
        ' failing.
        Assert.Equal(0, MapaFerias.GetTotalFuncionariosMes(" "))
        Assert.Equal(0, MapaFerias.GetTotalFuncionariosMes(Nothing))
        Assert.Equal(0, MapaFerias.GetTotalFuncionariosMes("Setembro"))
    End Sub

End Class
