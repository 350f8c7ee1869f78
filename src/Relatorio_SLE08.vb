''' <summary>
''' SLE08: the month's school-milk stock map, a row per day with the packs used, received and
''' taken out, and the totals under it. DataSource is one RelatorioSLE08.Ods; its Lista fills the
''' table.
''' </summary>
Public Class Relatorio_SLE08
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' InitializeComponent builds every item and points the report at an ObjectDataSource typed to
    ''' RelatorioSLE08.Ods. The labelled values and totals are read straight from that object's
    ''' fields, so the report itself sums nothing.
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
        Me.TxtInfoEscola = New Telerik.Reporting.TextBox()
        Me.LblMes = New Telerik.Reporting.TextBox()
        Me.TxtMes = New Telerik.Reporting.TextBox()
        Me.LblAnoLetivo = New Telerik.Reporting.TextBox()
        Me.TxtAnoLetivo = New Telerik.Reporting.TextBox()
        Me.LblConcelho = New Telerik.Reporting.TextBox()
        Me.TxtConcelho = New Telerik.Reporting.TextBox()
        Me.LblAgrupamento = New Telerik.Reporting.TextBox()
        Me.TxtAgrupamento = New Telerik.Reporting.TextBox()
        Me.LblCodigoPostal = New Telerik.Reporting.TextBox()
        Me.TxtCodigoPostal = New Telerik.Reporting.TextBox()
        Me.LblRetificacao = New Telerik.Reporting.TextBox()
        Me.TxtRetificacao = New Telerik.Reporting.TextBox()
        Me.LblPrimeiroMapa = New Telerik.Reporting.TextBox()
        Me.TxtPrimeiroMapa = New Telerik.Reporting.TextBox()
        Me.LblExistenciaInicial = New Telerik.Reporting.TextBox()
        Me.TxtExistenciaInicial = New Telerik.Reporting.TextBox()
        Me.TabDias = New Telerik.Reporting.TextBox()
        Me.ColDias = New Telerik.Reporting.TextBox()
        Me.TabNPacotesConsumidos = New Telerik.Reporting.TextBox()
        Me.ColNPacotesConsumidos = New Telerik.Reporting.TextBox()
        Me.TabNPacotesEntrados = New Telerik.Reporting.TextBox()
        Me.ColNPacotesEntrados = New Telerik.Reporting.TextBox()
        Me.TabMenorDataValidade = New Telerik.Reporting.TextBox()
        Me.ColMenorDataValidade = New Telerik.Reporting.TextBox()
        Me.TabNPAcotesSaidos = New Telerik.Reporting.TextBox()
        Me.ColNPAcotesSaidos = New Telerik.Reporting.TextBox()
        Me.TabExistencia = New Telerik.Reporting.TextBox()
        Me.ColExistencia = New Telerik.Reporting.TextBox()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.LblTotNPacotesConsumidos = New Telerik.Reporting.TextBox()
        Me.TxtTotNPacotesConsumidos = New Telerik.Reporting.TextBox()
        Me.LblTotNPacotesEntrados = New Telerik.Reporting.TextBox()
        Me.TxtTotNPacotesEntrados = New Telerik.Reporting.TextBox()
        Me.LblTotNPAcotesSaidos = New Telerik.Reporting.TextBox()
        Me.TxtTotNPAcotesSaidos = New Telerik.Reporting.TextBox()
        Me.LblTotExistencia = New Telerik.Reporting.TextBox()
        Me.TxtTotExistencia = New Telerik.Reporting.TextBox()
        Me.TxtInfoMorada = New Telerik.Reporting.TextBox()
        Me.TxtInfoTelefone = New Telerik.Reporting.TextBox()
        Me.TxtInfoFax = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.1R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.TxtInfoEscola})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(6.1R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.LblMes, Me.TxtMes, Me.LblAnoLetivo, Me.TxtAnoLetivo, Me.LblConcelho, Me.TxtConcelho, Me.LblAgrupamento, Me.TxtAgrupamento, Me.LblCodigoPostal, Me.TxtCodigoPostal, Me.LblRetificacao, Me.TxtRetificacao, Me.LblPrimeiroMapa, Me.TxtPrimeiroMapa, Me.LblExistenciaInicial, Me.TxtExistenciaInicial, Me.Table1, Me.LblTotNPacotesConsumidos, Me.TxtTotNPacotesConsumidos, Me.LblTotNPacotesEntrados, Me.TxtTotNPacotesEntrados, Me.LblTotNPAcotesSaidos, Me.TxtTotNPAcotesSaidos, Me.LblTotExistencia, Me.TxtTotExistencia})
        Me.detail.Name = "detail"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.7R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TxtInfoMorada, Me.TxtInfoTelefone, Me.TxtInfoFax})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'PictureBox1
        '
        Me.PictureBox1.Bindings.Add(New Telerik.Reporting.Binding("Value", "=Fields.LogotipoEsq"))
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        '
        'TxtInfoEscola
        '
        Me.TxtInfoEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.TxtInfoEscola.Name = "TxtInfoEscola"
        Me.TxtInfoEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TxtInfoEscola.Style.Font.Bold = True
        Me.TxtInfoEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TxtInfoEscola.Value = "= Fields.InfoEscola"
        '
        'LblMes
        '
        Me.LblMes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.LblMes.Name = "LblMes"
        Me.LblMes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblMes.Style.Font.Bold = True
        Me.LblMes.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblMes.Value = "Mês :"
        '
        'TxtMes
        '
        Me.TxtMes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.TxtMes.Name = "TxtMes"
        Me.TxtMes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtMes.Value = "= Fields.Mes"
        '
        'LblAnoLetivo
        '
        Me.LblAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.LblAnoLetivo.Name = "LblAnoLetivo"
        Me.LblAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblAnoLetivo.Style.Font.Bold = True
        Me.LblAnoLetivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblAnoLetivo.Value = "Ano Letivo :"
        '
        'TxtAnoLetivo
        '
        Me.TxtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.TxtAnoLetivo.Name = "TxtAnoLetivo"
        Me.TxtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtAnoLetivo.Value = "= Fields.AnoLetivo"
        '
        'LblConcelho
        '
        Me.LblConcelho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.LblConcelho.Name = "LblConcelho"
        Me.LblConcelho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblConcelho.Style.Font.Bold = True
        Me.LblConcelho.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblConcelho.Value = "Concelho :"
        '
        'TxtConcelho
        '
        Me.TxtConcelho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.TxtConcelho.Name = "TxtConcelho"
        Me.TxtConcelho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtConcelho.Value = "= Fields.Concelho"
        '
        'LblAgrupamento
        '
        Me.LblAgrupamento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.LblAgrupamento.Name = "LblAgrupamento"
        Me.LblAgrupamento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblAgrupamento.Style.Font.Bold = True
        Me.LblAgrupamento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblAgrupamento.Value = "Agrupamento :"
        '
        'TxtAgrupamento
        '
        Me.TxtAgrupamento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.TxtAgrupamento.Name = "TxtAgrupamento"
        Me.TxtAgrupamento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtAgrupamento.Value = "= Fields.Agrupamento"
        '
        'LblCodigoPostal
        '
        Me.LblCodigoPostal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.LblCodigoPostal.Name = "LblCodigoPostal"
        Me.LblCodigoPostal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblCodigoPostal.Style.Font.Bold = True
        Me.LblCodigoPostal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblCodigoPostal.Value = "Código Postal :"
        '
        'TxtCodigoPostal
        '
        Me.TxtCodigoPostal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.TxtCodigoPostal.Name = "TxtCodigoPostal"
        Me.TxtCodigoPostal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtCodigoPostal.Value = "= Fields.CodigoPostal"
        '
        'LblRetificacao
        '
        Me.LblRetificacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.LblRetificacao.Name = "LblRetificacao"
        Me.LblRetificacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblRetificacao.Style.Font.Bold = True
        Me.LblRetificacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblRetificacao.Value = "Retificação :"
        '
        'TxtRetificacao
        '
        Me.TxtRetificacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.TxtRetificacao.Name = "TxtRetificacao"
        Me.TxtRetificacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtRetificacao.Value = "= Fields.Retificacao"
        '
        'LblPrimeiroMapa
        '
        Me.LblPrimeiroMapa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.LblPrimeiroMapa.Name = "LblPrimeiroMapa"
        Me.LblPrimeiroMapa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblPrimeiroMapa.Style.Font.Bold = True
        Me.LblPrimeiroMapa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblPrimeiroMapa.Value = "Primeiro Mapa :"
        '
        'TxtPrimeiroMapa
        '
        Me.TxtPrimeiroMapa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.TxtPrimeiroMapa.Name = "TxtPrimeiroMapa"
        Me.TxtPrimeiroMapa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtPrimeiroMapa.Value = "= Fields.PrimeiroMapa"
        '
        'LblExistenciaInicial
        '
        Me.LblExistenciaInicial.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.LblExistenciaInicial.Name = "LblExistenciaInicial"
        Me.LblExistenciaInicial.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblExistenciaInicial.Style.Font.Bold = True
        Me.LblExistenciaInicial.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblExistenciaInicial.Value = "Existência Inicial :"
        '
        'TxtExistenciaInicial
        '
        Me.TxtExistenciaInicial.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.TxtExistenciaInicial.Name = "TxtExistenciaInicial"
        Me.TxtExistenciaInicial.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtExistenciaInicial.Value = "= Fields.ExistenciaInicial"
        '
        'TabDias
        '
        Me.TabDias.Name = "TabDias"
        Me.TabDias.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TabDias.Value = "DIA"
        '
        'ColDias
        '
        Me.ColDias.Name = "ColDias"
        Me.ColDias.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.ColDias.Value = "= Fields.Dias"
        '
        'TabNPacotesConsumidos
        '
        Me.TabNPacotesConsumidos.Name = "TabNPacotesConsumidos"
        Me.TabNPacotesConsumidos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TabNPacotesConsumidos.Value = "PACOTES CONSUMIDOS"
        '
        'ColNPacotesConsumidos
        '
        Me.ColNPacotesConsumidos.Name = "ColNPacotesConsumidos"
        Me.ColNPacotesConsumidos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.ColNPacotesConsumidos.Value = "= Fields.NPacotesConsumidos"
        '
        'TabNPacotesEntrados
        '
        Me.TabNPacotesEntrados.Name = "TabNPacotesEntrados"
        Me.TabNPacotesEntrados.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TabNPacotesEntrados.Value = "PACOTES ENTRADOS"
        '
        'ColNPacotesEntrados
        '
        Me.ColNPacotesEntrados.Name = "ColNPacotesEntrados"
        Me.ColNPacotesEntrados.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.ColNPacotesEntrados.Value = "= Fields.NPacotesEntrados"
        '
        'TabMenorDataValidade
        '
        Me.TabMenorDataValidade.Name = "TabMenorDataValidade"
        Me.TabMenorDataValidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TabMenorDataValidade.Value = "MENOR DATA DE VALIDADE"
        '
        'ColMenorDataValidade
        '
        Me.ColMenorDataValidade.Name = "ColMenorDataValidade"
        Me.ColMenorDataValidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.ColMenorDataValidade.Value = "= Fields.MenorDataValidade"
        '
        'TabNPAcotesSaidos
        '
        Me.TabNPAcotesSaidos.Name = "TabNPAcotesSaidos"
        Me.TabNPAcotesSaidos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TabNPAcotesSaidos.Value = "PACOTES SAÍDOS"
        '
        'ColNPAcotesSaidos
        '
        Me.ColNPAcotesSaidos.Name = "ColNPAcotesSaidos"
        Me.ColNPAcotesSaidos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.ColNPAcotesSaidos.Value = "= Fields.NPAcotesSaidos"
        '
        'TabExistencia
        '
        Me.TabExistencia.Name = "TabExistencia"
        Me.TabExistencia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TabExistencia.Value = "EXISTÊNCIA"
        '
        'ColExistencia
        '
        Me.ColExistencia.Name = "ColExistencia"
        Me.ColExistencia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.ColExistencia.Value = "= Fields.Existencia"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Lista"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.4R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.4R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.2R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.2R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.2R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.ColDias)
        Me.Table1.Body.SetCellContent(0, 1, Me.ColNPacotesConsumidos)
        Me.Table1.Body.SetCellContent(0, 2, Me.ColNPacotesEntrados)
        Me.Table1.Body.SetCellContent(0, 3, Me.ColMenorDataValidade)
        Me.Table1.Body.SetCellContent(0, 4, Me.ColNPAcotesSaidos)
        Me.Table1.Body.SetCellContent(0, 5, Me.ColExistencia)
        TableGroup1.Name = "TableGroup1"
        TableGroup1.ReportItem = Me.TabDias
        Me.Table1.ColumnGroups.Add(TableGroup1)
        TableGroup2.Name = "TableGroup2"
        TableGroup2.ReportItem = Me.TabNPacotesConsumidos
        Me.Table1.ColumnGroups.Add(TableGroup2)
        TableGroup3.Name = "TableGroup3"
        TableGroup3.ReportItem = Me.TabNPacotesEntrados
        Me.Table1.ColumnGroups.Add(TableGroup3)
        TableGroup4.Name = "TableGroup4"
        TableGroup4.ReportItem = Me.TabMenorDataValidade
        Me.Table1.ColumnGroups.Add(TableGroup4)
        TableGroup5.Name = "TableGroup5"
        TableGroup5.ReportItem = Me.TabNPAcotesSaidos
        Me.Table1.ColumnGroups.Add(TableGroup5)
        TableGroup6.Name = "TableGroup6"
        TableGroup6.ReportItem = Me.TabExistencia
        Me.Table1.ColumnGroups.Add(TableGroup6)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ColDias, Me.ColNPacotesConsumidos, Me.ColNPacotesEntrados, Me.ColMenorDataValidade, Me.ColNPAcotesSaidos, Me.ColExistencia, Me.TabDias, Me.TabNPacotesConsumidos, Me.TabNPacotesEntrados, Me.TabMenorDataValidade, Me.TabNPAcotesSaidos, Me.TabExistencia})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.1R))
        Me.Table1.Name = "Table1"
        TableGroup7.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup7.Name = "DetailTableGroup"
        Me.Table1.RowGroups.Add(TableGroup7)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        '
        'LblTotNPacotesConsumidos
        '
        Me.LblTotNPacotesConsumidos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.5R))
        Me.LblTotNPacotesConsumidos.Name = "LblTotNPacotesConsumidos"
        Me.LblTotNPacotesConsumidos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblTotNPacotesConsumidos.Style.Font.Bold = True
        Me.LblTotNPacotesConsumidos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblTotNPacotesConsumidos.Value = "Total Consumidos :"
        '
        'TxtTotNPacotesConsumidos
        '
        Me.TxtTotNPacotesConsumidos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(4.5R))
        Me.TxtTotNPacotesConsumidos.Name = "TxtTotNPacotesConsumidos"
        Me.TxtTotNPacotesConsumidos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtTotNPacotesConsumidos.Value = "= Fields.TotNPacotesConsumidos"
        '
        'LblTotNPacotesEntrados
        '
        Me.LblTotNPacotesEntrados.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(4.5R))
        Me.LblTotNPacotesEntrados.Name = "LblTotNPacotesEntrados"
        Me.LblTotNPacotesEntrados.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblTotNPacotesEntrados.Style.Font.Bold = True
        Me.LblTotNPacotesEntrados.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblTotNPacotesEntrados.Value = "Total Entrados :"
        '
        'TxtTotNPacotesEntrados
        '
        Me.TxtTotNPacotesEntrados.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(4.5R))
        Me.TxtTotNPacotesEntrados.Name = "TxtTotNPacotesEntrados"
        Me.TxtTotNPacotesEntrados.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtTotNPacotesEntrados.Value = "= Fields.TotNPacotesEntrados"
        '
        'LblTotNPAcotesSaidos
        '
        Me.LblTotNPAcotesSaidos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(5.2R))
        Me.LblTotNPAcotesSaidos.Name = "LblTotNPAcotesSaidos"
        Me.LblTotNPAcotesSaidos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblTotNPAcotesSaidos.Style.Font.Bold = True
        Me.LblTotNPAcotesSaidos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblTotNPAcotesSaidos.Value = "Total Saídos :"
        '
        'TxtTotNPAcotesSaidos
        '
        Me.TxtTotNPAcotesSaidos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(5.2R))
        Me.TxtTotNPAcotesSaidos.Name = "TxtTotNPAcotesSaidos"
        Me.TxtTotNPAcotesSaidos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtTotNPAcotesSaidos.Value = "= Fields.TotNPAcotesSaidos"
        '
        'LblTotExistencia
        '
        Me.LblTotExistencia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(5.2R))
        Me.LblTotExistencia.Name = "LblTotExistencia"
        Me.LblTotExistencia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblTotExistencia.Style.Font.Bold = True
        Me.LblTotExistencia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblTotExistencia.Value = "Total Existência :"
        '
        'TxtTotExistencia
        '
        Me.TxtTotExistencia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(5.2R))
        Me.TxtTotExistencia.Name = "TxtTotExistencia"
        Me.TxtTotExistencia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtTotExistencia.Value = "= Fields.TotExistencia"
        '
        'TxtInfoMorada
        '
        Me.TxtInfoMorada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.TxtInfoMorada.Name = "TxtInfoMorada"
        Me.TxtInfoMorada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtInfoMorada.Value = "= Fields.InfoMorada"
        '
        'TxtInfoTelefone
        '
        Me.TxtInfoTelefone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.8R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.TxtInfoTelefone.Name = "TxtInfoTelefone"
        Me.TxtInfoTelefone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtInfoTelefone.Value = "= Fields.InfoTelefone"
        '
        'TxtInfoFax
        '
        Me.TxtInfoFax.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.8R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.TxtInfoFax.Name = "TxtInfoFax"
        Me.TxtInfoFax.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtInfoFax.Value = "= Fields.InfoFax"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(RelatoriosSASE.RelatorioSLE08.Ods)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'Relatorio_SLE08
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "Relatorio_SLE08"
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' The header holds the logo and school line, the detail holds the labelled fields, table and
    ''' totals, and the footer holds address, phone and fax.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' Its image comes from the LogotipoEsq field through a Value binding, not a fixed picture.
    ''' </summary>
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents TxtInfoEscola As Telerik.Reporting.TextBox
    Friend WithEvents LblMes As Telerik.Reporting.TextBox
    Friend WithEvents TxtMes As Telerik.Reporting.TextBox
    Friend WithEvents LblAnoLetivo As Telerik.Reporting.TextBox
    Friend WithEvents TxtAnoLetivo As Telerik.Reporting.TextBox
    Friend WithEvents LblConcelho As Telerik.Reporting.TextBox
    Friend WithEvents TxtConcelho As Telerik.Reporting.TextBox
    Friend WithEvents LblAgrupamento As Telerik.Reporting.TextBox
    Friend WithEvents TxtAgrupamento As Telerik.Reporting.TextBox
    Friend WithEvents LblCodigoPostal As Telerik.Reporting.TextBox
    Friend WithEvents TxtCodigoPostal As Telerik.Reporting.TextBox
    Friend WithEvents LblRetificacao As Telerik.Reporting.TextBox
    Friend WithEvents TxtRetificacao As Telerik.Reporting.TextBox
    Friend WithEvents LblPrimeiroMapa As Telerik.Reporting.TextBox
    Friend WithEvents TxtPrimeiroMapa As Telerik.Reporting.TextBox
    Friend WithEvents LblExistenciaInicial As Telerik.Reporting.TextBox
    Friend WithEvents TxtExistenciaInicial As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Tab boxes are the column headers held by TableGroup1 to TableGroup6. Col boxes are the body
    ''' cells placed by SetCellContent in row 0, columns 0 to 5, so their order must match the
    ''' headers.
    ''' </summary>
    Friend WithEvents TabDias As Telerik.Reporting.TextBox
    Friend WithEvents ColDias As Telerik.Reporting.TextBox
    Friend WithEvents TabNPacotesConsumidos As Telerik.Reporting.TextBox
    Friend WithEvents ColNPacotesConsumidos As Telerik.Reporting.TextBox
    Friend WithEvents TabNPacotesEntrados As Telerik.Reporting.TextBox
    Friend WithEvents ColNPacotesEntrados As Telerik.Reporting.TextBox
    Friend WithEvents TabMenorDataValidade As Telerik.Reporting.TextBox
    Friend WithEvents ColMenorDataValidade As Telerik.Reporting.TextBox
    Friend WithEvents TabNPAcotesSaidos As Telerik.Reporting.TextBox
    Friend WithEvents ColNPAcotesSaidos As Telerik.Reporting.TextBox
    Friend WithEvents TabExistencia As Telerik.Reporting.TextBox
    Friend WithEvents ColExistencia As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Bound to Fields.Lista, the table repeats its one body row per element under a detail group
    ''' whose Grouping(Nothing) groups nothing. Widths 1.6+3.4+3.4+4.2+3.2+3.2 add to 19 cm, the
    ''' report width.
    ''' </summary>
    Friend WithEvents Table1 As Telerik.Reporting.Table
    ''' <summary>
    ''' Totals show the Tot fields as given, not sums over the table rows.
    ''' </summary>
    Friend WithEvents LblTotNPacotesConsumidos As Telerik.Reporting.TextBox
    Friend WithEvents TxtTotNPacotesConsumidos As Telerik.Reporting.TextBox
    Friend WithEvents LblTotNPacotesEntrados As Telerik.Reporting.TextBox
    Friend WithEvents TxtTotNPacotesEntrados As Telerik.Reporting.TextBox
    Friend WithEvents LblTotNPAcotesSaidos As Telerik.Reporting.TextBox
    Friend WithEvents TxtTotNPAcotesSaidos As Telerik.Reporting.TextBox
    Friend WithEvents LblTotExistencia As Telerik.Reporting.TextBox
    Friend WithEvents TxtTotExistencia As Telerik.Reporting.TextBox
    Friend WithEvents TxtInfoMorada As Telerik.Reporting.TextBox
    Friend WithEvents TxtInfoTelefone As Telerik.Reporting.TextBox
    Friend WithEvents TxtInfoFax As Telerik.Reporting.TextBox
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
End Class
