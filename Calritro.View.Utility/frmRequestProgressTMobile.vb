' Runs a connection request in the background for the sale order's connections whose network value
' is 13, showing a marquee progress bar and closing itself when the worker finishes. The caller
' passes the changed sale-order dataset and a dictionary of connection IDs to network values into
' the constructor. Load starts bkwProgressTMobile, whose DoWork picks out the matching IDs and
' hands them to ConnectWelsaNoTMobile. That method builds one ConnectionInfo per connection from
' tblConnection, splits them into a batch for connection types 1 and 3 and a batch for type 2, and
' sends each batch through the web service's Connect call, saving a transaction row for each
' outcome. The outcomes are kept in fields the caller reads through SuccessfulConnection,
' SuccessfulConnPlusVendorTransactionID and IsCancelSaleOrder. CustomerCreditStatusCheck sends a
' separate vetting request with status polling and shares intReqAtt and
' strNewVendorTransactionIDOut with the connect code.
#Region "Class Specific Imports"

Imports System.Text.RegularExpressions
Imports Calritro.View.Common
Imports Calritro.View.Common.wsNetworkIntegration
Imports Calritro.View.Common.Common
Imports Calritro.View.Common.cSession


#End Region

Public Class frmRequestProgressTMobile

#Region "Class Specific Variables"

    'Variables
    Dim dsInDataset As DataSet

    Dim lstVodafoneConnectionID As List(Of String)
    ''' <summary>
    ''' Rebuilt on every DoWork run from the dictionary entries whose value is 13, so a second run
    ''' does not add duplicates.
    ''' </summary>
    Dim lstTMobileConnectionID As List(Of String)
    ''' <summary>
    ''' Connection ID (as text) mapped to a network value. It is supplied by the constructor and
    ''' only read by DoWork, which selects the keys whose value is 13.
    ''' </summary>
    Dim lstDictionaryConnectionID As Dictionary(Of String, Integer)
    ''' <summary>
    ''' Written only after a Connect call comes back with IsError: True when the message box returns
    ''' OK. It keeps its default False when every batch that was sent returned without an error.
    ''' </summary>
    Dim bIsCancelSaleOrder As Boolean
    ''' <summary>
    ''' Each entry is "ConnectionID", optionally followed by "|MSISDN" and "|ConnectionReference".
    ''' Entries are added only for lines the service reports with status 3 inside an ErrorCode 8
    ''' result. The list is created here, and the add code also re-creates it if a caller has set it
    ''' to Nothing.
    ''' </summary>
    Dim lstSuccessfulConnectionIDs As List(Of String) = New List(Of String)
    ''' <summary>
    ''' Read only by CustomerCreditStatusCheck for CustomerID, name, birthday, phone, title,
    ''' employment, email and residential status. It must be set through CustomerDatarow before that
    ''' function runs, or its first column access throws and is caught.
    ''' </summary>
    Dim drCustomer As DataRow
    Dim frm As Form

#End Region

#Region "property to get is sale order is cancelled"

    ''' <summary>
    ''' True tells the caller that a Connect batch failed outright and the user was told the sale
    ''' order will be cancelled. When that happens, ConnectWelsaNoTMobile stops early, so a later
    ''' batch is never sent.
    ''' </summary>
    Public ReadOnly Property IsCancelSaleOrder As Boolean
        Get
            Return bIsCancelSaleOrder
        End Get
    End Property

#End Region

#Region "Properties for Connection ID List "

    ''' <summary>
    ''' Backs SuccessfulConnPlusVendorTransactionID. Each entry is "ConnectionID|TransactionID",
    ''' using the TransactionID generated for the Connect batch in which that line succeeded.
    ''' </summary>
    Dim lstSucConnPlusVendorTransactionID As List(Of String) = New List(Of String)
    Public Property SuccessfulConnPlusVendorTransactionID As List(Of String)
        Get
            Return lstSucConnPlusVendorTransactionID
        End Get
        Set(ByVal value As List(Of String))
            lstSucConnPlusVendorTransactionID = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes lstSuccessfulConnectionIDs; assigning a new list replaces the one the connect code
    ''' appends to.
    ''' </summary>
    Public Property SuccessfulConnection As List(Of String)
        Get
            Return lstSuccessfulConnectionIDs
        End Get
        Set(ByVal value As List(Of String))
            lstSuccessfulConnectionIDs = value
        End Set
    End Property

#End Region

#Region "Property for customer datarow"

    ''' <summary>
    ''' The customer row that CustomerCreditStatusCheck turns into the vetting applicant, address
    ''' lookup and bank-account lookup.
    ''' </summary>
    Public Property CustomerDatarow As DataRow
        Get
            Return drCustomer
        End Get
        Set(ByVal value As DataRow)
            drCustomer = value
        End Set
    End Property

#End Region

#Region "class constructor "


    ''' <summary>
    ''' Number of status polls CustomerCreditStatusCheck makes after an "under review" answer. It is
    ''' filled from the ReSendAttempts column of eBusiness process 13 in ConnectWelsaNoTMobile, with
    ''' null read as 0, so it stays 0 until that method has run.
    ''' </summary>
    Dim intReqAtt As Integer = 0
    ''' <summary>
    ''' Shared between the two request paths. A successful CustomerCreditStatusCheck stores its
    ''' vetting transaction ID here, and ConnectWelsaNoTMobile sends this value as
    ''' ExternalTransactionID. If the value is still empty, it is filled from the first connection
    ''' that has a non-empty NetworkVendorTransactionID.
    ''' </summary>
    Dim strNewVendorTransactionIDOut As String = ""

    ''' <summary>
    ''' Keeps references to the caller's dataset and dictionary without copying them, so later
    ''' changes by the caller before Load are seen by the worker. The dataset must hold
    ''' tblConnection rows for every selected ID; tblSaleOrder and CreditCard are read only on the
    ''' paths that need them.
    ''' </summary>
    Public Sub New(ByRef dsChanges As DataSet, ByVal lstConnectionIDin As Dictionary(Of String, Integer))
        InitializeComponent()
        dsInDataset = dsChanges
        lstDictionaryConnectionID = lstConnectionIDin
    End Sub

#End Region

#Region "frmRequestProgressTMobile_Load"

    ''' <summary>
    ''' Starts the worker as soon as the form loads; the marquee style is used because the number of
    ''' steps is not known.
    ''' </summary>
    Private Sub frmRequestProgressTMobile_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pgbProgress.Style = ProgressBarStyle.Marquee
        bkwProgressTMobile.RunWorkerAsync()
    End Sub

#End Region

#Region "bkwProgress Do Work"

    ''' <summary>
    ''' Runs on the worker thread. It gathers the connection IDs for network value 13 and submits
    ''' them, and any exception is reported in a message box instead of reaching RunWorkerCompleted
    ''' as an error.
    ''' </summary>
    Private Sub bkwProgressTMobile_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bkwProgressTMobile.DoWork
        Try

            lstTMobileConnectionID = New List(Of String)

            If Not lstDictionaryConnectionID Is Nothing Then
                If lstDictionaryConnectionID.Count > 0 Then
                    For Each kvp As KeyValuePair(Of String, Integer) In lstDictionaryConnectionID
                        ' Only entries with value 13 are submitted. For example, {"10":13, "11":4,
                        ' "12":13} sends "10" and "12".
                        If kvp.Value = 13 Then
                            lstTMobileConnectionID.Add(kvp.Key)
                        End If
                    Next
                End If
            End If

            ' With no matching IDs, nothing is sent and the worker finishes at once, which closes
            ' the form.
            If lstTMobileConnectionID.Count > 0 Then
                'Connect T-Mobile Connections
                ConnectWelsaNoTMobile(lstTMobileConnectionID)
            End If

        Catch ex As Exception
            ' Errors here come from building the ID list or from ConnectWelsaNoTMobile's own
            ' rethrown failures; the form still closes afterwards through RunWorkerCompleted.
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "calritro connect")
        End Try
    End Sub

