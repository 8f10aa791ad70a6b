' Holds the data for the "8.3.3" report: Formula carries the header values, signatory names and
' signature day, month and year, plus a list of Dados rows. The constructor fills only the year,
' title, report name, currency and an empty list; the rest stays Nothing until set by a caller.
Namespace POCE28
    Public Class Formula
        Public Sub New()
            ' The year is read from the system clock when the object is built and stored as text.
            Me.Ano = DateTime.Now.Year.ToString()
            Me.TituloRelatorio = "8.3.3 - Execução de programas e projectos de investimento"
            Me.NomeRelatorio = "POCE28"
            Me.UnidadeMonetaria = "Euro"

            ' The list starts empty rather than Nothing, so callers can add rows straight away.
            Me.ListaDados = New List(Of Dados)()
        End Sub

        Public Property Ano As String
        Public Property TituloRelatorio As String
        Public Property NomeRelatorio As String
        Public Property UnidadeMonetaria As String
        Public Property Responsavel As String
        ''' <summary>
        ''' Day, month and year are separate strings, and nothing checks that they form a valid
        ''' date.
        ''' </summary>
        Public Property OresponsavelEmDia As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String
        Public Property ConselheiroAdministracao As String
        Public Property ConselheiroAdministracaoEmDia As String
        Public Property ConselheiroAdministracaoEmMes As String
        Public Property ConselheiroAdministracaoEmAno As String

        Public Property ListaDados As List(Of Dados)

        ''' <summary>
        ''' Each row's Double columns default to 0 when left unset.
        ''' </summary>
        Public Class Dados
            Public Property Codigo As String
            Public Property Designacao As String
            Public Property ValorGlobalInicialProgramaProjeto As Double
            Public Property FontesFinanciamento As Double

            ''' <summary>
            ''' Columns are grouped by prefix, and no totals are computed here.
            ''' </summary>
            Public Property ProgramasIniciadosExerciciosAnteriores_PrevisoesAjustadas_ComponenteAnual As Double
            Public Property ProgramasIniciadosExerciciosAnteriores_PrevisoesAjustadas_ValorGlobal As Double

            Public Property ProgramasIniciadosExerciciosAnteriores_Financiamentos_ComponenteAnual As Double
            Public Property ProgramasIniciadosExerciciosAnteriores_Financiamentos_ValorGlobal As Double

            Public Property ProgramasIniciadosExerciciosAnteriores_Execucao_AnosAnteriores As Double
            Public Property ProgramasIniciadosExerciciosAnteriores_Execucao_DoAno As Double

            Public Property ProgramasIniciadosExercicios_PrevisoesAjustadas_ComponenteAnual As Double
            Public Property ProgramasIniciadosExercicios_PrevisoesAjustadas_ValorGlobal As Double

            Public Property ProgramasIniciadosExercicios_Financiamentos_ComponenteAnual As Double
            Public Property ProgramasIniciadosExercicios_Financiamentos_ValorGlobal As Double

            Public Property ProgramasIniciadosExercicios_ExecucaoAno As Double

            Public Property ProgramasIniciadosExercicios_ExerciciosFuturos As Double


        End Class
    End Class
End Namespace
