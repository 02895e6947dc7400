' Builds network-integration connection requests for a list of sale-order connections and sends
' them through the NetworkService web service's Connect call. Data for each request comes from the
' form's dsInDataset, the session product cache and oWS lookups. Each connection is filled with
' tariff, numbers, SIM serial, price plan, service options and type, then routed by
' ConnectionTypeID into connectionInfoList or connectionInfoListOutofContract. Each non-empty list
' becomes one ContractInfo that gets a branch code, a transaction ID and optional card payment
' before Connect is called. Results are saved through oWS.SaveNetworkIntegTransaction and added to
' the form-level success lists, and a failed first call sets bIsCancelSaleOrder and returns before
' the second list is sent.
Option Explicit On

Imports System.Data.SqlClient
Imports Calritro.View.Common
Imports Calritro.View.Common.Common
Imports Calritro.Model
Imports Calritro.View
Imports System.Web.Mail
Imports CalritroWordControl.cOpenDocument
Imports System.Threading
Imports System.Text.RegularExpressions
Imports Calritro.View.Common.wsNetworkIntegration
Imports Calritro.View.Common.Customer
Imports Calritro.View.Common.cSessionConst
Imports Calritro.View.Common.Connection
Imports Calritro.View.Common.Product
Imports System.Web.Services.Protocols
Imports Calritro.View.Common.wsVerificationService

Partial Public Class frmRequestProgress
    Inherits Calritro.View.Common.frmBase

