Namespace C035
''' <summary>
''' Holds one report's parameters and rows. The four totals are computed from LstDados each time
''' they are read, so they always match the rows currently in the list.
''' </summary>
Public Class Formula
    'Parametros
    Property TituloRelatorio As String = "Depreciações e provisões"
    Property NomeRelatorio As String = "C035"
    ''' <summary>
    ''' Set when the object is created, not when the report prints.
    ''' </summary>
    Property Ano As String = Date.Now.Year.ToString
    ''' <summary>
    ''' Mes has no default, so it stays Nothing until a caller sets it.
    ''' </summary>
    Property Mes As String
    Property UnidadeMonetaria As String = "Euro"

    Property Responsavel As String
    Property OresponsavelEmDia As String
    Property OresponsavelEmMes As String
    Property OresponsavelEmAno As String

    Property ConselheiroAdministracao As String
    Property ConselheiroAdministracaoEmDia As String
    Property ConselheiroAdministracaoEmMes As String
    Property ConselheiroAdministracaoEmAno As String

    'Dados
    Property LstDados As New List(Of Dados)
    Class Dados
        Property Rubrica As String
        Property SaldoInicial As Double
        Property Reforcos As Double
        Property Regularizacoes As Double
        ''' <summary>
        ''' SaldoFinal is stored as given and is not computed from the other three amounts.
        ''' </summary>
        Property SaldoFinal As Double
        Property Conta As String
        Property MostrarValores As Boolean
    End Class

    ''' <summary>
    ''' Totals are recomputed on every read and add every item, even where MostrarValores is False.
    ''' Double sums can carry rounding, e.g. 0.1 + 0.2 gives 0.30000000000000004.
    ''' </summary>
    ReadOnly Property IFtotal_inicial As Double
        Get
            Dim Total As Double = 0
            For Each item In LstDados
                Total += item.SaldoInicial
            Next
            Return Total
        End Get
    End Property

    ''' <summary>
    ''' Works the same way: for example, rows with Reforcos 100 and 50.5 give 150.5.
    ''' </summary>
    ReadOnly Property IFtotal_reforcos As Double
        Get
            Dim Total As Double = 0
            For Each item In LstDados
                Total += item.Reforcos
            Next
            Return Total
        End Get
    End Property

    ReadOnly Property IFtotal_regularizacoes As Double
        Get
            Dim Total As Double = 0
            For Each item In LstDados
                Total += item.Regularizacoes
            Next
            Return Total
        End Get
    End Property

    ''' <summary>
    ''' Adds up the stored SaldoFinal values, so the total follows whatever each row holds.
    ''' </summary>
    ReadOnly Property IFtotal_SaldoFinal As Double
        Get
            Dim Total As Double = 0
            For Each item In LstDados
                Total += item.SaldoFinal
            Next
            Return Total
        End Get
    End Property


End Class
End Namespace
