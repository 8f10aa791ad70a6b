' Holds the header fields and ledger rows for a report, with debit and credit totals recomputed
' from the rows on each read rather than stored.
Namespace POCE39
Public Class Formula

    Public Property TituloRelatorio As String
    Public Property Data As String
    Public Property NomeRelatorio As String = "POCE39"
    Public Property Coordenador_Tecnico As String
    Public Property Tesoureiro As String
    Public Property ListaDados As New List(Of Dados)
    Public Property SaldoSeguinte As Double
    ''' <summary>
    ''' Sums debito over every row; an empty list gives 0. Example: rows with debito 10.5 and 4 give
    ''' 14.5.
    ''' </summary>
    Public ReadOnly Property TotalDebito As Double
        Get
            Dim total As Double = 0
            For Each Item In ListaDados
                total += Item.debito
            Next
            Return total
        End Get
    End Property

    ''' <summary>
    ''' Same summation over credito, so row changes show at the next read.
    ''' </summary>
    Public ReadOnly Property TotalCredito As Double
        Get
            Dim total As Double = 0
            For Each Item In ListaDados
                total += Item.credito
            Next
            Return total
        End Get
    End Property

    ''' <summary>
    ''' One ledger line; its debito and credito feed the two totals.
    ''' </summary>
    Public Class Dados

        Public Property Descricao As String
        Public Property num_doc As String
        Public Property debito As Double
        Public Property credito As Double
        Public Property DataLanc As String

    End Class

End Class
End Namespace
