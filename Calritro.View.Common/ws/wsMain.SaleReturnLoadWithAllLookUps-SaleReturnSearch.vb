' Gives client code typed access to eleven remote SOAP operations for sale returns and related
' product lookups, each callable either blocking or asynchronously on this SoapHttpClientProtocol
' instance. A blocking call packs its arguments into an object array for Invoke, in the order they
' are declared, waits for the reply and casts element 0 of the returned array to the declared
' result type. An asynchronous call goes through a short overload that forwards Nothing as user
' state to a full overload. The full overload binds a per-operation SendOrPostCallback field to a
' private handler the first time it is needed and hands that field to InvokeAsync. The handler
' turns the InvokeCompletedEventArgs it receives into the operation's typed event args and raises
' the matching Completed event, so the only state kept between calls is those cached callback
' fields. Every operation sends a dealer code string as its last argument.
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
        ''' Caches the delegate that routes completion of SaleReturnLoadWithAllLookUpsAsync to
        ''' OnSaleReturnLoadWithAllLookUpsOperationCompleted. It stays Nothing until the first
        ''' asynchronous call on this instance and is then reused by every later call. Each of the
        ''' following callback fields plays the same role for one other operation.
        ''' </summary>
        Private SaleReturnLoadWithAllLookUpsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion route for SaleReturnListExistingSaleOrderAsync, filled on its first use.
        ''' </summary>
        Private SaleReturnListExistingSaleOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion route for SaleReturnListExistingSaleOrderBySaleOrderDetailIDAsync.
        ''' </summary>
        Private SaleReturnListExistingSaleOrderBySaleOrderDetailIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion route for SaleReturnLoadEmptySaleAsync.
        ''' </summary>
        Private SaleReturnLoadEmptySaleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion route for SaleReturnProductCodeSearchAsync.
        ''' </summary>
        Private SaleReturnProductCodeSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion route for SaleReturnQuantityReturnedCheckAsync.
        ''' </summary>
        Private SaleReturnQuantityReturnedCheckOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion route for SaleReturnConnectionListAsync.
        ''' </summary>
        Private SaleReturnConnectionListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion route for SaleReturnCachBackPaidCheckAsync, whose result is a Boolean rather
        ''' than a DataSet.
        ''' </summary>
        Private SaleReturnCachBackPaidCheckOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion route for SaleReturnProductListAsync.
        ''' </summary>
        Private SaleReturnProductListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion route for ListProductForSaleFulfilmentAsync.
        ''' </summary>
        Private ListProductForSaleFulfilmentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion route for SaleReturnSearchAsync.
        ''' </summary>
        Private SaleReturnSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnLoadWithAllLookUps", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleReturnLoadWithAllLookUps(ByVal iLogedInSiteID As Integer, ByVal bLoadSiteLocation As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke looks up the method by the name given here and serializes the array elements
            ' against that method's parameters by position, so both the string and the element
            ' order must match the signature above. The call blocks until the reply arrives. A
            ' SOAP fault or a transport failure surfaces as an exception instead of a result.
            Dim results() As Object = Me.Invoke("SaleReturnLoadWithAllLookUps", New Object() {iLogedInSiteID, bLoadSiteLocation, strDealerCode})
            ' Invoke returns the return value first, followed by any out parameters, of which
            ' there are none here. For example, a call with 3, True and a dealer code sends {3,
            ' True, code} and gets back a one-element array whose element 0 is the DataSet. A
            ' Nothing element passes through CType as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleReturnLoadWithAllLookUpsAsync(ByVal iLogedInSiteID As Integer, ByVal bLoadSiteLocation As Boolean, ByVal strDealerCode As String)
            ' Forwards Nothing as the user state, so a completed-event handler cannot use
            ' UserState to tell apart calls made through this overload.
            Me.SaleReturnLoadWithAllLookUpsAsync(iLogedInSiteID, bLoadSiteLocation, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleReturnLoadWithAllLookUpsAsync(ByVal iLogedInSiteID As Integer, ByVal bLoadSiteLocation As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once per client instance and then reused. It must be set
            ' before the InvokeAsync call below, which takes the field's current value as the
            ' callback to run when the request finishes.
            If (Me.SaleReturnLoadWithAllLookUpsOperationCompleted Is Nothing) Then
                Me.SaleReturnLoadWithAllLookUpsOperationCompleted = AddressOf Me.OnSaleReturnLoadWithAllLookUpsOperationCompleted
            End If
            ' InvokeAsync returns at once. The callback is later posted through the
            ' synchronization context captured when this call was made, for example a UI thread.
            ' userState travels back unchanged in the completion arguments.
            Me.InvokeAsync("SaleReturnLoadWithAllLookUps", New Object() {iLogedInSiteID, bLoadSiteLocation, strDealerCode}, Me.SaleReturnLoadWithAllLookUpsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an asynchronous SaleReturnLoadWithAllLookUps call ends, whether it succeeded,
        ''' failed or was cancelled.
        ''' </summary>
        Private Sub OnSaleReturnLoadWithAllLookUpsOperationCompleted(ByVal arg As Object)
            ' SaleReturnLoadWithAllLookUpsCompletedEvent is the delegate field VB keeps behind the
            ' SaleReturnLoadWithAllLookUpsCompleted event, and it is Nothing while no handler is
            ' attached. In that case the outcome, including any error, is dropped and no event
            ' args are built.
            If (Not (Me.SaleReturnLoadWithAllLookUpsCompletedEvent Is Nothing)) Then
                ' The parameter is typed Object only because SendOrPostCallback requires it.
                ' InvokeAsync's completion supplies InvokeCompletedEventArgs, which this cast
                ' recovers.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the raw results array, error, cancelled flag and user state into the
                ' operation-specific args, so handlers get a typed result. Handlers should check
                ' Error and Cancelled before relying on it.
                RaiseEvent SaleReturnLoadWithAllLookUpsCompleted(Me, New SaleReturnLoadWithAllLookUpsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnListExistingSaleOrder", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleReturnListExistingSaleOrder(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the sale order ID first and the dealer code second. Invoke maps elements to
            ' parameters by position, so reordering this array would put values in the wrong
            ' request elements.
            Dim results() As Object = Me.Invoke("SaleReturnListExistingSaleOrder", New Object() {iSaleOrderID, strDealerCode})
            ' Element 0 holds the DataSet from the reply; there are no out parameters after it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleReturnListExistingSaleOrderAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String)
            ' Two-argument form; the call proceeds with no user state attached.
            Me.SaleReturnListExistingSaleOrderAsync(iSaleOrderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleReturnListExistingSaleOrderAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The first asynchronous call on this instance creates the delegate, and later calls
            ' reuse it.
            If (Me.SaleReturnListExistingSaleOrderOperationCompleted Is Nothing) Then
                Me.SaleReturnListExistingSaleOrderOperationCompleted = AddressOf Me.OnSaleReturnListExistingSaleOrderOperationCompleted
            End If
            ' The array here must match the one built in the blocking
            ' SaleReturnListExistingSaleOrder, since both name the same operation.
            Me.InvokeAsync("SaleReturnListExistingSaleOrder", New Object() {iSaleOrderID, strDealerCode}, Me.SaleReturnListExistingSaleOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleReturnListExistingSaleOrderOperationCompleted(ByVal arg As Object)
            ' No handler attached means the completed call is silently discarded.
            If (Not (Me.SaleReturnListExistingSaleOrderCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in SaleReturnListExistingSaleOrderCompletedEventArgs
                ' before raising the event on the captured context.
                RaiseEvent SaleReturnListExistingSaleOrderCompleted(Me, New SaleReturnListExistingSaleOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnListExistingSaleOrderBySaleOrder"& _ 
            "DetailID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleReturnListExistingSaleOrderBySaleOrderDetailID(ByVal iSaleOrderDetailID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The SOAP action in the attribute above is split with & across two lines, but it is
            ' one constant string. The name passed to Invoke must equal this method's own name,
            ' because Invoke uses it to find the method and its attribute.
            Dim results() As Object = Me.Invoke("SaleReturnListExistingSaleOrderBySaleOrderDetailID", New Object() {iSaleOrderDetailID, strDealerCode})
            ' Casts the single returned element to DataSet; a Nothing reply stays Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleReturnListExistingSaleOrderBySaleOrderDetailIDAsync(ByVal iSaleOrderDetailID As Integer, ByVal strDealerCode As String)
            ' Delegates to the full overload with Nothing as user state.
            Me.SaleReturnListExistingSaleOrderBySaleOrderDetailIDAsync(iSaleOrderDetailID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleReturnListExistingSaleOrderBySaleOrderDetailIDAsync(ByVal iSaleOrderDetailID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Binds the detail-ID callback once; it must be in place before InvokeAsync reads it
            ' below.
            If (Me.SaleReturnListExistingSaleOrderBySaleOrderDetailIDOperationCompleted Is Nothing) Then
                Me.SaleReturnListExistingSaleOrderBySaleOrderDetailIDOperationCompleted = AddressOf Me.OnSaleReturnListExistingSaleOrderBySaleOrderDetailIDOperationCompleted
            End If
            ' Same two values in the same order as the blocking call: detail ID, then dealer code.
            Me.InvokeAsync("SaleReturnListExistingSaleOrderBySaleOrderDetailID", New Object() {iSaleOrderDetailID, strDealerCode}, Me.SaleReturnListExistingSaleOrderBySaleOrderDetailIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleReturnListExistingSaleOrderBySaleOrderDetailIDOperationCompleted(ByVal arg As Object)
            ' Raises only when a handler is attached to
            ' SaleReturnListExistingSaleOrderBySaleOrderDetailIDCompleted.
            If (Not (Me.SaleReturnListExistingSaleOrderBySaleOrderDetailIDCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes results, error, cancelled flag and user state through unchanged into the
                ' typed args.
                RaiseEvent SaleReturnListExistingSaleOrderBySaleOrderDetailIDCompleted(Me, New SaleReturnListExistingSaleOrderBySaleOrderDetailIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnLoadEmptySale", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleReturnLoadEmptySale(ByVal strDealerCode As String) As System.Data.DataSet
            ' Only the dealer code is sent, so the array has a single element. The reply's element
            ' 0 is still the DataSet.
            Dim results() As Object = Me.Invoke("SaleReturnLoadEmptySale", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleReturnLoadEmptySaleAsync(ByVal strDealerCode As String)
            ' User state defaults to Nothing for this one-argument form.
            Me.SaleReturnLoadEmptySaleAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleReturnLoadEmptySaleAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily binds the completion handler for the empty-sale load.
            If (Me.SaleReturnLoadEmptySaleOperationCompleted Is Nothing) Then
                Me.SaleReturnLoadEmptySaleOperationCompleted = AddressOf Me.OnSaleReturnLoadEmptySaleOperationCompleted
            End If
            ' The one-element argument array mirrors the blocking SaleReturnLoadEmptySale call.
            Me.InvokeAsync("SaleReturnLoadEmptySale", New Object() {strDealerCode}, Me.SaleReturnLoadEmptySaleOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleReturnLoadEmptySaleOperationCompleted(ByVal arg As Object)
            ' Skips building event args when nobody listens to SaleReturnLoadEmptySaleCompleted.
            If (Not (Me.SaleReturnLoadEmptySaleCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleReturnLoadEmptySaleCompleted(Me, New SaleReturnLoadEmptySaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnProductCodeSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleReturnProductCodeSearch(ByVal sTrackableNumber As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' The trackable number goes first and the dealer code second. Both are Strings, so
            ' swapping them would still compile but would send each value in the other's place.
            Dim results() As Object = Me.Invoke("SaleReturnProductCodeSearch", New Object() {sTrackableNumber, strDealerCode})
            ' Element 0 of the reply is the DataSet for the search.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleReturnProductCodeSearchAsync(ByVal sTrackableNumber As String, ByVal strDealerCode As String)
            ' Forwards to the three-argument overload with no user state.
            Me.SaleReturnProductCodeSearchAsync(sTrackableNumber, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleReturnProductCodeSearchAsync(ByVal sTrackableNumber As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created on the first asynchronous product-code search and kept for
            ' the instance's lifetime.
            If (Me.SaleReturnProductCodeSearchOperationCompleted Is Nothing) Then
                Me.SaleReturnProductCodeSearchOperationCompleted = AddressOf Me.OnSaleReturnProductCodeSearchOperationCompleted
            End If
            ' Argument order matches the blocking SaleReturnProductCodeSearch exactly.
            Me.InvokeAsync("SaleReturnProductCodeSearch", New Object() {sTrackableNumber, strDealerCode}, Me.SaleReturnProductCodeSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleReturnProductCodeSearchOperationCompleted(ByVal arg As Object)
            ' Event raising is skipped when SaleReturnProductCodeSearchCompleted has no handlers.
            If (Not (Me.SaleReturnProductCodeSearchCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleReturnProductCodeSearchCompleted(Me, New SaleReturnProductCodeSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnQuantityReturnedCheck", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleReturnQuantityReturnedCheck(ByVal iSaleOrderDetailID As Integer, ByVal iExcludeReturnOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends three values in order: the detail ID, the return order ID to exclude, and the
            ' dealer code. The two Integers sit side by side, so swapping them would still compile
            ' but would send each value in the other's place.
            Dim results() As Object = Me.Invoke("SaleReturnQuantityReturnedCheck", New Object() {iSaleOrderDetailID, iExcludeReturnOrderID, strDealerCode})
            ' The DataSet in element 0 is whatever the service returns for that check; this method
            ' does no further processing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleReturnQuantityReturnedCheckAsync(ByVal iSaleOrderDetailID As Integer, ByVal iExcludeReturnOrderID As Integer, ByVal strDealerCode As String)
            ' Adds Nothing as user state and defers to the four-argument overload.
            Me.SaleReturnQuantityReturnedCheckAsync(iSaleOrderDetailID, iExcludeReturnOrderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleReturnQuantityReturnedCheckAsync(ByVal iSaleOrderDetailID As Integer, ByVal iExcludeReturnOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Binds the quantity-check callback once per instance before the first InvokeAsync.
            If (Me.SaleReturnQuantityReturnedCheckOperationCompleted Is Nothing) Then
                Me.SaleReturnQuantityReturnedCheckOperationCompleted = AddressOf Me.OnSaleReturnQuantityReturnedCheckOperationCompleted
            End If
            ' Uses the same three-element order as the blocking call, including the excluded
            ' return order ID in the middle.
            Me.InvokeAsync("SaleReturnQuantityReturnedCheck", New Object() {iSaleOrderDetailID, iExcludeReturnOrderID, strDealerCode}, Me.SaleReturnQuantityReturnedCheckOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleReturnQuantityReturnedCheckOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleReturnQuantityReturnedCheckCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in SaleReturnQuantityReturnedCheckCompletedEventArgs
                ' for handlers.
                RaiseEvent SaleReturnQuantityReturnedCheckCompleted(Me, New SaleReturnQuantityReturnedCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnConnectionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleReturnConnectionList(ByVal iSaleOrderDetailID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the detail ID and then the dealer code, the same shape as the detail-ID
            ' listing above.
            Dim results() As Object = Me.Invoke("SaleReturnConnectionList", New Object() {iSaleOrderDetailID, strDealerCode})
            ' Returns element 0 as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleReturnConnectionListAsync(ByVal iSaleOrderDetailID As Integer, ByVal strDealerCode As String)
            ' No user state is attached for this overload.
            Me.SaleReturnConnectionListAsync(iSaleOrderDetailID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleReturnConnectionListAsync(ByVal iSaleOrderDetailID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the connection-list callback only on first use.
            If (Me.SaleReturnConnectionListOperationCompleted Is Nothing) Then
                Me.SaleReturnConnectionListOperationCompleted = AddressOf Me.OnSaleReturnConnectionListOperationCompleted
            End If
            ' InvokeAsync returns immediately; the result arrives through
            ' OnSaleReturnConnectionListOperationCompleted.
            Me.InvokeAsync("SaleReturnConnectionList", New Object() {iSaleOrderDetailID, strDealerCode}, Me.SaleReturnConnectionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleReturnConnectionListOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleReturnConnectionListCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises SaleReturnConnectionListCompleted with the copied completion data.
                RaiseEvent SaleReturnConnectionListCompleted(Me, New SaleReturnConnectionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnCachBackPaidCheck", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleReturnCachBackPaidCheck(ByVal iConnectionID As Integer, ByVal strDealerCode As String) As Boolean
            ' Sends a connection ID and the dealer code. Unlike the other operations, this one has
            ' a Boolean result.
            Dim results() As Object = Me.Invoke("SaleReturnCachBackPaidCheck", New Object() {iConnectionID, strDealerCode})
            ' With Option Strict Off, CType converts the boxed reply to Boolean. A Nothing element
            ' would become False rather than raise an error.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleReturnCachBackPaidCheckAsync(ByVal iConnectionID As Integer, ByVal strDealerCode As String)
            ' Calls the full overload with Nothing as user state.
            Me.SaleReturnCachBackPaidCheckAsync(iConnectionID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleReturnCachBackPaidCheckAsync(ByVal iConnectionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily binds the callback for the cash-back check, as the other operations do.
            If (Me.SaleReturnCachBackPaidCheckOperationCompleted Is Nothing) Then
                Me.SaleReturnCachBackPaidCheckOperationCompleted = AddressOf Me.OnSaleReturnCachBackPaidCheckOperationCompleted
            End If
            ' The two-element order must stay aligned with the blocking
            ' SaleReturnCachBackPaidCheck.
            Me.InvokeAsync("SaleReturnCachBackPaidCheck", New Object() {iConnectionID, strDealerCode}, Me.SaleReturnCachBackPaidCheckOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleReturnCachBackPaidCheckOperationCompleted(ByVal arg As Object)
            ' The Boolean result reaches the caller only when a handler is attached to
            ' SaleReturnCachBackPaidCheckCompleted.
            If (Not (Me.SaleReturnCachBackPaidCheckCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args for this event carry the Boolean reply in the results array
                ' received here.
                RaiseEvent SaleReturnCachBackPaidCheckCompleted(Me, New SaleReturnCachBackPaidCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnProductList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleReturnProductList(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal bActiveOnly As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends five values in order: country ID, site ID, product ID, the active-only flag,
            ' and the dealer code. The three adjacent Integers would compile in any order, so
            ' their positions must be kept by hand.
            Dim results() As Object = Me.Invoke("SaleReturnProductList", New Object() {iCountryID, iSiteID, iProductID, bActiveOnly, strDealerCode})
            ' Element 0 is the product DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleReturnProductListAsync(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal bActiveOnly As Boolean, ByVal strDealerCode As String)
            ' Adds Nothing as user state for the five-argument form.
            Me.SaleReturnProductListAsync(iCountryID, iSiteID, iProductID, bActiveOnly, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleReturnProductListAsync(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal bActiveOnly As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Binds the product-list callback before its first use.
            If (Me.SaleReturnProductListOperationCompleted Is Nothing) Then
                Me.SaleReturnProductListOperationCompleted = AddressOf Me.OnSaleReturnProductListOperationCompleted
            End If
            ' Same five-element order as the blocking call.
            Me.InvokeAsync("SaleReturnProductList", New Object() {iCountryID, iSiteID, iProductID, bActiveOnly, strDealerCode}, Me.SaleReturnProductListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleReturnProductListOperationCompleted(ByVal arg As Object)
            ' Drops the outcome when SaleReturnProductListCompleted has no handler.
            If (Not (Me.SaleReturnProductListCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleReturnProductListCompleted(Me, New SaleReturnProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListProductForSaleFulfilment", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListProductForSaleFulfilment(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal bActiveOnly As Boolean, ByVal supplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the same first four values as SaleReturnProductList, with supplierID inserted
            ' at index 4 and the dealer code moved to index 5. Copying the product-list array here
            ' without supplierID would shift the dealer code into the supplier slot.
            Dim results() As Object = Me.Invoke("ListProductForSaleFulfilment", New Object() {iCountryID, iSiteID, iProductID, bActiveOnly, supplierID, strDealerCode})
            ' Casts the single returned element to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListProductForSaleFulfilmentAsync(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal bActiveOnly As Boolean, ByVal supplierID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as user state to the seven-argument overload.
            Me.ListProductForSaleFulfilmentAsync(iCountryID, iSiteID, iProductID, bActiveOnly, supplierID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListProductForSaleFulfilmentAsync(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal bActiveOnly As Boolean, ByVal supplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The fulfilment callback is created once and shared by every later asynchronous call
            ' on this instance.
            If (Me.ListProductForSaleFulfilmentOperationCompleted Is Nothing) Then
                Me.ListProductForSaleFulfilmentOperationCompleted = AddressOf Me.OnListProductForSaleFulfilmentOperationCompleted
            End If
            ' The six-element array must include supplierID in the same position as the blocking
            ' call.
            Me.InvokeAsync("ListProductForSaleFulfilment", New Object() {iCountryID, iSiteID, iProductID, bActiveOnly, supplierID, strDealerCode}, Me.ListProductForSaleFulfilmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnListProductForSaleFulfilmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListProductForSaleFulfilmentCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises ListProductForSaleFulfilmentCompleted with the wrapped completion data.
                RaiseEvent ListProductForSaleFulfilmentCompleted(Me, New ListProductForSaleFulfilmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleReturnSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleReturnSearch(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends thirteen values whose order must match the signature: the order and invoice
            ' references, site and status IDs, both dates, product code, post code, customer name,
            ' employee ID, Mobile, RestrictedEmployeeID and dealer code. Date is a value type, so
            ' passing Nothing for a date gives its default value, which is sent like any other
            ' date.
            Dim results() As Object = Me.Invoke("SaleReturnSearch", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, RestrictedEmployeeID, strDealerCode})
            ' Element 0 of the reply is the search result DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleReturnSearchAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal strDealerCode As String)
            ' Appends Nothing as user state so the full overload receives fourteen arguments.
            Me.SaleReturnSearchAsync(sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, RestrictedEmployeeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleReturnSearchAsync(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Binds the search callback on first use; concurrent searches on the same instance
            ' share it and are told apart only by userState.
            If (Me.SaleReturnSearchOperationCompleted Is Nothing) Then
                Me.SaleReturnSearchOperationCompleted = AddressOf Me.OnSaleReturnSearchOperationCompleted
            End If
            ' This thirteen-element array must list the same values in the same order as the
            ' blocking SaleReturnSearch.
            Me.InvokeAsync("SaleReturnSearch", New Object() {sSaleOrderRef, sInvoiceRef, iSiteID, iOrderStatusID, dtStartDate, dtEndDate, sProductCode, sPostCode, sCustomerName, iEmployeeID, Mobile, RestrictedEmployeeID, strDealerCode}, Me.SaleReturnSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleReturnSearchOperationCompleted(ByVal arg As Object)
            ' No handler on SaleReturnSearchCompleted means the search outcome, including any
            ' error, is discarded.
            If (Not (Me.SaleReturnSearchCompletedEvent Is Nothing)) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes results, error, cancelled flag and user state into
                ' SaleReturnSearchCompletedEventArgs and raises the event.
                RaiseEvent SaleReturnSearchCompleted(Me, New SaleReturnSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
