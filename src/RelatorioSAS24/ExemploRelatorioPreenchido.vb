' Builds sample rows for the SAS24 report, binds them as the report's data source and renders the
' result to a PDF that is then opened. The constructor does all of this, so just creating an
' instance writes the file and starts a viewer. Three rows come from a loop, and a fourth row is
' added after it with different title, subject and request-date values.
Imports System.IO
Imports Telerik.Reporting
Imports InovarMais.Reporting

Namespace RelatorioSAS24
    Public Class ExemploRelatorioPreenchido

        Public Sub New()
            Dim Relatorio As New Relatorio_SAS24
            Dim listaRegistos As New List(Of ODSSas24) 'Gera-se uma lista a forçar 3 paginas

            ' The counter runs 1 to 3 and serves as both IdAluno and Processo; both are String
            ' properties, so each integer becomes its text, e.g. 2 becomes "2".
            For IdAluno As Integer = 1 To 3
                Dim obj As New ODSSas24
                With obj
                    .IdAluno = IdAluno
                    .NomeEscola = "Escola abc"
                    .Morada = "Morada Qualquer"
                    .Telefone = "Telefone Qualquer"
                    .NomeRelatorio = "SAS24"
                    ' DateTime.Now is read again for each row, so rows built across a minute
                    ' boundary can carry different print stamps.
                    .DataImpresso = "Impresso em " & DateTime.Now.ToString("dd-MM-yyyy HH:mm")
                    .Fax = "123456789"
                    .EMail = "Mail@qualquer.pt"

                    'Colocar conteudo DataSource
                    .Ano = "1º"
                    .Turma = "A"
                    .Aluno = "Aluno "
                    .InfoAnoTurmaEscola = "1º A Escola Qualquer"
                    .AnoLetivo = "2013/2014"
                    .Titulo = "Titulo "
                    .Disciplina = "Disciplina "
                    .DataRequisicao = "xx-xx-xxxx"
                    .Processo = IdAluno
                End With

                listaRegistos.Add(obj)
            Next

            ' This extra row reuses IdAluno and Processo "1" from the first loop row, so the list
            ' holds two records for the same student that differ only in title, subject and
            ' request date.
            Dim objx As New ODSSas24
            With objx
                .IdAluno = 1
                .NomeEscola = "Escola abc"
                .Morada = "Morada Qualquer"
                .Telefone = "Telefone Qualquer"
                .NomeRelatorio = "SAS24"
                .DataImpresso = "Impresso em " & DateTime.Now.ToString("dd-MM-yyyy HH:mm")
                .Fax = "123456789"
                .EMail = "Mail@qualquer.pt"

                'Colocar conteudo DataSource
                .Ano = "1º"
                .Turma = "A"
                .Aluno = "Aluno"
                .InfoAnoTurmaEscola = "1º A Escola Qualquer"
                .AnoLetivo = "2013/2014"
                .Titulo = "Titulo x"
                .Disciplina = "Disciplina x"
                .DataRequisicao = "x1-x1-xxx1"
                .Processo = "1"
            End With
            listaRegistos.Add(objx)


            'Colocar conteudo na parte do relatorio DataSource
            Relatorio.DataSource = listaRegistos

            ' ToPDF yields the rendered bytes, and WriteAllBytes creates or overwrites the file
            ' relative to the current working directory.
            File.WriteAllBytes("RelatorioSAS24.pdf", Relatorio.ToPDF)
            ' The write is synchronous, so the file is complete before it is handed to
            ' Process.Start to open.
            System.Diagnostics.Process.Start("RelatorioSAS24.pdf")

        End Sub
    End Class
End Namespace
