' Two property-only classes nested in the report's Dados container hold row values, each with an
' integer Processo and otherwise strings, including dates kept as raw and formatted text side by
' side.
Partial Public Class FichaBiografica
    Inherits Telerik.Reporting.Report

    Partial Public Class Dados

        Public Class FichaBioHabilitacoes
            Public Property Processo() As Integer
            Public Property Habilitacao() As String
            Public Property TipoEnsino() As String
            Public Property Instituicao() As String
            Public Property NomeInstituicao() As String
            ''' <summary>
            ''' No code links the three institution strings, so filling them consistently is left to
            ''' the caller.
            ''' </summary>
            Public Property InstituicaoOutra() As String
            Public Property Curso() As String
            Public Property NomeCurso() As String
            Public Property CursoOutro() As String
            Public Property Classificacao() As String
            Public Property DataConclusao() As String
            ''' <summary>
            ''' Not derived from DataConclusao; both must be set separately.
            ''' </summary>
            Public Property DataConclusaoFormatada() As String
        End Class

        Public Class FichaBioEstagios
            Public Property Processo() As Integer
            Public Property TipoEstagio() As String
            Public Property Designacao() As String
            Public Property Classificacao() As String
            Public Property DataConclusao() As String
            Public Property DataConclusaoFormatada() As String
            Public Property Entidade() As String
            Public Property DataDR() As String
            ''' <summary>
            ''' Same pattern as the conclusion date: the formatted text is stored independently of
            ''' DataDR.
            ''' </summary>
            Public Property DataDRFormatada() As String
        End Class

    End Class
End Class
