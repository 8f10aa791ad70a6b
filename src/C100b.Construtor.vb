' Builds a Telerik report from a C100b.Formula object. The constructor creates the designed items
' and applies shared settings through Utils.SetDadosComuns. SetToReport must then be called with a
' filled Formula. It binds the Formula as the data source and copies the column headers into text
' boxes. It then uses NumColunas and the flags to hide the legend, the total panels and boxes, the
' surplus column groups, the second table and the signature footer. Table1 holds up to 8 column
' groups, and Table2 is shown only when NumColunas exceeds 8.
Partial Public Class C100b
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula
        Public Property TituloRelatorio As String = "Gráfico"
        Public Property NomeRelatorio As String = "C100b"

        Public Property Ano As String
        Public Property UnidadeMonetaria As String = "Euro"

        ''' <summary>
        ''' Initialised to an empty list, so it is not Nothing unless a caller assigns Nothing.
        ''' </summary>
        Public Property Dados As New List(Of Linhas)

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
        Public Property NomeColuna2 As String = ""
        Public Property NomeColuna3 As String
        Public Property NomeColuna4 As String
        Public Property NomeColuna5 As String
        Public Property NomeColuna6 As String
        Public Property NomeColuna7 As String
        Public Property NomeColuna8 As String
        Public Property NomeColuna9 As String
        Public Property NomeColuna10 As String
        Public Property NomeColuna11 As String
        Public Property NomeColuna12 As String
        Public Property NomeColuna13 As String
        Public Property NomeColuna14 As String
        Public Property NomeColuna15 As String
        Public Property NomeColuna16 As String

        Public Property TotalValor1 As String
        Public Property TotalValor2 As String
        Public Property TotalValor3 As String
        Public Property TotalValor4 As String
        Public Property TotalValor5 As String
        Public Property TotalValor6 As String
        Public Property TotalValor7 As String
        Public Property TotalValor8 As String
        Public Property TotalValor9 As String
        Public Property TotalValor10 As String
        Public Property TotalValor11 As String
        Public Property TotalValor12 As String
        Public Property TotalValor13 As String
        Public Property TotalValor14 As String
        Public Property TotalValor15 As String

        Public Property MostrarLegenda As Boolean
        Public Property MostrarTotais As Boolean
        Public Property Legenda As String
        ''' <summary>
        ''' Drives every visibility rule in SetToReport. When MostrarTotais is True it must be at
        ''' least 1, or the hiding loop indexes the list at -1.
        ''' </summary>
        Public Property NumColunas As Integer
        Public Property Observacoes As String
        Public Property EsconderAssinatura As Boolean

    End Class
    Public Sub New()
        ' Required for telerik Reporting designer support
        Me.InitializeComponent()
        ' Runs after InitializeComponent so the report's items already exist when the shared
        ' settings are applied.
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(item As C100b.Formula)


        ' The whole Formula is the data source, so report expressions can bind to any of its
        ' properties.
        Me.DataSource = item
        Me.txtColuna1.Value = item.NomeColuna1
        Me.txtColuna2.Value = item.NomeColuna2
        Me.txtColuna3.Value = item.NomeColuna3
        Me.txtColuna4.Value = item.NomeColuna4
        Me.txtColuna5.Value = item.NomeColuna5
        Me.txtColuna6.Value = item.NomeColuna6
        Me.txtColuna7.Value = item.NomeColuna7
        Me.txtColuna8.Value = item.NomeColuna8
        Me.txtColuna9.Value = item.NomeColuna9
        Me.txtColuna10.Value = item.NomeColuna10
        Me.txtColuna11.Value = item.NomeColuna11
        Me.txtColuna12.Value = item.NomeColuna12
        Me.txtColuna13.Value = item.NomeColuna13
        Me.txtColuna14.Value = item.NomeColuna14
        Me.txtColuna15.Value = item.NomeColuna15
        Me.txtColuna16.Value = item.NomeColuna16

        Me.PanelLegenda.Visible = item.MostrarLegenda

        Dim objTextBox As New List(Of Telerik.Reporting.TextBox)

        objTextBox.AddRange(New Telerik.Reporting.TextBox() {txtTotalValor1, txtTotalValor2, txtTotalValor3, txtTotalValor4, txtTotalValor5, txtTotalValor6, txtTotalValor7, txtTotalValor8, txtTotalValor9, txtTotalValor10, txtTotalValor11, txtTotalValor12, txtTotalValor13, txtTotalValor14, txtTotalValor15})

        ' With totals off, both total panels are hidden and the per-box hiding is skipped.
        If item.MostrarTotais = False Then

            Me.PnlTotais1.Visible = False
            Me.pnlTotais2.Visible = False
        Else
            ' Hides list indices NumColunas-1 onward, which leaves NumColunas-1 totals visible.
            ' For example, NumColunas = 4 hides indices 3 to 14 (txtTotalValor4 to 15) and keeps
            ' txtTotalValor1 to 3.
            For i As Integer = item.NumColunas - 1 To objTextBox.Count - 1
                objTextBox(i).Visible = False
            Next
        End If

        ' Table2 starts hidden and is shown again only in the NumColunas > 8 branch below.
        Me.PnlTabela2.Visible = False

        Dim FilasOcultar As New List(Of String)

        ' Collects the names of the unused Table1 groups. NumColunas = 5 gives tableGroupCol6, 7
        ' and 8, and the list is empty when NumColunas is 8 or more.
        For i As Integer = item.NumColunas + 1 To 8
            FilasOcultar.Add("tableGroupCol" & i)
        Next

        If item.NumColunas <= 6 Then

            Dim objTabela1WidthAtual = Me.Table1.Width
            ' Width factor shrinks by 0.1 per column. NumColunas = 4 gives (100 - 40) / 100 = 0.6.
            Dim objTabela1Width = CDec(100 - (item.NumColunas * 10)) / 100

            Utils.HideColumnGroupX(Table1, FilasOcultar, objTabela1Width)

            ' Starts at 1 so that group i lines up with txtTotalValor i. Each visible total takes
            ' the width of body column i, keeping totals under their columns after the resize.
            For i As Integer = 1 To Table1.ColumnGroups.Count - 1
                Dim objColGroups = Table1.ColumnGroups(i)

                Dim objTotal = Me.Items.Find("txtTotalValor" & i, True)
                If objTotal IsNot Nothing Then

                    Dim objTotal0 As Telerik.Reporting.TextBox = TryCast(objTotal(0), Telerik.Reporting.TextBox)
                    If objTotal0 IsNot Nothing Then
                        If objTotal0.Visible Then objTotal0.Width = Table1.Body.Columns(i).Width
                    End If

                End If


            Next

        Else
            ' For 7 or 8 columns the surplus groups are hidden one by one with no width factor. At
            ' 8 the loop does not run.
            For i As Integer = item.NumColunas + 1 To 8
                Utils.HideColumnGroup(Table1, "tableGroupCol" & i, 0)
            Next

        End If

        ' The loop starts at NumColunas + 2. NumColunas = 10 hides Table2 groups tableGroupCol12
        ' to 17.
        If item.NumColunas > 8 Then
            Me.PnlTabela2.Visible = True

            For i As Integer = item.NumColunas + 2 To 17
                Utils.HideColumnGroup(Table2, "tableGroupCol" & i)
            Next

        End If

        ' The signature footer is shown unless EsconderAssinatura is True.
        Me.groupFooterSection.Visible = Not item.EsconderAssinatura

    End Sub
End Class
