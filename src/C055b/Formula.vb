' Extends the inherited C055 Formula with three settable properties and adds no behaviour.
Imports System.Drawing

Namespace C055b
  Public Class Formula
    Inherits Relatorios.Contabilidade.C055.Formula

#Region "Propriedades"
    Public Property NumCompromisso As String
    Public Property CativosDescativos As Double
    ''' <summary>
    ''' Each new instance starts True, so only an explicit False turns it off.
    ''' </summary>
    Public Property MostraDataImpressao As Boolean = True
#End Region
  End Class
End Namespace
