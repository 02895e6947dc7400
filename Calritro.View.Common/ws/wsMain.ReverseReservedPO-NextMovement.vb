' Calls a remote SOAP service's operations for reserved purchase orders, purchase order detail
' lists, stock locations, stock history and item movements. Each operation has a blocking function
' and an event-based asynchronous pair. The blocking function passes its arguments, in parameter
' order, to Invoke under its own method name, then casts the first element of the returned array
' to its return type. The short Async overload passes a Nothing userState to the long one. The
' long one creates a per-operation completion delegate on first use and calls InvokeAsync. The
' private handler then turns the library's InvokeCompletedEventArgs into the typed args and raises
' that operation's Completed event.
Option Strict On
Option Explicit On


Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts DespatchPendingReservedPOList without blocking. The eight values go into the
        ''' request array in parameter order, so reordering either side puts values under the wrong
        ''' request elements. userState comes back unchanged in the completion event, and
        ''' CancelAsync uses it to find this call, so concurrent calls that must be told apart or
        ''' cancelled each need their own object.
        ''' </summary>
        Public Overloads Sub DespatchPendingReservedPOListAsync(ByVal POReference As String, ByVal SupplierID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created on first use and then kept in the field, so later
            ' calls reuse one instance and concurrent calls all report through the same handler.
            If (Me.DespatchPendingReservedPOListOperationCompleted Is Nothing) Then
                Me.DespatchPendingReservedPOListOperationCompleted = AddressOf Me.OnDespatchPendingReservedPOListOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply, a fault or a cancellation arrives, the
            ' library calls the stored delegate through the synchronization context captured here,
            ' so a call started on a UI thread completes on that thread.
            Me.InvokeAsync("DespatchPendingReservedPOList", New Object() {POReference, SupplierID, FromDate, ToDate, StatusID, SiteID, EmployeeID, strDealerCode}, Me.DespatchPendingReservedPOListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the library's untyped completion argument and republishes it as this
        ''' operation's typed event.
        ''' </summary>
        Private Sub OnDespatchPendingReservedPOListOperationCompleted(ByVal arg As Object)
            ' The hidden event field is Nothing while no handler is attached, and then the
            ' results, any error and the cancelled flag are dropped silently. Handlers must be
            ' attached before the reply arrives.
            If (Not (Me.DespatchPendingReservedPOListCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this narrowing
                ' cast matches what the library supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded as received. When Error is
                ' set or the call was cancelled, Results holds no usable return value, so handlers
                ' should check those two first.
                RaiseEvent DespatchPendingReservedPOListCompleted(Me, New DespatchPendingReservedPOListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Calls ReverseReservedPO and blocks until the reply is read. The attribute fixes the SOAP
        ''' action, the request and response namespaces, literal use and wrapped style, so the
        ''' arguments travel as child elements of one wrapper element named after the operation.
        ''' These values must agree with what the service publishes or the request will not be
        ''' matched.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReverseReservedPO", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReverseReservedPO(ByVal POIDs() As Integer, ByVal ReverseType As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As Boolean
            ' The string must equal this method's own name, because Invoke finds the attributed
            ' method by that name to get its parameter and return metadata. A SOAP fault from the
            ' server comes out here as an exception, not as a False result.
            Dim results() As Object = Me.Invoke("ReverseReservedPO", New Object() {POIDs, ReverseType, EmployeeID, strDealerCode})
            ' Element 0 is the service's return value, so a reply of true unboxes to True.
            ' Converting a Nothing element to Boolean gives False instead of throwing.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState, so a call made this way cannot be singled out by
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub ReverseReservedPOAsync(ByVal POIDs() As Integer, ByVal ReverseType As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            Me.ReverseReservedPOAsync(POIDs, ReverseType, EmployeeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of ReverseReservedPO. It takes the same four arguments in the same order and
        ''' delivers the Boolean through ReverseReservedPOCompleted instead of returning it.
        ''' </summary>
        Public Overloads Sub ReverseReservedPOAsync(ByVal POIDs() As Integer, ByVal ReverseType As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Each operation has its own delegate field, so completions of different operations
            ' never go through the same handler.
            If (Me.ReverseReservedPOOperationCompleted Is Nothing) Then
                Me.ReverseReservedPOOperationCompleted = AddressOf Me.OnReverseReservedPOOperationCompleted
            End If
            ' InvokeAsync reads the same attributed synchronous method for serialization, so this
            ' name string must match that method exactly.
            Me.InvokeAsync("ReverseReservedPO", New Object() {POIDs, ReverseType, EmployeeID, strDealerCode}, Me.ReverseReservedPOOperationCompleted, userState)
        End Sub
        
        Private Sub OnReverseReservedPOOperationCompleted(ByVal arg As Object)
            ' If nothing listens on ReverseReservedPOCompleted, a failed reversal goes unreported,
            ' because the Error inside arg only surfaces through this event.
            If (Not (Me.ReverseReservedPOCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is handed to the typed args, with the Boolean at index
                ' 0.
                RaiseEvent ReverseReservedPOCompleted(Me, New ReverseReservedPOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns a DataSet. The product, site, channel and category selections
        ''' are each sent as one string, and this client neither parses nor checks them. The order
        ''' date and back-ordered flag are value types, so they are always sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GlobalPurchaseOrderDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GlobalPurchaseOrderDetailList(ByVal ProductIDs As String, ByVal SiteIDs As String, ByVal ChannelIDs As String, ByVal ProductcategoryIDs As String, ByVal dtOrderDate As Date, ByVal bBackOrdered As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' There are seven arguments in parameter order. Swapping two of the string filters
            ' would still compile and serialize, but each value would be sent under the other's
            ' element name.
            Dim results() As Object = Me.Invoke("GlobalPurchaseOrderDetailList", New Object() {ProductIDs, SiteIDs, ChannelIDs, ProductcategoryIDs, dtOrderDate, bBackOrdered, strDealerCode})
            ' A Nothing first element passes through this cast as Nothing, so callers should check
            ' it before reading its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the eight-argument overload with userState Nothing.
        ''' </summary>
        Public Overloads Sub GlobalPurchaseOrderDetailListAsync(ByVal ProductIDs As String, ByVal SiteIDs As String, ByVal ChannelIDs As String, ByVal ProductcategoryIDs As String, ByVal dtOrderDate As Date, ByVal bBackOrdered As Boolean, ByVal strDealerCode As String)
            Me.GlobalPurchaseOrderDetailListAsync(ProductIDs, SiteIDs, ChannelIDs, ProductcategoryIDs, dtOrderDate, bBackOrdered, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same arguments as the blocking call plus userState. The DataSet arrives through
        ''' GlobalPurchaseOrderDetailListCompleted.
        ''' </summary>
        Public Overloads Sub GlobalPurchaseOrderDetailListAsync(ByVal ProductIDs As String, ByVal SiteIDs As String, ByVal ChannelIDs As String, ByVal ProductcategoryIDs As String, ByVal dtOrderDate As Date, ByVal bBackOrdered As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance and reused for every later call of
            ' this operation.
            If (Me.GlobalPurchaseOrderDetailListOperationCompleted Is Nothing) Then
                Me.GlobalPurchaseOrderDetailListOperationCompleted = AddressOf Me.OnGlobalPurchaseOrderDetailListOperationCompleted
            End If
            ' The array must list the same seven values in the same order as the blocking call,
            ' since both use the same method metadata.
            Me.InvokeAsync("GlobalPurchaseOrderDetailList", New Object() {ProductIDs, SiteIDs, ChannelIDs, ProductcategoryIDs, dtOrderDate, bBackOrdered, strDealerCode}, Me.GlobalPurchaseOrderDetailListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs through the captured synchronization context once the reply, a fault or a
        ''' cancellation is in.
        ''' </summary>
        Private Sub OnGlobalPurchaseOrderDetailListOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the returned DataSet and any error are discarded.
            If (Not (Me.GlobalPurchaseOrderDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GlobalPurchaseOrderDetailListCompleted(Me, New GlobalPurchaseOrderDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Selects by product, product category and sale order ID strings plus the dealer code,
        ''' with no date or flag, and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GlobalPurchaseOrderDetailListForSO", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GlobalPurchaseOrderDetailListForSO(ByVal sProductIDs As String, ByVal sProductcategoryIDs As String, ByVal sSaleOrderIDs As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke builds the request from this array element by element, so its length must
            ' equal the parameter count, four here.
            Dim results() As Object = Me.Invoke("GlobalPurchaseOrderDetailListForSO", New Object() {sProductIDs, sProductcategoryIDs, sSaleOrderIDs, strDealerCode})
            ' Index 0 carries the DataSet, or Nothing if the reply held none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub GlobalPurchaseOrderDetailListForSOAsync(ByVal sProductIDs As String, ByVal sProductcategoryIDs As String, ByVal sSaleOrderIDs As String, ByVal strDealerCode As String)
            Me.GlobalPurchaseOrderDetailListForSOAsync(sProductIDs, sProductcategoryIDs, sSaleOrderIDs, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three selection strings and the dealer code are passed through unchanged, and the
        ''' result comes back later on the Completed event.
        ''' </summary>
        Public Overloads Sub GlobalPurchaseOrderDetailListForSOAsync(ByVal sProductIDs As String, ByVal sProductcategoryIDs As String, ByVal sSaleOrderIDs As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GlobalPurchaseOrderDetailListForSOOperationCompleted Is Nothing) Then
                Me.GlobalPurchaseOrderDetailListForSOOperationCompleted = AddressOf Me.OnGlobalPurchaseOrderDetailListForSOOperationCompleted
            End If
            ' The name string ties this call to the attributed GlobalPurchaseOrderDetailListForSO
            ' method for its SOAP action and namespaces.
            Me.InvokeAsync("GlobalPurchaseOrderDetailListForSO", New Object() {sProductIDs, sProductcategoryIDs, sSaleOrderIDs, strDealerCode}, Me.GlobalPurchaseOrderDetailListForSOOperationCompleted, userState)
        End Sub
        
        Private Sub OnGlobalPurchaseOrderDetailListForSOOperationCompleted(ByVal arg As Object)
            ' The typed event fires only when a handler is attached.
            If (Not (Me.GlobalPurchaseOrderDetailListForSOCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GlobalPurchaseOrderDetailListForSOCompleted(Me, New GlobalPurchaseOrderDetailListForSOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes one product bar code instead of ID lists, together with site and channel strings,
        ''' an order date and the dealer code, and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GlobalPurchaseOrderScanItemDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GlobalPurchaseOrderScanItemDetailList(ByVal ProductBarCode As String, ByVal SiteIDs As String, ByVal ChannelIDs As String, ByVal dtOrderDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Five arguments in parameter order: bar code first, dealer code last.
            Dim results() As Object = Me.Invoke("GlobalPurchaseOrderScanItemDetailList", New Object() {ProductBarCode, SiteIDs, ChannelIDs, dtOrderDate, strDealerCode})
            ' Converts element 0 to DataSet, and a Nothing element stays Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub GlobalPurchaseOrderScanItemDetailListAsync(ByVal ProductBarCode As String, ByVal SiteIDs As String, ByVal ChannelIDs As String, ByVal dtOrderDate As Date, ByVal strDealerCode As String)
            Me.GlobalPurchaseOrderScanItemDetailListAsync(ProductBarCode, SiteIDs, ChannelIDs, dtOrderDate, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Gives the blocking scan-item lookup a non-blocking form, with the same five arguments
        ''' and a caller-supplied userState.
        ''' </summary>
        Public Overloads Sub GlobalPurchaseOrderScanItemDetailListAsync(ByVal ProductBarCode As String, ByVal SiteIDs As String, ByVal ChannelIDs As String, ByVal dtOrderDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GlobalPurchaseOrderScanItemDetailListOperationCompleted Is Nothing) Then
                Me.GlobalPurchaseOrderScanItemDetailListOperationCompleted = AddressOf Me.OnGlobalPurchaseOrderScanItemDetailListOperationCompleted
            End If
            ' The userState given here is returned in the event args, so a caller can match the
            ' reply to the bar code it scanned.
            Me.InvokeAsync("GlobalPurchaseOrderScanItemDetailList", New Object() {ProductBarCode, SiteIDs, ChannelIDs, dtOrderDate, strDealerCode}, Me.GlobalPurchaseOrderScanItemDetailListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the library's completion argument in
        ''' GlobalPurchaseOrderScanItemDetailListCompletedEventArgs.
        ''' </summary>
        Private Sub OnGlobalPurchaseOrderScanItemDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GlobalPurchaseOrderScanItemDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GlobalPurchaseOrderScanItemDetailListCompleted(Me, New GlobalPurchaseOrderScanItemDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole DataSet with a workstation ID and dealer code, and receives a DataSet
        ''' back. The method name, the Invoke name string and the SOAP action are spelled
        ''' identically and the lookup is exact, so renaming this method alone breaks both the
        ''' blocking and the Async calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GlobalPurchaseOrderpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GlobalPurchaseOrderpdate(ByVal dsGlobalPo As System.Data.DataSet, ByVal iWorkStationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The DataSet goes as a single element of the wrapped request, ahead of the two scalar
            ' arguments.
            Dim results() As Object = Me.Invoke("GlobalPurchaseOrderpdate", New Object() {dsGlobalPo, iWorkStationID, strDealerCode})
            ' The reply's DataSet is element 0 of the results.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub GlobalPurchaseOrderpdateAsync(ByVal dsGlobalPo As System.Data.DataSet, ByVal iWorkStationID As Integer, ByVal strDealerCode As String)
            Me.GlobalPurchaseOrderpdateAsync(dsGlobalPo, iWorkStationID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of GlobalPurchaseOrderpdate. The caller must not assume the outgoing DataSet
        ''' reflects the service's changes, because the service's reply only arrives in the
        ''' Completed event.
        ''' </summary>
        Public Overloads Sub GlobalPurchaseOrderpdateAsync(ByVal dsGlobalPo As System.Data.DataSet, ByVal iWorkStationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GlobalPurchaseOrderpdateOperationCompleted Is Nothing) Then
                Me.GlobalPurchaseOrderpdateOperationCompleted = AddressOf Me.OnGlobalPurchaseOrderpdateOperationCompleted
            End If
            ' Three arguments in the same order as the blocking call.
            Me.InvokeAsync("GlobalPurchaseOrderpdate", New Object() {dsGlobalPo, iWorkStationID, strDealerCode}, Me.GlobalPurchaseOrderpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnGlobalPurchaseOrderpdateOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the reply is dropped.
            If (Not (Me.GlobalPurchaseOrderpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GlobalPurchaseOrderpdateCompleted(Me, New GlobalPurchaseOrderpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Searches by one site ID and one product ID, both integers, plus the dealer code, and
        ''' returns the service's DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockInventoryLocationSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockInventoryLocationSearch(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The arguments are passed as given, with no range checks on the IDs.
            Dim results() As Object = Me.Invoke("StockInventoryLocationSearch", New Object() {SiteID, ProductID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub StockInventoryLocationSearchAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String)
            Me.StockInventoryLocationSearchAsync(SiteID, ProductID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking location search, with the result delivered through
        ''' StockInventoryLocationSearchCompleted.
        ''' </summary>
        Public Overloads Sub StockInventoryLocationSearchAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockInventoryLocationSearchOperationCompleted Is Nothing) Then
                Me.StockInventoryLocationSearchOperationCompleted = AddressOf Me.OnStockInventoryLocationSearchOperationCompleted
            End If
            ' Site, product and dealer code, in that order.
            Me.InvokeAsync("StockInventoryLocationSearch", New Object() {SiteID, ProductID, strDealerCode}, Me.StockInventoryLocationSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockInventoryLocationSearchOperationCompleted(ByVal arg As Object)
            ' Checks for a subscriber before building the typed args.
            If (Not (Me.StockInventoryLocationSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockInventoryLocationSearchCompleted(Me, New StockInventoryLocationSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Largest request here, with fourteen arguments: integer filters, three text filters, the
        ''' dealer code, the employee ID, and two date ranges for received and sold dates.
        ''' strDealerCode is ninth here, not last as in the other operations, so the array must
        ''' follow this parameter list exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockHistoryReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockHistoryReport(ByVal SupplierID As Integer, ByVal Category As Integer, ByVal Department As Integer, ByVal SupplierProductCode As String, ByVal ProductCode As String, ByVal ProductName As String, ByVal CurrentStatus As Integer, ByVal SiteId As Integer, ByVal strDealerCode As String, ByVal EmployeeID As Integer, ByVal ReceivedDatefrom As Date, ByVal ReceivedDateto As Date, ByVal solddatefrom As Date, ByVal solddateTo As Date) As System.Data.DataSet
            ' Index 8 holds strDealerCode, index 9 EmployeeID, and indexes 10 to 13 the four
            ' dates. A Date cannot be Nothing, so every range bound is always sent.
            Dim results() As Object = Me.Invoke("StockHistoryReport", New Object() {SupplierID, Category, Department, SupplierProductCode, ProductCode, ProductName, CurrentStatus, SiteId, strDealerCode, EmployeeID, ReceivedDatefrom, ReceivedDateto, solddatefrom, solddateTo})
            ' Element 0 is the report DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all fourteen values and a Nothing userState.
        ''' </summary>
        Public Overloads Sub StockHistoryReportAsync(ByVal SupplierID As Integer, ByVal Category As Integer, ByVal Department As Integer, ByVal SupplierProductCode As String, ByVal ProductCode As String, ByVal ProductName As String, ByVal CurrentStatus As Integer, ByVal SiteId As Integer, ByVal strDealerCode As String, ByVal EmployeeID As Integer, ByVal ReceivedDatefrom As Date, ByVal ReceivedDateto As Date, ByVal solddatefrom As Date, ByVal solddateTo As Date)
            Me.StockHistoryReportAsync(SupplierID, Category, Department, SupplierProductCode, ProductCode, ProductName, CurrentStatus, SiteId, strDealerCode, EmployeeID, ReceivedDatefrom, ReceivedDateto, solddatefrom, solddateTo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form with the same fourteen parameters followed by userState.
        ''' </summary>
        Public Overloads Sub StockHistoryReportAsync(ByVal SupplierID As Integer, ByVal Category As Integer, ByVal Department As Integer, ByVal SupplierProductCode As String, ByVal ProductCode As String, ByVal ProductName As String, ByVal CurrentStatus As Integer, ByVal SiteId As Integer, ByVal strDealerCode As String, ByVal EmployeeID As Integer, ByVal ReceivedDatefrom As Date, ByVal ReceivedDateto As Date, ByVal solddatefrom As Date, ByVal solddateTo As Date, ByVal userState As Object)
            If (Me.StockHistoryReportOperationCompleted Is Nothing) Then
                Me.StockHistoryReportOperationCompleted = AddressOf Me.OnStockHistoryReportOperationCompleted
            End If
            ' The array repeats the blocking call's order, with the dealer code still at index 8.
            Me.InvokeAsync("StockHistoryReport", New Object() {SupplierID, Category, Department, SupplierProductCode, ProductCode, ProductName, CurrentStatus, SiteId, strDealerCode, EmployeeID, ReceivedDatefrom, ReceivedDateto, solddatefrom, solddateTo}, Me.StockHistoryReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockHistoryReportOperationCompleted(ByVal arg As Object)
            ' No handler attached means the report is discarded.
            If (Not (Me.StockHistoryReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockHistoryReportCompleted(Me, New StockHistoryReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Smallest request: one trackable item ID and the dealer code, returning a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HistoryOfMovement", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HistoryOfMovement(ByVal TrackableItemID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Two arguments, item ID first.
            Dim results() As Object = Me.Invoke("HistoryOfMovement", New Object() {TrackableItemID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub HistoryOfMovementAsync(ByVal TrackableItemID As Integer, ByVal strDealerCode As String)
            Me.HistoryOfMovementAsync(TrackableItemID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking movement history lookup for one item.
        ''' </summary>
        Public Overloads Sub HistoryOfMovementAsync(ByVal TrackableItemID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.HistoryOfMovementOperationCompleted Is Nothing) Then
                Me.HistoryOfMovementOperationCompleted = AddressOf Me.OnHistoryOfMovementOperationCompleted
            End If
            ' Uses the same operation name as the blocking call so both share its SOAP metadata.
            Me.InvokeAsync("HistoryOfMovement", New Object() {TrackableItemID, strDealerCode}, Me.HistoryOfMovementOperationCompleted, userState)
        End Sub
        
        Private Sub OnHistoryOfMovementOperationCompleted(ByVal arg As Object)
            ' Raises HistoryOfMovementCompleted only when a handler is attached.
            If (Not (Me.HistoryOfMovementCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HistoryOfMovementCompleted(Me, New HistoryOfMovementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a product ID, a from and to date, an object type ID and the dealer code. The
        ''' client does not check that FromDate precedes ToDate.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockMovement", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockMovement(ByVal ProductID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ObjectTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Five arguments, in the parameter order shown.
            Dim results() As Object = Me.Invoke("StockMovement", New Object() {ProductID, FromDate, ToDate, ObjectTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub StockMovementAsync(ByVal ProductID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ObjectTypeID As Integer, ByVal strDealerCode As String)
            Me.StockMovementAsync(ProductID, FromDate, ToDate, ObjectTypeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of StockMovement, same five arguments plus userState.
        ''' </summary>
        Public Overloads Sub StockMovementAsync(ByVal ProductID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ObjectTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockMovementOperationCompleted Is Nothing) Then
                Me.StockMovementOperationCompleted = AddressOf Me.OnStockMovementOperationCompleted
            End If
            ' Both dates are sent as given.
            Me.InvokeAsync("StockMovement", New Object() {ProductID, FromDate, ToDate, ObjectTypeID, strDealerCode}, Me.StockMovementOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockMovementOperationCompleted(ByVal arg As Object)
            ' Results are dropped when no one subscribes.
            If (Not (Me.StockMovementCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockMovementCompleted(Me, New StockMovementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends an inventory audit ID, a movement type and a trackable item ID with the dealer
        ''' code, and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/MovementDetails", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MovementDetails(ByVal InventoryAuditID As Integer, ByVal MovementType As Integer, ByVal TrackableItemID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Four arguments: audit ID, movement type, item ID, dealer code.
            Dim results() As Object = Me.Invoke("MovementDetails", New Object() {InventoryAuditID, MovementType, TrackableItemID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub MovementDetailsAsync(ByVal InventoryAuditID As Integer, ByVal MovementType As Integer, ByVal TrackableItemID As Integer, ByVal strDealerCode As String)
            Me.MovementDetailsAsync(InventoryAuditID, MovementType, TrackableItemID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking movement detail lookup.
        ''' </summary>
        Public Overloads Sub MovementDetailsAsync(ByVal InventoryAuditID As Integer, ByVal MovementType As Integer, ByVal TrackableItemID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.MovementDetailsOperationCompleted Is Nothing) Then
                Me.MovementDetailsOperationCompleted = AddressOf Me.OnMovementDetailsOperationCompleted
            End If
            ' The array order matches the blocking call.
            Me.InvokeAsync("MovementDetails", New Object() {InventoryAuditID, MovementType, TrackableItemID, strDealerCode}, Me.MovementDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnMovementDetailsOperationCompleted(ByVal arg As Object)
            ' Wraps the completion in MovementDetailsCompletedEventArgs when a handler is
            ' attached.
            If (Not (Me.MovementDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MovementDetailsCompleted(Me, New MovementDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as MovementDetails except that the second integer is a site ID instead of a
        ''' movement type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/NextMovement", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NextMovement(ByVal InventoryAuditID As Integer, ByVal SiteID As Integer, ByVal TrackableItemID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Audit ID, site ID, item ID and dealer code go in this order.
            Dim results() As Object = Me.Invoke("NextMovement", New Object() {InventoryAuditID, SiteID, TrackableItemID, strDealerCode})
            ' Element 0 is the returned DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts NextMovement without blocking by forwarding to the five-argument overload with a
        ''' Nothing userState.
        ''' </summary>
        Public Overloads Sub NextMovementAsync(ByVal InventoryAuditID As Integer, ByVal SiteID As Integer, ByVal TrackableItemID As Integer, ByVal strDealerCode As String)
            Me.NextMovementAsync(InventoryAuditID, SiteID, TrackableItemID, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
