' Client-side proxy methods that call invoice operations on a SOAP web service and return their
' results. Most operations come as a set: a blocking function that sends its arguments through
' Invoke and casts the first returned element to the declared type; an Async overload without user
' state that forwards Nothing; and an Async overload that starts InvokeAsync with a per-operation
' callback delegate. When the call finishes, that callback wraps the outcome in an
' operation-specific event-args object and raises the matching Completed event. The delegate
' fields and the event backing fields live on this class and are shared by every async call for
' their operation.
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
        ''' The attribute binds this method to the SOAP action and wraps the request and response in
        ''' an element named after the operation, in the given namespaces. Invoke finds this
        ''' attribute by looking up the method whose name it is given, so renaming the method
        ''' without renaming the string breaks the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InvoiceListWithSODetails", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InvoiceListWithSODetails(ByVal iInvoiceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks until the response arrives. It serialises the array in order against
            ' this method's parameters, so the array must list them in declaration order. A SOAP
            ' fault or transport failure surfaces here as an exception and not as a return value.
            Dim results() As Object = Me.Invoke("InvoiceListWithSODetails", New Object() {iInvoiceID, strDealerCode})
            ' Element 0 of the results holds the operation's return value. CType throws
            ' InvalidCastException if the service sends back another type, and an empty reply
            ' yields Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state. Completion is then reported through
        ''' InvoiceListWithSODetailsCompleted, and callers cannot use user state to tell overlapping
        ''' requests apart.
        ''' </summary>
        Public Overloads Sub InvoiceListWithSODetailsAsync(ByVal iInvoiceID As Integer, ByVal strDealerCode As String)
            Me.InvoiceListWithSODetailsAsync(iInvoiceID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub InvoiceListWithSODetailsAsync(ByVal iInvoiceID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is built once and reused on later calls, so every request for
            ' this operation routes its completion through the same handler.
            If (Me.InvoiceListWithSODetailsOperationCompleted Is Nothing) Then
                Me.InvoiceListWithSODetailsOperationCompleted = AddressOf Me.OnInvoiceListWithSODetailsOperationCompleted
            End If
            ' Uses the operation name of the synchronous method, so both paths share one SOAP
            ' binding. The call returns at once; the result arrives later through the callback,
            ' together with the userState given here.
            Me.InvokeAsync("InvoiceListWithSODetails", New Object() {iInvoiceID, strDealerCode}, Me.InvoiceListWithSODetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnInvoiceListWithSODetailsOperationCompleted(ByVal arg As Object)
            ' The check reads the event's compiler-generated backing field. When nobody has
            ' subscribed, the handler returns before building any args object, and the result of
            ' that request is dropped.
            If (Not (Me.InvoiceListWithSODetailsCompletedEvent) Is Nothing) Then
                ' The proxy base class always hands this callback an InvokeCompletedEventArgs, so
                ' the cast matches. Its Results, Error, Cancelled and UserState are copied into
                ' the operation-specific args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InvoiceListWithSODetailsCompleted(Me, New InvoiceListWithSODetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same shape as InvoiceListWithSODetails but takes a sale order ID instead of an
        ''' invoice ID. The argument order in the array below must still follow the parameter list.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/MarkInvoiceCompletedSaleOrders", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MarkInvoiceCompletedSaleOrders(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocking call. The integer and the dealer code are sent positionally, and any fault
            ' returned by the service is raised as an exception here.
            Dim results() As Object = Me.Invoke("MarkInvoiceCompletedSaleOrders", New Object() {SaleOrderID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as user state, so handlers of MarkInvoiceCompletedSaleOrdersCompleted
        ''' receive no per-request token.
        ''' </summary>
        Public Overloads Sub MarkInvoiceCompletedSaleOrdersAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
            Me.MarkInvoiceCompletedSaleOrdersAsync(SaleOrderID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub MarkInvoiceCompletedSaleOrdersAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the shared completion delegate on the first async call for this
            ' operation.
            If (Me.MarkInvoiceCompletedSaleOrdersOperationCompleted Is Nothing) Then
                Me.MarkInvoiceCompletedSaleOrdersOperationCompleted = AddressOf Me.OnMarkInvoiceCompletedSaleOrdersOperationCompleted
            End If
            ' Starts the request without blocking. The operation name must stay identical to the
            ' synchronous method's name, because InvokeAsync reads that method's SOAP metadata.
            Me.InvokeAsync("MarkInvoiceCompletedSaleOrders", New Object() {SaleOrderID, strDealerCode}, Me.MarkInvoiceCompletedSaleOrdersOperationCompleted, userState)
        End Sub
        
        Private Sub OnMarkInvoiceCompletedSaleOrdersOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is attached, so a fire-and-forget caller never sees
            ' errors from this request.
            If (Not (Me.MarkInvoiceCompletedSaleOrdersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MarkInvoiceCompletedSaleOrdersCompleted(Me, New MarkInvoiceCompletedSaleOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches data for one invoice as a DataSet under the InvoicePrinting operation. It only
        ''' returns data; the name alone tells nothing about what the service does with it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InvoicePrinting", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InvoicePrinting(ByVal iInvoiceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Arguments are the invoice ID and then the dealer code, matching the parameter order.
            Dim results() As Object = Me.Invoke("InvoicePrinting", New Object() {iInvoiceID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that delegates with a Nothing user state.
        ''' </summary>
        Public Overloads Sub InvoicePrintingAsync(ByVal iInvoiceID As Integer, ByVal strDealerCode As String)
            Me.InvoicePrintingAsync(iInvoiceID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub InvoicePrintingAsync(ByVal iInvoiceID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Assigns the delegate only once, so repeated calls do not allocate a new one each
            ' time.
            If (Me.InvoicePrintingOperationCompleted Is Nothing) Then
                Me.InvoicePrintingOperationCompleted = AddressOf Me.OnInvoicePrintingOperationCompleted
            End If
            ' Any number of InvokeAsync calls may be in flight at once. They all share one
            ' callback and are told apart only by the userState each carries.
            Me.InvokeAsync("InvoicePrinting", New Object() {iInvoiceID, strDealerCode}, Me.InvoicePrintingOperationCompleted, userState)
        End Sub
        
        Private Sub OnInvoicePrintingOperationCompleted(ByVal arg As Object)
            ' The guard avoids building the args object when InvoicePaymentsCompleted... no,
            ' InvoicePrintingCompleted has no listeners.
            If (Not (Me.InvoicePrintingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InvoicePrintingCompleted(Me, New InvoicePrintingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataSet for one invoice ID and dealer code under the InvoicePayments
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InvoicePayments", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InvoicePayments(ByVal iInvoiceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocking round trip. Element 0 of the result array is the DataSet returned by the
            ' service.
            Dim results() As Object = Me.Invoke("InvoicePayments", New Object() {iInvoiceID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Delegates to the three-argument overload with Nothing as user state.
        ''' </summary>
        Public Overloads Sub InvoicePaymentsAsync(ByVal iInvoiceID As Integer, ByVal strDealerCode As String)
            Me.InvoicePaymentsAsync(iInvoiceID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub InvoicePaymentsAsync(ByVal iInvoiceID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Shared delegate, created on first use and then kept for the proxy's lifetime.
            If (Me.InvoicePaymentsOperationCompleted Is Nothing) Then
                Me.InvoicePaymentsOperationCompleted = AddressOf Me.OnInvoicePaymentsOperationCompleted
            End If
            Me.InvokeAsync("InvoicePayments", New Object() {iInvoiceID, strDealerCode}, Me.InvoicePaymentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnInvoicePaymentsOperationCompleted(ByVal arg As Object)
            ' Raises InvoicePaymentsCompleted only when a handler is attached. Results, Error,
            ' Cancelled and UserState pass through unchanged.
            If (Not (Me.InvoicePaymentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InvoicePaymentsCompleted(Me, New InvoicePaymentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole DataSet of changes along with site and employee IDs, and returns the
        ''' DataSet the service replies with. The caller's DataSet is serialised into the request,
        ''' so changes the server makes reach the caller only through the returned object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InvoiceSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InvoiceSave(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Order inside the array is dsChanges, SiteID, EmployeeID, strDealerCode, mirroring
            ' the parameters. Swapping the two integers would still serialise but would send them
            ' under each other's element names.
            Dim results() As Object = Me.Invoke("InvoiceSave", New Object() {dsChanges, SiteID, EmployeeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all four arguments plus a Nothing user state.
        ''' </summary>
        Public Overloads Sub InvoiceSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            Me.InvoiceSaveAsync(dsChanges, SiteID, EmployeeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub InvoiceSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the InvoiceSave completion delegate once, on the first async save.
            If (Me.InvoiceSaveOperationCompleted Is Nothing) Then
                Me.InvoiceSaveOperationCompleted = AddressOf Me.OnInvoiceSaveOperationCompleted
            End If
            ' The changes DataSet is handed to the async pipeline as it is. Changing it before the
            ' request has been serialised could change what gets sent.
            Me.InvokeAsync("InvoiceSave", New Object() {dsChanges, SiteID, EmployeeID, strDealerCode}, Me.InvoiceSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnInvoiceSaveOperationCompleted(ByVal arg As Object)
            ' Without subscribers the outcome of an async save, including any error, is not
            ' reported anywhere.
            If (Not (Me.InvoiceSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InvoiceSaveCompleted(Me, New InvoiceSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The response element is declared as base64Binary, so the service's return value arrives
        ''' as a raw byte array rather than a DataSet. sMessage is passed ByRef because the service
        ''' sends an updated value back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DistributionInvoiceSaveDataSet", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DistributionInvoiceSaveDataSet( _
                    ByVal iDespatchIDs() As Integer,  _
                    ByVal iAfterDespatchDespatchIDs() As Integer,  _
                    ByVal iSiteID As Integer,  _
                    ByVal iEmployeeID As Integer,  _
                    ByVal iCurrencyID As Integer,  _
                    ByVal iWorkstationID As Integer,  _
                    ByVal sUserName As String,  _
                    ByVal bByDispatchDate As Boolean,  _
                    ByRef sMessage As String,  _
                    ByVal bCheckProcessControl As Boolean,  _
                    ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' sMessage is sent as an input value too, so whatever the caller holds before the call
            ' goes to the service.
            Dim results() As Object = Me.Invoke("DistributionInvoiceSaveDataSet", New Object() {iDespatchIDs, iAfterDespatchDespatchIDs, iSiteID, iEmployeeID, iCurrencyID, iWorkstationID, sUserName, bByDispatchDate, sMessage, bCheckProcessControl, strDealerCode})
            ' Element 1 carries the returned sMessage and overwrites the caller's variable through
            ' ByRef. The order matters: results(0) is the return value and results(1) the
            ' by-reference parameter.
            sMessage = CType(results(1),String)
            ' A reply without the element gives Nothing here, not an empty array.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' In the async overloads sMessage is taken ByVal, so the caller's variable is never
        ''' updated. The returned message can only be read from the completion event's args.
        ''' </summary>
        Public Overloads Sub DistributionInvoiceSaveDataSetAsync( _
                    ByVal iDespatchIDs() As Integer,  _
                    ByVal iAfterDespatchDespatchIDs() As Integer,  _
                    ByVal iSiteID As Integer,  _
                    ByVal iEmployeeID As Integer,  _
                    ByVal iCurrencyID As Integer,  _
                    ByVal iWorkstationID As Integer,  _
                    ByVal sUserName As String,  _
                    ByVal bByDispatchDate As Boolean,  _
                    ByVal sMessage As String,  _
                    ByVal bCheckProcessControl As Boolean,  _
                    ByVal strDealerCode As String)
            ' Forwards all eleven arguments in their declared order, followed by a Nothing user
            ' state.
            Me.DistributionInvoiceSaveDataSetAsync(iDespatchIDs, iAfterDespatchDespatchIDs, iSiteID, iEmployeeID, iCurrencyID, iWorkstationID, sUserName, bByDispatchDate, sMessage, bCheckProcessControl, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full async overload. Its parameter list matches the synchronous method except that
        ''' sMessage is ByVal here.
        ''' </summary>
        Public Overloads Sub DistributionInvoiceSaveDataSetAsync( _
                    ByVal iDespatchIDs() As Integer,  _
                    ByVal iAfterDespatchDespatchIDs() As Integer,  _
                    ByVal iSiteID As Integer,  _
                    ByVal iEmployeeID As Integer,  _
                    ByVal iCurrencyID As Integer,  _
                    ByVal iWorkstationID As Integer,  _
                    ByVal sUserName As String,  _
                    ByVal bByDispatchDate As Boolean,  _
                    ByVal sMessage As String,  _
                    ByVal bCheckProcessControl As Boolean,  _
                    ByVal strDealerCode As String,  _
                    ByVal userState As Object)
            ' The delegate is created once for DistributionInvoiceSaveDataSet and reused by later
            ' requests.
            If (Me.DistributionInvoiceSaveDataSetOperationCompleted Is Nothing) Then
                Me.DistributionInvoiceSaveDataSetOperationCompleted = AddressOf Me.OnDistributionInvoiceSaveDataSetOperationCompleted
            End If
            ' The array here must match the element order of the synchronous call exactly, because
            ' both serialise against the same method metadata.
            Me.InvokeAsync("DistributionInvoiceSaveDataSet", New Object() {iDespatchIDs, iAfterDespatchDespatchIDs, iSiteID, iEmployeeID, iCurrencyID, iWorkstationID, sUserName, bByDispatchDate, sMessage, bCheckProcessControl, strDealerCode}, Me.DistributionInvoiceSaveDataSetOperationCompleted, userState)
        End Sub
        
        Private Sub OnDistributionInvoiceSaveDataSetOperationCompleted(ByVal arg As Object)
            ' The args object is built from the whole Results array, so both the byte array and
            ' the returned message are kept together for handlers.
            If (Not (Me.DistributionInvoiceSaveDataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DistributionInvoiceSaveDataSetCompleted(Me, New DistributionInvoiceSaveDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same despatch and context parameters as DistributionInvoiceSaveDataSet, but
        ''' without sMessage and bCheckProcessControl, and returns only a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DistributionInvoiceSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DistributionInvoiceSave( _
                    ByVal iDespatchIDs() As Integer,  _
                    ByVal iAfterDespatchDespatchIDs() As Integer,  _
                    ByVal iSiteID As Integer,  _
                    ByVal iEmployeeID As Integer,  _
                    ByVal iCurrencyID As Integer,  _
                    ByVal iWorkstationID As Integer,  _
                    ByVal sUserName As String,  _
                    ByVal bByDispatchDate As Boolean,  _
                    ByVal strDealerCode As String) As Boolean
            ' Both despatch ID arrays are serialised as repeated elements. Passing Nothing for
            ' either array sends no items for it.
            Dim results() As Object = Me.Invoke("DistributionInvoiceSave", New Object() {iDespatchIDs, iAfterDespatchDespatchIDs, iSiteID, iEmployeeID, iCurrencyID, iWorkstationID, sUserName, bByDispatchDate, strDealerCode})
            ' CType of a missing value to Boolean yields False, so an empty reply cannot be told
            ' apart from a False result.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DistributionInvoiceSaveAsync( _
                    ByVal iDespatchIDs() As Integer,  _
                    ByVal iAfterDespatchDespatchIDs() As Integer,  _
                    ByVal iSiteID As Integer,  _
                    ByVal iEmployeeID As Integer,  _
                    ByVal iCurrencyID As Integer,  _
                    ByVal iWorkstationID As Integer,  _
                    ByVal sUserName As String,  _
                    ByVal bByDispatchDate As Boolean,  _
                    ByVal strDealerCode As String)
            ' Delegates with a Nothing user state.
            Me.DistributionInvoiceSaveAsync(iDespatchIDs, iAfterDespatchDespatchIDs, iSiteID, iEmployeeID, iCurrencyID, iWorkstationID, sUserName, bByDispatchDate, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DistributionInvoiceSaveAsync( _
                    ByVal iDespatchIDs() As Integer,  _
                    ByVal iAfterDespatchDespatchIDs() As Integer,  _
                    ByVal iSiteID As Integer,  _
                    ByVal iEmployeeID As Integer,  _
                    ByVal iCurrencyID As Integer,  _
                    ByVal iWorkstationID As Integer,  _
                    ByVal sUserName As String,  _
                    ByVal bByDispatchDate As Boolean,  _
                    ByVal strDealerCode As String,  _
                    ByVal userState As Object)
            ' Lazy, once-only creation of the completion delegate for DistributionInvoiceSave.
            If (Me.DistributionInvoiceSaveOperationCompleted Is Nothing) Then
                Me.DistributionInvoiceSaveOperationCompleted = AddressOf Me.OnDistributionInvoiceSaveOperationCompleted
            End If
            ' Non-blocking. Both this and the synchronous path refer to the operation by the same
            ' string.
            Me.InvokeAsync("DistributionInvoiceSave", New Object() {iDespatchIDs, iAfterDespatchDespatchIDs, iSiteID, iEmployeeID, iCurrencyID, iWorkstationID, sUserName, bByDispatchDate, strDealerCode}, Me.DistributionInvoiceSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnDistributionInvoiceSaveOperationCompleted(ByVal arg As Object)
            ' Skips raising DistributionInvoiceSaveCompleted when no one is listening.
            If (Not (Me.DistributionInvoiceSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DistributionInvoiceSaveCompleted(Me, New DistributionInvoiceSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A variant of InvoiceSave that also sends bSettleFromOutstanding and OriginalSaleOrderID
        ''' between EmployeeID and the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InvoiceSaveWithOutAllocation", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InvoiceSaveWithOutAllocation(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal bSettleFromOutstanding As Boolean, ByVal OriginalSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Six arguments in parameter order. Element 0 of the results is cast to DataSet as in
            ' the other save call.
            Dim results() As Object = Me.Invoke("InvoiceSaveWithOutAllocation", New Object() {dsChanges, SiteID, EmployeeID, bSettleFromOutstanding, OriginalSaleOrderID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub InvoiceSaveWithOutAllocationAsync(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal bSettleFromOutstanding As Boolean, ByVal OriginalSaleOrderID As Integer, ByVal strDealerCode As String)
            ' Forwards the six arguments and a Nothing user state.
            Me.InvoiceSaveWithOutAllocationAsync(dsChanges, SiteID, EmployeeID, bSettleFromOutstanding, OriginalSaleOrderID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub InvoiceSaveWithOutAllocationAsync(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal bSettleFromOutstanding As Boolean, ByVal OriginalSaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the shared InvoiceSaveWithOutAllocation callback on first use.
            If (Me.InvoiceSaveWithOutAllocationOperationCompleted Is Nothing) Then
                Me.InvoiceSaveWithOutAllocationOperationCompleted = AddressOf Me.OnInvoiceSaveWithOutAllocationOperationCompleted
            End If
            ' The async request carries the same six values in the same order as the blocking
            ' call.
            Me.InvokeAsync("InvoiceSaveWithOutAllocation", New Object() {dsChanges, SiteID, EmployeeID, bSettleFromOutstanding, OriginalSaleOrderID, strDealerCode}, Me.InvoiceSaveWithOutAllocationOperationCompleted, userState)
        End Sub
        
        Private Sub OnInvoiceSaveWithOutAllocationOperationCompleted(ByVal arg As Object)
            ' Copies the outcome into InvoiceSaveWithOutAllocationCompletedEventArgs, but only
            ' when handlers exist.
            If (Not (Me.InvoiceSaveWithOutAllocationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InvoiceSaveWithOutAllocationCompleted(Me, New InvoiceSaveWithOutAllocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Search with text filters, a date range, a channel, an invoice status ID and the
        ''' LogedInEmployeeID. The Date values are value types, so they are always sent and cannot
        ''' be left empty.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchPendingInvoice", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SearchPendingInvoice(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal iInvoiceStatusID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Eight arguments in parameter order. The returned DataSet is whatever the service
            ' matched; a reply without a value gives Nothing.
            Dim results() As Object = Me.Invoke("SearchPendingInvoice", New Object() {InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, iInvoiceStatusID, LogedInEmployeeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Delegates with a Nothing user state.
        ''' </summary>
        Public Overloads Sub SearchPendingInvoiceAsync(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal iInvoiceStatusID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String)
            Me.SearchPendingInvoiceAsync(InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, iInvoiceStatusID, LogedInEmployeeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SearchPendingInvoiceAsync(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal iInvoiceStatusID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SearchPendingInvoiceOperationCompleted Is Nothing) Then
                Me.SearchPendingInvoiceOperationCompleted = AddressOf Me.OnSearchPendingInvoiceOperationCompleted
            End If
            ' Starts the search asynchronously using the shared callback created just above.
            Me.InvokeAsync("SearchPendingInvoice", New Object() {InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, iInvoiceStatusID, LogedInEmployeeID, strDealerCode}, Me.SearchPendingInvoiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnSearchPendingInvoiceOperationCompleted(ByVal arg As Object)
            ' Raises SearchPendingInvoiceCompleted only when a handler is attached, so unobserved
            ' searches are simply dropped.
            If (Not (Me.SearchPendingInvoiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SearchPendingInvoiceCompleted(Me, New SearchPendingInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Extends SearchPendingInvoice with the bInvoiceAfterDespatch and bPrinted flags, which
        ''' are placed just before the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchPrintPendingInvoice", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SearchPrintPendingInvoice(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal iInvoiceStatusID As Integer, ByVal LogedInEmployeeID As Integer, ByVal bInvoiceAfterDespatch As Boolean, ByVal bPrinted As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Ten arguments. The two Booleans must stay in the eighth and ninth positions to match
            ' the parameters.
            Dim results() As Object = Me.Invoke("SearchPrintPendingInvoice", New Object() {InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, iInvoiceStatusID, LogedInEmployeeID, bInvoiceAfterDespatch, bPrinted, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SearchPrintPendingInvoiceAsync(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal iInvoiceStatusID As Integer, ByVal LogedInEmployeeID As Integer, ByVal bInvoiceAfterDespatch As Boolean, ByVal bPrinted As Boolean, ByVal strDealerCode As String)
            Me.SearchPrintPendingInvoiceAsync(InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, iInvoiceStatusID, LogedInEmployeeID, bInvoiceAfterDespatch, bPrinted, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full async overload. Its argument array below mirrors the synchronous call's array
        ''' element by element.
        ''' </summary>
        Public Overloads Sub SearchPrintPendingInvoiceAsync(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal iInvoiceStatusID As Integer, ByVal LogedInEmployeeID As Integer, ByVal bInvoiceAfterDespatch As Boolean, ByVal bPrinted As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SearchPrintPendingInvoiceOperationCompleted Is Nothing) Then
                Me.SearchPrintPendingInvoiceOperationCompleted = AddressOf Me.OnSearchPrintPendingInvoiceOperationCompleted
            End If
            ' Passes the once-created delegate so completion comes back through
            ' OnSearchPrintPendingInvoiceOperationCompleted.
            Me.InvokeAsync("SearchPrintPendingInvoice", New Object() {InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, iInvoiceStatusID, LogedInEmployeeID, bInvoiceAfterDespatch, bPrinted, strDealerCode}, Me.SearchPrintPendingInvoiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnSearchPrintPendingInvoiceOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the result of the search and any error are discarded.
            If (Not (Me.SearchPrintPendingInvoiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SearchPrintPendingInvoiceCompleted(Me, New SearchPrintPendingInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Simplest of the search operations: reference, customer name, date range, channel and
        ''' dealer code, with no status or employee filter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchInvoice", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SearchInvoice(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocking call with six positional arguments. Element 0 of the results is cast to
            ' DataSet.
            Dim results() As Object = Me.Invoke("SearchInvoice", New Object() {InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The only SearchInvoice async entry point in this file takes no user state.
        ''' </summary>
        Public Overloads Sub SearchInvoiceAsync(ByVal InvoiceRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ChannelID As Integer, ByVal strDealerCode As String)
            ' Delegates to the overload that accepts a userState, passing Nothing. Completion
            ' therefore cannot be matched to a specific request by user state.
            Me.SearchInvoiceAsync(InvoiceRef, CustomerName, FromDate, ToDate, ChannelID, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
