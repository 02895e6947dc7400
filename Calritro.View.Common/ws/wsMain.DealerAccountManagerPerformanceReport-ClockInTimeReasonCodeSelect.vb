' Exposes operations of the wsMain SOAP web service (dealer returns, sales export, clock-in/out,
' attendance and reason-code lookups) as methods on a client proxy. Each operation has a blocking
' function that calls Invoke and casts the first reply element, Async overloads that start the
' same call through InvokeAsync, and a private completion routine that turns the library's
' InvokeCompletedEventArgs into the operation's own Completed event. Each operation's callback
' delegate is stored in a field the first time the Async overload runs and reused after that.
' Callers subscribe to the Completed event before starting an Async call, because the completion
' routine does nothing when no handler is attached.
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
        ''' Callback handed to InvokeAsync for the dealer-return search. It stays Nothing until the
        ''' first asynchronous search, then points at
        ''' OnDealerReturnSearchForManagerOperationCompleted for the life of this proxy instance.
        ''' </summary>
        Private DealerReturnSearchForManagerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created callback for the asynchronous performance report, set on the first
        ''' DealerAccountManagerPerformanceReportAsync call and reused for every later one.
        ''' </summary>
        Private DealerAccountManagerPerformanceReportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created callback for the asynchronous incomplete-returns check.
        ''' </summary>
        Private CheckForIncompleteDealerReturnsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created callback for the asynchronous detail status update.
        ''' </summary>
        Private DealerReturnDetailStatusUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created callback for the asynchronous sales export query.
        ''' </summary>
        Private GetSalesToExportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created callback for the asynchronous SaveDealerReturn call.
        ''' </summary>
        Private SaveDealerReturnOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created callback for the asynchronous SaveDealerReturnWithTransaction call; kept
        ''' separate from the plain save so each routes to its own event.
        ''' </summary>
        Private SaveDealerReturnWithTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created callback for the asynchronous byte-array save.
        ''' </summary>
        Private SaveDealerReturnWithTransactionByteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created callback for the asynchronous clock-in/out lookup.
        ''' </summary>
        Private ClockInOutSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created callback for the asynchronous clock-in/out update.
        ''' </summary>
        Private ClockInOutUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created callback for the asynchronous attendance list query.
        ''' </summary>
        Private AttendanceListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created callback for the asynchronous reason-code lookup.
        ''' </summary>
        Private ClockInTimeReasonCodeSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Raised through InvokeAsync's captured synchronization context when an asynchronous sales
        ''' export finishes, whether it succeeded, faulted or was cancelled. In a UI or ASP.NET
        ''' context, handlers therefore run on that context rather than on a pool thread.
        ''' </summary>
        Public Event GetSalesToExportCompleted As GetSalesToExportCompletedEventHandler
        
        ''' <summary>
        ''' Raised when an asynchronous SaveDealerReturn finishes. The event args carry the returned
        ''' DataSet, or the error if the call failed.
        ''' </summary>
        Public Event SaveDealerReturnCompleted As SaveDealerReturnCompletedEventHandler
        
        Public Event SaveDealerReturnWithTransactionCompleted As SaveDealerReturnWithTransactionCompletedEventHandler
        
        ''' <summary>
        ''' Raised when an asynchronous byte-array save finishes. The result in the event args is
        ''' the decoded byte array from the reply.
        ''' </summary>
        Public Event SaveDealerReturnWithTransactionByteCompleted As SaveDealerReturnWithTransactionByteCompletedEventHandler
        
        ''' <summary>
        ''' Raised when an asynchronous clock-in/out lookup finishes.
        ''' </summary>
        Public Event ClockInOutSelectCompleted As ClockInOutSelectCompletedEventHandler
        
        Public Event ClockInOutUpdateCompleted As ClockInOutUpdateCompletedEventHandler
        
        Public Event AttendanceListCompleted As AttendanceListCompletedEventHandler
        
        ''' <summary>
        ''' Raised when an asynchronous reason-code lookup finishes. Like the other Completed
        ''' events, it fires only if a handler is attached at completion time.
        ''' </summary>
        Public Event ClockInTimeReasonCodeSelectCompleted As ClockInTimeReasonCodeSelectCompletedEventHandler
        
        ''' <summary>
        ''' Starts the dealer-return search without blocking. The nine values go into the object
        ''' array in the operation's parameter order, because the SOAP serializer maps them by
        ''' position, not by name. userState comes back unchanged in the completion event, which
        ''' lets a caller running several searches tell the replies apart.
        ''' </summary>
        Public Overloads Sub DealerReturnSearchForManagerAsync(ByVal reference As String, ByVal dealer As String, ByVal RANumber As String, ByVal TrackableNumber As String, ByVal FromDate As Date, ByVal Todate As Date, ByVal CallingFrom As Integer, ByVal Status As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the delegate only on the first call, so later calls reuse one instance
            ' instead of allocating a new delegate each time.
            If (Me.DealerReturnSearchForManagerOperationCompleted Is Nothing) Then
                Me.DealerReturnSearchForManagerOperationCompleted = AddressOf Me.OnDealerReturnSearchForManagerOperationCompleted
            End If
            ' The operation name string must match the service method exactly. InvokeAsync uses it
            ' to find the SOAP metadata for the request, and a misspelling fails at run time
            ' rather than at compile time.
            Me.InvokeAsync("DealerReturnSearchForManager", New Object() {reference, dealer, RANumber, TrackableNumber, FromDate, Todate, CallingFrom, Status, strDealerCode}, Me.DealerReturnSearchForManagerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes. It converts the library's generic completion data into
        ''' the search-specific event args.
        ''' </summary>
        Private Sub OnDealerReturnSearchForManagerOperationCompleted(ByVal arg As Object)
            ' Tests the hidden backing field VB creates for the event. When no handler is attached
            ' it is Nothing, and the reply, including any error it carries, is dropped unexamined.
            If (Not (Me.DealerReturnSearchForManagerCompletedEvent) Is Nothing) Then
                ' InvokeAsync delivers an InvokeCompletedEventArgs boxed as Object, so this cast
                ' matches what the library passes to the callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the reply's values with the return value at index 0. Error and
                ' Cancelled are passed through so subscribers can check them before reading the
                ' result.
                RaiseEvent DealerReturnSearchForManagerCompleted(Me, New DealerReturnSearchForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action string is split over two lines and joined with &amp;. The joined text
        ''' must stay identical to the action the service expects, or the server will not dispatch
        ''' the request. Literal use with wrapped style sends the four parameters as child elements
        ''' of one element named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerAccountManagerPerformanceRep"& _ 
            "ort", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerAccountManagerPerformanceReport(ByVal iEmployeeID As Integer, ByVal FromDate As Date, ByVal Todate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocks the calling thread until the reply arrives. A SOAP fault from the server
            ' surfaces here as a SoapException, and a transport failure as a WebException.
            Dim results() As Object = Me.Invoke("DealerAccountManagerPerformanceReport", New Object() {iEmployeeID, FromDate, Todate, strDealerCode})
            ' The DataSet is rebuilt from the reply's XML, so it is a new object. If the reply
            ' carries no DataSet the cast yields Nothing, and callers must check before reading
            ' tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shortcut overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub DealerAccountManagerPerformanceReportAsync(ByVal iEmployeeID As Integer, ByVal FromDate As Date, ByVal Todate As Date, ByVal strDealerCode As String)
            Me.DealerAccountManagerPerformanceReportAsync(iEmployeeID, FromDate, Todate, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of the performance report. The four values are packed in the same
        ''' order the synchronous function uses.
        ''' </summary>
        Public Overloads Sub DealerAccountManagerPerformanceReportAsync(ByVal iEmployeeID As Integer, ByVal FromDate As Date, ByVal Todate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' First asynchronous call wires the callback; later calls reuse it.
            If (Me.DealerAccountManagerPerformanceReportOperationCompleted Is Nothing) Then
                Me.DealerAccountManagerPerformanceReportOperationCompleted = AddressOf Me.OnDealerAccountManagerPerformanceReportOperationCompleted
            End If
            ' Returns at once. The reply is delivered later through
            ' OnDealerAccountManagerPerformanceReportOperationCompleted.
            Me.InvokeAsync("DealerAccountManagerPerformanceReport", New Object() {iEmployeeID, FromDate, Todate, strDealerCode}, Me.DealerAccountManagerPerformanceReportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion routine for the performance report; it runs only the event conversion.
        ''' </summary>
        Private Sub OnDealerAccountManagerPerformanceReportOperationCompleted(ByVal arg As Object)
            ' Skips the work entirely when no handler is attached to the report's Completed event.
            If (Not (Me.DealerAccountManagerPerformanceReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' invokeArgs.Results(0) is the DataSet the report returns, or Nothing when Error
                ' or Cancelled is set.
                RaiseEvent DealerAccountManagerPerformanceReportCompleted(Me, New DealerAccountManagerPerformanceReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a return ID and dealer code and expects an Integer back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CheckForIncompleteDealerReturns", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckForIncompleteDealerReturns(ByVal DealerReturnID As Integer, ByVal strDealerCode As String) As Integer
            ' The two arguments are wrapped in the order DealerReturnID, strDealerCode, matching
            ' the parameter list.
            Dim results() As Object = Me.Invoke("CheckForIncompleteDealerReturns", New Object() {DealerReturnID, strDealerCode})
            ' CType turns a Nothing element into 0, so an absent value and a real 0 from the
            ' service both come back as 0.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Shortcut overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub CheckForIncompleteDealerReturnsAsync(ByVal DealerReturnID As Integer, ByVal strDealerCode As String)
            Me.CheckForIncompleteDealerReturnsAsync(DealerReturnID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of the incomplete-returns check. The Integer result arrives in
        ''' CheckForIncompleteDealerReturnsCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub CheckForIncompleteDealerReturnsAsync(ByVal DealerReturnID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Wires the completion callback on first use only.
            If (Me.CheckForIncompleteDealerReturnsOperationCompleted Is Nothing) Then
                Me.CheckForIncompleteDealerReturnsOperationCompleted = AddressOf Me.OnCheckForIncompleteDealerReturnsOperationCompleted
            End If
            Me.InvokeAsync("CheckForIncompleteDealerReturns", New Object() {DealerReturnID, strDealerCode}, Me.CheckForIncompleteDealerReturnsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion routine for the incomplete-returns check.
        ''' </summary>
        Private Sub OnCheckForIncompleteDealerReturnsOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply, including any server fault, is silently discarded.
            If (Not (Me.CheckForIncompleteDealerReturnsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckForIncompleteDealerReturnsCompleted(Me, New CheckForIncompleteDealerReturnsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DealerReturnDetailIDs travels as a single string element. This proxy neither splits nor
        ''' validates it, so whatever list format the service expects must already be built by the
        ''' caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerReturnDetailStatusUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerReturnDetailStatusUpdate(ByVal DealerReturnDetailIDs As String, ByVal bReject As Boolean, ByVal strDealerCode As String) As Boolean
            ' The bReject flag is serialized as the XML boolean text true or false between the ID
            ' string and the dealer code.
            Dim results() As Object = Me.Invoke("DealerReturnDetailStatusUpdate", New Object() {DealerReturnDetailIDs, bReject, strDealerCode})
            ' A Nothing element casts to False, the same value as an explicit false reply.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Shortcut overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub DealerReturnDetailStatusUpdateAsync(ByVal DealerReturnDetailIDs As String, ByVal bReject As Boolean, ByVal strDealerCode As String)
            Me.DealerReturnDetailStatusUpdateAsync(DealerReturnDetailIDs, bReject, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of the status update, keyed by userState like the other Async
        ''' overloads.
        ''' </summary>
        Public Overloads Sub DealerReturnDetailStatusUpdateAsync(ByVal DealerReturnDetailIDs As String, ByVal bReject As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Wires the completion callback on first use only.
            If (Me.DealerReturnDetailStatusUpdateOperationCompleted Is Nothing) Then
                Me.DealerReturnDetailStatusUpdateOperationCompleted = AddressOf Me.OnDealerReturnDetailStatusUpdateOperationCompleted
            End If
            Me.InvokeAsync("DealerReturnDetailStatusUpdate", New Object() {DealerReturnDetailIDs, bReject, strDealerCode}, Me.DealerReturnDetailStatusUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion routine for the status update. It forwards the Boolean result or the error to
        ''' DealerReturnDetailStatusUpdateCompleted.
        ''' </summary>
        Private Sub OnDealerReturnDetailStatusUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.DealerReturnDetailStatusUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DealerReturnDetailStatusUpdateCompleted(Me, New DealerReturnDetailStatusUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' StartTime is serialized as an XML dateTime, and delay is sent as a plain Integer without
        ''' conversion.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetSalesToExport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSalesToExport(ByVal virtualSiteID As Integer, ByVal StartTime As Date, ByVal delay As Integer, ByVal DealerCode As String) As System.Data.DataSet
            ' Argument order is virtualSiteID, StartTime, delay, DealerCode. Reordering the array
            ' without reordering the parameters would send values under the wrong element names.
            Dim results() As Object = Me.Invoke("GetSalesToExport", New Object() {virtualSiteID, StartTime, delay, DealerCode})
            ' Returns the export rows as a freshly deserialized DataSet, or Nothing if the reply
            ' had none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shortcut overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetSalesToExportAsync(ByVal virtualSiteID As Integer, ByVal StartTime As Date, ByVal delay As Integer, ByVal DealerCode As String)
            Me.GetSalesToExportAsync(virtualSiteID, StartTime, delay, DealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of the sales export query.
        ''' </summary>
        Public Overloads Sub GetSalesToExportAsync(ByVal virtualSiteID As Integer, ByVal StartTime As Date, ByVal delay As Integer, ByVal DealerCode As String, ByVal userState As Object)
            ' Wires the completion callback on first use only.
            If (Me.GetSalesToExportOperationCompleted Is Nothing) Then
                Me.GetSalesToExportOperationCompleted = AddressOf Me.OnGetSalesToExportOperationCompleted
            End If
            Me.InvokeAsync("GetSalesToExport", New Object() {virtualSiteID, StartTime, delay, DealerCode}, Me.GetSalesToExportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion routine for the sales export. It raises GetSalesToExportCompleted only when a
        ''' handler exists.
        ''' </summary>
        Private Sub OnGetSalesToExportOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSalesToExportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args take Results, Error, Cancelled and UserState in that order, which
                ' is the order the InvokeCompletedEventArgs properties are read here.
                RaiseEvent GetSalesToExportCompleted(Me, New GetSalesToExportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' dsChanges is sent as XML, with its schema and row states written by the DataSet's XML
        ''' serialization. Unsent rows and columns never reach the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveDealerReturn", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveDealerReturn(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The caller's DataSet is only read for serialization; nothing in this method writes
            ' back into it.
            Dim results() As Object = Me.Invoke("SaveDealerReturn", New Object() {dsChanges, strDealerCode})
            ' The reply DataSet is a separate object from dsChanges. Callers that want the
            ' server's values must use the returned set rather than the one they passed in.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shortcut overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub SaveDealerReturnAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SaveDealerReturnAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of SaveDealerReturn. Keep dsChanges unmodified until the completion
        ''' event, since serialization may happen after this method returns.
        ''' </summary>
        Public Overloads Sub SaveDealerReturnAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Wires the completion callback on first use only.
            If (Me.SaveDealerReturnOperationCompleted Is Nothing) Then
                Me.SaveDealerReturnOperationCompleted = AddressOf Me.OnSaveDealerReturnOperationCompleted
            End If
            Me.InvokeAsync("SaveDealerReturn", New Object() {dsChanges, strDealerCode}, Me.SaveDealerReturnOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion routine for SaveDealerReturn.
        ''' </summary>
        Private Sub OnSaveDealerReturnOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveDealerReturnCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveDealerReturnCompleted(Me, New SaveDealerReturnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the same two arguments as SaveDealerReturn. Only the operation name and SOAP
        ''' action differ, so swapping one call for the other changes which server method runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveDealerReturnWithTransaction", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveDealerReturnWithTransaction(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The name string must stay in step with the function name, because Invoke looks up
            ' the SOAP metadata by this text.
            Dim results() As Object = Me.Invoke("SaveDealerReturnWithTransaction", New Object() {dsChanges, strDealerCode})
            ' Returns the server's DataSet, or Nothing if the reply element was empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shortcut overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub SaveDealerReturnWithTransactionAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SaveDealerReturnWithTransactionAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of SaveDealerReturnWithTransaction.
        ''' </summary>
        Public Overloads Sub SaveDealerReturnWithTransactionAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Wires the completion callback on first use only.
            If (Me.SaveDealerReturnWithTransactionOperationCompleted Is Nothing) Then
                Me.SaveDealerReturnWithTransactionOperationCompleted = AddressOf Me.OnSaveDealerReturnWithTransactionOperationCompleted
            End If
            Me.InvokeAsync("SaveDealerReturnWithTransaction", New Object() {dsChanges, strDealerCode}, Me.SaveDealerReturnWithTransactionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion routine for SaveDealerReturnWithTransaction.
        ''' </summary>
        Private Sub OnSaveDealerReturnWithTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveDealerReturnWithTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveDealerReturnWithTransactionCompleted(Me, New SaveDealerReturnWithTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both the byte-array argument and the return value are marked base64Binary, so they
        ''' travel as base64 text. Every 3 bytes become 4 characters, so a 3,000-byte payload is
        ''' sent as 4,000 characters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveDealerReturnWithTransactionByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveDealerReturnWithTransactionByte(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsByteChanges() As Byte, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The proxy sends dsByteChanges as-is. Any encoding of the DataSet into bytes happens
            ' before this call, and decoding the reply happens after it.
            Dim results() As Object = Me.Invoke("SaveDealerReturnWithTransactionByte", New Object() {dsByteChanges, strDealerCode})
            ' The base64 reply is decoded back into a Byte array. An empty reply element gives
            ' Nothing, not a zero-length array.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Shortcut overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub SaveDealerReturnWithTransactionByteAsync(ByVal dsByteChanges() As Byte, ByVal strDealerCode As String)
            Me.SaveDealerReturnWithTransactionByteAsync(dsByteChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of the byte-array save.
        ''' </summary>
        Public Overloads Sub SaveDealerReturnWithTransactionByteAsync(ByVal dsByteChanges() As Byte, ByVal strDealerCode As String, ByVal userState As Object)
            ' Wires the completion callback on first use only.
            If (Me.SaveDealerReturnWithTransactionByteOperationCompleted Is Nothing) Then
                Me.SaveDealerReturnWithTransactionByteOperationCompleted = AddressOf Me.OnSaveDealerReturnWithTransactionByteOperationCompleted
            End If
            Me.InvokeAsync("SaveDealerReturnWithTransactionByte", New Object() {dsByteChanges, strDealerCode}, Me.SaveDealerReturnWithTransactionByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion routine for the byte-array save.
        ''' </summary>
        Private Sub OnSaveDealerReturnWithTransactionByteOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveDealerReturnWithTransactionByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results(0) in the event args holds the decoded Byte array once the call
                ' succeeds.
                RaiseEvent SaveDealerReturnWithTransactionByteCompleted(Me, New SaveDealerReturnWithTransactionByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' bClockOut travels as an XML boolean next to the site, employee and date. It is one of
        ''' the five values sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ClockInOutSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClockInOutSelect(ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal ClockInOutDate As Date, ByVal bClockOut As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' The five values are packed in signature order. ClockInOutDate is sent as a full
            ' dateTime, including its time part.
            Dim results() As Object = Me.Invoke("ClockInOutSelect", New Object() {SiteID, EmployeeID, ClockInOutDate, bClockOut, strDealerCode})
            ' Returns the matching clock records as a new DataSet, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shortcut overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub ClockInOutSelectAsync(ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal ClockInOutDate As Date, ByVal bClockOut As Boolean, ByVal strDealerCode As String)
            Me.ClockInOutSelectAsync(SiteID, EmployeeID, ClockInOutDate, bClockOut, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of the clock-in/out lookup.
        ''' </summary>
        Public Overloads Sub ClockInOutSelectAsync(ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal ClockInOutDate As Date, ByVal bClockOut As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Wires the completion callback on first use only.
            If (Me.ClockInOutSelectOperationCompleted Is Nothing) Then
                Me.ClockInOutSelectOperationCompleted = AddressOf Me.OnClockInOutSelectOperationCompleted
            End If
            Me.InvokeAsync("ClockInOutSelect", New Object() {SiteID, EmployeeID, ClockInOutDate, bClockOut, strDealerCode}, Me.ClockInOutSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion routine for the clock-in/out lookup.
        ''' </summary>
        Private Sub OnClockInOutSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.ClockInOutSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ClockInOutSelectCompleted(Me, New ClockInOutSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wire shape as SaveDealerReturn: one DataSet of changes plus the dealer code,
        ''' answered with a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ClockInOutUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClockInOutUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges is serialized to XML here; the object itself is not sent by reference.
            Dim results() As Object = Me.Invoke("ClockInOutUpdate", New Object() {dsChanges, strDealerCode})
            ' The returned DataSet is independent of dsChanges.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shortcut overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub ClockInOutUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.ClockInOutUpdateAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of the clock-in/out update.
        ''' </summary>
        Public Overloads Sub ClockInOutUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Wires the completion callback on first use only.
            If (Me.ClockInOutUpdateOperationCompleted Is Nothing) Then
                Me.ClockInOutUpdateOperationCompleted = AddressOf Me.OnClockInOutUpdateOperationCompleted
            End If
            Me.InvokeAsync("ClockInOutUpdate", New Object() {dsChanges, strDealerCode}, Me.ClockInOutUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion routine for the clock-in/out update.
        ''' </summary>
        Private Sub OnClockInOutUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.ClockInOutUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ClockInOutUpdateCompleted(Me, New ClockInOutUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a date range, five Integer filters and a dealer code. Each filter is sent as its
        ''' own element, so the service sees every value, including zeros.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AttendanceList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AttendanceList(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intType As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Nine values in the fixed order dtDateFrom through strDealerCode. Adding a filter
            ' means changing the signature, this array and the Async overloads together.
            Dim results() As Object = Me.Invoke("AttendanceList", New Object() {dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intType, strDealerCode})
            ' Returns the attendance rows as a new DataSet, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shortcut overload that forwards all nine filters and passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub AttendanceListAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intType As Integer, ByVal strDealerCode As String)
            Me.AttendanceListAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intType, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of the attendance query. The nine-element array here must match the
        ''' synchronous call's order.
        ''' </summary>
        Public Overloads Sub AttendanceListAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal intType As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Wires the completion callback on first use only.
            If (Me.AttendanceListOperationCompleted Is Nothing) Then
                Me.AttendanceListOperationCompleted = AddressOf Me.OnAttendanceListOperationCompleted
            End If
            Me.InvokeAsync("AttendanceList", New Object() {dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, intType, strDealerCode}, Me.AttendanceListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion routine for the attendance query.
        ''' </summary>
        Private Sub OnAttendanceListOperationCompleted(ByVal arg As Object)
            If (Not (Me.AttendanceListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AttendanceListCompleted(Me, New AttendanceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up reason codes by one Integer ID and the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ClockInTimeReasonCodeSelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClockInTimeReasonCodeSelect(ByVal ClockInTimeReasonCodeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Two arguments, packed as ClockInTimeReasonCodeID then strDealerCode.
            Dim results() As Object = Me.Invoke("ClockInTimeReasonCodeSelect", New Object() {ClockInTimeReasonCodeID, strDealerCode})
            ' Returns the reason-code rows, or Nothing if the reply had no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shortcut overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub ClockInTimeReasonCodeSelectAsync(ByVal ClockInTimeReasonCodeID As Integer, ByVal strDealerCode As String)
            Me.ClockInTimeReasonCodeSelectAsync(ClockInTimeReasonCodeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of the reason-code lookup.
        ''' </summary>
        Public Overloads Sub ClockInTimeReasonCodeSelectAsync(ByVal ClockInTimeReasonCodeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Wires the completion callback on first use only.
            If (Me.ClockInTimeReasonCodeSelectOperationCompleted Is Nothing) Then
                Me.ClockInTimeReasonCodeSelectOperationCompleted = AddressOf Me.OnClockInTimeReasonCodeSelectOperationCompleted
            End If
            Me.InvokeAsync("ClockInTimeReasonCodeSelect", New Object() {ClockInTimeReasonCodeID, strDealerCode}, Me.ClockInTimeReasonCodeSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion routine for the reason-code lookup, following the same pattern as the other
        ''' operations.
        ''' </summary>
        Private Sub OnClockInTimeReasonCodeSelectOperationCompleted(ByVal arg As Object)
            ' Drops the reply when no handler is attached to ClockInTimeReasonCodeSelectCompleted.
            If (Not (Me.ClockInTimeReasonCodeSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the DataSet result, any error, the cancel flag and the caller's userState
                ' to subscribers in one event args object.
                RaiseEvent ClockInTimeReasonCodeSelectCompleted(Me, New ClockInTimeReasonCodeSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
