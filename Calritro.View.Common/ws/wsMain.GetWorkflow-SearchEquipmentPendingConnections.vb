' Client-side SOAP calls on the wsMain web service client send dealer-scoped requests and get back
' DataSets, base64 byte arrays or an integer. Most operations come in three linked parts. A
' blocking method hands its arguments to Invoke under the operation's name and casts the first
' element of the returned array. A pair of Async overloads queue the same request through
' InvokeAsync. A private completion handler turns the base class's InvokeCompletedEventArgs into
' that operation's own event. Each completion delegate sits in its own field, created on the first
' queued call and reused after that. The operation name strings must stay equal to the attributed
' blocking method names, because the base class finds the SOAP metadata for both forms by that
' name.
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
        ''' Queues the eligibility-check save with three payload arguments plus a caller-chosen
        ''' userState. The userState comes back unchanged in the completed event, so a caller with
        ''' several saves in flight can tell which one finished. A second call made while another
        ''' with the same userState is still pending is not sent; it completes with an error
        ''' instead.
        ''' </summary>
        Public Overloads Sub ConnectionForEligibilityCheckSaveAsync(ByVal data As System.Data.DataSet, ByVal bUpdatetblConnectionOnly As Boolean, ByVal dealerCode As String, ByVal userState As Object)
            ' The delegate is built once and kept in the field, so later calls pass the same
            ' callback rather than creating a new one each time.
            If (Me.ConnectionForEligibilityCheckSaveOperationCompleted Is Nothing) Then
                Me.ConnectionForEligibilityCheckSaveOperationCompleted = AddressOf Me.OnConnectionForEligibilityCheckSaveOperationCompleted
            End If
            ' Values go in the same order as the remote operation's parameters. The base class
            ' pairs them by position, so reordering this array would send each value under the
            ' wrong element name.
            Me.InvokeAsync("ConnectionForEligibilityCheckSave", New Object() {data, bUpdatetblConnectionOnly, dealerCode}, Me.ConnectionForEligibilityCheckSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the queued call finishes, on the synchronization context captured when
        ''' InvokeAsync was called. A Windows Forms caller therefore receives the event on the
        ''' thread that started the call.
        ''' </summary>
        Private Sub OnConnectionForEligibilityCheckSaveOperationCompleted(ByVal arg As Object)
            ' The name ending in CompletedEvent is the hidden backing field Visual Basic generates
            ' for the event. When no handler is attached, the test skips building event args and
            ' the reply is simply dropped.
            If (Not (Me.ConnectionForEligibilityCheckSaveCompletedEvent) Is Nothing) Then
                ' The base class hands this callback an InvokeCompletedEventArgs, which is why the
                ' narrowing cast from Object holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged. A failed
                ' call puts its exception in Error rather than throwing here, so handlers must
                ' check Error and Cancelled before they use the result.
                RaiseEvent ConnectionForEligibilityCheckSaveCompleted(Me, New ConnectionForEligibilityCheckSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI and both namespaces have to match what the service publishes. Literal use
        ''' with Wrapped style sends the parameters as child elements of one element named after the
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/GetWorkflow", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetWorkflow(ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the reply arrives. A SOAP fault returned by
            ' the server surfaces here as a thrown SoapException, not as a return value.
            Dim results() As Object = Me.Invoke("GetWorkflow", New Object() {strDealerCode})
            ' With the wrapped style the operation's return value is the first element of results.
            ' If the reply carries no DataSet, the cast yields Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. Two of these left pending at once share that same empty
        ''' state, so the later one completes with a duplicate-state error instead of reaching the
        ''' service.
        ''' </summary>
        Public Overloads Sub GetWorkflowAsync(ByVal strDealerCode As String)
            Me.GetWorkflowAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queued form of GetWorkflow. The reply arrives through the GetWorkflowCompleted event
        ''' rather than as a return value, and userState is echoed back in those event args.
        ''' </summary>
        Public Overloads Sub GetWorkflowAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is created lazily on the first queued call and stays in the
            ' field for every later one.
            If (Me.GetWorkflowOperationCompleted Is Nothing) Then
                Me.GetWorkflowOperationCompleted = AddressOf Me.OnGetWorkflowOperationCompleted
            End If
            ' Uses the same operation name as the blocking GetWorkflow, so the base class applies
            ' that method's action URI and namespaces to this request.
            Me.InvokeAsync("GetWorkflow", New Object() {strDealerCode}, Me.GetWorkflowOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback invoked by the base class once the queued GetWorkflow request has completed,
        ''' failed or been cancelled.
        ''' </summary>
        Private Sub OnGetWorkflowOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to GetWorkflowCompleted the result is discarded and nothing
            ' else happens.
            If (Not (Me.GetWorkflowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args take the raw results array; the returned DataSet is its first
                ' element, exactly as in the blocking form.
                RaiseEvent GetWorkflowCompleted(Me, New GetWorkflowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a DataSet of changes and receives a DataSet. The returned set is a new object
        ''' built from the reply, so changes made on the server show up only in it; the dsChanges
        ''' passed in is not updated by this call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/WorkFlowSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WorkFlowSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges is serialized into the request body with the dealer code after it, in that
            ' order.
            Dim results() As Object = Me.Invoke("WorkFlowSave", New Object() {dsChanges, strDealerCode})
            ' The cast gives Nothing when the reply holds no DataSet, so callers should test for
            ' that before merging or reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload without userState; overlapping calls through it share the same empty state and
        ''' the later one fails with the duplicate-state error.
        ''' </summary>
        Public Overloads Sub WorkFlowSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.WorkFlowSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queued save. The caller's dsChanges is still referenced by the pending request, so the
        ''' completed event is the earliest safe point to edit it again.
        ''' </summary>
        Public Overloads Sub WorkFlowSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.WorkFlowSaveOperationCompleted Is Nothing) Then
                Me.WorkFlowSaveOperationCompleted = AddressOf Me.OnWorkFlowSaveOperationCompleted
            End If
            ' Same two arguments, in the same order, as the blocking WorkFlowSave, delivered
            ' through the stored completion delegate.
            Me.InvokeAsync("WorkFlowSave", New Object() {dsChanges, strDealerCode}, Me.WorkFlowSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class's completion data into WorkFlowSaveCompleted for any subscribed
        ''' handlers.
        ''' </summary>
        Private Sub OnWorkFlowSaveOperationCompleted(ByVal arg As Object)
            ' Skips all work when nothing is subscribed to WorkFlowSaveCompleted.
            If (Not (Me.WorkFlowSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is copied into the event args so a failed save is reported to handlers
                ' rather than thrown on this thread.
                RaiseEvent WorkFlowSaveCompleted(Me, New WorkFlowSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return attribute makes the byte array travel as base64Binary text in the XML reply;
        ''' the proxy decodes it back into a Byte() before returning.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RetailSaleConnectionWizardLookupByteList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetailSaleConnectionWizardLookupByteList(ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The dealer code is the only request argument.
            Dim results() As Object = Me.Invoke("RetailSaleConnectionWizardLookupByteList", New Object() {strDealerCode})
            ' A reply with no bytes makes the cast return Nothing rather than an empty array, so
            ' callers must test for Nothing before reading Length.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Delegates with a Nothing userState, so at most one call made through this overload can
        ''' be pending at a time.
        ''' </summary>
        Public Overloads Sub RetailSaleConnectionWizardLookupByteListAsync(ByVal strDealerCode As String)
            Me.RetailSaleConnectionWizardLookupByteListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queued form of the lookup; the decoded bytes reach handlers through
        ''' RetailSaleConnectionWizardLookupByteListCompleted.
        ''' </summary>
        Public Overloads Sub RetailSaleConnectionWizardLookupByteListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates and caches the completion delegate on the first queued lookup.
            If (Me.RetailSaleConnectionWizardLookupByteListOperationCompleted Is Nothing) Then
                Me.RetailSaleConnectionWizardLookupByteListOperationCompleted = AddressOf Me.OnRetailSaleConnectionWizardLookupByteListOperationCompleted
            End If
            ' The operation name must stay identical to the blocking method's name, or the base
            ' class cannot find the base64 return mapping.
            Me.InvokeAsync("RetailSaleConnectionWizardLookupByteList", New Object() {strDealerCode}, Me.RetailSaleConnectionWizardLookupByteListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the captured synchronization context once the lookup finishes.
        ''' </summary>
        Private Sub OnRetailSaleConnectionWizardLookupByteListOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the reply is discarded.
            If (Not (Me.RetailSaleConnectionWizardLookupByteListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The byte array remains inside the results array carried by the args; handlers
                ' read it only after checking Error.
                RaiseEvent RetailSaleConnectionWizardLookupByteListCompleted(Me, New RetailSaleConnectionWizardLookupByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four integer filters and the dealer code are sent in this fixed order. Integer is a
        ''' value type, so each filter always carries a value; none can be left out of the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableItemByteList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableItemByteList(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The array order here must stay in step with the parameter list, since values are
            ' matched by position.
            Dim results() As Object = Me.Invoke("TrackableItemByteList", New Object() {SiteID, LocationID, ProductID, ItemStatusID, strDealerCode})
            ' Returns the decoded base64 payload; Nothing when the reply contains no bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Passes Nothing for userState, which limits overlapping calls through this overload to
        ''' one pending request.
        ''' </summary>
        Public Overloads Sub TrackableItemByteListAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal strDealerCode As String)
            Me.TrackableItemByteListAsync(SiteID, LocationID, ProductID, ItemStatusID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queued form taking the same five filters plus userState, which is echoed back in
        ''' TrackableItemByteListCompleted.
        ''' </summary>
        Public Overloads Sub TrackableItemByteListAsync(ByVal SiteID As Integer, ByVal LocationID As Integer, ByVal ProductID As Integer, ByVal ItemStatusID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on first use and reused by every later queued call.
            If (Me.TrackableItemByteListOperationCompleted Is Nothing) Then
                Me.TrackableItemByteListOperationCompleted = AddressOf Me.OnTrackableItemByteListOperationCompleted
            End If
            ' Same five values in the same order as the blocking call, so both forms build
            ' identical requests.
            Me.InvokeAsync("TrackableItemByteList", New Object() {SiteID, LocationID, ProductID, ItemStatusID, strDealerCode}, Me.TrackableItemByteListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the finished request into TrackableItemByteListCompleted.
        ''' </summary>
        Private Sub OnTrackableItemByteListOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.TrackableItemByteListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged to the typed
                ' args.
                RaiseEvent TrackableItemByteListCompleted(Me, New TrackableItemByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both change sets travel as base64 byte arrays, alongside flags and IDs, eleven arguments
        ''' in all. This order must stay matched to the arrays given to Invoke and InvokeAsync
        ''' below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderRetailSaveByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderRetailSaveByte(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytChanges() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytInvoiceChanges() As Byte, ByVal bIsLayawaySale As Boolean, ByVal bIsSaleReturn As Boolean, ByVal iLoginSiteID As Integer, ByVal iLoginEmployeeID As Integer, ByVal iWorkstationID As Integer, ByVal bSettleCreditNoteWithOutstandingCredit As Boolean, ByVal iOriginalSaleOrderIDForReturnSale As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Eleven values in declared order, ending with the dealer code; shifting one would
            ' send it under its neighbour's element name.
            Dim results() As Object = Me.Invoke("SaleOrderRetailSaveByte", New Object() {bytChanges, bytInvoiceChanges, bIsLayawaySale, bIsSaleReturn, iLoginSiteID, iLoginEmployeeID, iWorkstationID, bSettleCreditNoteWithOutstandingCredit, iOriginalSaleOrderIDForReturnSale, bCalculateStaffCommission, strDealerCode})
            ' The reply is a DataSet even though the changes went out as bytes; the cast yields
            ' Nothing when the reply has none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all eleven arguments with a Nothing userState.
        ''' </summary>
        Public Overloads Sub SaleOrderRetailSaveByteAsync(ByVal bytChanges() As Byte, ByVal bytInvoiceChanges() As Byte, ByVal bIsLayawaySale As Boolean, ByVal bIsSaleReturn As Boolean, ByVal iLoginSiteID As Integer, ByVal iLoginEmployeeID As Integer, ByVal iWorkstationID As Integer, ByVal bSettleCreditNoteWithOutstandingCredit As Boolean, ByVal iOriginalSaleOrderIDForReturnSale As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String)
            Me.SaleOrderRetailSaveByteAsync(bytChanges, bytInvoiceChanges, bIsLayawaySale, bIsSaleReturn, iLoginSiteID, iLoginEmployeeID, iWorkstationID, bSettleCreditNoteWithOutstandingCredit, iOriginalSaleOrderIDForReturnSale, bCalculateStaffCommission, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queued save; while it is pending, a second call with the same userState completes with
        ''' an error instead of being sent.
        ''' </summary>
        Public Overloads Sub SaleOrderRetailSaveByteAsync(ByVal bytChanges() As Byte, ByVal bytInvoiceChanges() As Byte, ByVal bIsLayawaySale As Boolean, ByVal bIsSaleReturn As Boolean, ByVal iLoginSiteID As Integer, ByVal iLoginEmployeeID As Integer, ByVal iWorkstationID As Integer, ByVal bSettleCreditNoteWithOutstandingCredit As Boolean, ByVal iOriginalSaleOrderIDForReturnSale As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate field is filled once and then reused.
            If (Me.SaleOrderRetailSaveByteOperationCompleted Is Nothing) Then
                Me.SaleOrderRetailSaveByteOperationCompleted = AddressOf Me.OnSaleOrderRetailSaveByteOperationCompleted
            End If
            ' The argument array is identical in content and order to the blocking call's.
            Me.InvokeAsync("SaleOrderRetailSaveByte", New Object() {bytChanges, bytInvoiceChanges, bIsLayawaySale, bIsSaleReturn, iLoginSiteID, iLoginEmployeeID, iWorkstationID, bSettleCreditNoteWithOutstandingCredit, iOriginalSaleOrderIDForReturnSale, bCalculateStaffCommission, strDealerCode}, Me.SaleOrderRetailSaveByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for the finished retail save.
        ''' </summary>
        Private Sub OnSaleOrderRetailSaveByteOperationCompleted(ByVal arg As Object)
            ' Skips raising when nothing is subscribed to SaleOrderRetailSaveByteCompleted.
            If (Not (Me.SaleOrderRetailSaveByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A server fault arrives in Error here rather than as an exception, so handlers
                ' must check it before treating the save as done.
                RaiseEvent SaleOrderRetailSaveByteCompleted(Me, New SaleOrderRetailSaveByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three integer IDs and the dealer code go out; the reply comes back as base64 text
        ''' decoded into a Byte().
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InitDataByteList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InitDataByteList(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Argument order is EmployeeID, SiteID, ApplicationId, then dealer code, matched by
            ' position.
            Dim results() As Object = Me.Invoke("InitDataByteList", New Object() {EmployeeID, SiteID, ApplicationId, strDealerCode})
            ' Nothing when the reply carries no bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Nothing userState overload; only one such call can be pending at once.
        ''' </summary>
        Public Overloads Sub InitDataByteListAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String)
            Me.InitDataByteListAsync(EmployeeID, SiteID, ApplicationId, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queued form; the bytes are delivered through InitDataByteListCompleted.
        ''' </summary>
        Public Overloads Sub InitDataByteListAsync(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the completion delegate once and keeps it for later calls.
            If (Me.InitDataByteListOperationCompleted Is Nothing) Then
                Me.InitDataByteListOperationCompleted = AddressOf Me.OnInitDataByteListOperationCompleted
            End If
            ' Same four values in the same order as the blocking call.
            Me.InvokeAsync("InitDataByteList", New Object() {EmployeeID, SiteID, ApplicationId, strDealerCode}, Me.InitDataByteListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs after the InitDataByteList request completes.
        ''' </summary>
        Private Sub OnInitDataByteListOperationCompleted(ByVal arg As Object)
            ' With no subscriber the reply is dropped.
            If (Not (Me.InitDataByteListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw results and status into the typed completion args.
                RaiseEvent InitDataByteListCompleted(Me, New InitDataByteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a DataSet of changes plus the dealer code and receives a single Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveNetworkIntegTransaction", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveNetworkIntegTransaction(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Integer
            ' dsChanges then dealer code, the same order as the parameters.
            Dim results() As Object = Me.Invoke("SaveNetworkIntegTransaction", New Object() {dsChanges, strDealerCode})
            ' The boxed Integer in results(0) is unboxed by the cast; CType turns a Nothing
            ' element into 0, so callers cannot tell that apart from a returned zero.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub SaveNetworkIntegTransactionAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SaveNetworkIntegTransactionAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queued form; the Integer reaches handlers through SaveNetworkIntegTransactionCompleted.
        ''' </summary>
        Public Overloads Sub SaveNetworkIntegTransactionAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the completion delegate on the first call.
            If (Me.SaveNetworkIntegTransactionOperationCompleted Is Nothing) Then
                Me.SaveNetworkIntegTransactionOperationCompleted = AddressOf Me.OnSaveNetworkIntegTransactionOperationCompleted
            End If
            ' Same two arguments as the blocking form, under the same operation name.
            Me.InvokeAsync("SaveNetworkIntegTransaction", New Object() {dsChanges, strDealerCode}, Me.SaveNetworkIntegTransactionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for the finished transaction save.
        ''' </summary>
        Private Sub OnSaveNetworkIntegTransactionOperationCompleted(ByVal arg As Object)
            ' Raises nothing when no handler is attached.
            If (Not (Me.SaveNetworkIntegTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on so handlers can tell a real result from a
                ' failed call.
                RaiseEvent SaveNetworkIntegTransactionCompleted(Me, New SaveNetworkIntegTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Before the request is sent, the value of the class member named
        ''' cCalritroAuthenticationValue is written as a SOAP header. Of the calls here only the two
        ''' pending-connection searches carry it, and it is read at call time, so it has to be
        ''' assigned before either is used.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchEquipmentPendingConnectionsByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function SearchEquipmentPendingConnectionsByte(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal NetworkStatusID As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Seventeen values go out in declared order. The four Date parameters are value types,
            ' so both date ranges always carry a value even when a search does not need them.
            Dim results() As Object = Me.Invoke("SearchEquipmentPendingConnectionsByte", New Object() {ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, LogedInEmployeeID, bOnlyDespatchedConnection, DealerCode, NetworkStatusID})
            ' Returns the decoded base64 reply; Nothing when the reply holds no bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Passes Nothing for userState, so only one search through this overload can be pending at
        ''' a time.
        ''' </summary>
        Public Overloads Sub SearchEquipmentPendingConnectionsByteAsync(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal NetworkStatusID As Integer)
            Me.SearchEquipmentPendingConnectionsByteAsync(ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, LogedInEmployeeID, bOnlyDespatchedConnection, DealerCode, NetworkStatusID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queued form of the byte search; results arrive through
        ''' SearchEquipmentPendingConnectionsByteCompleted.
        ''' </summary>
        Public Overloads Sub SearchEquipmentPendingConnectionsByteAsync(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal NetworkStatusID As Integer, ByVal userState As Object)
            ' The completion delegate is created once and cached in its field.
            If (Me.SearchEquipmentPendingConnectionsByteOperationCompleted Is Nothing) Then
                Me.SearchEquipmentPendingConnectionsByteOperationCompleted = AddressOf Me.OnSearchEquipmentPendingConnectionsByteOperationCompleted
            End If
            ' The header set up for the blocking method also goes out here, because InvokeAsync
            ' takes its header mapping from the attributed method found under this name.
            Me.InvokeAsync("SearchEquipmentPendingConnectionsByte", New Object() {ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, LogedInEmployeeID, bOnlyDespatchedConnection, DealerCode, NetworkStatusID}, Me.SearchEquipmentPendingConnectionsByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the queued byte search finishes.
        ''' </summary>
        Private Sub OnSearchEquipmentPendingConnectionsByteOperationCompleted(ByVal arg As Object)
            ' Skips building args when nothing is subscribed.
            If (Not (Me.SearchEquipmentPendingConnectionsByteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged to the typed
                ' args.
                RaiseEvent SearchEquipmentPendingConnectionsByteCompleted(Me, New SearchEquipmentPendingConnectionsByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same seventeen parameters and header as the byte search, but the reply is
        ''' deserialized straight into a DataSet instead of being returned as base64 bytes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SearchEquipmentPendingConnections", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        <System.Web.Services.Protocols.SoapHeaderAttribute("cCalritroAuthenticationValue")>  _
        Public Function SearchEquipmentPendingConnections(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal NetworkStatusID As Integer) As System.Data.DataSet
            ' Argument order must match the parameter list exactly; the name string ties this call
            ' to this method's header and action attributes.
            Dim results() As Object = Me.Invoke("SearchEquipmentPendingConnections", New Object() {ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, LogedInEmployeeID, bOnlyDespatchedConnection, DealerCode, NetworkStatusID})
            ' The cast yields Nothing when the reply holds no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all seventeen arguments with a Nothing userState.
        ''' </summary>
        Public Overloads Sub SearchEquipmentPendingConnectionsAsync(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal NetworkStatusID As Integer)
            Me.SearchEquipmentPendingConnectionsAsync(ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, LogedInEmployeeID, bOnlyDespatchedConnection, DealerCode, NetworkStatusID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queued DataSet search; the reply comes through
        ''' SearchEquipmentPendingConnectionsCompleted.
        ''' </summary>
        Public Overloads Sub SearchEquipmentPendingConnectionsAsync(ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal NetworkStatusID As Integer, ByVal userState As Object)
            ' The delegate is created on first use and reused by every later queued search.
            If (Me.SearchEquipmentPendingConnectionsOperationCompleted Is Nothing) Then
                Me.SearchEquipmentPendingConnectionsOperationCompleted = AddressOf Me.OnSearchEquipmentPendingConnectionsOperationCompleted
            End If
            ' Same values in the same order as the blocking search, so both forms build identical
            ' requests with the same header.
            Me.InvokeAsync("SearchEquipmentPendingConnections", New Object() {ServiceProviderID, DateFrom, DateTo, ConnectionReference, PhoneNumber, IMEI, ConnectionStatusID, SiteID, AllConnection, sTarrifName, sNote, dtDisconnecteDateFrom, dtDisconnectedDateTo, LogedInEmployeeID, bOnlyDespatchedConnection, DealerCode, NetworkStatusID}, Me.SearchEquipmentPendingConnectionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback the base class invokes once the queued search completes, fails or is cancelled.
        ''' </summary>
        Private Sub OnSearchEquipmentPendingConnectionsOperationCompleted(ByVal arg As Object)
            ' When no handler is subscribed the reply is dropped without raising anything.
            If (Not (Me.SearchEquipmentPendingConnectionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the raw results plus status; handlers should read the
                ' DataSet only when Error is Nothing and Cancelled is False.
                RaiseEvent SearchEquipmentPendingConnectionsCompleted(Me, New SearchEquipmentPendingConnectionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
