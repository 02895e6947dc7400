' Client-side SOAP proxy calls that send task-status updates, stock-take queries and saves, a
' contract-renewal report, credit-category and site-level stock look-ups, stock updates and
' fulfilment status calls to a remote web service, each carrying a dealer code string. Each
' blocking function packs its parameters, in declaration order, into an object array. It passes
' that array to the inherited Invoke under the operation's message name and returns the first
' element of the reply, cast to the declared result type where one is given. Each asynchronous
' overload calls InvokeAsync with a SendOrPostCallback that is cached in a per-operation private
' field and created on first use. The completion handlers turn the library's
' InvokeCompletedEventArgs into an operation-specific argument object and raise the matching
' event, but only when a handler is attached.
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
        
        ''' <summary>
        ''' Each of these SendOrPostCallback fields caches the delegate for one operation's
        ''' completion handler. It stays Nothing until that operation's userState overload first
        ''' runs, then is reused by every later asynchronous call on the same proxy instance.
        ''' </summary>
        Private TaskUpdate1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field is separate from the TaskUpdate1 one because the two TaskUpdate overloads
        ''' complete into different handlers, events and argument types.
        ''' </summary>
        Private TaskUpdate2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private StockTakeRequestJobListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private StockTakeNotificationsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private StockTakeRequestListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field is cached for the save operation, whose asynchronous reply reaches handlers
        ''' through StockTakeRequestSaveCompletedEventArgs rather than as a return value.
        ''' </summary>
        Private StockTakeRequestSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ContractRenewalProgressReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreditCategoryListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProductSiteLevelStockSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProductSiteLevelStockUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FulfillmentSupplierOrderStatusListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field is filled on the first call to FulfillmentDespatchpendingUpdateAsync with a
        ''' userState, like the other fields above.
        ''' </summary>
        Private FulfillmentDespatchpendingUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        <System.Web.Services.WebMethodAttribute(MessageName:="TaskUpdate1"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TaskUpdate02", RequestElementName:="TaskUpdate02", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="TaskUpdate02Response", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TaskUpdate( _
                    ByVal Status As Integer,  _
                    ByVal TaskID As Integer,  _
                    ByVal CallID As Integer,  _
                    ByVal AssignedEmployeeID As Integer,  _
                    ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("TaskUpdate02Result")> Integer
            ' Invoke locates the operation by this string, which must match MessageName
            ' "TaskUpdate1" and not the method name, because two TaskUpdate overloads share that
            ' name. On the wire the request element is TaskUpdate02. The array order must follow
            ' the parameter order, since the values are mapped to request fields by position.
            Dim results() As Object = Me.Invoke("TaskUpdate1", New Object() {Status, TaskID, CallID, AssignedEmployeeID, strDealerCode})
            ' The deserialized return value is the first array element. CType unboxes it, so a
            ' reply of 3 becomes Integer 3, and a Nothing element converts to 0 under Visual Basic
            ' rules instead of throwing.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TaskUpdate1Async( _
                    ByVal Status As Integer,  _
                    ByVal TaskID As Integer,  _
                    ByVal CallID As Integer,  _
                    ByVal AssignedEmployeeID As Integer,  _
                    ByVal strDealerCode As String)
            ' With Nothing as userState, the completed event args carry no caller token. A caller
            ' with several of these requests in flight should use the other overload to tell the
            ' replies apart.
            Me.TaskUpdate1Async(Status, TaskID, CallID, AssignedEmployeeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TaskUpdate1Async( _
                    ByVal Status As Integer,  _
                    ByVal TaskID As Integer,  _
                    ByVal CallID As Integer,  _
                    ByVal AssignedEmployeeID As Integer,  _
                    ByVal strDealerCode As String,  _
                    ByVal userState As Object)
            ' The delegate is built on the first asynchronous call and reused afterwards, so
            ' repeated calls do not allocate a new callback each time.
            If (Me.TaskUpdate1OperationCompleted Is Nothing) Then
                Me.TaskUpdate1OperationCompleted = AddressOf Me.OnTaskUpdate1OperationCompleted
            End If
            ' InvokeAsync returns at once and the request runs in the background. The cached
            ' callback is later posted through the synchronization context captured at this call,
            ' so the completed event fires on the caller's context, such as a UI thread, where one
            ' exists. Transport and SOAP faults are not thrown here; they arrive in the completion
            ' arguments.
            Me.InvokeAsync("TaskUpdate1", New Object() {Status, TaskID, CallID, AssignedEmployeeID, strDealerCode}, Me.TaskUpdate1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The argument arrives typed as Object, hence the cast. It holds Results (the same array
        ''' Invoke would return), Error, Cancelled and the userState given to InvokeAsync.
        ''' </summary>
        Private Sub OnTaskUpdate1OperationCompleted(ByVal arg As Object)
            ' TaskUpdate1CompletedEvent is the hidden backing field Visual Basic creates for the
            ' TaskUpdate1Completed event. It is Nothing when no handler is attached, and in that
            ' case the reply, including any error, is dropped without notice.
            If (Not (Me.TaskUpdate1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged, so a handler
                ' must check Error and Cancelled before reading the result from the new args
                ' object.
                RaiseEvent TaskUpdate1Completed(Me, New TaskUpdate1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.WebMethodAttribute(MessageName:="TaskUpdate2"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TaskUpdate03", RequestElementName:="TaskUpdate03", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseElementName:="TaskUpdate03Response", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TaskUpdate( _
                    ByVal Status As Integer,  _
                    ByVal TaskID As Integer,  _
                    ByVal RemindLater As Date,  _
                    ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute("TaskUpdate03Result")> Integer
            ' This second TaskUpdate is told apart from the first by its parameter list in Visual
            ' Basic and by MessageName "TaskUpdate2" for Invoke, while the SOAP action and request
            ' element use TaskUpdate03. RemindLater goes in the third slot as a Date value.
            Dim results() As Object = Me.Invoke("TaskUpdate2", New Object() {Status, TaskID, RemindLater, strDealerCode})
            ' The unboxing matches the first overload: an Integer result, with a Nothing element
            ' becoming 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TaskUpdate2Async(ByVal Status As Integer, ByVal TaskID As Integer, ByVal RemindLater As Date, ByVal strDealerCode As String)
            ' The asynchronous names carry the 1 and 2 suffixes because both blocking methods are
            ' called TaskUpdate, and Visual Basic overload resolution alone would not separate the
            ' async pairs by message.
            Me.TaskUpdate2Async(Status, TaskID, RemindLater, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TaskUpdate2Async(ByVal Status As Integer, ByVal TaskID As Integer, ByVal RemindLater As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' This uses the same lazy caching as TaskUpdate1 but with its own field, so each
            ' overload's completion reaches its own handler.
            If (Me.TaskUpdate2OperationCompleted Is Nothing) Then
                Me.TaskUpdate2OperationCompleted = AddressOf Me.OnTaskUpdate2OperationCompleted
            End If
            ' The string "TaskUpdate2" and the array order must stay in step with the blocking
            ' call's MessageName and parameters; otherwise the request would be built against the
            ' wrong operation description.
            Me.InvokeAsync("TaskUpdate2", New Object() {Status, TaskID, RemindLater, strDealerCode}, Me.TaskUpdate2OperationCompleted, userState)
        End Sub
        
        Private Sub OnTaskUpdate2OperationCompleted(ByVal arg As Object)
            ' Nothing is raised when TaskUpdate2Completed has no subscribers.
            If (Not (Me.TaskUpdate2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply is wrapped in TaskUpdate2CompletedEventArgs, a type separate from the
                ' TaskUpdate1 one, so handlers for one overload never receive replies meant for
                ' the other.
                RaiseEvent TaskUpdate2Completed(Me, New TaskUpdate2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTakeRequestJobList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTakeRequestJobList(ByVal JobID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' With no MessageName attribute here, the method name itself is the key Invoke looks
            ' up, and the SOAP action ends in the same name.
            Dim results() As Object = Me.Invoke("StockTakeRequestJobList", New Object() {JobID, strDealerCode})
            ' The reply is deserialized into a DataSet. If the first element is Nothing, CType
            ' yields Nothing rather than an empty DataSet, so callers should test for it before
            ' reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockTakeRequestJobListAsync(ByVal JobID As Integer, ByVal strDealerCode As String)
            ' This passes Nothing as userState; the completed args then report Nothing as
            ' UserState.
            Me.StockTakeRequestJobListAsync(JobID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockTakeRequestJobListAsync(ByVal JobID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockTakeRequestJobListOperationCompleted Is Nothing) Then
                Me.StockTakeRequestJobListOperationCompleted = AddressOf Me.OnStockTakeRequestJobListOperationCompleted
            End If
            ' The values go in the same order as in the blocking call, since both paths use the
            ' one operation description for serialization.
            Me.InvokeAsync("StockTakeRequestJobList", New Object() {JobID, strDealerCode}, Me.StockTakeRequestJobListOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTakeRequestJobListOperationCompleted(ByVal arg As Object)
            ' With no subscriber the job-list reply is discarded.
            If (Not (Me.StockTakeRequestJobListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the DataSet from StockTakeRequestJobListCompletedEventArgs after
                ' checking Error, because on failure there is no usable result.
                RaiseEvent StockTakeRequestJobListCompleted(Me, New StockTakeRequestJobListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTakeNotifications", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTakeNotifications(ByVal userId As Integer, ByVal siteId As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' userId, siteId and the dealer code are sent in this order and must match the
            ' parameter order above.
            Dim results() As Object = Me.Invoke("StockTakeNotifications", New Object() {userId, siteId, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockTakeNotificationsAsync(ByVal userId As Integer, ByVal siteId As Integer, ByVal strDealerCode As String)
            ' This forwards to the four-argument overload without a caller token.
            Me.StockTakeNotificationsAsync(userId, siteId, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockTakeNotificationsAsync(ByVal userId As Integer, ByVal siteId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created once per proxy instance and shared by every later
            ' notifications request.
            If (Me.StockTakeNotificationsOperationCompleted Is Nothing) Then
                Me.StockTakeNotificationsOperationCompleted = AddressOf Me.OnStockTakeNotificationsOperationCompleted
            End If
            ' The request is queued without blocking, and the outcome comes back only through
            ' StockTakeNotificationsCompleted.
            Me.InvokeAsync("StockTakeNotifications", New Object() {userId, siteId, strDealerCode}, Me.StockTakeNotificationsOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTakeNotificationsOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, errors from this call go unreported.
            If (Not (Me.StockTakeNotificationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are copied as-is, so a cancelled call still raises the event
                ' and is not skipped.
                RaiseEvent StockTakeNotificationsCompleted(Me, New StockTakeNotificationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTakeRequestList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTakeRequestList(ByVal StockTakeRequestID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' StockTakeRequestID is sent as given; the proxy does no checking on zero or negative
            ' values and leaves their meaning to the server.
            Dim results() As Object = Me.Invoke("StockTakeRequestList", New Object() {StockTakeRequestID, strDealerCode})
            ' As with the other DataSet calls, a Nothing reply element stays Nothing after the
            ' cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockTakeRequestListAsync(ByVal StockTakeRequestID As Integer, ByVal strDealerCode As String)
            ' This is the convenience form without userState.
            Me.StockTakeRequestListAsync(StockTakeRequestID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockTakeRequestListAsync(ByVal StockTakeRequestID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockTakeRequestListOperationCompleted Is Nothing) Then
                Me.StockTakeRequestListOperationCompleted = AddressOf Me.OnStockTakeRequestListOperationCompleted
            End If
            ' InvokeAsync reuses the delegate cached in StockTakeRequestListOperationCompleted on
            ' every call after the first.
            Me.InvokeAsync("StockTakeRequestList", New Object() {StockTakeRequestID, strDealerCode}, Me.StockTakeRequestListOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTakeRequestListOperationCompleted(ByVal arg As Object)
            ' This is the subscriber check on the event's hidden backing field, as in the other
            ' handlers.
            If (Not (Me.StockTakeRequestListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockTakeRequestListCompleted(Me, New StockTakeRequestListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/StockTakeRequestSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTakeRequestSave(ByVal dsChanges As System.Data.DataSet, ByVal dsJob As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Both DataSets are serialized into the request, schema and rows, so large change sets
            ' produce large messages. The returned DataSet is a new object built from the reply,
            ' not dsChanges updated in place, so callers must use the return value to see
            ' server-side results.
            Dim results() As Object = Me.Invoke("StockTakeRequestSave", New Object() {dsChanges, dsJob, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockTakeRequestSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal dsJob As System.Data.DataSet, ByVal strDealerCode As String)
            ' This forwards with Nothing as userState.
            Me.StockTakeRequestSaveAsync(dsChanges, dsJob, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockTakeRequestSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal dsJob As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.StockTakeRequestSaveOperationCompleted Is Nothing) Then
                Me.StockTakeRequestSaveOperationCompleted = AddressOf Me.OnStockTakeRequestSaveOperationCompleted
            End If
            ' Both DataSets are serialized when the request is built in the background, so callers
            ' should not modify them until the completed event fires.
            Me.InvokeAsync("StockTakeRequestSave", New Object() {dsChanges, dsJob, strDealerCode}, Me.StockTakeRequestSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockTakeRequestSaveOperationCompleted(ByVal arg As Object)
            ' The save outcome reaches callers only through this event, so skipping it when there
            ' are no subscribers means the returned DataSet is lost.
            If (Not (Me.StockTakeRequestSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must check Error first; on failure the DataSet result is not available.
                RaiseEvent StockTakeRequestSaveCompleted(Me, New StockTakeRequestSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ContractRenewalProgressReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractRenewalProgressReport(ByVal iNetworkID As Integer, ByVal iChannelID As Integer, ByVal bBasedOnContractEndDate As Boolean, ByVal iDays As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal bIncludeDealerConnection As Boolean, ByVal bOnlyRenewalPending As Boolean, ByVal bDetail As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Ten values travel in declaration order. A new parameter must be added to the
            ' signature, to this array at the same position, and to both asynchronous overloads
            ' and their array, or the request will no longer match the operation description.
            Dim results() As Object = Me.Invoke("ContractRenewalProgressReport", New Object() {iNetworkID, iChannelID, bBasedOnContractEndDate, iDays, DateFrom, DateTo, bIncludeDealerConnection, bOnlyRenewalPending, bDetail, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ContractRenewalProgressReportAsync(ByVal iNetworkID As Integer, ByVal iChannelID As Integer, ByVal bBasedOnContractEndDate As Boolean, ByVal iDays As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal bIncludeDealerConnection As Boolean, ByVal bOnlyRenewalPending As Boolean, ByVal bDetail As Boolean, ByVal strDealerCode As String)
            ' This forwards all ten values plus Nothing as userState.
            Me.ContractRenewalProgressReportAsync(iNetworkID, iChannelID, bBasedOnContractEndDate, iDays, DateFrom, DateTo, bIncludeDealerConnection, bOnlyRenewalPending, bDetail, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ContractRenewalProgressReportAsync(ByVal iNetworkID As Integer, ByVal iChannelID As Integer, ByVal bBasedOnContractEndDate As Boolean, ByVal iDays As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal bIncludeDealerConnection As Boolean, ByVal bOnlyRenewalPending As Boolean, ByVal bDetail As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback for the report is created on first use and reused afterwards.
            If (Me.ContractRenewalProgressReportOperationCompleted Is Nothing) Then
                Me.ContractRenewalProgressReportOperationCompleted = AddressOf Me.OnContractRenewalProgressReportOperationCompleted
            End If
            ' The array must list the same ten values in the same order as the blocking call.
            Me.InvokeAsync("ContractRenewalProgressReport", New Object() {iNetworkID, iChannelID, bBasedOnContractEndDate, iDays, DateFrom, DateTo, bIncludeDealerConnection, bOnlyRenewalPending, bDetail, strDealerCode}, Me.ContractRenewalProgressReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnContractRenewalProgressReportOperationCompleted(ByVal arg As Object)
            ' Without a handler on ContractRenewalProgressReportCompleted, the report reply is
            ' discarded.
            If (Not (Me.ContractRenewalProgressReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The report DataSet is carried inside
                ' ContractRenewalProgressReportCompletedEventArgs and read from there by handlers.
                RaiseEvent ContractRenewalProgressReportCompleted(Me, New ContractRenewalProgressReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CreditCategoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreditCategoryList(ByVal intCreditCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' intCreditCategoryID is sent unchanged; which value, if any, asks for all categories
            ' is decided by the server, not here.
            Dim results() As Object = Me.Invoke("CreditCategoryList", New Object() {intCreditCategoryID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreditCategoryListAsync(ByVal intCreditCategoryID As Integer, ByVal strDealerCode As String)
            ' This forwards with no userState.
            Me.CreditCategoryListAsync(intCreditCategoryID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreditCategoryListAsync(ByVal intCreditCategoryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.CreditCategoryListOperationCompleted Is Nothing) Then
                Me.CreditCategoryListOperationCompleted = AddressOf Me.OnCreditCategoryListOperationCompleted
            End If
            ' This posts the category request; completion comes back through
            ' OnCreditCategoryListOperationCompleted.
            Me.InvokeAsync("CreditCategoryList", New Object() {intCreditCategoryID, strDealerCode}, Me.CreditCategoryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreditCategoryListOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler exists.
            If (Not (Me.CreditCategoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completion values are wrapped unchanged into
                ' CreditCategoryListCompletedEventArgs.
                RaiseEvent CreditCategoryListCompleted(Me, New CreditCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSiteLevelStockSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSiteLevelStockSearch(ByVal strProductName As String, ByVal intProductDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intSiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The search filters go in this fixed order: product name, department, category, site,
            ' then dealer code.
            Dim results() As Object = Me.Invoke("ProductSiteLevelStockSearch", New Object() {strProductName, intProductDepartmentID, intProductCategoryID, intSiteID, strDealerCode})
            ' The matching rows come back as a DataSet, and a Nothing element remains Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSiteLevelStockSearchAsync(ByVal strProductName As String, ByVal intProductDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intSiteID As Integer, ByVal strDealerCode As String)
            ' This forwards the five filters with Nothing as userState.
            Me.ProductSiteLevelStockSearchAsync(strProductName, intProductDepartmentID, intProductCategoryID, intSiteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSiteLevelStockSearchAsync(ByVal strProductName As String, ByVal intProductDepartmentID As Integer, ByVal intProductCategoryID As Integer, ByVal intSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductSiteLevelStockSearchOperationCompleted Is Nothing) Then
                Me.ProductSiteLevelStockSearchOperationCompleted = AddressOf Me.OnProductSiteLevelStockSearchOperationCompleted
            End If
            ' The filter order must match the blocking call exactly, since both serialize against
            ' the same operation.
            Me.InvokeAsync("ProductSiteLevelStockSearch", New Object() {strProductName, intProductDepartmentID, intProductCategoryID, intSiteID, strDealerCode}, Me.ProductSiteLevelStockSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductSiteLevelStockSearchOperationCompleted(ByVal arg As Object)
            ' The search result is dropped when no handler is attached.
            If (Not (Me.ProductSiteLevelStockSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the search DataSet through
                ' ProductSiteLevelStockSearchCompletedEventArgs, after checking Error and
                ' Cancelled.
                RaiseEvent ProductSiteLevelStockSearchCompleted(Me, New ProductSiteLevelStockSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductSiteLevelStockUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductSiteLevelStockUpdate(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsSource is serialized whole into the request, and the DataSet returned is a
            ' separate instance built from the reply.
            Dim results() As Object = Me.Invoke("ProductSiteLevelStockUpdate", New Object() {dsSource, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductSiteLevelStockUpdateAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String)
            ' This forwards with Nothing as userState.
            Me.ProductSiteLevelStockUpdateAsync(dsSource, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductSiteLevelStockUpdateAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ProductSiteLevelStockUpdateOperationCompleted Is Nothing) Then
                Me.ProductSiteLevelStockUpdateOperationCompleted = AddressOf Me.OnProductSiteLevelStockUpdateOperationCompleted
            End If
            ' dsSource is serialized when the background request is built, so it should not be
            ' changed while the call is pending.
            Me.InvokeAsync("ProductSiteLevelStockUpdate", New Object() {dsSource, strDealerCode}, Me.ProductSiteLevelStockUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductSiteLevelStockUpdateOperationCompleted(ByVal arg As Object)
            ' The subscriber check matches the other handlers; with no handler the update result
            ' is not delivered.
            If (Not (Me.ProductSiteLevelStockUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The update reply is wrapped in ProductSiteLevelStockUpdateCompletedEventArgs for
                ' handlers to read.
                RaiseEvent ProductSiteLevelStockUpdateCompleted(Me, New ProductSiteLevelStockUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulfillmentSupplierOrderStatusList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FulfillmentSupplierOrderStatusList(ByVal strDealerCode As String) As System.Data.DataSet
            ' The dealer code is the only value sent.
            Dim results() As Object = Me.Invoke("FulfillmentSupplierOrderStatusList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FulfillmentSupplierOrderStatusListAsync(ByVal strDealerCode As String)
            ' This forwards the single argument with Nothing as userState.
            Me.FulfillmentSupplierOrderStatusListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FulfillmentSupplierOrderStatusListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.FulfillmentSupplierOrderStatusListOperationCompleted Is Nothing) Then
                Me.FulfillmentSupplierOrderStatusListOperationCompleted = AddressOf Me.OnFulfillmentSupplierOrderStatusListOperationCompleted
            End If
            ' The one-element array still has to match the operation's single parameter.
            Me.InvokeAsync("FulfillmentSupplierOrderStatusList", New Object() {strDealerCode}, Me.FulfillmentSupplierOrderStatusListOperationCompleted, userState)
        End Sub
        
        Private Sub OnFulfillmentSupplierOrderStatusListOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without a subscriber.
            If (Not (Me.FulfillmentSupplierOrderStatusListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The status list reaches handlers through
                ' FulfillmentSupplierOrderStatusListCompletedEventArgs.
                RaiseEvent FulfillmentSupplierOrderStatusListCompleted(Me, New FulfillmentSupplierOrderStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/FulfillmentDespatchpendingUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FulfillmentDespatchpendingUpdate(ByVal strSaleOrderIds As String, ByVal strPoReferences As String, ByVal status As String, ByVal sectionId As Integer, ByVal strDealerCode As String) As Object
            ' strSaleOrderIds and strPoReferences are sent as single strings; any list formatting
            ' inside them is up to the caller and server, as the proxy passes them through
            ' unchanged.
            Dim results() As Object = Me.Invoke("FulfillmentDespatchpendingUpdate", New Object() {strSaleOrderIds, strPoReferences, status, sectionId, strDealerCode})
            ' Because the declared result type is Object, the first element is returned with no
            ' cast. The caller gets whatever the serializer produced for the reply and must
            ' convert it itself.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FulfillmentDespatchpendingUpdateAsync(ByVal strSaleOrderIds As String, ByVal strPoReferences As String, ByVal status As String, ByVal sectionId As Integer, ByVal strDealerCode As String)
            ' This forwards the five values with Nothing as userState.
            Me.FulfillmentDespatchpendingUpdateAsync(strSaleOrderIds, strPoReferences, status, sectionId, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FulfillmentDespatchpendingUpdateAsync(ByVal strSaleOrderIds As String, ByVal strPoReferences As String, ByVal status As String, ByVal sectionId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.FulfillmentDespatchpendingUpdateOperationCompleted Is Nothing) Then
                ' The delegate is bound once here and reused by later calls, as for the other
                ' operations.
                Me.FulfillmentDespatchpendingUpdateOperationCompleted = AddressOf Me.OnFulfillmentDespatchpendingUpdateOperationCompleted
            End If
            ' The values go in the same order as in the blocking FulfillmentDespatchpendingUpdate,
            ' since both paths share one operation description.
            Me.InvokeAsync("FulfillmentDespatchpendingUpdate", New Object() {strSaleOrderIds, strPoReferences, status, sectionId, strDealerCode}, Me.FulfillmentDespatchpendingUpdateOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
