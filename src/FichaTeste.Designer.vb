Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class FichaTeste
    Inherits Telerik.Reporting.Report
    Partial Public Class Dados
        Property Ministerio As String = Nothing
        Property SecretariaEstado As String = Nothing
        Property Organismo As String = Nothing
        Property Capitulo As String = Nothing
        Property Divisao As String = Nothing
        Property SDivisao As String = Nothing

        Property IDENTIFICACAOENTIDADE_Proprietaria As String = Nothing
        Property IDENTIFICACAOBEM_DesignacaoReferenciaBem As String = Nothing
        Property IDENTIFICACAOBEM_ClassificacaoBem As String = Nothing
        Property IDENTIFICACAOBEM_ClassificacaoBem_ClasseTipoSBEMAtividNumInventario As String = Nothing
        Property IDENTIFICACAOBEM_Localizacao As String = Nothing
        Property IDENTIFICACAOBEM_Localizacao_edificioPisoSalaServico As String = Nothing
        Property IDENTIFICACAOBEM_TipoAquisicao As String = Nothing
        Property IDENTIFICACAOBEM_DataAquisicao As String = Nothing
        Property IDENTIFICACAOBEM_EntidadeFornecedora As String = Nothing
        Property IDENTIFICACAOBEM_NumFatura As String = Nothing
        Property IDENTIFICACAOBEM_RequisicaoOficial As String = Nothing
        Property IDENTIFICACAOBEM_RequisicaoOficial_Livro As String = Nothing
        Property IDENTIFICACAOBEM_RequisicaoOficial_Data As String = Nothing
        Property IDENTIFICACAOBEM_DataEntradaFuncionamento As String = Nothing
        Property IDENTIFICACAOBEM_VidaUtilEstimada As String = Nothing
        Property IDENTIFICACAOBEM_TaxaAmortizacao As String = Nothing

        Property DESCRICAO_Referencia1Marca As String = Nothing
        Property DESCRICAO_Referencia2Modelo As String = Nothing
        Property DESCRICAO_Referencia3Cor As String = Nothing
        Property DESCRICAO_Referencia4Medidas As String = Nothing 'unidades
        Property DESCRICAO_Comprimento As String = Nothing 'unidades

    End Class
End Class
