' Adds three operations to a SOAP client proxy for the remote wsMain service, and each can be
' called in a blocking form or an event-based form. The blocking function packs its arguments into
' an object array in signature order, sends them through the base class Invoke, and casts the
' first returned value. The asynchronous overloads reuse one lazily created callback delegate per
' operation and hand the same argument array to InvokeAsync. A completion callback then wraps the
' base class's InvokeCompletedEventArgs in a typed args object and raises the matching Completed
' event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event has its own handler delegate type, so subscribers get a typed args object
        ''' rather than raw InvokeCompletedEventArgs. A Visual Basic event with no subscribers
        ''' leaves its hidden backing field Nothing, and that field is what the callbacks test.
        ''' </summary>
        Public Event VATRuleWithRateListCompleted As VATRuleWithRateListCompletedEventHandler
        
        Public Event VATRuleListCompleted As VATRuleListCompletedEventHandler
        
        Public Event SaveVATRuleCompleted As SaveVATRuleCompletedEventHandler
        
        Public Event VATRuleProductTypeListCompleted As VATRuleProductTypeListCompletedEventHandler
        
        Public Event TaxGroupListCompleted As TaxGroupListCompletedEventHandler
        
        Public Event TaxGroupListForDealerCompleted As TaxGroupListForDealerCompletedEventHandler
        
        Public Event TaxGroupSaveCompleted As TaxGroupSaveCompletedEventHandler
        
        Public Event TaxGroupListByProductCompleted As TaxGroupListByProductCompletedEventHandler
        
        Public Event ListTaxGroupTypeCompleted As ListTaxGroupTypeCompletedEventHandler
        
        Public Event LanguageTranslationSearchCompleted As LanguageTranslationSearchCompletedEventHandler
        
        Public Event DealerLanguageListCompleted As DealerLanguageListCompletedEventHandler
        
        Public Event LanguageTranslationSaveCompleted As LanguageTranslationSaveCompletedEventHandler
        
        Public Event LanguageResourceFileSaveCompleted As LanguageResourceFileSaveCompletedEventHandler
        
        Public Event LanguageListCompleted As LanguageListCompletedEventHandler
        
        Public Event LanguageListWithoutFileCompleted As LanguageListWithoutFileCompletedEventHandler
        
        Public Event ALLLanguageListCompleted As ALLLanguageListCompletedEventHandler
        
        Public Event LanguageSaveCompleted As LanguageSaveCompletedEventHandler
        
        Public Event TrackableFormatListCompleted As TrackableFormatListCompletedEventHandler
        
        Public Event DataTypeListCompleted As DataTypeListCompletedEventHandler
        
        Public Event StockAgeNotificationsCompleted As StockAgeNotificationsCompletedEventHandler
        
        Public Event TrackableFormatSaveCompleted As TrackableFormatSaveCompletedEventHandler
        
        Public Event TrackableFormatTypeSaveCompleted As TrackableFormatTypeSaveCompletedEventHandler
        
        Public Event NetworkLogoSelectCompleted As NetworkLogoSelectCompletedEventHandler
        
        Public Event NetworkSelectCompleted As NetworkSelectCompletedEventHandler
        
        Public Event NetworkSelect1Completed As NetworkSelect1CompletedEventHandler
        
        Public Event NetworkSelect2Completed As NetworkSelect2CompletedEventHandler
        
        Public Event NetworkSelect_AuCompleted As NetworkSelect_AuCompletedEventHandler
        
        Public Event NetworkUpdateCompleted As NetworkUpdateCompletedEventHandler
        
        Public Event NetworkServiceProviderListCompleted As NetworkServiceProviderListCompletedEventHandler
        
        Public Event CreditTermListCompleted As CreditTermListCompletedEventHandler
        
        Public Event AcceleratorListCompleted As AcceleratorListCompletedEventHandler
        
        Public Event AcceleratorListForNetworkCompleted As AcceleratorListForNetworkCompletedEventHandler
        
        Public Event AcceleratorSaveCompleted As AcceleratorSaveCompletedEventHandler
        
        Public Event AcceleratorWithNetworkCompleted As AcceleratorWithNetworkCompletedEventHandler
        
        Public Event AcceleratorNameValidationCompleted As AcceleratorNameValidationCompletedEventHandler
        
        Public Event CreateProductInforDatasetCompleted As CreateProductInforDatasetCompletedEventHandler
        
        ''' <summary>
        ''' The SOAPAction and both namespaces must match what the service expects. Literal use with
        ''' Wrapped style puts each parameter, under its own name, inside an element named after the
        ''' operation, so renaming a parameter changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerCreditReferencesList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerCreditReferencesList(ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds this method by the name string and reads its parameters and attributes,
            ' so the string must equal the function name and the array must follow the signature
            ' order. A server fault surfaces here as a thrown SoapException, not as a return
            ' value.
            Dim results() As Object = Me.Invoke("CustomerCreditReferencesList", New Object() {CustomerID, strDealerCode})
            ' The return value is always first in results. CType passes Nothing through unchanged
            ' and throws InvalidCastException if the payload deserialized to some other type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CustomerCreditReferencesListAsync(ByVal CustomerID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState, so handlers of overlapping calls cannot tell them
            ' apart by state.
            Me.CustomerCreditReferencesListAsync(CustomerID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CustomerCreditReferencesListAsync(ByVal CustomerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is built on first use and then kept, so later calls do not
            ' allocate a new delegate.
            If (Me.CustomerCreditReferencesListOperationCompleted Is Nothing) Then
                Me.CustomerCreditReferencesListOperationCompleted = AddressOf Me.OnCustomerCreditReferencesListOperationCompleted
            End If
            ' InvokeAsync returns at once. Errors and cancellation are not thrown here; they
            ' arrive in the args passed to the callback, along with the userState given here.
            Me.InvokeAsync("CustomerCreditReferencesList", New Object() {CustomerID, strDealerCode}, Me.CustomerCreditReferencesListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerCreditReferencesListOperationCompleted(ByVal arg As Object)
            ' Testing the hidden backing field skips building args when no handler is attached, so
            ' a result with no subscriber is dropped.
            If (Not (Me.CustomerCreditReferencesListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the whole results array plus the error, the cancellation
                ' flag and the caller's state. Handlers should check Error and Cancelled before
                ' they read results.
                RaiseEvent CustomerCreditReferencesListCompleted(Me, New CustomerCreditReferencesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The base64Binary data type on the return tells the serializer that the response element
        ''' holds base64 text, which is decoded into the returned byte array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetSaleOrderListForPO", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSaleOrderListForPO(ByVal sCustomerOrderReferenece As String, ByVal iSaleOrderStatusID As Integer, ByVal sInvoiceReference As String, ByVal sCustomerName As String, ByVal bStartWith As Boolean, ByVal sNote As String, ByVal sPostCode As String, ByVal sCustomerCode As String, ByVal iChannelID As Integer, ByVal iSupplierResponseStatus As Integer, ByVal sProductCode As String, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal iEmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Seventeen values go out in exactly the signature order. No defaulting or validation
            ' happens on this side, so empty strings, zero IDs and both dates are sent just as
            ' given.
            Dim results() As Object = Me.Invoke("GetSaleOrderListForPO", New Object() {sCustomerOrderReferenece, iSaleOrderStatusID, sInvoiceReference, sCustomerName, bStartWith, sNote, sPostCode, sCustomerCode, iChannelID, iSupplierResponseStatus, sProductCode, dtFromDate, dtToDate, iEmployeeID, iSaleOrderTypeID, iSiteID, strDealerCode})
            ' Only the first result element is returned. If the response held no bytes, Nothing
            ' comes back from the cast.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetSaleOrderListForPOAsync(ByVal sCustomerOrderReferenece As String, ByVal iSaleOrderStatusID As Integer, ByVal sInvoiceReference As String, ByVal sCustomerName As String, ByVal bStartWith As Boolean, ByVal sNote As String, ByVal sPostCode As String, ByVal sCustomerCode As String, ByVal iChannelID As Integer, ByVal iSupplierResponseStatus As Integer, ByVal sProductCode As String, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal iEmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String)
            ' Same forwarding as the other short overload: userState becomes Nothing and every
            ' filter value is passed along unchanged.
            Me.GetSaleOrderListForPOAsync(sCustomerOrderReferenece, iSaleOrderStatusID, sInvoiceReference, sCustomerName, bStartWith, sNote, sPostCode, sCustomerCode, iChannelID, iSupplierResponseStatus, sProductCode, dtFromDate, dtToDate, iEmployeeID, iSaleOrderTypeID, iSiteID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub GetSaleOrderListForPOAsync(ByVal sCustomerOrderReferenece As String, ByVal iSaleOrderStatusID As Integer, ByVal sInvoiceReference As String, ByVal sCustomerName As String, ByVal bStartWith As Boolean, ByVal sNote As String, ByVal sPostCode As String, ByVal sCustomerCode As String, ByVal iChannelID As Integer, ByVal iSupplierResponseStatus As Integer, ByVal sProductCode As String, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal iEmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy creation of the callback delegate, shared by every call to this operation on
            ' this proxy instance.
            If (Me.GetSaleOrderListForPOOperationCompleted Is Nothing) Then
                Me.GetSaleOrderListForPOOperationCompleted = AddressOf Me.OnGetSaleOrderListForPOOperationCompleted
            End If
            ' This must list the same seventeen values in the same order as the blocking call,
            ' because both go through the same method metadata.
            Me.InvokeAsync("GetSaleOrderListForPO", New Object() {sCustomerOrderReferenece, iSaleOrderStatusID, sInvoiceReference, sCustomerName, bStartWith, sNote, sPostCode, sCustomerCode, iChannelID, iSupplierResponseStatus, sProductCode, dtFromDate, dtToDate, iEmployeeID, iSaleOrderTypeID, iSiteID, strDealerCode}, Me.GetSaleOrderListForPOOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSaleOrderListForPOOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the decoded bytes are discarded after the call completes.
            If (Not (Me.GetSaleOrderListForPOCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results reaches the handler as the raw object array, so the byte array is the
                ' first element.
                RaiseEvent GetSaleOrderListForPOCompleted(Me, New GetSaleOrderListForPOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute follows the same wrapped literal pattern, so the operation name and
        ''' parameter names define the request element and its children.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RepairOrderSelectForToken", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepairOrderSelectForToken(ByVal RepairOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Two values are sent, the repair order ID and then the dealer code, in signature
            ' order.
            Dim results() As Object = Me.Invoke("RepairOrderSelectForToken", New Object() {RepairOrderID, strDealerCode})
            ' The first result is cast to DataSet. A missing dataset comes back as Nothing, and a
            ' payload of another type throws.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub RepairOrderSelectForTokenAsync(ByVal RepairOrderID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState, so the completion carries no caller state.
            Me.RepairOrderSelectForTokenAsync(RepairOrderID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub RepairOrderSelectForTokenAsync(ByVal RepairOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' On first use the callback is bound to OnRepairOrderSelectForTokenOperationCompleted
            ' and then reused for every later call.
            If (Me.RepairOrderSelectForTokenOperationCompleted Is Nothing) Then
                Me.RepairOrderSelectForTokenOperationCompleted = AddressOf Me.OnRepairOrderSelectForTokenOperationCompleted
            End If
            ' The same two-element array as the blocking call is queued. Completion, error or
            ' cancellation all arrive through the bound callback.
            Me.InvokeAsync("RepairOrderSelectForToken", New Object() {RepairOrderID, strDealerCode}, Me.RepairOrderSelectForTokenOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
