Imports Relatorios.Contabilidade
Imports Xunit

Public Class BuildTests

    <Fact>
    Sub C011_MostraEscolaLinhasETotais()
        SetEscola()
        Dim rpt As New C011
        Dim f As New C011.Formula With {.TituloRelatorio = "Diário", .TotalDebito = 30.5}
        f.Dados.Add(New C011.Formula.Linhas With {.Descricao = "Senhas", .ReceitasDebito = 10.25})
        f.Dados.Add(New C011.Formula.Linhas With {.Descricao = "Papel", .ReceitasDebito = 20.25})
        rpt.SetToReport(f)
        Dim text = Render.Text(rpt)

        Assert.Equal({"Escola de Teste"}, Lines(text, "txtNomeEscola"))
        Assert.Equal({"Telf: 210 000 000"}, Lines(text, "txtTelfEscola"))
        Assert.Equal({"Diário"}, Lines(text, "TextBox332"))
        Assert.Equal({"Senhas", "Papel"}, Lines(text, "TextBox2"))
        Assert.Equal({"10.25", "20.25"}, Lines(text, "TextBox4").Select(AddressOf Dot))
        ' Contains rather than Equal: the check passes for any text of 30.5 that holds the digits
        ' 30, whatever the decimal separator or the number of places.
        Assert.Contains("30", Lines(text, "TextBox31")(0))
        ' A field path that the data object lacks is written as #ERROR followed by the path. This
        ' line therefore fails on any binding in the report that names a property the Formula does
        ' not have, not only on the boxes checked above.
        Assert.DoesNotContain("#ERROR", text)
    End Sub

    <Fact>
    Sub POCE02_SomaSoLinhasComSomarTotal()
        Dim f As New POCE02.Formula
        f.ListaDados.Add(New POCE02.Formula.Dados With {.Atual_Debito = 5, .Saldo_Credito = 8, .SomarTotal = True})
        f.ListaDados.Add(New POCE02.Formula.Dados With {.Atual_Debito = 100, .Saldo_Credito = 100, .SomarTotal = False})
        f.ListaDados.Add(New POCE02.Formula.Dados With {.Atual_Debito = 2, .Saldo_Credito = 3, .SomarTotal = True})

        ' Only the rows with SomarTotal set are summed: debit 5 + 2 = 7 and credit 8 + 3 = 11. The
        ' middle row, with 100 in both columns, is left out.
        Assert.Equal(7.0, f.Sumario_SituacaoCorrente_Atual_D)
        Assert.Equal(11.0, f.Sumario_SituacaoCorrente_Saldo_C)
    End Sub

End Class
