' Supplies the data for this report. The constructor builds the components and applies the shared
' settings. A caller then passes one populated Formula to SetToReport. Formula carries the titles,
' the signatures, the start and end totals, and a list of Linhas rows, all as strings, so nothing
' here computes amounts.
Partial Public Class C099

#Region "Construtores"

    ''' <summary>
    ''' Components are initialized before Utils.SetDadosComuns receives this instance, so it sees
    ''' them already built.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' Define os dados comuns
        Utils.SetDadosComuns(Me)

    End Sub


#End Region

#Region "Funções"

    ''' <summary>
    ''' Replaces the whole DataSource with the given object, and nothing here checks item.
    ''' </summary>
    Public Sub SetToReport(item As Formula)
        DataSource = item
    End Sub


#End Region

#Region "Class: Formula"

    Public Class Formula

        Public Property TituloRelatorio As String = "AFT-variação das amortizações e perdas por imparidades acumuladas"
        Public Property NomeRelatorio As String = "C099"
        Public Property Ano As String

        Public Property UnidadeMonetaria As String = "Euro"

        ''' <summary>
        ''' Starts as an empty list, so rows can be added without creating it first.
        ''' </summary>
        Public Property Dados As New List(Of Linhas)


        Public Property Responsavel As String
        Public Property Localidade As String
        Public Property MostraDataImpressao As Boolean = True
        Public Property OresponsavelEmDia As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String
        Public Property ConselheiroAdministracao As String
        Public Property ConselheiroAdministracaoEmDia As String
        Public Property ConselheiroAdministracaoEmMes As String
        Public Property ConselheiroAdministracaoEmAno As String

        ''' <summary>
        ''' Totals are set separately from Dados, and nothing here sums the rows into them.
        ''' </summary>
        Public Property Total_Inicio_QuantiaBruta As String
        Public Property Total_Inicio_Depreciacoes As String
        Public Property Total_Inicio_PerdasImparidade As String
        Public Property Total_Inicio_QuantiaEscriturada As String

        Public Property Total_Fim_QuantiaBruta As String
        Public Property Total_Fim_Depreciacoes As String
        Public Property Total_Fim_PerdasImparidade As String
        Public Property Total_Fim_QuantiaEscriturada As String

        Public Class Linhas
            Public Property DescricaoRub As String

            Public Property Inicio_QuantiaBruta As String
            Public Property Inicio_Depreciacoes As String
            Public Property Inicio_PerdasImparidade As String
            Public Property Inicio_QuantiaEscriturada As String

            Public Property Fim_QuantiaBruta As String
            Public Property Fim_Depreciacoes As String
            Public Property Fim_PerdasImparidade As String
            Public Property Fim_QuantiaEscriturada As String
            Public Property Negrito As Boolean
            Public Property AlinhadoDireita As Boolean
        End Class

    End Class

#End Region

End Class
