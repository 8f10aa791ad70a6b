' Defines part of a Telerik report class that shows data from a Formula object. The class declares
' its text boxes and panels as fields. The constructor builds the layout and then passes the
' report to a shared setup helper. SetToReport then gives the report its data object, so callers
' construct the report first and bind it afterwards.
Namespace POCE01
Partial Public Class Relatorio

    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' WithEvents lets other parts of this partial class handle these items' events with Handles
    ''' clauses, and Friend makes the items reachable from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents TextBox142 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox143 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox144 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox145 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox146 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox147 As Telerik.Reporting.TextBox
    Friend WithEvents Panel14 As Telerik.Reporting.Panel
    Friend WithEvents TextBox185 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox186 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox187 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox188 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox189 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox190 As Telerik.Reporting.TextBox
    Friend WithEvents Panel13 As Telerik.Reporting.Panel
    Friend WithEvents TextBox179 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox180 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox181 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox182 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox183 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox184 As Telerik.Reporting.TextBox
    Friend WithEvents Panel12 As Telerik.Reporting.Panel
    Friend WithEvents TextBox173 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox174 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox175 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox176 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox177 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox178 As Telerik.Reporting.TextBox
    Friend WithEvents Panel22 As Telerik.Reporting.Panel
    Friend WithEvents TextBox160 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox163 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox162 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox161 As Telerik.Reporting.TextBox
    Friend WithEvents Panel23 As Telerik.Reporting.Panel
    Friend WithEvents TextBox545 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox547 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox164 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox548 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox549 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox166 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' The layout is initialised first, so Utils.SetDadosComuns receives a report whose declared
    ''' items have already been set up.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Utils.SetDadosComuns(Me)
    End Sub
    ''' <summary>
    ''' Replaces the report's DataSource on each call, so the report's bindings are evaluated
    ''' against the most recently supplied Formula rather than any earlier one.
    ''' </summary>
    Public Sub SetToReport(ByVal item As Formula)
        DataSource = item
    End Sub

End Class
End Namespace
