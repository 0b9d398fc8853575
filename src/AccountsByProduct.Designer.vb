Partial Class AccountsByProduct
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupHeader = New Telerik.Reporting.GroupHeaderSection()
        Me.displayTextDataTextBox = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.accountIdCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.nextBillDateCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.serviceStatusCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.labelsGroupFooter = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.labelsGroup = New Telerik.Reporting.Group()
        Me.displayTextGroupHeader = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.displayTextGroupFooter = New Telerik.Reporting.GroupFooterSection()
        Me.displayTextGroup = New Telerik.Reporting.Group()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.currentTimeTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.accountIdDataTextBox = New Telerik.Reporting.TextBox()
        Me.nextBillDateDataTextBox = New Telerik.Reporting.TextBox()
        Me.serviceStatusDataTextBox = New Telerik.Reporting.TextBox()
        Me.txtCompanyName = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.labelsGroupHeader.Height = New Telerik.Reporting.Drawing.Unit(0.41059398651123047R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.labelsGroupHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.displayTextDataTextBox, Me.Shape2})
        Me.labelsGroupHeader.Name = "labelsGroupHeader"
        Me.labelsGroupHeader.PrintOnEveryPage = True
        Me.labelsGroupHeader.Style.Visible = True
        Me.displayTextDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(3.941853719879873E-05R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.displayTextDataTextBox.Name = "displayTextDataTextBox"
        Me.displayTextDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.416666507720947R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.31047555804252625R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.displayTextDataTextBox.Style.Color = System.Drawing.Color.FromArgb(28, 58, 112)
        Me.displayTextDataTextBox.Style.Font.Bold = True
        Me.displayTextDataTextBox.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(13.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.displayTextDataTextBox.StyleName = "Data"
        Me.displayTextDataTextBox.Value = "=Fields.DisplayText + "" Customers"""
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.3105938136577606R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.416666507720947R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.10000014305114746R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.accountIdCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.020833328366279602R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.accountIdCaptionTextBox.Name = "accountIdCaptionTextBox"
        Me.accountIdCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.9791666269302368R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.accountIdCaptionTextBox.StyleName = "Caption"
        Me.accountIdCaptionTextBox.Value = "Account #"
        Me.nextBillDateCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.598958492279053R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.nextBillDateCaptionTextBox.Name = "nextBillDateCaptionTextBox"
        Me.nextBillDateCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.8385416269302368R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.nextBillDateCaptionTextBox.StyleName = "Caption"
        Me.nextBillDateCaptionTextBox.Value = "Next Billing Date"
        Me.serviceStatusCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.200000286102295R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(3.941853719879873E-05R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.serviceStatusCaptionTextBox.Name = "serviceStatusCaptionTextBox"
        Me.serviceStatusCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.3988783359527588R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.serviceStatusCaptionTextBox.StyleName = "Caption"
        Me.serviceStatusCaptionTextBox.Value = "Service Status"
        Me.labelsGroupFooter.Height = New Telerik.Reporting.Drawing.Unit(0.30007919669151306R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.labelsGroupFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox3, Me.Shape1})
        Me.labelsGroupFooter.Name = "labelsGroupFooter"
        Me.labelsGroupFooter.Style.Visible = True
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.437577962875366R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.10003958642482758R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2811720371246338R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.2000001221895218R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Value = "= Count(Fields.AccountId)"
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.7395832538604736R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.1000790074467659R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.6979172229766846R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.2000001221895218R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox3.Value = "=Fields.DisplayText + "" Customers"""
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.020833328366279602R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.416666507720947R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.10000014305114746R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.labelsGroup.Bookmark = Nothing
        Me.labelsGroup.GroupFooter = Me.labelsGroupFooter
        Me.labelsGroup.GroupHeader = Me.labelsGroupHeader
        Me.labelsGroup.Grouping.AddRange(New Telerik.Reporting.Data.Grouping() {New Telerik.Reporting.Data.Grouping("=Fields.DisplayText")})
        Me.displayTextGroupHeader.Height = New Telerik.Reporting.Drawing.Unit(0.22926542162895203R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.displayTextGroupHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.accountIdCaptionTextBox, Me.nextBillDateCaptionTextBox, Me.serviceStatusCaptionTextBox, Me.TextBox1})
        Me.displayTextGroupHeader.Name = "displayTextGroupHeader"
        Me.displayTextGroupHeader.PrintOnEveryPage = True
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.000078797340393R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.199842929840088R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox1.StyleName = "Caption"
        Me.TextBox1.Value = "Company Name"
        Me.displayTextGroupFooter.Height = New Telerik.Reporting.Drawing.Unit(0.28125R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.displayTextGroupFooter.Name = "displayTextGroupFooter"
        Me.displayTextGroup.Bookmark = Nothing
        Me.displayTextGroup.GroupFooter = Me.displayTextGroupFooter
        Me.displayTextGroup.GroupHeader = Me.displayTextGroupHeader
        Me.displayTextGroup.Grouping.AddRange(New Telerik.Reporting.Data.Grouping() {New Telerik.Reporting.Data.Grouping("=Fields.DisplayText")})
        Me.pageHeader.Height = New Telerik.Reporting.Drawing.Unit(0.10000000149011612R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.pageHeader.Name = "pageHeader"
        Me.pageFooter.Height = New Telerik.Reporting.Drawing.Unit(0.28125R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.pageFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.currentTimeTextBox, Me.pageInfoTextBox})
        Me.pageFooter.Name = "pageFooter"
        Me.currentTimeTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.currentTimeTextBox.Name = "currentTimeTextBox"
        Me.currentTimeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.679166793823242R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.currentTimeTextBox.StyleName = "PageInfo"
        Me.currentTimeTextBox.Value = "=NOW()"
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.800000190734863R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.6374998092651367R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.StyleName = "PageInfo"
        Me.pageInfoTextBox.Value = "=PageNumber"
        Me.reportHeader.Height = New Telerik.Reporting.Drawing.Unit(0.11875001341104507R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.reportHeader.Name = "reportHeader"
        Me.reportHeader.Style.Visible = False
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.28125R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.accountIdDataTextBox, Me.nextBillDateDataTextBox, Me.serviceStatusDataTextBox, Me.txtCompanyName})
        Me.detail.Name = "detail"
        Me.accountIdDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.09999995678663254R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.accountIdDataTextBox.Name = "accountIdDataTextBox"
        Me.accountIdDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.9000000357627869R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.accountIdDataTextBox.StyleName = "Data"
        Me.accountIdDataTextBox.Value = "=Fields.AccountId"
        Me.nextBillDateDataTextBox.Format = "{0:MM/dd/yyyy}"
        Me.nextBillDateDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.598958492279053R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.nextBillDateDataTextBox.Name = "nextBillDateDataTextBox"
        Me.nextBillDateDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.8385416269302368R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.nextBillDateDataTextBox.StyleName = "Data"
        Me.nextBillDateDataTextBox.Value = "=Fields.NextBillDate"
        Me.serviceStatusDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.200000286102295R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.serviceStatusDataTextBox.Name = "serviceStatusDataTextBox"
        Me.serviceStatusDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.3988791704177856R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.serviceStatusDataTextBox.StyleName = "Data"
        Me.serviceStatusDataTextBox.Value = "=Fields.ServiceStatus"
        Me.txtCompanyName.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.000078797340393R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.199842929840088R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtCompanyName.StyleName = "Data"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Me.labelsGroup, Me.displayTextGroup})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeader, Me.labelsGroupFooter, Me.displayTextGroupHeader, Me.displayTextGroupFooter, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.detail})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Letter
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        StyleRule1.Style.BackgroundColor = System.Drawing.Color.Empty
        StyleRule1.Style.Color = System.Drawing.Color.FromArgb(28, 58, 112)
        StyleRule1.Style.Font.Name = "Tahoma"
        StyleRule1.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(18.0R, Telerik.Reporting.Drawing.UnitType.Point)
        StyleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
        StyleRule2.Style.BackgroundColor = System.Drawing.Color.FromArgb(28, 58, 112)
        StyleRule2.Style.Color = System.Drawing.Color.White
        StyleRule2.Style.Font.Bold = True
        StyleRule2.Style.Font.Italic = False
        StyleRule2.Style.Font.Name = "Tahoma"
        StyleRule2.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(11.0R, Telerik.Reporting.Drawing.UnitType.Point)
        StyleRule2.Style.Font.Strikeout = False
        StyleRule2.Style.Font.Underline = False
        StyleRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
        StyleRule3.Style.Color = System.Drawing.Color.Black
        StyleRule3.Style.Font.Name = "Tahoma"
        StyleRule3.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        StyleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        StyleRule4.Style.Color = System.Drawing.Color.Black
        StyleRule4.Style.Font.Name = "Tahoma"
        StyleRule4.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        StyleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1, StyleRule2, StyleRule3, StyleRule4})
        Me.Width = New Telerik.Reporting.Drawing.Unit(7.458333492279053R, Telerik.Reporting.Drawing.UnitType.Inch)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Friend WithEvents labelsGroupHeader As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents accountIdCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents nextBillDateCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents serviceStatusCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents labelsGroupFooter As Telerik.Reporting.GroupFooterSection
    Friend WithEvents labelsGroup As Telerik.Reporting.Group
    Friend WithEvents displayTextGroupHeader As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents displayTextGroupFooter As Telerik.Reporting.GroupFooterSection
    Friend WithEvents displayTextGroup As Telerik.Reporting.Group
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents currentTimeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents accountIdDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents nextBillDateDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents serviceStatusDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtCompanyName As Telerik.Reporting.TextBox
    Friend WithEvents displayTextDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
End Class
