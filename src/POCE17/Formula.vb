' Holds the values for one report: header fields, a date range, a currency name, one set of
' category totals and a list of rows. Each row carries the same six cost columns as the totals.
' SetTotais only copies the values it is given, and nothing here derives the totals from the rows.
Imports System.Collections.Generic

Namespace POCE17

    Public Class Formula
        ''' <summary>
        ''' Set from the local clock's year when the instance is created, as a four-digit string.
        ''' </summary>
        Public Property Ano As String = DateTime.Now.Year.ToString()
        Public Property TituloRelatorio As String = ""
        Public Property NomeRelatorio As String = "POCE17"
        ''' <summary>
        ''' Each date part is kept as a separate, unvalidated string; nothing checks that the start
        ''' precedes the end.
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
        Public Property Total_Total As Double

        ''' <summary>
        ''' Total is stored as passed, even if it differs from the sum of the other five.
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
            Total_Total = Total


        End Sub

        ''' <summary>
        ''' A new list is created for each instance, so it starts empty rather than Nothing.
        ''' </summary>
        Public Property ListaActividades As New List(Of Actividade)

        ''' <summary>
        ''' One report row, carrying the same columns as the totals plus a per-row bold flag.
        ''' </summary>
        Public Class Actividade
            Public Property MostrarNegrito As Boolean
            Public Property Nome As String

            Public Property PessoalDocente As Double
            Public Property PessoalNDocente As Double
            Public Property Funcionamento As Double
            Public Property AmortizacoesProvisoes As Double
            Public Property Outros As Double
            Public Property Total As Double
        End Class

    End Class
End Namespace
