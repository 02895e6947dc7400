' Calls a SOAP web service over HTTP for import-field lists, field mappings, field configurations,
' audit saves, employee searches and reference data, and defines the XML-serializable classes for
' credentials and results. Each operation has a blocking method and two async overloads. The
' blocking method calls Invoke and casts the first result. The async overloads call InvokeAsync
' with a cached callback that turns the base completion arguments into an event for that
' operation. The constructor reads the endpoint from application settings, and the shadowed Url
' and UseDefaultCredentials properties share one flag that decides whether default credentials are
' dropped when the endpoint moves off a local host. Every operation except InitializeService takes
' an Authentication object that travels in the request body.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsReference
    
    ''' <summary>
    ''' Client proxy over SoapHttpClientProtocol, so timeouts, proxy settings and the HTTP and SOAP
    ''' transport all come from the base class. The binding attribute names the SOAP binding that
    ''' the per-method attributes below rely on.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="wsReferenceSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class wsReference
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of the eight OperationCompleted fields starts as Nothing and is filled the first
        ''' time its async method runs. Later async calls for the same operation reuse that one
        ''' delegate instead of allocating a new one.
        ''' </summary>
        Private InitializeServiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ImportFieldListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ImportFieldMappingSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ImportFieldConfigurationListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ImportFieldConfigurationSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ImportFieldAuditSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SearchEmployeeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetReferenceDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once a caller has set UseDefaultCredentials, or when the starting endpoint is not
        ''' local. The Url setter reads it to decide whether it may turn default credentials off by
        ''' itself.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' This assignment goes through the shadowed Url setter. The base Url is not yet a
            ' local address at this point, so the setter only stores the value.
            Me.Url = My.MySettings.Default.Calritro_View_Common_wsReference_wsReference
            ' For a local endpoint, default credentials are switched on without counting as the
            ' caller's own choice. A later move to a non-local URL can then switch them off again.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Must follow the line above, because the shadowed UseDefaultCredentials setter
                ' has just set the flag to true. Without this reset, the Url setter would never
                ' drop the credentials when the endpoint leaves the local host.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local starting endpoint counts as an explicit choice, so later Url changes
                ' never alter UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that changing the endpoint can also adjust
        ''' UseDefaultCredentials. Code that holds this object through a base-class reference skips
        ''' this logic.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current URL is local, the caller never set
                ' credentials, and the new URL is not local. Example: moving from localhost on
                ' port 8080 to a remote host turns default credentials off, while moving between
                ' two local ports leaves them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes to the base property directly, so the flag stays false and a later
                    ' return to a local URL and back is handled the same way.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new value is stored only after the check above, because that check compares
                ' against the old base URL.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment here, even of the current value, marks the choice as explicit. After
        ''' that, the Url setter no longer touches the credentials.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each event fires only for calls started with the matching async method. The blocking
        ''' methods return their result directly and never raise these events.
        ''' </summary>
        Public Event InitializeServiceCompleted As InitializeServiceCompletedEventHandler
        
        Public Event ImportFieldListCompleted As ImportFieldListCompletedEventHandler
        
        Public Event ImportFieldMappingSelectCompleted As ImportFieldMappingSelectCompletedEventHandler
        
        Public Event ImportFieldConfigurationListCompleted As ImportFieldConfigurationListCompletedEventHandler
        
        Public Event ImportFieldConfigurationSaveCompleted As ImportFieldConfigurationSaveCompletedEventHandler
        
        Public Event ImportFieldAuditSaveCompleted As ImportFieldAuditSaveCompletedEventHandler
        
        Public Event SearchEmployeeCompleted As SearchEmployeeCompletedEventHandler
        
        Public Event GetReferenceDataCompleted As GetReferenceDataCompletedEventHandler
        
        ''' <summary>
        ''' The action and namespaces in this attribute, with literal use and wrapped parameters,
        ''' shape the SOAP envelope. They must stay in line with what the service expects, or it
        ''' will not recognise the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InitializeService", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InitializeService() As Boolean
            ' Invoke finds the SOAP metadata by this method name string, so the string must match
            ' the name of the attributed method. An empty array is passed because the operation
            ' takes no parameters.
            Dim results() As Object = Me.Invoke("InitializeService", New Object(-1) {})
            ' The response's return value is the first element of the results array. A fault from
            ' the service surfaces as an exception from Invoke before this cast runs.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as user state. Such a call can only be cancelled by calling CancelAsync
        ''' with Nothing, and a second pending call with the same state can clash with it.
        ''' </summary>
        Public Overloads Sub InitializeServiceAsync()
            Me.InitializeServiceAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' The base InvokeAsync runs the callback through a SendOrPostCallback. In a UI
        ''' application, completion is therefore posted back to the context that started the call.
        ''' </summary>
        Public Overloads Sub InitializeServiceAsync(ByVal userState As Object)
            ' Lazy set-up of the shared callback. The check-then-assign step is not synchronised,
            ' so two threads may each create an equal delegate, and either one works.
            If (Me.InitializeServiceOperationCompleted Is Nothing) Then
                Me.InitializeServiceOperationCompleted = AddressOf Me.OnInitializeServiceOperationCompleted
            End If
            ' The same operation name and argument layout as the blocking call. The userState is
            ' the key that CancelAsync uses to find this call.
            Me.InvokeAsync("InitializeService", New Object(-1) {}, Me.InitializeServiceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler that the base class calls with an InvokeCompletedEventArgs holding
        ''' the results, any error, the cancellation flag and the user state.
        ''' </summary>
        Private Sub OnInitializeServiceOperationCompleted(ByVal arg As Object)
            ' InitializeServiceCompletedEvent is the hidden field that backs the event. Checking
            ' it skips the cast and allocation when no handler is attached.
            If (Not (Me.InitializeServiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array is passed through together with the error and cancel flag.
                ' If the call failed or was cancelled, handlers should look at those before using
                ' any result.
                RaiseEvent InitializeServiceCompleted(Me, New InitializeServiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both the data type code and the credential are sent as wrapped parameters under the
        ''' service namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ImportFieldList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportFieldList(ByVal DataType As Integer, ByVal Credential As Authentication) As BusinessObjectOutOfImportField
            ' The order of the argument array must match the declared parameter order, DataType
            ' and then Credential, because the serializer maps the values by position.
            Dim results() As Object = Me.Invoke("ImportFieldList", New Object() {DataType, Credential})
            Return CType(results(0),BusinessObjectOutOfImportField)
        End Function
        
        Public Overloads Sub ImportFieldListAsync(ByVal DataType As Integer, ByVal Credential As Authentication)
            Me.ImportFieldListAsync(DataType, Credential, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same pattern as the other async methods: the callback is cached, and the DataType
        ''' and Credential arguments are passed in the same order as in the blocking call.
        ''' </summary>
        Public Overloads Sub ImportFieldListAsync(ByVal DataType As Integer, ByVal Credential As Authentication, ByVal userState As Object)
            If (Me.ImportFieldListOperationCompleted Is Nothing) Then
                Me.ImportFieldListOperationCompleted = AddressOf Me.OnImportFieldListOperationCompleted
            End If
            Me.InvokeAsync("ImportFieldList", New Object() {DataType, Credential}, Me.ImportFieldListOperationCompleted, userState)
        End Sub
        
        Private Sub OnImportFieldListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ImportFieldListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ImportFieldListCompleted(Me, New ImportFieldListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the same result type as ImportFieldList, but takes a configuration identifier
        ''' instead of a data type code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ImportFieldMappingSelect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportFieldMappingSelect(ByVal ConfigurationID As Integer, ByVal Credential As Authentication) As BusinessObjectOutOfImportField
            Dim results() As Object = Me.Invoke("ImportFieldMappingSelect", New Object() {ConfigurationID, Credential})
            Return CType(results(0),BusinessObjectOutOfImportField)
        End Function
        
        Public Overloads Sub ImportFieldMappingSelectAsync(ByVal ConfigurationID As Integer, ByVal Credential As Authentication)
            Me.ImportFieldMappingSelectAsync(ConfigurationID, Credential, Nothing)
        End Sub
        
        Public Overloads Sub ImportFieldMappingSelectAsync(ByVal ConfigurationID As Integer, ByVal Credential As Authentication, ByVal userState As Object)
            If (Me.ImportFieldMappingSelectOperationCompleted Is Nothing) Then
                Me.ImportFieldMappingSelectOperationCompleted = AddressOf Me.OnImportFieldMappingSelectOperationCompleted
            End If
            Me.InvokeAsync("ImportFieldMappingSelect", New Object() {ConfigurationID, Credential}, Me.ImportFieldMappingSelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnImportFieldMappingSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.ImportFieldMappingSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ImportFieldMappingSelectCompleted(Me, New ImportFieldMappingSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists the stored configurations for a data type code. The result type is a configuration
        ''' envelope, which differs from the field envelope returned by the two calls above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ImportFieldConfigurationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportFieldConfigurationList(ByVal DataType As Integer, ByVal Credential As Authentication) As BusinessObjectOutOfImportFieldConfiguration
            Dim results() As Object = Me.Invoke("ImportFieldConfigurationList", New Object() {DataType, Credential})
            Return CType(results(0),BusinessObjectOutOfImportFieldConfiguration)
        End Function
        
        Public Overloads Sub ImportFieldConfigurationListAsync(ByVal DataType As Integer, ByVal Credential As Authentication)
            Me.ImportFieldConfigurationListAsync(DataType, Credential, Nothing)
        End Sub
        
        Public Overloads Sub ImportFieldConfigurationListAsync(ByVal DataType As Integer, ByVal Credential As Authentication, ByVal userState As Object)
            If (Me.ImportFieldConfigurationListOperationCompleted Is Nothing) Then
                Me.ImportFieldConfigurationListOperationCompleted = AddressOf Me.OnImportFieldConfigurationListOperationCompleted
            End If
            Me.InvokeAsync("ImportFieldConfigurationList", New Object() {DataType, Credential}, Me.ImportFieldConfigurationListOperationCompleted, userState)
        End Sub
        
        Private Sub OnImportFieldConfigurationListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ImportFieldConfigurationListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ImportFieldConfigurationListCompleted(Me, New ImportFieldConfigurationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole ImportFieldConfiguration object and gets back an envelope around an Int32.
        ''' What that number means is decided by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ImportFieldConfigurationSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportFieldConfigurationSave(ByVal Configuration As ImportFieldConfiguration, ByVal Credential As Authentication) As BusinessObjectOutOfInt32
            Dim results() As Object = Me.Invoke("ImportFieldConfigurationSave", New Object() {Configuration, Credential})
            Return CType(results(0),BusinessObjectOutOfInt32)
        End Function
        
        Public Overloads Sub ImportFieldConfigurationSaveAsync(ByVal Configuration As ImportFieldConfiguration, ByVal Credential As Authentication)
            Me.ImportFieldConfigurationSaveAsync(Configuration, Credential, Nothing)
        End Sub
        
        Public Overloads Sub ImportFieldConfigurationSaveAsync(ByVal Configuration As ImportFieldConfiguration, ByVal Credential As Authentication, ByVal userState As Object)
            If (Me.ImportFieldConfigurationSaveOperationCompleted Is Nothing) Then
                Me.ImportFieldConfigurationSaveOperationCompleted = AddressOf Me.OnImportFieldConfigurationSaveOperationCompleted
            End If
            Me.InvokeAsync("ImportFieldConfigurationSave", New Object() {Configuration, Credential}, Me.ImportFieldConfigurationSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnImportFieldConfigurationSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ImportFieldConfigurationSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ImportFieldConfigurationSaveCompleted(Me, New ImportFieldConfigurationSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends an ImportAuditDetail in the request, under the parameter name audit. Only the
        ''' parameter name differs from the configuration save above, since both return an Int32
        ''' envelope.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ImportFieldAuditSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportFieldAuditSave(ByVal audit As ImportAuditDetail, ByVal Credential As Authentication) As BusinessObjectOutOfInt32
            Dim results() As Object = Me.Invoke("ImportFieldAuditSave", New Object() {audit, Credential})
            Return CType(results(0),BusinessObjectOutOfInt32)
        End Function
        
        Public Overloads Sub ImportFieldAuditSaveAsync(ByVal audit As ImportAuditDetail, ByVal Credential As Authentication)
            Me.ImportFieldAuditSaveAsync(audit, Credential, Nothing)
        End Sub
        
        Public Overloads Sub ImportFieldAuditSaveAsync(ByVal audit As ImportAuditDetail, ByVal Credential As Authentication, ByVal userState As Object)
            If (Me.ImportFieldAuditSaveOperationCompleted Is Nothing) Then
                Me.ImportFieldAuditSaveOperationCompleted = AddressOf Me.OnImportFieldAuditSaveOperationCompleted
            End If
            Me.InvokeAsync("ImportFieldAuditSave", New Object() {audit, Credential}, Me.ImportFieldAuditSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnImportFieldAuditSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ImportFieldAuditSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ImportFieldAuditSaveCompleted(Me, New ImportFieldAuditSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five parameters go out in this order: search text, field code, option code, active flag
        ''' and credential. The integer codes are passed to the service exactly as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SearchEmployee", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SearchEmployee(ByVal SearchValue As String, ByVal SearchField As Integer, ByVal SearchOpt As Integer, ByVal Active As Boolean, ByVal Credential As Authentication) As BusinessObjectOutOfEmployee
            ' Swapping SearchField and SearchOpt in this array would still compile, because both
            ' are Integer, but the service would receive the two values in each other's places.
            Dim results() As Object = Me.Invoke("SearchEmployee", New Object() {SearchValue, SearchField, SearchOpt, Active, Credential})
            Return CType(results(0),BusinessObjectOutOfEmployee)
        End Function
        
        Public Overloads Sub SearchEmployeeAsync(ByVal SearchValue As String, ByVal SearchField As Integer, ByVal SearchOpt As Integer, ByVal Active As Boolean, ByVal Credential As Authentication)
            Me.SearchEmployeeAsync(SearchValue, SearchField, SearchOpt, Active, Credential, Nothing)
        End Sub
        
        Public Overloads Sub SearchEmployeeAsync(ByVal SearchValue As String, ByVal SearchField As Integer, ByVal SearchOpt As Integer, ByVal Active As Boolean, ByVal Credential As Authentication, ByVal userState As Object)
            If (Me.SearchEmployeeOperationCompleted Is Nothing) Then
                Me.SearchEmployeeOperationCompleted = AddressOf Me.OnSearchEmployeeOperationCompleted
            End If
            Me.InvokeAsync("SearchEmployee", New Object() {SearchValue, SearchField, SearchOpt, Active, Credential}, Me.SearchEmployeeOperationCompleted, userState)
        End Sub
        
        Private Sub OnSearchEmployeeOperationCompleted(ByVal arg As Object)
            If (Not (Me.SearchEmployeeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SearchEmployeeCompleted(Me, New SearchEmployeeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DataTypes is an array, so one request can ask for several kinds of reference data, and
        ''' the answer comes back in one BusinessObjectList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetReferenceData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetReferenceData(ByVal DataTypes() As ReferenceDataType, ByVal Credential As Authentication) As BusinessObjectOutOfReferenceData
            ' The array is serialized as a single wrapped element. An array of length zero still
            ' sends the element, just with no items in it.
            Dim results() As Object = Me.Invoke("GetReferenceData", New Object() {DataTypes, Credential})
            Return CType(results(0),BusinessObjectOutOfReferenceData)
        End Function
        
        Public Overloads Sub GetReferenceDataAsync(ByVal DataTypes() As ReferenceDataType, ByVal Credential As Authentication)
            Me.GetReferenceDataAsync(DataTypes, Credential, Nothing)
        End Sub
        
        Public Overloads Sub GetReferenceDataAsync(ByVal DataTypes() As ReferenceDataType, ByVal Credential As Authentication, ByVal userState As Object)
            If (Me.GetReferenceDataOperationCompleted Is Nothing) Then
                Me.GetReferenceDataOperationCompleted = AddressOf Me.OnGetReferenceDataOperationCompleted
            End If
            Me.InvokeAsync("GetReferenceData", New Object() {DataTypes, Credential}, Me.GetReferenceDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetReferenceDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetReferenceDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetReferenceDataCompleted(Me, New GetReferenceDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base class, which cancels the pending async call started with this
        ''' userState. The matching Completed event then reports Cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL counts as local for the default-credentials rule. A URL counts as
        ''' local only when its host is localhost and its port is 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' String.Empty is compared with Is, which tests for the same string reference rather
            ' than equal text. A Nothing URL returns False before Uri parsing can throw.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws on a relative or malformed string. That exception reaches
            ' the constructor or the Url setter unhandled.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Only the host name is compared, ignoring case, so a numeric loopback address does
            ' not count. A default port also fails the check, so localhost on port 80 returns
            ' False while localhost on port 8080 returns True.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Credential object sent with every operation except InitializeService. The XmlSerializer
    ''' writes its three public properties as elements in the service namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Authentication
        
        ''' <summary>
        ''' All three values are plain strings, sent in the SOAP body as given. A property left as
        ''' Nothing is omitted from the XML.
        ''' </summary>
        Private userNameField As String
        
        Private passwordField As String
        
        Private dealerCodeField As String
        
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
            End Set
        End Property
        
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        Public Property DealerCode() As String
            Get
                Return Me.dealerCodeField
            End Get
            Set
                Me.dealerCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One row of reference data with a data type code, an identifier and a display name.
    ''' GetReferenceData returns these rows inside BusinessObjectOutOfReferenceData.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ReferenceData
        
        Private dataTypeField As Integer
        
        Private idField As Integer
        
        Private nameField As String
        
        Public Property DataType() As Integer
            Get
                Return Me.dataTypeField
            End Get
            Set
                Me.dataTypeField = value
            End Set
        End Property
        
        Public Property ID() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Result envelope for GetReferenceData. It carries an error flag, a status, a message and an
    ''' error code next to the returned list, and nothing in this class ties those fields together.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BusinessObjectOutOfReferenceData
        
        ''' <summary>
        ''' IsError and ErrorCode are value types, so when the response omits them they read as
        ''' False and zero rather than Nothing.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private statusField As String
        
        Private messageField As String
        
        ''' <summary>
        ''' Left as Nothing if the response has no list element. Callers should check for that
        ''' before looping over it.
        ''' </summary>
        Private businessObjectListField() As ReferenceData
        
        Private errorCodeField As Integer
        
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
            End Set
        End Property
        
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        Public Property BusinessObjectList() As ReferenceData()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        Public Property ErrorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One employee record with an integer identifier and first and last names, in the service
    ''' namespace. It is deserialized from the XML response, and its properties are plain get and
    ''' set wrappers over private fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Employee
        
        Private employeeIDField As Integer
        
        Private firstNameField As String
        
        Private lastNameField As String
        
        Public Property EmployeeID() As Integer
            Get
                Return Me.employeeIDField
            End Get
            Set
                Me.employeeIDField = value
            End Set
        End Property
        
        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
    End Class
    
End Namespace
