' Holds the data for a report of expenditure budget control: header and signature fields, a list
' of Dados rows, and totals computed from those rows. Each Total_ property re-reads Dados_ on
' every access and sums only the rows whose Economica.NullOrEmpty returns true, so rows with an
' economic code are left out of the totals. Derived row values such as paid total and differences
' come from Dados, and the total execution rate reuses two of the totals.
Imports InovarMais.Core.Extensions

Namespace POCE04

    Public Class Formula

        ''' <summary>
        ''' Sets the defaults. The year is the current calendar year as text, and Dados_ starts as
        ''' an empty list, so every total is 0 until rows are added.
        ''' </summary>
        Public Sub New()
            TituloRelatorio = "7- Controlo orçamental - Despesa"
            NomeRelatorio = "POCE04"
            Ano = Date.Now.Year.ToString
            MostraDataImpressao = True
            UnidadeMonetaria = "Euro"
            ' The totals loop over Dados_ directly, so setting it to Nothing later makes them
            ' throw NullReferenceException.
            Dados_ = New List(Of Dados)
        End Sub

        Public Property TituloRelatorio As String

        Public Property NomeRelatorio As String
        Public Property FonteFinanciamento As String
        Public Property ActividadeEconomica As String

        ''' <summary>
        ''' Ano is kept as a string, not a number, so callers that need arithmetic must parse it.
        ''' </summary>
        Public Property Ano As String

        Public Property MostraDataImpressao As Boolean

        Public Property Responsavel As String
        Public Property OresponsavelEmDia As String
        Public Property OresponsavelEmMes As String
        Public Property OresponsavelEmAno As String

        Public Property ConselheiroAdministracao As String

#Region ""
        Public Property ConselheiroAdministracaoEmDia As String
        Public Property ConselheiroAdministracaoEmMes As String

        Public Property ConselheiroAdministracaoEmAno As String

#End Region


#Region "Totais"

        ''' <summary>
        ''' Example: rows (Economica "", 100) and (Economica "02", 40) give 100, if NullOrEmpty is
        ''' true for "" and false for "02". Rows whose NullOrEmpty is false never count, whatever
        ''' their amounts.
        ''' </summary>
        Public ReadOnly Property Total_DotacoesCorrigidas As Double
            Get
                Dim TotalDotacoesCorrigidas As Double = 0
                For Each item In Dados_
                    If item.Economica.NullOrEmpty Then
                        TotalDotacoesCorrigidas += item.Dotacoes_corrigidas
                    End If
                Next
                Return TotalDotacoesCorrigidas
            End Get
        End Property


        Public ReadOnly Property Total_Cativos_Congelamentos As Double
            Get
                Dim Total As Double = 0
                For Each item In Dados_
                    If item.Economica.NullOrEmpty Then
                        Total += item.Cativos_Congelamentos
                    End If
                Next
                Return Total
            End Get
        End Property


        ''' <summary>
        ''' Same filter and summing pattern as Total_DotacoesCorrigidas, applied to committed
        ''' amounts.
        ''' </summary>
        Public ReadOnly Property Total_Compromissos_Assumidos As Double
            Get
                Dim Total As Double = 0
                For Each item In Dados_
                    If item.Economica.NullOrEmpty Then
                        Total += item.Compromissos_Assumidos
                    End If
                Next
                Return Total
            End Get
        End Property

        Public ReadOnly Property Total_DespesaPaga_Ano As Double
            Get
                Dim Total As Double = 0
                For Each item In Dados_
                    If item.Economica.NullOrEmpty Then
                        Total += item.DespesaPagaDoAno
                    End If
                Next
                Return Total
            End Get
        End Property

        Public ReadOnly Property Total_DespesaPaga_DeAnosAnteriores As Double
            Get
                Dim Total As Double = 0
                For Each item In Dados_
                    If item.Economica.NullOrEmpty Then
                        Total += item.DespesaPagaDeAnosAnteriores
                    End If
                Next
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Sums each row's derived DespesaPagaTotal. Over the same rows this equals
        ''' Total_DespesaPaga_Ano plus Total_DespesaPaga_DeAnosAnteriores, up to floating-point
        ''' rounding.
        ''' </summary>
        Public ReadOnly Property Total_DespesaPaga_Total As Double
            Get
                Dim Total As Double = 0
                For Each item In Dados_
                    If item.Economica.NullOrEmpty Then
                        Total += item.DespesaPagaTotal
                    End If
                Next
                Return Total
            End Get
        End Property


        ''' <summary>
        ''' The row differences are linear, so this total matches Total_DotacoesCorrigidas minus
        ''' Total_Cativos_Congelamentos minus Total_Compromissos_Assumidos, up to rounding.
        ''' </summary>
        Public ReadOnly Property Total_Diferencas_DotacaoNaoComprometida As Double
            Get
                Dim Total As Double = 0
                For Each item In Dados_
                    If item.Economica.NullOrEmpty Then
                        Total += item.DiferencasDotacaoNaoComprometida
                    End If
                Next
                Return Total
            End Get
        End Property

        Public ReadOnly Property Total_Diferencas_Saldo As Double
            Get
                Dim Total As Double = 0
                For Each item In Dados_
                    If item.Economica.NullOrEmpty Then
                        Total += item.DiferencasSaldo
                    End If
                Next
                Return Total
            End Get
        End Property
        Public ReadOnly Property Total_Diferencas_CompromissosPorPagar As Double
            Get
                Dim Total As Double = 0
                For Each item In Dados_
                    If item.Economica.NullOrEmpty Then
                        Total += item.DiferencasCompromissos
                    End If
                Next
                Return Total
            End Get
        End Property

        ''' <summary>
        ''' Divides the summed payments of the summary lines by their summed allocations. A zero
        ''' total allocation yields 0.
        ''' </summary>
        Public ReadOnly Property Total_GrauExecucaoOrcamentalDespesa As Double
            Get
                Dim Total As Double = 0
                Dim TotalDotacoes As Double = Total_DotacoesCorrigidas
                If TotalDotacoes <> 0 Then
                    ' The result is a percentage. Example: total paid 75 and total allocations 300
                    ' give 75 / 300 * 100 = 25.
                    Total = Total_DespesaPaga_Total / TotalDotacoes * 100
                End If
                Return Total
            End Get
        End Property

#End Region

        Public Property UnidadeMonetaria As String


        ''' <summary>
        ''' Totals are not cached, so rows added to or removed from this list show up on the next
        ''' read of any Total_ property.
        ''' </summary>
        Public Property Dados_ As List(Of Dados)


        ''' <summary>
        ''' One report line. Amounts are Double, and the derived properties are recomputed on each
        ''' read from the five stored amounts.
        ''' </summary>
        Public Class Dados

            Public Property Descricao As String
            Public Property Economica As String
            Public Property POC_Educacao As String
            Public Property Dotacoes_corrigidas As Double
            Public Property Cativos_Congelamentos As Double
            Public Property Compromissos_Assumidos As Double
            Public Property DespesaPagaDoAno As Double
            Public Property DespesaPagaDeAnosAnteriores As Double

            Public ReadOnly Property DespesaPagaTotal As Double
                Get
                    ' Example: 60 paid this year plus 15 from earlier years gives 75.
                    Return DespesaPagaDoAno + DespesaPagaDeAnosAnteriores
                End Get
            End Property

            Public ReadOnly Property DiferencasDotacaoNaoComprometida As Double
                Get
                    ' Example: allocation 300, cativos 20 and commitments 200 leave 80
                    ' uncommitted. The result goes negative when commitments exceed what is
                    ' available.
                    Return Dotacoes_corrigidas - Cativos_Congelamentos - Compromissos_Assumidos
                End Get
            End Property

            Public ReadOnly Property DiferencasSaldo As Double
                Get
                    ' Example: allocation 300, cativos 20 and paid 75 give a balance of 205.
                    Return Dotacoes_corrigidas - Cativos_Congelamentos - DespesaPagaTotal
                End Get
            End Property

            Public ReadOnly Property DiferencasCompromissos As Double
                Get
                    ' Example: commitments 200 minus paid 75 leave 125 still to pay.
                    Return Compromissos_Assumidos - DespesaPagaTotal
                End Get
            End Property

            Public ReadOnly Property GrauExecucaoOrcamentalDespesa As Double
                Get
                    Dim result As Double = 0
                    ' The exact comparison with zero avoids dividing by zero, so a zero allocation
                    ' returns 0 rather than infinity or NaN. Any nonzero allocation, however tiny,
                    ' is divided normally.
                    If Dotacoes_corrigidas = 0 Then
                        Return result
                    Else
                        result = DespesaPagaTotal / Dotacoes_corrigidas * 100
                        Return result
                    End If
                End Get
            End Property
        End Class


    End Class
End Namespace
