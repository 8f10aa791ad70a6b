' Holds a report's header text and its rows, and works out column totals over those rows. Callers
' fill ListaDados with Dados rows. Each read-only Total property sums one numeric column across
' the list every time it is read. Nothing is cached, so the totals always match the rows currently
' in the list.
Namespace POCE32
Public Class Formula

    Public Property TituloRelatorio As String = "8.3.5 - Aplicação em activos do rendimento fixo e variável"
    Public Property SubTituloRelatorio As String = "1 - Activos de rendimento fixo"
    Public Property NomeRelatorio As String = "POCE32"
    ''' <summary>
    ''' Set once when the object is built, from the machine clock's current year. It does not change
    ''' afterward.
    ''' </summary>
    Public Property Ano As String = DateTime.Now.Year.ToString
    Public Property UnidadeMonetaria As String = "Euro"

    ''' <summary>
    ''' Starts as an empty list, so every total reads 0 until rows are added. If the list is
    ''' replaced with Nothing, reading any total throws a NullReferenceException.
    ''' </summary>
    Public Property ListaDados As New List(Of Dados)

    ''' <summary>
    ''' For example, rows of 100.5 and 200 give 300.5. Double sums can carry binary rounding, so 0.1
    ''' + 0.2 is not exactly 0.3.
    ''' </summary>
    Public ReadOnly Property TotalValorJaneiro_ValorNominal As Double
        Get
            Dim Total As Double = 0
            For Each Item In ListaDados
                Total += Item.ValorJaneiro_ValorNominal
            Next
            Return Total
        End Get
    End Property

    Public ReadOnly Property TotalValorJaneiro_ValorMercado As Double
        Get
            Dim Total As Double = 0
            For Each Item In ListaDados
                Total += Item.ValorJaneiro_ValorMercado
            Next
            Return Total
        End Get
    End Property

    Public ReadOnly Property TotalValorDezembro_ValorMercado As Double
        Get
            Dim Total As Double = 0
            For Each Item In ListaDados
                Total += Item.ValorDezembro_ValorMercado
            Next
            Return Total
        End Get
    End Property

    Public ReadOnly Property TotalValorDezembro_ValorNominal As Double
        Get
            Dim Total As Double = 0
            For Each Item In ListaDados
                Total += Item.ValorDezembro_ValorNominal
            Next
            Return Total
        End Get
    End Property

    ''' <summary>
    ''' Uses the same summing pattern as the other totals. A Nothing entry in the list throws when
    ''' its value is read.
    ''' </summary>
    Public ReadOnly Property TotalRendimentoVencidoCobrado As Double
        Get
            Dim Total As Double = 0
            For Each Item In ListaDados
                Total += Item.RendimentoVencidoCobrado
            Next
            Return Total
        End Get
    End Property

    Public ReadOnly Property TotalRendimentoVencidoPorCobrar As Double
        Get
            Dim Total As Double = 0
            For Each Item In ListaDados
                Total += Item.RendimentoVencidoPorCobrar
            Next
            Return Total
        End Get
    End Property

    ''' <summary>
    ''' One report row with no validation. Negative values pass straight into the totals, and a NaN
    ''' in a column makes that column's total NaN.
    ''' </summary>
    Public Class Dados

        Public Property DescricaoAtivo As String
        Public Property EntidadeDevedora As String
        Public Property ValorJaneiro_ValorNominal As Double
        Public Property ValorJaneiro_ValorMercado As Double
        Public Property ValorDezembro_ValorNominal As Double
        Public Property ValorDezembro_ValorMercado As Double
        Public Property RendimentoVencidoCobrado As Double
        Public Property RendimentoVencidoPorCobrar As Double
        Public Property Observacoes As String

    End Class

End Class
End Namespace
