' Client-side calls to a SOAP web service: each remote operation has a blocking method that sends
' its arguments through Invoke and casts the first returned value, plus Async overloads that
' follow the event-based pattern. An Async call caches a completion callback in a per-operation
' field the first time it runs, then hands it to InvokeAsync with the argument array and an
' optional userState. When the reply arrives, the private On...OperationCompleted handler wraps
' the outcome in an event args object and raises the matching Completed event. A result, an error
' or a cancellation all arrive through that one event, so it must be subscribed by the time the
' reply is handled or the outcome is dropped. Every operation takes a dealer code string as its
' last argument.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
	
	Partial Public Class wsMain
		Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts ResidentialStatusList without blocking; the argument array must list the ID first
        ''' and the dealer code second, because values are matched to the operation's parameters by
        ''' position.
        ''' </summary>
        Public Overloads Sub ResidentialStatusListAsync(ByVal iResidentialStatusID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is built once and stored in the field, so later calls on the
            ' same proxy instance reuse it instead of allocating a new one.
            If (Me.ResidentialStatusListOperationCompleted Is Nothing) Then
                Me.ResidentialStatusListOperationCompleted = AddressOf Me.OnResidentialStatusListOperationCompleted
            End If
            ' InvokeAsync returns at once; the reply is posted through the synchronization context
            ' captured at this call, so under a UI context the completion handler runs on the
            ' calling thread. userState comes back unchanged in the event args, letting callers
            ' match replies to requests or cancel this call with CancelAsync.
            Me.InvokeAsync("ResidentialStatusList", New Object() {iResidentialStatusID, strDealerCode}, Me.ResidentialStatusListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' SendOrPostCallback passes a single Object, so the InvokeCompletedEventArgs built by
        ''' InvokeAsync arrives untyped and is cast back below.
        ''' </summary>
        Private Sub OnResidentialStatusListOperationCompleted(ByVal arg As Object)
            ' ResidentialStatusListCompletedEvent is the backing delegate field VB creates for the
            ' ResidentialStatusListCompleted event; it is Nothing while no handler is attached,
            ' and then the reply is discarded without building any event args.
            If (Not (Me.ResidentialStatusListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the server's return values, Error holds any exception raised by
                ' the call, such as a SOAP fault or a network failure, and Cancelled is True when
                ' CancelAsync stopped it; all four are forwarded unchanged.
                RaiseEvent ResidentialStatusListCompleted(Me, New ResidentialStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal style: the request body is one element named after the operation in the
        ''' request namespace, with one child element per argument, and the first string is sent as
        ''' the SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AcceleratorTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AcceleratorTypeList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks until the reply arrives and finds this method's SOAP metadata by the
            ' name given, so the string must stay identical to the method name; a SOAP fault
            ' surfaces here as a SoapException.
            Dim results() As Object = Me.Invoke("AcceleratorTypeList", New Object() {strDealerCode})
            ' results(0) is the operation's return value; when it is Nothing, CType returns
            ' Nothing rather than failing, so callers should test the DataSet before use.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the completion args carry Nothing and concurrent
        ''' AcceleratorTypeList replies cannot be told apart by state.
        ''' </summary>
        Public Overloads Sub AcceleratorTypeListAsync(ByVal strDealerCode As String)
            Me.AcceleratorTypeListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sends only the dealer code; the same shared callback field serves every concurrent call,
        ''' and each call is told apart only by its userState.
        ''' </summary>
        Public Overloads Sub AcceleratorTypeListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy creation means the field stays Nothing until the first asynchronous
            ' AcceleratorTypeList call on this instance.
            If (Me.AcceleratorTypeListOperationCompleted Is Nothing) Then
                Me.AcceleratorTypeListOperationCompleted = AddressOf Me.OnAcceleratorTypeListOperationCompleted
            End If
            ' The operation name string must match the one on the synchronous AcceleratorTypeList,
            ' since both resolve the same SOAP metadata by name.
            Me.InvokeAsync("AcceleratorTypeList", New Object() {strDealerCode}, Me.AcceleratorTypeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the AcceleratorTypeList reply, failure or cancellation is delivered, and
        ''' converts the untyped argument into the public event.
        ''' </summary>
        Private Sub OnAcceleratorTypeListOperationCompleted(ByVal arg As Object)
            ' With no subscriber the outcome is dropped silently, including any Error, so a failed
            ' call goes unnoticed unless a handler is attached.
            If (Not (Me.AcceleratorTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AcceleratorTypeListCompleted(Me, New AcceleratorTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return value is marked base64Binary, so the byte array travels as base64 text in the
        ''' reply and is decoded back into bytes before the cast below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConcurrencyCheckGetLastUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConcurrencyCheckGetLastUpdate(ByVal ObjectTypeID As Integer, ByVal ObjectID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The order is object type ID, object ID, then dealer code; swapping the two integers
            ' still compiles but would ask about a different object.
            Dim results() As Object = Me.Invoke("ConcurrencyCheckGetLastUpdate", New Object() {ObjectTypeID, ObjectID, strDealerCode})
            ' The cast expects a Byte array; if the reply holds no element, Nothing is returned
            ' instead of an empty array.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Same request as the userState overload below, with Nothing as state.
        ''' </summary>
        Public Overloads Sub ConcurrencyCheckGetLastUpdateAsync(ByVal ObjectTypeID As Integer, ByVal ObjectID As Integer, ByVal strDealerCode As String)
            Me.ConcurrencyCheckGetLastUpdateAsync(ObjectTypeID, ObjectID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument array repeats the synchronous method's order exactly; a mismatch would send
        ''' values under the wrong element names.
        ''' </summary>
        Public Overloads Sub ConcurrencyCheckGetLastUpdateAsync(ByVal ObjectTypeID As Integer, ByVal ObjectID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ConcurrencyCheckGetLastUpdateOperationCompleted Is Nothing) Then
                Me.ConcurrencyCheckGetLastUpdateOperationCompleted = AddressOf Me.OnConcurrencyCheckGetLastUpdateOperationCompleted
            End If
            ' Any error from the server is reported later through the Completed event rather than
            ' thrown here.
            Me.InvokeAsync("ConcurrencyCheckGetLastUpdate", New Object() {ObjectTypeID, ObjectID, strDealerCode}, Me.ConcurrencyCheckGetLastUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds ConcurrencyCheckGetLastUpdateCompletedEventArgs from the raw results, so the byte
        ''' array is reached through that args object rather than returned.
        ''' </summary>
        Private Sub OnConcurrencyCheckGetLastUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConcurrencyCheckGetLastUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConcurrencyCheckGetLastUpdateCompleted(Me, New ConcurrencyCheckGetLastUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A Sub: the operation has no return value, so the reply signals only success or a fault.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConcurrencyCheckUpdateLastUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ConcurrencyCheckUpdateLastUpdate(ByVal ObjectTypeID As Integer, ByVal ObjectID As Integer, ByVal strColumnName As String, ByVal strDealerCode As String)
            ' The array Invoke returns is ignored; a failure still throws, so returning normally
            ' means the server completed the call without a fault.
            Me.Invoke("ConcurrencyCheckUpdateLastUpdate", New Object() {ObjectTypeID, ObjectID, strColumnName, strDealerCode})
        End Sub
        
        ''' <summary>
        ''' The column name is the third argument and sits between the object ID and the dealer code
        ''' in the request.
        ''' </summary>
        Public Overloads Sub ConcurrencyCheckUpdateLastUpdateAsync(ByVal ObjectTypeID As Integer, ByVal ObjectID As Integer, ByVal strColumnName As String, ByVal strDealerCode As String)
            Me.ConcurrencyCheckUpdateLastUpdateAsync(ObjectTypeID, ObjectID, strColumnName, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Unlike the other Async methods here, completion yields no data, only whether the update
        ''' succeeded, failed or was cancelled.
        ''' </summary>
        Public Overloads Sub ConcurrencyCheckUpdateLastUpdateAsync(ByVal ObjectTypeID As Integer, ByVal ObjectID As Integer, ByVal strColumnName As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ConcurrencyCheckUpdateLastUpdateOperationCompleted Is Nothing) Then
                Me.ConcurrencyCheckUpdateLastUpdateOperationCompleted = AddressOf Me.OnConcurrencyCheckUpdateLastUpdateOperationCompleted
            End If
            Me.InvokeAsync("ConcurrencyCheckUpdateLastUpdate", New Object() {ObjectTypeID, ObjectID, strColumnName, strDealerCode}, Me.ConcurrencyCheckUpdateLastUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of ConcurrencyCheckUpdateLastUpdate; with nothing to return, its
        ''' event carries only status.
        ''' </summary>
        Private Sub OnConcurrencyCheckUpdateLastUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConcurrencyCheckUpdateLastUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the plain AsyncCompletedEventArgs, which holds only Error, Cancelled and
                ' UserState; invokeArgs.Results is not passed on because the operation returns
                ' nothing.
                RaiseEvent ConcurrencyCheckUpdateLastUpdateCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same SOAP binding as the other operations; only the action name and the operation
        ''' element change.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SendMethodList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendMethodList(ByVal iSendMethodID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the send method ID and the dealer code in that order and waits for the DataSet
            ' reply.
            Dim results() As Object = Me.Invoke("SendMethodList", New Object() {iSendMethodID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState so callers without state need not pass one.
        ''' </summary>
        Public Overloads Sub SendMethodListAsync(ByVal iSendMethodID As Integer, ByVal strDealerCode As String)
            Me.SendMethodListAsync(iSendMethodID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback on first use, then queues the request; the method returns before any
        ''' reply is received.
        ''' </summary>
        Public Overloads Sub SendMethodListAsync(ByVal iSendMethodID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SendMethodListOperationCompleted Is Nothing) Then
                Me.SendMethodListOperationCompleted = AddressOf Me.OnSendMethodListOperationCompleted
            End If
            Me.InvokeAsync("SendMethodList", New Object() {iSendMethodID, strDealerCode}, Me.SendMethodListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the SendMethodList outcome in SendMethodListCompletedEventArgs only when a handler
        ''' is attached.
        ''' </summary>
        Private Sub OnSendMethodListOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendMethodListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendMethodListCompleted(Me, New SendMethodListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no ID, unlike SendMethodList and PriceTypeList; only the dealer code is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfBillTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SelfBillTypeList(ByVal strDealerCode As String) As System.Data.DataSet
            ' The argument array holds a single element, matching the one wrapped child element in
            ' the request.
            Dim results() As Object = Me.Invoke("SelfBillTypeList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload below.
        ''' </summary>
        Public Overloads Sub SelfBillTypeListAsync(ByVal strDealerCode As String)
            Me.SelfBillTypeListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each call shares the cached callback, so every SelfBillTypeList reply goes through the
        ''' same handler and event.
        ''' </summary>
        Public Overloads Sub SelfBillTypeListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SelfBillTypeListOperationCompleted Is Nothing) Then
                Me.SelfBillTypeListOperationCompleted = AddressOf Me.OnSelfBillTypeListOperationCompleted
            End If
            Me.InvokeAsync("SelfBillTypeList", New Object() {strDealerCode}, Me.SelfBillTypeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SelfBillTypeListCompleted with the DataSet reply, error or cancellation flag from
        ''' the finished call.
        ''' </summary>
        Private Sub OnSelfBillTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.SelfBillTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SelfBillTypeListCompleted(Me, New SelfBillTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five strings form the request: field list, table name, name of the returned table,
        ''' filter criteria and dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LoadLookupList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadLookupList(ByVal fieldList As String, ByVal SqltableName As String, ByVal ReturningTableName As String, ByVal filterCriteria As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' The strings are sent exactly as given; nothing on this side quotes, validates or
            ' combines them, so their content is handled entirely by the caller and the server.
            Dim results() As Object = Me.Invoke("LoadLookupList", New Object() {fieldList, SqltableName, ReturningTableName, filterCriteria, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same five arguments with Nothing as userState.
        ''' </summary>
        Public Overloads Sub LoadLookupListAsync(ByVal fieldList As String, ByVal SqltableName As String, ByVal ReturningTableName As String, ByVal filterCriteria As String, ByVal strDealerCode As String)
            Me.LoadLookupListAsync(fieldList, SqltableName, ReturningTableName, filterCriteria, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument array order must match the synchronous LoadLookupList order, since values
        ''' are matched to parameters by position.
        ''' </summary>
        Public Overloads Sub LoadLookupListAsync(ByVal fieldList As String, ByVal SqltableName As String, ByVal ReturningTableName As String, ByVal filterCriteria As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LoadLookupListOperationCompleted Is Nothing) Then
                Me.LoadLookupListOperationCompleted = AddressOf Me.OnLoadLookupListOperationCompleted
            End If
            Me.InvokeAsync("LoadLookupList", New Object() {fieldList, SqltableName, ReturningTableName, filterCriteria, strDealerCode}, Me.LoadLookupListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises LoadLookupListCompleted with the results so callers can pick up the DataSet once
        ''' the reply arrives.
        ''' </summary>
        Private Sub OnLoadLookupListOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadLookupListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadLookupListCompleted(Me, New LoadLookupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first argument is the customer delivery status type ID, sent before the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerDeliveryStatusTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerDeliveryStatusTypeList(ByVal CustomerDeliveryStatusTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocks until the server replies, then casts the first result to a DataSet.
            Dim results() As Object = Me.Invoke("CustomerDeliveryStatusTypeList", New Object() {CustomerDeliveryStatusTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub CustomerDeliveryStatusTypeListAsync(ByVal CustomerDeliveryStatusTypeID As Integer, ByVal strDealerCode As String)
            Me.CustomerDeliveryStatusTypeListAsync(CustomerDeliveryStatusTypeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Stores the callback once, then starts the request without waiting for the reply.
        ''' </summary>
        Public Overloads Sub CustomerDeliveryStatusTypeListAsync(ByVal CustomerDeliveryStatusTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerDeliveryStatusTypeListOperationCompleted Is Nothing) Then
                Me.CustomerDeliveryStatusTypeListOperationCompleted = AddressOf Me.OnCustomerDeliveryStatusTypeListOperationCompleted
            End If
            Me.InvokeAsync("CustomerDeliveryStatusTypeList", New Object() {CustomerDeliveryStatusTypeID, strDealerCode}, Me.CustomerDeliveryStatusTypeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the outcome as CustomerDeliveryStatusTypeListCompletedEventArgs only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnCustomerDeliveryStatusTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerDeliveryStatusTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerDeliveryStatusTypeListCompleted(Me, New CustomerDeliveryStatusTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a price type ID and the dealer code and receives a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PriceTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PriceTypeList(ByVal iPriceTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Arguments go in the same order as the method parameters: ID first, dealer code
            ' second.
            Dim results() As Object = Me.Invoke("PriceTypeList", New Object() {iPriceTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the overload below.
        ''' </summary>
        Public Overloads Sub PriceTypeListAsync(ByVal iPriceTypeID As Integer, ByVal strDealerCode As String)
            Me.PriceTypeListAsync(iPriceTypeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the request; the result and any error come back through PriceTypeListCompleted.
        ''' </summary>
        Public Overloads Sub PriceTypeListAsync(ByVal iPriceTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PriceTypeListOperationCompleted Is Nothing) Then
                Me.PriceTypeListOperationCompleted = AddressOf Me.OnPriceTypeListOperationCompleted
            End If
            Me.InvokeAsync("PriceTypeList", New Object() {iPriceTypeID, strDealerCode}, Me.PriceTypeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the untyped completion argument into PriceTypeListCompletedEventArgs and raises
        ''' the event.
        ''' </summary>
        Private Sub OnPriceTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.PriceTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PriceTypeListCompleted(Me, New PriceTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a DataSet and returns one; the whole DataSet, schema included, is serialized into
        ''' the request, so message size grows with the number of rows.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PriceTypeSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PriceTypeSave(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The DataSet the caller holds is not updated by this call; anything the server sends
            ' back arrives only in the returned DataSet.
            Dim results() As Object = Me.Invoke("PriceTypeSave", New Object() {ds, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same save request with Nothing as userState.
        ''' </summary>
        Public Overloads Sub PriceTypeSaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            Me.PriceTypeSaveAsync(ds, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The caller should not change ds until the call completes, since it is serialized when
        ''' the request is sent rather than at this call.
        ''' </summary>
        Public Overloads Sub PriceTypeSaveAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PriceTypeSaveOperationCompleted Is Nothing) Then
                Me.PriceTypeSaveOperationCompleted = AddressOf Me.OnPriceTypeSaveOperationCompleted
            End If
            Me.InvokeAsync("PriceTypeSave", New Object() {ds, strDealerCode}, Me.PriceTypeSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The returned DataSet reaches the caller only through PriceTypeSaveCompletedEventArgs
        ''' built here.
        ''' </summary>
        Private Sub OnPriceTypeSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.PriceTypeSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PriceTypeSaveCompleted(Me, New PriceTypeSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends an inventory audit ID, an object type ID, an object ID and the dealer code, in
        ''' that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryAuditWithAuditDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryAuditWithAuditDetailList(ByVal iInventoryAuditID As Integer, ByVal ObjectTypeID As Integer, ByVal ObjectId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Uses the same four arguments as InventoryAuditList below but a different operation
            ' name, so the two can return different data for the same IDs.
            Dim results() As Object = Me.Invoke("InventoryAuditWithAuditDetailList", New Object() {iInventoryAuditID, ObjectTypeID, ObjectId, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub InventoryAuditWithAuditDetailListAsync(ByVal iInventoryAuditID As Integer, ByVal ObjectTypeID As Integer, ByVal ObjectId As Integer, ByVal strDealerCode As String)
            Me.InventoryAuditWithAuditDetailListAsync(iInventoryAuditID, ObjectTypeID, ObjectId, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The four values are packed in parameter order; changing their order would send them
        ''' under the wrong element names.
        ''' </summary>
        Public Overloads Sub InventoryAuditWithAuditDetailListAsync(ByVal iInventoryAuditID As Integer, ByVal ObjectTypeID As Integer, ByVal ObjectId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.InventoryAuditWithAuditDetailListOperationCompleted Is Nothing) Then
                Me.InventoryAuditWithAuditDetailListOperationCompleted = AddressOf Me.OnInventoryAuditWithAuditDetailListOperationCompleted
            End If
            Me.InvokeAsync("InventoryAuditWithAuditDetailList", New Object() {iInventoryAuditID, ObjectTypeID, ObjectId, strDealerCode}, Me.InventoryAuditWithAuditDetailListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises InventoryAuditWithAuditDetailListCompleted with the results, error and
        ''' cancellation flag.
        ''' </summary>
        Private Sub OnInventoryAuditWithAuditDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.InventoryAuditWithAuditDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InventoryAuditWithAuditDetailListCompleted(Me, New InventoryAuditWithAuditDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same argument list as InventoryAuditWithAuditDetailList; only the operation name
        ''' differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryAuditList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryAuditList(ByVal iInventoryAuditID As Integer, ByVal ObjectTypeID As Integer, ByVal ObjectId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocks until the server replies and then returns the first result as a DataSet.
            Dim results() As Object = Me.Invoke("InventoryAuditList", New Object() {iInventoryAuditID, ObjectTypeID, ObjectId, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that supplies Nothing as userState.
        ''' </summary>
        Public Overloads Sub InventoryAuditListAsync(ByVal iInventoryAuditID As Integer, ByVal ObjectTypeID As Integer, ByVal ObjectId As Integer, ByVal strDealerCode As String)
            Me.InventoryAuditListAsync(iInventoryAuditID, ObjectTypeID, ObjectId, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares one cached callback across all InventoryAuditList calls on this proxy instance.
        ''' </summary>
        Public Overloads Sub InventoryAuditListAsync(ByVal iInventoryAuditID As Integer, ByVal ObjectTypeID As Integer, ByVal ObjectId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.InventoryAuditListOperationCompleted Is Nothing) Then
                Me.InventoryAuditListOperationCompleted = AddressOf Me.OnInventoryAuditListOperationCompleted
            End If
            Me.InvokeAsync("InventoryAuditList", New Object() {iInventoryAuditID, ObjectTypeID, ObjectId, strDealerCode}, Me.InventoryAuditListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the outcome through InventoryAuditListCompletedEventArgs when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnInventoryAuditListOperationCompleted(ByVal arg As Object)
            If (Not (Me.InventoryAuditListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InventoryAuditListCompleted(Me, New InventoryAuditListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes an audit ID and an audit detail ID rather than the object type and object pair
        ''' used by the two audit operations above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryAuditDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryAuditDetailList(ByVal iInventoryAuditID As Integer, ByVal iInventoryAuditDetailID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends audit ID, detail ID and dealer code in that order; both IDs are integers, so
            ' swapping them compiles but asks for different rows.
            Dim results() As Object = Me.Invoke("InventoryAuditDetailList", New Object() {iInventoryAuditID, iInventoryAuditDetailID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub InventoryAuditDetailListAsync(ByVal iInventoryAuditID As Integer, ByVal iInventoryAuditDetailID As Integer, ByVal strDealerCode As String)
            Me.InventoryAuditDetailListAsync(iInventoryAuditID, iInventoryAuditDetailID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback on the first call, then starts the request without waiting for the
        ''' reply.
        ''' </summary>
        Public Overloads Sub InventoryAuditDetailListAsync(ByVal iInventoryAuditID As Integer, ByVal iInventoryAuditDetailID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.InventoryAuditDetailListOperationCompleted Is Nothing) Then
                Me.InventoryAuditDetailListOperationCompleted = AddressOf Me.OnInventoryAuditDetailListOperationCompleted
            End If
            Me.InvokeAsync("InventoryAuditDetailList", New Object() {iInventoryAuditID, iInventoryAuditDetailID, strDealerCode}, Me.InventoryAuditDetailListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises InventoryAuditDetailListCompleted with the DataSet reply, any error and the
        ''' cancellation flag.
        ''' </summary>
        Private Sub OnInventoryAuditDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.InventoryAuditDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InventoryAuditDetailListCompleted(Me, New InventoryAuditDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
