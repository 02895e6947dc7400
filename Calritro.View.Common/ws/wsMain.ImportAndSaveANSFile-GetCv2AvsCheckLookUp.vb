' Client-side SOAP proxy calls for a set of operations on the main web service, with three entry
' points per operation. The blocking method packs its arguments into an object array, hands it to
' Invoke, and casts the first result slot to the declared return type. The two asynchronous
' overloads send the same array through InvokeAsync. Each operation keeps a callback delegate in a
' field that is created on first use and reused afterward. When a call finishes, the completion
' callbacks unpack InvokeCompletedEventArgs and raise the matching Completed event, but only when
' a handler is attached. The optional userState travels unchanged to the completion arguments so
' callers can match results to requests.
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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ImportAndSaveANSFile", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportAndSaveANSFile(ByVal supplierID As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal data() As Byte, ByVal dealerCode As String) As System.Data.DataSet
            ' Invoke finds the operation by this exact name and maps the array to the SOAP
            ' parameters by position, so the order must stay supplierID, data, dealerCode. The
            ' byte array is written as base64 text because of the XmlElement DataType on the
            ' parameter. A server fault surfaces here as a SoapException, not as a return value.
            Dim results() As Object = Me.Invoke("ImportAndSaveANSFile", New Object() {supplierID, data, dealerCode})
            ' Slot 0 always holds the operation's return value. If the response carries no
            ' dataset, CType of Nothing yields Nothing rather than throwing, so callers should
            ' check for it before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ImportAndSaveANSFileAsync(ByVal supplierID As Integer, ByVal data() As Byte, ByVal dealerCode As String)
            ' Forwards with a Nothing userState. The completion event will then report UserState
            ' as Nothing, and callers that start several imports at once cannot tell the results
            ' apart by state.
            Me.ImportAndSaveANSFileAsync(supplierID, data, dealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ImportAndSaveANSFileAsync(ByVal supplierID As Integer, ByVal data() As Byte, ByVal dealerCode As String, ByVal userState As Object)
            ' The delegate is built once and stored in a field, so repeated async calls share one
            ' callback instance instead of allocating a new delegate each time.
            If (Me.ImportAndSaveANSFileOperationCompleted Is Nothing) Then
                Me.ImportAndSaveANSFileOperationCompleted = AddressOf Me.OnImportAndSaveANSFileOperationCompleted
            End If
            ' Returns at once without waiting for the reply. The base class later calls the stored
            ' delegate with an InvokeCompletedEventArgs, normally on the context that started the
            ' call, such as a UI thread.
            Me.InvokeAsync("ImportAndSaveANSFile", New Object() {supplierID, data, dealerCode}, Me.ImportAndSaveANSFileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class runs this completion path for every ImportAndSaveANSFile async call,
        ''' whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnImportAndSaveANSFileOperationCompleted(ByVal arg As Object)
            ' Reads the hidden backing field of the ImportAndSaveANSFileCompleted event. When no
            ' handler is attached, the result and any error are discarded without notice.
            If (Not (Me.ImportAndSaveANSFileCompletedEvent) Is Nothing) Then
                ' The cast is valid because InvokeAsync always passes its own
                ' InvokeCompletedEventArgs to the callback given to it.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded alongside Results, so a handler must check
                ' them before it reads the dataset, or it may read a result that was never filled.
                RaiseEvent ImportAndSaveANSFileCompleted(Me, New ImportAndSaveANSFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExistingCustomer", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExistingCustomer(ByVal EBusinessProcessID As Integer, ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same positional mapping as the other calls: the order EBusinessProcessID,
            ' CustomerID, strDealerCode must match the service's parameter order, or values land
            ' in the wrong parameters.
            Dim results() As Object = Me.Invoke("ExistingCustomer", New Object() {EBusinessProcessID, CustomerID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExistingCustomerAsync(ByVal EBusinessProcessID As Integer, ByVal CustomerID As Integer, ByVal strDealerCode As String)
            ' The userState becomes Nothing here, so the completed event cannot tell overlapping
            ' ExistingCustomer requests apart.
            Me.ExistingCustomerAsync(EBusinessProcessID, CustomerID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExistingCustomerAsync(ByVal EBusinessProcessID As Integer, ByVal CustomerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback field is filled only on the first async call; later calls reuse it.
            If (Me.ExistingCustomerOperationCompleted Is Nothing) Then
                Me.ExistingCustomerOperationCompleted = AddressOf Me.OnExistingCustomerOperationCompleted
            End If
            ' Sends the same three arguments as the blocking ExistingCustomer. The outcome arrives
            ' only through the ExistingCustomerCompleted event.
            Me.InvokeAsync("ExistingCustomer", New Object() {EBusinessProcessID, CustomerID, strDealerCode}, Me.ExistingCustomerOperationCompleted, userState)
        End Sub
        
        Private Sub OnExistingCustomerOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the finished call is dropped, including any fault reported by
            ' the server.
            If (Not (Me.ExistingCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The new event args receive the raw Results array together with the error, cancel
                ' flag and original userState.
                RaiseEvent ExistingCustomerCompleted(Me, New ExistingCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ExistingCustomerToTheNetwork", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExistingCustomerToTheNetwork(ByVal NetworkID As Integer, ByVal CustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' NetworkID takes the first position where ExistingCustomer sends an e-business
            ' process id. Both send CustomerID and the dealer code in the same later slots.
            Dim results() As Object = Me.Invoke("ExistingCustomerToTheNetwork", New Object() {NetworkID, CustomerID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExistingCustomerToTheNetworkAsync(ByVal NetworkID As Integer, ByVal CustomerID As Integer, ByVal strDealerCode As String)
            ' Delegates to the userState overload with Nothing, so all three-argument callers
            ' share a Nothing state.
            Me.ExistingCustomerToTheNetworkAsync(NetworkID, CustomerID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExistingCustomerToTheNetworkAsync(ByVal NetworkID As Integer, ByVal CustomerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate field is initialised lazily, so the first async call also sets up the
            ' callback for later ones.
            If (Me.ExistingCustomerToTheNetworkOperationCompleted Is Nothing) Then
                Me.ExistingCustomerToTheNetworkOperationCompleted = AddressOf Me.OnExistingCustomerToTheNetworkOperationCompleted
            End If
            ' The array order NetworkID, CustomerID, strDealerCode must stay in step with the
            ' blocking version and the service definition.
            Me.InvokeAsync("ExistingCustomerToTheNetwork", New Object() {NetworkID, CustomerID, strDealerCode}, Me.ExistingCustomerToTheNetworkOperationCompleted, userState)
        End Sub
        
        Private Sub OnExistingCustomerToTheNetworkOperationCompleted(ByVal arg As Object)
            ' The result is raised only when a handler is attached. Otherwise the reply, or its
            ' error, is ignored.
            If (Not (Me.ExistingCustomerToTheNetworkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExistingCustomerToTheNetworkCompleted(Me, New ExistingCustomerToTheNetworkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetEbusinessProcessAdditionalSettings", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEbusinessProcessAdditionalSettings(ByVal strDealerCode As String, ByVal EbusinessProcessID As Integer, ByVal AdditionalSettingID As Integer) As System.Data.DataSet
            ' Unlike most calls here, the dealer code comes first: strDealerCode,
            ' EbusinessProcessID, AdditionalSettingID. Swapping the two integers would still
            ' compile but query the wrong setting.
            Dim results() As Object = Me.Invoke("GetEbusinessProcessAdditionalSettings", New Object() {strDealerCode, EbusinessProcessID, AdditionalSettingID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetEbusinessProcessAdditionalSettingsAsync(ByVal strDealerCode As String, ByVal EbusinessProcessID As Integer, ByVal AdditionalSettingID As Integer)
            ' Passes Nothing as userState, so the completed event's UserState will be Nothing.
            Me.GetEbusinessProcessAdditionalSettingsAsync(strDealerCode, EbusinessProcessID, AdditionalSettingID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetEbusinessProcessAdditionalSettingsAsync(ByVal strDealerCode As String, ByVal EbusinessProcessID As Integer, ByVal AdditionalSettingID As Integer, ByVal userState As Object)
            ' The callback delegate is created once per proxy instance and kept for reuse.
            If (Me.GetEbusinessProcessAdditionalSettingsOperationCompleted Is Nothing) Then
                Me.GetEbusinessProcessAdditionalSettingsOperationCompleted = AddressOf Me.OnGetEbusinessProcessAdditionalSettingsOperationCompleted
            End If
            ' Uses the same argument order as the blocking call, with the dealer code in slot 0.
            Me.InvokeAsync("GetEbusinessProcessAdditionalSettings", New Object() {strDealerCode, EbusinessProcessID, AdditionalSettingID}, Me.GetEbusinessProcessAdditionalSettingsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEbusinessProcessAdditionalSettingsOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached, so unobserved failures leave no
            ' trace.
            If (Not (Me.GetEbusinessProcessAdditionalSettingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives Results, Error, Cancelled and UserState exactly as the base
                ' class reported them.
                RaiseEvent GetEbusinessProcessAdditionalSettingsCompleted(Me, New GetEbusinessProcessAdditionalSettingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetNetworkList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetNetworkList(ByVal strDealerCode As String, ByVal NetworkID As Integer) As System.Data.DataSet
            ' Only two values are sent, the dealer code and then NetworkID. Slot 0 of the reply is
            ' cast to a DataSet, and a missing value becomes Nothing.
            Dim results() As Object = Me.Invoke("GetNetworkList", New Object() {strDealerCode, NetworkID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetNetworkListAsync(ByVal strDealerCode As String, ByVal NetworkID As Integer)
            ' Forwards with a Nothing userState.
            Me.GetNetworkListAsync(strDealerCode, NetworkID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetNetworkListAsync(ByVal strDealerCode As String, ByVal NetworkID As Integer, ByVal userState As Object)
            ' The delegate field is filled on first use and shared by later GetNetworkList async
            ' calls.
            If (Me.GetNetworkListOperationCompleted Is Nothing) Then
                Me.GetNetworkListOperationCompleted = AddressOf Me.OnGetNetworkListOperationCompleted
            End If
            ' Returns immediately. The network list is delivered later through
            ' GetNetworkListCompleted.
            Me.InvokeAsync("GetNetworkList", New Object() {strDealerCode, NetworkID}, Me.GetNetworkListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetNetworkListOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to GetNetworkListCompleted, the result is not delivered
            ' anywhere.
            If (Not (Me.GetNetworkListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetNetworkListCompleted(Me, New GetNetworkListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetSystemSettingsOnLogin", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSystemSettingsOnLogin(ByVal strDealerCode As String) As System.Data.DataSet
            ' The only argument is the dealer code. Slot 0 holds the settings dataset, or Nothing
            ' if none was returned.
            Dim results() As Object = Me.Invoke("GetSystemSettingsOnLogin", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSystemSettingsOnLoginAsync(ByVal strDealerCode As String)
            ' Uses a Nothing userState, so concurrent calls cannot be told apart in the completed
            ' event.
            Me.GetSystemSettingsOnLoginAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSystemSettingsOnLoginAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created lazily on the first async call and reused afterwards.
            If (Me.GetSystemSettingsOnLoginOperationCompleted Is Nothing) Then
                Me.GetSystemSettingsOnLoginOperationCompleted = AddressOf Me.OnGetSystemSettingsOnLoginOperationCompleted
            End If
            ' The one-element argument array mirrors the blocking call.
            Me.InvokeAsync("GetSystemSettingsOnLogin", New Object() {strDealerCode}, Me.GetSystemSettingsOnLoginOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSystemSettingsOnLoginOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached. Errors from an unobserved call
            ' are lost.
            If (Not (Me.GetSystemSettingsOnLoginCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSystemSettingsOnLoginCompleted(Me, New GetSystemSettingsOnLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/EmployeeLoginWithLocking", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeLoginWithLocking(ByVal username As String, ByVal password As String, ByRef employeeID As Integer, ByVal ApplicationID As Integer, ByVal MACAddress As String, ByVal PublicIP As String, ByVal InternalIP As String, ByVal SiteID As Integer, ByRef IsAccountLocked As Boolean, ByVal strDealerCode As String, ByRef serviceTimeOut As Integer, ByRef profileID As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The ByRef values of employeeID, IsAccountLocked, serviceTimeOut and profileID are
            ' sent in the request as they stand. The reply then returns the main value in slot 0
            ' and the four ref values in slots 1 to 4, in declaration order.
            Dim results() As Object = Me.Invoke("EmployeeLoginWithLocking", New Object() {username, password, employeeID, ApplicationID, MACAddress, PublicIP, InternalIP, SiteID, IsAccountLocked, strDealerCode, serviceTimeOut, profileID})
            ' Copies the reply back into the caller's variables. For example, a reply of {bytes,
            ' 42, False, 20, 3} sets employeeID to 42, IsAccountLocked to False, serviceTimeOut to
            ' 20 and profileID to 3. Reordering these lines against the slot indexes would mix the
            ' values up.
            employeeID = CType(results(1),Integer)
            IsAccountLocked = CType(results(2),Boolean)
            serviceTimeOut = CType(results(3),Integer)
            profileID = CType(results(4),Integer)
            ' The return value comes back as base64 and reaches the caller as a byte array. Its
            ' meaning is left to the caller.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmployeeLoginWithLockingAsync(ByVal username As String, ByVal password As String, ByVal employeeID As Integer, ByVal ApplicationID As Integer, ByVal MACAddress As String, ByVal PublicIP As String, ByVal InternalIP As String, ByVal SiteID As Integer, ByVal IsAccountLocked As Boolean, ByVal strDealerCode As String, ByVal serviceTimeOut As Integer, ByVal profileID As Integer)
            ' The async forms take the ref parameters ByVal, so updated values never flow back
            ' through the arguments. They arrive only in the completion event's Results array.
            Me.EmployeeLoginWithLockingAsync(username, password, employeeID, ApplicationID, MACAddress, PublicIP, InternalIP, SiteID, IsAccountLocked, strDealerCode, serviceTimeOut, profileID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmployeeLoginWithLockingAsync(ByVal username As String, ByVal password As String, ByVal employeeID As Integer, ByVal ApplicationID As Integer, ByVal MACAddress As String, ByVal PublicIP As String, ByVal InternalIP As String, ByVal SiteID As Integer, ByVal IsAccountLocked As Boolean, ByVal strDealerCode As String, ByVal serviceTimeOut As Integer, ByVal profileID As Integer, ByVal userState As Object)
            ' The delegate field is created on first use, like the other operations.
            If (Me.EmployeeLoginWithLockingOperationCompleted Is Nothing) Then
                Me.EmployeeLoginWithLockingOperationCompleted = AddressOf Me.OnEmployeeLoginWithLockingOperationCompleted
            End If
            ' Sends all twelve values, including the initial values of the ref-style fields, in
            ' the same order as the blocking call.
            Me.InvokeAsync("EmployeeLoginWithLocking", New Object() {username, password, employeeID, ApplicationID, MACAddress, PublicIP, InternalIP, SiteID, IsAccountLocked, strDealerCode, serviceTimeOut, profileID}, Me.EmployeeLoginWithLockingOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeeLoginWithLockingOperationCompleted(ByVal arg As Object)
            ' Without a handler, the login reply, including any out values and errors, is
            ' discarded.
            If (Not (Me.EmployeeLoginWithLockingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on, so the out values in slots 1 to 4 remain
                ' available to whatever reads these event args.
                RaiseEvent EmployeeLoginWithLockingCompleted(Me, New EmployeeLoginWithLockingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InitDataByteListOptimized", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InitDataByteListOptimized(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String, ByVal strMACAddress As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The reply is a base64 byte array that arrives decoded as a Byte array. The five
            ' arguments must keep the order EmployeeID, SiteID, ApplicationId, strDealerCode,
            ' strMACAddress.
            Dim results() As Object = Me.Invoke("InitDataByteListOptimized", New Object() {EmployeeID, SiteID, ApplicationId, strDealerCode, strMACAddress})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub InitDataByteListOptimizedAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String, ByVal strMACAddress As String)
            ' Calls the full overload with Nothing as userState.
            Me.InitDataByteListOptimizedAsync(EmployeeID, SiteID, ApplicationId, strDealerCode, strMACAddress, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InitDataByteListOptimizedAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String, ByVal strMACAddress As String, ByVal userState As Object)
            ' The callback delegate is set lazily and reused for later calls.
            If (Me.InitDataByteListOptimizedOperationCompleted Is Nothing) Then
                Me.InitDataByteListOptimizedOperationCompleted = AddressOf Me.OnInitDataByteListOptimizedOperationCompleted
            End If
            ' The request is built from the same five values as the blocking call and returns
            ' before the reply arrives.
            Me.InvokeAsync("InitDataByteListOptimized", New Object() {EmployeeID, SiteID, ApplicationId, strDealerCode, strMACAddress}, Me.InitDataByteListOptimizedOperationCompleted, userState)
        End Sub
        
        Private Sub OnInitDataByteListOptimizedOperationCompleted(ByVal arg As Object)
            ' The event is raised only if someone subscribed. Otherwise the byte payload is
            ' dropped.
            If (Not (Me.InitDataByteListOptimizedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InitDataByteListOptimizedCompleted(Me, New InitDataByteListOptimizedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteListNew", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteListNew(ByVal iSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The site id comes before the dealer code here, the reverse of GetNetworkList's
            ' order.
            Dim results() As Object = Me.Invoke("SiteListNew", New Object() {iSiteID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SiteListNewAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String)
            ' The userState defaults to Nothing.
            Me.SiteListNewAsync(iSiteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SiteListNewAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once and shared by all SiteListNew async calls on this
            ' proxy.
            If (Me.SiteListNewOperationCompleted Is Nothing) Then
                Me.SiteListNewOperationCompleted = AddressOf Me.OnSiteListNewOperationCompleted
            End If
            ' Sends the same two values as the blocking call. The reply comes back through
            ' SiteListNewCompleted.
            Me.InvokeAsync("SiteListNew", New Object() {iSiteID, strDealerCode}, Me.SiteListNewOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteListNewOperationCompleted(ByVal arg As Object)
            ' Raises the event only when a handler is attached.
            If (Not (Me.SiteListNewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SiteListNewCompleted(Me, New SiteListNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetCustomersforAccManager", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomersforAccManager(ByVal AccManagerID As Integer, ByVal strDealerCode As String) As Boolean
            ' The reply is a Boolean, not a dataset. If slot 0 were Nothing, CType would turn it
            ' into False, so callers cannot tell False from an empty reply.
            Dim results() As Object = Me.Invoke("GetCustomersforAccManager", New Object() {AccManagerID, strDealerCode})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCustomersforAccManagerAsync(ByVal AccManagerID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.GetCustomersforAccManagerAsync(AccManagerID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCustomersforAccManagerAsync(ByVal AccManagerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback field is filled on the first async call.
            If (Me.GetCustomersforAccManagerOperationCompleted Is Nothing) Then
                Me.GetCustomersforAccManagerOperationCompleted = AddressOf Me.OnGetCustomersforAccManagerOperationCompleted
            End If
            ' Sends AccManagerID then the dealer code, matching the blocking call.
            Me.InvokeAsync("GetCustomersforAccManager", New Object() {AccManagerID, strDealerCode}, Me.GetCustomersforAccManagerOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomersforAccManagerOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the Boolean result and any error are lost.
            If (Not (Me.GetCustomersforAccManagerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustomersforAccManagerCompleted(Me, New GetCustomersforAccManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CustomerListForSaleWithAddressList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function CustomerListForSaleWithAddressList(ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal DealerCode As String) As System.Data.DataSet
            ' The SoapHeader attribute on this method serializes the value held in the member it
            ' names into the request header. That member must therefore be assigned before this
            ' call is made.
            Dim results() As Object = Me.Invoke("CustomerListForSaleWithAddressList", New Object() {CustomerID, bCheckCreditTerms, DealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerListForSaleWithAddressListAsync(ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal DealerCode As String)
            ' Passes Nothing as userState to the full overload.
            Me.CustomerListForSaleWithAddressListAsync(CustomerID, bCheckCreditTerms, DealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerListForSaleWithAddressListAsync(ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal DealerCode As String, ByVal userState As Object)
            ' The delegate is created lazily and stored for reuse.
            If (Me.CustomerListForSaleWithAddressListOperationCompleted Is Nothing) Then
                Me.CustomerListForSaleWithAddressListOperationCompleted = AddressOf Me.OnCustomerListForSaleWithAddressListOperationCompleted
            End If
            ' The call goes through the same operation name, so the header declared for
            ' CustomerListForSaleWithAddressList is sent here too and must be set beforehand.
            Me.InvokeAsync("CustomerListForSaleWithAddressList", New Object() {CustomerID, bCheckCreditTerms, DealerCode}, Me.CustomerListForSaleWithAddressListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerListForSaleWithAddressListOperationCompleted(ByVal arg As Object)
            ' Raises the completed event only when a handler exists.
            If (Not (Me.CustomerListForSaleWithAddressListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerListForSaleWithAddressListCompleted(Me, New CustomerListForSaleWithAddressListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetCv2AvsCheckLookUp", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCv2AvsCheckLookUp(ByVal CountryID As Integer, ByVal ChannelID As Integer, ByVal iCusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Four values are sent in the order CountryID, ChannelID, iCusID, strDealerCode. Slot
            ' 0 of the reply is cast to a DataSet, and an absent value becomes Nothing.
            Dim results() As Object = Me.Invoke("GetCv2AvsCheckLookUp", New Object() {CountryID, ChannelID, iCusID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCv2AvsCheckLookUpAsync(ByVal CountryID As Integer, ByVal ChannelID As Integer, ByVal iCusID As Integer, ByVal strDealerCode As String)
            ' Defaults userState to Nothing before calling the full overload.
            Me.GetCv2AvsCheckLookUpAsync(CountryID, ChannelID, iCusID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCv2AvsCheckLookUpAsync(ByVal CountryID As Integer, ByVal ChannelID As Integer, ByVal iCusID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created on first use and reused for later
            ' GetCv2AvsCheckLookUp calls.
            If (Me.GetCv2AvsCheckLookUpOperationCompleted Is Nothing) Then
                Me.GetCv2AvsCheckLookUpOperationCompleted = AddressOf Me.OnGetCv2AvsCheckLookUpOperationCompleted
            End If
            ' Returns at once. The lookup result is delivered later through the stored completion
            ' callback with the given userState.
            Me.InvokeAsync("GetCv2AvsCheckLookUp", New Object() {CountryID, ChannelID, iCusID, strDealerCode}, Me.GetCv2AvsCheckLookUpOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
