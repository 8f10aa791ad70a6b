' Declares plain data holders with no logic: a per-asset record nested in the report's Dados
' class, carrying an inventory number, a classification and opening, increase, decrease, closing
' and variation amounts, plus two enums in separate namespaces.
Partial Public Class RelatorioMapaBensInventariados_F4_NumInv
    Inherits Telerik.Reporting.Report

    Partial Public Class Dados

        ''' <summary>
        ''' The total, final and variation properties are stored as given; nothing here derives them
        ''' from the component amounts, so they hold whatever the code filling the record sets.
        ''' </summary>
        Public Class Bem
            Public Property NumInventario As String

            Public Property classificacaoGeral_codigo As String
            Public Property classificacaoGeral_designacaoBem As String

            ''' <summary>
            ''' Every Double property starts at 0 when left unset.
            ''' </summary>
            Public Property patrimonioInicial_bruto As Double
            Public Property patrimonioInicial_liquido As Double
            Public Property AcrescimosPatrimoniais_aquisicoes As Double
            Public Property AcrescimosPatrimoniais_reavaliacoesOUoutrasALTERACOES As Double
            Public Property AcrescimosPatrimoniais_grandesReparacoesouBeneficiarios As Double
            Public Property AcrescimosPatrimoniais_total As Double
            Public Property DiminuicoesPatrimoniais_abates As Double
            Public Property DiminuicoesPatrimoniais_desvalorizacoes As Double
            Public Property DiminuicoesPatrimoniais_amortizacoes_doExercicio As Double
            Public Property DiminuicoesPatrimoniais_amortizacoes_acumuladas As Double
            Public Property DiminuicoesPatrimoniais_total As Double
            Public Property PatrimonioFinal_bruto As Double
            Public Property PatrimonioFinal_liquido As Double
            Public Property VariacaoPatrimonial_bruto As Double
            Public Property VariacaoPatrimonial_liquido As Double

        End Class

    End Class

End Class




Namespace POCE10

''' <summary>
''' A variable of this enum left unassigned holds 0, which reads as Correntes.
''' </summary>
Public Enum TipoReceitasFundosProprios
    Correntes = 0
    Capital = 1
End Enum

End Namespace

Namespace POCE15

''' <summary>
''' The members carry explicit values 0 to 2, so an unassigned variable of this enum defaults to the
''' first report type.
''' </summary>
Public Enum TipoRelatorio
    QuadroA22_Ensino_custosTotaisExercicioEconomico = 0
    QuadroA23_Ensino_custosTotaisActividadesConcluidas = 1
    QuadroA25_Ensino_custosTotaisActividadesNconcluidas = 2
End Enum

End Namespace
