''' <summary>
''' T001: the suppliers' records, one detail section each. DataSource is a List(Of
''' RelatorioT001.Ods); the page header and footer read the school's data from the records.
''' </summary>
Public Class Relatorio_T001
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Lays out a supplier report, one detail section per record of the RelatorioT001.Ods type that
    ''' ObjectDataSource1 names. The constructor calls InitializeComponent, which creates every
    ''' item, places it, binds it to a field, adds it to its section and adds the three sections to
    ''' the report between BeginInit and EndInit.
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
        Me.LblNomeFor = New Telerik.Reporting.TextBox()
        Me.TxtNomeFor = New Telerik.Reporting.TextBox()
        Me.LblMoradaFor = New Telerik.Reporting.TextBox()
        Me.TxtMoradaFor = New Telerik.Reporting.TextBox()
        Me.LblTelefoneFor = New Telerik.Reporting.TextBox()
        Me.TxtTelefoneFor = New Telerik.Reporting.TextBox()
        Me.LblTelemovelFor = New Telerik.Reporting.TextBox()
        Me.TxtTelemovelFor = New Telerik.Reporting.TextBox()
        Me.LblFaxFor = New Telerik.Reporting.TextBox()
        Me.TxtFaxFor = New Telerik.Reporting.TextBox()
        Me.LblEmailFor = New Telerik.Reporting.TextBox()
        Me.TxtEmailFor = New Telerik.Reporting.TextBox()
        Me.LblNIFfor = New Telerik.Reporting.TextBox()
        Me.TxtNIFfor = New Telerik.Reporting.TextBox()
        Me.LblNIBFor = New Telerik.Reporting.TextBox()
        Me.TxtNIBFor = New Telerik.Reporting.TextBox()
        Me.LblIBAN = New Telerik.Reporting.TextBox()
        Me.TxtIBAN = New Telerik.Reporting.TextBox()
        Me.LblSWIFT_BIC = New Telerik.Reporting.TextBox()
        Me.TxtSWIFT_BIC = New Telerik.Reporting.TextBox()
        Me.LblValidadeSS = New Telerik.Reporting.TextBox()
        Me.TxtValidadeSS = New Telerik.Reporting.TextBox()
        Me.LblValidadeF = New Telerik.Reporting.TextBox()
        Me.TxtValidadeF = New Telerik.Reporting.TextBox()
        Me.LblObservacoes = New Telerik.Reporting.TextBox()
        Me.TxtObservacoes = New Telerik.Reporting.TextBox()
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
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.LblNomeFor, Me.TxtNomeFor, Me.LblMoradaFor, Me.TxtMoradaFor, Me.LblTelefoneFor, Me.TxtTelefoneFor, Me.LblTelemovelFor, Me.TxtTelemovelFor, Me.LblFaxFor, Me.TxtFaxFor, Me.LblEmailFor, Me.TxtEmailFor, Me.LblNIFfor, Me.TxtNIFfor, Me.LblNIBFor, Me.TxtNIBFor, Me.LblIBAN, Me.TxtIBAN, Me.LblSWIFT_BIC, Me.TxtSWIFT_BIC, Me.LblValidadeSS, Me.TxtValidadeSS, Me.LblValidadeF, Me.TxtValidadeF, Me.LblObservacoes, Me.TxtObservacoes})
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
        'LblNomeFor
        '
        Me.LblNomeFor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.LblNomeFor.Name = "LblNomeFor"
        Me.LblNomeFor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblNomeFor.Style.Font.Bold = True
        Me.LblNomeFor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblNomeFor.Value = "Fornecedor :"
        '
        'TxtNomeFor
        '
        Me.TxtNomeFor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.TxtNomeFor.Name = "TxtNomeFor"
        Me.TxtNomeFor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtNomeFor.Value = "= Fields.NomeFor"
        '
        'LblMoradaFor
        '
        Me.LblMoradaFor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.LblMoradaFor.Name = "LblMoradaFor"
        Me.LblMoradaFor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblMoradaFor.Style.Font.Bold = True
        Me.LblMoradaFor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblMoradaFor.Value = "Morada :"
        '
        'TxtMoradaFor
        '
        Me.TxtMoradaFor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.TxtMoradaFor.Name = "TxtMoradaFor"
        Me.TxtMoradaFor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtMoradaFor.Value = "= Fields.MoradaFor"
        '
        'LblTelefoneFor
        '
        Me.LblTelefoneFor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.LblTelefoneFor.Name = "LblTelefoneFor"
        Me.LblTelefoneFor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblTelefoneFor.Style.Font.Bold = True
        Me.LblTelefoneFor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblTelefoneFor.Value = "Telefone :"
        '
        'TxtTelefoneFor
        '
        Me.TxtTelefoneFor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.TxtTelefoneFor.Name = "TxtTelefoneFor"
        Me.TxtTelefoneFor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtTelefoneFor.Value = "= Fields.TelefoneFor"
        '
        'LblTelemovelFor
        '
        Me.LblTelemovelFor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.LblTelemovelFor.Name = "LblTelemovelFor"
        Me.LblTelemovelFor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblTelemovelFor.Style.Font.Bold = True
        Me.LblTelemovelFor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblTelemovelFor.Value = "Telemóvel :"
        '
        'TxtTelemovelFor
        '
        Me.TxtTelemovelFor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.TxtTelemovelFor.Name = "TxtTelemovelFor"
        Me.TxtTelemovelFor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtTelemovelFor.Value = "= Fields.TelemovelFor"
        '
        'LblFaxFor
        '
        Me.LblFaxFor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.LblFaxFor.Name = "LblFaxFor"
        Me.LblFaxFor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblFaxFor.Style.Font.Bold = True
        Me.LblFaxFor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblFaxFor.Value = "Fax :"
        '
        'TxtFaxFor
        '
        Me.TxtFaxFor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.TxtFaxFor.Name = "TxtFaxFor"
        Me.TxtFaxFor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtFaxFor.Value = "= Fields.FaxFor"
        '
        'LblEmailFor
        '
        Me.LblEmailFor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.LblEmailFor.Name = "LblEmailFor"
        Me.LblEmailFor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblEmailFor.Style.Font.Bold = True
        Me.LblEmailFor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblEmailFor.Value = "E-mail :"
        '
        'TxtEmailFor
        '
        Me.TxtEmailFor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.TxtEmailFor.Name = "TxtEmailFor"
        Me.TxtEmailFor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtEmailFor.Value = "= Fields.EmailFor"
        '
        'LblNIFfor
        '
        Me.LblNIFfor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.LblNIFfor.Name = "LblNIFfor"
        Me.LblNIFfor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblNIFfor.Style.Font.Bold = True
        Me.LblNIFfor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblNIFfor.Value = "NIF :"
        '
        'TxtNIFfor
        '
        Me.TxtNIFfor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.TxtNIFfor.Name = "TxtNIFfor"
        Me.TxtNIFfor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtNIFfor.Value = "= Fields.NIFfor"
        '
        'LblNIBFor
        '
        Me.LblNIBFor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.LblNIBFor.Name = "LblNIBFor"
        Me.LblNIBFor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblNIBFor.Style.Font.Bold = True
        Me.LblNIBFor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblNIBFor.Value = "NIB :"
        '
        'TxtNIBFor
        '
        Me.TxtNIBFor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.TxtNIBFor.Name = "TxtNIBFor"
        Me.TxtNIBFor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtNIBFor.Value = "= Fields.NIBFor"
        '
        'LblIBAN
        '
        Me.LblIBAN.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3R))
        Me.LblIBAN.Name = "LblIBAN"
        Me.LblIBAN.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblIBAN.Style.Font.Bold = True
        Me.LblIBAN.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblIBAN.Value = "IBAN :"
        '
        'TxtIBAN
        '
        Me.TxtIBAN.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(3R))
        Me.TxtIBAN.Name = "TxtIBAN"
        Me.TxtIBAN.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtIBAN.Value = "= Fields.IBAN"
        '
        'LblSWIFT_BIC
        '
        Me.LblSWIFT_BIC.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(3R))
        Me.LblSWIFT_BIC.Name = "LblSWIFT_BIC"
        Me.LblSWIFT_BIC.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblSWIFT_BIC.Style.Font.Bold = True
        Me.LblSWIFT_BIC.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblSWIFT_BIC.Value = "SWIFT/BIC :"
        '
        'TxtSWIFT_BIC
        '
        Me.TxtSWIFT_BIC.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(3R))
        Me.TxtSWIFT_BIC.Name = "TxtSWIFT_BIC"
        Me.TxtSWIFT_BIC.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtSWIFT_BIC.Value = "= Fields.SWIFT_BIC"
        '
        'LblValidadeSS
        '
        Me.LblValidadeSS.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.7R))
        Me.LblValidadeSS.Name = "LblValidadeSS"
        Me.LblValidadeSS.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblValidadeSS.Style.Font.Bold = True
        Me.LblValidadeSS.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblValidadeSS.Value = "Validade Seg. Social :"
        '
        'TxtValidadeSS
        '
        Me.TxtValidadeSS.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(3.7R))
        Me.TxtValidadeSS.Name = "TxtValidadeSS"
        Me.TxtValidadeSS.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtValidadeSS.Value = "= Fields.ValidadeSS"
        '
        'LblValidadeF
        '
        Me.LblValidadeF.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(3.7R))
        Me.LblValidadeF.Name = "LblValidadeF"
        Me.LblValidadeF.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblValidadeF.Style.Font.Bold = True
        Me.LblValidadeF.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblValidadeF.Value = "Validade Finanças :"
        '
        'TxtValidadeF
        '
        Me.TxtValidadeF.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(3.7R))
        Me.TxtValidadeF.Name = "TxtValidadeF"
        Me.TxtValidadeF.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtValidadeF.Value = "= Fields.ValidadeF"
        '
        'LblObservacoes
        '
        Me.LblObservacoes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.4R))
        Me.LblObservacoes.Name = "LblObservacoes"
        Me.LblObservacoes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.LblObservacoes.Style.Font.Bold = True
        Me.LblObservacoes.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.LblObservacoes.Value = "Observações :"
        '
        'TxtObservacoes
        '
        Me.TxtObservacoes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(4.4R))
        Me.TxtObservacoes.Name = "TxtObservacoes"
        Me.TxtObservacoes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TxtObservacoes.Value = "= Fields.Observacoes"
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
        Me.ObjectDataSource1.DataSource = GetType(RelatoriosSASE.RelatorioT001.Ods)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'Relatorio_T001
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "Relatorio_T001"
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' PictureBox1, PictureBox2 and PictureBox3 are the left, right and centre logos; the centre
    ''' one is 1.2 cm tall, leaving room for the school name at 1.4 cm.
    ''' </summary>
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents PictureBox2 As Telerik.Reporting.PictureBox
    Friend WithEvents PictureBox3 As Telerik.Reporting.PictureBox
    Friend WithEvents TxtNomeEscola As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Each Lbl/Txt pair is one field: a bold 7 pt label 3.6 cm wide, then a 5.8 cm value. Pairs
    ''' sit in rows 0.7 cm apart, from 0.2 to 4.4 cm, inside the 5.3 cm detail height; the right
    ''' column's values end at 13.2 + 5.8 = 19 cm, the report width.
    ''' </summary>
    Friend WithEvents LblNomeFor As Telerik.Reporting.TextBox
    Friend WithEvents TxtNomeFor As Telerik.Reporting.TextBox
    Friend WithEvents LblMoradaFor As Telerik.Reporting.TextBox
    Friend WithEvents TxtMoradaFor As Telerik.Reporting.TextBox
    Friend WithEvents LblTelefoneFor As Telerik.Reporting.TextBox
    Friend WithEvents TxtTelefoneFor As Telerik.Reporting.TextBox
    Friend WithEvents LblTelemovelFor As Telerik.Reporting.TextBox
    Friend WithEvents TxtTelemovelFor As Telerik.Reporting.TextBox
    Friend WithEvents LblFaxFor As Telerik.Reporting.TextBox
    Friend WithEvents TxtFaxFor As Telerik.Reporting.TextBox
    Friend WithEvents LblEmailFor As Telerik.Reporting.TextBox
    Friend WithEvents TxtEmailFor As Telerik.Reporting.TextBox
    Friend WithEvents LblNIFfor As Telerik.Reporting.TextBox
    Friend WithEvents TxtNIFfor As Telerik.Reporting.TextBox
    Friend WithEvents LblNIBFor As Telerik.Reporting.TextBox
    Friend WithEvents TxtNIBFor As Telerik.Reporting.TextBox
    Friend WithEvents LblIBAN As Telerik.Reporting.TextBox
    Friend WithEvents TxtIBAN As Telerik.Reporting.TextBox
    Friend WithEvents LblSWIFT_BIC As Telerik.Reporting.TextBox
    Friend WithEvents TxtSWIFT_BIC As Telerik.Reporting.TextBox
    Friend WithEvents LblValidadeSS As Telerik.Reporting.TextBox
    Friend WithEvents TxtValidadeSS As Telerik.Reporting.TextBox
    Friend WithEvents LblValidadeF As Telerik.Reporting.TextBox
    Friend WithEvents TxtValidadeF As Telerik.Reporting.TextBox
    Friend WithEvents LblObservacoes As Telerik.Reporting.TextBox
    Friend WithEvents TxtObservacoes As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The footer fields sit in two rows, at 0.2 and 0.9 cm, inside the 1.7 cm footer.
    ''' </summary>
    Friend WithEvents TxtNomeRelatorio As Telerik.Reporting.TextBox
    Friend WithEvents TxtMorada As Telerik.Reporting.TextBox
    Friend WithEvents TxtTelefone As Telerik.Reporting.TextBox
    Friend WithEvents TxtDataImpresso As Telerik.Reporting.TextBox
    Friend WithEvents TxtEMail As Telerik.Reporting.TextBox
    Friend WithEvents TxtFax As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Only the record type is given here, so the report needs its data assigned before it renders.
    ''' </summary>
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
End Class
