' Wraps a SOAP web service for repair and sale orders so callers can use it like ordinary methods.
' Each operation has a blocking method that calls Invoke and casts the first result, and a pair of
' Async overloads that call InvokeAsync. When an async call finishes, a per-operation callback
' turns the raw completion data into a typed event. The constructor takes the service URL from
' application settings, and the shadowed Url and UseDefaultCredentials properties share one flag.
' That flag lets default credentials switched on automatically for a localhost endpoint be dropped
' again when the URL moves to another host, unless the caller chose the credentials.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsRepairOrderAPI
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members rather than into them.
    ''' XmlInclude registers ModelBase with the XML serializer so it is recognised when request and
    ''' response bodies are serialized. The binding name ties every SoapDocumentMethod below to the
    ''' same service binding.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="RepairOrderServiceSoap", [Namespace]:="http://tempuri.org/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ModelBase))>  _
    Public Class RepairOrderService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for SaleOrderWithItemListAsync; like the seven fields below it, it
        ''' stays Nothing until the first async call of its operation, and is then built once and
        ''' reused for every later call.
        ''' </summary>
        Private SaleOrderWithItemListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckoutOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RepairOrderListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RepairOrderSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RepairOrderSummaryInfoSelectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SearchWithOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RepairOrderStatusUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only when the constructor turned default credentials on by itself because the URL
        ''' was local; it becomes True as soon as anything assigns UseDefaultCredentials through
        ''' this class, or when the constructor's URL is not local.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor runs first so the URL and credential defaults exist before this
            ' class changes them.
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter below, whose first test looks at
            ' the URL held before this assignment.
            Me.Url = My.MySettings.Default.Calritro_View_Common_wsRepairOrderAPI_RepairOrderService
            ' Example: for a localhost URL on port 8080, the port is at least 1024 and the host
            ' matches, so default credentials are enabled and the flag stays False so the Url
            ' setter may undo this later.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' Any other URL leaves credentials at the base default, and the flag stops the Url
                ' setter from ever changing them.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows, not Overrides, so this logic runs only when the object is reached through a
        ''' RepairOrderService reference; code holding a base-class reference sets MyBase.Url
        ''' directly and skips the credential reset.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three tests must hold: the old URL is local, the constructor rather than the
                ' caller enabled credentials, and the new URL is not local. Example: built for
                ' localhost port 8080, then pointed at a remote host, credentials are turned off;
                ' had the caller set UseDefaultCredentials first, they would be kept.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Written through MyBase so the shadowed UseDefaultCredentials setter is not
                    ' run, which would otherwise mark the choice as explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The URL is stored only after the credential check, because the check must
                ' compare the old URL with the new one.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed so that every assignment made through this class also records that the
        ''' credential choice was made by the caller.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Set even when the value is unchanged, so after any assignment the Url setter
                ' never alters credentials again.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event SaleOrderWithItemListCompleted As SaleOrderWithItemListCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveCompleted As SaveCompletedEventHandler
        
        '''<remarks/>
        Public Event CheckoutCompleted As CheckoutCompletedEventHandler
        
        '''<remarks/>
        Public Event RepairOrderListCompleted As RepairOrderListCompletedEventHandler
        
        '''<remarks/>
        Public Event RepairOrderSelectCompleted As RepairOrderSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event RepairOrderSummaryInfoSelectCompleted As RepairOrderSummaryInfoSelectCompletedEventHandler
        
        '''<remarks/>
        Public Event SearchWithCompleted As SearchWithCompletedEventHandler
        
        '''<remarks/>
        Public Event RepairOrderStatusUpdateCompleted As RepairOrderStatusUpdateCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaleOrderWithItemList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderWithItemList(ByVal pSaleOrder As SaleSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfSaleOrder
            ' Invoke serializes the arguments in the order given, which must match this method's
            ' parameters, sends them as the operation named here, and returns the reply's values
            ' in an array. A SOAP fault from the server is raised here as an exception.
            Dim results() As Object = Me.Invoke("SaleOrderWithItemList", New Object() {pSaleOrder, pAuthentication})
            ' The operation's return value is the first element; a reply of another type fails the
            ' cast with an exception.
            Return CType(results(0),BusinessObjectOutOfSaleOrder)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderWithItemListAsync(ByVal pSaleOrder As SaleSearchParam, ByVal pAuthentication As Authentication)
            ' Forwards with a Nothing user state, so the completion event carries no caller token
            ' for telling calls apart.
            Me.SaleOrderWithItemListAsync(pSaleOrder, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderWithItemListAsync(ByVal pSaleOrder As SaleSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' The delegate is built only once and cached in the field, so repeated async calls do
            ' not allocate new callbacks.
            If (Me.SaleOrderWithItemListOperationCompleted Is Nothing) Then
                Me.SaleOrderWithItemListOperationCompleted = AddressOf Me.OnSaleOrderWithItemListOperationCompleted
            End If
            ' Returns at once; the request runs in the background and the cached callback runs
            ' when it ends, with userState passed through unchanged.
            Me.InvokeAsync("SaleOrderWithItemList", New Object() {pSaleOrder, pAuthentication}, Me.SaleOrderWithItemListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's completion data as Object and forwards it to subscribers of
        ''' SaleOrderWithItemListCompleted.
        ''' </summary>
        Private Sub OnSaleOrderWithItemListOperationCompleted(ByVal arg As Object)
            ' Tests the event's hidden backing field so no event-args object is built when nobody
            ' is subscribed; the result is then discarded.
            If (Not (Me.SaleOrderWithItemListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged, so handlers
                ' see a failure or cancellation through Error and Cancelled rather than as a
                ' thrown exception.
                RaiseEvent SaleOrderWithItemListCompleted(Me, New SaleOrderWithItemListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Save", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Save(ByVal pRepairOrder As RepairOrder, ByVal pAuthentication As Authentication) As BusinessObjectOutOfRepairOrder
            ' Same shape as SaleOrderWithItemList, but sends a RepairOrder under the Save
            ' operation and expects a repair-order result object.
            Dim results() As Object = Me.Invoke("Save", New Object() {pRepairOrder, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfRepairOrder)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveAsync(ByVal pRepairOrder As RepairOrder, ByVal pAuthentication As Authentication)
            Me.SaveAsync(pRepairOrder, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveAsync(ByVal pRepairOrder As RepairOrder, ByVal pAuthentication As Authentication, ByVal userState As Object)
            ' Lazily binds OnSaveOperationCompleted once, as in the other async methods.
            If (Me.SaveOperationCompleted Is Nothing) Then
                Me.SaveOperationCompleted = AddressOf Me.OnSaveOperationCompleted
            End If
            Me.InvokeAsync("Save", New Object() {pRepairOrder, pAuthentication}, Me.SaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveOperationCompleted(ByVal arg As Object)
            ' Without subscribers the completed Save result is dropped.
            If (Not (Me.SaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveCompleted(Me, New SaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Checkout", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Checkout(ByVal pRepairOrder As RepairOrder, ByVal pAuthentication As Authentication) As BusinessObjectOutOfRepairOrder
            ' Takes the same argument types as Save and returns the same result type; only the
            ' operation name sent to the server differs.
            Dim results() As Object = Me.Invoke("Checkout", New Object() {pRepairOrder, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfRepairOrder)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckoutAsync(ByVal pRepairOrder As RepairOrder, ByVal pAuthentication As Authentication)
            Me.CheckoutAsync(pRepairOrder, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckoutAsync(ByVal pRepairOrder As RepairOrder, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.CheckoutOperationCompleted Is Nothing) Then
                Me.CheckoutOperationCompleted = AddressOf Me.OnCheckoutOperationCompleted
            End If
            ' Starts the Checkout request; its outcome is reported only through CheckoutCompleted.
            Me.InvokeAsync("Checkout", New Object() {pRepairOrder, pAuthentication}, Me.CheckoutOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckoutOperationCompleted(ByVal arg As Object)
            ' Nothing is raised if CheckoutCompleted has no handlers.
            If (Not (Me.CheckoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckoutCompleted(Me, New CheckoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepairOrderList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepairOrderList(ByVal pSaleOrder As RepairOrderSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfRepairOrder
            ' The parameter is named pSaleOrder but carries a RepairOrderSearchParam; the server
            ' reads it by position within the wrapped request.
            Dim results() As Object = Me.Invoke("RepairOrderList", New Object() {pSaleOrder, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfRepairOrder)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RepairOrderListAsync(ByVal pSaleOrder As RepairOrderSearchParam, ByVal pAuthentication As Authentication)
            Me.RepairOrderListAsync(pSaleOrder, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RepairOrderListAsync(ByVal pSaleOrder As RepairOrderSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.RepairOrderListOperationCompleted Is Nothing) Then
                Me.RepairOrderListOperationCompleted = AddressOf Me.OnRepairOrderListOperationCompleted
            End If
            ' userState is what a later CancelAsync call must be given to cancel this particular
            ' request.
            Me.InvokeAsync("RepairOrderList", New Object() {pSaleOrder, pAuthentication}, Me.RepairOrderListOperationCompleted, userState)
        End Sub
        
        Private Sub OnRepairOrderListOperationCompleted(ByVal arg As Object)
            ' The raw results are wrapped in RepairOrderListCompletedEventArgs only when a handler
            ' is attached.
            If (Not (Me.RepairOrderListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepairOrderListCompleted(Me, New RepairOrderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepairOrderSelect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepairOrderSelect(ByVal pSelectParams As RepairOrderSelectParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfRepairOrder
            ' Sends a RepairOrderSelectParam rather than a search parameter, but returns the same
            ' result type as RepairOrderList.
            Dim results() As Object = Me.Invoke("RepairOrderSelect", New Object() {pSelectParams, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfRepairOrder)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RepairOrderSelectAsync(ByVal pSelectParams As RepairOrderSelectParam, ByVal pAuthentication As Authentication)
            Me.RepairOrderSelectAsync(pSelectParams, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RepairOrderSelectAsync(ByVal pSelectParams As RepairOrderSelectParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.RepairOrderSelectOperationCompleted Is Nothing) Then
                Me.RepairOrderSelectOperationCompleted = AddressOf Me.OnRepairOrderSelectOperationCompleted
            End If
            ' Completion is routed to OnRepairOrderSelectOperationCompleted through the cached
            ' delegate.
            Me.InvokeAsync("RepairOrderSelect", New Object() {pSelectParams, pAuthentication}, Me.RepairOrderSelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnRepairOrderSelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.RepairOrderSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepairOrderSelectCompleted(Me, New RepairOrderSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepairOrderSummaryInfoSelect", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepairOrderSummaryInfoSelect(ByVal pRepairOrder As RepairOrderSummaryInfoSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfRepairOrderSummaryInfo
            ' The only operation here whose result type is
            ' BusinessObjectOutOfRepairOrderSummaryInfo, so the cast below uses that type.
            Dim results() As Object = Me.Invoke("RepairOrderSummaryInfoSelect", New Object() {pRepairOrder, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfRepairOrderSummaryInfo)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RepairOrderSummaryInfoSelectAsync(ByVal pRepairOrder As RepairOrderSummaryInfoSearchParam, ByVal pAuthentication As Authentication)
            Me.RepairOrderSummaryInfoSelectAsync(pRepairOrder, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RepairOrderSummaryInfoSelectAsync(ByVal pRepairOrder As RepairOrderSummaryInfoSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.RepairOrderSummaryInfoSelectOperationCompleted Is Nothing) Then
                Me.RepairOrderSummaryInfoSelectOperationCompleted = AddressOf Me.OnRepairOrderSummaryInfoSelectOperationCompleted
            End If
            ' Starts the summary request with the search parameters and credentials in the order
            ' the server expects.
            Me.InvokeAsync("RepairOrderSummaryInfoSelect", New Object() {pRepairOrder, pAuthentication}, Me.RepairOrderSummaryInfoSelectOperationCompleted, userState)
        End Sub
        
        Private Sub OnRepairOrderSummaryInfoSelectOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when RepairOrderSummaryInfoSelectCompleted has no
            ' subscribers.
            If (Not (Me.RepairOrderSummaryInfoSelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepairOrderSummaryInfoSelectCompleted(Me, New RepairOrderSummaryInfoSelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SearchWith", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SearchWith(ByVal pRepairOrder As RepairOrderSearchParam, ByVal pAuthentication As Authentication) As BusinessObjectOutOfRepairOrder
            ' Takes the same parameter and result types as RepairOrderList, but is sent under the
            ' separate SearchWith operation, so the two are not interchangeable on the server
            ' side.
            Dim results() As Object = Me.Invoke("SearchWith", New Object() {pRepairOrder, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfRepairOrder)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SearchWithAsync(ByVal pRepairOrder As RepairOrderSearchParam, ByVal pAuthentication As Authentication)
            Me.SearchWithAsync(pRepairOrder, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SearchWithAsync(ByVal pRepairOrder As RepairOrderSearchParam, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.SearchWithOperationCompleted Is Nothing) Then
                Me.SearchWithOperationCompleted = AddressOf Me.OnSearchWithOperationCompleted
            End If
            ' Starts the SearchWith request; results arrive through SearchWithCompleted.
            Me.InvokeAsync("SearchWith", New Object() {pRepairOrder, pAuthentication}, Me.SearchWithOperationCompleted, userState)
        End Sub
        
        Private Sub OnSearchWithOperationCompleted(ByVal arg As Object)
            ' The completion is dropped if SearchWithCompleted has no handlers.
            If (Not (Me.SearchWithCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SearchWithCompleted(Me, New SearchWithCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RepairOrderStatusUpdate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RepairOrderStatusUpdate(ByVal pStatusChange As RepairOrderStatusChange, ByVal pAuthentication As Authentication) As BusinessObjectOutOfBoolean
            ' Sends a RepairOrderStatusChange and, unlike the other operations, expects a
            ' BusinessObjectOutOfBoolean back.
            Dim results() As Object = Me.Invoke("RepairOrderStatusUpdate", New Object() {pStatusChange, pAuthentication})
            Return CType(results(0),BusinessObjectOutOfBoolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RepairOrderStatusUpdateAsync(ByVal pStatusChange As RepairOrderStatusChange, ByVal pAuthentication As Authentication)
            Me.RepairOrderStatusUpdateAsync(pStatusChange, pAuthentication, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RepairOrderStatusUpdateAsync(ByVal pStatusChange As RepairOrderStatusChange, ByVal pAuthentication As Authentication, ByVal userState As Object)
            If (Me.RepairOrderStatusUpdateOperationCompleted Is Nothing) Then
                Me.RepairOrderStatusUpdateOperationCompleted = AddressOf Me.OnRepairOrderStatusUpdateOperationCompleted
            End If
            ' Starts the status update; its result is reported through
            ' RepairOrderStatusUpdateCompleted.
            Me.InvokeAsync("RepairOrderStatusUpdate", New Object() {pStatusChange, pAuthentication}, Me.RepairOrderStatusUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnRepairOrderStatusUpdateOperationCompleted(ByVal arg As Object)
            ' Event arguments are built only when RepairOrderStatusUpdateCompleted has
            ' subscribers.
            If (Not (Me.RepairOrderStatusUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RepairOrderStatusUpdateCompleted(Me, New RepairOrderStatusUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending async call that was started with this same userState object; the
            ' matching Completed event, if handled, then reports Cancelled.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an endpoint counts as local, which drives the automatic credential
        ''' handling in the constructor and the Url setter.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Is compares references, so this returns False for Nothing or for the String.Empty
            ' instance itself.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes the Uri constructor throw, so that exception
            ' reaches whoever set the URL.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both parts are required. Example: localhost on port 8080 is local, localhost on port
            ' 80 is not, and a loopback IP address is not either, because only the host name is
            ' compared, case-insensitively.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
