' Builds a sample report on construction: fills a list with identical Testes records, binds it to
' a Relatorio_Testes, writes the PDF bytes to a file and opens it.
Imports Telerik.Reporting.XmlSerialization
Imports Telerik.Reporting
Imports System.IO

Namespace RelatorioTestes
Public Class ExemploRelatorioPreenchido

    Public Sub New()

        Dim Relatorio = New Relatorio_Testes()
        Dim LS As New List(Of Testes)

        ' Both bounds are inclusive, so this gives 151 records; the timestamp is read on each
        ' pass, so records can differ if the minute changes mid-loop.
        For x As Int16 = 0 To 150
            Dim Teste As New Testes
            Teste.NomeEscola = "Escola abc"
            Teste.Morada = "Morada Qualquer"
            Teste.Telefone = "Telefone Qualquer"
            Teste.NomeRelatorio = "SAS24"
            Teste.DataImpresso = "Impresso em " & DateTime.Now.ToString("dd-MM-yyyy HH:mm")
            Teste.Fax = "123456789"
            Teste.EMail = "Mail@qualquer.pt"
            Teste.Disciplina = "Disciplina sdfsdfgsdfd gdfgfdgdfggfgdf fdgdfgfdgfgfdgfdgfd dfgdfgdfgfdgdfgfdgfd"
            Teste.Titulo = "Titulo gdfgdfgdfgfdg 243543534 fdgdfgdfgdgfd jiljilkkjlkj fghfghfghfhfg"
            Teste.Ano = "1"
            Teste.Ativo = "Sim"
            Teste.ISBN = "xxxx-xxx-x-xxxx"
            LS.Add(Teste)
        Next

        Relatorio.DataSource = LS
        ' The relative path puts the file in the current working directory and replaces any
        ' existing file there.
        File.WriteAllBytes("RelatorioTestes.pdf", InovarMais.Reporting.Extensions.ToPDF(Relatorio))

        Process.Start("RelatorioTestes.pdf")

    End Sub

End Class
End Namespace
