' Wraps a remote SOAP web service in a client proxy that offers twenty remote operations. Each
' operation has a blocking call, a pair of asynchronous starters and a private completion handler
' that turns the base class's completion data into a public event. Both the blocking calls and the
' starters pass the operation name and an ordered argument array to the SoapHttpClientProtocol
' base, which serializes the request and reads the response. Each operation lazily creates one
' SendOrPostCallback, stored in its own field, for the base class to call when the exchange ends.
' The Url and UseDefaultCredentials properties share one flag that decides whether changing the
' address may switch default credentials off.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsNetworkIntegration
    
    ''' <summary>
    ''' The binding attribute gives the SOAP binding name and the XML namespace that every operation
    ''' below writes and reads its messages under. XmlInclude lets the serializer accept a
    ''' TransactionInfo instance wherever one of its base types is declared in a message.
    ''' DebuggerStepThrough makes the debugger step over this class's code rather than into it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="NetworkServiceSoap", [Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TransactionInfo))>  _
    Public Class NetworkService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these twenty SendOrPostCallback fields holds the delegate for one operation's
        ''' completion handler. A field stays Nothing until that operation's first asynchronous call
        ''' creates the delegate. The same delegate is then reused for every later call on this
        ''' instance, and no code here clears it.
        ''' </summary>
        Private ChangePasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VetConsumerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private QueryStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ConfirmDepositOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ConnectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CancelConnectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetUpgradeConsumerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpgradeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private QueryUpgradeStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetEquipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ValidatePortinDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAvailableServicesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetOffersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAvailablePlansOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetUpgradePriceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProcessEUFeesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FetchSharerInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FetchCTNUsageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FetchAvailableSOCsForUpgradeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' While False, the Url setter may turn default credentials off when the address moves away
        ''' from localhost on a port of 1024 or higher. It becomes True through the
        ''' UseDefaultCredentials setter and through the constructor's branch for non-local
        ''' addresses.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Assigned through the shadowed Url setter below. The base class holds no URL yet, so
            ' the setter's first test is False and the value is simply stored.
            Me.Url = "http://localhost/CalritroWelsaNoService/NetworkService.asmx"
            ' This address names no port, so Uri reports the http default of 80. That is below
            ' 1024, so the test fails and the Else branch runs; localhost on port 8080 would take
            ' the first branch instead.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Goes through the shadowed setter, which turns default credentials on and, as a
                ' side effect, sets the explicit flag to True.
                Me.UseDefaultCredentials = true
                ' Must come after the line above, because it undoes the flag that setter just
                ' raised. Leaving it False lets a later move to a non-local Url turn these
                ' automatically chosen credentials off again.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local address the credentials keep the base default and the flag is
                ' set. The Url setter's reset condition can then never hold for this instance,
                ' since only the local branch above leaves the flag False.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base Url only for code that holds the object as NetworkService. A
        ''' variable typed as SoapHttpClientProtocol or one of its bases reaches the base property
        ''' directly and skips the credential logic in the setter.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Three short-circuited tests, in order: the current address is local, credentials
                ' were not chosen explicitly, and the new address is not local. Moving from
                ' localhost on 8080 to a named server clears default credentials, while moving to
                ' localhost on 9090 keeps them. The new value is only parsed as a Uri when the
                ' first two tests pass, so only then can a malformed value throw here.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Written through MyBase rather than the shadowed property, so this automatic
                    ' change is not recorded in the flag as an explicit choice.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Stored only after the tests, because the first test has to read the address
                ' being replaced.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed like Url. A value set through a base-typed reference is therefore not recorded
        ''' in the flag, and a later Url change can still clear it.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment, True or False, counts as explicit. After construction nothing
                ' here sets the flag back to False, so the Url setter never touches credentials
                ' again.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event ChangePasswordCompleted As ChangePasswordCompletedEventHandler
        
        '''<remarks/>
        Public Event VetConsumerCompleted As VetConsumerCompletedEventHandler
        
        '''<remarks/>
        Public Event QueryStatusCompleted As QueryStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event ConfirmDepositCompleted As ConfirmDepositCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateInfoCompleted As UpdateInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event ConnectCompleted As ConnectCompletedEventHandler
        
        '''<remarks/>
        Public Event CancelConnectCompleted As CancelConnectCompletedEventHandler
        
        '''<remarks/>
        Public Event GetUpgradeConsumerCompleted As GetUpgradeConsumerCompletedEventHandler
        
        '''<remarks/>
        Public Event UpgradeCompleted As UpgradeCompletedEventHandler
        
        '''<remarks/>
        Public Event QueryUpgradeStatusCompleted As QueryUpgradeStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event SetEquipmentCompleted As SetEquipmentCompletedEventHandler
        
        '''<remarks/>
        Public Event ValidatePortinDetailsCompleted As ValidatePortinDetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAvailableServicesCompleted As GetAvailableServicesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetOffersCompleted As GetOffersCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAvailablePlansCompleted As GetAvailablePlansCompletedEventHandler
        
        '''<remarks/>
        Public Event GetUpgradePriceCompleted As GetUpgradePriceCompletedEventHandler
        
        '''<remarks/>
        Public Event ProcessEUFeesCompleted As ProcessEUFeesCompletedEventHandler
        
        '''<remarks/>
        Public Event FetchSharerInfoCompleted As FetchSharerInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event FetchCTNUsageCompleted As FetchCTNUsageCompletedEventHandler
        
        '''<remarks/>
        Public Event FetchAvailableSOCsForUpgradeCompleted As FetchAvailableSOCsForUpgradeCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ChangePassword", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChangePassword(ByVal networkID As Integer, ByVal newPassword As String, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication) As BusinessObjectOutOfAuthentication
            ' Blocks until the response arrives. The base class finds this method's SOAP settings
            ' by the name string and serializes the array by position, so the string must equal a
            ' method name here and the array must follow the parameter order. With the wrapped
            ' literal style, each parameter name is also a request element name, so renaming one
            ' changes the message. Server faults are thrown as SoapException and transport
            ' failures as WebException.
            Dim results() As Object = Me.Invoke("ChangePassword", New Object() {networkID, newPassword, serviceAuth, networkAuth})
            ' The single return value sits at index 0. A reply with no return element deserializes
            ' as Nothing, which CType passes on unchanged, so callers must allow for a Nothing
            ' result.
            Return CType(results(0),BusinessObjectOutOfAuthentication)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ChangePasswordAsync(ByVal networkID As Integer, ByVal newPassword As String, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication)
            ' Starts the call with Nothing as the state object. The completion event then reports
            ' Nothing as UserState, and the caller has no token of its own to give CancelAsync for
            ' this call.
            Me.ChangePasswordAsync(networkID, newPassword, serviceAuth, networkAuth, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ChangePasswordAsync(ByVal networkID As Integer, ByVal newPassword As String, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication, ByVal userState As Object)
            ' The delegate is built on the first asynchronous ChangePassword call only. Every
            ' later call on this instance completes through that same stored handler.
            If (Me.ChangePasswordOperationCompleted Is Nothing) Then
                Me.ChangePasswordOperationCompleted = AddressOf Me.OnChangePasswordOperationCompleted
            End If
            ' Returns at once while the base class sends the request in the background, then calls
            ' the stored delegate with an InvokeCompletedEventArgs. Failures and cancellation of
            ' the exchange do not throw here; they arrive in that argument's Error and Cancelled
            ' values.
            Me.InvokeAsync("ChangePassword", New Object() {networkID, newPassword, serviceAuth, networkAuth}, Me.ChangePasswordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class posts this callback through the synchronization context that was current
        ''' when the call started, so in a Windows Forms or WPF app the handler runs on the UI
        ''' thread. Its arg is the InvokeCompletedEventArgs, passed as a plain Object.
        ''' </summary>
        Private Sub OnChangePasswordOperationCompleted(ByVal arg As Object)
            ' ChangePasswordCompletedEvent is the hidden field Visual Basic declares for the
            ' ChangePasswordCompleted event. It is Nothing when no handler is attached, and the
            ' outcome, including any error, is then silently dropped.
            If (Not (Me.ChangePasswordCompletedEvent) Is Nothing) Then
                ' The cast is needed because SendOrPostCallback hands over its argument as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Repackages the raw results array, error, cancellation flag and caller state into
                ' this operation's own event argument type, then raises the event with this proxy
                ' as sender.
                RaiseEvent ChangePasswordCompleted(Me, New ChangePasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VetConsumer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VetConsumer(ByVal networkID As Integer, ByVal contractInfo As ContractInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication) As BusinessObjectOutOfContractInfo
            ' Sends the network ID, a ContractInfo and two Authentication objects in that order
            ' and waits for the reply. The names networkID, contractInfo, serviceAuth and
            ' networkAuth double as the element names inside the wrapped request.
            Dim results() As Object = Me.Invoke("VetConsumer", New Object() {networkID, contractInfo, serviceAuth, networkAuth})
            ' The reply is typed BusinessObjectOutOfContractInfo, the same type that QueryStatus,
            ' ConfirmDeposit, UpdateInfo, Connect and CancelConnect return.
            Return CType(results(0),BusinessObjectOutOfContractInfo)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VetConsumerAsync(ByVal networkID As Integer, ByVal contractInfo As ContractInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication)
            Me.VetConsumerAsync(networkID, contractInfo, serviceAuth, networkAuth, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VetConsumerAsync(ByVal networkID As Integer, ByVal contractInfo As ContractInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication, ByVal userState As Object)
            ' A separate field per operation means each event type gets a handler that builds the
            ' matching event argument class.
            If (Me.VetConsumerOperationCompleted Is Nothing) Then
                Me.VetConsumerOperationCompleted = AddressOf Me.OnVetConsumerOperationCompleted
            End If
            Me.InvokeAsync("VetConsumer", New Object() {networkID, contractInfo, serviceAuth, networkAuth}, Me.VetConsumerOperationCompleted, userState)
        End Sub
        
        Private Sub OnVetConsumerOperationCompleted(ByVal arg As Object)
            ' A VetConsumer completion that arrives while no VetConsumerCompleted handler is
            ' attached is lost. Attach handlers before starting the call.
            If (Not (Me.VetConsumerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VetConsumerCompleted(Me, New VetConsumerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QueryStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function QueryStatus(ByVal networkID As Integer, ByVal transactionID As String, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication) As BusinessObjectOutOfContractInfo
            ' The second argument is a transaction ID string rather than a data object.
            ' CancelConnect and QueryUpgradeStatus take the same argument shape.
            Dim results() As Object = Me.Invoke("QueryStatus", New Object() {networkID, transactionID, serviceAuth, networkAuth})
            Return CType(results(0),BusinessObjectOutOfContractInfo)
        End Function
        
        '''<remarks/>
        Public Overloads Sub QueryStatusAsync(ByVal networkID As Integer, ByVal transactionID As String, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication)
            ' Suits callers that need not tell concurrent QueryStatus calls apart; it forwards
            ' Nothing as the user state.
            Me.QueryStatusAsync(networkID, transactionID, serviceAuth, networkAuth, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueryStatusAsync(ByVal networkID As Integer, ByVal transactionID As String, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication, ByVal userState As Object)
            If (Me.QueryStatusOperationCompleted Is Nothing) Then
                Me.QueryStatusOperationCompleted = AddressOf Me.OnQueryStatusOperationCompleted
            End If
            ' The same user state comes back unchanged in the QueryStatusCompleted arguments. A
            ' handler uses it to match a reply to the request that started it when several queries
            ' are in flight.
            Me.InvokeAsync("QueryStatus", New Object() {networkID, transactionID, serviceAuth, networkAuth}, Me.QueryStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnQueryStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.QueryStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent QueryStatusCompleted(Me, New QueryStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ConfirmDeposit", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConfirmDeposit(ByVal networkID As Integer, ByVal depositInfo As DepositInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication) As BusinessObjectOutOfContractInfo
            ' The DepositInfo is serialized as it stands when Invoke runs. The calling thread
            ' stays blocked until the server answers or the base class Timeout expires.
            Dim results() As Object = Me.Invoke("ConfirmDeposit", New Object() {networkID, depositInfo, serviceAuth, networkAuth})
            Return CType(results(0),BusinessObjectOutOfContractInfo)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConfirmDepositAsync(ByVal networkID As Integer, ByVal depositInfo As DepositInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication)
            Me.ConfirmDepositAsync(networkID, depositInfo, serviceAuth, networkAuth, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConfirmDepositAsync(ByVal networkID As Integer, ByVal depositInfo As DepositInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication, ByVal userState As Object)
            If (Me.ConfirmDepositOperationCompleted Is Nothing) Then
                Me.ConfirmDepositOperationCompleted = AddressOf Me.OnConfirmDepositOperationCompleted
            End If
            ' This method places no limit on overlapping calls. Each completion raises
            ' ConfirmDepositCompleted on its own, told apart only by its user state.
            Me.InvokeAsync("ConfirmDeposit", New Object() {networkID, depositInfo, serviceAuth, networkAuth}, Me.ConfirmDepositOperationCompleted, userState)
        End Sub
        
        Private Sub OnConfirmDepositOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConfirmDepositCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConfirmDepositCompleted(Me, New ConfirmDepositCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateInfo(ByVal networkID As Integer, ByVal networkMessage As NetworkMessage, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication) As BusinessObjectOutOfContractInfo
            ' Sends a NetworkMessage as the second argument. The operation name string and the
            ' array order must stay in step with this signature, because the base class matches
            ' them by position.
            Dim results() As Object = Me.Invoke("UpdateInfo", New Object() {networkID, networkMessage, serviceAuth, networkAuth})
            Return CType(results(0),BusinessObjectOutOfContractInfo)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateInfoAsync(ByVal networkID As Integer, ByVal networkMessage As NetworkMessage, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication)
            Me.UpdateInfoAsync(networkID, networkMessage, serviceAuth, networkAuth, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateInfoAsync(ByVal networkID As Integer, ByVal networkMessage As NetworkMessage, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication, ByVal userState As Object)
            If (Me.UpdateInfoOperationCompleted Is Nothing) Then
                Me.UpdateInfoOperationCompleted = AddressOf Me.OnUpdateInfoOperationCompleted
            End If
            Me.InvokeAsync("UpdateInfo", New Object() {networkID, networkMessage, serviceAuth, networkAuth}, Me.UpdateInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateInfoOperationCompleted(ByVal arg As Object)
            ' Handlers of UpdateInfoCompleted receive this proxy as sender, so one handler shared
            ' by several proxies can tell them apart.
            If (Not (Me.UpdateInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateInfoCompleted(Me, New UpdateInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Connect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Connect(ByVal networkID As Integer, ByVal contractInfo As ContractInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication) As BusinessObjectOutOfContractInfo
            ' Same argument shape as VetConsumer, but it is sent under the Connect SOAP action and
            ' wrapper element named in the attribute. Those are what distinguish the two requests.
            Dim results() As Object = Me.Invoke("Connect", New Object() {networkID, contractInfo, serviceAuth, networkAuth})
            Return CType(results(0),BusinessObjectOutOfContractInfo)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConnectAsync(ByVal networkID As Integer, ByVal contractInfo As ContractInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication)
            Me.ConnectAsync(networkID, contractInfo, serviceAuth, networkAuth, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConnectAsync(ByVal networkID As Integer, ByVal contractInfo As ContractInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication, ByVal userState As Object)
            If (Me.ConnectOperationCompleted Is Nothing) Then
                Me.ConnectOperationCompleted = AddressOf Me.OnConnectOperationCompleted
            End If
            ' The argument array is built fresh on each call, so changing the ContractInfo after
            ' this returns may still affect the request if serialization has not happened yet.
            Me.InvokeAsync("Connect", New Object() {networkID, contractInfo, serviceAuth, networkAuth}, Me.ConnectOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectCompleted(Me, New ConnectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CancelConnect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelConnect(ByVal networkID As Integer, ByVal transactionID As String, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication) As BusinessObjectOutOfContractInfo
            ' Takes the same arguments as QueryStatus: the network ID, a transaction ID string and
            ' the two Authentication objects.
            Dim results() As Object = Me.Invoke("CancelConnect", New Object() {networkID, transactionID, serviceAuth, networkAuth})
            Return CType(results(0),BusinessObjectOutOfContractInfo)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CancelConnectAsync(ByVal networkID As Integer, ByVal transactionID As String, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication)
            ' CancelConnect is a remote operation. It is unrelated to CancelAsync at the end of
            ' this class, which only stops a pending local asynchronous call.
            Me.CancelConnectAsync(networkID, transactionID, serviceAuth, networkAuth, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CancelConnectAsync(ByVal networkID As Integer, ByVal transactionID As String, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication, ByVal userState As Object)
            If (Me.CancelConnectOperationCompleted Is Nothing) Then
                Me.CancelConnectOperationCompleted = AddressOf Me.OnCancelConnectOperationCompleted
            End If
            Me.InvokeAsync("CancelConnect", New Object() {networkID, transactionID, serviceAuth, networkAuth}, Me.CancelConnectOperationCompleted, userState)
        End Sub
        
        Private Sub OnCancelConnectOperationCompleted(ByVal arg As Object)
            ' An error in the exchange reaches handlers through the Error value passed into
            ' CancelConnectCompletedEventArgs; it is not thrown on this thread.
            If (Not (Me.CancelConnectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CancelConnectCompleted(Me, New CancelConnectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUpgradeConsumer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUpgradeConsumer(ByVal networkID As Integer, ByVal upgradeInfo As UpgradeInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication) As BusinessObjectOutOfUpgradeInfo
            ' Takes an UpgradeInfo. This operation, Upgrade, QueryUpgradeStatus, SetEquipment and
            ' GetUpgradePrice all return BusinessObjectOutOfUpgradeInfo, so one piece of code can
            ' handle all their results.
            Dim results() As Object = Me.Invoke("GetUpgradeConsumer", New Object() {networkID, upgradeInfo, serviceAuth, networkAuth})
            Return CType(results(0),BusinessObjectOutOfUpgradeInfo)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetUpgradeConsumerAsync(ByVal networkID As Integer, ByVal upgradeInfo As UpgradeInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication)
            Me.GetUpgradeConsumerAsync(networkID, upgradeInfo, serviceAuth, networkAuth, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetUpgradeConsumerAsync(ByVal networkID As Integer, ByVal upgradeInfo As UpgradeInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication, ByVal userState As Object)
            If (Me.GetUpgradeConsumerOperationCompleted Is Nothing) Then
                Me.GetUpgradeConsumerOperationCompleted = AddressOf Me.OnGetUpgradeConsumerOperationCompleted
            End If
            ' Arguments go into the array in signature order: network ID, UpgradeInfo, then the
            ' two Authentication objects.
            Me.InvokeAsync("GetUpgradeConsumer", New Object() {networkID, upgradeInfo, serviceAuth, networkAuth}, Me.GetUpgradeConsumerOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUpgradeConsumerOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetUpgradeConsumerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUpgradeConsumerCompleted(Me, New GetUpgradeConsumerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Upgrade", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Upgrade(ByVal networkID As Integer, ByVal upgradeInfo As UpgradeInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication) As BusinessObjectOutOfUpgradeInfo
            ' Same arguments and result type as GetUpgradeConsumer, sent under the Upgrade SOAP
            ' action.
            Dim results() As Object = Me.Invoke("Upgrade", New Object() {networkID, upgradeInfo, serviceAuth, networkAuth})
            Return CType(results(0),BusinessObjectOutOfUpgradeInfo)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpgradeAsync(ByVal networkID As Integer, ByVal upgradeInfo As UpgradeInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication)
            Me.UpgradeAsync(networkID, upgradeInfo, serviceAuth, networkAuth, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpgradeAsync(ByVal networkID As Integer, ByVal upgradeInfo As UpgradeInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication, ByVal userState As Object)
            If (Me.UpgradeOperationCompleted Is Nothing) Then
                Me.UpgradeOperationCompleted = AddressOf Me.OnUpgradeOperationCompleted
            End If
            ' userState only identifies this pending call to the base class and is handed back
            ' untouched. It is not sent to the server.
            Me.InvokeAsync("Upgrade", New Object() {networkID, upgradeInfo, serviceAuth, networkAuth}, Me.UpgradeOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpgradeOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpgradeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpgradeCompleted(Me, New UpgradeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QueryUpgradeStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function QueryUpgradeStatus(ByVal networkID As Integer, ByVal transactionID As String, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication) As BusinessObjectOutOfUpgradeInfo
            ' A transaction-ID query like QueryStatus, but its reply is deserialized as the
            ' upgrade-info type rather than the contract-info type.
            Dim results() As Object = Me.Invoke("QueryUpgradeStatus", New Object() {networkID, transactionID, serviceAuth, networkAuth})
            Return CType(results(0),BusinessObjectOutOfUpgradeInfo)
        End Function
        
        '''<remarks/>
        Public Overloads Sub QueryUpgradeStatusAsync(ByVal networkID As Integer, ByVal transactionID As String, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication)
            Me.QueryUpgradeStatusAsync(networkID, transactionID, serviceAuth, networkAuth, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub QueryUpgradeStatusAsync(ByVal networkID As Integer, ByVal transactionID As String, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication, ByVal userState As Object)
            If (Me.QueryUpgradeStatusOperationCompleted Is Nothing) Then
                Me.QueryUpgradeStatusOperationCompleted = AddressOf Me.OnQueryUpgradeStatusOperationCompleted
            End If
            Me.InvokeAsync("QueryUpgradeStatus", New Object() {networkID, transactionID, serviceAuth, networkAuth}, Me.QueryUpgradeStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnQueryUpgradeStatusOperationCompleted(ByVal arg As Object)
            ' Uses the hidden backing field of QueryUpgradeStatusCompleted, so renaming the event
            ' also renames the field this test reads.
            If (Not (Me.QueryUpgradeStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent QueryUpgradeStatusCompleted(Me, New QueryUpgradeStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetEquipment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetEquipment(ByVal networkID As Integer, ByVal equipmentInfo As Equipment, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication) As BusinessObjectOutOfUpgradeInfo
            ' The parameter is named equipmentInfo while its type is Equipment. Because the
            ' parameter name becomes the request element name, the element is equipmentInfo.
            Dim results() As Object = Me.Invoke("SetEquipment", New Object() {networkID, equipmentInfo, serviceAuth, networkAuth})
            Return CType(results(0),BusinessObjectOutOfUpgradeInfo)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetEquipmentAsync(ByVal networkID As Integer, ByVal equipmentInfo As Equipment, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication)
            Me.SetEquipmentAsync(networkID, equipmentInfo, serviceAuth, networkAuth, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetEquipmentAsync(ByVal networkID As Integer, ByVal equipmentInfo As Equipment, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication, ByVal userState As Object)
            If (Me.SetEquipmentOperationCompleted Is Nothing) Then
                Me.SetEquipmentOperationCompleted = AddressOf Me.OnSetEquipmentOperationCompleted
            End If
            ' The equipmentInfo reference is captured in the array. Any later change the caller
            ' makes to it before serialization can still reach the request.
            Me.InvokeAsync("SetEquipment", New Object() {networkID, equipmentInfo, serviceAuth, networkAuth}, Me.SetEquipmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetEquipmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetEquipmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetEquipmentCompleted(Me, New SetEquipmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ValidatePortinDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidatePortinDetails(ByVal networkID As Integer, ByVal portingInfo() As PortingInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication) As BusinessObjectOutOfStatus
            ' portingInfo is an array; XmlSerializer writes it as one portingInfo element with a
            ' child element for each item.
            Dim results() As Object = Me.Invoke("ValidatePortinDetails", New Object() {networkID, portingInfo, serviceAuth, networkAuth})
            ' ValidatePortinDetails is the only operation here that returns
            ' BusinessObjectOutOfStatus.
            Return CType(results(0),BusinessObjectOutOfStatus)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ValidatePortinDetailsAsync(ByVal networkID As Integer, ByVal portingInfo() As PortingInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication)
            Me.ValidatePortinDetailsAsync(networkID, portingInfo, serviceAuth, networkAuth, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ValidatePortinDetailsAsync(ByVal networkID As Integer, ByVal portingInfo() As PortingInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication, ByVal userState As Object)
            If (Me.ValidatePortinDetailsOperationCompleted Is Nothing) Then
                Me.ValidatePortinDetailsOperationCompleted = AddressOf Me.OnValidatePortinDetailsOperationCompleted
            End If
            Me.InvokeAsync("ValidatePortinDetails", New Object() {networkID, portingInfo, serviceAuth, networkAuth}, Me.ValidatePortinDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnValidatePortinDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidatePortinDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array handed on holds this operation's single return value at index
                ' 0, the same position the blocking call reads.
                RaiseEvent ValidatePortinDetailsCompleted(Me, New ValidatePortinDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAvailableServices", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAvailableServices(ByVal networkID As Integer, ByVal pricePlan As PricePlan, ByVal contractInfo As ContractInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication) As BusinessObjectOutOfServiceOption
            ' The only operation here with five arguments. The PricePlan comes before the
            ' ContractInfo both in the signature and in the array, and swapping them in only one
            ' place would misalign the request.
            Dim results() As Object = Me.Invoke("GetAvailableServices", New Object() {networkID, pricePlan, contractInfo, serviceAuth, networkAuth})
            Return CType(results(0),BusinessObjectOutOfServiceOption)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAvailableServicesAsync(ByVal networkID As Integer, ByVal pricePlan As PricePlan, ByVal contractInfo As ContractInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication)
            ' Forwards all five arguments plus Nothing. Keep its order in step with the
            ' six-argument overload whenever either one changes.
            Me.GetAvailableServicesAsync(networkID, pricePlan, contractInfo, serviceAuth, networkAuth, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAvailableServicesAsync(ByVal networkID As Integer, ByVal pricePlan As PricePlan, ByVal contractInfo As ContractInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication, ByVal userState As Object)
            If (Me.GetAvailableServicesOperationCompleted Is Nothing) Then
                Me.GetAvailableServicesOperationCompleted = AddressOf Me.OnGetAvailableServicesOperationCompleted
            End If
            ' Five payload values plus the callback and state; the base class does not check the
            ' array length against the signature before sending.
            Me.InvokeAsync("GetAvailableServices", New Object() {networkID, pricePlan, contractInfo, serviceAuth, networkAuth}, Me.GetAvailableServicesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAvailableServicesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAvailableServicesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAvailableServicesCompleted(Me, New GetAvailableServicesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOffers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOffers(ByVal networkID As Integer, ByVal contractInfo As ContractInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication) As BusinessObjectOutOfOffer
            ' Sends the same four arguments as VetConsumer and Connect but reads the reply as
            ' BusinessObjectOutOfOffer.
            Dim results() As Object = Me.Invoke("GetOffers", New Object() {networkID, contractInfo, serviceAuth, networkAuth})
            Return CType(results(0),BusinessObjectOutOfOffer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetOffersAsync(ByVal networkID As Integer, ByVal contractInfo As ContractInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication)
            Me.GetOffersAsync(networkID, contractInfo, serviceAuth, networkAuth, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetOffersAsync(ByVal networkID As Integer, ByVal contractInfo As ContractInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication, ByVal userState As Object)
            If (Me.GetOffersOperationCompleted Is Nothing) Then
                Me.GetOffersOperationCompleted = AddressOf Me.OnGetOffersOperationCompleted
            End If
            Me.InvokeAsync("GetOffers", New Object() {networkID, contractInfo, serviceAuth, networkAuth}, Me.GetOffersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetOffersOperationCompleted(ByVal arg As Object)
            ' GetOffersCompleted handlers must be attached on this same instance, since the
            ' callback field and the event both belong to it.
            If (Not (Me.GetOffersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetOffersCompleted(Me, New GetOffersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAvailablePlans", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAvailablePlans(ByVal networkID As Integer, ByVal contractInfo As ContractInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication) As BusinessObjectOutOfPricePlan
            ' Same request shape as GetOffers; only the SOAP action, wrapper element and the
            ' BusinessObjectOutOfPricePlan result type differ.
            Dim results() As Object = Me.Invoke("GetAvailablePlans", New Object() {networkID, contractInfo, serviceAuth, networkAuth})
            Return CType(results(0),BusinessObjectOutOfPricePlan)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAvailablePlansAsync(ByVal networkID As Integer, ByVal contractInfo As ContractInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication)
            Me.GetAvailablePlansAsync(networkID, contractInfo, serviceAuth, networkAuth, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAvailablePlansAsync(ByVal networkID As Integer, ByVal contractInfo As ContractInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication, ByVal userState As Object)
            If (Me.GetAvailablePlansOperationCompleted Is Nothing) Then
                Me.GetAvailablePlansOperationCompleted = AddressOf Me.OnGetAvailablePlansOperationCompleted
            End If
            Me.InvokeAsync("GetAvailablePlans", New Object() {networkID, contractInfo, serviceAuth, networkAuth}, Me.GetAvailablePlansOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAvailablePlansOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAvailablePlansCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAvailablePlansCompleted(Me, New GetAvailablePlansCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUpgradePrice", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUpgradePrice(ByVal networkID As Integer, ByVal upgradeInfo As UpgradeInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication) As BusinessObjectOutOfUpgradeInfo
            ' Takes an UpgradeInfo like Upgrade and GetUpgradeConsumer, under its own SOAP action.
            Dim results() As Object = Me.Invoke("GetUpgradePrice", New Object() {networkID, upgradeInfo, serviceAuth, networkAuth})
            Return CType(results(0),BusinessObjectOutOfUpgradeInfo)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetUpgradePriceAsync(ByVal networkID As Integer, ByVal upgradeInfo As UpgradeInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication)
            Me.GetUpgradePriceAsync(networkID, upgradeInfo, serviceAuth, networkAuth, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetUpgradePriceAsync(ByVal networkID As Integer, ByVal upgradeInfo As UpgradeInfo, ByVal serviceAuth As Authentication, ByVal networkAuth As Authentication, ByVal userState As Object)
            If (Me.GetUpgradePriceOperationCompleted Is Nothing) Then
                ' After this line the field is set for the life of the instance, so later
                ' GetUpgradePrice calls skip creating a delegate.
                Me.GetUpgradePriceOperationCompleted = AddressOf Me.OnGetUpgradePriceOperationCompleted
            End If
            Me.InvokeAsync("GetUpgradePrice", New Object() {networkID, upgradeInfo, serviceAuth, networkAuth}, Me.GetUpgradePriceOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUpgradePriceOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetUpgradePriceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUpgradePriceCompleted(Me, New GetUpgradePriceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProcessEUFees", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProcessEUFees(ByVal networkID As Integer, ByVal euFees As EUFees, ByVal credential As Authentication, ByVal servAuthentication As Authentication) As BusinessObjectOutOfEUFees
            ' From here on the two Authentication parameters are named credential and
            ' servAuthentication instead of serviceAuth and networkAuth. Under the wrapped literal
            ' style those names are the request element names, so renaming them to match the
            ' earlier operations would change the message.
            Dim results() As Object = Me.Invoke("ProcessEUFees", New Object() {networkID, euFees, credential, servAuthentication})
            Return CType(results(0),BusinessObjectOutOfEUFees)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProcessEUFeesAsync(ByVal networkID As Integer, ByVal euFees As EUFees, ByVal credential As Authentication, ByVal servAuthentication As Authentication)
            Me.ProcessEUFeesAsync(networkID, euFees, credential, servAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProcessEUFeesAsync(ByVal networkID As Integer, ByVal euFees As EUFees, ByVal credential As Authentication, ByVal servAuthentication As Authentication, ByVal userState As Object)
            If (Me.ProcessEUFeesOperationCompleted Is Nothing) Then
                Me.ProcessEUFeesOperationCompleted = AddressOf Me.OnProcessEUFeesOperationCompleted
            End If
            ' The array order is networkID, euFees, credential, servAuthentication, matching the
            ' signature exactly as the base class requires.
            Me.InvokeAsync("ProcessEUFees", New Object() {networkID, euFees, credential, servAuthentication}, Me.ProcessEUFeesOperationCompleted, userState)
        End Sub
        
        Private Sub OnProcessEUFeesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProcessEUFeesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProcessEUFeesCompleted(Me, New ProcessEUFeesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FetchSharerInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FetchSharerInfo(ByVal networkID As Integer, ByVal sharerInfo As SharerInfo, ByVal credential As Authentication, ByVal servAuthentication As Authentication) As BusinessObjectOutOfSharerInfo
            ' Sends the SharerInfo under the element name sharerInfo, with the credentials under
            ' the same element names as ProcessEUFees.
            Dim results() As Object = Me.Invoke("FetchSharerInfo", New Object() {networkID, sharerInfo, credential, servAuthentication})
            Return CType(results(0),BusinessObjectOutOfSharerInfo)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FetchSharerInfoAsync(ByVal networkID As Integer, ByVal sharerInfo As SharerInfo, ByVal credential As Authentication, ByVal servAuthentication As Authentication)
            Me.FetchSharerInfoAsync(networkID, sharerInfo, credential, servAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FetchSharerInfoAsync(ByVal networkID As Integer, ByVal sharerInfo As SharerInfo, ByVal credential As Authentication, ByVal servAuthentication As Authentication, ByVal userState As Object)
            If (Me.FetchSharerInfoOperationCompleted Is Nothing) Then
                Me.FetchSharerInfoOperationCompleted = AddressOf Me.OnFetchSharerInfoOperationCompleted
            End If
            Me.InvokeAsync("FetchSharerInfo", New Object() {networkID, sharerInfo, credential, servAuthentication}, Me.FetchSharerInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnFetchSharerInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.FetchSharerInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The SharerInfo result reaches handlers through
                ' FetchSharerInfoCompletedEventArgs, built from the same results array the
                ' blocking call would read.
                RaiseEvent FetchSharerInfoCompleted(Me, New FetchSharerInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FetchCTNUsage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FetchCTNUsage(ByVal networkID As Integer, ByVal ctnUsage As CTNUsage, ByVal credential As Authentication, ByVal servAuthentication As Authentication) As BusinessObjectOutOfCTNUsage
            ' The parameter name ctnUsage is the element name in the request, and the reply is
            ' read as BusinessObjectOutOfCTNUsage.
            Dim results() As Object = Me.Invoke("FetchCTNUsage", New Object() {networkID, ctnUsage, credential, servAuthentication})
            Return CType(results(0),BusinessObjectOutOfCTNUsage)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FetchCTNUsageAsync(ByVal networkID As Integer, ByVal ctnUsage As CTNUsage, ByVal credential As Authentication, ByVal servAuthentication As Authentication)
            Me.FetchCTNUsageAsync(networkID, ctnUsage, credential, servAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FetchCTNUsageAsync(ByVal networkID As Integer, ByVal ctnUsage As CTNUsage, ByVal credential As Authentication, ByVal servAuthentication As Authentication, ByVal userState As Object)
            If (Me.FetchCTNUsageOperationCompleted Is Nothing) Then
                Me.FetchCTNUsageOperationCompleted = AddressOf Me.OnFetchCTNUsageOperationCompleted
            End If
            ' Same pattern as the other starters: the lazily created delegate is passed so the
            ' base class can report back through OnFetchCTNUsageOperationCompleted.
            Me.InvokeAsync("FetchCTNUsage", New Object() {networkID, ctnUsage, credential, servAuthentication}, Me.FetchCTNUsageOperationCompleted, userState)
        End Sub
        
        Private Sub OnFetchCTNUsageOperationCompleted(ByVal arg As Object)
            If (Not (Me.FetchCTNUsageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FetchCTNUsageCompleted(Me, New FetchCTNUsageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FetchAvailableSOCsForUpgrade", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FetchAvailableSOCsForUpgrade(ByVal networkID As Integer, ByVal availSocs As AvailableSOCs, ByVal credential As Authentication, ByVal servAuthentication As Authentication) As BusinessObjectOutOfAvailableSOCs
            ' The parameter is named availSocs, which is the element name the request carries,
            ' even though its type is AvailableSOCs.
            Dim results() As Object = Me.Invoke("FetchAvailableSOCsForUpgrade", New Object() {networkID, availSocs, credential, servAuthentication})
            Return CType(results(0),BusinessObjectOutOfAvailableSOCs)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FetchAvailableSOCsForUpgradeAsync(ByVal networkID As Integer, ByVal availSocs As AvailableSOCs, ByVal credential As Authentication, ByVal servAuthentication As Authentication)
            Me.FetchAvailableSOCsForUpgradeAsync(networkID, availSocs, credential, servAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FetchAvailableSOCsForUpgradeAsync(ByVal networkID As Integer, ByVal availSocs As AvailableSOCs, ByVal credential As Authentication, ByVal servAuthentication As Authentication, ByVal userState As Object)
            If (Me.FetchAvailableSOCsForUpgradeOperationCompleted Is Nothing) Then
                Me.FetchAvailableSOCsForUpgradeOperationCompleted = AddressOf Me.OnFetchAvailableSOCsForUpgradeOperationCompleted
            End If
            Me.InvokeAsync("FetchAvailableSOCsForUpgrade", New Object() {networkID, availSocs, credential, servAuthentication}, Me.FetchAvailableSOCsForUpgradeOperationCompleted, userState)
        End Sub
        
        Private Sub OnFetchAvailableSOCsForUpgradeOperationCompleted(ByVal arg As Object)
            ' This is the last of the twenty handlers; each one checks its own event's hidden
            ' backing field before raising.
            If (Not (Me.FetchAvailableSOCsForUpgradeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FetchAvailableSOCsForUpgradeCompleted(Me, New FetchAvailableSOCsForUpgradeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards to the base class unchanged. Passing the user state given to one of the
            ' asynchronous starters cancels that pending call, and its completion event then
            ' reports Cancelled as True. Calls started through the short overloads were given
            ' Nothing as state.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Counts an address as a local development server only when its host is localhost,
        ''' compared without regard to case, and its port is 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A missing URL, Nothing or String.Empty, returns False before parsing, because the
            ' Uri constructor throws on both.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed address throws UriFormatException here, and the exception
            ' escapes through the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
