Partial Class C095
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''detail
    '''</summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection

    '''<summary>
    '''ObjectDataSource1
    '''</summary>
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource

    '''<summary>
    '''PageFooterSection1
    '''</summary>
    Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection

    '''<summary>
    '''groupHeaderSection
    '''</summary>
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection

    '''<summary>
    '''groupFooterSection
    '''</summary>
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection

    '''<summary>
    '''pageHeaderSection1
    '''</summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection

    '''<summary>
    '''TextBox6
    '''</summary>
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox46
    '''</summary>
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox

    '''<summary>
    '''Shape1
    '''</summary>
    Friend WithEvents Shape1 As Telerik.Reporting.Shape

    '''<summary>
    '''Shape2
    '''</summary>
    Friend WithEvents Shape2 As Telerik.Reporting.Shape

    '''<summary>
    '''pbLogoCentral
    '''</summary>
    Friend WithEvents pbLogoCentral As Telerik.Reporting.PictureBox

    '''<summary>
    '''txtNomeEscola
    '''</summary>
    Friend WithEvents txtNomeEscola As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox9
    '''</summary>
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox

    '''<summary>
    '''txtEmailEscola
    '''</summary>
    Friend WithEvents txtEmailEscola As Telerik.Reporting.TextBox

    '''<summary>
    '''txtTelfEscola
    '''</summary>
    Friend WithEvents txtTelfEscola As Telerik.Reporting.TextBox

    '''<summary>
    '''txtFaxEscola
    '''</summary>
    Friend WithEvents txtFaxEscola As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox50
    '''</summary>
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox49
    '''</summary>
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox

    '''<summary>
    '''txtMoradaEscola
    '''</summary>
    Friend WithEvents txtMoradaEscola As Telerik.Reporting.TextBox

    '''<summary>
    '''Table1
    '''</summary>
    Friend WithEvents Table1 As Telerik.Reporting.Table

    '''<summary>
    '''TextBox2
    '''</summary>
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox4
    '''</summary>
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox7
    '''</summary>
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox15
    '''</summary>
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox17
    '''</summary>
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox27
    '''</summary>
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox31
    '''</summary>
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox5
    '''</summary>
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox11
    '''</summary>
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox12
    '''</summary>
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox18
    '''</summary>
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox20
    '''</summary>
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox

    '''<summary>
    '''txtTituloColuna
    '''</summary>
    Friend WithEvents txtTituloColuna As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox16
    '''</summary>
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox14
    '''</summary>
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox39
    '''</summary>
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox40
    '''</summary>
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox41
    '''</summary>
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox42
    '''</summary>
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox13
    '''</summary>
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox8
    '''</summary>
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox44
    '''</summary>
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox10
    '''</summary>
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox

    '''<summary>
    '''Panel43
    '''</summary>
    Friend WithEvents Panel43 As Telerik.Reporting.Panel

    '''<summary>
    '''TextBox545
    '''</summary>
    Friend WithEvents TextBox545 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox547
    '''</summary>
    Friend WithEvents TextBox547 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox351
    '''</summary>
    Friend WithEvents TextBox351 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox548
    '''</summary>
    Friend WithEvents TextBox548 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox549
    '''</summary>
    Friend WithEvents TextBox549 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox352
    '''</summary>
    Friend WithEvents TextBox352 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox3
    '''</summary>
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox21
    '''</summary>
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox25
    '''</summary>
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox33
    '''</summary>
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox36
    '''</summary>
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox43
    '''</summary>
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox48
    '''</summary>
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox53
    '''</summary>
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox56
    '''</summary>
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox59
    '''</summary>
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox62
    '''</summary>
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox19
    '''</summary>
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox22
    '''</summary>
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox26
    '''</summary>
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox34
    '''</summary>
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox37
    '''</summary>
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox47
    '''</summary>
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox45
    '''</summary>
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox52
    '''</summary>
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox55
    '''</summary>
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox58
    '''</summary>
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox61
    '''</summary>
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox63
    '''</summary>
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox32
    '''</summary>
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox29
    '''</summary>
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox23
    '''</summary>
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox24
    '''</summary>
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox28
    '''</summary>
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox35
    '''</summary>
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox38
    '''</summary>
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox51
    '''</summary>
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox54
    '''</summary>
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox57
    '''</summary>
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox60
    '''</summary>
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox64
    '''</summary>
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox65
    '''</summary>
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox66
    '''</summary>
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox67
    '''</summary>
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox68
    '''</summary>
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox69
    '''</summary>
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox70
    '''</summary>
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox71
    '''</summary>
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox72
    '''</summary>
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox73
    '''</summary>
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox74
    '''</summary>
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox

    '''<summary>
    '''TextBox75
    '''</summary>
    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox
End Class
