' Adds five auto-implemented properties to the nested Dados.BEM class of this report, through
' partial declarations that merge with the class's other parts.
Imports MilaLia.Core
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class FichaInventario
    Inherits Telerik.Reporting.Report

    Partial Public Class Dados
        Partial Public Class BEM
            Public Property ValorPatrimonialAtualizado As Double
            Public Property TipoAbate As String
            ''' <summary>
            ''' It is held as a String, so no numeric or range check applies to it.
            ''' </summary>
            Public Property AbateAno As String
            Public Property ABATE_RUBRICA_ORCAMENTAL As String
            Public Property AbateValor As Double
        End Class
    End Class

End Class
