' A Telerik report whose constructor builds its layout and then passes itself to
' Utils.SetDadosComuns for shared setup. SetToReport binds one Formula object as the report's data
' source. Formula holds the title and report-name defaults, the names of the responsible person
' and the board member with their day, month and year kept as separate strings, and a Linha list
' of per-contract rows. Callers create the report, fill a Formula, then hand it over through
' SetToReport.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core

Partial Public Class C076b
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

        ' InitializeComponent runs first, so the layout items already exist when this shared setup
        ' receives the report.
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(item As Formula)
        ' The Formula object itself becomes the data source, so report expressions resolve against
        ' its properties, including the Linha rows.
        Me.DataSource = item
    End Sub

    Public Class Formula
        ''' <summary>
        ''' These defaults stay in place unless the caller assigns other text before binding.
        ''' </summary>
        Public Property TituloRelatorio As String = "Contratação administrativa – situação dos contratos"
        Public Property NomeRelatorio As String = "C076b"
        Public Property Responsavel As String

        Public Property OresponsavelEmDia As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String

        Public Property ConselheiroAdministracao As String
        Public Property ConselheiroAdministracaoEmDia As String
        Public Property ConselheiroAdministracaoEmMes As String
        Public Property ConselheiroAdministracaoEmAno As String

        ''' <summary>
        ''' Initialized to an empty list, so a Formula with no rows still exposes a non-null
        ''' collection.
        ''' </summary>
        Public Property Linha As New List(Of Linhas)

        Public Class Linhas
            Public Property Entidade As String

            'Campos
            Public Property ContratoObjeto As String
            Public Property ContratoData As String
            Public Property ContratoValorDoContrato As Double      'D

            Public Property ContratoPrecoContratual As Double      'E
            Public Property VistoTribunalContasNumeroNegocio As Double
            Public Property VistoTribunalContasData As String

            ''' <summary>
            ''' The dates and payment amounts from here down are strings, so they reach the report
            ''' as text and this class applies no numeric formatting to them.
            ''' </summary>
            Public Property DataPrimeiroPagamento As String
            Public Property PagamentosNoPeriodoTrabalhosNormais As String
            Public Property PagamentosNoPeriodoRevisaoPrecos As String
            Public Property PagamentosNoPeriodoTrabalhosAMais As String
            Public Property PagamentosNoPeriodoTrabalhosSuprimentoErrosOmissoes As String
            Public Property PagamentosNoPeriodoOutrosTrabalhos As String
            Public Property PagamentosAcumuladosTrabalhosNormais As String
            Public Property PagamentosAcumuladosRevisaoPrecos As String
            Public Property PagamentosAcumuladosTrabalhosAMais As String
            Public Property PagamentosAcumuladosTrabalhosSuprimentoErrosOmissoes As String
            Public Property PagamentosAcumuladosOutrosTrabalhos As String
            Public Property Observacoes As String
            Public Property PrazoExecucao As String
            Public Property InicioExecucao As String
            Public Property ProcedimentosContratacao As String
            Public Property MECPLei As String
            Public Property ContratosAdicionais As String
            Public Property ContratosCOVID19 As String

            Public Property NIPC As String
            Public Property ID As String
            Public Property Tipo As String
        End Class
    End Class

    Public Enum TipoReceitasFundosProprios
        Correntes
        Capital
    End Enum
End Class
