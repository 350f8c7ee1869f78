' Holds the data bound to the SAS18 report. One ODSSas18 instance carries the header text for the
' school, the student and the summary counts, plus three logo images as byte arrays. It also holds
' a Lista of Manuais rows, one object per listed row. Every property is a plain get/set over its
' backing field, so values arrive already formatted as text and nothing is validated or converted
' here. The constructor creates an empty Lista so callers can Add rows straight away; the other
' fields start as Nothing until assigned.
Namespace RelatorioSAS18
Public Class ODSSas18

#Region "Construtor"
    ''' <summary>
    ''' Only Lista is initialised here. String and logo fields stay Nothing, so any field a caller
    ''' skips reaches the report as Nothing, not as an empty string.
    ''' </summary>
    Public Sub New()
        Lista = New List(Of Manuais)
    End Sub
#End Region

#Region "Variaveis"

    ''' <summary>
    ''' All header values are stored as display text. Amounts and counts come in preformatted, for
    ''' example "10,00" with a comma as decimal separator, and no arithmetic is done on them here.
    ''' </summary>
    Private _NomeEscola As String
    Private _NomeRelatorio As String
    Private _Telefone As String
    Private _EMail As String
    Private _Fax As String
    Private _Morada As String
    ''' <summary>
    ''' Holds a whole caption rather than a date value; the sample stores "Impresso em " followed by
    ''' the formatted timestamp.
    ''' </summary>
    Private _DataImpresso As String
    Private _Ano As String
    Private _Turma As String
    Private _Processo As String
    Private _Aluno As String
    Private _Escola As String
    Private _Escalao As String
    Private _DataEmissao As String
    Private _Comparticipacao As String
    Private _AnoLetivo As String
    ''' <summary>
    ''' Totals are kept as separate strings and are never computed from Lista, so whoever fills
    ''' Lista must also set these to match the rows.
    ''' </summary>
    Private _Totais As String
    Private _TotalComparticipacao As String
    ''' <summary>
    ''' Counts of returned and still-to-return items are stored as text, such as "0" in the sample.
    ''' </summary>
    Private _ManuaisDevolvidos As String
    Private _ManuaisDevolver As String
    ''' <summary>
    ''' Lista returns this same instance rather than a copy, so callers add rows to it directly
    ''' through the getter.
    ''' </summary>
    Private _Lista As List(Of Manuais)
    ''' <summary>
    ''' Raw image bytes with no format check; the sample sets none of the three, so they can remain
    ''' Nothing.
    ''' </summary>
    Private _LogotipoEsq As Byte()
    Private _LogotipoCentro As Byte()
    Private _LogotipoDir As Byte()
#End Region

#Region "Encapsulamento"
    ''' <summary>
    ''' Each property below passes straight through to its backing field with no checks, so Nothing
    ''' or any text is accepted as given.
    ''' </summary>
    Public Property NomeEscola() As String
        Get
            Return _NomeEscola
        End Get
        Set(ByVal value As String)
            _NomeEscola = value
        End Set
    End Property

    Public Property NomeRelatorio() As String
        Get
            Return _NomeRelatorio
        End Get
        Set(ByVal value As String)
            _NomeRelatorio = value
        End Set
    End Property

    Public Property Telefone() As String
        Get
            Return _Telefone
        End Get
        Set(ByVal value As String)
            _Telefone = value
        End Set
    End Property

    Public Property EMail() As String
        Get
            Return _EMail
        End Get
        Set(ByVal value As String)
            _EMail = value
        End Set
    End Property

    Public Property Fax() As String
        Get
            Return _Fax
        End Get
        Set(ByVal value As String)
            _Fax = value
        End Set
    End Property

    Public Property Morada() As String
        Get
            Return _Morada
        End Get
        Set(ByVal value As String)
            _Morada = value
        End Set
    End Property

    Public Property DataImpresso() As String
        Get
            Return _DataImpresso
        End Get
        Set(ByVal value As String)
            _DataImpresso = value
        End Set
    End Property

    Public Property Ano() As String
        Get
            Return _Ano
        End Get
        Set(ByVal value As String)
            _Ano = value
        End Set
    End Property

    Public Property Turma() As String
        Get
            Return _Turma
        End Get
        Set(ByVal value As String)
            _Turma = value
        End Set
    End Property

    Public Property Processo() As String
        Get
            Return _Processo
        End Get
        Set(ByVal value As String)
            _Processo = value
        End Set
    End Property

    Public Property Aluno() As String
        Get
            Return _Aluno
        End Get
        Set(ByVal value As String)
            _Aluno = value
        End Set
    End Property

    Public Property Escola() As String
        Get
            Return _Escola
        End Get
        Set(ByVal value As String)
            _Escola = value
        End Set
    End Property

    Public Property Escalao() As String
        Get
            Return _Escalao
        End Get
        Set(ByVal value As String)
            _Escalao = value
        End Set
    End Property

    Public Property DataEmissao() As String
        Get
            Return _DataEmissao
        End Get
        Set(ByVal value As String)
            _DataEmissao = value
        End Set
    End Property

    Public Property Comparticipacao() As String
        Get
            Return _Comparticipacao
        End Get
        Set(ByVal value As String)
            _Comparticipacao = value
        End Set
    End Property

    Public Property AnoLetivo() As String
        Get
            Return _AnoLetivo
        End Get
        Set(ByVal value As String)
            _AnoLetivo = value
        End Set
    End Property

    Public Property Totais() As String
        Get
            Return _Totais
        End Get
        Set(ByVal value As String)
            _Totais = value
        End Set
    End Property

    Public Property TotalComparticipacao() As String
        Get
            Return _TotalComparticipacao
        End Get
        Set(ByVal value As String)
            _TotalComparticipacao = value
        End Set
    End Property

    Public Property ManuaisDevolvidos() As String
        Get
            Return _ManuaisDevolvidos
        End Get
        Set(ByVal value As String)
            _ManuaisDevolvidos = value
        End Set
    End Property

    Public Property ManuaisDevolver() As String
        Get
            Return _ManuaisDevolver
        End Get
        Set(ByVal value As String)
            _ManuaisDevolver = value
        End Set
    End Property

    ''' <summary>
    ''' The setter accepts any list, including Nothing. After Nothing is assigned, a following
    ''' Lista.Add throws NullReferenceException, because only the constructor creates a list.
    ''' </summary>
    Public Property Lista() As List(Of Manuais)
        Get
            Return _Lista
        End Get
        Set(ByVal value As List(Of Manuais))
            _Lista = value
        End Set
    End Property

    Public Property LogotipoEsq() As Byte()
        Get
            Return _LogotipoEsq
        End Get
        Set(ByVal value As Byte())
            _LogotipoEsq = value
        End Set
    End Property

    Public Property LogotipoCentro() As Byte()
        Get
            Return _LogotipoCentro
        End Get
        Set(ByVal value As Byte())
            _LogotipoCentro = value
        End Set
    End Property

    Public Property LogotipoDir() As Byte()
        Get
            Return _LogotipoDir
        End Get
        Set(ByVal value As Byte())
            _LogotipoDir = value
        End Set
    End Property


#End Region

#Region "Classes Internas"
    ''' <summary>
    ''' One row of the detail list. Like the header, every column is a string, so Num holds the row
    ''' number as text (the sample writes "1" through "50") and Valor holds a preformatted amount.
    ''' </summary>
    Public Class Manuais
        Private _Num As String
        Private _Titulo As String
        Private _Disciplina As String
        Private _Ano As String
        Private _Estado As String
        Private _Valor As String
        Private _Subsidio As String
        Private _Devolucao As String
        ''' <summary>
        ''' Bolsa is the only row field the sample leaves unset, so there it stays Nothing.
        ''' </summary>
        Private _Bolsa As String

        Public Property Num() As String
            Get
                Return _Num
            End Get
            Set(ByVal value As String)
                _Num = value
            End Set
        End Property

        Public Property Titulo() As String
            Get
                Return _Titulo
            End Get
            Set(ByVal value As String)
                _Titulo = value
            End Set
        End Property
        Public Property Disciplina() As String
            Get
                Return _Disciplina
            End Get
            Set(ByVal value As String)
                _Disciplina = value
            End Set
        End Property

        ''' <summary>
        ''' This Ano belongs to each row and is independent of the header Ano on ODSSas18; the
        ''' sample puts "11" here and "1º" in the header.
        ''' </summary>
        Public Property Ano() As String
            Get
                Return _Ano
            End Get
            Set(ByVal value As String)
                _Ano = value
            End Set
        End Property

        Public Property Estado() As String
            Get
                Return _Estado
            End Get
            Set(ByVal value As String)
                _Estado = value
            End Set
        End Property

        Public Property Valor() As String
            Get
                Return _Valor
            End Get
            Set(ByVal value As String)
                _Valor = value
            End Set
        End Property

        ''' <summary>
        ''' Subsidio is free text; the sample stores "1" in it, and nothing here restricts it to a
        ''' flag or a number.
        ''' </summary>
        Public Property Subsidio() As String
            Get
                Return _Subsidio
            End Get
            Set(ByVal value As String)
                _Subsidio = value
            End Set
        End Property

        Public Property Devolucao() As String
            Get
                Return _Devolucao
            End Get
            Set(ByVal value As String)
                _Devolucao = value
            End Set
        End Property

        ''' <summary>
        ''' Like the other row properties, this is a plain pass-through with no default, so it reads
        ''' Nothing until a caller sets it.
        ''' </summary>
        Public Property Bolsa() As String
            Get
                Return _Bolsa
            End Get
            Set(ByVal value As String)
                _Bolsa = value
            End Set
        End Property
    End Class
#End Region

End Class
End Namespace
