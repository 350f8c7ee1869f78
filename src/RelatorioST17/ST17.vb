Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports InovarMais.Reporting


Namespace RelatorioST17

    ''' <summary>
    ''' Data source for the report; every value is text already formatted by the caller.
    ''' </summary>
    Public Class ODS
        Public Property NomeEscola As String
        Public Property NomeRelatorio As String
        Public Property Telefone As String
        Public Property EMail As String
        Public Property Fax As String
        Public Property Morada As String
        Public Property DataImpresso As String
        ''' <summary>
        ''' Starts as an empty list, so records can be added without creating it first.
        ''' </summary>
        Public Property Lista As New List(Of Registos)
        Public Property LogotipoEsq As Byte()
        Public Property LogotipoCentro As Byte()
        Public Property LogotipoDir As Byte()
        Public Property AnoLetivo As String
        Public Property Dia As String
        Public Property TotalRecebido As String

        Public Class Registos
            Public Property Processo As String
            Public Property DataReq As String
            Public Property NumCaderneta As String
            Public Property PrecoUni As String
            Public Property PrecoTotal As String


        End Class
    End Class

    Public Class ExemploRelatorioPreenchido

        ''' <summary>
        ''' Building this object does all the work: it writes the PDF and opens it.
        ''' </summary>
        Public Sub New()
            'Selecção do Relatório a ser usado
            Dim rpt As New RelatorioST17.Relatorio_ST17

            'Declaração das variáveis necessárias
            Dim inst As New RelatorioST17.ODS

            'Selecção da imagem (com o seu caminho) a aparecer no relatório
            Dim ImagemTR As Image = Image.FromFile("imagem.png")
            ' The relative path is resolved against the working directory; a missing image throws
            ' before any PDF is written.
            Dim Conversor As New ImageConverter
            ' ConvertTo returns Object, so assigning it to the Byte() logo relies on implicit
            ' conversion.
            Dim ArrayImagem = Conversor.ConvertTo(ImagemTR, GetType(Byte()))
            ImagemTR.Dispose()

            'Exemplo do preenchimento de variáveis do relatório, de modo a preencher o documento

            With inst
                .NomeEscola = "Escola abc"
                .Morada = "Morada Qualquer"
                .Telefone = "Telefone Qualquer"
                .NomeRelatorio = "ST17"
                .DataImpresso = "Impresso em " & Date.Now.ToString("dd-MM-yyyy HH:mm")
                .Fax = "123456789"
                .EMail = "Mail@qualquer.pt"
                .LogotipoEsq = ArrayImagem
                .TotalRecebido = "0"
                .Dia = "xx-xx-xxxx"
                .AnoLetivo = "2014/2015"

                For i As Integer = 1 To 92
                    Dim dado As New RelatorioST17.ODS.Registos
                    With dado
                        ' String concatenation, not addition: for i = 5 Processo is "125".
                        .Processo = "12" & i
                        .DataReq = "xx-xx-xxxx"
                        .NumCaderneta = i
                        .PrecoUni = "10"
                        .PrecoTotal = "10"

                    End With
                    inst.Lista.Add(dado)

                Next

            End With

            'Como o relatório não vai ser impresso directamente, é necessária a criação de um ficheiro que pode ser, por exemplo, enviado por mail
            rpt.DataSource = inst
            ' Overwrites any existing file of this name in the working directory.
            File.WriteAllBytes("RelatorioST17.pdf", rpt.ToPDF)
            Process.Start("RelatorioST17.pdf")
        End Sub

    End Class
End Namespace
