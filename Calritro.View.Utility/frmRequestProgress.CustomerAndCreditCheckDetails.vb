' Fills a network-integration contract request with the customer's applicant, address and optional
' bank details, and closes the progress form once its two background workers are idle. A timer
' tick restarts bkwProgressTMobile whenever neither worker is busy. SetCustomerInfromation reads
' the form's drCustomer row and the tblCreditCheck table in dsInDataset, so both must be loaded
' before it runs. CreditCheckDetails holds one credit check's network reference, network ID and
' stack ID, and its two predicate methods select checks from a list. The enum supplies the
' settings type passed to the web service.
Imports Calritro.View.Common
Imports Calritro.View.Common.wsNetworkIntegration
Imports Calritro.View.Common.ServiceActivationDetails.ServiceActivationDetailsEnum
Imports Calritro.View.Utility.mdlValidationHelper
Imports Calritro.View.Common.BSLContractEnums
Imports Calritro.View.Common.ApplicantTypeEnums
Imports Calritro.View
Partial Public Class frmRequestProgress
    Inherits Calritro.View.Common.frmBase

#Region "Attrib"

#End Region

    ''' <summary>
    ''' The form closes only when bkwProgress and bkwProgressTMobile are both idle; if either is
    ''' still running, it stays open until this check passes on a later completion.
    ''' </summary>
    Private Sub bkwProgressTMobile_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bkwProgressTMobile.RunWorkerCompleted
        If Not bkwProgress.IsBusy And Not bkwProgressTMobile.IsBusy Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The worker is started only when neither worker is busy, because RunWorkerAsync throws if the
    ''' worker is already running. The marquee style shows activity without a percentage.
    ''' </summary>
    Private Sub tmrBkwProgress_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrBkwProgress.Tick
        If Not bkwProgress.IsBusy And Not bkwProgressTMobile.IsBusy Then

            pgbProgress.Style = ProgressBarStyle.Marquee

            bkwProgressTMobile.RunWorkerAsync()

        End If
    End Sub


    ''' <summary>
    ''' Sets Applicant, CurrentAddress and, for direct debit, paymentInformation on the contractInfo
    ''' it is given, changing that object in place rather than returning a new one.
    ''' </summary>
    Private Sub SetCustomerInfromation(ByVal contractInfo As wsNetworkIntegration.ContractInfo)
        Dim oApplicant As New wsNetworkIntegration.Customer(), tmpAddress As Address, dtCreditCheck As DataTable
        Dim dtCustomer As DataTable = New DataTable()

        dtCustomer = drCustomer.Table

        dtCreditCheck = dsInDataset.Tables("tblCreditCheck")
        ' Title gets the value mapped by GetTitle, while TitleName keeps the raw text of the same
        ' column.
        oApplicant.Title = GetTitle(drCustomer("Title"))
        oApplicant.TitleName = drCustomer("Title")
        oApplicant.FirstName = drCustomer("FirstName")
        oApplicant.LastName = drCustomer("LastName")
        oApplicant.DOB = drCustomer("BirthDay")
        ' Both flags are set to true so that the serializer includes the date of birth in the
        ' request.
        oApplicant.DOBSpecified = True
        oApplicant.DOBSpecified1 = True
        oApplicant.Email = drCustomer("Email")
        oApplicant.Phone = drCustomer("Mobile")
        ' Without a credit check table, the limit comes from the dealer's eBusiness settings for
        ' this process, using the first row's items value. A missing dataset, missing table or
        ' empty table each give a limit of 0.
        If (dtCreditCheck Is Nothing) Then
            Dim dsEbusinessProcessAdditionalSetting As DataSet = oWS.GetEbusinessProcessAdditionalSettings(cSession.DealerCode, MVNO_EBUSINESS_PROCESS_ID, EbusinessProcessAdditionalSettingsTypeEnum.CreditLimit)

            If dsEbusinessProcessAdditionalSetting IsNot Nothing Then
                If dsEbusinessProcessAdditionalSetting.Tables.Contains("tblEBusinessProcessAdditionalSetting") = True Then
                    If (dsEbusinessProcessAdditionalSetting.Tables("tblEBusinessProcessAdditionalSetting").Rows.Count > 0) Then
                        oApplicant.CreditLimit = dsEbusinessProcessAdditionalSetting.Tables("tblEBusinessProcessAdditionalSetting").Rows(0)("items")
                    Else
                        oApplicant.CreditLimit = 0
                    End If
                Else
                    oApplicant.CreditLimit = 0
                End If
            Else
                oApplicant.CreditLimit = 0
            End If
        Else
            ' When a credit check table exists, the limit is read from the monthly limit column of
            ' its first row.
            oApplicant.CreditLimit = dtCreditCheck.Rows(0)("MounthlyCreditLimit")
        End If
        ' The currency is set to GBP whichever source supplied the limit.
        oApplicant.CreditLimitCurrencySymbol = "GBP"

        contractInfo.Applicant = oApplicant


        tmpAddress = New Address
        tmpAddress.HouseName = ""
        tmpAddress.AddressLine1 = drCustomer("AddressLine1")
        tmpAddress.AddressLine2 = drCustomer("AddressLine4")
        tmpAddress.AddressLine3 = ""
        tmpAddress.City = drCustomer("City")
        tmpAddress.Country = ""
        ' PostCode1 takes precedence over PostCode. If the row has neither column, PostCode stays
        ' unset.
        If (drCustomer.Table.Columns.Contains("PostCode1")) Then
            tmpAddress.PostCode = drCustomer("PostCode1")
        ElseIf (drCustomer.Table.Columns.Contains("PostCode")) Then
            tmpAddress.PostCode = drCustomer("PostCode")
        End If
        contractInfo.CurrentAddress = tmpAddress


        ' AndAlso stops the PaymentType lookup from running when there is no credit check table.
        ' Any other payment type leaves paymentInformation as it was.
        If dtCreditCheck IsNot Nothing AndAlso (dtCreditCheck.Rows(0)("PaymentType") = "DirectDebit") Then
            'Payment details, if needed
            contractInfo.paymentInformation = New Payment
            Dim tmpBankAccount As New BankAccount
            tmpBankAccount.AccountNumber = dtCreditCheck.Rows(0)("BankAccountNumber")
            tmpBankAccount.SortCode = dtCreditCheck.Rows(0)("BannkSortCode")
            tmpBankAccount.AccountHolder = dtCreditCheck.Rows(0)("BankAccountName")

            contractInfo.paymentInformation.BankAccount = tmpBankAccount

        End If

    End Sub

