' Exposes operations of a remote SOAP service named wsMain as methods on a client proxy that
' inherits its HTTP transport and XML serialization from SoapHttpClientProtocol. Each operation
' follows the same pattern. A blocking function sends its arguments through Invoke and casts the
' first returned object. A short Async overload forwards with a Nothing user state. The full Async
' overload lazily creates a completion callback and starts InvokeAsync, and a private handler
' turns the untyped completion into a typed event. Operations marked with SoapHeader need the
' cCalritroAuthenticationValue member set on the same proxy instance before they are called,
' synchronously or not.
Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub CustomerB2BAllLookupDataDataLoadAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is built once and kept in a field, so every later async call
            ' of this operation reuses the same SendOrPostCallback instead of creating a new one;
            ' once set, the field stays set for the life of the proxy.
            If (Me.CustomerB2BAllLookupDataDataLoadOperationCompleted Is Nothing) Then
                Me.CustomerB2BAllLookupDataDataLoadOperationCompleted = AddressOf Me.OnCustomerB2BAllLookupDataDataLoadOperationCompleted
            End If
            ' InvokeAsync finds the operation's serialization metadata by this name, so the string
            ' must equal the name of the matching method on this class. The object array is
            ' serialized by position, so it must list the arguments in that method's parameter
            ' order. userState comes back unchanged in the completed event arguments, which lets a
            ' caller match overlapping calls or cancel one through CancelAsync.
            Me.InvokeAsync("CustomerB2BAllLookupDataDataLoad", New Object() {strDealerCode}, Me.CustomerB2BAllLookupDataDataLoadOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerB2BAllLookupDataDataLoadOperationCompleted(ByVal arg As Object)
            ' The compiler-generated backing field of the event is Nothing while no handler is
            ' subscribed; in that case the completion, including any error it carries, is dropped
            ' without notice.
            If (Not (Me.CustomerB2BAllLookupDataDataLoadCompletedEvent) Is Nothing) Then
                ' The callback receives its argument as Object because it is a SendOrPostCallback;
                ' InvokeAsync supplies an InvokeCompletedEventArgs there, which is why this cast
                ' is expected to hold.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array, the captured Error, the Cancelled flag and the caller's
                ' userState are handed to the operation's own event-args class. A failed call
                ' reaches handlers through Error rather than as a thrown exception, so a handler
                ' has to check it before reading any result.
                RaiseEvent CustomerB2BAllLookupDataDataLoadCompleted(Me, New CustomerB2BAllLookupDataDataLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerB2BAllDataLoad", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function CustomerB2BAllDataLoad(ByVal iCustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The value held in the cCalritroAuthenticationValue member travels as a SOAP header
            ' with this call, because of the SoapHeader attribute on this method. Only methods
            ' that carry that attribute send the header. Removing the attribute silently drops it
            ' from the request.
            Dim results() As Object = Me.Invoke("CustomerB2BAllDataLoad", New Object() {iCustomerID, strDealerCode})
            ' Invoke returns the deserialized return value at index 0 of the results array. If the
            ' response carries no DataSet, this returns Nothing. A SOAP fault from the service
            ' surfaces as an exception thrown out of Invoke rather than as a Nothing result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerB2BAllDataLoadAsync(ByVal iCustomerID As Integer, ByVal strDealerCode As String)
            ' A Nothing userState gives the caller no way to tell completions of overlapping calls
            ' apart; use the three-argument overload when more than one call may be pending.
            Me.CustomerB2BAllDataLoadAsync(iCustomerID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerB2BAllDataLoadAsync(ByVal iCustomerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The check and assignment happen without a lock. If two threads start the first async
            ' call at the same moment, both may assign a delegate, and both delegates point at the
            ' same handler method.
            If (Me.CustomerB2BAllDataLoadOperationCompleted Is Nothing) Then
                Me.CustomerB2BAllDataLoadOperationCompleted = AddressOf Me.OnCustomerB2BAllDataLoadOperationCompleted
            End If
            ' Returns as soon as the request is started. The DataSet arrives later through the
            ' CustomerB2BAllDataLoadCompleted event, not as a return value. InvokeAsync reads the
            ' metadata of the method named CustomerB2BAllDataLoad, including its SoapHeader
            ' attribute, so the async path sends the same authentication header as the blocking
            ' call.
            Me.InvokeAsync("CustomerB2BAllDataLoad", New Object() {iCustomerID, strDealerCode}, Me.CustomerB2BAllDataLoadOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerB2BAllDataLoadOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerB2BAllDataLoadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Each operation has its own event-args class, so handlers get a result typed for
                ' that operation; the args object is only built when a subscriber exists.
                RaiseEvent CustomerB2BAllDataLoadCompleted(Me, New CustomerB2BAllDataLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerB2BAllDataLoadByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerB2BAllDataLoadByte(ByVal iCustomerID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Unlike CustomerB2BAllDataLoad, this variant carries no SoapHeader attribute, so the
            ' authentication header is not sent with it. Its return element is declared
            ' base64Binary, so the serializer decodes the base64 text of the response into raw
            ' bytes before Invoke returns.
            Dim results() As Object = Me.Invoke("CustomerB2BAllDataLoadByte", New Object() {iCustomerID, strDealerCode})
            ' The bytes are returned exactly as decoded; this proxy does not interpret their
            ' contents in any way.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerB2BAllDataLoadByteAsync(ByVal iCustomerID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState, the same as the other short Async overloads.
            Me.CustomerB2BAllDataLoadByteAsync(iCustomerID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerB2BAllDataLoadByteAsync(ByVal iCustomerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' This operation has its own callback field, separate from the DataSet variant's, so
            ' each completion goes only to its own handler and event.
            If (Me.CustomerB2BAllDataLoadByteOperationCompleted Is Nothing) Then
                Me.CustomerB2BAllDataLoadByteOperationCompleted = AddressOf Me.OnCustomerB2BAllDataLoadByteOperationCompleted
            End If
            ' The name string selects CustomerB2BAllDataLoadByte's metadata, so the reply is
            ' decoded as base64 bytes on the async path too.
            Me.InvokeAsync("CustomerB2BAllDataLoadByte", New Object() {iCustomerID, strDealerCode}, Me.CustomerB2BAllDataLoadByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerB2BAllDataLoadByteOperationCompleted(ByVal arg As Object)
            ' With no subscriber the decoded bytes are discarded once the call completes.
            If (Not (Me.CustomerB2BAllDataLoadByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerB2BAllDataLoadByteCompleted(Me, New CustomerB2BAllDataLoadByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerAllLookupDataDataLoad", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerAllLookupDataDataLoad(ByVal strDealerCode As String) As System.Data.DataSet
            ' Like CustomerB2BAllDataLoad, this call carries the cCalritroAuthenticationValue SOAP
            ' header. The header must be set on the proxy before calling.
            Dim results() As Object = Me.Invoke("DealerAllLookupDataDataLoad", New Object() {strDealerCode})
            ' A Nothing DataSet from the service passes straight through, so callers should test
            ' the result before reading its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerAllLookupDataDataLoadAsync(ByVal strDealerCode As String)
            ' Forwards to the two-argument overload with a Nothing userState.
            Me.DealerAllLookupDataDataLoadAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerAllLookupDataDataLoadAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily wires the completion handler on the first async call of this operation only.
            If (Me.DealerAllLookupDataDataLoadOperationCompleted Is Nothing) Then
                Me.DealerAllLookupDataDataLoadOperationCompleted = AddressOf Me.OnDealerAllLookupDataDataLoadOperationCompleted
            End If
            ' The header named by the SoapHeader attribute on DealerAllLookupDataDataLoad travels
            ' with this async request as well, because InvokeAsync uses that method's metadata.
            Me.InvokeAsync("DealerAllLookupDataDataLoad", New Object() {strDealerCode}, Me.DealerAllLookupDataDataLoadOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealerAllLookupDataDataLoadOperationCompleted(ByVal arg As Object)
            ' Handlers attach to DealerAllLookupDataDataLoadCompleted; without one, the result and
            ' any error are lost.
            If (Not (Me.DealerAllLookupDataDataLoadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealerAllLookupDataDataLoadCompleted(Me, New DealerAllLookupDataDataLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerAllDataLoad", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function DealerAllDataLoad(ByVal miDealerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' This call also sends the cCalritroAuthenticationValue header. Keep the attribute in
            ' step with the service contract when regenerating or editing.
            Dim results() As Object = Me.Invoke("DealerAllDataLoad", New Object() {miDealerID, strDealerCode})
            ' The integer goes first and the dealer code second, in the same order as the
            ' parameter list; swapping them in the array would make the serializer fail on the
            ' mismatched types.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerAllDataLoadAsync(ByVal miDealerID As Integer, ByVal strDealerCode As String)
            ' Short overload without user state; completion still arrives through
            ' DealerAllDataLoadCompleted.
            Me.DealerAllDataLoadAsync(miDealerID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerAllDataLoadAsync(ByVal miDealerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DealerAllDataLoadOperationCompleted Is Nothing) Then
                Me.DealerAllDataLoadOperationCompleted = AddressOf Me.OnDealerAllDataLoadOperationCompleted
            End If
            ' Starts the request in the background; the two-element array must stay in the same
            ' order as in the blocking DealerAllDataLoad above.
            Me.InvokeAsync("DealerAllDataLoad", New Object() {miDealerID, strDealerCode}, Me.DealerAllDataLoadOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealerAllDataLoadOperationCompleted(ByVal arg As Object)
            ' The event-args object wraps Results without reading them, so nothing is cast until a
            ' handler asks for the result.
            If (Not (Me.DealerAllDataLoadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealerAllDataLoadCompleted(Me, New DealerAllDataLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerAllDataLoadByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerAllDataLoadByte(ByVal miDealerID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Like CustomerB2BAllDataLoadByte, this byte-returning variant sends no authentication
            ' header, even though its DataSet counterpart DealerAllDataLoad does.
            Dim results() As Object = Me.Invoke("DealerAllDataLoadByte", New Object() {miDealerID, strDealerCode})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerAllDataLoadByteAsync(ByVal miDealerID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.DealerAllDataLoadByteAsync(miDealerID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerAllDataLoadByteAsync(ByVal miDealerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback field is created once per proxy instance and reused by every later
            ' call.
            If (Me.DealerAllDataLoadByteOperationCompleted Is Nothing) Then
                Me.DealerAllDataLoadByteOperationCompleted = AddressOf Me.OnDealerAllDataLoadByteOperationCompleted
            End If
            ' The bytes reach the handler decoded from base64, the same as from the blocking call.
            Me.InvokeAsync("DealerAllDataLoadByte", New Object() {miDealerID, strDealerCode}, Me.DealerAllDataLoadByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealerAllDataLoadByteOperationCompleted(ByVal arg As Object)
            ' The typed args class receives the raw completion data, including Error when the call
            ' failed.
            If (Not (Me.DealerAllDataLoadByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealerAllDataLoadByteCompleted(Me, New DealerAllDataLoadByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DirectAccessDealerConnections", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DirectAccessDealerConnections(ByVal strDealerCode As String) As System.Data.DataSet
            ' Takes only the dealer code and carries no SoapHeader attribute, so no authentication
            ' header is attached to this request.
            Dim results() As Object = Me.Invoke("DirectAccessDealerConnections", New Object() {strDealerCode})
            ' The returned DataSet is passed back as deserialized, or as Nothing when the response
            ' has none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DirectAccessDealerConnectionsAsync(ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.DirectAccessDealerConnectionsAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DirectAccessDealerConnectionsAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DirectAccessDealerConnectionsOperationCompleted Is Nothing) Then
                Me.DirectAccessDealerConnectionsOperationCompleted = AddressOf Me.OnDirectAccessDealerConnectionsOperationCompleted
            End If
            ' The completion is delivered later through DirectAccessDealerConnectionsCompleted.
            Me.InvokeAsync("DirectAccessDealerConnections", New Object() {strDealerCode}, Me.DirectAccessDealerConnectionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnDirectAccessDealerConnectionsOperationCompleted(ByVal arg As Object)
            ' No event is raised when nothing is subscribed.
            If (Not (Me.DirectAccessDealerConnectionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DirectAccessDealerConnectionsCompleted(Me, New DirectAccessDealerConnectionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckCustomerTransactions", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckCustomerTransactions(ByVal CustomerID As Integer, ByVal strDealerCode As String) As Boolean
            ' The Boolean result comes back as an XML boolean element and is deserialized before
            ' Invoke returns.
            Dim results() As Object = Me.Invoke("CheckCustomerTransactions", New Object() {CustomerID, strDealerCode})
            ' When a Nothing is converted to Boolean, VB gives False, so a missing value reads the
            ' same as a negative answer.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckCustomerTransactionsAsync(ByVal CustomerID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.CheckCustomerTransactionsAsync(CustomerID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckCustomerTransactionsAsync(ByVal CustomerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CheckCustomerTransactionsOperationCompleted Is Nothing) Then
                Me.CheckCustomerTransactionsOperationCompleted = AddressOf Me.OnCheckCustomerTransactionsOperationCompleted
            End If
            ' Argument order matches the blocking CheckCustomerTransactions: customer id first,
            ' dealer code second.
            Me.InvokeAsync("CheckCustomerTransactions", New Object() {CustomerID, strDealerCode}, Me.CheckCustomerTransactionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckCustomerTransactionsOperationCompleted(ByVal arg As Object)
            ' Handlers receive the Boolean through CheckCustomerTransactionsCompletedEventArgs
            ' once the call completes.
            If (Not (Me.CheckCustomerTransactionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckCustomerTransactionsCompleted(Me, New CheckCustomerTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ContactCommunicationDataUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContactCommunicationDataUpdate(ByVal ProspectTypeID As Integer, ByVal CustomerID As Integer, ByVal CommunicationTypeID As Integer, ByVal StatusID As Integer, ByVal PhoneNo As String, ByVal strDealerCode As String, ByVal ContactCommunicationID As Integer, ByVal LastContactedByID As Integer, ByVal ContactID As Integer) As Integer
            ' Nine arguments go out in a fixed order, and eight of them are Integer. Transposing
            ' two of them, say CustomerID and ContactID, still compiles and serializes, and the
            ' service simply receives each value in the wrong element. Keep this array in the
            ' exact order of the parameter list.
            Dim results() As Object = Me.Invoke("ContactCommunicationDataUpdate", New Object() {ProspectTypeID, CustomerID, CommunicationTypeID, StatusID, PhoneNo, strDealerCode, ContactCommunicationID, LastContactedByID, ContactID})
            ' When a Nothing is converted to Integer, VB gives 0, so an absent return value cannot
            ' be told apart from a returned 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ContactCommunicationDataUpdateAsync(ByVal ProspectTypeID As Integer, ByVal CustomerID As Integer, ByVal CommunicationTypeID As Integer, ByVal StatusID As Integer, ByVal PhoneNo As String, ByVal strDealerCode As String, ByVal ContactCommunicationID As Integer, ByVal LastContactedByID As Integer, ByVal ContactID As Integer)
            ' Passes all nine arguments through unchanged and adds a Nothing userState.
            Me.ContactCommunicationDataUpdateAsync(ProspectTypeID, CustomerID, CommunicationTypeID, StatusID, PhoneNo, strDealerCode, ContactCommunicationID, LastContactedByID, ContactID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ContactCommunicationDataUpdateAsync(ByVal ProspectTypeID As Integer, ByVal CustomerID As Integer, ByVal CommunicationTypeID As Integer, ByVal StatusID As Integer, ByVal PhoneNo As String, ByVal strDealerCode As String, ByVal ContactCommunicationID As Integer, ByVal LastContactedByID As Integer, ByVal ContactID As Integer, ByVal userState As Object)
            If (Me.ContactCommunicationDataUpdateOperationCompleted Is Nothing) Then
                Me.ContactCommunicationDataUpdateOperationCompleted = AddressOf Me.OnContactCommunicationDataUpdateOperationCompleted
            End If
            ' This array must match the blocking call's array element for element, because both
            ' are serialized against the same ContactCommunicationDataUpdate metadata.
            Me.InvokeAsync("ContactCommunicationDataUpdate", New Object() {ProspectTypeID, CustomerID, CommunicationTypeID, StatusID, PhoneNo, strDealerCode, ContactCommunicationID, LastContactedByID, ContactID}, Me.ContactCommunicationDataUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnContactCommunicationDataUpdateOperationCompleted(ByVal arg As Object)
            ' The Integer result is unboxed by the typed args class, not here.
            If (Not (Me.ContactCommunicationDataUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ContactCommunicationDataUpdateCompleted(Me, New ContactCommunicationDataUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ContactCommunicationDataUpdates", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContactCommunicationDataUpdates(ByVal drChanges As System.Data.DataSet, ByVal CommunicationTypeID As Integer, ByVal strDealerCode As String) As Integer
            ' The DataSet is serialized into the request as XML, written as its schema followed by
            ' a diffgram, so row states such as added, modified or deleted travel with the rows
            ' and a large set makes a large message.
            Dim results() As Object = Me.Invoke("ContactCommunicationDataUpdates", New Object() {drChanges, CommunicationTypeID, strDealerCode})
            ' The Integer reply is unboxed at index 0 of the results array, and a missing value
            ' becomes 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ContactCommunicationDataUpdatesAsync(ByVal drChanges As System.Data.DataSet, ByVal CommunicationTypeID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.ContactCommunicationDataUpdatesAsync(drChanges, CommunicationTypeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ContactCommunicationDataUpdatesAsync(ByVal drChanges As System.Data.DataSet, ByVal CommunicationTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ContactCommunicationDataUpdatesOperationCompleted Is Nothing) Then
                Me.ContactCommunicationDataUpdatesOperationCompleted = AddressOf Me.OnContactCommunicationDataUpdatesOperationCompleted
            End If
            ' The DataSet is serialized when the request is sent. Changing it while the call is
            ' pending can change what goes over the wire.
            Me.InvokeAsync("ContactCommunicationDataUpdates", New Object() {drChanges, CommunicationTypeID, strDealerCode}, Me.ContactCommunicationDataUpdatesOperationCompleted, userState)
        End Sub
        
        Private Sub OnContactCommunicationDataUpdatesOperationCompleted(ByVal arg As Object)
            ' The completion goes to ContactCommunicationDataUpdatesCompleted only when a handler
            ' is attached.
            If (Not (Me.ContactCommunicationDataUpdatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ContactCommunicationDataUpdatesCompleted(Me, New ContactCommunicationDataUpdatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerConnectionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerConnectionList(ByVal bWithDeatails As Boolean, ByVal CustomerReference As String, ByVal Customer As String, ByVal OrganizationName As String, ByVal PostCode As String, ByVal AccountManagerID As Integer, ByVal ConnectionStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Eight arguments in parameter order, with the Boolean bWithDeatails first and the
            ' dealer code last; the two Integer identifiers in the middle can be swapped without
            ' any compile error, so keep their order.
            Dim results() As Object = Me.Invoke("CustomerConnectionList", New Object() {bWithDeatails, CustomerReference, Customer, OrganizationName, PostCode, AccountManagerID, ConnectionStatusID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerConnectionListAsync(ByVal bWithDeatails As Boolean, ByVal CustomerReference As String, ByVal Customer As String, ByVal OrganizationName As String, ByVal PostCode As String, ByVal AccountManagerID As Integer, ByVal ConnectionStatusID As Integer, ByVal strDealerCode As String)
            ' Forwards all eight search arguments with a Nothing userState.
            Me.CustomerConnectionListAsync(bWithDeatails, CustomerReference, Customer, OrganizationName, PostCode, AccountManagerID, ConnectionStatusID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerConnectionListAsync(ByVal bWithDeatails As Boolean, ByVal CustomerReference As String, ByVal Customer As String, ByVal OrganizationName As String, ByVal PostCode As String, ByVal AccountManagerID As Integer, ByVal ConnectionStatusID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerConnectionListOperationCompleted Is Nothing) Then
                Me.CustomerConnectionListOperationCompleted = AddressOf Me.OnCustomerConnectionListOperationCompleted
            End If
            ' Same eight-element array as the blocking CustomerConnectionList, in the same order.
            Me.InvokeAsync("CustomerConnectionList", New Object() {bWithDeatails, CustomerReference, Customer, OrganizationName, PostCode, AccountManagerID, ConnectionStatusID, strDealerCode}, Me.CustomerConnectionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerConnectionListOperationCompleted(ByVal arg As Object)
            ' The resulting DataSet reaches subscribers through CustomerConnectionListCompleted.
            If (Not (Me.CustomerConnectionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerConnectionListCompleted(Me, New CustomerConnectionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetCustomerLatestContractEndDate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomerLatestContractEndDate(ByVal intCustomerID As Integer, ByVal PhoneNumber As String, ByVal intNetworkID As Integer, ByVal dealerCode As String) As System.Data.DataSet
            ' With wrapped literal style, parameter names become the element names inside the
            ' request wrapper. Renaming intCustomerID, PhoneNumber, intNetworkID or dealerCode
            ' here changes the XML sent, and the service may no longer match it, even though the
            ' code still compiles.
            Dim results() As Object = Me.Invoke("GetCustomerLatestContractEndDate", New Object() {intCustomerID, PhoneNumber, intNetworkID, dealerCode})
            ' Returns the DataSet from index 0, or Nothing if the response holds none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCustomerLatestContractEndDateAsync(ByVal intCustomerID As Integer, ByVal PhoneNumber As String, ByVal intNetworkID As Integer, ByVal dealerCode As String)
            ' Forwards with a Nothing userState.
            Me.GetCustomerLatestContractEndDateAsync(intCustomerID, PhoneNumber, intNetworkID, dealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCustomerLatestContractEndDateAsync(ByVal intCustomerID As Integer, ByVal PhoneNumber As String, ByVal intNetworkID As Integer, ByVal dealerCode As String, ByVal userState As Object)
            If (Me.GetCustomerLatestContractEndDateOperationCompleted Is Nothing) Then
                Me.GetCustomerLatestContractEndDateOperationCompleted = AddressOf Me.OnGetCustomerLatestContractEndDateOperationCompleted
            End If
            ' Uses the GetCustomerLatestContractEndDate metadata, so the element names and order
            ' come from that method's parameters.
            Me.InvokeAsync("GetCustomerLatestContractEndDate", New Object() {intCustomerID, PhoneNumber, intNetworkID, dealerCode}, Me.GetCustomerLatestContractEndDateOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomerLatestContractEndDateOperationCompleted(ByVal arg As Object)
            ' As with every handler here, the DataSet and any error reach callers only through the
            ' GetCustomerLatestContractEndDateCompleted event.
            If (Not (Me.GetCustomerLatestContractEndDateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustomerLatestContractEndDateCompleted(Me, New GetCustomerLatestContractEndDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
