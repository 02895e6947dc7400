' Wraps a remote SOAP service so that code in this program can call each of its list and save
' operations as an ordinary method. Each operation has three parts. A blocking method hands its
' arguments to the base protocol's Invoke and casts the first returned value to a DataSet. Two
' Async overloads start the same request without blocking, the shorter one forwarding a Nothing
' user state. A private callback turns the protocol's completion data into an operation-specific
' event. Each callback delegate is created lazily on the first asynchronous call and then reused,
' and all operations share the URL, credentials and timeout settings of the one proxy instance.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The attribute fixes the SOAP action header and the request and response namespaces.
        ''' Literal use means the XML is not SOAP-encoded. Wrapped style places the parameters
        ''' inside one element named after the operation. If these values disagree with what the
        ''' service publishes, the server will not recognize the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/MaritalStatusList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MaritalStatusList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks until the response arrives and finds this method's metadata by the
            ' name string, so the string must equal the method name. Values are matched to
            ' parameters by position: MaritalStatusList(3, code) sends {3, code}, with 3 in the
            ' first element. A SOAP fault or transport error is thrown here as an exception.
            Dim results() As Object = Me.Invoke("MaritalStatusList", New Object() {iID, strDealerCode})
            ' With no ByRef parameters, the results array holds only the return value, at index 0.
            ' An empty response gives Nothing here. A value of another type would raise
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload: passing Nothing means completions of this call cannot be told
        ''' apart from others by their state object.
        ''' </summary>
        Public Overloads Sub MaritalStatusListAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            Me.MaritalStatusListAsync(iID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState is carried unchanged to the completion event, so a caller firing several
        ''' requests can match each reply to its request.
        ''' </summary>
        Public Overloads Sub MaritalStatusListAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is built once per proxy instance and kept in a field. Later calls reuse
            ' it, so every MaritalStatusList completion goes through the same handler.
            If (Me.MaritalStatusListOperationCompleted Is Nothing) Then
                Me.MaritalStatusListOperationCompleted = AddressOf Me.OnMaritalStatusListOperationCompleted
            End If
            ' InvokeAsync returns at once. When the exchange ends, the protocol calls the cached
            ' delegate with an InvokeCompletedEventArgs. That happens on the synchronization
            ' context that was current when the call began, so a UI caller gets the event on its
            ' own thread.
            Me.InvokeAsync("MaritalStatusList", New Object() {iID, strDealerCode}, Me.MaritalStatusListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The arg parameter is typed Object only to fit the callback delegate. The base protocol
        ''' always passes InvokeCompletedEventArgs here.
        ''' </summary>
        Private Sub OnMaritalStatusListOperationCompleted(ByVal arg As Object)
            ' MaritalStatusListCompletedEvent is the backing delegate field Visual Basic creates
            ' for the MaritalStatusListCompleted event. When no handler is attached it is Nothing,
            ' and the typed args are never built.
            If (Not (Me.MaritalStatusListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged. A failed or
                ' cancelled call still raises this event: the failure shows up in Error or
                ' Cancelled, not as an exception thrown to the caller.
                RaiseEvent MaritalStatusListCompleted(Me, New MaritalStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding settings as the other operations, but the request element for this
        ''' operation carries only the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReportFormatList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportFormatList(ByVal strDealerCode As String) As System.Data.DataSet
            ' The argument array has a single element, so the wrapped request holds one child
            ' element. Adding a parameter here means updating the method signature, this array and
            ' the Async overload together, in the same order.
            Dim results() As Object = Me.Invoke("ReportFormatList", New Object() {strDealerCode})
            ' The service's reply is returned as a DataSet. Nothing comes back if the response
            ' carried no value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state. Use the three-argument form when replies must be matched
        ''' to requests.
        ''' </summary>
        Public Overloads Sub ReportFormatListAsync(ByVal strDealerCode As String)
            Me.ReportFormatListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload's user state is the one returned with ReportFormatListCompleted.
        ''' </summary>
        Public Overloads Sub ReportFormatListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily caches the completion delegate for this operation only. Each operation keeps
            ' its own field, so handlers never receive another operation's results.
            If (Me.ReportFormatListOperationCompleted Is Nothing) Then
                Me.ReportFormatListOperationCompleted = AddressOf Me.OnReportFormatListOperationCompleted
            End If
            ' Starts the non-blocking request. The single-element array must match the blocking
            ' method's argument order.
            Me.InvokeAsync("ReportFormatList", New Object() {strDealerCode}, Me.ReportFormatListOperationCompleted, userState)
        End Sub
        
        Private Sub OnReportFormatListOperationCompleted(ByVal arg As Object)
            ' Skips building event args when nothing subscribes to ReportFormatListCompleted.
            If (Not (Me.ReportFormatListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Packs the raw completion data into this operation's event args and raises the
                ' event on the proxy itself as sender.
                RaiseEvent ReportFormatListCompleted(Me, New ReportFormatListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation name in the action URI is spelled exactly as the service exposes it.
        ''' Changing the spelling here, in the method name or in the Invoke string breaks the match
        ''' with the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeementStatusList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeementStatusList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The name string must stay identical to the enclosing method's name, because Invoke
            ' uses it to find this method's SOAP metadata.
            Dim results() As Object = Me.Invoke("EmployeementStatusList", New Object() {iID, strDealerCode})
            ' Index 0 holds the return value, because the method declares no ByRef parameters.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Delegates to the three-argument overload with a Nothing state.
        ''' </summary>
        Public Overloads Sub EmployeementStatusListAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            Me.EmployeementStatusListAsync(iID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each call packs the same two values, in the same order, as the blocking version.
        ''' </summary>
        Public Overloads Sub EmployeementStatusListAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The field is assigned only while it is still Nothing, so repeated calls do not
            ' allocate new delegates.
            If (Me.EmployeementStatusListOperationCompleted Is Nothing) Then
                Me.EmployeementStatusListOperationCompleted = AddressOf Me.OnEmployeementStatusListOperationCompleted
            End If
            ' The cached delegate receives the completion whether the call succeeded, failed or
            ' was cancelled.
            Me.InvokeAsync("EmployeementStatusList", New Object() {iID, strDealerCode}, Me.EmployeementStatusListOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeementStatusListOperationCompleted(ByVal arg As Object)
            ' No subscribers means no work: the args object is built only when a handler exists.
            If (Not (Me.EmployeementStatusListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers should inspect Error and Cancelled before using the result carried
                ' in Results.
                RaiseEvent EmployeementStatusListCompleted(Me, New EmployeementStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same literal, wrapped binding used by every operation here. Only the action and the
        ''' operation element name differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BankList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BankList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The integer and the dealer code are serialized in this order as the children of the
            ' BankList request element.
            Dim results() As Object = Me.Invoke("BankList", New Object() {iID, strDealerCode})
            ' Returns whatever DataSet the service sent. The schema and row contents are decided
            ' entirely by the server.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorter overload for callers that do not need to correlate replies.
        ''' </summary>
        Public Overloads Sub BankListAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            Me.BankListAsync(iID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The state object travels with the request and comes back in
        ''' BankListCompletedEventArgs.UserState.
        ''' </summary>
        Public Overloads Sub BankListAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy, one-time creation of the completion delegate.
            If (Me.BankListOperationCompleted Is Nothing) Then
                Me.BankListOperationCompleted = AddressOf Me.OnBankListOperationCompleted
            End If
            ' Returns immediately. The outcome arrives later through OnBankListOperationCompleted.
            Me.InvokeAsync("BankList", New Object() {iID, strDealerCode}, Me.BankListOperationCompleted, userState)
        End Sub
        
        Private Sub OnBankListOperationCompleted(ByVal arg As Object)
            ' Tests the Visual Basic event backing field so that no event args are built when no
            ' handler is attached.
            If (Not (Me.BankListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender is this proxy, so a handler shared across proxies can tell which
                ' instance finished.
                RaiseEvent BankListCompleted(Me, New BankListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action and namespaces here must match the service's published contract exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AttributeCategoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AttributeCategoryList(ByVal AttributeCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The first array element comes from AttributeCategoryID. Positional order, not the
            ' parameter name, decides which request element each value fills.
            Dim results() As Object = Me.Invoke("AttributeCategoryList", New Object() {AttributeCategoryID, strDealerCode})
            ' Casts the single returned value. A non-DataSet reply throws InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub AttributeCategoryListAsync(ByVal AttributeCategoryID As Integer, ByVal strDealerCode As String)
            Me.AttributeCategoryListAsync(AttributeCategoryID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same shape as the other Async methods: cache the delegate, then start the request.
        ''' </summary>
        Public Overloads Sub AttributeCategoryListAsync(ByVal AttributeCategoryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AttributeCategoryListOperationCompleted Is Nothing) Then
                Me.AttributeCategoryListOperationCompleted = AddressOf Me.OnAttributeCategoryListOperationCompleted
            End If
            ' The completion for this request is routed through the delegate cached just above.
            Me.InvokeAsync("AttributeCategoryList", New Object() {AttributeCategoryID, strDealerCode}, Me.AttributeCategoryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnAttributeCategoryListOperationCompleted(ByVal arg As Object)
            ' Event args are created only when someone listens.
            If (Not (Me.AttributeCategoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the completion fields verbatim into the typed event args.
                RaiseEvent AttributeCategoryListCompleted(Me, New AttributeCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A save operation: a whole DataSet travels in the request body, serialized as XML inside
        ''' the wrapped element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AttributeCategorySave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AttributeCategorySave(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The DataSet is serialized at this point. Nothing in this method writes the server's
            ' reply back into ds, so callers must use the returned DataSet to see what the service
            ' sent back.
            Dim results() As Object = Me.Invoke("AttributeCategorySave", New Object() {ds, strDealerCode})
            ' The returned DataSet is the service's answer to the save. Callers should not assume
            ' it is the same object as ds.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state. Keep ds unchanged until the completion event fires if its
        ''' contents matter for the request.
        ''' </summary>
        Public Overloads Sub AttributeCategorySaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            Me.AttributeCategorySaveAsync(ds, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous save. The reply and any error arrive only through
        ''' AttributeCategorySaveCompleted.
        ''' </summary>
        Public Overloads Sub AttributeCategorySaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the completion delegate on first use and keeps it for the proxy's lifetime.
            If (Me.AttributeCategorySaveOperationCompleted Is Nothing) Then
                Me.AttributeCategorySaveOperationCompleted = AddressOf Me.OnAttributeCategorySaveOperationCompleted
            End If
            ' Packs the DataSet and dealer code in the same order as the blocking save.
            Me.InvokeAsync("AttributeCategorySave", New Object() {ds, strDealerCode}, Me.AttributeCategorySaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnAttributeCategorySaveOperationCompleted(ByVal arg As Object)
            ' Without subscribers the save still runs on the server, but its result is simply
            ' dropped here.
            If (Not (Me.AttributeCategorySaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed save surfaces in Error on the event args, not as an exception from
                ' AttributeCategorySaveAsync.
                RaiseEvent AttributeCategorySaveCompleted(Me, New AttributeCategorySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Read operation keyed by AttributeID. It uses the same binding settings as its sibling
        ''' operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AttributeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AttributeList(ByVal AttributeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Positional packing: AttributeList(7, code) sends {7, code}, with 7 filling the first
            ' request element.
            Dim results() As Object = Me.Invoke("AttributeList", New Object() {AttributeID, strDealerCode})
            ' Returns the first and only element of the results array.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Two-argument overload that forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub AttributeListAsync(ByVal AttributeID As Integer, ByVal strDealerCode As String)
            Me.AttributeListAsync(AttributeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The user state here lets callers correlate several overlapping AttributeList requests.
        ''' </summary>
        Public Overloads Sub AttributeListAsync(ByVal AttributeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' One cached delegate per operation avoids a new allocation on each asynchronous call.
            If (Me.AttributeListOperationCompleted Is Nothing) Then
                Me.AttributeListOperationCompleted = AddressOf Me.OnAttributeListOperationCompleted
            End If
            ' The argument order must match the blocking AttributeList call.
            Me.InvokeAsync("AttributeList", New Object() {AttributeID, strDealerCode}, Me.AttributeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnAttributeListOperationCompleted(ByVal arg As Object)
            ' Skips the work when AttributeListCompleted has no handlers.
            If (Not (Me.AttributeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raised event carries the full completion data for the handler to examine.
                RaiseEvent AttributeListCompleted(Me, New AttributeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Save operation taking a DataSet. The binding style is the same as AttributeCategorySave.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AttributeSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AttributeSave(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Serializes ds and the dealer code into the wrapped request. This call blocks until
            ' the service replies or an exception is thrown.
            Dim results() As Object = Me.Invoke("AttributeSave", New Object() {ds, strDealerCode})
            ' The caller receives the service's returned DataSet; ds itself is not reassigned
            ' here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state to the full overload.
        ''' </summary>
        Public Overloads Sub AttributeSaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            Me.AttributeSaveAsync(ds, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking save. Completion is reported through AttributeSaveCompleted.
        ''' </summary>
        Public Overloads Sub AttributeSaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily binds the completion handler on first use.
            If (Me.AttributeSaveOperationCompleted Is Nothing) Then
                Me.AttributeSaveOperationCompleted = AddressOf Me.OnAttributeSaveOperationCompleted
            End If
            ' The cached delegate is passed as the callback, and userState goes along unchanged.
            Me.InvokeAsync("AttributeSave", New Object() {ds, strDealerCode}, Me.AttributeSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnAttributeSaveOperationCompleted(ByVal arg As Object)
            ' The event args object is built only if AttributeSaveCompleted has at least one
            ' handler.
            If (Not (Me.AttributeSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled should be checked before the reply in Results is used.
                RaiseEvent AttributeSaveCompleted(Me, New AttributeSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here with three parameters. The wrapped request element carries three
        ''' children.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DefaultAddressList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DefaultAddressList(ByVal iObjectTypeID As Integer, ByVal iOwnerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Order matters: DefaultAddressList(2, 15, code) sends {2, 15, code}, so 2 is the
            ' object type and 15 the owner. Swapping the two integers at a call site compiles but
            ' queries a different record.
            Dim results() As Object = Me.Invoke("DefaultAddressList", New Object() {iObjectTypeID, iOwnerID, strDealerCode})
            ' Index 0 still holds the return value, even with three inputs, because none is ByRef.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all three values plus a Nothing state.
        ''' </summary>
        Public Overloads Sub DefaultAddressListAsync(ByVal iObjectTypeID As Integer, ByVal iOwnerID As Integer, ByVal strDealerCode As String)
            Me.DefaultAddressListAsync(iObjectTypeID, iOwnerID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The four-argument form carries the user state through to DefaultAddressListCompleted.
        ''' </summary>
        Public Overloads Sub DefaultAddressListAsync(ByVal iObjectTypeID As Integer, ByVal iOwnerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Caches the completion delegate on the first asynchronous call.
            If (Me.DefaultAddressListOperationCompleted Is Nothing) Then
                Me.DefaultAddressListOperationCompleted = AddressOf Me.OnDefaultAddressListOperationCompleted
            End If
            ' The three values must keep the same order as in the blocking method.
            Me.InvokeAsync("DefaultAddressList", New Object() {iObjectTypeID, iOwnerID, strDealerCode}, Me.DefaultAddressListOperationCompleted, userState)
        End Sub
        
        Private Sub OnDefaultAddressListOperationCompleted(ByVal arg As Object)
            ' No handler attached means the completion is ignored.
            If (Not (Me.DefaultAddressListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the protocol's completion data without changing it.
                RaiseEvent DefaultAddressListCompleted(Me, New DefaultAddressListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation name spelling ("Deliver", not "Delivery") must stay exactly as written
        ''' here, in the method name and in the Invoke string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeliverAddressLengthList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeliverAddressLengthList(ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' SupplierID fills the first request element, and the dealer code fills the second.
            Dim results() As Object = Me.Invoke("DeliverAddressLengthList", New Object() {SupplierID, strDealerCode})
            ' Returns the service's DataSet, or Nothing if the reply held no value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorter overload with no correlation state.
        ''' </summary>
        Public Overloads Sub DeliverAddressLengthListAsync(ByVal SupplierID As Integer, ByVal strDealerCode As String)
            Me.DeliverAddressLengthListAsync(SupplierID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passes the user state through to the completion event.
        ''' </summary>
        Public Overloads Sub DeliverAddressLengthListAsync(ByVal SupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' One-time creation of this operation's callback delegate.
            If (Me.DeliverAddressLengthListOperationCompleted Is Nothing) Then
                Me.DeliverAddressLengthListOperationCompleted = AddressOf Me.OnDeliverAddressLengthListOperationCompleted
            End If
            ' The argument array mirrors the blocking call.
            Me.InvokeAsync("DeliverAddressLengthList", New Object() {SupplierID, strDealerCode}, Me.DeliverAddressLengthListOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeliverAddressLengthListOperationCompleted(ByVal arg As Object)
            ' Event args are built only when a subscriber exists.
            If (Not (Me.DeliverAddressLengthListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the result, error, cancellation flag and state into the typed args.
                RaiseEvent DeliverAddressLengthListCompleted(Me, New DeliverAddressLengthListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Spelled "Delivery" here, unlike the list operation. Each string must match its own
        ''' server operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeliveryAddressLengthSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeliveryAddressLengthSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges is serialized as sent. The return value carries the service's reply.
            Dim results() As Object = Me.Invoke("DeliveryAddressLengthSave", New Object() {dsChanges, strDealerCode})
            ' The save's outcome reaches the caller only through this returned DataSet or a thrown
            ' exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub DeliveryAddressLengthSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.DeliveryAddressLengthSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking save. Failures surface in the completion event's Error.
        ''' </summary>
        Public Overloads Sub DeliveryAddressLengthSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Caches the delegate so repeated saves share one callback.
            If (Me.DeliveryAddressLengthSaveOperationCompleted Is Nothing) Then
                Me.DeliveryAddressLengthSaveOperationCompleted = AddressOf Me.OnDeliveryAddressLengthSaveOperationCompleted
            End If
            ' The same two values are sent in the same order as the blocking save.
            Me.InvokeAsync("DeliveryAddressLengthSave", New Object() {dsChanges, strDealerCode}, Me.DeliveryAddressLengthSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeliveryAddressLengthSaveOperationCompleted(ByVal arg As Object)
            ' Completion data is discarded when no one listens.
            If (Not (Me.DeliveryAddressLengthSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event with the proxy as sender.
                RaiseEvent DeliveryAddressLengthSaveCompleted(Me, New DeliveryAddressLengthSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same SupplierID and dealer-code pair as the list operation, but it is a
        ''' separate server operation with its own action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ViewDeliverAddressLength", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ViewDeliverAddressLength(ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The Invoke string must equal this method's name exactly.
            Dim results() As Object = Me.Invoke("ViewDeliverAddressLength", New Object() {SupplierID, strDealerCode})
            ' Single return value at index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub ViewDeliverAddressLengthAsync(ByVal SupplierID As Integer, ByVal strDealerCode As String)
            Me.ViewDeliverAddressLengthAsync(SupplierID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The user state identifies this request in ViewDeliverAddressLengthCompleted.
        ''' </summary>
        Public Overloads Sub ViewDeliverAddressLengthAsync(ByVal SupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily assigns the completion delegate.
            If (Me.ViewDeliverAddressLengthOperationCompleted Is Nothing) Then
                Me.ViewDeliverAddressLengthOperationCompleted = AddressOf Me.OnViewDeliverAddressLengthOperationCompleted
            End If
            ' Starts the request and returns at once.
            Me.InvokeAsync("ViewDeliverAddressLength", New Object() {SupplierID, strDealerCode}, Me.ViewDeliverAddressLengthOperationCompleted, userState)
        End Sub
        
        Private Sub OnViewDeliverAddressLengthOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field before building any args.
            If (Not (Me.ViewDeliverAddressLengthCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the raw completion fields wrapped in the typed args.
                RaiseEvent ViewDeliverAddressLengthCompleted(Me, New ViewDeliverAddressLengthCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lookup keyed by the sale order's identifier, using the same literal, wrapped binding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetSaleOrderDeliveryAddress", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSaleOrderDeliveryAddress(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' SaleOrderID is sent first and the dealer code second.
            Dim results() As Object = Me.Invoke("GetSaleOrderDeliveryAddress", New Object() {SaleOrderID, strDealerCode})
            ' Returns the DataSet from the first results slot.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with no correlation state.
        ''' </summary>
        Public Overloads Sub GetSaleOrderDeliveryAddressAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
            Me.GetSaleOrderDeliveryAddressAsync(SaleOrderID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passes the caller's state through to GetSaleOrderDeliveryAddressCompleted.
        ''' </summary>
        Public Overloads Sub GetSaleOrderDeliveryAddressAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created only once per proxy.
            If (Me.GetSaleOrderDeliveryAddressOperationCompleted Is Nothing) Then
                Me.GetSaleOrderDeliveryAddressOperationCompleted = AddressOf Me.OnGetSaleOrderDeliveryAddressOperationCompleted
            End If
            ' The asynchronous request uses the same argument order as the blocking version.
            Me.InvokeAsync("GetSaleOrderDeliveryAddress", New Object() {SaleOrderID, strDealerCode}, Me.GetSaleOrderDeliveryAddressOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSaleOrderDeliveryAddressOperationCompleted(ByVal arg As Object)
            ' Skips the completion when no handler is attached.
            If (Not (Me.GetSaleOrderDeliveryAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors and cancellation travel in these args rather than being thrown.
                RaiseEvent GetSaleOrderDeliveryAddressCompleted(Me, New GetSaleOrderDeliveryAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Last operation in this group. AddressID and the dealer code form the wrapped request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AddressList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddressList(ByVal AddressID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Positional packing: AddressList(42, code) sends {42, code}.
            Dim results() As Object = Me.Invoke("AddressList", New Object() {AddressID, strDealerCode})
            ' Casts the single returned value to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state.
        ''' </summary>
        Public Overloads Sub AddressListAsync(ByVal AddressID As Integer, ByVal strDealerCode As String)
            Me.AddressListAsync(AddressID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The user state comes back in AddressListCompleted for correlation.
        ''' </summary>
        Public Overloads Sub AddressListAsync(ByVal AddressID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the completion delegate on first use only.
            If (Me.AddressListOperationCompleted Is Nothing) Then
                Me.AddressListOperationCompleted = AddressOf Me.OnAddressListOperationCompleted
            End If
            ' The callback reached after this call is always OnAddressListOperationCompleted,
            ' through the cached delegate.
            Me.InvokeAsync("AddressList", New Object() {AddressID, strDealerCode}, Me.AddressListOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddressListOperationCompleted(ByVal arg As Object)
            ' No subscribers means no event args and no event.
            If (Not (Me.AddressListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Delivers the completion to AddressListCompleted handlers unchanged.
                RaiseEvent AddressListCompleted(Me, New AddressListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