#End Region

#Region "bkwProgressTMobile_RunWorkerCompleted"

    ''' <summary>
    ''' The worker is no longer busy by the time this event is raised, so the form closes.
    ''' FormClosing would otherwise cancel any close attempted while the worker runs.
    ''' </summary>
    Private Sub bkwProgressTMobile_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bkwProgressTMobile.RunWorkerCompleted
        If bkwProgressTMobile.IsBusy = False Then
            Me.Close()
        End If
    End Sub

#End Region

#Region "tmrBkwProgress_Tick"

    ''' <summary>
    ''' Restarts the worker whenever the timer fires and no run is active; the IsBusy check stops
    ''' RunWorkerAsync from throwing on a worker that is still running.
    ''' </summary>
    Private Sub tmrBkwProgress_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrBkwProgress.Tick
        If Not bkwProgressTMobile.IsBusy Then
            pgbProgress.Style = ProgressBarStyle.Marquee
            bkwProgressTMobile.RunWorkerAsync()
        End If
    End Sub

#End Region

#Region "function for customer credit status check "

    ''' <summary>
    ''' Sends a consumer vetting request for drCustomer and returns True only when the service
    ''' answers with ErrorCode 1, either directly or after polling. On success it saves a
    ''' transaction row and stores the vetting transaction ID in strNewVendorTransactionIDOut. Every
    ''' other path leaves the function's default False as the result, including missing
    ''' configuration, "under review" answers that never resolve, service errors and exceptions.
    ''' </summary>
    Private Function CustomerCreditStatusCheck(ByRef strNewVendorTransactionID As String, ByVal intConnectionID As Integer) As Boolean
        Dim strAddressToSend As String = ""
        Dim strPassword As String = ""
        Dim strLoginID As String = ""
        Dim intRequestAttempt As Integer
        Dim oNetworkService As Calritro.View.Common.wsNetworkIntegration.NetworkService
        Dim authenticationNI As Calritro.View.Common.wsNetworkIntegration.Authentication
        Dim authentication As Calritro.View.Common.wsNetworkIntegration.Authentication
        Dim dsPassword As DataSet
        Dim transactionCreditStatusInfo As wsNetworkIntegration.ContractInfo
        Dim dsDateFilterGetCustomer As DataSet
        Dim appEBusiness() As DataRow
        Dim objBusObjectCredit As Calritro.View.Common.wsNetworkIntegration.BusinessObjectOutOfContractInfo
        Dim dtNetworkIntegTransaction As DataTable
        Dim dsNITransactionData As DataSet
        Dim intNITransactionID As Integer
        Dim dsCustomerBank As DataSet
        Dim drBank As DataRow
        Dim pay As wsNetworkIntegration.Payment
        Dim ban As wsNetworkIntegration.BankAccount


        Try

            ' Fetches the customer's data set; only its tblAddressbyObjectType table is used
            ' further down, to pick the credit-check address.
            dsDateFilterGetCustomer = Common.oWS.CustomerListAll(drCustomer("CustomerID"), cSession.DealerCode)

            Dim strVendorTransactionID As String = ""
            Dim isSuccess As Boolean = False

            ' oNetworkService is a local that has just been declared, so this branch runs on every
            ' call. The endpoint and credentials come from the cached eBusiness process row with
            ' ID 11.
            If oNetworkService Is Nothing Then

                ' Password related
                appEBusiness = cSession.EBusinessProcessList.Tables("tblEBusinessProcess").Select("EBusinessProcessID=11")

                ' Without a process 11 row, the function shows a message and returns False before
                ' anything is sent.
                If appEBusiness.Length > 0 Then
                    oNetworkService = New wsNetworkIntegration.NetworkService
                    oNetworkService.Url = appEBusiness(0)("AddressToSend").ToString

                    ' CInt throws on an empty or non-numeric ReSendAttempts; the catch at the end
                    ' then reports it and returns False.
                    intRequestAttempt = CInt(appEBusiness(0)("ReSendAttempts").ToString)

                    strAddressToSend = appEBusiness(0)("AddressToSend").ToString
                    strLoginID = appEBusiness(0)("LoginID").ToString
                    strPassword = appEBusiness(0)("Password").ToString

                Else
                    MsgBox("eBusiness process not set.", MsgBoxStyle.Information, "calritro connect")
                    Exit Function
                End If

            End If

            ' Always runs for the same reason as above. Network-integration detail type 1 supplies
            ' the user name, password and dealer ID, and Rows(0) must exist or the lookup throws.
            If authentication Is Nothing Then
                'Network Integrate Table Related
                dsPassword = Common.oWS.GetNetworkIntegratePassword(1, cSession.DealerCode)

                authentication = New Calritro.View.Common.wsNetworkIntegration.Authentication
                authentication.UserName = CType(dsPassword.Tables("tblNetworkIntegDetail").Rows(0)("UserName"), String)
                authentication.Password = CType(dsPassword.Tables("tblNetworkIntegDetail").Rows(0)("Password"), String)
                authentication.DealerCode = CType(dsPassword.Tables("tblNetworkIntegDetail").Rows(0)("DealerID"), String)
            End If

            ' A second credential set built from the session dealer code and the eBusiness login;
            ' both sets are passed to VetConsumer and QueryStatus.
            If authenticationNI Is Nothing Then
                authenticationNI = New Calritro.View.Common.wsNetworkIntegration.Authentication
                authenticationNI.DealerCode = cSession.DealerCode
                authenticationNI.UserName = strLoginID
                authenticationNI.Password = strPassword
            End If

            ' The ID is dealer code, then workstation ID, then the current tick count. For
            ' example, dealer "D100" and workstation "7" followed by an 18-digit tick count give
            ' 23 characters.
            If strVendorTransactionID Is Nothing OrElse strVendorTransactionID = "" Then
                strVendorTransactionID = authentication.DealerCode & cSession.LogedInWorkstationID & DateTime.Now.Ticks.ToString
            End If

            ' Keeps the ID to at most 25 characters. A dealer code and workstation ID that
            ' together exceed 7 characters cut off the tail of the tick count, so two calls close
            ' together can produce the same ID.
            If strVendorTransactionID.Length > 25 Then
                strVendorTransactionID = Mid(strVendorTransactionID, 1, 25)
            End If

            'Customer Information
            transactionCreditStatusInfo = New Calritro.View.Common.wsNetworkIntegration.ContractInfo
            transactionCreditStatusInfo.ConnectionsRequested = 1

            ' A null CustomerTypeID becomes 0 before parsing, so the enum member with value 0 is
            ' used. A value that matches no member makes Enum.Parse throw into the catch.
            Dim custType As Object = IIf(IsDBNull(drCustomer("CustomerTypeID")), 0, drCustomer("CustomerTypeID"))
            transactionCreditStatusInfo.ConsumerType = [Enum].Parse(GetType(CustomerType), custType)
            transactionCreditStatusInfo.OptOut = False
            transactionCreditStatusInfo.TransactionID = strVendorTransactionID

            'Applicant=Customer
            Dim objCustomer As New Customer
            ' These direct conversions throw on DBNull (for example, a missing birthday), which
            ' ends the check with False through the catch.
            objCustomer.FirstName = CStr(drCustomer("FirstName"))
            objCustomer.LastName = CStr(drCustomer("LastName"))
            objCustomer.DOB = CDate(drCustomer("BirthDay"))
            objCustomer.DOBSpecified = True
            objCustomer.Phone = CStr(drCustomer("Phone"))

            Dim serviceType As Object = IIf(IsDBNull(drCustomer("EmploymentStatusID")), 0, drCustomer("EmploymentStatusID"))
            objCustomer.Status = [Enum].Parse(GetType(EmploymentStatusType), serviceType)
            ' The title is trimmed before matching, so " Mrs " maps to Mrs, while unlisted titles
            ' map to Unknown.
            objCustomer.Title = GetTitle(CStr(drCustomer("Title").Trim))

            objCustomer.Occupation = CStr(drCustomer("EmploymentTypeID"))
            ' Email is set only when the column has text, so an empty address is sent as unset
            ' rather than as "".
            If (drCustomer("Email").Length > 0) Then
                objCustomer.Email = CStr(drCustomer("Email"))
            End If

            transactionCreditStatusInfo.Applicant = objCustomer

            'Adress

            Dim dRow() As DataRow = dsDateFilterGetCustomer.Tables("tblAddressbyObjectType").Select("bUsedForCreditCheck=1")


            ' Only the first address flagged bUsedForCreditCheck is sent. When none is flagged,
            ' CurrentAddress stays unset and the request goes out without an address.
            If dRow.Length > 0 Then ' Address for Credit Checking
                Dim drCurrentAddress As DataRow = dsDateFilterGetCustomer.Tables("tblAddressbyObjectType").Select("bUsedForCreditCheck=1")(0)
                Dim objCurrentAddress As New Address
                objCurrentAddress.AddressLine1 = CStr(drCurrentAddress("AddressLine1"))
                objCurrentAddress.AddressLine2 = CStr(drCurrentAddress("AddressLine2"))
                objCurrentAddress.PostCode = CStr(drCurrentAddress("PostCode"))
                objCurrentAddress.City = CStr(drCurrentAddress("City"))
                ' Like customer type and employment status, a null residential status becomes 0.
                Dim objectResID As Object = IIf(IsDBNull(drCustomer("ResedentialStatusID")), 0, drCustomer("ResedentialStatusID"))

                ' As with customer type, a null residential status is read as 0 before parsing.
                objCurrentAddress.Status = [Enum].Parse(GetType(ResidentialStatusType), CStr(objectResID))
                objCurrentAddress.StatusSpecified = True
                ' DurationForm counts months at the address. A value of 30 sets DateSince to 30
                ' months before now; zero or less leaves DateSinceSpecified False, so the date
                ' placed in DateSince is not sent.
                Dim intDuration As Integer = CInt(drCurrentAddress("DurationForm"))
                If intDuration > 0 Then
                    Dim dtDateSince As DateTime = DateAdd(DateInterval.Month, -intDuration, Date.Now)
                    objCurrentAddress.DateSince = dtDateSince
                    objCurrentAddress.DateSinceSpecified = True
                Else
                    objCurrentAddress.DateSince = Date.Now
                    objCurrentAddress.DateSinceSpecified = False
                End If
                transactionCreditStatusInfo.CurrentAddress = objCurrentAddress
            End If

            ''payment
            pay = New Calritro.View.Common.wsNetworkIntegration.Payment
            ' The payment method is always direct debit, while the bank account is attached only
            ' when the customer has one on file.
            pay.PaymentMethod = PaymentMethod.DirectDebit

            ban = New wsNetworkIntegration.BankAccount
            dsCustomerBank = New DataSet
            dsCustomerBank = Common.oWS.ListCustomerBankAccount(CInt(drCustomer("CustomerID")), cSession.DealerCode) '  Listing Customer Bank Account

            ' Each level is checked because the service may return no dataset, no table or no
            ' rows. Only the first account row is used.
            If Not dsCustomerBank Is Nothing Then
                If Not dsCustomerBank.Tables("tblCustomerBankAccount") Is Nothing Then
                    If dsCustomerBank.Tables("tblCustomerBankAccount").Rows.Count > 0 Then
                        drBank = dsCustomerBank.Tables("tblCustomerBankAccount").Rows(0)
                        ' Appending "" turns a DBNull column into an empty string instead of
                        ' letting CStr throw.
                        ban.AccountHolder = CStr(drBank("AccountHolder") & "")
                        ban.AccountNumber = CStr(drBank("AccountNumber") & "")
                        ban.BranchIdentifier = CStr(drBank("BankSortCode") & "")
                        pay.BankAccount = ban
                    End If
                End If
            End If

            transactionCreditStatusInfo.paymentInformation = pay

            transactionCreditStatusInfo.Dealer = authentication.DealerCode

            'Call the vetConsumer Method in the webservice
            ' Call Vet Consumer to get Status

            objBusObjectCredit = New Calritro.View.Common.wsNetworkIntegration.BusinessObjectOutOfContractInfo
            ' Vetting runs with network ID 1 and both credential sets. A Nothing result skips
            ' every branch below, so the function returns False without a message.
            objBusObjectCredit = oNetworkService.VetConsumer(1, transactionCreditStatusInfo, authenticationNI, authentication)

            If Not objBusObjectCredit Is Nothing Then
                If Not objBusObjectCredit.IsError Then

                    ' ErrorCode 6 means the application is under review, so the status is polled
                    ' with QueryStatus under the same vendor transaction ID until it changes or
                    ' the attempts run out.
                    If objBusObjectCredit.ErrorCode = 6 Then '6 for under review 
                        Dim blnIsStatusConnected As Boolean = False

                        If intRequestAttempt >= 0 Then ' Check for request attempts

                            Dim i As Integer
                            ' Runs intReqAtt times with a 5-second pause after each query that is
                            ' still code 6. For example, intReqAtt = 3 polls up to three times,
                            ' about 15 seconds in the worst case. With intReqAtt = 0, there is no
                            ' poll, and the function returns False below.
                            For i = 0 To intReqAtt - 1
                                objBusObjectCredit = New wsNetworkIntegration.BusinessObjectOutOfContractInfo
                                objBusObjectCredit = oNetworkService.QueryStatus(1, strVendorTransactionID, authenticationNI, authentication)

                                intRequestAttempt = intRequestAttempt - 1

                                If Not objBusObjectCredit Is Nothing Then
                                    If Not objBusObjectCredit.IsError Then

                                        ' Any answer other than 6 ends the polling. Code 1 falls
                                        ' through to the save below; any other code shows the
                                        ' status and returns False.
                                        If objBusObjectCredit.ErrorCode <> 6 Then
                                            If Not objBusObjectCredit.Status Is Nothing And objBusObjectCredit.ErrorCode <> 1 Then
                                                MsgBox(objBusObjectCredit.Status.ToString, MsgBoxStyle.Information, "calritro connect")
                                            End If

                                            If objBusObjectCredit.ErrorCode = 1 Then
                                                blnIsStatusConnected = True
                                                Exit For
                                            Else
                                                Exit Function
                                            End If

                                        End If

                                    Else
                                        ' A polled error answer with a status text is shown and
                                        ' ends the check with False. An error without a status
                                        ' text just moves on to the next poll.
                                        If Not objBusObjectCredit.Status Is Nothing AndAlso objBusObjectCredit.IsError = True Then
                                            MsgBox(objBusObjectCredit.Status.ToString, MsgBoxStyle.Information, "calritro connect")
                                            CustomerCreditStatusCheck = False
                                            Exit Function
                                        End If
                                    End If
                                End If
                                System.Threading.Thread.Sleep(5000) ' 5 second delay
                            Next
                        End If

                        ' Reached when every poll still returned 6 or errors without text; the
                        ' function returns False without saving anything.
                        If Not blnIsStatusConnected Then
                            Exit Function
                        End If

                    Else
                        ' For codes other than 6, the status text is shown unless the code is 1,
                        ' so a plain success is silent.
                        If Not objBusObjectCredit.Status Is Nothing And objBusObjectCredit.ErrorCode <> 1 Then
                            MsgBox(objBusObjectCredit.Status.ToString, MsgBoxStyle.Information, "calritro connect")
                        End If
                    End If

                    ' Code 1 is the only success. The vetting is recorded as a transaction row
                    ' before the ID is stored for the connect step.
                    If objBusObjectCredit.ErrorCode = 1 Then ' Insert sucessful customer id

                        dtNetworkIntegTransaction = New DataTable("tblNetworkIntegTransaction")
                        dtNetworkIntegTransaction.Columns.Add("VendorTransactionID")
                        dtNetworkIntegTransaction.Columns.Add("NetworkID")
                        dtNetworkIntegTransaction.Columns.Add("TransactionType")
                        dtNetworkIntegTransaction.Columns.Add("CustomerID")
                        dtNetworkIntegTransaction.Columns.Add("ConnectionID")
                        dtNetworkIntegTransaction.Columns.Add("NetworkStatus")
                        dtNetworkIntegTransaction.Columns.Add("LastUpdatedBy")
                        dtNetworkIntegTransaction.Columns.Add("SaleOrderID")
                        dtNetworkIntegTransaction.Columns.Add("PhoneNumber")
                        dtNetworkIntegTransaction.Columns.Add("FunctionID")


                        ' The columns are, in order: vendor transaction ID, network 1, transaction
                        ' type 1, the customer, the passed connection ID, status 1, the logged-in
                        ' employee, the first tblSaleOrder row's SaleOrderID, an empty phone
                        ' number and function 1.
                        dtNetworkIntegTransaction.Rows.Add(strVendorTransactionID,
                                                           1,
                                                           1,
                                                           drCustomer("CustomerID"),
                                                           intConnectionID,
                                                           1,
                                                           cSession.LogedInEmployeeID,
                                                           dsInDataset.Tables("tblSaleOrder").Rows(0)("SaleOrderID"),
                                                           "",
                                                           1)

                        dsNITransactionData = New DataSet
                        dsNITransactionData.Tables.Add(dtNetworkIntegTransaction)

                        ' strNewVendorTransactionIDOut is set only after the save call returns, so
                        ' a save that throws leaves it unchanged and the result False.
                        intNITransactionID = Common.oWS.SaveNetworkIntegTransaction(dsNITransactionData, cSession.DealerCode)
                        strNewVendorTransactionIDOut = strVendorTransactionID
                        CustomerCreditStatusCheck = True
                        Exit Function
                    End If
                Else
                    ' An initial vetting error with a status text is shown and returns False. An
                    ' error without text also ends with False, but silently.
                    If Not objBusObjectCredit.Status Is Nothing AndAlso objBusObjectCredit.IsError = True Then
                        MsgBox(objBusObjectCredit.Status.ToString, MsgBoxStyle.Information, "calritro connect")
                        CustomerCreditStatusCheck = False
                        Exit Function
                    End If
                End If
            End If


        Catch ex As Exception
            ' Any exception, whether from data access, enum parsing or the service call, is shown
            ' to the user and turns into a False result.
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "calritro connect")
            CustomerCreditStatusCheck = False
            Exit Function
        Finally

        End Try

    End Function

#End Region

#Region "GetTitle"

    ' Purpose : Used to get onvert string to enum type

    Private Function GetTitle(strTitle As String) As TitleType
        ' The match is exact and case-sensitive, so "Mr" maps to Mr but "mr" or "MR." fall to
        ' Unknown, and so does an empty title.
        Select Case strTitle
            Case ""
                Return TitleType.Unknown
            Case "Mr"
                Return TitleType.Mr
            Case "Mrs"
                Return TitleType.Mrs
            Case "Miss"
                Return TitleType.Miss
            Case "Ms"
                Return TitleType.Ms
            Case "Prof"
                Return TitleType.Prof
            Case "Rev"
                Return TitleType.Rev
            Case "Sir"
                Return TitleType.Sir
            Case Else
                Return TitleType.Unknown
        End Select
    End Function


#End Region

#Region "frmRequestProgressTMobile_FormClosing"

    ''' <summary>
    ''' Blocks every close while the worker runs; RunWorkerCompleted closes the form once it is
    ''' idle.
    ''' </summary>
    Private Sub frmRequestProgressTMobile_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If bkwProgressTMobile.IsBusy Then
            e.Cancel = True
        End If
    End Sub

#End Region

#Region "frmRequestProgressTMobile_Resize"

    ''' <summary>
    ''' Forces the window back to normal size whenever it is maximised.
    ''' </summary>
    Private Sub frmRequestProgressTMobile_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub

