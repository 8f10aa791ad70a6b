' Carries the data for the "7.7.2 - Orçamento - Receita" report: header fields, signatory dates,
' eleven organic-classification cells and a list of revenue rows. Both totals are recomputed on
' every read by summing the rows.
Namespace POCE09
    Public Class Formula
        '====================================
        ' Definições
        '====================================
        Public Property TituloRelatorio As String = "7.7.2 - Orçamento - Receita"
        Public Property NomeRelatorio As String = "POCE09"
        Public Property Instituicao As String
        Public Property Ano As String
        Public Property UnidadeMonetaria As String = "Euro"
        Public Property Responsavel As String
        ''' <summary>
        ''' The signing date is kept as separate day, month and year strings rather than one date.
        ''' </summary>
        Public Property OresponsavelEmDia As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String
        Public Property ConselheiroAdministracao As String
        Public Property ConselheiroAdministracaoEmDia As String
        Public Property ConselheiroAdministracaoEmMes As String
        Public Property ConselheiroAdministracaoEmAno As String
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
        ''' <summary>
        ''' Starts as an empty list, so the totals below return "0" until rows are added.
        ''' </summary>
        Public Property Dados_ As New List(Of Dados)
        Public Property MostraDataImpressao As Boolean = True
        ''' <summary>
        ''' Not cached, so rows added later are reflected on the next read. For example, rows of
        ''' 1000.5 and 250 give 1250.5.
        ''' </summary>
        Public ReadOnly Property Total_DotacaoOrcamental_Ano As String
            Get
                Dim _Total As Double = 0
                For Each linha In Dados_
                    _Total += linha.DotacaoOrcamental_Ano
                Next
                ' Double.ToString with no format uses the current culture, so 1250.5 may print as
                ' "1250,5".
                Return _Total.ToString
            End Get
        End Property
        ''' <summary>
        ''' Sums the prior-years column the same way; an empty list gives "0".
        ''' </summary>
        Public ReadOnly Property Total_DotacaoOrcamental_AnosAnteriores As String
            Get
                Dim _Total As Double = 0
                For Each linha In Dados_
                    _Total += linha.DotacaoOrcamental_AnosAnteriores
                Next
                Return _Total.ToString
            End Get
        End Property
        ''' <summary>
        ''' One revenue line: its economic and POC classification codes, a description and two
        ''' amount columns.
        ''' </summary>
        Public Class Dados
            Public Property Economica_CapituloOE_Func_invDoPlano As String
            Public Property Economica_Cap_grupo_art As String
            Public Property POC_Educacao As String
            Public Property Descricao As String
            ''' <summary>
            ''' These two Double columns are the values that Formula's totals add up.
            ''' </summary>
            Public Property DotacaoOrcamental_Ano As Double
            Public Property DotacaoOrcamental_AnosAnteriores As Double
        End Class
    End Class
End Namespace
