' Configures a SOAP client proxy for the main web service, reading its endpoint address from
' application settings. The proxy also decides whether requests carry the process's default
' credentials. The constructor, the shadowed Url property and the shadowed UseDefaultCredentials
' property share one flag that records whether credentials were chosen on purpose or only
' defaulted because the endpoint looked like a local file-system service. The class also holds an
' authentication object and declares completion events that callers can subscribe to.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Sets the endpoint first and then the credential mode, because the credential choice
        ''' depends on the URL just stored.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' This assignment goes through the shadowed Url setter below, not straight to the base
            ' class, so the setter's credential check runs here too.
            Me.Url = My.MySettings.Default.Calritro_View_Common_ws_wsMain
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Assigning through the shadowed property also sets the explicit flag to true as a
                ' side effect, which is why the next line must come after it.
                Me.UseDefaultCredentials = true
                ' Clears the flag again so these credentials count as a default. A later move to a
                ' non-local URL can then switch them off, while a value the caller sets stays
                ' fixed.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the flag is set to true, so later Url changes never
                ' alter UseDefaultCredentials on their own.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Holds the authentication object exactly as given. The setter applies no checks and
        ''' accepts Nothing.
        ''' </summary>
        Public Property cCalritroAuthenticationValue() As cCalritroAuthentication
            Get
                Return Me.cCalritroAuthenticationValueField
            End Get
            Set
                Me.cCalritroAuthenticationValueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows only hides the base member. Code that reaches this object through a base-class
        ''' reference sets the base Url directly and skips the credential check below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Example: the current URL is local, the flag is false (the constructor's default
                ' case), and the new value is a remote address. All three tests pass, so default
                ' credentials are turned off before the switch. If the caller had set
                ' UseDefaultCredentials, or the new URL is also local, credentials are left as
                ' they are.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes to MyBase so the shadowed setter is bypassed and the flag stays
                    ' false. Later local-to-remote moves keep the same behaviour.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The URL is stored only after the check, because the test reads the old value
                ' through MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any value assigned here, even the same one, marks the credential mode as chosen by the
        ''' caller. Url changes will no longer override it.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' This flag is what makes the Url setter leave the caller's choice alone. It is
                ' set after the base value so the two stay in step.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event CustomerCreditReferencesListCompleted As CustomerCreditReferencesListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSaleOrderListForPOCompleted As GetSaleOrderListForPOCompletedEventHandler
        
        '''<remarks/>
        Public Event RepairOrderSelectForTokenCompleted As RepairOrderSelectForTokenCompletedEventHandler
        
        '''<remarks/>
        Public Event RepairItemRecievingPendingSearchForManagerCompleted As RepairItemRecievingPendingSearchForManagerCompletedEventHandler
        
        '''<remarks/>
        Public Event RepairItemInspectionPendingSearchForManagerCompleted As RepairItemInspectionPendingSearchForManagerCompletedEventHandler
        
        '''<remarks/>
        Public Event RepairInprogressSearchForManagerCompleted As RepairInprogressSearchForManagerCompletedEventHandler
        
        '''<remarks/>
        Public Event LoanPhoneReturnPendingSearchForManagerCompleted As LoanPhoneReturnPendingSearchForManagerCompletedEventHandler
        
        '''<remarks/>
        Public Event RepairItemCheckOutSearchForManagerCompleted As RepairItemCheckOutSearchForManagerCompletedEventHandler
        
        '''<remarks/>
        Public Event TrackableItemListForDespatchWithRangeCompleted As TrackableItemListForDespatchWithRangeCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSearchChannelWithPriceBookCompleted As ProductSearchChannelWithPriceBookCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductSearchChannelWithPriceBookByteCompleted As ProductSearchChannelWithPriceBookByteCompletedEventHandler
        
        '''<remarks/>
        Public Event ListDealerReturnItemWithTrackableRangeByteCompleted As ListDealerReturnItemWithTrackableRangeByteCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveDealerReturnByteWithTransactionCompleted As SaveDealerReturnByteWithTransactionCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleDespatchSaveByteCompleted As SaleDespatchSaveByteCompletedEventHandler
        
        '''<remarks/>
        Public Event CheckCustomerActualKitFundBalanceCompleted As CheckCustomerActualKitFundBalanceCompletedEventHandler
        
        '''<remarks/>
        Public Event KitFundReportCompleted As KitFundReportCompletedEventHandler
        
        '''<remarks/>
        Public Event GetUnApprovedDealerCompleted As GetUnApprovedDealerCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateRejectedDealerCompleted As UpdateRejectedDealerCompletedEventHandler
        
        '''<remarks/>
        Public Event ChannelApplicationListCompleted As ChannelApplicationListCompletedEventHandler
        
        '''<remarks/>
        Public Event InsuranceFileFormatListCompleted As InsuranceFileFormatListCompletedEventHandler
        
        '''<remarks/>
        Public Event UserGroupTypeListCompleted As UserGroupTypeListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetBaseDataForEmailCompleted As GetBaseDataForEmailCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSaleOrderDetailListCompleted As GetSaleOrderDetailListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProductCategoryCommissionDeleteCompleted As ProductCategoryCommissionDeleteCompletedEventHandler
        
        '''<remarks/>
        Public Event TIllDrawerActivityReportCompleted As TIllDrawerActivityReportCompletedEventHandler
        
        '''<remarks/>
        Public Event TIllDrawerActivityInsertCompleted As TIllDrawerActivityInsertCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerSearchForLoyaltyCompleted As CustomerSearchForLoyaltyCompletedEventHandler
        
        '''<remarks/>
        Public Event LoadPromotionsCompleted As LoadPromotionsCompletedEventHandler
        
        '''<remarks/>
        Public Event LoadWelcomeLetterSaleDetailsCompleted As LoadWelcomeLetterSaleDetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event LoadWelcomeLetterSaleDetailsWebCompleted As LoadWelcomeLetterSaleDetailsWebCompletedEventHandler
        
        '''<remarks/>
        Public Event getExternalSupplierDetailsCompleted As getExternalSupplierDetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event getTotalPaymentFromExternalSupplierInternalReferenceCompleted As getTotalPaymentFromExternalSupplierInternalReferenceCompletedEventHandler
        
        '''<remarks/>
        Public Event getPaymentInfoFromExternalSupInternalRefCompleted As getPaymentInfoFromExternalSupInternalRefCompletedEventHandler
        
        '''<remarks/>
        Public Event GetConnectionCategoryWiseNetworkServiceProviderListCompleted As GetConnectionCategoryWiseNetworkServiceProviderListCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteTblImportFieldPurchanseOrderTempCompleted As DeleteTblImportFieldPurchanseOrderTempCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPrivacyPolicyByTemplateIDCompleted As GetPrivacyPolicyByTemplateIDCompletedEventHandler
        
        '''<remarks/>
        Public Event ErasePersonalCustomerDataCompleted As ErasePersonalCustomerDataCompletedEventHandler
        
        '''<remarks/>
        Public Event DataProtectionTaskSaveCompleted As DataProtectionTaskSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerSharedAccountManagerLoadCompleted As CustomerSharedAccountManagerLoadCompletedEventHandler
        
        '''<remarks/>
        Public Event PostCodeValidatedCustomerListCompleted As PostCodeValidatedCustomerListCompletedEventHandler
        
        '''<remarks/>
        Public Event BulkOutstandingSettlementImportDetailCompleted As BulkOutstandingSettlementImportDetailCompletedEventHandler
        
        '''<remarks/>
        Public Event BulkOutstandingSettlementImportHeaderListCompleted As BulkOutstandingSettlementImportHeaderListCompletedEventHandler
        
        '''<remarks/>
        Public Event SaleProductDataByteListBySiteCompleted As SaleProductDataByteListBySiteCompletedEventHandler
        
    End Class
    
End Namespace
