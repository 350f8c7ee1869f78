' Builds a sample filled-in report and opens it as a PDF, loading one image from disk as logo
' bytes, filling the header fields with fixed text, adding 90 numbered book rows, then binding the
' data to the report.
Imports System.Drawing
Imports InovarMais.Reporting
Imports RelatoriosSASE.RelatorioSAS25
Namespace RelatorioSAS25
Public Class ExemploRelatorioPreenchido
    Public Sub New()
        Dim Report As New Relatorio_SAS25
        Dim Dados As New ODSSas25
        Dim Manuais As New ODSSas25.Manuais
        Dim imagem1 As Image = Image.FromFile("imagem.png")
        Dim conv As New ImageConverter
        ' The image becomes a byte array, and disposing it right after releases the file; the one
        ' array is shared by all three logos.
        Dim bytes As Object = conv.ConvertTo(imagem1, GetType(Byte()))
        imagem1.Dispose()


        With Dados
            .NomeEscola = "Escola abc"
            .Morada = "Morada Qualquer"
            .Telefone = "Telefone Qualquer"

            .NomeRelatorio = "SAS25"
            .DataImpresso = "Impresso em " & DateTime.Now.ToString("dd-MM-yyyy HH:mm")
            .Fax = "123456789"
            .EMail = "Mail@qualquer.pt"


            .Ano = "1º"
            .Turma = "A"
            .Processo = "Pro"
            .Aluno = "Nome Aluno"
            .Escola = "Escola"
            .AnoLetivo = "2013/2014"


            .LogotipoEsq = bytes
            .LogotipoCentro = bytes
            .LogotipoDir = bytes

        End With

        For i = 1 To 90
            ' A new instance per pass matters, because adding one reused object 90 times would
            ' make every row show the last values.
            Manuais = New ODSSas25.Manuais
            With Manuais
                .Titulo = "Titulo " & i
                .Disciplina = "Disciplina " & i
            End With
            Dados.Lista.Add(Manuais)
        Next

        Report.DataSource = Dados

        ' The PDF goes to the working directory and is then opened through the shell.
        System.IO.File.WriteAllBytes("RelatorioSAS25.pdf", Report.ToPDF)
        System.Diagnostics.Process.Start("RelatorioSAS25.pdf")

    End Sub

End Class
End Namespace
