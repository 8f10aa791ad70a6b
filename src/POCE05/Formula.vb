' Holds the header fields and rows of a revenue budget-control report, and derives the report's
' totals from those rows. Each Dados row stores base amounts and computes its own collected, net,
' outstanding and execution figures. The Formula totals re-sum the base columns over Dados_ on
' every read, then build the derived totals from those sums rather than from the per-row derived
' values. Nothing is cached, so rows added or changed later show up in the next read, and Dados_
' must not be Nothing when any total is read.
Namespace POCE05
Public Class Formula

    Property TituloRelatorio As String = "7.2 - Controlo orçamental - Receita"
    Property NomeRelatorio As String = "POCE05"
    Public Property FonteFinanciamento As String
    Property MostraDataImpressao As Boolean = True

    Property Responsavel As String
    Property OresponsavelEmDia As String
    Property OresponsavelEmMes As String
    Property OresponsavelEmAno As String

    Property ConselheiroAdministracao As String
    Property ConselheiroAdministracaoEmDia As String
    Property ConselheiroAdministracaoEmMes As String
    Property ConselheiroAdministracaoEmAno As String


    ''' <summary>
    ''' Sum over every row, so an empty Dados_ gives 0. It is also the denominator of
    ''' Total_GrauExecucaoOrcamentalReceita.
    ''' </summary>
    ReadOnly Property Total_Provisoes_corrigidas() As Double
        Get
            Dim soma As Double = 0
            For Each o As Dados In Dados_
                soma += o.Provisoes_corrigidas
            Next
            Return soma
        End Get
    End Property

    ReadOnly Property Total_Receita_por_cobrar_noInicioDoAno() As Double
        Get
            Dim soma As Double = 0
            For Each o As Dados In Dados_
                soma += o.Receita_por_cobrar_noInicioDoAno
            Next
            Return soma
        End Get
    End Property

    ReadOnly Property Total_Receita_liquidada() As Double
        Get
            Dim soma As Double = 0
            For Each o As Dados In Dados_
                soma += o.Receita_liquidada
            Next
            Return soma
        End Get
    End Property

    ReadOnly Property Total_Liquidacoes_anuladas() As Double
        Get
            Dim soma As Double = 0
            For Each o As Dados In Dados_
                soma += o.Liquidacoes_anuladas
            Next
            Return soma
        End Get
    End Property

    ReadOnly Property Total_ReceitaCobradaBruta_DoAno() As Double
        Get
            Dim soma As Double = 0
            For Each o As Dados In Dados_
                soma += o.ReceitaCobradaBruta_DoAno
            Next
            Return soma
        End Get
    End Property

    ReadOnly Property Total_ReceitaCobradaBruta_DeAnosAnteriores() As Double
        Get
            Dim soma As Double = 0
            For Each o As Dados In Dados_
                soma += o.ReceitaCobradaBruta_DeAnosAnteriores
            Next
            Return soma
        End Get
    End Property

    ''' <summary>
    ''' Combines the two column totals. This equals the sum of the rows' ReceitaCobradaBruta_Total,
    ''' because addition distributes over the rows.
    ''' </summary>
    ReadOnly Property Total_ReceitaCobradaBruta_Total() As Double
        Get
            Dim soma As Double = 0
            soma = Me.Total_ReceitaCobradaBruta_DoAno + Me.Total_ReceitaCobradaBruta_DeAnosAnteriores
            Return soma
        End Get
    End Property


    ''' <summary>
    ''' Summed for display only: no other total uses the refunds emitted, only the refunds paid.
    ''' </summary>
    ReadOnly Property Total_ReembolsosRestituicoes_Emitidos() As Double
        Get
            Dim soma As Double = 0
            For Each o As Dados In Dados_
                soma += o.ReembolsosRestituicoes_Emitidos
            Next
            Return soma
        End Get
    End Property

    ReadOnly Property Total_ReembolsosRestituicoes_Pagos() As Double
        Get
            Dim soma As Double = 0
            For Each o As Dados In Dados_
                soma += o.ReembolsosRestituicoes_Pagos
            Next
            Return soma
        End Get
    End Property


    ''' <summary>
    ''' Net collected is the gross total minus refunds paid. Example: 700 this year + 200 from
    ''' earlier years - 100 paid gives 800.
    ''' </summary>
    ReadOnly Property Total_ReceitaCobradaLiquida() As Double
        Get
            Dim soma As Double = 0
            soma = Me.Total_ReceitaCobradaBruta_Total - Me.Total_ReembolsosRestituicoes_Pagos
            Return soma
        End Get
    End Property

    ReadOnly Property Total_ReceitaPorCobrarNoFinalDoAno() As Double
        Get
            Dim soma As Double = 0
            ' Built from the column totals, so it matches the sum of the row values. Example: 200
            ' due at start + 1000 settled - 50 annulled - 900 collected gives 250.
            soma = Me.Total_Receita_por_cobrar_noInicioDoAno + Me.Total_Receita_liquidada - Me.Total_Liquidacoes_anuladas - Me.Total_ReceitaCobradaBruta_Total
            Return soma
        End Get
    End Property

    ''' <summary>
    ''' The percentage is taken from the column totals, not by averaging the rows' percentages.
    ''' Example: net 800 over provisions 1000 gives 80.
    ''' </summary>
    ReadOnly Property Total_GrauExecucaoOrcamentalReceita() As Double
        Get
            Dim soma As Double = 0
            ' When the provisions total is zero or negative, the result stays 0 instead of
            ' dividing. The row version only tests for exactly zero.
            If Me.Total_Provisoes_corrigidas > 0 Then
                soma = Me.Total_ReceitaCobradaLiquida / Me.Total_Provisoes_corrigidas * 100
            End If
            Return soma
        End Get
    End Property

    Property UnidadeMonetaria As String = "Euro"
    ''' <summary>
    ''' Every Total_ property loops over this list. It starts empty, so all totals read 0 until rows
    ''' are added.
    ''' </summary>
    Property Dados_ As New List(Of Dados)

    ''' <summary>
    ''' Taken from the clock when the instance is created, as a string such as the current
    ''' four-digit year, unless it is overwritten.
    ''' </summary>
    Property Ano As String = DateTime.Now.Year.ToString

    ''' <summary>
    ''' One report line. The settable Double properties hold the base amounts, and the read-only
    ''' ones are recomputed from them on each access.
    ''' </summary>
    Public Class Dados
        Public Property Descricao As String
        Property Economica As String
        Public Property POC_Educacao As String

        Property [Provisoes_corrigidas] As Double
        Property [Receita_por_cobrar_noInicioDoAno] As Double
        Property [Receita_liquidada] As Double
        Property [Liquidacoes_anuladas] As Double
        Property [ReceitaCobradaBruta_DoAno]() As Double
        Property [ReceitaCobradaBruta_DeAnosAnteriores]() As Double
        ''' <summary>
        ''' Read-only, so the gross collected amount cannot drift from its two parts.
        ''' </summary>
        ReadOnly Property [ReceitaCobradaBruta_Total]() As Double
            Get
                Return Me.ReceitaCobradaBruta_DoAno + Me.ReceitaCobradaBruta_DeAnosAnteriores
            End Get
        End Property

        Property [ReembolsosRestituicoes_Emitidos] As Double
        Property [ReembolsosRestituicoes_Pagos] As Double

        ReadOnly Property [ReceitaCobradaLiquida] As Double
            Get
                Return Me.ReceitaCobradaBruta_Total - Me.ReembolsosRestituicoes_Pagos
            End Get
        End Property

        ReadOnly Property [ReceitaPorCobrarNoFinalDoAno] As Double
            Get
                ' Example: 200 due at the start + 1000 settled - 50 annulled - 900 collected
                ' leaves 250 outstanding for this row.
                Return Me.Receita_por_cobrar_noInicioDoAno + Me.Receita_liquidada - Me.Liquidacoes_anuladas - Me.ReceitaCobradaBruta_Total
            End Get
        End Property

        ReadOnly Property [GrauExecucaoOrcamentalReceita] As Double
            Get
                ' Zero provisions give 0 rather than a division result. A negative provision still
                ' produces a ratio.
                Return If(Me.Provisoes_corrigidas = 0, 0, Me.ReceitaCobradaLiquida / Me.Provisoes_corrigidas * 100)
            End Get
        End Property

    End Class


End Class
End Namespace
