' Calls the wsMain SOAP web service for commission and reconciliation data. Each operation has a
' blocking function and event-based asynchronous overloads. A blocking function packs its
' arguments into an object array in declared order, hands it to the inherited Invoke, and casts
' the first returned element to a DataSet. An asynchronous overload creates its completion
' delegate once per instance and passes the same array to InvokeAsync. When the reply arrives, the
' matching On...Completed handler wraps the framework's InvokeCompletedEventArgs in a typed
' argument object and raises the operation's event, which is the only route for asynchronous
' results, errors and cancellation.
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
        Public Overloads Sub ReconciliationPaymentSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is built only on the first asynchronous call and then
            ' reused, so every ReconciliationPaymentSave request made through this instance
            ' completes through the same handler.
            If (Me.ReconciliationPaymentSaveOperationCompleted Is Nothing) Then
                Me.ReconciliationPaymentSaveOperationCompleted = AddressOf Me.OnReconciliationPaymentSaveOperationCompleted
            End If
            ' InvokeAsync returns at once. The changes data set and dealer code are matched to the
            ' service parameters by position, so this order must follow the operation's parameter
            ' order. userState comes back unchanged in the completion arguments, which lets a
            ' caller tell overlapping requests apart.
            Me.InvokeAsync("ReconciliationPaymentSave", New Object() {dsChanges, strDealerCode}, Me.ReconciliationPaymentSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous request finishes, whether it succeeded, failed or was
        ''' cancelled. The arg object is the InvokeCompletedEventArgs produced by the protocol base
        ''' class, which is why the cast below is expected to hold.
        ''' </summary>
        Private Sub OnReconciliationPaymentSaveOperationCompleted(ByVal arg As Object)
            ' ReconciliationPaymentSaveCompletedEvent is the delegate field Visual Basic declares
            ' behind the event. It is Nothing while no handler is attached, and then the reply is
            ' dropped without being unpacked.
            If (Not (Me.ReconciliationPaymentSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged. An error
                ' returned by the service is not thrown on this path; it travels in Error for the
                ' subscriber to check.
                RaiseEvent ReconciliationPaymentSaveCompleted(Me, New ReconciliationPaymentSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionPaymentHistory", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CommissionPaymentHistory(ByVal iConnectionID As Integer, ByVal iConnectionComponentID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks until the response arrives and throws if the service returns an error
            ' or the transport fails. It finds the proxy method by this name string, so the string
            ' must match the function name exactly. The connection ID, component ID and dealer
            ' code go in parameter order.
            Dim results() As Object = Me.Invoke("CommissionPaymentHistory", New Object() {iConnectionID, iConnectionComponentID, strDealerCode})
            ' The wrapped response carries one return value, so element 0 holds the DataSet. CType
            ' passes Nothing through unchanged if no data set came back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CommissionPaymentHistoryAsync(ByVal iConnectionID As Integer, ByVal iConnectionComponentID As Integer, ByVal strDealerCode As String)
            ' This overload supplies Nothing as userState, for callers that do not need to match a
            ' reply to a particular request.
            Me.CommissionPaymentHistoryAsync(iConnectionID, iConnectionComponentID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CommissionPaymentHistoryAsync(ByVal iConnectionID As Integer, ByVal iConnectionComponentID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The If guard creates the delegate only once instead of allocating a new one on every
            ' call.
            If (Me.CommissionPaymentHistoryOperationCompleted Is Nothing) Then
                Me.CommissionPaymentHistoryOperationCompleted = AddressOf Me.OnCommissionPaymentHistoryOperationCompleted
            End If
            ' The three values mirror the blocking CommissionPaymentHistory call in both order and
            ' content, so the same server operation runs either way.
            Me.InvokeAsync("CommissionPaymentHistory", New Object() {iConnectionID, iConnectionComponentID, strDealerCode}, Me.CommissionPaymentHistoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnCommissionPaymentHistoryOperationCompleted(ByVal arg As Object)
            ' Building event arguments is skipped when nothing is subscribed to
            ' CommissionPaymentHistoryCompleted.
            If (Not (Me.CommissionPaymentHistoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the raw object array from the response, the same array whose element
                ' 0 the blocking call casts to a DataSet.
                RaiseEvent CommissionPaymentHistoryCompleted(Me, New CommissionPaymentHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationDisputeReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReconciliationDisputeReport(ByVal iServiceprovider As Integer, ByVal iNetworkID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' Five values go out in this order: service provider, network, start date, end date
            ' and dealer code. The Date parameters serialize as XML date-time values, so any
            ' time-of-day part is sent as well.
            Dim results() As Object = Me.Invoke("ReconciliationDisputeReport", New Object() {iServiceprovider, iNetworkID, dtStartDate, dtEndDate, strDealerCode})
            ' Element 0 of the wrapped response is the report DataSet, or Nothing if the service
            ' returned none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReconciliationDisputeReportAsync(ByVal iServiceprovider As Integer, ByVal iNetworkID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String)
            ' Forwards all five report arguments and adds a Nothing userState.
            Me.ReconciliationDisputeReportAsync(iServiceprovider, iNetworkID, dtStartDate, dtEndDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReconciliationDisputeReportAsync(ByVal iServiceprovider As Integer, ByVal iNetworkID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created lazily, as for every operation here, and cached for later
            ' calls.
            If (Me.ReconciliationDisputeReportOperationCompleted Is Nothing) Then
                Me.ReconciliationDisputeReportOperationCompleted = AddressOf Me.OnReconciliationDisputeReportOperationCompleted
            End If
            ' This argument array must match the one in ReconciliationDisputeReport exactly.
            ' Adding or reordering a parameter means changing both arrays and the service contract
            ' together.
            Me.InvokeAsync("ReconciliationDisputeReport", New Object() {iServiceprovider, iNetworkID, dtStartDate, dtEndDate, strDealerCode}, Me.ReconciliationDisputeReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnReconciliationDisputeReportOperationCompleted(ByVal arg As Object)
            ' With no subscriber to ReconciliationDisputeReportCompleted, the completed call
            ' produces no visible effect.
            If (Not (Me.ReconciliationDisputeReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The cancelled flag and any error pass straight to the subscriber, which has to
                ' check them before reading the result.
                RaiseEvent ReconciliationDisputeReportCompleted(Me, New ReconciliationDisputeReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ListCommissionDisputeReportUnrecognize"& _ 
            "d", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListCommissionDisputeReportUnrecognized(ByVal iServiceprovider As Integer, ByVal iNetworkID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal StatementID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The SOAP action in the attribute above is split across two lines by concatenation,
            ' but it forms the full operation name. The Invoke name and the six arguments, with
            ' StatementID fifth, must stay in step with the parameter list.
            Dim results() As Object = Me.Invoke("ListCommissionDisputeReportUnrecognized", New Object() {iServiceprovider, iNetworkID, dtStartDate, dtEndDate, StatementID, strDealerCode})
            ' The single return value at index 0 is cast to DataSet; there is no further
            ' processing of the reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListCommissionDisputeReportUnrecognizedAsync(ByVal iServiceprovider As Integer, ByVal iNetworkID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal StatementID As Integer, ByVal strDealerCode As String)
            ' Passes the six arguments through and sets userState to Nothing.
            Me.ListCommissionDisputeReportUnrecognizedAsync(iServiceprovider, iNetworkID, dtStartDate, dtEndDate, StatementID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListCommissionDisputeReportUnrecognizedAsync(ByVal iServiceprovider As Integer, ByVal iNetworkID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal StatementID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' First use of this operation asynchronously stores the handler delegate for reuse.
            If (Me.ListCommissionDisputeReportUnrecognizedOperationCompleted Is Nothing) Then
                Me.ListCommissionDisputeReportUnrecognizedOperationCompleted = AddressOf Me.OnListCommissionDisputeReportUnrecognizedOperationCompleted
            End If
            ' StatementID stays fifth, between the end date and the dealer code, as in the
            ' blocking call.
            Me.InvokeAsync("ListCommissionDisputeReportUnrecognized", New Object() {iServiceprovider, iNetworkID, dtStartDate, dtEndDate, StatementID, strDealerCode}, Me.ListCommissionDisputeReportUnrecognizedOperationCompleted, userState)
        End Sub
        
        Private Sub OnListCommissionDisputeReportUnrecognizedOperationCompleted(ByVal arg As Object)
            ' Replies are discarded here when ListCommissionDisputeReportUnrecognizedCompleted has
            ' no handlers.
            If (Not (Me.ListCommissionDisputeReportUnrecognizedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the four completion values in the operation's own event-argument type
                ' before raising the event.
                RaiseEvent ListCommissionDisputeReportUnrecognizedCompleted(Me, New ListCommissionDisputeReportUnrecognizedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationDescrepencyReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReconciliationDescrepencyReport(ByVal iServiceprovider As Integer, ByVal iNetworkID As Integer, ByVal iChannelID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String) As System.Data.DataSet
            ' iChannelID is third, between network and start date, unlike
            ' ReconciliationDisputeReport. A caller reusing argument lists between the two reports
            ' has to allow for that shift.
            Dim results() As Object = Me.Invoke("ReconciliationDescrepencyReport", New Object() {iServiceprovider, iNetworkID, iChannelID, dtStartDate, dtEndDate, strDealerCode})
            ' Casts the first response element to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReconciliationDescrepencyReportAsync(ByVal iServiceprovider As Integer, ByVal iNetworkID As Integer, ByVal iChannelID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState; the six report arguments are unchanged.
            Me.ReconciliationDescrepencyReportAsync(iServiceprovider, iNetworkID, iChannelID, dtStartDate, dtEndDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReconciliationDescrepencyReportAsync(ByVal iServiceprovider As Integer, ByVal iNetworkID As Integer, ByVal iChannelID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is set once and kept in its field for all later asynchronous
            ' calls.
            If (Me.ReconciliationDescrepencyReportOperationCompleted Is Nothing) Then
                Me.ReconciliationDescrepencyReportOperationCompleted = AddressOf Me.OnReconciliationDescrepencyReportOperationCompleted
            End If
            ' Uses the same six-value order as the blocking call, with the channel third.
            Me.InvokeAsync("ReconciliationDescrepencyReport", New Object() {iServiceprovider, iNetworkID, iChannelID, dtStartDate, dtEndDate, strDealerCode}, Me.ReconciliationDescrepencyReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnReconciliationDescrepencyReportOperationCompleted(ByVal arg As Object)
            ' Nothing is unpacked unless a handler is attached to
            ' ReconciliationDescrepencyReportCompleted.
            If (Not (Me.ReconciliationDescrepencyReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The subscriber receives this proxy instance as sender along with the wrapped
                ' completion data.
                RaiseEvent ReconciliationDescrepencyReportCompleted(Me, New ReconciliationDescrepencyReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReconciliationReport(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal sSelectedNetworks As String, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal sFilter As String, ByVal iPaymentStatusID As Integer, ByVal iConnectionTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Ten values are sent in declared order. bPrePay is an Integer, so it travels as an
            ' XML int rather than a boolean. sSelectedNetworks and sFilter are passed through as
            ' plain strings with no formatting here.
            Dim results() As Object = Me.Invoke("ReconciliationReport", New Object() {iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, sSelectedNetworks, bPrePay, iReconciliationStatusID, sFilter, iPaymentStatusID, iConnectionTypeID, strDealerCode})
            ' Element 0 of the response is the reconciliation DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReconciliationReportAsync(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal sSelectedNetworks As String, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal sFilter As String, ByVal iPaymentStatusID As Integer, ByVal iConnectionTypeID As Integer, ByVal strDealerCode As String)
            ' Forwards all ten arguments unchanged and adds a Nothing userState.
            Me.ReconciliationReportAsync(iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, sSelectedNetworks, bPrePay, iReconciliationStatusID, sFilter, iPaymentStatusID, iConnectionTypeID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReconciliationReportAsync(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal sSelectedNetworks As String, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal sFilter As String, ByVal iPaymentStatusID As Integer, ByVal iConnectionTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the ReconciliationReport completion delegate on first use only.
            If (Me.ReconciliationReportOperationCompleted Is Nothing) Then
                Me.ReconciliationReportOperationCompleted = AddressOf Me.OnReconciliationReportOperationCompleted
            End If
            ' This ten-element array must follow the blocking call's order exactly. Swapping two
            ' same-typed values such as iReconciliationStatusID and iPaymentStatusID would still
            ' compile but would send each value to the wrong parameter.
            Me.InvokeAsync("ReconciliationReport", New Object() {iServiceprovider, dtPeriodStartDate, dtPeriodEndDate, sSelectedNetworks, bPrePay, iReconciliationStatusID, sFilter, iPaymentStatusID, iConnectionTypeID, strDealerCode}, Me.ReconciliationReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnReconciliationReportOperationCompleted(ByVal arg As Object)
            ' Without a ReconciliationReportCompleted subscriber, the reply is ignored.
            If (Not (Me.ReconciliationReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed argument object is built from the framework's results, error,
                ' cancellation flag and user state.
                RaiseEvent ReconciliationReportCompleted(Me, New ReconciliationReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationCommisionClaimReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReconciliationCommisionClaimReport(ByVal iServiceprovider As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal iProductType As Integer, ByVal iCommisionPaidStatus As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' iProductType and iCommisionPaidStatus follow the date range. The operation name has
            ' to be kept exactly as written, because Invoke and the SOAP action both depend on the
            ' exact text.
            Dim results() As Object = Me.Invoke("ReconciliationCommisionClaimReport", New Object() {iServiceprovider, dtStartDate, dtEndDate, iProductType, iCommisionPaidStatus, strDealerCode})
            ' Returns the first response element as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReconciliationCommisionClaimReportAsync(ByVal iServiceprovider As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal iProductType As Integer, ByVal iCommisionPaidStatus As Integer, ByVal strDealerCode As String)
            ' Supplies Nothing as userState and passes the six claim-report arguments unchanged.
            Me.ReconciliationCommisionClaimReportAsync(iServiceprovider, dtStartDate, dtEndDate, iProductType, iCommisionPaidStatus, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReconciliationCommisionClaimReportAsync(ByVal iServiceprovider As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal iProductType As Integer, ByVal iCommisionPaidStatus As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Sets the completion delegate once per proxy instance.
            If (Me.ReconciliationCommisionClaimReportOperationCompleted Is Nothing) Then
                Me.ReconciliationCommisionClaimReportOperationCompleted = AddressOf Me.OnReconciliationCommisionClaimReportOperationCompleted
            End If
            ' The six values go in the same order as in the blocking
            ' ReconciliationCommisionClaimReport.
            Me.InvokeAsync("ReconciliationCommisionClaimReport", New Object() {iServiceprovider, dtStartDate, dtEndDate, iProductType, iCommisionPaidStatus, strDealerCode}, Me.ReconciliationCommisionClaimReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnReconciliationCommisionClaimReportOperationCompleted(ByVal arg As Object)
            ' When no handler is attached to ReconciliationCommisionClaimReportCompleted, the
            ' reply is dropped.
            If (Not (Me.ReconciliationCommisionClaimReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors and cancellation are handed to the subscriber rather than raised as
                ' exceptions here.
                RaiseEvent ReconciliationCommisionClaimReportCompleted(Me, New ReconciliationCommisionClaimReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommisionClaimReport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CommisionClaimReport(ByVal iServiceprovider As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal iProductType As Integer, ByVal iCommisionPaidStatus As Integer, ByVal IncludeDisconnectedComponents As Boolean, ByVal strDealerCode As String) As System.Data.DataSet
            ' Takes the same arguments as ReconciliationCommisionClaimReport, with
            ' IncludeDisconnectedComponents inserted sixth before the dealer code. It is sent as
            ' an XML boolean.
            Dim results() As Object = Me.Invoke("CommisionClaimReport", New Object() {iServiceprovider, dtStartDate, dtEndDate, iProductType, iCommisionPaidStatus, IncludeDisconnectedComponents, strDealerCode})
            ' Casts the single return value to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CommisionClaimReportAsync(ByVal iServiceprovider As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal iProductType As Integer, ByVal iCommisionPaidStatus As Integer, ByVal IncludeDisconnectedComponents As Boolean, ByVal strDealerCode As String)
            ' Forwards the seven arguments with a Nothing userState.
            Me.CommisionClaimReportAsync(iServiceprovider, dtStartDate, dtEndDate, iProductType, iCommisionPaidStatus, IncludeDisconnectedComponents, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CommisionClaimReportAsync(ByVal iServiceprovider As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal iProductType As Integer, ByVal iCommisionPaidStatus As Integer, ByVal IncludeDisconnectedComponents As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the CommisionClaimReport completion delegate.
            If (Me.CommisionClaimReportOperationCompleted Is Nothing) Then
                Me.CommisionClaimReportOperationCompleted = AddressOf Me.OnCommisionClaimReportOperationCompleted
            End If
            ' IncludeDisconnectedComponents stays in sixth position here too. Moving it would
            ' shift the dealer code into the boolean slot.
            Me.InvokeAsync("CommisionClaimReport", New Object() {iServiceprovider, dtStartDate, dtEndDate, iProductType, iCommisionPaidStatus, IncludeDisconnectedComponents, strDealerCode}, Me.CommisionClaimReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnCommisionClaimReportOperationCompleted(ByVal arg As Object)
            ' Skips the event when nothing listens to CommisionClaimReportCompleted.
            If (Not (Me.CommisionClaimReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the completion data wrapped in the operation's own
                ' argument type.
                RaiseEvent CommisionClaimReportCompleted(Me, New CommisionClaimReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ResolveReasonList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResolveReasonList(ByVal iResolveReasonID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the reason ID and the dealer code in that order. The integer is passed as
            ' given, with no range check on this side.
            Dim results() As Object = Me.Invoke("ResolveReasonList", New Object() {iResolveReasonID, strDealerCode})
            ' Element 0 of the response is returned as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ResolveReasonListAsync(ByVal iResolveReasonID As Integer, ByVal strDealerCode As String)
            ' Adds a Nothing userState and forwards both arguments.
            Me.ResolveReasonListAsync(iResolveReasonID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ResolveReasonListAsync(ByVal iResolveReasonID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous ResolveReasonList call and reused
            ' afterwards.
            If (Me.ResolveReasonListOperationCompleted Is Nothing) Then
                Me.ResolveReasonListOperationCompleted = AddressOf Me.OnResolveReasonListOperationCompleted
            End If
            ' Uses the same two-value order as the blocking call.
            Me.InvokeAsync("ResolveReasonList", New Object() {iResolveReasonID, strDealerCode}, Me.ResolveReasonListOperationCompleted, userState)
        End Sub
        
        Private Sub OnResolveReasonListOperationCompleted(ByVal arg As Object)
            ' Nothing happens on completion unless ResolveReasonListCompleted has a handler.
            If (Not (Me.ResolveReasonListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The wrapped arguments carry the raw Results array along with the error,
                ' cancellation flag and user state.
                RaiseEvent ResolveReasonListCompleted(Me, New ResolveReasonListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ResolveReasonUpdate", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResolveReasonUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' The whole dsChanges DataSet is serialized into the request, so its size drives the
            ' message size. The service's answer comes back as a separate DataSet; dsChanges is
            ' not updated by this call.
            Dim results() As Object = Me.Invoke("ResolveReasonUpdate", New Object() {dsChanges, strDealerCode})
            ' Returns the service's DataSet from element 0 of the response.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ResolveReasonUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards the changes and dealer code with a Nothing userState.
            Me.ResolveReasonUpdateAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ResolveReasonUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The ResolveReasonUpdate completion delegate is built once and cached.
            If (Me.ResolveReasonUpdateOperationCompleted Is Nothing) Then
                Me.ResolveReasonUpdateOperationCompleted = AddressOf Me.OnResolveReasonUpdateOperationCompleted
            End If
            ' The data set is serialized when the request is sent, so edits made to dsChanges
            ' after this call may or may not be included.
            Me.InvokeAsync("ResolveReasonUpdate", New Object() {dsChanges, strDealerCode}, Me.ResolveReasonUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnResolveReasonUpdateOperationCompleted(ByVal arg As Object)
            ' The reply is dropped when ResolveReasonUpdateCompleted has no subscriber.
            If (Not (Me.ResolveReasonUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result, error, cancellation and user state pass to the subscriber through
                ' the typed arguments.
                RaiseEvent ResolveReasonUpdateCompleted(Me, New ResolveReasonUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionStatementMapFieldList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CommissionStatementMapFieldList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Only the dealer code is sent, so the argument array has a single element.
            Dim results() As Object = Me.Invoke("CommissionStatementMapFieldList", New Object() {strDealerCode})
            ' Casts the returned value to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CommissionStatementMapFieldListAsync(ByVal strDealerCode As String)
            ' Sets userState to Nothing and forwards the dealer code.
            Me.CommissionStatementMapFieldListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CommissionStatementMapFieldListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Creates the CommissionStatementMapFieldList completion delegate on first use.
            If (Me.CommissionStatementMapFieldListOperationCompleted Is Nothing) Then
                Me.CommissionStatementMapFieldListOperationCompleted = AddressOf Me.OnCommissionStatementMapFieldListOperationCompleted
            End If
            ' Sends the lone dealer code value as the request body's only parameter.
            Me.InvokeAsync("CommissionStatementMapFieldList", New Object() {strDealerCode}, Me.CommissionStatementMapFieldListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCommissionStatementMapFieldListOperationCompleted(ByVal arg As Object)
            ' No event arguments are built when nothing is subscribed.
            If (Not (Me.CommissionStatementMapFieldListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the framework completion data in the operation's own argument type and
                ' raises CommissionStatementMapFieldListCompleted.
                RaiseEvent CommissionStatementMapFieldListCompleted(Me, New CommissionStatementMapFieldListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionStatementComElementList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CommissionStatementComElementList(ByVal iServiceProvider As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the service provider ID and then the dealer code. The array is matched to the
            ' parameters by position, so that order must be kept.
            Dim results() As Object = Me.Invoke("CommissionStatementComElementList", New Object() {iServiceProvider, strDealerCode})
            ' Element 0 of the response is returned as a DataSet, or Nothing if none came back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CommissionStatementComElementListAsync(ByVal iServiceProvider As Integer, ByVal strDealerCode As String)
            ' Forwards both arguments and sets userState to Nothing, like the other short
            ' overloads.
            Me.CommissionStatementComElementListAsync(iServiceProvider, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
