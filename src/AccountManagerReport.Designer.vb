Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Class AccountManagerReport
    Inherits Telerik.Reporting.Report
    
    Public Const ReportParamServerUrl As String = "ParamServerUrl"
    
    Public Const ReportParamAccountManagerName As String = "ParamAccountManagerName"
    
    Private Sub InitializeComponent()
        Dim reportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim reportParameter2 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupHeader = New Telerik.Reporting.GroupHeaderSection()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.labelsGroupFooter = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroup = New Telerik.Reporting.Group()
        Me.displayTextCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.serviceStatusCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.accountIdGroupHeader = New Telerik.Reporting.GroupHeaderSection()
        Me.accountIdGroupFooter = New Telerik.Reporting.GroupFooterSection()
        Me.accountIdGroup = New Telerik.Reporting.Group()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.currentTimeTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.displayTextDataTextBox = New Telerik.Reporting.TextBox()
        Me.serviceStatusDataTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit
        '
        'labelsGroupHeader
        '
        Me.labelsGroupHeader.Height = New Telerik.Reporting.Drawing.Unit(0.2395833283662796R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.labelsGroupHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox1})
        Me.labelsGroupHeader.KeepTogether = false
        Me.labelsGroupHeader.Name = "labelsGroupHeader"
        Me.labelsGroupHeader.PrintOnEveryPage = true
        '
        'HtmlTextBox1
        '
        Me.HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.416666507720947R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.2395833283662796R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.HtmlTextBox1.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.HtmlTextBox1.StyleName = "Caption"
        Me.HtmlTextBox1.Value = "<a href=""http://{parameters.paramserverurl}/accountdetails.aspx?accountid={Field" &
            "s.AccountId}"" target=""_blank"">{RenbeVio.Accounting.Reports.ReportManager.G"& _ 
            "etHtmlCompanyName(Fields.AccountId)}</a>"
        '
        'labelsGroupFooter
        '
        Me.labelsGroupFooter.Height = New Telerik.Reporting.Drawing.Unit(0.28125R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.labelsGroupFooter.Name = "labelsGroupFooter"
        Me.labelsGroupFooter.Style.Visible = false
        '
        'labelsGroup
        '
        Me.labelsGroup.Bookmark = Nothing
        Me.labelsGroup.GroupFooter = Me.labelsGroupFooter
        Me.labelsGroup.GroupHeader = Me.labelsGroupHeader
        Me.labelsGroup.Grouping.AddRange(New Telerik.Reporting.Data.Grouping() {New Telerik.Reporting.Data.Grouping("=Fields.AccountId")})
        '
        'displayTextCaptionTextBox
        '
        Me.displayTextCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.05214230343699455R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.displayTextCaptionTextBox.Name = "displayTextCaptionTextBox"
        Me.displayTextCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.411726474761963R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.displayTextCaptionTextBox.StyleName = "Caption"
        Me.displayTextCaptionTextBox.Value = "Service"
        '
        'serviceStatusCaptionTextBox
        '
        Me.serviceStatusCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.71180534362793R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.05214230343699455R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.serviceStatusCaptionTextBox.Name = "serviceStatusCaptionTextBox"
        Me.serviceStatusCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.3194442987442017R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.serviceStatusCaptionTextBox.StyleName = "Caption"
        Me.serviceStatusCaptionTextBox.Value = "Service Status"
        '
        'accountIdGroupHeader
        '
        Me.accountIdGroupHeader.Height = New Telerik.Reporting.Drawing.Unit(0.29172563552856445R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.accountIdGroupHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.displayTextCaptionTextBox, Me.serviceStatusCaptionTextBox})
        Me.accountIdGroupHeader.Name = "accountIdGroupHeader"
        '
        'accountIdGroupFooter
        '
        Me.accountIdGroupFooter.Height = New Telerik.Reporting.Drawing.Unit(0.28125R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.accountIdGroupFooter.Name = "accountIdGroupFooter"
        '
        'accountIdGroup
        '
        Me.accountIdGroup.Bookmark = Nothing
        Me.accountIdGroup.GroupFooter = Me.accountIdGroupFooter
        Me.accountIdGroup.GroupHeader = Me.accountIdGroupHeader
        '
        'pageHeader
        '
        Me.pageHeader.Height = New Telerik.Reporting.Drawing.Unit(0.1458333283662796R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.pageHeader.Name = "pageHeader"
        '
        'pageFooter
        '
        Me.pageFooter.Height = New Telerik.Reporting.Drawing.Unit(0.28125R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.pageFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.currentTimeTextBox, Me.pageInfoTextBox})
        Me.pageFooter.Name = "pageFooter"
        '
        'currentTimeTextBox
        '
        Me.currentTimeTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.currentTimeTextBox.Name = "currentTimeTextBox"
        Me.currentTimeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.6979167461395264R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.currentTimeTextBox.StyleName = "PageInfo"
        Me.currentTimeTextBox.Value = "=NOW()"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.7395832538604736R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.6979167461395264R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.StyleName = "PageInfo"
        Me.pageInfoTextBox.Value = "=PageNumber"
        '
        'reportHeader
        '
        Me.reportHeader.Height = New Telerik.Reporting.Drawing.Unit(0.29781827330589294R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox})
        Me.reportHeader.Name = "reportHeader"
        '
        'titleTextBox
        '
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.458333492279053R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.27690625190734863R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.titleTextBox.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(13R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.titleTextBox.StyleName = "Title"
        Me.titleTextBox.Value = "= ""Accounts Managed By "" + Parameters.ParamAccountManagerName"
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.28125R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.displayTextDataTextBox, Me.serviceStatusDataTextBox})
        Me.detail.Name = "detail"
        '
        'displayTextDataTextBox
        '
        Me.displayTextDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.displayTextDataTextBox.Name = "displayTextDataTextBox"
        Me.displayTextDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.411726474761963R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.displayTextDataTextBox.StyleName = "Data"
        Me.displayTextDataTextBox.Value = "=Fields.DisplayText"
        '
        'serviceStatusDataTextBox
        '
        Me.serviceStatusDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.71180534362793R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(7.862514758016914E-05R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.serviceStatusDataTextBox.Name = "serviceStatusDataTextBox"
        Me.serviceStatusDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.3194446563720703R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.serviceStatusDataTextBox.StyleName = "Data"
        Me.serviceStatusDataTextBox.Value = "=Fields.ServiceStatus"
        '
        'AccountManagerReport
        '
        Me.DataSource = GetType(Global.RenbeVio.Accounting.Objects.AccountService)
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Me.labelsGroup, Me.accountIdGroup})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeader, Me.labelsGroupFooter, Me.accountIdGroupHeader, Me.accountIdGroupFooter, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.detail})
        Me.PageSettings.Landscape = false
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Letter
        reportParameter1.Name = ReportParamServerUrl
        reportParameter2.Name = ReportParamAccountManagerName
        Me.ReportParameters.Add(reportParameter1)
        Me.ReportParameters.Add(reportParameter2)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        styleRule1.Style.BackgroundColor = System.Drawing.Color.Empty
        styleRule1.Style.Color = System.Drawing.Color.FromArgb(CType(CType(28,Byte),Integer), CType(CType(58,Byte),Integer), CType(CType(112,Byte),Integer))
        styleRule1.Style.Font.Name = "Tahoma"
        styleRule1.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(18R, Telerik.Reporting.Drawing.UnitType.Point)
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
        styleRule2.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(28,Byte),Integer), CType(CType(58,Byte),Integer), CType(CType(112,Byte),Integer))
        styleRule2.Style.Color = System.Drawing.Color.White
        styleRule2.Style.Font.Bold = true
        styleRule2.Style.Font.Italic = false
        styleRule2.Style.Font.Name = "Tahoma"
        styleRule2.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(11R, Telerik.Reporting.Drawing.UnitType.Point)
        styleRule2.Style.Font.Strikeout = false
        styleRule2.Style.Font.Underline = false
        styleRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
        styleRule3.Style.Color = System.Drawing.Color.Black
        styleRule3.Style.Font.Name = "Tahoma"
        styleRule3.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10R, Telerik.Reporting.Drawing.UnitType.Point)
        styleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        styleRule4.Style.Color = System.Drawing.Color.Black
        styleRule4.Style.Font.Name = "Tahoma"
        styleRule4.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8R, Telerik.Reporting.Drawing.UnitType.Point)
        styleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1, styleRule2, styleRule3, styleRule4})
        Me.Width = New Telerik.Reporting.Drawing.Unit(7.5R, Telerik.Reporting.Drawing.UnitType.Inch)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit
    End Sub
    
    Friend WithEvents labelsGroupHeader As Telerik.Reporting.GroupHeaderSection
    
    Friend WithEvents labelsGroupFooter As Telerik.Reporting.GroupFooterSection
    
    Friend WithEvents labelsGroup As Telerik.Reporting.Group
    
    Friend WithEvents displayTextCaptionTextBox As Telerik.Reporting.TextBox
    
    Friend WithEvents serviceStatusCaptionTextBox As Telerik.Reporting.TextBox
    
    Friend WithEvents accountIdGroupHeader As Telerik.Reporting.GroupHeaderSection
    
    Friend WithEvents accountIdGroupFooter As Telerik.Reporting.GroupFooterSection
    
    Friend WithEvents accountIdGroup As Telerik.Reporting.Group
    
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    
    Friend WithEvents currentTimeTextBox As Telerik.Reporting.TextBox
    
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
    
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    
    Friend WithEvents displayTextDataTextBox As Telerik.Reporting.TextBox
    
    Friend WithEvents serviceStatusDataTextBox As Telerik.Reporting.TextBox
    
    Friend WithEvents HtmlTextBox1 As Telerik.Reporting.HtmlTextBox
    
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
End Class
