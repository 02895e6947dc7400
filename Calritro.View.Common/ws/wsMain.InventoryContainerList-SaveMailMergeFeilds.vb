' Client-side proxy calls for a SOAP web service, added to the wsMain partial class so that each
' remote operation can be called either blocking or asynchronously. Each synchronous function
' packs its arguments into an object array in declared order, hands them to Invoke, which sends a
' wrapped document-literal request, and casts the first reply value to the return type. Each pair
' of Async overloads caches a completion callback in a per-operation field on first use and starts
' InvokeAsync with it. The matching private On...OperationCompleted handler then turns the base
' class's InvokeCompletedEventArgs into a typed event for subscribers. The callback fields and
' events belong to the proxy instance, so every request of one operation on that instance reports
' through the same event, and userState is what tells concurrent requests apart.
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
        ''' Completion callback that the base class runs when a CheckInventoryContainer request
        ''' started with InvokeAsync finishes; the argument arrives typed as Object because the
        ''' callback delegate takes a single Object parameter.
        ''' </summary>
        Private Sub OnCheckInventoryContainerOperationCompleted(ByVal arg As Object)
            ' CheckInventoryContainerCompletedEvent is the hidden backing delegate of the
            ' CheckInventoryContainerCompleted event, which is Nothing while no handler is
            ' attached, so with no subscribers the result is dropped without building the typed
            ' arguments.
            If (Not (Me.CheckInventoryContainerCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs to callbacks it starts; any
                ' other object passed in here would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the deserialized reply values and Error holds any exception from
                ' the call, so a subscriber should check Error and Cancelled before reading a
                ' result from the typed arguments.
                RaiseEvent CheckInventoryContainerCompleted(Me, New CheckInventoryContainerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InventoryContainerList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryContainerList(ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal iLocationID As Integer, ByVal iIsActive As Integer, ByVal iContainerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds the SOAP metadata by this name string and matches the array to the
            ' declared parameters by position, so the string must equal the method's own name and
            ' the array must keep the parameter order; with the wrapped literal style each
            ' parameter name also becomes an XML element name, so renaming a parameter changes the
            ' message the server receives.
            Dim results() As Object = Me.Invoke("InventoryContainerList", New Object() {iSiteID, iProductID, iLocationID, iIsActive, iContainerID, strDealerCode})
            ' results(0) is the deserialized return value; a reply without a DataSet gives Nothing
            ' here, and a SOAP fault is raised as an exception by Invoke before this line runs.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InventoryContainerListAsync(ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal iLocationID As Integer, ByVal iIsActive As Integer, ByVal iContainerID As Integer, ByVal strDealerCode As String)
            ' Starts the call with no userState, so the completion event reports UserState as
            ' Nothing and calls made through this overload cannot be told apart from one another.
            Me.InventoryContainerListAsync(iSiteID, iProductID, iLocationID, iIsActive, iContainerID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InventoryContainerListAsync(ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal iLocationID As Integer, ByVal iIsActive As Integer, ByVal iContainerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call and reused afterwards, so
            ' every InventoryContainerList request on this instance reports through the same
            ' handler.
            If (Me.InventoryContainerListOperationCompleted Is Nothing) Then
                Me.InventoryContainerListOperationCompleted = AddressOf Me.OnInventoryContainerListOperationCompleted
            End If
            ' Returns at once without waiting for the reply; userState travels with the request
            ' and comes back unchanged as UserState in the completion arguments.
            Me.InvokeAsync("InventoryContainerList", New Object() {iSiteID, iProductID, iLocationID, iIsActive, iContainerID, strDealerCode}, Me.InventoryContainerListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an InventoryContainerList request ends, whether it succeeded, failed or was
        ''' cancelled, and forwards the outcome to InventoryContainerListCompleted subscribers.
        ''' </summary>
        Private Sub OnInventoryContainerListOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when nothing is subscribed to
            ' InventoryContainerListCompleted.
            If (Not (Me.InventoryContainerListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet stays inside Results; the typed event arguments receive the whole
                ' array along with the error, cancel flag and caller's state.
                RaiseEvent InventoryContainerListCompleted(Me, New InventoryContainerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListPriceHistory", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListPriceHistory(ByVal iProductID As Integer, ByVal iDealerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The three values become child elements of a ListPriceHistory wrapper element in the
            ' service namespace, in the order listed here.
            Dim results() As Object = Me.Invoke("ListPriceHistory", New Object() {iProductID, iDealerID, strDealerCode})
            ' A reply without a DataSet gives Nothing, so callers should check for Nothing before
            ' reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListPriceHistoryAsync(ByVal iProductID As Integer, ByVal iDealerID As Integer, ByVal strDealerCode As String)
            ' Same call with userState set to Nothing.
            Me.ListPriceHistoryAsync(iProductID, iDealerID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListPriceHistoryAsync(ByVal iProductID As Integer, ByVal iDealerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Caches the callback delegate on first use; later calls skip this assignment and
            ' reuse the stored one.
            If (Me.ListPriceHistoryOperationCompleted Is Nothing) Then
                Me.ListPriceHistoryOperationCompleted = AddressOf Me.OnListPriceHistoryOperationCompleted
            End If
            ' Non-blocking form of ListPriceHistory; the outcome arrives later through
            ' OnListPriceHistoryOperationCompleted.
            Me.InvokeAsync("ListPriceHistory", New Object() {iProductID, iDealerID, strDealerCode}, Me.ListPriceHistoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards a finished ListPriceHistory request to ListPriceHistoryCompleted subscribers,
        ''' doing nothing when there are none.
        ''' </summary>
        Private Sub OnListPriceHistoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListPriceHistoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through as received, so a failed call still
                ' raises the event and subscribers must check Error themselves.
                RaiseEvent ListPriceHistoryCompleted(Me, New ListPriceHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSiteContainerListForGRN", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSiteContainerListForGRN(ByVal SupplierID As Integer, ByVal ProductID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' These parameter names start with a capital letter and have no type prefix; because
            ' they become element names they must keep this exact spelling to match what the
            ' service expects.
            Dim results() As Object = Me.Invoke("ProductSiteContainerListForGRN", New Object() {SupplierID, ProductID, SiteID, strDealerCode})
            ' Cast of the first reply value; Nothing when the reply carries no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSiteContainerListForGRNAsync(ByVal SupplierID As Integer, ByVal ProductID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String)
            ' Overload without userState, passing Nothing so that UserState is Nothing in the
            ' completion event.
            Me.ProductSiteContainerListForGRNAsync(SupplierID, ProductID, SiteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSiteContainerListForGRNAsync(ByVal SupplierID As Integer, ByVal ProductID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily sets up the shared completion callback for this operation.
            If (Me.ProductSiteContainerListForGRNOperationCompleted Is Nothing) Then
                Me.ProductSiteContainerListForGRNOperationCompleted = AddressOf Me.OnProductSiteContainerListForGRNOperationCompleted
            End If
            ' Four arguments in the same order as the synchronous call; the completion callback
            ' fires once the reply or an error arrives.
            Me.InvokeAsync("ProductSiteContainerListForGRN", New Object() {SupplierID, ProductID, SiteID, strDealerCode}, Me.ProductSiteContainerListForGRNOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards a finished ProductSiteContainerListForGRN request to its typed event when at
        ''' least one handler is attached.
        ''' </summary>
        Private Sub OnProductSiteContainerListForGRNOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductSiteContainerListForGRNCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments carry the raw Results array along with the error, cancel
                ' flag and caller's state.
                RaiseEvent ProductSiteContainerListForGRNCompleted(Me, New ProductSiteContainerListForGRNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ItemReceivingMapFieldsList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ItemReceivingMapFieldsList(ByVal strDealerCode As String) As System.Data.DataSet
            ' The one-element array holds only the dealer code, which every operation here takes
            ' as its last argument.
            Dim results() As Object = Me.Invoke("ItemReceivingMapFieldsList", New Object() {strDealerCode})
            ' Nothing if the reply has no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ItemReceivingMapFieldsListAsync(ByVal strDealerCode As String)
            ' Delegates to the userState overload with Nothing.
            Me.ItemReceivingMapFieldsListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ItemReceivingMapFieldsListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is built once per instance and kept for later calls.
            If (Me.ItemReceivingMapFieldsListOperationCompleted Is Nothing) Then
                Me.ItemReceivingMapFieldsListOperationCompleted = AddressOf Me.OnItemReceivingMapFieldsListOperationCompleted
            End If
            ' Starts the request and returns at once; the result arrives through
            ' OnItemReceivingMapFieldsListOperationCompleted.
            Me.InvokeAsync("ItemReceivingMapFieldsList", New Object() {strDealerCode}, Me.ItemReceivingMapFieldsListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class completion data into
        ''' ItemReceivingMapFieldsListCompletedEventArgs for subscribers.
        ''' </summary>
        Private Sub OnItemReceivingMapFieldsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ItemReceivingMapFieldsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ItemReceivingMapFieldsListCompleted(Me, New ItemReceivingMapFieldsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveCustomerAudio", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveCustomerAudio(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Integer
            ' The DataSet passed in is serialized into the request body as XML, so the message
            ' grows with the number of rows it holds.
            Dim results() As Object = Me.Invoke("SaveCustomerAudio", New Object() {dsChanges, strDealerCode})
            ' CType(Nothing, Integer) gives 0, so a reply with no value cannot be told apart from
            ' a real 0 returned by the service.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveCustomerAudioAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Starts SaveCustomerAudio with no userState.
            Me.SaveCustomerAudioAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveCustomerAudioAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the completion delegate only on the first asynchronous save and reuses it
            ' for later ones.
            If (Me.SaveCustomerAudioOperationCompleted Is Nothing) Then
                Me.SaveCustomerAudioOperationCompleted = AddressOf Me.OnSaveCustomerAudioOperationCompleted
            End If
            ' Passes the DataSet by reference into the argument array; it is serialized when the
            ' request is written, so the caller should not change it while the call is in flight.
            Me.InvokeAsync("SaveCustomerAudio", New Object() {dsChanges, strDealerCode}, Me.SaveCustomerAudioOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a SaveCustomerAudio request ends and raises SaveCustomerAudioCompleted with
        ''' its outcome.
        ''' </summary>
        Private Sub OnSaveCustomerAudioOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveCustomerAudioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer result stays boxed inside Results; the typed arguments decide how it
                ' is exposed.
                RaiseEvent SaveCustomerAudioCompleted(Me, New SaveCustomerAudioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveSaleAndCustomerAudio", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveSaleAndCustomerAudio(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Integer
            ' Same shape as SaveCustomerAudio, but routed to a separate remote operation under its
            ' own action URI.
            Dim results() As Object = Me.Invoke("SaveSaleAndCustomerAudio", New Object() {dsChanges, strDealerCode})
            ' 0 when the reply carries no value, for the same reason as in SaveCustomerAudio.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveSaleAndCustomerAudioAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Overload with Nothing as userState.
            Me.SaveSaleAndCustomerAudioAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveSaleAndCustomerAudioAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Sets up the shared callback for SaveSaleAndCustomerAudio on first use.
            If (Me.SaveSaleAndCustomerAudioOperationCompleted Is Nothing) Then
                Me.SaveSaleAndCustomerAudioOperationCompleted = AddressOf Me.OnSaveSaleAndCustomerAudioOperationCompleted
            End If
            ' Non-blocking call; errors are not thrown here but reported through Error in the
            ' completion event.
            Me.InvokeAsync("SaveSaleAndCustomerAudio", New Object() {dsChanges, strDealerCode}, Me.SaveSaleAndCustomerAudioOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards a finished SaveSaleAndCustomerAudio call to subscribers, if there are any.
        ''' </summary>
        Private Sub OnSaveSaleAndCustomerAudioOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveSaleAndCustomerAudioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments receive the Results array with the error, cancel flag and
                ' caller's state.
                RaiseEvent SaveSaleAndCustomerAudioCompleted(Me, New SaveSaleAndCustomerAudioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveSaleAudioOnly", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveSaleAudioOnly(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' Unlike the two other audio saves, this operation replies with a Boolean instead of
            ' an Integer.
            Dim results() As Object = Me.Invoke("SaveSaleAudioOnly", New Object() {dsChanges, strDealerCode})
            ' CType(Nothing, Boolean) gives False, so a reply with no value reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveSaleAudioOnlyAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards to the overload below with userState set to Nothing.
            Me.SaveSaleAudioOnlyAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveSaleAudioOnlyAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created once and reused for every later asynchronous
            ' call.
            If (Me.SaveSaleAudioOnlyOperationCompleted Is Nothing) Then
                Me.SaveSaleAudioOnlyOperationCompleted = AddressOf Me.OnSaveSaleAudioOnlyOperationCompleted
            End If
            ' Returns at once; the Boolean result is delivered through SaveSaleAudioOnlyCompleted.
            Me.InvokeAsync("SaveSaleAudioOnly", New Object() {dsChanges, strDealerCode}, Me.SaveSaleAudioOnlyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class completion data into SaveSaleAudioOnlyCompletedEventArgs.
        ''' </summary>
        Private Sub OnSaveSaleAudioOnlyOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveSaleAudioOnlyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised for success, failure and cancellation alike.
                RaiseEvent SaveSaleAudioOnlyCompleted(Me, New SaveSaleAudioOnlyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListAudio", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListAudio(ByVal iAudioID As Integer, ByVal iCustomerID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' All five values are sent as given; iSearchType is a plain integer and this side does
            ' no range or consistency checks on it or on the IDs.
            Dim results() As Object = Me.Invoke("ListAudio", New Object() {iAudioID, iCustomerID, iSaleOrderID, iSearchType, strDealerCode})
            ' Nothing if the reply carries no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListAudioAsync(ByVal iAudioID As Integer, ByVal iCustomerID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal strDealerCode As String)
            ' Overload without userState.
            Me.ListAudioAsync(iAudioID, iCustomerID, iSaleOrderID, iSearchType, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListAudioAsync(ByVal iAudioID As Integer, ByVal iCustomerID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback for ListAudio is built once per instance.
            If (Me.ListAudioOperationCompleted Is Nothing) Then
                Me.ListAudioOperationCompleted = AddressOf Me.OnListAudioOperationCompleted
            End If
            ' The argument order must stay the same as in ListAudio, since the base class matches
            ' values to parameters by position.
            Me.InvokeAsync("ListAudio", New Object() {iAudioID, iCustomerID, iSaleOrderID, iSearchType, strDealerCode}, Me.ListAudioOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a ListAudio request ends and passes the outcome to ListAudioCompleted
        ''' subscribers.
        ''' </summary>
        Private Sub OnListAudioOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListAudioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive Results, Error, Cancelled and UserState exactly as the base
                ' class reported them.
                RaiseEvent ListAudioCompleted(Me, New ListAudioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListCustomerAudio", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListCustomerAudio(ByVal iCustomerAudioID As Integer, ByVal iCustomerID As Integer, ByVal iAudioID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Four values in declared order inside a ListCustomerAudio wrapper element.
            Dim results() As Object = Me.Invoke("ListCustomerAudio", New Object() {iCustomerAudioID, iCustomerID, iAudioID, strDealerCode})
            ' Nothing if the reply has no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListCustomerAudioAsync(ByVal iCustomerAudioID As Integer, ByVal iCustomerID As Integer, ByVal iAudioID As Integer, ByVal strDealerCode As String)
            ' Starts the call with Nothing as userState.
            Me.ListCustomerAudioAsync(iCustomerAudioID, iCustomerID, iAudioID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListCustomerAudioAsync(ByVal iCustomerAudioID As Integer, ByVal iCustomerID As Integer, ByVal iAudioID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the shared completion delegate for this operation.
            If (Me.ListCustomerAudioOperationCompleted Is Nothing) Then
                Me.ListCustomerAudioOperationCompleted = AddressOf Me.OnListCustomerAudioOperationCompleted
            End If
            ' Non-blocking form; the DataSet reply is delivered through
            ' ListCustomerAudioCompleted.
            Me.InvokeAsync("ListCustomerAudio", New Object() {iCustomerAudioID, iCustomerID, iAudioID, strDealerCode}, Me.ListCustomerAudioOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards a finished ListCustomerAudio request, doing nothing when nobody is subscribed.
        ''' </summary>
        Private Sub OnListCustomerAudioOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListCustomerAudioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments wrap the raw Results array.
                RaiseEvent ListCustomerAudioCompleted(Me, New ListCustomerAudioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListSaleAudio", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListSaleAudio(ByVal iSaleAudioID As Integer, ByVal iSaleOrderID As Integer, ByVal iAudioID As Integer, ByVal iCustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Here the sale order ID comes before the audio ID, unlike ListAudio, so callers must
            ' follow this method's own order.
            Dim results() As Object = Me.Invoke("ListSaleAudio", New Object() {iSaleAudioID, iSaleOrderID, iAudioID, iCustomerID, strDealerCode})
            ' Nothing if the reply carries no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListSaleAudioAsync(ByVal iSaleAudioID As Integer, ByVal iSaleOrderID As Integer, ByVal iAudioID As Integer, ByVal iCustomerID As Integer, ByVal strDealerCode As String)
            ' Overload with Nothing as userState.
            Me.ListSaleAudioAsync(iSaleAudioID, iSaleOrderID, iAudioID, iCustomerID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListSaleAudioAsync(ByVal iSaleAudioID As Integer, ByVal iSaleOrderID As Integer, ByVal iAudioID As Integer, ByVal iCustomerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is cached after the first call.
            If (Me.ListSaleAudioOperationCompleted Is Nothing) Then
                Me.ListSaleAudioOperationCompleted = AddressOf Me.OnListSaleAudioOperationCompleted
            End If
            ' Starts the request and returns at once; the argument order matches ListSaleAudio.
            Me.InvokeAsync("ListSaleAudio", New Object() {iSaleAudioID, iSaleOrderID, iAudioID, iCustomerID, strDealerCode}, Me.ListSaleAudioOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts a finished ListSaleAudio call into ListSaleAudioCompleted for subscribers.
        ''' </summary>
        Private Sub OnListSaleAudioOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListSaleAudioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set instead of an exception being thrown, so handlers must check it
                ' before using the result.
                RaiseEvent ListSaleAudioCompleted(Me, New ListSaleAudioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveMailMergeDocument", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveMailMergeDocument(ByVal sTemplateName As String, ByVal sDescription As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bDocument() As Byte, ByVal iDocLength As Integer, ByVal intMailMergeTypeID As Integer, ByVal intChannelID As Integer, ByVal intCustomerTypeID As Integer, ByVal strDealerCode As String) As Integer
            ' The XmlElement attribute on bDocument sends the bytes as base64 text, which takes
            ' four characters for every three bytes, so a 3000-byte document becomes 4000
            ' characters in the message; iDocLength is sent as a separate value and is not
            ' compared with bDocument.Length here.
            Dim results() As Object = Me.Invoke("SaveMailMergeDocument", New Object() {sTemplateName, sDescription, bDocument, iDocLength, intMailMergeTypeID, intChannelID, intCustomerTypeID, strDealerCode})
            ' 0 when the reply carries no value.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveMailMergeDocumentAsync(ByVal sTemplateName As String, ByVal sDescription As String, ByVal bDocument() As Byte, ByVal iDocLength As Integer, ByVal intMailMergeTypeID As Integer, ByVal intChannelID As Integer, ByVal intCustomerTypeID As Integer, ByVal strDealerCode As String)
            ' The Async overloads have no base64 attribute of their own, but InvokeAsync looks up
            ' the synchronous method's metadata by name, so the same encoding applies.
            Me.SaveMailMergeDocumentAsync(sTemplateName, sDescription, bDocument, iDocLength, intMailMergeTypeID, intChannelID, intCustomerTypeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveMailMergeDocumentAsync(ByVal sTemplateName As String, ByVal sDescription As String, ByVal bDocument() As Byte, ByVal iDocLength As Integer, ByVal intMailMergeTypeID As Integer, ByVal intChannelID As Integer, ByVal intCustomerTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created on first use and reused afterwards.
            If (Me.SaveMailMergeDocumentOperationCompleted Is Nothing) Then
                Me.SaveMailMergeDocumentOperationCompleted = AddressOf Me.OnSaveMailMergeDocumentOperationCompleted
            End If
            ' The byte array is serialized when the request is written, so the caller should leave
            ' it unchanged until the completion event fires.
            Me.InvokeAsync("SaveMailMergeDocument", New Object() {sTemplateName, sDescription, bDocument, iDocLength, intMailMergeTypeID, intChannelID, intCustomerTypeID, strDealerCode}, Me.SaveMailMergeDocumentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SaveMailMergeDocumentCompleted with the outcome of a finished request, if anyone
        ''' is subscribed.
        ''' </summary>
        Private Sub OnSaveMailMergeDocumentOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveMailMergeDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer result stays boxed in Results for the typed arguments to expose.
                RaiseEvent SaveMailMergeDocumentCompleted(Me, New SaveMailMergeDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveMailMergeFeilds", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveMailMergeFeilds(ByVal dDataTable As System.Data.DataSet, ByVal iTemplateID As Integer, ByVal strDealerCode As String) As Integer
            ' Despite its name, dDataTable is a whole DataSet and is serialized as one; the name
            ' string, the action URI and the method name must all stay identical with this exact
            ' spelling, because Invoke finds the metadata by this string.
            Dim results() As Object = Me.Invoke("SaveMailMergeFeilds", New Object() {dDataTable, iTemplateID, strDealerCode})
            ' CType(Nothing, Integer) gives 0 when the reply carries no value.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveMailMergeFeildsAsync(ByVal dDataTable As System.Data.DataSet, ByVal iTemplateID As Integer, ByVal strDealerCode As String)
            ' Forwards to the overload below with userState set to Nothing.
            Me.SaveMailMergeFeildsAsync(dDataTable, iTemplateID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveMailMergeFeildsAsync(ByVal dDataTable As System.Data.DataSet, ByVal iTemplateID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Stores the completion callback on the first asynchronous call so that later calls
            ' reuse it.
            If (Me.SaveMailMergeFeildsOperationCompleted Is Nothing) Then
                Me.SaveMailMergeFeildsOperationCompleted = AddressOf Me.OnSaveMailMergeFeildsOperationCompleted
            End If
            ' Starts the save without blocking; the base class calls
            ' OnSaveMailMergeFeildsOperationCompleted with an InvokeCompletedEventArgs once the
            ' reply or an error arrives.
            Me.InvokeAsync("SaveMailMergeFeilds", New Object() {dDataTable, iTemplateID, strDealerCode}, Me.SaveMailMergeFeildsOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
