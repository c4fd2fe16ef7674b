' Builds the Telerik report from a Dados instance by running the designer setup, applying its
' header image, binding it as the data source and fixing the footer height.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace DeclaracaoTempoServicoNovoModelo
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox

    Public Sub New(ByVal item As Dados)
        ' Esta chamada é requerida pelo Windows form designer.
        InitializeComponent()

        ' Adicione qualquer inicialização depois da chamada InitializeComponent().
        Utils.ConfigureHeaderImage(Me, item.ImgCabecalho)
        Me.DataSource = item

        ' InitializeComponent must run first so that pageFooterSection1 already exists when its
        ' height is set.
        pageFooterSection1.Height = New Unit(1.5, UnitType.Cm)
    End Sub
End Class
End Namespace
