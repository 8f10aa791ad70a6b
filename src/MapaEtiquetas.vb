' Builds a report of EAN-13 barcode labels laid out in a grid. The constructor binds the Dados
' instance as the data source and applies its margins and width. CriaLinhas then splits the code
' list into rows and passes each row to CriaColunas, which adds one Barcode item per code to
' Panel1. SetDimensoes must run first, because the column width is derived from Panel1.Width.
Imports System.Drawing
Imports System.Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Lib.RN.ObjetosBase


Partial Public Class MapaEtiquetas
    Inherits Telerik.Reporting.Report

    Public Class Dados
        Public Property LstCodigos As List(Of String)
        Public Property AlturaBarra_mm As Double
        Public Property NumColunas As Integer
        Public Property MargemEsq_mm As Double
        Public Property MargemDir_mm As Double
        Public Property MargemSup_mm As Double
        Public Property MargemInf_mm As Double
        Public Sub New()
            LstCodigos = New List(Of String)
        End Sub

    End Class
    Public Sub New(ByVal D As Dados)

        ' This call is required by the designer.
        InitializeComponent()

        DataSource = D
        SetDimensoes(D)
        CriaLinhas(D.LstCodigos, D.AlturaBarra_mm, D.NumColunas)

    End Sub

    Private Sub SetDimensoes(ByVal D As Dados)
        PageSettings.Margins.Left = Unit.Mm(D.MargemEsq_mm)
        PageSettings.Margins.Right = Unit.Mm(D.MargemDir_mm)
        PageSettings.Margins.Top = Unit.Mm(D.MargemSup_mm)
        PageSettings.Margins.Bottom = Unit.Mm(D.MargemInf_mm)

        ' The printable width assumes a 210 mm page width, so margins of 10 and 10 give 190 mm.
        Dim LarguraRelatorio As Double = 210.0 - (D.MargemEsq_mm + D.MargemDir_mm)

        Me.Width = Unit.Mm(LarguraRelatorio)
        Me.Panel1.Width = Unit.Mm(LarguraRelatorio)

    End Sub

    Private Sub CriaColunas(ByVal LstCodigos As List(Of String), ByVal Altura As Double, ByVal MaxColunas As Integer, ByVal NLinha As Integer)
        Dim bcEAN As New Barcodes.EAN13Encoder

        Dim NumColunas As Integer = LstCodigos.Count
        Dim LarguraBarra As Unit = Unit.Mm(0)
        ' Every column gets the same width, so a short final row keeps the grid alignment. If
        ' MaxColunas is not positive, the width stays 0.
        If MaxColunas > 0 Then LarguraBarra = Panel1.Width / CDbl(MaxColunas)

        For NumCol As Integer = 0 To NumColunas - 1
            Dim NumZeros As Integer = 12
            ' Codes shorter than 12 characters are left-padded with zeros, so "123" becomes
            ' "000000000123". Longer codes are kept unchanged.
            Dim CodigoStr As String = LstCodigos.Item(NumCol).PadLeft(NumZeros, "0"c)

            Dim Barc As New Telerik.Reporting.Barcode
            Barc.Angle = 0.0
            Barc.BarAlign = HorizontalAlign.Center
            Barc.Encoder = bcEAN
            ' The x position is the column width times the column index, and y is Altura times the
            ' row index. For example, a 190 mm panel with 3 columns places column 2 of row 1 at
            ' about (126.67 mm, Altura).
            Barc.Location = New PointU(Unit.Mm(LarguraBarra.Value * NumCol), Unit.Mm(Altura * NLinha))
            Barc.Module = Telerik.Reporting.Drawing.Unit.Point(1.0)
            Barc.Name = "Barc" & NumCol
            Barc.Stretch = False
            Barc.Style.TextAlign = HorizontalAlign.Center
            Barc.Style.VerticalAlign = VerticalAlign.Bottom
            Barc.Style.Padding.Bottom = Unit.Mm(2)
            Barc.Style.Padding.Top = Unit.Mm(2)
            Barc.Size = New SizeU(Unit.Mm(LarguraBarra.Value), Unit.Mm(Altura))
            Barc.Value = CodigoStr

            Me.Panel1.Items.Add(Barc)
        Next

    End Sub

    Private Sub CriaLinhas(ByVal LstCodigos As List(Of String), ByVal Altura As Double, ByVal MaxColunas As Integer)
        Dim count As Integer = 0
        Dim NumLinha As Integer = 0

        Dim INdex As Integer = 0

        Dim LstTmp As New List(Of String)

        Dim NumCodigos As Integer = LstCodigos.Count - INdex
        For Each Codigo As String In LstCodigos
            LstTmp.Add(Codigo)
            count += 1
            INdex += 1

            ' NumCodigos is the size of the current row: the codes remaining, capped at
            ' MaxColunas. For 7 codes and 3 columns, the rows hold 3, 3 and 1 codes.
            If NumCodigos > MaxColunas Then
                NumCodigos = MaxColunas
            End If

            If (count >= NumCodigos) Then
                CriaColunas(LstTmp, Altura, MaxColunas, NumLinha)
                count = 0
                NumLinha += 1
                LstTmp.Clear()
                ' After a row is flushed, the remaining count is recalculated from the number of
                ' codes consumed so far.
                NumCodigos = LstCodigos.Count - INdex
            End If
        Next

    End Sub

End Class
