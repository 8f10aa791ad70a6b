Namespace POCE03
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

End Class
End Namespace
