' Carries the POCE25 provisions report's header values, signatories and account rows, with each
' row held as a Dados item in ListaDados.
Namespace POCE25
Public Class Formula
    ''' <summary>
    ''' Read from the clock once, when the instance is created, not on each read.
    ''' </summary>
    Public Property Ano As String = Date.Now.Year.ToString
    Public Property TituloRelatorio As String = "8.2.31 - Provisões acumuladas"
    Public Property NomeRelatorio As String = "POCE25"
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
    ''' Created with the instance, so it starts empty rather than Nothing.
    ''' </summary>
    Public Property ListaDados As New System.Collections.Generic.List(Of Dados)
    Public Class Dados
        Public Property CodigoContas As String
        Public Property Designacao As String
        Public Property SaldoInicial As Double
        Public Property Aumento As Double
        Public Property Reducao As Double
        ''' <summary>
        ''' Stored, not computed, so whoever fills the row must set it; for example, 100 + 30 - 20
        ''' gives 110.
        ''' </summary>
        Public Property SaldoFinal As Double '(saldo inicio + aumento - reducao)
    End Class
End Class


End Namespace
