' Holds the data for a revaluations report: a fixed title, name and currency, a year that defaults
' to the current calendar year when the object is created, signatory fields split into day, month
' and year, and three lists of rows. Callers fill the lists and then read the totals. Each total
' is recomputed on every read by summing one column of its list, so it matches the list's current
' contents.
Imports Relatorios.Contabilidade.POCE36.Formula
Namespace POCE36
Public Class Formula
    Property TituloRelatorio As String = "8.2.11 - Reavaliações"
    Property NomeRelatorio As String = "POCE36"
    ''' <summary>
    ''' Set once at construction from the system clock, as text. Later changes to the date do not
    ''' update it.
    ''' </summary>
    Property Ano As String = Date.Now.Year.ToString
    Property UnidadeMonetaria As String = "Euro"
    Property Responsavel As String

    Property OresponsavelEmDia As String
    Property OresponsavelEmMes As String
    Property OresponsavelEmAno As String
    Property ConselheiroAdministracao As String
    Property ConselheiroAdministracaoEmDia As String
    Property ConselheiroAdministracaoEmMes As String
    Property ConselheiroAdministracaoEmAno As String

    ''' <summary>
    ''' One report row holding a heading and three amounts. The amounts are stored independently,
    ''' and none is derived from the others.
    ''' </summary>
    Public Class Dados
        Property Rubrica As String
        Property CustosHistoricos As Double
        Property Reavaliacoes As Double
        Property ValoresContabilisticosReavalidados As Double
    End Class

    Public Property BensDominioPublico As List(Of Dados) = New List(Of Dados)
    Public Property ImobilizacoesCorporeas As List(Of Dados) = New List(Of Dados)
    Public Property InvestimentosFinanceiros As List(Of Dados) = New List(Of Dados)

    ''' <summary>
    ''' Sums from zero, so an empty list gives 0. For example, rows with 100 and 250 give 350.
    ''' </summary>
    ReadOnly Property BDP_Total_CustosHistoricos As Double
        Get
            Dim valor As Double = 0
            For Each item In Me.BensDominioPublico
                valor += item.CustosHistoricos
            Next
            Return valor
        End Get
    End Property
    ReadOnly Property BDP_Total_Reavaliacoes As Double
        Get
            Dim valor As Double = 0
            For Each item In Me.BensDominioPublico
                valor += item.Reavaliacoes
            Next
            Return valor
        End Get
    End Property
    ReadOnly Property BDP_Total_ValoresContabilisticosReavalidados As Double
        Get
            Dim valor As Double = 0
            For Each item In Me.BensDominioPublico
                valor += item.ValoresContabilisticosReavalidados
            Next
            Return valor
        End Get
    End Property


    ''' <summary>
    ''' Uses the same summing as the BDP totals, but over ImobilizacoesCorporeas instead of
    ''' BensDominioPublico.
    ''' </summary>
    ReadOnly Property IC_Total_CustosHistoricos As Double
        Get
            Dim valor As Double = 0
            For Each item In Me.ImobilizacoesCorporeas
                valor += item.CustosHistoricos
            Next
            Return valor
        End Get
    End Property
    ReadOnly Property IC_Total_Reavaliacoes As Double
        Get
            Dim valor As Double = 0
            For Each item In Me.ImobilizacoesCorporeas
                valor += item.Reavaliacoes
            Next
            Return valor
        End Get
    End Property
    ReadOnly Property IC_Total_ValoresContabilisticosReavalidados As Double
        Get
            Dim valor As Double = 0
            For Each item In Me.ImobilizacoesCorporeas
                valor += item.ValoresContabilisticosReavalidados
            Next
            Return valor
        End Get
    End Property
End Class
End Namespace
