' Defines a flat data object for the ST16 report and an example that fills it with sample values
' and exports it. The example's constructor loads an image, converts it to bytes and fills every
' field. It then sets the object as the data source of Relatorio_ST16, writes what ToPDF returns
' to a PDF file, and opens that file. All of this runs in the constructor, so creating the example
' object performs the whole export.
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports InovarMais.Reporting

Namespace RelatorioST16

    ''' <summary>
    ''' The report reads these properties when an instance is its data source; dates, numbers and
    ''' counts are held as ready-to-print text.
    ''' </summary>
    Public Class ST16
        Public Property NomeEscola As String
        Public Property NomeRelatorio As String
        Public Property Telefone As String
        Public Property EMail As String
        Public Property Fax As String
        Public Property Morada As String
        Public Property DataImpresso As String
        Public Property Ano As String
        Public Property Aluno As String
        Public Property AnoLetivo As String
        ''' <summary>
        ''' Logos are held as encoded image bytes, which ImageConverter produces in the example.
        ''' </summary>
        Public Property LogotipoEsq As Byte()
        Public Property LogotipoCentro As Byte()
        Public Property LogotipoDir As Byte()
        Public Property NumRequisicao As String
        Public Property Disciplina As String
        Public Property Escola As String
        Public Property DataEmissao As String
        Public Property EmpresaTransporte As String
        Public Property CodTransporte As String
        Public Property ValidoMes As String
        Public Property ResponsavelTransp As String
        Public Property DocumentoId As String
        Public Property CriAd As String
        Public Property Idade As String
    End Class

    Public Class ExemploRelatorioPreenchido

        Public Sub New()
            'Selecção do Relatório a ser usado
            Dim rpt As New Relatorio_ST16

            'Selecção da imagem (com o seu caminho) a aparecer no relatório
            Dim ImagemTR As Image = Image.FromFile("imagem.png")
            Dim Conversor As New ImageConverter
            ' Converting to Byte() encodes the image, so this must run before Dispose.
            Dim ArrayImagem = Conversor.ConvertTo(ImagemTR, GetType(Byte()))
            ' Dispose releases the file handle that Image.FromFile keeps, while the byte array
            ' stays usable.
            ImagemTR.Dispose()

            'Declaração das variáveis necessárias
            Dim inst As New RelatorioST16.ST16

            'Exemplo do preenchimento de variáveis do relatório, de modo a preencher o documento
            With inst
                .NomeEscola = "Escola abc"
                .Morada = "Morada Qualquer"
                .Telefone = "Telefone Qualquer"
                .NomeRelatorio = "ST16"
                ' Day-month-year with 24-hour time, taken at the moment of filling.
                .DataImpresso = "Impresso em " & Date.Now.ToString("dd-MM-yyyy HH:mm")
                .Fax = "123456789"
                .EMail = "Mail@qualquer.pt"
                .Ano = "1º"
                .Aluno = "Aluno "
                .AnoLetivo = "2013/2014"
                .NumRequisicao = "1"
                .Disciplina = "Disciplina "
                .Escola = "escola A"
                .DataEmissao = "99-99-9999"
                .EmpresaTransporte = "Empre"
                .CodTransporte = "9999"
                .ValidoMes = "2"
                .ResponsavelTransp = "Resp"
                .DocumentoId = "42443243454"
                .CriAd = "ccc"
                ' All three logo slots share the same array.
                .LogotipoEsq = ArrayImagem
                .LogotipoCentro = ArrayImagem
                .LogotipoDir = ArrayImagem
                .Idade = "15"


            End With

            'Como o relatório não vai ser impresso directamente, é necessária a criação de um ficheiro que pode ser, por exemplo, enviado por mail
            rpt.DataSource = inst
            ' The relative path resolves against the working directory, and WriteAllBytes replaces
            ' any existing file.
            File.WriteAllBytes("RelatorioST16.pdf", rpt.ToPDF)
            Process.Start("RelatorioST16.pdf")
        End Sub

    End Class
End Namespace
