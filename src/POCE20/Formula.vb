' Holds the header fields and the account rows of one report, and works out the column totals from
' those rows. Each TotalSaldo property re-sums ListaDados every time it is read, with no cached
' value, so a total always matches the list as it stands at that moment. Rows can be added or
' changed in any order before the totals are read.
Namespace POCE20
Public Class Formula
    ''' <summary>
    ''' This is a default title, and callers may overwrite it before the report is built.
    ''' </summary>
    Public Property TituloRelatorio As String = "7.5.2- Entregas de descontos e retenções"
    Public Property NomeRelatorio As String = "POCE20"

    Public Property UnidadeMonetaria As String = "Euro"
    Public Property Responsavel As String
    Public Property Localidade As String
    Public Property ConselheiroAdministracao As String
    ''' <summary>
    ''' Ano is kept as free text, and nothing here checks or parses it.
    ''' </summary>
    Public Property Ano As String
    ''' <summary>
    ''' This defaults to True, so the print date is shown unless a caller turns it off.
    ''' </summary>
    Public Property MostraDataImpressao As Boolean = True

    ''' <summary>
    ''' The January total is a running sum over every row in ListaDados. An empty list gives 0, and
    ''' rows holding 100.5 and 200 give 300.5. Each monthly property below works the same way on its
    ''' own month.
    ''' </summary>
    Public ReadOnly Property TotalSaldoJaneiro As Double
        Get


            ' Because the sum uses Double arithmetic, values such as 0.1 + 0.2 can pick up small
            ' binary rounding errors.
            Dim Total As Double = 0.00
            For Each item In ListaDados
                Total = Total + item.Janeiro
            Next
            Return Total

        End Get
    End Property

    Public ReadOnly Property TotalSaldoFevereiro As Double
        Get


            Dim Total As Double = 0.00
            For Each item In ListaDados
                Total = Total + item.Fevereiro
            Next
            Return Total

        End Get
    End Property

    Public ReadOnly Property TotalSaldoMarco As Double
        Get


            Dim Total As Double = 0.00
            For Each item In ListaDados
                Total = Total + item.Marco
            Next
            Return Total

        End Get
    End Property

    Public ReadOnly Property TotalSaldoAbril As Double
        Get


            Dim Total As Double = 0.00
            For Each item In ListaDados
                Total = Total + item.Abril
            Next
            Return Total

        End Get
    End Property

    Public ReadOnly Property TotalSaldoMaio As Double
        Get


            Dim Total As Double = 0.00
            For Each item In ListaDados
                Total = Total + item.Maio
            Next
            Return Total

        End Get
    End Property

    Public ReadOnly Property TotalSaldoJunho As Double
        Get


            Dim Total As Double = 0.00
            For Each item In ListaDados
                Total = Total + item.Junho
            Next
            Return Total

        End Get
    End Property

    ''' <summary>
    ''' The July total is summed from each row's Julho value in list order.
    ''' </summary>
    Public ReadOnly Property TotalSaldoJulho As Double
        Get

            Dim Total As Double = 0.00
            For Each item In ListaDados
                Total = Total + item.Julho
            Next
            Return Total

        End Get
    End Property

    Public ReadOnly Property TotalSaldoAgosto As Double
        Get

            Dim Total As Double = 0.00
            For Each item In ListaDados
                Total = Total + item.Agosto
            Next
            Return Total
        End Get

    End Property
    Public ReadOnly Property TotalSaldoSetembro As Double
        Get

            Dim Total As Double = 0.00
            For Each item In ListaDados
                Total = Total + item.Setembro
            Next
            Return Total
        End Get
    End Property

    Public ReadOnly Property TotalSaldoOutubro As Double
        Get

            Dim Total As Double = 0.00
            For Each item In ListaDados
                Total = Total + item.Outubro
            Next
            Return Total
        End Get
    End Property


    Public ReadOnly Property TotalSaldoNovembro As Double
        Get

            Dim Total As Double = 0.00
            For Each item In ListaDados
                Total = Total + item.Novembro
            Next
            Return Total
        End Get
    End Property


    ''' <summary>
    ''' The December total closes the monthly columns and follows the same summing pattern.
    ''' </summary>
    Public ReadOnly Property TotalSaldoDezembro As Double
        Get
            Dim Total As Double = 0.00
            For Each item In ListaDados
                Total = Total + item.Dezembro
            Next
            Return Total

        End Get
    End Property

    ''' <summary>
    ''' This adds up each row's stored Total and does not rebuild it from the twelve months. If a
    ''' row's months add to 120 but its Total is 0, that row adds 0 here, so this figure can differ
    ''' from the sum of the monthly totals.
    ''' </summary>
    Public ReadOnly Property TotalSaldoTotal As Double
        Get


            Dim Total As Double = 0.00
            For Each item In ListaDados
                Total = Total + item.Total
            Next
            Return Total

        End Get
    End Property

    ''' <summary>
    ''' The list starts empty, so every total reads 0 until rows are added. If it is set to Nothing,
    ''' the For Each loops in the totals throw a NullReferenceException.
    ''' </summary>
    Public Property ListaDados As New List(Of Dados)


    ''' <summary>
    ''' Each Dados is one report row for one account, with a value for each month.
    ''' </summary>
    Public Class Dados


        Public Property CodigoDasContas As String
        Public Property Designacao As String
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
        ''' <summary>
        ''' Callers fill in Total themselves, because this class never derives it from the monthly
        ''' values.
        ''' </summary>
        Public Property Total As Double
        Public Property MostrarValores As Boolean
    End Class

End Class
End Namespace
