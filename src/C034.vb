' A Telerik report bound to a single Formula object, which holds the header texts, twelve column
' headings and a list of rows; the footer's totals are derived from those rows. The constructor
' builds the designed layout and then passes the report to Utils.SetDadosComuns, and SetToReport
' supplies the data.
Imports MilaLia.Reporting.Base

Partial Public Class C034
    Inherits Telerik.Reporting.Report
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Runs after InitializeComponent, so the designed report items already exist when the
        ' report is handed over.
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(item As Formula)
        ' The whole Formula is the data source, so report expressions read its properties,
        ' including Totais, rather than iterating rows directly.
        DataSource = item
    End Sub

    Partial Public Class Formula
        Public Property TituloRelatorio As String = "GUIA DE ENTREGA DE DESCONTOS - OPERAÇÕES DE TESOURARIA"
        Public Property NomeRelatorio As String = "C034"
        Public Property Localidade As String
        Public Property MostraDataImpressao As Boolean = True
        Public Property GerenciaDe As String
        ' The column headings, shown above the rows' values of the same name.
        Public Property Coluna1 As String
        Public Property Coluna2 As String
        Public Property Coluna3 As String
        Public Property Coluna4 As String
        Public Property Coluna5 As String
        Public Property Coluna6 As String
        Public Property Coluna7 As String
        Public Property Coluna8 As String
        Public Property Coluna9 As String
        Public Property Coluna10 As String
        Public Property Coluna11 As String
        Public Property Coluna12 As String
        ''' <summary>
        ''' Starts as an empty list rather than Nothing, so Totais works before any rows are added.
        ''' </summary>
        Public Property LstDados As New List(Of Linhas)

        ' The footer's totals: the report reads this Formula, not the rows, so the rows are summed here.
        Public ReadOnly Property Totais As Linhas
            Get
                ' A new Linhas is built on every read. An empty list sums to 0 for each field, and
                ' Guia stays Nothing. Total is the sum of the rows' own Total values, not of the
                ' twelve columns. For example, rows with Coluna1 of 3.5 and 1.5 give 5.
                Return New Linhas With {.Coluna1 = LstDados.Sum(Function(x) x.Coluna1), .Coluna2 = LstDados.Sum(Function(x) x.Coluna2),
                    .Coluna3 = LstDados.Sum(Function(x) x.Coluna3), .Coluna4 = LstDados.Sum(Function(x) x.Coluna4),
                    .Coluna5 = LstDados.Sum(Function(x) x.Coluna5), .Coluna6 = LstDados.Sum(Function(x) x.Coluna6),
                    .Coluna7 = LstDados.Sum(Function(x) x.Coluna7), .Coluna8 = LstDados.Sum(Function(x) x.Coluna8),
                    .Coluna9 = LstDados.Sum(Function(x) x.Coluna9), .Coluna10 = LstDados.Sum(Function(x) x.Coluna10),
                    .Coluna11 = LstDados.Sum(Function(x) x.Coluna11), .Coluna12 = LstDados.Sum(Function(x) x.Coluna12),
                    .Total = LstDados.Sum(Function(x) x.Total)}
            End Get
        End Property

        ''' <summary>
        ''' One row of the table: Guia is its text label, and the Double fields line up with the
        ''' Formula's column headings of the same name.
        ''' </summary>
        Public Class Linhas
            Public Property Guia As String
            Public Property Coluna1 As Double
            Public Property Coluna2 As Double
            Public Property Coluna3 As Double
            Public Property Coluna4 As Double
            Public Property Coluna5 As Double
            Public Property Coluna6 As Double
            Public Property Coluna7 As Double
            Public Property Coluna8 As Double
            Public Property Coluna9 As Double
            Public Property Coluna10 As Double
            Public Property Coluna11 As Double
            Public Property Coluna12 As Double
            Public Property Total As Double
        End Class
    End Class
End Class
