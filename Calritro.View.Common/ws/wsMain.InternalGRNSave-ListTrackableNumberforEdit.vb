' Client-side SOAP proxy members of wsMain for goods-received, outstanding-delivery and
' trackable-item operations on a remote web service. Most operations come in three parts. A
' synchronous function calls Invoke with the operation name and an argument array, then casts the
' first result. An Async overload without userState forwards Nothing to a fuller overload, which
' caches a completion delegate once and calls InvokeAsync; a private handler then turns the
' InvokeCompletedEventArgs into a typed Completed event. The name string and the argument order
' passed to Invoke or InvokeAsync must match the SOAP attribute and the parameter list, because
' the base class builds the wire message from them. The cached delegates live per proxy instance,
' and every call of the same operation on that instance shares its delegate.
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
        ''' Starts DespatchProductListforGRN without blocking the caller. The result comes back
        ''' later through OnDespatchProductListforGRNOperationCompleted, which runs on the
        ''' synchronization context captured when the call starts (on a WinForms caller, that is the
        ''' UI thread).
        ''' </summary>
        Public Overloads Sub DespatchProductListforGRNAsync(ByVal iDespathID As Integer, ByVal iGRNID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created only on the first async call and then reused, so
            ' later calls neither allocate a new delegate nor replace the one that pending calls
            ' will complete through.
            If (Me.DespatchProductListforGRNOperationCompleted Is Nothing) Then
                Me.DespatchProductListforGRNOperationCompleted = AddressOf Me.OnDespatchProductListforGRNOperationCompleted
            End If
            ' The array order {despatch id, GRN id, dealer code} must match the operation's
            ' parameter order, because the base class serializes the values by position. userState
            ' is carried through unchanged and comes back in the event args, so a caller can tell
            ' overlapping calls apart.
            Me.InvokeAsync("DespatchProductListforGRN", New Object() {iDespathID, iGRNID, strDealerCode}, Me.DespatchProductListforGRNOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once per completed InvokeAsync, whether the call succeeded, failed or was
        ''' cancelled. arg arrives as Object because the callback is a SendOrPostCallback, so it has
        ''' to be cast back to InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnDespatchProductListforGRNOperationCompleted(ByVal arg As Object)
            ' With no subscribers the outcome is dropped here, including any error, so a caller
            ' that never handles the Completed event never learns that the call failed.
            If (Not (Me.DespatchProductListforGRNCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are passed on as they are, so a failed call still
                ' raises the event, with Error set, instead of throwing on this thread.
                RaiseEvent DespatchProductListforGRNCompleted(Me, New DespatchProductListforGRNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Synchronous call that blocks until the response is read or the base-class Timeout runs
        ''' out. The attribute fixes the SOAPAction, the request and response namespaces, and the
        ''' wrapped literal document style that the server expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InternalGRNSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InternalGRNSave(ByVal dsChanges As System.Data.DataSet, ByVal dsReceivedGoods As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Both DataSets are serialized into the request as DataSet XML, so the message grows
            ' with the number of rows in dsChanges and dsReceivedGoods. A SOAP fault from the
            ' server surfaces here as a thrown SoapException.
            Dim results() As Object = Me.Invoke("InternalGRNSave", New Object() {dsChanges, dsReceivedGoods, strDealerCode})
            ' results(0) holds the single return value of the wrapped response. If the response
            ' carries no DataSet, CType of Nothing yields Nothing rather than throwing, so callers
            ' get Nothing back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so completions of calls started
        ''' this way carry no state to tell them apart.
        ''' </summary>
        Public Overloads Sub InternalGRNSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal dsReceivedGoods As System.Data.DataSet, ByVal strDealerCode As String)
            Me.InternalGRNSaveAsync(dsChanges, dsReceivedGoods, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub InternalGRNSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal dsReceivedGoods As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is cached once per instance, the same as for the other operations, and
            ' every pending InternalGRNSave call completes through it.
            If (Me.InternalGRNSaveOperationCompleted Is Nothing) Then
                Me.InternalGRNSaveOperationCompleted = AddressOf Me.OnInternalGRNSaveOperationCompleted
            End If
            ' The same positional array as in the synchronous InternalGRNSave. The DataSets are
            ' only read once serialization runs, so changing them before completion may affect
            ' what is sent.
            Me.InvokeAsync("InternalGRNSave", New Object() {dsChanges, dsReceivedGoods, strDealerCode}, Me.InternalGRNSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnInternalGRNSaveOperationCompleted(ByVal arg As Object)
            ' The event fires only when someone has subscribed; otherwise the returned DataSet, or
            ' the error, is discarded.
            If (Not (Me.InternalGRNSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is true when the call was cancelled through the base class. Error
                ' holds any SoapException or transport exception raised while the call ran.
                RaiseEvent InternalGRNSaveCompleted(Me, New InternalGRNSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the despatch id, the GRN id and the dealer code, and returns a DataSet. Like every
        ''' synchronous member here, it blocks the calling thread for the whole round trip.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchReceivedproductList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchReceivedproductList(ByVal iDespathID As Integer, ByVal iGRNID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The parameter name is spelled iDespathID, but only the position in the array and the
            ' attribute metadata decide the wire element, so the spelling has no effect on the
            ' message.
            Dim results() As Object = Me.Invoke("DespatchReceivedproductList", New Object() {iDespathID, iGRNID, strDealerCode})
            ' The cast to DataSet follows the same single-result rule as InternalGRNSave.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub DespatchReceivedproductListAsync(ByVal iDespathID As Integer, ByVal iGRNID As Integer, ByVal strDealerCode As String)
            ' Forwards to the userState overload with Nothing.
            Me.DespatchReceivedproductListAsync(iDespathID, iGRNID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DespatchReceivedproductListAsync(ByVal iDespathID As Integer, ByVal iGRNID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created once and shared by all
            ' DespatchReceivedproductList async calls on this instance.
            If (Me.DespatchReceivedproductListOperationCompleted Is Nothing) Then
                Me.DespatchReceivedproductListOperationCompleted = AddressOf Me.OnDespatchReceivedproductListOperationCompleted
            End If
            ' The argument order matches the synchronous call. The handler below raises
            ' DespatchReceivedproductListCompleted with whatever the base class reports.
            Me.InvokeAsync("DespatchReceivedproductList", New Object() {iDespathID, iGRNID, strDealerCode}, Me.DespatchReceivedproductListOperationCompleted, userState)
        End Sub
        
        Private Sub OnDespatchReceivedproductListOperationCompleted(ByVal arg As Object)
            ' With no subscribers the completion is ignored silently.
            If (Not (Me.DespatchReceivedproductListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DespatchReceivedproductListCompleted(Me, New DespatchReceivedproductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Search with eleven filters that returns a DataSet. Date is a value type, so DateFrom and
        ''' DateTo are always sent; a caller cannot leave them out and has to pass some date for
        ''' each.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/OutstandingDeliveriesSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OutstandingDeliveriesSearch(ByVal TRackingNumber As String, ByVal OrderReference As String, ByVal OrderStatusID As Integer, ByVal SupplierID As Integer, ByVal Type As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ProductCode As String, ByVal ProductName As String) As System.Data.DataSet
            ' The eleven values must stay in declared order. For example, if OrderStatusID = 3 and
            ' SupplierID = 7 were swapped in this array, the call would still compile and run, but
            ' the server would receive SupplierID = 3 and OrderStatusID = 7.
            Dim results() As Object = Me.Invoke("OutstandingDeliveriesSearch", New Object() {TRackingNumber, OrderReference, OrderStatusID, SupplierID, Type, SiteID, strDealerCode, DateFrom, DateTo, ProductCode, ProductName})
            ' Returns the first result cast to DataSet. Any fault from the server is thrown from
            ' the Invoke call above, before this line runs.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub OutstandingDeliveriesSearchAsync(ByVal TRackingNumber As String, ByVal OrderReference As String, ByVal OrderStatusID As Integer, ByVal SupplierID As Integer, ByVal Type As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ProductCode As String, ByVal ProductName As String)
            ' Forwards all eleven filters unchanged and sets userState to Nothing.
            Me.OutstandingDeliveriesSearchAsync(TRackingNumber, OrderReference, OrderStatusID, SupplierID, Type, SiteID, strDealerCode, DateFrom, DateTo, ProductCode, ProductName, Nothing)
        End Sub
        
        Public Overloads Sub OutstandingDeliveriesSearchAsync(ByVal TRackingNumber As String, ByVal OrderReference As String, ByVal OrderStatusID As Integer, ByVal SupplierID As Integer, ByVal Type As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ProductCode As String, ByVal ProductName As String, ByVal userState As Object)
            ' The delegate is cached once per instance and reused by every search call.
            If (Me.OutstandingDeliveriesSearchOperationCompleted Is Nothing) Then
                Me.OutstandingDeliveriesSearchOperationCompleted = AddressOf Me.OnOutstandingDeliveriesSearchOperationCompleted
            End If
            ' The array has to match the synchronous version position for position; the two lists
            ' are kept separately, so a change to one must be copied to the other.
            Me.InvokeAsync("OutstandingDeliveriesSearch", New Object() {TRackingNumber, OrderReference, OrderStatusID, SupplierID, Type, SiteID, strDealerCode, DateFrom, DateTo, ProductCode, ProductName}, Me.OutstandingDeliveriesSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnOutstandingDeliveriesSearchOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached.
            If (Not (Me.OutstandingDeliveriesSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The search result reaches subscribers only through the event args built from
                ' invokeArgs.Results.
                RaiseEvent OutstandingDeliveriesSearchCompleted(Me, New OutstandingDeliveriesSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an Integer rather than a DataSet. bExternal is declared Integer, so it is sent
        ''' as a number, not as a boolean element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNOutstandingCheck", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GRNOutstandingCheck(ByVal iPurchaseOrderID As Integer, ByVal iDespatchID As Integer, ByVal bExternal As Integer, ByVal strDealerCode As String) As Integer
            ' The four values go in the order purchase order id, despatch id, bExternal, dealer
            ' code, matching the signature.
            Dim results() As Object = Me.Invoke("GRNOutstandingCheck", New Object() {iPurchaseOrderID, iDespatchID, bExternal, strDealerCode})
            ' With Option Strict Off, CType unboxes the Object into an Integer. A result that is
            ' Nothing converts to 0 instead of raising an error.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub GRNOutstandingCheckAsync(ByVal iPurchaseOrderID As Integer, ByVal iDespatchID As Integer, ByVal bExternal As Integer, ByVal strDealerCode As String)
            ' Forwards with userState set to Nothing.
            Me.GRNOutstandingCheckAsync(iPurchaseOrderID, iDespatchID, bExternal, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub GRNOutstandingCheckAsync(ByVal iPurchaseOrderID As Integer, ByVal iDespatchID As Integer, ByVal bExternal As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once and reused by every GRNOutstandingCheck async call on
            ' this proxy instance.
            If (Me.GRNOutstandingCheckOperationCompleted Is Nothing) Then
                Me.GRNOutstandingCheckOperationCompleted = AddressOf Me.OnGRNOutstandingCheckOperationCompleted
            End If
            ' The same positional array as in the synchronous GRNOutstandingCheck.
            Me.InvokeAsync("GRNOutstandingCheck", New Object() {iPurchaseOrderID, iDespatchID, bExternal, strDealerCode}, Me.GRNOutstandingCheckOperationCompleted, userState)
        End Sub
        
        Private Sub OnGRNOutstandingCheckOperationCompleted(ByVal arg As Object)
            ' The handler does nothing unless GRNOutstandingCheckCompleted has subscribers.
            If (Not (Me.GRNOutstandingCheckCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GRNOutstandingCheckCompleted(Me, New GRNOutstandingCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' TrackableItemIDList travels as one string element, not an array, so whatever separators
        ''' it contains reach the server unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForIDList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableItemListForIDList(ByVal TrackableItemIDList As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Two values in signature order: the ID list string, then the dealer code.
            Dim results() As Object = Me.Invoke("TrackableItemListForIDList", New Object() {TrackableItemIDList, strDealerCode})
            ' Returns the first result as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub TrackableItemListForIDListAsync(ByVal TrackableItemIDList As String, ByVal strDealerCode As String)
            ' Forwards with userState set to Nothing.
            Me.TrackableItemListForIDListAsync(TrackableItemIDList, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub TrackableItemListForIDListAsync(ByVal TrackableItemIDList As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is cached on first use and reused afterwards.
            If (Me.TrackableItemListForIDListOperationCompleted Is Nothing) Then
                Me.TrackableItemListForIDListOperationCompleted = AddressOf Me.OnTrackableItemListForIDListOperationCompleted
            End If
            ' The same two-element array as in the synchronous call.
            Me.InvokeAsync("TrackableItemListForIDList", New Object() {TrackableItemIDList, strDealerCode}, Me.TrackableItemListForIDListOperationCompleted, userState)
        End Sub
        
        Private Sub OnTrackableItemListForIDListOperationCompleted(ByVal arg As Object)
            ' Without subscribers the completion is discarded.
            If (Not (Me.TrackableItemListForIDListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TrackableItemListForIDListCompleted(Me, New TrackableItemListForIDListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five values, site, product, trackable item, connection and dealer code, are sent, and a
        ''' DataSet comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PickTrackableItem", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PickTrackableItem(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal TrackableItemID As Integer, ByVal ConnectionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The positions matter here: SiteID, ProductID, TrackableItemID and ConnectionID are
            ' all Integers, so a swap would compile and send valid-looking numbers under the wrong
            ' names.
            Dim results() As Object = Me.Invoke("PickTrackableItem", New Object() {SiteID, ProductID, TrackableItemID, ConnectionID, strDealerCode})
            ' Returns the first result as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub PickTrackableItemAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal TrackableItemID As Integer, ByVal ConnectionID As Integer, ByVal strDealerCode As String)
            ' Forwards with userState set to Nothing.
            Me.PickTrackableItemAsync(SiteID, ProductID, TrackableItemID, ConnectionID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub PickTrackableItemAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal TrackableItemID As Integer, ByVal ConnectionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once per instance and reused for every call.
            If (Me.PickTrackableItemOperationCompleted Is Nothing) Then
                Me.PickTrackableItemOperationCompleted = AddressOf Me.OnPickTrackableItemOperationCompleted
            End If
            ' Same positional array as PickTrackableItem.
            Me.InvokeAsync("PickTrackableItem", New Object() {SiteID, ProductID, TrackableItemID, ConnectionID, strDealerCode}, Me.PickTrackableItemOperationCompleted, userState)
        End Sub
        
        Private Sub OnPickTrackableItemOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached.
            If (Not (Me.PickTrackableItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PickTrackableItemCompleted(Me, New PickTrackableItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a GRN id and a GRN detail id, both Integers, plus the dealer code, and returns a
        ''' DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForGRN", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableItemListForGRN(ByVal iGRNID As Integer, ByVal iGRNDetailID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The two Integer ids are positional, so passing the detail id first would silently
            ' query the wrong record.
            Dim results() As Object = Me.Invoke("TrackableItemListForGRN", New Object() {iGRNID, iGRNDetailID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub TrackableItemListForGRNAsync(ByVal iGRNID As Integer, ByVal iGRNDetailID As Integer, ByVal strDealerCode As String)
            ' Forwards with userState set to Nothing.
            Me.TrackableItemListForGRNAsync(iGRNID, iGRNDetailID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub TrackableItemListForGRNAsync(ByVal iGRNID As Integer, ByVal iGRNDetailID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is cached the first time and reused afterwards.
            If (Me.TrackableItemListForGRNOperationCompleted Is Nothing) Then
                Me.TrackableItemListForGRNOperationCompleted = AddressOf Me.OnTrackableItemListForGRNOperationCompleted
            End If
            ' Same array order as the synchronous TrackableItemListForGRN.
            Me.InvokeAsync("TrackableItemListForGRN", New Object() {iGRNID, iGRNDetailID, strDealerCode}, Me.TrackableItemListForGRNOperationCompleted, userState)
        End Sub
        
        Private Sub OnTrackableItemListForGRNOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, both the result and any error are dropped.
            If (Not (Me.TrackableItemListForGRNCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TrackableItemListForGRNCompleted(Me, New TrackableItemListForGRNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five-parameter form of TrackableNumberList. It shares its Visual Basic name with the
        ''' six-parameter overload below, but each form maps to its own SOAP operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableNumberList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableNumberList(ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal iProductID As Integer, ByVal iItemStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The string "TrackableNumberList" selects this five-parameter form's metadata; the
            ' six-parameter overload uses "TrackableNumberList1" instead.
            Dim results() As Object = Me.Invoke("TrackableNumberList", New Object() {iSiteID, iLocationID, iProductID, iItemStatusID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub TrackableNumberListAsync(ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal iProductID As Integer, ByVal iItemStatusID As Integer, ByVal strDealerCode As String)
            ' Forwards with userState set to Nothing.
            Me.TrackableNumberListAsync(iSiteID, iLocationID, iProductID, iItemStatusID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub TrackableNumberListAsync(ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal iProductID As Integer, ByVal iItemStatusID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is cached per instance, separately from the one used by
            ' TrackableNumberList1Async.
            If (Me.TrackableNumberListOperationCompleted Is Nothing) Then
                Me.TrackableNumberListOperationCompleted = AddressOf Me.OnTrackableNumberListOperationCompleted
            End If
            ' Five values in signature order, sent under the TrackableNumberList operation.
            Me.InvokeAsync("TrackableNumberList", New Object() {iSiteID, iLocationID, iProductID, iItemStatusID, strDealerCode}, Me.TrackableNumberListOperationCompleted, userState)
        End Sub
        
        Private Sub OnTrackableNumberListOperationCompleted(ByVal arg As Object)
            ' The event is raised only when there are subscribers.
            If (Not (Me.TrackableNumberListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TrackableNumberListCompleted(Me, New TrackableNumberListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload of TrackableNumberList that adds TrackableItemID. A SOAP client class cannot
        ''' expose two messages with the same name, so MessageName gives this overload the internal
        ''' name TrackableNumberList1. RequestElementName and ResponseElementName still put
        ''' TrackableItemListForEdit on the wire, and the result is read from the
        ''' TrackableItemListForEditResult element.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="TrackableNumberList1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemListForEdit", RequestElementName:="TrackableItemListForEdit", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="TrackableItemListForEditResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableNumberList(ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal iProductID As Integer, ByVal iItemStatusID As Integer, ByVal TrackableItemID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("TrackableItemListForEditResult")> System.Data.DataSet
            ' The operation name passed to Invoke must be the MessageName "TrackableNumberList1";
            ' passing "TrackableNumberList" would select the five-parameter metadata while
            ' supplying six arguments.
            Dim results() As Object = Me.Invoke("TrackableNumberList1", New Object() {iSiteID, iLocationID, iProductID, iItemStatusID, TrackableItemID, strDealerCode})
            ' Returns the first result as a DataSet, read from the renamed result element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The async members take the 1 suffix from the MessageName, which keeps them apart from
        ''' TrackableNumberListAsync, whose parameter list differs.
        ''' </summary>
        Public Overloads Sub TrackableNumberList1Async(ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal iProductID As Integer, ByVal iItemStatusID As Integer, ByVal TrackableItemID As Integer, ByVal strDealerCode As String)
            Me.TrackableNumberList1Async(iSiteID, iLocationID, iProductID, iItemStatusID, TrackableItemID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub TrackableNumberList1Async(ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal iProductID As Integer, ByVal iItemStatusID As Integer, ByVal TrackableItemID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' This delegate field is separate from the one used by TrackableNumberListAsync, so
            ' completions of the two operations never cross.
            If (Me.TrackableNumberList1OperationCompleted Is Nothing) Then
                Me.TrackableNumberList1OperationCompleted = AddressOf Me.OnTrackableNumberList1OperationCompleted
            End If
            ' The array has six values, with TrackableItemID fifth, and is sent under the name
            ' "TrackableNumberList1", the same as in the synchronous call.
            Me.InvokeAsync("TrackableNumberList1", New Object() {iSiteID, iLocationID, iProductID, iItemStatusID, TrackableItemID, strDealerCode}, Me.TrackableNumberList1OperationCompleted, userState)
        End Sub
        
        Private Sub OnTrackableNumberList1OperationCompleted(ByVal arg As Object)
            ' The event is raised only when someone has subscribed to
            ' TrackableNumberList1Completed.
            If (Not (Me.TrackableNumberList1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TrackableNumberList1Completed(Me, New TrackableNumberList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Searches by a trackable number string together with a format id, on top of the site,
        ''' location, product and status filters, and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableNumberListForNo", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableNumberListForNo(ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal iProductID As Integer, ByVal iItemStatusID As Integer, ByVal TrackableNo As String, ByVal TrackableFormatID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' There are seven positional values; TrackableNo is the only string before the dealer
            ' code, and TrackableFormatID follows it.
            Dim results() As Object = Me.Invoke("TrackableNumberListForNo", New Object() {iSiteID, iLocationID, iProductID, iItemStatusID, TrackableNo, TrackableFormatID, strDealerCode})
            ' Returns the first result as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub TrackableNumberListForNoAsync(ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal iProductID As Integer, ByVal iItemStatusID As Integer, ByVal TrackableNo As String, ByVal TrackableFormatID As Integer, ByVal strDealerCode As String)
            ' Forwards with userState set to Nothing.
            Me.TrackableNumberListForNoAsync(iSiteID, iLocationID, iProductID, iItemStatusID, TrackableNo, TrackableFormatID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub TrackableNumberListForNoAsync(ByVal iSiteID As Integer, ByVal iLocationID As Integer, ByVal iProductID As Integer, ByVal iItemStatusID As Integer, ByVal TrackableNo As String, ByVal TrackableFormatID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is cached on the first call and shared by all later calls.
            If (Me.TrackableNumberListForNoOperationCompleted Is Nothing) Then
                Me.TrackableNumberListForNoOperationCompleted = AddressOf Me.OnTrackableNumberListForNoOperationCompleted
            End If
            ' Same seven-value array as the synchronous TrackableNumberListForNo.
            Me.InvokeAsync("TrackableNumberListForNo", New Object() {iSiteID, iLocationID, iProductID, iItemStatusID, TrackableNo, TrackableFormatID, strDealerCode}, Me.TrackableNumberListForNoOperationCompleted, userState)
        End Sub
        
        Private Sub OnTrackableNumberListForNoOperationCompleted(ByVal arg As Object)
            ' Without subscribers the completion is ignored.
            If (Not (Me.TrackableNumberListForNoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TrackableNumberListForNoCompleted(Me, New TrackableNumberListForNoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a single trackable number id and the dealer code, and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListTrackableNumberforEdit", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListTrackableNumberforEdit(ByVal iTrackableNoID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Two positional values: the id, then the dealer code.
            Dim results() As Object = Me.Invoke("ListTrackableNumberforEdit", New Object() {iTrackableNoID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ListTrackableNumberforEditAsync(ByVal iTrackableNoID As Integer, ByVal strDealerCode As String)
            ' Forwards with userState set to Nothing.
            Me.ListTrackableNumberforEditAsync(iTrackableNoID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ListTrackableNumberforEditAsync(ByVal iTrackableNoID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance and reused.
            If (Me.ListTrackableNumberforEditOperationCompleted Is Nothing) Then
                Me.ListTrackableNumberforEditOperationCompleted = AddressOf Me.OnListTrackableNumberforEditOperationCompleted
            End If
            ' Same two-element array as ListTrackableNumberforEdit.
            Me.InvokeAsync("ListTrackableNumberforEdit", New Object() {iTrackableNoID, strDealerCode}, Me.ListTrackableNumberforEditOperationCompleted, userState)
        End Sub
        
        Private Sub OnListTrackableNumberforEditOperationCompleted(ByVal arg As Object)
            ' The handler raises ListTrackableNumberforEditCompleted only when a handler is
            ' attached.
            If (Not (Me.ListTrackableNumberforEditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListTrackableNumberforEditCompleted(Me, New ListTrackableNumberforEditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
