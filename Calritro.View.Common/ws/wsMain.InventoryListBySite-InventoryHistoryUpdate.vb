' Client-side SOAP calls for inventory listing, inventory updates, stock-status reports and
' inventory history, forwarded to a remote service through the Invoke and InvokeAsync methods
' inherited from SoapHttpClientProtocol. Synchronous methods pack their arguments into an object
' array in parameter order, block until the reply arrives, and cast its first element to a DataSet
' or Boolean. The Async overloads that take userState create one SendOrPostCallback per operation
' on first use and cache it in a field. The base class calls that callback when the reply arrives,
' and it wraps the InvokeCompletedEventArgs in a typed event-args object and raises the matching
' Completed event only if a handler is attached. Those callback fields are the only state the
' methods share; each is assigned once and then reused by later calls.
Option Strict On
Option Explicit On


Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for InventoryByteList. It is Nothing until the first
        ''' InventoryByteListAsync call assigns it, and every later call on this proxy reuses that
        ''' same delegate.
        ''' </summary>
        Private InventoryByteListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by InventoryListBySiteAsync on its first call and reused afterwards.
        ''' </summary>
        Private InventoryListBySiteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by InventoryListByLocationAsync on its first call and reused afterwards.
        ''' </summary>
        Private InventoryListByLocationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for the InventoryUpdate Sub, which has no return value. Its handler therefore
        ''' raises plain AsyncCompletedEventArgs.
        ''' </summary>
        Private InventoryUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for the DataSet-returning InventoryUpdate overload. That overload is registered
        ''' under MessageName InventoryUpdate1, so this field is kept apart from the one above.
        ''' </summary>
        Private InventoryUpdate1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by StockStatusDetails_ReorderingAsync on its first call and reused afterwards.
        ''' </summary>
        Private StockStatusDetails_ReorderingOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by StockStatusDetails_ValuationAsync on its first call and reused afterwards.
        ''' </summary>
        Private StockStatusDetails_ValuationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by StockStatusDetails_ValuationForOldDaysAsync on its first call and reused
        ''' afterwards.
        ''' </summary>
        Private StockStatusDetails_ValuationForOldDaysOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by StockStatusDetails_AgeAsync on its first call and reused afterwards.
        ''' </summary>
        Private StockStatusDetails_AgeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by StockStatusDetails_AgeItemsAsync on its first call and reused afterwards.
        ''' </summary>
        Private StockStatusDetails_AgeItemsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Starts an InventoryByteList request and returns at once; the outcome arrives later
        ''' through InventoryByteListCompleted. A non-Nothing userState lets a handler tell
        ''' overlapping calls apart, and it must differ from that of any call still pending. Nothing
        ''' carries no such requirement.
        ''' </summary>
        Public Overloads Sub InventoryByteListAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' Testing for Nothing means the delegate is built only on the first call, so repeated
            ' calls share one instance instead of allocating a new one each time.
            If (Me.InventoryByteListOperationCompleted Is Nothing) Then
                Me.InventoryByteListOperationCompleted = AddressOf Me.OnInventoryByteListOperationCompleted
            End If
            ' The service reads arguments by position, so the array must follow the order SiteID,
            ' ProductID, DealerCode. The cached callback and userState are handed to the base
            ' class, which passes them back on completion.
            Me.InvokeAsync("InventoryByteList", New Object() {SiteID, ProductID, DealerCode}, Me.InventoryByteListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class posts this callback through the synchronization context captured when the
        ''' call started. Handlers of InventoryByteListCompleted therefore run in that context, for
        ''' example on the UI thread that made the call.
        ''' </summary>
        Private Sub OnInventoryByteListOperationCompleted(ByVal arg As Object)
            ' InventoryByteListCompletedEvent is the backing field VB creates for the event. When
            ' it is Nothing, no handler is subscribed and building event arguments is skipped.
            If (Not (Me.InventoryByteListCompletedEvent) Is Nothing) Then
                ' The argument arrives typed as Object to fit SendOrPostCallback, so Option Strict
                ' needs this explicit cast to reach Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Failures from an asynchronous call are not thrown here. A SOAP fault or
                ' transport error travels in Error and a cancellation sets Cancelled, so handlers
                ' must check both before trusting the result.
                RaiseEvent InventoryByteListCompleted(Me, New InventoryByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Synchronous InventoryListBySite blocks the calling thread until the reply arrives. A
        ''' SOAP fault or transport failure comes out of Invoke as an exception rather than as a
        ''' return value. The attribute fixes the SOAPAction and sends the parameters wrapped in a
        ''' literal element named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryListBySite", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryListBySite(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal isActive As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Arguments are matched by position and all but the last are Integers, so a reordered
            ' array would still compile while sending values to the wrong parameters. For example,
            ' SiteID 4, ProductID 0 and isActive 1 are sent as {4, 0, 1, strDealerCode}.
            Dim results() As Object = Me.Invoke("InventoryListBySite", New Object() {SiteID, ProductID, isActive, strDealerCode})
            ' Invoke returns one array element per return value, and element 0 holds the DataSet.
            ' If that element is Nothing, CType passes Nothing through, so callers should test for
            ' it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload that passes Nothing as userState, so its completion cannot be told apart from
        ''' other pending calls by state.
        ''' </summary>
        Public Overloads Sub InventoryListBySiteAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal isActive As Integer, ByVal strDealerCode As String)
            Me.InventoryListBySiteAsync(SiteID, ProductID, isActive, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same dispatch steps as InventoryByteListAsync: create the callback on first
        ''' use, queue the request, and return immediately.
        ''' </summary>
        Public Overloads Sub InventoryListBySiteAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal isActive As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.InventoryListBySiteOperationCompleted Is Nothing) Then
                Me.InventoryListBySiteOperationCompleted = AddressOf Me.OnInventoryListBySiteOperationCompleted
            End If
            ' The argument order matches the synchronous InventoryListBySite, so both paths send
            ' the same request.
            Me.InvokeAsync("InventoryListBySite", New Object() {SiteID, ProductID, isActive, strDealerCode}, Me.InventoryListBySiteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises InventoryListBySiteCompleted only when a handler is subscribed. Results is
        ''' wrapped so the handler can read the returned DataSet.
        ''' </summary>
        Private Sub OnInventoryListBySiteOperationCompleted(ByVal arg As Object)
            If (Not (Me.InventoryListBySiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InventoryListBySiteCompleted(Me, New InventoryListBySiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same call shape as InventoryListBySite, except that LocationID is inserted third,
        ''' between ProductID and isActive, making five arguments in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryListByLocation", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryListByLocation(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal LocationID As Integer, ByVal isActive As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' For example, SiteID 2, ProductID 7 and LocationID 5 are sent as {2, 7, 5, isActive,
            ' strDealerCode}. Moving LocationID anywhere else in the array would shift every
            ' Integer after it.
            Dim results() As Object = Me.Invoke("InventoryListByLocation", New Object() {SiteID, ProductID, LocationID, isActive, strDealerCode})
            ' Element 0 is cast back to DataSet; a Nothing element passes through as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState and defers to the six-argument overload below.
        ''' </summary>
        Public Overloads Sub InventoryListByLocationAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal LocationID As Integer, ByVal isActive As Integer, ByVal strDealerCode As String)
            Me.InventoryListByLocationAsync(SiteID, ProductID, LocationID, isActive, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback on the first call, then queues the request without waiting for it.
        ''' </summary>
        Public Overloads Sub InventoryListByLocationAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal LocationID As Integer, ByVal isActive As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.InventoryListByLocationOperationCompleted Is Nothing) Then
                Me.InventoryListByLocationOperationCompleted = AddressOf Me.OnInventoryListByLocationOperationCompleted
            End If
            ' Uses the same five-argument order as the synchronous call.
            Me.InvokeAsync("InventoryListByLocation", New Object() {SiteID, ProductID, LocationID, isActive, strDealerCode}, Me.InventoryListByLocationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards Results, Error, Cancelled and UserState into
        ''' InventoryListByLocationCompletedEventArgs, but only when the event has subscribers.
        ''' </summary>
        Private Sub OnInventoryListByLocationOperationCompleted(ByVal arg As Object)
            If (Not (Me.InventoryListByLocationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InventoryListByLocationCompleted(Me, New InventoryListByLocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This Sub's .NET name is InventoryUpdate, but its SOAPAction and request element are
        ''' InventoryAndAuditUpdate, so the wire operation differs from the method name. The
        ''' response element InventoryAndAuditUpdateResponse carries no value that this proxy reads.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryAndAuditUpdate", RequestElementName:="InventoryAndAuditUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="InventoryAndAuditUpdateResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub InventoryUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' The string given to Invoke names the proxy method, not the wire operation. With no
            ' MessageName, this overload is registered as InventoryUpdate, and the base class
            ' takes the SOAPAction from the attribute. The returned array is discarded because the
            ' method is a Sub.
            Me.Invoke("InventoryUpdate", New Object() {dsChanges, strDealerCode})
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState and forwards to the three-argument overload.
        ''' </summary>
        Public Overloads Sub InventoryUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.InventoryUpdateAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of the InventoryAndAuditUpdate call. Its completion reports only
        ''' success, failure or cancellation.
        ''' </summary>
        Public Overloads Sub InventoryUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.InventoryUpdateOperationCompleted Is Nothing) Then
                Me.InventoryUpdateOperationCompleted = AddressOf Me.OnInventoryUpdateOperationCompleted
            End If
            ' Passes the key "InventoryUpdate", the same one the synchronous Sub uses, so both
            ' paths send the InventoryAndAuditUpdate request.
            Me.InvokeAsync("InventoryUpdate", New Object() {dsChanges, strDealerCode}, Me.InventoryUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' With no result to carry, the plain AsyncCompletedEventArgs is enough. A handler learns
        ''' only whether Error is set or the call was cancelled.
        ''' </summary>
        Private Sub OnInventoryUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.InventoryUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is not passed on because the operation returns nothing.
                RaiseEvent InventoryUpdateCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Second InventoryUpdate overload, returning a DataSet. VB allows the shared name, but
        ''' SOAP method lookup needs unique names, so MessageName registers this one as
        ''' InventoryUpdate1. On the wire, the request element is still InventoryUpdate and the
        ''' result element is InventoryUpdateResult. Overload resolution picks this method whenever
        ''' SiteID and ProductID are supplied.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryUpdate", RequestElementName:="InventoryUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="InventoryUpdateResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.WebMethodAttribute(MessageName:="InventoryUpdate1")>  _
        Public Function InventoryUpdate(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("InventoryUpdateResult")> System.Data.DataSet
            ' Invoke finds the method by its MessageName, so the key here is InventoryUpdate1. The
            ' plain InventoryUpdate key belongs to the Sub above, which posts to
            ' InventoryAndAuditUpdate.
            Dim results() As Object = Me.Invoke("InventoryUpdate1", New Object() {dsChanges, SiteID, ProductID, strDealerCode})
            ' The service sends back a DataSet, and element 0 is cast to it; a Nothing element
            ' stays Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Async names follow MessageName InventoryUpdate1, so this pair and
        ''' InventoryUpdateAsync reach different service operations even though both take dsChanges
        ''' and strDealerCode.
        ''' </summary>
        Public Overloads Sub InventoryUpdate1Async(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String)
            Me.InventoryUpdate1Async(dsChanges, SiteID, ProductID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches OnInventoryUpdate1OperationCompleted on the first call and reuses it for later
        ''' calls.
        ''' </summary>
        Public Overloads Sub InventoryUpdate1Async(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.InventoryUpdate1OperationCompleted Is Nothing) Then
                Me.InventoryUpdate1OperationCompleted = AddressOf Me.OnInventoryUpdate1OperationCompleted
            End If
            ' The key and argument order must match the synchronous overload exactly: dsChanges,
            ' SiteID, ProductID, strDealerCode.
            Me.InvokeAsync("InventoryUpdate1", New Object() {dsChanges, SiteID, ProductID, strDealerCode}, Me.InventoryUpdate1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the InventoryUpdate handler, this one passes Results on, because this operation
        ''' returns a DataSet.
        ''' </summary>
        Private Sub OnInventoryUpdate1OperationCompleted(ByVal arg As Object)
            If (Not (Me.InventoryUpdate1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InventoryUpdate1Completed(Me, New InventoryUpdate1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Report call with eleven parameters, led by dtDateFrom. The two exclusion flags and
        ''' bDisplayBreakdown are sent as SOAP booleans. strDealerCode is tenth, not last.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockStatusDetails_Reordering", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockStatusDetails_Reordering(ByVal dtDateFrom As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intSupplierID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal bExcludeProductsForecatsQtyZero As Boolean, ByVal bExcludeProductsBackOrderQtyZero As Boolean, ByVal strDealerCode As String, ByVal bDisplayBreakdown As Boolean) As System.Data.DataSet
            ' Positions must match the signature exactly. The two adjacent Boolean flags are easy
            ' to swap, because any order of them compiles.
            Dim results() As Object = Me.Invoke("StockStatusDetails_Reordering", New Object() {dtDateFrom, intChannelID, intRegionID, intSiteID, intSupplierID, intDepartmentID, intProductCategoryID, bExcludeProductsForecatsQtyZero, bExcludeProductsBackOrderQtyZero, strDealerCode, bDisplayBreakdown})
            ' The report comes back as a DataSet in element 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState and forwards all eleven report arguments unchanged.
        ''' </summary>
        Public Overloads Sub StockStatusDetails_ReorderingAsync(ByVal dtDateFrom As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intSupplierID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal bExcludeProductsForecatsQtyZero As Boolean, ByVal bExcludeProductsBackOrderQtyZero As Boolean, ByVal strDealerCode As String, ByVal bDisplayBreakdown As Boolean)
            Me.StockStatusDetails_ReorderingAsync(dtDateFrom, intChannelID, intRegionID, intSiteID, intSupplierID, intDepartmentID, intProductCategoryID, bExcludeProductsForecatsQtyZero, bExcludeProductsBackOrderQtyZero, strDealerCode, bDisplayBreakdown, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback on the first call, then queues the request and returns.
        ''' </summary>
        Public Overloads Sub StockStatusDetails_ReorderingAsync(ByVal dtDateFrom As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intSupplierID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal bExcludeProductsForecatsQtyZero As Boolean, ByVal bExcludeProductsBackOrderQtyZero As Boolean, ByVal strDealerCode As String, ByVal bDisplayBreakdown As Boolean, ByVal userState As Object)
            If (Me.StockStatusDetails_ReorderingOperationCompleted Is Nothing) Then
                Me.StockStatusDetails_ReorderingOperationCompleted = AddressOf Me.OnStockStatusDetails_ReorderingOperationCompleted
            End If
            ' Same eleven-argument order as the synchronous StockStatusDetails_Reordering.
            Me.InvokeAsync("StockStatusDetails_Reordering", New Object() {dtDateFrom, intChannelID, intRegionID, intSiteID, intSupplierID, intDepartmentID, intProductCategoryID, bExcludeProductsForecatsQtyZero, bExcludeProductsBackOrderQtyZero, strDealerCode, bDisplayBreakdown}, Me.StockStatusDetails_ReorderingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises StockStatusDetails_ReorderingCompleted with the returned results, only when a
        ''' handler is subscribed.
        ''' </summary>
        Private Sub OnStockStatusDetails_ReorderingOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockStatusDetails_ReorderingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockStatusDetails_ReorderingCompleted(Me, New StockStatusDetails_ReorderingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Valuation report with eight parameters and no date. intInStockQty is passed as an
        ''' Integer filter alongside the channel, region, site, location, department and category
        ''' IDs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockStatusDetails_Valuation", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockStatusDetails_Valuation(ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intInStockQty As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' strDealerCode is eighth and last here; the order matches the signature.
            Dim results() As Object = Me.Invoke("StockStatusDetails_Valuation", New Object() {intChannelID, intRegionID, intSiteID, intLocationID, intDepartmentID, intProductCategoryID, intInStockQty, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState and forwards the eight arguments.
        ''' </summary>
        Public Overloads Sub StockStatusDetails_ValuationAsync(ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intInStockQty As Integer, ByVal strDealerCode As String)
            Me.StockStatusDetails_ValuationAsync(intChannelID, intRegionID, intSiteID, intLocationID, intDepartmentID, intProductCategoryID, intInStockQty, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback on the first call, then queues the request without waiting.
        ''' </summary>
        Public Overloads Sub StockStatusDetails_ValuationAsync(ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intInStockQty As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockStatusDetails_ValuationOperationCompleted Is Nothing) Then
                Me.StockStatusDetails_ValuationOperationCompleted = AddressOf Me.OnStockStatusDetails_ValuationOperationCompleted
            End If
            Me.InvokeAsync("StockStatusDetails_Valuation", New Object() {intChannelID, intRegionID, intSiteID, intLocationID, intDepartmentID, intProductCategoryID, intInStockQty, strDealerCode}, Me.StockStatusDetails_ValuationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion in StockStatusDetails_ValuationCompletedEventArgs when a handler is
        ''' subscribed.
        ''' </summary>
        Private Sub OnStockStatusDetails_ValuationOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockStatusDetails_ValuationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockStatusDetails_ValuationCompleted(Me, New StockStatusDetails_ValuationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same filters as StockStatusDetails_Valuation plus dtReportDate, which is placed eighth
        ''' and moves strDealerCode to ninth. It is sent to its own operation,
        ''' StockStatusDetails_ValuationForOldDays.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockStatusDetails_ValuationForOldDays", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockStatusDetails_ValuationForOldDays(ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intInStockQty As Integer, ByVal dtReportDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' For example, intInStockQty 0 followed by a report date is sent as {…, 0,
            ' dtReportDate, strDealerCode}. Dropping dtReportDate would shift strDealerCode into
            ' the date slot.
            Dim results() As Object = Me.Invoke("StockStatusDetails_ValuationForOldDays", New Object() {intChannelID, intRegionID, intSiteID, intLocationID, intDepartmentID, intProductCategoryID, intInStockQty, dtReportDate, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState and forwards the nine arguments.
        ''' </summary>
        Public Overloads Sub StockStatusDetails_ValuationForOldDaysAsync(ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intInStockQty As Integer, ByVal dtReportDate As Date, ByVal strDealerCode As String)
            Me.StockStatusDetails_ValuationForOldDaysAsync(intChannelID, intRegionID, intSiteID, intLocationID, intDepartmentID, intProductCategoryID, intInStockQty, dtReportDate, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback on the first call, then queues the request.
        ''' </summary>
        Public Overloads Sub StockStatusDetails_ValuationForOldDaysAsync(ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intInStockQty As Integer, ByVal dtReportDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockStatusDetails_ValuationForOldDaysOperationCompleted Is Nothing) Then
                Me.StockStatusDetails_ValuationForOldDaysOperationCompleted = AddressOf Me.OnStockStatusDetails_ValuationForOldDaysOperationCompleted
            End If
            Me.InvokeAsync("StockStatusDetails_ValuationForOldDays", New Object() {intChannelID, intRegionID, intSiteID, intLocationID, intDepartmentID, intProductCategoryID, intInStockQty, dtReportDate, strDealerCode}, Me.StockStatusDetails_ValuationForOldDaysOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises StockStatusDetails_ValuationForOldDaysCompleted only when subscribed, carrying
        ''' Results for the handler.
        ''' </summary>
        Private Sub OnStockStatusDetails_ValuationForOldDaysOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockStatusDetails_ValuationForOldDaysCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockStatusDetails_ValuationForOldDaysCompleted(Me, New StockStatusDetails_ValuationForOldDaysCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Age report with eleven parameters. Order: dtDateFrom, the five location and category
        ''' filters, intTrackableItemStatus, strDealerCode ninth, then intSupplierID and bSupCredit.
        ''' Here the dealer code is not last.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockStatusDetails_Age", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockStatusDetails_Age(ByVal dtDateFrom As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intTrackableItemStatus As Integer, ByVal strDealerCode As String, ByVal intSupplierID As Integer, ByVal bSupCredit As Boolean) As System.Data.DataSet
            ' The array mirrors that order. intSupplierID and bSupCredit come after strDealerCode,
            ' not before it.
            Dim results() As Object = Me.Invoke("StockStatusDetails_Age", New Object() {dtDateFrom, intChannelID, intRegionID, intSiteID, intLocationID, intDepartmentID, intProductCategoryID, intTrackableItemStatus, strDealerCode, intSupplierID, bSupCredit})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState and forwards the eleven arguments.
        ''' </summary>
        Public Overloads Sub StockStatusDetails_AgeAsync(ByVal dtDateFrom As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intTrackableItemStatus As Integer, ByVal strDealerCode As String, ByVal intSupplierID As Integer, ByVal bSupCredit As Boolean)
            Me.StockStatusDetails_AgeAsync(dtDateFrom, intChannelID, intRegionID, intSiteID, intLocationID, intDepartmentID, intProductCategoryID, intTrackableItemStatus, strDealerCode, intSupplierID, bSupCredit, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback on the first call, then queues the request.
        ''' </summary>
        Public Overloads Sub StockStatusDetails_AgeAsync(ByVal dtDateFrom As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intTrackableItemStatus As Integer, ByVal strDealerCode As String, ByVal intSupplierID As Integer, ByVal bSupCredit As Boolean, ByVal userState As Object)
            If (Me.StockStatusDetails_AgeOperationCompleted Is Nothing) Then
                Me.StockStatusDetails_AgeOperationCompleted = AddressOf Me.OnStockStatusDetails_AgeOperationCompleted
            End If
            Me.InvokeAsync("StockStatusDetails_Age", New Object() {dtDateFrom, intChannelID, intRegionID, intSiteID, intLocationID, intDepartmentID, intProductCategoryID, intTrackableItemStatus, strDealerCode, intSupplierID, bSupCredit}, Me.StockStatusDetails_AgeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes the age report results to StockStatusDetails_AgeCompleted handlers when any are
        ''' attached.
        ''' </summary>
        Private Sub OnStockStatusDetails_AgeOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockStatusDetails_AgeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockStatusDetails_AgeCompleted(Me, New StockStatusDetails_AgeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Its parameter list is identical to StockStatusDetails_Age; only the operation name
        ''' differs. The string passed to Invoke and the SOAPAction are therefore all that route the
        ''' call to StockStatusDetails_AgeItems.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockStatusDetails_AgeItems", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockStatusDetails_AgeItems(ByVal dtDateFrom As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intTrackableItemStatus As Integer, ByVal strDealerCode As String, ByVal intSupplierID As Integer, ByVal bSupCredit As Boolean) As System.Data.DataSet
            ' Same eleven-argument order as StockStatusDetails_Age, sent under the AgeItems key.
            Dim results() As Object = Me.Invoke("StockStatusDetails_AgeItems", New Object() {dtDateFrom, intChannelID, intRegionID, intSiteID, intLocationID, intDepartmentID, intProductCategoryID, intTrackableItemStatus, strDealerCode, intSupplierID, bSupCredit})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState and forwards the eleven arguments.
        ''' </summary>
        Public Overloads Sub StockStatusDetails_AgeItemsAsync(ByVal dtDateFrom As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intTrackableItemStatus As Integer, ByVal strDealerCode As String, ByVal intSupplierID As Integer, ByVal bSupCredit As Boolean)
            Me.StockStatusDetails_AgeItemsAsync(dtDateFrom, intChannelID, intRegionID, intSiteID, intLocationID, intDepartmentID, intProductCategoryID, intTrackableItemStatus, strDealerCode, intSupplierID, bSupCredit, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback on the first call, then queues the request.
        ''' </summary>
        Public Overloads Sub StockStatusDetails_AgeItemsAsync(ByVal dtDateFrom As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intTrackableItemStatus As Integer, ByVal strDealerCode As String, ByVal intSupplierID As Integer, ByVal bSupCredit As Boolean, ByVal userState As Object)
            If (Me.StockStatusDetails_AgeItemsOperationCompleted Is Nothing) Then
                Me.StockStatusDetails_AgeItemsOperationCompleted = AddressOf Me.OnStockStatusDetails_AgeItemsOperationCompleted
            End If
            ' The key "StockStatusDetails_AgeItems" must not be confused with
            ' "StockStatusDetails_Age". Both accept the same argument array, so a wrong key would
            ' still run but reach the other report.
            Me.InvokeAsync("StockStatusDetails_AgeItems", New Object() {dtDateFrom, intChannelID, intRegionID, intSiteID, intLocationID, intDepartmentID, intProductCategoryID, intTrackableItemStatus, strDealerCode, intSupplierID, bSupCredit}, Me.StockStatusDetails_AgeItemsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises StockStatusDetails_AgeItemsCompleted with Results only when a handler is
        ''' subscribed.
        ''' </summary>
        Private Sub OnStockStatusDetails_AgeItemsOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockStatusDetails_AgeItemsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockStatusDetails_AgeItemsCompleted(Me, New StockStatusDetails_AgeItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' History update that returns a Boolean rather than a DataSet. Its inputs are a site, a
        ''' location, the updating user's ID and the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryHistoryUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryHistoryUpdate(ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intUpdatedBy As Integer, ByVal strDealerCode As String) As Boolean
            ' Four arguments in signature order: intSiteID, intLocationID, intUpdatedBy,
            ' strDealerCode.
            Dim results() As Object = Me.Invoke("InventoryHistoryUpdate", New Object() {intSiteID, intLocationID, intUpdatedBy, strDealerCode})
            ' CBool converts element 0. Unlike the DataSet casts above, a Nothing element becomes
            ' False rather than Nothing, so a missing result reads the same as a False reply.
            Return CBool(results(0))
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState and defers to the overload that takes one, so this call
        ''' cannot be picked out by state on completion.
        ''' </summary>
        Public Overloads Sub InventoryHistoryUpdateAsync(ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intUpdatedBy As Integer, ByVal strDealerCode As String)
            Me.InventoryHistoryUpdateAsync(intSiteID, intLocationID, intUpdatedBy, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
