' Client-side SOAP calls to a remote invoicing and supplier-return service. Each operation puts
' its arguments into an object array in declared order and passes it, with the operation's name,
' to the base protocol class, which writes a document/literal wrapped request and parses the
' reply. Most operations have three parts that work together: a blocking function that casts the
' first reply value to its declared type, two Async overloads that start the same call without
' waiting, and a private handler that turns the base class's completion argument into a typed
' event. The name string given to Invoke and InvokeAsync must equal the method's own name, because
' the base class looks the method up by that name to read its SOAP attributes.
Option Strict On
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
        ''' The first argument goes out as the SOAPAction header, and the two namespaces name the
        ''' request and response wrapper elements. With Literal use and Wrapped style, the three
        ''' parameters travel as child elements of one element named after the operation, so any
        ''' edit here has to match the server's description of the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UpdateInvoiceStatusID_2", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateInvoiceStatusID_2(ByVal iInvoiceId As Integer, ByVal iInvoiceStatusID As Integer, ByVal strDealerCode As String) As Boolean
            ' Invoke blocks until the HTTP reply arrives. A SOAP fault from the server surfaces as
            ' an exception thrown from this line, and nothing is returned. The array must follow
            ' the parameter order, because values are matched to parameters by position.
            Dim results() As Object = Me.Invoke("UpdateInvoiceStatusID_2", New Object() {iInvoiceId, iInvoiceStatusID, strDealerCode})
            ' results(0) holds the operation's return value. Option Strict forbids implicit
            ' narrowing from Object, so the explicit CType is required, and a Nothing value
            ' converts to False rather than failing.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state. A caller running several of these updates at once
        ''' cannot tell their completions apart through this overload.
        ''' </summary>
        Public Overloads Sub UpdateInvoiceStatusID_2Async(ByVal iInvoiceId As Integer, ByVal iInvoiceStatusID As Integer, ByVal strDealerCode As String)
            Me.UpdateInvoiceStatusID_2Async(iInvoiceId, iInvoiceStatusID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once. The result arrives only through the completion event, never as a return
        ''' value.
        ''' </summary>
        Public Overloads Sub UpdateInvoiceStatusID_2Async(ByVal iInvoiceId As Integer, ByVal iInvoiceStatusID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created on the first asynchronous call and kept in the
            ' field, so later calls reuse it.
            If (Me.UpdateInvoiceStatusID_2OperationCompleted Is Nothing) Then
                Me.UpdateInvoiceStatusID_2OperationCompleted = AddressOf Me.OnUpdateInvoiceStatusID_2OperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context, so in a UI the callback,
            ' and therefore the event, runs on the thread that started the call. userState comes
            ' back unchanged in the event arguments.
            Me.InvokeAsync("UpdateInvoiceStatusID_2", New Object() {iInvoiceId, iInvoiceStatusID, strDealerCode}, Me.UpdateInvoiceStatusID_2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The argument is typed Object because InvokeAsync takes a SendOrPostCallback. The base
        ''' class fills it with an InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnUpdateInvoiceStatusID_2OperationCompleted(ByVal arg As Object)
            ' Checks the event's backing delegate. With no subscriber, the completion is dropped,
            ' including any error it carries.
            If (Not (Me.UpdateInvoiceStatusID_2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on, not just its first item. When Error is set
                ' or Cancelled is true, the array holds no usable value, so handlers should check
                ' those two first.
                RaiseEvent UpdateInvoiceStatusID_2Completed(Me, New UpdateInvoiceStatusID_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same SOAP settings pattern. Here the DataSet argument is written into the request as an
        ''' inline XML schema followed by its rows.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CreateInvoicesForSaleOrder", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateInvoicesForSaleOrder(ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal dsSaleOrderIDs As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' The whole DataSet is serialized into the request, so upload time grows with its row
            ' count, and this call blocks for both the upload and the server's work.
            Dim results() As Object = Me.Invoke("CreateInvoicesForSaleOrder", New Object() {SiteID, WorkStationID, dsSaleOrderIDs, strDealerCode})
            ' Only a Boolean comes back. Unlike the print variant below, no DataSet is returned to
            ' the caller.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state to the full overload.
        ''' </summary>
        Public Overloads Sub CreateInvoicesForSaleOrderAsync(ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal dsSaleOrderIDs As System.Data.DataSet, ByVal strDealerCode As String)
            Me.CreateInvoicesForSaleOrderAsync(SiteID, WorkStationID, dsSaleOrderIDs, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The DataSet is placed in the argument array by reference, not copied. Changing it before
        ''' the completion event fires can therefore change what is sent.
        ''' </summary>
        Public Overloads Sub CreateInvoicesForSaleOrderAsync(ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal dsSaleOrderIDs As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Each operation has its own callback field, so completions of different operations
            ' never share a delegate.
            If (Me.CreateInvoicesForSaleOrderOperationCompleted Is Nothing) Then
                Me.CreateInvoicesForSaleOrderOperationCompleted = AddressOf Me.OnCreateInvoicesForSaleOrderOperationCompleted
            End If
            ' Arguments keep the same positional order as the blocking call, so the server sees
            ' identical requests either way.
            Me.InvokeAsync("CreateInvoicesForSaleOrder", New Object() {SiteID, WorkStationID, dsSaleOrderIDs, strDealerCode}, Me.CreateInvoicesForSaleOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateInvoicesForSaleOrderOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the Boolean outcome and any fault are ignored.
            If (Not (Me.CreateInvoicesForSaleOrderCompletedEvent) Is Nothing) Then
                ' Recovers the completion details that the base class passed as an untyped object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments receive the raw result array, and their own type
                ' decides how the value is read from it.
                RaiseEvent CreateInvoicesForSaleOrderCompleted(Me, New CreateInvoicesForSaleOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same four inputs as CreateInvoicesForSaleOrder, but its reply is a DataSet
        ''' rather than a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CreateInvoicesAndPrintForSaleOrder", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateInvoicesAndPrintForSaleOrder(ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal dsSaleOrderIDs As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocks until the server has finished and the reply DataSet has been fully downloaded
            ' and parsed.
            Dim results() As Object = Me.Invoke("CreateInvoicesAndPrintForSaleOrder", New Object() {SiteID, WorkStationID, dsSaleOrderIDs, strDealerCode})
            ' Casting Nothing to DataSet yields Nothing rather than an exception, so callers
            ' should check the result before reading its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the call without user state.
        ''' </summary>
        Public Overloads Sub CreateInvoicesAndPrintForSaleOrderAsync(ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal dsSaleOrderIDs As System.Data.DataSet, ByVal strDealerCode As String)
            Me.CreateInvoicesAndPrintForSaleOrderAsync(SiteID, WorkStationID, dsSaleOrderIDs, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The caller is not blocked while the server processes the request. The DataSet reply
        ''' reaches subscribers through the completion event.
        ''' </summary>
        Public Overloads Sub CreateInvoicesAndPrintForSaleOrderAsync(ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal dsSaleOrderIDs As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily wires the shared callback, the same as the other operations.
            If (Me.CreateInvoicesAndPrintForSaleOrderOperationCompleted Is Nothing) Then
                Me.CreateInvoicesAndPrintForSaleOrderOperationCompleted = AddressOf Me.OnCreateInvoicesAndPrintForSaleOrderOperationCompleted
            End If
            ' The operation name string must stay equal to the method name for the base class to
            ' find its SOAP attributes.
            Me.InvokeAsync("CreateInvoicesAndPrintForSaleOrder", New Object() {SiteID, WorkStationID, dsSaleOrderIDs, strDealerCode}, Me.CreateInvoicesAndPrintForSaleOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateInvoicesAndPrintForSaleOrderOperationCompleted(ByVal arg As Object)
            ' Skips the completion entirely when nothing has subscribed.
            If (Not (Me.CreateInvoicesAndPrintForSaleOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet, if any, sits inside invokeArgs.Results. It is passed on without
                ' being read here.
                RaiseEvent CreateInvoicesAndPrintForSaleOrderCompleted(Me, New CreateInvoicesAndPrintForSaleOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Date parameters are written as xsd:dateTime, so the DateTimeKind of each value affects
        ''' whether a time-zone offset appears in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InvoiceReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InvoiceReport(ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' FromDate comes before ToDate, matching the parameter list. Both are Date, so
            ' swapping them would still compile and would query a different range.
            Dim results() As Object = Me.Invoke("InvoiceReport", New Object() {FromDate, ToDate, strDealerCode})
            ' A reply with no DataSet gives Nothing here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state.
        ''' </summary>
        Public Overloads Sub InvoiceReportAsync(ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String)
            Me.InvoiceReportAsync(FromDate, ToDate, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same two dates are sent as in the blocking call. The report arrives later through
        ''' InvoiceReportCompleted.
        ''' </summary>
        Public Overloads Sub InvoiceReportAsync(ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' One delegate per client instance is created on first use.
            If (Me.InvoiceReportOperationCompleted Is Nothing) Then
                Me.InvoiceReportOperationCompleted = AddressOf Me.OnInvoiceReportOperationCompleted
            End If
            ' InvokeAsync returns immediately, and any fault is reported later through the event's
            ' Error rather than thrown here.
            Me.InvokeAsync("InvoiceReport", New Object() {FromDate, ToDate, strDealerCode}, Me.InvoiceReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnInvoiceReportOperationCompleted(ByVal arg As Object)
            ' The report is discarded if no handler is attached.
            If (Not (Me.InvoiceReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled and Error travel alongside the results, so a handler can distinguish a
                ' cancelled call from a failed one.
                RaiseEvent InvoiceReportCompleted(Me, New InvoiceReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The three integer parameters share a type, so their order is the only thing that keeps
        ''' them apart on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ChangeSaleEmployeeInInvoice", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChangeSaleEmployeeInInvoice(ByVal InvoiceID As Integer, ByVal EmployeeID As Integer, ByVal UpdatedEmployeeID As Integer, ByVal strDealerCode As String) As Boolean
            ' InvoiceID, EmployeeID and UpdatedEmployeeID must stay in this order. A swap compiles
            ' but sends the values under the wrong element names.
            Dim results() As Object = Me.Invoke("ChangeSaleEmployeeInInvoice", New Object() {InvoiceID, EmployeeID, UpdatedEmployeeID, strDealerCode})
            ' Nothing converts to False, the same as a reported False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the change without user state.
        ''' </summary>
        Public Overloads Sub ChangeSaleEmployeeInInvoiceAsync(ByVal InvoiceID As Integer, ByVal EmployeeID As Integer, ByVal UpdatedEmployeeID As Integer, ByVal strDealerCode As String)
            Me.ChangeSaleEmployeeInInvoiceAsync(InvoiceID, EmployeeID, UpdatedEmployeeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument order is identical to the blocking version.
        ''' </summary>
        Public Overloads Sub ChangeSaleEmployeeInInvoiceAsync(ByVal InvoiceID As Integer, ByVal EmployeeID As Integer, ByVal UpdatedEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy creation of the callback delegate on the first asynchronous change.
            If (Me.ChangeSaleEmployeeInInvoiceOperationCompleted Is Nothing) Then
                Me.ChangeSaleEmployeeInInvoiceOperationCompleted = AddressOf Me.OnChangeSaleEmployeeInInvoiceOperationCompleted
            End If
            ' The request is queued and this method returns before the server has done anything.
            Me.InvokeAsync("ChangeSaleEmployeeInInvoice", New Object() {InvoiceID, EmployeeID, UpdatedEmployeeID, strDealerCode}, Me.ChangeSaleEmployeeInInvoiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnChangeSaleEmployeeInInvoiceOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the outcome of the change is lost.
            If (Not (Me.ChangeSaleEmployeeInInvoiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event carries the user state given to the Async overload, letting a handler
                ' match it to the invoice it started.
                RaiseEvent ChangeSaleEmployeeInInvoiceCompleted(Me, New ChangeSaleEmployeeInInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Mixes Integer and Date parameters, each written as its own child element of the wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InvoiceDateUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InvoiceDateUpdate(ByVal InvoiceID As Integer, ByVal InvoiceDate As Date, ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As Boolean
            ' The Date is written as xsd:dateTime, and its Kind decides whether an offset is
            ' included.
            Dim results() As Object = Me.Invoke("InvoiceDateUpdate", New Object() {InvoiceID, InvoiceDate, SaleOrderID, strDealerCode})
            ' Explicit CType is required under Option Strict to narrow Object to Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state.
        ''' </summary>
        Public Overloads Sub InvoiceDateUpdateAsync(ByVal InvoiceID As Integer, ByVal InvoiceDate As Date, ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
            Me.InvoiceDateUpdateAsync(InvoiceID, InvoiceDate, SaleOrderID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same four values, in the same order, as the blocking call.
        ''' </summary>
        Public Overloads Sub InvoiceDateUpdateAsync(ByVal InvoiceID As Integer, ByVal InvoiceDate As Date, ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback field is set only once per client instance.
            If (Me.InvoiceDateUpdateOperationCompleted Is Nothing) Then
                Me.InvoiceDateUpdateOperationCompleted = AddressOf Me.OnInvoiceDateUpdateOperationCompleted
            End If
            ' The completion is delivered on the captured context, not on this call's stack.
            Me.InvokeAsync("InvoiceDateUpdate", New Object() {InvoiceID, InvoiceDate, SaleOrderID, strDealerCode}, Me.InvoiceDateUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnInvoiceDateUpdateOperationCompleted(ByVal arg As Object)
            ' Skips the event when nobody listens.
            If (Not (Me.InvoiceDateUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the untyped completion data in the operation's own event argument type.
                RaiseEvent InvoiceDateUpdateCompleted(Me, New InvoiceDateUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The ID parameter is Short, so it goes out as xsd:short rather than xsd:int.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnStatusList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierReturnStatusList(ByVal SupplierReturnStatusID As Short, ByVal strDealerCode As String) As System.Data.DataSet
            ' Under Option Strict, callers holding an Integer must narrow it with CShort, which
            ' throws OverflowException for values outside -32768 to 32767.
            Dim results() As Object = Me.Invoke("SupplierReturnStatusList", New Object() {SupplierReturnStatusID, strDealerCode})
            ' Nothing is returned if the reply carries no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state.
        ''' </summary>
        Public Overloads Sub SupplierReturnStatusListAsync(ByVal SupplierReturnStatusID As Short, ByVal strDealerCode As String)
            Me.SupplierReturnStatusListAsync(SupplierReturnStatusID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Short argument is boxed into the object array exactly as in the blocking call.
        ''' </summary>
        Public Overloads Sub SupplierReturnStatusListAsync(ByVal SupplierReturnStatusID As Short, ByVal strDealerCode As String, ByVal userState As Object)
            ' First use creates the delegate, and later calls reuse it.
            If (Me.SupplierReturnStatusListOperationCompleted Is Nothing) Then
                Me.SupplierReturnStatusListOperationCompleted = AddressOf Me.OnSupplierReturnStatusListOperationCompleted
            End If
            ' Returns at once, and the list arrives through SupplierReturnStatusListCompleted.
            Me.InvokeAsync("SupplierReturnStatusList", New Object() {SupplierReturnStatusID, strDealerCode}, Me.SupplierReturnStatusListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierReturnStatusListOperationCompleted(ByVal arg As Object)
            ' A missing subscriber means the list is thrown away.
            If (Not (Me.SupplierReturnStatusListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results, error, cancellation and user state unchanged.
                RaiseEvent SupplierReturnStatusListCompleted(Me, New SupplierReturnStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only this operation sends a SOAP header. Its value is read from the member named
        ''' cCalritroAuthenticationValue at the moment of each call, both blocking and asynchronous,
        ''' so that member has to be set beforehand. The member is looked up by that exact name when
        ''' the client's method table is built, so renaming it breaks every call on this class, not
        ''' just this one.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnLookupList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function SupplierReturnLookupList(ByVal LoggedInSiteID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("SupplierReturnLookupList", New Object() {LoggedInSiteID, strDealerCode})
            ' The reply element is declared base64Binary, so the serializer has already decoded
            ' the text into raw bytes before the cast.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state.
        ''' </summary>
        Public Overloads Sub SupplierReturnLookupListAsync(ByVal LoggedInSiteID As Integer, ByVal strDealerCode As String)
            Me.SupplierReturnLookupListAsync(LoggedInSiteID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The bytes arrive later through SupplierReturnLookupListCompleted, not as a return value.
        ''' </summary>
        Public Overloads Sub SupplierReturnLookupListAsync(ByVal LoggedInSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates this operation's callback.
            If (Me.SupplierReturnLookupListOperationCompleted Is Nothing) Then
                Me.SupplierReturnLookupListOperationCompleted = AddressOf Me.OnSupplierReturnLookupListOperationCompleted
            End If
            Me.InvokeAsync("SupplierReturnLookupList", New Object() {LoggedInSiteID, strDealerCode}, Me.SupplierReturnLookupListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierReturnLookupListOperationCompleted(ByVal arg As Object)
            ' Without a handler, the returned bytes are dropped.
            If (Not (Me.SupplierReturnLookupListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The decoded byte array stays inside Results for the typed event arguments to
                ' expose.
                RaiseEvent SupplierReturnLookupListCompleted(Me, New SupplierReturnLookupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes one integer identifying the item plus the dealer code, in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnTrackableItem", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierReturnTrackableItem(ByVal TrackableItem As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocks until the reply DataSet is parsed.
            Dim results() As Object = Me.Invoke("SupplierReturnTrackableItem", New Object() {TrackableItem, strDealerCode})
            ' A missing DataSet in the reply gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state.
        ''' </summary>
        Public Overloads Sub SupplierReturnTrackableItemAsync(ByVal TrackableItem As Integer, ByVal strDealerCode As String)
            Me.SupplierReturnTrackableItemAsync(TrackableItem, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same two arguments as the blocking call.
        ''' </summary>
        Public Overloads Sub SupplierReturnTrackableItemAsync(ByVal TrackableItem As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' One delegate is created per client instance.
            If (Me.SupplierReturnTrackableItemOperationCompleted Is Nothing) Then
                Me.SupplierReturnTrackableItemOperationCompleted = AddressOf Me.OnSupplierReturnTrackableItemOperationCompleted
            End If
            ' Completion is raised later on the captured context.
            Me.InvokeAsync("SupplierReturnTrackableItem", New Object() {TrackableItem, strDealerCode}, Me.SupplierReturnTrackableItemOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierReturnTrackableItemOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when nothing has subscribed.
            If (Not (Me.SupplierReturnTrackableItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw completion data to the typed event arguments.
                RaiseEvent SupplierReturnTrackableItemCompleted(Me, New SupplierReturnTrackableItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SiteID and ProductID are both Integer, so only their position tells them apart.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnNonTrackableItem", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierReturnNonTrackableItem(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Positional order SiteID, ProductID, dealer code must match the parameter list.
            Dim results() As Object = Me.Invoke("SupplierReturnNonTrackableItem", New Object() {SiteID, ProductID, strDealerCode})
            ' A missing result gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state.
        ''' </summary>
        Public Overloads Sub SupplierReturnNonTrackableItemAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String)
            Me.SupplierReturnNonTrackableItemAsync(SiteID, ProductID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passes the same argument order as the blocking call.
        ''' </summary>
        Public Overloads Sub SupplierReturnNonTrackableItemAsync(ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy one-time delegate setup for this operation.
            If (Me.SupplierReturnNonTrackableItemOperationCompleted Is Nothing) Then
                Me.SupplierReturnNonTrackableItemOperationCompleted = AddressOf Me.OnSupplierReturnNonTrackableItemOperationCompleted
            End If
            ' Returns immediately, and the DataSet arrives via the event.
            Me.InvokeAsync("SupplierReturnNonTrackableItem", New Object() {SiteID, ProductID, strDealerCode}, Me.SupplierReturnNonTrackableItemOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierReturnNonTrackableItemOperationCompleted(ByVal arg As Object)
            ' No subscriber means the result is dropped.
            If (Not (Me.SupplierReturnNonTrackableItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results, error, cancellation and user state.
                RaiseEvent SupplierReturnNonTrackableItemCompleted(Me, New SupplierReturnNonTrackableItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Twelve parameters are sent as twelve child elements. ToDate is declared before FromDate,
        ''' and that order is what matters on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierCreditNoteNotifications", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierCreditNoteNotifications(ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal ToDate As Date, ByVal Refferencce As String, ByVal ProductName As String, ByVal TrackableNumber As String, ByVal iSupCreditStatus As Integer, ByVal NotificationType As Integer, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal FromDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' ToDate is third and FromDate eleventh. Both are Date, as are the five Integer
            ' parameters among themselves, so a misordered edit compiles and sends values under
            ' the wrong element names.
            Dim results() As Object = Me.Invoke("SupplierCreditNoteNotifications", New Object() {SiteID, SupplierID, ToDate, Refferencce, ProductName, TrackableNumber, iSupCreditStatus, NotificationType, EmployeeID, ApplicationID, FromDate, strDealerCode})
            ' A missing result gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all twelve values, followed by Nothing as the user state.
        ''' </summary>
        Public Overloads Sub SupplierCreditNoteNotificationsAsync(ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal ToDate As Date, ByVal Refferencce As String, ByVal ProductName As String, ByVal TrackableNumber As String, ByVal iSupCreditStatus As Integer, ByVal NotificationType As Integer, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal FromDate As Date, ByVal strDealerCode As String)
            Me.SupplierCreditNoteNotificationsAsync(SiteID, SupplierID, ToDate, Refferencce, ProductName, TrackableNumber, iSupCreditStatus, NotificationType, EmployeeID, ApplicationID, FromDate, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument array repeats the blocking call's order, with ToDate before FromDate.
        ''' </summary>
        Public Overloads Sub SupplierCreditNoteNotificationsAsync(ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal ToDate As Date, ByVal Refferencce As String, ByVal ProductName As String, ByVal TrackableNumber As String, ByVal iSupCreditStatus As Integer, ByVal NotificationType As Integer, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal FromDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created once and reused.
            If (Me.SupplierCreditNoteNotificationsOperationCompleted Is Nothing) Then
                Me.SupplierCreditNoteNotificationsOperationCompleted = AddressOf Me.OnSupplierCreditNoteNotificationsOperationCompleted
            End If
            ' Returns at once, and the notifications arrive through
            ' SupplierCreditNoteNotificationsCompleted.
            Me.InvokeAsync("SupplierCreditNoteNotifications", New Object() {SiteID, SupplierID, ToDate, Refferencce, ProductName, TrackableNumber, iSupCreditStatus, NotificationType, EmployeeID, ApplicationID, FromDate, strDealerCode}, Me.SupplierCreditNoteNotificationsOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierCreditNoteNotificationsOperationCompleted(ByVal arg As Object)
            ' Without a handler, the notifications and any fault are ignored.
            If (Not (Me.SupplierCreditNoteNotificationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion data to the typed event arguments unchanged.
                RaiseEvent SupplierCreditNoteNotificationsCompleted(Me, New SupplierCreditNoteNotificationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike SupplierReturnStatusList, the ID here is an Integer and goes out as xsd:int.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierReturnReasonList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierReturnReasonList(ByVal SupplierReturnReasonID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocks until the reply arrives. A server fault is thrown from this line.
            Dim results() As Object = Me.Invoke("SupplierReturnReasonList", New Object() {SupplierReturnReasonID, strDealerCode})
            ' Nothing is returned when the reply holds no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
