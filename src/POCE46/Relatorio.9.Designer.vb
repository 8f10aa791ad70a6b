Namespace POCE46
Partial Class Relatorio

    Inherits Telerik.Reporting.Report

End Class
End Namespace
