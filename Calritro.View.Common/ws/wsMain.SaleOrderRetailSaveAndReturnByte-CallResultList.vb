' Proxy members that call SOAP operations on a remote web service over HTTP, each offered as a
' blocking function and as a pair of Async subs that end in a completion event. The blocking
' function passes the operation name and an argument array to the inherited Invoke, which sends a
' document/literal wrapped request and returns the response values as an Object array whose
' element 0 is cast to the declared return type. The Async subs first bind a per-operation
' SendOrPostCallback field if it is still Nothing, then hand the same argument array and a caller
' token to InvokeAsync. When the call finishes, the matching On...OperationCompleted method wraps
' the outcome in an operation-specific event-args object and raises the event only if a handler is
' attached. Besides the base class, these callback fields are the state the members here share
' across calls.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    Partial Public Class wsMain
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds one delegate per operation, created on the first Async call and reused afterwards;
        ''' Nothing means the operation has not yet been started asynchronously on this instance.
        ''' </summary>
        Private GetLatestInventoryAndTrackableItemsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bound by the user-state overload of SaleOrderRetailSaveAndReturnByteAsync and shared by
        ''' every concurrent call of that operation, so per-call data has to travel in the user
        ''' state, not in this field.
        ''' </summary>
        Private SaleOrderRetailSaveAndReturnByteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same lazy pattern for SaleOrderRetailSaveAndReturnMinimum; a single delegate serves all
        ''' outstanding calls of that operation.
        ''' </summary>
        Private SaleOrderRetailSaveAndReturnMinimumOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for CampaignProcessingOrderTypeList, set once and then passed to InvokeAsync on
        ''' each asynchronous call.
        ''' </summary>
        Private CampaignProcessingOrderTypeListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ListCampaignProspectListEmail; it stays Nothing until that operation is
        ''' first started asynchronously.
        ''' </summary>
        Private ListCampaignProspectListEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListCampaignProspectListAllocatedEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for DeleteCustomizableReportTemplate, whose completion event carries an Integer
        ''' result rather than a DataSet.
        ''' </summary>
        Private DeleteCustomizableReportTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for SaveAudioSale, the only operation here that sends a DataSet rather than
        ''' byte arrays or scalar values.
        ''' </summary>
        Private SaveAudioSaleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callbacks for the three call lookups below; each is bound separately, so starting one
        ''' operation does not create the delegates of the others.
        ''' </summary>
        Private CallListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CallTypeListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CallResultListOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Overloads Sub GetLatestInventoryAndTrackableItemsAsync(ByVal iSiteID As Integer, ByVal LastRefreshedDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' The Nothing check means the delegate is built once; AddressOf creates a new delegate
            ' object each time it runs, so without the check every call would allocate one.
            If (Me.GetLatestInventoryAndTrackableItemsOperationCompleted Is Nothing) Then
                Me.GetLatestInventoryAndTrackableItemsOperationCompleted = AddressOf Me.OnGetLatestInventoryAndTrackableItemsOperationCompleted
            End If
            ' The array order has to match the parameter order of the service method, because
            ' Invoke and InvokeAsync serialize the values by position against that method's
            ' signature; userState comes back unchanged in the completion arguments, which lets a
            ' caller tell overlapping calls apart.
            Me.InvokeAsync("GetLatestInventoryAndTrackableItems", New Object() {iSiteID, LastRefreshedDate, strDealerCode}, Me.GetLatestInventoryAndTrackableItemsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished asynchronous call, whether it ended with results, an error or a
        ''' cancellation; the base class posts it through the synchronization context captured when
        ''' the call began, so in a UI application handlers run on the starting thread.
        ''' </summary>
        Private Sub OnGetLatestInventoryAndTrackableItemsOperationCompleted(ByVal arg As Object)
            ' GetLatestInventoryAndTrackableItemsCompletedEvent is the hidden backing field Visual
            ' Basic creates for the event; when it is Nothing no handler is attached and the
            ' outcome, including any error, is dropped without notice.
            If (Not (Me.GetLatestInventoryAndTrackableItemsCompletedEvent) Is Nothing) Then
                ' SendOrPostCallback passes its argument as Object, so it is cast back to the
                ' InvokeCompletedEventArgs that InvokeAsync supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are handed on unchanged; a handler
                ' should check Error and Cancelled before relying on the result.
                RaiseEvent GetLatestInventoryAndTrackableItemsCompleted(Me, New GetLatestInventoryAndTrackableItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderRetailSaveAndReturnByte", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderRetailSaveAndReturnByte(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytChanges() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytInvoiceChanges() As Byte, ByVal bIsLayawaySale As Boolean, ByVal bIsSaleReturn As Boolean, ByVal iLoginSiteID As Integer, ByVal iLoginEmployeeID As Integer, ByVal iWorkstationID As Integer, ByVal bSettleCreditNoteWithOutstandingCredit As Boolean, ByVal iOriginalSaleOrderIDForReturnSale As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Blocks the calling thread until the response arrives; a SOAP fault or transport
            ' failure comes out of Invoke as an exception, not as a return value. Both byte arrays
            ' travel as base64 text because of the base64Binary attributes on the parameters.
            Dim results() As Object = Me.Invoke("SaleOrderRetailSaveAndReturnByte", New Object() {bytChanges, bytInvoiceChanges, bIsLayawaySale, bIsSaleReturn, iLoginSiteID, iLoginEmployeeID, iWorkstationID, bSettleCreditNoteWithOutstandingCredit, iOriginalSaleOrderIDForReturnSale, bCalculateStaffCommission, strDealerCode})
            ' Element 0 is the single response value, decoded from base64 back into bytes; CType
            ' only narrows the static type, so a response of a different type would throw
            ' InvalidCastException here.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderRetailSaveAndReturnByteAsync(ByVal bytChanges() As Byte, ByVal bytInvoiceChanges() As Byte, ByVal bIsLayawaySale As Boolean, ByVal bIsSaleReturn As Boolean, ByVal iLoginSiteID As Integer, ByVal iLoginEmployeeID As Integer, ByVal iWorkstationID As Integer, ByVal bSettleCreditNoteWithOutstandingCredit As Boolean, ByVal iOriginalSaleOrderIDForReturnSale As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String)
            ' Forwards with Nothing as the user state, so both overloads share one callback field
            ' and one completion path.
            Me.SaleOrderRetailSaveAndReturnByteAsync(bytChanges, bytInvoiceChanges, bIsLayawaySale, bIsSaleReturn, iLoginSiteID, iLoginEmployeeID, iWorkstationID, bSettleCreditNoteWithOutstandingCredit, iOriginalSaleOrderIDForReturnSale, bCalculateStaffCommission, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderRetailSaveAndReturnByteAsync(ByVal bytChanges() As Byte, ByVal bytInvoiceChanges() As Byte, ByVal bIsLayawaySale As Boolean, ByVal bIsSaleReturn As Boolean, ByVal iLoginSiteID As Integer, ByVal iLoginEmployeeID As Integer, ByVal iWorkstationID As Integer, ByVal bSettleCreditNoteWithOutstandingCredit As Boolean, ByVal iOriginalSaleOrderIDForReturnSale As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Same lazy binding as the other operations; the delegate targets the handler below
            ' and is reused by every later call.
            If (Me.SaleOrderRetailSaveAndReturnByteOperationCompleted Is Nothing) Then
                Me.SaleOrderRetailSaveAndReturnByteOperationCompleted = AddressOf Me.OnSaleOrderRetailSaveAndReturnByteOperationCompleted
            End If
            ' Eleven values in the order of the blocking function's parameters; if either flag
            ' pair such as bIsLayawaySale and bIsSaleReturn were swapped, both would still
            ' serialize as Boolean and the mistake would show up only in the service's behaviour.
            Me.InvokeAsync("SaleOrderRetailSaveAndReturnByte", New Object() {bytChanges, bytInvoiceChanges, bIsLayawaySale, bIsSaleReturn, iLoginSiteID, iLoginEmployeeID, iWorkstationID, bSettleCreditNoteWithOutstandingCredit, iOriginalSaleOrderIDForReturnSale, bCalculateStaffCommission, strDealerCode}, Me.SaleOrderRetailSaveAndReturnByteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the generic completion data into
        ''' SaleOrderRetailSaveAndReturnByteCompletedEventArgs so handlers get an operation-specific
        ''' argument type.
        ''' </summary>
        Private Sub OnSaleOrderRetailSaveAndReturnByteOperationCompleted(ByVal arg As Object)
            ' Nothing here means no subscriber, so the call's outcome is not reported anywhere.
            If (Not (Me.SaleOrderRetailSaveAndReturnByteCompletedEvent) Is Nothing) Then
                ' The cast is valid because InvokeAsync is the only caller that passes this
                ' delegate, and it supplies InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised through the synchronization context captured when the call was started,
                ' so UI handlers may touch controls directly.
                RaiseEvent SaleOrderRetailSaveAndReturnByteCompleted(Me, New SaleOrderRetailSaveAndReturnByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleOrderRetailSaveAndReturnMinimum", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleOrderRetailSaveAndReturnMinimum(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytChanges() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytInvoiceChanges() As Byte, ByVal bIsLayawaySale As Boolean, ByVal bIsSaleReturn As Boolean, ByVal iLoginSiteID As Integer, ByVal iLoginEmployeeID As Integer, ByVal iWorkstationID As Integer, ByVal bSettleCreditNoteWithOutstandingCredit As Boolean, ByVal iOriginalSaleOrderIDForReturnSale As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String, ByVal bPopulateInvoiceDetails As Boolean, ByVal bPopulateInvoicePayments As Boolean) As System.Data.DataSet
            ' Takes the same eleven leading values as SaleOrderRetailSaveAndReturnByte plus two
            ' Boolean flags at the end, thirteen values in all; only the trailing flags and the
            ' DataSet return type differ.
            Dim results() As Object = Me.Invoke("SaleOrderRetailSaveAndReturnMinimum", New Object() {bytChanges, bytInvoiceChanges, bIsLayawaySale, bIsSaleReturn, iLoginSiteID, iLoginEmployeeID, iWorkstationID, bSettleCreditNoteWithOutstandingCredit, iOriginalSaleOrderIDForReturnSale, bCalculateStaffCommission, strDealerCode, bPopulateInvoiceDetails, bPopulateInvoicePayments})
            ' The response value is deserialized into a DataSet; a Nothing value passes through
            ' CType as Nothing, so callers should check before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleOrderRetailSaveAndReturnMinimumAsync(ByVal bytChanges() As Byte, ByVal bytInvoiceChanges() As Byte, ByVal bIsLayawaySale As Boolean, ByVal bIsSaleReturn As Boolean, ByVal iLoginSiteID As Integer, ByVal iLoginEmployeeID As Integer, ByVal iWorkstationID As Integer, ByVal bSettleCreditNoteWithOutstandingCredit As Boolean, ByVal iOriginalSaleOrderIDForReturnSale As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String, ByVal bPopulateInvoiceDetails As Boolean, ByVal bPopulateInvoicePayments As Boolean)
            ' Passes Nothing as the user state; the thirteen values go on in the same order.
            Me.SaleOrderRetailSaveAndReturnMinimumAsync(bytChanges, bytInvoiceChanges, bIsLayawaySale, bIsSaleReturn, iLoginSiteID, iLoginEmployeeID, iWorkstationID, bSettleCreditNoteWithOutstandingCredit, iOriginalSaleOrderIDForReturnSale, bCalculateStaffCommission, strDealerCode, bPopulateInvoiceDetails, bPopulateInvoicePayments, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleOrderRetailSaveAndReturnMinimumAsync(ByVal bytChanges() As Byte, ByVal bytInvoiceChanges() As Byte, ByVal bIsLayawaySale As Boolean, ByVal bIsSaleReturn As Boolean, ByVal iLoginSiteID As Integer, ByVal iLoginEmployeeID As Integer, ByVal iWorkstationID As Integer, ByVal bSettleCreditNoteWithOutstandingCredit As Boolean, ByVal iOriginalSaleOrderIDForReturnSale As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String, ByVal bPopulateInvoiceDetails As Boolean, ByVal bPopulateInvoicePayments As Boolean, ByVal userState As Object)
            ' Bound once per instance; the same delegate serves every asynchronous call of this
            ' operation.
            If (Me.SaleOrderRetailSaveAndReturnMinimumOperationCompleted Is Nothing) Then
                Me.SaleOrderRetailSaveAndReturnMinimumOperationCompleted = AddressOf Me.OnSaleOrderRetailSaveAndReturnMinimumOperationCompleted
            End If
            ' Must list the thirteen values in the same order as the blocking call, with
            ' bPopulateInvoiceDetails before bPopulateInvoicePayments; swapping them would still
            ' serialize as two Booleans without error.
            Me.InvokeAsync("SaleOrderRetailSaveAndReturnMinimum", New Object() {bytChanges, bytInvoiceChanges, bIsLayawaySale, bIsSaleReturn, iLoginSiteID, iLoginEmployeeID, iWorkstationID, bSettleCreditNoteWithOutstandingCredit, iOriginalSaleOrderIDForReturnSale, bCalculateStaffCommission, strDealerCode, bPopulateInvoiceDetails, bPopulateInvoicePayments}, Me.SaleOrderRetailSaveAndReturnMinimumOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the Minimum variant; it follows the same route from
        ''' InvokeCompletedEventArgs to a typed event as the byte-array variant.
        ''' </summary>
        Private Sub OnSaleOrderRetailSaveAndReturnMinimumOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, any error from the service is lost, because nothing else looks
            ' at invokeArgs.
            If (Not (Me.SaleOrderRetailSaveAndReturnMinimumCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event args take the DataSet from Results when a handler reads them.
                RaiseEvent SaleOrderRetailSaveAndReturnMinimumCompleted(Me, New SaleOrderRetailSaveAndReturnMinimumCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignProcessingOrderTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CampaignProcessingOrderTypeList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends only the dealer code, as a one-element array; a Nothing string is still sent
            ' as an argument, since the array slot exists either way.
            Dim results() As Object = Me.Invoke("CampaignProcessingOrderTypeList", New Object() {strDealerCode})
            ' The DataSet response is returned as received; no table or row checks are made here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CampaignProcessingOrderTypeListAsync(ByVal strDealerCode As String)
            ' Short overload: the user state is Nothing, so a handler cannot tell two concurrent
            ' calls started this way apart.
            Me.CampaignProcessingOrderTypeListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CampaignProcessingOrderTypeListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on first use only; a later call finds it already set and
            ' skips the assignment.
            If (Me.CampaignProcessingOrderTypeListOperationCompleted Is Nothing) Then
                Me.CampaignProcessingOrderTypeListOperationCompleted = AddressOf Me.OnCampaignProcessingOrderTypeListOperationCompleted
            End If
            ' Returns at once; the result reaches the caller only through the
            ' CampaignProcessingOrderTypeListCompleted event.
            Me.InvokeAsync("CampaignProcessingOrderTypeList", New Object() {strDealerCode}, Me.CampaignProcessingOrderTypeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reached for success, failure and cancellation alike; the three cases are distinguished
        ''' only by fields of the event args.
        ''' </summary>
        Private Sub OnCampaignProcessingOrderTypeListOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.CampaignProcessingOrderTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState from the call's start is passed through so the handler can match the
                ' response to its request.
                RaiseEvent CampaignProcessingOrderTypeListCompleted(Me, New CampaignProcessingOrderTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListCampaignProspectListEmail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListCampaignProspectListEmail(ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Example: CampaignID 7 with dealer code "A" builds {7, "A"}; the array position, not
            ' the variable name, decides which service parameter receives each value.
            Dim results() As Object = Me.Invoke("ListCampaignProspectListEmail", New Object() {CampaignID, strDealerCode})
            ' A DataSet is returned even for an empty list, unless the service returns nothing, in
            ' which case this yields Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListCampaignProspectListEmailAsync(ByVal CampaignID As Integer, ByVal strDealerCode As String)
            ' Supplies Nothing as the user state and reuses the full overload's completion path.
            Me.ListCampaignProspectListEmailAsync(CampaignID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListCampaignProspectListEmailAsync(ByVal CampaignID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy delegate binding, as for the other operations.
            If (Me.ListCampaignProspectListEmailOperationCompleted Is Nothing) Then
                Me.ListCampaignProspectListEmailOperationCompleted = AddressOf Me.OnListCampaignProspectListEmailOperationCompleted
            End If
            ' Two values in signature order: campaign first, dealer code second.
            Me.InvokeAsync("ListCampaignProspectListEmail", New Object() {CampaignID, strDealerCode}, Me.ListCampaignProspectListEmailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion data in ListCampaignProspectListEmailCompletedEventArgs.
        ''' </summary>
        Private Sub OnListCampaignProspectListEmailOperationCompleted(ByVal arg As Object)
            ' The null check on the backing field avoids building event args when nobody listens.
            If (Not (Me.ListCampaignProspectListEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the synchronization context captured by InvokeAsync.
                RaiseEvent ListCampaignProspectListEmailCompleted(Me, New ListCampaignProspectListEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListCampaignProspectListAllocatedEmail", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListCampaignProspectListAllocatedEmail(ByVal CampaignID As Integer, ByVal LoggedInUserID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Example: CampaignID 5 and LoggedInUserID 12 become {5, 12, strDealerCode}; both are
            ' Integer, so swapping them would compile and send 12 as the campaign.
            Dim results() As Object = Me.Invoke("ListCampaignProspectListAllocatedEmail", New Object() {CampaignID, LoggedInUserID, strDealerCode})
            ' Cast of the single response value; a DataSet is expected.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListCampaignProspectListAllocatedEmailAsync(ByVal CampaignID As Integer, ByVal LoggedInUserID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as the user state.
            Me.ListCampaignProspectListAllocatedEmailAsync(CampaignID, LoggedInUserID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListCampaignProspectListAllocatedEmailAsync(ByVal CampaignID As Integer, ByVal LoggedInUserID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Created once; concurrent calls of this operation share the delegate.
            If (Me.ListCampaignProspectListAllocatedEmailOperationCompleted Is Nothing) Then
                Me.ListCampaignProspectListAllocatedEmailOperationCompleted = AddressOf Me.OnListCampaignProspectListAllocatedEmailOperationCompleted
            End If
            ' Keeps the same three-value order as the blocking function above.
            Me.InvokeAsync("ListCampaignProspectListAllocatedEmail", New Object() {CampaignID, LoggedInUserID, strDealerCode}, Me.ListCampaignProspectListAllocatedEmailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion for the allocated-email list in the same way as the plain email list.
        ''' </summary>
        Private Sub OnListCampaignProspectListAllocatedEmailOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the result is discarded.
            If (Not (Me.ListCampaignProspectListAllocatedEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args carry error and cancellation status along with the result.
                RaiseEvent ListCampaignProspectListAllocatedEmailCompleted(Me, New ListCampaignProspectListAllocatedEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DeleteCustomizableReportTemplate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteCustomizableReportTemplate(ByVal CustomizableReportTemplateID As Integer, ByVal CustomizableReportTypeID As Integer, ByVal strDealerCode As String) As Integer
            ' Both identifiers are Integer and sit side by side, so their order in the array must
            ' match the service signature exactly.
            Dim results() As Object = Me.Invoke("DeleteCustomizableReportTemplate", New Object() {CustomizableReportTemplateID, CustomizableReportTypeID, strDealerCode})
            ' CType to Integer follows Visual Basic conversion rules: a Nothing value would become
            ' 0 rather than throw, so 0 cannot be told apart from an empty response.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteCustomizableReportTemplateAsync(ByVal CustomizableReportTemplateID As Integer, ByVal CustomizableReportTypeID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as the user state to the full overload.
            Me.DeleteCustomizableReportTemplateAsync(CustomizableReportTemplateID, CustomizableReportTypeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteCustomizableReportTemplateAsync(ByVal CustomizableReportTemplateID As Integer, ByVal CustomizableReportTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Binding happens only on the first asynchronous delete on this instance.
            If (Me.DeleteCustomizableReportTemplateOperationCompleted Is Nothing) Then
                Me.DeleteCustomizableReportTemplateOperationCompleted = AddressOf Me.OnDeleteCustomizableReportTemplateOperationCompleted
            End If
            ' Starts the delete without blocking; success or failure is known only when the
            ' completion event fires.
            Me.InvokeAsync("DeleteCustomizableReportTemplate", New Object() {CustomizableReportTemplateID, CustomizableReportTypeID, strDealerCode}, Me.DeleteCustomizableReportTemplateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the delete; the Integer result stays inside Results until a
        ''' handler reads it.
        ''' </summary>
        Private Sub OnDeleteCustomizableReportTemplateOperationCompleted(ByVal arg As Object)
            ' Tests the event's backing field; Nothing means no subscriber.
            If (Not (Me.DeleteCustomizableReportTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The same four values are forwarded as in every other handler here.
                RaiseEvent DeleteCustomizableReportTemplateCompleted(Me, New DeleteCustomizableReportTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaveAudioSale", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveAudioSale(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Integer
            ' The DataSet is serialized into the request as XML; the whole object is sent, so its
            ' size sets the size of the request.
            Dim results() As Object = Me.Invoke("SaveAudioSale", New Object() {dsChanges, strDealerCode})
            ' A Nothing response would convert to 0 under Visual Basic rules.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveAudioSaleAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with Nothing as the user state.
            Me.SaveAudioSaleAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveAudioSaleAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created lazily and kept for later asynchronous saves.
            If (Me.SaveAudioSaleOperationCompleted Is Nothing) Then
                Me.SaveAudioSaleOperationCompleted = AddressOf Me.OnSaveAudioSaleOperationCompleted
            End If
            ' The DataSet reference is placed in the array as is; changing it before the request
            ' is serialized could change what is sent.
            Me.InvokeAsync("SaveAudioSale", New Object() {dsChanges, strDealerCode}, Me.SaveAudioSaleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the generic completion data into SaveAudioSaleCompletedEventArgs.
        ''' </summary>
        Private Sub OnSaveAudioSaleOperationCompleted(ByVal arg As Object)
            ' No handler attached means the save result and any error go unreported.
            If (Not (Me.SaveAudioSaleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised through the captured synchronization context.
                RaiseEvent SaveAudioSaleCompleted(Me, New SaveAudioSaleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CallList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallList(ByVal iCallID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the call identifier and dealer code in signature order and blocks until the
            ' DataSet arrives.
            Dim results() As Object = Me.Invoke("CallList", New Object() {iCallID, strDealerCode})
            ' The response DataSet is returned without further checks.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CallListAsync(ByVal iCallID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as the user state.
            Me.CallListAsync(iCallID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CallListAsync(ByVal iCallID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' First asynchronous CallList binds the delegate; later calls reuse it.
            If (Me.CallListOperationCompleted Is Nothing) Then
                Me.CallListOperationCompleted = AddressOf Me.OnCallListOperationCompleted
            End If
            ' Non-blocking; the result arrives through CallListCompleted.
            Me.InvokeAsync("CallList", New Object() {iCallID, strDealerCode}, Me.CallListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for CallList, following the shared pattern.
        ''' </summary>
        Private Sub OnCallListOperationCompleted(ByVal arg As Object)
            ' Skips event creation when no handler is subscribed.
            If (Not (Me.CallListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Carries results, error, cancellation flag and user state to the handler.
                RaiseEvent CallListCompleted(Me, New CallListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CallTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallTypeList(ByVal iCallTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same shape as CallList: an Integer identifier followed by the dealer code.
            Dim results() As Object = Me.Invoke("CallTypeList", New Object() {iCallTypeID, strDealerCode})
            ' The single response value is cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CallTypeListAsync(ByVal iCallTypeID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as the user state.
            Me.CallTypeListAsync(iCallTypeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CallTypeListAsync(ByVal iCallTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is bound on first use only.
            If (Me.CallTypeListOperationCompleted Is Nothing) Then
                Me.CallTypeListOperationCompleted = AddressOf Me.OnCallTypeListOperationCompleted
            End If
            ' Two values in signature order, then the shared callback and the caller's token.
            Me.InvokeAsync("CallTypeList", New Object() {iCallTypeID, strDealerCode}, Me.CallTypeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for CallTypeList.
        ''' </summary>
        Private Sub OnCallTypeListOperationCompleted(ByVal arg As Object)
            ' Nothing in the backing field means no handler, so the outcome is dropped.
            If (Not (Me.CallTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured when the call began.
                RaiseEvent CallTypeListCompleted(Me, New CallTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CallResultList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallResultList(ByVal iCallResultID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same shape as CallList and CallTypeList; only the operation name and identifier
            ' differ, so copying one of them to add a new lookup means changing both the name
            ' string and the attribute action.
            Dim results() As Object = Me.Invoke("CallResultList", New Object() {iCallResultID, strDealerCode})
            ' A DataSet is expected as the single response value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CallResultListAsync(ByVal iCallResultID As Integer, ByVal strDealerCode As String)
            ' Passes Nothing as the user state.
            Me.CallResultListAsync(iCallResultID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CallResultListAsync(ByVal iCallResultID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily bound, like every other callback field here.
            If (Me.CallResultListOperationCompleted Is Nothing) Then
                Me.CallResultListOperationCompleted = AddressOf Me.OnCallResultListOperationCompleted
            End If
            ' The operation name string must match both the service operation and the blocking
            ' method name, since InvokeAsync looks up the method's serialization metadata by that
            ' name.
            Me.InvokeAsync("CallResultList", New Object() {iCallResultID, strDealerCode}, Me.CallResultListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Last completion handler; it follows the same cast-then-raise sequence as the rest.
        ''' </summary>
        Private Sub OnCallResultListOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached.
            If (Not (Me.CallResultListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the four completion values into CallResultListCompletedEventArgs.
                RaiseEvent CallResultListCompleted(Me, New CallResultListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
