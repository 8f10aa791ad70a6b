' Holds the inputs for one report: heading texts, a currency name, names for four consecutive
' month columns, one list of rows, and two sets of twelve monthly figures. Each row carries four
' month values, a hide flag per value and a cumulative total. Apart from the row method that sets
' the four hide flags together, nothing here computes anything; callers fill the values in.
Namespace POCE37
Public Class Formula
    Public Property TituloRelatorio As String = "Mapa de fundos disponíveis"
    Public Property NomeRelatorio As String = "POCE37"
    ''' <summary>
    ''' Evaluated once per instance at construction, so an object built in December and reused in
    ''' January keeps the old year.
    ''' </summary>
    Public Property Ano As String = DateTime.Now.Year.ToString()
    Public Property UnidadeMonetaria As String = "Euro"

    ''' <summary>
    ''' Starts as an empty list, so it is not Nothing unless replaced.
    ''' </summary>
    Public Property ListaDados As New List(Of Dados)

    Public Property NomeMesAnterior As String
    ''' <summary>
    ''' With no modifier these properties are still Public in a VB class.
    ''' </summary>
    Property NomeMesAtual As String
    Property NomeMesSeguinte As String
    Property NomeMesDepoisDoSeguinte As String

    ''' <summary>
    ''' No initializer, so both stay Nothing until a caller assigns them.
    ''' </summary>
    Public Property CorrecoesReceitasGerais As Meses_CorrecoesReceitas
    Public Property CorrecoesReceitasProprias As Meses_CorrecoesReceitas

    Public Property SubTituloRelatorio As String = ""
    Public Property MostraDataImpressao As Boolean = True

    Public Class Dados
        Public Property Atividade As String
        Public Property FormatacaoCampoAtividade_AlinhamentoAdireita As Boolean
        Public Property MesAnterior_valor As Double
        Public Property MesAtual_valor As Double
        Public Property MesSeguinte_valor As Double
        Public Property MesDepoisDoSeguinte_valor As Double

        Public Property EsconderMesAnterior_valor As Boolean
        Public Property EsconderMesAnterior_valorMesAtual_valor As Boolean
        Public Property EsconderMesAnterior_valorMesSeguinte_valor As Boolean
        Public Property EsconderMesAnterior_valorMesDepoisDoSeguinte_valor As Boolean

        Public Property TotalAcumulado As Double

        Public Sub SetVisibilidadeColunas(EsconderMesAnterior_valor As Boolean, EsconderMesAnterior_valorMesAtual_valor As Boolean, EsconderMesAnterior_valorMesSeguinte_valor As Boolean, EsconderMesAnterior_valorMesDepoisDoSeguinte_valor As Boolean)
            ' Parameters share the property names, so Me. is required; without it each line would
            ' assign a parameter to itself.
            Me.EsconderMesAnterior_valor = EsconderMesAnterior_valor
            Me.EsconderMesAnterior_valorMesAtual_valor = EsconderMesAnterior_valorMesAtual_valor
            Me.EsconderMesAnterior_valorMesSeguinte_valor = EsconderMesAnterior_valorMesSeguinte_valor
            Me.EsconderMesAnterior_valorMesDepoisDoSeguinte_valor = EsconderMesAnterior_valorMesDepoisDoSeguinte_valor
        End Sub
    End Class
    Public Class Meses_CorrecoesReceitas
        ''' <summary>
        ''' Default 0 for every month not set.
        ''' </summary>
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
    End Class
    ''' <summary>
    ''' Defaults to 0 and has no range check.
    ''' </summary>
    Public Property NumeroMesImpressao As Integer
End Class
End Namespace
