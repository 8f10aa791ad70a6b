' Holds the input figures and derived totals for a report of results by nature, with each account
' line stored twice, in an _N and an _N1 column, as Double values that start at zero. Callers set
' the writable account properties and the header and signature strings. Every total and result is
' a read-only property recomputed from those inputs on each read, so nothing is cached and any
' order of assignment gives the same totals once all inputs are set. Costs roll up A, then C by
' adding 68, then E by adding 69; income rolls up B, then D by adding 78, then F by adding 79.
' Each result subtracts a cost total from the matching income total, and each account has a
' NaoTemValores flag that is true only when both of its columns are exactly zero.
Namespace POCE03
Public Class Formula

#Region "Propriedades de configuração do relatório"

    ''' <summary>
    ''' Defaults are assigned per instance when the object is created, and callers may overwrite any
    ''' of them.
    ''' </summary>
    Public Property TituloRelatorio As String = "6 - Demonstração dos resultados por natureza"
    Public Property NomeRelatorio As String = "POCE03"
    ''' <summary>
    ''' The signer fields keep day, month and year as separate strings with no parsing or checking,
    ''' so any text, including an empty one, passes through unchanged.
    ''' </summary>
    Public Property Responsavel As String
    Public Property Responsavel_dia As String
    Public Property Responsavel_mes As String
    Public Property Responsavel_ano As String

    Public Property ConselhoAdministracao As String
    Public Property ConselhoAdministracao_dia As String
    Public Property ConselhoAdministracao_mes As String
    Public Property ConselhoAdministracao_ano As String
    Public Property Instituicao As String

    ''' <summary>
    ''' Taken once from the local clock when the instance is created, so an instance kept across a
    ''' year boundary keeps the earlier year until reassigned; no other property here reads it.
    ''' </summary>
    Public Property Ano As String = Date.Now.Year.ToString()
    Public Property UnidadeMonetaria As String = "Euro"

#End Region


#Region "Propriedades vindas da base de dados"

#End Region

#Region "Propriedades para cálculos e validações"

    '(+/-) Resultados operacionais (B – A)
    Public ReadOnly Property ResultadosOperacionais As Double
        Get
            ' Income total B minus cost total A, both limited to the 61–67 and 71–76 groups,
            ' before financial and extraordinary lines. Example: B = 1000 and A = 800 give 200.
            Return Total_B_N - Total_A_N
        End Get
    End Property

    '(+/-) Resultados Financeiros (D – B) – (C – A)
    Public ReadOnly Property ResultadosFinanceiros As Double
        Get
            ' Because D is B plus 78 and C is A plus 68, this reduces to 78 minus 68 and the
            ' operational totals cancel. Example: B = 1000, D = 1500, A = 800, C = 1000 gives
            ' (1500 − 1000) − (1000 − 800) = 300, the same as 500 − 200.
            Return Total_D_N - Total_B_N - (Total_C_N - Total_A_N)
        End Get
    End Property

    '(+/-) Resultados correntes (D – C)
    Public ReadOnly Property ResultadosCorrentes As Double
        Get
            ' Equals ResultadosOperacionais plus ResultadosFinanceiros up to floating-point
            ' rounding; with the figures above, 1500 − 1000 = 500 = 200 + 300.
            Return Total_D_N - Total_C_N
        End Get
    End Property

    '(+/-) Resultados líquidos do exercício
    Public ReadOnly Property ResultadosliquidoExercicio As Double
        Get
            ' Only the _N column has a named result property; the _N1 counterpart is Total_RLE_N1.
            ' F − E works out to D − C plus 79 minus 69.
            Return Total_F_N - Total_E_N
        End Get
    End Property

#End Region

#Region "Propriedades do teste de validação"

