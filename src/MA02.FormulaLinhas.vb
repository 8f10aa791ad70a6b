Imports MilaLia.Core
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class MA02
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

        ''' <summary>
        ''' Both totals are stored as text, like every Linhas value, so any arithmetic or formatting
        ''' happens outside this class; they sit on Formula, one level above the per-line values
        ''' whose names they mirror.
        ''' </summary>
        Public Property Total_FundoPreviPensoesEscola_FundoEduc As String

        Public Property Total_FundoPreviPensoesPessoal_Valor As String

        ''' <summary>
        ''' Linhas is a nested class, not a collection, holding auto-implemented String properties
        ''' with no validation or defaults, so each one is Nothing until set.
        ''' </summary>
        Public Class Linhas

            Public Property Nome As String

            Public Property Npessoal As String

            Public Property TipoPessoal As String

            Public Property SalarioBaseMensal As String

            Public Property SalarioBase As String

            Public Property PremiosAntiguidade As String

            Public Property Mes13SalarioOutrasPrestacoes As String

            Public Property OutrasRemun As String

            Public Property RemunTrabalhoExtra As String

            Public Property RemunComponenteLetivaExtra As String

            Public Property FinanciamentoSisEduc As String

            Public Property FundoEducativo As String

            Public Property SubsidiosEscola As String

            Public Property VencimPessoalServExplicacoes As String

            Public Property VencimPessoalServRececaoAlunos As String

            Public Property TotalRemun As String

            Public Property AjustesExerciciosAnteriores As String

            Public Property SalarioBaseDescontadoMotivoFaltas As String

            Public Property RemunDescontadasMotivoFaltas As String

            ''' <summary>
            ''' Percentage and amount fields are plain strings too, and nothing here keeps them
            ''' consistent with one another or with the totals on Formula.
            ''' </summary>
            Public Property FundoPreviPensoesEscola_Perc As String

            Public Property FundoPreviPensoesEscola_FinancSisEduc As String

            Public Property FundoPreviPensoesEscola_FundoEduc As String

            Public Property FundoPreviPensoesPessoal_Perc As String

            Public Property FundoPreviPensoesPessoal_Valor As String

            ''' <summary>
            ''' Like the other properties, this accepts any text, including an empty string or
            ''' Nothing.
            ''' </summary>
            Public Property Observacoes As String

        End Class

    End Class

End Class
