Partial Class FichaInventario
    Inherits Telerik.Reporting.Report

End Class
