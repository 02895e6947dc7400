' Wraps a set of remote SOAP operations as typed methods on the client proxy, one group per
' operation: a blocking call, an asynchronous starter with and without caller state, and a private
' completion handler. The blocking call hands the operation name and an argument array to the base
' Invoke, which serialises the request, waits for the reply and returns the reply values as an
' array whose first element is cast to the declared return type. The asynchronous starter creates
' its completion callback on first use, keeps it in a per-operation field and passes it to
' InvokeAsync. When the reply arrives, the handler wraps the outcome in an event-args object and
' raises the matching Completed event only if a handler is attached. Every operation sends a
' dealer code string after its other arguments.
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
        Public Overloads Sub SaveCommunicationHistoryAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created on the first asynchronous save and reused by later calls;
            ' the field is shared by all SaveCommunicationHistory requests made through this proxy
            ' instance.
            If (Me.SaveCommunicationHistoryOperationCompleted Is Nothing) Then
                ' Binding to the private handler lets the proxy turn the untyped completion object
                ' from the base class into the typed event raised below.
                Me.SaveCommunicationHistoryOperationCompleted = AddressOf Me.OnSaveCommunicationHistoryOperationCompleted
            End If
            ' The base class finds the SaveCommunicationHistory method on this class by this name
            ' string and pairs the array values with its parameters by position, so the order must
            ' match its signature. userState travels untouched to the completion args and is also
            ' the key CancelAsync accepts.
            Me.InvokeAsync("SaveCommunicationHistory", New Object() {dsChanges, strDealerCode}, Me.SaveCommunicationHistoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class reports the end of the request, posted through the
        ''' synchronization context captured when InvokeAsync was called. In a UI application the
        ''' event therefore arrives on the thread that started the call.
        ''' </summary>
        Private Sub OnSaveCommunicationHistoryOperationCompleted(ByVal arg As Object)
            ' SaveCommunicationHistoryCompletedEvent is the backing delegate the compiler creates
            ' for the event. With no handler attached it is Nothing, and the reply, including any
            ' error, is dropped without notice.
            If (Not (Me.SaveCommunicationHistoryCompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs to this callback typed as Object,
                ' so it is cast back before its parts are read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and the caller state are forwarded together. A failed
                ' or cancelled call still raises the event, with Error set or Cancelled True, so
                ' handlers must check those before using the result.
                RaiseEvent SaveCommunicationHistoryCompleted(Me, New SaveCommunicationHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductImportList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductImportList(ByVal iProductStatusID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Invoke blocks until the reply arrives. On failure it throws instead of returning: a
            ' SOAP fault comes back as SoapException and a transport problem as WebException.
            Dim results() As Object = Me.Invoke("ProductImportList", New Object() {iProductStatusID, strDealerCode})
            ' Element 0 holds the operation's return value. If the reply carries no DataSet, the
            ' cast yields Nothing, so callers must allow for a missing result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductImportListAsync(ByVal iProductStatusID As Integer, ByVal strDealerCode As String)
            ' With Nothing as user state, this request cannot be told apart by state from another
            ' ProductImportList call still pending on this proxy, and it cannot be cancelled
            ' selectively by state.
            Me.ProductImportListAsync(iProductStatusID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductImportListAsync(ByVal iProductStatusID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Each operation has its own callback field, so completions of different operations
            ' never share a handler.
            If (Me.ProductImportListOperationCompleted Is Nothing) Then
                ' Created once per proxy instance and kept for its lifetime, so repeated calls
                ' don't allocate a new delegate each time.
                Me.ProductImportListOperationCompleted = AddressOf Me.OnProductImportListOperationCompleted
            End If
            ' Returns at once. The status ID and dealer code are sent on a background request, and
            ' the outcome reaches the caller only through ProductImportListCompleted.
            Me.InvokeAsync("ProductImportList", New Object() {iProductStatusID, strDealerCode}, Me.ProductImportListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Follows the same steps as the other completion handlers here; only the event and the
        ''' args type differ, so any change to how completion is reported must be repeated in each
        ''' handler.
        ''' </summary>
        Private Sub OnProductImportListOperationCompleted(ByVal arg As Object)
            ' The test reads the event's backing field directly, which is the only way to check
            ' for subscribers to a VB event from inside the class.
            If (Not (Me.ProductImportListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The new args object receives the whole Results array; the returned DataSet is
                ' its first element.
                RaiseEvent ProductImportListCompleted(Me, New ProductImportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProductImportSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProductImportSave(ByVal dsProductImport As System.Data.DataSet, ByVal boolIsNewProductEntry As Boolean, ByVal strDealerCode As String) As Boolean
            ' The DataSet is serialised with its schema and rows into the request. It is followed
            ' by the Boolean flag and the dealer code, in the order ProductImportSave declares
            ' them.
            Dim results() As Object = Me.Invoke("ProductImportSave", New Object() {dsProductImport, boolIsNewProductEntry, strDealerCode})
            ' This operation returns a Boolean. CType turns a Nothing first element into False, so
            ' an empty reply reads the same as a False answer from the service.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProductImportSaveAsync(ByVal dsProductImport As System.Data.DataSet, ByVal boolIsNewProductEntry As Boolean, ByVal strDealerCode As String)
            ' The shorter overload exists only to supply Nothing as user state; both overloads end
            ' in the same InvokeAsync call.
            Me.ProductImportSaveAsync(dsProductImport, boolIsNewProductEntry, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProductImportSaveAsync(ByVal dsProductImport As System.Data.DataSet, ByVal boolIsNewProductEntry As Boolean, ByVal strDealerCode As String, ByVal userState As Object)
            ' Checked on every call, so the delegate is built on the first ProductImportSaveAsync
            ' call and reused from then on.
            If (Me.ProductImportSaveOperationCompleted Is Nothing) Then
                Me.ProductImportSaveOperationCompleted = AddressOf Me.OnProductImportSaveOperationCompleted
            End If
            ' The array holds the DataSet reference as it is when this line runs; its contents are
            ' serialised on the background request.
            Me.InvokeAsync("ProductImportSave", New Object() {dsProductImport, boolIsNewProductEntry, strDealerCode}, Me.ProductImportSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductImportSaveOperationCompleted(ByVal arg As Object)
            ' No subscriber means the Boolean outcome of the save is never seen by any caller.
            If (Not (Me.ProductImportSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean result stays boxed inside Results here; the args object passes the
                ' array on as it is.
                RaiseEvent ProductImportSaveCompleted(Me, New ProductImportSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SelectProductImport", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SelectProductImport(ByVal iProductImportID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Takes a single import ID where ProductImportList takes a status ID. The reply is
            ' unpacked the same way: one DataSet in element 0.
            Dim results() As Object = Me.Invoke("SelectProductImport", New Object() {iProductImportID, strDealerCode})
            ' As in the other list calls, the cast succeeds for Nothing and throws
            ' InvalidCastException only if element 0 holds some other type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SelectProductImportAsync(ByVal iProductImportID As Integer, ByVal strDealerCode As String)
            ' Delegates to the three-argument overload so that the callback setup is written in
            ' one place.
            Me.SelectProductImportAsync(iProductImportID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SelectProductImportAsync(ByVal iProductImportID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Same lazy setup as the other operations, kept in this operation's own field.
            If (Me.SelectProductImportOperationCompleted Is Nothing) Then
                Me.SelectProductImportOperationCompleted = AddressOf Me.OnSelectProductImportOperationCompleted
            End If
            ' The operation name string must match the method name exactly. A typo would compile,
            ' but the base class would fail to find the method when this call runs.
            Me.InvokeAsync("SelectProductImport", New Object() {iProductImportID, strDealerCode}, Me.SelectProductImportOperationCompleted, userState)
        End Sub
        
        Private Sub OnSelectProductImportOperationCompleted(ByVal arg As Object)
            ' When the event has no subscriber, the request still runs on the server and only the
            ' notification is skipped.
            If (Not (Me.SelectProductImportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler runs after the request has finished, so Results is final by the time
                ' the event fires.
                RaiseEvent SelectProductImportCompleted(Me, New SelectProductImportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofCategoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProofCategoryList(ByVal ProofCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The ID parameter keeps its name without a type prefix, unlike the dealer code. Only
            ' position in this array matters to the call.
            Dim results() As Object = Me.Invoke("ProofCategoryList", New Object() {ProofCategoryID, strDealerCode})
            ' Returns the deserialised DataSet as a new object on the client; changes made to it
            ' don't reach the service unless it is sent back through a save call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProofCategoryListAsync(ByVal ProofCategoryID As Integer, ByVal strDealerCode As String)
            ' Fire-and-notify form of ProofCategoryList; the caller must subscribe to
            ' ProofCategoryListCompleted before starting it to see the reply.
            Me.ProofCategoryListAsync(ProofCategoryID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProofCategoryListAsync(ByVal ProofCategoryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The field is per proxy instance, so two proxy objects each build their own callback.
            If (Me.ProofCategoryListOperationCompleted Is Nothing) Then
                Me.ProofCategoryListOperationCompleted = AddressOf Me.OnProofCategoryListOperationCompleted
            End If
            ' Starting several ProofCategoryList calls at once is possible, and each raises its
            ' own completion event carrying the userState it was started with.
            Me.InvokeAsync("ProofCategoryList", New Object() {ProofCategoryID, strDealerCode}, Me.ProofCategoryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnProofCategoryListOperationCompleted(ByVal arg As Object)
            ' Handlers attached after the reply arrives are not called for that reply.
            If (Not (Me.ProofCategoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args object is created fresh for each completion, so handlers never see
                ' state left over from an earlier call.
                RaiseEvent ProofCategoryListCompleted(Me, New ProofCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofCategorySave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProofCategorySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Sends the changes DataSet and returns a DataSet instead of a flag. Whatever the
            ' service sends back is deserialised into a separate object, distinct from dsChanges.
            Dim results() As Object = Me.Invoke("ProofCategorySave", New Object() {dsChanges, strDealerCode})
            ' Callers that want to keep working with the reply must use this returned DataSet; the
            ' one passed in is not updated by the call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProofCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Passes Nothing as state; callers that run several saves at once should use the
            ' overload with userState to match replies to requests.
            Me.ProofCategorySaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProofCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Same once-only callback creation as the list operations.
            If (Me.ProofCategorySaveOperationCompleted Is Nothing) Then
                Me.ProofCategorySaveOperationCompleted = AddressOf Me.OnProofCategorySaveOperationCompleted
            End If
            ' The DataSet is serialised on the background request, so changing it between this
            ' call and the completion event risks sending the changed rows.
            Me.InvokeAsync("ProofCategorySave", New Object() {dsChanges, strDealerCode}, Me.ProofCategorySaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnProofCategorySaveOperationCompleted(ByVal arg As Object)
            ' An unobserved failure here leaves the caller unaware that the save did not go
            ' through.
            If (Not (Me.ProofCategorySaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error carries any SOAP fault or transport exception that the synchronous form
                ' would have thrown instead.
                RaiseEvent ProofCategorySaveCompleted(Me, New ProofCategorySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/ProofCategoryListAndProofFieldValues", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProofCategoryListAndProofFieldValues(ByVal ProofCategoryID As Integer, ByVal ProofFieldValueID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Two integer IDs come before the dealer code. Because the array is typed Object,
            ' swapping ProofCategoryID and ProofFieldValueID would still compile and send, with
            ' each value landing in the wrong parameter.
            Dim results() As Object = Me.Invoke("ProofCategoryListAndProofFieldValues", New Object() {ProofCategoryID, ProofFieldValueID, strDealerCode})
            ' A single DataSet comes back, and whatever tables it holds arrive in that one object.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProofCategoryListAndProofFieldValuesAsync(ByVal ProofCategoryID As Integer, ByVal ProofFieldValueID As Integer, ByVal strDealerCode As String)
            ' Passes all three arguments through in the same order, with Nothing added as state.
            Me.ProofCategoryListAndProofFieldValuesAsync(ProofCategoryID, ProofFieldValueID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProofCategoryListAndProofFieldValuesAsync(ByVal ProofCategoryID As Integer, ByVal ProofFieldValueID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The field name follows the operation name, so each of the three-argument and
            ' two-argument operations keeps separate callback state.
            If (Me.ProofCategoryListAndProofFieldValuesOperationCompleted Is Nothing) Then
                Me.ProofCategoryListAndProofFieldValuesOperationCompleted = AddressOf Me.OnProofCategoryListAndProofFieldValuesOperationCompleted
            End If
            ' The array order here must match the synchronous version above, since both go through
            ' the same method lookup by name.
            Me.InvokeAsync("ProofCategoryListAndProofFieldValues", New Object() {ProofCategoryID, ProofFieldValueID, strDealerCode}, Me.ProofCategoryListAndProofFieldValuesOperationCompleted, userState)
        End Sub
        
        Private Sub OnProofCategoryListAndProofFieldValuesOperationCompleted(ByVal arg As Object)
            ' Raised only when subscribed, as with every handler here.
            If (Not (Me.ProofCategoryListAndProofFieldValuesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event name, the args type and the callback field all share the operation
                ' name; renaming one without the others breaks the wiring at compile time.
                RaiseEvent ProofCategoryListAndProofFieldValuesCompleted(Me, New ProofCategoryListAndProofFieldValuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleSourceList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleSourceList(ByVal SaleSourceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same shape as the other list calls: an integer ID and the dealer code, with the
            ' DataSet taken from element 0.
            Dim results() As Object = Me.Invoke("SaleSourceList", New Object() {SaleSourceID, strDealerCode})
            ' With Option Strict Off, a plain assignment would also compile; the explicit CType
            ' makes the conversion visible and fails fast when the type is wrong.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleSourceListAsync(ByVal SaleSourceID As Integer, ByVal strDealerCode As String)
            ' Convenience overload with no state object.
            Me.SaleSourceListAsync(SaleSourceID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleSourceListAsync(ByVal SaleSourceID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback, once set, is never reset, so it remains for the life of the proxy.
            If (Me.SaleSourceListOperationCompleted Is Nothing) Then
                Me.SaleSourceListOperationCompleted = AddressOf Me.OnSaleSourceListOperationCompleted
            End If
            ' The completion posts to SaleSourceListCompleted, not to a delegate passed by the
            ' caller.
            Me.InvokeAsync("SaleSourceList", New Object() {SaleSourceID, strDealerCode}, Me.SaleSourceListOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleSourceListOperationCompleted(ByVal arg As Object)
            ' Skipped when nothing listens, so the asynchronous call is then of use only for its
            ' effect on the server.
            If (Not (Me.SaleSourceListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args object is built from the base class completion data without changes.
                RaiseEvent SaleSourceListCompleted(Me, New SaleSourceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/SaleSourceSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaleSourceSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Save pattern: the changes DataSet is sent with the dealer code, and the reply
            ' DataSet is returned as a separate object.
            Dim results() As Object = Me.Invoke("SaleSourceSave", New Object() {dsChanges, strDealerCode})
            ' Nothing is returned when the service sends back no DataSet; this is not treated as
            ' an error here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaleSourceSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Shorter overload; no state to tell its completion apart.
            Me.SaleSourceSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaleSourceSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy callback setup, private to the SaleSourceSave operation.
            If (Me.SaleSourceSaveOperationCompleted Is Nothing) Then
                Me.SaleSourceSaveOperationCompleted = AddressOf Me.OnSaleSourceSaveOperationCompleted
            End If
            ' The caller's DataSet reference is captured in the array and read later on the
            ' background request.
            Me.InvokeAsync("SaleSourceSave", New Object() {dsChanges, strDealerCode}, Me.SaleSourceSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaleSourceSaveOperationCompleted(ByVal arg As Object)
            ' The same subscriber check as elsewhere; without it, RaiseEvent itself would do
            ' nothing, but the args would still be built.
            If (Not (Me.SaleSourceSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is True when the request was stopped through CancelAsync with this
                ' call's userState.
                RaiseEvent SaleSourceSaveCompleted(Me, New SaleSourceSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadSourceList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeadSourceList(ByVal LeadSourceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' The lead source list follows the same two-argument form as the sale source list.
            Dim results() As Object = Me.Invoke("LeadSourceList", New Object() {LeadSourceID, strDealerCode})
            ' Callers receive Nothing, not an empty DataSet, when the reply carries no value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeadSourceListAsync(ByVal LeadSourceID As Integer, ByVal strDealerCode As String)
            ' No-state overload, delegating to the full one.
            Me.LeadSourceListAsync(LeadSourceID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeadSourceListAsync(ByVal LeadSourceID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' Built once, then shared by every LeadSourceListAsync call on this instance.
            If (Me.LeadSourceListOperationCompleted Is Nothing) Then
                Me.LeadSourceListOperationCompleted = AddressOf Me.OnLeadSourceListOperationCompleted
            End If
            ' Returns before the server responds; exceptions from the request appear only as Error
            ' on the event args.
            Me.InvokeAsync("LeadSourceList", New Object() {LeadSourceID, strDealerCode}, Me.LeadSourceListOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeadSourceListOperationCompleted(ByVal arg As Object)
            ' Completion is lost if no handler is attached at this moment.
            If (Not (Me.LeadSourceListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args object is the only place where the raw completion data becomes
                ' accessible to subscribers.
                RaiseEvent LeadSourceListCompleted(Me, New LeadSourceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/LeadSourceSave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeadSourceSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Same contract as the other save calls: DataSet and dealer code in, a reply DataSet
            ' out.
            Dim results() As Object = Me.Invoke("LeadSourceSave", New Object() {dsChanges, strDealerCode})
            ' Failures throw from Invoke before this line, so reaching it means the call completed
            ' at the SOAP level.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeadSourceSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Forwards with Nothing as state.
            Me.LeadSourceSaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeadSourceSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Per-operation callback field, created on first use.
            If (Me.LeadSourceSaveOperationCompleted Is Nothing) Then
                Me.LeadSourceSaveOperationCompleted = AddressOf Me.OnLeadSourceSaveOperationCompleted
            End If
            ' Argument order is the DataSet first, then the dealer code, matching LeadSourceSave
            ' above.
            Me.InvokeAsync("LeadSourceSave", New Object() {dsChanges, strDealerCode}, Me.LeadSourceSaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeadSourceSaveOperationCompleted(ByVal arg As Object)
            ' The event fires only for attached handlers.
            If (Not (Me.LeadSourceSaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass straight through to the args
                ' object.
                RaiseEvent LeadSourceSaveCompleted(Me, New LeadSourceSaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignCategoryList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CampaignCategoryList(ByVal CampaignCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Campaign categories use the same ID plus dealer code request as the other list
            ' operations.
            Dim results() As Object = Me.Invoke("CampaignCategoryList", New Object() {CampaignCategoryID, strDealerCode})
            ' A reply without a DataSet gives Nothing here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CampaignCategoryListAsync(ByVal CampaignCategoryID As Integer, ByVal strDealerCode As String)
            ' Delegates with Nothing as state.
            Me.CampaignCategoryListAsync(CampaignCategoryID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CampaignCategoryListAsync(ByVal CampaignCategoryID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The once-only setup ensures that every CampaignCategoryList completion goes to the
            ' same handler.
            If (Me.CampaignCategoryListOperationCompleted Is Nothing) Then
                Me.CampaignCategoryListOperationCompleted = AddressOf Me.OnCampaignCategoryListOperationCompleted
            End If
            ' Starts the request and returns at once; the reply comes back through the completion
            ' event.
            Me.InvokeAsync("CampaignCategoryList", New Object() {CampaignCategoryID, strDealerCode}, Me.CampaignCategoryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCampaignCategoryListOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.CampaignCategoryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A new args object is created for each completion.
                RaiseEvent CampaignCategoryListCompleted(Me, New CampaignCategoryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignCategorySave", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CampaignCategorySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
            ' Save pattern: the changes DataSet and the dealer code are sent, and the service's
            ' DataSet is returned.
            Dim results() As Object = Me.Invoke("CampaignCategorySave", New Object() {dsChanges, strDealerCode})
            ' The returned DataSet is independent of dsChanges.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CampaignCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            ' Shorter overload with no state.
            Me.CampaignCategorySaveAsync(dsChanges, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CampaignCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal userState As Object)
            ' Lazy creation of this operation's callback.
            If (Me.CampaignCategorySaveOperationCompleted Is Nothing) Then
                Me.CampaignCategorySaveOperationCompleted = AddressOf Me.OnCampaignCategorySaveOperationCompleted
            End If
            ' The caller's userState is handed back unchanged in the completion args.
            Me.InvokeAsync("CampaignCategorySave", New Object() {dsChanges, strDealerCode}, Me.CampaignCategorySaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnCampaignCategorySaveOperationCompleted(ByVal arg As Object)
            ' The result is discarded when no handler is attached.
            If (Not (Me.CampaignCategorySaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Error and Cancelled flags must be checked before the reply is used.
                RaiseEvent CampaignCategorySaveCompleted(Me, New CampaignCategorySaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/calritroservices/wsMain/CampaignGroupList", RequestNamespace:="http://tempuri.org/calritroservices/wsMain", ResponseNamespace:="http://tempuri.org/calritroservices/wsMain", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CampaignGroupList(ByVal CampaignGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            ' Campaign groups follow the same ID plus dealer code form as the other list calls.
            Dim results() As Object = Me.Invoke("CampaignGroupList", New Object() {CampaignGroupID, strDealerCode})
            ' The DataSet is taken from element 0, or Nothing when the reply has none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CampaignGroupListAsync(ByVal CampaignGroupID As Integer, ByVal strDealerCode As String)
            ' Forwards with Nothing as state.
            Me.CampaignGroupListAsync(CampaignGroupID, strDealerCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CampaignGroupListAsync(ByVal CampaignGroupID As Integer, ByVal strDealerCode As String, ByVal userState As Object)
            ' The callback is created on first use and kept in this operation's own field.
            If (Me.CampaignGroupListOperationCompleted Is Nothing) Then
                Me.CampaignGroupListOperationCompleted = AddressOf Me.OnCampaignGroupListOperationCompleted
            End If
            ' Starts the request in the background and returns without waiting for the reply.
            Me.InvokeAsync("CampaignGroupList", New Object() {CampaignGroupID, strDealerCode}, Me.CampaignGroupListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCampaignGroupListOperationCompleted(ByVal arg As Object)
            ' Completion is raised only when CampaignGroupListCompleted has a subscriber.
            If (Not (Me.CampaignGroupListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four completion values are forwarded to the typed args, as in every other
                ' handler in this class.
                RaiseEvent CampaignGroupListCompleted(Me, New CampaignGroupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
