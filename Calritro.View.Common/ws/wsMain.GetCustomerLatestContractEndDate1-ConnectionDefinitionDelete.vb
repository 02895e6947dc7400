' Client-side SOAP calls to a remote XML web service, covering a customer's latest contract end
' date, a customer byte list, and connection-definition search, listing, saving and deleting. All
' the plumbing comes from the inherited SoapHttpClientProtocol. Each operation has the same shape:
' a blocking function packs its arguments into an object array, calls Invoke and casts the first
' result. Two Async overloads funnel into one that stores a completion callback in a field on
' first use and calls InvokeAsync. The private completion handlers here turn the framework's
' InvokeCompletedEventArgs into an operation-specific argument object and raise the matching
' Completed event when a listener is attached.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The .NET method is named GetCustomerLatestContractEndDate, but MessageName gives it the
        ''' message name GetCustomerLatestContractEndDate1, and that name is the key passed to
        ''' Invoke and InvokeAsync below. The SOAP action and the request and response element names
        ''' name the service's WithConnection operation instead. The method name, the message name
        ''' and the wire name all differ, and each must stay exactly as written for the call to
        ''' match the service.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="GetCustomerLatestContractEndDate1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetCustomerLatestContractEndDateWith"& _ 
            "Connection", RequestElementName:="GetCustomerLatestContractEndDateWithConnection", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="GetCustomerLatestContractEndDateWithConnectionResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomerLatestContractEndDate(ByVal intCustomerID As Integer, ByVal PhoneNumber As String, ByVal dealerCode As String, ByVal ConnectionID As Integer, ByVal NetworkID As Integer) As <System.Xml.Serialization.XmlElementAttribute("GetCustomerLatestContractEndDateWithConnectionResult")> System.Data.DataSet
            ' Invoke serializes the five values as children of the wrapper element, with each
            ' array position feeding the same-numbered parameter of this method. It then sends the
            ' request and blocks until the reply arrives. A SOAP fault from the service surfaces
            ' here as an exception, not as a returned value.
            Dim results() As Object = Me.Invoke("GetCustomerLatestContractEndDate1", New Object() {intCustomerID, PhoneNumber, dealerCode, ConnectionID, NetworkID})
            ' The wrapped response has a single return part, so element 0 is the DataSet
            ' deserialized from the element named on the return type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience form with no caller state, so the completed event later reports UserState as
        ''' Nothing.
        ''' </summary>
        Public Overloads Sub GetCustomerLatestContractEndDate1Async(ByVal intCustomerID As Integer, ByVal PhoneNumber As String, ByVal dealerCode As String, ByVal ConnectionID As Integer, ByVal NetworkID As Integer)
            Me.GetCustomerLatestContractEndDate1Async(intCustomerID, PhoneNumber, dealerCode, ConnectionID, NetworkID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking. userState is handed back unchanged in the completed
        ''' event's UserState, and it is the token the inherited CancelAsync takes to cancel this
        ''' specific call.
        ''' </summary>
        Public Overloads Sub GetCustomerLatestContractEndDate1Async(ByVal intCustomerID As Integer, ByVal PhoneNumber As String, ByVal dealerCode As String, ByVal ConnectionID As Integer, ByVal NetworkID As Integer, ByVal userState As Object)
            ' The callback field is filled on first use and then reused, so every later async call
            ' to this operation shares one delegate pointing at the handler below.
            If (Me.GetCustomerLatestContractEndDate1OperationCompleted Is Nothing) Then
                Me.GetCustomerLatestContractEndDate1OperationCompleted = AddressOf Me.OnGetCustomerLatestContractEndDate1OperationCompleted
            End If
            ' InvokeAsync returns at once. On success, failure or cancellation the framework calls
            ' the stored callback through the synchronization context captured here, so a UI
            ' caller receives the event on its own thread.
            Me.InvokeAsync("GetCustomerLatestContractEndDate1", New Object() {intCustomerID, PhoneNumber, dealerCode, ConnectionID, NetworkID}, Me.GetCustomerLatestContractEndDate1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The parameter is typed Object because the callback delegate signature requires it, even
        ''' though the framework supplies InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnGetCustomerLatestContractEndDate1OperationCompleted(ByVal arg As Object)
            ' GetCustomerLatestContractEndDate1CompletedEvent is the hidden delegate field Visual
            ' Basic generates for the event. Testing it skips building event arguments when nobody
            ' listens, and in that case the outcome of the call is dropped.
            If (Not (Me.GetCustomerLatestContractEndDate1CompletedEvent) Is Nothing) Then
                ' The cast depends on the framework passing InvokeCompletedEventArgs to callbacks
                ' registered through InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on as received. A failed or
                ' cancelled call still raises this event, so handlers must look at Error and
                ' Cancelled before using the result.
                RaiseEvent GetCustomerLatestContractEndDate1Completed(Me, New GetCustomerLatestContractEndDate1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The Byte array travels base64-encoded in the response XML, as the base64Binary data type
        ''' on the return value declares. The serializer decodes it back into bytes before Invoke
        ''' returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerInitialByteList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerInitialByteList(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' No MessageName is set, so the string here is the method's own name. The protocol
            ' looks the operation up by this string, so renaming the method alone would break the
            ' lookup.
            Dim results() As Object = Me.Invoke("CustomerInitialByteList", New Object() {iCustomerID, iEmployeeID, strDealerCode})
            ' Element 0 is the decoded byte array built by the serializer from the response.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub CustomerInitialByteListAsync(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String)
            Me.CustomerInitialByteListAsync(iCustomerID, iEmployeeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy callback set-up and non-blocking start as the other async
        ''' starters, keyed by the operation name CustomerInitialByteList.
        ''' </summary>
        Public Overloads Sub CustomerInitialByteListAsync(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerInitialByteListOperationCompleted Is Nothing) Then
                Me.CustomerInitialByteListOperationCompleted = AddressOf Me.OnCustomerInitialByteListOperationCompleted
            End If
            ' The three values must appear in the same order as in the blocking version, so that
            ' both paths send the same request.
            Me.InvokeAsync("CustomerInitialByteList", New Object() {iCustomerID, iEmployeeID, strDealerCode}, Me.CustomerInitialByteListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerInitialByteListOperationCompleted(ByVal arg As Object)
            ' CustomerInitialByteListCompleted is raised only when a handler is attached;
            ' otherwise the returned bytes are discarded.
            If (Not (Me.CustomerInitialByteListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event argument object receives the whole Results array, and the bytes sit at
                ' index 0 of that array.
                RaiseEvent CustomerInitialByteListCompleted(Me, New CustomerInitialByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No element names are given, so the request and response wrapper elements default to the
        ''' method name. The operation name in the action must match the service's spelling exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDefinitionSearch(ByVal sName As String, ByVal sAccountCode As String, ByVal ibActive As Integer, ByVal iNetworkID As Integer, ByVal iCountryID As Integer, ByVal ibPrepay As Integer, ByVal iConnectionTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' All eight filter values go out as given, including ibActive and ibPrepay, which are
            ' Integers rather than Booleans. No defaulting or checking happens on this side, so
            ' the service alone decides what zero or any other value means.
            Dim results() As Object = Me.Invoke("ConnectionDefinitionSearch", New Object() {sName, sAccountCode, ibActive, iNetworkID, iCountryID, ibPrepay, iConnectionTypeID, strDealerCode})
            ' Element 0 is the DataSet rebuilt by the serializer from the response body.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Takes the same eight filters as the blocking search and supplies no user state.
        ''' </summary>
        Public Overloads Sub ConnectionDefinitionSearchAsync(ByVal sName As String, ByVal sAccountCode As String, ByVal ibActive As Integer, ByVal iNetworkID As Integer, ByVal iCountryID As Integer, ByVal ibPrepay As Integer, ByVal iConnectionTypeID As Integer, ByVal strDealerCode As String)
            Me.ConnectionDefinitionSearchAsync(sName, sAccountCode, ibActive, iNetworkID, iCountryID, ibPrepay, iConnectionTypeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument array lists the eight values in the same order as the synchronous call, so
        ''' both paths serialize identical requests.
        ''' </summary>
        Public Overloads Sub ConnectionDefinitionSearchAsync(ByVal sName As String, ByVal sAccountCode As String, ByVal ibActive As Integer, ByVal iNetworkID As Integer, ByVal iCountryID As Integer, ByVal ibPrepay As Integer, ByVal iConnectionTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ConnectionDefinitionSearchOperationCompleted Is Nothing) Then
                Me.ConnectionDefinitionSearchOperationCompleted = AddressOf Me.OnConnectionDefinitionSearchOperationCompleted
            End If
            ' The operation name string passed here must match the one used by Invoke, because
            ' both look up the same method description.
            Me.InvokeAsync("ConnectionDefinitionSearch", New Object() {sName, sAccountCode, ibActive, iNetworkID, iCountryID, ibPrepay, iConnectionTypeID, strDealerCode}, Me.ConnectionDefinitionSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectionDefinitionSearchOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the search result is never surfaced.
            If (Not (Me.ConnectionDefinitionSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionDefinitionSearchCompleted(Me, New ConnectionDefinitionSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split with &amp; _ only to shorten the line. The two pieces join
        ''' into the single operation name ListConnectionDefinitionForServiceProvider, which is also
        ''' the Invoke key.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListConnectionDefinitionForServiceProvid"& _ 
            "er", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListConnectionDefinitionForServiceProvider(ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' SupplierID is the only filter apart from the dealer code, and both are sent
            ' unchanged.
            Dim results() As Object = Me.Invoke("ListConnectionDefinitionForServiceProvider", New Object() {SupplierID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state.
        ''' </summary>
        Public Overloads Sub ListConnectionDefinitionForServiceProviderAsync(ByVal SupplierID As Integer, ByVal strDealerCode As String)
            Me.ListConnectionDefinitionForServiceProviderAsync(SupplierID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Callback set-up and start follow the shared pattern, and completion is routed to
        ''' OnListConnectionDefinitionForServiceProviderOperationCompleted.
        ''' </summary>
        Public Overloads Sub ListConnectionDefinitionForServiceProviderAsync(ByVal SupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ListConnectionDefinitionForServiceProviderOperationCompleted Is Nothing) Then
                Me.ListConnectionDefinitionForServiceProviderOperationCompleted = AddressOf Me.OnListConnectionDefinitionForServiceProviderOperationCompleted
            End If
            Me.InvokeAsync("ListConnectionDefinitionForServiceProvider", New Object() {SupplierID, strDealerCode}, Me.ListConnectionDefinitionForServiceProviderOperationCompleted, userState)
        End Sub
        
        Private Sub OnListConnectionDefinitionForServiceProviderOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when no subscriber exists.
            If (Not (Me.ListConnectionDefinitionForServiceProviderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListConnectionDefinitionForServiceProviderCompleted(Me, New ListConnectionDefinitionForServiceProviderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This action string is also split across lines; the literals join into
        ''' ListConnectionDefinitionForSychronisingID. That spelling appears in the action, the
        ''' method name and both operation strings, and all four must keep matching the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListConnectionDefinitionForSychronisin"& _ 
            "gID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListConnectionDefinitionForSychronisingID(ByVal iSychronisingID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the identifier and dealer code as the two wrapped parameters, in that order.
            Dim results() As Object = Me.Invoke("ListConnectionDefinitionForSychronisingID", New Object() {iSychronisingID, strDealerCode})
            ' Element 0 is the returned DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ListConnectionDefinitionForSychronisingIDAsync(ByVal iSychronisingID As Integer, ByVal strDealerCode As String)
            Me.ListConnectionDefinitionForSychronisingIDAsync(iSychronisingID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The stored callback makes completion raise
        ''' ListConnectionDefinitionForSychronisingIDCompleted through the handler below.
        ''' </summary>
        Public Overloads Sub ListConnectionDefinitionForSychronisingIDAsync(ByVal iSychronisingID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ListConnectionDefinitionForSychronisingIDOperationCompleted Is Nothing) Then
                Me.ListConnectionDefinitionForSychronisingIDOperationCompleted = AddressOf Me.OnListConnectionDefinitionForSychronisingIDOperationCompleted
            End If
            Me.InvokeAsync("ListConnectionDefinitionForSychronisingID", New Object() {iSychronisingID, strDealerCode}, Me.ListConnectionDefinitionForSychronisingIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnListConnectionDefinitionForSychronisingIDOperationCompleted(ByVal arg As Object)
            ' With no listener attached, the completion is ignored.
            If (Not (Me.ListConnectionDefinitionForSychronisingIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListConnectionDefinitionForSychronisingIDCompleted(Me, New ListConnectionDefinitionForSychronisingIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same two-argument shape as the neighbouring list calls: an integer key plus the
        ''' dealer code, returning a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListConnectionDefinitionForGlobalID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListConnectionDefinitionForGlobalID(ByVal iCalritroGlobalID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' iCalritroGlobalID is serialized as the first wrapped parameter and strDealerCode as
            ' the second.
            Dim results() As Object = Me.Invoke("ListConnectionDefinitionForGlobalID", New Object() {iCalritroGlobalID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ListConnectionDefinitionForGlobalIDAsync(ByVal iCalritroGlobalID As Integer, ByVal strDealerCode As String)
            Me.ListConnectionDefinitionForGlobalIDAsync(iCalritroGlobalID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reuses the callback field across calls once it has been set.
        ''' </summary>
        Public Overloads Sub ListConnectionDefinitionForGlobalIDAsync(ByVal iCalritroGlobalID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ListConnectionDefinitionForGlobalIDOperationCompleted Is Nothing) Then
                Me.ListConnectionDefinitionForGlobalIDOperationCompleted = AddressOf Me.OnListConnectionDefinitionForGlobalIDOperationCompleted
            End If
            Me.InvokeAsync("ListConnectionDefinitionForGlobalID", New Object() {iCalritroGlobalID, strDealerCode}, Me.ListConnectionDefinitionForGlobalIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnListConnectionDefinitionForGlobalIDOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler exists.
            If (Not (Me.ListConnectionDefinitionForGlobalIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListConnectionDefinitionForGlobalIDCompleted(Me, New ListConnectionDefinitionForGlobalIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The spelling Connectio is the same in the action, the method name and the operation
        ''' strings. SOAP dispatch matches names literally, so changing it on this side alone would
        ''' leave the request naming an operation the service does not expose.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectioDefinitionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectioDefinitionList(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The integer and the dealer code are the only inputs; the result is whatever DataSet
            ' the service returns for them.
            Dim results() As Object = Me.Invoke("ConnectioDefinitionList", New Object() {iConnectionDefinition, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ConnectioDefinitionListAsync(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String)
            Me.ConnectioDefinitionListAsync(iConnectionDefinition, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion is routed through OnConnectioDefinitionListOperationCompleted via the lazily
        ''' stored callback.
        ''' </summary>
        Public Overloads Sub ConnectioDefinitionListAsync(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ConnectioDefinitionListOperationCompleted Is Nothing) Then
                Me.ConnectioDefinitionListOperationCompleted = AddressOf Me.OnConnectioDefinitionListOperationCompleted
            End If
            Me.InvokeAsync("ConnectioDefinitionList", New Object() {iConnectionDefinition, strDealerCode}, Me.ConnectioDefinitionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectioDefinitionListOperationCompleted(ByVal arg As Object)
            ' Builds the event arguments only when a handler is attached.
            If (Not (Me.ConnectioDefinitionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectioDefinitionListCompleted(Me, New ConnectioDefinitionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This call has the same signature as ConnectioDefinitionList but a different operation
        ''' name, so the service returns a different DataSet for the same key.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectioDefinitionAttributeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectioDefinitionAttributeList(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The operation string must equal ConnectioDefinitionAttributeList exactly for the
            ' method lookup to succeed.
            Dim results() As Object = Me.Invoke("ConnectioDefinitionAttributeList", New Object() {iConnectionDefinition, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ConnectioDefinitionAttributeListAsync(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String)
            Me.ConnectioDefinitionAttributeListAsync(iConnectionDefinition, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy callback and non-blocking start as the other operations.
        ''' </summary>
        Public Overloads Sub ConnectioDefinitionAttributeListAsync(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ConnectioDefinitionAttributeListOperationCompleted Is Nothing) Then
                Me.ConnectioDefinitionAttributeListOperationCompleted = AddressOf Me.OnConnectioDefinitionAttributeListOperationCompleted
            End If
            Me.InvokeAsync("ConnectioDefinitionAttributeList", New Object() {iConnectionDefinition, strDealerCode}, Me.ConnectioDefinitionAttributeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectioDefinitionAttributeListOperationCompleted(ByVal arg As Object)
            ' A completed call with no listener produces no event.
            If (Not (Me.ConnectioDefinitionAttributeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectioDefinitionAttributeListCompleted(Me, New ConnectioDefinitionAttributeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The Commision spelling is part of the operation name, so it must match in the attribute,
        ''' the method and both call strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectioDefinitionCommisionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectioDefinitionCommisionList(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same two wrapped parameters as the other per-key list calls.
            Dim results() As Object = Me.Invoke("ConnectioDefinitionCommisionList", New Object() {iConnectionDefinition, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ConnectioDefinitionCommisionListAsync(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String)
            Me.ConnectioDefinitionCommisionListAsync(iConnectionDefinition, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion arrives through OnConnectioDefinitionCommisionListOperationCompleted.
        ''' </summary>
        Public Overloads Sub ConnectioDefinitionCommisionListAsync(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ConnectioDefinitionCommisionListOperationCompleted Is Nothing) Then
                Me.ConnectioDefinitionCommisionListOperationCompleted = AddressOf Me.OnConnectioDefinitionCommisionListOperationCompleted
            End If
            Me.InvokeAsync("ConnectioDefinitionCommisionList", New Object() {iConnectionDefinition, strDealerCode}, Me.ConnectioDefinitionCommisionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectioDefinitionCommisionListOperationCompleted(ByVal arg As Object)
            ' The handler raises the event only when something subscribed.
            If (Not (Me.ConnectioDefinitionCommisionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectioDefinitionCommisionListCompleted(Me, New ConnectioDefinitionCommisionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute continues onto the next line only for length; the action is the single
        ''' string shown on this line.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectioDefinitionListWithLookUpData",  _
         RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectioDefinitionListWithLookUpData(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Returns the DataSet deserialized from the single response part.
            Dim results() As Object = Me.Invoke("ConnectioDefinitionListWithLookUpData", New Object() {iConnectionDefinition, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ConnectioDefinitionListWithLookUpDataAsync(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String)
            Me.ConnectioDefinitionListWithLookUpDataAsync(iConnectionDefinition, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created on first use and then shared by later calls.
        ''' </summary>
        Public Overloads Sub ConnectioDefinitionListWithLookUpDataAsync(ByVal iConnectionDefinition As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ConnectioDefinitionListWithLookUpDataOperationCompleted Is Nothing) Then
                Me.ConnectioDefinitionListWithLookUpDataOperationCompleted = AddressOf Me.OnConnectioDefinitionListWithLookUpDataOperationCompleted
            End If
            Me.InvokeAsync("ConnectioDefinitionListWithLookUpData", New Object() {iConnectionDefinition, strDealerCode}, Me.ConnectioDefinitionListWithLookUpDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectioDefinitionListWithLookUpDataOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when there are no listeners.
            If (Not (Me.ConnectioDefinitionListWithLookUpDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectioDefinitionListWithLookUpDataCompleted(Me, New ConnectioDefinitionListWithLookUpDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole DataSet of edits and receives a DataSet back; both directions are carried
        ''' inside the SOAP body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDefinitionSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges is serialized as it stands at the moment Invoke runs, and the call blocks
            ' until the service replies or faults.
            Dim results() As Object = Me.Invoke("ConnectionDefinitionSave", New Object() {dsChanges, strDealerCode})
            ' The returned DataSet is deserialized from the response, so it is a separate object
            ' from dsChanges. Callers who need the service's version of the rows must use this
            ' return value rather than their original DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ConnectionDefinitionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.ConnectionDefinitionSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion raises ConnectionDefinitionSaveCompleted, and the saved DataSet comes back
        ''' inside the event's Results.
        ''' </summary>
        Public Overloads Sub ConnectionDefinitionSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ConnectionDefinitionSaveOperationCompleted Is Nothing) Then
                Me.ConnectionDefinitionSaveOperationCompleted = AddressOf Me.OnConnectionDefinitionSaveOperationCompleted
            End If
            Me.InvokeAsync("ConnectionDefinitionSave", New Object() {dsChanges, strDealerCode}, Me.ConnectionDefinitionSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectionDefinitionSaveOperationCompleted(ByVal arg As Object)
            ' The outcome of the save is reported only when a handler is attached.
            If (Not (Me.ConnectionDefinitionSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionDefinitionSaveCompleted(Me, New ConnectionDefinitionSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The delete sends a DataSet, like the save, but the service answers with only a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionDelete", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDefinitionDelete(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' dsChanges and the dealer code are the two wrapped parameters; no rows are returned.
            Dim results() As Object = Me.Invoke("ConnectionDefinitionDelete", New Object() {dsChanges, strDealerCode})
            ' The Boolean is read from element 0. A False result is not the same as a failure: a
            ' SOAP fault throws from Invoke instead of returning False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state.
        ''' </summary>
        Public Overloads Sub ConnectionDefinitionDeleteAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.ConnectionDefinitionDeleteAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the delete without blocking; its outcome is delivered only through the callback
        ''' registered below.
        ''' </summary>
        Public Overloads Sub ConnectionDefinitionDeleteAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback field points at OnConnectionDefinitionDeleteOperationCompleted and is
            ' created once, then reused.
            If (Me.ConnectionDefinitionDeleteOperationCompleted Is Nothing) Then
                Me.ConnectionDefinitionDeleteOperationCompleted = AddressOf Me.OnConnectionDefinitionDeleteOperationCompleted
            End If
            ' The operation name and argument order match the blocking ConnectionDefinitionDelete,
            ' so both paths send the same request.
            Me.InvokeAsync("ConnectionDefinitionDelete", New Object() {dsChanges, strDealerCode}, Me.ConnectionDefinitionDeleteOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
