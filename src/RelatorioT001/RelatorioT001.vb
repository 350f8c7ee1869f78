' Builds a printable report from a list of flat row objects. Ods holds one row: school header
' text, fields suffixed For, three logo byte arrays and two Validade strings. The
' ExemploRelatorioPreenchido constructor reads one image file and turns it into a byte array
' before the loop. It fills twenty Ods rows that all share that array, assigns the list as the
' report's DataSource, writes the ToPDF result to disk and opens the file. The DataSource must be
' set before ToPDF is called, and the file must be written before Process.Start opens it.
Imports System.IO
Imports System.Drawing
Imports InovarMais.Reporting

Namespace RelatorioT001
    ''' <summary>
    ''' Each property is a plain get/set over its own backing field with no validation, so Nothing
    ''' and empty strings pass through unchanged to whatever binds to them.
    ''' </summary>
    Public Class Ods

        Private _NomeEscola As String
        Public Property NomeEscola() As String
            Get
                Return _NomeEscola
            End Get
            Set(ByVal value As String)
                _NomeEscola = value
            End Set
        End Property

        Private _NomeRelatorio As String
        Public Property NomeRelatorio() As String
            Get
                Return _NomeRelatorio
            End Get
            Set(ByVal value As String)
                _NomeRelatorio = value
            End Set
        End Property

        Private _Telefone As String
        Public Property Telefone() As String
            Get
                Return _Telefone
            End Get
            Set(ByVal value As String)
                _Telefone = value
            End Set
        End Property

        Private _EMail As String
        Public Property EMail() As String
            Get
                Return _EMail
            End Get
            Set(ByVal value As String)
                _EMail = value
            End Set
        End Property

        Private _Fax As String
        Public Property Fax() As String
            Get
                Return _Fax
            End Get
            Set(ByVal value As String)
                _Fax = value
            End Set
        End Property

        Private _Morada As String
        Public Property Morada() As String
            Get
                Return _Morada
            End Get
            Set(ByVal value As String)
                _Morada = value
            End Set
        End Property

        ''' <summary>
        ''' Held as ready-made text rather than a date, so the caller picks the format; with the
        ''' sample's HH:mm pattern, five past two in the afternoon shows as 14:05 because HH is the
        ''' 24-hour clock.
        ''' </summary>
        Private _DataImpresso As String
        Public Property DataImpresso() As String
            Get
                Return _DataImpresso
            End Get
            Set(ByVal value As String)
                _DataImpresso = value
            End Set
        End Property

        Private _NomeFor As String
        Public Property NomeFor() As String
            Get
                Return _NomeFor
            End Get
            Set(ByVal value As String)
                _NomeFor = value
            End Set
        End Property

        Private _TelefoneFor As String
        Public Property TelefoneFor() As String
            Get
                Return _TelefoneFor
            End Get
            Set(ByVal value As String)
                _TelefoneFor = value
            End Set
        End Property

        Private _EmailFor As String
        Public Property EmailFor() As String
            Get
                Return _EmailFor
            End Get
            Set(ByVal value As String)
                _EmailFor = value
            End Set
        End Property

        ''' <summary>
        ''' A Property with no access modifier in a VB class is Public, so the three logo properties
        ''' are as visible as the others. The array is stored by reference, not copied, so a later
        ''' change to the caller's array shows up here.
        ''' </summary>
        Private _LogotipoEsq As Byte()
        Property LogotipoEsq() As Byte()
            Get
                Return _LogotipoEsq
            End Get
            Set(value As Byte())
                _LogotipoEsq = value
            End Set
        End Property

        Private _LogotipoCentro As Byte()
        Property LogotipoCentro() As Byte()
            Get
                Return _LogotipoCentro
            End Get
            Set(value As Byte())
                _LogotipoCentro = value
            End Set
        End Property

        Private _LogotipoDir As Byte()
        Property LogotipoDir() As Byte()
            Get
                Return _LogotipoDir
            End Get
            Set(value As Byte())
                _LogotipoDir = value
            End Set
        End Property

        ''' <summary>
        ''' Kept as a string, so no date check is done; the sample writes the literal text
        ''' xx-xx-xxxx into it and into ValidadeF.
        ''' </summary>
        Private _ValidadeSS As String
        Public Property ValidadeSS() As String
            Get
                Return _ValidadeSS
            End Get
            Set(ByVal value As String)
                _ValidadeSS = value
            End Set
        End Property

        Private _ValidadeF As String
        Public Property ValidadeF() As String
            Get
                Return _ValidadeF
            End Get
            Set(ByVal value As String)
                _ValidadeF = value
            End Set
        End Property
        Private _Observacoes As String
        Public Property Observacoes() As String
            Get
                Return _Observacoes
            End Get
            Set(ByVal value As String)
                _Observacoes = value
            End Set
        End Property

        Private _TelemovelFor As String
        Public Property TelemovelFor() As String
            Get
                Return _TelemovelFor
            End Get
            Set(ByVal value As String)
                _TelemovelFor = value
            End Set
        End Property

        Private _NIFfor As String
        Public Property NIFfor() As String
            Get
                Return _NIFfor
            End Get
            Set(ByVal value As String)
                _NIFfor = value
            End Set
        End Property

        Private _MoradaFor As String
        Public Property MoradaFor() As String
            Get
                Return _MoradaFor
            End Get
            Set(ByVal value As String)
                _MoradaFor = value
            End Set
        End Property

        Private _IBAN As String
        Public Property IBAN() As String
            Get
                Return _IBAN
            End Get
            Set(ByVal value As String)
                _IBAN = value
            End Set
        End Property

        Private _SWIFT_BIC As String
        Public Property SWIFT_BIC() As String
            Get
                Return _SWIFT_BIC
            End Get
            Set(ByVal value As String)
                _SWIFT_BIC = value
            End Set
        End Property

        Private _FaxFor As String
        Public Property FaxFor() As String
            Get
                Return _FaxFor
            End Get
            Set(ByVal value As String)
                _FaxFor = value
            End Set
        End Property

        Private _NIBFor As String
        Public Property NIBFor() As String
            Get
                Return _NIBFor
            End Get
            Set(ByVal value As String)
                _NIBFor = value
            End Set
        End Property

    End Class

    Public Class ExemploRelatorioPreenchido

        Sub New()

            ' The report object is created first but only receives its data after the list is
            ' complete.
            Dim relatorio As New Relatorio_T001

            '-----Para efeitos de demonstração é carregado um ficheiro para variável imagem
            Dim Imagem As Image
            ' Image.FromFile resolves the relative name against the process's current directory
            ' and throws FileNotFoundException when the file is not there.
            Imagem = Image.FromFile("imagem.png")

            '-----Tranforma a imagem para pixels (Binary) que é o "tipo" aceitado na Base de Dados.
            Dim converter As New ImageConverter()
            ' ConvertTo is typed as Object, which is why each logo assignment below needs a
            ' DirectCast back to Byte(). Converting once outside the loop avoids repeating the
            ' work for each of the twenty rows.
            Dim pixels = converter.ConvertTo(Imagem, GetType(Byte()))
            ' Image.FromFile keeps the file locked until the Image is disposed. The byte array
            ' produced above is a separate object and stays usable after Dispose.
            Imagem.Dispose()


            '------Depois da conversão para pixels é só fazer uma associação em Rep.Designer ao Logotipo
            Dim ListaOds As New List(Of Ods)

            'Permite testar os General Settings que é uma lista com a quantidade de registos passada.
            For i As Integer = 1 To 20

                ' A fresh Ods is needed on every pass; reusing one instance would leave the list
                ' holding twenty references to the same row, all showing the last values set.
                Dim o As New Ods

                With o
                    .NomeEscola = "Escola abc"
                    .Morada = "Morada Qualquer"
                    .Telefone = "Telefone Qualquer"
                    .NomeRelatorio = "T001"
                    ' DateTime.Now is read again on each pass, so rows can show different minutes
                    ' if the clock ticks over during the loop.
                    .DataImpresso = "Impresso em " & DateTime.Now.ToString("dd-MM-yyyy HH:mm")
                    .Fax = "123456789"
                    .EMail = "Mail@qualquer.pt"
                    .FaxFor = "12345"
                    ' Only this field depends on the loop counter, giving For 1 through For 20,
                    ' which makes each row distinguishable in the output.
                    .NomeFor = "For " & i
                    .EmailFor = "f@f.pt"
                    .IBAN = "1"
                    .MoradaFor = "sdfdsfd"
                    .NIFfor = "4354545"
                    .NIBFor = "99999999"
                    .ValidadeF = "xx-xx-xxxx"
                    .TelemovelFor = "9999"
                    .ValidadeSS = "xx-xx-xxxx"
                    .TelefoneFor = "xxxxxx"
                    .SWIFT_BIC = "abc"

                    ' DirectCast throws InvalidCastException if the converter did not return a
                    ' Byte(). All three logos on all twenty rows point to the same single array.
                    .LogotipoEsq = DirectCast(pixels, Byte())
                    .LogotipoCentro = DirectCast(pixels, Byte())
                    .LogotipoDir = DirectCast(pixels, Byte())

                End With


                'Adiciona objeto a lista, tantos quantos os definidos no FOR
                ListaOds.Add(o)

            Next


            'Atribui a informação ao DataSource de Relatório
            relatorio.DataSource = ListaOds

            '------Tem de ser gerado um caminho para apresentação do relatório.
            'Neste caso utiliza a função PDF da Class Extensions (Criada para o efeito)
            File.WriteAllBytes("RelatorioT001.pdf", relatorio.ToPDF)

            'No caso de se pretender passar para outro tipo de Suporte então poderemos utilizar outras extensions.


            '------Caso seja necessário abrir no Acrobat Reader o ficheiro PDF que é utilizado depois em Rep.Designer
            Process.Start("RelatorioT001.pdf")


        End Sub

    End Class

End Namespace
