' A Telerik report that declares its text boxes and panels as fields and, in every constructor,
' runs the designer's InitializeComponent before assigning the report's DataSource. The three
' constructors differ only in what they bind: a new empty Dados instance, one caller-supplied
' Dados, or a list of Dados. Because DataSource is assigned after InitializeComponent, the
' constructor's value is the one in force when the report is rendered.
Partial Public Class FichaIdMoveis
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents lets any handler declared with a Handles clause stay attached when one of these
    ''' fields is reassigned. Friend makes the controls reachable from other code in the same
    ''' assembly.
    ''' </summary>
    Friend WithEvents TextBox92 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox97 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox100 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox101 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox103 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox104 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox105 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox106 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox107 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox108 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox109 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox110 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox111 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox112 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox113 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox114 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox115 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox116 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox117 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox118 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox119 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox120 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox121 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox122 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox123 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox124 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox125 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox126 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Panel10 and Panel1 are container items declared alongside the text boxes.
    ''' </summary>
    Friend WithEvents Panel10 As Telerik.Reporting.Panel
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox127 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox128 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox129 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox130 As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents txt_3 As Telerik.Reporting.TextBox
    Friend WithEvents txt_2 As Telerik.Reporting.TextBox
    Friend WithEvents txt_1 As Telerik.Reporting.TextBox
    Friend WithEvents txtMinisterio As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Binds a freshly constructed Dados, so the report has one object to bind even when the caller
    ''' supplies no data.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.DataSource = New FichaIdMoveis.Dados()
    End Sub

    ''' <summary>
    ''' Binds a single Dados object. The argument is passed through unchecked, so a Nothing argument
    ''' becomes the report's DataSource.
    ''' </summary>
    Public Sub New(data As FichaIdMoveis.Dados)
        InitializeComponent()
        ' This assignment comes after InitializeComponent, so it replaces any DataSource set there
        ' rather than being overwritten by it.
        Me.DataSource = data
    End Sub
    ''' <summary>
    ''' Binds a list of Dados, which Telerik enumerates as a collection of records. An empty list
    ''' leaves the report with no records to bind.
    ''' </summary>
    Public Sub New(data As List(Of FichaIdMoveis.Dados))
        InitializeComponent()
        Me.DataSource = data
    End Sub

End Class
