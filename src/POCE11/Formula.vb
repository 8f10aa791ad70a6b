' Holds the data for a cash-flow payment report as plain properties: the constructor sets fixed
' defaults, callers fill in the header fields and add Linhas rows, and nothing here computes or
' formats values.
Namespace POCE11
Public Class Formula

    ''' <summary>
    ''' Sets c1 to c11 and Mes to empty strings so they start as non-Nothing, gives Cfunc1 to Cfunc4
    ''' the strings 0, 2, 0 and 1, and turns MostraDataImpressao on; properties without initializers
    ''' stay Nothing.
    ''' </summary>
    Public Sub New()
        c1 = ""
        c2 = ""
        c3 = ""
        c4 = ""
        c5 = ""
        c6 = ""
        c7 = ""
        c8 = ""
        c9 = ""
        c10 = ""
        c11 = ""
        Cfunc1 = "0"
        Cfunc2 = "2"
        Cfunc3 = "0"
        Cfunc4 = "1"
        Mes = ""
        MostraDataImpressao = True
    End Sub

    Public Property TituloRelatorio As String = "Fluxo caixa pagamento"
    Public Property NomeRelatorio As String = "POCE11"
    Public Property Instituicao As String
    Public Property Ano As String
    Public Property UnidadeMonetaria As String = "Euro"
    Public Property Responsavel As String
    Public Property Localidade As String
    Public Property OresponsavelEmMes As String
    Public Property OresponsavelEmAno As String
    Public Property ConselheiroAdministracao As String
    Public Property ConselheiroAdministracaoEmMes As String
    Public Property ConselheiroAdministracaoEmAno As String
    Public Property Capitulo As String
    Public Property Divisao As String
    ''' <summary>
    ''' Starts as an empty list, so rows can be added without creating it first.
    ''' </summary>
    Public Property Linha As List(Of Linhas) = New List(Of Linhas)
    Public Property c1 As String
    Public Property c2 As String
    Public Property c3 As String
    Public Property c4 As String
    Public Property c5 As String
    Public Property c6 As String
    Public Property c7 As String
    Public Property c8 As String
    Public Property c9 As String
    Public Property c10 As String
    Public Property c11 As String
    Public Property Cfunc1 As String
    Public Property Cfunc2 As String
    Public Property Cfunc3 As String
    Public Property Cfunc4 As String
    Public Property Mes As String
    Public Property MostraDataImpressao As Boolean

    ''' <summary>
    ''' Valor1 to Valor3 are kept as strings, so no arithmetic or number formatting happens on them
    ''' here.
    ''' </summary>
    Public Class Linhas
        Public Property Descricao As String
        Public Property ClEconomica As String
        Public Property Valor1 As String
        Public Property Valor2 As String
        Public Property Valor3 As String
        Public Property DescricaoNegrito As Boolean
    End Class

End Class
End Namespace
