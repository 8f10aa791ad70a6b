' Holds the data for a report: a few header settings with defaults, a list of account rows, and
' read-only totals computed from those rows. Callers fill ListaDados with Dados rows. Each
' Sumario_ property walks the whole list on every read and adds up one numeric column, counting
' only rows whose SomarTotal is True. Nothing is cached, so a total always reflects the list at
' the moment it is read, and rows can be added or edited in any order beforehand.
Namespace POCE02
Public Class Formula

#Region "Propriedades"
    Public Property NomeRelatorio As String = "POCE02"
    Public Property TituloRelatorio As String = "Balancete"
    ''' <summary>
    ''' The initializer runs when each instance is created, so this holds the year of construction
    ''' as text, not the year at the time it is read.
    ''' </summary>
    Public Property Ano As String = Date.Now.Year.ToString
    Public Property MostraDataImpressao As Boolean = True
#End Region

    ''' <summary>
    ''' Starts as an empty list rather than Nothing, so the totals return 0 when there are no rows.
    ''' If Nothing is assigned through the setter, the For Each loops below will throw.
    ''' </summary>
    Public Property ListaDados As New List(Of Dados)

    ''' <summary>
    ''' One report row with a separate debit and credit value for each period. SomarTotal decides
    ''' whether the row counts toward the Sumario_ totals, and rows left at the default False are
    ''' excluded from all of them.
    ''' </summary>
    Public Class Dados
        Public Property Conta As String
        Public Property Descricao As String
        Public Property AnoAnterior_Debito As Double
        Public Property AnoAnterior_Credito As Double
        Public Property Acumulado_Debito As Double
        Public Property Acumulado_Credito As Double
        Public Property SaldoAnterior_Credito As Double
        Public Property SaldoAnterior_Debito As Double
        Public Property Atual_Debito As Double
        Public Property Atual_Credito As Double
        Public Property Saldo_Credito As Double
        Public Property Saldo_Debito As Double
        Public Property SomarTotal As Boolean
    End Class

    ''' <summary>
    ''' Rows (AnoAnterior_Debito 100, SomarTotal True), (40, False) and (25, True) give 125. The
    ''' other nine totals follow the same pattern, each over its own column, pairing D with _Debito
    ''' and C with _Credito.
    ''' </summary>
    Public ReadOnly Property Sumario_SituacaoAnterior_AnoAnterior_D() As Double
        Get
            ' valor starts at 0, so a list with no flagged rows yields 0.
            Dim valor As Double

            For Each item In ListaDados
                If item.SomarTotal Then
                    valor += item.AnoAnterior_Debito
                End If
            Next

            Return valor
        End Get
    End Property

    Public ReadOnly Property Sumario_SituacaoAnterior_AnoAnterior_C() As Double
        Get
            Dim valor As Double

            For Each item In ListaDados
                If item.SomarTotal Then
                    valor += item.AnoAnterior_Credito
                End If
            Next

            Return valor
        End Get
    End Property

    Public ReadOnly Property Sumario_SituacaoAnterior_AnoAcumulado_D() As Double
        Get
            Dim valor As Double

            For Each item In ListaDados
                If item.SomarTotal Then
                    valor += item.Acumulado_Debito
                End If
            Next

            Return valor
        End Get
    End Property

    Public ReadOnly Property Sumario_SituacaoAnterior_AnoAcumulado_C() As Double
        Get
            Dim valor As Double

            For Each item In ListaDados
                If item.SomarTotal Then
                    valor += item.Acumulado_Credito
                End If
            Next

            Return valor
        End Get
    End Property

    Public ReadOnly Property Sumario_SituacaoAnterior_SaldoAnterior_D() As Double
        Get
            Dim valor As Double

            For Each item In ListaDados
                If item.SomarTotal Then
                    valor += item.SaldoAnterior_Debito
                End If
            Next

            Return valor
        End Get
    End Property

    Public ReadOnly Property Sumario_SituacaoAnterior_SaldoAnterior_C() As Double
        Get
            Dim valor As Double

            For Each item In ListaDados
                If item.SomarTotal Then
                    valor += item.SaldoAnterior_Credito
                End If
            Next

            Return valor
        End Get
    End Property

    Public ReadOnly Property Sumario_SituacaoCorrente_Atual_D() As Double
        Get
            Dim valor As Double

            For Each item In ListaDados
                If item.SomarTotal Then
                    valor += item.Atual_Debito
                End If
            Next

            Return valor
        End Get
    End Property

    Public ReadOnly Property Sumario_SituacaoCorrente_Atual_C() As Double
        Get
            Dim valor As Double

            For Each item In ListaDados
                If item.SomarTotal Then
                    valor += item.Atual_Credito
                End If
            Next

            Return valor
        End Get
    End Property
    ''' <summary>
    ''' Values are added in list order with Double arithmetic, so amounts such as 0.1 and 0.2 sum to
    ''' 0.30000000000000004 rather than exactly 0.3.
    ''' </summary>
    Public ReadOnly Property Sumario_SituacaoCorrente_Saldo_D() As Double
        Get
            Dim valor As Double

            For Each item In ListaDados
                If item.SomarTotal Then
                    valor += item.Saldo_Debito
                End If
            Next

            Return valor
        End Get
    End Property

    Public ReadOnly Property Sumario_SituacaoCorrente_Saldo_C() As Double
        Get
            Dim valor As Double

            For Each item In ListaDados
                If item.SomarTotal Then
                    valor += item.Saldo_Credito
                End If
            Next

            Return valor
        End Get
    End Property

End Class
End Namespace
