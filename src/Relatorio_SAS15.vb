' Fills a Telerik report from one Dados record of strings and logo byte arrays. The constructor
' first runs InitializeComponent, then assigns the record as DataSource and copies its string
' fields one by one into same-named text boxes. For three fields (DataNasc, CodPostalAluno,
' CodPostalEnc), an empty value is then swapped for an underscore pattern drawn above a solid
' bottom border. Those checks must follow the plain copies, because they overwrite the Value those
' copies set. Option Strict On rules out implicit narrowing conversions, so every assignment here
' is String to a text box Value.
Option Explicit On
Option Strict On

Imports Telerik.Reporting


Partial Public Class Relatorio_SAS15
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' A plain data holder nested in the report: each property only stores and returns its backing
    ''' field, with no checks. Properties written without an access modifier are Public in a VB
    ''' class, so they are just as visible as the few declared Public explicitly. The constructor
    ''' reads none of the three logo arrays itself.
    ''' </summary>
    Public Class Dados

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

        Private _AgregFamiliar As String
        Property AgregFamiliar() As String
            Get
                Return _AgregFamiliar
            End Get
            Set(value As String)
                _AgregFamiliar = value
            End Set
        End Property

        ''' <summary>
        ''' AnoFreqDigito1 and AnoFreqDigito2 are two independent strings with no length or content
        ''' check, each copied to its own text box.
        ''' </summary>
        Private _AnoFreqDigito1 As String
        Property AnoFreqDigito1() As String
            Get
                Return _AnoFreqDigito1
            End Get
            Set(value As String)
                _AnoFreqDigito1 = value
            End Set
        End Property

        Private _AnoFreqDigito2 As String
        Property AnoFreqDigito2() As String
            Get
                Return _AnoFreqDigito2
            End Get
            Set(value As String)
                _AnoFreqDigito2 = value
            End Set
        End Property

        Private _AnoFrequenta As String
        Property AnoFrequenta() As String
            Get
                Return _AnoFrequenta
            End Get
            Set(value As String)
                _AnoFrequenta = value
            End Set
        End Property

        Private _AnoLetivo As String
        Property AnoLetivo() As String
            Get
                Return _AnoLetivo
            End Get
            Set(value As String)
                _AnoLetivo = value
            End Set
        End Property

        Private _CodPostalAluno As String
        Property CodPostalAluno() As String
            Get
                Return _CodPostalAluno
            End Get
            Set(value As String)
                _CodPostalAluno = value
            End Set
        End Property

        Private _CodPostalEnc As String
        Property CodPostalEnc() As String
            Get
                Return _CodPostalEnc
            End Get
            Set(value As String)
                _CodPostalEnc = value
            End Set
        End Property

        Private _Concelho As String
        Property Concelho() As String
            Get
                Return _Concelho
            End Get
            Set(value As String)
                _Concelho = value
            End Set
        End Property

        Private _ConcelhoEstab As String
        Property ConcelhoEstab() As String
            Get
                Return _ConcelhoEstab
            End Get
            Set(value As String)
                _ConcelhoEstab = value
            End Set
        End Property

        Private _ConcelhoEstabFreq As String
        Property ConcelhoEstabFreq() As String
            Get
                Return _ConcelhoEstabFreq
            End Get
            Set(value As String)
                _ConcelhoEstabFreq = value
            End Set
        End Property

        Private _DiretorTurma As String
        Property DiretorTurma() As String
            Get
                Return _DiretorTurma
            End Get
            Set(value As String)
                _DiretorTurma = value
            End Set
        End Property

        Private _EncEducacao As String
        Property EncEducacao() As String
            Get
                Return _EncEducacao
            End Get
            Set(value As String)
                _EncEducacao = value
            End Set
        End Property

        Private _EnderecoEnc As String
        Property EnderecoEnc() As String
            Get
                Return _EnderecoEnc
            End Get
            Set(value As String)
                _EnderecoEnc = value
            End Set
        End Property

        Private _EstabFrequenta As String
        Property EstabFrequenta() As String
            Get
                Return _EstabFrequenta
            End Get
            Set(value As String)
                _EstabFrequenta = value
            End Set
        End Property

        Private _EstabFrequentar As String
        Property EstabFrequentar() As String
            Get
                Return _EstabFrequentar
            End Get
            Set(value As String)
                _EstabFrequentar = value
            End Set
        End Property

        Private _Fax As String
        Property Fax() As String
            Get
                Return _Fax
            End Get
            Set(value As String)
                _Fax = value
            End Set
        End Property

        Private _NaturalFeguesiaAluno As String
        Public Property NaturalFeguesiaAluno() As String
            Get
                Return _NaturalFeguesiaAluno
            End Get
            Set(ByVal value As String)
                _NaturalFeguesiaAluno = value
            End Set
        End Property

        Private _Impresso As String
        Property Impresso() As String
            Get
                Return _Impresso
            End Get
            Set(value As String)
                _Impresso = value
            End Set
        End Property

        Private _InfoDir1 As String
        Property InfoDir1() As String
            Get
                Return _InfoDir1
            End Get
            Set(value As String)
                _InfoDir1 = value
            End Set
        End Property

        Private _InfoDir2 As String
        Property InfoDir2() As String
            Get
                Return _InfoDir2
            End Get
            Set(value As String)
                _InfoDir2 = value
            End Set
        End Property

        Private _InfoDir3 As String
        Property InfoDir3() As String
            Get
                Return _InfoDir3
            End Get
            Set(value As String)
                _InfoDir3 = value
            End Set
        End Property

        Private _InfoDiretorTurma As String
        Property InfoDiretorTurma() As String
            Get
                Return _InfoDiretorTurma
            End Get
            Set(value As String)
                _InfoDiretorTurma = value
            End Set
        End Property

        Private _InfoSase As String
        Property InfoSase() As String
            Get
                Return _InfoSase
            End Get
            Set(value As String)
                _InfoSase = value
            End Set
        End Property

        Private _InfoSase1 As String
        Property InfoSase1() As String
            Get
                Return _InfoSase1
            End Get
            Set(value As String)
                _InfoSase1 = value
            End Set
        End Property

        ''' <summary>
        ''' IsencaoPropSim and IsenPropNao are separate strings, and nothing in this class stops
        ''' both or neither from being filled.
        ''' </summary>
        Private _IsencaoPropSim As String
        Property IsencaoPropSim() As String
            Get
                Return _IsencaoPropSim
            End Get
            Set(value As String)
                _IsencaoPropSim = value
            End Set
        End Property


        Private _IsenPropNao As String
        Property IsenPropNao() As String
            Get
                Return _IsenPropNao
            End Get
            Set(value As String)
                _IsenPropNao = value
            End Set
        End Property


        Private _EscalaoAbono As String
        Property EscalaoAbono() As String
            Get
                Return _EscalaoAbono
            End Get
            Set(value As String)
                _EscalaoAbono = value
            End Set
        End Property


        Private _LocalEstab As String
        Property LocalEstab() As String
            Get
                Return _LocalEstab
            End Get
            Set(value As String)
                _LocalEstab = value
            End Set
        End Property
        Private _LocalEstabFreq As String
        Property LocalEstabFreq() As String
            Get
                Return _LocalEstabFreq
            End Get
            Set(value As String)
                _LocalEstabFreq = value
            End Set
        End Property
        ''' <summary>
        ''' The constructor sets no text box from this property or from LocalidadeAluno; both are
        ''' otherwise reachable only through the object assigned as DataSource.
        ''' </summary>
        Private _LocalidadeEnc As String
        Property LocalidadeEnc() As String
            Get
                Return _LocalidadeEnc
            End Get
            Set(value As String)
                _LocalidadeEnc = value
            End Set
        End Property

        Private _LocalidadeAluno As String
        Property LocalidadeAluno() As String
            Get
                Return _LocalidadeAluno
            End Get
            Set(value As String)
                _LocalidadeAluno = value
            End Set
        End Property

        Private _Mail As String
        Property Mail() As String
            Get
                Return _Mail
            End Get
            Set(value As String)
                _Mail = value
            End Set
        End Property

        Private _Morada As String
        Property Morada() As String
            Get
                Return _Morada
            End Get
            Set(value As String)
                _Morada = value
            End Set
        End Property

        Private _NomeAluno As String
        Property NomeAluno() As String
            Get
                Return _NomeAluno
            End Get
            Set(value As String)
                _NomeAluno = value
            End Set
        End Property

        Private _NomeEscola As String
        Property NomeEscola() As String
            Get
                Return _NomeEscola
            End Get
            Set(value As String)
                _NomeEscola = value
            End Set
        End Property

        Private _NomeMae As String
        Property NomeMae() As String
            Get
                Return _NomeMae
            End Get
            Set(value As String)
                _NomeMae = value
            End Set
        End Property

        Private _NomePai As String
        Property NomePai() As String
            Get
                Return _NomePai
            End Get
            Set(value As String)
                _NomePai = value
            End Set
        End Property

        Private _NomeRelatorio As String
        Property NomeRelatorio() As String
            Get
                Return _NomeRelatorio
            End Get
            Set(value As String)
                _NomeRelatorio = value
            End Set
        End Property

        Private _NumProc As String
        Property NumProc() As String
            Get
                Return _NumProc
            End Get
            Set(value As String)
                _NumProc = value
            End Set
        End Property

        Private _Tecnico As String
        Property Tecnico() As String
            Get
                Return _Tecnico
            End Get
            Set(value As String)
                _Tecnico = value
            End Set
        End Property

        Private _Tel As String
        Property Tel() As String
            Get
                Return _Tel
            End Get
            Set(value As String)
                _Tel = value
            End Set
        End Property

        Private _Turma As String
        Property Turma() As String
            Get
                Return _Turma
            End Get
            Set(value As String)
                _Turma = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as text, not a date, so the constructor can only test it for emptiness; any
        ''' non-empty value, well formed or not, is printed as given.
        ''' </summary>
        Private _DataNasc As String
        Property DataNasc() As String
            Get
                Return _DataNasc
            End Get
            Set(value As String)
                _DataNasc = value
            End Set
        End Property

        Private _AbonoFamilia As String
        Public Property AbonoFamilia() As String
            Get
                Return _AbonoFamilia
            End Get
            Set(ByVal value As String)
                _AbonoFamilia = value
            End Set
        End Property
        Private _Escalao As String
        Public Property Escalao() As String
            Get
                Return _Escalao
            End Get
            Set(ByVal value As String)
                _Escalao = value
            End Set
        End Property
        ''' <summary>
        ''' Copied after the blank-field checks, together with AnoLetivo; their text boxes are not
        ''' touched by those checks, so the position of the two lines has no effect.
        ''' </summary>
        Private _DRE As String
        Public Property DRE() As String
            Get
                Return _DRE
            End Get
            Set(ByVal value As String)
                _DRE = value
            End Set
        End Property


        Private _AssinaturaEncEdu As String
        Property AssinaturaEncEdu() As String
            Get
                Return _AssinaturaEncEdu
            End Get
            Set(value As String)
                _AssinaturaEncEdu = value
            End Set
        End Property


    End Class


    'Construtor do relatório
    Public Sub New(ByVal DadosRelatorio As Dados)
        ' Esta chamada é requerida pelo designer.
        InitializeComponent()
        '______________________________________
        ' Atribuição das var ao Report Designer
        Me.DataSource = DadosRelatorio
        ' If DadosRelatorio is Nothing, DataSource is still assigned, but this first property read
        ' throws NullReferenceException. The record must therefore exist before the report is
        ' built.
        TxtAgregFamiliar.Value = DadosRelatorio.AgregFamiliar
        TxtAnoFreqDigito1.Value = DadosRelatorio.AnoFreqDigito1
        TxtAnoFreqDigito2.Value = DadosRelatorio.AnoFreqDigito2
        TxtAnoFrequenta.Value = DadosRelatorio.AnoFrequenta
        TxtCodPostalAluno.Value = DadosRelatorio.CodPostalAluno
        TxtCodPostalEnc.Value = DadosRelatorio.CodPostalEnc
        TxtConcelho.Value = DadosRelatorio.Concelho
        TxtConcelhoEstab.Value = DadosRelatorio.ConcelhoEstab
        TxtConcelhoEstabFreq.Value = DadosRelatorio.ConcelhoEstabFreq
        TxtDiretorTurma.Value = DadosRelatorio.DiretorTurma
        TxtEncEducacao.Value = DadosRelatorio.EncEducacao
        TxtEnderecoEnc.Value = DadosRelatorio.EnderecoEnc
        TxtEstabFrequenta.Value = DadosRelatorio.EstabFrequenta
        TxtEstabFrequentar.Value = DadosRelatorio.EstabFrequentar
        TxtFax.Value = DadosRelatorio.Fax
        ' This is the one mapping where the text box name, TxtNaturalFeguesia, differs from the
        ' property name, NaturalFeguesiaAluno; renaming either side must keep this line in step.
        TxtNaturalFeguesia.Value = DadosRelatorio.NaturalFeguesiaAluno
        TxtImpresso.Value = DadosRelatorio.Impresso
        TxtInfoDir1.Value = DadosRelatorio.InfoDir1
        TxtInfoDir2.Value = DadosRelatorio.InfoDir2
        TxtInfoDir3.Value = DadosRelatorio.InfoDir3
        TxtInfoDiretorTurma.Value = DadosRelatorio.InfoDiretorTurma
        TxtInfoSase.Value = DadosRelatorio.InfoSase
        TxtInfoSase1.Value = DadosRelatorio.InfoSase1
        TxtIsencaoPropSim.Value = DadosRelatorio.IsencaoPropSim
        TxtIsenPropNao.Value = DadosRelatorio.IsenPropNao
        TxtEscalaoAbono.Value = DadosRelatorio.EscalaoAbono
        ' AbonoFamilia is copied here next to EscalaoAbono, while Escalao, a separate property, is
        ' copied further down into its own box.
        TxtAbonoFamilia.Value = DadosRelatorio.AbonoFamilia
        TxtLocalEstab.Value = DadosRelatorio.LocalEstab
        TxtLocalEstabFreq.Value = DadosRelatorio.LocalEstabFreq
        TxtMail.Value = DadosRelatorio.Mail
        TxtMorada.Value = DadosRelatorio.Morada
        TxtNomeAluno.Value = DadosRelatorio.NomeAluno
        TxtNomeEscola.Value = DadosRelatorio.NomeEscola
        TxtNomeMae.Value = DadosRelatorio.NomeMae
        TxtNomePai.Value = DadosRelatorio.NomePai
        TxtNomeRelatorio.Value = DadosRelatorio.NomeRelatorio
        TxtNumProc.Value = DadosRelatorio.NumProc
        TxtTecnico.Value = DadosRelatorio.Tecnico
        TxtTel.Value = DadosRelatorio.Tel
        TxtTurma.Value = DadosRelatorio.Turma
        TxtDataNasc.Value = DadosRelatorio.DataNasc
        TxtEscalao.Value = DadosRelatorio.Escalao
        ' By here each of the 42 Txt boxes holds its raw string; the checks below overwrite only
        ' three of them.
        TxtAssinaturaEncEdu.Value = DadosRelatorio.AssinaturaEncEdu

        ' VB's string = treats Nothing as equal to an empty string, so both an unset and an empty
        ' DataNasc take this branch. A value of only spaces does not, and prints as blank space
        ' with no line. The pattern has three groups of four underscores separated by slashes.
        If DadosRelatorio.DataNasc = "" Then
            TxtDataNasc.Value = "____/____/____"
            ' Bottom alignment puts the underscores right on top of the border drawn next, so the
            ' field reads as one line to write on.
            TxtDataNasc.Style.VerticalAlign = Drawing.VerticalAlign.Bottom
            ' Without this solid bottom border, an empty date would show only the underscore text,
            ' with no continuous rule under the box.
            TxtDataNasc.Style.BorderStyle.Bottom = Drawing.BorderType.Solid
        End If
        ' Same empty-or-Nothing rule as DataNasc, using eight underscores, a hyphen and five
        ' underscores. Any non-empty postal code keeps the value copied earlier and the box's
        ' designer style.
        If DadosRelatorio.CodPostalAluno = "" Then
            TxtCodPostalAluno.Value = "________-_____"
            TxtCodPostalAluno.Style.VerticalAlign = Drawing.VerticalAlign.Bottom
            TxtCodPostalAluno.Style.BorderStyle.Bottom = Drawing.BorderType.Solid
        End If
        ' The guardian's postal code gets the same pattern and styling as the student's. A change
        ' to one block should usually be mirrored in the other so the two fields stay alike.
        If DadosRelatorio.CodPostalEnc = "" Then
            TxtCodPostalEnc.Value = "________-_____"
            TxtCodPostalEnc.Style.VerticalAlign = Drawing.VerticalAlign.Bottom
            TxtCodPostalEnc.Style.BorderStyle.Bottom = Drawing.BorderType.Solid
        End If


        ' Both DRE and AnoLetivo are copied without any emptiness check, so an empty or Nothing
        ' value simply leaves these boxes blank.
        TxtDRE.Value = DadosRelatorio.DRE
        TxtAnoLetivo.Value = DadosRelatorio.AnoLetivo

    End Sub
End Class
