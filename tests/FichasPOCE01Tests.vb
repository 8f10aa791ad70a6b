Imports Relatorios.Contabilidade
Imports Xunit

''' <summary>
''' Tests for the accounting reports. Each rendering test builds a Dados or Formula object, renders
''' it through Render.Text and reads values back by control name through Lines. Numbers go through
''' Dot before matching, so the expected values are written with a decimal point. Rendering tests
''' call SetEscola first; the formula and totals tests further down compute without it.
''' </summary>
Public Class FichasPOCE01Tests


    ''' <summary>
    ''' Builds an F4 asset whose acquisitions and additions total are the same value, so a test that
    ''' only checks the additions total gets the same sum from either field. The description is "Bem
    ''' " followed by the code, which the description box then shows.
    ''' </summary>
    Private Shared Function BemF4(codigo As String, bruto As Double, acrescimos As Double, final As Double) As RelatorioMapaBensInventariados_F4.Dados.Bem
        Return New RelatorioMapaBensInventariados_F4.Dados.Bem With {.classificacaoGeral_codigo = codigo, .classificacaoGeral_designacaoBem = "Bem " & codigo,
            .patrimonioInicial_bruto = bruto, .AcrescimosPatrimoniais_aquisicoes = acrescimos, .AcrescimosPatrimoniais_total = acrescimos, .PatrimonioFinal_bruto = final}
    End Function

    ' ---- one test a job ----

    <Fact>
    Sub F4_MostraCabecalhoBensETotais()
        ' SetEscola runs before every render in this class.
        SetEscola()
        ' The nine-character organic classification is spread one character per box, so
        ' txt_CO_OE_1 shows "1" and txt_CO_OE_9 shows "9".
        Dim d As New RelatorioMapaBensInventariados_F4.Dados With {.Ministerio = "Ministério da Educação", .Servico = "Agrupamento A", .EntidadeAfetataria = "EB A", .Ano = "2025", .ClassificacaoOrganica = "123456789"}
        d.Bens.Add(BemF4("2.3.1", 1200.5, 100, 1300.5))
        d.Bens.Add(BemF4("2.4.2", 300.25, 50, 350.25))
        ' Each detail box returns one line per asset, in the order the assets were added.
        Dim text = Render.Text(New RelatorioMapaBensInventariados_F4(d))

        Assert.Equal({"Ministério da Educação"}, Lines(text, "txt_Ministerio"))
        Assert.Equal({"EB A"}, Lines(text, "txt_EntidadeAfetataria"))
        Assert.Equal({"2025"}, Lines(text, "txt_ano"))
        Assert.Equal({"1"}, Lines(text, "txt_CO_OE_1"))
        Assert.Equal({"9"}, Lines(text, "txt_CO_OE_9"))
        Assert.Equal({"Bem 2.3.1", "Bem 2.4.2"}, Lines(text, "TextBox35"))
        ' Gross opening total: 1200.5 + 300.25 = 1500.75.
        Assert.Contains("1500.75", Dot(Lines(text, "TXT_VT1")(0)))
        ' Additions total: 100 + 50 = 150.00.
        Assert.Contains("150.00", Dot(Lines(text, "txt_VT6")(0)))
        ' Gross closing total: 1300.5 + 350.25 = 1650.75.
        Assert.Contains("1650.75", Dot(Lines(text, "txt_VT12")(0)))
        ' Any expression that fails to evaluate would leave "#ERROR" in the output, so its absence
        ' shows that every box resolved.
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub F4NumInv_MostraNumeroDeInventarioETotais()
        SetEscola()
        ' Here the classification is "987654321", so the first box shows "9". This shows that the
        ' boxes follow the string's characters, not their positions.
        Dim d As New RelatorioMapaBensInventariados_F4_NumInv.Dados With {.Ministerio = "ME", .Servico = "Agrupamento A", .EntidadeAfetataria = "EB B", .Ano = "2025", .ClassificacaoOrganica = "987654321"}
        d.Bens.Add(New RelatorioMapaBensInventariados_F4_NumInv.Dados.Bem With {.NumInventario = "INV-1", .classificacaoGeral_designacaoBem = "Mesa", .patrimonioInicial_liquido = 10.5, .DiminuicoesPatrimoniais_total = 2})
        d.Bens.Add(New RelatorioMapaBensInventariados_F4_NumInv.Dados.Bem With {.NumInventario = "INV-2", .classificacaoGeral_designacaoBem = "Cadeira", .patrimonioInicial_liquido = 4.25, .DiminuicoesPatrimoniais_total = 3})
        Dim text = Render.Text(New RelatorioMapaBensInventariados_F4_NumInv(d))

        ' This variant adds an inventory-number column ahead of the description.
        Assert.Equal({"INV-1", "INV-2"}, Lines(text, "TextBox17"))
        Assert.Equal({"EB B"}, Lines(text, "txt_EntidadeAfetataria"))
        Assert.Equal({"Mesa", "Cadeira"}, Lines(text, "TextBox35"))
        Assert.Equal({"9"}, Lines(text, "txt_CO_OE_1"))
        ' Net opening total: 10.5 + 4.25 = 14.75.
        Assert.Contains("14.75", Dot(Lines(text, "txt_VT2")(0)))
        ' Decreases total: 2 + 3 = 5.00.
        Assert.Contains("5.00", Dot(Lines(text, "txt_VT11")(0)))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub FichaAmortizacoes_MostraBensTipoVariacaoETotais()
        SetEscola()
        ' FatosPatrimoniaisAcrescimo = True should mark the increase box and leave the decrease
        ' box holding a single space.
        Dim d As New FichaAmortizacoes.Dados With {.Ministerio = "ME", .OrganismoServico = "Agrupamento A", .EntidadeAfetataria = "EB A",
            .Ano = "2025", .ClassificacaoOrganica = "123", .FatosPatrimoniaisAcrescimo = True}
        ' Each asset's variation type (RV, DE) is listed in its own box in the same row order.
        d.ListaBens.Add(New FichaAmortizacoes.Dados.Bem With {.NumInventario = "INV-10", .TipoVariacao = "RV", .ValoresAquisicao = 600.5, .Valor = 50.25, .AmortizacoesValores = 10})
        d.ListaBens.Add(New FichaAmortizacoes.Dados.Bem With {.NumInventario = "INV-11", .TipoVariacao = "DE", .ValoresAquisicao = 200, .Valor = 10, .AmortizacoesValores = 2.5})
        Dim text = Render.Text(New FichaAmortizacoes(d))

        Assert.Equal({"EB A"}, Lines(text, "txt_EntidadeAfetataria"))
        Assert.Equal({"INV-10", "INV-11"}, Lines(text, "TextBox18"))
        Assert.Equal({"RV", "DE"}, Lines(text, "TextBox30"))
        Assert.Equal({"X"}, Lines(text, "TXT_Acrescimo"))
        Assert.Equal({" "}, Lines(text, "TXT_Diminuicao"))
        ' The footnote box is checked only for its "a)" prefix, so its wording can change without
        ' breaking the test.
        Assert.StartsWith("a)", Lines(text, "TextBox522")(0))
        ' Acquisition total: 600.5 + 200 = 800.50.
        Assert.Contains("800.50", Dot(Lines(text, "txt_VT1")(0)))
        ' Value total: 50.25 + 10 = 60.25.
        Assert.Contains("60.25", Dot(Lines(text, "txt_VT3")(0)))
        ' Amortization total: 10 + 2.5 = 12.50.
        Assert.Contains("12.50", Dot(Lines(text, "txt_VT8")(0)))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub FichaInventario_MostraBensMarcasETotais()
        SetEscola()
        ' ALTERACAO = True marks the alteration box, and the increase box stays blank.
        Dim d As New FichaInventario.Dados With {.MINISTERIO = "ME", .SERVICO_ORGANISMO = "Agrupamento A", .ENTIDADE_AFETATARIA = "EB A",
            .CLASSIFICACAO_ORGANICA = "112233445", .ANO = "2025", .ALTERACAO = True}
        d.ListaBens.Add(New FichaInventario.Dados.BEM With {.NumInventario = "INV-20", .Descricao = "Quadro", .Valor = 1500.5, .AbateValor = 0, .ValorPatrimonialAtualizado = 1620.75})
        d.ListaBens.Add(New FichaInventario.Dados.BEM With {.NumInventario = "INV-21", .Descricao = "Fotocopiadora", .Valor = 800, .AbateValor = 75.5, .ValorPatrimonialAtualizado = 760})
        Dim text = Render.Text(New FichaInventario(d))

        Assert.Equal({"Agrupamento A"}, Lines(text, "txt_ServicoOrganismo"))
        Assert.Equal({"Quadro", "Fotocopiadora"}, Lines(text, "TextBox80"))
        Assert.Equal({"X"}, Lines(text, "txt_alteracao"))
        ' The blank box is trimmed before comparing, so it passes whether it renders as empty or
        ' as spaces.
        Assert.Equal({""}, Lines(text, "TXT_Acrescimo").Select(Function(s) s.Trim()))
        Assert.StartsWith("a)", Lines(text, "TextBox3")(0))
        Assert.StartsWith("e)", Lines(text, "TextBox12")(0))
        ' Value total: 1500.5 + 800 = 2300.50.
        Assert.Contains("2300.50", Dot(Lines(text, "TXT_VT1")(0)))
        ' Updated patrimonial value total: 1620.75 + 760 = 2380.75.
        Assert.Contains("2380.75", Dot(Lines(text, "TXT_VT6")(0)))
        ' Write-off total: 0 + 75.5 = 75.50.
        Assert.Contains("75.50", Dot(Lines(text, "TXT_VT10")(0)))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub FichaIdMoveis_UmaFichaPorDados()
        SetEscola()
        ' Only the first record carries photo bytes and the requisition fields. This lets the test
        ' tell a filled record from an empty one.
        Dim a As New FichaIdMoveis.Dados With {.Ministerio = "ME", .Capitulo = "01", .IDENTIFICACAOBEM_DesignacaoReferenciaBem = "Projetor",
            .IDENTIFICACAOBEM_RequisicaoOficial = "R1", .IDENTIFICACAOBEM_RequisicaoOficial_Livro = "L2", .NOTASADICIONAIS = "Nota A",
            .OBSERVACOESESPECIAIS_fotografia = Convert.FromBase64String("iVBORw0KGgoAAAANSUhEUgAAAAQAAAACCAIAAADwyuo0AAAAEElEQVR4nGNQcGiAIwZkDgBYGgcBJ5S78gAAAABJRU5ErkJggg==")}
        Dim b As New FichaIdMoveis.Dados With {.Ministerio = "ME", .Capitulo = "02", .IDENTIFICACAOBEM_DesignacaoReferenciaBem = "Secretária", .NOTASADICIONAIS = "Nota B"}

        ' The list constructor renders one card per Dados, in list order, so each per-card box
        ' yields two lines.
        Dim text = Render.Text(New FichaIdMoveis(New List(Of FichaIdMoveis.Dados) From {a, b}))
        Assert.Equal({"01", "02"}, Lines(text, "txt_1"))
        Assert.Equal({"2. Designação e referência do bem: Projetor", "2. Designação e referência do bem: Secretária"}, Lines(text, "TextBox60"))
        ' The requisition line keeps its labels and spacing even when the date is empty, which
        ' leaves "Data: " at the end.
        Assert.Equal("Requisição oficial: R1  Livro: L2  Data: ", Lines(text, "TextBox96")(0))
        Assert.Equal({"10. Notas adicionais: Nota A", "10. Notas adicionais: Nota B"}, Lines(text, "TextBox130"))
        ' The record with photo bytes reports an image of the expected size, and the record
        ' without them reports no image.
        Assert.Equal({"image 4x2", "(no image)"}, Lines(text, "pbFotografia"))
        Assert.DoesNotContain("#ERROR", text)

        ' The single-Dados constructor gives one card.
        Assert.Equal({"01"}, Lines(Render.Text(New FichaIdMoveis(a)), "txt_1"))
        ' The parameterless constructor must still render without errors, leaving the ministry box
        ' blank.
        Dim vazia = Render.Text(New FichaIdMoveis())
        Assert.Equal({""}, Lines(vazia, "txtMinisterio").Select(Function(s) s.Trim()))
        Assert.DoesNotContain("#ERROR", vazia)
    End Sub

    <Fact>
    Sub POCE01_MostraEscolaListasESomas()
        SetEscola()
        ' The school name and address asserted below are not fields of the formula. They come from
        ' what SetEscola set before rendering.
        Dim f As New POCE01.Formula With {.Ano = "2025", .Responsavel = "Ana"}
        f.ListaDados_13a11.Add(New POCE01.Formula.DadosExercicios With {.Activo = "Caixa", .Exercicios_N_AB = 60.5, .Exercicios_N_AL = 60.5, .Exercicios_N1_AL = 50})
        f.ListaDados_13a11.Add(New POCE01.Formula.DadosExercicios With {.Activo = "Depósitos", .Exercicios_N_AB = 40.25, .Exercicios_N_AL = 40.25, .Exercicios_N1_AL = 30})
        f.ListaDados_151a18.Add(New POCE01.Formula.DadosExercicios With {.Activo = "Títulos", .Exercicios_N_AB = 9, .Exercicios_N_AP = 7, .Exercicios_N_AL = 2})
        f.ListaDados_51a56.Add(New POCE01.Formula.DadosExercicios2 With {.Activo = "Património", .Exercicios_N = 90, .Exercicios_N1 = 80})
        f.ListaDados_29.Add(New POCE01.Formula.DadosExercicios2 With {.Activo = "Provisões", .Exercicios_N = 12.75, .Exercicios_N1 = 0})
        f.ListaDados_271a272.Add(New POCE01.Formula.DadosExercicios With {.Activo = "Acréscimos", .Exercicios_N_AP = 5.5})
        Dim rpt As New POCE01.Relatorio
        ' The formula has to be passed to the report through SetToReport before rendering.
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)

        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"Rua A"}, Lines(text, "txtMoradaEscola"))
        Assert.Equal({"Ano: 2025"}, Lines(text, "TextBox2"))
        Assert.Equal({"Caixa", "Depósitos"}, Lines(text, "TextBox149"))
        ' The AB subtotal under the 13a11 list is that list's own sum, not the 151a18 amortizations.
        Assert.Contains("100.75", Dot(Lines(text, "TextBox157")(0)))
        ' This box holds the amortization figure from the 151a18 list. Only a fragment is checked,
        ' so the exact number format does not matter.
        Assert.Contains(",7)", Lines(text, "TextBox139")(0))
        ' Combined gross of both asset lists: 60.5 + 40.25 + 9 = 109.75.
        Assert.Contains("109.75", Dot(Lines(text, "TextBox176")(0)))
        ' Equity plus provisions: 90 + 12.75 = 102.75.
        Assert.Contains("102.75", Dot(Lines(text, "TextBox544")(0)))
        ' Each value column of the 271a272 list shows its own field.
        Assert.Contains("5.5)", Dot(Lines(text, "TextBox170")(0)))
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    ' ---- the rules the jobs rest on ----

    <Fact>
    Sub POCE01Formula_SomaCadaColunaDaSuaLista()
        ' These tests use only the formula's sum properties, with no rendering.
        Dim f As New POCE01.Formula
        ' Every row of the 13a11 list gets AP = 100, and no asserted total includes it. A total
        ' that picked up that column would miss its value by 200.
        f.ListaDados_13a11.Add(New POCE01.Formula.DadosExercicios With {.Exercicios_N_AB = 10, .Exercicios_N_AP = 100, .Exercicios_N_AL = 1.1, .Exercicios_N1_AL = 5})
        f.ListaDados_13a11.Add(New POCE01.Formula.DadosExercicios With {.Exercicios_N_AB = 20, .Exercicios_N_AP = 100, .Exercicios_N_AL = 2.2, .Exercicios_N1_AL = 6})
        f.ListaDados_451a446.Add(New POCE01.Formula.DadosExercicios With {.Exercicios_N_AB = 1, .Exercicios_N_AP = 2, .Exercicios_N_AL = 3, .Exercicios_N1_AL = 4})
        f.ListaDados_411a447.Add(New POCE01.Formula.DadosExercicios With {.Exercicios_N_AP = 8})

        ' SomaH adds the AB column of 13a11: 10 + 20 = 30. SomaH1 adds its N1 AL column: 5 + 6 =
        ' 11.
        Assert.Equal(30.0, f.SomaH)
        Assert.Equal(11.0, f.SomaH1)
        ' SomaY adds the AL column: 1.1 + 2.2 = 3.3, compared as a Decimal.
        Assert.Equal(3.3D, f.SomaY)
        ' The column totals add 451a446 to 13a11: AB 30 + 1 = 31, AL 3.3 + 3 = 6.3, N1 AL 11 + 4 =
        ' 15.
        Assert.Equal(31.0, f.SomaTotalColuna1)
        Assert.Equal(6.3D, f.SomaTotalColuna3)
        Assert.Equal(15.0, f.SomaTotalColuna4)
        ' SomaJKL takes the AP of 451a446 (2), and SomaJMNO takes the AP of 411a447 (8).
        Assert.Equal(2.0, f.SomaJKL)
        Assert.Equal(8.0, f.SomaJMNO)
    End Sub

    <Fact>
    Sub POCE01Formula_CorrigeSoAteDoisCentimosEComAMarca()
        ' Assets total 100 in both years. Liabilities plus equity are 80 + 19.99 = 99.99 for N and
        ' 80 + 19.95 = 99.95 for N1.
        Dim f As New POCE01.Formula
        f.ListaDados_13a11.Add(New POCE01.Formula.DadosExercicios With {.Exercicios_N_AL = 100, .Exercicios_N1_AL = 100})
        f.ListaDados_51a56.Add(New POCE01.Formula.DadosExercicios2 With {.Exercicios_N = 80, .Exercicios_N1 = 80})
        f.ListaDados_273a274.Add(New POCE01.Formula.DadosExercicios2 With {.Exercicios_N = 19.99, .Exercicios_N1 = 19.95})

        ' Flag off: the plain sums.
        Assert.Equal(99.99D, f.TotalFundosPropriosPassivo_N)
        ' N1 is compared to six decimal places because the Double addition may not give exactly
        ' 99.95.
        Assert.Equal(99.95, f.TotalFundosPropriosPassivo_N1, 6)
        ' Flag on: a gap of one cent takes the assets' total, one of five cents stays.
        f.CorrigeDifMinimaAL_Passivo = True
        Assert.Equal(100D, f.TotalFundosPropriosPassivo_N)
        Assert.Equal(99.95, f.TotalFundosPropriosPassivo_N1)
        ' A gap of two cents, which the Double subtraction makes a hair over 0.02, is corrected too.
        f.ListaDados_13a11(0).Exercicios_N1_AL = 100.04
        f.ListaDados_273a274(0).Exercicios_N1 = 20.02
        Assert.Equal(100.04, f.TotalFundosPropriosPassivo_N1)
        ' The parts keep their own values.
        Assert.Equal(19.99D, f.TotalPassivo_N)
    End Sub

    <Fact>
    Sub Fichas_TotaisDoConstrutorSubstituemOsDoChamador()
        ' The caller fills the totals with "999", which the constructor should overwrite.
        Dim a As New FichaAmortizacoes.Dados With {.ClassificacaoOrganica = "", .Total_Valor = "999", .Total_ValorPatrimonialLiquido = "999"}
        a.ListaBens.Add(New FichaAmortizacoes.Dados.Bem With {.Valor = 1.5, .ValorPatrimonialLiquido = 2})
        a.ListaBens.Add(New FichaAmortizacoes.Dados.Bem With {.Valor = 2.25, .ValorPatrimonialLiquido = 3})
        Dim r = New FichaAmortizacoes(a)
        ' Value total: 1.5 + 2.25 = 3.75. Net patrimonial value total: 2 + 3 = 5.00.
        Assert.Equal("3.75", Dot(a.Total_Valor))
        Assert.Equal("5.00", Dot(a.Total_ValorPatrimonialLiquido))

        Dim i As New FichaInventario.Dados With {.CLASSIFICACAO_ORGANICA = "", .Total_AbateValor = "999"}
        Dim r2 = New FichaInventario(i)
        ' With no assets, the recomputed write-off total is 0.00, not the caller's value.
        Assert.Equal("0.00", Dot(i.Total_AbateValor))
    End Sub

    <Fact>
    Sub F4_TotalDosAcrescimosSomaOTotalDeCadaBemNaoAsColunas()
        Dim d As New RelatorioMapaBensInventariados_F4.Dados
        ' An F4 Dados with no assets already reports 0.00.
        Assert.Equal("0.00", Dot(d.Total_AcrescimosPatrimoniais_total))
        ' The first asset has a total of 7 but acquisitions of 5, so the two totals differ.
        d.Bens.Add(New RelatorioMapaBensInventariados_F4.Dados.Bem With {.AcrescimosPatrimoniais_aquisicoes = 5, .AcrescimosPatrimoniais_total = 7})
        d.Bens.Add(New RelatorioMapaBensInventariados_F4.Dados.Bem With {.AcrescimosPatrimoniais_aquisicoes = 1, .AcrescimosPatrimoniais_total = 1})
        ' Acquisitions total: 5 + 1 = 6. Additions total: 7 + 1 = 8, taken from each asset's own
        ' total rather than from its columns.
        Assert.Equal("6.00", Dot(d.Total_AcrescimosPatrimoniais_aquisicoes))
        Assert.Equal("8.00", Dot(d.Total_AcrescimosPatrimoniais_total))
    End Sub

    <Theory>
    <InlineData("12345")>
    <InlineData("1234567890")>
    Sub ClassificacaoOrganica_SoComNoveCaracteresEnchaAsCaixas(codigo As String)
        SetEscola()
        Dim f4 = Render.Text(New RelatorioMapaBensInventariados_F4(New RelatorioMapaBensInventariados_F4.Dados With {.ClassificacaoOrganica = codigo}))
        Dim inv = Render.Text(New FichaInventario(New FichaInventario.Dados With {.CLASSIFICACAO_ORGANICA = codigo}))
        Dim amort = Render.Text(New FichaAmortizacoes(New FichaAmortizacoes.Dados With {.ClassificacaoOrganica = codigo}))
        For Each t In {f4, inv, amort}
            For n = 1 To 9
                ' The boxes are trimmed, so they pass whether they render as empty or as spaces.
                Assert.Equal({""}, Lines(t, "txt_CO_OE_" & n).Select(Function(s) s.Trim()))
            Next
        Next
    End Sub

End Class
