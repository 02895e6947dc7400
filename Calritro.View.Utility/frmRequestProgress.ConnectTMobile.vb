' Sends the connections chosen for a sale order to the wsNetworkIntegration web service as
' contracts, then records what the service replied. It first reads the service address, login and
' dealer ID through oWS. It then builds one ConnectionInfo for each requested ID from
' dsInDataset's connection rows and the session product cache. By ConnectionTypeID it splits these
' into two groups, and each group goes in its own Connect call with the same authentication and
' card payment. After each call it saves a transaction row, adds out-of-contract connections to
' the form's success lists, or, on an error reply, sets bIsCancelSaleOrder and stops.
Imports System.Text.RegularExpressions

Imports Calritro.View.Common.Common
Imports Calritro.View.Common
Imports Calritro.View.Common.wsDynamicBusinessProcess

Partial Public Class frmRequestProgress
    Inherits frmBase

    ''' <summary>
    ''' Each string in lstConnectionID must match a ConnectionID row in dsInDataset's tblConnection.
    ''' The ID is joined unquoted into a DataTable.Select filter, so it has to be a literal that the
    ''' filter syntax accepts as is. Results go back only through class fields: intReqAtt,
    ''' strNewVendorTransactionIDOut, lstSuccessfulConnectionIDs, lstSucConnPlusVendorTransactionID
    ''' and bIsCancelSaleOrder.
    ''' </summary>
    Private Sub ConnectWelsaNoTMobile(ByVal lstConnectionID As List(Of String))
        ' Two credential objects are kept apart. objAuthentication carries the DealerID read from
        ' the integration details. objAuthentication1 carries the session dealer code plus the
        ' login and password. Both Connect calls pass them in the order objAuthentication1,
        ' objAuthentication.
        Dim objAuthentication As wsNetworkIntegration.Authentication = Nothing
        Dim objAuthentication1 As wsNetworkIntegration.Authentication = Nothing
        Dim objNetworkInt As wsNetworkIntegration.NetworkService = Nothing

        Try

            Dim dsEBusinessProcessList As DataSet
            Dim ReqAddress As String = ""
            Dim ReqLoginID As String = ""
            Dim ReqPassword As String = ""
            If objNetworkInt Is Nothing Then
                ' Only the first row of tblEBusinessProcess is read, and it gives the service URL,
                ' login, password and resend count. An empty table makes Rows(0) throw, and the
                ' Catch at the end shows that message.
                dsEBusinessProcessList = oWS.EBusinessProcessList(13, cSession.DealerCode)
                ReqAddress = dsEBusinessProcessList.Tables("tblEBusinessProcess").Rows(0)("AddressToSend").ToString
                ReqLoginID = dsEBusinessProcessList.Tables("tblEBusinessProcess").Rows(0)("LoginID").ToString
                ReqPassword = dsEBusinessProcessList.Tables("tblEBusinessProcess").Rows(0)("Password").ToString

                objNetworkInt = New wsNetworkIntegration.NetworkService
                objNetworkInt.Url = ReqAddress
                ' intReqAtt is a class field. A DBNull ReSendAttempts value is stored as 0.
                intReqAtt = IIf(IsDBNull(dsEBusinessProcessList.Tables("tblEBusinessProcess").Rows(0)("ReSendAttempts")), 0, dsEBusinessProcessList.Tables("tblEBusinessProcess").Rows(0)("ReSendAttempts"))
            End If

            If objAuthentication Is Nothing Then
                Dim dsEBusinessProcess As DataSet
                ' The DealerID set here is what begins every TransactionID built further down, so
                ' a change here changes those IDs.
                dsEBusinessProcess = oWS.GetNetworkIntegratePassword(5, cSession.DealerCode)

                objAuthentication = New wsNetworkIntegration.Authentication
                objAuthentication.DealerCode = dsEBusinessProcess.Tables("tblNetworkIntegDetail").Rows(0)("DealerID")
            End If

            If objAuthentication1 Is Nothing Then
                objAuthentication1 = New wsNetworkIntegration.Authentication
                objAuthentication1.DealerCode = cSession.DealerCode
                objAuthentication1.UserName = ReqLoginID
                objAuthentication1.Password = ReqPassword
            End If
            ' ConnectionTypeID 1 or 3 puts a connection in the first list and 2 puts it in the
            ' second. Any other type is built but then sent in neither call.
            Dim lstWelsaNoConnectionInfo As New List(Of wsNetworkIntegration.ConnectionInfo)
            Dim lstTMobileConnectionInfo As New List(Of wsNetworkIntegration.ConnectionInfo)
            For Each strConnectionID As String In lstConnectionID
                ' Select returns the matching rows and (0) takes the first. If no row matches, the
                ' index throws and processing ends in the Catch.
                Dim drConnection As DataRow = dsInDataset.Tables("tblConnection").Select("ConnectionID=" & strConnectionID)(0)
                Dim objConnectionInfo As New wsNetworkIntegration.ConnectionInfo
                ' A ported connection, one with a non-empty PACNumber, takes its MSISDN from
                ' PhoneNumberSimCard. Any other connection uses PhoneNumber. If the chosen column
                ' is null or empty, MSISDN is left unset.
                If IIf(IsDBNull(drConnection("PACNumber")), "", drConnection("PACNumber")) <> "" Then
                    If Not IsDBNull(drConnection("PhoneNumberSimCard")) AndAlso Not IsNullOrEmpty(drConnection("PhoneNumberSimCard")) Then
                        objConnectionInfo.MSISDN = drConnection("PhoneNumberSimCard")
                    End If
                Else
                    If Not IsDBNull(drConnection("PhoneNumber")) AndAlso Not IsNullOrEmpty(drConnection("PhoneNumber")) Then
                        objConnectionInfo.MSISDN = drConnection("PhoneNumber")
                    End If
                End If
                objConnectionInfo.IMEINo = IIf(IsDBNull(drConnection("EMEINumber")), "", drConnection("EMEINumber"))
                objConnectionInfo.SimSerial = IIf(IsDBNull(drConnection("SIMSerialNumber")), "", drConnection("SIMSerialNumber"))
                Dim objPricePlan As New wsNetworkIntegration.PricePlan
                ' SIM-only contract connections send OfferID as the price plan code. That means
                ' ConnectionTypeID 2 with bPrePay false or null. Every other combination sends
                ' TariffSupplierProductCode, and DBNull becomes an empty code.
                If IIf(IsDBNull(drConnection("ConnectionTypeID")), 0, drConnection("ConnectionTypeID")) = 2 And _
                   IIf(IsDBNull(drConnection("bPrePay")), False, drConnection("bPrePay")) = False Then
                    objPricePlan.Code = IIf(IsDBNull(drConnection("OfferID")), "", drConnection("OfferID"))
                Else
                    objPricePlan.Code = IIf(IsDBNull(drConnection("TariffSupplierProductCode")), "", drConnection("TariffSupplierProductCode"))
                End If
                objConnectionInfo.PricePlan = objPricePlan
                ' The column text must name a NetworkPayType member, and DBNull is read as "None".
                ' Any other text makes Enum.Parse throw an ArgumentException, which ends the whole
                ' method in the Catch.
                objConnectionInfo.RecurringPaymentType = CType(System.Enum.Parse(GetType(wsNetworkIntegration.NetworkPayType), IIf(IsDBNull(drConnection("RecurringPaymentType")), "None", drConnection("RecurringPaymentType"))), wsNetworkIntegration.NetworkPayType)
                objConnectionInfo.UsagePaymentType = CType(System.Enum.Parse(GetType(wsNetworkIntegration.NetworkPayType), IIf(IsDBNull(drConnection("UsagePaymentType")), "None", drConnection("UsagePaymentType"))), wsNetworkIntegration.NetworkPayType)
                ' Connection duration is found in two steps: MainTariffID gives a row in the
                ' cached tblProduct, and its ProductClassID gives a row in tblProductClass. A
                ' missing row at either step throws on (0).
                Dim ProductClassID As Integer = cSession.dsCache.Tables("tblProduct").Select("ProductID=" & drConnection("MainTariffID"))(0)("ProductClassID")
                Dim ConnectionDuration As Integer = cSession.dsCache.Tables("tblProductClass").Select("ProductClassID=" & ProductClassID)(0)("ConnectionDuration")
                objConnectionInfo.ConnectionDuration = ConnectionDuration
                objConnectionInfo.ConnectionID = strConnectionID
                ' ServiceOptions holds entries split by "µ". Each entry is plain "CODE",
                ' "CODE^TYPE^" or "CODE~FLAG~^TYPE^". For example, "A~1~^T^µB" yields two options:
                ' Code A, enabled, Type T; and Code B, not enabled. When the column is empty,
                ' ServiceOptions is never assigned.
                If IIf(IsDBNull(drConnection("ServiceOptions")), "", drConnection("ServiceOptions")) <> "" Then
                    Dim lstServiceOptions As List(Of wsNetworkIntegration.ServiceOption) = New List(Of wsNetworkIntegration.ServiceOption)
                    Dim strServiceOptions As String = drConnection("ServiceOptions").ToString()
                    Dim srvOptions As String() = strServiceOptions.Split(New Char() {"µ"c})
                    For Each [option] As String In srvOptions
                        ' Empty pieces are skipped. So a trailing separator or two separators in a
                        ' row add no blank option.
                        If [option] <> "" Then
                            Dim Code As String = ""
                            Dim IsToBeEnabled As String = ""
                            Dim Type As String = ""
                            Dim objServiceOption As New wsNetworkIntegration.ServiceOption
                            If [option].Contains("~") Then
                                ' Group 1 captures the leading run of characters that are not "~",
                                ' "/" or "^". At least one more character must follow. For
                                ' "A~1~^T^" it captures "A". An entry that starts with "~" fails
                                ' to match and leaves Code unset.
                                Dim regCodeMatch As Match = Regex.Match([option], "(^[^~/^]+).+")
                                If regCodeMatch.Success Then
                                    'Get the captured Group which is the Service Option Code
                                    Code = regCodeMatch.Groups(1).Value
                                    'Add the Service Option Code to the Connection's Service Options for the Connection Info Request
                                    If (Code <> "") Then
                                        objServiceOption.Code = Code
                                    End If
                                End If
                                ' The flag must sit between two tildes. "A~1~^T^" yields "1",
                                ' while "A~1" has only one tilde and leaves IsToBeEnabled unset.
                                Dim regIsToBeEnabledMatch As Match = Regex.Match([option], ".*~(.+)~.*")
                                If regIsToBeEnabledMatch.Success Then
                                    'Get The captured Group which contains the IsToBeEnsabled value 
                                    IsToBeEnabled = regIsToBeEnabledMatch.Groups(1).Value
                                    'Convert the captured string IsToBeEnabled value added to the Service Option to a boolean value to be used to set the Service Option for the Connection Info Request
                                    If IsToBeEnabled <> "" Then
                                        ' Only the exact text "1" enables the option. "0", "true"
                                        ' or any other non-empty text gives False.
                                        objServiceOption.IsToBeEnabled = IIf(IsToBeEnabled = "1", True, False)
                                    End If

                                End If
                                ' The type must be wrapped in two carets. "A~1~^T^" yields "T",
                                ' and a single caret leaves Type unset.
                                Dim regTypeMatch As Match = Regex.Match([option], ".*\^(.+)\^.*")
                                If regTypeMatch.Success Then
                                    Type = regTypeMatch.Groups(1).Value
                                    If (Type <> "") Then
                                        objServiceOption.Type = Type
                                    End If
                                End If
                            ElseIf [option].Contains("^") Then
                                Dim regCodeMatch As Match = Regex.Match([option], "(^[^~/^]+).+")
                                If regCodeMatch.Success Then
                                    'Get the captured Group which is the Service Option Code
                                    Code = regCodeMatch.Groups(1).Value
                                    'Add the Service Option Code to the Connection's Service Options for the Connection Info Request
                                    If (Code <> "") Then
                                        objServiceOption.Code = Code
                                    End If
                                End If


                                Dim regTypeMatch As Match = Regex.Match([option], ".*\^(.+)\^.*")
                                If regTypeMatch.Success Then
                                    Type = regTypeMatch.Groups(1).Value
                                    If (Type <> "") Then
                                        objServiceOption.Type = Type
                                    End If
                                End If
                                objServiceOption.IsToBeEnabled = False

                            Else
                                ' With neither marker, the whole entry is the code. "B" becomes
                                ' Code "B", disabled, with no Type.
                                objServiceOption.Code = [option]
                                objServiceOption.IsToBeEnabled = False
                            End If
                            lstServiceOptions.Add(objServiceOption)
                        End If
                    Next
                    objConnectionInfo.ServiceOptions = lstServiceOptions.ToArray

                End If
                ' Every connection is sent with status Live, whatever its row holds.
                objConnectionInfo.Status = wsNetworkIntegration.ConnectionStatusType.Live
                objConnectionInfo.NetworkVendorTransactionID = IIf(IsDBNull(drConnection("NetworkVendorTransactionID")), "", drConnection("NetworkVendorTransactionID"))
                ' The porting fields are filled only for connections with a PAC number. A missing
                ' estimated activation date is sent as Date.MinValue turned to text in the current
                ' culture's format.
                If IIf(IsDBNull(drConnection("PACNumber")), "", drConnection("PACNumber")) <> "" Then
                    objConnectionInfo.PACNumber = drConnection("PACNumber").ToString
                    objConnectionInfo.ActivationDate = IIf(IsDBNull(drConnection("PortEstimatedActivationDate")), Date.MinValue, drConnection("PortEstimatedActivationDate")).ToString
                    objConnectionInfo.PortingMSISDN = IIf(IsDBNull(drConnection("ExistingPhoneNumberForPort")), "", drConnection("ExistingPhoneNumberForPort"))
                End If
                ' ConnectionTypeID and bPrePay choose the type. 1 with prepay gives Pre_Pay, and 1
                ' without prepay gives New_Connection. 2 without prepay gives Sim_Only, and 3
                ' without prepay gives Tariff_Upgrade. Any other pair, for example 2 with prepay,
                ' leaves ConnectionType unset.
                If IIf(IsDBNull(drConnection("ConnectionTypeID")), 0, drConnection("ConnectionTypeID")) = 1 And IIf(IsDBNull(drConnection("bPrePay")), False, drConnection("bPrePay")) = True Then
                    objConnectionInfo.ConnectionType = wsNetworkIntegration.ConnectionType.Pre_Pay
                ElseIf IIf(IsDBNull(drConnection("ConnectionTypeID")), 0, drConnection("ConnectionTypeID")) = 1 And IIf(IsDBNull(drConnection("bPrePay")), False, drConnection("bPrePay")) = False Then
                    objConnectionInfo.ConnectionType = wsNetworkIntegration.ConnectionType.New_Connection
                ElseIf IIf(IsDBNull(drConnection("ConnectionTypeID")), 0, drConnection("ConnectionTypeID")) = 2 And IIf(IsDBNull(drConnection("bPrePay")), False, drConnection("bPrePay")) = False Then
                    objConnectionInfo.ConnectionType = wsNetworkIntegration.ConnectionType.Sim_Only
                ElseIf IIf(IsDBNull(drConnection("ConnectionTypeID")), 0, drConnection("ConnectionTypeID")) = 3 And IIf(IsDBNull(drConnection("bPrePay")), False, drConnection("bPrePay")) = False Then
                    objConnectionInfo.ConnectionType = wsNetworkIntegration.ConnectionType.Tariff_Upgrade
                End If
                ' BYOD is the default and is kept when the row has no IsHandsetAllowed column.
                ' When the column exists, a false or null value switches the option to the TMobile
                ' handset value.
                objConnectionInfo.HandsetOption = wsNetworkIntegration.HandsetOption.BYOD
                If drConnection.Table.Columns.Contains("IsHandsetAllowed") Then
                    If IIf(IsDBNull(drConnection("IsHandsetAllowed")), False, drConnection("IsHandsetAllowed")) = True Then
                        objConnectionInfo.HandsetOption = wsNetworkIntegration.HandsetOption.BYOD
                    Else
                        objConnectionInfo.HandsetOption = wsNetworkIntegration.HandsetOption.TMobile
                    End If
                End If
                ' This check reads ConnectionTypeID directly, with no DBNull fallback like the
                ' checks above.
                If drConnection("ConnectionTypeID") = 1 Or drConnection("ConnectionTypeID") = 3 Then
                    lstWelsaNoConnectionInfo.Add(objConnectionInfo)
                ElseIf drConnection("ConnectionTypeID") = 2 Then
                    lstTMobileConnectionInfo.Add(objConnectionInfo)
                End If
            Next
            ' The first group holds the type 1 and 3 connections. They are all sent in one Connect
            ' call, and their IDs are gathered into a comma string for the saved transaction row.
            If lstWelsaNoConnectionInfo.Count > 0 Then
                Dim lstConnectionIDsForWelsaNo As String = ""
                Dim lstTransactionIDForWelsaNo As String = ""
                Dim objContractInfo As New wsNetworkIntegration.ContractInfo()
                Dim lstWelsaNoContractInfo As New List(Of wsNetworkIntegration.ConnectionInfo)
                strNewVendorTransactionIDOut = ""
                For Each objConnectinoInfo As wsNetworkIntegration.ConnectionInfo In lstWelsaNoConnectionInfo
                    lstWelsaNoContractInfo.Add(objConnectinoInfo)
                    If lstConnectionIDsForWelsaNo = "" Then
                        lstConnectionIDsForWelsaNo = objConnectinoInfo.ConnectionID
                    Else
                        ' Each new ID is put in front, so the IDs end up in reverse order.
                        ' Connections 11, 12 and 13 give "13,12,11".
                        lstConnectionIDsForWelsaNo = objConnectinoInfo.ConnectionID & "," & lstConnectionIDsForWelsaNo
                    End If
                    ' strNewVendorTransactionIDOut is a class field, cleared before each group
                    ' and only filled while empty. It takes the first non-empty
                    ' NetworkVendorTransactionID of the group, so each group sends its own
                    ' ExternalTransactionID.
                    If strNewVendorTransactionIDOut = "" Then
                        strNewVendorTransactionIDOut = objConnectinoInfo.NetworkVendorTransactionID
                    End If

                Next
                objContractInfo.ConnectionInfo = lstWelsaNoContractInfo.ToArray
                ' Set below whenever the out-of-contract reply lists any connection, whatever that
                ' connection's status. A set flag causes the second, FunctionID 3 transaction row
                ' to be saved.
                Dim IsPaymentDetailsAdded As Boolean = False
                If Not objAuthentication Is Nothing Then
                    ' The TransactionID joins the dealer ID, the workstation ID and the current
                    ' tick count, and is cut to 25 characters. A 10-character dealer ID plus
                    ' workstation "12" plus an 18-digit tick count makes 30 characters. Mid keeps
                    ' the first 25, which drops the last five tick digits.
                    lstTransactionIDForWelsaNo = objAuthentication.DealerCode & cSession.LogedInWorkstationID & Now.Ticks.ToString
                    If lstTransactionIDForWelsaNo.Length > 25 Then
                        lstTransactionIDForWelsaNo = Mid(lstTransactionIDForWelsaNo, 1, 25)
                    End If
                End If
                objContractInfo.TransactionID = lstTransactionIDForWelsaNo
                objContractInfo.ExternalTransactionID = strNewVendorTransactionIDOut
                ' The same first CreditCard row becomes the payment for each group's contract. So
                ' when both groups are sent, the card details and TotalDeposit go with both calls.
                If Not dsInDataset Is Nothing And Not dsInDataset.Tables("CreditCard") Is Nothing Then
                    If dsInDataset.Tables("CreditCard").Rows.Count > 0 Then
                        Dim objPayment As New wsNetworkIntegration.Payment()
                        Dim objPaymentCardDtls As New wsNetworkIntegration.PaymentCard()
                        objPaymentCardDtls.CardName = dsInDataset.Tables("CreditCard").Rows(0)("CardName")
                        objPaymentCardDtls.CardNumber = dsInDataset.Tables("CreditCard").Rows(0)("CardNo")
                        ' CardTypeID must name a CardType member, or Enum.Parse throws and the
                        ' Catch ends processing.
                        objPaymentCardDtls.CardTypeDetails = CType([Enum].Parse(GetType(wsNetworkIntegration.CardType), dsInDataset.Tables("CreditCard").Rows(0)("CardTypeID")), wsNetworkIntegration.CardType)
                        objPaymentCardDtls.CV2 = dsInDataset.Tables("CreditCard").Rows(0)("CSV2IssueNo")
                        objPaymentCardDtls.HolderName = dsInDataset.Tables("CreditCard").Rows(0)("AccountHolder")
                        objPaymentCardDtls.IssueNumber = dsInDataset.Tables("CreditCard").Rows(0)("IssueNo")
                        objPaymentCardDtls.ValidFrom = dsInDataset.Tables("CreditCard").Rows(0)("ValidityStartDate")
                        objPaymentCardDtls.ValidTo = dsInDataset.Tables("CreditCard").Rows(0)("ValidityEndDate")
                        ' A null CardVerified is read as "False" before Convert.ToBoolean.
                        ' Non-null values must be text or a value that Convert.ToBoolean accepts.
                        objPaymentCardDtls.CardVerified = Convert.ToBoolean(IIf(IsDBNull(dsInDataset.Tables("CreditCard").Rows(0)("CardVerified")), "False", dsInDataset.Tables("CreditCard").Rows(0)("CardVerified")))
                        objPayment.PaymentCardDetail = objPaymentCardDtls
                        objPayment.Amount = dsInDataset.Tables("CreditCard").Rows(0)("TotalDeposit")
                        objContractInfo.paymentInformation = objPayment
                    End If
                End If

                ' This is the service call for the first group, with 5 as the first argument. Its
                ' reply drives everything below: a saved approved row, out-of-contract matches, or
                ' cancellation.
                Dim objBusObjOOC As wsNetworkIntegration.BusinessObjectOutOfContractInfo = objNetworkInt.Connect(5, objContractInfo, objAuthentication1, objAuthentication)
                ' Rows.Add below fills the columns in this order. Any column added or moved here
                ' must be matched there.
                Dim datApprovedToBeSaved As New DataTable("tblNetworkIntegTransaction")
                datApprovedToBeSaved.Columns.Add("VendorTransactionID")
                datApprovedToBeSaved.Columns.Add("NetworkID")
                datApprovedToBeSaved.Columns.Add("TransactionType")
                datApprovedToBeSaved.Columns.Add("CustomerID")
                datApprovedToBeSaved.Columns.Add("ConnectionID")
                datApprovedToBeSaved.Columns.Add("NetworkStatus")
                datApprovedToBeSaved.Columns.Add("LastUpdatedBy")
                datApprovedToBeSaved.Columns.Add("SaleOrderID")
                datApprovedToBeSaved.Columns.Add("PhoneNumber")
                datApprovedToBeSaved.Columns.Add("FunctionID")
                datApprovedToBeSaved.Columns.Add("RequestedConnectionIDs")

                If Not objBusObjOOC.IsError Then
                    ' The values go by position: TransactionID, then 0, 2, 0, 0, 6, 0, 0, an empty
                    ' phone number, 2, and the reversed ID string. The integer returned by the
                    ' save call is not used further.
                    datApprovedToBeSaved.Rows.Add(objContractInfo.TransactionID, 0, 2, _
                                                  0, 0, 6, 0, 0, "", 2, lstConnectionIDsForWelsaNo)
                    Dim dsApprovedTransToBeSaved As New DataSet
                    dsApprovedTransToBeSaved.Tables.Add(datApprovedToBeSaved)
                    Dim iApproved As Integer = oWS.SaveNetworkIntegTransaction(dsApprovedTransToBeSaved, cSession.DealerCode)
                End If

                ' The reply lists out-of-contract business objects. Connection i in each listed
                ' contract is paired by position with connection i of the request that was sent,
                ' not matched by ID.
                If objBusObjOOC.ErrorCode = wsNetworkIntegration.NetworkErrorCode.BusinessObjectOOCExists Then
                    For Each objContractInfoIn As wsNetworkIntegration.ContractInfo In objBusObjOOC.BusinessObjectList
                        ' A reply contract with an empty ConnectionInfo array gives count -1, so
                        ' the inner loop does not run.
                        Dim count As Integer = objContractInfoIn.ConnectionInfo.Length - 1
                        For i As Integer = 0 To count
                            If objContractInfoIn.ConnectionInfo(i).Status = wsNetworkIntegration.ConnectionStatusType.OutOfContractChange Then
                                ' The success list is created on first use.
                                ' lstSucConnPlusVendorTransactionID is not created here, so it
                                ' must already exist before this call.
                                If lstSuccessfulConnectionIDs Is Nothing Then
                                    lstSuccessfulConnectionIDs = New List(Of String)
                                End If

                                ' Each entry is "ConnectionID|MSISDN|ConnectionReference", and an
                                ' empty part is left out along with its bar. ID 42 with MSISDN M1
                                ' and reference R9 gives "42|M1|R9". Without an MSISDN it gives
                                ' "42|R9".
                                lstSuccessfulConnectionIDs.Add(objContractInfo.ConnectionInfo(i).ConnectionID & IIf(IsNullOrEmpty(objContractInfoIn.ConnectionInfo(i).MSISDN), "", "|" & objContractInfoIn.ConnectionInfo(i).MSISDN) & IIf(IsNullOrEmpty(objContractInfoIn.ConnectionReference), "", "|" & objContractInfoIn.ConnectionReference))
                                lstSucConnPlusVendorTransactionID.Add(objContractInfo.ConnectionInfo(i).ConnectionID & "|" & objContractInfo.TransactionID)
                            End If
                            IsPaymentDetailsAdded = True
                        Next
                    Next
                End If

                ' An error reply shows the service status text and sets bIsCancelSaleOrder for the
                ' caller. The Return then skips the FunctionID 3 save and the whole second group.
                If objBusObjOOC.IsError Then
                    Dim strMessage As String = ""
                    strMessage = objBusObjOOC.Status & vbCrLf & "Sale Order will be cancelled."
                    If MessageBox.Show(strMessage, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                        bIsCancelSaleOrder = True
                    Else
                        bIsCancelSaleOrder = False
                    End If
                    Return
                End If

                ' This second record carries only the TransactionID, FunctionID 3 and zeros. It
                ' has no RequestedConnectionIDs column.
                If IsPaymentDetailsAdded Then
                    Dim datFailedToBeSaved As New DataTable("tblNetworkIntegTransaction")
                    datFailedToBeSaved.Columns.Add("VendorTransactionID")
                    datFailedToBeSaved.Columns.Add("NetworkID")
                    datFailedToBeSaved.Columns.Add("TransactionType")
                    datFailedToBeSaved.Columns.Add("CustomerID")
                    datFailedToBeSaved.Columns.Add("ConnectionID")
                    datFailedToBeSaved.Columns.Add("NetworkStatus")
                    datFailedToBeSaved.Columns.Add("LastUpdatedBy")
                    datFailedToBeSaved.Columns.Add("SaleOrderID")
                    datFailedToBeSaved.Columns.Add("PhoneNumber")
                    datFailedToBeSaved.Columns.Add("FunctionID")
                    datFailedToBeSaved.Rows.Add(objContractInfo.TransactionID, 0, 0, _
                                                0, 0, 0, 0, 0, "", 3)
                    Dim dsFailedTransToBeSaved As New DataSet
                    dsFailedTransToBeSaved.Tables.Add(datFailedToBeSaved)
                    Dim iFailed As Integer = oWS.SaveNetworkIntegTransaction(dsFailedTransToBeSaved, cSession.DealerCode)
                End If

            End If
            ' The second group is reached only when the first group's reply was not an error.
            ' It gets its own TransactionID, ExternalTransactionID and Connect call, but it
            ' shares both Authentication objects with the first group.
            If lstTMobileConnectionInfo.Count > 0 Then
                ' The second group holds only ConnectionTypeID 2 connections. It repeats the first
                ' group's steps on its own list and contract, and its result is saved under its
                ' own TransactionID.
                Dim lstConnectionIDsForTMobile As String = ""
                Dim lstTransactionIDForTMobile As String = ""
                Dim objContractInfoTMobile As New wsNetworkIntegration.ContractInfo()
                Dim lstTMobileContractInfo As New List(Of wsNetworkIntegration.ConnectionInfo)
                strNewVendorTransactionIDOut = ""
                For Each objConnectionInfoTP As wsNetworkIntegration.ConnectionInfo In lstTMobileConnectionInfo
                    lstTMobileContractInfo.Add(objConnectionInfoTP)
                    If lstConnectionIDsForTMobile = "" Then
                        lstConnectionIDsForTMobile = objConnectionInfoTP.ConnectionID
                    Else
                        ' As in the first group, each new ID goes in front, so the ID string is in
                        ' reverse order.
                        lstConnectionIDsForTMobile = objConnectionInfoTP.ConnectionID & "," & lstConnectionIDsForTMobile
                    End If
                    If strNewVendorTransactionIDOut = "" Then
                        strNewVendorTransactionIDOut = objConnectionInfoTP.NetworkVendorTransactionID
                    End If
                Next
                objContractInfoTMobile.ConnectionInfo = lstTMobileContractInfo.ToArray
                Dim IsPaymentDetailsAdded As Boolean = False
                If Not objAuthentication Is Nothing Then
                    ' This ID is built from the current tick count at this point, so it is not the
                    ' first group's TransactionID. It is also cut to 25 characters in the same
                    ' way.
                    lstTransactionIDForTMobile = objAuthentication.DealerCode & cSession.LogedInWorkstationID & Now.Ticks.ToString
                    If lstTransactionIDForTMobile.Length > 25 Then
                        lstTransactionIDForTMobile = Mid(lstTransactionIDForTMobile, 1, 25)
                    End If
                End If
                objContractInfoTMobile.TransactionID = lstTransactionIDForTMobile
                objContractInfoTMobile.ExternalTransactionID = strNewVendorTransactionIDOut
                ' The payment attached here comes from the same CreditCard row as in the first
                ' group.
                If Not dsInDataset Is Nothing And Not dsInDataset.Tables("CreditCard") Is Nothing Then
                    If dsInDataset.Tables("CreditCard").Rows.Count > 0 Then
                        Dim objPayment As New wsNetworkIntegration.Payment()
                        Dim objPaymentCardDtls As New wsNetworkIntegration.PaymentCard()
                        objPaymentCardDtls.CardName = dsInDataset.Tables("CreditCard").Rows(0)("CardName")
                        objPaymentCardDtls.CardNumber = dsInDataset.Tables("CreditCard").Rows(0)("CardNo")
                        objPaymentCardDtls.CardTypeDetails = CType([Enum].Parse(GetType(wsNetworkIntegration.CardType), dsInDataset.Tables("CreditCard").Rows(0)("CardTypeID")), wsNetworkIntegration.CardType)
                        objPaymentCardDtls.CV2 = dsInDataset.Tables("CreditCard").Rows(0)("CSV2IssueNo")
                        objPaymentCardDtls.HolderName = dsInDataset.Tables("CreditCard").Rows(0)("AccountHolder")
                        objPaymentCardDtls.IssueNumber = dsInDataset.Tables("CreditCard").Rows(0)("IssueNo")
                        objPaymentCardDtls.ValidFrom = dsInDataset.Tables("CreditCard").Rows(0)("ValidityStartDate")
                        objPaymentCardDtls.ValidTo = dsInDataset.Tables("CreditCard").Rows(0)("ValidityEndDate")
                        objPaymentCardDtls.CardVerified = Convert.ToBoolean(IIf(IsDBNull(dsInDataset.Tables("CreditCard").Rows(0)("CardVerified")), "False", dsInDataset.Tables("CreditCard").Rows(0)("CardVerified")))
                        objPayment.PaymentCardDetail = objPaymentCardDtls
                        objPayment.Amount = dsInDataset.Tables("CreditCard").Rows(0)("TotalDeposit")
                        objContractInfoTMobile.paymentInformation = objPayment
                    End If
                End If
                ' Both groups use the same NetworkService instance and URL, and the same two
                ' credential objects.
                Dim objBusObjOOCTMobile As wsNetworkIntegration.BusinessObjectOutOfContractInfo = objNetworkInt.Connect(5, objContractInfoTMobile, objAuthentication1, objAuthentication)
                Dim datApprovedToBeSaved As New DataTable("tblNetworkIntegTransaction")
                datApprovedToBeSaved.Columns.Add("VendorTransactionID")
                datApprovedToBeSaved.Columns.Add("NetworkID")
                datApprovedToBeSaved.Columns.Add("TransactionType")
                datApprovedToBeSaved.Columns.Add("CustomerID")
                datApprovedToBeSaved.Columns.Add("ConnectionID")
                datApprovedToBeSaved.Columns.Add("NetworkStatus")
                datApprovedToBeSaved.Columns.Add("LastUpdatedBy")
                datApprovedToBeSaved.Columns.Add("SaleOrderID")
                datApprovedToBeSaved.Columns.Add("PhoneNumber")
                datApprovedToBeSaved.Columns.Add("FunctionID")
                datApprovedToBeSaved.Columns.Add("RequestedConnectionIDs")
                ' This approved row has the same layout and positional values as the first group's
                ' row, but with this group's TransactionID and ID string.
                If Not objBusObjOOCTMobile.IsError Then
                    datApprovedToBeSaved.Rows.Add(objContractInfoTMobile.TransactionID, 0, 2, _
                                                  0, 0, 6, 0, 0, "", 2, lstConnectionIDsForTMobile)
                    Dim dsApprovedTransToBeSaved As New DataSet
                    dsApprovedTransToBeSaved.Tables.Add(datApprovedToBeSaved)
                    Dim iApproved As Integer = oWS.SaveNetworkIntegTransaction(dsApprovedTransToBeSaved, cSession.DealerCode)
                End If

                If objBusObjOOCTMobile.ErrorCode = wsNetworkIntegration.NetworkErrorCode.BusinessObjectOOCExists Then
                    For Each objContractInfoIn As wsNetworkIntegration.ContractInfo In objBusObjOOCTMobile.BusinessObjectList
                        Dim count As Integer = objContractInfoIn.ConnectionInfo.Length - 1
                        For i As Integer = 0 To count
                            If objContractInfoIn.ConnectionInfo(i).Status = wsNetworkIntegration.ConnectionStatusType.OutOfContractChange Then
                                If lstSuccessfulConnectionIDs Is Nothing Then
                                    lstSuccessfulConnectionIDs = New List(Of String)
                                End If

                                ' Reply entries are again paired by index with
                                ' objContractInfoTMobile's connections. The entries are added to
                                ' the same class-level lists as the first group's.
                                lstSuccessfulConnectionIDs.Add(objContractInfoTMobile.ConnectionInfo(i).ConnectionID & IIf(IsNullOrEmpty(objContractInfoIn.ConnectionInfo(i).MSISDN), "", "|" & objContractInfoIn.ConnectionInfo(i).MSISDN) & IIf(IsNullOrEmpty(objContractInfoIn.ConnectionReference), "", "|" & objContractInfoIn.ConnectionReference))
                                lstSucConnPlusVendorTransactionID.Add(objContractInfoTMobile.ConnectionInfo(i).ConnectionID & "|" & objContractInfoTMobile.TransactionID)
                            End If
                            IsPaymentDetailsAdded = True
                        Next
                    Next
                End If

                ' An error here sets bIsCancelSaleOrder even though the first group's Connect call
                ' has already gone through. The first group's saved rows and list entries are not
                ' undone.
                If objBusObjOOCTMobile.IsError Then
                    Dim strMessage As String = ""
                    strMessage = objBusObjOOCTMobile.Status & vbCrLf & "Sale Order will be cancelled."
                    If MessageBox.Show(strMessage, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                        bIsCancelSaleOrder = True
                    Else
                        bIsCancelSaleOrder = False
                    End If
                    Return
                End If

                ' Set whenever the out-of-contract reply listed any connection. The FunctionID 3
                ' row for this group's TransactionID is then saved.
                If IsPaymentDetailsAdded Then
                    Dim datFailedToBeSaved As New DataTable("tblNetworkIntegTransaction")
                    datFailedToBeSaved.Columns.Add("VendorTransactionID")
                    datFailedToBeSaved.Columns.Add("NetworkID")
                    datFailedToBeSaved.Columns.Add("TransactionType")
                    datFailedToBeSaved.Columns.Add("CustomerID")
                    datFailedToBeSaved.Columns.Add("ConnectionID")
                    datFailedToBeSaved.Columns.Add("NetworkStatus")
                    datFailedToBeSaved.Columns.Add("LastUpdatedBy")
                    datFailedToBeSaved.Columns.Add("SaleOrderID")
                    datFailedToBeSaved.Columns.Add("PhoneNumber")
                    datFailedToBeSaved.Columns.Add("FunctionID")
                    datFailedToBeSaved.Rows.Add(objContractInfoTMobile.TransactionID, 0, 0, _
                                                0, 0, 0, 0, 0, "", 3)
                    Dim dsFailedTransToBeSaved As New DataSet
                    dsFailedTransToBeSaved.Tables.Add(datFailedToBeSaved)
                    Dim iFailed As Integer = oWS.SaveNetworkIntegTransaction(dsFailedTransToBeSaved, cSession.DealerCode)
                End If
            End If
        Catch ex As Exception
            ' Any exception ends the method after only a message box: a missing row, a failed enum
            ' parse, or a service or save failure. bIsCancelSaleOrder is left as it was, and work
            ' done before the failure is not undone.
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
