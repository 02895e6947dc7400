' Client-side proxy members that send SOAP requests over HTTP to a remote service. Each operation
' is exposed as a blocking call, an asynchronous call with optional caller state, and a private
' completion handler that turns the framework's result into a typed Completed event. Blocking
' methods pass their arguments to the inherited Invoke in signature order and unwrap the first
' element of the returned array. Async methods create one callback delegate per operation on first
' use, keep it in an instance field and hand it to InvokeAsync; that callback raises the matching
' event only when a handler is attached. Option Strict Off lets untyped results be returned as
' Object and converted at run time without compile-time checks.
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
        
        '''<remarks/>
        Public Overloads Sub ProductPriceCountrySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created on the first async call and then kept in the
            ' field. Every later call of this operation on the same proxy reuses that delegate
            ' instead of allocating a new one.
            If (Me.ProductPriceCountrySaveOperationCompleted Is Nothing) Then
                Me.ProductPriceCountrySaveOperationCompleted = AddressOf Me.OnProductPriceCountrySaveOperationCompleted
            End If
            ' InvokeAsync finds the SOAP metadata by this name string, so it must match the name
            ' of the synchronous method that carries the SoapDocumentMethod attribute. The array
            ' is serialized by position and must follow that method's parameter order. userState
            ' comes back unchanged in the completion arguments and is the key CancelAsync uses to
            ' pick out a pending call.
            Me.InvokeAsync("ProductPriceCountrySave", New Object() {dsChanges, strDealerCode}, Me.ProductPriceCountrySaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the request finishes, whether it succeeded, failed or was cancelled. In the
        ''' event-based async pattern the framework runs this callback through the synchronization
        ''' context captured by InvokeAsync, so in a UI application subscribers run on the thread
        ''' that started the call.
        ''' </summary>
        Private Sub OnProductPriceCountrySaveOperationCompleted(ByVal arg As Object)
            ' ProductPriceCountrySaveCompletedEvent is the backing delegate that VB creates for
            ' the ProductPriceCountrySaveCompleted event. Testing it first skips building event
            ' arguments when nothing is subscribed; RaiseEvent alone would also do nothing in that
            ' case.
            If (Not (Me.ProductPriceCountrySaveCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes an InvokeCompletedEventArgs to its callback, which is
                ' why this cast is expected to succeed for every call started above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are handed on rather than thrown here. A server fault or
                ' network failure therefore reaches subscribers through the event arguments, not
                ' as an exception on this path.
                RaiseEvent ProductPriceCountrySaveCompleted(Me, New ProductPriceCountrySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceCountrySaveEffectiveFromNo" & _ 
            "w", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ProductPriceCountrySaveEffectiveFromNow(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Object
            ' Invoke blocks until the HTTP response arrives and returns the return value followed
            ' by any out values. With no ByRef parameters the array holds only the return value at
            ' index 0. A SOAP fault is thrown by Invoke as an exception, so results is not read in
            ' that case. A DataSet argument is written as XML with its schema and a diffgram, so
            ' each row's added, modified or deleted state travels with it.
            Dim results() As Object = Me.Invoke("ProductPriceCountrySaveEffectiveFromNow", New Object() {dsChanges, strDealerCode})
            ' The value is returned as an untyped Object, so any conversion to a concrete type is
            ' left to the caller and checked only at run time.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductPriceCountrySaveEffectiveFromNowAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with userState Nothing, for callers that neither need to tell overlapping
            ' calls apart nor cancel a particular one.
            Me.ProductPriceCountrySaveEffectiveFromNowAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductPriceCountrySaveEffectiveFromNowAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Same lazy set-up as the other operations, but with this operation's own delegate
            ' field. Completions of this operation are therefore never routed to another
            ' operation's handler.
            If (Me.ProductPriceCountrySaveEffectiveFromNowOperationCompleted Is Nothing) Then
                Me.ProductPriceCountrySaveEffectiveFromNowOperationCompleted = AddressOf Me.OnProductPriceCountrySaveEffectiveFromNowOperationCompleted
            End If
            ' The name string and the argument order here must stay identical to those in
            ' ProductPriceCountrySaveEffectiveFromNow. Otherwise the async request would target a
            ' different SOAP action or mismatch its parameters.
            Me.InvokeAsync("ProductPriceCountrySaveEffectiveFromNow", New Object() {dsChanges, strDealerCode}, Me.ProductPriceCountrySaveEffectiveFromNowOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the framework's completion arguments into the
        ''' ProductPriceCountrySaveEffectiveFromNowCompletedEventArgs type that subscribers receive.
        ''' </summary>
        Private Sub OnProductPriceCountrySaveEffectiveFromNowOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is attached. The request has still been sent and
            ' processed by the server.
            If (Not (Me.ProductPriceCountrySaveEffectiveFromNowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed whole, so the typed event arguments can read the server's
                ' return value from it.
                RaiseEvent ProductPriceCountrySaveEffectiveFromNowCompleted(Me, New ProductPriceCountrySaveEffectiveFromNowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDetailPriceUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SaleOrderDetailPriceUpdate(ByVal SellingPrice As Decimal, ByVal TotalTax As Decimal, ByVal DiscountAmount As Decimal, ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String) As Object
            ' Wrapped style puts each value in a child element named after its parameter, inside
            ' one element named after the operation. For example,
            ' SaleOrderDetailPriceUpdate(12.50D, 1.25D, 0D, 42, code) sends 12.50, 1.25, 0, 42 and
            ' code in that order. The first three are all Decimal, so swapping them in this array
            ' would still compile but send the wrong amounts.
            Dim results() As Object = Me.Invoke("SaleOrderDetailPriceUpdate", New Object() {SellingPrice, TotalTax, DiscountAmount, SaleOrderDetailID, strDealerCode})
            ' Only index 0 is read, since the operation declares no out parameters that would fill
            ' later slots.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderDetailPriceUpdateAsync(ByVal SellingPrice As Decimal, ByVal TotalTax As Decimal, ByVal DiscountAmount As Decimal, ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState; every argument value is forwarded unchanged.
            Me.SaleOrderDetailPriceUpdateAsync(SellingPrice, TotalTax, DiscountAmount, SaleOrderDetailID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderDetailPriceUpdateAsync(ByVal SellingPrice As Decimal, ByVal TotalTax As Decimal, ByVal DiscountAmount As Decimal, ByVal SaleOrderDetailID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate field belongs to the instance, so two proxies each create their own
            ' delegate, while repeated calls on one proxy share it.
            If (Me.SaleOrderDetailPriceUpdateOperationCompleted Is Nothing) Then
                Me.SaleOrderDetailPriceUpdateOperationCompleted = AddressOf Me.OnSaleOrderDetailPriceUpdateOperationCompleted
            End If
            ' The five values must keep the same order as in the synchronous call. A zero
            ' DiscountAmount is sent as 0 rather than omitted, because Decimal is a value type and
            ' cannot be Nothing.
            Me.InvokeAsync("SaleOrderDetailPriceUpdate", New Object() {SellingPrice, TotalTax, DiscountAmount, SaleOrderDetailID, strDealerCode}, Me.SaleOrderDetailPriceUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the price update. Error carries any transport or server fault for
        ''' subscribers to check before reading a result.
        ''' </summary>
        Private Sub OnSaleOrderDetailPriceUpdateOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the completed call's outcome, including any error, is silently
            ' discarded.
            If (Not (Me.SaleOrderDetailPriceUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is true only when the call was stopped through CancelAsync with the
                ' same userState.
                RaiseEvent SaleOrderDetailPriceUpdateCompleted(Me, New SaleOrderDetailPriceUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductPriceCountrySaveBySyncronizing", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ProductPriceCountrySaveBySyncronizing(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Object
            ' Same shape as the other DataSet save calls: the DataSet and the code string are sent
            ' in that order, and the single return value comes back as Object.
            Dim results() As Object = Me.Invoke("ProductPriceCountrySaveBySyncronizing", New Object() {dsChanges, strDealerCode})
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductPriceCountrySaveBySyncronizingAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards to the three-argument overload with no caller state.
            Me.ProductPriceCountrySaveBySyncronizingAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductPriceCountrySaveBySyncronizingAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily stores the shared completion delegate for this operation.
            If (Me.ProductPriceCountrySaveBySyncronizingOperationCompleted Is Nothing) Then
                Me.ProductPriceCountrySaveBySyncronizingOperationCompleted = AddressOf Me.OnProductPriceCountrySaveBySyncronizingOperationCompleted
            End If
            ' The name string must match the synchronous method's name exactly, spelling included,
            ' because InvokeAsync looks it up by name.
            Me.InvokeAsync("ProductPriceCountrySaveBySyncronizing", New Object() {dsChanges, strDealerCode}, Me.ProductPriceCountrySaveBySyncronizingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each completed ProductPriceCountrySaveBySyncronizing request started
        ''' through the async overloads.
        ''' </summary>
        Private Sub OnProductPriceCountrySaveBySyncronizingOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductPriceCountrySaveBySyncronizingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the operation-specific event arguments so subscribers can read the
                ' returned value alongside error and cancellation state.
                RaiseEvent ProductPriceCountrySaveBySyncronizingCompleted(Me, New ProductPriceCountrySaveBySyncronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCashBackSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ProductCashBackSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Object
            ' Sends the DataSet as a diffgram, so only the row states it carries tell the server
            ' what changed.
            Dim results() As Object = Me.Invoke("ProductCashBackSave", New Object() {dsChanges, strDealerCode})
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductCashBackSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Convenience overload without caller state.
            Me.ProductCashBackSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductCashBackSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The first async call sets the delegate; later calls find the field already set and
            ' skip this branch.
            If (Me.ProductCashBackSaveOperationCompleted Is Nothing) Then
                Me.ProductCashBackSaveOperationCompleted = AddressOf Me.OnProductCashBackSaveOperationCompleted
            End If
            ' Arguments are packed in the same order as in ProductCashBackSave.
            Me.InvokeAsync("ProductCashBackSave", New Object() {dsChanges, strDealerCode}, Me.ProductCashBackSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for ProductCashBackSave async calls.
        ''' </summary>
        Private Sub OnProductCashBackSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductCashBackSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the whole Results array, not just index 0, into the typed event
                ' arguments.
                RaiseEvent ProductCashBackSaveCompleted(Me, New ProductCashBackSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductKitFundList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ProductKitFundList(ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' ProductID is a value type, so an ID of 0 is sent as 0 and left for the server to
            ' interpret.
            Dim results() As Object = Me.Invoke("ProductKitFundList", New Object() {ProductID, strDealerCode})
            ' CType converts at run time. A Nothing result stays Nothing, while a non-DataSet
            ' value would throw InvalidCastException here instead of later in the caller.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductKitFundListAsync(ByVal ProductID As Integer, ByVal strDealerCode As String)
            ' Forwards with no caller state.
            Me.ProductKitFundListAsync(ProductID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductKitFundListAsync(ByVal ProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' One delegate per proxy instance serves every ProductKitFundList async call.
            If (Me.ProductKitFundListOperationCompleted Is Nothing) Then
                Me.ProductKitFundListOperationCompleted = AddressOf Me.OnProductKitFundListOperationCompleted
            End If
            ' ProductID and strDealerCode go in the same order as in the synchronous
            ' ProductKitFundList.
            Me.InvokeAsync("ProductKitFundList", New Object() {ProductID, strDealerCode}, Me.ProductKitFundListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the completed list request to subscribers.
        ''' </summary>
        Private Sub OnProductKitFundListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductKitFundListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet stays inside Results; the typed event arguments are what extract it.
                RaiseEvent ProductKitFundListCompleted(Me, New ProductKitFundListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductKitFundSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub ProductKitFundSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' As a Sub, the array returned by Invoke is ignored. Success is signalled only by the
            ' call returning without an exception.
            Me.Invoke("ProductKitFundSave", New Object() {dsChanges, strDealerCode})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductKitFundSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with userState Nothing.
            Me.ProductKitFundSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductKitFundSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Same lazy one-time delegate set-up as the other operations.
            If (Me.ProductKitFundSaveOperationCompleted Is Nothing) Then
                Me.ProductKitFundSaveOperationCompleted = AddressOf Me.OnProductKitFundSaveOperationCompleted
            End If
            ' The name string must match the synchronous Sub ProductKitFundSave.
            Me.InvokeAsync("ProductKitFundSave", New Object() {dsChanges, strDealerCode}, Me.ProductKitFundSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for a save that returns no value.
        ''' </summary>
        Private Sub OnProductKitFundSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductKitFundSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no result to carry, a plain AsyncCompletedEventArgs holds only Error,
                ' Cancelled and UserState, and invokeArgs.Results is not used.
                RaiseEvent ProductKitFundSaveCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerKitFundSummary", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function CustomerKitFundSummary(ByVal iCustomerID As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Both IDs are Integer values sent in this order. Swapping iCustomerID and
            ' iSaleOrderID would compile but query the wrong records.
            Dim results() As Object = Me.Invoke("CustomerKitFundSummary", New Object() {iCustomerID, iSaleOrderID, strDealerCode})
            ' The response is converted to DataSet at run time; Nothing passes through unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerKitFundSummaryAsync(ByVal iCustomerID As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String)
            ' Convenience overload without caller state.
            Me.CustomerKitFundSummaryAsync(iCustomerID, iSaleOrderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerKitFundSummaryAsync(ByVal iCustomerID As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the shared completion delegate once per proxy instance.
            If (Me.CustomerKitFundSummaryOperationCompleted Is Nothing) Then
                Me.CustomerKitFundSummaryOperationCompleted = AddressOf Me.OnCustomerKitFundSummaryOperationCompleted
            End If
            ' Three values, packed in the same order as the synchronous call.
            Me.InvokeAsync("CustomerKitFundSummary", New Object() {iCustomerID, iSaleOrderID, strDealerCode}, Me.CustomerKitFundSummaryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raised after the summary request completes or fails.
        ''' </summary>
        Private Sub OnCustomerKitFundSummaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerKitFundSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed event arguments give subscribers access to the returned DataSet.
                RaiseEvent CustomerKitFundSummaryCompleted(Me, New CustomerKitFundSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerKitFundStatement", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function CustomerKitFundStatement(ByVal iCustomerID As Integer, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Date is a value type and cannot be Nothing. A Date left unset is 1/1/0001 and is
            ' serialized as that date, not omitted. The from and to dates must stay in this order.
            Dim results() As Object = Me.Invoke("CustomerKitFundStatement", New Object() {iCustomerID, dtFromDate, dtToDate, strDealerCode})
            ' The statement comes back as a DataSet, or Nothing if the server returns none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerKitFundStatementAsync(ByVal iCustomerID As Integer, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal strDealerCode As String)
            ' Forwards all four arguments with no caller state.
            Me.CustomerKitFundStatementAsync(iCustomerID, dtFromDate, dtToDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerKitFundStatementAsync(ByVal iCustomerID As Integer, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on the first async call only.
            If (Me.CustomerKitFundStatementOperationCompleted Is Nothing) Then
                Me.CustomerKitFundStatementOperationCompleted = AddressOf Me.OnCustomerKitFundStatementOperationCompleted
            End If
            ' The two dates travel as xs:dateTime values in the same positions as in the blocking
            ' call.
            Me.InvokeAsync("CustomerKitFundStatement", New Object() {iCustomerID, dtFromDate, dtToDate, strDealerCode}, Me.CustomerKitFundStatementOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for statement requests.
        ''' </summary>
        Private Sub OnCustomerKitFundStatementOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerKitFundStatementCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState through unchanged.
                RaiseEvent CustomerKitFundStatementCompleted(Me, New CustomerKitFundStatementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/KitFundCreditNoteSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function KitFundCreditNoteSave(ByVal dsKitFundCreditNote As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' A DataSet goes out and a DataSet is expected back, so one call both submits the
            ' credit note data and returns the server's resulting data.
            Dim results() As Object = Me.Invoke("KitFundCreditNoteSave", New Object() {dsKitFundCreditNote, strDealerCode})
            ' The returned DataSet is a new object deserialized from the response, separate from
            ' the dsKitFundCreditNote that was passed in.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub KitFundCreditNoteSaveAsync(ByVal dsKitFundCreditNote As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with userState Nothing.
            Me.KitFundCreditNoteSaveAsync(dsKitFundCreditNote, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub KitFundCreditNoteSaveAsync(ByVal dsKitFundCreditNote As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates this operation's completion delegate.
            If (Me.KitFundCreditNoteSaveOperationCompleted Is Nothing) Then
                Me.KitFundCreditNoteSaveOperationCompleted = AddressOf Me.OnKitFundCreditNoteSaveOperationCompleted
            End If
            ' Argument order matches the synchronous KitFundCreditNoteSave.
            Me.InvokeAsync("KitFundCreditNoteSave", New Object() {dsKitFundCreditNote, strDealerCode}, Me.KitFundCreditNoteSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the credit note save outcome to subscribers.
        ''' </summary>
        Private Sub OnKitFundCreditNoteSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.KitFundCreditNoteSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The returned DataSet is available to subscribers only through Results inside the
                ' typed event arguments.
                RaiseEvent KitFundCreditNoteSaveCompleted(Me, New KitFundCreditNoteSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductCashBackSaveBySyncronizing", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ProductCashBackSaveBySyncronizing(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Object
            ' Returns the raw first result as Object, without conversion.
            Dim results() As Object = Me.Invoke("ProductCashBackSaveBySyncronizing", New Object() {dsChanges, strDealerCode})
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductCashBackSaveBySyncronizingAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Convenience overload without caller state.
            Me.ProductCashBackSaveBySyncronizingAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductCashBackSaveBySyncronizingAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is shared by all async calls of this operation on this proxy.
            If (Me.ProductCashBackSaveBySyncronizingOperationCompleted Is Nothing) Then
                Me.ProductCashBackSaveBySyncronizingOperationCompleted = AddressOf Me.OnProductCashBackSaveBySyncronizingOperationCompleted
            End If
            ' The name string must match the synchronous method's spelling exactly.
            Me.InvokeAsync("ProductCashBackSaveBySyncronizing", New Object() {dsChanges, strDealerCode}, Me.ProductCashBackSaveBySyncronizingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the cash-back synchronizing save.
        ''' </summary>
        Private Sub OnProductCashBackSaveBySyncronizingOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductCashBackSaveBySyncronizingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is carried rather than thrown, so subscribers must check it.
                RaiseEvent ProductCashBackSaveBySyncronizingCompleted(Me, New ProductCashBackSaveBySyncronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierListForSynchronizing", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ProductSupplierListForSynchronizing(ByVal iProductID As Integer, ByVal SearchingDealerCode As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' SearchingDealerCode and strDealerCode are both strings. Their positions in this
            ' array decide which value the server receives for each, and a swap would not be
            ' caught at compile time.
            Dim results() As Object = Me.Invoke("ProductSupplierListForSynchronizing", New Object() {iProductID, SearchingDealerCode, strDealerCode})
            ' The result is converted to DataSet at run time.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSupplierListForSynchronizingAsync(ByVal iProductID As Integer, ByVal SearchingDealerCode As String, ByVal strDealerCode As String)
            ' Forwards with no caller state.
            Me.ProductSupplierListForSynchronizingAsync(iProductID, SearchingDealerCode, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSupplierListForSynchronizingAsync(ByVal iProductID As Integer, ByVal SearchingDealerCode As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates this operation's completion delegate once.
            If (Me.ProductSupplierListForSynchronizingOperationCompleted Is Nothing) Then
                Me.ProductSupplierListForSynchronizingOperationCompleted = AddressOf Me.OnProductSupplierListForSynchronizingOperationCompleted
            End If
            ' Packs the three values in the blocking method's parameter order.
            Me.InvokeAsync("ProductSupplierListForSynchronizing", New Object() {iProductID, SearchingDealerCode, strDealerCode}, Me.ProductSupplierListForSynchronizingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the synchronizing supplier list.
        ''' </summary>
        Private Sub OnProductSupplierListForSynchronizingOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductSupplierListForSynchronizingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers read the returned DataSet from these typed event arguments.
                RaiseEvent ProductSupplierListForSynchronizingCompleted(Me, New ProductSupplierListForSynchronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSupplierList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ProductSupplierList(ByVal iProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Unlike ProductSupplierListForSynchronizing, this call sends no searching dealer
            ' code, only the product ID and strDealerCode.
            Dim results() As Object = Me.Invoke("ProductSupplierList", New Object() {iProductID, strDealerCode})
            ' A non-DataSet response would throw InvalidCastException at this conversion.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSupplierListAsync(ByVal iProductID As Integer, ByVal strDealerCode As String)
            ' Forwards with userState Nothing.
            Me.ProductSupplierListAsync(iProductID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSupplierListAsync(ByVal iProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' One delegate instance is reused for every supplier list async call on this proxy.
            If (Me.ProductSupplierListOperationCompleted Is Nothing) Then
                Me.ProductSupplierListOperationCompleted = AddressOf Me.OnProductSupplierListOperationCompleted
            End If
            ' Two values, packed in the same order as the synchronous ProductSupplierList.
            Me.InvokeAsync("ProductSupplierList", New Object() {iProductID, strDealerCode}, Me.ProductSupplierListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Last completion handler; it follows the same pattern as the others.
        ''' </summary>
        Private Sub OnProductSupplierListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductSupplierListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Packs the framework's completion data into the list-specific event arguments
                ' before notifying subscribers.
                RaiseEvent ProductSupplierListCompleted(Me, New ProductSupplierListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
