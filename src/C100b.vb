' Adds two picture box fields, able to raise handled events, to a Telerik report class.
#Region "Imports"

Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core

#End Region

Partial Public Class C100b
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' WithEvents lets methods declared with Handles bind to this box's events.
    ''' </summary>
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
End Class
