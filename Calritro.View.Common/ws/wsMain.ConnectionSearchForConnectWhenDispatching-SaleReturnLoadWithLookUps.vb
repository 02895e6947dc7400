' Calls the remote wsMain SOAP service for connection searches during and after dispatch,
' duplicate phone-number checks, connection status lists, temporary product inserts and several
' sale or dealer return lookups, each handing back a DataSet. Every operation follows one pattern:
' a blocking function passes the operation name and an argument array to Invoke and casts the
' first returned element to DataSet. The event-based path runs an Async overload that caches a
' completion delegate and calls InvokeAsync, and a private handler then wraps the base class's
' InvokeCompletedEventArgs in a typed args object and raises the matching Completed event. The
' state shared between calls is one cached delegate per operation plus the proxy's own settings,
' such as its Url. Callers must attach a handler to the Completed event before starting an async
' call, because a completion that finds no subscribers is dropped silently.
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
        Public Overloads Sub ConnectionSearchForConnectAfterDispatchCompleteAsync(ByVal DespatchID As Integer, ByVal ConnectionStatusID As Integer, ByVal AllConnection As Boolean, ByVal SiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' The delegate is built only on the first async call and then kept in the field, so
            ' every later call on this proxy instance reuses the same callback instead of
            ' allocating a new one.
            If (Me.ConnectionSearchForConnectAfterDispatchCompleteOperationCompleted Is Nothing) Then
                Me.ConnectionSearchForConnectAfterDispatchCompleteOperationCompleted = AddressOf Me.OnConnectionSearchForConnectAfterDispatchCompleteOperationCompleted
            End If
            ' InvokeAsync finds the target method by this name string, so the string must match
            ' the synchronous method of that name that carries the SOAP attributes; the array is
            ' bound to that method's parameters by position, so its order must follow the
            ' parameter order exactly.
            Me.InvokeAsync("ConnectionSearchForConnectAfterDispatchComplete", New Object() {DespatchID, ConnectionStatusID, AllConnection, SiteID, LogedInEmployeeID, DealerCode}, Me.ConnectionSearchForConnectAfterDispatchCompleteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class finishes the request; arg is the InvokeCompletedEventArgs the
        ''' base class built, carrying the results array, any error, the cancelled flag and the
        ''' caller's userState.
        ''' </summary>
        Private Sub OnConnectionSearchForConnectAfterDispatchCompleteOperationCompleted(ByVal arg As Object)
            ' The hidden backing field of the event is Nothing when no handler is attached, and in
            ' that case the result, including any error, is discarded without notice.
            If (Not (Me.ConnectionSearchForConnectAfterDispatchCompleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed or cancelled request still reaches subscribers here rather than
                ' throwing, so handlers must check Error and Cancelled on the args before using
                ' the result.
                RaiseEvent ConnectionSearchForConnectAfterDispatchCompleteCompleted(Me, New ConnectionSearchForConnectAfterDispatchCompleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionSearchForConnectWhenDispatching"& _ 
            "", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function ConnectionSearchForConnectWhenDispatching(ByVal SaleOrderID As Integer, ByVal ConnectionStatusID As Integer, ByVal AllConnection As Boolean, ByVal SiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal DealerCode As String) As System.Data.DataSet
            ' This is the only call here marked with the cCalritroAuthenticationValue SOAP header.
            ' The member of that name is serialized into the request header, so assign it on this
            ' proxy before calling, or the server gets no credentials with the request.
            Dim results() As Object = Me.Invoke("ConnectionSearchForConnectWhenDispatching", New Object() {SaleOrderID, ConnectionStatusID, AllConnection, SiteID, LogedInEmployeeID, DealerCode})
            ' With the Wrapped style and no out parameters the response yields a one-element array
            ' holding the return value; if the response carries no DataSet, element 0 is Nothing
            ' and CType passes Nothing through rather than throwing, so callers should test for
            ' it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionSearchForConnectWhenDispatchingAsync(ByVal SaleOrderID As Integer, ByVal ConnectionStatusID As Integer, ByVal AllConnection As Boolean, ByVal SiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal DealerCode As String)
            ' Passing Nothing as userState means every call made through this overload shares one
            ' state key, and the base class rejects a second such call on the same proxy while the
            ' first is still pending, so use the userState overload for overlapping requests.
            Me.ConnectionSearchForConnectWhenDispatchingAsync(SaleOrderID, ConnectionStatusID, AllConnection, SiteID, LogedInEmployeeID, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionSearchForConnectWhenDispatchingAsync(ByVal SaleOrderID As Integer, ByVal ConnectionStatusID As Integer, ByVal AllConnection As Boolean, ByVal SiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' The same lazy caching as the other Async methods keeps exactly one completion
            ' delegate per proxy for this operation.
            If (Me.ConnectionSearchForConnectWhenDispatchingOperationCompleted Is Nothing) Then
                Me.ConnectionSearchForConnectWhenDispatchingOperationCompleted = AddressOf Me.OnConnectionSearchForConnectWhenDispatchingOperationCompleted
            End If
            ' The name string must stay identical to the synchronous function above, since
            ' InvokeAsync looks the method up by that string to read its SOAP action, namespaces
            ' and header binding; renaming the function alone breaks the call at run time, not at
            ' compile time.
            Me.InvokeAsync("ConnectionSearchForConnectWhenDispatching", New Object() {SaleOrderID, ConnectionStatusID, AllConnection, SiteID, LogedInEmployeeID, DealerCode}, Me.ConnectionSearchForConnectWhenDispatchingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The handler is posted through the synchronization context captured when InvokeAsync was
        ''' called, so in a Windows Forms or WPF client the event is raised on the thread that
        ''' started the request and handlers can update controls directly.
        ''' </summary>
        Private Sub OnConnectionSearchForConnectWhenDispatchingOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectionSearchForConnectWhenDispatchingCompletedEvent) Is Nothing) Then
                ' The cast holds because this handler is registered only through InvokeAsync,
                ' which always supplies this argument type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' invokeArgs.Results is the same shape of array that Invoke returns synchronously,
                ' so on success the typed args receive the DataSet as element 0.
                RaiseEvent ConnectionSearchForConnectWhenDispatchingCompleted(Me, New ConnectionSearchForConnectWhenDispatchingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetSamePhoneNumberInActiveConnections", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSamePhoneNumberInActiveConnections(ByVal PhoneNumber As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Parameter names such as PhoneNumber and strDealerCode become the XML element names
            ' of the wrapped request, so renaming a parameter here changes the message and the
            ' service may no longer bind the value; server faults surface from Invoke as
            ' SoapException and transport failures as WebException.
            Dim results() As Object = Me.Invoke("GetSamePhoneNumberInActiveConnections", New Object() {PhoneNumber, strDealerCode})
            ' The result is not inspected here; whether no match comes back as an empty table or
            ' as no DataSet at all is up to the service, so callers should handle both.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSamePhoneNumberInActiveConnectionsAsync(ByVal PhoneNumber As String, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState, so the one-pending-call-per-proxy rule for a
            ' shared state key applies to this operation too.
            Me.GetSamePhoneNumberInActiveConnectionsAsync(PhoneNumber, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSamePhoneNumberInActiveConnectionsAsync(ByVal PhoneNumber As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once per proxy for this operation and reused on later calls.
            If (Me.GetSamePhoneNumberInActiveConnectionsOperationCompleted Is Nothing) Then
                Me.GetSamePhoneNumberInActiveConnectionsOperationCompleted = AddressOf Me.OnGetSamePhoneNumberInActiveConnectionsOperationCompleted
            End If
            ' PhoneNumber is sent exactly as given, with no trimming or formatting here, so any
            ' normalization the lookup needs must happen before this call.
            Me.InvokeAsync("GetSamePhoneNumberInActiveConnections", New Object() {PhoneNumber, strDealerCode}, Me.GetSamePhoneNumberInActiveConnectionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per request started through the Async overloads above, carrying back the
        ''' userState the caller passed.
        ''' </summary>
        Private Sub OnGetSamePhoneNumberInActiveConnectionsOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the outcome of the duplicate-number check is lost, including
            ' any fault.
            If (Not (Me.GetSamePhoneNumberInActiveConnectionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied unchanged from the base class args
                ' into the typed args.
                RaiseEvent GetSamePhoneNumberInActiveConnectionsCompleted(Me, New GetSamePhoneNumberInActiveConnectionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetConnectionStatusList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetConnectionStatusList(ByVal bWithoutSubStatus As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' bWithoutSubStatus goes out as an XML boolean; this proxy filters nothing itself, so
            ' which statuses come back is decided entirely by the service.
            Dim results() As Object = Me.Invoke("GetConnectionStatusList", New Object() {bWithoutSubStatus, strDealerCode})
            ' As with the other calls, a response with no DataSet yields Nothing here rather than
            ' an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetConnectionStatusListAsync(ByVal bWithoutSubStatus As Boolean, ByVal strDealerCode As String)
            ' Forwards Nothing as userState, so overlapping status-list requests on one proxy need
            ' the overload that takes a state object.
            Me.GetConnectionStatusListAsync(bWithoutSubStatus, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetConnectionStatusListAsync(ByVal bWithoutSubStatus As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate for the status list is created on first use and cached in
            ' its field.
            If (Me.GetConnectionStatusListOperationCompleted Is Nothing) Then
                Me.GetConnectionStatusListOperationCompleted = AddressOf Me.OnGetConnectionStatusListOperationCompleted
            End If
            ' The argument order bWithoutSubStatus then strDealerCode must match the parameter
            ' order of GetConnectionStatusList.
            Me.InvokeAsync("GetConnectionStatusList", New Object() {bWithoutSubStatus, strDealerCode}, Me.GetConnectionStatusListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked on the captured synchronization context once the status-list request ends.
        ''' </summary>
        Private Sub OnGetConnectionStatusListOperationCompleted(ByVal arg As Object)
            ' Skips raising when nothing is subscribed, which also hides any error from the
            ' request.
            If (Not (Me.GetConnectionStatusListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get the status DataSet through the typed args only when Error is
                ' Nothing and Cancelled is False.
                RaiseEvent GetConnectionStatusListCompleted(Me, New GetConnectionStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TempProductIDInsert", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TempProductIDInsert(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal strUserName As String) As System.Data.DataSet
            ' ds is serialized into the request body with its schema and data, so large sets make
            ' large requests, and the server works on a copy; the DataSet returned is a new
            ' instance built from the response, not ds itself.
            Dim results() As Object = Me.Invoke("TempProductIDInsert", New Object() {ds, strDealerCode, strUserName})
            ' Callers that need the server's view of the inserted rows must read this returned
            ' DataSet, since ds is left as it was.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TempProductIDInsertAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal strUserName As String)
            ' Forwards with Nothing as userState, so only one pending insert through this overload
            ' is allowed per proxy.
            Me.TempProductIDInsertAsync(ds, strDealerCode, strUserName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TempProductIDInsertAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal strUserName As String, ByVal userState As Object)
            ' The completion delegate for the insert is created once and kept for later calls.
            If (Me.TempProductIDInsertOperationCompleted Is Nothing) Then
                Me.TempProductIDInsertOperationCompleted = AddressOf Me.OnTempProductIDInsertOperationCompleted
            End If
            ' The array order ds, strDealerCode, strUserName must follow the parameter order of
            ' TempProductIDInsert, since values are bound by position.
            Me.InvokeAsync("TempProductIDInsert", New Object() {ds, strDealerCode, strUserName}, Me.TempProductIDInsertOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called when the insert request ends, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnTempProductIDInsertOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, an insert failure reported by the server goes unnoticed.
            If (Not (Me.TempProductIDInsertCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The returned DataSet, if any, travels to subscribers inside the typed args as
                ' element 0 of Results.
                RaiseEvent TempProductIDInsertCompleted(Me, New TempProductIDInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnSearchByInvoiceRefForRetail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleReturnSearchByInvoiceRefForRetail(ByVal sInvoiceRef As String, ByVal iInvoiceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' sInvoiceRef and iInvoiceID are both sent on every call, in this order; this proxy
            ' does not choose between them, so callers searching by one value must still supply
            ' the other, and the service decides how the two combine.
            Dim results() As Object = Me.Invoke("SaleReturnSearchByInvoiceRefForRetail", New Object() {sInvoiceRef, iInvoiceID, strDealerCode})
            ' A missing DataSet in the response becomes Nothing here rather than an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleReturnSearchByInvoiceRefForRetailAsync(ByVal sInvoiceRef As String, ByVal iInvoiceID As Integer, ByVal strDealerCode As String)
            ' Forwards Nothing as userState; use the four-argument overload to run several invoice
            ' searches at once on one proxy.
            Me.SaleReturnSearchByInvoiceRefForRetailAsync(sInvoiceRef, iInvoiceID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleReturnSearchByInvoiceRefForRetailAsync(ByVal sInvoiceRef As String, ByVal iInvoiceID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is built on first use and reused afterwards.
            If (Me.SaleReturnSearchByInvoiceRefForRetailOperationCompleted Is Nothing) Then
                Me.SaleReturnSearchByInvoiceRefForRetailOperationCompleted = AddressOf Me.OnSaleReturnSearchByInvoiceRefForRetailOperationCompleted
            End If
            ' The string must match the synchronous function's name so the retail SOAP action is
            ' used, not the non-retail one of the same shape further down.
            Me.InvokeAsync("SaleReturnSearchByInvoiceRefForRetail", New Object() {sInvoiceRef, iInvoiceID, strDealerCode}, Me.SaleReturnSearchByInvoiceRefForRetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raised on the context captured when the search was started.
        ''' </summary>
        Private Sub OnSaleReturnSearchByInvoiceRefForRetailOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached, so the search result and any fault are
            ' dropped.
            If (Not (Me.SaleReturnSearchByInvoiceRefForRetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' userState comes back unchanged, which lets a handler tell which of several
                ' pending searches this result belongs to.
                RaiseEvent SaleReturnSearchByInvoiceRefForRetailCompleted(Me, New SaleReturnSearchByInvoiceRefForRetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnReceiveLookup", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerReturnReceiveLookup(ByVal LoginSiteID As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' LoginSiteID goes out as a string here, although the connection searches take their
            ' site ID as Integer, so callers holding a numeric site ID must convert it, and the
            ' text is sent unchanged.
            Dim results() As Object = Me.Invoke("DealerReturnReceiveLookup", New Object() {LoginSiteID, strDealerCode})
            ' The lookup DataSet is returned as deserialized, with no further processing in this
            ' proxy.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerReturnReceiveLookupAsync(ByVal LoginSiteID As String, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState, so a second pending lookup through this overload
            ' on the same proxy is rejected.
            Me.DealerReturnReceiveLookupAsync(LoginSiteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerReturnReceiveLookupAsync(ByVal LoginSiteID As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate for this lookup is cached after the first async call.
            If (Me.DealerReturnReceiveLookupOperationCompleted Is Nothing) Then
                Me.DealerReturnReceiveLookupOperationCompleted = AddressOf Me.OnDealerReturnReceiveLookupOperationCompleted
            End If
            ' LoginSiteID must stay first in the array to match the function's parameter order.
            Me.InvokeAsync("DealerReturnReceiveLookup", New Object() {LoginSiteID, strDealerCode}, Me.DealerReturnReceiveLookupOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the dealer return lookup finishes.
        ''' </summary>
        Private Sub OnDealerReturnReceiveLookupOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, completion is silently ignored.
            If (Not (Me.DealerReturnReceiveLookupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers must check Error before reading the lookup DataSet from the typed
                ' args.
                RaiseEvent DealerReturnReceiveLookupCompleted(Me, New DealerReturnReceiveLookupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnSearchByInvoiceRef", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleReturnSearchByInvoiceRef(ByVal sInvoiceRef As String, ByVal iInvoiceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The argument shape matches SaleReturnSearchByInvoiceRefForRetail above, but it is
            ' bound to a different SOAP action, so the two reach distinct server operations even
            ' though the proxy code is identical.
            Dim results() As Object = Me.Invoke("SaleReturnSearchByInvoiceRef", New Object() {sInvoiceRef, iInvoiceID, strDealerCode})
            ' Nothing in the response yields Nothing here instead of an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleReturnSearchByInvoiceRefAsync(ByVal sInvoiceRef As String, ByVal iInvoiceID As Integer, ByVal strDealerCode As String)
            ' Forwards Nothing as userState, limiting this overload to one pending call per proxy.
            Me.SaleReturnSearchByInvoiceRefAsync(sInvoiceRef, iInvoiceID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleReturnSearchByInvoiceRefAsync(ByVal sInvoiceRef As String, ByVal iInvoiceID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created once and reused for later searches.
            If (Me.SaleReturnSearchByInvoiceRefOperationCompleted Is Nothing) Then
                Me.SaleReturnSearchByInvoiceRefOperationCompleted = AddressOf Me.OnSaleReturnSearchByInvoiceRefOperationCompleted
            End If
            ' The name must stay in step with the synchronous function so the non-retail action is
            ' the one called.
            Me.InvokeAsync("SaleReturnSearchByInvoiceRef", New Object() {sInvoiceRef, iInvoiceID, strDealerCode}, Me.SaleReturnSearchByInvoiceRefOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called on the captured context once the non-retail invoice search ends.
        ''' </summary>
        Private Sub OnSaleReturnSearchByInvoiceRefOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.SaleReturnSearchByInvoiceRefCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the DataSet, the error, the cancelled flag and the caller's
                ' state.
                RaiseEvent SaleReturnSearchByInvoiceRefCompleted(Me, New SaleReturnSearchByInvoiceRefCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RetailSaleReturnSearchByInvoiceRef", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetailSaleReturnSearchByInvoiceRef(ByVal sInvoiceRef As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Unlike the other invoice searches, this one sends only the reference text and the
            ' dealer code, with no invoice ID element in the request.
            Dim results() As Object = Me.Invoke("RetailSaleReturnSearchByInvoiceRef", New Object() {sInvoiceRef, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RetailSaleReturnSearchByInvoiceRefAsync(ByVal sInvoiceRef As String, ByVal strDealerCode As String)
            ' Forwards Nothing as userState; overlapping searches need the overload that takes a
            ' state object.
            Me.RetailSaleReturnSearchByInvoiceRefAsync(sInvoiceRef, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RetailSaleReturnSearchByInvoiceRefAsync(ByVal sInvoiceRef As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate for this search is created on first use and cached.
            If (Me.RetailSaleReturnSearchByInvoiceRefOperationCompleted Is Nothing) Then
                Me.RetailSaleReturnSearchByInvoiceRefOperationCompleted = AddressOf Me.OnRetailSaleReturnSearchByInvoiceRefOperationCompleted
            End If
            ' The two-element array must match the two-parameter signature of
            ' RetailSaleReturnSearchByInvoiceRef.
            Me.InvokeAsync("RetailSaleReturnSearchByInvoiceRef", New Object() {sInvoiceRef, strDealerCode}, Me.RetailSaleReturnSearchByInvoiceRefOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the reference-only retail search completes.
        ''' </summary>
        Private Sub OnRetailSaleReturnSearchByInvoiceRefOperationCompleted(ByVal arg As Object)
            ' A completion without subscribers is discarded, error included.
            If (Not (Me.RetailSaleReturnSearchByInvoiceRefCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel to handlers instead of being thrown.
                RaiseEvent RetailSaleReturnSearchByInvoiceRefCompleted(Me, New RetailSaleReturnSearchByInvoiceRefCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RetailSaleReturnSearchByInvoiceId", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetailSaleReturnSearchByInvoiceId(ByVal sInvoiceRef As String, ByVal iInvoiceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Despite the Id in its name, the request still carries sInvoiceRef alongside
            ' iInvoiceID, in that order, matching the parameter list of this function.
            Dim results() As Object = Me.Invoke("RetailSaleReturnSearchByInvoiceId", New Object() {sInvoiceRef, iInvoiceID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RetailSaleReturnSearchByInvoiceIdAsync(ByVal sInvoiceRef As String, ByVal iInvoiceID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState, so only one pending search through this overload
            ' is allowed per proxy.
            Me.RetailSaleReturnSearchByInvoiceIdAsync(sInvoiceRef, iInvoiceID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RetailSaleReturnSearchByInvoiceIdAsync(ByVal sInvoiceRef As String, ByVal iInvoiceID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is built lazily and kept for reuse.
            If (Me.RetailSaleReturnSearchByInvoiceIdOperationCompleted Is Nothing) Then
                Me.RetailSaleReturnSearchByInvoiceIdOperationCompleted = AddressOf Me.OnRetailSaleReturnSearchByInvoiceIdOperationCompleted
            End If
            ' The order sInvoiceRef, iInvoiceID, strDealerCode must match the function's
            ' parameters.
            Me.InvokeAsync("RetailSaleReturnSearchByInvoiceId", New Object() {sInvoiceRef, iInvoiceID, strDealerCode}, Me.RetailSaleReturnSearchByInvoiceIdOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raised through the captured context after the retail search by ID ends.
        ''' </summary>
        Private Sub OnRetailSaleReturnSearchByInvoiceIdOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.RetailSaleReturnSearchByInvoiceIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the DataSet from the typed args only after checking Error and
                ' Cancelled.
                RaiseEvent RetailSaleReturnSearchByInvoiceIdCompleted(Me, New RetailSaleReturnSearchByInvoiceIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnSearchByBarCode", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleReturnSearchByBarCode(ByVal sBarbode As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' The parameter is spelled sBarbode, and in the wrapped request that spelling becomes
            ' the element name, so correcting it here alone would change the XML the service
            ' receives.
            Dim results() As Object = Me.Invoke("SaleReturnSearchByBarCode", New Object() {sBarbode, strDealerCode})
            ' The barcode search result is returned as deserialized, or Nothing if the response
            ' holds no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleReturnSearchByBarCodeAsync(ByVal sBarbode As String, ByVal strDealerCode As String)
            ' Forwards Nothing as userState, so scanning a second barcode while the first async
            ' search is pending on the same proxy is rejected by the base class.
            Me.SaleReturnSearchByBarCodeAsync(sBarbode, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleReturnSearchByBarCodeAsync(ByVal sBarbode As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate for barcode searches is created once per proxy.
            If (Me.SaleReturnSearchByBarCodeOperationCompleted Is Nothing) Then
                Me.SaleReturnSearchByBarCodeOperationCompleted = AddressOf Me.OnSaleReturnSearchByBarCodeOperationCompleted
            End If
            ' The barcode text is sent unchanged, with no trimming or validation here.
            Me.InvokeAsync("SaleReturnSearchByBarCode", New Object() {sBarbode, strDealerCode}, Me.SaleReturnSearchByBarCodeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the barcode search completes.
        ''' </summary>
        Private Sub OnSaleReturnSearchByBarCodeOperationCompleted(ByVal arg As Object)
            ' Without subscribers the result is dropped.
            If (Not (Me.SaleReturnSearchByBarCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' userState returns untouched, which helps match results to scans when several
                ' searches are pending.
                RaiseEvent SaleReturnSearchByBarCodeCompleted(Me, New SaleReturnSearchByBarCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnLoadWithLookUps", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleReturnLoadWithLookUps(ByVal strDealerCode As String) As System.Data.DataSet
            ' The dealer code is the only input, and nothing is cached here, so every call makes a
            ' fresh round trip; callers needing the lookups repeatedly should keep the returned
            ' DataSet themselves.
            Dim results() As Object = Me.Invoke("SaleReturnLoadWithLookUps", New Object() {strDealerCode})
            ' A response with no DataSet gives Nothing rather than an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleReturnLoadWithLookUpsAsync(ByVal strDealerCode As String)
            ' Forwards with Nothing as userState, so only one pending load through this overload
            ' is allowed per proxy.
            Me.SaleReturnLoadWithLookUpsAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleReturnLoadWithLookUpsAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate for the load is created on first use and reused.
            If (Me.SaleReturnLoadWithLookUpsOperationCompleted Is Nothing) Then
                Me.SaleReturnLoadWithLookUpsOperationCompleted = AddressOf Me.OnSaleReturnLoadWithLookUpsOperationCompleted
            End If
            ' The single-element array matches the one-parameter signature of
            ' SaleReturnLoadWithLookUps.
            Me.InvokeAsync("SaleReturnLoadWithLookUps", New Object() {strDealerCode}, Me.SaleReturnLoadWithLookUpsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raised through the context captured when the load was started.
        ''' </summary>
        Private Sub OnSaleReturnLoadWithLookUpsOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached, so the lookups and any error are
            ' discarded.
            If (Not (Me.SaleReturnLoadWithLookUpsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get the loaded DataSet inside the typed args only when the call
                ' neither failed nor was cancelled.
                RaiseEvent SaleReturnLoadWithLookUpsCompleted(Me, New SaleReturnLoadWithLookUpsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
