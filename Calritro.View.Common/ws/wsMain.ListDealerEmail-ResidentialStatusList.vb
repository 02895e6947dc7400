' Client-side calls to a SOAP web service that return lookup data as System.Data.DataSet objects.
' Most calls take a numeric ID and a dealer code string; a few take an extra ID or a name string.
' Each operation follows the same pattern: a blocking function, two Async overloads that start the
' call without waiting, and a private handler that runs when the async call finishes and raises
' the operation's Completed event. The only state shared between calls is a per-operation callback
' delegate field, created on first async use and then reused, plus the event that handlers
' subscribe to.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' SoapDocumentMethodAttribute sets the SOAPAction header to the first string and the XML
        ''' namespace of the request and response wrapper elements. Literal use with Wrapped style
        ''' means the arguments are sent as child elements of one element named after the operation.
        ''' All of these must match the service's description, or the server will not recognise the
        ''' request or the response will not deserialize.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListDealerEmail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListDealerEmail(ByVal iOwnerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds this method's SOAP metadata by the name string, so the string must stay
            ' equal to the method name if either is renamed. The array's order must follow the
            ' parameter list: iOwnerID is serialized first, then strDealerCode. The call blocks
            ' until the response arrives, and a server fault or transport failure surfaces as an
            ' exception here rather than as a return value.
            Dim results() As Object = Me.Invoke("ListDealerEmail", New Object() {iOwnerID, strDealerCode})
            ' Invoke returns the deserialized return value at index 0. If the response carries no
            ' DataSet, the result is Nothing, and CType passes that through instead of throwing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. With no state object, a
        ''' completion handler cannot tell apart several ListDealerEmail calls that are in flight at
        ''' once.
        ''' </summary>
        Public Overloads Sub ListDealerEmailAsync(ByVal iOwnerID As Integer, ByVal strDealerCode As String)
            Me.ListDealerEmailAsync(iOwnerID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is carried unchanged to the Completed event's arguments. It is also the value
        ''' CancelAsync takes to identify which pending call to cancel.
        ''' </summary>
        Public Overloads Sub ListDealerEmailAsync(ByVal iOwnerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is built on the first async call only and then kept in the
            ' field, so later calls reuse one instance instead of allocating a new delegate each
            ' time.
            If (Me.ListDealerEmailOperationCompleted Is Nothing) Then
                Me.ListDealerEmailOperationCompleted = AddressOf Me.OnListDealerEmailOperationCompleted
            End If
            ' InvokeAsync returns at once. When the call ends, the protocol passes an
            ' InvokeCompletedEventArgs to the callback through the synchronization context
            ' captured when the call started. In a UI app, this is normally the calling thread.
            Me.InvokeAsync("ListDealerEmail", New Object() {iOwnerID, strDealerCode}, Me.ListDealerEmailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished ListDealerEmail async call, whether it succeeded, failed or was
        ''' cancelled. It converts the generic completion arguments into the operation-specific
        ''' event arguments.
        ''' </summary>
        Private Sub OnListDealerEmailOperationCompleted(ByVal arg As Object)
            ' ListDealerEmailCompletedEvent is the backing delegate of the
            ' ListDealerEmailCompleted event, and it is Nothing while no handler is attached. In
            ' that case the result and any error are discarded without notice, so handlers must be
            ' attached before calling the Async method.
            If (Not (Me.ListDealerEmailCompletedEvent) Is Nothing) Then
                ' The callback only receives what InvokeAsync passed, so this cast matches the
                ' type the protocol supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the same object array that the synchronous Invoke returns, with the
                ' DataSet at index 0. Error holds any exception from the call, and Cancelled
                ' reports a CancelAsync. All four values are handed to the typed event arguments
                ' without being checked.
                RaiseEvent ListDealerEmailCompleted(Me, New ListDealerEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wire settings as ListDealerEmail but a different SOAPAction. The service routes
        ''' requests by this value, so copying an attribute without changing its action string would
        ''' call the wrong operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ItemStatusList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ItemStatusList(ByVal iItemStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Arguments are positional: ItemStatusList(3, "D1") sends iItemStatusID=3 and
            ' strDealerCode="D1" in that order, as elements named after the parameters.
            Dim results() As Object = Me.Invoke("ItemStatusList", New Object() {iItemStatusID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ItemStatusListAsync(ByVal iItemStatusID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState to the three-argument overload below.
            Me.ItemStatusListAsync(iItemStatusID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ItemStatusListAsync(ByVal iItemStatusID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' ItemStatusList has its own delegate field and event, so its completions never reach
            ' ListDealerEmail handlers, even when both calls are in flight together.
            If (Me.ItemStatusListOperationCompleted Is Nothing) Then
                Me.ItemStatusListOperationCompleted = AddressOf Me.OnItemStatusListOperationCompleted
            End If
            ' The argument array here must match the synchronous ItemStatusList signature, because
            ' both paths use the same method metadata found by the name string.
            Me.InvokeAsync("ItemStatusList", New Object() {iItemStatusID, strDealerCode}, Me.ItemStatusListOperationCompleted, userState)
        End Sub
        
        Private Sub OnItemStatusListOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when nothing is subscribed, as in the other completion
            ' handlers.
            If (Not (Me.ItemStatusListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ItemStatusListCompleted(Me, New ItemStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes three arguments, so the wrapped request element carries three child elements:
        ''' CountryID, ChannelID and strDealerCode.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ChannelCountryCardTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChannelCountryCardTypeList(ByVal CountryID As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' CountryID and ChannelID are both Integer, so swapping them in this array still
            ' compiles but sends each value under the wrong element. For example,
            ' ChannelCountryCardTypeList(7, 2, "D1") must stay {7, 2, "D1"}.
            Dim results() As Object = Me.Invoke("ChannelCountryCardTypeList", New Object() {CountryID, ChannelID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ChannelCountryCardTypeListAsync(ByVal CountryID As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String)
            ' Forwards the three arguments unchanged and adds Nothing as userState.
            Me.ChannelCountryCardTypeListAsync(CountryID, ChannelID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ChannelCountryCardTypeListAsync(ByVal CountryID As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ChannelCountryCardTypeListOperationCompleted Is Nothing) Then
                ' Lazily binds OnChannelCountryCardTypeListOperationCompleted once, for the
                ' lifetime of this proxy instance.
                Me.ChannelCountryCardTypeListOperationCompleted = AddressOf Me.OnChannelCountryCardTypeListOperationCompleted
            End If
            ' Starts the call without blocking, in the same argument order as the synchronous
            ' version.
            Me.InvokeAsync("ChannelCountryCardTypeList", New Object() {CountryID, ChannelID, strDealerCode}, Me.ChannelCountryCardTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnChannelCountryCardTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ChannelCountryCardTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments wrap the raw Results array. Reading the DataSet from
                ' them belongs to that arguments class, not to this handler.
                RaiseEvent ChannelCountryCardTypeListCompleted(Me, New ChannelCountryCardTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ReconciliationStatusList and ReconciliationStatusDisputeList below have identical
        ''' parameter shapes. Only the SOAPAction, the name string and the event differ, and that is
        ''' all that selects which server operation runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationStatusList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReconciliationStatusList(ByVal iReconciliationStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends iReconciliationStatusID and strDealerCode and waits for the DataSet.
            Dim results() As Object = Me.Invoke("ReconciliationStatusList", New Object() {iReconciliationStatusID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ReconciliationStatusListAsync(ByVal iReconciliationStatusID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState.
            Me.ReconciliationStatusListAsync(iReconciliationStatusID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ReconciliationStatusListAsync(ByVal iReconciliationStatusID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ReconciliationStatusListOperationCompleted Is Nothing) Then
                ' Each operation keeps its own delegate field, so this assignment does not affect
                ' callbacks already set up for other operations.
                Me.ReconciliationStatusListOperationCompleted = AddressOf Me.OnReconciliationStatusListOperationCompleted
            End If
            ' Any exception during the async call is not thrown here. It is delivered later
            ' through the event arguments' Error value.
            Me.InvokeAsync("ReconciliationStatusList", New Object() {iReconciliationStatusID, strDealerCode}, Me.ReconciliationStatusListOperationCompleted, userState)
        End Sub
        
        Private Sub OnReconciliationStatusListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReconciliationStatusListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises ReconciliationStatusListCompleted on the context captured when the call
                ' started.
                RaiseEvent ReconciliationStatusListCompleted(Me, New ReconciliationStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same argument pattern as ReconciliationStatusList, sent to a separate operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationStatusDisputeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReconciliationStatusDisputeList(ByVal iReconciliationStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The name string must be ReconciliationStatusDisputeList. Reusing
            ' ReconciliationStatusList here would call the other operation's metadata and return
            ' its data.
            Dim results() As Object = Me.Invoke("ReconciliationStatusDisputeList", New Object() {iReconciliationStatusID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ReconciliationStatusDisputeListAsync(ByVal iReconciliationStatusID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState.
            Me.ReconciliationStatusDisputeListAsync(iReconciliationStatusID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ReconciliationStatusDisputeListAsync(ByVal iReconciliationStatusID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ReconciliationStatusDisputeListOperationCompleted Is Nothing) Then
                ' Binds the completion handler on the first async call only.
                Me.ReconciliationStatusDisputeListOperationCompleted = AddressOf Me.OnReconciliationStatusDisputeListOperationCompleted
            End If
            ' Non-blocking counterpart of ReconciliationStatusDisputeList.
            Me.InvokeAsync("ReconciliationStatusDisputeList", New Object() {iReconciliationStatusID, strDealerCode}, Me.ReconciliationStatusDisputeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnReconciliationStatusDisputeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReconciliationStatusDisputeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results, Error, Cancelled and UserState unchanged.
                RaiseEvent ReconciliationStatusDisputeListCompleted(Me, New ReconciliationStatusDisputeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes two integer keys, ObjectTypeID and ObjectID, then the dealer code. Together they
        ''' identify the object whose history rows are requested.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HistoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HistoryList(ByVal ObjectTypeID As Integer, ByVal ObjectID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Both IDs are Integer, so their order in the array is checked only by the service.
            ' HistoryList(4, 120, "D1") sends ObjectTypeID=4 and ObjectID=120.
            Dim results() As Object = Me.Invoke("HistoryList", New Object() {ObjectTypeID, ObjectID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub HistoryListAsync(ByVal ObjectTypeID As Integer, ByVal ObjectID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState.
            Me.HistoryListAsync(ObjectTypeID, ObjectID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub HistoryListAsync(ByVal ObjectTypeID As Integer, ByVal ObjectID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.HistoryListOperationCompleted Is Nothing) Then
                ' Lazy delegate creation, shared by every later HistoryListAsync call on this
                ' instance.
                Me.HistoryListOperationCompleted = AddressOf Me.OnHistoryListOperationCompleted
            End If
            ' Same three-argument array as the synchronous call, sent without waiting.
            Me.InvokeAsync("HistoryList", New Object() {ObjectTypeID, ObjectID, strDealerCode}, Me.HistoryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnHistoryListOperationCompleted(ByVal arg As Object)
            If (Not (Me.HistoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Runs only when at least one handler is attached to HistoryListCompleted.
                RaiseEvent HistoryListCompleted(Me, New HistoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A variant of HistoryList with a fourth string argument, strSupName, sent as its own
        ''' element after strDealerCode.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HistoryListForDisplay", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HistoryListForDisplay(ByVal ObjectTypeID As Integer, ByVal ObjectID As Integer, ByVal strDealerCode As String, ByVal strSupName As String) As System.Data.DataSet
            ' Four positional arguments. Adding or reordering parameters in the signature requires
            ' the same change in this array and in the async overload's array.
            Dim results() As Object = Me.Invoke("HistoryListForDisplay", New Object() {ObjectTypeID, ObjectID, strDealerCode, strSupName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub HistoryListForDisplayAsync(ByVal ObjectTypeID As Integer, ByVal ObjectID As Integer, ByVal strDealerCode As String, ByVal strSupName As String)
            ' Passes Nothing as userState to the five-argument overload.
            Me.HistoryListForDisplayAsync(ObjectTypeID, ObjectID, strDealerCode, strSupName, Nothing)
        End Sub
        
        Public Overloads Sub HistoryListForDisplayAsync(ByVal ObjectTypeID As Integer, ByVal ObjectID As Integer, ByVal strDealerCode As String, ByVal strSupName As String, ByVal userState As Object)
            If (Me.HistoryListForDisplayOperationCompleted Is Nothing) Then
                ' The delegate field is specific to HistoryListForDisplay, separate from
                ' HistoryList's.
                Me.HistoryListForDisplayOperationCompleted = AddressOf Me.OnHistoryListForDisplayOperationCompleted
            End If
            ' The argument order must stay in step with the synchronous HistoryListForDisplay
            ' array.
            Me.InvokeAsync("HistoryListForDisplay", New Object() {ObjectTypeID, ObjectID, strDealerCode, strSupName}, Me.HistoryListForDisplayOperationCompleted, userState)
        End Sub
        
        Private Sub OnHistoryListForDisplayOperationCompleted(ByVal arg As Object)
            If (Not (Me.HistoryListForDisplayCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments receive the raw completion values. An error or cancellation
                ' is reported there, not thrown here.
                RaiseEvent HistoryListForDisplayCompleted(Me, New HistoryListForDisplayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Follows the ID-plus-dealer-code pattern of the lookup operations above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BusinessTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BusinessTypeList(ByVal iBusinessTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends iBusinessTypeID and strDealerCode and blocks until the DataSet returns.
            Dim results() As Object = Me.Invoke("BusinessTypeList", New Object() {iBusinessTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub BusinessTypeListAsync(ByVal iBusinessTypeID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState.
            Me.BusinessTypeListAsync(iBusinessTypeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub BusinessTypeListAsync(ByVal iBusinessTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.BusinessTypeListOperationCompleted Is Nothing) Then
                ' Binds OnBusinessTypeListOperationCompleted once and reuses it afterwards.
                Me.BusinessTypeListOperationCompleted = AddressOf Me.OnBusinessTypeListOperationCompleted
            End If
            ' Returns immediately, and the result arrives through BusinessTypeListCompleted.
            Me.InvokeAsync("BusinessTypeList", New Object() {iBusinessTypeID, strDealerCode}, Me.BusinessTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnBusinessTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.BusinessTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion values are forwarded as they are.
                RaiseEvent BusinessTypeListCompleted(Me, New BusinessTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wire settings as the other lookups, with its own SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionTypeList(ByVal iConnectionTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends iConnectionTypeID and strDealerCode.
            Dim results() As Object = Me.Invoke("ConnectionTypeList", New Object() {iConnectionTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ConnectionTypeListAsync(ByVal iConnectionTypeID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState.
            Me.ConnectionTypeListAsync(iConnectionTypeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ConnectionTypeListAsync(ByVal iConnectionTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ConnectionTypeListOperationCompleted Is Nothing) Then
                ' Lazy one-time delegate binding for this operation.
                Me.ConnectionTypeListOperationCompleted = AddressOf Me.OnConnectionTypeListOperationCompleted
            End If
            ' Non-blocking counterpart of ConnectionTypeList.
            Me.InvokeAsync("ConnectionTypeList", New Object() {iConnectionTypeID, strDealerCode}, Me.ConnectionTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectionTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectionTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only for ConnectionTypeList completions, because each operation has its
                ' own callback.
                RaiseEvent ConnectionTypeListCompleted(Me, New ConnectionTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' In wrapped literal style, parameter names become the request's XML element names.
        ''' Renaming ClockInMethodID, which unlike most IDs here has no prefix, would change the
        ''' element the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ClockInMethodList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClockInMethodList(ByVal ClockInMethodID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends ClockInMethodID and strDealerCode positionally.
            Dim results() As Object = Me.Invoke("ClockInMethodList", New Object() {ClockInMethodID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ClockInMethodListAsync(ByVal ClockInMethodID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState.
            Me.ClockInMethodListAsync(ClockInMethodID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ClockInMethodListAsync(ByVal ClockInMethodID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ClockInMethodListOperationCompleted Is Nothing) Then
                ' Binds the completion handler once.
                Me.ClockInMethodListOperationCompleted = AddressOf Me.OnClockInMethodListOperationCompleted
            End If
            ' Starts ClockInMethodList without blocking.
            Me.InvokeAsync("ClockInMethodList", New Object() {ClockInMethodID, strDealerCode}, Me.ClockInMethodListOperationCompleted, userState)
        End Sub
        
        Private Sub OnClockInMethodListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ClockInMethodListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion values to ClockInMethodListCompleted handlers.
                RaiseEvent ClockInMethodListCompleted(Me, New ClockInMethodListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lookup keyed by iEmploymentStatusID and the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmploymentStatusList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmploymentStatusList(ByVal iEmploymentStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocks until the service returns or fails.
            Dim results() As Object = Me.Invoke("EmploymentStatusList", New Object() {iEmploymentStatusID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub EmploymentStatusListAsync(ByVal iEmploymentStatusID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState.
            Me.EmploymentStatusListAsync(iEmploymentStatusID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub EmploymentStatusListAsync(ByVal iEmploymentStatusID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.EmploymentStatusListOperationCompleted Is Nothing) Then
                ' Delegate created on the first async call only.
                Me.EmploymentStatusListOperationCompleted = AddressOf Me.OnEmploymentStatusListOperationCompleted
            End If
            ' The argument order matches the synchronous EmploymentStatusList.
            Me.InvokeAsync("EmploymentStatusList", New Object() {iEmploymentStatusID, strDealerCode}, Me.EmploymentStatusListOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmploymentStatusListOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmploymentStatusListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises EmploymentStatusListCompleted with the forwarded values.
                RaiseEvent EmploymentStatusListCompleted(Me, New EmploymentStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lookup keyed by iEmploymentTypeID and the dealer code, sent to a different operation
        ''' than EmploymentStatusList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmploymentTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmploymentTypeList(ByVal iEmploymentTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The name string selects the EmploymentTypeList metadata, not the
            ' EmploymentStatusList metadata.
            Dim results() As Object = Me.Invoke("EmploymentTypeList", New Object() {iEmploymentTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub EmploymentTypeListAsync(ByVal iEmploymentTypeID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState.
            Me.EmploymentTypeListAsync(iEmploymentTypeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub EmploymentTypeListAsync(ByVal iEmploymentTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.EmploymentTypeListOperationCompleted Is Nothing) Then
                ' Lazy one-time delegate binding.
                Me.EmploymentTypeListOperationCompleted = AddressOf Me.OnEmploymentTypeListOperationCompleted
            End If
            ' Non-blocking counterpart of EmploymentTypeList.
            Me.InvokeAsync("EmploymentTypeList", New Object() {iEmploymentTypeID, strDealerCode}, Me.EmploymentTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmploymentTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmploymentTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results, Error, Cancelled and UserState.
                RaiseEvent EmploymentTypeListCompleted(Me, New EmploymentTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lookup keyed by iTradingTypeID and the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TradingTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TradingTypeList(ByVal iTradingTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends both arguments and waits for the DataSet.
            Dim results() As Object = Me.Invoke("TradingTypeList", New Object() {iTradingTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub TradingTypeListAsync(ByVal iTradingTypeID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState.
            Me.TradingTypeListAsync(iTradingTypeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub TradingTypeListAsync(ByVal iTradingTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TradingTypeListOperationCompleted Is Nothing) Then
                ' Binds OnTradingTypeListOperationCompleted once.
                Me.TradingTypeListOperationCompleted = AddressOf Me.OnTradingTypeListOperationCompleted
            End If
            ' Returns immediately, and completion arrives through TradingTypeListCompleted.
            Me.InvokeAsync("TradingTypeList", New Object() {iTradingTypeID, strDealerCode}, Me.TradingTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnTradingTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.TradingTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached.
                RaiseEvent TradingTypeListCompleted(Me, New TradingTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wire settings as the other lookups, using the ResidentialStatusList action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ResidentialStatusList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResidentialStatusList(ByVal iResidentialStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends iResidentialStatusID and strDealerCode and blocks until the DataSet or an
            ' exception comes back.
            Dim results() As Object = Me.Invoke("ResidentialStatusList", New Object() {iResidentialStatusID, strDealerCode})
            ' Index 0 holds the return value, and Nothing passes through when the response has
            ' none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts ResidentialStatusList without waiting and has no state object to tell concurrent
        ''' calls apart.
        ''' </summary>
        Public Overloads Sub ResidentialStatusListAsync(ByVal iResidentialStatusID As Integer, ByVal strDealerCode As String)
            ' Forwards both arguments unchanged and passes Nothing as userState to the overload
            ' that accepts one.
            Me.ResidentialStatusListAsync(iResidentialStatusID, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
