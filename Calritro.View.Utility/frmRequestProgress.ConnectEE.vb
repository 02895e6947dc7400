' Sends the order's connections to a network web service for activation, then records each outcome
' through oWS.SaveNetworkIntegTransaction. It first reads the service address and vendor
' credentials for EE_EBUSINESS_PROCESS_ID and the network-integration login for EE_NETWORK_ID.
' Each requested connection row in dsInDataset is turned into a ConnectionInfo. Type 1 and type 3
' rows go into one batch and type 2 rows into a second, and each batch is sent with its own
' Connect call. Results go to the form's shared flags and lists (bIsCancelSaleOrder,
' HasErrorInActivation, lstSuccessfulConnectionIDs), and a failed first batch ends the method
' before the second batch is sent.
Imports System.Text.RegularExpressions
Imports Calritro.View.Common
Imports Calritro.View.Common.wsNetworkIntegration
Partial Public Class frmRequestProgress
    Inherits frmBase

#Region "EE"

    'Connects the Connection information on T-Point
    Private Sub ConnectWelsaNoEE(ByVal lstConnectionID As List(Of String))

        ' Any exception from here on is caught at the end of the method and shown as a message
        ' box, and every later step is skipped. That includes a failed web call, a missing data
        ' row or a failed cast or Enum.Parse. In that case no flag or success list is changed.
        Try

            ' These three values are filled from the first row of the business-process list and
            ' used later for the service URL and the vendor-side Authentication object.
            Dim strSendEBusinessProcessPath As String = ""
            Dim strVendorSMSAccount As String = ""
            Dim strVendorSMSPassword As String = ""

            ' There are two credential objects: the input one carries the network-integration
            ' login (UserName, Password, DealerID), and the service one carries the session dealer
            ' code with the vendor account and password. Both are passed to every Connect call.
            Dim tAuthenticationInputBusinessObject As Authentication
            Dim tAuthenticationService As Authentication

            Dim tCreditCheckWebservice As NetworkService

            Dim strConnQuery As String
            Dim dtConnection() As DataRow

            Dim strConnectionID As String

            ' The label may be updated from a worker thread, so the text change is marshalled to
            ' the UI thread with BeginInvoke when needed.
            If lblProgress.InvokeRequired = True Then
                lblProgress.BeginInvoke(New MethodInvoker(Sub()
                                                              lblProgress.Text = "Activation in progress"
                                                          End Sub))
            Else
                lblProgress.Text = "Activation in progress"
            End If
            ' Pumps pending window messages so the label can repaint before the blocking
            ' web-service calls below.
            Application.DoEvents()

            'make sure we only generate a call to the webservice generation method ONCE
            If tCreditCheckWebservice Is Nothing Then
                ' The business process is looked up by EE_EBUSINESS_PROCESS_ID and dealer code,
                ' and only row 0 of tblEBusinessProcess is read. An empty result makes Rows(0)
                ' throw into the outer Catch.
                Dim dsEEBusinessProcess As DataSet = oWS.EBusinessProcessList(EE_EBUSINESS_PROCESS_ID, cSession.DealerCode)

                strSendEBusinessProcessPath = dsEEBusinessProcess.Tables("tblEBusinessProcess").Rows(0).Item("AddressToSend").ToString
                strVendorSMSAccount = dsEEBusinessProcess.Tables("tblEBusinessProcess").Rows(0).Item("LoginID").ToString
                strVendorSMSPassword = dsEEBusinessProcess.Tables("tblEBusinessProcess").Rows(0).Item("Password").ToString

                tCreditCheckWebservice = New NetworkService

                tCreditCheckWebservice.Url = strSendEBusinessProcessPath
                ' intReqAtt is a form-level value outside this method. It takes the configured
                ' ReSendAttempts, or 0 when the column is DBNull.
                intReqAtt = IIf(IsDBNull(dsEEBusinessProcess.Tables("tblEBusinessProcess").Rows(0).Item("ReSendAttempts")), 0, dsEEBusinessProcess.Tables("tblEBusinessProcess").Rows(0).Item("ReSendAttempts"))
            End If

            If tAuthenticationInputBusinessObject Is Nothing Then
                ' The network-integration login is fetched by EE_NETWORK_ID and dealer code from
                ' row 0 of tblNetworkIntegDetail. Its DealerID later prefixes every vendor
                ' transaction ID built in this method.
                Dim dsNetworkIntegrationPwd As DataSet = oWS.GetNetworkIntegratePassword(EE_NETWORK_ID, cSession.DealerCode)

                tAuthenticationInputBusinessObject = New Authentication

                tAuthenticationInputBusinessObject.UserName = dsNetworkIntegrationPwd.Tables("tblNetworkIntegDetail").Rows(0).Item("UserName")
                tAuthenticationInputBusinessObject.Password = dsNetworkIntegrationPwd.Tables("tblNetworkIntegDetail").Rows(0).Item("Password")
                tAuthenticationInputBusinessObject.DealerCode = dsNetworkIntegrationPwd.Tables("tblNetworkIntegDetail").Rows(0).Item("DealerID")
            End If
            If tAuthenticationService Is Nothing Then
                ' The session dealer code is paired with the vendor account read above, not with
                ' the network-integration dealer ID.
                tAuthenticationService = New Authentication

                tAuthenticationService.DealerCode = cSession.DealerCode
                tAuthenticationService.UserName = strVendorSMSAccount
                tAuthenticationService.Password = strVendorSMSPassword

            End If

            ' The first list holds connection types 1 and 3, and the second holds type 2. Each
            ' non-empty list becomes one ContractInfo and one Connect call.
            Dim lstConnectionInfo As List(Of ConnectionInfo) = New List(Of ConnectionInfo)
            Dim lstReactivateConnectionInfo As List(Of ConnectionInfo) = New List(Of ConnectionInfo)

            Dim sConnectionType As Integer

            For Each strConnectionID In lstConnectionID
                Dim oConnectionInfo As ConnectionInfo

                ' Builds a DataTable.Select filter such as "ConnectionID=101". The code reads only
                ' the first matching row, so a requested ID with no row in tblConnection throws
                ' and ends the whole run through the outer Catch.
                strConnQuery = "ConnectionID=" & strConnectionID
                dtConnection = dsInDataset.Tables("tblConnection").Select(strConnQuery)

                oConnectionInfo = New ConnectionInfo

                ' For a port (PACNumber present), the number sent as MSISDN is PhoneNumberSimCard;
                ' otherwise it is PhoneNumber. An empty or DBNull source leaves MSISDN unset.
                If CStr(IIf(IsDBNull(dtConnection(0)("PACNumber")), "", dtConnection(0)("PACNumber"))) <> "" Then
                    If IsDBNull(dtConnection(0)("PhoneNumberSimCard")) = False AndAlso (Common.IsNullOrEmpty(dtConnection(0)("PhoneNumberSimCard")) = False) Then
                        oConnectionInfo.MSISDN = dtConnection(0)("PhoneNumberSimCard")
                    End If
                Else
                    If IsDBNull(dtConnection(0)("PhoneNumber")) = False AndAlso (Common.IsNullOrEmpty(dtConnection(0)("PhoneNumber")) = False) Then
                        oConnectionInfo.MSISDN = dtConnection(0)("PhoneNumber")
                    End If
                End If
                ' DBNull IMEI and SIM-swap-delay values become empty strings rather than being
                ' left unset.
                oConnectionInfo.IMEINo = CStr(IIf(IsDBNull(dtConnection(0)("EMEINumber")), "", dtConnection(0)("EMEINumber")))
                oConnectionInfo.SimSwapDelay = CStr(IIf(IsDBNull(dtConnection(0)("SimSwapDelay")), "", dtConnection(0)("SimSwapDelay")))

                Dim strSimSerialNo As String = CStr(IIf(IsDBNull(dtConnection(0)("SIMSerialNumber")) = True, "", dtConnection(0)("SIMSerialNumber")))

                ' Only contract (non-prepay) connections of type 2 or 3 set this value. It is
                ' reset for each connection.
                sConnectionType = 0
                ' sConnectionType ends as 2 or 3 only for a non-prepay row with ConnectionTypeID 2
                ' or 3. A DBNull type counts as 0 and a DBNull bPrePay as False.
                If ((IIf(IsDBNull(dtConnection(0)("ConnectionTypeID")) = True, 0, dtConnection(0)("ConnectionTypeID")) = 2) And (IIf(IsDBNull(dtConnection(0)("bPrePay")) = True, False, dtConnection(0)("bPrePay")) = False)) Then
                    sConnectionType = 2
                Else
                    If ((IIf(IsDBNull(dtConnection(0)("ConnectionTypeID")) = True, 0, dtConnection(0)("ConnectionTypeID")) = 3) And (IIf(IsDBNull(dtConnection(0)("bPrePay")) = True, False, dtConnection(0)("bPrePay")) = False)) Then
                        sConnectionType = 3
                    End If
                End If

                If sConnectionType = 2 Or sConnectionType = 3 Then
                    ' For those contract types, a 20-character SIM serial is cut to its 12
                    ' characters starting at index 6. For example, "12345678901234567890" becomes
                    ' "789012345678". Any other length, or any other connection type, is sent
                    ' unchanged.
                    If strSimSerialNo.Length = 20 Then
                        oConnectionInfo.SimSerial = strSimSerialNo.Substring(6, 12)
                    Else
                        oConnectionInfo.SimSerial = strSimSerialNo
                    End If
                Else
                    oConnectionInfo.SimSerial = strSimSerialNo
                End If

                Dim oPricePlan As PricePlan = New PricePlan

                ' Non-prepay type 2 connections send OfferID as the price-plan code. Every other
                ' combination sends TariffSupplierProductCode, and DBNull in either becomes "".
                If (IIf(IsDBNull(dtConnection(0)("ConnectionTypeID")) = True, 0, dtConnection(0)("ConnectionTypeID")) = 2) And (IIf(IsDBNull(dtConnection(0)("bPrePay")) = True, False, dtConnection(0)("bPrePay")) = False) Then
                    oPricePlan.Code = CStr(IIf(IsDBNull(dtConnection(0)("OfferID")), "", dtConnection(0)("OfferID")))
                Else
                    oPricePlan.Code = CStr(IIf(IsDBNull(dtConnection(0)("TariffSupplierProductCode")), "", dtConnection(0)("TariffSupplierProductCode")))
                End If

                oConnectionInfo.PricePlan = oPricePlan

                ' DBNull payment types become the name "None" before parsing. A stored value that
                ' names no NetworkPayType member makes Enum.Parse throw into the outer Catch.
                oConnectionInfo.RecurringPaymentType = CType([Enum].Parse(GetType(NetworkPayType), CStr(IIf(IsDBNull(dtConnection(0)("RecurringPaymentType")), "None", dtConnection(0)("RecurringPaymentType")))), NetworkPayType)

                oConnectionInfo.UsagePaymentType = CType([Enum].Parse(GetType(NetworkPayType), CStr(IIf(IsDBNull(dtConnection(0)("UsagePaymentType")), "None", dtConnection(0)("UsagePaymentType")))), NetworkPayType)
                ' The connection duration takes two lookups in the session cache. MainTariffID
                ' finds a tblProduct row, which gives its ProductClassID, and that ID finds a
                ' tblProductClass row, which gives ConnectionDuration. Either lookup with no match
                ' throws into the outer Catch.
                Dim MAINTARIFFID As Integer = cSession.dsCache.Tables("tblProduct").Select("ProductID=" & dtConnection(0)("MainTariffID"))(0)("ProductClassID")
                Dim CONDUR As Integer = cSession.dsCache.Tables("tblProductClass").Select("ProductClassID=" & MAINTARIFFID)(0)("ConnectionDuration")
                oConnectionInfo.ConnectionDuration = CONDUR
                ' The ConnectionID is carried on the object so that later steps can map the
                ' web-service results back to the requested rows and build the comma list of IDs.
                oConnectionInfo.ConnectionID = strConnectionID

                ' ServiceOptions holds entries split on "µ", and empty entries are skipped. An
                ' entry may carry a code, an enable flag between "~" and a group type between "^".
                ' For example, "ABC~1~^G^" yields Code "ABC", IsToBeEnabled True and Type "G".
                If CStr(IIf(IsDBNull(dtConnection(0)("ServiceOptions")), "", dtConnection(0)("ServiceOptions"))) <> "" Then
                    Dim aServiceOptionsInOfferId As ServiceOption()

                    Dim lstServiceOptionsInOffer As List(Of ServiceOption) = New List(Of ServiceOption)

                    Dim strOptionChecker As String() = dtConnection(0)("ServiceOptions").ToString().Split("µ"c)

                    For Each serOptionChk As String In strOptionChecker

                        If serOptionChk <> "" Then
                            Dim strSerOptionCodeMatcher As String = ""
                            Dim strIsToBeEnabled As String = ""
                            Dim strSerOptionGrpTypeMatcher As String = ""

                            Dim oServiceOptionsInOffer As ServiceOption = New ServiceOption

                            If serOptionChk.Contains("~") Then
                                ' The first pattern takes the leading run of characters that are
                                ' not "~", "/" or "^" and needs at least one more character after
                                ' it. The other two take what lies between the delimiter pairs.
                                ' With more than two of a delimiter, the greedy ".*" takes the
                                ' text between the last two.
                                Dim regexObjOptionCodeMatcher As Match = Regex.Match(serOptionChk, "(^[^~/^]+).+")
                                Dim regexObjIsToBeEnabled As Match = Regex.Match(serOptionChk, ".*~(.+)~.*")
                                Dim regexObjOptionGrpType As Match = Regex.Match(serOptionChk, ".*\^(.+)\^.*")

                                If regexObjOptionCodeMatcher.Success Then
                                    strSerOptionCodeMatcher = regexObjOptionCodeMatcher.Groups(1).Value
                                    If strSerOptionCodeMatcher <> "" Then
                                        oServiceOptionsInOffer.Code = strSerOptionCodeMatcher
                                    End If
                                End If

                                If regexObjIsToBeEnabled.Success Then
                                    strIsToBeEnabled = regexObjIsToBeEnabled.Groups(1).Value
                                    If strIsToBeEnabled <> "" Then
                                        ' Only the flag value "1" enables the option. Any other
                                        ' non-empty value such as "0" or "Y" gives False, and with
                                        ' no match IsToBeEnabled stays at its default.
                                        oServiceOptionsInOffer.IsToBeEnabled = IIf(strIsToBeEnabled = "1", True, False)
                                    End If
                                End If

                                If regexObjOptionGrpType.Success Then
                                    strSerOptionGrpTypeMatcher = regexObjOptionGrpType.Groups(1).Value
                                    If strSerOptionGrpTypeMatcher <> "" Then
                                        oServiceOptionsInOffer.Type = strSerOptionGrpTypeMatcher
                                    End If
                                End If
                            Else
                                ' Without "~" there is no enable flag, so the option is sent
                                ' disabled. The code and group type are read from the "^" form, as
                                ' in "ABC^G^" giving Code "ABC" and Type "G".
                                If serOptionChk.Contains("^") Then

                                    Dim regexObjOptionCodeMatcher As Match = Regex.Match(serOptionChk, "(^[^~/^]+).+")
                                    Dim regexObjOptionGrpType As Match = Regex.Match(serOptionChk, ".*\^(.+)\^.*")


                                    If regexObjOptionCodeMatcher.Success Then
                                        strSerOptionCodeMatcher = regexObjOptionCodeMatcher.Groups(1).Value
                                        If strSerOptionCodeMatcher <> "" Then
                                            oServiceOptionsInOffer.Code = strSerOptionCodeMatcher
                                        End If
                                    End If

                                    If regexObjOptionGrpType.Success Then
                                        strSerOptionGrpTypeMatcher = regexObjOptionGrpType.Groups(1).Value
                                        If strSerOptionGrpTypeMatcher <> "" Then
                                            oServiceOptionsInOffer.Type = strSerOptionGrpTypeMatcher
                                        End If
                                    End If
                                    oServiceOptionsInOffer.IsToBeEnabled = False
                                Else
                                    ' An entry with neither delimiter is taken whole as the option
                                    ' code, such as "ABC", and is sent disabled.
                                    oServiceOptionsInOffer.Code = serOptionChk
                                    oServiceOptionsInOffer.IsToBeEnabled = False
                                End If
                            End If

                            lstServiceOptionsInOffer.Add(oServiceOptionsInOffer)
                        End If
                    Next

                    ' Rows with no ServiceOptions leave the array unset rather than sending an
                    ' empty array.
                    aServiceOptionsInOfferId = lstServiceOptionsInOffer.ToArray()

                    oConnectionInfo.ServiceOptions = aServiceOptionsInOfferId
                End If

                ' Every connection is sent with status Active. A Connected status in the reply is
                ' what later marks it as successful.
                oConnectionInfo.Status = ConnectionStatusType.Active
                oConnectionInfo.NetworkVendorTransactionID = CStr(IIf(IsDBNull(dtConnection(0)("NetworkVendorTransactionID")), "", dtConnection(0)("NetworkVendorTransactionID")))


                'If PAC number is provided for connection which cannnot be ready from the database this is provided from UI
                If CStr(IIf(IsDBNull(dtConnection(0)("PACNumber")), "", dtConnection(0)("PACNumber"))) <> "" Then
                    ' Porting details are sent only when a PAC number exists. A DBNull estimated
                    ' activation date is sent as the string form of DateTime(1,1,1), and a missing
                    ' existing number is sent as "".
                    oConnectionInfo.PACNumber = dtConnection(0)("PACNumber").ToString
                    oConnectionInfo.ActivationDate = (IIf(IsDBNull(dtConnection(0)("PortEstimatedActivationDate")), New DateTime(1, 1, 1), dtConnection(0)("PortEstimatedActivationDate"))).ToString
                    oConnectionInfo.PortingMSISDN = CStr(IIf(IsDBNull(dtConnection(0)("ExistingPhoneNumberForPort")), "", dtConnection(0)("ExistingPhoneNumberForPort")))
                End If
                ' The type mapping is: ID 1 with bPrePay True gives Prepay, ID 1 non-prepay gives
                ' Additional, ID 2 non-prepay gives ExistingPAYG and ID 3 non-prepay gives
                ' LesseeUpgrade. Any other combination leaves ConnectionType at its default.
                If ((IIf(IsDBNull(dtConnection(0)("ConnectionTypeID")) = True, 0, dtConnection(0)("ConnectionTypeID")) = 1) And (IIf(IsDBNull(dtConnection(0)("bPrePay")) = True, False, dtConnection(0)("bPrePay")) = True)) Then
                    oConnectionInfo.ConnectionType = ConnectionType.Prepay
                ElseIf ((IIf(IsDBNull(dtConnection(0)("ConnectionTypeID")) = True, 0, dtConnection(0)("ConnectionTypeID")) = 1) And (IIf(IsDBNull(dtConnection(0)("bPrePay")) = True, False, dtConnection(0)("bPrePay")) = False)) Then
                    oConnectionInfo.ConnectionType = ConnectionType.Additional
                ElseIf ((IIf(IsDBNull(dtConnection(0)("ConnectionTypeID")) = True, 0, dtConnection(0)("ConnectionTypeID")) = 2) And (IIf(IsDBNull(dtConnection(0)("bPrePay")) = True, False, dtConnection(0)("bPrePay")) = False)) Then
                    oConnectionInfo.ConnectionType = ConnectionType.ExistingPAYG
                ElseIf ((IIf(IsDBNull(dtConnection(0)("ConnectionTypeID")) = True, 0, dtConnection(0)("ConnectionTypeID")) = 3) And (IIf(IsDBNull(dtConnection(0)("bPrePay")) = True, False, dtConnection(0)("bPrePay")) = False)) Then
                    oConnectionInfo.ConnectionType = ConnectionType.LesseeUpgrade
                End If
                ' Obtain is the default. It changes only when the IsHandsetAllowed column exists,
                ' where False or DBNull sends Keep.
                oConnectionInfo.HandsetOption = HandsetOption.Obtain
                If dtConnection(0).Table.Columns.Contains("IsHandsetAllowed") Then
                    If (IIf(IsDBNull(dtConnection(0)("IsHandsetAllowed")), False, dtConnection(0)("IsHandsetAllowed"))) = True Then
                        oConnectionInfo.HandsetOption = HandsetOption.Obtain
                    Else
                        oConnectionInfo.HandsetOption = HandsetOption.Keep
                    End If
                End If


                ' Routing uses only ConnectionTypeID, not bPrePay. IDs 1 and 3 go to the first
                ' batch, ID 2 goes to the second, and any other ID is built but never sent.
                If dtConnection(0)("ConnectionTypeID") = 1 Or dtConnection(0)("ConnectionTypeID") = 3 Then

                    If oConnectionInfo.ConnectionType = ConnectionType.LesseeUpgrade Then

                        Dim mtmpCreditCheckDetails As New CreditCheckDetails
                        ' An upgrade looks up the earlier credit-check result by phone number
                        ' equal to the MSISDN chosen above. When one is found, its NetworkID is
                        ' sent as the network being upgraded from. With no match,
                        ' UpgradingNetworkID is left unset.
                        mtmpCreditCheckDetails = mCreditCheckDetails.Find(Function(c) c.PhoneNumber = oConnectionInfo.MSISDN)
                        If mtmpCreditCheckDetails IsNot Nothing Then

                            oConnectionInfo.UpgradingNetworkID = mtmpCreditCheckDetails.NetworkID
                        End If
                    End If

                    lstConnectionInfo.Add(oConnectionInfo)
                ElseIf dtConnection(0)("ConnectionTypeID") = 2 Then

                    ' Every type 2 connection goes to the second batch, whatever the credit-check
                    ' lookup on its MSISDN returns.
                    Dim mtempCreditCheckDetails As New CreditCheckDetails
                    mtempCreditCheckDetails = mCreditCheckDetails.Find(Function(c) c.PhoneNumber = oConnectionInfo.MSISDN)

                    If mtempCreditCheckDetails IsNot Nothing AndAlso mtempCreditCheckDetails.NetworkID = EE_NETWORK_ID Then
                        lstReactivateConnectionInfo.Add(oConnectionInfo)
                    Else
                        lstReactivateConnectionInfo.Add(oConnectionInfo)
                    End If
                End If

            Next

            ' The first batch is sent only when at least one type 1 or type 3 connection was
            ' built.
            If lstConnectionInfo.Count > 0 Then
                Dim strConnectionIDs As String = ""
                Dim strVendorTransactionID As String = ""

                Dim oContractInfo As ContractInfo = New ContractInfo
                Dim lstconnectioninfo1 As List(Of ConnectionInfo) = New List(Of ConnectionInfo)

                strNewVendorTransactionIDOut = ""
                ' IDs are prepended, so requests 10, 11, 12 give "12,11,10". This string is saved
                ' as RequestedConnectionIDs on success.
                For Each oConnectionInfo1 As ConnectionInfo In lstConnectionInfo
                    lstconnectioninfo1.Add(oConnectionInfo1)

                    If strConnectionIDs = "" Then
                        strConnectionIDs = oConnectionInfo1.ConnectionID
                    Else
                        strConnectionIDs = oConnectionInfo1.ConnectionID & "," & strConnectionIDs
                    End If

                    ' This value is not declared in this method, and it is cleared before each
                    ' batch. The batch's first connection with a vendor transaction ID supplies
                    ' it, and it is sent as ExternalTransactionID and shown as the reference
                    ' number on failure.
                    If strNewVendorTransactionIDOut = "" Then
                        strNewVendorTransactionIDOut = oConnectionInfo1.NetworkVendorTransactionID
                    End If
                Next

                oContractInfo.ConnectionInfo = lstconnectioninfo1.ToArray()

                ' Despite its name, blnIsError becomes True once an ErrorCode 8 reply lists any
                ' connection. It drives the success message and the second saved record.
                Dim blnIsError As Boolean = False

                If tAuthenticationInputBusinessObject IsNot Nothing Then
                    ' The transaction ID is the DealerID, workstation ID and current tick count
                    ' joined, then cut to 25 characters. For example, a 10-character dealer ID, a
                    ' 1-character workstation ID and 18 tick digits make 29 characters, so the
                    ' last 4 tick digits are dropped.
                    strVendorTransactionID = tAuthenticationInputBusinessObject.DealerCode & cSession.LogedInWorkstationID & DateTime.Now.Ticks.ToString
                    If strVendorTransactionID.Length > 25 Then
                        strVendorTransactionID = Mid(strVendorTransactionID, 1, 25)
                    End If
                End If

                oContractInfo.TransactionID = strVendorTransactionID
                oContractInfo.ExternalTransactionID = strNewVendorTransactionIDOut

                ' Payment details come only from row 0 of the CreditCard table. CStr on a DBNull
                ' column throws into the outer Catch, except for CardVerified, where DBNull
                ' becomes "False". CardTypeID is parsed into CardType by member name or numeric
                ' value, and TotalDeposit becomes the amount.
                If dsInDataset IsNot Nothing And dsInDataset.Tables("CreditCard") IsNot Nothing Then
                    If dsInDataset.Tables("CreditCard").Rows.Count > 0 Then
                        Dim oPayment As Payment = New Payment
                        Dim oPaymentCard As PaymentCard = New PaymentCard
                        oPaymentCard.CardName = CStr(dsInDataset.Tables("CreditCard").Rows(0)("CardName"))
                        oPaymentCard.CardNumber = CStr(dsInDataset.Tables("CreditCard").Rows(0)("CardNo"))
                        oPaymentCard.CardTypeDetails = CType([Enum].Parse(GetType(CardType), CStr(dsInDataset.Tables("CreditCard").Rows(0)("CardTypeID"))), CardType)
                        oPaymentCard.CV2 = CStr(dsInDataset.Tables("CreditCard").Rows(0)("CSV2IssueNo"))
                        oPaymentCard.HolderName = CStr(dsInDataset.Tables("CreditCard").Rows(0)("AccountHolder"))
                        oPaymentCard.IssueNumber = CStr(dsInDataset.Tables("CreditCard").Rows(0)("IssueNo"))
                        oPaymentCard.ValidFrom = CStr(dsInDataset.Tables("CreditCard").Rows(0)("ValidityStartDate"))
                        oPaymentCard.ValidTo = CStr(dsInDataset.Tables("CreditCard").Rows(0)("ValidityEndDate"))
                        oPaymentCard.CardVerified = Convert.ToBoolean(IIf(IsDBNull(dsInDataset.Tables("CreditCard").Rows(0)("CardVerified")) = True, "False", dsInDataset.Tables("CreditCard").Rows(0)("CardVerified")))
                        oPayment.PaymentCardDetail = oPaymentCard
                        oPayment.Amount = CDec(dsInDataset.Tables("CreditCard").Rows(0)("TotalDeposit"))
                        oContractInfo.paymentInformation = oPayment
                    End If
                End If

                ' One Connect call carries the whole batch. The reply's IsError, ErrorCode, Status
                ' and BusinessObjectList decide everything that follows.
                Dim oBOInfo1 As BusinessObjectOutOfContractInfo = tCreditCheckWebservice.Connect(EE_NETWORK_ID, oContractInfo, tAuthenticationService, tAuthenticationInputBusinessObject)

                ' The column order here must match the positional values in Rows.Add below, since
                ' DataRowCollection.Add assigns them by index.
                Dim TblNetTrans As DataTable = New DataTable("tblNetworkIntegTransaction")
                TblNetTrans.Columns.Add("VendorTransactionID")
                TblNetTrans.Columns.Add("NetworkID")
                TblNetTrans.Columns.Add("TransactionType")
                TblNetTrans.Columns.Add("CustomerID")
                TblNetTrans.Columns.Add("ConnectionID")
                TblNetTrans.Columns.Add("NetworkStatus")
                TblNetTrans.Columns.Add("LastUpdatedBy")
                TblNetTrans.Columns.Add("SaleOrderID")
                TblNetTrans.Columns.Add("PhoneNumber")
                TblNetTrans.Columns.Add("FunctionID")
                TblNetTrans.Columns.Add("RequestedConnectionIDs")
                TblNetTrans.Columns.Add("URN")

                ' On a non-error reply, the reference saved is the first returned connection's
                ' ConnectionReference, or the business object's own reference when that is empty.
                ' The row stores TransactionType 2, NetworkStatus &H6, FunctionID 2, the requested
                ' ID list and that reference as URN.
                If Not oBOInfo1.IsError Then
                    Dim strConnectionReference As String

                    If oBOInfo1.BusinessObjectList(0).ConnectionInfo(0).ConnectionReference <> "" Then
                        strConnectionReference = oBOInfo1.BusinessObjectList(0).ConnectionInfo(0).ConnectionReference
                    Else
                        strConnectionReference = oBOInfo1.BusinessObjectList(0).ConnectionReference
                    End If

                    TblNetTrans.Rows.Add(oContractInfo.TransactionID, 0, 2, 0, 0, &H6, 0, SaleOrderID, "", 2, strConnectionIDs, strConnectionReference)

                    Dim DsNetTrans As DataSet = New DataSet
                    DsNetTrans.Tables.Add(TblNetTrans)

                    Dim z As Integer = oWS.SaveNetworkIntegTransaction(DsNetTrans, cSession.DealerCode)

                End If

                ' With ErrorCode 8, each returned connection marked Connected is added as
                ' "ConnectionID|MSISDN|Reference", for example "101|555123|R7", with empty parts
                ' left out. The ConnectionID comes from the sent contract at the same index j, so
                ' this relies on the reply listing connections in request order.
                If oBOInfo1.ErrorCode = 8 Then

                    For Each conInfo As ContractInfo In oBOInfo1.BusinessObjectList
                        For j As Integer = 0 To conInfo.ConnectionInfo.Length - 1

                            If conInfo.ConnectionInfo(j).Status = ConnectionStatusType.Connected Then
                                If lstSuccessfulConnectionIDs Is Nothing Then lstSuccessfulConnectionIDs = New List(Of String)
                                lstSuccessfulConnectionIDs.Add(oContractInfo.ConnectionInfo(j).ConnectionID &
                                                               IIf(Common.IsNullOrEmpty(conInfo.ConnectionInfo(j).MSISDN), "", "|" & conInfo.ConnectionInfo(j).MSISDN) &
                                                               IIf(Common.IsNullOrEmpty(conInfo.ConnectionReference), "", "|" & conInfo.ConnectionReference))
                                ' This list is not created here, so it must already exist before
                                ' this method runs. Each entry pairs a connected ID with this
                                ' batch's TransactionID, as "101|<TransactionID>".
                                lstSucConnPlusVendorTransactionID.Add(oContractInfo.ConnectionInfo(j).ConnectionID & "|" & oContractInfo.TransactionID)
                            End If

                            blnIsError = True
                        Next
                    Next
                End If

                If oBOInfo1.ErrorCode = 8 And blnIsError = True Then
                    MsgBox("Successfully completed", vbInformation, "calritro connect")
                End If

                ' On error the user gets the first-connection vendor reference and the service
                ' Status. ErrorCode 10 keeps the order open with HasErrorInActivation set so the
                ' card can be corrected. Any other code asks to cancel the order.
                If oBOInfo1.IsError = True Then

                    Dim strStatusMessage As String = ""

                    If oBOInfo1.ErrorCode = 10 Then
                        strStatusMessage = "Activation Failed" & " [ Reference Number -" & strNewVendorTransactionIDOut & " ] " & vbNewLine & oBOInfo1.Status & vbNewLine & vbNewLine & _
                            "Please enter correct card details to proceed the sale order."
                        If MessageBox.Show(strStatusMessage, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                            bIsCancelSaleOrder = False
                            HasErrorInActivation = True
                        Else
                            bIsCancelSaleOrder = False
                            HasErrorInActivation = True
                        End If
                    Else
                        strStatusMessage = "Activation Failed" & " [ Reference Number -" & strNewVendorTransactionIDOut & " ] " & vbNewLine & oBOInfo1.Status & vbNewLine & vbNewLine & _
                            "Sale Order will be cancelled."
                        If MessageBox.Show(strStatusMessage, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                            bIsCancelSaleOrder = True
                            HasErrorInActivation = False
                        Else
                            bIsCancelSaleOrder = False
                            HasErrorInActivation = False
                        End If
                    End If
                    ' Returning here means a failed first batch stops the method, so the type 2
                    ' connections in the second batch are never sent.
                    Exit Sub
                End If

                ' After a successful ErrorCode 8 reply, a second record is saved with the same
                ' TransactionID and FunctionID 3, with zeros for the type and status fields and no
                ' connection list or URN columns.
                If blnIsError = True Then
                    Dim EETblNetTrans As DataTable = New DataTable("tblNetworkIntegTransaction")
                    EETblNetTrans.Columns.Add("VendorTransactionID")
                    EETblNetTrans.Columns.Add("NetworkID")
                    EETblNetTrans.Columns.Add("TransactionType")
                    EETblNetTrans.Columns.Add("CustomerID")
                    EETblNetTrans.Columns.Add("ConnectionID")
                    EETblNetTrans.Columns.Add("NetworkStatus")
                    EETblNetTrans.Columns.Add("LastUpdatedBy")
                    EETblNetTrans.Columns.Add("SaleOrderID")
                    EETblNetTrans.Columns.Add("PhoneNumber")
                    EETblNetTrans.Columns.Add("FunctionID")
                    EETblNetTrans.Rows.Add(oContractInfo.TransactionID, 0, 0, 0, 0, 0, 0, SaleOrderID, "", 3)
                    Dim EEDsNetTrans As DataSet = New DataSet
                    EEDsNetTrans.Tables.Add(EETblNetTrans)
                    Dim EEz As Integer = oWS.SaveNetworkIntegTransaction(EEDsNetTrans, cSession.DealerCode)
                End If
            End If

            ' The second batch repeats the first batch's steps for the type 2 connections. It
            ' sends its own Connect call with a newly built TransactionID.
            If lstReactivateConnectionInfo.Count > 0 Then
                Dim strConnectionIDs As String = ""
                Dim strVendorTransactionID As String = ""

                Dim oContractInfo As ContractInfo = New ContractInfo
                Dim lstconnectioninfo1 As List(Of ConnectionInfo) = New List(Of ConnectionInfo)

                ' The reference is reset again, so the second batch reports and sends its own
                ' first vendor transaction ID, not the one from the first batch.
                strNewVendorTransactionIDOut = ""
                For Each oConnectionInfo1 As ConnectionInfo In lstReactivateConnectionInfo
                    lstconnectioninfo1.Add(oConnectionInfo1)

                    If strConnectionIDs = "" Then
                        strConnectionIDs = oConnectionInfo1.ConnectionID
                    Else
                        strConnectionIDs = oConnectionInfo1.ConnectionID & "," & strConnectionIDs
                    End If

                    If strNewVendorTransactionIDOut = "" Then
                        strNewVendorTransactionIDOut = oConnectionInfo1.NetworkVendorTransactionID
                    End If
                Next

                oContractInfo.ConnectionInfo = lstconnectioninfo1.ToArray()

                Dim blnIsError As Boolean = False

                If tAuthenticationInputBusinessObject IsNot Nothing Then
                    strVendorTransactionID = tAuthenticationInputBusinessObject.DealerCode & cSession.LogedInWorkstationID & DateTime.Now.Ticks.ToString
                    If strVendorTransactionID.Length > 25 Then
                        strVendorTransactionID = Mid(strVendorTransactionID, 1, 25)
                    End If
                End If

                oContractInfo.TransactionID = strVendorTransactionID
                oContractInfo.ExternalTransactionID = strNewVendorTransactionIDOut

                If dsInDataset IsNot Nothing And dsInDataset.Tables("CreditCard") IsNot Nothing Then
                    If dsInDataset.Tables("CreditCard").Rows.Count > 0 Then
                        Dim oPayment As Payment = New Payment
                        Dim oPaymentCard As PaymentCard = New PaymentCard
                        oPaymentCard.CardName = CStr(dsInDataset.Tables("CreditCard").Rows(0)("CardName"))
                        oPaymentCard.CardNumber = CStr(dsInDataset.Tables("CreditCard").Rows(0)("CardNo"))
                        oPaymentCard.CardTypeDetails = CType([Enum].Parse(GetType(CardType), CStr(dsInDataset.Tables("CreditCard").Rows(0)("CardTypeID"))), CardType)
                        oPaymentCard.CV2 = CStr(dsInDataset.Tables("CreditCard").Rows(0)("CSV2IssueNo"))
                        oPaymentCard.HolderName = CStr(dsInDataset.Tables("CreditCard").Rows(0)("AccountHolder"))
                        oPaymentCard.IssueNumber = CStr(dsInDataset.Tables("CreditCard").Rows(0)("IssueNo"))
                        oPaymentCard.ValidFrom = CStr(dsInDataset.Tables("CreditCard").Rows(0)("ValidityStartDate"))
                        oPaymentCard.ValidTo = CStr(dsInDataset.Tables("CreditCard").Rows(0)("ValidityEndDate"))
                        oPaymentCard.CardVerified = Convert.ToBoolean(IIf(IsDBNull(dsInDataset.Tables("CreditCard").Rows(0)("CardVerified")) = True, "False", dsInDataset.Tables("CreditCard").Rows(0)("CardVerified")))
                        oPayment.PaymentCardDetail = oPaymentCard
                        oPayment.Amount = CDec(dsInDataset.Tables("CreditCard").Rows(0)("TotalDeposit"))
                        oContractInfo.paymentInformation = oPayment
                    End If
                End If

                ' This call reuses the service proxy and both credential objects built at the
                ' start, so the URL and logins are the same for both batches.
                Dim oBOInfo1 As BusinessObjectOutOfContractInfo = tCreditCheckWebservice.Connect(EE_NETWORK_ID, oContractInfo, tAuthenticationService, tAuthenticationInputBusinessObject)

                Dim TblNetTrans As DataTable = New DataTable("tblNetworkIntegTransaction")
                TblNetTrans.Columns.Add("VendorTransactionID")
                TblNetTrans.Columns.Add("NetworkID")
                TblNetTrans.Columns.Add("TransactionType")
                TblNetTrans.Columns.Add("CustomerID")
                TblNetTrans.Columns.Add("ConnectionID")
                TblNetTrans.Columns.Add("NetworkStatus")
                TblNetTrans.Columns.Add("LastUpdatedBy")
                TblNetTrans.Columns.Add("SaleOrderID")
                TblNetTrans.Columns.Add("PhoneNumber")
                TblNetTrans.Columns.Add("FunctionID")
                TblNetTrans.Columns.Add("RequestedConnectionIDs")
                TblNetTrans.Columns.Add("URN")

                ' The success record for this batch uses the same layout and codes as the first
                ' batch: TransactionType 2, NetworkStatus &H6, FunctionID 2.
                If Not oBOInfo1.IsError Then
                    Dim strConnectionReference As String

                    If oBOInfo1.BusinessObjectList(0).ConnectionInfo(0).ConnectionReference <> "" Then
                        strConnectionReference = oBOInfo1.BusinessObjectList(0).ConnectionInfo(0).ConnectionReference
                    Else
                        strConnectionReference = oBOInfo1.BusinessObjectList(0).ConnectionReference
                    End If

                    TblNetTrans.Rows.Add(oContractInfo.TransactionID, 0, 2, 0, 0, &H6, 0, SaleOrderID, "", 2, strConnectionIDs, strConnectionReference)

                    Dim DsNetTrans As DataSet = New DataSet
                    DsNetTrans.Tables.Add(TblNetTrans)

                    Dim z As Integer = oWS.SaveNetworkIntegTransaction(DsNetTrans, cSession.DealerCode)

                End If

                ' Connected results from this batch are added to the same shared lists as the
                ' first batch, so after both calls the lists cover both batches.
                If oBOInfo1.ErrorCode = 8 Then

                    For Each conInfo As ContractInfo In oBOInfo1.BusinessObjectList
                        For j As Integer = 0 To conInfo.ConnectionInfo.Length - 1

                            If conInfo.ConnectionInfo(j).Status = ConnectionStatusType.Connected Then
                                If lstSuccessfulConnectionIDs Is Nothing Then lstSuccessfulConnectionIDs = New List(Of String)
                                lstSuccessfulConnectionIDs.Add(oContractInfo.ConnectionInfo(j).ConnectionID &
                                                               IIf(Common.IsNullOrEmpty(conInfo.ConnectionInfo(j).MSISDN), "", "|" & conInfo.ConnectionInfo(j).MSISDN) &
                                                               IIf(Common.IsNullOrEmpty(conInfo.ConnectionReference), "", "|" & conInfo.ConnectionReference))
                                lstSucConnPlusVendorTransactionID.Add(oContractInfo.ConnectionInfo(j).ConnectionID & "|" & oContractInfo.TransactionID)
                            End If

                            blnIsError = True
                        Next
                    Next

                End If

                If oBOInfo1.ErrorCode = 8 And blnIsError = True Then
                    MsgBox("Successfully completed", vbInformation, "calritro connect")
                End If

                ' Failure handling matches the first batch, with ErrorCode 10 keeping the order
                ' open and other codes offering cancellation. This is the last step, so Exit Sub
                ' only skips the FunctionID 3 record below.
                If oBOInfo1.IsError = True Then

                    Dim strStatusMessage As String = ""

                    If oBOInfo1.ErrorCode = 10 Then
                        strStatusMessage = "Activation Failed" & " [ Reference Number -" & strNewVendorTransactionIDOut & " ] " & vbNewLine & oBOInfo1.Status & vbNewLine & vbNewLine & _
                            "Please enter correct card details to proceed the sale order."
                        If MessageBox.Show(strStatusMessage, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                            bIsCancelSaleOrder = False
                            HasErrorInActivation = True
                        Else
                            HasErrorInActivation = True
                            bIsCancelSaleOrder = False
                        End If
                    Else
                        strStatusMessage = "Activation Failed" & " [ Reference Number -" & strNewVendorTransactionIDOut & " ] " & vbNewLine & oBOInfo1.Status & vbNewLine & vbNewLine & _
                            "Sale Order will be cancelled."
                        If MessageBox.Show(strStatusMessage, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                            bIsCancelSaleOrder = True
                            HasErrorInActivation = False
                        Else
                            bIsCancelSaleOrder = False
                            HasErrorInActivation = True
                        End If
                    End If
                    Exit Sub
                End If

                ' As in the first batch, the follow-up FunctionID 3 record is saved only after an
                ' ErrorCode 8 reply that listed connections.
                If blnIsError = True Then
                    Dim EETblNetTrans As DataTable = New DataTable("tblNetworkIntegTransaction")
                    EETblNetTrans.Columns.Add("VendorTransactionID")
                    EETblNetTrans.Columns.Add("NetworkID")
                    EETblNetTrans.Columns.Add("TransactionType")
                    EETblNetTrans.Columns.Add("CustomerID")
                    EETblNetTrans.Columns.Add("ConnectionID")
                    EETblNetTrans.Columns.Add("NetworkStatus")
                    EETblNetTrans.Columns.Add("LastUpdatedBy")
                    EETblNetTrans.Columns.Add("SaleOrderID")
                    EETblNetTrans.Columns.Add("PhoneNumber")
                    EETblNetTrans.Columns.Add("FunctionID")
                    Dim strConnectionReference As String

                    If oBOInfo1.BusinessObjectList(0).ConnectionInfo(0).ConnectionReference <> "" Then
                        strConnectionReference = oBOInfo1.BusinessObjectList(0).ConnectionInfo(0).ConnectionReference
                    Else
                        strConnectionReference = oBOInfo1.BusinessObjectList(0).ConnectionReference
                    End If

                    EETblNetTrans.Rows.Add(oContractInfo.TransactionID, 0, 0, 0, 0, 0, 0, SaleOrderID, "", 3)
                    Dim EEDsNetTrans As DataSet = New DataSet
                    EEDsNetTrans.Tables.Add(EETblNetTrans)
                    Dim EEz As Integer = oWS.SaveNetworkIntegTransaction(EEDsNetTrans, cSession.DealerCode)
                End If
            End If

        Catch ex As Exception
            ' Only the exception message is shown. Records already saved and list entries already
            ' added by the time of the exception stay in place.
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Class
