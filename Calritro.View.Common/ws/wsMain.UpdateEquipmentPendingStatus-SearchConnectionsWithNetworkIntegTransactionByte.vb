' Client-side calls to a SOAP web service. Each operation has a blocking function that passes its
' arguments to the base SoapHttpClientProtocol.Invoke and casts the first value that comes back.
' Six of the seven operations also have a pair of Async overloads that go through InvokeAsync and
' report back by raising a Completed event. The async path runs in a fixed order: the short
' overload forwards with a Nothing user state, the long one creates the completion delegate once
' and keeps it in a field, and the base class later calls that delegate, which wraps the outcome
' in an event args object and raises the event. Wire names and namespaces come from the
' SoapDocumentMethod attributes, and two operations return base64 data decoded into Byte arrays
' rather than DataSets.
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
        ''' Completion delegate for the UpdateEquipmentPendingStatus async path. It stays Nothing
        ''' until the first async call on this instance, and every later call reuses the same
        ''' delegate.
        ''' </summary>
        Private UpdateEquipmentPendingStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for MultipleListProductSupplierAsync, filled in the same lazy way on
        ''' first use and then shared by every call on this instance.
        ''' </summary>
        Private MultipleListProductSupplierOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for ProductSearchChannelByteAsync. It is kept apart from the
        ''' ProductSearchChannel field so that each operation's result is routed to its own event.
        ''' </summary>
        Private ProductSearchChannelByteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for ProductSearchChannelAsync, created on first use and pointing at
        ''' the handler that raises ProductSearchChannelCompleted.
        ''' </summary>
        Private ProductSearchChannelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for GetNetworkIntegTransactionAsync, created on first use and reused
        ''' afterwards.
        ''' </summary>
        Private GetNetworkIntegTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for ConnectionProductSearchByConnectionTypeAndPrepayAsync, created
        ''' on first use and reused afterwards.
        ''' </summary>
        Private ConnectionProductSearchByConnectionTypeAndPrepayOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateEquipmentPendingStatus", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateEquipmentPendingStatus(ByVal ConnectionID As Integer, ByVal bEquipmentPending As Boolean, ByVal strDealerCode As String) As Integer
            ' Invoke blocks the calling thread until the response arrives. Nothing is caught here,
            ' so a SOAP fault or a transport failure reaches the caller as an exception. The three
            ' values are sent by position and must match the declared parameter order.
            Dim results() As Object = Me.Invoke("UpdateEquipmentPendingStatus", New Object() {ConnectionID, bEquipmentPending, strDealerCode})
            ' results(0) holds the deserialized return value. In VB, CType of Nothing to Integer
            ' gives 0, so a response with no value would read as 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateEquipmentPendingStatusAsync(ByVal ConnectionID As Integer, ByVal bEquipmentPending As Boolean, ByVal strDealerCode As String)
            ' Forwards with Nothing as the user state. The Completed event then reports Nothing in
            ' UserState, so handlers cannot tell apart concurrent calls started through this
            ' overload.
            Me.UpdateEquipmentPendingStatusAsync(ConnectionID, bEquipmentPending, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateEquipmentPendingStatusAsync(ByVal ConnectionID As Integer, ByVal bEquipmentPending As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The check and the assignment below are not locked. Two threads that race here each
            ' store a delegate to the same handler, so either one leads to the same method.
            If (Me.UpdateEquipmentPendingStatusOperationCompleted Is Nothing) Then
                ' Binds the handler to this instance. Completion therefore raises the event on the
                ' proxy object that started the call.
                Me.UpdateEquipmentPendingStatusOperationCompleted = AddressOf Me.OnUpdateEquipmentPendingStatusOperationCompleted
            End If
            ' InvokeAsync returns at once. When the call finishes, the base class runs the stored
            ' delegate with an InvokeCompletedEventArgs, and userState is carried unchanged up to
            ' that point.
            Me.InvokeAsync("UpdateEquipmentPendingStatus", New Object() {ConnectionID, bEquipmentPending, strDealerCode}, Me.UpdateEquipmentPendingStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an UpdateEquipmentPendingStatus async call ends, whether it succeeded, failed
        ''' or was cancelled.
        ''' </summary>
        Private Sub OnUpdateEquipmentPendingStatusOperationCompleted(ByVal arg As Object)
            ' UpdateEquipmentPendingStatusCompletedEvent is the backing field VB creates for the
            ' event, and it is Nothing while no handler is attached. In that case the result,
            ' including any error, is dropped without notice.
            If (Not (Me.UpdateEquipmentPendingStatusCompletedEvent) Is Nothing) Then
                ' The base class hands the completion data in as Object, and CType turns it back
                ' into InvokeCompletedEventArgs to reach Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array, the error, the cancelled flag and the user state are
                ' passed on as they are. A handler should look at Error and Cancelled before
                ' trusting the result, because a failed call carries no usable return value.
                RaiseEvent UpdateEquipmentPendingStatusCompleted(Me, New UpdateEquipmentPendingStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/MultipleListProductSupplier", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MultipleListProductSupplier(ByVal sProductID As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' sProductID goes out as a String, unlike the Integer IDs used by the other
            ' operations, so whatever text the caller supplies is sent without any conversion.
            Dim results() As Object = Me.Invoke("MultipleListProductSupplier", New Object() {sProductID, strDealerCode})
            ' The response is deserialized into a DataSet. If the response carries no result
            ' element, results(0) is Nothing and so is the returned value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MultipleListProductSupplierAsync(ByVal sProductID As String, ByVal strDealerCode As String)
            ' Short overload that supplies Nothing as the user state and otherwise behaves like
            ' the full overload.
            Me.MultipleListProductSupplierAsync(sProductID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MultipleListProductSupplierAsync(ByVal sProductID As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created only when the field is still empty. Later calls skip this
            ' step and share the stored delegate.
            If (Me.MultipleListProductSupplierOperationCompleted Is Nothing) Then
                ' Points completion at the handler below, which raises
                ' MultipleListProductSupplierCompleted.
                Me.MultipleListProductSupplierOperationCompleted = AddressOf Me.OnMultipleListProductSupplierOperationCompleted
            End If
            ' The argument order must match the synchronous call above, since both send the same
            ' positional array to the same attributed method.
            Me.InvokeAsync("MultipleListProductSupplier", New Object() {sProductID, strDealerCode}, Me.MultipleListProductSupplierOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for MultipleListProductSupplier async calls.
        ''' </summary>
        Private Sub OnMultipleListProductSupplierOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the DataSet and any error from the call are discarded.
            If (Not (Me.MultipleListProductSupplierCompletedEvent) Is Nothing) Then
                ' Recovers the typed completion data from the Object argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet, if any, is still inside invokeArgs.Results. The event args object
                ' receives the whole array together with the error and cancel state.
                RaiseEvent MultipleListProductSupplierCompleted(Me, New MultipleListProductSupplierCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannelByteWithConnectionType", RequestElementName:="ProductSearchChannelByteWithConnectionType", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="ProductSearchChannelByteWithConnectionTypeResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSearchChannelByte(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal ConnectionTypeID As Integer, ByVal bprepay As Boolean) As <System.Xml.Serialization.XmlElementAttribute("ProductSearchChannelByteWithConnectionTypeResult", DataType:="base64Binary")> Byte()
            ' All 39 values are sent by position. The attribute sends the request as
            ' ProductSearchChannelByteWithConnectionType, while the Invoke string names this proxy
            ' method. Moving a parameter means changing the declaration, this array and both Async
            ' overloads together, because same-typed neighbours such as the many Integer IDs would
            ' still compile if swapped.
            Dim results() As Object = Me.Invoke("ProductSearchChannelByte", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, ConnectionTypeID, bprepay})
            ' The serializer decodes the base64Binary result into bytes. Nothing in this class
            ' gives those bytes a format, so the caller must know how to read them. A missing
            ' result comes back as Nothing, not as an empty array.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSearchChannelByteAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal ConnectionTypeID As Integer, ByVal bprepay As Boolean)
            ' Forwards all 39 search values plus Nothing for the user state. The list must keep
            ' exactly the same order as the full overload's parameters.
            Me.ProductSearchChannelByteAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, ConnectionTypeID, bprepay, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSearchChannelByteAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal ConnectionTypeID As Integer, ByVal bprepay As Boolean, ByVal userState As Object)
            ' The delegate is created on first use only, so every ProductSearchChannelByte async
            ' call on this instance completes through the same method.
            If (Me.ProductSearchChannelByteOperationCompleted Is Nothing) Then
                ' Binds completion to the handler that raises ProductSearchChannelByteCompleted.
                Me.ProductSearchChannelByteOperationCompleted = AddressOf Me.OnProductSearchChannelByteOperationCompleted
            End If
            ' Uses the same method name string as the synchronous call, so the async request takes
            ' the same SOAP action and element names from that function's attribute.
            Me.InvokeAsync("ProductSearchChannelByte", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, ConnectionTypeID, bprepay}, Me.ProductSearchChannelByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the byte-returning product search.
        ''' </summary>
        Private Sub OnProductSearchChannelByteOperationCompleted(ByVal arg As Object)
            ' No attached handler means the returned bytes and any error are dropped.
            If (Not (Me.ProductSearchChannelByteCompletedEvent) Is Nothing) Then
                ' Casts the completion data back from Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The byte array stays inside Results. A handler reading it should first check
                ' Error and Cancelled.
                RaiseEvent ProductSearchChannelByteCompleted(Me, New ProductSearchChannelByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannelWithConnectionType", RequestElementName:="ProductSearchChannelWithConnectionType", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="ProductSearchChannelWithConnectionTypeResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSearchChannel(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal ConnectionTypeID As Integer, ByVal bprepay As Boolean) As <System.Xml.Serialization.XmlElementAttribute("ProductSearchChannelWithConnectionTypeResult")> System.Data.DataSet
            ' Takes the same 39 values in the same order as ProductSearchChannelByte, but the
            ' attribute targets ProductSearchChannelWithConnectionType and the result is read as a
            ' DataSet. Changing the parameter list of one function without the other makes the two
            ' searches accept different inputs.
            Dim results() As Object = Me.Invoke("ProductSearchChannel", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, ConnectionTypeID, bprepay})
            ' A DataSet cast. It yields Nothing when the response holds no result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSearchChannelAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal ConnectionTypeID As Integer, ByVal bprepay As Boolean)
            ' Forwards the 39 values with Nothing as the user state.
            Me.ProductSearchChannelAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, ConnectionTypeID, bprepay, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSearchChannelAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal ConnectionTypeID As Integer, ByVal bprepay As Boolean, ByVal userState As Object)
            ' Lazy creation of the completion delegate, which is shared by all later
            ' ProductSearchChannel async calls.
            If (Me.ProductSearchChannelOperationCompleted Is Nothing) Then
                ' Points completion at OnProductSearchChannelOperationCompleted.
                Me.ProductSearchChannelOperationCompleted = AddressOf Me.OnProductSearchChannelOperationCompleted
            End If
            ' Sends the same positional array as the synchronous ProductSearchChannel, so it
            ' reaches the same operation.
            Me.InvokeAsync("ProductSearchChannel", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, ConnectionTypeID, bprepay}, Me.ProductSearchChannelOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the DataSet product search.
        ''' </summary>
        Private Sub OnProductSearchChannelOperationCompleted(ByVal arg As Object)
            ' Results and errors are dropped when nothing is subscribed to
            ' ProductSearchChannelCompleted.
            If (Not (Me.ProductSearchChannelCompletedEvent) Is Nothing) Then
                ' Recovers the InvokeCompletedEventArgs from the Object argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the results array, error, cancel flag and user state through to the
                ' event.
                RaiseEvent ProductSearchChannelCompleted(Me, New ProductSearchChannelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetNetworkIntegTransaction", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetNetworkIntegTransaction(ByVal NetworkTransactionID As Integer, ByVal VendorTransactionID As String, ByVal NetworkID As Integer, ByVal TransactionType As Integer, ByVal CustomerID As Integer, ByVal ConnectionID As Integer, ByVal NetworkStatus As Integer, ByVal PhoneNumber As String, ByVal SaleOrderID As Integer, ByVal DealerCode As String) As System.Data.DataSet
            ' Sends ten values. VendorTransactionID and PhoneNumber go out as text and the other
            ' IDs as integers, so a numeric-looking vendor ID still has to be passed as a String.
            Dim results() As Object = Me.Invoke("GetNetworkIntegTransaction", New Object() {NetworkTransactionID, VendorTransactionID, NetworkID, TransactionType, CustomerID, ConnectionID, NetworkStatus, PhoneNumber, SaleOrderID, DealerCode})
            ' Casts the first returned value to a DataSet, which is Nothing when the response
            ' holds no result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetNetworkIntegTransactionAsync(ByVal NetworkTransactionID As Integer, ByVal VendorTransactionID As String, ByVal NetworkID As Integer, ByVal TransactionType As Integer, ByVal CustomerID As Integer, ByVal ConnectionID As Integer, ByVal NetworkStatus As Integer, ByVal PhoneNumber As String, ByVal SaleOrderID As Integer, ByVal DealerCode As String)
            ' Short overload. The user state is Nothing, so concurrent calls started this way
            ' cannot be told apart in the event.
            Me.GetNetworkIntegTransactionAsync(NetworkTransactionID, VendorTransactionID, NetworkID, TransactionType, CustomerID, ConnectionID, NetworkStatus, PhoneNumber, SaleOrderID, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetNetworkIntegTransactionAsync(ByVal NetworkTransactionID As Integer, ByVal VendorTransactionID As String, ByVal NetworkID As Integer, ByVal TransactionType As Integer, ByVal CustomerID As Integer, ByVal ConnectionID As Integer, ByVal NetworkStatus As Integer, ByVal PhoneNumber As String, ByVal SaleOrderID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' Creates the completion delegate only on the first async call to this operation.
            If (Me.GetNetworkIntegTransactionOperationCompleted Is Nothing) Then
                ' Binds completion to OnGetNetworkIntegTransactionOperationCompleted.
                Me.GetNetworkIntegTransactionOperationCompleted = AddressOf Me.OnGetNetworkIntegTransactionOperationCompleted
            End If
            ' The ten arguments must keep the same order as in the synchronous call above.
            Me.InvokeAsync("GetNetworkIntegTransaction", New Object() {NetworkTransactionID, VendorTransactionID, NetworkID, TransactionType, CustomerID, ConnectionID, NetworkStatus, PhoneNumber, SaleOrderID, DealerCode}, Me.GetNetworkIntegTransactionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetNetworkIntegTransaction async calls.
        ''' </summary>
        Private Sub OnGetNetworkIntegTransactionOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the returned DataSet and any error are lost.
            If (Not (Me.GetNetworkIntegTransactionCompletedEvent) Is Nothing) Then
                ' Casts the completion data back to its library type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the outcome exactly as the base class reported it.
                RaiseEvent GetNetworkIntegTransactionCompleted(Me, New GetNetworkIntegTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionProductSearchByConnectionTypeAndPrepay", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionProductSearchByConnectionTypeAndPrepay(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal iShowTariff As Integer, ByVal iNetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String, ByVal iisActive As Boolean, ByVal ProductName As String, ByVal ProductCode As String, ByVal Duration As String, ByVal productCategoryId As Integer, ByVal ConnectionTypeID As Integer, ByVal bprepay As Boolean) As System.Data.DataSet
            ' Sends fourteen values by position. Duration goes out as a String here, while the
            ' product searches above send ConnectionDuration as an Integer.
            Dim results() As Object = Me.Invoke("ConnectionProductSearchByConnectionTypeAndPrepay", New Object() {iCountryID, iSiteID, iProductID, iShowTariff, iNetworkID, iServiceProviderID, strDealerCode, iisActive, ProductName, ProductCode, Duration, productCategoryId, ConnectionTypeID, bprepay})
            ' Returns the deserialized DataSet, or Nothing when the response has no result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionProductSearchByConnectionTypeAndPrepayAsync(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal iShowTariff As Integer, ByVal iNetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String, ByVal iisActive As Boolean, ByVal ProductName As String, ByVal ProductCode As String, ByVal Duration As String, ByVal productCategoryId As Integer, ByVal ConnectionTypeID As Integer, ByVal bprepay As Boolean)
            ' Forwards the fourteen values with Nothing as the user state.
            Me.ConnectionProductSearchByConnectionTypeAndPrepayAsync(iCountryID, iSiteID, iProductID, iShowTariff, iNetworkID, iServiceProviderID, strDealerCode, iisActive, ProductName, ProductCode, Duration, productCategoryId, ConnectionTypeID, bprepay, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionProductSearchByConnectionTypeAndPrepayAsync(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal iShowTariff As Integer, ByVal iNetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String, ByVal iisActive As Boolean, ByVal ProductName As String, ByVal ProductCode As String, ByVal Duration As String, ByVal productCategoryId As Integer, ByVal ConnectionTypeID As Integer, ByVal bprepay As Boolean, ByVal userState As Object)
            ' Lazy creation of this operation's completion delegate, reused by later calls.
            If (Me.ConnectionProductSearchByConnectionTypeAndPrepayOperationCompleted Is Nothing) Then
                ' Binds completion to the handler that raises
                ' ConnectionProductSearchByConnectionTypeAndPrepayCompleted.
                Me.ConnectionProductSearchByConnectionTypeAndPrepayOperationCompleted = AddressOf Me.OnConnectionProductSearchByConnectionTypeAndPrepayOperationCompleted
            End If
            ' Uses the same name string and argument order as the synchronous call.
            Me.InvokeAsync("ConnectionProductSearchByConnectionTypeAndPrepay", New Object() {iCountryID, iSiteID, iProductID, iShowTariff, iNetworkID, iServiceProviderID, strDealerCode, iisActive, ProductName, ProductCode, Duration, productCategoryId, ConnectionTypeID, bprepay}, Me.ConnectionProductSearchByConnectionTypeAndPrepayOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the connection product search.
        ''' </summary>
        Private Sub OnConnectionProductSearchByConnectionTypeAndPrepayOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the result and any error are discarded.
            If (Not (Me.ConnectionProductSearchByConnectionTypeAndPrepayCompletedEvent) Is Nothing) Then
                ' Recovers the typed completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the results, error, cancel state and user state to the event.
                RaiseEvent ConnectionProductSearchByConnectionTypeAndPrepayCompleted(Me, New ConnectionProductSearchByConnectionTypeAndPrepayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchConnectionsWithNetworkTrasactionIDByte", RequestElementName:="SearchConnectionsWithNetworkTrasactionIDByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="SearchConnectionsWithNetworkTrasactionIDByteResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SearchConnectionsWithNetworkIntegTransactionByte(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal IsNetworkIntegTransaction As Boolean) As <System.Xml.Serialization.XmlElementAttribute("SearchConnectionsWithNetworkTrasactionIDByteResult", DataType:="base64Binary")> Byte()
            ' The string given to Invoke is this proxy's own method name, not the name on the
            ' wire. The base class looks the method up by that string and takes the SOAP action
            ' and the SearchConnectionsWithNetworkTrasactionIDByte element names from the
            ' attributes above, so renaming this function without changing the string makes every
            ' call fail at run time. Because of the SoapHeader attribute, the value held in the
            ' member named cCalritroAuthenticationValue is sent as a SOAP header with this call,
            ' and only this call, so it must be set on this instance beforehand. The seventeen
            ' values are sent by position and must stay in declaration order. Swapping two
            ' Integer, Date or Boolean arguments still compiles and is sent without complaint.
            Dim results() As Object = Me.Invoke("SearchConnectionsWithNetworkIntegTransactionByte", New Object() {ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, LogedInEmployeeID, bOnlyDespatchedConnection, DealerCode, IsNetworkIntegTransaction})
            ' The base64Binary result arrives already decoded into bytes. If the response carries
            ' no result, CType leaves it Nothing rather than producing an empty array, so callers
            ' must test for Nothing before reading the length.
            Return CType(results(0),Byte())
        End Function
        
    End Class
    
End Namespace
