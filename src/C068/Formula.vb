' Holds the header fields, detail rows and column totals for the budget-changes report, where each
' row derives its corrected amount from its own columns.
Namespace C068
Public Class Formula
    Property TituloRelatorio As String = "8.3.1 - Alterações orçamentais despesa"
    Property NomeRelatorio As String = "C068"
    Property Instituicao As String
    Property Ano As String
    Property FonteFinanciamento As String
    Property UnidadeMonetaria As String = "Euro"
    Property Responsavel As String
    Property OresponsavelEmDia As String
    Property OresponsavelEmMes As String
    Property OresponsavelEmAno As String

    Property ConselheiroAdministracao As String
    Property ConselheiroAdministracaoEmDia As String
    Property ConselheiroAdministracaoEmMes As String
    Property ConselheiroAdministracaoEmAno As String

    ''' <summary>
    ''' Starts as an empty list, so callers can add rows without creating it first.
    ''' </summary>
    Property Dados_ As New List(Of Dados)
    Property MostraDataImpressao As Boolean = True

    ''' <summary>
    ''' These totals are plain stored values: nothing here sums Dados_, so the caller must fill them
    ''' to match the rows.
    ''' </summary>
    Property Total_Iniciais As Double
    Property Total_AltOrcam_CreditosEspeciais As Double
    Property Total_AltOrcam_Reforcos As Double
    Property Total_AltOrcam_Anulacoes As Double
    Property Total_Corrigidas As Double

    Property TituloColuna7 As String = "Dotações corrigidas"

    Class Dados
        Property Rubricas As String
        Property Tipo As String
        Property Descricao As String
        Property iniciais As Double
        Property AltOrcam_CreditosEspeciais As Double
        Property AltOrcam_Reforcos As Double
        Property AltOrcam_Anulacoes As Double

        ReadOnly Property Corrigidas As Double
            Get
                ' Recomputed on every read and cannot be set; for example, 100 initial + 20
                ' reinforcements − 5 cancellations + 10 special credits gives 125.
                Return Me.iniciais + Me.AltOrcam_Reforcos - Me.AltOrcam_Anulacoes + Me.AltOrcam_CreditosEspeciais
            End Get
        End Property

        Property Observacoes As String
    End Class
End Class
End Namespace
