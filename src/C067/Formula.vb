' Holds the data for a revenue budget-changes report: header fields, two signatories with day,
' month and year parts, and a list of rows. Each row works out its own corrected value, while the
' report-level totals are separate stored properties.
Option Strict Off
Imports System.Collections.Generic

Namespace C067
Public Class Formula

    Public Property TituloRelatorio As String = "8.3.1 - Alterações orçamentais receita"
    Public Property NomeRelatorio As String = "C067"

    Public Property Instituicao As String
    Public Property Ano As String
    Public Property FonteFinanciamento As String
    Public Property UnidadeMonetaria As String = "Euro"

    Public Property Responsavel As String
    Public Property OresponsavelEmDia As String
    Public Property OresponsavelEmMes As String
    Public Property OresponsavelEmAno As String

    Public Property ConselheiroAdministracao As String
    Public Property ConselheiroAdministracaoEmDia As String
    Public Property ConselheiroAdministracaoEmMes As String
    Public Property ConselheiroAdministracaoEmAno As String

    ''' <summary>
    ''' Starts as an empty list, so rows can be added without creating one first.
    ''' </summary>
    Public Property Dados_ As New List(Of Dados)

    Public Property MostraDataImpressao As Boolean = True

    ''' <summary>
    ''' These totals are plain stored values; nothing here sums Dados_ into them, so they must be
    ''' set by whoever fills the rows.
    ''' </summary>
    Public Property Total_Iniciais As Double
    Public Property Total_AltOrcam_CreditosEspeciais As Double
    Public Property Total_AltOrcam_Reforcos As Double
    Public Property Total_AltOrcam_Anulacoes As Double
    Public Property Total_Corrigidas As Double

    Public Property TituloColuna7 As String = "Previsões corrigidas"

    Public Class Dados
        Public Property Rubricas As String
        Public Property Tipo As String

        Public Property Descricao As String

        Public Property iniciais As Double
        Public Property AltOrcam_CreditosEspeciais As Double
        Public Property AltOrcam_Reforcos As Double
        Public Property AltOrcam_Anulacoes As Double
        Public ReadOnly Property Corrigidas As Double
            Get
                ' Recomputed on every read, so it follows later edits. For example, 100 initial +
                ' 20 reinforcements - 5 annulments + 10 special credits gives 125.
                Return iniciais + AltOrcam_Reforcos - AltOrcam_Anulacoes + AltOrcam_CreditosEspeciais

            End Get
        End Property

        Public Property Observacoes As String

    End Class

End Class
End Namespace
