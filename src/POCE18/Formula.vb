Imports System.Collections.Generic

Namespace POCE18
    Public Class Formula
        Public Property TituloRelatorio As String = "QUADRO A8 - Demonstração de custos por funções"

        Public Property NomeRelatorio As String = "POCE18"

        Public Property DataDeXaY As String

        'Total Pessoal Docente
        Public Property Total_PC As Double

        'Total Pessoal Não Docente
        Public Property Total_PnC As Double

        'Total Funcionamento
        Public Property Total_Func As Double

        'Total Amortizações/Provisões
        Public Property Total_AmorProv As Double

        'Total Outros
        Public Property Total_Outros As Double

        'Total
        Public Property Total_Total As Double

        'Indica a Unidade Monetária
        Public Property UnidadeMonetaria As String = "Euro"

        'Lista de Funções/Atividades
        Public Property ListaFuncoesAtividades As New List(Of Funcao_Atividade)

        ''' <summary>
        ''' Stores the six values exactly as given, in report column order. Nothing here sums
        ''' ListaFuncoesAtividades or checks that Total equals the other five, unlike FA_Total on
        ''' each row.
        ''' </summary>
        Public Sub SetTotais(PD As Double, PND As Double, Func As Double, Amort As Double, Outros As Double, Total As Double)
            Total_PC = PD
            Total_PnC = PND
            Total_Func = Func
            Total_AmorProv = Amort
            Total_Outros = Outros
            Total_Total = Total
        End Sub

        ''' <summary>
        ''' One row of the report.
        ''' </summary>
        Public Class Funcao_Atividade

            'Indica se o Texto vai ser impresso a Negrito
            Public Property MostrarNegrito As Boolean

            'Nome da Função/Actividade
            Public Property FA_Funcao_atividade As String

            'Pessoal Docente
            Public Property FA_PessDoc As Double = 0.0

            'Pessoal Não Docente
            Public Property FA_PessNDoc As Double = 0.0

            'Funcionamento
            Public Property FA_Funcionamento As Double = 0.0

            'Pessoal - Amortizações/Provisões
            Public Property FA_PessAmortProv As Double = 0.0

            'Outros
            Public Property FA_Outros As Double = 0.0

            'Total
            Public ReadOnly Property FA_Total As Double
                Get
                    ' Computed on every read from the five columns, so it always matches them and
                    ' cannot be assigned; e.g. 100 + 50 + 30 + 20 + 0 gives 200.
                    Return FA_PessDoc + FA_PessNDoc + FA_Funcionamento + FA_PessAmortProv + FA_Outros
                End Get
            End Property

        End Class

    End Class
End Namespace
