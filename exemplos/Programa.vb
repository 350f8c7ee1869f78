''' <summary>
''' Runs the filled-in example of each report named on the command line (SAS18, Testes, ...), in
''' the working folder, where each reads imagem.png and writes Relatorio&lt;Name&gt;.pdf.
''' </summary>
Public Module Programa

    Private ReadOnly Exemplos As New Dictionary(Of String, Func(Of Object)) From {
        {"SAS18", Function() New RelatoriosSASE.RelatorioSAS18.ExemploRelatorioPreenchido()},
        {"SAS20a", Function() New RelatoriosSASE.RelatorioSAS20a.ExemploRelatorioPreenchido()},
        {"SAS24", Function() New RelatoriosSASE.RelatorioSAS24.ExemploRelatorioPreenchido()},
        {"SAS25", Function() New RelatoriosSASE.RelatorioSAS25.ExemploRelatorioPreenchido()},
        {"SLE08", Function() New RelatoriosSASE.RelatorioSLE08.ExemploRelatorioPreenchido()},
        {"SS21", Function() New RelatoriosSASE.RelatorioSS21.ExemploRelatorioPreenchido()},
        {"ST16", Function() New RelatoriosSASE.RelatorioST16.ExemploRelatorioPreenchido()},
        {"ST17", Function() New RelatoriosSASE.RelatorioST17.ExemploRelatorioPreenchido()},
        {"T001", Function() New RelatoriosSASE.RelatorioT001.ExemploRelatorioPreenchido()},
        {"Testes", Function() New RelatoriosSASE.RelatorioTestes.ExemploRelatorioPreenchido()}}

    Function Main(args As String()) As Integer
        If args.Length = 0 OrElse Not args.All(AddressOf Exemplos.ContainsKey) Then
            Console.Error.WriteLine("Reports: " & String.Join(", ", Exemplos.Keys))
            Return 1
        End If
        For Each nome In args
            Try
                Exemplos(nome).Invoke()
            Catch ex As System.ComponentModel.Win32Exception
                ' The example opens its PDF with Process.Start, which fails where no viewer is set up.
                Console.WriteLine("Wrote Relatorio" & nome & ".pdf; not opened: " & ex.Message)
            End Try
        Next
        Return 0
    End Function

End Module
