' Sets a Telerik report's month column headers based on the print month, shows the matching footer
' group, and binds the report to a Formula item. The constructor builds the components and passes
' the report to Utils.SetDadosComuns.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace POCE37
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(item As Formula)
        ' January uses table 2, which runs three months from the current one; December's table 3
        ' has only the previous and current months; November's table 4 adds the next month.
        If item.NumeroMesImpressao = 1 Then
            txt_Ano_Tabela2.Value = item.Ano
            txt_Mes1_Tabela2.Value = item.NomeMesAtual
            txt_Mes2_Tabela2.Value = item.NomeMesSeguinte
            txt_Mes3_Tabela2.Value = item.NomeMesDepoisDoSeguinte
            groupFooterJaneiro.Visible = True
        ElseIf item.NumeroMesImpressao = 12 Then
            txt_Ano_Tabela3.Value = item.Ano
            txt_Mes1_Tabela3.Value = item.NomeMesAnterior
            txt_Mes2_Tabela3.Value = item.NomeMesAtual
            groupFooterDezembro.Visible = True
        ElseIf item.NumeroMesImpressao = 11 Then
            txt_Ano_Tabela4.Value = item.Ano
            txt_Mes1_Tabela4.Value = item.NomeMesAnterior
            txt_Mes2_Tabela4.Value = item.NomeMesAtual
            txt_Mes3_Tabela4.Value = item.NomeMesSeguinte
            groupFooterNovembro.Visible = True
        Else
            ' Any other month, such as 5, comes here: table 1 gets a fixed label instead of the
            ' year and covers the previous month through two months ahead.
            txt_Ano_Tabela1.Value = "Descrição"
            txt_Mes1_Tabela1.Value = item.NomeMesAnterior
            txt_Mes2_Tabela1.Value = item.NomeMesAtual
            txt_Mes3_Tabela1.Value = item.NomeMesSeguinte
            txt_Mes4_Tabela1.Value = item.NomeMesDepoisDoSeguinte
            groupFooterSection3.Visible = True
        End If

        ' The item itself becomes the report's data source.
        Me.DataSource = item

    End Sub
End Class
End Namespace
