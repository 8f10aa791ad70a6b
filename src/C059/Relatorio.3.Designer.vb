Namespace C059
Partial Class Relatorio
    Inherits Telerik.Reporting.Report
End Class
End Namespace
