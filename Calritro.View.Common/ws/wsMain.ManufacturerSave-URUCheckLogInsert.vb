' Exposes a group of remote operations of a SOAP web service as methods on a client proxy that
' inherits SoapHttpClientProtocol. Every operation except ManufacturerList has three parts here: a
' blocking function that hands its arguments to Invoke and casts the first result, and two Async
' overloads that start the same call through InvokeAsync. Each Async call lazily creates one
' completion delegate per operation, stored in a field on the instance and reused by later calls.
' When the reply arrives, that delegate's handler turns the base class's InvokeCompletedEventArgs
' into an operation-specific event args object and raises the matching Completed event. Callers
' subscribe to that event before starting an Async call.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as the user state, so completion handlers
        ''' cannot tell separate ManufacturerList calls apart by their UserState.
        ''' </summary>
        Public Overloads Sub ManufacturerListAsync(ByVal iManufacturerID As Integer, ByVal strDealerCode As String)
            Me.ManufacturerListAsync(iManufacturerID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync finds the SOAP metadata by the operation name "ManufacturerList", so that
        ''' string must name a method on this proxy that carries a SoapDocumentMethod attribute.
        ''' </summary>
        Public Overloads Sub ManufacturerListAsync(ByVal iManufacturerID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is built only on the first asynchronous call and then kept in
            ' the field, so repeated calls reuse one delegate instead of allocating a new one each
            ' time.
            If (Me.ManufacturerListOperationCompleted Is Nothing) Then
                Me.ManufacturerListOperationCompleted = AddressOf Me.OnManufacturerListOperationCompleted
            End If
            ' The object array is matched to the web method's parameters by position, so its order
            ' must stay iManufacturerID then strDealerCode. The call returns at once, and the
            ' reply is reported through the delegate.
            Me.InvokeAsync("ManufacturerList", New Object() {iManufacturerID, strDealerCode}, Me.ManufacturerListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync calls this back through the synchronization context captured when the call
        ''' started, so in a UI application the handler runs on the thread that began the request.
        ''' </summary>
        Private Sub OnManufacturerListOperationCompleted(ByVal arg As Object)
            ' ManufacturerListCompletedEvent is the hidden backing field Visual Basic creates for
            ' the event. It is Nothing when no handler is attached, and in that case the reply is
            ' dropped without building event args.
            If (Not (Me.ManufacturerListCompletedEvent) Is Nothing) Then
                ' The base class always passes an InvokeCompletedEventArgs as the Object argument,
                ' so this narrowing cast is expected to succeed.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged. A transport or
                ' SOAP fault reaches subscribers through Error rather than as a thrown exception.
                RaiseEvent ManufacturerListCompleted(Me, New ManufacturerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action and the request and response namespaces must match the service's
        ''' description exactly, or the server rejects the message. Literal use with the Wrapped
        ''' style wraps the parameters in one element named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ManufacturerSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ManufacturerSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the response arrives. It serializes dsChanges
            ' and strDealerCode in that order, and it throws an exception instead of returning
            ' when the server reports a fault.
            Dim results() As Object = Me.Invoke("ManufacturerSave", New Object() {dsChanges, strDealerCode})
            ' With no ByRef parameters, the result array holds a single element, the return value.
            ' The DataSet returned is the one deserialized from the reply, not the dsChanges
            ' instance that was sent.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the three-argument overload with a Nothing user state.
        ''' </summary>
        Public Overloads Sub ManufacturerSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.ManufacturerSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Pass a distinct userState when several saves may be in flight, so the
        ''' ManufacturerSaveCompleted handler can match each reply to its request.
        ''' </summary>
        Public Overloads Sub ManufacturerSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ManufacturerSaveOperationCompleted Is Nothing) Then
                Me.ManufacturerSaveOperationCompleted = AddressOf Me.OnManufacturerSaveOperationCompleted
            End If
            ' The same operation name and argument order as the synchronous ManufacturerSave are
            ' used, so the request on the wire is identical and only the delivery of the result
            ' differs.
            Me.InvokeAsync("ManufacturerSave", New Object() {dsChanges, strDealerCode}, Me.ManufacturerSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs after the asynchronous save finishes, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub OnManufacturerSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ManufacturerSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers should check Error and Cancelled on the args before reading the
                ' returned DataSet out of Results.
                RaiseEvent ManufacturerSaveCompleted(Me, New ManufacturerSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action for the site licence lookup. The operation name is spelt
        ''' SiteLisenceList, and that spelling has to match the server's name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteLisenceList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteLisenceList(ByVal iLisenceControlID As Integer, ByVal iSiteId As Integer, ByVal lLisenceNumber As Long, ByVal StartDate As Date, ByVal EndDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Six arguments are sent in declaration order. The two Date values are serialized as
            ' XML dateTime, and lLisenceNumber goes as a 64-bit Long, so the server's parameter
            ' types must agree.
            Dim results() As Object = Me.Invoke("SiteLisenceList", New Object() {iLisenceControlID, iSiteId, lLisenceNumber, StartDate, EndDate, strDealerCode})
            ' For example, a reply holding one table gives a one-element results array whose
            ' element 0 is that DataSet, cast here without conversion.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand that starts the lookup without a user state.
        ''' </summary>
        Public Overloads Sub SiteLisenceListAsync(ByVal iLisenceControlID As Integer, ByVal iSiteId As Integer, ByVal lLisenceNumber As Long, ByVal StartDate As Date, ByVal EndDate As Date, ByVal strDealerCode As String)
            Me.SiteLisenceListAsync(iLisenceControlID, iSiteId, lLisenceNumber, StartDate, EndDate, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Every argument of the synchronous form is kept, with userState added last. It is not
        ''' sent to the server; it only comes back in the completion args.
        ''' </summary>
        Public Overloads Sub SiteLisenceListAsync(ByVal iLisenceControlID As Integer, ByVal iSiteId As Integer, ByVal lLisenceNumber As Long, ByVal StartDate As Date, ByVal EndDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' The lazy initialisation follows the same pattern used for every operation in the
            ' class, with one delegate field per operation.
            If (Me.SiteLisenceListOperationCompleted Is Nothing) Then
                Me.SiteLisenceListOperationCompleted = AddressOf Me.OnSiteLisenceListOperationCompleted
            End If
            ' The array must list the arguments in the same order as the synchronous
            ' SiteLisenceList call, since both are bound to that method's parameters by position.
            Me.InvokeAsync("SiteLisenceList", New Object() {iLisenceControlID, iSiteId, lLisenceNumber, StartDate, EndDate, strDealerCode}, Me.SiteLisenceListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the finished lookup to SiteLisenceListCompleted subscribers.
        ''' </summary>
        Private Sub OnSiteLisenceListOperationCompleted(ByVal arg As Object)
            If (Not (Me.SiteLisenceListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args object wraps the raw Results array, so handlers receive the
                ' DataSet through it rather than through an Object array.
                RaiseEvent SiteLisenceListCompleted(Me, New SiteLisenceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action for saving site licence changes, bound in the same document-literal,
        ''' wrapped form as the other operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteLisenceSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteLisenceSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges is serialized as XML with its schema, so the rows the caller has changed
            ' travel to the server with the dealer code.
            Dim results() As Object = Me.Invoke("SiteLisenceSave", New Object() {dsChanges, strDealerCode})
            ' The DataSet the server returns is cast and handed back. Whether it holds refreshed
            ' rows depends on the service.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the save with a Nothing user state.
        ''' </summary>
        Public Overloads Sub SiteLisenceSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SiteLisenceSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the licence save without blocking. The dsChanges instance is serialized when the
        ''' request is sent, so changing it while the call is pending can affect what is sent.
        ''' </summary>
        Public Overloads Sub SiteLisenceSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Created once per proxy instance, as in the other operations.
            If (Me.SiteLisenceSaveOperationCompleted Is Nothing) Then
                Me.SiteLisenceSaveOperationCompleted = AddressOf Me.OnSiteLisenceSaveOperationCompleted
            End If
            ' The operation name string must stay in step with the SOAP method name used by the
            ' synchronous SiteLisenceSave.
            Me.InvokeAsync("SiteLisenceSave", New Object() {dsChanges, strDealerCode}, Me.SiteLisenceSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SiteLisenceSaveCompleted only when something is listening.
        ''' </summary>
        Private Sub OnSiteLisenceSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.SiteLisenceSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A cancelled call still raises the event, with Cancelled set to True.
                RaiseEvent SiteLisenceSaveCompleted(Me, New SiteLisenceSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action for fetching the latest licence information for one site.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LatestLisenceInfo", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LatestLisenceInfo(ByVal iSiteId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the site id and dealer code, and blocks until the reply is deserialized.
            Dim results() As Object = Me.Invoke("LatestLisenceInfo", New Object() {iSiteId, strDealerCode})
            ' A Nothing element in the reply gives back Nothing here, because CType to DataSet
            ' does not create an empty set.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand overload that supplies Nothing for userState.
        ''' </summary>
        Public Overloads Sub LatestLisenceInfoAsync(ByVal iSiteId As Integer, ByVal strDealerCode As String)
            Me.LatestLisenceInfoAsync(iSiteId, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The request goes out on a worker thread, and the caller's thread is freed right away.
        ''' </summary>
        Public Overloads Sub LatestLisenceInfoAsync(ByVal iSiteId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.LatestLisenceInfoOperationCompleted Is Nothing) Then
                Me.LatestLisenceInfoOperationCompleted = AddressOf Me.OnLatestLisenceInfoOperationCompleted
            End If
            ' The argument order matches the synchronous call: iSiteId then strDealerCode.
            Me.InvokeAsync("LatestLisenceInfo", New Object() {iSiteId, strDealerCode}, Me.LatestLisenceInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for LatestLisenceInfo, invoked through the stored delegate.
        ''' </summary>
        Private Sub OnLatestLisenceInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.LatestLisenceInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completion data is copied into LatestLisenceInfoCompletedEventArgs before
                ' the event is raised.
                RaiseEvent LatestLisenceInfoCompleted(Me, New LatestLisenceInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action for listing discount categories, selected by iDiscountCategoryID for a
        ''' dealer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscountCategoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DiscountCategoryList(ByVal iDiscountCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The integer id and the dealer code are sent by position. Their order must match the
            ' service's parameter list.
            Dim results() As Object = Me.Invoke("DiscountCategoryList", New Object() {iDiscountCategoryID, strDealerCode})
            ' The first and only result is the category list as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub DiscountCategoryListAsync(ByVal iDiscountCategoryID As Integer, ByVal strDealerCode As String)
            Me.DiscountCategoryListAsync(iDiscountCategoryID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous counterpart of DiscountCategoryList. The result arrives through
        ''' DiscountCategoryListCompleted.
        ''' </summary>
        Public Overloads Sub DiscountCategoryListAsync(ByVal iDiscountCategoryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate field lets every asynchronous call of this operation share one
            ' callback.
            If (Me.DiscountCategoryListOperationCompleted Is Nothing) Then
                Me.DiscountCategoryListOperationCompleted = AddressOf Me.OnDiscountCategoryListOperationCompleted
            End If
            ' Queues the request through the base class, which tracks the pending call together
            ' with userState.
            Me.InvokeAsync("DiscountCategoryList", New Object() {iDiscountCategoryID, strDealerCode}, Me.DiscountCategoryListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the base completion args into the operation's own event.
        ''' </summary>
        Private Sub OnDiscountCategoryListOperationCompleted(ByVal arg As Object)
            If (Not (Me.DiscountCategoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Nothing is raised unless the backing field checked above holds at least one
                ' handler.
                RaiseEvent DiscountCategoryListCompleted(Me, New DiscountCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action for saving discount category changes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscountCategorySave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DiscountCategorySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Like the other save calls, this posts a DataSet of changes together with the dealer
            ' code.
            Dim results() As Object = Me.Invoke("DiscountCategorySave", New Object() {dsChanges, strDealerCode})
            ' The reply DataSet is returned as is, with no merge into dsChanges.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the save with a Nothing userState.
        ''' </summary>
        Public Overloads Sub DiscountCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.DiscountCategorySaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The non-blocking form of DiscountCategorySave, with the same two payload arguments and a
        ''' caller-chosen userState.
        ''' </summary>
        Public Overloads Sub DiscountCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created only when the field is still empty.
            If (Me.DiscountCategorySaveOperationCompleted Is Nothing) Then
                Me.DiscountCategorySaveOperationCompleted = AddressOf Me.OnDiscountCategorySaveOperationCompleted
            End If
            ' Bound by name to the DiscountCategorySave SOAP method metadata.
            Me.InvokeAsync("DiscountCategorySave", New Object() {dsChanges, strDealerCode}, Me.DiscountCategorySaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the save reply, fault or cancellation is reported.
        ''' </summary>
        Private Sub OnDiscountCategorySaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.DiscountCategorySaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get sender Me, so one handler can serve several proxy instances.
                RaiseEvent DiscountCategorySaveCompleted(Me, New DiscountCategorySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action for listing sale order status types. It takes only the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderStatusTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderStatusTypeList(ByVal strDealerCode As String) As System.Data.DataSet
            ' A one-element argument array, because strDealerCode is the only parameter.
            Dim results() As Object = Me.Invoke("SaleOrderStatusTypeList", New Object() {strDealerCode})
            ' The list of status types comes back as a DataSet at index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub SaleOrderStatusTypeListAsync(ByVal strDealerCode As String)
            Me.SaleOrderStatusTypeListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The single payload argument is followed by userState, which is kept for the completion
        ''' args.
        ''' </summary>
        Public Overloads Sub SaleOrderStatusTypeListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once and then reused for every later call.
            If (Me.SaleOrderStatusTypeListOperationCompleted Is Nothing) Then
                Me.SaleOrderStatusTypeListOperationCompleted = AddressOf Me.OnSaleOrderStatusTypeListOperationCompleted
            End If
            ' The arguments match the synchronous SaleOrderStatusTypeList call.
            Me.InvokeAsync("SaleOrderStatusTypeList", New Object() {strDealerCode}, Me.SaleOrderStatusTypeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SaleOrderStatusTypeListCompleted with the reply.
        ''' </summary>
        Private Sub OnSaleOrderStatusTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderStatusTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is passed through, so a failed lookup shows up in the handler rather than
                ' in the calling code.
                RaiseEvent SaleOrderStatusTypeListCompleted(Me, New SaleOrderStatusTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action for listing sale order statuses filtered by country, sales channel and
        ''' status type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderStatusList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderStatusList(ByVal CountryID As Integer, ByVal SalesChannelID As Integer, ByVal OrderStatusTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The three integer filters are followed by the dealer code, and all four positions
            ' are fixed by the service's signature.
            Dim results() As Object = Me.Invoke("SaleOrderStatusList", New Object() {CountryID, SalesChannelID, OrderStatusTypeID, strDealerCode})
            ' Returns the filtered statuses as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand that adds a Nothing user state.
        ''' </summary>
        Public Overloads Sub SaleOrderStatusListAsync(ByVal CountryID As Integer, ByVal SalesChannelID As Integer, ByVal OrderStatusTypeID As Integer, ByVal strDealerCode As String)
            Me.SaleOrderStatusListAsync(CountryID, SalesChannelID, OrderStatusTypeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form with the same four filters.
        ''' </summary>
        Public Overloads Sub SaleOrderStatusListAsync(ByVal CountryID As Integer, ByVal SalesChannelID As Integer, ByVal OrderStatusTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Checks the field so that only the first call allocates the callback.
            If (Me.SaleOrderStatusListOperationCompleted Is Nothing) Then
                Me.SaleOrderStatusListOperationCompleted = AddressOf Me.OnSaleOrderStatusListOperationCompleted
            End If
            ' Swapping CountryID and SalesChannelID here would send them to the wrong server
            ' parameters, since both are Integer and no type check catches it.
            Me.InvokeAsync("SaleOrderStatusList", New Object() {CountryID, SalesChannelID, OrderStatusTypeID, strDealerCode}, Me.SaleOrderStatusListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for SaleOrderStatusList.
        ''' </summary>
        Private Sub OnSaleOrderStatusListOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderStatusListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed args from the untyped completion data and notifies subscribers.
                RaiseEvent SaleOrderStatusListCompleted(Me, New SaleOrderStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action for selecting sale order statuses for one country.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderStatusByCountrySelect", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderStatusByCountrySelect(ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends CountryID and the dealer code, and blocks until the DataSet comes back.
            Dim results() As Object = Me.Invoke("SaleOrderStatusByCountrySelect", New Object() {CountryID, strDealerCode})
            ' Index 0 holds the returned DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub SaleOrderStatusByCountrySelectAsync(ByVal CountryID As Integer, ByVal strDealerCode As String)
            Me.SaleOrderStatusByCountrySelectAsync(CountryID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form that reports through SaleOrderStatusByCountrySelectCompleted.
        ''' </summary>
        Public Overloads Sub SaleOrderStatusByCountrySelectAsync(ByVal CountryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy creation of the shared callback delegate.
            If (Me.SaleOrderStatusByCountrySelectOperationCompleted Is Nothing) Then
                Me.SaleOrderStatusByCountrySelectOperationCompleted = AddressOf Me.OnSaleOrderStatusByCountrySelectOperationCompleted
            End If
            ' The operation name must match the SOAP method name exactly, including letter case.
            Me.InvokeAsync("SaleOrderStatusByCountrySelect", New Object() {CountryID, strDealerCode}, Me.SaleOrderStatusByCountrySelectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the reply for the per-country status selection.
        ''' </summary>
        Private Sub OnSaleOrderStatusByCountrySelectOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderStatusByCountrySelectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event only after the handler check above has passed.
                RaiseEvent SaleOrderStatusByCountrySelectCompleted(Me, New SaleOrderStatusByCountrySelectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action for updating statuses for one country, with the changes sent as a
        ''' DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderStatusByCountryUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderStatusByCountryUpdate(ByVal dsChanges As System.Data.DataSet, ByVal CountryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges comes first, then CountryID, then the dealer code, following the service's
            ' parameter order.
            Dim results() As Object = Me.Invoke("SaleOrderStatusByCountryUpdate", New Object() {dsChanges, CountryID, strDealerCode})
            ' The updated data returned by the server is cast and passed back to the caller.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub SaleOrderStatusByCountryUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal CountryID As Integer, ByVal strDealerCode As String)
            Me.SaleOrderStatusByCountryUpdateAsync(dsChanges, CountryID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the per-country update without blocking.
        ''' </summary>
        Public Overloads Sub SaleOrderStatusByCountryUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal CountryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is reused across calls through the field.
            If (Me.SaleOrderStatusByCountryUpdateOperationCompleted Is Nothing) Then
                Me.SaleOrderStatusByCountryUpdateOperationCompleted = AddressOf Me.OnSaleOrderStatusByCountryUpdateOperationCompleted
            End If
            ' The same three payload values in the same order as the synchronous update.
            Me.InvokeAsync("SaleOrderStatusByCountryUpdate", New Object() {dsChanges, CountryID, strDealerCode}, Me.SaleOrderStatusByCountryUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reports completion of the per-country update.
        ''' </summary>
        Private Sub OnSaleOrderStatusByCountryUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderStatusByCountryUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the results for SaleOrderStatusByCountryUpdateCompleted subscribers.
                RaiseEvent SaleOrderStatusByCountryUpdateCompleted(Me, New SaleOrderStatusByCountryUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action for updating statuses scoped by country, channel and order status type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderStatusUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderStatusUpdate(ByVal dsChanges As System.Data.DataSet, ByVal CountryID As Integer, ByVal ChannelID As Integer, ByVal OrderStatusTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Five arguments are sent. The three integer scopes sit between the DataSet and the
            ' dealer code, and each position is significant.
            Dim results() As Object = Me.Invoke("SaleOrderStatusUpdate", New Object() {dsChanges, CountryID, ChannelID, OrderStatusTypeID, strDealerCode})
            ' Returns the server's DataSet reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand that supplies Nothing as userState.
        ''' </summary>
        Public Overloads Sub SaleOrderStatusUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal CountryID As Integer, ByVal ChannelID As Integer, ByVal OrderStatusTypeID As Integer, ByVal strDealerCode As String)
            Me.SaleOrderStatusUpdateAsync(dsChanges, CountryID, ChannelID, OrderStatusTypeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous update with the same five payload arguments.
        ''' </summary>
        Public Overloads Sub SaleOrderStatusUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal CountryID As Integer, ByVal ChannelID As Integer, ByVal OrderStatusTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is initialised once and reused by later calls.
            If (Me.SaleOrderStatusUpdateOperationCompleted Is Nothing) Then
                Me.SaleOrderStatusUpdateOperationCompleted = AddressOf Me.OnSaleOrderStatusUpdateOperationCompleted
            End If
            ' The array order mirrors the synchronous SaleOrderStatusUpdate call.
            Me.InvokeAsync("SaleOrderStatusUpdate", New Object() {dsChanges, CountryID, ChannelID, OrderStatusTypeID, strDealerCode}, Me.SaleOrderStatusUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for SaleOrderStatusUpdate.
        ''' </summary>
        Private Sub OnSaleOrderStatusUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderStatusUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers read the outcome from the typed args.
                RaiseEvent SaleOrderStatusUpdateCompleted(Me, New SaleOrderStatusUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action for inserting a check log entry. It is the only operation in this group
        ''' that returns a Boolean rather than a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/URUCheckLogInsert", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function URUCheckLogInsert(ByVal InputXml As String, ByVal Response As String, ByVal EmployeeID As Integer, ByVal strDealerCode As String) As Boolean
            ' InputXml and Response are sent as plain strings, so any XML in them is escaped as
            ' text rather than embedded as elements.
            Dim results() As Object = Me.Invoke("URUCheckLogInsert", New Object() {InputXml, Response, EmployeeID, strDealerCode})
            ' The boxed Boolean from the reply is unboxed. If the element were Nothing, CType
            ' would yield False, so False alone does not show that the server answered.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub URUCheckLogInsertAsync(ByVal InputXml As String, ByVal Response As String, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            Me.URUCheckLogInsertAsync(InputXml, Response, EmployeeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of the log insert, with userState carried through to the completion
        ''' args.
        ''' </summary>
        Public Overloads Sub URUCheckLogInsertAsync(ByVal InputXml As String, ByVal Response As String, ByVal EmployeeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the callback delegate the first time only.
            If (Me.URUCheckLogInsertOperationCompleted Is Nothing) Then
                Me.URUCheckLogInsertOperationCompleted = AddressOf Me.OnURUCheckLogInsertOperationCompleted
            End If
            ' The four payload values keep the order of the synchronous URUCheckLogInsert.
            Me.InvokeAsync("URUCheckLogInsert", New Object() {InputXml, Response, EmployeeID, strDealerCode}, Me.URUCheckLogInsertOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the log insert reply arrives, fails or is cancelled.
        ''' </summary>
        Private Sub OnURUCheckLogInsertOperationCompleted(ByVal arg As Object)
            If (Not (Me.URUCheckLogInsertCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean result stays inside Results, and the typed args object carries it to
                ' URUCheckLogInsertCompleted handlers.
                RaiseEvent URUCheckLogInsertCompleted(Me, New URUCheckLogInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
