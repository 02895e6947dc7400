' Client-side proxy calls for a group of SOAP operations that list trackable items and product
' availability, each returning a DataSet from the remote wsMain service. Every operation comes as
' one blocking call plus two asynchronous overloads and, for most of them, a private completion
' handler. The blocking call packs its arguments into an object array for Invoke and casts the
' first result. The asynchronous overloads lazily create a shared SendOrPostCallback, pass it to
' InvokeAsync, and the handler turns the raw InvokeCompletedEventArgs into a typed event. The four
' TrackableItemList overloads are kept apart on the wire by their MessageName values
' TrackableItemList1 to TrackableItemList4.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these fields caches the completion delegate for one operation. It stays Nothing
        ''' until that operation's first asynchronous call, then the same delegate is reused by
        ''' every later call on this proxy instance.
        ''' </summary>
        Private SimCardTrackableItemListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PINTrackableItemListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TrackableItemListForSiteDispatchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListWithNumberOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TrackableItemListForConnectionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TrackableItemList1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private TrackableItemList2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private TrackableItemListLargeStockOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TrackableItemList3OperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProductAvailabilityListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Unlike the other delegate fields, this one is assigned only by TrackableItemList4Async;
        ''' no handler method for it appears in this file.
        ''' </summary>
        Private TrackableItemList4OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The SOAP action URI identifies the operation to the server. Literal use with the Wrapped
        ''' style means the four parameters travel as child elements of one request element named
        ''' after the operation, in the namespace given here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SimCardTrackableItemList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SimCardTrackableItemList(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks until the response arrives. It serializes the array by position
            ' against this method's parameter list, so the array order must match the signature
            ' exactly. A SOAP fault from the server surfaces here as a SoapException.
            Dim results() As Object = Me.Invoke("SimCardTrackableItemList", New Object() {SiteID, LocationID, ConnectionDefinitionID, strDealerCode})
            ' Element zero of the results holds the operation's return value. A Nothing result
            ' passes through CType as Nothing, and any non-DataSet value throws
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This convenience overload forwards to the full overload with Nothing as userState, so a
        ''' completion handler cannot tell concurrent calls made this way apart by their state.
        ''' </summary>
        Public Overloads Sub SimCardTrackableItemListAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal strDealerCode As String)
            Me.SimCardTrackableItemListAsync(SiteID, LocationID, ConnectionDefinitionID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call and returns at once. The outcome arrives later through
        ''' OnSimCardTrackableItemListOperationCompleted, and userState comes back unchanged in the
        ''' event args so callers can match each response to its request.
        ''' </summary>
        Public Overloads Sub SimCardTrackableItemListAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The Is Nothing test creates the delegate only on the first asynchronous call; every
            ' later call reuses the cached instance.
            If (Me.SimCardTrackableItemListOperationCompleted Is Nothing) Then
                Me.SimCardTrackableItemListOperationCompleted = AddressOf Me.OnSimCardTrackableItemListOperationCompleted
            End If
            ' InvokeAsync uses the same operation name and argument order as the blocking call and
            ' hands the cached delegate to the protocol, which calls it when the exchange ends.
            Me.InvokeAsync("SimCardTrackableItemList", New Object() {SiteID, LocationID, ConnectionDefinitionID, strDealerCode}, Me.SimCardTrackableItemListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the protocol's raw completion object and re-raises it as the typed
        ''' SimCardTrackableItemListCompleted event.
        ''' </summary>
        Private Sub OnSimCardTrackableItemListOperationCompleted(ByVal arg As Object)
            ' In VB an event named X has a hidden backing field XEvent. When no handler is
            ' attached, the field is Nothing and the outcome is dropped, including any Error.
            If (Not (Me.SimCardTrackableItemListCompletedEvent) Is Nothing) Then
                ' The protocol always passes an InvokeCompletedEventArgs here, even though the
                ' delegate signature only promises Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args. A
                ' handler should check Error and Cancelled before it relies on the results.
                RaiseEvent SimCardTrackableItemListCompleted(Me, New SimCardTrackableItemListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape and argument list as SimCardTrackableItemList, but it sends its own SOAP
        ''' action, so the server runs a different operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PINTrackableItemList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PINTrackableItemList(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The four arguments go in the same positional order as the parameters. Changing that
            ' order would send values under the wrong element names.
            Dim results() As Object = Me.Invoke("PINTrackableItemList", New Object() {SiteID, LocationID, ConnectionDefinitionID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub PINTrackableItemListAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal strDealerCode As String)
            Me.PINTrackableItemListAsync(SiteID, LocationID, ConnectionDefinitionID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' It caches the delegate on first use, then starts the exchange without blocking.
        ''' </summary>
        Public Overloads Sub PINTrackableItemListAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PINTrackableItemListOperationCompleted Is Nothing) Then
                Me.PINTrackableItemListOperationCompleted = AddressOf Me.OnPINTrackableItemListOperationCompleted
            End If
            Me.InvokeAsync("PINTrackableItemList", New Object() {SiteID, LocationID, ConnectionDefinitionID, strDealerCode}, Me.PINTrackableItemListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' With no subscriber nothing is raised. Otherwise the raw args are wrapped into
        ''' PINTrackableItemListCompletedEventArgs.
        ''' </summary>
        Private Sub OnPINTrackableItemListOperationCompleted(ByVal arg As Object)
            If (Not (Me.PINTrackableItemListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PINTrackableItemListCompleted(Me, New PINTrackableItemListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes six arguments, adding ProductID, ItemStatusID and the transfer identifier
        ''' mintStockTransferID to the site and location, with the dealer code last.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForSiteDispatch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableItemListForSiteDispatch(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal mintStockTransferID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' mintStockTransferID is passed fifth, matching its position in the signature. The
            ' server receives it under the element name mintStockTransferID as written.
            Dim results() As Object = Me.Invoke("TrackableItemListForSiteDispatch", New Object() {SiteID, LocationID, ProductID, ItemStatusID, mintStockTransferID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub TrackableItemListForSiteDispatchAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal mintStockTransferID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState.
            Me.TrackableItemListForSiteDispatchAsync(SiteID, LocationID, ProductID, ItemStatusID, mintStockTransferID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub TrackableItemListForSiteDispatchAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal mintStockTransferID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy, one-time creation of the completion delegate for this operation.
            If (Me.TrackableItemListForSiteDispatchOperationCompleted Is Nothing) Then
                Me.TrackableItemListForSiteDispatchOperationCompleted = AddressOf Me.OnTrackableItemListForSiteDispatchOperationCompleted
            End If
            Me.InvokeAsync("TrackableItemListForSiteDispatch", New Object() {SiteID, LocationID, ProductID, ItemStatusID, mintStockTransferID, strDealerCode}, Me.TrackableItemListForSiteDispatchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises TrackableItemListForSiteDispatchCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnTrackableItemListForSiteDispatchOperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableItemListForSiteDispatchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TrackableItemListForSiteDispatchCompleted(Me, New TrackableItemListForSiteDispatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike its neighbours, this operation is keyed first by TrackableItemID rather than
        ''' SiteID and takes five arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListWithNumber", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListWithNumber(ByVal TrackableItemID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The positional order, starting with TrackableItemID, must match the server's
            ' expected parameter order.
            Dim results() As Object = Me.Invoke("ListWithNumber", New Object() {TrackableItemID, LocationID, ProductID, ItemStatusID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ListWithNumberAsync(ByVal TrackableItemID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal strDealerCode As String)
            Me.ListWithNumberAsync(TrackableItemID, LocationID, ProductID, ItemStatusID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState is handed back in ListWithNumberCompletedEventArgs.UserState when the call
        ''' ends.
        ''' </summary>
        Public Overloads Sub ListWithNumberAsync(ByVal TrackableItemID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ListWithNumberOperationCompleted Is Nothing) Then
                Me.ListWithNumberOperationCompleted = AddressOf Me.OnListWithNumberOperationCompleted
            End If
            Me.InvokeAsync("ListWithNumber", New Object() {TrackableItemID, LocationID, ProductID, ItemStatusID, strDealerCode}, Me.ListWithNumberOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the raw completion into ListWithNumberCompleted for subscribers.
        ''' </summary>
        Private Sub OnListWithNumberOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListWithNumberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListWithNumberCompleted(Me, New ListWithNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes six arguments, with ConnectionID in fifth place, and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForConnection", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableItemListForConnection(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal ConnectionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' ConnectionID sits fifth in the array, in the same slot used by mintStockTransferID
            ' and SaleOrderID in the sibling operations.
            Dim results() As Object = Me.Invoke("TrackableItemListForConnection", New Object() {SiteID, LocationID, ProductID, ItemStatusID, ConnectionID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub TrackableItemListForConnectionAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal ConnectionID As Integer, ByVal strDealerCode As String)
            Me.TrackableItemListForConnectionAsync(SiteID, LocationID, ProductID, ItemStatusID, ConnectionID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub TrackableItemListForConnectionAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal ConnectionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates and caches the delegate the first time this operation runs asynchronously.
            If (Me.TrackableItemListForConnectionOperationCompleted Is Nothing) Then
                Me.TrackableItemListForConnectionOperationCompleted = AddressOf Me.OnTrackableItemListForConnectionOperationCompleted
            End If
            Me.InvokeAsync("TrackableItemListForConnection", New Object() {SiteID, LocationID, ProductID, ItemStatusID, ConnectionID, strDealerCode}, Me.TrackableItemListForConnectionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the outcome into TrackableItemListForConnectionCompletedEventArgs when someone is
        ''' listening.
        ''' </summary>
        Private Sub OnTrackableItemListForConnectionOperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableItemListForConnectionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TrackableItemListForConnectionCompleted(Me, New TrackableItemListForConnectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' First TrackableItemList overload. MessageName TrackableItemList1 gives it a distinct
        ''' identity for the protocol, while the SOAP action and the request and response element
        ''' names say TrackableItemListBySaleOrder. The return value is read from the
        ''' TrackableItemListBySaleOrderResult element.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="TrackableItemList1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListBySaleOrder", RequestElementName:="TrackableItemListBySaleOrder", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="TrackableItemListBySaleOrderResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function TrackableItemList(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("TrackableItemListBySaleOrderResult")> System.Data.DataSet
            ' Invoke is given the MessageName TrackableItemList1, not the VB name
            ' TrackableItemList. That is how the protocol picks this overload's metadata, so this
            ' string and the attribute must change together.
            Dim results() As Object = Me.Invoke("TrackableItemList1", New Object() {SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The asynchronous methods are named after the MessageName rather than the VB method name.
        ''' </summary>
        Public Overloads Sub TrackableItemList1Async(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
            Me.TrackableItemList1Async(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares TrackableItemList1OperationCompleted across all calls, and uses the same
        ''' MessageName string as the blocking overload.
        ''' </summary>
        Public Overloads Sub TrackableItemList1Async(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TrackableItemList1OperationCompleted Is Nothing) Then
                Me.TrackableItemList1OperationCompleted = AddressOf Me.OnTrackableItemList1OperationCompleted
            End If
            Me.InvokeAsync("TrackableItemList1", New Object() {SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, strDealerCode}, Me.TrackableItemList1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises TrackableItemList1Completed, named after the MessageName, when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnTrackableItemList1OperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableItemList1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TrackableItemList1Completed(Me, New TrackableItemList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Second TrackableItemList overload, told apart by MessageName TrackableItemList2 and sent
        ''' as TrackableItemListBySaleOrderForDespatch. It adds TrackableItemId and the scanned text
        ''' sScanText. A call with eight arguments, such as (1, 2, 3, 4, 5, 6, "scan", "D"), binds
        ''' here because no other overload takes eight.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="TrackableItemList2"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListBySaleOrderForDespatch", RequestElementName:="TrackableItemListBySaleOrderForDespatch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="TrackableItemListBySaleOrderForDespatchResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function TrackableItemList(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal TrackableItemId As Integer, ByVal sScanText As String, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("TrackableItemListBySaleOrderForDespatchResult")> System.Data.DataSet
            ' The eight values go in signature order, with sScanText seventh and the dealer code
            ' last.
            Dim results() As Object = Me.Invoke("TrackableItemList2", New Object() {SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, TrackableItemId, sScanText, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub TrackableItemList2Async(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal TrackableItemId As Integer, ByVal sScanText As String, ByVal strDealerCode As String)
            Me.TrackableItemList2Async(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, TrackableItemId, sScanText, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegate, then starts the TrackableItemList2 exchange without blocking.
        ''' </summary>
        Public Overloads Sub TrackableItemList2Async(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal TrackableItemId As Integer, ByVal sScanText As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TrackableItemList2OperationCompleted Is Nothing) Then
                Me.TrackableItemList2OperationCompleted = AddressOf Me.OnTrackableItemList2OperationCompleted
            End If
            Me.InvokeAsync("TrackableItemList2", New Object() {SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, TrackableItemId, sScanText, strDealerCode}, Me.TrackableItemList2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for TrackableItemList2, raised only if a subscriber exists.
        ''' </summary>
        Private Sub OnTrackableItemList2OperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableItemList2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TrackableItemList2Completed(Me, New TrackableItemList2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has exactly the same parameter list as TrackableItemList2. Because it has its own method
        ''' name and SOAP action, it is a separate operation and does not compete with that
        ''' overload.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListLargeStock", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableItemListLargeStock(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal TrackableItemId As Integer, ByVal sScanText As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sent under the plain name TrackableItemListLargeStock, since this method has no
            ' MessageName override.
            Dim results() As Object = Me.Invoke("TrackableItemListLargeStock", New Object() {SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, TrackableItemId, sScanText, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub TrackableItemListLargeStockAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal TrackableItemId As Integer, ByVal sScanText As String, ByVal strDealerCode As String)
            Me.TrackableItemListLargeStockAsync(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, TrackableItemId, sScanText, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily builds the completion delegate, then starts the asynchronous call.
        ''' </summary>
        Public Overloads Sub TrackableItemListLargeStockAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal TrackableItemId As Integer, ByVal sScanText As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TrackableItemListLargeStockOperationCompleted Is Nothing) Then
                Me.TrackableItemListLargeStockOperationCompleted = AddressOf Me.OnTrackableItemListLargeStockOperationCompleted
            End If
            Me.InvokeAsync("TrackableItemListLargeStock", New Object() {SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, TrackableItemId, sScanText, strDealerCode}, Me.TrackableItemListLargeStockOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes the raw outcome on as TrackableItemListLargeStockCompleted when handled.
        ''' </summary>
        Private Sub OnTrackableItemListLargeStockOperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableItemListLargeStockCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TrackableItemListLargeStockCompleted(Me, New TrackableItemListLargeStockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Third TrackableItemList overload. The attribute order differs from the other overloads
        ''' but has no effect. It sends TrackableItemListBySaleOrderWithTrackables and returns the
        ''' TrackableItemListBySaleOrderWithTrackablesResult element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListBySaleOrderWithTrackables", _
            RequestElementName:="TrackableItemListBySaleOrderWithTrackables", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="TrackableItemListBySaleOrderWithTrackablesResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.WebMethodAttribute(MessageName:="TrackableItemList3")>  _
        Public Overloads Function TrackableItemList(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal bWithTrackables As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("TrackableItemListBySaleOrderWithTrackablesResult")> System.Data.DataSet
            ' The Boolean in sixth place separates this overload from TrackableItemList1. A call
            ' with (1, 2, 3, 4, 5, True, "D") binds here, while (1, 2, 3, 4, 5, "D") binds
            ' TrackableItemList1. The Boolean is serialized as an XML boolean.
            Dim results() As Object = Me.Invoke("TrackableItemList3", New Object() {SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, bWithTrackables, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub TrackableItemList3Async(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal bWithTrackables As Boolean, ByVal strDealerCode As String)
            Me.TrackableItemList3Async(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, bWithTrackables, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the completion delegate on the first call and reuses it for all later calls.
        ''' </summary>
        Public Overloads Sub TrackableItemList3Async(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderID As Integer, ByVal bWithTrackables As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TrackableItemList3OperationCompleted Is Nothing) Then
                Me.TrackableItemList3OperationCompleted = AddressOf Me.OnTrackableItemList3OperationCompleted
            End If
            Me.InvokeAsync("TrackableItemList3", New Object() {SiteID, LocationID, ProductID, ItemStatusID, SaleOrderID, bWithTrackables, strDealerCode}, Me.TrackableItemList3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises TrackableItemList3Completed with the wrapped outcome when a handler is attached.
        ''' </summary>
        Private Sub OnTrackableItemList3OperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableItemList3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TrackableItemList3Completed(Me, New TrackableItemList3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here that takes arrays: ProductIDs and TrackableItemIDs are each
        ''' serialized as a sequence of integers, with the site and sale order identifiers beside
        ''' them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductAvailabilityList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductAvailabilityList(ByVal iSiteID As Integer, ByVal ProductIDs() As Integer, ByVal TrackableItemIDs() As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Each array is placed as a single element of the argument array. Invoke does not
            ' flatten it, so it still lines up with its own parameter position.
            Dim results() As Object = Me.Invoke("ProductAvailabilityList", New Object() {iSiteID, ProductIDs, TrackableItemIDs, iSaleOrderID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductAvailabilityListAsync(ByVal iSiteID As Integer, ByVal ProductIDs() As Integer, ByVal TrackableItemIDs() As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String)
            Me.ProductAvailabilityListAsync(iSiteID, ProductIDs, TrackableItemIDs, iSaleOrderID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same lazy-delegate-then-InvokeAsync pattern, passing both arrays through unchanged.
        ''' </summary>
        Public Overloads Sub ProductAvailabilityListAsync(ByVal iSiteID As Integer, ByVal ProductIDs() As Integer, ByVal TrackableItemIDs() As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductAvailabilityListOperationCompleted Is Nothing) Then
                Me.ProductAvailabilityListOperationCompleted = AddressOf Me.OnProductAvailabilityListOperationCompleted
            End If
            Me.InvokeAsync("ProductAvailabilityList", New Object() {iSiteID, ProductIDs, TrackableItemIDs, iSaleOrderID, strDealerCode}, Me.ProductAvailabilityListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the outcome into ProductAvailabilityListCompletedEventArgs for any subscriber.
        ''' </summary>
        Private Sub OnProductAvailabilityListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductAvailabilityListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductAvailabilityListCompleted(Me, New ProductAvailabilityListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fourth TrackableItemList overload. It takes only a format number string and the dealer
        ''' code, is identified by MessageName TrackableItemList4, and is sent as
        ''' TrackableItemListByFormat.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListByFormat", RequestElementName:="TrackableItemListByFormat", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="TrackableItemListByFormatResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.WebMethodAttribute(MessageName:="TrackableItemList4")>  _
        Public Overloads Function TrackableItemList(ByVal sTrackableFormatNumber As String, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("TrackableItemListByFormatResult")> System.Data.DataSet
            ' A call with two strings can only bind this overload, because every other
            ' TrackableItemList overload starts with integers.
            Dim results() As Object = Me.Invoke("TrackableItemList4", New Object() {sTrackableFormatNumber, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub TrackableItemList4Async(ByVal sTrackableFormatNumber As String, ByVal strDealerCode As String)
            Me.TrackableItemList4Async(sTrackableFormatNumber, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches a delegate that routes completion to OnTrackableItemList4OperationCompleted, then
        ''' starts the TrackableItemList4 exchange.
        ''' </summary>
        Public Overloads Sub TrackableItemList4Async(ByVal sTrackableFormatNumber As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TrackableItemList4OperationCompleted Is Nothing) Then
                Me.TrackableItemList4OperationCompleted = AddressOf Me.OnTrackableItemList4OperationCompleted
            End If
            ' The MessageName string TrackableItemList4 is used here too, so the protocol resolves
            ' the same metadata as the blocking overload.
            Me.InvokeAsync("TrackableItemList4", New Object() {sTrackableFormatNumber, strDealerCode}, Me.TrackableItemList4OperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
