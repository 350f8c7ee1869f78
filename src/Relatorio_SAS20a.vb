''' <summary>
''' SAS20a: a student's textbooks with their ISBN, value and subsidy, and the balance, commitment and
''' invoice numbers. DataSource is one RelatorioSAS20a.ODSSas20a; its Lista fills the table.
''' </summary>
Public Class Relatorio_SAS20a
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Builds a report whose layout is created entirely by InitializeComponent, so the constructor
    ''' must call it before any use. ObjectDataSource1 carries only the ODSSas20a type and is set as
    ''' the report's DataSource. Header, detail and footer text boxes and picture boxes bind to that
    ''' object's fields through "= Fields.X" expressions. Table1 instead rebinds its own DataSource
    ''' to Fields.Lista and repeats its single body row once per list item, because the detail row
    ''' group is created with a Nothing grouping. The nine column widths sum to 19 cm, which matches
    ''' the report width.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.PictureBox2 = New Telerik.Reporting.PictureBox()
        Me.PictureBox3 = New Telerik.Reporting.PictureBox()
        Me.TxtNomeEscola = New Telerik.Reporting.TextBox()
        Me.LblAluno = New Telerik.Reporting.TextBox()
        Me.TxtAluno = New Telerik.Reporting.TextBox()
        Me.LblProcesso = New Telerik.Reporting.TextBox()
        Me.TxtProcesso = New Telerik.Reporting.TextBox()
        Me.LblAno = New Telerik.Reporting.TextBox()
        Me.TxtAno = New Telerik.Reporting.TextBox()
        Me.LblTurma = New Telerik.Reporting.TextBox()
        Me.TxtTurma = New Telerik.Reporting.TextBox()
        Me.LblEscola = New Telerik.Reporting.TextBox()
        Me.TxtEscola = New Telerik.Reporting.TextBox()
        Me.LblEscalao = New Telerik.Reporting.TextBox()
        Me.TxtEscalao = New Telerik.Reporting.TextBox()
        Me.LblAnoLetivo = New Telerik.Reporting.TextBox()
        Me.TxtAnoLetivo = New Telerik.Reporting.TextBox()
        Me.LblDataEmissao = New Telerik.Reporting.TextBox()
        Me.TxtDataEmissao = New Telerik.Reporting.TextBox()
        Me.LblComparticipacao = New Telerik.Reporting.TextBox()
        Me.TxtComparticipacao = New Telerik.Reporting.TextBox()
        Me.LblTotais = New Telerik.Reporting.TextBox()
        Me.TxtTotais = New Telerik.Reporting.TextBox()
        Me.LblTotalComparticipacao = New Telerik.Reporting.TextBox()
        Me.TxtTotalComparticipacao = New Telerik.Reporting.TextBox()
        Me.LblSaldo = New Telerik.Reporting.TextBox()
        Me.TxtSaldo = New Telerik.Reporting.TextBox()
        Me.LblNCompromisso = New Telerik.Reporting.TextBox()
        Me.TxtNCompromisso = New Telerik.Reporting.TextBox()
        Me.LblNFatura = New Telerik.Reporting.TextBox()
        Me.TxtNFatura = New Telerik.Reporting.TextBox()
        Me.TabNum = New Telerik.Reporting.TextBox()
        Me.ColNum = New Telerik.Reporting.TextBox()
        Me.TabTitulo = New Telerik.Reporting.TextBox()
        Me.ColTitulo = New Telerik.Reporting.TextBox()
        Me.TabDisciplina = New Telerik.Reporting.TextBox()
        Me.ColDisciplina = New Telerik.Reporting.TextBox()
        Me.TabISBN = New Telerik.Reporting.TextBox()
        Me.ColISBN = New Telerik.Reporting.TextBox()
        Me.TabEstado = New Telerik.Reporting.TextBox()
        Me.ColEstado = New Telerik.Reporting.TextBox()
        Me.TabValor = New Telerik.Reporting.TextBox()
        Me.ColValor = New Telerik.Reporting.TextBox()
        Me.TabSubsidio = New Telerik.Reporting.TextBox()
        Me.ColSubsidio = New Telerik.Reporting.TextBox()
        Me.TabDevolucao = New Telerik.Reporting.TextBox()
        Me.ColDevolucao = New Telerik.Reporting.TextBox()
        Me.TabBolsa = New Telerik.Reporting.TextBox()
        Me.ColBolsa = New Telerik.Reporting.TextBox()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TxtNomeRelatorio = New Telerik.Reporting.TextBox()
        Me.TxtMorada = New Telerik.Reporting.TextBox()
        Me.TxtTelefone = New Telerik.Reporting.TextBox()
        Me.TxtDataImpresso = New Telerik.Reporting.TextBox()
        Me.TxtEMail = New Telerik.Reporting.TextBox()
        Me.TxtFax = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.1R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.PictureBox2, Me.PictureBox3, Me.TxtNomeEscola})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(6.6R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.LblAluno, Me.TxtAluno, Me.LblProcesso, Me.TxtProcesso, Me.LblAno, Me.TxtAno, Me.LblTurma, Me.TxtTurma, Me.LblEscola, Me.TxtEscola, Me.LblEscalao, Me.TxtEscalao, Me.LblAnoLetivo, Me.TxtAnoLetivo, Me.LblDataEmissao, Me.TxtDataEmissao, Me.LblComparticipacao, Me.TxtComparticipacao, Me.LblTotais, Me.TxtTotais, Me.LblTotalComparticipacao, Me.TxtTotalComparticipacao, Me.LblSaldo, Me.TxtSaldo, Me.LblNCompromisso, Me.TxtNCompromisso, Me.LblNFatura, Me.TxtNFatura, Me.Table1})
        Me.detail.Name = "detail"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.7R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TxtNomeRelatorio, Me.TxtMorada, Me.TxtTelefone, Me.TxtDataImpresso, Me.TxtEMail, Me.TxtFax})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'PictureBox1
        '
        Me.PictureBox1.Bindings.Add(New Telerik.Reporting.Binding("Value", "=Fields.LogotipoEsq"))
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        '
        'PictureBox2
        '
        Me.PictureBox2.Bindings.Add(New Telerik.Reporting.Binding("Value", "=Fields.LogotipoDir"))
        Me.PictureBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.8R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        '
        'PictureBox3
        '
        Me.PictureBox3.Bindings.Add(New Telerik.Reporting.Binding("Value", "=Fields.LogotipoCentro"))
        Me.PictureBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        '
        'TxtNomeEscola
        '
        Me.TxtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.TxtNomeEscola.Name = "TxtNomeEscola"
        Me.TxtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TxtNomeEscola.Style.Font.Bold = True
        Me.TxtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TxtNomeEscola.Value = "= Fields.NomeEscola"
        '
        'LblAluno
        '
        Me.LblAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.LblAluno.Name = "LblAluno"
        Me.LblAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblAluno.Style.Font.Bold = True
        Me.LblAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblAluno.Value = "Aluno :"
        '
        'TxtAluno
        '
        Me.TxtAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.TxtAluno.Name = "TxtAluno"
        Me.TxtAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtAluno.Value = "= Fields.Aluno"
        '
        'LblProcesso
        '
        Me.LblProcesso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.LblProcesso.Name = "LblProcesso"
        Me.LblProcesso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblProcesso.Style.Font.Bold = True
        Me.LblProcesso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblProcesso.Value = "Nº Processo :"
        '
        'TxtProcesso
        '
        Me.TxtProcesso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.TxtProcesso.Name = "TxtProcesso"
        Me.TxtProcesso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtProcesso.Value = "= Fields.Processo"
        '
        'LblAno
        '
        Me.LblAno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.LblAno.Name = "LblAno"
        Me.LblAno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblAno.Style.Font.Bold = True
        Me.LblAno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblAno.Value = "Ano :"
        '
        'TxtAno
        '
        Me.TxtAno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.TxtAno.Name = "TxtAno"
        Me.TxtAno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtAno.Value = "= Fields.Ano"
        '
        'LblTurma
        '
        Me.LblTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.LblTurma.Name = "LblTurma"
        Me.LblTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblTurma.Style.Font.Bold = True
        Me.LblTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblTurma.Value = "Turma :"
        '
        'TxtTurma
        '
        Me.TxtTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.TxtTurma.Name = "TxtTurma"
        Me.TxtTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtTurma.Value = "= Fields.Turma"
        '
        'LblEscola
        '
        Me.LblEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.LblEscola.Name = "LblEscola"
        Me.LblEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblEscola.Style.Font.Bold = True
        Me.LblEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblEscola.Value = "Escola :"
        '
        'TxtEscola
        '
        Me.TxtEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.TxtEscola.Name = "TxtEscola"
        Me.TxtEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtEscola.Value = "= Fields.Escola"
        '
        'LblEscalao
        '
        Me.LblEscalao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.LblEscalao.Name = "LblEscalao"
        Me.LblEscalao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblEscalao.Style.Font.Bold = True
        Me.LblEscalao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblEscalao.Value = "Escalão :"
        '
        'TxtEscalao
        '
        Me.TxtEscalao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.TxtEscalao.Name = "TxtEscalao"
        Me.TxtEscalao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtEscalao.Value = "= Fields.Escalao"
        '
        'LblAnoLetivo
        '
        Me.LblAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.LblAnoLetivo.Name = "LblAnoLetivo"
        Me.LblAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblAnoLetivo.Style.Font.Bold = True
        Me.LblAnoLetivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblAnoLetivo.Value = "Ano Letivo :"
        '
        'TxtAnoLetivo
        '
        Me.TxtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.TxtAnoLetivo.Name = "TxtAnoLetivo"
        Me.TxtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtAnoLetivo.Value = "= Fields.AnoLetivo"
        '
        'LblDataEmissao
        '
        Me.LblDataEmissao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.LblDataEmissao.Name = "LblDataEmissao"
        Me.LblDataEmissao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblDataEmissao.Style.Font.Bold = True
        Me.LblDataEmissao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblDataEmissao.Value = "Data de Emissão :"
        '
        'TxtDataEmissao
        '
        Me.TxtDataEmissao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.TxtDataEmissao.Name = "TxtDataEmissao"
        Me.TxtDataEmissao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtDataEmissao.Value = "= Fields.DataEmissao"
        '
        'LblComparticipacao
        '
        Me.LblComparticipacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3R))
        Me.LblComparticipacao.Name = "LblComparticipacao"
        Me.LblComparticipacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblComparticipacao.Style.Font.Bold = True
        Me.LblComparticipacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblComparticipacao.Value = "Comparticipação :"
        '
        'TxtComparticipacao
        '
        Me.TxtComparticipacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(3R))
        Me.TxtComparticipacao.Name = "TxtComparticipacao"
        Me.TxtComparticipacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtComparticipacao.Value = "= Fields.Comparticipacao"
        '
        'LblTotais
        '
        Me.LblTotais.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(3R))
        Me.LblTotais.Name = "LblTotais"
        Me.LblTotais.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblTotais.Style.Font.Bold = True
        Me.LblTotais.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblTotais.Value = "Totais :"
        '
        'TxtTotais
        '
        Me.TxtTotais.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(3R))
        Me.TxtTotais.Name = "TxtTotais"
        Me.TxtTotais.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtTotais.Value = "= Fields.Totais"
        '
        'LblTotalComparticipacao
        '
        Me.LblTotalComparticipacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.7R))
        Me.LblTotalComparticipacao.Name = "LblTotalComparticipacao"
        Me.LblTotalComparticipacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblTotalComparticipacao.Style.Font.Bold = True
        Me.LblTotalComparticipacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblTotalComparticipacao.Value = "Total Comparticipação :"
        '
        'TxtTotalComparticipacao
        '
        Me.TxtTotalComparticipacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(3.7R))
        Me.TxtTotalComparticipacao.Name = "TxtTotalComparticipacao"
        Me.TxtTotalComparticipacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtTotalComparticipacao.Value = "= Fields.TotalComparticipacao"
        '
        'LblSaldo
        '
        Me.LblSaldo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(3.7R))
        Me.LblSaldo.Name = "LblSaldo"
        Me.LblSaldo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblSaldo.Style.Font.Bold = True
        Me.LblSaldo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblSaldo.Value = "Saldo :"
        '
        'TxtSaldo
        '
        Me.TxtSaldo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(3.7R))
        Me.TxtSaldo.Name = "TxtSaldo"
        Me.TxtSaldo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtSaldo.Value = "= Fields.Saldo"
        '
        'LblNCompromisso
        '
        Me.LblNCompromisso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.4R))
        Me.LblNCompromisso.Name = "LblNCompromisso"
        Me.LblNCompromisso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblNCompromisso.Style.Font.Bold = True
        Me.LblNCompromisso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblNCompromisso.Value = "Nº Compromisso :"
        '
        'TxtNCompromisso
        '
        Me.TxtNCompromisso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(4.4R))
        Me.TxtNCompromisso.Name = "TxtNCompromisso"
        Me.TxtNCompromisso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtNCompromisso.Value = "= Fields.NCompromisso"
        '
        'LblNFatura
        '
        Me.LblNFatura.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(4.4R))
        Me.LblNFatura.Name = "LblNFatura"
        Me.LblNFatura.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblNFatura.Style.Font.Bold = True
        Me.LblNFatura.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblNFatura.Value = "Nº Fatura :"
        '
        'TxtNFatura
        '
        Me.TxtNFatura.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(4.4R))
        Me.TxtNFatura.Name = "TxtNFatura"
        Me.TxtNFatura.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtNFatura.Value = "= Fields.NFatura"
        '
        'TabNum
        '
        Me.TabNum.Name = "TabNum"
        Me.TabNum.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TabNum.Value = "Nº"
        '
        'ColNum
        '
        Me.ColNum.Name = "ColNum"
        Me.ColNum.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.ColNum.Value = "= Fields.Num"
        '
        'TabTitulo
        '
        Me.TabTitulo.Name = "TabTitulo"
        Me.TabTitulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TabTitulo.Value = "TÍTULO"
        '
        'ColTitulo
        '
        Me.ColTitulo.Name = "ColTitulo"
        Me.ColTitulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.ColTitulo.Value = "= Fields.Titulo"
        '
        'TabDisciplina
        '
        Me.TabDisciplina.Name = "TabDisciplina"
        Me.TabDisciplina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TabDisciplina.Value = "DISCIPLINA"
        '
        'ColDisciplina
        '
        Me.ColDisciplina.Name = "ColDisciplina"
        Me.ColDisciplina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.ColDisciplina.Value = "= Fields.Disciplina"
        '
        'TabISBN
        '
        Me.TabISBN.Name = "TabISBN"
        Me.TabISBN.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TabISBN.Value = "ISBN"
        '
        'ColISBN
        '
        Me.ColISBN.Name = "ColISBN"
        Me.ColISBN.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.ColISBN.Value = "= Fields.ISBN"
        '
        'TabEstado
        '
        Me.TabEstado.Name = "TabEstado"
        Me.TabEstado.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TabEstado.Value = "ESTADO"
        '
        'ColEstado
        '
        Me.ColEstado.Name = "ColEstado"
        Me.ColEstado.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.ColEstado.Value = "= Fields.Estado"
        '
        'TabValor
        '
        Me.TabValor.Name = "TabValor"
        Me.TabValor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TabValor.Value = "VALOR"
        '
        'ColValor
        '
        Me.ColValor.Name = "ColValor"
        Me.ColValor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.ColValor.Value = "= Fields.Valor"
        '
        'TabSubsidio
        '
        Me.TabSubsidio.Name = "TabSubsidio"
        Me.TabSubsidio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TabSubsidio.Value = "SUBSÍDIO"
        '
        'ColSubsidio
        '
        Me.ColSubsidio.Name = "ColSubsidio"
        Me.ColSubsidio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.ColSubsidio.Value = "= Fields.Subsidio"
        '
        'TabDevolucao
        '
        Me.TabDevolucao.Name = "TabDevolucao"
        Me.TabDevolucao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TabDevolucao.Value = "DEVOLUÇÃO"
        '
        'ColDevolucao
        '
        Me.ColDevolucao.Name = "ColDevolucao"
        Me.ColDevolucao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.ColDevolucao.Value = "= Fields.Devolucao"
        '
        'TabBolsa
        '
        Me.TabBolsa.Name = "TabBolsa"
        Me.TabBolsa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TabBolsa.Value = "BOLSA"
        '
        'ColBolsa
        '
        Me.ColBolsa.Name = "ColBolsa"
        Me.ColBolsa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.ColBolsa.Value = "= Fields.Bolsa"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Lista"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.3R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.9R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.4R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.7R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.ColNum)
        Me.Table1.Body.SetCellContent(0, 1, Me.ColTitulo)
        Me.Table1.Body.SetCellContent(0, 2, Me.ColDisciplina)
        Me.Table1.Body.SetCellContent(0, 3, Me.ColISBN)
        Me.Table1.Body.SetCellContent(0, 4, Me.ColEstado)
        Me.Table1.Body.SetCellContent(0, 5, Me.ColValor)
        Me.Table1.Body.SetCellContent(0, 6, Me.ColSubsidio)
        Me.Table1.Body.SetCellContent(0, 7, Me.ColDevolucao)
        Me.Table1.Body.SetCellContent(0, 8, Me.ColBolsa)
        TableGroup1.Name = "TableGroup1"
        TableGroup1.ReportItem = Me.TabNum
        Me.Table1.ColumnGroups.Add(TableGroup1)
        TableGroup2.Name = "TableGroup2"
        TableGroup2.ReportItem = Me.TabTitulo
        Me.Table1.ColumnGroups.Add(TableGroup2)
        TableGroup3.Name = "TableGroup3"
        TableGroup3.ReportItem = Me.TabDisciplina
        Me.Table1.ColumnGroups.Add(TableGroup3)
        TableGroup4.Name = "TableGroup4"
        TableGroup4.ReportItem = Me.TabISBN
        Me.Table1.ColumnGroups.Add(TableGroup4)
        TableGroup5.Name = "TableGroup5"
        TableGroup5.ReportItem = Me.TabEstado
        Me.Table1.ColumnGroups.Add(TableGroup5)
        TableGroup6.Name = "TableGroup6"
        TableGroup6.ReportItem = Me.TabValor
        Me.Table1.ColumnGroups.Add(TableGroup6)
        TableGroup7.Name = "TableGroup7"
        TableGroup7.ReportItem = Me.TabSubsidio
        Me.Table1.ColumnGroups.Add(TableGroup7)
        TableGroup8.Name = "TableGroup8"
        TableGroup8.ReportItem = Me.TabDevolucao
        Me.Table1.ColumnGroups.Add(TableGroup8)
        TableGroup9.Name = "TableGroup9"
        TableGroup9.ReportItem = Me.TabBolsa
        Me.Table1.ColumnGroups.Add(TableGroup9)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ColNum, Me.ColTitulo, Me.ColDisciplina, Me.ColISBN, Me.ColEstado, Me.ColValor, Me.ColSubsidio, Me.ColDevolucao, Me.ColBolsa, Me.TabNum, Me.TabTitulo, Me.TabDisciplina, Me.TabISBN, Me.TabEstado, Me.TabValor, Me.TabSubsidio, Me.TabDevolucao, Me.TabBolsa})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(5.2R))
        Me.Table1.Name = "Table1"
        TableGroup10.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup10.Name = "DetailTableGroup"
        Me.Table1.RowGroups.Add(TableGroup10)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        '
        'TxtNomeRelatorio
        '
        Me.TxtNomeRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.TxtNomeRelatorio.Name = "TxtNomeRelatorio"
        Me.TxtNomeRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtNomeRelatorio.Value = "= Fields.NomeRelatorio"
        '
        'TxtMorada
        '
        Me.TxtMorada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.TxtMorada.Name = "TxtMorada"
        Me.TxtMorada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtMorada.Value = "= Fields.Morada"
        '
        'TxtTelefone
        '
        Me.TxtTelefone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.8R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.TxtTelefone.Name = "TxtTelefone"
        Me.TxtTelefone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtTelefone.Value = "= Fields.Telefone"
        '
        'TxtDataImpresso
        '
        Me.TxtDataImpresso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.TxtDataImpresso.Name = "TxtDataImpresso"
        Me.TxtDataImpresso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtDataImpresso.Value = "= Fields.DataImpresso"
        '
        'TxtEMail
        '
        Me.TxtEMail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.6R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.TxtEMail.Name = "TxtEMail"
        Me.TxtEMail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtEMail.Value = "= Fields.EMail"
        '
        'TxtFax
        '
        Me.TxtFax.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.8R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.TxtFax.Name = "TxtFax"
        Me.TxtFax.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtFax.Value = "= Fields.Fax"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(RelatoriosSASE.RelatorioSAS20a.ODSSas20a)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'Relatorio_SAS20a
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "Relatorio_SAS20a"
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' The logos come from Value bindings to the LogotipoEsq, LogotipoDir and LogotipoCentro fields
    ''' rather than from embedded images.
    ''' </summary>
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents PictureBox2 As Telerik.Reporting.PictureBox
    Friend WithEvents PictureBox3 As Telerik.Reporting.PictureBox
    Friend WithEvents TxtNomeEscola As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Each Lbl/Txt pair forms one cell of a two-pair grid at x 0/3.6 cm and 9.6/13.2 cm. Its rows
    ''' are 0.7 cm apart, from 0.2 cm down to 4.4 cm, which ends 0.2 cm above Table1.
    ''' </summary>
    Friend WithEvents LblAluno As Telerik.Reporting.TextBox
    Friend WithEvents TxtAluno As Telerik.Reporting.TextBox
    Friend WithEvents LblProcesso As Telerik.Reporting.TextBox
    Friend WithEvents TxtProcesso As Telerik.Reporting.TextBox
    Friend WithEvents LblAno As Telerik.Reporting.TextBox
    Friend WithEvents TxtAno As Telerik.Reporting.TextBox
    Friend WithEvents LblTurma As Telerik.Reporting.TextBox
    Friend WithEvents TxtTurma As Telerik.Reporting.TextBox
    Friend WithEvents LblEscola As Telerik.Reporting.TextBox
    Friend WithEvents TxtEscola As Telerik.Reporting.TextBox
    Friend WithEvents LblEscalao As Telerik.Reporting.TextBox
    Friend WithEvents TxtEscalao As Telerik.Reporting.TextBox
    Friend WithEvents LblAnoLetivo As Telerik.Reporting.TextBox
    Friend WithEvents TxtAnoLetivo As Telerik.Reporting.TextBox
    Friend WithEvents LblDataEmissao As Telerik.Reporting.TextBox
    Friend WithEvents TxtDataEmissao As Telerik.Reporting.TextBox
    Friend WithEvents LblComparticipacao As Telerik.Reporting.TextBox
    Friend WithEvents TxtComparticipacao As Telerik.Reporting.TextBox
    Friend WithEvents LblTotais As Telerik.Reporting.TextBox
    Friend WithEvents TxtTotais As Telerik.Reporting.TextBox
    Friend WithEvents LblTotalComparticipacao As Telerik.Reporting.TextBox
    Friend WithEvents TxtTotalComparticipacao As Telerik.Reporting.TextBox
    Friend WithEvents LblSaldo As Telerik.Reporting.TextBox
    Friend WithEvents TxtSaldo As Telerik.Reporting.TextBox
    Friend WithEvents LblNCompromisso As Telerik.Reporting.TextBox
    Friend WithEvents TxtNCompromisso As Telerik.Reporting.TextBox
    Friend WithEvents LblNFatura As Telerik.Reporting.TextBox
    Friend WithEvents TxtNFatura As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Tab boxes are the header cells of the column groups, and Col boxes are the body cells.
    ''' Column group order must match the SetCellContent column indexes 0 to 8.
    ''' </summary>
    Friend WithEvents TabNum As Telerik.Reporting.TextBox
    Friend WithEvents ColNum As Telerik.Reporting.TextBox
    Friend WithEvents TabTitulo As Telerik.Reporting.TextBox
    Friend WithEvents ColTitulo As Telerik.Reporting.TextBox
    Friend WithEvents TabDisciplina As Telerik.Reporting.TextBox
    Friend WithEvents ColDisciplina As Telerik.Reporting.TextBox
    Friend WithEvents TabISBN As Telerik.Reporting.TextBox
    Friend WithEvents ColISBN As Telerik.Reporting.TextBox
    Friend WithEvents TabEstado As Telerik.Reporting.TextBox
    Friend WithEvents ColEstado As Telerik.Reporting.TextBox
    Friend WithEvents TabValor As Telerik.Reporting.TextBox
    Friend WithEvents ColValor As Telerik.Reporting.TextBox
    Friend WithEvents TabSubsidio As Telerik.Reporting.TextBox
    Friend WithEvents ColSubsidio As Telerik.Reporting.TextBox
    Friend WithEvents TabDevolucao As Telerik.Reporting.TextBox
    Friend WithEvents ColDevolucao As Telerik.Reporting.TextBox
    Friend WithEvents TabBolsa As Telerik.Reporting.TextBox
    Friend WithEvents ColBolsa As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Table1's 1.2 cm height is one 0.6 cm header row plus one 0.6 cm body row. Placed at 5.2 cm,
    ''' it ends at 6.4 cm, inside the 6.6 cm detail section.
    ''' </summary>
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents TxtNomeRelatorio As Telerik.Reporting.TextBox
    Friend WithEvents TxtMorada As Telerik.Reporting.TextBox
    Friend WithEvents TxtTelefone As Telerik.Reporting.TextBox
    Friend WithEvents TxtDataImpresso As Telerik.Reporting.TextBox
    Friend WithEvents TxtEMail As Telerik.Reporting.TextBox
    Friend WithEvents TxtFax As Telerik.Reporting.TextBox
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
End Class
