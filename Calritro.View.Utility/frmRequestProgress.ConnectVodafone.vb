' Sends a batch of selected connections to a network integration web service and records the
' outcome. Connection rows from the form's dataset are turned into ConnectionInfo objects and
' split by ConnectionTypeID into new connections and upgrades. New connections go out together in
' one Connect call under a single transaction ID, while each upgrade is sent on its own. Replies
' are then polled with QueryStatus or QueryUpgradeStatus up to a configured number of times. Every
' step is logged through SaveNetworkIntegTransaction, and activated connection IDs are added to
' the shared lists lstSuccessfulConnectionIDs and lstSucConnPlusVendorTransactionID.
Imports Calritro.View.Common
Imports System.Threading
Imports Microsoft.Office.Core
Imports Calritro.View.Common.Common.MessageClass
Imports System.Web
Imports System.Collections.Generic
Imports AODL.Document
Imports AODL.Document.Content
Imports Calritro.Presenter
Imports AODL.Document.Content.Tables
Imports System.Security.Cryptography
Imports Word = Microsoft.Office.Interop.Word

Partial Public Class frmRequestProgress
    Inherits frmBase


#Region "Public Methods"


    ''' <summary>
    ''' Takes connection IDs as strings and reads their rows from dsInDataset, customer details from
    ''' drCustomer, and product data from cSession.dsCache. It writes intReqAtt,
    ''' strNewVendorTransactionIDOut and the two success lists, which are fields shared with the
    ''' rest of the form. lstSuccessfulConnectionIDs is created here when needed, but
    ''' lstSucConnPlusVendorTransactionID is never created here, so it must already exist before a
    ''' success is recorded. Any failure shows a message box and returns without a result value, so
    ''' callers learn the outcome only from the shared lists.
    ''' </summary>
    Private Sub ConnectWelsaNoVodafone(ByVal lstConnectionID As List(Of String))
        Try
            Dim URL As DataSet
            Dim Login As DataSet
            Dim WelsaNoUrl As String = ""
            Dim TPointlogin As String = ""
            Dim WelsaNoPwd As String = ""
            Dim svcConnect As wsNetworkIntegration.NetworkService
            Dim svcAuth As wsNetworkIntegration.Authentication
            Dim svcLogin As wsNetworkIntegration.Authentication

            ' svcConnect is a local declared without a value, so it is Nothing at this point and
            ' the service is set up again on every call. The first row returned by
            ' EBusinessProcessList for the dealer supplies the endpoint URL, the login, the
            ' password and the retry count; an empty table throws and lands in the Catch.
            If svcConnect Is Nothing Then
                URL = oWS.EBusinessProcessList(11, cSession.DealerCode)
                WelsaNoUrl = URL.Tables("tblEBusinessProcess").Rows(0)("AddressToSend").ToString
                TPointlogin = URL.Tables("tblEBusinessProcess").Rows(0)("LoginID").ToString
                WelsaNoPwd = URL.Tables("tblEBusinessProcess").Rows(0)("Password").ToString

                svcConnect = New wsNetworkIntegration.NetworkService
                svcConnect.Url = WelsaNoUrl
                svcConnect.Timeout = 300000
                ' A null ReSendAttempts becomes 0, which means the polling loops further down make
                ' no queries at all.
                intReqAtt = IIf(IsDBNull(URL.Tables("tblEBusinessProcess").Rows(0)("ReSendAttempts")), 0, URL.Tables("tblEBusinessProcess").Rows(0)("ReSendAttempts"))
            End If

            If svcAuth Is Nothing Then
                ' This second credential set comes from the network integration password table for
                ' the dealer, not from the process row above. Both credential objects are passed
                ' on every service call.
                Login = oWS.GetNetworkIntegratePassword(1, cSession.DealerCode)
                svcAuth = New wsNetworkIntegration.Authentication
                svcAuth.UserName = CStr(Login.Tables("tblNetworkIntegDetail").Rows(0)("UserName"))
                svcAuth.Password = CStr(Login.Tables("tblNetworkIntegDetail").Rows(0)("Password"))
                svcAuth.DealerCode = CStr(Login.Tables("tblNetworkIntegDetail").Rows(0)("DealerID"))
            End If
            ' svcLogin pairs the session dealer code with the login and password read from the
            ' process row, whereas svcAuth takes its dealer code from the password table.
            If svcLogin Is Nothing Then
                svcLogin = New wsNetworkIntegration.Authentication
                svcLogin.DealerCode = cSession.DealerCode
                svcLogin.UserName = TPointlogin
                svcLogin.Password = WelsaNoPwd
            End If

            ' Each connection goes into exactly one of these lists, according to its
            ' ConnectionTypeID.
            Dim lstConnectionInfoNew As New List(Of wsNetworkIntegration.ConnectionInfo)
            Dim lstConnectionInfoUpgrade As New List(Of wsNetworkIntegration.ConnectionInfo)

            For Each strConnectionID As String In lstConnectionID
                ' The ID is concatenated straight into the Select filter, so it must be numeric
                ' text. If no row matches, the index (0) throws.
                Dim rowConnection As DataRow = dsInDataset.Tables("tblConnection").Select("ConnectionID=" & strConnectionID)(0)
                Dim ConnectionInfo As New wsNetworkIntegration.ConnectionInfo
                ' When the phone number is null or empty, MSISDN stays unset. A ported connection
                ' overwrites it further down.
                If Not IsDBNull(rowConnection("PhoneNumber")) AndAlso Not Common.IsNullOrEmpty(rowConnection("PhoneNumber")) Then
                    ConnectionInfo.MSISDN = rowConnection("PhoneNumber")
                End If
                ConnectionInfo.IMEINo = IIf(IsDBNull(rowConnection("EMEINumber")), "", rowConnection("EMEINumber"))
                ConnectionInfo.SimSerial = IIf(IsDBNull(rowConnection("SIMSerialNumber")), "", rowConnection("SIMSerialNumber"))
                ConnectionInfo.Tarrif = IIf(IsDBNull(rowConnection("TariffSupplierProductCode")), "", rowConnection("TariffSupplierProductCode"))
                ' The duration is found through a chain of lookups: MainTariffID gives a product,
                ' its ProductClassID gives a product class, and that class holds
                ' ConnectionDuration. For example, tariff 40 in class 3 with ConnectionDuration 24
                ' sends 24. A missing product or class throws.
                Dim intProductTypeID As Integer = cSession.dsCache.Tables("tblProduct").Select("ProductID=" & rowConnection("MainTariffID"))(0)("ProductClassID")
                Dim intConnectionDuration As Integer = cSession.dsCache.Tables("tblProductClass").Select("ProductClassID=" & intProductTypeID)(0)("ConnectionDuration")
                ConnectionInfo.ConnectionDuration = intConnectionDuration
                ConnectionInfo.ConnectionID = strConnectionID
                ' ServiceOptions holds codes separated by "µ", and the empty pieces are dropped.
                ' For example, "µA1µµB2" becomes SOCS {"A1","B2"}. When ServiceOptions is empty,
                ' SOCS is left unset.
                If IIf(IsDBNull(rowConnection("ServiceOptions")), "", rowConnection("ServiceOptions")) <> "" Then
                    Dim lstSocs As New List(Of String)
                    Dim arrSocs As String() = (rowConnection("ServiceOptions").ToString.Split("µ"))
                    For Each strSoc As String In arrSocs
                        If strSoc <> "" Then
                            lstSocs.Add(strSoc)
                        End If
                    Next
                    ConnectionInfo.SOCS = lstSocs.ToArray
                End If
                ConnectionInfo.Status = wsNetworkIntegration.ConnectionStatusType.Active

                ConnectionInfo.Status = wsNetworkIntegration.ConnectionStatusType.ToBeActivated
                ConnectionInfo.ActivationDate = DateTime.Now
                ConnectionInfo.NetworkVendorTransactionID = IIf(IsDBNull(rowConnection("NetworkVendorTransactionID")), "", rowConnection("NetworkVendorTransactionID"))

                ' For a port, the PAC and the estimated activation date travel together in
                ' PACNumber as "PAC|date", and the current time is used when no date is stored.
                ' The new-connection path splits this value apart again. MSISDN is replaced by the
                ' number being ported.
                If IIf(IsDBNull(rowConnection("PACNumber")), "", rowConnection("PACNumber")) <> "" Then
                    ConnectionInfo.PACNumber = rowConnection("PACNumber").ToString & "|" & IIf(IsDBNull(rowConnection("PortEstimatedActivationDate")), DateTime.Now, rowConnection("PortEstimatedActivationDate")).ToString
                    ConnectionInfo.MSISDN = IIf(IsDBNull(rowConnection("ExistingPhoneNumberForPort")), "", rowConnection("ExistingPhoneNumberForPort"))
                End If

                ' Rows whose ConnectionTypeID is neither 1 nor 2 are dropped without any message.
                If rowConnection("ConnectionTypeID") = 1 Then
                    lstConnectionInfoNew.Add(ConnectionInfo)
                ElseIf rowConnection("ConnectionTypeID") = 2 Then
                    lstConnectionInfoUpgrade.Add(ConnectionInfo)
                End If
            Next

            ' All new connections share one ContractInfo. Their IDs are also joined into one
            ' string that is logged as RequestedConnectionIDs.
            If lstConnectionInfoNew.Count > 0 Then
                Dim strConnectionID As String = ""
                Dim bojbNew As New wsNetworkIntegration.ContractInfo
                Dim lstBoj As New List(Of wsNetworkIntegration.ConnectionInfo)

                For Each objConn As wsNetworkIntegration.ConnectionInfo In lstConnectionInfoNew
                    lstBoj.Add(objConn)
                    ' Each ID is prepended, so IDs 10, 11 and 12 give "12,11,10".
                    If strConnectionID = "" Then
                        strConnectionID = objConn.ConnectionID
                    Else
                        strConnectionID = objConn.ConnectionID & "," & strConnectionID
                    End If

                    ' The packed "PAC|date" value is split into a PortingInfo, and PACNumber is
                    ' cut back to the bare PAC. The contract holds a single PortingInfo, so when
                    ' several connections are ported, the last one in the list is the one sent.
                    If IIf(objConn.PACNumber Is Nothing, "", objConn.PACNumber) <> "" Then
                        Dim portInfo As New wsNetworkIntegration.PortingInfo
                        portInfo.PACNumber = objConn.PACNumber.Split("|")(0)
                        portInfo.PortingDate = objConn.PACNumber.Split("|")(1)
                        bojbNew.PortingInfo = portInfo
                        objConn.PACNumber = objConn.PACNumber.Split("|")(0)
                    End If
                    ' The transaction ID comes from the first connection processed while the
                    ' shared field is empty. If an earlier call already set the field, that
                    ' earlier value is kept and reused.
                    If strNewVendorTransactionIDOut = "" Then
                        strNewVendorTransactionIDOut = objConn.NetworkVendorTransactionID

                        Dim dsLoadDetails As DataSet
                        dsLoadDetails = oWS.GetNetworkIntegTransaction(0, strNewVendorTransactionIDOut, 0, 0, 0, 0, 0, "", 0, cSession.DealerCode)

                        If dsLoadDetails IsNot Nothing Then

                            ' The credit check runs only when no transaction has been stored for
                            ' this ID yet. A failed check leaves the whole method before anything
                            ' is sent.
                            If dsLoadDetails.Tables("tblNetworkIntegTransaction").Rows.Count = 0 Then
                                Dim CustomerCreditStatusCheck As Boolean
                                Dim CustomerCreditStatus As String = ""
                                CustomerCreditStatusCheck = Me.CustomerCreditStatusCheck(CustomerCreditStatus, objConn.ConnectionID)
                                If CustomerCreditStatusCheck = False Then
                                    Exit Sub
                                End If
                            End If
                        End If
                    End If
                Next
                bojbNew.ConnectionInfo = lstBoj.ToArray
                Dim blnSuccessfulConnectionExists As Boolean = False
                bojbNew.TransactionID = strNewVendorTransactionIDOut

                ' Rows.Add further down fills these columns by position, so the order of the
                ' values must match the order of the columns added here.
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
                Dim dsNetworkIntegTransaction As DataSet
                dsNetworkIntegTransaction = oWS.GetNetworkIntegTransaction(0, bojbNew.TransactionID, 0, 0, 0, 0, 0, "", 0, cSession.DealerCode)
                ' If this transaction was already stored with TransactionType 2, Connect is
                ' skipped and control jumps straight into the polling block at ConnEnd.
                If dsNetworkIntegTransaction.Tables("tblNetworkIntegTransaction").Rows.Count > 0 Then
                    If dsNetworkIntegTransaction.Tables("tblNetworkIntegTransaction").Rows(0).Item("TransactionType") = 2 Then
                        GoTo ConnEnd
                    End If
                End If
                Dim objReply As wsNetworkIntegration.BusinessObjectOutOfContractInfo
                ' The leading 1 and both credential sets are passed in the same way to Connect and
                ' to QueryStatus.
                objReply = svcConnect.Connect(1, bojbNew, svcLogin, svcAuth)
                If objReply.IsError <> True Then
                    ' By position, this row stores VendorTransactionID as the transaction ID,
                    ' TransactionType 2, NetworkStatus 6, FunctionID 2 and RequestedConnectionIDs
                    ' as the joined list, with zeros and blanks elsewhere. A row is saved only
                    ' when the reply is not an error.
                    dtNetworkIntegTransaction.Rows.Add(bojbNew.TransactionID, 0, 2, 0, 0, 6, 0, 0, "", 2, strConnectionID)
                    Dim dsNetworkIntegTransaction1 As New DataSet
                    dsNetworkIntegTransaction1.Tables.Add(dtNetworkIntegTransaction)
                    Dim intChange As Integer = oWS.SaveNetworkIntegTransaction(dsNetworkIntegTransaction1, cSession.DealerCode)
                End If
                ' An ErrorCode 8 reply carries BusinessObjectList, and every activated entry in it
                ' is recorded as a success.
                If objReply.ErrorCode = 8 Then
                    For Each objBoj As wsNetworkIntegration.ContractInfo In objReply.BusinessObjectList
                        For s As Integer = 0 To objBoj.ConnectionInfo.Length - 1
                            If objBoj.ConnectionInfo(s).Status = wsNetworkIntegration.ConnectionStatusType.Activated Then
                                ' Reply entries are matched to the request by index s, so this
                                ' relies on the service returning connections in the same order
                                ' they were sent.
                                Dim intConnID As Integer = bojbNew.ConnectionInfo(s).ConnectionID
                                If lstSuccessfulConnectionIDs Is Nothing Then
                                    lstSuccessfulConnectionIDs = New List(Of String)
                                End If
                                ' Entries look like "10|<MSISDN>" when the service returns a
                                ' number, or just "10" when it does not. The second list pairs the
                                ' ID with the transaction ID as "10|<TransactionID>".
                                lstSuccessfulConnectionIDs.Add(bojbNew.ConnectionInfo(s).ConnectionID & IIf(Common.IsNullOrEmpty(objBoj.ConnectionInfo(s).MSISDN), "", "|" & objBoj.ConnectionInfo(s).MSISDN))
                                lstSucConnPlusVendorTransactionID.Add(bojbNew.ConnectionInfo(s).ConnectionID & "|" & bojbNew.TransactionID)

                            End If
                            ' The flag is set for every entry visited, activated or not, so any
                            ' reply with entries leads to the completion row further down.
                            blnSuccessfulConnectionExists = True
                        Next
                    Next
                End If
                ' An error reply shows its Status and leaves the method, which skips both the
                ' polling and the completion row.
                If objReply.IsError = True Then
                    MessageBox.Show(objReply.Status, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If

                If objReply.ErrorCode = 6 Then
' Execution reaches this label either from ErrorCode 6 or through the GoTo above. In the GoTo
' case, objReply has not been assigned, but the loop assigns it before first use.
ConnEnd:
                    Dim intRemainingAttempts As Integer = intReqAtt
                    ' VB evaluates the For bound once, so decrementing intRemainingAttempts inside
                    ' the loop does not change the count. With intReqAtt = 3 there are exactly 3
                    ' queries, each followed by a 5-second sleep, for up to 15 seconds.
                    For IntClc As Integer = 0 To intRemainingAttempts - 1
                        objReply = New wsNetworkIntegration.BusinessObjectOutOfContractInfo
                        objReply = svcConnect.QueryStatus(1, bojbNew.TransactionID, svcLogin, svcAuth)
                        intRemainingAttempts = intRemainingAttempts - 1
                        If Not objReply Is Nothing Then
                            If objReply.IsError <> True Then
                                If objReply.ErrorCode = 8 Then
                                    For Each objBoj As wsNetworkIntegration.ContractInfo In objReply.BusinessObjectList
                                        For s As Integer = 0 To objBoj.ConnectionInfo.Length - 1
                                            If objBoj.ConnectionInfo(s).Status = wsNetworkIntegration.ConnectionStatusType.Activated Then
                                                Dim intConnID As Integer = bojbNew.ConnectionInfo(s).ConnectionID
                                                If lstSuccessfulConnectionIDs Is Nothing Then
                                                    lstSuccessfulConnectionIDs = New List(Of String)
                                                End If
                                                lstSuccessfulConnectionIDs.Add(bojbNew.ConnectionInfo(s).ConnectionID & IIf(Common.IsNullOrEmpty(objBoj.ConnectionInfo(s).MSISDN), "", "|" & objBoj.ConnectionInfo(s).MSISDN))
                                                lstSucConnPlusVendorTransactionID.Add(bojbNew.ConnectionInfo(s).ConnectionID & "|" & bojbNew.TransactionID)
                                            End If
                                            blnSuccessfulConnectionExists = True
                                        Next
                                    Next
                                End If
                                ' Polling stops at the first reply that is not an error and not
                                ' ErrorCode 6. An error reply with a Status shows it and leaves
                                ' the method, and a Nothing reply just waits for the next pass.
                                If objReply.ErrorCode <> 6 Then
                                    Exit For
                                End If
                            Else
                                If Not objReply.Status Is Nothing AndAlso objReply.IsError = True Then
                                    MsgBox(objReply.Status.ToString, vbInformation, "calritro connect")
                                    Exit Sub
                                End If
                            End If
                        End If
                        ' The sleep runs on the calling thread, so a UI thread stays blocked for
                        ' the whole polling period.
                        Thread.Sleep(5000) ' 5 second delay
                    Next
                End If

                ' The completion row is saved only when at least one reply entry was seen, whether
                ' from the first reply or from polling.
                If blnSuccessfulConnectionExists = True Then
                    Dim dtNetworkIntegTransactionDone As New DataTable("tblNetworkIntegTransaction")
                    dtNetworkIntegTransactionDone.Columns.Add("VendorTransactionID")
                    dtNetworkIntegTransactionDone.Columns.Add("NetworkID")
                    dtNetworkIntegTransactionDone.Columns.Add("TransactionType")
                    dtNetworkIntegTransactionDone.Columns.Add("CustomerID")
                    dtNetworkIntegTransactionDone.Columns.Add("ConnectionID")
                    dtNetworkIntegTransactionDone.Columns.Add("NetworkStatus")
                    dtNetworkIntegTransactionDone.Columns.Add("LastUpdatedBy")
                    dtNetworkIntegTransactionDone.Columns.Add("SaleOrderID")
                    dtNetworkIntegTransactionDone.Columns.Add("PhoneNumber")
                    dtNetworkIntegTransactionDone.Columns.Add("FunctionID")
                    ' This row sets only VendorTransactionID and FunctionID 3, with
                    ' TransactionType 0, and it has no RequestedConnectionIDs column.
                    dtNetworkIntegTransactionDone.Rows.Add(bojbNew.TransactionID, 0, 0, 0, 0, 0, 0, 0, "", 3)
                    Dim dsNetworkIntegTransactionDone As New DataSet
                    dsNetworkIntegTransactionDone.Tables.Add(dtNetworkIntegTransactionDone)
                    Dim intChangeDone As Integer = oWS.SaveNetworkIntegTransaction(dsNetworkIntegTransactionDone, cSession.DealerCode)
                End If
            End If

            ' Unlike new connections, each upgrade is sent in its own call under its own
            ' transaction ID. Exiting on one upgrade abandons all the upgrades after it.
            If lstConnectionInfoUpgrade.Count > 0 Then
                For Each conUpgrade As wsNetworkIntegration.ConnectionInfo In lstConnectionInfoUpgrade
                    Dim bojbUpgrade As New wsNetworkIntegration.UpgradeInfo
                    bojbUpgrade.Ban = conUpgrade.Ban
                    bojbUpgrade.Msisdn = conUpgrade.MSISDN

                    Dim customer As New wsNetworkIntegration.Customer

                    ' CStr and CDate throw on a null customer field, which ends the method in the
                    ' Catch.
                    customer.FirstName = CStr(drCustomer("FirstName"))
                    customer.LastName = CStr(drCustomer("LastName"))
                    customer.DOB = CDate(drCustomer("BirthDay"))
                    bojbUpgrade.Customer = customer

                    Dim BillingAddress As New wsNetworkIntegration.Address
                    BillingAddress.PostCode = CStr(drCustomer("PostCode"))
                    bojbUpgrade.BillingAddress = BillingAddress

                    ' IMEINo and SimSerial were already turned from null into "" when the row was
                    ' read, so in effect this checks for empty strings. Equipment is attached only
                    ' when both values are present.
                    If IIf(IsDBNull(conUpgrade.IMEINo), "", conUpgrade.IMEINo) <> "" AndAlso IIf(IsDBNull(conUpgrade.SimSerial), "", conUpgrade.SimSerial) <> "" Then
                        Dim equipment As New wsNetworkIntegration.Equipment
                        equipment.IMEI = conUpgrade.IMEINo
                        equipment.SIMSerial = conUpgrade.SimSerial
                        bojbUpgrade.EquipmentInfo = equipment
                    End If


                    Dim Offer As New wsNetworkIntegration.Offer
                    Offer.Tenture = conUpgrade.ConnectionDuration.ToString
                    bojbUpgrade.Offer = Offer
                    ' Upgrades without a vendor transaction ID are skipped without any call or
                    ' message.
                    If IIf(conUpgrade.NetworkVendorTransactionID Is Nothing, "", conUpgrade.NetworkVendorTransactionID) <> "" Then
                        Dim IsUpgradeConsignmentNoteCreated As Boolean = False
                        bojbUpgrade.TransactionID = conUpgrade.NetworkVendorTransactionID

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

                        Dim dsNetworkIntegTransaction As DataSet
                        dsNetworkIntegTransaction = oWS.GetNetworkIntegTransaction(0, bojbUpgrade.TransactionID, 0, 0, 0, 0, 0, "", 0, cSession.DealerCode)
                        ' A transaction already stored with TransactionType 2 is not sent again,
                        ' and control jumps into the polling block at UpgradeEnd.
                        If dsNetworkIntegTransaction.Tables("tblNetworkIntegTransaction").Rows.Count > 0 Then
                            If dsNetworkIntegTransaction.Tables("tblNetworkIntegTransaction").Rows(0).Item("TransactionType") = 2 Then
                                GoTo UpgradeEnd
                            End If
                        End If
                        Dim objReply As wsNetworkIntegration.BusinessObjectOutOfUpgradeInfo
                        objReply = svcConnect.Upgrade(1, bojbUpgrade, svcLogin, svcAuth)
                        ' An error reply leaves the method before this upgrade is logged, so the
                        ' remaining upgrades are never sent.
                        If objReply.IsError = True Then
                            MessageBox.Show(objReply.Status, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Exit Sub
                        End If
                        ' Unlike the new-connection path, this row is saved before ErrorCode is
                        ' examined, and it stores NetworkStatus 2 with no RequestedConnectionIDs
                        ' column.
                        dtNetworkIntegTransaction.Rows.Add(bojbUpgrade.TransactionID, 0, 2, 0, 0, 2, 0, 0, "", 2)
                        Dim dsNetworkIntegTransaction1 As New DataSet
                        dsNetworkIntegTransaction1.Tables.Add(dtNetworkIntegTransaction)
                        Dim intChange As Integer = oWS.SaveNetworkIntegTransaction(dsNetworkIntegTransaction1, cSession.DealerCode)

                        If objReply.ErrorCode = 8 Then
                            ' The connection row is read again to get the ID as an Integer. The
                            ' index (0) throws if the row is missing.
                            Dim intConnID As Integer = dsInDataset.Tables("tblConnection").Select("ConnectionID=" & conUpgrade.ConnectionID)(0)("ConnectionID")
                            If lstSuccessfulConnectionIDs Is Nothing Then
                                lstSuccessfulConnectionIDs = New List(Of String)
                            End If
                            ' Upgrade entries hold only the connection ID, with no "|MSISDN"
                            ' suffix, unlike entries from the new-connection path.
                            lstSuccessfulConnectionIDs.Add(intConnID)
                            lstSucConnPlusVendorTransactionID.Add(intConnID & "|" & bojbUpgrade.TransactionID)
                            IsUpgradeConsignmentNoteCreated = True
                        End If

                        If objReply.ErrorCode = 6 Then
UpgradeEnd:
                            Dim intRemainingAttempts As Integer = intReqAtt
                            ' Here too the loop makes exactly intReqAtt queries, because the bound
                            ' is fixed at entry. A reply that is neither an error nor ErrorCode 6
                            ' ends polling early.
                            For IntClc As Integer = 0 To intRemainingAttempts - 1
                                objReply = New wsNetworkIntegration.BusinessObjectOutOfUpgradeInfo
                                objReply = svcConnect.QueryUpgradeStatus(1, bojbUpgrade.TransactionID, svcLogin, svcAuth)
                                intRemainingAttempts = intRemainingAttempts - 1
                                If Not objReply Is Nothing Then
                                    If objReply.IsError <> True Then
                                        If objReply.ErrorCode = 8 Then
                                            Dim intConnID As Integer = conUpgrade.ConnectionID
                                            If lstSuccessfulConnectionIDs Is Nothing Then
                                                lstSuccessfulConnectionIDs = New List(Of String)
                                            End If
                                            lstSuccessfulConnectionIDs.Add(intConnID)
                                            lstSucConnPlusVendorTransactionID.Add(intConnID & "|" & bojbUpgrade.TransactionID)
                                            ' A success, whether on the first reply or seen while
                                            ' polling, marks the upgrade as complete.
                                            IsUpgradeConsignmentNoteCreated = True
                                        End If

                                        If objReply.ErrorCode <> 6 Then
                                            Exit For
                                        End If
                                    Else
                                        If Not objReply.Status Is Nothing AndAlso objReply.IsError = True Then
                                            MsgBox(objReply.Status.ToString, vbInformation, "calritro connect")
                                            Exit Sub
                                        End If
                                    End If
                                End If
                                Thread.Sleep(5000) ' 5 second delay
                            Next

                        End If

                        If IsUpgradeConsignmentNoteCreated = True Then
                            Dim dtNetworkIntegTransactionDone As New DataTable("tblNetworkIntegTransaction")
                            dtNetworkIntegTransactionDone.Columns.Add("VendorTransactionID")
                            dtNetworkIntegTransactionDone.Columns.Add("NetworkID")
                            dtNetworkIntegTransactionDone.Columns.Add("TransactionType")
                            dtNetworkIntegTransactionDone.Columns.Add("CustomerID")
                            dtNetworkIntegTransactionDone.Columns.Add("ConnectionID")
                            dtNetworkIntegTransactionDone.Columns.Add("NetworkStatus")
                            dtNetworkIntegTransactionDone.Columns.Add("LastUpdatedBy")
                            dtNetworkIntegTransactionDone.Columns.Add("SaleOrderID")
                            dtNetworkIntegTransactionDone.Columns.Add("PhoneNumber")
                            dtNetworkIntegTransactionDone.Columns.Add("FunctionID")
                            ' This final row stores TransactionType 3, NetworkStatus 6 and
                            ' FunctionID 2 for this upgrade's transaction ID.
                            dtNetworkIntegTransactionDone.Rows.Add(bojbUpgrade.TransactionID, 0, 3, 0, 0, 6, 0, 0, "", 2)
                            Dim dsNetworkIntegTransactionDone As New DataSet
                            dsNetworkIntegTransactionDone.Tables.Add(dtNetworkIntegTransactionDone)
                            Dim intChangeDone As Integer = oWS.SaveNetworkIntegTransaction(dsNetworkIntegTransactionDone, cSession.DealerCode)
                        End If

                    End If
                Next

            End If

        Catch ex As Exception
            ' Any exception in the lookups or service calls ends here, and the work after the
            ' failure point is abandoned. Requests already sent stay as they are, and their
            ' outcome is not logged.
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

#End Region

End Class
