' Report laid out by InitializeComponent, given its header image through
' Utils.ConfigureHeaderImage and bound to a Dados object holding school details, a period, a title
' and Linha rows, each with a name, Falta text and day and Tempos counts.
Partial Public Class FaltasContasFerias
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Data must not be Nothing, because its ImgCabecalho is read before the binding and would
    ''' throw a NullReferenceException.
    ''' </summary>
    Public Sub New(ByVal Data As Dados)
        Me.InitializeComponent()

        Utils.ConfigureHeaderImage(Me, Data.ImgCabecalho)

        Me.DataSource = Data
    End Sub
    Public Class Dados
        Public Property ImgCabecalho As System.Drawing.Image
        Public Property NomeEscola As String
        Public Property DataImpresso As String
        Public Property IDRelatorio As String
        Public Property MoradaEscola As String
        Public Property TelefoneEscola As String
        Public Property EmailEscola As String

        Public Property Periodo As String
        Public Property Titulo As String

        Public Property LstDados As List(Of Linha)

        Public Class Linha
            Public Property Nome As String
            Public Property Falta As String
            Public Property Dias As Integer
            Public Property Tempos As Integer
        End Class


    End Class
End Class
