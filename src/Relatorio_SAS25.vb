''' <summary>
''' SAS25: the titles and subjects of a student's textbooks. DataSource is one
''' RelatorioSAS25.ODSSas25; its Lista fills the table.
''' </summary>
Public Class Relatorio_SAS25
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Builds a Telerik report layout. The constructor runs InitializeComponent, which creates each
    ''' item, places it in centimetres and binds it to the report's data. The page header shows
    ''' three bound logos and the school name, and the footer shows contact fields. The detail
    ''' section shows student fields and a two-column table. Report-level expressions resolve
    ''' against the ODSSas25 object, while the table's cell expressions resolve against each item of
    ''' Lista.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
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
        Me.TabTitulo = New Telerik.Reporting.TextBox()
        Me.ColTitulo = New Telerik.Reporting.TextBox()
        Me.TabDisciplina = New Telerik.Reporting.TextBox()
        Me.ColDisciplina = New Telerik.Reporting.TextBox()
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
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(4.5R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.LblAluno, Me.TxtAluno, Me.LblProcesso, Me.TxtProcesso, Me.LblAno, Me.TxtAno, Me.LblTurma, Me.TxtTurma, Me.LblEscola, Me.TxtEscola, Me.LblEscalao, Me.TxtEscalao, Me.LblAnoLetivo, Me.TxtAnoLetivo, Me.LblDataEmissao, Me.TxtDataEmissao, Me.Table1})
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
        'TabTitulo
        '
        Me.TabTitulo.Name = "TabTitulo"
        Me.TabTitulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TabTitulo.Value = "TÍTULO"
        '
        'ColTitulo
        '
        Me.ColTitulo.Name = "ColTitulo"
        Me.ColTitulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.ColTitulo.Value = "= Fields.Titulo"
        '
        'TabDisciplina
        '
        Me.TabDisciplina.Name = "TabDisciplina"
        Me.TabDisciplina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TabDisciplina.Value = "DISCIPLINA"
        '
        'ColDisciplina
        '
        Me.ColDisciplina.Name = "ColDisciplina"
        Me.ColDisciplina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.ColDisciplina.Value = "= Fields.Disciplina"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Lista"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(9.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(9.5R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.ColTitulo)
        Me.Table1.Body.SetCellContent(0, 1, Me.ColDisciplina)
        TableGroup1.Name = "TableGroup1"
        TableGroup1.ReportItem = Me.TabTitulo
        Me.Table1.ColumnGroups.Add(TableGroup1)
        TableGroup2.Name = "TableGroup2"
        TableGroup2.ReportItem = Me.TabDisciplina
        Me.Table1.ColumnGroups.Add(TableGroup2)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ColTitulo, Me.ColDisciplina, Me.TabTitulo, Me.TabDisciplina})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.1R))
        Me.Table1.Name = "Table1"
        TableGroup3.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup3.Name = "DetailTableGroup"
        Me.Table1.RowGroups.Add(TableGroup3)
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
        Me.ObjectDataSource1.DataSource = GetType(RelatoriosSASE.RelatorioSAS25.ODSSas25)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'Relatorio_SAS25
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "Relatorio_SAS25"
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents PictureBox2 As Telerik.Reporting.PictureBox
    Friend WithEvents PictureBox3 As Telerik.Reporting.PictureBox
    Friend WithEvents TxtNomeEscola As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Detail labels sit at x 0 and 9.6 cm, with their values at 3.6 and 13.2 cm, in rows 0.7 cm
    ''' apart (0.2 to 2.3 cm), so the last row ends at 2.9 cm, just above Table1 at 3.1 cm.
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
    Friend WithEvents TabTitulo As Telerik.Reporting.TextBox
    Friend WithEvents ColTitulo As Telerik.Reporting.TextBox
    Friend WithEvents TabDisciplina As Telerik.Reporting.TextBox
    Friend WithEvents ColDisciplina As Telerik.Reporting.TextBox
    ''' <summary>
    ''' One 0.6 cm header row plus one 0.6 cm body row give the 1.2 cm design height, and the
    ''' ungrouped detail group repeats the body row once per list item.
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
