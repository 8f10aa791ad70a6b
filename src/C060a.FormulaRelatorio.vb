Partial Public Class C060a
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula
        ''' <summary>
        ''' The two sums are Double, unlike the text fields below.
        ''' </summary>
        Public Property SomaObrigPfuturosN4 As Double
        Public Property SomaObrigPfuturosSeguintes As Double
        ''' <summary>
        ''' Unlike C022 and C100b, the title and report name have no default here, so they stay
        ''' Nothing until they are set.
        ''' </summary>
        Public Property TituloRelatorio As String
        Public Property NomeRelatorio As String
        Public Property FonteFinanciamento As String
        Public Property ActividadeEconomica As String
        Public Property Ano As String
        ''' <summary>
        ''' This defaults to False, whereas C022 and C100b start it as True.
        ''' </summary>
        Public Property MostraDataImpressao As Boolean
        Public Property Responsavel As String
        Public Property OresponsavelEmDia As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String
        Public Property ConselheiroAdministracao As String
        Public Property ConselheiroAdministracaoEmDia As String
        Public Property ConselheiroAdministracaoEmMes As String
        Public Property ConselheiroAdministracaoEmAno As String
        Public Property NaoMostrarValores As Boolean
        ''' <summary>
        ''' This is an Integer that defaults to 0, while Ano above is a String.
        ''' </summary>
        Public Property AnoInicial As Integer
        Public Property UnidadeMonetaria As String = "Euro"
    End Class
End Class
