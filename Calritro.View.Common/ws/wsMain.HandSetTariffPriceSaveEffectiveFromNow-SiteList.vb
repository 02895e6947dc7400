' Client-side SOAP proxy methods on wsMain that forward calls to remote web-service operations
' over HTTP through the inherited SoapHttpClientProtocol plumbing. Each operation has a blocking
' function that calls Invoke and casts the first result slot, and a pair of Async subs that start
' InvokeAsync and later raise a matching Completed event. On the async path, each operation keeps
' one callback delegate in a field, created on first use, which routes the finished call to a
' private handler that wraps the outcome in an operation-specific EventArgs. The operation name
' passed as a string must match the name of the attributed method, because the base class looks up
' the SOAP metadata by that name.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandSetTariffPriceSaveEffectiveFromNow", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandSetTariffPriceSaveEffectiveFromNow(ByVal dsChanges As DataSet, ByVal strDealerCode As String) As Object
            ' Invoke serializes the array elements in order as the wrapped request elements, so
            ' the array must list dsChanges then strDealerCode exactly as the method declares
            ' them; the base class finds the SOAP action and namespaces through the method named
            ' by the string.
            Dim results() As Object = Me.Invoke("HandSetTariffPriceSaveEffectiveFromNow", New Object() {dsChanges, strDealerCode})
            ' The result is returned uncast, so callers get whatever object the XML serializer
            ' produced for the response element and must convert it themselves; there are no ByRef
            ' parameters, so slot 0 is the only slot.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HandSetTariffPriceSaveEffectiveFromNowAsync(ByVal dsChanges As DataSet, ByVal strDealerCode As String)
            ' Passing Nothing as userState means this call cannot be picked out later by
            ' CancelAsync or told apart in the Completed event from other calls that also passed
            ' Nothing.
            Me.HandSetTariffPriceSaveEffectiveFromNowAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HandSetTariffPriceSaveEffectiveFromNowAsync(ByVal dsChanges As DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate is built only on the first async call of this operation and reused
            ' afterwards, so every concurrent call of this operation shares one callback and is
            ' told apart only by its userState.
            If (Me.HandSetTariffPriceSaveEffectiveFromNowOperationCompleted Is Nothing) Then
                Me.HandSetTariffPriceSaveEffectiveFromNowOperationCompleted = AddressOf Me.OnHandSetTariffPriceSaveEffectiveFromNowOperationCompleted
            End If
            ' InvokeAsync returns at once; the callback is later posted through the
            ' synchronization context captured at this call, so a caller on a UI thread receives
            ' the event back on that thread.
            Me.InvokeAsync("HandSetTariffPriceSaveEffectiveFromNow", New Object() {dsChanges, strDealerCode}, Me.HandSetTariffPriceSaveEffectiveFromNowOperationCompleted, userState)
        End Sub
        
        Private Sub OnHandSetTariffPriceSaveEffectiveFromNowOperationCompleted(ByVal arg As Object)
            ' VB gives Is higher precedence than Not, so this reads Not (field Is Nothing);
            ' XCompletedEvent is the hidden backing field of the event, which is Nothing until a
            ' handler is attached, so with no subscribers the result is dropped.
            If (Not (Me.HandSetTariffPriceSaveEffectiveFromNowCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands its callback an InvokeCompletedEventArgs, so this cast
                ' holds for calls started from this class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel alongside Results, so subscribers must check them
                ' before using the result; userState comes back unchanged to match the event to
                ' its call.
                RaiseEvent HandSetTariffPriceSaveEffectiveFromNowCompleted(Me, New HandSetTariffPriceSaveEffectiveFromNowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandSetTariffCashBackList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandSetTariffCashBackList(ByVal iHandSetID As Integer, ByVal iTarrifID As Integer, ByVal dtEffectiveDate As Date, ByVal bFuture As Integer, ByVal bCheckExistance As Integer, ByVal strDealerCode As String) As DataSet
            ' Six values in declared order: for example, (12, 3, date, 1, 0, "D1") becomes {12, 3,
            ' date, 1, 0, "D1"}, and swapping iHandSetID and iTarrifID would send each value under
            ' the other's element name. The two flag parameters are Integers, so any integer value
            ' is sent unchanged, not only 0 or 1.
            Dim results() As Object = Me.Invoke("HandSetTariffCashBackList", New Object() {iHandSetID, iTarrifID, dtEffectiveDate, bFuture, bCheckExistance, strDealerCode})
            ' CType fails with an exception if the response holds something other than a DataSet;
            ' a Nothing slot passes through as Nothing, so callers should allow for a missing
            ' DataSet.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HandSetTariffCashBackListAsync(ByVal iHandSetID As Integer, ByVal iTarrifID As Integer, ByVal dtEffectiveDate As Date, ByVal bFuture As Integer, ByVal bCheckExistance As Integer, ByVal strDealerCode As String)
            ' Delegates to the full overload with Nothing as the state object, so all
            ' two-argument-free callers of this operation share the same Nothing state.
            Me.HandSetTariffCashBackListAsync(iHandSetID, iTarrifID, dtEffectiveDate, bFuture, bCheckExistance, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HandSetTariffCashBackListAsync(ByVal iHandSetID As Integer, ByVal iTarrifID As Integer, ByVal dtEffectiveDate As Date, ByVal bFuture As Integer, ByVal bCheckExistance As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy setup of the shared completion delegate for cash-back list calls; later calls
            ' find it set and skip straight to InvokeAsync.
            If (Me.HandSetTariffCashBackListOperationCompleted Is Nothing) Then
                Me.HandSetTariffCashBackListOperationCompleted = AddressOf Me.OnHandSetTariffCashBackListOperationCompleted
            End If
            ' The argument array here must mirror the order used by the blocking
            ' HandSetTariffCashBackList, since both go through the same SOAP method description.
            Me.InvokeAsync("HandSetTariffCashBackList", New Object() {iHandSetID, iTarrifID, dtEffectiveDate, bFuture, bCheckExistance, strDealerCode}, Me.HandSetTariffCashBackListOperationCompleted, userState)
        End Sub
        
        Private Sub OnHandSetTariffCashBackListOperationCompleted(ByVal arg As Object)
            ' Skips building the EventArgs when nobody listens to
            ' HandSetTariffCashBackListCompleted, so a finished call with no handler has no
            ' visible effect, even when it failed.
            If (Not (Me.HandSetTariffCashBackListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet result stays inside invokeArgs.Results until a subscriber reads it
                ' through the event arguments.
                RaiseEvent HandSetTariffCashBackListCompleted(Me, New HandSetTariffCashBackListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandSetTariffCashBackSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandSetTariffCashBackSave(ByVal dsChanges As DataSet, ByVal strDealerCode As String) As Object
            ' Sends the changed DataSet as-is; the proxy does not filter rows to only the changed
            ' ones, so the caller decides what the set contains before calling.
            Dim results() As Object = Me.Invoke("HandSetTariffCashBackSave", New Object() {dsChanges, strDealerCode})
            ' Like the other save calls returning Object, the response is passed back without
            ' conversion.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HandSetTariffCashBackSaveAsync(ByVal dsChanges As DataSet, ByVal strDealerCode As String)
            ' The overload without a state object forwards Nothing, which CancelAsync cannot
            ' target apart from other Nothing-state calls.
            Me.HandSetTariffCashBackSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HandSetTariffCashBackSaveAsync(ByVal dsChanges As DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback field for cash-back saves is created once per proxy instance; a new
            ' wsMain instance starts with it empty again.
            If (Me.HandSetTariffCashBackSaveOperationCompleted Is Nothing) Then
                Me.HandSetTariffCashBackSaveOperationCompleted = AddressOf Me.OnHandSetTariffCashBackSaveOperationCompleted
            End If
            ' Uses the same two-element argument order as the blocking save: the DataSet first,
            ' the dealer code second.
            Me.InvokeAsync("HandSetTariffCashBackSave", New Object() {dsChanges, strDealerCode}, Me.HandSetTariffCashBackSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnHandSetTariffCashBackSaveOperationCompleted(ByVal arg As Object)
            ' The Completed event for cash-back saves is raised only when a handler is attached at
            ' the moment the call finishes, not when it started.
            If (Not (Me.HandSetTariffCashBackSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Error property carries any SOAP fault or transport failure from the
                ' background call, which would have been thrown directly in the blocking version.
                RaiseEvent HandSetTariffCashBackSaveCompleted(Me, New HandSetTariffCashBackSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandsetTariffCommissionList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandsetTariffCommissionList(ByVal iHandSetID As Integer, ByVal iTarrifID As Integer, ByVal iServiceProviderID As Integer, ByVal dtEffectiveDate As Date, ByVal bFuture As Integer, ByVal bCheckExistance As Integer, ByVal strDealerCode As String) As DataSet
            ' Seven values, with iServiceProviderID inserted third; for example, handset 12,
            ' tariff 3 and provider 7 become {12, 3, 7, date, …}, and dropping or reordering an
            ' element breaks the match with the server's expected sequence.
            Dim results() As Object = Me.Invoke("HandsetTariffCommissionList", New Object() {iHandSetID, iTarrifID, iServiceProviderID, dtEffectiveDate, bFuture, bCheckExistance, strDealerCode})
            ' The response's first slot is cast to DataSet; any other type there causes an
            ' InvalidCastException at this line, in the calling thread.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HandsetTariffCommissionListAsync(ByVal iHandSetID As Integer, ByVal iTarrifID As Integer, ByVal iServiceProviderID As Integer, ByVal dtEffectiveDate As Date, ByVal bFuture As Integer, ByVal bCheckExistance As Integer, ByVal strDealerCode As String)
            ' Forwards all seven arguments unchanged and adds Nothing as the eighth, the state
            ' object.
            Me.HandsetTariffCommissionListAsync(iHandSetID, iTarrifID, iServiceProviderID, dtEffectiveDate, bFuture, bCheckExistance, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HandsetTariffCommissionListAsync(ByVal iHandSetID As Integer, ByVal iTarrifID As Integer, ByVal iServiceProviderID As Integer, ByVal dtEffectiveDate As Date, ByVal bFuture As Integer, ByVal bCheckExistance As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The shared delegate for commission-list calls is set on first use and kept for every
            ' later async call on this instance.
            If (Me.HandsetTariffCommissionListOperationCompleted Is Nothing) Then
                Me.HandsetTariffCommissionListOperationCompleted = AddressOf Me.OnHandsetTariffCommissionListOperationCompleted
            End If
            ' The argument array must match the one in HandsetTariffCommissionList element for
            ' element; a change in one place only would make the async and blocking calls send
            ' different requests.
            Me.InvokeAsync("HandsetTariffCommissionList", New Object() {iHandSetID, iTarrifID, iServiceProviderID, dtEffectiveDate, bFuture, bCheckExistance, strDealerCode}, Me.HandsetTariffCommissionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnHandsetTariffCommissionListOperationCompleted(ByVal arg As Object)
            ' Handlers attached after the call finishes never see this result, because the check
            ' happens only once, when the completion arrives.
            If (Not (Me.HandsetTariffCommissionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw completion into HandsetTariffCommissionListCompletedEventArgs so
                ' subscribers get a typed view of the returned DataSet.
                RaiseEvent HandsetTariffCommissionListCompleted(Me, New HandsetTariffCommissionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandSetTariffCommissionSaveForSynchroniz"& _ 
            "ing", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandSetTariffCommissionSaveForSynchronizing(ByVal dsChanges As DataSet, ByVal strDealerCode As String) As Object
            ' The operation string is one unbroken name even though the SOAP action in the
            ' attribute is split across two source lines with a line continuation; both name the
            ' same synchronizing operation.
            Dim results() As Object = Me.Invoke("HandSetTariffCommissionSaveForSynchronizing", New Object() {dsChanges, strDealerCode})
            ' Returned without a cast, so the caller's conversion decides what shapes of reply are
            ' accepted.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HandSetTariffCommissionSaveForSynchronizingAsync(ByVal dsChanges As DataSet, ByVal strDealerCode As String)
            ' Passes Nothing for the state object; results of separate Nothing-state calls can
            ' only be told apart by their content.
            Me.HandSetTariffCommissionSaveForSynchronizingAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HandSetTariffCommissionSaveForSynchronizingAsync(ByVal dsChanges As DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.HandSetTariffCommissionSaveForSynchronizingOperationCompleted Is Nothing) Then
                Me.HandSetTariffCommissionSaveForSynchronizingOperationCompleted = AddressOf Me.OnHandSetTariffCommissionSaveForSynchronizingOperationCompleted
            End If
            ' The callback field set just above must already hold the delegate here, otherwise
            ' InvokeAsync would have no route back to
            ' OnHandSetTariffCommissionSaveForSynchronizingOperationCompleted.
            Me.InvokeAsync("HandSetTariffCommissionSaveForSynchronizing", New Object() {dsChanges, strDealerCode}, Me.HandSetTariffCommissionSaveForSynchronizingOperationCompleted, userState)
        End Sub
        
        Private Sub OnHandSetTariffCommissionSaveForSynchronizingOperationCompleted(ByVal arg As Object)
            ' Checks the hidden event field, not a flag, so detaching the last handler turns the
            ' raise off again.
            If (Not (Me.HandSetTariffCommissionSaveForSynchronizingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is true only when CancelAsync was called with this call's userState
                ' before the reply arrived.
                RaiseEvent HandSetTariffCommissionSaveForSynchronizingCompleted(Me, New HandSetTariffCommissionSaveForSynchronizingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandSetTariffCommissionSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandSetTariffCommissionSave(ByVal dsChanges As DataSet, ByVal bNewSupplier As Boolean, ByVal strDealerCode As String) As Object
            ' bNewSupplier is the only Boolean argument in these operations and is serialized as
            ' an XML boolean; the order dsChanges, bNewSupplier, strDealerCode must be kept.
            Dim results() As Object = Me.Invoke("HandSetTariffCommissionSave", New Object() {dsChanges, bNewSupplier, strDealerCode})
            ' The save result comes back as a plain Object for the caller to interpret.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HandSetTariffCommissionSaveAsync(ByVal dsChanges As DataSet, ByVal bNewSupplier As Boolean, ByVal strDealerCode As String)
            ' Adds Nothing as the state object and keeps the other three arguments in the same
            ' order.
            Me.HandSetTariffCommissionSaveAsync(dsChanges, bNewSupplier, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HandSetTariffCommissionSaveAsync(ByVal dsChanges As DataSet, ByVal bNewSupplier As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.HandSetTariffCommissionSaveOperationCompleted Is Nothing) Then
                Me.HandSetTariffCommissionSaveOperationCompleted = AddressOf Me.OnHandSetTariffCommissionSaveOperationCompleted
            End If
            ' Sends the same three-element array as the blocking HandSetTariffCommissionSave, so
            ' both paths reach the server with identical requests.
            Me.InvokeAsync("HandSetTariffCommissionSave", New Object() {dsChanges, bNewSupplier, strDealerCode}, Me.HandSetTariffCommissionSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnHandSetTariffCommissionSaveOperationCompleted(ByVal arg As Object)
            ' No subscriber means the completion is discarded, including any Error it carries.
            If (Not (Me.HandSetTariffCommissionSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed EventArgs is built fresh for every completed call, so subscribers
                ' never share one args object between calls.
                RaiseEvent HandSetTariffCommissionSaveCompleted(Me, New HandSetTariffCommissionSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/HandSetTariffCommissionDelete", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandSetTariffCommissionDelete(ByVal iHandSetID As Integer, ByVal iTariffID As Integer, ByVal iServiceProviderID As Integer, ByVal iCountryID As Integer, ByVal dtEffectiveDate As Date, ByVal strDealerCode As String) As Boolean
            ' Six values, with iCountryID fourth, between the provider and the date; for example,
            ' (12, 3, 7, 44, date, "D1") maps one to one onto the declared parameters.
            Dim results() As Object = Me.Invoke("HandSetTariffCommissionDelete", New Object() {iHandSetID, iTariffID, iServiceProviderID, iCountryID, dtEffectiveDate, strDealerCode})
            ' The Boolean conversion follows VB rules, and a Nothing slot converts to False, so an
            ' empty reply cannot be told apart from an explicit False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HandSetTariffCommissionDeleteAsync(ByVal iHandSetID As Integer, ByVal iTariffID As Integer, ByVal iServiceProviderID As Integer, ByVal iCountryID As Integer, ByVal dtEffectiveDate As Date, ByVal strDealerCode As String)
            ' Forwards all six keys unchanged, with Nothing as the state object.
            Me.HandSetTariffCommissionDeleteAsync(iHandSetID, iTariffID, iServiceProviderID, iCountryID, dtEffectiveDate, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HandSetTariffCommissionDeleteAsync(ByVal iHandSetID As Integer, ByVal iTariffID As Integer, ByVal iServiceProviderID As Integer, ByVal iCountryID As Integer, ByVal dtEffectiveDate As Date, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.HandSetTariffCommissionDeleteOperationCompleted Is Nothing) Then
                Me.HandSetTariffCommissionDeleteOperationCompleted = AddressOf Me.OnHandSetTariffCommissionDeleteOperationCompleted
            End If
            ' The key values must be in the same order as in the blocking
            ' HandSetTariffCommissionDelete for the async delete to target the same row.
            Me.InvokeAsync("HandSetTariffCommissionDelete", New Object() {iHandSetID, iTariffID, iServiceProviderID, iCountryID, dtEffectiveDate, strDealerCode}, Me.HandSetTariffCommissionDeleteOperationCompleted, userState)
        End Sub
        
        Private Sub OnHandSetTariffCommissionDeleteOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached to
            ' HandSetTariffCommissionDeleteCompleted.
            If (Not (Me.HandSetTariffCommissionDeleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the Boolean inside Results without the CType step that the
                ' blocking call applies.
                RaiseEvent HandSetTariffCommissionDeleteCompleted(Me, New HandSetTariffCommissionDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TitleList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TitleList(ByVal iTitleID As Integer, ByVal strDealerCode As String) As DataSet
            ' Two values: the title key first, then the dealer code, as in the other list lookups
            ' by one ID.
            Dim results() As Object = Me.Invoke("TitleList", New Object() {iTitleID, strDealerCode})
            ' Cast to DataSet; an empty result set still arrives as a DataSet, while an absent one
            ' arrives as Nothing.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TitleListAsync(ByVal iTitleID As Integer, ByVal strDealerCode As String)
            ' Starts the async title lookup with no state object.
            Me.TitleListAsync(iTitleID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TitleListAsync(ByVal iTitleID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TitleListOperationCompleted Is Nothing) Then
                Me.TitleListOperationCompleted = AddressOf Me.OnTitleListOperationCompleted
            End If
            ' InvokeAsync reuses the lazily stored TitleListOperationCompleted delegate for every
            ' title lookup on this instance.
            Me.InvokeAsync("TitleList", New Object() {iTitleID, strDealerCode}, Me.TitleListOperationCompleted, userState)
        End Sub
        
        Private Sub OnTitleListOperationCompleted(ByVal arg As Object)
            ' Without a TitleListCompleted subscriber, the finished lookup is dropped here.
            If (Not (Me.TitleListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The title DataSet, any error and the cancel flag all reach the subscriber
                ' through TitleListCompletedEventArgs.
                RaiseEvent TitleListCompleted(Me, New TitleListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TitleSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TitleSave(ByVal dsChanges As DataSet, ByVal strDealerCode As String) As DataSet
            ' Unlike the save calls that return Object, this save is cast to a DataSet below, so
            ' the server must reply with a DataSet-shaped element.
            Dim results() As Object = Me.Invoke("TitleSave", New Object() {dsChanges, strDealerCode})
            ' A reply that is not a DataSet makes this cast throw in the caller, after the server
            ' has already handled the save.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TitleSaveAsync(ByVal dsChanges As DataSet, ByVal strDealerCode As String)
            ' Forwards the DataSet and dealer code with Nothing as the state object.
            Me.TitleSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TitleSaveAsync(ByVal dsChanges As DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.TitleSaveOperationCompleted Is Nothing) Then
                Me.TitleSaveOperationCompleted = AddressOf Me.OnTitleSaveOperationCompleted
            End If
            ' Keeps the same argument order as TitleSave, so the async and blocking saves send the
            ' same request.
            Me.InvokeAsync("TitleSave", New Object() {dsChanges, strDealerCode}, Me.TitleSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnTitleSaveOperationCompleted(ByVal arg As Object)
            ' TitleSaveCompleted must have a handler attached when the reply arrives, or the
            ' returned DataSet is lost.
            If (Not (Me.TitleSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The state object passed to TitleSaveAsync comes back here unchanged, so callers
                ' can match the reply to the save that produced it.
                RaiseEvent TitleSaveCompleted(Me, New TitleSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteCategoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteCategoryList(ByVal strDealerCode As String) As DataSet
            ' The only operation here with a single argument: the array holds just the dealer
            ' code.
            Dim results() As Object = Me.Invoke("SiteCategoryList", New Object() {strDealerCode})
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SiteCategoryListAsync(ByVal strDealerCode As String)
            ' Starts the site-category lookup with Nothing as the state object.
            Me.SiteCategoryListAsync(strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SiteCategoryListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SiteCategoryListOperationCompleted Is Nothing) Then
                Me.SiteCategoryListOperationCompleted = AddressOf Me.OnSiteCategoryListOperationCompleted
            End If
            ' The one-element array must match the blocking SiteCategoryList exactly.
            Me.InvokeAsync("SiteCategoryList", New Object() {strDealerCode}, Me.SiteCategoryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteCategoryListOperationCompleted(ByVal arg As Object)
            ' Handlers attached to SiteCategoryListCompleted decide whether this completion has
            ' any effect.
            If (Not (Me.SiteCategoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw completion on as a typed SiteCategoryListCompletedEventArgs.
                RaiseEvent SiteCategoryListCompleted(Me, New SiteCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteCategorySave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteCategorySave(ByVal dsChanges As DataSet, ByVal strDealerCode As String) As DataSet
            ' Sends the changed categories and receives a DataSet back, cast below the same way as
            ' in TitleSave.
            Dim results() As Object = Me.Invoke("SiteCategorySave", New Object() {dsChanges, strDealerCode})
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SiteCategorySaveAsync(ByVal dsChanges As DataSet, ByVal strDealerCode As String)
            ' Uses the overload with a state object, passing Nothing.
            Me.SiteCategorySaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SiteCategorySaveAsync(ByVal dsChanges As DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.SiteCategorySaveOperationCompleted Is Nothing) Then
                Me.SiteCategorySaveOperationCompleted = AddressOf Me.OnSiteCategorySaveOperationCompleted
            End If
            ' As with the other async calls, the callback field must be set before this line so
            ' the completion can be routed.
            Me.InvokeAsync("SiteCategorySave", New Object() {dsChanges, strDealerCode}, Me.SiteCategorySaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteCategorySaveOperationCompleted(ByVal arg As Object)
            ' The completion for category saves is raised only to handlers present at the time the
            ' reply arrives.
            If (Not (Me.SiteCategorySaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get the returned DataSet together with Error and Cancelled and must
                ' check the flags first.
                RaiseEvent SiteCategorySaveCompleted(Me, New SiteCategorySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ActiveSiteList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ActiveSiteList(ByVal iSiteID As Integer, ByVal strDealerCode As String) As DataSet
            ' Same two-value shape as SiteList below; the operation string alone decides which
            ' remote method is reached, so the two must not be swapped.
            Dim results() As Object = Me.Invoke("ActiveSiteList", New Object() {iSiteID, strDealerCode})
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ActiveSiteListAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String)
            ' Forwards the site ID and dealer code with Nothing as the state object.
            Me.ActiveSiteListAsync(iSiteID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ActiveSiteListAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            If (Me.ActiveSiteListOperationCompleted Is Nothing) Then
                Me.ActiveSiteListOperationCompleted = AddressOf Me.OnActiveSiteListOperationCompleted
            End If
            ' Reuses the ActiveSiteList delegate stored on first use for every later call on this
            ' instance.
            Me.InvokeAsync("ActiveSiteList", New Object() {iSiteID, strDealerCode}, Me.ActiveSiteListOperationCompleted, userState)
        End Sub
        
        Private Sub OnActiveSiteListOperationCompleted(ByVal arg As Object)
            ' ActiveSiteListCompleted must have a handler attached, or the reply is dropped.
            If (Not (Me.ActiveSiteListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed ActiveSiteListCompletedEventArgs carries the DataSet, the error, the
                ' cancel flag and the caller's state object.
                RaiseEvent ActiveSiteListCompleted(Me, New ActiveSiteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SiteList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteList(ByVal iSiteID As Integer, ByVal strDealerCode As String) As DataSet
            ' Two values, the site key then the dealer code, sent under the SiteList operation
            ' name so the base class picks that method's SOAP description.
            Dim results() As Object = Me.Invoke("SiteList", New Object() {iSiteID, strDealerCode})
            ' The cast throws if the reply is not a DataSet, and passes Nothing through as
            ' Nothing.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SiteListAsync(ByVal iSiteID As Integer, ByVal strDealerCode As String)
            ' Forwards to the overload that takes a state object, passing Nothing, so this call
            ' cannot be targeted on its own by CancelAsync.
            Me.SiteListAsync(iSiteID, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
