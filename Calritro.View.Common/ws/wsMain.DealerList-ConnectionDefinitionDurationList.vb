' Calls a remote SOAP service's lookup operations for dealers, suppliers, insurance status,
' currency denominations, discrepancies, trackable formats and connection settings, each of which
' returns a DataSet. Every operation has a blocking form that passes the operation name and a
' positional argument array to the base class Invoke and casts the first returned value, plus
' asynchronous forms that start InvokeAsync and hand control back later. On the asynchronous path,
' the starter stores a completion delegate in a per-operation field the first time it runs, the
' library calls that delegate when the response arrives, and a private handler turns the library's
' InvokeCompletedEventArgs into the matching public Completed event. The overloads without
' userState forward to the ones with it, so each operation goes through one delegate field and one
' handler. Option Strict Off lets implicit narrowing conversions compile here, although the result
' casts are written out with CType.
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
        ''' Starts ListDealerUserNameExists without blocking the caller. DealerID, UserName and
        ''' strDealerCode go into the argument array in that order, matching the operation's
        ''' parameter order. userState is handed back untouched as the completion event's UserState,
        ''' so a caller can match a response to its request.
        ''' </summary>
        Public Overloads Sub ListDealerUserNameExistsAsync(ByVal DealerID As Integer, ByVal UserName As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' The completion delegate is built only on the first asynchronous call and kept in the
            ' field. Later calls reuse that same instance rather than allocating a new delegate
            ' each time.
            If (Me.ListDealerUserNameExistsOperationCompleted Is Nothing) Then
                Me.ListDealerUserNameExistsOperationCompleted = AddressOf Me.OnListDealerUserNameExistsOperationCompleted
            End If
            ' InvokeAsync returns at once. When the response or a fault arrives, the library calls
            ' the stored delegate through the synchronization context captured at this point, so
            ' the completion event normally fires on the thread that started the call, such as a
            ' UI thread.
            Me.InvokeAsync("ListDealerUserNameExists", New Object() {DealerID, UserName, strDealerCode}, Me.ListDealerUserNameExistsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion data typed as Object, because the stored delegate has the
        ''' SendOrPostCallback shape that InvokeAsync expects.
        ''' </summary>
        Private Sub OnListDealerUserNameExistsOperationCompleted(ByVal arg As Object)
            ' ListDealerUserNameExistsCompletedEvent is the hidden delegate field that Visual
            ' Basic keeps behind the event. When nothing is subscribed, no event arguments are
            ' built and the server's answer is silently dropped.
            If (Not (Me.ListDealerUserNameExistsCompletedEvent) Is Nothing) Then
                ' The cast assumes arg is the InvokeCompletedEventArgs object that InvokeAsync
                ' posts. Any other object would raise InvalidCastException here, inside the
                ' completion callback rather than in the caller's code.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the decoded return values, Error carries the exception for a
                ' failed call, and Cancelled reports whether the call was stopped. Subscribers
                ' should look at Error and Cancelled before relying on any result.
                RaiseEvent ListDealerUserNameExistsCompleted(Me, New ListDealerUserNameExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute sets the SOAP action header and the namespaces of the request and response
        ''' wrapper elements. With the Wrapped parameter style, each argument is written as a child
        ''' element named after its Visual Basic parameter, so renaming strDealerCode would change
        ''' the message the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks until the reply arrives. It reports failures by throwing, for example
            ' a SoapException for a server fault or a WebException for a transport error, rather
            ' than by returning. The name string must equal this function's name, because the
            ' library looks up the method's serialization metadata by that name.
            Dim results() As Object = Me.Invoke("DealerList", New Object() {strDealerCode})
            ' Element 0 of the result array is the operation's return value. If the response
            ' carries no value, CType yields Nothing, so callers have to handle a null DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. Completion events for overlapping calls started through
        ''' this overload therefore cannot be told apart by their UserState.
        ''' </summary>
        Public Overloads Sub DealerListAsync(ByVal strDealerCode As String)
            Me.DealerListAsync(strDealerCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same start-then-notify flow as the other asynchronous starters. Here the single
        ''' dealer code becomes a one-element argument array.
        ''' </summary>
        Public Overloads Sub DealerListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' Only the first DealerList request assigns the callback. Every later request shares
            ' it.
            If (Me.DealerListOperationCompleted Is Nothing) Then
                Me.DealerListOperationCompleted = AddressOf Me.OnDealerListOperationCompleted
            End If
            ' The library uses userState to tell pending calls apart, for example when cancelling
            ' one. Callers who run several DealerList requests at once should give each a distinct
            ' state object.
            Me.InvokeAsync("DealerList", New Object() {strDealerCode}, Me.DealerListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished DealerList request, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub OnDealerListOperationCompleted(ByVal arg As Object)
            ' With no DealerListCompleted subscribers, the returned DataSet is never read or
            ' passed on.
            If (Not (Me.DealerListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments expose the same four values the library supplied, so error
                ' and cancellation information reaches subscribers along with the result.
                RaiseEvent DealerListCompleted(Me, New DealerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends three values. For example, DealerSupplierInfo("A", 12, "B") builds the array {"A",
        ''' 12, "B"}, and each entry is serialized under the parameter name at the same position.
        ''' The array order must therefore follow the signature.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerSupplierInfo", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerSupplierInfo(ByVal SearchingDealerCode As String, ByVal SupplierID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' SupplierID is boxed as an Integer into the Object array. It is written to the
            ' request as an integer element, not as text.
            Dim results() As Object = Me.Invoke("DealerSupplierInfo", New Object() {SearchingDealerCode, SupplierID, strDealerCode})
            ' The cast is unchecked against the array length. The library supplies one return slot
            ' for a function with a single return value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a null state, so all DealerSupplierInfo results from this overload arrive
        ''' with UserState set to Nothing.
        ''' </summary>
        Public Overloads Sub DealerSupplierInfoAsync(ByVal SearchingDealerCode As String, ByVal SupplierID As Integer, ByVal strDealerCode As String)
            Me.DealerSupplierInfoAsync(SearchingDealerCode, SupplierID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DealerSupplierInfoAsync(ByVal SearchingDealerCode As String, ByVal SupplierID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The handler reference is assigned lazily. Calling this overload repeatedly never
            ' replaces it.
            If (Me.DealerSupplierInfoOperationCompleted Is Nothing) Then
                Me.DealerSupplierInfoOperationCompleted = AddressOf Me.OnDealerSupplierInfoOperationCompleted
            End If
            ' The argument order here must stay identical to the blocking form, because both map
            ' array positions to the same parameter names.
            Me.InvokeAsync("DealerSupplierInfo", New Object() {SearchingDealerCode, SupplierID, strDealerCode}, Me.DealerSupplierInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealerSupplierInfoOperationCompleted(ByVal arg As Object)
            ' The guard reads the event's backing field directly, which avoids building event
            ' arguments when no handler is attached.
            If (Not (Me.DealerSupplierInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured when the request started, so handlers running on
                ' a UI thread can touch controls directly.
                RaiseEvent DealerSupplierInfoCompleted(Me, New DealerSupplierInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two string arguments are sent in the order SearchingDealerCode, then strDealerCode.
        ''' Swapping the variables at a call site still compiles, because both are strings, but it
        ''' would send the values under each other's element names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DealerInfo", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DealerInfo(ByVal SearchingDealerCode As String, ByVal strDealerCode As String) As System.Data.DataSet
            ' Any server fault is thrown from this line to the caller. Nothing is caught or
            ' retried.
            Dim results() As Object = Me.Invoke("DealerInfo", New Object() {SearchingDealerCode, strDealerCode})
            ' Returns the deserialized DataSet as it came from the response, or Nothing when the
            ' response holds no value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand for the overload that takes userState, with the state left as Nothing.
        ''' </summary>
        Public Overloads Sub DealerInfoAsync(ByVal SearchingDealerCode As String, ByVal strDealerCode As String)
            Me.DealerInfoAsync(SearchingDealerCode, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DealerInfoAsync(ByVal SearchingDealerCode As String, ByVal strDealerCode As String, ByVal userState As Object)
            ' Ensures the DealerInfo callback exists before the asynchronous request is queued,
            ' since InvokeAsync is handed the field's current value.
            If (Me.DealerInfoOperationCompleted Is Nothing) Then
                Me.DealerInfoOperationCompleted = AddressOf Me.OnDealerInfoOperationCompleted
            End If
            ' A failure surfaces later through the completion event's Error property, not as an
            ' exception from this call.
            Me.InvokeAsync("DealerInfo", New Object() {SearchingDealerCode, strDealerCode}, Me.DealerInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnDealerInfoOperationCompleted(ByVal arg As Object)
            ' No subscriber, no event: the finished request is simply ignored.
            If (Not (Me.DealerInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the library's results in DealerInfoCompletedEventArgs so subscribers
                ' receive the operation-specific arguments type.
                RaiseEvent DealerInfoCompleted(Me, New DealerInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ID is sent as an integer element named ID, together with strDealerCode. The element
        ''' names come from these parameter names, so they must match what the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/InsuranceStatusList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsuranceStatusList(ByVal ID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocks the calling thread for the full network round trip. The asynchronous
            ' overloads avoid this.
            Dim results() As Object = Me.Invoke("InsuranceStatusList", New Object() {ID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Delegates to the userState overload with Nothing as the state.
        ''' </summary>
        Public Overloads Sub InsuranceStatusListAsync(ByVal ID As Integer, ByVal strDealerCode As String)
            Me.InsuranceStatusListAsync(ID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub InsuranceStatusListAsync(ByVal ID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The lazy assignment keeps one InsuranceStatusList callback for the lifetime of this
            ' proxy instance.
            If (Me.InsuranceStatusListOperationCompleted Is Nothing) Then
                Me.InsuranceStatusListOperationCompleted = AddressOf Me.OnInsuranceStatusListOperationCompleted
            End If
            ' The ID and dealer code are boxed into the argument array in signature order before
            ' the request is queued.
            Me.InvokeAsync("InsuranceStatusList", New Object() {ID, strDealerCode}, Me.InsuranceStatusListOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsuranceStatusListOperationCompleted(ByVal arg As Object)
            ' Skips event creation entirely when no handler is attached.
            If (Not (Me.InsuranceStatusListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsuranceStatusListCompleted(Me, New InsuranceStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the dealer code. The request wrapper element therefore has a single child.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CurrencyDenominationList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CurrencyDenominationList(ByVal strDealerCode As String) As System.Data.DataSet
            ' Same blocking call pattern, with a one-element argument array.
            Dim results() As Object = Me.Invoke("CurrencyDenominationList", New Object() {strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts CurrencyDenominationList asynchronously without caller state.
        ''' </summary>
        Public Overloads Sub CurrencyDenominationListAsync(ByVal strDealerCode As String)
            Me.CurrencyDenominationListAsync(strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub CurrencyDenominationListAsync(ByVal strDealerCode As String, ByVal userState As Object)
            ' The delegate field is checked on every call, but it is assigned only once.
            If (Me.CurrencyDenominationListOperationCompleted Is Nothing) Then
                Me.CurrencyDenominationListOperationCompleted = AddressOf Me.OnCurrencyDenominationListOperationCompleted
            End If
            ' The request is queued with the shared callback, and the caller's state travels with
            ' it to the completion event.
            Me.InvokeAsync("CurrencyDenominationList", New Object() {strDealerCode}, Me.CurrencyDenominationListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCurrencyDenominationListOperationCompleted(ByVal arg As Object)
            ' An unsubscribed event means the currency DataSet is dropped.
            If (Not (Me.CurrencyDenominationListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CurrencyDenominationListCompleted(Me, New CurrencyDenominationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The ID is sent before the dealer code. Reordering the parameters would also require
        ''' reordering the argument array below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscrepancyResolveTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DiscrepancyResolveTypeList(ByVal DiscrepancyResolveTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The array order mirrors the signature: DiscrepancyResolveTypeID at index 0,
            ' strDealerCode at index 1.
            Dim results() As Object = Me.Invoke("DiscrepancyResolveTypeList", New Object() {DiscrepancyResolveTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub DiscrepancyResolveTypeListAsync(ByVal DiscrepancyResolveTypeID As Integer, ByVal strDealerCode As String)
            Me.DiscrepancyResolveTypeListAsync(DiscrepancyResolveTypeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DiscrepancyResolveTypeListAsync(ByVal DiscrepancyResolveTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is assigned lazily and reused by later calls.
            If (Me.DiscrepancyResolveTypeListOperationCompleted Is Nothing) Then
                Me.DiscrepancyResolveTypeListOperationCompleted = AddressOf Me.OnDiscrepancyResolveTypeListOperationCompleted
            End If
            ' Control returns immediately; the result arrives through
            ' DiscrepancyResolveTypeListCompleted.
            Me.InvokeAsync("DiscrepancyResolveTypeList", New Object() {DiscrepancyResolveTypeID, strDealerCode}, Me.DiscrepancyResolveTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnDiscrepancyResolveTypeListOperationCompleted(ByVal arg As Object)
            ' The event's backing delegate is tested before any event arguments are allocated.
            If (Not (Me.DiscrepancyResolveTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DiscrepancyResolveTypeListCompleted(Me, New DiscrepancyResolveTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two parameters: an integer ID, then the dealer code, each serialized under its own
        ''' parameter name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscrepancyTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DiscrepancyTypeList(ByVal DiscrepancyTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' A SOAP fault from the server is thrown here to the caller.
            Dim results() As Object = Me.Invoke("DiscrepancyTypeList", New Object() {DiscrepancyTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand overload with no caller state.
        ''' </summary>
        Public Overloads Sub DiscrepancyTypeListAsync(ByVal DiscrepancyTypeID As Integer, ByVal strDealerCode As String)
            Me.DiscrepancyTypeListAsync(DiscrepancyTypeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DiscrepancyTypeListAsync(ByVal DiscrepancyTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The lazy assignment is not synchronized, so two threads starting the first call
            ' together could each assign a delegate. Both delegates point to the same handler.
            If (Me.DiscrepancyTypeListOperationCompleted Is Nothing) Then
                Me.DiscrepancyTypeListOperationCompleted = AddressOf Me.OnDiscrepancyTypeListOperationCompleted
            End If
            ' Queues DiscrepancyTypeList with the shared callback and the caller's state.
            Me.InvokeAsync("DiscrepancyTypeList", New Object() {DiscrepancyTypeID, strDealerCode}, Me.DiscrepancyTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnDiscrepancyTypeListOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when there are no subscribers.
            If (Not (Me.DiscrepancyTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DiscrepancyTypeListCompleted(Me, New DiscrepancyTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends DiscrepancySourceID and then strDealerCode. The wrapped style names each element
        ''' after its parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/DiscrepancySourceList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DiscrepancySourceList(ByVal DiscrepancySourceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The blocking call returns an array whose first slot holds the DataSet.
            Dim results() As Object = Me.Invoke("DiscrepancySourceList", New Object() {DiscrepancySourceID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the state object.
        ''' </summary>
        Public Overloads Sub DiscrepancySourceListAsync(ByVal DiscrepancySourceID As Integer, ByVal strDealerCode As String)
            Me.DiscrepancySourceListAsync(DiscrepancySourceID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub DiscrepancySourceListAsync(ByVal DiscrepancySourceID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback field is set on first use only.
            If (Me.DiscrepancySourceListOperationCompleted Is Nothing) Then
                Me.DiscrepancySourceListOperationCompleted = AddressOf Me.OnDiscrepancySourceListOperationCompleted
            End If
            ' Any failure is reported through the event's Error property rather than thrown from
            ' this call.
            Me.InvokeAsync("DiscrepancySourceList", New Object() {DiscrepancySourceID, strDealerCode}, Me.DiscrepancySourceListOperationCompleted, userState)
        End Sub
        
        Private Sub OnDiscrepancySourceListOperationCompleted(ByVal arg As Object)
            ' The hidden backing field is checked before event arguments are built.
            If (Not (Me.DiscrepancySourceListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DiscrepancySourceListCompleted(Me, New DiscrepancySourceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the format type ID and then the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/TrackableFormatTypeList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrackableFormatTypeList(ByVal TrackableFormatTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Positional array, in signature order.
            Dim results() As Object = Me.Invoke("TrackableFormatTypeList", New Object() {TrackableFormatTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts TrackableFormatTypeList asynchronously with no caller state.
        ''' </summary>
        Public Overloads Sub TrackableFormatTypeListAsync(ByVal TrackableFormatTypeID As Integer, ByVal strDealerCode As String)
            Me.TrackableFormatTypeListAsync(TrackableFormatTypeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub TrackableFormatTypeListAsync(ByVal TrackableFormatTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily creates the completion delegate for this operation.
            If (Me.TrackableFormatTypeListOperationCompleted Is Nothing) Then
                Me.TrackableFormatTypeListOperationCompleted = AddressOf Me.OnTrackableFormatTypeListOperationCompleted
            End If
            ' The request is queued and this method returns without waiting.
            Me.InvokeAsync("TrackableFormatTypeList", New Object() {TrackableFormatTypeID, strDealerCode}, Me.TrackableFormatTypeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnTrackableFormatTypeListOperationCompleted(ByVal arg As Object)
            ' When nobody is subscribed, the finished result is discarded.
            If (Not (Me.TrackableFormatTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TrackableFormatTypeListCompleted(Me, New TrackableFormatTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The three arguments map to three child elements in this order: ConnectionDurationID,
        ''' GlobalConnectionDurationID, strDealerCode.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDurationList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDurationList(ByVal ConnectionDurationID As Integer, ByVal GlobalConnectionDurationID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' For example, ConnectionDurationList(5, 9, "B") sends {5, 9, "B"}. Swapping the two
            ' integers at a call site still compiles but sends each value under the other's
            ' element name.
            Dim results() As Object = Me.Invoke("ConnectionDurationList", New Object() {ConnectionDurationID, GlobalConnectionDurationID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all three values unchanged and adds Nothing as the state.
        ''' </summary>
        Public Overloads Sub ConnectionDurationListAsync(ByVal ConnectionDurationID As Integer, ByVal GlobalConnectionDurationID As Integer, ByVal strDealerCode As String)
            Me.ConnectionDurationListAsync(ConnectionDurationID, GlobalConnectionDurationID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ConnectionDurationListAsync(ByVal ConnectionDurationID As Integer, ByVal GlobalConnectionDurationID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is assigned once per proxy instance.
            If (Me.ConnectionDurationListOperationCompleted Is Nothing) Then
                Me.ConnectionDurationListOperationCompleted = AddressOf Me.OnConnectionDurationListOperationCompleted
            End If
            ' The same three-element array as the blocking form, plus the callback and the
            ' caller's state.
            Me.InvokeAsync("ConnectionDurationList", New Object() {ConnectionDurationID, GlobalConnectionDurationID, strDealerCode}, Me.ConnectionDurationListOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectionDurationListOperationCompleted(ByVal arg As Object)
            ' Without subscribers, no ConnectionDurationListCompleted event is raised.
            If (Not (Me.ConnectionDurationListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionDurationListCompleted(Me, New ConnectionDurationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like ConnectionDurationList, this takes two integer IDs before the dealer code, and
        ''' their order in the array must not change.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionCategoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionCategoryList(ByVal ConnectionCategoryID As Integer, ByVal ConnectionCategoryGlobalID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Blocks until the server replies or throws.
            Dim results() As Object = Me.Invoke("ConnectionCategoryList", New Object() {ConnectionCategoryID, ConnectionCategoryGlobalID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shorthand overload passing Nothing as userState.
        ''' </summary>
        Public Overloads Sub ConnectionCategoryListAsync(ByVal ConnectionCategoryID As Integer, ByVal ConnectionCategoryGlobalID As Integer, ByVal strDealerCode As String)
            Me.ConnectionCategoryListAsync(ConnectionCategoryID, ConnectionCategoryGlobalID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub ConnectionCategoryListAsync(ByVal ConnectionCategoryID As Integer, ByVal ConnectionCategoryGlobalID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazily stores the completion delegate for ConnectionCategoryList.
            If (Me.ConnectionCategoryListOperationCompleted Is Nothing) Then
                Me.ConnectionCategoryListOperationCompleted = AddressOf Me.OnConnectionCategoryListOperationCompleted
            End If
            ' The arguments are queued in signature order along with the caller's state.
            Me.InvokeAsync("ConnectionCategoryList", New Object() {ConnectionCategoryID, ConnectionCategoryGlobalID, strDealerCode}, Me.ConnectionCategoryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnConnectionCategoryListOperationCompleted(ByVal arg As Object)
            ' The handler does nothing if no event subscriber exists.
            If (Not (Me.ConnectionCategoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionCategoryListCompleted(Me, New ConnectionCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends InfoTypeID and then the dealer code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SupplierInfoGlobalToLocalMap", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplierInfoGlobalToLocalMap(ByVal InfoTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The result array's first slot carries the returned DataSet.
            Dim results() As Object = Me.Invoke("SupplierInfoGlobalToLocalMap", New Object() {InfoTypeID, strDealerCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the state.
        ''' </summary>
        Public Overloads Sub SupplierInfoGlobalToLocalMapAsync(ByVal InfoTypeID As Integer, ByVal strDealerCode As String)
            Me.SupplierInfoGlobalToLocalMapAsync(InfoTypeID, strDealerCode, Nothing)
        End Sub
        
        Public Overloads Sub SupplierInfoGlobalToLocalMapAsync(ByVal InfoTypeID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created on the first asynchronous call only.
            If (Me.SupplierInfoGlobalToLocalMapOperationCompleted Is Nothing) Then
                Me.SupplierInfoGlobalToLocalMapOperationCompleted = AddressOf Me.OnSupplierInfoGlobalToLocalMapOperationCompleted
            End If
            ' Returns at once; the result arrives through SupplierInfoGlobalToLocalMapCompleted.
            Me.InvokeAsync("SupplierInfoGlobalToLocalMap", New Object() {InfoTypeID, strDealerCode}, Me.SupplierInfoGlobalToLocalMapOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupplierInfoGlobalToLocalMapOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when there are no handlers.
            If (Not (Me.SupplierInfoGlobalToLocalMapCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupplierInfoGlobalToLocalMapCompleted(Me, New SupplierInfoGlobalToLocalMapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three values are sent as child elements named ConnectionDefinitionDurationID,
        ''' ConnectionDefinitionID and strDealerCode, in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ConnectionDefinitionDurationList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionDefinitionDurationList(ByVal ConnectionDefinitionDurationID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The array order must track the signature so each value is serialized under the right
            ' element name.
            Dim results() As Object = Me.Invoke("ConnectionDefinitionDurationList", New Object() {ConnectionDefinitionDurationID, ConnectionDefinitionID, strDealerCode})
            ' Returns the DataSet from slot 0, or Nothing if the response carries none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload that takes userState, passing Nothing, so completions started
        ''' this way report Nothing as their UserState.
        ''' </summary>
        Public Overloads Sub ConnectionDefinitionDurationListAsync(ByVal ConnectionDefinitionDurationID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal strDealerCode As String)
            Me.ConnectionDefinitionDurationListAsync(ConnectionDefinitionDurationID, ConnectionDefinitionID, strDealerCode, Nothing)
        End Sub
        
    End Class
    
End Namespace
