' Holds one report's data as flat header strings for school and student, three logos as byte
' arrays, and a list of title/discipline rows.
Namespace RelatorioSAS25
Public Class ODSSas25

    Public Property NomeEscola As String
    Public Property NomeRelatorio As String
    Public Property Telefone As String
    Public Property EMail As String
    Public Property Fax As String
    Public Property Morada As String
    Public Property DataImpresso As String

    Public Property Ano As String
    Public Property Turma As String
    Public Property Processo As String
    Public Property Aluno As String
    Public Property Escola As String
    Public Property Escalao As String
    Public Property DataEmissao As String
    Public Property AnoLetivo As String

    ''' <summary>
    ''' The list starts empty, so callers can Add rows without creating it first.
    ''' </summary>
    Public Property Lista As New List(Of Manuais)


    'ALUNO
    Public Class Manuais
        Public Property Titulo As String
        Public Property Disciplina As String

    End Class


    Public Property LogotipoEsq As Byte()
    Public Property LogotipoCentro As Byte()
    Public Property LogotipoDir As Byte()


End Class
End Namespace
