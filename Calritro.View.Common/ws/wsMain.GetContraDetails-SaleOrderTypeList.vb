' Wraps a set of remote SOAP operations as ordinary method calls on a client proxy. Each operation
' comes three ways: a blocking function, a short asynchronous overload, and a full asynchronous
' overload that takes a caller token. The blocking function passes the operation name and an
' argument array to the inherited Invoke. Invoke serializes the arguments, waits for the reply and
' returns its values in an array, and slot 0 is cast to the declared return type. The asynchronous
' path calls InvokeAsync with a callback delegate kept in a field; when the reply arrives, the
' callback packs the outcome into typed event args and raises the matching Completed event.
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
        ''' Starts the operation without blocking. The data set, order id and dealer code are
        ''' serialized in that order, and userState comes back unchanged as the completed event's
        ''' UserState, so a handler can tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub SaleOrderDesPatchAndInvoiceUpdatetAsync(ByVal ds As System.Data.DataSet, ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is built only while the field is still Nothing and is then
            ' reused by every later call, so repeated calls share one delegate instead of
            ' allocating a new one each time.
            If (Me.SaleOrderDesPatchAndInvoiceUpdatetOperationCompleted Is Nothing) Then
                Me.SaleOrderDesPatchAndInvoiceUpdatetOperationCompleted = AddressOf Me.OnSaleOrderDesPatchAndInvoiceUpdatetOperationCompleted
            End If
            ' InvokeAsync returns at once. The reply, a fault or a cancellation is handed later to
            ' the stored callback rather than thrown here, so a try block around this call will
            ' not catch a server error.
            Me.InvokeAsync("SaleOrderDesPatchAndInvoiceUpdatet", New Object() {ds, SaleOrderID, strDealerCode}, Me.SaleOrderDesPatchAndInvoiceUpdatetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the outcome of the asynchronous call. InvokeAsync posts it through the
        ''' synchronization context that was current when the call started, so in a UI application
        ''' the event is raised on the thread that started the call.
        ''' </summary>
        Private Sub OnSaleOrderDesPatchAndInvoiceUpdatetOperationCompleted(ByVal arg As Object)
            ' The test reads the hidden field behind the event, so when no handler is attached
            ' nothing is cast or allocated; RaiseEvent with no handler would do nothing anyway.
            If (Not (Me.SaleOrderDesPatchAndInvoiceUpdatetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded as they are; a failed call
                ' arrives here with Error set instead of as a thrown exception.
                RaiseEvent SaleOrderDesPatchAndInvoiceUpdatetCompleted(Me, New SaleOrderDesPatchAndInvoiceUpdatetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' In the document/literal wrapped binding, the request body is one element named after the
        ''' operation in the request namespace, with one child per parameter in declaration order,
        ''' each named after its parameter. Renaming a parameter therefore changes the element the
        ''' server receives. The first string goes out as the SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetContraDetails", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetContraDetails(ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bOnlyUnallocated As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke finds this method by the given name to read its SOAP metadata, so the string
            ' must match the method name. It blocks until the reply arrives and throws on a SOAP
            ' fault or a transport failure. Example: CustomerID 12 with bOnlyUnallocated True
            ' builds {12, FromDate, ToDate, True, strDealerCode}.
            Dim results() As Object = Me.Invoke("GetContraDetails", New Object() {CustomerID, FromDate, ToDate, bOnlyUnallocated, strDealerCode})
            ' Slot 0 holds the return value. A reply with no data set gives Nothing, while a value
            ' of another type makes CType throw InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState, so GetContraDetailsCompleted handlers get a
        ''' Nothing UserState and cannot tell two such calls apart by it.
        ''' </summary>
        Public Overloads Sub GetContraDetailsAsync(ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bOnlyUnallocated As Boolean, ByVal strDealerCode As String)
            Me.GetContraDetailsAsync(CustomerID, FromDate, ToDate, bOnlyUnallocated, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The full overload lets the caller pass a distinct token per request, so several
        ''' GetContraDetails calls can be pending at once and each completion matched to its
        ''' request.
        ''' </summary>
        Public Overloads Sub GetContraDetailsAsync(ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bOnlyUnallocated As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GetContraDetailsOperationCompleted Is Nothing) Then
                Me.GetContraDetailsOperationCompleted = AddressOf Me.OnGetContraDetailsOperationCompleted
            End If
            ' This argument array must mirror the one in the blocking GetContraDetails item for
            ' item, since both are matched against the same parameter list and its element names.
            Me.InvokeAsync("GetContraDetails", New Object() {CustomerID, FromDate, ToDate, bOnlyUnallocated, strDealerCode}, Me.GetContraDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetContraDetailsOperationCompleted(ByVal arg As Object)
            ' The completion path matches the other operations: skip all work when nobody listens,
            ' otherwise wrap the outcome in the operation's own event args type.
            If (Not (Me.GetContraDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetContraDetailsCompleted(Me, New GetContraDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action header and the wrapper element are both CommissionName, so the server routes
        ''' on that name whichever of the two it reads.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionName", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CommissionName(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductType As Integer, ByVal EffectiveDate As Date, ByVal bLatest As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Six values go out in parameter order. With ProductType 3 and bLatest False, the
            ' array is {SupplierID, CountryID, 3, EffectiveDate, False, strDealerCode}, and the
            ' serializer writes EffectiveDate as an XML dateTime.
            Dim results() As Object = Me.Invoke("CommissionName", New Object() {SupplierID, CountryID, ProductType, EffectiveDate, bLatest, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Calls the full overload with a Nothing token, which is what a caller gets when it does
        ''' not need to match completions to requests.
        ''' </summary>
        Public Overloads Sub CommissionNameAsync(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductType As Integer, ByVal EffectiveDate As Date, ByVal bLatest As Boolean, ByVal strDealerCode As String)
            Me.CommissionNameAsync(SupplierID, CountryID, ProductType, EffectiveDate, bLatest, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CommissionNameAsync(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal ProductType As Integer, ByVal EffectiveDate As Date, ByVal bLatest As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once, here, on the first asynchronous CommissionName call.
            If (Me.CommissionNameOperationCompleted Is Nothing) Then
                Me.CommissionNameOperationCompleted = AddressOf Me.OnCommissionNameOperationCompleted
            End If
            Me.InvokeAsync("CommissionName", New Object() {SupplierID, CountryID, ProductType, EffectiveDate, bLatest, strDealerCode}, Me.CommissionNameOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a CommissionName request finishes, fails or is cancelled; all three outcomes
        ''' raise the same CommissionNameCompleted event.
        ''' </summary>
        Private Sub OnCommissionNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.CommissionNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CommissionNameCompleted(Me, New CommissionNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ElementTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ElementTypeList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Only the dealer code is sent, but Invoke still takes its parameters as an object
            ' array, so a one-element array is built.
            Dim results() As Object = Me.Invoke("ElementTypeList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short form for callers that track at most one pending ElementTypeList request.
        ''' </summary>
        Public Overloads Sub ElementTypeListAsync(ByVal strDealerCode As String)
            Me.ElementTypeListAsync(strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ElementTypeListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The field is filled only on first use, so every later ElementTypeList call reuses
            ' the same delegate.
            If (Me.ElementTypeListOperationCompleted Is Nothing) Then
                Me.ElementTypeListOperationCompleted = AddressOf Me.OnElementTypeListOperationCompleted
            End If
            Me.InvokeAsync("ElementTypeList", New Object() {strDealerCode}, Me.ElementTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnElementTypeListOperationCompleted(ByVal arg As Object)
            ' The typed args are built only when a handler is attached.
            If (Not (Me.ElementTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ElementTypeListCompleted(Me, New ElementTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action string is split across two lines and joined with the concatenation operator;
        ''' the pieces join to the namespace path followed by the full method name, and the value
        ''' the server sees is the joined string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCategoryListForSupplier_NetworkCheck"& _ 
            "ForTariff", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductCategoryListForSupplier_NetworkCheckForTariff(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal NetworkID As Integer, ByVal ProductType As Integer, ByVal CheckForTariff As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' The flag CheckForTariff travels as an XML boolean in the fifth position. For
            ' NetworkID 5 with the flag True, the array is {SupplierID, CountryID, 5, ProductType,
            ' True, strDealerCode}.
            Dim results() As Object = Me.Invoke("ProductCategoryListForSupplier_NetworkCheckForTariff", New Object() {SupplierID, CountryID, NetworkID, ProductType, CheckForTariff, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the seven-argument overload with a Nothing token.
        ''' </summary>
        Public Overloads Sub ProductCategoryListForSupplier_NetworkCheckForTariffAsync(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal NetworkID As Integer, ByVal ProductType As Integer, ByVal CheckForTariff As Boolean, ByVal strDealerCode As String)
            Me.ProductCategoryListForSupplier_NetworkCheckForTariffAsync(SupplierID, CountryID, NetworkID, ProductType, CheckForTariff, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The parameter order here must match the blocking function exactly, because both build
        ''' arrays in that order for the same wire elements.
        ''' </summary>
        Public Overloads Sub ProductCategoryListForSupplier_NetworkCheckForTariffAsync(ByVal SupplierID As Integer, ByVal CountryID As Integer, ByVal NetworkID As Integer, ByVal ProductType As Integer, ByVal CheckForTariff As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductCategoryListForSupplier_NetworkCheckForTariffOperationCompleted Is Nothing) Then
                Me.ProductCategoryListForSupplier_NetworkCheckForTariffOperationCompleted = AddressOf Me.OnProductCategoryListForSupplier_NetworkCheckForTariffOperationCompleted
            End If
            Me.InvokeAsync("ProductCategoryListForSupplier_NetworkCheckForTariff", New Object() {SupplierID, CountryID, NetworkID, ProductType, CheckForTariff, strDealerCode}, Me.ProductCategoryListForSupplier_NetworkCheckForTariffOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the tariff-check category request completes and forwards its outcome to any
        ''' attached handlers.
        ''' </summary>
        Private Sub OnProductCategoryListForSupplier_NetworkCheckForTariffOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductCategoryListForSupplier_NetworkCheckForTariffCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProductCategoryListForSupplier_NetworkCheckForTariffCompleted(Me, New ProductCategoryListForSupplier_NetworkCheckForTariffCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The names seachDeaerCode and EffetiveDate become the request's child element names, so
        ''' they have to stay spelled exactly as the server expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchMasterDataForSynchronze", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SearchMasterDataForSynchronze(ByVal seachDeaerCode As String, ByVal EffetiveDate As Date, ByVal Latest As Boolean, ByVal dsProducts As System.Data.DataSet, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' A whole DataSet goes out as a parameter, serialized into the request body along with
            ' the search values. This request can be much larger than those with only scalar
            ' parameters.
            Dim results() As Object = Me.Invoke("SearchMasterDataForSynchronze", New Object() {seachDeaerCode, EffetiveDate, Latest, dsProducts, strDealerCode})
            ' On the wire the return element is base64 text. The XmlElement attribute on the
            ' return type makes the serializer decode it into the byte array that arrives in slot
            ' 0.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Short form with no caller token.
        ''' </summary>
        Public Overloads Sub SearchMasterDataForSynchronzeAsync(ByVal seachDeaerCode As String, ByVal EffetiveDate As Date, ByVal Latest As Boolean, ByVal dsProducts As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SearchMasterDataForSynchronzeAsync(seachDeaerCode, EffetiveDate, Latest, dsProducts, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The full overload sends the same five values as the blocking call, in the same order,
        ''' followed by the caller token.
        ''' </summary>
        Public Overloads Sub SearchMasterDataForSynchronzeAsync(ByVal seachDeaerCode As String, ByVal EffetiveDate As Date, ByVal Latest As Boolean, ByVal dsProducts As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SearchMasterDataForSynchronzeOperationCompleted Is Nothing) Then
                Me.SearchMasterDataForSynchronzeOperationCompleted = AddressOf Me.OnSearchMasterDataForSynchronzeOperationCompleted
            End If
            Me.InvokeAsync("SearchMasterDataForSynchronze", New Object() {seachDeaerCode, EffetiveDate, Latest, dsProducts, strDealerCode}, Me.SearchMasterDataForSynchronzeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Hands the synchronize-search outcome to listeners, including the decoded bytes carried
        ''' in Results when the call succeeded.
        ''' </summary>
        Private Sub OnSearchMasterDataForSynchronzeOperationCompleted(ByVal arg As Object)
            If (Not (Me.SearchMasterDataForSynchronzeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SearchMasterDataForSynchronzeCompleted(Me, New SearchMasterDataForSynchronzeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action path and the request wrapper use the same operation name, so both must change
        ''' together if the operation is renamed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateSaleOrderSupplierResponse", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateSaleOrderSupplierResponse(ByVal SaleOrderID As Integer, ByVal supplierResponseID As Integer, ByVal DealerCode As String) As Object
            ' Three scalar values are sent; with SaleOrderID 40 and supplierResponseID 2, the
            ' array is {40, 2, DealerCode}.
            Dim results() As Object = Me.Invoke("UpdateSaleOrderSupplierResponse", New Object() {SaleOrderID, supplierResponseID, DealerCode})
            ' Unlike the other functions, the result is returned uncast as Object, so callers get
            ' whatever the serializer produced for the reply element and must test or convert it
            ' themselves.
            Return results(0)
        End Function
        
        ''' <summary>
        ''' The short form passes Nothing as the token.
        ''' </summary>
        Public Overloads Sub UpdateSaleOrderSupplierResponseAsync(ByVal SaleOrderID As Integer, ByVal supplierResponseID As Integer, ByVal DealerCode As String)
            Me.UpdateSaleOrderSupplierResponseAsync(SaleOrderID, supplierResponseID, DealerCode, Nothing)
        End Sub
        
        Public Overloads Sub UpdateSaleOrderSupplierResponseAsync(ByVal SaleOrderID As Integer, ByVal supplierResponseID As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' Lazily creates the shared completion delegate for this operation.
            If (Me.UpdateSaleOrderSupplierResponseOperationCompleted Is Nothing) Then
                Me.UpdateSaleOrderSupplierResponseOperationCompleted = AddressOf Me.OnUpdateSaleOrderSupplierResponseOperationCompleted
            End If
            Me.InvokeAsync("UpdateSaleOrderSupplierResponse", New Object() {SaleOrderID, supplierResponseID, DealerCode}, Me.UpdateSaleOrderSupplierResponseOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the uncast result, together with error and cancellation state, to listeners.
        ''' </summary>
        Private Sub OnUpdateSaleOrderSupplierResponseOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateSaleOrderSupplierResponseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateSaleOrderSupplierResponseCompleted(Me, New UpdateSaleOrderSupplierResponseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierRespondStatusList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierRespondStatusList(ByVal DealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("SupplierRespondStatusList", New Object() {DealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short form of the status-list request with a Nothing token.
        ''' </summary>
        Public Overloads Sub SupplierRespondStatusListAsync(ByVal DealerCode As String)
            Me.SupplierRespondStatusListAsync(DealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SupplierRespondStatusListAsync(ByVal DealerCode As String, ByVal userState As Object)
            ' On first use, the completion field is bound to the handler for this operation.
            If (Me.SupplierRespondStatusListOperationCompleted Is Nothing) Then
                Me.SupplierRespondStatusListOperationCompleted = AddressOf Me.OnSupplierRespondStatusListOperationCompleted
            End If
            Me.InvokeAsync("SupplierRespondStatusList", New Object() {DealerCode}, Me.SupplierRespondStatusListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierRespondStatusListOperationCompleted(ByVal arg As Object)
            ' Skips building event args when SupplierRespondStatusListCompleted has no handlers.
            If (Not (Me.SupplierRespondStatusListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupplierRespondStatusListCompleted(Me, New SupplierRespondStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReturnRejectUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReturnRejectUpdate(ByVal dsReturnReject As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The data set is serialized into the request, and the returned data set is a separate
            ' object deserialized from the reply, so server-side changes show up only in the
            ' return value, never in dsReturnReject.
            Dim results() As Object = Me.Invoke("ReturnRejectUpdate", New Object() {dsReturnReject, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short form of the reject-update request with a Nothing token.
        ''' </summary>
        Public Overloads Sub ReturnRejectUpdateAsync(ByVal dsReturnReject As System.Data.DataSet, ByVal strDealerCode As String)
            Me.ReturnRejectUpdateAsync(dsReturnReject, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ReturnRejectUpdateAsync(ByVal dsReturnReject As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the completion delegate once and keeps it in the field for later calls.
            If (Me.ReturnRejectUpdateOperationCompleted Is Nothing) Then
                Me.ReturnRejectUpdateOperationCompleted = AddressOf Me.OnReturnRejectUpdateOperationCompleted
            End If
            Me.InvokeAsync("ReturnRejectUpdate", New Object() {dsReturnReject, strDealerCode}, Me.ReturnRejectUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnReturnRejectUpdateOperationCompleted(ByVal arg As Object)
            ' Forwards the reject-update outcome only if someone subscribed.
            If (Not (Me.ReturnRejectUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReturnRejectUpdateCompleted(Me, New ReturnRejectUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReturnRejectConfirm", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReturnRejectConfirm(ByVal dsReturnReject As System.Data.DataSet, ByVal EmpID As Integer, ByVal ShiftID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String, ByVal siteID As Integer) As System.Data.DataSet
            ' Order matters, and nothing at compile time checks it. EmpID 7, ShiftID 2,
            ' WorkstationID 4 and siteID 1 give {ds, 7, 2, 4, strDealerCode, 1}; swapping two of
            ' these integers would send each value under the wrong element without any error.
            Dim results() As Object = Me.Invoke("ReturnRejectConfirm", New Object() {dsReturnReject, EmpID, ShiftID, WorkstationID, strDealerCode, siteID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short form with a Nothing token; siteID still comes after the dealer code here, as in
        ''' the blocking function.
        ''' </summary>
        Public Overloads Sub ReturnRejectConfirmAsync(ByVal dsReturnReject As System.Data.DataSet, ByVal EmpID As Integer, ByVal ShiftID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String, ByVal siteID As Integer)
            Me.ReturnRejectConfirmAsync(dsReturnReject, EmpID, ShiftID, WorkstationID, strDealerCode, siteID, Nothing)
        End Sub
        
        Public Overloads Sub ReturnRejectConfirmAsync(ByVal dsReturnReject As System.Data.DataSet, ByVal EmpID As Integer, ByVal ShiftID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String, ByVal siteID As Integer, ByVal userState As Object)
            ' The completion delegate is set up on the first asynchronous confirm.
            If (Me.ReturnRejectConfirmOperationCompleted Is Nothing) Then
                Me.ReturnRejectConfirmOperationCompleted = AddressOf Me.OnReturnRejectConfirmOperationCompleted
            End If
            Me.InvokeAsync("ReturnRejectConfirm", New Object() {dsReturnReject, EmpID, ShiftID, WorkstationID, strDealerCode, siteID}, Me.ReturnRejectConfirmOperationCompleted, userState)
        End Sub
        
        Private Sub OnReturnRejectConfirmOperationCompleted(ByVal arg As Object)
            ' Raises the confirm event only when handlers exist; a server fault arrives in Error.
            If (Not (Me.ReturnRejectConfirmCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReturnRejectConfirmCompleted(Me, New ReturnRejectConfirmCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ScheduleList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScheduleList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends only the dealer code and expects a data set back in slot 0.
            Dim results() As Object = Me.Invoke("ScheduleList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short form of the schedule list request with a Nothing token.
        ''' </summary>
        Public Overloads Sub ScheduleListAsync(ByVal strDealerCode As String)
            Me.ScheduleListAsync(strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ScheduleListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the shared delegate on first use so later schedule list calls reuse it.
            If (Me.ScheduleListOperationCompleted Is Nothing) Then
                Me.ScheduleListOperationCompleted = AddressOf Me.OnScheduleListOperationCompleted
            End If
            Me.InvokeAsync("ScheduleList", New Object() {strDealerCode}, Me.ScheduleListOperationCompleted, userState)
        End Sub
        
        Private Sub OnScheduleListOperationCompleted(ByVal arg As Object)
            ' Skips all work when ScheduleListCompleted has no handlers.
            If (Not (Me.ScheduleListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ScheduleListCompleted(Me, New ScheduleListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ScheduleSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScheduleSave(ByVal dsSchedule As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The schedule data set is serialized into the request, and the reply's data set is a
            ' new object rather than the one passed in.
            Dim results() As Object = Me.Invoke("ScheduleSave", New Object() {dsSchedule, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short form with a Nothing token.
        ''' </summary>
        Public Overloads Sub ScheduleSaveAsync(ByVal dsSchedule As System.Data.DataSet, ByVal strDealerCode As String)
            Me.ScheduleSaveAsync(dsSchedule, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ScheduleSaveAsync(ByVal dsSchedule As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion field for schedule saving is filled only once.
            If (Me.ScheduleSaveOperationCompleted Is Nothing) Then
                Me.ScheduleSaveOperationCompleted = AddressOf Me.OnScheduleSaveOperationCompleted
            End If
            Me.InvokeAsync("ScheduleSave", New Object() {dsSchedule, strDealerCode}, Me.ScheduleSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnScheduleSaveOperationCompleted(ByVal arg As Object)
            ' Reports the save outcome, including any fault in Error, to the subscribed handlers.
            If (Not (Me.ScheduleSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ScheduleSaveCompleted(Me, New ScheduleSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderTypeList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Like the other list calls, this one sends just the dealer code and casts slot 0 to a
            ' data set, giving Nothing if the reply carries none.
            Dim results() As Object = Me.Invoke("SaleOrderTypeList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short form of the sale order type request with a Nothing token.
        ''' </summary>
        Public Overloads Sub SaleOrderTypeListAsync(ByVal strDealerCode As String)
            Me.SaleOrderTypeListAsync(strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SaleOrderTypeListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created only while the field is Nothing. If another
            ' SendOrPostCallback is assigned to the field before the first call, completions go to
            ' that callback instead.
            If (Me.SaleOrderTypeListOperationCompleted Is Nothing) Then
                Me.SaleOrderTypeListOperationCompleted = AddressOf Me.OnSaleOrderTypeListOperationCompleted
            End If
            ' The request is queued and this method returns at once; the completion arrives later
            ' through the stored callback with userState attached.
            Me.InvokeAsync("SaleOrderTypeList", New Object() {strDealerCode}, Me.SaleOrderTypeListOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
