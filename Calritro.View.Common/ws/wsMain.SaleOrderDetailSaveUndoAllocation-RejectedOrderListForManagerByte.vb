' Client-side SOAP calls for sale order allocation, credit control, authorisation, validation,
' identity checks, rejection and rejected-order listing, each sent to the wsMain service as a
' document-literal wrapped message. Each operation with an asynchronous form follows the same
' path. A blocking method hands its arguments to Invoke, and an Async overload without state
' forwards Nothing as userState. The full Async overload lazily fills a per-operation callback
' field and calls InvokeAsync, and a private On...OperationCompleted handler turns the framework's
' InvokeCompletedEventArgs into that operation's Completed event. The callback fields and event
' backing fields are instance state shared by every call made through one proxy object.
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
        ''' Completion callback for the CommissionDiscrepancyAnalysis asynchronous call. InvokeAsync
        ''' posts completion through the AsyncOperation it captured when the call began, so this
        ''' runs on the synchronization context that was current then, such as the UI thread of a
        ''' forms application.
        ''' </summary>
        Private Sub OnCommissionDiscrepancyAnalysisOperationCompleted(ByVal arg As Object)
            ' CommissionDiscrepancyAnalysisCompletedEvent is the backing field VB generates for
            ' the event and is Nothing while no handler is attached; the check skips building
            ' event args nobody would receive, and the call's result is then simply dropped.
            If (Not (Me.CommissionDiscrepancyAnalysisCompletedEvent) Is Nothing) Then
                ' The framework passes InvokeCompletedEventArgs as the Object argument: Results
                ' holds the decoded response values, Error holds a fault or transport exception,
                ' and Cancelled tells whether CancelAsync stopped the call.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is forwarded so the typed args can expose the return
                ' value; UserState lets a handler tell which of several outstanding calls has
                ' finished.
                RaiseEvent CommissionDiscrepancyAnalysisCompleted(Me, New CommissionDiscrepancyAnalysisCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction and both namespaces must match the service contract exactly. Wrapped
        ''' style sends the parameters as child elements of one element named after the operation,
        ''' each named after its VB parameter, so renaming dsChanges or strDealerCode changes the
        ''' wire format even though the code still compiles.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDetailSaveUndoAllocation", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderDetailSaveUndoAllocation(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Integer
            ' Invoke blocks until the response arrives. It finds this method's SOAP metadata by
            ' the string name, which must equal the method's own name, and the Object array must
            ' list the arguments in declaration order. The DataSet writes itself as XML through
            ' its IXmlSerializable implementation. A server fault surfaces as SoapException and a
            ' network failure as WebException, so failure reaches the caller as an exception, not
            ' as a return code.
            Dim results() As Object = Me.Invoke("SaleOrderDetailSaveUndoAllocation", New Object() {dsChanges, strDealerCode})
            ' Slot 0 is the deserialized return element; later slots would hold ByRef values,
            ' which this operation has none of. Under Option Strict Off, CType of a Nothing slot
            ' to Integer gives 0 instead of throwing, so 0 alone does not show what the server
            ' sent.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Starts the call with Nothing as userState. Two such calls outstanding at once therefore
        ''' cannot be told apart in the event or cancelled one by one.
        ''' </summary>
        Public Overloads Sub SaleOrderDetailSaveUndoAllocationAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            Me.SaleOrderDetailSaveUndoAllocationAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the outcome arrives later through
        ''' SaleOrderDetailSaveUndoAllocationCompleted. The userState object comes back in the event
        ''' args and is the key CancelAsync uses, so concurrent calls that must be distinguished
        ''' need different objects.
        ''' </summary>
        Public Overloads Sub SaleOrderDetailSaveUndoAllocationAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on first use and then reused by every later call on this
            ' proxy, so all pending SaleOrderDetailSaveUndoAllocation calls share one completion
            ' route.
            If (Me.SaleOrderDetailSaveUndoAllocationOperationCompleted Is Nothing) Then
                Me.SaleOrderDetailSaveUndoAllocationOperationCompleted = AddressOf Me.OnSaleOrderDetailSaveUndoAllocationOperationCompleted
            End If
            ' InvokeAsync uses the operation name to find the metadata of the blocking
            ' SaleOrderDetailSaveUndoAllocation method, so the two names must stay in step; server
            ' faults and transport errors are not thrown here but arrive later in the event args'
            ' Error.
            Me.InvokeAsync("SaleOrderDetailSaveUndoAllocation", New Object() {dsChanges, strDealerCode}, Me.SaleOrderDetailSaveUndoAllocationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays completion of SaleOrderDetailSaveUndoAllocation to its event, and does so only
        ''' when a handler is attached.
        ''' </summary>
        Private Sub OnSaleOrderDetailSaveUndoAllocationOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderDetailSaveUndoAllocationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Slot 0 of Results carries the Integer return, which the typed event args expose
                ' to handlers.
                RaiseEvent SaleOrderDetailSaveUndoAllocationCompleted(Me, New SaleOrderDetailSaveUndoAllocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding and namespaces as the other operations; this one declares no return value,
        ''' so the proxy reads nothing from the response body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDetailUpdateManualAllocation", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaleOrderDetailUpdateManualAllocation(ByVal sSaleOrderID As String, ByVal iSiteID As Integer, ByVal strDealerCode As String)
            ' The array returned by Invoke is discarded because the operation returns nothing;
            ' success is signalled only by Invoke returning without an exception. The order sale
            ' order id, site id, dealer code must match the parameter list.
            Me.Invoke("SaleOrderDetailUpdateManualAllocation", New Object() {sSaleOrderID, iSiteID, strDealerCode})
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState, so concurrent calls made this way cannot be told
        ''' apart in the completion event.
        ''' </summary>
        Public Overloads Sub SaleOrderDetailUpdateManualAllocationAsync(ByVal sSaleOrderID As String, ByVal iSiteID As Integer, ByVal strDealerCode As String)
            Me.SaleOrderDetailUpdateManualAllocationAsync(sSaleOrderID, iSiteID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds the shared callback on first use and then starts the call; completion is reported
        ''' through SaleOrderDetailUpdateManualAllocationCompleted.
        ''' </summary>
        Public Overloads Sub SaleOrderDetailUpdateManualAllocationAsync(ByVal sSaleOrderID As String, ByVal iSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderDetailUpdateManualAllocationOperationCompleted Is Nothing) Then
                Me.SaleOrderDetailUpdateManualAllocationOperationCompleted = AddressOf Me.OnSaleOrderDetailUpdateManualAllocationOperationCompleted
            End If
            Me.InvokeAsync("SaleOrderDetailUpdateManualAllocation", New Object() {sSaleOrderID, iSiteID, strDealerCode}, Me.SaleOrderDetailUpdateManualAllocationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays completion to SaleOrderDetailUpdateManualAllocationCompleted when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnSaleOrderDetailUpdateManualAllocationOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderDetailUpdateManualAllocationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A plain AsyncCompletedEventArgs is enough because there is no result to carry. A
                ' failed call raises this same event, so handlers must check Error rather than
                ' treat the event itself as success.
                RaiseEvent SaleOrderDetailUpdateManualAllocationCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction string is split over two lines with &amp; _ and the concatenation must
        ''' still read exactly as the service's action, so an edit to either half has to keep the
        ''' joined text intact.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderDetailUpdateManualUndoAlloc" & _ 
            "ation", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaleOrderDetailUpdateManualUndoAllocation(ByVal sSaleOrderID As String, ByVal iSiteID As Integer, ByVal bUndoPickListAllocated As Boolean, ByVal strDealerCode As String)
            ' The Boolean flag is third of four arguments and is written as an xs:boolean element
            ' named bUndoPickListAllocated, so both its array position and its parameter name
            ' matter.
            Me.Invoke("SaleOrderDetailUpdateManualUndoAllocation", New Object() {sSaleOrderID, iSiteID, bUndoPickListAllocated, strDealerCode})
        End Sub
        
        Public Overloads Sub SaleOrderDetailUpdateManualUndoAllocationAsync(ByVal sSaleOrderID As String, ByVal iSiteID As Integer, ByVal bUndoPickListAllocated As Boolean, ByVal strDealerCode As String)
            Me.SaleOrderDetailUpdateManualUndoAllocationAsync(sSaleOrderID, iSiteID, bUndoPickListAllocated, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy callback binding as the other Async overloads; the undo flag is passed through
        ''' unchanged.
        ''' </summary>
        Public Overloads Sub SaleOrderDetailUpdateManualUndoAllocationAsync(ByVal sSaleOrderID As String, ByVal iSiteID As Integer, ByVal bUndoPickListAllocated As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderDetailUpdateManualUndoAllocationOperationCompleted Is Nothing) Then
                Me.SaleOrderDetailUpdateManualUndoAllocationOperationCompleted = AddressOf Me.OnSaleOrderDetailUpdateManualUndoAllocationOperationCompleted
            End If
            Me.InvokeAsync("SaleOrderDetailUpdateManualUndoAllocation", New Object() {sSaleOrderID, iSiteID, bUndoPickListAllocated, strDealerCode}, Me.SaleOrderDetailUpdateManualUndoAllocationOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleOrderDetailUpdateManualUndoAllocationOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderDetailUpdateManualUndoAllocationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result is carried; handlers read only Error, Cancelled and UserState.
                RaiseEvent SaleOrderDetailUpdateManualUndoAllocationCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Credit-control approval for a batch of sale orders in one request, answered by one
        ''' Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderCreditControlApproved", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderCreditControlApproved(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String) As Boolean
            ' SOIDs is a single argument serialized as a nested list of int elements. For example,
            ' SOIDs {101, 102} with EmployeeID 7 builds a six-item array {SOIDs, 7, SiteID,
            ' WorkStationID, CountryID, strDealerCode}, and the whole batch goes in one round
            ' trip.
            Dim results() As Object = Me.Invoke("SaleOrderCreditControlApproved", New Object() {SOIDs, EmployeeID, SiteID, WorkStationID, CountryID, strDealerCode})
            ' CType turns a Nothing slot into False, so False can mean either a negative answer
            ' from the server or an absent value.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub SaleOrderCreditControlApprovedAsync(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String)
            Me.SaleOrderCreditControlApprovedAsync(SOIDs, EmployeeID, SiteID, WorkStationID, CountryID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array reference is stored in the argument list when the call starts; changing its
        ''' contents before the request is sent could alter what goes over the wire.
        ''' </summary>
        Public Overloads Sub SaleOrderCreditControlApprovedAsync(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderCreditControlApprovedOperationCompleted Is Nothing) Then
                Me.SaleOrderCreditControlApprovedOperationCompleted = AddressOf Me.OnSaleOrderCreditControlApprovedOperationCompleted
            End If
            Me.InvokeAsync("SaleOrderCreditControlApproved", New Object() {SOIDs, EmployeeID, SiteID, WorkStationID, CountryID, strDealerCode}, Me.SaleOrderCreditControlApprovedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays completion to SaleOrderCreditControlApprovedCompleted, with the Boolean reply in
        ''' Results slot 0.
        ''' </summary>
        Private Sub OnSaleOrderCreditControlApprovedOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderCreditControlApprovedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderCreditControlApprovedCompleted(Me, New SaleOrderCreditControlApprovedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same six arguments in the same order as SaleOrderCreditControlApproved but
        ''' uses a different SOAPAction; because the parameter names match too, a call sent to the
        ''' wrong name would still serialize without any error.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderMoveCreditControl", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderMoveCreditControl(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String) As Boolean
            ' Same argument layout as the approval call; only the operation name string selects
            ' the server action.
            Dim results() As Object = Me.Invoke("SaleOrderMoveCreditControl", New Object() {SOIDs, EmployeeID, SiteID, WorkStationID, CountryID, strDealerCode})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub SaleOrderMoveCreditControlAsync(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String)
            Me.SaleOrderMoveCreditControlAsync(SOIDs, EmployeeID, SiteID, WorkStationID, CountryID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SaleOrderMoveCreditControlAsync(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal CountryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderMoveCreditControlOperationCompleted Is Nothing) Then
                Me.SaleOrderMoveCreditControlOperationCompleted = AddressOf Me.OnSaleOrderMoveCreditControlOperationCompleted
            End If
            Me.InvokeAsync("SaleOrderMoveCreditControl", New Object() {SOIDs, EmployeeID, SiteID, WorkStationID, CountryID, strDealerCode}, Me.SaleOrderMoveCreditControlOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays completion to SaleOrderMoveCreditControlCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnSaleOrderMoveCreditControlOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderMoveCreditControlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderMoveCreditControlCompleted(Me, New SaleOrderMoveCreditControlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like the credit-control calls but with SalorderTypeID inserted as the sixth parameter,
        ''' ahead of the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderAuthorise", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderAuthorise(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal CountryID As Integer, ByVal SalorderTypeID As Integer, ByVal strDealerCode As String) As Boolean
            ' Seven arguments; for example, SOIDs {5}, EmployeeID 3, SiteID 1, WorkStationID 2,
            ' CountryID 4 and SalorderTypeID 6 become {SOIDs, 3, 1, 2, 4, 6, strDealerCode}.
            ' Swapping two Integer arguments here would still compile and serialize, sending the
            ' wrong values.
            Dim results() As Object = Me.Invoke("SaleOrderAuthorise", New Object() {SOIDs, EmployeeID, SiteID, WorkStationID, CountryID, SalorderTypeID, strDealerCode})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub SaleOrderAuthoriseAsync(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal CountryID As Integer, ByVal SalorderTypeID As Integer, ByVal strDealerCode As String)
            Me.SaleOrderAuthoriseAsync(SOIDs, EmployeeID, SiteID, WorkStationID, CountryID, SalorderTypeID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds the SaleOrderAuthorise callback, then starts the call with the supplied
        ''' user state.
        ''' </summary>
        Public Overloads Sub SaleOrderAuthoriseAsync(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal CountryID As Integer, ByVal SalorderTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderAuthoriseOperationCompleted Is Nothing) Then
                Me.SaleOrderAuthoriseOperationCompleted = AddressOf Me.OnSaleOrderAuthoriseOperationCompleted
            End If
            Me.InvokeAsync("SaleOrderAuthorise", New Object() {SOIDs, EmployeeID, SiteID, WorkStationID, CountryID, SalorderTypeID, strDealerCode}, Me.SaleOrderAuthoriseOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays completion to SaleOrderAuthoriseCompleted with the Boolean reply in Results.
        ''' </summary>
        Private Sub OnSaleOrderAuthoriseOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderAuthoriseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderAuthoriseCompleted(Me, New SaleOrderAuthoriseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Batch validation: the third argument is OrderValidateID rather than site or workstation
        ''' data, so this call's shape differs from the credit-control calls despite sharing SOIDs
        ''' and EmployeeID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderValidate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderValidate(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal OrderValidateID As Integer, ByVal strDealerCode As String) As Boolean
            ' Four arguments in declaration order; the Boolean reply comes back in slot 0.
            Dim results() As Object = Me.Invoke("SaleOrderValidate", New Object() {SOIDs, EmployeeID, OrderValidateID, strDealerCode})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub SaleOrderValidateAsync(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal OrderValidateID As Integer, ByVal strDealerCode As String)
            Me.SaleOrderValidateAsync(SOIDs, EmployeeID, OrderValidateID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds the SaleOrderValidate callback, then starts the call.
        ''' </summary>
        Public Overloads Sub SaleOrderValidateAsync(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal OrderValidateID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderValidateOperationCompleted Is Nothing) Then
                Me.SaleOrderValidateOperationCompleted = AddressOf Me.OnSaleOrderValidateOperationCompleted
            End If
            Me.InvokeAsync("SaleOrderValidate", New Object() {SOIDs, EmployeeID, OrderValidateID, strDealerCode}, Me.SaleOrderValidateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays completion to SaleOrderValidateCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnSaleOrderValidateOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderValidateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderValidateCompleted(Me, New SaleOrderValidateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as SaleOrderValidate with IdentityCheckID in third place; only the operation
        ''' name and that element's name distinguish the two requests.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderIdentityCheck", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderIdentityCheck(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal IdentityCheckID As Integer, ByVal strDealerCode As String) As Boolean
            ' Four arguments in declaration order; the Boolean reply comes back in slot 0.
            Dim results() As Object = Me.Invoke("SaleOrderIdentityCheck", New Object() {SOIDs, EmployeeID, IdentityCheckID, strDealerCode})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub SaleOrderIdentityCheckAsync(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal IdentityCheckID As Integer, ByVal strDealerCode As String)
            Me.SaleOrderIdentityCheckAsync(SOIDs, EmployeeID, IdentityCheckID, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds the SaleOrderIdentityCheck callback, then starts the call.
        ''' </summary>
        Public Overloads Sub SaleOrderIdentityCheckAsync(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal IdentityCheckID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderIdentityCheckOperationCompleted Is Nothing) Then
                Me.SaleOrderIdentityCheckOperationCompleted = AddressOf Me.OnSaleOrderIdentityCheckOperationCompleted
            End If
            Me.InvokeAsync("SaleOrderIdentityCheck", New Object() {SOIDs, EmployeeID, IdentityCheckID, strDealerCode}, Me.SaleOrderIdentityCheckOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays completion to SaleOrderIdentityCheckCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnSaleOrderIdentityCheckOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderIdentityCheckCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderIdentityCheckCompleted(Me, New SaleOrderIdentityCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Rejects a batch of sale orders, sending InternalNote as a string element alongside the
        ''' ids.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderReject", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderReject(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal InternalNote As String, ByVal strDealerCode As String) As Boolean
            ' Four arguments with the note third; the server's Boolean answer is read from slot 0.
            Dim results() As Object = Me.Invoke("SaleOrderReject", New Object() {SOIDs, EmployeeID, InternalNote, strDealerCode})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub SaleOrderRejectAsync(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal InternalNote As String, ByVal strDealerCode As String)
            Me.SaleOrderRejectAsync(SOIDs, EmployeeID, InternalNote, strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds the SaleOrderReject callback, then starts the call.
        ''' </summary>
        Public Overloads Sub SaleOrderRejectAsync(ByVal SOIDs() As Integer, ByVal EmployeeID As Integer, ByVal InternalNote As String, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SaleOrderRejectOperationCompleted Is Nothing) Then
                Me.SaleOrderRejectOperationCompleted = AddressOf Me.OnSaleOrderRejectOperationCompleted
            End If
            Me.InvokeAsync("SaleOrderReject", New Object() {SOIDs, EmployeeID, InternalNote, strDealerCode}, Me.SaleOrderRejectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays completion to SaleOrderRejectCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnSaleOrderRejectOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaleOrderRejectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaleOrderRejectCompleted(Me, New SaleOrderRejectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches a filtered list of rejected orders; the ten filter values are sent as separate
        ''' elements and a DataSet comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RejectedOrderListForManager", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RejectedOrderListForManager(ByVal SOReference As String, ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CustomerName As String, ByVal SaleOrderTypeID As Integer, ByVal EmployeeID As Integer, ByVal WithSaleOrderValue As Boolean, ByVal DealerCode As String) As System.Data.DataSet
            ' Ten arguments in declaration order; DateFrom and DateTo are written as xs:dateTime
            ' text and WithSaleOrderValue as xs:boolean. The returned DataSet is rebuilt on the
            ' client from the XML in the response.
            Dim results() As Object = Me.Invoke("RejectedOrderListForManager", New Object() {SOReference, SiteID, ChannelID, DateFrom, DateTo, CustomerName, SaleOrderTypeID, EmployeeID, WithSaleOrderValue, DealerCode})
            ' The cast passes Nothing through as Nothing and throws InvalidCastException only if
            ' slot 0 holds some other type, so callers should check for Nothing before reading
            ' tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub RejectedOrderListForManagerAsync(ByVal SOReference As String, ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CustomerName As String, ByVal SaleOrderTypeID As Integer, ByVal EmployeeID As Integer, ByVal WithSaleOrderValue As Boolean, ByVal DealerCode As String)
            Me.RejectedOrderListForManagerAsync(SOReference, SiteID, ChannelID, DateFrom, DateTo, CustomerName, SaleOrderTypeID, EmployeeID, WithSaleOrderValue, DealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds the RejectedOrderListForManager callback, then starts the call with all ten
        ''' filters.
        ''' </summary>
        Public Overloads Sub RejectedOrderListForManagerAsync(ByVal SOReference As String, ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CustomerName As String, ByVal SaleOrderTypeID As Integer, ByVal EmployeeID As Integer, ByVal WithSaleOrderValue As Boolean, ByVal DealerCode As String, ByVal userState As Object)
            If (Me.RejectedOrderListForManagerOperationCompleted Is Nothing) Then
                Me.RejectedOrderListForManagerOperationCompleted = AddressOf Me.OnRejectedOrderListForManagerOperationCompleted
            End If
            ' The argument array must mirror the blocking method's order exactly, because
            ' InvokeAsync serializes it against that method's metadata.
            Me.InvokeAsync("RejectedOrderListForManager", New Object() {SOReference, SiteID, ChannelID, DateFrom, DateTo, CustomerName, SaleOrderTypeID, EmployeeID, WithSaleOrderValue, DealerCode}, Me.RejectedOrderListForManagerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays completion to RejectedOrderListForManagerCompleted; the DataSet is in Results
        ''' slot 0.
        ''' </summary>
        Private Sub OnRejectedOrderListForManagerOperationCompleted(ByVal arg As Object)
            If (Not (Me.RejectedOrderListForManagerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RejectedOrderListForManagerCompleted(Me, New RejectedOrderListForManagerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same ten filters as RejectedOrderListForManager, but the XmlElementAttribute on
        ''' the return value types the response element as base64Binary, so the serializer decodes
        ''' the base64 text into a Byte array instead of building a DataSet. What those bytes encode
        ''' is decided by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/RejectedOrderListForManagerByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RejectedOrderListForManagerByte(ByVal SOReference As String, ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CustomerName As String, ByVal SaleOrderTypeID As Integer, ByVal EmployeeID As Integer, ByVal WithSaleOrderValue As Boolean, ByVal DealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Same argument array as the DataSet variant; only the operation name differs, and
            ' that name selects the byte-returning action.
            Dim results() As Object = Me.Invoke("RejectedOrderListForManagerByte", New Object() {SOReference, SiteID, ChannelID, DateFrom, DateTo, CustomerName, SaleOrderTypeID, EmployeeID, WithSaleOrderValue, DealerCode})
            ' The decoded bytes are returned as is; a Nothing slot passes through as Nothing, so
            ' callers should check before using the array.
            Return CType(results(0),Byte())
        End Function
        
    End Class
    
End Namespace
