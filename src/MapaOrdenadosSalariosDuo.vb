' Builds a salary report from a Dados object passed to the constructor. The constructor sums each
' monetary column across every row in LstDados, stores those sums in the matching Total properties
' of the same Dados instance, sets up the header image and then binds that instance as the
' report's data source. The totals must be filled in before binding, because the report reads them
' from the bound object rather than computing them itself.
Imports System.Drawing

Partial Public Class MapaOrdenadosSalariosDuo
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Overwrites any Total values already set on the passed object, and reads LstDados, so that
    ''' list must not be Nothing.
    ''' </summary>
    Public Sub New(ByVal data As Dados)
        Me.InitializeComponent()

        ' Each sum covers all rows, and an empty list gives 0. For example, two rows with VencBase
        ' 1000 and 1200.5 give TotalVencBase 2200.5.
        data.TotalVencBase = data.LstDados.Sum(Function(x) CDbl(x.VencBase))
        data.TotalDiutur = data.LstDados.Sum(Function(x) CDbl(x.Diutur))
        data.TotalSuplPremios = data.LstDados.Sum(Function(x) CDbl(x.SuplPremios))
        data.TotalSubAlimentacao = data.LstDados.Sum(Function(x) CDbl(x.SubAlimentacao))
        data.TotalAbonosOutros = data.LstDados.Sum(Function(x) CDbl(x.AbonosOutros))
        data.TotalAbonosTotalIliquido = data.LstDados.Sum(Function(x) CDbl(x.AbonosTotalIliquido))
        data.TotalIrs = data.LstDados.Sum(Function(x) CDbl(x.Irs))
        data.TotalIrsExtra = data.LstDados.Sum(Function(x) CDbl(x.IrsExtra))
        data.TotalCga = data.LstDados.Sum(Function(x) CDbl(x.Cga))
        data.TotalAdse = data.LstDados.Sum(Function(x) CDbl(x.Adse))
        data.TotalSS = data.LstDados.Sum(Function(x) CDbl(x.SS))
        data.TotalDescontosOutros = data.LstDados.Sum(Function(x) CDbl(x.DescontosOutros))
        data.TotalDescontosTotal = data.LstDados.Sum(Function(x) CDbl(x.DescontosTotal))
        data.TotalTotalLiquido = data.LstDados.Sum(Function(x) CDbl(x.TotalLiquido))
        data.TotalDuod = data.LstDados.Sum(Function(x) CDbl(x.Duod))
 
        ' Runs after InitializeComponent so that the report's designed items already exist when
        ' the header image is applied.
        Utils.ConfigureHeaderImage(Me, data.ImgCabecalho)
        ' Binding the Dados instance itself exposes the header strings, the rows and the computed
        ' totals to the report.
        Me.DataSource = data
    End Sub
    Public Class Dados
        Public Property ImgCabecalho As Image
        Public Property NomeEscola As String
        Public Property DataImpresso As String
        Public Property IDRelatorio As String
        Public Property MoradaEscola As String
        Public Property TelefoneEscola As String
        Public Property EmailEscola As String
        Public Property Ano As String
        Public Property LstDados As New List(Of Linha)

        ''' <summary>
        ''' Filled by the report constructor from LstDados, so a caller does not need to set them.
        ''' </summary>
        Public Property TotalVencBase As Double
        Public Property TotalDiutur As Double
        Public Property TotalSuplPremios As Double
        Public Property TotalSubAlimentacao As Double
        Public Property TotalAbonosOutros As Double
        Public Property TotalAbonosTotalIliquido As Double
        Public Property TotalIrs As Double
        Public Property TotalIrsExtra As Double
        Public Property TotalCga As Double
        Public Property TotalAdse As Double
        Public Property TotalSS As Double
        Public Property TotalDescontosOutros As Double
        Public Property TotalDescontosTotal As Double
        Public Property TotalTotalLiquido As Double
        Public Property TotalDuod As Double

        Public Property CentroCustos As String

        Public Sub New()
            Me.LstDados = New List(Of Linha)
        End Sub


        ''' <summary>
        ''' One person's row; its monetary fields are summed into the Total properties of Dados.
        ''' </summary>
        Public Class Linha
 
            Public Property Nome As String
            Public Property VencBase As Double
            Public Property Diutur As Double
            Public Property SuplPremios As Double
            Public Property SubAlimentacao As Double
            Public Property AbonosOutros As Double
            Public Property AbonosTotalIliquido As Double
            Public Property Irs As Double
            Public Property IrsExtra As Double
            Public Property Cga As Double
            Public Property Adse As Double
            Public Property SS As Double
            Public Property DescontosOutros As Double
            Public Property DescontosTotal As Double
            Public Property TotalLiquido As Double
            Public Property Duod As Double
            ''' <summary>
            ''' HorasSemanais and Escalao get no total in the report constructor.
            ''' </summary>
            Public Property HorasSemanais As Double
            Public Property Escalao As String

        End Class
    End Class
End Class
