' Holds the data for one monthly report, namely school header fields, opening stock, totals and a
' per-day list of rows. It also builds a sample that fills one instance with placeholder values,
' binds it to Relatorio_SLE08, writes the result to a PDF file and opens that file.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports InovarMais.Reporting

Namespace RelatorioSLE08
Public Class Ods

    Public Property Mes As String

    Public Property Retificacao As Boolean
    Public Property PrimeiroMapa As Boolean

    ''' <summary>
    ''' Raw image bytes for the logo; the sample below fills it by converting an image file with
    ''' ImageConverter.
    ''' </summary>
    Public Property LogotipoEsq As Byte()

    Public Property AnoLetivo As String
    Public Property Concelho As String
    Public Property Agrupamento As String
    Public Property CodigoPostal As String

    Public Property InfoEscola As String
    Public Property InfoMorada As String
    Public Property InfoTelefone As String
    Public Property InfoFax As String

    Public Property ExistenciaInicial As String

    Public Property TotNPacotesConsumidos As String
    Public Property TotNPacotesEntrados As String
    Public Property TotNPAcotesSaidos As String
    Public Property TotExistencia As String
    ''' <summary>
    ''' Created with New, so rows can be appended without a null check; each Items entry describes
    ''' one day.
    ''' </summary>
    Property Lista As New List(Of Items)

    Public Class Items
        Public Property Dias As String
        Public Property NPacotesConsumidos As String
        Public Property NPacotesEntrados As String
        Public Property MenorDataValidade As String
        Public Property NPAcotesSaidos As String
        Public Property Existencia As String
    End Class

End Class


Public Class ExemploRelatorioPreenchido

    Sub New()

        Dim report As New Relatorio_SLE08
        Dim data As New Ods
        ' The relative path resolves against the working directory, and FromFile throws if the
        ' file is absent.
        Dim img As System.Drawing.Image = System.Drawing.Image.FromFile("imagem.png")
        Dim converter As System.Drawing.ImageConverter = New System.Drawing.ImageConverter()
        Dim result As Object = converter.ConvertTo(img, GetType(Byte()))
        ' The byte array from ConvertTo is separate from the Image, so disposing the image here
        ' leaves the logo bytes usable.
        img.Dispose()

        With data
            .LogotipoEsq = result

            .Mes = "SETEMBRO "

            .Retificacao = False

            .AnoLetivo = "2014/2015"
            .Concelho = "con"
            .Agrupamento = "Agrup"
            .CodigoPostal = "0000-000 abc"
            .InfoEscola = "sdfdgfdgd"

            .InfoFax = "345435435"
            .InfoMorada = "dsfsfsdfdsdsf"
            .InfoTelefone = "456544565"


            .ExistenciaInicial = "0"

            .TotExistencia = "0"
            .TotNPacotesConsumidos = "0"
            .TotNPacotesEntrados = "0"
            .TotNPAcotesSaidos = "0"

            .PrimeiroMapa = True

            ' Always adds 31 rows whatever the month; the integer i becomes the string "1" to "31"
            ' in Dias.
            For i = 1 To 31
                Dim nitem As New Ods.Items
                nitem.Dias = i
                nitem.NPacotesConsumidos = "0"
                nitem.NPacotesEntrados = "0"
                nitem.MenorDataValidade = "99-99-9999"
                nitem.NPAcotesSaidos = "0"
                nitem.Existencia = "0"
                data.Lista.Add(nitem)
            Next

        End With

        report.DataSource = data
        ' Overwrites any existing file of that name in the working directory before opening it.
        System.IO.File.WriteAllBytes("RelatorioSLE08.pdf", report.ToPDF())
        System.Diagnostics.Process.Start("RelatorioSLE08.pdf")
    End Sub

End Class

End Namespace
