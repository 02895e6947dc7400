' Calls operations of a remote SOAP web service that return goods-received, despatch,
' supplier-invoice and stock write-off data, plus two quantity checks for deallocation. Each
' operation has a blocking method that sends its arguments through Invoke and casts the first
' returned value. Each operation also has a pair of Async overloads: the shorter one passes
' Nothing as userState to the longer one. The longer one caches a callback in a per-operation
' field and hands it to InvokeAsync. When the call ends, that callback wraps the outcome in the
' operation's own event arguments and raises the matching Completed event, but only when a handler
' is attached. The name string given to Invoke or InvokeAsync must equal the proxy method's name,
' and the object array must list the values in signature order.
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
        ''' Gives the SOAPAction header value, and with Literal use and Wrapped style each argument
        ''' becomes a child element of one wrapper element in the request namespace. The XmlElement
        ''' attribute on the return type makes the byte array travel as base64 text, which is
        ''' decoded back into bytes on receipt.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PendingSupplierInvoiceSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PendingSupplierInvoiceSearch(ByVal GrnRef As String, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderNo As String, ByVal DeliveryRef As String, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke looks up this method by the name string, reads its attributes, serializes the
            ' array and blocks until the response arrives. A SOAP fault or transport failure comes
            ' out here as an exception, not as a return value. Renaming the method without also
            ' changing the string breaks the lookup.
            Dim results() As Object = Me.Invoke("PendingSupplierInvoiceSearch", New Object() {GrnRef, StatusID, SiteID, SupplierID, OrderNo, DeliveryRef, strDealerCode})
            ' The first element of the results array holds the operation's return value. CType
            ' passes a Nothing result through unchanged, so a caller gets Nothing rather than an
            ' empty array.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state, so completions started here carry no state that
        ''' could tell them apart from other calls to this operation.
        ''' </summary>
        Public Overloads Sub PendingSupplierInvoiceSearchAsync(ByVal GrnRef As String, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderNo As String, ByVal DeliveryRef As String, ByVal strDealerCode As String)
            Me.PendingSupplierInvoiceSearchAsync(GrnRef, StatusID, SiteID, SupplierID, OrderNo, DeliveryRef, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState is carried unchanged into the completion event, so a caller that starts
        ''' several searches can match each result to the request that produced it.
        ''' </summary>
        Public Overloads Sub PendingSupplierInvoiceSearchAsync(ByVal GrnRef As String, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderNo As String, ByVal DeliveryRef As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created only on first use and then stored, so every later
            ' async call of this operation reuses one delegate instead of allocating a new one.
            If (Me.PendingSupplierInvoiceSearchOperationCompleted Is Nothing) Then
                Me.PendingSupplierInvoiceSearchOperationCompleted = AddressOf Me.OnPendingSupplierInvoiceSearchOperationCompleted
            End If
            ' InvokeAsync returns at once while the request runs in the background. When it ends,
            ' the cached callback is posted through the synchronization context captured at this
            ' call, such as a UI thread, so the result is reachable only through the Completed
            ' event.
            Me.InvokeAsync("PendingSupplierInvoiceSearch", New Object() {GrnRef, StatusID, SiteID, SupplierID, OrderNo, DeliveryRef, strDealerCode}, Me.PendingSupplierInvoiceSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished async call and receives the base class's completion
        ''' arguments typed as Object.
        ''' </summary>
        Private Sub OnPendingSupplierInvoiceSearchOperationCompleted(ByVal arg As Object)
            ' Testing the event's backing field skips building event arguments when no handler is
            ' subscribed; in that case the outcome, including any error, is simply dropped.
            If (Not (Me.PendingSupplierInvoiceSearchCompletedEvent) Is Nothing) Then
                ' The cast is needed because the callback signature takes Object, while the base
                ' class passes InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation's own
                ' arguments. A failed call reports its exception through Error instead of
                ' throwing, and a cancelled one sets Cancelled.
                RaiseEvent PendingSupplierInvoiceSearchCompleted(Me, New PendingSupplierInvoiceSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same document/literal wrapped binding with two arguments. The response element
        ''' is deserialized into a DataSet whose tables and schema come from the XML the service
        ''' sends back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNProductClassTrackingData", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GRNProductClassTrackingData(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The product ID comes first and the dealer code second. Values are matched to element
            ' names by position, so reordering the array would send each value under the wrong
            ' element.
            Dim results() As Object = Me.Invoke("GRNProductClassTrackingData", New Object() {iProductID, strDealerCode})
            ' A response without a DataSet yields Nothing here, not an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub GRNProductClassTrackingDataAsync(ByVal iProductID As Integer, ByVal strDealerCode As String)
            Me.GRNProductClassTrackingDataAsync(iProductID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub GRNProductClassTrackingDataAsync(ByVal iProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Each operation keeps its own callback field, so completions of different operations
            ' always reach their own handlers and events.
            If (Me.GRNProductClassTrackingDataOperationCompleted Is Nothing) Then
                Me.GRNProductClassTrackingDataOperationCompleted = AddressOf Me.OnGRNProductClassTrackingDataOperationCompleted
            End If
            ' Starts the background request with the same two-value array the blocking method
            ' builds.
            Me.InvokeAsync("GRNProductClassTrackingData", New Object() {iProductID, strDealerCode}, Me.GRNProductClassTrackingDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnGRNProductClassTrackingDataOperationCompleted(ByVal arg As Object)
            ' With no subscriber to GRNProductClassTrackingDataCompleted, the finished call raises
            ' nothing.
            If (Not (Me.GRNProductClassTrackingDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GRNProductClassTrackingDataCompleted(Me, New GRNProductClassTrackingDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same five parameters as GRNReportReceivedProduct below but targets a different
        ''' SOAPAction and wrapper element. The two proxies differ only by name, string, callback
        ''' field and event.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNReceivedProduct", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GRNReceivedProduct(ByVal GRNID As Integer, ByVal bAll As Boolean, ByVal iPurchaseOrderID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' bAll travels as an XML boolean in second position, between the GRN ID and the
            ' purchase order ID.
            Dim results() As Object = Me.Invoke("GRNReceivedProduct", New Object() {GRNID, bAll, iPurchaseOrderID, iSupplierID, strDealerCode})
            ' Passes the DataSet on, or Nothing when the service returns none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GRNReceivedProductAsync(ByVal GRNID As Integer, ByVal bAll As Boolean, ByVal iPurchaseOrderID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as the user state.
            Me.GRNReceivedProductAsync(GRNID, bAll, iPurchaseOrderID, iSupplierID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub GRNReceivedProductAsync(ByVal GRNID As Integer, ByVal bAll As Boolean, ByVal iPurchaseOrderID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily binds OnGRNReceivedProductOperationCompleted once. Copying this block for a
            ' new operation needs all four names changed together, or completions reach the wrong
            ' event.
            If (Me.GRNReceivedProductOperationCompleted Is Nothing) Then
                Me.GRNReceivedProductOperationCompleted = AddressOf Me.OnGRNReceivedProductOperationCompleted
            End If
            ' Sends the five values in signature order. Errors from this call appear only in the
            ' Completed event's Error.
            Me.InvokeAsync("GRNReceivedProduct", New Object() {GRNID, bAll, iPurchaseOrderID, iSupplierID, strDealerCode}, Me.GRNReceivedProductOperationCompleted, userState)
        End Sub
        
        Private Sub OnGRNReceivedProductOperationCompleted(ByVal arg As Object)
            If (Not (Me.GRNReceivedProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds GRNReceivedProductCompletedEventArgs from the four base values and raises
                ' the event with this proxy as sender.
                RaiseEvent GRNReceivedProductCompleted(Me, New GRNReceivedProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding and parameter list as GRNReceivedProduct; only the operation name in the
        ''' action and wrapper differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNReportReceivedProduct", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GRNReportReceivedProduct(ByVal GRNID As Integer, ByVal bAll As Boolean, ByVal iPurchaseOrderID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The string here must stay "GRNReportReceivedProduct". If it pointed at the sibling
            ' method, Invoke would send the sibling's SOAPAction.
            Dim results() As Object = Me.Invoke("GRNReportReceivedProduct", New Object() {GRNID, bAll, iPurchaseOrderID, iSupplierID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GRNReportReceivedProductAsync(ByVal GRNID As Integer, ByVal bAll As Boolean, ByVal iPurchaseOrderID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as the user state.
            Me.GRNReportReceivedProductAsync(GRNID, bAll, iPurchaseOrderID, iSupplierID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub GRNReportReceivedProductAsync(ByVal GRNID As Integer, ByVal bAll As Boolean, ByVal iPurchaseOrderID As Integer, ByVal iSupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the completion delegate once for this report operation.
            If (Me.GRNReportReceivedProductOperationCompleted Is Nothing) Then
                Me.GRNReportReceivedProductOperationCompleted = AddressOf Me.OnGRNReportReceivedProductOperationCompleted
            End If
            ' Runs the request in the background with the same five-value array as the blocking
            ' call.
            Me.InvokeAsync("GRNReportReceivedProduct", New Object() {GRNID, bAll, iPurchaseOrderID, iSupplierID, strDealerCode}, Me.GRNReportReceivedProductOperationCompleted, userState)
        End Sub
        
        Private Sub OnGRNReportReceivedProductOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.GRNReportReceivedProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GRNReportReceivedProductCompleted(Me, New GRNReportReceivedProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Eight arguments, several of them same-typed strings, are written as child elements named
        ''' after the parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNDetailProductSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GRNDetailProductSearch(ByVal PurchaseOrderID As Integer, ByVal SupplierID As Integer, ByVal Name As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal SupplierProductCode As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Element names come from the parameters while values are taken by array position.
            ' Swapping ProductCode and BarCode here would still compile, but each value would be
            ' sent under the other's element.
            Dim results() As Object = Me.Invoke("GRNDetailProductSearch", New Object() {PurchaseOrderID, SupplierID, Name, ProductCode, BarCode, ProductCategoryID, SupplierProductCode, strDealerCode})
            ' Returns the matching products as a DataSet, or Nothing when none is returned.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GRNDetailProductSearchAsync(ByVal PurchaseOrderID As Integer, ByVal SupplierID As Integer, ByVal Name As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal SupplierProductCode As String, ByVal strDealerCode As String)
            ' Forwards all eight values with Nothing as the user state.
            Me.GRNDetailProductSearchAsync(PurchaseOrderID, SupplierID, Name, ProductCode, BarCode, ProductCategoryID, SupplierProductCode, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub GRNDetailProductSearchAsync(ByVal PurchaseOrderID As Integer, ByVal SupplierID As Integer, ByVal Name As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal SupplierProductCode As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the callback only once for this search.
            If (Me.GRNDetailProductSearchOperationCompleted Is Nothing) Then
                Me.GRNDetailProductSearchOperationCompleted = AddressOf Me.OnGRNDetailProductSearchOperationCompleted
            End If
            ' The array must repeat the synchronous call's order exactly so both paths send the
            ' same request.
            Me.InvokeAsync("GRNDetailProductSearch", New Object() {PurchaseOrderID, SupplierID, Name, ProductCode, BarCode, ProductCategoryID, SupplierProductCode, strDealerCode}, Me.GRNDetailProductSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnGRNDetailProductSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.GRNDetailProductSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the search DataSet on through the event arguments.
                RaiseEvent GRNDetailProductSearchCompleted(Me, New GRNDetailProductSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a single Integer in the response element instead of a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetNotRemovableQtyForDeallocate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetNotRemovableQtyForDeallocate(ByVal iProductID As Integer, ByVal strDealerCode As String) As Integer
            ' Sends the product ID and dealer code in signature order.
            Dim results() As Object = Me.Invoke("GetNotRemovableQtyForDeallocate", New Object() {iProductID, strDealerCode})
            ' Unboxes the result. VB's CType turns a Nothing result into 0, so an absent value
            ' cannot be told apart from a quantity of zero.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub GetNotRemovableQtyForDeallocateAsync(ByVal iProductID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as the user state.
            Me.GetNotRemovableQtyForDeallocateAsync(iProductID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub GetNotRemovableQtyForDeallocateAsync(ByVal iProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Caches the callback for this quantity query.
            If (Me.GetNotRemovableQtyForDeallocateOperationCompleted Is Nothing) Then
                Me.GetNotRemovableQtyForDeallocateOperationCompleted = AddressOf Me.OnGetNotRemovableQtyForDeallocateOperationCompleted
            End If
            ' Starts the query in the background; the Integer arrives only through the Completed
            ' event.
            Me.InvokeAsync("GetNotRemovableQtyForDeallocate", New Object() {iProductID, strDealerCode}, Me.GetNotRemovableQtyForDeallocateOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetNotRemovableQtyForDeallocateOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetNotRemovableQtyForDeallocateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments hold the boxed Integer inside Results.
                RaiseEvent GetNotRemovableQtyForDeallocateCompleted(Me, New GetNotRemovableQtyForDeallocateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a single Boolean answer for a product, quantity and site.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckIsRemovableForDeallocation", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckIsRemovableForDeallocation(ByVal iProductID As Integer, ByVal iRemovedQty As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As Boolean
            ' iRemovedQty goes second, between the product and the site. Any Integer is sent as
            ' given, including zero or negative values.
            Dim results() As Object = Me.Invoke("CheckIsRemovableForDeallocation", New Object() {iProductID, iRemovedQty, iSiteID, strDealerCode})
            ' CType turns a Nothing result into False, so a missing answer reads as not removable.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub CheckIsRemovableForDeallocationAsync(ByVal iProductID As Integer, ByVal iRemovedQty As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as the user state.
            Me.CheckIsRemovableForDeallocationAsync(iProductID, iRemovedQty, iSiteID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CheckIsRemovableForDeallocationAsync(ByVal iProductID As Integer, ByVal iRemovedQty As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Caches the callback for this check.
            If (Me.CheckIsRemovableForDeallocationOperationCompleted Is Nothing) Then
                Me.CheckIsRemovableForDeallocationOperationCompleted = AddressOf Me.OnCheckIsRemovableForDeallocationOperationCompleted
            End If
            ' Sends the four values in signature order.
            Me.InvokeAsync("CheckIsRemovableForDeallocation", New Object() {iProductID, iRemovedQty, iSiteID, strDealerCode}, Me.CheckIsRemovableForDeallocationOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckIsRemovableForDeallocationOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckIsRemovableForDeallocationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean reaches handlers inside Results; when Error is set, it should not be
                ' relied on.
                RaiseEvent CheckIsRemovableForDeallocationCompleted(Me, New CheckIsRemovableForDeallocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a status, a supplier, a date range, a VAT flag and the dealer code, and returns a
        ''' DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetGRNReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetGRNReport(ByVal istatus As Integer, ByVal iSupplier As Integer, ByVal dstartDate As Date, ByVal dEndDate As Date, ByVal bExcludeVat As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Both Date values are sent as XML dateTime elements, start before end in the array,
            ' followed by the exclusion flag as an XML boolean.
            Dim results() As Object = Me.Invoke("GetGRNReport", New Object() {istatus, iSupplier, dstartDate, dEndDate, bExcludeVat, strDealerCode})
            ' Returns the report DataSet, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetGRNReportAsync(ByVal istatus As Integer, ByVal iSupplier As Integer, ByVal dstartDate As Date, ByVal dEndDate As Date, ByVal bExcludeVat As Boolean, ByVal strDealerCode As String)
            ' Forwards with Nothing as the user state.
            Me.GetGRNReportAsync(istatus, iSupplier, dstartDate, dEndDate, bExcludeVat, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub GetGRNReportAsync(ByVal istatus As Integer, ByVal iSupplier As Integer, ByVal dstartDate As Date, ByVal dEndDate As Date, ByVal bExcludeVat As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates this report's callback once.
            If (Me.GetGRNReportOperationCompleted Is Nothing) Then
                Me.GetGRNReportOperationCompleted = AddressOf Me.OnGetGRNReportOperationCompleted
            End If
            ' Same six-value array as the synchronous call.
            Me.InvokeAsync("GetGRNReport", New Object() {istatus, iSupplier, dstartDate, dEndDate, bExcludeVat, strDealerCode}, Me.GetGRNReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetGRNReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetGRNReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetGRNReportCompleted with this proxy as sender.
                RaiseEvent GetGRNReportCompleted(Me, New GetGRNReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a site, a product name, a date range and the dealer code, and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetStockWriteOffReportDetails", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStockWriteOffReportDetails(ByVal iSiteID As Integer, ByVal strProductName As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' The product name goes second as a string element, and the two dates follow as
            ' dateTime elements.
            Dim results() As Object = Me.Invoke("GetStockWriteOffReportDetails", New Object() {iSiteID, strProductName, dtStartDate, dtEndDate, strDealerCode})
            ' Returns the DataSet, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetStockWriteOffReportDetailsAsync(ByVal iSiteID As Integer, ByVal strProductName As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String)
            ' Forwards with Nothing as the user state.
            Me.GetStockWriteOffReportDetailsAsync(iSiteID, strProductName, dtStartDate, dtEndDate, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub GetStockWriteOffReportDetailsAsync(ByVal iSiteID As Integer, ByVal strProductName As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the callback once for this report.
            If (Me.GetStockWriteOffReportDetailsOperationCompleted Is Nothing) Then
                Me.GetStockWriteOffReportDetailsOperationCompleted = AddressOf Me.OnGetStockWriteOffReportDetailsOperationCompleted
            End If
            ' Starts the report request in the background.
            Me.InvokeAsync("GetStockWriteOffReportDetails", New Object() {iSiteID, strProductName, dtStartDate, dtEndDate, strDealerCode}, Me.GetStockWriteOffReportDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetStockWriteOffReportDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetStockWriteOffReportDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the report results on through the event arguments.
                RaiseEvent GetStockWriteOffReportDetailsCompleted(Me, New GetStockWriteOffReportDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a supplier, a date range and the dealer code, and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetGRNSupplierInvoice", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetGRNSupplierInvoice(ByVal iSupplier As Integer, ByVal dstartDate As Date, ByVal dEndDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends four values in signature order.
            Dim results() As Object = Me.Invoke("GetGRNSupplierInvoice", New Object() {iSupplier, dstartDate, dEndDate, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetGRNSupplierInvoiceAsync(ByVal iSupplier As Integer, ByVal dstartDate As Date, ByVal dEndDate As Date, ByVal strDealerCode As String)
            ' Forwards with Nothing as the user state.
            Me.GetGRNSupplierInvoiceAsync(iSupplier, dstartDate, dEndDate, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub GetGRNSupplierInvoiceAsync(ByVal iSupplier As Integer, ByVal dstartDate As Date, ByVal dEndDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the callback once.
            If (Me.GetGRNSupplierInvoiceOperationCompleted Is Nothing) Then
                Me.GetGRNSupplierInvoiceOperationCompleted = AddressOf Me.OnGetGRNSupplierInvoiceOperationCompleted
            End If
            ' Starts the request with the same four values as the blocking call.
            Me.InvokeAsync("GetGRNSupplierInvoice", New Object() {iSupplier, dstartDate, dEndDate, strDealerCode}, Me.GetGRNSupplierInvoiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetGRNSupplierInvoiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetGRNSupplierInvoiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetGRNSupplierInvoiceCompleted with this proxy as sender.
                RaiseEvent GetGRNSupplierInvoiceCompleted(Me, New GetGRNSupplierInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a despatch ID and the dealer code, and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchlistForGRN", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchlistForGRN(ByVal iDespatchID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends two values in signature order.
            Dim results() As Object = Me.Invoke("DespatchlistForGRN", New Object() {iDespatchID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub DespatchlistForGRNAsync(ByVal iDespatchID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as the user state.
            Me.DespatchlistForGRNAsync(iDespatchID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DespatchlistForGRNAsync(ByVal iDespatchID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the callback once.
            If (Me.DespatchlistForGRNOperationCompleted Is Nothing) Then
                Me.DespatchlistForGRNOperationCompleted = AddressOf Me.OnDespatchlistForGRNOperationCompleted
            End If
            ' Starts the despatch query in the background.
            Me.InvokeAsync("DespatchlistForGRN", New Object() {iDespatchID, strDealerCode}, Me.DespatchlistForGRNOperationCompleted, userState)
        End Sub
        
        Private Sub OnDespatchlistForGRNOperationCompleted(ByVal arg As Object)
            If (Not (Me.DespatchlistForGRNCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the DataSet and the outcome flags on to subscribers.
                RaiseEvent DespatchlistForGRNCompleted(Me, New DespatchlistForGRNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a despatch ID, a GRN ID and the dealer code, in that order, and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchProductListforGRN", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchProductListforGRN(ByVal iDespathID As Integer, ByVal iGRNID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' iDespathID and iGRNID are both Integers, so only their positions in the array decide
            ' which element each value fills.
            Dim results() As Object = Me.Invoke("DespatchProductListforGRN", New Object() {iDespathID, iGRNID, strDealerCode})
            ' Returns the product list, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub DespatchProductListforGRNAsync(ByVal iDespathID As Integer, ByVal iGRNID As Integer, ByVal strDealerCode As String)
            ' Forwards to the four-argument overload of the same name with Nothing as the user
            ' state.
            Me.DespatchProductListforGRNAsync(iDespathID, iGRNID, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
