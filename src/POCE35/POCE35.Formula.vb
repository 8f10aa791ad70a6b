' Holds the header values and row data for one report. The rows fall into five groups, each a list
' of Dados, and each group has four read-only totals that sum one numeric column across its rows.
' The totals are computed afresh on every read and never cached, so they always match the lists'
' current contents. The financial investment totals are the one case that adds up two lists
' instead of one. The class does no I/O and checks nothing, so callers fill the properties and
' lists before reading any total.
Namespace POCE35
Public Class Formula

#Region "Propriedades"
    ''' <summary>
    ''' Default header text, which a caller can overwrite after construction.
    ''' </summary>
    Public Property TituloRelatorio As String = "8.2.7 - Amortizações e provisões"
    Public Property NomeRelatorio As String = "POCE35"
    ''' <summary>
    ''' Evaluated once per instance when it is constructed, from the local clock, so an object built
    ''' on the last day of a year keeps that year. Mes has no default and stays Nothing until it is
    ''' set.
    ''' </summary>
    Public Property Ano As String = DateTime.Now.Year.ToString
    Public Property Mes As String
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
    ''' Starts as an empty list, so every BDP total on a new instance is 0. Assigning Nothing
    ''' through the public setter makes any later read of a BDP total throw a NullReferenceException
    ''' inside the For Each.
    ''' </summary>
    Public Property BensDominioPublico As New List(Of Dados)
    ''' <summary>
    ''' Walks the whole list on each read. Rows with SaldoInicial 100 and 250.5 give 350.5. Double
    ''' addition can leave binary rounding residue, so 0.1 plus 0.2 reads as 0.30000000000000004 and
    ''' not exactly 0.3.
    ''' </summary>
    ReadOnly Property BDPtotal_inicial As Double
        Get
            Dim retorno As Double = 0
            For Each it In BensDominioPublico
                retorno += it.SaldoInicial
            Next
            Return retorno
        End Get
    End Property
    ReadOnly Property BDPtotal_reforcos As Double
        Get
            Dim retorno As Double = 0
            For Each it In BensDominioPublico
                retorno += it.Reforcos
            Next
            Return retorno
        End Get
    End Property
    ReadOnly Property BDPtotal_regularizacoes As Double
        Get
            Dim retorno As Double= 0
            For Each it In BensDominioPublico
                retorno += it.Regularizacoes
            Next
            Return retorno
        End Get
    End Property
    ''' <summary>
    ''' Only adds up the stored SaldoFinal values. It never works them out from the other three
    ''' columns, so it reports whatever the rows hold, even when those values disagree with
    ''' SaldoInicial, Reforcos and Regularizacoes.
    ''' </summary>
    ReadOnly Property BDPtotal_SaldoFinal As Double
        Get
            Dim retorno As Double = 0
            For Each it In BensDominioPublico
                retorno += it.SaldoFinal
            Next
            Return retorno
        End Get
    End Property

    ''' <summary>
    ''' Same pattern as the BDP group: an empty list gives totals of 0, and the four IInc totals
    ''' each read one column of this list.
    ''' </summary>
    Public Property ImobilizacoesIncorporeas As New List(Of Dados)
    ReadOnly Property IInctotal_inicial As Double
        Get
            Dim retorno As Double = 0
            For Each it In ImobilizacoesIncorporeas
                retorno += it.SaldoInicial
            Next
            Return retorno
        End Get
    End Property
    ReadOnly Property IInctotal_reforcos As Double
        Get
            Dim retorno As Double = 0
            For Each it In ImobilizacoesIncorporeas
                retorno += it.Reforcos
            Next
            Return retorno
        End Get
    End Property
    ReadOnly Property IInctotal_regularizacoes As Double
        Get
            Dim retorno As Double = 0
            For Each it In ImobilizacoesIncorporeas
                retorno += it.Regularizacoes
            Next
            Return retorno
        End Get
    End Property
    ReadOnly Property IInctotal_Saldofinal As Double
        Get
            Dim retorno As Double = 0
            For Each it In ImobilizacoesIncorporeas
                retorno += it.SaldoFinal
            Next
            Return retorno
        End Get
    End Property

    ''' <summary>
    ''' Same pattern, summed by the four IImoveis totals.
    ''' </summary>
    Public Property InvestimentosImoveis As New List(Of Dados)
    ReadOnly Property IImoveistotal_inicial As Double
        Get
            Dim retorno As Double = 0
            For Each it In InvestimentosImoveis
                retorno += it.SaldoInicial
            Next
            Return retorno
        End Get
    End Property
    ReadOnly Property IImoveistotal_reforcos As Double
        Get
            Dim retorno As Double = 0
            For Each it In InvestimentosImoveis
                retorno += it.Reforcos
            Next
            Return retorno
        End Get
    End Property
    ReadOnly Property IImoveistotal_regularizacoes As Double
        Get
            Dim retorno As Double = 0
            For Each it In InvestimentosImoveis
                retorno += it.Regularizacoes
            Next
            Return retorno
        End Get
    End Property
    ReadOnly Property IImoveistotal_SaldoFInal As Double
        Get
            Dim retorno As Double = 0
            For Each it In InvestimentosImoveis
                retorno += it.SaldoFinal
            Next
            Return retorno
        End Get
    End Property

    ''' <summary>
    ''' Same pattern, summed by the four ICorporeas totals.
    ''' </summary>
    Public Property ImobilizacoesCorporeas As New List(Of Dados)
    ReadOnly Property ICorporeastotal_inicial As Double
        Get
            Dim retorno As Double = 0
            For Each it In ImobilizacoesCorporeas
                retorno += it.SaldoInicial
            Next
            Return retorno
        End Get
    End Property
    ReadOnly Property ICorporeastotal_reforcos As Double
        Get
            Dim retorno As Double = 0
            For Each it In ImobilizacoesCorporeas
                retorno += it.Reforcos
            Next
            Return retorno
        End Get
    End Property
    ReadOnly Property ICorporeastotal_regularizacoes As Double
        Get
            Dim retorno As Double = 0
            For Each it In ImobilizacoesCorporeas
                retorno += it.Regularizacoes
            Next
            Return retorno
        End Get
    End Property
    ReadOnly Property ICorporeastotal_SaldoFInal As Double
        Get
            Dim retorno As Double = 0
            For Each it In ImobilizacoesCorporeas
                retorno += it.SaldoFinal
            Next
            Return retorno
        End Get
    End Property

    Public Property InvestimentosFinanceiros As New List(Of Dados)
    ''' <summary>
    ''' A second list in the IF group. It has no totals of its own; every IF total adds its rows to
    ''' those of InvestimentosFinanceiros.
    ''' </summary>
    Public Property InvestimentosFinanceiros_OutrasAplicacoesfinanceiras As New List(Of Dados)
    ''' <summary>
    ''' Sums both lists, one after the other, into the same running value. A row of 1000 in the
    ''' first list and one of 200 in the second give 1200. If either list is Nothing, the read
    ''' throws.
    ''' </summary>
    ReadOnly Property IFtotal_inicial As Double
        Get
            Dim retorno As Double = 0
            For Each it In InvestimentosFinanceiros
                retorno += it.SaldoInicial
            Next
            For Each it In InvestimentosFinanceiros_OutrasAplicacoesfinanceiras
                retorno += it.SaldoInicial
            Next
            Return retorno
        End Get
    End Property
    ReadOnly Property IFtotal_reforcos As Double
        Get
            Dim retorno As Double = 0
            For Each it In InvestimentosFinanceiros
                retorno += it.Reforcos
            Next
            For Each it In InvestimentosFinanceiros_OutrasAplicacoesfinanceiras
                retorno += it.Reforcos
            Next
            Return retorno
        End Get
    End Property
    ReadOnly Property IFtotal_regularizacoes As Double
        Get
            Dim retorno As Double = 0
            For Each it In InvestimentosFinanceiros
                retorno += it.Regularizacoes
            Next
            For Each it In InvestimentosFinanceiros_OutrasAplicacoesfinanceiras
                retorno += it.Regularizacoes
            Next
            Return retorno
        End Get
    End Property
    ''' <summary>
    ''' Like the other three IF totals, it covers both lists, so it cannot be compared one-for-one
    ''' with a total built from InvestimentosFinanceiros alone.
    ''' </summary>
    ReadOnly Property IFtotal_SaldoFinal As Double
        Get
            Dim retorno As Double = 0
            For Each it In InvestimentosFinanceiros
                retorno += it.SaldoFinal
            Next
            For Each it In InvestimentosFinanceiros_OutrasAplicacoesfinanceiras
                retorno += it.SaldoFinal
            Next
            Return retorno
        End Get
    End Property

    ''' <summary>
    ''' One report row. Rubrica is only a label; no total reads it.
    ''' </summary>
    Public Class Dados
        Public Property Rubrica As String
        Public Property SaldoInicial As Double
        Public Property Reforcos As Double
        Public Property Regularizacoes As Double
        ''' <summary>
        ''' A plain stored value with no link to the other columns. Whatever loads the row must set
        ''' it, because nothing here computes it.
        ''' </summary>
        Public Property SaldoFinal As Double
    End Class

#End Region

End Class
End Namespace