#End Region

#Region "ConnectWelsaNoTMobile"

    ''' <summary>
    ''' Builds the connection requests for the given IDs and sends them in up to two Connect calls.
    ''' Types 1 and 3 go first, then type 2. After each call it records a transaction row, collects
    ''' the per-line successes from a partial result (ErrorCode 8), and on an error result sets
    ''' bIsCancelSaleOrder and returns early. Any exception stops the rest of the work and is shown
    ''' in an error message box.
    ''' </summary>
    Private Sub ConnectWelsaNoTMobile(ByVal lstConnectionID As List(Of String))

        Try

            Dim strAddressToSend As String = ""
            Dim strPassword As String = ""
            Dim strLoginID As String = ""
            Dim dsEBusAttempts As DataSet
            Dim oNetworkService As wsNetworkIntegration.NetworkService
            Dim authentication As wsNetworkIntegration.Authentication
            Dim sNIAuth As Calritro.View.Common.wsNetworkIntegration.Authentication

            Dim dsPassword As DataSet


            ' The service local has just been declared, so this always runs: eBusiness process 13
            ' is fetched from the web service, and its first row supplies the endpoint and the
            ' eBusiness login.
            If oNetworkService Is Nothing Then

                dsEBusAttempts = Common.oWS.EBusinessProcessList(13, Common.cSession.DealerCode)

                strAddressToSend = dsEBusAttempts.Tables("tblEBusinessProcess").Rows(0)("AddressToSend").ToString
                strLoginID = dsEBusAttempts.Tables("tblEBusinessProcess").Rows(0)("LoginID").ToString
                strPassword = dsEBusAttempts.Tables("tblEBusinessProcess").Rows(0)("Password").ToString

                oNetworkService = New wsNetworkIntegration.NetworkService
                oNetworkService.Url = strAddressToSend

                ' A null ReSendAttempts becomes 0. This field is the poll count that
                ' CustomerCreditStatusCheck uses.
                intReqAtt = CInt(IIf(IsDBNull(dsEBusAttempts.Tables("tblEBusinessProcess").Rows(0)("ReSendAttempts")), 0, dsEBusAttempts.Tables("tblEBusinessProcess").Rows(0)("ReSendAttempts")))
            End If


            If authentication Is Nothing Then

                ' Network-integration detail type 5 is looked up only for its DealerID; no user
                ' name or password is set on this credential set.
                dsPassword = Common.oWS.GetNetworkIntegratePassword(5, Common.cSession.DealerCode)

                authentication = New wsNetworkIntegration.Authentication
                authentication.DealerCode = CStr(dsPassword.Tables("tblNetworkIntegDetail").Rows(0)("DealerID"))
            End If

            ' The eBusiness login and session dealer code form the second credential set passed to
            ' every Connect call.
            If sNIAuth Is Nothing Then
                sNIAuth = New Calritro.View.Common.wsNetworkIntegration.Authentication
                sNIAuth.DealerCode = cSession.DealerCode
                sNIAuth.UserName = strLoginID
                sNIAuth.Password = strPassword
            End If

            ' lstConnectInfo holds connection types 1 and 3, and lstConnectInfoNoUpFront holds
            ' type 2. Each list becomes its own Connect request with its own transaction ID.
            Dim lstConnectInfo As New List(Of ConnectionInfo)
            Dim lstConnectInfoNoUpFront As New List(Of ConnectionInfo)

            For Each connectionIDin As String In lstConnectionID

                Dim conInfo As ConnectionInfo

                ' The ID is placed unquoted in the filter expression. A connection missing from
                ' tblConnection makes (0) throw, which abandons all remaining connections through
                ' the catch.
                Dim drConnection As DataRow = dsInDataset.Tables("tblConnection").Select("ConnectionID=" & connectionIDin)(0)

                ' With a PAC number the MSISDN comes from PhoneNumberSimCard; otherwise it comes
                ' from PhoneNumber. In both cases it is left unset when the chosen column is null
                ' or empty.
                conInfo = New ConnectionInfo

                'Number
                If IIf(IsDBNull(drConnection("PACNumber")) = True, "", drConnection("PACNumber")) <> "" Then
                    If IsDBNull(drConnection("PhoneNumberSimCard")) = False AndAlso Common.IsNullOrEmpty(drConnection("PhoneNumberSimCard")) = False Then
                        conInfo.MSISDN = CStr(drConnection("PhoneNumberSimCard"))
                    End If

                Else
                    If IsDBNull(drConnection("PhoneNumber")) = False AndAlso Common.IsNullOrEmpty(drConnection("PhoneNumber")) = False Then
                        conInfo.MSISDN = CStr(drConnection("PhoneNumber"))
                    End If
                End If

                ' A null IMEI or SIM serial is sent as an empty string.
                conInfo.IMEINo = CStr(IIf(IsDBNull(drConnection("EMEINumber")), "", drConnection("EMEINumber")))

                conInfo.SimSerial = CStr(IIf(IsDBNull(drConnection("SIMSerialNumber")), "", drConnection("SIMSerialNumber")))
                Dim pp As New PricePlan
                ' Only a type 2 connection that is not prepay uses OfferID as the price plan code;
                ' every other combination uses TariffSupplierProductCode. A null bPrePay is read
                ' as False here.
                Dim isPostPayOverTheCountry = (IIf(IsDBNull(drConnection("ConnectionTypeID")), 0, drConnection("ConnectionTypeID")) = 2 And IIf(IsDBNull(drConnection("bPrePay")) = True, False, drConnection("bPrePay")) = False)

                If isPostPayOverTheCountry Then
                    pp.Code = CStr(IIf(IsDBNull(drConnection("OfferID")), "", drConnection("OfferID")))
                Else
                    pp.Code = CStr(IIf(IsDBNull(drConnection("TariffSupplierProductCode")), "", drConnection("TariffSupplierProductCode")))
                End If

                conInfo.PricePlan = pp

                ' Null payment types default to "None". Any stored text that is not a
                ' NetworkPayType member name makes Enum.Parse throw.
                conInfo.RecurringPaymentType = [Enum].Parse(GetType(wsNetworkIntegration.NetworkPayType), IIf(IsDBNull(drConnection("RecurringPaymentType")), "None", drConnection("RecurringPaymentType")))
                conInfo.UsagePaymentType = [Enum].Parse(GetType(wsNetworkIntegration.NetworkPayType), IIf(IsDBNull(drConnection("UsagePaymentType")), "None", drConnection("UsagePaymentType")))

                ' The duration comes from the session cache in two steps: MainTariffID gives the
                ' product's ProductClassID, which gives that class's ConnectionDuration. Either
                ' lookup missing its row throws.
                Dim intProductClassID As Integer = CInt(cSession.dsCache.Tables("tblProduct").Select("ProductID=" & drConnection("MainTariffID"))(0)("ProductClassID")) ' Then taking the ProductClassID
                Dim intConnectionDuration As Integer = CInt(cSession.dsCache.Tables("tblProductClass").Select("ProductClassID=" & CStr(intProductClassID))(0)("ConnectionDuration")) ' Findind the Connection Duration

                conInfo.ConnectionDuration = intConnectionDuration
                conInfo.ConnectionID = connectionIDin

                'Service Options list, a string including '~' has a seperate list
                '  CULB.MONTH01 µ CULB.MONTH02~1~
                'State of service option can be chosen through the portion inside ~, 1 then true 0 then false
                'If no state is chosen, the item will not have a string inside it
                If IIf(IsDBNull(drConnection("ServiceOptions")), "", drConnection("ServiceOptions")) <> "" Then
                    ' Entries are separated by "µ". Within an entry, the code is the leading text,
                    ' the enable flag sits between "~" marks and an optional type sits between "^"
                    ' marks. For example, "CULB.MONTH02~1~" gives code CULB.MONTH02 with
                    ' IsToBeEnabled True, and "ABC^T^~0~" gives code ABC, type T and False.
                    Dim arrServiceOptions As New List(Of ServiceOption)
                    Dim strServiceOption As String() = drConnection("ServiceOptions").ToString.Split("µ")

                    For Each ServiceOption As String In strServiceOption
                        If ServiceOption <> "" Then
                            Dim serviceOptionCode As String = ""
                            Dim serviceBoolean As String = ""
                            Dim serviceTypeString As String = ""

                            Dim serviceOptionInstance As New ServiceOption

                            If ServiceOption.Contains("~") Then

                                ' Captures the run of characters before the first "~", "/" or "^".
                                ' The trailing .+ needs at least one more character, which always
                                ' follows here because the entry contains "~".
                                Dim matchCode As Match = Regex.Match(ServiceOption, "(^[^~/^]+).+")
                                If matchCode.Success Then
                                    serviceOptionCode = matchCode.Groups(1).Value
                                    If serviceOptionCode <> "" Then
                                        serviceOptionInstance.Code = serviceOptionCode
                                    End If
                                End If

                                ' The greedy leading .* means that, with more than one "~" pair,
                                ' the capture is taken from the last possible position. Any
                                ' captured text other than "1" gives False.
                                Dim matchBoolean As Match = Regex.Match(ServiceOption, ".*~(.+)~.*")
                                If matchBoolean.Success Then
                                    serviceBoolean = matchBoolean.Groups(1).Value
                                    If serviceBoolean <> "" Then
                                        serviceOptionInstance.IsToBeEnabled = IIf(serviceBoolean = "1", True, False)
                                    End If
                                End If

                                ' The same greedy rule applies to the type, which is the text
                                ' between the last "^" pair that can match.
                                Dim matchType As Match = Regex.Match(ServiceOption, ".*\^(.+)\^.*")
                                If matchType.Success Then
                                    serviceTypeString = matchType.Groups(1).Value
                                    If serviceTypeString <> "" Then
                                        serviceOptionInstance.Type = serviceTypeString
                                    End If
                                End If

                            Else
                                ' An entry with a type but no flag is sent with IsToBeEnabled
                                ' False.
                                If ServiceOption.Contains("^") Then

                                    Dim matchCode As Match = Regex.Match(ServiceOption, "(^[^~/^]+).+")
                                    If matchCode.Success Then
                                        serviceOptionCode = matchCode.Groups(1).Value
                                        If serviceOptionCode <> "" Then
                                            serviceOptionInstance.Code = serviceOptionCode
                                        End If
                                    End If

                                    Dim matchType As Match = Regex.Match(ServiceOption, ".*\^(.+)\^.*")
                                    If matchType.Success Then
                                        serviceTypeString = matchType.Groups(1).Value
                                        If serviceTypeString <> "" Then
                                            serviceOptionInstance.Type = serviceTypeString
                                        End If
                                    End If

                                    serviceOptionInstance.IsToBeEnabled = False

                                Else
                                    ' An entry with neither marker is taken as a bare code and
                                    ' sent disabled.
                                    serviceOptionInstance.Code = ServiceOption
                                    serviceOptionInstance.IsToBeEnabled = False
                                End If

                            End If

                            arrServiceOptions.Add(serviceOptionInstance)
                        End If
                    Next
                    conInfo.ServiceOptions = arrServiceOptions.ToArray
                End If

                ' Every line is submitted as Processing; the service's reply carries the per-line
                ' outcome.
                conInfo.Status = wsNetworkIntegration.ConnectionStatusType.Processing

                ' Used below to fill the request's ExternalTransactionID when no earlier value is
                ' held.
                conInfo.NetworkVendorTransactionID = CStr(IIf(IsDBNull(drConnection("NetworkVendorTransactionID")), "", drConnection("NetworkVendorTransactionID")))

                ' Porting fields are sent only when a PAC number is present.
                If IIf(IsDBNull(drConnection("PACNumber")) = True, "", drConnection("PACNumber")) <> "" Then
                    conInfo.PACNumber = drConnection("PACNumber").ToString
                    ' A null estimated activation date is sent as the text of the default Date
                    ' value.
                    conInfo.ActivationDate = IIf(IsDBNull(drConnection("PortEstimatedActivationDate")), New Date, drConnection("PortEstimatedActivationDate")).ToString
                    conInfo.PortingMSISDN = CStr(IIf(IsDBNull(drConnection("ExistingPhoneNumberForPort")), "", drConnection("ExistingPhoneNumberForPort")))

                End If

                ' Types 1, 2 and 3 map to replacement, upgrade and new connection, and type 1
                ' splits on prepay. Type 2 or 3 with prepay, or any other type, matches no branch
                ' and leaves ConnectionType at its default.
                If IIf(IsDBNull(drConnection("ConnectionTypeID")), 0, drConnection("ConnectionTypeID")) = 1 And IIf(IsDBNull(drConnection("bPrePay")), False, drConnection("bPrePay")) = True Then 'replacement
                    conInfo.ConnectionType = wsNetworkIntegration.ConnectionType.PrePayReplacement

                ElseIf IIf(IsDBNull(drConnection("ConnectionTypeID")), 0, drConnection("ConnectionTypeID")) = 1 And IIf(IsDBNull(drConnection("bPrePay")), False, drConnection("bPrePay")) = False Then 'replacement

                    conInfo.ConnectionType = wsNetworkIntegration.ConnectionType.Replacement

                ElseIf IIf(IsDBNull(drConnection("ConnectionTypeID")), 0, drConnection("ConnectionTypeID")) = 2 And IIf(IsDBNull(drConnection("bPrePay")), False, drConnection("bPrePay")) = False Then 'upgrade

                    conInfo.ConnectionType = wsNetworkIntegration.ConnectionType.Upgrade

                ElseIf IIf(IsDBNull(drConnection("ConnectionTypeID")), 0, drConnection("ConnectionTypeID")) = 3 And IIf(IsDBNull(drConnection("bPrePay")), False, drConnection("bPrePay")) = False Then 'new

                    conInfo.ConnectionType = wsNetworkIntegration.ConnectionType.NewConnection

                End If
                ' Every line is requested with a handset.
                conInfo.HandsetOption = wsNetworkIntegration.HandsetOption.WithHandSet

                ' Only types 1, 3 and 2 are kept. A connection with any other or null type is
                ' built but never sent.
                If IIf(IsDBNull(drConnection("ConnectionTypeID")), 0, drConnection("ConnectionTypeID")) = 1 Or IIf(IsDBNull(drConnection("ConnectionTypeID")), 0, drConnection("ConnectionTypeID")) = 3 Then

                    lstConnectInfo.Add(conInfo)

                ElseIf IIf(IsDBNull(drConnection("ConnectionTypeID")), 0, drConnection("ConnectionTypeID")) = 2 Then
                    lstConnectInfoNoUpFront.Add(conInfo)
                End If

            Next

            ' First batch: connection types 1 and 3.
            If lstConnectInfo.Count > 0 Then
                Dim strReconnectionID As String = ""
                Dim strReTransactionID As String = ""
                Dim conInfoReconnect As New wsNetworkIntegration.ContractInfo

                Dim connectionInfoReconnectList As New List(Of ConnectionInfo)

                ' Each ID is put in front of the list, so IDs 10, 11 and 12 produce "12,11,10".
                ' The external ID takes the first non-empty NetworkVendorTransactionID unless a
                ' successful credit check already set it.
                For Each connectInfo As ConnectionInfo In lstConnectInfo
                    connectionInfoReconnectList.Add(connectInfo)

                    If strReconnectionID = "" Then
                        strReconnectionID = connectInfo.ConnectionID
                    Else
                        strReconnectionID = connectInfo.ConnectionID & "," & strReconnectionID
                    End If
                    If strNewVendorTransactionIDOut = "" Then
                        strNewVendorTransactionIDOut = connectInfo.NetworkVendorTransactionID
                    End If
                Next

                conInfoReconnect.ConnectionInfo = connectionInfoReconnectList.ToArray

                Dim blnIsPendingConnectionExist As Boolean = False

                ' Built the same way as the vetting ID (dealer code, workstation, ticks) and cut
                ' to 25 characters; this batch and the next one each get their own ID.
                If authentication IsNot Nothing Then
                    strReTransactionID = authentication.DealerCode & cSession.LogedInWorkstationID & DateTime.Now.Ticks.ToString

                    If strReTransactionID.Length > 25 Then
                        strReTransactionID = Mid(strReTransactionID, 1, 25)
                    End If
                End If


                conInfoReconnect.TransactionID = strReTransactionID
                conInfoReconnect.ExternalTransactionID = strNewVendorTransactionIDOut

                ' Card payment details are attached only when the caller's dataset holds a
                ' CreditCard row. The first row supplies the card and its TotalDeposit as the
                ' amount.
                If Not dsInDataset Is Nothing And Not dsInDataset.Tables("CreditCard") Is Nothing Then
                    If dsInDataset.Tables("CreditCard").Rows.Count > 0 Then
                        Dim payObjReconnect As New Payment()
                        Dim cardReconnect As New PaymentCard
                        cardReconnect.CardName = CStr(dsInDataset.Tables("CreditCard").Rows(0)("CardName"))
                        cardReconnect.CardNumber = CStr(dsInDataset.Tables("CreditCard").Rows(0)("CardNo"))
                        cardReconnect.CardTypeDetails = [Enum].Parse(GetType(CardType), CStr(dsInDataset.Tables("CreditCard").Rows(0)("CardTypeID")))
                        cardReconnect.CV2 = CStr(dsInDataset.Tables("CreditCard").Rows(0)("CSV2IssueNo"))
                        cardReconnect.HolderName = CStr(dsInDataset.Tables("CreditCard").Rows(0)("AccountHolder"))
                        cardReconnect.IssueNumber = CStr(dsInDataset.Tables("CreditCard").Rows(0)("IssueNo"))
                        cardReconnect.ValidFrom = CStr(dsInDataset.Tables("CreditCard").Rows(0)("ValidityStartDate"))
                        cardReconnect.ValidTo = CStr(dsInDataset.Tables("CreditCard").Rows(0)("ValidityEndDate"))
                        ' A null CardVerified is read as the text "False" before conversion.
                        cardReconnect.CardVerified = Convert.ToBoolean(IIf(IsDBNull(dsInDataset.Tables("CreditCard").Rows(0)("CardVerified")), "False", dsInDataset.Tables("CreditCard").Rows(0)("CardVerified")))
                        payObjReconnect.PaymentCardDetail = cardReconnect
                        payObjReconnect.Amount = CDec(dsInDataset.Tables("CreditCard").Rows(0)("TotalDeposit"))
                        conInfoReconnect.paymentInformation = payObjReconnect
                    End If
                End If

                Dim newResultreconnect As Calritro.View.Common.wsNetworkIntegration.BusinessObjectOutOfContractInfo
                ' Connect runs with network ID 5. A Nothing result makes the IsError check below
                ' throw, which the outer catch reports.
                newResultreconnect = oNetworkService.Connect(5, conInfoReconnect, sNIAuth, authentication)

                Dim dtNetworkIntegTransaction As New DataTable("tblNetworkIntegTransaction")

                dtNetworkIntegTransaction.Columns.Add("VendorTransactionID")
                dtNetworkIntegTransaction.Columns.Add("NetworkID")
                dtNetworkIntegTransaction.Columns.Add("TransactionType")
                dtNetworkIntegTransaction.Columns.Add("CustomerID")
                dtNetworkIntegTransaction.Columns.Add("ConnectionID")
                dtNetworkIntegTransaction.Columns.Add("NetworkStatus")
                dtNetworkIntegTransaction.Columns.Add("LastUpdatedBy")
                dtNetworkIntegTransaction.Columns.Add("SaleOrderID")
                dtNetworkIntegTransaction.Columns.Add("PhoneNumber")
                dtNetworkIntegTransaction.Columns.Add("FunctionID")
                dtNetworkIntegTransaction.Columns.Add("RequestedConnectionIDs")

                ' A non-error reply is recorded with transaction type 2, network status 6 and
                ' function 2, together with the comma-joined requested connection IDs.
                If newResultreconnect.IsError = False Then
                    dtNetworkIntegTransaction.Rows.Add(
                                                            conInfoReconnect.TransactionID,
                                                            "0",
                                                            "2",
                                                            "0",
                                                            "0",
                                                            "6",
                                                            "0",
                                                            "0",
                                                            "",
                                                            "2",
                                                            strReconnectionID)

                    Dim dsNITransactionDatain As New DataSet
                    dsNITransactionDatain.Tables.Add(dtNetworkIntegTransaction)
                    Dim intNITransactionIDin As Integer = Common.oWS.SaveNetworkIntegTransaction(dsNITransactionDatain, cSession.DealerCode)
                End If

                ' ErrorCode 8 means only some lines connected. Each returned contract is walked
                ' line by line to pick out the successes.
                If newResultreconnect.ErrorCode = 8 Then ' Could not connect all lines 8

                    For Each bo As wsNetworkIntegration.ContractInfo In newResultreconnect.BusinessObjectList

                        Dim iConCountReconnect As Integer = bo.ConnectionInfo.Length - 1 ' Get the number of records
                        For i As Integer = 0 To iConCountReconnect
                            ' The reply line at position i is matched to the sent line at the same
                            ' position. Only the sent ConnectionID is used, so this relies on the
                            ' reply keeping the request's order.
                            If bo.ConnectionInfo(i).Status = 3 Then 'successful

                                If lstSuccessfulConnectionIDs Is Nothing Then
                                    lstSuccessfulConnectionIDs = New List(Of String)
                                End If
                                ' For example, connection 45 with MSISDN M and reference R gives
                                ' "45|M|R". An empty MSISDN gives "45|R", and both empty give
                                ' "45".
                                lstSuccessfulConnectionIDs.Add(conInfoReconnect.ConnectionInfo(i).ConnectionID & IIf(Common.IsNullOrEmpty(bo.ConnectionInfo(i).MSISDN), "", "|" & bo.ConnectionInfo(i).MSISDN) & IIf(Common.IsNullOrEmpty(bo.ConnectionReference), "", "|" & bo.ConnectionReference))
                                lstSucConnPlusVendorTransactionID.Add(conInfoReconnect.ConnectionInfo(i).ConnectionID & "|" + conInfoReconnect.TransactionID)
                            Else
                                ' faild connection
                            End If
                            ' Set for every reply line, whether or not it succeeded, so any
                            ' partial result produces the pending row below.
                            blnIsPendingConnectionExist = True
                        Next

                    Next
                End If
                ' An error reply shows its status with a cancellation note and sets the cancel
                ' flag. Returning here means the second batch, and the pending row, are skipped.
                If newResultreconnect.IsError = True Then
                    Dim strTotalStatus As String = ""

                    strTotalStatus = newResultreconnect.Status & vbNewLine & "Sale Order will be cancelled."

                    If (MessageBox.Show(strTotalStatus, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.OK) Then
                        bIsCancelSaleOrder = True
                    Else
                        bIsCancelSaleOrder = False
                    End If
                    Exit Sub
                End If

                ' After a partial result, a row with function 3 is saved under the batch's
                ' transaction ID; all its other fields are zero or empty.
                If blnIsPendingConnectionExist = True Then
                    Dim dtNetworkIntegTransactionpending As New DataTable("tblNetworkIntegTransaction")

                    dtNetworkIntegTransactionpending.Columns.Add("VendorTransactionID")
                    dtNetworkIntegTransactionpending.Columns.Add("NetworkID")
                    dtNetworkIntegTransactionpending.Columns.Add("TransactionType")
                    dtNetworkIntegTransactionpending.Columns.Add("CustomerID")
                    dtNetworkIntegTransactionpending.Columns.Add("ConnectionID")
                    dtNetworkIntegTransactionpending.Columns.Add("NetworkStatus")
                    dtNetworkIntegTransactionpending.Columns.Add("LastUpdatedBy")
                    dtNetworkIntegTransactionpending.Columns.Add("SaleOrderID")
                    dtNetworkIntegTransactionpending.Columns.Add("PhoneNumber")
                    dtNetworkIntegTransactionpending.Columns.Add("FunctionID")

                    dtNetworkIntegTransactionpending.Rows.Add(
                           conInfoReconnect.TransactionID,
                           "0",
                           "0",
                           "0",
                           "0",
                           "0",
                           "0",
                           "0",
                           "",
                           "3")

                    Dim dsNITransactionDatain As New DataSet
                    dsNITransactionDatain.Tables.Add(dtNetworkIntegTransactionpending)
                    Dim intNITransactionIDin As Integer = Common.oWS.SaveNetworkIntegTransaction(dsNITransactionDatain, cSession.DealerCode)
                End If

            End If


            ' Second batch: type 2 connections, handled exactly like the first. It keeps the
            ' external ID chosen earlier and generates a fresh transaction ID.
            If lstConnectInfoNoUpFront.Count > 0 Then
                Dim strReconnectionID As String = ""
                Dim strReTransactionID As String = ""
                Dim conInfoReconnect As New wsNetworkIntegration.ContractInfo

                Dim connectionInfoReconnectList As New List(Of ConnectionInfo)

                For Each connectInfo As ConnectionInfo In lstConnectInfoNoUpFront
                    connectionInfoReconnectList.Add(connectInfo)

                    If strReconnectionID = "" Then
                        strReconnectionID = connectInfo.ConnectionID
                    Else
                        strReconnectionID = connectInfo.ConnectionID & "," & strReconnectionID
                    End If
                    ' Only checked when the first batch was empty or found no non-empty vendor ID,
                    ' because the field is shared.
                    If strNewVendorTransactionIDOut = "" Then
                        strNewVendorTransactionIDOut = connectInfo.NetworkVendorTransactionID
                    End If
                Next

                conInfoReconnect.ConnectionInfo = connectionInfoReconnectList.ToArray

                Dim blnIsPendingConnectionExist As Boolean = False

                If authentication IsNot Nothing Then
                    strReTransactionID = authentication.DealerCode & cSession.LogedInWorkstationID & DateTime.Now.Ticks.ToString

                    If strReTransactionID.Length > 25 Then
                        strReTransactionID = Mid(strReTransactionID, 1, 25)
                    End If
                End If


                conInfoReconnect.TransactionID = strReTransactionID
                conInfoReconnect.ExternalTransactionID = strNewVendorTransactionIDOut

                If Not dsInDataset Is Nothing And Not dsInDataset.Tables("CreditCard") Is Nothing Then
                    If dsInDataset.Tables("CreditCard").Rows.Count > 0 Then
                        Dim payObjReconnect As New Payment()
                        Dim cardReconnect As New PaymentCard
                        cardReconnect.CardName = CStr(dsInDataset.Tables("CreditCard").Rows(0)("CardName"))
                        cardReconnect.CardNumber = CStr(dsInDataset.Tables("CreditCard").Rows(0)("CardNo"))
                        cardReconnect.CardTypeDetails = [Enum].Parse(GetType(CardType), CStr(dsInDataset.Tables("CreditCard").Rows(0)("CardTypeID")))
                        cardReconnect.CV2 = CStr(dsInDataset.Tables("CreditCard").Rows(0)("CSV2IssueNo"))
                        cardReconnect.HolderName = CStr(dsInDataset.Tables("CreditCard").Rows(0)("AccountHolder"))
                        cardReconnect.IssueNumber = CStr(dsInDataset.Tables("CreditCard").Rows(0)("IssueNo"))
                        cardReconnect.ValidFrom = CStr(dsInDataset.Tables("CreditCard").Rows(0)("ValidityStartDate"))
                        cardReconnect.ValidTo = CStr(dsInDataset.Tables("CreditCard").Rows(0)("ValidityEndDate"))
                        cardReconnect.CardVerified = Convert.ToBoolean(IIf(IsDBNull(dsInDataset.Tables("CreditCard").Rows(0)("CardVerified")), "False", dsInDataset.Tables("CreditCard").Rows(0)("CardVerified")))
                        payObjReconnect.PaymentCardDetail = cardReconnect
                        payObjReconnect.Amount = CDec(dsInDataset.Tables("CreditCard").Rows(0)("TotalDeposit"))
                        conInfoReconnect.paymentInformation = payObjReconnect
                    End If
                End If

                Dim newResultreconnect As Calritro.View.Common.wsNetworkIntegration.BusinessObjectOutOfContractInfo
                ' Same network ID and credentials as the first batch.
                newResultreconnect = oNetworkService.Connect(5, conInfoReconnect, sNIAuth, authentication)

                Dim dtNetworkIntegTransaction As New DataTable("tblNetworkIntegTransaction")

                dtNetworkIntegTransaction.Columns.Add("VendorTransactionID")
                dtNetworkIntegTransaction.Columns.Add("NetworkID")
                dtNetworkIntegTransaction.Columns.Add("TransactionType")
                dtNetworkIntegTransaction.Columns.Add("CustomerID")
                dtNetworkIntegTransaction.Columns.Add("ConnectionID")
                dtNetworkIntegTransaction.Columns.Add("NetworkStatus")
                dtNetworkIntegTransaction.Columns.Add("LastUpdatedBy")
                dtNetworkIntegTransaction.Columns.Add("SaleOrderID")
                dtNetworkIntegTransaction.Columns.Add("PhoneNumber")
                dtNetworkIntegTransaction.Columns.Add("FunctionID")
                dtNetworkIntegTransaction.Columns.Add("RequestedConnectionIDs")

                If newResultreconnect.IsError = False Then
                    dtNetworkIntegTransaction.Rows.Add(
                                                            conInfoReconnect.TransactionID,
                                                            "0",
                                                            "2",
                                                            "0",
                                                            "0",
                                                            "6",
                                                            "0",
                                                            "0",
                                                            "",
                                                            "2",
                                                            strReconnectionID)

                    Dim dsNITransactionDatain As New DataSet
                    dsNITransactionDatain.Tables.Add(dtNetworkIntegTransaction)
                    Dim intNITransactionIDin As Integer = Common.oWS.SaveNetworkIntegTransaction(dsNITransactionDatain, cSession.DealerCode)
                End If

                ' The partial result is walked as for the first batch, and successes are appended
                ' after any from that batch.
                If newResultreconnect.ErrorCode = 8 Then ' Could not connect all lines 8

                    For Each bo As wsNetworkIntegration.ContractInfo In newResultreconnect.BusinessObjectList

                        Dim iConCountReconnect As Integer = bo.ConnectionInfo.Length - 1 ' Get the number of records
                        For i As Integer = 0 To iConCountReconnect
                            If bo.ConnectionInfo(i).Status = 3 Then 'successful

                                If lstSuccessfulConnectionIDs Is Nothing Then
                                    lstSuccessfulConnectionIDs = New List(Of String)
                                End If
                                lstSuccessfulConnectionIDs.Add(conInfoReconnect.ConnectionInfo(i).ConnectionID & IIf(Common.IsNullOrEmpty(bo.ConnectionInfo(i).MSISDN), "", "|" & bo.ConnectionInfo(i).MSISDN) & IIf(Common.IsNullOrEmpty(bo.ConnectionReference), "", "|" & bo.ConnectionReference))

                                lstSucConnPlusVendorTransactionID.Add(conInfoReconnect.ConnectionInfo(i).ConnectionID & "|" + conInfoReconnect.TransactionID)
                            Else
                                ' faild connection
                            End If
                            blnIsPendingConnectionExist = True
                        Next

                    Next
                End If
                ' An error reply here also sets the cancel flag after the message, even when the
                ' first batch succeeded.
                If newResultreconnect.IsError = True Then
                    Dim strTotalStatus As String = ""

                    strTotalStatus = newResultreconnect.Status & vbNewLine & "Sale Order will be cancelled."

                    If (MessageBox.Show(strTotalStatus, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.OK) Then
                        bIsCancelSaleOrder = True
                    Else
                        bIsCancelSaleOrder = False
                    End If
                    Exit Sub
                End If

                ' The pending row for this batch's transaction ID uses the same layout as in the
                ' first batch.
                If blnIsPendingConnectionExist = True Then
                    Dim dtNetworkIntegTransactionpending As New DataTable("tblNetworkIntegTransaction")

                    dtNetworkIntegTransactionpending.Columns.Add("VendorTransactionID")
                    dtNetworkIntegTransactionpending.Columns.Add("NetworkID")
                    dtNetworkIntegTransactionpending.Columns.Add("TransactionType")
                    dtNetworkIntegTransactionpending.Columns.Add("CustomerID")
                    dtNetworkIntegTransactionpending.Columns.Add("ConnectionID")
                    dtNetworkIntegTransactionpending.Columns.Add("NetworkStatus")
                    dtNetworkIntegTransactionpending.Columns.Add("LastUpdatedBy")
                    dtNetworkIntegTransactionpending.Columns.Add("SaleOrderID")
                    dtNetworkIntegTransactionpending.Columns.Add("PhoneNumber")
                    dtNetworkIntegTransactionpending.Columns.Add("FunctionID")

                    dtNetworkIntegTransactionpending.Rows.Add(
                           conInfoReconnect.TransactionID,
                           "0",
                           "0",
                           "0",
                           "0",
                           "0",
                           "0",
                           "0",
                           "",
                           "3")

                    Dim dsNITransactionDatain As New DataSet
                    dsNITransactionDatain.Tables.Add(dtNetworkIntegTransactionpending)
                    Dim intNITransactionIDin As Integer = Common.oWS.SaveNetworkIntegTransaction(dsNITransactionDatain, cSession.DealerCode)
                End If
            End If

        Catch ex As Exception
            ' Any exception, from data lookups, enum parsing, the service calls or the saves, ends
            ' processing here. Lines already sent and recorded stay recorded.
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


#End Region


End Class
