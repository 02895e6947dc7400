' Adds remote calls to a SOAP client class: several sale-order searches, a print-log insert and a
' search by warehouse status. Every operation follows one pattern. A synchronous function packs
' its arguments into an object array in the exact order the service expects, calls Invoke and
' casts element 0 of the reply. A pair of Async subs sends the same request without blocking, and
' the shorter one passes Nothing as userState. A private On...OperationCompleted callback rewraps
' the framework's completion arguments into an event for that operation, and the only state shared
' between these steps is the per-instance callback fields, created on first use.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the completion delegate for the 20-argument
        ''' "SaleOrderSearchForChannelWithNoteforAllTypes" request. It is Nothing until the first
        ''' async call creates it, and the same delegate instance is reused on every later call. The
        ''' name differs from the next field only by a trailing "s". Swapping the two would send
        ''' completions to the wrong event.
        ''' </summary>
        Private SaleOrderSearchForChannelWithNoteforAllTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the 25-argument "SaleOrderSearchForChannelWithNoteforAllType"
        ''' request. It is filled lazily by the userState overload of its Async sub.
        ''' </summary>
        Private SaleOrderSearchForChannelWithNoteforAllTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the returnable-only search. Like the fields around it, it
        ''' belongs to this instance and is not Shared, so each client object builds its own.
        ''' </summary>
        Private SaleOrderSearchForChannelReturnableOnlyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for InsertPrintDetails. It stays Nothing if only the synchronous
        ''' call is ever used.
        ''' </summary>
        Private InsertPrintDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the byte-array channel search.
        ''' </summary>
        Private SaleOrderSearchChannelByteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the byte-array search that also carries the isSaleFulFillment
        ''' flag.
        ''' </summary>
        Private SaleOrderSearchChannelByteforSaleFulFillmentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the warehouse-status search.
        ''' </summary>
        Private SaleOrderSearchByWarehouseStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Starts the "SaleOrderSearchForChannelWithNoteforAllTypes" operation, which has 20
        ''' arguments ending with bStartWith and strDealerCode, and returns at once. The result
        ''' arrives later through the matching Completed event. The userState value is handed back
        ''' unchanged in that event, so a caller can tell overlapping requests apart.
        ''' </summary>
        Public Overloads Sub SaleOrderSearchForChannelWithNoteforAllTypesAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal AllTypes As Boolean, ByVal bWithInvoiceDetails As Boolean, ByVal bStartWith As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Builds the callback only once. Later calls reuse the stored delegate instead of
            ' allocating a new one each time.
            If (Me.SaleOrderSearchForChannelWithNoteforAllTypesOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchForChannelWithNoteforAllTypesOperationCompleted = AddressOf Me.OnSaleOrderSearchForChannelWithNoteforAllTypesOperationCompleted
            End If
            ' Argument order in the array must match the service's parameter order. The method
            ' name string and the array length (20) must also match the remote signature, or the
            ' server will reject or misread the request.
            Me.InvokeAsync("SaleOrderSearchForChannelWithNoteforAllTypes", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, AllTypes, bWithInvoiceDetails, bStartWith, strDealerCode}, Me.SaleOrderSearchForChannelWithNoteforAllTypesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs after the request finishes, with arg holding the InvokeCompletedEventArgs that
        ''' InvokeAsync built. The callback is posted through the SendOrPostCallback, so it runs on
        ''' the synchronization context that was current when the Async sub was called. In a UI
        ''' application, that means handlers can touch controls directly.
        ''' </summary>
        Private Sub OnSaleOrderSearchForChannelWithNoteforAllTypesOperationCompleted(ByVal arg As Object)
            ' The ...CompletedEvent name is the backing delegate field that Visual Basic creates
            ' for the event. It is Nothing when no handler is attached, and then the result is
            ' silently dropped.
            If (Not (Me.SaleOrderSearchForChannelWithNoteforAllTypesCompletedEvent) Is Nothing) Then
                ' The cast is valid because InvokeAsync always passes InvokeCompletedEventArgs to
                ' this kind of callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. A failed
                ' call still raises the event, with Error set instead of an exception being thrown
                ' here.
                RaiseEvent SaleOrderSearchForChannelWithNoteforAllTypesCompleted(Me, New SaleOrderSearchForChannelWithNoteforAllTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute sets the SOAPAction value and the request and response namespaces. Literal
        ''' use with Wrapped style puts all 25 parameters inside one element named after the
        ''' operation. Renaming the method or a parameter changes the XML that is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForChannelWithNoteforAllType", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForChannelWithNoteforAllType(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal AllTypes As Boolean, ByVal bWithInvoiceDetails As Boolean, ByVal bSaleSearchCall As Boolean, ByVal bShowAll As Boolean, ByVal SupplierResponseStatus As Integer, ByVal SaleOrderType As Integer, ByVal bStartWith As Boolean, ByVal sPORef As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks until the reply arrives and returns the response values as an object
            ' array, with the return value at index 0. A SOAP fault or transport failure is thrown
            ' from this line to the caller.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForChannelWithNoteforAllType", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, AllTypes, bWithInvoiceDetails, bSaleSearchCall, bShowAll, SupplierResponseStatus, SaleOrderType, bStartWith, sPORef, strDealerCode})
            ' CType on a reference type turns a missing (Nothing) result into Nothing, not an
            ' exception. Callers should check for Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload with no userState. It forwards all 25 arguments and passes Nothing
        ''' as the state.
        ''' </summary>
        Public Overloads Sub SaleOrderSearchForChannelWithNoteforAllTypeAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal AllTypes As Boolean, ByVal bWithInvoiceDetails As Boolean, ByVal bSaleSearchCall As Boolean, ByVal bShowAll As Boolean, ByVal SupplierResponseStatus As Integer, ByVal SaleOrderType As Integer, ByVal bStartWith As Boolean, ByVal sPORef As String, ByVal strDealerCode As String)
            ' The added trailing Nothing selects the userState overload below. The argument order
            ' here must stay identical to that overload's signature.
            Me.SaleOrderSearchForChannelWithNoteforAllTypeAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, AllTypes, bWithInvoiceDetails, bSaleSearchCall, bShowAll, SupplierResponseStatus, SaleOrderType, bStartWith, sPORef, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of the 25-argument search. Compared with the 20-argument request
        ''' above, it adds bSaleSearchCall, bShowAll, SupplierResponseStatus, SaleOrderType and
        ''' sPORef.
        ''' </summary>
        Public Overloads Sub SaleOrderSearchForChannelWithNoteforAllTypeAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal Note As String, ByVal LoginUser As Integer, ByVal AllTypes As Boolean, ByVal bWithInvoiceDetails As Boolean, ByVal bSaleSearchCall As Boolean, ByVal bShowAll As Boolean, ByVal SupplierResponseStatus As Integer, ByVal SaleOrderType As Integer, ByVal bStartWith As Boolean, ByVal sPORef As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderSearchForChannelWithNoteforAllTypeOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchForChannelWithNoteforAllTypeOperationCompleted = AddressOf Me.OnSaleOrderSearchForChannelWithNoteforAllTypeOperationCompleted
            End If
            ' Sends the same 25-element array as the synchronous function, in the same order. This
            ' callback field keeps completions separate from the 20-argument "...AllTypes"
            ' request.
            Me.InvokeAsync("SaleOrderSearchForChannelWithNoteforAllType", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, Note, LoginUser, AllTypes, bWithInvoiceDetails, bSaleSearchCall, bShowAll, SupplierResponseStatus, SaleOrderType, bStartWith, sPORef, strDealerCode}, Me.SaleOrderSearchForChannelWithNoteforAllTypeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the 25-argument search. It raises its event only when a
        ''' subscriber exists.
        ''' </summary>
        Private Sub OnSaleOrderSearchForChannelWithNoteforAllTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderSearchForChannelWithNoteforAllTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderSearchForChannelWithNoteforAllTypeCompleted(Me, New SaleOrderSearchForChannelWithNoteforAllTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returnable-only search with 20 parameters. The five Boolean flags from
        ''' ReturnableSalesOnly to bWithInvoiceIDsForReprint are sent as they are, and the service
        ''' decides what they filter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchForChannelReturnableOnly", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchForChannelReturnableOnly(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal ReturnableSalesOnly As Boolean, ByVal bAllTypes As Boolean, ByVal bSaleRePrint As Boolean, ByVal bWithDespatchIDsForReprint As Boolean, ByVal bWithInvoiceIDsForReprint As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' The array mirrors the 20 parameters in declaration order. Reordering any two of the
            ' same type would compile but send wrong values.
            Dim results() As Object = Me.Invoke("SaleOrderSearchForChannelReturnableOnly", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, ReturnableSalesOnly, bAllTypes, bSaleRePrint, bWithDespatchIDsForReprint, bWithInvoiceIDsForReprint, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without userState. It forwards to the full form with Nothing as the state.
        ''' </summary>
        Public Overloads Sub SaleOrderSearchForChannelReturnableOnlyAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal ReturnableSalesOnly As Boolean, ByVal bAllTypes As Boolean, ByVal bSaleRePrint As Boolean, ByVal bWithDespatchIDsForReprint As Boolean, ByVal bWithInvoiceIDsForReprint As Boolean, ByVal strDealerCode As String)
            Me.SaleOrderSearchForChannelReturnableOnlyAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, ReturnableSalesOnly, bAllTypes, bSaleRePrint, bWithDespatchIDsForReprint, bWithInvoiceIDsForReprint, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the returnable-only search without blocking. The DataSet reaches the caller
        ''' through the matching Completed event.
        ''' </summary>
        Public Overloads Sub SaleOrderSearchForChannelReturnableOnlyAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal ReturnableSalesOnly As Boolean, ByVal bAllTypes As Boolean, ByVal bSaleRePrint As Boolean, ByVal bWithDespatchIDsForReprint As Boolean, ByVal bWithInvoiceIDsForReprint As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderSearchForChannelReturnableOnlyOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchForChannelReturnableOnlyOperationCompleted = AddressOf Me.OnSaleOrderSearchForChannelReturnableOnlyOperationCompleted
            End If
            Me.InvokeAsync("SaleOrderSearchForChannelReturnableOnly", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, ReturnableSalesOnly, bAllTypes, bSaleRePrint, bWithDespatchIDsForReprint, bWithInvoiceIDsForReprint, strDealerCode}, Me.SaleOrderSearchForChannelReturnableOnlyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the framework completion for the returnable-only search into its own event, only
        ''' when a handler is attached.
        ''' </summary>
        Private Sub OnSaleOrderSearchForChannelReturnableOnlyOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderSearchForChannelReturnableOnlyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderSearchForChannelReturnableOnlyCompleted(Me, New SaleOrderSearchForChannelReturnableOnlyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Records one print attempt on the server. printingParameters, method and ErrorMsg are
        ''' sent as plain strings, and bFaild marks whether the print failed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InsertPrintDetails", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertPrintDetails(ByVal printingParameters As String, ByVal siteID As Integer, ByVal WorkstationID As Integer, ByVal method As String, ByVal bFaild As Boolean, ByVal ErrorMsg As String, ByVal CreatedEmployeeID As Integer, ByVal DealerCode As String) As Boolean
            ' The eight values go in signature order, with DealerCode last.
            Dim results() As Object = Me.Invoke("InsertPrintDetails", New Object() {printingParameters, siteID, WorkstationID, method, bFaild, ErrorMsg, CreatedEmployeeID, DealerCode})
            ' Casting Nothing to Boolean yields False in Visual Basic, so an empty reply reads the
            ' same as a False answer from the service.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Fire-and-forget form when the caller does not need to tell concurrent inserts apart. It
        ''' passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub InsertPrintDetailsAsync(ByVal printingParameters As String, ByVal siteID As Integer, ByVal WorkstationID As Integer, ByVal method As String, ByVal bFaild As Boolean, ByVal ErrorMsg As String, ByVal CreatedEmployeeID As Integer, ByVal DealerCode As String)
            Me.InsertPrintDetailsAsync(printingParameters, siteID, WorkstationID, method, bFaild, ErrorMsg, CreatedEmployeeID, DealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the insert asynchronously. The Boolean result is delivered through
        ''' InsertPrintDetailsCompleted.
        ''' </summary>
        Public Overloads Sub InsertPrintDetailsAsync(ByVal printingParameters As String, ByVal siteID As Integer, ByVal WorkstationID As Integer, ByVal method As String, ByVal bFaild As Boolean, ByVal ErrorMsg As String, ByVal CreatedEmployeeID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            If (Me.InsertPrintDetailsOperationCompleted Is Nothing) Then
                Me.InsertPrintDetailsOperationCompleted = AddressOf Me.OnInsertPrintDetailsOperationCompleted
            End If
            ' Uses the same operation name and argument order as the synchronous call, so both
            ' paths store identical print records.
            Me.InvokeAsync("InsertPrintDetails", New Object() {printingParameters, siteID, WorkstationID, method, bFaild, ErrorMsg, CreatedEmployeeID, DealerCode}, Me.InsertPrintDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Rewraps the completion of the print-detail insert into its own event.
        ''' </summary>
        Private Sub OnInsertPrintDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsertPrintDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsertPrintDetailsCompleted(Me, New InsertPrintDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the search result as raw bytes. The XmlElementAttribute with base64Binary tells
        ''' the serializer to decode the reply from base64 text, so every 4 characters on the wire
        ''' become 3 bytes (for example, 8 characters decode to 6 bytes).
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchChannelByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchChannelByte(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Sends 15 values, the same core filters as the DataSet searches but without the extra
            ' flags, ending with strDealerCode.
            Dim results() As Object = Me.Invoke("SaleOrderSearchChannelByte", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, strDealerCode})
            ' CType to Byte() returns Nothing when the reply carries no data, so callers must
            ' check before reading the length or decoding the bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Overload without userState. It forwards to the full form with Nothing as the state.
        ''' </summary>
        Public Overloads Sub SaleOrderSearchChannelByteAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String)
            Me.SaleOrderSearchChannelByteAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the byte-array search without blocking. The decoded bytes come back through the
        ''' matching Completed event.
        ''' </summary>
        Public Overloads Sub SaleOrderSearchChannelByteAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderSearchChannelByteOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchChannelByteOperationCompleted = AddressOf Me.OnSaleOrderSearchChannelByteOperationCompleted
            End If
            Me.InvokeAsync("SaleOrderSearchChannelByte", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, strDealerCode}, Me.SaleOrderSearchChannelByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the byte-array search. With no subscriber, the bytes are
        ''' discarded.
        ''' </summary>
        Private Sub OnSaleOrderSearchChannelByteOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderSearchChannelByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderSearchChannelByteCompleted(Me, New SaleOrderSearchChannelByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same 15 filters as the byte-array search, plus isSaleFulFillment as the last parameter.
        ''' It returns base64-decoded bytes in the same way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchChannelByteforSaleFulFillment", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchChannelByteforSaleFulFillment(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String, ByVal isSaleFulFillment As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' isSaleFulFillment must stay the 16th element, after strDealerCode, to match the
            ' remote signature.
            Dim results() As Object = Me.Invoke("SaleOrderSearchChannelByteforSaleFulFillment", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, strDealerCode, isSaleFulFillment})
            ' An empty reply becomes Nothing, as in the other byte-array search.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Overload without userState. It passes Nothing as the state to the full form.
        ''' </summary>
        Public Overloads Sub SaleOrderSearchChannelByteforSaleFulFillmentAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String, ByVal isSaleFulFillment As Boolean)
            Me.SaleOrderSearchChannelByteforSaleFulFillmentAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, strDealerCode, isSaleFulFillment, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of the fulfilment byte search, using its own completion delegate.
        ''' </summary>
        Public Overloads Sub SaleOrderSearchChannelByteforSaleFulFillmentAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal ChannelID As Integer, ByVal CustomerCode As String, ByVal CustomerOrderReferenece As String, ByVal strDealerCode As String, ByVal isSaleFulFillment As Boolean, ByVal userState As Object)
            If (Me.SaleOrderSearchChannelByteforSaleFulFillmentOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchChannelByteforSaleFulFillmentOperationCompleted = AddressOf Me.OnSaleOrderSearchChannelByteforSaleFulFillmentOperationCompleted
            End If
            ' Sends the same 16-element array as the synchronous call, in the same order.
            Me.InvokeAsync("SaleOrderSearchChannelByteforSaleFulFillment", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, ChannelID, CustomerCode, CustomerOrderReferenece, strDealerCode, isSaleFulFillment}, Me.SaleOrderSearchChannelByteforSaleFulFillmentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the fulfilment search completion to its event when a handler is attached.
        ''' </summary>
        Private Sub OnSaleOrderSearchChannelByteforSaleFulFillmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderSearchChannelByteforSaleFulFillmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderSearchChannelByteforSaleFulFillmentCompleted(Me, New SaleOrderSearchChannelByteforSaleFulFillmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Searches by a warehouse status code, a stock site and the logged-in employee. The
        ''' integer codes are sent unchanged, and their meaning is decided by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderSearchByWarehouseStatus", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSearchByWarehouseStatus(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends four values in order: status, stock site, employee, then dealer code.
            Dim results() As Object = Me.Invoke("SaleOrderSearchByWarehouseStatus", New Object() {iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode})
            ' Returns Nothing rather than throwing when the service sends back no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without userState. It forwards to the full form with Nothing as the state.
        ''' </summary>
        Public Overloads Sub SaleOrderSearchByWarehouseStatusAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String)
            Me.SaleOrderSearchByWarehouseStatusAsync(iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the warehouse-status search asynchronously. The callback delegate is created on
        ''' the first call and reused afterwards.
        ''' </summary>
        Public Overloads Sub SaleOrderSearchByWarehouseStatusAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderSearchByWarehouseStatusOperationCompleted Is Nothing) Then
                Me.SaleOrderSearchByWarehouseStatusOperationCompleted = AddressOf Me.OnSaleOrderSearchByWarehouseStatusOperationCompleted
            End If
            ' The operation name and argument order match the synchronous function, so both paths
            ' hit the same remote method.
            Me.InvokeAsync("SaleOrderSearchByWarehouseStatus", New Object() {iWarehouseStatus, iStockSiteID, LogedInEmployeeID, strDealerCode}, Me.SaleOrderSearchByWarehouseStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the warehouse-status search, posted on the caller's
        ''' synchronization context like the other handlers.
        ''' </summary>
        Private Sub OnSaleOrderSearchByWarehouseStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderSearchByWarehouseStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Error and Cancelled through, so subscribers must check them before using
                ' the result.
                RaiseEvent SaleOrderSearchByWarehouseStatusCompleted(Me, New SaleOrderSearchByWarehouseStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
