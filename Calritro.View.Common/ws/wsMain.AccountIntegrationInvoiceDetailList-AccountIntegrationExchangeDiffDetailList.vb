' Wraps remote SOAP operations as methods on the client proxy class. Each operation takes a dealer
' code string and either fetches a DataSet or sends a DataSet and gets a Boolean back. Every
' operation comes in three parts: a blocking call that runs the request through Invoke and casts
' the first reply element, a pair of async overloads that start the request through InvokeAsync,
' and a private completion handler that turns the framework's callback argument into a typed
' event. On the async path, each operation caches one callback delegate, created on first use.
' Results reach the caller only through the matching Completed event, so a subscriber must be
' attached before the reply comes back or the result is dropped.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for SaleOrderTypeList requests. It runs when the asynchronous
        ''' request ends and converts the untyped argument into that operation's own event
        ''' arguments, following the same pattern as every handler below.
        ''' </summary>
        Private Sub OnSaleOrderTypeListOperationCompleted(ByVal arg As Object)
            ' The Event-suffixed field is the hidden delegate VB keeps behind a declared event.
            ' Testing it for Nothing skips building event arguments when no one is listening,
            ' which means a reply that arrives with no subscriber is silently discarded.
            If (Not (Me.SaleOrderTypeListCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs boxed as Object, so
                ' this cast recovers the reply values, the error and the cancellation flag in one
                ' typed object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through as received. A failed
                ' or cancelled call still raises the event, so handlers must check Error and
                ' Cancelled before touching the result.
                RaiseEvent SaleOrderTypeListCompleted(Me, New SaleOrderTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationInvoiceDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationInvoiceDetailList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the reply arrives. The name string must equal
            ' this method's name, because the framework finds the SOAP attribute metadata by that
            ' name. The object array must list arguments in the same order as the parameter list.
            ' A SOAP fault or transport failure comes out as an exception here, not as a return
            ' value.
            Dim results() As Object = Me.Invoke("AccountIntegrationInvoiceDetailList", New Object() {strDealerCode})
            ' The first reply element holds the returned DataSet. If the reply carries no value,
            ' the cast yields Nothing, so callers should test for Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationInvoiceDetailListAsync(ByVal strDealerCode As String)
            ' Forwards with Nothing as userState, so the completion event carries no caller state
            ' that could tell overlapping calls of this operation apart.
            Me.AccountIntegrationInvoiceDetailListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationInvoiceDetailListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is built only on the first async call and kept in this field.
            ' Every later call reuses the same delegate instead of allocating a new one.
            If (Me.AccountIntegrationInvoiceDetailListOperationCompleted Is Nothing) Then
                ' Points the cached delegate at the private handler below, which is the only place
                ' the Completed event for this operation is raised.
                Me.AccountIntegrationInvoiceDetailListOperationCompleted = AddressOf Me.OnAccountIntegrationInvoiceDetailListOperationCompleted
            End If
            ' InvokeAsync returns at once. When the request ends, the framework calls the cached
            ' delegate on the synchronization context captured here, when one exists, such as a UI
            ' thread. A non-Nothing userState must be unique among calls still outstanding,
            ' because the framework tracks pending operations by it.
            Me.InvokeAsync("AccountIntegrationInvoiceDetailList", New Object() {strDealerCode}, Me.AccountIntegrationInvoiceDetailListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished InvoiceDetailList request and raises its Completed event. For
        ''' example, two overlapping calls with states A and B produce two events, told apart only
        ''' by UserState.
        ''' </summary>
        Private Sub OnAccountIntegrationInvoiceDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationInvoiceDetailListCompletedEvent) Is Nothing) Then
                ' Same recovery of the typed completion arguments as in the other handlers. Only
                ' the event and argument types differ per operation.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AccountIntegrationInvoiceDetailListCompleted(Me, New AccountIntegrationInvoiceDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationInvoiceSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationInvoiceSave(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As Boolean
            ' Sends the dealer code and the DataSet as two positional arguments. Swapping them in
            ' the array would mismatch the parameter mapping taken from the method signature.
            Dim results() As Object = Me.Invoke("AccountIntegrationInvoiceSave", New Object() {strDealerCode, dsdsAccountIntegration})
            ' The first reply element is converted to Boolean. With Option Strict Off the cast
            ' from Object is resolved at run time, and a Nothing element converts to False. So an
            ' empty reply reads the same as a save the service reported as failed.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationInvoiceSaveAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet)
            ' Forwards with Nothing as userState and passes the DataSet reference through
            ' unchanged to the three-argument overload.
            Me.AccountIntegrationInvoiceSaveAsync(strDealerCode, dsdsAccountIntegration, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationInvoiceSaveAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet, ByVal userState As Object)
            ' Lazily creates this operation's callback, the same as every other async overload. If
            ' the check were removed, each call would still work but would allocate a fresh
            ' delegate.
            If (Me.AccountIntegrationInvoiceSaveOperationCompleted Is Nothing) Then
                Me.AccountIntegrationInvoiceSaveOperationCompleted = AddressOf Me.OnAccountIntegrationInvoiceSaveOperationCompleted
            End If
            ' The argument array built here must match the one in the blocking version, because
            ' both paths use the same SOAP method metadata.
            Me.InvokeAsync("AccountIntegrationInvoiceSave", New Object() {strDealerCode, dsdsAccountIntegration}, Me.AccountIntegrationInvoiceSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises InvoiceSaveCompleted when the asynchronous save ends, whether it succeeded,
        ''' failed or was cancelled.
        ''' </summary>
        Private Sub OnAccountIntegrationInvoiceSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationInvoiceSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean outcome stays inside Results until the handler reads it from the
                ' event arguments, and it is only meaningful when Error is Nothing and Cancelled
                ' is False.
                RaiseEvent AccountIntegrationInvoiceSaveCompleted(Me, New AccountIntegrationInvoiceSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationCustomerSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationCustomerSave(ByVal strDealerCode As String, ByVal dsAccountIntegration As System.Data.DataSet) As Boolean
            ' Blocking save for the customer data. The DataSet parameter here is named
            ' dsAccountIntegration rather than dsdsAccountIntegration, but the wire mapping
            ' follows position and the method signature, not the local name.
            Dim results() As Object = Me.Invoke("AccountIntegrationCustomerSave", New Object() {strDealerCode, dsAccountIntegration})
            ' A Nothing reply element converts to False here as well. For example, a reply with an
            ' empty first element returns False, exactly as if the service had rejected the save.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationCustomerSaveAsync(ByVal strDealerCode As String, ByVal dsAccountIntegration As System.Data.DataSet)
            ' Two-argument overload that simply adds a Nothing userState.
            Me.AccountIntegrationCustomerSaveAsync(strDealerCode, dsAccountIntegration, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationCustomerSaveAsync(ByVal strDealerCode As String, ByVal dsAccountIntegration As System.Data.DataSet, ByVal userState As Object)
            ' First async call initializes the cached callback, and later calls reuse it. Because
            ' the field is written without locking, two threads starting the first call at once
            ' may each assign a delegate, but both point to the same handler.
            If (Me.AccountIntegrationCustomerSaveOperationCompleted Is Nothing) Then
                Me.AccountIntegrationCustomerSaveOperationCompleted = AddressOf Me.OnAccountIntegrationCustomerSaveOperationCompleted
            End If
            ' Starts the customer save without blocking. The outcome is delivered only through
            ' AccountIntegrationCustomerSaveCompleted.
            Me.InvokeAsync("AccountIntegrationCustomerSave", New Object() {strDealerCode, dsAccountIntegration}, Me.AccountIntegrationCustomerSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for customer saves, raised on the captured context when one existed
        ''' at the start of the call.
        ''' </summary>
        Private Sub OnAccountIntegrationCustomerSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationCustomerSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw completion data in the customer-save event arguments so
                ' subscribers receive a typed object.
                RaiseEvent AccountIntegrationCustomerSaveCompleted(Me, New AccountIntegrationCustomerSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationProductInvoiceDetail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationProductInvoiceDetail(ByVal strDealerCode As String) As System.Data.DataSet
            ' Fetches the product invoice detail for one dealer code and blocks until the DataSet
            ' arrives or an exception is thrown.
            Dim results() As Object = Me.Invoke("AccountIntegrationProductInvoiceDetail", New Object() {strDealerCode})
            ' Returns the first reply element as a DataSet, or Nothing when the reply carried no
            ' value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationProductInvoiceDetailAsync(ByVal strDealerCode As String)
            ' Convenience overload, identical to calling the two-argument form with Nothing.
            Me.AccountIntegrationProductInvoiceDetailAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationProductInvoiceDetailAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' One delegate per operation is kept, so each operation's completions route to their
            ' own handler even when several operations are in flight.
            If (Me.AccountIntegrationProductInvoiceDetailOperationCompleted Is Nothing) Then
                Me.AccountIntegrationProductInvoiceDetailOperationCompleted = AddressOf Me.OnAccountIntegrationProductInvoiceDetailOperationCompleted
            End If
            ' Because the callback is shared, overlapping ProductInvoiceDetail calls are
            ' distinguished only by the userState passed here.
            Me.InvokeAsync("AccountIntegrationProductInvoiceDetail", New Object() {strDealerCode}, Me.AccountIntegrationProductInvoiceDetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ProductInvoiceDetailCompleted for each finished request, but only if at least one
        ''' subscriber is attached at that moment.
        ''' </summary>
        Private Sub OnAccountIntegrationProductInvoiceDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationProductInvoiceDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments are created fresh for every completion, so a handler may
                ' keep them without them being overwritten by a later call.
                RaiseEvent AccountIntegrationProductInvoiceDetailCompleted(Me, New AccountIntegrationProductInvoiceDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationProductCashBackPaymentD"& _ 
            "etailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationProductCashBackPaymentDetailList(ByVal strDealerCode As String) As System.Data.DataSet
            ' The SOAP action in the attribute above is split across two lines with string
            ' concatenation. The operation name passed to Invoke is still the whole method name,
            ' which must match this function.
            Dim results() As Object = Me.Invoke("AccountIntegrationProductCashBackPaymentDetailList", New Object() {strDealerCode})
            ' Same cast of the first reply element to DataSet as the other list operations.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationProductCashBackPaymentDetailListAsync(ByVal strDealerCode As String)
            ' Adds a Nothing userState and forwards.
            Me.AccountIntegrationProductCashBackPaymentDetailListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationProductCashBackPaymentDetailListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Caches the cash-back payment detail callback on first use.
            If (Me.AccountIntegrationProductCashBackPaymentDetailListOperationCompleted Is Nothing) Then
                Me.AccountIntegrationProductCashBackPaymentDetailListOperationCompleted = AddressOf Me.OnAccountIntegrationProductCashBackPaymentDetailListOperationCompleted
            End If
            ' Starts the request and returns immediately. Exceptions from the remote call do not
            ' propagate here; they arrive later in the event's Error property.
            Me.InvokeAsync("AccountIntegrationProductCashBackPaymentDetailList", New Object() {strDealerCode}, Me.AccountIntegrationProductCashBackPaymentDetailListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion for cash-back payment detail requests into its typed event.
        ''' </summary>
        Private Sub OnAccountIntegrationProductCashBackPaymentDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationProductCashBackPaymentDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event even on failure, leaving it to subscribers to inspect Error and
                ' Cancelled.
                RaiseEvent AccountIntegrationProductCashBackPaymentDetailListCompleted(Me, New AccountIntegrationProductCashBackPaymentDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationCashBackPaymentDetailLis"& _ 
            "t", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationCashBackPaymentDetailList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocking list request for cash-back payment detail, keyed only by the dealer code.
            Dim results() As Object = Me.Invoke("AccountIntegrationCashBackPaymentDetailList", New Object() {strDealerCode})
            ' A missing first reply element yields Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationCashBackPaymentDetailListAsync(ByVal strDealerCode As String)
            ' Forwards with no caller state.
            Me.AccountIntegrationCashBackPaymentDetailListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationCashBackPaymentDetailListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy creation of the cached callback for this operation.
            If (Me.AccountIntegrationCashBackPaymentDetailListOperationCompleted Is Nothing) Then
                Me.AccountIntegrationCashBackPaymentDetailListOperationCompleted = AddressOf Me.OnAccountIntegrationCashBackPaymentDetailListOperationCompleted
            End If
            ' The operation name string here must match the blocking method's name exactly, for
            ' the same metadata lookup reason as in the synchronous path.
            Me.InvokeAsync("AccountIntegrationCashBackPaymentDetailList", New Object() {strDealerCode}, Me.AccountIntegrationCashBackPaymentDetailListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler that surfaces completed cash-back payment detail requests as an event.
        ''' </summary>
        Private Sub OnAccountIntegrationCashBackPaymentDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationCashBackPaymentDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the framework's results array through unchanged; the typed event
                ' arguments decide how to expose it.
                RaiseEvent AccountIntegrationCashBackPaymentDetailListCompleted(Me, New AccountIntegrationCashBackPaymentDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationCashBackPaymentSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationCashBackPaymentSave(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As Boolean
            ' Sends the cash-back payment DataSet for saving and blocks for the Boolean answer.
            Dim results() As Object = Me.Invoke("AccountIntegrationCashBackPaymentSave", New Object() {strDealerCode, dsdsAccountIntegration})
            ' A Nothing reply element becomes False, so False alone does not distinguish a refused
            ' save from an empty reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationCashBackPaymentSaveAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet)
            ' Adds a Nothing userState to the save request and forwards.
            Me.AccountIntegrationCashBackPaymentSaveAsync(strDealerCode, dsdsAccountIntegration, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationCashBackPaymentSaveAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet, ByVal userState As Object)
            ' Initializes this operation's callback once; every later call reuses it.
            If (Me.AccountIntegrationCashBackPaymentSaveOperationCompleted Is Nothing) Then
                Me.AccountIntegrationCashBackPaymentSaveOperationCompleted = AddressOf Me.OnAccountIntegrationCashBackPaymentSaveOperationCompleted
            End If
            ' Starts the save asynchronously. The DataSet is serialized when the request is
            ' written, so changing it before that point may change what is sent.
            Me.InvokeAsync("AccountIntegrationCashBackPaymentSave", New Object() {strDealerCode, dsdsAccountIntegration}, Me.AccountIntegrationCashBackPaymentSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for cash-back payment saves.
        ''' </summary>
        Private Sub OnAccountIntegrationCashBackPaymentSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationCashBackPaymentSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the save-completed event with the Boolean result still wrapped in
                ' Results.
                RaiseEvent AccountIntegrationCashBackPaymentSaveCompleted(Me, New AccountIntegrationCashBackPaymentSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationRejectedCashBackDetailLis"& _ 
            "t", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationRejectedCashBackDetailList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Fetches the rejected cash-back detail list for one dealer code, blocking until the
            ' reply or an exception.
            Dim results() As Object = Me.Invoke("AccountIntegrationRejectedCashBackDetailList", New Object() {strDealerCode})
            ' Casts the first reply element to DataSet, giving Nothing when the element is absent.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationRejectedCashBackDetailListAsync(ByVal strDealerCode As String)
            ' Forwards with Nothing as the caller state.
            Me.AccountIntegrationRejectedCashBackDetailListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationRejectedCashBackDetailListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Builds and caches the completion delegate on the first async request.
            If (Me.AccountIntegrationRejectedCashBackDetailListOperationCompleted Is Nothing) Then
                Me.AccountIntegrationRejectedCashBackDetailListOperationCompleted = AddressOf Me.OnAccountIntegrationRejectedCashBackDetailListOperationCompleted
            End If
            ' Begins the request and returns immediately. A repeated non-Nothing userState while
            ' an earlier call is still pending is refused by the framework.
            Me.InvokeAsync("AccountIntegrationRejectedCashBackDetailList", New Object() {strDealerCode}, Me.AccountIntegrationRejectedCashBackDetailListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns a finished rejected cash-back detail request into its typed event.
        ''' </summary>
        Private Sub OnAccountIntegrationRejectedCashBackDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationRejectedCashBackDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive UserState exactly as passed to the async overload, so they
                ' can match the event to its request.
                RaiseEvent AccountIntegrationRejectedCashBackDetailListCompleted(Me, New AccountIntegrationRejectedCashBackDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationRejectedCashBackSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationRejectedCashBackSave(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As Boolean
            ' Blocking save of rejected cash-back data, sent as dealer code first and DataSet
            ' second.
            Dim results() As Object = Me.Invoke("AccountIntegrationRejectedCashBackSave", New Object() {strDealerCode, dsdsAccountIntegration})
            ' The late-bound conversion turns a Nothing reply element into False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationRejectedCashBackSaveAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet)
            ' Forwards the save with no caller state.
            Me.AccountIntegrationRejectedCashBackSaveAsync(strDealerCode, dsdsAccountIntegration, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationRejectedCashBackSaveAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet, ByVal userState As Object)
            ' Caches the save completion delegate on first use.
            If (Me.AccountIntegrationRejectedCashBackSaveOperationCompleted Is Nothing) Then
                Me.AccountIntegrationRejectedCashBackSaveOperationCompleted = AddressOf Me.OnAccountIntegrationRejectedCashBackSaveOperationCompleted
            End If
            ' Starts the rejected cash-back save without waiting. The Boolean answer comes back
            ' only through the Completed event.
            Me.InvokeAsync("AccountIntegrationRejectedCashBackSave", New Object() {strDealerCode, dsdsAccountIntegration}, Me.AccountIntegrationRejectedCashBackSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the rejected cash-back save event when the request ends, but only if someone is
        ''' subscribed.
        ''' </summary>
        Private Sub OnAccountIntegrationRejectedCashBackSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationRejectedCashBackSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel alongside the result, so a handler can tell a
                ' transport failure from a False answer.
                RaiseEvent AccountIntegrationRejectedCashBackSaveCompleted(Me, New AccountIntegrationRejectedCashBackSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationCustomerDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationCustomerDetailList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocking request for the customer detail list of one dealer code.
            Dim results() As Object = Me.Invoke("AccountIntegrationCustomerDetailList", New Object() {strDealerCode})
            ' Returns the first reply element as a DataSet, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationCustomerDetailListAsync(ByVal strDealerCode As String)
            ' Adds a Nothing userState and forwards.
            Me.AccountIntegrationCustomerDetailListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationCustomerDetailListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the callback so that it always points at this operation's own
            ' handler.
            If (Me.AccountIntegrationCustomerDetailListOperationCompleted Is Nothing) Then
                Me.AccountIntegrationCustomerDetailListOperationCompleted = AddressOf Me.OnAccountIntegrationCustomerDetailListOperationCompleted
            End If
            ' Starts the customer detail request asynchronously on the shared callback.
            Me.InvokeAsync("AccountIntegrationCustomerDetailList", New Object() {strDealerCode}, Me.AccountIntegrationCustomerDetailListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completed customer detail request into its typed event.
        ''' </summary>
        Private Sub OnAccountIntegrationCustomerDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationCustomerDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Event arguments are built per completion from the framework's data.
                RaiseEvent AccountIntegrationCustomerDetailListCompleted(Me, New AccountIntegrationCustomerDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationContraDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationContraDetailList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocking request for the contra detail list, keyed by the dealer code.
            Dim results() As Object = Me.Invoke("AccountIntegrationContraDetailList", New Object() {strDealerCode})
            ' Casts the first reply element to DataSet, yielding Nothing when the reply is empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationContraDetailListAsync(ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.AccountIntegrationContraDetailListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationContraDetailListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Caches the contra detail callback on the first async call.
            If (Me.AccountIntegrationContraDetailListOperationCompleted Is Nothing) Then
                Me.AccountIntegrationContraDetailListOperationCompleted = AddressOf Me.OnAccountIntegrationContraDetailListOperationCompleted
            End If
            ' Starts the request, and the reply is routed to the handler below through the cached
            ' delegate.
            Me.InvokeAsync("AccountIntegrationContraDetailList", New Object() {strDealerCode}, Me.AccountIntegrationContraDetailListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the contra detail completed event when a subscriber exists.
        ''' </summary>
        Private Sub OnAccountIntegrationContraDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationContraDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in the contra detail event arguments.
                RaiseEvent AccountIntegrationContraDetailListCompleted(Me, New AccountIntegrationContraDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationExchangeDiffDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationExchangeDiffDetailList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocking request for the exchange difference detail list of one dealer code.
            ' Exceptions from the remote call surface here directly.
            Dim results() As Object = Me.Invoke("AccountIntegrationExchangeDiffDetailList", New Object() {strDealerCode})
            ' The first reply element becomes the returned DataSet, or Nothing if absent.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationExchangeDiffDetailListAsync(ByVal strDealerCode As String)
            ' Convenience overload that supplies a Nothing userState.
            Me.AccountIntegrationExchangeDiffDetailListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountIntegrationExchangeDiffDetailListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the exchange difference callback once and reuses it for every later async
            ' call.
            If (Me.AccountIntegrationExchangeDiffDetailListOperationCompleted Is Nothing) Then
                Me.AccountIntegrationExchangeDiffDetailListOperationCompleted = AddressOf Me.OnAccountIntegrationExchangeDiffDetailListOperationCompleted
            End If
            ' Starts the request and returns immediately. The DataSet arrives only through the
            ' Completed event.
            Me.InvokeAsync("AccountIntegrationExchangeDiffDetailList", New Object() {strDealerCode}, Me.AccountIntegrationExchangeDiffDetailListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Final completion handler, following the same check, cast and raise pattern as every
        ''' handler above.
        ''' </summary>
        Private Sub OnAccountIntegrationExchangeDiffDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationExchangeDiffDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the exchange difference event with results, error, cancellation flag and
                ' caller state passed through as received.
                RaiseEvent AccountIntegrationExchangeDiffDetailListCompleted(Me, New AccountIntegrationExchangeDiffDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
