' Holds the data for a POCE24 report in one of two forms, a financial results statement or an
' extraordinary results statement, chosen by TipoRelatorioAimplementar. That choice sets the
' default title, the dot-padded result label and whether the currency unit is shown. Two lists of
' Dados rows, one for costs and losses and one for income and gains, feed the read-only totals for
' periods N and N1. Only rows with ContaAtiva set are counted. Every total is recomputed on each
' read, so edits to the lists show up immediately.
Imports MilaLia.Core.Extensions

Namespace POCE24
Public Class Formula
    Public Enum TipoRelatorio
        Relatorio_8_2_37
        Relatorio_8_2_38
    End Enum
    Public Property TipoRelatorioAimplementar As TipoRelatorio
    Public ReadOnly Property UnidadeMonetariaVisivel As Boolean
        Get
            ' An enum value outside the two named members reaches the final Return, so the unit
            ' stays visible by default.
            Select Case TipoRelatorioAimplementar
                Case TipoRelatorio.Relatorio_8_2_37
                    Return True
                Case TipoRelatorio.Relatorio_8_2_38
                    Return False
            End Select
            Return True
        End Get
    End Property
    ''' <summary>
    ''' Set once when the object is built, as the current year's digits; later reads do not follow
    ''' the clock.
    ''' </summary>
    Public Property Ano As String = DateTime.Now.Year.ToString()
    Public ReadOnly Property _TR As String
        Get
            Select Case TipoRelatorioAimplementar
                Case TipoRelatorio.Relatorio_8_2_37
                    ' A non-empty TituloRelatorio replaces the default title; a null or empty one
                    ' falls back to the fixed text for the chosen report.
                    Return If(TituloRelatorio.NullOrEmpty(), "8.2.37 - Demonstração dos resultados financeiros", TituloRelatorio)
                Case TipoRelatorio.Relatorio_8_2_38
                    Return If(TituloRelatorio.NullOrEmpty(), "8.2.38 - Demonstração dos resultados extraordinários", TituloRelatorio)
            End Select
            Return ""
        End Get
    End Property
    Public ReadOnly Property _TipoResultado As String
        Get
            Select Case TipoRelatorioAimplementar
                Case TipoRelatorio.Relatorio_8_2_37
                    ' The trailing dots are part of the returned label, so any change to them
                    ' changes the rendered line.
                    Return "Resultados financeiros.........................................................................................................................."
                Case TipoRelatorio.Relatorio_8_2_38
                    Return "Resultados extraordinários..................................................................................................................."
            End Select
            Return ""
        End Get
    End Property
    Public Property TituloRelatorio As String
    Public Property NomeRelatorio As String = "POCE24"
    Public Property UnidadeMonetaria As String = "Euro"
    Public Property Responsavel As String
    Public Property OresponsavelEmDia As String
    Public Property OresponsavelEmMes As String
    Public Property OresponsavelEmAno As String
    Public Property ConselheiroAdministracao As String
    Public Property ConselheiroAdministracaoEmDia As String
    Public Property ConselheiroAdministracaoEmMes As String
    Public Property ConselheiroAdministracaoEmAno As String
    Public Property ListaDadosCustosPerdas As New List(Of Dados)
    Public Property ListaDadosProveitosGanhos As New List(Of Dados)

    ''' <summary>
    ''' Active income minus active losses for period N. For example, losses of 300 and income of 500
    ''' give 200. With no active rows, the result is 0, and a loss year gives a negative value.
    ''' </summary>
    Public ReadOnly Property ResultadosFinanceirosN As Double
        Get
            Dim somaPerdasN As Double = 0
            Dim somaProveitosN As Double = 0

            For Each item In ListaDadosCustosPerdas.FindAll(Function(x) x.ContaAtiva)
                somaPerdasN += item.Exercicios_N
            Next
            For Each item In ListaDadosProveitosGanhos.FindAll(Function(x) x.ContaAtiva)
                somaProveitosN += item.Exercicios_N
            Next

            Return somaProveitosN - somaPerdasN
        End Get
    End Property
    Public ReadOnly Property ResultadosFinanceirosN1 As Double
        Get
            Dim somaPerdasN1 As Double = 0
            Dim somaProveitosN1 As Double = 0

            For Each item In ListaDadosCustosPerdas.FindAll(Function(x) x.ContaAtiva)
                somaPerdasN1 += item.Exercicios_N1
            Next
            For Each item In ListaDadosProveitosGanhos.FindAll(Function(x) x.ContaAtiva)
                somaProveitosN1 += item.Exercicios_N1
            Next

            Return somaProveitosN1 - somaPerdasN1
        End Get
    End Property

    Public ReadOnly Property TotalPerdasN As Double
        Get
            Dim somaPerdasN As Double = 0

            For Each item In ListaDadosCustosPerdas.FindAll(Function(x) x.ContaAtiva)
                somaPerdasN += item.Exercicios_N
            Next

            ' Adding the result to the losses makes this total equal to TotalProveitosN. With the
            ' numbers above, 300 + 200 = 500, so both sides of the statement balance.
            Return somaPerdasN + ResultadosFinanceirosN
        End Get
    End Property
    Public ReadOnly Property TotalPerdasN1 As Double
        Get
            Dim somaPerdasN As Double = 0

            For Each item In ListaDadosCustosPerdas.FindAll(Function(x) x.ContaAtiva)
                somaPerdasN += item.Exercicios_N1
            Next

            ' Balances against TotalProveitosN1 in the same way, using the N1 column in both the
            ' sum and ResultadosFinanceirosN1.
            Return somaPerdasN + ResultadosFinanceirosN1
        End Get
    End Property

    Public ReadOnly Property TotalProveitosN As Double
        Get
            Dim somaProveitosN As Double = 0

            For Each item In ListaDadosProveitosGanhos.FindAll(Function(x) x.ContaAtiva)
                somaProveitosN += item.Exercicios_N
            Next

            ' The income side needs no balancing term, because the losses side absorbs the result.
            Return somaProveitosN
        End Get
    End Property
    Public ReadOnly Property TotalProveitosN1 As Double
        Get
            Dim somaProveitosN1 As Double = 0

            For Each item In ListaDadosProveitosGanhos.FindAll(Function(x) x.ContaAtiva)
                somaProveitosN1 += item.Exercicios_N1
            Next

            Return somaProveitosN1
        End Get
    End Property

    ''' <summary>
    ''' One account line of the statement, carrying its code, its description and a value for each
    ''' of the two periods.
    ''' </summary>
    Public Class Dados
        Public Property CodigoContas As String
        Public Property Designacao As String
        Public Property Exercicios_N As Double
        Public Property Exercicios_N1 As Double
        ''' <summary>
        ''' When False, the row stays in its list but is left out of every total above.
        ''' </summary>
        Public Property ContaAtiva As Boolean
    End Class
End Class
End Namespace
