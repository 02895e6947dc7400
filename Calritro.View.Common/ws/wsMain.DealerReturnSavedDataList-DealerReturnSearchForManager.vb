' Client-side SOAP proxy members of the wsMain partial class, which send dealer, return, courier,
' billing, payment and report requests to a remote web service and return a DataSet or a Boolean.
' Every operation here uses the same pattern. A blocking function passes its arguments, in
' signature order, to the inherited Invoke and casts the first result. An Async overload without
' user state forwards Nothing to the full overload, which binds a completion callback on first use
' and calls InvokeAsync. That callback wraps the finished call's outcome in typed event arguments
' and raises the matching Completed event, so the delegate fields and event backing fields are
' per-instance state reused across calls.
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
        ''' Runs when an asynchronous ListDealerReturnDetailStatus call finishes. The base class
        ''' posts it through the synchronization context captured when the call started, and arg is
        ''' the InvokeCompletedEventArgs it supplies, typed only as Object.
        ''' </summary>
        Private Sub OnListDealerReturnDetailStatusOperationCompleted(ByVal arg As Object)
            ' ListDealerReturnDetailStatusCompletedEvent is the hidden backing field VB generates
            ' for the ListDealerReturnDetailStatusCompleted event. It is Nothing while no handler
            ' is attached, and then the result and any error of the finished call are dropped
            ' without building an event-args object.
            If (Not (Me.ListDealerReturnDetailStatusCompletedEvent) Is Nothing) Then
                ' The cast is needed because the callback signature only offers Object. Any other
                ' argument type would throw InvalidCastException here, on the thread the callback
                ' was posted to.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are carried over unchanged. A handler
                ' should check Error and Cancelled before using the result, because a failed or
                ' cancelled call carries no usable return value.
                RaiseEvent ListDealerReturnDetailStatusCompleted(Me, New ListDealerReturnDetailStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnSavedDataList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerReturnSavedDataList(ByVal Reference As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke looks up this function by the name string to get its SOAP metadata, then
            ' serializes the array by position, blocks until the response arrives, and returns the
            ' return value followed by any out values. Renaming the function without the string
            ' breaks the call at run time. A server fault is thrown here as a SoapException.
            Dim results() As Object = Me.Invoke("DealerReturnSavedDataList", New Object() {Reference, strDealerCode})
            ' results(0) is the deserialized return value. CType leaves Nothing as Nothing, so a
            ' response without a DataSet reaches the caller as Nothing rather than as an empty
            ' DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerReturnSavedDataListAsync(ByVal Reference As String, ByVal strDealerCode As String)
            ' Forwarding Nothing as the user state means handlers see UserState as Nothing, and
            ' this call cannot be singled out by a user state for cancellation.
            Me.DealerReturnSavedDataListAsync(Reference, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerReturnSavedDataListAsync(ByVal Reference As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created only on the first asynchronous call on this
            ' instance and then kept in a field, so later calls reuse one callback instead of
            ' allocating a new one each time.
            If (Me.DealerReturnSavedDataListOperationCompleted Is Nothing) Then
                ' AddressOf binds the private handler below, which is what turns the
                ' transport-level completion into the public DealerReturnSavedDataListCompleted
                ' event.
                Me.DealerReturnSavedDataListOperationCompleted = AddressOf Me.OnDealerReturnSavedDataListOperationCompleted
            End If
            ' InvokeAsync returns at once while the request runs in the background. The argument
            ' array follows the same positional rule as the blocking call: Reference first, then
            ' strDealerCode.
            Me.InvokeAsync("DealerReturnSavedDataList", New Object() {Reference, strDealerCode}, Me.DealerReturnSavedDataListOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealerReturnSavedDataListOperationCompleted(ByVal arg As Object)
            ' Building the args is skipped when no handler is attached. A caller that starts
            ' DealerReturnSavedDataListAsync without subscribing therefore never learns of the
            ' result or of a failure.
            If (Not (Me.DealerReturnSavedDataListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args keep the raw Results array and Error together, so a handler
                ' receives a server fault as an exception object instead of having it thrown on
                ' the posting thread.
                RaiseEvent DealerReturnSavedDataListCompleted(Me, New DealerReturnSavedDataListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListCouriers", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListCouriers(ByVal strDealerCode As String) As System.Data.DataSet
            ' The one-element array maps positionally to the single strDealerCode parameter of
            ' ListCouriers.
            Dim results() As Object = Me.Invoke("ListCouriers", New Object() {strDealerCode})
            ' If the server sends no DataSet, the caller gets Nothing and must check for it before
            ' reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListCouriersAsync(ByVal strDealerCode As String)
            ' This is the fire-and-forget form. The outcome arrives only through
            ' ListCouriersCompleted, with UserState set to Nothing.
            Me.ListCouriersAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListCouriersAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' This is the same lazy binding as the other operations. The field stays set for the
            ' life of the proxy, so the check only matters on the first call.
            If (Me.ListCouriersOperationCompleted Is Nothing) Then
                Me.ListCouriersOperationCompleted = AddressOf Me.OnListCouriersOperationCompleted
            End If
            ' userState travels with the request and comes back unchanged in the event args, which
            ' lets one handler tell apart several ListCouriers calls that are in flight at once.
            Me.InvokeAsync("ListCouriers", New Object() {strDealerCode}, Me.ListCouriersOperationCompleted, userState)
        End Sub
        
        Private Sub OnListCouriersOperationCompleted(ByVal arg As Object)
            ' When the check fails, the completion does nothing at all, including for failed
            ' calls.
            If (Not (Me.ListCouriersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised with Me as sender, so a handler shared by several proxy
                ' instances can tell which instance finished.
                RaiseEvent ListCouriersCompleted(Me, New ListCouriersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelectSoldTrackableItem", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SelectSoldTrackableItem(ByVal strTrackableNo As String, ByVal strProductCode As String, ByVal iProductID As Integer, ByVal SaleOrderDetailID As Integer, ByVal IsTrackable As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' The two Integers and the Boolean are boxed into the Object array and sent by
            ' position. Swapping iProductID and SaleOrderDetailID in the array would still compile
            ' but would deliver each value to the other's element, because the element names come
            ' from the function's parameter list, not from the array.
            Dim results() As Object = Me.Invoke("SelectSoldTrackableItem", New Object() {strTrackableNo, strProductCode, iProductID, SaleOrderDetailID, IsTrackable, strDealerCode})
            ' Only the first result slot is read. The Wrapped parameter style puts the single
            ' return value there.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SelectSoldTrackableItemAsync(ByVal strTrackableNo As String, ByVal strProductCode As String, ByVal iProductID As Integer, ByVal SaleOrderDetailID As Integer, ByVal IsTrackable As Boolean, ByVal strDealerCode As String)
            ' All six values are passed through in the same order, plus Nothing for the user
            ' state.
            Me.SelectSoldTrackableItemAsync(strTrackableNo, strProductCode, iProductID, SaleOrderDetailID, IsTrackable, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SelectSoldTrackableItemAsync(ByVal strTrackableNo As String, ByVal strProductCode As String, ByVal iProductID As Integer, ByVal SaleOrderDetailID As Integer, ByVal IsTrackable As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is assigned once per proxy instance and reused on every later
            ' SelectSoldTrackableItemAsync call.
            If (Me.SelectSoldTrackableItemOperationCompleted Is Nothing) Then
                Me.SelectSoldTrackableItemOperationCompleted = AddressOf Me.OnSelectSoldTrackableItemOperationCompleted
            End If
            ' The array must list the six values in the same order as the blocking call's array,
            ' or the asynchronous request would send a different message from the synchronous one.
            Me.InvokeAsync("SelectSoldTrackableItem", New Object() {strTrackableNo, strProductCode, iProductID, SaleOrderDetailID, IsTrackable, strDealerCode}, Me.SelectSoldTrackableItemOperationCompleted, userState)
        End Sub
        
        Private Sub OnSelectSoldTrackableItemOperationCompleted(ByVal arg As Object)
            ' This guard is the only thing that decides whether SelectSoldTrackableItemCompleted
            ' fires, because the completion has no other effect.
            If (Not (Me.SelectSoldTrackableItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled and Error are copied so a handler can tell a cancelled call apart from
                ' a failed or successful one.
                RaiseEvent SelectSoldTrackableItemCompleted(Me, New SelectSoldTrackableItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerDBSchemaUpdateAvailabilityUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerDBSchemaUpdateAvailabilityUpdate(ByVal blDBSchemaUpdateAvailable As Boolean, ByVal strDealerCode As String) As Boolean
            ' The Boolean flag is boxed and sent before the dealer code, matching the parameter
            ' order of this function.
            Dim results() As Object = Me.Invoke("DealerDBSchemaUpdateAvailabilityUpdate", New Object() {blDBSchemaUpdateAvailable, strDealerCode})
            ' A boxed Boolean unboxes directly. CType of Nothing to Boolean yields False, so a
            ' response with no value reads as False rather than throwing.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerDBSchemaUpdateAvailabilityUpdateAsync(ByVal blDBSchemaUpdateAvailable As Boolean, ByVal strDealerCode As String)
            ' UserState is Nothing, so handlers cannot tell apart several of these calls started
            ' through this overload.
            Me.DealerDBSchemaUpdateAvailabilityUpdateAsync(blDBSchemaUpdateAvailable, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerDBSchemaUpdateAvailabilityUpdateAsync(ByVal blDBSchemaUpdateAvailable As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once per instance on first use and kept for later calls.
            If (Me.DealerDBSchemaUpdateAvailabilityUpdateOperationCompleted Is Nothing) Then
                Me.DealerDBSchemaUpdateAvailabilityUpdateOperationCompleted = AddressOf Me.OnDealerDBSchemaUpdateAvailabilityUpdateOperationCompleted
            End If
            ' The callback fires whether the call succeeds, fails or is cancelled. Failures reach
            ' the caller only through the event's Error.
            Me.InvokeAsync("DealerDBSchemaUpdateAvailabilityUpdate", New Object() {blDBSchemaUpdateAvailable, strDealerCode}, Me.DealerDBSchemaUpdateAvailabilityUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealerDBSchemaUpdateAvailabilityUpdateOperationCompleted(ByVal arg As Object)
            ' No handler means no notification, and the Boolean outcome of the update is lost.
            If (Not (Me.DealerDBSchemaUpdateAvailabilityUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result is not unboxed here. Handlers receive the raw Results array inside
                ' the typed args, so any conversion happens when they read it.
                RaiseEvent DealerDBSchemaUpdateAvailabilityUpdateCompleted(Me, New DealerDBSchemaUpdateAvailabilityUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerNetworkList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerNetworkList(ByVal strDealerCode As String, ByVal iDealerID As Integer) As System.Data.DataSet
            ' strDealerCode is sent first and iDealerID second. Both keep their positions in the
            ' asynchronous array too.
            Dim results() As Object = Me.Invoke("DealerNetworkList", New Object() {strDealerCode, iDealerID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerNetworkListAsync(ByVal strDealerCode As String, ByVal iDealerID As Integer)
            ' The Nothing forwarded here is what handlers later see as UserState.
            Me.DealerNetworkListAsync(strDealerCode, iDealerID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerNetworkListAsync(ByVal strDealerCode As String, ByVal iDealerID As Integer, ByVal userState As Object)
            If (Me.DealerNetworkListOperationCompleted Is Nothing) Then
                ' Binding on first call avoids creating the delegate for proxies that never use
                ' this operation asynchronously.
                Me.DealerNetworkListOperationCompleted = AddressOf Me.OnDealerNetworkListOperationCompleted
            End If
            ' The call returns before the response. The DataSet arrives later through
            ' DealerNetworkListCompleted.
            Me.InvokeAsync("DealerNetworkList", New Object() {strDealerCode, iDealerID}, Me.DealerNetworkListOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealerNetworkListOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, completion is a no-op.
            If (Not (Me.DealerNetworkListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealerNetworkListCompleted(Me, New DealerNetworkListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveDealerNetwork", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveDealerNetwork(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' DSChanges is serialized to XML inside the request. The DataSet returned is read from
            ' the response, so the caller sees the server's outcome only through this return
            ' value, not through DSChanges.
            Dim results() As Object = Me.Invoke("SaveDealerNetwork", New Object() {DSChanges, strDealerCode})
            ' A response without a DataSet yields Nothing here, which callers must handle
            ' separately from an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveDealerNetworkAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' The same DataSet reference is handed on, together with Nothing for the user state.
            Me.SaveDealerNetworkAsync(DSChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveDealerNetworkAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaveDealerNetworkOperationCompleted Is Nothing) Then
                ' Assigned once per instance, then reused by every later SaveDealerNetworkAsync
                ' call.
                Me.SaveDealerNetworkOperationCompleted = AddressOf Me.OnSaveDealerNetworkOperationCompleted
            End If
            ' Because this call returns immediately, the saved result is available only in the
            ' SaveDealerNetworkCompleted handler.
            Me.InvokeAsync("SaveDealerNetwork", New Object() {DSChanges, strDealerCode}, Me.SaveDealerNetworkOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveDealerNetworkOperationCompleted(ByVal arg As Object)
            ' As elsewhere, completion is silent when nothing has subscribed to
            ' SaveDealerNetworkCompleted.
            If (Not (Me.SaveDealerNetworkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error here is the way a failed asynchronous save is reported, since nothing is
                ' thrown to the caller of SaveDealerNetworkAsync.
                RaiseEvent SaveDealerNetworkCompleted(Me, New SaveDealerNetworkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfBillingPeriodList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SelfBillingPeriodList(ByVal strDealerCode As String) As System.Data.DataSet
            ' This operation takes only the dealer code, passed as a one-element array.
            Dim results() As Object = Me.Invoke("SelfBillingPeriodList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SelfBillingPeriodListAsync(ByVal strDealerCode As String)
            ' UserState will be Nothing in the SelfBillingPeriodListCompleted event for calls made
            ' through this overload.
            Me.SelfBillingPeriodListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SelfBillingPeriodListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SelfBillingPeriodListOperationCompleted Is Nothing) Then
                Me.SelfBillingPeriodListOperationCompleted = AddressOf Me.OnSelfBillingPeriodListOperationCompleted
            End If
            ' The array must stay in step with the blocking call's array.
            Me.InvokeAsync("SelfBillingPeriodList", New Object() {strDealerCode}, Me.SelfBillingPeriodListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSelfBillingPeriodListOperationCompleted(ByVal arg As Object)
            ' The guard skips building the args when nothing listens.
            If (Not (Me.SelfBillingPeriodListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SelfBillingPeriodListCompleted(Me, New SelfBillingPeriodListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealersToBePaidPayments", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealersToBePaidPayments(ByVal CutOffDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Date is a value type and is never Nothing. An unassigned CutOffDate therefore sends
            ' Date.MinValue rather than being left out.
            Dim results() As Object = Me.Invoke("DealersToBePaidPayments", New Object() {CutOffDate, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealersToBePaidPaymentsAsync(ByVal CutOffDate As Date, ByVal strDealerCode As String)
            ' Forwards both values plus Nothing, so handlers see UserState as Nothing.
            Me.DealersToBePaidPaymentsAsync(CutOffDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealersToBePaidPaymentsAsync(ByVal CutOffDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DealersToBePaidPaymentsOperationCompleted Is Nothing) Then
                ' This lazy binding runs once per proxy instance.
                Me.DealersToBePaidPaymentsOperationCompleted = AddressOf Me.OnDealersToBePaidPaymentsOperationCompleted
            End If
            ' CutOffDate precedes strDealerCode in the array, as in the blocking call.
            Me.InvokeAsync("DealersToBePaidPayments", New Object() {CutOffDate, strDealerCode}, Me.DealersToBePaidPaymentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealersToBePaidPaymentsOperationCompleted(ByVal arg As Object)
            ' Completion does nothing unless DealersToBePaidPaymentsCompleted has a handler.
            If (Not (Me.DealersToBePaidPaymentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealersToBePaidPaymentsCompleted(Me, New DealersToBePaidPaymentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BACSpaymentList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BACSpaymentList(ByVal FromDate As Date, ByVal Todate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' FromDate and Todate have the same type, so reversing them in the array would compile
            ' and send the range backwards. Their positions must match the parameter list.
            Dim results() As Object = Me.Invoke("BACSpaymentList", New Object() {FromDate, Todate, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub BACSpaymentListAsync(ByVal FromDate As Date, ByVal Todate As Date, ByVal strDealerCode As String)
            ' Passes the date range and dealer code through in order, plus Nothing as user state.
            Me.BACSpaymentListAsync(FromDate, Todate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub BACSpaymentListAsync(ByVal FromDate As Date, ByVal Todate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.BACSpaymentListOperationCompleted Is Nothing) Then
                ' The delegate is created on first use and reused afterwards.
                Me.BACSpaymentListOperationCompleted = AddressOf Me.OnBACSpaymentListOperationCompleted
            End If
            ' The array order FromDate, Todate, strDealerCode must match the blocking call.
            Me.InvokeAsync("BACSpaymentList", New Object() {FromDate, Todate, strDealerCode}, Me.BACSpaymentListOperationCompleted, userState)
        End Sub
        
        Private Sub OnBACSpaymentListOperationCompleted(ByVal arg As Object)
            ' No subscriber means the payment list and any error are discarded.
            If (Not (Me.BACSpaymentListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BACSpaymentListCompleted(Me, New BACSpaymentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetReportDataSource", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetReportDataSource(ByVal strDealerCode As String, ByVal ReportName As String, ByVal Param1 As String, ByVal Param2 As String, ByVal Param3 As String, ByVal Param4 As String, ByVal Param5 As String, ByVal Param6 As String, ByVal Param7 As String, ByVal Param8 As String, ByVal Param9 As String, ByVal Param10 As String, ByVal Param11 As String, ByVal Param12 As String, ByVal Param13 As String, ByVal Param14 As String, ByVal Param15 As String, ByVal Param16 As String, ByVal Param17 As String, ByVal Param18 As String, ByVal Param19 As String, ByVal Param20 As String) As System.Data.DataSet
            ' The 22 values are sent by position: strDealerCode at index 0, ReportName at 1, then
            ' Param1 at index 2 through Param20 at index 21. Every Param slot is sent on each
            ' call, whether or not the report named by ReportName uses it.
            Dim results() As Object = Me.Invoke("GetReportDataSource", New Object() {strDealerCode, ReportName, Param1, Param2, Param3, Param4, Param5, Param6, Param7, Param8, Param9, Param10, Param11, Param12, Param13, Param14, Param15, Param16, Param17, Param18, Param19, Param20})
            ' The DataSet returned is whatever the server builds for ReportName. Nothing comes
            ' back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetReportDataSourceAsync(ByVal strDealerCode As String, ByVal ReportName As String, ByVal Param1 As String, ByVal Param2 As String, ByVal Param3 As String, ByVal Param4 As String, ByVal Param5 As String, ByVal Param6 As String, ByVal Param7 As String, ByVal Param8 As String, ByVal Param9 As String, ByVal Param10 As String, ByVal Param11 As String, ByVal Param12 As String, ByVal Param13 As String, ByVal Param14 As String, ByVal Param15 As String, ByVal Param16 As String, ByVal Param17 As String, ByVal Param18 As String, ByVal Param19 As String, ByVal Param20 As String)
            ' This forwards 22 values plus Nothing, making the 23 arguments the full overload
            ' expects.
            Me.GetReportDataSourceAsync(strDealerCode, ReportName, Param1, Param2, Param3, Param4, Param5, Param6, Param7, Param8, Param9, Param10, Param11, Param12, Param13, Param14, Param15, Param16, Param17, Param18, Param19, Param20, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetReportDataSourceAsync(ByVal strDealerCode As String, ByVal ReportName As String, ByVal Param1 As String, ByVal Param2 As String, ByVal Param3 As String, ByVal Param4 As String, ByVal Param5 As String, ByVal Param6 As String, ByVal Param7 As String, ByVal Param8 As String, ByVal Param9 As String, ByVal Param10 As String, ByVal Param11 As String, ByVal Param12 As String, ByVal Param13 As String, ByVal Param14 As String, ByVal Param15 As String, ByVal Param16 As String, ByVal Param17 As String, ByVal Param18 As String, ByVal Param19 As String, ByVal Param20 As String, ByVal userState As Object)
            If (Me.GetReportDataSourceOperationCompleted Is Nothing) Then
                ' The delegate is bound once per instance.
                Me.GetReportDataSourceOperationCompleted = AddressOf Me.OnGetReportDataSourceOperationCompleted
            End If
            ' The array must list the same 22 values in the same order as the blocking call's
            ' array.
            Me.InvokeAsync("GetReportDataSource", New Object() {strDealerCode, ReportName, Param1, Param2, Param3, Param4, Param5, Param6, Param7, Param8, Param9, Param10, Param11, Param12, Param13, Param14, Param15, Param16, Param17, Param18, Param19, Param20}, Me.GetReportDataSourceOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetReportDataSourceOperationCompleted(ByVal arg As Object)
            ' The guard ensures the args are built only when GetReportDataSourceCompleted has a
            ' handler.
            If (Not (Me.GetReportDataSourceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetReportDataSourceCompleted(Me, New GetReportDataSourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerAccountManagerPerformanceReportByGr"& _ 
            "oup", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerAccountManagerPerformanceReportByGroup(ByVal iEmployeeID As Integer, ByVal FromDate As Date, ByVal Todate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' The name string must equal this function's own name in full, even though the action
            ' text in the attribute above is split across two source lines.
            Dim results() As Object = Me.Invoke("DealerAccountManagerPerformanceReportByGroup", New Object() {iEmployeeID, FromDate, Todate, strDealerCode})
            ' The first result slot holds the report DataSet, or Nothing when none was returned.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerAccountManagerPerformanceReportByGroupAsync(ByVal iEmployeeID As Integer, ByVal FromDate As Date, ByVal Todate As Date, ByVal strDealerCode As String)
            ' Forwards all four values plus Nothing as user state.
            Me.DealerAccountManagerPerformanceReportByGroupAsync(iEmployeeID, FromDate, Todate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerAccountManagerPerformanceReportByGroupAsync(ByVal iEmployeeID As Integer, ByVal FromDate As Date, ByVal Todate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DealerAccountManagerPerformanceReportByGroupOperationCompleted Is Nothing) Then
                ' Bound on first use, then reused by later calls.
                Me.DealerAccountManagerPerformanceReportByGroupOperationCompleted = AddressOf Me.OnDealerAccountManagerPerformanceReportByGroupOperationCompleted
            End If
            ' The array keeps iEmployeeID first and the dates before the dealer code, matching the
            ' blocking call.
            Me.InvokeAsync("DealerAccountManagerPerformanceReportByGroup", New Object() {iEmployeeID, FromDate, Todate, strDealerCode}, Me.DealerAccountManagerPerformanceReportByGroupOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealerAccountManagerPerformanceReportByGroupOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the report result is dropped.
            If (Not (Me.DealerAccountManagerPerformanceReportByGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealerAccountManagerPerformanceReportByGroupCompleted(Me, New DealerAccountManagerPerformanceReportByGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnSearchForManager", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerReturnSearchForManager(ByVal reference As String, ByVal dealer As String, ByVal RANumber As String, ByVal TrackableNumber As String, ByVal FromDate As Date, ByVal Todate As Date, ByVal CallingFrom As Integer, ByVal Status As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Nine values are sent by position: reference, dealer, RANumber, TrackableNumber,
            ' FromDate, Todate, CallingFrom, Status and strDealerCode. CallingFrom and Status are
            ' both Integers, so swapping them in the array would compile but send each to the
            ' other's element.
            Dim results() As Object = Me.Invoke("DealerReturnSearchForManager", New Object() {reference, dealer, RANumber, TrackableNumber, FromDate, Todate, CallingFrom, Status, strDealerCode})
            ' A missing DataSet in the response reaches the caller as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerReturnSearchForManagerAsync(ByVal reference As String, ByVal dealer As String, ByVal RANumber As String, ByVal TrackableNumber As String, ByVal FromDate As Date, ByVal Todate As Date, ByVal CallingFrom As Integer, ByVal Status As Integer, ByVal strDealerCode As String)
            ' Forwards all nine values unchanged, plus Nothing as user state, so handlers of this
            ' call see UserState as Nothing.
            Me.DealerReturnSearchForManagerAsync(reference, dealer, RANumber, TrackableNumber, FromDate, Todate, CallingFrom, Status, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
