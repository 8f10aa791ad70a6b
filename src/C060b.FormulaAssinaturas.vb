' Adds to the Telerik report a nested Formula class of plain settable values: two names, each with
' separate day, month and year text, plus a flag, a starting year and a currency unit.
Partial Public Class C060b
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

        Public Property Responsavel As String
        ''' <summary>
        ''' Day, month and year are separate strings rather than a date, so nothing here checks
        ''' them.
        ''' </summary>
        Public Property OresponsavelEmDia As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String
        Public Property ConselheiroAdministracao As String
        Public Property ConselheiroAdministracaoEmDia As String
        Public Property ConselheiroAdministracaoEmMes As String
        Public Property ConselheiroAdministracaoEmAno As String

        Public Property NaoMostrarValores As Boolean
        Public Property AnoInicial As Int32
        ''' <summary>
        ''' Each new Formula starts with "Euro" unless a caller assigns another value.
        ''' </summary>
        Public Property UnidadeMonetaria As String = "Euro"
    End Class

End Class
