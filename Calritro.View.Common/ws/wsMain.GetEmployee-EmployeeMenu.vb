' Client-side SOAP proxy calls for employee lookup, search, save, role, permission, password and
' menu operations, returning a DataSet, a PasswordUpdateResult or an XmlNode. A blocking call
' packs its arguments in parameter order and passes them to the base class Invoke, which
' serializes a wrapped literal request, waits for the reply and returns its deserialized values,
' whose first element is cast to the declared type. The non-blocking path stores a completion
' delegate in a per-operation field on first use and hands it to InvokeAsync. The callback then
' rewraps the base class InvokeCompletedEventArgs as the operation's own event arguments and
' raises its Completed event. The operation name string given to Invoke and InvokeAsync is looked
' up in this class's method metadata, so it must match the method name or its MessageName. Option
' Strict Off allows implicit narrowing and late binding in this file, although every cast shown
' here is explicit.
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
        ''' Each service operation appears in three forms: a blocking call, an Async pair that ends
        ''' in a Completed event, and a private callback. Where SoapHeaderAttribute is present, the
        ''' member named cCalritroAuthenticationValue is sent as a SOAP header, so this string must
        ''' match that member's name exactly. Operations without the attribute send no such header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetEmployee", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEmployee(ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke matches the array to the method's parameters by position, so the order here
            ' must follow the signature (EmployeeID, then strDealerCode). A SOAP fault returned by
            ' the server is raised here as an exception, not returned.
            Dim results() As Object = Me.Invoke("GetEmployee", New Object() {EmployeeID, strDealerCode})
            ' Invoke puts the return value at index 0, with any out parameters after it; this
            ' operation has none. If the response carries no result element, the cast passes
            ' Nothing through to the caller.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetEmployeeAsync(ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            ' Passing Nothing as userState means the call carries no state object. The caller then
            ' cannot tell overlapping calls apart in the Completed handler or cancel one of them
            ' through CancelAsync.
            Me.GetEmployeeAsync(EmployeeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub GetEmployeeAsync(ByVal EmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate field starts out empty and is filled once, then reused by every later
            ' GetEmployee async call on this instance, so repeated calls do not allocate new
            ' delegates.
            If (Me.GetEmployeeOperationCompleted Is Nothing) Then
                Me.GetEmployeeOperationCompleted = AddressOf Me.OnGetEmployeeOperationCompleted
            End If
            ' InvokeAsync returns at once. The base class queues the request and later calls the
            ' stored delegate, normally on the synchronization context captured here, so a UI
            ' handler can touch controls directly. A non-null userState has to differ from those
            ' of calls still pending.
            Me.InvokeAsync("GetEmployee", New Object() {EmployeeID, strDealerCode}, Me.GetEmployeeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEmployeeOperationCompleted(ByVal arg As Object)
            ' The test reads the hidden backing field of the GetEmployeeCompleted event. With no
            ' handler attached, the result, including any error, is dropped without building event
            ' arguments.
            If (Not (Me.GetEmployeeCompletedEvent) Is Nothing) Then
                ' The base class always hands this callback an InvokeCompletedEventArgs, so the
                ' cast from Object cannot fail for calls that started in GetEmployeeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the same array Invoke would return, so the event arguments read the
                ' DataSet from index 0. Error and Cancelled are carried over instead of thrown, so
                ' handlers must check them before reading the result.
                RaiseEvent GetEmployeeCompleted(Me, New GetEmployeeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetEmployeeForGPInfo", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEmployeeForGPInfo(ByVal EmployeeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Four arguments go out in signature order. XmlSerializer writes FromDate and ToDate
            ' as xs:dateTime values, so the time of day and Kind of each Date travel with them.
            Dim results() As Object = Me.Invoke("GetEmployeeForGPInfo", New Object() {EmployeeID, FromDate, ToDate, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetEmployeeForGPInfoAsync(ByVal EmployeeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String)
            ' Delegates to the five-argument overload with no state object, just as the other
            ' parameter lists here do.
            Me.GetEmployeeForGPInfoAsync(EmployeeID, FromDate, ToDate, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub GetEmployeeForGPInfoAsync(ByVal EmployeeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy set-up of the callback delegate for GetEmployeeForGPInfo. It is kept separate
            ' from the other operations' fields so that each completion goes to its own handler.
            If (Me.GetEmployeeForGPInfoOperationCompleted Is Nothing) Then
                Me.GetEmployeeForGPInfoOperationCompleted = AddressOf Me.OnGetEmployeeForGPInfoOperationCompleted
            End If
            ' The array passed here must match the one built in the blocking GetEmployeeForGPInfo,
            ' since both are resolved against the same method signature.
            Me.InvokeAsync("GetEmployeeForGPInfo", New Object() {EmployeeID, FromDate, ToDate, strDealerCode}, Me.GetEmployeeForGPInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEmployeeForGPInfoOperationCompleted(ByVal arg As Object)
            ' Skips the work when no code has subscribed to GetEmployeeForGPInfoCompleted.
            If (Not (Me.GetEmployeeForGPInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEmployeeForGPInfoCompleted(Me, New GetEmployeeForGPInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetEmployeeforSetup", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEmployeeforSetup(ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same parameter list as GetEmployee but a different operation name, so the server
            ' dispatches it as a separate action that also returns a DataSet.
            Dim results() As Object = Me.Invoke("GetEmployeeforSetup", New Object() {EmployeeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetEmployeeforSetupAsync(ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            Me.GetEmployeeforSetupAsync(EmployeeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub GetEmployeeforSetupAsync(ByVal EmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The field stays set for the proxy's lifetime, so the check is only true on the first
            ' GetEmployeeforSetupAsync call.
            If (Me.GetEmployeeforSetupOperationCompleted Is Nothing) Then
                Me.GetEmployeeforSetupOperationCompleted = AddressOf Me.OnGetEmployeeforSetupOperationCompleted
            End If
            ' Completion is routed to OnGetEmployeeforSetupOperationCompleted through the delegate
            ' stored just above.
            Me.InvokeAsync("GetEmployeeforSetup", New Object() {EmployeeID, strDealerCode}, Me.GetEmployeeforSetupOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEmployeeforSetupOperationCompleted(ByVal arg As Object)
            ' Raises GetEmployeeforSetupCompleted only when at least one handler is attached.
            If (Not (Me.GetEmployeeforSetupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEmployeeforSetupCompleted(Me, New GetEmployeeforSetupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation has no SoapHeaderAttribute, so no cCalritroAuthenticationValue header is
        ''' attached to the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeSave(ByVal dsEmployee As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The DataSet argument is serialized whole, schema and rows included, into the request
            ' body. The server's reply comes back as a new DataSet instance, so changes the server
            ' makes are not merged into dsEmployee.
            Dim results() As Object = Me.Invoke("EmployeeSave", New Object() {dsEmployee, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub EmployeeSaveAsync(ByVal dsEmployee As System.Data.DataSet, ByVal strDealerCode As String)
            ' Convenience overload that starts EmployeeSave without a state object.
            Me.EmployeeSaveAsync(dsEmployee, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub EmployeeSaveAsync(ByVal dsEmployee As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy creation of the EmployeeSave completion delegate, reused for later calls.
            If (Me.EmployeeSaveOperationCompleted Is Nothing) Then
                Me.EmployeeSaveOperationCompleted = AddressOf Me.OnEmployeeSaveOperationCompleted
            End If
            ' dsEmployee is serialized when the request is sent, so changing it after this call
            ' returns and before the send can change what the server receives.
            Me.InvokeAsync("EmployeeSave", New Object() {dsEmployee, strDealerCode}, Me.EmployeeSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeeSaveOperationCompleted(ByVal arg As Object)
            ' With no EmployeeSaveCompleted subscriber, the saved DataSet and any failure are
            ' ignored.
            If (Not (Me.EmployeeSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmployeeSaveCompleted(Me, New EmployeeSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like EmployeeSave, this operation carries only the SoapDocumentMethodAttribute, so its
        ''' request body holds just the three arguments below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeApplicationFunctionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeApplicationFunctionList(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' ApplicationID sits between EmployeeID and strDealerCode both here and in the
            ' signature, and this positional order is what Invoke relies on.
            Dim results() As Object = Me.Invoke("EmployeeApplicationFunctionList", New Object() {EmployeeID, ApplicationID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub EmployeeApplicationFunctionListAsync(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String)
            Me.EmployeeApplicationFunctionListAsync(EmployeeID, ApplicationID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub EmployeeApplicationFunctionListAsync(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on the first call and kept for reuse.
            If (Me.EmployeeApplicationFunctionListOperationCompleted Is Nothing) Then
                Me.EmployeeApplicationFunctionListOperationCompleted = AddressOf Me.OnEmployeeApplicationFunctionListOperationCompleted
            End If
            Me.InvokeAsync("EmployeeApplicationFunctionList", New Object() {EmployeeID, ApplicationID, strDealerCode}, Me.EmployeeApplicationFunctionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeeApplicationFunctionListOperationCompleted(ByVal arg As Object)
            ' Only raises EmployeeApplicationFunctionListCompleted when a handler is present.
            If (Not (Me.EmployeeApplicationFunctionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmployeeApplicationFunctionListCompleted(Me, New EmployeeApplicationFunctionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' EmployeeSearch sends no authentication header, while EmployeeSearchAdvance below does,
        ''' so the two search forms travel with different headers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeSearch(ByVal sSearchValue As String, ByVal iSearchField As Integer, ByVal iSearchOpt As Integer, ByVal bActive As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Five arguments in signature order. The Boolean bActive is written as an xs:boolean
            ' element, and the two Integer codes pass through unchanged for the server to
            ' interpret.
            Dim results() As Object = Me.Invoke("EmployeeSearch", New Object() {sSearchValue, iSearchField, iSearchOpt, bActive, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub EmployeeSearchAsync(ByVal sSearchValue As String, ByVal iSearchField As Integer, ByVal iSearchOpt As Integer, ByVal bActive As Boolean, ByVal strDealerCode As String)
            Me.EmployeeSearchAsync(sSearchValue, iSearchField, iSearchOpt, bActive, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub EmployeeSearchAsync(ByVal sSearchValue As String, ByVal iSearchField As Integer, ByVal iSearchOpt As Integer, ByVal bActive As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.EmployeeSearchOperationCompleted Is Nothing) Then
                Me.EmployeeSearchOperationCompleted = AddressOf Me.OnEmployeeSearchOperationCompleted
            End If
            ' Uses the same five-element array as the blocking form, followed by the completion
            ' delegate and the caller's state.
            Me.InvokeAsync("EmployeeSearch", New Object() {sSearchValue, iSearchField, iSearchOpt, bActive, strDealerCode}, Me.EmployeeSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeeSearchOperationCompleted(ByVal arg As Object)
            ' No handler means the search result is discarded.
            If (Not (Me.EmployeeSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmployeeSearchCompleted(Me, New EmployeeSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Carries the authentication header like GetEmployee, so a value must be assigned to the
        ''' header member before calling if the server requires it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeSearchAdvance", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeSearchAdvance(ByVal sUname As String, ByVal sLastName As String, ByVal sFirstName As String, ByVal iSiteID As Integer, ByVal iGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Six arguments packed in signature order. A string left as Nothing is normally
            ' written as an absent or nil element rather than an empty one, which the server may
            ' treat differently.
            Dim results() As Object = Me.Invoke("EmployeeSearchAdvance", New Object() {sUname, sLastName, sFirstName, iSiteID, iGroupID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub EmployeeSearchAdvanceAsync(ByVal sUname As String, ByVal sLastName As String, ByVal sFirstName As String, ByVal iSiteID As Integer, ByVal iGroupID As Integer, ByVal strDealerCode As String)
            ' Forwards to the seven-argument overload with no state object.
            Me.EmployeeSearchAdvanceAsync(sUname, sLastName, sFirstName, iSiteID, iGroupID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub EmployeeSearchAdvanceAsync(ByVal sUname As String, ByVal sLastName As String, ByVal sFirstName As String, ByVal iSiteID As Integer, ByVal iGroupID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.EmployeeSearchAdvanceOperationCompleted Is Nothing) Then
                Me.EmployeeSearchAdvanceOperationCompleted = AddressOf Me.OnEmployeeSearchAdvanceOperationCompleted
            End If
            ' The completion delegate stored in EmployeeSearchAdvanceOperationCompleted receives
            ' the InvokeCompletedEventArgs for this search.
            Me.InvokeAsync("EmployeeSearchAdvance", New Object() {sUname, sLastName, sFirstName, iSiteID, iGroupID, strDealerCode}, Me.EmployeeSearchAdvanceOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeeSearchAdvanceOperationCompleted(ByVal arg As Object)
            ' Raises EmployeeSearchAdvanceCompleted only if a handler is attached.
            If (Not (Me.EmployeeSearchAdvanceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmployeeSearchAdvanceCompleted(Me, New EmployeeSearchAdvanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Header-bearing operation. The header member is read when each request is built, so
        ''' changing it between calls affects the next request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeePermission", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeePermission(ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Returns the reply's first element as a DataSet, with the same call shape as
            ' GetEmployee but a different operation name.
            Dim results() As Object = Me.Invoke("EmployeePermission", New Object() {EmployeeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub EmployeePermissionAsync(ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            Me.EmployeePermissionAsync(EmployeeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub EmployeePermissionAsync(ByVal EmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' First use fills the EmployeePermission delegate field, and later calls reuse it.
            If (Me.EmployeePermissionOperationCompleted Is Nothing) Then
                Me.EmployeePermissionOperationCompleted = AddressOf Me.OnEmployeePermissionOperationCompleted
            End If
            Me.InvokeAsync("EmployeePermission", New Object() {EmployeeID, strDealerCode}, Me.EmployeePermissionOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeePermissionOperationCompleted(ByVal arg As Object)
            ' Event arguments are built only when an EmployeePermissionCompleted handler exists.
            If (Not (Me.EmployeePermissionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmployeePermissionCompleted(Me, New EmployeePermissionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the authentication header along with EmployeeID and strDealerCode.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeRole", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeRole(ByVal EmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("EmployeeRole", New Object() {EmployeeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub EmployeeRoleAsync(ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            Me.EmployeeRoleAsync(EmployeeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub EmployeeRoleAsync(ByVal EmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily binds OnEmployeeRoleOperationCompleted to the shared delegate field.
            If (Me.EmployeeRoleOperationCompleted Is Nothing) Then
                Me.EmployeeRoleOperationCompleted = AddressOf Me.OnEmployeeRoleOperationCompleted
            End If
            Me.InvokeAsync("EmployeeRole", New Object() {EmployeeID, strDealerCode}, Me.EmployeeRoleOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeeRoleOperationCompleted(ByVal arg As Object)
            ' Skips raising EmployeeRoleCompleted when nothing is listening.
            If (Not (Me.EmployeeRoleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmployeeRoleCompleted(Me, New EmployeeRoleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike EmployeeRole, this save operation is sent without the authentication header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeRoleSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeRoleSave(ByVal EmployeeID As Integer, ByVal dsEmployeeRole As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' EmployeeID comes before the DataSet in both the signature and this array, and
            ' swapping them would send each value under the wrong element.
            Dim results() As Object = Me.Invoke("EmployeeRoleSave", New Object() {EmployeeID, dsEmployeeRole, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub EmployeeRoleSaveAsync(ByVal EmployeeID As Integer, ByVal dsEmployeeRole As System.Data.DataSet, ByVal strDealerCode As String)
            Me.EmployeeRoleSaveAsync(EmployeeID, dsEmployeeRole, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub EmployeeRoleSaveAsync(ByVal EmployeeID As Integer, ByVal dsEmployeeRole As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.EmployeeRoleSaveOperationCompleted Is Nothing) Then
                Me.EmployeeRoleSaveOperationCompleted = AddressOf Me.OnEmployeeRoleSaveOperationCompleted
            End If
            ' Starts the role save in the background, and the result arrives through
            ' EmployeeRoleSaveCompleted.
            Me.InvokeAsync("EmployeeRoleSave", New Object() {EmployeeID, dsEmployeeRole, strDealerCode}, Me.EmployeeRoleSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeeRoleSaveOperationCompleted(ByVal arg As Object)
            ' Raises EmployeeRoleSaveCompleted only when subscribed.
            If (Not (Me.EmployeeRoleSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmployeeRoleSaveCompleted(Me, New EmployeeRoleSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The password is sent as an ordinary string element in the request body, with no header,
        ''' and the reply is read as a PasswordUpdateResult, not a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeePwdSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeePwdSave(ByVal EmployeeID As Integer, ByVal Password As String, ByVal strDealerCode As String) As PasswordUpdateResult
            ' Invoke resolves the name "EmployeePwdSave" to this three-parameter overload because
            ' the other overload is registered under the message name EmployeePwdSave1.
            Dim results() As Object = Me.Invoke("EmployeePwdSave", New Object() {EmployeeID, Password, strDealerCode})
            ' Cast to PasswordUpdateResult, the type XmlSerializer builds from the result element.
            Return CType(results(0),PasswordUpdateResult)
        End Function
        
        Public Overloads Sub EmployeePwdSaveAsync(ByVal EmployeeID As Integer, ByVal Password As String, ByVal strDealerCode As String)
            Me.EmployeePwdSaveAsync(EmployeeID, Password, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub EmployeePwdSaveAsync(ByVal EmployeeID As Integer, ByVal Password As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.EmployeePwdSaveOperationCompleted Is Nothing) Then
                Me.EmployeePwdSaveOperationCompleted = AddressOf Me.OnEmployeePwdSaveOperationCompleted
            End If
            ' Async calls to the three-parameter form use the operation name EmployeePwdSave and
            ' its own delegate field, separate from EmployeePwdSave1.
            Me.InvokeAsync("EmployeePwdSave", New Object() {EmployeeID, Password, strDealerCode}, Me.EmployeePwdSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeePwdSaveOperationCompleted(ByVal arg As Object)
            ' Only raises EmployeePwdSaveCompleted when a handler is attached.
            If (Not (Me.EmployeePwdSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmployeePwdSaveCompleted(Me, New EmployeePwdSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RequestElementName and ResponseElementName point this overload at a different wire
        ''' operation, so it does not clash with the three-parameter EmployeePwdSave, which shares
        ''' its VB name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeePwdSavewithNextloginFlage", RequestElementName:="EmployeePwdSavewithNextloginFlage", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="EmployeePwdSavewithNextloginFlageResponse", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        <System.Web.Services.WebMethodAttribute(MessageName:="EmployeePwdSave1")>  _
        Public Function EmployeePwdSave(ByVal EmployeeID As Integer, ByVal Password As String, ByVal bnextLogingFlage As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("EmployeePwdSavewithNextloginFlageResult")> PasswordUpdateResult
            ' The string here is the MessageName, not the method name. Passing "EmployeePwdSave"
            ' would resolve to the three-parameter overload, and this four-element array would no
            ' longer fit its signature.
            Dim results() As Object = Me.Invoke("EmployeePwdSave1", New Object() {EmployeeID, Password, bnextLogingFlage, strDealerCode})
            ' The result is read from the EmployeePwdSavewithNextloginFlageResult element named on
            ' the return type, and then cast in the same way as the other overload.
            Return CType(results(0),PasswordUpdateResult)
        End Function
        
        ''' <summary>
        ''' The async pair takes the MessageName as its suffix (EmployeePwdSave1Async), because VB
        ''' overloads cannot differ only by their event.
        ''' </summary>
        Public Overloads Sub EmployeePwdSave1Async(ByVal EmployeeID As Integer, ByVal Password As String, ByVal bnextLogingFlage As Boolean, ByVal strDealerCode As String)
            Me.EmployeePwdSave1Async(EmployeeID, Password, bnextLogingFlage, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub EmployeePwdSave1Async(ByVal EmployeeID As Integer, ByVal Password As String, ByVal bnextLogingFlage As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Has its own delegate field, so completions of the two password forms never share a
            ' callback.
            If (Me.EmployeePwdSave1OperationCompleted Is Nothing) Then
                Me.EmployeePwdSave1OperationCompleted = AddressOf Me.OnEmployeePwdSave1OperationCompleted
            End If
            ' InvokeAsync also takes "EmployeePwdSave1", so the base class finds the
            ' four-parameter metadata and serializes bnextLogingFlage in third position.
            Me.InvokeAsync("EmployeePwdSave1", New Object() {EmployeeID, Password, bnextLogingFlage, strDealerCode}, Me.EmployeePwdSave1OperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeePwdSave1OperationCompleted(ByVal arg As Object)
            ' Raises EmployeePwdSave1Completed only when a handler is attached, so handlers for
            ' the three-parameter form never see these results.
            If (Not (Me.EmployeePwdSave1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmployeePwdSave1Completed(Me, New EmployeePwdSave1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No authentication header, and the return type is a raw XmlNode instead of a DataSet, so
        ''' the menu markup reaches the caller without any conversion.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeMenu", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeMenu(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String) As System.Xml.XmlNode
            ' Same three-argument order as EmployeeApplicationFunctionList: EmployeeID,
            ' ApplicationID, strDealerCode.
            Dim results() As Object = Me.Invoke("EmployeeMenu", New Object() {EmployeeID, ApplicationID, strDealerCode})
            ' XmlSerializer hands back the result element's content as an XmlNode, so the caller
            ' walks the XML directly. A missing result gives Nothing.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        Public Overloads Sub EmployeeMenuAsync(ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String)
            ' Starts EmployeeMenu asynchronously with no state object, forwarding to the overload
            ' that takes userState.
            Me.EmployeeMenuAsync(EmployeeID, ApplicationID, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
