' Holds the values of one report as plain properties: header text, entity and signature fields,
' and a list of detail rows, each a Dados instance, with no logic of its own.
Namespace POCE43

    Public Class Formula


        Public Property Data As String
        Public Property TituloRelatorio As String
        ''' <summary>
        ''' Defaults to "POCE43", so it has a value even when the caller sets nothing.
        ''' </summary>
        Public Property NomeRelatorio As String = "POCE43"
        Public Property IdentificacaoEntidade_EntidadeProprietaria As String

        Public Property AssinaturaResponsavel_Responsavel As String
        Public Property AssinaturaResponsavel_Carimbo As String
        Public Property AssinaturaDirecao_Nome As String
        Public Property AssinaturaDirecao_Carimbo As String

        ''' <summary>
        ''' Starts as an empty list, so rows can be added without creating it first.
        ''' </summary>
        Public Property ListaDados As New List(Of Formula.Dados)

        Public Class Dados
            Public Property Descricao As String
            ''' <summary>
            ''' Amounts and dates are kept as strings, so no number or date checks happen here.
            ''' </summary>
            Public Property ValorAquisicao As String
            Public Property ContaPOC As String
            Public Property AmortizacoesAcumuladas As String
            Public Property Amortizacoes As String
            Public Property ContaPOCEclasse48 As String
            Public Property ContaPOCEclasse6 As String

            Public Property Valor As String
            Public Property DataValor As String

        End Class

    End Class


End Namespace
