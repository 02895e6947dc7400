' Client-side proxy methods that call nine operations of a remote SOAP web service over HTTP,
' taking all transport and XML serialization from SoapHttpClientProtocol. Each operation follows
' the same three-part path: a blocking function packs its arguments into an object array for
' Invoke and casts the first result back, an asynchronous overload pair hands the same array to
' InvokeAsync, and a private handler turns the finished call into a public completed event. The
' only per-instance state is one SendOrPostCallback field per operation, filled on the first
' asynchronous call and reused after that. The search operations return raw byte arrays carried as
' base64 text, and the save and list operations exchange DataSet objects or an Integer.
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
        ''' Callback handed to InvokeAsync for the asynchronous form of the shorter warehouse-status
        ''' search. It stays Nothing until the first asynchronous call creates it, and that same
        ''' delegate instance is then reused for every later call on this proxy instance.
        ''' </summary>
        Private SaleOrderSearchByWarehouseStatusByteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for the seven-argument search overload. Its name carries the 1 suffix because
        ''' that overload is published under the message name SaleOrderSearchByWarehouseStatusByte1,
        ''' which keeps it apart from the shorter overload with the same .NET name.
        ''' </summary>
        Private SaleOrderSearchByWarehouseStatusByte1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Like the other callback fields, this one is read and written only inside its own
        ''' asynchronous overload, so any new operation needs its own field rather than sharing this
        ''' one.
        ''' </summary>
        Private PendingDespathSearchForManagerByteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PendingAllocationSearchForManagerByteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PendingPickListSearchForManagerByteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PendingFulfillmentDespatchSearchForManagerByteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for the asynchronous save; it follows the same lazy creation as the search
        ''' callbacks even though the operation returns an Integer instead of bytes.
        ''' </summary>
        Private SaleOrderDetailSaveWarehouseStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaleOrderPickListPrintBatchUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for the asynchronous pick-list location lookup, created on first use by
        ''' PickListLocationListAsync.
        ''' </summary>
        Private PickListLocationListOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchByWarehouseStatusByte",  _
            RequestNamespace:="http://tempuri.org/calritroservices/wsMain",  _
            ResponseNamespace:="http://tempuri.org/calritroservices/wsMain",  _
            Use:=System.Web.Services.Description.SoapBindingUse.Literal,  _
            ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchByWarehouseStatusByte(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke serializes the array by position, so the element order must follow the
            ' parameter order in the signature: index 0 is iWarehouseStatus and index 3 is
            ' strDealerCode. The call blocks until the HTTP response arrives, and a SOAP fault or
            ' transport failure comes back as a thrown exception rather than a return value.
            Dim results() As Object = Me.Invoke("SaleOrderSearchByWarehouseStatusByte", New Object() {iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode})
            ' Invoke returns the deserialized outputs as an object array whose first element is
            ' the return value. The cast gives the bytes already decoded from the base64 text;
            ' what those bytes hold is left to the caller, and a nil result element comes back as
            ' Nothing.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchByWarehouseStatusByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String)
            ' Passing Nothing as the user state means the completed event cannot tell this call
            ' apart from another. The base class keys pending calls by user state, so a second
            ' call started this way before the first has finished is rejected.
            Me.SaleOrderSearchByWarehouseStatusByteAsync(iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchByWarehouseStatusByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created only on first use; later calls skip the assignment, so every
            ' completion for this operation runs through the same handler.
            If (Me.SaleOrderSearchByWarehouseStatusByteOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchByWarehouseStatusByteOperationCompleted = AddressOf Me.OnSaleOrderSearchByWarehouseStatusByteOperationCompleted
            End If
            ' InvokeAsync returns at once. When the call finishes, the base class posts the
            ' callback through the synchronization context captured at this point, so a call
            ' started on a UI thread raises its completed event back on that thread.
            Me.InvokeAsync("SaleOrderSearchByWarehouseStatusByte", New Object() {iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode}, Me.SaleOrderSearchByWarehouseStatusByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the untyped argument that InvokeAsync passes to the callback and turns it into
        ''' the typed completed event for this operation.
        ''' </summary>
        Private Sub OnSaleOrderSearchByWarehouseStatusByteOperationCompleted(ByVal arg As Object)
            ' The backing field that VB creates for the event is Nothing when no handler is
            ' attached. With no subscribers the result is dropped without building an event-args
            ' object.
            If (Not (Me.SaleOrderSearchByWarehouseStatusByteCompletedEvent) Is Nothing) Then
                ' The base class hands this callback an InvokeCompletedEventArgs; any other
                ' argument type would make this cast throw.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are passed on unchanged. Results holds the same array that
                ' Invoke would have returned, Error carries any fault instead of throwing it,
                ' Cancelled reflects a CancelAsync for this state, and UserState is the value
                ' given to the asynchronous overload, which is Nothing for the shorter one.
                RaiseEvent SaleOrderSearchByWarehouseStatusByteCompleted(Me, New SaleOrderSearchByWarehouseStatusByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchByWarehouseStatusWithCode" & _ 
            "sByte",  _
            RequestElementName:="SaleOrderSearchByWarehouseStatusWithCodesByte",  _
            RequestNamespace:="http://tempuri.org/calritroservices/wsMain",  _
            ResponseElementName:="SaleOrderSearchByWarehouseStatusWithCodesByteResponse",  _
            ResponseNamespace:="http://tempuri.org/calritroservices/wsMain",  _
            Use:=System.Web.Services.Description.SoapBindingUse.Literal,  _
            ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        <System.Web.Services.WebMethodAttribute(MessageName:="SaleOrderSearchByWarehouseStatusByte1")>  _
        Public Function SaleOrderSearchByWarehouseStatusByte(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal iSearchType As Integer, ByVal iDisplayRecords As Integer) As <System.Xml.Serialization.XmlElementAttribute("SaleOrderSearchByWarehouseStatusWithCodesByteResult", DataType:="base64Binary")> Byte()
            ' The name passed here is the message name from WebMethodAttribute, not the .NET name,
            ' because two functions share the name SaleOrderSearchByWarehouseStatusByte and the
            ' base class looks the method up by message name. On the wire the request element is
            ' SaleOrderSearchByWarehouseStatusWithCodesByte. Seven values go in, in signature
            ' order, with iDisplayRecords last at index 6.
            Dim results() As Object = Me.Invoke("SaleOrderSearchByWarehouseStatusByte1", New Object() {iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode, strProductBarcode, iSearchType, iDisplayRecords})
            ' The return attribute renames the response element to
            ' SaleOrderSearchByWarehouseStatusWithCodesByteResult, and the bytes in results(0) are
            ' read from that element.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchByWarehouseStatusByte1Async(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal iSearchType As Integer, ByVal iDisplayRecords As Integer)
            ' Callers of this asynchronous form use the 1-suffixed name and must subscribe to
            ' SaleOrderSearchByWarehouseStatusByte1Completed; the event for the shorter search is
            ' not raised for this call.
            Me.SaleOrderSearchByWarehouseStatusByte1Async(iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode, strProductBarcode, iSearchType, iDisplayRecords, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderSearchByWarehouseStatusByte1Async(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal iSearchType As Integer, ByVal iDisplayRecords As Integer, ByVal userState As Object)
            If (Me.SaleOrderSearchByWarehouseStatusByte1OperationCompleted Is Nothing) Then
                ' This delegate is kept apart from the shorter search's callback, so completions
                ' of the two searches never run through the same handler.
                Me.SaleOrderSearchByWarehouseStatusByte1OperationCompleted = AddressOf Me.OnSaleOrderSearchByWarehouseStatusByte1OperationCompleted
            End If
            ' Uses the same message name and argument order as the synchronous overload, so both
            ' forms send the same request and get the same response element.
            Me.InvokeAsync("SaleOrderSearchByWarehouseStatusByte1", New Object() {iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode, strProductBarcode, iSearchType, iDisplayRecords}, Me.SaleOrderSearchByWarehouseStatusByte1OperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderSearchByWarehouseStatusByte1OperationCompleted(ByVal arg As Object)
            ' Checks only the Byte1 event; a handler attached to the shorter search's event is not
            ' called for this operation.
            If (Not (Me.SaleOrderSearchByWarehouseStatusByte1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results(0) here holds the bytes from the renamed result element, the same value
                ' the synchronous overload returns.
                RaiseEvent SaleOrderSearchByWarehouseStatusByte1Completed(Me, New SaleOrderSearchByWarehouseStatusByte1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingDespathSearchForManagerByte",  _
            RequestNamespace:="http://tempuri.org/calritroservices/wsMain",  _
            ResponseNamespace:="http://tempuri.org/calritroservices/wsMain",  _
            Use:=System.Web.Services.Description.SoapBindingUse.Literal,  _
            ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PendingDespathSearchForManagerByte(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal iSearchType As Integer, ByVal iDisplayRecords As Integer, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iOrderStatusID As Integer, ByVal iChannelID As Integer, ByVal iDealerCategoryID As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Twelve values go into the array. Swapping two values of the same type, such as
            ' iOrderStatusID and iChannelID at indexes 9 and 10, would still compile and send, so
            ' this order has to be kept in step with the signature by hand.
            Dim results() As Object = Me.Invoke("PendingDespathSearchForManagerByte", New Object() {iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode, strProductBarcode, iSearchType, iDisplayRecords, sSaleOrderRef, sCustomerDealerName, iOrderStatusID, iChannelID, iDealerCategoryID})
            ' Same cast as the other searches: a byte array decoded from base64, or Nothing for a
            ' nil result.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub PendingDespathSearchForManagerByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal iSearchType As Integer, ByVal iDisplayRecords As Integer, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iOrderStatusID As Integer, ByVal iChannelID As Integer, ByVal iDealerCategoryID As Integer)
            ' The five-argument-shorter overload only adds a Nothing user state, so concurrent
            ' calls from it share one key in the base class.
            Me.PendingDespathSearchForManagerByteAsync(iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode, strProductBarcode, iSearchType, iDisplayRecords, sSaleOrderRef, sCustomerDealerName, iOrderStatusID, iChannelID, iDealerCategoryID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PendingDespathSearchForManagerByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal iSearchType As Integer, ByVal iDisplayRecords As Integer, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iOrderStatusID As Integer, ByVal iChannelID As Integer, ByVal iDealerCategoryID As Integer, ByVal userState As Object)
            If (Me.PendingDespathSearchForManagerByteOperationCompleted Is Nothing) Then
                ' Assigned once; the AddressOf delegate points at this instance's handler, so
                ' events are raised by the proxy that started the call.
                Me.PendingDespathSearchForManagerByteOperationCompleted = AddressOf Me.OnPendingDespathSearchForManagerByteOperationCompleted
            End If
            ' The argument array repeats the twelve values in the same order as the synchronous
            ' form; a change to one must be made to both.
            Me.InvokeAsync("PendingDespathSearchForManagerByte", New Object() {iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode, strProductBarcode, iSearchType, iDisplayRecords, sSaleOrderRef, sCustomerDealerName, iOrderStatusID, iChannelID, iDealerCategoryID}, Me.PendingDespathSearchForManagerByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnPendingDespathSearchForManagerByteOperationCompleted(ByVal arg As Object)
            If (Not (Me.PendingDespathSearchForManagerByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args receive the raw Results array even when Error is set, so a
                ' handler should look at Error and Cancelled before reading the result.
                RaiseEvent PendingDespathSearchForManagerByteCompleted(Me, New PendingDespathSearchForManagerByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingAllocationSearchForManagerByte",  _
            RequestNamespace:="http://tempuri.org/calritroservices/wsMain",  _
            ResponseNamespace:="http://tempuri.org/calritroservices/wsMain",  _
            Use:=System.Web.Services.Description.SoapBindingUse.Literal,  _
            ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PendingAllocationSearchForManagerByte(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iChannelID As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' This search takes no iSearchType, iDisplayRecords or order-status filter, so its
            ' array holds eight values, with iChannelID last at index 7.
            Dim results() As Object = Me.Invoke("PendingAllocationSearchForManagerByte", New Object() {iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode, strProductBarcode, sSaleOrderRef, sCustomerDealerName, iChannelID})
            ' The first and only result element is the byte array from the response.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub PendingAllocationSearchForManagerByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iChannelID As Integer)
            ' Shorter form of the asynchronous allocation search that leaves the user state as
            ' Nothing.
            Me.PendingAllocationSearchForManagerByteAsync(iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode, strProductBarcode, sSaleOrderRef, sCustomerDealerName, iChannelID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PendingAllocationSearchForManagerByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iChannelID As Integer, ByVal userState As Object)
            If (Me.PendingAllocationSearchForManagerByteOperationCompleted Is Nothing) Then
                ' Created on the first asynchronous allocation search and kept in the field for
                ' all later ones.
                Me.PendingAllocationSearchForManagerByteOperationCompleted = AddressOf Me.OnPendingAllocationSearchForManagerByteOperationCompleted
            End If
            ' Same eight values, same order, as the synchronous call, with the callback and user
            ' state added for completion.
            Me.InvokeAsync("PendingAllocationSearchForManagerByte", New Object() {iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode, strProductBarcode, sSaleOrderRef, sCustomerDealerName, iChannelID}, Me.PendingAllocationSearchForManagerByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnPendingAllocationSearchForManagerByteOperationCompleted(ByVal arg As Object)
            If (Not (Me.PendingAllocationSearchForManagerByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises PendingAllocationSearchForManagerByteCompleted with the results, any
                ' error, the cancel flag and the caller's state.
                RaiseEvent PendingAllocationSearchForManagerByteCompleted(Me, New PendingAllocationSearchForManagerByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingPickListSearchForManagerByte",  _
            RequestNamespace:="http://tempuri.org/calritroservices/wsMain",  _
            ResponseNamespace:="http://tempuri.org/calritroservices/wsMain",  _
            Use:=System.Web.Services.Description.SoapBindingUse.Literal,  _
            ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PendingPickListSearchForManagerByte(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iOrderStatusID As Integer, ByVal iChannelID As Integer, ByVal iDealerCategoryID As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Here sSaleOrderRef follows strDealerCode directly at index 4, because this operation
            ' takes no product barcode or search type, giving nine values in all.
            Dim results() As Object = Me.Invoke("PendingPickListSearchForManagerByte", New Object() {iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode, sSaleOrderRef, sCustomerDealerName, iOrderStatusID, iChannelID, iDealerCategoryID})
            ' Returns the base64-decoded bytes from the first result element.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub PendingPickListSearchForManagerByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iOrderStatusID As Integer, ByVal iChannelID As Integer, ByVal iDealerCategoryID As Integer)
            ' Forwards to the full overload with Nothing as the user state.
            Me.PendingPickListSearchForManagerByteAsync(iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode, sSaleOrderRef, sCustomerDealerName, iOrderStatusID, iChannelID, iDealerCategoryID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PendingPickListSearchForManagerByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iOrderStatusID As Integer, ByVal iChannelID As Integer, ByVal iDealerCategoryID As Integer, ByVal userState As Object)
            If (Me.PendingPickListSearchForManagerByteOperationCompleted Is Nothing) Then
                Me.PendingPickListSearchForManagerByteOperationCompleted = AddressOf Me.OnPendingPickListSearchForManagerByteOperationCompleted
            End If
            ' Nine values in the same order as the synchronous pick-list search, with
            ' iDealerCategoryID last at index 8.
            Me.InvokeAsync("PendingPickListSearchForManagerByte", New Object() {iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode, sSaleOrderRef, sCustomerDealerName, iOrderStatusID, iChannelID, iDealerCategoryID}, Me.PendingPickListSearchForManagerByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnPendingPickListSearchForManagerByteOperationCompleted(ByVal arg As Object)
            If (Not (Me.PendingPickListSearchForManagerByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when at least one handler is attached to
                ' PendingPickListSearchForManagerByteCompleted.
                RaiseEvent PendingPickListSearchForManagerByteCompleted(Me, New PendingPickListSearchForManagerByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingFulfillmentDespatchSearchForManag" & _ 
            "erByte",  _
            RequestNamespace:="http://tempuri.org/calritroservices/wsMain",  _
            ResponseNamespace:="http://tempuri.org/calritroservices/wsMain",  _
            Use:=System.Web.Services.Description.SoapBindingUse.Literal,  _
            ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PendingFulfillmentDespatchSearchForManagerByte(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iFulfillmentSupplierOrderStatusID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Date is a value type and cannot be Nothing, so both dates are always sent; a Date
            ' left at its default is sent as DateTime.MinValue and serialized as an XML dateTime
            ' like any other value.
            Dim results() As Object = Me.Invoke("PendingFulfillmentDespatchSearchForManagerByte", New Object() {iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode, strProductBarcode, sSaleOrderRef, sCustomerDealerName, iFulfillmentSupplierOrderStatusID, dtDateFrom, dtDateTo})
            ' The ten-argument request returns one byte array as its first result element.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub PendingFulfillmentDespatchSearchForManagerByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iFulfillmentSupplierOrderStatusID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date)
            ' The shorter overload still needs both dates, since only the user state is filled in
            ' for the caller.
            Me.PendingFulfillmentDespatchSearchForManagerByteAsync(iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode, strProductBarcode, sSaleOrderRef, sCustomerDealerName, iFulfillmentSupplierOrderStatusID, dtDateFrom, dtDateTo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PendingFulfillmentDespatchSearchForManagerByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iFulfillmentSupplierOrderStatusID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal userState As Object)
            If (Me.PendingFulfillmentDespatchSearchForManagerByteOperationCompleted Is Nothing) Then
                ' Created on the first asynchronous despatch search and reused after that.
                Me.PendingFulfillmentDespatchSearchForManagerByteOperationCompleted = AddressOf Me.OnPendingFulfillmentDespatchSearchForManagerByteOperationCompleted
            End If
            ' The ten values keep the signature order, with dtDateFrom at index 8 and dtDateTo at
            ' index 9.
            Me.InvokeAsync("PendingFulfillmentDespatchSearchForManagerByte", New Object() {iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode, strProductBarcode, sSaleOrderRef, sCustomerDealerName, iFulfillmentSupplierOrderStatusID, dtDateFrom, dtDateTo}, Me.PendingFulfillmentDespatchSearchForManagerByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnPendingFulfillmentDespatchSearchForManagerByteOperationCompleted(ByVal arg As Object)
            If (Not (Me.PendingFulfillmentDespatchSearchForManagerByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the completion to PendingFulfillmentDespatchSearchForManagerByteCompleted
                ' handlers, including any error instead of throwing it.
                RaiseEvent PendingFulfillmentDespatchSearchForManagerByteCompleted(Me, New PendingFulfillmentDespatchSearchForManagerByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDetailSaveWarehouseStatus",  _
            RequestNamespace:="http://tempuri.org/calritroservices/wsMain",  _
            ResponseNamespace:="http://tempuri.org/calritroservices/wsMain",  _
            Use:=System.Web.Services.Description.SoapBindingUse.Literal,  _
            ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderDetailSaveWarehouseStatus(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Integer
            ' The whole DataSet is serialized into the request body with its schema, so a large
            ' set makes a large request; the reply is a single Integer.
            Dim results() As Object = Me.Invoke("SaleOrderDetailSaveWarehouseStatus", New Object() {dsChanges, strDealerCode})
            ' The Integer result arrives boxed in results(0) and CType unboxes it; what the number
            ' means is set by the service.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderDetailSaveWarehouseStatusAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Starts the save without a user state, so only one such unkeyed save can be pending
            ' at a time.
            Me.SaleOrderDetailSaveWarehouseStatusAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderDetailSaveWarehouseStatusAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderDetailSaveWarehouseStatusOperationCompleted Is Nothing) Then
                ' Created once and reused for every asynchronous save on this instance.
                Me.SaleOrderDetailSaveWarehouseStatusOperationCompleted = AddressOf Me.OnSaleOrderDetailSaveWarehouseStatusOperationCompleted
            End If
            ' The DataSet reference is placed in the array and serialized when the request is
            ' written, so changing it before the call has been sent could change what goes out.
            Me.InvokeAsync("SaleOrderDetailSaveWarehouseStatus", New Object() {dsChanges, strDealerCode}, Me.SaleOrderDetailSaveWarehouseStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderDetailSaveWarehouseStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderDetailSaveWarehouseStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises SaleOrderDetailSaveWarehouseStatusCompleted; a handler should check Error
                ' before reading the Integer result.
                RaiseEvent SaleOrderDetailSaveWarehouseStatusCompleted(Me, New SaleOrderDetailSaveWarehouseStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderPickListPrintBatchUpdate",  _
            RequestNamespace:="http://tempuri.org/calritroservices/wsMain",  _
            ResponseNamespace:="http://tempuri.org/calritroservices/wsMain",  _
            Use:=System.Web.Services.Description.SoapBindingUse.Literal,  _
            ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderPickListPrintBatchUpdate(ByVal sSaleOrderIDs As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' sSaleOrderIDs travels as one string. How several IDs are packed into it is agreed
            ' between the caller and the service, not checked by this proxy.
            Dim results() As Object = Me.Invoke("SaleOrderPickListPrintBatchUpdate", New Object() {sSaleOrderIDs, strDealerCode})
            ' The response is read back into a new DataSet from its XML schema and data; the cast
            ' gives Nothing if the result element was nil.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderPickListPrintBatchUpdateAsync(ByVal sSaleOrderIDs As String, ByVal strDealerCode As String)
            ' Forwards to the full overload with Nothing as the user state.
            Me.SaleOrderPickListPrintBatchUpdateAsync(sSaleOrderIDs, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderPickListPrintBatchUpdateAsync(ByVal sSaleOrderIDs As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderPickListPrintBatchUpdateOperationCompleted Is Nothing) Then
                ' Created on the first asynchronous batch update and reused after that.
                Me.SaleOrderPickListPrintBatchUpdateOperationCompleted = AddressOf Me.OnSaleOrderPickListPrintBatchUpdateOperationCompleted
            End If
            ' Same two values in the same order as the synchronous batch update.
            Me.InvokeAsync("SaleOrderPickListPrintBatchUpdate", New Object() {sSaleOrderIDs, strDealerCode}, Me.SaleOrderPickListPrintBatchUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderPickListPrintBatchUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderPickListPrintBatchUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises SaleOrderPickListPrintBatchUpdateCompleted with the DataSet result still
                ' inside the Results array.
                RaiseEvent SaleOrderPickListPrintBatchUpdateCompleted(Me, New SaleOrderPickListPrintBatchUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PickListLocationList",  _
            RequestNamespace:="http://tempuri.org/calritroservices/wsMain",  _
            ResponseNamespace:="http://tempuri.org/calritroservices/wsMain",  _
            Use:=System.Web.Services.Description.SoapBindingUse.Literal,  _
            ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PickListLocationList(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Takes a single integer sale order ID, unlike the batch update, which takes its IDs
            ' as one string.
            Dim results() As Object = Me.Invoke("PickListLocationList", New Object() {iSaleOrderID, strDealerCode})
            ' Returns the DataSet rebuilt from the response, or Nothing for a nil result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PickListLocationListAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String)
            ' Shorter form that starts the lookup with Nothing as the user state.
            Me.PickListLocationListAsync(iSaleOrderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PickListLocationListAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PickListLocationListOperationCompleted Is Nothing) Then
                ' Created on first use and kept for all later asynchronous lookups.
                Me.PickListLocationListOperationCompleted = AddressOf Me.OnPickListLocationListOperationCompleted
            End If
            ' Sends the sale order ID at index 0 and the dealer code at index 1, matching the
            ' synchronous form.
            Me.InvokeAsync("PickListLocationList", New Object() {iSaleOrderID, strDealerCode}, Me.PickListLocationListOperationCompleted, userState)
        End Sub
        
        Private Sub OnPickListLocationListOperationCompleted(ByVal arg As Object)
            ' With no handler on PickListLocationListCompleted, the finished lookup is discarded
            ' here.
            If (Not (Me.PickListLocationListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw Results array, whose first element is the DataSet, along with the
                ' error, cancel flag and caller's state.
                RaiseEvent PickListLocationListCompleted(Me, New PickListLocationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
