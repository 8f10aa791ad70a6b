Imports Relatorios.Contabilidade
Imports Xunit

''' <summary>
''' Tests for reports C080 to C108, MA01, MA02 and MapaEtiquetas. Each fills a formula, calls
''' SetToReport, renders to text and checks named cells. Further tests cover formula totals, hidden
''' column groups and barcode layout.
''' </summary>
Public Class C080aC108Tests

    ''' <summary>
    ''' Shared header check for rendered reports: school name, phone with its "Telf: " prefix,
    ''' address, the report name somewhere in the text, and no "#ERROR". It only passes when
    ''' SetEscola ran before the render.
    ''' </summary>
    Private Shared Sub AssertHeader(text As String, nomeRelatorio As String)
        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"Telf: 210 000 000"}, Lines(text, "txtTelfEscola"))
        Assert.Equal({"Rua A"}, Lines(text, "txtMoradaEscola"))
        ' The report name is matched against the whole text, because its cell is not pinned here.
        Assert.Contains(nomeRelatorio, text)
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    ' ---- One test a job ----

    <Fact>
    Sub C080_MostraLinhasEDatas()
        SetEscola()
        Dim rpt As New C080
        ' Dates and amounts are strings, so the report shows them as given; "1 200,00" keeps its
        ' space and comma.
        Dim f As New C080.Formula With {.DataAno = "31-12-2025", .DataAnoAnterior = "31-12-2024", .Responsavel = "Ana"}
        f.Linha.Add(New C080.Formula.Linhas With {.Rubricas = "Ativo", .Notas = "5", .ValorN = "1 200,00", .ValorN1 = "1 100,00"})
        f.Linha.Add(New C080.Formula.Linhas With {.Rubricas = "Caixa", .Notas = "6", .ValorN = "80,00", .ValorN1 = "70,00"})
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        AssertHeader(text, "C080")
        Assert.Equal({"31-12-2025"}, Lines(text, "txtDataAnoN"))
        Assert.Equal({"31-12-2024"}, Lines(text, "txtDataAnoAnterior"))
        Assert.Equal({"Ativo", "Caixa"}, Lines(text, "TextBox10"))
        Assert.Equal({"1 200,00", "80,00"}, Lines(text, "TextBox15"))
    End Sub

    <Fact>
    Sub C082_MostraColunasDaReconciliacao()
        SetEscola()
        Dim rpt As New C082
        Dim f As New C082.Formula
        f.Dados.Add(New C082.Formula.Linhas With {.Rubrica = "AFT", .ValoresConformeNormativoAnterior = 1000.5, .SNCAP = 1037.5})
        f.Dados.Add(New C082.Formula.Linhas With {.Rubrica = "Inventários", .ValoresConformeNormativoAnterior = 200, .SNCAP = 201})
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        AssertHeader(text, "C082")
        Assert.Equal({"AFT", "Inventários"}, Lines(text, "TextBox2"))
        ' N2 builds the expected two-decimal text for numeric fields, so the assertion follows
        ' N2's formatting instead of a fixed string.
        Assert.Equal({N2(1000.5), N2(200)}, Lines(text, "TextBox4"))
        Assert.Equal({N2(1037.5), N2(201)}, Lines(text, "TextBox6"))
    End Sub

    <Fact>
    Sub C089_MostraFornecedorEProdutos()
        SetEscola()
        Dim rpt As New C089
        Dim f As New C089.Formula With {.NomeFornecedor = "Papelaria", .AnoEconomico = 2026, .NumeroRelacao = 17}
        f.Dados.Add(New C089.Formula.Linhas With {.NomeProduto = "Papel", .Quantidade = 20})
        f.Dados.Add(New C089.Formula.Linhas With {.NomeProduto = "Toner", .Quantidade = 2.5})
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        AssertHeader(text, "C089")
        ' Contains is used because TextBox10 holds the supplier name inside a longer text.
        Assert.Contains("Papelaria", Lines(text, "TextBox10")(0))
        Assert.Equal({"Papel", "Toner"}, Lines(text, "TextBox2"))
        Assert.Equal({N2(20), N2(2.5)}, Lines(text, "TextBox4"))
    End Sub

    <Fact>
    Sub C090_MostraLinhasETotaisCalculados()
        SetEscola()
        Dim rpt As New C090
        Dim f As New C090.Formula With {.DataInicio = "01-01-2026", .DataFim = "31-03-2026"}
        ' Each footer total is a column sum and renders as one line. Inicial is 100.25 + 10 =
        ' 110.25, Entradas 50.5 + 5 = 55.5, Saidas 20 + 1.5 = 21.5, and Saldo 130.75 + 13.5 =
        ' 144.25.
        f.Dados.Add(New C090.Formula.Linhas With {.Descricao = "Taxas", .Inicial = 100.25, .Entradas = 50.5, .Saidas = 20, .Saldo = 130.75})
        f.Dados.Add(New C090.Formula.Linhas With {.Descricao = "Vendas", .Inicial = 10, .Entradas = 5, .Saidas = 1.5, .Saldo = 13.5})
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        AssertHeader(text, "C090")
        Assert.Equal({"Taxas", "Vendas"}, Lines(text, "TextBox4"))
        Assert.Equal({N2(110.25)}, Lines(text, "TextBox6"))
        Assert.Equal({N2(55.5)}, Lines(text, "TextBox9"))
        Assert.Equal({N2(21.5)}, Lines(text, "TextBox11"))
        Assert.Equal({N2(144.25)}, Lines(text, "TextBox12"))
    End Sub

    <Fact>
    Sub C090_TotalSaldoSomaOsSaldosDadosNaoOCalculo()
        Dim f As New C090.Formula
        ' An empty Dados list gives a total of 0.
        Assert.Equal(0.0, f.TotalSaldo)
        ' TotalSaldo adds the Saldo fields as given: 100 + 0.5 = 100.5. Working out Inicial +
        ' Entradas − Saidas per row would give 13 + 1 = 14 instead.
        f.Dados.Add(New C090.Formula.Linhas With {.Inicial = 10, .Entradas = 5, .Saidas = 2, .Saldo = 100})
        f.Dados.Add(New C090.Formula.Linhas With {.Inicial = 1, .Entradas = 1, .Saidas = 1, .Saldo = 0.5})
        Assert.Equal(11.0, f.TotalInicial)
        Assert.Equal(6.0, f.TotalEntradas)
        Assert.Equal(3.0, f.TotalSaidas)
        Assert.Equal(100.5, f.TotalSaldo)
    End Sub

    <Fact>
    Sub C095_MostraContratos()
        SetEscola()
        Dim rpt As New C095
        Dim f As New C095.Formula With {.TituloRelatorio = "Contratos", .Ano = "2026", .Localidade = "Coimbra", .Responsavel = "Ana"}
        ' The second row leaves PagPrevistosFuturosSeguintes unset, and it must render as N2(0),
        ' not as a blank.
        f.Dados.Add(New C095.Formula.Linhas With {.NumContrato = "CT-01", .ValorContrato = 12000, .PagAnoN = 3000, .PagPrevistosFuturosSeguintes = 5})
        f.Dados.Add(New C095.Formula.Linhas With {.NumContrato = "CT-02", .ValorContrato = 24000, .PagAnoN = 2000})
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        AssertHeader(text, "C095")
        Assert.Equal({"Contratos"}, Lines(text, "TextBox46"))
        ' The year is shown with an "Ano: " prefix.
        Assert.Equal({"Ano: 2026"}, Lines(text, "TextBox9"))
        Assert.Equal({"CT-01", "CT-02"}, Lines(text, "TextBox2"))
        Assert.Equal({N2(12000), N2(24000)}, Lines(text, "TextBox27"))
        Assert.Equal({N2(3000), N2(2000)}, Lines(text, "TextBox65"))
        Assert.Equal({N2(5), N2(0)}, Lines(text, "TextBox72"))
        Assert.Equal({"Ana"}, Lines(text, "TextBox545"))
    End Sub

    <Fact>
    Sub C097_MostraContas()
        SetEscola()
        Dim rpt As New C097
        Dim f As New C097.Formula
        f.Dados.Add(New C097.Formula.Linhas With {.Descricao = "Caixa", .Valor = 150.4})
        f.Dados.Add(New C097.Formula.Linhas With {.Descricao = "Depósitos", .Valor = 12500})
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        AssertHeader(text, "C097")
        Assert.Equal({"Caixa", "Depósitos"}, Lines(text, "TextBox2"))
        Assert.Equal({N2(150.4), N2(12500)}, Lines(text, "TextBox10"))
    End Sub

    <Fact>
    Sub C099_MostraRubricasETotais()
        SetEscola()
        Dim rpt As New C099
        ' Total_Fim_QuantiaEscriturada is a caller-supplied string shown as given in TextBox1. No
        ' sum of the rows is checked.
        Dim f As New C099.Formula With {.Ano = "2025", .Total_Fim_QuantiaEscriturada = "1 290,00"}
        f.Dados.Add(New C099.Formula.Linhas With {.DescricaoRub = "Edifícios", .Inicio_QuantiaBruta = "1 000,00"})
        f.Dados.Add(New C099.Formula.Linhas With {.DescricaoRub = "Equipamento", .Inicio_QuantiaBruta = "500,00"})
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        AssertHeader(text, "C099")
        Assert.Equal({"Edifícios", "Equipamento"}, Lines(text, "TextBox2"))
        Assert.Equal({"1 000,00", "500,00"}, Lines(text, "TextBox20"))
        Assert.Equal({"1 290,00"}, Lines(text, "TextBox1"))
    End Sub

    <Fact>
    Sub C100_MostraColunasTotalEObservacoes()
        SetEscola()
        Dim rpt As New C100
        ' The column headings come from NomeColuna1 and NomeColuna2. The total shows only because
        ' MostrarTotais is True.
        Dim f As New C100.Formula With {.NomeColuna1 = "Rubrica", .NomeColuna2 = "Montante", .TotalValor1 = "350,00",
            .MostrarTotais = True, .Observacoes = "Provisório", .Responsavel = "Ana"}
        f.Dados.Add(New C100.Formula.Linhas With {.Descricao = "Receitas", .Valor1 = "200,00"})
        f.Dados.Add(New C100.Formula.Linhas With {.Descricao = "Transferências", .Valor1 = "150,00"})
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        AssertHeader(text, "C100")
        Assert.Equal({"Rubrica"}, Lines(text, "txtColuna1"))
        Assert.Equal({"Montante"}, Lines(text, "txtColuna2"))
        Assert.Equal({"200,00", "150,00"}, Lines(text, "TextBox18"))
        Assert.Equal({"350,00"}, Lines(text, "txtTotalValor1"))
        Assert.Equal({"Ana"}, Lines(text, "TextBox545"))
    End Sub

    <Fact>
    Sub C100_EscondeTotalEAssinaturaEGuardaCabecalhosSemNome()
        SetEscola()
        Dim rpt As New C100
        ' Both heading names are Nothing, TotalValor1 is set with MostrarTotais False, and
        ' EsconderAssinatura is True while a Responsavel exists. The assertions expect the
        ' fallback heading "Valor", and expect neither the total nor the signature cell to render.
        Dim f As New C100.Formula With {.NomeColuna1 = Nothing, .NomeColuna2 = Nothing, .TotalValor1 = "9",
            .MostrarTotais = False, .EsconderAssinatura = True, .Responsavel = "Ana"}
        f.Dados.Add(New C100.Formula.Linhas With {.Descricao = "A", .Valor1 = "1"})
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        Assert.Equal({"Valor"}, Lines(text, "txtColuna2"))
        Assert.Empty(Lines(text, "txtTotalValor1"))
        Assert.Empty(Lines(text, "TextBox545"))
    End Sub

    <Fact>
    Sub C100a_MostraDuasTabelasLegendaETotais()
        SetEscola()
        Dim rpt As New C100a
        ' All three switches are on. So the second table (Dados2 in TextBox5), its heading from
        ' NomeColuna1_Tabela2 in txtColuna5, the legend and both totals all render.
        Dim f As New C100a.Formula With {.NomeColuna1 = "Rubrica", .NomeColuna1_Tabela2 = "Fonte", .TotalValor1 = "300,00",
            .TotalValor4 = "5,00", .MostrarTotais = True, .MostrarLegenda = True, .Legenda = "Em euros", .MostrarTabela2 = True}
        f.Dados.Add(New C100a.Formula.Linhas With {.Descricao = "Receitas", .Valor1 = "200,00"})
        f.Dados.Add(New C100a.Formula.Linhas With {.Descricao = "Despesas", .Valor1 = "100,00"})
        f.Dados2.Add(New C100a.Formula.Linhas With {.Descricao = "OE", .Valor1 = "2,00"})
        f.Dados2.Add(New C100a.Formula.Linhas With {.Descricao = "Próprias", .Valor1 = "3,00"})
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        AssertHeader(text, "C100a")
        Assert.Equal({"Receitas", "Despesas"}, Lines(text, "TextBox2"))
        Assert.Equal({"OE", "Próprias"}, Lines(text, "TextBox5"))
        Assert.Equal({"Fonte"}, Lines(text, "txtColuna5"))
        Assert.Equal({"Em euros"}, Lines(text, "TextBox1"))
        Assert.Equal({"300,00"}, Lines(text, "txtTotalValor1"))
        Assert.Equal({"5,00"}, Lines(text, "txtTotalValor4"))
        ' With Grafico2 left unset, PictureBox1 renders its empty-image placeholder and
        ' PictureBox2 does not render. The next test shows that an empty byte array is enough to
        ' make PictureBox2 appear.
        Assert.Equal({"(no image)"}, Lines(text, "PictureBox1"))
        Assert.Empty(Lines(text, "PictureBox2"))
    End Sub

    <Fact>
    Sub C100a_SemTotaisSemTabela2SemLegenda()
        SetEscola()
        Dim rpt As New C100a
        Dim f As New C100a.Formula With {.TotalValor1 = "1", .TotalValor4 = "4", .MostrarTotais = False, .MostrarLegenda = False,
            .Legenda = "L", .MostrarTabela2 = False, .Grafico2 = New Byte() {}}
        f.Dados.Add(New C100a.Formula.Linhas With {.Descricao = "A"})
        f.Dados2.Add(New C100a.Formula.Linhas With {.Descricao = "B"})
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        Assert.Empty(Lines(text, "txtTotalValor1"))
        Assert.Empty(Lines(text, "txtTotalValor4"))
        Assert.Empty(Lines(text, "TextBox5"))
        Assert.Empty(Lines(text, "TextBox1"))
        Assert.Equal({"(no image)"}, Lines(text, "PictureBox2"))
    End Sub

    ''' <summary>
    ''' Sets column names 1–16, totals 1–15, and values 1–15 on two rows, each by property name
    ''' through CallByName. Each value is "k.i", so a rendered cell shows its row and column: "2.4"
    ''' is Valor4 of row 2. Only NumColunas varies between the tests that use it.
    ''' </summary>
    Private Shared Function C100bFormula(numColunas As Integer) As C100b.Formula
        Dim f As New C100b.Formula With {.NumColunas = numColunas, .MostrarTotais = True}
        ' Sixteen names against fifteen totals and values. In the tests below, NumColunas 5 shows
        ' the heading Col5 but only Valor1 to Valor4.
        For i = 1 To 16
            CallByName(f, "NomeColuna" & i, CallType.Let, "Col" & i)
        Next
        For i = 1 To 15
            CallByName(f, "TotalValor" & i, CallType.Let, "T" & i)
        Next
        For k = 1 To 2
            Dim l As New C100b.Formula.Linhas With {.Descricao = "Linha " & k}
            For i = 1 To 15
                CallByName(l, "Valor" & i, CallType.Let, k & "." & i)
            Next
            f.Dados.Add(l)
        Next
        Return f
    End Function

    <Fact>
    Sub C100b_CincoColunasMostraQuatroValoresETotais()
        SetEscola()
        Dim rpt As New C100b
        rpt.SetToReport(C100bFormula(5))
        Dim text = Render.Text(rpt)
        AssertHeader(text, "C100b")
        Assert.Equal({"Col5"}, Lines(text, "txtColuna5"))
        Assert.Empty(Lines(text, "txtColuna6"))
        Assert.Equal({"Linha 1", "Linha 2"}, Lines(text, "TextBox2"))
        Assert.Equal({"1.1", "2.1"}, Lines(text, "TextBox18"))
        Assert.Equal({"1.4", "2.4"}, Lines(text, "TextBox7"))
        Assert.Empty(Lines(text, "TextBox9"))
        Assert.Equal({"T4"}, Lines(text, "txtTotalValor4"))
        Assert.Empty(Lines(text, "txtTotalValor5"))
        ' With five columns, no heading of the second table renders.
        Assert.Empty(Lines(text, "txtColuna9"))
    End Sub

    <Fact>
    Sub C100b_MaisDeOitoColunasMostraSegundaTabela()
        SetEscola()
        Dim rpt As New C100b
        ' NumColunas 12 shows headings through Col12 and totals through T11, again one fewer total
        ' than headings. Names and totals beyond those stay hidden.
        rpt.SetToReport(C100bFormula(12))
        Dim text = Render.Text(rpt)
        Assert.Equal({"Col8"}, Lines(text, "txtColuna8"))
        Assert.Equal({"Col12"}, Lines(text, "txtColuna12"))
        Assert.Empty(Lines(text, "txtColuna13"))
        Assert.Equal({"T11"}, Lines(text, "txtTotalValor11"))
        Assert.Empty(Lines(text, "txtTotalValor12"))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    ' ---- C104 and Utils.HideColumnGroup ----

    Private Shared Function C104Formula(nomes As List(Of String)) As C104.Formula
        ' Two data rows. Taxas has 10.5 in the first named column only; Vendas has 1.25 in the
        ' first and 4 in the last. The name list is passed to each row so SetValor can map a name
        ' to its slot.
        Dim f As New C104.Formula With {.Ano = "2026", .Mes = "Março", .NomesColunas = nomes}
        Dim l1 As New C104.Formula.Linhas(nomes) With {.Classificacao = "04.01", .Descricao = "Taxas"}
        l1.SetValor(nomes(0), 10.5)
        Dim l2 As New C104.Formula.Linhas(nomes) With {.Classificacao = "07.02", .Descricao = "Vendas"}
        l2.SetValor(nomes(0), 1.25)
        l2.SetValor(nomes(nomes.Count - 1), 4)
        f.Dados.Add(l1)
        f.Dados.Add(l2)
        Return f
    End Function

    <Fact>
    Sub C104_MostraFontesValoresETotalDoMes()
        SetEscola()
        Dim rpt As New C104
        Dim nomes As New List(Of String) From {"311", "312", "510"}
        Dim f = C104Formula(nomes)
        ' AtualizaTotaisColunas fills the total row, which is then appended like any data row, so
        ' it renders as a third line, "Total".
        Dim total As New C104.Formula.Linhas(nomes) With {.Descricao = "Total"}
        f.AtualizaTotaisColunas(total)
        f.Dados.Add(total)
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        AssertHeader(text, "C104")
        Assert.Equal({"311"}, Lines(text, "txtFF1"))
        Assert.Equal({"510"}, Lines(text, "txtFF3"))
        Assert.Equal({"Taxas", "Vendas", "Total"}, Lines(text, "TextBox2"))
        ' The first column totals 10.5 + 1.25 = 11.75, and the third column, "510", totals 0 + 4 =
        ' 4. Each row's TotalMes sums across its columns: 10.5, then 1.25 + 4 = 5.25, then 15.75
        ' for the total row.
        Assert.Equal({N2(10.5), N2(1.25), N2(11.75)}, Lines(text, "TextBox8"))
        Assert.Equal({N2(0), N2(4), N2(4)}, Lines(text, "TextBox14"))
        Assert.Equal({N2(10.5), N2(5.25), N2(15.75)}, Lines(text, "TextBox10"))
    End Sub

    <Fact>
    Sub C104_EscondeGruposSemNomeEAlargaADescricao()
        Dim rpt As New C104
        ' Widths are read from the fresh report before SetToReport, because the assertions below
        ' expect SetToReport to change them.
        Dim descricao = rpt.Table1.Body.Columns(1).Width
        ' With two names, groupFF3 to groupFF10 (eight groups) have no name. Their summed widths
        ' are what the description column is expected to gain.
        Dim ganho = Enumerable.Range(3, 8).Select(Function(i) rpt.Table1.ColumnGroups.First(Function(g) g.Name = "groupFF" & i).ReportItem.Width.Value).Sum()
        rpt.SetToReport(C104Formula(New List(Of String) From {"311", "312"}))
        Dim text = Render.Text(rpt)

        Assert.Equal({"312"}, Lines(text, "txtFF2"))
        For i = 3 To 10
            Assert.Empty(Lines(text, "txtFF" & i))
            ' Each unused group ends up with exactly one filter, and its heading txtFF3 to txtFF10
            ' renders nothing.
            Assert.Single(rpt.Table1.ColumnGroups.First(Function(g) g.Name = "groupFF" & i).Filters)
        Next
        Assert.Empty(Lines(text, "TextBox14"))
        Assert.Empty(Lines(text, "TextBox28"))
        ' No total row is added here, so TextBox10 has just the two data rows.
        Assert.Equal(2, Lines(text, "TextBox10").Length)
        ' The description column (index 1) must grow by exactly the hidden width, compared in its
        ' own unit to six decimals. Its body cell in row 0 must then match the new column width.
        Assert.Equal(descricao.Value + ganho, rpt.Table1.Body.Columns(1).Width.To(descricao.Type).Value, 6)
        Assert.Equal(rpt.Table1.Body.Columns(1).Width, rpt.Table1.Body(0, 1).ReportItem.Width)
    End Sub

    <Fact>
    Sub C104_DezNomesOuMaisNaoEscondeNadaEIgnoraOsExcedentes()
        Dim rpt As New C104
        Dim descricao = rpt.Table1.Body.Columns(1).Width
        ' Eleven names against ten groups. F10 fills the last heading and F11 appears nowhere. No
        ' group gets a filter, and the description width stays as designed.
        Dim nomes = Enumerable.Range(1, 11).Select(Function(i) "F" & i).ToList()
        rpt.SetToReport(C104Formula(nomes))
        Dim text = Render.Text(rpt)
        Assert.Equal({"F10"}, Lines(text, "txtFF10"))
        Assert.DoesNotContain("F11", text)
        Assert.Equal(descricao, rpt.Table1.Body.Columns(1).Width)
        Assert.All(rpt.Table1.ColumnGroups, Sub(g) Assert.Empty(g.Filters))
    End Sub

    <Fact>
    Sub C104Formula_TotaisArredondamPorColunaENomeDesconhecidoEIgnorado()
        Dim nomes As New List(Of String) From {"A", "B"}
        Dim f As New C104.Formula With {.NomesColunas = nomes}
        Dim l1 As New C104.Formula.Linhas(nomes)
        ' "X" is not in the name list, so SetValor drops it and the total for "X" stays 0.
        l1.SetValor("A", 0.125)
        l1.SetValor("X", 99)
        Dim l2 As New C104.Formula.Linhas(nomes)
        l2.SetValor("B", 2.004)
        f.Dados.AddRange({l1, l2})

        ' Column totals are rounded to two decimals with the midpoint going up: 0.125 gives 0.13
        ' and 2.004 gives 2.0. TotalMes of l1 is rounded the same way.
        Assert.Equal(0.13, f.GetTotalColuna("A"))
        Assert.Equal(2.0, f.GetTotalColuna("B"))
        Assert.Equal(0.0, f.GetTotalColuna("X"))
        Assert.Equal(0.13, l1.TotalMes)
        ' The list overload totals only the rows it is given: l2 has 2.004 in B (2.0) and nothing
        ' in A (0).
        Assert.Equal(2.0, f.GetTotalColuna(New List(Of C104.Formula.Linhas) From {l2}, "B"))
        Assert.Equal(0.0, f.GetTotalColuna(New List(Of C104.Formula.Linhas) From {l2}, "A"))
        ' TemValores is True once any value is set, and False on a fresh row.
        Assert.True(l1.TemValores())
        Assert.False(New C104.Formula.Linhas(nomes).TemValores())
    End Sub

    <Fact>
    Sub C104Formula_AtualizaTotaisColunasEscreveCadaColunaNaLinhaDada()
        Dim nomes As New List(Of String) From {"A", "B", "C"}
        Dim f As New C104.Formula With {.NomesColunas = nomes}
        Dim l1 As New C104.Formula.Linhas(nomes)
        l1.SetValor("A", 1.5) : l1.SetValor("C", 3)
        Dim l2 As New C104.Formula.Linhas(nomes)
        l2.SetValor("A", 2) : l2.SetValor("B", 0.5)
        f.Dados.AddRange({l1, l2})

        Dim total As New C104.Formula.Linhas(nomes)
        ' Writes each column total into Valor1, Valor2 and Valor3 in name order. A is 1.5 + 2 =
        ' 3.5, B is 0.5 and C is 3, so TotalMes is 3.5 + 0.5 + 3 = 7.
        f.AtualizaTotaisColunas(total)
        Assert.Equal({3.5, 0.5, 3.0}, {total.Valor1, total.Valor2, total.Valor3})
        Assert.Equal(7.0, total.TotalMes)

        Dim parcial As New C104.Formula.Linhas(nomes)
        ' With a subset of rows only l2 is summed, so C, which only l1 has, comes out as 0.
        f.AtualizaTotaisColunas(New List(Of C104.Formula.Linhas) From {l2}, parcial)
        Assert.Equal({2.0, 0.5, 0.0}, {parcial.Valor1, parcial.Valor2, parcial.Valor3})
    End Sub

    ' ---- C105 to C108 ----

    <Fact>
    Sub C105_MostraAlteracoesComContaCredito()
        SetEscola()
        Dim rpt As New C105
        Dim f As New C105.Formula With {.Ano = "2026", .FonteFinanciamento = "311"}
        f.Dados.Add(New C105.Formula.Linhas With {.NumAO = "AO-1", .Atividade = "A01", .ContaDeb = "0221", .contaCred = "0222", .Valor = 250.75})
        f.Dados.Add(New C105.Formula.Linhas With {.NumAO = "AO-2", .Atividade = "A02", .ContaDeb = "0223", .contaCred = "0224", .Valor = 100})
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        AssertHeader(text, "C105")
        Assert.Equal({"AO-1", "AO-2"}, Lines(text, "TextBox4"))
        ' contaCred renders in TextBox22.
        Assert.Equal({"0222", "0224"}, Lines(text, "TextBox22"))
        Assert.Equal({"A01", "A02"}, Lines(text, "TextBox14"))
        Assert.Equal({N2(250.75), N2(100)}, Lines(text, "TextBox24"))
    End Sub

    <Fact>
    Sub C105_EscondeColAtividadeTiraAColunaEAlargaAClassificacao()
        SetEscola()
        Dim rpt As New C105
        ' Column 5's width and group5's width are read before SetToReport. Hiding the activity
        ' column must add group5's width, in column 5's unit, to column 5. Meanwhile txt5 and
        ' TextBox14 stop rendering and CEconomica still shows.
        Dim antes = rpt.Table1.Body.Columns(5).Width
        Dim atividade = rpt.Table1.ColumnGroups.First(Function(g) g.Name = "group5").ReportItem.Width
        Dim f As New C105.Formula With {.EscondeColAtividade = True}
        f.Dados.Add(New C105.Formula.Linhas With {.NumAO = "AO-1", .Atividade = "A01", .CEconomica = "02.01"})
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        Assert.Empty(Lines(text, "txt5"))
        Assert.Empty(Lines(text, "TextBox14"))
        Assert.Equal({"02.01"}, Lines(text, "TextBox16"))
        Assert.Equal(antes.Value + atividade.To(antes.Type).Value, rpt.Table1.Body.Columns(5).Width.Value, 6)
    End Sub

    <Fact>
    Sub C106_FrasePorOmissaoEPontos()
        SetEscola()
        Dim rpt As New C106
        ' The default sentence is built from DataReuniao, Hora and Sala. "pelas 18 horas" and "na
        ' sala 12" go between the date and the closing phrase.
        Dim f As New C106.Formula With {.TipoConvocatoria = "Conselho", .DataReuniao = "15-04-2026", .Hora = "18", .Sala = "12"}
        f.Dados.Add(New C106.Formula.Linhas With {.NumeroPonto = "1", .DescricaoPonto = "Ata"})
        f.Dados.Add(New C106.Formula.Linhas With {.NumeroPonto = "2", .DescricaoPonto = "Contas"})
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        AssertHeader(text, "C106")
        Assert.Equal({"Está convocado para uma reunião a realizar no dia 15-04-2026, pelas 18 horas, na sala 12, com a seguinte ordem de trabalhos:"},
                     Lines(text, "TextBox5"))
        ' Each agenda line joins NumeroPonto and DescricaoPonto with " - ".
        Assert.Equal({"1 - Ata", "2 - Contas"}, Lines(text, "TextBox2"))
    End Sub

    <Fact>
    Sub C106_SemHoraSemSalaOuComTexto()
        Dim rpt As New C106
        ' With Hora unset and Sala holding only spaces, both clauses are dropped, so a
        ' whitespace-only Sala counts as missing. TextBox5.Value is read directly, without
        ' rendering.
        rpt.SetToReport(New C106.Formula With {.DataReuniao = "15-04-2026", .Sala = "  "})
        Assert.Equal("Está convocado para uma reunião a realizar no dia 15-04-2026, com a seguinte ordem de trabalhos:", rpt.TextBox5.Value)

        rpt = New C106
        ' A non-empty Texto replaces the whole default sentence, even when a date and hour are
        ' set.
        rpt.SetToReport(New C106.Formula With {.DataReuniao = "15-04-2026", .Hora = "18", .Texto = "Reunião extraordinária."})
        Assert.Equal("Reunião extraordinária.", rpt.TextBox5.Value)
    End Sub

    <Fact>
    Sub C107_MostraAtaEAssinaturas()
        SetEscola()
        Dim rpt As New C107
        rpt.SetToReport(New C107.Formula With {.TituloRelatorio = "Ata", .NumAta = "12", .Texto = "Reuniu o conselho.",
            .Presidente = "João", .Secretario = "Maria", .VicePresidente = "Luís"})
        Dim text = Render.Text(rpt)
        AssertHeader(text, "C107")
        ' NumAta is shown after the fixed words "Ata número".
        Assert.Equal({"Ata número 12"}, Lines(text, "TextBox1"))
        Assert.Equal({"Reuniu o conselho."}, Lines(text, "TextBox5"))
        Assert.Equal({"João"}, Lines(text, "TextBox6"))
        Assert.Equal({"Maria"}, Lines(text, "TextBox351"))
    End Sub

    <Fact>
    Sub C108_MostraCabecalhoEAlunos()
        SetEscola()
        Dim rpt As New C108
        Dim f As New C108.Formula With {.AnoLetivo = "2025/2026", .Descricao = "Refeições", .Produto = "Senhas", .Observacoes = "Escalão A"}
        f.Dados.Add(New C108.Formula.Linhas With {.Processo = "1001", .Nome = "Inês", .Valor = 12.5})
        f.Dados.Add(New C108.Formula.Linhas With {.Processo = "1002", .Nome = "Tiago", .Valor = 7.25})
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        AssertHeader(text, "C108")
        Assert.Equal({"2025/2026"}, Lines(text, "txtAnoLetivo"))
        Assert.Equal({"Senhas"}, Lines(text, "txtProduto"))
        Assert.Equal({"Inês", "Tiago"}, Lines(text, "TextBox10"))
        Assert.Equal({N2(12.5), N2(7.25)}, Lines(text, "TextBox7"))
    End Sub

    ' ---- MA01, MA02, MapaEtiquetas ----

    <Fact>
    Sub MA01_MostraContasEDatas()
        SetEscola()
        Dim rpt As New MA01
        Dim f As New MA01.Formula With {.TituloRelatorio = "Mapa", .DataAno = "31-12-2025", .DataAnoAnterior = "31-12-2024"}
        f.Linha.Add(New MA01.Formula.Linhas With {.Conta = "6321", .Descricao = "Docente", .ValorN = "10,00", .ValorN1 = "9,00"})
        f.Linha.Add(New MA01.Formula.Linhas With {.Conta = "6322", .Descricao = "Não docente", .ValorN = "4,00", .ValorN1 = "3,00"})
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        AssertHeader(text, "MA01")
        Assert.Equal({"31-12-2025"}, Lines(text, "txtDataAnoN"))
        Assert.Equal({"6321", "6322"}, Lines(text, "TextBox10"))
        Assert.Equal({"Docente", "Não docente"}, Lines(text, "TextBox12"))
        Assert.Equal({"10,00", "4,00"}, Lines(text, "TextBox15"))
    End Sub

    <Fact>
    Sub MA02_MostraPessoalETotais()
        SetEscola()
        Dim rpt As New MA02
        Dim f As New MA02.Formula With {.Ano = "2025", .Total_SalarioBase = "32 000,00", .Total_TotalRemun = "35 000,00",
            .Total_FundoPreviPensoesPessoal_Valor = "1 700,00"}
        f.Dados.Add(New MA02.Formula.Linhas With {.Nome = "Ana", .SalarioBase = "21 000,00", .TotalRemun = "23 000,00", .Observacoes = "-"})
        f.Dados.Add(New MA02.Formula.Linhas With {.Nome = "Bruno", .SalarioBase = "11 000,00", .TotalRemun = "12 000,00", .Observacoes = "Meio tempo"})
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)
        AssertHeader(text, "MA02")
        ' TextBox46 shows this title without it being set on the formula.
        Assert.Equal({"B36 - Relatório anual"}, Lines(text, "TextBox46"))
        Assert.Equal({"Ana", "Bruno"}, Lines(text, "TextBox2"))
        Assert.Equal({"21 000,00", "11 000,00"}, Lines(text, "TextBox5"))
        ' Skip(1) drops the first row's line, so only Bruno's "Meio tempo" is compared.
        Assert.Equal({"Meio tempo"}, Lines(text, "TextBox70").Skip(1))
        ' The totals are strings given on the formula and appear as given.
        Assert.Equal({"32 000,00"}, Lines(text, "TextBox80"))
        Assert.Equal({"35 000,00"}, Lines(text, "TextBox91"))
        Assert.Equal({"1 700,00"}, Lines(text, "TextBox97"))
    End Sub

    <Fact>
    Sub MapaEtiquetas_PoeOsCodigosEmLinhasDeNumColunas()
        Dim d As New MapaEtiquetas.Dados With {.AlturaBarra_mm = 25, .NumColunas = 3, .MargemEsq_mm = 10, .MargemDir_mm = 20}
        ' Seven codes in rows of three. Codes shorter than twelve digits are left-padded with
        ' zeros to twelve, so "42" becomes "000000000042"; the twelve- and thirteen-digit codes
        ' stay as given. Each label carries its column index, so Barc0, Barc1 and Barc2 repeat,
        ' and the seventh code starts a third row.
        d.LstCodigos.AddRange({"123456789012", "42", "5601234567890", "7", "8", "9", "10"})
        Dim rpt As New MapaEtiquetas(d)
        Dim text = Render.Text(rpt)

        ' Splits on LF, drops empty lines and trims a trailing CR, so the comparison holds for
        ' either line ending.
        Dim codigos = text.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) l.TrimEnd(ChrW(13))).ToArray()
        Assert.Equal({"Barc0: 123456789012", "Barc1: 000000000042", "Barc2: 5601234567890",
                      "Barc0: 000000000007", "Barc1: 000000000008", "Barc2: 000000000009",
                      "Barc0: 000000000010"}, codigos)
        Dim barras = rpt.Panel1.Items.OfType(Of Telerik.Reporting.Barcode)().ToList()
        ' A panel width of 180 split across three columns gives 60 per barcode. The second barcode
        ' sits one column over, at X 60. The seventh is in row index 2, at Y 2 × 25 = 50.
        Assert.Equal(180.0, rpt.Panel1.Width.Value, 6)
        Assert.Equal(60.0, barras(1).Width.Value, 6)
        Assert.Equal(60.0, barras(1).Location.X.Value, 6)
        Assert.Equal(50.0, barras(6).Location.Y.Value, 6)
        ' The left and right margins come from MargemEsq_mm and MargemDir_mm.
        Assert.Equal(10.0, rpt.PageSettings.Margins.Left.Value)
        Assert.Equal(20.0, rpt.PageSettings.Margins.Right.Value)
    End Sub

    <Fact>
    Sub MapaEtiquetas_SemColunasPoeCadaCodigoNumaLinha()
        ' NumColunas 0 puts every code on its own row. Both barcodes are Barc0 with width 0, and
        ' the second sits at Y 1 × 20 = 20.
        Dim d As New MapaEtiquetas.Dados With {.AlturaBarra_mm = 20, .NumColunas = 0}
        d.LstCodigos.AddRange({"1", "2"})
        Dim rpt As New MapaEtiquetas(d)
        Dim barras = rpt.Panel1.Items.OfType(Of Telerik.Reporting.Barcode)().ToList()
        Assert.Equal(2, barras.Count)
        Assert.Equal(0.0, barras(0).Width.Value)
        Assert.Equal(20.0, barras(1).Location.Y.Value, 6)
        Assert.Equal({"Barc0: 000000000001", "Barc0: 000000000002"},
                     Render.Text(rpt).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) l.TrimEnd(ChrW(13))))
    End Sub

End Class
