' Holds the report's values as plain string properties, one per field, with NomeRelatorio preset
' to POCE41 and every other property left Nothing until a caller assigns it.
Namespace POCE41
Public Class Formula

    Public Sub New()
        Me.NomeRelatorio = "POCE41"
    End Sub

    Public Property Data As String
    Public Property TituloRelatorio As String
    Public Property NomeRelatorio As String
    ''' <summary>
    ''' The text before each underscore groups related fields; here both the owning and the
    ''' beneficiary entities share the IdentificacaoEntidades prefix.
    ''' </summary>
    Public Property IdentificacaoEntidades_EntidadeProprietaria As String
    Public Property IdentificacaoEntidades_EntidadeBeneficiaria As String
    Public Property IdentificacaoBem_DesignacaoReferenciaBem As String
    Public Property IdentificacaoBem_NumeroInventarioCIBE As String
    Public Property IdentificacaoBem_ClassificacaoBem As String
    Public Property IdentificacaoBem_LocalizacaoEscolaAbrangida As String
    Public Property Descricao_Ref1Marca As String
    Public Property Descricao_Ref2Modelo As String
    Public Property Descricao_Ref3Cor As String
    Public Property Descricao_Quantidade As String
    ''' <summary>
    ''' All three dimensions share one string, so their format and units are whatever the caller
    ''' writes.
    ''' </summary>
    Public Property Descricao_Comprimento_altura_largura As String
    ''' <summary>
    ''' Dates and the duration in years are stored as plain strings and are never parsed or compared
    ''' here.
    ''' </summary>
    Public Property DuracaoCessao_DataInicial As String
    Public Property DuracaoCessao_DuracaoAnos As String
    Public Property DuracaoCessao_DataDevolucao As String
    Public Property AssinaturaResponsavelCessao_ServicoPatrimonio As String
    Public Property AssinaturaResponsavelCessao_Direcao As String
    Public Property AssinaturaResponsavelCessao_Carimbo As String
    Public Property ResponsavelRececao_Nome As String
    Public Property ResponsavelRececao_Carimbo As String
    Public Property ObservacoesEspeciais As String

End Class
End Namespace
