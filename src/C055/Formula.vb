Namespace C055
''' <summary>
''' Plain data holder for report C055. Nothing here computes or checks the amounts, so the caller
''' must fill in the corrected and available appropriation consistently.
''' </summary>
Public Class Formula

    ''' <summary>
    ''' Defaults apply only when the caller leaves the property unset.
    ''' </summary>
    Public Property TituloRelatorio As String = "Declaração de confirmação de cabimento orçamental"
    Public Property DesignacaoEntidade As String
    Public Property NomeRelatorio As String = "C055"
    Public Property RegimeContabAplicavel As String = "POC - Educação"
    Public Property FonteFinanciamento As String
    Public Property AnoOrcamento As String
    Public Property ClassificacaoOrganica As String
    Public Property ClassificacaoFuncional As String = "02.01" 'valor padrao caso nao seja preenchido no concelho - nao sabemos se este parametro é obrigatorio
    Public Property ClassificacaoEconomica As String
    Public Property Atividade As String
    Public Property DotacaoInicial As Double
    Public Property ReforcosAnulacoes As Double
    Public Property CongelamentosDescongelamentos As Double
    Public Property DotacaoCorrigida As Double
    Public Property CompromissosAssumidos As Double
    Public Property DotacaoDisponivel As Double
    Public Property CompRelativoDespesa As Double
    Public Property SaldoResidual As Double
    Public Property NumCabimento As String
    Public Property ValorComIva As Double
    Public Property DescricaoDespesa As String = "Produtos" 'valor padrao caso nao seja preenchido no concelho - nao sabemos se este parametro é obrigatorio
    Public Property Localidade As String
    ''' <summary>
    ''' Day, month and year are separate strings beside DataCabimento, and nothing keeps them in
    ''' agreement.
    ''' </summary>
    Public Property DiaCabimento As String
    Public Property MesCabimento As String
    Public Property AnoCabimento As String
    Public Property MostraDataImpressao As Boolean = True
    Public Property DataCabimento As String
End Class
End Namespace
