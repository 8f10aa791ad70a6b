Partial Class C060a
    Inherits Telerik.Reporting.Report

End Class
