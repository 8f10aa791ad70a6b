' Fills and configures a Telerik report from a single Formula object. The constructor builds the
' designer's controls first and then passes the report to Utils.SetDadosComuns. SetToReport must
' be called before rendering: it makes the Formula the report's data source, copies eight column
' headers into text boxes, and shows or hides the legend, totals, second table, second chart and
' signature footer from the Formula's flags. Formula holds the report's values and two lists of
' Linhas rows.
Partial Public Class C100a
    Sub New()

        ' This call is required by the report designer.
        InitializeComponent()
        ' Runs after InitializeComponent, so the designer's controls already exist when the report
        ' is passed in.
        Utils.SetDadosComuns(Me)
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Public Sub SetToReport(item As Formula)
        ' Bindings in the report resolve against this Formula, so its property names must match
        ' the designer's expressions.
        Me.DataSource = item

        Me.txtColuna1.Value = item.NomeColuna1
        Me.txtColuna2.Value = item.NomeColuna2
        Me.txtColuna3.Value = item.NomeColuna3
        Me.txtColuna4.Value = item.NomeColuna4

        ' The second table's headers use text boxes 5 to 8, following the first table's four.
        Me.txtColuna5.Value = item.NomeColuna1_Tabela2
        Me.txtColuna6.Value = item.NomeColuna2_Tabela2
        Me.txtColuna7.Value = item.NomeColuna3_Tabela2
        Me.txtColuna8.Value = item.NomeColuna4_Tabela2

        Me.PanelLegenda.Visible = item.MostrarLegenda

        ' When MostrarTotais is True, the six total boxes keep their designer visibility, because
        ' this branch only ever hides them.
        If item.MostrarTotais = False Then
            Me.txtTotalValor1.Visible = False
            Me.txtTotalValor2.Visible = False
            Me.txtTotalValor3.Visible = False

            Me.txtTotalValor4.Visible = False
            Me.txtTotalValor5.Visible = False
            Me.txtTotalValor6.Visible = False
        End If

        Me.PnlTabela2.Visible = item.MostrarTabela2

        ' With no second chart, PictureBox1 keeps its width and gets a height of 10.87 cm, and
        ' PictureBox2 is hidden.
        If item.Grafico2 Is Nothing Then
            Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Me.PictureBox1.Width, Telerik.Reporting.Drawing.Unit.Cm(10.87))
            Me.PictureBox2.Visible = False
        End If

        Me.groupFooterSection.Visible = Not item.EsconderAssinatura
    End Sub

    Public Class Formula

        Public Property TituloRelatorio As String = "Gráfico"
        Public Property NomeRelatorio As String = "C100a"
        Public Property Ano As String
        Public Property UnidadeMonetaria As String = "Euro"

        ''' <summary>
        ''' Both row lists start empty rather than Nothing.
        ''' </summary>
        Property Dados As New List(Of Linhas)

        Property Dados2 As New List(Of Linhas)

        Public Property Responsavel As String
        Public Property Localidade As String
        Public Property MostraDataImpressao As Boolean = True
        Public Property OresponsavelEmDia As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String

        Public Property ConselheiroAdministracao As String
        Public Property ConselheiroAdministracaoEmDia As String
        Public Property ConselheiroAdministracaoEmMes As String
        Public Property ConselheiroAdministracaoEmAno As String

        Public Property Grafico1 As Byte()
        Public Property Grafico2 As Byte()

        Public Property NomeColuna1 As String = ""
        Public Property NomeColuna2 As String = "Valor"
        Public Property NomeColuna3 As String
        Public Property NomeColuna4 As String

        Public Property NomeColuna1_Tabela2 As String
        Public Property NomeColuna2_Tabela2 As String
        Public Property NomeColuna3_Tabela2 As String
        Public Property NomeColuna4_Tabela2 As String

        Public Property TotalValor1 As String
        Public Property TotalValor2 As String
        Public Property TotalValor3 As String
        Public Property TotalValor4 As String
        Public Property TotalValor5 As String
        Public Property TotalValor6 As String

        Public Property MostrarLegenda As Boolean
        Public Property MostrarTotais As Boolean
        Public Property Legenda As String

        Public Property MostrarTabela2 As Boolean
        Public Property Observacoes As String

        Public Property EsconderAssinatura As Boolean

        Public Class Linhas

            Public Property Descricao As String
            Public Property Valor1 As String
            Public Property Valor2 As String
            Public Property Valor3 As String

        End Class

    End Class


End Class
