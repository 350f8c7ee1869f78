''' <summary>
''' ST16: a student's transport pass. DataSource is one RelatorioST16.ST16.
''' </summary>
Public Class Relatorio_ST16
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Lays out a single-record report whose detail section places fourteen caption-and-value pairs
    ''' in two columns of seven rows. Each value box shows one field of the bound object. The detail
    ''' sits between a header of three bound logos over the bold school name and a footer of report
    ''' name, address, contact and print-date fields.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.PictureBox2 = New Telerik.Reporting.PictureBox()
        Me.PictureBox3 = New Telerik.Reporting.PictureBox()
        Me.TxtNomeEscola = New Telerik.Reporting.TextBox()
        Me.LblAluno = New Telerik.Reporting.TextBox()
        Me.TxtAluno = New Telerik.Reporting.TextBox()
        Me.LblIdade = New Telerik.Reporting.TextBox()
        Me.TxtIdade = New Telerik.Reporting.TextBox()
        Me.LblAno = New Telerik.Reporting.TextBox()
        Me.TxtAno = New Telerik.Reporting.TextBox()
        Me.LblEscola = New Telerik.Reporting.TextBox()
        Me.TxtEscola = New Telerik.Reporting.TextBox()
        Me.LblAnoLetivo = New Telerik.Reporting.TextBox()
        Me.TxtAnoLetivo = New Telerik.Reporting.TextBox()
        Me.LblNumRequisicao = New Telerik.Reporting.TextBox()
        Me.TxtNumRequisicao = New Telerik.Reporting.TextBox()
        Me.LblDisciplina = New Telerik.Reporting.TextBox()
        Me.TxtDisciplina = New Telerik.Reporting.TextBox()
        Me.LblDataEmissao = New Telerik.Reporting.TextBox()
        Me.TxtDataEmissao = New Telerik.Reporting.TextBox()
        Me.LblEmpresaTransporte = New Telerik.Reporting.TextBox()
        Me.TxtEmpresaTransporte = New Telerik.Reporting.TextBox()
        Me.LblCodTransporte = New Telerik.Reporting.TextBox()
        Me.TxtCodTransporte = New Telerik.Reporting.TextBox()
        Me.LblValidoMes = New Telerik.Reporting.TextBox()
        Me.TxtValidoMes = New Telerik.Reporting.TextBox()
        Me.LblResponsavelTransp = New Telerik.Reporting.TextBox()
        Me.TxtResponsavelTransp = New Telerik.Reporting.TextBox()
        Me.LblDocumentoId = New Telerik.Reporting.TextBox()
        Me.TxtDocumentoId = New Telerik.Reporting.TextBox()
        Me.LblCriAd = New Telerik.Reporting.TextBox()
        Me.TxtCriAd = New Telerik.Reporting.TextBox()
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
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(5.3R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.LblAluno, Me.TxtAluno, Me.LblIdade, Me.TxtIdade, Me.LblAno, Me.TxtAno, Me.LblEscola, Me.TxtEscola, Me.LblAnoLetivo, Me.TxtAnoLetivo, Me.LblNumRequisicao, Me.TxtNumRequisicao, Me.LblDisciplina, Me.TxtDisciplina, Me.LblDataEmissao, Me.TxtDataEmissao, Me.LblEmpresaTransporte, Me.TxtEmpresaTransporte, Me.LblCodTransporte, Me.TxtCodTransporte, Me.LblValidoMes, Me.TxtValidoMes, Me.LblResponsavelTransp, Me.TxtResponsavelTransp, Me.LblDocumentoId, Me.TxtDocumentoId, Me.LblCriAd, Me.TxtCriAd})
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
        'LblIdade
        '
        Me.LblIdade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.LblIdade.Name = "LblIdade"
        Me.LblIdade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblIdade.Style.Font.Bold = True
        Me.LblIdade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblIdade.Value = "Idade :"
        '
        'TxtIdade
        '
        Me.TxtIdade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.TxtIdade.Name = "TxtIdade"
        Me.TxtIdade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtIdade.Value = "= Fields.Idade"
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
        'LblEscola
        '
        Me.LblEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.LblEscola.Name = "LblEscola"
        Me.LblEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblEscola.Style.Font.Bold = True
        Me.LblEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblEscola.Value = "Escola :"
        '
        'TxtEscola
        '
        Me.TxtEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.TxtEscola.Name = "TxtEscola"
        Me.TxtEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtEscola.Value = "= Fields.Escola"
        '
        'LblAnoLetivo
        '
        Me.LblAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.LblAnoLetivo.Name = "LblAnoLetivo"
        Me.LblAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblAnoLetivo.Style.Font.Bold = True
        Me.LblAnoLetivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblAnoLetivo.Value = "Ano Letivo :"
        '
        'TxtAnoLetivo
        '
        Me.TxtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.TxtAnoLetivo.Name = "TxtAnoLetivo"
        Me.TxtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtAnoLetivo.Value = "= Fields.AnoLetivo"
        '
        'LblNumRequisicao
        '
        Me.LblNumRequisicao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.LblNumRequisicao.Name = "LblNumRequisicao"
        Me.LblNumRequisicao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblNumRequisicao.Style.Font.Bold = True
        Me.LblNumRequisicao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblNumRequisicao.Value = "Nº Requisição :"
        '
        'TxtNumRequisicao
        '
        Me.TxtNumRequisicao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.TxtNumRequisicao.Name = "TxtNumRequisicao"
        Me.TxtNumRequisicao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtNumRequisicao.Value = "= Fields.NumRequisicao"
        '
        'LblDisciplina
        '
        Me.LblDisciplina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.LblDisciplina.Name = "LblDisciplina"
        Me.LblDisciplina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblDisciplina.Style.Font.Bold = True
        Me.LblDisciplina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblDisciplina.Value = "Disciplina :"
        '
        'TxtDisciplina
        '
        Me.TxtDisciplina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.TxtDisciplina.Name = "TxtDisciplina"
        Me.TxtDisciplina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtDisciplina.Value = "= Fields.Disciplina"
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
        'LblEmpresaTransporte
        '
        Me.LblEmpresaTransporte.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3R))
        Me.LblEmpresaTransporte.Name = "LblEmpresaTransporte"
        Me.LblEmpresaTransporte.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblEmpresaTransporte.Style.Font.Bold = True
        Me.LblEmpresaTransporte.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblEmpresaTransporte.Value = "Empresa Transporte :"
        '
        'TxtEmpresaTransporte
        '
        Me.TxtEmpresaTransporte.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(3R))
        Me.TxtEmpresaTransporte.Name = "TxtEmpresaTransporte"
        Me.TxtEmpresaTransporte.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtEmpresaTransporte.Value = "= Fields.EmpresaTransporte"
        '
        'LblCodTransporte
        '
        Me.LblCodTransporte.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(3R))
        Me.LblCodTransporte.Name = "LblCodTransporte"
        Me.LblCodTransporte.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblCodTransporte.Style.Font.Bold = True
        Me.LblCodTransporte.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblCodTransporte.Value = "Cód. Transporte :"
        '
        'TxtCodTransporte
        '
        Me.TxtCodTransporte.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(3R))
        Me.TxtCodTransporte.Name = "TxtCodTransporte"
        Me.TxtCodTransporte.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtCodTransporte.Value = "= Fields.CodTransporte"
        '
        'LblValidoMes
        '
        Me.LblValidoMes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.7R))
        Me.LblValidoMes.Name = "LblValidoMes"
        Me.LblValidoMes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblValidoMes.Style.Font.Bold = True
        Me.LblValidoMes.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblValidoMes.Value = "Válido no Mês :"
        '
        'TxtValidoMes
        '
        Me.TxtValidoMes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(3.7R))
        Me.TxtValidoMes.Name = "TxtValidoMes"
        Me.TxtValidoMes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtValidoMes.Value = "= Fields.ValidoMes"
        '
        'LblResponsavelTransp
        '
        Me.LblResponsavelTransp.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(3.7R))
        Me.LblResponsavelTransp.Name = "LblResponsavelTransp"
        Me.LblResponsavelTransp.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblResponsavelTransp.Style.Font.Bold = True
        Me.LblResponsavelTransp.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblResponsavelTransp.Value = "Resp. Transporte :"
        '
        'TxtResponsavelTransp
        '
        Me.TxtResponsavelTransp.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(3.7R))
        Me.TxtResponsavelTransp.Name = "TxtResponsavelTransp"
        Me.TxtResponsavelTransp.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtResponsavelTransp.Value = "= Fields.ResponsavelTransp"
        '
        'LblDocumentoId
        '
        Me.LblDocumentoId.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.4R))
        Me.LblDocumentoId.Name = "LblDocumentoId"
        Me.LblDocumentoId.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblDocumentoId.Style.Font.Bold = True
        Me.LblDocumentoId.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblDocumentoId.Value = "Documento Id. :"
        '
        'TxtDocumentoId
        '
        Me.TxtDocumentoId.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(4.4R))
        Me.TxtDocumentoId.Name = "TxtDocumentoId"
        Me.TxtDocumentoId.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtDocumentoId.Value = "= Fields.DocumentoId"
        '
        'LblCriAd
        '
        Me.LblCriAd.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(4.4R))
        Me.LblCriAd.Name = "LblCriAd"
        Me.LblCriAd.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblCriAd.Style.Font.Bold = True
        Me.LblCriAd.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblCriAd.Value = "Cri./Ad. :"
        '
        'TxtCriAd
        '
        Me.TxtCriAd.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(4.4R))
        Me.TxtCriAd.Name = "TxtCriAd"
        Me.TxtCriAd.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtCriAd.Value = "= Fields.CriAd"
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
        Me.ObjectDataSource1.DataSource = GetType(RelatoriosSASE.RelatorioST16.ST16)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'Relatorio_ST16
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "Relatorio_ST16"
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' Rows sit 0.7 cm apart starting at 0.2 cm, so the seventh row at 4.4 cm ends at 5.0 cm,
    ''' inside this 5.3 cm height; another row needs more height.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents PictureBox2 As Telerik.Reporting.PictureBox
    Friend WithEvents PictureBox3 As Telerik.Reporting.PictureBox
    Friend WithEvents TxtNomeEscola As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Captions are fixed bold 7-point text, 3.6 cm wide, at x 0 or 9.6 cm. Each value box starts
    ''' where its caption ends, at 3.6 or 13.2 cm, and is 5.8 cm wide, so the right pair ends at the
    ''' 19 cm report width.
    ''' </summary>
    Friend WithEvents LblAluno As Telerik.Reporting.TextBox
    Friend WithEvents TxtAluno As Telerik.Reporting.TextBox
    Friend WithEvents LblIdade As Telerik.Reporting.TextBox
    Friend WithEvents TxtIdade As Telerik.Reporting.TextBox
    Friend WithEvents LblAno As Telerik.Reporting.TextBox
    Friend WithEvents TxtAno As Telerik.Reporting.TextBox
    Friend WithEvents LblEscola As Telerik.Reporting.TextBox
    Friend WithEvents TxtEscola As Telerik.Reporting.TextBox
    Friend WithEvents LblAnoLetivo As Telerik.Reporting.TextBox
    Friend WithEvents TxtAnoLetivo As Telerik.Reporting.TextBox
    Friend WithEvents LblNumRequisicao As Telerik.Reporting.TextBox
    Friend WithEvents TxtNumRequisicao As Telerik.Reporting.TextBox
    Friend WithEvents LblDisciplina As Telerik.Reporting.TextBox
    Friend WithEvents TxtDisciplina As Telerik.Reporting.TextBox
    Friend WithEvents LblDataEmissao As Telerik.Reporting.TextBox
    Friend WithEvents TxtDataEmissao As Telerik.Reporting.TextBox
    Friend WithEvents LblEmpresaTransporte As Telerik.Reporting.TextBox
    Friend WithEvents TxtEmpresaTransporte As Telerik.Reporting.TextBox
    Friend WithEvents LblCodTransporte As Telerik.Reporting.TextBox
    Friend WithEvents TxtCodTransporte As Telerik.Reporting.TextBox
    Friend WithEvents LblValidoMes As Telerik.Reporting.TextBox
    Friend WithEvents TxtValidoMes As Telerik.Reporting.TextBox
    Friend WithEvents LblResponsavelTransp As Telerik.Reporting.TextBox
    Friend WithEvents TxtResponsavelTransp As Telerik.Reporting.TextBox
    Friend WithEvents LblDocumentoId As Telerik.Reporting.TextBox
    Friend WithEvents TxtDocumentoId As Telerik.Reporting.TextBox
    Friend WithEvents LblCriAd As Telerik.Reporting.TextBox
    Friend WithEvents TxtCriAd As Telerik.Reporting.TextBox
    Friend WithEvents TxtNomeRelatorio As Telerik.Reporting.TextBox
    Friend WithEvents TxtMorada As Telerik.Reporting.TextBox
    Friend WithEvents TxtTelefone As Telerik.Reporting.TextBox
    Friend WithEvents TxtDataImpresso As Telerik.Reporting.TextBox
    Friend WithEvents TxtEMail As Telerik.Reporting.TextBox
    Friend WithEvents TxtFax As Telerik.Reporting.TextBox
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
End Class
