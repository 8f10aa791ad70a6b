Namespace POCE03
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
End Class
End Namespace
