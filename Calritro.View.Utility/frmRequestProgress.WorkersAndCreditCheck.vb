' Sorts connection IDs into per-group lists on two background workers and runs a credit check
' against a network web service. Each DoWork handler reads lstDictionaryConnectionID, keeps the
' keys whose value matches a process ID, and passes each non-empty list to its ConnectWelsaNo
' method on the worker thread. CustomerCreditStatusCheck builds a consumer request from drCustomer
' plus the customer's address and bank data, sends VetConsumer, polls QueryStatus while the reply
' code is 6, and saves a transaction row when the code is 1. The form refuses to close while
' either worker is busy.
Imports System.ComponentModel
Imports System.Windows
Imports System.Windows.Forms

Imports Calritro.View.Common

Partial Public Class frmRequestProgress
    Inherits Calritro.View.Common.frmBase

    ''' <summary>
    ''' Picks out the dictionary keys whose value is 11 and hands them to ConnectWelsaNoVodafone.
    ''' The Catch here stops any exception from leaving DoWork, so it is shown as a message rather
    ''' than passed to the completion event.
    ''' </summary>
    Private Sub bkwProgress_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bkwProgress.DoWork
        Try
            'Vodafone
            lstVodafoneConnectionID = New List(Of String)
            ' A Nothing or empty dictionary leaves the list empty, and the handler below is then
            ' skipped.
            If (Not lstDictionaryConnectionID Is Nothing) Then
                If lstDictionaryConnectionID.Count > 0 Then
                    For Each kvp As KeyValuePair(Of String, Integer) In lstDictionaryConnectionID
                        If kvp.Value = 11 Then
                            lstVodafoneConnectionID.Add(kvp.Key)
                        End If
                    Next
                End If
            End If

            If lstVodafoneConnectionID.Count > 0 Then
                ConnectWelsaNoVodafone(lstVodafoneConnectionID)
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString(), MsgBoxStyle.Information, "calritro connect")
        End Try
    End Sub

    ''' <summary>
    ''' Makes one pass over the dictionary and fills three lists: keys with value 13, keys matching
    ''' EE_EBUSINESS_PROCESS_ID, and keys matching MVNO_EBUSINESS_PROCESS_ID.
    ''' </summary>
    Private Sub bkwProgressTMobile_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bkwProgressTMobile.DoWork
        Try
            lstTMobileConnectionID = New List(Of String)
            lstEEConnectionID = New List(Of String)
            lstMVNOConnectionID = New List(Of String)

            ' The lists are reset before this guard, so a second run clears them and then returns.
            ' This handler never sets mThreadAlreadyStarted back to False, so only the first run
            ' does any work.
            If mThreadAlreadyStarted Then
                Exit Sub
            End If

            mThreadAlreadyStarted = True
            'T-Mobile
            If (Not lstDictionaryConnectionID Is Nothing) Then
                If lstDictionaryConnectionID.Count > 0 Then
                    ' Each entry is tested against all three values separately, so it goes into
                    ' every list whose value it matches.
                    For Each kvp As KeyValuePair(Of String, Integer) In lstDictionaryConnectionID
                        If kvp.Value = 13 Then
                            lstTMobileConnectionID.Add(kvp.Key)
                        End If

                        If kvp.Value = EE_EBUSINESS_PROCESS_ID Then
                            lstEEConnectionID.Add(kvp.Key)
                        End If

                        If kvp.Value = MVNO_EBUSINESS_PROCESS_ID Then
                            lstMVNOConnectionID.Add(kvp.Key)
                        End If
                    Next
                End If
            End If

            ' The three handlers run one after another on this worker thread, each only if its
            ' list is non-empty. An exception in one jumps to the Catch, and the later handlers
            ' are skipped.
            If lstTMobileConnectionID.Count > 0 Then
                ConnectWelsaNoTMobile(lstTMobileConnectionID)
            End If

            If lstEEConnectionID.Count > 0 Then
                ConnectWelsaNoEE(lstEEConnectionID)
            End If

            If lstMVNOConnectionID.Count > 0 Then
                ConnectWelsaNoMVNO(lstMVNOConnectionID)
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString(), MsgBoxStyle.Information, "calritro connect")
        End Try
    End Sub


    ''' <summary>
    ''' Returns True only when the service reply ends with code 1 and the transaction row has been
    ''' saved. Every other outcome returns False: a missing process row, a Nothing reply, error
    ''' replies, polling that runs out, or an exception.
    ''' </summary>
    Private Function CustomerCreditStatusCheck(ByRef strNewVendorTransactionID As String, ByVal intConnectionID As Integer) As Boolean
        Try
            Dim strAddress As String = ""
            Dim strLoginID As String = ""
            Dim strPassword As String = ""
            Dim oCurrentAddress As WSNetworkIntegration.Address

            Dim ds As DataSet
            ' The customer data set comes from the same service object as the saves below. Its
            ' tblAddressbyObjectType table supplies the credit-check address further down.
            ds = oWS.CustomerListAll(drCustomer("CustomerID"), cSession.DealerCode)

            Dim dtrCreditAddress As DataRow
            Dim strVendorTransactionID As String = ""
            Dim blnSaveTransaction As Boolean = False

            Dim intReSendAttempts As Integer
            Dim drA() As DataRow

            Dim oNetworkService As WSNetworkIntegration.NetworkService
            Dim oAuthenticationAuthorisation As WSNetworkIntegration.Authentication
            Dim oAuthenticationInstruction As WSNetworkIntegration.Authentication

            ' The service URL, resend count and instruction login all come from the first
            ' EBusinessProcessID=11 row. Without that row the user gets a message, and Exit
            ' Function returns the Boolean default, False.
            If oNetworkService Is Nothing Then
                drA = cSession.EBusinessProcessList.Tables("tblEBusinessProcess").Select("EBusinessProcessID=11")

                If drA.Length > 0 Then
                    oNetworkService = New WSNetworkIntegration.NetworkService
                    oNetworkService.Url = drA(0)("AddressToSend").ToString()
                    ' The string is converted to Integer implicitly, so a non-numeric value throws
                    ' and ends in the Catch below.
                    intReSendAttempts = drA(0)("ReSendAttempts").ToString()
                    strAddress = drA(0)("AddressToSend").ToString()
                    strLoginID = drA(0)("LoginID").ToString()
                    strPassword = drA(0)("Password").ToString()
                Else
                    MsgBox("eBusiness process not set.", MsgBoxStyle.Information, "calritro connect")
                    Exit Function
                End If
            End If

            ' The authorisation credentials come from the first tblNetworkIntegDetail row. If that
            ' table has no rows, Rows(0) throws and the Catch handles it.
            If oAuthenticationAuthorisation Is Nothing Then
                Dim dsA As DataSet
                dsA = oWS.GetNetworkIntegratePassword(1, cSession.DealerCode)

                oAuthenticationAuthorisation = New WSNetworkIntegration.Authentication
                oAuthenticationAuthorisation.UserName = dsA.Tables("tblNetworkIntegDetail").Rows(0)("UserName")
                oAuthenticationAuthorisation.Password = dsA.Tables("tblNetworkIntegDetail").Rows(0)("Password")
                oAuthenticationAuthorisation.DealerCode = dsA.Tables("tblNetworkIntegDetail").Rows(0)("DealerID")
            End If

            ' The instruction credentials pair the session dealer code with the login and password
            ' read from the process row.
            If oAuthenticationInstruction Is Nothing Then
                oAuthenticationInstruction = New WSNetworkIntegration.Authentication
                oAuthenticationInstruction.DealerCode = cSession.DealerCode
                oAuthenticationInstruction.UserName = strLoginID
                oAuthenticationInstruction.Password = strPassword
            End If

            ' The ID is the dealer code, then the workstation ID, then the current tick count, cut
            ' to 25 characters. For example, "DLR01" + "12" + an 18-digit tick count is exactly 25
            ' characters and is kept whole. A six-character dealer code gives 26 characters, and
            ' Mid drops the last tick digit.
            If strVendorTransactionID Is Nothing OrElse strVendorTransactionID = "" Then
                strVendorTransactionID = oAuthenticationAuthorisation.DealerCode & cSession.LogedInWorkstationID & Date.Now.Ticks.ToString()
            End If

            If strVendorTransactionID.Length > 25 Then
                strVendorTransactionID = Mid(strVendorTransactionID, 1, 25)
            End If

            Dim oContractInfo As WSNetworkIntegration.ContractInfo
            oContractInfo = New WSNetworkIntegration.ContractInfo

            oContractInfo.ConnectionsRequested = 1

            ' A DBNull customer type becomes 0. Enum.Parse then reads the numeric value's string
            ' form as the member with that value.
            Dim strCustomerType As Object = IIf(IsDBNull(drCustomer("CustomerTypeID")) = True, 0, drCustomer("CustomerTypeID"))
            oContractInfo.ConsumerType = CType([Enum].Parse(GetType(WSNetworkIntegration.CustomerType), strCustomerType), WSNetworkIntegration.CustomerType)
            oContractInfo.OptOut = False
            oContractInfo.TransactionID = strVendorTransactionID

            Dim oApplicant As New WSNetworkIntegration.Customer
            oApplicant.FirstName = drCustomer("FirstName")
            oApplicant.LastName = drCustomer("LastName")

            oApplicant.DOB = drCustomer("BirthDay")
            oApplicant.DOBSpecified = True
            oApplicant.Phone = drCustomer("Phone")

            Dim strEmploymentIDs = IIf(IsDBNull(drCustomer("EmploymentStatusID")) = True, 0, drCustomer("EmploymentStatusID"))
            oApplicant.Status = CType([Enum].Parse(GetType(WSNetworkIntegration.EmploymentStatusType), strEmploymentIDs), WSNetworkIntegration.EmploymentStatusType)
            ' The title is trimmed before mapping, so " Mr " still maps to Mr.
            oApplicant.Title = GetTitle(CStr(drCustomer("Title").Trim))
            oApplicant.Occupation = drCustomer("EmploymentTypeID")


            ' Email is only set when it is non-empty, so an empty value leaves the applicant's
            ' Email unassigned.
            If drCustomer("Email").Length > 0 Then
                oApplicant.Email = drCustomer("Email")
            End If

            oContractInfo.Applicant = oApplicant

            ' Only the first row flagged bUsedForCreditCheck=1 is used. If there is none,
            ' CurrentAddress is never set and the request goes out without it.
            Dim drRows() As DataRow = ds.Tables("tblAddressbyObjectType").Select("bUsedForCreditCheck=1")
            If drRows.Length > 0 Then
                dtrCreditAddress = ds.Tables("tblAddressbyObjectType").Select("bUsedForCreditCheck=1")(0)

                oCurrentAddress = New WSNetworkIntegration.Address

                oCurrentAddress.AddressLine1 = dtrCreditAddress("AddressLine1")
                oCurrentAddress.AddressLine2 = dtrCreditAddress("AddressLine2")
                oCurrentAddress.PostCode = dtrCreditAddress("PostCode")
                oCurrentAddress.City = dtrCreditAddress("City")

                Dim objResidential As Object = IIf(IsDBNull(drCustomer("ResedentialStatusID")) = True, 0, drCustomer("ResedentialStatusID"))
                ' Like customer type and employment status, a DBNull residential status is
                ' mapped to 0.
                oCurrentAddress.Status = CType([Enum].Parse(GetType(WSNetworkIntegration.ResidentialStatusType), objResidential), WSNetworkIntegration.ResidentialStatusType)
                oCurrentAddress.StatusSpecified = True
                ' DurationForm is taken as months at the address. For example, 30 gives DateSince
                ' = now minus 30 months, flagged as specified. Zero or a negative value sets
                ' DateSince to now but leaves DateSinceSpecified False, so the date is not sent.
                Dim intDuration As Integer = dtrCreditAddress("DurationForm")

                If intDuration > 0 Then
                    Dim dtCurrentDate As Date = DateAdd(DateInterval.Month, CInt(0 - intDuration), Date.Now)
                    oCurrentAddress.DateSince = dtCurrentDate
                    oCurrentAddress.DateSinceSpecified = True
                Else
                    oCurrentAddress.DateSince = Date.Now
                    oCurrentAddress.DateSinceSpecified = False
                End If


                oContractInfo.CurrentAddress = oCurrentAddress
            End If

            ' The payment method is always DirectDebit. The bank account is attached only when the
            ' customer has at least one account row, and then only the first row is used.
            Dim oPaymentInfo As New WSNetworkIntegration.Payment
            oPaymentInfo.PaymentMethod = WSNetworkIntegration.PaymentMethod.DirectDebit


            Dim oBankAccount As New WSNetworkIntegration.BankAccount

            Dim ldsBankAccount As New DataSet
            ldsBankAccount = oWS.ListCustomerBankAccount(drCustomer("CustomerID"), cSession.DealerCode)
            If Not ldsBankAccount Is Nothing Then
                If Not ldsBankAccount.Tables("tblCustomerBankAccount") Is Nothing Then
                    If ldsBankAccount.Tables("tblCustomerBankAccount").Rows.Count > 0 Then
                        Dim drBankAccount As DataRow
                        drBankAccount = ldsBankAccount.Tables("tblCustomerBankAccount").Rows(0)

                        oBankAccount.AccountHolder = drBankAccount("AccountHolder") & ""
                        oBankAccount.AccountNumber = drBankAccount("AccountNumber") & ""
                        oBankAccount.BranchIdentifier = drBankAccount("BankSortCode") & ""

                        oPaymentInfo.BankAccount = oBankAccount
                    End If
                End If
            End If

            oContractInfo.paymentInformation = oPaymentInfo

            oContractInfo.Dealer = oAuthenticationAuthorisation.DealerCode
            Dim oNetworkIntegInfo As New WSNetworkIntegration.BusinessObjectOutOfContractInfo

            ' The request goes out with the authorisation and instruction credentials built above.
            ' A Nothing reply skips every branch below, and the function returns False.
            oNetworkIntegInfo = oNetworkService.VetConsumer(1, oContractInfo, oAuthenticationInstruction, oAuthenticationAuthorisation)


            If Not oNetworkIntegInfo Is Nothing Then
                If Not oNetworkIntegInfo.IsError Then

                    ' Code 6 starts the polling loop. Any other code is handled at once: its
                    ' Status is shown unless the code is 1, and code 1 marks the transaction to be
                    ' saved.
                    If oNetworkIntegInfo.ErrorCode = 6 Then
                        If intReSendAttempts >= 0 Then
                            Dim intIndex As Integer

                            ' Polling runs intReqAtt times with the same transaction ID, with a 5
                            ' second pause after each reply that does not end it. If
                            ' intReqAtt is 0 or less the body never runs, blnSaveTransaction stays
                            ' False and the function ends returning False.
                            For intIndex = 0 To intReqAtt - 1
                                oNetworkIntegInfo = New WSNetworkIntegration.BusinessObjectOutOfContractInfo()
                                ' Each poll asks about the same transaction ID that was sent with
                                ' VetConsumer.
                                oNetworkIntegInfo = oNetworkService.QueryStatus(1, strVendorTransactionID, oAuthenticationInstruction, oAuthenticationAuthorisation)
                                intReSendAttempts = intReSendAttempts - 1

                                If Not oNetworkIntegInfo Is Nothing Then
                                    If Not oNetworkIntegInfo.IsError Then
                                        ' The first reply with a code other than 6 ends the loop,
                                        ' and only code 1 leads to a save. A Nothing reply or
                                        ' another code 6 falls through to the 5 second pause and
                                        ' the next poll.
                                        If oNetworkIntegInfo.ErrorCode <> 6 Then
                                            If Not IsNothing(oNetworkIntegInfo.Status) And oNetworkIntegInfo.ErrorCode <> 1 Then
                                                MsgBox(oNetworkIntegInfo.Status.ToString(), MsgBoxStyle.Information, "calritro connect")
                                            End If

                                            If oNetworkIntegInfo.ErrorCode = 1 Then
                                                blnSaveTransaction = True
                                            End If

                                            Exit For    'break
                                        End If
                                    Else
                                        ' An error reply during polling shows its Status and
                                        ' returns False at once, without saving.
                                        If Not IsNothing(oNetworkIntegInfo.Status) AndAlso oNetworkIntegInfo.IsError Then
                                            MsgBox(oNetworkIntegInfo.Status.ToString(), MsgBoxStyle.Information, "calritro connect")
                                            Return False
                                        End If
                                    End If
                                End If
                                ' The pause blocks whichever thread called this function, so the
                                ' worst-case wait is 5 seconds times the number of polls.
                                System.Threading.Thread.Sleep(5000) ' 5 second delay
                            Next
                        End If
                    Else

                        If Not IsNothing(oNetworkIntegInfo.Status) And oNetworkIntegInfo.ErrorCode <> 1 Then
                            MsgBox(oNetworkIntegInfo.Status.ToString(), MsgBoxStyle.Information, "calritro connect")
                        End If

                        If oNetworkIntegInfo.ErrorCode = 1 Then
                            blnSaveTransaction = True
                        End If
                    End If

                    ' The save builds a one-row table of untyped columns. The row holds the
                    ' transaction ID, the customer and connection IDs, the logged-in employee, the
                    ' first tblSaleOrder row's SaleOrderID from dsInDataset, an empty phone
                    ' number, and the literal 1 for network, type, status and function.
                    If blnSaveTransaction Then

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
                        dtNetworkIntegTransaction.Rows.Add(strVendorTransactionID, 1, 1, drCustomer("CustomerID"), intConnectionID, 1, cSession.LogedInEmployeeID, dsInDataset.Tables("tblSaleOrder").Rows(0)("SaleOrderID"), "", 1)

                        Dim dsNetworkIntegTransaction As New DataSet
                        dsNetworkIntegTransaction.Tables.Add(dtNetworkIntegTransaction)

                        Dim lngSaleNetworkIntegTransactionID As Integer
                        lngSaleNetworkIntegTransactionID = oWS.SaveNetworkIntegTransaction(dsNetworkIntegTransaction, cSession.DealerCode)
                        strNewVendorTransactionIDOut = strVendorTransactionID
                        Return True
                    End If
                Else
                    ' A top-level error reply shows its Status and returns False. If its Status is
                    ' Nothing, control falls to the end and the function still returns False.
                    If Not IsNothing(oNetworkIntegInfo.Status) AndAlso oNetworkIntegInfo.IsError Then
                        MsgBox(oNetworkIntegInfo.Status.ToString(), MsgBoxStyle.Information, "calritro connect")
                        Return False
                    End If
                End If
            End If

        Catch ex As Exception
            ' Any exception in building, sending or saving is shown to the user and reported as
            ' False.
            MsgBox(ex.Message.ToString(), MsgBoxStyle.Information, "calritro connect")
            Return False
        Finally
        End Try
    End Function


    ''' <summary>
    ''' Maps a trimmed title string to the service's TitleType by exact match. The empty string and
    ''' any text not listed both map to NA, so an unknown title never fails the request.
    ''' </summary>
    Private Function GetTitle(ByVal strTitle As String) As WSNetworkIntegration.TitleType
        Select Case strTitle
            Case ""
                GetTitle = WSNetworkIntegration.TitleType.NA
            Case "Mr"
                GetTitle = WSNetworkIntegration.TitleType.Mr
            Case "Mrs"
                GetTitle = WSNetworkIntegration.TitleType.Mrs
            Case "Miss"
                GetTitle = WSNetworkIntegration.TitleType.Miss
            Case "Mr"
                GetTitle = WSNetworkIntegration.TitleType.Mr
            Case "Mrs"
                GetTitle = WSNetworkIntegration.TitleType.Mrs
            Case "Ms"
                GetTitle = WSNetworkIntegration.TitleType.Ms
            Case "Prof"
                GetTitle = WSNetworkIntegration.TitleType.Prof
            Case "Rev"
                GetTitle = WSNetworkIntegration.TitleType.Rev
            Case "Sir"
                GetTitle = WSNetworkIntegration.TitleType.Sir
            Case Else
                GetTitle = WSNetworkIntegration.TitleType.NA
        End Select
    End Function


    ''' <summary>
    ''' Cancelling the close while either worker is busy keeps the form open until both DoWork
    ''' handlers have returned.
    ''' </summary>
    Private Sub frmRequestProgress_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If bkwProgress.IsBusy Or bkwProgressTMobile.IsBusy Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Nothing happens when the first worker completes, because DoWork has already shown any error
    ''' itself.
    ''' </summary>
    Private Sub bkwProgress_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bkwProgress.RunWorkerCompleted
    End Sub

    ''' <summary>
    ''' Maximizing is undone at once, so the form only ever shows in the normal or minimized state.
    ''' </summary>
    Private Sub frmRequestProgress_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If Me.WindowState = FormWindowState.Maximized Then Me.WindowState = FormWindowState.Normal
    End Sub

End Class
