Partial Class EstatisticaDeVendas
    Inherits Telerik.Reporting.Report

    'OBSERVAÇÃO: o procedimento a seguir é requerido pelo Designer 
    'Pode ser modificado usando o Designer de Relatórios.  
    'Não o modifique usando o editor de códigos.
    Private Sub InitializeComponent()
        Dim group3 As New Telerik.Reporting.Group()
        Dim group4 As New Telerik.Reporting.Group()
        Dim styleRule1 As New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txtVazio = New Telerik.Reporting.TextBox()
        Me.txtQt = New Telerik.Reporting.TextBox()
        Me.txtIva = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtPagina = New Telerik.Reporting.TextBox()
        Me.txtImpresso = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.txtTotalGeralIva = New Telerik.Reporting.TextBox()
        Me.txtTotalGeralDescontos = New Telerik.Reporting.TextBox()
        Me.txtTotalGeral = New Telerik.Reporting.TextBox()
        Me.txtTotalGeralQt = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.0987979173660278!)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25})
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.groupFooterSection.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        '
        'TextBox21
        '
        Me.TextBox21.Format = "{0:N2}"
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.799898147583008!), Telerik.Reporting.Drawing.Unit.Cm(0.19899867475032806!))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.TextBox21.Style.Font.Bold = true
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "=Sum(Fields.ValorTotal)"
        '
        'TextBox22
        '
        Me.TextBox22.Format = "{0:N2}"
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.599698066711426!), Telerik.Reporting.Drawing.Unit.Cm(0.19899867475032806!))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.TextBox22.Style.Font.Bold = true
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "=Sum(Fields.Descontos)"
        '
        'TextBox23
        '
        Me.TextBox23.Format = "{0:N2}"
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.399497985839844!), Telerik.Reporting.Drawing.Unit.Cm(0.19899867475032806!))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.TextBox23.Style.Font.Bold = true
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "=Sum(Fields.Impostos)"
        '
        'TextBox24
        '
        Me.TextBox24.Format = "{0:N2}"
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.199296951293945!), Telerik.Reporting.Drawing.Unit.Cm(0.19899867475032806!))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.TextBox24.Style.Font.Bold = true
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "=Sum(Fields.Quantidade)"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0!), Telerik.Reporting.Drawing.Unit.Cm(0.19899867475032806!))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.1990966796875!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.TextBox25.Style.Font.Bold = true
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "TOTAL {Fields.DescricaoGrupo}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2003004550933838!)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.txtVazio, Me.txtQt, Me.txtIva, Me.TextBox9, Me.TextBox10})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = true
        Me.groupHeaderSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.groupHeaderSection.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0!), Telerik.Reporting.Drawing.Unit.Cm(0.60030049085617065!))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.199398040771484!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.TextBox3.Style.Font.Bold = true
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "= Fields.DescricaoGrupo"
        '
        'txtVazio
        '
        Me.txtVazio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666!), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666!))
        Me.txtVazio.Name = "txtVazio"
        Me.txtVazio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.198996543884277!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.txtVazio.Style.Font.Bold = true
        Me.txtVazio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.txtVazio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtVazio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtVazio.Value = " "
        '
        'txtQt
        '
        Me.txtQt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.199296951293945!), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666!))
        Me.txtQt.Name = "txtQt"
        Me.txtQt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.txtQt.Style.Font.Bold = true
        Me.txtQt.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.txtQt.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtQt.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtQt.Value = "Quantidade"
        '
        'txtIva
        '
        Me.txtIva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.399497032165527!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.txtIva.Name = "txtIva"
        Me.txtIva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.txtIva.Style.Font.Bold = true
        Me.txtIva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.txtIva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtIva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIva.Value = "Valor IVA"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.599698066711426!), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666!))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.TextBox9.Style.Font.Bold = true
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "Descontos"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.799898147583008!), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666!))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.TextBox10.Style.Font.Bold = true
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "Valor Total"
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.60010027885437012!)
        Me.groupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox14, Me.TextBox13, Me.TextBox17, Me.TextBox16, Me.TextBox8})
        Me.groupFooterSection1.Name = "groupFooterSection1"
        Me.groupFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.groupFooterSection1.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666!), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666!))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.198996543884277!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.TextBox14.Style.Font.Bold = true
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "Total {Fields.NomeMes}"
        '
        'TextBox13
        '
        Me.TextBox13.Format = "{0:N2}"
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.19959831237793!), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666!))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.TextBox13.Style.Font.Bold = true
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "=Sum(Fields.Quantidade)"
        '
        'TextBox8
        '
        Me.TextBox8.Format = "{0:N2}"
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.399497985839844!), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666!))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.TextBox8.Style.Font.Bold = true
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "=Sum(Fields.Impostos)"
        '
        'TextBox16
        '
        Me.TextBox16.Format = "{0:N2}"
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.599698066711426!), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666!))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.TextBox16.Style.Font.Bold = true
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "=Sum(Fields.Descontos)"
        '
        'TextBox17
        '
        Me.TextBox17.Format = "{0:N2}"
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.799898147583008!), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666!))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.TextBox17.Style.Font.Bold = true
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "=Sum(Fields.ValorTotal)"
        '
        'groupHeaderSection1
        '
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.40000024437904358!)
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        Me.groupHeaderSection1.Style.Visible = false
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.2999999523162842!)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel4})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.pageHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pageHeaderSection1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.pageHeaderSection1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0!)
        Me.pageHeaderSection1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.0!)
        '
        'Panel4
        '
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.TextBox18})
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05!))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.000198364257812!), Telerik.Reporting.Drawing.Unit.Cm(1.999899983406067!))
        Me.Panel4.Style.BorderColor.Bottom = System.Drawing.Color.CornflowerBlue
        Me.Panel4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012268467107788!), Telerik.Reporting.Drawing.Unit.Cm(0.2999001145362854!))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999797821044922!), Telerik.Reporting.Drawing.Unit.Cm(0.40000060200691223!))
        Me.TextBox5.Style.Color = System.Drawing.Color.CornflowerBlue
        Me.TextBox5.Style.Font.Bold = true
        Me.TextBox5.Style.Font.Name = "Tahoma"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10!)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.NomeEscola"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012268467107788!), Telerik.Reporting.Drawing.Unit.Cm(1.1999000310897827!))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999797821044922!), Telerik.Reporting.Drawing.Unit.Cm(0.60000050067901611!))
        Me.TextBox18.Style.Color = System.Drawing.Color.CornflowerBlue
        Me.TextBox18.Style.Font.Bold = true
        Me.TextBox18.Style.Font.Name = "Tahoma"
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "= Fields.Titulo"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.60080099105834961!)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox11, Me.TextBox4, Me.TextBox6, Me.TextBox2})
        Me.detail.KeepTogether = true
        Me.detail.Name = "detail"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.198997497558594!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.TextBox1.Style.Font.Bold = false
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "= Fields.DescricaoLinha"
        '
        'TextBox2
        '
        Me.TextBox2.Format = "{0:N2}"
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.199296951293945!), Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997!))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.TextBox2.Style.Font.Bold = false
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "= Fields.Quantidade"
        '
        'TextBox4
        '
        Me.TextBox4.Format = "{0:N2}"
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.399497985839844!), Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997!))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.TextBox4.Style.Font.Bold = false
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "= Fields.Impostos"
        '
        'TextBox6
        '
        Me.TextBox6.Format = "{0:N2}"
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.599698066711426!), Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997!))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.TextBox6.Style.Font.Bold = false
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "= Fields.Descontos"
        '
        'TextBox11
        '
        Me.TextBox11.Format = "{0:N2}"
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.799898147583008!), Telerik.Reporting.Drawing.Unit.Cm(0.0007008615648373961!))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.TextBox11.Style.Font.Bold = false
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "= Fields.ValorTotal"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.4999998807907104!)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtPagina, Me.txtImpresso})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pageFooterSection1.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0!)
        Me.pageFooterSection1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Pixel(1.0!)
        '
        'txtPagina
        '
        Me.txtPagina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.200001716613770!), Telerik.Reporting.Drawing.Unit.Cm(0.60000032186508179!))
        Me.txtPagina.Name = "txtPagina"
        Me.txtPagina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.799898147583008!), Telerik.Reporting.Drawing.Unit.Cm(0.60000050067901611!))
        Me.txtPagina.Style.Color = System.Drawing.Color.CornflowerBlue
        Me.txtPagina.Style.Font.Name = "Tahoma"
        Me.txtPagina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.txtPagina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtPagina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPagina.Value = "= 'Pág.' + PageNumber + ' De ' + PageCount"
        '
        'txtImpresso
        '
        Me.txtImpresso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666!), Telerik.Reporting.Drawing.Unit.Cm(0.60000032186508179!))
        Me.txtImpresso.Name = "txtImpresso"
        Me.txtImpresso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3998999595642090!), Telerik.Reporting.Drawing.Unit.Cm(0.60000050067901611!))
        Me.txtImpresso.Style.Color = System.Drawing.Color.CornflowerBlue
        Me.txtImpresso.Style.Font.Name = "Tahoma"
        Me.txtImpresso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.txtImpresso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImpresso.Value = "= Fields.DataImpresso"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5!)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox12, Me.txtTotalGeralQt, Me.txtTotalGeralIva, Me.txtTotalGeralDescontos, Me.txtTotalGeral})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666!))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.1990966796875!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.TextBox12.Style.Font.Bold = true
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "TOTAL GERAL"
        '
        'txtTotalGeralIva
        '
        Me.txtTotalGeralIva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.399797439575195!), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666!))
        Me.txtTotalGeralIva.Name = "txtTotalGeralIva"
        Me.txtTotalGeralIva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.txtTotalGeralIva.Style.Font.Bold = true
        Me.txtTotalGeralIva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.txtTotalGeralIva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalGeralIva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalGeralIva.Value = " "
        '
        'txtTotalGeralDescontos
        '
        Me.txtTotalGeralDescontos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.599998474121094!), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666!))
        Me.txtTotalGeralDescontos.Name = "txtTotalGeralDescontos"
        Me.txtTotalGeralDescontos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.txtTotalGeralDescontos.Style.Font.Bold = true
        Me.txtTotalGeralDescontos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.txtTotalGeralDescontos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalGeralDescontos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalGeralDescontos.Value = " "
        '
        'txtTotalGeral
        '
        Me.txtTotalGeral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.799898147583008!), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666!))
        Me.txtTotalGeral.Name = "txtTotalGeral"
        Me.txtTotalGeral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.txtTotalGeral.Style.Font.Bold = true
        Me.txtTotalGeral.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.txtTotalGeral.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalGeral.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalGeral.Value = " "
        '
        'txtTotalGeralQt
        '
        Me.txtTotalGeralQt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.199296951293945!), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666!))
        Me.txtTotalGeralQt.Name = "txtTotalGeralQt"
        Me.txtTotalGeralQt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158!), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791!))
        Me.txtTotalGeralQt.Style.Font.Bold = true
        Me.txtTotalGeralQt.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.txtTotalGeralQt.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalGeralQt.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalGeralQt.Value = " "
        '
        'EstatisticaDeVendas
        '
        Me.DataSource = Me.ObjectDataSource1
        group3.GroupFooter = Me.groupFooterSection
        group3.GroupHeader = Me.groupHeaderSection
        group3.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.DescricaoGrupo"))
        group3.Name = "group"
        group4.GroupFooter = Me.groupFooterSection1
        group4.GroupHeader = Me.groupHeaderSection1
        group4.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.CodAgrupar"))
        group4.Name = "group1"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group3, group4})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderSection1, Me.groupFooterSection1, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportFooterSection1})
        Me.Name = "Relatorio"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10!), Telerik.Reporting.Drawing.Unit.Mm(10!), Telerik.Reporting.Drawing.Unit.Mm(15!), Telerik.Reporting.Drawing.Unit.Mm(0!))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2!)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2!)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.000200271606445!)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit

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
    Friend WithEvents txtVazio As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents txtIva As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents txtQt As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalGeralIva As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalGeralDescontos As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalGeral As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalGeralQt As Telerik.Reporting.TextBox
End Class
