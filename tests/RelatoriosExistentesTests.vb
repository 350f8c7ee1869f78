Imports System.IO
Imports InovarMais.Reporting
Imports RelatoriosSASE
Imports Xunit

''' <summary>
''' Renders existing reports to PDF and checks the text read back from each page, so the assertions
''' see only what was actually printed.
''' </summary>
Public Class RelatoriosExistentesTests

    ''' <summary>
    ''' Every field except the birth date and the two postal codes gets a distinct fixed value. The
    ''' tests can then vary just those three and count the blank lines the form prints for them.
    ''' </summary>
    Private Shared Function Sas15(dataNasc As String, codPostalAluno As String, codPostalEnc As String) As String
        Dim dados As New Relatorio_SAS15.Dados With {
            .NomeEscola = "Escola Norte 77", .NomeAluno = "Ana Distinta", .NumProc = "NP-4711", .AnoLetivo = "2031/2032",
            .EncEducacao = "Rui Encarregado", .Mail = "norte77@escola.pt", .Tel = "253000777",
            .DataNasc = dataNasc, .CodPostalAluno = codPostalAluno, .CodPostalEnc = codPostalEnc}
        Return Pdf.Texto(New Relatorio_SAS15(dados))
    End Function

    ''' <summary>
    ''' Splitting on the part gives one more piece than there are non-overlapping matches. For
    ''' example, "a__b__" split on "__" gives three pieces, so the count is 2, and text without the
    ''' part gives 0.
    ''' </summary>
    Private Shared Function Ocorrencias(texto As String, parte As String) As Integer
        Return texto.Split({parte}, StringSplitOptions.None).Length - 1
    End Function

    <Fact>
    Public Sub Sas15PrintsTheFormsValues()
        Dim impresso = Sas15("03-04-2015", "4700-123", "4800-456")
        For Each valor In {"Escola Norte 77", "Ana Distinta", "NP-4711", "2031/2032", "Rui Encarregado", "norte77@escola.pt", "253000777", "03-04-2015", "4700-123", "4800-456"}
            Assert.Contains(valor, impresso)
        Next
        ' The form's exemption line prints a date line of its own.
        Assert.Equal(1, Ocorrencias(impresso, "____/____/____"))
        ' With both postal codes filled, no postal-code blank is left on the form.
        Assert.Equal(0, Ocorrencias(impresso, "________-_____"))
    End Sub

    <Fact>
    Public Sub Sas15LeavesLinesForAnEmptyBirthDateAndPostalCodes()
        ' Nothing and "" are both expected to count as empty. The exemption line plus the missing
        ' birth date make two date blanks, and the student's and guardian's codes make two postal
        ' blanks.
        Dim impresso = Sas15("", Nothing, "")
        Assert.Equal(2, Ocorrencias(impresso, "____/____/____"))
        Assert.Equal(2, Ocorrencias(impresso, "________-_____"))
    End Sub

    <Fact>
    Public Sub Sas24PrintsEachStudentsHeaderOnceAboveTheirTitles()
        Dim registos As New List(Of RelatorioSAS24.ODSSas24)
        ' Ana's two titles are split by Rui's record in the input. Her header must still print
        ' only once, with both titles under it.
        For Each linha In {({"1", "PROC-ANA", "Livro Ana A"}), ({"2", "PROC-RUI", "Livro Rui B"}), ({"1", "PROC-ANA", "Livro Ana C"})}
            registos.Add(New RelatorioSAS24.ODSSas24 With {
                .IdAluno = linha(0), .Processo = linha(1), .Titulo = linha(2), .Disciplina = "Disc " & linha(2),
                .DataRequisicao = "Req " & linha(2), .NomeEscola = "Escola Sul 42", .AnoLetivo = "2029/2030",
                .InfoAnoTurmaEscola = "9º C Escola Sul", .Morada = "Rua do Sul 5", .NomeRelatorio = "SAS24"})
        Next
        Dim impresso = Pdf.Texto(New Relatorio_SAS24 With {.DataSource = registos})

        For Each valor In {"Escola Sul 42", "2029/2030", "9º C Escola Sul", "Rua do Sul 5", "Disc Livro Rui B", "Req Livro Ana C"}
            Assert.Contains(valor, impresso)
        Next
        Assert.Equal(impresso.IndexOf("PROC-ANA"), impresso.LastIndexOf("PROC-ANA"))
        Assert.Equal(impresso.IndexOf("PROC-RUI"), impresso.LastIndexOf("PROC-RUI"))
        ' The positions must already be ascending, so each header comes before its own titles. A
        ' missing value would give -1, which could still sort first, hence the check at 749.
        Dim ordem = {"PROC-ANA", "Livro Ana A", "Livro Ana C", "PROC-RUI", "Livro Rui B"}.Select(Function(valor) impresso.IndexOf(valor)).ToList()
        Assert.Equal(ordem.OrderBy(Function(posicao) posicao), ordem)
        Assert.DoesNotContain(-1, ordem)
    End Sub

    <Fact>
    Public Sub TestesListLongerThanAPageCarriesOnWithTheHeaderOnEveryPage()
        ' Eighty rows are more than fit on one A4 page, so the table has to carry on across pages.
        Dim lista = Enumerable.Range(1, 80).Select(Function(i) New RelatorioTestes.Testes With {
            .NomeEscola = "Escola Leste 9", .ISBN = "978-" & i, .Titulo = "Titulo " & i, .Disciplina = "Disc " & i, .Ativo = "Sim"}).ToList()
        Dim paginas = Pdf.Paginas((New Relatorio_Testes With {.DataSource = lista}).ToPDF())

        Assert.True(paginas.Count > 1)
        ' The group header captions the ISBN column.
        Assert.Contains("ISBN", paginas(0))
        Assert.DoesNotContain("TextBox8", paginas(0))
        Assert.All(paginas, Sub(pagina) Assert.Contains("Escola Leste 9", pagina))
        ' Finding the last record on the last page shows that no row was lost across the breaks.
        Assert.Contains("978-80", paginas.Last())
        Assert.Contains("Titulo 80", paginas.Last())
    End Sub

    <Fact>
    Public Sub ExampleProgramWritesTheNamedReportsPdfInTheWorkingFolder()
        ' Main writes the PDF to the working folder, so the test switches to a fresh temporary
        ' folder holding the image it needs. The Finally block restores the folder and deletes it.
        Dim pasta = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(pasta)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "imagem.png"), Path.Combine(pasta, "imagem.png"))
        Dim anterior = Environment.CurrentDirectory
        Try
            Environment.CurrentDirectory = pasta
            ' One unknown report name makes Main return 1 before writing any PDF, not even the
            ' valid T001.
            Assert.Equal(1, Exemplos.Programa.Main({"T001", "SAS99"}))
            Assert.False(File.Exists("RelatorioT001.pdf"))

            Assert.Equal(0, Exemplos.Programa.Main({"T001"}))
            Dim impresso = String.Join(vbLf, Pdf.Paginas(File.ReadAllBytes(Path.Combine(pasta, "RelatorioT001.pdf"))))
            Assert.Contains("For 20", impresso)
        Finally
            Environment.CurrentDirectory = anterior
            Directory.Delete(pasta, True)
        End Try
    End Sub

End Class