#Region "(61) Mercadorias"

    ''' <summary>
    ''' Inputs default to 0, so a line that is never assigned simply adds nothing to any total.
    ''' </summary>
    Public Property _61_Mercadorias_N As Double

    Public Property _61_Mercadorias_N1 As Double

    ''' <summary>
    ''' Group 61 combines materias and mercadorias; it is the first term of Total_A_N.
    ''' </summary>
    Public ReadOnly Property Total_61_N As Double
        Get
            Return _61_Materias_N + _61_Mercadorias_N
        End Get
    End Property

    Public ReadOnly Property Total_61_N1 As Double
        Get
            Return _61_Materias_N1 + _61_Mercadorias_N1
        End Get
    End Property

#End Region

#Region "TOTAL 62_63_64"

    ''' <summary>
    ''' Sums 62, 63 and both 64 sub-lines, 641+642 and 643+648; a new 64 sub-line reaches Total A
    ''' only if added here and in the _N1 twin.
    ''' </summary>
    Public ReadOnly Property Total_62_63_64_N As Double
        Get
            Return _62_FornecimentosServicosExternos_N + _63_TransferenciasCorrentesConcedidasPrestacoesSociais_N + _641_642_Remuneracoes_N + _643_648_EncargosSociais_N
        End Get
    End Property

    Public ReadOnly Property Total_62_63_64_N1 As Double
        Get
            Return _62_FornecimentosServicosExternos_N1 + _63_TransferenciasCorrentesConcedidasPrestacoesSociais_N1 + _641_642_Remuneracoes_N1 + _643_648_EncargosSociais_N1
        End Get
    End Property

#End Region

#Region "TOTAL 66_67"

    ''' <summary>
    ''' Covers 66 and 67 only; 65 is added separately in Total_A_N, so nothing here is counted
    ''' twice.
    ''' </summary>
    Public ReadOnly Property Total_66_67_N As Double
        Get
            Return _66_AmortizadoesExercicio_N + _67_ProvisoesExercicio_N
        End Get
    End Property

    Public ReadOnly Property Total_66_67_N1 As Double
        Get
            Return _66_AmortizadoesExercicio_N1 + _67_ProvisoesExercicio_N1
        End Get
    End Property

#End Region

#Region "Total A"
    ''' <summary>
    ''' Operational cost total built from 61, 62/63/64, 66/67 and 65. C and E build on it, so a
    ''' change here moves every cost total and all four results.
    ''' </summary>
    Public ReadOnly Property Total_A_N() As Double
        Get
            Return Total_61_N + Total_62_63_64_N + Total_66_67_N + _65_OutrosCustosPerdasAdicionais_N
        End Get
    End Property

    ''' <summary>
    ''' Pairs 66 with 65 instead of 67 and sits outside the A, C and E chain, so reading or changing
    ''' it does not affect those totals.
    ''' </summary>
    Public ReadOnly Property Total_66_65_N() As Double
        Get
            Return _66_AmortizadoesExercicio_N + _65_OutrosCustosPerdasAdicionais_N
        End Get
    End Property

    Public ReadOnly Property Total_66_65_N1() As Double
        Get
            Return _66_AmortizadoesExercicio_N1 + _65_OutrosCustosPerdasAdicionais_N1
        End Get
    End Property

    ''' <summary>
    ''' Same composition as Total_A_N, read from the _N1 inputs; the two must be kept in step when
    ''' lines are added.
    ''' </summary>
    Public ReadOnly Property Total_A_N1() As Double
        Get
            Return Total_61_N1 + Total_62_63_64_N1 + Total_66_67_N1 + _65_OutrosCustosPerdasAdicionais_N1
        End Get
    End Property
#End Region

#Region "TOTAL C"
    ''' <summary>
    ''' Adds financial costs, 68, to A.
    ''' </summary>
    Public ReadOnly Property Total_C_N() As Double
        Get
            Return Total_A_N + _68_CustoPerdasFinanceiros_N
        End Get
    End Property

    Public ReadOnly Property Total_C_N1() As Double
        Get
            Return Total_A_N1 + _68_CustoPerdasFinanceiros_N1
        End Get
    End Property
#End Region

#Region "Total E"

    ''' <summary>
    ''' Adds extraordinary costs, 69, to C, giving the full cost total used by the net results.
    ''' </summary>
    Public ReadOnly Property Total_E_N() As Double
        Get
            Return Total_C_N + _69_CustosPerdasExtraordinarios_N
        End Get
    End Property

    Public ReadOnly Property Total_E_N1() As Double
        Get
            Return Total_C_N1 + _69_CustosPerdasExtraordinarios_N1
        End Get
    End Property

