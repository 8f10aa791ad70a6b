' Holds the figures and computed totals of a debt report covering four medium/long-term debt
' groups: DividaTitulada_Interna, DividaTitulada_Externa, DividaNTitulada_Interna and
' DividaNTitulada_Externa. Each group has settable inputs: a 1 January balance, four kinds of
' Aumentos, three kinds of Diminuicoes, a 31 December balance and three interest amounts.
' Read-only properties build totals in three levels from those inputs: per-group Aumentos and
' Diminuicoes totals, then Subtotal (the two Titulada groups) and Subtotal2 (the two NTitulada
' groups), then Total, which is Subtotal plus Subtotal2. Nothing is cached, so inputs may be set
' in any order and every read reflects the current values.
Namespace POCE34
''' <summary>
''' One instance describes one report: a few header texts plus the debt figures, with no methods
''' beyond property accessors.
''' </summary>
Public Class Formula
    ''' <summary>
    ''' The header properties have defaults that callers can overwrite; none of the computed totals
    ''' reads them.
    ''' </summary>
    Public Property TituloRelatorio As String = "8.3.6 - Endividamento"

    Public Property SubTituloRelatorio As String = "Situação e evolução da dívida e jutos"

    Public Property NomeRelatorio As String = "POCE34"

    ''' <summary>
    ''' Initialised once per instance from the system clock when the object is constructed, and
    ''' stored as text. An object created late on 31 December keeps that year after midnight unless
    ''' Ano is reassigned.
    ''' </summary>
    Public Property Ano As String = Date.Now.Year.ToString
    Public Property UnidadeMonetaria As String = "Euro"

#Region "Formulas"

    ''' <summary>
    ''' Adds the 1 January balances of the two Titulada groups. Unset Double inputs default to 0, so
    ''' a group with no data adds nothing; with Interna 1000 and Externa unset the result is 1000.
    ''' </summary>
    Public ReadOnly Property SubtotalDivida_1Janeiro As Double
        Get
            Return Me.DividaTitulada_Interna_MedioLongoPrazo_Divida_1Janeiro + Me.DividaTitulada_Externa_MedioLongoPrazo_Divida_1Janeiro
        End Get
    End Property

    ''' <summary>
    ''' Each SubtotalAumentos_* line pairs the same kind of increase across the Interna and Externa
    ''' Titulada groups; TotalAumentos_Constituicao and its siblings build on these.
    ''' </summary>
    Public ReadOnly Property SubtotalAumentos_Constituicao As Double
        Get
            Return Me.DividaTitulada_Interna_MedioLongoPrazo_Aumentos_Constituicao + Me.DividaTitulada_Externa_MedioLongoPrazo_Aumentos_Constituicao
        End Get
    End Property

    Public ReadOnly Property SubtotalAumentos_Conversao As Double
        Get
            Return Me.DividaTitulada_Interna_MedioLongoPrazo_Aumentos_Conversao + Me.DividaTitulada_Externa_MedioLongoPrazo_Aumentos_Conversao
        End Get
    End Property

    Public ReadOnly Property SubtotalAumentos_Assuncao As Double
        Get
            Return Me.DividaTitulada_Interna_MedioLongoPrazo_Aumentos_Assuncao + Me.DividaTitulada_Externa_MedioLongoPrazo_Aumentos_Assuncao
        End Get
    End Property

    ''' <summary>
    ''' The "Outros" increases are summed like the other kinds. Each group total also includes
    ''' Outros, so the subtotal of the totals stays consistent with the per-kind subtotals.
    ''' </summary>
    Public ReadOnly Property SubtotalAumentos_Outros As Double
        Get
            Return Me.DividaTitulada_Interna_MedioLongoPrazo_Aumentos_Outros + Me.DividaTitulada_Externa_MedioLongoPrazo_Aumentos_Outros
        End Get
    End Property

    ''' <summary>
    ''' Adds the two group totals rather than the four per-kind subtotals above. Because each group
    ''' total sums the same four inputs, both routes give the same figure: Interna 100+20+0+5=125
    ''' and Externa 50 yield 175.
    ''' </summary>
    Public ReadOnly Property SubtotalAumentos_Total As Double
        Get
            Return Me.DividaTitulada_Interna_MedioLongoPrazo_Aumentos_Total + Me.DividaTitulada_Externa_MedioLongoPrazo_Aumentos_Total
        End Get
    End Property

    ''' <summary>
    ''' Decreases have only three kinds (Amortizacoes, Conversao, Outros); there is no Assuncao
    ''' counterpart on this side.
    ''' </summary>
    Public ReadOnly Property SubtotalDiminuicoes_Amortizacoes As Double
        Get
            Return Me.DividaTitulada_Interna_MedioLongoPrazo_Diminuicoes_Amortizacoes + Me.DividaTitulada_Externa_MedioLongoPrazo_Diminuicoes_Amortizacoes
        End Get
    End Property

    Public ReadOnly Property SubtotalDiminuicoes_Conversao As Double
        Get
            Return Me.DividaTitulada_Interna_MedioLongoPrazo_Diminuicoes_Conversao + Me.DividaTitulada_Externa_MedioLongoPrazo_Diminuicoes_Conversao
        End Get
    End Property

    Public ReadOnly Property SubtotalDiminuicoes_Outros As Double
        Get
            Return Me.DividaTitulada_Interna_MedioLongoPrazo_Diminuicoes_Outros + Me.DividaTitulada_Externa_MedioLongoPrazo_Diminuicoes_Outros
        End Get
    End Property

    ''' <summary>
    ''' Like SubtotalAumentos_Total, this goes through the per-group Diminuicoes_Total, so it covers
    ''' six inputs: three kinds for each of two groups.
    ''' </summary>
    Public ReadOnly Property SubtotalDiminuicoes_Total As Double
        Get
            Return Me.DividaTitulada_Interna_MedioLongoPrazo_Diminuicoes_Total + Me.DividaTitulada_Externa_MedioLongoPrazo_Diminuicoes_Total
        End Get
    End Property

    ''' <summary>
    ''' Sums entered 31 December balances. Nothing here derives or checks them against the 1 January
    ''' balance plus increases minus decreases, so inconsistent inputs pass through to the totals
    ''' unchanged.
    ''' </summary>
    Public ReadOnly Property SubtotalDivida31Dezembro As Double
        Get
            Return Me.DividaTitulada_Interna_MedioLongoPrazo_Divida_31Dezembro + Me.DividaTitulada_Externa_MedioLongoPrazo_Divida_31Dezembro
        End Get
    End Property

    ''' <summary>
    ''' The three interest subtotals (due, due and paid, and the Vincendos amount) are plain
    ''' pairwise sums. No relation between them, such as paid not exceeding due, is enforced.
    ''' </summary>
    Public ReadOnly Property SubtotalJurosVencidos31Dezembro As Double
        Get
            Return Me.DividaTitulada_Interna_MedioLongoPrazo_JurosVencidosAte31Dezembro + Me.DividaTitulada_Externa_MedioLongoPrazo_JurosVencidosAte31Dezembro
        End Get
    End Property

    Public ReadOnly Property SubtotalJurosVencidosPagos31Dezembro As Double
        Get
            Return Me.DividaTitulada_Interna_MedioLongoPrazo_JurosVencidosEPagosAte31Dezembro + Me.DividaTitulada_Externa_MedioLongoPrazo_JurosVencidosEPagosAte31Dezembro
        End Get
    End Property

    Public ReadOnly Property SubtotalJurosVincendos As Double
        Get
            Return Me.DividaTitulada_Interna_MedioLongoPrazo_JurosVincendos + Me.DividaTitulada_Externa_MedioLongoPrazo_JurosVincendos
        End Get
    End Property

    ''' <summary>
    ''' The Subtotal2 family mirrors the Subtotal family member for member, but reads the
    ''' DividaNTitulada Interna and Externa inputs instead of the DividaTitulada ones.
    ''' </summary>
    Public ReadOnly Property Subtotal2Divida_1Janeiro As Double
        Get
            Return Me.DividaNTitulada_Interna_MedioLongoPrazo_Divida_1Janeiro + Me.DividaNTitulada_Externa_MedioLongoPrazo_Divida_1Janeiro
        End Get
    End Property

    Public ReadOnly Property Subtotal2Aumentos_Constituicao As Double
        Get
            Return Me.DividaNTitulada_Interna_MedioLongoPrazo_Aumentos_Constituicao + Me.DividaNTitulada_Externa_MedioLongoPrazo_Aumentos_Constituicao
        End Get
    End Property

    Public ReadOnly Property Subtotal2Aumentos_Conversao As Double
        Get
            Return Me.DividaNTitulada_Interna_MedioLongoPrazo_Aumentos_Conversao + Me.DividaNTitulada_Externa_MedioLongoPrazo_Aumentos_Conversao
        End Get
    End Property

    Public ReadOnly Property Subtotal2Aumentos_Assuncao As Double
        Get
            Return Me.DividaNTitulada_Interna_MedioLongoPrazo_Aumentos_Assuncao + Me.DividaNTitulada_Externa_MedioLongoPrazo_Aumentos_Assuncao
        End Get
    End Property

    Public ReadOnly Property Subtotal2Aumentos_Outros As Double
        Get
            Return Me.DividaNTitulada_Interna_MedioLongoPrazo_Aumentos_Outros + Me.DividaNTitulada_Externa_MedioLongoPrazo_Aumentos_Outros
        End Get
    End Property

    ''' <summary>
    ''' Sums the two NTitulada group totals, eight underlying inputs in all. With Interna 30 and
    ''' Externa unset the result is 30.
    ''' </summary>
    Public ReadOnly Property Subtotal2Aumentos_Total As Double
        Get
            Return Me.DividaNTitulada_Interna_MedioLongoPrazo_Aumentos_Total + Me.DividaNTitulada_Externa_MedioLongoPrazo_Aumentos_Total
        End Get
    End Property

    Public ReadOnly Property Subtotal2Diminuicoes_Amortizacoes As Double
        Get
            Return Me.DividaNTitulada_Interna_MedioLongoPrazo_Diminuicoes_Amortizacoes + Me.DividaNTitulada_Externa_MedioLongoPrazo_Diminuicoes_Amortizacoes
        End Get
    End Property

    Public ReadOnly Property Subtotal2Diminuicoes_Conversao As Double
        Get
            Return Me.DividaNTitulada_Interna_MedioLongoPrazo_Diminuicoes_Conversao + Me.DividaNTitulada_Externa_MedioLongoPrazo_Diminuicoes_Conversao
        End Get
    End Property

    Public ReadOnly Property Subtotal2Diminuicoes_Outros As Double
        Get
            Return Me.DividaNTitulada_Interna_MedioLongoPrazo_Diminuicoes_Outros + Me.DividaNTitulada_Externa_MedioLongoPrazo_Diminuicoes_Outros
        End Get
    End Property

    ''' <summary>
    ''' Three decrease kinds per NTitulada group, six inputs in all, reached through each group's
    ''' Diminuicoes_Total.
    ''' </summary>
    Public ReadOnly Property Subtotal2Diminuicoes_Total As Double
        Get
            Return Me.DividaNTitulada_Interna_MedioLongoPrazo_Diminuicoes_Total + Me.DividaNTitulada_Externa_MedioLongoPrazo_Diminuicoes_Total
        End Get
    End Property

    ''' <summary>
    ''' End-of-year balance for the NTitulada side, entered per group rather than computed from
    ''' movements.
    ''' </summary>
    Public ReadOnly Property Subtotal2Divida31Dezembro As Double
        Get
            Return Me.DividaNTitulada_Interna_MedioLongoPrazo_Divida_31Dezembro + Me.DividaNTitulada_Externa_MedioLongoPrazo_Divida_31Dezembro
        End Get
    End Property

    ''' <summary>
    ''' Interest subtotals for the NTitulada side follow the same pairing as the Titulada ones
    ''' above.
    ''' </summary>
    Public ReadOnly Property Subtotal2JurosVencidos31Dezembro As Double
        Get
            Return Me.DividaNTitulada_Interna_MedioLongoPrazo_JurosVencidosAte31Dezembro + Me.DividaNTitulada_Externa_MedioLongoPrazo_JurosVencidosAte31Dezembro
        End Get
    End Property

    Public ReadOnly Property Subtotal2JurosVencidosPagos31Dezembro As Double
        Get
            Return Me.DividaNTitulada_Interna_MedioLongoPrazo_JurosVencidosEPagosAte31Dezembro + Me.DividaNTitulada_Externa_MedioLongoPrazo_JurosVencidosEPagosAte31Dezembro
        End Get
    End Property

    Public ReadOnly Property Subtotal2JurosVincendos As Double
        Get
            Return Me.DividaNTitulada_Interna_MedioLongoPrazo_JurosVincendos + Me.DividaNTitulada_Externa_MedioLongoPrazo_JurosVincendos
        End Get
    End Property

    ''' <summary>
    ''' Each Total* property is the top level: a Subtotal (Titulada) plus the matching Subtotal2
    ''' (NTitulada), so it covers all four groups for that column.
    ''' </summary>
    Public ReadOnly Property TotalDivida_1Janeiro As Double
        Get
            Return Me.SubtotalDivida_1Janeiro + Me.Subtotal2Divida_1Janeiro
        End Get
    End Property

    Public ReadOnly Property TotalAumentos_Constituicao As Double
        Get
            Return Me.SubtotalAumentos_Constituicao + Me.Subtotal2Aumentos_Constituicao
        End Get
    End Property

    Public ReadOnly Property TotalAumentos_Conversao As Double
        Get
            Return Me.SubtotalAumentos_Conversao + Me.Subtotal2Aumentos_Conversao
        End Get
    End Property

    Public ReadOnly Property TotalAumentos_Assuncao As Double
        Get
            Return Me.SubtotalAumentos_Assuncao + Me.Subtotal2Aumentos_Assuncao
        End Get
    End Property

    Public ReadOnly Property TotalAumentos_Outros As Double
        Get
            Return Me.SubtotalAumentos_Outros + Me.Subtotal2Aumentos_Outros
        End Get
    End Property

    ''' <summary>
    ''' The grand increase figure chains three levels: group totals, then subtotals, then this sum.
    ''' Titulada subtotal 175 plus NTitulada subtotal 30 gives 205; a change to any one of the 16
    ''' increase inputs shows on the next read.
    ''' </summary>
    Public ReadOnly Property TotalAumentos_Total As Double
        Get
            Return Me.SubtotalAumentos_Total + Me.Subtotal2Aumentos_Total
        End Get
    End Property

    Public ReadOnly Property TotalDiminuicoes_Amortizacoes As Double
        Get
            Return Me.SubtotalDiminuicoes_Amortizacoes + Me.Subtotal2Diminuicoes_Amortizacoes
        End Get
    End Property

    Public ReadOnly Property TotalDiminuicoes_Conversao As Double
        Get
            Return Me.SubtotalDiminuicoes_Conversao + Me.Subtotal2Diminuicoes_Conversao
        End Get
    End Property

    Public ReadOnly Property TotalDiminuicoes_Outros As Double
        Get
            Return Me.SubtotalDiminuicoes_Outros + Me.Subtotal2Diminuicoes_Outros
        End Get
    End Property

    ''' <summary>
    ''' The grand decrease figure is built the same way from twelve inputs: three kinds across four
    ''' groups.
    ''' </summary>
    Public ReadOnly Property TotalDiminuicoes_Total As Double
        Get
            Return Me.SubtotalDiminuicoes_Total + Me.Subtotal2Diminuicoes_Total
        End Get
    End Property

    ''' <summary>
    ''' Adds the entered 31 December balances of all four groups. It need not equal
    ''' TotalDivida_1Janeiro + TotalAumentos_Total - TotalDiminuicoes_Total, since no code ties them
    ''' together.
    ''' </summary>
    Public ReadOnly Property TotalDivida31Dezembro As Double
        Get
            Return Me.SubtotalDivida31Dezembro + Me.Subtotal2Divida31Dezembro
        End Get
    End Property

    ''' <summary>
    ''' The grand interest totals add the four groups' entered interest amounts through the two
    ''' subtotals.
    ''' </summary>
    Public ReadOnly Property TotalJurosVencidos31Dezembro As Double
        Get
            Return Me.SubtotalJurosVencidos31Dezembro + Me.Subtotal2JurosVencidos31Dezembro
        End Get
    End Property

    Public ReadOnly Property TotalJurosVencidosPagos31Dezembro As Double
        Get
            Return Me.SubtotalJurosVencidosPagos31Dezembro + Me.Subtotal2JurosVencidosPagos31Dezembro
        End Get
    End Property

    ''' <summary>
    ''' Last computed figure. After this the settable inputs follow, laid out the same way for each
    ''' of the four groups.
    ''' </summary>
    Public ReadOnly Property TotalJurosVincendos As Double
        Get
            Return Me.SubtotalJurosVincendos + Me.Subtotal2JurosVincendos
        End Get
    End Property


#End Region


#Region "Divida Titulada Interna"
#Region "Divida Titulada Interna MedioLongoPrazo"
    ''' <summary>
    ''' Free-text description of the group. No computed property reads it, and it is Nothing until
    ''' set.
    ''' </summary>
    Public Property DividaTitulada_Interna_MedioLongoPrazo_CaraterizacaoDivida As String
    ''' <summary>
    ''' Inputs are Double and start at 0, so leaving a field unset counts as zero in every subtotal
    ''' and total that uses it.
    ''' </summary>
    Public Property DividaTitulada_Interna_MedioLongoPrazo_Divida_1Janeiro As Double
    Public Property DividaTitulada_Interna_MedioLongoPrazo_Aumentos_Constituicao As Double
    Public Property DividaTitulada_Interna_MedioLongoPrazo_Aumentos_Conversao As Double
    Public Property DividaTitulada_Interna_MedioLongoPrazo_Aumentos_Assuncao As Double
    Public Property DividaTitulada_Interna_MedioLongoPrazo_Aumentos_Outros As Double
    ''' <summary>
    ''' Sums the group's four increase kinds. SubtotalAumentos_Total, and through it
    ''' TotalAumentos_Total, depend on this, so any new increase kind must be added here as well as
    ''' in the per-kind subtotals.
    ''' </summary>
    Public ReadOnly Property DividaTitulada_Interna_MedioLongoPrazo_Aumentos_Total As Double
        Get
            Return Me.DividaTitulada_Interna_MedioLongoPrazo_Aumentos_Constituicao + Me.DividaTitulada_Interna_MedioLongoPrazo_Aumentos_Conversao + Me.DividaTitulada_Interna_MedioLongoPrazo_Aumentos_Assuncao + Me.DividaTitulada_Interna_MedioLongoPrazo_Aumentos_Outros
        End Get
    End Property
    Public Property DividaTitulada_Interna_MedioLongoPrazo_Diminuicoes_Amortizacoes As Double
    Public Property DividaTitulada_Interna_MedioLongoPrazo_Diminuicoes_Conversao As Double
    Public Property DividaTitulada_Interna_MedioLongoPrazo_Diminuicoes_Outros As Double
    ''' <summary>
    ''' Sums the group's three decrease kinds. It reads the properties without Me., which resolves
    ''' to the same instance members.
    ''' </summary>
    Public ReadOnly Property DividaTitulada_Interna_MedioLongoPrazo_Diminuicoes_Total As Double
        Get
            Return DividaTitulada_Interna_MedioLongoPrazo_Diminuicoes_Amortizacoes + DividaTitulada_Interna_MedioLongoPrazo_Diminuicoes_Conversao + DividaTitulada_Interna_MedioLongoPrazo_Diminuicoes_Outros
        End Get
    End Property
    ''' <summary>
    ''' Entered directly, not calculated from this group's opening balance and movements.
    ''' </summary>
    Public Property DividaTitulada_Interna_MedioLongoPrazo_Divida_31Dezembro As Double
    ''' <summary>
    ''' The three interest inputs are independent values, each feeding only its matching
    ''' Subtotal*Juros* property.
    ''' </summary>
    Public Property DividaTitulada_Interna_MedioLongoPrazo_JurosVencidosAte31Dezembro As Double
    Public Property DividaTitulada_Interna_MedioLongoPrazo_JurosVencidosEPagosAte31Dezembro As Double
    Public Property DividaTitulada_Interna_MedioLongoPrazo_JurosVincendos As Double
#End Region
#End Region

#Region "Divida Titulada Externa"
#Region "Divida Titulada Externa MedioLongoPrazo"
    ''' <summary>
    ''' The DividaTitulada_Externa group has the same shape as the Interna group above, and its
    ''' figures join Interna's in each Subtotal* property.
    ''' </summary>
    Public Property DividaTitulada_Externa_MedioLongoPrazo_CaraterizacaoDivida As String
    Public Property DividaTitulada_Externa_MedioLongoPrazo_Divida_1Janeiro As Double
    Public Property DividaTitulada_Externa_MedioLongoPrazo_Aumentos_Constituicao As Double
    Public Property DividaTitulada_Externa_MedioLongoPrazo_Aumentos_Conversao As Double
    Public Property DividaTitulada_Externa_MedioLongoPrazo_Aumentos_Assuncao As Double
    Public Property DividaTitulada_Externa_MedioLongoPrazo_Aumentos_Outros As Double
    ''' <summary>
    ''' Same four-kind sum as the Interna group's increase total; this feeds the second operand of
    ''' SubtotalAumentos_Total.
    ''' </summary>
    Public ReadOnly Property DividaTitulada_Externa_MedioLongoPrazo_Aumentos_Total As Double
        Get
            Return Me.DividaTitulada_Externa_MedioLongoPrazo_Aumentos_Constituicao + Me.DividaTitulada_Externa_MedioLongoPrazo_Aumentos_Conversao + Me.DividaTitulada_Externa_MedioLongoPrazo_Aumentos_Assuncao + Me.DividaTitulada_Externa_MedioLongoPrazo_Aumentos_Outros
        End Get
    End Property
    Public Property DividaTitulada_Externa_MedioLongoPrazo_Diminuicoes_Amortizacoes As Double
    Public Property DividaTitulada_Externa_MedioLongoPrazo_Diminuicoes_Conversao As Double
    Public Property DividaTitulada_Externa_MedioLongoPrazo_Diminuicoes_Outros As Double
    ''' <summary>
    ''' Three-kind decrease sum for this group, read by SubtotalDiminuicoes_Total.
    ''' </summary>
    Public ReadOnly Property DividaTitulada_Externa_MedioLongoPrazo_Diminuicoes_Total As Double
        Get
            Return DividaTitulada_Externa_MedioLongoPrazo_Diminuicoes_Amortizacoes + DividaTitulada_Externa_MedioLongoPrazo_Diminuicoes_Conversao + DividaTitulada_Externa_MedioLongoPrazo_Diminuicoes_Outros
        End Get
    End Property
    ''' <summary>
    ''' Opening and closing balances and interest for this group are independent entries, added only
    ''' into the Subtotal* figures.
    ''' </summary>
    Public Property DividaTitulada_Externa_MedioLongoPrazo_Divida_31Dezembro As Double
    Public Property DividaTitulada_Externa_MedioLongoPrazo_JurosVencidosAte31Dezembro As Double
    Public Property DividaTitulada_Externa_MedioLongoPrazo_JurosVencidosEPagosAte31Dezembro As Double
    Public Property DividaTitulada_Externa_MedioLongoPrazo_JurosVincendos As Double
