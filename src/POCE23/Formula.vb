' Holds the header fields and inventory figures for a production-variation report, defaulting the
' year, title, report name and currency. Three read-only totals each add the regularization,
' initial and final inventory values of one product category, so they depend only on the nine
' Double properties below.
Namespace POCE23

Public Class Formula
    ''' <summary>
    ''' The default is taken from the clock when an instance is created, so it is the current year
    ''' as text, not a value tied to the figures.
    ''' </summary>
    Property Ano As String = DateTime.Now.Year.ToString()
    Property TituloRelatorio As String = "8.2.34 - Demonstração da variação da produção"
    Property NomeRelatorio As String = "POCE23"
    Property UnidadeMonetaria As String = "Euro"
    Property Responsavel As String
    Property OresponsavelEmDia As String
    Property OresponsavelEmMes As String
    Property OresponsavelEmAno As String
    Property ConselheiroAdministracao As String
    Property ConselheiroAdministracaoEmDia As String
    Property ConselheiroAdministracaoEmMes As String
    Property ConselheiroAdministracaoEmAno As String

#Region "" 'Totais 

    ''' <summary>
    ''' Recomputed on every read with no caching: regularization 10, initial 100 and final 150 give
    ''' 260.
    ''' </summary>
    Public ReadOnly Property TotalProdutosAcabadosIntermedios() As Double
        Get
            Return RegularizacaoExistencias_ProdutosAcabadosIntermedios + ExistenciasIniciais_ProdutosAcabadosIntermedios + ExistenciasFinais_ProdutosAcabadosIntermedios
        End Get
    End Property

    Public ReadOnly Property TotalSubprodutosDesperdiciosResiduosRefugos() As Double
        Get
            Return RegularizacaoExistencias_SubprodutosDesperdiciosResiduosRefugos + ExistenciasIniciais_SubprodutosDesperdiciosResiduosRefugos + ExistenciasFinais_SubprodutosDesperdiciosResiduosRefugos
        End Get
    End Property

    Public ReadOnly Property TotalProdutosTrabalhosEmCurso() As Double
        Get
            Return RegularizacaoExistencias_ProdutosTrabalhosEmCurso + ExistenciasIniciais_ProdutosTrabalhosEmCurso + ExistenciasFinais_ProdutosTrabalhosEmCurso
        End Get
    End Property
#End Region

#Region "Existências (Finais), Produtos Acabados e Intermédios"
    ''' <summary>
    ''' Unset values stay 0, so a missing figure adds nothing to its category total.
    ''' </summary>
    Property ExistenciasFinais_ProdutosAcabadosIntermedios As Double
    Property ExistenciasFinais_SubprodutosDesperdiciosResiduosRefugos As Double
    Property ExistenciasFinais_ProdutosTrabalhosEmCurso As Double
    Property ExistenciasIniciais_ProdutosAcabadosIntermedios As Double
    Property ExistenciasIniciais_SubprodutosDesperdiciosResiduosRefugos As Double
    Property ExistenciasIniciais_ProdutosTrabalhosEmCurso As Double
    Property RegularizacaoExistencias_ProdutosAcabadosIntermedios As Double
    Property RegularizacaoExistencias_SubprodutosDesperdiciosResiduosRefugos As Double
    Property RegularizacaoExistencias_ProdutosTrabalhosEmCurso As Double
#End Region


End Class


End Namespace
