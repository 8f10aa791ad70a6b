' Holds the data for one report: a fixed title and name, a date range split into day, month and
' year strings, a currency label, six column totals and a list of rows. Callers add rows to
' ListaAtividadesCentrosCusto and pass the totals through SetTotais, since no total is computed
' from the rows here.
Namespace POCE12


    Public Class Formula


        Public Property TituloRelatorio As String = "QUADRO A11 - Atividades auxiliares - Custos diretos"

        Public Property NomeRelatorio As String = "POCE12"

        ''' <summary>
        ''' Each date part is a separate string with no default, so it stays Nothing until set.
        ''' </summary>
        Public Property IntervaloDatas_De_Dia As String
        Public Property IntervaloDatas_De_Mes As String
        Public Property IntervaloDatas_De_Ano As String
        Public Property IntervaloDatas_A_Dia As String
        Public Property IntervaloDatas_A_Mes As String
        Public Property IntervaloDatas_A_Ano As String

        Public Property UnidadeMonetaria As String = "Euro"

        Public Property Total_PessoalDocente As Double
        Public Property Total_PessoalNDocente As Double
        Public Property Total_Funcionamento As Double
        Public Property Total_AmortizacoesProvisoes As Double
        Public Property Total_Outros As Double
        Public Property Total_TotalCustos As Double

        ''' <summary>
        ''' Copies the six arguments into the Total_ properties in order; Total is stored as given,
        ''' not summed from the others.
        ''' </summary>
        Public Sub SetTotais(PD As Double,
                             PND As Double,
                             Func As Double,
                             Amort As Double,
                             Outros As Double,
                             Total As Double)

            Total_PessoalDocente = PD
            Total_PessoalNDocente = PND
            Total_Funcionamento = Func
            Total_AmortizacoesProvisoes = Amort
            Total_Outros = Outros
            Total_TotalCustos = Total

        End Sub

        ''' <summary>
        ''' Starts as an empty list, so rows can be added without a null check.
        ''' </summary>
        Public Property ListaAtividadesCentrosCusto As Generic.List(Of AtividadeCentroCusto) = New Generic.List(Of AtividadeCentroCusto)

        ''' <summary>
        ''' Ano do relatório.
        ''' </summary>
        Public Property Ano As String = Date.Now.Year.ToString



#Region "Subclasses"


        ''' <summary>
        ''' One row of the table, whose cost fields match the Total_ properties column by column.
        ''' </summary>
        Public Class AtividadeCentroCusto

            Public Property MostrarNegrito As Boolean

            Public Property Nome As String

            Public Property PessoalDocente As Double

            Public Property PessoalNDocente As Double

            Public Property Funcionamento As Double

            Public Property AmortizacoesProvisoes As Double

            Public Property Outros As Double

            Public Property TotalCustos As Double

            ''' <summary>
            ''' Every row starts with this same text until it is changed.
            ''' </summary>
            Public Property CriteriosReparticao As String = "NºAlunos abrangidos"

        End Class

#End Region


    End Class


End Namespace
