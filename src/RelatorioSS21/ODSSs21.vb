' Builds the data object a report binds to and shows how to fill and print it. ODSSs21 holds one
' set of school header values and up to three logo images as byte arrays, plus a list of Manuais
' rows. ExemploRelatorioPreenchido fills one instance with sample header values, one logo and 90
' rows. It then assigns the instance as the DataSource of a Relatorio_SS21, writes the ToPDF
' result to disk and opens the file. The list must exist before rows are added, which the
' constructor ensures.
Imports System.IO
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports InovarMais.Reporting

Namespace RelatorioSS21
    ''' <summary>
    ''' A plain property bag. The report reads the header fields once and iterates Lista for the
    ''' detail rows.
    ''' </summary>
    Public Class ODSSs21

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
        Private _DataImpresso As String
        Public Property DataImpresso() As String
            Get
                Return _DataImpresso
            End Get
            Set(ByVal value As String)
                _DataImpresso = value
            End Set
        End Property
        ''' <summary>
        ''' Nested row type for Lista. Every field is a String, including Ano and Ativo, so the
        ''' report shows whatever text the caller stores.
        ''' </summary>
        Public Class Manuais
            Private _Disciplina As String
            Public Property Disciplina() As String
                Get
                    Return _Disciplina
                End Get
                Set(ByVal value As String)
                    _Disciplina = value
                End Set
            End Property
            Private _Titulo As String
            Public Property Titulo() As String
                Get
                    Return _Titulo
                End Get
                Set(ByVal value As String)
                    _Titulo = value
                End Set
            End Property
            Private _ISBN As String
            Public Property ISBN() As String
                Get
                    Return _ISBN
                End Get
                Set(ByVal value As String)
                    _ISBN = value
                End Set
            End Property
            Private _Ano As String
            Public Property Ano() As String
                Get
                    Return _Ano
                End Get
                Set(ByVal value As String)
                    _Ano = value
                End Set
            End Property
            Private _Ativo As String
            Public Property Ativo() As String
                Get
                    Return _Ativo
                End Get
                Set(ByVal value As String)
                    _Ativo = value
                End Set
            End Property
            ''' <summary>
            ''' A per-row copy of the school name, separate from the outer NomeEscola header field.
            ''' </summary>
            Private _NomeEscola As String
            Public Property NomeEscola() As String
                Get
                    Return _NomeEscola
                End Get
                Set(ByVal value As String)
                    _NomeEscola = value
                End Set
            End Property

        End Class

        ''' <summary>
        ''' Creates an empty list so callers can call Lista.Add straight away. Assigning Nothing
        ''' through the setter later would make Add fail.
        ''' </summary>
        Public Sub New()
            Me.Lista = New List(Of Manuais)
        End Sub

        ''' <summary>
        ''' Replacing the list through the setter swaps out all rows at once. Nothing here copies
        ''' the incoming list.
        ''' </summary>
        Private _Lista As List(Of Manuais)
        Public Property Lista() As List(Of Manuais)
            Get
                Return _Lista
            End Get
            Set(ByVal value As List(Of Manuais))
                _Lista = value
            End Set
        End Property
        ''' <summary>
        ''' Each logo slot is raw image bytes. A slot left unset stays Nothing, as the centre and
        ''' right slots do in the example below.
        ''' </summary>
        Private _LogotipoEsq As Byte()
        Public Property LogotipoEsq() As Byte()
            Get
                Return _LogotipoEsq
            End Get
            Set(ByVal value As Byte())
                _LogotipoEsq = value
            End Set
        End Property
        Private _LogotipoCentro As Byte()
        Public Property LogotipoCentro() As Byte()
            Get
                Return _LogotipoCentro
            End Get
            Set(ByVal value As Byte())
                _LogotipoCentro = value
            End Set
        End Property
        Private _LogotipoDir As Byte()
        Public Property LogotipoDir() As Byte()
            Get
                Return _LogotipoDir
            End Get
            Set(ByVal value As Byte())
                _LogotipoDir = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Runs the whole flow in its constructor, so creating an instance writes and opens a PDF.
    ''' </summary>
    Public Class ExemploRelatorioPreenchido


        Public Sub New()

            Dim Relatorio As New Relatorio_SS21

            Dim ODS As New ODSSs21()
            ' Reads from a relative path, so the file must sit in the process's current working
            ' directory.
            Dim Logo As Image = Image.FromFile("imagem.png")
            Dim Conversor As ImageConverter = New ImageConverter()
            ' ImageConverter serialises the loaded image to a Byte array. That array is what the
            ' logo properties hold.
            Dim imgArray As Object = Conversor.ConvertTo(Logo, GetType(Byte()))
            ' The bytes already exist, so the image can be disposed here, which releases its hold
            ' on the file.
            Logo.Dispose()


            With (ODS)
                .NomeEscola = "Escola abc"
                .Morada = "Morada Qualquer"
                .Telefone = "Telefone Qualquer"
                .NomeRelatorio = "SS21"
                ' The timestamp is day-month-year with a 24-hour time, formatted with the current
                ' culture.
                .DataImpresso = "Impresso em " + System.DateTime.Now.ToString("dd-MM-yyyy HH:mm")
                .Fax = "123456789"
                .EMail = "Mail@qualquer.pt"
                ' The Object from ConvertTo needs a cast to Byte() before it fits the property.
                .LogotipoEsq = CType(imgArray, Byte())
            End With

            ' Each pass adds one row, so the list ends with 90 entries.
            For i As Integer = 1 To 90
                Dim Manual As New ODSSs21.Manuais
                With (Manual)
                    ' The index is appended so rows can be told apart: with i = 7, Disciplina ends
                    ' in "uytutuyt7" and Titulo is "Titulo 7".
                    .Disciplina = "Disciplina dgdfgfdgfdgf sdfsdfdsfdsfds fdgfdgfdgdfgfd fdgdfg uytutuyt" + CStr(i)
                    .Titulo = "Titulo " + CStr(i)
                    .Ano = "1"
                    .Ativo = "Sim"
                    .ISBN = "xxxx-xxx-x-xxxx-x"
                    .NomeEscola = "Nome da Escola XPTO 123456789 Completo"
                End With
                ' Adds to the list the ODSSs21 constructor created.
                ODS.Lista.Add(Manual)

            Next i


            ' The report receives the whole object, so its bindings see both the header properties
            ' and Lista.
            Relatorio.DataSource = ODS

            ' Overwrites any existing file of this name in the working directory.
            File.WriteAllBytes("RelatorioSS21.pdf", Relatorio.ToPDF)
            ' Opening a file path through Process.Start relies on the system's handler for .pdf
            ' files.
            Process.Start("RelatorioSS21.pdf")

        End Sub
    End Class
End Namespace
