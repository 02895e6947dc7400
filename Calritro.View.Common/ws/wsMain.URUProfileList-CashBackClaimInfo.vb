' Client-side SOAP calls for a set of dealer operations (profiles, sale orders, sales summaries
' and cash-back searches), each of which comes back as a DataSet. Each operation has a blocking
' function that sends the request through Invoke and casts the first reply value to DataSet. It
' also has a pair of Async subs: the short one passes Nothing as the user state to the long one,
' and the long one starts InvokeAsync with a callback delegate that it creates only once. When the
' reply arrives, that callback wraps the framework's InvokeCompletedEventArgs in an
' operation-specific args object and raises the matching Completed event. The per-operation
' callback fields and events belong to the same partial class, so handlers must be attached before
' the reply arrives or they miss it.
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
        ''' Convenience overload: passing Nothing as userState means the caller cannot tell this
        ''' call apart from others in the Completed handler, nor cancel it alone through
        ''' CancelAsync(userState).
        ''' </summary>
        Public Overloads Sub RejectedOrderListForManagerByteAsync(ByVal SOReference As String, ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CustomerName As String, ByVal SaleOrderTypeID As Integer, ByVal EmployeeID As Integer, ByVal WithSaleOrderValue As Boolean, ByVal DealerCode As String)
            Me.RejectedOrderListForManagerByteAsync(SOReference, SiteID, ChannelID, DateFrom, DateTo, CustomerName, SaleOrderTypeID, EmployeeID, WithSaleOrderValue, DealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Arguments are sent in declaration order. A Date cannot be Nothing in VB, so an unset
        ''' DateFrom or DateTo still goes out as Date.MinValue rather than being left off.
        ''' </summary>
        Public Overloads Sub RejectedOrderListForManagerByteAsync(ByVal SOReference As String, ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CustomerName As String, ByVal SaleOrderTypeID As Integer, ByVal EmployeeID As Integer, ByVal WithSaleOrderValue As Boolean, ByVal DealerCode As String, ByVal userState As Object)
            ' The callback delegate is built on the first async call and reused by every later
            ' call on this proxy instance. If this assignment were removed, InvokeAsync would get
            ' no callback and the Completed event would never be raised.
            If (Me.RejectedOrderListForManagerByteOperationCompleted Is Nothing) Then
                Me.RejectedOrderListForManagerByteOperationCompleted = AddressOf Me.OnRejectedOrderListForManagerByteOperationCompleted
            End If
            ' The operation name must match a method of this class that carries the SOAP
            ' attributes, because the framework reads the action, namespaces and parameter names
            ' from that method. The array order must follow that method's parameter list.
            Me.InvokeAsync("RejectedOrderListForManagerByte", New Object() {SOReference, SiteID, ChannelID, DateFrom, DateTo, CustomerName, SaleOrderTypeID, EmployeeID, WithSaleOrderValue, DealerCode}, Me.RejectedOrderListForManagerByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs through the AsyncOperation that InvokeAsync creates, so it executes on the
        ''' SynchronizationContext that was current when the Async sub was called (the UI thread in
        ''' a forms app, a pool thread otherwise).
        ''' </summary>
        Private Sub OnRejectedOrderListForManagerByteOperationCompleted(ByVal arg As Object)
            ' The hidden field VB generates for the event is Nothing when no handler is attached.
            ' In that case the reply, including any error, is dropped without building an args
            ' object.
            If (Not (Me.RejectedOrderListForManagerByteCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands its callback an InvokeCompletedEventArgs, so this cast
                ' matches what the framework passes in.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. A failed
                ' or cancelled call still raises the event, so handlers should check Error and
                ' Cancelled before reading the result.
                RaiseEvent RejectedOrderListForManagerByteCompleted(Me, New RejectedOrderListForManagerByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/URUProfileList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function URUProfileList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocks the calling thread until the reply is parsed. A SOAP fault or transport
            ' failure surfaces here as an exception, not as a return value.
            Dim results() As Object = Me.Invoke("URUProfileList", New Object() {strDealerCode})
            ' Invoke returns the return value first, followed by any out parameters. This
            ' operation has none, so results holds one element, and an empty reply element gives
            ' Nothing after the cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub URUProfileListAsync(ByVal strDealerCode As String)
            ' Same call with no user state. Two overlapping calls made this way raise
            ' indistinguishable Completed events.
            Me.URUProfileListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub URUProfileListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the shared completion callback, as the other operations do. Each
            ' operation keeps its own field, so callbacks never cross between operations.
            If (Me.URUProfileListOperationCompleted Is Nothing) Then
                Me.URUProfileListOperationCompleted = AddressOf Me.OnURUProfileListOperationCompleted
            End If
            ' Returns at once. The DataSet arrives later through URUProfileListCompleted, not as a
            ' return value.
            Me.InvokeAsync("URUProfileList", New Object() {strDealerCode}, Me.URUProfileListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the framework args in URUProfileListCompletedEventArgs so handlers receive an args
        ''' type specific to this operation.
        ''' </summary>
        Private Sub OnURUProfileListOperationCompleted(ByVal arg As Object)
            If (Not (Me.URUProfileListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler exists. With userState Nothing, the handler's
                ' UserState is Nothing as well.
                RaiseEvent URUProfileListCompleted(Me, New URUProfileListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/URUProfileDeatailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function URUProfileDeatailList(ByVal ProfileID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' ProfileID comes first and the dealer code second, matching the parameter order of
            ' the method. For example, a call with ProfileID 12 and dealer code "D1" sends {12,
            ' "D1"}, and swapping them would put the wrong values in the request.
            Dim results() As Object = Me.Invoke("URUProfileDeatailList", New Object() {ProfileID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub URUProfileDeatailListAsync(ByVal ProfileID As Integer, ByVal strDealerCode As String)
            ' Forwards with userState Nothing. Supply a distinct userState through the longer
            ' overload when several detail requests for different profiles can be in flight at
            ' once.
            Me.URUProfileDeatailListAsync(ProfileID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub URUProfileDeatailListAsync(ByVal ProfileID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.URUProfileDeatailListOperationCompleted Is Nothing) Then
                Me.URUProfileDeatailListOperationCompleted = AddressOf Me.OnURUProfileDeatailListOperationCompleted
            End If
            ' A ProfileID of 0 is still sent as 0, because Integer has no Nothing state. Only the
            ' service decides what a zero id means.
            Me.InvokeAsync("URUProfileDeatailList", New Object() {ProfileID, strDealerCode}, Me.URUProfileDeatailListOperationCompleted, userState)
        End Sub
        
        Private Sub OnURUProfileDeatailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.URUProfileDeatailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event fires for success, fault and cancellation alike. Error is set when the
                ' request failed, and then the result should not be read.
                RaiseEvent URUProfileDeatailListCompleted(Me, New URUProfileDeatailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderHistoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderHistoryList(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the sale order id and dealer code, then waits for the single DataSet reply.
            Dim results() As Object = Me.Invoke("SaleOrderHistoryList", New Object() {iSaleOrderID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderHistoryListAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String)
            ' Short overload that forwards with no user state to the overload that does the work.
            Me.SaleOrderHistoryListAsync(iSaleOrderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderHistoryListAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderHistoryListOperationCompleted Is Nothing) Then
                Me.SaleOrderHistoryListOperationCompleted = AddressOf Me.OnSaleOrderHistoryListOperationCompleted
            End If
            ' Reuses the one SaleOrderHistoryList callback created above. Concurrent calls share
            ' it and are told apart only by the userState each one supplied.
            Me.InvokeAsync("SaleOrderHistoryList", New Object() {iSaleOrderID, strDealerCode}, Me.SaleOrderHistoryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderHistoryListOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderHistoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The cast on arg cannot fail here, since only InvokeAsync calls this method and
                ' it passes InvokeCompletedEventArgs.
                RaiseEvent SaleOrderHistoryListCompleted(Me, New SaleOrderHistoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/OriginalSaleOrder", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OriginalSaleOrder(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same two-argument shape as SaleOrderHistoryList but a separate remote operation. The
            ' name string picks which SOAP method and attributes are used, so copying a call site
            ' without changing the name would hit the wrong operation.
            Dim results() As Object = Me.Invoke("OriginalSaleOrder", New Object() {iSaleOrderID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub OriginalSaleOrderAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String)
            ' Forwards with userState Nothing.
            Me.OriginalSaleOrderAsync(iSaleOrderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub OriginalSaleOrderAsync(ByVal iSaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.OriginalSaleOrderOperationCompleted Is Nothing) Then
                Me.OriginalSaleOrderOperationCompleted = AddressOf Me.OnOriginalSaleOrderOperationCompleted
            End If
            ' The reply for this call is raised through OriginalSaleOrderCompleted only, never
            ' through the history event, because each operation name is tied to its own callback
            ' field.
            Me.InvokeAsync("OriginalSaleOrder", New Object() {iSaleOrderID, strDealerCode}, Me.OriginalSaleOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnOriginalSaleOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.OriginalSaleOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the operation-specific event on the thread captured when
                ' OriginalSaleOrderAsync was called.
                RaiseEvent OriginalSaleOrderCompleted(Me, New OriginalSaleOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SalesAndConnectionSummaryLoadLookup", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function SalesAndConnectionSummaryLoadLookup(ByVal strDealerCode As String) As System.Data.DataSet
            ' The SoapHeader attribute makes every call to this operation, blocking or in the
            ' background, read the member cCalritroAuthenticationValue when the request is built.
            ' Set it before calling. No other operation here sends that header.
            Dim results() As Object = Me.Invoke("SalesAndConnectionSummaryLoadLookup", New Object() {strDealerCode})
            ' The header value is read while the request is serialized, so changing
            ' cCalritroAuthenticationValue after this point has no effect on the request already
            ' sent.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SalesAndConnectionSummaryLoadLookupAsync(ByVal strDealerCode As String)
            ' Forwards with no user state. The authentication header is attached by the longer
            ' overload's InvokeAsync through the same attribute metadata.
            Me.SalesAndConnectionSummaryLoadLookupAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SalesAndConnectionSummaryLoadLookupAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SalesAndConnectionSummaryLoadLookupOperationCompleted Is Nothing) Then
                Me.SalesAndConnectionSummaryLoadLookupOperationCompleted = AddressOf Me.OnSalesAndConnectionSummaryLoadLookupOperationCompleted
            End If
            ' InvokeAsync looks up the SalesAndConnectionSummaryLoadLookup method by name and
            ' finds its SoapHeader attribute. That is why the background call sends the header
            ' too, even though this sub carries no attribute of its own.
            Me.InvokeAsync("SalesAndConnectionSummaryLoadLookup", New Object() {strDealerCode}, Me.SalesAndConnectionSummaryLoadLookupOperationCompleted, userState)
        End Sub
        
        Private Sub OnSalesAndConnectionSummaryLoadLookupOperationCompleted(ByVal arg As Object)
            If (Not (Me.SalesAndConnectionSummaryLoadLookupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A rejected header shows up in Error on the event args, not as an exception
                ' thrown from the Async sub.
                RaiseEvent SalesAndConnectionSummaryLoadLookupCompleted(Me, New SalesAndConnectionSummaryLoadLookupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SalesAndConnectionSummary", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SalesAndConnectionSummary(ByVal ViewTypeID As Integer, ByVal NetworkID As Integer, ByVal EmployeeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal LoggedInEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Seven values are sent in this exact order. FromDate and ToDate always travel as full
            ' dateTime values, including the time part, so callers wanting whole days must set the
            ' times themselves.
            Dim results() As Object = Me.Invoke("SalesAndConnectionSummary", New Object() {ViewTypeID, NetworkID, EmployeeID, FromDate, ToDate, LoggedInEmployeeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SalesAndConnectionSummaryAsync(ByVal ViewTypeID As Integer, ByVal NetworkID As Integer, ByVal EmployeeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal LoggedInEmployeeID As Integer, ByVal strDealerCode As String)
            ' Forwards all seven values unchanged and adds Nothing as the user state.
            Me.SalesAndConnectionSummaryAsync(ViewTypeID, NetworkID, EmployeeID, FromDate, ToDate, LoggedInEmployeeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SalesAndConnectionSummaryAsync(ByVal ViewTypeID As Integer, ByVal NetworkID As Integer, ByVal EmployeeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal LoggedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SalesAndConnectionSummaryOperationCompleted Is Nothing) Then
                Me.SalesAndConnectionSummaryOperationCompleted = AddressOf Me.OnSalesAndConnectionSummaryOperationCompleted
            End If
            ' The array must list the same seven values in the same order as the blocking
            ' function. A mismatch would serialize values under the wrong element names.
            Me.InvokeAsync("SalesAndConnectionSummary", New Object() {ViewTypeID, NetworkID, EmployeeID, FromDate, ToDate, LoggedInEmployeeID, strDealerCode}, Me.SalesAndConnectionSummaryOperationCompleted, userState)
        End Sub
        
        Private Sub OnSalesAndConnectionSummaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.SalesAndConnectionSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive SalesAndConnectionSummaryCompletedEventArgs carrying the
                ' service's DataSet inside Results.
                RaiseEvent SalesAndConnectionSummaryCompleted(Me, New SalesAndConnectionSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CashBackReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CashBackReport(ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal NetWorkID As Integer, ByVal Status As Integer, ByVal ConnectionTypeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ReportType As Integer, ByVal ClaimDate As Date, ByVal ChannelID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Eleven positional values, with three Date fields: FromDate, ToDate and ClaimDate.
            ' ClaimDate is always sent even when unused, and Date.MinValue goes out if the caller
            ' left it unset.
            Dim results() As Object = Me.Invoke("CashBackReport", New Object() {SiteID, EmployeeID, NetWorkID, Status, ConnectionTypeID, FromDate, ToDate, ReportType, ClaimDate, ChannelID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CashBackReportAsync(ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal NetWorkID As Integer, ByVal Status As Integer, ByVal ConnectionTypeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ReportType As Integer, ByVal ClaimDate As Date, ByVal ChannelID As Integer, ByVal strDealerCode As String)
            ' Forwards all eleven values and a Nothing user state. Keep the parameter order
            ' identical to the blocking function when editing either one.
            Me.CashBackReportAsync(SiteID, EmployeeID, NetWorkID, Status, ConnectionTypeID, FromDate, ToDate, ReportType, ClaimDate, ChannelID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CashBackReportAsync(ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal NetWorkID As Integer, ByVal Status As Integer, ByVal ConnectionTypeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ReportType As Integer, ByVal ClaimDate As Date, ByVal ChannelID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CashBackReportOperationCompleted Is Nothing) Then
                Me.CashBackReportOperationCompleted = AddressOf Me.OnCashBackReportOperationCompleted
            End If
            ' Integer filters such as Status, ReportType and ChannelID are sent as given. Any
            ' convention like 0 meaning "all" lives in the service, not here.
            Me.InvokeAsync("CashBackReport", New Object() {SiteID, EmployeeID, NetWorkID, Status, ConnectionTypeID, FromDate, ToDate, ReportType, ClaimDate, ChannelID, strDealerCode}, Me.CashBackReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnCashBackReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.CashBackReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only if something is subscribed to CashBackReportCompleted at the moment
                ' the reply is processed.
                RaiseEvent CashBackReportCompleted(Me, New CashBackReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CashBackVoucherSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CashBackVoucherSearch(ByVal PhoneNumber As String, ByVal Name As String, ByVal PostCode As String, ByVal IMEI As String, ByVal Active As Boolean, ByVal FromDate As Date, ByVal ToDate As Date, ByVal PaymentStatus As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' String filters may be Nothing or empty, and Active is a Boolean that always carries
            ' a value. The search therefore always filters on Active, unlike the text fields.
            Dim results() As Object = Me.Invoke("CashBackVoucherSearch", New Object() {PhoneNumber, Name, PostCode, IMEI, Active, FromDate, ToDate, PaymentStatus, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CashBackVoucherSearchAsync(ByVal PhoneNumber As String, ByVal Name As String, ByVal PostCode As String, ByVal IMEI As String, ByVal Active As Boolean, ByVal FromDate As Date, ByVal ToDate As Date, ByVal PaymentStatus As Integer, ByVal strDealerCode As String)
            Me.CashBackVoucherSearchAsync(PhoneNumber, Name, PostCode, IMEI, Active, FromDate, ToDate, PaymentStatus, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CashBackVoucherSearchAsync(ByVal PhoneNumber As String, ByVal Name As String, ByVal PostCode As String, ByVal IMEI As String, ByVal Active As Boolean, ByVal FromDate As Date, ByVal ToDate As Date, ByVal PaymentStatus As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CashBackVoucherSearchOperationCompleted Is Nothing) Then
                Me.CashBackVoucherSearchOperationCompleted = AddressOf Me.OnCashBackVoucherSearchOperationCompleted
            End If
            ' Starts the voucher search in the background. Its reply is delivered through
            ' CashBackVoucherSearchCompleted by the callback built just above.
            Me.InvokeAsync("CashBackVoucherSearch", New Object() {PhoneNumber, Name, PostCode, IMEI, Active, FromDate, ToDate, PaymentStatus, strDealerCode}, Me.CashBackVoucherSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnCashBackVoucherSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.CashBackVoucherSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the framework's Results array through, so the typed args read the DataSet
                ' from its first element just as the blocking function does.
                RaiseEvent CashBackVoucherSearchCompleted(Me, New CashBackVoucherSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CashBackClaimBySaleOrderVoucherSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CashBackClaimBySaleOrderVoucherSearch(ByVal SaleOrderReference As String, ByVal Name As String, ByVal PostCode As String, ByVal ChannelID As Integer, ByVal CashBackDueDate As Date, ByVal PaymentStatusID As Integer, ByVal VoucherReference As String, ByVal CashBackDueDateFrom As Date, ByVal CashBackDueDateTo As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Carries three Date values: a single CashBackDueDate plus a From/To pair. All three
            ' are sent on every call, so the service receives Date.MinValue for any the caller did
            ' not set.
            Dim results() As Object = Me.Invoke("CashBackClaimBySaleOrderVoucherSearch", New Object() {SaleOrderReference, Name, PostCode, ChannelID, CashBackDueDate, PaymentStatusID, VoucherReference, CashBackDueDateFrom, CashBackDueDateTo, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CashBackClaimBySaleOrderVoucherSearchAsync(ByVal SaleOrderReference As String, ByVal Name As String, ByVal PostCode As String, ByVal ChannelID As Integer, ByVal CashBackDueDate As Date, ByVal PaymentStatusID As Integer, ByVal VoucherReference As String, ByVal CashBackDueDateFrom As Date, ByVal CashBackDueDateTo As Date, ByVal strDealerCode As String)
            ' Forwards the ten search values with userState Nothing.
            Me.CashBackClaimBySaleOrderVoucherSearchAsync(SaleOrderReference, Name, PostCode, ChannelID, CashBackDueDate, PaymentStatusID, VoucherReference, CashBackDueDateFrom, CashBackDueDateTo, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CashBackClaimBySaleOrderVoucherSearchAsync(ByVal SaleOrderReference As String, ByVal Name As String, ByVal PostCode As String, ByVal ChannelID As Integer, ByVal CashBackDueDate As Date, ByVal PaymentStatusID As Integer, ByVal VoucherReference As String, ByVal CashBackDueDateFrom As Date, ByVal CashBackDueDateTo As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CashBackClaimBySaleOrderVoucherSearchOperationCompleted Is Nothing) Then
                Me.CashBackClaimBySaleOrderVoucherSearchOperationCompleted = AddressOf Me.OnCashBackClaimBySaleOrderVoucherSearchOperationCompleted
            End If
            ' Uses the operation name CashBackClaimBySaleOrderVoucherSearch to find its SOAP
            ' metadata and its own callback field. It is independent of CashBackVoucherSearch
            ' despite the similar name.
            Me.InvokeAsync("CashBackClaimBySaleOrderVoucherSearch", New Object() {SaleOrderReference, Name, PostCode, ChannelID, CashBackDueDate, PaymentStatusID, VoucherReference, CashBackDueDateFrom, CashBackDueDateTo, strDealerCode}, Me.CashBackClaimBySaleOrderVoucherSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnCashBackClaimBySaleOrderVoucherSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.CashBackClaimBySaleOrderVoucherSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Converts the framework args into this operation's typed args and raises the
                ' event on the captured context.
                RaiseEvent CashBackClaimBySaleOrderVoucherSearchCompleted(Me, New CashBackClaimBySaleOrderVoucherSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CashBackVoucherRpt", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CashBackVoucherRpt(ByVal SaleOrderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Takes the numeric SaleOrderID, not a reference string, and returns the reply DataSet
            ' unchanged from the first result slot.
            Dim results() As Object = Me.Invoke("CashBackVoucherRpt", New Object() {SaleOrderID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CashBackVoucherRptAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
            Me.CashBackVoucherRptAsync(SaleOrderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CashBackVoucherRptAsync(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CashBackVoucherRptOperationCompleted Is Nothing) Then
                Me.CashBackVoucherRptOperationCompleted = AddressOf Me.OnCashBackVoucherRptOperationCompleted
            End If
            ' Starts the voucher report request without blocking. Results arrive through
            ' CashBackVoucherRptCompleted.
            Me.InvokeAsync("CashBackVoucherRpt", New Object() {SaleOrderID, strDealerCode}, Me.CashBackVoucherRptOperationCompleted, userState)
        End Sub
        
        Private Sub OnCashBackVoucherRptOperationCompleted(ByVal arg As Object)
            If (Not (Me.CashBackVoucherRptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached. Otherwise the reply is discarded.
                RaiseEvent CashBackVoucherRptCompleted(Me, New CashBackVoucherRptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CashBackClaimInfo", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CashBackClaimInfo(ByVal CashBackVoucherRefference As String, ByVal CurrentDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' CurrentDate is supplied by the caller rather than taken from the server's clock, so
            ' the value sent is whatever local date and time the caller passes.
            Dim results() As Object = Me.Invoke("CashBackClaimInfo", New Object() {CashBackVoucherRefference, CurrentDate, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CashBackClaimInfoAsync(ByVal CashBackVoucherRefference As String, ByVal CurrentDate As Date, ByVal strDealerCode As String)
            ' Forwards to the overload that takes a user state, passing Nothing, so the Completed
            ' handler cannot tell this request apart from other claim-info requests.
            Me.CashBackClaimInfoAsync(CashBackVoucherRefference, CurrentDate, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
