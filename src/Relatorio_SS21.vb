''' <summary>
''' SS21: the list of textbooks, one row each. DataSource is one RelatorioSS21.ODSSs21; its Lista
''' fills the table.
''' </summary>
Public Class Relatorio_SS21
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Lays out a report in three parts. The page header shows three bound logos over the bold
    ''' school name. The footer shows the report name, address, contact and print-date fields. The
    ''' detail section holds only Table1. Header and footer read the top-level object, while the
    ''' table reads the items of its list.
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
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.PictureBox2 = New Telerik.Reporting.PictureBox()
        Me.PictureBox3 = New Telerik.Reporting.PictureBox()
        Me.TxtNomeEscola = New Telerik.Reporting.TextBox()
        Me.TabDisciplina = New Telerik.Reporting.TextBox()
        Me.ColDisciplina = New Telerik.Reporting.TextBox()
        Me.TabTitulo = New Telerik.Reporting.TextBox()
        Me.ColTitulo = New Telerik.Reporting.TextBox()
        Me.TabISBN = New Telerik.Reporting.TextBox()
        Me.ColISBN = New Telerik.Reporting.TextBox()
        Me.TabAno = New Telerik.Reporting.TextBox()
        Me.ColAno = New Telerik.Reporting.TextBox()
        Me.TabAtivo = New Telerik.Reporting.TextBox()
        Me.ColAtivo = New Telerik.Reporting.TextBox()
        Me.TabNomeEscola = New Telerik.Reporting.TextBox()
        Me.ColNomeEscola = New Telerik.Reporting.TextBox()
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
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.6R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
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
        'TabDisciplina
        '
        Me.TabDisciplina.Name = "TabDisciplina"
        Me.TabDisciplina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TabDisciplina.Value = "DISCIPLINA"
        '
        'ColDisciplina
        '
        Me.ColDisciplina.Name = "ColDisciplina"
        Me.ColDisciplina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.ColDisciplina.Value = "= Fields.Disciplina"
        '
        'TabTitulo
        '
        Me.TabTitulo.Name = "TabTitulo"
        Me.TabTitulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TabTitulo.Value = "TÍTULO"
        '
        'ColTitulo
        '
        Me.ColTitulo.Name = "ColTitulo"
        Me.ColTitulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.ColTitulo.Value = "= Fields.Titulo"
        '
        'TabISBN
        '
        Me.TabISBN.Name = "TabISBN"
        Me.TabISBN.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TabISBN.Value = "ISBN"
        '
        'ColISBN
        '
        Me.ColISBN.Name = "ColISBN"
        Me.ColISBN.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.ColISBN.Value = "= Fields.ISBN"
        '
        'TabAno
        '
        Me.TabAno.Name = "TabAno"
        Me.TabAno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TabAno.Value = "ANO"
        '
        'ColAno
        '
        Me.ColAno.Name = "ColAno"
        Me.ColAno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.ColAno.Value = "= Fields.Ano"
        '
        'TabAtivo
        '
        Me.TabAtivo.Name = "TabAtivo"
        Me.TabAtivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TabAtivo.Value = "ATIVO"
        '
        'ColAtivo
        '
        Me.ColAtivo.Name = "ColAtivo"
        Me.ColAtivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.ColAtivo.Value = "= Fields.Ativo"
        '
        'TabNomeEscola
        '
        Me.TabNomeEscola.Name = "TabNomeEscola"
        Me.TabNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.9R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TabNomeEscola.Value = "ESCOLA"
        '
        'ColNomeEscola
        '
        Me.ColNomeEscola.Name = "ColNomeEscola"
        Me.ColNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.9R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.ColNomeEscola.Value = "= Fields.NomeEscola"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Lista"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.4R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.9R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.ColDisciplina)
        Me.Table1.Body.SetCellContent(0, 1, Me.ColTitulo)
        Me.Table1.Body.SetCellContent(0, 2, Me.ColISBN)
        Me.Table1.Body.SetCellContent(0, 3, Me.ColAno)
        Me.Table1.Body.SetCellContent(0, 4, Me.ColAtivo)
        Me.Table1.Body.SetCellContent(0, 5, Me.ColNomeEscola)
        TableGroup1.Name = "TableGroup1"
        TableGroup1.ReportItem = Me.TabDisciplina
        Me.Table1.ColumnGroups.Add(TableGroup1)
        TableGroup2.Name = "TableGroup2"
        TableGroup2.ReportItem = Me.TabTitulo
        Me.Table1.ColumnGroups.Add(TableGroup2)
        TableGroup3.Name = "TableGroup3"
        TableGroup3.ReportItem = Me.TabISBN
        Me.Table1.ColumnGroups.Add(TableGroup3)
        TableGroup4.Name = "TableGroup4"
        TableGroup4.ReportItem = Me.TabAno
        Me.Table1.ColumnGroups.Add(TableGroup4)
        TableGroup5.Name = "TableGroup5"
        TableGroup5.ReportItem = Me.TabAtivo
        Me.Table1.ColumnGroups.Add(TableGroup5)
        TableGroup6.Name = "TableGroup6"
        TableGroup6.ReportItem = Me.TabNomeEscola
        Me.Table1.ColumnGroups.Add(TableGroup6)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ColDisciplina, Me.ColTitulo, Me.ColISBN, Me.ColAno, Me.ColAtivo, Me.ColNomeEscola, Me.TabDisciplina, Me.TabTitulo, Me.TabISBN, Me.TabAno, Me.TabAtivo, Me.TabNomeEscola})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.Table1.Name = "Table1"
        TableGroup7.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup7.Name = "DetailTableGroup"
        Me.Table1.RowGroups.Add(TableGroup7)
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
        Me.ObjectDataSource1.DataSource = GetType(RelatoriosSASE.RelatorioSS21.ODSSs21)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'Relatorio_SS21
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "Relatorio_SS21"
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
    Friend WithEvents TabDisciplina As Telerik.Reporting.TextBox
    Friend WithEvents ColDisciplina As Telerik.Reporting.TextBox
    Friend WithEvents TabTitulo As Telerik.Reporting.TextBox
    Friend WithEvents ColTitulo As Telerik.Reporting.TextBox
    Friend WithEvents TabISBN As Telerik.Reporting.TextBox
    Friend WithEvents ColISBN As Telerik.Reporting.TextBox
    Friend WithEvents TabAno As Telerik.Reporting.TextBox
    Friend WithEvents ColAno As Telerik.Reporting.TextBox
    Friend WithEvents TabAtivo As Telerik.Reporting.TextBox
    Friend WithEvents ColAtivo As Telerik.Reporting.TextBox
    Friend WithEvents TabNomeEscola As Telerik.Reporting.TextBox
    Friend WithEvents ColNomeEscola As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Body columns, Tab* header groups and Col* cells match by position, with widths of 5, 3, 3.4,
    ''' 1.2, 1.5 and 4.9 cm that add up to the 19 cm report width; a new column needs all three.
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
