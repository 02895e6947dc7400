' Fetches the upgrade offers available for one contract from a network integration web service,
' shows them in a grid with currency-formatted amounts, and lets the user pick exactly one. On
' Load the grid and its backing DataTable are built first. GetOffers then starts a progress window
' on a second thread, looks up the service address and credentials, and calls the service. For
' NetworkID 21 it also filters offers against the cached product table and fetches usage for the
' first connection. SetOfferGridViewData fills the table and preselects a row by routing a
' synthetic click through dgvOffers_CellContentClick, which keeps the chosen Offer in objOffer.
' NetworkID, ContractInfo and the MRC options must be set before the form loads, because Load
' reads them.
Imports Calritro.View.Common
Imports Calritro.View.Common.wsNetworkIntegration

Public Class frmFetchOffer
    ''' <summary>
    ''' Backing table for the grid; its column order must match the value order of every Rows.Add
    ''' call in SetOfferGridViewData, because rows are added positionally.
    ''' </summary>
    Dim dtOffer As DataTable
    ''' <summary>
    ''' Offers kept after filtering in GetOffers; the click handler looks up the selected Offer
    ''' object here by OfferID, so it must be filled before a row can be selected.
    ''' </summary>
    Dim listOffer As List(Of Offer)
    Dim conInfo As ContractInfo
    ''' <summary>
    ''' Current selection; SetOfferGridViewData reads it to decide which row to preselect, and the
    ''' click handler replaces it.
    ''' </summary>
    Dim objOffer As Offer
    ''' <summary>
    ''' Created on the first GetOffers call and reused afterwards; its Url comes from the process
    ''' record looked up there.
    ''' </summary>
    Dim service As NetworkService
    Dim netAuth As Authentication
    Dim serAuth As Authentication

    ''' <summary>
    ''' Address and login read from the first row of tblEBusinessProcess in GetOffers, then copied
    ''' into the service Url and into serAuth.
    ''' </summary>
    Dim strWsWelsaNoNetwrokServiceURL As String = ""
    Dim strWsWelsaNoNetwrokServiceUserName As String = ""
    Dim strWsWelsaNoNetwrokServicePassword As String = ""
    ''' <summary>
    ''' Starts as an empty instance rather than Nothing, so the click handler's Is Nothing check
    ''' passes even before GetOffers assigns the service result.
    ''' </summary>
    Dim result As New BusinessObjectOutOfOffer
    ''' <summary>
    ''' Also starts as an empty instance; btnChkUsage_Click reads its BusinessObjectList and hands
    ''' it to the usage window.
    ''' </summary>
    Dim resultCTNUsage As New BusinessObjectOutOfCTNUsage
    ''' <summary>
    ''' NetworkID value that switches on the extra branch: different grid widths and hidden columns,
    ''' product-table filtering, and the usage fetch.
    ''' </summary>
    Private Const EE_NETWORK_ID As Integer = 21
    ''' <summary>
    ''' Process id passed to EBusinessProcessList on that branch; the other branch uses 13.
    ''' </summary>
    Private Const EE_EBUSINESS_PROCESS_ID As Integer = 14
    ''' <summary>
    ''' Upper bound on monthlycharge, used only when ApplyMRCThreshold is "Y" and this value is
    ''' above zero; zero or less disables the bound.
    ''' </summary>
    Private mMRC As Decimal

    Dim objCtnUsage As CTNUsage
    ''' <summary>
    ''' Only the exact value "Y" enables the MRC bound in GetOffers; any other value, including
    ''' Nothing, leaves it off.
    ''' </summary>
    Private mApplyMRCThreshold As String
#Region "Properties"
    Public Property MRC() As Decimal
        Get
            Return mMRC
        End Get
        Set(ByVal value As Decimal)
            mMRC = value
        End Set
    End Property

    Public Property ApplyMRCThreshold() As String
        Get
            Return mApplyMRCThreshold
        End Get
        Set(ByVal value As String)
            mApplyMRCThreshold = value
        End Set
    End Property

    ''' <summary>
    ''' Sent to the service's GetOffers; on the 21 branch its TransactionID, ExternalTransactionID
    ''' and first ConnectionInfo entry also fill the usage request.
    ''' </summary>
    Public Property ContractInfo() As ContractInfo
        Get
            Return conInfo
        End Get
        Set(ByVal value As ContractInfo)
            conInfo = value
        End Set
    End Property

    ''' <summary>
    ''' When a caller supplies NetworkAuth or ServiceAuth before Load, GetOffers skips building that
    ''' credential; otherwise it is built from the lookups there.
    ''' </summary>
    Public Property NetworkAuth() As Authentication
        Get
            Return netAuth
        End Get
        Set(ByVal value As Authentication)
            netAuth = value
        End Set
    End Property

    Public Property ServiceAuth() As Authentication
        Get
            Return serAuth
        End Get
        Set(ByVal value As Authentication)
            serAuth = value
        End Set
    End Property

    ''' <summary>
    ''' Set before Load to preselect the offer with the same OfferID; after a tick it holds the
    ''' matching Offer from listOffer, or Nothing when no row is ticked.
    ''' </summary>
    Public Property OfferInfo() As Offer
        Get
            Return objOffer
        End Get
        Set(ByVal value As Offer)
            objOffer = value
        End Set
    End Property

    Private mNetworkID As Integer
    ''' <summary>
    ''' Read by both SetOfferGridStyles and GetOffers during Load, so it has to be set before the
    ''' form is shown; the default 0 takes the non-21 path.
    ''' </summary>
    Public Property NetworkID() As Integer
        Get
            Return mNetworkID
        End Get
        Set(ByVal value As Integer)
            mNetworkID = value
        End Set
    End Property
#End Region
#Region "WorkFlow"
    ''' <summary>
    ''' Runs once from Load, before GetOffers; any exception is shown in a message box and the form
    ''' keeps loading.
    ''' </summary>
    Private Sub SetOfferGridStyles()
        'set control properties
        Try
            ' Creates a fresh table on each call, so calling this again drops any loaded offers.
            ' The table is bound once its columns are added, so the grid builds its columns from
            ' them. The styling loop and the DisplayIndex block below need those grid columns to
            ' already exist.
            dtOffer = New DataTable
            dgvOffers.AllowUserToAddRows = False
            dgvOffers.AllowUserToResizeColumns = False
            dgvOffers.MultiSelect = False
            dgvOffers.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            GridStyling(dgvOffers)

            AddOfferGridViewColumns()
            dgvOffers.DataSource = dtOffer

            'add column styling
            For Each gvCol As DataGridViewColumn In dgvOffers.Columns
                ' Matching is by column name, which the grid takes from the DataTable column names
                ' in AddOfferGridViewColumns, so renaming a table column silently drops its
                ' styling here.
                Select Case gvCol.Name
                    ' Only this checkbox column stays editable; every other column is read-only,
                    ' so a tick is the one change the user can make in the grid.
                    Case "Selected"
                        gvCol.Width = 25
                        gvCol.HeaderText = ""
                        gvCol.ReadOnly = False
                    Case "OfferID"
                        gvCol.Width = 75
                        gvCol.HeaderText = "Offer ID"
                        gvCol.ReadOnly = True
                    Case "OfferType"
                        gvCol.Width = 90
                        gvCol.HeaderText = "Offer Type"
                        gvCol.ReadOnly = True
                    Case "OfferDescription"
                        ' On network 21 the description widens from 130 to 450, while the handset
                        ' allowed, additional info, premium, FOC amount, airtime and offer value
                        ' columns are hidden for that network.
                        If NetworkID = EE_NETWORK_ID Then
                            gvCol.Width = 450
                        Else
                            gvCol.Width = 130
                        End If

                        gvCol.HeaderText = "Description"
                        gvCol.ReadOnly = True
                        gvCol.Resizable = DataGridViewTriState.True
                    ' Always hidden; the handset FOC flag still decides which amounts show in
                    ' SetOfferGridViewData.
                    Case "IsFreeOfCharge"
                        gvCol.Width = 110
                        gvCol.HeaderText = "Handset FOC"
                        gvCol.ReadOnly = True
                        gvCol.Visible = False
                    Case "IsHandSetAllowed"
                        gvCol.Width = 130
                        gvCol.HeaderText = "Handset Allowed"
                        gvCol.ReadOnly = True
                        If NetworkID = EE_NETWORK_ID Then gvCol.Visible = False
                    Case "ContractLength"
                        gvCol.Width = 100
                        gvCol.HeaderText = "Duration"
                        gvCol.ReadOnly = True
                    Case "OfferDetails"
                        gvCol.Width = 130
                        gvCol.HeaderText = "Additional Info"
                        gvCol.ReadOnly = True
                        If NetworkID = EE_NETWORK_ID Then gvCol.Visible = False
                    Case "Code"
                        gvCol.Width = 110
                        gvCol.HeaderText = "New Price Plan"
                        gvCol.ReadOnly = True
                    Case "CurrentPricePlanCode"
                        gvCol.Width = 110
                        gvCol.HeaderText = "Current Price Plan"
                        gvCol.ReadOnly = True
                    Case "UpgradePremium"
                        gvCol.Width = 80
                        gvCol.HeaderText = "Premium"
                        gvCol.ReadOnly = True
                        If NetworkID = EE_NETWORK_ID Then gvCol.Visible = False
                        gvCol.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    Case "FOCAmount"
                        gvCol.Width = 100
                        gvCol.HeaderText = "FOC Amount"
                        gvCol.ReadOnly = True
                        If NetworkID = EE_NETWORK_ID Then gvCol.Visible = False
                        gvCol.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    Case "AirTimeValue"
                        gvCol.Width = 110
                        gvCol.HeaderText = "Airtime Value"
                        gvCol.ReadOnly = True
                        If NetworkID = EE_NETWORK_ID Then gvCol.Visible = False
                        gvCol.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    Case "OfferValue"
                        gvCol.Width = 105
                        gvCol.HeaderText = "Offer Value"
                        gvCol.ReadOnly = True
                        If NetworkID = EE_NETWORK_ID Then gvCol.Visible = False
                        gvCol.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    Case "EarlyUpgradeFee"
                        gvCol.Width = 105
                        gvCol.HeaderText = "Early Upgrade Fee"
                        gvCol.ReadOnly = True
                        gvCol.Visible = True
                        gvCol.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    ' Always hidden; holds the early upgrade fee passed through GetUnitVAT at rate
                    ' 20.
                    Case "EarlyUpgradeFeeWithoutVat"
                        gvCol.Width = 105
                        gvCol.HeaderText = "Early Upgrade Fee Without Vat"
                        gvCol.ReadOnly = True
                        gvCol.Visible = False
                        gvCol.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                End Select
            Next

            ' Indexes are assigned in ascending order, so each assignment fills the next slot
            ' without moving the ones already placed, and the grid ends in the listed order from
            ' left to right; EarlyUpgradeFeeWithoutVat gets no index but stays hidden.
            With dgvOffers
                .Columns("Selected").DisplayIndex = 0
                .Columns("OfferType").DisplayIndex = 1
                .Columns("OfferDescription").DisplayIndex = 2
                .Columns("EarlyUpgradeFee").DisplayIndex = 3
                .Columns("IsFreeOfCharge").DisplayIndex = 4
                .Columns("IsHandSetAllowed").DisplayIndex = 5
                .Columns("ContractLength").DisplayIndex = 6
                .Columns("OfferDetails").DisplayIndex = 7
                .Columns("Code").DisplayIndex = 8
                .Columns("CurrentPricePlanCode").DisplayIndex = 9
                .Columns("OfferID").DisplayIndex = 10
                .Columns("UpgradePremium").DisplayIndex = 11
                .Columns("FOCAmount").DisplayIndex = 12
                .Columns("AirTimeValue").DisplayIndex = 13
                .Columns("OfferValue").DisplayIndex = 14
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try
    End Sub

    ''' <summary>
    ''' These names are the ones styled in SetOfferGridStyles and used by the search and
    ''' preselection filters, and this order is the positional order Rows.Add relies on. All amounts
    ''' are strings holding preformatted currency text, so sorting on them is textual.
    ''' </summary>
    Private Sub AddOfferGridViewColumns()
        dtOffer.Columns.Add("Selected", Type.GetType("System.Boolean"))
        dtOffer.Columns.Add("OfferID", Type.GetType("System.String"))
        dtOffer.Columns.Add("OfferType", Type.GetType("System.String"))
        dtOffer.Columns.Add("OfferDescription", Type.GetType("System.String"))
        dtOffer.Columns.Add("Code", Type.GetType("System.String"))
        dtOffer.Columns.Add("CurrentPricePlanCode", Type.GetType("System.String"))
        dtOffer.Columns.Add("UpgradePremium", Type.GetType("System.String"))
        dtOffer.Columns.Add("IsFreeOfCharge", Type.GetType("System.Boolean"))
        dtOffer.Columns.Add("FOCAmount", Type.GetType("System.String"))
        dtOffer.Columns.Add("IsHandSetAllowed", Type.GetType("System.String"))
        dtOffer.Columns.Add("AirTimeValue", Type.GetType("System.String"))
        dtOffer.Columns.Add("OfferValue", Type.GetType("System.String"))
        dtOffer.Columns.Add("ContractLength", Type.GetType("System.Int32"))
        dtOffer.Columns.Add("OfferDetails", Type.GetType("System.String"))
        dtOffer.Columns.Add("EarlyUpgradeFee", Type.GetType("System.String"))
        dtOffer.Columns.Add("EarlyUpgradeFeeWithoutVat", Type.GetType("System.String"))

    End Sub
    ''' <summary>
    ''' Appends one row per non-Nothing offer to the existing table, so rows from earlier calls
    ''' stay, then preselects a row. A Nothing list does nothing; an exception shows a message box
    ''' and stops the remaining offers.
    ''' </summary>
    Public Sub SetOfferGridViewData(ByVal lstOffer As List(Of Offer))
        Try

            If lstOffer Is Nothing = False Then
                For Each objRsltOffer As Offer In lstOffer
                    If objRsltOffer Is Nothing = False Then
                        Dim focAmount As String = ""
                        Dim priceIncVat As String = ""
                        Dim EarlyUpgradeFee As String
                        ' With handset allowed and free of charge, FOC amount shows and premium
                        ' shows 0; allowed but not free, premium shows and FOC shows 0; not
                        ' allowed, both show as returned. For example, allowed, FOC, FOCAmount 50
                        ' and UpgradePremium 30 give FOC 50.00 and premium 0.00.
                        If objRsltOffer.IsHandSetAllowed = True Then
                            If objRsltOffer.IsFreeOfCharge = True Then
                                ' Each amount goes through ToString and then CDec, so text that is
                                ' not a number under the current culture throws and ends the fill.
                                focAmount = formatStringToCurrency(CDec(objRsltOffer.FOCAmount.ToString))

                                priceIncVat = formatStringToCurrency(CDec("0"))
                            Else
                                focAmount = formatStringToCurrency(CDec("0"))
                                priceIncVat = formatStringToCurrency(CDec(objRsltOffer.UpgradePremium.ToString))
                            End If
                        Else
                            priceIncVat = formatStringToCurrency(CDec(objRsltOffer.UpgradePremium.ToString))
                            focAmount = formatStringToCurrency(CDec(objRsltOffer.FOCAmount.ToString))
                        End If
                        ' These three are formatted for every offer regardless of the handset
                        ' flags.
                        Dim airTimeValue As String = formatStringToCurrency(CDec(objRsltOffer.AirTimeValue.ToString))
                        Dim offerValue As String = formatStringToCurrency(CDec(objRsltOffer.OfferValue.ToString))
                        EarlyUpgradeFee = formatStringToCurrency(CDec(objRsltOffer.EarlyUpgradeFee.ToString))

                        ' The three Rows.Add calls differ only in the Code value: the price plan
                        ' code when PricePlan and its Code exist, otherwise an empty string, which
                        ' is what the empty-Code preselection below looks for.
                        If objRsltOffer.PricePlan Is Nothing = False Then
                            If objRsltOffer.PricePlan.Code Is Nothing = False Then
                                ' IsFreeOfCharge goes in as "True"/"False" text, which the Boolean
                                ' column converts. The last value is the early upgrade fee scaled
                                ' by GetUnitVAT at rate 20, so 120 becomes 100.00.
                                dtOffer.Rows.Add(False, objRsltOffer.OfferID,
                                                  objRsltOffer.OfferType.ToString,
                                                  objRsltOffer.OfferDescription,
                                                  objRsltOffer.PricePlan.Code,
                                                  objRsltOffer.CurrentPricePlanCode,
                                                  priceIncVat, objRsltOffer.IsFreeOfCharge.ToString,
                                                  focAmount,
                                                  IIf(objRsltOffer.IsHandSetAllowed.ToString = "True", "Yes", "No"),
                                                  airTimeValue,
                                                  offerValue,
                                                  objRsltOffer.ContractLength,
                                                  objRsltOffer.OfferDetails, EarlyUpgradeFee, formatStringToCurrency(GetUnitVAT(objRsltOffer.EarlyUpgradeFee, 20)))
                            Else
                                dtOffer.Rows.Add(False, objRsltOffer.OfferID,
                                                     objRsltOffer.OfferType.ToString,
                                                     objRsltOffer.OfferDescription,
                                                     "",
                                                     objRsltOffer.CurrentPricePlanCode,
                                                     priceIncVat, objRsltOffer.IsFreeOfCharge.ToString, focAmount,
                                                     IIf(objRsltOffer.IsHandSetAllowed.ToString = "True", "Yes", "No"),
                                                     airTimeValue,
                                                     offerValue,
                                                     objRsltOffer.ContractLength,
                                                     objRsltOffer.OfferDetails, EarlyUpgradeFee, formatStringToCurrency(GetUnitVAT(objRsltOffer.EarlyUpgradeFee, 20)))
                            End If
                        Else
                            dtOffer.Rows.Add(False, objRsltOffer.OfferID,
                                                 objRsltOffer.OfferType.ToString,
                                                 objRsltOffer.OfferDescription,
                                                 "",
                                                 objRsltOffer.CurrentPricePlanCode, priceIncVat, objRsltOffer.IsFreeOfCharge.ToString, focAmount,
                                                 IIf(objRsltOffer.IsHandSetAllowed.ToString = "True", "Yes", "No"),
                                                 airTimeValue,
                                                 offerValue,
                                                 objRsltOffer.ContractLength,
                                                 objRsltOffer.OfferDetails,
                                                 EarlyUpgradeFee, formatStringToCurrency(GetUnitVAT(objRsltOffer.EarlyUpgradeFee, 20)))

                        End If

                    End If
                Next
                dgvOffers.DataSource = dtOffer
                ' With no offer chosen yet, the first row whose Code is null or empty is
                ' preselected; with an offer preset through OfferInfo, the row with its OfferID
                ' is. When the filter finds nothing, no row is selected.
                If objOffer Is Nothing Then
                    Dim selectedOfferRows() As DataRow = Nothing
                    ' ISNULL maps a null Code to '' so rows without a price plan code match
                    ' whether Code is null or empty.
                    selectedOfferRows = dtOffer.Select("ISNULL(Code,'') = ''")
                    If selectedOfferRows.Length > 0 Then
                        Dim OfferRowIndex As Integer = 0
                        ' Maps the matched table row to a grid row by comparing OfferID text,
                        ' since grid and table positions can differ when the view is sorted; if no
                        ' grid row matches, index 0 is used.
                        For iRow As Integer = 0 To dtOffer.Rows.Count - 1
                            If dgvOffers.Rows(iRow).Cells("OfferID").Value.ToString = selectedOfferRows(0).Item("OfferID").ToString Then
                                OfferRowIndex = iRow
                                Exit For
                            End If
                        Next
                        ' Reuses the click handler with a synthetic event on the Selected column,
                        ' so the tick, the clearing of other ticks and the lookup into listOffer
                        ' happen as for a real click. The handler toggles, so this selects only
                        ' because rows are added with Selected False.
                        dgvOffers_CellContentClick(dgvOffers, New DataGridViewCellEventArgs(dgvOffers.Columns("Selected").Index, OfferRowIndex))
                    End If
                Else
                    Dim selectedOfferRows() As DataRow = Nothing
                    ' Single quotes in the OfferID are doubled so the filter expression stays a
                    ' valid string literal.
                    selectedOfferRows = dtOffer.Select("OfferID ='" & Replace(objOffer.OfferID, "'", "''") & "'")
                    If selectedOfferRows.Length > 0 Then
                        Dim OfferRowIndex As Integer = 0
                        For iRow As Integer = 0 To dtOffer.Rows.Count - 1
                            If dgvOffers.Rows(iRow).Cells("OfferID").Value.ToString = selectedOfferRows(0).Item("OfferID").ToString Then
                                OfferRowIndex = iRow
                                Exit For
                            End If
                        Next
                        dgvOffers_CellContentClick(dgvOffers, New DataGridViewCellEventArgs(dgvOffers.Columns("Selected").Index, OfferRowIndex))
                    End If
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try


    End Sub
#End Region
#Region "PageEvents"
    ''' <summary>
    ''' Order matters: the table and its columns must exist before GetOffers fills rows through
    ''' SetOfferGridViewData.
    ''' </summary>
    Private Sub frmFetchOffer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetOfferGridStyles()
        GetOffers()
    End Sub
#End Region

    ''' <summary>
    ''' Header clicks (negative indices) and clicks outside the Selected column are ignored. Ticking
    ''' an unticked row unticks all others, so at most one row is selected; ticking a ticked row
    ''' clears the selection and sets objOffer to Nothing.
    ''' </summary>
    Private Sub dgvOffers_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvOffers.CellContentClick
        Try
            If e.RowIndex >= 0 And e.ColumnIndex >= 0 Then
                If dgvOffers.Columns(e.ColumnIndex).Name = "Selected" Then

                    If CBool(dgvOffers.Rows(e.RowIndex).Cells("Selected").Value) = False Then
                        ' The 1 and 0 stored in the Boolean-bound cell are read back through
                        ' CBool.
                        dgvOffers.Rows(e.RowIndex).Cells("Selected").Value = 1
                        ' This temporary Offer only carries the OfferID until the lookup below
                        ' replaces it.
                        objOffer = New Offer
                        For i As Integer = 0 To dgvOffers.Rows.Count - 1
                            If dgvOffers.Rows(i).Index <> e.RowIndex Then
                                dgvOffers.Rows(i).Cells("Selected").Value = 0
                            End If
                        Next
                    Else
                        dgvOffers.Rows(e.RowIndex).Cells("Selected").Value = 0
                        objOffer = Nothing
                    End If

                    If CBool(dgvOffers.Rows(e.RowIndex).Cells("Selected").Value) = True Then
                        objOffer.OfferID = CStr(dgvOffers.Rows(e.RowIndex).Cells("OfferID").Value)
                        If result Is Nothing = False Then
                            Dim sInObj As Offer
                            ' The selected Offer is the one in listOffer with that OfferID. No
                            ' match leaves objOffer Nothing, and two offers sharing an ID make
                            ' SingleOrDefault throw, which the Catch reports.
                            sInObj = (From p As Offer In listOffer Where p.OfferID = dgvOffers.Rows(e.RowIndex).Cells("OfferID").Value Select p).SingleOrDefault()
                            objOffer = sInObj
                        End If
                    End If

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try
    End Sub
    ''' <summary>
    ''' Runs once from Load. Both branches create the service and credentials if missing, call
    ''' GetOffers on the service, and hand the kept list to SetOfferGridViewData. They differ in the
    ''' ids passed, and only the 21 branch filters against the product cache and fetches usage.
    ''' </summary>
    Private Sub GetOffers()
        Try
            ' gbAbortPregressThread is shared module-level state: cleared here before the progress
            ' thread starts, and set to True before each message box and when work ends, including
            ' in the Catch.
            gbAbortPregressThread = True
            gbAbortPregressThread = False
            gsProgressMessage = "Getting available offers ..."
            gbShowWelsaNoLog = False
            ' The progress window runs on its own thread so it can show while this thread waits on
            ' the service calls.
            Dim ThreadProgressHdl As New System.Threading.Thread(AddressOf ShowProgressWindow)
            ThreadProgressHdl.Start()

            If NetworkID = EE_NETWORK_ID Then
                If service Is Nothing Then
                    ' Only the first row of the returned table is used; an empty table throws and
                    ' the Catch shows the message.
                    Dim dsEBusinessProcess As DataSet = Common.oWS.EBusinessProcessList(EE_EBUSINESS_PROCESS_ID, cSession.DealerCode)
                    strWsWelsaNoNetwrokServiceURL = dsEBusinessProcess.Tables("tblEBusinessProcess").Rows(0)("AddressToSend").ToString
                    strWsWelsaNoNetwrokServiceUserName = dsEBusinessProcess.Tables("tblEBusinessProcess").Rows(0)("LoginID").ToString
                    strWsWelsaNoNetwrokServicePassword = dsEBusinessProcess.Tables("tblEBusinessProcess").Rows(0)("Password").ToString
                    service = New Calritro.View.Common.wsNetworkIntegration.NetworkService
                    service.Url = strWsWelsaNoNetwrokServiceURL
                End If

                If netAuth Is Nothing Then
                    Dim ds As DataSet
                    ' Only DealerID from the first integration row is copied into netAuth.
                    ds = Common.oWS.GetNetworkIntegratePassword(EE_NETWORK_ID, cSession.DealerCode)
                    netAuth = New Authentication
                    netAuth.DealerCode = ds.Tables("tblNetworkIntegDetail").Rows(0)("DealerID")
                End If

                If serAuth Is Nothing Then
                    serAuth = New Authentication
                    serAuth.DealerCode = cSession.DealerCode
                    serAuth.UserName = strWsWelsaNoNetwrokServiceUserName
                    serAuth.Password = strWsWelsaNoNetwrokServicePassword
                End If

                listOffer = New List(Of Offer)

                ' The call is skipped only when conInfo, serAuth and netAuth are all Nothing.
                If Not (conInfo Is Nothing And serAuth Is Nothing And netAuth Is Nothing) Then
                    result = service.GetOffers(EE_NETWORK_ID, conInfo, serAuth, netAuth)

                    objCtnUsage = New CTNUsage
                    objCtnUsage.TransactionID = conInfo.TransactionID
                    objCtnUsage.ApplicationNumber = conInfo.ExternalTransactionID
                    ' Only the first connection's MSISDN is sent, so usage is fetched for one
                    ' number.
                    objCtnUsage.CTN = conInfo.ConnectionInfo(0).MSISDN
                    resultCTNUsage = service.FetchCTNUsage(EE_NETWORK_ID, objCtnUsage, serAuth, netAuth)


                    ' The usage button shows only when usage rows came back; the other branch
                    ' leaves its visibility as designed.
                    If resultCTNUsage.BusinessObjectList.Count > 0 Then
                        btnChkUsage.Visible = True
                    Else
                        btnChkUsage.Visible = False
                    End If


                    If result Is Nothing = False Then
                        Dim dtProductList As DataTable = cSession.dsCache.Tables("tblProduct")
                        If result.IsError = False Then
                            ' The loop variable is a new local that hides the objOffer field, so a
                            ' selection preset in the field survives for SetOfferGridViewData.
                            For Each objOffer As Offer In result.BusinessObjectList
                                ' An offer is kept only when the cached tblProduct has a row with
                                ' ProductTypeID 2 or 3, ConnectionTypeID 2, bprepay 0 and
                                ' IntegSupplierProductCode equal to the trimmed OfferID. With the
                                ' threshold on, that row's monthlycharge must also be at most MRC,
                                ' so MRC 25 keeps a product at 20 and drops one at 30.
                                If ApplyMRCThreshold = "Y" AndAlso MRC > 0 Then
                                    Dim drProduct As DataRow() = dtProductList.Select("ProductTypeID in(2,3) And ConnectionTypeID = 2 And bprepay = 0 and IntegSupplierProductCode ='" + objOffer.OfferID.Trim.Replace("'", "''") + "' and monthlycharge <= " & MRC)
                                    If drProduct.Length > 0 Then
                                        listOffer.Add(objOffer)
                                    End If
                                Else
                                    Dim drProduct As DataRow() = dtProductList.Select("ProductTypeID in(2,3) And ConnectionTypeID = 2 And bprepay = 0 and IntegSupplierProductCode ='" + objOffer.OfferID.Trim.Replace("'", "''") + "'")
                                    If drProduct.Length > 0 Then
                                        listOffer.Add(objOffer)
                                    End If
                                End If

                            Next
                            ' An empty result still goes to SetOfferGridViewData, which then adds
                            ' no rows and selects nothing.
                            If listOffer.Count = 0 Then
                                gbAbortPregressThread = True
                                MessageBox.Show("No offers found", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End If
                            SetOfferGridViewData(listOffer)
                        Else
                            ' A service error is shown with its Status text and the method returns
                            ' early; an error without Status falls through to the end with no
                            ' message.
                            If result.Status Is Nothing = False Then
                                gbAbortPregressThread = True
                                MessageBox.Show(result.Status.ToString, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Exit Sub
                            End If
                        End If
                    End If

                End If
            Else
                ' Same setup as the branch above but with process id 13 and network id 5, and each
                ' returned offer is kept without product filtering.
                If service Is Nothing Then
                    Dim dsEBusinessProcess As DataSet = Common.oWS.EBusinessProcessList(13, cSession.DealerCode)
                    strWsWelsaNoNetwrokServiceURL = dsEBusinessProcess.Tables("tblEBusinessProcess").Rows(0)("AddressToSend").ToString
                    strWsWelsaNoNetwrokServiceUserName = dsEBusinessProcess.Tables("tblEBusinessProcess").Rows(0)("LoginID").ToString
                    strWsWelsaNoNetwrokServicePassword = dsEBusinessProcess.Tables("tblEBusinessProcess").Rows(0)("Password").ToString
                    service = New Calritro.View.Common.wsNetworkIntegration.NetworkService
                    service.Url = strWsWelsaNoNetwrokServiceURL
                End If

                If netAuth Is Nothing Then
                    Dim ds As DataSet
                    ds = Common.oWS.GetNetworkIntegratePassword(5, cSession.DealerCode)
                    netAuth = New Authentication
                    netAuth.DealerCode = ds.Tables("tblNetworkIntegDetail").Rows(0)("DealerID")
                End If

                If serAuth Is Nothing Then
                    serAuth = New Authentication
                    serAuth.DealerCode = cSession.DealerCode
                    serAuth.UserName = strWsWelsaNoNetwrokServiceUserName
                    serAuth.Password = strWsWelsaNoNetwrokServicePassword
                End If

                listOffer = New List(Of Offer)

                If Not (conInfo Is Nothing And serAuth Is Nothing And netAuth Is Nothing) Then
                    result = service.GetOffers(5, conInfo, serAuth, netAuth)
                    If result Is Nothing = False Then
                        If result.IsError = False Then

                            For Each objOffer As Offer In result.BusinessObjectList
                                listOffer.Add(objOffer)
                            Next
                            If listOffer.Count = 0 Then
                                gbAbortPregressThread = True
                                MessageBox.Show("No offers found", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End If
                            SetOfferGridViewData(listOffer)
                        Else
                            If result.Status Is Nothing = False Then
                                gbAbortPregressThread = True
                                MessageBox.Show(result.Status.ToString, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            End If

            ' Reached on success, and when the service returns Nothing or an error without Status.
            gbAbortPregressThread = True
        Catch ex As Exception
            gbAbortPregressThread = True
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try


    End Sub

    ''' <summary>
    ''' Leaves the dialog only when an offer is selected. A buyout retention offer needs the user to
    ''' confirm with OK, and Cancel keeps the dialog open. An average usage window owned by this
    ''' form is closed first, and the chosen offer remains in objOffer, readable through OfferInfo.
    ''' </summary>
    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        If objOffer Is Nothing = True Then
            MessageBox.Show("Please select an Offer to proceed")
            Exit Sub
        ElseIf objOffer.OfferType = OfferType.buyout_retention Then
            If MessageBox.Show("Please note that you cannot proceed with a buyout retention offer, as it will cause an error when connecting. Make sure the selected offer is NOT a buyout retention offer and proceed", "calritro connect", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = DialogResult.Cancel Then
                Exit Sub
            End If
        End If
        CloseFormIfLoaded("frmAverageUsage")

        Me.Close()
    End Sub
    ''' <summary>
    ''' Returns currency text using the session's symbol, two decimals, a comma group separator and
    ''' negative pattern 1, which puts the minus sign before the symbol. Symbol placement for
    ''' positive values and the decimal separator follow the current culture, so with symbol first
    ''' and a point, 1234.5 gives the symbol then 1,234.50. On failure it shows the error and
    ''' returns "".
    ''' </summary>
    Public Function formatStringToCurrency(ByVal decInput As Decimal)
        Try
            ' Visual Studio forces to set the text to cerrency format
            ' Here i'm trying to custom format the
            Dim ni As Globalization.NumberFormatInfo = CType(Globalization.NumberFormatInfo.CurrentInfo.Clone(), Globalization.NumberFormatInfo)
            ni.CurrencySymbol = cSession.CurrencySymbol
            ni.CurrencyDecimalDigits = 2
            ni.CurrencyNegativePattern = 1
            ni.CurrencyGroupSeparator = ","
            Dim result As String = decInput.ToString("c", ni)
            Return result
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return ""
        End Try
    End Function

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Multiplies the VAT-inclusive price by 100 over 100 plus the rate and rounds to two places,
    ''' midpoints away from zero, returning that figure. With price 120 and rate 20 it returns
    ''' 100.00; with 10 and rate 20 it returns 8.33.
    ''' </summary>
    Public Function GetUnitVAT(ByVal PriceIncludingVat As Decimal, ByVal pVATRate As Decimal) As Decimal
        Try
            Dim lVatAmount As Decimal = Math.Round((PriceIncludingVat * (100 / (100 + pVATRate))), 2, MidpointRounding.AwayFromZero)
            Dim lNetPrice As Decimal = PriceIncludingVat - lVatAmount
            Return lVatAmount
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Filters the bound table's default view so the grid shows rows whose Code or OfferDescription
    ''' contains the typed text. An empty box gives '%%', which matches any non-null value, and the
    ''' cast needs the DataTable bound at load.
    ''' </summary>
    Private Sub txtTarrifSearch_TextChanged(sender As Object, e As EventArgs) Handles txtTarrifSearch.TextChanged
        Dim searchText As String = EscapeLikeValue(txtTarrifSearch.Text)
        DirectCast(dgvOffers.DataSource, DataTable).DefaultView.RowFilter = String.Format("Code like '%{0}%' or OfferDescription like '%{1}%'", searchText, searchText)
    End Sub

    ''' <summary>
    ''' Brackets the RowFilter wildcard and bracket characters so they match literally, and doubles
    ''' single quotes for the string literal. For example, 50% becomes 50[%] and it's becomes it''s.
    ''' </summary>
    Private Function EscapeLikeValue(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder
        For Each c As Char In value
            Select Case c
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(c).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Runs on the thread started by GetOffers; ShowDialog blocks that thread until the progress
    ''' window closes, after which the window is disposed on the same thread.
    ''' </summary>
    Public Sub ShowProgressWindow()
        Try
            Dim thisWindow As New frmLoadingProgress
            thisWindow.StartPosition = FormStartPosition.CenterScreen
            thisWindow.ShowDialog()
            thisWindow.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub
    ''' <summary>
    ''' Open Average Call Usage(AverageUsage) Form
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnChkUsage_Click(sender As Object, e As EventArgs) Handles btnChkUsage.Click
        ' Opens the usage window only when usage rows exist and FormLoaded finds no form named
        ' frmAverageUsage; when one is found, FormLoaded brings it forward instead of opening a
        ' second.
        If resultCTNUsage.BusinessObjectList.Count > 0 Then
            If FormLoaded("frmAverageUsage") = True Then
                Exit Sub
            End If
            Dim thisWindow As New frmAverageUsage
            thisWindow.rsltCTNUsage = resultCTNUsage
            thisWindow.CalritroOwner = Me
            thisWindow.StartPosition = FormStartPosition.CenterScreen
            thisWindow.Show()
        End If

    End Sub

    ''' <summary>
    ''' Matches on each owned form's Name, not its type, and closes every owned form with that name,
    ''' leaving the others open.
    ''' </summary>
    Public Sub CloseFormIfLoaded(ByVal FormName As String)
        For Each frm As Form In Me.OwnedForms
            If FormName = frm.Name Then
                frm.Close()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Looks among the parent form's owned forms. With no parent, it looks among this form's own
    ''' owned forms. A match is restored and brought to the
    ''' front as a side effect.
    ''' </summary>
    Public Function FormLoaded(ByVal FormName As String) As Boolean
        If Not Me.ParentForm Is Nothing Then
            For Each frm As Form In Me.ParentForm.OwnedForms
                If FormName = frm.Name Then
                    frm.WindowState = FormWindowState.Normal
                    frm.BringToFront()
                    Return True
                End If
            Next
        Else
            For Each frm As Form In Me.OwnedForms
                If FormName = frm.Name Then
                    frm.WindowState = FormWindowState.Normal
                    frm.BringToFront()
                    Return True
                End If
            Next
        End If
        ' False means no form with that Name exists in whichever owned-forms list was searched.
        Return False
    End Function
End Class
