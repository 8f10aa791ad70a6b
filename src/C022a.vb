' Defines a Telerik report and the plain data object it binds to. The caller builds a Formula,
' fills its row lists, totals and signatory fields, and then passes it to SetToReport. SetToReport
' makes it the report's DataSource, so report fields read its properties. Every amount is carried
' as a String, so values arrive already formatted and the report does no arithmetic of its own.
' Two parallel sets of totals are kept, and each set is filled by its own setter.
Imports System.Collections.Generic
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class C022a
    Inherits Telerik.Reporting.Report
    Public Sub New()
        ' InitializeComponent must run first so the designer-built items exist before the report
        ' is handed to Utils.SetDadosComuns.
        Me.InitializeComponent()
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(item As Formula)
        ' Replaces any earlier data source; the whole Formula object becomes the binding root, not
        ' just its lists.
        Me.DataSource = item
    End Sub

    Public Class Formula
        Public Sub New()
            Me.TituloRelatorio = "Mapa de discriminação de saldos de compromissos"
            Me.NomeRelatorio = "C022a"
            Me.MostraDataImpressao = True
            ' Both lists start empty rather than Nothing, so callers can Add rows straight away
            ' without creating the lists themselves.
            Me.LstDados = New List(Of Linhas)
            Me.LstResumo = New List(Of Linhas)
        End Sub

        Public Class Linhas
            ''' <summary>
            ''' Arguments map one-to-one, in order, onto the nine properties; since all are String,
            ''' swapping two arguments still compiles and silently moves values into the wrong
            ''' columns.
            ''' </summary>
            Public Sub New(rubrica As String, ff As String, atividade As String, orcamento As String, receitas As String, despesas As String, saldo As String, porPagar As String, requisicao As String)
                Me.Rubrica = rubrica
                Me.FF = ff
                Me.Atividade = atividade
                Me.Orcamento = orcamento
                Me.Receitas = receitas
                Me.Despesas = despesas
                Me.Saldo = saldo
                Me.PorPagar = porPagar
                Me.Requisicao = requisicao
            End Sub

            Public Property Rubrica As String
            Public Property FF As String
            Public Property Atividade As String
            Public Property Orcamento As String
            Public Property Receitas As String
            Public Property Despesas As String
            Public Property Saldo As String
            Public Property PorPagar As String
            Public Property Requisicao As String
        End Class

        Public Property TituloRelatorio As String
        Public Property NomeRelatorio As String
        Public Property Localidade As String
        Public Property MostraDataImpressao As Boolean
        Public Property LstDados As List(Of Linhas)

        Public Property LstResumo As List(Of Linhas)

        Public Property Responsavel As String
        Public Property ConselheiroAdministracao As String


        Public Property OresponsavelEmDia As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String

        Public Property ConselheiroAdministracaoEmDia As String
        Public Property ConselheiroAdministracaoEmMes As String
        Public Property ConselheiroAdministracaoEmAno As String

        Public Property TotalOrcamento As String
        Public Property TotalReceitas As String
        Public Property TotalDespesas As String
        Public Property TotalSaldo As String
        Public Property TotalPorPagar As String
        Public Property TotalRequisicao As String
        ''' <summary>
        ''' Stays at the Boolean default False unless the caller sets it.
        ''' </summary>
        Public Property MostraResumo As Boolean

        Public Sub SetTotaisRubricas(totalOrcamento As String, totalReceitas As String, totalDespesas As String, totalSaldo As String, totalPorPagar As String, totalRequisicao As String)
            Me.TotalOrcamento = totalOrcamento
            Me.TotalReceitas = totalReceitas
            Me.TotalDespesas = totalDespesas
            Me.TotalSaldo = totalSaldo
            Me.TotalPorPagar = totalPorPagar
            Me.TotalRequisicao = totalRequisicao
        End Sub

        Public Property TotalOrcamentoFF As String
        Public Property TotalReceitasFF As String
        Public Property TotalDespesasFF As String
        Public Property TotalSaldoFF As String
        Public Property TotalPorPagarFF As String
        Public Property TotalRequisicaoFF As String

        ''' <summary>
        ''' Takes the same argument order as SetTotaisRubricas but writes the FF-suffixed totals, so
        ''' the two total sets stay independent and one call never overwrites the other.
        ''' </summary>
        Public Sub SetTotaisRubricasPorFFAtiv(totalOrcamento As String, totalReceitas As String, totalDespesas As String, totalSaldo As String, totalPorPagar As String, totalRequisicao As String)
            Me.TotalOrcamentoFF = totalOrcamento
            Me.TotalReceitasFF = totalReceitas
            Me.TotalDespesasFF = totalDespesas
            Me.TotalSaldoFF = totalSaldo
            Me.TotalPorPagarFF = totalPorPagar
            Me.TotalRequisicaoFF = totalRequisicao
        End Sub

    End Class

End Class
