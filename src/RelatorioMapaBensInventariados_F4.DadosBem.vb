Partial Public Class RelatorioMapaBensInventariados_F4
    Inherits Telerik.Reporting.Report

    Partial Public Class Dados
        Partial Public Class Bem

            ''' <summary>
            ''' Holds one asset's figures for the report as plain Double auto-properties, grouped by
            ''' name prefix into increases, decreases, final values and variation; nothing here
            ''' checks or computes them.
            ''' </summary>
            Public Property AcrescimosPatrimoniais_aquisicoes As Double
            Public Property AcrescimosPatrimoniais_reavaliacoesOUoutrasALTERACOES As Double
            Public Property AcrescimosPatrimoniais_grandesReparacoesouBeneficiarios As Double
            ''' <summary>
            ''' This total is not derived from the three fields above; it holds whatever value is
            ''' assigned, and is 0 until set.
            ''' </summary>
            Public Property AcrescimosPatrimoniais_total As Double
            Public Property DiminuicoesPatrimoniais_abates As Double
            Public Property DiminuicoesPatrimoniais_desvalorizacoes As Double
            Public Property DiminuicoesPatrimoniais_amortizacoes_doExercicio As Double
            Public Property DiminuicoesPatrimoniais_amortizacoes_acumuladas As Double
            ''' <summary>
            ''' Likewise stored as assigned, not summed from the four fields before it.
            ''' </summary>
            Public Property DiminuicoesPatrimoniais_total As Double
            Public Property PatrimonioFinal_bruto As Double
            Public Property PatrimonioFinal_liquido As Double
            Public Property VariacaoPatrimonial_bruto As Double
            Public Property VariacaoPatrimonial_liquido As Double

        End Class

    End Class

End Class
