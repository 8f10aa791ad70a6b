' Holds the header fields and rows of one budget-alterations report, with each row working out its
' own corrected appropriation. The constructor fixes the title, report code and currency, and
' starts an empty row list. Callers then fill the remaining header text and append Dados rows.
Namespace POCE06
Public Class Formula
    Inherits Object

#Region "Construtores"

    Sub New()
        TituloRelatorio = "8.3.1 - Alterações orçamentais"
        NomeRelatorio = "POCE06"
        UnidadeMonetaria = "Euro"
        ' Starts as an empty list, not Nothing, so callers can add rows straight away without
        ' creating the list.
        Dados_ = New List(Of Dados)
        ' Printing the date is on by default, and callers may turn it off.
        MostraDataImpressao = True
    End Sub

#End Region

#Region "Propriedades de Leitura"

    Public Property TituloRelatorio As String
    Public Property NomeRelatorio As String
    Public Property Instituicao As String
    Public Property Ano As String
    Public Property FonteFinanciamento As String
    Public Property ActividadeEconomica As String
    Public Property UnidadeMonetaria As String
    Public Property Responsavel As String
    Public Property OresponsavelEmDia As String
    Public Property OresponsavelEmMes As String
    Public Property OresponsavelEmAno As String
    Public Property ConselheiroAdministracao As String
    Public Property ConselheiroAdministracaoEmDia As String
    Public Property ConselheiroAdministracaoEmMes As String
    Public Property ConselheiroAdministracaoEmAno As String
    Public Property Dados_ As List(Of Dados)
    Public Property MostraDataImpressao As Boolean

#End Region


#Region "Inner Classes"

    Public Class Dados

        Public Property Economica As String
        Public Property POC_Educacao As String
        Public Property Descricao As String
        Public Property Dotacoes_iniciais As Double
        Public Property AltOrcam_Transf_Reforcos As Double
        Public Property AltOrcam_Transf_Anulacoes As Double
        Public Property AltOrcam_CreditosEspeciais As Double
        Public Property AltOrcam_ModficacoesNaRedaccaoRubrica As Double
        Public Property AltOrcam_ReposicoesAbatidasNosPagamentos As Double
        Public ReadOnly Property DotacoesCorrigidas As Double
            Get
                ' Adds the initial appropriation and all five alteration amounts exactly as
                ' stored. For example, 1000 initial, 200 reinforcement and -150 annulment give
                ' 1050.
                Return Dotacoes_iniciais + AltOrcam_Transf_Reforcos + AltOrcam_Transf_Anulacoes + AltOrcam_CreditosEspeciais + AltOrcam_ModficacoesNaRedaccaoRubrica + AltOrcam_ReposicoesAbatidasNosPagamentos
            End Get
        End Property

        Public Property Observacoes As String

        ''' <summary>
        ''' Leaves every amount at 0, so a new row's corrected appropriation is 0.
        ''' </summary>
        Sub New()

        End Sub

    End Class

#End Region

End Class
End Namespace
