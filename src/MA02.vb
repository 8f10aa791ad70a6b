' Telerik report whose constructor builds its layout and then applies shared settings through
' Utils.SetDadosComuns. Callers fill a Formula object, with header text, signatory fields, a Dados
' row list and preformatted totals, and pass it to SetToReport, which makes it the report's data
' source.
Partial Public Class MA02
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

        ' Called after InitializeComponent so the components it may touch already exist.
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(item As MA02.Formula)
        ' Binds the report to this single Formula instance; a later call replaces the previous
        ' source.
        DataSource = item
    End Sub

    Partial Public Class Formula
        Public Sub New()
            ' Defaults fixed per report; Ano and the signatory fields stay Nothing until the
            ' caller sets them.
            TituloRelatorio = "B36 - Relatório anual"
            NomeRelatorio = "MA02"
            UnidadeMonetaria = "Euro"
            ' Starts empty rather than Nothing, so callers can add rows immediately.
            Dados = New List(Of Linhas)
        End Sub

        Public Property TituloRelatorio As String
        Public Property NomeRelatorio As String
        Public Property Ano As String
        Public Property UnidadeMonetaria As String
        Public Property Dados() As List(Of Linhas)

        Public Property Responsavel As String
        Public Property Localidade As String
        Public Property OresponsavelEmDia As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String
        Public Property ConselheiroAdministracao As String
        Public Property ConselheiroAdministracaoEmDia As String
        Public Property ConselheiroAdministracaoEmMes As String
        Public Property ConselheiroAdministracaoEmAno As String

        ''' <summary>
        ''' Totals are strings, so the report shows them exactly as the caller formatted them;
        ''' nothing here computes them from Dados.
        ''' </summary>
        Public Property Total_SalarioBase As String
        Public Property Total_PremiosAntiguidade As String
        Public Property Total_Mes13SalarioOutrasPrestacoes As String
        Public Property Total_OutrasRemun As String
        Public Property Total_RemunTrabalhoExtra As String
        Public Property Total_RemunComponenteLetivaExtra As String
        Public Property Total_FinanciamentoSisEduc As String
        Public Property Total_FundoEducativo As String
        Public Property Total_SubsidiosEscola As String
        Public Property Total_VencimPessoalServExplicacoes As String
        Public Property Total_VencimPessoalServRececaoAlunos As String
        Public Property Total_TotalRemun As String
        Public Property Total_AjustesExerciciosAnteriores As String

        Public Property Total_SalarioBaseDescontadoMotivoFaltas As String
        Public Property Total_RemunDescontadasMotivoFaltas As String
        Public Property Total_FundoPreviPensoesEscola_FinancSisEduc As String

    End Class

End Class
