Imports InovarMais.Reporting
Imports RelatoriosSASE
Imports Xunit

''' <summary>
''' Each report, filled from its data class with distinctive values and a few rows, prints every
''' value of the object and of each row.
''' </summary>
Public Class RelatoriosNovosTests

    ''' <summary>Fills the object and adds three filled rows to its list; returns every value.</summary>
    Private Shared Function ComLinhas(Of TLinha As New)(dados As Object, lista As List(Of TLinha), Optional linhas As Integer = 3) As List(Of String)
        ' The object is filled with an empty suffix, keeping its values apart from the rows'
        ' values, which get the suffixes "1", "2", "3" and so on.
        Dim valores = Pdf.Preencher(dados, "")
        For i = 1 To linhas
            ' The As New constraint lets a fresh row be built on each pass, and the per-row suffix
            ' lets the assertion tell every row apart.
            Dim linha As New TLinha
            valores.AddRange(Pdf.Preencher(linha, CStr(i)))
            ' The row goes into the same list the report later reaches through its DataSource
            ' object.
            lista.Add(linha)
        Next
        Return valores
    End Function

    <Fact>
    Public Sub Sas18PrintsTheStudentAndEveryTextbook()
        Dim dados As New RelatorioSAS18.ODSSas18
        Dim valores = ComLinhas(dados, dados.Lista)
        Pdf.AssertImprime(New Relatorio_SAS18 With {.DataSource = dados}, valores)
    End Sub

    <Fact>
    Public Sub Sas20aPrintsTheStudentAndEveryTextbook()
        Dim dados As New RelatorioSAS20a.ODSSas20a
        Dim valores = ComLinhas(dados, dados.Lista)
        Pdf.AssertImprime(New Relatorio_SAS20a With {.DataSource = dados}, valores)
    End Sub

    <Fact>
    Public Sub Sas25PrintsTheStudentAndEveryTextbook()
        Dim dados As New RelatorioSAS25.ODSSas25
        Dim valores = ComLinhas(dados, dados.Lista)
        Pdf.AssertImprime(New Relatorio_SAS25 With {.DataSource = dados}, valores)
    End Sub

    <Fact>
    Public Sub Ss21PrintsEveryTextbook()
        Dim dados As New RelatorioSS21.ODSSs21
        Dim valores = ComLinhas(dados, dados.Lista)
        Pdf.AssertImprime(New Relatorio_SS21 With {.DataSource = dados}, valores)
    End Sub

    <Fact>
    Public Sub Sle08PrintsTheMapEveryDayAndTheTotals()
        ' Retificacao and PrimeiroMapa are set by hand instead of being filled, so their printed
        ' forms are added to the expected values on the next line.
        Dim dados As New RelatorioSLE08.Ods With {.Retificacao = True, .PrimeiroMapa = False}
        Dim valores = ComLinhas(dados, dados.Lista)
        valores.AddRange({"True", "False"})
        Pdf.AssertImprime(New Relatorio_SLE08 With {.DataSource = dados}, valores)
    End Sub

    <Fact>
    Public Sub St17PrintsTheDayAndEveryRequest()
        Dim dados As New RelatorioST17.ODS
        Dim valores = ComLinhas(dados, dados.Lista)
        Pdf.AssertImprime(New RelatorioST17.Relatorio_ST17 With {.DataSource = dados}, valores)
    End Sub

    <Fact>
    Public Sub St17TotalFollowsATableThatRunsOntoTheNextPage()
        Dim dados As New RelatorioST17.ODS
        ' Seventy rows push the table past one page, which the first assertion checks; the
        ' returned values are not needed here.
        ComLinhas(dados, dados.Lista, 70)
        Using documento = UglyToad.PdfPig.PdfDocument.Open((New RelatorioST17.Relatorio_ST17 With {.DataSource = dados}).ToPDF())
            Assert.True(documento.NumberOfPages > 1)
            ' Every page must show the school name, so the heading has to repeat on each
            ' continuation page.
            Assert.All(documento.GetPages(), Sub(pagina) Assert.Contains("[NomeEscola]", pagina.Text))
            Dim palavras = documento.GetPage(documento.NumberOfPages).GetWords().ToList()
            Dim ultimaLinha = palavras.Single(Function(palavra) palavra.Text = "[Processo70]")
            Dim total = palavras.Single(Function(palavra) palavra.Text = "[TotalRecebido]")
            ' PDF coordinates grow upward, so a Top below the Bottom of "[Processo70]" puts the
            ' total under the final row on the last page.
            Assert.True(total.BoundingBox.Top < ultimaLinha.BoundingBox.Bottom)
        End Using
    End Sub

    <Fact>
    Public Sub St16PrintsThePass()
        Dim dados As New RelatorioST16.ST16
        ' ST16 has no row list, so only the object's own values are expected.
        Pdf.AssertImprime(New Relatorio_ST16 With {.DataSource = dados}, Pdf.Preencher(dados, ""))
    End Sub

    <Fact>
    Public Sub T001PrintsEverySupplierUnderTheFirstRecordsSchool()
        Dim fornecedores As New List(Of RelatorioT001.Ods) From {New RelatorioT001.Ods, New RelatorioT001.Ods}
        Dim primeiro = Pdf.Preencher(fornecedores(0), "1")
        Pdf.Preencher(fornecedores(1), "2")
        ' The whole list is the data source, with each supplier as one record.
        Dim impresso = Pdf.Texto(New Relatorio_T001 With {.DataSource = fornecedores})

        ' Every value of the first record must appear, but from the second only its supplier name
        ' and NIF.
        For Each valor In primeiro.Concat({"[NomeFor2]", "[NIFfor2]"})
            Assert.Contains(valor, impresso)
        Next
        ' The second record's school name must not print, since the school comes only from the
        ' first record.
        Assert.DoesNotContain("[NomeEscola2]", impresso)
    End Sub

End Class
