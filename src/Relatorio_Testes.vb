''' <summary>
''' The width is 19 cm: the 21 cm of A4 minus the 1 cm left and right margins. Every panel is laid
''' out within that width.
''' </summary>
Public Class Relatorio_Testes
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' All layout and data binding is set up in InitializeComponent; the class holds no other
    ''' logic.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.PictureBox2 = New Telerik.Reporting.PictureBox()
        Me.PictureBox3 = New Telerik.Reporting.PictureBox()
        Me.PictureBox4 = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.TxtMorada = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.txtImpresso = New Telerik.Reporting.TextBox()
        Me.txtTel = New Telerik.Reporting.TextBox()
        Me.txtFax = New Telerik.Reporting.TextBox()
        Me.txtMail = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.Group1 = New Telerik.Reporting.Group()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.2999999523162842R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox52, Me.PictureBox2, Me.PictureBox3, Me.PictureBox4})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.Panel2.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.Panel2.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox52
        '
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2002003192901611R), Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.599598884582521R), Telerik.Reporting.Drawing.Unit.Cm(0.40000060200691223R))
        Me.TextBox52.Style.Color = System.Drawing.Color.DimGray
        Me.TextBox52.Style.Font.Bold = True
        Me.TextBox52.Style.Font.Name = "Tahoma"
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = "= Fields.NomeEscola"
        '
        'PictureBox2
        '
        Me.PictureBox2.Bindings.Add(New Telerik.Reporting.Binding("Value", "=Fields.LogotipoEsq"))
        Me.PictureBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R), Telerik.Reporting.Drawing.Unit.Cm(0.099999949336051941R))
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R))
        Me.PictureBox2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'PictureBox3
        '
        Me.PictureBox3.Bindings.Add(New Telerik.Reporting.Binding("Value", "=Fields.LogotipoDir"))
        Me.PictureBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.099999949336051941R))
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R))
        Me.PictureBox3.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'PictureBox4
        '
        Me.PictureBox4.Bindings.Add(New Telerik.Reporting.Binding("Value", "=Fields.LogotipoCentro"))
        Me.PictureBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8R), Telerik.Reporting.Drawing.Unit.Cm(0.079374998807907104R))
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(1.2999999523162842R))
        Me.PictureBox4.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.60070216655731201R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox2, Me.TextBox1, Me.TextBox6})
        Me.detail.Name = "detail"
        Me.detail.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.detail.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.detail.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        FormattingRule1.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("= Fields.Disciplina", Telerik.Reporting.FilterOperator.Equal, "= PageExec(""TextBox1"", Last(Fields.Disciplina))")})
        FormattingRule1.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        FormattingRule1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.9995999336242676R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.TextBox3.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox3.Style.BorderWidth.[Default] = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.TextWrap = False
        Me.TextBox3.Value = "= Fields.Disciplina"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = True
        Me.TextBox2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.699899911880493R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0998997688293457R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.TextBox2.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.BorderWidth.[Default] = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.TextWrap = False
        Me.TextBox2.Value = "= Fields.Titulo"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6995997428894043R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.TextBox1.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox1.Style.BorderWidth.[Default] = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.TextWrap = False
        Me.TextBox1.Value = "= Fields.ISBN"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.799798965454102R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.TextBox6.Style.BorderColor.[Default] = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.BorderWidth.[Default] = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.TextWrap = False
        Me.TextBox6.Value = "= Fields.Ativo"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.3499999046325684R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel4, Me.TextBox11})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'Panel4
        '
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TxtMorada, Me.TextBox4, Me.txtImpresso, Me.txtTel, Me.txtFax, Me.txtMail})
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.50020045042037964R))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(1.9004019498825073R))
        Me.Panel4.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.Panel4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TxtMorada
        '
        Me.TxtMorada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.099999926984310147R))
        Me.TxtMorada.Name = "TxtMorada"
        Me.TxtMorada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.60000050067901611R))
        Me.TxtMorada.Style.Color = System.Drawing.Color.Gray
        Me.TxtMorada.Style.Font.Name = "Tahoma"
        Me.TxtMorada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TxtMorada.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TxtMorada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TxtMorada.Value = "= Fields.Morada"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.9921220680698752E-05R), Telerik.Reporting.Drawing.Unit.Cm(0.099999926984310147R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0.60000050067901611R))
        Me.TextBox4.Style.Color = System.Drawing.Color.Gray
        Me.TextBox4.Style.Font.Name = "Tahoma"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "= Fields.NomeRelatorio"
        '
        'txtImpresso
        '
        Me.txtImpresso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(1.3004015684127808R))
        Me.txtImpresso.Name = "txtImpresso"
        Me.txtImpresso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.8997998237609863R), Telerik.Reporting.Drawing.Unit.Cm(0.60000050067901611R))
        Me.txtImpresso.Style.Color = System.Drawing.Color.Gray
        Me.txtImpresso.Style.Font.Name = "Tahoma"
        Me.txtImpresso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImpresso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImpresso.Value = "= Fields.DataImpresso"
        '
        'txtTel
        '
        Me.txtTel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.747281074523926R), Telerik.Reporting.Drawing.Unit.Cm(0.099999926984310147R))
        Me.txtTel.Name = "txtTel"
        Me.txtTel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1999993324279785R), Telerik.Reporting.Drawing.Unit.Cm(0.60000050067901611R))
        Me.txtTel.Style.Color = System.Drawing.Color.Gray
        Me.txtTel.Style.Font.Name = "Tahoma"
        Me.txtTel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTel.Value = "= Fields.Telefone"
        '
        'txtFax
        '
        Me.txtFax.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.747281074523926R), Telerik.Reporting.Drawing.Unit.Cm(0.70019906759262085R))
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1999993324279785R), Telerik.Reporting.Drawing.Unit.Cm(0.60000050067901611R))
        Me.txtFax.Style.Color = System.Drawing.Color.Gray
        Me.txtFax.Style.Font.Name = "Tahoma"
        Me.txtFax.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFax.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFax.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFax.Value = "= Fields.Fax"
        '
        'txtMail
        '
        Me.txtMail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.399900436401367R), Telerik.Reporting.Drawing.Unit.Cm(1.3004015684127808R))
        Me.txtMail.Name = "txtMail"
        Me.txtMail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5473809242248535R), Telerik.Reporting.Drawing.Unit.Cm(0.60000050067901611R))
        Me.txtMail.Style.Color = System.Drawing.Color.Gray
        Me.txtMail.Style.Font.Name = "Tahoma"
        Me.txtMail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtMail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMail.Value = "= Fields.EMail"
        '
        'TextBox11
        '
        FormattingRule2.Filters.AddRange(New Telerik.Reporting.Filter() {New Telerik.Reporting.Filter("= PageCount", Telerik.Reporting.FilterOperator.Equal, "= PageNumber")})
        FormattingRule2.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        FormattingRule2.Style.BorderColor.[Default] = System.Drawing.Color.Empty
        FormattingRule2.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.None
        FormattingRule2.Style.Color = System.Drawing.Color.Blue
        Me.TextBox11.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999795913696289R), Telerik.Reporting.Drawing.Unit.Cm(0.23289355635643005R))
        Me.TextBox11.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox11.Value = ""
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(RelatoriosSASE.RelatorioTestes.Testes)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'Group1
        '
        Me.Group1.GroupFooter = Me.GroupFooterSection1
        Me.Group1.GroupHeader = Me.GroupHeaderSection1
        Me.Group1.Name = "Group1"
        '
        'GroupFooterSection1
        '
        Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Mm(2.9929778575897217R)
        Me.GroupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7})
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99969482421875R), Telerik.Reporting.Drawing.Unit.Cm(0.29929777979850769R))
        Me.TextBox7.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox7.Style.Visible = True
        Me.TextBox7.Value = ""
        '
        'GroupHeaderSection1
        '
        Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.99959939718246460R)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.TextBox8})
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        Me.GroupHeaderSection1.PrintOnEveryPage = True
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999694824218750R), Telerik.Reporting.Drawing.Unit.Cm(0.19959940016269684R))
        Me.TextBox5.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox5.Value = ""
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.79969960451126099R))
        Me.TextBox8.Value = "ISBN"
        '
        'Relatorio_Testes
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Me.Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "Relatorio_Testes"
        Me.PageSettings.Margins.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.PageSettings.Margins.Left = Telerik.Reporting.Drawing.Unit.Cm(1R)
        Me.PageSettings.Margins.Right = Telerik.Reporting.Drawing.Unit.Cm(1R)
        Me.PageSettings.Margins.Top = Telerik.Reporting.Drawing.Unit.Cm(1R)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' Each record gives one 0.6 cm row of four cells, ISBN, Titulo, Disciplina and Ativo, at x =
    ''' 0, 3.7, 9.8 and 16.8 cm; their widths 3.7 + 6.1 + 7.0 + 2.2 add up to the 19 cm report
    ''' width.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' Every Fields expression in this report resolves against members of the
    ''' RelatoriosSASE.RelatorioTestes.Testes type.
    ''' </summary>
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox2 As Telerik.Reporting.PictureBox
    Friend WithEvents PictureBox3 As Telerik.Reporting.PictureBox
    Friend WithEvents PictureBox4 As Telerik.Reporting.PictureBox
    Friend WithEvents Panel4 As Telerik.Reporting.Panel
    Friend WithEvents TxtMorada As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresso As Telerik.Reporting.TextBox
    Friend WithEvents txtTel As Telerik.Reporting.TextBox
    Friend WithEvents txtFax As Telerik.Reporting.TextBox
    Friend WithEvents txtMail As Telerik.Reporting.TextBox
    Friend WithEvents Group1 As Telerik.Reporting.Group
    Friend WithEvents GroupFooterSection1 As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' PrintOnEveryPage repeats the ISBN column caption at the top of each page.
    ''' </summary>
    Friend WithEvents GroupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Shares FormattingRule1 with the other detail cells: on rows whose Disciplina equals the last
    ''' Disciplina of TextBox1 on the page, the bottom border is removed.
    ''' </summary>
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Its name is quoted as a string in the PageExec expression of the detail rows' formatting
    ''' rule, so renaming this control breaks that rule.
    ''' </summary>
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' FormattingRule2 matches only when PageNumber equals PageCount, that is on the final page,
    ''' and then drops its borders and colors it blue.
    ''' </summary>
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Its solid bottom border closes the list after the last detail row of the group.
    ''' </summary>
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
End Class
