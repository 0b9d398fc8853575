' Builds a Telerik report that lists users whose product bit mask has the 4 or the 8 flag set, and
' rewrites cells as they bind. The constructor loads distinct user id, company and mask rows from
' the assistant entities and binds them as the report data source. As each detail cell binds, one
' handler turns the mask into a product label. A second replaces the user id with the display text
' of the user's single account service from a second database. A third shows a True/False flag
' from two checks on the user's rows. The last two handlers open their own contexts and query once
' per bound cell.
Imports System.Data.Objects
Imports System.Data.Objects.SqlClient

Public Partial Class TowMagic
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Bit flags tested against the mask. The label handler reads 4 as the base product and 8 as
    ''' the pro product.
    ''' </summary>
    Private _towMagicProd As Integer = 4
    Private _towMagicProProd As Integer = 8
    Public Sub New()
        InitializeComponent()


        ' ToList runs the query inside the Using block, so the data source does not depend on the
        ' disposed context. Distinct drops repeated id/company/mask triples. A mask of 12 passes
        ' both tests but is still listed once.
        Using daa As New DataEntities.DAAssistantEntities
            'get daauser fields for labels
            Dim users = daa.DAAUser _
            .Where(Function(user) user.BeaconProds.HasValue AndAlso _
                   (((user.BeaconProds.Value And _towMagicProd) = _towMagicProd) OrElse _
                    ((user.BeaconProds.Value And _towMagicProProd) = _towMagicProProd))) _
            .Select(Function(user) New With {user.User_id, user.Company, user.BeaconProds}) _
            .Distinct _
            .ToList

            'assign users as data source
            Me.DataSource = users
        End Using

    End Sub

    Private Sub beaconProdsDataTextBox_ItemDataBound(ByVal sender As Object, ByVal e As System.EventArgs) Handles beaconProdsDataTextBox.ItemDataBound
        'get beacon Prods sender
        Dim _beaconProdsTextBox As Telerik.Reporting.Processing.TextBox = TryCast(sender, Telerik.Reporting.Processing.TextBox)

        'make user it is not null
        If Not _beaconProdsTextBox Is Nothing Then
            'check for null value
            If (Not String.IsNullOrEmpty(_beaconProdsTextBox.Value) AndAlso _
               IsNumeric(_beaconProdsTextBox.Value)) Then
                ' The pro bit is tested first, so mask 12 shows "TowMagic Pro". Mask 5 has bit 4
                ' and shows "TowMagic", and mask 2 shows "Unknown". Empty or non-numeric values
                ' are left as bound.
                Dim _beaconProdsInt As Integer = CInt(_beaconProdsTextBox.Value)
                If (_beaconProdsInt And _towMagicProProd) = _towMagicProProd Then
                    _beaconProdsTextBox.Value = "TowMagic Pro"
                ElseIf (_beaconProdsInt And _towMagicProd) = _towMagicProd Then
                    _beaconProdsTextBox.Value = "TowMagic"
                Else
                    _beaconProdsTextBox.Value = "Unknown"
                End If
            End If
        End If
    End Sub

    Private Sub TextBox2_ItemDataBound(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.ItemDataBound
        'get user_id textbox 
        Dim _userIdTextBox As Telerik.Reporting.Processing.TextBox = TryCast(sender, Telerik.Reporting.Processing.TextBox)

        'make sure it is not blank
        If Not _userIdTextBox Is Nothing Then

            ' The cell holds the bound user id. A blank or non-numeric value goes straight to the
            ' bold "No service Found" text.
            If (Not String.IsNullOrEmpty(_userIdTextBox.Value) AndAlso _
                IsNumeric(_userIdTextBox.Value)) Then
                Dim _user_id As Integer = CInt(_userIdTextBox.Value)

                Using _daa As New DataEntities.DAAssistantEntities
                    'using scoping variables.. get IQueryable values for accountserviceid using userid keys into dauusermc
                    Dim _accSvcIds = _daa.DAAUserMC _
                    .Where( _
                      Function(usermc) _
                        usermc.User_ID = _user_id _
                        AndAlso _
                        usermc.AccountServiceId.HasValue _
                      ) _
                    .Select( _
                      Function(usermc) usermc.AccountServiceId _
                      ) _
                    .Distinct

                    ' _accSvcIds is a deferred query, so each Count and First call runs it against
                    ' the database again. Exactly one distinct service id is needed. Two or more
                    ' show "Multiple Services Found", and none shows "No Service Found".
                    If _accSvcIds.Count = 1 Then
                        Dim _accSvcId As Integer = _accSvcIds.First

                        'get towmagic service from the account db
                        Using _accountDb As New DataEntities.AccountDBEntities
                            Dim _accSvcs = _accountDb.AccountServices _
                            .Where(Function(accSvc) accSvc.AccountServiceId = _accSvcId) _
                            .Select(Function(accSvc) accSvc.Service.DisplayText)

                            ' The account database must also return exactly one row for that id.
                            ' Zero rows and several rows both fall to the bold "No Service Found"
                            ' text.
                            If _accSvcs.Count = 1 Then
                                _userIdTextBox.Value = _accSvcs.First
                            Else
                                'display that result is bold
                                _userIdTextBox.Style.Font.Bold = True
                                _userIdTextBox.Value = "No Service Found"
                            End If
                        End Using
                    ElseIf _accSvcIds.Count > 1 Then
                        'display that result is bold
                        _userIdTextBox.Style.Font.Bold = True
                        _userIdTextBox.Value = "Multiple Services Found"
                    Else
                        'display that result is bold
                        _userIdTextBox.Style.Font.Bold = True
                        _userIdTextBox.Value = "No Service Found"
                    End If
                End Using
            Else
                'display that result is bold
                _userIdTextBox.Style.Font.Bold = True
                _userIdTextBox.Value = "No service Found"
            End If
        End If
    End Sub

    Private Sub TextBox4_ItemDataBound(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.ItemDataBound
        'get user_id textbox 
        Dim _userIdTextBox As Telerik.Reporting.Processing.TextBox = TryCast(sender, Telerik.Reporting.Processing.TextBox)

        'make sure it is not blank
        If Not _userIdTextBox Is Nothing Then

            If (Not String.IsNullOrEmpty(_userIdTextBox.Value) AndAlso _
                IsNumeric(_userIdTextBox.Value)) Then
                Dim _user_id As Integer = CInt(_userIdTextBox.Value)

                Using _daa As New DataEntities.DAAssistantEntities
                    Dim _use_akamai As Boolean = False
                    ' If any of the user's rows has BSMC_ID above 6, the flag is set at once and
                    ' the call-log join is skipped.
                    Dim _accsvcwakamai = _daa.DAAUserMC.Where(Function(userMC) userMC.User_ID = _user_id AndAlso userMC.BSMC_ID > 6).Select(Function(userMC) userMC.UserMC_ID)
                    If _accsvcwakamai.Count > 0 Then
                        _use_akamai = True
                    Else

                        'check for akamai service
                        'get last akama call for each contractor id in user mc and see if 0 
                        Dim _accsvcwakamai2 = From log In _daa.DDCallLog _
                            Join userMc In _daa.DAAUserMC _
                            On log.Contractor_ID Equals userMc.Contractor_ID _
                            And log.BSMC_ID Equals userMc.BSMC_ID _
                            Where userMc.User_ID = _user_id AndAlso _
                            log.SourceType > 0 _
                            Select log.DDCall_ID
                        ' The join pairs log rows with the user's rows on both Contractor_ID and
                        ' BSMC_ID. Any paired log row with SourceType above 0 sets the flag.
                        If _accsvcwakamai2.Count > 0 Then
                            _use_akamai = True
                        End If
                    End If

                    If _use_akamai Then
                        'display that result is bold
                        _userIdTextBox.Style.Font.Bold = True
                    End If
                    ' The cell text becomes "True" or "False" from Boolean.ToString, in bold only
                    ' when True. Blank or non-numeric ids leave the cell unchanged, unlike the
                    ' service handler.
                    _userIdTextBox.Value = _use_akamai.ToString
                End Using

            End If
        End If
    End Sub


End Class
