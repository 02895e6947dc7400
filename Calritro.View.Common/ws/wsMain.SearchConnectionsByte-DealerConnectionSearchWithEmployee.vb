' Client-side SOAP proxy calls for seven connection-search operations on a remote web service.
' Each operation is offered in three forms: a blocking function that returns the decoded response,
' async overloads that return at once, and a private handler that raises a Completed event when
' the async call ends. The blocking functions pass their arguments to Invoke and cast the first
' result. The async overloads create a per-operation SendOrPostCallback field on first use and
' hand it to InvokeAsync; the handler wraps the returned InvokeCompletedEventArgs in a typed args
' object. Five operations return bytes decoded from base64 and two return a DataSet, and every
' request carries the header named in its SoapHeader attribute.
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
        ''' Completion delegate for the async SearchConnectionsByte path. It stays Nothing until the
        ''' first async call, and the same instance is then reused for every later call on this
        ''' proxy instance.
        ''' </summary>
        Private SearchConnectionsByteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the proof-pending search. It is created on demand in its async
        ''' overload, so a proxy that never makes that async call never allocates it.
        ''' </summary>
        Private ProofPendingConnectionSearchForManagerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the PAC-number pending search, filled the same lazy way as the
        ''' others.
        ''' </summary>
        Private PACNumberPendingConnectionSearchForManagerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the credit-check pending search. It is kept apart from the other
        ''' fields so that completion reaches its own handler and raises its own event.
        ''' </summary>
        Private CreditCheckPendingConnectionSearchForManagerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the connection-pending search.
        ''' </summary>
        Private ConnectionPendingConnectionSearchForManagerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the DataSet-returning SearchConnections call. It is separate
        ''' from the byte variant's field because the two raise different events.
        ''' </summary>
        Private SearchConnectionsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the dealer-with-employee search, the last of the seven
        ''' per-operation fields.
        ''' </summary>
        Private DealerConnectionSearchWithEmployeeOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchConnectionsByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SearchConnectionsByte(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke finds this proxy method by the name string, so the string must match the
            ' function's own name. The values are matched to the signature's parameters by
            ' position, so all 16 arguments must appear here in declared order, each becoming a
            ' child of the wrapped request element. The call blocks until the response arrives,
            ' and a SOAP fault or transport error surfaces as an exception thrown from here.
            Dim results() As Object = Me.Invoke("SearchConnectionsByte", New Object() {ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, LogedInEmployeeID, bOnlyDespatchedConnection, DealerCode})
            ' results holds the response values in order, and index 0 is the return element,
            ' already decoded from base64 into bytes because of the DataType on the return type.
            ' The explicit CType fixes the type, since Option Strict Off would otherwise allow
            ' silent late-bound conversions.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SearchConnectionsByteAsync(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String)
            ' Forwards every argument unchanged and supplies Nothing as userState. Pending async
            ' calls are tracked by their userState, so starting a second call through this
            ' overload before the first finishes throws. Callers that overlap requests need the
            ' overload that takes a distinct state object.
            Me.SearchConnectionsByteAsync(ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, LogedInEmployeeID, bOnlyDespatchedConnection, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SearchConnectionsByteAsync(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal userState As Object)
            ' The delegate is bound once and then reused, and each operation keeps its own so that
            ' InvokeAsync routes completion to the right handler.
            If (Me.SearchConnectionsByteOperationCompleted Is Nothing) Then
                Me.SearchConnectionsByteOperationCompleted = AddressOf Me.OnSearchConnectionsByteOperationCompleted
            End If
            ' InvokeAsync returns immediately while the request runs in the background. On
            ' completion the callback is posted through the synchronization context captured at
            ' this call, so the event fires on the caller's context, such as a UI thread, when one
            ' exists. userState comes back unchanged in the event args and is also the key for
            ' cancelling through the base class's CancelAsync.
            Me.InvokeAsync("SearchConnectionsByte", New Object() {ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, LogedInEmployeeID, bOnlyDespatchedConnection, DealerCode}, Me.SearchConnectionsByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an async SearchConnectionsByte call ends, whether it succeeded, failed or was
        ''' cancelled. arg is the InvokeCompletedEventArgs that the base class passes to the
        ''' callback.
        ''' </summary>
        Private Sub OnSearchConnectionsByteOperationCompleted(ByVal arg As Object)
            ' SearchConnectionsByteCompletedEvent is the hidden backing field VB creates for the
            ' event. With no handler attached, the outcome, including any error, is dropped
            ' without being thrown.
            If (Not (Me.SearchConnectionsByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on rather than thrown, together with the full
                ' Results array and the caller's userState, so the handler decides how to treat a
                ' failure.
                RaiseEvent SearchConnectionsByteCompleted(Me, New SearchConnectionsByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofPendingConnectionSearchForManager", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProofPendingConnectionSearchForManager(ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Eight arguments become the wrapped request in signature order. The first Invoke
            ' argument names this local method, while the action string in the attribute above
            ' names the remote operation.
            Dim results() As Object = Me.Invoke("ProofPendingConnectionSearchForManager", New Object() {sConnectionReference, sPhoneNumber, iConnectionStatusID, iSiteiD, sDealerName, iLogedInEmployeeID, sSaleOrderRef, DealerCode})
            ' If the deserialised return value is Nothing, CType passes Nothing through, so
            ' callers should test the array before reading it.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProofPendingConnectionSearchForManagerAsync(ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String)
            ' Same forwarding pattern with a Nothing userState. In every longer overload,
            ' userState is the last parameter, after all the operation's own arguments.
            Me.ProofPendingConnectionSearchForManagerAsync(sConnectionReference, sPhoneNumber, iConnectionStatusID, iSiteiD, sDealerName, iLogedInEmployeeID, sSaleOrderRef, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProofPendingConnectionSearchForManagerAsync(ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String, ByVal userState As Object)
            ' The check and the assignment are not locked. Two threads racing here can each assign
            ' a delegate, but both point to the same handler method, so completion is routed the
            ' same either way.
            If (Me.ProofPendingConnectionSearchForManagerOperationCompleted Is Nothing) Then
                Me.ProofPendingConnectionSearchForManagerOperationCompleted = AddressOf Me.OnProofPendingConnectionSearchForManagerOperationCompleted
            End If
            ' This array must list the arguments in exactly the same order as the synchronous
            ' call, since both are serialised against the same method metadata found under this
            ' name.
            Me.InvokeAsync("ProofPendingConnectionSearchForManager", New Object() {sConnectionReference, sPhoneNumber, iConnectionStatusID, iSiteiD, sDealerName, iLogedInEmployeeID, sSaleOrderRef, DealerCode}, Me.ProofPendingConnectionSearchForManagerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base class's completion notice into the typed event for the proof-pending
        ''' search.
        ''' </summary>
        Private Sub OnProofPendingConnectionSearchForManagerOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the cast and the args allocation are skipped entirely.
            If (Not (Me.ProofPendingConnectionSearchForManagerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args object receives the untouched Results array, so the decoded bytes
                ' sit at the same index as in the blocking call.
                RaiseEvent ProofPendingConnectionSearchForManagerCompleted(Me, New ProofPendingConnectionSearchForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PACNumberPendingConnectionSearchForM"& _ 
            "anager", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function PACNumberPendingConnectionSearchForManager(ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The action URI in the attribute is split with & only for line width and is still one
            ' constant string. Listing the method attribute before the header attribute has no
            ' effect on the request. The eight values here share their order with the
            ' proof-pending search.
            Dim results() As Object = Me.Invoke("PACNumberPendingConnectionSearchForManager", New Object() {sConnectionReference, sPhoneNumber, iConnectionStatusID, iSiteiD, sDealerName, iLogedInEmployeeID, sSaleOrderRef, DealerCode})
            ' Same cast as the other byte-returning calls: index 0 of the decoded response, or
            ' Nothing if no value came back.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub PACNumberPendingConnectionSearchForManagerAsync(ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String)
            ' Forwards to the state-taking overload with Nothing, so only one such call may be
            ' pending at a time through this entry point.
            Me.PACNumberPendingConnectionSearchForManagerAsync(sConnectionReference, sPhoneNumber, iConnectionStatusID, iSiteiD, sDealerName, iLogedInEmployeeID, sSaleOrderRef, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PACNumberPendingConnectionSearchForManagerAsync(ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String, ByVal userState As Object)
            ' The handler method is bound on the first async PAC-number search and then reused.
            If (Me.PACNumberPendingConnectionSearchForManagerOperationCompleted Is Nothing) Then
                Me.PACNumberPendingConnectionSearchForManagerOperationCompleted = AddressOf Me.OnPACNumberPendingConnectionSearchForManagerOperationCompleted
            End If
            ' The operation name and the delegate field must belong to the same operation; pairing
            ' this call with another operation's field would raise the wrong event.
            Me.InvokeAsync("PACNumberPendingConnectionSearchForManager", New Object() {sConnectionReference, sPhoneNumber, iConnectionStatusID, iSiteiD, sDealerName, iLogedInEmployeeID, sSaleOrderRef, DealerCode}, Me.PACNumberPendingConnectionSearchForManagerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion for the async PAC-number search.
        ''' </summary>
        Private Sub OnPACNumberPendingConnectionSearchForManagerOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing until a handler subscribes, and then the notice
            ' is ignored.
            If (Not (Me.PACNumberPendingConnectionSearchForManagerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in the typed args object; no exception is raised here even
                ' when Error is set.
                RaiseEvent PACNumberPendingConnectionSearchForManagerCompleted(Me, New PACNumberPendingConnectionSearchForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CreditCheckPendingConnectionSearchForM"& _ 
            "anager", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function CreditCheckPendingConnectionSearchForManager(ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String, ByVal NetworkStatus As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Nine arguments: the eight shared with the proof and PAC searches plus NetworkStatus,
            ' which goes last to match its place in the signature. Placing it earlier would shift
            ' each later value onto the wrong parameter.
            Dim results() As Object = Me.Invoke("CreditCheckPendingConnectionSearchForManager", New Object() {sConnectionReference, sPhoneNumber, iConnectionStatusID, iSiteiD, sDealerName, iLogedInEmployeeID, sSaleOrderRef, DealerCode, NetworkStatus})
            ' Returns the decoded bytes from the first response value.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreditCheckPendingConnectionSearchForManagerAsync(ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String, ByVal NetworkStatus As Integer)
            ' Passes NetworkStatus through before the Nothing userState, keeping the longer
            ' overload's parameter order.
            Me.CreditCheckPendingConnectionSearchForManagerAsync(sConnectionReference, sPhoneNumber, iConnectionStatusID, iSiteiD, sDealerName, iLogedInEmployeeID, sSaleOrderRef, DealerCode, NetworkStatus, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreditCheckPendingConnectionSearchForManagerAsync(ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String, ByVal NetworkStatus As Integer, ByVal userState As Object)
            ' The delegate field is created lazily, as for the other operations.
            If (Me.CreditCheckPendingConnectionSearchForManagerOperationCompleted Is Nothing) Then
                Me.CreditCheckPendingConnectionSearchForManagerOperationCompleted = AddressOf Me.OnCreditCheckPendingConnectionSearchForManagerOperationCompleted
            End If
            ' The async request carries the same nine values in the same order as the blocking
            ' call.
            Me.InvokeAsync("CreditCheckPendingConnectionSearchForManager", New Object() {sConnectionReference, sPhoneNumber, iConnectionStatusID, iSiteiD, sDealerName, iLogedInEmployeeID, sSaleOrderRef, DealerCode, NetworkStatus}, Me.CreditCheckPendingConnectionSearchForManagerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the credit-check pending search.
        ''' </summary>
        Private Sub OnCreditCheckPendingConnectionSearchForManagerOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is attached to the event.
            If (Not (Me.CreditCheckPendingConnectionSearchForManagerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A cancelled call still arrives here with Cancelled set, so subscribers see every
                ' started call end exactly once.
                RaiseEvent CreditCheckPendingConnectionSearchForManagerCompleted(Me, New CreditCheckPendingConnectionSearchForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionPendingConnectionSearchForMana"& _ 
            "ger", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionPendingConnectionSearchForManager(ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String, ByVal NetworkStatus As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Uses the same nine-argument shape as the credit-check search, NetworkStatus
            ' included, but targets a different operation by name. Swapping the name string would
            ' send these values to the other operation.
            Dim results() As Object = Me.Invoke("ConnectionPendingConnectionSearchForManager", New Object() {sConnectionReference, sPhoneNumber, iConnectionStatusID, iSiteiD, sDealerName, iLogedInEmployeeID, sSaleOrderRef, DealerCode, NetworkStatus})
            ' The result is cast to Byte() like the other pending searches.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionPendingConnectionSearchForManagerAsync(ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String, ByVal NetworkStatus As Integer)
            ' Forwards with Nothing as userState; overlapping calls need the overload with a
            ' unique state.
            Me.ConnectionPendingConnectionSearchForManagerAsync(sConnectionReference, sPhoneNumber, iConnectionStatusID, iSiteiD, sDealerName, iLogedInEmployeeID, sSaleOrderRef, DealerCode, NetworkStatus, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionPendingConnectionSearchForManagerAsync(ByVal sConnectionReference As String, ByVal sPhoneNumber As String, ByVal iConnectionStatusID As Integer, ByVal iSiteiD As Integer, ByVal sDealerName As String, ByVal iLogedInEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal DealerCode As String, ByVal NetworkStatus As Integer, ByVal userState As Object)
            ' The handler is bound once, on the first async call for this operation.
            If (Me.ConnectionPendingConnectionSearchForManagerOperationCompleted Is Nothing) Then
                Me.ConnectionPendingConnectionSearchForManagerOperationCompleted = AddressOf Me.OnConnectionPendingConnectionSearchForManagerOperationCompleted
            End If
            ' Starts the background request and returns without waiting for a response.
            Me.InvokeAsync("ConnectionPendingConnectionSearchForManager", New Object() {sConnectionReference, sPhoneNumber, iConnectionStatusID, iSiteiD, sDealerName, iLogedInEmployeeID, sSaleOrderRef, DealerCode, NetworkStatus}, Me.ConnectionPendingConnectionSearchForManagerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the connection-pending search.
        ''' </summary>
        Private Sub OnConnectionPendingConnectionSearchForManagerOperationCompleted(ByVal arg As Object)
            ' No subscribers means the result is discarded.
            If (Not (Me.ConnectionPendingConnectionSearchForManagerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The caller's userState is returned so a handler can tell which of several
                ' pending calls finished.
                RaiseEvent ConnectionPendingConnectionSearchForManagerCompleted(Me, New ConnectionPendingConnectionSearchForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchConnections", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SearchConnections(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal SalePersonDealerManagerIDs As String, ByVal DealerCode As String, ByVal bShowAll As Boolean) As System.Data.DataSet
            ' 18 arguments. Compared with SearchConnectionsByte, this adds
            ' SalePersonDealerManagerIDs before DealerCode and bShowAll after it, so positions 16
            ' to 18 differ between the two calls.
            Dim results() As Object = Me.Invoke("SearchConnections", New Object() {ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, LogedInEmployeeID, bOnlyDespatchedConnection, SalePersonDealerManagerIDs, DealerCode, bShowAll})
            ' The response is read back into a DataSet, tables included, and CType fixes the type
            ' for the caller.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SearchConnectionsAsync(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal SalePersonDealerManagerIDs As String, ByVal DealerCode As String, ByVal bShowAll As Boolean)
            ' Forwards all 18 values with Nothing as userState.
            Me.SearchConnectionsAsync(ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, LogedInEmployeeID, bOnlyDespatchedConnection, SalePersonDealerManagerIDs, DealerCode, bShowAll, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SearchConnectionsAsync(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal SalePersonDealerManagerIDs As String, ByVal DealerCode As String, ByVal bShowAll As Boolean, ByVal userState As Object)
            ' The delegate is created lazily and is separate from the byte variant's field.
            If (Me.SearchConnectionsOperationCompleted Is Nothing) Then
                Me.SearchConnectionsOperationCompleted = AddressOf Me.OnSearchConnectionsOperationCompleted
            End If
            ' The async request uses the same 18-value order as the blocking call.
            Me.InvokeAsync("SearchConnections", New Object() {ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, LogedInEmployeeID, bOnlyDespatchedConnection, SalePersonDealerManagerIDs, DealerCode, bShowAll}, Me.SearchConnectionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the DataSet search.
        ''' </summary>
        Private Sub OnSearchConnectionsOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the DataSet and any error are dropped.
            If (Not (Me.SearchConnectionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed whole, so the DataSet stays at index 0 as in the blocking
                ' path.
                RaiseEvent SearchConnectionsCompleted(Me, New SearchConnectionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerConnectionSearchWithEmployee", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerConnectionSearchWithEmployee(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal DealerID As Integer, ByVal SiteID As Integer, ByVal strDealerName As String, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal EmployeeID As Integer, ByVal SalePersonDealerManagerIDs As String, ByVal strDealerCode As String, ByVal bShowAll As Boolean) As System.Data.DataSet
            ' 17 arguments. DealerID and strDealerName take the places that ConnectionStatusID and
            ' AllConnection hold in SearchConnections, and EmployeeID replaces LogedInEmployeeID.
            ' There is no despatched-only flag, so the counts and positions differ from the other
            ' DataSet call.
            Dim results() As Object = Me.Invoke("DealerConnectionSearchWithEmployee", New Object() {ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, DealerID, SiteID, strDealerName, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, EmployeeID, SalePersonDealerManagerIDs, strDealerCode, bShowAll})
            ' The DataSet is returned from the first response value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerConnectionSearchWithEmployeeAsync(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal DealerID As Integer, ByVal SiteID As Integer, ByVal strDealerName As String, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal EmployeeID As Integer, ByVal SalePersonDealerManagerIDs As String, ByVal strDealerCode As String, ByVal bShowAll As Boolean)
            ' Forwards the 17 values with a Nothing userState.
            Me.DealerConnectionSearchWithEmployeeAsync(ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, DealerID, SiteID, strDealerName, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, EmployeeID, SalePersonDealerManagerIDs, strDealerCode, bShowAll, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerConnectionSearchWithEmployeeAsync(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal DealerID As Integer, ByVal SiteID As Integer, ByVal strDealerName As String, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal EmployeeID As Integer, ByVal SalePersonDealerManagerIDs As String, ByVal strDealerCode As String, ByVal bShowAll As Boolean, ByVal userState As Object)
            ' The handler is bound on first use and then reused.
            If (Me.DealerConnectionSearchWithEmployeeOperationCompleted Is Nothing) Then
                Me.DealerConnectionSearchWithEmployeeOperationCompleted = AddressOf Me.OnDealerConnectionSearchWithEmployeeOperationCompleted
            End If
            ' The async request carries the same 17 values in signature order.
            Me.InvokeAsync("DealerConnectionSearchWithEmployee", New Object() {ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, DealerID, SiteID, strDealerName, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, EmployeeID, SalePersonDealerManagerIDs, strDealerCode, bShowAll}, Me.DealerConnectionSearchWithEmployeeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the dealer-with-employee search.
        ''' </summary>
        Private Sub OnDealerConnectionSearchWithEmployeeOperationCompleted(ByVal arg As Object)
            ' Returns quietly when no handler is attached.
            If (Not (Me.DealerConnectionSearchWithEmployeeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event with the result array, the error, the cancel flag and the
                ' caller's state.
                RaiseEvent DealerConnectionSearchWithEmployeeCompleted(Me, New DealerConnectionSearchWithEmployeeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
