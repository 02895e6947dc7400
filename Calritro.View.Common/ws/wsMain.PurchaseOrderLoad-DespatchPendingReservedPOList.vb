' Client-side SOAP calls for loading, cancelling and updating purchase orders, product searches on
' purchase-order lines, a purchase-order report, manual allocation and despatch-pending reserved
' lists, all sent to the remote service through the inherited SoapHttpClientProtocol. Most
' operations follow one pattern: a blocking function packs its arguments into an Object array in
' the service's parameter order, calls Invoke and casts element zero of the reply. A pair of Async
' subs starts the same call without blocking, and the shorter overload passes Nothing as
' userState. The Async sub caches a completion delegate in a per-operation field, whose handler
' wraps the framework's InvokeCompletedEventArgs in an operation-specific args object and raises
' the matching event, so callers subscribe to that Completed event before starting the call.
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
        ''' Starts the EmployeeListWithoutSoapHeader call without blocking; the dealer code is the
        ''' only payload, and userState comes back unchanged in the completion args so a caller
        ''' running several requests can tell which one finished.
        ''' </summary>
        Public Overloads Sub EmployeeListWithoutSoapHeaderAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once and stored in the field, so later calls reuse the same
            ' callback instead of allocating a new one each time; the Nothing check is what makes
            ' this lazy.
            If (Me.EmployeeListWithoutSoapHeaderOperationCompleted Is Nothing) Then
                Me.EmployeeListWithoutSoapHeaderOperationCompleted = AddressOf Me.OnEmployeeListWithoutSoapHeaderOperationCompleted
            End If
            ' InvokeAsync returns immediately; when the reply, a fault or a cancellation arrives,
            ' the base class calls the cached delegate on the synchronization context captured
            ' when the call began, so in a UI application the handler runs on the UI thread.
            Me.InvokeAsync("EmployeeListWithoutSoapHeader", New Object() {strDealerCode}, Me.EmployeeListWithoutSoapHeaderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for EmployeeListWithoutSoapHeader; arg is always the
        ''' InvokeCompletedEventArgs built by the base class, which is why the unchecked CType below
        ''' is expected to succeed.
        ''' </summary>
        Private Sub OnEmployeeListWithoutSoapHeaderOperationCompleted(ByVal arg As Object)
            ' Reads the event's hidden backing delegate, so when nothing has subscribed the result
            ' is dropped silently, including any error the call produced.
            If (Not (Me.EmployeeListWithoutSoapHeaderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args keep Results, Error, Cancelled and UserState together; a handler
                ' should check Error and Cancelled before reading the result, because Results is
                ' not filled when the call failed or was cancelled.
                RaiseEvent EmployeeListWithoutSoapHeaderCompleted(Me, New EmployeeListWithoutSoapHeaderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal with wrapped parameters: the request is one element named after the
        ''' operation in the request namespace, holding one child element per argument in the order
        ''' of the Object array, and the reply is wrapped the same way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderLoad", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderLoad(ByVal intPurchaseOrderID As Integer, ByVal intCountryID As Integer, ByVal intOrderStatusTypeID As Integer, ByVal intObjectTypeID As Integer, ByVal intAddressID As Integer, ByVal strDealerCode As String) As Object()
            ' Invoke finds the operation by this exact name among this class's SOAP-attributed
            ' methods, so renaming the function without changing the string breaks the call; a
            ' SOAP fault from the server surfaces here as a SoapException.
            Dim results() As Object = Me.Invoke("PurchaseOrderLoad", New Object() {intPurchaseOrderID, intCountryID, intOrderStatusTypeID, intObjectTypeID, intAddressID, strDealerCode})
            ' The reply holds one return value, here an array of loosely typed objects; whatever
            ' types the XML serializer produced for its items are passed through unchanged to the
            ' caller.
            Return CType(results(0),Object())
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards with userState Nothing, for callers that do not need
        ''' to tell concurrent requests apart.
        ''' </summary>
        Public Overloads Sub PurchaseOrderLoadAsync(ByVal intPurchaseOrderID As Integer, ByVal intCountryID As Integer, ByVal intOrderStatusTypeID As Integer, ByVal intObjectTypeID As Integer, ByVal intAddressID As Integer, ByVal strDealerCode As String)
            Me.PurchaseOrderLoadAsync(intPurchaseOrderID, intCountryID, intOrderStatusTypeID, intObjectTypeID, intAddressID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same six filter values as the blocking PurchaseOrderLoad, in the same order; the order
        ''' must match the server's parameter list because the array is mapped to child elements by
        ''' position.
        ''' </summary>
        Public Overloads Sub PurchaseOrderLoadAsync(ByVal intPurchaseOrderID As Integer, ByVal intCountryID As Integer, ByVal intOrderStatusTypeID As Integer, ByVal intObjectTypeID As Integer, ByVal intAddressID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PurchaseOrderLoadOperationCompleted Is Nothing) Then
                Me.PurchaseOrderLoadOperationCompleted = AddressOf Me.OnPurchaseOrderLoadOperationCompleted
            End If
            ' Passes the cached delegate so OnPurchaseOrderLoadOperationCompleted receives the
            ' outcome; nothing is returned here, and errors appear only through the event args.
            Me.InvokeAsync("PurchaseOrderLoad", New Object() {intPurchaseOrderID, intCountryID, intOrderStatusTypeID, intObjectTypeID, intAddressID, strDealerCode}, Me.PurchaseOrderLoadOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class's generic completion args into
        ''' PurchaseOrderLoadCompletedEventArgs; with no subscriber to PurchaseOrderLoadCompleted,
        ''' the reply is discarded.
        ''' </summary>
        Private Sub OnPurchaseOrderLoadOperationCompleted(ByVal arg As Object)
            If (Not (Me.PurchaseOrderLoadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PurchaseOrderLoadCompleted(Me, New PurchaseOrderLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancel is sent as a single request carrying the order ID and dealer code; the service
        ''' replies with a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderCancel", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderCancel(ByVal PurchaseOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("PurchaseOrderCancel", New Object() {PurchaseOrderID, strDealerCode})
            ' The DataSet is rebuilt from the reply XML by the serializer, so the caller gets a
            ' new object that shares no rows with any earlier DataSet it holds.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the three-argument overload with userState Nothing.
        ''' </summary>
        Public Overloads Sub PurchaseOrderCancelAsync(ByVal PurchaseOrderID As Integer, ByVal strDealerCode As String)
            Me.PurchaseOrderCancelAsync(PurchaseOrderID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own delegate field, so a cancel finishing raises only
        ''' PurchaseOrderCancelCompleted and never the load or update events.
        ''' </summary>
        Public Overloads Sub PurchaseOrderCancelAsync(ByVal PurchaseOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PurchaseOrderCancelOperationCompleted Is Nothing) Then
                Me.PurchaseOrderCancelOperationCompleted = AddressOf Me.OnPurchaseOrderCancelOperationCompleted
            End If
            Me.InvokeAsync("PurchaseOrderCancel", New Object() {PurchaseOrderID, strDealerCode}, Me.PurchaseOrderCancelOperationCompleted, userState)
        End Sub
        
        Private Sub OnPurchaseOrderCancelOperationCompleted(ByVal arg As Object)
            ' Guard against raising an event nobody listens to; without a subscriber, a failed
            ' cancel goes unreported.
            If (Not (Me.PurchaseOrderCancelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PurchaseOrderCancelCompleted(Me, New PurchaseOrderCancelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole DataSet of changes; the serializer writes it out as XML with its schema,
        ''' so large change sets mean large requests.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges is serialized as it stands when Invoke runs; edits made to it afterwards
            ' are not sent, and the DataSet returned is a separate object rather than the one
            ' passed in.
            Dim results() As Object = Me.Invoke("PurchaseOrderUpdate", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub PurchaseOrderUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with userState Nothing.
            Me.PurchaseOrderUpdateAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The DataSet is serialized later on the background request, so modifying dsChanges before
        ''' PurchaseOrderUpdateCompleted fires can change or corrupt what is sent.
        ''' </summary>
        Public Overloads Sub PurchaseOrderUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PurchaseOrderUpdateOperationCompleted Is Nothing) Then
                Me.PurchaseOrderUpdateOperationCompleted = AddressOf Me.OnPurchaseOrderUpdateOperationCompleted
            End If
            Me.InvokeAsync("PurchaseOrderUpdate", New Object() {dsChanges, strDealerCode}, Me.PurchaseOrderUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnPurchaseOrderUpdateOperationCompleted(ByVal arg As Object)
            ' Raises PurchaseOrderUpdateCompleted only if a handler is attached; the returned
            ' DataSet is then read from the typed args.
            If (Not (Me.PurchaseOrderUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PurchaseOrderUpdateCompleted(Me, New PurchaseOrderUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same shape as PurchaseOrderUpdate but its own operation name, so the server can
        ''' treat internal-note changes on their own.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderInternalNoteUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderInternalNoteUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the changes DataSet and dealer code in that order and returns the server's
            ' DataSet.
            Dim results() As Object = Me.Invoke("PurchaseOrderInternalNoteUpdate", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub PurchaseOrderInternalNoteUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.PurchaseOrderInternalNoteUpdateAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps its own cached delegate, separate from the PurchaseOrderUpdate one, so the two
        ''' update calls raise different events even when they run at the same time.
        ''' </summary>
        Public Overloads Sub PurchaseOrderInternalNoteUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PurchaseOrderInternalNoteUpdateOperationCompleted Is Nothing) Then
                Me.PurchaseOrderInternalNoteUpdateOperationCompleted = AddressOf Me.OnPurchaseOrderInternalNoteUpdateOperationCompleted
            End If
            Me.InvokeAsync("PurchaseOrderInternalNoteUpdate", New Object() {dsChanges, strDealerCode}, Me.PurchaseOrderInternalNoteUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnPurchaseOrderInternalNoteUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.PurchaseOrderInternalNoteUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PurchaseOrderInternalNoteUpdateCompleted(Me, New PurchaseOrderInternalNoteUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fourteen arguments, all sent every time; the strings go as elements and the integers as
        ''' xs:int, so callers pick their own values for unused filters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderDetailProductSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderDetailProductSearch(ByVal PurchaseOrderID As Integer, ByVal IssueSiteID As Integer, ByVal InvoiceSiteID As Integer, ByVal DeliverySiteID As Integer, ByVal SupplierID As Integer, ByVal Name As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal ChannelIDs As String, ByVal ProductDepartmentID As Integer, ByVal SupplierProductCode As String, ByVal SearchType As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The array order must track the signature one for one; swapping two Integer IDs still
            ' compiles and serializes but sends values under the wrong element names, and the
            ' server receives wrong filters without any error.
            Dim results() As Object = Me.Invoke("PurchaseOrderDetailProductSearch", New Object() {PurchaseOrderID, IssueSiteID, InvoiceSiteID, DeliverySiteID, SupplierID, Name, ProductCode, BarCode, ProductCategoryID, ChannelIDs, ProductDepartmentID, SupplierProductCode, SearchType, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all fourteen search values plus userState Nothing.
        ''' </summary>
        Public Overloads Sub PurchaseOrderDetailProductSearchAsync(ByVal PurchaseOrderID As Integer, ByVal IssueSiteID As Integer, ByVal InvoiceSiteID As Integer, ByVal DeliverySiteID As Integer, ByVal SupplierID As Integer, ByVal Name As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal ChannelIDs As String, ByVal ProductDepartmentID As Integer, ByVal SupplierProductCode As String, ByVal SearchType As Integer, ByVal strDealerCode As String)
            Me.PurchaseOrderDetailProductSearchAsync(PurchaseOrderID, IssueSiteID, InvoiceSiteID, DeliverySiteID, SupplierID, Name, ProductCode, BarCode, ProductCategoryID, ChannelIDs, ProductDepartmentID, SupplierProductCode, SearchType, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same argument list as the blocking search, plus userState; the whole array is captured
        ''' at call time and sent on the background request.
        ''' </summary>
        Public Overloads Sub PurchaseOrderDetailProductSearchAsync(ByVal PurchaseOrderID As Integer, ByVal IssueSiteID As Integer, ByVal InvoiceSiteID As Integer, ByVal DeliverySiteID As Integer, ByVal SupplierID As Integer, ByVal Name As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal ChannelIDs As String, ByVal ProductDepartmentID As Integer, ByVal SupplierProductCode As String, ByVal SearchType As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PurchaseOrderDetailProductSearchOperationCompleted Is Nothing) Then
                Me.PurchaseOrderDetailProductSearchOperationCompleted = AddressOf Me.OnPurchaseOrderDetailProductSearchOperationCompleted
            End If
            Me.InvokeAsync("PurchaseOrderDetailProductSearch", New Object() {PurchaseOrderID, IssueSiteID, InvoiceSiteID, DeliverySiteID, SupplierID, Name, ProductCode, BarCode, ProductCategoryID, ChannelIDs, ProductDepartmentID, SupplierProductCode, SearchType, strDealerCode}, Me.PurchaseOrderDetailProductSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnPurchaseOrderDetailProductSearchOperationCompleted(ByVal arg As Object)
            ' Drops the search result when no handler is attached to
            ' PurchaseOrderDetailProductSearchCompleted.
            If (Not (Me.PurchaseOrderDetailProductSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PurchaseOrderDetailProductSearchCompleted(Me, New PurchaseOrderDetailProductSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same search inputs as PurchaseOrderDetailProductSearch, but the return element is
        ''' declared base64Binary, so the reply is a byte array instead of a DataSet; the bytes come
        ''' back as raw data, and turning them into rows is left to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderDetailProductSearchByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderDetailProductSearchByte(ByVal PurchaseOrderID As Integer, ByVal IssueSiteID As Integer, ByVal InvoiceSiteID As Integer, ByVal DeliverySiteID As Integer, ByVal SupplierID As Integer, ByVal Name As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal ChannelIDs As String, ByVal ProductDepartmentID As Integer, ByVal SupplierProductCode As String, ByVal SearchType As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Uses its own operation name, so the server decides what format the bytes are in;
            ' this method only base64-decodes the element.
            Dim results() As Object = Me.Invoke("PurchaseOrderDetailProductSearchByte", New Object() {PurchaseOrderID, IssueSiteID, InvoiceSiteID, DeliverySiteID, SupplierID, Name, ProductCode, BarCode, ProductCategoryID, ChannelIDs, ProductDepartmentID, SupplierProductCode, SearchType, strDealerCode})
            ' Fails with InvalidCastException if the reply element does not deserialize to a Byte
            ' array.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub PurchaseOrderDetailProductSearchByteAsync(ByVal PurchaseOrderID As Integer, ByVal IssueSiteID As Integer, ByVal InvoiceSiteID As Integer, ByVal DeliverySiteID As Integer, ByVal SupplierID As Integer, ByVal Name As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal ChannelIDs As String, ByVal ProductDepartmentID As Integer, ByVal SupplierProductCode As String, ByVal SearchType As Integer, ByVal strDealerCode As String)
            ' Forwards with userState Nothing.
            Me.PurchaseOrderDetailProductSearchByteAsync(PurchaseOrderID, IssueSiteID, InvoiceSiteID, DeliverySiteID, SupplierID, Name, ProductCode, BarCode, ProductCategoryID, ChannelIDs, ProductDepartmentID, SupplierProductCode, SearchType, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Separate delegate field from the DataSet search, so the two searches can run together
        ''' and each reports through its own event.
        ''' </summary>
        Public Overloads Sub PurchaseOrderDetailProductSearchByteAsync(ByVal PurchaseOrderID As Integer, ByVal IssueSiteID As Integer, ByVal InvoiceSiteID As Integer, ByVal DeliverySiteID As Integer, ByVal SupplierID As Integer, ByVal Name As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal ChannelIDs As String, ByVal ProductDepartmentID As Integer, ByVal SupplierProductCode As String, ByVal SearchType As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PurchaseOrderDetailProductSearchByteOperationCompleted Is Nothing) Then
                Me.PurchaseOrderDetailProductSearchByteOperationCompleted = AddressOf Me.OnPurchaseOrderDetailProductSearchByteOperationCompleted
            End If
            Me.InvokeAsync("PurchaseOrderDetailProductSearchByte", New Object() {PurchaseOrderID, IssueSiteID, InvoiceSiteID, DeliverySiteID, SupplierID, Name, ProductCode, BarCode, ProductCategoryID, ChannelIDs, ProductDepartmentID, SupplierProductCode, SearchType, strDealerCode}, Me.PurchaseOrderDetailProductSearchByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnPurchaseOrderDetailProductSearchByteOperationCompleted(ByVal arg As Object)
            ' Raises PurchaseOrderDetailProductSearchByteCompleted only when it has a subscriber.
            If (Not (Me.PurchaseOrderDetailProductSearchByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PurchaseOrderDetailProductSearchByteCompleted(Me, New PurchaseOrderDetailProductSearchByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The two Date parameters are serialized as xs:dateTime values, so the time part and the
        ''' Kind of each Date are sent with them; callers wanting whole days must set the time
        ''' themselves.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListPurchaseOrderReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListPurchaseOrderReport(ByVal FromDate As Date, ByVal ToDate As Date, ByVal intStatus As Integer, ByVal intSite As Integer, ByVal intSupplier As Integer, ByVal intCategory As Integer, ByVal strProductName As String, ByVal intWithTrackable As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Nine values in signature order: the date range, four integer filters, the product
            ' name text, the trackable flag and the dealer code.
            Dim results() As Object = Me.Invoke("ListPurchaseOrderReport", New Object() {FromDate, ToDate, intStatus, intSite, intSupplier, intCategory, strProductName, intWithTrackable, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub ListPurchaseOrderReportAsync(ByVal FromDate As Date, ByVal ToDate As Date, ByVal intStatus As Integer, ByVal intSite As Integer, ByVal intSupplier As Integer, ByVal intCategory As Integer, ByVal strProductName As String, ByVal intWithTrackable As Integer, ByVal strDealerCode As String)
            Me.ListPurchaseOrderReportAsync(FromDate, ToDate, intStatus, intSite, intSupplier, intCategory, strProductName, intWithTrackable, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the report call without blocking; a long-running report does not freeze the
        ''' calling thread, and the result arrives through ListPurchaseOrderReportCompleted.
        ''' </summary>
        Public Overloads Sub ListPurchaseOrderReportAsync(ByVal FromDate As Date, ByVal ToDate As Date, ByVal intStatus As Integer, ByVal intSite As Integer, ByVal intSupplier As Integer, ByVal intCategory As Integer, ByVal strProductName As String, ByVal intWithTrackable As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ListPurchaseOrderReportOperationCompleted Is Nothing) Then
                Me.ListPurchaseOrderReportOperationCompleted = AddressOf Me.OnListPurchaseOrderReportOperationCompleted
            End If
            Me.InvokeAsync("ListPurchaseOrderReport", New Object() {FromDate, ToDate, intStatus, intSite, intSupplier, intCategory, strProductName, intWithTrackable, strDealerCode}, Me.ListPurchaseOrderReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnListPurchaseOrderReportOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the report DataSet is dropped.
            If (Not (Me.ListPurchaseOrderReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListPurchaseOrderReportCompleted(Me, New ListPurchaseOrderReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up purchase-order lines for one product and one employee; the three values are
        ''' sent as they are, with no checking on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PurchaseOrderDetailsForManualAllocation", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderDetailsForManualAllocation(ByVal ProductID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Product ID, employee ID and dealer code in that order; a zero or negative ID is
            ' still sent, and the server decides what it means.
            Dim results() As Object = Me.Invoke("PurchaseOrderDetailsForManualAllocation", New Object() {ProductID, EmployeeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub PurchaseOrderDetailsForManualAllocationAsync(ByVal ProductID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            ' Forwards with userState Nothing.
            Me.PurchaseOrderDetailsForManualAllocationAsync(ProductID, EmployeeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the completion delegate on first use and then sends the call in the background.
        ''' </summary>
        Public Overloads Sub PurchaseOrderDetailsForManualAllocationAsync(ByVal ProductID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.PurchaseOrderDetailsForManualAllocationOperationCompleted Is Nothing) Then
                Me.PurchaseOrderDetailsForManualAllocationOperationCompleted = AddressOf Me.OnPurchaseOrderDetailsForManualAllocationOperationCompleted
            End If
            Me.InvokeAsync("PurchaseOrderDetailsForManualAllocation", New Object() {ProductID, EmployeeID, strDealerCode}, Me.PurchaseOrderDetailsForManualAllocationOperationCompleted, userState)
        End Sub
        
        Private Sub OnPurchaseOrderDetailsForManualAllocationOperationCompleted(ByVal arg As Object)
            ' The null check on the backing field decides whether
            ' PurchaseOrderDetailsForManualAllocationCompleted is raised at all.
            If (Not (Me.PurchaseOrderDetailsForManualAllocationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PurchaseOrderDetailsForManualAllocationCompleted(Me, New PurchaseOrderDetailsForManualAllocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Byte-array form of DespatchPendingReservedPOList: the same eight filters, and the reply
        ''' element is decoded from base64 into a Byte array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchPendingReservedPOListByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchPendingReservedPOListByte(ByVal POReference As String, ByVal SupplierID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' POReference is the only string filter; passing Nothing makes the serializer leave
            ' that element out of the request, which is not the same as sending an empty
            ' reference.
            Dim results() As Object = Me.Invoke("DespatchPendingReservedPOListByte", New Object() {POReference, SupplierID, FromDate, ToDate, StatusID, SiteID, EmployeeID, strDealerCode})
            ' The single return value is cast straight to Byte(); an unexpected reply type throws
            ' here, not at the server.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub DespatchPendingReservedPOListByteAsync(ByVal POReference As String, ByVal SupplierID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            ' Forwards with userState Nothing.
            Me.DespatchPendingReservedPOListByteAsync(POReference, SupplierID, FromDate, ToDate, StatusID, SiteID, EmployeeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The cached delegate is shared by every call to this operation on this instance, and
        ''' userState is what distinguishes overlapping requests in the completion handler.
        ''' </summary>
        Public Overloads Sub DespatchPendingReservedPOListByteAsync(ByVal POReference As String, ByVal SupplierID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DespatchPendingReservedPOListByteOperationCompleted Is Nothing) Then
                Me.DespatchPendingReservedPOListByteOperationCompleted = AddressOf Me.OnDespatchPendingReservedPOListByteOperationCompleted
            End If
            Me.InvokeAsync("DespatchPendingReservedPOListByte", New Object() {POReference, SupplierID, FromDate, ToDate, StatusID, SiteID, EmployeeID, strDealerCode}, Me.DespatchPendingReservedPOListByteOperationCompleted, userState)
        End Sub
        
        Private Sub OnDespatchPendingReservedPOListByteOperationCompleted(ByVal arg As Object)
            ' Raises DespatchPendingReservedPOListByteCompleted only if a handler is attached;
            ' Results, Error, Cancelled and UserState are passed on unchanged.
            If (Not (Me.DespatchPendingReservedPOListByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DespatchPendingReservedPOListByteCompleted(Me, New DespatchPendingReservedPOListByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DataSet form of the despatch-pending reserved list, with the same parameters and order
        ''' as the byte-array operation above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DespatchPendingReservedPOList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DespatchPendingReservedPOList(ByVal POReference As String, ByVal SupplierID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends POReference, SupplierID, the date range, StatusID, SiteID, EmployeeID and
            ' dealer code, blocking until the reply arrives or a SOAP fault is thrown.
            Dim results() As Object = Me.Invoke("DespatchPendingReservedPOList", New Object() {POReference, SupplierID, FromDate, ToDate, StatusID, SiteID, EmployeeID, strDealerCode})
            ' Returns a newly deserialized DataSet; throws InvalidCastException if element zero is
            ' not a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking; the result is delivered through the
        ''' DespatchPendingReservedPOList completion event rather than returned.
        ''' </summary>
        Public Overloads Sub DespatchPendingReservedPOListAsync(ByVal POReference As String, ByVal SupplierID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState, so a caller making overlapping calls with this overload
            ' cannot tell the completions apart through UserState.
            Me.DespatchPendingReservedPOListAsync(POReference, SupplierID, FromDate, ToDate, StatusID, SiteID, EmployeeID, strDealerCode, Nothing)
        End Sub
        
    End Class
End Namespace
