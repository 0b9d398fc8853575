Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Drawing.Printing
Imports RenbeVio.Accounting.DataEntities

''' <summary>
''' Lists users who have at least one DAAUserMC link with BSMC_ID above 6, one row each showing id,
''' company, product tier and billing service. The constructor builds the layout, then loads those
''' rows eagerly into DataSource. Two ItemDataBound handlers rewrite cell text per detail row after
''' binding. The product column turns a bit-flag integer into a tier name. The billing column takes
''' the bound user id, finds that user's account service IDs under the same BSMC filter, and
''' resolves a single ID to a display name from a second database.
''' </summary>
Public Class TowMagicPro
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Header of the single group spanning all rows; PrintOnEveryPage repeats the column captions
    ''' on each page.
    ''' </summary>
    Friend WithEvents labelsGroupHeader As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents user_idCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents companyCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents beaconProdsCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents labelsGroupFooter As Telerik.Reporting.GroupFooterSection
    Friend WithEvents labelsGroup As Telerik.Reporting.Group
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents currentTimeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents user_idDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents companyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents beaconProdsDataTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Caption for the column whose cells are TextBox2; both sit at 5.5 in and are 2 in wide.
    ''' </summary>
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Bound to User_id only as a lookup key; ItemDataBound replaces it with the billing service
    ''' text.
    ''' </summary>
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupHeader = New Telerik.Reporting.GroupHeaderSection()
        Me.user_idCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.companyCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.beaconProdsCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.labelsGroupFooter = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroup = New Telerik.Reporting.Group()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.currentTimeTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.user_idDataTextBox = New Telerik.Reporting.TextBox()
        Me.companyDataTextBox = New Telerik.Reporting.TextBox()
        Me.beaconProdsDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupHeader
        '
        Me.labelsGroupHeader.Height = New Telerik.Reporting.Drawing.Unit(0.28125R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.labelsGroupHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.user_idCaptionTextBox, Me.companyCaptionTextBox, Me.beaconProdsCaptionTextBox, Me.TextBox1})
        Me.labelsGroupHeader.Name = "labelsGroupHeader"
        Me.labelsGroupHeader.PrintOnEveryPage = True
        '
        'user_idCaptionTextBox
        '
        Me.user_idCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.user_idCaptionTextBox.Name = "user_idCaptionTextBox"
        Me.user_idCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.6791666150093079R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.user_idCaptionTextBox.StyleName = "Caption"
        Me.user_idCaptionTextBox.Value = "User Id"
        '
        'companyCaptionTextBox
        '
        Me.companyCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.7000787258148193R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.companyCaptionTextBox.Name = "companyCaptionTextBox"
        Me.companyCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.2916667461395264R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.companyCaptionTextBox.StyleName = "Caption"
        Me.companyCaptionTextBox.Value = "Company"
        '
        'beaconProdsCaptionTextBox
        '
        Me.beaconProdsCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.99182391166687R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.beaconProdsCaptionTextBox.Name = "beaconProdsCaptionTextBox"
        Me.beaconProdsCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5080970525741577R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.beaconProdsCaptionTextBox.StyleName = "Caption"
        Me.beaconProdsCaptionTextBox.Value = "TM Product Code"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.5R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.000000238418579R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox1.StyleName = "Caption"
        Me.TextBox1.Value = "Billing Service"
        '
        'labelsGroupFooter
        '
        Me.labelsGroupFooter.Height = New Telerik.Reporting.Drawing.Unit(0.28125R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.labelsGroupFooter.Name = "labelsGroupFooter"
        Me.labelsGroupFooter.Style.Visible = False
        '
        'labelsGroup
        '
        Me.labelsGroup.Bookmark = Nothing
        Me.labelsGroup.GroupFooter = Me.labelsGroupFooter
        Me.labelsGroup.GroupHeader = Me.labelsGroupHeader
        '
        'pageHeader
        '
        Me.pageHeader.Height = New Telerik.Reporting.Drawing.Unit(9.999998658895493E-2R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.pageHeader.Name = "pageHeader"
        Me.pageHeader.Style.Visible = False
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
        Me.currentTimeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.879166841506958R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.currentTimeTextBox.StyleName = "PageInfo"
        Me.currentTimeTextBox.Value = "=NOW()"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.0999996662139893R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.308176517486572R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.StyleName = "PageInfo"
        Me.pageInfoTextBox.Value = "=PageNumber"
        '
        'reportHeader
        '
        Me.reportHeader.Height = New Telerik.Reporting.Drawing.Unit(0.3187500536441803R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox})
        Me.reportHeader.Name = "reportHeader"
        '
        'titleTextBox
        '
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.499960422515869R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.21875R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.titleTextBox.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(13.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.titleTextBox.StyleName = "Title"
        Me.titleTextBox.Value = "TowMagic Pro"
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.28125R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.user_idDataTextBox, Me.companyDataTextBox, Me.beaconProdsDataTextBox, Me.TextBox2})
        Me.detail.Name = "detail"
        '
        'user_idDataTextBox
        '
        Me.user_idDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.user_idDataTextBox.Name = "user_idDataTextBox"
        Me.user_idDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.6791666150093079R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.user_idDataTextBox.StyleName = "Data"
        Me.user_idDataTextBox.Value = "=Fields.[User_id]"
        '
        'companyDataTextBox
        '
        Me.companyDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.7000787258148193R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.companyDataTextBox.Name = "companyDataTextBox"
        Me.companyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.2916667461395264R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.companyDataTextBox.StyleName = "Data"
        Me.companyDataTextBox.Value = "=Fields.Company"
        '
        'beaconProdsDataTextBox
        '
        Me.beaconProdsDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.99182391166687R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.beaconProdsDataTextBox.Name = "beaconProdsDataTextBox"
        Me.beaconProdsDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.5080976486206055R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.beaconProdsDataTextBox.StyleName = "Data"
        Me.beaconProdsDataTextBox.Value = "=Fields.BeaconProds"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.5R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.02083333395421505R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.000000238418579R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox2.StyleName = "Data"
        Me.TextBox2.Value = "=Fields.[User_id]"
        '
        'TowMagicPro
        '
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Me.labelsGroup})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeader, Me.labelsGroupFooter, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.detail})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Letter
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        styleRule1.Style.BackgroundColor = System.Drawing.Color.Empty
        styleRule1.Style.Color = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(112, Byte), Integer))
        styleRule1.Style.Font.Name = "Tahoma"
        styleRule1.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(18.0R, Telerik.Reporting.Drawing.UnitType.Point)
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
        styleRule2.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(112, Byte), Integer))
        styleRule2.Style.Color = System.Drawing.Color.White
        styleRule2.Style.Font.Bold = True
        styleRule2.Style.Font.Italic = False
        styleRule2.Style.Font.Name = "Tahoma"
        styleRule2.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(11.0R, Telerik.Reporting.Drawing.UnitType.Point)
        styleRule2.Style.Font.Strikeout = False
        styleRule2.Style.Font.Underline = False
        styleRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
        styleRule3.Style.Color = System.Drawing.Color.Black
        styleRule3.Style.Font.Name = "Tahoma"
        styleRule3.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        styleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        styleRule4.Style.Color = System.Drawing.Color.Black
        styleRule4.Style.Font.Name = "Tahoma"
        styleRule4.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        styleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1, styleRule2, styleRule3, styleRule4})
        Me.Width = New Telerik.Reporting.Drawing.Unit(7.5R, Telerik.Reporting.Drawing.UnitType.Inch)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' The BSMC_ID &gt; 6 filter here matches the one in TextBox2_ItemDataBound, so each listed
    ''' user has at least one link the handler will examine.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Using objEntities As New DAAssistantEntities

            ' A user joined to several DAAUserMC rows would repeat; Distinct keeps one row per
            ' user.
            Dim qry = From userMC In objEntities.DAAUserMC
                      Join user In objEntities.DAAUser _
                      On userMC.User_ID Equals user.User_id
                      Where userMC.BSMC_ID > 6
                      Select user.User_id, user.Company, user.BeaconProds Distinct

            ' ToList runs the query before the context is disposed, so the report binds to
            ' materialized rows, not a deferred query.
            Me.DataSource = qry.ToList
        End Using
    End Sub


    ''' <summary>
    ''' Runs once per detail row and opens two contexts each time.
    ''' </summary>
    Private Sub TextBox2_ItemDataBound(sender As Object, e As System.EventArgs) Handles TextBox2.ItemDataBound
        ' The processing-time instance holds this row's bound User_id in Value, and assigning
        ' Value changes only this row's rendered cell.
        Dim txt As Telerik.Reporting.Processing.TextBox = TryCast(sender, Telerik.Reporting.Processing.TextBox)
        If txt IsNot Nothing Then
            If Not String.IsNullOrEmpty(txt.Value) AndAlso IsNumeric(txt.Value) Then
                Dim intID As Integer = CType(txt.Value, Integer)
                Using objEntities As New DAAssistantEntities
                    ' AccountServiceId is nullable; HasValue drops links with no service, so a
                    ' user whose links all lack one falls to the "none" branch.
                    Dim qryServices = From usermc In objEntities.DAAUserMC _
                                      Where usermc.User_ID = intID AndAlso usermc.BSMC_ID > 6 AndAlso usermc.AccountServiceId.HasValue _
                                      Select usermc.AccountServiceId Distinct

                    ' Only distinct non-null service IDs are counted: one is looked up by name,
                    ' several give "Multiple Services Found", none gives "No Service Found".
                    If qryServices.Count() = 1 Then
                        ' Count and First each run the query, so the database is hit twice; the
                        ' HasValue filter guarantees First is non-null before CType unwraps it.
                        Dim intAccountServiceID As Integer = CType(qryServices.First, Integer)

                        Using objAcctEntities As New AccountDBEntities
                            ' Filters by the single ID in AccountDBEntities, then projects through
                            ' the Service navigation to its DisplayText.
                            Dim qryProduct = From accSvc In objAcctEntities.AccountServices.Where(Function(accSvc) accSvc.AccountServiceId = intAccountServiceID) _
                                             Select accSvc.Service.DisplayText

                            ' An ID with no matching AccountServices row also reports no service.
                            If qryProduct.Count() = 1 Then
                                txt.Value = qryProduct.First
                            Else
                                txt.Value = "No Service Found"
                            End If
                        End Using
                    ElseIf qryServices.Count > 1 Then
                        txt.Value = "Multiple Services Found"
                    Else
                        txt.Value = "No Service Found"
                    End If
                End Using
            Else
                ' An empty or non-numeric bound id skips both database lookups.
                txt.Value = "No service Found"
            End If
        End If
    End Sub


    Private Sub beaconProdsDataTextBox_ItemDataBound(sender As Object, e As System.EventArgs) Handles beaconProdsDataTextBox.ItemDataBound
        Dim txt As Telerik.Reporting.Processing.TextBox = TryCast(sender, Telerik.Reporting.Processing.TextBox)
        If txt IsNot Nothing AndAlso Not String.IsNullOrEmpty(txt.Value) AndAlso IsNumeric(txt.Value) Then
            Dim intBeaconProds = CType(txt.Value, Integer)
            ' Both values are single-bit masks tested with And, so any other bits in the stored
            ' value are ignored.
            Dim TM As Integer = 4
            Dim TMPro As Integer = 8
            ' TMPro is tested first, so a value with both bits set shows the higher tier: 12 (8 +
            ' 4) gives "Tow Magic Pro", 4 gives "Tow Magic", 1 gives "Unknown". Empty or
            ' non-numeric values are left as bound.
            If (intBeaconProds And TMPro) = TMPro Then
                txt.Value = "Tow Magic Pro"
            ElseIf (intBeaconProds And TM) = TM Then
                txt.Value = "Tow Magic"
            Else
                txt.Value = "Unknown"
            End If
        End If


    End Sub
End Class
