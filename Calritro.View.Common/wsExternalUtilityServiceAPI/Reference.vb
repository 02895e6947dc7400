' Calls a remote SOAP web service for email work and maps its XML payloads to classes. It has
' three operations: list email templates, insert one pending email, and insert an array of pending
' emails. Each operation has a blocking call built on Invoke and an async pair built on
' InvokeAsync. The async path sends completion through a delegate created on first use to a
' private handler, which wraps the InvokeCompletedEventArgs in a typed args object and raises a
' public event. The endpoint comes from application settings at construction. The shadowed Url and
' UseDefaultCredentials track whether the credential choice was made explicitly, so that leaving a
' localhost endpoint drops default credentials only if nobody chose them. The data classes cover
' three roles: Authentication, which goes out with every call; ModelBase, whose audit fields are
' shared by PendingEmail and EmailTemplate; and two result envelopes, each holding error fields
' and an array of records.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsExternalUtilityServiceAPI
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Web.Services.WebServiceBindingAttribute(Name:="ExternalUtilityServiceSoap", [Namespace]:="http://tempuri.org/"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ModelBase))> _
    Partial Public Class ExternalUtilityService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion delegate for EmailTemplateList async calls. It is created on the first
        ''' EmailTemplateListAsync call and reused by later calls, so every call of that operation
        ''' ends in the same handler.
        ''' </summary>
        Private EmailTemplateListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for EmailPendingInsert async calls, created lazily and reused in the
        ''' same way as the template-list delegate.
        ''' </summary>
        Private EmailPendingInsertOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for EmailPendingListInsert async calls, created lazily and reused in
        ''' the same way as the other two.
        ''' </summary>
        Private EmailPendingListInsertOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Becomes True once the credential choice is fixed, either by any assignment to
        ''' UseDefaultCredentials or by the constructor for a non-local URL. While it stays False,
        ''' the Url setter may switch default credentials off when the endpoint moves away from
        ''' localhost.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Sets the endpoint from settings first and then decides how credentials are handled,
        ''' because that decision depends on the URL just assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter. Its credential reset needs the
            ' previous base URL to be a localhost one, so here it mainly stores the settings
            ' value.
            Me.Url = Global.Calritro.View.Common.My.MySettings.Default.Calritro_View_Common_wsExternalUtilityServiceAPI_ExternalUtilityService
            ' Takes this branch for a URL whose host is localhost and whose port is 1024 or above,
            ' such as localhost on port 8080. Default credentials are turned on, but the flag
            ' stays False, so a later move to a remote URL can turn them off again.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Assigning the shadowed property sets the flag to True, so the next line must run
                ' after it to put the flag back to False.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a remote or low-port URL the flag is set to True right away, so later Url
                ' changes never touch UseDefaultCredentials unless the caller sets it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that changing the endpoint can also undo default credentials
        ''' that were switched on automatically.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three tests must pass. For example, the old URL is localhost on port 8080,
                ' the flag is False, and the new URL is a remote host on port 80; default
                ' credentials are then cleared. If any test fails, only the URL changes.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes to MyBase rather than Me, so the flag is not marked explicit and the
                    ' automatic state is kept.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Assigned after the check because the check reads the old value from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed so that any assignment by a caller, even of the value already in place, counts
        ''' as an explicit choice and stops the Url setter from overriding it.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Stores the value first, then records that it was chosen on purpose.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only by OnEmailTemplateListOperationCompleted after an EmailTemplateListAsync
        ''' call, never by the blocking EmailTemplateList.
        ''' </summary>
        Public Event EmailTemplateListCompleted As EmailTemplateListCompletedEventHandler
        
        ''' <summary>
        ''' Raised only after an EmailPendingInsertAsync call finishes, whether it succeeded, failed
        ''' or was cancelled.
        ''' </summary>
        Public Event EmailPendingInsertCompleted As EmailPendingInsertCompletedEventHandler
        
        ''' <summary>
        ''' Raised only after an EmailPendingListInsertAsync call finishes, whether it succeeded,
        ''' failed or was cancelled.
        ''' </summary>
        Public Event EmailPendingListInsertCompleted As EmailPendingListInsertCompletedEventHandler
        
        ''' <summary>
        ''' Blocks until the response arrives. Invoke serializes the argument array in order against
        ''' this method's parameters, and SOAP faults or transport errors are thrown to the caller
        ''' rather than returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EmailTemplateList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmailTemplateList(ByVal pAuthentication As Authentication) As BusinessObjectOutOfEmailTemplate
            ' The operation name passed here must match this method's name, because Invoke uses it
            ' to find the attributes above.
            Dim results() As Object = Me.Invoke("EmailTemplateList", New Object() {pAuthentication})
            ' The single return element comes back at index 0 and is cast to the result envelope
            ' type.
            Return CType(results(0),BusinessObjectOutOfEmailTemplate)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as the user state, so the call cannot be told
        ''' apart from other Nothing-state calls in the event or by CancelAsync.
        ''' </summary>
        Public Overloads Sub EmailTemplateListAsync(ByVal pAuthentication As Authentication)
            Me.EmailTemplateListAsync(pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged in the completed event and is the key that CancelAsync
        ''' uses to cancel this call.
        ''' </summary>
        Public Overloads Sub EmailTemplateListAsync(ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' Creates the delegate only once, so repeated calls do not allocate a new delegate
            ' each time.
            If (Me.EmailTemplateListOperationCompleted Is Nothing) Then
                Me.EmailTemplateListOperationCompleted = AddressOf Me.OnEmailTemplateListOperationCompleted
            End If
            ' Returns at once; the response is later sent to OnEmailTemplateListOperationCompleted
            ' through the cached delegate.
            Me.InvokeAsync("EmailTemplateList", New Object() {pAuthentication}, Me.EmailTemplateListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion from InvokeAsync. If no handler is attached, the outcome,
        ''' including any error, is dropped.
        ''' </summary>
        Private Sub OnEmailTemplateListOperationCompleted(ByVal arg As Object)
            ' EmailTemplateListCompletedEvent is the implicit backing field of the event; it is
            ' Nothing when no handler has subscribed.
            If (Not (Me.EmailTemplateListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results go into the args without being read, so an error or cancellation
                ' shows up only when a handler reads Result.
                RaiseEvent EmailTemplateListCompleted(Me, New EmailTemplateListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking insert of one pending email. The argument array keeps pSaveParams before
        ''' pAuthentication to match the parameter order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EmailPendingInsert", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmailPendingInsert(ByVal pSaveParams As PendingEmail, ByVal pAuthentication As Authentication) As BusinessObjectOutOfPendingEmail
            ' The array order here must match the parameter order, because Invoke serializes by
            ' position.
            Dim results() As Object = Me.Invoke("EmailPendingInsert", New Object() {pSaveParams, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfPendingEmail)
        End Function
        
        ''' <summary>
        ''' Overload with a Nothing user state, so this call cannot be singled out for cancellation.
        ''' </summary>
        Public Overloads Sub EmailPendingInsertAsync(ByVal pSaveParams As PendingEmail, ByVal pAuthentication As Authentication)
            Me.EmailPendingInsertAsync(pSaveParams, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate and user-state pattern as EmailTemplateListAsync, using the
        ''' pending-insert delegate field.
        ''' </summary>
        Public Overloads Sub EmailPendingInsertAsync(ByVal pSaveParams As PendingEmail, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.EmailPendingInsertOperationCompleted Is Nothing) Then
                Me.EmailPendingInsertOperationCompleted = AddressOf Me.OnEmailPendingInsertOperationCompleted
            End If
            ' Returns at once; completion arrives at OnEmailPendingInsertOperationCompleted.
            Me.InvokeAsync("EmailPendingInsert", New Object() {pSaveParams, pAuthentication}, Me.EmailPendingInsertOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs only the raise step when a subscriber exists, and casts arg to the
        ''' InvokeCompletedEventArgs that InvokeAsync supplies.
        ''' </summary>
        Private Sub OnEmailPendingInsertOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmailPendingInsertCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, cancellation and user state pass straight through; the Result of the args
                ' checks them before returning the envelope.
                RaiseEvent EmailPendingInsertCompleted(Me, New EmailPendingInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking insert of an array of pending emails in one request. It returns the same
        ''' envelope type as the single insert.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EmailPendingListInsert", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmailPendingListInsert(ByVal pSaveParams() As PendingEmail, ByVal pAuthentication As Authentication) As BusinessObjectOutOfPendingEmail
            ' The whole array is sent as one serialized argument. A Nothing array is passed to
            ' Invoke as it is.
            Dim results() As Object = Me.Invoke("EmailPendingListInsert", New Object() {pSaveParams, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfPendingEmail)
        End Function
        
        ''' <summary>
        ''' Overload with a Nothing user state for callers that will not cancel this call.
        ''' </summary>
        Public Overloads Sub EmailPendingListInsertAsync(ByVal pSaveParams() As PendingEmail, ByVal pAuthentication As Authentication)
            Me.EmailPendingListInsertAsync(pSaveParams, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy-delegate pattern as the other async methods, with its own delegate
        ''' field, so the three operations never share a handler.
        ''' </summary>
        Public Overloads Sub EmailPendingListInsertAsync(ByVal pSaveParams() As PendingEmail, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.EmailPendingListInsertOperationCompleted Is Nothing) Then
                Me.EmailPendingListInsertOperationCompleted = AddressOf Me.OnEmailPendingListInsertOperationCompleted
            End If
            ' Returns at once; completion arrives at OnEmailPendingListInsertOperationCompleted.
            Me.InvokeAsync("EmailPendingListInsert", New Object() {pSaveParams, pAuthentication}, Me.EmailPendingListInsertOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the list insert. It wraps the results in
        ''' EmailPendingListInsertCompletedEventArgs only when someone is listening.
        ''' </summary>
        Private Sub OnEmailPendingListInsertOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmailPendingListInsertCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmailPendingListInsertCompleted(Me, New EmailPendingListInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending async call whose userState matches the value given; calls started
        ''' with a Nothing state share that key.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL points to a local development server, judged only by its host name
        ''' and port.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing returns False before parsing, so an unset URL is treated as non-local.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' System.Uri throws on a relative or malformed string, so a bad settings value makes
            ' construction or the Url setter fail here.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Authentication
        
        ''' <summary>
        ''' Every field below is serialized under its property's name. Renaming a property changes
        ''' the XML element the service receives.
        ''' </summary>
        Private userNameField As String
        
        Private passwordField As String
        
        Private dealerCodeField As String
        
        Private passwordLevel2Field As String
        
        ''' <summary>
        ''' IsAuthenticated is a Boolean, so it is always serialized and is False unless set.
        ''' </summary>
        Private isAuthenticatedField As Boolean
        
        Private newPasswordField As String
        
        ''' <summary>
        ''' EmployeeID is an Integer, so it is always serialized and is 0 when never assigned.
        ''' </summary>
        Private employeeIDField As Integer
        
        Private appServerPathField As String
        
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
        
        Public Property PasswordLevel2() As String
            Get
                Return Me.passwordLevel2Field
            End Get
            Set
                Me.passwordLevel2Field = value
            End Set
        End Property
        
        Public Property IsAuthenticated() As Boolean
            Get
                Return Me.isAuthenticatedField
            End Get
            Set
                Me.isAuthenticatedField = value
            End Set
        End Property
        
        Public Property NewPassword() As String
            Get
                Return Me.newPasswordField
            End Get
            Set
                Me.newPasswordField = value
            End Set
        End Property
        
        Public Property EmployeeID() As Integer
            Get
                Return Me.employeeIDField
            End Get
            Set
                Me.employeeIDField = value
            End Set
        End Property
        
        Public Property AppServerPath() As String
            Get
                Return Me.appServerPathField
            End Get
            Set
                Me.appServerPathField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class BusinessObjectOutOfPendingEmail
        
        ''' <summary>
        ''' The result envelope for both pending-email operations: error fields plus the returned
        ''' records.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' After deserialization this holds Nothing when the response has no list element, so check
        ''' it before indexing.
        ''' </summary>
        Private businessObjectListField() As PendingEmail
        
        ''' <summary>
        ''' Comes from the service separately and is not computed from the array length, so the two
        ''' can differ.
        ''' </summary>
        Private actualRecordsCountField As Integer
        
        Private metaDataField As String
        
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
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
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        Public Property BusinessObjectList() As PendingEmail()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        Public Property ActualRecordsCount() As Integer
            Get
                Return Me.actualRecordsCountField
            End Get
            Set
                Me.actualRecordsCountField = value
            End Set
        End Property
        
        Public Property MetaData() As String
            Get
                Return Me.metaDataField
            End Get
            Set
                Me.metaDataField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class PendingEmail
        Inherits ModelBase
        
        ''' <summary>
        ''' PendingEmail adds its fields to the ModelBase audit fields and is serialized as a
        ''' derived type through the XmlInclude on ModelBase.
        ''' </summary>
        Private emailTypeIDField As Integer
        
        ''' <summary>
        ''' The property keeps the service's spelling because the element name comes from the
        ''' property name; changing the spelling breaks the mapping.
        ''' </summary>
        Private proccessingStatusIDField As Integer
        
        Private applicationIDField As Integer
        
        ''' <summary>
        ''' LangCode is a string and is Nothing until assigned.
        ''' </summary>
        Private langCodeField As String
        
        Private criteriaField As String
        
        Public Property EmailTypeID() As Integer
            Get
                Return Me.emailTypeIDField
            End Get
            Set
                Me.emailTypeIDField = value
            End Set
        End Property
        
        Public Property ProccessingStatusID() As Integer
            Get
                Return Me.proccessingStatusIDField
            End Get
            Set
                Me.proccessingStatusIDField = value
            End Set
        End Property
        
        Public Property ApplicationID() As Integer
            Get
                Return Me.applicationIDField
            End Get
            Set
                Me.applicationIDField = value
            End Set
        End Property
        
        Public Property LangCode() As String
            Get
                Return Me.langCodeField
            End Get
            Set
                Me.langCodeField = value
            End Set
        End Property
        
        Public Property Criteria() As String
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PendingEmail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EmailTemplate))>  _
    Partial Public MustInherit Class ModelBase
        
        ''' <summary>
        ''' ModelBase is MustInherit, so only PendingEmail and EmailTemplate instances travel. Its
        ''' XmlInclude attributes let the serializer write and read the derived type.
        ''' </summary>
        Private lastUpdatedDateField As Date
        
        ''' <summary>
        ''' Date fields default to Date.MinValue when not set, and that value is still serialized.
        ''' </summary>
        Private createdDateField As Date
        
        Private createdUserIDField As Integer
        
        Private lastUpdatedUserIDField As Integer
        
        ''' <summary>
        ''' ObjectIDField is a Long, like OwnerIDField, while the other ID fields are Integer.
        ''' </summary>
        Private objectIDField As Long
        
        Private typeIDField As Integer
        
        ''' <summary>
        ''' ModelType holds a nested ReferenceData object and is Nothing unless set or returned by
        ''' the service.
        ''' </summary>
        Private modelTypeField As ReferenceData
        
        Private objectStateField As ObjectState
        
        Private ownerIDField As Long
        
        Private ownerTypeIDField As Integer
        
        ''' <summary>
        ''' Status is a ReferenceData object like ModelType, not a plain number.
        ''' </summary>
        Private statusField As ReferenceData
        
        Public Property LastUpdatedDate() As Date
            Get
                Return Me.lastUpdatedDateField
            End Get
            Set
                Me.lastUpdatedDateField = value
            End Set
        End Property
        
        Public Property CreatedDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        Public Property CreatedUserID() As Integer
            Get
                Return Me.createdUserIDField
            End Get
            Set
                Me.createdUserIDField = value
            End Set
        End Property
        
        Public Property LastUpdatedUserID() As Integer
            Get
                Return Me.lastUpdatedUserIDField
            End Get
            Set
                Me.lastUpdatedUserIDField = value
            End Set
        End Property
        
        Public Property ObjectID() As Long
            Get
                Return Me.objectIDField
            End Get
            Set
                Me.objectIDField = value
            End Set
        End Property
        
        Public Property TypeID() As Integer
            Get
                Return Me.typeIDField
            End Get
            Set
                Me.typeIDField = value
            End Set
        End Property
        
        Public Property ModelType() As ReferenceData
            Get
                Return Me.modelTypeField
            End Get
            Set
                Me.modelTypeField = value
            End Set
        End Property
        
        Public Property ObjectState() As ObjectState
            Get
                Return Me.objectStateField
            End Get
            Set
                Me.objectStateField = value
            End Set
        End Property
        
        Public Property OwnerID() As Long
            Get
                Return Me.ownerIDField
            End Get
            Set
                Me.ownerIDField = value
            End Set
        End Property
        
        Public Property OwnerTypeID() As Integer
            Get
                Return Me.ownerTypeIDField
            End Get
            Set
                Me.ownerTypeIDField = value
            End Set
        End Property
        
        Public Property Status() As ReferenceData
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ReferenceData
        
        ''' <summary>
        ''' ReferenceData is a small ID, name and data-type record used by ModelBase for both
        ''' ModelType and Status.
        ''' </summary>
        Private idField As Integer
        
        Private nameField As String
        
        Private dataTypeField As Integer
        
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
        
        Public Property DataType() As Integer
            Get
                Return Me.dataTypeField
            End Get
            Set
                Me.dataTypeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class EmailTemplate
        Inherits ModelBase
        
        ''' <summary>
        ''' EmailTemplate records arrive inside BusinessObjectOutOfEmailTemplate.BusinessObjectList
        ''' from EmailTemplateList.
        ''' </summary>
        Private emailTypeIDField As Integer
        
        Private applicationIDField As Integer
        
        Private siteIDField As Integer
        
        Private langCodeField As String
        
        Private templateTypeIDField As Integer
        
        ''' <summary>
        ''' TemplateContent and EmailSubject are plain strings and are passed through without
        ''' processing.
        ''' </summary>
        Private templateContentField As String
        
        Private emailSubjectField As String
        
        Public Property EmailTypeID() As Integer
            Get
                Return Me.emailTypeIDField
            End Get
            Set
                Me.emailTypeIDField = value
            End Set
        End Property
        
        Public Property ApplicationID() As Integer
            Get
                Return Me.applicationIDField
            End Get
            Set
                Me.applicationIDField = value
            End Set
        End Property
        
        Public Property SiteID() As Integer
            Get
                Return Me.siteIDField
            End Get
            Set
                Me.siteIDField = value
            End Set
        End Property
        
        Public Property LangCode() As String
            Get
                Return Me.langCodeField
            End Get
            Set
                Me.langCodeField = value
            End Set
        End Property
        
        Public Property TemplateTypeID() As Integer
            Get
                Return Me.templateTypeIDField
            End Get
            Set
                Me.templateTypeIDField = value
            End Set
        End Property
        
        Public Property TemplateContent() As String
            Get
                Return Me.templateContentField
            End Get
            Set
                Me.templateContentField = value
            End Set
        End Property
        
        Public Property EmailSubject() As String
            Get
                Return Me.emailSubjectField
            End Get
            Set
                Me.emailSubjectField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class BusinessObjectOutOfEmailTemplate
        
        ''' <summary>
        ''' The envelope returned by EmailTemplateList. It has the same shape as the pending-email
        ''' envelope but holds an array of EmailTemplate.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private errorCodeField As Integer
        
        Private errorMessageField As String
        
        ''' <summary>
        ''' Nothing when the response has no list element; check it before looping.
        ''' </summary>
        Private businessObjectListField() As EmailTemplate
        
        Private actualRecordsCountField As Integer
        
        Private metaDataField As String
        
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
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
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        Public Property BusinessObjectList() As EmailTemplate()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        Public Property ActualRecordsCount() As Integer
            Get
                Return Me.actualRecordsCountField
            End Get
            Set
                Me.actualRecordsCountField = value
            End Set
        End Property
        
        Public Property MetaData() As String
            Get
                Return Me.metaDataField
            End Get
            Set
                Me.metaDataField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class EmailTemplateListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw deserialized results until Result casts element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly, namely the completion handler, creates these
        ''' args.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfEmailTemplate
            Get
                ' Throws before the cast if the call failed or was cancelled:
                ' AsyncCompletedEventArgs wraps Error in a TargetInvocationException and reports
                ' cancellation with an InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Index 0 holds the service's return value, just as in the blocking
                ' EmailTemplateList.
                Return CType(Me.results(0),BusinessObjectOutOfEmailTemplate)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class EmailPendingInsertCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw results of an EmailPendingInsert async call until Result is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfPendingEmail
            Get
                ' Any failure or cancellation is thrown here, so reading Result in a handler needs
                ' the same error handling as the blocking call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessObjectOutOfPendingEmail)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class EmailPendingListInsertCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw results of an EmailPendingListInsert async call until Result is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessObjectOutOfPendingEmail
            Get
                ' Throws before the cast if the call failed or was cancelled, as the other two
                ' args classes do.
                Me.RaiseExceptionIfNecessary
                ' Cast to the same envelope type as the single insert, matching
                ' EmailPendingListInsert's return type.
                Return CType(Me.results(0),BusinessObjectOutOfPendingEmail)
            End Get
        End Property
    End Class
End Namespace
