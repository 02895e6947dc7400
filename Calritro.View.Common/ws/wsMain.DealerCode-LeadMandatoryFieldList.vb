' Client-side proxy methods that call a remote SOAP web service's operations. Each operation takes
' a dealer code string plus its own filters or a DataSet of changes. Most operations come in three
' parts: a blocking function that sends the request through Invoke and casts the first result, an
' Async pair whose short overload forwards Nothing as user state, and a private handler that turns
' the framework's InvokeCompletedEventArgs into the operation's own Completed event. The Async
' overloads create their callback delegate on first use and store it in a per-operation field.
' Every call on one instance shares the URL, credentials and timeout settings inherited from
' SoapHttpClientProtocol.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Runs when the framework finishes an asynchronous CheckService request and re-raises the
        ''' result as the operation's own event.
        ''' </summary>
        Private Sub OnCheckServiceOperationCompleted(ByVal arg As Object)
            ' The event's implicit backing field stays Nothing while no handler is attached, so
            ' with no subscribers the completion is dropped and no event arguments are built.
            If (Not (Me.CheckServiceCompletedEvent) Is Nothing) Then
                ' The callback signature only hands over Object, but InvokeAsync passes an
                ' InvokeCompletedEventArgs here, so the direct cast needs no type test.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged, so a server
                ' fault or a cancellation reaches subscribers through the event arguments instead
                ' of as a thrown exception.
                RaiseEvent CheckServiceCompleted(Me, New CheckServiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerCode", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerCode(ByVal strDealerCode As String) As Object
            ' Invoke writes the argument array, in order, as child elements of a wrapped literal
            ' SOAP request and blocks until the reply arrives. It throws on a SOAP fault or a
            ' transport failure. The returned array holds the return value at index 0, followed by
            ' any out values.
            Dim results() As Object = Me.Invoke("DealerCode", New Object() {strDealerCode})
            ' The operation is declared as returning Object, so the value keeps whatever type the
            ' XML deserializer produced and callers must inspect it themselves.
            Return CType(results(0),Object)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DealerCodeAsync(ByVal strDealerCode As String)
            ' Because Nothing is passed as user state, handlers of DealerCodeCompleted cannot tell
            ' overlapping calls from this overload apart.
            Me.DealerCodeAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DealerCodeAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is built on the first asynchronous call and kept in the field, so later
            ' DealerCode calls reuse the same instance instead of creating a new one each time.
            If (Me.DealerCodeOperationCompleted Is Nothing) Then
                Me.DealerCodeOperationCompleted = AddressOf Me.OnDealerCodeOperationCompleted
            End If
            ' InvokeAsync returns at once. The reply reaches the stored callback through the
            ' synchronization context captured when the call began, which in a UI application is
            ' the thread that started it.
            Me.InvokeAsync("DealerCode", New Object() {strDealerCode}, Me.DealerCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealerCodeOperationCompleted(ByVal arg As Object)
            ' With no DealerCodeCompleted subscriber, the finished call is ignored, just as in the
            ' CheckService handler.
            If (Not (Me.DealerCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers should check Error and Cancelled before touching the result, because
                ' a failed call arrives here through the same path as a successful one.
                RaiseEvent DealerCodeCompleted(Me, New DealerCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListChannelSaleProcess", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListChannelSaleProcess(<System.Xml.Serialization.XmlElementAttribute("DealerCode")> ByVal DealerCode1 As String) As System.Data.DataSet
            ' The XmlElement attribute on the parameter makes DealerCode1 travel as an element
            ' named DealerCode. Renaming the VB parameter leaves the wire format alone, but
            ' editing the attribute changes it.
            Dim results() As Object = Me.Invoke("ListChannelSaleProcess", New Object() {DealerCode1})
            ' The reply's DataSet is rebuilt from its XML, so it is a new object. If the service
            ' sends no DataSet, results(0) is Nothing and so is the returned value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListChannelSaleProcessAsync(ByVal DealerCode1 As String)
            ' Every completion from this overload carries the same Nothing state, so it only suits
            ' a caller with one request outstanding at a time.
            Me.ListChannelSaleProcessAsync(DealerCode1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListChannelSaleProcessAsync(ByVal DealerCode1 As String, ByVal userState As Object)
            ' The field is assigned once per proxy instance and then serves every
            ' ListChannelSaleProcess call made through it.
            If (Me.ListChannelSaleProcessOperationCompleted Is Nothing) Then
                Me.ListChannelSaleProcessOperationCompleted = AddressOf Me.OnListChannelSaleProcessOperationCompleted
            End If
            ' The string names the synchronous method whose attributes describe the message, so
            ' the DealerCode element rename declared there also applies to this asynchronous
            ' request.
            Me.InvokeAsync("ListChannelSaleProcess", New Object() {DealerCode1}, Me.ListChannelSaleProcessOperationCompleted, userState)
        End Sub
        
        Private Sub OnListChannelSaleProcessOperationCompleted(ByVal arg As Object)
            ' This check skips building event arguments when nothing listens to
            ' ListChannelSaleProcessCompleted.
            If (Not (Me.ListChannelSaleProcessCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised with this proxy as sender, so one handler shared by several
                ' proxies can tell which instance finished.
                RaiseEvent ListChannelSaleProcessCompleted(Me, New ListChannelSaleProcessCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListCompanyWorkflowLookup", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListCompanyWorkflowLookup(ByVal strDealerCode As String) As System.Data.DataSet
            ' The operation name passed to Invoke must match the function's own name exactly. A
            ' misspelling compiles but fails only when the call is made.
            Dim results() As Object = Me.Invoke("ListCompanyWorkflowLookup", New Object() {strDealerCode})
            ' CType to DataSet throws InvalidCastException if the deserialized value has another
            ' type, so a contract change on the service surfaces here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListCompanyWorkflowLookupAsync(ByVal strDealerCode As String)
            ' This overload delegates to the overload below with Nothing as user state; all setup
            ' happens there.
            Me.ListCompanyWorkflowLookupAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListCompanyWorkflowLookupAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Only the first asynchronous call sets the field; after that the If is skipped and
            ' the same callback is passed each time.
            If (Me.ListCompanyWorkflowLookupOperationCompleted Is Nothing) Then
                Me.ListCompanyWorkflowLookupOperationCompleted = AddressOf Me.OnListCompanyWorkflowLookupOperationCompleted
            End If
            ' A non-Nothing userState travels untouched to the completion handler and out on the
            ' event. This lets a caller match each reply to the request that produced it.
            Me.InvokeAsync("ListCompanyWorkflowLookup", New Object() {strDealerCode}, Me.ListCompanyWorkflowLookupOperationCompleted, userState)
        End Sub
        
        Private Sub OnListCompanyWorkflowLookupOperationCompleted(ByVal arg As Object)
            ' Completion arrives even if no one subscribed; this guard is what turns that case
            ' into a no-op.
            If (Not (Me.ListCompanyWorkflowLookupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments take the framework's Results array as is, so the DataSet
                ' sits at its first position just as in the synchronous path.
                RaiseEvent ListCompanyWorkflowLookupCompleted(Me, New ListCompanyWorkflowLookupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ChannelSaleProcessUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChannelSaleProcessUpdate(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The DataSet is written as its schema plus a diffgram, so row states such as Added,
            ' Modified or Deleted reach the service along with the dealer code that follows it in
            ' the array.
            Dim results() As Object = Me.Invoke("ChannelSaleProcessUpdate", New Object() {ds, strDealerCode})
            ' The returned DataSet is a separate deserialized copy; ds itself is not updated by
            ' the call, so callers wanting the server's version must use the return value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ChannelSaleProcessUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            ' Argument order is kept when forwarding: ds first, then strDealerCode, then Nothing
            ' as user state.
            Me.ChannelSaleProcessUpdateAsync(ds, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ChannelSaleProcessUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy creation means the field is Nothing until the first
            ' ChannelSaleProcessUpdateAsync call on this instance.
            If (Me.ChannelSaleProcessUpdateOperationCompleted Is Nothing) Then
                Me.ChannelSaleProcessUpdateOperationCompleted = AddressOf Me.OnChannelSaleProcessUpdateOperationCompleted
            End If
            ' The array order {ds, strDealerCode} must match the parameter order of the
            ' synchronous ChannelSaleProcessUpdate, because the elements are paired with its
            ' parameters by position.
            Me.InvokeAsync("ChannelSaleProcessUpdate", New Object() {ds, strDealerCode}, Me.ChannelSaleProcessUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnChannelSaleProcessUpdateOperationCompleted(ByVal arg As Object)
            ' Without a ChannelSaleProcessUpdateCompleted subscriber, the outcome of the update,
            ' including any error, is not observed by anyone.
            If (Not (Me.ChannelSaleProcessUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is forwarded here instead of being thrown, so a failed update is only
                ' noticed by a handler that reads it.
                RaiseEvent ChannelSaleProcessUpdateCompleted(Me, New ChannelSaleProcessUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CampaignSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges is sent whole, so its size drives the request size. Passing only the
            ' changed rows keeps the message smaller.
            Dim results() As Object = Me.Invoke("CampaignSave", New Object() {dsChanges, strDealerCode})
            ' The same positional rule holds: results(0) is the operation's return value and is
            ' cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CampaignSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' This shortcut only supplies Nothing for userState and does nothing else.
            Me.CampaignSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CampaignSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Reusing one delegate across calls is possible because the callback reads everything
            ' it needs from its argument rather than from captured locals.
            If (Me.CampaignSaveOperationCompleted Is Nothing) Then
                Me.CampaignSaveOperationCompleted = AddressOf Me.OnCampaignSaveOperationCompleted
            End If
            ' Several CampaignSaveAsync calls may be pending at once, and each completes through
            ' this same callback, told apart only by its user state.
            Me.InvokeAsync("CampaignSave", New Object() {dsChanges, strDealerCode}, Me.CampaignSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnCampaignSaveOperationCompleted(ByVal arg As Object)
            ' No CampaignSaveCompleted handler means the reply is discarded once the request
            ' finishes.
            If (Not (Me.CampaignSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is true when the call was cancelled before completing, and then
                ' Results should not be relied on.
                RaiseEvent CampaignSaveCompleted(Me, New CampaignSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignCodeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CampaignCodeList(ByVal CampaignCodeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' CampaignCodeID is an Integer and cannot be Nothing, so a caller always sends a
            ' number. For example, CampaignCodeList(7, code) sends the elements CampaignCodeID = 7
            ' and then strDealerCode = code.
            Dim results() As Object = Me.Invoke("CampaignCodeList", New Object() {CampaignCodeID, strDealerCode})
            ' Index 0 is the only slot read, because the operation declares no out parameters.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CampaignCodeListAsync(ByVal CampaignCodeID As Integer, ByVal strDealerCode As String)
            ' The Integer and the dealer code pass through in the same order, with Nothing added
            ' as user state.
            Me.CampaignCodeListAsync(CampaignCodeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CampaignCodeListAsync(ByVal CampaignCodeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The field belongs to this instance, so separate proxy objects each build their own
            ' CampaignCodeList callback.
            If (Me.CampaignCodeListOperationCompleted Is Nothing) Then
                Me.CampaignCodeListOperationCompleted = AddressOf Me.OnCampaignCodeListOperationCompleted
            End If
            ' Boxing CampaignCodeID into the Object array is required by InvokeAsync's signature;
            ' the serializer still writes it as an integer element.
            Me.InvokeAsync("CampaignCodeList", New Object() {CampaignCodeID, strDealerCode}, Me.CampaignCodeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCampaignCodeListOperationCompleted(ByVal arg As Object)
            ' If CampaignCodeListCompleted has no handlers, no event arguments object is created.
            If (Not (Me.CampaignCodeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is passed back exactly as the caller supplied it, so any object, such
                ' as a form or a row key, can ride along.
                RaiseEvent CampaignCodeListCompleted(Me, New CampaignCodeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BinBulkList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BinBulkList(ByVal ContainerID As Integer, ByVal LocationID As Integer, ByVal ContainerTypeID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The five arguments are matched to parameters by position. BinBulkList(3, 12, 1, 2,
            ' code) sends ContainerID 3, LocationID 12, ContainerTypeID 1 and SiteID 2. Swapping
            ' two Integer arguments at the call site still compiles but sends the wrong values.
            Dim results() As Object = Me.Invoke("BinBulkList", New Object() {ContainerID, LocationID, ContainerTypeID, SiteID, strDealerCode})
            ' The service's DataSet result is returned as deserialized, with no checks on its
            ' tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub BinBulkListAsync(ByVal ContainerID As Integer, ByVal LocationID As Integer, ByVal ContainerTypeID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String)
            ' Forwards all five values in their declared order and appends Nothing as user state.
            Me.BinBulkListAsync(ContainerID, LocationID, ContainerTypeID, SiteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub BinBulkListAsync(ByVal ContainerID As Integer, ByVal LocationID As Integer, ByVal ContainerTypeID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' First use on this proxy stores the callback; any later call finds the field set and
            ' skips this assignment.
            If (Me.BinBulkListOperationCompleted Is Nothing) Then
                Me.BinBulkListOperationCompleted = AddressOf Me.OnBinBulkListOperationCompleted
            End If
            ' The array must list the five values in the same order as the synchronous BinBulkList
            ' parameters, since the message layout is taken from that method.
            Me.InvokeAsync("BinBulkList", New Object() {ContainerID, LocationID, ContainerTypeID, SiteID, strDealerCode}, Me.BinBulkListOperationCompleted, userState)
        End Sub
        
        Private Sub OnBinBulkListOperationCompleted(ByVal arg As Object)
            ' Completion without a BinBulkListCompleted subscriber ends here, with nothing raised.
            If (Not (Me.BinBulkListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result array and error are handed to the event arguments untouched, so
                ' reading the result there reflects the same index-0 layout.
                RaiseEvent BinBulkListCompleted(Me, New BinBulkListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BinBulkListWithInstockQty", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BinBulkListWithInstockQty(ByVal ContainerID As Integer, ByVal LocationID As Integer, ByVal ContainerTypeID As Integer, ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' This call differs from BinBulkList only by the extra ProductID, sent fifth before
            ' the dealer code. Inserting it anywhere else in the array would misalign every later
            ' value.
            Dim results() As Object = Me.Invoke("BinBulkListWithInstockQty", New Object() {ContainerID, LocationID, ContainerTypeID, SiteID, ProductID, strDealerCode})
            ' Results from this operation arrive as a DataSet at index 0, as with the other list
            ' calls.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub BinBulkListWithInstockQtyAsync(ByVal ContainerID As Integer, ByVal LocationID As Integer, ByVal ContainerTypeID As Integer, ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String)
            ' All six values plus Nothing are passed to the full overload in unchanged order.
            Me.BinBulkListWithInstockQtyAsync(ContainerID, LocationID, ContainerTypeID, SiteID, ProductID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub BinBulkListWithInstockQtyAsync(ByVal ContainerID As Integer, ByVal LocationID As Integer, ByVal ContainerTypeID As Integer, ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate created here is reused for every later BinBulkListWithInstockQty
            ' request from this instance.
            If (Me.BinBulkListWithInstockQtyOperationCompleted Is Nothing) Then
                Me.BinBulkListWithInstockQtyOperationCompleted = AddressOf Me.OnBinBulkListWithInstockQtyOperationCompleted
            End If
            ' ProductID sits between SiteID and strDealerCode here as well; both the synchronous
            ' and asynchronous arrays have to stay in step.
            Me.InvokeAsync("BinBulkListWithInstockQty", New Object() {ContainerID, LocationID, ContainerTypeID, SiteID, ProductID, strDealerCode}, Me.BinBulkListWithInstockQtyOperationCompleted, userState)
        End Sub
        
        Private Sub OnBinBulkListWithInstockQtyOperationCompleted(ByVal arg As Object)
            ' This handler is reached for every completion, but it raises the event only when a
            ' handler is attached.
            If (Not (Me.BinBulkListWithInstockQtyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the sender, so they can issue a follow-up call on the same
                ' proxy from within the handler.
                RaiseEvent BinBulkListWithInstockQtyCompleted(Me, New BinBulkListWithInstockQtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BinBulkListForDespatch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BinBulkListForDespatch(ByVal ContainerID As Integer, ByVal LocationID As Integer, ByVal ContainerTypeID As Integer, ByVal SiteID As Integer, ByVal SaleORderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' SaleORderID occupies the fifth position, in the slot ProductID uses in the in-stock
            ' variant. Calling the wrong one of the two sibling methods with the same Integers
            ' sends the values under different meanings.
            Dim results() As Object = Me.Invoke("BinBulkListForDespatch", New Object() {ContainerID, LocationID, ContainerTypeID, SiteID, SaleORderID, strDealerCode})
            ' If the service returns no DataSet, the cast yields Nothing, so callers should test
            ' before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub BinBulkListForDespatchAsync(ByVal ContainerID As Integer, ByVal LocationID As Integer, ByVal ContainerTypeID As Integer, ByVal SiteID As Integer, ByVal SaleORderID As Integer, ByVal strDealerCode As String)
            ' The parameter SaleORderID is forwarded by name as declared, with Nothing appended as
            ' user state.
            Me.BinBulkListForDespatchAsync(ContainerID, LocationID, ContainerTypeID, SiteID, SaleORderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub BinBulkListForDespatchAsync(ByVal ContainerID As Integer, ByVal LocationID As Integer, ByVal ContainerTypeID As Integer, ByVal SiteID As Integer, ByVal SaleORderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy setup again: this field is Nothing until the first BinBulkListForDespatchAsync
            ' call on this proxy.
            If (Me.BinBulkListForDespatchOperationCompleted Is Nothing) Then
                Me.BinBulkListForDespatchOperationCompleted = AddressOf Me.OnBinBulkListForDespatchOperationCompleted
            End If
            ' The operation name string must equal the synchronous function's name for the
            ' framework to find its SOAP attributes.
            Me.InvokeAsync("BinBulkListForDespatch", New Object() {ContainerID, LocationID, ContainerTypeID, SiteID, SaleORderID, strDealerCode}, Me.BinBulkListForDespatchOperationCompleted, userState)
        End Sub
        
        Private Sub OnBinBulkListForDespatchOperationCompleted(ByVal arg As Object)
            ' No BinBulkListForDespatchCompleted subscriber means the reply is not surfaced.
            If (Not (Me.BinBulkListForDespatchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState come straight from the framework, so the handler
                ' sees the same outcome the synchronous call would have thrown or returned.
                RaiseEvent BinBulkListForDespatchCompleted(Me, New BinBulkListForDespatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/BinBulkUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BinBulkUpdate(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' As with the other update calls, ds travels with its row states and the dealer code
            ' follows it in position two.
            Dim results() As Object = Me.Invoke("BinBulkUpdate", New Object() {ds, strDealerCode})
            ' The reply DataSet is distinct from ds, so merging it back into the caller's data is
            ' left to the caller.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub BinBulkUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            ' Passes ds and the dealer code through with Nothing as user state.
            Me.BinBulkUpdateAsync(ds, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub BinBulkUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' After the first call the stored delegate points at OnBinBulkUpdateOperationCompleted
            ' for the lifetime of this instance.
            If (Me.BinBulkUpdateOperationCompleted Is Nothing) Then
                Me.BinBulkUpdateOperationCompleted = AddressOf Me.OnBinBulkUpdateOperationCompleted
            End If
            ' Concurrent updates from one proxy all complete through this single callback; a
            ' distinct userState per call tells them apart.
            Me.InvokeAsync("BinBulkUpdate", New Object() {ds, strDealerCode}, Me.BinBulkUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnBinBulkUpdateOperationCompleted(ByVal arg As Object)
            ' Without a BinBulkUpdateCompleted handler, neither a successful result nor an error
            ' is reported.
            If (Not (Me.BinBulkUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments carry Error and Cancelled beside the result, so handlers
                ' must check them first.
                RaiseEvent BinBulkUpdateCompleted(Me, New BinBulkUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SuspendedReasonList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SuspendedReasonList(ByVal SuspendedReasonID As Integer, ByVal Name As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Name is a String and may be Nothing or empty, while SuspendedReasonID is always a
            ' concrete Integer. The three values go out in the order ID, Name, dealer code.
            Dim results() As Object = Me.Invoke("SuspendedReasonList", New Object() {SuspendedReasonID, Name, strDealerCode})
            ' The first result slot is the DataSet returned by the service.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SuspendedReasonListAsync(ByVal SuspendedReasonID As Integer, ByVal Name As String, ByVal strDealerCode As String)
            ' Supplies Nothing as user state and keeps the three arguments in order.
            Me.SuspendedReasonListAsync(SuspendedReasonID, Name, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SuspendedReasonListAsync(ByVal SuspendedReasonID As Integer, ByVal Name As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is built only once per instance and shared by all
            ' SuspendedReasonListAsync calls.
            If (Me.SuspendedReasonListOperationCompleted Is Nothing) Then
                Me.SuspendedReasonListOperationCompleted = AddressOf Me.OnSuspendedReasonListOperationCompleted
            End If
            ' The argument array mirrors the synchronous SuspendedReasonList signature element for
            ' element.
            Me.InvokeAsync("SuspendedReasonList", New Object() {SuspendedReasonID, Name, strDealerCode}, Me.SuspendedReasonListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSuspendedReasonListOperationCompleted(ByVal arg As Object)
            ' This guard keeps an unsubscribed event from being raised after the request
            ' completes.
            If (Not (Me.SuspendedReasonListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments are built from the framework's completion data, so failures
                ' arrive through Error rather than as an exception.
                RaiseEvent SuspendedReasonListCompleted(Me, New SuspendedReasonListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SuspendedReasonUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SuspendedReasonUpdate(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' ds is serialized with its schema and pending changes before the dealer code, in the
            ' same order as the other update operations.
            Dim results() As Object = Me.Invoke("SuspendedReasonUpdate", New Object() {ds, strDealerCode})
            ' The returned DataSet is a fresh object built from the reply, not the ds that was
            ' passed in.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SuspendedReasonUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards to the three-argument overload with Nothing as user state.
            Me.SuspendedReasonUpdateAsync(ds, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SuspendedReasonUpdateAsync(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The field is filled on first use and left in place for every later
            ' SuspendedReasonUpdateAsync call.
            If (Me.SuspendedReasonUpdateOperationCompleted Is Nothing) Then
                Me.SuspendedReasonUpdateOperationCompleted = AddressOf Me.OnSuspendedReasonUpdateOperationCompleted
            End If
            ' InvokeAsync queues the request and returns immediately; the result comes back only
            ' through the stored callback.
            Me.InvokeAsync("SuspendedReasonUpdate", New Object() {ds, strDealerCode}, Me.SuspendedReasonUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnSuspendedReasonUpdateOperationCompleted(ByVal arg As Object)
            ' When SuspendedReasonUpdateCompleted has no handlers, the completion is consumed
            ' silently.
            If (Not (Me.SuspendedReasonUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender is this proxy, and UserState is whatever the caller passed to the
                ' Async overload, or Nothing for the short form.
                RaiseEvent SuspendedReasonUpdateCompleted(Me, New SuspendedReasonUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadMandatoryFieldList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeadMandatoryFieldList(ByVal LeadMandatoryFieldID As Integer, ByVal FieldName As String, ByVal bMandatory As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' The four values are sent in the order ID, FieldName, bMandatory, dealer code. A
            ' Boolean is written as true or false in the XML. For example, (0, "Email", True,
            ' code) sends 0, Email, true and the dealer code.
            Dim results() As Object = Me.Invoke("LeadMandatoryFieldList", New Object() {LeadMandatoryFieldID, FieldName, bMandatory, strDealerCode})
            ' The DataSet at index 0 is returned as the service produced it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeadMandatoryFieldListAsync(ByVal LeadMandatoryFieldID As Integer, ByVal FieldName As String, ByVal bMandatory As Boolean, ByVal strDealerCode As String)
            ' Keeps all four arguments in order and adds Nothing as user state.
            Me.LeadMandatoryFieldListAsync(LeadMandatoryFieldID, FieldName, bMandatory, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeadMandatoryFieldListAsync(ByVal LeadMandatoryFieldID As Integer, ByVal FieldName As String, ByVal bMandatory As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on the first call and then reused, like every other
            ' operation's callback field.
            If (Me.LeadMandatoryFieldListOperationCompleted Is Nothing) Then
                Me.LeadMandatoryFieldListOperationCompleted = AddressOf Me.OnLeadMandatoryFieldListOperationCompleted
            End If
            ' The element order here must match the synchronous LeadMandatoryFieldList parameters,
            ' since the message layout comes from that method's declaration.
            Me.InvokeAsync("LeadMandatoryFieldList", New Object() {LeadMandatoryFieldID, FieldName, bMandatory, strDealerCode}, Me.LeadMandatoryFieldListOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
