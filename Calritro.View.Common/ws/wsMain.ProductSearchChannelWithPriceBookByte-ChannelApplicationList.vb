' Client-side SOAP calls for nine operations on the wsMain service, added to a partial class that
' derives from SoapHttpClientProtocol. Each operation has three entry points: a blocking function
' that passes its arguments by position to Invoke and casts the first reply element; an async
' overload that forwards with no user state; and an async overload that calls InvokeAsync. That
' last overload first binds a SendOrPostCallback field to a private completion handler, once. Each
' handler here unwraps the framework's InvokeCompletedEventArgs and raises the operation's
' Completed event with a typed args object. The callback fields are the only state shared between
' calls, and byte arrays travel as base64 text inside the XML.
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
        ''' Completion delegate for the product search, created on the first async call and reused
        ''' afterwards; it stays Nothing if only the blocking function is ever called.
        ''' </summary>
        Private ProductSearchChannelWithPriceBookByteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same lazily created completion delegate, here for the dealer return item listing.
        ''' </summary>
        Private ListDealerReturnItemWithTrackableRangeByteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for saving a dealer return; bound on first use by
        ''' SaveDealerReturnByteWithTransactionAsync.
        ''' </summary>
        Private SaveDealerReturnByteWithTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the sale despatch save, which returns a DataSet plus three
        ''' values that the blocking form copies back into ByRef arguments.
        ''' </summary>
        Private SaleDespatchSaveByteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the kit fund balance check.
        ''' </summary>
        Private CheckCustomerActualKitFundBalanceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the kit fund report.
        ''' </summary>
        Private KitFundReportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the unapproved dealer query.
        ''' </summary>
        Private GetUnApprovedDealerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the rejected dealer update.
        ''' </summary>
        Private UpdateRejectedDealerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for the channel application list; ChannelApplicationListAsync binds
        ''' it to OnChannelApplicationListOperationCompleted.
        ''' </summary>
        Private ChannelApplicationListOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSearchChannelWithPriceBookByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSearchChannelWithPriceBookByte(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerID As Integer, ByVal DealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke finds this function's SOAP attributes by method name, so the string must
            ' equal the function name. The 38 values must keep the parameter order, because
            ' wrapped literal style writes one element per parameter in that order. bActive goes
            ' out as an Integer, and both Date values are always sent because Date cannot be
            ' Nothing. A SOAP fault from the server surfaces here as an exception.
            Dim results() As Object = Me.Invoke("ProductSearchChannelWithPriceBookByte", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerID, DealerCode})
            ' results(0) holds the decoded base64 return value. An empty reply element casts to
            ' Nothing rather than failing, so callers should check for Nothing before reading the
            ' bytes.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSearchChannelWithPriceBookByteAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerID As Integer, ByVal DealerCode As String)
            ' Forwards every argument unchanged and passes Nothing as userState, so the completion
            ' event's UserState will be Nothing.
            Me.ProductSearchChannelWithPriceBookByteAsync(sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerID, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSearchChannelWithPriceBookByteAsync(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' The check keeps one delegate instance per client object instead of allocating a new
            ' one on every call.
            If (Me.ProductSearchChannelWithPriceBookByteOperationCompleted Is Nothing) Then
                ' The delegate targets the private handler below, which turns the raw callback
                ' argument into the typed Completed event.
                Me.ProductSearchChannelWithPriceBookByteOperationCompleted = AddressOf Me.OnProductSearchChannelWithPriceBookByteOperationCompleted
            End If
            ' InvokeAsync returns immediately. A failure does not throw here; it arrives later in
            ' the Error property of the completion arguments. A non-null userState has to differ
            ' from that of any call still in flight on this client.
            Me.InvokeAsync("ProductSearchChannelWithPriceBookByte", New Object() {sName, sProductCode, sManufacturer, iSupplierID, sAccCode, bActive, iProductClassID, iProductCategoryID, sBarcode, sDescription, iDepartmentID, sAttribute, iCountryID, iSiteID, iProductHandsetID, iProductTariffID, SearchType, ChannelID, StockSiteID, ConnectionDuration, ManufacturerID, NetworkID, ServiceProviderID, ProductID, PriceTypeID, ConnectionDefinitionID, IsSharerTariff, TariffType, CustomerID, TrackableNumber, BusinessTypeID, FulfillmentSiteID, IsPurchasedByCustomer, DateFrom, DateTo, PurchasedCustomerID, DealerID, DealerCode}, Me.ProductSearchChannelWithPriceBookByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the framework when the async call ends, whether it succeeded, failed or was
        ''' cancelled; arg carries the reply array and that outcome.
        ''' </summary>
        Private Sub OnProductSearchChannelWithPriceBookByteOperationCompleted(ByVal arg As Object)
            ' ProductSearchChannelWithPriceBookByteCompletedEvent is the backing field Visual
            ' Basic creates for the event. With no subscribers the reply, including any error, is
            ' dropped without notice.
            If (Not (Me.ProductSearchChannelWithPriceBookByteCompletedEvent) Is Nothing) Then
                ' The framework passes an InvokeCompletedEventArgs as the callback argument, so
                ' the direct cast matches what InvokeAsync delivers.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on, so the typed args object can read the
                ' return value from index 0, as the blocking function does.
                RaiseEvent ProductSearchChannelWithPriceBookByteCompleted(Me, New ProductSearchChannelWithPriceBookByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListDealerReturnItemWithTrackableRangeByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListDealerReturnItemWithTrackableRangeByte(ByVal DealerID As Integer, ByVal StartSerial As String, ByVal EndSerial As String, ByVal RangeQty As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableIDList As String, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Seven values in parameter order: dealer, serial range bounds, range quantity,
            ' format, an ID list as a single string, and the dealer code. Like the search call,
            ' the reply is a base64 byte array.
            Dim results() As Object = Me.Invoke("ListDealerReturnItemWithTrackableRangeByte", New Object() {DealerID, StartSerial, EndSerial, RangeQty, TrackableFormatID, TrackableIDList, strDealerCode})
            ' A missing return element yields Nothing instead of an empty array.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListDealerReturnItemWithTrackableRangeByteAsync(ByVal DealerID As Integer, ByVal StartSerial As String, ByVal EndSerial As String, ByVal RangeQty As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableIDList As String, ByVal strDealerCode As String)
            ' Overload without user state; the completion event will report UserState as Nothing.
            Me.ListDealerReturnItemWithTrackableRangeByteAsync(DealerID, StartSerial, EndSerial, RangeQty, TrackableFormatID, TrackableIDList, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListDealerReturnItemWithTrackableRangeByteAsync(ByVal DealerID As Integer, ByVal StartSerial As String, ByVal EndSerial As String, ByVal RangeQty As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableIDList As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Binds the completion delegate only once, on the first async listing request from
            ' this client instance.
            If (Me.ListDealerReturnItemWithTrackableRangeByteOperationCompleted Is Nothing) Then
                Me.ListDealerReturnItemWithTrackableRangeByteOperationCompleted = AddressOf Me.OnListDealerReturnItemWithTrackableRangeByteOperationCompleted
            End If
            ' The argument array mirrors the blocking call exactly, so both paths send identical
            ' requests for the same inputs.
            Me.InvokeAsync("ListDealerReturnItemWithTrackableRangeByte", New Object() {DealerID, StartSerial, EndSerial, RangeQty, TrackableFormatID, TrackableIDList, strDealerCode}, Me.ListDealerReturnItemWithTrackableRangeByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the listing reply or its failure arrives; it does nothing further unless a
        ''' handler is attached to ListDealerReturnItemWithTrackableRangeByteCompleted.
        ''' </summary>
        Private Sub OnListDealerReturnItemWithTrackableRangeByteOperationCompleted(ByVal arg As Object)
            ' Tests the event's backing field rather than raising blindly, so no args object is
            ' built when nobody listens.
            If (Not (Me.ListDealerReturnItemWithTrackableRangeByteCompletedEvent) Is Nothing) Then
                ' Converts the untyped callback argument to the framework's completion type before
                ' reading Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied through unchanged, so subscribers must
                ' check Error and Cancelled before using the result.
                RaiseEvent ListDealerReturnItemWithTrackableRangeByteCompleted(Me, New ListDealerReturnItemWithTrackableRangeByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveDealerReturnByteWithTransaction", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveDealerReturnByteWithTransaction(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal byt() As Byte, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The byt array is sent base64-encoded in the request body, as the XmlElementAttribute
            ' on the parameter declares. The reply is likewise a base64 byte array.
            Dim results() As Object = Me.Invoke("SaveDealerReturnByteWithTransaction", New Object() {byt, strDealerCode})
            ' Returns the server's bytes as they arrive; the client does not decode them into
            ' anything else.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveDealerReturnByteWithTransactionAsync(ByVal byt() As Byte, ByVal strDealerCode As String)
            ' Passes Nothing as userState; callers that issue several saves at once and need to
            ' tell replies apart should use the overload with userState.
            Me.SaveDealerReturnByteWithTransactionAsync(byt, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveDealerReturnByteWithTransactionAsync(ByVal byt() As Byte, ByVal strDealerCode As String, ByVal userState As Object)
            ' The first async save creates the delegate; later saves reuse it.
            If (Me.SaveDealerReturnByteWithTransactionOperationCompleted Is Nothing) Then
                Me.SaveDealerReturnByteWithTransactionOperationCompleted = AddressOf Me.OnSaveDealerReturnByteWithTransactionOperationCompleted
            End If
            ' The same two values as the blocking call go into the request, byte array first and
            ' then the dealer code.
            Me.InvokeAsync("SaveDealerReturnByteWithTransaction", New Object() {byt, strDealerCode}, Me.SaveDealerReturnByteWithTransactionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the save; it forwards the outcome only when the event has
        ''' subscribers.
        ''' </summary>
        Private Sub OnSaveDealerReturnByteWithTransactionOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, a failed save raises nothing and the caller gets no signal.
            If (Not (Me.SaveDealerReturnByteWithTransactionCompletedEvent) Is Nothing) Then
                ' The argument type is fixed by the framework's async pattern, so the cast matches
                ' what InvokeAsync hands over.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed args from the raw reply array together with the error,
                ' cancellation flag and caller state.
                RaiseEvent SaveDealerReturnByteWithTransactionCompleted(Me, New SaveDealerReturnByteWithTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleDespatchSaveByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleDespatchSaveByte(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsChangesByt() As Byte, ByRef DespatchID As Integer, ByRef IsSucssesfull As Boolean, ByVal TypeOfDespatch As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsConnectByt() As Byte, ByRef sError As String, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' DespatchID, IsSucssesfull and sError are both sent with the request and filled from
            ' the reply. In the reply array the return DataSet comes first at index 0, then the
            ' ByRef parameters in declaration order.
            Dim results() As Object = Me.Invoke("SaleDespatchSaveByte", New Object() {dsChangesByt, DespatchID, IsSucssesfull, TypeOfDespatch, dsConnectByt, sError, SiteID, EmployeeID, strDealerCode})
            ' Example: with results = {ds, 57, True, ""}, DespatchID becomes 57. If the element is
            ' absent, CType of Nothing to Integer gives 0.
            DespatchID = CType(results(1),Integer)
            ' Index 2 is the second ByRef parameter; a missing value converts to False.
            IsSucssesfull = CType(results(2),Boolean)
            ' Index 3 is the error text; a missing value leaves sError as Nothing rather than an
            ' empty string.
            sError = CType(results(3),String)
            ' The DataSet is read last, after all ByRef arguments have been written back, so the
            ' caller sees every output before the function returns.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleDespatchSaveByteAsync(ByVal dsChangesByt() As Byte, ByVal DespatchID As Integer, ByVal IsSucssesfull As Boolean, ByVal TypeOfDespatch As Integer, ByVal dsConnectByt() As Byte, ByVal sError As String, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            ' Here the three output parameters are taken ByVal, so the caller's variables are
            ' never updated. Any returned values can reach the caller only through the completion
            ' event's arguments.
            Me.SaleDespatchSaveByteAsync(dsChangesByt, DespatchID, IsSucssesfull, TypeOfDespatch, dsConnectByt, sError, SiteID, EmployeeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleDespatchSaveByteAsync(ByVal dsChangesByt() As Byte, ByVal DespatchID As Integer, ByVal IsSucssesfull As Boolean, ByVal TypeOfDespatch As Integer, ByVal dsConnectByt() As Byte, ByVal sError As String, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily binds the completion delegate for async despatch saves.
            If (Me.SaleDespatchSaveByteOperationCompleted Is Nothing) Then
                Me.SaleDespatchSaveByteOperationCompleted = AddressOf Me.OnSaleDespatchSaveByteOperationCompleted
            End If
            ' The request carries the same nine values, in the same order, as the blocking call,
            ' including the current values of the three output parameters.
            Me.InvokeAsync("SaleDespatchSaveByte", New Object() {dsChangesByt, DespatchID, IsSucssesfull, TypeOfDespatch, dsConnectByt, sError, SiteID, EmployeeID, strDealerCode}, Me.SaleDespatchSaveByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the despatch save; Results here holds the DataSet and the three
        ''' output values in the order the blocking function reads them.
        ''' </summary>
        Private Sub OnSaleDespatchSaveByteOperationCompleted(ByVal arg As Object)
            ' Tests for subscribers on SaleDespatchSaveByteCompleted before doing any work.
            If (Not (Me.SaleDespatchSaveByteCompletedEvent) Is Nothing) Then
                ' Casts the callback argument to the framework's completion type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the full Results array, so the typed args object can reach indexes 1 to 3
                ' as well as index 0.
                RaiseEvent SaleDespatchSaveByteCompleted(Me, New SaleDespatchSaveByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckCustomerActualKitFundBalance", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckCustomerActualKitFundBalance(ByVal iCustomerID As Integer, ByVal iSaleOrderID As Integer, ByVal KitFundAmount As Decimal, ByVal KitFundDiscount As Decimal, ByVal strDealerCode As String) As System.Data.DataSet
            ' The two Decimal amounts are serialized as XML decimals, so their precision carries
            ' over the wire unchanged.
            Dim results() As Object = Me.Invoke("CheckCustomerActualKitFundBalance", New Object() {iCustomerID, iSaleOrderID, KitFundAmount, KitFundDiscount, strDealerCode})
            ' Returns the reply as a DataSet; a missing element gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckCustomerActualKitFundBalanceAsync(ByVal iCustomerID As Integer, ByVal iSaleOrderID As Integer, ByVal KitFundAmount As Decimal, ByVal KitFundDiscount As Decimal, ByVal strDealerCode As String)
            ' Forwards with no user state.
            Me.CheckCustomerActualKitFundBalanceAsync(iCustomerID, iSaleOrderID, KitFundAmount, KitFundDiscount, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckCustomerActualKitFundBalanceAsync(ByVal iCustomerID As Integer, ByVal iSaleOrderID As Integer, ByVal KitFundAmount As Decimal, ByVal KitFundDiscount As Decimal, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the completion delegate on the first async balance check.
            If (Me.CheckCustomerActualKitFundBalanceOperationCompleted Is Nothing) Then
                Me.CheckCustomerActualKitFundBalanceOperationCompleted = AddressOf Me.OnCheckCustomerActualKitFundBalanceOperationCompleted
            End If
            ' The arguments keep the order of the blocking call: customer, sale order, the two
            ' amounts, then the dealer code.
            Me.InvokeAsync("CheckCustomerActualKitFundBalance", New Object() {iCustomerID, iSaleOrderID, KitFundAmount, KitFundDiscount, strDealerCode}, Me.CheckCustomerActualKitFundBalanceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the balance check; it raises
        ''' CheckCustomerActualKitFundBalanceCompleted only when something is subscribed.
        ''' </summary>
        Private Sub OnCheckCustomerActualKitFundBalanceOperationCompleted(ByVal arg As Object)
            ' With no subscriber the DataSet reply is discarded.
            If (Not (Me.CheckCustomerActualKitFundBalanceCompletedEvent) Is Nothing) Then
                ' Reads the raw outcome from the framework's completion argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps results, error, cancellation and user state in the operation's own args
                ' type.
                RaiseEvent CheckCustomerActualKitFundBalanceCompleted(Me, New CheckCustomerActualKitFundBalanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/KitFundReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KitFundReport(ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal NetWorkID As Integer, ByVal Status As Integer, ByVal ConnectionTypeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ReportType As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' FromDate and ToDate are always sent because Date cannot be Nothing; the client does
            ' not check that FromDate is before ToDate.
            Dim results() As Object = Me.Invoke("KitFundReport", New Object() {SiteID, EmployeeID, NetWorkID, Status, ConnectionTypeID, FromDate, ToDate, ReportType, ChannelID, strDealerCode})
            ' The report comes back as a DataSet taken from the first reply element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub KitFundReportAsync(ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal NetWorkID As Integer, ByVal Status As Integer, ByVal ConnectionTypeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ReportType As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String)
            ' Passes every filter through unchanged, with Nothing as userState.
            Me.KitFundReportAsync(SiteID, EmployeeID, NetWorkID, Status, ConnectionTypeID, FromDate, ToDate, ReportType, ChannelID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub KitFundReportAsync(ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal NetWorkID As Integer, ByVal Status As Integer, ByVal ConnectionTypeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ReportType As Integer, ByVal ChannelID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Binds the report completion delegate once per client instance.
            If (Me.KitFundReportOperationCompleted Is Nothing) Then
                Me.KitFundReportOperationCompleted = AddressOf Me.OnKitFundReportOperationCompleted
            End If
            ' Sends the same ten values as the blocking call, in the same order.
            Me.InvokeAsync("KitFundReport", New Object() {SiteID, EmployeeID, NetWorkID, Status, ConnectionTypeID, FromDate, ToDate, ReportType, ChannelID, strDealerCode}, Me.KitFundReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the report; the report reaches the caller only through
        ''' KitFundReportCompleted.
        ''' </summary>
        Private Sub OnKitFundReportOperationCompleted(ByVal arg As Object)
            ' Skips everything when no handler is attached, including reporting any failure.
            If (Not (Me.KitFundReportCompletedEvent) Is Nothing) Then
                ' Casts the framework's callback argument to read the reply.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event on this client, passing the reply array along with the
                ' error and cancellation state.
                RaiseEvent KitFundReportCompleted(Me, New KitFundReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetUnApprovedDealer", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUnApprovedDealer(
                    ByVal strDealerCode As String, _
                    ByVal DateFrom As Date, _
                    ByVal DateTo As Date, _
                    ByVal AccountManagerID As Integer, _
                    ByVal LoggedInUser As Integer) As System.Data.DataSet
            ' The dealer code goes first here, unlike most calls in this file where it comes last;
            ' the array must still follow the parameter order.
            Dim results() As Object = Me.Invoke("GetUnApprovedDealer", New Object() {strDealerCode, DateFrom, DateTo, AccountManagerID, LoggedInUser})
            ' The DataSet from index 0, or Nothing when the reply carries none.
            Return CType(results(0), System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetUnApprovedDealerAsync(
                    ByVal strDealerCode As String, _
                    ByVal DateFrom As Date, _
                    ByVal DateTo As Date, _
                    ByVal AccountManagerID As Integer, _
                    ByVal LoggedInUser As Integer)
            ' Forwards the five filters with no user state.
            Me.GetUnApprovedDealerAsync(strDealerCode, DateFrom, DateTo, AccountManagerID, LoggedInUser, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetUnApprovedDealerAsync(
                    ByVal strDealerCode As String, _
                    ByVal DateFrom As Date, _
                    ByVal DateTo As Date, _
                    ByVal AccountManagerID As Integer, _
                    ByVal LoggedInUser As Integer, _
                    ByVal userState As Object)
            ' Binds the delegate for unapproved dealer queries on first async use.
            If (Me.GetUnApprovedDealerOperationCompleted Is Nothing) Then
                Me.GetUnApprovedDealerOperationCompleted = AddressOf Me.OnGetUnApprovedDealerOperationCompleted
            End If
            ' The argument order matches the blocking function, with the dealer code first.
            Me.InvokeAsync("GetUnApprovedDealer", New Object() {strDealerCode, DateFrom, DateTo, AccountManagerID, LoggedInUser}, Me.GetUnApprovedDealerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the unapproved dealer query.
        ''' </summary>
        Private Sub OnGetUnApprovedDealerOperationCompleted(ByVal arg As Object)
            ' Raises the event only when GetUnApprovedDealerCompleted has subscribers.
            If (Not (Me.GetUnApprovedDealerCompletedEvent) Is Nothing) Then
                ' Converts the callback argument to the framework's completion type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw Results array to the typed args, which read the DataSet from it.
                RaiseEvent GetUnApprovedDealerCompleted(Me, New GetUnApprovedDealerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateRejectedDealer", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateRejectedDealer(ByVal customerID As Integer, ByVal Comment As String, ByVal ApprovedUser As String, ByVal strDealerCode As String, ByVal ApprovalStatus As Boolean) As Boolean
            ' ApprovalStatus is sent as a Boolean alongside the comment and approving user, in
            ' parameter order.
            Dim results() As Object = Me.Invoke("UpdateRejectedDealer", New Object() {customerID, Comment, ApprovedUser, strDealerCode, ApprovalStatus})
            ' The Boolean reply is taken from index 0; an absent value converts to False, which
            ' looks the same as a false result from the server.
            Return CType(results(0), Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateRejectedDealerAsync(ByVal customerID As Integer, ByVal Comment As String, ByVal ApprovedUser As String, ByVal strDealerCode As String, ByVal ApprovalStatus As Boolean)
            ' Forwards with Nothing as userState.
            Me.UpdateRejectedDealerAsync(customerID, Comment, ApprovedUser, strDealerCode, ApprovalStatus, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateRejectedDealerAsync(ByVal customerID As Integer, ByVal Comment As String, ByVal ApprovedUser As String, ByVal strDealerCode As String, ByVal ApprovalStatus As Boolean, ByVal userState As Object)
            ' Creates the completion delegate on the first async update.
            If (Me.UpdateRejectedDealerOperationCompleted Is Nothing) Then
                Me.UpdateRejectedDealerOperationCompleted = AddressOf Me.OnUpdateRejectedDealerOperationCompleted
            End If
            ' Sends the same five values as the blocking update.
            Me.InvokeAsync("UpdateRejectedDealer", New Object() {customerID, Comment, ApprovedUser, strDealerCode, ApprovalStatus}, Me.UpdateRejectedDealerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the update; any outcome, including an error, is only visible
        ''' through UpdateRejectedDealerCompleted.
        ''' </summary>
        Private Sub OnUpdateRejectedDealerOperationCompleted(ByVal arg As Object)
            ' Does nothing if no handler is attached.
            If (Not (Me.UpdateRejectedDealerCompletedEvent) Is Nothing) Then
                ' Reads the completion data passed by the framework.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes results, error, cancellation flag and user state to the typed args
                ' unchanged.
                RaiseEvent UpdateRejectedDealerCompleted(Me, New UpdateRejectedDealerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ChannelApplicationList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChannelApplicationList(ByVal strDealerCode As String) As System.Data.DataSet
            ' The dealer code is the only argument, sent as a one-element array.
            Dim results() As Object = Me.Invoke("ChannelApplicationList", New Object() {strDealerCode})
            ' Returns the first reply element as a DataSet, or Nothing if it is absent.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ChannelApplicationListAsync(ByVal strDealerCode As String)
            ' Forwards with Nothing as userState, so the completion event cannot tell overlapping
            ' list calls apart.
            Me.ChannelApplicationListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ChannelApplicationListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Binds the delegate once, pointing it at OnChannelApplicationListOperationCompleted.
            If (Me.ChannelApplicationListOperationCompleted Is Nothing) Then
                Me.ChannelApplicationListOperationCompleted = AddressOf Me.OnChannelApplicationListOperationCompleted
            End If
            ' Starts the request and returns at once; the result arrives later through the bound
            ' completion delegate.
            Me.InvokeAsync("ChannelApplicationList", New Object() {strDealerCode}, Me.ChannelApplicationListOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
