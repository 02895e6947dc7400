' Adds several product search operations to the wsMain SOAP client. Each one sends the same long
' list of search filters to a remote web service and returns either a DataSet or a byte array.
' Every operation follows one pattern: a synchronous function packs the arguments into an object
' array in a fixed order, calls Invoke and casts the first result; an Async overload without user
' state forwards Nothing; and the Async overload with user state caches a completion delegate in a
' private field and calls InvokeAsync. When that call finishes, a private handler wraps the
' framework's completion data in an operation-specific event args object and raises the matching
' Completed event.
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
        ''' Cached completion delegate for ProductSearchChannelForNetDelaers calls. It stays Nothing
        ''' until the first asynchronous call creates it, and every later call on this instance
        ''' reuses it.
        ''' </summary>
        Private ProductSearchChannelForNetDelaersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for ProductSearchWithFCColumn. It is kept apart from the other
        ''' fields so each operation raises only its own Completed event.
        ''' </summary>
        Private ProductSearchWithFCColumnOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the first ProductSearchChannel overload. The field is named
        ''' after the message name ProductSearchChannel1 because the two overloads share one VB name
        ''' and still need separate callbacks.
        ''' </summary>
        Private ProductSearchChannel1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the fulfillment-site overload of ProductSearchChannel, which
        ''' travels under the message name ProductSearchChannel2.
        ''' </summary>
        Private ProductSearchChannel2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Starts ProductSearchChannelForNetDelaers without blocking and returns at once; the
        ''' outcome arrives only through the ProductSearchChannelForNetDelaersCompleted event. Its
        ''' filters are those of ProductSearchWithFCColumn without ExchangeRate. userState is handed
        ''' back unchanged in the event args, so a caller can tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub ProductSearchChannelForNetDelaersAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal SaleDate As Date, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' Binds the handler on first use, so one delegate instance serves all calls on this
            ' object. Without the check, a new but equivalent delegate would be allocated on every
            ' call.
            If (Me.ProductSearchChannelForNetDelaersOperationCompleted Is Nothing) Then
                Me.ProductSearchChannelForNetDelaersOperationCompleted = AddressOf Me.OnProductSearchChannelForNetDelaersOperationCompleted
            End If
            ' The array order must match the parameter order of the service operation, because the
            ' values are mapped to request elements by position. Swapping two values of the same
            ' type, such as ChannelID and StockSiteID, would still compile and would silently send
            ' the wrong filters. The delegate runs when the response or a failure arrives.
            Me.InvokeAsync("ProductSearchChannelForNetDelaers", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, SaleDate, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode}, Me.ProductSearchChannelForNetDelaersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, whether with results, an error or a cancellation. arg is
        ''' the framework's completion object, typed Object because SendOrPostCallback takes a
        ''' single Object.
        ''' </summary>
        Private Sub OnProductSearchChannelForNetDelaersOperationCompleted(ByVal arg As Object)
            ' Tests the hidden backing delegate that Visual Basic creates for the event under the
            ' event's name plus "Event". With no subscriber, the outcome, including any error, is
            ' discarded.
            If (Not (Me.ProductSearchChannelForNetDelaersCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync hands an InvokeCompletedEventArgs to this
                ' callback. Results holds the deserialized response values, with the return value
                ' at index 0.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the results, the error, the cancelled flag and the caller's userState
                ' into the operation-specific args. The event is raised inside the posted
                ' callback, so handlers run wherever the framework posts it, typically the
                ' starting thread when that thread has a synchronization context.
                RaiseEvent ProductSearchChannelForNetDelaersCompleted(Me, New ProductSearchChannelForNetDelaersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Maps this function to the ProductSearchWithFCColumn SOAP action using document/literal
        ''' wrapped messages. The parameters become child elements of one request element, named
        ''' after the parameters, so renaming a parameter changes what is sent on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchWithFCColumn", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSearchWithFCColumn(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal SaleDate As Date, ByVal ExchangeRate As Decimal, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Blocks until the service replies. ExchangeRate sits between SaleDate and
            ' IsPurchasedByCustomer and is the one value this operation adds to the
            ' ProductSearchChannelForNetDelaers list. A SOAP fault or a transport failure surfaces
            ' as an exception from Invoke, not as a return value.
            Dim results() As Object = Me.Invoke("ProductSearchWithFCColumn", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, SaleDate, ExchangeRate, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode})
            ' results(0) holds the return element. The response declares it base64Binary, so its
            ' text is decoded into the raw bytes returned here; the layout of those bytes is set
            ' by the service.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Overload that passes Nothing as userState, so the Completed event reports a UserState of
        ''' Nothing for calls started this way.
        ''' </summary>
        Public Overloads Sub ProductSearchWithFCColumnAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal SaleDate As Date, ByVal ExchangeRate As Decimal, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String)
            ' Forwards every argument in the same order. Adding a filter means extending this
            ' call, the overload below and the synchronous function together, or the three would
            ' send different requests.
            Me.ProductSearchWithFCColumnAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, SaleDate, ExchangeRate, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous counterpart of ProductSearchWithFCColumn. It returns immediately and
        ''' reports through ProductSearchWithFCColumnCompleted, carrying userState back to the
        ''' handler.
        ''' </summary>
        Public Overloads Sub ProductSearchWithFCColumnAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal SaleDate As Date, ByVal ExchangeRate As Decimal, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' Same lazy creation as the other operations. The field belongs to the instance, so
            ' each wsMain object builds its own delegate.
            If (Me.ProductSearchWithFCColumnOperationCompleted Is Nothing) Then
                Me.ProductSearchWithFCColumnOperationCompleted = AddressOf Me.OnProductSearchWithFCColumnOperationCompleted
            End If
            ' Uses the same operation name and argument order as the synchronous call, so both
            ' paths send identical requests. The Results passed on to the event hold the same
            ' values that Invoke returns to the synchronous function.
            Me.InvokeAsync("ProductSearchWithFCColumn", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, SaleDate, ExchangeRate, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode}, Me.ProductSearchWithFCColumnOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ProductSearchWithFCColumn, built the same way as the NetDelaers
        ''' handler.
        ''' </summary>
        Private Sub OnProductSearchWithFCColumnOperationCompleted(ByVal arg As Object)
            ' With no subscriber the outcome is dropped, so a ProductSearchWithFCColumnCompleted
            ' handler must be attached before the call completes or the result is lost.
            If (Not (Me.ProductSearchWithFCColumnCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Me as the sender, which lets one handler serve several wsMain instances
                ' and tell them apart.
                RaiseEvent ProductSearchWithFCColumnCompleted(Me, New ProductSearchWithFCColumnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two VB overloads are named ProductSearchChannel. This attribute fixes this overload's
        ''' SOAP action and its request and response element names as ProductSearchChannel, whatever
        ''' VB overload name is used.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannel", RequestElementName:="ProductSearchChannel", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="ProductSearchChannelResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        <System.Web.Services.WebMethodAttribute(MessageName:="ProductSearchChannel1")>  _
        Public Function ProductSearchChannel(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("ProductSearchChannelResult")> System.Data.DataSet
            ' Invoke receives the message name ProductSearchChannel1 from the WebMethod attribute
            ' rather than the VB name, because the message name is what singles out this overload;
            ' the plain name would match both. Compared with ProductSearchWithFCColumn, this list
            ' drops SaleDate and ExchangeRate.
            Dim results() As Object = Me.Invoke("ProductSearchChannel1", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode})
            ' The ProductSearchChannelResult element arrives deserialized as a DataSet. If
            ' results(0) is Nothing, CType yields Nothing, so the caller gets Nothing rather than
            ' an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of the first ProductSearchChannel overload. It is named after the
        ''' message name, so its delegate field and Completed event stay separate from the
        ''' fulfillment-site variant.
        ''' </summary>
        Public Overloads Sub ProductSearchChannel1Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String)
            ' Forwards the arguments unchanged with Nothing as userState.
            Me.ProductSearchChannel1Async(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking; completion is reported on
        ''' ProductSearchChannel1Completed with the given userState.
        ''' </summary>
        Public Overloads Sub ProductSearchChannel1Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            If (Me.ProductSearchChannel1OperationCompleted Is Nothing) Then
                Me.ProductSearchChannel1OperationCompleted = AddressOf Me.OnProductSearchChannel1OperationCompleted
            End If
            ' Uses the message name ProductSearchChannel1, as the synchronous overload does; the
            ' plain VB name would not single out this overload.
            Me.InvokeAsync("ProductSearchChannel1", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode}, Me.ProductSearchChannel1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the ProductSearchChannel1 message, with the same subscriber check
        ''' and wrapping as the other handlers.
        ''' </summary>
        Private Sub OnProductSearchChannel1OperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductSearchChannel1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductSearchChannel1Completed(Me, New ProductSearchChannel1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Despite the shared VB name, this overload targets the service operation
        ''' ProductSearchChannelWithFulfillmentSiteID. The SOAP action and the request element use
        ''' that name, and the result arrives in ProductSearchChannelWithFulfillmentSiteIDResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannelWithFulfillmentSiteID", RequestElementName:="ProductSearchChannelWithFulfillmentSiteID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="ProductSearchChannelWithFulfillmentSiteIDResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        <System.Web.Services.WebMethodAttribute(MessageName:="ProductSearchChannel2")>  _
        Public Function ProductSearchChannel(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("ProductSearchChannelWithFulfillmentSiteIDResult")> System.Data.DataSet
            ' The message name ProductSearchChannel2 selects this overload. FulfillmentSiteID sits
            ' right after BusinessTypeID and is the only value missing from the first overload's
            ' list. Because the two overloads otherwise take the same types in the same order, VB
            ' overload resolution tells them apart only by that extra Integer.
            Dim results() As Object = Me.Invoke("ProductSearchChannel2", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode})
            ' Same DataSet cast as the first overload: a Nothing result comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload below with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ProductSearchChannel2Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String)
            Me.ProductSearchChannel2Async(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the fulfillment-site search asynchronously and reports through
        ''' ProductSearchChannel2Completed.
        ''' </summary>
        Public Overloads Sub ProductSearchChannel2Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            If (Me.ProductSearchChannel2OperationCompleted Is Nothing) Then
                Me.ProductSearchChannel2OperationCompleted = AddressOf Me.OnProductSearchChannel2OperationCompleted
            End If
            ' Must use ProductSearchChannel2, matching the synchronous call, so the request
            ' reaches the fulfillment-site operation and not the plain ProductSearchChannel one.
            Me.InvokeAsync("ProductSearchChannel2", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode}, Me.ProductSearchChannel2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the ProductSearchChannel2 message, with the same subscriber check
        ''' and wrapping as the others.
        ''' </summary>
        Private Sub OnProductSearchChannel2OperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductSearchChannel2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductSearchChannel2Completed(Me, New ProductSearchChannel2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Targets ProductSearchChannelByConnectionType. Unlike the ProductSearchChannel overloads
        ''' it sets no element names and no MessageName, so the request, response and result
        ''' elements take their names from the method name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannelByConnectionType", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSearchChannelByConnectionType(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal ConnectionTypeID As Integer) As System.Data.DataSet
            ' The argument list is the fulfillment-site overload's list with ConnectionTypeID
            ' appended at the end. The value must stay last to match the order of the parameters
            ' that name the request elements.
            Dim results() As Object = Me.Invoke("ProductSearchChannelByConnectionType", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, ConnectionTypeID})
            ' Returns the deserialized DataSet, or Nothing when results(0) is Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload that forwards with Nothing as userState. Completion is reported through the
        ''' operation's event once the overload taking userState has started the call.
        ''' </summary>
        Public Overloads Sub ProductSearchChannelByConnectionTypeAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal ConnectionTypeID As Integer)
            ' Appends Nothing after ConnectionTypeID, so the call resolves to the overload whose
            ' final parameter is userState rather than calling itself.
            Me.ProductSearchChannelByConnectionTypeAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, ConnectionTypeID, Nothing)
        End Sub
        
    End Class
    
End Namespace
