' Client-side SOAP calls for inventory updates and searches, and for payment-term lists, saves and
' schedules, built on SoapHttpClientProtocol. That base class serialises each argument array into
' a wrapped literal request and deserialises the reply. Most operations come as a set: a blocking
' function that calls Invoke and casts the first returned slot, and an Async pair that starts
' InvokeAsync with a cached SendOrPostCallback. When the reply arrives, that callback wraps the
' InvokeCompletedEventArgs in a typed completed-event argument and raises the matching event. A
' handler must be attached to that event before the reply arrives, or the outcome, including any
' error, is dropped.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Cached completion delegate for InventoryHistoryUpdateAsync. It stays Nothing until the
        ''' first asynchronous call of this operation, and that one delegate is then reused by every
        ''' later call on the same proxy instance. The fields below follow the same lazy pattern,
        ''' one per operation.
        ''' </summary>
        Private InventoryHistoryUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RestockItemUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InternalTransferItemUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InternalTransferItemUpdateByteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListInventoryAllReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private StockInventorySearchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' StockInventorySearchForAPI has its own callback, separate from StockInventorySearch.
        ''' Their completions raise different events even though the two operations share most
        ''' parameters.
        ''' </summary>
        Private StockInventorySearchForAPIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private StockInventoryDetailSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PaymentTermListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the PaymentTermsSave callback. Overlapping saves on one proxy share this delegate
        ''' and are told apart only through the userState passed to each call.
        ''' </summary>
        Private PaymentTermsSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Overloads Sub InventoryHistoryUpdateAsync(ByVal intSiteID As Integer, ByVal intLocationID As Integer, ByVal intUpdatedBy As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The Nothing test builds the AddressOf delegate only on the first call. Later calls
            ' reuse it, so every completion of this operation goes through
            ' OnInventoryHistoryUpdateOperationCompleted.
            If (Me.InventoryHistoryUpdateOperationCompleted Is Nothing) Then
                Me.InventoryHistoryUpdateOperationCompleted = AddressOf Me.OnInventoryHistoryUpdateOperationCompleted
            End If
            ' InvokeAsync returns at once and the request runs in the background. The callback is
            ' posted through the SynchronizationContext captured when the call started, so in a
            ' Windows Forms or WPF caller the completed event fires on the starting UI thread. The
            ' four values are matched to the service parameters by position, so their order must
            ' match the service's declaration.
            Me.InvokeAsync("InventoryHistoryUpdate", New Object() {intSiteID, intLocationID, intUpdatedBy, strDealerCode}, Me.InventoryHistoryUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the web call finishes, whether it succeeded, failed or was cancelled. arg
        ''' carries the InvokeCompletedEventArgs the framework built for the call started above.
        ''' </summary>
        Private Sub OnInventoryHistoryUpdateOperationCompleted(ByVal arg As Object)
            ' InventoryHistoryUpdateCompletedEvent is the hidden delegate field Visual Basic keeps
            ' for the event. It is Nothing while no handler is attached, and in that case the
            ' results and any exception are discarded without notice.
            If (Not (Me.InventoryHistoryUpdateCompletedEvent) Is Nothing) Then
                ' A direct cast of the framework-supplied object, needed because
                ' SendOrPostCallback hands its state over as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the raw object array from the reply. UserState lets a handler tell
                ' apart overlapping calls that were started with different state objects.
                RaiseEvent InventoryHistoryUpdateCompleted(Me, New InventoryHistoryUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RestockItemUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RestockItemUpdate(ByVal dsTrackableItem As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsInventoryAudit As System.Data.DataSet, ByVal strDealerCode As String, ByVal iProductID As Integer, ByVal iQty As Integer, ByVal iStatusID As Integer, ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal bIsAvailableForSaleLoc As Boolean) As Boolean
            ' Invoke blocks the calling thread until the reply arrives. It uses this method's SOAP
            ' attribute to build the wrapped request, and a SOAP fault from the service surfaces
            ' here as a SoapException rather than as a False return. Each DataSet is serialised as
            ' XML carrying its schema and rows, so three large DataSets make a correspondingly
            ' large request.
            Dim results() As Object = Me.Invoke("RestockItemUpdate", New Object() {dsTrackableItem, dsInventory, dsInventoryAudit, strDealerCode, iProductID, iQty, iStatusID, iSiteID, iLocationID, bIsAvailableForSaleLoc})
            ' results has one slot per return value and out parameter. This operation has only the
            ' Boolean return value, so slot 0 is it.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RestockItemUpdateAsync(ByVal dsTrackableItem As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsInventoryAudit As System.Data.DataSet, ByVal strDealerCode As String, ByVal iProductID As Integer, ByVal iQty As Integer, ByVal iStatusID As Integer, ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal bIsAvailableForSaleLoc As Boolean)
            ' Convenience overload that passes Nothing as userState. Calls started this way cannot
            ' be told apart by state in the completed handler.
            Me.RestockItemUpdateAsync(dsTrackableItem, dsInventory, dsInventoryAudit, strDealerCode, iProductID, iQty, iStatusID, iSiteID, iLocationID, bIsAvailableForSaleLoc, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RestockItemUpdateAsync(ByVal dsTrackableItem As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsInventoryAudit As System.Data.DataSet, ByVal strDealerCode As String, ByVal iProductID As Integer, ByVal iQty As Integer, ByVal iStatusID As Integer, ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal bIsAvailableForSaleLoc As Boolean, ByVal userState As Object)
            ' Same one-time delegate creation as the other Async methods. Removing the test would
            ' still work but would allocate a new delegate for every call.
            If (Me.RestockItemUpdateOperationCompleted Is Nothing) Then
                Me.RestockItemUpdateOperationCompleted = AddressOf Me.OnRestockItemUpdateOperationCompleted
            End If
            ' The ten arguments keep the order of the synchronous RestockItemUpdate. That method's
            ' SOAP attribute defines the action and element names, and this asynchronous call uses
            ' them too.
            Me.InvokeAsync("RestockItemUpdate", New Object() {dsTrackableItem, dsInventory, dsInventoryAudit, strDealerCode, iProductID, iQty, iStatusID, iSiteID, iLocationID, bIsAvailableForSaleLoc}, Me.RestockItemUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnRestockItemUpdateOperationCompleted(ByVal arg As Object)
            ' With no subscriber the Boolean result is lost. Handlers read it from
            ' RestockItemUpdateCompletedEventArgs.
            If (Not (Me.RestockItemUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RestockItemUpdateCompleted(Me, New RestockItemUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InternalTransferItemUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InternalTransferItemUpdate(ByVal dsTrackableItem As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsInventoryAudit As System.Data.DataSet, ByVal strDealerCode As String, ByVal dsInventoryContainer As System.Data.DataSet, ByVal dsAllocateSale As System.Data.DataSet) As Boolean
            ' Same blocking pattern as RestockItemUpdate, but item, inventory, audit, container
            ' and allocation data all travel as DataSets in one request. dsInventoryContainer and
            ' dsAllocateSale come after strDealerCode, so the argument order must match the
            ' service exactly.
            Dim results() As Object = Me.Invoke("InternalTransferItemUpdate", New Object() {dsTrackableItem, dsInventory, dsInventoryAudit, strDealerCode, dsInventoryContainer, dsAllocateSale})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InternalTransferItemUpdateAsync(ByVal dsTrackableItem As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsInventoryAudit As System.Data.DataSet, ByVal strDealerCode As String, ByVal dsInventoryContainer As System.Data.DataSet, ByVal dsAllocateSale As System.Data.DataSet)
            ' Passes Nothing as userState. A handler shared by several transfers then has no state
            ' to match a result to its call.
            Me.InternalTransferItemUpdateAsync(dsTrackableItem, dsInventory, dsInventoryAudit, strDealerCode, dsInventoryContainer, dsAllocateSale, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InternalTransferItemUpdateAsync(ByVal dsTrackableItem As System.Data.DataSet, ByVal dsInventory As System.Data.DataSet, ByVal dsInventoryAudit As System.Data.DataSet, ByVal strDealerCode As String, ByVal dsInventoryContainer As System.Data.DataSet, ByVal dsAllocateSale As System.Data.DataSet, ByVal userState As Object)
            ' Creates the transfer callback only once per proxy instance.
            If (Me.InternalTransferItemUpdateOperationCompleted Is Nothing) Then
                Me.InternalTransferItemUpdateOperationCompleted = AddressOf Me.OnInternalTransferItemUpdateOperationCompleted
            End If
            Me.InvokeAsync("InternalTransferItemUpdate", New Object() {dsTrackableItem, dsInventory, dsInventoryAudit, strDealerCode, dsInventoryContainer, dsAllocateSale}, Me.InternalTransferItemUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnInternalTransferItemUpdateOperationCompleted(ByVal arg As Object)
            ' Without an attached handler, the transfer outcome and any server error vanish at
            ' this point.
            If (Not (Me.InternalTransferItemUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InternalTransferItemUpdateCompleted(Me, New InternalTransferItemUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InternalTransferItemUpdateByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InternalTransferItemUpdateByte(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrTrackableItems() As Byte, ByVal dsInventory As System.Data.DataSet, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrInventoryAudit() As Byte, ByVal strDealerCode As String, ByVal dsInventoryContainer As System.Data.DataSet, ByVal dsAllocateSale As System.Data.DataSet) As Boolean
            ' The base64Binary XmlElementAttribute makes the two byte arrays travel as base64
            ' text, which grows them by about a third. For example, 300 bytes become 400
            ' characters. A zero-length array becomes an empty element. The proxy adds no framing
            ' of its own, so the service must read the bytes in whatever format the caller
            ' produced.
            Dim results() As Object = Me.Invoke("InternalTransferItemUpdateByte", New Object() {arrTrackableItems, dsInventory, arrInventoryAudit, strDealerCode, dsInventoryContainer, dsAllocateSale})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InternalTransferItemUpdateByteAsync(ByVal arrTrackableItems() As Byte, ByVal dsInventory As System.Data.DataSet, ByVal arrInventoryAudit() As Byte, ByVal strDealerCode As String, ByVal dsInventoryContainer As System.Data.DataSet, ByVal dsAllocateSale As System.Data.DataSet)
            ' Only the trackable-item and audit parameters differ from InternalTransferItemUpdate.
            ' This family sends that data as raw bytes instead of DataSets.
            Me.InternalTransferItemUpdateByteAsync(arrTrackableItems, dsInventory, arrInventoryAudit, strDealerCode, dsInventoryContainer, dsAllocateSale, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InternalTransferItemUpdateByteAsync(ByVal arrTrackableItems() As Byte, ByVal dsInventory As System.Data.DataSet, ByVal arrInventoryAudit() As Byte, ByVal strDealerCode As String, ByVal dsInventoryContainer As System.Data.DataSet, ByVal dsAllocateSale As System.Data.DataSet, ByVal userState As Object)
            ' Delegate cached on first use, as for the DataSet-based transfer.
            If (Me.InternalTransferItemUpdateByteOperationCompleted Is Nothing) Then
                Me.InternalTransferItemUpdateByteOperationCompleted = AddressOf Me.OnInternalTransferItemUpdateByteOperationCompleted
            End If
            ' This overload carries no base64 attributes of its own. InvokeAsync takes
            ' serialisation details from the method named by its first argument, so the attributes
            ' on the synchronous InternalTransferItemUpdateByte govern this call too.
            Me.InvokeAsync("InternalTransferItemUpdateByte", New Object() {arrTrackableItems, dsInventory, arrInventoryAudit, strDealerCode, dsInventoryContainer, dsAllocateSale}, Me.InternalTransferItemUpdateByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnInternalTransferItemUpdateByteOperationCompleted(ByVal arg As Object)
            ' The Byte variant raises its own event, so handlers attached to
            ' InternalTransferItemUpdateCompleted do not see these results.
            If (Not (Me.InternalTransferItemUpdateByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InternalTransferItemUpdateByteCompleted(Me, New InternalTransferItemUpdateByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListInventoryAllReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListInventoryAllReport(ByVal strProductCode As String, ByVal strProductName As String, ByVal intCategory As Integer, ByVal intDepartment As Integer, ByVal intCurrentStatus As Integer, ByVal intSite As Integer, ByVal intReportType As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Returns the DataSet deserialised from the reply. If the reply carries no value,
            ' Nothing comes back rather than an empty DataSet, so callers should test it before
            ' reading Tables.
            Dim results() As Object = Me.Invoke("ListInventoryAllReport", New Object() {strProductCode, strProductName, intCategory, intDepartment, intCurrentStatus, intSite, intReportType, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListInventoryAllReportAsync(ByVal strProductCode As String, ByVal strProductName As String, ByVal intCategory As Integer, ByVal intDepartment As Integer, ByVal intCurrentStatus As Integer, ByVal intSite As Integer, ByVal intReportType As Integer, ByVal strDealerCode As String)
            Me.ListInventoryAllReportAsync(strProductCode, strProductName, intCategory, intDepartment, intCurrentStatus, intSite, intReportType, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListInventoryAllReportAsync(ByVal strProductCode As String, ByVal strProductName As String, ByVal intCategory As Integer, ByVal intDepartment As Integer, ByVal intCurrentStatus As Integer, ByVal intSite As Integer, ByVal intReportType As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' One callback per proxy instance for every report request.
            If (Me.ListInventoryAllReportOperationCompleted Is Nothing) Then
                Me.ListInventoryAllReportOperationCompleted = AddressOf Me.OnListInventoryAllReportOperationCompleted
            End If
            ' The eight filters are passed in the same order as in the synchronous call, from
            ' product code through dealer code.
            Me.InvokeAsync("ListInventoryAllReport", New Object() {strProductCode, strProductName, intCategory, intDepartment, intCurrentStatus, intSite, intReportType, strDealerCode}, Me.ListInventoryAllReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnListInventoryAllReportOperationCompleted(ByVal arg As Object)
            ' A report result with no subscriber is discarded, including its DataSet.
            If (Not (Me.ListInventoryAllReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListInventoryAllReportCompleted(Me, New ListInventoryAllReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Stock Inventory Search", RequestElementName:="Stock Inventory Search", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="Stock Inventory SearchResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockInventorySearch(ByVal SiteID As Integer, ByVal ProductCode As String, ByVal ProductName As String, ByVal IsbActive As Boolean, ByVal WithDetail As Boolean, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal IsStockInHand As Boolean, ByVal LocationID As Integer, ByVal DealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("Stock Inventory SearchResult")> System.Data.DataSet
            ' The attribute renames the request and response elements to the spaced names, while
            ' Invoke is still given the method name StockInventorySearch. The string must match
            ' this proxy method's name, not the wire element, because that name is how the SOAP
            ' metadata is found. The result is read from the element named by the
            ' XmlElementAttribute on the return type.
            Dim results() As Object = Me.Invoke("StockInventorySearch", New Object() {SiteID, ProductCode, ProductName, IsbActive, WithDetail, DepartmentID, ProductCategoryID, IsStockInHand, LocationID, DealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockInventorySearchAsync(ByVal SiteID As Integer, ByVal ProductCode As String, ByVal ProductName As String, ByVal IsbActive As Boolean, ByVal WithDetail As Boolean, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal IsStockInHand As Boolean, ByVal LocationID As Integer, ByVal DealerCode As String)
            ' Passes Nothing as userState for callers that start one search at a time.
            Me.StockInventorySearchAsync(SiteID, ProductCode, ProductName, IsbActive, WithDetail, DepartmentID, ProductCategoryID, IsStockInHand, LocationID, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockInventorySearchAsync(ByVal SiteID As Integer, ByVal ProductCode As String, ByVal ProductName As String, ByVal IsbActive As Boolean, ByVal WithDetail As Boolean, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal IsStockInHand As Boolean, ByVal LocationID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' The search callback is created here on the first asynchronous search.
            If (Me.StockInventorySearchOperationCompleted Is Nothing) Then
                Me.StockInventorySearchOperationCompleted = AddressOf Me.OnStockInventorySearchOperationCompleted
            End If
            ' Uses the same method name as the synchronous call, so the renamed request and
            ' response elements also apply to the asynchronous path.
            Me.InvokeAsync("StockInventorySearch", New Object() {SiteID, ProductCode, ProductName, IsbActive, WithDetail, DepartmentID, ProductCategoryID, IsStockInHand, LocationID, DealerCode}, Me.StockInventorySearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockInventorySearchOperationCompleted(ByVal arg As Object)
            ' The search DataSet reaches the handler only through
            ' StockInventorySearchCompletedEventArgs, and only if a handler is attached.
            If (Not (Me.StockInventorySearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockInventorySearchCompleted(Me, New StockInventorySearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/Stock Inventory Search For API", RequestElementName:="Stock Inventory Search For API", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="Stock Inventory Search For APIResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockInventorySearchForAPI(ByVal SiteID As Integer, ByVal ProductCode As String, ByVal ProductName As String, ByVal IsbActive As Boolean, ByVal WithDetail As Boolean, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal IsStockInHand As Boolean, ByVal LocationID As Integer, ByVal DealerCode As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PageSize As System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PageNumber As System.Nullable(Of Integer)) As <System.Xml.Serialization.XmlElementAttribute("Stock Inventory Search For APIResult")> System.Data.DataSet
            ' PageSize and PageNumber are Nullable(Of Integer) with IsNullable True, so Nothing is
            ' sent as an element marked xsi:nil instead of being left out. For example, PageSize
            ' 50 and PageNumber 2 go out as numbers, while Nothing for both sends two nil
            ' elements.
            Dim results() As Object = Me.Invoke("StockInventorySearchForAPI", New Object() {SiteID, ProductCode, ProductName, IsbActive, WithDetail, DepartmentID, ProductCategoryID, IsStockInHand, LocationID, DealerCode, PageSize, PageNumber})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockInventorySearchForAPIAsync(ByVal SiteID As Integer, ByVal ProductCode As String, ByVal ProductName As String, ByVal IsbActive As Boolean, ByVal WithDetail As Boolean, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal IsStockInHand As Boolean, ByVal LocationID As Integer, ByVal DealerCode As String, ByVal PageSize As System.Nullable(Of Integer), ByVal PageNumber As System.Nullable(Of Integer))
            ' Nullable paging values pass through unchanged, so Nothing here reaches the wire as
            ' nil.
            Me.StockInventorySearchForAPIAsync(SiteID, ProductCode, ProductName, IsbActive, WithDetail, DepartmentID, ProductCategoryID, IsStockInHand, LocationID, DealerCode, PageSize, PageNumber, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockInventorySearchForAPIAsync(ByVal SiteID As Integer, ByVal ProductCode As String, ByVal ProductName As String, ByVal IsbActive As Boolean, ByVal WithDetail As Boolean, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal IsStockInHand As Boolean, ByVal LocationID As Integer, ByVal DealerCode As String, ByVal PageSize As System.Nullable(Of Integer), ByVal PageNumber As System.Nullable(Of Integer), ByVal userState As Object)
            ' Separate cached callback for the paged search.
            If (Me.StockInventorySearchForAPIOperationCompleted Is Nothing) Then
                Me.StockInventorySearchForAPIOperationCompleted = AddressOf Me.OnStockInventorySearchForAPIOperationCompleted
            End If
            ' Twelve values go out in declaration order, with the two paging values last.
            Me.InvokeAsync("StockInventorySearchForAPI", New Object() {SiteID, ProductCode, ProductName, IsbActive, WithDetail, DepartmentID, ProductCategoryID, IsStockInHand, LocationID, DealerCode, PageSize, PageNumber}, Me.StockInventorySearchForAPIOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockInventorySearchForAPIOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockInventorySearchForAPICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockInventorySearchForAPICompleted(Me, New StockInventorySearchForAPICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockInventoryDetailSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockInventoryDetailSearch(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal WithDetail As Boolean, ByVal DetailType As Integer, ByVal DealerCode As String) As System.Data.DataSet
            ' Unlike StockInventorySearch, this attribute sets no element names, so the operation
            ' keeps its plain method name on the wire.
            Dim results() As Object = Me.Invoke("StockInventoryDetailSearch", New Object() {SiteID, ProductID, WithDetail, DetailType, DealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockInventoryDetailSearchAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal WithDetail As Boolean, ByVal DetailType As Integer, ByVal DealerCode As String)
            ' Passes Nothing as userState.
            Me.StockInventoryDetailSearchAsync(SiteID, ProductID, WithDetail, DetailType, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockInventoryDetailSearchAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal WithDetail As Boolean, ByVal DetailType As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' The detail-search callback is created once and then reused.
            If (Me.StockInventoryDetailSearchOperationCompleted Is Nothing) Then
                Me.StockInventoryDetailSearchOperationCompleted = AddressOf Me.OnStockInventoryDetailSearchOperationCompleted
            End If
            Me.InvokeAsync("StockInventoryDetailSearch", New Object() {SiteID, ProductID, WithDetail, DetailType, DealerCode}, Me.StockInventoryDetailSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockInventoryDetailSearchOperationCompleted(ByVal arg As Object)
            ' A detail result arriving with no subscriber is discarded.
            If (Not (Me.StockInventoryDetailSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockInventoryDetailSearchCompleted(Me, New StockInventoryDetailSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentTermList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentTermList(ByVal CountryID As Integer, ByVal isFormSetup As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' isFormSetup is an Integer, not a Boolean, so callers pass a number. The proxy
            ' forwards it without checking its range.
            Dim results() As Object = Me.Invoke("PaymentTermList", New Object() {CountryID, isFormSetup, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PaymentTermListAsync(ByVal CountryID As Integer, ByVal isFormSetup As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState.
            Me.PaymentTermListAsync(CountryID, isFormSetup, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PaymentTermListAsync(ByVal CountryID As Integer, ByVal isFormSetup As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Payment-term list callback, built on first use.
            If (Me.PaymentTermListOperationCompleted Is Nothing) Then
                Me.PaymentTermListOperationCompleted = AddressOf Me.OnPaymentTermListOperationCompleted
            End If
            Me.InvokeAsync("PaymentTermList", New Object() {CountryID, isFormSetup, strDealerCode}, Me.PaymentTermListOperationCompleted, userState)
        End Sub
        
        Private Sub OnPaymentTermListOperationCompleted(ByVal arg As Object)
            ' List results with no subscriber are dropped here.
            If (Not (Me.PaymentTermListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PaymentTermListCompleted(Me, New PaymentTermListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentTermsSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentTermsSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges is sent as a serialised DataSet, and the returned DataSet is deserialised
            ' from the reply. It is therefore a separate object from dsChanges, and anything the
            ' service sets appears only in the returned one.
            Dim results() As Object = Me.Invoke("PaymentTermsSave", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PaymentTermsSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Passes Nothing as userState.
            Me.PaymentTermsSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PaymentTermsSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Save callback, built once and then shared by every asynchronous save on this proxy.
            If (Me.PaymentTermsSaveOperationCompleted Is Nothing) Then
                Me.PaymentTermsSaveOperationCompleted = AddressOf Me.OnPaymentTermsSaveOperationCompleted
            End If
            ' userState reaches OnPaymentTermsSaveOperationCompleted unchanged through
            ' InvokeCompletedEventArgs. That is how a handler matches a save result to the call
            ' that started it.
            Me.InvokeAsync("PaymentTermsSave", New Object() {dsChanges, strDealerCode}, Me.PaymentTermsSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnPaymentTermsSaveOperationCompleted(ByVal arg As Object)
            ' An unsubscribed save completion discards both the returned DataSet and any error, so
            ' a failed save goes unnoticed.
            If (Not (Me.PaymentTermsSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PaymentTermsSaveCompleted(Me, New PaymentTermsSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentTermScheduleList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentTermScheduleList(ByVal PaymentTermID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Returns the schedule DataSet for one payment term. PaymentTermID and strDealerCode
            ' are the only inputs and are sent in that order.
            Dim results() As Object = Me.Invoke("PaymentTermScheduleList", New Object() {PaymentTermID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PaymentTermScheduleListAsync(ByVal PaymentTermID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState, like the other short Async overloads, so this
            ' completion cannot be told apart by state.
            Me.PaymentTermScheduleListAsync(PaymentTermID, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
