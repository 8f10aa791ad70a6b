Public Class DadosComuns
    Public Shared Property Escola As New MyCache.Escola
    Private Sub New()
    End Sub
End Class
