' Client-side proxy operations for a SOAP web service, each exposed as a blocking function and a
' pair of Async overloads. The blocking function passes its arguments to the base class Invoke and
' casts element 0 of the returned array to the declared return type. The short Async overload
' forwards to the longer one with a Nothing user state. The longer one creates a completion
' delegate once, keeps it in a field and hands it to InvokeAsync; when the response arrives, the
' private On...OperationCompleted method wraps the library's InvokeCompletedEventArgs in a typed
' args object and raises the operation's Completed event. Each string passed to Invoke and
' InvokeAsync must match the attributed method's name, because the base class looks up the SOAP
' metadata by that name.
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
        ''' The first argument becomes the SOAPAction header. Literal use with the Wrapped style
        ''' puts the parameters inside one element named after the operation, in the request
        ''' namespace, with one child per parameter named after it. Renaming dealerCode or
        ''' ExternalSupplierInternalReference therefore changes the XML the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/getTotalPaymentFromExternalSupplierInternalReference", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getTotalPaymentFromExternalSupplierInternalReference(ByVal dealerCode As String, ByVal ExternalSupplierInternalReference As String) As Decimal
            ' Invoke serializes the array elements in order, and that order must match the
            ' declared parameters. It posts the request and blocks until the response is read, and
            ' a SOAP fault comes back as a thrown exception instead of a return value.
            Dim results() As Object = Me.Invoke("getTotalPaymentFromExternalSupplierInternalReference", New Object() {dealerCode, ExternalSupplierInternalReference})
            ' Element 0 holds the deserialized return value, and later elements would carry out
            ' parameters, which this operation has none of. CType unboxes the value to Decimal.
            Return CType(results(0),Decimal)
        End Function
        
        ''' <summary>
        ''' Starts the same request without a caller state object, so completion handlers see
        ''' Nothing as UserState.
        ''' </summary>
        Public Overloads Sub getTotalPaymentFromExternalSupplierInternalReferenceAsync(ByVal dealerCode As String, ByVal ExternalSupplierInternalReference As String)
            Me.getTotalPaymentFromExternalSupplierInternalReferenceAsync(dealerCode, ExternalSupplierInternalReference, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is never sent to the service. It comes back unchanged in the completion args,
        ''' so a handler can tell apart several calls that are outstanding at once.
        ''' </summary>
        Public Overloads Sub getTotalPaymentFromExternalSupplierInternalReferenceAsync(ByVal dealerCode As String, ByVal ExternalSupplierInternalReference As String, ByVal userState As Object)
            ' The delegate is built on the first asynchronous call and reused afterwards, so later
            ' calls skip this assignment.
            If (Me.getTotalPaymentFromExternalSupplierInternalReferenceOperationCompleted Is Nothing) Then
                Me.getTotalPaymentFromExternalSupplierInternalReferenceOperationCompleted = AddressOf Me.OngetTotalPaymentFromExternalSupplierInternalReferenceOperationCompleted
            End If
            ' InvokeAsync returns at once. When the response arrives, or the call fails or is
            ' cancelled, the stored delegate is invoked with an InvokeCompletedEventArgs as its
            ' single Object argument.
            Me.InvokeAsync("getTotalPaymentFromExternalSupplierInternalReference", New Object() {dealerCode, ExternalSupplierInternalReference}, Me.getTotalPaymentFromExternalSupplierInternalReferenceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Takes Object because the callback delegate type that InvokeAsync accepts has a single
        ''' Object parameter.
        ''' </summary>
        Private Sub OngetTotalPaymentFromExternalSupplierInternalReferenceOperationCompleted(ByVal arg As Object)
            ' CompletedEvent is the hidden delegate field that VB generates for the Completed
            ' event. Checking it first avoids building the typed args when no handler is attached,
            ' although RaiseEvent alone would also do nothing in that case.
            If (Not (Me.getTotalPaymentFromExternalSupplierInternalReferenceCompletedEvent) Is Nothing) Then
                ' The argument is the completion object that InvokeAsync hands to its callback, so
                ' this cast recovers the results, error, cancel flag and user state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed through as the raw object array. When Error is set or
                ' Cancelled is true, that array carries no usable value, so a handler should check
                ' those two first.
                RaiseEvent getTotalPaymentFromExternalSupplierInternalReferenceCompleted(Me, New getTotalPaymentFromExternalSupplierInternalReferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same binding as the total-payment operation, but the wire name is the shortened
        ''' getPaymentInfoFromExternalSupInternalRef. The SOAPAction here and the string in both
        ''' Invoke calls below must stay identical to it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/getPaymentInfoFromExternalSupInternalRef", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getPaymentInfoFromExternalSupInternalRef(ByVal dealerCode As String, ByVal ExternalSupplierInternalReference As String) As System.Data.DataSet
            ' dealerCode goes first and the reference second, which is also the order of the child
            ' elements in the wrapped request.
            Dim results() As Object = Me.Invoke("getPaymentInfoFromExternalSupInternalRef", New Object() {dealerCode, ExternalSupplierInternalReference})
            ' A DataSet travels as XML that carries its schema and rows, and the serializer
            ' rebuilds a new DataSet from it. The cast throws InvalidCastException if element 0
            ' holds some other type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state, so the event args carry no caller context.
        ''' </summary>
        Public Overloads Sub getPaymentInfoFromExternalSupInternalRefAsync(ByVal dealerCode As String, ByVal ExternalSupplierInternalReference As String)
            Me.getPaymentInfoFromExternalSupInternalRefAsync(dealerCode, ExternalSupplierInternalReference, Nothing)
        End Sub
        
        ''' <summary>
        ''' The parameter list mirrors the blocking function plus a trailing userState, so any
        ''' parameter added to one must be added to the other and to both argument arrays.
        ''' </summary>
        Public Overloads Sub getPaymentInfoFromExternalSupInternalRefAsync(ByVal dealerCode As String, ByVal ExternalSupplierInternalReference As String, ByVal userState As Object)
            ' Until the first asynchronous call, this field is Nothing, and the check fills it
            ' exactly once.
            If (Me.getPaymentInfoFromExternalSupInternalRefOperationCompleted Is Nothing) Then
                Me.getPaymentInfoFromExternalSupInternalRefOperationCompleted = AddressOf Me.OngetPaymentInfoFromExternalSupInternalRefOperationCompleted
            End If
            ' The argument array is filled when this call is made, so later changes to the
            ' caller's variables do not alter the request already queued.
            Me.InvokeAsync("getPaymentInfoFromExternalSupInternalRef", New Object() {dealerCode, ExternalSupplierInternalReference}, Me.getPaymentInfoFromExternalSupInternalRefOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Under the event-based async pattern, this callback is posted to the synchronization
        ''' context captured when InvokeAsync started. In a UI application, handlers therefore run
        ''' on the thread that began the call.
        ''' </summary>
        Private Sub OngetPaymentInfoFromExternalSupInternalRefOperationCompleted(ByVal arg As Object)
            ' Without this guard, a typed args object would be allocated for every completion even
            ' when no one listens.
            If (Not (Me.getPaymentInfoFromExternalSupInternalRefCompletedEvent) Is Nothing) Then
                ' InvokeCompletedEventArgs comes from System.Web.Services.Protocols and exposes
                ' Results, Error, Cancelled and UserState, which are copied into the typed args
                ' below.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Me is the sender, so a handler shared across several proxy instances can tell
                ' which one finished.
                RaiseEvent getPaymentInfoFromExternalSupInternalRefCompleted(Me, New getPaymentInfoFromExternalSupInternalRefCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only the dealer code is sent, so the wrapped request element holds a single child.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetConnectionCategoryWiseNetworkServiceProviderList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetConnectionCategoryWiseNetworkServiceProviderList(ByVal dealerCode As String) As System.Data.DataSet
            ' A one-element argument array. Any parameter added to the signature must be inserted
            ' here at the same position it takes in the signature.
            Dim results() As Object = Me.Invoke("GetConnectionCategoryWiseNetworkServiceProviderList", New Object() {dealerCode})
            ' If element 0 is Nothing, the cast yields Nothing instead of an empty DataSet, so
            ' callers must test for Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Both overloads take just the dealer code ahead of the optional state.
        ''' </summary>
        Public Overloads Sub GetConnectionCategoryWiseNetworkServiceProviderListAsync(ByVal dealerCode As String)
            Me.GetConnectionCategoryWiseNetworkServiceProviderListAsync(dealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Every call funnels through here, whichever overload the caller used.
        ''' </summary>
        Public Overloads Sub GetConnectionCategoryWiseNetworkServiceProviderListAsync(ByVal dealerCode As String, ByVal userState As Object)
            If (Me.GetConnectionCategoryWiseNetworkServiceProviderListOperationCompleted Is Nothing) Then
                Me.GetConnectionCategoryWiseNetworkServiceProviderListOperationCompleted = AddressOf Me.OnGetConnectionCategoryWiseNetworkServiceProviderListOperationCompleted
            End If
            ' The delegate stored in the field routes the completion back to the private handler
            ' below.
            Me.InvokeAsync("GetConnectionCategoryWiseNetworkServiceProviderList", New Object() {dealerCode}, Me.GetConnectionCategoryWiseNetworkServiceProviderListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetConnectionCategoryWiseNetworkServiceProviderListOperationCompleted(ByVal arg As Object)
            ' No handler attached means the result is simply discarded, and no error surfaces
            ' anywhere for this asynchronous call.
            If (Not (Me.GetConnectionCategoryWiseNetworkServiceProviderListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the same four values as every other operation in this
                ' class; only the args type differs.
                RaiseEvent GetConnectionCategoryWiseNetworkServiceProviderListCompleted(Me, New GetConnectionCategoryWiseNetworkServiceProviderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The integer result is whatever value the service returns; this proxy attaches no meaning
        ''' to it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeleteTblImportFieldPurchanseOrderTemp", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteTblImportFieldPurchanseOrderTemp(ByVal strDealerCode As String, ByVal sASNFileKey As String) As Integer
            ' strDealerCode and sASNFileKey are sent in that order as two string elements.
            Dim results() As Object = Me.Invoke("DeleteTblImportFieldPurchanseOrderTemp", New Object() {strDealerCode, sASNFileKey})
            ' CType unboxes an Integer in element 0 directly. A non-Integer value there raises
            ' InvalidCastException instead of being converted silently.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub DeleteTblImportFieldPurchanseOrderTempAsync(ByVal strDealerCode As String, ByVal sASNFileKey As String)
            Me.DeleteTblImportFieldPurchanseOrderTempAsync(strDealerCode, sASNFileKey, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares the lazy delegate pattern, keyed by this operation's own field, so each
        ''' operation's completions stay separate.
        ''' </summary>
        Public Overloads Sub DeleteTblImportFieldPurchanseOrderTempAsync(ByVal strDealerCode As String, ByVal sASNFileKey As String, ByVal userState As Object)
            If (Me.DeleteTblImportFieldPurchanseOrderTempOperationCompleted Is Nothing) Then
                Me.DeleteTblImportFieldPurchanseOrderTempOperationCompleted = AddressOf Me.OnDeleteTblImportFieldPurchanseOrderTempOperationCompleted
            End If
            ' The operation name string must match the function name exactly for InvokeAsync to
            ' find the binding.
            Me.InvokeAsync("DeleteTblImportFieldPurchanseOrderTemp", New Object() {strDealerCode, sASNFileKey}, Me.DeleteTblImportFieldPurchanseOrderTempOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteTblImportFieldPurchanseOrderTempOperationCompleted(ByVal arg As Object)
            ' Handlers attached after the call started still receive the event, because the field
            ' is read only when the response arrives.
            If (Not (Me.DeleteTblImportFieldPurchanseOrderTempCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array is handed on, and the typed args read the Integer from it.
                RaiseEvent DeleteTblImportFieldPurchanseOrderTempCompleted(Me, New DeleteTblImportFieldPurchanseOrderTempCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' TemplateID is the first element and the dealer code the second, and the service receives
        ''' them in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetPrivacyPolicyByTemplateID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPrivacyPolicyByTemplateID(ByVal TemplateID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The Integer TemplateID is boxed into the Object array and written as an XML integer
            ' element.
            Dim results() As Object = Me.Invoke("GetPrivacyPolicyByTemplateID", New Object() {TemplateID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub GetPrivacyPolicyByTemplateIDAsync(ByVal TemplateID As Integer, ByVal strDealerCode As String)
            Me.GetPrivacyPolicyByTemplateIDAsync(TemplateID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the other operations, with the TemplateID and dealer code captured into
        ''' the argument array.
        ''' </summary>
        Public Overloads Sub GetPrivacyPolicyByTemplateIDAsync(ByVal TemplateID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GetPrivacyPolicyByTemplateIDOperationCompleted Is Nothing) Then
                Me.GetPrivacyPolicyByTemplateIDOperationCompleted = AddressOf Me.OnGetPrivacyPolicyByTemplateIDOperationCompleted
            End If
            Me.InvokeAsync("GetPrivacyPolicyByTemplateID", New Object() {TemplateID, strDealerCode}, Me.GetPrivacyPolicyByTemplateIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPrivacyPolicyByTemplateIDOperationCompleted(ByVal arg As Object)
            ' Completion for this operation is routed only to its own event.
            If (Not (Me.GetPrivacyPolicyByTemplateIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPrivacyPolicyByTemplateIDCompleted(Me, New GetPrivacyPolicyByTemplateIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three values make up the request, in this order: two integers around the dealer code
        ''' string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ErasePersonalCustomerData", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ErasePersonalCustomerData(ByVal CustomerID As Integer, ByVal strDealerCode As String, ByVal UpdatedEmployeeID As Integer) As Integer
            ' The call blocks until the service replies, so a slow erase on the server holds the
            ' calling thread for that time.
            Dim results() As Object = Me.Invoke("ErasePersonalCustomerData", New Object() {CustomerID, strDealerCode, UpdatedEmployeeID})
            ' The returned Integer is unboxed as is and carries no meaning defined in this class.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub ErasePersonalCustomerDataAsync(ByVal CustomerID As Integer, ByVal strDealerCode As String, ByVal UpdatedEmployeeID As Integer)
            ' Forwards with a Nothing user state.
            Me.ErasePersonalCustomerDataAsync(CustomerID, strDealerCode, UpdatedEmployeeID, Nothing)
        End Sub
        
        Public Overloads Sub ErasePersonalCustomerDataAsync(ByVal CustomerID As Integer, ByVal strDealerCode As String, ByVal UpdatedEmployeeID As Integer, ByVal userState As Object)
            ' The delegate field is shared by every asynchronous erase call on this instance.
            If (Me.ErasePersonalCustomerDataOperationCompleted Is Nothing) Then
                Me.ErasePersonalCustomerDataOperationCompleted = AddressOf Me.OnErasePersonalCustomerDataOperationCompleted
            End If
            Me.InvokeAsync("ErasePersonalCustomerData", New Object() {CustomerID, strDealerCode, UpdatedEmployeeID}, Me.ErasePersonalCustomerDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnErasePersonalCustomerDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.ErasePersonalCustomerDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error holds any fault from the server, such as a SOAP exception, instead of it
                ' being thrown on this thread.
                RaiseEvent ErasePersonalCustomerDataCompleted(Me, New ErasePersonalCustomerDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The DataSet argument is serialized with its schema and rows, so the request size grows
        ''' with the number of rows in dsTaskDetail.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DataProtectionTaskSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DataProtectionTaskSave(ByVal dsTaskDetail As System.Data.DataSet, ByVal strDealerCode As String) As Integer
            ' The DataSet is placed in the argument array as a reference, and Invoke reads its
            ' contents when it serializes the request.
            Dim results() As Object = Me.Invoke("DataProtectionTaskSave", New Object() {dsTaskDetail, strDealerCode})
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub DataProtectionTaskSaveAsync(ByVal dsTaskDetail As System.Data.DataSet, ByVal strDealerCode As String)
            Me.DataProtectionTaskSaveAsync(dsTaskDetail, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DataProtectionTaskSaveAsync(ByVal dsTaskDetail As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DataProtectionTaskSaveOperationCompleted Is Nothing) Then
                Me.DataProtectionTaskSaveOperationCompleted = AddressOf Me.OnDataProtectionTaskSaveOperationCompleted
            End If
            ' Serialization of dsTaskDetail happens during the asynchronous send, so changing the
            ' DataSet before completion can affect what is sent.
            Me.InvokeAsync("DataProtectionTaskSave", New Object() {dsTaskDetail, strDealerCode}, Me.DataProtectionTaskSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnDataProtectionTaskSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.DataProtectionTaskSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DataProtectionTaskSaveCompleted(Me, New DataProtectionTaskSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' All three parameters are sent positionally: two integers, then the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerSharedAccountManagerLoad", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerSharedAccountManagerLoad(ByVal CustomerID As Integer, ByVal SharedAccountManagerList As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The array order must stay in step with the parameter list above, because the wrapped
            ' style maps positions to element names.
            Dim results() As Object = Me.Invoke("CustomerSharedAccountManagerLoad", New Object() {CustomerID, SharedAccountManagerList, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub CustomerSharedAccountManagerLoadAsync(ByVal CustomerID As Integer, ByVal SharedAccountManagerList As Integer, ByVal strDealerCode As String)
            Me.CustomerSharedAccountManagerLoadAsync(CustomerID, SharedAccountManagerList, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CustomerSharedAccountManagerLoadAsync(ByVal CustomerID As Integer, ByVal SharedAccountManagerList As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerSharedAccountManagerLoadOperationCompleted Is Nothing) Then
                Me.CustomerSharedAccountManagerLoadOperationCompleted = AddressOf Me.OnCustomerSharedAccountManagerLoadOperationCompleted
            End If
            ' Starts the load without blocking, and the result arrives through
            ' CustomerSharedAccountManagerLoadCompleted.
            Me.InvokeAsync("CustomerSharedAccountManagerLoad", New Object() {CustomerID, SharedAccountManagerList, strDealerCode}, Me.CustomerSharedAccountManagerLoadOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerSharedAccountManagerLoadOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerSharedAccountManagerLoadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerSharedAccountManagerLoadCompleted(Me, New CustomerSharedAccountManagerLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a customer id and dealer code and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PostCodeValidatedCustomerList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PostCodeValidatedCustomerList(ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The CustomerID is boxed and sent before the dealer code.
            Dim results() As Object = Me.Invoke("PostCodeValidatedCustomerList", New Object() {CustomerID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub PostCodeValidatedCustomerListAsync(ByVal CustomerID As Integer, ByVal strDealerCode As String)
            Me.PostCodeValidatedCustomerListAsync(CustomerID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub PostCodeValidatedCustomerListAsync(ByVal CustomerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PostCodeValidatedCustomerListOperationCompleted Is Nothing) Then
                Me.PostCodeValidatedCustomerListOperationCompleted = AddressOf Me.OnPostCodeValidatedCustomerListOperationCompleted
            End If
            ' The completion delegate and the event are specific to this operation, so results
            ' cannot mix with other operations' callbacks.
            Me.InvokeAsync("PostCodeValidatedCustomerList", New Object() {CustomerID, strDealerCode}, Me.PostCodeValidatedCustomerListOperationCompleted, userState)
        End Sub
        
        Private Sub OnPostCodeValidatedCustomerListOperationCompleted(ByVal arg As Object)
            If (Not (Me.PostCodeValidatedCustomerListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PostCodeValidatedCustomerListCompleted(Me, New PostCodeValidatedCustomerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two DataSets go up in one request and a DataSet comes back, so both the request and the
        ''' response carry full schema and rows.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BulkOutstandingSettlementImportDetail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BulkOutstandingSettlementImportDetail(ByVal dsBulkSettlementImportDetail As System.Data.DataSet, ByVal dsFileDetails As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsBulkSettlementImportDetail precedes dsFileDetails in the array, matching the
            ' declared parameter order.
            Dim results() As Object = Me.Invoke("BulkOutstandingSettlementImportDetail", New Object() {dsBulkSettlementImportDetail, dsFileDetails, strDealerCode})
            ' The returned DataSet is a new instance built from the response and is not the same
            ' object as either argument.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub BulkOutstandingSettlementImportDetailAsync(ByVal dsBulkSettlementImportDetail As System.Data.DataSet, ByVal dsFileDetails As System.Data.DataSet, ByVal strDealerCode As String)
            Me.BulkOutstandingSettlementImportDetailAsync(dsBulkSettlementImportDetail, dsFileDetails, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub BulkOutstandingSettlementImportDetailAsync(ByVal dsBulkSettlementImportDetail As System.Data.DataSet, ByVal dsFileDetails As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.BulkOutstandingSettlementImportDetailOperationCompleted Is Nothing) Then
                Me.BulkOutstandingSettlementImportDetailOperationCompleted = AddressOf Me.OnBulkOutstandingSettlementImportDetailOperationCompleted
            End If
            ' Both DataSets stay referenced by the argument array until the asynchronous send
            ' serializes them.
            Me.InvokeAsync("BulkOutstandingSettlementImportDetail", New Object() {dsBulkSettlementImportDetail, dsFileDetails, strDealerCode}, Me.BulkOutstandingSettlementImportDetailOperationCompleted, userState)
        End Sub
        
        Private Sub OnBulkOutstandingSettlementImportDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.BulkOutstandingSettlementImportDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BulkOutstandingSettlementImportDetailCompleted(Me, New BulkOutstandingSettlementImportDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' An Integer id and the dealer code, in that order, form the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BulkOutstandingSettlementImportHeaderList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BulkOutstandingSettlementImportHeaderList(ByVal BulkOutstandingSettlementImportID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sent synchronously like every blocking function here, so the caller waits for the
            ' full DataSet response.
            Dim results() As Object = Me.Invoke("BulkOutstandingSettlementImportHeaderList", New Object() {BulkOutstandingSettlementImportID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub BulkOutstandingSettlementImportHeaderListAsync(ByVal BulkOutstandingSettlementImportID As Integer, ByVal strDealerCode As String)
            Me.BulkOutstandingSettlementImportHeaderListAsync(BulkOutstandingSettlementImportID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub BulkOutstandingSettlementImportHeaderListAsync(ByVal BulkOutstandingSettlementImportID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.BulkOutstandingSettlementImportHeaderListOperationCompleted Is Nothing) Then
                Me.BulkOutstandingSettlementImportHeaderListOperationCompleted = AddressOf Me.OnBulkOutstandingSettlementImportHeaderListOperationCompleted
            End If
            ' Queues the request and returns, with the outcome reported through
            ' BulkOutstandingSettlementImportHeaderListCompleted.
            Me.InvokeAsync("BulkOutstandingSettlementImportHeaderList", New Object() {BulkOutstandingSettlementImportID, strDealerCode}, Me.BulkOutstandingSettlementImportHeaderListOperationCompleted, userState)
        End Sub
        
        Private Sub OnBulkOutstandingSettlementImportHeaderListOperationCompleted(ByVal arg As Object)
            If (Not (Me.BulkOutstandingSettlementImportHeaderListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BulkOutstandingSettlementImportHeaderListCompleted(Me, New BulkOutstandingSettlementImportHeaderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The XmlElementAttribute on the return type marks the response element as base64Binary,
        ''' so the byte array travels as base64 text and is decoded back into bytes on receipt.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleProductDataByteListBySite", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleProductDataByteListBySite(ByVal ProductID As Integer, ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal DealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Four values are sent in this order: three integers, then the dealer code string.
            Dim results() As Object = Me.Invoke("SaleProductDataByteListBySite", New Object() {ProductID, CountryID, SiteID, DealerCode})
            ' Casting Object to Byte() is a reference cast that returns the deserializer's array
            ' without copying it.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards to the overload that also takes userState, passing Nothing, so the completion
        ''' args for this call carry no caller state.
        ''' </summary>
        Public Overloads Sub SaleProductDataByteListBySiteAsync(ByVal ProductID As Integer, ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal DealerCode As String)
            Me.SaleProductDataByteListBySiteAsync(ProductID, CountryID, SiteID, DealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
