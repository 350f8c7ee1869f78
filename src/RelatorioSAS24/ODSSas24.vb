' Carries one row of data for the SAS24 report as a plain object whose public properties each read
' and write a matching private field, with no checks, defaults or conversions. Values are kept
' exactly as given, so Nothing or empty text passes straight through to whatever binds to them.
' Almost everything is text, including identifiers, the academic year and dates, which callers
' must format before assigning them. Only the three logo properties hold raw bytes. Callers fill
' an instance property by property and add it to a list that becomes a report's DataSource.
Namespace RelatorioSAS24
    
    Public Class ODSSas24
        
        Private _NomeEscola As String
        
        Private _NomeRelatorio As String
        
        Private _Telefone As String
        
        Private _EMail As String
        
        Private _Fax As String
        
        Private _Morada As String
        
        ''' <summary>
        ''' Holds the whole printed-on caption, prefix included, as text rather than a date, so its
        ''' time is fixed when the caller builds the string.
        ''' </summary>
        Private _DataImpresso As String
        
        Private _Ano As String
        
        Private _Turma As String
        
        Private _Aluno As String
        
        ''' <summary>
        ''' Processo is text even when it holds a number, so an integer assigned to it becomes its
        ''' digits. A text comparison then puts "10" before "2".
        ''' </summary>
        Private _Processo As String
        
        Private _IdAluno As String
        
        Private _AnoLetivo As String
        
        Private _Titulo As String
        
        Private _Disciplina As String
        
        ''' <summary>
        ''' Free text with no date parsing, which is why placeholder values such as "xx-xx-xxxx" are
        ''' accepted.
        ''' </summary>
        Private _DataRequisicao As String
        
        ''' <summary>
        ''' A combined year, class and school caption kept apart from Ano and Turma. Nothing here
        ''' keeps it consistent with them, so callers must set all three together.
        ''' </summary>
        Private _InfoAnoTurmaEscola As String
        
        ''' <summary>
        ''' Logo image bytes. The sample never sets these, so they stay Nothing unless a caller
        ''' assigns them.
        ''' </summary>
        Private _LogotipoEsq As Byte()
        
        Private _LogotipoCentro As Byte()
        
        Private _LogotipoDir As Byte()
        
        Public Property NomeEscola() As String
            Get
                Return Me._NomeEscola
            End Get
            Set
                Me._NomeEscola = value
            End Set
        End Property
        
        Public Property NomeRelatorio() As String
            Get
                Return Me._NomeRelatorio
            End Get
            Set
                Me._NomeRelatorio = value
            End Set
        End Property
        
        Public Property Telefone() As String
            Get
                Return Me._Telefone
            End Get
            Set
                Me._Telefone = value
            End Set
        End Property
        
        Public Property EMail() As String
            Get
                Return Me._EMail
            End Get
            Set
                Me._EMail = value
            End Set
        End Property
        
        Public Property Fax() As String
            Get
                Return Me._Fax
            End Get
            Set
                Me._Fax = value
            End Set
        End Property
        
        Public Property Morada() As String
            Get
                Return Me._Morada
            End Get
            Set
                Me._Morada = value
            End Set
        End Property
        
        Public Property DataImpresso() As String
            Get
                Return Me._DataImpresso
            End Get
            Set
                Me._DataImpresso = value
            End Set
        End Property
        
        Public Property Ano() As String
            Get
                Return Me._Ano
            End Get
            Set
                Me._Ano = value
            End Set
        End Property
        
        Public Property Turma() As String
            Get
                Return Me._Turma
            End Get
            Set
                Me._Turma = value
            End Set
        End Property
        
        Public Property Aluno() As String
            Get
                Return Me._Aluno
            End Get
            Set
                Me._Aluno = value
            End Set
        End Property
        
        Public Property Processo() As String
            Get
                Return Me._Processo
            End Get
            Set
                Me._Processo = value
            End Set
        End Property
        
        ''' <summary>
        ''' IdAluno is a String like Processo, so it has no numeric range. The sample gives two rows
        ''' identifier "1", and nothing here rejects duplicates.
        ''' </summary>
        Public Property IdAluno() As String
            Get
                Return Me._IdAluno
            End Get
            Set
                Me._IdAluno = value
            End Set
        End Property
        
        Public Property AnoLetivo() As String
            Get
                Return Me._AnoLetivo
            End Get
            Set
                Me._AnoLetivo = value
            End Set
        End Property
        
        Public Property Titulo() As String
            Get
                Return Me._Titulo
            End Get
            Set
                Me._Titulo = value
            End Set
        End Property
        
        Public Property Disciplina() As String
            Get
                Return Me._Disciplina
            End Get
            Set
                Me._Disciplina = value
            End Set
        End Property
        
        Public Property DataRequisicao() As String
            Get
                Return Me._DataRequisicao
            End Get
            Set
                Me._DataRequisicao = value
            End Set
        End Property
        
        Public Property InfoAnoTurmaEscola() As String
            Get
                Return Me._InfoAnoTurmaEscola
            End Get
            Set
                Me._InfoAnoTurmaEscola = value
            End Set
        End Property
        
        ''' <summary>
        ''' Get returns the stored array itself rather than a copy, so changing its elements after
        ''' assignment also changes what the report later reads. The same holds for the other two
        ''' logo properties.
        ''' </summary>
        Public Property LogotipoEsq() As Byte()
            Get
                Return Me._LogotipoEsq
            End Get
            Set
                Me._LogotipoEsq = value
            End Set
        End Property
        
        Public Property LogotipoCentro() As Byte()
            Get
                Return Me._LogotipoCentro
            End Get
            Set
                Me._LogotipoCentro = value
            End Set
        End Property
        
        Public Property LogotipoDir() As Byte()
            Get
                Return Me._LogotipoDir
            End Get
            Set
                Me._LogotipoDir = value
            End Set
        End Property
    End Class
    
End Namespace
