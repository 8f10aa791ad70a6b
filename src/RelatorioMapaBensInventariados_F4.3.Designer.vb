Partial Class RelatorioMapaBensInventariados_F4
    Inherits Telerik.Reporting.Report

End Class
