' Wraps the remote wsMain SOAP operations as client calls on a SoapHttpClientProtocol, giving each
' operation a blocking method, a pair of Async methods and a private completion handler. The
' blocking methods pack their arguments, in declaration order, into an object array for Invoke and
' cast the first element of the returned array to the result type. ByRef arguments are read back
' from the later elements of that array. The Async methods create their operation's
' SendOrPostCallback on first use, keep it in a private field for all later calls on the instance,
' and pass it to InvokeAsync. When a call finishes, the base class runs that handler, which turns
' the InvokeCompletedEventArgs into the operation's own Completed event args and raises the event
' only if a handler is attached.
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
        ''' Holds the callback for EmployeeMenu completions. It is Nothing until the first
        ''' EmployeeMenuAsync call fills it, and every later call on this instance reuses the same
        ''' delegate. Each OperationCompleted field below follows this pattern for its own
        ''' operation.
        ''' </summary>
        Private EmployeeMenuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EmployeeMenuDatasetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EmployeeMenuForFunctionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FunctionListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EmployeeFunctionListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EmployeeLoginOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EmployeeLogoutUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AccessPermitedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AccessPermitedForSaleReturnOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves the second AccessPermited overload. The base class knows that overload by its
        ''' message name AccessPermited1, so its async members and event carry that name as well.
        ''' </summary>
        Private AccessPermited1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private AccessPermitedFunctionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DataForLoadSaleWizardOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Only the overload that takes userState appears here. userState is handed to the base
        ''' class to identify this call and comes back unchanged on the completion event, so
        ''' overlapping requests can be told apart.
        ''' </summary>
        Public Overloads Sub EmployeeMenuAsync(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created lazily, so no callback exists until an async call is made.
            ' The check has no lock, so two threads starting the first call together may each
            ' create one; both point at the same handler.
            If (Me.EmployeeMenuOperationCompleted Is Nothing) Then
                Me.EmployeeMenuOperationCompleted = AddressOf Me.OnEmployeeMenuOperationCompleted
            End If
            ' The method name string selects the operation metadata the base class uses to build
            ' the request. The array elements must follow the parameter order of the matching
            ' operation. InvokeAsync returns at once, and the reply is delivered through the
            ' callback.
            Me.InvokeAsync("EmployeeMenu", New Object() {EmployeeID, ApplicationID, strDealerCode}, Me.EmployeeMenuOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reached through the SendOrPostCallback, which the base class posts to the
        ''' synchronization context captured when InvokeAsync was called. In a Windows Forms app,
        ''' the event therefore fires on the UI thread that started the call.
        ''' </summary>
        Private Sub OnEmployeeMenuOperationCompleted(ByVal arg As Object)
            ' EmployeeMenuCompletedEvent is the hidden backing delegate that VB creates for the
            ' EmployeeMenuCompleted event. It is Nothing when no handler is attached, and in that
            ' case the reply, including any error, is dropped without notice.
            If (Not (Me.EmployeeMenuCompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs here, so the cast holds. Its
                ' Results array is laid out the same way the blocking methods read theirs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded rather than thrown, so a failed or cancelled
                ' call reaches subscribers as an ordinary event. Handlers have to check those
                ' flags before using the results.
                RaiseEvent EmployeeMenuCompleted(Me, New EmployeeMenuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This call sends the SOAP header held in the member named cCalritroAuthenticationValue,
        ''' so that member has to be set before calling. Among the operations in this file only
        ''' EmployeeMenuDataset and EmployeeFunctionList carry it. EmployeeMenuDatasetAsync invokes
        ''' the same method name and so follows the same attributes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeMenuDataset", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeMenuDataset(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the reply arrives and throws on a SOAP fault
            ' or a transport failure, so the cast below never runs in those cases. Because of the
            ' SoapHeader attribute, the header member's current value is written into the request
            ' envelope.
            Dim results() As Object = Me.Invoke("EmployeeMenuDataset", New Object() {EmployeeID, ApplicationID, strDealerCode})
            ' results(0) is the operation's return value. If the reply carries no DataSet,
            ' results(0) is Nothing and so is the return value, so callers should check it before
            ' use.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState leaves this call without a distinguishing token. The base
        ''' class tracks outstanding async calls on this instance by their userState, so two
        ''' overlapping calls that both pass Nothing collide. Use the userState overload with
        ''' distinct values to run several calls at once.
        ''' </summary>
        Public Overloads Sub EmployeeMenuDatasetAsync(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String)
            Me.EmployeeMenuDatasetAsync(EmployeeID, ApplicationID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is also the key that the base class's CancelAsync takes to abort this
        ''' particular request. After cancelling, the completion still arrives with Cancelled set.
        ''' </summary>
        Public Overloads Sub EmployeeMenuDatasetAsync(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.EmployeeMenuDatasetOperationCompleted Is Nothing) Then
                Me.EmployeeMenuDatasetOperationCompleted = AddressOf Me.OnEmployeeMenuDatasetOperationCompleted
            End If
            Me.InvokeAsync("EmployeeMenuDataset", New Object() {EmployeeID, ApplicationID, strDealerCode}, Me.EmployeeMenuDatasetOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeeMenuDatasetOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmployeeMenuDatasetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The forwarded Results array holds the DataSet at index 0, in the same position
                ' EmployeeMenuDataset reads it from.
                RaiseEvent EmployeeMenuDatasetCompleted(Me, New EmployeeMenuDatasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' There is no SoapHeader attribute here, so this call goes out without the
        ''' cCalritroAuthenticationValue header, unlike EmployeeMenuDataset.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeMenuForFunction", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeMenuForFunction(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal FunctionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The four values are sent in parameter order. EmployeeID, ApplicationID and
            ' FunctionID are all Integer, so swapping them would still compile but would send the
            ' wrong values.
            Dim results() As Object = Me.Invoke("EmployeeMenuForFunction", New Object() {EmployeeID, ApplicationID, FunctionID, strDealerCode})
            ' Returns Nothing when results(0) is Nothing, since CType to a reference type passes
            ' Nothing through.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub EmployeeMenuForFunctionAsync(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal FunctionID As Integer, ByVal strDealerCode As String)
            ' Runs with userState Nothing, which brings the same rule on overlapping calls
            ' described for EmployeeMenuDatasetAsync.
            Me.EmployeeMenuForFunctionAsync(EmployeeID, ApplicationID, FunctionID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub EmployeeMenuForFunctionAsync(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal FunctionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.EmployeeMenuForFunctionOperationCompleted Is Nothing) Then
                Me.EmployeeMenuForFunctionOperationCompleted = AddressOf Me.OnEmployeeMenuForFunctionOperationCompleted
            End If
            ' The array order matches EmployeeMenuForFunction exactly, because the base class
            ' serializes the elements by position against that method's parameters.
            Me.InvokeAsync("EmployeeMenuForFunction", New Object() {EmployeeID, ApplicationID, FunctionID, strDealerCode}, Me.EmployeeMenuForFunctionOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeeMenuForFunctionOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmployeeMenuForFunctionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only the four fields taken from the base-class args are passed on, so the
                ' DataSet reaches handlers only through the wrapped Results array.
                RaiseEvent EmployeeMenuForFunctionCompleted(Me, New EmployeeMenuForFunctionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' FunctionList takes only a function and a dealer code, with no employee or application.
        ''' It carries no SoapHeader attribute, so it is sent without the authentication header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FunctionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FunctionList(ByVal FunctionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Two elements are sent: FunctionID first, then strDealerCode.
            Dim results() As Object = Me.Invoke("FunctionList", New Object() {FunctionID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub FunctionListAsync(ByVal FunctionID As Integer, ByVal strDealerCode As String)
            Me.FunctionListAsync(FunctionID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub FunctionListAsync(ByVal FunctionID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.FunctionListOperationCompleted Is Nothing) Then
                Me.FunctionListOperationCompleted = AddressOf Me.OnFunctionListOperationCompleted
            End If
            ' As with the other operations, the callback field is filled once and shared by all
            ' FunctionList async calls on this instance.
            Me.InvokeAsync("FunctionList", New Object() {FunctionID, strDealerCode}, Me.FunctionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnFunctionListOperationCompleted(ByVal arg As Object)
            If (Not (Me.FunctionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a FunctionListCompleted handler is attached; otherwise the
                ' result is discarded.
                RaiseEvent FunctionListCompleted(Me, New FunctionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the cCalritroAuthenticationValue header, the same as EmployeeMenuDataset, so that
        ''' member must be set first.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeFunctionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeFunctionList(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same three arguments as EmployeeMenuDataset, in the same order, but sent as a
            ' separate operation that returns its own DataSet.
            Dim results() As Object = Me.Invoke("EmployeeFunctionList", New Object() {EmployeeID, ApplicationID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub EmployeeFunctionListAsync(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String)
            ' A convenience overload that forwards with userState Nothing.
            Me.EmployeeFunctionListAsync(EmployeeID, ApplicationID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub EmployeeFunctionListAsync(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.EmployeeFunctionListOperationCompleted Is Nothing) Then
                Me.EmployeeFunctionListOperationCompleted = AddressOf Me.OnEmployeeFunctionListOperationCompleted
            End If
            ' The operation name passed here must match the one used by the blocking call, so that
            ' the header and namespace attributes on EmployeeFunctionList apply to the async
            ' request as well.
            Me.InvokeAsync("EmployeeFunctionList", New Object() {EmployeeID, ApplicationID, strDealerCode}, Me.EmployeeFunctionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeeFunctionListOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmployeeFunctionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmployeeFunctionListCompleted(Me, New EmployeeFunctionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' EmployeeLogin returns a Boolean and also sends back an employee ID through its ByRef
        ''' parameter. The username and password travel as ordinary elements in the request body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeLogin", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeLogin(ByVal username As String, ByVal password As String, ByRef employeeID As Integer, ByVal ApplicationID As Integer, ByVal MACAddress As String, ByVal PublicIP As String, ByVal InternalIP As String, ByVal SiteID As Integer, ByVal IsAccountLocked As Boolean, ByVal strDealerCode As String) As Boolean
            ' employeeID's current value is sent as an input too, because the ByRef parameter is
            ' serialized both ways.
            Dim results() As Object = Me.Invoke("EmployeeLogin", New Object() {username, password, employeeID, ApplicationID, MACAddress, PublicIP, InternalIP, SiteID, IsAccountLocked, strDealerCode})
            ' The value is read back before the return, so the caller's variable holds the
            ' server's value even when the login result is False. results(1) is that value, placed
            ' after the return value at index 0.
            employeeID = CType(results(1),Integer)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Here employeeID is ByVal, so it is only sent. The value the server returns arrives only
        ''' in the completion Results array, at index 1.
        ''' </summary>
        Public Overloads Sub EmployeeLoginAsync(ByVal username As String, ByVal password As String, ByVal employeeID As Integer, ByVal ApplicationID As Integer, ByVal MACAddress As String, ByVal PublicIP As String, ByVal InternalIP As String, ByVal SiteID As Integer, ByVal IsAccountLocked As Boolean, ByVal strDealerCode As String)
            Me.EmployeeLoginAsync(username, password, employeeID, ApplicationID, MACAddress, PublicIP, InternalIP, SiteID, IsAccountLocked, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub EmployeeLoginAsync(ByVal username As String, ByVal password As String, ByVal employeeID As Integer, ByVal ApplicationID As Integer, ByVal MACAddress As String, ByVal PublicIP As String, ByVal InternalIP As String, ByVal SiteID As Integer, ByVal IsAccountLocked As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.EmployeeLoginOperationCompleted Is Nothing) Then
                Me.EmployeeLoginOperationCompleted = AddressOf Me.OnEmployeeLoginOperationCompleted
            End If
            ' The ten values are sent in the same order as the blocking method's parameters.
            ' IsAccountLocked is sent as an input only and is not read back.
            Me.InvokeAsync("EmployeeLogin", New Object() {username, password, employeeID, ApplicationID, MACAddress, PublicIP, InternalIP, SiteID, IsAccountLocked, strDealerCode}, Me.EmployeeLoginOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeeLoginOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmployeeLoginCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array handed on holds the Boolean at index 0 and the returned
                ' employee ID at index 1, matching EmployeeLogin.
                RaiseEvent EmployeeLoginCompleted(Me, New EmployeeLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeLogoutUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeLogoutUpdate(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As Boolean
            ' Sends the five identifiers in parameter order and reads back nothing but the Boolean
            ' at index 0.
            Dim results() As Object = Me.Invoke("EmployeeLogoutUpdate", New Object() {EmployeeID, SiteID, WorkstationID, ApplicationID, strDealerCode})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub EmployeeLogoutUpdateAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String)
            ' Forwards with userState Nothing.
            Me.EmployeeLogoutUpdateAsync(EmployeeID, SiteID, WorkstationID, ApplicationID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub EmployeeLogoutUpdateAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.EmployeeLogoutUpdateOperationCompleted Is Nothing) Then
                Me.EmployeeLogoutUpdateOperationCompleted = AddressOf Me.OnEmployeeLogoutUpdateOperationCompleted
            End If
            ' SiteID, WorkstationID and ApplicationID are all Integer, so their positions in this
            ' array must match the blocking method exactly.
            Me.InvokeAsync("EmployeeLogoutUpdate", New Object() {EmployeeID, SiteID, WorkstationID, ApplicationID, strDealerCode}, Me.EmployeeLogoutUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeeLogoutUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmployeeLogoutUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when an EmployeeLogoutUpdateCompleted handler is attached.
                RaiseEvent EmployeeLogoutUpdateCompleted(Me, New EmployeeLogoutUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the first of the two AccessPermited overloads. It has no ByRef flag and goes out
        ''' under the plain AccessPermited message name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccessPermited", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccessPermited(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As Boolean
            ' Invoke finds this overload by the name AccessPermited; the other overload is reached
            ' only through its message name.
            Dim results() As Object = Me.Invoke("AccessPermited", New Object() {FunctionID, ApplicationID, EmployeeID, strDealerCode})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub AccessPermitedAsync(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            Me.AccessPermitedAsync(FunctionID, ApplicationID, EmployeeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub AccessPermitedAsync(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AccessPermitedOperationCompleted Is Nothing) Then
                Me.AccessPermitedOperationCompleted = AddressOf Me.OnAccessPermitedOperationCompleted
            End If
            ' Targets only this four-argument overload. The overload with the override flag has
            ' its own AccessPermited1Async.
            Me.InvokeAsync("AccessPermited", New Object() {FunctionID, ApplicationID, EmployeeID, strDealerCode}, Me.AccessPermitedOperationCompleted, userState)
        End Sub
        
        Private Sub OnAccessPermitedOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccessPermitedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AccessPermitedCompleted(Me, New AccessPermitedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same four values as AccessPermited in the same order, but it is a separate
        ''' remote operation with its own action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccessPermitedForSaleReturn", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccessPermitedForSaleReturn(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As Boolean
            Dim results() As Object = Me.Invoke("AccessPermitedForSaleReturn", New Object() {FunctionID, ApplicationID, EmployeeID, strDealerCode})
            ' The Boolean answer is taken from index 0, as in AccessPermited.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub AccessPermitedForSaleReturnAsync(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            Me.AccessPermitedForSaleReturnAsync(FunctionID, ApplicationID, EmployeeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub AccessPermitedForSaleReturnAsync(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AccessPermitedForSaleReturnOperationCompleted Is Nothing) Then
                Me.AccessPermitedForSaleReturnOperationCompleted = AddressOf Me.OnAccessPermitedForSaleReturnOperationCompleted
            End If
            ' Uses its own callback field and event, so its completions are never mixed with those
            ' of AccessPermited.
            Me.InvokeAsync("AccessPermitedForSaleReturn", New Object() {FunctionID, ApplicationID, EmployeeID, strDealerCode}, Me.AccessPermitedForSaleReturnOperationCompleted, userState)
        End Sub
        
        Private Sub OnAccessPermitedForSaleReturnOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccessPermitedForSaleReturnCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AccessPermitedForSaleReturnCompleted(Me, New AccessPermitedForSaleReturnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both AccessPermited overloads share a name in VB, so MessageName gives this one the
        ''' distinct name AccessPermited1, which Invoke and InvokeAsync use to find it. The SOAP
        ''' action and the request and response elements are set to AccessPermitedOverride.
        ''' </summary>
        <System.Web.Services.WebMethodAttribute(MessageName:="AccessPermited1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccessPermitedOverride", RequestElementName:="AccessPermitedOverride", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="AccessPermitedOverrideResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccessPermited(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByRef bIsOverride As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("AccessPermitedOverrideResult")> Boolean
            ' The call must pass AccessPermited1, not AccessPermited. The base class looks
            ' operations up by message name, and the plain name would select the other overload's
            ' metadata, which has four parameters instead of five.
            Dim results() As Object = Me.Invoke("AccessPermited1", New Object() {FunctionID, ApplicationID, EmployeeID, bIsOverride, strDealerCode})
            ' bIsOverride is both sent and returned. Index 1 carries the server's value, which is
            ' written back to the caller before the Boolean at index 0 is returned.
            bIsOverride = CType(results(1),Boolean)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The async names use AccessPermited1 so they do not clash with AccessPermitedAsync.
        ''' bIsOverride is ByVal here, so its returned value appears only at index 1 of the
        ''' completion Results.
        ''' </summary>
        Public Overloads Sub AccessPermited1Async(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal bIsOverride As Boolean, ByVal strDealerCode As String)
            Me.AccessPermited1Async(FunctionID, ApplicationID, EmployeeID, bIsOverride, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub AccessPermited1Async(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal bIsOverride As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AccessPermited1OperationCompleted Is Nothing) Then
                Me.AccessPermited1OperationCompleted = AddressOf Me.OnAccessPermited1OperationCompleted
            End If
            ' Passes AccessPermited1 for the same reason as the blocking overload; the five
            ' elements follow that overload's parameter order.
            Me.InvokeAsync("AccessPermited1", New Object() {FunctionID, ApplicationID, EmployeeID, bIsOverride, strDealerCode}, Me.AccessPermited1OperationCompleted, userState)
        End Sub
        
        Private Sub OnAccessPermited1OperationCompleted(ByVal arg As Object)
            If (Not (Me.AccessPermited1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the access answer at index 0 and the returned override flag at
                ' index 1.
                RaiseEvent AccessPermited1Completed(Me, New AccessPermited1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AccessPermitedFunctions takes the same four values as AccessPermited but returns a
        ''' DataSet instead of a yes-or-no answer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AccessPermitedFunctions", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccessPermitedFunctions(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("AccessPermitedFunctions", New Object() {FunctionID, ApplicationID, EmployeeID, strDealerCode})
            ' Returns Nothing if the reply carries no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub AccessPermitedFunctionsAsync(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            Me.AccessPermitedFunctionsAsync(FunctionID, ApplicationID, EmployeeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub AccessPermitedFunctionsAsync(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.AccessPermitedFunctionsOperationCompleted Is Nothing) Then
                Me.AccessPermitedFunctionsOperationCompleted = AddressOf Me.OnAccessPermitedFunctionsOperationCompleted
            End If
            ' Shares the FunctionID, ApplicationID, EmployeeID and dealer code order used by the
            ' AccessPermited family.
            Me.InvokeAsync("AccessPermitedFunctions", New Object() {FunctionID, ApplicationID, EmployeeID, strDealerCode}, Me.AccessPermitedFunctionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnAccessPermitedFunctionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccessPermitedFunctionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AccessPermitedFunctionsCompleted(Me, New AccessPermitedFunctionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DataForLoadSaleWizard takes the same four-value shape and returns a DataSet. It has no
        ''' SoapHeader attribute, so no authentication header is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DataForLoadSaleWizard", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DataForLoadSaleWizard(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The elements are sent in the order FunctionID, ApplicationID, EmployeeID,
            ' strDealerCode; mixing up the Integer positions would not be caught by the compiler.
            Dim results() As Object = Me.Invoke("DataForLoadSaleWizard", New Object() {FunctionID, ApplicationID, EmployeeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub DataForLoadSaleWizardAsync(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            ' Forwards with userState Nothing, so only one such call without a state token can be
            ' outstanding on this instance at a time.
            Me.DataForLoadSaleWizardAsync(FunctionID, ApplicationID, EmployeeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DataForLoadSaleWizardAsync(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.DataForLoadSaleWizardOperationCompleted Is Nothing) Then
                Me.DataForLoadSaleWizardOperationCompleted = AddressOf Me.OnDataForLoadSaleWizardOperationCompleted
            End If
            ' The callback field is filled on first use and shared by every later
            ' DataForLoadSaleWizard async call on this instance.
            Me.InvokeAsync("DataForLoadSaleWizard", New Object() {FunctionID, ApplicationID, EmployeeID, strDealerCode}, Me.DataForLoadSaleWizardOperationCompleted, userState)
        End Sub
        
        Private Sub OnDataForLoadSaleWizardOperationCompleted(ByVal arg As Object)
            If (Not (Me.DataForLoadSaleWizardCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet is at index 0 of the forwarded Results. Errors and cancellation
                ' arrive here instead of being thrown.
                RaiseEvent DataForLoadSaleWizardCompleted(Me, New DataForLoadSaleWizardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
