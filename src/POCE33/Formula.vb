' Holds the header text and asset rows for a report on variable-income assets, and sums each
' numeric column over those rows. Callers set the header properties, fill ListaDados with Dados
' rows, then read the Total properties, which reflect the list as it is at the moment of reading.
Namespace POCE33
Public Class Formula

#Region "Propriedades"


  Public Property TituloRelatorio As String = "8.3.5 - Aplicação em activos do rendimento fixo e variável"
  Public Property SubTituloRelatorio As String = "2 - Activos de rendimento variável"
  Public Property NomeRelatorio As String = "POCE33"

  ''' <summary>
  ''' The year is taken once, when the instance is created, and stored as text; it does not change
  ''' afterwards unless it is set.
  ''' </summary>
  Public Property Ano As String = DateTime.Now.Year.ToString
  Public Property UnidadeMonetaria As String = "Euro"
  ''' <summary>
  ''' Each instance starts with its own empty list. Setting it to Nothing makes every total throw on
  ''' read.
  ''' </summary>
  Public Property ListaDados As New List(Of Dados)

#End Region

#Region "Dados"
  ''' <summary>
  ''' Holds one asset row: nominal and market values at January and at December, plus interest. No
  ''' value is validated.
  ''' </summary>
  Public Class Dados
    Public Property DescricaoAtivo As String
    Public Property EntidadeDevedora As String
    Public Property ValorJaneiro_ValorNominal As Double
    Public Property ValorJaneiro_ValorMercado As Double
    Public Property ValorDezembro_ValorNominal As Double
    Public Property ValorDezembro_ValorMercado As Double
    Public Property JurosVencidosRecebidos As Double
    Public Property Observacoes As String
  End Class

#End Region

#Region "Totais"
  ''' <summary>
  ''' Each total is recomputed on every read by a plain loop. It is 0 for an empty list; rows with
  ''' 100.5 and 200 give 300.5.
  ''' </summary>
  Public ReadOnly Property TotalValorJaneiro_ValorNominal As Double
    Get
      Dim somaValorJaneiro_ValorNominal As Double = 0

      For Each linha As Dados In ListaDados
        somaValorJaneiro_ValorNominal = somaValorJaneiro_ValorNominal + linha.ValorJaneiro_ValorNominal
      Next

      Return somaValorJaneiro_ValorNominal
    End Get
  End Property

  Public ReadOnly Property TotalValorJaneiro_ValorMercado As Double
    Get
      Dim somaValorJaneiro_ValorMercado As Double = 0

      For Each linha As Dados In ListaDados
        somaValorJaneiro_ValorMercado = somaValorJaneiro_ValorMercado + linha.ValorJaneiro_ValorMercado
      Next

      Return somaValorJaneiro_ValorMercado
    End Get
  End Property

  Public ReadOnly Property TotalValorDezembro_ValorMercado As Double
    Get
      Dim somaValorDezembro_ValorMercado As Double = 0

      For Each linha As Dados In ListaDados
        somaValorDezembro_ValorMercado = somaValorDezembro_ValorMercado + linha.ValorDezembro_ValorMercado
      Next

      Return somaValorDezembro_ValorMercado
    End Get
  End Property

  Public ReadOnly Property TotalValorDezembro_ValorNominal As Double
    Get
      Dim somaValorDezembro_ValorNominal As Double = 0

      For Each linha As Dados In ListaDados
        somaValorDezembro_ValorNominal = somaValorDezembro_ValorNominal + linha.ValorDezembro_ValorNominal
      Next

      Return somaValorDezembro_ValorNominal
    End Get
  End Property

  ''' <summary>
  ''' Interest rows are summed the same way; negative values reduce the total.
  ''' </summary>
  Public ReadOnly Property TotalJurosVencidosRecebidos As Double
    Get
      Dim somaJurosVencidosRecebidos As Double = 0

      For Each linha As Dados In ListaDados
        somaJurosVencidosRecebidos = somaJurosVencidosRecebidos + linha.JurosVencidosRecebidos
      Next

      Return somaJurosVencidosRecebidos
    End Get
  End Property

#End Region

End Class
End Namespace
