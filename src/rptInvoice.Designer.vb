Partial Class rptInvoice
    Inherits Telerik.Reporting.Report

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitializeComponent()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtCompanyName = New Telerik.Reporting.TextBox()
        Me.txtCoInfo1 = New Telerik.Reporting.TextBox()
        Me.txtCoInfo2 = New Telerik.Reporting.TextBox()
        Me.txtCoInfo3 = New Telerik.Reporting.TextBox()
        Me.txtCoInfo4 = New Telerik.Reporting.TextBox()
        Me.txtCoInfo5 = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.txtInvoiceDate = New Telerik.Reporting.TextBox()
        Me.txtInvoiceNbr = New Telerik.Reporting.TextBox()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.Shape4 = New Telerik.Reporting.Shape()
        Me.Shape5 = New Telerik.Reporting.Shape()
        Me.Shape6 = New Telerik.Reporting.Shape()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.txtPO = New Telerik.Reporting.TextBox()
        Me.Shape10 = New Telerik.Reporting.Shape()
        Me.Shape11 = New Telerik.Reporting.Shape()
        Me.Shape12 = New Telerik.Reporting.Shape()
        Me.Shape13 = New Telerik.Reporting.Shape()
        Me.txtTerms = New Telerik.Reporting.TextBox()
        Me.txtDueDate = New Telerik.Reporting.TextBox()
        Me.txtAcctNbr = New Telerik.Reporting.TextBox()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.Shape8 = New Telerik.Reporting.Shape()
        Me.Shape9 = New Telerik.Reporting.Shape()
        Me.Shape7 = New Telerik.Reporting.Shape()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.txtBill1 = New Telerik.Reporting.TextBox()
        Me.txtBill2 = New Telerik.Reporting.TextBox()
        Me.txtBill3 = New Telerik.Reporting.TextBox()
        Me.txtBill4 = New Telerik.Reporting.TextBox()
        Me.txtShip4 = New Telerik.Reporting.TextBox()
        Me.txtShip3 = New Telerik.Reporting.TextBox()
        Me.txtShip2 = New Telerik.Reporting.TextBox()
        Me.txtShip1 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Panel6 = New Telerik.Reporting.Panel()
        Me.Shape14 = New Telerik.Reporting.Shape()
        Me.Shape15 = New Telerik.Reporting.Shape()
        Me.Shape16 = New Telerik.Reporting.Shape()
        Me.txtDesc = New Telerik.Reporting.TextBox()
        Me.txtQuan = New Telerik.Reporting.TextBox()
        Me.txtUnitPrice = New Telerik.Reporting.TextBox()
        Me.txtAmount = New Telerik.Reporting.TextBox()
        Me.txtTaxable = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.Panel7 = New Telerik.Reporting.Panel()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.txtTaxDesc = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.txtSubTotal = New Telerik.Reporting.TextBox()
        Me.txtTaxAmt = New Telerik.Reporting.TextBox()
        Me.txtBalanceDue = New Telerik.Reporting.TextBox()
        Me.txtTaxRate = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.Panel8 = New Telerik.Reporting.Panel()
        Me.txtMessage = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(4.500000476837158R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCompanyName, Me.txtCoInfo1, Me.txtCoInfo2, Me.txtCoInfo3, Me.txtCoInfo4, Me.txtCoInfo5, Me.Panel1, Me.Panel2, Me.Panel3, Me.Panel4, Me.Panel5, Me.TextBox22, Me.TextBox23, Me.txtBill1, Me.txtBill2, Me.txtBill3, Me.txtBill4, Me.txtShip4, Me.txtShip3, Me.txtShip2, Me.txtShip1, Me.TextBox32})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.CanShrink = True
        Me.txtCompanyName.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.09999998658895493R), Telerik.Reporting.Drawing.Unit.Inch(0.19999997317790985R))
        Me.txtCompanyName.Multiline = False
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Inch(0.30000004172325134R))
        Me.txtCompanyName.Style.Font.Bold = True
        Me.txtCompanyName.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        Me.txtCompanyName.Value = "Sample Stitch Works, LLC"
        '
        'txtCoInfo1
        '
        Me.txtCoInfo1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.09999998658895493R), Telerik.Reporting.Drawing.Unit.Inch(0.5000787377357483R))
        Me.txtCoInfo1.Name = "txtCoInfo1"
        Me.txtCoInfo1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Inch(0.19999997317790985R))
        Me.txtCoInfo1.Style.Font.Bold = True
        Me.txtCoInfo1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtCoInfo1.Value = "100 Main St"
        '
        'txtCoInfo2
        '
        Me.txtCoInfo2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.1000000610947609R), Telerik.Reporting.Drawing.Unit.Inch(0.7001574039459229R))
        Me.txtCoInfo2.Name = "txtCoInfo2"
        Me.txtCoInfo2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Inch(0.19999997317790985R))
        Me.txtCoInfo2.Style.Font.Bold = True
        Me.txtCoInfo2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtCoInfo2.Value = "#100"
        '
        'txtCoInfo3
        '
        Me.txtCoInfo3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.1000000610947609R), Telerik.Reporting.Drawing.Unit.Inch(0.9002361297607422R))
        Me.txtCoInfo3.Name = "txtCoInfo3"
        Me.txtCoInfo3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Inch(0.19999997317790985R))
        Me.txtCoInfo3.Style.Font.Bold = True
        Me.txtCoInfo3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtCoInfo3.Value = "Springfield, ST 00000"
        '
        'txtCoInfo4
        '
        Me.txtCoInfo4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.1000000610947609R), Telerik.Reporting.Drawing.Unit.Inch(1.100314974784851R))
        Me.txtCoInfo4.Name = "txtCoInfo4"
        Me.txtCoInfo4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Inch(0.19999997317790985R))
        Me.txtCoInfo4.Style.Font.Bold = True
        Me.txtCoInfo4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtCoInfo4.Value = "555-010-0100  Office"
        '
        'txtCoInfo5
        '
        Me.txtCoInfo5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.09999998658895493R), Telerik.Reporting.Drawing.Unit.Inch(1.3003937005996704R))
        Me.txtCoInfo5.Name = "txtCoInfo5"
        Me.txtCoInfo5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Inch(0.19999997317790985R))
        Me.txtCoInfo5.Style.Font.Bold = True
        Me.txtCoInfo5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtCoInfo5.Value = "555-010-0199  Fax"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape1, Me.TextBox6, Me.TextBox7})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.100000381469727R), Telerik.Reporting.Drawing.Unit.Inch(0.5000788569450378R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.700000047683716R), Telerik.Reporting.Drawing.Unit.Inch(0.30000004172325134R))
        Me.Panel1.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.8000004887580872R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.0R), Telerik.Reporting.Drawing.Unit.Inch(0.30000004172325134R))
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.10000038146972656R), Telerik.Reporting.Drawing.Unit.Inch(0.1000000610947609R))
        Me.TextBox6.Multiline = False
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.0R), Telerik.Reporting.Drawing.Unit.Inch(0.19999997317790985R))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Value = "Date"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.5R), Telerik.Reporting.Drawing.Unit.Inch(0.1000000610947609R))
        Me.TextBox7.Multiline = False
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.0R), Telerik.Reporting.Drawing.Unit.Inch(0.19999997317790985R))
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Value = "Invoice #"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape2, Me.txtInvoiceDate, Me.txtInvoiceNbr})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.100000381469727R), Telerik.Reporting.Drawing.Unit.Inch(0.8001575469970703R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.700000047683716R), Telerik.Reporting.Drawing.Unit.Inch(0.30007854104042053R))
        Me.Panel2.Style.BackgroundColor = System.Drawing.Color.White
        Me.Panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.0999997854232788R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.3999214172363281R), Telerik.Reporting.Drawing.Unit.Inch(0.30000004172325134R))
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        '
        'txtInvoiceDate
        '
        Me.txtInvoiceDate.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.10000038146972656R), Telerik.Reporting.Drawing.Unit.Inch(0.1000000610947609R))
        Me.txtInvoiceDate.Multiline = False
        Me.txtInvoiceDate.Name = "txtInvoiceDate"
        Me.txtInvoiceDate.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.0R), Telerik.Reporting.Drawing.Unit.Inch(0.19999997317790985R))
        Me.txtInvoiceDate.Style.Font.Bold = True
        Me.txtInvoiceDate.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtInvoiceDate.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtInvoiceDate.Value = "12/12/2015"
        '
        'txtInvoiceNbr
        '
        Me.txtInvoiceNbr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.5R), Telerik.Reporting.Drawing.Unit.Inch(0.1000000610947609R))
        Me.txtInvoiceNbr.Multiline = False
        Me.txtInvoiceNbr.Name = "txtInvoiceNbr"
        Me.txtInvoiceNbr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.0R), Telerik.Reporting.Drawing.Unit.Inch(0.19999997317790985R))
        Me.txtInvoiceNbr.Style.Font.Bold = True
        Me.txtInvoiceNbr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtInvoiceNbr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtInvoiceNbr.Value = "12345"
        '
        'Panel3
        '
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.Shape3, Me.Shape4, Me.Shape5, Me.Shape6, Me.TextBox2})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.09999998658895493R), Telerik.Reporting.Drawing.Unit.Inch(3.60011887550354R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(7.700000762939453R), Telerik.Reporting.Drawing.Unit.Inch(0.3000001907348633R))
        Me.Panel3.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel3.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.20000004768371582R), Telerik.Reporting.Drawing.Unit.Inch(0.09999990463256836R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8000001907348633R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox8.Value = "P.O. Nbr"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.1999999284744263R), Telerik.Reporting.Drawing.Unit.Inch(0.09999974817037582R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8000001907348633R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox9.Value = "Terms"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.0R), Telerik.Reporting.Drawing.Unit.Inch(0.09375R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8000001907348633R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox10.Value = "Due Date"
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.9000000357627869R), Telerik.Reporting.Drawing.Unit.Inch(3.941853719879873E-05R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4000002443790436R), Telerik.Reporting.Drawing.Unit.Inch(0.29996076226234436R))
        Me.Shape3.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        '
        'Shape4
        '
        Me.Shape4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.700000047683716R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.Shape4.Name = "Shape4"
        Me.Shape4.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4000002443790436R), Telerik.Reporting.Drawing.Unit.Inch(0.293750137090683R))
        Me.Shape4.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        '
        'Shape5
        '
        Me.Shape5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.700000286102295R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.Shape5.Name = "Shape5"
        Me.Shape5.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4000002443790436R), Telerik.Reporting.Drawing.Unit.Inch(0.3000001907348633R))
        Me.Shape5.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        '
        'Shape6
        '
        Me.Shape6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.200000762939453R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.Shape6.Name = "Shape6"
        Me.Shape6.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4000002443790436R), Telerik.Reporting.Drawing.Unit.Inch(0.3000001907348633R))
        Me.Shape6.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.099999904632568R), Telerik.Reporting.Drawing.Unit.Inch(0.09375R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.1998414993286133R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox2.Value = "Account Nbr"
        '
        'Panel4
        '
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtPO, Me.Shape10, Me.Shape11, Me.Shape12, Me.Shape13, Me.txtTerms, Me.txtDueDate, Me.txtAcctNbr})
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.09999998658895493R), Telerik.Reporting.Drawing.Unit.Inch(3.900197982788086R))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(7.700000762939453R), Telerik.Reporting.Drawing.Unit.Inch(0.5R))
        Me.Panel4.Style.BackgroundColor = System.Drawing.Color.White
        Me.Panel4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtPO
        '
        Me.txtPO.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.9656955777900293E-05R), Telerik.Reporting.Drawing.Unit.Inch(0.09992090612649918R))
        Me.txtPO.Multiline = False
        Me.txtPO.Name = "txtPO"
        Me.txtPO.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.1998814344406128R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.txtPO.Value = "12345678901234567890"
        '
        'Shape10
        '
        Me.Shape10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.9000000357627869R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.Shape10.Name = "Shape10"
        Me.Shape10.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4000002443790436R), Telerik.Reporting.Drawing.Unit.Inch(0.29992103576660156R))
        Me.Shape10.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        '
        'Shape11
        '
        Me.Shape11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.700000047683716R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.Shape11.Name = "Shape11"
        Me.Shape11.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4000002443790436R), Telerik.Reporting.Drawing.Unit.Inch(0.29992103576660156R))
        Me.Shape11.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        '
        'Shape12
        '
        Me.Shape12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.700000286102295R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.Shape12.Name = "Shape12"
        Me.Shape12.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4000002443790436R), Telerik.Reporting.Drawing.Unit.Inch(0.29992103576660156R))
        Me.Shape12.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        '
        'Shape13
        '
        Me.Shape13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.200000762939453R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.Shape13.Name = "Shape13"
        Me.Shape13.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4000002443790436R), Telerik.Reporting.Drawing.Unit.Inch(0.29992103576660156R))
        Me.Shape13.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        '
        'txtTerms
        '
        Me.txtTerms.CanGrow = False
        Me.txtTerms.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.1999999284744263R), Telerik.Reporting.Drawing.Unit.Inch(0.09992090612649918R))
        Me.txtTerms.Multiline = False
        Me.txtTerms.Name = "txtTerms"
        Me.txtTerms.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.099842071533203R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.txtTerms.Value = ""
        '
        'txtDueDate
        '
        Me.txtDueDate.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.0R), Telerik.Reporting.Drawing.Unit.Inch(0.09992090612649918R))
        Me.txtDueDate.Name = "txtDueDate"
        Me.txtDueDate.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8000001907348633R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.txtDueDate.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDueDate.Value = "12/20/2015"
        '
        'txtAcctNbr
        '
        Me.txtAcctNbr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.200000286102295R), Telerik.Reporting.Drawing.Unit.Inch(0.09980201721191406R))
        Me.txtAcctNbr.Name = "txtAcctNbr"
        Me.txtAcctNbr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8000001907348633R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.txtAcctNbr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAcctNbr.Value = ""
        '
        'Panel5
        '
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.Shape8, Me.Shape9, Me.Shape7})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.09999998658895493R), Telerik.Reporting.Drawing.Unit.Inch(4.200197696685791R))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(7.700000762939453R), Telerik.Reporting.Drawing.Unit.Inch(0.2998024523258209R))
        Me.Panel5.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.0000001192092896R), Telerik.Reporting.Drawing.Unit.Inch(0.09980233758687973R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.1520837545394897R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Value = "Description"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.0R), Telerik.Reporting.Drawing.Unit.Inch(0.09980233758687973R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8000783920288086R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Value = "Quantity"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.00007963180542R), Telerik.Reporting.Drawing.Unit.Inch(0.09980233758687973R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9999211430549622R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox15.Value = "Unit Price"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.600080490112305R), Telerik.Reporting.Drawing.Unit.Inch(0.09980233758687973R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8999207615852356R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox16.Value = "Amount"
        '
        'Shape8
        '
        Me.Shape8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.700000762939453R), Telerik.Reporting.Drawing.Unit.Inch(3.941853719879873E-05R))
        Me.Shape8.Name = "Shape8"
        Me.Shape8.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4000002443790436R), Telerik.Reporting.Drawing.Unit.Inch(0.2997630536556244R))
        Me.Shape8.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        '
        'Shape9
        '
        Me.Shape9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.200000762939453R), Telerik.Reporting.Drawing.Unit.Inch(3.941853719879873E-05R))
        Me.Shape9.Name = "Shape9"
        Me.Shape9.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4000002443790436R), Telerik.Reporting.Drawing.Unit.Inch(0.2997630536556244R))
        Me.Shape9.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        '
        'Shape7
        '
        Me.Shape7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.700000047683716R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.Shape7.Name = "Shape7"
        Me.Shape7.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4000002443790436R), Telerik.Reporting.Drawing.Unit.Inch(0.2998024523258209R))
        Me.Shape7.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        '
        'TextBox22
        '
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.19999997317790985R), Telerik.Reporting.Drawing.Unit.Inch(1.8998422622680664R))
        Me.TextBox22.Multiline = False
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.7999998927116394R), Telerik.Reporting.Drawing.Unit.Inch(0.19999997317790985R))
        Me.TextBox22.Style.Font.Bold = True
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox22.Style.Font.Underline = True
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.Value = "Bill To"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.299999237060547R), Telerik.Reporting.Drawing.Unit.Inch(1.8998422622680664R))
        Me.TextBox23.Multiline = False
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.0R), Telerik.Reporting.Drawing.Unit.Inch(0.19999997317790985R))
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox23.Style.Font.Underline = True
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Value = "Ship To"
        '
        'txtBill1
        '
        Me.txtBill1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.10000022500753403R), Telerik.Reporting.Drawing.Unit.Inch(2.1998422145843506R))
        Me.txtBill1.Name = "txtBill1"
        Me.txtBill1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(3.399921178817749R), Telerik.Reporting.Drawing.Unit.Inch(0.19999997317790985R))
        Me.txtBill1.Value = "TextBox1"
        '
        'txtBill2
        '
        Me.txtBill2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.09999998658895493R), Telerik.Reporting.Drawing.Unit.Inch(2.399921178817749R))
        Me.txtBill2.Name = "txtBill2"
        Me.txtBill2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(3.399921178817749R), Telerik.Reporting.Drawing.Unit.Inch(0.19999997317790985R))
        Me.txtBill2.Value = "TextBox1"
        '
        'txtBill3
        '
        Me.txtBill3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.10000022500753403R), Telerik.Reporting.Drawing.Unit.Inch(2.6000001430511475R))
        Me.txtBill3.Name = "txtBill3"
        Me.txtBill3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(3.399921178817749R), Telerik.Reporting.Drawing.Unit.Inch(0.19999997317790985R))
        Me.txtBill3.Value = "TextBox1"
        '
        'txtBill4
        '
        Me.txtBill4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.10000022500753403R), Telerik.Reporting.Drawing.Unit.Inch(2.800079107284546R))
        Me.txtBill4.Name = "txtBill4"
        Me.txtBill4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(3.399921178817749R), Telerik.Reporting.Drawing.Unit.Inch(0.19999997317790985R))
        Me.txtBill4.Value = "TextBox1"
        '
        'txtShip4
        '
        Me.txtShip4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.299999237060547R), Telerik.Reporting.Drawing.Unit.Inch(2.7935922145843506R))
        Me.txtShip4.Name = "txtShip4"
        Me.txtShip4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(3.399921178817749R), Telerik.Reporting.Drawing.Unit.Inch(0.19999997317790985R))
        Me.txtShip4.Value = "TextBox1"
        '
        'txtShip3
        '
        Me.txtShip3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.299999237060547R), Telerik.Reporting.Drawing.Unit.Inch(2.595675468444824R))
        Me.txtShip3.Name = "txtShip3"
        Me.txtShip3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(3.399921178817749R), Telerik.Reporting.Drawing.Unit.Inch(0.19999997317790985R))
        Me.txtShip3.Value = "TextBox1"
        '
        'txtShip2
        '
        Me.txtShip2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.299999237060547R), Telerik.Reporting.Drawing.Unit.Inch(2.397758722305298R))
        Me.txtShip2.Name = "txtShip2"
        Me.txtShip2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(3.399921178817749R), Telerik.Reporting.Drawing.Unit.Inch(0.19999997317790985R))
        Me.txtShip2.Value = "TextBox1"
        '
        'txtShip1
        '
        Me.txtShip1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.299999237060547R), Telerik.Reporting.Drawing.Unit.Inch(2.1998422145843506R))
        Me.txtShip1.Name = "txtShip1"
        Me.txtShip1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(3.399921178817749R), Telerik.Reporting.Drawing.Unit.Inch(0.19999997317790985R))
        Me.txtShip1.Value = "TextBox1"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.600000381469727R), Telerik.Reporting.Drawing.Unit.Inch(3.933906555175781E-05R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.0999997854232788R), Telerik.Reporting.Drawing.Unit.Inch(0.3999606668949127R))
        Me.TextBox32.Style.Color = System.Drawing.Color.Blue
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(20.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.Value = "Invoice"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.30000051856040955R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel6})
        Me.detail.Name = "detail"
        '
        'Panel6
        '
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape14, Me.Shape15, Me.Shape16, Me.txtDesc, Me.txtQuan, Me.txtUnitPrice, Me.txtAmount, Me.txtTaxable})
        Me.Panel6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.1000000610947609R), Telerik.Reporting.Drawing.Unit.Inch(7.883707439759746E-05R))
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(7.700000762939453R), Telerik.Reporting.Drawing.Unit.Inch(0.2999216616153717R))
        Me.Panel6.Style.BackgroundColor = System.Drawing.Color.White
        Me.Panel6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Shape14
        '
        Me.Shape14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.700000047683716R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.Shape14.Name = "Shape14"
        Me.Shape14.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4000002443790436R), Telerik.Reporting.Drawing.Unit.Inch(0.2999216616153717R))
        Me.Shape14.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        '
        'Shape15
        '
        Me.Shape15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.700000286102295R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.Shape15.Name = "Shape15"
        Me.Shape15.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4000002443790436R), Telerik.Reporting.Drawing.Unit.Inch(0.2999216616153717R))
        Me.Shape15.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        '
        'Shape16
        '
        Me.Shape16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.200000762939453R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.Shape16.Name = "Shape16"
        Me.Shape16.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4000002443790436R), Telerik.Reporting.Drawing.Unit.Inch(0.2999216616153717R))
        Me.Shape16.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        '
        'txtDesc
        '
        Me.txtDesc.CanGrow = False
        Me.txtDesc.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.09999990463256836R), Telerik.Reporting.Drawing.Unit.Inch(0.09992090612649918R))
        Me.txtDesc.Multiline = False
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(3.700000524520874R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.txtDesc.Value = "=fields.item_desc"
        '
        'txtQuan
        '
        Me.txtQuan.CanGrow = False
        Me.txtQuan.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.1999993324279785R), Telerik.Reporting.Drawing.Unit.Inch(0.09992090612649918R))
        Me.txtQuan.Multiline = False
        Me.txtQuan.Name = "txtQuan"
        Me.txtQuan.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4998445510864258R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.txtQuan.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtQuan.Value = "=fields.item_quan"
        '
        'txtUnitPrice
        '
        Me.txtUnitPrice.CanGrow = False
        Me.txtUnitPrice.Format = "{0:N2}"
        Me.txtUnitPrice.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.00007963180542R), Telerik.Reporting.Drawing.Unit.Inch(0.0999205932021141R))
        Me.txtUnitPrice.Multiline = False
        Me.txtUnitPrice.Name = "txtUnitPrice"
        Me.txtUnitPrice.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.6999203562736511R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.txtUnitPrice.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtUnitPrice.Value = "=fields.item_unitPrice"
        '
        'txtAmount
        '
        Me.txtAmount.CanGrow = False
        Me.txtAmount.Format = "{0:N2}"
        Me.txtAmount.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.60007905960083R), Telerik.Reporting.Drawing.Unit.Inch(0.09992122650146484R))
        Me.txtAmount.Multiline = False
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8999211192131042R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.txtAmount.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtAmount.Value = "=fields.item_amount"
        '
        'txtTaxable
        '
        Me.txtTaxable.CanGrow = False
        Me.txtTaxable.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.500080108642578R), Telerik.Reporting.Drawing.Unit.Inch(0.09992027282714844R))
        Me.txtTaxable.Multiline = False
        Me.txtTaxable.Name = "txtTaxable"
        Me.txtTaxable.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.19992034137248993R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.txtTaxable.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTaxable.Value = "=fields.item_taxable"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(1.1001577377319336R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel7, Me.Panel8, Me.txtMessage})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'Panel7
        '
        Me.Panel7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox38, Me.txtTaxDesc, Me.TextBox40, Me.txtSubTotal, Me.txtTaxAmt, Me.txtBalanceDue, Me.txtTaxRate, Me.TextBox1})
        Me.Panel7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.699960231781006R), Telerik.Reporting.Drawing.Unit.Inch(7.851918780943379E-05R))
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(3.1000006198883057R), Telerik.Reporting.Drawing.Unit.Inch(0.800000011920929R))
        Me.Panel7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel7.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        '
        'TextBox38
        '
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.3000001907348633R), Telerik.Reporting.Drawing.Unit.Inch(0.10000038146972656R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.6000003814697266R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.TextBox38.Style.Font.Bold = True
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox38.Value = "Sub Total"
        '
        'txtTaxDesc
        '
        Me.txtTaxDesc.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.3000001907348633R), Telerik.Reporting.Drawing.Unit.Inch(0.2999207079410553R))
        Me.txtTaxDesc.Name = "txtTaxDesc"
        Me.txtTaxDesc.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9000396728515625R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.txtTaxDesc.Style.Font.Bold = True
        Me.txtTaxDesc.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtTaxDesc.Value = "Sales Tax"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.3000008165836334R), Telerik.Reporting.Drawing.Unit.Inch(0.5000002980232239R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.600000023841858R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.TextBox40.Style.Font.Bold = True
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox40.Value = "Balance Due"
        '
        'txtSubTotal
        '
        Me.txtSubTotal.Format = "{0:N2}"
        Me.txtSubTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.0000009536743164R), Telerik.Reporting.Drawing.Unit.Inch(0.12498887628316879R))
        Me.txtSubTotal.Name = "txtSubTotal"
        Me.txtSubTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8999211192131042R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.txtSubTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSubTotal.Value = ""
        '
        'txtTaxAmt
        '
        Me.txtTaxAmt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.0000009536743164R), Telerik.Reporting.Drawing.Unit.Inch(0.3250671923160553R))
        Me.txtTaxAmt.Name = "txtTaxAmt"
        Me.txtTaxAmt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8999211192131042R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.txtTaxAmt.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTaxAmt.Value = ""
        '
        'txtBalanceDue
        '
        Me.txtBalanceDue.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.0000009536743164R), Telerik.Reporting.Drawing.Unit.Inch(0.5000002980232239R))
        Me.txtBalanceDue.Name = "txtBalanceDue"
        Me.txtBalanceDue.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8999211192131042R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.txtBalanceDue.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtBalanceDue.Value = ""
        '
        'txtTaxRate
        '
        Me.txtTaxRate.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.2000408172607422R), Telerik.Reporting.Drawing.Unit.Inch(0.2999207079410553R))
        Me.txtTaxRate.Name = "txtTaxRate"
        Me.txtTaxRate.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.39999961853027344R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.txtTaxRate.Style.Font.Bold = True
        Me.txtTaxRate.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtTaxRate.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTaxRate.Value = "10.5"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.6001195907592773R), Telerik.Reporting.Drawing.Unit.Inch(0.2999207079410553R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R), Telerik.Reporting.Drawing.Unit.Inch(0.2000001221895218R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox1.Value = "%"
        '
        'Panel8
        '
        Me.Panel8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.10000022500753403R), Telerik.Reporting.Drawing.Unit.Inch(0.20015747845172882R))
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Inch(0.8999608159065247R))
        '
        'txtMessage
        '
        Me.txtMessage.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.10003963857889175R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(3.699960947036743R), Telerik.Reporting.Drawing.Unit.Inch(1.1000791788101196R))
        Me.txtMessage.Style.Color = System.Drawing.Color.Blue
        Me.txtMessage.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtMessage.Value = "Thanks for your order."
        '
        'rptInvoice
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rptInvoice"
        Me.PageSettings.Margins.Bottom = Telerik.Reporting.Drawing.Unit.Inch(0.5R)
        Me.PageSettings.Margins.Left = Telerik.Reporting.Drawing.Unit.Inch(0.30000001192092896R)
        Me.PageSettings.Margins.Right = Telerik.Reporting.Drawing.Unit.Inch(0.30000001192092896R)
        Me.PageSettings.Margins.Top = Telerik.Reporting.Drawing.Unit.Inch(0.5R)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Letter
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(7.8000006675720215R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents txtCompanyName As Telerik.Reporting.TextBox
    Friend WithEvents txtCoInfo1 As Telerik.Reporting.TextBox
    Friend WithEvents txtCoInfo2 As Telerik.Reporting.TextBox
    Friend WithEvents txtCoInfo3 As Telerik.Reporting.TextBox
    Friend WithEvents txtCoInfo4 As Telerik.Reporting.TextBox
    Friend WithEvents txtCoInfo5 As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents txtInvoiceDate As Telerik.Reporting.TextBox
    Friend WithEvents txtInvoiceNbr As Telerik.Reporting.TextBox
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    Friend WithEvents Panel4 As Telerik.Reporting.Panel
    Friend WithEvents Panel5 As Telerik.Reporting.Panel
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents Shape3 As Telerik.Reporting.Shape
    Friend WithEvents Shape4 As Telerik.Reporting.Shape
    Friend WithEvents Shape5 As Telerik.Reporting.Shape
    Friend WithEvents Shape6 As Telerik.Reporting.Shape
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents Shape8 As Telerik.Reporting.Shape
    Friend WithEvents Shape9 As Telerik.Reporting.Shape
    Friend WithEvents txtPO As Telerik.Reporting.TextBox
    Friend WithEvents Shape10 As Telerik.Reporting.Shape
    Friend WithEvents Shape11 As Telerik.Reporting.Shape
    Friend WithEvents Shape12 As Telerik.Reporting.Shape
    Friend WithEvents Shape13 As Telerik.Reporting.Shape
    Friend WithEvents Panel6 As Telerik.Reporting.Panel
    Friend WithEvents Shape7 As Telerik.Reporting.Shape
    Friend WithEvents txtTerms As Telerik.Reporting.TextBox
    Friend WithEvents txtDueDate As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents txtBill1 As Telerik.Reporting.TextBox
    Friend WithEvents txtBill2 As Telerik.Reporting.TextBox
    Friend WithEvents txtBill3 As Telerik.Reporting.TextBox
    Friend WithEvents txtBill4 As Telerik.Reporting.TextBox
    Friend WithEvents txtShip4 As Telerik.Reporting.TextBox
    Friend WithEvents txtShip3 As Telerik.Reporting.TextBox
    Friend WithEvents txtShip2 As Telerik.Reporting.TextBox
    Friend WithEvents txtShip1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents Shape14 As Telerik.Reporting.Shape
    Friend WithEvents Shape15 As Telerik.Reporting.Shape
    Friend WithEvents Shape16 As Telerik.Reporting.Shape
    Friend WithEvents txtDesc As Telerik.Reporting.TextBox
    Friend WithEvents txtQuan As Telerik.Reporting.TextBox
    Friend WithEvents txtUnitPrice As Telerik.Reporting.TextBox
    Friend WithEvents txtAmount As Telerik.Reporting.TextBox
    Friend WithEvents txtTaxable As Telerik.Reporting.TextBox
    Friend WithEvents Panel7 As Telerik.Reporting.Panel
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents txtTaxDesc As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents txtSubTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtTaxAmt As Telerik.Reporting.TextBox
    Friend WithEvents txtBalanceDue As Telerik.Reporting.TextBox
    Friend WithEvents Panel8 As Telerik.Reporting.Panel
    Friend WithEvents txtMessage As Telerik.Reporting.TextBox
    Friend WithEvents txtTaxRate As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents txtAcctNbr As Telerik.Reporting.TextBox
End Class
