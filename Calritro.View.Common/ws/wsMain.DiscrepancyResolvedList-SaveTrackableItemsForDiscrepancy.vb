' Client-side SOAP proxy for a set of stock-discrepancy web methods, built on
' SoapHttpClientProtocol. Each operation has a blocking function that calls Invoke and casts the
' first result to a DataSet. It also has an async pair: the short overload forwards with a Nothing
' user state, and the long one calls InvokeAsync with a per-operation SendOrPostCallback. When a
' reply arrives, that callback unpacks the InvokeCompletedEventArgs and raises the matching
' Completed event. The callback fields are the only state shared between these methods, and they
' are filled lazily on the first async call.
Option Strict On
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
        ''' Each of these callback fields is Nothing until the first async call of its operation
        ''' assigns it, and is then reused by every later call on this instance. All concurrent
        ''' calls of one operation share a single delegate, so callers tell their replies apart only
        ''' by the userState they pass in.
        ''' </summary>
        Private NextMovementOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DiscrepancyResolvedListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DiscrepancyResolvedDetailListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DiscrepancyResolveSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private StockDiscrepancyListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DiscrepancyResolvedListInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DiscrepancyResolvedDetailListInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private StockDiscrepancyListInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private StockDiscrepancyDetailListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private StockDiscrepancyDetailListInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private StockDiscrepancySaveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its only assignment happens in SaveTrackableItemsForDiscrepancyAsync, whose handler
        ''' receives the InvokeCompletedEventArgs for that save.
        ''' </summary>
        Private SaveTrackableItemsForDiscrepancyOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Overloads Sub NextMovementAsync(ByVal InventoryAuditID As Integer, ByVal SiteID As Integer, ByVal TrackableItemID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The check ensures only one delegate is created per instance. If two threads race
            ' here, each assigns an equivalent delegate bound to the same handler, so the outcome
            ' is unchanged.
            If (Me.NextMovementOperationCompleted Is Nothing) Then
                Me.NextMovementOperationCompleted = AddressOf Me.OnNextMovementOperationCompleted
            End If
            ' The method name string is resolved by SoapHttpClientProtocol against this class's
            ' SOAP-attributed proxy methods, so it must match one exactly. The array must also
            ' list the arguments in that method's parameter order. InvokeAsync returns at once,
            ' and the callback runs later through the synchronization context captured when the
            ' call started.
            Me.InvokeAsync("NextMovement", New Object() {InventoryAuditID, SiteID, TrackableItemID, strDealerCode}, Me.NextMovementOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The only caller is the InvokeAsync completion for NextMovement. The arg it receives is
        ''' always an InvokeCompletedEventArgs, which is why the unchecked CType below is valid.
        ''' </summary>
        Private Sub OnNextMovementOperationCompleted(ByVal arg As Object)
            ' In VB the hidden NextMovementCompletedEvent field is Nothing while no handler is
            ' attached. The reply is then dropped, and no args object is built.
            If (Not (Me.NextMovementCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Nothing is thrown here for a failed or cancelled call. The fault travels in
                ' Error and the flag in Cancelled, so every handler must test them before reading
                ' the results.
                RaiseEvent NextMovementCompleted(Me, New NextMovementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscrepancyResolvedList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DiscrepancyResolvedList(ByVal DiscrepancyResolvedID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks until the response arrives. A SOAP fault or transport failure surfaces
            ' as an exception here rather than as a returned value.
            Dim results() As Object = Me.Invoke("DiscrepancyResolvedList", New Object() {DiscrepancyResolvedID, strDealerCode})
            ' results(0) holds the web method's return value. A nil response element gives
            ' Nothing, and any non-DataSet payload raises InvalidCastException from the cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DiscrepancyResolvedListAsync(ByVal DiscrepancyResolvedID As Integer, ByVal strDealerCode As String)
            ' Passing Nothing as userState means the completion cannot be matched to this
            ' particular request. Use the longer overload when several calls may be outstanding.
            Me.DiscrepancyResolvedListAsync(DiscrepancyResolvedID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DiscrepancyResolvedListAsync(ByVal DiscrepancyResolvedID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Same lazy, once-per-instance delegate setup as the other operations. Only the field
            ' and handler differ.
            If (Me.DiscrepancyResolvedListOperationCompleted Is Nothing) Then
                Me.DiscrepancyResolvedListOperationCompleted = AddressOf Me.OnDiscrepancyResolvedListOperationCompleted
            End If
            ' If several calls are outstanding at once, each needs a distinct userState, because
            ' the base protocol tracks pending async calls by that object and rejects a duplicate.
            Me.InvokeAsync("DiscrepancyResolvedList", New Object() {DiscrepancyResolvedID, strDealerCode}, Me.DiscrepancyResolvedListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion path mirrors the other handlers. Results arrive as an Object array, and
        ''' the event args wrapper receives it unchanged together with error, cancel flag and state.
        ''' </summary>
        Private Sub OnDiscrepancyResolvedListOperationCompleted(ByVal arg As Object)
            If (Not (Me.DiscrepancyResolvedListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers run on the context captured at the call, such as the UI thread of a
                ' Windows Forms caller. Long work inside them therefore blocks that thread.
                RaiseEvent DiscrepancyResolvedListCompleted(Me, New DiscrepancyResolvedListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscrepancyResolvedDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DiscrepancyResolvedDetailList(ByVal DiscrepancyResolvedID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' This takes the same two arguments as DiscrepancyResolvedList but a different web
            ' method name. Swapping the name string here would silently return the other
            ' operation's DataSet shape.
            Dim results() As Object = Me.Invoke("DiscrepancyResolvedDetailList", New Object() {DiscrepancyResolvedID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DiscrepancyResolvedDetailListAsync(ByVal DiscrepancyResolvedID As Integer, ByVal strDealerCode As String)
            ' This forwards to the four-argument overload, so both paths share one callback and
            ' one event.
            Me.DiscrepancyResolvedDetailListAsync(DiscrepancyResolvedID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DiscrepancyResolvedDetailListAsync(ByVal DiscrepancyResolvedID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DiscrepancyResolvedDetailListOperationCompleted Is Nothing) Then
                Me.DiscrepancyResolvedDetailListOperationCompleted = AddressOf Me.OnDiscrepancyResolvedDetailListOperationCompleted
            End If
            ' Argument order in the array follows the DiscrepancyResolvedDetailList function
            ' signature, which the serializer uses to name the wrapped request elements.
            Me.InvokeAsync("DiscrepancyResolvedDetailList", New Object() {DiscrepancyResolvedID, strDealerCode}, Me.DiscrepancyResolvedDetailListOperationCompleted, userState)
        End Sub
        
        Private Sub OnDiscrepancyResolvedDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.DiscrepancyResolvedDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raised event carries the detail-list reply. A handler attached only to the
                ' non-detail event never sees it.
                RaiseEvent DiscrepancyResolvedDetailListCompleted(Me, New DiscrepancyResolvedDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscrepancyResolveSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DiscrepancyResolveSave(ByVal dsHeader As System.Data.DataSet, ByVal dsDetail As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Both DataSets are serialized into the request body, and only the DataSet returned by
            ' the service reflects what was saved. The caller's dsHeader and dsDetail are not
            ' updated by this call.
            Dim results() As Object = Me.Invoke("DiscrepancyResolveSave", New Object() {dsHeader, dsDetail, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DiscrepancyResolveSaveAsync(ByVal dsHeader As System.Data.DataSet, ByVal dsDetail As System.Data.DataSet, ByVal strDealerCode As String)
            ' Omitting userState is fine for a single save. For parallel saves, use the overload
            ' below with distinct state objects.
            Me.DiscrepancyResolveSaveAsync(dsHeader, dsDetail, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DiscrepancyResolveSaveAsync(ByVal dsHeader As System.Data.DataSet, ByVal dsDetail As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DiscrepancyResolveSaveOperationCompleted Is Nothing) Then
                Me.DiscrepancyResolveSaveOperationCompleted = AddressOf Me.OnDiscrepancyResolveSaveOperationCompleted
            End If
            ' The two DataSets are referenced in the argument array until serialization runs.
            ' Changing them right after this call can alter what is sent.
            Me.InvokeAsync("DiscrepancyResolveSave", New Object() {dsHeader, dsDetail, strDealerCode}, Me.DiscrepancyResolveSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnDiscrepancyResolveSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.DiscrepancyResolveSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed save is reported only through invokeArgs.Error. Nothing retries the
                ' call or rolls anything back on the client side.
                RaiseEvent DiscrepancyResolveSaveCompleted(Me, New DiscrepancyResolveSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockDiscrepancyList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockDiscrepancyList(ByVal StockDiscrepancyID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' StockDiscrepancyID is sent as an int element. The cast below expects a DataSet even
            ' when the service finds no matching row.
            Dim results() As Object = Me.Invoke("StockDiscrepancyList", New Object() {StockDiscrepancyID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockDiscrepancyListAsync(ByVal StockDiscrepancyID As Integer, ByVal strDealerCode As String)
            ' This convenience overload exists so callers that ignore correlation need not pass
            ' Nothing themselves.
            Me.StockDiscrepancyListAsync(StockDiscrepancyID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockDiscrepancyListAsync(ByVal StockDiscrepancyID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockDiscrepancyListOperationCompleted Is Nothing) Then
                Me.StockDiscrepancyListOperationCompleted = AddressOf Me.OnStockDiscrepancyListOperationCompleted
            End If
            ' This is the same request as the blocking StockDiscrepancyList, but its result
            ' reaches the caller only through StockDiscrepancyListCompleted.
            Me.InvokeAsync("StockDiscrepancyList", New Object() {StockDiscrepancyID, strDealerCode}, Me.StockDiscrepancyListOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockDiscrepancyListOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockDiscrepancyListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event fires once per InvokeAsync call, including cancelled ones, for which
                ' Cancelled is True.
                RaiseEvent StockDiscrepancyListCompleted(Me, New StockDiscrepancyListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscrepancyResolvedListInfo", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DiscrepancyResolvedListInfo(ByVal DiscrepancyResolvedID As Integer, ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal StockTakeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' There are eight arguments here, and their positions must match the parameter list
            ' exactly. For example, FromDate and ToDate sit at indexes 5 and 6, after StockTakeID
            ' at 4. Swapping two Integer filters such as SiteID and LocationID would still compile
            ' but would filter on the wrong field.
            Dim results() As Object = Me.Invoke("DiscrepancyResolvedListInfo", New Object() {DiscrepancyResolvedID, SiteID, LocationID, ProductID, StockTakeID, FromDate, ToDate, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DiscrepancyResolvedListInfoAsync(ByVal DiscrepancyResolvedID As Integer, ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal StockTakeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String)
            ' All eight filter values pass straight through unchanged. There are no defaults here,
            ' so each must be supplied by the caller.
            Me.DiscrepancyResolvedListInfoAsync(DiscrepancyResolvedID, SiteID, LocationID, ProductID, StockTakeID, FromDate, ToDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DiscrepancyResolvedListInfoAsync(ByVal DiscrepancyResolvedID As Integer, ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal StockTakeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DiscrepancyResolvedListInfoOperationCompleted Is Nothing) Then
                Me.DiscrepancyResolvedListInfoOperationCompleted = AddressOf Me.OnDiscrepancyResolvedListInfoOperationCompleted
            End If
            ' This array must stay in the same order as the one in the blocking
            ' DiscrepancyResolvedListInfo. Otherwise the sync and async paths would send different
            ' requests for the same inputs.
            Me.InvokeAsync("DiscrepancyResolvedListInfo", New Object() {DiscrepancyResolvedID, SiteID, LocationID, ProductID, StockTakeID, FromDate, ToDate, strDealerCode}, Me.DiscrepancyResolvedListInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnDiscrepancyResolvedListInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.DiscrepancyResolvedListInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Info variant has its own event and args type, separate from
                ' DiscrepancyResolvedListCompleted.
                RaiseEvent DiscrepancyResolvedListInfoCompleted(Me, New DiscrepancyResolvedListInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscrepancyResolvedDetailListInfo", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DiscrepancyResolvedDetailListInfo(ByVal DiscrepancyResolvedID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' This has the same parameter shape as DiscrepancyResolvedDetailList. Only the web
            ' method name selects the Info form of the reply.
            Dim results() As Object = Me.Invoke("DiscrepancyResolvedDetailListInfo", New Object() {DiscrepancyResolvedID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DiscrepancyResolvedDetailListInfoAsync(ByVal DiscrepancyResolvedID As Integer, ByVal strDealerCode As String)
            ' The four-argument overload sets up the callback. This one only supplies a Nothing
            ' user state.
            Me.DiscrepancyResolvedDetailListInfoAsync(DiscrepancyResolvedID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DiscrepancyResolvedDetailListInfoAsync(ByVal DiscrepancyResolvedID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DiscrepancyResolvedDetailListInfoOperationCompleted Is Nothing) Then
                Me.DiscrepancyResolvedDetailListInfoOperationCompleted = AddressOf Me.OnDiscrepancyResolvedDetailListInfoOperationCompleted
            End If
            ' The operation name string appears three times for this operation: in the attribute,
            ' the blocking Invoke and this InvokeAsync. All three must agree.
            Me.InvokeAsync("DiscrepancyResolvedDetailListInfo", New Object() {DiscrepancyResolvedID, strDealerCode}, Me.DiscrepancyResolvedDetailListInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnDiscrepancyResolvedDetailListInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.DiscrepancyResolvedDetailListInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results are passed on unread. Any cast of the DataSet happens later, in the
                ' event args type.
                RaiseEvent DiscrepancyResolvedDetailListInfoCompleted(Me, New DiscrepancyResolvedDetailListInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockDiscrepancyListInfo", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockDiscrepancyListInfo(ByVal StockDiscrepancyID As Integer, ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal StockTakeID As Integer, ByVal IsResolved As Boolean, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ContainerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' This is the widest request, with ten arguments. IsResolved sits at index 5 between
            ' StockTakeID and FromDate, and ContainerID at 8 just before strDealerCode. Inserting
            ' a new parameter means updating this array, the async array and both Async signatures
            ' together.
            Dim results() As Object = Me.Invoke("StockDiscrepancyListInfo", New Object() {StockDiscrepancyID, SiteID, LocationID, ProductID, StockTakeID, IsResolved, FromDate, ToDate, ContainerID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockDiscrepancyListInfoAsync(ByVal StockDiscrepancyID As Integer, ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal StockTakeID As Integer, ByVal IsResolved As Boolean, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ContainerID As Integer, ByVal strDealerCode As String)
            ' The ten filter arguments are forwarded in the same order, and the user state is set
            ' to Nothing.
            Me.StockDiscrepancyListInfoAsync(StockDiscrepancyID, SiteID, LocationID, ProductID, StockTakeID, IsResolved, FromDate, ToDate, ContainerID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockDiscrepancyListInfoAsync(ByVal StockDiscrepancyID As Integer, ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal StockTakeID As Integer, ByVal IsResolved As Boolean, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ContainerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockDiscrepancyListInfoOperationCompleted Is Nothing) Then
                Me.StockDiscrepancyListInfoOperationCompleted = AddressOf Me.OnStockDiscrepancyListInfoOperationCompleted
            End If
            ' This array duplicates the order used at the blocking call, so a change to one must
            ' be copied to the other.
            Me.InvokeAsync("StockDiscrepancyListInfo", New Object() {StockDiscrepancyID, SiteID, LocationID, ProductID, StockTakeID, IsResolved, FromDate, ToDate, ContainerID, strDealerCode}, Me.StockDiscrepancyListInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockDiscrepancyListInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockDiscrepancyListInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' StockDiscrepancyListInfoCompleted receives both successful and faulted replies,
                ' so handlers must check Error first.
                RaiseEvent StockDiscrepancyListInfoCompleted(Me, New StockDiscrepancyListInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockDiscrepancyDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockDiscrepancyDetailList(ByVal StockDiscrepancyID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' This returns the detail rows for one StockDiscrepancyID as a DataSet, with no extra
            ' filters, unlike the Info form below.
            Dim results() As Object = Me.Invoke("StockDiscrepancyDetailList", New Object() {StockDiscrepancyID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockDiscrepancyDetailListAsync(ByVal StockDiscrepancyID As Integer, ByVal strDealerCode As String)
            ' This delegates to the userState overload so that there is a single place creating
            ' the callback.
            Me.StockDiscrepancyDetailListAsync(StockDiscrepancyID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockDiscrepancyDetailListAsync(ByVal StockDiscrepancyID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockDiscrepancyDetailListOperationCompleted Is Nothing) Then
                Me.StockDiscrepancyDetailListOperationCompleted = AddressOf Me.OnStockDiscrepancyDetailListOperationCompleted
            End If
            ' The reply is delivered through OnStockDiscrepancyDetailListOperationCompleted, which
            ' is bound once per instance above.
            Me.InvokeAsync("StockDiscrepancyDetailList", New Object() {StockDiscrepancyID, strDealerCode}, Me.StockDiscrepancyDetailListOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockDiscrepancyDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockDiscrepancyDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No handler attached means the reply is discarded silently, and no error is
                ' reported anywhere.
                RaiseEvent StockDiscrepancyDetailListCompleted(Me, New StockDiscrepancyDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockDiscrepancyDetailListInfo", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockDiscrepancyDetailListInfo(ByVal StockDiscrepancyID As Integer, ByVal IsResolved As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' IsResolved is serialized as an xsd boolean between the ID and dealer code. Its
            ' position in this array must track the function's parameter order.
            Dim results() As Object = Me.Invoke("StockDiscrepancyDetailListInfo", New Object() {StockDiscrepancyID, IsResolved, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockDiscrepancyDetailListInfoAsync(ByVal StockDiscrepancyID As Integer, ByVal IsResolved As Boolean, ByVal strDealerCode As String)
            ' The three request arguments pass through with a Nothing user state.
            Me.StockDiscrepancyDetailListInfoAsync(StockDiscrepancyID, IsResolved, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockDiscrepancyDetailListInfoAsync(ByVal StockDiscrepancyID As Integer, ByVal IsResolved As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockDiscrepancyDetailListInfoOperationCompleted Is Nothing) Then
                Me.StockDiscrepancyDetailListInfoOperationCompleted = AddressOf Me.OnStockDiscrepancyDetailListInfoOperationCompleted
            End If
            ' The same three values in the same order as the blocking call, plus the shared
            ' callback.
            Me.InvokeAsync("StockDiscrepancyDetailListInfo", New Object() {StockDiscrepancyID, IsResolved, strDealerCode}, Me.StockDiscrepancyDetailListInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockDiscrepancyDetailListInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockDiscrepancyDetailListInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion for the Info form raises its own event type, distinct from the plain
                ' detail list.
                RaiseEvent StockDiscrepancyDetailListInfoCompleted(Me, New StockDiscrepancyDetailListInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockDiscrepancySave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockDiscrepancySave(ByVal dsHeader As System.Data.DataSet, ByVal dsDetail As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' This has the same argument shape as DiscrepancyResolveSave, a header DataSet, a
            ' detail DataSet and the dealer code. Only the web method name routes it to the
            ' stock-discrepancy save.
            Dim results() As Object = Me.Invoke("StockDiscrepancySave", New Object() {dsHeader, dsDetail, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockDiscrepancySaveAsync(ByVal dsHeader As System.Data.DataSet, ByVal dsDetail As System.Data.DataSet, ByVal strDealerCode As String)
            ' Without a user state, overlapping saves cannot be told apart in
            ' StockDiscrepancySaveCompleted.
            Me.StockDiscrepancySaveAsync(dsHeader, dsDetail, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockDiscrepancySaveAsync(ByVal dsHeader As System.Data.DataSet, ByVal dsDetail As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockDiscrepancySaveOperationCompleted Is Nothing) Then
                Me.StockDiscrepancySaveOperationCompleted = AddressOf Me.OnStockDiscrepancySaveOperationCompleted
            End If
            ' The DataSets are serialized when the request is written, not here, so they should
            ' not be changed until the completion event fires.
            Me.InvokeAsync("StockDiscrepancySave", New Object() {dsHeader, dsDetail, strDealerCode}, Me.StockDiscrepancySaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockDiscrepancySaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockDiscrepancySaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Any server-side rejection of the save appears as invokeArgs.Error on the raised
                ' event args.
                RaiseEvent StockDiscrepancySaveCompleted(Me, New StockDiscrepancySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveTrackableItemsForDiscrepancy", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveTrackableItemsForDiscrepancy(ByVal DsItem As System.Data.DataSet, ByVal DsNumber As System.Data.DataSet, ByVal DsInventory As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' This sends three DataSets at positions 0 to 2 and the dealer code at 3. The service
            ' receives them as separate wrapped elements, so their order matters as much as their
            ' contents.
            Dim results() As Object = Me.Invoke("SaveTrackableItemsForDiscrepancy", New Object() {DsItem, DsNumber, DsInventory, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveTrackableItemsForDiscrepancyAsync(ByVal DsItem As System.Data.DataSet, ByVal DsNumber As System.Data.DataSet, ByVal DsInventory As System.Data.DataSet, ByVal strDealerCode As String)
            ' This short overload supplies Nothing for userState and relies on the five-argument
            ' version for the callback wiring.
            Me.SaveTrackableItemsForDiscrepancyAsync(DsItem, DsNumber, DsInventory, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveTrackableItemsForDiscrepancyAsync(ByVal DsItem As System.Data.DataSet, ByVal DsNumber As System.Data.DataSet, ByVal DsInventory As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Like the other operations, the callback is bound the first time this method runs and
            ' is kept for the life of the proxy instance.
            If (Me.SaveTrackableItemsForDiscrepancyOperationCompleted Is Nothing) Then
                Me.SaveTrackableItemsForDiscrepancyOperationCompleted = AddressOf Me.OnSaveTrackableItemsForDiscrepancyOperationCompleted
            End If
            ' The four payload arguments follow the same order as the blocking
            ' SaveTrackableItemsForDiscrepancy call, and the completion arrives through the
            ' callback bound above.
            Me.InvokeAsync("SaveTrackableItemsForDiscrepancy", New Object() {DsItem, DsNumber, DsInventory, strDealerCode}, Me.SaveTrackableItemsForDiscrepancyOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
