' Defines a Telerik report that takes one Dados object and prepares it before binding. Its
' constructor sums each monetary column of the LstDados rows into the matching Total properties on
' that same object. It then applies the header image and binds the object as the report's data
' source. InitializeComponent creates the layout fields below, so the constructor must call it
' before anything touches the report. The totals are written onto the caller's Dados instance
' before binding, so report items bound to those Total properties show figures that agree with the
' printed rows.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core

Partial Public Class MapaOrdenadosSalarios
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' These layout sections and controls are declared WithEvents so that handlers can attach to
    ''' them through Handles clauses. Each one stays Nothing until InitializeComponent runs.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents Panel4 As Telerik.Reporting.Panel
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresso As Telerik.Reporting.TextBox
    Friend WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Friend WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Friend WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' The whole report payload arrives as one argument. Passing Nothing fails at the first access
    ''' to LstDados, and a Nothing LstDados makes Sum throw, so callers must supply both.
    ''' </summary>
    Public Sub New(ByVal data As Dados)

        InitializeComponent()

        'calcula totais
        With data
            ' Each total is a plain sum over every row. For example, rows with VencBase 1000 and
            ' 1250 give TotalVencBase 2250. An empty LstDados gives zero for every total. The
            ' results overwrite any totals the caller had already set on data.
            .TotalVencBase = .LstDados.Sum(Function(x) x.VencBase)
            .TotalDiutur = .LstDados.Sum(Function(x) x.Diutur)
            .TotalSuplPremios = .LstDados.Sum(Function(x) x.SuplPremios)
            .TotalSubAlimentacao = .LstDados.Sum(Function(x) x.SubAlimentacao)
            .TotalAbonosOutros = .LstDados.Sum(Function(x) x.AbonosOutros)
            ' The gross total is summed from each row's own AbonosTotalIliquido column. It is not
            ' rebuilt from the component totals above, so it always matches the printed rows.
            .TotalAbonosTotalIliquido = .LstDados.Sum(Function(x) x.AbonosTotalIliquido)
            .TotalIrs = .LstDados.Sum(Function(x) x.Irs)
            .TotalIrsExtra = .LstDados.Sum(Function(x) x.IrsExtra)
            .TotalCga = .LstDados.Sum(Function(x) x.Cga)
            .TotalAdse = .LstDados.Sum(Function(x) x.Adse)
            .TotalSS = .LstDados.Sum(Function(x) x.SS)
            .TotalDescontosOutros = .LstDados.Sum(Function(x) x.DescontosOutros)
            .TotalDescontosTotal = .LstDados.Sum(Function(x) x.DescontosTotal)
            ' The net total is the sum of each row's TotalLiquido. It is not derived from the
            ' gross and deduction totals, so it agrees with the detail rows even if a row's
            ' figures do not reconcile.
            .TotalTotalLiquido = .LstDados.Sum(Function(x) x.TotalLiquido)
        End With

        ' Cria datasourse com os dados
        Utils.ConfigureHeaderImage(Me, data.ImgCabecalho)

        ' Binding comes last so the header image and the newly computed totals are already in
        ' place when the report renders from data.
        Me.DataSource = data
    End Sub

End Class
