' Client-side SOAP proxy methods for inventory and trackable-item web operations, added to the
' wsMain partial class that derives from SoapHttpClientProtocol. Most operations come as a set: a
' blocking function that passes its arguments to Invoke and casts the first element of the
' returned array, two Async overloads where the shorter one forwards Nothing as userState, and a
' private callback that InvokeAsync runs on completion. The Async overloads that take userState
' create their completion delegate the first time it is needed and store it in a per-operation
' field, so later calls reuse it. The callbacks turn the base class's InvokeCompletedEventArgs
' into an operation-specific event-args object and raise the matching Completed event, but only
' when a handler is attached. Results come back as DataSets, an Integer, or byte arrays carried as
' base64Binary in the XML.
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
        ''' Completion callback for the TrackableItemList4 operation; it has the same shape as the
        ''' other callbacks below and builds event args only when at least one handler is subscribed
        ''' to TrackableItemList4Completed.
        ''' </summary>
        Private Sub OnTrackableItemList4OperationCompleted(ByVal arg As Object)
            ' TrackableItemList4CompletedEvent is the backing delegate field Visual Basic
            ' generates for the TrackableItemList4Completed event; Not binds looser than Is, so
            ' this reads as "a handler exists", and with no subscriber the outcome of the call,
            ' including any error, is dropped silently.
            If (Not (Me.TrackableItemList4CompletedEvent) Is Nothing) Then
                ' The base class hands the callback a plain Object, so it is cast back to
                ' InvokeCompletedEventArgs to reach Results, Error, Cancelled and UserState; an
                ' argument of any other type would make this cast throw.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged, so a
                ' server fault or a cancellation reaches subscribers inside the event args rather
                ' than as an exception thrown here.
                RaiseEvent TrackableItemList4Completed(Me, New TrackableItemList4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call to the TrackableItemByLocationList web operation; the attribute fixes the
        ''' SOAP action and namespaces, and with Wrapped style the five parameters travel as child
        ''' elements of one request element named after the method, each element named after its
        ''' parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemByLocationList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableItemByLocationList(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal LocationID As Integer, ByVal ItemStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds this method by name to read its parameter metadata, so the array must
            ' list the arguments in the declared order; here ProductID comes before LocationID,
            ' unlike the TrackableItemListForPOReservedSaleOrders calls. A SOAP fault or transport
            ' error surfaces as an exception from this call.
            Dim results() As Object = Me.Invoke("TrackableItemByLocationList", New Object() {SiteID, ProductID, LocationID, ItemStatusID, strDealerCode})
            ' The wrapped response carries a single return value, so only the first slot of the
            ' results array is read and cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub TrackableItemByLocationListAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal LocationID As Integer, ByVal ItemStatusID As Integer, ByVal strDealerCode As String)
            ' Shorthand overload: forwarding Nothing as userState means the completion event
            ' cannot tell this call apart from other calls started the same way.
            Me.TrackableItemByLocationListAsync(SiteID, ProductID, LocationID, ItemStatusID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub TrackableItemByLocationListAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal LocationID As Integer, ByVal ItemStatusID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created lazily on first use and then kept, so every
            ' asynchronous call of this operation shares the same instance.
            If (Me.TrackableItemByLocationListOperationCompleted Is Nothing) Then
                Me.TrackableItemByLocationListOperationCompleted = AddressOf Me.OnTrackableItemByLocationListOperationCompleted
            End If
            ' InvokeAsync returns at once; when the response or an error arrives, the stored
            ' delegate runs OnTrackableItemByLocationListOperationCompleted with the userState
            ' given here, which is also the key the base class's CancelAsync uses to find the
            ' call.
            Me.InvokeAsync("TrackableItemByLocationList", New Object() {SiteID, ProductID, LocationID, ItemStatusID, strDealerCode}, Me.TrackableItemByLocationListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises TrackableItemByLocationListCompleted for calls started through
        ''' TrackableItemByLocationListAsync; the DataSet is not unpacked here but travels inside
        ''' Results to the event args.
        ''' </summary>
        Private Sub OnTrackableItemByLocationListOperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableItemByLocationListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TrackableItemByLocationListCompleted(Me, New TrackableItemByLocationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole DataSet to the service for saving; the DataSet is serialized as XML into
        ''' the request, so the schema and rows it holds when the request is written are what the
        ''' service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableItemSave(ByVal dsTrackableItem As System.Data.DataSet, ByVal strDealerCode As String) As Integer
            ' Invoke blocks the calling thread until the service replies, faults or the request
            ' times out.
            Dim results() As Object = Me.Invoke("TrackableItemSave", New Object() {dsTrackableItem, strDealerCode})
            ' The service's integer reply sits in results(0) as a boxed value and is unboxed here;
            ' what the number means is decided by the service.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Starts the save without waiting and without a userState; a caller must subscribe to
        ''' TrackableItemSaveCompleted before calling to see the returned Integer, because the
        ''' callback discards the outcome when no handler is attached.
        ''' </summary>
        Public Overloads Sub TrackableItemSaveAsync(ByVal dsTrackableItem As System.Data.DataSet, ByVal strDealerCode As String)
            Me.TrackableItemSaveAsync(dsTrackableItem, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub TrackableItemSaveAsync(ByVal dsTrackableItem As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TrackableItemSaveOperationCompleted Is Nothing) Then
                Me.TrackableItemSaveOperationCompleted = AddressOf Me.OnTrackableItemSaveOperationCompleted
            End If
            ' dsTrackableItem and strDealerCode go in the same order TrackableItemSave declares
            ' them; on this path the Integer result reaches callers only through
            ' TrackableItemSaveCompleted.
            Me.InvokeAsync("TrackableItemSave", New Object() {dsTrackableItem, strDealerCode}, Me.TrackableItemSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnTrackableItemSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableItemSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TrackableItemSaveCompleted(Me, New TrackableItemSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Queries the TrackableItemListForRestock operation with a single string key; the
        ''' parameter name sTrackableNnumber becomes the request element name under Wrapped style,
        ''' so renaming it would change the XML the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForRestock", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableItemListForRestock(ByVal sTrackableNnumber As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Two-element argument array, matched by position to sTrackableNnumber and
            ' strDealerCode.
            Dim results() As Object = Me.Invoke("TrackableItemListForRestock", New Object() {sTrackableNnumber, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub TrackableItemListForRestockAsync(ByVal sTrackableNnumber As String, ByVal strDealerCode As String)
            Me.TrackableItemListForRestockAsync(sTrackableNnumber, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub TrackableItemListForRestockAsync(ByVal sTrackableNnumber As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TrackableItemListForRestockOperationCompleted Is Nothing) Then
                Me.TrackableItemListForRestockOperationCompleted = AddressOf Me.OnTrackableItemListForRestockOperationCompleted
            End If
            Me.InvokeAsync("TrackableItemListForRestock", New Object() {sTrackableNnumber, strDealerCode}, Me.TrackableItemListForRestockOperationCompleted, userState)
        End Sub
        
        Private Sub OnTrackableItemListForRestockOperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableItemListForRestockCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TrackableItemListForRestockCompleted(Me, New TrackableItemListForRestockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Six-argument form of TrackableItemListForPOReservedSaleOrders; the seven-argument
        ''' overload below shares the .NET name but is sent as a separate SOAP operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForPOReservedSaleOrders", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableItemListForPOReservedSaleOrders(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Argument order here is SiteID, LocationID, ProductID, which differs from
            ' TrackableItemByLocationList; callers passing positional arguments must follow each
            ' method's own order, since both IDs are Integer and a swap compiles without error.
            Dim results() As Object = Me.Invoke("TrackableItemListForPOReservedSaleOrders", New Object() {SiteID, LocationID, ProductID, ItemStatusID, SaleOrderDetailID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub TrackableItemListForPOReservedSaleOrdersAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String)
            Me.TrackableItemListForPOReservedSaleOrdersAsync(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderDetailID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other Async overloads; the completion reaches
        ''' TrackableItemListForPOReservedSaleOrdersCompleted, not the event of the seven-argument
        ''' variant.
        ''' </summary>
        Public Overloads Sub TrackableItemListForPOReservedSaleOrdersAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TrackableItemListForPOReservedSaleOrdersOperationCompleted Is Nothing) Then
                Me.TrackableItemListForPOReservedSaleOrdersOperationCompleted = AddressOf Me.OnTrackableItemListForPOReservedSaleOrdersOperationCompleted
            End If
            Me.InvokeAsync("TrackableItemListForPOReservedSaleOrders", New Object() {SiteID, LocationID, ProductID, ItemStatusID, SaleOrderDetailID, strDealerCode}, Me.TrackableItemListForPOReservedSaleOrdersOperationCompleted, userState)
        End Sub
        
        Private Sub OnTrackableItemListForPOReservedSaleOrdersOperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableItemListForPOReservedSaleOrdersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TrackableItemListForPOReservedSaleOrdersCompleted(Me, New TrackableItemListForPOReservedSaleOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that adds SaleOrderID. Two proxy methods cannot share one SOAP message name, so
        ''' MessageName gives it the internal name TrackableItemListForPOReservedSaleOrders1, while
        ''' the SOAP action, RequestElementName and ResponseElementName make the wire messages
        ''' TrackableItemListForPOReservedSaleOrdersWithSaleID; the XmlElement on the return type
        ''' names the result element TrackableItemListForPOReservedSaleOrdersWithSaleIDResult.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="TrackableItemListForPOReservedSaleOrders1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForPOReservedSaleOrdersWithSa"& _ 
            "leID", RequestElementName:="TrackableItemListForPOReservedSaleOrdersWithSaleID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="TrackableItemListForPOReservedSaleOrdersWithSaleIDResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableItemListForPOReservedSaleOrders(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderDetailID As Integer, ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("TrackableItemListForPOReservedSaleOrdersWithSaleIDResult")> System.Data.DataSet
            ' Invoke is given the MessageName rather than the .NET method name, which is how it
            ' resolves to this overload; passing TrackableItemListForPOReservedSaleOrders would
            ' pick the six-argument method and mismatch the seven-element array.
            Dim results() As Object = Me.Invoke("TrackableItemListForPOReservedSaleOrders1", New Object() {SiteID, LocationID, ProductID, ItemStatusID, SaleOrderDetailID, SaleOrderID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the SaleOrderID variant without a userState; its completion arrives on
        ''' TrackableItemListForPOReservedSaleOrders1Completed, not on the six-argument operation's
        ''' event.
        ''' </summary>
        Public Overloads Sub TrackableItemListForPOReservedSaleOrders1Async(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderDetailID As Integer, ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
            Me.TrackableItemListForPOReservedSaleOrders1Async(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderDetailID, SaleOrderID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub TrackableItemListForPOReservedSaleOrders1Async(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderDetailID As Integer, ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TrackableItemListForPOReservedSaleOrders1OperationCompleted Is Nothing) Then
                Me.TrackableItemListForPOReservedSaleOrders1OperationCompleted = AddressOf Me.OnTrackableItemListForPOReservedSaleOrders1OperationCompleted
            End If
            ' The message name with the 1 suffix again selects the seven-parameter overload;
            ' SaleOrderID sits between SaleOrderDetailID and strDealerCode in the array, matching
            ' the declaration.
            Me.InvokeAsync("TrackableItemListForPOReservedSaleOrders1", New Object() {SiteID, LocationID, ProductID, ItemStatusID, SaleOrderDetailID, SaleOrderID, strDealerCode}, Me.TrackableItemListForPOReservedSaleOrders1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for the SaleOrderID variant only; it has its own delegate field and event, so
        ''' handlers of the six-argument operation never see these results.
        ''' </summary>
        Private Sub OnTrackableItemListForPOReservedSaleOrders1OperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableItemListForPOReservedSaleOrders1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TrackableItemListForPOReservedSaleOrders1Completed(Me, New TrackableItemListForPOReservedSaleOrders1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same six arguments in the same order as the six-argument
        ''' TrackableItemListForPOReservedSaleOrders, but targets the
        ''' TrackableItemListForRejectReturn operation; only the operation name tells the two
        ''' requests apart.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForRejectReturn", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableItemListForRejectReturn(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("TrackableItemListForRejectReturn", New Object() {SiteID, LocationID, ProductID, ItemStatusID, SaleOrderDetailID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub TrackableItemListForRejectReturnAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String)
            Me.TrackableItemListForRejectReturnAsync(SiteID, LocationID, ProductID, ItemStatusID, SaleOrderDetailID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub TrackableItemListForRejectReturnAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TrackableItemListForRejectReturnOperationCompleted Is Nothing) Then
                Me.TrackableItemListForRejectReturnOperationCompleted = AddressOf Me.OnTrackableItemListForRejectReturnOperationCompleted
            End If
            Me.InvokeAsync("TrackableItemListForRejectReturn", New Object() {SiteID, LocationID, ProductID, ItemStatusID, SaleOrderDetailID, strDealerCode}, Me.TrackableItemListForRejectReturnOperationCompleted, userState)
        End Sub
        
        Private Sub OnTrackableItemListForRejectReturnOperationCompleted(ByVal arg As Object)
            If (Not (Me.TrackableItemListForRejectReturnCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TrackableItemListForRejectReturnCompleted(Me, New TrackableItemListForRejectReturnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an inventory DataSet for a site and product; unlike the byte-array variants
        ''' below, the DataSet arrives as XML and is rebuilt on the client by deserialization.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryList(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("InventoryList", New Object() {SiteID, ProductID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub InventoryListAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String)
            Me.InventoryListAsync(SiteID, ProductID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate stored in InventoryListOperationCompleted is reused by every later
        ''' InventoryListAsync call, so all of them report through the same callback and event.
        ''' </summary>
        Public Overloads Sub InventoryListAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.InventoryListOperationCompleted Is Nothing) Then
                Me.InventoryListOperationCompleted = AddressOf Me.OnInventoryListOperationCompleted
            End If
            Me.InvokeAsync("InventoryList", New Object() {SiteID, ProductID, strDealerCode}, Me.InventoryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnInventoryListOperationCompleted(ByVal arg As Object)
            If (Not (Me.InventoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InventoryListCompleted(Me, New InventoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keys the lookup by SaleOrderID instead of ProductID; both are Integer in the second
        ''' position, so calling this method in place of InventoryList compiles without error but
        ''' queries something else.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryListBySaleOrderID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryListBySaleOrderID(ByVal SiteID As Integer, ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("InventoryListBySaleOrderID", New Object() {SiteID, SaleOrderID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub InventoryListBySaleOrderIDAsync(ByVal SiteID As Integer, ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
            Me.InventoryListBySaleOrderIDAsync(SiteID, SaleOrderID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub InventoryListBySaleOrderIDAsync(ByVal SiteID As Integer, ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.InventoryListBySaleOrderIDOperationCompleted Is Nothing) Then
                Me.InventoryListBySaleOrderIDOperationCompleted = AddressOf Me.OnInventoryListBySaleOrderIDOperationCompleted
            End If
            Me.InvokeAsync("InventoryListBySaleOrderID", New Object() {SiteID, SaleOrderID, strDealerCode}, Me.InventoryListBySaleOrderIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnInventoryListBySaleOrderIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.InventoryListBySaleOrderIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InventoryListBySaleOrderIDCompleted(Me, New InventoryListBySaleOrderIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same signature and argument order as InventoryList but sent to InventoryListWithAudit;
        ''' only the operation name distinguishes the two requests.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryListWithAudit", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryListWithAudit(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("InventoryListWithAudit", New Object() {SiteID, ProductID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub InventoryListWithAuditAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String)
            Me.InventoryListWithAuditAsync(SiteID, ProductID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub InventoryListWithAuditAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.InventoryListWithAuditOperationCompleted Is Nothing) Then
                Me.InventoryListWithAuditOperationCompleted = AddressOf Me.OnInventoryListWithAuditOperationCompleted
            End If
            Me.InvokeAsync("InventoryListWithAudit", New Object() {SiteID, ProductID, strDealerCode}, Me.InventoryListWithAuditOperationCompleted, userState)
        End Sub
        
        Private Sub OnInventoryListWithAuditOperationCompleted(ByVal arg As Object)
            If (Not (Me.InventoryListWithAuditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InventoryListWithAuditCompleted(Me, New InventoryListWithAuditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same inputs as InventoryList, but the reply is a byte array: the XmlElement attribute on
        ''' the return type marks the result element as base64Binary, which the serializer decodes
        ''' into Byte() before Invoke returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryListByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryListByte(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("InventoryListByte", New Object() {SiteID, ProductID, strDealerCode})
            ' The cast yields raw bytes; nothing here interprets them, so any further decoding is
            ' left to the caller.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub InventoryListByteAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String)
            Me.InventoryListByteAsync(SiteID, ProductID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as the other Async overloads; the byte array later reaches
        ''' handlers inside the Results passed to InventoryListByteCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub InventoryListByteAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.InventoryListByteOperationCompleted Is Nothing) Then
                Me.InventoryListByteOperationCompleted = AddressOf Me.OnInventoryListByteOperationCompleted
            End If
            Me.InvokeAsync("InventoryListByte", New Object() {SiteID, ProductID, strDealerCode}, Me.InventoryListByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnInventoryListByteOperationCompleted(ByVal arg As Object)
            If (Not (Me.InventoryListByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InventoryListByteCompleted(Me, New InventoryListByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds mintStockTransferID as the third argument; under Wrapped style the parameter name
        ''' becomes the element name sent, so renaming it changes the request XML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryListforSiteDispatch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryListforSiteDispatch(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal mintStockTransferID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("InventoryListforSiteDispatch", New Object() {SiteID, ProductID, mintStockTransferID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub InventoryListforSiteDispatchAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal mintStockTransferID As Integer, ByVal strDealerCode As String)
            Me.InventoryListforSiteDispatchAsync(SiteID, ProductID, mintStockTransferID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub InventoryListforSiteDispatchAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal mintStockTransferID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.InventoryListforSiteDispatchOperationCompleted Is Nothing) Then
                Me.InventoryListforSiteDispatchOperationCompleted = AddressOf Me.OnInventoryListforSiteDispatchOperationCompleted
            End If
            Me.InvokeAsync("InventoryListforSiteDispatch", New Object() {SiteID, ProductID, mintStockTransferID, strDealerCode}, Me.InventoryListforSiteDispatchOperationCompleted, userState)
        End Sub
        
        Private Sub OnInventoryListforSiteDispatchOperationCompleted(ByVal arg As Object)
            If (Not (Me.InventoryListforSiteDispatchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InventoryListforSiteDispatchCompleted(Me, New InventoryListforSiteDispatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns base64Binary bytes like InventoryListByte, but targets InventoryByteList and
        ''' names its third parameter DealerCode instead of strDealerCode, so the dealer-code
        ''' element in the request is named differently between the two.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryByteList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryByteList(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal DealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Arguments follow the declared order SiteID, ProductID, DealerCode.
            Dim results() As Object = Me.Invoke("InventoryByteList", New Object() {SiteID, ProductID, DealerCode})
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub InventoryByteListAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal DealerCode As String)
            ' Forwards Nothing as userState to the overload that takes one, so this call cannot be
            ' singled out by userState when its completion is reported.
            Me.InventoryByteListAsync(SiteID, ProductID, DealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