#End Region

#Region "Total 71_2"

    ''' <summary>
    ''' Sums 711 and 712, the first part of income total B.
    ''' </summary>
    Public ReadOnly Property Total_712_N() As Double
        Get
            Return _711_Vendas_N + _712_PrestacoesServicos_N
        End Get
    End Property

    Public ReadOnly Property Total_712_N1() As Double
        Get
            Return _711_Vendas_N1 + _712_PrestacoesServicos_N1
        End Get
    End Property

#End Region

#Region "Total: 79"

    ''' <summary>
    ''' Remaining operational income inside B: the two _72 inputs, 73, 74, 741, 742+743, 75 and 76,
    ''' each added once as given with none subtracted.
    ''' </summary>
    Public ReadOnly Property Total_76_N() As Double
        Get
            Return _72_Variação_da_produção_N + _72_ImpostosTaxas_N + _75_TrabalhosPropriaEntidade_N + _73_ProveitosSuplementares_N + _74_TransferenciasSubsidiosCorrentesObtidos_N + _741_Transferencias_Tesouro_N + _742_743_Outras_N + _76_OutrosProveitosGanhosOperacionais_N
        End Get
    End Property

    Public ReadOnly Property Total_76_N1() As Double
        Get
            Return _72_Variação_da_produção_N1 + _72_ImpostosTaxas_N1 + _75_TrabalhosPropriaEntidade_N1 + _73_ProveitosSuplementares_N1 + _74_TransferenciasSubsidiosCorrentesObtidos_N1 + _741_Transferencias_Tesouro_N1 + _742_743_Outras_N1 + _76_OutrosProveitosGanhosOperacionais_N1
        End Get
    End Property

#End Region

#Region "Total:69"

    ''' <summary>
    ''' Net result for the _N1 column, F − E, built the same way as ResultadosliquidoExercicio.
    ''' </summary>
    Public ReadOnly Property Total_RLE_N1() As Double
        Get
            Return Total_F_N1 - Total_E_N1
        End Get
    End Property

#End Region

#Region "Total F Sem áreas estatutárias (RLE)"

    ''' <summary>
    ''' E plus (F − E), which equals Total_F_N apart from floating-point rounding, so the cost side
    ''' with the net result added can be set against income total F.
    ''' </summary>
    Public ReadOnly Property Total_SA_RLE_N() As Double
        Get
            Return Total_E_N + ResultadosliquidoExercicio
        End Get
    End Property

    ''' <summary>
    ''' Same construction for the _N1 column, using Total_RLE_N1 as the net result.
    ''' </summary>
    Public ReadOnly Property Total_SA_RLE_N1() As Double
        Get
            Return Total_E_N1 + Total_RLE_N1
        End Get
    End Property

#End Region

#Region "Total B"
    ''' <summary>
    ''' Operational income total from 711/712 plus Total_76_N; D, ResultadosOperacionais and
    ''' ResultadosFinanceiros all read it.
    ''' </summary>
    Public ReadOnly Property Total_B_N() As Double
        Get
            Return Total_712_N + Total_76_N
        End Get
    End Property

    Public ReadOnly Property Total_B_N1() As Double
        Get
            Return Total_712_N1 + Total_76_N1
        End Get
    End Property
#End Region

#Region "Total D"
    ''' <summary>
    ''' Adds financial income, 78, to B.
    ''' </summary>
    Public ReadOnly Property Total_D_N() As Double
        Get
            Return Total_B_N + _78_ProveitosGanhosFinanceiros_N
        End Get
    End Property

    Public ReadOnly Property Total_D_N1() As Double
        Get
            Return Total_B_N1 + _78_ProveitosGanhosFinanceiros_N1
        End Get
    End Property
#End Region

