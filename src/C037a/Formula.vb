' Holds settable text, flag and Double values for the C037a report, with the title, name,
' currency, print-date flag, empty subtitle and current year filled in by default.
Namespace C037a
Public Class Formula

    Public Property TituloRelatorio As String = "Mapa de fundos disponíveis (TDC)"

    Public Property NomeRelatorio As String = "C037a"

    ''' <summary>
    ''' Set from the system clock's current year, as text, when each instance is constructed, so it
    ''' does not change if the year turns later.
    ''' </summary>
    Public Property Ano As String = DateTime.Now.Year.ToString

    Public Property UnidadeMonetaria As String = "Euro"

    Public Property NomeDeclarante As String

    Public Property Cargo As String

    Public Property MostraDataImpressao As Boolean = True

    Public Property Mes As String

    Public Property NumComp As String

    Public Property CompAssumidos As Double

    Public Property FundosDisp As Double

    Public Property SaldoFundosDisp As Double

    Public Property SaldoResidual As Double

    Public Property ValorComp As Double

    ''' <summary>
    ''' Starts as an empty string, while the other String properties without a default start as
    ''' Nothing.
    ''' </summary>
    Public Property SubTituloRelatorio As String = ""

    Public Property DataComp As String

    Public Property OrcamentoAno As String
End Class
End Namespace
