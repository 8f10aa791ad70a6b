Imports Relatorios.Contabilidade
Imports Xunit

''' <summary>
''' Render tests fill a formula, call SetEscola and compare text in named boxes; the later tests
''' read the formula totals directly without rendering.
''' </summary>
Public Class POCE15aPOCE47Tests


    ' ---- Reports: one job each ----

    <Fact>
    Sub POCE19_MostraEscolaLinhasETotais()
        SetEscola()
        Dim f As New POCE19.Formula With {.Ano = "2025", .Responsavel = "Ana", .Localidade = "Lisboa"}
        f.ListaDados.Add(New POCE19.Formula.Dados With {.CodigoDasContas = "2421", .SaldoInicial = 100.5, .Janeiro = 10, .MostrarValores = True})
        f.ListaDados.Add(New POCE19.Formula.Dados With {.CodigoDasContas = "2422", .SaldoInicial = 200, .Janeiro = 1, .MostrarValores = True})
        Dim rpt As New POCE19.Relatorio
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"2421", "2422"}, Lines(text, "TextBox2"))
        ' TextBox40 totals the opening balances, 100.5 + 200 = 300.5, and TextBox41 the January
        ' column, 10 + 1 = 11; both are passed through Dot before being compared with
        ' dot-separated text.
        Assert.Equal({"300.50"}, Lines(text, "TextBox40").Select(AddressOf Dot))
        Assert.Equal({"11.00"}, Lines(text, "TextBox41").Select(AddressOf Dot))
        ' The place line is built from Localidade, with "Em " in front.
        Assert.Equal({"Em Lisboa"}, Lines(text, "TextBox547"))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub POCE22_MostraEscolaLinhasETotais()
        SetEscola()
        Dim f As New POCE22.Formula
        f.Listadados.Add(New POCE22.Formula.Dados With {.CodigoContas = "31", .Mercadorias = 100.5, .MateriasPrimas_Subsidiarias_Consumo = 20})
        f.Listadados.Add(New POCE22.Formula.Dados With {.CodigoContas = "312", .Mercadorias = 50.25, .MateriasPrimas_Subsidiarias_Consumo = 30.5})
        Dim rpt As New POCE22.Relatorio
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"31", "312"}, Lines(text, "TextBox2"))
        ' Contains allows extra text around the numbers: goods are 100.5 + 50.25 = 150.75, and raw
        ' materials are 20 + 30.5 = 50.5.
        Assert.Contains("150.75", Lines(text, "TextBox11")(0))
        Assert.Contains("50.5", Lines(text, "TextBox12")(0))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub POCE23_MostraTotaisPorCategoria()
        SetEscola()
        Dim f As New POCE23.Formula With {.ExistenciasFinais_ProdutosAcabadosIntermedios = 1200, .ExistenciasIniciais_ProdutosAcabadosIntermedios = 500,
            .RegularizacaoExistencias_ProdutosAcabadosIntermedios = -300}
        Dim rpt As New POCE23.Relatorio
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        ' The expected 1400 equals 1200 + 500 + (-300), the three category values added with the
        ' regularisation's sign kept.
        Assert.Contains("1400", Lines(text, "TextBox2")(0))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub POCE34_MostraCabecalhoSubtotaisETotal()
        SetEscola()
        Dim f As New POCE34.Formula With {.DividaTitulada_Interna_MedioLongoPrazo_Divida_1Janeiro = 1, .DividaTitulada_Externa_MedioLongoPrazo_Divida_1Janeiro = 2,
            .DividaNTitulada_Interna_MedioLongoPrazo_Divida_1Janeiro = 40, .DividaNTitulada_Externa_MedioLongoPrazo_Divida_1Janeiro = 300}
        Dim rpt As New POCE34.Relatorio
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"8.3.6 - Endividamento"}, Lines(text, "TextBox349"))
        Assert.Equal({"Designação"}, Lines(text, "TextBox7"))
        ' The titled subtotal is 1 + 2 = 3, the non-titled one 40 + 300 = 340, and the total 343;
        ' each is matched as the last value before a closing bracket in the rendered text.
        Assert.Contains(",3)", Lines(text, "TextBox323")(0))     ' subtotal dívida titulada
        Assert.Contains(",340)", Lines(text, "TextBox158")(0))   ' subtotal dívida não titulada
        Assert.Contains(",343)", Lines(text, "TextBox173")(0))   ' total
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub POCE34_LinhaNaoTituladaInternaMostraOsValoresQueOSubtotalSoma()
        ' The titled and non-titled internal lines get different values, 7 and 8 against 70 and
        ' 80, so a box bound to the wrong line would fail.
        Dim f As New POCE34.Formula With {.DividaTitulada_Interna_MedioLongoPrazo_Divida_1Janeiro = 7, .DividaTitulada_Interna_MedioLongoPrazo_Aumentos_Constituicao = 8,
            .DividaNTitulada_Interna_MedioLongoPrazo_Divida_1Janeiro = 70, .DividaNTitulada_Interna_MedioLongoPrazo_Aumentos_Constituicao = 80}
        Dim rpt As New POCE34.Relatorio
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        Assert.Contains(",70)", Lines(text, "TextBox98")(0))
        Assert.Contains(",80)", Lines(text, "TextBox99")(0))
        ' The non-titled subtotal for the 1 January column is 70 + 0, since no external non-titled
        ' value is set.
        Assert.Contains(",70)", Lines(text, "TextBox158")(0))
    End Sub

    <Fact>
    Sub POCE35_MostraListasETotaisPorCategoria()
        SetEscola()
        Dim f As New POCE35.Formula With {.Ano = "2025"}
        f.BensDominioPublico.Add(New POCE35.Formula.Dados With {.Rubrica = "Estradas", .SaldoInicial = 100})
        f.BensDominioPublico.Add(New POCE35.Formula.Dados With {.Rubrica = "Pontes", .SaldoInicial = 50})
        f.InvestimentosFinanceiros.Add(New POCE35.Formula.Dados With {.Rubrica = "Acções", .SaldoFinal = 10})
        f.InvestimentosFinanceiros_OutrasAplicacoesfinanceiras.Add(New POCE35.Formula.Dados With {.Rubrica = "Depósitos", .SaldoFinal = 5})
        Dim rpt As New POCE35.Relatorio
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"Estradas", "Pontes"}, Lines(text, "TextBox12"))
        ' TextBox7 sums the public-domain opening balances, 100 + 50 = 150; TextBox43 shows 10 + 5
        ' = 15, taking the closing balances from both investment lists.
        Assert.Equal({"150.00"}, Lines(text, "TextBox7").Select(AddressOf Dot))
        Assert.Equal({"15.00"}, Lines(text, "TextBox43").Select(AddressOf Dot))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    ''' <summary>
    ''' Shared input: mes picks which of the four tables is filled; the month names are distinct
    ''' text so each header can be matched; one correction sits in January of general revenue, the
    ''' other in December of own revenue.
    ''' </summary>
    Private Shared Function POCE37Dados(mes As Integer) As POCE37.Formula
        Dim f As New POCE37.Formula With {.Ano = "2025", .NumeroMesImpressao = mes, .NomeMesAnterior = "Anterior", .NomeMesAtual = "Atual",
            .NomeMesSeguinte = "Seguinte", .NomeMesDepoisDoSeguinte = "Depois",
            .CorrecoesReceitasGerais = New POCE37.Formula.Meses_CorrecoesReceitas With {.Janeiro = 1},
            .CorrecoesReceitasProprias = New POCE37.Formula.Meses_CorrecoesReceitas With {.Dezembro = 12}}
        f.ListaDados.Add(New POCE37.Formula.Dados With {.Atividade = "Ensino", .MesAnterior_valor = 1, .MesAtual_valor = 2, .MesSeguinte_valor = 3, .MesDepoisDoSeguinte_valor = 4, .TotalAcumulado = 10})
        f.ListaDados.Add(New POCE37.Formula.Dados With {.Atividade = "ASE", .MesAtual_valor = 5, .TotalAcumulado = 5})
        Return f
    End Function

    <Fact>
    Sub POCE37_MostraEscolaQuatroMesesECorreccoes()
        SetEscola()
        Dim rpt As New POCE37.Relatorio
        ' Month 6 fills table 1, whose year box holds "Descrição" and whose first month is the
        ' previous one; TextBox44 and TextBox60 show the two corrections, 1 and 12, and table 2's
        ' activity box stays empty.
        rpt.SetToReport(POCE37Dados(6))
        Dim text = Render.Text(rpt)
        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"Descrição"}, Lines(text, "txt_Ano_Tabela1"))
        Assert.Equal({"Anterior"}, Lines(text, "txt_Mes1_Tabela1"))
        Assert.Equal({"Ensino", "ASE"}, Lines(text, "TextBox2"))
        Assert.Equal({"1.00"}, Lines(text, "TextBox44").Select(AddressOf Dot))
        Assert.Equal({"12.00"}, Lines(text, "TextBox60").Select(AddressOf Dot))
        Assert.Empty(Lines(text, "TextBox4"))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    ''' <summary>
    ''' January fills table 2, starting at the current month; December and November fill tables 3
    ''' and 4, starting at the previous month; table 1's year box stays empty in each case.
    ''' </summary>
    <Theory>
    <InlineData(1, "txt_Ano_Tabela2", "TextBox4", "Atual")>
    <InlineData(12, "txt_Ano_Tabela3", "TextBox6", "Anterior")>
    <InlineData(11, "txt_Ano_Tabela4", "TextBox63", "Anterior")>
    Sub POCE37_MesImpressaoEscolheOQuadro(mes As Integer, ano As String, atividade As String, primeiroMes As String)
        Dim rpt As New POCE37.Relatorio
        rpt.SetToReport(POCE37Dados(mes))
        Dim text = Render.Text(rpt)
        Assert.Equal({"2025"}, Lines(text, ano))
        ' The month header box name is derived from the year box name, so "txt_Ano_Tabela2"
        ' becomes "txt_Mes1_Tabela2".
        Assert.Equal({primeiroMes}, Lines(text, ano.Replace("Ano", "Mes1")))
        ' Each table has its own activity box, and both activities appear in list order in the one
        ' chosen.
        Assert.Equal({"Ensino", "ASE"}, Lines(text, atividade))
        Assert.Empty(Lines(text, "txt_Ano_Tabela1"))
    End Sub

    <Fact>
    Sub POCE45_MostraEscolaEContas()
        SetEscola()
        Dim f As New POCE45.Formula
        ' The bold flag does not change the order: both descriptions come out in list order.
        f.ListaDados.Add(New POCE45.Formula.Dados With {.Descricao = "Disponibilidades", .Negrito = True})
        f.ListaDados.Add(New POCE45.Formula.Dados With {.Descricao = "Caixa"})
        Dim rpt As New POCE45.Relatorio
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"Disponibilidades", "Caixa"}, Lines(text, "TextBox3"))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub POCE46_MostraEscolaListasESomas()
        SetEscola()
        Dim f As New POCE46.Formula
        f.ListaDados_451a446.Add(New POCE46.Formula.DadosExercicios With {.CodigoContas = "451", .Exercicios_N1_AL = 10})
        f.ListaDados_451a446.Add(New POCE46.Formula.DadosExercicios With {.CodigoContas = "446", .Exercicios_N1_AL = 5})
        f.ListaDados_51a56.Add(New POCE46.Formula.DadosExercicios2 With {.CodigoContas = "51", .Exercicios_N1 = 7})
        Dim rpt As New POCE46.Relatorio
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"451", "446"}, Lines(text, "TextBox24"))
        ' The 451 to 446 list sums to 10 + 5 = 15, shown in TextBox23 and again in TextBox173; the
        ' 51 to 56 list gives 7.
        Assert.Contains(",15)", Lines(text, "TextBox23")(0))
        Assert.Contains(",15)", Lines(text, "TextBox173")(0))
        Assert.Contains(",7)", Lines(text, "TextBox546")(0))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    ' ---- Formula classes: their totals ----

    <Theory>
    <InlineData(0, "Quadro A22", "")>
    <InlineData(1, "Quadro A23", "Nota explicativa. - Este quadro inclui todos os custos acumulados")>
    <InlineData(2, "Quadro A25", "Nota explicativa. - Este quadro inclui todos os custos até")>
    Sub POCE15_TituloQuadroENotaPorTipo(tipo As Integer, quadro As String, nota As String)
        ' The integer is cast to POCE15.TipoRelatorio, so 0, 1 and 2 select A22, A23 and A25;
        ' A22's note is checked only against the empty prefix.
        Dim f As New POCE15.Formula With {.TipoRelatorioAimplementar = CType(tipo, POCE15.TipoRelatorio)}
        Assert.Equal(quadro, f.Quadro)
        Assert.StartsWith(nota, f.NotaExplicativa)
        Assert.NotNull(f.Titulo)
    End Sub

    <Fact>
    Sub POCE15_SetTotaisGuardaAlunosECustoNaOrdemDosArgumentos()
        Dim f As New POCE15.Formula
        ' The arguments are positional: the sixth becomes the total, the seventh the cost per
        ' pupil, and the eighth the number of pupils.
        f.SetTotais(1, 2, 3, 4, 5, 15, 7.5, 2)
        Assert.Equal(15.0, f.TotalTotal)
        Assert.Equal(7.5, f.TotalCustoPorAluno)
        Assert.Equal(2.0, f.TotalNumeroAlunos)
        Assert.False(f.DataUnicaEscolhida)
        ' Setting only the year of the single date is enough to mark it as chosen.
        f.DataUnica_Ano = "2025"
        Assert.True(f.DataUnicaEscolhida)
    End Sub

    <Fact>
    Sub POCE16_Campo1NomeTabelaDaONomeSoAPrimeiraAtividade()
        Dim f As New POCE16.Formula With {.TipoRelatorioAimplementar = POCE16.Formula.TipoRelatorio.QuadroA73_ProducaoPropriaEntidade_CustosTotaisProducaoAcabada}
        f.ListaAtividades.Add(New POCE16.Formula.Atividades With {.Nome = "Bar"})
        f.ListaAtividades.Add(New POCE16.Formula.Atividades With {.Nome = "Cantina"})
        ' Campo1_Nome_Tabela writes the heading into the first activity only, so the second keeps
        ' Nothing; calling it again after changing the type overwrites that first heading.
        f.Campo1_Nome_Tabela()
        Assert.Equal("Bens ou produtos", f.ListaAtividades(0).NomeColuna1_tabela)
        Assert.Null(f.ListaAtividades(1).NomeColuna1_tabela)
        Assert.Equal("Quadro A73", f.Quadro)
        f.TipoRelatorioAimplementar = POCE16.Formula.TipoRelatorio.QuadroA42_AtividadesApoioUtentes
        f.Campo1_Nome_Tabela()
        ' A42 gives "Actividade", spelt differently from the "Atividade" that POCE14 shows.
        Assert.Equal("Actividade", f.ListaAtividades(0).NomeColuna1_tabela)
        Assert.Equal("", f.NotaExplicativa)
        ' Here the seventh argument is the cost per imputation unit, 2.5, and the eighth the
        ' number of units, 6.
        f.SetTotais(1, 2, 3, 4, 5, 15, 2.5, 6)
        Assert.Equal(6.0, f.Total_NumeroUnidadesImputacao)
        Assert.Equal(2.5, f.Total_CustoPorUnidadeImputacao)
    End Sub

    <Fact>
    Sub POCE18_TotalDaLinhaSomaAsCincoColunas()
        Dim l As New POCE18.Formula.Funcao_Atividade With {.FA_PessDoc = 100, .FA_PessNDoc = 20, .FA_Funcionamento = 5, .FA_PessAmortProv = 2.5, .FA_Outros = 1}
        ' The line total adds all five columns: 100 + 20 + 5 + 2.5 + 1 = 128.5.
        Assert.Equal(128.5, l.FA_Total)
        Dim f As New POCE18.Formula
        ' The fourth argument lands in the amortisation and provisions total, and the sixth in the
        ' overall total.
        f.SetTotais(1, 2, 3, 4, 5, 15)
        Assert.Equal(15.0, f.Total_Total)
        Assert.Equal(4.0, f.Total_AmorProv)
    End Sub

    <Fact>
    Sub POCE19e20_TotaisMensaisSomamAsLinhas()
        Dim f19 As New POCE19.Formula
        ' MostrarValores stays at its default here, and the totals still include both lines: 100.5
        ' + 200, 3 + 4 and 1 + 2.
        f19.ListaDados.Add(New POCE19.Formula.Dados With {.SaldoInicial = 100.5, .Marco = 3, .SaldoFinal_Valor = 1})
        f19.ListaDados.Add(New POCE19.Formula.Dados With {.SaldoInicial = 200, .Marco = 4, .SaldoFinal_Valor = 2})
        Assert.Equal(300.5, f19.TotalSaldoInicial)
        Assert.Equal(7.0, f19.TotalSaldoMarco)
        Assert.Equal(3.0, f19.TotalSaldoFinalValor)
        Dim f20 As New POCE20.Formula
        f20.ListaDados.Add(New POCE20.Formula.Dados With {.Dezembro = 12, .Total = 12})
        ' A line with MostrarValores False still counts: 12 + 1 = 13 and 12 + 2 = 14.
        f20.ListaDados.Add(New POCE20.Formula.Dados With {.Dezembro = 1, .Total = 2, .MostrarValores = False})
        Assert.Equal(13.0, f20.TotalSaldoDezembro)
        Assert.Equal(14.0, f20.TotalSaldoTotal)
    End Sub

    <Fact>
    Sub POCE21_TotaisSomamAsLinhas()
        Dim f As New POCE21.Formula
        f.Listadados.Add(New POCE21.Formula.Dados With {.PessoalDocenteMes = 10, .PessoalNdocenteAcumulado = 50, .TotalLinha = 150})
        ' Hiding a line's values does not remove it from the totals: 10 + 1, 50 + 4 and 150 + 7.
        f.Listadados.Add(New POCE21.Formula.Dados With {.PessoalDocenteMes = 1, .PessoalNdocenteAcumulado = 4, .TotalLinha = 7, .NaoMostrarValores = True})
        Assert.Equal(11.0, f.TotalPessoalDocenteMes)
        Assert.Equal(54.0, f.TotalPessoalNdocenteAcumulado)
        Assert.Equal(157.0, f.TotalTotalLinha)
    End Sub

    <Fact>
    Sub POCE24_SoContasAtivasEPerdasIncluemOResultado()
        Dim f As New POCE24.Formula
        f.ListaDadosCustosPerdas.Add(New POCE24.Formula.Dados With {.Exercicios_N = 100, .Exercicios_N1 = 10, .ContaAtiva = True})
        f.ListaDadosCustosPerdas.Add(New POCE24.Formula.Dados With {.Exercicios_N = 200, .Exercicios_N1 = 20, .ContaAtiva = True})
        ' An inactive account, with 999 in both columns, is left out of every figure below.
        f.ListaDadosCustosPerdas.Add(New POCE24.Formula.Dados With {.Exercicios_N = 999, .Exercicios_N1 = 999, .ContaAtiva = False})
        f.ListaDadosProveitosGanhos.Add(New POCE24.Formula.Dados With {.Exercicios_N = 500, .Exercicios_N1 = 20, .ContaAtiva = True})
        ' Active costs give 300 in N and 30 in N1; the result is income minus costs, 500 - 300 =
        ' 200 and 20 - 30 = -10.
        Assert.Equal(200.0, f.ResultadosFinanceirosN)
        Assert.Equal(-10.0, f.ResultadosFinanceirosN1)
        ' The losses total adds the result to the costs, 300 + 200 = 500 and 30 + (-10) = 20, so
        ' it equals income in both columns.
        Assert.Equal(500.0, f.TotalPerdasN)
        Assert.Equal(20.0, f.TotalPerdasN1)
        Assert.Equal(500.0, f.TotalProveitosN)
    End Sub

    <Fact>
    Sub POCE26_TotaisDeContratosEPagamentos()
        Dim f As New POCE26.Formula
        f.ListaDados.Add(New POCE26.Formula.Dados With {.Contrato_Valor = 1000, .PagamentosGerencia_TrabalhosNormais = 100, .PagamentosGerencia_RevisaoPrecos = 10, .PagamentosGerencia_TrabalhosAmais = 1})
        f.ListaDados.Add(New POCE26.Formula.Dados With {.Contrato_Valor = 2000, .PagamentosGerencia_TrabalhosNormais = 200, .PagamentosGerencia_RevisaoPrecos = 20, .PagamentosGerencia_TrabalhosAmais = 2})
        ' Each column total is the plain sum of the two contract lines.
        Assert.Equal(3000.0, f.TotalContratoValor)
        Assert.Equal(300.0, f.TotalPagamentosTrabalhosNormais)
        Assert.Equal(30.0, f.TotalPagamentosRevisaoPrecos)
        Assert.Equal(3.0, f.TotalPagamentosTrabalhosAmais)
    End Sub

    <Fact>
    Sub POCE29a31_TransferenciasESubsidios()
        Dim f29 As New POCE29.Formula With {.TipoRelatorioAimplementar = POCE29.Formula.TipoRelatorio.Relatorio_8_3_4_2}
        f29.ListaDados.Add(New POCE29.Formula.Dados With {.TransferenciasOrcamentadas = 10, .TransferenciasAutorizadasNaoEfetuadas = 2})
        f29.ListaDados.Add(New POCE29.Formula.Dados With {.TransferenciasOrcamentadas = 1, .TransferenciasAutorizadasNaoEfetuadas = 0.5})
        Assert.Equal(11.0, f29.TotalTransferenciasOrcamentadas)
        Assert.Equal(2.5, f29.TotalTransferenciasAutorizadasNaoEfetuadas)
        ' The report type alone chooses the _TR heading; 8_3_4_2 gives the capital transfers
        ' expense heading.
        Assert.Equal("2 - Transferências de capital - Despesa", f29._TR)
        Dim f30 As New POCE30.Formula
        f30.ListaDados.Add(New POCE30.Formula.Dados With {.SubsidiosPagos = 8, .DevolucaoSubsidiosOcorridaExercicio = 1})
        f30.ListaDados.Add(New POCE30.Formula.Dados With {.SubsidiosPagos = 5, .DevolucaoSubsidiosOcorridaExercicio = 0.5})
        ' POCE30 has no type to choose and simply sums its columns: 8 + 5 = 13 and 1 + 0.5 = 1.5.
        Assert.Equal(13.0, f30.TotalSubsidiosPagos)
        Assert.Equal(1.5, f30.TotalDevolucaoSubsidiosOcorridaExercicio)
        Dim f31 As New POCE31.Formula With {.TipoRelatorioAimplementar = POCE31.Formula.TipoRelatorio.Relatorio_8_3_4_6}
        f31.ListaDados.Add(New POCE31.Formula.Dados With {.TransferenciasOrcamentais_ou_SubsidiosRecebidos = 10, .TransferenciasObtidas_ou_SubsPrevNRecebidos = 3})
        f31.ListaDados.Add(New POCE31.Formula.Dados With {.TransferenciasOrcamentais_ou_SubsidiosRecebidos = 20, .TransferenciasObtidas_ou_SubsPrevNRecebidos = 4})
        Assert.Equal(30.0, f31.TotalTransferenciasOrcamentais)
        Assert.Equal(7.0, f31.TotalTransferenciasObtidas)
        ' For POCE31, type 8_3_4_6 gives the "6 - Subsídios obtidos" heading.
        Assert.Equal("6 - Subsídios obtidos", f31._TR)
    End Sub

    <Fact>
    Sub POCE32e33_ActivosDeRendimento()
        ' Both classes total each column over their lines: 4 + 40 and 6 + 60 here, then 1 + 10 and
        ' 7 + 70 below.
        Dim f32 As New POCE32.Formula
        f32.ListaDados.Add(New POCE32.Formula.Dados With {.ValorDezembro_ValorMercado = 4, .RendimentoVencidoPorCobrar = 6})
        f32.ListaDados.Add(New POCE32.Formula.Dados With {.ValorDezembro_ValorMercado = 40, .RendimentoVencidoPorCobrar = 60})
        Assert.Equal(44.0, f32.TotalValorDezembro_ValorMercado)
        Assert.Equal(66.0, f32.TotalRendimentoVencidoPorCobrar)
        Dim f33 As New POCE33.Formula
        f33.ListaDados.Add(New POCE33.Formula.Dados With {.ValorJaneiro_ValorNominal = 1, .JurosVencidosRecebidos = 7})
        f33.ListaDados.Add(New POCE33.Formula.Dados With {.ValorJaneiro_ValorNominal = 10, .JurosVencidosRecebidos = 70})
        Assert.Equal(11.0, f33.TotalValorJaneiro_ValorNominal)
        Assert.Equal(77.0, f33.TotalJurosVencidosRecebidos)
    End Sub

    <Fact>
    Sub POCE36_ReavaliacoesPorCategoria()
        Dim f As New POCE36.Formula
        f.BensDominioPublico.Add(New POCE36.Formula.Dados With {.CustosHistoricos = 1, .Reavaliacoes = 2})
        f.BensDominioPublico.Add(New POCE36.Formula.Dados With {.CustosHistoricos = 10, .Reavaliacoes = 20})
        f.ImobilizacoesCorporeas.Add(New POCE36.Formula.Dados With {.ValoresContabilisticosReavalidados = 300})
        ' The public-domain totals are 1 + 10 = 11 and 2 + 20 = 22.
        Assert.Equal(11.0, f.BDP_Total_CustosHistoricos)
        Assert.Equal(22.0, f.BDP_Total_Reavaliacoes)
        Assert.Equal(300.0, f.IC_Total_ValoresContabilisticosReavalidados)
        ' Each category keeps its own totals: the corporeal list sets only the revalued value, so
        ' its historical-cost total stays 0.
        Assert.Equal(0.0, f.IC_Total_CustosHistoricos)
    End Sub

    <Fact>
    Sub POCE38e39_DebitosECreditos()
        Dim f38 As New POCE38.Formula
        f38.ListaDados.Add(New POCE38.Formula.Dados With {.debito = 10, .credito = 1})
        f38.ListaDados.Add(New POCE38.Formula.Dados With {.debito = 5.5, .credito = 2})
        ' Debits and credits are summed separately: 10 + 5.5 = 15.5 and 1 + 2 = 3.
        Assert.Equal(15.5, f38.TotalDebito)
        Assert.Equal(3.0, f38.TotalCredito)
        Dim f39 As New POCE39.Formula
        f39.ListaDados.Add(New POCE39.Formula.Dados With {.debito = 1, .credito = 10})
        f39.ListaDados.Add(New POCE39.Formula.Dados With {.debito = 2, .credito = 20})
        Assert.Equal(3.0, f39.TotalDebito)
        Assert.Equal(30.0, f39.TotalCredito)
    End Sub

    <Fact>
    Sub POCE47_SomaSoSubtotaisNumericos()
        Dim f As New POCE47.Formula
        ' The values are text: only rows marked SubTotal are summed, each parsed as a number.
        f.Dados_.Add(New POCE47.Formula.Dados With {.RecOrcamInicial = "100", .RecModificacoes = "10", .Diferencas = "15", .SubTotal = True})
        ' "x" is not numeric and adds nothing, so the modifications total stays 10, while the
        ' differences give 15 + 10 = 25.
        f.Dados_.Add(New POCE47.Formula.Dados With {.RecOrcamInicial = "50", .RecModificacoes = "x", .Diferencas = "10", .SubTotal = True})
        ' A row not marked SubTotal is left out even when its text is numeric.
        f.Dados_.Add(New POCE47.Formula.Dados With {.RecOrcamInicial = "999", .RecModificacoes = "999", .SubTotal = False})
        Assert.Equal(150.0, f.Total_RecOrcamInicial)
        Assert.Equal(10.0, f.Total_RecModificacoes)
        Assert.Equal(25.0, f.Total_Diferencas)
        ' No row sets DespOrcamento, so its total is 0.
        Assert.Equal(0.0, f.Total_DespOrcamento)
    End Sub

End Class
