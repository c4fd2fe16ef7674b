' Builds the birthday list from a few made-up rows, renders it and prints the text.
Module Program

    Sub Main()
        ' The logo is drawn in memory, a navy ellipse on white, so the example needs no image
        ' file.
        Dim logo As New Bitmap(40, 30)
        Using g = Graphics.FromImage(logo)
            g.Clear(Color.White)
            g.FillEllipse(Brushes.Navy, 5, 5, 30, 20)
        End Using

        ' The rows' public properties are what Fields.X expressions read, by reflection and
        ' without regard to case.
        Dim data As New Relatorios.Pessoalrh.ListaAniversarios.Dados With {
            .ImgCabecalho = logo, .NomeEscola = "Escola Básica do Monte", .Titulo = "ANIVERSÁRIOS DE MARÇO",
            .DataImpresso = "15-03-2026", .IDRelatorio = "LA-01", .MoradaEscola = "Rua da Escola, 1",
            .TelefoneEscola = "210 000 000", .EmailEscola = "secretaria@escola.example",
            .LstDados = New List(Of Relatorios.Pessoalrh.ListaAniversarios.Dados.Linha) From {
                New Relatorios.Pessoalrh.ListaAniversarios.Dados.Linha With {.Processo = 104, .Nome = "Ana Sousa", .DataNas = "02-03-1981", .Idade = 45},
                New Relatorios.Pessoalrh.ListaAniversarios.Dados.Linha With {.Processo = 231, .Nome = "Rui Costa", .DataNas = "17-03-1990", .Idade = 36}}}

        Dim report As New Relatorios.Pessoalrh.ListaAniversarios(data)
        ' The "TXT" format and the Nothing device info are passed on, but this processor ignores
        ' both and always renders plain text.
        Dim result = New Telerik.Reporting.Processing.ReportProcessor().RenderReport("TXT", New Telerik.Reporting.InstanceReportSource With {.ReportDocument = report}, Nothing)
        ' DocumentBytes hold the text as UTF-8, so the same encoding turns them back into the
        ' rendered lines.
        Console.Write(Text.Encoding.UTF8.GetString(result.DocumentBytes))
    End Sub

End Module