End Class

''' <summary>
''' Holds one credit check's identifiers so a list of checks can be filtered with the predicate
''' methods below.
''' </summary>
Public Class CreditCheckDetails
    Private mNetworkReferenceID As String
    Private mNetworkID As Integer
    Private mStackID As String

    Public Property NetworkReferenceID() As String
        Get
            Return Me.mNetworkReferenceID
        End Get
        Set(ByVal value As String)
            Me.mNetworkReferenceID = value
        End Set
    End Property

    Public Property NetworkID() As Integer
        Get
            Return Me.mNetworkID
        End Get
        Set(ByVal value As Integer)
            Me.mNetworkID = value
        End Set
    End Property

    Public Property StackID() As String
        Get
            Return Me.mStackID
        End Get
        Set(ByVal value As String)
            Me.mStackID = value
        End Set
    End Property

    ''' <summary>
    ''' The number the credit check was made for; the EE path matches a connection's MSISDN to it.
    ''' </summary>
    Public Property PhoneNumber As String

    ''' <summary>
    ''' Predicate for the MVNE path: a check that the network referenced.
    ''' </summary>
    Public Function GetMVNECreditCheckDetails(ByVal check As CreditCheckDetails) As Boolean
        ' A check counts for this path when its network reference is neither Nothing nor empty.
        ' The network ID and stack ID are not examined.
        Return Not String.IsNullOrEmpty(check.NetworkReferenceID)
    End Function

    ''' <summary>
    ''' Predicate for the out-of-contract MVNO path: a check made with EE (network 21).
    ''' </summary>
    Public Function GetEECPCCheckDetails(ByVal check As CreditCheckDetails) As Boolean
        ' Only the network ID is compared, so the reference and stack IDs have no effect here.
        Return check.NetworkID = 21
    End Function

End Class

''' <summary>
''' The additional settings GetEbusinessProcessAdditionalSettings returns for an eBusiness process.
''' </summary>
Public Enum EbusinessProcessAdditionalSettingsTypeEnum
    ''' <summary>
    ''' SetCustomerInfromation passes this value to request the credit limit setting.
    ''' </summary>
    CreditLimit = 1
End Enum
