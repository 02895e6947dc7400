' Client-side SOAP calls for a set of product, supplier and connection searches, each offered as a
' blocking function, as an asynchronous start method pair, or as both. A blocking function packs
' its arguments into an object array in declaration order, passes it to the inherited Invoke, and
' casts the first element of the returned array to a DataSet or, for the connection-type byte
' search, to a Byte array. Each asynchronous pair forwards from the short overload to the overload
' that takes userState. That overload creates a SendOrPostCallback once, caches it in a
' per-operation field and hands it to InvokeAsync. On completion the callback wraps the
' InvokeCompletedEventArgs in an operation-specific args object and raises the matching Completed
' event, but only when a handler is attached.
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
        ''' Completion callback for ProductSearchChannelByte2Async; it stays Nothing until the first
        ''' asynchronous call of that operation and is then reused by every later call.
        ''' </summary>
        Private ProductSearchChannelByte2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for the connection-type byte search; keeping one field per operation
        ''' routes each completion to its own handler and event.
        ''' </summary>
        Private ProductSearchChannelByConnectionTypeByteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for the fulfilment-site listing, filled on first use.
        ''' </summary>
        Private ListProductsInFulfillemtSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for the alternate supplier search, filled on first use.
        ''' </summary>
        Private ProductSupplierSearchAltOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for the connection product search, filled on first use.
        ''' </summary>
        Private ConnectionProductSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for the connection product search that also filters by connection type.
        ''' </summary>
        Private ConnectionProductSearchByConnectionTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for the sale search, filled on first use.
        ''' </summary>
        Private ProductSearchSaleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for the barcode search, filled on first use.
        ''' </summary>
        Private ProductSearchByBarcodeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers cannot tell concurrent calls of this operation
        ''' apart by UserState, and the calls cannot be cancelled one by one through a state token.
        ''' </summary>
        Public Overloads Sub ProductSearchChannelByte2Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String)
            Me.ProductSearchChannelByte2Async(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call and returns at once; the outcome arrives only through the
        ''' ProductSearchChannelByte2Completed event. userState comes back untouched as the event
        ''' args' UserState and is also the token accepted by the inherited CancelAsync for this
        ''' call.
        ''' </summary>
        Public Overloads Sub ProductSearchChannelByte2Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' The delegate is built only on the first call; later calls reuse the cached instance.
            If (Me.ProductSearchChannelByte2OperationCompleted Is Nothing) Then
                Me.ProductSearchChannelByte2OperationCompleted = AddressOf Me.OnProductSearchChannelByte2OperationCompleted
            End If
            ' The 37 elements must match, by position, the parameters of the SOAP method named by
            ' the string, because the serializer pairs them by position. Swapping two Integer
            ' values would still compile and would send wrong data without any error. DateFrom and
            ' DateTo are value types, so they are always sent; passing Nothing gives
            ' Date.MinValue.
            Me.InvokeAsync("ProductSearchChannelByte2", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode}, Me.ProductSearchChannelByte2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous call finishes. It is posted through the
        ''' SynchronizationContext that was current when the call started, so a UI caller's handlers
        ''' run on its UI thread.
        ''' </summary>
        Private Sub OnProductSearchChannelByte2OperationCompleted(ByVal arg As Object)
            ' ProductSearchChannelByte2CompletedEvent is the hidden delegate field Visual Basic
            ' creates for the event. With no handler attached, the result and any Error are
            ' dropped without notice.
            If (Not (Me.ProductSearchChannelByte2CompletedEvent) Is Nothing) Then
                ' InvokeAsync passes an InvokeCompletedEventArgs as the callback argument, which
                ' is why a direct cast is enough here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the raw object array from the response. When Error is set or
                ' Cancelled is true it carries no usable result, so handlers must check those two
                ' first.
                RaiseEvent ProductSearchChannelByte2Completed(Me, New ProductSearchChannelByte2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute fixes the SOAPAction and the request and response namespaces. With Literal
        ''' use and Wrapped style the body is one element named after the operation, with one child
        ''' per parameter named after that parameter, so renaming a parameter here changes what the
        ''' server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannelByConnectionTypeByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSearchChannelByConnectionTypeByte(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal ConnectionTypeID As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  Byte()
            ' Invoke blocks until the response arrives. A server fault is thrown to the caller as
            ' a SoapException and a transport failure as a WebException. ConnectionTypeID is the
            ' 38th and last element, after DealerCode.
            Dim results() As Object = Me.Invoke("ProductSearchChannelByConnectionTypeByte", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, ConnectionTypeID})
            ' The return element is declared base64Binary, so the serializer has already decoded
            ' the text into bytes. CType only changes the static type, and any other element type
            ' would raise InvalidCastException.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Same 38 search arguments as the blocking call, with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ProductSearchChannelByConnectionTypeByteAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal ConnectionTypeID As Integer)
            ' Forwards every argument unchanged; only the trailing Nothing is added.
            Me.ProductSearchChannelByConnectionTypeByteAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, ConnectionTypeID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of ProductSearchChannelByConnectionTypeByte; the decoded bytes reach
        ''' ProductSearchChannelByConnectionTypeByteCompleted handlers rather than a return value.
        ''' </summary>
        Public Overloads Sub ProductSearchChannelByConnectionTypeByteAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal ConnectionTypeID As Integer, ByVal userState As Object)
            ' Same create-once pattern as the other operations, using this operation's own field
            ' so its completions never fire another operation's event.
            If (Me.ProductSearchChannelByConnectionTypeByteOperationCompleted Is Nothing) Then
                Me.ProductSearchChannelByConnectionTypeByteOperationCompleted = AddressOf Me.OnProductSearchChannelByConnectionTypeByteOperationCompleted
            End If
            ' The operation name and argument order must match the blocking function exactly,
            ' since both resolve to the same SOAP method description.
            Me.InvokeAsync("ProductSearchChannelByConnectionTypeByte", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, ConnectionTypeID}, Me.ProductSearchChannelByConnectionTypeByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Posted back on the caller's context once the byte search completes, fails or is
        ''' cancelled.
        ''' </summary>
        Private Sub OnProductSearchChannelByConnectionTypeByteOperationCompleted(ByVal arg As Object)
            ' No subscriber means the bytes and any error are discarded.
            If (Not (Me.ProductSearchChannelByConnectionTypeByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args object receives the raw Results array; the byte array is element 0 when
                ' the call succeeded.
                RaiseEvent ProductSearchChannelByConnectionTypeByteCompleted(Me, New ProductSearchChannelByConnectionTypeByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation name is kept exactly as written, because the action string and the name
        ''' given to Invoke must both match what the service publishes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListProductsInFulfillemtSite", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListProductsInFulfillemtSite(ByVal FulfillmentSiteID As Integer, ByVal DealerCode As String) As System.Data.DataSet
            ' For example, ListProductsInFulfillemtSite(5, "D1") sends a two-element array, 5 then
            ' "D1", inside the wrapper element.
            Dim results() As Object = Me.Invoke("ListProductsInFulfillemtSite", New Object() {FulfillmentSiteID, DealerCode})
            ' The DataSet is rebuilt from the schema and data carried in the response, so its
            ' tables and columns are defined by the server, not by this client.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ListProductsInFulfillemtSiteAsync(ByVal FulfillmentSiteID As Integer, ByVal DealerCode As String)
            ' Forwards with Nothing as userState.
            Me.ListProductsInFulfillemtSiteAsync(FulfillmentSiteID, DealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the listing without blocking; the DataSet is delivered through
        ''' ListProductsInFulfillemtSiteCompleted.
        ''' </summary>
        Public Overloads Sub ListProductsInFulfillemtSiteAsync(ByVal FulfillmentSiteID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            If (Me.ListProductsInFulfillemtSiteOperationCompleted Is Nothing) Then
                Me.ListProductsInFulfillemtSiteOperationCompleted = AddressOf Me.OnListProductsInFulfillemtSiteOperationCompleted
            End If
            ' Two arguments in the same order as the blocking function: site first, then dealer
            ' code.
            Me.InvokeAsync("ListProductsInFulfillemtSite", New Object() {FulfillmentSiteID, DealerCode}, Me.ListProductsInFulfillemtSiteOperationCompleted, userState)
        End Sub
        
        Private Sub OnListProductsInFulfillemtSiteOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is attached, and the listing result is then lost.
            If (Not (Me.ListProductsInFulfillemtSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled reflects a CancelAsync call made with the same userState before the
                ' response was handled.
                RaiseEvent ListProductsInFulfillemtSiteCompleted(Me, New ListProductsInFulfillemtSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same literal, wrapped binding; SiteID is a String in this operation, unlike the Integer
        ''' site parameters elsewhere, so it is serialized as text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierSearchAlt", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSupplierSearchAlt(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal Active As Boolean, ByVal ProductName As String, ByVal strDealerCode As String, ByVal SupplierProductCode As String, ByVal SiteID As String) As System.Data.DataSet
            ' Nine arguments in declaration order. Active is a Boolean and is always sent, so
            ' false is passed as an explicit value, not as an absent filter.
            Dim results() As Object = Me.Invoke("ProductSupplierSearchAlt", New Object() {ProductID, SupplierID, DepartmentID, ProductCategoryID, Active, ProductName, strDealerCode, SupplierProductCode, SiteID})
            ' A DataSet is expected as element 0; any other type raises InvalidCastException at
            ' this cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductSupplierSearchAltAsync(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal Active As Boolean, ByVal ProductName As String, ByVal strDealerCode As String, ByVal SupplierProductCode As String, ByVal SiteID As String)
            ' Adds Nothing as the userState and forwards the nine search arguments.
            Me.ProductSupplierSearchAltAsync(ProductID, SupplierID, DepartmentID, ProductCategoryID, Active, ProductName, strDealerCode, SupplierProductCode, SiteID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of ProductSupplierSearchAlt, reporting through
        ''' ProductSupplierSearchAltCompleted.
        ''' </summary>
        Public Overloads Sub ProductSupplierSearchAltAsync(ByVal ProductID As Integer, ByVal SupplierID As Integer, ByVal DepartmentID As Integer, ByVal ProductCategoryID As Integer, ByVal Active As Boolean, ByVal ProductName As String, ByVal strDealerCode As String, ByVal SupplierProductCode As String, ByVal SiteID As String, ByVal userState As Object)
            If (Me.ProductSupplierSearchAltOperationCompleted Is Nothing) Then
                Me.ProductSupplierSearchAltOperationCompleted = AddressOf Me.OnProductSupplierSearchAltOperationCompleted
            End If
            ' The array must stay in step with the blocking function's parameter list, or the two
            ' entry points would send different requests for the same inputs.
            Me.InvokeAsync("ProductSupplierSearchAlt", New Object() {ProductID, SupplierID, DepartmentID, ProductCategoryID, Active, ProductName, strDealerCode, SupplierProductCode, SiteID}, Me.ProductSupplierSearchAltOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductSupplierSearchAltOperationCompleted(ByVal arg As Object)
            ' No handler means the DataSet or error is discarded.
            If (Not (Me.ProductSupplierSearchAltCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductSupplierSearchAltCompleted(Me, New ProductSupplierSearchAltCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Duration is sent as a String while the other filters are Integers or a Boolean, so the
        ''' server receives the text exactly as passed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionProductSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionProductSearch(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal iShowTariff As Integer, ByVal iNetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String, ByVal iisActive As Boolean, ByVal ProductName As String, ByVal ProductCode As String, ByVal Duration As String, ByVal productCategoryId As Integer) As System.Data.DataSet
            ' Twelve elements; iisActive is the eighth and productCategoryId the last.
            Dim results() As Object = Me.Invoke("ConnectionProductSearch", New Object() {iCountryID, iSiteID, iProductID, iShowTariff, iNetworkID, iServiceProviderID, strDealerCode, iisActive, ProductName, ProductCode, Duration, productCategoryId})
            ' Element 0 of the response array holds the DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ConnectionProductSearchAsync(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal iShowTariff As Integer, ByVal iNetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String, ByVal iisActive As Boolean, ByVal ProductName As String, ByVal ProductCode As String, ByVal Duration As String, ByVal productCategoryId As Integer)
            ' Forwards the twelve arguments with Nothing as userState.
            Me.ConnectionProductSearchAsync(iCountryID, iSiteID, iProductID, iShowTariff, iNetworkID, iServiceProviderID, strDealerCode, iisActive, ProductName, ProductCode, Duration, productCategoryId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the connection product search; results reach ConnectionProductSearchCompleted
        ''' handlers on the caller's context.
        ''' </summary>
        Public Overloads Sub ConnectionProductSearchAsync(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal iShowTariff As Integer, ByVal iNetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String, ByVal iisActive As Boolean, ByVal ProductName As String, ByVal ProductCode As String, ByVal Duration As String, ByVal productCategoryId As Integer, ByVal userState As Object)
            If (Me.ConnectionProductSearchOperationCompleted Is Nothing) Then
                Me.ConnectionProductSearchOperationCompleted = AddressOf Me.OnConnectionProductSearchOperationCompleted
            End If
            ' Same twelve-element order as the blocking function.
            Me.InvokeAsync("ConnectionProductSearch", New Object() {iCountryID, iSiteID, iProductID, iShowTariff, iNetworkID, iServiceProviderID, strDealerCode, iisActive, ProductName, ProductCode, Duration, productCategoryId}, Me.ConnectionProductSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectionProductSearchOperationCompleted(ByVal arg As Object)
            ' Completion is ignored when no handler is attached.
            If (Not (Me.ConnectionProductSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied through unchanged from the invoke
                ' args.
                RaiseEvent ConnectionProductSearchCompleted(Me, New ConnectionProductSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same inputs as ConnectionProductSearch with ConnectionTypeID appended, under a distinct
        ''' action, so the two are separate server operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionProductSearchByConnectionType", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionProductSearchByConnectionType(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal iShowTariff As Integer, ByVal iNetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String, ByVal iisActive As Boolean, ByVal ProductName As String, ByVal ProductCode As String, ByVal Duration As String, ByVal productCategoryId As Integer, ByVal ConnectionTypeID As Integer) As System.Data.DataSet
            ' Thirteen elements; ConnectionTypeID is appended after productCategoryId, so existing
            ' positions line up with the shorter search.
            Dim results() As Object = Me.Invoke("ConnectionProductSearchByConnectionType", New Object() {iCountryID, iSiteID, iProductID, iShowTariff, iNetworkID, iServiceProviderID, strDealerCode, iisActive, ProductName, ProductCode, Duration, productCategoryId, ConnectionTypeID})
            ' The DataSet comes back as element 0, just as for the shorter search.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ConnectionProductSearchByConnectionTypeAsync(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal iShowTariff As Integer, ByVal iNetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String, ByVal iisActive As Boolean, ByVal ProductName As String, ByVal ProductCode As String, ByVal Duration As String, ByVal productCategoryId As Integer, ByVal ConnectionTypeID As Integer)
            ' Forwards the thirteen arguments with Nothing as userState.
            Me.ConnectionProductSearchByConnectionTypeAsync(iCountryID, iSiteID, iProductID, iShowTariff, iNetworkID, iServiceProviderID, strDealerCode, iisActive, ProductName, ProductCode, Duration, productCategoryId, ConnectionTypeID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form that reports through ConnectionProductSearchByConnectionTypeCompleted.
        ''' </summary>
        Public Overloads Sub ConnectionProductSearchByConnectionTypeAsync(ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal iShowTariff As Integer, ByVal iNetworkID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String, ByVal iisActive As Boolean, ByVal ProductName As String, ByVal ProductCode As String, ByVal Duration As String, ByVal productCategoryId As Integer, ByVal ConnectionTypeID As Integer, ByVal userState As Object)
            If (Me.ConnectionProductSearchByConnectionTypeOperationCompleted Is Nothing) Then
                Me.ConnectionProductSearchByConnectionTypeOperationCompleted = AddressOf Me.OnConnectionProductSearchByConnectionTypeOperationCompleted
            End If
            ' Uses its own callback field, so completions from this operation and from
            ' ConnectionProductSearch never cross.
            Me.InvokeAsync("ConnectionProductSearchByConnectionType", New Object() {iCountryID, iSiteID, iProductID, iShowTariff, iNetworkID, iServiceProviderID, strDealerCode, iisActive, ProductName, ProductCode, Duration, productCategoryId, ConnectionTypeID}, Me.ConnectionProductSearchByConnectionTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectionProductSearchByConnectionTypeOperationCompleted(ByVal arg As Object)
            ' Without a handler the result is dropped.
            If (Not (Me.ConnectionProductSearchByConnectionTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionProductSearchByConnectionTypeCompleted(Me, New ConnectionProductSearchByConnectionTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up products for a sale by product code and barcode together, scoped by country,
        ''' site and dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchSale", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSearchSale(ByVal sProductCode As String, ByVal sBarcode As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Five elements: product code, barcode, country, site, then dealer code.
            Dim results() As Object = Me.Invoke("ProductSearchSale", New Object() {sProductCode, sBarcode, iCountryID, iSiteID, strDealerCode})
            ' The DataSet arrives as element 0 of the response.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductSearchSaleAsync(ByVal sProductCode As String, ByVal sBarcode As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.ProductSearchSaleAsync(sProductCode, sBarcode, iCountryID, iSiteID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the sale search; the DataSet reaches ProductSearchSaleCompleted handlers.
        ''' </summary>
        Public Overloads Sub ProductSearchSaleAsync(ByVal sProductCode As String, ByVal sBarcode As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductSearchSaleOperationCompleted Is Nothing) Then
                Me.ProductSearchSaleOperationCompleted = AddressOf Me.OnProductSearchSaleOperationCompleted
            End If
            ' Same five-element order as the blocking ProductSearchSale.
            Me.InvokeAsync("ProductSearchSale", New Object() {sProductCode, sBarcode, iCountryID, iSiteID, strDealerCode}, Me.ProductSearchSaleOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductSearchSaleOperationCompleted(ByVal arg As Object)
            ' No handler means the sale search result is discarded.
            If (Not (Me.ProductSearchSaleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductSearchSaleCompleted(Me, New ProductSearchSaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Barcode-only variant of the sale search: the product code is not part of this
        ''' operation's parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchByBarcode", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSearchByBarcode(ByVal sBarcode As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' For example, ProductSearchByBarcode("5012345", 1, 3, "D1") sends four elements in
            ' that order.
            Dim results() As Object = Me.Invoke("ProductSearchByBarcode", New Object() {sBarcode, iCountryID, iSiteID, strDealerCode})
            ' The DataSet arrives as element 0 of the response.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ProductSearchByBarcodeAsync(ByVal sBarcode As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.ProductSearchByBarcodeAsync(sBarcode, iCountryID, iSiteID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the barcode search; the DataSet reaches ProductSearchByBarcodeCompleted handlers.
        ''' </summary>
        Public Overloads Sub ProductSearchByBarcodeAsync(ByVal sBarcode As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductSearchByBarcodeOperationCompleted Is Nothing) Then
                Me.ProductSearchByBarcodeOperationCompleted = AddressOf Me.OnProductSearchByBarcodeOperationCompleted
            End If
            ' Four elements in the same order as the blocking function.
            Me.InvokeAsync("ProductSearchByBarcode", New Object() {sBarcode, iCountryID, iSiteID, strDealerCode}, Me.ProductSearchByBarcodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductSearchByBarcodeOperationCompleted(ByVal arg As Object)
            ' Without a handler the barcode result and any error are dropped.
            If (Not (Me.ProductSearchByBarcodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args carry the raw Results array together with Error, Cancelled and the
                ' caller's userState.
                RaiseEvent ProductSearchByBarcodeCompleted(Me, New ProductSearchByBarcodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
