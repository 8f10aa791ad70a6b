Partial Public Class FichaIdMoveis
    Inherits Telerik.Reporting.Report
    Partial Public Class Dados
        Public Property Ministerio As String
        Public Property SecretariaEstado As String
        Public Property Organismo As String
        Public Property Capitulo As String
        Public Property Divisao As String
        Public Property SDivisao As String
        Public Property IDENTIFICACAOENTIDADE_Proprietaria As String
        Public Property IDENTIFICACAOBEM_DesignacaoReferenciaBem As String
        Public Property IDENTIFICACAOBEM_ClassificacaoBem As String
        Public Property IDENTIFICACAOBEM_ClassificacaoBem_ClasseTipoSBEMAtividNumInventario As String
        Public Property IDENTIFICACAOBEM_Localizacao As String
        Public Property IDENTIFICACAOBEM_Localizacao_edificioPisoSalaServico As String
        Public Property IDENTIFICACAOBEM_TipoAquisicao As String
        Public Property IDENTIFICACAOBEM_DataAquisicao As String
        Public Property IDENTIFICACAOBEM_EntidadeFornecedora As String
        Public Property IDENTIFICACAOBEM_NumFatura As String
        Public Property IDENTIFICACAOBEM_RequisicaoOficial As String
        Public Property IDENTIFICACAOBEM_RequisicaoOficial_Livro As String
        Public Property IDENTIFICACAOBEM_RequisicaoOficial_Data As String
        Public Property IDENTIFICACAOBEM_DataEntradaFuncionamento As String
        Public Property IDENTIFICACAOBEM_VidaUtilEstimada As String
        Public Property IDENTIFICACAOBEM_TaxaAmortizacao As String
        Public Property DESCRICAO_Referencia1Marca As String
        Public Property DESCRICAO_Referencia2Modelo As String
        Public Property DESCRICAO_Referencia3Cor As String
        Public Property DESCRICAO_Referencia4Medidas As String
        Public Property DESCRICAO_Comprimento As String
        Public Property DESCRICAO_Largura As String
        Public Property DESCRICAO_Altura As String
        Public Property DESCRICAO_Outros As String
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
    End Class
End Class
