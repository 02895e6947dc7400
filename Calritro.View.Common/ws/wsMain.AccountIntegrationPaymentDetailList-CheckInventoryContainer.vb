' Client-side proxy methods that call operations of a SOAP web service, with transport and XML
' serialization inherited from SoapHttpClientProtocol. For each operation, a blocking method packs
' its arguments into an Object array in declaration order, passes them to Invoke with the
' operation name, and casts the first element of the returned array to the declared result type.
' The Async overloads funnel into one full overload that lazily caches a completion delegate in a
' per-operation field and passes it to InvokeAsync together with an optional userState. When a
' call finishes, a private On...OperationCompleted handler unpacks the InvokeCompletedEventArgs
' and raises the matching ...Completed event only if a handler is attached. Callers must therefore
' subscribe before starting the call, or the result is dropped.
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
        ''' Completion callback handed to InvokeAsync for the self-bill update operation. The base
        ''' class calls it once per finished call, passing the outcome as a plain Object because the
        ''' delegate type is a SendOrPostCallback. It is posted through the synchronization context
        ''' captured when the call started, so UI handlers can touch controls directly.
        ''' </summary>
        Private Sub OnAccountIntegrationSelfBillUpdateOperationCompleted(ByVal arg As Object)
            ' AccountIntegrationSelfBillUpdateCompletedEvent is the hidden delegate field Visual
            ' Basic creates for the AccountIntegrationSelfBillUpdateCompleted event. In Visual
            ' Basic, Is binds tighter than Not, so this reads as "the field is not Nothing". When
            ' nobody has subscribed, the event-args object is never built and the result is
            ' discarded.
            If (Not (Me.AccountIntegrationSelfBillUpdateCompletedEvent) Is Nothing) Then
                ' The argument passed to a SendOrPostCallback by InvokeAsync is an
                ' InvokeCompletedEventArgs, so this cast cannot fail for calls started through
                ' this class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the deserialized return values, with index 0 being the method's
                ' result. Error is set when the call failed or faulted, and Cancelled when the
                ' call was cancelled. UserState is whatever object the caller passed to the Async
                ' overload, returned unchanged so the handler can tell concurrent calls apart.
                RaiseEvent AccountIntegrationSelfBillUpdateCompleted(Me, New AccountIntegrationSelfBillUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped: the request body is one element named after the operation, in
        ''' the request namespace, with one child element per parameter named exactly as the Visual
        ''' Basic parameter. Renaming a parameter here changes the XML the server receives, so such
        ''' renames must match the service contract.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationPaymentDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationPaymentDetailList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke looks up this class's method with the given name to get its SOAP metadata, so
            ' the string must stay in step with the method name. It serializes the array
            ' positionally against the parameter list, sends the request and blocks until the
            ' response arrives. A SOAP fault surfaces as a SoapException and a transport failure
            ' as a WebException, thrown to the caller.
            Dim results() As Object = Me.Invoke("AccountIntegrationPaymentDetailList", New Object() {strDealerCode})
            ' The returned array holds the return value first, followed by any out or ByRef
            ' values. None exist here, so only index 0 is read. A reply that deserializes to no
            ' DataSet yields Nothing rather than an empty DataSet, so callers should test for
            ' Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Results still arrive through
        ''' AccountIntegrationPaymentDetailListCompleted.
        ''' </summary>
        Public Overloads Sub AccountIntegrationPaymentDetailListAsync(ByVal strDealerCode As String)
            Me.AccountIntegrationPaymentDetailListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking. The caller learns the outcome only from the
        ''' AccountIntegrationPaymentDetailListCompleted event, never from a return value.
        ''' </summary>
        Public Overloads Sub AccountIntegrationPaymentDetailListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on first use and then reused by every later asynchronous
            ' call to this operation on the same proxy instance. This avoids allocating a new
            ' delegate per call.
            If (Me.AccountIntegrationPaymentDetailListOperationCompleted Is Nothing) Then
                Me.AccountIntegrationPaymentDetailListOperationCompleted = AddressOf Me.OnAccountIntegrationPaymentDetailListOperationCompleted
            End If
            ' InvokeAsync returns at once and later runs the cached callback. A non-Nothing
            ' userState that is still held by a pending call on this proxy is rejected, so give
            ' each overlapping call its own state object, or pass Nothing.
            Me.InvokeAsync("AccountIntegrationPaymentDetailList", New Object() {strDealerCode}, Me.AccountIntegrationPaymentDetailListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same unwrap-and-raise step as the other completion handlers, here producing
        ''' AccountIntegrationPaymentDetailListCompletedEventArgs. That class receives the raw
        ''' Results array and is left to read index 0 as the DataSet.
        ''' </summary>
        Private Sub OnAccountIntegrationPaymentDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationPaymentDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AccountIntegrationPaymentDetailListCompleted(Me, New AccountIntegrationPaymentDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationPaymentUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationPaymentUpdate(ByVal strDealerCode As String, ByVal dsAccountIntegration As System.Data.DataSet) As Boolean
            ' The array order (dealer code, then DataSet) must match the parameter order above,
            ' because Invoke pairs values with parameters by position. Swapping them would send
            ' the DataSet under the dealer-code element.
            Dim results() As Object = Me.Invoke("AccountIntegrationPaymentUpdate", New Object() {strDealerCode, dsAccountIntegration})
            ' The server's Boolean reply arrives boxed in index 0 and is unboxed here. The proxy
            ' attaches no meaning to true or false; that is left to the service.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub AccountIntegrationPaymentUpdateAsync(ByVal strDealerCode As String, ByVal dsAccountIntegration As System.Data.DataSet)
            Me.AccountIntegrationPaymentUpdateAsync(strDealerCode, dsAccountIntegration, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps the same two-argument order as the blocking version, then appends userState, which
        ''' is not sent to the server.
        ''' </summary>
        Public Overloads Sub AccountIntegrationPaymentUpdateAsync(ByVal strDealerCode As String, ByVal dsAccountIntegration As System.Data.DataSet, ByVal userState As Object)
            If (Me.AccountIntegrationPaymentUpdateOperationCompleted Is Nothing) Then
                Me.AccountIntegrationPaymentUpdateOperationCompleted = AddressOf Me.OnAccountIntegrationPaymentUpdateOperationCompleted
            End If
            ' The argument array is built fresh for each call. The DataSet reference is only read
            ' during serialization, but changing it before the request is written could alter what
            ' gets sent.
            Me.InvokeAsync("AccountIntegrationPaymentUpdate", New Object() {strDealerCode, dsAccountIntegration}, Me.AccountIntegrationPaymentUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises AccountIntegrationPaymentUpdateCompleted. If the call failed, Error is set and
        ''' Results should not be relied on.
        ''' </summary>
        Private Sub OnAccountIntegrationPaymentUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationPaymentUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AccountIntegrationPaymentUpdateCompleted(Me, New AccountIntegrationPaymentUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationGRNDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationGRNDetailList(ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("AccountIntegrationGRNDetailList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub AccountIntegrationGRNDetailListAsync(ByVal strDealerCode As String)
            Me.AccountIntegrationGRNDetailListAsync(strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub AccountIntegrationGRNDetailListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Cache for the GRN detail completion delegate, separate from the other operations'
            ' fields. Each operation's completion therefore routes only to its own event.
            If (Me.AccountIntegrationGRNDetailListOperationCompleted Is Nothing) Then
                Me.AccountIntegrationGRNDetailListOperationCompleted = AddressOf Me.OnAccountIntegrationGRNDetailListOperationCompleted
            End If
            Me.InvokeAsync("AccountIntegrationGRNDetailList", New Object() {strDealerCode}, Me.AccountIntegrationGRNDetailListOperationCompleted, userState)
        End Sub
        
        Private Sub OnAccountIntegrationGRNDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationGRNDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AccountIntegrationGRNDetailListCompleted(Me, New AccountIntegrationGRNDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationGRNUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationGRNUpdate(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet) As Boolean
            ' The same element-name rule applies here: the second array slot is emitted under the
            ' dsdsAccountIntegration element.
            Dim results() As Object = Me.Invoke("AccountIntegrationGRNUpdate", New Object() {strDealerCode, dsdsAccountIntegration})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub AccountIntegrationGRNUpdateAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet)
            Me.AccountIntegrationGRNUpdateAsync(strDealerCode, dsdsAccountIntegration, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is only tracked locally; it is echoed back in the completion event and never
        ''' serialized.
        ''' </summary>
        Public Overloads Sub AccountIntegrationGRNUpdateAsync(ByVal strDealerCode As String, ByVal dsdsAccountIntegration As System.Data.DataSet, ByVal userState As Object)
            If (Me.AccountIntegrationGRNUpdateOperationCompleted Is Nothing) Then
                Me.AccountIntegrationGRNUpdateOperationCompleted = AddressOf Me.OnAccountIntegrationGRNUpdateOperationCompleted
            End If
            Me.InvokeAsync("AccountIntegrationGRNUpdate", New Object() {strDealerCode, dsdsAccountIntegration}, Me.AccountIntegrationGRNUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnAccountIntegrationGRNUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationGRNUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean outcome reaches subscribers inside
                ' AccountIntegrationGRNUpdateCompletedEventArgs rather than as a direct return
                ' value.
                RaiseEvent AccountIntegrationGRNUpdateCompleted(Me, New AccountIntegrationGRNUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountIntegrationInvalidTransactions", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountIntegrationInvalidTransactions(ByVal strDealerCode As String, ByVal iInvalid As Integer) As System.Data.DataSet
            ' The Integer is boxed into the Object array. With values ("D1", 2), the request
            ' carries strDealerCode=D1 and iInvalid=2 in that order.
            Dim results() As Object = Me.Invoke("AccountIntegrationInvalidTransactions", New Object() {strDealerCode, iInvalid})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub AccountIntegrationInvalidTransactionsAsync(ByVal strDealerCode As String, ByVal iInvalid As Integer)
            Me.AccountIntegrationInvalidTransactionsAsync(strDealerCode, iInvalid, Nothing)
        End Sub
        
        Public Overloads Sub AccountIntegrationInvalidTransactionsAsync(ByVal strDealerCode As String, ByVal iInvalid As Integer, ByVal userState As Object)
            If (Me.AccountIntegrationInvalidTransactionsOperationCompleted Is Nothing) Then
                Me.AccountIntegrationInvalidTransactionsOperationCompleted = AddressOf Me.OnAccountIntegrationInvalidTransactionsOperationCompleted
            End If
            Me.InvokeAsync("AccountIntegrationInvalidTransactions", New Object() {strDealerCode, iInvalid}, Me.AccountIntegrationInvalidTransactionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnAccountIntegrationInvalidTransactionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountIntegrationInvalidTransactionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AccountIntegrationInvalidTransactionsCompleted(Me, New AccountIntegrationInvalidTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderPayment", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderPayment(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal bSaleOrderPayment As Boolean, ByVal bAllowSeenonSalesCommission As Boolean, ByVal strDealerCode As String, ByVal intSalesOrderID As Integer) As System.Data.DataSet
            ' Array positions must mirror the signature exactly. Swapping dtDateFrom and dtDateTo
            ' here would silently send a reversed range, since both are Dates and nothing checks
            ' the order.
            Dim results() As Object = Me.Invoke("SaleOrderPayment", New Object() {dtDateFrom, dtDateTo, bSaleOrderPayment, bAllowSeenonSalesCommission, strDealerCode, intSalesOrderID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SaleOrderPaymentAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal bSaleOrderPayment As Boolean, ByVal bAllowSeenonSalesCommission As Boolean, ByVal strDealerCode As String, ByVal intSalesOrderID As Integer)
            Me.SaleOrderPaymentAsync(dtDateFrom, dtDateTo, bSaleOrderPayment, bAllowSeenonSalesCommission, strDealerCode, intSalesOrderID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The seven-argument overload adds only userState; the six service arguments pass through
        ''' to InvokeAsync in the same positions.
        ''' </summary>
        Public Overloads Sub SaleOrderPaymentAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal bSaleOrderPayment As Boolean, ByVal bAllowSeenonSalesCommission As Boolean, ByVal strDealerCode As String, ByVal intSalesOrderID As Integer, ByVal userState As Object)
            If (Me.SaleOrderPaymentOperationCompleted Is Nothing) Then
                Me.SaleOrderPaymentOperationCompleted = AddressOf Me.OnSaleOrderPaymentOperationCompleted
            End If
            Me.InvokeAsync("SaleOrderPayment", New Object() {dtDateFrom, dtDateTo, bSaleOrderPayment, bAllowSeenonSalesCommission, strDealerCode, intSalesOrderID}, Me.SaleOrderPaymentOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderPaymentOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderPaymentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderPaymentCompleted(Me, New SaleOrderPaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ValidateDistributerEmplayee", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidateDistributerEmplayee(ByVal strDealerCode As String, ByVal strLoginName As String, ByVal strPassword As String) As String
            Dim results() As Object = Me.Invoke("ValidateDistributerEmplayee", New Object() {strDealerCode, strLoginName, strPassword})
            ' A missing or nil reply string converts to Nothing, not to an empty string, so
            ' callers comparing the result should handle both.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ValidateDistributerEmplayeeAsync(ByVal strDealerCode As String, ByVal strLoginName As String, ByVal strPassword As String)
            Me.ValidateDistributerEmplayeeAsync(strDealerCode, strLoginName, strPassword, Nothing)
        End Sub
        
        Public Overloads Sub ValidateDistributerEmplayeeAsync(ByVal strDealerCode As String, ByVal strLoginName As String, ByVal strPassword As String, ByVal userState As Object)
            If (Me.ValidateDistributerEmplayeeOperationCompleted Is Nothing) Then
                Me.ValidateDistributerEmplayeeOperationCompleted = AddressOf Me.OnValidateDistributerEmplayeeOperationCompleted
            End If
            ' Three strings in dealer-code, login, password order. The completion event later
            ' hands back only the String result and the userState.
            Me.InvokeAsync("ValidateDistributerEmplayee", New Object() {strDealerCode, strLoginName, strPassword}, Me.ValidateDistributerEmplayeeOperationCompleted, userState)
        End Sub
        
        Private Sub OnValidateDistributerEmplayeeOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidateDistributerEmplayeeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ValidateDistributerEmplayeeCompleted(Me, New ValidateDistributerEmplayeeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListEmployee", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListEmployee(ByVal strDealerCode As String, ByVal nFunctionID As Integer) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("ListEmployee", New Object() {strDealerCode, nFunctionID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ListEmployeeAsync(ByVal strDealerCode As String, ByVal nFunctionID As Integer)
            Me.ListEmployeeAsync(strDealerCode, nFunctionID, Nothing)
        End Sub
        
        Public Overloads Sub ListEmployeeAsync(ByVal strDealerCode As String, ByVal nFunctionID As Integer, ByVal userState As Object)
            If (Me.ListEmployeeOperationCompleted Is Nothing) Then
                Me.ListEmployeeOperationCompleted = AddressOf Me.OnListEmployeeOperationCompleted
            End If
            Me.InvokeAsync("ListEmployee", New Object() {strDealerCode, nFunctionID}, Me.ListEmployeeOperationCompleted, userState)
        End Sub
        
        Private Sub OnListEmployeeOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListEmployeeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListEmployeeCompleted(Me, New ListEmployeeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ValidateEmployeeforSupplier", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidateEmployeeforSupplier(ByVal strDealerCode As String, ByVal nEmployeeID As Integer) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("ValidateEmployeeforSupplier", New Object() {strDealerCode, nEmployeeID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ValidateEmployeeforSupplierAsync(ByVal strDealerCode As String, ByVal nEmployeeID As Integer)
            Me.ValidateEmployeeforSupplierAsync(strDealerCode, nEmployeeID, Nothing)
        End Sub
        
        Public Overloads Sub ValidateEmployeeforSupplierAsync(ByVal strDealerCode As String, ByVal nEmployeeID As Integer, ByVal userState As Object)
            If (Me.ValidateEmployeeforSupplierOperationCompleted Is Nothing) Then
                Me.ValidateEmployeeforSupplierOperationCompleted = AddressOf Me.OnValidateEmployeeforSupplierOperationCompleted
            End If
            Me.InvokeAsync("ValidateEmployeeforSupplier", New Object() {strDealerCode, nEmployeeID}, Me.ValidateEmployeeforSupplierOperationCompleted, userState)
        End Sub
        
        Private Sub OnValidateEmployeeforSupplierOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidateEmployeeforSupplierCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ValidateEmployeeforSupplierCompleted(Me, New ValidateEmployeeforSupplierCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetUnderWarrantyReturnlist", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUnderWarrantyReturnlist(ByVal intDepartmentID As Integer, ByVal intCatogeryID As Integer, ByVal strProductName As String, ByVal strProductCode As String, ByVal strTrackableNumber As String, ByVal intSupplierId As Integer, ByVal strCustomer As String, ByVal dtReturnFromDate As Date, ByVal dtReturnToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' The array is built in exactly the order of the signature: department, category,
            ' product name, product code, trackable number, supplier, customer, from date, to
            ' date, dealer code.
            Dim results() As Object = Me.Invoke("GetUnderWarrantyReturnlist", New Object() {intDepartmentID, intCatogeryID, strProductName, strProductCode, strTrackableNumber, intSupplierId, strCustomer, dtReturnFromDate, dtReturnToDate, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetUnderWarrantyReturnlistAsync(ByVal intDepartmentID As Integer, ByVal intCatogeryID As Integer, ByVal strProductName As String, ByVal strProductCode As String, ByVal strTrackableNumber As String, ByVal intSupplierId As Integer, ByVal strCustomer As String, ByVal dtReturnFromDate As Date, ByVal dtReturnToDate As Date, ByVal strDealerCode As String)
            Me.GetUnderWarrantyReturnlistAsync(intDepartmentID, intCatogeryID, strProductName, strProductCode, strTrackableNumber, intSupplierId, strCustomer, dtReturnFromDate, dtReturnToDate, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Eleventh argument userState is appended after strDealerCode; the first ten reach
        ''' InvokeAsync in the same order as the blocking call.
        ''' </summary>
        Public Overloads Sub GetUnderWarrantyReturnlistAsync(ByVal intDepartmentID As Integer, ByVal intCatogeryID As Integer, ByVal strProductName As String, ByVal strProductCode As String, ByVal strTrackableNumber As String, ByVal intSupplierId As Integer, ByVal strCustomer As String, ByVal dtReturnFromDate As Date, ByVal dtReturnToDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GetUnderWarrantyReturnlistOperationCompleted Is Nothing) Then
                Me.GetUnderWarrantyReturnlistOperationCompleted = AddressOf Me.OnGetUnderWarrantyReturnlistOperationCompleted
            End If
            Me.InvokeAsync("GetUnderWarrantyReturnlist", New Object() {intDepartmentID, intCatogeryID, strProductName, strProductCode, strTrackableNumber, intSupplierId, strCustomer, dtReturnFromDate, dtReturnToDate, strDealerCode}, Me.GetUnderWarrantyReturnlistOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUnderWarrantyReturnlistOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetUnderWarrantyReturnlistCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUnderWarrantyReturnlistCompleted(Me, New GetUnderWarrantyReturnlistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListInvoiceStatus", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListInvoiceStatus(ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("ListInvoiceStatus", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ListInvoiceStatusAsync(ByVal strDealerCode As String)
            Me.ListInvoiceStatusAsync(strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ListInvoiceStatusAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ListInvoiceStatusOperationCompleted Is Nothing) Then
                Me.ListInvoiceStatusOperationCompleted = AddressOf Me.OnListInvoiceStatusOperationCompleted
            End If
            Me.InvokeAsync("ListInvoiceStatus", New Object() {strDealerCode}, Me.ListInvoiceStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnListInvoiceStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListInvoiceStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListInvoiceStatusCompleted(Me, New ListInvoiceStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckInventoryContainer", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckInventoryContainer(ByVal strDealerCode As String, ByVal iContainerID As Integer) As Boolean
            ' iContainerID is boxed as the second element. A container id of 0 is sent as 0, not
            ' omitted, because Integer elements are always written.
            Dim results() As Object = Me.Invoke("CheckInventoryContainer", New Object() {strDealerCode, iContainerID})
            ' Unboxes the server's Boolean. If the call fails, the exception from Invoke
            ' propagates before this line runs, so no default false is returned.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub CheckInventoryContainerAsync(ByVal strDealerCode As String, ByVal iContainerID As Integer)
            Me.CheckInventoryContainerAsync(strDealerCode, iContainerID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the container check without blocking. The cached
        ''' CheckInventoryContainerOperationCompleted delegate decides which handler runs when the
        ''' call finishes.
        ''' </summary>
        Public Overloads Sub CheckInventoryContainerAsync(ByVal strDealerCode As String, ByVal iContainerID As Integer, ByVal userState As Object)
            If (Me.CheckInventoryContainerOperationCompleted Is Nothing) Then
                Me.CheckInventoryContainerOperationCompleted = AddressOf Me.OnCheckInventoryContainerOperationCompleted
            End If
            ' As with the other operations, the array order (dealer code, container id) must match
            ' the blocking method's parameter order. userState is kept locally and never sent.
            Me.InvokeAsync("CheckInventoryContainer", New Object() {strDealerCode, iContainerID}, Me.CheckInventoryContainerOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
