Partial Public Class RegistoBiografico
    Inherits Telerik.Reporting.Report
    Partial Public Class Dados

        Public Class DadosRegisto

            Public Property Ano As String
            Public Property Escola As String
            Public Property Alinea As String
            Public Property Forma As String
            Public Property Nivel As String
            Public Property ValorVencimento As Double
            Public Property DataMudancaNivel As String
            Public Property Sigla As String
            Public Property HorasSemanais As Integer
            Public Property CodigoGrupo As String
            Public Property Inicio As String
            Public Property Termo As String

        End Class

        Public Class EstagiosPessoal

            Public Property PK_PessoaEstagio As Integer
            Public Property TipoEstagio As String
            Public Property Designacao As String
            Public Property Classificacao As String
            Public Property DataConclusao As String
            Public Property DataDR As String
            Public Property Entidade As String

        End Class

        Public Class FichaBioHabilitacoes
            Public Property Habilitacao As String
            Public Property NomeInstituicao As String
            Public Property NomeCurso As String
            Public Property Classificacao As String
            Public Property DataConclusao As String
        End Class

        Public Class EscaloesPessoal
            Public Property PK_PessoalEscalao As Int32
            Public Property Escalao As String
        End Class

        Partial Public Class TabFaltas
            Public Property Ano As String
            Public Property Inicio As String
            Public Property Falt1 As String
        End Class

    End Class

End Class
