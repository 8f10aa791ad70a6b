Imports Relatorios.Contabilidade
Imports Xunit

''' <summary>
''' Tests for reports C055 to C078. Most build a formula object, render the report to text and
''' compare the lines of named cells. Others check formula totals or report setup without rendering.
''' </summary>
Public Class C055aC078Tests


    ''' <summary>
    ''' Builds a C060a row whose derived fields are offsets of one value, so a test can predict each
    ''' column: a value of 10.5 gives CompTransitar 11.5. AnoInicial 2015 is the source of the year
    ''' headings 2016 and 2019. Every row carries the same SomaDespPorPagarPeriodoAnt of 99.5.
    ''' </summary>
    Private Shared Function LinhaC060a(classif As String, numPag As Double, valor As Double) As C060a.Formula
        Return New C060a.Formula With {.ClassifDetalhada = classif, .NumPag = numPag, .AnoInicial = 2015,
            .DespPorPagarPeriodoAnt = valor, .CompTransitar = valor + 1, .SomaDespPorPagarPeriodoAnt = 99.5}
    End Function

    ''' <summary>
    ''' C060b counterpart with no AnoInicial. ObrigPorPagar is valor + 2, so 10.5 yields
    ''' CompTransitar 11.50 and ObrigPorPagar 12.50 in the rendered cells.
    ''' </summary>
    Private Shared Function LinhaC060b(classif As String, numPag As Double, valor As Double) As C060b.Formula
        Return New C060b.Formula With {.ClassifDetalhada = classif, .NumPag = numPag,
            .DespPorPagarPeriodoAnt = valor, .CompTransitar = valor + 1, .ObrigPorPagar = valor + 2, .SomaDespPorPagarPeriodoAnt = 99.5}
    End Function

    ' ---- one test a job ----

    <Fact>
    Sub C055_MostraEscolaCabimentoEValores()
        ' SetEscola has to run before rendering, because the header assertion below expects the
        ' school name "Escola de Teste" that the tests set up through it.
        SetEscola()
        Dim rpt As New C055.Relatorio
        rpt.SetToReport(New C055.Formula With {.DesignacaoEntidade = "Agrupamento X", .NumCabimento = "CB-7",
            .DotacaoInicial = 1000, .SaldoResidual = 730.25, .Localidade = "Vila", .DiaCabimento = "3", .MesCabimento = "março", .AnoCabimento = "2026"})
        Dim text = Render.Text(rpt)

        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"Agrupamento X"}, Lines(text, "TextBox39"))
        Assert.Equal({"CB-7"}, Lines(text, "TextBox42"))
        ' Numeric cells go through Dot before the comparison, so the expected values are written
        ' with a dot and two decimals.
        Assert.Equal({"730.25"}, Lines(text, "TextBox38").Select(AddressOf Dot))
        ' "02.01" is not among the formula values set above, so this checks a value the report
        ' shows on its own.
        Assert.Equal({"02.01"}, Lines(text, "TextBox46"))
        ' The date line joins Localidade, DiaCabimento, MesCabimento and AnoCabimento as "Vila, 3
        ' de março de 2026".
        Assert.Equal({"Vila, 3 de março de 2026"}, Lines(text, "TextBox49"))
        ' The render tests treat any "#ERROR" in the output as a cell expression that failed to
        ' evaluate.
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub C059_ConstrutorRotulaAnosELinhas()
        SetEscola()
        ' AnoInicial 2020 drives the year headings: txtAno1 shows 2021 and txtAno4 shows 2024, one
        ' and four years after it.
        Dim f As New C059.Formula With {.AnoInicial = 2020, .TotalPrevisoesCorrigidas = 30}
        f.Dados_.Add(New C059.Formula.Dados With {.ClassifDetalhada = "04 Taxas", .PrevisoesCorrigidas = 10})
        f.Dados_.Add(New C059.Formula.Dados With {.ClassifDetalhada = "07 Vendas", .PrevisoesCorrigidas = 20})
        Dim text = Render.Text(New C059.Relatorio(f))

        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"2021"}, Lines(text, "txtAno1"))
        Assert.Equal({"2024"}, Lines(text, "txtAno4"))
        Assert.Equal({"04 Taxas", "07 Vendas"}, Lines(text, "TextBox88"))
        ' Only Contains is checked, so the total cell may show 30 with extra formatting around it.
        Assert.Contains("30", Lines(text, "TextBox113")(0))
        Assert.Equal({"Unidade monetária: Euro"}, Lines(text, "TextBox42"))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub C060a_ConstrutorDaTotalPagEAnos()
        SetEscola()
        ' NumPag values are 1 and 3. The constructor writes the larger one, 3, into TotalPag on
        ' every row, as the assertion below expects.
        Dim dados As New List(Of C060a.Formula) From {LinhaC060a("01 Pessoal", 1, 10.5), LinhaC060a("02 Bens", 3, 20.25)}
        Dim text = Render.Text(New C060a(dados))

        Assert.All(dados, Sub(x) Assert.Equal(3.0, x.TotalPag))
        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        ' Distinct is used because the heading can appear on several rendered lines. All of them
        ' must read 2016 (AnoInicial 2015 plus one), and txtObAno4 must read 2019 (plus four).
        Assert.Equal({"2016"}, Lines(text, "txtAno1").Distinct())
        Assert.Equal({"2019"}, Lines(text, "txtObAno4").Distinct())
        Assert.Equal({"01 Pessoal", "02 Bens"}, Lines(text, "TextBox196"))
        Assert.Equal({"10.50", "20.25"}, Lines(text, "TextBox197").Select(AddressOf Dot))
        Assert.Equal({"Unidade monetária: Euro"}, Lines(text, "TextBox42"))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub C060b_LinhasETotaisNoRodape()
        SetEscola()
        Dim dados As New List(Of C060b.Formula) From {LinhaC060b("01 Pessoal", 1, 10.5), LinhaC060b("02 Bens", 2, 20.25)}
        Dim text = Render.Text(New C060b(dados))

        ' NumPag values 1 and 2 give TotalPag 2.0 on both rows.
        Assert.All(dados, Sub(x) Assert.Equal(2.0, x.TotalPag))
        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"01 Pessoal", "02 Bens"}, Lines(text, "TextBox196"))
        Assert.Equal({"11.50", "21.25"}, Lines(text, "TextBox15").Select(AddressOf Dot))
        Assert.Equal({"12.50", "22.25"}, Lines(text, "TextBox20").Select(AddressOf Dot))
        ' The footer total appears once, not once per row, even though each row carries 99.5.
        Assert.Equal({"99.50"}, Lines(text, "TextBox166").Select(AddressOf Dot))
        Assert.Equal({"Unidade monetária: Euro"}, Lines(text, "TextBox42"))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub C060b_NaoMostrarValoresEscondeTambemCompTransitarEObrigPorPagar()
        ' Checked without rendering. Each of the three value cells must hold exactly one
        ' conditional formatting rule with one filter on Fields.NaoMostrarValores. So the flag
        ' hides CompTransitar and ObrigPorPagar together with the first value column.
        Dim rpt As New C060b(New List(Of C060b.Formula))
        For Each cell In {rpt.TextBox197, rpt.TextBox15, rpt.TextBox20}
            Assert.Equal("= Fields.NaoMostrarValores", cell.ConditionalFormatting.Single().Filters.Single().Expression)
        Next
    End Sub

    <Fact>
    Sub C075_MostraContratosPorProcedimento()
        SetEscola()
        Dim rpt As New C075
        Dim f As New C075.Formula With {.Responsavel = "Ana"}
        ' PrecoContratual14 is set only on the first row. Only the contract counts, 2 and 3, are
        ' compared, in TextBox4.
        f.Linha.Add(New C075.Formula.Linhas With {.TipoContrato = "Empreitadas", .NumContratos1 = 2, .PrecoContratual14 = 500.5})
        f.Linha.Add(New C075.Formula.Linhas With {.TipoContrato = "Bens", .NumContratos1 = 3})
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)

        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"Empreitadas", "Bens"}, Lines(text, "txtRubrica"))
        Assert.Equal({"2", "3"}, Lines(text, "TextBox4"))
        ' Responsavel is set once on the formula and appears once, in the signature cell
        ' TextBox545.
        Assert.Equal({"Ana"}, Lines(text, "TextBox545"))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub C075a_MostraContratosDoAcordoQuadro()
        SetEscola()
        Dim rpt As New C075a
        Dim f As New C075a.Formula
        f.Linha.Add(New C075a.Formula.Linhas With {.TipoContrato = "Empreitadas", .NumContratos3 = 4})
        f.Linha.Add(New C075a.Formula.Linhas With {.TipoContrato = "Serviços", .NumContratos3 = 5})
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)

        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"Empreitadas", "Serviços"}, Lines(text, "txtRubrica"))
        Assert.Equal({"4", "5"}, Lines(text, "TextBox51"))
        ' TextBox331 shows the report's own code.
        Assert.Equal({"C075a"}, Lines(text, "TextBox331"))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub C076b_MostraUmaLinhaPorContrato()
        SetEscola()
        Dim rpt As New C076b
        Dim f As New C076b.Formula With {.Responsavel = "Ana"}
        ' PagamentosAcumuladosOutrosTrabalhos is a string and appears exactly as given, "7,00".
        ' The numeric ContratoValorDoContrato is formatted with two decimals, so 200.5 becomes
        ' 200.50.
        f.Linha.Add(New C076b.Formula.Linhas With {.Entidade = "Construções Silva", .ContratoValorDoContrato = 200.5, .PagamentosAcumuladosOutrosTrabalhos = "7,00", .Tipo = "Empreitada"})
        f.Linha.Add(New C076b.Formula.Linhas With {.Entidade = "Papelaria", .ContratoValorDoContrato = 80, .PagamentosAcumuladosOutrosTrabalhos = "8,00", .Tipo = "Aquisição"})
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)

        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"Email: e@escola.pt"}, Lines(text, "txtEmailEscola"))
        Assert.Equal({"Contratação administrativa – situação dos contratos"}, Lines(text, "TextBox349"))
        Assert.Equal({"Construções Silva", "Papelaria"}, Lines(text, "TextBox22"))
        Assert.Equal({"200.50", "80.00"}, Lines(text, "TextBox39").Select(AddressOf Dot))
        Assert.Equal({"7,00", "8,00"}, Lines(text, "TextBox98"))
        Assert.Equal({"Empreitada", "Aquisição"}, Lines(text, "TextBox16"))
        Assert.Equal({"Ana"}, Lines(text, "TextBox545"))
        Assert.Equal({"C076b"}, Lines(text, "TextBox331"))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub C067eC068_CorrigidasSomaReforcosECreditosMenosAnulacoes()
        ' Corrigidas is iniciais + reforços + créditos especiais − anulações: 1000 + 200 + 100 −
        ' 50 = 1250. C068 follows the same rule: 1000 + 200 + 30 − 50 = 1180.
        Dim r67 As New C067.Formula.Dados With {.iniciais = 1000, .AltOrcam_Reforcos = 200, .AltOrcam_Anulacoes = 50, .AltOrcam_CreditosEspeciais = 100}
        Assert.Equal(1250.0, r67.Corrigidas)
        ' Corrigidas is read again after a field changes and must give 1000 + 200 + 100 − 300 =
        ' 1000. So it is worked out on each read, not stored when the object is built.
        r67.AltOrcam_Anulacoes = 300
        Assert.Equal(1000.0, r67.Corrigidas)

        Dim r68 As New C068.Formula.Dados With {.iniciais = 1000, .AltOrcam_Reforcos = 200, .AltOrcam_Anulacoes = 50, .AltOrcam_CreditosEspeciais = 30}
        Assert.Equal(1180.0, r68.Corrigidas)
    End Sub

    <Fact>
    Sub C077_TotaisSomamAsLinhasSemDeriva()
        Dim f As New C077.Formula
        ' With no rows the total is 0.
        Assert.Equal(0.0, f.TotalDespesasPagas)
        ' Adding 0.1 ten times in Double gives slightly less than 1. The exact 1.0 and 0.5
        ' expected below therefore need totals that do not carry that accumulated drift.
        For i = 1 To 10
            f.ListaDados.Add(New C077.Formula.Dados With {.DespesasOrcamentadas = 0.1, .DespesasPagas = 2, .DevolucaoSubsidiosExercicio = 0.05})
        Next
        Assert.Equal(1.0, f.TotalDespesasOrcamentadas)
        Assert.Equal(20.0, f.TotalDespesasPagas)
        Assert.Equal(0.5, f.TotalDevolucaoSubsidiosExercicio)
    End Sub

    <Fact>
    Sub C078_TotaisSoDasLinhasMarcadasENumericas()
        Dim f As New C078.Formula
        ' Only rows with SomarNosTotais True and numeric text count. Prevista is 1000 + 2000 =
        ' 3000: the unflagged row and the empty string are left out. Recebida is only 800, because
        ' "n/d" and Nothing are skipped.
        f.ListaDados.Add(New C078.Formula.Dados With {.ReceitaPrevista = "1000", .ReceitaRecebida = "800", .SomarNosTotais = True})
        f.ListaDados.Add(New C078.Formula.Dados With {.ReceitaPrevista = "1000", .ReceitaRecebida = "800", .SomarNosTotais = False})
        f.ListaDados.Add(New C078.Formula.Dados With {.ReceitaPrevista = "2000", .ReceitaRecebida = "n/d", .SomarNosTotais = True})
        f.ListaDados.Add(New C078.Formula.Dados With {.ReceitaPrevista = "", .ReceitaRecebida = Nothing, .SomarNosTotais = True})

        Assert.Equal(3000.0, f.TotalReceitaPrevista)
        Assert.Equal(800.0, f.TotalReceitaRecebida)
        ' For this data the test pins TotalReceitaPrevistaNaoRecebida at 0.
        Assert.Equal(0.0, f.TotalReceitaPrevistaNaoRecebida)
    End Sub

    <Fact>
    Sub C059Formula_TotaisFicamComoODadorOsDa()
        ' The totals keep whatever the caller assigns. Adding a row with 1 leaves 750.5 unchanged,
        ' so C059 totals are not summed from Dados_.
        Dim f As New C059.Formula With {.TotalPrevisoesCorrigidas = 750.5, .TotalLiqPerioFuturos_seguintes = 20}
        f.Dados_.Add(New C059.Formula.Dados With {.PrevisoesCorrigidas = 1})
        Assert.Equal(750.5, f.TotalPrevisoesCorrigidas)
        Assert.Equal(20.0, f.TotalLiqPerioFuturos_seguintes)
        ' UnidadeMonetaria reads "Euro" without being set.
        Assert.Equal("Euro", f.UnidadeMonetaria)
    End Sub

    ' ---- rules and branches the jobs rest on ----

    <Fact>
    Sub C060a_ListaVaziaNaoFalhaEMantemAnosDoDesenho()
        SetEscola()
        ' An empty list must not throw. The year headings then keep their layout values instead of
        ' the 2016 derived from data.
        Dim rpt As New C060a(New List(Of C060a.Formula))
        Dim text = Render.Text(rpt)
        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.DoesNotContain("2016", Lines(text, "txtAno1"))
    End Sub

    <Fact>
    Sub C060a_AnosVemDaPrimeiraLinha()
        SetEscola()
        Dim primeira = LinhaC060a("a", 1, 1)
        Dim segunda = LinhaC060a("b", 1, 1)
        ' Only the first row's AnoInicial drives the year headings. The second row's 2030 has no
        ' effect, so txtAno1 still shows 2016.
        segunda.AnoInicial = 2030
        Dim text = Render.Text(New C060a(New List(Of C060a.Formula) From {primeira, segunda}))
        Assert.Equal({"2016"}, Lines(text, "txtAno1").Distinct())
    End Sub

    <Fact>
    Sub C060b_SemLinhasNaoMostraTotais()
        SetEscola()
        ' With no rows, neither the footer total TextBox166 nor the detail cell TextBox196
        ' renders.
        Dim text = Render.Text(New C060b(New List(Of C060b.Formula)))
        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Empty(Lines(text, "TextBox166"))
        Assert.Empty(Lines(text, "TextBox196"))
    End Sub

    <Fact>
    Sub C060b_TotalPagEOMaiorNumPagMesmoForaDeOrdem()
        ' NumPag values are 4, 2 and 3, out of order. TotalPag becomes the largest, 4, not the
        ' last one. The constructor also overwrites the 99 preset on the first row.
        Dim dados As New List(Of C060b.Formula) From {LinhaC060b("a", 4, 1), LinhaC060b("b", 2, 1), LinhaC060b("c", 3, 1)}
        dados(0).TotalPag = 99
        Dim rpt As New C060b(dados)
        Assert.All(dados, Sub(x) Assert.Equal(4.0, x.TotalPag))
    End Sub

End Class
