' Client-side SOAP calls for security groups, functions, function categories, group rights, group
' search and a user-permission check, built on SoapHttpClientProtocol. Blocking functions put
' their arguments into an Object array, pass it to Invoke under the operation's name, and unbox
' element 0 of the reply as a DataSet or Boolean. Async overloads go through InvokeAsync with a
' per-operation completion delegate, and its private callback raises that operation's typed
' Completed event. _Secure variants add the SoapHeader attribute and keep their own delegate
' fields and events. A Completed handler must be attached before the reply arrives, or the reply
' is dropped.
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
        ''' Convenience overload that passes Nothing as userState, so handlers receive Nothing in
        ''' UserState and cannot tell overlapping SecurityGroupList calls apart.
        ''' </summary>
        Public Overloads Sub SecurityGroupListAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            Me.SecurityGroupListAsync(iID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SecurityGroupListAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created on the first async call and reused by every later
            ' one, so one callback instance serves all SecurityGroupList requests made through
            ' this proxy object.
            If (Me.SecurityGroupListOperationCompleted Is Nothing) Then
                Me.SecurityGroupListOperationCompleted = AddressOf Me.OnSecurityGroupListOperationCompleted
            End If
            ' The array order must follow the parameter order of the SOAP method registered under
            ' the name string, because the base class maps these values by position onto that
            ' method's parameters when it serializes the request. InvokeAsync returns at once. The
            ' delegate runs later through the synchronization context captured at this call, so a
            ' call started on a UI thread has its handler run back on that thread.
            Me.InvokeAsync("SecurityGroupList", New Object() {iID, strDealerCode}, Me.SecurityGroupListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSecurityGroupListOperationCompleted(ByVal arg As Object)
            ' SecurityGroupListCompletedEvent is the hidden delegate field Visual Basic creates
            ' behind the SecurityGroupListCompleted event. When it is Nothing, no handler is
            ' attached, no event-args object is built, and the reply is discarded silently,
            ' including any error it carries.
            If (Not (Me.SecurityGroupListCompletedEvent) Is Nothing) Then
                ' The callback's Object argument is the InvokeCompletedEventArgs built by
                ' InvokeAsync, so this cast recovers its Results array, Error, Cancelled flag and
                ' UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Failures are not thrown here. A transport or SOAP fault arrives in
                ' invokeArgs.Error and is passed on with Results, Cancelled and UserState
                ' unchanged, so the handler must check Error before it uses the result.
                RaiseEvent SecurityGroupListCompleted(Me, New SecurityGroupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The value of the member named cCalritroAuthenticationValue is serialized as a SOAP
        ''' header on this call only. Set it before calling any _Secure method; the methods without
        ''' this attribute never send that header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SecurityGroupList_Secure", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SecurityGroupList_Secure(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the response is parsed. A SOAP fault from the
            ' server surfaces here as a SoapException and a connection failure as a WebException,
            ' so callers of the blocking form must handle both themselves.
            Dim results() As Object = Me.Invoke("SecurityGroupList_Secure", New Object() {iID, strDealerCode})
            ' Invoke returns the return value first, followed by any ByRef values; with only ByVal
            ' parameters, element 0 is the whole result. The cast passes Nothing through when the
            ' reply carries no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Secure async overload without a caller token. It shares no state with
        ''' SecurityGroupListAsync, so a call here raises only SecurityGroupList_SecureCompleted.
        ''' </summary>
        Public Overloads Sub SecurityGroupList_SecureAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            Me.SecurityGroupList_SecureAsync(iID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SecurityGroupList_SecureAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' This lazy delegate field is separate from the plain operation's field. Pointing
            ' either field at the other callback would route secure replies to the wrong event.
            If (Me.SecurityGroupList_SecureOperationCompleted Is Nothing) Then
                Me.SecurityGroupList_SecureOperationCompleted = AddressOf Me.OnSecurityGroupList_SecureOperationCompleted
            End If
            ' The name string selects the header-bearing method, so this async request carries the
            ' authentication header just as the blocking SecurityGroupList_Secure does.
            Me.InvokeAsync("SecurityGroupList_Secure", New Object() {iID, strDealerCode}, Me.SecurityGroupList_SecureOperationCompleted, userState)
        End Sub
        
        Private Sub OnSecurityGroupList_SecureOperationCompleted(ByVal arg As Object)
            ' Same guard as the plain callback: with no handler attached, the secure result is
            ' dropped and no event args are built.
            If (Not (Me.SecurityGroupList_SecureCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Any server fault on this secure call reaches the handler through
                ' invokeArgs.Error on the event, not as an exception at the
                ' SecurityGroupList_SecureAsync call site.
                RaiseEvent SecurityGroupList_SecureCompleted(Me, New SecurityGroupList_SecureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With the Wrapped style, the request body is one element named after the operation in
        ''' RequestNamespace, with one child element per parameter named after the parameter itself.
        ''' Renaming iID or strDealerCode therefore changes the XML the server receives. The first
        ''' attribute argument is sent as the SOAPAction value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SecurityFunctionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SecurityFunctionList(ByVal iID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("SecurityFunctionList", New Object() {iID, strDealerCode})
            ' The DataSet is deserialized from the reply's XML into a new instance owned by the
            ' caller.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState, which is the value the SecurityFunctionListCompleted
        ''' handler will see.
        ''' </summary>
        Public Overloads Sub SecurityFunctionListAsync(ByVal iID As Integer, ByVal strDealerCode As String)
            Me.SecurityFunctionListAsync(iID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SecurityFunctionListAsync(ByVal iID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Created once per proxy instance. A new proxy starts with this field at Nothing and
            ' builds its own delegate on first use.
            If (Me.SecurityFunctionListOperationCompleted Is Nothing) Then
                Me.SecurityFunctionListOperationCompleted = AddressOf Me.OnSecurityFunctionListOperationCompleted
            End If
            ' Two boxed values, iID then strDealerCode, in the same order as the blocking
            ' SecurityFunctionList signature.
            Me.InvokeAsync("SecurityFunctionList", New Object() {iID, strDealerCode}, Me.SecurityFunctionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSecurityFunctionListOperationCompleted(ByVal arg As Object)
            ' The handler field is checked when the reply arrives, not when the call starts. A
            ' handler attached after the call began but before completion still gets the result,
            ' and one removed in between does not.
            If (Not (Me.SecurityFunctionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SecurityFunctionListCompleted(Me, New SecurityFunctionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The DataSet parameter is written into the request through the DataSet's own XML
        ''' serialization, which includes its schema along with the data. The request therefore
        ''' grows with both the row count and the number of tables and columns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SecurityGroupSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SecurityGroupSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            Dim results() As Object = Me.Invoke("SecurityGroupSave", New Object() {dsChanges, strDealerCode})
            ' The reply's Boolean arrives boxed in element 0 and is unboxed here. Under Option
            ' Strict Off, a Nothing element converts to False instead of throwing.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the three-argument overload with no caller token, so handlers see UserState
        ''' as Nothing.
        ''' </summary>
        Public Overloads Sub SecurityGroupSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SecurityGroupSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SecurityGroupSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SecurityGroupSaveOperationCompleted Is Nothing) Then
                Me.SecurityGroupSaveOperationCompleted = AddressOf Me.OnSecurityGroupSaveOperationCompleted
            End If
            ' dsChanges then strDealerCode, matching the order of the blocking SecurityGroupSave
            ' parameters.
            Me.InvokeAsync("SecurityGroupSave", New Object() {dsChanges, strDealerCode}, Me.SecurityGroupSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnSecurityGroupSaveOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, both the success and the failure of this save are discarded.
            If (Not (Me.SecurityGroupSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' When Error is set, Results carries no reply, so the handler must check Error
                ' before it reads the Boolean.
                RaiseEvent SecurityGroupSaveCompleted(Me, New SecurityGroupSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Requires cCalritroAuthenticationValue to be set, the same as the other _Secure methods.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SecurityGroupSave_Secure", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SecurityGroupSave_Secure(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' The DataSet travels in the body and the authentication value in the header of the
            ' same envelope, so the server receives both in one request.
            Dim results() As Object = Me.Invoke("SecurityGroupSave_Secure", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Overload without a caller token for the secure save. Its reply raises
        ''' SecurityGroupSave_SecureCompleted, not SecurityGroupSaveCompleted.
        ''' </summary>
        Public Overloads Sub SecurityGroupSave_SecureAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SecurityGroupSave_SecureAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SecurityGroupSave_SecureAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SecurityGroupSave_SecureOperationCompleted Is Nothing) Then
                Me.SecurityGroupSave_SecureOperationCompleted = AddressOf Me.OnSecurityGroupSave_SecureOperationCompleted
            End If
            ' The authentication header is read when this call is made, so changing
            ' cCalritroAuthenticationValue afterwards does not affect a call already started.
            Me.InvokeAsync("SecurityGroupSave_Secure", New Object() {dsChanges, strDealerCode}, Me.SecurityGroupSave_SecureOperationCompleted, userState)
        End Sub
        
        Private Sub OnSecurityGroupSave_SecureOperationCompleted(ByVal arg As Object)
            ' A subscriber is needed for the secure save's outcome to be seen at all. Without one,
            ' success and failure are both discarded.
            If (Not (Me.SecurityGroupSave_SecureCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled and Error are forwarded as received, so the handler can tell a
                ' cancelled secure save from a failed one.
                RaiseEvent SecurityGroupSave_SecureCompleted(Me, New SecurityGroupSave_SecureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameter names become the request's child element names, so this operation sends
        ''' iGroupID where the list operations above send iID. The server's parameter must use the
        ''' same name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SecurityGroupRightsList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SecurityGroupRightsList(ByVal iGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("SecurityGroupRightsList", New Object() {iGroupID, strDealerCode})
            ' results(0) is the DataSet from the reply, or Nothing when the reply carries none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with no caller token, leaving UserState Nothing in
        ''' SecurityGroupRightsListCompleted.
        ''' </summary>
        Public Overloads Sub SecurityGroupRightsListAsync(ByVal iGroupID As Integer, ByVal strDealerCode As String)
            Me.SecurityGroupRightsListAsync(iGroupID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SecurityGroupRightsListAsync(ByVal iGroupID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Filled on first use and reused for every later rights-list request on this proxy.
            If (Me.SecurityGroupRightsListOperationCompleted Is Nothing) Then
                Me.SecurityGroupRightsListOperationCompleted = AddressOf Me.OnSecurityGroupRightsListOperationCompleted
            End If
            ' iGroupID goes first and strDealerCode second, mirroring the blocking signature so
            ' the values land in the right elements.
            Me.InvokeAsync("SecurityGroupRightsList", New Object() {iGroupID, strDealerCode}, Me.SecurityGroupRightsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSecurityGroupRightsListOperationCompleted(ByVal arg As Object)
            ' No handler means no event args are built and the rights list from the reply is
            ' dropped.
            If (Not (Me.SecurityGroupRightsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SecurityGroupRightsListCompleted(Me, New SecurityGroupRightsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The header attribute is attached to this method's metadata, and InvokeAsync looks up
        ''' that same metadata by name. Both the blocking and the async form of this operation
        ''' therefore send the header from cCalritroAuthenticationValue.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SecurityGroupRightsList_Secure", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SecurityGroupRightsList_Secure(ByVal iGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("SecurityGroupRightsList_Secure", New Object() {iGroupID, strDealerCode})
            ' Same conversion as the plain rights list: element 0 cast to DataSet, with Nothing
            ' passed through.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SecurityGroupRightsList_SecureAsync(ByVal iGroupID As Integer, ByVal strDealerCode As String)
            Me.SecurityGroupRightsList_SecureAsync(iGroupID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SecurityGroupRightsList_SecureAsync(ByVal iGroupID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Kept apart from the plain rights-list delegate so secure replies raise only the
            ' secure event.
            If (Me.SecurityGroupRightsList_SecureOperationCompleted Is Nothing) Then
                Me.SecurityGroupRightsList_SecureOperationCompleted = AddressOf Me.OnSecurityGroupRightsList_SecureOperationCompleted
            End If
            ' The name string must match the secure method exactly; the plain name would select
            ' the method without the header attribute.
            Me.InvokeAsync("SecurityGroupRightsList_Secure", New Object() {iGroupID, strDealerCode}, Me.SecurityGroupRightsList_SecureOperationCompleted, userState)
        End Sub
        
        Private Sub OnSecurityGroupRightsList_SecureOperationCompleted(ByVal arg As Object)
            ' Checked at completion, so a handler attached late still receives the secure rights
            ' list, and one removed before completion does not.
            If (Not (Me.SecurityGroupRightsList_SecureCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SecurityGroupRightsList_SecureCompleted(Me, New SecurityGroupRightsList_SecureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' iFunctionCategoryID is sent under its own parameter name as the request element, so the
        ''' server must expect that exact name for the category key.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SecurityFunctionCategoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SecurityFunctionCategoryList(ByVal iFunctionCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("SecurityFunctionCategoryList", New Object() {iFunctionCategoryID, strDealerCode})
            ' The DataSet comes from the reply's XML and is a new instance for the caller.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SecurityFunctionCategoryListAsync(ByVal iFunctionCategoryID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as userState, so overlapping category-list calls cannot be told apart
            ' in the handler.
            Me.SecurityFunctionCategoryListAsync(iFunctionCategoryID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SecurityFunctionCategoryListAsync(ByVal iFunctionCategoryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SecurityFunctionCategoryListOperationCompleted Is Nothing) Then
                Me.SecurityFunctionCategoryListOperationCompleted = AddressOf Me.OnSecurityFunctionCategoryListOperationCompleted
            End If
            ' iFunctionCategoryID then strDealerCode, in the blocking signature's order.
            Me.InvokeAsync("SecurityFunctionCategoryList", New Object() {iFunctionCategoryID, strDealerCode}, Me.SecurityFunctionCategoryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSecurityFunctionCategoryListOperationCompleted(ByVal arg As Object)
            ' No handler means the category list is dropped and no event args are created.
            If (Not (Me.SecurityFunctionCategoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SecurityFunctionCategoryListCompleted(Me, New SecurityFunctionCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SecurityFunctionCategoryList_Secure", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SecurityFunctionCategoryList_Secure(ByVal iFunctionCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same two values as the plain category list. The header attribute on this method adds
            ' the authentication value to the envelope.
            Dim results() As Object = Me.Invoke("SecurityFunctionCategoryList_Secure", New Object() {iFunctionCategoryID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SecurityFunctionCategoryList_SecureAsync(ByVal iFunctionCategoryID As Integer, ByVal strDealerCode As String)
            Me.SecurityFunctionCategoryList_SecureAsync(iFunctionCategoryID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SecurityFunctionCategoryList_SecureAsync(ByVal iFunctionCategoryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SecurityFunctionCategoryList_SecureOperationCompleted Is Nothing) Then
                ' Created once and reused for all secure category-list calls on this proxy
                ' instance.
                Me.SecurityFunctionCategoryList_SecureOperationCompleted = AddressOf Me.OnSecurityFunctionCategoryList_SecureOperationCompleted
            End If
            Me.InvokeAsync("SecurityFunctionCategoryList_Secure", New Object() {iFunctionCategoryID, strDealerCode}, Me.SecurityFunctionCategoryList_SecureOperationCompleted, userState)
        End Sub
        
        Private Sub OnSecurityFunctionCategoryList_SecureOperationCompleted(ByVal arg As Object)
            ' A subscriber must exist when the reply arrives, or the secure category list is
            ' discarded.
            If (Not (Me.SecurityFunctionCategoryList_SecureCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SecurityFunctionCategoryList_SecureCompleted(Me, New SecurityFunctionCategoryList_SecureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Saves group rights from a DataSet whose schema and data are both serialized into the
        ''' request body, in the same way as SecurityGroupSave.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SecurityGroupRightsSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SecurityGroupRightsSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            Dim results() As Object = Me.Invoke("SecurityGroupRightsSave", New Object() {dsChanges, strDealerCode})
            ' A Nothing element in the reply converts to False under Option Strict Off rather than
            ' raising an error.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub SecurityGroupRightsSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SecurityGroupRightsSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The rights-save delegate is filled lazily and reused, like every other completion field
        ''' here.
        ''' </summary>
        Public Overloads Sub SecurityGroupRightsSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SecurityGroupRightsSaveOperationCompleted Is Nothing) Then
                Me.SecurityGroupRightsSaveOperationCompleted = AddressOf Me.OnSecurityGroupRightsSaveOperationCompleted
            End If
            ' dsChanges then strDealerCode, matching the blocking SecurityGroupRightsSave
            ' parameters.
            Me.InvokeAsync("SecurityGroupRightsSave", New Object() {dsChanges, strDealerCode}, Me.SecurityGroupRightsSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnSecurityGroupRightsSaveOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the outcome of this rights save is discarded.
            If (Not (Me.SecurityGroupRightsSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SecurityGroupRightsSaveCompleted(Me, New SecurityGroupRightsSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The search takes a string name instead of an integer key, and both arguments are
        ''' strings. Swapping them in the array would still serialize without error and would send
        ''' the dealer code as the name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchUserGroups", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SearchUserGroups(ByVal strName As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' strName comes first, then strDealerCode, as in the signature. Nothing here checks
            ' for an empty or Nothing name before sending.
            Dim results() As Object = Me.Invoke("SearchUserGroups", New Object() {strName, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SearchUserGroupsAsync(ByVal strName As String, ByVal strDealerCode As String)
            Me.SearchUserGroupsAsync(strName, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passing a caller token lets the handler match each search result to the request that
        ''' produced it when several searches overlap.
        ''' </summary>
        Public Overloads Sub SearchUserGroupsAsync(ByVal strName As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SearchUserGroupsOperationCompleted Is Nothing) Then
                Me.SearchUserGroupsOperationCompleted = AddressOf Me.OnSearchUserGroupsOperationCompleted
            End If
            Me.InvokeAsync("SearchUserGroups", New Object() {strName, strDealerCode}, Me.SearchUserGroupsOperationCompleted, userState)
        End Sub
        
        Private Sub OnSearchUserGroupsOperationCompleted(ByVal arg As Object)
            ' Checked at completion. A search reply arriving with no handler attached is dropped.
            If (Not (Me.SearchUserGroupsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SearchUserGroupsCompleted(Me, New SearchUserGroupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Requires cCalritroAuthenticationValue to be set, the same as the other _Secure methods.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SecurityGroupRightsSave_Secure", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SecurityGroupRightsSave_Secure(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' Same request as SecurityGroupRightsSave, plus the authentication header declared on
            ' this method.
            Dim results() As Object = Me.Invoke("SecurityGroupRightsSave_Secure", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub SecurityGroupRightsSave_SecureAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SecurityGroupRightsSave_SecureAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Both secure-save async paths follow the plain pattern, but they keep their own delegate
        ''' field and event.
        ''' </summary>
        Public Overloads Sub SecurityGroupRightsSave_SecureAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SecurityGroupRightsSave_SecureOperationCompleted Is Nothing) Then
                Me.SecurityGroupRightsSave_SecureOperationCompleted = AddressOf Me.OnSecurityGroupRightsSave_SecureOperationCompleted
            End If
            ' The name string must match the secure method exactly so that the header attribute
            ' applies to this async request.
            Me.InvokeAsync("SecurityGroupRightsSave_Secure", New Object() {dsChanges, strDealerCode}, Me.SecurityGroupRightsSave_SecureOperationCompleted, userState)
        End Sub
        
        Private Sub OnSecurityGroupRightsSave_SecureOperationCompleted(ByVal arg As Object)
            ' With no secure-save subscriber attached, the result and any fault are both
            ' discarded.
            If (Not (Me.SecurityGroupRightsSave_SecureCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SecurityGroupRightsSave_SecureCompleted(Me, New SecurityGroupRightsSave_SecureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four parameters map to four child elements in the request, in declared order:
        ''' iEmployeeID, iFunctionID, iApplicationID, strDealerCode.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SecurityIsUserHavingFunctionPermission", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SecurityIsUserHavingFunctionPermission(ByVal iEmployeeID As Integer, ByVal iFunctionID As Integer, ByVal iApplicationID As Integer, ByVal strDealerCode As String) As Boolean
            ' The three integers share a type, so swapping two of them in this array would still
            ' serialize and would ask about the wrong combination. Keep the order identical to the
            ' signature.
            Dim results() As Object = Me.Invoke("SecurityIsUserHavingFunctionPermission", New Object() {iEmployeeID, iFunctionID, iApplicationID, strDealerCode})
            ' A boxed Boolean comes back in element 0. As with the save operations, a Nothing
            ' element converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState, so concurrent permission checks cannot be told apart
        ''' in the Completed handler.
        ''' </summary>
        Public Overloads Sub SecurityIsUserHavingFunctionPermissionAsync(ByVal iEmployeeID As Integer, ByVal iFunctionID As Integer, ByVal iApplicationID As Integer, ByVal strDealerCode As String)
            Me.SecurityIsUserHavingFunctionPermissionAsync(iEmployeeID, iFunctionID, iApplicationID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SecurityIsUserHavingFunctionPermissionAsync(ByVal iEmployeeID As Integer, ByVal iFunctionID As Integer, ByVal iApplicationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Created on the first async permission check and reused by every later one on this
            ' proxy.
            If (Me.SecurityIsUserHavingFunctionPermissionOperationCompleted Is Nothing) Then
                Me.SecurityIsUserHavingFunctionPermissionOperationCompleted = AddressOf Me.OnSecurityIsUserHavingFunctionPermissionOperationCompleted
            End If
            ' Same four-value order as the blocking call. A mismatch here would not be caught,
            ' because three of the values are Integer.
            Me.InvokeAsync("SecurityIsUserHavingFunctionPermission", New Object() {iEmployeeID, iFunctionID, iApplicationID, strDealerCode}, Me.SecurityIsUserHavingFunctionPermissionOperationCompleted, userState)
        End Sub
        
        Private Sub OnSecurityIsUserHavingFunctionPermissionOperationCompleted(ByVal arg As Object)
            ' The permission answer reaches callers only through the event, and only if a handler
            ' is attached when the reply arrives.
            If (Not (Me.SecurityIsUserHavingFunctionPermissionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are forwarded unchanged. When Error is set, the
                ' Boolean answer is absent and must not be read.
                RaiseEvent SecurityIsUserHavingFunctionPermissionCompleted(Me, New SecurityIsUserHavingFunctionPermissionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
