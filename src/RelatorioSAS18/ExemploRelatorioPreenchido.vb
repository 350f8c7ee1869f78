' Builds a sample SAS18 report filled with placeholder values. It fills a single ODSSas18 object
' with school and student header fields and fifty generated Manuais rows, then binds it as the
' report's data source. The report is rendered to PDF bytes, written to disk and then opened.
Imports System.IO
Imports Telerik.Reporting.Processing
Imports System.Drawing.Printing

Namespace RelatorioSAS18
Public Class ExemploRelatorioPreenchido

    Public Sub New()
        Dim rp As New Relatorio_SAS18
        Dim odsPrincipal As New ODSSas18
        Dim objDados As New ODSSas18.Manuais

        With odsPrincipal
            .NomeEscola = "Escola abc"
            .Morada = "Morada Qualquer"
            .Telefone = "Telefone Qualquer"
            .NomeRelatorio = "SAS18"
            ' The stored text is the full caption, with day-month-year and 24-hour time, so a run
            ' at 14:05 ends in "14:05".
            .DataImpresso = "Impresso em " & DateTime.Now.ToString("dd-MM-yyyy HH:mm")
            .Fax = "123456789"
            .EMail = "Mail@qualquer.pt"
            .Ano = "1º"
            .Turma = "A"
            .Processo = "Pro"
            .Aluno = "Nome Aluno"
            .Escola = "Escola"
            .AnoLetivo = "2013/2014"
            .Comparticipacao = "10,00"
            .DataEmissao = "99-99-9999"
            .ManuaisDevolvidos = "0"
            .ManuaisDevolver = "0"
        End With

        For i As Integer = 1 To 50
            ' A fresh Manuais is created on each pass. Reusing one instance would add the same
            ' reference fifty times, and every row would then show the values from the last pass.
            objDados = New ODSSas18.Manuais

            With objDados
                .Num = CStr(i)
                .Titulo = "Titulo " & i
                .Disciplina = "Disciplina " & i
                .Devolucao = "99-99-9999"
                .Ano = "11"
                .Valor = "10,00"
                .Estado = "Bom"
                .Subsidio = "1"

            End With

            odsPrincipal.Lista.Add(objDados)

        Next

        rp.DataSource = odsPrincipal

        Dim bytes As Byte() = InovarMais.Reporting.Extensions.ToPDF(rp)
        ' The path is relative, so the PDF lands in the current working directory and overwrites
        ' any earlier file of that name.
        File.WriteAllBytes("RelatorioSAS18.pdf", bytes)
        Process.Start("RelatorioSAS18.pdf")
    End Sub

End Class
End Namespace
