' Wraps a remote SOAP service so the view layer can call it like local methods. The service covers
' pre-sales pipeline reports, outbound call lists and lead-import field configuration. Each of the
' eleven operations has a blocking method that passes an ordered argument array to the inherited
' Invoke and casts the first element returned, plus two Async overloads that lead into InvokeAsync
' with a cached completion delegate. When a reply arrives, that delegate wraps the framework's
' InvokeCompletedEventArgs in an operation-specific argument and raises the matching Completed
' event. Operation name strings, argument order and attribute namespaces must match the service
' contract, because the base class builds each request from them.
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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PreSalesPipelineSearch", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PreSalesPipelineSearch(ByVal intCampaignID As Integer, ByVal intSearchMode As Integer, ByVal dtmStartDate As Date, ByVal dtmEndDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks until the response arrives. It finds this method's SOAP metadata by
            ' the name string, so the string must equal the method name exactly. The array is
            ' matched to the parameter list by position, so the five values must stay in declared
            ' order. A SOAP fault or transport failure comes out of this line as an exception, not
            ' as a return value.
            Dim results() As Object = Me.Invoke("PreSalesPipelineSearch", New Object() {intCampaignID, intSearchMode, dtmStartDate, dtmEndDate, strDealerCode})
            ' The wrapped response holds one return value, at index 0. If the service sends no
            ' DataSet, the cast yields Nothing, so callers should check for it before reading
            ' tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PreSalesPipelineSearchAsync(ByVal intCampaignID As Integer, ByVal intSearchMode As Integer, ByVal dtmStartDate As Date, ByVal dtmEndDate As Date, ByVal strDealerCode As String)
            ' Passing Nothing as userState means a completion handler cannot tell this call apart
            ' from other calls of the same operation that are still running.
            Me.PreSalesPipelineSearchAsync(intCampaignID, intSearchMode, dtmStartDate, dtmEndDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PreSalesPipelineSearchAsync(ByVal intCampaignID As Integer, ByVal intSearchMode As Integer, ByVal dtmStartDate As Date, ByVal dtmEndDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback delegate is created on the first async call and kept in a field, so
            ' later calls reuse one instance instead of allocating a new delegate each time.
            If (Me.PreSalesPipelineSearchOperationCompleted Is Nothing) Then
                Me.PreSalesPipelineSearchOperationCompleted = AddressOf Me.OnPreSalesPipelineSearchOperationCompleted
            End If
            ' InvokeAsync returns at once. The framework later calls the cached delegate with an
            ' InvokeCompletedEventArgs, normally on the synchronization context that was current
            ' when the call started. userState comes back unchanged in those arguments.
            Me.InvokeAsync("PreSalesPipelineSearch", New Object() {intCampaignID, intSearchMode, dtmStartDate, dtmEndDate, strDealerCode}, Me.PreSalesPipelineSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished Search call. It is the bridge between the framework's untyped
        ''' callback and the typed Completed event that callers subscribe to.
        ''' </summary>
        Private Sub OnPreSalesPipelineSearchOperationCompleted(ByVal arg As Object)
            ' PreSalesPipelineSearchCompletedEvent is the event's hidden backing delegate. With no
            ' subscriber, the reply, including any Error it carries, is dropped and no argument
            ' object is built.
            If (Not (Me.PreSalesPipelineSearchCompletedEvent) Is Nothing) Then
                ' The framework passes InvokeCompletedEventArgs to callbacks registered through
                ' InvokeAsync, so this direct cast holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the raw return array, Error any exception from the call, and
                ' Cancelled whether the call was aborted. The event is raised whether or not the
                ' call failed, so a subscriber sees failures here and not as exceptions.
                RaiseEvent PreSalesPipelineSearchCompleted(Me, New PreSalesPipelineSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PreSalesPipelineHeader", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PreSalesPipelineHeader(ByVal intCampaignID As Integer, ByVal intSearchMode As Integer, ByVal LogedInEmployeeID As Integer, ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The Header argument order differs from Search: the employee and network IDs sit
            ' third and fourth, where Search sends dates. Swapping two Integer values would still
            ' compile and send, so such a mix-up shows only as wrong data.
            Dim results() As Object = Me.Invoke("PreSalesPipelineHeader", New Object() {intCampaignID, intSearchMode, LogedInEmployeeID, NetworkID, strDealerCode})
            ' Same single-result rule as the other DataSet calls: index 0, and Nothing if the
            ' service returned nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PreSalesPipelineHeaderAsync(ByVal intCampaignID As Integer, ByVal intSearchMode As Integer, ByVal LogedInEmployeeID As Integer, ByVal NetworkID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState to the full overload below.
            Me.PreSalesPipelineHeaderAsync(intCampaignID, intSearchMode, LogedInEmployeeID, NetworkID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PreSalesPipelineHeaderAsync(ByVal intCampaignID As Integer, ByVal intSearchMode As Integer, ByVal LogedInEmployeeID As Integer, ByVal NetworkID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Header keeps its own cached delegate, separate from Search's, so each operation
            ' raises only its own event.
            If (Me.PreSalesPipelineHeaderOperationCompleted Is Nothing) Then
                Me.PreSalesPipelineHeaderOperationCompleted = AddressOf Me.OnPreSalesPipelineHeaderOperationCompleted
            End If
            ' The array here must list the same five values, in the same order, as the blocking
            ' Header call.
            Me.InvokeAsync("PreSalesPipelineHeader", New Object() {intCampaignID, intSearchMode, LogedInEmployeeID, NetworkID, strDealerCode}, Me.PreSalesPipelineHeaderOperationCompleted, userState)
        End Sub
        
        Private Sub OnPreSalesPipelineHeaderOperationCompleted(ByVal arg As Object)
            ' With no handler attached to PreSalesPipelineHeaderCompleted, the result is
            ' discarded.
            If (Not (Me.PreSalesPipelineHeaderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The wrapper copies Results, Error, Cancelled and UserState one for one, so
                ' subscribers can read the same information the framework produced.
                RaiseEvent PreSalesPipelineHeaderCompleted(Me, New PreSalesPipelineHeaderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PreSalesPipelineBody", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PreSalesPipelineBody(ByVal intCampaignID As Integer, ByVal intSearchMode As Integer, ByVal dtmStartDate As Date, ByVal dtmEndDate As Date, ByVal LogedInEmployeeID As Integer, ByVal NetworkID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Body sends seven values, combining Search's date range with Header's employee and
            ' network IDs. Dates come before IDs, and the client maps each array position to the
            ' parameter in that place.
            Dim results() As Object = Me.Invoke("PreSalesPipelineBody", New Object() {intCampaignID, intSearchMode, dtmStartDate, dtmEndDate, LogedInEmployeeID, NetworkID, strDealerCode})
            ' Index 0 of the response is the Body DataSet; a missing value casts to Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PreSalesPipelineBodyAsync(ByVal intCampaignID As Integer, ByVal intSearchMode As Integer, ByVal dtmStartDate As Date, ByVal dtmEndDate As Date, ByVal LogedInEmployeeID As Integer, ByVal NetworkID As Integer, ByVal strDealerCode As String)
            ' The shorter overload exists so callers that run one Body request at a time need not
            ' supply a state object.
            Me.PreSalesPipelineBodyAsync(intCampaignID, intSearchMode, dtmStartDate, dtmEndDate, LogedInEmployeeID, NetworkID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PreSalesPipelineBodyAsync(ByVal intCampaignID As Integer, ByVal intSearchMode As Integer, ByVal dtmStartDate As Date, ByVal dtmEndDate As Date, ByVal LogedInEmployeeID As Integer, ByVal NetworkID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on first use and reused for every later Body request on this
            ' proxy instance.
            If (Me.PreSalesPipelineBodyOperationCompleted Is Nothing) Then
                Me.PreSalesPipelineBodyOperationCompleted = AddressOf Me.OnPreSalesPipelineBodyOperationCompleted
            End If
            ' The argument list repeats the blocking call's order exactly; a change to one must be
            ' made to the other.
            Me.InvokeAsync("PreSalesPipelineBody", New Object() {intCampaignID, intSearchMode, dtmStartDate, dtmEndDate, LogedInEmployeeID, NetworkID, strDealerCode}, Me.PreSalesPipelineBodyOperationCompleted, userState)
        End Sub
        
        Private Sub OnPreSalesPipelineBodyOperationCompleted(ByVal arg As Object)
            ' The event's backing delegate is checked first, so no event arguments are built when
            ' nothing is listening.
            If (Not (Me.PreSalesPipelineBodyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers must read Error before using the result, because a failed Body call
                ' still reaches this line.
                RaiseEvent PreSalesPipelineBodyCompleted(Me, New PreSalesPipelineBodyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PreSalePipelineDetailsList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PreSalePipelineDetailsList(ByVal CampaingID As Integer, ByVal DateFrom As String, ByVal DateTo As String, ByVal RowType As Integer, ByVal OwnerID As Integer, ByVal ProspectStatusID As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' DetailsList takes its date range as strings, not Date values, so the client does no
            ' date conversion and sends whatever format the caller built. ProspectStatusID is also
            ' a string, while RowType and OwnerID are integers.
            Dim results() As Object = Me.Invoke("PreSalePipelineDetailsList", New Object() {CampaingID, DateFrom, DateTo, RowType, OwnerID, ProspectStatusID, strDealerCode})
            ' The details DataSet comes back at index 0 and is cast without further checks.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PreSalePipelineDetailsListAsync(ByVal CampaingID As Integer, ByVal DateFrom As String, ByVal DateTo As String, ByVal RowType As Integer, ByVal OwnerID As Integer, ByVal ProspectStatusID As String, ByVal strDealerCode As String)
            ' Delegates to the stateful overload with Nothing as userState.
            Me.PreSalePipelineDetailsListAsync(CampaingID, DateFrom, DateTo, RowType, OwnerID, ProspectStatusID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PreSalePipelineDetailsListAsync(ByVal CampaingID As Integer, ByVal DateFrom As String, ByVal DateTo As String, ByVal RowType As Integer, ByVal OwnerID As Integer, ByVal ProspectStatusID As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' One cached delegate per operation: DetailsList requests share this one and never
            ' fire another operation's event.
            If (Me.PreSalePipelineDetailsListOperationCompleted Is Nothing) Then
                Me.PreSalePipelineDetailsListOperationCompleted = AddressOf Me.OnPreSalePipelineDetailsListOperationCompleted
            End If
            ' The seven values are sent in the order CampaingID, dates, RowType, OwnerID, status
            ' and dealer code. This must stay identical to the synchronous call.
            Me.InvokeAsync("PreSalePipelineDetailsList", New Object() {CampaingID, DateFrom, DateTo, RowType, OwnerID, ProspectStatusID, strDealerCode}, Me.PreSalePipelineDetailsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnPreSalePipelineDetailsListOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event and no argument object; the reply is simply ignored.
            If (Not (Me.PreSalePipelineDetailsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed argument gets the raw Results array; turning it into a DataSet is left
                ' to that argument type.
                RaiseEvent PreSalePipelineDetailsListCompleted(Me, New PreSalePipelineDetailsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/PreSalePipelineSaleOrderDetailList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PreSalePipelineSaleOrderDetailList(ByVal iCampaingID As Integer, ByVal DateFrom As String, ByVal DateTo As String, ByVal iSaleOrderStatusID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal iEmployeeID As Integer, ByVal iGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' SaleOrderDetailList sends eight values: four Integer filters sit between the string
            ' dates and the dealer code. Because they share one type, their order is enforced only
            ' by position.
            Dim results() As Object = Me.Invoke("PreSalePipelineSaleOrderDetailList", New Object() {iCampaingID, DateFrom, DateTo, iSaleOrderStatusID, iSaleOrderTypeID, iEmployeeID, iGroupID, strDealerCode})
            ' The cast assumes the service replies with a DataSet, as the return type declares.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PreSalePipelineSaleOrderDetailListAsync(ByVal iCampaingID As Integer, ByVal DateFrom As String, ByVal DateTo As String, ByVal iSaleOrderStatusID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal iEmployeeID As Integer, ByVal iGroupID As Integer, ByVal strDealerCode As String)
            ' Uses Nothing as userState, which is enough when a caller has only one
            ' SaleOrderDetailList request running at a time.
            Me.PreSalePipelineSaleOrderDetailListAsync(iCampaingID, DateFrom, DateTo, iSaleOrderStatusID, iSaleOrderTypeID, iEmployeeID, iGroupID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PreSalePipelineSaleOrderDetailListAsync(ByVal iCampaingID As Integer, ByVal DateFrom As String, ByVal DateTo As String, ByVal iSaleOrderStatusID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal iEmployeeID As Integer, ByVal iGroupID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created lazily, once per proxy instance.
            If (Me.PreSalePipelineSaleOrderDetailListOperationCompleted Is Nothing) Then
                Me.PreSalePipelineSaleOrderDetailListOperationCompleted = AddressOf Me.OnPreSalePipelineSaleOrderDetailListOperationCompleted
            End If
            ' The eight-value array mirrors the blocking method so that both paths send identical
            ' requests.
            Me.InvokeAsync("PreSalePipelineSaleOrderDetailList", New Object() {iCampaingID, DateFrom, DateTo, iSaleOrderStatusID, iSaleOrderTypeID, iEmployeeID, iGroupID, strDealerCode}, Me.PreSalePipelineSaleOrderDetailListOperationCompleted, userState)
        End Sub
        
        Private Sub OnPreSalePipelineSaleOrderDetailListOperationCompleted(ByVal arg As Object)
            ' The event fires only if something subscribed to
            ' PreSalePipelineSaleOrderDetailListCompleted before the reply arrived.
            If (Not (Me.PreSalePipelineSaleOrderDetailListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through, so subscribers learn of failure only
                ' from these arguments.
                RaiseEvent PreSalePipelineSaleOrderDetailListCompleted(Me, New PreSalePipelineSaleOrderDetailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/OutboundCallList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OutboundCallList(ByVal dtCallStartDate As Date, ByVal dtCallEndDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' OutboundCallList is the smallest report call: a Date range and the dealer code. Date
            ' values are serialized by the framework, not formatted by this code.
            Dim results() As Object = Me.Invoke("OutboundCallList", New Object() {dtCallStartDate, dtCallEndDate, strDealerCode})
            ' The call list arrives as a DataSet at index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub OutboundCallListAsync(ByVal dtCallStartDate As Date, ByVal dtCallEndDate As Date, ByVal strDealerCode As String)
            ' The state-less overload suits callers that do not need to match replies to requests.
            Me.OutboundCallListAsync(dtCallStartDate, dtCallEndDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub OutboundCallListAsync(ByVal dtCallStartDate As Date, ByVal dtCallEndDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' The cached delegate lets repeated OutboundCallList requests reuse one callback
            ' object.
            If (Me.OutboundCallListOperationCompleted Is Nothing) Then
                Me.OutboundCallListOperationCompleted = AddressOf Me.OnOutboundCallListOperationCompleted
            End If
            ' The argument order (start date, end date, dealer code) must match the synchronous
            ' method.
            Me.InvokeAsync("OutboundCallList", New Object() {dtCallStartDate, dtCallEndDate, strDealerCode}, Me.OutboundCallListOperationCompleted, userState)
        End Sub
        
        Private Sub OnOutboundCallListOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the call list result and any error are thrown away.
            If (Not (Me.OutboundCallListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured at call time, so a UI subscriber can normally
                ' update controls directly.
                RaiseEvent OutboundCallListCompleted(Me, New OutboundCallListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadImportFieldList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeadImportFieldList(ByVal intLeadImportFieldID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' LeadImportFieldList takes a field ID and the dealer code; what value the service
            ' treats as selecting all fields is decided on the server.
            Dim results() As Object = Me.Invoke("LeadImportFieldList", New Object() {intLeadImportFieldID, strDealerCode})
            ' The field list DataSet is taken from index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeadImportFieldListAsync(ByVal intLeadImportFieldID As Integer, ByVal strDealerCode As String)
            ' Forwards to the overload that takes a state object, passing Nothing.
            Me.LeadImportFieldListAsync(intLeadImportFieldID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeadImportFieldListAsync(ByVal intLeadImportFieldID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created once and kept for later LeadImportFieldList requests.
            If (Me.LeadImportFieldListOperationCompleted Is Nothing) Then
                Me.LeadImportFieldListOperationCompleted = AddressOf Me.OnLeadImportFieldListOperationCompleted
            End If
            ' Two values only; keep them in the same order as the blocking call.
            Me.InvokeAsync("LeadImportFieldList", New Object() {intLeadImportFieldID, strDealerCode}, Me.LeadImportFieldListOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeadImportFieldListOperationCompleted(ByVal arg As Object)
            ' The backing field check avoids building event arguments that no one would receive.
            If (Not (Me.LeadImportFieldListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the raw framework results wrapped in the
                ' LeadImportFieldList-specific argument type.
                RaiseEvent LeadImportFieldListCompleted(Me, New LeadImportFieldListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadImportFieldListLeadImport_DuplicateV"& _ 
            "alidationRuleList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeadImportFieldListLeadImport_DuplicateValidationRuleList(ByVal intLeadImportFieldID As Integer, ByVal intDuplicateValidationRuleID As Integer, ByVal intLeadImportDuplicateValidationRuleFieldID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The attribute splits this operation's action string across two lines, but the name
            ' passed to Invoke must be the unbroken method name. The three Integer IDs go in
            ' field, rule, rule-field order.
            Dim results() As Object = Me.Invoke("LeadImportFieldListLeadImport_DuplicateValidationRuleList", New Object() {intLeadImportFieldID, intDuplicateValidationRuleID, intLeadImportDuplicateValidationRuleFieldID, strDealerCode})
            ' The rule list DataSet is at index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeadImportFieldListLeadImport_DuplicateValidationRuleListAsync(ByVal intLeadImportFieldID As Integer, ByVal intDuplicateValidationRuleID As Integer, ByVal intLeadImportDuplicateValidationRuleFieldID As Integer, ByVal strDealerCode As String)
            ' Supplies Nothing as userState and defers to the full overload.
            Me.LeadImportFieldListLeadImport_DuplicateValidationRuleListAsync(intLeadImportFieldID, intDuplicateValidationRuleID, intLeadImportDuplicateValidationRuleFieldID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeadImportFieldListLeadImport_DuplicateValidationRuleListAsync(ByVal intLeadImportFieldID As Integer, ByVal intDuplicateValidationRuleID As Integer, ByVal intLeadImportDuplicateValidationRuleFieldID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' This long-named operation still follows the pattern: one lazily created delegate per
            ' proxy.
            If (Me.LeadImportFieldListLeadImport_DuplicateValidationRuleListOperationCompleted Is Nothing) Then
                Me.LeadImportFieldListLeadImport_DuplicateValidationRuleListOperationCompleted = AddressOf Me.OnLeadImportFieldListLeadImport_DuplicateValidationRuleListOperationCompleted
            End If
            ' Same four values, same order, same name string as the synchronous version.
            Me.InvokeAsync("LeadImportFieldListLeadImport_DuplicateValidationRuleList", New Object() {intLeadImportFieldID, intDuplicateValidationRuleID, intLeadImportDuplicateValidationRuleFieldID, strDealerCode}, Me.LeadImportFieldListLeadImport_DuplicateValidationRuleListOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeadImportFieldListLeadImport_DuplicateValidationRuleListOperationCompleted(ByVal arg As Object)
            ' No handler, no event; the rule list reply is discarded.
            If (Not (Me.LeadImportFieldListLeadImport_DuplicateValidationRuleListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event argument type mirrors the operation name, which keeps its result
                ' separate from LeadImportFieldList's.
                RaiseEvent LeadImportFieldListLeadImport_DuplicateValidationRuleListCompleted(Me, New LeadImportFieldListLeadImport_DuplicateValidationRuleListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadImportFieldConfigurationList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeadImportFieldConfigurationList(ByVal intLeadImportFieldConfigurationID As Integer, ByVal intCustomerType As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Passes the configuration ID, the customer type and the dealer code, in that order.
            Dim results() As Object = Me.Invoke("LeadImportFieldConfigurationList", New Object() {intLeadImportFieldConfigurationID, intCustomerType, strDealerCode})
            ' The configuration DataSet is cast from index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeadImportFieldConfigurationListAsync(ByVal intLeadImportFieldConfigurationID As Integer, ByVal intCustomerType As Integer, ByVal strDealerCode As String)
            ' Nothing as userState: fine for one request at a time.
            Me.LeadImportFieldConfigurationListAsync(intLeadImportFieldConfigurationID, intCustomerType, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeadImportFieldConfigurationListAsync(ByVal intLeadImportFieldConfigurationID As Integer, ByVal intCustomerType As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The cached callback is created on the first async configuration list request.
            If (Me.LeadImportFieldConfigurationListOperationCompleted Is Nothing) Then
                Me.LeadImportFieldConfigurationListOperationCompleted = AddressOf Me.OnLeadImportFieldConfigurationListOperationCompleted
            End If
            ' The array order must match the synchronous configuration list call.
            Me.InvokeAsync("LeadImportFieldConfigurationList", New Object() {intLeadImportFieldConfigurationID, intCustomerType, strDealerCode}, Me.LeadImportFieldConfigurationListOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeadImportFieldConfigurationListOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.LeadImportFieldConfigurationListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completion data is passed through unchanged inside the typed argument.
                RaiseEvent LeadImportFieldConfigurationListCompleted(Me, New LeadImportFieldConfigurationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadImportFieldConfigurationInsert", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeadImportFieldConfigurationInsert(ByVal Name As String, ByVal CustomerType As Integer, ByVal strDealerCode As String) As Integer
            ' The insert sends a name, a customer type and the dealer code; what the returned
            ' Integer means is defined by the service.
            Dim results() As Object = Me.Invoke("LeadImportFieldConfigurationInsert", New Object() {Name, CustomerType, strDealerCode})
            ' CType turns results(0) into an Integer. A Nothing in that slot would become 0 rather
            ' than throw, so a 0 reply cannot be told apart from an empty one.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeadImportFieldConfigurationInsertAsync(ByVal Name As String, ByVal CustomerType As Integer, ByVal strDealerCode As String)
            ' Starts the insert with no state object.
            Me.LeadImportFieldConfigurationInsertAsync(Name, CustomerType, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeadImportFieldConfigurationInsertAsync(ByVal Name As String, ByVal CustomerType As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The insert keeps its own cached delegate, as the queries do.
            If (Me.LeadImportFieldConfigurationInsertOperationCompleted Is Nothing) Then
                Me.LeadImportFieldConfigurationInsertOperationCompleted = AddressOf Me.OnLeadImportFieldConfigurationInsertOperationCompleted
            End If
            ' Name, CustomerType and dealer code go in the same order as in the blocking insert.
            Me.InvokeAsync("LeadImportFieldConfigurationInsert", New Object() {Name, CustomerType, strDealerCode}, Me.LeadImportFieldConfigurationInsertOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeadImportFieldConfigurationInsertOperationCompleted(ByVal arg As Object)
            ' If nobody subscribed, the Integer returned by the insert is lost on the async path.
            If (Not (Me.LeadImportFieldConfigurationInsertCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers read the returned Integer through the typed argument, after checking
                ' Error.
                RaiseEvent LeadImportFieldConfigurationInsertCompleted(Me, New LeadImportFieldConfigurationInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadImportFieldConfigurationDetailInsert", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LeadImportFieldConfigurationDetailInsert(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String)
            ' Declared as a Sub, so the response has no return value and the array from Invoke is
            ' discarded; the only sign of success is that no exception was thrown. The whole
            ' DataSet is serialized into the request, so its size sets the message size.
            Me.Invoke("LeadImportFieldConfigurationDetailInsert", New Object() {dsSource, strDealerCode})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeadImportFieldConfigurationDetailInsertAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String)
            ' Sends the DataSet with no state object; the state-carrying overload below does the
            ' work.
            Me.LeadImportFieldConfigurationDetailInsertAsync(dsSource, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeadImportFieldConfigurationDetailInsertAsync(ByVal dsSource As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The detail-insert callback is cached in a field on first use, as for the other
            ' operations.
            If (Me.LeadImportFieldConfigurationDetailInsertOperationCompleted Is Nothing) Then
                Me.LeadImportFieldConfigurationDetailInsertOperationCompleted = AddressOf Me.OnLeadImportFieldConfigurationDetailInsertOperationCompleted
            End If
            ' dsSource is serialized when the request is written, so it should not be changed by
            ' another thread while this call is running.
            Me.InvokeAsync("LeadImportFieldConfigurationDetailInsert", New Object() {dsSource, strDealerCode}, Me.LeadImportFieldConfigurationDetailInsertOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
