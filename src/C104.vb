' Holds the data for a Telerik report and binds it to the report layout. Formula carries the
' header fields and a list of Linhas rows; each row keeps up to ten numbers, found by column name
' through the NomesColunas list that the row receives when it is built. Column totals are sums
' rounded to two decimals, with halves rounded away from zero. SetToReport makes the Formula the
' data source, writes each column name into the header of the matching "groupFF" column group of
' Table1, and hides the groups that have no name. NomesColunas must be set before rows are built
' or totals are computed.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing


Partial Public Class C104

    Public Class Formula
        Public Property Ano As String
        Public Property Mes As String
        Public Property TituloRelatorio As String = "Conta correntes receita resumo"
        Public Property NomeRelatorio As String = "C104"
        Public Property Localidade As String
        Public Property MostraDataImpressao As Boolean = True
        Public Property Dados As List(Of Linhas) = New List(Of Linhas)
        Public Property Responsavel As String
        Public Property ConselheiroAdministracao As String
        Public Property OresponsavelEmDia As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String
        Public Property ConselheiroAdministracaoEmDia As String
        Public Property ConselheiroAdministracaoEmMes As String
        Public Property ConselheiroAdministracaoEmAno As String
        Public Property NomesColunas As List(Of String)
        ''' <summary>
        ''' Sums the named column over every row in Dados. A name that is not in the list reads as 0
        ''' in each row, so its total is 0. Example: 1.5 + 2.125 = 3.625, which rounds to 3.63.
        ''' </summary>
        Public Function GetTotalColuna(nomeColuna As String) As Double
            Return Math.Round(Dados.Sum(Function(x) x.GetValor(nomeColuna)), 2, MidpointRounding.AwayFromZero)
        End Function
        Public Function GetTotalColuna(lstLinhas As List(Of Linhas), nomeColuna As String) As Double
            Return Math.Round(lstLinhas.Sum(Function(x) x.GetValor(nomeColuna)), 2, MidpointRounding.AwayFromZero)
        End Function
        ''' <summary>
        ''' Writes the grand total of each listed column into li. Each column is summed just before
        ''' it is written, so if li is itself in Dados, its old value for that column is part of the
        ''' sum.
        ''' </summary>
        Public Sub AtualizaTotaisColunas(ByRef li As Linhas)
            For Each nomeColuna As String In NomesColunas
                li.SetValor(nomeColuna, GetTotalColuna(nomeColuna))
            Next
        End Sub
        ''' <summary>
        ''' Same as above, but sums only the given rows, for example to build a subtotal row for one
        ''' group.
        ''' </summary>
        Public Sub AtualizaTotaisColunas(lstLinhas As List(Of Linhas), ByRef li As Linhas)
            For Each nomeColuna As String In NomesColunas
                li.SetValor(nomeColuna, GetTotalColuna(lstLinhas, nomeColuna))
            Next
        End Sub
        Public Class Linhas
            ''' <summary>
            ''' Ten fixed slots. A column at position 10 or later in the list can't be stored, and
            ''' it reads as 0.
            ''' </summary>
            Private Property Valores As Double() = New Double(9) {}
            Public Property Classificacao As String
            Public Property Descricao As String

            Private Property colunas As List(Of String)
            ''' <summary>
            ''' Keeps the list it is given, not a copy. A name's position in that list is its slot
            ''' number, so later changes to the list move names to other slots.
            ''' </summary>
            Public Sub New(nomesColunas As List(Of String))
                Me.colunas = nomesColunas

            End Sub
            ''' <summary>
            ''' Valor1 to Valor10 give the slots by position, so report expressions don't need the
            ''' column names.
            ''' </summary>
            Public ReadOnly Property Valor1 As Double
                Get
                    Return GetValor(0)
                End Get
            End Property
            Public ReadOnly Property Valor2 As Double
                Get
                    Return GetValor(1)
                End Get
            End Property
            Public ReadOnly Property Valor3 As Double
                Get
                    Return GetValor(2)
                End Get
            End Property
            Public ReadOnly Property Valor4 As Double
                Get
                    Return GetValor(3)
                End Get
            End Property
            Public ReadOnly Property Valor5 As Double
                Get
                    Return GetValor(4)
                End Get
            End Property
            Public ReadOnly Property Valor6 As Double
                Get
                    Return GetValor(5)
                End Get
            End Property
            Public ReadOnly Property Valor7 As Double
                Get
                    Return GetValor(6)
                End Get
            End Property
            Public ReadOnly Property Valor8 As Double
                Get
                    Return GetValor(7)
                End Get
            End Property
            Public ReadOnly Property Valor9 As Double
                Get
                    Return GetValor(8)
                End Get
            End Property
            Public ReadOnly Property Valor10 As Double
                Get
                    Return GetValor(9)
                End Get
            End Property
            ''' <summary>
            ''' Adds all ten slots. Slots with no name stay 0, so they don't change the sum.
            ''' </summary>
            Public ReadOnly Property TotalMes As Double
                Get
                    Return Math.Round(Valores.Sum(), 2, MidpointRounding.AwayFromZero)
                End Get
            End Property
            Private Function GetValor(pos As Integer) As Double
                ' IndexOf returns -1 for an unknown name, so this check also turns an unknown name
                ' into a read of 0.
                If pos < 0 OrElse pos > (Valores.Length - 1) Then
                    Return 0
                End If
                Return Valores(pos)
            End Function
            Private Sub SetValor(pos As Integer, valor As Double)
                ' Writes that are out of range, including unknown names, are dropped without an
                ' error.
                If pos < 0 OrElse pos > (Valores.Length - 1) Then
                    Return
                End If
                Valores(pos) = valor

            End Sub
            Public Sub SetValor(nomeColuna As String, valor As Double)
                ' IndexOf finds the first match, so a repeated name always uses the slot of its
                ' first entry.
                Dim pos As Integer = colunas.IndexOf(nomeColuna)
                SetValor(pos, valor)
            End Sub
            Public Function GetValor(nomeColuna As String) As Double
                Dim pos As Integer = colunas.IndexOf(nomeColuna)
                Return GetValor(pos)
            End Function
            ''' <summary>
            ''' True when at least one slot is not zero.
            ''' </summary>
            Public Function TemValores() As Boolean
                Return Valores.Any(Function(x) x <> 0)
            End Function
        End Class
    End Class

    Public Sub New()
        InitializeComponent()

        Utils.SetDadosComuns(Me)

    End Sub
    Public Sub SetToReport(item As Formula)
        DataSource = item

        ' i goes up only after a header is written. If a group has no TextBox, the next names look
        ' up that same group again.
        Dim i = 1

        For Each nomeColuna In item.NomesColunas

            Dim cg = Table1.ColumnGroups.FirstOrDefault(Function(x) x.Name = "groupFF" & i)

            ' The first missing group number ends the loop, and the names after it are not used.
            If cg Is Nothing Then
                Exit For
            End If

            Dim tx As TextBox = TryCast(cg.ReportItem, TextBox)

            If tx Is Nothing Then
                Continue For
            End If

            tx.Value = nomeColuna
            i += 1
        Next

        ' Hides every group numbered after the last name. Example: 7 names hide groupFF8 to
        ' groupFF10. With 10 or more names, nothing is hidden.
        For count As Integer = item.NomesColunas.Count + 1 To 10

            Utils.HideColumnGroup(Table1, "groupFF" & count, 1)
        Next


    End Sub

End Class
