' Client-side SOAP calls for commission reconciliation operations: each one sends its arguments to
' the remote service and returns the result either by blocking or through a completion event. Each
' operation follows the same pattern. A blocking function calls Invoke with the operation name and
' an argument array, then casts the first result. A short async overload forwards with a Nothing
' user state, and the full async overload binds a callback field to a private handler on first use
' and calls InvokeAsync. That handler wraps the framework's completion arguments in an
' operation-specific event-args object and raises the matching event. The per-operation callback
' fields and event backing fields are the only instance state these members share, and every call
' passes strDealerCode through as its last argument.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
Partial Public Class wsMain
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Starts the connection-detail request without blocking. The string passed to InvokeAsync must
    ''' match the name of a proxy method carrying the SOAP attribute, because the framework uses
    ''' that method's metadata to build the message.
    ''' </summary>
    Public Overloads Sub ReconciliationConnectionDetailListAsync(ByVal iConnectionID As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
        ' The callback field is created once per proxy instance and then reused, so later calls do
        ' not allocate a new delegate. If it is set to Nothing it is simply recreated on the next
        ' call.
        If (Me.ReconciliationConnectionDetailListOperationCompleted Is Nothing) Then
            Me.ReconciliationConnectionDetailListOperationCompleted = AddressOf Me.OnReconciliationConnectionDetailListOperationCompleted
        End If
        ' The argument array is positional: iConnectionID, iSaleOrderID and strDealerCode must
        ' stay in the order the service method declares them. userState travels untouched to the
        ' completion handler, so a caller can tell overlapping calls apart.
        Me.InvokeAsync("ReconciliationConnectionDetailList", New Object() {iConnectionID, iSaleOrderID, strDealerCode}, Me.ReconciliationConnectionDetailListOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs when the asynchronous call finishes. InvokeAsync posts it through the synchronization
    ''' context captured at call time, so in a UI or page context the event is raised on that
    ''' context rather than on a worker thread.
    ''' </summary>
    Private Sub OnReconciliationConnectionDetailListOperationCompleted(ByVal arg As Object)
        ' The test reads the event's hidden backing field. When no handler is subscribed, the
        ' result, any error and the cancellation flag are dropped without notice.
        If (Not (Me.ReconciliationConnectionDetailListCompletedEvent) Is Nothing) Then
            ' The cast cannot fail here, because InvokeAsync always hands its callback an
            ' InvokeCompletedEventArgs instance.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the typed args as they are.
            ' A server fault arrives in Error rather than as a thrown exception, so subscribers
            ' must check it before reading the result.
            RaiseEvent ReconciliationConnectionDetailListCompleted(Me, New ReconciliationConnectionDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The attribute fixes the SOAP action and namespaces, and declares literal, wrapped document
    ''' style. If any of these change, the server must change with them, or requests will no longer
    ''' match its operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionReconciliationSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function CommissionReconciliationSave(ByVal dsConnectionComponentCommission As System.Data.DataSet, ByVal dsPayment As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
        ' Sends both DataSets to the service as XML, alongside the dealer code. Invoke blocks
        ' until the response arrives and throws a SoapException if the server returns a fault.
        Dim results() As Object = Me.Invoke("CommissionReconciliationSave", New Object() {dsConnectionComponentCommission, dsPayment, strDealerCode})
        ' results(0) holds the operation's return value. Any out values the service returned would
        ' follow it in the array.
        Return CType(results(0), Boolean)
    End Function

    ''' <summary>
    ''' Convenience overload that passes a Nothing user state, for callers that do not need to match
    ''' completions to requests.
    ''' </summary>
    Public Overloads Sub CommissionReconciliationSaveAsync(ByVal dsConnectionComponentCommission As System.Data.DataSet, ByVal dsPayment As System.Data.DataSet, ByVal strDealerCode As String)
        Me.CommissionReconciliationSaveAsync(dsConnectionComponentCommission, dsPayment, strDealerCode, Nothing)
    End Sub

    ''' <summary>
    ''' The two DataSets are serialized when the request is built, so changing them after this call
    ''' returns may or may not affect what is sent.
    ''' </summary>
    Public Overloads Sub CommissionReconciliationSaveAsync(ByVal dsConnectionComponentCommission As System.Data.DataSet, ByVal dsPayment As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
        If (Me.CommissionReconciliationSaveOperationCompleted Is Nothing) Then
            Me.CommissionReconciliationSaveOperationCompleted = AddressOf Me.OnCommissionReconciliationSaveOperationCompleted
        End If
        ' The argument order must match the three parameters of the blocking
        ' CommissionReconciliationSave function above.
        Me.InvokeAsync("CommissionReconciliationSave", New Object() {dsConnectionComponentCommission, dsPayment, strDealerCode}, Me.CommissionReconciliationSaveOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises CommissionReconciliationSaveCompleted only when at least one subscriber is attached.
    ''' </summary>
    Private Sub OnCommissionReconciliationSaveOperationCompleted(ByVal arg As Object)
        If (Not (Me.CommissionReconciliationSaveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CommissionReconciliationSaveCompleted(Me, New CommissionReconciliationSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Unlike the save call above, this operation returns an untyped Object, which the proxy hands
    ''' back without any cast.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationPaymentAmtAdjusted", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ReconciliationPaymentAmtAdjusted(ByVal iConnectionIDs() As Integer, ByVal iCommissionStatementID As Integer, ByVal sPaymentRef As String, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal dPaidAmt As Decimal, ByVal bIsResolved As Integer, ByVal strDealerCode As String) As Object
        ' iConnectionIDs is sent as an integer array, so several connections are adjusted in one
        ' request. bIsResolved is an Integer, not a Boolean, and is passed exactly as given.
        Dim results() As Object = Me.Invoke("ReconciliationPaymentAmtAdjusted", New Object() {iConnectionIDs, iCommissionStatementID, sPaymentRef, iCurrentEmployeeID, iServiceProviderID, dPaidAmt, bIsResolved, strDealerCode})
        ' No conversion is applied to the result, so callers must cast it themselves. A Nothing
        ' result comes back as Nothing.
        Return results(0)
    End Function

    ''' <summary>
    ''' Forwards all eight values with a Nothing user state to the full overload below.
    ''' </summary>
    Public Overloads Sub ReconciliationPaymentAmtAdjustedAsync(ByVal iConnectionIDs() As Integer, ByVal iCommissionStatementID As Integer, ByVal sPaymentRef As String, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal dPaidAmt As Decimal, ByVal bIsResolved As Integer, ByVal strDealerCode As String)
        Me.ReconciliationPaymentAmtAdjustedAsync(iConnectionIDs, iCommissionStatementID, sPaymentRef, iCurrentEmployeeID, iServiceProviderID, dPaidAmt, bIsResolved, strDealerCode, Nothing)
    End Sub

    ''' <summary>
    ''' Argument order here must match the blocking function exactly: connection IDs, statement ID,
    ''' payment reference, employee, service provider, amount, resolved flag and dealer code.
    ''' </summary>
    Public Overloads Sub ReconciliationPaymentAmtAdjustedAsync(ByVal iConnectionIDs() As Integer, ByVal iCommissionStatementID As Integer, ByVal sPaymentRef As String, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal dPaidAmt As Decimal, ByVal bIsResolved As Integer, ByVal strDealerCode As String, ByVal userState As Object)
        ' The callback is bound on the first asynchronous adjustment call and then shared by every
        ' later one on this instance.
        If (Me.ReconciliationPaymentAmtAdjustedOperationCompleted Is Nothing) Then
            Me.ReconciliationPaymentAmtAdjustedOperationCompleted = AddressOf Me.OnReconciliationPaymentAmtAdjustedOperationCompleted
        End If
        Me.InvokeAsync("ReconciliationPaymentAmtAdjusted", New Object() {iConnectionIDs, iCommissionStatementID, sPaymentRef, iCurrentEmployeeID, iServiceProviderID, dPaidAmt, bIsResolved, strDealerCode}, Me.ReconciliationPaymentAmtAdjustedOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Reports the outcome of an amount adjustment through
    ''' ReconciliationPaymentAmtAdjustedCompleted, if a subscriber is attached.
    ''' </summary>
    Private Sub OnReconciliationPaymentAmtAdjustedOperationCompleted(ByVal arg As Object)
        If (Not (Me.ReconciliationPaymentAmtAdjustedCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ReconciliationPaymentAmtAdjustedCompleted(Me, New ReconciliationPaymentAmtAdjustedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Resolves disputes for a batch of connections in a single request, scoped by service
    ''' provider, employee and dealer code.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationResolveDisputes", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ReconciliationResolveDisputes(ByVal iConnectionIDs() As Integer, ByVal iServiceProvider As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String) As Object
        ' An empty iConnectionIDs array is still sent. What the server does with it depends on the
        ' service.
        Dim results() As Object = Me.Invoke("ReconciliationResolveDisputes", New Object() {iConnectionIDs, iServiceProvider, iCurrentEmployeeID, strDealerCode})
        ' Returned as an untyped Object, the same as the other resolve and mark operations in this
        ' class.
        Return results(0)
    End Function

    Public Overloads Sub ReconciliationResolveDisputesAsync(ByVal iConnectionIDs() As Integer, ByVal iServiceProvider As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String)
        ' Supplies Nothing as the user state.
        Me.ReconciliationResolveDisputesAsync(iConnectionIDs, iServiceProvider, iCurrentEmployeeID, strDealerCode, Nothing)
    End Sub

    ''' <summary>
    ''' Non-blocking form of ReconciliationResolveDisputes. The completion is delivered through
    ''' ReconciliationResolveDisputesCompleted.
    ''' </summary>
    Public Overloads Sub ReconciliationResolveDisputesAsync(ByVal iConnectionIDs() As Integer, ByVal iServiceProvider As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
        If (Me.ReconciliationResolveDisputesOperationCompleted Is Nothing) Then
            Me.ReconciliationResolveDisputesOperationCompleted = AddressOf Me.OnReconciliationResolveDisputesOperationCompleted
        End If
        Me.InvokeAsync("ReconciliationResolveDisputes", New Object() {iConnectionIDs, iServiceProvider, iCurrentEmployeeID, strDealerCode}, Me.ReconciliationResolveDisputesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Wraps the completion in ReconciliationResolveDisputesCompletedEventArgs before raising the
    ''' event.
    ''' </summary>
    Private Sub OnReconciliationResolveDisputesOperationCompleted(ByVal arg As Object)
        If (Not (Me.ReconciliationResolveDisputesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ReconciliationResolveDisputesCompleted(Me, New ReconciliationResolveDisputesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Batch variant that takes commission payment IDs rather than connection IDs. The single-ID
    ''' variant follows it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationResolveUnrecognisedPayments", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ReconciliationResolveUnrecognisedPayments(ByVal iCommissionPaymentIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String) As Object
        ' The array is serialized as one SOAP parameter, so every ID goes to the server in one
        ' round trip.
        Dim results() As Object = Me.Invoke("ReconciliationResolveUnrecognisedPayments", New Object() {iCommissionPaymentIDs, iCurrentEmployeeID, strDealerCode})
        Return results(0)
    End Function

    ''' <summary>
    ''' Passes a Nothing user state through to the full asynchronous overload.
    ''' </summary>
    Public Overloads Sub ReconciliationResolveUnrecognisedPaymentsAsync(ByVal iCommissionPaymentIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String)
        Me.ReconciliationResolveUnrecognisedPaymentsAsync(iCommissionPaymentIDs, iCurrentEmployeeID, strDealerCode, Nothing)
    End Sub

    ''' <summary>
    ''' Uses its own callback field, separate from the single-payment variant, so the two completion
    ''' events never cross.
    ''' </summary>
    Public Overloads Sub ReconciliationResolveUnrecognisedPaymentsAsync(ByVal iCommissionPaymentIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
        If (Me.ReconciliationResolveUnrecognisedPaymentsOperationCompleted Is Nothing) Then
            Me.ReconciliationResolveUnrecognisedPaymentsOperationCompleted = AddressOf Me.OnReconciliationResolveUnrecognisedPaymentsOperationCompleted
        End If
        Me.InvokeAsync("ReconciliationResolveUnrecognisedPayments", New Object() {iCommissionPaymentIDs, iCurrentEmployeeID, strDealerCode}, Me.ReconciliationResolveUnrecognisedPaymentsOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises ReconciliationResolveUnrecognisedPaymentsCompleted, the plural event, for the batch
    ''' call only.
    ''' </summary>
    Private Sub OnReconciliationResolveUnrecognisedPaymentsOperationCompleted(ByVal arg As Object)
        If (Not (Me.ReconciliationResolveUnrecognisedPaymentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ReconciliationResolveUnrecognisedPaymentsCompleted(Me, New ReconciliationResolveUnrecognisedPaymentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Single-payment counterpart of the batch call above. It takes one iCommissionPaymentID
    ''' instead of an array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationResolveUnrecognisedPayment", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ReconciliationResolveUnrecognisedPayment(ByVal iCommissionPaymentID As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String) As Object
        ' The operation name string differs from the batch one only in its final letter. Both the
        ' attribute and this string must stay in step with the function name.
        Dim results() As Object = Me.Invoke("ReconciliationResolveUnrecognisedPayment", New Object() {iCommissionPaymentID, iCurrentEmployeeID, strDealerCode})
        Return results(0)
    End Function

    ''' <summary>
    ''' Forwards with a Nothing user state.
    ''' </summary>
    Public Overloads Sub ReconciliationResolveUnrecognisedPaymentAsync(ByVal iCommissionPaymentID As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String)
        Me.ReconciliationResolveUnrecognisedPaymentAsync(iCommissionPaymentID, iCurrentEmployeeID, strDealerCode, Nothing)
    End Sub

    ''' <summary>
    ''' Non-blocking single-payment resolve. It shares no callback or event with the batch form.
    ''' </summary>
    Public Overloads Sub ReconciliationResolveUnrecognisedPaymentAsync(ByVal iCommissionPaymentID As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
        If (Me.ReconciliationResolveUnrecognisedPaymentOperationCompleted Is Nothing) Then
            Me.ReconciliationResolveUnrecognisedPaymentOperationCompleted = AddressOf Me.OnReconciliationResolveUnrecognisedPaymentOperationCompleted
        End If
        Me.InvokeAsync("ReconciliationResolveUnrecognisedPayment", New Object() {iCommissionPaymentID, iCurrentEmployeeID, strDealerCode}, Me.ReconciliationResolveUnrecognisedPaymentOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises the singular ReconciliationResolveUnrecognisedPaymentCompleted event.
    ''' </summary>
    Private Sub OnReconciliationResolveUnrecognisedPaymentOperationCompleted(ByVal arg As Object)
        If (Not (Me.ReconciliationResolveUnrecognisedPaymentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ReconciliationResolveUnrecognisedPaymentCompleted(Me, New ReconciliationResolveUnrecognisedPaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Marks a batch of connections on the service side. It takes the same three arguments as
    ''' ReconciliationAwaitingPayment, below.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationMarkEnqWithNetwork", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ReconciliationMarkEnqWithNetwork(ByVal iConnectionIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String) As Object
        ' Sends the connection IDs, the current employee and the dealer code in that order.
        Dim results() As Object = Me.Invoke("ReconciliationMarkEnqWithNetwork", New Object() {iConnectionIDs, iCurrentEmployeeID, strDealerCode})
        Return results(0)
    End Function

    ''' <summary>
    ''' Passes a Nothing user state.
    ''' </summary>
    Public Overloads Sub ReconciliationMarkEnqWithNetworkAsync(ByVal iConnectionIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String)
        Me.ReconciliationMarkEnqWithNetworkAsync(iConnectionIDs, iCurrentEmployeeID, strDealerCode, Nothing)
    End Sub

    ''' <summary>
    ''' The callback field is checked and assigned without a lock. Concurrent first calls from
    ''' different threads can each create a delegate, and both delegates point to the same handler.
    ''' </summary>
    Public Overloads Sub ReconciliationMarkEnqWithNetworkAsync(ByVal iConnectionIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
        If (Me.ReconciliationMarkEnqWithNetworkOperationCompleted Is Nothing) Then
            Me.ReconciliationMarkEnqWithNetworkOperationCompleted = AddressOf Me.OnReconciliationMarkEnqWithNetworkOperationCompleted
        End If
        Me.InvokeAsync("ReconciliationMarkEnqWithNetwork", New Object() {iConnectionIDs, iCurrentEmployeeID, strDealerCode}, Me.ReconciliationMarkEnqWithNetworkOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises ReconciliationMarkEnqWithNetworkCompleted with the wrapped completion data.
    ''' </summary>
    Private Sub OnReconciliationMarkEnqWithNetworkOperationCompleted(ByVal arg As Object)
        If (Not (Me.ReconciliationMarkEnqWithNetworkCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ReconciliationMarkEnqWithNetworkCompleted(Me, New ReconciliationMarkEnqWithNetworkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same parameter shape as ReconciliationMarkEnqWithNetwork, but it targets a different server
    ''' operation through its own SOAP action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationAwaitingPayment", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ReconciliationAwaitingPayment(ByVal iConnectionIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String) As Object
        ' The operation name is the only thing telling this request apart from the mark call.
        ' Swapping the two strings would run the other server operation with the same data.
        Dim results() As Object = Me.Invoke("ReconciliationAwaitingPayment", New Object() {iConnectionIDs, iCurrentEmployeeID, strDealerCode})
        Return results(0)
    End Function

    ''' <summary>
    ''' Passes a Nothing user state.
    ''' </summary>
    Public Overloads Sub ReconciliationAwaitingPaymentAsync(ByVal iConnectionIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String)
        Me.ReconciliationAwaitingPaymentAsync(iConnectionIDs, iCurrentEmployeeID, strDealerCode, Nothing)
    End Sub

    ''' <summary>
    ''' Non-blocking form. Its completion arrives through ReconciliationAwaitingPaymentCompleted.
    ''' </summary>
    Public Overloads Sub ReconciliationAwaitingPaymentAsync(ByVal iConnectionIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
        If (Me.ReconciliationAwaitingPaymentOperationCompleted Is Nothing) Then
            Me.ReconciliationAwaitingPaymentOperationCompleted = AddressOf Me.OnReconciliationAwaitingPaymentOperationCompleted
        End If
        Me.InvokeAsync("ReconciliationAwaitingPayment", New Object() {iConnectionIDs, iCurrentEmployeeID, strDealerCode}, Me.ReconciliationAwaitingPaymentOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Forwards the completion only when a subscriber exists.
    ''' </summary>
    Private Sub OnReconciliationAwaitingPaymentOperationCompleted(ByVal arg As Object)
        If (Not (Me.ReconciliationAwaitingPaymentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ReconciliationAwaitingPaymentCompleted(Me, New ReconciliationAwaitingPaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Unlike the batch operations, the selected connections are passed here as a single string,
    ''' sSelectedConnectionIDs, rather than an integer array. bWithBreakDown is a true Boolean.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationEnquiryWithNetwork", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ReconciliationEnquiryWithNetwork(ByVal iServiceProviderID As Integer, ByVal sSelectedConnectionIDs As String, ByVal bWithBreakDown As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
        ' The server's reply is deserialized into a DataSet before it is returned.
        Dim results() As Object = Me.Invoke("ReconciliationEnquiryWithNetwork", New Object() {iServiceProviderID, sSelectedConnectionIDs, bWithBreakDown, strDealerCode})
        ' If the service returns nothing, the cast yields Nothing. Any other type in results(0)
        ' would throw InvalidCastException.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes a Nothing user state.
    ''' </summary>
    Public Overloads Sub ReconciliationEnquiryWithNetworkAsync(ByVal iServiceProviderID As Integer, ByVal sSelectedConnectionIDs As String, ByVal bWithBreakDown As Boolean, ByVal strDealerCode As String)
        Me.ReconciliationEnquiryWithNetworkAsync(iServiceProviderID, sSelectedConnectionIDs, bWithBreakDown, strDealerCode, Nothing)
    End Sub

    ''' <summary>
    ''' The four arguments must keep the same order as in the blocking function, so the string and
    ''' the Boolean do not swap places in the message.
    ''' </summary>
    Public Overloads Sub ReconciliationEnquiryWithNetworkAsync(ByVal iServiceProviderID As Integer, ByVal sSelectedConnectionIDs As String, ByVal bWithBreakDown As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
        If (Me.ReconciliationEnquiryWithNetworkOperationCompleted Is Nothing) Then
            Me.ReconciliationEnquiryWithNetworkOperationCompleted = AddressOf Me.OnReconciliationEnquiryWithNetworkOperationCompleted
        End If
        Me.InvokeAsync("ReconciliationEnquiryWithNetwork", New Object() {iServiceProviderID, sSelectedConnectionIDs, bWithBreakDown, strDealerCode}, Me.ReconciliationEnquiryWithNetworkOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Typed event args for this call carry the raw results array. The DataSet is inside it, in the
    ''' first position.
    ''' </summary>
    Private Sub OnReconciliationEnquiryWithNetworkOperationCompleted(ByVal arg As Object)
        If (Not (Me.ReconciliationEnquiryWithNetworkCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ReconciliationEnquiryWithNetworkCompleted(Me, New ReconciliationEnquiryWithNetworkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Fetches payment data for one commission payment as a DataSet, keyed by iCommissionPaymentID
    ''' and the dealer code.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationCommissionPaymentList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ReconciliationCommissionPaymentList(ByVal iCommissionPaymentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        ' Only two arguments are sent. The array length must match the server method's parameter
        ' count.
        Dim results() As Object = Me.Invoke("ReconciliationCommissionPaymentList", New Object() {iCommissionPaymentID, strDealerCode})
        ' A Nothing reply becomes Nothing. Callers should check for it before touching Tables.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes a Nothing user state.
    ''' </summary>
    Public Overloads Sub ReconciliationCommissionPaymentListAsync(ByVal iCommissionPaymentID As Integer, ByVal strDealerCode As String)
        Me.ReconciliationCommissionPaymentListAsync(iCommissionPaymentID, strDealerCode, Nothing)
    End Sub

    ''' <summary>
    ''' Non-blocking list fetch. The list and component-list operations use separate callback fields
    ''' and separate events.
    ''' </summary>
    Public Overloads Sub ReconciliationCommissionPaymentListAsync(ByVal iCommissionPaymentID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
        If (Me.ReconciliationCommissionPaymentListOperationCompleted Is Nothing) Then
            Me.ReconciliationCommissionPaymentListOperationCompleted = AddressOf Me.OnReconciliationCommissionPaymentListOperationCompleted
        End If
        Me.InvokeAsync("ReconciliationCommissionPaymentList", New Object() {iCommissionPaymentID, strDealerCode}, Me.ReconciliationCommissionPaymentListOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises ReconciliationCommissionPaymentListCompleted for the list fetch.
    ''' </summary>
    Private Sub OnReconciliationCommissionPaymentListOperationCompleted(ByVal arg As Object)
        If (Not (Me.ReconciliationCommissionPaymentListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ReconciliationCommissionPaymentListCompleted(Me, New ReconciliationCommissionPaymentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Companion to the list call. It takes the same two arguments but targets a different server
    ''' operation, which also returns a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationCommissionPaymentComponentList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ReconciliationCommissionPaymentComponentList(ByVal iCommissionPaymentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        ' As with the other calls, the operation name string selects both the SOAP metadata and
        ' the server method.
        Dim results() As Object = Me.Invoke("ReconciliationCommissionPaymentComponentList", New Object() {iCommissionPaymentID, strDealerCode})
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Passes a Nothing user state.
    ''' </summary>
    Public Overloads Sub ReconciliationCommissionPaymentComponentListAsync(ByVal iCommissionPaymentID As Integer, ByVal strDealerCode As String)
        Me.ReconciliationCommissionPaymentComponentListAsync(iCommissionPaymentID, strDealerCode, Nothing)
    End Sub

    ''' <summary>
    ''' Non-blocking component-list fetch, delivered through its own completion event.
    ''' </summary>
    Public Overloads Sub ReconciliationCommissionPaymentComponentListAsync(ByVal iCommissionPaymentID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
        If (Me.ReconciliationCommissionPaymentComponentListOperationCompleted Is Nothing) Then
            Me.ReconciliationCommissionPaymentComponentListOperationCompleted = AddressOf Me.OnReconciliationCommissionPaymentComponentListOperationCompleted
        End If
        Me.InvokeAsync("ReconciliationCommissionPaymentComponentList", New Object() {iCommissionPaymentID, strDealerCode}, Me.ReconciliationCommissionPaymentComponentListOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises ReconciliationCommissionPaymentComponentListCompleted when subscribed.
    ''' </summary>
    Private Sub OnReconciliationCommissionPaymentComponentListOperationCompleted(ByVal arg As Object)
        If (Not (Me.ReconciliationCommissionPaymentComponentListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ReconciliationCommissionPaymentComponentListCompleted(Me, New ReconciliationCommissionPaymentComponentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends a DataSet of changes and gets a DataSet back, so the caller receives whatever the
    ''' service returns after applying the save.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationPaymentSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ReconciliationPaymentSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
        ' dsChanges is serialized as XML together with its row states, so the rows' change flags
        ' decide what the request carries.
        Dim results() As Object = Me.Invoke("ReconciliationPaymentSave", New Object() {dsChanges, strDealerCode})
        ' Returns the server's DataSet as a new instance. It does not merge into dsChanges, so the
        ' caller must merge or rebind the result.
        Return CType(results(0), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Convenience overload that forwards to the three-argument asynchronous form with a Nothing
    ''' user state.
    ''' </summary>
    Public Overloads Sub ReconciliationPaymentSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
        Me.ReconciliationPaymentSaveAsync(dsChanges, strDealerCode, Nothing)
    End Sub

End Class
End Namespace
