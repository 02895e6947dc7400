' Wraps the remote wsMain SOAP service as typed client calls for deal listings, fulfilment orders
' and self-bill searches. Each operation has a blocking method that packs its arguments into an
' object array in parameter order, hands them to the base Invoke, and casts the first returned
' element to the declared type. Each also has Async overloads: the short one forwards a Nothing
' user state, and the long one caches a completion callback in a private field, then starts
' InvokeAsync. When a call ends, the matching On...OperationCompleted method repackages the
' outcome and raises the typed Completed event only if a handler is attached. The string passed to
' Invoke and InvokeAsync is the key that selects the SOAP mapping declared by the attributes on
' the blocking method.
Option Strict On
Option Explicit On


Namespace ws
Partial Public Class wsMain
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion delegate for LatestDealList3 calls. It stays Nothing until the first asynchronous
    ''' start and is then reused for every later call on this instance.
    ''' </summary>
    Private LatestDealList3OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Cached completion delegate for FulfilmentOrderReferanceValidation, filled on the first call
    ''' of its long Async overload.
    ''' </summary>
    Private FulfilmentOrderReferanceValidationOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Cached completion delegate for FulFilmentList, created on first asynchronous use and kept
    ''' for the life of the proxy.
    ''' </summary>
    Private FulFilmentListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Cached completion delegate for FulFilmentListForSeach; like the other fields here, it is per
    ''' instance and is never cleared.
    ''' </summary>
    Private FulFilmentListForSeachOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Cached completion delegate for FulFilmentListForSeachwithDealerName, set lazily by its Async
    ''' overload.
    ''' </summary>
    Private FulFilmentListForSeachwithDealerNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Cached completion delegate for FulFilmentSave asynchronous calls.
    ''' </summary>
    Private FulFilmentSaveOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Cached completion delegate for FulFilmentSaleOrderList asynchronous calls.
    ''' </summary>
    Private FulFilmentSaleOrderListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Cached completion delegate for SelfbillSearch asynchronous calls.
    ''' </summary>
    Private SelfbillSearchOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Cached completion delegate for SelfBillTablesList asynchronous calls.
    ''' </summary>
    Private SelfBillTablesListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Cached completion delegate for the three-argument SearchSelfInvoicesForPeriod call, whose
    ''' message name ends in 1.
    ''' </summary>
    Private SearchSelfInvoicesForPeriod1OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion handler for LatestDealList2 asynchronous calls, run through the callback that
    ''' InvokeAsync was given; it has the same shape as every other On...OperationCompleted handler
    ''' below.
    ''' </summary>
    Private Sub OnLatestDealList2OperationCompleted(ByVal arg As Object)
        ' LatestDealList2CompletedEvent is the backing delegate field VB creates for the
        ' LatestDealList2Completed event; testing it means no event args are built when nobody has
        ' subscribed.
        If (Not (Me.LatestDealList2CompletedEvent) Is Nothing) Then
            ' The base class delivers its InvokeCompletedEventArgs typed as Object, so this cast
            ' recovers Results, Error, Cancelled and UserState; Option Strict On makes the
            ' explicit CType necessary.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four values are copied unchanged, so a server fault or transport failure reaches
            ' the subscriber in Error instead of being thrown here, and the caller's userState
            ' comes back for matching the reply to its request.
            RaiseEvent LatestDealList2Completed(Me, New LatestDealList2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.WebMethodAttribute(MessageName:="LatestDealList3"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LatestDealList_2", RequestElementName:="LatestDealList_2", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="LatestDealList_2Response", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function LatestDealList(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal DealsSearchText As String, ByVal conDefID As Integer) As <System.Xml.Serialization.XmlElementAttribute("LatestDealList_2Result")> System.Data.DataSet
        ' Invoke looks the method up by "LatestDealList3", the MessageName set on this overload,
        ' while the request goes out as the LatestDealList_2 element named in the SOAP attribute.
        ' The 13 values must stay in the parameter order of this method, because the base class
        ' pairs array slots with parameters by position.
        Dim results() As Object = Me.Invoke("LatestDealList3", New Object() {strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, iSupplierID, AllownonStaffCommission, DealsSearchText, conDefID})
        ' Slot 0 holds the return value read from the LatestDealList_2Result element. If the
        ' server answers with a SOAP fault, Invoke throws a SoapException and this line is never
        ' reached.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub LatestDealList3Async(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal DealsSearchText As String, ByVal conDefID As Integer)
        ' Passing Nothing as user state means the completion args carry Nothing, so a caller with
        ' several LatestDealList3 calls in flight cannot tell their replies apart by state.
        Me.LatestDealList3Async(strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, iSupplierID, AllownonStaffCommission, DealsSearchText, conDefID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LatestDealList3Async(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal DealsSearchText As String, ByVal conDefID As Integer, ByVal userState As Object)
        ' The delegate is built once and cached, so repeated asynchronous calls reuse one callback
        ' instead of allocating a new delegate each time.
        If (Me.LatestDealList3OperationCompleted Is Nothing) Then
            Me.LatestDealList3OperationCompleted = AddressOf Me.OnLatestDealList3OperationCompleted
        End If
        ' InvokeAsync returns at once. The cached callback later runs
        ' OnLatestDealList3OperationCompleted through the synchronization context captured when
        ' the call started, so a caller on a UI thread gets its event on that thread. userState is
        ' also the key that CancelAsync takes to abort this particular call.
        Me.InvokeAsync("LatestDealList3", New Object() {strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, iSupplierID, AllownonStaffCommission, DealsSearchText, conDefID}, Me.LatestDealList3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the finished LatestDealList3 call into a LatestDealList3Completed event.
    ''' </summary>
    Private Sub OnLatestDealList3OperationCompleted(ByVal arg As Object)
        ' With no handler attached, the reply, including any error, is dropped without notice.
        If (Not (Me.LatestDealList3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The result DataSet stays inside invokeArgs.Results, which is passed on whole; the
            ' event args object is what exposes it to subscribers.
            RaiseEvent LatestDealList3Completed(Me, New LatestDealList3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulfilmentOrderReferanceValidation", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FulfilmentOrderReferanceValidation(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet, ByVal FileName As String) As String
        ' The whole DataSet is sent in the request body next to the dealer code and FileName
        ' string, so large DataSets make correspondingly large requests.
        Dim results() As Object = Me.Invoke("FulfilmentOrderReferanceValidation", New Object() {strDealerCode, ds, FileName})
        ' The validation outcome comes back as one string in slot 0; a Nothing reply stays Nothing
        ' after the cast.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub FulfilmentOrderReferanceValidationAsync(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet, ByVal FileName As String)
        ' Short form with no user state; its completion arrives with UserState set to Nothing.
        Me.FulfilmentOrderReferanceValidationAsync(strDealerCode, ds, FileName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FulfilmentOrderReferanceValidationAsync(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet, ByVal FileName As String, ByVal userState As Object)
        ' Lazy setup of the cached callback, the same as for every other operation here.
        If (Me.FulfilmentOrderReferanceValidationOperationCompleted Is Nothing) Then
            Me.FulfilmentOrderReferanceValidationOperationCompleted = AddressOf Me.OnFulfilmentOrderReferanceValidationOperationCompleted
        End If
        ' The same three values in the same order as the blocking call, so both paths produce
        ' identical requests.
        Me.InvokeAsync("FulfilmentOrderReferanceValidation", New Object() {strDealerCode, ds, FileName}, Me.FulfilmentOrderReferanceValidationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises FulfilmentOrderReferanceValidationCompleted when the call ends, provided a handler is
    ''' attached.
    ''' </summary>
    Private Sub OnFulfilmentOrderReferanceValidationOperationCompleted(ByVal arg As Object)
        If (Not (Me.FulfilmentOrderReferanceValidationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed through, so subscribers must check them before
            ' reading the result.
            RaiseEvent FulfilmentOrderReferanceValidationCompleted(Me, New FulfilmentOrderReferanceValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulFilmentList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FulFilmentList(ByVal strDealerCode As String, ByVal FulfilmentOrderID As Integer) As System.Data.DataSet
        ' Two arguments: the dealer code and the order id used to select what is listed.
        Dim results() As Object = Me.Invoke("FulFilmentList", New Object() {strDealerCode, FulfilmentOrderID})
        ' Slot 0 is cast to a DataSet; a fault throws inside Invoke first.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub FulFilmentListAsync(ByVal strDealerCode As String, ByVal FulfilmentOrderID As Integer)
        ' Forwards with Nothing as user state.
        Me.FulFilmentListAsync(strDealerCode, FulfilmentOrderID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FulFilmentListAsync(ByVal strDealerCode As String, ByVal FulfilmentOrderID As Integer, ByVal userState As Object)
        ' The callback is created on first use and reused afterwards.
        If (Me.FulFilmentListOperationCompleted Is Nothing) Then
            Me.FulFilmentListOperationCompleted = AddressOf Me.OnFulFilmentListOperationCompleted
        End If
        ' Argument order matches FulFilmentList, so both paths send the same request.
        Me.InvokeAsync("FulFilmentList", New Object() {strDealerCode, FulfilmentOrderID}, Me.FulFilmentListOperationCompleted, userState)
    End Sub
    
    Private Sub OnFulFilmentListOperationCompleted(ByVal arg As Object)
        ' The event is raised only when FulFilmentListCompleted has subscribers.
        If (Not (Me.FulFilmentListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged into the typed args.
            RaiseEvent FulFilmentListCompleted(Me, New FulFilmentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulFilmentListForSeach", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FulFilmentListForSeach(ByVal strDealerCode As String, ByVal DealerID As Integer, ByVal Fromdate As Date, ByVal Todate As Date, ByVal Status As Integer, ByVal OrderRef As String) As System.Data.DataSet
        ' Fromdate and Todate are value-type Dates, so they can never be Nothing and are always
        ' serialized. A caller with no bound in mind must still pass some date; Status and
        ' OrderRef follow them in this fixed order.
        Dim results() As Object = Me.Invoke("FulFilmentListForSeach", New Object() {strDealerCode, DealerID, Fromdate, Todate, Status, OrderRef})
        ' The search result is the DataSet in slot 0.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub FulFilmentListForSeachAsync(ByVal strDealerCode As String, ByVal DealerID As Integer, ByVal Fromdate As Date, ByVal Todate As Date, ByVal Status As Integer, ByVal OrderRef As String)
        ' Forwards all six search values plus a Nothing user state.
        Me.FulFilmentListForSeachAsync(strDealerCode, DealerID, Fromdate, Todate, Status, OrderRef, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FulFilmentListForSeachAsync(ByVal strDealerCode As String, ByVal DealerID As Integer, ByVal Fromdate As Date, ByVal Todate As Date, ByVal Status As Integer, ByVal OrderRef As String, ByVal userState As Object)
        ' The callback field is filled once and reused.
        If (Me.FulFilmentListForSeachOperationCompleted Is Nothing) Then
            Me.FulFilmentListForSeachOperationCompleted = AddressOf Me.OnFulFilmentListForSeachOperationCompleted
        End If
        ' The six values go in the same order as in the blocking version.
        Me.InvokeAsync("FulFilmentListForSeach", New Object() {strDealerCode, DealerID, Fromdate, Todate, Status, OrderRef}, Me.FulFilmentListForSeachOperationCompleted, userState)
    End Sub
    
    Private Sub OnFulFilmentListForSeachOperationCompleted(ByVal arg As Object)
        ' The event is skipped when no handler is attached.
        If (Not (Me.FulFilmentListForSeachCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap the raw completion data so handlers receive the
            ' FulFilmentListForSeach outcome.
            RaiseEvent FulFilmentListForSeachCompleted(Me, New FulFilmentListForSeachCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulFilmentListForSeachwithDealerName", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FulFilmentListForSeachwithDealerName(ByVal strDealerCode As String, ByVal DealerID As Integer, ByVal Fromdate As Date, ByVal Todate As Date, ByVal Status As Integer, ByVal OrderRef As String, ByVal DealerName As String) As System.Data.DataSet
        ' Same as FulFilmentListForSeach with DealerName appended as the seventh value; inserting
        ' a parameter anywhere else would shift every later slot.
        Dim results() As Object = Me.Invoke("FulFilmentListForSeachwithDealerName", New Object() {strDealerCode, DealerID, Fromdate, Todate, Status, OrderRef, DealerName})
        ' The returned DataSet sits in slot 0.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub FulFilmentListForSeachwithDealerNameAsync(ByVal strDealerCode As String, ByVal DealerID As Integer, ByVal Fromdate As Date, ByVal Todate As Date, ByVal Status As Integer, ByVal OrderRef As String, ByVal DealerName As String)
        ' Forwards with Nothing as user state.
        Me.FulFilmentListForSeachwithDealerNameAsync(strDealerCode, DealerID, Fromdate, Todate, Status, OrderRef, DealerName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FulFilmentListForSeachwithDealerNameAsync(ByVal strDealerCode As String, ByVal DealerID As Integer, ByVal Fromdate As Date, ByVal Todate As Date, ByVal Status As Integer, ByVal OrderRef As String, ByVal DealerName As String, ByVal userState As Object)
        ' Lazy one-time creation of the completion callback.
        If (Me.FulFilmentListForSeachwithDealerNameOperationCompleted Is Nothing) Then
            Me.FulFilmentListForSeachwithDealerNameOperationCompleted = AddressOf Me.OnFulFilmentListForSeachwithDealerNameOperationCompleted
        End If
        ' The seven values go out in the same order as the blocking call.
        Me.InvokeAsync("FulFilmentListForSeachwithDealerName", New Object() {strDealerCode, DealerID, Fromdate, Todate, Status, OrderRef, DealerName}, Me.FulFilmentListForSeachwithDealerNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnFulFilmentListForSeachwithDealerNameOperationCompleted(ByVal arg As Object)
        ' The event is raised only when it has subscribers.
        If (Not (Me.FulFilmentListForSeachwithDealerNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Errors from the asynchronous path arrive here in invokeArgs.Error rather than as an
            ' exception.
            RaiseEvent FulFilmentListForSeachwithDealerNameCompleted(Me, New FulFilmentListForSeachwithDealerNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulFilmentSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FulFilmentSave(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet) As Integer
        ' Sends the DataSet for saving along with the dealer code.
        Dim results() As Object = Me.Invoke("FulFilmentSave", New Object() {strDealerCode, ds})
        ' The Integer result is unboxed from slot 0; because Integer is a value type, a Nothing
        ' slot would convert to 0 instead of failing.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub FulFilmentSaveAsync(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet)
        ' Forwards with no user state.
        Me.FulFilmentSaveAsync(strDealerCode, ds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FulFilmentSaveAsync(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet, ByVal userState As Object)
        ' Creates the save completion callback on first use.
        If (Me.FulFilmentSaveOperationCompleted Is Nothing) Then
            Me.FulFilmentSaveOperationCompleted = AddressOf Me.OnFulFilmentSaveOperationCompleted
        End If
        ' Even though this is a save, nothing here blocks; the outcome, including any failure, is
        ' known only when FulFilmentSaveCompleted fires.
        Me.InvokeAsync("FulFilmentSave", New Object() {strDealerCode, ds}, Me.FulFilmentSaveOperationCompleted, userState)
    End Sub
    
    Private Sub OnFulFilmentSaveOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the save still runs on the server, but the caller never sees
        ' the returned Integer or any error.
        If (Not (Me.FulFilmentSaveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the raw completion data into FulFilmentSaveCompletedEventArgs.
            RaiseEvent FulFilmentSaveCompleted(Me, New FulFilmentSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulFilmentSaleOrderList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FulFilmentSaleOrderList(ByVal strDealerCode As String, ByVal FulfilmentOrderID As Integer) As System.Data.DataSet
        ' Same argument shape as FulFilmentList, but it is routed by its own method name to a
        ' different server operation.
        Dim results() As Object = Me.Invoke("FulFilmentSaleOrderList", New Object() {strDealerCode, FulfilmentOrderID})
        ' Slot 0 is cast to a DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub FulFilmentSaleOrderListAsync(ByVal strDealerCode As String, ByVal FulfilmentOrderID As Integer)
        ' Forwards with Nothing as user state.
        Me.FulFilmentSaleOrderListAsync(strDealerCode, FulfilmentOrderID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FulFilmentSaleOrderListAsync(ByVal strDealerCode As String, ByVal FulfilmentOrderID As Integer, ByVal userState As Object)
        ' Caches the callback on first use.
        If (Me.FulFilmentSaleOrderListOperationCompleted Is Nothing) Then
            Me.FulFilmentSaleOrderListOperationCompleted = AddressOf Me.OnFulFilmentSaleOrderListOperationCompleted
        End If
        ' Starts the call; completion goes to OnFulFilmentSaleOrderListOperationCompleted.
        Me.InvokeAsync("FulFilmentSaleOrderList", New Object() {strDealerCode, FulfilmentOrderID}, Me.FulFilmentSaleOrderListOperationCompleted, userState)
    End Sub
    
    Private Sub OnFulFilmentSaleOrderListOperationCompleted(ByVal arg As Object)
        ' The event is raised only when it has subscribers.
        If (Not (Me.FulFilmentSaleOrderListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Completion data is repackaged into the typed args.
            RaiseEvent FulFilmentSaleOrderListCompleted(Me, New FulFilmentSaleOrderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfbillSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelfbillSearch(ByVal strDealerCode As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal iDealerCategoryID As Integer, ByVal strDealerIDs As String, ByVal strSelfBillReferance As String, ByVal bShowAll As Boolean) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Seven values in parameter order; strDealerIDs carries the dealer selection as one
        ' string, and bShowAll is sent as a plain boolean.
        Dim results() As Object = Me.Invoke("SelfbillSearch", New Object() {strDealerCode, DateFrom, DateTo, iDealerCategoryID, strDealerIDs, strSelfBillReferance, bShowAll})
        ' The response element is typed base64Binary, so the serializer decodes the base64 text
        ' into this byte array; what the bytes encode is left to the caller.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelfbillSearchAsync(ByVal strDealerCode As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal iDealerCategoryID As Integer, ByVal strDealerIDs As String, ByVal strSelfBillReferance As String, ByVal bShowAll As Boolean)
        ' Forwards all seven values with a Nothing user state.
        Me.SelfbillSearchAsync(strDealerCode, DateFrom, DateTo, iDealerCategoryID, strDealerIDs, strSelfBillReferance, bShowAll, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelfbillSearchAsync(ByVal strDealerCode As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal iDealerCategoryID As Integer, ByVal strDealerIDs As String, ByVal strSelfBillReferance As String, ByVal bShowAll As Boolean, ByVal userState As Object)
        ' One-time callback creation.
        If (Me.SelfbillSearchOperationCompleted Is Nothing) Then
            Me.SelfbillSearchOperationCompleted = AddressOf Me.OnSelfbillSearchOperationCompleted
        End If
        ' The arguments match the blocking SelfbillSearch in order and count.
        Me.InvokeAsync("SelfbillSearch", New Object() {strDealerCode, DateFrom, DateTo, iDealerCategoryID, strDealerIDs, strSelfBillReferance, bShowAll}, Me.SelfbillSearchOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelfbillSearchOperationCompleted(ByVal arg As Object)
        ' No handler means no event and no delivery of the byte result.
        If (Not (Me.SelfbillSearchCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The decoded byte array travels inside invokeArgs.Results into the typed args.
            RaiseEvent SelfbillSearchCompleted(Me, New SelfbillSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelfBillTablesList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelfBillTablesList(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal cutoffdate As Date) As System.Data.DataSet
        ' Sends the dealer code, SelfBillID and cut-off date in that order.
        Dim results() As Object = Me.Invoke("SelfBillTablesList", New Object() {strDealerCode, SelfBillID, cutoffdate})
        ' Slot 0 is cast to a DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SelfBillTablesListAsync(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal cutoffdate As Date)
        ' Forwards with no user state.
        Me.SelfBillTablesListAsync(strDealerCode, SelfBillID, cutoffdate, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SelfBillTablesListAsync(ByVal strDealerCode As String, ByVal SelfBillID As Integer, ByVal cutoffdate As Date, ByVal userState As Object)
        ' Creates the callback on first use.
        If (Me.SelfBillTablesListOperationCompleted Is Nothing) Then
            Me.SelfBillTablesListOperationCompleted = AddressOf Me.OnSelfBillTablesListOperationCompleted
        End If
        ' Completion is routed to OnSelfBillTablesListOperationCompleted.
        Me.InvokeAsync("SelfBillTablesList", New Object() {strDealerCode, SelfBillID, cutoffdate}, Me.SelfBillTablesListOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelfBillTablesListOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached.
        If (Not (Me.SelfBillTablesListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw completion data is passed unchanged.
            RaiseEvent SelfBillTablesListCompleted(Me, New SelfBillTablesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.WebMethodAttribute(MessageName:="SearchSelfInvoicesForPeriod1"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchSelfInvoicesForPeriod", RequestElementName:="SearchSelfInvoicesForPeriod", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="SearchSelfInvoicesForPeriodResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function SearchSelfInvoicesForPeriod(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal IgnoreDate As Boolean) As <System.Xml.Serialization.XmlElementAttribute("SearchSelfInvoicesForPeriodResult")> System.Data.DataSet
        ' The MessageName SearchSelfInvoicesForPeriod1 lets Invoke tell this overload apart from
        ' the seven-argument one with the same .NET name. For example, a call with a code, a date
        ' and True binds here at compile time and sends the SearchSelfInvoicesForPeriod request
        ' element, while a seven-argument call binds to the other overload.
        Dim results() As Object = Me.Invoke("SearchSelfInvoicesForPeriod1", New Object() {strDealerCode, CutOffDate, IgnoreDate})
        ' Unlike the seven-argument overload, this one returns a DataSet taken from slot 0.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SearchSelfInvoicesForPeriod1Async(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal IgnoreDate As Boolean)
        ' The Async names carry the 1 suffix that the blocking overload hides, so callers must
        ' pick SearchSelfInvoicesForPeriod1Async explicitly; this overload forwards with Nothing
        ' as user state.
        Me.SearchSelfInvoicesForPeriod1Async(strDealerCode, CutOffDate, IgnoreDate, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SearchSelfInvoicesForPeriod1Async(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal IgnoreDate As Boolean, ByVal userState As Object)
        ' Creates the callback on first use.
        If (Me.SearchSelfInvoicesForPeriod1OperationCompleted Is Nothing) Then
            Me.SearchSelfInvoicesForPeriod1OperationCompleted = AddressOf Me.OnSearchSelfInvoicesForPeriod1OperationCompleted
        End If
        ' Uses the same message-name key as the blocking overload, so both resolve to the same
        ' SOAP mapping.
        Me.InvokeAsync("SearchSelfInvoicesForPeriod1", New Object() {strDealerCode, CutOffDate, IgnoreDate}, Me.SearchSelfInvoicesForPeriod1OperationCompleted, userState)
    End Sub
    
    Private Sub OnSearchSelfInvoicesForPeriod1OperationCompleted(ByVal arg As Object)
        ' The event is skipped when nobody subscribes.
        If (Not (Me.SearchSelfInvoicesForPeriod1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The outcome is delivered through SearchSelfInvoicesForPeriod1Completed.
            RaiseEvent SearchSelfInvoicesForPeriod1Completed(Me, New SearchSelfInvoicesForPeriod1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.WebMethodAttribute(MessageName:="SearchSelfInvoicesForPeriod2"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchSelfInvoicesForPeriodWithDealerIds", RequestElementName:="SearchSelfInvoicesForPeriodWithDealerIds", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="SearchSelfInvoicesForPeriodWithDealerIdsResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function SearchSelfInvoicesForPeriod(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal IgnoreDate As Boolean, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal CalledFromSelfBill As Boolean, ByVal WithoutSourceTables As Boolean) As <System.Xml.Serialization.XmlElementAttribute("SearchSelfInvoicesForPeriodWithDealerIdsResult", DataType:="base64Binary")> Byte()
        ' The key "SearchSelfInvoicesForPeriod2" selects the mapping whose request element is
        ' SearchSelfInvoicesForPeriodWithDealerIds. The seven values follow parameter order, so
        ' the three shared leading arguments keep the same positions as in the shorter overload,
        ' and the four extra ones follow them.
        Dim results() As Object = Me.Invoke("SearchSelfInvoicesForPeriod2", New Object() {strDealerCode, CutOffDate, IgnoreDate, DealerCategoryID, DealerIDs, CalledFromSelfBill, WithoutSourceTables})
        ' This overload returns base64-decoded bytes rather than a DataSet, so callers switching
        ' between the two overloads must also change how they handle the result.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub SearchSelfInvoicesForPeriod2Async(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal IgnoreDate As Boolean, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal CalledFromSelfBill As Boolean, ByVal WithoutSourceTables As Boolean)
        ' Forwards all seven values plus a Nothing user state to the overload that also takes
        ' userState.
        Me.SearchSelfInvoicesForPeriod2Async(strDealerCode, CutOffDate, IgnoreDate, DealerCategoryID, DealerIDs, CalledFromSelfBill, WithoutSourceTables, Nothing)
    End Sub
    
End Class

End Namespace
