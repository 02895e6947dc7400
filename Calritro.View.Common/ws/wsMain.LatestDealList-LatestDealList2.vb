' Calls the deal operations of the wsMain SOAP service. Each operation has a blocking method that
' sends its arguments through Invoke and casts the first returned value. Each also has two Async
' methods: the shorter forwards to the longer with a Nothing user state, and the longer stores a
' SendOrPostCallback in a per-operation field the first time and passes it to InvokeAsync. When
' the request finishes, that callback gets an InvokeCompletedEventArgs. The matching
' On…OperationCompleted method copies its results, error, cancel flag and user state into typed
' event args and raises the completion event, but only if a handler is attached. Three
' LatestDealList overloads share one Visual Basic name; the name string given to Invoke selects
' which one is serialized.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Callback for LatestDealListAsync. It stays Nothing until the first asynchronous call,
        ''' then holds a delegate to OnLatestDealListOperationCompleted, so later calls reuse that
        ''' delegate instead of creating a new one.
        ''' </summary>
        Private LatestDealListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same lazy rule for LatestDealListForSupplierAsync: set on its first call and reused
        ''' afterwards.
        ''' </summary>
        Private LatestDealListForSupplierOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for DealDetailAsync, created on first use.
        ''' </summary>
        Private DealDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The remaining callback fields follow the same rule: Nothing until the matching Async
        ''' method first runs, then a delegate to its completion handler that is reused.
        ''' </summary>
        Private DealListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DealItemListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DealChannelListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The three Save callbacks serve SaveDealsAsync, SaveDealItemsAsync and
        ''' SaveDealChannelsAsync, one field per operation, so their completions never share a
        ''' handler.
        ''' </summary>
        Private SaveDealsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveDealItemsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveDealChannelsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves LatestDealList1Async, the overload ending in DealsSearchText. The 1 matches that
        ''' overload's MessageName, not its position among the overloads.
        ''' </summary>
        Private LatestDealList1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves LatestDealList2Async, the overload that adds conDefID.
        ''' </summary>
        Private LatestDealList2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Relays completion of the ManagerListManagerLookUpListLoadLookupListSite call. It copies
        ''' the four parts of the completed invocation into typed event args and raises the event.
        ''' </summary>
        Private Sub OnManagerListManagerLookUpListLoadLookupListSiteOperationCompleted(ByVal arg As Object)
            ' ManagerListManagerLookUpListLoadLookupListSiteCompletedEvent is the delegate field
            ' Visual Basic creates behind the event. Testing it for Nothing skips building the
            ' args when no handler is attached, and in that case the outcome, including any error,
            ' is dropped.
            If (Not (Me.ManagerListManagerLookUpListLoadLookupListSiteCompletedEvent) Is Nothing) Then
                ' The cast expects arg to be the InvokeCompletedEventArgs that InvokeAsync passes
                ' to its callback. Any other object would throw InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ManagerListManagerLookUpListLoadLookupListSiteCompleted(Me, New ManagerListManagerLookUpListLoadLookupListSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action and the LatestDealList01 element names tell this overload apart from the
        ''' other two on the wire. Literal use with Wrapped style puts all twelve parameters as
        ''' child elements inside one LatestDealList01 element. The XmlElementAttribute on the
        ''' return type reads the DataSet from a LatestDealList01Result element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LatestDealList01", RequestElementName:="LatestDealList01", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="LatestDealList01Response", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function LatestDealList(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal FreeDeals As Boolean) As <System.Xml.Serialization.XmlElementAttribute("LatestDealList01Result")> System.Data.DataSet
            ' Invoke gets the plain method name because this overload has no MessageName. The
            ' array must list arguments in declared parameter order, since each value is
            ' serialized against the parameter in the same position. A SOAP fault or transport
            ' failure comes out as an exception thrown from this call.
            Dim results() As Object = Me.Invoke("LatestDealList", New Object() {strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, iSupplierID, AllownonStaffCommission, FreeDeals})
            ' results(0) holds the return value. If it is Nothing the cast also gives Nothing, so
            ' callers must check the DataSet before using it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing, so the completion event carries no state to tell this
        ''' call apart from other pending calls.
        ''' </summary>
        Public Overloads Sub LatestDealListAsync(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal FreeDeals As Boolean)
            Me.LatestDealListAsync(strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, iSupplierID, AllownonStaffCommission, FreeDeals, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request without blocking. userState comes back unchanged in the completion
        ''' args, so a caller running several LatestDealList requests can match each result to its
        ''' request.
        ''' </summary>
        Public Overloads Sub LatestDealListAsync(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal FreeDeals As Boolean, ByVal userState As Object)
            ' The delegate is created only once and then kept in the field for every later call.
            If (Me.LatestDealListOperationCompleted Is Nothing) Then
                Me.LatestDealListOperationCompleted = AddressOf Me.OnLatestDealListOperationCompleted
            End If
            ' Uses the same method name and argument order as the blocking call, so both paths
            ' send the same request. InvokeAsync returns at once and later calls the cached
            ' delegate.
            Me.InvokeAsync("LatestDealList", New Object() {strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, iSupplierID, AllownonStaffCommission, FreeDeals}, Me.LatestDealListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the request finishes. InvokeAsync reports through the synchronization context
        ''' that was current when the call started, so in a UI application the handler normally runs
        ''' on the thread that started the call.
        ''' </summary>
        Private Sub OnLatestDealListOperationCompleted(ByVal arg As Object)
            ' With no subscriber to LatestDealListCompleted, the result and any error are
            ' discarded silently.
            If (Not (Me.LatestDealListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error carries any exception from the call and Cancelled reports a cancellation,
                ' so handlers should check both before reading the result.
                RaiseEvent LatestDealListCompleted(Me, New LatestDealListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes nine parameters and has no fromSetUp, AllownonStaffCommission or FreeDeals. With
        ''' no element names given, the request and response elements default to
        ''' LatestDealListForSupplier and LatestDealListForSupplierResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LatestDealListForSupplier", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LatestDealListForSupplier(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal iSupplierID As Integer) As System.Data.DataSet
            ' iSupplierID comes last here, while in LatestDealList it follows fromSetUp. The array
            ' must follow this method's own signature.
            Dim results() As Object = Me.Invoke("LatestDealListForSupplier", New Object() {strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, iSupplierID})
            ' A Nothing result passes through the cast as a Nothing DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub LatestDealListForSupplierAsync(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal iSupplierID As Integer)
            Me.LatestDealListForSupplierAsync(strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, iSupplierID, Nothing)
        End Sub
        
        Public Overloads Sub LatestDealListForSupplierAsync(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal iSupplierID As Integer, ByVal userState As Object)
            ' The delegate is created on first use and then shared by every later
            ' LatestDealListForSupplierAsync call.
            If (Me.LatestDealListForSupplierOperationCompleted Is Nothing) Then
                Me.LatestDealListForSupplierOperationCompleted = AddressOf Me.OnLatestDealListForSupplierOperationCompleted
            End If
            ' Sends the same nine values, in the same order, as the blocking call.
            Me.InvokeAsync("LatestDealListForSupplier", New Object() {strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, iSupplierID}, Me.LatestDealListForSupplierOperationCompleted, userState)
        End Sub
        
        Private Sub OnLatestDealListForSupplierOperationCompleted(ByVal arg As Object)
            ' No handler means the supplier result is dropped.
            If (Not (Me.LatestDealListForSupplierCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LatestDealListForSupplierCompleted(Me, New LatestDealListForSupplierCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends ten values: those of the first LatestDealList overload without iSupplierID and
        ''' AllownonStaffCommission, with FreeDeals last.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealDetail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealDetail(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal FreeDeals As Boolean) As System.Data.DataSet
            ' Argument order follows this signature: fromSetUp comes right before FreeDeals.
            Dim results() As Object = Me.Invoke("DealDetail", New Object() {strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, FreeDeals})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub DealDetailAsync(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal FreeDeals As Boolean)
            ' Forwards with a Nothing user state.
            Me.DealDetailAsync(strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, FreeDeals, Nothing)
        End Sub
        
        Public Overloads Sub DealDetailAsync(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal FreeDeals As Boolean, ByVal userState As Object)
            ' The DealDetail callback is stored once and reused.
            If (Me.DealDetailOperationCompleted Is Nothing) Then
                Me.DealDetailOperationCompleted = AddressOf Me.OnDealDetailOperationCompleted
            End If
            ' Same ten values in the same order as DealDetail, with completion routed to
            ' OnDealDetailOperationCompleted.
            Me.InvokeAsync("DealDetail", New Object() {strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, FreeDeals}, Me.DealDetailOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealDetailOperationCompleted(ByVal arg As Object)
            ' No subscriber means the detail result and any error are dropped.
            If (Not (Me.DealDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealDetailCompleted(Me, New DealDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Needs only the dealer code and a deal id, so it is the lightest read in this set.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealList(ByVal strDealerCode As String, ByVal DealID As Integer) As System.Data.DataSet
            ' Two-element array matching the two parameters, in order.
            Dim results() As Object = Me.Invoke("DealList", New Object() {strDealerCode, DealID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub DealListAsync(ByVal strDealerCode As String, ByVal DealID As Integer)
            ' Forwards with a Nothing user state.
            Me.DealListAsync(strDealerCode, DealID, Nothing)
        End Sub
        
        Public Overloads Sub DealListAsync(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal userState As Object)
            If (Me.DealListOperationCompleted Is Nothing) Then
                Me.DealListOperationCompleted = AddressOf Me.OnDealListOperationCompleted
            End If
            ' Completion goes to OnDealListOperationCompleted through the cached delegate.
            Me.InvokeAsync("DealList", New Object() {strDealerCode, DealID}, Me.DealListOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealListOperationCompleted(ByVal arg As Object)
            If (Not (Me.DealListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealListCompleted(Me, New DealListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as DealList, keyed by DealItemID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealItemList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealItemList(ByVal strDealerCode As String, ByVal DealItemID As Integer) As System.Data.DataSet
            ' The DealItemID value fills the second parameter position.
            Dim results() As Object = Me.Invoke("DealItemList", New Object() {strDealerCode, DealItemID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub DealItemListAsync(ByVal strDealerCode As String, ByVal DealItemID As Integer)
            Me.DealItemListAsync(strDealerCode, DealItemID, Nothing)
        End Sub
        
        Public Overloads Sub DealItemListAsync(ByVal strDealerCode As String, ByVal DealItemID As Integer, ByVal userState As Object)
            ' Created on the first DealItemListAsync call and then reused.
            If (Me.DealItemListOperationCompleted Is Nothing) Then
                Me.DealItemListOperationCompleted = AddressOf Me.OnDealItemListOperationCompleted
            End If
            Me.InvokeAsync("DealItemList", New Object() {strDealerCode, DealItemID}, Me.DealItemListOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealItemListOperationCompleted(ByVal arg As Object)
            ' Raises DealItemListCompleted only when a handler is attached.
            If (Not (Me.DealItemListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealItemListCompleted(Me, New DealItemListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape again, keyed by DealChannelID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealChannelList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealChannelList(ByVal strDealerCode As String, ByVal DealChannelID As Integer) As System.Data.DataSet
            ' The DealChannelID value fills the second parameter position.
            Dim results() As Object = Me.Invoke("DealChannelList", New Object() {strDealerCode, DealChannelID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub DealChannelListAsync(ByVal strDealerCode As String, ByVal DealChannelID As Integer)
            Me.DealChannelListAsync(strDealerCode, DealChannelID, Nothing)
        End Sub
        
        Public Overloads Sub DealChannelListAsync(ByVal strDealerCode As String, ByVal DealChannelID As Integer, ByVal userState As Object)
            ' Created on the first DealChannelListAsync call and then reused.
            If (Me.DealChannelListOperationCompleted Is Nothing) Then
                Me.DealChannelListOperationCompleted = AddressOf Me.OnDealChannelListOperationCompleted
            End If
            Me.InvokeAsync("DealChannelList", New Object() {strDealerCode, DealChannelID}, Me.DealChannelListOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealChannelListOperationCompleted(ByVal arg As Object)
            ' No subscriber means the channel result is dropped.
            If (Not (Me.DealChannelListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealChannelListCompleted(Me, New DealChannelListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole DataSet, serialized in full into the request, so the DataSet's size sets
        ''' the message size. Unlike the other two Save operations it returns an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveDeals", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveDeals(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet) As Integer
            Dim results() As Object = Me.Invoke("SaveDeals", New Object() {strDealerCode, ds})
            ' Converting an Object that is Nothing to Integer gives 0 in Visual Basic, so an empty
            ' result reads as 0 rather than throwing.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub SaveDealsAsync(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet)
            ' Forwards with a Nothing user state.
            Me.SaveDealsAsync(strDealerCode, ds, Nothing)
        End Sub
        
        Public Overloads Sub SaveDealsAsync(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet, ByVal userState As Object)
            If (Me.SaveDealsOperationCompleted Is Nothing) Then
                Me.SaveDealsOperationCompleted = AddressOf Me.OnSaveDealsOperationCompleted
            End If
            ' Completion goes to OnSaveDealsOperationCompleted. The DataSet is serialized when the
            ' request is built, not when the call completes.
            Me.InvokeAsync("SaveDeals", New Object() {strDealerCode, ds}, Me.SaveDealsOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveDealsOperationCompleted(ByVal arg As Object)
            ' Without a SaveDealsCompleted handler, a failed save on this path goes unreported.
            If (Not (Me.SaveDealsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveDealsCompleted(Me, New SaveDealsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns Boolean instead of the Integer that SaveDeals returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveDealItems", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveDealItems(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet) As Boolean
            Dim results() As Object = Me.Invoke("SaveDealItems", New Object() {strDealerCode, ds})
            ' A Nothing result converts to False, so callers can't tell it from an explicit False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub SaveDealItemsAsync(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet)
            Me.SaveDealItemsAsync(strDealerCode, ds, Nothing)
        End Sub
        
        Public Overloads Sub SaveDealItemsAsync(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet, ByVal userState As Object)
            ' Created on the first SaveDealItemsAsync call and then reused.
            If (Me.SaveDealItemsOperationCompleted Is Nothing) Then
                Me.SaveDealItemsOperationCompleted = AddressOf Me.OnSaveDealItemsOperationCompleted
            End If
            Me.InvokeAsync("SaveDealItems", New Object() {strDealerCode, ds}, Me.SaveDealItemsOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveDealItemsOperationCompleted(ByVal arg As Object)
            ' Without a handler, a failed item save on this path goes unreported.
            If (Not (Me.SaveDealItemsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveDealItemsCompleted(Me, New SaveDealItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same contract as SaveDealItems, for channels.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveDealChannels", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveDealChannels(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet) As Boolean
            Dim results() As Object = Me.Invoke("SaveDealChannels", New Object() {strDealerCode, ds})
            ' A Nothing result converts to False here as well.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub SaveDealChannelsAsync(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet)
            Me.SaveDealChannelsAsync(strDealerCode, ds, Nothing)
        End Sub
        
        Public Overloads Sub SaveDealChannelsAsync(ByVal strDealerCode As String, ByVal ds As System.Data.DataSet, ByVal userState As Object)
            ' Created on the first SaveDealChannelsAsync call and then reused.
            If (Me.SaveDealChannelsOperationCompleted Is Nothing) Then
                Me.SaveDealChannelsOperationCompleted = AddressOf Me.OnSaveDealChannelsOperationCompleted
            End If
            Me.InvokeAsync("SaveDealChannels", New Object() {strDealerCode, ds}, Me.SaveDealChannelsOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveDealChannelsOperationCompleted(ByVal arg As Object)
            ' Without a handler, a failed channel save on this path goes unreported.
            If (Not (Me.SaveDealChannelsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveDealChannelsCompleted(Me, New SaveDealChannelsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' MessageName LatestDealList1 gives this overload a name of its own within the client
        ''' type, which Invoke and InvokeAsync use to find it. The LatestDealList02 action and
        ''' element names are what the server sees. The two names differ and each serves its own
        ''' lookup, so both must stay in step with their callers.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="LatestDealList1"), _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LatestDealList02", RequestElementName:="LatestDealList02", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="LatestDealList02Response", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function LatestDealList(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal DealsSearchText As String) As <System.Xml.Serialization.XmlElementAttribute("LatestDealList02Result")> System.Data.DataSet
            ' Passing "LatestDealList1" instead of "LatestDealList" makes Invoke serialize against
            ' this DealsSearchText overload. For example, LatestDealList("D1", 5, 0, 0, 0, "",
            ' True, False, False, 0, False, "tyre") binds here because the last argument is a
            ' String, while ending with True binds to the FreeDeals overload.
            Dim results() As Object = Me.Invoke("LatestDealList1", New Object() {strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, iSupplierID, AllownonStaffCommission, DealsSearchText})
            ' The DataSet is read from the LatestDealList02Result element named by the return
            ' attribute.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of the DealsSearchText overload. Its name ties it to
        ''' MessageName LatestDealList1 and to the LatestDealList1Completed event.
        ''' </summary>
        Public Overloads Sub LatestDealList1Async(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal DealsSearchText As String)
            Me.LatestDealList1Async(strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, iSupplierID, AllownonStaffCommission, DealsSearchText, Nothing)
        End Sub
        
        Public Overloads Sub LatestDealList1Async(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal DealsSearchText As String, ByVal userState As Object)
            ' Created on the first LatestDealList1Async call and then reused.
            If (Me.LatestDealList1OperationCompleted Is Nothing) Then
                Me.LatestDealList1OperationCompleted = AddressOf Me.OnLatestDealList1OperationCompleted
            End If
            ' Must use "LatestDealList1" as well. The plain name would send a FreeDeals Boolean
            ' slot where this overload has a search string.
            Me.InvokeAsync("LatestDealList1", New Object() {strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, iSupplierID, AllownonStaffCommission, DealsSearchText}, Me.LatestDealList1OperationCompleted, userState)
        End Sub
        
        Private Sub OnLatestDealList1OperationCompleted(ByVal arg As Object)
            ' No subscriber means the search result is dropped.
            If (Not (Me.LatestDealList1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises LatestDealList1Completed, not LatestDealListCompleted, so handlers of the
                ' first overload never see search results.
                RaiseEvent LatestDealList1Completed(Me, New LatestDealList1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' MessageName LatestDealList2 names this thirteen-parameter overload inside the client
        ''' type. The SOAP action and the LatestDealList_1 element names are what go over the wire.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="LatestDealList2"), _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LatestDealList_1", RequestElementName:="LatestDealList_1", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="LatestDealList_1Response", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function LatestDealList(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal FreeDeals As Boolean, ByVal conDefID As Integer) As <System.Xml.Serialization.XmlElementAttribute("LatestDealList_1Result")> System.Data.DataSet
            ' Thirteen values with conDefID last. The name "LatestDealList2" is what selects this
            ' overload, because the plain name resolves to the twelve-parameter FreeDeals version.
            Dim results() As Object = Me.Invoke("LatestDealList2", New Object() {strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, iSupplierID, AllownonStaffCommission, FreeDeals, conDefID})
            ' The DataSet comes from the LatestDealList_1Result element. A Nothing result passes
            ' through as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub LatestDealList2Async(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal FreeDeals As Boolean, ByVal conDefID As Integer)
            ' Forwards with a Nothing user state, adding conDefID to the twelve values of the
            ' first overload.
            Me.LatestDealList2Async(strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, iSupplierID, AllownonStaffCommission, FreeDeals, conDefID, Nothing)
        End Sub
        
        Public Overloads Sub LatestDealList2Async(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal FreeDeals As Boolean, ByVal conDefID As Integer, ByVal userState As Object)
            ' The callback is created once and then shared by every later LatestDealList2Async
            ' call.
            If (Me.LatestDealList2OperationCompleted Is Nothing) Then
                Me.LatestDealList2OperationCompleted = AddressOf Me.OnLatestDealList2OperationCompleted
            End If
            ' Completion arrives through the cached LatestDealList2OperationCompleted delegate,
            ' carrying the given userState.
            Me.InvokeAsync("LatestDealList2", New Object() {strDealerCode, DealID, NetworkID, ChannelID, DealChannelID, ChannelIDList, Active, UseDealerPriceToCost, fromSetUp, iSupplierID, AllownonStaffCommission, FreeDeals, conDefID}, Me.LatestDealList2OperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
