' Sends despatch, delivery and tracking requests to a SOAP web service and returns the replies, as
' one part of the partial wsMain client proxy. Each remote operation has a blocking function that
' packs its arguments, in declared order, into an object array for Invoke and casts the first
' result element to the return type. Each operation also has two Async overloads. They lazily
' create a completion delegate, start InvokeAsync, and later reach a private handler that unwraps
' the InvokeCompletedEventArgs and raises the matching Completed event only when a handler is
' attached. With Option Strict Off, implicit narrowing conversions and late binding are allowed
' everywhere in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Runs when an asynchronous SaleOrderDataListForDespatch call finishes.
        ''' SaleOrderDataListForDespatchCompletedEvent is the hidden delegate field that Visual
        ''' Basic creates for the event, so it is Nothing while no handler is attached. In that case
        ''' the reply, any error and any cancellation are all dropped without notice.
        ''' </summary>
        Private Sub OnSaleOrderDataListForDespatchOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderDataListForDespatchCompletedEvent) Is Nothing) Then
                ' arg is typed as Object because InvokeAsync takes a SendOrPostCallback. The cast
                ' recovers the Results, Error, Cancelled and UserState values that the base class
                ' collected for this call.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values go to the event-args constructor in the same order. Me is the
                ' sender, so a handler shared by several proxy instances can tell which one
                ' finished.
                RaiseEvent SaleOrderDataListForDespatchCompleted(Me, New SaleOrderDataListForDespatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP header is read from the member named cCalritroAuthenticationValue at the moment
        ''' of each call. Whatever that member holds then is what travels. The same attribute on the
        ''' other methods works the same way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchLoadLookups", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchLoadLookups(ByVal blInitial As Boolean, ByVal iSaleID As Integer, ByVal dsSaleLocal As System.Data.DataSet, ByVal sFilter As String, ByVal iStockSiteID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke looks up the operation's metadata by this name string, so the string must
            ' stay identical to the function name. Values are bound to parameters by position, so
            ' the array order must follow the parameter list. For example,
            ' DespatchLoadLookups(True, 42, ds, "x", 3, "D1") sends blInitial=True, iSaleID=42,
            ' iStockSiteID=3, and so on. The call blocks until the reply arrives and throws a
            ' SoapException when the service returns a fault.
            Dim results() As Object = Me.Invoke("DespatchLoadLookups", New Object() {blInitial, iSaleID, dsSaleLocal, sFilter, iStockSiteID, strDealerCode})
            ' results(0) holds the return value. Because of the base64Binary mapping, the reply
            ' element carries base64 text that the serializer has already decoded into a byte
            ' array, so the cast only retypes it.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state. Completions of overlapping calls started through this
        ''' overload therefore cannot be told apart by UserState.
        ''' </summary>
        Public Overloads Sub DespatchLoadLookupsAsync(ByVal blInitial As Boolean, ByVal iSaleID As Integer, ByVal dsSaleLocal As System.Data.DataSet, ByVal sFilter As String, ByVal iStockSiteID As Integer, ByVal strDealerCode As String)
            Me.DespatchLoadLookupsAsync(blInitial, iSaleID, dsSaleLocal, sFilter, iStockSiteID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState given here comes back unchanged in the completed event args. It is also
        ''' the key that the base class's CancelAsync uses to find this call.
        ''' </summary>
        Public Overloads Sub DespatchLoadLookupsAsync(ByVal blInitial As Boolean, ByVal iSaleID As Integer, ByVal dsSaleLocal As System.Data.DataSet, ByVal sFilter As String, ByVal iStockSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is built on the first asynchronous call and then kept in the field.
            ' Every later call of this operation reuses the same callback instead of allocating a
            ' new one.
            If (Me.DespatchLoadLookupsOperationCompleted Is Nothing) Then
                Me.DespatchLoadLookupsOperationCompleted = AddressOf Me.OnDespatchLoadLookupsOperationCompleted
            End If
            ' Returns at once without waiting for the service. The reply comes back later through
            ' OnDespatchLoadLookupsOperationCompleted, which is posted to the synchronization
            ' context captured when the call started; in a UI application that is the UI thread.
            Me.InvokeAsync("DespatchLoadLookups", New Object() {blInitial, iSaleID, dsSaleLocal, sFilter, iStockSiteID, strDealerCode}, Me.DespatchLoadLookupsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the finished DespatchLoadLookups call from the base class and forwards it as
        ''' the public DespatchLoadLookupsCompleted event.
        ''' </summary>
        Private Sub OnDespatchLoadLookupsOperationCompleted(ByVal arg As Object)
            ' If nothing is subscribed to DespatchLoadLookupsCompleted, the returned bytes are
            ' discarded and an error from the service is never surfaced.
            If (Not (Me.DespatchLoadLookupsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is handed on as the whole array. Element 0 is the byte array that the
                ' synchronous version would have returned.
                RaiseEvent DespatchLoadLookupsCompleted(Me, New DespatchLoadLookupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Carries the authentication header, like DespatchLoadLookups. The action URI is split
        ''' into two string pieces joined with &amp;, and the joined text must match the service's
        ''' action exactly or the request is rejected.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchLoadLookupsInventoryListBySaleO"& _ 
            "rderIDGetNextReference", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReference(ByVal blInitial As Boolean, ByVal iSaleID As Integer, ByVal dsSaleLocal As System.Data.DataSet, ByVal sFilter As String, ByVal iStockSiteID As Integer, ByVal SiteID As Integer, ByVal iFulfillmentSiteID As Integer, ByVal WorkStationID As Integer, ByVal ObjectTypeID As Integer, ByVal strDealerCode As String) As Object()
            ' Ten values are sent in parameter order. SiteID, iFulfillmentSiteID, WorkStationID
            ' and ObjectTypeID sit between iStockSiteID and strDealerCode, so adding or moving a
            ' parameter means changing this array at the same position.
            Dim results() As Object = Me.Invoke("DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReference", New Object() {blInitial, iSaleID, dsSaleLocal, sFilter, iStockSiteID, SiteID, iFulfillmentSiteID, WorkStationID, ObjectTypeID, strDealerCode})
            ' The reply is an array of objects, not bytes. Each element has whatever type the XML
            ' serializer produced, so callers must check and cast each element themselves.
            Return CType(results(0),Object())
        End Function
        
        ''' <summary>
        ''' Forwards to the overload below with Nothing as the user state, so all work happens in
        ''' one place.
        ''' </summary>
        Public Overloads Sub DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceAsync(ByVal blInitial As Boolean, ByVal iSaleID As Integer, ByVal dsSaleLocal As System.Data.DataSet, ByVal sFilter As String, ByVal iStockSiteID As Integer, ByVal SiteID As Integer, ByVal iFulfillmentSiteID As Integer, ByVal WorkStationID As Integer, ByVal ObjectTypeID As Integer, ByVal strDealerCode As String)
            Me.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceAsync(blInitial, iSaleID, dsSaleLocal, sFilter, iStockSiteID, SiteID, iFulfillmentSiteID, WorkStationID, ObjectTypeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the same ten values as the blocking version, plus a userState token that is
        ''' returned with the completion.
        ''' </summary>
        Public Overloads Sub DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceAsync(ByVal blInitial As Boolean, ByVal iSaleID As Integer, ByVal dsSaleLocal As System.Data.DataSet, ByVal sFilter As String, ByVal iStockSiteID As Integer, ByVal SiteID As Integer, ByVal iFulfillmentSiteID As Integer, ByVal WorkStationID As Integer, ByVal ObjectTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate for this operation is created once, on the first
            ' asynchronous call, and is reused afterwards.
            If (Me.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceOperationCompleted Is Nothing) Then
                Me.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceOperationCompleted = AddressOf Me.OnDespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceOperationCompleted
            End If
            ' The argument array here must stay in step with the one in the blocking function,
            ' because both are matched against the same service operation.
            Me.InvokeAsync("DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReference", New Object() {blInitial, iSaleID, dsSaleLocal, sFilter, iStockSiteID, SiteID, iFulfillmentSiteID, WorkStationID, ObjectTypeID, strDealerCode}, Me.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the finished GetNextReference call to subscribers of its Completed event.
        ''' </summary>
        Private Sub OnDespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the object array and any error are dropped.
            If (Not (Me.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args receive the raw Results array, whose element 0 is the object
                ' array that the blocking version returns.
                RaiseEvent DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceCompleted(Me, New DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the authentication header. The action string is joined from two pieces, and the
        ''' joined text must equal the service's action name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerListAllDeliveryMethodWithLabelP"& _ 
            "rinterList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerListAllDeliveryMethodWithLabelPrinterList(ByVal CustomerID As Integer, ByVal DeliveryMethodID As Integer, ByVal WorkStationID As Integer, ByVal strDealerCode As String) As Object()
            ' Sends four values: CustomerID, DeliveryMethodID, WorkStationID and strDealerCode, in
            ' that order. For example, (7, 2, 15, "D1") binds 7 to CustomerID and 15 to
            ' WorkStationID.
            Dim results() As Object = Me.Invoke("CustomerListAllDeliveryMethodWithLabelPrinterList", New Object() {CustomerID, DeliveryMethodID, WorkStationID, strDealerCode})
            ' As with the other object-array operations, the element types are set by the
            ' serializer and not by this proxy.
            Return CType(results(0),Object())
        End Function
        
        ''' <summary>
        ''' Starts the customer delivery-method lookup with no user state.
        ''' </summary>
        Public Overloads Sub CustomerListAllDeliveryMethodWithLabelPrinterListAsync(ByVal CustomerID As Integer, ByVal DeliveryMethodID As Integer, ByVal WorkStationID As Integer, ByVal strDealerCode As String)
            Me.CustomerListAllDeliveryMethodWithLabelPrinterListAsync(CustomerID, DeliveryMethodID, WorkStationID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lets the caller pass a userState so that overlapping lookups for different customers can
        ''' be told apart when they complete.
        ''' </summary>
        Public Overloads Sub CustomerListAllDeliveryMethodWithLabelPrinterListAsync(ByVal CustomerID As Integer, ByVal DeliveryMethodID As Integer, ByVal WorkStationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is cached in the field, so repeated lookups share one callback.
            If (Me.CustomerListAllDeliveryMethodWithLabelPrinterListOperationCompleted Is Nothing) Then
                Me.CustomerListAllDeliveryMethodWithLabelPrinterListOperationCompleted = AddressOf Me.OnCustomerListAllDeliveryMethodWithLabelPrinterListOperationCompleted
            End If
            ' Returns immediately. The reply arrives later through the handler below.
            Me.InvokeAsync("CustomerListAllDeliveryMethodWithLabelPrinterList", New Object() {CustomerID, DeliveryMethodID, WorkStationID, strDealerCode}, Me.CustomerListAllDeliveryMethodWithLabelPrinterListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the customer delivery-method lookup finishes.
        ''' </summary>
        Private Sub OnCustomerListAllDeliveryMethodWithLabelPrinterListOperationCompleted(ByVal arg As Object)
            ' Checks the hidden event field, so that nothing is raised while no handler is
            ' attached.
            If (Not (Me.CustomerListAllDeliveryMethodWithLabelPrinterListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender is this proxy, and the event args carry the raw results together with
                ' the error and cancellation state.
                RaiseEvent CustomerListAllDeliveryMethodWithLabelPrinterListCompleted(Me, New CustomerListAllDeliveryMethodWithLabelPrinterListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the authentication header and takes only two arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleDespatchLookupList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleDespatchLookupList(ByVal strDealerCode As String, ByVal WorkStationID As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Unlike most operations here, strDealerCode comes first and WorkStationID second.
            ' Swapping them in this array would bind each value to the wrong parameter.
            Dim results() As Object = Me.Invoke("SaleDespatchLookupList", New Object() {strDealerCode, WorkStationID})
            ' The byte array is already base64-decoded by the serializer.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Starts the lookup-list request with no user state.
        ''' </summary>
        Public Overloads Sub SaleDespatchLookupListAsync(ByVal strDealerCode As String, ByVal WorkStationID As Integer)
            Me.SaleDespatchLookupListAsync(strDealerCode, WorkStationID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps the same argument order as the blocking call, with strDealerCode first.
        ''' </summary>
        Public Overloads Sub SaleDespatchLookupListAsync(ByVal strDealerCode As String, ByVal WorkStationID As Integer, ByVal userState As Object)
            ' The callback is built on the first use only.
            If (Me.SaleDespatchLookupListOperationCompleted Is Nothing) Then
                Me.SaleDespatchLookupListOperationCompleted = AddressOf Me.OnSaleDespatchLookupListOperationCompleted
            End If
            ' Starts the request and returns at once.
            Me.InvokeAsync("SaleDespatchLookupList", New Object() {strDealerCode, WorkStationID}, Me.SaleDespatchLookupListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the finished lookup-list call to SaleDespatchLookupListCompleted.
        ''' </summary>
        Private Sub OnSaleDespatchLookupListOperationCompleted(ByVal arg As Object)
            ' Nothing is raised while no handler is attached.
            If (Not (Me.SaleDespatchLookupListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args wrap the raw Results array. Element 0 is the byte array.
                RaiseEvent SaleDespatchLookupListCompleted(Me, New SaleDespatchLookupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here the method attribute comes before the header attribute. Attribute order has no
        ''' effect, so this operation still sends cCalritroAuthenticationValue like the others that
        ''' carry the header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleDespatchLookupLoadDataNewLoadLooku"& _ 
            "ps", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function SaleDespatchLookupLoadDataNewLoadLookups(ByVal strDealerCode As String, ByVal WorkStationID As Integer, ByVal blInitial As Boolean, ByVal iSaleID As Integer, ByVal dsSaleLocal As System.Data.DataSet, ByVal sFilter As String, ByVal iStockSiteID As Integer, ByVal iDespatchID As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Eight values are sent. strDealerCode and WorkStationID come first, and the same
            ' despatch-load values used by DespatchLoadLookups follow, ending with iDespatchID.
            Dim results() As Object = Me.Invoke("SaleDespatchLookupLoadDataNewLoadLookups", New Object() {strDealerCode, WorkStationID, blInitial, iSaleID, dsSaleLocal, sFilter, iStockSiteID, iDespatchID})
            ' Returns the decoded bytes from results(0).
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Starts the combined load with no user state.
        ''' </summary>
        Public Overloads Sub SaleDespatchLookupLoadDataNewLoadLookupsAsync(ByVal strDealerCode As String, ByVal WorkStationID As Integer, ByVal blInitial As Boolean, ByVal iSaleID As Integer, ByVal dsSaleLocal As System.Data.DataSet, ByVal sFilter As String, ByVal iStockSiteID As Integer, ByVal iDespatchID As Integer)
            Me.SaleDespatchLookupLoadDataNewLoadLookupsAsync(strDealerCode, WorkStationID, blInitial, iSaleID, dsSaleLocal, sFilter, iStockSiteID, iDespatchID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the same eight values plus a userState token.
        ''' </summary>
        Public Overloads Sub SaleDespatchLookupLoadDataNewLoadLookupsAsync(ByVal strDealerCode As String, ByVal WorkStationID As Integer, ByVal blInitial As Boolean, ByVal iSaleID As Integer, ByVal dsSaleLocal As System.Data.DataSet, ByVal sFilter As String, ByVal iStockSiteID As Integer, ByVal iDespatchID As Integer, ByVal userState As Object)
            ' The completion delegate is created once and kept for later calls.
            If (Me.SaleDespatchLookupLoadDataNewLoadLookupsOperationCompleted Is Nothing) Then
                Me.SaleDespatchLookupLoadDataNewLoadLookupsOperationCompleted = AddressOf Me.OnSaleDespatchLookupLoadDataNewLoadLookupsOperationCompleted
            End If
            ' The argument array must match the blocking version's order, with strDealerCode first
            ' and iDespatchID last.
            Me.InvokeAsync("SaleDespatchLookupLoadDataNewLoadLookups", New Object() {strDealerCode, WorkStationID, blInitial, iSaleID, dsSaleLocal, sFilter, iStockSiteID, iDespatchID}, Me.SaleDespatchLookupLoadDataNewLoadLookupsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the combined load finishes.
        ''' </summary>
        Private Sub OnSaleDespatchLookupLoadDataNewLoadLookupsOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the returned bytes and any fault are lost.
            If (Not (Me.SaleDespatchLookupLoadDataNewLoadLookupsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises SaleDespatchLookupLoadDataNewLoadLookupsCompleted with the raw results,
                ' error, cancellation flag and user state.
                RaiseEvent SaleDespatchLookupLoadDataNewLoadLookupsCompleted(Me, New SaleDespatchLookupLoadDataNewLoadLookupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This method has no header attribute, so no cCalritroAuthenticationValue header goes with
        ''' it. The same holds for LockSaleOrderForDespatch, CouriorTrackingNumbrsExportSearch,
        ''' CustomerDeliveryStatusUpdate and TrackItemsList. Setting that member has no effect on
        ''' these calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleDespatchGetAvailableQty", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleDespatchGetAvailableQty(ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String) As Integer
            ' Sends only SaleOrderDetailID and strDealerCode.
            Dim results() As Object = Me.Invoke("SaleDespatchGetAvailableQty", New Object() {SaleOrderDetailID, strDealerCode})
            ' CType of Nothing to Integer gives 0 in Visual Basic, so an absent value reads the
            ' same as a real zero quantity.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Starts the quantity query with no user state.
        ''' </summary>
        Public Overloads Sub SaleDespatchGetAvailableQtyAsync(ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String)
            Me.SaleDespatchGetAvailableQtyAsync(SaleOrderDetailID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' A userState lets the caller match each reply to the order detail it asked about when
        ''' several queries overlap.
        ''' </summary>
        Public Overloads Sub SaleDespatchGetAvailableQtyAsync(ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is built once for this operation.
            If (Me.SaleDespatchGetAvailableQtyOperationCompleted Is Nothing) Then
                Me.SaleDespatchGetAvailableQtyOperationCompleted = AddressOf Me.OnSaleDespatchGetAvailableQtyOperationCompleted
            End If
            ' Starts the query and returns at once.
            Me.InvokeAsync("SaleDespatchGetAvailableQty", New Object() {SaleOrderDetailID, strDealerCode}, Me.SaleDespatchGetAvailableQtyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the finished quantity query to its Completed event.
        ''' </summary>
        Private Sub OnSaleDespatchGetAvailableQtyOperationCompleted(ByVal arg As Object)
            ' No handler attached means the quantity is discarded.
            If (Not (Me.SaleDespatchGetAvailableQtyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args receive the Results array, whose element 0 is the boxed Integer.
                RaiseEvent SaleDespatchGetAvailableQtyCompleted(Me, New SaleDespatchGetAvailableQtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LockSaleOrderForDespatch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LockSaleOrderForDespatch(ByVal SaleOrderID As Integer, ByVal EmployeeID As Integer, ByVal IsLockOrReleale As Boolean, ByVal Description As String, ByVal strDealerCode As String) As String
            ' The Boolean flag and Description are sent as given. Only the service decides what
            ' each flag value does to the sale order.
            Dim results() As Object = Me.Invoke("LockSaleOrderForDespatch", New Object() {SaleOrderID, EmployeeID, IsLockOrReleale, Description, strDealerCode})
            ' A Nothing reply stays Nothing after the cast, so callers must allow for it before
            ' using the string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the lock request with no user state.
        ''' </summary>
        Public Overloads Sub LockSaleOrderForDespatchAsync(ByVal SaleOrderID As Integer, ByVal EmployeeID As Integer, ByVal IsLockOrReleale As Boolean, ByVal Description As String, ByVal strDealerCode As String)
            Me.LockSaleOrderForDespatchAsync(SaleOrderID, EmployeeID, IsLockOrReleale, Description, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the same five values plus a userState token.
        ''' </summary>
        Public Overloads Sub LockSaleOrderForDespatchAsync(ByVal SaleOrderID As Integer, ByVal EmployeeID As Integer, ByVal IsLockOrReleale As Boolean, ByVal Description As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created only on the first asynchronous call.
            If (Me.LockSaleOrderForDespatchOperationCompleted Is Nothing) Then
                Me.LockSaleOrderForDespatchOperationCompleted = AddressOf Me.OnLockSaleOrderForDespatchOperationCompleted
            End If
            ' Starts the lock request and returns immediately.
            Me.InvokeAsync("LockSaleOrderForDespatch", New Object() {SaleOrderID, EmployeeID, IsLockOrReleale, Description, strDealerCode}, Me.LockSaleOrderForDespatchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the lock request finishes.
        ''' </summary>
        Private Sub OnLockSaleOrderForDespatchOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the returned string is dropped.
            If (Not (Me.LockSaleOrderForDespatchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises LockSaleOrderForDespatchCompleted with the raw results and completion
                ' state.
                RaiseEvent LockSaleOrderForDespatchCompleted(Me, New LockSaleOrderForDespatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CouriorTrackingNumbrsExportSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CouriorTrackingNumbrsExportSearch(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' DateFrom and DateTo are sent as XML date-time values in that order, followed by
            ' strDealerCode.
            Dim results() As Object = Me.Invoke("CouriorTrackingNumbrsExportSearch", New Object() {DateFrom, DateTo, strDealerCode})
            ' The DataSet in the reply is rebuilt by the XML serializer on this side. The caller
            ' works with that local object.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the export search with no user state.
        ''' </summary>
        Public Overloads Sub CouriorTrackingNumbrsExportSearchAsync(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal strDealerCode As String)
            Me.CouriorTrackingNumbrsExportSearchAsync(DateFrom, DateTo, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the two dates and the dealer code plus a userState token.
        ''' </summary>
        Public Overloads Sub CouriorTrackingNumbrsExportSearchAsync(ByVal DateFrom As Date, ByVal DateTo As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is built once.
            If (Me.CouriorTrackingNumbrsExportSearchOperationCompleted Is Nothing) Then
                Me.CouriorTrackingNumbrsExportSearchOperationCompleted = AddressOf Me.OnCouriorTrackingNumbrsExportSearchOperationCompleted
            End If
            ' Starts the search and returns at once.
            Me.InvokeAsync("CouriorTrackingNumbrsExportSearch", New Object() {DateFrom, DateTo, strDealerCode}, Me.CouriorTrackingNumbrsExportSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the finished export search to its Completed event.
        ''' </summary>
        Private Sub OnCouriorTrackingNumbrsExportSearchOperationCompleted(ByVal arg As Object)
            ' No handler attached means the DataSet is discarded.
            If (Not (Me.CouriorTrackingNumbrsExportSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Element 0 of Results in these event args is the returned DataSet.
                RaiseEvent CouriorTrackingNumbrsExportSearchCompleted(Me, New CouriorTrackingNumbrsExportSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerDeliveryStatusUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerDeliveryStatusUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' dsChanges is serialized whole into the request, so the size of the message grows
            ' with the DataSet's contents.
            Dim results() As Object = Me.Invoke("CustomerDeliveryStatusUpdate", New Object() {dsChanges, strDealerCode})
            ' CType of Nothing to Boolean gives False, so an absent value reads the same as a
            ' false result.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the status update with no user state.
        ''' </summary>
        Public Overloads Sub CustomerDeliveryStatusUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.CustomerDeliveryStatusUpdateAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the changes DataSet and dealer code plus a userState token.
        ''' </summary>
        Public Overloads Sub CustomerDeliveryStatusUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created on first use.
            If (Me.CustomerDeliveryStatusUpdateOperationCompleted Is Nothing) Then
                Me.CustomerDeliveryStatusUpdateOperationCompleted = AddressOf Me.OnCustomerDeliveryStatusUpdateOperationCompleted
            End If
            ' Starts the update and returns immediately.
            Me.InvokeAsync("CustomerDeliveryStatusUpdate", New Object() {dsChanges, strDealerCode}, Me.CustomerDeliveryStatusUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the status update finishes.
        ''' </summary>
        Private Sub OnCustomerDeliveryStatusUpdateOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the Boolean result is lost.
            If (Not (Me.CustomerDeliveryStatusUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CustomerDeliveryStatusUpdateCompleted with the raw results and completion
                ' state.
                RaiseEvent CustomerDeliveryStatusUpdateCompleted(Me, New CustomerDeliveryStatusUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackItemsList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackItemsList(ByVal TrackableNumbers() As String, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' TrackableNumbers is sent as one array argument, and its strings keep the order the
            ' caller gave them.
            Dim results() As Object = Me.Invoke("TrackItemsList", New Object() {TrackableNumbers, strDealerCode})
            ' Returns the decoded bytes from results(0).
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Starts the tracking query with no user state.
        ''' </summary>
        Public Overloads Sub TrackItemsListAsync(ByVal TrackableNumbers() As String, ByVal strDealerCode As String)
            Me.TrackItemsListAsync(TrackableNumbers, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the numbers array and dealer code plus a userState token.
        ''' </summary>
        Public Overloads Sub TrackItemsListAsync(ByVal TrackableNumbers() As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is built once.
            If (Me.TrackItemsListOperationCompleted Is Nothing) Then
                Me.TrackItemsListOperationCompleted = AddressOf Me.OnTrackItemsListOperationCompleted
            End If
            ' Starts the query and returns at once.
            Me.InvokeAsync("TrackItemsList", New Object() {TrackableNumbers, strDealerCode}, Me.TrackItemsListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the finished tracking query to TrackItemsListCompleted.
        ''' </summary>
        Private Sub OnTrackItemsListOperationCompleted(ByVal arg As Object)
            ' No handler attached means the returned bytes are discarded.
            If (Not (Me.TrackItemsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Element 0 of Results in these event args is the byte array that the blocking
                ' TrackItemsList returns.
                RaiseEvent TrackItemsListCompleted(Me, New TrackItemsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
