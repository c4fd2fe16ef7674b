Partial Public Class RegistoBiografico
    Inherits Telerik.Reporting.Report
    Partial Public Class Dados

        Public Property NUMFIL As Integer
        Public Property DECDEF As String
        Public Property NFILDEF As Int32
        Public Property ABONOS As Double
        Public Property ESCALAO_SF As Double
        Public Property TAXAIRS As Double
        Public Property CAIXA_ME As Double
        Public Property CAIXA_MF As Double
        Public Property NUMASSP As Double
        Public Property ESCALAO As String
        Public Property Vencimento As Double
        Public Property BANCO As String
        Public Property BALCAO As String
        Public Property NIB As String
        Public Property NUMEROADSE As String
        Public Property NUMERO_CGA As String
        Public Property NomeSindicato As String
        Public Property NUM_SINDIC As String
        Public Property NomeSeguro As String
        Public Property DATAINIC As String
        Public Property DATATC As String
        Public Property SITUAC As String
        Public Property DATASAI As String
        Public Property OBS As String

        Public Property IDEscalaoGrupo As Int32
        Public Property Actividade As Int32
        Public Property SegurancaSocial As String
        Public Property IBAN As String
        Public Property SWIFT_BIC As String
        Public Property TipoCCT As String
        Public Property Servico As String
        Public Property Quadro As String
        Public Property NumCam As String
        Public Property Estado As String
        Public Property Ativo As Boolean
        Public Property PertenceEscola As Boolean
        Public Property PertenceZona As Boolean
        Public Property Destacado As Boolean
        Public Property Requisitado As Boolean
        Public Property OndeEscola As String
        Public Property OndeSituacao As String
        Public Property Foto As Byte()
        Public Property DataConcProf As String
        Public Property DR As String
        Public Property DataDR As String
        Public Property ClassifDR As String
        Public Property ProcessoTransferido As String
        Public Property ExoneracaoDR As String
        Public Property Exoneracao As String
        Public Property AposentacaoDR As String
        Public Property AposentacaoData As String
        Public Property LimiteIdade As String
        Public Property Falecimento As String
        Public Property LstEstagios As List(Of EstagiosPessoal)
        Public Property LstHabilitacoes As List(Of FichaBioHabilitacoes)
        Public Property Escaloes As List(Of EscaloesPessoal)

        Public Property DadosReg As List(Of DadosRegisto)
        Public Property TabFalt As List(Of TabFaltas)
        Public Property TabLic As List(Of TabLicencas)
        Public Property TabServico As List(Of TabTempoServ)

        Public Property Tot1 As Integer
        Public Property Tot2 As Integer
        Public Property Tot3 As Integer
        Public Property Tot4 As Integer
        Public Property Tot5 As Integer
        Public Property Tot6 As Integer
        Public Property Tot7 As Integer
        Public Property Observacoes1 As String
        Public Property Observacoes2 As String
        Public Property Licenca1 As String
        Public Property Licenca2 As String
        Public Property Legenda As String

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
