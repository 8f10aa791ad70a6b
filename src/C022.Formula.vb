' Fills a Telerik report from a single Formula object that carries all of its data. The
' constructor builds the designer layout and then passes the report to the shared
' Utils.SetDadosComuns helper. Callers fill Formula's row lists and call its SetTotais methods,
' then hand it to SetToReport, which makes it the report's DataSource. Every amount travels as a
' String, so numbers must be formatted before they reach Formula. The Mostra flags are plain
' Booleans with no logic of their own here.
Imports System.Data.SqlClient
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports InovarMais.Core
Imports Relatorios.Contabilidade.Util

Partial Public Class C022
    Inherits Telerik.Reporting.Report
    Public Sub New()
        Me.InitializeComponent()
        ' This runs after InitializeComponent, so the helper receives a report whose
        ' designer-built items already exist.
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(item As Formula)
        ' The Formula object itself becomes the data source, so the whole report sees one record
        ' whose properties and lists are what the layout can bind. Calling this again replaces the
        ' previous source.
        Me.DataSource = item
    End Sub

    Partial Public Class Formula
        ''' <summary>
        ''' TituloRelatorio, NomeRelatorio and MostraDataImpressao carry defaults, so a Formula
        ''' shows this title, this code and the print date unless a caller overrides them.
        ''' </summary>
        Public Property TituloRelatorio As String = "Mapa de discriminação de saldos"
        Public Property NomeRelatorio As String = "C022"
        Public Property Localidade As String
        Public Property MostraDataImpressao As Boolean = True
        ''' <summary>
        ''' The three lists are created with the object, so a caller can Add rows straight away and
        ''' an unused section binds to an empty list rather than Nothing.
        ''' </summary>
        Public Property LstDados As New List(Of Linhas)
        Public Property LstResumo As New List(Of Linhas)
        Public Property LstCaixa As New List(Of LinhasLivroCaixa)
        Public Property Responsavel As String
        Public Property ConselheiroAdministracao As String
        ''' <summary>
        ''' The signature date is held as separate day, month and year strings, for both the
        ''' responsible person and the board member.
        ''' </summary>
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

        Public Property MostraResumo As Boolean

        Public Property TotalSaldoCaixa As String
        Public Property TotalSaldosFF As String
        Public Property TotalDiferenca As String

        Public Property MostraSaldoMedida As Boolean

        Public Property SaldoMedida017 As String
        Public Property SaldoMedida019 As String
        Public Property SaldoMedida095 As String
        Public Property SaldoMedida096 As String
        Public Property SaldoMedida102 As String

        Public Property MostraSetores As Boolean
        Public Property TotalReceitasSetor As String
        Public Property TotalDespesasSetor As String
        Public Property TotalSaldoSetor As String
        Public Property TotalPorPagarSetor As String
        Public Property TotalRequisicaoSetor As String

        ''' <summary>
        ''' Unlike the other lists, LstSetor has no initializer and stays Nothing until a caller
        ''' assigns a list.
        ''' </summary>
        Public Property LstSetor As List(Of LinhasSetor)

        Public Property TotalOrcamentoFF As String
        Public Property TotalReceitasFF As String
        Public Property TotalDespesasFF As String
        Public Property TotalSaldoFF As String
        Public Property TotalPorPagarFF As String
        Public Property TotalRequisicaoFF As String

        ''' <summary>
        ''' Stores the grand totals of the rubric rows. VB is case-insensitive, so each parameter
        ''' hides the property of the same name, and the Me. prefix is what makes the assignment
        ''' reach the property.
        ''' </summary>
        Public Sub SetTotaisRubricas(totalOrcamento As String, totalReceitas As String, totalDespesas As String, totalSaldo As String,
totalPorPagar As String, totalRequisicao As String)
            Me.TotalOrcamento = totalOrcamento
            Me.TotalReceitas = totalReceitas
            Me.TotalDespesas = totalDespesas
            Me.TotalSaldo = totalSaldo
            Me.TotalPorPagar = totalPorPagar
            Me.TotalRequisicao = totalRequisicao
        End Sub

        ''' <summary>
        ''' Stores the same six totals in the FF-suffixed properties. The names differ here, so no
        ''' Me. prefix is needed.
        ''' </summary>
        Public Sub SetTotaisRubricasPorFFAtiv(totalOrcamento As String, totalReceitas As String, totalDespesas As String, totalSaldo As String,
totalPorPagar As String, totalRequisicao As String)
            TotalOrcamentoFF = totalOrcamento
            TotalReceitasFF = totalReceitas
            TotalDespesasFF = totalDespesas
            TotalSaldoFF = totalSaldo
            TotalPorPagarFF = totalPorPagar
            TotalRequisicaoFF = totalRequisicao
        End Sub

        ''' <summary>
        ''' Sector totals have no budget figure, so this takes five values instead of six.
        ''' </summary>
        Public Sub SetTotaisSetor(totalReceitasSetor As String, totalDespesasSetor As String, totalSaldoSetor As String,
totalPorPagarSetor As String, totalRequisicaoSetor As String)
            Me.TotalReceitasSetor = totalReceitasSetor
            Me.TotalDespesasSetor = totalDespesasSetor
            Me.TotalSaldoSetor = totalSaldoSetor
            Me.TotalPorPagarSetor = totalPorPagarSetor
            Me.TotalRequisicaoSetor = totalRequisicaoSetor
        End Sub

        ''' <summary>
        ''' Each of the five measure balances is stored in the property with the same numeric
        ''' suffix.
        ''' </summary>
        Public Sub SetTotaisMedida(saldoMedida017 As String, saldoMedida019 As String, saldoMedida095 As String,
                                            saldoMedida096 As String, saldoMedida102 As String)
            Me.SaldoMedida017 = saldoMedida017
            Me.SaldoMedida019 = saldoMedida019
            Me.SaldoMedida095 = saldoMedida095
            Me.SaldoMedida096 = saldoMedida096
            Me.SaldoMedida102 = saldoMedida102
        End Sub

        ''' <summary>
        ''' Sets the three totals that pair with the LstCaixa rows.
        ''' </summary>
        Public Sub SetTotaisLivroCaixa(totalSaldoCaixa As String, totalSaldosFF As String, totalDiferenca As String)
            Me.TotalSaldoCaixa = totalSaldoCaixa
            Me.TotalSaldosFF = totalSaldosFF
            Me.TotalDiferenca = totalDiferenca
        End Sub

        ''' <summary>
        ''' Row type shared by LstDados and LstResumo. Every column, amounts included, is text
        ''' already formatted for display.
        ''' </summary>
        Public Class Linhas

            Public Property Rubrica() As String
            Public Property FF() As String
            Public Property Atividade() As String
            Public Property Orcamento() As String
            Public Property Receitas() As String
            Public Property Despesas() As String
            Public Property Saldo() As String
            Public Property PorPagar() As String
            Public Property Requisicao() As String

            Public Sub New(rubrica As String, ff As String, atividade As String, orcamento As String, receitas As String,
                           despesas As String, saldo As String, porPagar As String, requisicao As String)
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
        End Class

        Public Class LinhasLivroCaixa
            Public Property LivroCaixa() As String
            Public Property SaldoCaixa() As String
            Public Property SaldosFF() As String
            Public Property Diferenca() As String

            ''' <summary>
            ''' The descricao argument is stored in LivroCaixa, so the row's label reaches the
            ''' report under that property name.
            ''' </summary>
            Public Sub New(descricao As String, saldoCaixa As String, saldosFF As String, diferenca As String)
                LivroCaixa = descricao
                Me.SaldoCaixa = saldoCaixa
                Me.SaldosFF = saldosFF
                Me.Diferenca = diferenca
            End Sub
        End Class

        ''' <summary>
        ''' Sector rows hold the same money columns as Linhas minus Orcamento, keyed by Setor and FF
        ''' instead of Rubrica, FF and Atividade.
        ''' </summary>
        Public Class LinhasSetor

            Public Property Setor() As String
            Public Property FF() As String
            Public Property Receitas() As String
            Public Property Despesas() As String
            Public Property Saldo() As String
            Public Property PorPagar() As String
            Public Property Requisicao() As String

            Public Sub New(setor As String, ff As String, receitas As String, despesas As String, saldo As String, porPagar As String, requisicao As String)
                Me.Setor = setor
                Me.FF = ff
                Me.Receitas = receitas
                Me.Despesas = despesas
                Me.Saldo = saldo
                Me.PorPagar = porPagar
                Me.Requisicao = requisicao
            End Sub
        End Class
    End Class
End Class
