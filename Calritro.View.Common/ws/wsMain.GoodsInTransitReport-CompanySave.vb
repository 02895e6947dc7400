' Client-side SOAP proxy methods that let the view layer call stock-transfer, goods-in-transit,
' external-supplier and company operations on the wsMain web service. Synchronous methods pack
' their arguments into an object array for the base class Invoke and cast element 0 of the reply.
' Asynchronous overloads without userState forward to a userState version. That version stores a
' callback delegate in a private field on first use and hands the call to InvokeAsync. When the
' exchange ends, the matching private completion handler wraps the base-class completion arguments
' in an operation-specific event-args object and raises that operation's Completed event, but only
' if something subscribed. Every service call in the file carries strDealerCode as its last
' argument.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these delegate fields serves one web method and starts as Nothing. The first
        ''' asynchronous call of that method fills it, and later calls reuse the same delegate
        ''' instead of allocating a new one per request.
        ''' </summary>
        Private StockTransferSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GoodsInTransitReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RptStockTransferListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private StockTransferSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Shared by every pending StockTransferUpdate call on this proxy instance. Overlapping
        ''' calls are told apart only by the userState they pass, not by the delegate.
        ''' </summary>
        Private StockTransferUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private StockTransferDetailProductSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private StockTransferDetailProductSearchForWelsaNoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private StockTransferLocationUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ExternalSupplierListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveExternalSupplierOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CompanyListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Kept for the last operation in the file and follows the same lazy pattern, so it stays
        ''' Nothing on a proxy that only ever calls CompanySave synchronously.
        ''' </summary>
        Private CompanySaveOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Overloads Sub StockTransferSearchAsync(ByVal StockTransferID As Integer, ByVal Reference As String, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal TransferStatusID As Integer, ByVal ReceivingStatusID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' The unlocked Nothing check means two threads making the first call together may each
            ' assign a delegate. Both point at the same handler, so whichever assignment survives
            ' behaves identically.
            If (Me.StockTransferSearchOperationCompleted Is Nothing) Then
                Me.StockTransferSearchOperationCompleted = AddressOf Me.OnStockTransferSearchOperationCompleted
            End If
            ' The array must follow the exact order and types of the proxy method named by the
            ' string, because the base class serializes each element against that method's
            ' parameter metadata by position. A mismatch shows up at run time, not at compile
            ' time. userState comes back unchanged in the completion arguments so callers can pair
            ' overlapping searches with their results.
            Me.InvokeAsync("StockTransferSearch", New Object() {StockTransferID, Reference, SendingSiteID, ReceivingSiteID, TransferStatusID, ReceivingStatusID, FromDate, ToDate, strDealerCode}, Me.StockTransferSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync posts this handler through the synchronization context that was current when
        ''' the call began. For a UI caller, the Completed event therefore fires on the UI thread.
        ''' </summary>
        Private Sub OnStockTransferSearchOperationCompleted(ByVal arg As Object)
            ' StockTransferSearchCompletedEvent is the backing delegate VB generates for the
            ' StockTransferSearchCompleted event. When it is Nothing the outcome, including any
            ' error, is dropped without notice.
            If (Not (Me.StockTransferSearchCompletedEvent) Is Nothing) Then
                ' The base class builds this object. Results holds the return value, while Error
                ' carries any SOAP or transport failure instead of it being thrown.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged into the
                ' operation-specific argument type handed to subscribers.
                RaiseEvent StockTransferSearchCompleted(Me, New StockTransferSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GoodsInTransitReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GoodsInTransitReport(ByVal ReportType As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal SiteFrom As Integer, ByVal SiteTo As Integer, ByVal ProductCode As String, ByVal ProductCategory As Integer, ByVal withTrackable As Boolean, ByVal OnlyOutstanding As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the reply arrives, and service faults or
            ' network failures are thrown from here. With Wrapped and Literal style, parameter
            ' names become XML element names inside the request element. Renaming ReportType or
            ' any other parameter therefore changes the wire format while callers still compile.
            Dim results() As Object = Me.Invoke("GoodsInTransitReport", New Object() {ReportType, FromDate, ToDate, SiteFrom, SiteTo, ProductCode, ProductCategory, withTrackable, OnlyOutstanding, strDealerCode})
            ' Element 0 of the results array is the method's return value. If it is Nothing, CType
            ' to a reference type yields Nothing rather than throwing, so callers must handle a
            ' null DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GoodsInTransitReportAsync(ByVal ReportType As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal SiteFrom As Integer, ByVal SiteTo As Integer, ByVal ProductCode As String, ByVal ProductCategory As Integer, ByVal withTrackable As Boolean, ByVal OnlyOutstanding As Boolean, ByVal strDealerCode As String)
            ' Passing Nothing as userState leaves the caller with no token to tell this report's
            ' completion apart from another GoodsInTransitReportAsync started the same way.
            Me.GoodsInTransitReportAsync(ReportType, FromDate, ToDate, SiteFrom, SiteTo, ProductCode, ProductCategory, withTrackable, OnlyOutstanding, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GoodsInTransitReportAsync(ByVal ReportType As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal SiteFrom As Integer, ByVal SiteTo As Integer, ByVal ProductCode As String, ByVal ProductCategory As Integer, ByVal withTrackable As Boolean, ByVal OnlyOutstanding As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GoodsInTransitReportOperationCompleted Is Nothing) Then
                Me.GoodsInTransitReportOperationCompleted = AddressOf Me.OnGoodsInTransitReportOperationCompleted
            End If
            ' Ten values in declaration order. withTrackable and OnlyOutstanding sit between
            ' ProductCategory and strDealerCode, so adding a parameter means editing this array
            ' and the one in GoodsInTransitReport in step.
            Me.InvokeAsync("GoodsInTransitReport", New Object() {ReportType, FromDate, ToDate, SiteFrom, SiteTo, ProductCode, ProductCategory, withTrackable, OnlyOutstanding, strDealerCode}, Me.GoodsInTransitReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion for both GoodsInTransitReportAsync overloads, since the shorter
        ''' overload forwards to the longer one and both end here.
        ''' </summary>
        Private Sub OnGoodsInTransitReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.GoodsInTransitReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GoodsInTransitReportCompleted(Me, New GoodsInTransitReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RptStockTransferList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RptStockTransferList(ByVal StockTransferID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Two-element array. For example, StockTransferID 5 sends {5, strDealerCode}, and the
            ' report rows come back as the DataSet in results(0).
            Dim results() As Object = Me.Invoke("RptStockTransferList", New Object() {StockTransferID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RptStockTransferListAsync(ByVal StockTransferID As Integer, ByVal strDealerCode As String)
            ' Routing through the three-argument overload keeps the callback wiring for this
            ' operation in a single method.
            Me.RptStockTransferListAsync(StockTransferID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RptStockTransferListAsync(ByVal StockTransferID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.RptStockTransferListOperationCompleted Is Nothing) Then
                Me.RptStockTransferListOperationCompleted = AddressOf Me.OnRptStockTransferListOperationCompleted
            End If
            ' Without a subscriber to RptStockTransferListCompleted, this call still goes over the
            ' network, but its result is discarded in the handler below.
            Me.InvokeAsync("RptStockTransferList", New Object() {StockTransferID, strDealerCode}, Me.RptStockTransferListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' A subscriber that reads the result should check Error and Cancelled first, because this
        ''' handler forwards failed and cancelled outcomes the same way as successful ones.
        ''' </summary>
        Private Sub OnRptStockTransferListOperationCompleted(ByVal arg As Object)
            If (Not (Me.RptStockTransferListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RptStockTransferListCompleted(Me, New RptStockTransferListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTransferSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTransferSelect(ByVal StockTransferID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Uses the same two arguments as RptStockTransferList, but a different SOAP action and
            ' element name, so the server treats it as a separate operation.
            Dim results() As Object = Me.Invoke("StockTransferSelect", New Object() {StockTransferID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockTransferSelectAsync(ByVal StockTransferID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState, like the other short async overloads in this
            ' class.
            Me.StockTransferSelectAsync(StockTransferID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockTransferSelectAsync(ByVal StockTransferID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockTransferSelectOperationCompleted Is Nothing) Then
                Me.StockTransferSelectOperationCompleted = AddressOf Me.OnStockTransferSelectOperationCompleted
            End If
            ' Each call to this overload reuses StockTransferSelectOperationCompleted once it has
            ' been set by the check above.
            Me.InvokeAsync("StockTransferSelect", New Object() {StockTransferID, strDealerCode}, Me.StockTransferSelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTransferSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockTransferSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised from the posted callback, so handler code runs on the
                ' starting thread's context rather than on a network thread.
                RaiseEvent StockTransferSelectCompleted(Me, New StockTransferSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTransferUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTransferUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The DataSet travels by value: it is serialized to XML with its schema and rebuilt on
            ' the server. Changes the service makes never appear in dsChanges itself.
            Dim results() As Object = Me.Invoke("StockTransferUpdate", New Object() {dsChanges, strDealerCode})
            ' The returned DataSet is a separate instance built from the reply. Callers must read
            ' or merge it to see server-assigned values.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockTransferUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' dsChanges is only referenced here. Altering it before the asynchronous call finishes
            ' can affect what is sent, since serialization happens inside the base class later.
            Me.StockTransferUpdateAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockTransferUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockTransferUpdateOperationCompleted Is Nothing) Then
                Me.StockTransferUpdateOperationCompleted = AddressOf Me.OnStockTransferUpdateOperationCompleted
            End If
            ' The same by-value rule as the synchronous StockTransferUpdate applies. The updated
            ' data arrives only through the completion event's result.
            Me.InvokeAsync("StockTransferUpdate", New Object() {dsChanges, strDealerCode}, Me.StockTransferUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTransferUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockTransferUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the reply DataSet through the event args, not through the
                ' dsChanges they passed in.
                RaiseEvent StockTransferUpdateCompleted(Me, New StockTransferUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTransferDetailProductSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTransferDetailProductSearch(ByVal StockTransferID As Integer, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal bOrderedProductsOnly As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Nine arguments, three of them adjacent Strings. Swapping ProductCode and BarCode in
            ' this array compiles and runs, but sends each value under the other parameter's
            ' element name.
            Dim results() As Object = Me.Invoke("StockTransferDetailProductSearch", New Object() {StockTransferID, SendingSiteID, ReceivingSiteID, ProductName, ProductCode, BarCode, ProductCategoryID, bOrderedProductsOnly, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockTransferDetailProductSearchAsync(ByVal StockTransferID As Integer, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal bOrderedProductsOnly As Boolean, ByVal strDealerCode As String)
            ' The Nothing passed last fills userState, not a search filter. All nine filter values
            ' are forwarded in their original order.
            Me.StockTransferDetailProductSearchAsync(StockTransferID, SendingSiteID, ReceivingSiteID, ProductName, ProductCode, BarCode, ProductCategoryID, bOrderedProductsOnly, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockTransferDetailProductSearchAsync(ByVal StockTransferID As Integer, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal bOrderedProductsOnly As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockTransferDetailProductSearchOperationCompleted Is Nothing) Then
                Me.StockTransferDetailProductSearchOperationCompleted = AddressOf Me.OnStockTransferDetailProductSearchOperationCompleted
            End If
            ' This array must stay identical in order to the one in the synchronous
            ' StockTransferDetailProductSearch, because both are mapped onto the same parameter
            ' metadata.
            Me.InvokeAsync("StockTransferDetailProductSearch", New Object() {StockTransferID, SendingSiteID, ReceivingSiteID, ProductName, ProductCode, BarCode, ProductCategoryID, bOrderedProductsOnly, strDealerCode}, Me.StockTransferDetailProductSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTransferDetailProductSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockTransferDetailProductSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockTransferDetailProductSearchCompleted(Me, New StockTransferDetailProductSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTransferDetailProductSearchForWelsaNo", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTransferDetailProductSearchForWelsaNo(ByVal StockTransferID As Integer, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal bOrderedProductsOnly As Boolean, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Differs from StockTransferDetailProductSearch by SupplierID, placed between
            ' bOrderedProductsOnly and strDealerCode, giving ten elements.
            Dim results() As Object = Me.Invoke("StockTransferDetailProductSearchForWelsaNo", New Object() {StockTransferID, SendingSiteID, ReceivingSiteID, ProductName, ProductCode, BarCode, ProductCategoryID, bOrderedProductsOnly, SupplierID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockTransferDetailProductSearchForWelsaNoAsync(ByVal StockTransferID As Integer, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal bOrderedProductsOnly As Boolean, ByVal SupplierID As Integer, ByVal strDealerCode As String)
            ' Eleven arguments are forwarded. SupplierID must stay ahead of strDealerCode here
            ' too, or the Integer and String would be passed to the wrong parameters.
            Me.StockTransferDetailProductSearchForWelsaNoAsync(StockTransferID, SendingSiteID, ReceivingSiteID, ProductName, ProductCode, BarCode, ProductCategoryID, bOrderedProductsOnly, SupplierID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockTransferDetailProductSearchForWelsaNoAsync(ByVal StockTransferID As Integer, ByVal SendingSiteID As Integer, ByVal ReceivingSiteID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal bOrderedProductsOnly As Boolean, ByVal SupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockTransferDetailProductSearchForWelsaNoOperationCompleted Is Nothing) Then
                Me.StockTransferDetailProductSearchForWelsaNoOperationCompleted = AddressOf Me.OnStockTransferDetailProductSearchForWelsaNoOperationCompleted
            End If
            ' Uses its own delegate field, so completions of this variant raise a different event
            ' from StockTransferDetailProductSearch even though the parameters largely overlap.
            Me.InvokeAsync("StockTransferDetailProductSearchForWelsaNo", New Object() {StockTransferID, SendingSiteID, ReceivingSiteID, ProductName, ProductCode, BarCode, ProductCategoryID, bOrderedProductsOnly, SupplierID, strDealerCode}, Me.StockTransferDetailProductSearchForWelsaNoOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTransferDetailProductSearchForWelsaNoOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockTransferDetailProductSearchForWelsaNoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers to StockTransferDetailProductSearchCompleted are not notified here;
                ' only this variant's event is raised.
                RaiseEvent StockTransferDetailProductSearchForWelsaNoCompleted(Me, New StockTransferDetailProductSearchForWelsaNoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTransferLocationUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTransferLocationUpdate(ByVal dsSenderInventory As System.Data.DataSet, ByVal dsReceiverInventory As System.Data.DataSet, ByVal iaSelectedTrackableItems() As Integer, ByVal strDealerCode As String) As Integer
            ' Sends two DataSets and an Integer array. The two DataSets share a type, so swapping
            ' dsSenderInventory and dsReceiverInventory here compiles but reverses which one the
            ' service receives as sender.
            Dim results() As Object = Me.Invoke("StockTransferLocationUpdate", New Object() {dsSenderInventory, dsReceiverInventory, iaSelectedTrackableItems, strDealerCode})
            ' The return is an Integer, not a DataSet. If results(0) is Nothing, CType to Integer
            ' yields 0 instead of throwing, so 0 cannot by itself signal an empty reply.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockTransferLocationUpdateAsync(ByVal dsSenderInventory As System.Data.DataSet, ByVal dsReceiverInventory As System.Data.DataSet, ByVal iaSelectedTrackableItems() As Integer, ByVal strDealerCode As String)
            ' iaSelectedTrackableItems is passed as the same array reference to the longer
            ' overload. Nothing is copied at this step.
            Me.StockTransferLocationUpdateAsync(dsSenderInventory, dsReceiverInventory, iaSelectedTrackableItems, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockTransferLocationUpdateAsync(ByVal dsSenderInventory As System.Data.DataSet, ByVal dsReceiverInventory As System.Data.DataSet, ByVal iaSelectedTrackableItems() As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockTransferLocationUpdateOperationCompleted Is Nothing) Then
                Me.StockTransferLocationUpdateOperationCompleted = AddressOf Me.OnStockTransferLocationUpdateOperationCompleted
            End If
            ' Four values in the same order as the synchronous call. The Integer result reaches
            ' subscribers through the event args.
            Me.InvokeAsync("StockTransferLocationUpdate", New Object() {dsSenderInventory, dsReceiverInventory, iaSelectedTrackableItems, strDealerCode}, Me.StockTransferLocationUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTransferLocationUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.StockTransferLocationUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached to StockTransferLocationUpdateCompleted.
                ' Otherwise the Integer result and any error are discarded.
                RaiseEvent StockTransferLocationUpdateCompleted(Me, New StockTransferLocationUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExternalSupplierList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExternalSupplierList(ByVal ExternalSupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The supplier id and dealer code are sent as given. Any meaning of particular id
            ' values, such as zero, is decided by the service, not by this proxy.
            Dim results() As Object = Me.Invoke("ExternalSupplierList", New Object() {ExternalSupplierID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExternalSupplierListAsync(ByVal ExternalSupplierID As Integer, ByVal strDealerCode As String)
            ' Nothing fills userState, so concurrent calls made through this overload cannot be
            ' distinguished by their completions.
            Me.ExternalSupplierListAsync(ExternalSupplierID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExternalSupplierListAsync(ByVal ExternalSupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ExternalSupplierListOperationCompleted Is Nothing) Then
                Me.ExternalSupplierListOperationCompleted = AddressOf Me.OnExternalSupplierListOperationCompleted
            End If
            ' Completion is delivered through ExternalSupplierListCompleted on the starting
            ' context.
            Me.InvokeAsync("ExternalSupplierList", New Object() {ExternalSupplierID, strDealerCode}, Me.ExternalSupplierListOperationCompleted, userState)
        End Sub
        
        Private Sub OnExternalSupplierListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ExternalSupplierListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExternalSupplierListCompleted(Me, New ExternalSupplierListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveExternalSupplier", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveExternalSupplier(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' DS is serialized whole, so every table and row it holds is sent, not only changed
            ' rows, unless the caller trims it first.
            Dim results() As Object = Me.Invoke("SaveExternalSupplier", New Object() {DS, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveExternalSupplierAsync(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards to the three-argument overload with a Nothing userState.
            Me.SaveExternalSupplierAsync(DS, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveExternalSupplierAsync(ByVal DS As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaveExternalSupplierOperationCompleted Is Nothing) Then
                Me.SaveExternalSupplierOperationCompleted = AddressOf Me.OnSaveExternalSupplierOperationCompleted
            End If
            ' Like the synchronous SaveExternalSupplier, the saved data comes back only as a new
            ' DataSet, here inside the event args.
            Me.InvokeAsync("SaveExternalSupplier", New Object() {DS, strDealerCode}, Me.SaveExternalSupplierOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveExternalSupplierOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveExternalSupplierCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveExternalSupplierCompleted(Me, New SaveExternalSupplierCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanyList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyList(ByVal strDealerCode As String) As System.Data.DataSet
            ' CompanyList takes only strDealerCode, but Invoke still needs it wrapped in a
            ' one-element array.
            Dim results() As Object = Me.Invoke("CompanyList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CompanyListAsync(ByVal strDealerCode As String)
            ' Shortest forwarding overload in the class, supplying only the Nothing userState.
            Me.CompanyListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CompanyListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CompanyListOperationCompleted Is Nothing) Then
                Me.CompanyListOperationCompleted = AddressOf Me.OnCompanyListOperationCompleted
            End If
            ' Reuses CompanyListOperationCompleted after the first call has set it.
            Me.InvokeAsync("CompanyList", New Object() {strDealerCode}, Me.CompanyListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCompanyListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CompanyListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CompanyListCompleted(Me, New CompanyListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CompanySave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanySave(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same shape as StockTransferUpdate: DSChanges goes out by value, and the server's
            ' DataSet returns in results(0).
            Dim results() As Object = Me.Invoke("CompanySave", New Object() {DSChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CompanySaveAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards DSChanges by reference to the longer overload. The DataSet is serialized
            ' only when the base class builds the request.
            Me.CompanySaveAsync(DSChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CompanySaveAsync(ByVal DSChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CompanySaveOperationCompleted Is Nothing) Then
                Me.CompanySaveOperationCompleted = AddressOf Me.OnCompanySaveOperationCompleted
            End If
            ' The last operation in the file uses the same wiring. Its delegate field is set once,
            ' and userState travels untouched to the completion.
            Me.InvokeAsync("CompanySave", New Object() {DSChanges, strDealerCode}, Me.CompanySaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for both CompanySaveAsync overloads. If CompanySaveCompleted has no
        ''' subscriber, the saved DataSet and any failure are silently discarded.
        ''' </summary>
        Private Sub OnCompanySaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.CompanySaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Constructs CompanySaveCompletedEventArgs from the base-class results, passing
                ' the proxy itself as the event sender.
                RaiseEvent CompanySaveCompleted(Me, New CompanySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