#Region "Connect Multiple time"

    ''' <summary>
    ''' Each ID in lstConnectionID must be numeric and must match a row in dsInDataset's
    ''' tblConnection, because it is joined straight into DataTable.Select filter text and row (0)
    ''' of the result is read without a check. An empty list still runs the service and credential
    ''' lookups but sends nothing.
    ''' </summary>
    Private Sub ConnectWelsaNoMVNO(ByVal lstConnectionID As List(Of String))

        ' Two credential objects are passed to Connect. objAuthentication carries only the
        ' DealerID from the network-integration password table, and objAuthenticationTarrif
        ' carries the session dealer code plus the login and password stored on the e-business
        ' process row.
        Dim networkIntegService As wsNetworkIntegration.NetworkService = Nothing
        Dim objAuthentication As wsNetworkIntegration.Authentication = Nothing
        Dim objAuthenticationTarrif As wsNetworkIntegration.Authentication = Nothing
        Dim dsWelsanoEBusinessPRocess As DataSet
        Dim strEBusinessAddressMVNO As String = ""
        Dim strEBusinessAddressMVNOUserNAme As String = ""
        Dim strEBusinessAddressMVNOPassword As String = ""
        Dim connectionType As Integer

        Try

            ' networkIntegService starts as Nothing on every call, so this block always runs. The
            ' URL, login, password and resend count are re-read from row 0 of tblEBusinessProcess
            ' each time, and an empty table throws into the Catch at the end.
            If networkIntegService Is Nothing Then
                dsWelsanoEBusinessPRocess = oWS.EBusinessProcessList(MVNO_EBUSINESS_PROCESS_ID, cSession.DealerCode)
                strEBusinessAddressMVNO = dsWelsanoEBusinessPRocess.Tables("tblEBusinessProcess").Rows(0).Item("AddressToSend").ToString
                strEBusinessAddressMVNOUserNAme = dsWelsanoEBusinessPRocess.Tables("tblEBusinessProcess").Rows(0).Item("LoginID").ToString
                strEBusinessAddressMVNOPassword = dsWelsanoEBusinessPRocess.Tables("tblEBusinessProcess").Rows(0).Item("Password").ToString
                networkIntegService = New NetworkService
                networkIntegService.Url = strEBusinessAddressMVNO
                ' The resend-attempt count is stored in the form-level intReqAtt, with DBNull read
                ' as 0. IIf passes the DBNull through unconverted, so CInt only ever sees either 0
                ' or the stored value.
                intReqAtt = CInt(IIf(IsDBNull(dsWelsanoEBusinessPRocess.Tables("tblEBusinessProcess").Rows(0).Item("ReSendAttempts")), 0, dsWelsanoEBusinessPRocess.Tables("tblEBusinessProcess").Rows(0).Item("ReSendAttempts")))
                ' The Timeout is in milliseconds, so 600000 lets one synchronous Connect call
                ' block the form for up to ten minutes.
                networkIntegService.Timeout = 600000
            End If

            If objAuthentication Is Nothing Then
                Dim dsNetworkIntegrationPasswordsChk As DataSet
                ' Only the DealerID column of row 0 is used here. A DBNull DealerID makes CStr
                ' throw, which is caught by the outer handler.
                dsNetworkIntegrationPasswordsChk = oWS.GetNetworkIntegratePassword(MVNO_NETWORK_ID, cSession.DealerCode)
                objAuthentication = New Authentication()
                objAuthentication.DealerCode = CStr(dsNetworkIntegrationPasswordsChk.Tables("tblNetworkIntegDetail").Rows(0).Item("DealerID"))
            End If

            If objAuthenticationTarrif Is Nothing Then
                objAuthenticationTarrif = New wsNetworkIntegration.Authentication
                objAuthenticationTarrif.DealerCode = cSession.DealerCode
                objAuthenticationTarrif.UserName = strEBusinessAddressMVNOUserNAme
                objAuthenticationTarrif.Password = strEBusinessAddressMVNOPassword
            End If

            ' The first list gets connection types 1 and 3 and the second gets type 2. Each list
            ' is later sent as its own ContractInfo in a separate Connect call.
            Dim connectionInfoList As New List(Of wsNetworkIntegration.ConnectionInfo)
            Dim connectionInfoListOutofContract As New List(Of wsNetworkIntegration.ConnectionInfo)

            For Each strConnectionID As String In lstConnectionID

                Dim objConnectinInfo As wsNetworkIntegration.ConnectionInfo
                Dim drTblConnectTemp As DataRow
                Dim tariffIDTemp As Integer
                Dim drProduct As DataRow

                ' If a connection ID has no tblConnection row, the (0) index throws and the whole
                ' method stops in the Catch before either request is sent.
                drTblConnectTemp = dsInDataset.Tables("tblConnection").Select("ConnectionID=" & strConnectionID)(0)
                tariffIDTemp = CInt(drTblConnectTemp("MainTariffID"))

                ' The main tariff's product row in the cached tblProduct supplies the tariff name
                ' and monthly charge.
                drProduct = cSession.dsCache.Tables("tblProduct").Select("ProductID=" & tariffIDTemp)(0)

                objConnectinInfo = New wsNetworkIntegration.ConnectionInfo
                objConnectinInfo.Tarrif = CStr(drProduct("name"))
                ' A DBNull MonthlyCharge is sent as 0. The currency symbol is fixed as "GBP"
                ' whatever the product holds.
                objConnectinInfo.MonthlyRecurringCharge = CDbl(IIf(IsDBNull(drProduct("MonthlyCharge")), 0, drProduct("MonthlyCharge")))
                objConnectinInfo.MonthlyRecurringChargeCurrencySymbol = "GBP"

                ' When a PAC number is present, the MSISDN comes from PhoneNumberSimCard;
                ' otherwise it comes from PhoneNumber. If the chosen column is DBNull or empty,
                ' MSISDN is left unset.
                If IIf(IsDBNull(drTblConnectTemp("PACNumber")), "", drTblConnectTemp("PACNumber")) <> "" Then
                    If Not IsDBNull(drTblConnectTemp("PhoneNumberSimCard")) AndAlso Not IsNullOrEmpty(drTblConnectTemp("PhoneNumberSimCard")) Then
                        objConnectinInfo.MSISDN = CStr(drTblConnectTemp("PhoneNumberSimCard"))
                    End If
                Else
                    If Not IsDBNull(drTblConnectTemp("PhoneNumber")) AndAlso Not IsNullOrEmpty(drTblConnectTemp("PhoneNumber")) Then
                        objConnectinInfo.MSISDN = CStr(drTblConnectTemp("PhoneNumber"))
                    End If
                End If

                objConnectinInfo.IMEINo = CStr(IIf(IsDBNull(drTblConnectTemp("EMEINumber")), "", drTblConnectTemp("EMEINumber")))
                ' The raw serial is kept unaltered here because only connection types 2 and 3
                ' without prepay have it rewritten below.
                Dim strSimSerialNumber As String = CStr(IIf(IsDBNull(drTblConnectTemp("SIMSerialNumber")), "", drTblConnectTemp("SIMSerialNumber")))
                ' connectionType is only assigned for non-prepay types 2 and 3. It is declared
                ' outside the loop and is reset for each connection.
                connectionType = 0
                If IIf(IsDBNull(drTblConnectTemp("ConnectionTypeID")), 0, drTblConnectTemp("ConnectionTypeID")) = 2 And _
                    IIf(IsDBNull(drTblConnectTemp("bPrePay")), False, drTblConnectTemp("bPrePay")) = False Then
                    connectionType = 2
                ElseIf IIf(IsDBNull(drTblConnectTemp("ConnectionTypeID")), 0, drTblConnectTemp("ConnectionTypeID")) = 3 And _
                               IIf(IsDBNull(drTblConnectTemp("bPrePay")), False, drTblConnectTemp("bPrePay")) = False Then
                    connectionType = 3
                End If
                'simserial will contain sim serial without country code
                If connectionType = 2 Or connectionType = 3 Then
                    ' Only a 20-character serial is rewritten. For example, with a 20-character
                    ' serial, Substring(6, 12) keeps characters at indexes 6 to 17, dropping the
                    ' first six and last two, and ICCIDNoWithOutCountryCode is put in front. A
                    ' serial of any other length is sent as it is.
                    If strSimSerialNumber.Length = 20 Then
                        Dim strNewSimSerial As String
                        strNewSimSerial = (CStr(ICCIDNoWithOutCountryCode) & strSimSerialNumber.Substring(6, 12))
                        objConnectinInfo.SimSerial = strNewSimSerial
                    Else
                        objConnectinInfo.SimSerial = strSimSerialNumber
                    End If
                Else
                    objConnectinInfo.SimSerial = strSimSerialNumber
                End If

                'In Send notification pass the offer group as a price plan instead of product code
                Dim objPricePlan As New wsNetworkIntegration.PricePlan
                ' This is the same type-2, non-prepay test as above. Those connections send
                ' OfferID as the price-plan code, and every other connection sends
                ' TariffSupplierProductCode, with DBNull becoming an empty code.
                If IIf(IsDBNull(drTblConnectTemp("ConnectionTypeID")), 0, drTblConnectTemp("ConnectionTypeID")) = 2 And _
                   IIf(IsDBNull(drTblConnectTemp("bPrePay")), False, drTblConnectTemp("bPrePay")) = False Then
                    objPricePlan.Code = CStr(IIf(IsDBNull(drTblConnectTemp("OfferID")), "", drTblConnectTemp("OfferID")))
                Else
                    objPricePlan.Code = CStr(IIf(IsDBNull(drTblConnectTemp("TariffSupplierProductCode")), "", drTblConnectTemp("TariffSupplierProductCode")))
                End If

                Dim ConnectionAdvanceDetail As DataRow()
                ' This looks for a component of this connection whose product is
                ' mAdvancepaymentItemID. Its sale-order detail line supplies the price plan's
                ' OnOffCost. With no such component, or no matching detail row, OnOffCost is zero.
                ConnectionAdvanceDetail = dsInDataset.Tables("tblConnectionComponent").Select("ConnectionID=" & strConnectionID & " and ProductID=" & CStr(mAdvancepaymentItemID))
                If ConnectionAdvanceDetail.Length > 0 Then
                    Dim intSaleOrderDetailID As Integer

                    intSaleOrderDetailID = CInt(ConnectionAdvanceDetail(0).Item("SaleOrderDetailID"))
                    Dim drSaleOrderDetailAdvance As DataRow()
                    drSaleOrderDetailAdvance = dsInDataset.Tables("tblSaleOrderDetail").Select("SaleOrderDetailID=" & CStr(intSaleOrderDetailID))
                    If drSaleOrderDetailAdvance.Length > 0 Then
                        ' The price and tax are added as objects before CDec. For example, a
                        ' SellingPrice of 20 and a TotalTax of 4 give an OnOffCost of 24.
                        objPricePlan.OnOffCost = CDec(drSaleOrderDetailAdvance(0).Item("SellingPrice") + drSaleOrderDetailAdvance(0).Item("TotalTax"))
                    Else
                        objPricePlan.OnOffCost = Decimal.Zero
                    End If
                Else
                    objPricePlan.OnOffCost = Decimal.Zero
                End If

                objConnectinInfo.PricePlan = objPricePlan

                ' The column text must name a NetworkPayType member, and DBNull is read as "None".
                ' Any other text makes Enum.Parse throw, which aborts the whole loop, so no
                ' connection is sent.
                objConnectinInfo.RecurringPaymentType = CType([Enum].Parse(GetType(NetworkPayType), CStr(IIf(IsDBNull(drTblConnectTemp("RecurringPaymentType")), "None", drTblConnectTemp("RecurringPaymentType")))), wsNetworkIntegration.NetworkPayType)
                objConnectinInfo.UsagePaymentType = CType([Enum].Parse(GetType(NetworkPayType), CStr(IIf(IsDBNull(drTblConnectTemp("UsagePaymentType")), "None", drTblConnectTemp("UsagePaymentType")))), wsNetworkIntegration.NetworkPayType)

                ' The duration is found through two cache lookups: MainTariffID gives the
                ' product's ProductClassID, and that class's ConnectionDuration is used. A missing
                ' row in either table throws at the (0) index.
                Dim intProductClassID As Integer = CInt(cSession.dsCache.Tables("tblProduct").Select("ProductID=" & drTblConnectTemp("MainTariffID"))(0).Item("ProductClassID"))
                Dim intConnectionDuration As Integer = CInt(cSession.dsCache.Tables("tblProductClass").Select("ProductClassID=" & intProductClassID)(0).Item("ConnectionDuration"))
                objConnectinInfo.ConnectionDuration = intConnectionDuration

                objConnectinInfo.ConnectionID = strConnectionID

                ' The ServiceOptions text holds entries separated by "µ". Within an entry, the
                ' first run of characters before any "~", "/" or "^" is the code. A value between
                ' two "~" signs is the enable flag, and a value between two "^" signs is the type.
                If IIf(IsDBNull(drTblConnectTemp("ServiceOptions")), "", drTblConnectTemp("ServiceOptions")) <> "" Then
                    Dim lstServiceOptions As New List(Of wsNetworkIntegration.ServiceOption)
                    Dim serviceOptionArray As String = drTblConnectTemp("ServiceOptions").ToString()
                    ' Empty pieces from the split, such as the one after a trailing "µ", are
                    ' skipped by the check below, so they add no ServiceOption.
                    Dim serviceOptions() As String = serviceOptionArray.Split(CType("µ", Char))
                    For Each strServiceOptions As String In serviceOptions
                        If strServiceOptions <> "" Then
                            Dim pattr1 As String = ""
                            Dim pattr2 As String = ""
                            Dim pattr3 As String = ""
                            Dim objserviceoptions As New wsNetworkIntegration.ServiceOption

                            ' Worked example: for "ABC~1~^T^", pattern 1 captures "ABC" as Code,
                            ' pattern 2 captures "1" so IsToBeEnabled is True, and pattern 3
                            ' captures "T" as Type. Any flag value other than "1" gives False.
                            If strServiceOptions.Contains("~") Then 'If there are ~ signs then for sure there will be pattern1 AND pattern2
                                Dim entirePattern1 As Match = Regex.Match(strServiceOptions, "(^[^~/^]+).+") 'Pattern1
                                If entirePattern1.Success Then
                                    pattr1 = entirePattern1.Groups(1).Value
                                    If pattr1 <> "" Then
                                        objserviceoptions.Code = pattr1
                                    End If
                                End If


                                ' The greedy ".*" before the first "~" makes the capture start
                                ' after the second-to-last "~". The last "~" ends it, so with more
                                ' than two "~" signs only the text between the final pair is used.
                                Dim entirePattern2 As Match = Regex.Match(strServiceOptions, ".*~(.+)~.*") 'Pattern2
                                If entirePattern2.Success Then
                                    pattr2 = entirePattern2.Groups(1).Value
                                    If pattr2 <> "" Then
                                        objserviceoptions.IsToBeEnabled = CBool(IIf(pattr2 = "1", True, False))
                                    End If
                                End If

                                ' Pattern 3 behaves the same way with "^": the captured type is
                                ' the text between the last two "^" signs. With fewer than two,
                                ' Type stays unset.
                                Dim entirePattern3 As Match = Regex.Match(strServiceOptions, ".*\^(.+)\^.*") 'Pattern3
                                If entirePattern3.Success Then
                                    pattr3 = entirePattern3.Groups(1).Value
                                    If pattr3 <> "" Then
                                        objserviceoptions.Type = pattr3
                                    End If
                                End If

                            Else 'If there are no ~ signs then no pattern 2 is there

                                ' For an entry with no "~", such as "XYZ^T^", this gives Code
                                ' "XYZ", Type "T" and IsToBeEnabled False.
                                If strServiceOptions.Contains("^") Then
                                    Dim entirePattern1 As Match = Regex.Match(strServiceOptions, "(^[^~/^]+).+") 'Pattern1
                                    If entirePattern1.Success Then
                                        pattr1 = entirePattern1.Groups(1).Value
                                        If pattr1 <> "" Then
                                            objserviceoptions.Code = pattr1
                                        End If
                                    End If

                                    Dim entirePattern3 As Match = Regex.Match(strServiceOptions, ".*\^(.+)\^.*") 'Pattern3
                                    If entirePattern3.Success Then
                                        pattr3 = entirePattern3.Groups(1).Value
                                        If pattr3 <> "" Then
                                            objserviceoptions.Type = pattr3
                                        End If
                                    End If

                                    objserviceoptions.IsToBeEnabled = False

                                Else
                                    ' An entry with neither "~" nor "^" is used whole as the code,
                                    ' and the option is marked not to be enabled.
                                    objserviceoptions.Code = strServiceOptions
                                    objserviceoptions.IsToBeEnabled = False
                                End If

                            End If

                            lstServiceOptions.Add(objserviceoptions)
                        End If
                    Next
                    ' ServiceOptions is only assigned when the column holds text. Otherwise the
                    ' property keeps whatever default the proxy class gives it.
                    objConnectinInfo.ServiceOptions = lstServiceOptions.ToArray
                End If

                ' Each request is marked VendorConnected. The stored NetworkVendorTransactionID,
                ' which becomes "" when DBNull, is sent with it and later feeds the contract's
                ' ExternalTransactionID.
                objConnectinInfo.Status = ConnectionStatusType.VendorConnected
                objConnectinInfo.NetworkVendorTransactionID = CStr(IIf(IsDBNull(drTblConnectTemp("NetworkVendorTransactionID")), "", drTblConnectTemp("NetworkVendorTransactionID")))
                ' Porting details are sent only when a PAC number is present. PortingMSISDN is the
                ' existing number being moved, not the MSISDN chosen above.
                If IIf(IsDBNull(drTblConnectTemp("PACNumber")), "", drTblConnectTemp("PACNumber")) <> "" Then
                    objConnectinInfo.PACNumber = drTblConnectTemp("PACNumber").ToString
                    ' A DBNull estimated date becomes New Date(1, 1, 1). The value is turned into
                    ' text with ToString and parsed back with CDate, so it passes through the
                    ' current culture's date format.
                    objConnectinInfo.ActivationDate = CDate(IIf(IsDBNull(drTblConnectTemp("PortEstimatedActivationDate")), New Date(1, 1, 1), drTblConnectTemp("PortEstimatedActivationDate")).ToString)
                    objConnectinInfo.PortingMSISDN = CStr(IIf(IsDBNull(drTblConnectTemp("ExistingPhoneNumberForPort")), "", drTblConnectTemp("ExistingPhoneNumberForPort")))
                End If


                'Connection type HSIM,MVNO,MVNA
                If IIf(IsDBNull(drTblConnectTemp("ConnectionTypeID")), 0, drTblConnectTemp("ConnectionTypeID")) = 1 And _
                    IIf(IsDBNull(drTblConnectTemp("bPrePay")), False, drTblConnectTemp("bPrePay")) = True Then
                    ' ConnectionTypeID 1 with bPrePay True gives HSIM; type 1 without prepay gives
                    ' MVNA, type 2 gives MVNO and type 3 gives MVNE. A prepay type 2 or 3 matches
                    ' no branch and leaves ConnectionType unset.
                    objConnectinInfo.ConnectionType = wsNetworkIntegration.ConnectionType.HSIM
                ElseIf IIf(IsDBNull(drTblConnectTemp("ConnectionTypeID")), 0, drTblConnectTemp("ConnectionTypeID")) = 1 And _
                    IIf(IsDBNull(drTblConnectTemp("bPrePay")), False, drTblConnectTemp("bPrePay")) = False Then
                    objConnectinInfo.ConnectionType = wsNetworkIntegration.ConnectionType.MVNA
                ElseIf IIf(IsDBNull(drTblConnectTemp("ConnectionTypeID")), 0, drTblConnectTemp("ConnectionTypeID")) = 2 And _
                   IIf(IsDBNull(drTblConnectTemp("bPrePay")), False, drTblConnectTemp("bPrePay")) = False Then
                    objConnectinInfo.ConnectionType = wsNetworkIntegration.ConnectionType.MVNO
                ElseIf IIf(IsDBNull(drTblConnectTemp("ConnectionTypeID")), 0, drTblConnectTemp("ConnectionTypeID")) = 3 And _
                  IIf(IsDBNull(drTblConnectTemp("bPrePay")), False, drTblConnectTemp("bPrePay")) = False Then
                    objConnectinInfo.ConnectionType = wsNetworkIntegration.ConnectionType.MVNE
                End If
                ' CN is the default. It only changes when tblConnection has an IsHandsetAllowed
                ' column whose value is not True, including DBNull, and in that case S1 is sent.
                objConnectinInfo.HandsetOption = HandsetOption.CN

                If drTblConnectTemp.Table.Columns.Contains("IsHandsetAllowed") Then
                    If IIf(IsDBNull(drTblConnectTemp("IsHandsetAllowed")), False, drTblConnectTemp("IsHandsetAllowed")) = True Then
                        objConnectinInfo.HandsetOption = HandsetOption.CN
                    Else
                        objConnectinInfo.HandsetOption = HandsetOption.S1
                    End If
                End If

                ' Routing: types 1 and 3 go to the first list and type 2 to the second. A
                ' connection with any other type is built but added to neither list, so it is
                ' never sent.
                If drTblConnectTemp("ConnectionTypeID") = 1 Or drTblConnectTemp("ConnectionTypeID") = 3 Then

                    If objConnectinInfo.ConnectionType = wsNetworkIntegration.ConnectionType.MVNE Then
                        Dim objCreditCheckDetails As New CreditCheckDetails
                        ' List.Find returns the first entry in the form-level mCreditCheckDetails
                        ' that the predicate accepts, or Nothing. The new instance serves only to
                        ' supply the predicate method, and an MVNE connection takes
                        ' UpgradingNetworkID from the match.
                        objCreditCheckDetails = mCreditCheckDetails.Find(AddressOf objCreditCheckDetails.GetMVNECreditCheckDetails)
                        If Not objCreditCheckDetails Is Nothing Then
                            objConnectinInfo.UpgradingNetworkID = objCreditCheckDetails.NetworkID
                        End If
                    End If

                    connectionInfoList.Add(objConnectinInfo)
                ElseIf drTblConnectTemp("ConnectionTypeID") = 2 Then

                    Dim drEmployeProvidedProduct As CreditCheckDetails
                    drEmployeProvidedProduct = New CreditCheckDetails
                    ' The credit-check entry chosen by GetEECPCCheckDetails decides only the SIM
                    ' serial. When its NetworkID equals EE_NETWORK_ID, the serial is sent empty.
                    drEmployeProvidedProduct = mCreditCheckDetails.Find(AddressOf drEmployeProvidedProduct.GetEECPCCheckDetails)

                    ' Both branches add the connection to the second list. The only difference is
                    ' the cleared SimSerial.
                    If Not drEmployeProvidedProduct Is Nothing AndAlso drEmployeProvidedProduct.NetworkID = EE_NETWORK_ID Then
                        objConnectinInfo.SimSerial = ""
                        connectionInfoListOutofContract.Add(objConnectinInfo)
                    Else
                        connectionInfoListOutofContract.Add(objConnectinInfo)
                    End If

                End If
            Next

            ' Both list sections repeat the same steps in order: customer details, branch code,
            ' IDs, transaction ID, payment, Connect, then saving the records.
            If connectionInfoList.Count > 0 Then

                Dim ContInfo As New wsNetworkIntegration.ContractInfo
                ' SetCustomerInfromation is applied to the new contract before any connection or
                ' payment data is attached.
                SetCustomerInfromation(ContInfo)


                Dim intSiteID As Integer
                ' The branch code is set only when every link is present: a sale order with a
                ' SiteID, a matching session site, the MVNO e-business process row and a
                ' supplier-site row. If any link is missing, BranchCode stays unset without an
                ' error.
                If Not dsInDataset Is Nothing AndAlso dsInDataset.Tables.Contains("tblSaleOrder") AndAlso dsInDataset.Tables("tblSaleOrder").Rows.Count > 0 Then
                    intSiteID = CInt(dsInDataset.Tables("tblSaleOrder").Rows(0).Item("SiteID"))
                    If Not cSession.SiteList Is Nothing AndAlso cSession.SiteList.Tables.Contains("tblSite") AndAlso cSession.SiteList.Tables("tblSite").Rows.Count > 0 Then
                        Dim drSite As DataRow() = cSession.SiteList.Tables("tblSite").Select("SiteID =" & CStr(intSiteID))
                        If drSite.Length > 0 Then
                            If Not cSession.EBusinessProcessList Is Nothing AndAlso cSession.EBusinessProcessList.Tables.Contains("tblEbusinessProcess") AndAlso cSession.EBusinessProcessList.Tables("tblEbusinessProcess").Rows.Count > 0 Then
                                Dim drEbusinessProcess As DataRow() = cSession.EBusinessProcessList.Tables("tblEbusinessProcess").Select("EbusinessProcessID=" & CStr(MVNO_EBUSINESS_PROCESS_ID))
                                If drEbusinessProcess.Length > 0 Then
                                    ' The result is held As Object, so the Tables calls below are
                                    ' late-bound and resolved at run time.
                                    Dim dsSupplierSiteCode As Object = oWS.GetSupplierSiteCode(0, CInt(drEbusinessProcess(0).Item("SupplierID")), intSiteID, cSession.DealerCode)
                                    If Not dsSupplierSiteCode Is Nothing AndAlso dsSupplierSiteCode.Tables.Contains("tblSupplierSite") AndAlso dsSupplierSiteCode.Tables("tblSupplierSite").Rows.Count > 0 Then
                                        ContInfo.BranchCode = CStr(IIf(IsDBNull(dsSupplierSiteCode.Tables("tblSupplierSite").Rows(0).Item("SupplierSiteCode")), "", dsSupplierSiteCode.Tables("tblSupplierSite").Rows(0).Item("SupplierSiteCode")))
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

                Dim lstConnectioninfoToSales As List(Of wsNetworkIntegration.ConnectionInfo) = New List(Of wsNetworkIntegration.ConnectionInfo)
                strNewVendorTransactionIDOut = ""
                For Each connectObject As wsNetworkIntegration.ConnectionInfo In connectionInfoList
                    lstConnectioninfoToSales.Add(connectObject)
                    ' strSingleConnectionID and strNewVendorTransactionIDOut are form-level;
                    ' the external ID is cleared before each request and the connection IDs
                    ' before the out-of-contract one, so each record lists only its own
                    ' connection IDs and external ID.
                    If strSingleConnectionID = "" Then
                        strSingleConnectionID = connectObject.ConnectionID
                    Else
                        strSingleConnectionID = strSingleConnectionID & "," & connectObject.ConnectionID
                    End If

                    ' This takes the first non-empty NetworkVendorTransactionID in list order. An
                    ' empty value on an early connection does not block a later one.
                    If strNewVendorTransactionIDOut = "" Then
                        strNewVendorTransactionIDOut = connectObject.NetworkVendorTransactionID
                    End If
                Next

                ' The request carries the connections in the same order as the list, and the
                ' result handling below relies on that order.
                ContInfo.ConnectionInfo = lstConnectioninfoToSales.ToArray

                Dim boolIsConnectionSucess As Boolean = False
                Dim transactionID As String = ""

                If Not objAuthentication Is Nothing Then
                    ' The ID is the dealer code, the workstation ID and the current tick count
                    ' joined together, cut to 25 characters. For example, a 5-character code, a
                    ' 3-character workstation ID and 18 tick digits make 26 characters, and Mid
                    ' drops the last tick digit.
                    transactionID = objAuthentication.DealerCode & cSession.LogedInWorkstationID & DateTime.Now.Ticks.ToString
                    If transactionID.Length > 25 Then
                        transactionID = Mid(transactionID, 1, 25)
                    End If
                End If

                ContInfo.TransactionID = transactionID
                ContInfo.ExternalTransactionID = strNewVendorTransactionIDOut
                ' Payment is attached only when a CreditCard table exists and has rows, and only
                ' row 0 is used. Amount is that row's TotalDeposit, not a sum of the connections.
                If Not dsInDataset Is Nothing And Not dsInDataset.Tables("CreditCard") Is Nothing Then
                    If dsInDataset.Tables("CreditCard").Rows.Count > 0 Then
                        Dim payment As New wsNetworkIntegration.Payment
                        Dim PaymentCard As New wsNetworkIntegration.PaymentCard
                        PaymentCard.CardName = CStr(dsInDataset.Tables("CreditCard").Rows(0).Item("CardName"))
                        PaymentCard.CardNumber = CStr(dsInDataset.Tables("CreditCard").Rows(0).Item("CardNo"))
                        PaymentCard.CardTypeDetails = CType([Enum].Parse(GetType(CardType), CStr(dsInDataset.Tables("CreditCard").Rows(0).Item("CardTypeID"))), wsNetworkIntegration.CardType)
                        PaymentCard.CV2 = CStr(dsInDataset.Tables("CreditCard").Rows(0).Item("CSV2IssueNo"))
                        PaymentCard.HolderName = CStr(dsInDataset.Tables("CreditCard").Rows(0).Item("AccountHolder"))
                        PaymentCard.IssueNumber = CStr(dsInDataset.Tables("CreditCard").Rows(0).Item("IssueNo"))
                        PaymentCard.ValidFrom = CStr(dsInDataset.Tables("CreditCard").Rows(0).Item("ValidityStartDate"))
                        PaymentCard.ValidTo = CStr(dsInDataset.Tables("CreditCard").Rows(0).Item("ValidityEndDate"))
                        ' A DBNull CardVerified is passed as the text "False" so that
                        ' Convert.ToBoolean reads it as False. Other columns are converted with
                        ' CStr and need non-null values.
                        PaymentCard.CardVerified = Convert.ToBoolean(IIf(IsDBNull(dsInDataset.Tables("CreditCard").Rows(0).Item("CardVerified")), "False", dsInDataset.Tables("CreditCard").Rows(0).Item("CardVerified")))
                        payment.PaymentCardDetail = PaymentCard
                        payment.Amount = CDec(dsInDataset.Tables("CreditCard").Rows(0).Item("TotalDeposit"))
                        ContInfo.paymentInformation = payment
                    End If
                End If


                ' The call is synchronous and uses both credential objects. A SOAP fault or
                ' timeout throws into the outer Catch, which skips every save below.
                Dim ConnectionResult As wsNetworkIntegration.BusinessObjectOutOfContractInfo = networkIntegService.Connect(mMVNOEBUSINESS_PROCESS_ID, ContInfo, objAuthenticationTarrif, objAuthentication)

                ' The row added below fills these columns in the order they are declared, so
                ' adding or reordering a column changes which value lands where.
                Dim dtNetworkIntegTransactionMVNO As New DataTable("tblNetworkIntegTransaction")
                dtNetworkIntegTransactionMVNO.Columns.Add("VendorTransactionID")
                dtNetworkIntegTransactionMVNO.Columns.Add("NetworkID")
                dtNetworkIntegTransactionMVNO.Columns.Add("TransactionType")
                dtNetworkIntegTransactionMVNO.Columns.Add("CustomerID")
                dtNetworkIntegTransactionMVNO.Columns.Add("ConnectionID")
                dtNetworkIntegTransactionMVNO.Columns.Add("NetworkStatus")
                dtNetworkIntegTransactionMVNO.Columns.Add("LastUpdatedBy")
                dtNetworkIntegTransactionMVNO.Columns.Add("SaleOrderID")
                dtNetworkIntegTransactionMVNO.Columns.Add("PhoneNumber")
                dtNetworkIntegTransactionMVNO.Columns.Add("FunctionID")
                dtNetworkIntegTransactionMVNO.Columns.Add("RequestedConnectionIDs")
                dtNetworkIntegTransactionMVNO.Columns.Add("URN")
                If Not ConnectionResult.IsError Then
                    Dim strConnectionRef As String
                    Dim RetObjNetworkIntegTransaction As Integer
                    ' The reference saved as URN is the first returned connection's
                    ' ConnectionReference when it is non-empty. Otherwise the contract-level
                    ' ConnectionReference of the first returned business object is used.
                    If Not ConnectionResult.BusinessObjectList(0).ConnectionInfo Is Nothing AndAlso ConnectionResult.BusinessObjectList(0).ConnectionInfo(0).ConnectionReference <> "" Then
                        strConnectionRef = ConnectionResult.BusinessObjectList(0).ConnectionInfo(0).ConnectionReference
                    Else
                        strConnectionRef = ConnectionResult.BusinessObjectList(0).ConnectionReference
                    End If
                    ' Positionally, the row holds TransactionID as VendorTransactionID, then 0, 2,
                    ' 0, 0, 6 and 0 for NetworkID to LastUpdatedBy, then SaleOrderID, an empty
                    ' PhoneNumber, FunctionID 2, the joined connection IDs and the reference.
                    dtNetworkIntegTransactionMVNO.Rows.Add(New Object() {ContInfo.TransactionID, 0, _
                              2, 0, 0, 6, 0, SaleOrderID, "", 2, strSingleConnectionID, strConnectionRef})
                    Dim dsNetworkIntegTransaction As DataSet
                    dsNetworkIntegTransaction = New DataSet
                    dsNetworkIntegTransaction.Tables.Add(dtNetworkIntegTransactionMVNO)
                    RetObjNetworkIntegTransaction = oWS.SaveNetworkIntegTransaction(dsNetworkIntegTransaction, cSession.DealerCode)
                End If

                ' Success lists are only filled when ErrorCode is PartialSuccess, so a result with
                ' any other non-error code leaves boolIsConnectionSucess False and skips the
                ' second record.
                If ConnectionResult.ErrorCode = wsNetworkIntegration.ErrorCodeType.PartialSuccess Then
                    For Each ContractConn As wsNetworkIntegration.ContractInfo In ConnectionResult.BusinessObjectList

                        Dim lastindex As Integer = ContractConn.ConnectionInfo.Length - 1
                        For i As Integer = 0 To lastindex
                            If ContractConn.ConnectionInfo(i).Status = ConnectionStatusType.TransactSuccess Then
                                If lstSuccessfulConnectionIDs Is Nothing Then
                                    lstSuccessfulConnectionIDs = New List(Of String)
                                End If
                                ' The entry joins the ConnectionID taken from the request at the
                                ' same index i, then "|MSISDN" and "|reference", each part added
                                ' only when non-empty. For example, ID 15, no MSISDN and reference
                                ' R9 give "15|R9".
                                lstSuccessfulConnectionIDs.Add(CStr(ContInfo.ConnectionInfo(i).ConnectionID & (IIf(IsNullOrEmpty(ContractConn.ConnectionInfo(i).MSISDN), "", "|" & ContractConn.ConnectionInfo(i).MSISDN)) & IIf(IsNullOrEmpty(ContractConn.ConnectionReference), "", "|" & ContractConn.ConnectionReference)))
                                ' Unlike the list above, this always adds the separator, so an
                                ' empty reference gives "15|". The list is not created here and
                                ' must already exist.
                                lstSucConnPlusVendorTransactionID.Add(ContInfo.ConnectionInfo(i).ConnectionID + "|" + ContractConn.ConnectionReference)
                                boolIsConnectionSucess = True

                            End If
                        Next
                    Next
                End If
                ' The flag is set to True on the first connection that did not succeed, which
                ' stops the scan of that contract. It is declared As Object, so the comparisons
                ' below are late-bound.
                Dim boolIsConnectionAllSucess As Object = False
                If ConnectionResult.ErrorCode = wsNetworkIntegration.ErrorCodeType.PartialSuccess Then
                    For Each ContractConn As wsNetworkIntegration.ContractInfo In ConnectionResult.BusinessObjectList
                        Dim lastindex As Integer = ContractConn.ConnectionInfo.Length - 1
                        For i As Integer = 0 To lastindex
                            If Not ContractConn.ConnectionInfo(i).Status = ConnectionStatusType.TransactSuccess Then
                                MessageBox.Show("Connection failed. You can try to connect again from workflow (Connection Pending)")
                                boolIsConnectionAllSucess = True
                                Exit For
                            End If
                        Next
                        ' The flag is not reset between contracts, so after one failure no later
                        ' contract shows the success message.
                        If boolIsConnectionAllSucess = False Then
                            MessageBox.Show("Connection successfully completed")
                        End If
                    Next
                End If

                ' The Status text is shown only when no per-connection failure message was shown.
                ' An OK answer sets bIsCancelSaleOrder to True, and in every other case it is set
                ' to False.
                If ConnectionResult.IsError Then
                    Dim strErrorDescription As String = ""
                    strErrorDescription = ConnectionResult.Status
                    If Not boolIsConnectionAllSucess AndAlso MessageBox.Show(strErrorDescription, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                        bIsCancelSaleOrder = True
                    Else
                        bIsCancelSaleOrder = False
                    End If
                    ' Returning here means an error in the first request also stops the second
                    ' list from being sent.
                    Exit Sub
                End If


                ' A second record is saved only when at least one connection came back
                ' TransactSuccess in a PartialSuccess result.
                If boolIsConnectionSucess Then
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
                    ' Positionally, the row holds TransactionID, then 0, 0, 0, 0, 0 and 0, then
                    ' SaleOrderID, an empty PhoneNumber and FunctionID 3. The table has no
                    ' RequestedConnectionIDs or URN columns.
                    dtNetworkIntegTransaction.Rows.Add(New Object() {ContInfo.TransactionID, 0, _
                               0, 0, 0, 0, 0, SaleOrderID, "", 3})

                    Dim dsNetworkIntegTransaction As DataSet
                    dsNetworkIntegTransaction = New DataSet
                    dsNetworkIntegTransaction.Tables.Add(dtNetworkIntegTransaction)
                    Dim RetObjNetworkIntegTransaction As Integer
                    RetObjNetworkIntegTransaction = oWS.SaveNetworkIntegTransaction(dsNetworkIntegTransaction, cSession.DealerCode)
                End If

            End If

            ' This sends the type-2 connections as a second, independent contract with its own
            ' transaction ID, generated from a later tick count.
            If connectionInfoListOutofContract.Count > 0 Then

                Dim credt As New wsNetworkIntegration.ContractInfo
                Dim connectionInfoListtoSales As List(Of wsNetworkIntegration.ConnectionInfo) = New List(Of wsNetworkIntegration.ConnectionInfo)
                SetCustomerInfromation(credt)


                Dim intSiteID As Integer
                If Not dsInDataset Is Nothing AndAlso dsInDataset.Tables.Contains("tblSaleOrder") AndAlso dsInDataset.Tables("tblSaleOrder").Rows.Count > 0 Then
                    intSiteID = CInt(dsInDataset.Tables("tblSaleOrder").Rows(0).Item("SiteID"))
                    If Not cSession.SiteList Is Nothing AndAlso cSession.SiteList.Tables.Contains("tblSite") AndAlso cSession.SiteList.Tables("tblSite").Rows.Count > 0 Then
                        Dim drSite As DataRow() = cSession.SiteList.Tables("tblSite").Select("SiteID =" & CStr(intSiteID))
                        If drSite.Length > 0 Then
                            If Not cSession.EBusinessProcessList Is Nothing AndAlso cSession.EBusinessProcessList.Tables.Contains("tblEbusinessProcess") AndAlso cSession.EBusinessProcessList.Tables("tblEbusinessProcess").Rows.Count > 0 Then
                                Dim drEbusinessProcess As DataRow() = cSession.EBusinessProcessList.Tables("tblEbusinessProcess").Select("EbusinessProcessID=" & CStr(MVNO_EBUSINESS_PROCESS_ID))
                                If drEbusinessProcess.Length > 0 Then
                                    Dim dsSupplierSiteCode As Object = oWS.GetSupplierSiteCode(0, CInt(drEbusinessProcess(0).Item("SupplierID")), intSiteID, cSession.DealerCode)
                                    If Not dsSupplierSiteCode Is Nothing AndAlso dsSupplierSiteCode.Tables.Contains("tblSupplierSite") AndAlso dsSupplierSiteCode.Tables("tblSupplierSite").Rows.Count > 0 Then
                                        credt.BranchCode = CStr(IIf(IsDBNull(dsSupplierSiteCode.Tables("tblSupplierSite").Rows(0).Item("SupplierSiteCode")), "", dsSupplierSiteCode.Tables("tblSupplierSite").Rows(0).Item("SupplierSiteCode")))
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

                ' Clearing the form-level fields here keeps the first request's IDs out of this
                ' request's saved record.
                strSingleConnectionID = ""
                strNewVendorTransactionIDOut = ""
                For Each connectObject As wsNetworkIntegration.ConnectionInfo In connectionInfoListOutofContract
                    connectionInfoListtoSales.Add(connectObject)
                    If strSingleConnectionID = "" Then
                        strSingleConnectionID = connectObject.ConnectionID
                    Else
                        strSingleConnectionID = strSingleConnectionID & "," & connectObject.ConnectionID
                    End If

                    If strNewVendorTransactionIDOut = "" Then
                        strNewVendorTransactionIDOut = connectObject.NetworkVendorTransactionID
                    End If
                Next

                ' As above, the array keeps list order so that result index i maps back to
                ' credt.ConnectionInfo(i).
                credt.ConnectionInfo = connectionInfoListtoSales.ToArray

                Dim boolIsConnectionSucess As Boolean = False
                Dim transactionID As String = ""

                If Not objAuthentication Is Nothing Then
                    transactionID = objAuthentication.DealerCode & cSession.LogedInWorkstationID & DateTime.Now.Ticks.ToString
                    If transactionID.Length > 25 Then
                        transactionID = Mid(transactionID, 1, 25)
                    End If
                End If

                credt.TransactionID = transactionID
                credt.ExternalTransactionID = strNewVendorTransactionIDOut
                If Not dsInDataset Is Nothing And Not dsInDataset.Tables("CreditCard") Is Nothing Then
                    If dsInDataset.Tables("CreditCard").Rows.Count > 0 Then
                        Dim payment As New wsNetworkIntegration.Payment
                        Dim PaymentCard As New wsNetworkIntegration.PaymentCard
                        PaymentCard.CardName = CStr(dsInDataset.Tables("CreditCard").Rows(0).Item("CardName"))
                        PaymentCard.CardNumber = CStr(dsInDataset.Tables("CreditCard").Rows(0).Item("CardNo"))
                        PaymentCard.CardTypeDetails = CType([Enum].Parse(GetType(CardType), CStr(dsInDataset.Tables("CreditCard").Rows(0).Item("CardTypeID"))), wsNetworkIntegration.CardType)
                        PaymentCard.CV2 = CStr(dsInDataset.Tables("CreditCard").Rows(0).Item("CSV2IssueNo"))
                        PaymentCard.HolderName = CStr(dsInDataset.Tables("CreditCard").Rows(0).Item("AccountHolder"))
                        PaymentCard.IssueNumber = CStr(dsInDataset.Tables("CreditCard").Rows(0).Item("IssueNo"))
                        PaymentCard.ValidFrom = CStr(dsInDataset.Tables("CreditCard").Rows(0).Item("ValidityStartDate"))
                        PaymentCard.ValidTo = CStr(dsInDataset.Tables("CreditCard").Rows(0).Item("ValidityEndDate"))
                        PaymentCard.CardVerified = Convert.ToBoolean(IIf(IsDBNull(dsInDataset.Tables("CreditCard").Rows(0).Item("CardVerified")), "False", dsInDataset.Tables("CreditCard").Rows(0).Item("CardVerified")))
                        payment.PaymentCardDetail = PaymentCard
                        payment.Amount = CDec(dsInDataset.Tables("CreditCard").Rows(0).Item("TotalDeposit"))
                        credt.paymentInformation = payment
                    End If
                End If
                ' Connect is called with MVNO_EBUSINESS_PROCESS_ID and the same two credential
                ' objects used for the first request.
                Dim ConnectionResult As wsNetworkIntegration.BusinessObjectOutOfContractInfo = networkIntegService.Connect(MVNO_EBUSINESS_PROCESS_ID, credt, objAuthenticationTarrif, objAuthentication)
                Dim dtNetworkIntegTransactionMVNO As New DataTable("tblNetworkIntegTransaction")
                dtNetworkIntegTransactionMVNO.Columns.Add("VendorTransactionID")
                dtNetworkIntegTransactionMVNO.Columns.Add("NetworkID")
                dtNetworkIntegTransactionMVNO.Columns.Add("TransactionType")
                dtNetworkIntegTransactionMVNO.Columns.Add("CustomerID")
                dtNetworkIntegTransactionMVNO.Columns.Add("ConnectionID")
                dtNetworkIntegTransactionMVNO.Columns.Add("NetworkStatus")
                dtNetworkIntegTransactionMVNO.Columns.Add("LastUpdatedBy")
                dtNetworkIntegTransactionMVNO.Columns.Add("SaleOrderID")
                dtNetworkIntegTransactionMVNO.Columns.Add("PhoneNumber")
                dtNetworkIntegTransactionMVNO.Columns.Add("FunctionID")
                dtNetworkIntegTransactionMVNO.Columns.Add("RequestedConnectionIDs")
                dtNetworkIntegTransactionMVNO.Columns.Add("URN")
                If Not ConnectionResult.IsError Then
                    Dim Compcontractreference As String
                    Dim RetObjNetworkIntegTransaction As Integer
                    ' The reference is chosen the same way as for the first request: the first
                    ' connection's reference if non-empty, otherwise the contract-level one.
                    If Not ConnectionResult.BusinessObjectList(0).ConnectionInfo Is Nothing AndAlso ConnectionResult.BusinessObjectList(0).ConnectionInfo(0).ConnectionReference <> "" Then
                        Compcontractreference = ConnectionResult.BusinessObjectList(0).ConnectionInfo(0).ConnectionReference
                    Else
                        Compcontractreference = ConnectionResult.BusinessObjectList(0).ConnectionReference
                    End If
                    dtNetworkIntegTransactionMVNO.Rows.Add(New Object() {credt.TransactionID, 0, _
                              2, 0, 0, 6, 0, SaleOrderID, "", 2, strSingleConnectionID, Compcontractreference})
                    Dim dsNetworkIntegTransaction As DataSet
                    dsNetworkIntegTransaction = New DataSet
                    dsNetworkIntegTransaction.Tables.Add(dtNetworkIntegTransactionMVNO)
                    RetObjNetworkIntegTransaction = oWS.SaveNetworkIntegTransaction(dsNetworkIntegTransaction, cSession.DealerCode)
                End If

                ' The result is handled as for the first request. Successes in a PartialSuccess
                ' result are appended to the same form-level lists, so they hold entries from both
                ' requests.
                If ConnectionResult.ErrorCode = wsNetworkIntegration.ErrorCodeType.PartialSuccess Then

                    For Each ContractConn As wsNetworkIntegration.ContractInfo In ConnectionResult.BusinessObjectList

                        Dim lastindex As Integer = ContractConn.ConnectionInfo.Length - 1
                        For i As Integer = 0 To lastindex
                            If ContractConn.ConnectionInfo(i).Status = ConnectionStatusType.TransactSuccess Then
                                If lstSuccessfulConnectionIDs Is Nothing Then
                                    lstSuccessfulConnectionIDs = New List(Of String)
                                End If
                                ' The entry format is the same "ID|MSISDN|reference" form with
                                ' empty parts left out, and the ID comes from the request entry at
                                ' the same index.
                                lstSuccessfulConnectionIDs.Add(CStr(credt.ConnectionInfo(i).ConnectionID & (IIf(IsNullOrEmpty(ContractConn.ConnectionInfo(i).MSISDN), "", "|" & ContractConn.ConnectionInfo(i).MSISDN)) & IIf(IsNullOrEmpty(ContractConn.ConnectionReference), "", "|" & ContractConn.ConnectionReference)))
                                lstSucConnPlusVendorTransactionID.Add(credt.ConnectionInfo(i).ConnectionID + "|" + ContractConn.ConnectionReference)
                                boolIsConnectionSucess = True
                            End If
                        Next
                    Next
                End If
                ' This flag follows the same rules as the first request's: True after the first
                ' failed connection, and never reset between contracts.
                Dim boolIsConnectionAllSucess As Object = False
                If ConnectionResult.ErrorCode = wsNetworkIntegration.ErrorCodeType.PartialSuccess Then
                    For Each ContractConn As wsNetworkIntegration.ContractInfo In ConnectionResult.BusinessObjectList
                        Dim lastindex As Integer = ContractConn.ConnectionInfo.Length - 1
                        For i As Integer = 0 To lastindex
                            If Not ContractConn.ConnectionInfo(i).Status = ConnectionStatusType.TransactSuccess Then
                                MessageBox.Show("Connection failed. You can try to connect again from workflow (Connection Pending)")
                                boolIsConnectionAllSucess = True
                                Exit For
                            End If
                        Next
                        If boolIsConnectionAllSucess = False Then
                            MessageBox.Show("Connection successfully completed")
                        End If
                    Next
                End If

                If ConnectionResult.IsError Then
                    Dim strErrorDescription As String = ""
                    ' Here the error text adds a second line saying the sale order will be
                    ' cancelled, which matches bIsCancelSaleOrder being set on OK.
                    strErrorDescription = ConnectionResult.Status & vbNewLine & "Sale Order will be cancelled."

                    If Not boolIsConnectionAllSucess AndAlso MessageBox.Show(strErrorDescription, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                        bIsCancelSaleOrder = True
                    Else
                        bIsCancelSaleOrder = False
                    End If
                    ' Returning here skips the second record. Records already saved for the first
                    ' request stay in place.
                    Exit Sub
                End If

                ' The same second record is saved as for the first request, keyed on this
                ' request's TransactionID.
                If boolIsConnectionSucess Then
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
                    Dim Compcontractreference As String
                    If ConnectionResult.BusinessObjectList(0).ConnectionInfo(0).ConnectionReference <> "" Then
                        Compcontractreference = ConnectionResult.BusinessObjectList(0).ConnectionInfo(0).ConnectionReference
                    Else
                        Compcontractreference = ConnectionResult.BusinessObjectList(0).ConnectionReference
                    End If
                    ' The row values follow the same column order as the first request's second
                    ' record, with FunctionID 3 last.
                    dtNetworkIntegTransaction.Rows.Add(New Object() {credt.TransactionID, 0, _
                               0, 0, 0, 0, 0, SaleOrderID, "", 3})

                    Dim dsNetworkIntegTransaction As DataSet
                    dsNetworkIntegTransaction = New DataSet
                    dsNetworkIntegTransaction.Tables.Add(dtNetworkIntegTransaction)
                    Dim RetObjNetworkIntegTransaction As Integer
                    RetObjNetworkIntegTransaction = oWS.SaveNetworkIntegTransaction(dsNetworkIntegTransaction, cSession.DealerCode)
                End If
            End If
        Catch ex As Exception
            ' Any exception, such as a missing row, a bad enum text or a service fault, shows its
            ' message and leaves bIsCancelSaleOrder and the success lists as they stood at that
            ' point.
            MessageBox.Show(ex.Message(), "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region
End Class