#Region "Total F"
    ''' <summary>
    ''' Adds extraordinary income, 79, to D; this is the top of the income chain.
    ''' </summary>
    Public ReadOnly Property Total_F_N() As Double
        Get
            Return Total_D_N + _79_ProveitosGanhosExtraordinarios_N
        End Get
    End Property

    Public ReadOnly Property Total_F_N1() As Double
        Get
            Return Total_D_N1 + _79_ProveitosGanhosExtraordinarios_N1
        End Get
    End Property
#End Region

#Region "(61) Mercadorias"
    ''' <summary>
    ''' True only when both columns are exactly 0. The non-short-circuit And evaluates both
    ''' comparisons every time. Exact Double equality means a tiny residual or any negative amount
    ''' counts as having values.
    ''' </summary>
    Public ReadOnly Property _61_Mercadorias_NaoTemValores As Boolean
        Get
            Return ((_61_Mercadorias_N = 0) And (_61_Mercadorias_N1 = 0))
        End Get
    End Property
#End Region

#Region "(61) - Materias Primas"

    ''' <summary>
    ''' Summed with mercadorias into Total_61; its own flag below checks only these two inputs.
    ''' </summary>
    Public Property _61_Materias_N As Double

    Public Property _61_Materias_N1 As Double

    Public ReadOnly Property _61_Materias_NaoTemValores As Boolean
        Get
            Return ((_61_Materias_N = 0) And (_61_Materias_N1 = 0))
        End Get
    End Property

#End Region

#Region "62 - Fornecimentos e serviços externos"

    Public Property _62_FornecimentosServicosExternos_N As Double

    Public Property _62_FornecimentosServicosExternos_N1 As Double

    ''' <summary>
    ''' Follows the same rule as every other flag here: true only when both columns are exactly 0.
    ''' </summary>
    Public ReadOnly Property _62_NaoTemValores As Boolean
        Get
            Return ((_62_FornecimentosServicosExternos_N = 0) And (_62_FornecimentosServicosExternos_N1 = 0))
        End Get
    End Property

#End Region

#Region "641+642 - Remunerações"

    Public Property _641_642_Remuneracoes_N As Double

    Public Property _641_642_Remuneracoes_N1 As Double

    Public ReadOnly Property _641_642_NaoTemValores As Boolean
        Get
            Return ((_641_642_Remuneracoes_N = 0) And (_641_642_Remuneracoes_N1 = 0))
        End Get
    End Property

#End Region

#Region "643+648 - Encargos sociais"

    Public Property _643_648_EncargosSociais_N As Double

    Public Property _643_648_EncargosSociais_N1 As Double

    Public ReadOnly Property _643_648_NaoTemValores As Boolean
        Get
            Return ((_643_648_EncargosSociais_N = 0) And (_643_648_EncargosSociais_N1 = 0))
        End Get
    End Property

#End Region

#Region "63 - Transferências correntes concedidas e prestações sociais"

    Public Property _63_TransferenciasCorrentesConcedidasPrestacoesSociais_N As Double

    Public Property _63_TransferenciasCorrentesConcedidasPrestacoesSociais_N1 As Double

    Public ReadOnly Property _63_NaoTemValores As Boolean
        Get
            Return ((_63_TransferenciasCorrentesConcedidasPrestacoesSociais_N = 0) And (_63_TransferenciasCorrentesConcedidasPrestacoesSociais_N1 = 0))
        End Get
    End Property

#End Region

#Region "66 - amortizações do exercício"

    Public Property _66_AmortizadoesExercicio_N As Double

    Public Property _66_AmortizadoesExercicio_N1 As Double

    Public ReadOnly Property _66_NaoTemValores As Boolean
        Get
            Return ((_66_AmortizadoesExercicio_N = 0) And (_66_AmortizadoesExercicio_N1 = 0))
        End Get
    End Property

#End Region

#Region "67 - Provisões do exercício"

    Public Property _67_ProvisoesExercicio_N As Double

    Public Property _67_ProvisoesExercicio_N1 As Double

    Public ReadOnly Property _67_NaoTemValores As Boolean
        Get
            Return ((_67_ProvisoesExercicio_N = 0) And (_67_ProvisoesExercicio_N1 = 0))
        End Get
    End Property