#End Region
#End Region


#Region "Divida Nao Titulada Interna"
#Region "Divida Nao_Titulada Interna MedioLongoPrazo"
    ''' <summary>
    ''' The DividaNTitulada_Interna inputs feed the Subtotal2* properties instead of the Subtotal*
    ''' ones.
    ''' </summary>
    Public Property DividaNTitulada_Interna_MedioLongoPrazo_CaraterizacaoDivida As String
    Public Property DividaNTitulada_Interna_MedioLongoPrazo_Divida_1Janeiro As Double
    Public Property DividaNTitulada_Interna_MedioLongoPrazo_Aumentos_Constituicao As Double
    Public Property DividaNTitulada_Interna_MedioLongoPrazo_Aumentos_Conversao As Double
    Public Property DividaNTitulada_Interna_MedioLongoPrazo_Aumentos_Assuncao As Double
    Public Property DividaNTitulada_Interna_MedioLongoPrazo_Aumentos_Outros As Double
    ''' <summary>
    ''' Four-kind increase sum, read by Subtotal2Aumentos_Total.
    ''' </summary>
    Public ReadOnly Property DividaNTitulada_Interna_MedioLongoPrazo_Aumentos_Total As Double
        Get
            Return Me.DividaNTitulada_Interna_MedioLongoPrazo_Aumentos_Constituicao + Me.DividaNTitulada_Interna_MedioLongoPrazo_Aumentos_Conversao + Me.DividaNTitulada_Interna_MedioLongoPrazo_Aumentos_Assuncao + Me.DividaNTitulada_Interna_MedioLongoPrazo_Aumentos_Outros
        End Get
    End Property
    Public Property DividaNTitulada_Interna_MedioLongoPrazo_Diminuicoes_Amortizacoes As Double
    Public Property DividaNTitulada_Interna_MedioLongoPrazo_Diminuicoes_Conversao As Double
    Public Property DividaNTitulada_Interna_MedioLongoPrazo_Diminuicoes_Outros As Double
    ''' <summary>
    ''' Three-kind decrease sum, read by Subtotal2Diminuicoes_Total.
    ''' </summary>
    Public ReadOnly Property DividaNTitulada_Interna_MedioLongoPrazo_Diminuicoes_Total As Double
        Get
            Return DividaNTitulada_Interna_MedioLongoPrazo_Diminuicoes_Amortizacoes + DividaNTitulada_Interna_MedioLongoPrazo_Diminuicoes_Conversao + DividaNTitulada_Interna_MedioLongoPrazo_Diminuicoes_Outros
        End Get
    End Property
    ''' <summary>
    ''' Entered closing balance for this group. Its interest fields below are likewise plain inputs.
    ''' </summary>
    Public Property DividaNTitulada_Interna_MedioLongoPrazo_Divida_31Dezembro As Double
    Public Property DividaNTitulada_Interna_MedioLongoPrazo_JurosVencidosAte31Dezembro As Double
    Public Property DividaNTitulada_Interna_MedioLongoPrazo_JurosVencidosEPagosAte31Dezembro As Double
    Public Property DividaNTitulada_Interna_MedioLongoPrazo_JurosVincendos As Double
#End Region
#End Region

#Region "Divida Nao Titulada Externa"
#Region "Divida Nao_Titulada Externa MedioLongoPrazo"
    ''' <summary>
    ''' The DividaNTitulada_Externa group is the last of the four. Its figures join
    ''' DividaNTitulada_Interna's in every Subtotal2* property.
    ''' </summary>
    Public Property DividaNTitulada_Externa_MedioLongoPrazo_CaraterizacaoDivida As String
    Public Property DividaNTitulada_Externa_MedioLongoPrazo_Divida_1Janeiro As Double
    Public Property DividaNTitulada_Externa_MedioLongoPrazo_Aumentos_Constituicao As Double
    Public Property DividaNTitulada_Externa_MedioLongoPrazo_Aumentos_Conversao As Double
    Public Property DividaNTitulada_Externa_MedioLongoPrazo_Aumentos_Assuncao As Double
    Public Property DividaNTitulada_Externa_MedioLongoPrazo_Aumentos_Outros As Double
    ''' <summary>
    ''' Increase total for this group, the second operand of Subtotal2Aumentos_Total.
    ''' </summary>
    Public ReadOnly Property DividaNTitulada_Externa_MedioLongoPrazo_Aumentos_Total As Double
        Get
            Return Me.DividaNTitulada_Externa_MedioLongoPrazo_Aumentos_Constituicao + Me.DividaNTitulada_Externa_MedioLongoPrazo_Aumentos_Conversao + Me.DividaNTitulada_Externa_MedioLongoPrazo_Aumentos_Assuncao + Me.DividaNTitulada_Externa_MedioLongoPrazo_Aumentos_Outros
        End Get
    End Property
    Public Property DividaNTitulada_Externa_MedioLongoPrazo_Diminuicoes_Amortizacoes As Double
    Public Property DividaNTitulada_Externa_MedioLongoPrazo_Diminuicoes_Conversao As Double
    Public Property DividaNTitulada_Externa_MedioLongoPrazo_Diminuicoes_Outros As Double
    ''' <summary>
    ''' Decrease total for this group, the second operand of Subtotal2Diminuicoes_Total.
    ''' </summary>
    Public ReadOnly Property DividaNTitulada_Externa_MedioLongoPrazo_Diminuicoes_Total As Double
        Get
            Return DividaNTitulada_Externa_MedioLongoPrazo_Diminuicoes_Amortizacoes + DividaNTitulada_Externa_MedioLongoPrazo_Diminuicoes_Conversao + DividaNTitulada_Externa_MedioLongoPrazo_Diminuicoes_Outros
        End Get
    End Property
    ''' <summary>
    ''' These last inputs reach the grand totals only through Subtotal2Divida31Dezembro and the
    ''' Subtotal2 interest properties.
    ''' </summary>
    Public Property DividaNTitulada_Externa_MedioLongoPrazo_Divida_31Dezembro As Double
    Public Property DividaNTitulada_Externa_MedioLongoPrazo_JurosVencidosAte31Dezembro As Double
    Public Property DividaNTitulada_Externa_MedioLongoPrazo_JurosVencidosEPagosAte31Dezembro As Double
    Public Property DividaNTitulada_Externa_MedioLongoPrazo_JurosVincendos As Double
#End Region
#End Region

End Class
End Namespace
