Partial Public Class FichaIdMoveis
    Inherits Telerik.Reporting.Report
    Partial Public Class Dados
        ''' <summary>
        ''' Each member of Dados is an auto-implemented property with no validation, so it starts as
        ''' Nothing and returns exactly what a caller last assigned; every member before the last is
        ''' a String, so any value kept here is stored as text.
        ''' </summary>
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
        ''' A member with an extra suffix after its group name, such as _Data here, is a separate
        ''' string beside its parent property, and nothing in the class keeps the two consistent.
        ''' </summary>
        Public Property VALORIZACAOREGISTO_AvaliacaoPosterior_Data As String
        Public Property VALORIZACAOREGISTO_Reavaliacao As String
        Public Property VALORIZACAOREGISTO_Reavaliacao_ValorAposReavaliacao As String
        Public Property VALORIZACAOREGISTO_Reavaliacao_Data As String
        Public Property VALORIZACAOREGISTO_AmortizacaoAnual As String
        Public Property VALORIZACAOREGISTO_AlteracoesPatrimoniais As String
        ''' <summary>
        ''' This is one String, although its name joins several items, and the class does not split
        ''' or combine those parts.
        ''' </summary>
        Public Property VALORIZACAOREGISTO_AlteracoesPatrimoniais_TipoValorVidaUtilMesAnoValorAtual As String
        ''' <summary>
        ''' A new prefix starts another group; the prefixes group members only by name, with no
        ''' nesting or checks between groups.
        ''' </summary>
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
        ''' <summary>
        ''' This member has no group prefix and stands alone as a single string.
        ''' </summary>
        Public Property NOTASADICIONAIS As String
        Public Property AFETACAO_funcionario As String
        Public Property AFETACAO_centroCustos As String
        Public Property AFETACAO_OutrosDepartamentos As String
        Public Property OBSERVACOESESPECIAIS As String
        ''' <summary>
        ''' This is the only non-String member, a Byte array held by reference as assigned, so later
        ''' changes to the caller's array show through this property.
        ''' </summary>
        Public Property OBSERVACOESESPECIAIS_fotografia As Byte()
    End Class
End Class
