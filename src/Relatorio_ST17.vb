Namespace RelatorioST17

    ''' <summary>
    ''' ST17: the transport passes requested on a day, with their prices and the total received.
    ''' DataSource is one RelatorioST17.ODS; its Lista fills the table.
    ''' </summary>
    Public Class Relatorio_ST17
        Inherits Telerik.Reporting.Report

        ''' <summary>
        ''' Builds the whole layout in InitializeComponent. Text boxes read fields of the report's
        ''' data source, an ODS, through "= Fields.X" expressions. Table1 instead binds to that
        ''' object's Lista, so its cells read fields of each list item.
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
            Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
            Me.detail = New Telerik.Reporting.DetailSection()
            Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
            Me.PictureBox1 = New Telerik.Reporting.PictureBox()
            Me.PictureBox2 = New Telerik.Reporting.PictureBox()
            Me.PictureBox3 = New Telerik.Reporting.PictureBox()
            Me.TxtNomeEscola = New Telerik.Reporting.TextBox()
            Me.LblAnoLetivo = New Telerik.Reporting.TextBox()
            Me.TxtAnoLetivo = New Telerik.Reporting.TextBox()
            Me.LblDia = New Telerik.Reporting.TextBox()
            Me.TxtDia = New Telerik.Reporting.TextBox()
            Me.TabProcesso = New Telerik.Reporting.TextBox()
            Me.ColProcesso = New Telerik.Reporting.TextBox()
            Me.TabDataReq = New Telerik.Reporting.TextBox()
            Me.ColDataReq = New Telerik.Reporting.TextBox()
            Me.TabNumCaderneta = New Telerik.Reporting.TextBox()
            Me.ColNumCaderneta = New Telerik.Reporting.TextBox()
            Me.TabPrecoUni = New Telerik.Reporting.TextBox()
            Me.ColPrecoUni = New Telerik.Reporting.TextBox()
            Me.TabPrecoTotal = New Telerik.Reporting.TextBox()
            Me.ColPrecoTotal = New Telerik.Reporting.TextBox()
            Me.Table1 = New Telerik.Reporting.Table()
            Me.LblTotalRecebido = New Telerik.Reporting.TextBox()
            Me.TxtTotalRecebido = New Telerik.Reporting.TextBox()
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
            Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(3.3R)
            Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.LblAnoLetivo, Me.TxtAnoLetivo, Me.LblDia, Me.TxtDia, Me.Table1, Me.LblTotalRecebido, Me.TxtTotalRecebido})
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
            'LblAnoLetivo
            '
            Me.LblAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
            Me.LblAnoLetivo.Name = "LblAnoLetivo"
            Me.LblAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.LblAnoLetivo.Style.Font.Bold = True
            Me.LblAnoLetivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
            Me.LblAnoLetivo.Value = "Ano Letivo :"
            '
            'TxtAnoLetivo
            '
            Me.TxtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
            Me.TxtAnoLetivo.Name = "TxtAnoLetivo"
            Me.TxtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.TxtAnoLetivo.Value = "= Fields.AnoLetivo"
            '
            'LblDia
            '
            Me.LblDia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
            Me.LblDia.Name = "LblDia"
            Me.LblDia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.LblDia.Style.Font.Bold = True
            Me.LblDia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
            Me.LblDia.Value = "Dia :"
            '
            'TxtDia
            '
            Me.TxtDia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
            Me.TxtDia.Name = "TxtDia"
            Me.TxtDia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.TxtDia.Value = "= Fields.Dia"
            '
            'TabProcesso
            '
            Me.TabProcesso.Name = "TabProcesso"
            Me.TabProcesso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.TabProcesso.Value = "PROCESSO"
            '
            'ColProcesso
            '
            Me.ColProcesso.Name = "ColProcesso"
            Me.ColProcesso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.ColProcesso.Value = "= Fields.Processo"
            '
            'TabDataReq
            '
            Me.TabDataReq.Name = "TabDataReq"
            Me.TabDataReq.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.TabDataReq.Value = "DATA REQUISIÇÃO"
            '
            'ColDataReq
            '
            Me.ColDataReq.Name = "ColDataReq"
            Me.ColDataReq.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.ColDataReq.Value = "= Fields.DataReq"
            '
            'TabNumCaderneta
            '
            Me.TabNumCaderneta.Name = "TabNumCaderneta"
            Me.TabNumCaderneta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.TabNumCaderneta.Value = "Nº CADERNETA"
            '
            'ColNumCaderneta
            '
            Me.ColNumCaderneta.Name = "ColNumCaderneta"
            Me.ColNumCaderneta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.ColNumCaderneta.Value = "= Fields.NumCaderneta"
            '
            'TabPrecoUni
            '
            Me.TabPrecoUni.Name = "TabPrecoUni"
            Me.TabPrecoUni.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.TabPrecoUni.Value = "PREÇO UNITÁRIO"
            '
            'ColPrecoUni
            '
            Me.ColPrecoUni.Name = "ColPrecoUni"
            Me.ColPrecoUni.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.ColPrecoUni.Value = "= Fields.PrecoUni"
            '
            'TabPrecoTotal
            '
            Me.TabPrecoTotal.Name = "TabPrecoTotal"
            Me.TabPrecoTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.TabPrecoTotal.Value = "PREÇO TOTAL"
            '
            'ColPrecoTotal
            '
            Me.ColPrecoTotal.Name = "ColPrecoTotal"
            Me.ColPrecoTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.ColPrecoTotal.Value = "= Fields.PrecoTotal"
            '
            'Table1
            '
            Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Lista"))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.8R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.8R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.8R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.8R)))
            Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.8R)))
            Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
            Me.Table1.Body.SetCellContent(0, 0, Me.ColProcesso)
            Me.Table1.Body.SetCellContent(0, 1, Me.ColDataReq)
            Me.Table1.Body.SetCellContent(0, 2, Me.ColNumCaderneta)
            Me.Table1.Body.SetCellContent(0, 3, Me.ColPrecoUni)
            Me.Table1.Body.SetCellContent(0, 4, Me.ColPrecoTotal)
            TableGroup1.Name = "TableGroup1"
            TableGroup1.ReportItem = Me.TabProcesso
            Me.Table1.ColumnGroups.Add(TableGroup1)
            TableGroup2.Name = "TableGroup2"
            TableGroup2.ReportItem = Me.TabDataReq
            Me.Table1.ColumnGroups.Add(TableGroup2)
            TableGroup3.Name = "TableGroup3"
            TableGroup3.ReportItem = Me.TabNumCaderneta
            Me.Table1.ColumnGroups.Add(TableGroup3)
            TableGroup4.Name = "TableGroup4"
            TableGroup4.ReportItem = Me.TabPrecoUni
            Me.Table1.ColumnGroups.Add(TableGroup4)
            TableGroup5.Name = "TableGroup5"
            TableGroup5.ReportItem = Me.TabPrecoTotal
            Me.Table1.ColumnGroups.Add(TableGroup5)
            Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ColProcesso, Me.ColDataReq, Me.ColNumCaderneta, Me.ColPrecoUni, Me.ColPrecoTotal, Me.TabProcesso, Me.TabDataReq, Me.TabNumCaderneta, Me.TabPrecoUni, Me.TabPrecoTotal})
            Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1R))
            Me.Table1.Name = "Table1"
            TableGroup6.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
            TableGroup6.Name = "DetailTableGroup"
            Me.Table1.RowGroups.Add(TableGroup6)
            Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
            '
            'LblTotalRecebido
            '
            Me.LblTotalRecebido.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
            Me.LblTotalRecebido.Name = "LblTotalRecebido"
            Me.LblTotalRecebido.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.LblTotalRecebido.Style.Font.Bold = True
            Me.LblTotalRecebido.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
            Me.LblTotalRecebido.Value = "Total Recebido :"
            '
            'TxtTotalRecebido
            '
            Me.TxtTotalRecebido.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
            Me.TxtTotalRecebido.Name = "TxtTotalRecebido"
            Me.TxtTotalRecebido.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
            Me.TxtTotalRecebido.Value = "= Fields.TotalRecebido"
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
            Me.ObjectDataSource1.DataSource = GetType(RelatoriosSASE.RelatorioST17.ODS)
            Me.ObjectDataSource1.Name = "ObjectDataSource1"
            '
            'Relatorio_ST17
            '
            Me.DataSource = Me.ObjectDataSource1
            Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
            Me.Name = "Relatorio_ST17"
            Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
            CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

        End Sub
        Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
        Friend WithEvents detail As Telerik.Reporting.DetailSection
        Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
        ''' <summary>
        ''' PictureBox1 to 3 show LogotipoEsq, LogotipoDir and LogotipoCentro at left 0.2 cm, 15.8
        ''' cm and 8 cm.
        ''' </summary>
        Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
        Friend WithEvents PictureBox2 As Telerik.Reporting.PictureBox
        Friend WithEvents PictureBox3 As Telerik.Reporting.PictureBox
        Friend WithEvents TxtNomeEscola As Telerik.Reporting.TextBox
        Friend WithEvents LblAnoLetivo As Telerik.Reporting.TextBox
        Friend WithEvents TxtAnoLetivo As Telerik.Reporting.TextBox
        Friend WithEvents LblDia As Telerik.Reporting.TextBox
        Friend WithEvents TxtDia As Telerik.Reporting.TextBox
        ''' <summary>
        ''' Tab* boxes are column headers attached through TableGroup1 to 5, and Col* boxes fill the
        ''' single body row in the same column order.
        ''' </summary>
        Friend WithEvents TabProcesso As Telerik.Reporting.TextBox
        Friend WithEvents ColProcesso As Telerik.Reporting.TextBox
        Friend WithEvents TabDataReq As Telerik.Reporting.TextBox
        Friend WithEvents ColDataReq As Telerik.Reporting.TextBox
        Friend WithEvents TabNumCaderneta As Telerik.Reporting.TextBox
        Friend WithEvents ColNumCaderneta As Telerik.Reporting.TextBox
        Friend WithEvents TabPrecoUni As Telerik.Reporting.TextBox
        Friend WithEvents ColPrecoUni As Telerik.Reporting.TextBox
        Friend WithEvents TabPrecoTotal As Telerik.Reporting.TextBox
        Friend WithEvents ColPrecoTotal As Telerik.Reporting.TextBox
        ''' <summary>
        ''' Five 3.8 cm columns give 5 × 3.8 = 19 cm, matching the report width. The detail group's
        ''' Grouping(Nothing) repeats the body row once per Lista item.
        ''' </summary>
        Friend WithEvents Table1 As Telerik.Reporting.Table
        Friend WithEvents LblTotalRecebido As Telerik.Reporting.TextBox
        ''' <summary>
        ''' Reads TotalRecebido from the ODS, not a sum computed from the table's PrecoTotal cells.
        ''' </summary>
        Friend WithEvents TxtTotalRecebido As Telerik.Reporting.TextBox
        Friend WithEvents TxtNomeRelatorio As Telerik.Reporting.TextBox
        Friend WithEvents TxtMorada As Telerik.Reporting.TextBox
        Friend WithEvents TxtTelefone As Telerik.Reporting.TextBox
        Friend WithEvents TxtDataImpresso As Telerik.Reporting.TextBox
        Friend WithEvents TxtEMail As Telerik.Reporting.TextBox
        Friend WithEvents TxtFax As Telerik.Reporting.TextBox
        Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    End Class

End Namespace
