Partial Class RelatorioMapaBensInventariados_F4_NumInv
    Inherits Telerik.Reporting.Report

End Class
