' Holds the values of one record as a flat set of auto-implemented properties, nested in a partial
' class that derives from Telerik.Reporting.Report. The name prefix of each property marks its
' group. Every property but the last is a String, so numbers and dates are kept as text, and the
' code that fills or reads them does any parsing or formatting. None has an initializer, so each
' starts as Nothing until it is set.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class FichaTeste
    Inherits Telerik.Reporting.Report


    Partial Public Class Dados

        Public Property DESCRICAO_Largura As String
        Public Property DESCRICAO_Altura As String
        Public Property DESCRICAO_Outros As String
        ''' <summary>
        ''' The _ref5 to _ref8 suffixes make four separate String slots under the DESCRICAO_Outros
        ''' stem rather than one collection, so each must be set and read by its own name.
        ''' </summary>
        Public Property DESCRICAO_Outros_ref5 As String
        Public Property DESCRICAO_Outros_ref6 As String
        Public Property DESCRICAO_Outros_ref7 As String
        Public Property DESCRICAO_Outros_ref8 As String
        Public Property VALORIZACAOREGISTO_CustosAquisicao As String
        Public Property VALORIZACAOREGISTO_Aquisicao As String
        Public Property VALORIZACAOREGISTO_Producao As String
        Public Property VALORIZACAOREGISTO_JustoValor As String
        Public Property VALORIZACAOREGISTO_DespesasCompraIncluidas As String
        Public Property VALORIZACAOREGISTO_ContratoLocacao As String
        Public Property VALORIZACAOREGISTO_ValorTotal As String
        Public Property VALORIZACAOREGISTO_NumRendas As String
        Public Property VALORIZACAOREGISTO_ValorRendas As String
        Public Property VALORIZACAOREGISTO_Inicio As String
        Public Property VALORIZACAOREGISTO_Termo As String
        Public Property VALORIZACAOREGISTO_ValorResidual As String
        Public Property VALORIZACAOREGISTO_OpcaoCompra As String
        Public Property VALORIZACAOREGISTO_ClassificacaoDespesas As String
        Public Property VALORIZACAOREGISTO_EconomicaOrcamental As String
        Public Property VALORIZACAOREGISTO_Patrimonial As String
        Public Property VALORIZACAOREGISTO_Funcional As String
        Public Property VALORIZACAOREGISTO_AvaliacaoPosterior As String
        ''' <summary>
        ''' Suffixed properties such as _Data sit beside the property they qualify, but nothing here
        ''' links them, so setting one neither sets nor clears the other.
        ''' </summary>
        Public Property VALORIZACAOREGISTO_AvaliacaoPosterior_Data As String
        Public Property VALORIZACAOREGISTO_Reavaliacao As String
        Public Property VALORIZACAOREGISTO_Reavaliacao_ValorAposReavaliacao As String
        Public Property VALORIZACAOREGISTO_Reavaliacao_Data As String
        Public Property VALORIZACAOREGISTO_AmortizacaoAnual As String
        Public Property VALORIZACAOREGISTO_AlteracoesPatrimoniais As String
        ''' <summary>
        ''' A single String holds every part that its name lists; this class does not fix how those
        ''' parts are joined within the text.
        ''' </summary>
        Public Property VALORIZACAOREGISTO_AlteracoesPatrimoniais_TipoValorVidaUtilMesAnoValorAtual As String
        Public Property ABATE_tipoAbate As String
        Public Property ABATE_autorizacao As String
        Public Property ABATE_amortizacaoAcumulada As String
        Public Property ABATE_receitaCobrada As String
        Public Property ABATE_classificacaoReceita As String
        Public Property ABATE_classificacaoReceita_dataLancamento As String
        Public Property OUTROSELEMENTOS_contratosAssistencia As String
        Public Property OUTROSELEMENTOS_EntidadeDuracaoValor As String
        Public Property OUTROSELEMENTOS_ConservacaoReparacoesRelevantes As String
        Public Property CONTROLOPATRIMONIAL_Inventario As String
        Public Property CONTROLOPATRIMONIAL_DataUltimoControlo As String
        Public Property CONTROLOPATRIMONIAL_EstadoConservacao As String
        Public Property CONTROLOPATRIMONIAL_Operacionalidade As String
        Public Property NOTASADICIONAIS As String
        Public Property AFETACAO_funcionario As String
        Public Property AFETACAO_centroCustos As String
        Public Property AFETACAO_OutrosDepartamentos As String
        Public Property OBSERVACOESESPECIAIS As String
        ''' <summary>
        ''' This is the only member that is not a String, and it holds raw image bytes. It stays
        ''' Nothing until assigned, and to any reader an empty array is a different state from
        ''' Nothing.
        ''' </summary>
        Public Property OBSERVACOESESPECIAIS_fotografia As Byte()

    End Class

End Class
