' Declares property-only row types nested inside the report's Dados class, which calling code
' fills and the report reads as data. They hold no logic, share no state and need no call order.
' Text fields are String and default to Nothing, while counts are Integer and default to 0.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class RegistoBiografico
    Inherits Telerik.Reporting.Report

    Partial Public Class Dados
        Partial Public Class TabFaltas
            ''' <summary>
            ''' The Falt properties come in numbered pairs, one plain and one with an F suffix, and
            ''' all are String, so no numeric checks apply.
            ''' </summary>
            Public Property Falt2 As String
            Public Property Falt3 As String
            Public Property Falt4 As String
            Public Property Falt5 As String
            Public Property Falt6 As String
            Public Property Falt7 As String
            Public Property Falt8 As String
            Public Property Falt1F As String
            Public Property Falt2F As String
            Public Property Falt3F As String
            Public Property Falt4F As String
            Public Property Falt5F As String
            Public Property Falt6F As String
            Public Property Falt7F As String
            Public Property Falt8F As String
        End Class

        Public Class TabLicencas
            Public Property Ano As String
            Public Property Inicio As String
            ''' <summary>
            ''' An unset Lic1 to Lic7 reads as 0, which cannot be told apart from a real zero.
            ''' </summary>
            Public Property Lic1 As Integer
            Public Property Lic2 As Integer
            Public Property Lic3 As Integer
            Public Property Lic4 As Integer
            Public Property Lic5 As Integer
            Public Property Lic6 As Integer
            Public Property Lic7 As Integer
            Public Property Licenca1 As String
            Public Property Licenca2 As String

        End Class
        Public Class TabTempoServ
            ''' <summary>
            ''' Ano and Inicio are plain String, so values are neither parsed nor validated here.
            ''' </summary>
            Public Property Ano As String
            Public Property Inicio As String
            ''' <summary>
            ''' Every counter from Antig to ConcDepois is a separate Integer, so no total is derived
            ''' from them in this class.
            ''' </summary>
            Public Property Antig As Integer
            Public Property Aposent As Integer
            Public Property Diut As Integer
            Public Property Fases As Integer
            Public Property Prog As Integer
            Public Property ConcAntes As Integer
            Public Property ConcDepois As Integer

        End Class
    End Class
End Class
