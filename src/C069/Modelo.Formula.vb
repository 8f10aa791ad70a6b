' Holds the data for a treasury-operations report: header text, two signatories with day, month
' and year parts, one row per account, and column totals, with the constructor presetting title,
' code, currency "Euro", an empty row list and showing the print date.
Namespace C069
Public Class Formula

    Sub New()
        Me.TituloRelatorio = "Operações de tesouraria"
        Me.NomeRelatorio = "C069"
        Me.UnidadeMonetaria = "Euro"
        ' Starting with an empty list rather than Nothing lets callers add rows straight away.
        Me.Dados_ = New List(Of Dados)
        Me.MostraDataImpressao = True
    End Sub

    Public Property TituloRelatorio As String

    Public Property NomeRelatorio As String

    Public Property Instituicao As String

    Public Property Ano As String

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
    ''' <summary>
    ''' Each row carries an account's opening balance, receipts, payments and closing balance.
    ''' </summary>
    Public Class Dados
        Public Property Conta As String
        Public Property Descricao As String
        Public Property SaldoInicial As Double
        Public Property Recebimentos As Double
        Public Property Pagamentos As Double
        Public Property SaldoFinal As Double

        Public Property NaoMostrarValor As Boolean

    End Class

    Public Property MostraDataImpressao As Boolean


    ''' <summary>
    ''' Nothing here sums the rows, so these totals must be set to match Dados_.
    ''' </summary>
    Public Property Total_SaldoInicial As Double
    Public Property Total_Recebimentos As Double
    Public Property Total_Pagamentos As Double
    Public Property Total_SaldoFinal As Double

End Class
End Namespace
