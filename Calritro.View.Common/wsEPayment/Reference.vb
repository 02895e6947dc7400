' Implements a SOAP client for a payment service with one operation, GetPrePaidCard. It sends an
' EPaymentRequest plus an Authentication object and gets back a
' BusinessObjectOutOfEPaymentResponse wrapping EPaymentResponse records, each of which can carry
' PrePayCard details. The proxy offers a blocking call and an event-based asynchronous form. In
' the asynchronous form, GetPrePaidCardAsync hands a cached callback to InvokeAsync; that callback
' wraps the completion data in GetPrePaidCardCompletedEventArgs and raises
' GetPrePaidCardCompleted, whose handlers read Result. The shadowed Url and UseDefaultCredentials
' properties share a flag, so default credentials switched on automatically for a localhost
' endpoint are dropped when the address moves elsewhere, unless the caller set them deliberately.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsEPayment
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="EPaymentServiceSoap", [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class EPaymentService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created on the first asynchronous call and reused afterwards, so every InvokeAsync
        ''' receives the same delegate pointing at OnGetPrePaidCardOperationCompleted.
        ''' </summary>
        Private GetPrePaidCardOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has chosen UseDefaultCredentials through the shadowing property;
        ''' while it is False, the Url setter may turn default credentials off again when the
        ''' endpoint stops being local.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Goes through the shadowing Url setter. At this point MyBase.Url is still unset, so
            ' the local-endpoint test on the old value is False and the setter simply stores the
            ' address from application settings.
            Me.Url = Global.Calritro.View.Common.My.MySettings.Default.Calritro_View_Common_wsEPayment_EPaymentService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Assigning through the shadowing property also sets the explicit flag to True,
                ' which is why the next line must follow it to mark this choice as automatic.
                ' Swapped, the flag would stay True and the Url setter would never undo the
                ' choice.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local starting address counts as an explicit decision, so later Url
                ' changes leave the credential setting alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that changing the endpoint can also retract automatically
        ''' enabled default credentials; code holding the object as SoapHttpClientProtocol reaches
        ''' the base property and skips this logic.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Drops default credentials only when all three conditions hold: the current
                ' address is local, the caller never set the option, and the new address is not
                ' local. Example: starting at localhost on port 8080 with no explicit setting,
                ' assigning an address on another host clears the option, while another localhost
                ' port of 1024 or more keeps it.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly, so the explicit flag stays False.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new address is stored whatever the credential outcome. An invalid value can
                ' throw from the local-endpoint test above, but only when the first two conditions
                ' held, because AndAlso stops evaluating early.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property to record that the caller made the choice; as with Url,
        ''' assignments made through a base-type reference bypass the flag.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment, even of the current value, marks the choice as explicit and
                ' protects it from the Url setter.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event GetPrePaidCardCompleted As GetPrePaidCardCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPrePaidCard", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPrePaidCard(ByVal request As EPaymentRequest, ByVal Credentials As Authentication) As BusinessObjectOutOfEPaymentResponse
            ' Blocking call. The arguments are serialized in the order request then Credentials to
            ' match the message parts, and a SOAP fault or transport error is thrown to the caller
            ' rather than returned.
            Dim results() As Object = Me.Invoke("GetPrePaidCard", New Object() {request, Credentials})
            ' Element 0 of the results is the deserialized return value.
            Return CType(results(0),BusinessObjectOutOfEPaymentResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPrePaidCardAsync(ByVal request As EPaymentRequest, ByVal Credentials As Authentication)
            ' Passes Nothing as user state, which leaves handlers no way to tell overlapping calls
            ' apart and gives CancelAsync no distinct token to target.
            Me.GetPrePaidCardAsync(request, Credentials, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPrePaidCardAsync(ByVal request As EPaymentRequest, ByVal Credentials As Authentication, ByVal userState As Object)
            ' Binds the completion callback lazily, once; later calls reuse it.
            If (Me.GetPrePaidCardOperationCompleted Is Nothing) Then
                Me.GetPrePaidCardOperationCompleted = AddressOf Me.OnGetPrePaidCardOperationCompleted
            End If
            ' Returns immediately while the request runs in the background. The callback is posted
            ' through the synchronization context captured here, so a UI caller's handler runs on
            ' its own thread.
            Me.InvokeAsync("GetPrePaidCard", New Object() {request, Credentials}, Me.GetPrePaidCardOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPrePaidCardOperationCompleted(ByVal arg As Object)
            ' Tests the event's hidden backing field, so when nobody has subscribed the outcome is
            ' dropped without building an argument object.
            If (Not (Me.GetPrePaidCardCompletedEvent) Is Nothing) Then
                ' InvokeAsync supplies an InvokeCompletedEventArgs, whose Results, Error,
                ' Cancelled and UserState are copied into the typed arguments on the next line.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPrePaidCardCompleted(Me, New GetPrePaidCardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending call started with this userState; if its completion is then
            ' reported with Cancelled set, reading Result throws InvalidOperationException.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True for an absolute address whose host is localhost, compared
        ''' case-insensitively, on port 1024 or above; the scheme and path play no part.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' An unset address counts as non-local rather than throwing.
                Return false
            End If
            ' A relative or malformed string throws UriFormatException here, which propagates to
            ' the Url setter or the constructor.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Example: localhost on port 8080 gives True; localhost under http with no explicit
            ' port has Port 80 and gives False, as does any other host on any port.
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
    Partial Public Class EPaymentRequest
        
        ''' <summary>
        ''' The XmlSerializer reads and writes the public properties below rather than these fields,
        ''' and each property becomes an element named after it.
        ''' </summary>
        Private transactionIDField As String
        
        Private requestIDField As String
        
        Private requestTypeField As String
        
        Private productIDField As String
        
        Private posIDField As String
        
        ''' <summary>
        ''' Decimal, so an Amount left unset is sent as 0 rather than omitted.
        ''' </summary>
        Private amountField As Decimal
        
        ''' <summary>
        ''' Backs the lowercase currency property, whose name the serializer uses verbatim, so the
        ''' element is currency rather than Currency.
        ''' </summary>
        Private currencyField As String
        
        ''' <summary>
        ''' An EPayChannelID left unset is likewise sent as 0.
        ''' </summary>
        Private ePayChannelIDField As Integer
        
        '''<remarks/>
        Public Property TransactionID() As String
            Get
                Return Me.transactionIDField
            End Get
            Set
                Me.transactionIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RequestType() As String
            Get
                Return Me.requestTypeField
            End Get
            Set
                Me.requestTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductID() As String
            Get
                Return Me.productIDField
            End Get
            Set
                Me.productIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PosID() As String
            Get
                Return Me.posIDField
            End Get
            Set
                Me.posIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EPayChannelID() As Integer
            Get
                Return Me.ePayChannelIDField
            End Get
            Set
                Me.ePayChannelIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class PrePayCard
        
        ''' <summary>
        ''' Card details that reach the client nested inside an EPaymentResponse when the reply is
        ''' deserialized.
        ''' </summary>
        Private pinCodeField As String
        
        ''' <summary>
        ''' Date fields stay at Date.MinValue when the reply omits them, so an absent date and that
        ''' value look the same to a caller.
        ''' </summary>
        Private saleDateField As Date
        
        Private expiryDateField As Date
        
        Private receiptField As String
        
        Private pinSerialField As String
        
        '''<remarks/>
        Public Property PinCode() As String
            Get
                Return Me.pinCodeField
            End Get
            Set
                Me.pinCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SaleDate() As Date
            Get
                Return Me.saleDateField
            End Get
            Set
                Me.saleDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExpiryDate() As Date
            Get
                Return Me.expiryDateField
            End Get
            Set
                Me.expiryDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Receipt() As String
            Get
                Return Me.receiptField
            End Get
            Set
                Me.receiptField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PinSerial() As String
            Get
                Return Me.pinSerialField
            End Get
            Set
                Me.pinSerialField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class EPaymentResponse
        
        ''' <summary>
        ''' Reply record carried in BusinessObjectList; several of its fields share names with the
        ''' fields of EPaymentRequest.
        ''' </summary>
        Private requestIDField As String
        
        Private requestTypeField As String
        
        Private externalTransactionIDField As String
        
        Private productIDField As String
        
        Private posIDField As String
        
        ''' <summary>
        ''' Amount reads 0 when the reply omits it.
        ''' </summary>
        Private amountField As Decimal
        
        Private currencyField As String
        
        Private statusField As String
        
        Private transactionIDField As String
        
        ''' <summary>
        ''' Text returned alongside Status; stays Nothing when the reply has no such element.
        ''' </summary>
        Private errorMessageField As String
        
        ''' <summary>
        ''' Nested card details; stays Nothing when the reply has no such element, so check it
        ''' before dereferencing.
        ''' </summary>
        Private prePayCardDetailsField As PrePayCard
        
        '''<remarks/>
        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RequestType() As String
            Get
                Return Me.requestTypeField
            End Get
            Set
                Me.requestTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExternalTransactionID() As String
            Get
                Return Me.externalTransactionIDField
            End Get
            Set
                Me.externalTransactionIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductID() As String
            Get
                Return Me.productIDField
            End Get
            Set
                Me.productIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PosID() As String
            Get
                Return Me.posIDField
            End Get
            Set
                Me.posIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Amount() As Decimal
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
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
        Public Property TransactionID() As String
            Get
                Return Me.transactionIDField
            End Get
            Set
                Me.transactionIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PrePayCardDetails() As PrePayCard
            Get
                Return Me.prePayCardDetailsField
            End Get
            Set
                Me.prePayCardDetailsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class BusinessObjectOutOfEPaymentResponse
        
        ''' <summary>
        ''' Envelope outcome flag; a service-reported error arrives here as ordinary data rather
        ''' than as an exception from Invoke, so check it along with ErrorCode and Message.
        ''' </summary>
        Private isErrorField As Boolean
        
        Private statusField As String
        
        Private messageField As String
        
        ''' <summary>
        ''' Response records; the serializer leaves this Nothing when the reply contains no list
        ''' element, so a loop over it needs a null check.
        ''' </summary>
        Private businessObjectListField() As EPaymentResponse
        
        ''' <summary>
        ''' Reads 0 when the reply omits it.
        ''' </summary>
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
        Public Property BusinessObjectList() As EPaymentResponse()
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
    Partial Public Class Authentication
        
        ''' <summary>
        ''' Sent as the second argument of each GetPrePaidCard call, in both the blocking and the
        ''' asynchronous forms.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")>  _
    Public Delegate Sub GetPrePaidCardCompletedEventHandler(ByVal sender As Object, ByVal e As GetPrePaidCardCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetPrePaidCardCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Filled straight from InvokeCompletedEventArgs.Results in
        ''' OnGetPrePaidCardOperationCompleted.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BusinessObjectOutOfEPaymentResponse
            Get
                ' Rethrows a failed or cancelled GetPrePaidCard call before the cast; after a
                ' successful call, the envelope's own IsError must still be checked.
                Me.RaiseExceptionIfNecessary
                ' Element 0 is the BusinessObjectOutOfEPaymentResponse envelope, the same type the
                ' blocking call returns.
                Return CType(Me.results(0),BusinessObjectOutOfEPaymentResponse)
            End Get
        End Property
    End Class
    
End Namespace
