Partial Public Class C060a
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Builds the report from the given rows and fills the year headers from the first row; the
    ''' list must not be Nothing, since Count is read on it with no check.
    ''' </summary>
    Public Sub New(dados As List(Of C060a.Formula))
        InitializeComponent()
        Utils.SetDadosComuns(Me)
        ' The report keeps a reference to this same list, so the TotalPag values written below
        ' still reach the bound rows even though they are set after this assignment.
        Me.DataSource = dados

        ' Max throws on an empty sequence, so an empty list falls back to zero pages instead.
        Dim totalPaginas As Double = If(dados.Count > 0, dados.Max(Function(x) x.NumPag), 0)
        ' Every row receives the same largest NumPag; for example, rows with NumPag 1, 2 and 3 all
        ' end with TotalPag 3.
        dados.ForEach(Sub(x) x.TotalPag = totalPaginas)

        ' First would throw on an empty list, so the year labels stay untouched when there are no
        ' rows.
        If dados.Count > 0 Then
            ' Only the first row's AnoInicial is read, and any other row's value is ignored; a
            ' value of 100 gives labels 101, 102, 103 and 104.
            Dim primeiroAno As Integer = dados.First.AnoInicial
            txtAno1.Value = CStr(primeiroAno + 1)
            txtAno2.Value = CStr(primeiroAno + 2)
            txtAno3.Value = CStr(primeiroAno + 3)
            txtAno4.Value = CStr(primeiroAno + 4)
            ' The second group of four labels repeats the same four years.
            txtObAno1.Value = CStr(primeiroAno + 1)
            txtObAno2.Value = CStr(primeiroAno + 2)
            txtObAno3.Value = CStr(primeiroAno + 3)
            txtObAno4.Value = CStr(primeiroAno + 4)
        End If
    End Sub

    Partial Public Class Formula
        Public Property ClassifDetalhada As String
        Public Property DespPorPagarPeriodoAnt As Double
        Public Property DotacoesCorrigidas As Double
        Public Property Cativos As Double
        Public Property Descativos As Double
        Public Property DotacoesDisp As Double
        Public Property Cabimentos As Double
        Public Property Compromissos As Double
        Public Property Obrigacoes As Double
        Public Property DespPagasBrutas As Double
        Public Property RepEmitidas As Double
        Public Property RepRecebidas As Double
        Public Property DespPagasLiqPanterior As Double
        Public Property DespPagasLiqPcorrente As Double
        Public Property DespPagasLiqPTotal As Double
        Public Property CompTransitar As Double
        Public Property ObrigPorPagar As Double

        ''' <summary>
        ''' Four numbered columns followed by one for the later periods, for each of the two groups.
        ''' </summary>
        Public Property CompAssumidosFutN1 As Double
        Public Property CompAssumidosFutN2 As Double
        Public Property CompAssumidosFutN3 As Double
        Public Property CompAssumidosFutN4 As Double
        Public Property CompAssumodosFutPSeguintes As Double
        Public Property ObrigPFuturosN1 As Double
        Public Property ObrigPfuturosN2 As Double
        Public Property ObrigPfuturosN3 As Double
        Public Property ObrigPfuturosN4 As Double
        Public Property ObrigPfuturosSeguintes As Double

        Public Property Negrito As Boolean

        ''' <summary>
        ''' TotalPag is overwritten by the report constructor, and NumPag is the value it is taken
        ''' from.
        ''' </summary>
        Public Property TotalPag As Double
        Public Property NumPag As Double

        ''' <summary>
        ''' These totals are plain settable values and nothing in this class computes them.
        ''' </summary>
        Public Property SomaDespPorPagarPeriodoAnt As Double
        Public Property SomaDotacoesCorrigidas As Double
        Public Property SomaCativos As Double
        Public Property SomaDescativos As Double
        Public Property SomaDotacoesDisp As Double
        Public Property SomaCabimentos As Double
        Public Property SomaCompromissos As Double
        Public Property SomaObrigacoes As Double
        Public Property SomaDespPagasBrutas As Double
        Public Property SomaRepEmitidas As Double
        Public Property SomaRepRecebidas As Double
        Public Property SomaDespPagasLiqPanterior As Double
        Public Property SomaDespPagasLiqPcorrente As Double
        Public Property SomaDespPagasLiqPTotal As Double
        Public Property SomaCompTransitar As Double
        Public Property SomaObrigPorPagar As Double
        Public Property SomaCompAssumidosFutN1 As Double
        Public Property SomaCompAssumidosFutN2 As Double
        Public Property SomaCompAssumidosFutN3 As Double
        Public Property SomaCompAssumidosFutN4 As Double
        Public Property SomaCompAssumodosFutPSeguintes As Double
        Public Property SomaObrigPFuturosN1 As Double
        Public Property SomaObrigPfuturosN2 As Double
        Public Property SomaObrigPfuturosN3 As Double
    End Class

End Class
