Partial Class RecebimentosPorModoPagProcesso
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim ReportGroup1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txtNIFEnt = New Telerik.Reporting.TextBox()
        Me.txtNome = New Telerik.Reporting.TextBox()
        Me.txtData = New Telerik.Reporting.TextBox()
        Me.txtValor = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.txtProcesso = New Telerik.Reporting.TextBox()
        Me.txtDocumento = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtFieldNome = New Telerik.Reporting.TextBox()
        Me.txtFieldData = New Telerik.Reporting.TextBox()
        Me.txtFieldValor = New Telerik.Reporting.TextBox()
        Me.txtFieldProcesso = New Telerik.Reporting.TextBox()
        Me.txtFieldDocumento = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtPagina = New Telerik.Reporting.TextBox()
        Me.txtImpresso = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.txtTotalGeral = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.9996994733810425R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox13, Me.TextBox14})
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.groupFooterSection.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox13
        '
        Me.TextBox13.Format = "{0:N2}"
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7998994588851929R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "=Sum(Fields.Total)"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010020058107329533R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.19969940185547R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "Total em {Fields.ModoPag}"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.9000002145767212R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.txtNIFEnt, Me.txtNome, Me.txtData, Me.txtValor, Me.TextBox11, Me.txtProcesso, Me.txtDocumento})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        Me.groupHeaderSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.groupHeaderSection.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999897003173828R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "= Fields.ModoPag"
        '
        'txtNIFEnt
        '
        Me.txtNIFEnt.Anchoring = Telerik.Reporting.AnchoringStyles.Left
        Me.txtNIFEnt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(1.3000001907348633R))
        Me.txtNIFEnt.Name = "txtNIFEnt"
        Me.txtNIFEnt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3996996879577637R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtNIFEnt.Style.Font.Bold = True
        Me.txtNIFEnt.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNIFEnt.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNIFEnt.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNIFEnt.Value = "NIF"
        '
        'txtNome
        '
        Me.txtNome.Anchoring = Telerik.Reporting.AnchoringStyles.Left
        Me.txtNome.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.199799537658691R), Telerik.Reporting.Drawing.Unit.Cm(1.3000001907348633R))
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.69999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtNome.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNome.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNome.Style.Font.Bold = True
        Me.txtNome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNome.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNome.Value = "Nome"
        '
        'txtData
        '
        Me.txtData.Anchoring = Telerik.Reporting.AnchoringStyles.Right
        Me.txtData.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(1.3000001907348633R))
        Me.txtData.Name = "txtData"
        Me.txtData.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2997994422912598R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtData.Style.Font.Bold = True
        Me.txtData.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtData.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtData.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtData.Value = "Data"
        '
        'txtValor
        '
        Me.txtValor.Anchoring = Telerik.Reporting.AnchoringStyles.Right
        Me.txtValor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.19999885559082R), Telerik.Reporting.Drawing.Unit.Cm(1.3000001907348633R))
        Me.txtValor.Name = "txtValor"
        Me.txtValor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7998977899551392R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtValor.Style.Font.Bold = True
        Me.txtValor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtValor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtValor.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtValor.Value = "Valor"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999897003173828R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "= Fields.NomeUtilizador"
        '
        'txtProcesso
        '
        Me.txtProcesso.Anchoring = Telerik.Reporting.AnchoringStyles.Left
        Me.txtProcesso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.799900054931641R), Telerik.Reporting.Drawing.Unit.Cm(1.300200343132019R))
        Me.txtProcesso.Name = "txtProcesso"
        Me.txtProcesso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3996996879577637R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtProcesso.Style.Font.Bold = True
        Me.txtProcesso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtProcesso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtProcesso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtProcesso.Value = "Nº Processo"
        '
        'txtDocumento
        '
        Me.txtDocumento.Anchoring = Telerik.Reporting.AnchoringStyles.Left
        Me.txtDocumento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(1.299799919128418R))
        Me.txtDocumento.Name = "txtDocumento"
        Me.txtDocumento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3996996879577637R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtDocumento.Style.Font.Bold = True
        Me.txtDocumento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDocumento.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDocumento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDocumento.Value = ""
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.4000000953674316R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel4})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.pageHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pageHeaderSection1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.pageHeaderSection1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.pageHeaderSection1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        '
        'Panel4
        '
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.TextBox18})
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.000198364257812R), Telerik.Reporting.Drawing.Unit.Cm(1.999899983406067R))
        Me.Panel4.Style.BorderColor.Bottom = System.Drawing.Color.CornflowerBlue
        Me.Panel4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012268467107788R), Telerik.Reporting.Drawing.Unit.Cm(0.2999001145362854R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999797821044922R), Telerik.Reporting.Drawing.Unit.Cm(0.40000060200691223R))
        Me.TextBox5.Style.Color = System.Drawing.Color.CornflowerBlue
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Name = "Tahoma"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.NomeEscola"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012268467107788R), Telerik.Reporting.Drawing.Unit.Cm(1.1999000310897827R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999797821044922R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TextBox18.Style.Color = System.Drawing.Color.CornflowerBlue
        Me.TextBox18.Style.Font.Bold = True
        Me.TextBox18.Style.Font.Name = "Tahoma"
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "= Fields.Titulo"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.600200355052948R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.txtFieldNome, Me.txtFieldData, Me.txtFieldValor, Me.txtFieldProcesso, Me.txtFieldDocumento})
        Me.detail.KeepTogether = True
        Me.detail.Name = "detail"
        '
        'TextBox1
        '
        Me.TextBox1.Anchoring = Telerik.Reporting.AnchoringStyles.Left
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3996996879577637R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox1.Style.Font.Bold = False
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "= Fields.Nif"
        '
        'txtFieldNome
        '
        Me.txtFieldNome.Anchoring = Telerik.Reporting.AnchoringStyles.Left
        Me.txtFieldNome.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.199799537658691R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFieldNome.Name = "txtFieldNome"
        Me.txtFieldNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtFieldNome.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFieldNome.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFieldNome.Style.Font.Bold = False
        Me.txtFieldNome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFieldNome.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFieldNome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFieldNome.Value = "= Fields.NomeCliente"
        '
        'txtFieldData
        '
        Me.txtFieldData.Anchoring = Telerik.Reporting.AnchoringStyles.Right
        Me.txtFieldData.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFieldData.Name = "txtFieldData"
        Me.txtFieldData.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2997994422912598R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtFieldData.Style.Font.Bold = False
        Me.txtFieldData.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFieldData.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFieldData.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFieldData.Value = "= Fields.DataDoc"
        '
        'txtFieldValor
        '
        Me.txtFieldValor.Anchoring = Telerik.Reporting.AnchoringStyles.Right
        Me.txtFieldValor.Format = "{0:N2}"
        Me.txtFieldValor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFieldValor.Name = "txtFieldValor"
        Me.txtFieldValor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.799896240234375R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtFieldValor.Style.Font.Bold = False
        Me.txtFieldValor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFieldValor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFieldValor.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFieldValor.Value = "= Fields.Total"
        '
        'txtFieldProcesso
        '
        Me.txtFieldProcesso.Anchoring = Telerik.Reporting.AnchoringStyles.Left
        Me.txtFieldProcesso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.799900054931641R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFieldProcesso.Name = "txtFieldProcesso"
        Me.txtFieldProcesso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3996996879577637R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtFieldProcesso.Style.Font.Bold = False
        Me.txtFieldProcesso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFieldProcesso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFieldProcesso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFieldProcesso.Value = "= Fields.Processo"
        '
        'txtFieldDocumento
        '
        Me.txtFieldDocumento.Anchoring = Telerik.Reporting.AnchoringStyles.Left
        Me.txtFieldDocumento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFieldDocumento.Name = "txtFieldDocumento"
        Me.txtFieldDocumento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3996996879577637R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtFieldDocumento.Style.Font.Bold = False
        Me.txtFieldDocumento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFieldDocumento.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFieldDocumento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFieldDocumento.Value = "= Fields.Documento"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.4999998807907104R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtPagina, Me.txtImpresso})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pageFooterSection1.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.pageFooterSection1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'txtPagina
        '
        Me.txtPagina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.20000171661377R), Telerik.Reporting.Drawing.Unit.Cm(0.6000003218650818R))
        Me.txtPagina.Name = "txtPagina"
        Me.txtPagina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.799898147583008R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.txtPagina.Style.Color = System.Drawing.Color.CornflowerBlue
        Me.txtPagina.Style.Font.Name = "Tahoma"
        Me.txtPagina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPagina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtPagina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPagina.Value = "= 'Pág.' + PageNumber + ' De ' + PageCount"
        '
        'txtImpresso
        '
        Me.txtImpresso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.6000003218650818R))
        Me.txtImpresso.Name = "txtImpresso"
        Me.txtImpresso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.399899959564209R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.txtImpresso.Style.Color = System.Drawing.Color.CornflowerBlue
        Me.txtImpresso.Style.Font.Name = "Tahoma"
        Me.txtImpresso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImpresso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImpresso.Value = "= Fields.DataImpresso"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox12, Me.txtTotalGeral})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.19969940185547R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "Total geral"
        '
        'txtTotalGeral
        '
        Me.txtTotalGeral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.200298309326172R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtTotalGeral.Name = "txtTotalGeral"
        Me.txtTotalGeral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7998994588851929R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtTotalGeral.Style.Font.Bold = True
        Me.txtTotalGeral.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTotalGeral.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalGeral.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalGeral.Value = " "
        '
        'RecebimentosPorModoPagProcesso
        '
        Me.DataSource = Me.ObjectDataSource1
        ReportGroup1.GroupFooter = Me.groupFooterSection
        ReportGroup1.GroupHeader = Me.groupHeaderSection
        ReportGroup1.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.CodAgrupar"))
        ReportGroup1.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {ReportGroup1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportFooterSection1})
        Me.Name = "Relatorio"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.000200271606445R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents txtImpresso As Telerik.Reporting.TextBox
    Friend WithEvents txtPagina As Telerik.Reporting.TextBox
    Friend WithEvents Group1 As Telerik.Reporting.Group
    Friend WithEvents Panel4 As Telerik.Reporting.Panel
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents txtNIFEnt As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtFieldNome As Telerik.Reporting.TextBox
    Friend WithEvents txtFieldData As Telerik.Reporting.TextBox
    Friend WithEvents txtFieldValor As Telerik.Reporting.TextBox
    Friend WithEvents txtNome As Telerik.Reporting.TextBox
    Friend WithEvents txtData As Telerik.Reporting.TextBox
    Friend WithEvents txtValor As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalGeral As Telerik.Reporting.TextBox
    Friend WithEvents txtProcesso As Telerik.Reporting.TextBox
    Friend WithEvents txtFieldProcesso As Telerik.Reporting.TextBox
    Friend WithEvents txtDocumento As Telerik.Reporting.TextBox
    Friend WithEvents txtFieldDocumento As Telerik.Reporting.TextBox
End Class
