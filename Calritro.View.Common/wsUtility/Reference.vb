' Acts as a SOAP client proxy for a remote utility web service that lists, saves and fetches
' data-export commands, their parameters and lookup values, and changes a password. Each operation
' comes in three forms. The blocking form calls Invoke and casts the first result element to a
' typed wrapper. One async overload forwards to the other with no user state, and that one calls
' InvokeAsync with a cached callback that raises a matching Completed event. The constructor reads
' the endpoint from application settings. The shadowed Url and UseDefaultCredentials properties
' share a flag, so default credentials that were switched on automatically for a localhost
' endpoint are dropped when the endpoint moves off localhost. Every call carries an Authentication
' object, whose user name, password and dealer code travel inside the request body.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsUtility
    
    ''' <summary>
    ''' The binding attribute and the per-method document/literal, wrapped attributes fix the SOAP
    ''' action names and element namespaces sent on the wire, so renaming a method or parameter here
    ''' does not change what the service receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="wsUtilitySoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class wsUtility
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these callback fields is Nothing until the first async call of its operation
        ''' creates it, and then it is reused for every later async call of that operation.
        ''' </summary>
        Private ExportDataCommandListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ExportDataParamListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ExportDataParamSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ExportDataParamTypeListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ExportDataCommandSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ExportedDataGetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ExportedDataGetCompressedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ExportDataLookupListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ChangePasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Is False only when the constructor itself turned on default credentials for a local
        ''' endpoint; any assignment through the shadowed UseDefaultCredentials property sets it to
        ''' True, which stops the Url setter from touching credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor runs first, so the base Url is still Nothing when the shadowed
            ' Url setter below checks it; IsLocalFileSystemWebService then returns False and the
            ' credential-reset branch is skipped.
            MyBase.New
            Me.Url = My.MySettings.Default.Calritro_View_Common_wsUtility_wsUtility
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Assigning UseDefaultCredentials through the shadowed property on the line above
                ' sets the flag to True, so it must be reset to False afterwards to mark the
                ' credentials as automatic; swapping these two lines would make them look
                ' explicitly chosen.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the flag is True, so later Url changes never clear
                ' UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Declared Shadows, not Overrides, so this logic runs only when the object is used through
        ''' this class type; code holding a base-class reference sets the base Url directly.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the old URL is local, the credentials were set
                ' automatically, and the new URL is not local. Going from localhost:8080 to a
                ' remote host clears default credentials, while going from localhost:8080 to
                ' localhost:9000 keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base value is replaced only after the check, because the check has to read
                ' the old URL from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Marking the choice as explicit means a later Url change will not override it,
                ' whatever value was set.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event ExportDataCommandListCompleted As ExportDataCommandListCompletedEventHandler
        
        '''<remarks/>
        Public Event ExportDataParamListCompleted As ExportDataParamListCompletedEventHandler
        
        '''<remarks/>
        Public Event ExportDataParamSelectCompleted As ExportDataParamSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event ExportDataParamTypeListCompleted As ExportDataParamTypeListCompletedEventHandler
        
        '''<remarks/>
        Public Event ExportDataCommandSaveCompleted As ExportDataCommandSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event ExportedDataGetCompleted As ExportedDataGetCompletedEventHandler
        
        '''<remarks/>
        Public Event ExportedDataGetCompressedCompleted As ExportedDataGetCompressedCompletedEventHandler
        
        '''<remarks/>
        Public Event ExportDataLookupListCompleted As ExportDataLookupListCompletedEventHandler
        
        '''<remarks/>
        Public Event ChangePasswordCompleted As ChangePasswordCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExportDataCommandList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportDataCommandList(ByVal EmployeeID As Integer, ByVal Credential As Authentication) As BusinessObjectOutOfExportDataCommand
            ' Invoke blocks until the service replies and throws on a SOAP fault or transport
            ' error. The object array must list arguments in the order of the method parameters,
            ' and results(0) holds the deserialized return element.
            Dim results() As Object = Me.Invoke("ExportDataCommandList", New Object() {EmployeeID, Credential})
            Return CType(results(0),BusinessObjectOutOfExportDataCommand)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExportDataCommandListAsync(ByVal EmployeeID As Integer, ByVal Credential As Authentication)
            ' Passing Nothing as user state means the call cannot be singled out later by
            ' CancelAsync with a specific state object.
            Me.ExportDataCommandListAsync(EmployeeID, Credential, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExportDataCommandListAsync(ByVal EmployeeID As Integer, ByVal Credential As Authentication, ByVal userState As Object)
            ' The delegate is built once and reused, so repeated async calls do not allocate a new
            ' callback each time.
            If (Me.ExportDataCommandListOperationCompleted Is Nothing) Then
                Me.ExportDataCommandListOperationCompleted = AddressOf Me.OnExportDataCommandListOperationCompleted
            End If
            ' InvokeAsync returns at once; when the request finishes, the base class calls the
            ' cached callback with an InvokeCompletedEventArgs carrying results, error, cancel
            ' flag and the caller's user state.
            Me.InvokeAsync("ExportDataCommandList", New Object() {EmployeeID, Credential}, Me.ExportDataCommandListOperationCompleted, userState)
        End Sub
        
        Private Sub OnExportDataCommandListOperationCompleted(ByVal arg As Object)
            ' ExportDataCommandListCompletedEvent is the event's implicit backing field; testing
            ' it skips building event arguments when no handler is attached. Errors are never
            ' thrown here and reach handlers only through the Error value in the event arguments.
            If (Not (Me.ExportDataCommandListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExportDataCommandListCompleted(Me, New ExportDataCommandListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExportDataParamList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportDataParamList(ByVal Credential As Authentication) As BusinessObjectOutOfExportDataParam
            ' Sends only the credential, so the request wrapper holds a single Authentication
            ' element.
            Dim results() As Object = Me.Invoke("ExportDataParamList", New Object() {Credential})
            Return CType(results(0),BusinessObjectOutOfExportDataParam)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExportDataParamListAsync(ByVal Credential As Authentication)
            ' Forwards with Nothing as user state, like the other parameterless async overloads.
            Me.ExportDataParamListAsync(Credential, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExportDataParamListAsync(ByVal Credential As Authentication, ByVal userState As Object)
            If (Me.ExportDataParamListOperationCompleted Is Nothing) Then
                Me.ExportDataParamListOperationCompleted = AddressOf Me.OnExportDataParamListOperationCompleted
            End If
            ' Uses the same lazily created callback pattern as ExportDataCommandListAsync, keyed
            ' to this operation's own field.
            Me.InvokeAsync("ExportDataParamList", New Object() {Credential}, Me.ExportDataParamListOperationCompleted, userState)
        End Sub
        
        Private Sub OnExportDataParamListOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler exists; results are passed through uncast,
            ' and the typed arguments class reads them.
            If (Not (Me.ExportDataParamListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExportDataParamListCompleted(Me, New ExportDataParamListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExportDataParamSelect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportDataParamSelect(ByVal CommandID As Integer, ByVal Credential As Authentication) As BusinessObjectOutOfExportDataParam
            ' Returns the same wrapper type as ExportDataParamList, but the request is narrowed by
            ' CommandID, which is sent before the credential.
            Dim results() As Object = Me.Invoke("ExportDataParamSelect", New Object() {CommandID, Credential})
            Return CType(results(0),BusinessObjectOutOfExportDataParam)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExportDataParamSelectAsync(ByVal CommandID As Integer, ByVal Credential As Authentication)
            Me.ExportDataParamSelectAsync(CommandID, Credential, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExportDataParamSelectAsync(ByVal CommandID As Integer, ByVal Credential As Authentication, ByVal userState As Object)
            If (Me.ExportDataParamSelectOperationCompleted Is Nothing) Then
                Me.ExportDataParamSelectOperationCompleted = AddressOf Me.OnExportDataParamSelectOperationCompleted
            End If
            ' The argument array order (CommandID, then Credential) must match the synchronous
            ' call so both forms produce the same request.
            Me.InvokeAsync("ExportDataParamSelect", New Object() {CommandID, Credential}, Me.ExportDataParamSelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnExportDataParamSelectOperationCompleted(ByVal arg As Object)
            ' Forwards Results, Error, Cancelled and UserState unchanged to the typed event
            ' arguments.
            If (Not (Me.ExportDataParamSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExportDataParamSelectCompleted(Me, New ExportDataParamSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExportDataParamTypeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportDataParamTypeList(ByVal Credential As Authentication) As BusinessObjectOutOfExportDataParamType
            ' Like ExportDataParamList, this sends only the credential but is returned as a
            ' parameter-type wrapper.
            Dim results() As Object = Me.Invoke("ExportDataParamTypeList", New Object() {Credential})
            Return CType(results(0),BusinessObjectOutOfExportDataParamType)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExportDataParamTypeListAsync(ByVal Credential As Authentication)
            Me.ExportDataParamTypeListAsync(Credential, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExportDataParamTypeListAsync(ByVal Credential As Authentication, ByVal userState As Object)
            If (Me.ExportDataParamTypeListOperationCompleted Is Nothing) Then
                Me.ExportDataParamTypeListOperationCompleted = AddressOf Me.OnExportDataParamTypeListOperationCompleted
            End If
            ' Completion is routed through OnExportDataParamTypeListOperationCompleted via the
            ' cached delegate.
            Me.InvokeAsync("ExportDataParamTypeList", New Object() {Credential}, Me.ExportDataParamTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnExportDataParamTypeListOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached, so results of an unobserved async
            ' call are discarded.
            If (Not (Me.ExportDataParamTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExportDataParamTypeListCompleted(Me, New ExportDataParamTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExportDataCommandSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportDataCommandSave(ByVal DataCommand As ExportDataCommand, ByVal Credential As Authentication) As BusinessObjectOutOfInt32
            ' Sends a whole ExportDataCommand object, which is serialized as a child element of
            ' the request; the reply is an Int32 wrapper rather than a command.
            Dim results() As Object = Me.Invoke("ExportDataCommandSave", New Object() {DataCommand, Credential})
            Return CType(results(0),BusinessObjectOutOfInt32)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExportDataCommandSaveAsync(ByVal DataCommand As ExportDataCommand, ByVal Credential As Authentication)
            Me.ExportDataCommandSaveAsync(DataCommand, Credential, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExportDataCommandSaveAsync(ByVal DataCommand As ExportDataCommand, ByVal Credential As Authentication, ByVal userState As Object)
            If (Me.ExportDataCommandSaveOperationCompleted Is Nothing) Then
                Me.ExportDataCommandSaveOperationCompleted = AddressOf Me.OnExportDataCommandSaveOperationCompleted
            End If
            ' DataCommand is serialized when InvokeAsync builds the request, so the object the
            ' caller holds is not mutated by the service response.
            Me.InvokeAsync("ExportDataCommandSave", New Object() {DataCommand, Credential}, Me.ExportDataCommandSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnExportDataCommandSaveOperationCompleted(ByVal arg As Object)
            ' Handlers must check the Error value in the event arguments before reading the
            ' result.
            If (Not (Me.ExportDataCommandSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExportDataCommandSaveCompleted(Me, New ExportDataCommandSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExportedDataGet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportedDataGet(ByVal DataCommand As ExportDataCommand, ByVal Credential As Authentication) As BusinessObjectOutOfExportDataDetail
            ' Takes the same arguments as ExportDataCommandSave but returns export detail rather
            ' than an Int32 wrapper.
            Dim results() As Object = Me.Invoke("ExportedDataGet", New Object() {DataCommand, Credential})
            Return CType(results(0),BusinessObjectOutOfExportDataDetail)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExportedDataGetAsync(ByVal DataCommand As ExportDataCommand, ByVal Credential As Authentication)
            Me.ExportedDataGetAsync(DataCommand, Credential, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExportedDataGetAsync(ByVal DataCommand As ExportDataCommand, ByVal Credential As Authentication, ByVal userState As Object)
            If (Me.ExportedDataGetOperationCompleted Is Nothing) Then
                Me.ExportedDataGetOperationCompleted = AddressOf Me.OnExportedDataGetOperationCompleted
            End If
            ' Shares no state with the compressed variant; each has its own callback field and
            ' event.
            Me.InvokeAsync("ExportedDataGet", New Object() {DataCommand, Credential}, Me.ExportedDataGetOperationCompleted, userState)
        End Sub
        
        Private Sub OnExportedDataGetOperationCompleted(ByVal arg As Object)
            If (Not (Me.ExportedDataGetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExportedDataGetCompleted(Me, New ExportedDataGetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExportedDataGetCompressed", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportedDataGetCompressed(ByVal DataCommand As ExportDataCommand, ByVal Credential As Authentication) As BusinessObjectOutOfExportDataDetail
            ' Has the same parameters and return type as ExportedDataGet and differs only in the
            ' SOAP action and operation name, so how the payload differs is decided by the
            ' service.
            Dim results() As Object = Me.Invoke("ExportedDataGetCompressed", New Object() {DataCommand, Credential})
            Return CType(results(0),BusinessObjectOutOfExportDataDetail)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExportedDataGetCompressedAsync(ByVal DataCommand As ExportDataCommand, ByVal Credential As Authentication)
            Me.ExportedDataGetCompressedAsync(DataCommand, Credential, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExportedDataGetCompressedAsync(ByVal DataCommand As ExportDataCommand, ByVal Credential As Authentication, ByVal userState As Object)
            If (Me.ExportedDataGetCompressedOperationCompleted Is Nothing) Then
                Me.ExportedDataGetCompressedOperationCompleted = AddressOf Me.OnExportedDataGetCompressedOperationCompleted
            End If
            ' Completion goes through OnExportedDataGetCompressedOperationCompleted, never the
            ' uncompressed handler, even though both return the same type.
            Me.InvokeAsync("ExportedDataGetCompressed", New Object() {DataCommand, Credential}, Me.ExportedDataGetCompressedOperationCompleted, userState)
        End Sub
        
        Private Sub OnExportedDataGetCompressedOperationCompleted(ByVal arg As Object)
            ' The uncompressed and compressed events are separate, so subscribing to one does not
            ' receive replies to the other.
            If (Not (Me.ExportedDataGetCompressedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExportedDataGetCompressedCompleted(Me, New ExportedDataGetCompressedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExportDataLookupList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportDataLookupList(ByVal DataTypeID As Integer, ByVal Credential As Authentication) As BusinessObjectOutOfExportDataLookup
            ' DataTypeID is sent ahead of the credential and selects which lookup values the
            ' service returns.
            Dim results() As Object = Me.Invoke("ExportDataLookupList", New Object() {DataTypeID, Credential})
            Return CType(results(0),BusinessObjectOutOfExportDataLookup)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExportDataLookupListAsync(ByVal DataTypeID As Integer, ByVal Credential As Authentication)
            Me.ExportDataLookupListAsync(DataTypeID, Credential, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExportDataLookupListAsync(ByVal DataTypeID As Integer, ByVal Credential As Authentication, ByVal userState As Object)
            If (Me.ExportDataLookupListOperationCompleted Is Nothing) Then
                Me.ExportDataLookupListOperationCompleted = AddressOf Me.OnExportDataLookupListOperationCompleted
            End If
            ' The argument order here mirrors ExportDataLookupList so both forms send identical
            ' requests.
            Me.InvokeAsync("ExportDataLookupList", New Object() {DataTypeID, Credential}, Me.ExportDataLookupListOperationCompleted, userState)
        End Sub
        
        Private Sub OnExportDataLookupListOperationCompleted(ByVal arg As Object)
            ' Casts the callback argument to InvokeCompletedEventArgs, which is the type
            ' InvokeAsync supplies to completion callbacks.
            If (Not (Me.ExportDataLookupListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExportDataLookupListCompleted(Me, New ExportDataLookupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ChangePassword", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChangePassword(ByVal newPassword As String, ByVal credential As Authentication, ByVal networkIntegDetail As NetworkIntegDetail) As BusinessObjectOutOfInt32
            ' Sends the new password as a plain string element next to the existing credential and
            ' the network integration detail, in that order; the reply is an Int32 wrapper.
            Dim results() As Object = Me.Invoke("ChangePassword", New Object() {newPassword, credential, networkIntegDetail})
            Return CType(results(0),BusinessObjectOutOfInt32)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ChangePasswordAsync(ByVal newPassword As String, ByVal credential As Authentication, ByVal networkIntegDetail As NetworkIntegDetail)
            Me.ChangePasswordAsync(newPassword, credential, networkIntegDetail, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ChangePasswordAsync(ByVal newPassword As String, ByVal credential As Authentication, ByVal networkIntegDetail As NetworkIntegDetail, ByVal userState As Object)
            If (Me.ChangePasswordOperationCompleted Is Nothing) Then
                Me.ChangePasswordOperationCompleted = AddressOf Me.OnChangePasswordOperationCompleted
            End If
            ' All three values are captured in the argument array at call time, so changing the
            ' caller's objects afterwards does not alter the queued request.
            Me.InvokeAsync("ChangePassword", New Object() {newPassword, credential, networkIntegDetail}, Me.ChangePasswordOperationCompleted, userState)
        End Sub
        
        Private Sub OnChangePasswordOperationCompleted(ByVal arg As Object)
            ' As with the other operations, failure is reported only through the Error value in
            ' the event arguments.
            If (Not (Me.ChangePasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ChangePasswordCompleted(Me, New ChangePasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending async call started with the same userState object; calls made
            ' through the overloads without a user state pass Nothing.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing URL returns False before the Uri constructor runs, which keeps the
            ' constructor and Url setter from failing when the base Url is not set yet.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws for a relative or malformed URL, so an invalid setting
            ' fails in the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Authentication
        
        ''' <summary>
        ''' These fields back the three public properties, which XmlSerializer writes as child
        ''' elements of the credential argument in every request.
        ''' </summary>
        Private userNameField As String
        
        Private passwordField As String
        
        Private dealerCodeField As String
        
        '''<remarks/>
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DealerCode() As String
            Get
                Return Me.dealerCodeField
            End Get
            Set
                Me.dealerCodeField = value
            End Set
        End Property
    End Class
    
End Namespace
