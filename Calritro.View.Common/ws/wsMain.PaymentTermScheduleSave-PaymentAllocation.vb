' Wraps a set of payment-related operations of a remote SOAP web service so callers can invoke
' them like local methods: payment term schedules, term types, payment lists, payment methods,
' payment updates, batch payment validation and payment allocation. Each synchronous function
' packs its arguments into an Object array in parameter order, calls the base class's blocking
' Invoke, and casts the first result back to a DataSet. Each asynchronous operation has a short
' overload that forwards Nothing as the user state, and a long overload that lazily stores a
' completion delegate in an instance field before calling InvokeAsync. The private completion
' handler turns the callback argument into a typed event only when a handler is attached. Every
' call in this class passes strDealerCode as its last argument.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub PaymentTermScheduleListAsync(ByVal PaymentTermID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion callback is created on the first asynchronous call and cached in this
            ' instance field, so later calls reuse the same delegate. It has to be set before
            ' InvokeAsync runs, because it is the callback handed over; left as Nothing, the
            ' finished request would report nothing back to this class.
            If (Me.PaymentTermScheduleListOperationCompleted Is Nothing) Then
                Me.PaymentTermScheduleListOperationCompleted = AddressOf Me.OnPaymentTermScheduleListOperationCompleted
            End If
            ' InvokeAsync returns at once without waiting for the server. The array must follow
            ' the operation's parameter order, here PaymentTermID then strDealerCode. userState is
            ' carried unchanged into the completion arguments, so a caller can tell overlapping
            ' requests apart.
            Me.InvokeAsync("PaymentTermScheduleList", New Object() {PaymentTermID, strDealerCode}, Me.PaymentTermScheduleListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once the request has finished, whether it succeeded, failed or was cancelled. The
        ''' base class posts it through the synchronization context captured when InvokeAsync was
        ''' called, so a handler in a Windows Forms form runs on the thread that started the
        ''' request.
        ''' </summary>
        Private Sub OnPaymentTermScheduleListOperationCompleted(ByVal arg As Object)
            ' In Visual Basic, an event named X has a hidden delegate field named XEvent. Testing
            ' that field for Nothing skips building event arguments when nobody has subscribed,
            ' and the completed result is then dropped.
            If (Not (Me.PaymentTermScheduleListCompletedEvent) Is Nothing) Then
                ' The base class hands its InvokeCompletedEventArgs to this callback typed as
                ' Object, so the cast recovers the results array, the error and the cancellation
                ' flag.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed request reaches subscribers through the Error property of these
                ' arguments rather than as an exception thrown here. Handlers should check Error
                ' and Cancelled before they use the result.
                RaiseEvent PaymentTermScheduleListCompleted(Me, New PaymentTermScheduleListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentTermScheduleSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentTermScheduleSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the response arrives. It serializes dsChanges
            ' as XML inside the SOAP body. A server fault surfaces as a SoapException, and a
            ' transport failure as a WebException, instead of as a return value.
            Dim results() As Object = Me.Invoke("PaymentTermScheduleSave", New Object() {dsChanges, strDealerCode})
            ' For an operation with a single return value and no ByRef parameters, the results
            ' array holds one element, so index 0 is the returned DataSet. If the response carries
            ' no DataSet, CType yields Nothing rather than raising an error.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PaymentTermScheduleSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' This overload passes Nothing as the user state, so completion handlers cannot tell
            ' two concurrent calls made through it apart by their state.
            Me.PaymentTermScheduleSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PaymentTermScheduleSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Each operation keeps its own delegate field. That way a finishing save is routed to
            ' the save handler and its event, never to the handler of another operation.
            If (Me.PaymentTermScheduleSaveOperationCompleted Is Nothing) Then
                Me.PaymentTermScheduleSaveOperationCompleted = AddressOf Me.OnPaymentTermScheduleSaveOperationCompleted
            End If
            ' The DataSet is serialized at the moment of the call, so changes the server makes are
            ' not written back into this local object. They are available only in the DataSet
            ' delivered through the completion event.
            Me.InvokeAsync("PaymentTermScheduleSave", New Object() {dsChanges, strDealerCode}, Me.PaymentTermScheduleSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnPaymentTermScheduleSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.PaymentTermScheduleSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler test reads the event field when the request completes, not when it
                ' starts. A handler attached after the request was sent still receives this
                ' result.
                RaiseEvent PaymentTermScheduleSaveCompleted(Me, New PaymentTermScheduleSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentTermTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentTermTypeList(ByVal strDealerCode As String) As System.Data.DataSet
            ' The argument array here has a single element, because the type list is filtered only
            ' by dealer code.
            Dim results() As Object = Me.Invoke("PaymentTermTypeList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PaymentTermTypeListAsync(ByVal strDealerCode As String)
            ' Forwards to the overload that takes a user state, with Nothing as that state.
            Me.PaymentTermTypeListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PaymentTermTypeListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is bound on first use. Calling the asynchronous method repeatedly does
            ' not allocate a new callback each time.
            If (Me.PaymentTermTypeListOperationCompleted Is Nothing) Then
                Me.PaymentTermTypeListOperationCompleted = AddressOf Me.OnPaymentTermTypeListOperationCompleted
            End If
            ' The operation name string must match the server's operation name exactly. The base
            ' class uses it to find the method's SOAP metadata, so a typo fails only at run time.
            Me.InvokeAsync("PaymentTermTypeList", New Object() {strDealerCode}, Me.PaymentTermTypeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises PaymentTermTypeListCompleted only if at least one handler is attached at
        ''' completion time.
        ''' </summary>
        Private Sub OnPaymentTermTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.PaymentTermTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PaymentTermTypeListCompleted(Me, New PaymentTermTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentTermNewList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentTermNewList(ByVal bCreditTerms As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' The compiler cannot check the Object array against the parameter list. The order
            ' {bCreditTerms, strDealerCode} is kept by hand and must agree with the function's
            ' signature.
            Dim results() As Object = Me.Invoke("PaymentTermNewList", New Object() {bCreditTerms, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PaymentTermNewListAsync(ByVal bCreditTerms As Boolean, ByVal strDealerCode As String)
            ' Convenience overload for callers that do not track state per request.
            Me.PaymentTermNewListAsync(bCreditTerms, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PaymentTermNewListAsync(ByVal bCreditTerms As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Same lazy binding as the other operations, with its own field so completions of
            ' new-term list requests stay separate.
            If (Me.PaymentTermNewListOperationCompleted Is Nothing) Then
                Me.PaymentTermNewListOperationCompleted = AddressOf Me.OnPaymentTermNewListOperationCompleted
            End If
            Me.InvokeAsync("PaymentTermNewList", New Object() {bCreditTerms, strDealerCode}, Me.PaymentTermNewListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion results of this call are delivered through
        ''' PaymentTermNewListCompletedEventArgs, built from the same four values the base class
        ''' reports.
        ''' </summary>
        Private Sub OnPaymentTermNewListOperationCompleted(ByVal arg As Object)
            If (Not (Me.PaymentTermNewListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PaymentTermNewListCompleted(Me, New PaymentTermNewListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentList(ByVal PaymentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' PaymentID travels as an integer element of the SOAP body, followed by the dealer
            ' code.
            Dim results() As Object = Me.Invoke("PaymentList", New Object() {PaymentID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PaymentListAsync(ByVal PaymentID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as the user state to the full overload.
            Me.PaymentListAsync(PaymentID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PaymentListAsync(ByVal PaymentID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PaymentListOperationCompleted Is Nothing) Then
                Me.PaymentListOperationCompleted = AddressOf Me.OnPaymentListOperationCompleted
            End If
            ' The request runs in the background. Results arrive only through the
            ' PaymentListCompleted event, so a caller must subscribe before the server can answer.
            Me.InvokeAsync("PaymentList", New Object() {PaymentID, strDealerCode}, Me.PaymentListOperationCompleted, userState)
        End Sub
        
        Private Sub OnPaymentListOperationCompleted(ByVal arg As Object)
            If (Not (Me.PaymentListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, error, cancellation flag and user state are passed through unchanged
                ' into the typed arguments.
                RaiseEvent PaymentListCompleted(Me, New PaymentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentListForSaleFulfilment", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentListForSaleFulfilment(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Takes a sale order identifier instead of a payment identifier. The server receives
            ' it in first position, ahead of the dealer code.
            Dim results() As Object = Me.Invoke("PaymentListForSaleFulfilment", New Object() {SaleOrderID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PaymentListForSaleFulfilmentAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
            ' Delegates to the full overload with no user state.
            Me.PaymentListForSaleFulfilmentAsync(SaleOrderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PaymentListForSaleFulfilmentAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PaymentListForSaleFulfilmentOperationCompleted Is Nothing) Then
                Me.PaymentListForSaleFulfilmentOperationCompleted = AddressOf Me.OnPaymentListForSaleFulfilmentOperationCompleted
            End If
            ' The callback stored in the field just above is what lets
            ' OnPaymentListForSaleFulfilmentOperationCompleted run when the response returns.
            Me.InvokeAsync("PaymentListForSaleFulfilment", New Object() {SaleOrderID, strDealerCode}, Me.PaymentListForSaleFulfilmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnPaymentListForSaleFulfilmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.PaymentListForSaleFulfilmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only subscribers attached at completion time see this result; with none
                ' attached, the response is discarded.
                RaiseEvent PaymentListForSaleFulfilmentCompleted(Me, New PaymentListForSaleFulfilmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentMethodList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentMethodList(ByVal PaymentMethodID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' PaymentMethodID is sent as given. Whatever filtering the server applies to it is
            ' decided remotely.
            Dim results() As Object = Me.Invoke("PaymentMethodList", New Object() {PaymentMethodID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PaymentMethodListAsync(ByVal PaymentMethodID As Integer, ByVal strDealerCode As String)
            ' Calls the full overload with Nothing as the user state.
            Me.PaymentMethodListAsync(PaymentMethodID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PaymentMethodListAsync(ByVal PaymentMethodID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PaymentMethodListOperationCompleted Is Nothing) Then
                Me.PaymentMethodListOperationCompleted = AddressOf Me.OnPaymentMethodListOperationCompleted
            End If
            ' Same pattern as the other list calls: delegate bound once, then a non-blocking
            ' request tagged with userState.
            Me.InvokeAsync("PaymentMethodList", New Object() {PaymentMethodID, strDealerCode}, Me.PaymentMethodListOperationCompleted, userState)
        End Sub
        
        Private Sub OnPaymentMethodListOperationCompleted(ByVal arg As Object)
            If (Not (Me.PaymentMethodListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments wrap the base-class results, so a failed lookup shows up in
                ' their Error property.
                RaiseEvent PaymentMethodListCompleted(Me, New PaymentMethodListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentUpdate(ByVal dsChanges As System.Data.DataSet, ByVal InvoiceID As Integer, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal InvoiceType As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The four Integer arguments are positional and share one type, so swapping two of
            ' them still compiles but sends wrong values. For example, {dsChanges, 10, 3, ...}
            ' sends 10 as InvoiceID and 3 as SiteID; writing {dsChanges, 3, 10, ...} would
            ' silently exchange them on the server.
            Dim results() As Object = Me.Invoke("PaymentUpdate", New Object() {dsChanges, InvoiceID, SiteID, EmployeeID, InvoiceType, strDealerCode})
            ' The DataSet returned in results(0) is separate from dsChanges; the DataSet passed in
            ' is not updated.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PaymentUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal InvoiceID As Integer, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal InvoiceType As Integer, ByVal strDealerCode As String)
            ' Forwards all six arguments in the same order, adding Nothing as the user state.
            Me.PaymentUpdateAsync(dsChanges, InvoiceID, SiteID, EmployeeID, InvoiceType, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PaymentUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal InvoiceID As Integer, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal InvoiceType As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PaymentUpdateOperationCompleted Is Nothing) Then
                Me.PaymentUpdateOperationCompleted = AddressOf Me.OnPaymentUpdateOperationCompleted
            End If
            ' The argument array here must stay identical in order to the one used by the
            ' synchronous PaymentUpdate, because both target the same server operation.
            Me.InvokeAsync("PaymentUpdate", New Object() {dsChanges, InvoiceID, SiteID, EmployeeID, InvoiceType, strDealerCode}, Me.PaymentUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnPaymentUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.PaymentUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured by InvokeAsync, with the server's DataSet inside
                ' the event arguments when the call succeeded.
                RaiseEvent PaymentUpdateCompleted(Me, New PaymentUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentUpdateForDealerPayments", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentUpdateForDealerPayments(ByVal dsChanges As System.Data.DataSet, ByVal InvoiceID As Integer, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal InvoiceType As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Has exactly the same signature as PaymentUpdate. The only difference on the wire is
            ' the operation name, so choosing between the two decides which server operation runs.
            Dim results() As Object = Me.Invoke("PaymentUpdateForDealerPayments", New Object() {dsChanges, InvoiceID, SiteID, EmployeeID, InvoiceType, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PaymentUpdateForDealerPaymentsAsync(ByVal dsChanges As System.Data.DataSet, ByVal InvoiceID As Integer, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal InvoiceType As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as the user state, like the other short overloads.
            Me.PaymentUpdateForDealerPaymentsAsync(dsChanges, InvoiceID, SiteID, EmployeeID, InvoiceType, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PaymentUpdateForDealerPaymentsAsync(ByVal dsChanges As System.Data.DataSet, ByVal InvoiceID As Integer, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal InvoiceType As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PaymentUpdateForDealerPaymentsOperationCompleted Is Nothing) Then
                Me.PaymentUpdateForDealerPaymentsOperationCompleted = AddressOf Me.OnPaymentUpdateForDealerPaymentsOperationCompleted
            End If
            ' Shares the six-argument order of PaymentUpdate, so a change in that order must be
            ' applied to the synchronous and asynchronous paths alike.
            Me.InvokeAsync("PaymentUpdateForDealerPayments", New Object() {dsChanges, InvoiceID, SiteID, EmployeeID, InvoiceType, strDealerCode}, Me.PaymentUpdateForDealerPaymentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnPaymentUpdateForDealerPaymentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.PaymentUpdateForDealerPaymentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion for dealer payments is reported through its own event, separate from
                ' PaymentUpdateCompleted.
                RaiseEvent PaymentUpdateForDealerPaymentsCompleted(Me, New PaymentUpdateForDealerPaymentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReceiveMakeBatchPaymentsValidate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReceiveMakeBatchPaymentsValidate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the batch in dsChanges with the dealer code. The outcome of validation is
            ' whatever the returned DataSet contains.
            Dim results() As Object = Me.Invoke("ReceiveMakeBatchPaymentsValidate", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReceiveMakeBatchPaymentsValidateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with no user state.
            Me.ReceiveMakeBatchPaymentsValidateAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReceiveMakeBatchPaymentsValidateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ReceiveMakeBatchPaymentsValidateOperationCompleted Is Nothing) Then
                Me.ReceiveMakeBatchPaymentsValidateOperationCompleted = AddressOf Me.OnReceiveMakeBatchPaymentsValidateOperationCompleted
            End If
            ' The batch DataSet is serialized when this call is made, so later edits to dsChanges
            ' do not affect the pending request.
            Me.InvokeAsync("ReceiveMakeBatchPaymentsValidate", New Object() {dsChanges, strDealerCode}, Me.ReceiveMakeBatchPaymentsValidateOperationCompleted, userState)
        End Sub
        
        Private Sub OnReceiveMakeBatchPaymentsValidateOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReceiveMakeBatchPaymentsValidateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the validation result through the typed arguments, or the error
                ' if the request failed.
                RaiseEvent ReceiveMakeBatchPaymentsValidateCompleted(Me, New ReceiveMakeBatchPaymentsValidateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentUpdateWithOutAllocation", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentUpdateWithOutAllocation(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same argument shape as PaymentTermScheduleSave: a change DataSet followed by the
            ' dealer code.
            Dim results() As Object = Me.Invoke("PaymentUpdateWithOutAllocation", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PaymentUpdateWithOutAllocationAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Calls the full overload with Nothing as the user state.
            Me.PaymentUpdateWithOutAllocationAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PaymentUpdateWithOutAllocationAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PaymentUpdateWithOutAllocationOperationCompleted Is Nothing) Then
                Me.PaymentUpdateWithOutAllocationOperationCompleted = AddressOf Me.OnPaymentUpdateWithOutAllocationOperationCompleted
            End If
            ' Runs in the background; completion is reported through
            ' PaymentUpdateWithOutAllocationCompleted.
            Me.InvokeAsync("PaymentUpdateWithOutAllocation", New Object() {dsChanges, strDealerCode}, Me.PaymentUpdateWithOutAllocationOperationCompleted, userState)
        End Sub
        
        Private Sub OnPaymentUpdateWithOutAllocationOperationCompleted(ByVal arg As Object)
            If (Not (Me.PaymentUpdateWithOutAllocationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event fires only when a subscriber is attached at the time the response
                ' arrives.
                RaiseEvent PaymentUpdateWithOutAllocationCompleted(Me, New PaymentUpdateWithOutAllocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentAllocationForContra", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentAllocationForContra(ByVal dsAllocations As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal bEditPayment As Boolean, ByVal nDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Twelve positional arguments, including three Date and four Boolean values, so
            ' misordering two of the same type, such as bPerchesL and bSalesL or FromDate and
            ' ToDate, compiles without complaint. The server then reads them in the wrong roles.
            ' Date values are serialized as XML dateTime values.
            Dim results() As Object = Me.Invoke("PaymentAllocationForContra", New Object() {dsAllocations, SiteID, EmployeeID, CustomerID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, bEditPayment, nDate, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PaymentAllocationForContraAsync(ByVal dsAllocations As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal bEditPayment As Boolean, ByVal nDate As Date, ByVal strDealerCode As String)
            ' Forwards all twelve arguments in order, adding Nothing as the user state.
            Me.PaymentAllocationForContraAsync(dsAllocations, SiteID, EmployeeID, CustomerID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, bEditPayment, nDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PaymentAllocationForContraAsync(ByVal dsAllocations As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal bEditPayment As Boolean, ByVal nDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PaymentAllocationForContraOperationCompleted Is Nothing) Then
                Me.PaymentAllocationForContraOperationCompleted = AddressOf Me.OnPaymentAllocationForContraOperationCompleted
            End If
            ' The array order must match the synchronous PaymentAllocationForContra exactly,
            ' because both call the same server operation.
            Me.InvokeAsync("PaymentAllocationForContra", New Object() {dsAllocations, SiteID, EmployeeID, CustomerID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, bEditPayment, nDate, strDealerCode}, Me.PaymentAllocationForContraOperationCompleted, userState)
        End Sub
        
        Private Sub OnPaymentAllocationForContraOperationCompleted(ByVal arg As Object)
            If (Not (Me.PaymentAllocationForContraCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments carry the allocation result DataSet, or the error if the
                ' request failed.
                RaiseEvent PaymentAllocationForContraCompleted(Me, New PaymentAllocationForContraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentAllocation", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentAllocation(ByVal dsAllocations As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal bEditPayment As Boolean, ByVal nDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Takes the same twelve arguments in the same order as PaymentAllocationForContra.
            ' Only the operation name differs, so the server, not this client, decides how the two
            ' allocations behave.
            Dim results() As Object = Me.Invoke("PaymentAllocation", New Object() {dsAllocations, SiteID, EmployeeID, CustomerID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, bEditPayment, nDate, strDealerCode})
            ' As with the other calls, the single return value sits at index 0 of the results
            ' array.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
