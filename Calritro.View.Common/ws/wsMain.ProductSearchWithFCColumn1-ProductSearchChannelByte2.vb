' Client-side SOAP calls for several product-search operations on one remote service, each
' returning its result as a byte array decoded from a base64Binary element. The synchronous
' functions block inside Invoke and return the first value of the reply. The Async subs hand the
' same argument array to InvokeAsync, which later calls a per-operation SendOrPostCallback field.
' That field points at a private handler that wraps the InvokeCompletedEventArgs in an
' operation-specific event-args type and raises the matching Completed event. Overloads that share
' a VB name are told apart by the MessageName in their WebMethodAttribute, and the string passed
' to Invoke or InvokeAsync has to equal that MessageName.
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
        ''' Callback given to InvokeAsync for ProductSearchChannelByConnectionType. It stays Nothing
        ''' until the first asynchronous call on this instance, then keeps pointing at the private
        ''' completion handler for the life of the proxy.
        ''' </summary>
        Private ProductSearchChannelByConnectionTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for the ProductSearchWithFCColumn1 message, filled lazily by
        ''' ProductSearchWithFCColumn1Async and shared by every later async call of that message on
        ''' this instance.
        ''' </summary>
        Private ProductSearchWithFCColumn1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for the ProductSearchChannelForNetDelaers1 message, created on first
        ''' use in the userState overload of ProductSearchChannelForNetDelaers1Async.
        ''' </summary>
        Private ProductSearchChannelForNetDelaers1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for the ProductSearchChannelByte1 message, that is, the
        ''' ProductSearchChannelByte overload without FulfillmentSiteID.
        ''' </summary>
        Private ProductSearchChannelByte1OperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Overloads Sub ProductSearchChannelByConnectionTypeAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal ConnectionTypeID As Integer, ByVal userState As Object)
            ' The delegate is created once per instance, so repeated async calls reuse one
            ' callback object instead of allocating a new one for each request.
            If (Me.ProductSearchChannelByConnectionTypeOperationCompleted Is Nothing) Then
                Me.ProductSearchChannelByConnectionTypeOperationCompleted = AddressOf Me.OnProductSearchChannelByConnectionTypeOperationCompleted
            End If
            ' The array is serialized by position, so its 38 values must keep the order of this
            ' sub's parameters. Inserting a value in the middle would shift every later argument
            ' onto the wrong request element. userState is not sent to the server; it is held
            ' locally and comes back in the completion args.
            Me.InvokeAsync("ProductSearchChannelByConnectionType", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, ConnectionTypeID}, Me.ProductSearchChannelByConnectionTypeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called through the SendOrPostCallback field once the request finishes. Under the
        ''' event-based async pattern, the post goes to the synchronization context that was current
        ''' when InvokeAsync started, so a UI caller gets its event on the UI thread.
        ''' </summary>
        Private Sub OnProductSearchChannelByConnectionTypeOperationCompleted(ByVal arg As Object)
            ' VB names an event's hidden delegate field as the event name plus "Event". Testing
            ' that field skips building event args when no handler is attached, which means a
            ' finished call with no subscriber is dropped, along with any error it carried.
            If (Not (Me.ProductSearchChannelByConnectionTypeCompletedEvent) Is Nothing) Then
                ' The base class hands its callback an InvokeCompletedEventArgs as a plain Object,
                ' so a narrowing cast is needed to reach Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender is this proxy, so one handler can serve several proxy instances.
                ' Error and Cancelled are forwarded next to Results so a handler can tell a failed
                ' or cancelled call from a returned search.
                RaiseEvent ProductSearchChannelByConnectionTypeCompleted(Me, New ProductSearchChannelByConnectionTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.WebMethodAttribute(MessageName:="ProductSearchWithFCColumn1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchWithFCColumnWith"& _ 
            "FulfillmentSiteID", RequestElementName:="ProductSearchWithFCColumnWithFulfillmentSiteID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="ProductSearchWithFCColumnWithFulfillmentSiteIDResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSearchWithFCColumn(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal SaleDate As Date, ByVal ExchangeRate As Decimal, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("ProductSearchWithFCColumnWithFulfillmentSiteIDResult", DataType:="base64Binary")> Byte()
            ' The string is the MessageName ProductSearchWithFCColumn1, not the VB function name.
            ' On the wire the request element is ProductSearchWithFCColumnWithFulfillmentSiteID,
            ' as set in the attribute, so the server sees neither VB name. The 39 values follow
            ' this signature: SaleDate, then ExchangeRate, then FulfillmentSiteID. Invoke blocks
            ' until the reply arrives, and a SOAP fault from the server is raised here as a
            ' SoapException.
            Dim results() As Object = Me.Invoke("ProductSearchWithFCColumn1", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, SaleDate, ExchangeRate, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode})
            ' With Wrapped parameter style and a single return value, the result element lands at
            ' index 0. The XML serializer has already turned the base64 text into bytes because
            ' the return is marked DataType base64Binary.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSearchWithFCColumn1Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal SaleDate As Date, ByVal ExchangeRate As Decimal, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String)
            ' Convenience overload that forwards every argument unchanged and passes Nothing as
            ' userState, so handlers of ProductSearchWithFCColumn1Completed receive Nothing in
            ' UserState for calls made this way.
            Me.ProductSearchWithFCColumn1Async(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, SaleDate, ExchangeRate, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSearchWithFCColumn1Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal SaleDate As Date, ByVal ExchangeRate As Decimal, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' Same lazy setup as the other async entry points. The field is checked and assigned
            ' without locking, and a second assignment in a race would only store an equivalent
            ' delegate.
            If (Me.ProductSearchWithFCColumn1OperationCompleted Is Nothing) Then
                Me.ProductSearchWithFCColumn1OperationCompleted = AddressOf Me.OnProductSearchWithFCColumn1OperationCompleted
            End If
            ' The argument order must match both this sub and the synchronous
            ' ProductSearchWithFCColumn: SaleDate, ExchangeRate, FulfillmentSiteID. Both use the
            ' MessageName ProductSearchWithFCColumn1, so they produce the same request; this one
            ' just returns at once and reports through the event.
            Me.InvokeAsync("ProductSearchWithFCColumn1", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, SaleDate, ExchangeRate, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode}, Me.ProductSearchWithFCColumn1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ProductSearchWithFCColumn1. It runs only after InvokeAsync has
        ''' finished, whether the call succeeded, faulted or was cancelled.
        ''' </summary>
        Private Sub OnProductSearchWithFCColumn1OperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the reply bytes and any error for this call are discarded
            ' here without notice.
            If (Not (Me.ProductSearchWithFCColumn1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' invokeArgs.Results carries the decoded reply values unchanged into the typed
                ' args. UserState is the object the caller passed to the userState overload, or
                ' Nothing when the shorter overload was used.
                RaiseEvent ProductSearchWithFCColumn1Completed(Me, New ProductSearchWithFCColumn1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.WebMethodAttribute(MessageName:="ProductSearchChannelForNetDelaers1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannelForNetDelaersW"& _ 
            "ithFulfillmentSiteID", RequestElementName:="ProductSearchChannelForNetDelaersWithFulfillmentSiteID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="ProductSearchChannelForNetDelaersWithFulfillmentSiteIDResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSearchChannelForNetDelaers(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal SaleDate As Date, ByVal FulfillmentSiteID As Integer, ByVal ExchangeRate As Decimal, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("ProductSearchChannelForNetDelaersWithFulfillmentSiteIDResult", DataType:="base64Binary")> Byte()
            ' The MessageName ProductSearchChannelForNetDelaers1 selects this method's metadata;
            ' the request element is ProductSearchChannelForNetDelaersWithFulfillmentSiteID.
            ' Unlike ProductSearchWithFCColumn, the order here is SaleDate, then
            ' FulfillmentSiteID, then ExchangeRate, so code moving between the two must not reuse
            ' one positional layout. An Integer and a Decimal in swapped places would still
            ' compile under Option Strict Off.
            Dim results() As Object = Me.Invoke("ProductSearchChannelForNetDelaers1", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, SaleDate, FulfillmentSiteID, ExchangeRate, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode})
            ' Index 0 is the single wrapped result element,
            ' ProductSearchChannelForNetDelaersWithFulfillmentSiteIDResult, already decoded from
            ' base64 into a Byte array.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSearchChannelForNetDelaers1Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal SaleDate As Date, ByVal FulfillmentSiteID As Integer, ByVal ExchangeRate As Decimal, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String)
            ' Passes Nothing as userState. Every other argument, including the SaleDate,
            ' FulfillmentSiteID, ExchangeRate order, is forwarded exactly as received.
            Me.ProductSearchChannelForNetDelaers1Async(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, SaleDate, FulfillmentSiteID, ExchangeRate, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSearchChannelForNetDelaers1Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal SaleDate As Date, ByVal FulfillmentSiteID As Integer, ByVal ExchangeRate As Decimal, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' Builds the callback only on the first async call of this message, so later calls on
            ' the same instance reuse the stored delegate.
            If (Me.ProductSearchChannelForNetDelaers1OperationCompleted Is Nothing) Then
                Me.ProductSearchChannelForNetDelaers1OperationCompleted = AddressOf Me.OnProductSearchChannelForNetDelaers1OperationCompleted
            End If
            ' The 39-value array mirrors the parameter list of this sub and of the synchronous
            ' ProductSearchChannelForNetDelaers. Keeping the two in step ensures the async and
            ' blocking paths send identical requests for identical input.
            Me.InvokeAsync("ProductSearchChannelForNetDelaers1", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, SaleDate, FulfillmentSiteID, ExchangeRate, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode}, Me.ProductSearchChannelForNetDelaers1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ProductSearchChannelForNetDelaers1. It converts the generic
        ''' completion data into the operation-specific args type before raising the event.
        ''' </summary>
        Private Sub OnProductSearchChannelForNetDelaers1OperationCompleted(ByVal arg As Object)
            ' Raising only when the hidden event field is non-Nothing prevents a pointless
            ' allocation and avoids raising into no listeners.
            If (Not (Me.ProductSearchChannelForNetDelaers1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the four parts of the base completion args in the same
                ' order their constructor takes them: results, error, cancelled flag, user state.
                RaiseEvent ProductSearchChannelForNetDelaers1Completed(Me, New ProductSearchChannelForNetDelaers1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.WebMethodAttribute(MessageName:="ProductSearchChannelByte1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannelByte", RequestElementName:="ProductSearchChannelByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="ProductSearchChannelByteResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSearchChannelByte(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("ProductSearchChannelByteResult", DataType:="base64Binary")> Byte()
            ' First ProductSearchChannelByte overload: no SaleDate, ExchangeRate or
            ' FulfillmentSiteID, so the array holds 36 values ending with IsPurchasedByCustomer,
            ' DateFrom, DateTo, PurchasedCustomerID, DealerCode. The string
            ' ProductSearchChannelByte1 must match this overload's MessageName. If it named the
            ' other overload's message, the framework would look up metadata for a 37-parameter
            ' request.
            Dim results() As Object = Me.Invoke("ProductSearchChannelByte1", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode})
            ' The reply element is ProductSearchChannelByteResult. Its base64 content arrives
            ' decoded, and the cast makes it the function's Byte array.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSearchChannelByte1Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String)
            ' Shorter overload that supplies Nothing for userState. The 36 search arguments keep
            ' the order of the synchronous ProductSearchChannelByte overload that shares this
            ' MessageName.
            Me.ProductSearchChannelByte1Async(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSearchChannelByte1Async(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' Lazy creation of the ProductSearchChannelByte1 callback; once set, the field is
            ' never reset to Nothing by this code.
            If (Me.ProductSearchChannelByte1OperationCompleted Is Nothing) Then
                Me.ProductSearchChannelByte1OperationCompleted = AddressOf Me.OnProductSearchChannelByte1OperationCompleted
            End If
            ' The request goes out under the message ProductSearchChannelByte1 with the plain
            ' ProductSearchChannelByte element, the same request the first synchronous overload
            ' sends. Completion comes back through the stored callback together with userState.
            Me.InvokeAsync("ProductSearchChannelByte1", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode}, Me.ProductSearchChannelByte1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ProductSearchChannelByte1, called through the SendOrPostCallback
        ''' once InvokeAsync has a result, an error or a cancellation.
        ''' </summary>
        Private Sub OnProductSearchChannelByte1OperationCompleted(ByVal arg As Object)
            ' Without a subscriber nothing is raised, so callers that start the async search must
            ' attach to ProductSearchChannelByte1Completed before calling.
            If (Not (Me.ProductSearchChannelByte1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw completion data in ProductSearchChannelByte1CompletedEventArgs and
                ' passes this proxy as the sender to every attached handler.
                RaiseEvent ProductSearchChannelByte1Completed(Me, New ProductSearchChannelByte1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.WebMethodAttribute(MessageName:="ProductSearchChannelByte2"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannelByteWithFulfil"& _ 
            "lmentSiteID", RequestElementName:="ProductSearchChannelByteWithFulfillmentSiteID", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="ProductSearchChannelByteWithFulfillmentSiteIDResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSearchChannelByte(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("ProductSearchChannelByteWithFulfillmentSiteIDResult", DataType:="base64Binary")> Byte()
            ' Second ProductSearchChannelByte overload. It adds FulfillmentSiteID right after
            ' BusinessTypeID, making 37 values. VB chooses between the overloads by argument list:
            ' a call with 36 arguments binds to the first and sends ProductSearchChannelByte,
            ' while a call with 37 binds here and sends
            ' ProductSearchChannelByteWithFulfillmentSiteID. The string ProductSearchChannelByte2
            ' is what keeps the two apart for the SOAP layer.
            Dim results() As Object = Me.Invoke("ProductSearchChannelByte2", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerCode})
            ' The single result element, ProductSearchChannelByteWithFulfillmentSiteIDResult, sits
            ' at index 0 and is returned as the decoded Byte array.
            Return CType(results(0),Byte())
        End Function
        
    End Class
    
End Namespace
