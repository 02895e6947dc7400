' Client-side SOAP proxy methods on SoapHttpClientProtocol for commission statement lists,
' validation, saving and automatic reconciliation calls on a remote web service. Each operation
' follows one pattern. A synchronous function packs its arguments into an object array in
' parameter order, calls Invoke and casts the first result. An Async overload without userState
' forwards Nothing to the full Async overload, which stores a SendOrPostCallback in a
' per-operation field on first use and then calls InvokeAsync. When the call finishes, the
' framework posts that callback, which wraps the InvokeCompletedEventArgs in an operation-specific
' args object and raises the matching Completed event.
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
        ''' Completion callback for the ComElementList async call; it stays Nothing until the first
        ''' Async call and is then reused by every later call on this client instance.
        ''' </summary>
        Private CommissionStatementComElementListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same lazily filled callback slot, for the ConfigurationList async call.
        ''' </summary>
        Private CommissionStatementConfigurationListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for ReconciliationMarkNotPaid; filled on its first async call.
        ''' </summary>
        Private ReconciliationMarkNotPaidOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for the configuration save async call.
        ''' </summary>
        Private CommissionStatementConfigurationSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for the file validity check async call.
        ''' </summary>
        Private CommissionStatementCheckFileValidityOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for the configuration name validation async call.
        ''' </summary>
        Private CommissionStatementConfigurationNameValidationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for the reference validation async call.
        ''' </summary>
        Private CommissionStatementReferenceValidationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for AutoCommissionReconciliationSave.
        ''' </summary>
        Private AutoCommissionReconciliationSaveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for the LogicInDAL reconciliation variant, which carries the most results
        ''' back through its completed event.
        ''' </summary>
        Private AutoCommissionReconciliationSave_LogicInDALOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Overloads Sub CommissionStatementComElementListAsync(ByVal iServiceProvider As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Building the delegate once and keeping it in the field means repeated async calls
            ' share one callback object instead of allocating a new one each time.
            If (Me.CommissionStatementComElementListOperationCompleted Is Nothing) Then
                Me.CommissionStatementComElementListOperationCompleted = AddressOf Me.OnCommissionStatementComElementListOperationCompleted
            End If
            ' InvokeAsync returns at once. The argument array must list values in this method's
            ' parameter order, because the proxy maps them by position onto the SOAP request.
            ' userState travels unchanged to the completed event so a handler can tell overlapping
            ' calls apart.
            Me.InvokeAsync("CommissionStatementComElementList", New Object() {iServiceProvider, strDealerCode}, Me.CommissionStatementComElementListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the framework posts completion, on the synchronization context captured when
        ''' InvokeAsync started, for example the UI thread when one was current.
        ''' </summary>
        Private Sub OnCommissionStatementComElementListOperationCompleted(ByVal arg As Object)
            ' The name ending in CompletedEvent is the hidden delegate field Visual Basic creates
            ' for the event. Testing it for Nothing skips building event args when nobody has
            ' subscribed, so the outcome of an unobserved call, including any error, is simply
            ' dropped.
            If (Not (Me.CommissionStatementComElementListCompletedEvent) Is Nothing) Then
                ' arg is the InvokeCompletedEventArgs that the framework hands to this callback,
                ' so the cast matches what InvokeAsync produced.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error and Cancelled are passed through unchecked. On a failed or
                ' cancelled call, Error or Cancelled is set, and a handler has to test them before
                ' it relies on any result.
                RaiseEvent CommissionStatementComElementListCompleted(Me, New CommissionStatementComElementListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionStatementConfigurationList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CommissionStatementConfigurationList(ByVal CommissionStatementConfigurationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks until the response arrives and throws on a SOAP fault or transport
            ' failure. On success, results holds the return value at index 0.
            Dim results() As Object = Me.Invoke("CommissionStatementConfigurationList", New Object() {CommissionStatementConfigurationID, strDealerCode})
            ' If the service sends back no DataSet, CType yields Nothing, so callers must allow
            ' for an empty reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CommissionStatementConfigurationListAsync(ByVal CommissionStatementConfigurationID As Integer, ByVal strDealerCode As String)
            ' Passing Nothing as userState means handlers cannot tell this call from others
            ' started through the same overload.
            Me.CommissionStatementConfigurationListAsync(CommissionStatementConfigurationID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CommissionStatementConfigurationListAsync(ByVal CommissionStatementConfigurationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The first async list call stores the handler, and later ones reuse it.
            If (Me.CommissionStatementConfigurationListOperationCompleted Is Nothing) Then
                Me.CommissionStatementConfigurationListOperationCompleted = AddressOf Me.OnCommissionStatementConfigurationListOperationCompleted
            End If
            ' The ID and dealer code are sent in the same order as the synchronous function sends
            ' them.
            Me.InvokeAsync("CommissionStatementConfigurationList", New Object() {CommissionStatementConfigurationID, strDealerCode}, Me.CommissionStatementConfigurationListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the configuration list; it follows the same subscriber check as the
        ''' other handlers.
        ''' </summary>
        Private Sub OnCommissionStatementConfigurationListOperationCompleted(ByVal arg As Object)
            ' With no handler attached to the Completed event, the fetched DataSet is discarded.
            If (Not (Me.CommissionStatementConfigurationListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args object receives the raw Results array; the DataSet sits at
                ' Results(0).
                RaiseEvent CommissionStatementConfigurationListCompleted(Me, New CommissionStatementConfigurationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ReconciliationMarkNotPaid", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReconciliationMarkNotPaid(ByVal iConnectionIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String) As Object
            ' The whole iConnectionIDs array goes out in one request, not one call per ID.
            Dim results() As Object = Me.Invoke("ReconciliationMarkNotPaid", New Object() {iConnectionIDs, iCurrentEmployeeID, iServiceProviderID, strDealerCode})
            ' The reply is returned untyped as Object, whatever the serializer produced for it, so
            ' callers must cast it themselves.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReconciliationMarkNotPaidAsync(ByVal iConnectionIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String)
            ' Convenience overload; it forwards a Nothing userState.
            Me.ReconciliationMarkNotPaidAsync(iConnectionIDs, iCurrentEmployeeID, iServiceProviderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReconciliationMarkNotPaidAsync(ByVal iConnectionIDs() As Integer, ByVal iCurrentEmployeeID As Integer, ByVal iServiceProviderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy setup of the shared completion delegate for this operation.
            If (Me.ReconciliationMarkNotPaidOperationCompleted Is Nothing) Then
                Me.ReconciliationMarkNotPaidOperationCompleted = AddressOf Me.OnReconciliationMarkNotPaidOperationCompleted
            End If
            ' The array is sent as a single parameter alongside the employee, provider and dealer
            ' values.
            Me.InvokeAsync("ReconciliationMarkNotPaid", New Object() {iConnectionIDs, iCurrentEmployeeID, iServiceProviderID, strDealerCode}, Me.ReconciliationMarkNotPaidOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ReconciliationMarkNotPaidCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnReconciliationMarkNotPaidOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReconciliationMarkNotPaidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled come straight from the framework and are not inspected here.
                RaiseEvent ReconciliationMarkNotPaidCompleted(Me, New ReconciliationMarkNotPaidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionStatementConfigurationSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CommissionStatementConfigurationSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' dsChanges is serialized with its current contents. The DataSet that comes back is a
            ' new deserialized object, not dsChanges updated in place.
            Dim results() As Object = Me.Invoke("CommissionStatementConfigurationSave", New Object() {dsChanges, strDealerCode})
            ' Callers that keep using dsChanges after saving will not see values the service
            ' changed unless they switch to the returned DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CommissionStatementConfigurationSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with Nothing as userState.
            Me.CommissionStatementConfigurationSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CommissionStatementConfigurationSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The save completion delegate is created on first use.
            If (Me.CommissionStatementConfigurationSaveOperationCompleted Is Nothing) Then
                Me.CommissionStatementConfigurationSaveOperationCompleted = AddressOf Me.OnCommissionStatementConfigurationSaveOperationCompleted
            End If
            ' Queues the save. The caller's code continues before the service has stored anything.
            Me.InvokeAsync("CommissionStatementConfigurationSave", New Object() {dsChanges, strDealerCode}, Me.CommissionStatementConfigurationSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the framework completion into the save's Completed event.
        ''' </summary>
        Private Sub OnCommissionStatementConfigurationSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.CommissionStatementConfigurationSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed save shows up only through Error in these args; nothing is thrown on
                ' this path.
                RaiseEvent CommissionStatementConfigurationSaveCompleted(Me, New CommissionStatementConfigurationSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionStatementCheckFileValidity", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CommissionStatementCheckFileValidity(ByVal ds As System.Data.DataSet, ByVal iServiceProvider As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String) As Boolean
            ' The two Date values are serialized with the DataSet, provider and dealer code, in
            ' parameter order.
            Dim results() As Object = Me.Invoke("CommissionStatementCheckFileValidity", New Object() {ds, iServiceProvider, FromDate, ToDate, strDealerCode})
            ' CType turns a missing result into False, so the caller cannot tell an invalid file
            ' from an empty reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CommissionStatementCheckFileValidityAsync(ByVal ds As System.Data.DataSet, ByVal iServiceProvider As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.CommissionStatementCheckFileValidityAsync(ds, iServiceProvider, FromDate, ToDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CommissionStatementCheckFileValidityAsync(ByVal ds As System.Data.DataSet, ByVal iServiceProvider As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            ' The validity-check callback is assigned once and reused.
            If (Me.CommissionStatementCheckFileValidityOperationCompleted Is Nothing) Then
                Me.CommissionStatementCheckFileValidityOperationCompleted = AddressOf Me.OnCommissionStatementCheckFileValidityOperationCompleted
            End If
            ' FromDate and ToDate are passed exactly as given. No check here ensures that FromDate
            ' comes before ToDate.
            Me.InvokeAsync("CommissionStatementCheckFileValidity", New Object() {ds, iServiceProvider, FromDate, ToDate, strDealerCode}, Me.CommissionStatementCheckFileValidityOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Posted back when the validity check ends.
        ''' </summary>
        Private Sub OnCommissionStatementCheckFileValidityOperationCompleted(ByVal arg As Object)
            If (Not (Me.CommissionStatementCheckFileValidityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean verdict stays inside Results until the typed args read it.
                RaiseEvent CommissionStatementCheckFileValidityCompleted(Me, New CommissionStatementCheckFileValidityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionStatementConfigurationNameValidatio" & _ 
            "n", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CommissionStatementConfigurationNameValidation(ByVal ConfigName As String, ByVal ConfigID As Integer, ByVal ServiceProviderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The operation name string must stay the same as the one in the method attribute
            ' above, since Invoke looks the method up by this name.
            Dim results() As Object = Me.Invoke("CommissionStatementConfigurationNameValidation", New Object() {ConfigName, ConfigID, ServiceProviderID, strDealerCode})
            ' A name check that gets no DataSet back yields Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CommissionStatementConfigurationNameValidationAsync(ByVal ConfigName As String, ByVal ConfigID As Integer, ByVal ServiceProviderID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.CommissionStatementConfigurationNameValidationAsync(ConfigName, ConfigID, ServiceProviderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CommissionStatementConfigurationNameValidationAsync(ByVal ConfigName As String, ByVal ConfigID As Integer, ByVal ServiceProviderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The name validation callback is filled on its first use.
            If (Me.CommissionStatementConfigurationNameValidationOperationCompleted Is Nothing) Then
                Me.CommissionStatementConfigurationNameValidationOperationCompleted = AddressOf Me.OnCommissionStatementConfigurationNameValidationOperationCompleted
            End If
            ' ConfigID is sent with the name so the service can take the configuration being
            ' edited into account.
            Me.InvokeAsync("CommissionStatementConfigurationNameValidation", New Object() {ConfigName, ConfigID, ServiceProviderID, strDealerCode}, Me.CommissionStatementConfigurationNameValidationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for name validation.
        ''' </summary>
        Private Sub OnCommissionStatementConfigurationNameValidationOperationCompleted(ByVal arg As Object)
            If (Not (Me.CommissionStatementConfigurationNameValidationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Any result, error or cancellation is handed to subscribers unchanged.
                RaiseEvent CommissionStatementConfigurationNameValidationCompleted(Me, New CommissionStatementConfigurationNameValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CommissionStatementReferenceValidation", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CommissionStatementReferenceValidation(ByVal sReference As String, ByVal ServiceProviderID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The reference string, provider ID and dealer code are sent in that order.
            Dim results() As Object = Me.Invoke("CommissionStatementReferenceValidation", New Object() {sReference, ServiceProviderID, strDealerCode})
            ' Returns Nothing when no DataSet comes back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CommissionStatementReferenceValidationAsync(ByVal sReference As String, ByVal ServiceProviderID As Integer, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.CommissionStatementReferenceValidationAsync(sReference, ServiceProviderID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CommissionStatementReferenceValidationAsync(ByVal sReference As String, ByVal ServiceProviderID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The reference validation callback is set once per client instance.
            If (Me.CommissionStatementReferenceValidationOperationCompleted Is Nothing) Then
                Me.CommissionStatementReferenceValidationOperationCompleted = AddressOf Me.OnCommissionStatementReferenceValidationOperationCompleted
            End If
            ' Queues the reference check without blocking the caller.
            Me.InvokeAsync("CommissionStatementReferenceValidation", New Object() {sReference, ServiceProviderID, strDealerCode}, Me.CommissionStatementReferenceValidationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the reference check completes.
        ''' </summary>
        Private Sub OnCommissionStatementReferenceValidationOperationCompleted(ByVal arg As Object)
            If (Not (Me.CommissionStatementReferenceValidationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the framework result in the reference-validation event args.
                RaiseEvent CommissionStatementReferenceValidationCompleted(Me, New CommissionStatementReferenceValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AutoCommissionReconciliationSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AutoCommissionReconciliationSave(ByVal dsConnectionComponentCommission As System.Data.DataSet, ByVal dsPayment As System.Data.DataSet, ByVal strDealerCode As String) As Boolean
            ' Both DataSets go out whole in a single request with the dealer code.
            Dim results() As Object = Me.Invoke("AutoCommissionReconciliationSave", New Object() {dsConnectionComponentCommission, dsPayment, strDealerCode})
            ' A reply with no Boolean becomes False, the same value a reported failure would give.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AutoCommissionReconciliationSaveAsync(ByVal dsConnectionComponentCommission As System.Data.DataSet, ByVal dsPayment As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with a Nothing userState.
            Me.AutoCommissionReconciliationSaveAsync(dsConnectionComponentCommission, dsPayment, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AutoCommissionReconciliationSaveAsync(ByVal dsConnectionComponentCommission As System.Data.DataSet, ByVal dsPayment As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is set up lazily, like the other operations.
            If (Me.AutoCommissionReconciliationSaveOperationCompleted Is Nothing) Then
                Me.AutoCommissionReconciliationSaveOperationCompleted = AddressOf Me.OnAutoCommissionReconciliationSaveOperationCompleted
            End If
            ' The caller's DataSets are serialized when the request is built, so later edits to
            ' them do not reach the service.
            Me.InvokeAsync("AutoCommissionReconciliationSave", New Object() {dsConnectionComponentCommission, dsPayment, strDealerCode}, Me.AutoCommissionReconciliationSaveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the automatic reconciliation save.
        ''' </summary>
        Private Sub OnAutoCommissionReconciliationSaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.AutoCommissionReconciliationSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean outcome travels in Results(0) of the raised args.
                RaiseEvent AutoCommissionReconciliationSaveCompleted(Me, New AutoCommissionReconciliationSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/AutoCommissionReconciliationSave_LogicInDAL", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AutoCommissionReconciliationSave_LogicInDAL(ByVal mdsConfiguration As System.Data.DataSet, ByVal mdsMain As System.Data.DataSet, ByVal mdsLookup As System.Data.DataSet, ByRef mdsCommissionStatement As System.Data.DataSet, ByVal miMapFieldCommissionID As Integer, ByVal miMapFieldIMEIID As Integer, ByVal miMapFieldPhoneNumberID As Integer, ByVal miMapFieldCommissionTypeID As Integer, ByVal miMapFieldAgreementNumberID As Integer, ByVal miMapFieldDateID As Integer, ByVal miMapFieldTariffID As Integer, ByVal miMapFieldPaymentReasonID As Integer, ByVal miMapFieldCommentID As Integer, ByVal miMapFieldUserNameID As Integer, ByVal sSelectedNetworks As String, ByVal strDealerCode As String, ByRef mdsReconciliationSearch As System.Data.DataSet, ByRef mdsConnectionElementPaymentDetail As System.Data.DataSet, ByRef mdsConnectionCommissionPayment As System.Data.DataSet, ByRef dCommissionDueForPeriod As Decimal, ByVal bIsClawback As Boolean, ByVal miPhoneNoLength As Integer, ByVal bIsPhoneNoStartwithZero As Boolean) As Boolean
            ' The ByRef DataSets and the decimal are sent with their current contents as inputs
            ' too. Their positions in this array must follow the parameter list, because the
            ' request is built by position.
            Dim results() As Object = Me.Invoke("AutoCommissionReconciliationSave_LogicInDAL", New Object() {mdsConfiguration, mdsMain, mdsLookup, mdsCommissionStatement, miMapFieldCommissionID, miMapFieldIMEIID, miMapFieldPhoneNumberID, miMapFieldCommissionTypeID, miMapFieldAgreementNumberID, miMapFieldDateID, miMapFieldTariffID, miMapFieldPaymentReasonID, miMapFieldCommentID, miMapFieldUserNameID, sSelectedNetworks, strDealerCode, mdsReconciliationSearch, mdsConnectionElementPaymentDetail, mdsConnectionCommissionPayment, dCommissionDueForPeriod, bIsClawback, miPhoneNoLength, bIsPhoneNoStartwithZero})
            ' results has six entries. Index 0 is the Boolean return, and 1 to 5 are the ByRef
            ' parameters in declaration order. mdsCommissionStatement is the fourth parameter but
            ' the first ByRef one, so it is read from index 1.
            mdsCommissionStatement = CType(results(1),System.Data.DataSet)
            ' mdsReconciliationSearch is the second ByRef parameter, so it is read from index 2.
            mdsReconciliationSearch = CType(results(2),System.Data.DataSet)
            ' The third ByRef parameter is at index 3.
            mdsConnectionElementPaymentDetail = CType(results(3),System.Data.DataSet)
            ' The fourth ByRef parameter is at index 4.
            mdsConnectionCommissionPayment = CType(results(4),System.Data.DataSet)
            ' The decimal is the fifth ByRef parameter, at index 5. CType gives 0 if the service
            ' sends no value.
            dCommissionDueForPeriod = CType(results(5),Decimal)
            ' The return value is read last. If a cast above throws, the earlier ByRef variables
            ' have already been overwritten and the later ones have not.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AutoCommissionReconciliationSave_LogicInDALAsync(ByVal mdsConfiguration As System.Data.DataSet, ByVal mdsMain As System.Data.DataSet, ByVal mdsLookup As System.Data.DataSet, ByVal mdsCommissionStatement As System.Data.DataSet, ByVal miMapFieldCommissionID As Integer, ByVal miMapFieldIMEIID As Integer, ByVal miMapFieldPhoneNumberID As Integer, ByVal miMapFieldCommissionTypeID As Integer, ByVal miMapFieldAgreementNumberID As Integer, ByVal miMapFieldDateID As Integer, ByVal miMapFieldTariffID As Integer, ByVal miMapFieldPaymentReasonID As Integer, ByVal miMapFieldCommentID As Integer, ByVal miMapFieldUserNameID As Integer, ByVal sSelectedNetworks As String, ByVal strDealerCode As String, ByVal mdsReconciliationSearch As System.Data.DataSet, ByVal mdsConnectionElementPaymentDetail As System.Data.DataSet, ByVal mdsConnectionCommissionPayment As System.Data.DataSet, ByVal dCommissionDueForPeriod As Decimal, ByVal bIsClawback As Boolean, ByVal miPhoneNoLength As Integer, ByVal bIsPhoneNoStartwithZero As Boolean)
            ' These parameters are ByVal, so the updated DataSets and decimal are never written
            ' back into the caller's variables. They can reach the caller only through the
            ' completed event's Results.
            Me.AutoCommissionReconciliationSave_LogicInDALAsync(mdsConfiguration, mdsMain, mdsLookup, mdsCommissionStatement, miMapFieldCommissionID, miMapFieldIMEIID, miMapFieldPhoneNumberID, miMapFieldCommissionTypeID, miMapFieldAgreementNumberID, miMapFieldDateID, miMapFieldTariffID, miMapFieldPaymentReasonID, miMapFieldCommentID, miMapFieldUserNameID, sSelectedNetworks, strDealerCode, mdsReconciliationSearch, mdsConnectionElementPaymentDetail, mdsConnectionCommissionPayment, dCommissionDueForPeriod, bIsClawback, miPhoneNoLength, bIsPhoneNoStartwithZero, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AutoCommissionReconciliationSave_LogicInDALAsync(ByVal mdsConfiguration As System.Data.DataSet, ByVal mdsMain As System.Data.DataSet, ByVal mdsLookup As System.Data.DataSet, ByVal mdsCommissionStatement As System.Data.DataSet, ByVal miMapFieldCommissionID As Integer, ByVal miMapFieldIMEIID As Integer, ByVal miMapFieldPhoneNumberID As Integer, ByVal miMapFieldCommissionTypeID As Integer, ByVal miMapFieldAgreementNumberID As Integer, ByVal miMapFieldDateID As Integer, ByVal miMapFieldTariffID As Integer, ByVal miMapFieldPaymentReasonID As Integer, ByVal miMapFieldCommentID As Integer, ByVal miMapFieldUserNameID As Integer, ByVal sSelectedNetworks As String, ByVal strDealerCode As String, ByVal mdsReconciliationSearch As System.Data.DataSet, ByVal mdsConnectionElementPaymentDetail As System.Data.DataSet, ByVal mdsConnectionCommissionPayment As System.Data.DataSet, ByVal dCommissionDueForPeriod As Decimal, ByVal bIsClawback As Boolean, ByVal miPhoneNoLength As Integer, ByVal bIsPhoneNoStartwithZero As Boolean, ByVal userState As Object)
            ' The LogicInDAL completion delegate is assigned on the first async call.
            If (Me.AutoCommissionReconciliationSave_LogicInDALOperationCompleted Is Nothing) Then
                Me.AutoCommissionReconciliationSave_LogicInDALOperationCompleted = AddressOf Me.OnAutoCommissionReconciliationSave_LogicInDALOperationCompleted
            End If
            ' Sends the same 23 values, in the same order, as the synchronous function, so that
            ' both paths build the same request.
            Me.InvokeAsync("AutoCommissionReconciliationSave_LogicInDAL", New Object() {mdsConfiguration, mdsMain, mdsLookup, mdsCommissionStatement, miMapFieldCommissionID, miMapFieldIMEIID, miMapFieldPhoneNumberID, miMapFieldCommissionTypeID, miMapFieldAgreementNumberID, miMapFieldDateID, miMapFieldTariffID, miMapFieldPaymentReasonID, miMapFieldCommentID, miMapFieldUserNameID, sSelectedNetworks, strDealerCode, mdsReconciliationSearch, mdsConnectionElementPaymentDetail, mdsConnectionCommissionPayment, dCommissionDueForPeriod, bIsClawback, miPhoneNoLength, bIsPhoneNoStartwithZero}, Me.AutoCommissionReconciliationSave_LogicInDALOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Posted back when the LogicInDAL reconciliation call ends.
        ''' </summary>
        Private Sub OnAutoCommissionReconciliationSave_LogicInDALOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the five returned output values are lost on the async path,
            ' because nothing else receives them.
            If (Not (Me.AutoCommissionReconciliationSave_LogicInDALCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results keeps the same six-entry layout as the synchronous call: the Boolean at
                ' 0, then the four DataSets and the decimal at 1 to 5.
                RaiseEvent AutoCommissionReconciliationSave_LogicInDALCompleted(Me, New AutoCommissionReconciliationSave_LogicInDALCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
