' Holds the data for one report: header settings, which the constructor fills with defaults, and a
' list of account rows. A caller fills ListaDados with Dados rows, and the read-only total
' properties add up one column across those rows. Each total is recomputed from the list every
' time it is read, so it reflects the current rows and nothing is cached. Rows are summed whatever
' their MostrarValores flag holds.
Namespace POCE19
Public Class Formula
    Public Sub New()
        ' The year is read from the clock once, at construction, and stored as text, so an object
        ' built late in one year keeps that year until a caller overwrites it.
        Me.Ano = DateTime.Now.Year.ToString
        TituloRelatorio = "7.5.1- Descontos e retenções"
        NomeRelatorio = "POCE19"
        UnidadeMonetaria = "Euro"
        MostraDataImpressao = True
        ' Starting with an empty list makes every total return 0 instead of failing. If a caller
        ' later sets ListaDados to Nothing, reading any total throws NullReferenceException,
        ' because For Each cannot run over Nothing.
        ListaDados = New List(Of Dados)
    End Sub

    Public Property Ano As String
    Public Property TituloRelatorio As String
    Public Property NomeRelatorio As String
    Public Property UnidadeMonetaria As String
    Public Property Responsavel As String
    Public Property Localidade As String
    Public Property ConselheiroAdministracao As String
    Public Property MostraDataImpressao As Boolean

    ''' <summary>
    ''' Each total assigns to its own property name, which in VB is the getter's return value. It
    ''' starts at 0 and adds one row at a time: with rows whose SaldoInicial values are 100.5 and
    ''' -20, it returns 80.5. The same pattern repeats for every month and column below.
    ''' </summary>
    Public ReadOnly Property TotalSaldoInicial() As Double
        Get
            TotalSaldoInicial = 0
            For Each Item As Dados In ListaDados
                TotalSaldoInicial = TotalSaldoInicial + Item.SaldoInicial
            Next
        End Get
    End Property

    Public ReadOnly Property TotalSaldoJaneiro() As Double
        Get
            TotalSaldoJaneiro = 0
            For Each Item As Dados In ListaDados
                TotalSaldoJaneiro = TotalSaldoJaneiro + Item.Janeiro
            Next
        End Get
    End Property

    Public ReadOnly Property TotalSaldoFevereiro() As Double
        Get
            TotalSaldoFevereiro = 0
            For Each Item As Dados In ListaDados
                TotalSaldoFevereiro = TotalSaldoFevereiro + Item.Fevereiro
            Next
        End Get
    End Property

    Public ReadOnly Property TotalSaldoMarco() As Double
        Get
            TotalSaldoMarco = 0
            For Each Item As Dados In ListaDados
                TotalSaldoMarco = TotalSaldoMarco + Item.Marco
            Next
        End Get
    End Property

    Public ReadOnly Property TotalSaldoAbril() As Double
        Get
            TotalSaldoAbril = 0
            For Each Item As Dados In ListaDados
                TotalSaldoAbril = TotalSaldoAbril + Item.Abril
            Next
        End Get
    End Property

    Public ReadOnly Property TotalSaldoMaio() As Double
        Get
            TotalSaldoMaio = 0
            For Each Item As Dados In ListaDados
                TotalSaldoMaio = TotalSaldoMaio + Item.Maio
            Next
        End Get
    End Property

    Public ReadOnly Property TotalSaldoJunho() As Double
        Get
            TotalSaldoJunho = 0
            For Each Item As Dados In ListaDados
                TotalSaldoJunho = TotalSaldoJunho + Item.Junho
            Next
        End Get
    End Property

    Public ReadOnly Property TotalSaldoJulho() As Double
        Get
            TotalSaldoJulho = 0
            For Each Item As Dados In ListaDados
                TotalSaldoJulho = TotalSaldoJulho + Item.Julho
            Next
        End Get
    End Property

    Public ReadOnly Property TotalSaldoAgosto() As Double
        Get
            TotalSaldoAgosto = 0
            For Each Item As Dados In ListaDados
                TotalSaldoAgosto = TotalSaldoAgosto + Item.Agosto
            Next
        End Get
    End Property

    Public ReadOnly Property TotalSaldoSetembro() As Double
        Get
            TotalSaldoSetembro = 0
            For Each Item As Dados In ListaDados
                TotalSaldoSetembro = TotalSaldoSetembro + Item.Setembro
            Next
        End Get
    End Property

    Public ReadOnly Property TotalSaldoOutubro() As Double
        Get
            TotalSaldoOutubro = 0
            For Each Item As Dados In ListaDados
                TotalSaldoOutubro = TotalSaldoOutubro + Item.Outubro
            Next
        End Get
    End Property

    Public ReadOnly Property TotalSaldoNovembro() As Double
        Get
            TotalSaldoNovembro = 0
            For Each Item As Dados In ListaDados
                TotalSaldoNovembro = TotalSaldoNovembro + Item.Novembro
            Next
        End Get
    End Property

    Public ReadOnly Property TotalSaldoDezembro() As Double
        Get
            TotalSaldoDezembro = 0
            For Each Item As Dados In ListaDados
                TotalSaldoDezembro = TotalSaldoDezembro + Item.Dezembro
            Next
        End Get
    End Property

    ''' <summary>
    ''' Sums the stored Total of each row, not its monthly values. It therefore equals the sum of
    ''' the twelve month totals only if the caller filled each row's Total consistently.
    ''' </summary>
    Public ReadOnly Property TotalSaldoTotal() As Double
        Get
            TotalSaldoTotal = 0
            For Each Item As Dados In ListaDados
                TotalSaldoTotal = TotalSaldoTotal + Item.Total
            Next
        End Get
    End Property

    Public ReadOnly Property TotalSaldoTotalEntregasExercicio() As Double
        Get
            TotalSaldoTotalEntregasExercicio = 0
            For Each Item As Dados In ListaDados
                TotalSaldoTotalEntregasExercicio = TotalSaldoTotalEntregasExercicio + Item.TotalEntregasExercicio
            Next
        End Get
    End Property

    ''' <summary>
    ''' Only the numeric closing balance is summed; SaldoFinal_DC is text and takes no part in any
    ''' total.
    ''' </summary>
    Public ReadOnly Property TotalSaldoFinalValor() As Double
        Get
            TotalSaldoFinalValor = 0
            For Each Item As Dados In ListaDados
                TotalSaldoFinalValor = TotalSaldoFinalValor + Item.SaldoFinal_Valor
            Next
        End Get
    End Property

    Public Property ListaDados As List(Of Dados)


    ''' <summary>
    ''' One line of the report, keyed by CodigoDasContas. All values are plain settable properties
    ''' with no validation or derivation, so the caller builds each row completely.
    ''' </summary>
    Public Class Dados
        Public Property CodigoDasContas As String
        Public Property Designacao As String
        Public Property SaldoInicial As Double
        Public Property Janeiro As Double
        Public Property Fevereiro As Double
        Public Property Marco As Double
        Public Property Abril As Double
        Public Property Maio As Double
        Public Property Junho As Double
        Public Property Julho As Double
        Public Property Agosto As Double
        Public Property Setembro As Double
        Public Property Outubro As Double
        Public Property Novembro As Double
        Public Property Dezembro As Double
        Public Property Total As Double
        Public Property TotalEntregasExercicio As Double
        Public Property SaldoFinal_Valor As Double
        Public Property SaldoFinal_DC As String
        ''' <summary>
        ''' Nothing in this class reads this flag; the totals above include a row's values whether
        ''' it is True or False.
        ''' </summary>
        Public Property MostrarValores As Boolean
    End Class

End Class
End Namespace
