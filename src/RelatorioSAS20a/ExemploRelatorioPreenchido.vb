Imports InovarMais.Reporting
Imports System.IO
Imports System.Diagnostics
Imports System

Namespace RelatorioSAS20a
Public Class ExemploRelatorioPreenchido
	Public Sub New()
		'********************************************
		'EXEMPLO COMO USAR O RELATORIO PREENCHIDO
		'********************************************

		' INICIALIZAR CLASSE DO RELATORIO
		Dim Report As New Relatorio_SAS20a       'InovarMais.Reporting
		Dim Dados As New ODSSas20a     'Guiao de Dados do Relatorio
        Dim DadosLista As New ODSSas20a.Manuais  'Guiao de Dados para a SubTabela

		'PREENCHER DADOS CABEÇALHO + TABELA NORMAL
		With Dados
			.NomeEscola = "Escola abc"
			.Morada = "Morada Qualquer"		 'Atençao para relatorios ano ABC poe morada a null
			.Telefone = "Telefone Qualquer"
			.NomeRelatorio = "SAS20a"
			' HH gives 24-hour time and mm gives minutes, unlike MM, which gives the month.
			.DataImpresso = "Impresso em " & DateTime.Now().ToString("dd-MM-yyyy HH:mm")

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
            .Saldo = "0"


		End With

        'PREENCHER DADOS SUBTABELA
        For c As Integer = 1 To 50
            ' A new instance is needed on each pass; reusing one object would add the same
            ' reference 50 times, so every row would show the last values.
            DadosLista = New ODSSas20a.Manuais
            With DadosLista
                .Num = c
                .Titulo = "Titulo " & c
                .Disciplina = "Disciplina " & c
                .Devolucao = "99-99-9999"
                .ISBN = "xxxx-xx-xx-xxxx"
                .Valor = "10,00"
                .Estado = "Bom"
                .Subsidio = "1"

            End With
            'PREENCHER TABELA COM DADOS DESTA LINHA
            Dados.Lista.Add(DadosLista)
        Next


		'Emissao do ficheiro
		Report.DataSource = Dados

		' The relative path writes into the current working directory and overwrites any earlier
		' file with that name.
		File.WriteAllBytes("RelatorioSAS20a.pdf", Report.ToPDF())

		' Opens the PDF with the program the system associates with that file type.
		Process.Start("RelatorioSAS20a.pdf")
	End Sub
End Class
End Namespace