#End Region

#Region "65 - Outros custos e perdas adicionais"

    Public Property _65_OutrosCustosPerdasAdicionais_N As Double

    Public Property _65_OutrosCustosPerdasAdicionais_N1 As Double

    Public ReadOnly Property _65OutrosCustosPerdasAdicionais_NaoTemValores As Boolean
        Get
            Return ((_65_OutrosCustosPerdasAdicionais_N = 0) And (_65_OutrosCustosPerdasAdicionais_N1 = 0))
        End Get
    End Property
#End Region

#Region "Custos de Perdas Financeiras"
    ''' <summary>
    ''' Feeds only C, and through it E and the results; it is not part of A.
    ''' </summary>
    Public Property _68_CustoPerdasFinanceiros_N As Double

    Public Property _68_CustoPerdasFinanceiros_N1 As Double

    Public ReadOnly Property _68CustoPerdas_NaoTemValores As Boolean
        Get
            Return ((_68_CustoPerdasFinanceiros_N = 0) And (_68_CustoPerdasFinanceiros_N1 = 0))
        End Get
    End Property
#End Region

#Region "Custos e perdas extraordinários"
    ''' <summary>
    ''' Feeds only E, so it changes ResultadosliquidoExercicio but not the operational, financial or
    ''' current results.
    ''' </summary>
    Public Property _69_CustosPerdasExtraordinarios_N As Double

    Public Property _69_CustosPerdasExtraordinarios_N1 As Double

    Public ReadOnly Property _69_CustosPerdas_NaoTemValores As Boolean
        Get
            Return ((_69_CustosPerdasExtraordinarios_N = 0) And (_69_CustosPerdasExtraordinarios_N1 = 0))
        End Get
    End Property
#End Region

#Region "71 - Vendas"
    ''' <summary>
    ''' 711 and 712 are summed together in Total_712, and neither enters Total_76.
    ''' </summary>
    Public Property _711_Vendas_N As Double

    Public Property _711_Vendas_N1 As Double

    Public ReadOnly Property _711_NaoTemValores As Boolean
        Get
            Return ((_711_Vendas_N = 0) And (_711_Vendas_N1 = 0))
        End Get
    End Property
#End Region

#Region "72 - Prestações de serviços"
    Public Property _712_PrestacoesServicos_N As Double

    Public Property _712_PrestacoesServicos_N1 As Double

    Public ReadOnly Property _712_NaoTemValores As Boolean
        Get
            Return ((_712_PrestacoesServicos_N = 0) And (_712_PrestacoesServicos_N1 = 0))
        End Get
    End Property
#End Region

#Region "ImpostosTaxas"
    ''' <summary>
    ''' Two inputs share the _72 prefix, this one and _72_Variação_da_produção. Both go into
    ''' Total_76, but _72_NaoTemValores checks only this one.
    ''' </summary>
    Public Property _72_ImpostosTaxas_N As Double

    Public Property _72_ImpostosTaxas_N1 As Double

    Public ReadOnly Property _72_NaoTemValores As Boolean
        Get
            Return ((_72_ImpostosTaxas_N = 0) And (_72_ImpostosTaxas_N1 = 0))
        End Get
    End Property

#End Region

#Region "Variação da produção"
    ''' <summary>
    ''' The identifier contains accented characters, which VB accepts; every reference must match
    ''' them exactly.
    ''' </summary>
    Public Property _72_Variação_da_produção_N As Double

    Public Property _72_Variação_da_produção_N1 As Double

    Public ReadOnly Property _72_Variação_da_produção_NaoTemValores As Boolean
        Get
            Return ((_72_Variação_da_produção_N = 0) And (_72_Variação_da_produção_N1 = 0))
        End Get
    End Property
#End Region

