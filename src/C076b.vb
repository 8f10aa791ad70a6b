Partial Public Class C076b
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Declared WithEvents, so any part of this partial class can bind handlers with a Handles
    ''' clause; each field is Nothing until assigned.
    ''' </summary>
    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Friend access lets same-assembly code replace a box; assigning a WithEvents field moves
    ''' Handles-bound handlers to the new object.
    ''' </summary>
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
End Class
