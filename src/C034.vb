Imports MilaLia.Reporting.Base

Partial Public Class C034
    Inherits Telerik.Reporting.Report
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Runs after InitializeComponent, because the designer-declared controls above are only
        ' assigned there; called earlier, it would find them Nothing or have its settings
        ' overwritten by the designer values.
        Utils.SetDadosComuns(Me)
    End Sub

    Public Sub SetToReport(item As Formula)
        ' The report binds to this single object, so its fields read Formula's properties; each
        ' call replaces the previous source, and it must happen before rendering for the values to
        ' appear.
        DataSource = item
    End Sub

    Partial Public Class Formula
        ''' <summary>
        ''' Default title, shown unless the caller assigns another before calling SetToReport.
        ''' </summary>
        Public Property TituloRelatorio As String = "GUIA DE ENTREGA DE DESCONTOS - OPERAÇÕES DE TESOURARIA"
        ''' <summary>
        ''' Report code, kept in step with the class name C034.
        ''' </summary>
        Public Property NomeRelatorio As String = "C034"
        ''' <summary>
        ''' Has no default, so it stays Nothing unless the caller sets it, and the place is then
        ''' printed blank.
        ''' </summary>
        Public Property Localidade As String
        ''' <summary>
        ''' Defaults to True, so a caller that wants no print date must set it to False explicitly.
        ''' </summary>
        Public Property MostraDataImpressao As Boolean = True
    End Class
End Class