#Region "75 - Trabalhos para a própria entidade"
    Public Property _75_TrabalhosPropriaEntidade_N As Double

    Public Property _75_TrabalhosPropriaEntidade_N1 As Double

    Public ReadOnly Property _75_NaoTemValores As Boolean
        Get
            Return ((_75_TrabalhosPropriaEntidade_N = 0) And (_75_TrabalhosPropriaEntidade_N1 = 0))
        End Get
    End Property
#End Region

#Region "73 - Proveitos suplementares"
    Public Property _73_ProveitosSuplementares_N As Double

    Public Property _73_ProveitosSuplementares_N1 As Double

    Public ReadOnly Property _73_NaoTemValores As Boolean
        Get
            Return ((_73_ProveitosSuplementares_N = 0) And (_73_ProveitosSuplementares_N1 = 0))
        End Get
    End Property
#End Region

#Region "74 - Transferências subsídios correntes obtidos"
    Public Property _74_TransferenciasSubsidiosCorrentesObtidos_N As Double

    Public Property _74_TransferenciasSubsidiosCorrentesObtidos_N1 As Double

    Public ReadOnly Property _74_NaoTemValores As Boolean
        Get
            Return ((_74_TransferenciasSubsidiosCorrentesObtidos_N = 0) And (_74_TransferenciasSubsidiosCorrentesObtidos_N1 = 0))
        End Get
    End Property
#End Region

#Region "741 - Transferências correntes do Tesouro"
    ''' <summary>
    ''' Added in Total_76 alongside 74 and 742+743, each taken as entered.
    ''' </summary>
    Public Property _741_Transferencias_Tesouro_N As Double

    Public Property _741_Transferencias_Tesouro_N1 As Double

    Public ReadOnly Property _741_NaoTemValores As Boolean
        Get
            Return ((_741_Transferencias_Tesouro_N = 0) And (_741_Transferencias_Tesouro_N1 = 0))
        End Get
    End Property
#End Region

#Region "742+743 - Outras"
    Public Property _742_743_Outras_N As Double

    Public Property _742_743_Outras_N1 As Double

    Public ReadOnly Property _742_743_NaoTemValores As Boolean
        Get
            Return ((_742_743_Outras_N = 0) And (_742_743_Outras_N1 = 0))
        End Get
    End Property
#End Region

#Region "Proveitos e ganhos financeiros"
    ''' <summary>
    ''' Enters D only and is the positive term that ResultadosFinanceiros reduces to.
    ''' </summary>
    Public Property _78_ProveitosGanhosFinanceiros_N As Double

    Public Property _78_ProveitosGanhosFinanceiros_N1 As Double

    Public ReadOnly Property _78Proveitos_NaoTemValores As Boolean
        Get
            Return ((_78_ProveitosGanhosFinanceiros_N = 0) And (_78_ProveitosGanhosFinanceiros_N1 = 0))
        End Get
    End Property
#End Region

#Region "Outros proveitos e ganhos operacionais"
    ''' <summary>
    ''' Last term of Total_76, so it reaches B, D, F and every result.
    ''' </summary>
    Public Property _76_OutrosProveitosGanhosOperacionais_N As Double

    Public Property _76_OutrosProveitosGanhosOperacionais_N1 As Double

    Public ReadOnly Property _76_NaoTemValores As Boolean
        Get
            Return ((_76_OutrosProveitosGanhosOperacionais_N = 0) And (_76_OutrosProveitosGanhosOperacionais_N1 = 0))
        End Get
    End Property
#End Region

#Region "Proveitos e ganhos extraordinários"
    ''' <summary>
    ''' Enters F only, so it affects just the net result and Total_SA_RLE.
    ''' </summary>
    Public Property _79_ProveitosGanhosExtraordinarios_N As Double

    Public Property _79_ProveitosGanhosExtraordinarios_N1 As Double

    Public ReadOnly Property _79Proveitos_NaoTemValores As Boolean
        Get
            Return ((_79_ProveitosGanhosExtraordinarios_N = 0) And (_79_ProveitosGanhosExtraordinarios_N1 = 0))
        End Get
    End Property
#End Region

#End Region

End Class
End Namespace
