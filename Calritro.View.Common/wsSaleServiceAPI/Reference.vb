' Defines a SOAP client for a sale-order web service and a serializable class that carries sale
' search filters. Each operation has three entry points. A blocking method passes the operation
' name and an argument array to Invoke and casts the first result. An async overload with a user
' state lazily caches a completion delegate and calls InvokeAsync. A shorter async overload passes
' Nothing as that state. The private completion callbacks wrap the framework's completion
' arguments in operation-specific event arguments, and they raise the matching event only when a
' handler is attached. The shadowed Url and UseDefaultCredentials properties share one flag, so
' default credentials that were switched on automatically for a localhost endpoint are dropped
' again when the URL moves elsewhere.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsSaleServiceAPI
    
    ''' <summary>
    ''' The binding attribute ties every SoapDocumentMethod below to the binding named
    ''' SaleServiceSoap. The XmlInclude of ModelBase lets the XML serializer recognise ModelBase
    ''' when it reads or writes request and response objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="SaleServiceSoap", [Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ModelBase))>  _
    Public Class SaleService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these callback fields stays Nothing until the first async call of its operation,
        ''' which creates the delegate. Later calls of that operation reuse the same delegate.
        ''' </summary>
        Private SaleOrderListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaleOrderSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaleOrderSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaleOrderNextReferenceGenerateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InvoiceEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaleOrderCancelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaleOrderSaveWithDespatchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private HotDealsListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Becomes False only when the constructor turned default credentials on by itself for a
        ''' localhost URL. Becomes True once the constructor sees a non-local URL or a caller sets
        ''' UseDefaultCredentials, and after that the Url setter never clears credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The endpoint comes from the application's settings entry rather than a parameter, so the
        ''' settings value decides how credentials start out.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.Calritro_View_Common_wsSaleServiceAPI_SaleService
            ' For example, a URL with host localhost and port 8080 passes the check, so default
            ' credentials are enabled and marked as automatic. The same host on port 80, or any
            ' other host, leaves credentials at the base default and marks them explicit.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows rather than Overrides, so this logic runs only when the object is reached
        ''' through a SaleService reference. Code that holds it as the base protocol type sets the
        ''' URL directly.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current URL is local, credentials were
                ' turned on automatically, and the new URL is not local. Moving from one localhost
                ' port to another keeps default credentials, and any change after an explicit
                ' choice keeps whatever the caller set.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment through this property, True or False, counts as an explicit choice and
        ''' stops the Url setter from changing credentials later.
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
        ''' These events fire only for calls started through the Async overloads. The blocking
        ''' methods return their result directly and never raise them.
        ''' </summary>
        Public Event SaleOrderListCompleted As SaleOrderListCompletedEventHandler
        
        Public Event SaleOrderSaveCompleted As SaleOrderSaveCompletedEventHandler
        
        Public Event SaleOrderSelectCompleted As SaleOrderSelectCompletedEventHandler
        
        Public Event SaleOrderNextReferenceGenerateCompleted As SaleOrderNextReferenceGenerateCompletedEventHandler
        
        Public Event InvoiceEmailCompleted As InvoiceEmailCompletedEventHandler
        
        Public Event SaleOrderCancelCompleted As SaleOrderCancelCompletedEventHandler
        
        Public Event SaleOrderSaveWithDespatchCompleted As SaleOrderSaveWithDespatchCompletedEventHandler
        
        Public Event HotDealsListCompleted As HotDealsListCompletedEventHandler
        
        ''' <summary>
        ''' Document/literal wrapped style, so the request body is one element named after the
        ''' operation, with a child element per parameter. The parameter names pSaleOrder and
        ''' pAuthentication become those element names, so renaming them changes the message sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaleOrderList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderList(ByVal pSaleOrder As SaleSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfSaleOrder
            ' Invoke finds this method's SOAP metadata by the name given, so the string must match
            ' the method name. The arguments are matched to the parameters by position, so their
            ' order must follow the signature. The call blocks until the response arrives, and a
            ' SOAP fault surfaces as an exception here.
            Dim results() As Object = Me.Invoke("SaleOrderList", New Object() {pSaleOrder, pAuthentication})
            ' The first element of the results array is the deserialized return value. If the
            ' response carries no return element, the cast yields Nothing and no exception is
            ' raised.
            Return CType(results(0),BusinessObjectOutOfSaleOrder)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state, which leaves the caller with nothing to tell
        ''' concurrent calls apart in the completion event or to pick a call for CancelAsync.
        ''' </summary>
        Public Overloads Sub SaleOrderListAsync(ByVal pSaleOrder As SaleSearchParam, ByVal pAuthentication As Authentication)
            Me.SaleOrderListAsync(pSaleOrder, pAuthentication, Nothing)
        End Sub
        
        Public Overloads Sub SaleOrderListAsync(ByVal pSaleOrder As SaleSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' Creating the delegate only once avoids allocating a new one on every call, and it
            ' keeps the same callback for overlapping calls of this operation.
            If (Me.SaleOrderListOperationCompleted Is Nothing) Then
                Me.SaleOrderListOperationCompleted = AddressOf Me.OnSaleOrderListOperationCompleted
            End If
            ' Returns at once. The framework later calls the cached callback with an
            ' InvokeCompletedEventArgs, usually on the synchronization context that was current
            ' when the call started.
            Me.InvokeAsync("SaleOrderList", New Object() {pSaleOrder, pAuthentication}, Me.SaleOrderListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs after the async call finishes, fails or is cancelled.
        ''' </summary>
        Private Sub OnSaleOrderListOperationCompleted(ByVal arg As Object)
            ' SaleOrderListCompletedEvent is the backing delegate that Visual Basic creates for
            ' the event, and it is Nothing while no handler is attached. In that case the result,
            ' including any error, is discarded without notice.
            If (Not (Me.SaleOrderListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array, error, cancelled flag and user state are handed on unchanged,
                ' so a handler must check Error and Cancelled before reading the result.
                RaiseEvent SaleOrderListCompleted(Me, New SaleOrderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a full SaleOrder object and gets back the same wrapper type as SaleOrderList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaleOrderSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSave(ByVal pSaleOrder As SaleOrder, ByVal pAuthentication As Authentication) As BusinessObjectOutOfSaleOrder
            ' Same pattern as SaleOrderList, including the positional argument order of order then
            ' authentication.
            Dim results() As Object = Me.Invoke("SaleOrderSave", New Object() {pSaleOrder, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfSaleOrder)
        End Function
        
        Public Overloads Sub SaleOrderSaveAsync(ByVal pSaleOrder As SaleOrder, ByVal pAuthentication As Authentication)
            Me.SaleOrderSaveAsync(pSaleOrder, pAuthentication, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own cached callback, so its completions raise SaleOrderSaveCompleted only and
        ''' never the list event.
        ''' </summary>
        Public Overloads Sub SaleOrderSaveAsync(ByVal pSaleOrder As SaleOrder, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.SaleOrderSaveOperationCompleted Is Nothing) Then
                Me.SaleOrderSaveOperationCompleted = AddressOf Me.OnSaleOrderSaveOperationCompleted
            End If
            Me.InvokeAsync("SaleOrderSave", New Object() {pSaleOrder, pAuthentication}, Me.SaleOrderSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderSaveCompleted(Me, New SaleOrderSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a SaleSelectParam, unlike the list call, which takes SaleSearchParam, yet the
        ''' response is cast to the same BusinessObjectOutOfSaleOrder wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaleOrderSelect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSelect(ByVal pSaleOrder As SaleSelectParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfSaleOrder
            Dim results() As Object = Me.Invoke("SaleOrderSelect", New Object() {pSaleOrder, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfSaleOrder)
        End Function
        
        Public Overloads Sub SaleOrderSelectAsync(ByVal pSaleOrder As SaleSelectParam, ByVal pAuthentication As Authentication)
            Me.SaleOrderSelectAsync(pSaleOrder, pAuthentication, Nothing)
        End Sub
        
        Public Overloads Sub SaleOrderSelectAsync(ByVal pSaleOrder As SaleSelectParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.SaleOrderSelectOperationCompleted Is Nothing) Then
                Me.SaleOrderSelectOperationCompleted = AddressOf Me.OnSaleOrderSelectOperationCompleted
            End If
            Me.InvokeAsync("SaleOrderSelect", New Object() {pSaleOrder, pAuthentication}, Me.SaleOrderSelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderSelectCompleted(Me, New SaleOrderSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends authentication as the only argument, and the response wrapper holds a string
        ''' rather than an order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaleOrderNextReferenceGenerate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderNextReferenceGenerate(ByVal pAuthentication As Authentication) As BusinessObjectOutOfString
            ' The argument array has one element here, matching the single parameter.
            Dim results() As Object = Me.Invoke("SaleOrderNextReferenceGenerate", New Object() {pAuthentication})
            Return CType(results(0),BusinessObjectOutOfString)
        End Function
        
        Public Overloads Sub SaleOrderNextReferenceGenerateAsync(ByVal pAuthentication As Authentication)
            Me.SaleOrderNextReferenceGenerateAsync(pAuthentication, Nothing)
        End Sub
        
        Public Overloads Sub SaleOrderNextReferenceGenerateAsync(ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.SaleOrderNextReferenceGenerateOperationCompleted Is Nothing) Then
                Me.SaleOrderNextReferenceGenerateOperationCompleted = AddressOf Me.OnSaleOrderNextReferenceGenerateOperationCompleted
            End If
            ' The operation name string must match the synchronous method name exactly, because
            ' InvokeAsync finds the SOAP metadata through it.
            Me.InvokeAsync("SaleOrderNextReferenceGenerate", New Object() {pAuthentication}, Me.SaleOrderNextReferenceGenerateOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderNextReferenceGenerateOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderNextReferenceGenerateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderNextReferenceGenerateCompleted(Me, New SaleOrderNextReferenceGenerateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends an InvoiceEmailParam and returns a wrapper around a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvoiceEmail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InvoiceEmail(ByVal pInvoiceEmailParam As InvoiceEmailParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfBoolean
            Dim results() As Object = Me.Invoke("InvoiceEmail", New Object() {pInvoiceEmailParam, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfBoolean)
        End Function
        
        Public Overloads Sub InvoiceEmailAsync(ByVal pInvoiceEmailParam As InvoiceEmailParam, ByVal pAuthentication As Authentication)
            Me.InvoiceEmailAsync(pInvoiceEmailParam, pAuthentication, Nothing)
        End Sub
        
        Public Overloads Sub InvoiceEmailAsync(ByVal pInvoiceEmailParam As InvoiceEmailParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.InvoiceEmailOperationCompleted Is Nothing) Then
                Me.InvoiceEmailOperationCompleted = AddressOf Me.OnInvoiceEmailOperationCompleted
            End If
            ' The invoice parameter comes before authentication, mirroring the synchronous
            ' signature.
            Me.InvokeAsync("InvoiceEmail", New Object() {pInvoiceEmailParam, pAuthentication}, Me.InvoiceEmailOperationCompleted, userState)
        End Sub
        
        Private Sub OnInvoiceEmailOperationCompleted(ByVal arg As Object)
            If (Not (Me.InvoiceEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InvoiceEmailCompleted(Me, New InvoiceEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same SaleOrder type as SaleOrderSave but returns a Boolean wrapper instead of
        ''' an order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaleOrderCancel", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderCancel(ByVal pSaleOrder As SaleOrder, ByVal pAuthentication As Authentication) As BusinessObjectOutOfBoolean
            Dim results() As Object = Me.Invoke("SaleOrderCancel", New Object() {pSaleOrder, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfBoolean)
        End Function
        
        Public Overloads Sub SaleOrderCancelAsync(ByVal pSaleOrder As SaleOrder, ByVal pAuthentication As Authentication)
            Me.SaleOrderCancelAsync(pSaleOrder, pAuthentication, Nothing)
        End Sub
        
        Public Overloads Sub SaleOrderCancelAsync(ByVal pSaleOrder As SaleOrder, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.SaleOrderCancelOperationCompleted Is Nothing) Then
                Me.SaleOrderCancelOperationCompleted = AddressOf Me.OnSaleOrderCancelOperationCompleted
            End If
            ' Shares nothing with the save operation apart from the argument types, and it has its
            ' own callback field and event.
            Me.InvokeAsync("SaleOrderCancel", New Object() {pSaleOrder, pAuthentication}, Me.SaleOrderCancelOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderCancelOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderCancelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderCancelCompleted(Me, New SaleOrderCancelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation with three arguments: the sale order request, the despatch request,
        ''' then authentication. Its return wrapper is typed on SaleOrderRequest.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaleOrderSaveWithDespatch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderSaveWithDespatch(ByVal pSaleOrderRequest As SaleOrderRequest, ByVal pDespatchRequest As DespatchRequest, ByVal pAuthentication As Authentication) As BusinessObjectOutOfSaleOrderRequest
            ' The array order must stay sale order request, despatch request, authentication,
            ' because the elements are matched to the parameters by position.
            Dim results() As Object = Me.Invoke("SaleOrderSaveWithDespatch", New Object() {pSaleOrderRequest, pDespatchRequest, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfSaleOrderRequest)
        End Function
        
        Public Overloads Sub SaleOrderSaveWithDespatchAsync(ByVal pSaleOrderRequest As SaleOrderRequest, ByVal pDespatchRequest As DespatchRequest, ByVal pAuthentication As Authentication)
            Me.SaleOrderSaveWithDespatchAsync(pSaleOrderRequest, pDespatchRequest, pAuthentication, Nothing)
        End Sub
        
        Public Overloads Sub SaleOrderSaveWithDespatchAsync(ByVal pSaleOrderRequest As SaleOrderRequest, ByVal pDespatchRequest As DespatchRequest, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.SaleOrderSaveWithDespatchOperationCompleted Is Nothing) Then
                Me.SaleOrderSaveWithDespatchOperationCompleted = AddressOf Me.OnSaleOrderSaveWithDespatchOperationCompleted
            End If
            ' The same three arguments in the same order as the blocking call, followed by the
            ' caller's user state.
            Me.InvokeAsync("SaleOrderSaveWithDespatch", New Object() {pSaleOrderRequest, pDespatchRequest, pAuthentication}, Me.SaleOrderSaveWithDespatchOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderSaveWithDespatchOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderSaveWithDespatchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderSaveWithDespatchCompleted(Me, New SaleOrderSaveWithDespatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only authentication, and the result is wrapped in BusinessObjectOutOfDeal.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HotDealsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HotDealsList(ByVal pAuthentication As Authentication) As BusinessObjectOutOfDeal
            Dim results() As Object = Me.Invoke("HotDealsList", New Object() {pAuthentication})
            Return CType(results(0),BusinessObjectOutOfDeal)
        End Function
        
        Public Overloads Sub HotDealsListAsync(ByVal pAuthentication As Authentication)
            Me.HotDealsListAsync(pAuthentication, Nothing)
        End Sub
        
        Public Overloads Sub HotDealsListAsync(ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.HotDealsListOperationCompleted Is Nothing) Then
                Me.HotDealsListOperationCompleted = AddressOf Me.OnHotDealsListOperationCompleted
            End If
            Me.InvokeAsync("HotDealsList", New Object() {pAuthentication}, Me.HotDealsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnHotDealsListOperationCompleted(ByVal arg As Object)
            ' As with the other callbacks, the completion is dropped when nobody subscribes to
            ' HotDealsListCompleted.
            If (Not (Me.HotDealsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HotDealsListCompleted(Me, New HotDealsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base class. To stop one specific pending call, pass the same userState
        ''' object that was given to its Async overload.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an endpoint counts as local, for the credential handling in the
        ''' constructor and in the Url setter.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing or empty URL counts as not local, so it never triggers automatic
            ' credentials.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' Builds an absolute Uri. A relative or malformed string throws here, and the
            ' exception reaches whoever set Url or constructed the client.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' A plain data holder that the XML serializer writes as the pSaleOrder element of
    ''' SaleOrderList, with one child element per public property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1064.2"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SaleSearchParam
        
        ''' <summary>
        ''' The Integer, Date and Boolean fields are value types, so each one is always written to
        ''' the request, as 0, the minimum Date or False when never set. A String field left as
        ''' Nothing is omitted from the XML.
        ''' </summary>
        Private siteIDField As Integer
        
        ''' <summary>
        ''' The start and end dates are not checked against each other, so a range with the start
        ''' after the end is sent as it is.
        ''' </summary>
        Private startDateField As Date
        
        Private endDateField As Date
        
        Private customerNameField As String
        
        Private customerCodeField As String
        
        Private orderReferenceField As String
        
        Private externalOrderReferenceField As String
        
        ''' <summary>
        ''' StatusID, ApplicationID and SalePersonID have no separate marker for "not set". A value
        ''' of 0 is sent like any other value.
        ''' </summary>
        Private statusIDField As Integer
        
        Private applicationIDField As Integer
        
        Private invoiceNoField As String
        
        Private mobileNoField As String
        
        Private trackableNoField As String
        
        Private productCodeField As String
        
        Private salePersonIDField As Integer
        
        ''' <summary>
        ''' These two flags go out on every request, as False unless set.
        ''' </summary>
        Private isEmployeeNameStartWithField As Boolean
        
        Private isShowAllField As Boolean
        
        ''' <summary>
        ''' None of the properties validate their input. Any Integer, including negative values, and
        ''' any string, including Nothing, is stored and serialized as given.
        ''' </summary>
        Public Property SiteID() As Integer
            Get
                Return Me.siteIDField
            End Get
            Set
                Me.siteIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date properties are serialized in the XML date-time format, so the time part of the
        ''' value is sent along with the date.
        ''' </summary>
        Public Property StartDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        Public Property EndDate() As Date
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        Public Property CustomerName() As String
            Get
                Return Me.customerNameField
            End Get
            Set
                Me.customerNameField = value
            End Set
        End Property
        
        Public Property CustomerCode() As String
            Get
                Return Me.customerCodeField
            End Get
            Set
                Me.customerCodeField = value
            End Set
        End Property
        
        Public Property OrderReference() As String
            Get
                Return Me.orderReferenceField
            End Get
            Set
                Me.orderReferenceField = value
            End Set
        End Property
        
        Public Property ExternalOrderReference() As String
            Get
                Return Me.externalOrderReferenceField
            End Get
            Set
                Me.externalOrderReferenceField = value
            End Set
        End Property
        
        Public Property StatusID() As Integer
            Get
                Return Me.statusIDField
            End Get
            Set
                Me.statusIDField = value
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
        
        ''' <summary>
        ''' The string filters (invoice, mobile, trackable and product numbers) are copied into the
        ''' request as they are. Any trimming or case handling must happen before they are assigned.
        ''' </summary>
        Public Property InvoiceNo() As String
            Get
                Return Me.invoiceNoField
            End Get
            Set
                Me.invoiceNoField = value
            End Set
        End Property
        
        Public Property MobileNo() As String
            Get
                Return Me.mobileNoField
            End Get
            Set
                Me.mobileNoField = value
            End Set
        End Property
        
        Public Property TrackableNo() As String
            Get
                Return Me.trackableNoField
            End Get
            Set
                Me.trackableNoField = value
            End Set
        End Property
        
        Public Property ProductCode() As String
            Get
                Return Me.productCodeField
            End Get
            Set
                Me.productCodeField = value
            End Set
        End Property
        
        Public Property SalePersonID() As Integer
            Get
                Return Me.salePersonIDField
            End Get
            Set
                Me.salePersonIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Boolean switch sent alongside the filters. Left unset, it always goes out as False.
        ''' </summary>
        Public Property IsEmployeeNameStartWith() As Boolean
            Get
                Return Me.isEmployeeNameStartWithField
            End Get
            Set
                Me.isEmployeeNameStartWithField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other Boolean switch, this is serialized as False unless set, so a caller who
        ''' wants the other behaviour must set it to True explicitly.
        ''' </summary>
        Public Property IsShowAll() As Boolean
            Get
                Return Me.isShowAllField
            End Get
            Set
                Me.isShowAllField = value
            End Set
        End Property
    End Class
    
End Namespace
