Namespace RelatorioTestes
''' <summary>
''' Each instance is one row of the report listing (Disciplina, Titulo, ISBN, Ano, Ativo), but the
''' school header fields and the three logos sit on the same object, so every row carries its own
''' copy. The sample sets them to identical values on every row. All properties are plain
''' auto-properties with no checks: Ano, ISBN and Ativo accept any string, including Nothing, and
''' the logos may be left as Nothing. Dimensions and formats in the remarks are recommendations
''' only.
''' </summary>
Public Class Testes
    ''' <summary>
    ''' Nome da Escola
    ''' </summary>
    ''' <value>Nome da Escola</value>
    ''' <returns>Nome da Escola</returns>
    ''' <remarks>pode ser alterado para outra designação, conforme preferência de cada utilizador</remarks>
    Public Property NomeEscola As String

    ''' <summary>
    ''' Nome do Relatório
    ''' </summary>
    ''' <value>Nome do Relatório</value>
    ''' <returns>Nome do Relatório</returns>
    ''' <remarks>pode ser alterado para outra designação, conforme preferência de cada utilizador</remarks>
    Public Property NomeRelatorio As String

    ''' <summary>
    ''' Telefone da Escola
    ''' </summary>
    ''' <value>Telefone da Escola</value>
    ''' <returns>Telefone da Escola</returns>
    Public Property Telefone As String

    ''' <summary>
    ''' Email da Escola
    ''' </summary>
    ''' <value>Email da Escola</value>
    ''' <returns>Email da Escola</returns>
    Public Property EMail As String

    ''' <summary>
    ''' Fax da Escola
    ''' </summary>
    ''' <value>Fax da Escola</value>
    ''' <returns>Fax da Escola</returns>
    Public Property Fax As String

    ''' <summary>
    ''' Morada da Escola
    ''' </summary>
    ''' <value>Morada da Escola</value>
    ''' <returns>Morada da Escola</returns>
    ''' <remarks>pode ser alterado para outra designação, conforme preferência de cada utilizador</remarks>
    Public Property Morada As String

    ''' <summary>
    ''' Data de emissão do relatório.
    ''' </summary>
    ''' <value>Data com informação por extenso da data de emissão do relatório (Ex: Impresso em: 7 de Junho de 2017, 10h45m22s</value>
    ''' <returns>Data com informação por extenso da data de emissão do relatório (Ex: Impresso em: 7 de Junho de 2017, 10h45m22s</returns>
    ''' <remarks>pode ser alterada o formato conforme preferência de cada utilizador</remarks>
    Public Property DataImpresso As String

    ''' <summary>
    ''' Logotipo na Posição Esquerda
    ''' </summary>
    ''' <value>Logotipo na posição Esquerda.</value>
    ''' <returns>Logotipo na posição Esquerda.</returns>
    ''' <remarks>Dimensões Recomendadas do Logotipo: 2cm por 2cm.</remarks>
    ''' <example>ME.LogotipoEsq=null;</example>
    Public Property LogotipoEsq As Byte()

    ''' <summary>
    ''' Logotipo na Posição Centro
    ''' </summary>
    ''' <value>Logotipo na posição Centro.</value>
    ''' <returns>Logotipo na posição Centro.</returns>
    ''' <remarks>Dimensões Recomendadas do Logotipo: 1cm por 2cm.</remarks>
    ''' <example>ME.LogotipoCentro=null;</example>
    Public Property LogotipoCentro As Byte()

    ''' <summary>
    ''' Logotipo na Posição Direita
    ''' </summary>
    ''' <value>Logotipo na posição Direita.</value>
    ''' <returns>Logotipo na posição Direita.</returns>
    ''' <remarks>Dimensões Recomendadas do Logotipo: 2cm por 2cm.</remarks>
    ''' <example>ME.LogotipoDir=null;</example>
    Public Property LogotipoDir As Byte()

    ''' <summary>
    ''' Disciplina.
    ''' </summary>
    ''' <value>Nome da disciplina.</value>
    ''' <returns>Nome da disciplina.</returns>
    ''' <example>ME.Disciplina="Nome da Disciplina";</example>
    Public Property Disciplina As String = Nothing

    ''' <summary>
    ''' Titulo.
    ''' </summary>
    ''' <value>Nome do Titulo.</value>
    ''' <returns>Nome do Titulo.</returns>
    ''' <example>ME.Titulo="Nome do Titulo";</example>
    Public Property Titulo As String = Nothing

    ''' <summary>
    ''' ISBN
    ''' </summary>
    ''' <value>Isbn</value>
    ''' <returns>Isbn</returns>
    ''' [Sempre que possível é preciso manter este ISBN nos 17 carateres xxxx-xxx-x-xxxx]
    Public Property ISBN As String = Nothing

    ''' <summary>
    ''' Ano
    ''' </summary>
    ''' <value>Ano</value>
    ''' <returns>Ano</returns>
    ''' [Sempre que possível este campo deverá ser numérico (recomendado 4 caracteres]
    Public Property Ano As String = Nothing

    ''' <summary>
    ''' Ativo
    ''' </summary>
    ''' <value>Sim/Nâo</value>
    ''' <returns>Sim/Nâo</returns>
    ''' [Sempre que possível utilizar "Sim" ou "Não"]
    Public Property Ativo As String = Nothing

End Class
End Namespace
