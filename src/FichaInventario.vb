' Builds a Telerik report from a Dados object: the constructor sums four money columns of the
' asset rows into fixed-point strings, writes them back onto the same object, and binds that
' object as the report's data source. It then spreads the nine-character organic classification
' across nine separate text boxes, one character each, and marks an "X" for each movement flag
' that is set. Dados holds the header fields and the list of BEM asset rows.
Partial Public Class FichaInventario
    Inherits Telerik.Reporting.Report

    Partial Public Class Dados
        Public Property MINISTERIO As String
        Public Property SERVICO_ORGANISMO As String
        Public Property ENTIDADE_AFETATARIA As String
        Public Property CLASSIFICACAO_ORGANICA As String
        Public Property ACRESCIMO As Boolean
        Public Property ALTERACAO As Boolean
        Public Property ABATE As Boolean
        Public Property ANO As String
        Public Property Total_Valor As String
        Public Property Total_ALTERACOESPATRIMONIAIS_VALOR As String
        Public Property Total_ValorPatrimonialAtualizado As String
        Public Property Total_AbateValor As String
        ''' <summary>
        ''' One BEM per asset row; the four Double columns feed the totals.
        ''' </summary>
        Public Property ListaBens As List(Of BEM)
        Partial Public Class BEM
            Public Property CodAtividade As String
            Public Property Classe As String
            Public Property TipoBem As String
            Public Property Bem As String
            Public Property NumInventario As String
            Public Property Descricao As String
            Public Property TipoAquisicao As String
            Public Property Ano As String
            Public Property Valor As Double
            Public Property ALTERACOESPATRIMONIAIS_TIPO_ALTERACOES As String
            Public Property ALTERACOESPATRIMONIAIS_ANO As String
            Public Property ALTERACOESPATRIMONIAIS_VALOR As Double
            Public Property VidaUtilEsperada As String
            Public Property ValorPatrimonialAtualizado As Double
            Public Property TipoAbate As String
            Public Property AbateAno As String
            Public Property ABATE_RUBRICA_ORCAMENTAL As String
            Public Property AbateValor As Double
        End Class
        ''' <summary>
        ''' Starts with an empty list, so a new Dados reports every total as zero.
        ''' </summary>
        Sub New()
            ListaBens = New List(Of BEM)
            ListaBens = New List(Of BEM)
        End Sub
    End Class

    ''' <summary>
    ''' data, its ListaBens and CLASSIFICACAO_ORGANICA must not be Nothing, or the sums or the Count
    ''' call throw.
    ''' </summary>
    Public Sub New(ByVal data As Dados)
        InitializeComponent()
        ' "F" uses the current culture and two decimals, e.g. 1000.5 + 200 gives "1200.50" under a
        ' period-decimal culture.
        data.Total_Valor = data.ListaBens.Sum(Function(x) x.Valor).ToString("F")
        data.Total_ALTERACOESPATRIMONIAIS_VALOR = data.ListaBens.Sum(Function(x) x.ALTERACOESPATRIMONIAIS_VALOR).ToString("F")
        data.Total_ValorPatrimonialAtualizado = data.ListaBens.Sum(Function(x) x.ValorPatrimonialAtualizado).ToString("F")
        data.Total_AbateValor = data.ListaBens.Sum(Function(x) x.AbateValor).ToString("F")
        Me.DataSource = data
        ' Count counts characters, so only a nine-character code fills the boxes, e.g. "123456789"
        ' puts "1" in box 1 and "9" in box 9; any other length leaves all nine unchanged.
        If data.CLASSIFICACAO_ORGANICA.Count = 9 Then
            txt_CO_OE_1.Value = data.CLASSIFICACAO_ORGANICA(0)
            txt_CO_OE_2.Value = data.CLASSIFICACAO_ORGANICA(1)
            txt_CO_OE_3.Value = data.CLASSIFICACAO_ORGANICA(2)
            txt_CO_OE_4.Value = data.CLASSIFICACAO_ORGANICA(3)
            txt_CO_OE_5.Value = data.CLASSIFICACAO_ORGANICA(4)
            txt_CO_OE_6.Value = data.CLASSIFICACAO_ORGANICA(5)
            txt_CO_OE_7.Value = data.CLASSIFICACAO_ORGANICA(6)
            txt_CO_OE_8.Value = data.CLASSIFICACAO_ORGANICA(7)
            txt_CO_OE_9.Value = data.CLASSIFICACAO_ORGANICA(8)
        End If

        ' Each flag is checked on its own, so any combination of the three boxes can be marked.
        If data.ACRESCIMO Then
            TXT_Acrescimo.Value = "X"
        End If
        If data.ALTERACAO Then
            txt_alteracao.Value = "X"
        End If
        If data.ABATE Then
            txt_Abate.Value = "X"
        End If


    End Sub


End Class
