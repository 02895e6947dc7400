' Client-side SOAP proxy members that call supplier, supplier type, site, address, contact,
' e-business process, subsidy provider, duplicate-reference and employee category operations on a
' remote web service, and hand back the returned DataSet or Boolean. Most operations share one
' shape. A synchronous function serialises its arguments through Invoke and casts the first
' result. A short async overload forwards Nothing as user state. A full async overload lazily
' creates a completion callback and starts InvokeAsync. A private handler turns the completion
' data into a typed event. The callback fields and event delegate fields are per-instance state,
' shared by every async call of the same operation on this proxy, and every operation sends the
' dealer code as its final argument.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Forwards with Nothing as user state. Such calls may run side by side, but none can be
        ''' singled out by CancelAsync, and the completion event reports UserState as Nothing.
        ''' </summary>
        Public Overloads Sub SupplierContactWithAddressSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal SupplierId As Integer, ByVal strDealerCode As String)
            Me.SupplierContactWithAddressSaveAsync(dsChanges, SupplierId, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns as soon as the request is started. The outcome reaches callers only through the
        ''' SupplierContactWithAddressSaveCompleted event, so a caller that has not subscribed
        ''' beforehand never learns whether the save worked.
        ''' </summary>
        Public Overloads Sub SupplierContactWithAddressSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal SupplierId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Builds the completion delegate on the first async call only and keeps it in the
            ' instance field, so every later save on this proxy reuses the same callback.
            If (Me.SupplierContactWithAddressSaveOperationCompleted Is Nothing) Then
                Me.SupplierContactWithAddressSaveOperationCompleted = AddressOf Me.OnSupplierContactWithAddressSaveOperationCompleted
            End If
            ' InvokeAsync finds the operation's serialisation metadata by this name, so the string
            ' must match a service method declared on the proxy and the array must follow that
            ' method's parameter order. A non-null userState that is still in use by a call in
            ' progress on this proxy makes InvokeAsync throw instead of starting.
            Me.InvokeAsync("SupplierContactWithAddressSave", New Object() {dsChanges, SupplierId, strDealerCode}, Me.SupplierContactWithAddressSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs built by the base class once the request ends,
        ''' whether it succeeded, failed or was cancelled. It runs on the synchronization context
        ''' captured when InvokeAsync started, which in a Windows Forms client is the UI thread.
        ''' </summary>
        Private Sub OnSupplierContactWithAddressSaveOperationCompleted(ByVal arg As Object)
            ' SupplierContactWithAddressSaveCompletedEvent is the delegate field behind the event.
            ' When nothing is subscribed, the outcome, including any error, is discarded without
            ' notice.
            If (Not (Me.SupplierContactWithAddressSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four completion values are passed through untouched, so a SOAP fault or
                ' network failure reaches subscribers in the Error property rather than being
                ' thrown here.
                RaiseEvent SupplierContactWithAddressSaveCompleted(Me, New SupplierContactWithAddressSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped binding: the arguments travel as child elements of one wrapper
        ''' element named after the operation in the request namespace, and the first value is sent
        ''' as the SOAPAction header. Both must stay in step with what the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierSearch(ByVal sName As String, ByVal sReference As String, ByVal sAccountCode As String, ByVal bActive As Integer, ByVal iSupplierTypeID As Integer, ByVal iSupplierCategoryID As Integer, ByVal iCountryID As Integer, ByVal sTown As String, ByVal sPostCode As String, ByVal sProductCode As String, ByVal sProductName As String, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocks the calling thread until the response arrives, and throws on a SOAP fault or
            ' transport error. The 14 values are serialised in this order, which must track the
            ' parameter list exactly, so adding or reordering a filter means changing this array,
            ' the async overloads and the service together.
            Dim results() As Object = Me.Invoke("SupplierSearch", New Object() {sName, sReference, sAccountCode, bActive, iSupplierTypeID, iSupplierCategoryID, iCountryID, sTown, sPostCode, sProductCode, sProductName, ProductCategoryID, DepartmentID, strDealerCode})
            ' The wrapped response carries a single return value at index 0. If the service sends
            ' no DataSet, the cast yields Nothing rather than failing, so callers must check
            ' before binding it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same search without user state; the completed event is the only way this overload's
        ''' DataSet is delivered.
        ''' </summary>
        Public Overloads Sub SupplierSearchAsync(ByVal sName As String, ByVal sReference As String, ByVal sAccountCode As String, ByVal bActive As Integer, ByVal iSupplierTypeID As Integer, ByVal iSupplierCategoryID As Integer, ByVal iCountryID As Integer, ByVal sTown As String, ByVal sPostCode As String, ByVal sProductCode As String, ByVal sProductName As String, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal strDealerCode As String)
            Me.SupplierSearchAsync(sName, sReference, sAccountCode, bActive, iSupplierTypeID, iSupplierCategoryID, iCountryID, sTown, sPostCode, sProductCode, sProductName, ProductCategoryID, DepartmentID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the same 14 filters as SupplierSearch plus userState. That state comes back
        ''' unchanged in the completed event and lets a caller match each result to its request when
        ''' several searches overlap.
        ''' </summary>
        Public Overloads Sub SupplierSearchAsync(ByVal sName As String, ByVal sReference As String, ByVal sAccountCode As String, ByVal bActive As Integer, ByVal iSupplierTypeID As Integer, ByVal iSupplierCategoryID As Integer, ByVal iCountryID As Integer, ByVal sTown As String, ByVal sPostCode As String, ByVal sProductCode As String, ByVal sProductName As String, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' One callback per proxy instance, created on first use. Later searches share it, and
            ' only their userState tells their completions apart.
            If (Me.SupplierSearchOperationCompleted Is Nothing) Then
                Me.SupplierSearchOperationCompleted = AddressOf Me.OnSupplierSearchOperationCompleted
            End If
            ' The argument array must mirror the one in SupplierSearch, because InvokeAsync reads
            ' the serialisation layout from that method's declaration by name.
            Me.InvokeAsync("SupplierSearch", New Object() {sName, sReference, sAccountCode, bActive, iSupplierTypeID, iSupplierCategoryID, iCountryID, sTown, sPostCode, sProductCode, sProductName, ProductCategoryID, DepartmentID, strDealerCode}, Me.SupplierSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path shared by both SupplierSearchAsync overloads, called by the base class
        ''' after the search finishes, fails or is cancelled.
        ''' </summary>
        Private Sub OnSupplierSearchOperationCompleted(ByVal arg As Object)
            ' Raises only when a handler is attached; a search result that nobody listens for is
            ' lost.
            If (Not (Me.SupplierSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is handed over whole, and the typed event-args object
                ' receives it without it being unpacked here.
                RaiseEvent SupplierSearchCompleted(Me, New SupplierSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding and namespaces as the other operations; only the SOAPAction and the
        ''' operation name differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierSearchForSetup", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierSearchForSetup(ByVal SearchString As String, ByVal bActive As Integer, ByVal iSupplierTypeID As Integer, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Takes one SearchString where SupplierSearch takes separate name, reference and
            ' account code strings. The six values go out in declaration order, and the call
            ' blocks until a DataSet returns or an exception is thrown.
            Dim results() As Object = Me.Invoke("SupplierSearchForSetup", New Object() {SearchString, bActive, iSupplierTypeID, ProductCategoryID, DepartmentID, strDealerCode})
            ' A null first result casts to Nothing, so a caller binding it directly must check
            ' first.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing, so overlapping setup searches started this way cannot be
        ''' cancelled one by one.
        ''' </summary>
        Public Overloads Sub SupplierSearchForSetupAsync(ByVal SearchString As String, ByVal bActive As Integer, ByVal iSupplierTypeID As Integer, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal strDealerCode As String)
            Me.SupplierSearchForSetupAsync(SearchString, bActive, iSupplierTypeID, ProductCategoryID, DepartmentID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the setup search without blocking; the result arrives only through
        ''' SupplierSearchForSetupCompleted.
        ''' </summary>
        Public Overloads Sub SupplierSearchForSetupAsync(ByVal SearchString As String, ByVal bActive As Integer, ByVal iSupplierTypeID As Integer, ByVal ProductCategoryID As Integer, ByVal DepartmentID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The field stays Nothing until the first async setup search on this instance, and is
            ' then reused.
            If (Me.SupplierSearchForSetupOperationCompleted Is Nothing) Then
                Me.SupplierSearchForSetupOperationCompleted = AddressOf Me.OnSupplierSearchForSetupOperationCompleted
            End If
            ' Sends the same six values in the same order as the synchronous call, which supplies
            ' the metadata InvokeAsync looks up by this name.
            Me.InvokeAsync("SupplierSearchForSetup", New Object() {SearchString, bActive, iSupplierTypeID, ProductCategoryID, DepartmentID, strDealerCode}, Me.SupplierSearchForSetupOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base-class completion data into SupplierSearchForSetupCompletedEventArgs
        ''' for subscribers.
        ''' </summary>
        Private Sub OnSupplierSearchForSetupOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached, so an error from an unobserved call never
            ' surfaces.
            If (Not (Me.SupplierSearchForSetupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is set when the call was stopped through CancelAsync with its
                ' userState; Error and Results are forwarded exactly as received.
                RaiseEvent SupplierSearchForSetupCompleted(Me, New SupplierSearchForSetupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The id and the dealer code become two child elements of the request wrapper, named after
        ''' the parameters below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierTypeList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The id goes first and the dealer code second, matching the declared parameter order
            ' that the serialiser relies on.
            Dim results() As Object = Me.Invoke("SupplierTypeList", New Object() {iID, strDealerCode})
            ' Returns the DataSet from the single-entry results array, or Nothing if the service
            ' sent none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SupplierTypeListAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            Me.SupplierTypeListAsync(iID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of SupplierTypeList; completion is reported only through
        ''' SupplierTypeListCompleted.
        ''' </summary>
        Public Overloads Sub SupplierTypeListAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SupplierTypeListOperationCompleted Is Nothing) Then
                Me.SupplierTypeListOperationCompleted = AddressOf Me.OnSupplierTypeListOperationCompleted
            End If
            Me.InvokeAsync("SupplierTypeList", New Object() {iID, strDealerCode}, Me.SupplierTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.SupplierTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data so subscribers can read the listed types or the Error
                ' set by a failed call.
                RaiseEvent SupplierTypeListCompleted(Me, New SupplierTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierSiteList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierSiteList(ByVal intSupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' intSupplierID is sent as the first element and the dealer code as the second, in the
            ' order of the declared parameters.
            Dim results() As Object = Me.Invoke("SupplierSiteList", New Object() {intSupplierID, strDealerCode})
            ' A missing return value becomes Nothing here instead of an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SupplierSiteListAsync(ByVal intSupplierID As Integer, ByVal strDealerCode As String)
            Me.SupplierSiteListAsync(intSupplierID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the site list request in the background; the callback field is created once and
        ''' shared by later calls.
        ''' </summary>
        Public Overloads Sub SupplierSiteListAsync(ByVal intSupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SupplierSiteListOperationCompleted Is Nothing) Then
                Me.SupplierSiteListOperationCompleted = AddressOf Me.OnSupplierSiteListOperationCompleted
            End If
            Me.InvokeAsync("SupplierSiteList", New Object() {intSupplierID, strDealerCode}, Me.SupplierSiteListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierSiteListOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event and no error reported for this request.
            If (Not (Me.SupplierSiteListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupplierSiteListCompleted(Me, New SupplierSiteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierTypeSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierTypeSave(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The whole DataSet is serialised into the request along with its schema, and the
            ' service answers with another DataSet, so a large ds enlarges both the request and
            ' the response.
            Dim results() As Object = Me.Invoke("SupplierTypeSave", New Object() {ds, strDealerCode})
            ' The returned DataSet is a new object deserialised from the response, not the ds that
            ' was passed in; callers wanting the values as saved must read this one.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SupplierTypeSaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SupplierTypeSaveAsync(ds, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async save. Its result DataSet arrives later through SupplierTypeSaveCompleted, and its
        ''' failure, if any, arrives in that event's Error.
        ''' </summary>
        Public Overloads Sub SupplierTypeSaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SupplierTypeSaveOperationCompleted Is Nothing) Then
                Me.SupplierTypeSaveOperationCompleted = AddressOf Me.OnSupplierTypeSaveOperationCompleted
            End If
            Me.InvokeAsync("SupplierTypeSave", New Object() {ds, strDealerCode}, Me.SupplierTypeSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierTypeSaveOperationCompleted(ByVal arg As Object)
            ' Without a handler, the outcome of the save, success or failure, is silently dropped.
            If (Not (Me.SupplierTypeSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupplierTypeSaveCompleted(Me, New SupplierTypeSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierAddressList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierAddressList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the id then the dealer code and blocks until the address DataSet or a fault
            ' comes back.
            Dim results() As Object = Me.Invoke("SupplierAddressList", New Object() {iID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SupplierAddressListAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            Me.SupplierAddressListAsync(iID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Background form of SupplierAddressList; the userState returns in the completed event to
        ''' identify the request.
        ''' </summary>
        Public Overloads Sub SupplierAddressListAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SupplierAddressListOperationCompleted Is Nothing) Then
                Me.SupplierAddressListOperationCompleted = AddressOf Me.OnSupplierAddressListOperationCompleted
            End If
            Me.InvokeAsync("SupplierAddressList", New Object() {iID, strDealerCode}, Me.SupplierAddressListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierAddressListOperationCompleted(ByVal arg As Object)
            ' Raises SupplierAddressListCompleted only for attached handlers; an unobserved result
            ' is discarded.
            If (Not (Me.SupplierAddressListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupplierAddressListCompleted(Me, New SupplierAddressListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierContactList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierContactList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocking call with the same two-argument layout as SupplierAddressList, differing
            ' only in operation name and SOAPAction.
            Dim results() As Object = Me.Invoke("SupplierContactList", New Object() {iID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SupplierContactListAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            Me.SupplierContactListAsync(iID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the contact list request; a non-null userState must not already belong to a call
        ''' still running on this proxy.
        ''' </summary>
        Public Overloads Sub SupplierContactListAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SupplierContactListOperationCompleted Is Nothing) Then
                Me.SupplierContactListOperationCompleted = AddressOf Me.OnSupplierContactListOperationCompleted
            End If
            Me.InvokeAsync("SupplierContactList", New Object() {iID, strDealerCode}, Me.SupplierContactListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierContactListOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions, including failed ones, produce no event.
            If (Not (Me.SupplierContactListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupplierContactListCompleted(Me, New SupplierContactListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierListForeBusinessProcess", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierListForeBusinessProcess(ByVal strDealerCode As String) As System.Data.DataSet
            ' Only the dealer code is sent, as a one-element array, since the operation declares
            ' no other parameter.
            Dim results() As Object = Me.Invoke("SupplierListForeBusinessProcess", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SupplierListForeBusinessProcessAsync(ByVal strDealerCode As String)
            Me.SupplierListForeBusinessProcessAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Background form taking only the dealer code and optional user state.
        ''' </summary>
        Public Overloads Sub SupplierListForeBusinessProcessAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SupplierListForeBusinessProcessOperationCompleted Is Nothing) Then
                Me.SupplierListForeBusinessProcessOperationCompleted = AddressOf Me.OnSupplierListForeBusinessProcessOperationCompleted
            End If
            Me.InvokeAsync("SupplierListForeBusinessProcess", New Object() {strDealerCode}, Me.SupplierListForeBusinessProcessOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierListForeBusinessProcessOperationCompleted(ByVal arg As Object)
            ' Drops the outcome when nobody has subscribed to
            ' SupplierListForeBusinessProcessCompleted.
            If (Not (Me.SupplierListForeBusinessProcessCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupplierListForeBusinessProcessCompleted(Me, New SupplierListForeBusinessProcessCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EBusinessProcessListWithSupplierType", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EBusinessProcessListWithSupplierType(ByVal EBusinessProcessID As Integer, ByVal SupplierType As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Three values go out in the order process id, supplier type, dealer code; swapping
            ' the two integers would still serialise without error but send each value under the
            ' other's element.
            Dim results() As Object = Me.Invoke("EBusinessProcessListWithSupplierType", New Object() {EBusinessProcessID, SupplierType, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub EBusinessProcessListWithSupplierTypeAsync(ByVal EBusinessProcessID As Integer, ByVal SupplierType As Integer, ByVal strDealerCode As String)
            Me.EBusinessProcessListWithSupplierTypeAsync(EBusinessProcessID, SupplierType, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback field is filled lazily and then shared by all later calls of this operation
        ''' on the instance.
        ''' </summary>
        Public Overloads Sub EBusinessProcessListWithSupplierTypeAsync(ByVal EBusinessProcessID As Integer, ByVal SupplierType As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.EBusinessProcessListWithSupplierTypeOperationCompleted Is Nothing) Then
                Me.EBusinessProcessListWithSupplierTypeOperationCompleted = AddressOf Me.OnEBusinessProcessListWithSupplierTypeOperationCompleted
            End If
            Me.InvokeAsync("EBusinessProcessListWithSupplierType", New Object() {EBusinessProcessID, SupplierType, strDealerCode}, Me.EBusinessProcessListWithSupplierTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnEBusinessProcessListWithSupplierTypeOperationCompleted(ByVal arg As Object)
            ' Raises the completed event only for attached handlers; otherwise the result is lost.
            If (Not (Me.EBusinessProcessListWithSupplierTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EBusinessProcessListWithSupplierTypeCompleted(Me, New EBusinessProcessListWithSupplierTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpfrontSubsidyClaimServiceProviderList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpfrontSubsidyClaimServiceProviderList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Another single-argument call: the dealer code is the only value in the request
            ' wrapper.
            Dim results() As Object = Me.Invoke("UpfrontSubsidyClaimServiceProviderList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub UpfrontSubsidyClaimServiceProviderListAsync(ByVal strDealerCode As String)
            Me.UpfrontSubsidyClaimServiceProviderListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the provider list request without blocking; completion is reported through the
        ''' matching event.
        ''' </summary>
        Public Overloads Sub UpfrontSubsidyClaimServiceProviderListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.UpfrontSubsidyClaimServiceProviderListOperationCompleted Is Nothing) Then
                Me.UpfrontSubsidyClaimServiceProviderListOperationCompleted = AddressOf Me.OnUpfrontSubsidyClaimServiceProviderListOperationCompleted
            End If
            Me.InvokeAsync("UpfrontSubsidyClaimServiceProviderList", New Object() {strDealerCode}, Me.UpfrontSubsidyClaimServiceProviderListOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpfrontSubsidyClaimServiceProviderListOperationCompleted(ByVal arg As Object)
            ' An unobserved completion, successful or not, is discarded here.
            If (Not (Me.UpfrontSubsidyClaimServiceProviderListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpfrontSubsidyClaimServiceProviderListCompleted(Me, New UpfrontSubsidyClaimServiceProviderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckDuplicateSupplierReference", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckDuplicateSupplierReference(ByVal SupplierID As Integer, ByVal SuppRef As String, ByVal strDealerCode As String) As Boolean
            ' Sends SupplierID, SuppRef and the dealer code in that order and blocks for the
            ' answer.
            Dim results() As Object = Me.Invoke("CheckDuplicateSupplierReference", New Object() {SupplierID, SuppRef, strDealerCode})
            ' Converting an Object that is Nothing to Boolean yields False, so a missing return
            ' value reads as False rather than raising an error.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub CheckDuplicateSupplierReferenceAsync(ByVal SupplierID As Integer, ByVal SuppRef As String, ByVal strDealerCode As String)
            Me.CheckDuplicateSupplierReferenceAsync(SupplierID, SuppRef, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Background form of the duplicate-reference check; the Boolean result arrives through
        ''' CheckDuplicateSupplierReferenceCompleted.
        ''' </summary>
        Public Overloads Sub CheckDuplicateSupplierReferenceAsync(ByVal SupplierID As Integer, ByVal SuppRef As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CheckDuplicateSupplierReferenceOperationCompleted Is Nothing) Then
                Me.CheckDuplicateSupplierReferenceOperationCompleted = AddressOf Me.OnCheckDuplicateSupplierReferenceOperationCompleted
            End If
            Me.InvokeAsync("CheckDuplicateSupplierReference", New Object() {SupplierID, SuppRef, strDealerCode}, Me.CheckDuplicateSupplierReferenceOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckDuplicateSupplierReferenceOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the check's answer and any error are dropped.
            If (Not (Me.CheckDuplicateSupplierReferenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the Boolean at index 0 for the typed event args, alongside
                ' Error, Cancelled and the caller's userState.
                RaiseEvent CheckDuplicateSupplierReferenceCompleted(Me, New CheckDuplicateSupplierReferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeCategoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeCategoryList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Only the dealer code is sent, and the call blocks until the category DataSet or a
            ' fault returns.
            Dim results() As Object = Me.Invoke("EmployeeCategoryList", New Object() {strDealerCode})
            ' A null first result casts to Nothing rather than throwing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state, so the completed event cannot tell overlapping
        ''' calls apart.
        ''' </summary>
        Public Overloads Sub EmployeeCategoryListAsync(ByVal strDealerCode As String)
            Me.EmployeeCategoryListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the completion callback on first use, then starts the request with the
        ''' dealer code and the caller's userState.
        ''' </summary>
        Public Overloads Sub EmployeeCategoryListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.EmployeeCategoryListOperationCompleted Is Nothing) Then
                Me.EmployeeCategoryListOperationCompleted = AddressOf Me.OnEmployeeCategoryListOperationCompleted
            End If
            Me.InvokeAsync("EmployeeCategoryList", New Object() {strDealerCode}, Me.EmployeeCategoryListOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
