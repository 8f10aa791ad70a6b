' Holds a report's header fields and its rows of debit and credit amounts, with totals summed from
' the rows each time they are read.
Imports MilaLia.Core

Namespace POCE38
Public Class Formula
    Public Property TituloRelatorio As String
    Public Property Data As String
    Public Property NomeRelatorio As String = "POCE38"
    Public Property Coordenador_Tecnico As String
    Public Property Tesoureiro As String
    ''' <summary>
    ''' Starts as an empty list, so both totals are 0 until rows are added.
    ''' </summary>
    Public Property ListaDados As New List(Of Dados)
    Public Property MostraDataImpressao As Boolean = True

    Public Class Dados
        Public Property Descricao As String
        Public Property num_doc As Double
        Public Property debito As Double
        Public Property credito As Double
    End Class


    ''' <summary>
    ''' Recomputed on every read, so it follows any change to ListaDados; rows with debito 10.5 and
    ''' 4 give 14.5.
    ''' </summary>
    Public ReadOnly Property TotalDebito() As Double
        Get
            Dim total As Double = 0
            For Each item In ListaDados
                total += item.debito
            Next

            Return total
        End Get
    End Property
    ''' <summary>
    ''' Sums the credito column the same way as TotalDebito.
    ''' </summary>
    Public ReadOnly Property TotalCredito() As Double
        Get
            Dim total As Double = 0
            For Each item In ListaDados
                total += item.credito
            Next

            Return total
        End Get
    End Property

End Class

End Namespace
