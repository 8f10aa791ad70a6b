' Defines a Telerik report whose data comes from a single Formula object handed to SetToReport.
' The constructor builds the designer layout and then passes the report to Utils.SetDadosComuns.
' Formula holds the report title and name, the locality, the signature names and dates, the
' summary totals, and the list of Linhas rows in LstResumo. All amounts are strings, so the caller
' must format them before passing them in.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class C022s

    Public Sub New()
        InitializeComponent()
        ' This runs after InitializeComponent, so Utils.SetDadosComuns gets the report with its
        ' designer-built items already created.
        Utils.SetDadosComuns(Me)
    End Sub
    Public Sub SetToReport(item As C022s.Formula)
        ' The whole Formula object becomes the data source, so the report reaches the row list and
        ' totals through its properties.
        Me.DataSource = item
    End Sub
    Public Class Formula

        Property TituloRelatorio As String = "Mapa de discriminação de saldos"
        Property NomeRelatorio As String = "C022"
        Property Localidade As String
        Property MostraDataImpressao As Boolean = True
        ''' <summary>
        ''' The list starts empty rather than Nothing, so callers can Add rows straight away.
        ''' </summary>
        Property LstResumo As New List(Of Linhas)
        ' ASSINATURAS
        Property Responsavel As String
        Property ConselheiroAdministracao As String
        Property OresponsavelEmDia As String
        Property OresponsavelEmMes As String
        Property OresponsavelEmAno As String
        Property ConselheiroAdministracaoEmDia As String
        Property ConselheiroAdministracaoEmMes As String
        Property ConselheiroAdministracaoEmAno As String
        ' TOTAIS RUBRICAS DO RELATORIO
        Property TotalOrcamentoFF As String
        Property TotalReceitasFF As String
        Property TotalDespesasFF As String
        Property TotalSaldoFF As String
        Property TotalPorPagarFF As String
        Property TotalRequisicaoFF As String
        Property TotalSaldoInicial As String

        ''' <summary>
        ''' This only copies the values; it does no arithmetic, so the totals must already agree
        ''' with the rows. Every parameter is a String, so arguments passed in the wrong order still
        ''' compile.
        ''' </summary>
        Public Sub SetTotaisRubricasPorFFAtiv(totalOrcamento As String, totalReceitas As String, totalDespesas As String, totalSaldo As String, totalPorPagar As String, totalRequisicao As String, totalSaldoInicial As String)
            Me.TotalOrcamentoFF = totalOrcamento
            Me.TotalReceitasFF = totalReceitas
            Me.TotalDespesasFF = totalDespesas
            Me.TotalSaldoFF = totalSaldo
            Me.TotalPorPagarFF = totalPorPagar
            Me.TotalRequisicaoFF = totalRequisicao
            Me.TotalSaldoInicial = totalSaldoInicial
        End Sub
        Public Class Linhas
            Public Property Rubrica As String
            Public Property FF As String
            Public Property Atividade As String
            Public Property Orcamento As String
            Public Property Receitas As String
            Public Property Despesas As String
            Public Property Saldo As String
            Public Property PorPagar As String
            Public Property Requisicao As String
            Public Property SaldoInicial As String

            ''' <summary>
            ''' The ten String parameters are positional, so arguments in the wrong order compile
            ''' silently and fill the wrong columns.
            ''' </summary>
            Sub New(rubrica As String, ff As String, atividade As String, orcamento As String, receitas As String, despesas As String, saldo As String, porPagar As String, requisicao As String, saldoInicial As String)
                Me.Rubrica = rubrica
                Me.FF = ff
                Me.Atividade = atividade
                Me.Orcamento = orcamento
                Me.Receitas = receitas
                Me.Despesas = despesas
                Me.Saldo = saldo
                Me.PorPagar = porPagar
                Me.Requisicao = requisicao
                Me.SaldoInicial = saldoInicial
            End Sub
        End Class
    End Class
End Class
