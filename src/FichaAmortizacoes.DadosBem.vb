' Defines a nested plain data class of the report that holds one asset's fields (identification,
' acquisition, variation and amortization figures) with no logic of its own.
Imports Telerik.Reporting

Partial Public Class FichaAmortizacoes
    Inherits Report

    Partial Public Class Dados
        ''' <summary>
        ''' Each instance is one asset row, and its amounts are Double while codes, dates, life and
        ''' rates are text.
        ''' </summary>
        Public Class Bem
            Public Property CodAtividade As String
            Public Property Classe As String
            Public Property TipoBem As String
            Public Property Bem As String
            Public Property NumInventario As String
            Public Property Descricao As String
            ''' <summary>
            ''' The date is held as text, so any parsing or formatting happens where it is set or
            ''' shown.
            ''' </summary>
            Public Property DataFatoPatrimonial As String
            Public Property TipoAquisicao As String
            Public Property ValoresAquisicao As Double
            Public Property TipoVariacao As String
            Public Property Valor As Double
            Public Property ValorPatrimonialAtualizado As Double
            Public Property VidaEsperada As String
            Public Property AmortizacoesAnosAnteriores As Double
            ''' <summary>
            ''' Rates are text, unlike the Double amortization amounts beside them.
            ''' </summary>
            Public Property AmortizacoesTaxas As String
            Public Property AmortizacoesValores As Double
            Public Property AmortizacoesAcumulados As Double
            Public Property ValorPatrimonialLiquido As Double
        End Class
    End Class
End Class
