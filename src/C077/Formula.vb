' Holds the header, signature fields and row records of one report, and derives column totals from
' those rows. Callers fill ListaDados and the text properties, and each total is recomputed from
' the current list whenever it is read.
Namespace C077
Public Class Formula

    ''' <summary>
    ''' Evaluated once per instance at construction, so Ano keeps that year unless set later.
    ''' </summary>
    Public Property Ano As String = Date.Now.Year.ToString
    Public Property TituloRelatorio As String = "Transferências e subsídios concedidos"
    Public Property NomeRelatorio As String = "C077"
    Public Property UnidadeMonetaria As String = "Euro"

    ''' <summary>
    ''' Starts as an empty list, so every total reads 0 until rows are added.
    ''' </summary>
    Public Property ListaDados As New List(Of Dados)

    Public Property Responsavel As String
    Public Property OresponsavelEmDia As String
    Public Property OresponsavelEmMes As String
    Public Property OresponsavelEmAno As String

    Public Property ConselheiroAdministracao As String
    Public Property ConselheiroAdministracaoEmDia As String
    Public Property ConselheiroAdministracaoEmMes As String
    Public Property ConselheiroAdministracaoEmAno As String

    Public Property MostraDataImpressao As Boolean = True


    Public ReadOnly Property TotalDespesasOrcamentadas As Double
        Get
            ' Each value goes through Decimal before summing: 0.1 and 0.2 give exactly 0.3 and
            ' then CDbl, where a Double sum would give 0.30000000000000004. NaN or infinite values
            ' throw OverflowException in CDec.
            Return CDbl(ListaDados.Sum(Function(x) CDec(x.DespesasOrcamentadas)))
        End Get
    End Property
    Public ReadOnly Property TotalDespesasAutorizadas As Double
        Get
            Return CDbl(ListaDados.Sum(Function(x) CDec(x.DespesasAutorizadas)))
        End Get
    End Property
    Public ReadOnly Property TotalDespesasPagas As Double
        Get
            Return CDbl(ListaDados.Sum(Function(x) CDec(x.DespesasPagas)))
        End Get
    End Property
    Public ReadOnly Property TotalDespesasAutorizadasNaoPagas As Double
        Get
            Return CDbl(ListaDados.Sum(Function(x) CDec(x.DespesasAutorizadasNaoPagas)))
        End Get
    End Property
    Public ReadOnly Property TotalDevolucaoSubsidiosExercicio As Double
        Get
            Return CDbl(ListaDados.Sum(Function(x) CDec(x.DevolucaoSubsidiosExercicio)))
        End Get
    End Property

    Public Class Dados

        Public Property TipoDespesa As String
        Public Property DisposicoesLegais As String
        Public Property Finalidade As String
        Public Property EntidadeBenef As String

        Public Property DespesasOrcamentadas As Double
        Public Property DespesasAutorizadas As Double
        Public Property DespesasPagas As Double
        Public Property DespesasAutorizadasNaoPagas As Double
        Public Property DevolucaoSubsidiosExercicio As Double
        Public Property Observacoes As String

        ''' <summary>
        ''' Stored per row but not read by the totals, which include every row.
        ''' </summary>
        Public Property NaoMostrarValores As Boolean

    End Class

End Class
End Namespace
