Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsUtilityAPI
    
    ''' <summary>
    ''' Client for the utility web service. Each operation comes as four members: a blocking call,
    ''' two Async overloads and a private completion handler that raises that operation's event.
    ''' Every operation takes an Authentication object as its last argument.
    ''' DesignerCategory("code") makes the file open as code rather than on a component design
    ''' surface. DebuggerStepThrough makes the debugger step over these members instead of into
    ''' them. XmlInclude registers ModelBase with the XmlSerializer as a known type for every
    ''' operation of this class. The binding namespace must match the namespace used in each
    ''' operation attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ModelBase)),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="UtilityServiceSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class UtilityService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One callback per operation, created on the first Async call of that operation and reused
        ''' afterwards. Each one only forwards to the matching private completion handler.
        ''' </summary>
        Private ReferenceDataSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Stays Nothing until either DealerReferenceDataSelectAsync overload first runs. It is
        ''' then bound to OnDealerReferenceDataSelectOperationCompleted, and the blocking
        ''' DealerReferenceDataSelect never reads it.
        ''' </summary>
        Private DealerReferenceDataSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Set on the first asynchronous DealerContactDataSelect call and kept for the life of the
        ''' instance, so later calls reuse the same delegate.
        ''' </summary>
        Private DealerContactDataSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Used only by ScreenFunctionGroupControlSaveAsync. It routes each finished save back
        ''' through OnScreenFunctionGroupControlSaveOperationCompleted.
        ''' </summary>
        Private ScreenFunctionGroupControlSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the GetAllChannel callback once GetAllChannelAsync has been called. Before that it
        ''' is Nothing, and nothing else reads it.
        ''' </summary>
        Private GetAllChannelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bound to OnGetFunctionsForChannelOperationCompleted. It is kept apart from the screen
        ''' variant below, so the two operations raise different events.
        ''' </summary>
        Private GetFunctionsForChannelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The callback for GetFunctionsForChannelScreenAsync. It shares a reply type with
        ''' GetFunctionsForChannel but has its own completion path.
        ''' </summary>
        Private GetFunctionsForChannelScreenOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Feeds GetControlsForFunctionsCompleted. Because it is separate from the screen and group
        ''' callbacks, a handler on one of those events never sees this operation's replies.
        ''' </summary>
        Private GetControlsForFunctionsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Routes completions of GetControlsForScreensAsync only.
        ''' </summary>
        Private GetControlsForScreensOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Created lazily by GetScreenConfigControlsAsync, whose reply is a ScreenFunctionDetail
        ''' rather than a BusinessObjectOutOf type.
        ''' </summary>
        Private GetScreenConfigControlsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Created lazily by GetChannelConfigControlsAsync and routed to
        ''' OnGetChannelConfigControlsOperationCompleted.
        ''' </summary>
        Private GetChannelConfigControlsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Routes GetControlsForGroupAsync completions. It stays Nothing for an instance that only
        ''' uses the blocking GetControlsForGroup.
        ''' </summary>
        Private GetControlsForGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for GetScreenByNameAsync, created on first use.
        ''' </summary>
        Private GetScreenByNameOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for CurrencyListAsync. That operation sends only the Authentication object.
        ''' </summary>
        Private CurrencyListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for LanguageListAsync, bound to OnLanguageListOperationCompleted on first use.
        ''' </summary>
        Private LanguageListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for NetworkIntegrationSetupListAsync, created the first time that call is made.
        ''' </summary>
        Private NetworkIntegrationSetupListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Routes ImportExportTemplatesListAsync completions. It is one of three callbacks whose
        ''' operations share the BusinessObjectOutOfImportExportTemplates reply type.
        ''' </summary>
        Private ImportExportTemplatesListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Routes ImportExportTemplatesSelectAsync completions to their own event, apart from the
        ''' list and save-list operations.
        ''' </summary>
        Private ImportExportTemplatesSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Routes ImportExportTemplatesSaveListAsync completions. Each completion covers one whole
        ''' array sent in a single request.
        ''' </summary>
        Private ImportExportTemplatesSaveListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ImportFileSaveAsync, created on first use.
        ''' </summary>
        Private ImportFileSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for QuicklinkTypeParameterListAsync. The lower-case "l" spelling is kept in
        ''' every member of this operation.
        ''' </summary>
        Private QuicklinkTypeParameterListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Routes QuicklinkListAsync completions. It is kept apart from QuicklinkListOnlyActive
        ''' even though both return the same reply type.
        ''' </summary>
        Private QuicklinkListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for QuicklinkListOnlyActiveAsync. Sharing it with QuicklinkList would raise the
        ''' wrong event.
        ''' </summary>
        Private QuicklinkListOnlyActiveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for QuickLinkSaveAsync, spelled with a capital L to match the operation name.
        ''' </summary>
        Private QuickLinkSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ProfileListAsync, created on first use.
        ''' </summary>
        Private ProfileListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ProfileDetailListAsync, bound to OnProfileDetailListOperationCompleted.
        ''' </summary>
        Private ProfileDetailListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ProfileQuickLinkListAsync. It is kept separate from the data-list variant,
        ''' whose arguments and reply type are the same.
        ''' </summary>
        Private ProfileQuickLinkListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ProfileQuickLinkDataListAsync. Its separate field is what keeps this
        ''' operation's completions off ProfileQuickLinkListCompleted.
        ''' </summary>
        Private ProfileQuickLinkDataListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ProfileUserListAsync, created on first use.
        ''' </summary>
        Private ProfileUserListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ProfileSearchAsync, created on first use.
        ''' </summary>
        Private ProfileSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ProfileSaveAsync. That operation sends one profile and three arrays in a
        ''' single request.
        ''' </summary>
        Private ProfileSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for FileTypeSelectAsync, created on first use.
        ''' </summary>
        Private FileTypeSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for SaveExportFileTypeAsync. It is distinct from FileTypeSelect's even though
        ''' both operations share argument and reply types.
        ''' </summary>
        Private SaveExportFileTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ExportFileColumnListAsync, created on first use.
        ''' </summary>
        Private ExportFileColumnListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ApplicationListAsync. It is the last of the per-operation delegates, each
        ''' created the same lazy way.
        ''' </summary>
        Private ApplicationListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once UseDefaultCredentials has been fixed, either by a caller or by the constructor
        ''' for a non-local address. False only while the credentials were turned on automatically
        ''' for a local address. Only the constructor can leave it False.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor runs first. So when the next line assigns Url, the Shadows
            ' setter compares against whatever address the base object starts with, and
            ' useDefaultCredentialsSetExplicitly still holds its default of False.
            MyBase.New
            ' This assignment goes through the Shadows Url setter below. Its test runs against the
            ' address held before this line, not against the value from settings.
            Me.Url = Global.Calritro.View.Common.My.MySettings.Default.Calritro_View_Common_wsUtilityAPI_UtilityService
            ' Only a localhost address on port 1024 or above counts as local. Example:
            ' localhost:8080 counts; localhost with no port, which means port 80, does not.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Assigning through the Shadows property below also sets
                ' useDefaultCredentialsSetExplicitly to True. That is why the next line must come
                ' after this one: it resets the flag.
                Me.UseDefaultCredentials = true
                ' False marks the credentials as switched on automatically, so the Url setter may
                ' turn them off again when the address moves off localhost. If this line and the
                ' one above were swapped, the flag would stay True and the credentials would stay
                ' on for good.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local start address the flag is set True even though no credentials
                ' were chosen. The Url setter then never switches default credentials off for this
                ' instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows, not Overrides: the credential handling runs only when the proxy is used through
        ''' a variable of this class. Setting Url through a SoapHttpClientProtocol or
        ''' WebClientProtocol reference reaches the base property and skips it.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Reads pass straight to the base property, so the getter returns the same address
                ' whichever reference type is used. Only writing differs between this class and
                ' its base.
                Return MyBase.Url
            End Get
            Set
                ' MyBase.Url is read before the assignment below, so this compares the old address
                ' with the new value. Default credentials are cleared only when three things hold:
                ' the old address is local, the credentials were turned on automatically, and the
                ' new address is not local. Example: start at localhost:8080, then set a remote
                ' host, and the credentials go off. Set back to localhost:8080 and they stay off,
                ' because nothing here turns them on again.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes MyBase directly so the explicit flag stays False. Going through
                    ' Me.UseDefaultCredentials would mark the choice as explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Must stay after the test. If the address were assigned first, the test would
                ' read the new address as the old one.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also Shadows: only assignments through this class's type set the flag.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Reading never touches useDefaultCredentialsSetExplicitly. A caller can inspect
                ' the value without giving up the automatic switch-off in the Url setter.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The base value is stored before the flag is raised. Assigning the value already
                ' in place still counts, so setting False on a proxy that already holds False
                ' disables the Url setter's automatic handling all the same.
                MyBase.UseDefaultCredentials = value
                ' Any assignment, True or False, counts as an explicit choice. It turns off the
                ' automatic switch-off in the Url setter for the rest of the instance's life.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event ReferenceDataSelectCompleted As ReferenceDataSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event DealerReferenceDataSelectCompleted As DealerReferenceDataSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event DealerContactDataSelectCompleted As DealerContactDataSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event ScreenFunctionGroupControlSaveCompleted As ScreenFunctionGroupControlSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAllChannelCompleted As GetAllChannelCompletedEventHandler
        
        '''<remarks/>
        Public Event GetFunctionsForChannelCompleted As GetFunctionsForChannelCompletedEventHandler
        
        '''<remarks/>
        Public Event GetFunctionsForChannelScreenCompleted As GetFunctionsForChannelScreenCompletedEventHandler
        
        '''<remarks/>
        Public Event GetControlsForFunctionsCompleted As GetControlsForFunctionsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetControlsForScreensCompleted As GetControlsForScreensCompletedEventHandler
        
        '''<remarks/>
        Public Event GetScreenConfigControlsCompleted As GetScreenConfigControlsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetChannelConfigControlsCompleted As GetChannelConfigControlsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetControlsForGroupCompleted As GetControlsForGroupCompletedEventHandler
        
        '''<remarks/>
        Public Event GetScreenByNameCompleted As GetScreenByNameCompletedEventHandler
        
        '''<remarks/>
        Public Event CurrencyListCompleted As CurrencyListCompletedEventHandler
        
        '''<remarks/>
        Public Event LanguageListCompleted As LanguageListCompletedEventHandler
        
        '''<remarks/>
        Public Event NetworkIntegrationSetupListCompleted As NetworkIntegrationSetupListCompletedEventHandler
        
        '''<remarks/>
        Public Event ImportExportTemplatesListCompleted As ImportExportTemplatesListCompletedEventHandler
        
        '''<remarks/>
        Public Event ImportExportTemplatesSelectCompleted As ImportExportTemplatesSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event ImportExportTemplatesSaveListCompleted As ImportExportTemplatesSaveListCompletedEventHandler
        
        '''<remarks/>
        Public Event ImportFileSaveCompleted As ImportFileSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event QuicklinkTypeParameterListCompleted As QuicklinkTypeParameterListCompletedEventHandler
        
        '''<remarks/>
        Public Event QuicklinkListCompleted As QuicklinkListCompletedEventHandler
        
        '''<remarks/>
        Public Event QuicklinkListOnlyActiveCompleted As QuicklinkListOnlyActiveCompletedEventHandler
        
        '''<remarks/>
        Public Event QuickLinkSaveCompleted As QuickLinkSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event ProfileListCompleted As ProfileListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProfileDetailListCompleted As ProfileDetailListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProfileQuickLinkListCompleted As ProfileQuickLinkListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProfileQuickLinkDataListCompleted As ProfileQuickLinkDataListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProfileUserListCompleted As ProfileUserListCompletedEventHandler
        
        '''<remarks/>
        Public Event ProfileSearchCompleted As ProfileSearchCompletedEventHandler
        
        '''<remarks/>
        Public Event ProfileSaveCompleted As ProfileSaveCompletedEventHandler
        
        '''<remarks/>
        Public Event FileTypeSelectCompleted As FileTypeSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveExportFileTypeCompleted As SaveExportFileTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event ExportFileColumnListCompleted As ExportFileColumnListCompletedEventHandler
        
        '''<remarks/>
        Public Event ApplicationListCompleted As ApplicationListCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReferenceDataSelect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReferenceDataSelect(ByVal pDataType() As Integer, ByVal pAuthentication As Authentication) As BusinessObjectOutOfReferenceData
            ' Invoke finds the method by this name, so the string must equal the name of a method
            ' of this class that carries SoapDocumentMethodAttribute. With the Wrapped style, the
            ' method name also becomes the request element name, so renaming the method changes
            ' the message. The array must list the arguments in signature order. A SOAP fault is
            ' thrown here as SoapException; transport failures are thrown as WebException.
            Dim results() As Object = Me.Invoke("ReferenceDataSelect", New Object() {pDataType, pAuthentication})
            ' The reply has one return part, so results(0) is the whole reply. A reply of another
            ' type fails this cast with InvalidCastException.
            Return CType(results(0),BusinessObjectOutOfReferenceData)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReferenceDataSelectAsync(ByVal pDataType() As Integer, ByVal pAuthentication As Authentication)
            ' Passes Nothing as userState. The base class allows only one pending call per state
            ' object, so two overlapping calls through this overload collide. Use the userState
            ' overload to run several at once.
            Me.ReferenceDataSelectAsync(pDataType, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReferenceDataSelectAsync(ByVal pDataType() As Integer, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The delegate is built once and then shared by every pending call of this operation.
            If (Me.ReferenceDataSelectOperationCompleted Is Nothing) Then
                ' AddressOf binds the private handler to this instance. The test above takes no
                ' lock, so two threads making the first call together may each store a delegate.
                ' Both point at OnReferenceDataSelectOperationCompleted, so completions are routed
                ' the same way either way.
                Me.ReferenceDataSelectOperationCompleted = AddressOf Me.OnReferenceDataSelectOperationCompleted
            End If
            ' Returns at once without throwing for service errors. The outcome arrives through
            ' ReferenceDataSelectCompleted. The base class captures the calling synchronization
            ' context, so a call started on the Windows Forms UI thread raises its event back on
            ' that thread.
            Me.InvokeAsync("ReferenceDataSelect", New Object() {pDataType, pAuthentication}, Me.ReferenceDataSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the call ends, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnReferenceDataSelectOperationCompleted(ByVal arg As Object)
            ' ReferenceDataSelectCompletedEvent is the hidden field Visual Basic keeps for the
            ' event. When it is Nothing the outcome, including any error, is dropped without
            ' notice.
            If (Not (Me.ReferenceDataSelectCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs here. The cast would fail only
                ' if something else called this handler.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Every handler on this event sees every completion of this operation on this
                ' instance. Compare UserState to match a reply to its request.
                RaiseEvent ReferenceDataSelectCompleted(Me, New ReferenceDataSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DealerReferenceDataSelect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerReferenceDataSelect(ByVal pDataType() As Integer, ByVal pEmpID() As Integer, ByVal pAuthentication As Authentication) As BusinessObjectOutOfReferenceData
            ' Both arrays are Integer(), so swapping pDataType and pEmpID in this list gives no
            ' type error. The values would silently travel under each other's element names.
            Dim results() As Object = Me.Invoke("DealerReferenceDataSelect", New Object() {pDataType, pEmpID, pAuthentication})
            ' Same reply type as ReferenceDataSelect.
            Return CType(results(0),BusinessObjectOutOfReferenceData)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerReferenceDataSelectAsync(ByVal pDataType() As Integer, ByVal pEmpID() As Integer, ByVal pAuthentication As Authentication)
            ' The short overload only adds Nothing as the state. Both Integer arrays and the
            ' Authentication object pass through untouched, in the same order.
            Me.DealerReferenceDataSelectAsync(pDataType, pEmpID, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerReferenceDataSelectAsync(ByVal pDataType() As Integer, ByVal pEmpID() As Integer, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' Nothing only before the first asynchronous DealerReferenceDataSelect call. After
            ' that the stored delegate is reused for every call.
            If (Me.DealerReferenceDataSelectOperationCompleted Is Nothing) Then
                ' The delegate is built from this instance's handler, so completions always come
                ' back to this proxy object and raise its own DealerReferenceDataSelectCompleted
                ' event.
                Me.DealerReferenceDataSelectOperationCompleted = AddressOf Me.OnDealerReferenceDataSelectOperationCompleted
            End If
            ' The argument order here must match the blocking call above.
            Me.InvokeAsync("DealerReferenceDataSelect", New Object() {pDataType, pEmpID, pAuthentication}, Me.DealerReferenceDataSelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reached only through the stored callback. It passes the raw Results array onward instead
        ''' of casting it to BusinessObjectOutOfReferenceData here.
        ''' </summary>
        Private Sub OnDealerReferenceDataSelectOperationCompleted(ByVal arg As Object)
            ' No handler means the reply is discarded, as in the other completion handlers.
            If (Not (Me.DealerReferenceDataSelectCompletedEvent) Is Nothing) Then
                ' arg is the object the base class hands to the stored callback when the call
                ' finishes.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across one for one. A server
                ' fault arrives here as Error instead of being thrown, as the blocking call would
                ' throw it.
                RaiseEvent DealerReferenceDataSelectCompleted(Me, New DealerReferenceDataSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DealerContactDataSelect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerContactDataSelect(ByVal pDataType() As Integer, ByVal pAuthentication As Authentication) As BusinessObjectOutOfDealerContactReferenceData
            ' The reply type differs from ReferenceDataSelect even though the arguments are the
            ' same.
            Dim results() As Object = Me.Invoke("DealerContactDataSelect", New Object() {pDataType, pAuthentication})
            ' If results(0) is Nothing, CType gives Nothing rather than throwing. A caller must
            ' therefore test the BusinessObjectOutOfDealerContactReferenceData it receives before
            ' using its members.
            Return CType(results(0),BusinessObjectOutOfDealerContactReferenceData)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerContactDataSelectAsync(ByVal pDataType() As Integer, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing as state. A second call through this overload while one is
            ' still pending is refused by the base class, not queued.
            Me.DealerContactDataSelectAsync(pDataType, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerContactDataSelectAsync(ByVal pDataType() As Integer, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.DealerContactDataSelectOperationCompleted Is Nothing) Then
                Me.DealerContactDataSelectOperationCompleted = AddressOf Me.OnDealerContactDataSelectOperationCompleted
            End If
            ' Sends the same two-element array as the blocking call. The callback stored just
            ' above routes the completion to DealerContactDataSelectCompleted.
            Me.InvokeAsync("DealerContactDataSelect", New Object() {pDataType, pAuthentication}, Me.DealerContactDataSelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealerContactDataSelectOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the reply, including any Error, is discarded after the call has
            ' already gone to the server.
            If (Not (Me.DealerContactDataSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds a fresh DealerContactDataSelectCompletedEventArgs for each completion, so
                ' handlers of separate calls never share an arguments object.
                RaiseEvent DealerContactDataSelectCompleted(Me, New DealerContactDataSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ScreenFunctionGroupControlSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScreenFunctionGroupControlSave(ByVal pControl As ScreenFunctionGroupControl, ByVal pAuthentication As Authentication) As BusinessObjectOutOfScreenFunctionGroupControl
            ' The control to save travels in the request body, and the reply carries the server's
            ' result as a BusinessObjectOutOfScreenFunctionGroupControl.
            Dim results() As Object = Me.Invoke("ScreenFunctionGroupControlSave", New Object() {pControl, pAuthentication})
            ' Any SOAP fault or transport error is thrown by Invoke above, so this line runs only
            ' after a reply has arrived. A Nothing result passes through unchanged.
            Return CType(results(0),BusinessObjectOutOfScreenFunctionGroupControl)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ScreenFunctionGroupControlSaveAsync(ByVal pControl As ScreenFunctionGroupControl, ByVal pAuthentication As Authentication)
            ' Delegates to the userState overload with Nothing. Two overlapping saves started this
            ' way collide, so pass a distinct state object for each concurrent save.
            Me.ScreenFunctionGroupControlSaveAsync(pControl, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ScreenFunctionGroupControlSaveAsync(ByVal pControl As ScreenFunctionGroupControl, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ScreenFunctionGroupControlSaveOperationCompleted Is Nothing) Then
                ' Bound once and reused for every later ScreenFunctionGroupControlSaveAsync call
                ' on this instance.
                Me.ScreenFunctionGroupControlSaveOperationCompleted = AddressOf Me.OnScreenFunctionGroupControlSaveOperationCompleted
            End If
            ' A save started here can still run on the server after CancelAsync. Cancelling only
            ' stops this client from reporting a result.
            Me.InvokeAsync("ScreenFunctionGroupControlSave", New Object() {pControl, pAuthentication}, Me.ScreenFunctionGroupControlSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs after the save finishes, fails or is cancelled. The Cancelled flag it forwards says
        ''' only that this client stopped waiting.
        ''' </summary>
        Private Sub OnScreenFunctionGroupControlSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ScreenFunctionGroupControlSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Every subscriber sees every save completion on this instance. UserState is the
                ' only value here that tells one save apart from another.
                RaiseEvent ScreenFunctionGroupControlSaveCompleted(Me, New ScreenFunctionGroupControlSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAllChannel", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllChannel(ByVal pAuthentication As Authentication) As BusinessObjectOutOfChannel
            ' Takes only the Authentication object, so the operation name alone selects what is
            ' returned.
            Dim results() As Object = Me.Invoke("GetAllChannel", New Object() {pAuthentication})
            ' The array sent above has a single element, so the signature has nothing to reorder.
            ' The cast still fails if the reply is not a BusinessObjectOutOfChannel.
            Return CType(results(0),BusinessObjectOutOfChannel)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAllChannelAsync(ByVal pAuthentication As Authentication)
            ' Supplies Nothing as the state, so only one GetAllChannel call started this way can
            ' be pending at a time.
            Me.GetAllChannelAsync(pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAllChannelAsync(ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.GetAllChannelOperationCompleted Is Nothing) Then
                ' Created on the first asynchronous call only, then shared by every pending
                ' GetAllChannel call.
                Me.GetAllChannelOperationCompleted = AddressOf Me.OnGetAllChannelOperationCompleted
            End If
            ' Returns before the reply arrives. The outcome, success or error, reaches callers
            ' only through GetAllChannelCompleted.
            Me.InvokeAsync("GetAllChannel", New Object() {pAuthentication}, Me.GetAllChannelOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllChannelOperationCompleted(ByVal arg As Object)
            ' No subscriber means the channel list fetched by the call is dropped without notice.
            If (Not (Me.GetAllChannelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply is still the untyped Results array at this point. Typing it is left to
                ' GetAllChannelCompletedEventArgs.
                RaiseEvent GetAllChannelCompleted(Me, New GetAllChannelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFunctionsForChannel", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFunctionsForChannel(ByVal pChannel As Channel, ByVal pAuthentication As Authentication) As BusinessObjectOutOfScreenFunction
            ' Returns the same reply type as GetFunctionsForChannelScreen. The two differ only in
            ' whether a Screen is sent.
            Dim results() As Object = Me.Invoke("GetFunctionsForChannel", New Object() {pChannel, pAuthentication})
            ' CType returns Nothing for a Nothing reply and throws InvalidCastException for a
            ' reply of any type other than BusinessObjectOutOfScreenFunction.
            Return CType(results(0),BusinessObjectOutOfScreenFunction)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFunctionsForChannelAsync(ByVal pChannel As Channel, ByVal pAuthentication As Authentication)
            ' Adds Nothing as state. pChannel and pAuthentication keep their positions when
            ' forwarded.
            Me.GetFunctionsForChannelAsync(pChannel, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFunctionsForChannelAsync(ByVal pChannel As Channel, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.GetFunctionsForChannelOperationCompleted Is Nothing) Then
                ' Reused across calls. Replacing it per call would also work, but the handler it
                ' points to would be the same.
                Me.GetFunctionsForChannelOperationCompleted = AddressOf Me.OnGetFunctionsForChannelOperationCompleted
            End If
            ' The Channel goes first and the Authentication second, matching the blocking
            ' GetFunctionsForChannel above.
            Me.InvokeAsync("GetFunctionsForChannel", New Object() {pChannel, pAuthentication}, Me.GetFunctionsForChannelOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFunctionsForChannelOperationCompleted(ByVal arg As Object)
            ' The event field is tested before the cast, so an unsubscribed proxy never inspects
            ' arg at all.
            If (Not (Me.GetFunctionsForChannelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the synchronization context captured when GetFunctionsForChannelAsync
                ' was called, so a UI-thread call updates controls safely from its handler.
                RaiseEvent GetFunctionsForChannelCompleted(Me, New GetFunctionsForChannelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFunctionsForChannelScreen", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFunctionsForChannelScreen(ByVal pChannel As Channel, ByVal pScreen As Screen, ByVal pAuthentication As Authentication) As BusinessObjectOutOfScreenFunction
            ' Channel comes first and Screen second, both here and in the Async call below.
            Dim results() As Object = Me.Invoke("GetFunctionsForChannelScreen", New Object() {pChannel, pScreen, pAuthentication})
            ' Reached only after Invoke returns normally. A Nothing result becomes a Nothing
            ' BusinessObjectOutOfScreenFunction.
            Return CType(results(0),BusinessObjectOutOfScreenFunction)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFunctionsForChannelScreenAsync(ByVal pChannel As Channel, ByVal pScreen As Screen, ByVal pAuthentication As Authentication)
            ' Forwards all three values plus Nothing as state. Channel, screen and authentication
            ' keep their order.
            Me.GetFunctionsForChannelScreenAsync(pChannel, pScreen, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFunctionsForChannelScreenAsync(ByVal pChannel As Channel, ByVal pScreen As Screen, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.GetFunctionsForChannelScreenOperationCompleted Is Nothing) Then
                ' Created once per instance on first use, like the other per-operation callbacks.
                Me.GetFunctionsForChannelScreenOperationCompleted = AddressOf Me.OnGetFunctionsForChannelScreenOperationCompleted
            End If
            ' The array order must follow the signature: channel, screen, authentication.
            Me.InvokeAsync("GetFunctionsForChannelScreen", New Object() {pChannel, pScreen, pAuthentication}, Me.GetFunctionsForChannelScreenOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called for success, failure and cancellation alike. Handlers must check Error and
        ''' Cancelled before reading a result.
        ''' </summary>
        Private Sub OnGetFunctionsForChannelScreenOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFunctionsForChannelScreenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the four completion values into
                ' GetFunctionsForChannelScreenCompletedEventArgs without inspecting them.
                RaiseEvent GetFunctionsForChannelScreenCompleted(Me, New GetFunctionsForChannelScreenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetControlsForFunctions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetControlsForFunctions(ByVal pScreenFunction As ScreenFunction, ByVal pAuthentication As Authentication) As BusinessObjectOutOfScreenFunctionGroupControl
            ' GetControlsForFunctions, GetControlsForScreens and GetControlsForGroup all return
            ' BusinessObjectOutOfScreenFunctionGroupControl. Only the argument sent differs.
            Dim results() As Object = Me.Invoke("GetControlsForFunctions", New Object() {pScreenFunction, pAuthentication})
            ' A reply of the wrong type throws InvalidCastException here. A missing result gives
            ' Nothing.
            Return CType(results(0),BusinessObjectOutOfScreenFunctionGroupControl)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetControlsForFunctionsAsync(ByVal pScreenFunction As ScreenFunction, ByVal pAuthentication As Authentication)
            ' Supplies Nothing as state. Use the userState overload to keep several
            ' GetControlsForFunctions calls in flight.
            Me.GetControlsForFunctionsAsync(pScreenFunction, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetControlsForFunctionsAsync(ByVal pScreenFunction As ScreenFunction, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.GetControlsForFunctionsOperationCompleted Is Nothing) Then
                ' The stored delegate keeps OnGetControlsForFunctionsOperationCompleted as the
                ' single route for this operation's completions.
                Me.GetControlsForFunctionsOperationCompleted = AddressOf Me.OnGetControlsForFunctionsOperationCompleted
            End If
            ' The ScreenFunction goes first and the Authentication second, the same order as the
            ' blocking call.
            Me.InvokeAsync("GetControlsForFunctions", New Object() {pScreenFunction, pAuthentication}, Me.GetControlsForFunctionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetControlsForFunctionsOperationCompleted(ByVal arg As Object)
            ' An unsubscribed proxy drops the result here, including any Error the call produced.
            If (Not (Me.GetControlsForFunctionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results as received. Subscribers to GetControlsForScreensCompleted or
                ' GetControlsForGroupCompleted never see these replies.
                RaiseEvent GetControlsForFunctionsCompleted(Me, New GetControlsForFunctionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetControlsForScreens", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetControlsForScreens(ByVal pScreen As Screen, ByVal pAuthentication As Authentication) As BusinessObjectOutOfScreenFunctionGroupControl
            ' Sends a Screen where GetControlsForFunctions sends a ScreenFunction.
            Dim results() As Object = Me.Invoke("GetControlsForScreens", New Object() {pScreen, pAuthentication})
            ' Same reply type as GetControlsForFunctions. The cast behaves the same: Nothing
            ' passes through and a wrong type throws.
            Return CType(results(0),BusinessObjectOutOfScreenFunctionGroupControl)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetControlsForScreensAsync(ByVal pScreen As Screen, ByVal pAuthentication As Authentication)
            ' Forwards the Screen with Nothing as state.
            Me.GetControlsForScreensAsync(pScreen, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetControlsForScreensAsync(ByVal pScreen As Screen, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.GetControlsForScreensOperationCompleted Is Nothing) Then
                ' Built on the first asynchronous GetControlsForScreens call and reused after
                ' that.
                Me.GetControlsForScreensOperationCompleted = AddressOf Me.OnGetControlsForScreensOperationCompleted
            End If
            ' Returns at once. Errors raised by the service surface as the Error property of the
            ' completion event, not as exceptions here.
            Me.InvokeAsync("GetControlsForScreens", New Object() {pScreen, pAuthentication}, Me.GetControlsForScreensOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetControlsForScreensOperationCompleted(ByVal arg As Object)
            ' The handler does nothing further when no code has subscribed to
            ' GetControlsForScreensCompleted.
            If (Not (Me.GetControlsForScreensCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is passed back unchanged, so a caller that supplied one can match this
                ' reply to its request.
                RaiseEvent GetControlsForScreensCompleted(Me, New GetControlsForScreensCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetScreenConfigControls", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetScreenConfigControls(ByVal pScreen As Screen, ByVal pAuthentication As Authentication) As ScreenFunctionDetail
            ' Unlike most operations here, the reply is cast straight to ScreenFunctionDetail, not
            ' to a BusinessObjectOutOf type.
            Dim results() As Object = Me.Invoke("GetScreenConfigControls", New Object() {pScreen, pAuthentication})
            ' Callers of this operation and of GetChannelConfigControls get a ScreenFunctionDetail
            ' back, not a BusinessObjectOutOf reply type.
            Return CType(results(0),ScreenFunctionDetail)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetScreenConfigControlsAsync(ByVal pScreen As Screen, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing as state. Only one such call may be pending at once.
            Me.GetScreenConfigControlsAsync(pScreen, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetScreenConfigControlsAsync(ByVal pScreen As Screen, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.GetScreenConfigControlsOperationCompleted Is Nothing) Then
                ' The callback binds this instance, so the reply raises
                ' GetScreenConfigControlsCompleted on the proxy that started the call.
                Me.GetScreenConfigControlsOperationCompleted = AddressOf Me.OnGetScreenConfigControlsOperationCompleted
            End If
            ' The Screen travels first and the Authentication second, as in the blocking
            ' GetScreenConfigControls.
            Me.InvokeAsync("GetScreenConfigControls", New Object() {pScreen, pAuthentication}, Me.GetScreenConfigControlsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per completed GetScreenConfigControls call, whatever the outcome.
        ''' </summary>
        Private Sub OnGetScreenConfigControlsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetScreenConfigControlsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array carries a ScreenFunctionDetail rather than a
                ' BusinessObjectOutOf type. That difference is left to the event arguments type.
                RaiseEvent GetScreenConfigControlsCompleted(Me, New GetScreenConfigControlsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetChannelConfigControls", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetChannelConfigControls(ByVal pChannel As Channel, ByVal pAuthentication As Authentication) As ScreenFunctionDetail
            ' Same reply type as GetScreenConfigControls, but a Channel is sent instead of a
            ' Screen.
            Dim results() As Object = Me.Invoke("GetChannelConfigControls", New Object() {pChannel, pAuthentication})
            ' A Nothing reply yields a Nothing ScreenFunctionDetail. A reply of another type
            ' throws InvalidCastException.
            Return CType(results(0),ScreenFunctionDetail)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetChannelConfigControlsAsync(ByVal pChannel As Channel, ByVal pAuthentication As Authentication)
            ' Supplies Nothing as the state for the Channel call.
            Me.GetChannelConfigControlsAsync(pChannel, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetChannelConfigControlsAsync(ByVal pChannel As Channel, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.GetChannelConfigControlsOperationCompleted Is Nothing) Then
                ' Kept separate from the screen variant's callback, so each operation raises its
                ' own event.
                Me.GetChannelConfigControlsOperationCompleted = AddressOf Me.OnGetChannelConfigControlsOperationCompleted
            End If
            ' Sends the Channel first and the Authentication second, in the same order as the
            ' blocking GetChannelConfigControls.
            Me.InvokeAsync("GetChannelConfigControls", New Object() {pChannel, pAuthentication}, Me.GetChannelConfigControlsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetChannelConfigControlsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetChannelConfigControlsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion values one for one to GetChannelConfigControlsCompleted
                ' subscribers.
                RaiseEvent GetChannelConfigControlsCompleted(Me, New GetChannelConfigControlsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetControlsForGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetControlsForGroup(ByVal pScreenFunGrp As ScreenFunctionGroup, ByVal pAuthentication As Authentication) As BusinessObjectOutOfScreenFunctionGroupControl
            ' Sends a ScreenFunctionGroup; the reply type matches GetControlsForFunctions.
            Dim results() As Object = Me.Invoke("GetControlsForGroup", New Object() {pScreenFunGrp, pAuthentication})
            ' Runs only after Invoke returns without throwing. The result may still be Nothing.
            Return CType(results(0),BusinessObjectOutOfScreenFunctionGroupControl)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetControlsForGroupAsync(ByVal pScreenFunGrp As ScreenFunctionGroup, ByVal pAuthentication As Authentication)
            ' Forwards the group with Nothing as state.
            Me.GetControlsForGroupAsync(pScreenFunGrp, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetControlsForGroupAsync(ByVal pScreenFunGrp As ScreenFunctionGroup, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.GetControlsForGroupOperationCompleted Is Nothing) Then
                ' Created on first use. It keeps this operation's completions apart from the
                ' functions and screens variants that share its reply type.
                Me.GetControlsForGroupOperationCompleted = AddressOf Me.OnGetControlsForGroupOperationCompleted
            End If
            ' The ScreenFunctionGroup goes first and the Authentication second, as in
            ' GetControlsForGroup.
            Me.InvokeAsync("GetControlsForGroup", New Object() {pScreenFunGrp, pAuthentication}, Me.GetControlsForGroupOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetControlsForGroupOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetControlsForGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only subscribers to GetControlsForGroupCompleted are told of this completion.
                ' Its Results stay untyped here.
                RaiseEvent GetControlsForGroupCompleted(Me, New GetControlsForGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetScreenByName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetScreenByName(ByVal pScreen As Screen, ByVal pAuthentication As Authentication) As BusinessObjectOutOfScreen
            ' The whole Screen object is serialized into the request, even though the operation is
            ' named for lookup by name.
            Dim results() As Object = Me.Invoke("GetScreenByName", New Object() {pScreen, pAuthentication})
            ' A Nothing reply gives a Nothing BusinessObjectOutOfScreen. Any other reply type
            ' fails with InvalidCastException.
            Return CType(results(0),BusinessObjectOutOfScreen)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetScreenByNameAsync(ByVal pScreen As Screen, ByVal pAuthentication As Authentication)
            ' Forwards the Screen with Nothing as state.
            Me.GetScreenByNameAsync(pScreen, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetScreenByNameAsync(ByVal pScreen As Screen, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.GetScreenByNameOperationCompleted Is Nothing) Then
                ' Stored once, so repeated GetScreenByNameAsync calls do not allocate a new
                ' delegate each time.
                Me.GetScreenByNameOperationCompleted = AddressOf Me.OnGetScreenByNameOperationCompleted
            End If
            ' Returns before the lookup finishes. The reply arrives later through
            ' GetScreenByNameCompleted.
            Me.InvokeAsync("GetScreenByName", New Object() {pScreen, pAuthentication}, Me.GetScreenByNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetScreenByNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetScreenByNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with the same UserState the caller passed, or Nothing if the short
                ' overload was used.
                RaiseEvent GetScreenByNameCompleted(Me, New GetScreenByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CurrencyList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CurrencyList(ByVal pAuthentication As Authentication) As BusinessObjectOutOfCurrency
            ' Takes only the Authentication object.
            Dim results() As Object = Me.Invoke("CurrencyList", New Object() {pAuthentication})
            ' The one-element array can carry no ordering mistake. The reply must still be a
            ' BusinessObjectOutOfCurrency or the cast throws.
            Return CType(results(0),BusinessObjectOutOfCurrency)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CurrencyListAsync(ByVal pAuthentication As Authentication)
            ' Supplies Nothing as state, so overlapping CurrencyList calls need the userState
            ' overload.
            Me.CurrencyListAsync(pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CurrencyListAsync(ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.CurrencyListOperationCompleted Is Nothing) Then
                ' Bound the first time CurrencyListAsync runs and reused afterwards.
                Me.CurrencyListOperationCompleted = AddressOf Me.OnCurrencyListOperationCompleted
            End If
            ' Only the Authentication object is sent. The callback above decides where the reply
            ' goes.
            Me.InvokeAsync("CurrencyList", New Object() {pAuthentication}, Me.CurrencyListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCurrencyListOperationCompleted(ByVal arg As Object)
            If (Not (Me.CurrencyListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four completion values are passed on to CurrencyListCompleted subscribers
                ' unchanged.
                RaiseEvent CurrencyListCompleted(Me, New CurrencyListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LanguageList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LanguageList(ByVal pSearchParams As LanguageSearchParams, ByVal pAuthentication As Authentication) As BusinessObjectOutOfLanguage
            ' The search criteria go over as a LanguageSearchParams object rather than as separate
            ' arguments.
            Dim results() As Object = Me.Invoke("LanguageList", New Object() {pSearchParams, pAuthentication})
            ' The blocking path types the reply here. A Nothing result passes through as Nothing.
            Return CType(results(0),BusinessObjectOutOfLanguage)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LanguageListAsync(ByVal pSearchParams As LanguageSearchParams, ByVal pAuthentication As Authentication)
            ' Forwards the LanguageSearchParams object unchanged, with Nothing as the state.
            Me.LanguageListAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LanguageListAsync(ByVal pSearchParams As LanguageSearchParams, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.LanguageListOperationCompleted Is Nothing) Then
                ' Created on the first asynchronous LanguageList call and reused after that.
                Me.LanguageListOperationCompleted = AddressOf Me.OnLanguageListOperationCompleted
            End If
            ' The search object goes first and the Authentication second, matching the blocking
            ' LanguageList.
            Me.InvokeAsync("LanguageList", New Object() {pSearchParams, pAuthentication}, Me.LanguageListOperationCompleted, userState)
        End Sub
        
        Private Sub OnLanguageListOperationCompleted(ByVal arg As Object)
            If (Not (Me.LanguageListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is forwarded, not thrown, so a failed language query is seen only by
                ' checking it in the handler.
                RaiseEvent LanguageListCompleted(Me, New LanguageListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NetworkIntegrationSetupList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NetworkIntegrationSetupList(ByVal pAuthentication As Authentication) As BusinessObjectOutOfNetworkIntegrationSetup
            ' Takes only the Authentication object.
            Dim results() As Object = Me.Invoke("NetworkIntegrationSetupList", New Object() {pAuthentication})
            ' A Nothing reply passes through as Nothing. A reply of the wrong type fails the cast.
            Return CType(results(0),BusinessObjectOutOfNetworkIntegrationSetup)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NetworkIntegrationSetupListAsync(ByVal pAuthentication As Authentication)
            ' Supplies Nothing as state for this Authentication-only call.
            Me.NetworkIntegrationSetupListAsync(pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NetworkIntegrationSetupListAsync(ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.NetworkIntegrationSetupListOperationCompleted Is Nothing) Then
                ' Created on first use, like every OperationCompleted field in this class.
                Me.NetworkIntegrationSetupListOperationCompleted = AddressOf Me.OnNetworkIntegrationSetupListOperationCompleted
            End If
            ' Returns at once. Faults are reported through NetworkIntegrationSetupListCompleted.
            Me.InvokeAsync("NetworkIntegrationSetupList", New Object() {pAuthentication}, Me.NetworkIntegrationSetupListOperationCompleted, userState)
        End Sub
        
        Private Sub OnNetworkIntegrationSetupListOperationCompleted(ByVal arg As Object)
            If (Not (Me.NetworkIntegrationSetupListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion to subscribers with the Results array still untyped.
                RaiseEvent NetworkIntegrationSetupListCompleted(Me, New NetworkIntegrationSetupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ImportExportTemplatesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportExportTemplatesList(ByVal pAuthentication As Authentication) As BusinessObjectOutOfImportExportTemplates
            ' Takes only the Authentication object. ImportExportTemplatesSelect and
            ' ImportExportTemplatesSaveList return the same reply type.
            Dim results() As Object = Me.Invoke("ImportExportTemplatesList", New Object() {pAuthentication})
            ' The reply is typed here as BusinessObjectOutOfImportExportTemplates. Nothing passes
            ' through unchanged.
            Return CType(results(0),BusinessObjectOutOfImportExportTemplates)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ImportExportTemplatesListAsync(ByVal pAuthentication As Authentication)
            ' Forwards with Nothing as state.
            Me.ImportExportTemplatesListAsync(pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ImportExportTemplatesListAsync(ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ImportExportTemplatesListOperationCompleted Is Nothing) Then
                ' Keeps ImportExportTemplatesList completions apart from the select and save-list
                ' operations, which share its reply type.
                Me.ImportExportTemplatesListOperationCompleted = AddressOf Me.OnImportExportTemplatesListOperationCompleted
            End If
            ' Sends only the Authentication object. The call returns before the template list
            ' arrives.
            Me.InvokeAsync("ImportExportTemplatesList", New Object() {pAuthentication}, Me.ImportExportTemplatesListOperationCompleted, userState)
        End Sub
        
        Private Sub OnImportExportTemplatesListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ImportExportTemplatesListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached. Otherwise the template list is
                ' discarded.
                RaiseEvent ImportExportTemplatesListCompleted(Me, New ImportExportTemplatesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ImportExportTemplatesSelect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportExportTemplatesSelect(ByVal pImportExportTemplates As ImportExportTemplates, ByVal pAuthentication As Authentication) As BusinessObjectOutOfImportExportTemplates
            ' One ImportExportTemplates object is sent.
            Dim results() As Object = Me.Invoke("ImportExportTemplatesSelect", New Object() {pImportExportTemplates, pAuthentication})
            ' Runs only when Invoke returned normally. The cast still throws if the reply has
            ' another type.
            Return CType(results(0),BusinessObjectOutOfImportExportTemplates)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ImportExportTemplatesSelectAsync(ByVal pImportExportTemplates As ImportExportTemplates, ByVal pAuthentication As Authentication)
            ' Forwards the single template object with Nothing as state.
            Me.ImportExportTemplatesSelectAsync(pImportExportTemplates, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ImportExportTemplatesSelectAsync(ByVal pImportExportTemplates As ImportExportTemplates, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ImportExportTemplatesSelectOperationCompleted Is Nothing) Then
                ' Created on the first asynchronous ImportExportTemplatesSelect call.
                Me.ImportExportTemplatesSelectOperationCompleted = AddressOf Me.OnImportExportTemplatesSelectOperationCompleted
            End If
            ' The template goes first and the Authentication second, in the same order as the
            ' blocking call.
            Me.InvokeAsync("ImportExportTemplatesSelect", New Object() {pImportExportTemplates, pAuthentication}, Me.ImportExportTemplatesSelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnImportExportTemplatesSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.ImportExportTemplatesSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState straight into
                ' ImportExportTemplatesSelectCompletedEventArgs.
                RaiseEvent ImportExportTemplatesSelectCompleted(Me, New ImportExportTemplatesSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ImportExportTemplatesSaveList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportExportTemplatesSaveList(ByVal pImportExportTemplatesList() As ImportExportTemplates, ByVal pAuthentication As Authentication) As BusinessObjectOutOfImportExportTemplates
            ' The whole array goes in one request, and one reply object comes back for all of it,
            ' not one per item.
            Dim results() As Object = Me.Invoke("ImportExportTemplatesSaveList", New Object() {pImportExportTemplatesList, pAuthentication})
            ' One BusinessObjectOutOfImportExportTemplates comes back for the whole array. A
            ' Nothing result passes through.
            Return CType(results(0),BusinessObjectOutOfImportExportTemplates)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ImportExportTemplatesSaveListAsync(ByVal pImportExportTemplatesList() As ImportExportTemplates, ByVal pAuthentication As Authentication)
            ' Forwards the array reference itself, not a copy, with Nothing as state.
            Me.ImportExportTemplatesSaveListAsync(pImportExportTemplatesList, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ImportExportTemplatesSaveListAsync(ByVal pImportExportTemplatesList() As ImportExportTemplates, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ImportExportTemplatesSaveListOperationCompleted Is Nothing) Then
                ' Created once and shared by every pending ImportExportTemplatesSaveList call on
                ' this instance.
                Me.ImportExportTemplatesSaveListOperationCompleted = AddressOf Me.OnImportExportTemplatesSaveListOperationCompleted
            End If
            ' The array is passed to InvokeAsync as a single element of the argument list.
            Me.InvokeAsync("ImportExportTemplatesSaveList", New Object() {pImportExportTemplatesList, pAuthentication}, Me.ImportExportTemplatesSaveListOperationCompleted, userState)
        End Sub
        
        Private Sub OnImportExportTemplatesSaveListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ImportExportTemplatesSaveListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' One event is raised per request, covering every template sent in that array.
                RaiseEvent ImportExportTemplatesSaveListCompleted(Me, New ImportExportTemplatesSaveListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ImportFileSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportFileSave(ByVal pImportFile As ImportFile, ByVal pAuthentication As Authentication) As BusinessObjectOutOfImportFile
            ' The ImportFile object, with everything it holds, is serialized into a single
            ' request.
            Dim results() As Object = Me.Invoke("ImportFileSave", New Object() {pImportFile, pAuthentication})
            ' The save's reply is typed here. A Nothing result reaches the caller as Nothing.
            Return CType(results(0),BusinessObjectOutOfImportFile)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ImportFileSaveAsync(ByVal pImportFile As ImportFile, ByVal pAuthentication As Authentication)
            ' Forwards the ImportFile with Nothing as state. Overlapping imports need distinct
            ' state objects.
            Me.ImportFileSaveAsync(pImportFile, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ImportFileSaveAsync(ByVal pImportFile As ImportFile, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ImportFileSaveOperationCompleted Is Nothing) Then
                ' Created on the first asynchronous ImportFileSave call.
                Me.ImportFileSaveOperationCompleted = AddressOf Me.OnImportFileSaveOperationCompleted
            End If
            ' The whole ImportFile is serialized when the call is issued. The method returns
            ' before the server answers.
            Me.InvokeAsync("ImportFileSave", New Object() {pImportFile, pAuthentication}, Me.ImportFileSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnImportFileSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ImportFileSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed save shows up only as Error on these arguments, so handlers must check
                ' it.
                RaiseEvent ImportFileSaveCompleted(Me, New ImportFileSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QuicklinkTypeParameterList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function QuicklinkTypeParameterList(ByVal qltSearchParams As QuickLinkTypeParameterSearchParams, ByVal pAuthentication As Authentication) As BusinessObjectOutOfQuickLinkTypeParameter
            ' The operation name string keeps the lower-case "l" of "Quicklink". XML names are
            ' case-sensitive, so the string cannot be aligned with QuickLinkSave's spelling.
            Dim results() As Object = Me.Invoke("QuicklinkTypeParameterList", New Object() {qltSearchParams, pAuthentication})
            ' A Nothing reply becomes a Nothing BusinessObjectOutOfQuickLinkTypeParameter. A wrong
            ' reply type throws.
            Return CType(results(0),BusinessObjectOutOfQuickLinkTypeParameter)
        End Function
        
        '''<remarks/>
        Public Overloads Sub QuicklinkTypeParameterListAsync(ByVal qltSearchParams As QuickLinkTypeParameterSearchParams, ByVal pAuthentication As Authentication)
            ' Forwards the search object with Nothing as state.
            Me.QuicklinkTypeParameterListAsync(qltSearchParams, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QuicklinkTypeParameterListAsync(ByVal qltSearchParams As QuickLinkTypeParameterSearchParams, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.QuicklinkTypeParameterListOperationCompleted Is Nothing) Then
                ' Created on the first asynchronous QuicklinkTypeParameterList call.
                Me.QuicklinkTypeParameterListOperationCompleted = AddressOf Me.OnQuicklinkTypeParameterListOperationCompleted
            End If
            ' The name string here must match the blocking call's string and the method name,
            ' including the lower-case "l".
            Me.InvokeAsync("QuicklinkTypeParameterList", New Object() {qltSearchParams, pAuthentication}, Me.QuicklinkTypeParameterListOperationCompleted, userState)
        End Sub
        
        Private Sub OnQuicklinkTypeParameterListOperationCompleted(ByVal arg As Object)
            If (Not (Me.QuicklinkTypeParameterListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completion goes only to QuicklinkTypeParameterListCompleted subscribers.
                RaiseEvent QuicklinkTypeParameterListCompleted(Me, New QuicklinkTypeParameterListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QuicklinkList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function QuicklinkList(ByVal qltSearchParams As QuickLinkSearchParams, ByVal pAuthentication As Authentication) As BusinessObjectOutOfQuickLink
            ' The spelling "QuicklinkList" in this string must stay exactly as it is.
            Dim results() As Object = Me.Invoke("QuicklinkList", New Object() {qltSearchParams, pAuthentication})
            ' Same cast rules as the other operations: Nothing passes through and a wrong type
            ' throws.
            Return CType(results(0),BusinessObjectOutOfQuickLink)
        End Function
        
        '''<remarks/>
        Public Overloads Sub QuicklinkListAsync(ByVal qltSearchParams As QuickLinkSearchParams, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing as the state.
            Me.QuicklinkListAsync(qltSearchParams, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QuicklinkListAsync(ByVal qltSearchParams As QuickLinkSearchParams, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.QuicklinkListOperationCompleted Is Nothing) Then
                ' Kept separate from QuicklinkListOnlyActive, so each operation raises its own
                ' event.
                Me.QuicklinkListOperationCompleted = AddressOf Me.OnQuicklinkListOperationCompleted
            End If
            ' The search object goes first and the Authentication second, matching the blocking
            ' QuicklinkList.
            Me.InvokeAsync("QuicklinkList", New Object() {qltSearchParams, pAuthentication}, Me.QuicklinkListOperationCompleted, userState)
        End Sub
        
        Private Sub OnQuicklinkListOperationCompleted(ByVal arg As Object)
            If (Not (Me.QuicklinkListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion values unchanged to QuicklinkListCompleted.
                RaiseEvent QuicklinkListCompleted(Me, New QuicklinkListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QuicklinkListOnlyActive", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function QuicklinkListOnlyActive(ByVal qltSearchParams As QuickLinkSearchParams, ByVal pAuthentication As Authentication) As BusinessObjectOutOfQuickLink
            ' Takes the same arguments and returns the same reply type as QuicklinkList. Only the
            ' operation name sent differs.
            Dim results() As Object = Me.Invoke("QuicklinkListOnlyActive", New Object() {qltSearchParams, pAuthentication})
            ' Typed the same way as QuicklinkList, since both share the
            ' BusinessObjectOutOfQuickLink reply.
            Return CType(results(0),BusinessObjectOutOfQuickLink)
        End Function
        
        '''<remarks/>
        Public Overloads Sub QuicklinkListOnlyActiveAsync(ByVal qltSearchParams As QuickLinkSearchParams, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing as state.
            Me.QuicklinkListOnlyActiveAsync(qltSearchParams, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QuicklinkListOnlyActiveAsync(ByVal qltSearchParams As QuickLinkSearchParams, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.QuicklinkListOnlyActiveOperationCompleted Is Nothing) Then
                ' Created on first use. It routes only this operation's completions.
                Me.QuicklinkListOnlyActiveOperationCompleted = AddressOf Me.OnQuicklinkListOnlyActiveOperationCompleted
            End If
            ' Only the operation name tells the server this is the active-only variant; the
            ' arguments match QuicklinkList.
            Me.InvokeAsync("QuicklinkListOnlyActive", New Object() {qltSearchParams, pAuthentication}, Me.QuicklinkListOnlyActiveOperationCompleted, userState)
        End Sub
        
        Private Sub OnQuicklinkListOnlyActiveOperationCompleted(ByVal arg As Object)
            If (Not (Me.QuicklinkListOnlyActiveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured when QuicklinkListOnlyActiveAsync was called.
                RaiseEvent QuicklinkListOnlyActiveCompleted(Me, New QuicklinkListOnlyActiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QuickLinkSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function QuickLinkSave(ByVal pLink() As QuickLink, ByVal pAuthentication As Authentication) As BusinessObjectOutOfQuickLink
            ' Spelled "QuickLinkSave", with a capital L, unlike the list operations. The string
            ' must match the method name exactly.
            Dim results() As Object = Me.Invoke("QuickLinkSave", New Object() {pLink, pAuthentication})
            ' Same reply type as QuicklinkList.
            Return CType(results(0),BusinessObjectOutOfQuickLink)
        End Function
        
        '''<remarks/>
        Public Overloads Sub QuickLinkSaveAsync(ByVal pLink() As QuickLink, ByVal pAuthentication As Authentication)
            ' Forwards the QuickLink array reference with Nothing as the state.
            Me.QuickLinkSaveAsync(pLink, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QuickLinkSaveAsync(ByVal pLink() As QuickLink, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.QuickLinkSaveOperationCompleted Is Nothing) Then
                ' Created on the first asynchronous QuickLinkSave call.
                Me.QuickLinkSaveOperationCompleted = AddressOf Me.OnQuickLinkSaveOperationCompleted
            End If
            ' One request carries the whole pLink array, and one completion event reports on all
            ' of it.
            Me.InvokeAsync("QuickLinkSave", New Object() {pLink, pAuthentication}, Me.QuickLinkSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnQuickLinkSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.QuickLinkSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A save error reaches handlers as Error, not as an exception.
                RaiseEvent QuickLinkSaveCompleted(Me, New QuickLinkSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProfileList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProfileList(ByVal pAuthentication As Authentication) As BusinessObjectOutOfProfile
            ' Takes only the Authentication object. ProfileSearch and ProfileSave return the same
            ' reply type.
            Dim results() As Object = Me.Invoke("ProfileList", New Object() {pAuthentication})
            ' Typed as BusinessObjectOutOfProfile here. A Nothing result passes through.
            Return CType(results(0),BusinessObjectOutOfProfile)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProfileListAsync(ByVal pAuthentication As Authentication)
            ' Supplies Nothing as state for this Authentication-only call.
            Me.ProfileListAsync(pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProfileListAsync(ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ProfileListOperationCompleted Is Nothing) Then
                ' Created on the first asynchronous ProfileList call.
                Me.ProfileListOperationCompleted = AddressOf Me.OnProfileListOperationCompleted
            End If
            ' Returns at once. The profile list arrives later through ProfileListCompleted.
            Me.InvokeAsync("ProfileList", New Object() {pAuthentication}, Me.ProfileListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProfileListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProfileListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the four completion values unchanged.
                RaiseEvent ProfileListCompleted(Me, New ProfileListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProfileDetailList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProfileDetailList(ByVal pSearchParams As ProfileSearchParams, ByVal pAuthentication As Authentication) As BusinessObjectOutOfProfileDetail
            ' ProfileDetailList, ProfileQuickLinkList, ProfileQuickLinkDataList, ProfileUserList
            ' and ProfileSearch all take a ProfileSearchParams object.
            Dim results() As Object = Me.Invoke("ProfileDetailList", New Object() {pSearchParams, pAuthentication})
            ' A reply of another type throws InvalidCastException. Nothing passes through as
            ' Nothing.
            Return CType(results(0),BusinessObjectOutOfProfileDetail)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProfileDetailListAsync(ByVal pSearchParams As ProfileSearchParams, ByVal pAuthentication As Authentication)
            ' Forwards the ProfileSearchParams object with Nothing as state.
            Me.ProfileDetailListAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProfileDetailListAsync(ByVal pSearchParams As ProfileSearchParams, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ProfileDetailListOperationCompleted Is Nothing) Then
                ' Created on first use and reused by later ProfileDetailListAsync calls.
                Me.ProfileDetailListOperationCompleted = AddressOf Me.OnProfileDetailListOperationCompleted
            End If
            ' The search object goes first and the Authentication second, matching the blocking
            ' call.
            Me.InvokeAsync("ProfileDetailList", New Object() {pSearchParams, pAuthentication}, Me.ProfileDetailListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProfileDetailListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProfileDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only for this operation, even though four other profile operations take
                ' the same argument type.
                RaiseEvent ProfileDetailListCompleted(Me, New ProfileDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProfileQuickLinkList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProfileQuickLinkList(ByVal pSearchParams As ProfileSearchParams, ByVal pAuthentication As Authentication) As BusinessObjectOutOfProfileQuickLinks
            ' Same arguments and reply type as ProfileQuickLinkDataList. Only the operation name
            ' differs.
            Dim results() As Object = Me.Invoke("ProfileQuickLinkList", New Object() {pSearchParams, pAuthentication})
            ' Same cast as ProfileQuickLinkDataList, since both return
            ' BusinessObjectOutOfProfileQuickLinks.
            Return CType(results(0),BusinessObjectOutOfProfileQuickLinks)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProfileQuickLinkListAsync(ByVal pSearchParams As ProfileSearchParams, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing as state.
            Me.ProfileQuickLinkListAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProfileQuickLinkListAsync(ByVal pSearchParams As ProfileSearchParams, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ProfileQuickLinkListOperationCompleted Is Nothing) Then
                ' Kept apart from the data-list callback, so the two operations' replies are never
                ' mixed up.
                Me.ProfileQuickLinkListOperationCompleted = AddressOf Me.OnProfileQuickLinkListOperationCompleted
            End If
            ' Apart from the operation name, the request body matches ProfileQuickLinkDataList.
            Me.InvokeAsync("ProfileQuickLinkList", New Object() {pSearchParams, pAuthentication}, Me.ProfileQuickLinkListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProfileQuickLinkListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProfileQuickLinkListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Goes only to ProfileQuickLinkListCompleted subscribers.
                RaiseEvent ProfileQuickLinkListCompleted(Me, New ProfileQuickLinkListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProfileQuickLinkDataList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProfileQuickLinkDataList(ByVal pSearchParams As ProfileSearchParams, ByVal pAuthentication As Authentication) As BusinessObjectOutOfProfileQuickLinks
            ' The name string is the only thing in the request that sets this operation apart from
            ' ProfileQuickLinkList.
            Dim results() As Object = Me.Invoke("ProfileQuickLinkDataList", New Object() {pSearchParams, pAuthentication})
            ' Nothing passes through as Nothing. A wrong reply type throws.
            Return CType(results(0),BusinessObjectOutOfProfileQuickLinks)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProfileQuickLinkDataListAsync(ByVal pSearchParams As ProfileSearchParams, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing as the state.
            Me.ProfileQuickLinkDataListAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProfileQuickLinkDataListAsync(ByVal pSearchParams As ProfileSearchParams, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ProfileQuickLinkDataListOperationCompleted Is Nothing) Then
                ' Created on the first asynchronous ProfileQuickLinkDataList call.
                Me.ProfileQuickLinkDataListOperationCompleted = AddressOf Me.OnProfileQuickLinkDataListOperationCompleted
            End If
            ' The name string must read ProfileQuickLinkDataList, or the request reaches the other
            ' quick-link operation or fails.
            Me.InvokeAsync("ProfileQuickLinkDataList", New Object() {pSearchParams, pAuthentication}, Me.ProfileQuickLinkDataListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProfileQuickLinkDataListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProfileQuickLinkDataListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards completion values to ProfileQuickLinkDataListCompleted unchanged.
                RaiseEvent ProfileQuickLinkDataListCompleted(Me, New ProfileQuickLinkDataListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProfileUserList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProfileUserList(ByVal pSearchParams As ProfileSearchParams, ByVal pAuthentication As Authentication) As BusinessObjectOutOfProfileUser
            ' Sends the ProfileSearchParams object and returns a BusinessObjectOutOfProfileUser.
            Dim results() As Object = Me.Invoke("ProfileUserList", New Object() {pSearchParams, pAuthentication})
            ' Typed as BusinessObjectOutOfProfileUser here. A Nothing result stays Nothing.
            Return CType(results(0),BusinessObjectOutOfProfileUser)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProfileUserListAsync(ByVal pSearchParams As ProfileSearchParams, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing as state.
            Me.ProfileUserListAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProfileUserListAsync(ByVal pSearchParams As ProfileSearchParams, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ProfileUserListOperationCompleted Is Nothing) Then
                ' Created on the first asynchronous ProfileUserList call.
                Me.ProfileUserListOperationCompleted = AddressOf Me.OnProfileUserListOperationCompleted
            End If
            ' The search object goes first and the Authentication second, as in the blocking call.
            Me.InvokeAsync("ProfileUserList", New Object() {pSearchParams, pAuthentication}, Me.ProfileUserListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProfileUserListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProfileUserListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, if set, is the only sign in the handler that the user query failed.
                RaiseEvent ProfileUserListCompleted(Me, New ProfileUserListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProfileSearch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProfileSearch(ByVal pSearchParams As ProfileSearchParams, ByVal pAuthentication As Authentication) As BusinessObjectOutOfProfile
            ' Same reply type as ProfileList, with search criteria added.
            Dim results() As Object = Me.Invoke("ProfileSearch", New Object() {pSearchParams, pAuthentication})
            ' Shares the BusinessObjectOutOfProfile cast with ProfileList and ProfileSave.
            Return CType(results(0),BusinessObjectOutOfProfile)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProfileSearchAsync(ByVal pSearchParams As ProfileSearchParams, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing as state.
            Me.ProfileSearchAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProfileSearchAsync(ByVal pSearchParams As ProfileSearchParams, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ProfileSearchOperationCompleted Is Nothing) Then
                ' Created on the first asynchronous ProfileSearch call.
                Me.ProfileSearchOperationCompleted = AddressOf Me.OnProfileSearchOperationCompleted
            End If
            ' Returns before the search completes. Results come through ProfileSearchCompleted.
            Me.InvokeAsync("ProfileSearch", New Object() {pSearchParams, pAuthentication}, Me.ProfileSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnProfileSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProfileSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the raw completion values to subscribers.
                RaiseEvent ProfileSearchCompleted(Me, New ProfileSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProfileSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProfileSave(ByVal pProfile As Profile, ByVal pDetail() As ProfileDetail, ByVal pQuickLinks() As ProfileQuickLinks, ByVal pUsers() As ProfileUser, ByVal pAuthentication As Authentication) As BusinessObjectOutOfProfile
            ' The profile and its three arrays go in one request, in signature order: profile,
            ' details, quick links, users, then authentication. Only the profile is sent as a
            ' single object; the other three are arrays.
            Dim results() As Object = Me.Invoke("ProfileSave", New Object() {pProfile, pDetail, pQuickLinks, pUsers, pAuthentication})
            ' One BusinessObjectOutOfProfile comes back for the profile and all three arrays
            ' together. A Nothing result passes through.
            Return CType(results(0),BusinessObjectOutOfProfile)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProfileSaveAsync(ByVal pProfile As Profile, ByVal pDetail() As ProfileDetail, ByVal pQuickLinks() As ProfileQuickLinks, ByVal pUsers() As ProfileUser, ByVal pAuthentication As Authentication)
            ' Forwards all five values, in order, with Nothing as the state.
            Me.ProfileSaveAsync(pProfile, pDetail, pQuickLinks, pUsers, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProfileSaveAsync(ByVal pProfile As Profile, ByVal pDetail() As ProfileDetail, ByVal pQuickLinks() As ProfileQuickLinks, ByVal pUsers() As ProfileUser, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ProfileSaveOperationCompleted Is Nothing) Then
                ' Created on the first asynchronous ProfileSave call.
                Me.ProfileSaveOperationCompleted = AddressOf Me.OnProfileSaveOperationCompleted
            End If
            ' The argument order must match the blocking ProfileSave above element for element.
            Me.InvokeAsync("ProfileSave", New Object() {pProfile, pDetail, pQuickLinks, pUsers, pAuthentication}, Me.ProfileSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnProfileSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProfileSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' One event reports the outcome of the whole combined save.
                RaiseEvent ProfileSaveCompleted(Me, New ProfileSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FileTypeSelect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FileTypeSelect(ByVal pExportFileType As ExportFileType, ByVal pAuthentication As Authentication) As BusinessObjectOutOfExportFileType
            ' FileTypeSelect and SaveExportFileType take the same argument types and return the
            ' same reply type. Only the operation name decides whether the file type is read or
            ' saved.
            Dim results() As Object = Me.Invoke("FileTypeSelect", New Object() {pExportFileType, pAuthentication})
            ' Typed as BusinessObjectOutOfExportFileType. A Nothing result passes through.
            Return CType(results(0),BusinessObjectOutOfExportFileType)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FileTypeSelectAsync(ByVal pExportFileType As ExportFileType, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing as state.
            Me.FileTypeSelectAsync(pExportFileType, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FileTypeSelectAsync(ByVal pExportFileType As ExportFileType, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.FileTypeSelectOperationCompleted Is Nothing) Then
                ' Kept separate from SaveExportFileType's callback, so a read and a save raise
                ' different events.
                Me.FileTypeSelectOperationCompleted = AddressOf Me.OnFileTypeSelectOperationCompleted
            End If
            ' The file type goes first and the Authentication second, matching the blocking
            ' FileTypeSelect.
            Me.InvokeAsync("FileTypeSelect", New Object() {pExportFileType, pAuthentication}, Me.FileTypeSelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnFileTypeSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.FileTypeSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion values unchanged to FileTypeSelectCompleted.
                RaiseEvent FileTypeSelectCompleted(Me, New FileTypeSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveExportFileType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveExportFileType(ByVal pExportFileType As ExportFileType, ByVal pAuthentication As Authentication) As BusinessObjectOutOfExportFileType
            ' The whole ExportFileType is serialized into the request and sent to the save
            ' operation.
            Dim results() As Object = Me.Invoke("SaveExportFileType", New Object() {pExportFileType, pAuthentication})
            ' Uses the same cast as FileTypeSelect: Nothing passes through and a wrong type
            ' throws.
            Return CType(results(0),BusinessObjectOutOfExportFileType)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveExportFileTypeAsync(ByVal pExportFileType As ExportFileType, ByVal pAuthentication As Authentication)
            ' Forwards with Nothing as state. Two overlapping saves started this way collide.
            Me.SaveExportFileTypeAsync(pExportFileType, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveExportFileTypeAsync(ByVal pExportFileType As ExportFileType, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.SaveExportFileTypeOperationCompleted Is Nothing) Then
                ' Created on the first asynchronous SaveExportFileType call.
                Me.SaveExportFileTypeOperationCompleted = AddressOf Me.OnSaveExportFileTypeOperationCompleted
            End If
            ' Sending "SaveExportFileType" here is what makes this a save rather than a read.
            Me.InvokeAsync("SaveExportFileType", New Object() {pExportFileType, pAuthentication}, Me.SaveExportFileTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveExportFileTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveExportFileTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed save reaches handlers only through Error.
                RaiseEvent SaveExportFileTypeCompleted(Me, New SaveExportFileTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExportFileColumnList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExportFileColumnList(ByVal qltSearchParams As ExportFileTypeSelectParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfExportFileColumn
            ' The parameter is named qltSearchParams but has type ExportFileTypeSelectParam.
            ' Invoke passes it by position, so only its place in the array matters to the call.
            Dim results() As Object = Me.Invoke("ExportFileColumnList", New Object() {qltSearchParams, pAuthentication})
            ' Typed as BusinessObjectOutOfExportFileColumn. A Nothing result stays Nothing.
            Return CType(results(0),BusinessObjectOutOfExportFileColumn)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExportFileColumnListAsync(ByVal qltSearchParams As ExportFileTypeSelectParam, ByVal pAuthentication As Authentication)
            ' Forwards the ExportFileTypeSelectParam object with Nothing as state.
            Me.ExportFileColumnListAsync(qltSearchParams, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExportFileColumnListAsync(ByVal qltSearchParams As ExportFileTypeSelectParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ExportFileColumnListOperationCompleted Is Nothing) Then
                ' Created on the first asynchronous ExportFileColumnList call.
                Me.ExportFileColumnListOperationCompleted = AddressOf Me.OnExportFileColumnListOperationCompleted
            End If
            ' The parameter object goes first and the Authentication second, as in the blocking
            ' call.
            Me.InvokeAsync("ExportFileColumnList", New Object() {qltSearchParams, pAuthentication}, Me.ExportFileColumnListOperationCompleted, userState)
        End Sub
        
        Private Sub OnExportFileColumnListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ExportFileColumnListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards completion values to ExportFileColumnListCompleted.
                RaiseEvent ExportFileColumnListCompleted(Me, New ExportFileColumnListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ApplicationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ApplicationList(ByVal pSearchParams As ApplicationSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfApplication
            ' Sends the ApplicationSearchParam object and returns a
            ' BusinessObjectOutOfApplication.
            Dim results() As Object = Me.Invoke("ApplicationList", New Object() {pSearchParams, pAuthentication})
            ' A Nothing reply passes through. A reply that is not a BusinessObjectOutOfApplication
            ' throws InvalidCastException.
            Return CType(results(0),BusinessObjectOutOfApplication)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ApplicationListAsync(ByVal pSearchParams As ApplicationSearchParam, ByVal pAuthentication As Authentication)
            ' Forwards the search object with Nothing as state.
            Me.ApplicationListAsync(pSearchParams, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ApplicationListAsync(ByVal pSearchParams As ApplicationSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.ApplicationListOperationCompleted Is Nothing) Then
                ' Created on the first asynchronous ApplicationList call and reused after that.
                Me.ApplicationListOperationCompleted = AddressOf Me.OnApplicationListOperationCompleted
            End If
            ' As with every Async call here, a userState already held by a pending call is
            ' rejected by the base class.
            Me.InvokeAsync("ApplicationList", New Object() {pSearchParams, pAuthentication}, Me.ApplicationListOperationCompleted, userState)
        End Sub
        
        Private Sub OnApplicationListOperationCompleted(ByVal arg As Object)
            If (Not (Me.ApplicationListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the four completion values unchanged to ApplicationListCompleted.
                RaiseEvent ApplicationListCompleted(Me, New ApplicationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending call that was started with this same userState object. The
            ' completion handler still runs, with Cancelled set to True, unless no handler is
            ' attached.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an address gets default credentials automatically. Used by the
        ''' constructor and the Url setter only.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and String.Empty return False before any parsing, so an unset address is
            ' treated as not local.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' Returning here means System.Uri is never built from an unset address, so an
                ' empty setting in the constructor does not throw inside this method.
                Return false
            End If
            ' System.Uri throws UriFormatException for a relative or malformed address. A bad Url
            ' value therefore fails here, inside the constructor or the Url setter, before any
            ' request is made.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Only a localhost address on a port of 1024 or higher reaches this line.
                Return true
            End If
            ' Every other absolute address ends here as not local, including remote hosts, machine
            ' names and loopback IP literals.
            Return false
        End Function
    End Class
    
End Namespace
