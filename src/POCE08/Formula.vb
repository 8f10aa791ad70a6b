Namespace POCE08

    ''' <summary>
    ''' Holds the header values and detail rows of one report; the two totals are not stored but
    ''' derived from the rows each time they are read.
    ''' </summary>
    Public Class Formula
        Public Sub New()

        End Sub
        ''' <summary>
        ''' Title and report name start with fixed defaults, and a caller can overwrite both after
        ''' construction.
        ''' </summary>
        Public Property TituloRelatorio As String = "7.7.1 - Orçamento - Despesa"
        Public Property NomeRelatorio As String = "POCE08"
        Public Property Instituicao As String
        Public Property Ano As String
        Public Property UnidadeMonetaria As String = "Euro"
        Public Property Responsavel As String
        Public Property Localidade As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String
        Public Property ConselheiroAdministracao As String
        Public Property ConselheiroAdministracaoEmAno As String

        ''' <summary>
        ''' The eleven organic and four functional classification slots are separate properties, so
        ''' changing their count means adding or removing properties rather than resizing a
        ''' collection.
        ''' </summary>
        Public Property ClassificacaoOrganica_casa1 As String
        Public Property ClassificacaoOrganica_casa2 As String
        Public Property ClassificacaoOrganica_casa3 As String
        Public Property ClassificacaoOrganica_casa4 As String
        Public Property ClassificacaoOrganica_casa5 As String
        Public Property ClassificacaoOrganica_casa6 As String
        Public Property ClassificacaoOrganica_casa7 As String
        Public Property ClassificacaoOrganica_casa8 As String
        Public Property ClassificacaoOrganica_casa9 As String
        Public Property ClassificacaoOrganica_casa10 As String
        Public Property ClassificacaoOrganica_casa11 As String


        Public Property ClassificacaoFuncional_casa1 As String
        Public Property ClassificacaoFuncional_casa2 As String
        Public Property ClassificacaoFuncional_casa3 As String
        Public Property ClassificacaoFuncional_casa4 As String


        ''' <summary>
        ''' Starts as an empty list, so the totals return 0 without rows; assigning Nothing makes
        ''' the totals throw when the loop reads it.
        ''' </summary>
        Public Property Dados_ As New List(Of Dados)
        Public Property MostraDataImpressao As Boolean = True
        ''' <summary>
        ''' Sums DotacaoOrcamental_Ano over every row on each read, for example rows of 100.5 and
        ''' 200 give 300.5.
        ''' </summary>
        Public ReadOnly Property Total_DotacaoOrcamental_Ano As Double
            Get
                Dim i As Double = 0
                For Each item In Dados_
                    i += item.DotacaoOrcamental_Ano
                Next
                Return i
            End Get
        End Property

        ''' <summary>
        ''' Same summation as the yearly total, but over DotacaoOrcamental_AnosAnteriores.
        ''' </summary>
        Public ReadOnly Property Total_DotacaoOrcamental_AnosAnteriores As Double
            Get
                Dim i As Double = 0
                For Each item In Dados_
                    i += item.DotacaoOrcamental_AnosAnteriores
                Next
                Return i
            End Get
        End Property

        ''' <summary>
        ''' One report line: text codes plus the two amounts the parent totals add up.
        ''' </summary>
        Public Class Dados
            Property POC_Educacao As String
            Property Descricao As String
            Property Economica_CapituloOE_Func_invDoPlano As String
            Property Economica_Agr_Subagreg_rubrica As String

            ''' <summary>
            ''' These two Doubles are the only numeric values a row carries.
            ''' </summary>
            Property DotacaoOrcamental_Ano As Double
            Property DotacaoOrcamental_AnosAnteriores As Double

        End Class

    End Class

End Namespace
