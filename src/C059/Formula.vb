' Holds the data for one revenue budget-execution report: header text and options, signatory names
' split into day, month and year strings, grand totals, and a list of detail rows. The class only
' stores values and has no logic, so the caller fills every total and row before the object is
' consumed.
Namespace C059

    Public Class Formula

        ''' <summary>
        ''' The title and report code default to fixed text for C059, but they stay writable so a
        ''' caller can override them per instance.
        ''' </summary>
        Public Property TituloRelatorio As String = "Demonstração execução orçamental - Receita"
        Public Property NomeRelatorio As String = "C059"
        Public Property FonteFinanciamento As String
        Public Property ActividadeEconomica As String
        ''' <summary>
        ''' Evaluated when each instance is created, so a new Formula built during 2025 gets "2025"
        ''' until a caller sets another year.
        ''' </summary>
        Public Property Ano As String = Date.Now.Year.ToString
        Public Property MostraDataImpressao As Boolean = True
        Public Property Responsavel As String

#Region "Conselheiro/Ordenador Despesa"

        ''' <summary>
        ''' The day, month and year parts are kept as separate strings rather than one date, so the
        ''' caller formats each part.
        ''' </summary>
        Public Property OresponsavelEmDia As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String

        Public Property ConselheiroAdministracao As String
        Public Property ConselheiroAdministracaoEmDia As String
        Public Property ConselheiroAdministracaoEmMes As String
        Public Property ConselheiroAdministracaoEmAno As String

#End Region

#Region "totais"


        ''' <summary>
        ''' Totals are plain Doubles defaulting to zero; nothing here derives them from Dados_, so
        ''' they match the rows only if the caller keeps them in step.
        ''' </summary>
        Public Property TotalPrevisoesCorrigidas As Double
        Public Property TotalPrevisoesLiquidar As Double
        Public Property TotalRecPorCobrarPeriodosAnt As Double
        Public Property TotalReceitasLiquidadas As Double
        Public Property TotalLiquidacoesAnuladas As Double
        Public Property TotalReceitasCobradasBrutas As Double
        Public Property TotalReembolsosEmitidos As Double
        Public Property TotalReembolsosPagos As Double
        Public Property TotalRecCobradasLiqPerioAnt As Double
        Public Property TotalRecCobradasLiqPerioCorr As Double
        Public Property TotalRecCobradasLiqTotal As Double
        Public Property TotalRecebDiferidos As Double
        Public Property TotalRecPorCobrarFinalPeriodo As Double
        Public Property TotalLiqPerioFuturos_n1 As Double
        Public Property TotalLiqPerioFuturos_n2 As Double
        Public Property TotalLiqPerioFuturos_n3 As Double
        Public Property TotalLiqPerioFuturos_n4 As Double
        Public Property TotalLiqPerioFuturos_seguintes As Double

        ''' <summary>
        ''' Unlike the string Ano, this year is an Integer and stays 0 unless set.
        ''' </summary>
        Public Property AnoInicial As Integer
        Public Property UnidadeMonetaria As String = "Euro"
#End Region

#Region "Formatação"

        ''' <summary>
        ''' Each instance starts with its own empty list, so callers can add rows without a null
        ''' check unless the property is reassigned.
        ''' </summary>
        Public Property Dados_ As New List(Of Dados)

#End Region
        ''' <summary>
        ''' Each row repeats the Total columns without the prefix and adds per-row flags and a page
        ''' number.
        ''' </summary>
        Public Class Dados
            Public Property ClassifDetalhada As String
            Public Property PrevisoesCorrigidas As Double
            Public Property PrevisoesLiquidar As Double
            Public Property RecPorCobrarPeriodosAnt As Double
            Public Property ReceitasLiquidadas As Double
            Public Property LiquidacoesAnuladas As Double
            Public Property ReceitasCobradasBrutas As Double
            Public Property ReembolsosEmitidos As Double
            Public Property ReembolsosPagos As Double
            Public Property RecCobradasLiqPerioAnt As Double
            Public Property RecCobradasLiqPerioCorr As Double
            Public Property RecCobradasLiqTotal As Double
            Public Property RecebDiferidos As Double
            Public Property RecPorCobrarFinalPeriodo As Double
            Public Property LiqPerioFuturos_n1 As Double
            Public Property LiqPerioFuturos_n2 As Double
            Public Property LiqPerioFuturos_n3 As Double
            Public Property LiqPerioFuturos_n4 As Double
            Public Property LiqPerioFuturos_seguintes As Double
            ''' <summary>
            ''' These flags and NumPag are only stored here, so their effect depends on whatever
            ''' reads the row.
            ''' </summary>
            Public Property Negrito As Boolean
            Public Property NumPag As Integer
            Public Property NaoMostrarValores As Boolean
        End Class

    End Class

End Namespace
