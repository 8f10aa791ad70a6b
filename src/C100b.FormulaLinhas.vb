' Declares a plain data holder nested in the report's Formula class, with one description string
' and fifteen numbered string values and no logic of its own.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class C100b
    Inherits Report

#Region " Classes "

    Partial Public Class Formula

        ''' <summary>
        ''' Every member is an auto-implemented String property, so any value never assigned stays
        ''' Nothing rather than an empty string.
        ''' </summary>
        Public Class Linhas

            Public Property Descricao As String
            ''' <summary>
            ''' Valor1 through Valor15 are typed String, so they accept any text and carry no
            ''' numeric type.
            ''' </summary>
            Public Property Valor1 As String
            Public Property Valor2 As String
            Public Property Valor3 As String
            Public Property Valor4 As String
            Public Property Valor5 As String
            Public Property Valor6 As String
            Public Property Valor7 As String
            Public Property Valor8 As String
            Public Property Valor9 As String
            Public Property Valor10 As String
            Public Property Valor11 As String
            Public Property Valor12 As String
            Public Property Valor13 As String
            Public Property Valor14 As String
            Public Property Valor15 As String

        End Class

    End Class

#End Region

End Class
