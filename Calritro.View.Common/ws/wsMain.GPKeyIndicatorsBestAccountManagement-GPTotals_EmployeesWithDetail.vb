' Client-side SOAP calls from the wsMain proxy to a remote service whose operations return
' DataSets. Operations come as a blocking function that calls Invoke and casts the first result,
' plus a pair of Async overloads and a private callback that turns the base class's
' InvokeCompletedEventArgs into an event specific to that operation. One SendOrPostCallback field
' per operation is the only state shared across calls; it is created on the first async call and
' then reused. In every call, the operation name string and the order of the argument array must
' match the same-named function's SOAP attribute and parameter list, because the base class pairs
' them by name and position. Option Strict Off lets this file use implicit narrowing and late
' binding.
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
        ''' Cached delegate to the BestSites completion handler, Nothing until the first
        ''' GPKeyIndicatorsBestSitesAsync call on this instance, then reused by later calls instead
        ''' of creating a new delegate each time.
        ''' </summary>
        Private GPKeyIndicatorsBestSitesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GPKeyIndicatorsBestAccountManagementOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GPKeyIndicatorsBestEmployeesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Like the other OperationCompleted fields, this is per proxy instance, so two wsMain
        ''' objects each build their own delegate on first use.
        ''' </summary>
        Private GPKeyIndicatorsBreakdownOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GPKeyIndicatorsBreakdown_EmployeeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GPTotals_SitesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GPTotals_EmployeesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GPByEmployeesReportOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Last of the cached callbacks. Each one is only ever assigned the matching
        ''' On…OperationCompleted method, so an async call always reports back through the handler
        ''' with the same operation name.
        ''' </summary>
        Private GPTotals_EmployeesWithDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Convenience overload that forwards Nothing as userState. Handlers then see UserState =
        ''' Nothing, so callers who need to tell apart concurrent requests, or cancel one with
        ''' CancelAsync, should use the five-argument overload and pass their own token.
        ''' </summary>
        Public Overloads Sub GPKeyIndicatorsBestSitesAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String)
            Me.GPKeyIndicatorsBestSitesAsync(dtDateFor, intChannelID, LoggingEmpID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub GPKeyIndicatorsBestSitesAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy initialisation: the delegate is built only on the first async call and kept in
            ' the field, so later calls skip the AddressOf allocation.
            If (Me.GPKeyIndicatorsBestSitesOperationCompleted Is Nothing) Then
                Me.GPKeyIndicatorsBestSitesOperationCompleted = AddressOf Me.OnGPKeyIndicatorsBestSitesOperationCompleted
            End If
            ' InvokeAsync returns at once. The base class sends the four values in array order and
            ' later posts the callback through the synchronization context captured here, so in a
            ' UI application the completion event is raised on the calling thread.
            Me.InvokeAsync("GPKeyIndicatorsBestSites", New Object() {dtDateFor, intChannelID, LoggingEmpID, strDealerCode}, Me.GPKeyIndicatorsBestSitesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGPKeyIndicatorsBestSitesOperationCompleted(ByVal arg As Object)
            ' VB exposes an event's handler list as the hidden field named after the event plus
            ' "Event". Testing it first skips building the event args when nobody has subscribed;
            ' RaiseEvent would do nothing anyway.
            If (Not (Me.GPKeyIndicatorsBestSitesCompletedEvent) Is Nothing) Then
                ' The base class always passes InvokeCompletedEventArgs to this callback, so the
                ' cast from Object is expected to succeed.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are handed on unchanged. When Error is
                ' set or Cancelled is True, Results may hold no DataSet, so handlers should check
                ' those flags before reading a result.
                RaiseEvent GPKeyIndicatorsBestSitesCompleted(Me, New GPKeyIndicatorsBestSitesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute supplies the SOAPAction value and request/response namespaces. With
        ''' Literal use and Wrapped style, the parameters are serialized by XmlSerializer as child
        ''' elements of a single element named after the operation, using the parameter names as
        ''' element names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPKeyIndicatorsBestAccountManagement", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GPKeyIndicatorsBestAccountManagement(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks until the response arrives. A SOAP fault from the server surfaces as a
            ' SoapException and a transport failure as a WebException, so neither reaches the
            ' Return line.
            Dim results() As Object = Me.Invoke("GPKeyIndicatorsBestAccountManagement", New Object() {dtDateFor, intChannelID, LoggingEmpID, strDealerCode})
            ' Element 0 of the returned array is the operation's return value. If the service
            ' returns no DataSet, results(0) is Nothing and CType yields Nothing rather than
            ' throwing, so callers must allow for a Nothing result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same forwarding pattern as the BestSites overload: userState is Nothing, so completion
        ''' handlers cannot tell this request apart from another pending AccountManagement call by
        ''' its state.
        ''' </summary>
        Public Overloads Sub GPKeyIndicatorsBestAccountManagementAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String)
            Me.GPKeyIndicatorsBestAccountManagementAsync(dtDateFor, intChannelID, LoggingEmpID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub GPKeyIndicatorsBestAccountManagementAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' First async call on this instance creates the delegate; every later call reuses it,
            ' so the field never reverts to Nothing once set.
            If (Me.GPKeyIndicatorsBestAccountManagementOperationCompleted Is Nothing) Then
                Me.GPKeyIndicatorsBestAccountManagementOperationCompleted = AddressOf Me.OnGPKeyIndicatorsBestAccountManagementOperationCompleted
            End If
            ' The name passed here must equal the function name carrying the SOAP attribute above,
            ' because the base class looks up that method's metadata by name to build the request.
            Me.InvokeAsync("GPKeyIndicatorsBestAccountManagement", New Object() {dtDateFor, intChannelID, LoggingEmpID, strDealerCode}, Me.GPKeyIndicatorsBestAccountManagementOperationCompleted, userState)
        End Sub
        
        Private Sub OnGPKeyIndicatorsBestAccountManagementOperationCompleted(ByVal arg As Object)
            ' No subscribers means no GPKeyIndicatorsBestAccountManagementCompletedEventArgs is
            ' created and the finished result is simply dropped.
            If (Not (Me.GPKeyIndicatorsBestAccountManagementCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GPKeyIndicatorsBestAccountManagementCompleted(Me, New GPKeyIndicatorsBestAccountManagementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPKeyIndicatorsBestEmployees", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GPKeyIndicatorsBestEmployees(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same four inputs as the other Best… calls. For example, (someDate, 2, 15, "D1")
            ' becomes the array {someDate, 2, 15, "D1"}, serialized as dtDateFor, intChannelID,
            ' LoggingEmpID and strDealerCode in that order.
            Dim results() As Object = Me.Invoke("GPKeyIndicatorsBestEmployees", New Object() {dtDateFor, intChannelID, LoggingEmpID, strDealerCode})
            ' Results(0) is the only value read; any further elements of the array are ignored
            ' because the function's declared return is a single DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GPKeyIndicatorsBestEmployeesAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String)
            Me.GPKeyIndicatorsBestEmployeesAsync(dtDateFor, intChannelID, LoggingEmpID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub GPKeyIndicatorsBestEmployeesAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Each operation has its own cached delegate, so BestEmployees and
            ' BestAccountManagement completions never cross over even when both are pending.
            If (Me.GPKeyIndicatorsBestEmployeesOperationCompleted Is Nothing) Then
                Me.GPKeyIndicatorsBestEmployeesOperationCompleted = AddressOf Me.OnGPKeyIndicatorsBestEmployeesOperationCompleted
            End If
            Me.InvokeAsync("GPKeyIndicatorsBestEmployees", New Object() {dtDateFor, intChannelID, LoggingEmpID, strDealerCode}, Me.GPKeyIndicatorsBestEmployeesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGPKeyIndicatorsBestEmployeesOperationCompleted(ByVal arg As Object)
            ' Event handlers attached after the request was sent still receive the result, because
            ' the check happens only when the response arrives.
            If (Not (Me.GPKeyIndicatorsBestEmployeesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GPKeyIndicatorsBestEmployeesCompleted(Me, New GPKeyIndicatorsBestEmployeesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPKeyIndicatorsBreakdown", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GPKeyIndicatorsBreakdown(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal blForMonth As Boolean, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal intloggingEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Array positions follow the parameter list: intEmployeeID sits at index 4 and
            ' intloggingEmployeeID at index 5. Swapping these two Integer arguments would compile
            ' without complaint but send each value under the other's element name.
            Dim results() As Object = Me.Invoke("GPKeyIndicatorsBreakdown", New Object() {dtDateFor, intChannelID, blForMonth, intSiteID, intEmployeeID, intloggingEmployeeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Seven-argument overload; it forwards all values in unchanged order and appends Nothing
        ''' as userState, which becomes the eighth argument of the full overload.
        ''' </summary>
        Public Overloads Sub GPKeyIndicatorsBreakdownAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal blForMonth As Boolean, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal intloggingEmployeeID As Integer, ByVal strDealerCode As String)
            Me.GPKeyIndicatorsBreakdownAsync(dtDateFor, intChannelID, blForMonth, intSiteID, intEmployeeID, intloggingEmployeeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub GPKeyIndicatorsBreakdownAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal blForMonth As Boolean, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal intloggingEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GPKeyIndicatorsBreakdownOperationCompleted Is Nothing) Then
                Me.GPKeyIndicatorsBreakdownOperationCompleted = AddressOf Me.OnGPKeyIndicatorsBreakdownOperationCompleted
            End If
            ' The array must list the same seven values, in the same order, as the synchronous
            ' GPKeyIndicatorsBreakdown call above, or the server would receive values under the
            ' wrong element names.
            Me.InvokeAsync("GPKeyIndicatorsBreakdown", New Object() {dtDateFor, intChannelID, blForMonth, intSiteID, intEmployeeID, intloggingEmployeeID, strDealerCode}, Me.GPKeyIndicatorsBreakdownOperationCompleted, userState)
        End Sub
        
        Private Sub OnGPKeyIndicatorsBreakdownOperationCompleted(ByVal arg As Object)
            ' A handler added between the async call and completion is honoured; one removed in
            ' that window is not called.
            If (Not (Me.GPKeyIndicatorsBreakdownCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GPKeyIndicatorsBreakdownCompleted(Me, New GPKeyIndicatorsBreakdownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPKeyIndicatorsBreakdown_Employee", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GPKeyIndicatorsBreakdown_Employee(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal blForMonth As Boolean, ByVal intSiteID As Integer, ByVal intloggingEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Unlike GPKeyIndicatorsBreakdown this operation has no intEmployeeID, so the array
            ' has six elements and intloggingEmployeeID moves to index 4.
            Dim results() As Object = Me.Invoke("GPKeyIndicatorsBreakdown_Employee", New Object() {dtDateFor, intChannelID, blForMonth, intSiteID, intloggingEmployeeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Keeps the six-value order of the synchronous call and passes Nothing as the seventh,
        ''' userState, argument.
        ''' </summary>
        Public Overloads Sub GPKeyIndicatorsBreakdown_EmployeeAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal blForMonth As Boolean, ByVal intSiteID As Integer, ByVal intloggingEmployeeID As Integer, ByVal strDealerCode As String)
            Me.GPKeyIndicatorsBreakdown_EmployeeAsync(dtDateFor, intChannelID, blForMonth, intSiteID, intloggingEmployeeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub GPKeyIndicatorsBreakdown_EmployeeAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal blForMonth As Boolean, ByVal intSiteID As Integer, ByVal intloggingEmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GPKeyIndicatorsBreakdown_EmployeeOperationCompleted Is Nothing) Then
                Me.GPKeyIndicatorsBreakdown_EmployeeOperationCompleted = AddressOf Me.OnGPKeyIndicatorsBreakdown_EmployeeOperationCompleted
            End If
            ' Operation name and argument array both mirror GPKeyIndicatorsBreakdown_Employee;
            ' changing one without the other breaks the lookup or the mapping of values to
            ' elements.
            Me.InvokeAsync("GPKeyIndicatorsBreakdown_Employee", New Object() {dtDateFor, intChannelID, blForMonth, intSiteID, intloggingEmployeeID, strDealerCode}, Me.GPKeyIndicatorsBreakdown_EmployeeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGPKeyIndicatorsBreakdown_EmployeeOperationCompleted(ByVal arg As Object)
            ' Follows the same guard-then-raise pattern as the other completion handlers, wrapping
            ' the base-class results in GPKeyIndicatorsBreakdown_EmployeeCompletedEventArgs.
            If (Not (Me.GPKeyIndicatorsBreakdown_EmployeeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GPKeyIndicatorsBreakdown_EmployeeCompleted(Me, New GPKeyIndicatorsBreakdown_EmployeeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPTotals_Sites", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GPTotals_Sites(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal blIncludeGPWorkings As Boolean, ByVal blIncludeTarget As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Nine values in declared order: two dates, three Integer filters, three Boolean
            ' flags, then strDealerCode. Boolean and Integer values serialize as separate typed
            ' elements, so the three flags must stay in the order blIncludeGPWorkings,
            ' blIncludeTarget, blUseSpPriceAsCost.
            Dim results() As Object = Me.Invoke("GPTotals_Sites", New Object() {dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, blIncludeGPWorkings, blIncludeTarget, blUseSpPriceAsCost, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards the nine values plus Nothing, so the full overload receives ten arguments with
        ''' userState last.
        ''' </summary>
        Public Overloads Sub GPTotals_SitesAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal blIncludeGPWorkings As Boolean, ByVal blIncludeTarget As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal strDealerCode As String)
            Me.GPTotals_SitesAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, blIncludeGPWorkings, blIncludeTarget, blUseSpPriceAsCost, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub GPTotals_SitesAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal blIncludeGPWorkings As Boolean, ByVal blIncludeTarget As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Same lazy creation as the other operations; a single delegate is shared by every
            ' GPTotals_Sites request made through this instance.
            If (Me.GPTotals_SitesOperationCompleted Is Nothing) Then
                Me.GPTotals_SitesOperationCompleted = AddressOf Me.OnGPTotals_SitesOperationCompleted
            End If
            Me.InvokeAsync("GPTotals_Sites", New Object() {dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, blIncludeGPWorkings, blIncludeTarget, blUseSpPriceAsCost, strDealerCode}, Me.GPTotals_SitesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGPTotals_SitesOperationCompleted(ByVal arg As Object)
            ' Skips building GPTotals_SitesCompletedEventArgs when no handler is attached.
            If (Not (Me.GPTotals_SitesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GPTotals_SitesCompleted(Me, New GPTotals_SitesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPTotals_Employees", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GPTotals_Employees(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blIncludeGPWorkings As Boolean, ByVal blIncludeTarget As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Eleven values: the GPTotals_Sites list with intEmployeeGroupID and intEmployeeID
            ' inserted at indexes 5 and 6, pushing the three flags to indexes 7–9 and
            ' strDealerCode to index 10.
            Dim results() As Object = Me.Invoke("GPTotals_Employees", New Object() {dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, blIncludeGPWorkings, blIncludeTarget, blUseSpPriceAsCost, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Eleven forwarded arguments plus Nothing; the full overload's twelfth parameter is
        ''' userState.
        ''' </summary>
        Public Overloads Sub GPTotals_EmployeesAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blIncludeGPWorkings As Boolean, ByVal blIncludeTarget As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal strDealerCode As String)
            Me.GPTotals_EmployeesAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, blIncludeGPWorkings, blIncludeTarget, blUseSpPriceAsCost, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub GPTotals_EmployeesAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blIncludeGPWorkings As Boolean, ByVal blIncludeTarget As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GPTotals_EmployeesOperationCompleted Is Nothing) Then
                Me.GPTotals_EmployeesOperationCompleted = AddressOf Me.OnGPTotals_EmployeesOperationCompleted
            End If
            ' The operation string selects the GPTotals_Employees attribute, so this request is
            ' sent with that operation's SOAPAction even though GPTotals_EmployeesWithDetail takes
            ' an identical argument list.
            Me.InvokeAsync("GPTotals_Employees", New Object() {dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, blIncludeGPWorkings, blIncludeTarget, blUseSpPriceAsCost, strDealerCode}, Me.GPTotals_EmployeesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGPTotals_EmployeesOperationCompleted(ByVal arg As Object)
            ' Completion is reported only through GPTotals_EmployeesCompleted; the synchronous
            ' function above does not raise it.
            If (Not (Me.GPTotals_EmployeesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GPTotals_EmployeesCompleted(Me, New GPTotals_EmployeesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPByEmployeesReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GPByEmployeesReport(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blIncludeGPWorkings As Boolean, ByVal blIncludeTarget As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal intAnalysisType As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Twelve values; intAnalysisType sits at index 10, between blUseSpPriceAsCost and
            ' strDealerCode, and must stay there to match the parameter list.
            Dim results() As Object = Me.Invoke("GPByEmployeesReport", New Object() {dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, blIncludeGPWorkings, blIncludeTarget, blUseSpPriceAsCost, intAnalysisType, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all twelve report arguments and Nothing, giving thirteen arguments to the full
        ''' overload.
        ''' </summary>
        Public Overloads Sub GPByEmployeesReportAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blIncludeGPWorkings As Boolean, ByVal blIncludeTarget As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal intAnalysisType As Integer, ByVal strDealerCode As String)
            Me.GPByEmployeesReportAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, blIncludeGPWorkings, blIncludeTarget, blUseSpPriceAsCost, intAnalysisType, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub GPByEmployeesReportAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blIncludeGPWorkings As Boolean, ByVal blIncludeTarget As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal intAnalysisType As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GPByEmployeesReportOperationCompleted Is Nothing) Then
                Me.GPByEmployeesReportOperationCompleted = AddressOf Me.OnGPByEmployeesReportOperationCompleted
            End If
            ' The array must repeat the twelve values in exactly the order used by the synchronous
            ' GPByEmployeesReport call.
            Me.InvokeAsync("GPByEmployeesReport", New Object() {dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, blIncludeGPWorkings, blIncludeTarget, blUseSpPriceAsCost, intAnalysisType, strDealerCode}, Me.GPByEmployeesReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnGPByEmployeesReportOperationCompleted(ByVal arg As Object)
            ' Same guard pattern: without subscribers the report result is discarded once the call
            ' completes.
            If (Not (Me.GPByEmployeesReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GPByEmployeesReportCompleted(Me, New GPByEmployeesReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GPTotals_EmployeesWithDetail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GPTotals_EmployeesWithDetail(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blIncludeGPWorkings As Boolean, ByVal blIncludeTarget As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Argument list and order match GPTotals_Employees exactly; only the operation name
            ' and attribute differ. When copying either method, the name string, the attribute and
            ' the event type must all be changed together.
            Dim results() As Object = Me.Invoke("GPTotals_EmployeesWithDetail", New Object() {dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, blIncludeGPWorkings, blIncludeTarget, blUseSpPriceAsCost, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState after the eleven report arguments.
        ''' </summary>
        Public Overloads Sub GPTotals_EmployeesWithDetailAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blIncludeGPWorkings As Boolean, ByVal blIncludeTarget As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal strDealerCode As String)
            Me.GPTotals_EmployeesWithDetailAsync(dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, blIncludeGPWorkings, blIncludeTarget, blUseSpPriceAsCost, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub GPTotals_EmployeesWithDetailAsync(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intChannelID As Integer, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeGroupID As Integer, ByVal intEmployeeID As Integer, ByVal blIncludeGPWorkings As Boolean, ByVal blIncludeTarget As Boolean, ByVal blUseSpPriceAsCost As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.GPTotals_EmployeesWithDetailOperationCompleted Is Nothing) Then
                Me.GPTotals_EmployeesWithDetailOperationCompleted = AddressOf Me.OnGPTotals_EmployeesWithDetailOperationCompleted
            End If
            ' Starts the request and returns at once; the result arrives later through
            ' OnGPTotals_EmployeesWithDetailOperationCompleted via the cached delegate.
            Me.InvokeAsync("GPTotals_EmployeesWithDetail", New Object() {dtDateFrom, dtDateTo, intChannelID, intRegionID, intSiteID, intEmployeeGroupID, intEmployeeID, blIncludeGPWorkings, blIncludeTarget, blUseSpPriceAsCost, strDealerCode}, Me.GPTotals_EmployeesWithDetailOperationCompleted, userState)
        End Sub
        
        Private Sub OnGPTotals_EmployeesWithDetailOperationCompleted(ByVal arg As Object)
            ' If no handler is attached at completion time, the DataSet from this call is never
            ' surfaced.
            If (Not (Me.GPTotals_EmployeesWithDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands Results, Error, Cancelled and UserState on unchanged, so a handler reads
                ' the same UserState object its caller passed to the twelve-argument overload.
                RaiseEvent GPTotals_EmployeesWithDetailCompleted(Me, New GPTotals_EmployeesWithDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
