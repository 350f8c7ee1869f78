' Holds the data for one report: header text fields, a list of item rows of the nested Manuais
' type, and three optional logo images. A caller fills the header properties, adds one Manuais
' object per row to Lista, and then hands the whole object over, as the example code does by
' assigning it to Report.DataSource before calling ToPDF. The class has no behaviour of its own.
' Every value is kept exactly as the caller sets it.
Imports System.Collections.Generic

Namespace RelatorioSAS20a
Public Class ODSSas20a
    ''' <summary>
    ''' Each header property from here down is a plain get/set over a private field. There is no
    ''' validation, trimming or defaulting, so Nothing, an empty string or any text passes through
    ''' unchanged to whatever reads the object.
    ''' </summary>
    Public Property NomeEscola() As String
        Get
            Return m_NomeEscola
        End Get
        Set(value As String)
            m_NomeEscola = value
        End Set
    End Property
    Private m_NomeEscola As String
Public Property NomeRelatorio() As String
	Get
		Return m_NomeRelatorio
	End Get
	Set(value As String)
		m_NomeRelatorio = Value
	End Set
End Property
Private m_NomeRelatorio As String
Public Property Telefone() As String
	Get
		Return m_Telefone
	End Get
	Set(value As String)
		m_Telefone = Value
	End Set
End Property
Private m_Telefone As String
Public Property EMail() As String
	Get
		Return m_eMail
	End Get
	Set(value As String)
		m_eMail = Value
	End Set
End Property
Private m_eMail As String
Public Property Fax() As String
	Get
		Return m_Fax
	End Get
	Set(value As String)
		m_Fax = Value
	End Set
End Property
Private m_Fax As String
''' <summary>
''' Nothing is accepted here like any other value, and the class does not substitute a placeholder
''' for it, so handling a missing address is left to the report side.
''' </summary>
Public Property Morada() As String
	Get
		Return m_Morada
	End Get
	Set(value As String)
		m_Morada = Value
	End Set
End Property
Private m_Morada As String
''' <summary>
''' The value is stored as finished text. The example builds "Impresso em " plus the current time
''' formatted as dd-MM-yyyy HH:mm, so any date formatting must happen before assignment.
''' </summary>
Public Property DataImpresso() As String
	Get
		Return m_DataImpresso
	End Get
	Set(value As String)
		m_DataImpresso = Value
	End Set
End Property
Private m_DataImpresso As String
    Public Property Ano() As String
        Get
            Return m_Ano
        End Get
        Set(value As String)
            m_Ano = value
        End Set
    End Property
    Private m_Ano As String
    Public Property Turma() As String
        Get
            Return m_Turma
        End Get
        Set(value As String)
            m_Turma = value
        End Set
    End Property
    Private m_Turma As String

    Public Property Processo() As String
        Get
            Return m_processo
        End Get
        Set(value As String)
            m_processo = value
        End Set
    End Property
    Private m_processo As String

    Public Property Aluno() As String
        Get
            Return m_Aluno
        End Get
        Set(value As String)
            m_Aluno = value
        End Set
    End Property
    Private m_Aluno As String
    Public Property Escola() As String
        Get
            Return m_Escola
        End Get
        Set(value As String)
            m_Escola = value
        End Set
    End Property
    Private m_Escola As String

    Public Property Escalao() As String
        Get
            Return m_Escalao
        End Get
        Set(value As String)
            m_Escalao = value
        End Set
    End Property
    Private m_Escalao As String
    Public Property DataEmissao() As String
        Get
            Return m_dataemissao
        End Get
        Set(value As String)
            m_dataemissao = value
        End Set
    End Property
    Private m_dataemissao As String
    ''' <summary>
    ''' Amounts are kept as preformatted strings, not numbers. The example passes "10,00", with a
    ''' comma as the decimal separator, and nothing here parses or reformats it.
    ''' </summary>
    Public Property Comparticipacao() As String
        Get
            Return m_Comparticipacao
        End Get
        Set(value As String)
            m_Comparticipacao = value
        End Set
    End Property
    Private m_Comparticipacao As String

    Public Property AnoLetivo() As String
        Get
            Return m_anoletivo
        End Get
        Set(value As String)
            m_anoletivo = value
        End Set
    End Property
    Private m_anoletivo As String
    ''' <summary>
    ''' This class never computes totals from Lista. Totais and TotalComparticipacao hold only what
    ''' a caller sets, and stay Nothing if none is set, so they can disagree with the rows unless
    ''' the caller sums them.
    ''' </summary>
    Public Property Totais() As String
        Get
            Return m_Totais
        End Get
        Set(value As String)
            m_Totais = value
        End Set
    End Property
    Private m_Totais As String
    Public Property TotalComparticipacao() As String
        Get
            Return m_TotalComparticipacao
        End Get
        Set(value As String)
            m_TotalComparticipacao = value
        End Set
    End Property
    Private m_TotalComparticipacao As String
    Public Property Saldo() As String
        Get
            Return m_Saldo
        End Get
        Set(value As String)
            m_Saldo = value
        End Set
    End Property
    Private m_Saldo As String
    ''' <summary>
    ''' One row of the report's item table. An instance is created per item and appended to the
    ''' outer Lista. Its fields are independent strings with no link back to the header.
    ''' </summary>
    Public Class Manuais

        ''' <summary>
        ''' Num is typed String. When an Integer is assigned, as the example loop does with its
        ''' counter, it is stored as its text, so 7 becomes "7".
        ''' </summary>
        Public Property Num() As String
            Get
                Return m_num
            End Get
            Set(value As String)
                m_num = value
            End Set
        End Property
        Private m_num As String
        Public Property Titulo() As String
            Get
                Return m_Titulo
            End Get
            Set(value As String)
                m_Titulo = value
            End Set
        End Property
        Private m_Titulo As String
        Public Property Disciplina() As String
            Get
                Return m_Disciplina
            End Get
            Set(value As String)
                m_Disciplina = value
            End Set
        End Property
        Private m_Disciplina As String

        Public Property ISBN() As String
            Get
                Return m_ISBN
            End Get
            Set(value As String)
                m_ISBN = value
            End Set
        End Property
        Private m_ISBN As String

        Public Property Estado() As String
            Get
                Return m_estado
            End Get
            Set(value As String)
                m_estado = value
            End Set
        End Property
        Private m_estado As String
        Public Property Valor() As String
            Get
                Return m_valor
            End Get
            Set(value As String)
                m_valor = value
            End Set
        End Property
        Private m_valor As String
        Public Property Subsidio() As String
            Get
                Return m_subsidio
            End Get
            Set(value As String)
                m_subsidio = value
            End Set
        End Property
        Private m_subsidio As String
        Public Property Devolucao() As String
            Get
                Return m_devolucao
            End Get
            Set(value As String)
                m_devolucao = value
            End Set
        End Property
        Private m_devolucao As String

        Public Property Bolsa() As String
            Get
                Return m_bolsa
            End Get
            Set(value As String)
                m_bolsa = value
            End Set
        End Property
        Private m_bolsa As String
    End Class
    ''' <summary>
    ''' Initialised with a new empty list for every ODSSas20a, so callers can call Add straight
    ''' away. The list keeps rows in the order they were added; the example adds 50 rows numbered 1
    ''' to 50.
    ''' </summary>
    Public Property Lista() As List(Of Manuais) = New List(Of Manuais)()

    ''' <summary>
    ''' The three logo properties hold raw image bytes as given. Each is Nothing until set, and the
    ''' example code sets none of them.
    ''' </summary>
    Public Property LogotipoEsq() As Byte()
        Get
            Return m_LogotipoEsq
        End Get
        Set(value As Byte())
            m_LogotipoEsq = Value
        End Set
    End Property
    Private m_LogotipoEsq As Byte()
    Public Property LogotipoCentro() As Byte()
        Get
            Return m_LogotipoCentro
        End Get
        Set(value As Byte())
            m_LogotipoCentro = Value
        End Set
    End Property
    Private m_LogotipoCentro As Byte()
    Public Property LogotipoDir() As Byte()
        Get
            Return m_LogotipoDir
        End Get
        Set(value As Byte())
            m_LogotipoDir = Value
        End Set
    End Property
    Private m_LogotipoDir As Byte()
    ''' <summary>
    ''' Like the other header text, this stays Nothing unless a caller assigns it, and the example
    ''' code leaves it unset.
    ''' </summary>
    Public Property NCompromisso() As String
        Get
            Return m_NCompromisso
        End Get
        Set(value As String)
            m_NCompromisso = value
        End Set
    End Property
    Private m_NCompromisso As String
    Public Property NFatura() As String
        Get
            Return m_NFatura
        End Get
        Set(value As String)
            m_NFatura = value
        End Set
    End Property
    Private m_NFatura As String

End Class
End Namespace
