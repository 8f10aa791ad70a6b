' Holds the data for one transfers-and-subsidies report: header texts, the signatories' names and
' dates, a list of Dados rows, and four totals derived from those rows. Callers choose the report
' type and fill ListaDados. The _TR label and the totals are recomputed from that state on every
' read, so they always match the list as it stands at that moment.
Namespace POCE29

Public Class Formula

    Public Enum TipoRelatorio As Integer

        Relatorio_8_3_4_1
        Relatorio_8_3_4_2

    End Enum

    Property TipoRelatorioAimplementar As TipoRelatorio
    ''' <summary>
    ''' Set once, when the instance is created, from the local clock's current year as text.
    ''' </summary>
    Property Ano As String = Date.Now.Year.ToString
    ''' <summary>
    ''' Maps the chosen report type to its subsection label. An unset TipoRelatorioAimplementar
    ''' holds the enum's zero value, so it gets the "1 - ..." label. Any other integer cast into the
    ''' enum yields an empty string.
    ''' </summary>
    ReadOnly Property _TR As String
        Get
            Select Case TipoRelatorioAimplementar
                Case TipoRelatorio.Relatorio_8_3_4_1
                    Return "1 - Transferências correntes - Despesa"
                Case TipoRelatorio.Relatorio_8_3_4_2
                    Return "2 - Transferências de capital - Despesa"
                Case Else
                    Return ""
            End Select
        End Get
    End Property

    Property TituloRelatorio As String = "8.3.4 - Transferências e subsídios"
    Property NomeRelatorio As String = "POCE29"
    Property UnidadeMonetaria As String = "Euro"
    ''' <summary>
    ''' Starts as an empty list, so the totals can be read before any rows are added; they are then
    ''' 0.
    ''' </summary>
    Property ListaDados As New List(Of Dados)

    Property Responsavel As String
    Property OresponsavelEmDia As String
    Property OresponsavelEmMes As String
    Property OresponsavelEmAno As String

    Property ConselheiroAdministracao As String
    Property ConselheiroAdministracaoEmDia As String
    Property ConselheiroAdministracaoEmMes As String
    Property ConselheiroAdministracaoEmAno As String

    ''' <summary>
    ''' Sums one column over ListaDados on each read, with nothing cached; rows holding 100.5 and
    ''' 200 give 300.5. The three totals below use the same loop, each over its own column.
    ''' </summary>
    ReadOnly Property TotalTransferenciasOrcamentadas As Double
        Get
            Dim _Total As Double = 0
            For Each item In ListaDados
                _Total += item.TransferenciasOrcamentadas
            Next
            Return _Total
        End Get
    End Property
    ReadOnly Property TotalTransferenciasAutorizadas As Double
        Get
            Dim _Total As Double = 0
            For Each item In ListaDados
                _Total += item.TransferenciasAutorizadas
            Next
            Return _Total
        End Get
    End Property
    ReadOnly Property TotalTransferenciasEfetuadas As Double
        Get
            Dim _Total As Double = 0
            For Each item In ListaDados
                _Total += item.TransferenciasEfetuadas
            Next
            Return _Total
        End Get
    End Property
    ReadOnly Property TotalTransferenciasAutorizadasNaoEfetuadas As Double
        Get
            Dim _Total As Double = 0
            For Each item In ListaDados
                _Total += item.TransferenciasAutorizadasNaoEfetuadas
            Next
            Return _Total
        End Get
    End Property


    ''' <summary>
    ''' One line of the report; each numeric column feeds the matching total on Formula.
    ''' </summary>
    Public Class Dados

        Property DisposicoesLegais As String
        Property TransferenciasOrcamentadas As Double
        Property TransferenciasAutorizadas As Double
        Property TransferenciasEfetuadas As Double
        Property TransferenciasAutorizadasNaoEfetuadas As Double
        Property Observacoes As String
        Property Fornecedor As String
        Property Medida As String

    End Class

End Class


End Namespace
