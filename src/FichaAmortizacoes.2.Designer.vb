Partial Class FichaAmortizacoes
    Inherits Telerik.Reporting.Report

End Class
