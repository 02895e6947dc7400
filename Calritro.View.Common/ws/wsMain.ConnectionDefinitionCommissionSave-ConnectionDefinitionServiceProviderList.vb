' Client-side SOAP proxy methods for a set of connection-definition, component and commission
' operations, each sending a DataSet or integer key plus a dealer code to the web service and
' returning a DataSet. Most operations come as a blocking function that calls Invoke and casts the
' first result, and a pair of Async overloads that start InvokeAsync with a completion delegate.
' That delegate is a per-operation field, created on first use and reused afterwards, so the class
' carries one shared callback per operation. When the request finishes, a private handler unwraps
' InvokeCompletedEventArgs and raises the matching public Completed event, but only if something
' has subscribed.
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
        ''' Runs on the thread InvokeAsync captured when the delete was started, so event handlers
        ''' can touch UI objects created on that thread.
        ''' </summary>
        Private Sub OnConnectionDefinitionDeleteOperationCompleted(ByVal arg As Object)
            ' VB gives each event a hidden delegate field named after it with an Event suffix; Not
            ' binds looser than Is, so this reads "field is not Nothing" and skips the raise when
            ' nobody has subscribed.
            If (Not (Me.ConnectionDefinitionDeleteCompletedEvent) Is Nothing) Then
                ' The base class always passes InvokeCompletedEventArgs here, so the cast cannot
                ' fail for callbacks that InvokeAsync posts.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the typed
                ' args, so a failed call still raises the event and the subscriber must check
                ' Error before using the result.
                RaiseEvent ConnectionDefinitionDeleteCompleted(Me, New ConnectionDefinitionDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionCommissionSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDefinitionCommissionSave(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocks until the SOAP response arrives; the array order dsChanges, ID, dealer code
            ' must match the server's parameter order because Wrapped style serializes them as
            ' ordered child elements of one wrapper element.
            Dim results() As Object = Me.Invoke("ConnectionDefinitionCommissionSave", New Object() {dsChanges, iConnectionDefinitionID, strDealerCode})
            ' Invoke returns the method's return value at index 0 ahead of any out parameters, so
            ' results(0) is the DataSet sent back by the server.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionDefinitionCommissionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String)
            ' Passing Nothing as userState means the caller cannot tell overlapping calls of this
            ' operation apart in the Completed event.
            Me.ConnectionDefinitionCommissionSaveAsync(dsChanges, iConnectionDefinitionID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionDefinitionCommissionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is built lazily once per proxy instance and then reused by every later
            ' call, avoiding a new delegate per request.
            If (Me.ConnectionDefinitionCommissionSaveOperationCompleted Is Nothing) Then
                ' Points at the private handler below, which turns the raw callback argument into
                ' the typed Completed event.
                Me.ConnectionDefinitionCommissionSaveOperationCompleted = AddressOf Me.OnConnectionDefinitionCommissionSaveOperationCompleted
            End If
            ' Returns at once; the request runs in the background and the callback is posted back
            ' to the calling context, carrying userState so the caller can match the reply.
            Me.InvokeAsync("ConnectionDefinitionCommissionSave", New Object() {dsChanges, iConnectionDefinitionID, strDealerCode}, Me.ConnectionDefinitionCommissionSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked when the asynchronous commission save finishes, whether it succeeded, failed or
        ''' was cancelled.
        ''' </summary>
        Private Sub OnConnectionDefinitionCommissionSaveOperationCompleted(ByVal arg As Object)
            ' Skips building the event arguments when no handler is attached, so an unobserved
            ' result is simply dropped.
            If (Not (Me.ConnectionDefinitionCommissionSaveCompletedEvent) Is Nothing) Then
                ' Converts the plain Object callback argument into the completion data InvokeAsync
                ' produced.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap invokeArgs.Results, whose first element holds the returned
                ' DataSet when Error is Nothing.
                RaiseEvent ConnectionDefinitionCommissionSaveCompleted(Me, New ConnectionDefinitionCommissionSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListConnectionDefinitionComponentForCompo" &  _
            "nentID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListConnectionDefinitionComponentForComponentID(ByVal iConnectionDefinitionComponentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the component ID and dealer code as the two wrapped request elements, in that
            ' order, and waits for the reply.
            Dim results() As Object = Me.Invoke("ListConnectionDefinitionComponentForComponentID", New Object() {iConnectionDefinitionComponentID, strDealerCode})
            ' Index 0 is the return value; a SOAP fault surfaces as an exception from Invoke
            ' before this line runs.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListConnectionDefinitionComponentForComponentIDAsync(ByVal iConnectionDefinitionComponentID As Integer, ByVal strDealerCode As String)
            ' Shortcut overload that forwards with no user state; use the three-argument form to
            ' correlate or cancel a specific call.
            Me.ListConnectionDefinitionComponentForComponentIDAsync(iConnectionDefinitionComponentID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListConnectionDefinitionComponentForComponentIDAsync(ByVal iConnectionDefinitionComponentID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' First asynchronous call on this instance creates the callback; later ones find it
            ' already set.
            If (Me.ListConnectionDefinitionComponentForComponentIDOperationCompleted Is Nothing) Then
                ' Stored in a field so the same delegate object is handed to InvokeAsync each
                ' time.
                Me.ListConnectionDefinitionComponentForComponentIDOperationCompleted = AddressOf Me.OnListConnectionDefinitionComponentForComponentIDOperationCompleted
            End If
            ' The method name string must equal the one the SOAP attribute maps, because
            ' InvokeAsync looks up the operation's metadata by it.
            Me.InvokeAsync("ListConnectionDefinitionComponentForComponentID", New Object() {iConnectionDefinitionComponentID, strDealerCode}, Me.ListConnectionDefinitionComponentForComponentIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base class callback to the public event for the component lookup by
        ''' component ID.
        ''' </summary>
        Private Sub OnListConnectionDefinitionComponentForComponentIDOperationCompleted(ByVal arg As Object)
            ' Without subscribers the result is discarded, so a caller using only the Async form
            ' must attach to the event first.
            If (Not (Me.ListConnectionDefinitionComponentForComponentIDCompletedEvent) Is Nothing) Then
                ' Cast is needed because the callback signature takes Object; under Option Strict
                ' Off it would also compile implicitly, but CType keeps it explicit.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Cancelled through so a handler can tell a cancelled call from a failed or
                ' successful one.
                RaiseEvent ListConnectionDefinitionComponentForComponentIDCompleted(Me, New ListConnectionDefinitionComponentForComponentIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionComponetList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDefinitionComponetList(ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The operation name keeps its spelling "Componet" because it must match the server's
            ' SOAP action and element names exactly.
            Dim results() As Object = Me.Invoke("ConnectionDefinitionComponetList", New Object() {iConnectionDefinitionID, strDealerCode})
            ' Casts the first returned object to DataSet; a reply whose body deserializes to
            ' Nothing yields Nothing here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionDefinitionComponetListAsync(ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String)
            ' Delegates to the userState overload with Nothing, sharing one code path for both
            ' forms.
            Me.ConnectionDefinitionComponetListAsync(iConnectionDefinitionID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionDefinitionComponetListAsync(ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the completion callback for the component list so it is allocated
            ' only if the async form is ever used.
            If (Me.ConnectionDefinitionComponetListOperationCompleted Is Nothing) Then
                ' Binds to this instance's handler, so events are raised on the proxy that started
                ' the call.
                Me.ConnectionDefinitionComponetListOperationCompleted = AddressOf Me.OnConnectionDefinitionComponetListOperationCompleted
            End If
            ' Posts the two-element argument array; overlapping calls should each carry a distinct
            ' userState so replies can be told apart or cancelled individually.
            Me.InvokeAsync("ConnectionDefinitionComponetList", New Object() {iConnectionDefinitionID, strDealerCode}, Me.ConnectionDefinitionComponetListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the component list; it does no processing of its own beyond
        ''' forwarding to the event.
        ''' </summary>
        Private Sub OnConnectionDefinitionComponetListOperationCompleted(ByVal arg As Object)
            ' Guards the raise so that a missing subscriber costs nothing beyond the cast check.
            If (Not (Me.ConnectionDefinitionComponetListCompletedEvent) Is Nothing) Then
                ' The args object holds the deserialized reply, any exception, the cancel flag and
                ' the caller's state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the proxy as sender, which lets one handler serve several
                ' proxy instances.
                RaiseEvent ConnectionDefinitionComponetListCompleted(Me, New ConnectionDefinitionComponetListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionComponetProductClassLi" &  _
            "st", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDefinitionComponetProductClassList(ByVal iConnectionDefinitionComponentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Takes the component ID, not the definition ID, and fetches the product-class rows
            ' for it from the server.
            Dim results() As Object = Me.Invoke("ConnectionDefinitionComponetProductClassList", New Object() {iConnectionDefinitionComponentID, strDealerCode})
            ' Returns the deserialized DataSet from slot 0 of the response array.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionDefinitionComponetProductClassListAsync(ByVal iConnectionDefinitionComponentID As Integer, ByVal strDealerCode As String)
            ' No-state overload; completion is reported only through the ProductClassList
            ' Completed event.
            Me.ConnectionDefinitionComponetProductClassListAsync(iConnectionDefinitionComponentID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionDefinitionComponetProductClassListAsync(ByVal iConnectionDefinitionComponentID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Checks the stored callback so the delegate is assigned once and not rebuilt on each
            ' request.
            If (Me.ConnectionDefinitionComponetProductClassListOperationCompleted Is Nothing) Then
                ' The handler referenced here must exist with an Object parameter, matching the
                ' callback delegate type.
                Me.ConnectionDefinitionComponetProductClassListOperationCompleted = AddressOf Me.OnConnectionDefinitionComponetProductClassListOperationCompleted
            End If
            ' Non-blocking send of the component ID and dealer code; the reply arrives later via
            ' the handler.
            Me.InvokeAsync("ConnectionDefinitionComponetProductClassList", New Object() {iConnectionDefinitionComponentID, strDealerCode}, Me.ConnectionDefinitionComponetProductClassListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the outcome of the asynchronous product-class list request.
        ''' </summary>
        Private Sub OnConnectionDefinitionComponetProductClassListOperationCompleted(ByVal arg As Object)
            ' Only raises when at least one handler is attached to the event.
            If (Not (Me.ConnectionDefinitionComponetProductClassListCompletedEvent) Is Nothing) Then
                ' Unpacks the callback argument built by the base class when the request ends.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raised args expose the outcome; a handler should test Error and Cancelled
                ' before reading the result.
                RaiseEvent ConnectionDefinitionComponetProductClassListCompleted(Me, New ConnectionDefinitionComponetProductClassListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionComponentCommissionLi" &  _
            "st", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDefinitionComponentCommissionList(ByVal iConnectionDefinitionComponentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Requests the commission rows for one component, blocking the calling thread until
            ' the service answers or fails.
            Dim results() As Object = Me.Invoke("ConnectionDefinitionComponentCommissionList", New Object() {iConnectionDefinitionComponentID, strDealerCode})
            ' A failed call never reaches this line, since Invoke throws on a SOAP fault or
            ' transport error.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionDefinitionComponentCommissionListAsync(ByVal iConnectionDefinitionComponentID As Integer, ByVal strDealerCode As String)
            ' Convenience overload that forwards with Nothing as state.
            Me.ConnectionDefinitionComponentCommissionListAsync(iConnectionDefinitionComponentID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionDefinitionComponentCommissionListAsync(ByVal iConnectionDefinitionComponentID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The component-commission callback field starts as Nothing and is filled on the first
            ' asynchronous call.
            If (Me.ConnectionDefinitionComponentCommissionListOperationCompleted Is Nothing) Then
                ' Assigning the handler here means every later call of this operation routes
                ' through the same method.
                Me.ConnectionDefinitionComponentCommissionListOperationCompleted = AddressOf Me.OnConnectionDefinitionComponentCommissionListOperationCompleted
            End If
            ' The argument order ID then dealer code mirrors the synchronous form and the server's
            ' wrapped request layout.
            Me.InvokeAsync("ConnectionDefinitionComponentCommissionList", New Object() {iConnectionDefinitionComponentID, strDealerCode}, Me.ConnectionDefinitionComponentCommissionListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called back when the component-commission list finishes, in the context InvokeAsync
        ''' captured.
        ''' </summary>
        Private Sub OnConnectionDefinitionComponentCommissionListOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event args are built and the result is lost.
            If (Not (Me.ConnectionDefinitionComponentCommissionListCompletedEvent) Is Nothing) Then
                ' The cast succeeds for callbacks posted by InvokeAsync, which supplies this
                ' argument type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the four completion values unchanged to the typed event args.
                RaiseEvent ConnectionDefinitionComponentCommissionListCompleted(Me, New ConnectionDefinitionComponentCommissionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionComponentCommissionSa" &  _
            "ve", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDefinitionComponentCommissionSave(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionComponentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the changed rows in dsChanges with the component ID and dealer code; the
            ' DataSet is serialized into the request, so edits made after the call do not reach
            ' the server.
            Dim results() As Object = Me.Invoke("ConnectionDefinitionComponentCommissionSave", New Object() {dsChanges, iConnectionDefinitionComponentID, strDealerCode})
            ' The returned DataSet is whatever the server sends back after saving, taken from the
            ' first result slot.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionDefinitionComponentCommissionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionComponentID As Integer, ByVal strDealerCode As String)
            ' Forwards to the four-argument overload with no state, so overlapping saves cannot be
            ' distinguished in the event.
            Me.ConnectionDefinitionComponentCommissionSaveAsync(dsChanges, iConnectionDefinitionComponentID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionDefinitionComponentCommissionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionComponentID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the save callback once per instance on first asynchronous use.
            If (Me.ConnectionDefinitionComponentCommissionSaveOperationCompleted Is Nothing) Then
                ' Wires the callback to the handler that raises
                ' ConnectionDefinitionComponentCommissionSaveCompleted.
                Me.ConnectionDefinitionComponentCommissionSaveOperationCompleted = AddressOf Me.OnConnectionDefinitionComponentCommissionSaveOperationCompleted
            End If
            ' Serializes dsChanges when the request is sent, so the caller should not rely on
            ' changes made to it afterwards being included.
            Me.InvokeAsync("ConnectionDefinitionComponentCommissionSave", New Object() {dsChanges, iConnectionDefinitionComponentID, strDealerCode}, Me.ConnectionDefinitionComponentCommissionSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reports the end of an asynchronous component-commission save.
        ''' </summary>
        Private Sub OnConnectionDefinitionComponentCommissionSaveOperationCompleted(ByVal arg As Object)
            ' Skips raising when nothing listens, so fire-and-forget saves report neither success
            ' nor error.
            If (Not (Me.ConnectionDefinitionComponentCommissionSaveCompletedEvent) Is Nothing) Then
                ' Retrieves the results array, any exception and the cancel flag from the callback
                ' argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get the saved DataSet through the typed args only when Error is
                ' Nothing.
                RaiseEvent ConnectionDefinitionComponentCommissionSaveCompleted(Me, New ConnectionDefinitionComponentCommissionSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionComponentListWithLook" &  _
            "up", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDefinitionComponentListWithLookup(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The parameter is named iConnectionDefinition but is sent as the first wrapped
            ' element the server expects for this lookup list.
            Dim results() As Object = Me.Invoke("ConnectionDefinitionComponentListWithLookup", New Object() {iConnectionDefinition, strDealerCode})
            ' Index 0 carries the component list with its lookup data as one DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionDefinitionComponentListWithLookupAsync(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String)
            ' Uses Nothing as userState; suitable only when one such request is outstanding at a
            ' time.
            Me.ConnectionDefinitionComponentListWithLookupAsync(iConnectionDefinition, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionDefinitionComponentListWithLookupAsync(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy one-time setup of the lookup-list completion delegate.
            If (Me.ConnectionDefinitionComponentListWithLookupOperationCompleted Is Nothing) Then
                ' Binds the delegate to the private handler for this operation.
                Me.ConnectionDefinitionComponentListWithLookupOperationCompleted = AddressOf Me.OnConnectionDefinitionComponentListWithLookupOperationCompleted
            End If
            ' Starts the background request and returns immediately; the Completed event reports
            ' the outcome.
            Me.InvokeAsync("ConnectionDefinitionComponentListWithLookup", New Object() {iConnectionDefinition, strDealerCode}, Me.ConnectionDefinitionComponentListWithLookupOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the component list with lookups.
        ''' </summary>
        Private Sub OnConnectionDefinitionComponentListWithLookupOperationCompleted(ByVal arg As Object)
            ' Event is raised only when its hidden backing delegate field is set.
            If (Not (Me.ConnectionDefinitionComponentListWithLookupCompletedEvent) Is Nothing) Then
                ' Reads the completion data passed by the base class callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Sender is this proxy and the args carry the caller's userState back unchanged.
                RaiseEvent ConnectionDefinitionComponentListWithLookupCompleted(Me, New ConnectionDefinitionComponentListWithLookupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectiondefinitionComponentAndLinkTabl" &  _
            "esSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectiondefinitionComponentAndLinkTablesSave(ByVal dsChanges As System.Data.DataSet, ByVal ConnectiondefinitionComponentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The operation name uses lowercase "definition", which must stay as is to match the
            ' server's SOAP action.
            Dim results() As Object = Me.Invoke("ConnectiondefinitionComponentAndLinkTablesSave", New Object() {dsChanges, ConnectiondefinitionComponentID, strDealerCode})
            ' Returns the DataSet the server sends back after saving the component and its linked
            ' tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectiondefinitionComponentAndLinkTablesSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal ConnectiondefinitionComponentID As Integer, ByVal strDealerCode As String)
            ' Forwards the three values with no user state.
            Me.ConnectiondefinitionComponentAndLinkTablesSaveAsync(dsChanges, ConnectiondefinitionComponentID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectiondefinitionComponentAndLinkTablesSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal ConnectiondefinitionComponentID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the callback for this save on the first asynchronous call only.
            If (Me.ConnectiondefinitionComponentAndLinkTablesSaveOperationCompleted Is Nothing) Then
                ' Later calls reuse this same delegate stored in the field.
                Me.ConnectiondefinitionComponentAndLinkTablesSaveOperationCompleted = AddressOf Me.OnConnectiondefinitionComponentAndLinkTablesSaveOperationCompleted
            End If
            ' Argument order dsChanges, component ID, dealer code matches the synchronous method
            ' and the wrapped request.
            Me.InvokeAsync("ConnectiondefinitionComponentAndLinkTablesSave", New Object() {dsChanges, ConnectiondefinitionComponentID, strDealerCode}, Me.ConnectiondefinitionComponentAndLinkTablesSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the end of the asynchronous component-and-link-tables save.
        ''' </summary>
        Private Sub OnConnectiondefinitionComponentAndLinkTablesSaveOperationCompleted(ByVal arg As Object)
            ' Drops the result silently when no handler is attached.
            If (Not (Me.ConnectiondefinitionComponentAndLinkTablesSaveCompletedEvent) Is Nothing) Then
                ' Casts the callback argument to the base class completion type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler must check Error first, since the results array is not meaningful
                ' after a failure.
                RaiseEvent ConnectiondefinitionComponentAndLinkTablesSaveCompleted(Me, New ConnectiondefinitionComponentAndLinkTablesSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectiondefinitionComponentSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectiondefinitionComponentSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Unlike the other saves, sends only the changes and the dealer code, with no ID
            ' argument.
            Dim results() As Object = Me.Invoke("ConnectiondefinitionComponentSave", New Object() {dsChanges, strDealerCode})
            ' The server's returned DataSet comes back in results(0).
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectiondefinitionComponentSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Two-argument form forwards to the state-taking overload with Nothing.
            Me.ConnectiondefinitionComponentSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectiondefinitionComponentSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Same lazy delegate setup as the other operations, keyed to the component save field.
            If (Me.ConnectiondefinitionComponentSaveOperationCompleted Is Nothing) Then
                ' Assigns the handler that raises ConnectiondefinitionComponentSaveCompleted.
                Me.ConnectiondefinitionComponentSaveOperationCompleted = AddressOf Me.OnConnectiondefinitionComponentSaveOperationCompleted
            End If
            ' Two-element argument array here, so the server sees only the changed rows and the
            ' dealer code.
            Me.InvokeAsync("ConnectiondefinitionComponentSave", New Object() {dsChanges, strDealerCode}, Me.ConnectiondefinitionComponentSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the outcome of the asynchronous component save.
        ''' </summary>
        Private Sub OnConnectiondefinitionComponentSaveOperationCompleted(ByVal arg As Object)
            ' Raising is skipped when no handler listens.
            If (Not (Me.ConnectiondefinitionComponentSaveCompletedEvent) Is Nothing) Then
                ' Unwraps results, error, cancel flag and state from the callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Packs them into the save-specific args so handlers can read a typed result.
                RaiseEvent ConnectiondefinitionComponentSaveCompleted(Me, New ConnectiondefinitionComponentSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionComponentDelete", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDefinitionComponentDelete(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Delete takes a DataSet of rows plus the connection definition ID and dealer code,
            ' and returns a DataSet from the server.
            Dim results() As Object = Me.Invoke("ConnectionDefinitionComponentDelete", New Object() {dsChanges, iConnectionDefinitionID, strDealerCode})
            ' results(0) is the server's reply; an error raised by the service surfaces as an
            ' exception from Invoke instead.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionDefinitionComponentDeleteAsync(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String)
            ' No-state overload of the asynchronous component delete.
            Me.ConnectionDefinitionComponentDeleteAsync(dsChanges, iConnectionDefinitionID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionDefinitionComponentDeleteAsync(ByVal dsChanges As System.Data.DataSet, ByVal iConnectionDefinitionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delete callback is created once and kept in its field for reuse.
            If (Me.ConnectionDefinitionComponentDeleteOperationCompleted Is Nothing) Then
                ' Binds the callback to the handler that raises the component delete event.
                Me.ConnectionDefinitionComponentDeleteOperationCompleted = AddressOf Me.OnConnectionDefinitionComponentDeleteOperationCompleted
            End If
            ' Starts the delete in the background; the outcome only reaches callers that
            ' subscribed to the Completed event.
            Me.InvokeAsync("ConnectionDefinitionComponentDelete", New Object() {dsChanges, iConnectionDefinitionID, strDealerCode}, Me.ConnectionDefinitionComponentDeleteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous component delete.
        ''' </summary>
        Private Sub OnConnectionDefinitionComponentDeleteOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing delegate before raising.
            If (Not (Me.ConnectionDefinitionComponentDeleteCompletedEvent) Is Nothing) Then
                ' Cast to the completion args type supplied by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled pass through so handlers can detect a delete that did not
                ' complete.
                RaiseEvent ConnectionDefinitionComponentDeleteCompleted(Me, New ConnectionDefinitionComponentDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionServiceProviderLis" &  _
            "t", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDefinitionServiceProviderList(ByVal iConnecionDefinitionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The parameter is spelled iConnecionDefinitionID; only its position, first, matters
            ' for the request array.
            Dim results() As Object = Me.Invoke("ConnectionDefinitionServiceProviderList", New Object() {iConnecionDefinitionID, strDealerCode})
            ' Returns the service-provider rows for the definition as the first result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionDefinitionServiceProviderListAsync(ByVal iConnecionDefinitionID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as user state.
            Me.ConnectionDefinitionServiceProviderListAsync(iConnecionDefinitionID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionDefinitionServiceProviderListAsync(ByVal iConnecionDefinitionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the service-provider list callback on first asynchronous use.
            If (Me.ConnectionDefinitionServiceProviderListOperationCompleted Is Nothing) Then
                ' Assigns the handler so completion raises
                ' ConnectionDefinitionServiceProviderListCompleted.
                Me.ConnectionDefinitionServiceProviderListOperationCompleted = AddressOf Me.OnConnectionDefinitionServiceProviderListOperationCompleted
            End If
            ' Sends the definition ID and dealer code without blocking; the reply arrives through
            ' the handler below.
            Me.InvokeAsync("ConnectionDefinitionServiceProviderList", New Object() {iConnecionDefinitionID, strDealerCode}, Me.ConnectionDefinitionServiceProviderListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the outcome of the asynchronous service-provider list request.
        ''' </summary>
        Private Sub OnConnectionDefinitionServiceProviderListOperationCompleted(ByVal arg As Object)
            ' Only raises when a subscriber exists, otherwise the list is discarded.
            If (Not (Me.ConnectionDefinitionServiceProviderListCompletedEvent) Is Nothing) Then
                ' Reads the completion data from the Object argument posted by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive this proxy as sender and the typed args holding the returned
                ' DataSet, any error, the cancel flag and the user state.
                RaiseEvent ConnectionDefinitionServiceProviderListCompleted(Me, New ConnectionDefinitionServiceProviderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
