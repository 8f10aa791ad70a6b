Imports Relatorios.Contabilidade
Imports Xunit

''' <summary>
''' Tests in the first region fill a report's formula object, render it and compare the text of
''' named boxes; tests in the second region check branch rules and derived totals on the formula
''' objects directly, without rendering.
''' </summary>
Public Class POCE03aPOCE14Tests

#Region "Jobs"

    ''' <summary>
    ''' Shared input for the POCE03 render test and the closing test below; only the N column is
    ''' filled, so every N1 value stays at its default until a test sets one.
    ''' </summary>
    Private Shared Function POCE03Dados() As POCE03.Formula
        Return New POCE03.Formula With {.Ano = "2026", .Responsavel = "Ana Silva",
            ._61_Mercadorias_N = 100, ._61_Materias_N = 50, ._62_FornecimentosServicosExternos_N = 200,
            ._641_642_Remuneracoes_N = 300, ._643_648_EncargosSociais_N = 60,
            ._63_TransferenciasCorrentesConcedidasPrestacoesSociais_N = 10, ._66_AmortizadoesExercicio_N = 40,
            ._67_ProvisoesExercicio_N = 5, ._65_OutrosCustosPerdasAdicionais_N = 35, ._68_CustoPerdasFinanceiros_N = 50,
            ._69_CustosPerdasExtraordinarios_N = 10, ._711_Vendas_N = 400, ._712_PrestacoesServicos_N = 100,
            ._72_ImpostosTaxas_N = 20, ._73_ProveitosSuplementares_N = 30, ._741_Transferencias_Tesouro_N = 450,
            ._78_ProveitosGanhosFinanceiros_N = 30, ._79_ProveitosGanhosExtraordinarios_N = 5,
            ._72_Variação_da_produção_N = 0.5}
    End Function

    <Fact>
    Sub POCE03_MostraEscolaValoresEResultados()
        SetEscola()
        Dim rpt As New POCE03.Relatorio
        rpt.SetToReport(POCE03Dados())
        Dim text = Render.Text(rpt)

        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"Telf: 210 000 000"}, Lines(text, "txtTelfEscola"))
        Assert.Equal({"6 - Demonstração dos resultados por natureza"}, Lines(text, "TextBox46"))
        Assert.Equal({"Ano: 2026"}, Lines(text, "TextBox2"))
        Assert.Equal({"Ana Silva"}, Lines(text, "TextBox545"))
        ' Costs A = 61 (150) + 62 to 64 (570) + 66, 67 (45) + 65 (35); income B = 71 (500) + 72 to 76 (500.5).
        Assert.Contains(" 800)", Lines(text, "TextBox313")(0))
        Assert.Contains(0.5.ToString(), Lines(text, "TextBox11")(0))
        ' The operational result is B minus A, 1000.5 - 800 = 200.5; the expected string is built
        ' with ToString, so it follows the current culture's decimal separator.
        Assert.Equal({"Resultados operacionais: (B) - (A) = " & 200.5.ToString()}, Lines(text, "TextBox6"))
        ' E adds the financial and extraordinary costs to A, 800 + 50 + 10 = 860; F adds the
        ' matching income to B, 1000.5 + 30 + 5 = 1035.5; so F - E = 175.5.
        Assert.Equal({"Resultado líquido do exercício: (F) - (E) = " & 175.5.ToString()}, Lines(text, "TextBox9"))
        Assert.StartsWith("(a) ", Lines(text, "TextBox5")(0))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub POCE07_MostraLinhasEAlteracoesCorrigidas()
        SetEscola()
        Dim rpt As New POCE07.Relatorio
        Dim f As New POCE07.Formula With {.Ano = "2026", .FonteFinanciamento = "OE"}
        ' The first line's corrected amount is 1000 + 200 + 300 - 150 = 1350 and the second's is
        ' 500 + 50 - 25 = 525, with its unset special credits counted as zero; TextBox29 holds
        ' their sum, 1350 + 525 = 1875.
        f.Dados_.Add(New POCE07.Formula.Dados With {.Descricao = "Bens", .Previsoes_iniciais = 1000,
            .AltOrcam_CreditosEspeciais = 200, .AltOrcam_Reforcos = 300, .AltOrcam_Anulacoes = 150})
        f.Dados_.Add(New POCE07.Formula.Dados With {.Descricao = "Serviços", .Previsoes_iniciais = 500,
            .AltOrcam_Reforcos = 50, .AltOrcam_Anulacoes = 25})
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)

        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"Bens", "Serviços"}, Lines(text, "TextBox6"))
        Assert.Equal({"Format(""{0:0.00}"",1350)", "Format(""{0:0.00}"",525)"}, Lines(text, "TextBox26"))
        Assert.Equal({"Format(""{0:0.00}"", 1875)"}, Lines(text, "TextBox29"))
        ' The expected label keeps a space after the funding source, so the exact match depends on
        ' it.
        Assert.Equal({"Fonte financiamento: OE "}, Lines(text, "TextBox41"))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub POCE13_MostraCustosPorActividadeETotais()
        SetEscola()
        Dim rpt As New POCE13.Relatorio
        ' The six date parts are passed already padded and appear unchanged, joined by dashes, in
        ' the period label in TextBox2.
        rpt.SetToReport(New POCE13.Formula With {.Ano = "2026", .IntervaloDatas_De_Dia = "01", .IntervaloDatas_De_Mes = "01",
            .IntervaloDatas_De_Ano = "2026", .IntervaloDatas_A_Dia = "31", .IntervaloDatas_A_Mes = "12", .IntervaloDatas_A_Ano = "2026",
            .Ensino_PessoalDocente = 100, .Ensino_Total2 = 100, .Investigacao_PessoalDocente = 50.5, .Investigacao_Total2 = 50.5,
            .Outras_Outros = 2, .Outras_Total2 = 2})
        Dim text = Render.Text(rpt)

        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"Rua A"}, Lines(text, "txtMoradaEscola"))
        Assert.Equal({"Período: de 01-01-2026 a 31-12-2026"}, Lines(text, "TextBox2"))
        ' TextBox13 shows the teaching line's docentes value alone, 100, apart from the research
        ' line's 50.5.
        Assert.Equal({N2(100)}, Lines(text, "TextBox13"))
        ' The totals row: docentes 100 + 50.5, outros 2, and the sum of the stored Total2 values.
        Assert.Equal({N2(150.5)}, Lines(text, "TextBox56"))
        Assert.Equal({N2(2)}, Lines(text, "TextBox60"))
        Assert.Equal({N2(152.5)}, Lines(text, "TextBox61"))
        Assert.Equal({"POCE13"}, Lines(text, "TextBox36"))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    Private Shared Function POCE14Dados(tipo As POCE14.Formula.TipoRelatorio) As POCE14.Formula
        ' The date parts have no leading zeros, yet the A41 test expects "01-01-2026 a
        ' 31-03-2026", so the POCE14 period label pads day and month to two digits.
        Dim f As New POCE14.Formula With {.TipoRelatorioAimplementar = tipo, .Ano = "2026",
            .IntervaloDatas_De_Dia = "1", .IntervaloDatas_De_Mes = "1", .IntervaloDatas_De_Ano = "2026",
            .IntervaloDatas_A_Dia = "31", .IntervaloDatas_A_Mes = "3", .IntervaloDatas_A_Ano = "2026"}
        ' Each direct-cost line carries its own Total, equal to its single filled column.
        f.ListaCustosDiretos.Add(New POCE14.Formula.CustosDiretos With {.Nome = "Cantina", .PessoalNDocente = 1200, .Total = 1200})
        f.ListaCustosDiretos.Add(New POCE14.Formula.CustosDiretos With {.Nome = "Reprografia", .Funcionamento = 99.5, .Total = 99.5})
        ' The totals are passed explicitly rather than summed from the list; the second and third
        ' arguments match the two lines' columns, and the last, 1299.5 = 1200 + 99.5, is what the
        ' A41 test expects in TextBox88.
        f.SetTotaisCD(0, 1200, 99.5, 0, 0, 1299.5)
        Return f
    End Function

    <Fact>
    Sub POCE14_MostraCustosDiretosTotaisENota()
        SetEscola()
        Dim rpt As New POCE14.Relatorio
        ' A41 has a non-empty note, so the footer with TextBox68 renders, unlike the A12 case
        ' below.
        rpt.SetToReport(POCE14Dados(POCE14.Formula.TipoRelatorio.QuadroA41_AtividadesApoioUtentes))
        Dim text = Render.Text(rpt)

        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"Fax: 210 000 001"}, Lines(text, "txtFaxEscola"))
        Assert.Equal({"Quadro A41"}, Lines(text, "TextBox20"))
        Assert.Equal({"Período: de 01-01-2026 a 31-03-2026"}, Lines(text, "TextBox42"))
        ' The column heading follows the report type: A41 shows "Atividade" here, while A12 and
        ' A21 keep the designer's "Designação".
        Assert.Equal({"Atividade"}, Lines(text, "TextBox1"))
        Assert.Equal({"Cantina", "Reprografia"}, Lines(text, "TextBox69"))
        Assert.Equal({N2(1299.5)}, Lines(text, "TextBox88"))
        Assert.StartsWith("Notas explicativas:", Lines(text, "TextBox68")(0))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub POCE04_TotaisSoDasLinhasSemEconomica()
        Dim f As New POCE04.Formula
        f.Dados_.Add(New POCE04.Formula.Dados With {.Dotacoes_corrigidas = 1000, .Cativos_Congelamentos = 100,
            .Compromissos_Assumidos = 600, .DespesaPagaDoAno = 500, .DespesaPagaDeAnosAnteriores = 250})
        ' A line with an economic code is left out of every total checked below.
        f.Dados_.Add(New POCE04.Formula.Dados With {.Economica = "02.01", .Dotacoes_corrigidas = 400, .DespesaPagaDoAno = 200})
        ' An empty economic code counts like an unset one, so this line is summed together with
        ' the first.
        f.Dados_.Add(New POCE04.Formula.Dados With {.Economica = "", .Dotacoes_corrigidas = 200, .Compromissos_Assumidos = 100, .DespesaPagaDoAno = 50})

        ' Allocations are 1000 + 200 = 1200; payments of the year and of previous years are 500 +
        ' 250 + 50 = 800.
        Assert.Equal(1200.0, f.Total_DotacoesCorrigidas)
        Assert.Equal(800.0, f.Total_DespesaPaga_Total)
        ' The uncommitted allocation is allocation minus frozen minus commitments: (1000 - 100 -
        ' 600) + (200 - 0 - 100) = 300 + 100 = 400.
        Assert.Equal(400.0, f.Total_Diferencas_DotacaoNaoComprometida)
        ' The balance is allocation minus frozen minus total paid: (1000 - 100 - 750) + (200 - 50)
        ' = 150 + 150 = 300.
        Assert.Equal(300.0, f.Total_Diferencas_Saldo)
        ' Commitments still to pay are commitments minus total paid: (600 - 750) + (100 - 50) =
        ' -150 + 50 = -100, so this total can go negative.
        Assert.Equal(-100.0, f.Total_Diferencas_CompromissosPorPagar)
        ' The summed payments over the summed allocations, not the per-line percentages added.
        Assert.Equal(800.0 / 1200 * 100, f.Total_GrauExecucaoOrcamentalDespesa, 9)
    End Sub

    <Fact>
    Sub POCE05_TotaisDaReceita()
        Dim f As New POCE05.Formula
        f.Dados_.Add(New POCE05.Formula.Dados With {.Provisoes_corrigidas = 1000, .Receita_por_cobrar_noInicioDoAno = 200,
            .Receita_liquidada = 1000, .Liquidacoes_anuladas = 50, .ReceitaCobradaBruta_DoAno = 700,
            .ReceitaCobradaBruta_DeAnosAnteriores = 200, .ReembolsosRestituicoes_Emitidos = 30, .ReembolsosRestituicoes_Pagos = 150})
        f.Dados_.Add(New POCE05.Formula.Dados With {.Provisoes_corrigidas = 500, .Receita_liquidada = 400,
            .ReceitaCobradaBruta_DoAno = 350, .ReembolsosRestituicoes_Pagos = 25})

        ' Gross collection adds this year's and previous years' amounts: 700 + 200 + 350 = 1250.
        Assert.Equal(1250.0, f.Total_ReceitaCobradaBruta_Total)
        ' Net collection subtracts refunds paid, not refunds issued: (900 - 150) + (350 - 25) =
        ' 750 + 325 = 1075.
        Assert.Equal(1075.0, f.Total_ReceitaCobradaLiquida)
        ' Outstanding at year end is opening outstanding plus settled, minus cancelled, minus
        ' gross collected: (200 + 1000 - 50 - 900) + (400 - 350) = 250 + 50 = 300.
        Assert.Equal(300.0, f.Total_ReceitaPorCobrarNoFinalDoAno)
        ' The total rate is net collection over summed forecasts, 1075 / 1500 * 100; the first
        ' line alone gives 750 / 1000 * 100 = 75.
        Assert.Equal(1075.0 / 1500 * 100, f.Total_GrauExecucaoOrcamentalReceita, 9)
        Assert.Equal(75.0, f.Dados_(0).GrauExecucaoOrcamentalReceita)
    End Sub

    <Fact>
    Sub POCE06_DotacoesCorrigidasSomaTodasAsColunas()
        Dim d As New POCE06.Formula.Dados With {.Dotacoes_iniciais = 1000, .AltOrcam_Transf_Reforcos = 200,
            .AltOrcam_Transf_Anulacoes = -150, .AltOrcam_CreditosEspeciais = 10, .AltOrcam_ModficacoesNaRedaccaoRubrica = 5,
            .AltOrcam_ReposicoesAbatidasNosPagamentos = 50}
        ' The cancellations are entered as -150 and added as given: 1000 + 200 - 150 + 10 + 5 + 50
        ' = 1115.
        Assert.Equal(1115.0, d.DotacoesCorrigidas)
    End Sub

    <Fact>
    Sub POCE08_TotaisDasDotacoes()
        Dim f As New POCE08.Formula
        f.Dados_.Add(New POCE08.Formula.Dados With {.DotacaoOrcamental_Ano = 1000.5, .DotacaoOrcamental_AnosAnteriores = 10})
        f.Dados_.Add(New POCE08.Formula.Dados With {.DotacaoOrcamental_Ano = 250, .DotacaoOrcamental_AnosAnteriores = 5.25})
        ' The totals are plain sums, 1000.5 + 250 = 1250.5 and 10 + 5.25 = 15.25.
        Assert.Equal(1250.5, f.Total_DotacaoOrcamental_Ano)
        Assert.Equal(15.25, f.Total_DotacaoOrcamental_AnosAnteriores)
    End Sub

    <Fact>
    Sub POCE09_TotaisDasDotacoesEmTexto()
        Dim f As New POCE09.Formula
        ' POCE09 returns its totals as text: "0" with no lines, then the sums formatted by the
        ' current culture, so the expected values use ToString as well.
        Assert.Equal("0", f.Total_DotacaoOrcamental_Ano)
        f.Dados_.Add(New POCE09.Formula.Dados With {.DotacaoOrcamental_Ano = 1000.5, .DotacaoOrcamental_AnosAnteriores = 10})
        f.Dados_.Add(New POCE09.Formula.Dados With {.DotacaoOrcamental_Ano = 250, .DotacaoOrcamental_AnosAnteriores = 5.25})
        Assert.Equal(1250.5.ToString(), f.Total_DotacaoOrcamental_Ano)
        Assert.Equal(15.25.ToString(), f.Total_DotacaoOrcamental_AnosAnteriores)
    End Sub

#End Region

#Region "Rules and branches"

    <Fact>
    Sub POCE14_EscondeTabelasVaziasENotaVaziaEGuardaCabecalho()
        SetEscola()
        Dim rpt As New POCE14.Relatorio
        Dim f = POCE14Dados(POCE14.Formula.TipoRelatorio.QuadroA12_AtividadesPrincipalEnsinoCcustosIndiretos)
        ' Only the single date differs from the shared data; its day appears as given, "5", while
        ' the period label pads its parts.
        f.DataUnica_Dia = "5" : f.DataUnica_Mes = "02" : f.DataUnica_Ano = "2026"
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)

        ' A12 names no column and has an empty note: the designer's heading stays, the report footer hides.
        Assert.Equal({"Designação"}, Lines(text, "TextBox1"))
        Assert.Empty(Lines(text, "TextBox68"))
        ' Common and indirect costs have no lines: their tables and total panels hide.
        Assert.Empty(Lines(text, "TextBox96"))
        Assert.Empty(Lines(text, "TextBox103"))
        Assert.Empty(Lines(text, "TextBox117"))
        Assert.Empty(Lines(text, "TextBox124"))
        ' The direct-cost list has lines, so its total panel keeps its "Total" label.
        Assert.Equal({"Total"}, Lines(text, "TextBox82"))
        ' A single date was chosen, so it shows.
        Assert.Equal({"Data: 5-02-2026"}, Lines(text, "TextBox65"))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub POCE14_SemDataUnicaEscondeAData()
        SetEscola()
        Dim rpt As New POCE14.Relatorio
        rpt.SetToReport(POCE14Dados(POCE14.Formula.TipoRelatorio.QuadroA21_Ensino_custosDiretosComunsIndiretos))
        Dim text = Render.Text(rpt)
        ' With no single-date parts set, the date box renders nothing.
        Assert.Empty(Lines(text, "TextBox65"))
        Assert.Equal({"Designação"}, Lines(text, "TextBox1"))
        Assert.Equal({"Quadro A21"}, Lines(text, "TextBox20"))
    End Sub

    <Theory>
    <InlineData(POCE14.Formula.TipoRelatorio.QuadroA21_Ensino_custosDiretosComunsIndiretos, "Quadro A21", "Ensino - Custos diretos", Nothing, False)>
    <InlineData(POCE14.Formula.TipoRelatorio.QuadroA51_PrestacaoServicos, "Quadro A51", "Prestação de serviços - Custos diretos", "Atividade", False)>
    <InlineData(POCE14.Formula.TipoRelatorio.QuadroA71_ProducaoPropriaEntidade, "Quadro A71", "Produção própria da entidade - Custos diretos", Nothing, True)>
    Sub POCE14_TipoDecideQuadroTituloEColuna(tipo As POCE14.Formula.TipoRelatorio, quadro As String, titulo As String, campo1 As String, a71 As Boolean)
        ' Only the type is set, so quadro, title, first column name and the A71 flag must all
        ' follow from it alone; A21 and A71 give Nothing for the column name, and A51 gives
        ' "Atividade".
        Dim f As New POCE14.Formula With {.TipoRelatorioAimplementar = tipo}
        Assert.Equal(quadro, f.Quadro)
        Assert.Equal(titulo, f.Titulo)
        Assert.Equal(campo1, f.Campo1_Nome_Tabela())
        Assert.Equal(a71, f.RelatorioA71Escolhido)
        Assert.StartsWith("Notas explicativas:", f.NotaExplicativa)
    End Sub

    <Fact>
    Sub POCE03_ResultadosFechamComOsTotais()
        Dim f = POCE03Dados()
        ' N1 gets only these two values, so every other N1 term is zero.
        f._61_Mercadorias_N1 = 90
        f._79_ProveitosGanhosExtraordinarios_N1 = 40
        ' The two routes to the closing total must agree in both the N and the N1 columns.
        Assert.Equal(f.Total_F_N, f.Total_SA_RLE_N)
        Assert.Equal(f.Total_F_N1, f.Total_SA_RLE_N1)
        Assert.Equal(f.ResultadosOperacionais + f.ResultadosFinanceiros, f.ResultadosCorrentes)
        ' With only accounts 61 and 79 filled in N1, the net result is 40 - 90 = -50.
        Assert.Equal(40.0 - 90.0, f.Total_RLE_N1)
        ' Account 61 has amounts, so its no-values flag is false; no account 75 field is set, so
        ' its flag is true.
        Assert.False(f._61_Mercadorias_NaoTemValores)
        Assert.True(f._75_NaoTemValores)
    End Sub

    <Fact>
    Sub POCE04_GrauDeExecucaoComDotacaoZeroDaZero()
        Dim d As New POCE04.Formula.Dados With {.Dotacoes_corrigidas = 0, .DespesaPagaDoAno = 10}
        ' A zero allocation yields a zero percentage instead of a division by zero, while the
        ' balance still comes out as 0 - 0 - 10 = -10.
        Assert.Equal(0.0, d.GrauExecucaoOrcamentalDespesa)
        Assert.Equal(-10.0, d.DiferencasSaldo)
    End Sub

    <Fact>
    Sub POCE05_GrauDeExecucaoSoComPrevisoesPositivas()
        Dim f As New POCE05.Formula
        f.Dados_.Add(New POCE05.Formula.Dados With {.Provisoes_corrigidas = -100, .ReceitaCobradaBruta_DoAno = 50})
        ' The total guards non-positive forecasts; the line guards only zero.
        Assert.Equal(0.0, f.Total_GrauExecucaoOrcamentalReceita)
        ' The line rate is 50 / -100 * 100 = -50.
        Assert.Equal(-50.0, f.Dados_(0).GrauExecucaoOrcamentalReceita)
    End Sub

    <Fact>
    Sub POCE13_TotalGeralSomaOsTotal2Guardados()
        ' Ensino_PessoalDocente is 100 but Ensino_Total2 is 90, so the grand total of 90 + 5 = 95
        ' shows that the stored Total2 values are added rather than the columns.
        Dim f As New POCE13.Formula With {.Ensino_PessoalDocente = 100, .Ensino_Total2 = 90, .Outras_Total2 = 5,
            .OutrasActividades_PessoalNDocente = 7}
        Assert.Equal(95.0, f.Total_Total2)
        Assert.Equal(100.0, f.Total_PessoalDocente)
        ' The non-teaching total takes the OutrasActividades field, 7.
        Assert.Equal(7.0, f.Total_PessoalNDocente)
    End Sub

#End Region

End Class
