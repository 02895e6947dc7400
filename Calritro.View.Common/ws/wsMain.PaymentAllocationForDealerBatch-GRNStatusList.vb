' Client-side proxy for a SOAP web service: it sends payment allocation, allocation reversal,
' payment receipt, account balance, history, inventory audit and GRN requests, and each reply
' comes back as a DataSet. Where a blocking function is present, it calls the inherited Invoke and
' casts the first returned value. For asynchronous use, the shorter Async overload forwards to a
' longer one with Nothing as userState. That longer overload stores a SendOrPostCallback in a
' private field the first time it runs and then calls InvokeAsync. When the reply arrives, the
' base class calls that callback, which wraps the InvokeCompletedEventArgs in a typed event-args
' object and raises the matching Completed event, but only when a handler is attached. Every
' operation passes strDealerCode as its last value, and state such as the URL and pending
' asynchronous calls lives in the inherited protocol instance shared by all of these methods.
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
        ''' Holds the completion delegate for PaymentAllocationAsync. It starts as Nothing and is
        ''' set on the first asynchronous call, after which every later call on this proxy instance
        ''' reuses the same delegate.
        ''' </summary>
        Private PaymentAllocationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot used only by PaymentAllocationForDealerBatchAsync. Each operation keeps
        ''' its own field so a reply is routed to the handler that builds that operation's own
        ''' event-args type.
        ''' </summary>
        Private PaymentAllocationForDealerBatchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for UnMatchAllocationAsync. It is filled on first use and pointed at
        ''' OnUnMatchAllocationOperationCompleted.
        ''' </summary>
        Private UnMatchAllocationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for ReverseAllocationAsync. It is filled on first use and pointed at
        ''' OnReverseAllocationOperationCompleted.
        ''' </summary>
        Private ReverseAllocationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for ReceiveMakePaymentsAsync. It is filled on first use and pointed at
        ''' OnReceiveMakePaymentsOperationCompleted.
        ''' </summary>
        Private ReceiveMakePaymentsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for getAccountBalanceListAsync. It is filled on first use and pointed at
        ''' OngetAccountBalanceListOperationCompleted.
        ''' </summary>
        Private getAccountBalanceListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for ShowHistoryAsync. It is filled on first use and pointed at
        ''' OnShowHistoryOperationCompleted.
        ''' </summary>
        Private ShowHistoryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for SaveInventoryAuditWithAuditDetailsAsync. It is filled on first use and
        ''' pointed at its own completion handler.
        ''' </summary>
        Private SaveInventoryAuditWithAuditDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for GRNBatchNumbersAsync. It is filled on first use and pointed at
        ''' OnGRNBatchNumbersOperationCompleted.
        ''' </summary>
        Private GRNBatchNumbersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for GRNStatusListAsync. It is filled on first use and pointed at
        ''' OnGRNStatusListOperationCompleted.
        ''' </summary>
        Private GRNStatusListOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Overloads Sub PaymentAllocationAsync(ByVal dsAllocations As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal bEditPayment As Boolean, ByVal nDate As Date, ByVal strDealerCode As String)
            ' Forwards all twelve values unchanged and supplies Nothing as userState. A caller
            ' that needs to tell overlapping PaymentAllocation calls apart in the event, or cancel
            ' one through the inherited CancelAsync, should use the overload that takes userState.
            Me.PaymentAllocationAsync(dsAllocations, SiteID, EmployeeID, CustomerID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, bEditPayment, nDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PaymentAllocationAsync(ByVal dsAllocations As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal bEditPayment As Boolean, ByVal nDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creating the delegate only when the field is empty means the first call pays for the
            ' allocation and later calls share it. Dropping the check would still work but would
            ' allocate a delegate on every call.
            If (Me.PaymentAllocationOperationCompleted Is Nothing) Then
                Me.PaymentAllocationOperationCompleted = AddressOf Me.OnPaymentAllocationOperationCompleted
            End If
            ' InvokeAsync returns at once and the request runs in the background. The twelve
            ' values are serialized in the order of the web method's parameters, so this array
            ' must keep that exact order. The completion callback is later posted to the
            ' synchronization context that was current at this call, for example a form's UI
            ' thread.
            Me.InvokeAsync("PaymentAllocation", New Object() {dsAllocations, SiteID, EmployeeID, CustomerID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, bEditPayment, nDate, strDealerCode}, Me.PaymentAllocationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' SendOrPostCallback takes one untyped argument, which is why the completion data arrives
        ''' here as Object.
        ''' </summary>
        Private Sub OnPaymentAllocationOperationCompleted(ByVal arg As Object)
            ' This tests the hidden backing field VB creates for the event. When no handler is
            ' subscribed, the result, any error and any cancellation are discarded without notice,
            ' so handlers must be attached before the Async call starts.
            If (Not (Me.PaymentAllocationCompletedEvent) Is Nothing) Then
                ' Callbacks registered through InvokeAsync receive an InvokeCompletedEventArgs, so
                ' this narrowing matches what the base class hands over.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. A failed
                ' request therefore reaches handlers through the event arguments rather than as an
                ' exception thrown here.
                RaiseEvent PaymentAllocationCompleted(Me, New PaymentAllocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PaymentAllocationForDealerBatch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentAllocationForDealerBatch(ByVal Dealers As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal FromDate As Date, ByVal CutoffDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal bEditPayment As Boolean, ByVal nDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocking call. Invoke looks up this method by the given name, serializes the eleven
            ' values in parameter order, waits for the reply and returns the response values as an
            ' array. A server fault surfaces as a SoapException and a transport failure as a
            ' WebException, so callers must handle exceptions rather than expect Nothing on error.
            Dim results() As Object = Me.Invoke("PaymentAllocationForDealerBatch", New Object() {Dealers, SiteID, EmployeeID, FromDate, CutoffDate, bUnallocated, bPerchesL, bSalesL, bEditPayment, nDate, strDealerCode})
            ' Element 0 holds the web method's return value. CType yields Nothing when the reply
            ' carries no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PaymentAllocationForDealerBatchAsync(ByVal Dealers As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal FromDate As Date, ByVal CutoffDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal bEditPayment As Boolean, ByVal nDate As Date, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState. Unlike PaymentAllocation, this operation takes a
            ' Dealers DataSet and a CutoffDate but no CustomerID, so its value list is eleven
            ' long.
            Me.PaymentAllocationForDealerBatchAsync(Dealers, SiteID, EmployeeID, FromDate, CutoffDate, bUnallocated, bPerchesL, bSalesL, bEditPayment, nDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PaymentAllocationForDealerBatchAsync(ByVal Dealers As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal FromDate As Date, ByVal CutoffDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal bEditPayment As Boolean, ByVal nDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' Same once-only delegate setup as the other operations, keyed to this operation's own
            ' field.
            If (Me.PaymentAllocationForDealerBatchOperationCompleted Is Nothing) Then
                Me.PaymentAllocationForDealerBatchOperationCompleted = AddressOf Me.OnPaymentAllocationForDealerBatchOperationCompleted
            End If
            ' The array mirrors the blocking call's order: Dealers first, then the two IDs, the
            ' two dates, the four flags, nDate and strDealerCode. Swapping two values of the same
            ' type would still compile but would send wrong data.
            Me.InvokeAsync("PaymentAllocationForDealerBatch", New Object() {Dealers, SiteID, EmployeeID, FromDate, CutoffDate, bUnallocated, bPerchesL, bSalesL, bEditPayment, nDate, strDealerCode}, Me.PaymentAllocationForDealerBatchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the dealer-batch request finishes, on the context captured when
        ''' PaymentAllocationForDealerBatchAsync was called.
        ''' </summary>
        Private Sub OnPaymentAllocationForDealerBatchOperationCompleted(ByVal arg As Object)
            ' When nothing is subscribed the completion is dropped, so subscribe before starting
            ' the call.
            If (Not (Me.PaymentAllocationForDealerBatchCompletedEvent) Is Nothing) Then
                ' This conversion succeeds because the argument was produced by InvokeAsync for
                ' this operation.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results in PaymentAllocationForDealerBatchCompletedEventArgs so
                ' handlers can read them without casting. Any exception a handler throws is not
                ' caught here.
                RaiseEvent PaymentAllocationForDealerBatchCompleted(Me, New PaymentAllocationForDealerBatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/UnMatchAllocation", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnMatchAllocation(ByVal dsunMatchAllocations As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal nDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends eleven values; this list has no bEditPayment flag, so it is one shorter than
            ' PaymentAllocation's. Faults propagate as exceptions from Invoke.
            Dim results() As Object = Me.Invoke("UnMatchAllocation", New Object() {dsunMatchAllocations, SiteID, EmployeeID, CustomerID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, nDate, strDealerCode})
            ' Returns the first response value as a DataSet, or Nothing if the reply carries none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UnMatchAllocationAsync(ByVal dsunMatchAllocations As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal nDate As Date, ByVal strDealerCode As String)
            ' Forwards to the userState overload with Nothing, so every call made this way shares
            ' one state value.
            Me.UnMatchAllocationAsync(dsunMatchAllocations, SiteID, EmployeeID, CustomerID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, nDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UnMatchAllocationAsync(ByVal dsunMatchAllocations As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal nDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created lazily, once per proxy instance.
            If (Me.UnMatchAllocationOperationCompleted Is Nothing) Then
                Me.UnMatchAllocationOperationCompleted = AddressOf Me.OnUnMatchAllocationOperationCompleted
            End If
            ' The array order must stay in step with the blocking UnMatchAllocation above, since
            ' the same web method receives these values by position.
            Me.InvokeAsync("UnMatchAllocation", New Object() {dsunMatchAllocations, SiteID, EmployeeID, CustomerID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, nDate, strDealerCode}, Me.UnMatchAllocationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for UnMatchAllocationAsync, invoked by the base class with the raw
        ''' outcome.
        ''' </summary>
        Private Sub OnUnMatchAllocationOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the outcome is discarded.
            If (Not (Me.UnMatchAllocationCompletedEvent) Is Nothing) Then
                ' The argument always comes from InvokeAsync here, so the conversion matches.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results, Error, Cancelled and UserState unchanged into the typed args.
                RaiseEvent UnMatchAllocationCompleted(Me, New UnMatchAllocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReverseAllocation", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReverseAllocation(ByVal dsReverse As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal ShiftID As Integer, ByVal WorkstationID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal nDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends thirteen values; ShiftID and WorkstationID sit between CustomerID and
            ' FromDate. Because all five IDs are Integers, a misordered argument compiles silently
            ' and sends the wrong value.
            Dim results() As Object = Me.Invoke("ReverseAllocation", New Object() {dsReverse, SiteID, EmployeeID, CustomerID, ShiftID, WorkstationID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, nDate, strDealerCode})
            ' The first response value is the returned DataSet; a missing value becomes Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReverseAllocationAsync(ByVal dsReverse As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal ShiftID As Integer, ByVal WorkstationID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal nDate As Date, ByVal strDealerCode As String)
            ' Forwards the same thirteen values with Nothing as userState.
            Me.ReverseAllocationAsync(dsReverse, SiteID, EmployeeID, CustomerID, ShiftID, WorkstationID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, nDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReverseAllocationAsync(ByVal dsReverse As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal ShiftID As Integer, ByVal WorkstationID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal nDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the reverse-allocation callback on first use only.
            If (Me.ReverseAllocationOperationCompleted Is Nothing) Then
                Me.ReverseAllocationOperationCompleted = AddressOf Me.OnReverseAllocationOperationCompleted
            End If
            ' The order here must match the blocking ReverseAllocation, including the ShiftID and
            ' WorkstationID positions.
            Me.InvokeAsync("ReverseAllocation", New Object() {dsReverse, SiteID, EmployeeID, CustomerID, ShiftID, WorkstationID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, nDate, strDealerCode}, Me.ReverseAllocationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when the reverse-allocation request ends, successfully or not.
        ''' </summary>
        Private Sub OnReverseAllocationOperationCompleted(ByVal arg As Object)
            ' With no subscriber the outcome is lost, including any error.
            If (Not (Me.ReverseAllocationCompletedEvent) Is Nothing) Then
                ' Converts the untyped callback argument back to the base class's completion args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises ReverseAllocationCompleted with the outcome unchanged; an error appears
                ' in the args, not as an exception here.
                RaiseEvent ReverseAllocationCompleted(Me, New ReverseAllocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReceiveMakePayments", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReceiveMakePayments(ByVal dsPayments As System.Data.DataSet, ByVal dsInvoice As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal ShiftID As Integer, ByVal WorkstationID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal nDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends fourteen values, starting with two DataSets, payments then invoices.
            ' Exchanging them compiles because both have the same type, but the server would read
            ' each as the other.
            Dim results() As Object = Me.Invoke("ReceiveMakePayments", New Object() {dsPayments, dsInvoice, SiteID, EmployeeID, CustomerID, ShiftID, WorkstationID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, nDate, strDealerCode})
            ' Returns the reply's first value as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReceiveMakePaymentsAsync(ByVal dsPayments As System.Data.DataSet, ByVal dsInvoice As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal ShiftID As Integer, ByVal WorkstationID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal nDate As Date, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState, keeping dsPayments ahead of dsInvoice.
            Me.ReceiveMakePaymentsAsync(dsPayments, dsInvoice, SiteID, EmployeeID, CustomerID, ShiftID, WorkstationID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, nDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReceiveMakePaymentsAsync(ByVal dsPayments As System.Data.DataSet, ByVal dsInvoice As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CustomerID As Integer, ByVal ShiftID As Integer, ByVal WorkstationID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal bUnallocated As Boolean, ByVal bPerchesL As Boolean, ByVal bSalesL As Boolean, ByVal nDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the receive-payments callback once.
            If (Me.ReceiveMakePaymentsOperationCompleted Is Nothing) Then
                Me.ReceiveMakePaymentsOperationCompleted = AddressOf Me.OnReceiveMakePaymentsOperationCompleted
            End If
            ' The fourteen-value array mirrors the blocking ReceiveMakePayments order exactly.
            Me.InvokeAsync("ReceiveMakePayments", New Object() {dsPayments, dsInvoice, SiteID, EmployeeID, CustomerID, ShiftID, WorkstationID, FromDate, ToDate, bUnallocated, bPerchesL, bSalesL, nDate, strDealerCode}, Me.ReceiveMakePaymentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ReceiveMakePaymentsAsync.
        ''' </summary>
        Private Sub OnReceiveMakePaymentsOperationCompleted(ByVal arg As Object)
            ' Skips everything when no handler listens, so late subscribers miss this result.
            If (Not (Me.ReceiveMakePaymentsCompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs for InvokeAsync calls, so this
                ' conversion holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw outcome to ReceiveMakePaymentsCompleted handlers through the typed
                ' args.
                RaiseEvent ReceiveMakePaymentsCompleted(Me, New ReceiveMakePaymentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/getAccountBalanceList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAccountBalanceList(ByVal IsdealerOrCustomer As Boolean, ByVal Isoutstanding As Boolean, ByVal CustName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal reference As String, ByVal strDealerCode As String, ByVal iAccMgrID As Integer, ByVal iCustomerCategoryID As Integer, ByVal SourceID As Integer) As System.Data.DataSet
            ' Sends ten values and takes no DataSet as input: two flags first, then the name, the
            ' dates, the reference, the dealer code and three Integer IDs. The server's reply is
            ' the only DataSet involved.
            Dim results() As Object = Me.Invoke("getAccountBalanceList", New Object() {IsdealerOrCustomer, Isoutstanding, CustName, FromDate, ToDate, reference, strDealerCode, iAccMgrID, iCustomerCategoryID, SourceID})
            ' Returns the first response value, or Nothing when the reply has none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAccountBalanceListAsync(ByVal IsdealerOrCustomer As Boolean, ByVal Isoutstanding As Boolean, ByVal CustName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal reference As String, ByVal strDealerCode As String, ByVal iAccMgrID As Integer, ByVal iCustomerCategoryID As Integer, ByVal SourceID As Integer)
            ' Forwards the ten filter values with Nothing as userState.
            Me.getAccountBalanceListAsync(IsdealerOrCustomer, Isoutstanding, CustName, FromDate, ToDate, reference, strDealerCode, iAccMgrID, iCustomerCategoryID, SourceID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAccountBalanceListAsync(ByVal IsdealerOrCustomer As Boolean, ByVal Isoutstanding As Boolean, ByVal CustName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal reference As String, ByVal strDealerCode As String, ByVal iAccMgrID As Integer, ByVal iCustomerCategoryID As Integer, ByVal SourceID As Integer, ByVal userState As Object)
            ' Creates the account-balance callback only on the first asynchronous call.
            If (Me.getAccountBalanceListOperationCompleted Is Nothing) Then
                Me.getAccountBalanceListOperationCompleted = AddressOf Me.OngetAccountBalanceListOperationCompleted
            End If
            ' The array must list the filters in the same order as the blocking
            ' getAccountBalanceList, because the three trailing Integers are easy to misorder.
            Me.InvokeAsync("getAccountBalanceList", New Object() {IsdealerOrCustomer, Isoutstanding, CustName, FromDate, ToDate, reference, strDealerCode, iAccMgrID, iCustomerCategoryID, SourceID}, Me.getAccountBalanceListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getAccountBalanceListAsync; note that the lowercase "get" is part
        ''' of the operation and event names used throughout.
        ''' </summary>
        Private Sub OngetAccountBalanceListOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the fetched list is thrown away.
            If (Not (Me.getAccountBalanceListCompletedEvent) Is Nothing) Then
                ' Converts the untyped argument back to the base class's completion args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises getAccountBalanceListCompleted with the outcome copied over unchanged.
                RaiseEvent getAccountBalanceListCompleted(Me, New getAccountBalanceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ShowHistory", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShowHistory(ByVal ID As Integer, ByVal [Type] As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends three values. Type is written in brackets because it is a reserved word in VB;
            ' the brackets only escape the name, so the value still goes out under the parameter
            ' name Type.
            Dim results() As Object = Me.Invoke("ShowHistory", New Object() {ID, [Type], strDealerCode})
            ' The first response value is returned as the history DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ShowHistoryAsync(ByVal ID As Integer, ByVal [Type] As Integer, ByVal strDealerCode As String)
            ' For example, ShowHistoryAsync(5, 1, code) becomes ShowHistoryAsync(5, 1, code,
            ' Nothing), which then starts the request.
            Me.ShowHistoryAsync(ID, [Type], strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ShowHistoryAsync(ByVal ID As Integer, ByVal [Type] As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The history callback is created once and then shared by all later calls.
            If (Me.ShowHistoryOperationCompleted Is Nothing) Then
                Me.ShowHistoryOperationCompleted = AddressOf Me.OnShowHistoryOperationCompleted
            End If
            ' The three values go out in ID, Type, dealer-code order.
            Me.InvokeAsync("ShowHistory", New Object() {ID, [Type], strDealerCode}, Me.ShowHistoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ShowHistoryAsync.
        ''' </summary>
        Private Sub OnShowHistoryOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the history result is dropped.
            If (Not (Me.ShowHistoryCompletedEvent) Is Nothing) Then
                ' The argument is the completion args produced by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in ShowHistoryCompletedEventArgs so handlers can read it.
                RaiseEvent ShowHistoryCompleted(Me, New ShowHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveInventoryAuditWithAuditDetails", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveInventoryAuditWithAuditDetails(ByVal DSChanges As System.Data.DataSet, ByVal iInventoryAuditID As Integer, ByVal ObjectTypeID As Integer, ByVal ObjectId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends five values with the DSChanges DataSet first, followed by the audit ID, the
            ' two object identifiers and the dealer code, and waits for the reply.
            Dim results() As Object = Me.Invoke("SaveInventoryAuditWithAuditDetails", New Object() {DSChanges, iInventoryAuditID, ObjectTypeID, ObjectId, strDealerCode})
            ' Returns the first response value as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveInventoryAuditWithAuditDetailsAsync(ByVal DSChanges As System.Data.DataSet, ByVal iInventoryAuditID As Integer, ByVal ObjectTypeID As Integer, ByVal ObjectId As Integer, ByVal strDealerCode As String)
            ' Forwards the five values with Nothing as userState.
            Me.SaveInventoryAuditWithAuditDetailsAsync(DSChanges, iInventoryAuditID, ObjectTypeID, ObjectId, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveInventoryAuditWithAuditDetailsAsync(ByVal DSChanges As System.Data.DataSet, ByVal iInventoryAuditID As Integer, ByVal ObjectTypeID As Integer, ByVal ObjectId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the audit-save callback on first use.
            If (Me.SaveInventoryAuditWithAuditDetailsOperationCompleted Is Nothing) Then
                Me.SaveInventoryAuditWithAuditDetailsOperationCompleted = AddressOf Me.OnSaveInventoryAuditWithAuditDetailsOperationCompleted
            End If
            ' Starts the save in the background. A server failure does not throw here; it comes
            ' back later in the Error of the completion args.
            Me.InvokeAsync("SaveInventoryAuditWithAuditDetails", New Object() {DSChanges, iInventoryAuditID, ObjectTypeID, ObjectId, strDealerCode}, Me.SaveInventoryAuditWithAuditDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for SaveInventoryAuditWithAuditDetailsAsync.
        ''' </summary>
        Private Sub OnSaveInventoryAuditWithAuditDetailsOperationCompleted(ByVal arg As Object)
            ' With no subscriber, even a failed save goes unreported, so callers that need
            ' confirmation must attach a handler first.
            If (Not (Me.SaveInventoryAuditWithAuditDetailsCompletedEvent) Is Nothing) Then
                ' The argument is the completion args that InvokeAsync produced for this call.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the completed event with Results, Error, Cancelled and UserState passed
                ' through.
                RaiseEvent SaveInventoryAuditWithAuditDetailsCompleted(Me, New SaveInventoryAuditWithAuditDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNBatchNumbers", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GRNBatchNumbers(ByVal iGRNID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends two values, the GRN identifier and the dealer code, and blocks until the reply
            ' arrives.
            Dim results() As Object = Me.Invoke("GRNBatchNumbers", New Object() {iGRNID, strDealerCode})
            ' The batch numbers come back as the first response value, cast to a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GRNBatchNumbersAsync(ByVal iGRNID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.GRNBatchNumbersAsync(iGRNID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GRNBatchNumbersAsync(ByVal iGRNID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the batch-number callback once per instance.
            If (Me.GRNBatchNumbersOperationCompleted Is Nothing) Then
                Me.GRNBatchNumbersOperationCompleted = AddressOf Me.OnGRNBatchNumbersOperationCompleted
            End If
            ' The two values are sent in the same order as the blocking GRNBatchNumbers.
            Me.InvokeAsync("GRNBatchNumbers", New Object() {iGRNID, strDealerCode}, Me.GRNBatchNumbersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GRNBatchNumbersAsync.
        ''' </summary>
        Private Sub OnGRNBatchNumbersOperationCompleted(ByVal arg As Object)
            ' Drops the outcome when no handler is attached.
            If (Not (Me.GRNBatchNumbersCompletedEvent) Is Nothing) Then
                ' The argument comes from InvokeAsync, so it converts to the base class's
                ' completion args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the outcome to GRNBatchNumbersCompleted handlers.
                RaiseEvent GRNBatchNumbersCompleted(Me, New GRNBatchNumbersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GRNStatusList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GRNStatusList(ByVal strDealerCode As String) As System.Data.DataSet
            ' The smallest request in this file: a one-element array holding only the dealer code.
            Dim results() As Object = Me.Invoke("GRNStatusList", New Object() {strDealerCode})
            ' Returns the status list as the first response value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GRNStatusListAsync(ByVal strDealerCode As String)
            ' For example, GRNStatusListAsync(code) calls GRNStatusListAsync(code, Nothing). That
            ' call creates the callback if needed, sends the request, and later raises
            ' GRNStatusListCompleted if a handler is attached.
            Me.GRNStatusListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GRNStatusListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Sets the status-list callback on the first asynchronous call only.
            If (Me.GRNStatusListOperationCompleted Is Nothing) Then
                Me.GRNStatusListOperationCompleted = AddressOf Me.OnGRNStatusListOperationCompleted
            End If
            ' Starts the one-value request and returns without waiting for the reply.
            Me.InvokeAsync("GRNStatusList", New Object() {strDealerCode}, Me.GRNStatusListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GRNStatusListAsync, running on the context captured when the call
        ''' began.
        ''' </summary>
        Private Sub OnGRNStatusListOperationCompleted(ByVal arg As Object)
            ' Without subscribers the status list is discarded.
            If (Not (Me.GRNStatusListCompletedEvent) Is Nothing) Then
                ' Converts the untyped callback argument back to the base class's completion args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GRNStatusListCompleted with the raw outcome; handlers should check Error
                ' and Cancelled before reading the result.
                RaiseEvent GRNStatusListCompleted(Me, New GRNStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
