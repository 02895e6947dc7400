' Client-side SOAP calls for customer-address, contact, customer-type and dealer operations on the
' wsMain service, sent as document-literal wrapped messages over HTTP through the inherited
' SoapHttpClientProtocol. Each operation has a blocking function that passes its arguments to
' Invoke in declared order and casts the first element of the returned array, plus an Async pair
' in which the short form forwards with a Nothing userState. The long Async form first stores a
' completion delegate in that operation's field, then calls InvokeAsync. When the reply arrives,
' the matching private handler repacks the InvokeCompletedEventArgs into a typed args object and
' raises the operation's completed event, but only if a listener is attached. Overloaded .NET
' names reach distinct wire messages through MessageName aliases such as
' CustomerAddressListCompressed1 and DealerListForSale1.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each SendOrPostCallback field in this group starts as Nothing and is set on the first
        ''' call of its operation's long Async overload. That one delegate is then reused for every
        ''' later asynchronous call of the same operation on this proxy instance, so the fields are
        ''' per-instance state shared by all of that operation's Async calls.
        ''' </summary>
        Private CustomerAddressListCompressed1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerAddressByteListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerAddressByteListForSaleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerTypeListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerContactListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerContactListCompressedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerSearchSaleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DealerListForSaleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DealerListForSale1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private DealerSearchForDisplayOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion handler for the asynchronous CustomerAddressListCompressed call. In VB the
        ''' event's backing field is named with an Event suffix, so the Is Nothing test skips all
        ''' work when nobody has subscribed. Without it, RaiseEvent would be harmless, but the args
        ''' object would be built for nothing.
        ''' </summary>
        Private Sub OnCustomerAddressListCompressedOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerAddressListCompressedCompletedEvent) Is Nothing) Then
                ' arg is typed Object because of the SendOrPostCallback signature, and the cast
                ' recovers the InvokeCompletedEventArgs that InvokeAsync posts back.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed along, not thrown here. A listener should check
                ' them before using the results, because a failed or cancelled call carries no
                ' usable payload.
                RaiseEvent CustomerAddressListCompressedCompleted(Me, New CustomerAddressListCompressedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The .NET method is an overload of CustomerAddressListCompressed, but on the wire it is
        ''' sent and read as the CustomerAddressListCompressedWithActiveFlag request and response
        ''' elements. MessageName CustomerAddressListCompressed1 is the key that Invoke and
        ''' InvokeAsync use to find this method's SOAP mapping, so the string in the calls below
        ''' must match it exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerAddressListCompressedWithActiveFlag", RequestElementName:="CustomerAddressListCompressedWithActiveFlag", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="CustomerAddressListCompressedWithActiveFlagResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.WebMethodAttribute(MessageName:="CustomerAddressListCompressed1")>  _
        Public Overloads Function CustomerAddressListCompressed(ByVal iID As Integer, ByVal strDealerCode As String, ByVal bStatus As Boolean) As <System.Xml.Serialization.XmlElementAttribute("CustomerAddressListCompressedWithActiveFlagResult", DataType:="base64Binary")> Byte()
            ' Invoke serializes the array by position against this method's parameter list. If
            ' iID, strDealerCode and bStatus were reordered, each value would be written under
            ' another parameter's element name, or the call would fail on a type mismatch.
            Dim results() As Object = Me.Invoke("CustomerAddressListCompressed1", New Object() {iID, strDealerCode, bStatus})
            ' results(0) holds the payload from the
            ' CustomerAddressListCompressedWithActiveFlagResult element, already decoded from
            ' base64. The bytes are returned as received, with no decompression or parsing in this
            ' proxy.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Short form: forwards to the four-argument overload with userState Nothing, so the
        ''' completed event reports a Nothing UserState for calls started here.
        ''' </summary>
        Public Overloads Sub CustomerAddressListCompressed1Async(ByVal iID As Integer, ByVal strDealerCode As String, ByVal bStatus As Boolean)
            Me.CustomerAddressListCompressed1Async(iID, strDealerCode, bStatus, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed through InvokeAsync to the completed event's UserState unchanged.
        ''' This lets a caller that starts several overlapping calls tell which result belongs to
        ''' which request.
        ''' </summary>
        Public Overloads Sub CustomerAddressListCompressed1Async(ByVal iID As Integer, ByVal strDealerCode As String, ByVal bStatus As Boolean, ByVal userState As Object)
            ' The delegate is created only when the field is still Nothing, so repeated Async
            ' calls do not allocate a new callback each time.
            If (Me.CustomerAddressListCompressed1OperationCompleted Is Nothing) Then
                Me.CustomerAddressListCompressed1OperationCompleted = AddressOf Me.OnCustomerAddressListCompressed1OperationCompleted
            End If
            ' InvokeAsync returns at once. The reply is delivered later through the stored
            ' callback, which the event-based async pattern posts to the synchronization context
            ' captured when the call started, such as the UI thread in a forms application.
            Me.InvokeAsync("CustomerAddressListCompressed1", New Object() {iID, strDealerCode, bStatus}, Me.CustomerAddressListCompressed1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles only the CustomerAddressListCompressed1 message and raises its own event.
        ''' Listeners of the two-argument overload's event never receive results of this
        ''' three-argument call, and the reverse holds as well.
        ''' </summary>
        Private Sub OnCustomerAddressListCompressed1OperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerAddressListCompressed1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerAddressListCompressed1Completed(Me, New CustomerAddressListCompressed1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No MessageName or element-name overrides are given, so the Invoke key and the wire
        ''' request element are both CustomerAddressByteList. The response element takes the default
        ''' name built from the method name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerAddressByteList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerAddressByteList(ByVal iID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The two values are sent in parameter order: the integer id first, then the dealer
            ' code string.
            Dim results() As Object = Me.Invoke("CustomerAddressByteList", New Object() {iID, strDealerCode})
            ' The base64 result element is decoded into a Byte array, and the cast simply exposes
            ' it with its real type.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Convenience form that starts the call with no userState.
        ''' </summary>
        Public Overloads Sub CustomerAddressByteListAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            Me.CustomerAddressByteListAsync(iID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy-delegate-then-InvokeAsync sequence as every other long Async form in this
        ''' class, keyed by the string CustomerAddressByteList.
        ''' </summary>
        Public Overloads Sub CustomerAddressByteListAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerAddressByteListOperationCompleted Is Nothing) Then
                Me.CustomerAddressByteListOperationCompleted = AddressOf Me.OnCustomerAddressByteListOperationCompleted
            End If
            ' The Invoke key here must stay identical to the one used by the synchronous
            ' CustomerAddressByteList, because both resolve the same SOAP method mapping.
            Me.InvokeAsync("CustomerAddressByteList", New Object() {iID, strDealerCode}, Me.CustomerAddressByteListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises CustomerAddressByteListCompleted only when a listener exists, wrapping results,
        ''' error, cancellation flag and user state.
        ''' </summary>
        Private Sub OnCustomerAddressByteListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerAddressByteListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerAddressByteListCompleted(Me, New CustomerAddressByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A four-parameter variant of the byte-list call that adds a channel id and a sale order
        ''' id. It is still returned as a base64 Byte array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerAddressByteListForSale", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerAddressByteListForSale(ByVal iID As Integer, ByVal iChannelID As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The array order iID, iChannelID, iSaleOrderID, strDealerCode must mirror the
            ' parameter list. Swapping the two middle integers would compile and send without
            ' error, but with the values under the wrong elements.
            Dim results() As Object = Me.Invoke("CustomerAddressByteListForSale", New Object() {iID, iChannelID, iSaleOrderID, strDealerCode})
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing to the overload that takes userState.
        ''' </summary>
        Public Overloads Sub CustomerAddressByteListForSaleAsync(ByVal iID As Integer, ByVal iChannelID As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String)
            Me.CustomerAddressByteListForSaleAsync(iID, iChannelID, iSaleOrderID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own delegate field, so its completion never reaches the CustomerAddressByteList
        ''' handler even though the payload type is the same.
        ''' </summary>
        Public Overloads Sub CustomerAddressByteListForSaleAsync(ByVal iID As Integer, ByVal iChannelID As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerAddressByteListForSaleOperationCompleted Is Nothing) Then
                Me.CustomerAddressByteListForSaleOperationCompleted = AddressOf Me.OnCustomerAddressByteListForSaleOperationCompleted
            End If
            Me.InvokeAsync("CustomerAddressByteListForSale", New Object() {iID, iChannelID, iSaleOrderID, strDealerCode}, Me.CustomerAddressByteListForSaleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion data in CustomerAddressByteListForSaleCompletedEventArgs and raises
        ''' the matching event when it is subscribed.
        ''' </summary>
        Private Sub OnCustomerAddressByteListForSaleOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerAddressByteListForSaleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerAddressByteListForSaleCompleted(Me, New CustomerAddressByteListForSaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the byte-returning calls, this one returns a System.Data.DataSet, which the XML
        ''' serializer rebuilds from the schema and rows carried in the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerTypeList(ByVal iCustomerTypeID As Integer, ByVal bDisplayInCustomer As Boolean, ByVal bDisplayInDealer As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' The two Booleans travel as separate elements in the order bDisplayInCustomer, then
            ' bDisplayInDealer. Because both have the same type, swapping them in this array would
            ' not be caught anywhere.
            Dim results() As Object = Me.Invoke("CustomerTypeList", New Object() {iCustomerTypeID, bDisplayInCustomer, bDisplayInDealer, strDealerCode})
            ' The cast succeeds because the method's declared return type makes the serializer
            ' produce a DataSet for results(0).
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short form with no userState.
        ''' </summary>
        Public Overloads Sub CustomerTypeListAsync(ByVal iCustomerTypeID As Integer, ByVal bDisplayInCustomer As Boolean, ByVal bDisplayInDealer As Boolean, ByVal strDealerCode As String)
            Me.CustomerTypeListAsync(iCustomerTypeID, bDisplayInCustomer, bDisplayInDealer, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Long form that caches the CustomerTypeList callback, then queues the call.
        ''' </summary>
        Public Overloads Sub CustomerTypeListAsync(ByVal iCustomerTypeID As Integer, ByVal bDisplayInCustomer As Boolean, ByVal bDisplayInDealer As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerTypeListOperationCompleted Is Nothing) Then
                Me.CustomerTypeListOperationCompleted = AddressOf Me.OnCustomerTypeListOperationCompleted
            End If
            Me.InvokeAsync("CustomerTypeList", New Object() {iCustomerTypeID, bDisplayInCustomer, bDisplayInDealer, strDealerCode}, Me.CustomerTypeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raised event args carry the DataSet inside invokeArgs.Results, together with any Error
        ''' or cancellation.
        ''' </summary>
        Private Sub OnCustomerTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerTypeListCompleted(Me, New CustomerTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same inputs as CustomerContactListCompressed, but the result comes back as a DataSet
        ''' rather than base64 bytes. Pick one or the other depending on which form the caller
        ''' consumes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerContactList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerContactList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The id is sent first and the dealer code second, matching the parameter order.
            Dim results() As Object = Me.Invoke("CustomerContactList", New Object() {iID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CustomerContactListAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            Me.CustomerContactListAsync(iID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily sets the CustomerContactList callback field, then starts the request.
        ''' </summary>
        Public Overloads Sub CustomerContactListAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerContactListOperationCompleted Is Nothing) Then
                Me.CustomerContactListOperationCompleted = AddressOf Me.OnCustomerContactListOperationCompleted
            End If
            Me.InvokeAsync("CustomerContactList", New Object() {iID, strDealerCode}, Me.CustomerContactListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for CustomerContactList. Nothing is raised when no handler is attached.
        ''' </summary>
        Private Sub OnCustomerContactListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerContactListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerContactListCompleted(Me, New CustomerContactListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Byte-array twin of CustomerContactList. The result element is declared base64Binary, so
        ''' the Byte array is whatever the service encoded; this proxy does not inflate or interpret
        ''' it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerContactListCompressed", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerContactListCompressed(ByVal iID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The Invoke key CustomerContactListCompressed must match the method name, because no
            ' MessageName alias is set.
            Dim results() As Object = Me.Invoke("CustomerContactListCompressed", New Object() {iID, strDealerCode})
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub CustomerContactListCompressedAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            Me.CustomerContactListCompressedAsync(iID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field is shared by all Async calls of this operation on the instance, so it
        ''' is assigned only once.
        ''' </summary>
        Public Overloads Sub CustomerContactListCompressedAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerContactListCompressedOperationCompleted Is Nothing) Then
                Me.CustomerContactListCompressedOperationCompleted = AddressOf Me.OnCustomerContactListCompressedOperationCompleted
            End If
            Me.InvokeAsync("CustomerContactListCompressed", New Object() {iID, strDealerCode}, Me.CustomerContactListCompressedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises CustomerContactListCompressedCompleted with the decoded bytes available through
        ''' the wrapped results.
        ''' </summary>
        Private Sub OnCustomerContactListCompressedOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerContactListCompressedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerContactListCompressedCompleted(Me, New CustomerContactListCompressedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Of the calls here, only this one carries a SOAP header. The attribute names the member
        ''' cCalritroAuthenticationValue, whose value is serialized into the request header. Set it
        ''' on this instance before calling either the synchronous or the Async form.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerSearchSale", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function CustomerSearchSale(ByVal sLastName As String, ByVal sPostCode As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Only the three body values are in this array. The SOAP header is taken from the
            ' member named in the attribute, not from these arguments, so adding a credential
            ' parameter here would put it in the body instead.
            Dim results() As Object = Me.Invoke("CustomerSearchSale", New Object() {sLastName, sPostCode, strDealerCode})
            ' The search result is returned as a DataSet built from the response XML.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState. The header member is read from this instance just as it is
        ''' for the synchronous call.
        ''' </summary>
        Public Overloads Sub CustomerSearchSaleAsync(ByVal sLastName As String, ByVal sPostCode As String, ByVal strDealerCode As String)
            Me.CustomerSearchSaleAsync(sLastName, sPostCode, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Long Async form. It caches the CustomerSearchSale callback, then queues the request
        ''' together with the header described above.
        ''' </summary>
        Public Overloads Sub CustomerSearchSaleAsync(ByVal sLastName As String, ByVal sPostCode As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerSearchSaleOperationCompleted Is Nothing) Then
                Me.CustomerSearchSaleOperationCompleted = AddressOf Me.OnCustomerSearchSaleOperationCompleted
            End If
            Me.InvokeAsync("CustomerSearchSale", New Object() {sLastName, sPostCode, strDealerCode}, Me.CustomerSearchSaleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes the search DataSet, error and cancellation state to CustomerSearchSaleCompleted
        ''' listeners.
        ''' </summary>
        Private Sub OnCustomerSearchSaleOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerSearchSaleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerSearchSaleCompleted(Me, New CustomerSearchSaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This overload keeps the default message name DealerListForSale. The two-argument form
        ''' and the three-argument DealerListForSale1 form therefore reach different server
        ''' operations, not one operation with an optional flag.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerListForSale", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function DealerListForSale(ByVal CustomerID As Integer, ByVal DealerCode As String) As System.Data.DataSet
            ' CustomerID goes first and DealerCode second, in parameter order.
            Dim results() As Object = Me.Invoke("DealerListForSale", New Object() {CustomerID, DealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short form with a Nothing userState.
        ''' </summary>
        Public Overloads Sub DealerListForSaleAsync(ByVal CustomerID As Integer, ByVal DealerCode As String)
            Me.DealerListForSaleAsync(CustomerID, DealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the DealerListForSale callback field, which is separate from the one for the
        ''' credit-terms overload.
        ''' </summary>
        Public Overloads Sub DealerListForSaleAsync(ByVal CustomerID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            If (Me.DealerListForSaleOperationCompleted Is Nothing) Then
                Me.DealerListForSaleOperationCompleted = AddressOf Me.OnDealerListForSaleOperationCompleted
            End If
            Me.InvokeAsync("DealerListForSale", New Object() {CustomerID, DealerCode}, Me.DealerListForSaleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DealerListForSaleCompleted, whose args wrap the returned DataSet.
        ''' </summary>
        Private Sub OnDealerListForSaleOperationCompleted(ByVal arg As Object)
            If (Not (Me.DealerListForSaleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealerListForSaleCompleted(Me, New DealerListForSaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' On the wire this is the DealerListForSaleWithCreditTerms request and response, and the
        ''' result element is renamed DealerListForSaleWithCreditTermsResult. The alias
        ''' DealerListForSale1 is what Invoke and InvokeAsync must name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerListForSaleWithCreditTerms", RequestElementName:="DealerListForSaleWithCreditTerms", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="DealerListForSaleWithCreditTermsResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.WebMethodAttribute(MessageName:="DealerListForSale1")>  _
        Public Overloads Function DealerListForSale(ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal DealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("DealerListForSaleWithCreditTermsResult")> System.Data.DataSet
            ' bCheckCreditTerms sits between CustomerID and DealerCode, so the array keeps that
            ' middle position to match the parameter list.
            Dim results() As Object = Me.Invoke("DealerListForSale1", New Object() {CustomerID, bCheckCreditTerms, DealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short form: DealerListForSale1Async with no userState.
        ''' </summary>
        Public Overloads Sub DealerListForSale1Async(ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal DealerCode As String)
            Me.DealerListForSale1Async(CustomerID, bCheckCreditTerms, DealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The method name carries the 1 suffix because a second DealerListForSaleAsync with a
        ''' Boolean in the middle would be hard to tell apart. It is keyed, like the synchronous
        ''' call, by DealerListForSale1.
        ''' </summary>
        Public Overloads Sub DealerListForSale1Async(ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal DealerCode As String, ByVal userState As Object)
            If (Me.DealerListForSale1OperationCompleted Is Nothing) Then
                Me.DealerListForSale1OperationCompleted = AddressOf Me.OnDealerListForSale1OperationCompleted
            End If
            Me.InvokeAsync("DealerListForSale1", New Object() {CustomerID, bCheckCreditTerms, DealerCode}, Me.DealerListForSale1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Separate handler and event for the credit-terms variant, so its results never arrive on
        ''' DealerListForSaleCompleted.
        ''' </summary>
        Private Sub OnDealerListForSale1OperationCompleted(ByVal arg As Object)
            If (Not (Me.DealerListForSale1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealerListForSale1Completed(Me, New DealerListForSale1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A 24-parameter search, mixing strings, integer ids and Boolean flags, that returns its
        ''' matches as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerSearchForDisplay", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerSearchForDisplay(ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal bApproved As Boolean, ByVal AlternativeRef As String, ByVal CustomerCategoryID As Integer, ByVal AccountManagerID As Integer, ByVal PhoneAll As String, ByVal NetworkDealerCode As String, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal SourceID As Integer, ByVal ApprovalStatus As Integer, ByVal bShowAll As Boolean) As System.Data.DataSet
            ' Every one of the 24 values is sent as passed, with zeros and False included. Nothing
            ' here drops or defaults a filter, so the array must list all parameters in declared
            ' order, from FirstName through bShowAll.
            Dim results() As Object = Me.Invoke("DealerSearchForDisplay", New Object() {FirstName, LastName, Name, OrganisationName, CustomerCode, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, bApproved, AlternativeRef, CustomerCategoryID, AccountManagerID, PhoneAll, NetworkDealerCode, LoggingEmpID, DealerCode, SourceID, ApprovalStatus, bShowAll})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short form: repeats all 24 search values and adds a Nothing userState.
        ''' </summary>
        Public Overloads Sub DealerSearchForDisplayAsync(ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal bApproved As Boolean, ByVal AlternativeRef As String, ByVal CustomerCategoryID As Integer, ByVal AccountManagerID As Integer, ByVal PhoneAll As String, ByVal NetworkDealerCode As String, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal SourceID As Integer, ByVal ApprovalStatus As Integer, ByVal bShowAll As Boolean)
            Me.DealerSearchForDisplayAsync(FirstName, LastName, Name, OrganisationName, CustomerCode, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, bApproved, AlternativeRef, CustomerCategoryID, AccountManagerID, PhoneAll, NetworkDealerCode, LoggingEmpID, DealerCode, SourceID, ApprovalStatus, bShowAll, Nothing)
        End Sub
        
        ''' <summary>
        ''' The long form keeps the same 24 parameters as the synchronous call, followed by
        ''' userState.
        ''' </summary>
        Public Overloads Sub DealerSearchForDisplayAsync(ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal bApproved As Boolean, ByVal AlternativeRef As String, ByVal CustomerCategoryID As Integer, ByVal AccountManagerID As Integer, ByVal PhoneAll As String, ByVal NetworkDealerCode As String, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal SourceID As Integer, ByVal ApprovalStatus As Integer, ByVal bShowAll As Boolean, ByVal userState As Object)
            If (Me.DealerSearchForDisplayOperationCompleted Is Nothing) Then
                Me.DealerSearchForDisplayOperationCompleted = AddressOf Me.OnDealerSearchForDisplayOperationCompleted
            End If
            ' The array must stay in step with the one in the synchronous DealerSearchForDisplay,
            ' because both are matched by position against the same method signature.
            Me.InvokeAsync("DealerSearchForDisplay", New Object() {FirstName, LastName, Name, OrganisationName, CustomerCode, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, bApproved, AlternativeRef, CustomerCategoryID, AccountManagerID, PhoneAll, NetworkDealerCode, LoggingEmpID, DealerCode, SourceID, ApprovalStatus, bShowAll}, Me.DealerSearchForDisplayOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DealerSearchForDisplayCompleted with the search DataSet when a listener is
        ''' attached.
        ''' </summary>
        Private Sub OnDealerSearchForDisplayOperationCompleted(ByVal arg As Object)
            If (Not (Me.DealerSearchForDisplayCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealerSearchForDisplayCompleted(Me, New DealerSearchForDisplayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split over two lines with &amp; and a line continuation. The joined
        ''' text must end in DealerSearchWithVatNumberForDistribution exactly, or the SOAPAction
        ''' header will not match the service's operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerSearchWithVatNumberForDistributi"& _ 
            "on", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerSearchWithVatNumberForDistribution(ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal bApproved As Boolean, ByVal AlternativeRef As String, ByVal CustomerCategoryID As Integer, ByVal AccountManagerID As Integer, ByVal PhoneAll As String, ByVal NetworkDealerCode As String, ByVal LoggingEmpID As Integer, ByVal VATNumber As String, ByVal SaleEmployeeID As Integer, ByVal DealerCode As String, ByVal bDeleted As Boolean, ByVal bShowAll As Boolean) As System.Data.DataSet
            ' The first 20 of these 25 values match DealerSearchForDisplay. After LoggingEmpID
            ' come VATNumber and SaleEmployeeID, then DealerCode, bDeleted and bShowAll; SourceID
            ' and ApprovalStatus do not appear. When editing, keep this order instead of copying
            ' the other search's array.
            Dim results() As Object = Me.Invoke("DealerSearchWithVatNumberForDistribution", New Object() {FirstName, LastName, Name, OrganisationName, CustomerCode, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, bApproved, AlternativeRef, CustomerCategoryID, AccountManagerID, PhoneAll, NetworkDealerCode, LoggingEmpID, VATNumber, SaleEmployeeID, DealerCode, bDeleted, bShowAll})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short form with the same 25 search values.
        ''' </summary>
        Public Overloads Sub DealerSearchWithVatNumberForDistributionAsync(ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal bApproved As Boolean, ByVal AlternativeRef As String, ByVal CustomerCategoryID As Integer, ByVal AccountManagerID As Integer, ByVal PhoneAll As String, ByVal NetworkDealerCode As String, ByVal LoggingEmpID As Integer, ByVal VATNumber As String, ByVal SaleEmployeeID As Integer, ByVal DealerCode As String, ByVal bDeleted As Boolean, ByVal bShowAll As Boolean)
            ' Forwards to the overload that also takes userState, passing Nothing, so the
            ' completion reports no user state.
            Me.DealerSearchWithVatNumberForDistributionAsync(FirstName, LastName, Name, OrganisationName, CustomerCode, Reference, Active, PostCode, Street, City, CountryID, Mobile, Phone, bApproved, AlternativeRef, CustomerCategoryID, AccountManagerID, PhoneAll, NetworkDealerCode, LoggingEmpID, VATNumber, SaleEmployeeID, DealerCode, bDeleted, bShowAll, Nothing)
        End Sub
        
    End Class
    
End Namespace
