' Sends SOAP requests for cash-back detail lists, purchase-order status lookups and updates,
' purchase-order searches, and address lists and saves, and hands back the DataSet or byte array
' each reply carries. Each operation follows the same pattern: a blocking function calls Invoke,
' and a pair of Async overloads calls InvokeAsync with a cached callback delegate. When the reply
' arrives, a private handler turns the InvokeCompletedEventArgs into a typed completed-event
' argument and raises the matching event. The delegate fields, the events and the typed
' event-argument classes are shared across the partial class wsMain, and the
' SoapHttpClientProtocol base supplies the URL, transport and serialization.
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
        ''' Convenience overload that passes Nothing as userState, so handlers of the completed
        ''' event get Nothing back and can't tell concurrent calls of this operation apart.
        ''' </summary>
        Public Overloads Sub CustomerCashBackVoucherDetailListAsync(ByVal iConnectionComponentID As Integer, ByVal strDealerCode As String)
            Me.CustomerCashBackVoucherDetailListAsync(iConnectionComponentID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request without blocking and returns at once; the outcome, including any
        ''' fault or cancellation, comes only through the completed event, never as an exception
        ''' from this call.
        ''' </summary>
        Public Overloads Sub CustomerCashBackVoucherDetailListAsync(ByVal iConnectionComponentID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created on first use and then reused by every later call of
            ' this operation, so all calls share one handler and one event.
            If (Me.CustomerCashBackVoucherDetailListOperationCompleted Is Nothing) Then
                Me.CustomerCashBackVoucherDetailListOperationCompleted = AddressOf Me.OnCustomerCashBackVoucherDetailListOperationCompleted
            End If
            ' The operation name string must match the proxy method that carries the SOAP
            ' metadata, and the array must list the arguments in that method's parameter order;
            ' for example, {42, code} maps 42 to iConnectionComponentID and code to strDealerCode.
            Me.InvokeAsync("CustomerCashBackVoucherDetailList", New Object() {iConnectionComponentID, strDealerCode}, Me.CustomerCashBackVoucherDetailListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes and receives the base class's InvokeCompletedEventArgs as
        ''' a plain Object, which is why the cast below is needed.
        ''' </summary>
        Private Sub OnCustomerCashBackVoucherDetailListOperationCompleted(ByVal arg As Object)
            ' The hidden backing field of the event is Nothing while no handler is attached; in
            ' that case the reply, any error and the cancel flag are dropped without notice.
            If (Not (Me.CustomerCashBackVoucherDetailListCompletedEvent) Is Nothing) Then
                ' The cast holds because the base class always passes InvokeCompletedEventArgs to
                ' the callback supplied to InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed argument
                ' class, which is where a handler reads the returned data.
                RaiseEvent CustomerCashBackVoucherDetailListCompleted(Me, New CustomerCashBackVoucherDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction value and namespaces must match the server binding; Literal with Wrapped
        ''' means the arguments are written as child elements of a wrapper element named after the
        ''' operation, not as SOAP-encoded values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerCashBackKitFundDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerCashBackKitFundDetailList(ByVal iInvoieID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocks the calling thread until the reply arrives or the request fails; SOAP faults
            ' and transport errors surface here as exceptions instead of a return value.
            Dim results() As Object = Me.Invoke("CustomerCashBackKitFundDetailList", New Object() {iInvoieID, strDealerCode})
            ' Index 0 of the reply array holds the operation's return value; an empty reply
            ' element gives Nothing, so callers should check before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same as the four-argument form with no userState, which suits callers that issue one
        ''' request at a time.
        ''' </summary>
        Public Overloads Sub CustomerCashBackKitFundDetailListAsync(ByVal iInvoieID As Integer, ByVal strDealerCode As String)
            Me.CustomerCashBackKitFundDetailListAsync(iInvoieID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Note that the first parameter goes to the server as iInvoieID, the name the server
        ''' binding expects, so renaming it here would change the XML element sent.
        ''' </summary>
        Public Overloads Sub CustomerCashBackKitFundDetailListAsync(ByVal iInvoieID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CustomerCashBackKitFundDetailListOperationCompleted Is Nothing) Then
                Me.CustomerCashBackKitFundDetailListOperationCompleted = AddressOf Me.OnCustomerCashBackKitFundDetailListOperationCompleted
            End If
            ' Arguments go in the order {iInvoieID, strDealerCode}, matching the parameter order
            ' of CustomerCashBackKitFundDetailList.
            Me.InvokeAsync("CustomerCashBackKitFundDetailList", New Object() {iInvoieID, strDealerCode}, Me.CustomerCashBackKitFundDetailListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class result into CustomerCashBackKitFundDetailListCompletedEventArgs
        ''' and raises the event only when a handler is attached.
        ''' </summary>
        Private Sub OnCustomerCashBackKitFundDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerCashBackKitFundDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerCashBackKitFundDetailListCompleted(Me, New CustomerCashBackKitFundDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation takes the dealer code as its only input and returns a DataSet of status
        ''' types; the binding attributes follow the same Literal, Wrapped layout as the other
        ''' operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderStatusTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderStatusTypeList(ByVal strDealerCode As String) As System.Data.DataSet
            ' A one-element array is still required, because Invoke maps arguments by position
            ' even when there is only one.
            Dim results() As Object = Me.Invoke("PurchaseOrderStatusTypeList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Omits userState; passing Nothing here makes the completed event's UserState Nothing.
        ''' </summary>
        Public Overloads Sub PurchaseOrderStatusTypeListAsync(ByVal strDealerCode As String)
            Me.PurchaseOrderStatusTypeListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the status-type request without blocking; if a handler is attached,
        ''' PurchaseOrderStatusTypeListCompleted later fires with the DataSet or the error.
        ''' </summary>
        Public Overloads Sub PurchaseOrderStatusTypeListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PurchaseOrderStatusTypeListOperationCompleted Is Nothing) Then
                Me.PurchaseOrderStatusTypeListOperationCompleted = AddressOf Me.OnPurchaseOrderStatusTypeListOperationCompleted
            End If
            Me.InvokeAsync("PurchaseOrderStatusTypeList", New Object() {strDealerCode}, Me.PurchaseOrderStatusTypeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Drops the outcome when no handler is attached; otherwise wraps it in
        ''' PurchaseOrderStatusTypeListCompletedEventArgs.
        ''' </summary>
        Private Sub OnPurchaseOrderStatusTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.PurchaseOrderStatusTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PurchaseOrderStatusTypeListCompleted(Me, New PurchaseOrderStatusTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Selects status rows for one CountryID; the reply arrives as a DataSet, so callers pick
        ''' tables by name or index from the server's schema.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderStatusByCountrySelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderStatusByCountrySelect(ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The order {CountryID, strDealerCode} must match the parameter list above, because
            ' Invoke pairs values with parameters by position.
            Dim results() As Object = Me.Invoke("PurchaseOrderStatusByCountrySelect", New Object() {CountryID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without userState that forwards to the three-argument form.
        ''' </summary>
        Public Overloads Sub PurchaseOrderStatusByCountrySelectAsync(ByVal CountryID As Integer, ByVal strDealerCode As String)
            Me.PurchaseOrderStatusByCountrySelectAsync(CountryID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' All calls of this operation share one lazily created callback, so a handler that needs
        ''' to tell replies apart must pass a distinct userState each time.
        ''' </summary>
        Public Overloads Sub PurchaseOrderStatusByCountrySelectAsync(ByVal CountryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PurchaseOrderStatusByCountrySelectOperationCompleted Is Nothing) Then
                Me.PurchaseOrderStatusByCountrySelectOperationCompleted = AddressOf Me.OnPurchaseOrderStatusByCountrySelectOperationCompleted
            End If
            Me.InvokeAsync("PurchaseOrderStatusByCountrySelect", New Object() {CountryID, strDealerCode}, Me.PurchaseOrderStatusByCountrySelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnPurchaseOrderStatusByCountrySelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.PurchaseOrderStatusByCountrySelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PurchaseOrderStatusByCountrySelectCompleted(Me, New PurchaseOrderStatusByCountrySelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Narrows the country lookup by an OrderStatusTypeID as well; both Integer filters are
        ''' value types and so are always sent, never omitted.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderStatusByCountryForTypeSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderStatusByCountryForTypeSelect(ByVal CountryID As Integer, ByVal OrderStatusTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Three values in the order CountryID, OrderStatusTypeID, strDealerCode; swapping the
            ' two Integers would still compile but would query the wrong filter.
            Dim results() As Object = Me.Invoke("PurchaseOrderStatusByCountryForTypeSelect", New Object() {CountryID, OrderStatusTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub PurchaseOrderStatusByCountryForTypeSelectAsync(ByVal CountryID As Integer, ByVal OrderStatusTypeID As Integer, ByVal strDealerCode As String)
            Me.PurchaseOrderStatusByCountryForTypeSelectAsync(CountryID, OrderStatusTypeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request and returns; the result appears later through
        ''' PurchaseOrderStatusByCountryForTypeSelectCompleted.
        ''' </summary>
        Public Overloads Sub PurchaseOrderStatusByCountryForTypeSelectAsync(ByVal CountryID As Integer, ByVal OrderStatusTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PurchaseOrderStatusByCountryForTypeSelectOperationCompleted Is Nothing) Then
                Me.PurchaseOrderStatusByCountryForTypeSelectOperationCompleted = AddressOf Me.OnPurchaseOrderStatusByCountryForTypeSelectOperationCompleted
            End If
            Me.InvokeAsync("PurchaseOrderStatusByCountryForTypeSelect", New Object() {CountryID, OrderStatusTypeID, strDealerCode}, Me.PurchaseOrderStatusByCountryForTypeSelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnPurchaseOrderStatusByCountryForTypeSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.PurchaseOrderStatusByCountryForTypeSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PurchaseOrderStatusByCountryForTypeSelectCompleted(Me, New PurchaseOrderStatusByCountryForTypeSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a DataSet to the server for one CountryID and returns the DataSet the server
        ''' replies with, so the caller should use the returned copy rather than the one it sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderStatusByCountryUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderStatusByCountryUpdate(ByVal dsChanges As System.Data.DataSet, ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' DataSet serializes as schema plus diffgram, which keeps each row's RowState, so
            ' added, modified and deleted rows reach the server as such.
            Dim results() As Object = Me.Invoke("PurchaseOrderStatusByCountryUpdate", New Object() {dsChanges, CountryID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub PurchaseOrderStatusByCountryUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal CountryID As Integer, ByVal strDealerCode As String)
            Me.PurchaseOrderStatusByCountryUpdateAsync(dsChanges, CountryID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passes the caller's DataSet by reference into the argument array; if the caller changes
        ''' it before serialization has finished, those changes may be sent too.
        ''' </summary>
        Public Overloads Sub PurchaseOrderStatusByCountryUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal CountryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PurchaseOrderStatusByCountryUpdateOperationCompleted Is Nothing) Then
                Me.PurchaseOrderStatusByCountryUpdateOperationCompleted = AddressOf Me.OnPurchaseOrderStatusByCountryUpdateOperationCompleted
            End If
            ' Order is {dsChanges, CountryID, strDealerCode}, matching
            ' PurchaseOrderStatusByCountryUpdate.
            Me.InvokeAsync("PurchaseOrderStatusByCountryUpdate", New Object() {dsChanges, CountryID, strDealerCode}, Me.PurchaseOrderStatusByCountryUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnPurchaseOrderStatusByCountryUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.PurchaseOrderStatusByCountryUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PurchaseOrderStatusByCountryUpdateCompleted(Me, New PurchaseOrderStatusByCountryUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends ten filters to the server; every Integer and Date is always sent because value
        ''' types can't be Nothing, while the two String filters may be Nothing or empty.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderSearchByWarehouseStatus", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderSearchByWarehouseStatus(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal strDealerCode As String, ByVal sPurchaseOrderRef As String, ByVal iSupplierID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal iPurchaseOrderStatusID As Integer, ByVal dtEstimatedDeliveryFrom As Date, ByVal dtEstimatedDeliveryTo As Date) As System.Data.DataSet
            ' The ten values must stay in the declared order; for example dtDateFrom and dtDateTo
            ' sit sixth and seventh, while the estimated-delivery bounds sit ninth and tenth.
            Dim results() As Object = Me.Invoke("PurchaseOrderSearchByWarehouseStatus", New Object() {iWarehouseStatus, iStockSiteID, strDealerCode, sPurchaseOrderRef, iSupplierID, dtDateFrom, dtDateTo, iPurchaseOrderStatusID, dtEstimatedDeliveryFrom, dtEstimatedDeliveryTo})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all ten filters with userState Nothing.
        ''' </summary>
        Public Overloads Sub PurchaseOrderSearchByWarehouseStatusAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal strDealerCode As String, ByVal sPurchaseOrderRef As String, ByVal iSupplierID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal iPurchaseOrderStatusID As Integer, ByVal dtEstimatedDeliveryFrom As Date, ByVal dtEstimatedDeliveryTo As Date)
            Me.PurchaseOrderSearchByWarehouseStatusAsync(iWarehouseStatus, iStockSiteID, strDealerCode, sPurchaseOrderRef, iSupplierID, dtDateFrom, dtDateTo, iPurchaseOrderStatusID, dtEstimatedDeliveryFrom, dtEstimatedDeliveryTo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the same ten filters as the blocking version plus userState, which is handed back
        ''' unchanged in the completed event.
        ''' </summary>
        Public Overloads Sub PurchaseOrderSearchByWarehouseStatusAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal strDealerCode As String, ByVal sPurchaseOrderRef As String, ByVal iSupplierID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal iPurchaseOrderStatusID As Integer, ByVal dtEstimatedDeliveryFrom As Date, ByVal dtEstimatedDeliveryTo As Date, ByVal userState As Object)
            If (Me.PurchaseOrderSearchByWarehouseStatusOperationCompleted Is Nothing) Then
                Me.PurchaseOrderSearchByWarehouseStatusOperationCompleted = AddressOf Me.OnPurchaseOrderSearchByWarehouseStatusOperationCompleted
            End If
            ' The argument array mirrors the one built by the blocking version; changing one array
            ' without the other would make the two call paths send different requests.
            Me.InvokeAsync("PurchaseOrderSearchByWarehouseStatus", New Object() {iWarehouseStatus, iStockSiteID, strDealerCode, sPurchaseOrderRef, iSupplierID, dtDateFrom, dtDateTo, iPurchaseOrderStatusID, dtEstimatedDeliveryFrom, dtEstimatedDeliveryTo}, Me.PurchaseOrderSearchByWarehouseStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnPurchaseOrderSearchByWarehouseStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.PurchaseOrderSearchByWarehouseStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PurchaseOrderSearchByWarehouseStatusCompleted(Me, New PurchaseOrderSearchByWarehouseStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same filters as PurchaseOrderSearchByWarehouseStatus, but the reply is a byte array sent
        ''' base64-encoded in the XML, as the XmlElementAttribute on the return type states.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderSearchByWarehouseStatusByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderSearchByWarehouseStatusByte(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal strDealerCode As String, ByVal sPurchaseOrderRef As String, ByVal iSupplierID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal iPurchaseOrderStatusID As Integer, ByVal dtEstimatedDeliveryFrom As Date, ByVal dtEstimatedDeliveryTo As Date) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("PurchaseOrderSearchByWarehouseStatusByte", New Object() {iWarehouseStatus, iStockSiteID, strDealerCode, sPurchaseOrderRef, iSupplierID, dtDateFrom, dtDateTo, iPurchaseOrderStatusID, dtEstimatedDeliveryFrom, dtEstimatedDeliveryTo})
            ' The reply is decoded from base64 before it reaches this cast, so results(0) already
            ' holds the raw bytes, or Nothing if the element was empty.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub PurchaseOrderSearchByWarehouseStatusByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal strDealerCode As String, ByVal sPurchaseOrderRef As String, ByVal iSupplierID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal iPurchaseOrderStatusID As Integer, ByVal dtEstimatedDeliveryFrom As Date, ByVal dtEstimatedDeliveryTo As Date)
            Me.PurchaseOrderSearchByWarehouseStatusByteAsync(iWarehouseStatus, iStockSiteID, strDealerCode, sPurchaseOrderRef, iSupplierID, dtDateFrom, dtDateTo, iPurchaseOrderStatusID, dtEstimatedDeliveryFrom, dtEstimatedDeliveryTo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the byte-array search; the bytes arrive in
        ''' PurchaseOrderSearchByWarehouseStatusByteCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub PurchaseOrderSearchByWarehouseStatusByteAsync(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal strDealerCode As String, ByVal sPurchaseOrderRef As String, ByVal iSupplierID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal iPurchaseOrderStatusID As Integer, ByVal dtEstimatedDeliveryFrom As Date, ByVal dtEstimatedDeliveryTo As Date, ByVal userState As Object)
            If (Me.PurchaseOrderSearchByWarehouseStatusByteOperationCompleted Is Nothing) Then
                Me.PurchaseOrderSearchByWarehouseStatusByteOperationCompleted = AddressOf Me.OnPurchaseOrderSearchByWarehouseStatusByteOperationCompleted
            End If
            Me.InvokeAsync("PurchaseOrderSearchByWarehouseStatusByte", New Object() {iWarehouseStatus, iStockSiteID, strDealerCode, sPurchaseOrderRef, iSupplierID, dtDateFrom, dtDateTo, iPurchaseOrderStatusID, dtEstimatedDeliveryFrom, dtEstimatedDeliveryTo}, Me.PurchaseOrderSearchByWarehouseStatusByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the byte-array search event only when a handler is attached; otherwise the reply
        ''' is discarded.
        ''' </summary>
        Private Sub OnPurchaseOrderSearchByWarehouseStatusByteOperationCompleted(ByVal arg As Object)
            If (Not (Me.PurchaseOrderSearchByWarehouseStatusByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PurchaseOrderSearchByWarehouseStatusByteCompleted(Me, New PurchaseOrderSearchByWarehouseStatusByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists addresses for an ObjectTypeID and an AddressID and returns them as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AddressByObjectTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddressByObjectTypeList(ByVal ObjectTypeID As Integer, ByVal AddressID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Order is {ObjectTypeID, AddressID, strDealerCode}; AddressOwner lookups use the
            ' separate OwnerAddressByObjectTypeList operation below, which takes an OwnerID in the
            ' second slot.
            Dim results() As Object = Me.Invoke("AddressByObjectTypeList", New Object() {ObjectTypeID, AddressID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub AddressByObjectTypeListAsync(ByVal ObjectTypeID As Integer, ByVal AddressID As Integer, ByVal strDealerCode As String)
            Me.AddressByObjectTypeListAsync(ObjectTypeID, AddressID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the address lookup and returns; results come through
        ''' AddressByObjectTypeListCompleted.
        ''' </summary>
        Public Overloads Sub AddressByObjectTypeListAsync(ByVal ObjectTypeID As Integer, ByVal AddressID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AddressByObjectTypeListOperationCompleted Is Nothing) Then
                Me.AddressByObjectTypeListOperationCompleted = AddressOf Me.OnAddressByObjectTypeListOperationCompleted
            End If
            Me.InvokeAsync("AddressByObjectTypeList", New Object() {ObjectTypeID, AddressID, strDealerCode}, Me.AddressByObjectTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddressByObjectTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddressByObjectTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddressByObjectTypeListCompleted(Me, New AddressByObjectTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as AddressByObjectTypeList, but the second value is sent as OwnerID, so the
        ''' server selects by owner instead of by address.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/OwnerAddressByObjectTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OwnerAddressByObjectTypeList(ByVal ObjectTypeID As Integer, ByVal OwnerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends {ObjectTypeID, OwnerID, strDealerCode} in that order and returns the first
            ' reply value as a DataSet.
            Dim results() As Object = Me.Invoke("OwnerAddressByObjectTypeList", New Object() {ObjectTypeID, OwnerID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub OwnerAddressByObjectTypeListAsync(ByVal ObjectTypeID As Integer, ByVal OwnerID As Integer, ByVal strDealerCode As String)
            Me.OwnerAddressByObjectTypeListAsync(ObjectTypeID, OwnerID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own cached callback and event, separate from the address-by-ID lookup, so
        ''' handlers of one never see replies of the other.
        ''' </summary>
        Public Overloads Sub OwnerAddressByObjectTypeListAsync(ByVal ObjectTypeID As Integer, ByVal OwnerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.OwnerAddressByObjectTypeListOperationCompleted Is Nothing) Then
                Me.OwnerAddressByObjectTypeListOperationCompleted = AddressOf Me.OnOwnerAddressByObjectTypeListOperationCompleted
            End If
            Me.InvokeAsync("OwnerAddressByObjectTypeList", New Object() {ObjectTypeID, OwnerID, strDealerCode}, Me.OwnerAddressByObjectTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnOwnerAddressByObjectTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.OwnerAddressByObjectTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OwnerAddressByObjectTypeListCompleted(Me, New OwnerAddressByObjectTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Saves address rows: the object type goes as a String here, unlike the Integer
        ''' ObjectTypeID used by the list operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AddressSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddressSave(ByVal ds As System.Data.DataSet, ByVal ObjectType As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' The DataSet travels as a diffgram, so row states decide what the server sees as
            ' inserts, updates or deletes, and the reply DataSet replaces the caller's copy.
            Dim results() As Object = Me.Invoke("AddressSave", New Object() {ds, ObjectType, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub AddressSaveAsync(ByVal ds As System.Data.DataSet, ByVal ObjectType As String, ByVal strDealerCode As String)
            Me.AddressSaveAsync(ds, ObjectType, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the save without blocking; a failed save shows up only in the Error of
        ''' AddressSaveCompletedEventArgs, and only if a handler is attached.
        ''' </summary>
        Public Overloads Sub AddressSaveAsync(ByVal ds As System.Data.DataSet, ByVal ObjectType As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AddressSaveOperationCompleted Is Nothing) Then
                Me.AddressSaveOperationCompleted = AddressOf Me.OnAddressSaveOperationCompleted
            End If
            Me.InvokeAsync("AddressSave", New Object() {ds, ObjectType, strDealerCode}, Me.AddressSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on completion of AddressSave and forwards the outcome to AddressSaveCompleted
        ''' handlers.
        ''' </summary>
        Private Sub OnAddressSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddressSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is passed through unchanged, so a caller can use it to match this
                ' reply to the DataSet it sent.
                RaiseEvent AddressSaveCompleted(Me, New AddressSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
