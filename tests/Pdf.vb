Imports UglyToad.PdfPig
Imports Xunit

''' <summary>Reads the reports' PDFs back, and fills data objects with values to look for there.</summary>
Friend Module Pdf

    Function Paginas(pdf As Byte()) As List(Of String)
        Using documento = PdfDocument.Open(pdf)
            Return documento.GetPages().Select(Function(pagina) pagina.Text).ToList()
        End Using
    End Function

    Function Texto(relatorio As Telerik.Reporting.Report) As String
        Return String.Join(vbLf, Paginas(InovarMais.Reporting.Extensions.ToPDF(relatorio)))
    End Function

    ''' <summary>
    ''' Sets each String property to its own name and the suffix in brackets, "[Titulo2]", so that
    ''' no value is part of another, and returns the values.
    ''' </summary>
    Function Preencher(objeto As Object, sufixo As String) As List(Of String)
        Dim valores As New List(Of String)
        For Each propriedade In objeto.GetType().GetProperties().Where(Function(p) p.PropertyType Is GetType(String))
            Dim valor = "[" & propriedade.Name & sufixo & "]"
            propriedade.SetValue(objeto, valor)
            valores.Add(valor)
        Next
        Return valores
    End Function

    Sub AssertImprime(relatorio As Telerik.Reporting.Report, valores As IEnumerable(Of String))
        Dim impresso = Texto(relatorio)
        For Each valor In valores
            Assert.Contains(valor, impresso)
        Next
    End Sub

End Module
