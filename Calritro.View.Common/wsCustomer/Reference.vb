' Implements a SOAP client for a customer web service, with serializable request and response
' classes and event-argument classes for asynchronous completion. Each of the four operations has
' two forms. The blocking form packs its arguments into an object array, calls Invoke and casts
' element 0 of the reply to the response type. The async form lazily creates a cached completion
' delegate and calls InvokeAsync; when the call ends, the matching On…OperationCompleted callback
' wraps the library's InvokeCompletedEventArgs in a typed Completed event. The Url and
' UseDefaultCredentials overrides share the useDefaultCredentialsSetExplicitly flag, which decides
' whether changing the endpoint may switch default credentials off.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsCustomer
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="wsCustomerSoap", [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class wsCustomer
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion delegate for the async ImportAndSaveCustomerAddress call. It stays Nothing
        ''' until the first async call, then is reused for every later call on this instance. The
        ''' next three fields follow the same pattern for their operations.
        ''' </summary>
        Private ImportAndSaveCustomerAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomerConnectionListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerLatestContractEndDateGetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerLatestContractEndDateGetWithConnectionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once UseDefaultCredentials has been assigned through this class, or when the
        ''' constructor's starting URL was not local. While it stays False, moving Url from a local
        ''' address to a non-local one turns default credentials off again.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' With no explicit port, an http Uri reports port 80. IsLocalFileSystemWebService then
            ' returns False because 80 is below 1024, so the Else branch runs and the flag starts
            ' as True.
            Me.Url = "http://localhost/CalritroAPIV2/BusinessService/wsCustomer.asmx"
            ' Only a localhost URL with a port of 1024 or higher, for example localhost:8080,
            ' makes the proxy switch default credentials on by itself. The flag stays False to
            ' record that the caller did not choose them.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that every endpoint change first checks the credential rule
        ''' before storing the new address.
        ''' </summary>
        Public Overloads Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' The test reads the old address through MyBase.Url before it is replaced.
                ' Example: the old Url is localhost:8080, the flag is False and the new value is a
                ' remote host, so default credentials go back to False. If the new value is
                ' another local high-port address, the automatic setting is kept.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Assigned through MyBase rather than Me so that the flag stays False. Going
                    ' through Me.UseDefaultCredentials would mark the choice as explicit and stop
                    ' later Url changes from applying this rule.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new address is stored only after the check, because the check depends on the
                ' previous value.
                MyBase.Url = value
            End Set
        End Property
        
        Public Overloads Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Any assignment through this property, including False, counts as an explicit
                ' choice. From then on the Url setter never changes this setting.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event ImportAndSaveCustomerAddressCompleted As ImportAndSaveCustomerAddressCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCustomerConnectionListCompleted As GetCustomerConnectionListCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerLatestContractEndDateGetCompleted As CustomerLatestContractEndDateGetCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerLatestContractEndDateGetWithConnectionCompleted As CustomerLatestContractEndDateGetWithConnectionCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ImportAndSaveCustomerAddress", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportAndSaveCustomerAddress(ByVal CustomerID As Integer, ByVal Customertype As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Data() As Byte, ByVal Credential As Authentication) As BusinessObjectOutOfInt32
            ' Invoke matches the method name to the SoapDocumentMethod attribute above it and
            ' serializes the array in the order of the parameters, so the array order must match
            ' the parameter list. Data is sent as base64 text, and Credential travels as an
            ' Authentication element inside the same request.
            Dim results() As Object = Me.Invoke("ImportAndSaveCustomerAddress", New Object() {CustomerID, Customertype, Data, Credential})
            ' Element 0 holds the return value. A fault from the service is thrown by Invoke,
            ' while a failure the service reports inside the response arrives here as a normal
            ' BusinessObjectOutOfInt32.
            Return CType(results(0),BusinessObjectOutOfInt32)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ImportAndSaveCustomerAddressAsync(ByVal CustomerID As Integer, ByVal Customertype As Integer, ByVal Data() As Byte, ByVal Credential As Authentication)
            ' Forwards with a userState of Nothing. A call started this way cannot be singled out
            ' later by CancelAsync with a specific state object.
            Me.ImportAndSaveCustomerAddressAsync(CustomerID, Customertype, Data, Credential, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ImportAndSaveCustomerAddressAsync(ByVal CustomerID As Integer, ByVal Customertype As Integer, ByVal Data() As Byte, ByVal Credential As Authentication, ByVal userState As Object)
            ' The delegate is built only once, so repeated async calls share one callback
            ' instance.
            If (Me.ImportAndSaveCustomerAddressOperationCompleted Is Nothing) Then
                Me.ImportAndSaveCustomerAddressOperationCompleted = AddressOf Me.OnImportAndSaveCustomerAddressOperationCompleted
            End If
            ' userState is handed back unchanged in the completed event and is the key CancelAsync
            ' uses. The library runs the callback through the synchronization context that was
            ' current when this call was made.
            Me.InvokeAsync("ImportAndSaveCustomerAddress", New Object() {CustomerID, Customertype, Data, Credential}, Me.ImportAndSaveCustomerAddressOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the library's InvokeCompletedEventArgs boxed as Object and converts it into the
        ''' typed completion event for this operation.
        ''' </summary>
        Private Sub OnImportAndSaveCustomerAddressOperationCompleted(ByVal arg As Object)
            ' ImportAndSaveCustomerAddressCompletedEvent is the hidden delegate field VB creates
            ' for the event. It is Nothing when no handler is attached, and in that case the
            ' outcome of the call is silently dropped.
            If (Not (Me.ImportAndSaveCustomerAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error and Cancelled are passed through as they are, even on failure.
                ' The typed Result property decides whether to throw when it is read.
                RaiseEvent ImportAndSaveCustomerAddressCompleted(Me, New ImportAndSaveCustomerAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomerConnectionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomerConnectionList(ByVal NetworkID As Integer, ByVal CustomerID As Integer, ByVal Credential As Authentication) As BusinessObjectOutOfConnection
            ' The service expects NetworkID before CustomerID. Swapping them in the array would
            ' still serialize, because both are Integer, but would send the values under the wrong
            ' element names.
            Dim results() As Object = Me.Invoke("GetCustomerConnectionList", New Object() {NetworkID, CustomerID, Credential})
            ' Returns the connection envelope. Its BusinessObjectList carries the Connection
            ' records, and the proxy does not check IsError.
            Return CType(results(0),BusinessObjectOutOfConnection)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCustomerConnectionListAsync(ByVal NetworkID As Integer, ByVal CustomerID As Integer, ByVal Credential As Authentication)
            ' Convenience overload with no user state, like the other state-less Async overloads.
            Me.GetCustomerConnectionListAsync(NetworkID, CustomerID, Credential, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCustomerConnectionListAsync(ByVal NetworkID As Integer, ByVal CustomerID As Integer, ByVal Credential As Authentication, ByVal userState As Object)
            ' Lazily creates the shared completion delegate for this operation on first use.
            If (Me.GetCustomerConnectionListOperationCompleted Is Nothing) Then
                Me.GetCustomerConnectionListOperationCompleted = AddressOf Me.OnGetCustomerConnectionListOperationCompleted
            End If
            ' The three arguments are packed in the same order as the blocking call, so both forms
            ' produce the same request body.
            Me.InvokeAsync("GetCustomerConnectionList", New Object() {NetworkID, CustomerID, Credential}, Me.GetCustomerConnectionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomerConnectionListOperationCompleted(ByVal arg As Object)
            ' Skips raising when nothing has subscribed to GetCustomerConnectionListCompleted.
            If (Not (Me.GetCustomerConnectionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args keep the raw results array, and its Result property casts element
                ' 0 only when read.
                RaiseEvent GetCustomerConnectionListCompleted(Me, New GetCustomerConnectionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CustomerLatestContractEndDateGet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerLatestContractEndDateGet(ByVal CustomerID As Integer, ByVal PhoneNumber As String, ByVal NetworkID As Integer, ByVal Credential As Authentication) As BusinessObjectOutOfConnection
            ' The string PhoneNumber sits between the two Integer IDs, and the order must follow
            ' the parameter list. The reply uses the same Connection envelope as
            ' GetCustomerConnectionList.
            Dim results() As Object = Me.Invoke("CustomerLatestContractEndDateGet", New Object() {CustomerID, PhoneNumber, NetworkID, Credential})
            Return CType(results(0),BusinessObjectOutOfConnection)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerLatestContractEndDateGetAsync(ByVal CustomerID As Integer, ByVal PhoneNumber As String, ByVal NetworkID As Integer, ByVal Credential As Authentication)
            ' Passes Nothing as user state to the full overload.
            Me.CustomerLatestContractEndDateGetAsync(CustomerID, PhoneNumber, NetworkID, Credential, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerLatestContractEndDateGetAsync(ByVal CustomerID As Integer, ByVal PhoneNumber As String, ByVal NetworkID As Integer, ByVal Credential As Authentication, ByVal userState As Object)
            ' The completion delegate is built once and kept in its field for later calls.
            If (Me.CustomerLatestContractEndDateGetOperationCompleted Is Nothing) Then
                Me.CustomerLatestContractEndDateGetOperationCompleted = AddressOf Me.OnCustomerLatestContractEndDateGetOperationCompleted
            End If
            ' Starts the request without blocking. The outcome comes back only through
            ' CustomerLatestContractEndDateGetCompleted.
            Me.InvokeAsync("CustomerLatestContractEndDateGet", New Object() {CustomerID, PhoneNumber, NetworkID, Credential}, Me.CustomerLatestContractEndDateGetOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerLatestContractEndDateGetOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the completed result is discarded.
            If (Not (Me.CustomerLatestContractEndDateGetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Repackages the library's completion data into the operation-specific args type.
                RaiseEvent CustomerLatestContractEndDateGetCompleted(Me, New CustomerLatestContractEndDateGetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CustomerLatestContractEndDateGetWithConnection", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerLatestContractEndDateGetWithConnection(ByVal CustomerID As Integer, ByVal PhoneNumber As String, ByVal ConnectionID As Integer, ByVal NetworkID As Integer, ByVal Credential As Authentication) As BusinessObjectOutOfConnection
            ' Five arguments are sent. ConnectionID comes between PhoneNumber and NetworkID, which
            ' is the only difference in the request from CustomerLatestContractEndDateGet.
            Dim results() As Object = Me.Invoke("CustomerLatestContractEndDateGetWithConnection", New Object() {CustomerID, PhoneNumber, ConnectionID, NetworkID, Credential})
            Return CType(results(0),BusinessObjectOutOfConnection)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerLatestContractEndDateGetWithConnectionAsync(ByVal CustomerID As Integer, ByVal PhoneNumber As String, ByVal ConnectionID As Integer, ByVal NetworkID As Integer, ByVal Credential As Authentication)
            ' Forwards to the full overload with no user state.
            Me.CustomerLatestContractEndDateGetWithConnectionAsync(CustomerID, PhoneNumber, ConnectionID, NetworkID, Credential, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerLatestContractEndDateGetWithConnectionAsync(ByVal CustomerID As Integer, ByVal PhoneNumber As String, ByVal ConnectionID As Integer, ByVal NetworkID As Integer, ByVal Credential As Authentication, ByVal userState As Object)
            ' Lazily creates the completion delegate for this operation on first use.
            If (Me.CustomerLatestContractEndDateGetWithConnectionOperationCompleted Is Nothing) Then
                Me.CustomerLatestContractEndDateGetWithConnectionOperationCompleted = AddressOf Me.OnCustomerLatestContractEndDateGetWithConnectionOperationCompleted
            End If
            ' The same argument order as the blocking call, with userState passed through for
            ' matching and cancellation.
            Me.InvokeAsync("CustomerLatestContractEndDateGetWithConnection", New Object() {CustomerID, PhoneNumber, ConnectionID, NetworkID, Credential}, Me.CustomerLatestContractEndDateGetWithConnectionOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerLatestContractEndDateGetWithConnectionOperationCompleted(ByVal arg As Object)
            ' Raises nothing when no handler is attached to the matching event.
            If (Not (Me.CustomerLatestContractEndDateGetWithConnectionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed args, whose Result rethrows any stored error when read.
                RaiseEvent CustomerLatestContractEndDateGetWithConnectionCompleted(Me, New CustomerLatestContractEndDateGetWithConnectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Shadows the base method only to expose it here. userState must be the same object
            ' that was given to the Async overload, because calls started with Nothing cannot be
            ' targeted one by one.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing URL returns False before any parsing is tried.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' System.Uri requires an absolute, well-formed address and throws UriFormatException
            ' otherwise. Because the Url setter calls this method, a malformed value fails there.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Authentication
        
        ''' <summary>
        ''' The Authentication fields are serialized as child elements named after the public
        ''' properties. The same object goes as the last argument of every operation in this proxy.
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class CashBack
        
        ''' <summary>
        ''' Decimal and Integer fields default to 0, so an amount or term element missing from a
        ''' response reads as zero rather than as absent.
        ''' </summary>
        Private cashBackAmountField As Decimal
        
        Private cashBackPaymentTermIDField As Integer
        
        '''<remarks/>
        Public Property CashBackAmount() As Decimal
            Get
                Return Me.cashBackAmountField
            End Get
            Set
                Me.cashBackAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CashBackPaymentTermID() As Integer
            Get
                Return Me.cashBackPaymentTermIDField
            End Get
            Set
                Me.cashBackPaymentTermIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ConnectionComponent
        
        ''' <summary>
        ''' Plain Integer with a default of 0 when the element is absent.
        ''' </summary>
        Private saleOrderDetailNoField As Integer
        
        ''' <summary>
        ''' The serialized element name comes from the property name CachBackDetail, so renaming the
        ''' property would change the XML and break matching with the service. It is Nothing when
        ''' the response carries no cash-back element.
        ''' </summary>
        Private cachBackDetailField As CashBack
        
        '''<remarks/>
        Public Property SaleOrderDetailNo() As Integer
            Get
                Return Me.saleOrderDetailNoField
            End Get
            Set
                Me.saleOrderDetailNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CachBackDetail() As CashBack
            Get
                Return Me.cachBackDetailField
            End Get
            Set
                Me.cachBackDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Connection
        
        ''' <summary>
        ''' Connection is one record in BusinessObjectOutOfConnection.BusinessObjectList. Each field
        ''' maps to an element named after its property.
        ''' </summary>
        Private connectionIDField As Integer
        
        Private connectionNoField As Integer
        
        Private serviceProviderField As String
        
        Private networkIDField As Integer
        
        Private connectionTypeField As ConnectionType
        
        Private phoneNumberField As String
        
        Private existingPhoneNumberToPortField As String
        
        Private pACNumberField As String
        
        ''' <summary>
        ''' Date fields are value types, so a date missing from the XML leaves Date.MinValue rather
        ''' than Nothing. Callers cannot tell an absent date from the minimum date by the value
        ''' alone.
        ''' </summary>
        Private pACExpiryDateField As Date
        
        Private noteField As String
        
        Private userNameField As String
        
        ''' <summary>
        ''' Held as a String, unlike ConnectionNo, which is an Integer, so the two are not directly
        ''' comparable without conversion.
        ''' </summary>
        Private mainConnectionNoField As String
        
        ''' <summary>
        ''' EligibleForUpgrade is carried as an Integer rather than a Boolean, while bUpgraded is a
        ''' Boolean. Both default to 0 or False when absent.
        ''' </summary>
        Private eligibleForUpgradeField As Integer
        
        Private bUpgradedField As Boolean
        
        Private mainTariffIDField As Integer
        
        Private upgradeEligibleDateField As Date
        
        ''' <summary>
        ''' Array of components. It is Nothing when the response has no Components element, so check
        ''' it before looping.
        ''' </summary>
        Private componentsField() As ConnectionComponent
        
        Private sendRequestField As String
        
        Private vendorTransactionIDField As String
        
        Private renewalDateField As Date
        
        Private terminatedDateField As Date
        
        Private activatedDateField As Date
        
        '''<remarks/>
        Public Property ConnectionID() As Integer
            Get
                Return Me.connectionIDField
            End Get
            Set
                Me.connectionIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ConnectionNo() As Integer
            Get
                Return Me.connectionNoField
            End Get
            Set
                Me.connectionNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceProvider() As String
            Get
                Return Me.serviceProviderField
            End Get
            Set
                Me.serviceProviderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NetworkID() As Integer
            Get
                Return Me.networkIDField
            End Get
            Set
                Me.networkIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ConnectionType() As ConnectionType
            Get
                Return Me.connectionTypeField
            End Get
            Set
                Me.connectionTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set
                Me.phoneNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExistingPhoneNumberToPort() As String
            Get
                Return Me.existingPhoneNumberToPortField
            End Get
            Set
                Me.existingPhoneNumberToPortField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PACNumber() As String
            Get
                Return Me.pACNumberField
            End Get
            Set
                Me.pACNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PACExpiryDate() As Date
            Get
                Return Me.pACExpiryDateField
            End Get
            Set
                Me.pACExpiryDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
            End Set
        End Property
        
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
        Public Property MainConnectionNo() As String
            Get
                Return Me.mainConnectionNoField
            End Get
            Set
                Me.mainConnectionNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EligibleForUpgrade() As Integer
            Get
                Return Me.eligibleForUpgradeField
            End Get
            Set
                Me.eligibleForUpgradeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property bUpgraded() As Boolean
            Get
                Return Me.bUpgradedField
            End Get
            Set
                Me.bUpgradedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MainTariffID() As Integer
            Get
                Return Me.mainTariffIDField
            End Get
            Set
                Me.mainTariffIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UpgradeEligibleDate() As Date
            Get
                Return Me.upgradeEligibleDateField
            End Get
            Set
                Me.upgradeEligibleDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Components() As ConnectionComponent()
            Get
                Return Me.componentsField
            End Get
            Set
                Me.componentsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SendRequest() As String
            Get
                Return Me.sendRequestField
            End Get
            Set
                Me.sendRequestField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VendorTransactionID() As String
            Get
                Return Me.vendorTransactionIDField
            End Get
            Set
                Me.vendorTransactionIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RenewalDate() As Date
            Get
                Return Me.renewalDateField
            End Get
            Set
                Me.renewalDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TerminatedDate() As Date
            Get
                Return Me.terminatedDateField
            End Get
            Set
                Me.terminatedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ActivatedDate() As Date
            Get
                Return Me.activatedDateField
            End Get
            Set
                Me.activatedDateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class BusinessObjectOutOfConnection
        
        ''' <summary>
        ''' Shared response envelope for three operations. The proxy returns it as it is, so
        ''' IsError, Status, Message and ErrorCode must be inspected by the caller, because a
        ''' service-side failure reported here raises no exception.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private statusField As String
        
        Private messageField As String
        
        ''' <summary>
        ''' The payload list, which can be Nothing or empty. It is only meaningful alongside the
        ''' status fields of the same envelope.
        ''' </summary>
        Private businessObjectListField() As Connection
        
        Private errorCodeField As Integer
        
        '''<remarks/>
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinessObjectList() As Connection()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class BusinessObjectOutOfInt32
        
        ''' <summary>
        ''' Same envelope shape as BusinessObjectOutOfConnection, with an Integer list in place of
        ''' Connection records. It is returned by ImportAndSaveCustomerAddress.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private statusField As String
        
        Private messageField As String
        
        ''' <summary>
        ''' Integer payload list. It is Nothing when the response has no list element.
        ''' </summary>
        Private businessObjectListField() As Integer
        
        Private errorCodeField As Integer
        
        '''<remarks/>
        Public Property IsError() As Boolean
            Get
                Return Me.isErrorField
            End Get
            Set
                Me.isErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BusinessObjectList() As Integer()
            Get
                Return Me.businessObjectListField
            End Get
            Set
                Me.businessObjectListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ImportAndSaveCustomerAddressCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw return values of the async call, with the operation's return value at
        ''' index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly, here the completion callback, can build these
        ''' args.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfInt32
            Get
                ' RaiseExceptionIfNecessary throws InvalidOperationException if the call was
                ' cancelled, or a TargetInvocationException wrapping Error if it failed. This
                ' stops a caller from reading a missing result as if it were valid.
                Me.RaiseExceptionIfNecessary
                ' Reached only on success. The cast yields Nothing if the service returned no
                ' value.
                Return CType(Me.results(0),BusinessObjectOutOfInt32)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetCustomerConnectionListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Return values from InvokeAsync, with the response envelope at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passes error, cancellation and state to the base class, which exposes them as Error,
        ''' Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfConnection
            Get
                ' Reading Result on a failed or cancelled call throws instead of returning.
                Me.RaiseExceptionIfNecessary
                ' Casts index 0 to the connection envelope.
                Return CType(Me.results(0),BusinessObjectOutOfConnection)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CustomerLatestContractEndDateGetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array, with the envelope at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructed only by the completion callback of CustomerLatestContractEndDateGetAsync.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfConnection
            Get
                ' Throws on a failed or cancelled call, so handlers should check Error or
                ' Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' Returns the connection envelope, whose own IsError still needs checking.
                Return CType(Me.results(0),BusinessObjectOutOfConnection)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CustomerLatestContractEndDateGetWithConnectionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results from the async call, with the response at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built only inside this assembly, by the WithConnection completion callback.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfConnection
            Get
                ' Rethrows any stored failure or cancellation before the result is touched.
                Me.RaiseExceptionIfNecessary
                ' Index 0 cast to BusinessObjectOutOfConnection, matching the return type of the
                ' blocking call.
                Return CType(Me.results(0),BusinessObjectOutOfConnection)
            End Get
        End Property
    End Class
End Namespace
