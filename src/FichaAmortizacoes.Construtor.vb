' Builds a Telerik report from a Dados object. The constructor first totals each per-item figure
' of ListaBens into the matching Total_ string fields and then binds the object as the report's
' DataSource. Afterwards it writes the two "X" marks and the nine classification boxes straight
' into text items. Dados carries the header fields, the item list and those precomputed totals.
Partial Public Class FichaAmortizacoes
    Inherits Telerik.Reporting.Report

    Public Sub New(data As Dados)
        InitializeComponent()

        ' Each total is summed over every item and formatted with the "F" fixed-point specifier in
        ' the current culture. It is stored in the data before it is bound, so the report sees the
        ' totals with the rest of the object.
        data.Total_ValoresAquisicao = data.ListaBens.Sum(Function(x) x.ValoresAquisicao).ToString("F")
        data.Total_Valor = data.ListaBens.Sum(Function(x) x.Valor).ToString("F")
        data.Total_ValorPatrimonialAtualizado = data.ListaBens.Sum(Function(x) x.ValorPatrimonialAtualizado).ToString("F")
        data.Total_AmortizacoesAnosAnteriores = data.ListaBens.Sum(Function(x) x.AmortizacoesAnosAnteriores).ToString("F")
        data.Total_AmortizacoesValores = data.ListaBens.Sum(Function(x) x.AmortizacoesValores).ToString("F")
        data.Total_AmortizacoesAcumulados = data.ListaBens.Sum(Function(x) x.AmortizacoesAcumulados).ToString("F")
        data.Total_ValorPatrimonialLiquido = data.ListaBens.Sum(Function(x) x.ValorPatrimonialLiquido).ToString("F")

        Me.DataSource = data

        ' A mark is written only when its flag is true. Both marks may appear at once, and a false
        ' flag leaves the item as designed.
        If data.FatosPatrimoniaisAcrescimo Then
            TXT_Acrescimo.Value = "X"
        End If

        If data.FatosPatrimoniaisDiminuicao Then
            TXT_Diminuicao.Value = "X"
        End If

        ' Counts characters in the string. Only a value of exactly nine characters is spread one
        ' per box, so "123456789" puts '1' in box 1 and '9' in box 9. Any other length leaves
        ' every box untouched.
        If data.ClassificacaoOrganica.Count = 9 Then
            txt_CO_OE_1.Value = data.ClassificacaoOrganica(0)
            txt_CO_OE_2.Value = data.ClassificacaoOrganica(1)
            txt_CO_OE_3.Value = data.ClassificacaoOrganica(2)
            txt_CO_OE_4.Value = data.ClassificacaoOrganica(3)
            txt_CO_OE_5.Value = data.ClassificacaoOrganica(4)
            txt_CO_OE_6.Value = data.ClassificacaoOrganica(5)
            txt_CO_OE_7.Value = data.ClassificacaoOrganica(6)
            txt_CO_OE_8.Value = data.ClassificacaoOrganica(7)
            txt_CO_OE_9.Value = data.ClassificacaoOrganica(8)
        End If
    End Sub

    Partial Public Class Dados
        Public Property Ministerio As String
        Public Property OrganismoServico As String
        Public Property EntidadeAfetataria As String
        Public Property Ano As String

        Public Property ClassificacaoOrganica As String
        Public Property FatosPatrimoniaisAcrescimo As Boolean
        Public Property FatosPatrimoniaisDiminuicao As Boolean
        Public Property ListaBens As New List(Of Bem)

        Public Property Total_ValoresAquisicao As String
        Public Property Total_Valor As String
        Public Property Total_ValorPatrimonialAtualizado As String
        Public Property Total_AmortizacoesAnosAnteriores As String
        Public Property Total_AmortizacoesValores As String
        Public Property Total_AmortizacoesAcumulados As String
        Public Property Total_ValorPatrimonialLiquido As String

        ''' <summary>
        ''' ListaBens starts as an empty list, so the report's sums give zero rather than failing.
        ''' </summary>
        Public Sub New()
            ListaBens = New List(Of Bem)
        End Sub
    End Class

End Class
