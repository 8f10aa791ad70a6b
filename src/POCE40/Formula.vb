' Holds the text values for one report as plain string properties; the constructor presets the
' report name, and every other property stays Nothing until a caller assigns it.
Namespace POCE40
Public Class Formula
    Public Sub New
        ' This name is only a starting value, since the public setter lets callers overwrite it
        ' after construction.
        NomeRelatorio = "POCE40"
    End Sub
    Public Property Data as String
    Public Property TituloRelatorio as String
    Public Property NomeRelatorio as String
    Public Property IdentificacaoEntidades_EntidadeProprietaria as String
    Public Property IdentificacaoEntidades_EntidadeBeneficiaria as String
    Public Property IdentificacaoBem_DesignacaoReferenciaBem as String
    Public Property IdentificacaoBem_NumeroInventarioCIBE as String
    Public Property IdentificacaoBem_ClassificacaoBem as String
    Public Property IdentificacaoBem_LocalizacaoEscolaAbrangida as String
    Public Property Descricao_Ref1Marca as String
    Public Property Descricao_Ref2Modelo as String
    Public Property Descricao_Ref3Cor as String
    ''' <summary>
    ''' Quantity is kept as text, so nothing here checks or converts it as a number.
    ''' </summary>
    Public Property Descricao_Quantidade as String
    Public Property Descricao_Comprimento_altura_largura as String
    Public Property AssinaturaResponsavelOferta_Nome as String
    Public Property AssinaturaResponsavelOferta_Carimbo as String
    Public Property ResponsavelRececao_ServicoPatrimonio as String
    Public Property ResponsavelRececao_Carimbo as String
    Public Property ObservacoesEspeciais as String
End Class
End Namespace
