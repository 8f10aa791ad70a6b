Imports Relatorios.Contabilidade
Imports Xunit

''' <summary>
''' Each job test fills a Formula, hands it to a report with SetToReport, renders it to text and
''' checks the values under given item names. The later tests check the Formula totals directly or
''' show that hidden parts leave no trace.
''' </summary>
Public Class C004aC052Tests

    ''' <summary>
    ''' These signature and place values are shared by both C004 tests. The first test expects them
    ''' joined into the sentence checked in TextBox547.
    ''' </summary>
    Private Shared Function Assinaturas() As C004.Formula
        Return New C004.Formula With {.Responsavel = "Ana", .ConselheiroAdministracao = "Rui", .Localidade = "Vila",
            .OresponsavelEmDia = "3", .OresponsavelEmMes = "março", .OresponsavelEmAno = "2026"}
    End Function

    ' ---- one test a job ----

    <Fact>
    Sub C004_MostraEscolaDocumentoLinhasETotais()
        SetEscola()
        Dim f = Assinaturas()
        ' The totals are set directly and agree with each other: 15 + 3.45 = 18.45, which is the
        ' value TextBox56 is expected to show.
        f.NumReq = "14 / 2026" : f.Fornecedor = "Papelaria" : f.TotalSemIva = 15 : f.TotalIva = 3.45 : f.TotalComIva = 18.45
        f.LinhasReport = New List(Of C004.Formula.Linhas) From {
            New C004.Formula.Linhas With {.Quantidade = "2", .Descricao = "Papel", .PrecoUn = 2.5, .PrecoSemIva = 5},
            New C004.Formula.Linhas With {.Quantidade = "1", .Descricao = "Tinta", .PrecoUn = 10, .PrecoSemIva = 10}}
        Dim rpt As New C004
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)

        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        ' No title is set on f here, unlike C011 where TextBox332 shows TituloRelatorio, so this
        ' text is expected without the test supplying it.
        Assert.Equal({"Documento do RDF"}, Lines(text, "TextBox332"))
        Assert.Equal({"14 / 2026"}, Lines(text, "TextBox26"))
        Assert.Equal({"Papel", "Tinta"}, Lines(text, "TextBox4"))
        ' PrecoSemIva is 5 and 10, whole numbers, yet two decimal places are expected, one value
        ' per row in the order the rows were added.
        Assert.Equal({"5.00", "10.00"}, Lines(text, "TextBox36").Select(AddressOf Dot).ToArray())
        Assert.Equal({"18.45"}, Lines(text, "TextBox56").Select(AddressOf Dot).ToArray())
        ' The sentence is built from Localidade, OresponsavelEmDia, OresponsavelEmMes and
        ' OresponsavelEmAno as set in Assinaturas.
        Assert.Equal({"Em Vila, 3 de março de 2026"}, Lines(text, "TextBox547"))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub C022_MostraDadosResumoSetoresECaixa()
        SetEscola()
        Dim f As New C022.Formula With {.Localidade = "Vila", .MostraResumo = True, .MostraSetores = True, .MostraSaldoMedida = True}
        ' The first of the nine values is what TextBox2 is expected to show for each row, in the
        ' order the rows were added.
        f.LstDados.Add(New C022.Formula.Linhas("D.01", "311", "A1", "100", "80", "30", "50", "5", "2"))
        f.LstDados.Add(New C022.Formula.Linhas("D.02", "513", "A2", "200", "150", "70", "80", "7", "3"))
        ' The summary row and TotaisRubricas both carry 300 in the first place, and TextBox40 is
        ' expected to show 300. The PorFFAtiv totals start at 301 instead, so TextBox92 can be
        ' told apart from TextBox40.
        f.LstResumo.Add(New C022.Formula.Linhas("", "311", "", "300", "230", "100", "130", "12", "5"))
        f.LstCaixa.Add(New C022.Formula.LinhasLivroCaixa("Caixa 1", "40", "39", "1"))
        f.LstSetor = New List(Of C022.Formula.LinhasSetor) From {New C022.Formula.LinhasSetor("Bar", "311", "10", "4", "6", "0", "0")}
        f.SetTotaisRubricas("300", "230", "100", "130", "12", "5")
        f.SetTotaisRubricasPorFFAtiv("301", "231", "101", "131", "13", "6")
        ' The first medida value, 17, is what TextBox19 is expected to show once MostraSaldoMedida
        ' is set.
        f.SetTotaisMedida("17", "19", "95", "96", "102")
        Dim rpt As New C022
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)

        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"Mapa de discriminação de saldos"}, Lines(text, "TextBox332"))
        Assert.Equal({"D.01", "D.02"}, Lines(text, "TextBox2"))
        Assert.Equal({"300"}, Lines(text, "TextBox40"))
        Assert.Equal({"301"}, Lines(text, "TextBox92"))
        ' This text comes from the single LstSetor row, which shows only because MostraSetores is
        ' set.
        Assert.Equal({"Bar"}, Lines(text, "TextBox70"))
        Assert.Equal({"Caixa 1"}, Lines(text, "TextBox37"))
        Assert.Equal({"17"}, Lines(text, "TextBox19"))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub C022a_MostraDadosEResumo()
        SetEscola()
        Dim f As New C022a.Formula With {.Localidade = "Vila", .MostraResumo = True}
        ' The data and totals are the same as in the C022 test, but the 301 total is expected in
        ' TextBox28 here, where C022 shows it in TextBox92.
        f.LstDados.Add(New C022a.Formula.Linhas("D.01", "311", "A1", "100", "80", "30", "50", "5", "2"))
        f.LstDados.Add(New C022a.Formula.Linhas("D.02", "513", "A2", "200", "150", "70", "80", "7", "3"))
        f.LstResumo.Add(New C022a.Formula.Linhas("", "311", "", "300", "230", "100", "130", "12", "5"))
        f.SetTotaisRubricas("300", "230", "100", "130", "12", "5")
        f.SetTotaisRubricasPorFFAtiv("301", "231", "101", "131", "13", "6")
        Dim rpt As New C022a
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)

        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"D.01", "D.02"}, Lines(text, "TextBox2"))
        Assert.Equal({"300"}, Lines(text, "TextBox40"))
        Assert.Equal({"301"}, Lines(text, "TextBox28"))
        ' The test never sets the report's code, so TextBox331 is expected to carry the name C022a
        ' from the report itself.
        Assert.Equal({"C022a"}, Lines(text, "TextBox331"))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub C022s_MostraResumoETotaisPorFF()
        SetEscola()
        Dim f As New C022s.Formula With {.Localidade = "Vila"}
        ' Each row takes ten values: the second (311, 513) is expected in TextBox25 and the tenth
        ' (1, 4) in TextBox2.
        f.LstResumo.Add(New C022s.Formula.Linhas("D.01", "311", "A1", "100", "80", "30", "50", "5", "2", "1"))
        f.LstResumo.Add(New C022s.Formula.Linhas("D.02", "513", "A2", "200", "150", "70", "80", "7", "3", "4"))
        ' Seven totals: the first, 300, is expected in TextBox92. The expected 5 matches both the
        ' sixth and the seventh value, so the check in TextBox3 cannot tell which of the two it
        ' shows.
        f.SetTotaisRubricasPorFFAtiv("300", "230", "100", "130", "12", "5", "5")
        Dim rpt As New C022s
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)

        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"311", "513"}, Lines(text, "TextBox25"))
        Assert.Equal({"1", "4"}, Lines(text, "TextBox2"))
        Assert.Equal({"300"}, Lines(text, "TextBox92"))
        Assert.Equal({"5"}, Lines(text, "TextBox3"))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub C031_MostraCertidaoComGerenciaEDeposito()
        SetEscola()
        Dim rpt As New C031
        ' Cofre and Deposito add up to Total: 10.5 + 89.5 = 100. Each of the two parts is checked
        ' with two decimal places.
        rpt.SetToReport(New C031.Formula With {.Cofre = 10.5, .Deposito = 89.5, .Total = 100, .Concelho = "Vila",
                                               .Gerencia = "2025", .DiaMesFim = "31 de dezembro", .Ano = "2026"})
        Dim text = Render.Text(rpt)

        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        ' Gerencia and DiaMesFim are expected inside a longer sentence, so only that part of the
        ' line is checked.
        Assert.Contains("gerência de 2025, que findou em 31 de dezembro", Lines(text, "TextBox10")(0))
        Assert.Equal({"10.50"}, Lines(text, "TextBox11").Select(AddressOf Dot).ToArray())
        Assert.Equal({"89.50"}, Lines(text, "TextBox1").Select(AddressOf Dot).ToArray())
        ' The year is expected after the upper-case words ANO DE.
        Assert.Equal({"ANO DE 2026"}, Lines(text, "TextBox13"))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub C032_MostraLinhasESomaAsColunas()
        SetEscola()
        ' Valor is text with a comma, and the two Coluna values add up to 10.5 + 20.25 = 30.75,
        ' which TextBox3 is expected to show. The second report below sets neither, and TextBox3
        ' then shows 0.00.
        Dim f As New C032.Formula With {.Escola = "Escola de Teste", .Ano = "2026", .Valor = "30,75",
            .LstDados = New List(Of C032.Formula.Linhas) From {
                New C032.Formula.Linhas With {.Descricao = "Propinas", .Coluna = 10.5},
                New C032.Formula.Linhas With {.Descricao = "Refeições", .Coluna = 20.25}}}
        Dim rpt As New C032
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)

        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"Propinas", "Refeições"}, Lines(text, "TextBox19"))
        Assert.Equal({"30.75"}, Lines(text, "TextBox3").Select(AddressOf Dot).ToArray())
        Assert.DoesNotContain("#ERROR", text)

        ' Handed a Formula with no rows, it renders with an empty list and a zero total.
        Dim semLinhas As New C032
        semLinhas.SetToReport(New C032.Formula With {.Escola = "Escola de Teste"})
        Dim vazio = Render.Text(semLinhas)
        ' Without rows the detail box writes no line at all, while the footer total still writes
        ' one.
        Assert.Empty(Lines(vazio, "TextBox19"))
        Assert.Equal({"0.00"}, Lines(vazio, "TextBox3").Select(AddressOf Dot).ToArray())
    End Sub

    <Fact>
    Sub C034_MostraGuiasCabecalhosETotais()
        SetEscola()
        ' Coluna1 and Coluna2 here are header texts. Only the first, IRS, is checked, in TextBox2.
        Dim f As New C034.Formula With {.GerenciaDe = "Gerência de 2026", .Coluna1 = "IRS", .Coluna2 = "ADSE"}
        f.LstDados.Add(New C034.Formula.Linhas With {.Guia = "G1", .Coluna1 = 10, .Coluna2 = 1.5, .Total = 11.5})
        ' The second row fills Coluna12, not Coluna2, and so column totals come out distinct.
        f.LstDados.Add(New C034.Formula.Linhas With {.Guia = "G2", .Coluna1 = 20, .Coluna12 = 2, .Total = 22})
        Dim rpt As New C034
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)

        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"Gerência de 2026"}, Lines(text, "TextBox8"))
        Assert.Equal({"IRS"}, Lines(text, "TextBox2"))
        Assert.Equal({"G1", "G2"}, Lines(text, "TextBox19"))
        ' Coluna1 sums 10 + 20 = 30. TextBox46 expects 2, the Coluna12 of the second row alone,
        ' rather than the Coluna2 sum of 1.5. TextBox47 expects the row totals 11.5 + 22 = 33.5.
        Assert.Equal({"30.00"}, Lines(text, "TextBox3").Select(AddressOf Dot).ToArray())
        Assert.Equal({"2.00"}, Lines(text, "TextBox46").Select(AddressOf Dot).ToArray())
        Assert.Equal({"33.50"}, Lines(text, "TextBox47").Select(AddressOf Dot).ToArray())
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub C035_MostraRubricasETotais()
        SetEscola()
        Dim f As New C035.Formula With {.Ano = "2025", .Mes = "Dezembro"}
        f.LstDados.Add(New C035.Formula.Dados With {.Rubrica = "Equipamento", .SaldoInicial = 100, .Reforcos = 20, .SaldoFinal = 120, .MostrarValores = True})
        f.LstDados.Add(New C035.Formula.Dados With {.Rubrica = "Cobranças", .SaldoInicial = 50, .Regularizacoes = -5, .SaldoFinal = 45, .MostrarValores = True})
        Dim rpt As New C035.Relatorio
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)

        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"Equipamento", "Cobranças"}, Lines(text, "TextBox85"))
        ' 150 is SaldoInicial 100 + 50, and 165 in TextBox84 is SaldoFinal 120 + 45.
        Assert.Equal({"150.00"}, Lines(text, "TextBox81").Select(AddressOf Dot).ToArray())
        Assert.Equal({"165.00"}, Lines(text, "TextBox84").Select(AddressOf Dot).ToArray())
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub C048a_MostraLinhasDoBalancete()
        SetEscola()
        Dim f As New C048a.Formula With {.FF = "311", .Folio = "12", .Atividade = "Ação social"}
        f.Dados.Add(New C048a.Formula.Linhas With {.ClEconomica = "02.01.02", .OrcCorrigido = 50, .Saldo = 38})
        ' The subtotal row, flagged with SubTotal, is expected in the same text boxes as the plain
        ' row, so each shows two lines with Saldo 38 each.
        f.Dados.Add(New C048a.Formula.Linhas With {.ClEconomica = "02.01", .OrcCorrigido = 50, .Saldo = 38, .SubTotal = True})
        Dim rpt As New C048a
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)

        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"02.01.02", "02.01"}, Lines(text, "TextBox2"))
        Assert.Equal({"38.00", "38.00"}, Lines(text, "TextBox31").Select(AddressOf Dot).ToArray())
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub C052_MostraRubricasResumoETotais()
        SetEscola()
        Dim f As New C052.Formula
        ' Each row takes the rubric, the FF, twelve monthly values and a total. The first row sums
        ' 1 to 12 = 78, the second twelve ones = 12, and TextBox30 is expected to show those
        ' totals.
        f.LstDados.Add(New C052.Formula.Linhas("D.01", "311", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "78"))
        f.LstDados.Add(New C052.Formula.Linhas("D.02", "311", "1", "1", "1", "1", "1", "1", "1", "1", "1", "1", "1", "1", "12"))
        f.LstResumo.Add(New C052.Formula.Linhas("", "311", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "90"))
        f.SetTotaisRubricas("2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "90")
        ' The summary row and SetTotaisRubricas share the values 2 to 13 and 90, so the checks in
        ' TextBox32 and TextBox44 cannot tell those two sources apart. The F suffix marks the
        ' per-FF totals apart from both.
        f.SetTotaisRubricasPorFF("2F", "3F", "4F", "5F", "6F", "7F", "8F", "9F", "10F", "11F", "12F", "13F", "90F")
        Dim rpt As New C052
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)

        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"D.01", "D.02"}, Lines(text, "TextBox2"))
        Assert.Equal({"78", "12"}, Lines(text, "TextBox30"))
        Assert.Equal({"2"}, Lines(text, "TextBox32"))
        Assert.Equal({"90"}, Lines(text, "TextBox44"))
        Assert.Equal({"311"}, Lines(text, "TextBox48"))
        Assert.Equal({"2F"}, Lines(text, "TextBox76"))
        Assert.Equal({"90F"}, Lines(text, "TextBox88"))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub C035Formula_TotaisSomamTodasAsLinhas()
        Dim f As New C035.Formula
        ' Totals: inicial 100 + 50 = 150, reforços 20 + 5 = 25, regularizações 2 − 7 = −5 and
        ' saldo final 122 + 48 = 170. The second row counts even though MostrarValores is False.
        f.LstDados.Add(New C035.Formula.Dados With {.SaldoInicial = 100, .Reforcos = 20, .Regularizacoes = 2, .SaldoFinal = 122, .MostrarValores = True})
        f.LstDados.Add(New C035.Formula.Dados With {.SaldoInicial = 50, .Reforcos = 5, .Regularizacoes = -7, .SaldoFinal = 48, .MostrarValores = False})

        Assert.Equal(150.0, f.IFtotal_inicial)
        Assert.Equal(25.0, f.IFtotal_reforcos)
        Assert.Equal(-5.0, f.IFtotal_regularizacoes)
        Assert.Equal(170.0, f.IFtotal_SaldoFinal)
    End Sub

    ' ---- the rules and branches the jobs rest on ----

    <Fact>
    Sub C004_FlagsEscondemNumCabContasSetorAssinaturasEData()
        SetEscola()
        Dim f = Assinaturas()
        f.NumCab = "4821" : f.Contas = "62" : f.Setor = "Secretaria"
        ' Each Mostra flag is paired with a value that the test set, so a hidden part shows up as
        ' the value missing from the whole text. Contas alone stays on and is expected in
        ' TextBox35.
        f.MostraNumCab = False : f.MostraContas = True : f.MostraSetor = False : f.MostraAssinatura = False : f.MostraDataImpressao = False
        Dim rpt As New C004
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)

        Assert.DoesNotContain("4821", text)
        Assert.Equal({"62"}, Lines(text, "TextBox35"))
        Assert.DoesNotContain("Secretaria", text)
        ' These two names are expected to produce no line at all once the signature and print-date
        ' flags are off.
        Assert.Empty(Lines(text, "TextBox545"))
        Assert.Empty(Lines(text, "TextBox330"))
        ' Turning the other parts off leaves the school header in place.
        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
    End Sub

    <Fact>
    Sub C022_SemResumoSetoresNemMedidasEssasPartesFicamDeFora()
        SetEscola()
        Dim f As New C022.Formula With {.MostraResumo = False, .MostraSetores = False, .MostraSaldoMedida = False}
        ' The summary row carries FF 999, a value found nowhere else, so its absence below proves
        ' the summary is hidden even though it has data.
        f.LstResumo.Add(New C022.Formula.Linhas("", "999", "", "1", "1", "1", "1", "1", "1"))
        ' The PorFFAtiv and medida totals are set, yet TextBox92 and TextBox19, which show them in
        ' the C022 test, are expected to be absent.
        f.SetTotaisRubricasPorFFAtiv("301", "231", "101", "131", "13", "6")
        f.SetTotaisMedida("17", "19", "95", "96", "102")
        Dim rpt As New C022
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)

        Assert.DoesNotContain("999", text)
        Assert.Empty(Lines(text, "TextBox92"))
        Assert.Empty(Lines(text, "TextBox19"))
        Assert.Empty(Lines(text, "TextBox70"))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub C052_TotaisPorRubricaEPorFFFicamApartados()
        Dim f As New C052.Formula
        f.SetTotaisRubricas("1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "78")
        ' Letters instead of numbers show that the per-FF setter fills its own properties and
        ' leaves the plain totals alone. The first value goes to January, the third to March, the
        ' twelfth to December and the thirteenth to the total.
        f.SetTotaisRubricasPorFF("a", "b", "c", "d", "e", "f", "g", "h", "i", "j", "k", "l", "z")

        Assert.Equal({"1", "3", "12", "78"}, {f.TotalJan, f.TotalMar, f.TotalDez, f.Total_Total})
        Assert.Equal({"a", "c", "l", "z"}, {f.TotalJanFF, f.TotalMarFF, f.TotalDezFF, f.Total_TotalFF})
    End Sub

    <Fact>
    Sub C032EC034_TotaisDoRodapeSomamAsLinhasDaLista()
        Dim f32 As New C032.Formula With {.LstDados = New List(Of C032.Formula.Linhas) From {
            New C032.Formula.Linhas With {.Coluna = 1.25}, New C032.Formula.Linhas With {.Coluna = 2.5}}}
        ' 1.25 + 2.5 = 3.75 over the two rows.
        Assert.Equal(3.75, f32.TotalColuna)

        Dim f34 As New C034.Formula
        f34.LstDados.Add(New C034.Formula.Linhas With {.Coluna5 = 4, .Coluna11 = 1, .Total = 5})
        f34.LstDados.Add(New C034.Formula.Linhas With {.Coluna5 = 6, .Total = 6})
        ' Coluna5 is 4 + 6 = 10, Coluna11 is set on the first row only and gives 1, and Coluna1,
        ' set on no row, gives 0.
        Assert.Equal(10.0, f34.Totais.Coluna5)
        Assert.Equal(1.0, f34.Totais.Coluna11)
        Assert.Equal(0.0, f34.Totais.Coluna1)
        ' Total is 5 + 6 = 11.
        Assert.Equal(11.0, f34.Totais.Total)
    End Sub

End Class
