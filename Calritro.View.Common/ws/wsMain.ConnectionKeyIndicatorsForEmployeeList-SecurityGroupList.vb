' Wraps calls to a remote SOAP web service so callers can fetch key-indicator, employee-target,
' account-management, department-function and security-group data as DataSets, and an image
' payload as a byte array. An operation has a blocking function that passes its arguments to the
' base class Invoke and casts the first reply element. Most also have a pair of Async subs that
' start the same call through InvokeAsync, plus a private handler that turns the completion into a
' public Completed event. The Async path keeps one lazily created callback field per operation,
' shared by every call on the instance. Results reach the caller only through the matching event,
' so handlers must be attached before the call finishes. Option Strict Off permits late binding
' and implicit narrowing in this file, though the casts shown are written out with CType.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub ConnectionKeyIndicatorsForAccountManagementListAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is built on first use and then reused by later calls on this
            ' instance. Without the check, every start would allocate a fresh delegate. All
            ' pending calls for this operation report back through the same handler.
            If (Me.ConnectionKeyIndicatorsForAccountManagementListOperationCompleted Is Nothing) Then
                Me.ConnectionKeyIndicatorsForAccountManagementListOperationCompleted = AddressOf Me.OnConnectionKeyIndicatorsForAccountManagementListOperationCompleted
            End If
            ' The argument array is positional. InvokeAsync serializes it against the parameters
            ' of the web method named in the first argument, so the order must stay dtDateFor,
            ' intChannelID, intSiteID, LoggingEmpID, strDealerCode. userState is carried through
            ' untouched and returned in the completion args, so callers can tell concurrent calls
            ' apart or pass it to the base class CancelAsync.
            Me.InvokeAsync("ConnectionKeyIndicatorsForAccountManagementList", New Object() {dtDateFor, intChannelID, intSiteID, LoggingEmpID, strDealerCode}, Me.ConnectionKeyIndicatorsForAccountManagementListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this when the request finishes. The call is posted through the
        ''' synchronization context captured when InvokeAsync started, so a UI caller receives it on
        ''' its own thread.
        ''' </summary>
        Private Sub OnConnectionKeyIndicatorsForAccountManagementListOperationCompleted(ByVal arg As Object)
            ' The hidden backing field that VB creates for the event is Nothing until someone
            ' subscribes. In that case no event args are built, and the reply or error is
            ' discarded without notice.
            If (Not (Me.ConnectionKeyIndicatorsForAccountManagementListCompletedEvent) Is Nothing) Then
                ' The base class hands over an InvokeCompletedEventArgs typed as Object, so the
                ' cast recovers the result array, the error, the cancel flag and the caller's
                ' token.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. When Error is
                ' set or Cancelled is true there is no reply to read, so subscribers should check
                ' those two first.
                RaiseEvent ConnectionKeyIndicatorsForAccountManagementListCompleted(Me, New ConnectionKeyIndicatorsForAccountManagementListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionKeyIndicatorsForEmployeeL"& _ 
            "ist", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionKeyIndicatorsForEmployeeList(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the response arrives. The base class finds
            ' this method by the name given and reads its SoapDocumentMethodAttribute for the
            ' action and namespaces. A SOAP fault or transport failure is raised here as an
            ' exception rather than returned.
            Dim results() As Object = Me.Invoke("ConnectionKeyIndicatorsForEmployeeList", New Object() {dtDateFor, intChannelID, intSiteID, intEmployeeID, LoggingEmpID, strDealerCode})
            ' The wrapped response carries a single return value, so element 0 holds the DataSet.
            ' If the reply has no value, the cast yields Nothing and callers must allow for that.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionKeyIndicatorsForEmployeeListAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String)
            ' Starts the call with a Nothing userState. Concurrent calls made this way cannot be
            ' told apart in the completion event.
            Me.ConnectionKeyIndicatorsForEmployeeListAsync(dtDateFor, intChannelID, intSiteID, intEmployeeID, LoggingEmpID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionKeyIndicatorsForEmployeeListAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal intSiteID As Integer, ByVal intEmployeeID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Same lazy, per-instance delegate setup as the other Async overloads. The field
            ' survives between calls, so it is assigned at most once per client.
            If (Me.ConnectionKeyIndicatorsForEmployeeListOperationCompleted Is Nothing) Then
                Me.ConnectionKeyIndicatorsForEmployeeListOperationCompleted = AddressOf Me.OnConnectionKeyIndicatorsForEmployeeListOperationCompleted
            End If
            ' These six positional arguments mirror the blocking
            ' ConnectionKeyIndicatorsForEmployeeList above, with intEmployeeID between intSiteID
            ' and LoggingEmpID. Adding or reordering a parameter means changing both arrays and
            ' the signatures together, or the server receives values in the wrong slots.
            Me.InvokeAsync("ConnectionKeyIndicatorsForEmployeeList", New Object() {dtDateFor, intChannelID, intSiteID, intEmployeeID, LoggingEmpID, strDealerCode}, Me.ConnectionKeyIndicatorsForEmployeeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the employee-list call; it follows the same check-cast-raise
        ''' sequence as the others.
        ''' </summary>
        Private Sub OnConnectionKeyIndicatorsForEmployeeListOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the finished call has no effect beyond releasing its pending
            ' state in the base class.
            If (Not (Me.ConnectionKeyIndicatorsForEmployeeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raised args carry the raw Results array from the base class, not a typed
                ' DataSet. Any cast happens in the event args type.
                RaiseEvent ConnectionKeyIndicatorsForEmployeeListCompleted(Me, New ConnectionKeyIndicatorsForEmployeeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionKeyIndicatorsBestSites", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionKeyIndicatorsBestSites(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Takes four arguments and has no site or employee filter, only the date, channel,
            ' logging employee and dealer code. The array order must match this signature exactly.
            Dim results() As Object = Me.Invoke("ConnectionKeyIndicatorsBestSites", New Object() {dtDateFor, intChannelID, LoggingEmpID, strDealerCode})
            ' Element 0 is the sole return value of the wrapped reply. The cast throws
            ' InvalidCastException if the service ever returns a different type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionKeyIndicatorsBestSitesAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String)
            ' Overload that forwards with Nothing as userState to the five-argument version below.
            Me.ConnectionKeyIndicatorsBestSitesAsync(dtDateFor, intChannelID, LoggingEmpID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionKeyIndicatorsBestSitesAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the delegate on first use only, so repeated calls reuse one handler
            ' instance.
            If (Me.ConnectionKeyIndicatorsBestSitesOperationCompleted Is Nothing) Then
                Me.ConnectionKeyIndicatorsBestSitesOperationCompleted = AddressOf Me.OnConnectionKeyIndicatorsBestSitesOperationCompleted
            End If
            ' Passes the same four values, in the same order, as the synchronous
            ' ConnectionKeyIndicatorsBestSites.
            Me.InvokeAsync("ConnectionKeyIndicatorsBestSites", New Object() {dtDateFor, intChannelID, LoggingEmpID, strDealerCode}, Me.ConnectionKeyIndicatorsBestSitesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the captured synchronization context once the best-sites request finishes, fails
        ''' or is cancelled.
        ''' </summary>
        Private Sub OnConnectionKeyIndicatorsBestSitesOperationCompleted(ByVal arg As Object)
            ' Skips the work entirely when nothing is listening for
            ' ConnectionKeyIndicatorsBestSitesCompleted.
            If (Not (Me.ConnectionKeyIndicatorsBestSitesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The userState the caller supplied comes back here, so a subscriber can match
                ' this completion to the call that started it.
                RaiseEvent ConnectionKeyIndicatorsBestSitesCompleted(Me, New ConnectionKeyIndicatorsBestSitesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionKeyIndicatorsBestAccountMa"& _ 
            "nagement", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionKeyIndicatorsBestAccountManagement(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Uses the same four-argument shape as the best-sites and best-employees calls: date,
            ' channel, logging employee and dealer code, in that order.
            Dim results() As Object = Me.Invoke("ConnectionKeyIndicatorsBestAccountManagement", New Object() {dtDateFor, intChannelID, LoggingEmpID, strDealerCode})
            ' The reply is cast straight to DataSet, so a Nothing reply propagates to the caller
            ' as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionKeyIndicatorsBestAccountManagementAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String)
            ' Forwards to the full overload with no caller token.
            Me.ConnectionKeyIndicatorsBestAccountManagementAsync(dtDateFor, intChannelID, LoggingEmpID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionKeyIndicatorsBestAccountManagementAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate field is shared by all calls of this operation on the instance. Once
            ' set, it is never replaced here.
            If (Me.ConnectionKeyIndicatorsBestAccountManagementOperationCompleted Is Nothing) Then
                Me.ConnectionKeyIndicatorsBestAccountManagementOperationCompleted = AddressOf Me.OnConnectionKeyIndicatorsBestAccountManagementOperationCompleted
            End If
            ' The operation name string must match the blocking function's name exactly, because
            ' the base class looks up serialization details by that name.
            Me.InvokeAsync("ConnectionKeyIndicatorsBestAccountManagement", New Object() {dtDateFor, intChannelID, LoggingEmpID, strDealerCode}, Me.ConnectionKeyIndicatorsBestAccountManagementOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class completion into the public
        ''' ConnectionKeyIndicatorsBestAccountManagementCompleted event.
        ''' </summary>
        Private Sub OnConnectionKeyIndicatorsBestAccountManagementOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectionKeyIndicatorsBestAccountManagementCompletedEvent) Is Nothing) Then
                ' The cast recovers the fields needed to build the typed event args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' If Error is set, Results should not be read.
                RaiseEvent ConnectionKeyIndicatorsBestAccountManagementCompleted(Me, New ConnectionKeyIndicatorsBestAccountManagementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccountManagementList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountManagementList(ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Only two arguments are sent, the logging employee and the dealer code, with no date
            ' or channel.
            Dim results() As Object = Me.Invoke("AccountManagementList", New Object() {LoggingEmpID, strDealerCode})
            ' Returns whatever DataSet the service sends back; an empty reply gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AccountManagementListAsync(ByVal LoggingEmpID As Integer, ByVal strDealerCode As String)
            ' Starts the account-management list with no token; the completion event still fires.
            Me.AccountManagementListAsync(LoggingEmpID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AccountManagementListAsync(ByVal LoggingEmpID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created lazily, so clients that only use the blocking call never
            ' allocate it.
            If (Me.AccountManagementListOperationCompleted Is Nothing) Then
                Me.AccountManagementListOperationCompleted = AddressOf Me.OnAccountManagementListOperationCompleted
            End If
            ' The array order {LoggingEmpID, strDealerCode} must match the synchronous
            ' AccountManagementList parameters.
            Me.InvokeAsync("AccountManagementList", New Object() {LoggingEmpID, strDealerCode}, Me.AccountManagementListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when the account-management list request completes in any way.
        ''' </summary>
        Private Sub OnAccountManagementListOperationCompleted(ByVal arg As Object)
            ' With no subscriber, errors from this call are not surfaced anywhere.
            If (Not (Me.AccountManagementListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is true only when the base class cancelled the request for this
                ' userState.
                RaiseEvent AccountManagementListCompleted(Me, New AccountManagementListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionKeyIndicatorsBestEmployees"& _ 
            "", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionKeyIndicatorsBestEmployees(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocking request for the best-employees data. The argument order matches the other
            ' best-of calls.
            Dim results() As Object = Me.Invoke("ConnectionKeyIndicatorsBestEmployees", New Object() {dtDateFor, intChannelID, LoggingEmpID, strDealerCode})
            ' The first and only reply element is the DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectionKeyIndicatorsBestEmployeesAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String)
            ' Equivalent to the five-argument overload with userState set to Nothing.
            Me.ConnectionKeyIndicatorsBestEmployeesAsync(dtDateFor, intChannelID, LoggingEmpID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectionKeyIndicatorsBestEmployeesAsync(ByVal dtDateFor As Date, ByVal intChannelID As Integer, ByVal LoggingEmpID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the completion delegate once per client instance.
            If (Me.ConnectionKeyIndicatorsBestEmployeesOperationCompleted Is Nothing) Then
                Me.ConnectionKeyIndicatorsBestEmployeesOperationCompleted = AddressOf Me.OnConnectionKeyIndicatorsBestEmployeesOperationCompleted
            End If
            ' Sends the same four values as the synchronous form; the order is significant.
            Me.InvokeAsync("ConnectionKeyIndicatorsBestEmployees", New Object() {dtDateFor, intChannelID, LoggingEmpID, strDealerCode}, Me.ConnectionKeyIndicatorsBestEmployeesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the best-employees call.
        ''' </summary>
        Private Sub OnConnectionKeyIndicatorsBestEmployeesOperationCompleted(ByVal arg As Object)
            ' No subscriber means the result is dropped.
            If (Not (Me.ConnectionKeyIndicatorsBestEmployeesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the base class outcome unchanged into the typed event args.
                RaiseEvent ConnectionKeyIndicatorsBestEmployeesCompleted(Me, New ConnectionKeyIndicatorsBestEmployeesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeImageList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeImageList(ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' This is the one operation shown whose reply is not a DataSet. The return element is
            ' declared base64Binary, so the XML serializer decodes the base64 text into a Byte
            ' array before it reaches results(0).
            Dim results() As Object = Me.Invoke("EmployeeImageList", New Object() {strDealerCode})
            ' An absent image payload yields Nothing rather than an empty array, so check before
            ' reading Length.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmployeeImageListAsync(ByVal strDealerCode As String)
            ' Starts the image fetch with no caller token.
            Me.EmployeeImageListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmployeeImageListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Same lazy delegate setup as the other operations.
            If (Me.EmployeeImageListOperationCompleted Is Nothing) Then
                Me.EmployeeImageListOperationCompleted = AddressOf Me.OnEmployeeImageListOperationCompleted
            End If
            ' The only argument is the dealer code, so the request selects nothing more specific
            ' than that.
            Me.InvokeAsync("EmployeeImageList", New Object() {strDealerCode}, Me.EmployeeImageListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the image request finishes.
        ''' </summary>
        Private Sub OnEmployeeImageListOperationCompleted(ByVal arg As Object)
            ' If no one listens to EmployeeImageListCompleted, the decoded bytes are discarded.
            If (Not (Me.EmployeeImageListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The byte array sits inside Results and is not cast here.
                RaiseEvent EmployeeImageListCompleted(Me, New EmployeeImageListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeTargetList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeTargetList(ByVal iEmployeeID As Integer, ByVal iYear As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends {iEmployeeID, iYear, strDealerCode} in that order. For example, employee 15
            ' puts 15 in the first slot; swapping the two integers would still serialize but would
            ' query the wrong record.
            Dim results() As Object = Me.Invoke("EmployeeTargetList", New Object() {iEmployeeID, iYear, strDealerCode})
            ' The DataSet returned holds whatever the service sends for that employee and year.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmployeeTargetListAsync(ByVal iEmployeeID As Integer, ByVal iYear As Integer, ByVal strDealerCode As String)
            ' Forwards with no userState.
            Me.EmployeeTargetListAsync(iEmployeeID, iYear, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmployeeTargetListAsync(ByVal iEmployeeID As Integer, ByVal iYear As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is built once and reused.
            If (Me.EmployeeTargetListOperationCompleted Is Nothing) Then
                Me.EmployeeTargetListOperationCompleted = AddressOf Me.OnEmployeeTargetListOperationCompleted
            End If
            ' The order must match the synchronous EmployeeTargetList signature.
            Me.InvokeAsync("EmployeeTargetList", New Object() {iEmployeeID, iYear, strDealerCode}, Me.EmployeeTargetListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the employee target list.
        ''' </summary>
        Private Sub OnEmployeeTargetListOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without a subscriber.
            If (Not (Me.EmployeeTargetListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled must be checked before using the result.
                RaiseEvent EmployeeTargetListCompleted(Me, New EmployeeTargetListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeTargetSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeTargetSave(ByVal dsEmployeeTarget As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The DataSet is serialized into the request with its schema and row states. The reply
            ' is deserialized into a separate DataSet, so dsEmployeeTarget is not updated in place
            ' and callers wanting the saved state must use the returned one.
            Dim results() As Object = Me.Invoke("EmployeeTargetSave", New Object() {dsEmployeeTarget, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmployeeTargetSaveAsync(ByVal dsEmployeeTarget As System.Data.DataSet, ByVal strDealerCode As String)
            ' Starts the save with no caller token.
            Me.EmployeeTargetSaveAsync(dsEmployeeTarget, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmployeeTargetSaveAsync(ByVal dsEmployeeTarget As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the delegate on first use.
            If (Me.EmployeeTargetSaveOperationCompleted Is Nothing) Then
                Me.EmployeeTargetSaveOperationCompleted = AddressOf Me.OnEmployeeTargetSaveOperationCompleted
            End If
            ' The request body may be written after this sub returns. Leave dsEmployeeTarget
            ' unchanged until the Completed event fires, or the data sent could differ from what
            ' was passed.
            Me.InvokeAsync("EmployeeTargetSave", New Object() {dsEmployeeTarget, strDealerCode}, Me.EmployeeTargetSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of the asynchronous save.
        ''' </summary>
        Private Sub OnEmployeeTargetSaveOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, a failed save goes unreported.
            If (Not (Me.EmployeeTargetSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The saved DataSet, if any, is inside Results.
                RaiseEvent EmployeeTargetSaveCompleted(Me, New EmployeeTargetSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeTargetListWithNames", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeTargetListWithNames(ByVal iYear As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Unlike EmployeeTargetList, this call takes no employee ID. It sends only {iYear,
            ' strDealerCode}.
            Dim results() As Object = Me.Invoke("EmployeeTargetListWithNames", New Object() {iYear, strDealerCode})
            ' The reply is cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmployeeTargetListWithNamesAsync(ByVal iYear As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.EmployeeTargetListWithNamesAsync(iYear, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmployeeTargetListWithNamesAsync(ByVal iYear As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy, one-time delegate creation.
            If (Me.EmployeeTargetListWithNamesOperationCompleted Is Nothing) Then
                Me.EmployeeTargetListWithNamesOperationCompleted = AddressOf Me.OnEmployeeTargetListWithNamesOperationCompleted
            End If
            ' The two arguments go in the same order as the synchronous form.
            Me.InvokeAsync("EmployeeTargetListWithNames", New Object() {iYear, strDealerCode}, Me.EmployeeTargetListWithNamesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the named target list.
        ''' </summary>
        Private Sub OnEmployeeTargetListWithNamesOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmployeeTargetListWithNamesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the outcome unchanged.
                RaiseEvent EmployeeTargetListWithNamesCompleted(Me, New EmployeeTargetListWithNamesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DepartmentFunctionsSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DepartmentFunctionsSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends dsChanges and the dealer code and returns the DataSet from the reply. The
            ' argument is serialized as it stands when the request is written.
            Dim results() As Object = Me.Invoke("DepartmentFunctionsSave", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DepartmentFunctionsSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Starts the save with no caller token.
            Me.DepartmentFunctionsSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DepartmentFunctionsSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the delegate once.
            If (Me.DepartmentFunctionsSaveOperationCompleted Is Nothing) Then
                Me.DepartmentFunctionsSaveOperationCompleted = AddressOf Me.OnDepartmentFunctionsSaveOperationCompleted
            End If
            ' Avoid changing dsChanges until this request completes, because the body may be
            ' serialized after this call returns.
            Me.InvokeAsync("DepartmentFunctionsSave", New Object() {dsChanges, strDealerCode}, Me.DepartmentFunctionsSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the department-function save.
        ''' </summary>
        Private Sub OnDepartmentFunctionsSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.DepartmentFunctionsSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled should be checked before reading the result.
                RaiseEvent DepartmentFunctionsSaveCompleted(Me, New DepartmentFunctionsSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DepartmentFunctionsDelete", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DepartmentFunctionsDelete(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Uses the same argument shape as DepartmentFunctionsSave but names a different
            ' operation. The string must match this function's name so the right action is used.
            Dim results() As Object = Me.Invoke("DepartmentFunctionsDelete", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DepartmentFunctionsDeleteAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with no caller token.
            Me.DepartmentFunctionsDeleteAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DepartmentFunctionsDeleteAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy delegate setup, as for the other operations.
            If (Me.DepartmentFunctionsDeleteOperationCompleted Is Nothing) Then
                Me.DepartmentFunctionsDeleteOperationCompleted = AddressOf Me.OnDepartmentFunctionsDeleteOperationCompleted
            End If
            ' Sends dsChanges and the dealer code in that order.
            Me.InvokeAsync("DepartmentFunctionsDelete", New Object() {dsChanges, strDealerCode}, Me.DepartmentFunctionsDeleteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the department-function delete.
        ''' </summary>
        Private Sub OnDepartmentFunctionsDeleteOperationCompleted(ByVal arg As Object)
            If (Not (Me.DepartmentFunctionsDeleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the base class outcome to subscribers.
                RaiseEvent DepartmentFunctionsDeleteCompleted(Me, New DepartmentFunctionsDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SecurityGroupList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SecurityGroupList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocking call that sends {iID, strDealerCode}; a fault from the service is thrown
            ' from here.
            Dim results() As Object = Me.Invoke("SecurityGroupList", New Object() {iID, strDealerCode})
            ' Element 0 of the wrapped reply is the DataSet, or Nothing if the reply is empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
